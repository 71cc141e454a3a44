Imports TheBigGame

Public Class SnakeXCoopTests
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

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
                   Ui.Forms.SnakeX_Two_Player_Coop = Nothing
                   Ui.Restart()
                   Dim game = Ui.Forms.SnakeX_Two_Player_Coop
                   game.Show()
                   Assert.Equal("30", game.numP1prevscore.Text)
                   Assert.Equal("40", game.numP2prevscore.Text)
                   Assert.Equal("70", game.numPrevCoopScore.Text)
               End Sub)
    End Sub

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
End Class
