<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as the assembly attribute requires, because WhenOpen searches
''' Application.OpenForms, which every open form in the process shares.
''' </summary>
Public Class SpielTests

    ' Runs act on the first visible form of type T as soon as it is open; a modal ShowDialog
    ' returns once act closes the form.
    Private Shared Sub WhenOpen(Of T As Form)(act As Action(Of T))
        ' A WinForms Timer ticks on the UI thread's message loop, so it polls every 50 ms only
        ' while something pumps messages, such as a modal ShowDialog or Application.Run.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' The Visible filter skips forms that exist but are not shown.
                Dim form = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If form Is Nothing Then Return
                ' Stopping before act means a tick that comes while act is still running cannot
                ' run act a second time.
                timer.Stop()
                act(form)
            End Sub
        timer.Start()
    End Sub

    ' Types digits into the box and sends Enter through its KeyDown, as a player does.
    Private Shared Sub Send(box As MaskedTextBox, digits As String)
        box.Text = digits
        ' OnKeyDown is protected, so reflection calls it to raise the box's KeyDown handlers
        ' synchronously, just as a real Enter press would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' A guess with every digit of the code moved by one, so that none is in place.
    Private Shared Function WrongGuess(code As String) As String
        ' Example: code "3-0-9-5" splits into 3, 0, 9, 5, which become "4106". Mod 10 wraps 9 to
        ' 0, and the result has no dashes.
        Return String.Concat(code.Split("-"c).Select(Function(d) CStr((CInt(d) + 1) Mod 10)))
    End Function

    ''' <summary>
    ''' Returns a shown game whose round has already begun; the caller disposes it through Using.
    ''' </summary>
    Private Shared Function StartedGame() As Tresorknacker
        Dim spiel As New Tresorknacker()
        spiel.Show()
        spiel.cmdBeginnen.PerformClick()
        Return spiel
    End Function

    <Fact>
    Public Sub Start_OpensMenüWithItsResources_AndBeendenQuits()
        Dim menü As Menü = Nothing, bild As Image = Nothing, symbol As Icon = Nothing
        ' The handler is registered before Run because Run blocks until the application ends.
        WhenOpen(Of Menü)(Sub(f)
                              menü = f : bild = f.BackgroundImage : symbol = f.Icon
                              f.cmdBeenden.PerformClick()
                          End Sub)
        ' Runs the project's startup, which shows Menü. It returns only after Beenden closes that
        ' form, so the asserts below see the captured values.
        Global.Tresorknacker.My.MyProject.Application.Run({})
        Assert.NotNull(menü)
        Assert.NotNull(bild)
        Assert.NotNull(symbol)
        Assert.True(menü.IsDisposed)
    End Sub

    <Fact>
    Public Sub SpielStarten_ShowsNewGameModal_ThenMenüAgain()
        Using menü As New Menü()
            menü.Show()
            ' menüSichtbar starts as True, so the assertion below fails unless the callback ran
            ' and saw the menu hidden.
            Dim spiel As Tresorknacker = Nothing, modal As Boolean, menüSichtbar As Boolean = True
            WhenOpen(Of Tresorknacker)(Sub(f)
                                           spiel = f : modal = f.Modal : menüSichtbar = menü.Visible
                                           f.Close()
                                       End Sub)
            ' The click returns only after the modal game closes, so every captured value is
            ' already set.
            menü.cmdStarten.PerformClick()
            Assert.True(modal)
            Assert.False(menüSichtbar)
            Assert.True(spiel.IsDisposed)
            Assert.True(menü.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Über_ShowsGameInfoModalOverMenü()
        Using menü As New Menü()
            menü.Show()
            Dim text As String = "", besitzer As Form = Nothing, modal As Boolean
            WhenOpen(Of Über)(Sub(f)
                                  text = f.lblAnzeige.Text : besitzer = f.Owner : modal = f.Modal
                                  f.Close()
                              End Sub)
            menü.cmdÜber.PerformClick()
            Assert.True(modal)
            ' Assert.Same requires the menu itself to be the owner, not just any form.
            Assert.Same(menü, besitzer)
            Assert.Contains("acht Versuchen", text)
            Assert.True(menü.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Beginnen_MakesCode_OpensFirstBox_AndKeepsCodeOnSecondClick()
        Using spiel = StartedGame()
            Dim code = spiel.Code
            Assert.Matches("^\d-\d-\d-\d$", code)
            Assert.True(spiel.txtCode1.Enabled)
            Assert.False(spiel.txtCode2.Enabled)
            spiel.cmdBeginnen.PerformClick()
            Assert.Equal(code, spiel.Code)
        End Using
    End Sub

    <Fact>
    Public Sub Guess_RevealsDigitsInPlace_LocksBox_AndOpensNext_UnlessIncomplete()
        Using spiel = StartedGame()
            ' Two digits are an incomplete guess. The box stays open and the next one stays
            ' locked.
            Send(spiel.txtCode1, "12")
            Assert.True(spiel.txtCode1.Enabled)
            Assert.False(spiel.txtCode2.Enabled)

            Dim code = spiel.Code.Split("-"c), falsch = WrongGuess(spiel.Code)
            ' With code 3-0-9-5, falsch is "4106", so the guess is "3196" and the label must read
            ' "3X9X".
            Send(spiel.txtCode1, code(0) & falsch(1) & code(2) & falsch(3))
            Assert.Equal(code(0) & "X" & code(2) & "X", spiel.lblCode1.Text)
            Assert.False(spiel.txtCode1.Enabled)
            Assert.True(spiel.txtCode2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Abbrechen_ResetsBoard_AndBeginnenStartsAgain()
        Using spiel = StartedGame()
            Send(spiel.txtCode1, WrongGuess(spiel.Code))
            spiel.cmdAbbrechen.PerformClick()
            Assert.Equal("", spiel.Code)
            Assert.Equal("XXXX", spiel.lblCode1.Text)
            Assert.False(spiel.txtCode2.Enabled)
            spiel.cmdBeginnen.PerformClick()
            Assert.Matches("^\d-\d-\d-\d$", spiel.Code)
            Assert.True(spiel.txtCode1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Meldung_ShowsWin_ThenLossWithThatRoundsCode_AndResetsBoard()
        Using spiel = StartedGame()
            Dim text As String = ""
            Dim lesen = Sub(f As Meldung)
                            text = f.lblAnzeige.Text
                            f.Close()
                        End Sub
            ' The callback is armed before Send because Meldung opens modally inside the Enter
            ' handling.
            WhenOpen(lesen)
            ' The code with its dashes removed is exactly the winning guess.
            Send(spiel.txtCode1, spiel.Code.Replace("-", ""))
            Assert.Equal("Gewonnen. Du kannst unbeobachtet mit dem Zaster verschwinden.", text)
            Assert.Equal("", spiel.Code)
            Assert.False(spiel.txtCode1.Enabled)

            spiel.cmdBeginnen.PerformClick()
            Dim code = spiel.Code
            ' The timer stopped after the first message, so it is armed again for the loss
            ' message.
            WhenOpen(lesen)
            ' Each wrong guess locks its box and opens the next one. The eighth guess triggers the
            ' loss.
            For Each box In {spiel.txtCode1, spiel.txtCode2, spiel.txtCode3, spiel.txtCode4,
                             spiel.txtCode5, spiel.txtCode6, spiel.txtCode7, spiel.txtCode8}
                Send(box, WrongGuess(code))
            Next
            ' The code is read before the eighth guess because the reset after a message clears
            ' Code, as the win case shows.
            Assert.Equal("Verloren. Die Polizei hat das Haus umstellt. Der Code war " & code & " .", text)
        End Using
    End Sub
End Class
