<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests that drive the program's windows by clicking their buttons and checking their controls.
''' Each test's steps go through Ui.Run, which disposes every open form at the end. Tests share
''' Application.OpenForms and the default form instances, so the assembly attribute stops them from
''' running in parallel.
''' </summary>
Public Class GameTests
    <Fact>
    Public Sub StartOpensThePlayersWindow()
        ' Stays Nothing unless the window was visible when the timer fired, so the assertion then
        ' fails instead of passing on an unset value.
        Dim title As String = Nothing
        Ui.Run(Sub()
                   ' The tick can only fire once Application.Run below pumps messages, so it sees
                   ' the window the program opened at startup, not one made by the test.
                   Dim timer As New Timer With {.Interval = 50}
                   AddHandler timer.Tick, Sub()
                                              ' Stopping first makes the handler run once, even if
                                              ' Close pumps messages and lets another tick in.
                                              timer.Stop()
                                              Dim shown = Rock_Paper_Scissors.My.MyProject.Forms.frmPlayers
                                              If shown.Visible Then title = shown.Text
                                              shown.Close()
                                          End Sub
                   timer.Start()
                   ' Starts the program's own startup with no command-line arguments and blocks
                   ' this thread until its message loop ends.
                   Rock_Paper_Scissors.My.MyProject.Application.Run(New String() {})
               End Sub)
        Assert.Equal("Rock Paper Scissors - Players", title)
    End Sub

    <Fact>
    Public Sub PickFillsTheColourBox()
        Ui.Run(Sub()
                   Dim players As New frmPlayers
                   players.Show()
                   ' Ui.Answer presses OK in the colour dialog without changing it, so the colour
                   ' set here beforehand is the one picked.
                   players.dlgColor.Color = Color.Red
                   Ui.Answer(AddressOf players.cmdPick1.PerformClick)
                   Assert.Equal(Color.Red, players.txtpl1color.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub PlayOpensTheGameWithThePlayersNamesAndColours()
        Ui.Run(Sub()
                   Dim players As New frmPlayers
                   players.Show()
                   ' Ui.Play enters Alice and red, so player 1's label is checked against those
                   ' values, and player 2 against Computer in black.
                   Dim game = Ui.Play(players)
                   Assert.False(players.Visible)
                   Assert.True(game.Visible)
                   Assert.Equal("Rock Paper Scissors v1", game.Text)
                   Assert.Equal("Alice", game.lblPlayer1.Text)
                   Assert.Equal(Color.Red, game.lblPlayer1.ForeColor)
                   Assert.Equal("Computer", game.lblPlayer2.Text)
                   Assert.Equal(Color.Black, game.lblPlayer2.ForeColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub PlayAsksForTheNameFirstThenTheColour()
        Ui.Run(Sub()
                   Dim players As New frmPlayers
                   players.Show()
                   ' Each click opens a message box, and Answer returns its text after pressing
                   ' OK. The order of the two messages shows that the name is checked before the
                   ' colour.
                   Assert.Equal("You must enter Player 1's name before you can continue.", Ui.Answer(AddressOf players.cmdPlay.PerformClick))
                   players.txtpl1name.Text = "Alice"
                   Assert.Equal("You must select Player 1's color before you can continue.", Ui.Answer(AddressOf players.cmdPlay.PerformClick))
                   Assert.True(players.Visible)
                   ' After both refused clicks, no game window has been opened.
                   Assert.Empty(Application.OpenForms.OfType(Of frmMain)())
               End Sub)
    End Sub

    ''' <summary>
    ''' Plays one move until the computer has made each of its picks against it, checking the
    ''' round's pictures, message, marker and points against the computer's picture on show.
    ''' </summary>
    <Theory, InlineData(1), InlineData(2), InlineData(3)>
    Public Sub ARoundShowsBothPicksAndScoresTheWinner(move As Integer)
        Ui.Run(Sub()
                   Dim game = Ui.NewGame()
                   Dim buttons = {game.cmdRock, game.cmdPaper, game.cmdScissors}
                   Dim pictures = {game.imgRock, game.imgPaper, game.imgScissors}
                   Dim labels = {game.lblRock, game.lblPaper, game.lblScissors}
                   Dim computerLabels = {game.lblCRock, game.lblCPaper, game.lblCScissors}
                   Dim messages = {"No one wins this round.", "Alice Wins this round.", "Computer Wins this round."}
                   Dim seen As New HashSet(Of Integer)
                   Dim points = {0, 0, 0}
                   ' The 200-round cap makes the test fail at the final assertion, instead of
                   ' looping forever, if the computer never shows all three picks.
                   For round = 1 To 200
                       ' The returned text is the round's result message box.
                       Dim message = Ui.Answer(AddressOf buttons(move - 1).PerformClick)
                       ' ComputerPick returns 0 when no computer picture is visible, which InRange
                       ' rejects.
                       Dim computer = Ui.ComputerPick(game)
                       Assert.InRange(computer, 1, 3)
                       seen.Add(computer)
                       Assert.True(pictures(move - 1).Visible And labels(move - 1).Visible)
                       Assert.True(computerLabels(computer - 1).Visible)
                       Assert.False(buttons.Any(Function(b) b.Visible))
                       ' 0: a tie, 1: rock beats scissors, scissors paper, paper rock; 2: the computer's does.
                       Dim outcome = (move - computer + 3) Mod 3
                       ' For example, move 1 against computer 3 gives (1 - 3 + 3) Mod 3 = 1, a
                       ' point for Alice; against computer 2 it gives 2. Slot 0 counts ties and is
                       ' never checked.
                       points(outcome) += 1
                       Assert.Equal(messages(outcome), message)
                       Assert.Equal(outcome = 1, game.imgPl1win.Visible)
                       Assert.Equal(outcome = 2, game.imgPl2win.Visible)
                       ' The expected points build up over the rounds because starting a new round
                       ' keeps the score.
                       Assert.Equal(CStr(points(1)), game.lblPl1Points.Text)
                       Assert.Equal(CStr(points(2)), game.lblPl2Points.Text)
                       ' Leave before the reset once every computer pick has been seen.
                       If seen.Count = 3 Then Exit For
                       ' Clears the round so the three move buttons are visible again for the next
                       ' click.
                       game.tsbNewGame.PerformClick()
                   Next
                   Assert.Equal(3, seen.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetGameClearsTheRoundAndKeepsTheScore()
        Ui.Run(Sub()
                   Dim game = Ui.NewGame()
                   ' Plays until someone wins a round, so there is a winner's marker for the reset
                   ' to clear.
                   Ui.PlayUntil(game, Function() game.imgPl1win.Visible Or game.imgPl2win.Visible)
                   Dim score = game.lblPl1Points.Text & ":" & game.lblPl2Points.Text
                   game.tsbNewGame.PerformClick()
                   Assert.True(game.cmdRock.Visible And game.cmdPaper.Visible And game.cmdScissors.Visible)
                   Assert.False(game.imgRock.Visible Or game.lblRock.Visible Or game.imgPl1win.Visible Or game.imgPl2win.Visible)
                   Assert.False(game.imgCRock.Visible Or game.imgCPaper.Visible Or game.imgCScissors.Visible)
                   Assert.False(game.lblCRock.Visible Or game.lblCPaper.Visible Or game.lblCScissors.Visible)
                   Assert.Equal(score, game.lblPl1Points.Text & ":" & game.lblPl2Points.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetScoreZeroesBothPointsAndKeepsTheRound()
        Ui.Run(Sub()
                   Dim game = Ui.NewGame()
                   ' Both points must be non-zero so that zeroing is seen on each side.
                   Ui.PlayUntil(game, Function() game.lblPl1Points.Text <> "0" And game.lblPl2Points.Text <> "0")
                   Dim computer = Ui.ComputerPick(game)
                   game.tsbNewScore.PerformClick()
                   Assert.Equal("0", game.lblPl1Points.Text)
                   Assert.Equal("0", game.lblPl2Points.Text)
                   Assert.True(game.imgRock.Visible)
                   ' Resetting the score leaves the computer's picture for the round unchanged.
                   Assert.Equal(computer, Ui.ComputerPick(game))
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetPlayersOpensANewPlayersWindowThatStartsANewGame()
        Ui.Run(Sub()
                   Dim game = Ui.NewGame()
                   game.tsbNewPlayers.PerformClick()
                   Assert.False(game.Visible)
                   ' Last takes the newest players window, because the first one was only hidden
                   ' by Play and may still be open.
                   Dim players = Application.OpenForms.OfType(Of frmPlayers)().Last()
                   Assert.True(players.Visible)
                   Dim nextGame = Ui.Play(players)
                   ' Play must return a new game window, not the hidden earlier one.
                   Assert.NotSame(game, nextGame)
                   Assert.True(nextGame.Visible)
               End Sub)
    End Sub
End Class
