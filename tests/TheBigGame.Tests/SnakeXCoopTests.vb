Imports TheBigGame

Public Class SnakeXCoopTests
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    ''' <summary>
    ''' Sets both scores, then runs the two record checks, the score update and Gameover in that
    ''' order, and requires the co-op round-end dialog to be showing.
    ''' </summary>
    Private Shared Sub PlayRoundScoring(p1 As Integer, p2 As Integer)
        Dim game = Ui.Forms.SnakeX_Two_Player_Coop
        game.Show()
        game.currentP1score = p1
        game.currentP2score = p2
        game.GetP1highscore()
        game.GetP2highscore()
        game.updateAllHighscores_AndGetCurrentCOOPScore()
        game.Gameover()
        Assert.True(Ui.Forms.SnakeX_Two_Player_Coop_Dialog.Visible)
    End Sub

    <Fact>
    Sub AGameOverSavesThePreviousScoresAndAFreshLoadShowsAllThree()
        Ui.Run(Sub()
                   PlayRoundScoring(30, 40)
                   ' After the form is dropped, the one shown next is expected to take its
                   ' previous-score labels from the saved settings: 30, 40 and their sum 70.
                   Ui.Forms.SnakeX_Two_Player_Coop = Nothing
                   Ui.Restart()
                   Dim game = Ui.Forms.SnakeX_Two_Player_Coop
                   game.Show()
                   Assert.Equal("30", game.numP1prevscore.Text)
                   Assert.Equal("40", game.numP2prevscore.Text)
                   Assert.Equal("70", game.numPrevCoopScore.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Records of 5 are beaten by 30, 40 and the co-op sum 70, so all three must be saved and shown
    ''' on the new-highscores dialog.
    ''' </summary>
    <Fact>
    Sub AllThreeBeatenRecordsAreSavedAndShown()
        Ui.Run(Sub()
                   Settings.P1Highscore_STPC = 5
                   Settings.P2Highscore_STPC = 5
                   Settings.COOPHighscore_STPC = 5
                   Settings.Save()
                   PlayRoundScoring(30, 40)
                   Ui.Restart()
                   Assert.Equal(30, Settings.P1Highscore_STPC)
                   Assert.Equal(40, Settings.P2Highscore_STPC)
                   Assert.Equal(70, Settings.COOPHighscore_STPC)
                   Dim board = Ui.Forms.SnakeX_Two_Player_Coop_NewHighscores_Dialog
                   Assert.Equal({"30", "40", "70"}, {board.numP1Highscorelbl.Text, board.numP2Highscorelbl.Text, board.numCOOPHighscorelbl.Text})
               End Sub)
    End Sub

    ''' <summary>
    ''' Each player eats the apple placed 10 pixels right of its head, giving a co-op score of 200.
    ''' With records 500, 500 and 900 and previous scores 10, 10 and 20, the three record labels
    ''' must not change.
    ''' </summary>
    <Fact>
    Sub AFruitAboveTheLastGameButBelowTheBestLeavesTheBestShown()
        Ui.Run(Sub()
                   Settings.P1Highscore_STPC = 500
                   Settings.P1PreviousScore_STPC = 10
                   Settings.P2Highscore_STPC = 500
                   Settings.P2PreviousScore_STPC = 10
                   Settings.COOPHighscore_STPC = 900
                   Settings.COOPreviousScore_STPC = 20
                   Dim game = Ui.Forms.SnakeX_Two_Player_Coop
                   game.Show()
                   game.Apple.Location = New Point(game.imgsnake.Left + 10, game.imgsnake.Top)
                   Ui.Press(game, Keys.Right)
                   Ui.Tick(game.P1movement)
                   ' The apple is moved again after P1 eats it, so P2's one move to the right
                   ' reaches it.
                   game.Apple.Location = New Point(game.P2imgsnake.Left + 10, game.P2imgsnake.Top)
                   Ui.Press(game, Keys.D)
                   Ui.Tick(game.P2movement)
                   Assert.Equal("200", game.numcoopscore.Text)
                   Assert.Equal({"500", "500", "900"}, {game.numP1HS.Text, game.numP2HS.Text, game.numcoopHS.Text})
               End Sub)
    End Sub
End Class
