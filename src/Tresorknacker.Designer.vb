<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tresorknacker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tresorknacker))
        Me.txtCode1 = New System.Windows.Forms.MaskedTextBox()
        Me.txtCode2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtCode3 = New System.Windows.Forms.MaskedTextBox()
        Me.txtCode4 = New System.Windows.Forms.MaskedTextBox()
        Me.txtCode5 = New System.Windows.Forms.MaskedTextBox()
        Me.txtCode6 = New System.Windows.Forms.MaskedTextBox()
        Me.txtCode7 = New System.Windows.Forms.MaskedTextBox()
        Me.lblCode1 = New System.Windows.Forms.Label()
        Me.lblCode2 = New System.Windows.Forms.Label()
        Me.lblCode3 = New System.Windows.Forms.Label()
        Me.lblCode4 = New System.Windows.Forms.Label()
        Me.lblCode5 = New System.Windows.Forms.Label()
        Me.lblCode6 = New System.Windows.Forms.Label()
        Me.lblCode7 = New System.Windows.Forms.Label()
        Me.lblCode8 = New System.Windows.Forms.Label()
        Me.lblAnzeige = New System.Windows.Forms.Label()
        Me.cmdBeginnen = New System.Windows.Forms.Button()
        Me.cmdAbbrechen = New System.Windows.Forms.Button()
        Me.lblHinweis = New System.Windows.Forms.Label()
        Me.txtCode8 = New System.Windows.Forms.MaskedTextBox()
        Me.SuspendLayout()
        '
        'txtCode1
        '
        Me.txtCode1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Insert
        Me.txtCode1.Location = New System.Drawing.Point(33, 174)
        Me.txtCode1.Mask = "0-0-0-0"
        Me.txtCode1.Name = "txtCode1"
        Me.txtCode1.Size = New System.Drawing.Size(212, 62)
        Me.txtCode1.TabIndex = 0
        '
        'txtCode2
        '
        Me.txtCode2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode2.Location = New System.Drawing.Point(33, 279)
        Me.txtCode2.Mask = "0-0-0-0"
        Me.txtCode2.Name = "txtCode2"
        Me.txtCode2.Size = New System.Drawing.Size(212, 62)
        Me.txtCode2.TabIndex = 1
        '
        'txtCode3
        '
        Me.txtCode3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode3.Location = New System.Drawing.Point(33, 386)
        Me.txtCode3.Mask = "0-0-0-0"
        Me.txtCode3.Name = "txtCode3"
        Me.txtCode3.Size = New System.Drawing.Size(212, 62)
        Me.txtCode3.TabIndex = 2
        '
        'txtCode4
        '
        Me.txtCode4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode4.Location = New System.Drawing.Point(33, 504)
        Me.txtCode4.Mask = "0-0-0-0"
        Me.txtCode4.Name = "txtCode4"
        Me.txtCode4.Size = New System.Drawing.Size(212, 62)
        Me.txtCode4.TabIndex = 3
        '
        'txtCode5
        '
        Me.txtCode5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode5.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode5.Location = New System.Drawing.Point(514, 174)
        Me.txtCode5.Mask = "0-0-0-0"
        Me.txtCode5.Name = "txtCode5"
        Me.txtCode5.Size = New System.Drawing.Size(212, 62)
        Me.txtCode5.TabIndex = 4
        '
        'txtCode6
        '
        Me.txtCode6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode6.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode6.Location = New System.Drawing.Point(514, 279)
        Me.txtCode6.Mask = "0-0-0-0"
        Me.txtCode6.Name = "txtCode6"
        Me.txtCode6.Size = New System.Drawing.Size(212, 62)
        Me.txtCode6.TabIndex = 5
        '
        'txtCode7
        '
        Me.txtCode7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode7.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode7.Location = New System.Drawing.Point(514, 386)
        Me.txtCode7.Mask = "0-0-0-0"
        Me.txtCode7.Name = "txtCode7"
        Me.txtCode7.Size = New System.Drawing.Size(212, 62)
        Me.txtCode7.TabIndex = 6
        '
        'lblCode1
        '
        Me.lblCode1.AutoSize = True
        Me.lblCode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode1.Location = New System.Drawing.Point(251, 177)
        Me.lblCode1.Name = "lblCode1"
        Me.lblCode1.Size = New System.Drawing.Size(152, 55)
        Me.lblCode1.TabIndex = 8
        Me.lblCode1.Text = "XXXX"
        '
        'lblCode2
        '
        Me.lblCode2.AutoSize = True
        Me.lblCode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode2.Location = New System.Drawing.Point(251, 282)
        Me.lblCode2.Name = "lblCode2"
        Me.lblCode2.Size = New System.Drawing.Size(152, 55)
        Me.lblCode2.TabIndex = 9
        Me.lblCode2.Text = "XXXX"
        '
        'lblCode3
        '
        Me.lblCode3.AutoSize = True
        Me.lblCode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode3.Location = New System.Drawing.Point(251, 389)
        Me.lblCode3.Name = "lblCode3"
        Me.lblCode3.Size = New System.Drawing.Size(152, 55)
        Me.lblCode3.TabIndex = 10
        Me.lblCode3.Text = "XXXX"
        '
        'lblCode4
        '
        Me.lblCode4.AutoSize = True
        Me.lblCode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode4.Location = New System.Drawing.Point(251, 507)
        Me.lblCode4.Name = "lblCode4"
        Me.lblCode4.Size = New System.Drawing.Size(152, 55)
        Me.lblCode4.TabIndex = 11
        Me.lblCode4.Text = "XXXX"
        '
        'lblCode5
        '
        Me.lblCode5.AutoSize = True
        Me.lblCode5.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode5.Location = New System.Drawing.Point(732, 177)
        Me.lblCode5.Name = "lblCode5"
        Me.lblCode5.Size = New System.Drawing.Size(152, 55)
        Me.lblCode5.TabIndex = 12
        Me.lblCode5.Text = "XXXX"
        '
        'lblCode6
        '
        Me.lblCode6.AutoSize = True
        Me.lblCode6.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode6.Location = New System.Drawing.Point(732, 282)
        Me.lblCode6.Name = "lblCode6"
        Me.lblCode6.Size = New System.Drawing.Size(152, 55)
        Me.lblCode6.TabIndex = 13
        Me.lblCode6.Text = "XXXX"
        '
        'lblCode7
        '
        Me.lblCode7.AutoSize = True
        Me.lblCode7.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode7.Location = New System.Drawing.Point(732, 389)
        Me.lblCode7.Name = "lblCode7"
        Me.lblCode7.Size = New System.Drawing.Size(152, 55)
        Me.lblCode7.TabIndex = 14
        Me.lblCode7.Text = "XXXX"
        '
        'lblCode8
        '
        Me.lblCode8.AutoSize = True
        Me.lblCode8.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode8.Location = New System.Drawing.Point(732, 507)
        Me.lblCode8.Name = "lblCode8"
        Me.lblCode8.Size = New System.Drawing.Size(152, 55)
        Me.lblCode8.TabIndex = 15
        Me.lblCode8.Text = "XXXX"
        '
        'lblAnzeige
        '
        Me.lblAnzeige.AutoSize = True
        Me.lblAnzeige.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzeige.Location = New System.Drawing.Point(145, 15)
        Me.lblAnzeige.Name = "lblAnzeige"
        Me.lblAnzeige.Size = New System.Drawing.Size(607, 25)
        Me.lblAnzeige.TabIndex = 16
        Me.lblAnzeige.Text = "Knacke den Tresorcode, um den Inhalt des Tresors zu klauen!"
        '
        'cmdBeginnen
        '
        Me.cmdBeginnen.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdBeginnen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBeginnen.Location = New System.Drawing.Point(33, 99)
        Me.cmdBeginnen.Name = "cmdBeginnen"
        Me.cmdBeginnen.Size = New System.Drawing.Size(370, 46)
        Me.cmdBeginnen.TabIndex = 17
        Me.cmdBeginnen.TabStop = False
        Me.cmdBeginnen.Text = "Beginnen, den Tresor zu knacken"
        Me.cmdBeginnen.UseVisualStyleBackColor = True
        '
        'cmdAbbrechen
        '
        Me.cmdAbbrechen.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdAbbrechen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAbbrechen.Location = New System.Drawing.Point(514, 99)
        Me.cmdAbbrechen.Name = "cmdAbbrechen"
        Me.cmdAbbrechen.Size = New System.Drawing.Size(370, 46)
        Me.cmdAbbrechen.TabIndex = 18
        Me.cmdAbbrechen.TabStop = False
        Me.cmdAbbrechen.Text = "Abbrechen"
        Me.cmdAbbrechen.UseVisualStyleBackColor = True
        '
        'lblHinweis
        '
        Me.lblHinweis.AutoSize = True
        Me.lblHinweis.Location = New System.Drawing.Point(240, 40)
        Me.lblHinweis.Name = "lblHinweis"
        Me.lblHinweis.Size = New System.Drawing.Size(368, 13)
        Me.lblHinweis.TabIndex = 19
        Me.lblHinweis.Text = "Hinweis: Um deine Eingabe zu bestätigen, musst du die Enter-Taste drücken"
        '
        'txtCode8
        '
        Me.txtCode8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCode8.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode8.Location = New System.Drawing.Point(514, 500)
        Me.txtCode8.Mask = "0-0-0-0"
        Me.txtCode8.Name = "txtCode8"
        Me.txtCode8.Size = New System.Drawing.Size(212, 62)
        Me.txtCode8.TabIndex = 20
        '
        'Tresorknacker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 603)
        Me.Controls.Add(Me.txtCode8)
        Me.Controls.Add(Me.lblHinweis)
        Me.Controls.Add(Me.cmdAbbrechen)
        Me.Controls.Add(Me.cmdBeginnen)
        Me.Controls.Add(Me.lblAnzeige)
        Me.Controls.Add(Me.lblCode8)
        Me.Controls.Add(Me.lblCode7)
        Me.Controls.Add(Me.lblCode6)
        Me.Controls.Add(Me.lblCode5)
        Me.Controls.Add(Me.lblCode4)
        Me.Controls.Add(Me.lblCode3)
        Me.Controls.Add(Me.lblCode2)
        Me.Controls.Add(Me.lblCode1)
        Me.Controls.Add(Me.txtCode7)
        Me.Controls.Add(Me.txtCode6)
        Me.Controls.Add(Me.txtCode5)
        Me.Controls.Add(Me.txtCode4)
        Me.Controls.Add(Me.txtCode3)
        Me.Controls.Add(Me.txtCode2)
        Me.Controls.Add(Me.txtCode1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Tresorknacker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tresorknacker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtCode1 As MaskedTextBox
    Friend WithEvents txtCode2 As MaskedTextBox
    Friend WithEvents txtCode3 As MaskedTextBox
    Friend WithEvents txtCode4 As MaskedTextBox
    Friend WithEvents txtCode5 As MaskedTextBox
    Friend WithEvents txtCode6 As MaskedTextBox
    Friend WithEvents txtCode7 As MaskedTextBox
    Friend WithEvents lblCode1 As Label
    Friend WithEvents lblCode2 As Label
    Friend WithEvents lblCode3 As Label
    Friend WithEvents lblCode4 As Label
    Friend WithEvents lblCode5 As Label
    Friend WithEvents lblCode6 As Label
    Friend WithEvents lblCode7 As Label
    Friend WithEvents lblCode8 As Label
    Friend WithEvents lblAnzeige As Label
    Friend WithEvents cmdBeginnen As Button
    Friend WithEvents cmdAbbrechen As Button
    Friend WithEvents lblHinweis As Label
    Friend WithEvents txtCode8 As MaskedTextBox
End Class
