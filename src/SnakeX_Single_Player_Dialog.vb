''' <summary>
''' Offers to restart single player: Yes resets the SnakeX_Single_Player default form and shows it,
''' No closes that form and returns to SnakeX_MainMenu, and two other buttons open score dialogs
''' modally.
''' </summary>
Public Class SnakeX_Single_Player_Dialog

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ProceduresToDoUponYes()

        Me.Close()

    End Sub

    Sub ProceduresToDoUponYes()

        ' Reset the timer for snake movement to 0.1
        SnakeX_Single_Player.P1movement.Enabled = False
        ' 100 ms per tick; the timer is left disabled after this reset.
        SnakeX_Single_Player.P1movement.Interval = 100

        ' Position snake to home position
        SnakeX_Single_Player.imgsnake.Location = New System.Drawing.Point(244, 78)
        SnakeX_Single_Player.GameoverBoolean = False
        SnakeX_Single_Player.RandomiseFoodLocationsuponload()
        SnakeX_Single_Player.MakeSnakeBodyInvisible()
        SnakeX_Single_Player.HideFruitAndRock()
        SnakeX_Single_Player.HandleScoresUponFormLoad()
        ' Show comes last so the form appears only after every reset step above has run.
        SnakeX_Single_Player.Show()
    End Sub

    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click


        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        Me.Close()
        ' The game form is closed as well, so choosing No takes the player back to the main menu
        ' instead of the game.
        SnakeX_Single_Player.Close()

        SnakeX_MainMenu.Show()
    End Sub

    Private Sub highscorebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles highscorebtn.Click
        ' ShowDialog blocks until that dialog closes, keeping this dialog open underneath.
        SnakeX_Single_Player_NewHighscore_Dialog.ShowDialog()
    End Sub

    Private Sub ResetALLScoresbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetALLScoresbtn.Click
        SnakeX_Single_Player_ResetScoresWarning_Dialog.ShowDialog()

    End Sub

End Class
