Public Class frmPlayers
    ''' <summary>
    ''' Play refuses to continue until the colour dialog has been opened once.
    ''' </summary>
    Dim SelectedColor1 As Boolean

    Private Sub cmdPick1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPick1.Click
        'Select colors for player 1
        dlgColor.ShowDialog()
        'Prints the color you picked to default textbox background
        txtpl1color.BackColor = dlgColor.Color
        SelectedColor1 = True    'Sets to true incase you want to compare
    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        'Exits the Form and program
        End
    End Sub

    ''' <summary>
    ''' The app exits when this main form closes, so it is hidden, not closed, to keep the game
    ''' running.
    ''' </summary>
    Private Sub CallForm()
        'Launches the Game Form

        'Sets the gameform as a variable
        Dim main As New frmMain
        'Hides this form
        Me.Hide()
        'Launches the Game Form
        main.Show()
        'Sets the forecolor and text of the player labels
        main.lblPlayer1.ForeColor = txtpl1color.BackColor
        main.lblPlayer1.Text = txtpl1name.Text
        main.lblPlayer2.ForeColor = Color.Black
        main.lblPlayer2.Text = "Computer"

    End Sub

    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        ' Only the first missing item is reported; a name of only spaces passes.
        If txtpl1name.Text = "" Then
            MsgBox("You must enter Player 1's name before you can continue.")
        ElseIf SelectedColor1 = False Then
            MsgBox("You must select Player 1's color before you can continue.")
        Else : CallForm()
        End If
    End Sub
End Class
