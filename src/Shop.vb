''' <summary>
''' Runs a shop window: choosing a category fills the item list, choosing an item shows its stats
''' beside the item already equipped in the same slot, and buying swaps that item into the player's
''' shared state on MainForm. All item data comes from the single myItems lookup: set ItemName, call
''' CheckItem, then read Item, which each new lookup overwrites, so values must be read before the
''' next lookup. ReturnItemValues records the selected item's type in itemType, and ReplaceItems
''' relies on it to find the slot whose old bonuses it removes before applying the new item's
''' bonuses and cost. Purchases need two clicks on the button, and the window is dragged from its
''' title bar by a timer that follows the cursor.
''' </summary>
Public Class Shop

    ''' <summary>
    ''' Set by ReturnItemValues from the selected item. ReplaceItems reads it first to pick which
    ''' equipped slot to unequip, then reloads it from the newly bought item.
    ''' </summary>
    Public itemType As ShopItem.Type
    Public TRepItem As New ShopItem()
    Public CurrentItem As New ShopItem()

    Public originalLocation As Point
    Public currentMousePoint As Point
    ''' <summary>
    ''' Offset from the cursor to the window's top-left corner, taken on mouse down. Adding it back
    ''' to the cursor on each tick keeps the grabbed point under the pointer: window at (100,50) and
    ''' cursor at (130,60) give (-30,-10), so a cursor at (200,80) puts the window at (170,70).
    ''' </summary>
    Public locationDifference_X As Integer
    Public locationDifference_Y As Integer

    Public currentWidth As Integer
    Public WidthDiff As Integer
    Public currentHeight As Integer
    Public HeightDiff As Integer

    ''' <summary>
    ''' One Action control reused for every consumable purchase. Each purchase updates its image,
    ''' restore amount and count, then re-adds it to the action bar.
    ''' </summary>
    Public newAction As New Action()

    ''' <summary>
    ''' Shared lookup object. Each CheckItem call replaces Item based on the current ItemName.
    ''' </summary>
    Public myItems As New Items()

    Public WeaponsShop As New WeaponShop()
    Public AmmoShop As New AmmoShop()
    Public ArmourShop As New ArmourShop()
    Public ConsumableShop As New Consumables()


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FormDragTimer.Tick
        ' Fires only while the title bar is held, because mouse down enables the timer and mouse
        ' up disables it.
        Me.Location = New Point(Control.MousePosition.X + locationDifference_X, Control.MousePosition.Y + locationDifference_Y)
    End Sub
    Private Sub title_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseDown

        originalLocation = Me.Location
        currentMousePoint = Control.MousePosition
        'Find the difference between the mouse location and the form location.
        locationDifference_Y = originalLocation.Y - currentMousePoint.Y
        locationDifference_X = originalLocation.X - currentMousePoint.X
        FormDragTimer.Enabled = True

    End Sub
    Private Sub title_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseUp

        FormDragTimer.Enabled = False

    End Sub
    ''' <summary>
    ''' The three exit-button handlers swap background images for hover, press and normal states.
    ''' Only the click handler closes the window.
    ''' </summary>
    Private Sub btnExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseEnter

        btnExit.BackgroundImage = My.Resources.EXIT_hover

    End Sub
    Private Sub btnExit_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnExit.MouseDown

        btnExit.BackgroundImage = My.Resources.EXIT_clicked

    End Sub
    Private Sub btnExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseLeave

        btnExit.BackgroundImage = My.Resources._EXIT

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Close()

    End Sub
    Private Sub Shop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Balances are read once here. After that, only ReplaceItems refreshes these labels.
        lblCoins.Text = MainForm.myCoins
        lblDiamonds.Text = MainForm.myDiamonds
    End Sub
    Private Sub cmbCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCategory.SelectedIndexChanged
        ' The strings added below go unchanged into myItems.ItemName when selected, so the list
        ' text is the lookup key. A category that matches none of these branches leaves the
        ' current list as it is.
        If cmbCategory.SelectedItem = "Weapons" Then
            lbItems.Items.Clear()
            lbItems.Items.AddRange(New Object() {"Pistol", "Super Pistol", _
                                                 "Laser Pistol", "Double-Charged Surge Gun", _
                                                 "Emblazoned Thunder Gun", "Flame Infused Machine Gun"})
        ElseIf cmbCategory.SelectedItem = "Ammo" Then
            lbItems.Items.Clear()
            lbItems.Items.AddRange(New Object() {"Bullet", "Power Bullet", "Heavy Bullet", "Enhanced Bullet", "Destructive Bullet"})
        ElseIf cmbCategory.SelectedItem = "Consumable" Then
            lbItems.Items.Clear()
            lbItems.Items.AddRange(New Object() {"Potion", "Major Potion", "Enhanced Potion", "Super Potion", "Greater Potion"})
        ElseIf cmbCategory.SelectedItem = "Armour" Then
            lbItems.Items.Clear()
            lbItems.Items.AddRange(New Object() {"Heavy Blue Helm", "Heavy Blue Chestplate", "Heavy Blue Leggings", "Heavy Blue Boots", _
                                                 "Royal Blue Helm", "Royal Blue Chestplate", "Royal Blue Leggings", "Royal Blue Boots", _
                                                 "Marine Helm", "Marine Chestplate", "Marine Leggings", "Marine Boots", _
                                                 "Darkened Seahelm", "Darkened Seaplate", "Darkened Sea Trousers", "Darkened Sea Boots"})
        End If
    End Sub

    Private Sub lbItems_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbItems.SelectedIndexChanged
        ' Cleared first because ReturnItemValues fills the equipped panel only when the slot holds
        ' an item. Without this, an empty slot would still show the previous item's values.
        ResetCurrentlyEquippedValues()
        myItems.ItemName = lbItems.SelectedItem
        myItems.CheckItem()
        ReturnItemValues()
    End Sub

    Public Sub ReturnItemValues()
        ' The first half fills the left panel from the selected item. It must finish before the
        ' second lookup below replaces myItems.Item.
        imgItem.BackgroundImage = myItems.Item.Image
        itemType = myItems.Item.ItemType
        lblName.Text = myItems.Item.Title

        Dim IsItem As Boolean

        ' Each stat label is hidden when its value is zero, so only the bonuses an item actually
        ' has are shown.
        If myItems.Item.Health = 0 Then
            lblHealth.Visible = False
        Else
            lblHealth.Visible = True
            lblHealth.Text = "+" & myItems.Item.Health & " Health"
        End If
        If myItems.Item.Accuracy = 0 Then
            lblAccuracy.Visible = False
        Else
            lblAccuracy.Visible = True
            lblAccuracy.Text = "+" & myItems.Item.Accuracy & " Accuracy"
        End If
        If myItems.Item.Damage = 0 Then
            lblDamage.Visible = False
        Else
            lblDamage.Visible = True
            lblDamage.Text = "+" & myItems.Item.Damage & " Damage"
        End If
        If myItems.Item.Defense = 0 Then
            lblDefense.Visible = False
        Else
            lblDefense.Visible = True
            lblDefense.Text = "+" & myItems.Item.Defense & " Defense"
        End If
        If myItems.Item.HealthToRestore = 0 Then
            lblHealthToRestore.Visible = False
        Else
            lblHealthToRestore.Visible = True
            lblHealthToRestore.Text = "Restores " & myItems.Item.HealthToRestore & " health."
        End If
        If myItems.Item.CriticalStrike = 0 Then
            lblCriticalStrike.Visible = False
        Else
            lblCriticalStrike.Visible = True
            lblCriticalStrike.Text = "+" & myItems.Item.CriticalStrike & " Critical Strike"
        End If
        If myItems.Item.Haste = 0 Then
            lblHaste.Visible = False
        Else
            lblHaste.Visible = True
            lblHaste.Text = "+" & myItems.Item.Haste & " Haste"
        End If
        If myItems.Item.Rate = 0 Then
            lblRate.Visible = False
        Else
            lblRate.Visible = True
            ' Rate is shown as stored. ReplaceItems scales it by 1000 when it sets the fire rate.
            lblRate.Text = "Rate: " & myItems.Item.Rate
        End If
        If myItems.Item.DPS = 0 Then
            lblDPS.Visible = False
        Else
            lblDPS.Visible = True
            lblDPS.Text = "DPS: " & myItems.Item.DPS
        End If

        lblReqCoins.Text = myItems.Item.Coins
        lblReqDiamonds.Text = myItems.Item.Diamonds
        lblReqLevel.Text = myItems.Item.LevelRequired

        ' All three requirements must hold for the button to appear. For example, a cost of 100
        ' coins, 0 diamonds and level 3 against a player with 120 coins, 0 diamonds and level 2
        ' hides it. This visibility is the only gate in front of ReplaceItems.
        If myItems.Item.Coins <= MainForm.myCoins And myItems.Item.Diamonds <= MainForm.myDiamonds And myItems.Item.LevelRequired <= MainForm.myLevel Then
            btnPurchase.Visible = True
        Else
            btnPurchase.Visible = False
        End If

        ' Points myItems at whatever is equipped in the selected item's slot. itemType was
        ' captured above, so the overwrite does not lose the selected item's slot.
        If itemType = ShopItem.Type.Weapon Then
            If Not MainForm.myWeapon = vbNullString Then
                myItems.ItemName = MainForm.myWeapon
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Head Then
            If Not MainForm.myHead = vbNullString Then
                myItems.ItemName = MainForm.myHead
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Chest Then
            If Not MainForm.myChest = vbNullString Then
                myItems.ItemName = MainForm.myChest
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Legs Then
            If Not MainForm.myLegs = vbNullString Then
                myItems.ItemName = MainForm.myLegs
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Feet Then
            If Not MainForm.myFeet = vbNullString Then
                myItems.ItemName = MainForm.myFeet
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Consumable Then
            If Not MainForm.myConsumable = vbNullString Then
                myItems.ItemName = MainForm.myConsumable
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Ammo Then
            If Not MainForm.myBullet = vbNullString Then
                myItems.ItemName = MainForm.myBullet
                IsItem = True
            Else
                IsItem = False
            End If
        End If

        ' From here, myItems.Item is the equipped item, not the shop item. Both ReplaceItems and
        ' the next selection reload the selected item themselves.
        If IsItem = True Then
            myItems.CheckItem()
            imgItem1.BackgroundImage = myItems.Item.Image
            lblName1.Text = myItems.Item.Title

            If myItems.Item.Health = 0 Then
                lblHealth1.Visible = False
            Else
                lblHealth1.Visible = True
                lblHealth1.Text = "+" & myItems.Item.Health & " Health"
            End If
            If myItems.Item.Accuracy = 0 Then
                lblAccuracy1.Visible = False
            Else
                lblAccuracy1.Visible = True
                lblAccuracy1.Text = "+" & myItems.Item.Accuracy & " Accuracy"
            End If
            If myItems.Item.Damage = 0 Then
                lblDamage1.Visible = False
            Else
                lblDamage1.Visible = True
                lblDamage1.Text = "+" & myItems.Item.Damage & " Damage"
            End If
            If myItems.Item.Defense = 0 Then
                lblDefense1.Visible = False
            Else
                lblDefense1.Visible = True
                lblDefense1.Text = "+" & myItems.Item.Defense & " Defense"
            End If
            If myItems.Item.HealthToRestore = 0 Then
                lblHealthToRestore1.Visible = False
            Else
                lblHealthToRestore1.Visible = True
                lblHealthToRestore1.Text = "Restores " & myItems.Item.HealthToRestore & " health."
            End If
            If myItems.Item.CriticalStrike = 0 Then
                lblCriticalStrike1.Visible = False
            Else
                lblCriticalStrike1.Visible = True
                lblCriticalStrike1.Text = "+" & myItems.Item.CriticalStrike & " Critical Strike"
            End If
            If myItems.Item.Haste = 0 Then
                lblHaste1.Visible = False
            Else
                lblHaste1.Visible = True
                lblHaste1.Text = "+" & myItems.Item.Haste & " Haste"
            End If
            If myItems.Item.Rate = 0 Then
                lblRate1.Visible = False
            Else
                lblRate1.Visible = True
                lblRate1.Text = "Rate: " & myItems.Item.Rate
            End If
            If myItems.Item.DPS = 0 Then
                lblDPS1.Visible = False
            Else
                lblDPS1.Visible = True
                lblDPS1.Text = "DPS: " & myItems.Item.DPS
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only text and image are cleared. Label visibility stays as the last ReturnItemValues call
    ''' left it, so the cleared labels stay visible but empty.
    ''' </summary>
    Public Sub ResetCurrentlyEquippedValues()

        lblName1.Text = ""
        imgItem1.BackgroundImage = Nothing
        lblHealth1.Text = ""
        lblHealthToRestore1.Text = ""
        lblRate1.Text = ""
        lblDPS1.Text = ""
        lblDamage1.Text = ""
        lblDefense1.Text = ""
        lblAccuracy1.Text = ""
        lblCriticalStrike1.Text = ""
        lblHaste1.Text = ""


    End Sub

    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        ' The button text is the state. The first click asks for confirmation, the second buys,
        ' and buying or leaving the button resets it, so each purchase is confirmed again. These
        ' strings must match the ones set elsewhere exactly.
        If btnPurchase.Text = "Purchase" Then
            btnPurchase.Text = "Confirm?"
        ElseIf btnPurchase.Text = "Confirm?" Then
            btnPurchase.Text = "Purchase"
            ReplaceItems()
        End If
    End Sub

    Private Sub btnPurchase_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPurchase.MouseLeave
        btnPurchase.Text = "Purchase"
    End Sub

    ''' <summary>
    ''' Needs itemType to still describe the selected item, as set by the last ReturnItemValues
    ''' call. The work happens in three steps: strip the old slot item's bonuses, apply the new
    ''' item, then deduct the cost and refresh.
    ''' </summary>
    Public Sub ReplaceItems()

        ' Holds the name of the bullet or consumable held before buying. It decides whether the
        ' purchase stacks onto the current amount or resets it.
        Dim oldAmmo As String = ""
        Dim IsItem As Boolean

        If itemType = ShopItem.Type.Weapon Then
            If Not MainForm.myWeapon = vbNullString Then
                myItems.ItemName = MainForm.myWeapon
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Head Then
            If Not MainForm.myHead = vbNullString Then
                myItems.ItemName = MainForm.myHead
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Chest Then
            If Not MainForm.myChest = vbNullString Then
                myItems.ItemName = MainForm.myChest
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Legs Then
            If Not MainForm.myLegs = vbNullString Then
                myItems.ItemName = MainForm.myLegs
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Feet Then
            If Not MainForm.myFeet = vbNullString Then
                myItems.ItemName = MainForm.myFeet
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Ammo Then
            If Not MainForm.myBullet = vbNullString Then
                myItems.ItemName = MainForm.myBullet
                oldAmmo = MainForm.myBullet
                IsItem = True
            Else
                IsItem = False
            End If
        ElseIf itemType = ShopItem.Type.Consumable Then
            If Not MainForm.myConsumable = vbNullString Then
                myItems.ItemName = MainForm.myConsumable
                oldAmmo = MainForm.myConsumable
                IsItem = True
            Else
                IsItem = False
            End If
        End If

        ' The lookup result matters only when IsItem is True. When it is False, ItemName is
        ' replaced before Item is read again.
        myItems.CheckItem()

        If IsItem = True Then
            ' Removes the old item's bonuses before the new ones are added, so swapping never
            ' stacks them. A chest worth +10 defense replaced by one worth +15, starting from 40
            ' defense, goes to 30 here and then to 45 below. Health value and maximum drop
            ' together.
            MainForm.myHealthValue = MainForm.myHealthValue - myItems.Item.Health
            MainForm.myHealthMax = MainForm.myHealthMax - myItems.Item.Health
            MainForm.myDamage = MainForm.myDamage - myItems.Item.Damage
            MainForm.myDefense = MainForm.myDefense - myItems.Item.Defense
            MainForm.myCriticalStrike = MainForm.myCriticalStrike - myItems.Item.CriticalStrike
            MainForm.myAccuracy = MainForm.myAccuracy - myItems.Item.Accuracy
            MainForm.myHaste = MainForm.myHaste - myItems.Item.Haste
        End If

        ' Switches the lookup back to the selected item, since myItems.Item still holds the old
        ' equipped item.
        myItems.ItemName = lbItems.SelectedItem
        myItems.CheckItem()

        ' Refreshed from the selected item, which is the same slot the unequip step used.
        itemType = myItems.Item.ItemType

        If itemType = ShopItem.Type.Weapon Then
            MainForm.myWeapon = myItems.Item.Title
            ' Fire rate is the item's Rate scaled by 1000, so a Rate of 0.5 stores 500.
            MainForm.myFireRate = myItems.Item.Rate * 1000
            MsgBox("You just purchased " & MainForm.myWeapon)
        ElseIf itemType = ShopItem.Type.Head Then
            MainForm.myHead = myItems.Item.Title
            MsgBox("You just purchased " & MainForm.myHead)
        ElseIf itemType = ShopItem.Type.Chest Then
            MainForm.myChest = myItems.Item.Title
            MsgBox("You just purchased " & MainForm.myChest)
        ElseIf itemType = ShopItem.Type.Legs Then
            MainForm.myLegs = myItems.Item.Title
            MsgBox("You just purchased " & MainForm.myLegs)
        ElseIf itemType = ShopItem.Type.Feet Then
            MainForm.myFeet = myItems.Item.Title
            MsgBox("You just purchased " & MainForm.myFeet)
        ElseIf itemType = ShopItem.Type.Ammo Then
            MainForm.myBullet = myItems.Item.Title
            ' Buying the bullet already held adds 50 rounds, while a different bullet replaces the
            ' count. Holding 30 of Bullet, buying Bullet gives 80, but buying Power Bullet gives
            ' 50.
            If oldAmmo = myItems.Item.Title Then
                MainForm.myAmmo = MainForm.myAmmo + 50
                MsgBox("You purchased 50 more ammo.")
            Else
                MainForm.myAmmo = 50
                MsgBox("You purchased another bullet and reset your ammo value to 50.")
            End If
        ElseIf itemType = ShopItem.Type.Consumable Then
            MainForm.myConsumable = myItems.Item.Title
            ' Same rule as ammo, but one unit at a time: the same potion adds one to the count,
            ' and a different potion sets the count to 1. Both branches show the count on the
            ' action button.
            If oldAmmo = myItems.Item.Title Then
                newAction.Image = myItems.Item.Image
                newAction.HealthToRestore = myItems.Item.HealthToRestore
                MainForm.myConsumableAmount = MainForm.myConsumableAmount + 1
                newAction.btnAction.Text = MainForm.myConsumableAmount
                newAction.btnAction.Enabled = True
                ' The bar is cleared before newAction is added, so it only ever holds this one
                ' control.
                NewGame.newActionBar.Controls.Clear()
                NewGame.newActionBar.Controls.Add(newAction)
                MsgBox("You purchased another potion.")
            Else
                newAction.Image = myItems.Item.Image
                newAction.HealthToRestore = myItems.Item.HealthToRestore
                MainForm.myConsumableAmount = 1
                newAction.btnAction.Text = MainForm.myConsumableAmount
                newAction.btnAction.Enabled = True
                NewGame.newActionBar.Controls.Clear()
                NewGame.newActionBar.Controls.Add(newAction)
                MsgBox("You purchased a different potion and reset the amount of potions you hold to 1.")
            End If
        End If

        ' Cost is taken here without rechecking balances. Reaching this method depends on the
        ' button that ReturnItemValues shows only when the balances suffice.
        MainForm.myCoins = MainForm.myCoins - myItems.Item.Coins
        MainForm.myDiamonds = MainForm.myDiamonds - myItems.Item.Diamonds
        lblCoins.Text = MainForm.myCoins
        lblDiamonds.Text = MainForm.myDiamonds
        ' Adds the new item's bonuses. Health value and maximum rise by the same amount, so
        ' current health gains the full bonus.
        MainForm.myHealthValue = MainForm.myHealthValue + myItems.Item.Health
        MainForm.myHealthMax = MainForm.myHealthMax + myItems.Item.Health
        MainForm.myDamage = MainForm.myDamage + myItems.Item.Damage
        MainForm.myDefense = MainForm.myDefense + myItems.Item.Defense
        MainForm.myCriticalStrike = MainForm.myCriticalStrike + myItems.Item.CriticalStrike
        MainForm.myAccuracy = MainForm.myAccuracy + myItems.Item.Accuracy
        MainForm.myHaste = MainForm.myHaste + myItems.Item.Haste
        ' Re-runs the display for the same selection. The equipped panel now shows the new item,
        ' and the button's visibility reflects the reduced balances.
        ReturnItemValues()
    End Sub
End Class
