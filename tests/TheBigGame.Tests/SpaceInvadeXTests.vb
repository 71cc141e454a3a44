Imports TheBigGame

Public Class SpaceInvadeXTests
    ''' <summary>
    ''' Ui.Run resets these settings before each test body, and Ui.Restart reloads them from the
    ''' store, so a test can check what the game actually saved.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.TheBigGame.My.MySettings = Global.TheBigGame.My.MySettings.Default

    ''' <summary>
    ''' Looks through the application's open forms for one of type T, so a test can tell which
    ''' end-of-round dialog a tick opened.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any()
    End Function

    <Fact>
    Sub OnLoadTheAliensMoveAndTheArrowsMoveTheShipThatFires()
        ' The body runs on Ui's single STA thread, where the default form instances live; every
        ' form is disposed afterwards, so each test starts with a new game.
        Ui.Run(Sub()
                   Dim game = Ui.Forms.SpaceInvadeX
                   game.Show()
                   Assert.Equal(SystemInformation.UserName, game.LocalNameInsertlbl.Text)
                   Assert.True(game.AnimationTimer.Enabled And game.RefreshLocalClock.Enabled)
                   Dim alien = game.Alien1.Left
                   Dim ship = game.Spaceship.Location
                   ' Two Right presses and one Left press should leave the ship 10 pixels right of
                   ' where it started, which is checked after the tick.
                   Ui.Press(game, Keys.Right)
                   Ui.Press(game, Keys.Right)
                   Ui.Press(game, Keys.Left)
                   Ui.Tick(game.AnimationTimer)
                   Assert.NotEqual(alien, game.Alien1.Left)
                   Assert.Equal(New Point(ship.X + 10, ship.Y), game.Spaceship.Location)
                   Dim bullet = game.Bullet1.Top
                   Assert.True(game.ShootTimer.Enabled)
                   ' One shoot tick should move the bullet upward, so its Top gets smaller.
                   Ui.Tick(game.ShootTimer)
                   Assert.True(game.Bullet1.Top < bullet)
               End Sub)
    End Sub

    <Fact>
    Sub ABulletThatMeetsAnAlienRemovesItAndAddsTen()
        Ui.Run(Sub()
                   Dim game = Ui.Forms.SpaceInvadeX
                   game.Show()
                   ' Putting the bullet on Alien5 makes them overlap, so one animation tick should
                   ' count a hit.
                   game.Bullet1.Location = game.Alien5.Location
                   Ui.Tick(game.AnimationTimer)
                   Assert.False(game.Alien5.Visible)
                   Assert.False(game.Controls.Contains(game.Alien5))
                   Assert.Equal(10, game.score)
                   Assert.Equal("10", game.numscore.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ShootingEveryAlienWinsSavesTheDateAndYesStartsAFreshRoundShowingIt()
        Ui.Run(Sub()
                   Dim game = Ui.Forms.SpaceInvadeX
                   game.Show()
                   ' Hiding every alien in AlienArray leaves none in play, so the next tick should
                   ' end the round as a win.
                   For Each alien In game.AlienArray
                       alien.Visible = False
                   Next
                   Ui.Tick(game.AnimationTimer)
                   Assert.True(Opened(Of SpaceInvadeX_Win_Dialog)())
                   Assert.False(Opened(Of SpaceInvadeX_Lose_Dialog)())
                   ' The settings are reloaded first, so the date check passes only if the game
                   ' saved the date, not just held it in memory.
                   Ui.Restart()
                   Assert.Equal(Date.Today.ToLongDateString(), Settings.DateLastPlayed_SpaceInvadeX)
                   Ui.Forms.SpaceInvadeX_Win_Dialog.OK_Button.PerformClick()
                   Dim fresh = Ui.Forms.SpaceInvadeX
                   ' Clicking OK should replace the default instance with a new, running game.
                   Assert.NotSame(game, fresh)
                   Assert.True(fresh.Visible And fresh.AnimationTimer.Enabled)
                   Assert.True(fresh.Alien1.Visible)
                   Assert.Equal(Date.Today.ToLongDateString(), fresh.DateLastPlayedlbl.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub OnlyAnAlienInPlayThatReachesTheShipsLineLoses(shot As Boolean)
        Ui.Run(Sub()
                   Dim game = Ui.Forms.SpaceInvadeX
                   game.Show()
                   game.Alien1.Top = 380
                   ' When shot is True, Alien1 is hidden and removed, so being at Top 380 must not
                   ' end the game.
                   If shot Then
                       game.Alien1.Visible = False
                       game.Controls.Remove(game.Alien1)
                   End If
                   Ui.Tick(game.AnimationTimer)
                   Assert.Equal(Not shot, Opened(Of SpaceInvadeX_Lose_Dialog)())
                   Assert.Equal(Not shot, Settings.DateLastPlayed_SpaceInvadeX <> "")
               End Sub)
    End Sub
End Class
