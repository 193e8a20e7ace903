<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Über
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAnzeige = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblAnzeige
        '
        Me.lblAnzeige.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAnzeige.Location = New System.Drawing.Point(0, 0)
        Me.lblAnzeige.Name = "lblAnzeige"
        Me.lblAnzeige.Padding = New System.Windows.Forms.Padding(12)
        Me.lblAnzeige.Size = New System.Drawing.Size(424, 111)
        Me.lblAnzeige.TabIndex = 0
        Me.lblAnzeige.Text = "Tresorknacker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Knacke den vierstelligen Code des Tresors in höchstens acht Versuchen. Jeden Versuch bestätigst du mit der Enter-Taste."
        '
        'Über
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 111)
        Me.Controls.Add(Me.lblAnzeige)
        Me.MaximizeBox = False
        Me.Name = "Über"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tresorknacker: Über"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblAnzeige As Label
End Class
