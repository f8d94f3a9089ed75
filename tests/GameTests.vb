''' <summary>
''' Drives a game the way a player would. StartGame opens a mode, Tick runs a timer's handlers once
''' without waiting, and PerformClick presses Stop, Pause or a potion. Each test sets player fields
''' on the MainForm it gets, then checks the blocks in NewGame.InGameBlocks, the labels and the
''' results against numbers worked out from those fields. The tests share the default form instances
''' and the saved settings, so they run one at a time and each ends by stopping the game, closing
''' the window, or both.
''' </summary>
Public Class GameTests

    <Fact>
    Public Sub SurvivalTickAddsABlockAndTheLevelSetsTheNextInterval()
        Dim game = StartGame("Survival")
        game.myLevel = 3
        game.myHaste = 10
        game.myFireRate = 500
        ' The count is taken before the tick, so exactly one new block is expected.
        Dim blocks = Forms.NewGame.InGameBlocks.Count

        Tick(game.GameTimer)

        Dim block = Forms.NewGame.InGameBlocks.Last()
        Assert.Equal(blocks + 1, Forms.NewGame.InGameBlocks.Count)
        Assert.Contains(block, game.GameContainer.Controls.Cast(Of Control))
        Assert.NotEqual(Color.Black, block.BackColor)
        ' At level 3 a block starts with 80 health, and its Load sets the game timer to 4900 ms
        ' for the next block.
        Assert.Equal({80, 4900}, {block.HealthValue, game.GameTimer.Interval})

        ' Haste 10 at level 3 takes 4% off each block's interval, once.
        Tick(game.GameTimer)
        ' 500 less 4% gives 480 on both blocks' DamageTimer, while myFireRate stays 500, so the
        ' cut never compounds into the stored rate.
        Assert.Equal({480, 480, 500}, {block.DamageTimer.Interval, Forms.NewGame.InGameBlocks.Last().DamageTimer.Interval, game.myFireRate})
        QuitGame(game)
    End Sub

    <Fact>
    Public Sub TimedCountdownStepsCountsMinutesAndEndsTheGameAtZero()
        Forms.NewGame.nupMinutes.Value = 2
        Forms.NewGame.nupSeconds.Value = 0
        Dim game = StartGame("Timed")
        Assert.Equal("02:00", Forms.NewGame.newExperienceBar.lblTimer.Text)

        Tick(game.CountdownTimer)
        Assert.Equal("01:59", Forms.NewGame.newExperienceBar.lblTimer.Text)
        ' One second played rounds down to 0 whole minutes.
        Assert.Equal(0, game.timeLasted)

        ' Forcing sec to 0 makes the next tick borrow: 01:00 becomes 00:59, and (120 - 59) \ 60 =
        ' 1.
        game.sec = 0
        Tick(game.CountdownTimer)
        Assert.Equal("00:59", Forms.NewGame.newExperienceBar.lblTimer.Text)
        Assert.Equal(1, game.timeLasted)

        ' From 00:01 the tick reaches 00:00, which presses Stop. The results then report (120 - 0)
        ' \ 60 = 2 minutes.
        game.sec = 1
        Tick(game.CountdownTimer)
        Assert.Equal("00:00", Forms.NewGame.newExperienceBar.lblTimer.Text)
        Assert.False(game.CountdownTimer.Enabled)
        Assert.Contains(game.newResults, game.GameContainer.Controls.Cast(Of Control))
        Assert.Equal("Time Spent: 2 minutes", game.newResults.lblModeBonus.Text)
        game.Close()
    End Sub

    <Fact>
    Public Sub SuddenDeathTickAddsABlackBlockThatKillsOnce()
        Dim game = StartGame("Sudden Death", "High (Challenging)")
        game.myHealthMax = 500
        game.myHealthValue = 500
        Assert.Equal(20000, game.DeathTimer.Interval)

        Tick(game.DeathTimer)
        Tick(game.DeathTimer)
        ' The newest block is black and has armed its own 7000 ms DeathTime.
        Assert.Equal(Color.Black, Forms.NewGame.InGameBlocks.Last().BackColor)
        Assert.Equal(7000, Forms.NewGame.DeathTime.Interval)
        Assert.True(Forms.NewGame.DeathTime.Enabled)

        game.deathAvoided = 2
        ' Firing DeathTime ends the game with the Sudden Death results. With 2 deaths avoided the
        ' bonus shows as 20%.
        Tick(Forms.NewGame.DeathTime)
        Assert.Equal("Death Avoided: 2", game.newResults.lblModeBonus.Text)
        Assert.Equal("Percentage Bonus: 20%", game.newResults.lblPercent.Text)
        Assert.False(Forms.NewGame.DeathTime.Enabled)
        ' Health stays at the 500 set above, so the black block ends the game without taking
        ' health.
        Assert.Equal(500, game.myHealthValue)
        game.Close()
    End Sub

    <Fact>
    Public Sub StopTurnsTheBlackBlocksKillTimerOff()
        Dim game = StartGame("Sudden Death", "Low (Easy)")
        Tick(game.DeathTimer)
        Assert.True(Forms.NewGame.DeathTime.Enabled)

        Forms.NewGame.newStats.btnStop.PerformClick()

        ' Stop disarms the black block's DeathTime as well as the game timer.
        Assert.False(Forms.NewGame.DeathTime.Enabled)
        Assert.False(game.GameTimer.Enabled)
        game.Close()
    End Sub

    <Fact>
    Public Sub PotionsLeftAtExitAreUsedOneAClickUpToFullHealth()
        Dim game = Forms.MainForm
        game.Show()
        game.myConsumable = "Major Potion"
        game.myConsumableAmount = 2
        ' Closing saves the two potions, so the next start loads them onto the action bar.
        game.Close()

        game = StartGame("Survival")
        game.myHealthMax = 100
        game.myHealthValue = 10
        Dim potion = Forms.NewGame.newActionBar.Controls.OfType(Of Colour_Blocks.Action)().Single()
        Assert.Equal("2", potion.btnAction.Text)

        potion.btnAction.PerformClick()
        ' This potion heals 80 here: 10 becomes 90 and one potion is left.
        Assert.Equal({90, 1}, {game.myHealthValue, game.myConsumableAmount})
        Assert.Equal("1", potion.btnAction.Text)

        potion.btnAction.PerformClick()
        ' 90 + 80 is capped at the maximum of 100.
        Assert.Equal({100, 0}, {game.myHealthValue, game.myConsumableAmount})
        ' A disabled button keeps further clicks from taking the count below 0.
        Assert.False(potion.btnAction.Enabled)
        QuitGame(game)
    End Sub

    <Fact>
    Public Sub DestroyingABlockPaysAndLevelsThePlayer()
        Dim game = StartGame("Survival")
        Tick(game.GameTimer)
        Dim block = Forms.NewGame.InGameBlocks.Last()
        ' These fields are set after the tick so the block already exists; damage 1000 kills it in
        ' one shot.
        game.myLevel = 1
        game.myCurrentExp = 195
        game.myMaxExp = 200
        game.myHealthMax = 100
        game.myDamage = 1000
        game.myAmmo = 5
        game.myCoins = 0
        game.blocksDestroyed = 0

        Tick(block.DamageTimer)

        Assert.False(block.Visible)
        ' One shot spends one ammo, the exp gained carries 5 past the 200 threshold into level 2,
        ' the threshold becomes 440, and max health goes from 100 to 115.
        Assert.Equal({4, 2, 5, 440, 115, 1}, {game.myAmmo, game.myLevel, game.myCurrentExp, game.myMaxExp, game.myHealthMax, game.blocksDestroyed})
        ' Coins dropped vary, so only the 1 to 2 range is checked.
        Assert.InRange(game.myCoins, 1, 2)
        QuitGame(game)
    End Sub

    <Fact>
    Public Sub AShotThatDoesNotKillTakesHealthAndNoAmmoFiresNothing()
        Dim game = StartGame("Survival")
        game.myLevel = 1
        Tick(game.GameTimer)
        Dim block = Forms.NewGame.InGameBlocks.Last()
        game.myDamage = 10
        game.myCriticalStrike = 0
        game.myAmmo = 1

        Tick(block.DamageTimer)
        ' With critical strike 0, a hit of 10 leaves the level-1 block at 20, and the last bullet
        ' is spent.
        Assert.Equal({20, 0}, {block.HealthValue, game.myAmmo})

        Tick(block.DamageTimer)
        ' With no ammo the tick fires nothing, so health stays at 20 and the block stays shown.
        Assert.Equal(20, block.HealthValue)
        Assert.True(block.Visible)
        QuitGame(game)
    End Sub

    <Fact>
    Public Sub ABlockHurtsThePlayerThroughDefense()
        Dim game = StartGame("Survival")
        game.myLevel = 10
        Tick(game.GameTimer)
        Dim block = Forms.NewGame.InGameBlocks.Last()
        game.myHealthMax = 100
        game.myHealthValue = 100
        game.myDefense = 50

        Tick(block.DealingTimer)

        ' Level 10 blocks deal 10; defense 50 at level 10 takes 10% off.
        Assert.Equal(91, game.myHealthValue)
        ' The stats bar's health label shows the same value.
        Assert.Equal("91", Forms.NewGame.newStats.lblHealth.Text)
        QuitGame(game)
    End Sub

    <Fact>
    Public Sub PauseAndStopEndTheFiringThatAPressOnABlockStarted()
        Dim game = StartGame("Survival")
        Tick(game.GameTimer)
        Dim block = Forms.NewGame.InGameBlocks.Last()
        ' Calls the protected OnMouseDown through reflection, as a left press at (5,5) on the
        ' block would, which starts its DamageTimer.
        Dim press = Sub() GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(block, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        press()
        Assert.True(block.DamageTimer.Enabled)

        Forms.NewGame.newStats.btnPause.PerformClick()
        Assert.False(block.DamageTimer.Enabled)
        Forms.NewGame.newStats.btnPause.PerformClick()
        ' The block is pressed again after the second Pause click, so Stop meets an armed timer.
        press()
        Forms.NewGame.newStats.btnStop.PerformClick()

        Assert.False(block.DamageTimer.Enabled)
        game.Close()
    End Sub

    <Fact>
    Public Sub StopShowsTheSurvivalBonus()
        Dim game = StartGame("Survival")
        game.myLevel = 3
        game.blocksDestroyed = 25
        game.expCollected = 40
        game.coinsCollected = 8
        game.myCoins = 0

        Forms.NewGame.newStats.btnStop.PerformClick()

        Assert.Equal("Blocks Destroyed: 25", game.newResults.lblModeBonus.Text)
        Assert.Equal("Bonus Experience: 50", game.newResults.lblBonusExp.Text)
        ' With 8 coins collected the player ends with 10, and blocksDestroyed is back to 0 for the
        ' next game.
        Assert.Equal({10, 0}, {game.myCoins, game.blocksDestroyed})
        ' Stop gives the menu back.
        Assert.True(game.MenuContainer.Enabled)
        game.Close()
    End Sub

End Class
