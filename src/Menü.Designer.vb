<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menü
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menü))
        Me.cmdStarten = New System.Windows.Forms.Button()
        Me.cmdÜber = New System.Windows.Forms.Button()
        Me.cmdBeenden = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdStarten
        '
        Me.cmdStarten.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStarten.AutoSize = True
        Me.cmdStarten.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdStarten.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdStarten.Location = New System.Drawing.Point(182, 357)
        Me.cmdStarten.Name = "cmdStarten"
        Me.cmdStarten.Size = New System.Drawing.Size(454, 42)
        Me.cmdStarten.TabIndex = 1
        Me.cmdStarten.Text = "Spiel starten"
        Me.cmdStarten.UseVisualStyleBackColor = True
        '
        'cmdÜber
        '
        Me.cmdÜber.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdÜber.AutoSize = True
        Me.cmdÜber.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdÜber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdÜber.Location = New System.Drawing.Point(182, 405)
        Me.cmdÜber.Name = "cmdÜber"
        Me.cmdÜber.Size = New System.Drawing.Size(454, 42)
        Me.cmdÜber.TabIndex = 2
        Me.cmdÜber.Text = "Über"
        Me.cmdÜber.UseVisualStyleBackColor = True
        '
        'cmdBeenden
        '
        Me.cmdBeenden.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBeenden.AutoSize = True
        Me.cmdBeenden.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdBeenden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBeenden.Location = New System.Drawing.Point(182, 453)
        Me.cmdBeenden.Name = "cmdBeenden"
        Me.cmdBeenden.Size = New System.Drawing.Size(454, 42)
        Me.cmdBeenden.TabIndex = 3
        Me.cmdBeenden.Text = "Beenden"
        Me.cmdBeenden.UseVisualStyleBackColor = True
        '
        'Menü
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Tresorknacker.My.Resources.Resources.burglar_thief_mask_big_opened_safe_full_gold_coins_cash_money_6280_247
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(838, 807)
        Me.Controls.Add(Me.cmdBeenden)
        Me.Controls.Add(Me.cmdÜber)
        Me.Controls.Add(Me.cmdStarten)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Menü"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tresorknacker: Menü"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdStarten As Button
    Friend WithEvents cmdÜber As Button
    Friend WithEvents cmdBeenden As Button
End Class
