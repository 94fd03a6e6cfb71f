''' <summary>
''' Plays rock-paper-scissors between the person pressing the buttons (player 1) and a random
''' computer move (player 2). Each move button first calls Computer to pick and show the computer's
''' choice in ComputerMove (1 rock, 2 paper, 3 scissors). It then hides the buttons, shows the
''' player's pick, compares the two and adds a point for the winner. Scores are read back from the
''' score labels, so the label text drives the tally and the integer fields mirror it. New Game runs
''' Clear to restore the buttons for another round.
''' </summary>
Public Class frmMain

    Private Player1Points As Integer = 0
    Private Player2Points As Integer = 0
    Private ComputerMove As Integer = 0

    ''' <summary>
    ''' Taking the tick count modulo Integer.MaxValue brings the Long tick value into Integer range
    ''' for the Random seed.
    ''' </summary>
    Private objRandom As New Random(DateTime.Now.Ticks Mod Integer.MaxValue)
    Public Function GetRandomNumber(Optional ByVal Low As Integer = 1, Optional ByVal High As Integer = 3) As Integer
        ' Random.Next excludes its upper bound, so High + 1 makes High reachable: the defaults
        ' return 1, 2 or 3.
        Return objRandom.Next(Low, High + 1)
    End Function

    Private Sub Computer()
        ' The Computer's labels are only switched on here; HideLables, called by Clear, switches
        ' them off. With the default range, Case Else is never reached.
        Select Case GetRandomNumber()
            Case 1
                ComputerMove = 1
                imgCRock.Visible = True
                imgCPaper.Visible = False
                imgCScissors.Visible = False
                lblCRock.Visible = True
            Case 2
                ComputerMove = 2
                imgCRock.Visible = False
                imgCPaper.Visible = True
                imgCScissors.Visible = False
                lblCPaper.Visible = True
            Case 3
                ComputerMove = 3
                imgCRock.Visible = False
                imgCPaper.Visible = False
                imgCScissors.Visible = True
                lblCScissors.Visible = True
            Case Else
                ComputerMove = 0
                MsgBox("rnd function not working.")
        End Select
    End Sub

    Private Sub cmdRock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRock.Click
        ' Computer must run first so ComputerMove holds this round's move and not the previous
        ' one. Hiding the buttons allows one move per round until Clear.
        Computer()
        HideButtons()
        imgRock.Visible = True
        lblRock.Visible = True
        If ComputerMove = 1 Then
            MsgBox("No one wins this round.")
        ElseIf ComputerMove = 2 Then
            imgPl2win.Visible = True
            ' The score comes from the label, not the field: label "2" gives 3. Label text that is
            ' not numeric makes CDbl throw InvalidCastException.
            Player2Points = CDbl(lblPl2Points.Text) + 1
            lblPl2Points.Text = Player2Points
            MsgBox(Trim(lblPlayer2.Text) & " Wins this round.")
        ElseIf ComputerMove = 3 Then
            imgPl1win.Visible = True
            Player1Points = CDbl(lblPl1Points.Text) + 1
            lblPl1Points.Text = Player1Points
            MsgBox(Trim(lblPlayer1.Text) & " Wins this round.")
        End If

    End Sub

    Private Sub HideButtons()
        cmdRock.Visible = False
        cmdPaper.Visible = False
        cmdScissors.Visible = False
    End Sub

    Private Sub HideLables()
        lblPaper.Visible = False
        lblScissors.Visible = False
        lblRock.Visible = False
        lblCRock.Visible = False
        lblCScissors.Visible = False
        lblCPaper.Visible = False
    End Sub

    Private Sub Clear()
        cmdRock.Visible = True
        cmdPaper.Visible = True
        cmdScissors.Visible = True
        imgRock.Visible = False
        imgPaper.Visible = False
        imgScissors.Visible = False
        imgCRock.Visible = False
        imgCPaper.Visible = False
        imgCScissors.Visible = False
        HideLables()
        imgPl1win.Visible = False
        imgPl2win.Visible = False
    End Sub

    ''' <summary>
    ''' End stops the whole process, not just this form.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub cmdPaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaper.Click
        Computer()
        HideButtons()
        imgPaper.Visible = True
        lblPaper.Visible = True
        ' Paper beats rock (1) and loses to scissors (3).
        If ComputerMove = 1 Then
            imgPl1win.Visible = True
            Player1Points = CDbl(lblPl1Points.Text) + 1
            lblPl1Points.Text = Player1Points
            MsgBox(Trim(lblPlayer1.Text) & " Wins this round.")
        ElseIf ComputerMove = 2 Then
            MsgBox("No one wins this round.")
        ElseIf ComputerMove = 3 Then
            imgPl2win.Visible = True
            Player2Points = CDbl(lblPl2Points.Text) + 1
            lblPl2Points.Text = Player2Points
            MsgBox(Trim(lblPlayer2.Text) & " Wins this round.")
        End If
    End Sub

    Private Sub cmdScissors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdScissors.Click
        Computer()
        HideButtons()
        imgScissors.Visible = True
        lblScissors.Visible = True
        ' Scissors loses to rock (1) and beats paper (2).
        If ComputerMove = 1 Then
            imgPl2win.Visible = True
            Player2Points = CDbl(lblPl2Points.Text) + 1
            lblPl2Points.Text = Player2Points
            MsgBox(Trim(lblPlayer2.Text) & " Wins this round.")
        ElseIf ComputerMove = 2 Then
            imgPl1win.Visible = True
            Player1Points = CDbl(lblPl1Points.Text) + 1
            lblPl1Points.Text = Player1Points
            MsgBox(Trim(lblPlayer1.Text) & " Wins this round.")
        ElseIf ComputerMove = 3 Then
            MsgBox("No one wins this round.")
        End If
    End Sub

    Private Sub tsbQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbQuit.Click
        End
    End Sub

    Private Sub tsbNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewGame.Click
        ' Clear resets only the visuals, so scores carry over between rounds.
        Clear()
    End Sub

    Private Sub tsbNewScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewScore.Click
        Player1Points = 0
        Player2Points = 0
        ' The labels must be zeroed as well, because each click adds to the label value rather
        ' than the fields.
        lblPl1Points.Text = 0
        lblPl2Points.Text = 0
    End Sub

    Private Sub tsbNewPlayers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewPlayers.Click
        Dim frm As New frmPlayers
        ' Hiding rather than closing this form keeps FormClosed, and its End, from firing.
        Me.Hide()
        frm.Show()
    End Sub

End Class
