<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Meldung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Meldung))
        Me.Bildanzeige = New System.Windows.Forms.PictureBox()
        Me.lblAnzeige = New System.Windows.Forms.Label()
        CType(Me.Bildanzeige, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bildanzeige
        '
        Me.Bildanzeige.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bildanzeige.Image = Global.Tresorknacker.My.Resources.Resources.Bild_Verloren
        Me.Bildanzeige.InitialImage = Nothing
        Me.Bildanzeige.Location = New System.Drawing.Point(0, 0)
        Me.Bildanzeige.Name = "Bildanzeige"
        Me.Bildanzeige.Size = New System.Drawing.Size(516, 514)
        Me.Bildanzeige.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Bildanzeige.TabIndex = 0
        Me.Bildanzeige.TabStop = False
        '
        'lblAnzeige
        '
        Me.lblAnzeige.AutoSize = True
        Me.lblAnzeige.BackColor = System.Drawing.Color.Transparent
        Me.lblAnzeige.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnzeige.Location = New System.Drawing.Point(92, 496)
        Me.lblAnzeige.Name = "lblAnzeige"
        Me.lblAnzeige.Size = New System.Drawing.Size(35, 13)
        Me.lblAnzeige.TabIndex = 1
        Me.lblAnzeige.Text = "XXXX"
        '
        'Meldung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 514)
        Me.Controls.Add(Me.lblAnzeige)
        Me.Controls.Add(Me.Bildanzeige)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Meldung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tresorknacker: Meldung"
        CType(Me.Bildanzeige, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bildanzeige As System.Windows.Forms.PictureBox
    Friend WithEvents lblAnzeige As System.Windows.Forms.Label
End Class
