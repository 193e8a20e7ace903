Public Class Meldung
    Private Sub Meldung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Tresorknacker As Tresorknacker = Owner 'Das Spiel, das die Meldung geöffnet hat.
        ' Runs each time the window is shown, so Spiel_Gewonnen and Code must be set before it opens.
        If Tresorknacker.Spiel_Gewonnen = False Then 'Verloren, falls Spiel_Gewonnen auf falsch gestellt wurde.
            Me.Bildanzeige.Image = My.Resources.Bild_Verloren 'Verliert (falls der Code falsch war). [Bild: Polizei]
            ' Only the loss message reveals the code.
            Me.lblAnzeige.Text = "Verloren. Die Polizei hat das Haus umstellt. Der Code war " & Tresorknacker.Code & " ."
        ElseIf Tresorknacker.Spiel_Gewonnen Then 'Ist die Bedingung für Sieg erfüllt?
            Me.Bildanzeige.Image = My.Resources.Bild_Gewonnen 'Gewinnt.
            Me.lblAnzeige.Text = "Gewonnen. Du kannst unbeobachtet mit dem Zaster verschwinden."
        End If
    End Sub
End Class
