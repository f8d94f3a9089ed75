''' <summary>
''' Confirms and performs a game reset, and lets the borderless dialog be dragged by its title bar.
''' Pressing the title bar records the offset between the form and the cursor, and a timer keeps
''' applying that offset until release. Yes writes starting values into the shared MainForm stats,
''' empties the action bar, saves and closes.
''' </summary>
Public Class ConfirmReset

    Public originalLocation As Point
    Public currentMousePoint As Point
    Public locationDifference_X As Integer
    Public locationDifference_Y As Integer

    ''' <summary>
    ''' The offsets keep the grabbed point under the cursor: form at (100,50) grabbed at (130,60)
    ''' stores (-30,-10), so the cursor at (200,90) puts the form at (170,80).
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormDragTimer.Tick
        Me.Location = New Point(MousePosition.X + locationDifference_X, MousePosition.Y + locationDifference_Y)
    End Sub

    Private Sub title_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseDown
        originalLocation = Me.Location
        currentMousePoint = MousePosition
        locationDifference_Y = originalLocation.Y - currentMousePoint.Y
        locationDifference_X = originalLocation.X - currentMousePoint.X
        ' Dragging lasts only until the title bar's MouseUp turns this timer off again.
        FormDragTimer.Enabled = True
    End Sub

    Private Sub title_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseUp
        FormDragTimer.Enabled = False
    End Sub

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
        Close()
    End Sub
    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click

        'Initialise variables
        MainForm.myDamage = 10
        ' Level restarts at 1, not 0, because ColourBlock divides its haste, critical, accuracy
        ' and defense figures by myLevel.
        MainForm.myLevel = 1
        MainForm.myMaxExp = 200
        MainForm.myCurrentExp = 0
        MainForm.myAmmo = 120
        MainForm.myWeapon = "Pistol"
        ' The base interval in milliseconds; each ColourBlock shortens it by haste when it loads,
        ' leaving this stored value unchanged.
        MainForm.myFireRate = 500
        MainForm.myHealthValue = 30
        MainForm.myHealthMax = 30
        MainForm.myDiamonds = 0
        MainForm.myCoins = 0
        MainForm.myHead = ""
        MainForm.myChest = ""
        MainForm.myLegs = ""
        MainForm.myFeet = ""
        MainForm.myConsumable = ""
        MainForm.myBullet = "Bullet"
        MainForm.myHaste = 0
        MainForm.myCriticalStrike = 0
        MainForm.myAccuracy = 0
        MainForm.myConsumableAmount = 0
        ' Clears the consumable slots shown on the action bar, matching the emptied consumable and
        ' its zero amount.
        NewGame.newActionBar.Controls.Clear()
        MainForm.myDefense = 0

        'Save
        MainForm.SaveSettings()

        'Close
        MsgBox("Your game has been successfully reset.")
        Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

End Class
