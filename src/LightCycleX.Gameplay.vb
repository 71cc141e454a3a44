Partial Public Class LightCycleX
    Inherits Form

    Sub P1BodyArraysub()
        P1BodyArray(0) = imgsnake
        P1BodyArray(1) = imgsnake2
        P1BodyArray(2) = imgsnake3
        P1BodyArray(3) = imgsnake4
        P1BodyArray(4) = imgsnake5
        P1BodyArray(5) = imgsnake6
        P1BodyArray(6) = imgsnake7
        P1BodyArray(7) = imgsnake8
        P1BodyArray(8) = imgsnake9
        P1BodyArray(9) = imgsnake10
        P1BodyArray(10) = imgsnake11
        P1BodyArray(11) = imgsnake12
        P1BodyArray(12) = imgsnake13
        P1BodyArray(13) = imgsnake14
        P1BodyArray(14) = imgsnake15
        P1BodyArray(15) = imgsnake16
        P1BodyArray(16) = imgsnake17
        P1BodyArray(17) = imgsnake18
        P1BodyArray(18) = imgsnake19
        P1BodyArray(19) = imgsnake20
        P1BodyArray(20) = imgsnake21
        P1BodyArray(21) = imgsnake22
        P1BodyArray(22) = imgsnake23
        P1BodyArray(23) = imgsnake24
        P1BodyArray(24) = imgsnake25
        P1BodyArray(25) = imgsnake26
        P1BodyArray(26) = imgsnake27
        P1BodyArray(27) = imgsnake28
        P1BodyArray(28) = imgsnake29
        P1BodyArray(29) = imgsnake30
        P1BodyArray(30) = imgsnake31
        P1BodyArray(31) = imgsnake32
        P1BodyArray(32) = imgsnake33
        P1BodyArray(33) = imgsnake34
        P1BodyArray(34) = imgsnake35
        P1BodyArray(35) = imgsnake36
        P1BodyArray(36) = imgsnake37
        P1BodyArray(37) = imgsnake38
        P1BodyArray(38) = imgsnake39
        P1BodyArray(39) = imgsnake40
        P1BodyArray(40) = imgsnake41
        P1BodyArray(41) = imgsnake42
        P1BodyArray(42) = imgsnake43
        P1BodyArray(43) = imgsnake44
        P1BodyArray(44) = imgsnake45
        P1BodyArray(45) = imgsnake46
        P1BodyArray(46) = imgsnake47
        P1BodyArray(47) = imgsnake48
        P1BodyArray(48) = imgsnake49
        P1BodyArray(49) = imgsnake50
        P1BodyArray(50) = imgsnake51
        P1BodyArray(51) = imgsnake52
    End Sub
    Sub P2BodyArraysub()
        P2BodyArray(0) = P2imgsnake
        P2BodyArray(1) = P2imgsnake2
        P2BodyArray(2) = P2imgsnake3
        P2BodyArray(3) = P2imgsnake4
        P2BodyArray(4) = P2imgsnake5
        P2BodyArray(5) = P2imgsnake6
        P2BodyArray(6) = P2imgsnake7
        P2BodyArray(7) = P2imgsnake8
        P2BodyArray(8) = P2imgsnake9
        P2BodyArray(9) = P2imgsnake10
        P2BodyArray(10) = P2imgsnake11
        P2BodyArray(11) = P2imgsnake12
        P2BodyArray(12) = P2imgsnake13
        P2BodyArray(13) = P2imgsnake14
        P2BodyArray(14) = P2imgsnake15
        P2BodyArray(15) = P2imgsnake16
        P2BodyArray(16) = P2imgsnake17
        P2BodyArray(17) = P2imgsnake18
        P2BodyArray(18) = P2imgsnake19
        P2BodyArray(19) = P2imgsnake20
        P2BodyArray(20) = P2imgsnake21
        P2BodyArray(21) = P2imgsnake22
        P2BodyArray(22) = P2imgsnake23
        P2BodyArray(23) = P2imgsnake24
        P2BodyArray(24) = P2imgsnake25
        P2BodyArray(25) = P2imgsnake26
        P2BodyArray(26) = P2imgsnake27
        P2BodyArray(27) = P2imgsnake28
        P2BodyArray(28) = P2imgsnake29
        P2BodyArray(29) = P2imgsnake30
        P2BodyArray(30) = P2imgsnake31
        P2BodyArray(31) = P2imgsnake32
        P2BodyArray(32) = P2imgsnake33
        P2BodyArray(33) = P2imgsnake34
        P2BodyArray(34) = P2imgsnake35
        P2BodyArray(35) = P2imgsnake36
        P2BodyArray(36) = P2imgsnake37
        P2BodyArray(37) = P2imgsnake38
        P2BodyArray(38) = P2imgsnake39
        P2BodyArray(39) = P2imgsnake40
        P2BodyArray(40) = P2imgsnake41
        P2BodyArray(41) = P2imgsnake42
        P2BodyArray(42) = P2imgsnake43
        P2BodyArray(43) = P2imgsnake44
        P2BodyArray(44) = P2imgsnake45
        P2BodyArray(45) = P2imgsnake46
        P2BodyArray(46) = P2imgsnake47
        P2BodyArray(47) = P2imgsnake48
        P2BodyArray(48) = P2imgsnake49
        P2BodyArray(49) = P2imgsnake50
        P2BodyArray(50) = P2imgsnake51
        P2BodyArray(51) = P2imgsnake52
    End Sub

    Sub LightCycleX_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                ' Any arrow key starts only player 1's timers. Player 2's timers stay off until a
                ' W, A, S or D press. Each press sets a 10-pixel step per movement tick.
                P1movement.Enabled = True 'Timer to run the movement'
                P1_basic_score.Enabled = True
                Player1_Speed_Y = -10 'Head will move up'
                Player1_Speed_X = 0
            Case Keys.Down
                P1movement.Enabled = True 'Timer to run the movement'
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 10 'Head will move down'
                Player1_Speed_X = 0
            Case Keys.Right
                P1movement.Enabled = True 'Timer to run the movement'
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 0
                Player1_Speed_X = 10 'Head will move right'
            Case Keys.Left
                P1movement.Enabled = True 'Timer to run the movement'
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 0
                Player1_Speed_X = -10 'Head will move left'
        End Select

        Select Case e.KeyCode
            Case Keys.W
                ' W, A, S and D start only player 2's timers. Each press sets a 10-pixel step per
                ' movement tick.
                P2movement.Enabled = True 'Timer to run the movement'
                P2_basic_score.Enabled = True
                Player2_Speed_Y = -10 'Head will move up'
                Player2_Speed_X = 0
            Case Keys.S
                P2movement.Enabled = True 'Timer to run the movement'
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 10 'Head will move down'
                Player2_Speed_X = 0
            Case Keys.D
                P2movement.Enabled = True 'Timer to run the movement'
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 0
                Player2_Speed_X = 10 'Head will move right'
            Case Keys.A
                P2movement.Enabled = True 'Timer to run the movement'
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 0
                Player2_Speed_X = -10 'Head will move left'
        End Select
    End Sub

