''' <summary>
''' Offers a restart of the two-player co-op game, or a return to the main menu, and opens the
''' highscore and reset-scores dialogs. Yes sets OK and resets the default SnakeX_Two_Player_Coop
''' form: it clears the game-over flag, disables both movement objects, places both snakes at fixed
''' start points and calls the food, rock, score and hiding routines before showing the form. No
''' closes this dialog and the game form, then shows the main menu.
''' </summary>
Public Class SnakeX_Two_Player_Coop_Dialog


    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' The OK result is set first, so it already holds while the reset runs.
        ProceduresToDoUponYes()
        Me.Close()
    End Sub


    Public Sub ProceduresToDoUponYes()
        SnakeX_Two_Player_Coop.COOPGameoverBoolean = False

        SnakeX_Two_Player_Coop.P1movement.Enabled = False
        SnakeX_Two_Player_Coop.P2movement.Enabled = False
        SnakeX_Two_Player_Coop.DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_STPC

        SnakeX_Two_Player_Coop.imgsnake.Location = New Point(244, 78)
        SnakeX_Two_Player_Coop.P2imgsnake.Location = New Point(604, 355)

        Call SnakeX_Two_Player_Coop.RandomiseFoodLocationsuponload()
        ' These two calls go to routines on SnakeX_Single_Player, not on the co-op form.
        Call SnakeX_Single_Player.RockMove()

        Call SnakeX_Two_Player_Coop.HandleScoresUponFormLoad()
        Call SnakeX_Two_Player_Coop.MakeP1andP2SnakeBodiesInvisible()
        Call SnakeX_Single_Player.HideFruitAndRock()

        ' Only P1movement's interval is set back here; P2movement keeps its current interval.
        SnakeX_Two_Player_Coop.P1movement.Interval = 100

        SnakeX_Two_Player_Coop.Show()
    End Sub

    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        SnakeX_Two_Player_Coop.Close()
        SnakeX_MainMenu.Show()
    End Sub

    Private Sub highscorebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles highscorebtn.Click
        SnakeX_Two_Player_Coop_NewHighscores_Dialog.Show()
    End Sub

    ''' <summary>
    ''' This warning opens modally, while the highscore dialog above opens modelessly.
    ''' </summary>
    Private Sub ResetALLScoresbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetALLScoresbtn.Click
        SnakeX_Two_Player_Coop_ResetScoresWarning_Dialog.ShowDialog()


    End Sub
End Class
