' Runs the two-player co-op snake game on this form: each player drives a 52-segment snake built
' from picture boxes, one with the arrow keys and one with W, A, S and D. The key handler sets
' each player's direction and starts that player's movement and score timers. Each movement tick
' then sets the timer's speed from the score, shifts the body, checks walls and collisions,
' reveals segments as the score grows, and runs the shared fruit and co-op checks. Either tick can
' call Gameover, which sets COOPGameoverBoolean before Submit_highscores, so only then are the
' saved best scores written to My.Settings.
Partial Public Class SnakeX_Two_Player_Coop
    Inherits System.Windows.Forms.Form

    'P1 Body addition to array(locations) -> starts at imgsnake 1 to join the head already made
    Sub P1BodyArraysub()
        ' Slot 0 is the head, and every move and collision routine reaches it through
        ' P1BodyArray(0) or imgsnake, which are the same box once this runs. The tick methods read
        ' every slot from 0 to 51, so these assignments must run before the movement timer first
        ' fires.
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

    'P2 Body addition to array(locations) -> starts at imgsnake 1 to join the head already made
    Sub P2BodyArraysub()
        ' Mirrors the player 1 layout: slot 0 is the head (P2imgsnake, also used by CheckFruits)
        ' and slots 1 to 51 are the body in order from the head.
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

    Sub SnakeX_Two_Player_Coop_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys split the players: arrows steer player 1 and W/A/S/D steer player 2. A snake stays
        ' still until its own first key starts its movement and score timers.
        Select Case e.KeyCode
            Case Keys.Up

                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                ' The speed is in pixels per tick, and only one axis is nonzero, so the head moves
                ' 10 pixels straight up, down, left or right each tick.
                Player1_Speed_Y = -10
                Player1_Speed_X = 0
            Case Keys.Down

                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 10
                Player1_Speed_X = 0
            Case Keys.Right

                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 0
                Player1_Speed_X = 10
            Case Keys.Left

                P1movement.Enabled = True
                P1_basic_score.Enabled = True
                Player1_Speed_Y = 0
                Player1_Speed_X = -10
            Case Keys.W

                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = -10
                Player2_Speed_X = 0
            Case Keys.S

                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 10
                Player2_Speed_X = 0
            Case Keys.D

                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 0
                Player2_Speed_X = 10
            Case Keys.A

                P2movement.Enabled = True
                P2_basic_score.Enabled = True
                Player2_Speed_Y = 0
                Player2_Speed_X = -10

        End Select
    End Sub

    'p1
    Sub P1movement_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1movement.Tick
        ' Speed is set first, so the new interval takes effect from the next tick. The move comes
        ' before the wall and collision checks, so those test the head's new spot.
        P1SnakeSpeed()
        P1SnakeBodyLocation()
        P1wallintersects()
        P1SnakeGrowth()
        P1SnakeBodyCollisionOnItself()
        P1SnakeBodyCollisionOnP2Snake()
        GetP1highscore()

        'coop extra timer
        COOPontimerscheck()
        ' Both movement timers run the shared co-op steps, so fruit pickups and fruit visibility
        ' update on either player's tick, even when only one snake is moving.
        COOPontimerScore()
        GetCOOPHighscore()

    End Sub

    Sub P1SnakeSpeed()
        ' The two arrays pair by index: the first threshold the score is still below picks that
        ' slot's interval in milliseconds. For example, a score of 250 fails 199 and passes 399,
        ' which gives 85 ms.
        Dim ScoreToGameSpeed() = New Integer() {199, 399, 999, 1299, 1299, 2199, 2799, 3499, 3999, 4499, 4899, 5000}
        Dim IntervalSpeed() = New Integer() {90, 85, 80, 70, 55, 45, 40, 35, 30, 25, 15, 10}
        Dim MoveIntervalIndex As Integer = 0
        Do
            If currentP1score < ScoreToGameSpeed(MoveIntervalIndex) Then
                P1movement.Interval = IntervalSpeed(MoveIntervalIndex)
                Exit Do
            End If
            ' Above 5000 no threshold ever matches, so this sets 7 ms on each pass. The loop then
            ' ends after index 11 with the interval left at 7.
            If currentP1score > 5000 Then P1movement.Interval = 7
            MoveIntervalIndex = MoveIntervalIndex + 1
        Loop Until MoveIntervalIndex > 11
    End Sub

    Sub P1SnakeBodyLocation()
        ' Starts at 49, and the last segment is copied first, so each step copies slot index into
        ' index+1 before index is overwritten with index-1. Each segment ends with the old spot of
        ' the segment ahead of it.
        Dim index As Integer = 49
        P1BodyArray(51).Location = P1BodyArray(50).Location
        Do
            ' Walks from the tail to the head, so each segment takes the old spot of the one ahead.
            ' Segments are moved before the head so segment 1 takes the head's old spot.
            P1BodyArray(index + 1).Location = P1BodyArray(index).Location
            P1BodyArray(index).Location = P1BodyArray(index - 1).Location
            index = index - 1
        Loop Until index = 0
        ' Example: a head at (100,50) moving right becomes (110,50), and segment 1 keeps (100,50).
        ' Hidden segments are moved too, so they are already in line when growth reveals them.
        P1BodyArray(0).Location = New System.Drawing.Point(P1BodyArray(0).Location.X + Player1_Speed_X, P1BodyArray(0).Location.Y + Player1_Speed_Y)
    End Sub

    Sub P1wallintersects()
        ' Touching any of the four wall boxes ends the game. The rest of the tick still runs
        ' afterwards, so later checks can call Gameover again in the same tick.
        If P1BodyArray(0).Bounds.IntersectsWith(bottomwall.Bounds) = True Or P1BodyArray(0).Bounds.IntersectsWith(topwall.Bounds) = True Or P1BodyArray(0).Bounds.IntersectsWith(leftwall.Bounds) = True Or P1BodyArray(0).Bounds.IntersectsWith(rightwall.Bounds) = True Then
            Gameover()
        End If
    End Sub

    Sub P1SnakeGrowth()
        ' Segment k becomes visible once the score exceeds 99 times k. A score of 250 shows
        ' segments 1 (above 99) and 2 (above 198) but not 3 (needs above 297). This routine never
        ' hides a segment.
        Dim Scorecounter As Integer = 99
        Dim arraycounter As Integer = 1
        Do
            If currentP1score > Scorecounter Then
                P1BodyArray(arraycounter).Visible = True
            End If
            Scorecounter = Scorecounter + 99
            arraycounter = arraycounter + 1

        Loop Until arraycounter > 51
    End Sub

    Sub P1SnakeBodyCollisionOnItself()
        ' Starts at segment 2, so segment 1, which sits on the head's previous spot, is never
        ' tested against the head.
        Dim index As Integer = 2
        Do
            ' Hidden segments still overlap the body because they are moved along with it, so the
            ' Visible test keeps them from ending the game.
            If imgsnake.Bounds.IntersectsWith(P1BodyArray(index).Bounds) = True And P1BodyArray(index).Visible = True Then
                Gameover()
            End If
            index = index + 1

        Loop Until index > 51
    End Sub

    Sub P1SnakeBodyCollisionOnP2Snake()
        Dim index As Integer = 1
        Do
            If P2BodyArray(index).Visible = True Then
                If P1BodyArray(0).Bounds.IntersectsWith(P2BodyArray(index).Bounds) = True Then
                    Gameover()
                End If
            End If

            ' The loop visits segments 1 to 50 of the other snake. The head (0) and the tail (51)
            ' are checked separately below.
            index = index + 1
        Loop Until index = 51

        ' A head-to-head touch also ends the game, and the same overlap is found again by player
        ' 2's check on its own tick.
        If P2BodyArray(0).Visible = True Then
            If P1BodyArray(0).Bounds.IntersectsWith(P2BodyArray(0).Bounds) = True Then
                Gameover()
            End If
        End If

        If P2BodyArray(51).Visible = True Then
            If P1BodyArray(0).Bounds.IntersectsWith(P2BodyArray(51).Bounds) = True Then
                Gameover()
            End If
        End If
    End Sub

    'guys do not use the p1highscore.stpc ( or the p2 version) these are current highscore while the other is the final highscore
    Sub GetP1highscore()
        ' The value is compared against the saved setting but not written to it. Only the
        ' displayed value and label change here, and Submit_highscores saves it at game over.
        If currentP1score > My.Settings.P1Highscore_STPC Then 'set current highscore to final highscore
            P1highscore = currentP1score
            numP1HS.Text = P1highscore
        End If
    End Sub
    'p2
    Private Sub P2movement_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P2movement.Tick
        ' Same order as player 1: set speed, move, then check walls, growth, collisions and
        ' scores.
        P2SnakeSpeed()
        P2SnakeBodyLocation()
        P2wallintersects()
        P2SnakeGrowth()
        P2SnakeBodyCollisionOnItself()
        P2SnakeBodyCollisionOnP1Snake()
        GetP2highscore()

        'coop extra timer
        COOPontimerscheck()
        COOPontimerScore()
        GetCOOPHighscore()

    End Sub

    Sub P2SnakeSpeed()
        ' Same score-to-interval table as player 1. Each player's timer speeds up from that
        ' player's own score only.
        Dim ScoreToGameSpeed() = New Integer() {199, 399, 999, 1299, 1299, 2199, 2799, 3499, 3999, 4499, 4899, 5000}
        Dim IntervalSpeed() = New Integer() {90, 85, 80, 70, 55, 45, 40, 35, 30, 25, 15, 10}
        Dim MoveIntervalIndex As Integer = 0
        Do
            If currentP2score < ScoreToGameSpeed(MoveIntervalIndex) Then
                P2movement.Interval = IntervalSpeed(MoveIntervalIndex)
                Exit Do
            End If
            If currentP2score > 5000 Then P2movement.Interval = 7
            MoveIntervalIndex = MoveIntervalIndex + 1
        Loop Until MoveIntervalIndex > 11
    End Sub

    ''' <summary>
    ''' Same tail-first shift as player 1, on player 2's array.
    ''' </summary>
    Sub P2SnakeBodyLocation()
        Dim index As Integer = 49
        P2BodyArray(51).Location = P2BodyArray(50).Location
        Do
            ' Same shift from the tail as player 1. Segments move first and the head moves last.
            P2BodyArray(index + 1).Location = P2BodyArray(index).Location
            P2BodyArray(index).Location = P2BodyArray(index - 1).Location
            index = index - 1
        Loop Until index = 0
        P2BodyArray(0).Location = New System.Drawing.Point(P2BodyArray(0).Location.X + Player2_Speed_X, P2BodyArray(0).Location.Y + Player2_Speed_Y)
    End Sub

    Sub P2wallintersects()
        ' Any wall contact ends the game for both players, since Gameover stops all four timers.
        If P2BodyArray(0).Bounds.IntersectsWith(bottomwall.Bounds) = True Or P2BodyArray(0).Bounds.IntersectsWith(topwall.Bounds) = True Or P2BodyArray(0).Bounds.IntersectsWith(leftwall.Bounds) = True Or P2BodyArray(0).Bounds.IntersectsWith(rightwall.Bounds) = True Then
            Gameover()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rule as player 1: segment k appears once currentP2score exceeds 99 times k.
    ''' </summary>
    Sub P2SnakeGrowth()
        Dim Scorecounter As Integer = 99
        Dim arraycounter As Integer = 1
        Do
            If currentP2score > Scorecounter Then
                P2BodyArray(arraycounter).Visible = True
            End If
            Scorecounter = Scorecounter + 99
            arraycounter = arraycounter + 1
        Loop Until arraycounter > 51
    End Sub

    Sub P2SnakeBodyCollisionOnItself()
        ' Starts at 2 for the same reason as player 1, and reads the head as P2BodyArray(0).
        Dim index As Integer = 2
        Do
            If P2BodyArray(0).Bounds.IntersectsWith(P2BodyArray(index).Bounds) = True And P2BodyArray(index).Visible = True Then
                Gameover()
            End If
            index = index + 1

        Loop Until index > 51
    End Sub

    ''' <summary>
    ''' Mirrors player 1's check: player 2's head is tested against player 1's visible segments, and
    ''' a hit ends the game.
    ''' </summary>
    Sub P2SnakeBodyCollisionOnP1Snake()
        Dim index As Integer = 1
        Do
            If P1BodyArray(index).Visible = True Then
                If P2BodyArray(0).Bounds.IntersectsWith(P1BodyArray(index).Bounds) = True Then
                    Gameover()
                End If
            End If

            ' The loop visits segments 1 to 50 of player 1. Segments 0 and 51 are checked
            ' below.
            index = index + 1
        Loop Until index = 51

        If P1BodyArray(0).Visible = True Then
            If P2BodyArray(0).Bounds.IntersectsWith(P1BodyArray(0).Bounds) = True Then
                Gameover()
            End If
        End If

        If P1BodyArray(51).Visible = True Then
            If P2BodyArray(0).Bounds.IntersectsWith(P1BodyArray(51).Bounds) = True Then
                Gameover()
            End If
        End If
    End Sub

    'guys do not use the p2highscore.stpc ( or the p1 version) these are current highscore while the other is the final highscore
    Sub GetP2highscore()
        ' Mirrors GetP1highscore. Only the displayed P2highscore and its label change here, and
        ' Submit_highscores stores the value at game over.
        If currentP2score > My.Settings.P2Highscore_STPC Then
            'current highscore now is saved highscore
            P2highscore = currentP2score
            numP2HS.Text = P2highscore
        End If
    End Sub

    Sub GetCOOPHighscore()
        ' This is true once Gameover has disabled both timers, but also while one player has not
        ' pressed a key yet.
        If P1movement.Enabled = False Or P2movement.Enabled = False Then
            If CurrentCoopScore > My.Settings.COOPHighscore_STPC Then
                CoopHighScore = CurrentCoopScore
                numcoopHS.Text = CoopHighScore
                ' Submit_highscores writes nothing unless COOPGameoverBoolean is set, so calling
                ' it mid-game before Gameover only saves the settings.
                Submit_highscores()
            End If
        End If
    End Sub

    'all coop shared extra timer
    Sub CheckFruits(ByVal Fruit As PictureBox)
        ' The fruit is found by matching its location against each named fruit in order, and the
        ' first match wins. A hidden fruit can't be picked up.
        If imgsnake.Bounds.IntersectsWith(Fruit.Bounds) = True And Fruit.Visible = True Then
            If Fruit.Location = Apple.Location Then
                ' The respawn and sound routines are player-specific, and the sounds are played
                ' through the SnakeX_Two_Player_Battle form.
                P1_AppleMove()
                SnakeX_Two_Player_Battle.Applesound()
            ElseIf Fruit.Location = Banana.Location Then
                P1_BananaMove()
                SnakeX_Two_Player_Battle.BananaSound()
            ElseIf Fruit.Location = Orange.Location Then
                P1_OrangeMove()
                SnakeX_Two_Player_Battle.OrangeSound()
            ElseIf Fruit.Location = Watermelon.Location Then
                P1_WatermelonMove()
                SnakeX_Two_Player_Battle.Watermelonsound()
            ElseIf Fruit.Location = Redgrapes.Location Then
                P1_RedgrapesMove()
                SnakeX_Two_Player_Battle.RedgrapesSound()
            ElseIf Fruit.Location = Strawberries.Location Then
                P1_StrawberriesMove()
                SnakeX_Two_Player_Battle.strawberriesSound()
            ElseIf Fruit.Location = Rock.Location Then
                ' Running into the rock ends the game instead of scoring.
                Gameover()
            End If
        End If
        ' The second head is checked on its own, so both players can take the same fruit in one
        ' call if both heads overlap it.
        If P2imgsnake.Bounds.IntersectsWith(Fruit.Bounds) = True And Fruit.Visible = True Then
            If Fruit.Location = Apple.Location Then
                P2_AppleMove()
                SnakeX_Two_Player_Battle.Applesound()
            ElseIf Fruit.Location = Banana.Location Then
                P2_BananaMove()
                SnakeX_Two_Player_Battle.BananaSound()
            ElseIf Fruit.Location = Orange.Location Then
                P2_OrangeMove()
                SnakeX_Two_Player_Battle.OrangeSound()
            ElseIf Fruit.Location = Watermelon.Location Then
                P2_WatermelonMove()
                SnakeX_Two_Player_Battle.Watermelonsound()
            ElseIf Fruit.Location = Redgrapes.Location Then
                P2_RedgrapesMove()
                SnakeX_Two_Player_Battle.RedgrapesSound()
            ElseIf Fruit.Location = Strawberries.Location Then
                P2_StrawberriesMove()
                SnakeX_Two_Player_Battle.strawberriesSound()
            ElseIf Fruit.Location = Rock.Location Then
                Gameover()
            End If
        End If

    End Sub

    'contains all coop fruits
    Sub COOPontimerscheck()
        ' Each fruit is tested against both heads. Rock comes last, so any fruit pickups in the
        ' same tick are handled before the game ends.
        CheckFruits(Apple)
        CheckFruits(Orange)
        CheckFruits(Banana)
        CheckFruits(Watermelon)
        CheckFruits(Redgrapes)
        CheckFruits(Strawberries)
        CheckFruits(Rock)
    End Sub

    Sub P1andP2ScoreAddDifferentFruits(ByVal Fruit1 As PictureBox)
        ' Coop score bands choose which fruits are shown. For example, a score of 3700 falls in
        ' the 3501 to 3999 band and shows Apple, Watermelon and Rock.
        If CurrentCoopScore >= 0 And CurrentCoopScore < 500 Then
            Apple.Visible = True
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        ElseIf CurrentCoopScore >= 501 And CurrentCoopScore < 1000 Then
            Apple.Visible = False
            Banana.Visible = True
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        ElseIf CurrentCoopScore >= 1001 And CurrentCoopScore < 1500 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = True
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        ElseIf CurrentCoopScore >= 1501 And CurrentCoopScore < 2000 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = True
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        ElseIf CurrentCoopScore >= 2501 And CurrentCoopScore < 3000 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = True
            Strawberries.Visible = False
            ' This is the first band that shows the rock, which ends the game when touched.
            Rock.Visible = True

        ElseIf CurrentCoopScore >= 3001 And CurrentCoopScore < 3500 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = True
            Rock.Visible = False

        ElseIf CurrentCoopScore >= 3501 And CurrentCoopScore < 4000 Then
            Apple.Visible = True
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = True
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = True

        ElseIf CurrentCoopScore >= 4001 And CurrentCoopScore < 4500 Then
            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = True
            Watermelon.Visible = False
            Redgrapes.Visible = True
            Strawberries.Visible = False
            Rock.Visible = False

        ElseIf CurrentCoopScore > 4501 Then
            ' Above 4501 every fruit, the rock included, is shown at once.
            Apple.Visible = True
            Banana.Visible = True
            Orange.Visible = True
            Watermelon.Visible = True
            Redgrapes.Visible = True
            Strawberries.Visible = True
            Rock.Visible = True
        End If
    End Sub

    Sub COOPontimerScore()
        ' Each call applies the same visibility rules based on CurrentCoopScore.
        P1andP2ScoreAddDifferentFruits(Apple)
        P1andP2ScoreAddDifferentFruits(Orange)
        P1andP2ScoreAddDifferentFruits(Banana)
        P1andP2ScoreAddDifferentFruits(Watermelon)
        P1andP2ScoreAddDifferentFruits(Redgrapes)
        P1andP2ScoreAddDifferentFruits(Strawberries)
        P1andP2ScoreAddDifferentFruits(Rock)
    End Sub

    Sub Gameover()
        ' The flag must be set before Submit_highscores, which saves nothing while it is false.
        COOPGameoverBoolean = True
        Submit_highscores()
        ' Disabling the movement timers stops further ticks. It also makes the Enabled test in
        ' GetCOOPHighscore pass.
        P1movement.Enabled = False
        P2movement.Enabled = False
        P1_basic_score.Enabled = False
        P2_basic_score.Enabled = False
        GetandStoresPreviousScore()
        ' The date saved is whatever text Datelbl shows. Save then persists it together with any
        ' records written just above.
        My.Settings.DateLastPlayed_STPC = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_STPC
        My.Settings.Save()
        ' The dialog is shown on every Gameover call, including repeated calls within one tick.
        SnakeX_Two_Player_Coop_Dialog.Show()
    End Sub

    Sub Submit_highscores()

        ' Each of the three records, P1, P2 and coop, is checked on its own.
        If currentP1score > My.Settings.P1Highscore_STPC And COOPGameoverBoolean Then
            ' Stores the current score that beat the saved best.
            My.Settings.P1Highscore_STPC = currentP1score
            SnakeX_Two_Player_Coop_NewHighscores_Dialog.numP1Highscorelbl.Text = My.Settings.P1Highscore_STPC
            ' The same dialog form is shown for each record that is beaten, and each block fills
            ' only its own label.
            SnakeX_Two_Player_Coop_NewHighscores_Dialog.Show()


        End If
        ' Checked separately from player 1, so both players and the co-op score can set new
        ' records in the same game over.
        If currentP2score > My.Settings.P2Highscore_STPC And COOPGameoverBoolean Then
            My.Settings.P2Highscore_STPC = currentP2score
            SnakeX_Two_Player_Coop_NewHighscores_Dialog.numP2Highscorelbl.Text = My.Settings.P2Highscore_STPC

            SnakeX_Two_Player_Coop_NewHighscores_Dialog.Show()


        End If
        ' The co-op record uses CurrentCoopScore, which is kept apart from the two players' own
        ' scores.
        If CurrentCoopScore > My.Settings.COOPHighscore_STPC And COOPGameoverBoolean Then
            My.Settings.COOPHighscore_STPC = CurrentCoopScore
            SnakeX_Two_Player_Coop_NewHighscores_Dialog.numCOOPHighscorelbl.Text = My.Settings.COOPHighscore_STPC

            SnakeX_Two_Player_Coop_NewHighscores_Dialog.Show()

        End If
        ' Runs even when no record was beaten or the game-over flag is unset.
        My.Settings.Save()
    End Sub

End Class
