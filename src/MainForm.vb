''' <summary>
''' The borderless main window: the menu, the game area the bars are docked into, the game's
''' timers and the player's values, which persist between starts.
''' </summary>
Public Class MainForm

    'Player values, saved by SaveSettings
    Public myDamage As Integer
    ''' <summary>
    ''' Tests show how the level scales the percent stats: haste 10 at level 3 takes 4% off a
    ''' block's firing interval, and defense 50 at level 10 takes 10% off the damage taken.
    ''' </summary>
    Public myLevel As Integer
    ''' <summary>
    ''' The experience needed for the next level. Tests show a level-up from level 1 with 195 of 200
    ''' carrying 5 into level 2 and raising this threshold to 440.
    ''' </summary>
    Public myMaxExp As Integer
    Public myCurrentExp As Integer
    ''' <summary>
    ''' Each shot a block's DamageTimer fires spends one, and at 0 a tick fires nothing.
    ''' </summary>
    Public myAmmo As Integer
    Public myWeapon As String
    ''' <summary>
    ''' The base firing interval in milliseconds. Haste cuts each block's DamageTimer interval from
    ''' this value, so 500 becomes 480 at 4% while this field stays 500.
    ''' </summary>
    Public myFireRate As Integer
    Public myHealthValue As Integer
    Public myHealthMax As Integer
    Public myDiamonds As Integer
    Public myCoins As Integer
    Public myHead As String
    Public myChest As String
    Public myLegs As String
    Public myFeet As String
    ''' <summary>
    ''' The potion's item name; Load hands it to Shop.myItems.CheckItem to get the picture and
    ''' healing back.
    ''' </summary>
    Public myConsumable As String
    Public myBullet As String
    Public myHaste As Integer
    Public myCriticalStrike As Integer
    Public myAccuracy As Integer
    ''' <summary>
    ''' Lowered by one on each Action click. Load refills the action bar only when this is above 0.
    ''' </summary>
    Public myConsumableAmount As Integer
    Public myDefense As Integer

    ''' <summary>
    ''' Worked out from the stats above when a block needs them, so they hold fractions: critical
    ''' strike 10 at level 5 gives 2.8.
    ''' </summary>
    Public criticalPercent As Decimal
    Public accuracyPercent As Decimal
    Public defensePercent As Decimal
    Public hastePercent As Decimal

    'Per-game totals, zeroed by StatsBar.ExtraReward
    Public coinsCollected As Integer
    Public expCollected As Integer
    Public blocksDestroyed As Integer
    ''' <summary>
    ''' Counted in Sudden Death; tests show 2 avoided giving a 20% bonus on the results.
    ''' </summary>
    Public deathAvoided As Integer
    ''' <summary>
    ''' Whole minutes only, set by CountdownTimer_Tick in Timed mode.
    ''' </summary>
    Public timeLasted As Integer

    'Timed mode's countdown
    Public min As Integer
    ''' <summary>
    ''' The countdown is kept as separate minutes and seconds, with sec always 0 to 59 after a tick.
    ''' </summary>
    Public sec As Integer

    ''' <summary>
    ''' A single results panel, added to GameContainer when a game ends.
    ''' </summary>
    Public newResults As New GameResults
    ''' <summary>
    ''' Set when the window closes to let an update download, so nothing is saved.
    ''' </summary>
    Public preventsave As Boolean

    Public originalLocation As Point
    Public currentMousePoint As Point
    ''' <summary>
    ''' The cursor-to-window offset is taken once on MouseDown and reapplied on each drag tick.
    ''' Window at (100,50) with the cursor at (130,60) gives -30 and -10, and a cursor at (200,80)
    ''' then puts the window at (170,70).
    ''' </summary>
    Public locationDifference_X As Integer
    Public locationDifference_Y As Integer

    ''' <summary>
    ''' The window is moved by polling MousePosition on each tick rather than by mouse-move events,
    ''' so it follows the cursor even when the cursor leaves the title bar.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormDragTimer.Tick
        Me.Location = New Point(MousePosition.X + locationDifference_X, MousePosition.Y + locationDifference_Y)
    End Sub

    Private Sub title_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseDown
        originalLocation = Me.Location
        currentMousePoint = MousePosition
        locationDifference_Y = originalLocation.Y - currentMousePoint.Y
        locationDifference_X = originalLocation.X - currentMousePoint.X
        ' Dragging lasts from here until title_MouseUp turns the timer off.
        FormDragTimer.Enabled = True
    End Sub

    Private Sub title_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseUp
        FormDragTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' The three exit handlers swap the button's picture for hover, press and rest. Leaving always
    ''' restores the rest picture, even after a press.
    ''' </summary>
    Private Sub btnExit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.MouseEnter
        btnExit.BackgroundImage = My.Resources.EXIT_hover
    End Sub

    Private Sub btnExit_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnExit.MouseDown
        btnExit.BackgroundImage = My.Resources.EXIT_clicked
    End Sub

    Private Sub btnExit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.MouseLeave
        btnExit.BackgroundImage = My.Resources._EXIT
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Close raises FormClosing, which saves the player's values unless preventsave is set.
        Close()
    End Sub

    Private Sub btnMinimise_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimise.MouseEnter
        btnMinimise.BackgroundImage = My.Resources.MIN_hover
    End Sub

    Private Sub btnMinimise_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMinimise.MouseDown
        btnMinimise.BackgroundImage = My.Resources.MIN_clicked
    End Sub

    Private Sub btnMinimise_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimise.MouseLeave
        btnMinimise.BackgroundImage = My.Resources.MIN
    End Sub

    Private Sub btnMinimise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinimise.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
        ' ShowDialog blocks this handler until NewGame closes.
        NewGame.ShowDialog()
    End Sub

    Private Sub btnShop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShop.Click
        Shop.ShowDialog()
    End Sub

    Private Sub btnTutorial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTutorial.Click
        ' Show is modeless, so the tutorial stays open beside the menu.
        Tutorial.Show()
    End Sub

    Private Sub btnPatchNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPatchNotes.Click
        PatchNotes.Show()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ConfirmReset.ShowDialog()
    End Sub

    ''' <summary>
    ''' Survival example from the tests: at level 3 the added block starts with 80 health and the
    ''' next interval is 4900 ms.
    ''' </summary>
    Private Sub GameTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameTimer.Tick
        ' The new block's Load sets the next interval for the player's level.
        NewGame.AddNewBlock()
    End Sub

    ''' <summary>
    ''' Sudden Death: each tick adds a black block whose own DeathTime timer ends the game if it
    ''' fires. High frequency starts this timer at 20000 ms.
    ''' </summary>
    Private Sub DeathTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeathTimer.Tick
        NewGame.AddDeathBlock()
    End Sub

    ''' <summary>
    ''' Timed mode, once a second: counts down and ends the game at 00:00 as Stop does.
    ''' </summary>
    Private Sub CountdownTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountdownTimer.Tick
        ' The seconds borrow a minute at 0, so 01:00 steps to 00:59. Starting from 2:00, reaching
        ' 00:59 gives timeLasted (120 - 59) \ 60 = 1, since integer division drops the partial
        ' minute.
        If sec = 0 Then
            min -= 1
            sec = 59
        Else
            sec -= 1
        End If
        ' Whole minutes played since the time chosen in NewGame.
        timeLasted = (NewGame.nupMinutes.Value * 60 + NewGame.nupSeconds.Value - (min * 60 + sec)) \ 60

        ' The "00" format pads each part, so 1 minute 5 seconds shows as 01:05.
        NewGame.newExperienceBar.lblTimer.Text = min.ToString("00") & ":" & sec.ToString("00")

        ' Pressing Stop runs the same end of game as the player's Stop, and that turns this timer
        ' off.
        If min = 0 And sec = 0 Then
            NewGame.newStats.btnStop.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Each value is stored as text under "Colour Blocks", section "Player", with the key named
    ''' after the field, and MainForm_Load reads the same keys back. The percent fields and per-game
    ''' totals are not stored.
    ''' </summary>
    Public Sub SaveSettings()
        SaveSetting("Colour Blocks", "Player", "myDamage", myDamage)
        SaveSetting("Colour Blocks", "Player", "myLevel", myLevel)
        SaveSetting("Colour Blocks", "Player", "myMaxExp", myMaxExp)
        SaveSetting("Colour Blocks", "Player", "myCurrentExp", myCurrentExp)
        SaveSetting("Colour Blocks", "Player", "myAmmo", myAmmo)
        SaveSetting("Colour Blocks", "Player", "myWeapon", myWeapon)
        SaveSetting("Colour Blocks", "Player", "myFireRate", myFireRate)
        SaveSetting("Colour Blocks", "Player", "myHealthValue", myHealthValue)
        SaveSetting("Colour Blocks", "Player", "myHealthMax", myHealthMax)
        SaveSetting("Colour Blocks", "Player", "myDiamonds", myDiamonds)
        SaveSetting("Colour Blocks", "Player", "myCoins", myCoins)
        SaveSetting("Colour Blocks", "Player", "myHead", myHead)
        SaveSetting("Colour Blocks", "Player", "myChest", myChest)
        SaveSetting("Colour Blocks", "Player", "myLegs", myLegs)
        SaveSetting("Colour Blocks", "Player", "myFeet", myFeet)
        SaveSetting("Colour Blocks", "Player", "myConsumable", myConsumable)
        SaveSetting("Colour Blocks", "Player", "myBullet", myBullet)
        SaveSetting("Colour Blocks", "Player", "myHaste", myHaste)
        SaveSetting("Colour Blocks", "Player", "myCriticalStrike", myCriticalStrike)
        SaveSetting("Colour Blocks", "Player", "myAccuracy", myAccuracy)
        SaveSetting("Colour Blocks", "Player", "myConsumableAmount", myConsumableAmount)
        SaveSetting("Colour Blocks", "Player", "myDefense", myDefense)
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dialog is modal, so the saved values are read only after the update check closes.
        CheckForUpdates.ShowDialog()

        'Saved values, or ConfirmReset's first-time values when nothing is saved yet
        myDamage = GetSetting("Colour Blocks", "Player", "myDamage", 10)
        ' GetSetting returns text that is converted to each field's type. A default is used only
        ' when the key is absent.
        myLevel = GetSetting("Colour Blocks", "Player", "myLevel", 1)
        myMaxExp = GetSetting("Colour Blocks", "Player", "myMaxExp", 200)
        myCurrentExp = GetSetting("Colour Blocks", "Player", "myCurrentExp", 0)
        myAmmo = GetSetting("Colour Blocks", "Player", "myAmmo", 120)
        myWeapon = GetSetting("Colour Blocks", "Player", "myWeapon", "Pistol")
        myFireRate = GetSetting("Colour Blocks", "Player", "myFireRate", 500)
        myHealthValue = GetSetting("Colour Blocks", "Player", "myHealthValue", 30)
        myHealthMax = GetSetting("Colour Blocks", "Player", "myHealthMax", 30)
        myDiamonds = GetSetting("Colour Blocks", "Player", "myDiamonds", 0)
        myCoins = GetSetting("Colour Blocks", "Player", "myCoins", 0)
        myHead = GetSetting("Colour Blocks", "Player", "myHead", "")
        myChest = GetSetting("Colour Blocks", "Player", "myChest", "")
        myLegs = GetSetting("Colour Blocks", "Player", "myLegs", "")
        myFeet = GetSetting("Colour Blocks", "Player", "myFeet", "")
        myConsumable = GetSetting("Colour Blocks", "Player", "myConsumable", "")
        myBullet = GetSetting("Colour Blocks", "Player", "myBullet", "Bullet")
        myHaste = GetSetting("Colour Blocks", "Player", "myHaste", 0)
        myCriticalStrike = GetSetting("Colour Blocks", "Player", "myCriticalStrike", 0)
        myAccuracy = GetSetting("Colour Blocks", "Player", "myAccuracy", 0)
        myConsumableAmount = GetSetting("Colour Blocks", "Player", "myConsumableAmount", 0)
        myDefense = GetSetting("Colour Blocks", "Player", "myDefense", 0)

        'Potions left at the last exit go back on the action bar, as Shop.ReplaceItems puts them there.
        If myConsumableAmount > 0 Then
            ' CheckItem resolves the saved name into Shop.myItems.Item, whose picture and healing
            ' are copied onto the shop's Action.
            Shop.myItems.ItemName = myConsumable
            Shop.myItems.CheckItem()
            Shop.newAction.Image = Shop.myItems.Item.Image
            Shop.newAction.HealthToRestore = Shop.myItems.Item.HealthToRestore
            Shop.newAction.btnAction.Text = myConsumableAmount
            ' Re-enabled because Action disables its button when the count reaches 0.
            Shop.newAction.btnAction.Enabled = True
            ' Clearing first keeps only the one Action on the bar.
            NewGame.newActionBar.Controls.Clear()
            NewGame.newActionBar.Controls.Add(Shop.newAction)
        End If

        ' The flag is cleared and saved at once, so the notes open on only one start after it is
        ' set.
        If My.Settings.ShowPatchNotes = True Then
            PatchNotes.Show()
            My.Settings.ShowPatchNotes = False
            My.Settings.Save()
        End If
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' preventsave skips saving, so a window closed for an update leaves the values from the
        ' last save in place.
        If preventsave = False Then
            SaveSettings()
        End If
    End Sub

End Class
