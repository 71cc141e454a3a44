Imports Microsoft.VisualBasic

''' <summary>
''' SnakeX Single Player and Single Player Classic share their rules; each test runs on both forms.
''' </summary>
Public Class SnakeXSinglePlayerTests
    ''' <summary>
    ''' Settings are read by name plus a mode suffix, so one test body covers both modes' stored
    ''' values.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    ''' <summary>
    ''' CallByName reads the form property whose name is the mode; callers that need fields such as
    ''' totalscore hold the result as Object for late binding.
    ''' </summary>
    Private Shared Function Game(mode As String) As Form
        Return CallByName(Ui.Forms, mode, CallType.Get)
    End Function

    ''' <summary>
    ''' Any mode other than exactly SnakeX_Single_Player gets the Classic suffix, from which names
    ''' such as TotalScore_SSPC are built.
    ''' </summary>
    Private Shared Function Suffix(mode As String) As String
        Return If(mode = "SnakeX_Single_Player", "_SSP", "_SSPC")
    End Function

    ''' <summary>Answers the game-over dialog with No and closes any other modal window.</summary>
    Private Shared Sub AnswerNo(dialog As Form)
        ' Both possible No buttons are gathered from nested controls, and Single below requires
        ' exactly one between them.
        Dim no = dialog.Controls.Find("NoButton", True).Concat(dialog.Controls.Find("Cancel_Button", True))
        ' Game-over dialogs are told apart by a name ending in _Dialog without Highscore;
        ' new-highscore dialogs and any other window are closed instead.
        If dialog.Name.EndsWith("_Dialog") AndAlso Not dialog.Name.Contains("Highscore") Then
            DirectCast(no.Single(), Button).PerformClick()
        Else
            dialog.Close()
        End If
    End Sub

    ''' <summary>
    ''' The snake must stay still until the first arrow key, then Down must move the head straight
    ''' down.
    ''' </summary>
    <Theory>
    <InlineData("SnakeX_Single_Player")>
    <InlineData("SnakeX_Single_Player_Classic")>
    Sub TheFirstArrowKeyStartsTheSnakeAndItMoves(mode As String)
        Ui.Run(Sub()
                   Dim g = Game(mode)
                   g.Show()
                   Dim movement As Timer = Ui.Member(g, "P1movement")
                   Dim head As Control = Ui.Member(g, "imgsnake")
                   Dim start = head.Location
                   Assert.False(movement.Enabled)
                   Ui.Press(g, Keys.Down)
                   Assert.True(movement.Enabled)
                   Ui.Tick(movement)
                   Assert.Equal(start.X, head.Left)
                   Assert.True(head.Top > start.Y)
               End Sub)
    End Sub

    ''' <summary>
    ''' The apple is 10 pixels right of and 5 above the head, so one rightward move reaches it.
    ''' Eating it must give 100 points, raise the total from 50 to 150 on its label and move the
    ''' apple elsewhere.
    ''' </summary>
    <Theory>
    <InlineData("SnakeX_Single_Player")>
    <InlineData("SnakeX_Single_Player_Classic")>
    Sub EatingTheAppleAddsAHundredAndMovesIt(mode As String)
        Ui.Run(Sub()
                   Dim g As Object = Game(mode)
                   g.Show()
                   Dim head As Control = Ui.Member(g, "imgsnake")
                   Dim apple As Control = Ui.Member(g, "Apple")
                   g.totalscore = 50
                   apple.Location = New Point(head.Left + 10, head.Top - 5)
                   Dim eaten = apple.Location
                   Ui.Press(g, Keys.Right)
                   Ui.Tick(Ui.Member(g, "P1movement"))
                   Assert.Equal(100, g.currentscore)
                   Assert.Equal(150, g.totalscore)
                   Assert.Equal("150", Ui.Member(g, "numtotscore").Text)
                   Assert.NotEqual(eaten, apple.Location)
               End Sub)
    End Sub

    ''' <summary>
    ''' The wall case moves left into leftwall and the body case calls SnakeBodyCollisionOnItself;
    ''' the combined case hits both at once. Every case must open one game-over dialog and save
    ''' previous 40, total 140 and today's long date.
    ''' </summary>
    <Theory>
    <InlineData("SnakeX_Single_Player", "wall")>
    <InlineData("SnakeX_Single_Player", "body")>
    <InlineData("SnakeX_Single_Player_Classic", "wall")>
    <InlineData("SnakeX_Single_Player_Classic", "body")>
    <InlineData("SnakeX_Single_Player", "wall and body")>
    <InlineData("SnakeX_Single_Player_Classic", "wall and body")>
    Sub HittingAWallOrItsBodyEndsTheGameOnceAndSavesTheScoresAndDate(mode As String, obstacle As String)
        Ui.Run(Sub()
                   Dim g As Object = Game(mode)
                   g.Show()
                   Ui.Tick(Ui.Member(g, "RefreshLocalClock"))
                   Dim head As Control = Ui.Member(g, "imgsnake")
                   g.currentscore = 40
                   g.totalscore = 140
                   Dim crash As Action
                   If obstacle.StartsWith("wall") Then
                       Dim wall As Control = Ui.Member(g, "leftwall")
                       ' The head is 2 pixels right of the left wall, so one leftward move reaches
                       ' it.
                       head.Location = New Point(wall.Right + 2, 200)
                       If obstacle = "wall and body" Then
                           ' Segments 1 to 6 are put 12 pixels left of the head, where the
                           ' leftward move goes, but segment 1 is hidden, so only segments 2 to 6
                           ' can be hit.
                           For i = 1 To 6
                               g.BodyArray(i).Location = New Point(head.Left - 12, 200)
                               g.BodyArray(i).Visible = i > 1
                           Next
                       End If
                       Ui.Press(g, Keys.Left)
                       crash = Sub() Ui.Tick(Ui.Member(g, "P1movement"))
                   Else
                       ' Segments 2 to 5 are put on the head itself so the self-collision check
                       ' finds them.
                       For i = 2 To 5
                           g.BodyArray(i).Location = head.Location
                           g.BodyArray(i).Visible = True
                       Next
                       crash = Sub() g.SnakeBodyCollisionOnItself()
                   End If
                   ' With the body hit too, the dialog is closed by its close box, so the game stays open.
                   Dim opened = Ui.Answering(crash, If(obstacle = "wall and body", Sub(f As Form) f.Close(), AddressOf AnswerNo))
                   ' Only one game-over dialog for this mode may open, even when wall and body are
                   ' hit in the same move.
                   Assert.Equal(1, opened.Where(Function(n) n.StartsWith(mode) AndAlso n.EndsWith("_Dialog") AndAlso Not n.Contains("Highscore")).Count())
                   Ui.Restart()
                   Assert.Equal(40, Settings("PreviousScore" & Suffix(mode)))
                   Assert.Equal(140, Settings("TotalScore" & Suffix(mode)))
                   Assert.Equal(Date.Today.ToLongDateString(), Settings("DateLastPlayed" & Suffix(mode)))
               End Sub)
    End Sub

    ''' <summary>
    ''' A 600-point record must be saved with the Windows user name as the player's name. In the
    ''' Classic run the other mode's record stays 777, above 600, so the dialog shows only if
    ''' Classic compares with its own record of 5.
    ''' </summary>
    <Theory>
    <InlineData("SnakeX_Single_Player")>
    <InlineData("SnakeX_Single_Player_Classic")>
    Sub ANewRecordIsSavedWithTheNameAndShownByTheModesOwnDialog(mode As String)
        Ui.Run(Sub()
                   Settings("Highscore_SSP") = 777
                   Settings("Highscore_SSPC") = 5
                   If mode = "SnakeX_Single_Player" Then Settings("Highscore_SSP") = 5
                   Dim g As Object = Game(mode)
                   g.Show()
                   g.currentscore = 600
                   g.Gethighscore()
                   Dim shown As String = Nothing
                   Ui.Answering(Sub() g.Gameover(),
                                Sub(f)
                                    If f.Name.Contains("Highscore") Then
                                        shown = f.Name & " " & Ui.Member(f, "txtboxName").Text & " " & Ui.Member(f, "lblHighscore").Text
                                    End If
                                    AnswerNo(f)
                                End Sub)
                   ' The dialog's name, its name box and its record label are joined into one
                   ' string, expected as the mode's NewHighscore dialog, the user name and 600.
                   Assert.Equal(mode & "_NewHighscore_Dialog " & SystemInformation.UserName & " 600", shown)
                   Ui.Restart()
                   Assert.Equal(600, Settings("Highscore" & Suffix(mode)))
                   Assert.Equal(SystemInformation.UserName, Settings("Name" & Suffix(mode)))
               End Sub)
    End Sub

    ''' <summary>
    ''' A stored total of 500 is reset through the warning offered after game over; one apple eaten
    ''' afterwards must show a total of 100, not 600, so play goes on from the cleared total.
    ''' </summary>
    <Theory>
    <InlineData("SnakeX_Single_Player")>
    <InlineData("SnakeX_Single_Player_Classic")>
    Sub AResetAtGameOverAlsoClearsTheTotalThatPlayGoesOnFrom(mode As String)
        Ui.Run(Sub()
                   Settings("TotalScore" & Suffix(mode)) = 500
                   Settings.Save()
                   Dim g As Object = Game(mode)
                   g.Show()
                   ' The game-over dialog is closed by its close box; the scores are reset from the warning it offers.
                   Ui.Answering(Sub() g.Gameover(), Sub(f) f.Close())
                   Dim warning As Form = CallByName(Ui.Forms, If(mode = "SnakeX_Single_Player", "SnakeX_Single_Player_ResetScoresWarning_Dialog", "SnakeX_Single_Player_Classic_ResetScoreWarning_Dialog"), CallType.Get)
                   warning.Show()
                   Ui.Answering(Sub() DirectCast(warning.Controls.Find("OK_Button", True).Single(), Button).PerformClick(), Sub(f) f.Close())
                   Dim head As Control = Ui.Member(g, "imgsnake")
                   Ui.Member(g, "Apple").Location = New Point(head.Left + 10, head.Top)
                   Ui.Press(g, Keys.Right)
                   Ui.Tick(Ui.Member(g, "P1movement"))
                   Assert.Equal("100", Ui.Member(g, "numtotscore").Text)
               End Sub)
    End Sub

    ''' <summary>The two-player modes' snakes move the same way and are checked here too.</summary>
    <Theory>
    <InlineData("SnakeX_Single_Player", "BodyArray", "P1movement", Keys.Right, 10, 200)>
    <InlineData("SnakeX_Single_Player_Classic", "BodyArray", "P1movement", Keys.Right, 15, 200)>
    <InlineData("SnakeX_Two_Player_Battle", "P1BodyArray", "P1movement", Keys.Right, 10, 200)>
    <InlineData("SnakeX_Two_Player_Battle", "P2BodyArray", "P2movement", Keys.D, 10, 500)>
    <InlineData("SnakeX_Two_Player_Coop", "P1BodyArray", "P1movement", Keys.Right, 10, 200)>
    <InlineData("SnakeX_Two_Player_Coop", "P2BodyArray", "P2movement", Keys.D, 10, 500)>
    Sub EachSegmentTakesThePlaceTheOneAheadOfItLeft(mode As String, body As String, movement As String, key As Keys, stepSize As Integer, y As Integer)
        ' The head starts at x = 100 and moves right 12 times, so segment k must end at 100 + step
        ' × (12 - k). With 10-pixel steps segment 1 is at 210 and segment 12 at 100; with
        ' Classic's 15-pixel steps segment 1 is at 265.
        Ui.Run(Sub()
                   Dim g = Game(mode)
                   g.Show()
                   ' CallByName reads the body array named by the row, P1's or P2's, as
                   ' PictureBoxes.
                   Dim segments As PictureBox() = CallByName(g, body, CallType.Get)
                   segments(0).Location = New Point(100, y)
                   Ui.Press(g, key)
                   For i = 1 To 12
                       Ui.Tick(Ui.Member(g, movement))
                   Next
                   For part = 1 To 12
                       Assert.Equal(New Point(100 + stepSize * (12 - part), y), segments(part).Location)
                   Next
               End Sub)
    End Sub
End Class
