Public Class SnakeX_Two_Player_Battle_Dialog

    ' Starts a new round when the user answers Yes.
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK


        'call subroutines to reset game
        ProceduresToDoUponYes()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Readies the battle form for a new round through its default instance; the movement timers
    ''' stay disabled here.
    ''' </summary>
    Sub ProceduresToDoUponYes()

        SnakeX_Two_Player_Battle.BattleGameoverBoolean = False

        'disable movement timers...so not running
        SnakeX_Two_Player_Battle.P1movement.Enabled = False
        SnakeX_Two_Player_Battle.P2movement.Enabled = False

        'hide gameover pictures
        SnakeX_Two_Player_Battle.P1GameoverPicBox.SendToBack()
        SnakeX_Two_Player_Battle.P2GameoverPicBox.SendToBack()
        'put snake back in original position
        SnakeX_Two_Player_Battle.imgsnake.Location = New Point(244, 78)
        SnakeX_Two_Player_Battle.P2imgsnake.Location = New Point(249, 467)

        'check if high score
        SnakeX_Two_Player_Battle.HandleScoresUponFormLoad()

        ' Bodies are hidden and the food shown for the new scores of 0 before
        ' RandomiseFoodLocationsuponload runs.
        SnakeX_Two_Player_Battle.MakeP1andP2SnakeBodiesInvisible()
        SnakeX_Two_Player_Battle.P1_BattleontimerScore()
        SnakeX_Two_Player_Battle.P2_BattleontimerScore()
        SnakeX_Two_Player_Battle.RandomiseFoodLocationsuponload()
        'hide gameover-labels
        SnakeX_Two_Player_Battle.P1Gameover.Hide()
        SnakeX_Two_Player_Battle.P2Gameover.Hide()
        'make snake visible as in original position
        SnakeX_Two_Player_Battle.imgsnake.Visible = True
        SnakeX_Two_Player_Battle.P2imgsnake.Visible = True
        ' Both movement timers go back to one step per 100 milliseconds.
        SnakeX_Two_Player_Battle.P1movement.Interval = 100
        SnakeX_Two_Player_Battle.P2movement.Interval = 100

        'show form
        SnakeX_Two_Player_Battle.Show()

    End Sub


    ' Cancels the form.
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        'stop form
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        'close SnakeX_Two_Player_Battle
        SnakeX_Two_Player_Battle.Close()
        'show MainMenu
        SnakeX_MainMenu.Show()
        'close form
        Me.Close()


    End Sub

    ''' <summary>
    ''' Opened with Show, not ShowDialog, so this dialog stays usable while the scores are open.
    ''' </summary>
    Private Sub highscorebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles highscorebtn.Click
        SnakeX_Two_Player_Battle_NewHighscores_Dialog.Show()
    End Sub

    Private Sub ResetALLscoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetALLscoresBtn.Click
        ' Also opened modeless; any reset is left to the warning dialog.
        SnakeX_Two_Player_Battle_ResetScoresWarning_Dialog.Show()
    End Sub
End Class