#Region "1st Player Movement Timer - P1movement"
    Sub P1movement_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1movement.Tick
        ' Movement runs before the wall and trail checks so they test the head's new position. The
        ' interval set here applies from the next tick.
        P1SnakeSpeed()
        P1SnakeBodyLocation()
        P1wallintersects()
        P1SnakeGrowth()
        P1SnakeBodyCollisionOnItself()
        P1SnakeBodyCollisionOnP2Snake()
        GetP1highscore()
        updateAllHighscores()
    End Sub
    Sub P1SnakeSpeed()
        Dim ScoreValues As Integer() = {30, 70, 85, 100, 130, 150, 170, 190, 200}
        Dim SpeedValues As Integer() = {70, 55, 45, 40, 35, 30, 25, 15, 10}
        Dim count As Integer = 0 'starting value for comparing P1 score values with the current score
        'Loops through P1 score values to compare it with current score
        For count = 0 To 8
            ' Thresholds are checked in ascending order and the first one the score is below sets
            ' the interval. For example, a score of 75 is below 85, so the tick becomes 45 ms. A
            ' score of 200 or 201 matches neither branch and keeps the interval from the previous
            ' call.
            If currentP1score < ScoreValues(count) Then
                P1movement.Interval = SpeedValues(count) 'when current Player score (currentScore) is less than '30' the current interval is '70' etc.
                Exit For
            ElseIf currentP1score > 201 Then 'when the current score is higher than all score values
                P1movement.Interval = 7 'changed to '7'
            End If
        Next
    End Sub

    Sub P1SnakeBodyLocation()
        Dim count As Integer = 1
        P1BodyArray(51).Location = P1BodyArray(50).Location
        ' From the tail to the head, so each part takes the old position of the one ahead of it.
        For count = 49 To 1 Step -1
            P1BodyArray(count + 1).Location = P1BodyArray(count).Location

            P1BodyArray(count).Location = P1BodyArray(count - 1).Location
        Next
        ' The head is moved only after this shift, so part 1 ends on the head's position from
        ' before the move and the trail follows the head's path.
        'Head doesn't move the way other body parts follow so it must be set in a different way'
        P1BodyArray(0).Location = New Point(P1BodyArray(0).Location.X + Player1_Speed_X, P1BodyArray(0).Location.Y + Player1_Speed_Y)
    End Sub

    Sub P1wallintersects()
        If P1BodyArray(0).Bounds.IntersectsWith(bottomwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(topwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(leftwall.Bounds) Or P1BodyArray(0).Bounds.IntersectsWith(rightwall.Bounds) Then
            P1Gameover()
        End If
    End Sub

    Sub P1SnakeGrowth()
        Dim count As Integer = 3
        Dim body = 1
        For count = 3 To 153 Step 3
            ' Part body is shown once the score exceeds 3 times its index. For example, a score of
            ' 9 shows parts 1 and 2 (9 > 3 and 9 > 6, but not 9 > 9). Parts 1 to 51 are covered,
            ' and nothing here hides a part again.
            If currentP1score > count Then
                P1BodyArray(body).Visible = True
            End If
            body += 1
        Next
    End Sub

    Sub P1SnakeBodyCollisionOnItself()
        Dim count As Integer = 2
        ' Starts at 2 because part 1 always sits on the head's previous position, one step behind
        ' it. imgsnake is the same control as P1BodyArray(0).
        For count = 2 To 51
            'Checks Body collision for 1st player
            If imgsnake.Bounds.IntersectsWith(P1BodyArray(count).Bounds) And P1BodyArray(count).Visible Then
                P1Gameover()
            End If
        Next
    End Sub
    Sub P1SnakeBodyCollisionOnP2Snake()
        Dim count As Integer = 1
        For count = 1 To 50
            'check to see if snake1 has collision with snake2
            If P2BodyArray(count).Visible Then
                If P1BodyArray(0).Bounds.IntersectsWith(P2BodyArray(count).Bounds) Then
                    P1Gameover()
                End If
            End If
        Next
        'Checks collision with snake 2's head too
        If P2BodyArray(0).Visible Then
            ' Head-on contact ends the round as a draw instead of a loss for either side.
            If P1BodyArray(0).Bounds.IntersectsWith(P2BodyArray(0).Bounds) Then
                DrawGameover()
            End If
        End If
        'Checks collision with snake 2's last body part too
        If P2BodyArray(51).Visible Then
            If P1BodyArray(0).Bounds.IntersectsWith(P2BodyArray(51).Bounds) Then
                P1Gameover()
            End If
        End If
    End Sub

    Sub GetP1highscore()
        ' Compared with the stored best. The on-screen best rises as soon as the current score
        ' passes it, while saving waits for game over.
        If currentP1score > My.Settings.P1Highscore_LC Then
            P1highscore = currentP1score
            numP1HS.Text = CStr(P1highscore)
        End If
    End Sub
#End Region
#Region "2nd Player Movement Timer - P2movement_Tick"
    ''' <summary>
    ''' Movement runs before the wall and trail checks so they test the head's new position.
    ''' </summary>
    Private Sub P2movement_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles P2movement.Tick
        P2SnakeSpeed()
        P2SnakeBodyLocation()
        P2wallintersects()
        P2SnakeGrowth()
        P2SnakeBodyCollisionOnItself()
        P2SnakeBodyCollisionOnP1Snake()
        GetP2highscore()
        updateAllHighscores()
    End Sub

    Sub P2SnakeSpeed()
        Dim ScoreValues As Integer() = {30, 70, 85, 100, 130, 150, 170, 190, 200}
        Dim SpeedValues As Integer() = {70, 55, 45, 40, 35, 30, 25, 15, 10}
        Dim count As Integer = 0 'starting value for comparing P2 score values with the current score
        'Loops through P2 score values to compare it with current score
        For count = 0 To 8
            ' The first threshold the score is below sets the interval. For example, a score of 75
            ' gives 45 ms, and 200 or 201 keeps the previous interval.
            If currentP2score < ScoreValues(count) Then
                P2movement.Interval = SpeedValues(count) 'when current Player score (currentScore) is less than '30' the current interval is '70' etc.
                Exit For
            ElseIf currentP2score > 201 Then 'when the current score is higher than all score values
                P2movement.Interval = 7 'changed to '7'
            End If
        Next
    End Sub

    Sub P2SnakeBodyLocation()
        Dim count As Integer = 1
        P2BodyArray(51).Location = P2BodyArray(50).Location
        ' From the tail to the head, so each part takes the old position of the one ahead of it.
        For count = 49 To 1 Step -1
            P2BodyArray(count + 1).Location = P2BodyArray(count).Location

            P2BodyArray(count).Location = P2BodyArray(count - 1).Location
        Next
        ' The head moves only after this shift, so part 1 lands on the head's previous position.
        'Head doesn't move the way other body parts follow so it must be set in a different way'
        P2BodyArray(0).Location = New Point(P2BodyArray(0).Location.X + Player2_Speed_X, P2BodyArray(0).Location.Y + Player2_Speed_Y)
    End Sub

    Sub P2wallintersects()
        If P2BodyArray(0).Bounds.IntersectsWith(bottomwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(topwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(leftwall.Bounds) Or P2BodyArray(0).Bounds.IntersectsWith(rightwall.Bounds) Then
            P2Gameover()
        End If
    End Sub

    Sub P2SnakeGrowth()
        Dim count As Integer = 3
        Dim body = 1
        For count = 3 To 153 Step 3
            ' Part body is shown once the score exceeds 3 times its index. A score of 9 shows
            ' parts 1 and 2.
            If currentP2score > count Then
                P2BodyArray(body).Visible = True
            End If
            body += 1
        Next
    End Sub

    Sub P2SnakeBodyCollisionOnItself()
        Dim count As Integer = 2
        ' Starts at 2 because part 1 always sits on the head's previous position, one step behind
        ' it.
        For count = 2 To 51
            'Checks Body collision for 2nd player
            If P2BodyArray(0).Bounds.IntersectsWith(P2BodyArray(count).Bounds) And P2BodyArray(count).Visible Then
                P2Gameover()
            End If
        Next
    End Sub
    Sub P2SnakeBodyCollisionOnP1Snake()
        Dim count As Integer = 1
        For count = 1 To 50
            'check to see if snake2 has collision with snake1
            If P1BodyArray(count).Visible Then
                If P2BodyArray(0).Bounds.IntersectsWith(P1BodyArray(count).Bounds) Then
                    P2Gameover()
                End If
            End If
        Next
        'Checks collision with snake 1's head too
        If P1BodyArray(0).Visible Then
            ' Head-on contact ends the round as a draw instead of a loss for either side.
            If P2BodyArray(0).Bounds.IntersectsWith(P1BodyArray(0).Bounds) Then
                DrawGameover()
            End If
        End If
        'Checks collision with snake 1's last body part too
        If P1BodyArray(51).Visible Then
            If P2BodyArray(0).Bounds.IntersectsWith(P1BodyArray(51).Bounds) Then
                P2Gameover()
            End If
        End If
    End Sub

    Sub GetP2highscore()
        If currentP2score > My.Settings.P2Highscore_LC Then
            P2highscore = currentP2score
            numP2HS.Text = CStr(P2highscore)
        End If
    End Sub
#End Region

#Region "Gameover Conditions"
    Sub P1Gameover()
        If LightCycleXGameoverBoolean And Not (P1movement.Enabled Or P2movement.Enabled) Then Exit Sub 'the round has already ended, earlier in this tick
        ' The flag must be set before Submit_highscores, which stores records only while it is
        ' True.
        LightCycleXGameoverBoolean = True
        Submit_highscores()
        P1movement.Enabled = False
        P2movement.Enabled = False
        P1_basic_score.Enabled = False
        P2_basic_score.Enabled = False
        GetandStoresPreviousScore()
        ' Datelbl holds the long date text written by the clock timer, so the saved value is that
        ' display string, not a date value.
        My.Settings.DateLastPlayed_LC = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_LC
        My.Settings.Save()
        LightCycleX_P2win_Dialog.Show()
    End Sub
    Sub P2Gameover()
        If LightCycleXGameoverBoolean And Not (P1movement.Enabled Or P2movement.Enabled) Then Exit Sub 'the round has already ended, earlier in this tick
        ' The flag must be set before Submit_highscores, which stores records only while it is
        ' True.
        LightCycleXGameoverBoolean = True
        Submit_highscores()
        P1movement.Enabled = False
        P2movement.Enabled = False
        P1_basic_score.Enabled = False
        P2_basic_score.Enabled = False
        GetandStoresPreviousScore()
        My.Settings.DateLastPlayed_LC = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_LC
        My.Settings.Save()
        LightCycleX_P1win_Dialog.Show()
    End Sub
    Sub DrawGameover()
        If LightCycleXGameoverBoolean And Not (P1movement.Enabled Or P2movement.Enabled) Then Exit Sub 'the round has already ended, earlier in this tick
        ' The flag must be set before Submit_highscores, which stores records only while it is
        ' True.
        LightCycleXGameoverBoolean = True
        Submit_highscores()
        P1movement.Enabled = False
        P2movement.Enabled = False
        P1_basic_score.Enabled = False
        P2_basic_score.Enabled = False
        GetandStoresPreviousScore()
        My.Settings.DateLastPlayed_LC = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_LC
        My.Settings.Save()
        LightCycleX_DrawGameover_Dialog.Show()
    End Sub

    Sub Submit_highscores()
        ' Records are stored only once the game-over flag is set. Save still runs on every call.
        If currentP1score > My.Settings.P1Highscore_LC And LightCycleXGameoverBoolean = True Then
            My.Settings.P1Highscore_LC = currentP1score 'stores the highscore
            LightCycleX_NEWHighscores_Dialog.numP1Highscorelbl.Text = CStr(My.Settings.P1Highscore_LC)
            LightCycleX_NEWHighscores_Dialog.Show()
        End If
        If currentP2score > My.Settings.P2Highscore_LC And LightCycleXGameoverBoolean = True Then
            My.Settings.P2Highscore_LC = currentP2score 'stores the highscore
            LightCycleX_NEWHighscores_Dialog.numP2Highscorelbl.Text = CStr(My.Settings.P2Highscore_LC)
            LightCycleX_NEWHighscores_Dialog.Show()
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Clears both current scores and every stored previous and best score, then saves at once. The
    ''' last played date is kept.
    ''' </summary>
    Sub ResetALLScoresbtn()
        currentP1score = 0
        numP1CS.Text = CStr(currentP1score)
        currentP2score = 0
        numP2CS.Text = CStr(currentP2score)
        My.Settings.P1PreviousScore_LC = 0 'stores the current score 
        numP1prevscore.Text = CStr(My.Settings.P1PreviousScore_LC)
        My.Settings.P1Highscore_LC = 0
        numP1HS.Text = CStr(My.Settings.P1Highscore_LC)
        My.Settings.P2PreviousScore_LC = 0 'stores the current score 
        numP2prevscore.Text = CStr(My.Settings.P2PreviousScore_LC)
        My.Settings.P2Highscore_LC = 0
        numP2HS.Text = CStr(My.Settings.P2Highscore_LC)

        My.Settings.Save()
    End Sub
    Sub updateAllHighscores()
        If currentP1score > P1highscore Then 'updates the P1 highscore whenever the current score passes it whilst playing 
            P1highscore = currentP1score
            numP1HS.Text = CStr(P1highscore)
        End If
        If currentP2score > P2highscore Then 'updates the P2 highscore whenever the current score passes it whilst playing 
            P2highscore = currentP2score
            numP2HS.Text = CStr(P2highscore)
        End If
    End Sub
    ''' <summary>
    ''' Both players' previous scores are stored together, whichever player lost.
    ''' </summary>
    Sub GetandStoresPreviousScore()
        PreviousP1score = currentP1score
        numP1prevscore.Text = CStr(PreviousP1score)
        My.Settings.P1PreviousScore_LC = PreviousP1score 'stores the current score 
        PreviousP2score = currentP2score
        numP2prevscore.Text = CStr(PreviousP2score)
        My.Settings.P2PreviousScore_LC = PreviousP2score 'stores the current score 
        My.Settings.Save()
    End Sub
#End Region

    Sub RefreshLocalClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshLocalClock.Tick
        'Refreshes the displayed time as often as possible'
        RefreshLocalClock.Interval = 1
        'Change the text property to the current local time'
        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString
        ' This text is what game over stores as the last played date, so its format follows the
        ' user's long date setting. Interval is changed only inside this handler, so the first
        ' tick still waits for the designer interval.
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString
    End Sub

    Sub LightCycleX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LightCycleXGameoverBoolean = False
        ' Both arrays must be filled before MakeP1andP2SnakeBodiesInvisible, which walks them, and
        ' before any movement tick reads them.
        P1BodyArraysub()
        P2BodyArraysub()
        Randomize()
        DoubleBuffered = True 'prevents flickering!
        'Get Time And Date Labels'
        RefreshLocalClock.Enabled = True
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_LC
        MakeP1andP2SnakeBodiesInvisible()
        'Runs handle scores to begin handling the current and highscores'
        HandleScoresUponFormLoad()
    End Sub

    Sub MakeP1andP2SnakeBodiesInvisible()
        '****THIS SETS ALL BODY PARTS INVISIBLE INITIALLY.
        Dim count As Integer = 0
        Dim body As Integer = 0
        'Loops through to make P1 and P2 Snake invisible apart from 1st/0 index!
        For Each Playerbody In P1BodyArray
            'checks it is set at 0 not 1
            If Not count = 0 Then
                ' Index 0 is the head and stays visible. Every other part starts hidden until the
                ' growth step shows it.
                P1BodyArray(count).Visible = False
            End If
            count += 1
        Next
        For Each Playerbody In P2BodyArray
            'checks it is set at 0 not 1
            If Not body = 0 Then
                P2BodyArray(body).Visible = False
            End If
            body += 1
        Next
    End Sub

    'P1 and P2 Scores
    Sub P1_basic_score_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1_basic_score.Tick
        'Increases Score By 3 while the timer runs
        currentP1score += 3
        numP1CS.Text = CStr(currentP1score)
        ' This timer stops itself on its next tick unless the other player's score timer is
        ' running. So a score rises steadily only after both players have pressed a key; until
        ' then, each key press allows one more 3-point tick.
        If P2_basic_score.Enabled = False Then
            P1_basic_score.Enabled = False
        End If
    End Sub
    Sub P2_basic_score_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2_basic_score.Tick
        'Increases Score By 3 while the timer runs
        currentP2score += 3
        numP2CS.Text = CStr(currentP2score)
        ' This timer stops itself on its next tick unless player 1's score timer is running. So
        ' the score rises steadily only after both players have pressed a key.
        If P1_basic_score.Enabled = False Then
            P2_basic_score.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Current scores start at 0 on every load, while best and previous scores come from saved
    ''' settings.
    ''' </summary>
    Sub HandleScoresUponFormLoad()
        currentP1score = 0
        numP1CS.Text = CStr(currentP1score)
        currentP2score = 0 'starts the score at 0!
        numP2CS.Text = CStr(currentP2score)
        P1highscore = My.Settings.P1Highscore_LC 'sets P1highscore = My settings highscore
        numP1HS.Text = CStr(P1highscore)
        P2highscore = My.Settings.P2Highscore_LC 'sets P2highscore = My settings highscore
        numP2HS.Text = CStr(P2highscore)
        PreviousP1score = My.Settings.P1PreviousScore_LC 'sets my previous score = my settings Completed Score
        numP1prevscore.Text = CStr(PreviousP1score)
        PreviousP2score = My.Settings.P2PreviousScore_LC 'sets my previous score = my settings Completed Score
        numP2prevscore.Text = CStr(PreviousP2score)
    End Sub

    Private Sub CloseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub
    Private Sub MinimiseBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimiseBtn.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
