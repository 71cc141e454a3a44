Imports Microsoft.VisualBasic

''' <summary>
''' Each row names a reset warning dialog and two of its game's settings, a record and another
''' score, which OK must both set to zero.
''' </summary>
Public Class ResetWarningTests
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    ''' <summary>
    ''' OK resets the game's stored scores through the game form and confirms in a message box;
    ''' Cancel closes the warning and keeps them.
    ''' </summary>
    <Theory>
    <InlineData("LightCycleX_ResetScoresWarning_Dialog", "P1Highscore_LC", "P2PreviousScore_LC", True)>
    <InlineData("LightCycleX_ResetScoresWarning_Dialog", "P1Highscore_LC", "P2PreviousScore_LC", False)>
    <InlineData("SnakeX_Two_Player_Battle_ResetScoresWarning_Dialog", "P2Highscore_STPB", "P1PreviousScore_STPB", True)>
    <InlineData("SnakeX_Two_Player_Battle_ResetScoresWarning_Dialog", "P2Highscore_STPB", "P1PreviousScore_STPB", False)>
    <InlineData("SnakeX_Two_Player_Coop_ResetScoresWarning_Dialog", "COOPHighscore_STPC", "COOPreviousScore_STPC", True)>
    <InlineData("SnakeX_Two_Player_Coop_ResetScoresWarning_Dialog", "COOPHighscore_STPC", "COOPreviousScore_STPC", False)>
    <InlineData("SnakeX_Single_Player_ResetScoresWarning_Dialog", "Highscore_SSP", "TotalScore_SSP", True)>
    <InlineData("SnakeX_Single_Player_Classic_ResetScoreWarning_Dialog", "Highscore_SSPC", "TotalScore_SSPC", True)>
    Sub OkZeroesTheStoredScoresAndCancelKeepsThem(warningName As String, record As String, other As String, ok As Boolean)
        Ui.Run(Sub()
                   ' The string indexer sets settings by property name; the nonzero 50 and 20 show
                   ' whether OK zeroed them or Cancel kept them.
                   Settings(record) = 50
                   Settings(other) = 20
                   Settings.Save()
                   ' CallByName reads the property named by warningName, so each row's name must
                   ' match a form property exactly.
                   Dim warning As Form = CallByName(Ui.Forms, warningName, CallType.Get)
                   warning.Show()
                   Dim button = warning.Controls.Find(If(ok, "OK_Button", "Cancel_Button"), True).Single()
                   ' One window is expected for OK, the confirmation message box, and none for
                   ' Cancel; each is answered by closing it.
                   Dim opened = Ui.Answering(Sub() DirectCast(button, Button).PerformClick(), Sub(f) f.Close())
                   Ui.Restart()
                   Assert.Equal(If(ok, 0, 50), Settings(record))
                   Assert.Equal(If(ok, 0, 20), Settings(other))
                   Assert.Equal(If(ok, 1, 0), opened.Count)
                   ' A form opened with Show is disposed by Close, so both buttons must end by
                   ' closing the warning.
                   Assert.True(warning.IsDisposed)
               End Sub)
    End Sub
End Class
