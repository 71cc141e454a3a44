''' <summary>
''' Offers a choice after a round ends. Yes readies the shared LightCycleX game form for another
''' round through ProceduresToDoUponYes, which the other win dialog also calls. No closes the game
''' form and returns to the main menu. The remaining two buttons open the highscores and
''' reset-scores dialogs without waiting for them to close.
''' </summary>
Public Class LightCycleX_P1win_Dialog

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK

        ProceduresToDoUponYes()


        Me.Close()

    End Sub

    ''' <summary>
    ''' Stops both movement timers before moving the snakes to fixed start points, so neither snake
    ''' moves while the form is being reset.
    ''' </summary>
    Sub ProceduresToDoUponYes()
        LightCycleX.LightCycleXGameoverBoolean = False
        LightCycleX.P1movement.Enabled = False
        LightCycleX.P2movement.Enabled = False
        LightCycleX.imgsnake.Location = New Point(244, 78)
        LightCycleX.P2imgsnake.Location = New Point(604, 355)

        LightCycleX.HandleScoresUponFormLoad()
        LightCycleX.MakeP1andP2SnakeBodiesInvisible()
        ' Only P1movement's interval goes back to 100; P2movement keeps whatever interval it had.
        LightCycleX.P1movement.Interval = 100
        LightCycleX.Show()

    End Sub


    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        LightCycleX.Close()
        LightCyclesX_MainMenu.Show()
        Me.Close()
    End Sub


    Private Sub HighscoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HighscoresBtn.Click
        LightCycleX_NEWHighscores_Dialog.Show()
    End Sub

    Private Sub ResetAllScoresBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllScoresBtn.Click
        LightCycleX_ResetScoresWarning_Dialog.Show()
    End Sub
End Class
