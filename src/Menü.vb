Public Class Menü

    Private Sub CmdBeenden_Click(sender As Object, e As EventArgs) Handles cmdBeenden.Click
        Close() 'Schließt das Menü.
    End Sub

    Private Sub CmdStarten_Click(sender As Object, e As EventArgs) Handles cmdStarten.Click
        ' Each start builds a new game; Using disposes it afterwards, since closing a ShowDialog
        ' form only hides it.
        Using FormTresorknacker As New Tresorknacker() 'Instanzieren des Spiels.
            Me.Hide() 'Die eigentliche Maske wird versteckt.
            FormTresorknacker.ShowDialog(Me) 'Zeigt das Spiel modal an.
            ' Runs only after the game dialog has closed.
            Me.Show() 'Macht das Menü wieder sichtbar.
        End Using
    End Sub

    Private Sub CmdÜber_Click(sender As Object, e As EventArgs) Handles cmdÜber.Click
        Über.ShowDialog(Me) 'Öffnet die Form Über. Führt es Modal aus.
    End Sub
End Class
