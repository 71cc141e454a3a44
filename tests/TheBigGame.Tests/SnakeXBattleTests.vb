Imports TheBigGame

Public Class SnakeXBattleTests
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    ''' <summary>
    ''' Reports whether any Battle round-end dialog is open; the tests use it to tell when a whole
    ''' round, not just one snake, has ended.
    ''' </summary>
    Private Shared Function DialogOpen() As Boolean
        Return Application.OpenForms.OfType(Of SnakeX_Two_Player_Battle_Dialog)().Any()
    End Function

    ''' <summary>
    ''' P1 is set 12 pixels above the split wall heading down and P2 2 pixels below it heading up.
    ''' After P1 hits the wall, P1 stops and hides while P2 plays on and no dialog opens; only P2's
    ''' hit ends the round.
    ''' </summary>
    <Fact>
    Sub ASnakeIntoTheMiddleWallIsOutAndTheRoundEndsWhenBothAre()
        Ui.Run(Sub()
                   Dim game = Ui.Forms.SnakeX_Two_Player_Battle
                   game.Show()
                   ' Find searches nested controls too, and Single requires exactly one control
                   ' named SplitWall.
                   Dim wall = game.Controls.Find("SplitWall", True).Single().Bounds
                   game.imgsnake.Location = New Point(300, wall.Top - 12)
                   game.P2imgsnake.Location = New Point(300, wall.Bottom + 2)
                   Ui.Press(game, Keys.Down)
                   Ui.Press(game, Keys.W)
                   Ui.Tick(game.P1movement)
                   Assert.False(game.P1movement.Enabled)
                   Assert.False(game.imgsnake.Visible)
                   Assert.True(game.P2movement.Enabled)
                   Assert.False(DialogOpen())
                   ' A direction key for a snake that is out must not restart its movement or
                   ' scoring timers.
                   Ui.Press(game, Keys.Up)
                   Assert.False(game.P1movement.Enabled Or game.P1_basic_score.Enabled)
                   Ui.Tick(game.P2movement)
                   Assert.False(game.P2movement.Enabled)
                   Assert.True(DialogOpen())
                   Ui.Press(game, Keys.W)
                   Assert.False(game.P2movement.Enabled Or game.P2_basic_score.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' The rock is placed 5 pixels right of and above P1's head, so one rightward move reaches it.
    ''' Hitting it must end the round and stop both snakes' movement and scoring timers at once.
    ''' </summary>
    <Fact>
    Sub ARockEndsTheRoundAndStopsBothSnakes()
        Ui.Run(Sub()
                   Dim game = Ui.Forms.SnakeX_Two_Player_Battle
                   game.Show()
                   Ui.Press(game, Keys.Right)
                   Ui.Press(game, Keys.D)
                   game.P1Rock.Location = New Point(game.imgsnake.Left + 5, game.imgsnake.Top - 5)
                   game.P1Rock.Show()
                   Ui.Tick(game.P1movement)
                   Assert.True(DialogOpen())
                   Assert.False(game.P1movement.Enabled Or game.P2movement.Enabled)
                   Assert.False(game.P1_basic_score.Enabled Or game.P2_basic_score.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' With records of 5, one basic-score tick each must lift 30 and 40 to 33 and 43, and Gameover
    ''' must save both records and show them in the new-highscores dialog.
    ''' </summary>
    <Fact>
    Sub BothBeatenRecordsAreSavedAndShown()
        Ui.Run(Sub()
                   Settings.P1Highscore_STPB = 5
                   Settings.P2Highscore_STPB = 5
                   Settings.Save()
                   Dim game = Ui.Forms.SnakeX_Two_Player_Battle
                   game.Show()
                   game.currentP1score = 30
                   game.currentP2score = 40
                   game.GetP1highscore()
                   game.GetP2highscore()
                   Ui.Tick(game.P1_basic_score)
                   Ui.Tick(game.P2_basic_score)
                   game.Gameover()
                   Ui.Restart()
                   Assert.Equal(33, Settings.P1Highscore_STPB)
                   Assert.Equal(43, Settings.P2Highscore_STPB)
                   Assert.Equal("33", Ui.Forms.SnakeX_Two_Player_Battle_NewHighscores_Dialog.numP1Highscorelbl.Text)
                   Assert.Equal("43", Ui.Forms.SnakeX_Two_Player_Battle_NewHighscores_Dialog.numP2Highscorelbl.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Only P1movement is ticked, yet both scores are expected at 100. Because 100 is above the
    ''' previous 10 but below the record 500, both record labels must stay at 500.
    ''' </summary>
    <Fact>
    Sub AFruitAboveTheLastRoundButBelowTheBestLeavesTheBestShown()
        Ui.Run(Sub()
                   Settings.P1Highscore_STPB = 500
                   Settings.P1PreviousScore_STPB = 10
                   Settings.P2Highscore_STPB = 500
                   Settings.P2PreviousScore_STPB = 10
                   Dim game = Ui.Forms.SnakeX_Two_Player_Battle
                   game.Show()
                   game.P1Apple.Location = New Point(game.imgsnake.Left + 10, game.imgsnake.Top)
                   game.P2Apple.Location = game.P2imgsnake.Location
                   Ui.Press(game, Keys.Right)
                   Ui.Tick(game.P1movement)
                   Assert.Equal(100, game.currentP1score)
                   Assert.Equal(100, game.currentP2score)
                   Assert.Equal("500", game.numP1HS.Text)
                   Assert.Equal("500", game.numP2HS.Text)
               End Sub)
    End Sub
End Class
