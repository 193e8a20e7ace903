Public Class Tresorknacker

    Public Code As String
    Dim SpielLäuft As Boolean = False
    Dim Eingabe As String = ""
    Dim Code_gesplittet() As String
    Public Spiel_Gewonnen As Boolean = False
    Dim Durchgang As Integer
    Dim aktuelles_Label As Label
    'Jede Textbox mit Eingabemaske wird mit dem Befehl Enabled = False deaktiviert und jedes Label deaktiviert, da erst das Spiel gestartet werden muss, um den Inhalt des Tresors zu klauen.
    Private Sub Tresorknacker_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each child As MaskedTextBox In Me.Controls.OfType(Of MaskedTextBox)
            child.Enabled = False
        Next

        For Each child As Label In Me.Controls.OfType(Of Label)
            If child.Name <> "lblAnzeige" AndAlso child.Name <> "lblHinweis" Then
                child.Enabled = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each digit is drawn independently from 0 to 9, so digits may repeat; the "d-d-d-d" layout
    ''' matches the mask text.
    ''' </summary>
    Private Function Code_generieren() As String
        Dim rand As New Random

        Return rand.Next(0, 10) & "-" & rand.Next(0, 10) & "-" & rand.Next(0, 10) & "-" & rand.Next(0, 10)
    End Function

    ''' <summary>
    ''' Returns "" when any of the four groups does not parse as a number, "fertig" when every digit
    ''' matches, otherwise the four-character reveal, e.g. code "3-7-1-9" and input "3-5-1-0" give
    ''' "3X1X".
    ''' </summary>
    Private Function Eingabe_prüfen() As String

        ' The mask "0-0-0-0" uses the same separator as the generated code, so both split into
        ' four groups at the same indexes.
        Dim Zahlen_Eingabe() As String = Eingabe.Split("-"c)
        Dim Code_für_Prüfung As String
        Dim Antwort_Code As String
        Dim i As Integer = 0

        For i = 0 To 3 Step 1
            Dim n_It As Integer = 0
            If Int32.TryParse(Zahlen_Eingabe(i), n_It) Then

            Else

                ' The input is dropped and "" is returned, so the caller leaves the current box
                ' enabled for another try.
                Eingabe = ""
                Return ""
            End If
        Next

        Code_gesplittet = Code.Split("-"c)

        Code_für_Prüfung = ""

        ' Joining the groups without dashes gives a four-character string that can be compared
        ' directly with Antwort_Code.
        For i = 0 To 3 Step 1
            Code_für_Prüfung = Code_für_Prüfung & Code_gesplittet(i)
        Next

        Antwort_Code = ""

        For i = 0 To 3 Step 1
            If Zahlen_Eingabe(i) = Code_gesplittet(i) Then
                Antwort_Code += Zahlen_Eingabe(i)
            Else
                Antwort_Code += "X"
            End If
        Next

        If Antwort_Code = Code_für_Prüfung Then
            Return "fertig"
        Else
            Return Antwort_Code
        End If


    End Function

    'Durch Klick des Buttons wird das Spiel gestartet, indem ein neuer Code durch Aufrufen einer separaten Funktion generiert und Durchgang 1 per Sub aufgerufen wird.
    Private Sub CmdBeginnen_Click(sender As Object, e As EventArgs) Handles cmdBeginnen.Click

        ' A click during a running round is ignored, so the code cannot be replaced mid-round.
        If SpielLäuft Then

        Else
            Code = Code_generieren()
            SpielLäuft = True
            Versuch_1()
        End If

    End Sub

    Private Sub txtCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCode1.KeyDown, txtCode2.KeyDown, txtCode3.KeyDown, txtCode4.KeyDown, txtCode5.KeyDown, txtCode6.KeyDown, txtCode7.KeyDown, txtCode8.KeyDown
        Dim MaskTextBox As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        If e.KeyCode = Keys.Enter Then

            'Mit Enter als Eingabe kann eine beliebige Textbox Eingabevorlage ausgewählt werden. Für die Prüfung der Eingabe wird anhand der ausgewählten Eingabevorlage jeweilge Durchgang festgelegt 
            Eingabe = MaskTextBox.Text
            Dim Ergebnis As String = Eingabe_prüfen()

            ' The attempt number and its label depend only on which box raised Enter.
            Select Case True
                Case MaskTextBox Is txtCode1
                    Durchgang = 1
                    aktuelles_Label = lblCode1
                Case MaskTextBox Is txtCode2
                    Durchgang = 2
                    aktuelles_Label = lblCode2
                Case MaskTextBox Is txtCode3
                    Durchgang = 3
                    aktuelles_Label = lblCode3
                Case MaskTextBox Is txtCode4
                    Durchgang = 4
                    aktuelles_Label = lblCode4
                Case MaskTextBox Is txtCode5
                    Durchgang = 5
                    aktuelles_Label = lblCode5
                Case MaskTextBox Is txtCode6
                    Durchgang = 6
                    aktuelles_Label = lblCode6
                Case MaskTextBox Is txtCode7
                    Durchgang = 7
                    aktuelles_Label = lblCode7
                Case MaskTextBox Is txtCode8
                    Durchgang = 8
                    aktuelles_Label = lblCode8
            End Select

            If Ergebnis Is Nothing Then
                aktuelles_Label.Text = "XXXX"

            ElseIf Ergebnis <> "" AndAlso Ergebnis <> "fertig" Then
                ' A wrong guess locks its box, so it cannot be sent again, and only then opens the
                ' next attempt.
                MaskTextBox.Enabled = False
                aktuelles_Label.Text = Ergebnis
                aktuelles_Label.Enabled = False

                Select Case Durchgang
                    Case 1
                        Versuch_2()
                    Case 2
                        Versuch_3()
                    Case 3
                        Versuch_4()
                    Case 4
                        Versuch_5()
                    Case 5
                        Versuch_6()
                    Case 6
                        Versuch_7()
                    Case 7
                        Versuch_8()
                    ' The eighth wrong guess ends the round as a loss.
                    Case 8
                        Verloren()
                End Select

            ElseIf Ergebnis <> "" AndAlso Ergebnis = "fertig" Then
                Gewonnen()
            End If
        End If
    End Sub

    'In diesen Subs wird Durchgang freigegeben
    Private Sub Versuch_1()
        txtCode1.Enabled = True
        txtCode1.Focus()
        lblCode1.Enabled = True
    End Sub
    Private Sub Versuch_2()
        txtCode2.Enabled = True
        txtCode2.Focus()
        lblCode2.Enabled = True
    End Sub
    Private Sub Versuch_3()
        txtCode3.Enabled = True
        txtCode3.Focus()
        lblCode3.Enabled = True
    End Sub
    Private Sub Versuch_4()
        txtCode4.Enabled = True
        txtCode4.Focus()
        lblCode4.Enabled = True
    End Sub
    Private Sub Versuch_5()
        txtCode5.Enabled = True
        txtCode5.Focus()
        lblCode5.Enabled = True
    End Sub
    Private Sub Versuch_6()
        txtCode6.Enabled = True
        txtCode6.Focus()
        lblCode6.Enabled = True
    End Sub
    Private Sub Versuch_7()
        txtCode7.Enabled = True
        txtCode7.Focus()
        lblCode7.Enabled = True
    End Sub
    Private Sub Versuch_8()
        txtCode8.Enabled = True
        txtCode8.Focus()
        lblCode8.Enabled = True
    End Sub

    'Gewonnen ruft nach erfogreicher Eingabe die entsprechende Form auf und das Spiel wird durch das Ausführen der Sub "Spiel_abbrechen" beendet 
    Private Sub Gewonnen()
        ' Spiel_Gewonnen is set before the dialog opens and is reset only after it closes.
        Spiel_Gewonnen = True
        ' ShowDialog blocks until the dialog closes, so the board keeps the last guess visible
        ' until then.
        Meldung.ShowDialog(Me)
        Spiel_abbrechen()
    End Sub

    'Verloren ruft nach 8 erfolglosen Eingaben die entsprechende Form auf und das Spiel wird durch das Ausführen der Sub "Spiel_abbrechen" beendet 
    Private Sub Verloren()
        Spiel_Gewonnen = False
        Meldung.ShowDialog(Me)
        Spiel_abbrechen()
    End Sub

    'Das Spiel wird zurückgesetzt, indem:
    Private Sub Spiel_abbrechen()

        'Alle Code-TextMaskBoxen geleert und deaktiviert werden.
        For Each child As MaskedTextBox In Me.Controls.OfType(Of MaskedTextBox)
            child.Text = ""
            child.Enabled = False
        Next

        'Alle Code-Labels zurückgesetzt und deaktiviert werden
        For Each child As Label In Me.Controls.OfType(Of Label)
            If child.Name <> "lblAnzeige" AndAlso child.Name <> "lblHinweis" Then
                child.Text = "XXXX"
                child.Enabled = False
            End If
        Next

        'Die Durchgangsinformation und der Code gelöscht wird
        Code = ""
        ' Clearing this flag lets the start button begin a new round.
        SpielLäuft = False
        Eingabe = ""
        Spiel_Gewonnen = False
    End Sub

    'Durch einen Klick auf den Abbruchsbutton wird das Spiel durch das Ausführen der Sub "Spiel_abbrechen" beendet 
    Private Sub CmdAbbrechen_Click(sender As Object, e As EventArgs) Handles cmdAbbrechen.Click
        Spiel_abbrechen()
    End Sub

End Class
