<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AmmoShop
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
        Me.ShopItem5 = New Colour_Blocks.ShopItem()
        Me.ShopItem4 = New Colour_Blocks.ShopItem()
        Me.ShopItem3 = New Colour_Blocks.ShopItem()
        Me.ShopItem2 = New Colour_Blocks.ShopItem()
        Me.ShopItem1 = New Colour_Blocks.ShopItem()
        Me.SuspendLayout()
        '
        'ShopItem5
        '
        Me.ShopItem5.Accuracy = 0
        Me.ShopItem5.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem5.Coins = 62
        Me.ShopItem5.CriticalStrike = 0
        Me.ShopItem5.Damage = 8
        Me.ShopItem5.Defense = 0
        Me.ShopItem5.Diamonds = 0
        Me.ShopItem5.Haste = 0
        Me.ShopItem5.Health = 0
        Me.ShopItem5.HealthToRestore = 0
        Me.ShopItem5.Image = My.Resources.Resources._5_destructiveBullet
        Me.ShopItem5.ItemType = Colour_Blocks.ShopItem.Type.Ammo
        Me.ShopItem5.LevelRequired = 20
        Me.ShopItem5.Location = New System.Drawing.Point(504, 0)
        Me.ShopItem5.Name = "ShopItem5"
        Me.ShopItem5.Rate = 0D
        Me.ShopItem5.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem5.TabIndex = 4
        Me.ShopItem5.Title = "Destructive Bullet"
        '
        'ShopItem4
        '
        Me.ShopItem4.Accuracy = 0
        Me.ShopItem4.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem4.Coins = 47
        Me.ShopItem4.CriticalStrike = 0
        Me.ShopItem4.Damage = 6
        Me.ShopItem4.Defense = 0
        Me.ShopItem4.Diamonds = 0
        Me.ShopItem4.Haste = 0
        Me.ShopItem4.Health = 0
        Me.ShopItem4.HealthToRestore = 0
        Me.ShopItem4.Image = My.Resources.Resources._4_enhancedBullet
        Me.ShopItem4.ItemType = Colour_Blocks.ShopItem.Type.Ammo
        Me.ShopItem4.LevelRequired = 15
        Me.ShopItem4.Location = New System.Drawing.Point(378, 0)
        Me.ShopItem4.Name = "ShopItem4"
        Me.ShopItem4.Rate = 0D
        Me.ShopItem4.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem4.TabIndex = 3
        Me.ShopItem4.Title = "Enhanced Bullet"
        '
        'ShopItem3
        '
        Me.ShopItem3.Accuracy = 0
        Me.ShopItem3.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem3.Coins = 33
        Me.ShopItem3.CriticalStrike = 0
        Me.ShopItem3.Damage = 4
        Me.ShopItem3.Defense = 0
        Me.ShopItem3.Diamonds = 0
        Me.ShopItem3.Haste = 0
        Me.ShopItem3.Health = 0
        Me.ShopItem3.HealthToRestore = 0
        Me.ShopItem3.Image = My.Resources.Resources._3_heavyBullet
        Me.ShopItem3.ItemType = Colour_Blocks.ShopItem.Type.Ammo
        Me.ShopItem3.LevelRequired = 10
        Me.ShopItem3.Location = New System.Drawing.Point(252, 0)
        Me.ShopItem3.Name = "ShopItem3"
        Me.ShopItem3.Rate = 0D
        Me.ShopItem3.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem3.TabIndex = 2
        Me.ShopItem3.Title = "Heavy Bullet"
        '
        'ShopItem2
        '
        Me.ShopItem2.Accuracy = 0
        Me.ShopItem2.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem2.Coins = 21
        Me.ShopItem2.CriticalStrike = 0
        Me.ShopItem2.Damage = 2
        Me.ShopItem2.Defense = 0
        Me.ShopItem2.Diamonds = 0
        Me.ShopItem2.Haste = 0
        Me.ShopItem2.Health = 0
        Me.ShopItem2.HealthToRestore = 0
        Me.ShopItem2.Image = My.Resources.Resources._2_powerBullet
        Me.ShopItem2.ItemType = Colour_Blocks.ShopItem.Type.Ammo
        Me.ShopItem2.LevelRequired = 5
        Me.ShopItem2.Location = New System.Drawing.Point(126, 0)
        Me.ShopItem2.Name = "ShopItem2"
        Me.ShopItem2.Rate = 0D
        Me.ShopItem2.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem2.TabIndex = 1
        Me.ShopItem2.Title = "Power Bullet"
        '
        'ShopItem1
        '
        Me.ShopItem1.Accuracy = 0
        Me.ShopItem1.BackColor = System.Drawing.Color.Cyan
        Me.ShopItem1.Coins = 14
        Me.ShopItem1.CriticalStrike = 0
        Me.ShopItem1.Damage = 0
        Me.ShopItem1.Defense = 0
        Me.ShopItem1.Diamonds = 0
        Me.ShopItem1.Haste = 0
        Me.ShopItem1.Health = 0
        Me.ShopItem1.HealthToRestore = 0
        Me.ShopItem1.Image = My.Resources.Resources._1_bullet
        Me.ShopItem1.ItemType = Colour_Blocks.ShopItem.Type.Ammo
        Me.ShopItem1.LevelRequired = 1
        Me.ShopItem1.Location = New System.Drawing.Point(0, 0)
        Me.ShopItem1.Name = "ShopItem1"
        Me.ShopItem1.Rate = 0D
        Me.ShopItem1.Size = New System.Drawing.Size(120, 102)
        Me.ShopItem1.TabIndex = 0
        Me.ShopItem1.Title = "Bullet"
        '
        'AmmoShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.ShopItem5)
        Me.Controls.Add(Me.ShopItem4)
        Me.Controls.Add(Me.ShopItem3)
        Me.Controls.Add(Me.ShopItem2)
        Me.Controls.Add(Me.ShopItem1)
        Me.Name = "AmmoShop"
        Me.Size = New System.Drawing.Size(624, 102)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShopItem1 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem2 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem3 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem4 As Colour_Blocks.ShopItem
    Friend WithEvents ShopItem5 As Colour_Blocks.ShopItem

End Class
