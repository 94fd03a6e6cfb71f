''' <summary>
''' Runs the forms on one STA thread, as the program does, and answers the modal dialogs that
''' their buttons open.
''' </summary>
Friend Module Ui
    Sub Run(action As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   action()
                                               Catch ex As Exception
                                                   failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                               End Try
                                               ' Disposed, not closed: closing the game window runs End.
                                               For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                                   form.Dispose()
                                               Next
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs the click, presses OK in the modal dialog that it opens and returns the dialog's
    ''' message (Mono's message box keeps it in msgbox_text), or Nothing when none opened.
    ''' </summary>
    Function Answer(click As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   message = If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog)))
                                   OkButton(dialog).PerformClick()
                               End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return message
    End Function

    Private Function OkButton(parent As Control) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = "OK" Then Return child
            Dim found = OkButton(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Fills in the shown players window and presses Play; returns the game window.</summary>
    Function Play(players As frmPlayers) As frmMain
        players.txtpl1name.Text = "Alice"
        players.dlgColor.Color = Color.Red
        Answer(AddressOf players.cmdPick1.PerformClick)
        Assert.Null(Answer(AddressOf players.cmdPlay.PerformClick))
        Return Application.OpenForms.OfType(Of frmMain)().Last()
    End Function

    Function NewGame() As frmMain
        Dim players As New frmPlayers
        players.Show()
        Return Play(players)
    End Function

    ''' <summary>1 = rock, 2 = paper, 3 = scissors: the computer's picture on show, 0 if none.</summary>
    Function ComputerPick(game As frmMain) As Integer
        Return Array.FindIndex({game.imgCRock, game.imgCPaper, game.imgCScissors}, Function(p) p.Visible) + 1
    End Function

    ''' <summary>
    ''' Plays rock, round after round, until done holds; fails, rather than hangs, when 200 rounds
    ''' never get there.
    ''' </summary>
    Sub PlayUntil(game As frmMain, done As Func(Of Boolean))
        For round = 1 To 200
            game.tsbNewGame.PerformClick()
            Answer(AddressOf game.cmdRock.PerformClick)
            If done() Then Return
        Next
        Assert.Fail("200 rounds never gave the score wanted.")
    End Sub
End Module
