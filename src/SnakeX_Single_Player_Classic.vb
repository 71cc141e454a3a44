''' <summary>
''' Runs a single-player snake game on this form. An arrow key sets a 15-pixel step and starts two
''' timers. Each tick of the movement timer picks the next interval from the score, moves the 52
''' body pictures, checks walls, food and self-collision, and refreshes the high score label. The
''' score timer adds 3 points per tick. Game over stops both timers, writes the scores and date to
''' My.Settings, may show the new high score dialog, and then shows the game-over dialog. Load must
''' fill BodyArray before any tick, because every movement step indexes it.
''' </summary>
Public Class SnakeX_Single_Player_Classic
    'Direction and Speed settings

    Public currentscore As Integer = 0
    ''' <summary>
    ''' Holds currentscore as it was at the last game over; it is read from PreviousScore_SSPC at
    ''' load.
    ''' </summary>
    Public previouscore As Integer
    ''' <summary>
    ''' Running sum over all games; it starts from TotalScore_SSPC at load and grows with fruit and
    ''' with basic score ticks.
    ''' </summary>
    Public totalscore As Integer
    ''' <summary>
    ''' Starts as the stored high score and is replaced by currentscore whenever the live score
    ''' passes the stored value.
    ''' </summary>
    Public highscore As Integer
    ''' <summary>
    ''' Pixels the head moves sideways per movement tick; it stays 0 until an arrow key sets a
    ''' direction.
    ''' </summary>
    Public Speed_X As Integer = 0
    ''' <summary>
    ''' Pixels the head moves vertically per tick; a negative value moves up because form Y
    ''' coordinates grow downward.
    ''' </summary>
    Public Speed_y As Integer = 0

    '-------------------------------------------------------------

    Public BodyArray(51) As PictureBox          'declaring array Bodyarray

    '-------------------------------------------------------------

    Public ClassicGameoverBoolean As Boolean


    '---------------------------------------------


    Public Sub BodyArraySub()
        ' Index 0 is the head; every other method treats index 0 as the head and indexes 1 to 51
        ' as the body, from front to tail.
        BodyArray(0) = imgsnake
        BodyArray(1) = imgsnake2
        BodyArray(2) = imgsnake3
        BodyArray(3) = imgsnake4
        BodyArray(4) = imgsnake5
        BodyArray(5) = imgsnake6
        BodyArray(6) = imgsnake7
        BodyArray(7) = imgsnake8
        BodyArray(8) = imgsnake9
        BodyArray(9) = imgsnake10
        BodyArray(10) = imgsnake11
        BodyArray(11) = imgsnake12
        BodyArray(12) = imgsnake13
        BodyArray(13) = imgsnake14
        BodyArray(14) = imgsnake15
        BodyArray(15) = imgsnake16
        BodyArray(16) = imgsnake17
        BodyArray(17) = imgsnake18
        BodyArray(18) = imgsnake19
        BodyArray(19) = imgsnake20
        BodyArray(20) = imgsnake21
        BodyArray(21) = imgsnake22
        BodyArray(22) = imgsnake23
        BodyArray(23) = imgsnake24
        BodyArray(24) = imgsnake25
        BodyArray(25) = imgsnake26
        BodyArray(26) = imgsnake27
        BodyArray(27) = imgsnake28
        BodyArray(28) = imgsnake29
        BodyArray(29) = imgsnake30
        BodyArray(30) = imgsnake31
        BodyArray(31) = imgsnake32
        BodyArray(32) = imgsnake33
        BodyArray(33) = imgsnake34
        BodyArray(34) = imgsnake35
        BodyArray(35) = imgsnake36
        BodyArray(36) = imgsnake37
        BodyArray(37) = imgsnake38
        BodyArray(38) = imgsnake39
        BodyArray(39) = imgsnake40
        BodyArray(40) = imgsnake41
        BodyArray(41) = imgsnake42
        BodyArray(42) = imgsnake43
        BodyArray(43) = imgsnake44
        BodyArray(44) = imgsnake45
        BodyArray(45) = imgsnake46
        BodyArray(46) = imgsnake47
        BodyArray(47) = imgsnake48
        BodyArray(48) = imgsnake49
        BodyArray(49) = imgsnake50
        BodyArray(50) = imgsnake51
        BodyArray(51) = imgsnake52


    End Sub
    ''' <summary>
    ''' Each arrow key enables both timers, so the first press starts the game. It sets one axis to
    ''' 15 pixels and the other to 0, so the snake never moves diagonally. Any other key matches no
    ''' case and changes nothing.
    ''' </summary>
    Public Sub SnakeX_Single_Player_Classic_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown


        '_____________________________
        Select Case e.KeyCode


            Case Keys.Up
                P1movement.Enabled = True
                basic_score.Enabled = True
                Speed_y = -15
                Speed_X = 0

            Case Keys.Down
                P1movement.Enabled = True
                basic_score.Enabled = True
                Speed_y = 15
                Speed_X = 0

            Case Keys.Right
                P1movement.Enabled = True
                basic_score.Enabled = True
                Speed_y = 0
                Speed_X = 15

            Case Keys.Left
                P1movement.Enabled = True
                basic_score.Enabled = True
                Speed_y = 0
                Speed_X = -15

        End Select
    End Sub
    '__________________________________

    '________________________________________________________________________

    Public Sub Gameover()
        If ClassicGameoverBoolean And Not P1movement.Enabled Then Exit Sub 'this game has already ended, earlier in this tick
        ' The flag and the stopped timer together mark the game as ended. Later calls in the same
        ' tick from the rock or self-collision checks return at the guard above. Submit_highscore
        ' also needs this flag set.
        ClassicGameoverBoolean = True
        P1movement.Enabled = False
        basic_score.Enabled = False


        ' The scores are stored first; the Save call below writes them to disk together with the
        ' date.
        GetandStoresPreviousScoreANDTotalScore()
        ' Datelbl is kept current by RefreshLocalClock, so the stored date uses the system's long
        ' date format.
        My.Settings.DateLastPlayed_SSPC = Datelbl.Text
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SSPC
        My.Settings.Save()

        ' Runs before the game-over dialog, so a new high score dialog appears first.
        Submit_highscore()
        '_____________________________________________________________________
        SnakeX_Single_Player_Classic_Dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Gameover does not leave this sub, so after its modal dialogs close, the remaining steps of
    ''' the tick still run. The order matters: the body moves before any check, so wall, fruit and
    ''' self-collision tests all use the head's new position.
    ''' </summary>
    Public Sub P1movement_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1movement.Tick



        SnakeSpeed()
        '------------------------------------

        SnakeBodyLocation()
        '---------------------------
        wallintersects()

        '----------------------COLLISION-----------------

        SnakeGrowth()
        '------------------------------------

        ontimerscheck()
        '---------------------------------------------------FOOD CODE----------------------------
        ontimerScore()
        '-----------------------------
        SnakeBodyCollisionOnItself()

        Gethighscore()


    End Sub

    '_____________________________

    Public Sub SnakeSpeed()

        ' The first threshold above the score picks the interval in milliseconds. For example, a
        ' score of 1000 fails 199, 399 and 999 and passes 1299 at index 3, which gives 70. A
        ' higher score gives a shorter interval and faster movement.
        Dim RefArray() As Integer = New Integer() {199, 399, 999, 1299, 1299, 2199, 2799, 3499, 3999, 4499, 4899, 5000}
        Dim SpeedArray() As Integer = New Integer() {90, 85, 80, 70, 55, 45, 40, 35, 30, 25, 15, 10}

        ' A score above 5000 passes no threshold, so every pass sets 7. At exactly 5000 neither
        ' branch fires and the interval keeps its last value.
        For b As Integer = 0 To 11
            If currentscore < RefArray(b) Then
                P1movement.Interval = SpeedArray(b)
                Exit For
            ElseIf currentscore > 5000 Then
                P1movement.Interval = 7
            End If
        Next

    End Sub

    ''' <summary>
    ''' Shifts the chain one step: each segment takes the position of the one in front of it, then
    ''' the head moves. Hidden segments shift too, so a segment shown later already sits in line
    ''' behind the snake.
    ''' </summary>
    Public Sub SnakeBodyLocation()
        'TOP

        BodyArray(51).Location = BodyArray(50).Location
        ' With k = 1 the last assignment puts segment 1 where the head was before this tick's
        ' move.
        For k As Integer = 49 To 1 Step -1

            ' From the tail to the head, so each pass sets segment k+1 from k and then segment k
            ' from k - 1 before either of those has moved.
            BodyArray(k + 1).Location = BodyArray(k).Location
            BodyArray(k).Location = BodyArray(k - 1).Location


        Next


        ' The head moves by the current step. For example, at (100, 200) moving right gives (115,
        ' 200).
        BodyArray(0).Location = New Point(BodyArray(0).Location.X + Speed_X, BodyArray(0).Location.Y + Speed_y)

    End Sub

    ''' <summary>
    ''' Tests the head's rectangle against the four wall controls. Any overlap ends the game, so the
    ''' wall controls set the playing area.
    ''' </summary>
    Public Sub wallintersects()
        If imgsnake.Bounds.IntersectsWith(bottomwall.Bounds) Or _
        imgsnake.Bounds.IntersectsWith(topwall.Bounds) Or _
        imgsnake.Bounds.IntersectsWith(leftwall.Bounds) Or _
        imgsnake.Bounds.IntersectsWith(rightwall.Bounds) = True Then Gameover()
    End Sub

    ''' <summary>
    ''' Segment o is shown once currentscore exceeds 99 × o. For example, a score of 250 passes 99
    ''' and 198 but not 297, so segments 1 and 2 appear. Nothing here hides a segment, so the snake
    ''' only grows during a game.
    ''' </summary>
    Public Sub SnakeGrowth()
        Dim SnakeGrowthRef As Integer = 99

        For o As Integer = 1 To 51
            'LOOP
            If currentscore > SnakeGrowthRef Then
                BodyArray(o).Visible = True
            End If


            ' The threshold climbs by 99 for each later segment; segment 51 needs more than 5049
            ' points.
            SnakeGrowthRef += 99


        Next

    End Sub

    ''' <summary>
    ''' Starts at 2 because segment 1 always holds the head's previous position. Only visible
    ''' segments count, since hidden ones also trail the head.
    ''' </summary>
    Public Sub SnakeBodyCollisionOnItself()
        For L As Integer = 2 To 51

            '---------------------------------------

            ' The first collision ends the game and the loop, so the game-over dialog opens once.
            If imgsnake.Bounds.IntersectsWith(BodyArray(L).Bounds) And BodyArray(L).Visible = True Then Gameover() : Exit For

            '---------------------------------------------------

        Next

    End Sub

    ''' <summary>
    ''' Compares against the stored setting, not the highscore field, and only updates the label.
    ''' The setting itself is written only by Submit_highscore at game over.
    ''' </summary>
    Public Sub Gethighscore()
        If currentscore > My.Settings.Highscore_SSPC Then
            highscore = currentscore
            numhighscore.Text = highscore
        End If
    End Sub

    ''' <summary>
    ''' Both conditions must hold, so a new high score is recorded only once the game is over. It
    ''' stores the score, fills the name box with the Windows user name, saves, and shows the dialog
    ''' modally.
    ''' </summary>
    Public Sub Submit_highscore()
        If currentscore > My.Settings.Highscore_SSPC And ClassicGameoverBoolean = True Then
            My.Settings.Highscore_SSPC = currentscore
            SnakeX_Single_Player_Classic_NewHighscore_Dialog.lblHighscore.Text = My.Settings.Highscore_SSPC
            '_________________________________________________________________________________
            My.Settings.Name_SSPC = SystemInformation.UserName
            SnakeX_Single_Player_Classic_NewHighscore_Dialog.txtboxName.Text = My.Settings.Name_SSPC


            My.Settings.Save()
            SnakeX_Single_Player_Classic_NewHighscore_Dialog.ShowDialog()
        End If
    End Sub


    '_________________________________________SCORE____________________________

    '>>FOOD CODE STARTED

    Public Sub CheckFruits(ByVal Fruit As PictureBox)
        ' Only visible food can be eaten. The hit item is identified by comparing its location
        ' with each named control in turn. If two items share a location, the first matching
        ' branch runs; for example, Orange placed exactly on Apple would run AppleMove.
        If imgsnake.Bounds.IntersectsWith(Fruit.Bounds) And Fruit.Visible = True Then

            ' Each fruit branch moves that fruit and adds its points. The sound comes from a
            ' method on the two-player form.
            If Fruit.Location = Apple.Location Then
                AppleMove()
                SnakeX_Two_Player_Battle.Applesound()

            ElseIf Fruit.Location = Banana.Location Then


                BananaMove()

                SnakeX_Two_Player_Battle.BananaSound()

            ElseIf Fruit.Location = Orange.Location Then

                OrangeMove()
                SnakeX_Two_Player_Battle.OrangeSound()
            ElseIf Fruit.Location = Watermelon.Location Then

                WatermelonMove()
                SnakeX_Two_Player_Battle.Watermelonsound()

            ElseIf Fruit.Location = Redgrapes.Location Then

                RedgrapesMove()
                SnakeX_Two_Player_Battle.RedgrapesSound()

            ElseIf Fruit.Location = Strawberries.Location Then

                StrawberriesMove()
                SnakeX_Two_Player_Battle.strawberriesSound()

            ElseIf Fruit.Location = Rock.Location Then
                ' The rock is not moved or scored; touching it ends the game.
                Gameover()


            End If

        End If

    End Sub

    ''' <summary>
    ''' Each item is checked separately, so one tick can eat more than one item. This runs before
    ''' ontimerScore, so points just earned decide which items show this tick.
    ''' </summary>
    Public Sub ontimerscheck()
        CheckFruits(Apple)
        CheckFruits(Orange)
        CheckFruits(Banana)
        CheckFruits(Watermelon)
        CheckFruits(Redgrapes)
        CheckFruits(Strawberries)
        CheckFruits(Rock)



    End Sub

    ''' <summary>
    ''' Shows a fixed set of items for each score band. For example, a score of 3600 falls in the
    ''' 3501 to 3999 band and shows Apple, Watermelon and Rock. A score that falls in no band leaves
    ''' visibility as it was.
    ''' </summary>
    Public Sub ScoreAddDifferentFruits(ByVal Fruit1 As PictureBox)
        If currentscore >= 0 And currentscore < 500 Then

            ' Below 500 only the apple shows, matching its state after load.
            Apple.Visible = True
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False


        End If

        If currentscore >= 501 And currentscore < 1000 Then

            Apple.Visible = False
            Banana.Visible = True
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        End If
        If currentscore >= 1001 And currentscore < 1500 Then

            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = True
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        End If
        If currentscore >= 1501 And currentscore < 2000 Then

            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = True
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = False

        End If
        ' From this band up, the rock can appear, and touching it ends the game.
        If currentscore >= 2501 And currentscore < 3000 Then

            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = True
            Strawberries.Visible = False
            Rock.Visible = True

        End If
        If currentscore >= 3001 And currentscore < 3500 Then

            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = False
            Redgrapes.Visible = False
            Strawberries.Visible = True
            Rock.Visible = False

        End If
        If currentscore >= 3501 And currentscore < 4000 Then

            Apple.Visible = True
            Banana.Visible = False
            Orange.Visible = False
            Watermelon.Visible = True
            Redgrapes.Visible = False
            Strawberries.Visible = False
            Rock.Visible = True

        End If
        If currentscore >= 4001 And currentscore < 4500 Then

            Apple.Visible = False
            Banana.Visible = False
            Orange.Visible = True
            Watermelon.Visible = False
            Redgrapes.Visible = True
            Strawberries.Visible = False
            Rock.Visible = False

        End If
        ' Above 4501 all seven items, rock included, show at once.
        If currentscore > 4501 Then

            Apple.Visible = True
            Banana.Visible = True
            Orange.Visible = True
            Watermelon.Visible = True
            Redgrapes.Visible = True
            Strawberries.Visible = True
            Rock.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Runs every movement tick. Each call applies the same score bands, so the last call decides
    ''' the result.
    ''' </summary>
    Public Sub ontimerScore()

        ScoreAddDifferentFruits(Apple)
        ScoreAddDifferentFruits(Orange)
        ScoreAddDifferentFruits(Banana)
        ScoreAddDifferentFruits(Watermelon)
        ScoreAddDifferentFruits(Redgrapes)
        ScoreAddDifferentFruits(Strawberries)
        ScoreAddDifferentFruits(Rock)

    End Sub

    ''' <summary>
    ''' Rnd returns a value from 0 up to but not including 1, so x falls between 43 and 883 and y
    ''' between 66 and 466 after conversion to Integer. The apple adds 100 points to both scores.
    ''' Its visibility is left to ScoreAddDifferentFruits.
    ''' </summary>
    Public Sub AppleMove()

        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Apple.Location = New Point(createx, createy)

        totalscore = totalscore + 100
        numtotscore.Text = totalscore

        currentscore = currentscore + 100

        numcurscore.Text = currentscore
    End Sub

    ''' <summary>
    ''' Same placement as the apple, worth 150. Its visibility can be changed again by
    ''' ScoreAddDifferentFruits later in the same tick.
    ''' </summary>
    Public Sub OrangeMove()
        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Orange.Visible = True
        Orange.Location = New Point(createx, createy)

        totalscore = totalscore + 150
        numtotscore.Text = totalscore

        currentscore = currentscore + 150

        numcurscore.Text = currentscore
    End Sub

    ''' <summary>
    ''' Same placement, worth 200 points.
    ''' </summary>
    Public Sub BananaMove()
        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Banana.Visible = True
        Banana.Location = New Point(createx, createy)

        totalscore = totalscore + 200
        numtotscore.Text = totalscore

        currentscore = currentscore + 200

        numcurscore.Text = currentscore
    End Sub

    ''' <summary>
    ''' Same placement, worth 250 points.
    ''' </summary>
    Public Sub WatermelonMove()
        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Watermelon.Visible = True
        Watermelon.Location = New Point(createx, createy)

        totalscore = totalscore + 250
        numtotscore.Text = totalscore

        currentscore = currentscore + 250

        numcurscore.Text = currentscore
    End Sub

    ''' <summary>
    ''' Same placement, worth 300 points.
    ''' </summary>
    Public Sub RedgrapesMove()
        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Redgrapes.Visible = True
        Redgrapes.Location = New Point(createx, createy)

        totalscore = totalscore + 300
        numtotscore.Text = totalscore

        currentscore = currentscore + 300

        numcurscore.Text = currentscore
    End Sub

    ''' <summary>
    ''' Same placement, worth 350 points, the highest of any item.
    ''' </summary>
    Public Sub StrawberriesMove()
        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Strawberries.Visible = True
        Strawberries.Location = New Point(createx, createy)

        totalscore = totalscore + 350
        numtotscore.Text = totalscore

        currentscore = currentscore + 350

        numcurscore.Text = currentscore
    End Sub

    ''' <summary>
    ''' Moves the rock to a random spot in the same range and shows it, with no score change.
    ''' </summary>
    Public Sub RockMove()
        Dim createx As Integer
        createx = Rnd() * 840 + 43
        Dim createy As Integer
        createy = Rnd() * 400 + 66
        Rock.Visible = True
        Rock.Location = New Point(createx, createy)


    End Sub

    '<<FOOD CODE ENDED

    Public Sub Basic_Score_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles basic_score.Tick
        '>>BASIC SCORE STARTED
        currentscore = currentscore + 3

        ' Each basic_score tick adds 3 to the current and total scores. The score therefore climbs
        ' with time alone, which also speeds up movement and reveals segments.
        numcurscore.Text = currentscore

        totalscore = totalscore + 3
        numtotscore.Text = totalscore
        ' Also called here so the high score label keeps up between movement ticks.
        Gethighscore()

        '<<BASIC SCORE ENDED




    End Sub

    ''' <summary>
    ''' Called from Gameover. Nothing is written to disk here; the My.Settings.Save call in Gameover
    ''' that follows persists both values.
    ''' </summary>
    Public Sub GetandStoresPreviousScoreANDTotalScore()
        '>>Gets   PREVIOUS SCORE
        previouscore = currentscore
        My.Settings.PreviousScore_SSPC = previouscore
        '_______________________________________________________________________________________________
        numprevscore.Text = My.Settings.PreviousScore_SSPC

        My.Settings.TotalScore_SSPC = totalscore

        '<<Gets   PREVIOUS SCORE
    End Sub
    ''' <summary>
    ''' Saves at once. With the stored high score at 0, any positive score in the next game opens
    ''' the new high score dialog at game over.
    ''' </summary>
    Public Sub ResetALLScoresbtn()

        ' Only currentscore, totalscore and the stored settings are zeroed; the previouscore and
        ' highscore fields keep their values until the next load.
        currentscore = 0
        numcurscore.Text = currentscore
        totalscore = 0
        '______________________________________________________________________________
        My.Settings.PreviousScore_SSPC = 0
        numprevscore.Text = My.Settings.PreviousScore_SSPC
        '_________________________________________________________________________________
        My.Settings.TotalScore_SSPC = 0
        numtotscore.Text = My.Settings.TotalScore_SSPC
        '_________________________________________________________________________________________
        My.Settings.Highscore_SSPC = 0
        numhighscore.Text = My.Settings.Highscore_SSPC
        '__________________________________________________________________
        My.Settings.Save()

    End Sub

    '__________________________________________________________________________________________-
    Public Sub SnakeX_Single_Player_Classic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is the only place the game-over flag is cleared, so each new game needs the form to
        ' load again.
        ClassicGameoverBoolean = False

        ' Must come before MakeSnakeBodyInvisible and any tick, which all index BodyArray.
        BodyArraySub()
        ' Double buffering reduces flicker while many picture boxes move each tick.
        DoubleBuffered = True
        LocalNameInsertlbl.Text = SystemInformation.UserName
        DateLastPlayedlbl.Text = My.Settings.DateLastPlayed_SSPC

        ' Starts the clock so Datelbl has a date when Gameover stores it.
        RefreshLocalClock.Start()

        ' The body is hidden so that SnakeGrowth can reveal it by score. All items except the
        ' apple are hidden, then scores are loaded and items placed.
        MakeSnakeBodyInvisible()
        HideFruitAndRock()
        HandleScoresUponFormLoad()
        RandomiseFoodLocationsuponload()
    End Sub

    ''' <summary>
    ''' timesRun follows the loop position, so index 0, the head, stays visible and indexes 1 to 51
    ''' are hidden.
    ''' </summary>
    Public Sub MakeSnakeBodyInvisible()

        Dim timesRun As Integer = 0
        For Each BodyImages As PictureBox In BodyArray        'FOR EACH LOOP
            If timesRun <> 0 Then
                BodyArray(timesRun).Visible = False
            End If
            timesRun += 1
        Next

    End Sub


    ''' <summary>
    ''' Randomize seeds Rnd from the system timer, so item positions differ from one launch to the
    ''' next. The ranges match those of the move subs.
    ''' </summary>
    Public Sub RandomiseFoodLocationsuponload()

        Randomize()
        Dim Appleposx As Integer = Rnd() * 840 + 43
        Dim Appleposy As Integer = Rnd() * 400 + 66
        'APPLE A
        Apple.Location = New Point(Appleposx, Appleposy)
        '________________________________________________
        Dim Orangex As Integer = Rnd() * 840 + 43
        Dim Orangey As Integer = Rnd() * 400 + 66
        Orange.Location = New Point(Orangex, Orangey)
        '____________________________________________
        Dim Bananax As Integer = Rnd() * 840 + 43
        Dim Bananay As Integer = Rnd() * 400 + 66
        Banana.Location = New Point(Bananax, Bananay)
        '________________________________________________
        Dim Watermelonx As Integer = Rnd() * 840 + 43
        Dim Watermelony As Integer = Rnd() * 400 + 66
        Watermelon.Location = New Point(Watermelonx, Watermelony)
        '____________________________________________
        Dim Redgrapesx As Integer = Rnd() * 840 + 43
        Dim Redgrapesy As Integer = Rnd() * 400 + 66
        Redgrapes.Location = New Point(Redgrapesx, Redgrapesy)
        '_______________________________________________
        Dim Strawberriesx As Integer = Rnd() * 840 + 43
        Dim Strawberriesy As Integer = Rnd() * 400 + 66
        Strawberries.Location = New Point(Strawberriesx, Strawberriesy)
        '__________________________________________
        Dim Rockx As Integer = Rnd() * 840 + 43
        Dim Rocky As Integer = Rnd() * 400 + 66
        Rock.Location = New Point(Rockx, Rocky)

    End Sub

    ''' <summary>
    ''' The apple stays visible; the other six stay hidden until ScoreAddDifferentFruits shows them.
    ''' </summary>
    Public Sub HideFruitAndRock()
        Banana.Visible = False
        Orange.Visible = False
        Watermelon.Visible = False
        Redgrapes.Visible = False
        Strawberries.Visible = False
        Rock.Visible = False
    End Sub

    ''' <summary>
    ''' The first tick uses the designer interval. After that the interval is 1 ms, and each tick
    ''' copies the local time and date into the labels.
    ''' </summary>
    Public Sub RefreshLocalClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshLocalClock.Tick
        RefreshLocalClock.Enabled = True
        RefreshLocalClock.Interval = 1

        Timelbl.Text = My.Computer.Clock.LocalTime.ToLongTimeString
        Datelbl.Text = My.Computer.Clock.LocalTime.ToLongDateString()
    End Sub
    ''' <summary>
    ''' The current score always starts at 0. The high, previous and total scores come from
    ''' My.Settings, so they carry over between games.
    ''' </summary>
    Public Sub HandleScoresUponFormLoad()
        'CurrentScore
        currentscore = 0
        numcurscore.Text = currentscore

        '_________________________________________________Getting highscore
        highscore = My.Settings.Highscore_SSPC
        numhighscore.Text = highscore
        '_________________________________________________________________

        previouscore = My.Settings.PreviousScore_SSPC
        numprevscore.Text = previouscore
        '_________________________________________________________________
        totalscore = My.Settings.TotalScore_SSPC
        numtotscore.Text = totalscore
        '________________________________________________________________________________

    End Sub

    ''' <summary>
    ''' Closing the form also stops its timers.
    ''' </summary>
    Public Sub CloseBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseBtn.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Minimizing does not disable the timers, so a running game keeps moving.
    ''' </summary>
    Private Sub MinimiseBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MinimiseBtn.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
