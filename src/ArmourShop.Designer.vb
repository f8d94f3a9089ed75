<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArmourShop
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ShopItem14 = New Colour_Blocks.ShopItem()
        Me.ShopItem13 = New Colour_Blocks.ShopItem()
        Me.ShopItem12 = New Colour_Blocks.ShopItem()
        Me.ShopItem11 = New Colour_Blocks.ShopItem()
        Me.ShopItem10 = New Colour_Blocks.ShopItem()
        Me.ShopItem9 = New Colour_Blocks.ShopItem()
        Me.ShopItem8 = New Colour_Blocks.ShopItem()
        Me.ShopItem7 = New Colour_Blocks.ShopItem()
        Me.ShopItem6 = New Colour_Blocks.ShopItem()
        Me.ShopItem5 = New Colour_Blocks.ShopItem()
        Me.ShopItem4 = New Colour_Blocks.ShopItem()
        Me.ShopItem3 = New Colour_Blocks.ShopItem()
        Me.ShopItem2 = New Colour_Blocks.ShopItem()
        Me.ShopItem1 = New Colour_Blocks.ShopItem()
        Me.HeavyBlueChestplate = New Colour_Blocks.ShopItem()
        Me.HeavyBlueHelm = New Colour_Blocks.ShopItem()
        Me.SuspendLayout()
        '
        'ShopItem14
        '
        Me.ShopItem14.Accuracy = 0
        Me.ShopItem14.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem14.Coins = 226
        Me.ShopItem14.CriticalStrike = 0
        Me.ShopItem14.Damage = 0
        Me.ShopItem14.Defense = 38
        Me.ShopItem14.Diamonds = 0
        Me.ShopItem14.Haste = 0
        Me.ShopItem14.Health = 41
        Me.ShopItem14.HealthToRestore = 0
        Me.ShopItem14.Image = My.Resources.Resources._16_darkenedSeaboots
        Me.ShopItem14.ItemType = Colour_Blocks.ShopItem.Type.Feet
        Me.ShopItem14.LevelRequired = 18
        Me.ShopItem14.Location = New System.Drawing.Point(1890, 0)
        Me.ShopItem14.Name = "ShopItem14"
        Me.ShopItem14.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem14.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem14.TabIndex = 15
        Me.ShopItem14.Title = "Darkened Sea Boots"
        '
        'ShopItem13
        '
        Me.ShopItem13.Accuracy = 0
        Me.ShopItem13.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem13.Coins = 318
        Me.ShopItem13.CriticalStrike = 0
        Me.ShopItem13.Damage = 38
        Me.ShopItem13.Defense = 40
        Me.ShopItem13.Diamonds = 0
        Me.ShopItem13.Haste = 0
        Me.ShopItem13.Health = 47
        Me.ShopItem13.HealthToRestore = 0
        Me.ShopItem13.Image = My.Resources.Resources._15_darkenedSeaTrousers
        Me.ShopItem13.ItemType = Colour_Blocks.ShopItem.Type.Legs
        Me.ShopItem13.LevelRequired = 18
        Me.ShopItem13.Location = New System.Drawing.Point(1764, 0)
        Me.ShopItem13.Name = "ShopItem13"
        Me.ShopItem13.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem13.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem13.TabIndex = 14
        Me.ShopItem13.Title = "Darkened Sea Trousers"
        '
        'ShopItem12
        '
        Me.ShopItem12.Accuracy = 0
        Me.ShopItem12.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem12.Coins = 364
        Me.ShopItem12.CriticalStrike = 0
        Me.ShopItem12.Damage = 40
        Me.ShopItem12.Defense = 40
        Me.ShopItem12.Diamonds = 0
        Me.ShopItem12.Haste = 0
        Me.ShopItem12.Health = 49
        Me.ShopItem12.HealthToRestore = 0
        Me.ShopItem12.Image = My.Resources.Resources._14_darkenedSeaplate
        Me.ShopItem12.ItemType = Colour_Blocks.ShopItem.Type.Chest
        Me.ShopItem12.LevelRequired = 18
        Me.ShopItem12.Location = New System.Drawing.Point(1638, 0)
        Me.ShopItem12.Name = "ShopItem12"
        Me.ShopItem12.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem12.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem12.TabIndex = 13
        Me.ShopItem12.Title = "Darkened Seaplate"
        '
        'ShopItem11
        '
        Me.ShopItem11.Accuracy = 0
        Me.ShopItem11.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem11.Coins = 288
        Me.ShopItem11.CriticalStrike = 0
        Me.ShopItem11.Damage = 40
        Me.ShopItem11.Defense = 38
        Me.ShopItem11.Diamonds = 0
        Me.ShopItem11.Haste = 0
        Me.ShopItem11.Health = 43
        Me.ShopItem11.HealthToRestore = 0
        Me.ShopItem11.Image = My.Resources.Resources._13_darkenedSeaHelm
        Me.ShopItem11.ItemType = Colour_Blocks.ShopItem.Type.Head
        Me.ShopItem11.LevelRequired = 18
        Me.ShopItem11.Location = New System.Drawing.Point(1512, 0)
        Me.ShopItem11.Name = "ShopItem11"
        Me.ShopItem11.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem11.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem11.TabIndex = 12
        Me.ShopItem11.Title = "Darkened Seahelm"
        '
        'ShopItem10
        '
        Me.ShopItem10.Accuracy = 0
        Me.ShopItem10.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem10.Coins = 104
        Me.ShopItem10.CriticalStrike = 0
        Me.ShopItem10.Damage = 0
        Me.ShopItem10.Defense = 21
        Me.ShopItem10.Diamonds = 0
        Me.ShopItem10.Haste = 0
        Me.ShopItem10.Health = 23
        Me.ShopItem10.HealthToRestore = 0
        Me.ShopItem10.Image = My.Resources.Resources._12_marineBoots
        Me.ShopItem10.ItemType = Colour_Blocks.ShopItem.Type.Feet
        Me.ShopItem10.LevelRequired = 13
        Me.ShopItem10.Location = New System.Drawing.Point(1386, 0)
        Me.ShopItem10.Name = "ShopItem10"
        Me.ShopItem10.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem10.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem10.TabIndex = 11
        Me.ShopItem10.Title = "Marine Boots"
        '
        'ShopItem9
        '
        Me.ShopItem9.Accuracy = 0
        Me.ShopItem9.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem9.Coins = 150
        Me.ShopItem9.CriticalStrike = 0
        Me.ShopItem9.Damage = 21
        Me.ShopItem9.Defense = 22
        Me.ShopItem9.Diamonds = 0
        Me.ShopItem9.Haste = 0
        Me.ShopItem9.Health = 26
        Me.ShopItem9.HealthToRestore = 0
        Me.ShopItem9.Image = My.Resources.Resources._11_marineLeggings
        Me.ShopItem9.ItemType = Colour_Blocks.ShopItem.Type.Legs
        Me.ShopItem9.LevelRequired = 13
        Me.ShopItem9.Location = New System.Drawing.Point(1260, 0)
        Me.ShopItem9.Name = "ShopItem9"
        Me.ShopItem9.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem9.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem9.TabIndex = 10
        Me.ShopItem9.Title = "Marine Leggings"
        '
        'ShopItem8
        '
        Me.ShopItem8.Accuracy = 0
        Me.ShopItem8.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem8.Coins = 175
        Me.ShopItem8.CriticalStrike = 0
        Me.ShopItem8.Damage = 22
        Me.ShopItem8.Defense = 22
        Me.ShopItem8.Diamonds = 0
        Me.ShopItem8.Haste = 0
        Me.ShopItem8.Health = 27
        Me.ShopItem8.HealthToRestore = 0
        Me.ShopItem8.Image = My.Resources.Resources._10_marineChestplate
        Me.ShopItem8.ItemType = Colour_Blocks.ShopItem.Type.Chest
        Me.ShopItem8.LevelRequired = 13
        Me.ShopItem8.Location = New System.Drawing.Point(1134, 0)
        Me.ShopItem8.Name = "ShopItem8"
        Me.ShopItem8.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem8.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem8.TabIndex = 9
        Me.ShopItem8.Title = "Marine Chestplate"
        '
        'ShopItem7
        '
        Me.ShopItem7.Accuracy = 0
        Me.ShopItem7.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem7.Coins = 135
        Me.ShopItem7.CriticalStrike = 0
        Me.ShopItem7.Damage = 22
        Me.ShopItem7.Defense = 21
        Me.ShopItem7.Diamonds = 0
        Me.ShopItem7.Haste = 0
        Me.ShopItem7.Health = 24
        Me.ShopItem7.HealthToRestore = 0
        Me.ShopItem7.Image = My.Resources.Resources._9_marineHelm
        Me.ShopItem7.ItemType = Colour_Blocks.ShopItem.Type.Head
        Me.ShopItem7.LevelRequired = 13
        Me.ShopItem7.Location = New System.Drawing.Point(1008, 0)
        Me.ShopItem7.Name = "ShopItem7"
        Me.ShopItem7.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem7.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem7.TabIndex = 8
        Me.ShopItem7.Title = "Marine Helm"
        '
        'ShopItem6
        '
        Me.ShopItem6.Accuracy = 0
        Me.ShopItem6.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem6.Coins = 45
        Me.ShopItem6.CriticalStrike = 0
        Me.ShopItem6.Damage = 0
        Me.ShopItem6.Defense = 8
        Me.ShopItem6.Diamonds = 0
        Me.ShopItem6.Haste = 0
        Me.ShopItem6.Health = 10
        Me.ShopItem6.HealthToRestore = 0
        Me.ShopItem6.Image = My.Resources.Resources._8_royalBlueBoots
        Me.ShopItem6.ItemType = Colour_Blocks.ShopItem.Type.Feet
        Me.ShopItem6.LevelRequired = 7
        Me.ShopItem6.Location = New System.Drawing.Point(882, 0)
        Me.ShopItem6.Name = "ShopItem6"
        Me.ShopItem6.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem6.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem6.TabIndex = 7
        Me.ShopItem6.Title = "Royal Blue Boots"
        '
        'ShopItem5
        '
        Me.ShopItem5.Accuracy = 0
        Me.ShopItem5.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem5.Coins = 65
        Me.ShopItem5.CriticalStrike = 0
        Me.ShopItem5.Damage = 8
        Me.ShopItem5.Defense = 9
        Me.ShopItem5.Diamonds = 0
        Me.ShopItem5.Haste = 0
        Me.ShopItem5.Health = 13
        Me.ShopItem5.HealthToRestore = 0
        Me.ShopItem5.Image = My.Resources.Resources._7_royalBlueLeggings
        Me.ShopItem5.ItemType = Colour_Blocks.ShopItem.Type.Legs
        Me.ShopItem5.LevelRequired = 7
        Me.ShopItem5.Location = New System.Drawing.Point(756, 0)
        Me.ShopItem5.Name = "ShopItem5"
        Me.ShopItem5.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem5.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem5.TabIndex = 6
        Me.ShopItem5.Title = "Royal Blue Leggings"
        '
        'ShopItem4
        '
        Me.ShopItem4.Accuracy = 0
        Me.ShopItem4.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem4.Coins = 75
        Me.ShopItem4.CriticalStrike = 0
        Me.ShopItem4.Damage = 9
        Me.ShopItem4.Defense = 9
        Me.ShopItem4.Diamonds = 0
        Me.ShopItem4.Haste = 0
        Me.ShopItem4.Health = 14
        Me.ShopItem4.HealthToRestore = 0
        Me.ShopItem4.Image = My.Resources.Resources._6_royalBlueChestplate
        Me.ShopItem4.ItemType = Colour_Blocks.ShopItem.Type.Chest
        Me.ShopItem4.LevelRequired = 7
        Me.ShopItem4.Location = New System.Drawing.Point(630, 0)
        Me.ShopItem4.Name = "ShopItem4"
        Me.ShopItem4.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem4.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem4.TabIndex = 5
        Me.ShopItem4.Title = "Royal Blue Chestplate"
        '
        'ShopItem3
        '
        Me.ShopItem3.Accuracy = 0
        Me.ShopItem3.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem3.Coins = 53
        Me.ShopItem3.CriticalStrike = 0
        Me.ShopItem3.Damage = 9
        Me.ShopItem3.Defense = 8
        Me.ShopItem3.Diamonds = 0
        Me.ShopItem3.Haste = 0
        Me.ShopItem3.Health = 11
        Me.ShopItem3.HealthToRestore = 0
        Me.ShopItem3.Image = My.Resources.Resources._5_royalBlueHelm
        Me.ShopItem3.ItemType = Colour_Blocks.ShopItem.Type.Head
        Me.ShopItem3.LevelRequired = 7
        Me.ShopItem3.Location = New System.Drawing.Point(504, 0)
        Me.ShopItem3.Name = "ShopItem3"
        Me.ShopItem3.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem3.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem3.TabIndex = 4
        Me.ShopItem3.Title = "Royal Blue Helm"
        '
        'ShopItem2
        '
        Me.ShopItem2.Accuracy = 0
        Me.ShopItem2.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem2.Coins = 19
        Me.ShopItem2.CriticalStrike = 0
        Me.ShopItem2.Damage = 0
        Me.ShopItem2.Defense = 1
        Me.ShopItem2.Diamonds = 0
        Me.ShopItem2.Haste = 0
        Me.ShopItem2.Health = 3
        Me.ShopItem2.HealthToRestore = 0
        Me.ShopItem2.Image = My.Resources.Resources._4_heavyBlueBoots
        Me.ShopItem2.ItemType = Colour_Blocks.ShopItem.Type.Feet
        Me.ShopItem2.LevelRequired = 3
        Me.ShopItem2.Location = New System.Drawing.Point(378, 0)
        Me.ShopItem2.Name = "ShopItem2"
        Me.ShopItem2.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem2.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem2.TabIndex = 3
        Me.ShopItem2.Title = "Heavy Blue Boots"
        '
        'ShopItem1
        '
        Me.ShopItem1.Accuracy = 0
        Me.ShopItem1.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem1.Coins = 31
        Me.ShopItem1.CriticalStrike = 0
        Me.ShopItem1.Damage = 1
        Me.ShopItem1.Defense = 2
        Me.ShopItem1.Diamonds = 0
        Me.ShopItem1.Haste = 0
        Me.ShopItem1.Health = 6
        Me.ShopItem1.HealthToRestore = 0
        Me.ShopItem1.Image = My.Resources.Resources._3_heavyBlueLeggings
        Me.ShopItem1.ItemType = Colour_Blocks.ShopItem.Type.Legs
        Me.ShopItem1.LevelRequired = 3
        Me.ShopItem1.Location = New System.Drawing.Point(252, 0)
        Me.ShopItem1.Name = "ShopItem1"
        Me.ShopItem1.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ShopItem1.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem1.TabIndex = 2
        Me.ShopItem1.Title = "Heavy Blue Leggings"
        '
        'HeavyBlueChestplate
        '
        Me.HeavyBlueChestplate.Accuracy = 0
        Me.HeavyBlueChestplate.BackColor = System.Drawing.Color.Cyan
        Me.HeavyBlueChestplate.Coins = 34
        Me.HeavyBlueChestplate.CriticalStrike = 0
        Me.HeavyBlueChestplate.Damage = 2
        Me.HeavyBlueChestplate.Defense = 2
        Me.HeavyBlueChestplate.Diamonds = 0
        Me.HeavyBlueChestplate.Haste = 0
        Me.HeavyBlueChestplate.Health = 7
        Me.HeavyBlueChestplate.HealthToRestore = 0
        Me.HeavyBlueChestplate.Image = My.Resources.Resources._2_heavyBlueChestplate
        Me.HeavyBlueChestplate.ItemType = Colour_Blocks.ShopItem.Type.Chest
        Me.HeavyBlueChestplate.LevelRequired = 3
        Me.HeavyBlueChestplate.Location = New System.Drawing.Point(126, 0)
        Me.HeavyBlueChestplate.Name = "HeavyBlueChestplate"
        Me.HeavyBlueChestplate.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HeavyBlueChestplate.Size = New System.Drawing.Size(120, 102)
        Me.HeavyBlueChestplate.TabIndex = 1
        Me.HeavyBlueChestplate.Title = "Heavy Blue Chestplate"
        '
        'HeavyBlueHelm
        '
        Me.HeavyBlueHelm.Accuracy = 0
        Me.HeavyBlueHelm.BackColor = System.Drawing.Color.Cyan
        Me.HeavyBlueHelm.Coins = 23
        Me.HeavyBlueHelm.CriticalStrike = 0
        Me.HeavyBlueHelm.Damage = 2
        Me.HeavyBlueHelm.Defense = 1
        Me.HeavyBlueHelm.Diamonds = 0
        Me.HeavyBlueHelm.Haste = 0
        Me.HeavyBlueHelm.Health = 4
        Me.HeavyBlueHelm.HealthToRestore = 0
        Me.HeavyBlueHelm.Image = My.Resources.Resources._1_heavyBlueHelm
        Me.HeavyBlueHelm.ItemType = Colour_Blocks.ShopItem.Type.Head
        Me.HeavyBlueHelm.LevelRequired = 3
        Me.HeavyBlueHelm.Location = New System.Drawing.Point(0, 0)
        Me.HeavyBlueHelm.Name = "HeavyBlueHelm"
        Me.HeavyBlueHelm.Rate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.HeavyBlueHelm.Size = New System.Drawing.Size(120, 102)
        Me.HeavyBlueHelm.TabIndex = 0
        Me.HeavyBlueHelm.Title = "Heavy Blue Helm"
        '
        'ArmourShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.ShopItem14)
        Me.Controls.Add(Me.ShopItem13)
        Me.Controls.Add(Me.ShopItem12)
        Me.Controls.Add(Me.ShopItem11)
        Me.Controls.Add(Me.ShopItem10)
        Me.Controls.Add(Me.ShopItem9)
        Me.Controls.Add(Me.ShopItem8)
        Me.Controls.Add(Me.ShopItem7)
        Me.Controls.Add(Me.ShopItem6)
        Me.Controls.Add(Me.ShopItem5)
        Me.Controls.Add(Me.ShopItem4)
        Me.Controls.Add(Me.ShopItem3)
        Me.Controls.Add(Me.ShopItem2)
        Me.Controls.Add(Me.ShopItem1)
        Me.Controls.Add(Me.HeavyBlueChestplate)
        Me.Controls.Add(Me.HeavyBlueHelm)
        Me.Name = "ArmourShop"
        Me.Size = New System.Drawing.Size(2010, 102)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HeavyBlueHelm As Colour_Blocks.ShopItem
    Friend WithEvents HeavyBlueChestplate As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem1 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem2 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem3 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem4 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem5 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem6 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem7 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem8 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem9 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem10 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem11 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem12 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem13 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem14 As Colour_Blocks.ShopItem

End Class
