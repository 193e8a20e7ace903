Namespace My

    'Startet die Anwendung mit dem Menü; das Programm endet, wenn das Menü geschlossen wird.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Tresorknacker.Menü
        End Sub
    End Class
End Namespace
