''' <summary>
''' Covers starting and leaving the main window: first-time defaults, values saved on closing and
''' read back at the next Show, closing for an update, and the reset dialog. These tests use the
''' same "Colour Blocks" settings store as the game, so values saved by one test become the starting
''' point of the next unless the section is deleted.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub UpdateCheckClosesItselfOnThisSystem()
        Dim check As New CheckForUpdates
        check.ShowDialog()
        Assert.True(check.override)
    End Sub

    <Fact>
    Public Sub FirstStartGivesFirstTimeValuesAndShowsThePatchNotesOnce()
        ' DeleteSetting raises an error on a missing section, so it runs only when a level is
        ' stored.
        If GetSetting("Colour Blocks", "Player", "myLevel") <> "" Then DeleteSetting("Colour Blocks")
        Colour_Blocks.My.Settings.ShowPatchNotes = True
        Dim game = Forms.MainForm
        game.Show()

        ' With nothing stored, each field takes its GetSetting default.
        Assert.Equal({1, 0, 200, 30, 30, 120, 500, 10, 0}, {game.myLevel, game.myCurrentExp, game.myMaxExp, game.myHealthValue, game.myHealthMax, game.myAmmo, game.myFireRate, game.myDamage, game.myDefense})
        Assert.Equal({"Pistol", "Bullet", ""}, {game.myWeapon, game.myBullet, game.myHead})
        Assert.True(Forms.PatchNotes.Visible)
        Assert.False(Colour_Blocks.My.Settings.ShowPatchNotes)
        Forms.PatchNotes.Close()
        game.Close()
    End Sub

    <Fact>
    Public Sub ProgressSavedOnClosingComesBackAtTheNextStart()
        Dim game = Forms.MainForm
        game.Show()
        game.myCoins = 345
        game.myLevel = 4
        game.myWeapon = "Laser Pistol"
        game.myDefense = 12
        game.btnExit.PerformClick()

        Dim nextStart = Forms.MainForm
        ' The closed default instance is disposed, so Forms.MainForm returns a new window whose
        ' Load reads the saved values.
        Assert.NotSame(game, nextStart)
        nextStart.Show()
        Assert.Equal({345, 4, 12}, {nextStart.myCoins, nextStart.myLevel, nextStart.myDefense})
        Assert.Equal("Laser Pistol", nextStart.myWeapon)
        nextStart.Close()
    End Sub

    <Fact>
    Public Sub ClosingForAnUpdateSavesNothing()
        Dim game = Forms.MainForm
        game.Show()
        game.myCoins = 20
        game.Close()

        Dim updating = Forms.MainForm
        updating.Show()
        updating.myCoins = 999
        updating.preventsave = True
        ' preventsave skips saving, so the 20 saved by the first close is what comes back.
        updating.Close()

        Dim nextStart = Forms.MainForm
        nextStart.Show()
        Assert.Equal(20, nextStart.myCoins)
        nextStart.Close()
    End Sub

    <Fact>
    Public Sub ResetYesSavesTheFirstTimeValues()
        Dim game = Forms.MainForm
        game.Show()
        game.myLevel = 7
        game.myCoins = 50
        game.myWeapon = "Laser Pistol"
        game.myDefense = 9
        Forms.ConfirmReset.Show()

        AnswerNextMessageBox()
        Forms.ConfirmReset.btnYes.PerformClick()

        ' Yes puts the first-time values both in the fields and in the store.
        Assert.Equal({1, 0, 0}, {game.myLevel, game.myCoins, game.myDefense})
        Assert.Equal("Pistol", game.myWeapon)
        Assert.Equal({"1", "0", "Pistol"}, {GetSetting("Colour Blocks", "Player", "myLevel"), GetSetting("Colour Blocks", "Player", "myCoins"), GetSetting("Colour Blocks", "Player", "myWeapon")})
        game.Close()
    End Sub

    <Fact>
    Public Sub ResetYesTakesThePotionOffTheActionBar()
        Dim game = Forms.MainForm
        game.Show()
        game.myConsumable = "Potion"
        game.myConsumableAmount = 1
        game.Close()
        game = Forms.MainForm
        game.Show()
        Assert.NotEmpty(Forms.NewGame.newActionBar.Controls)
        Forms.ConfirmReset.Show()

        AnswerNextMessageBox()
        Forms.ConfirmReset.btnYes.PerformClick()

        ' Yes also empties the action bar that Load filled from the saved potion.
        Assert.Empty(Forms.NewGame.newActionBar.Controls)
        game.Close()
    End Sub

End Class
