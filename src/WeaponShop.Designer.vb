Option Explicit On
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WeaponShop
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
        Me.FlameInfusedMachineGun = New Colour_Blocks.ShopItem()
        Me.EmblazonedThunderGun = New Colour_Blocks.ShopItem()
        Me.DoubleChargedSurgeGun = New Colour_Blocks.ShopItem()
        Me.LaserPistol = New Colour_Blocks.ShopItem()
        Me.itemSuperPistol = New Colour_Blocks.ShopItem()
        Me.itemPistol = New Colour_Blocks.ShopItem()
        Me.SuspendLayout()
        '
        'FlameInfusedMachineGun
        '
        Me.FlameInfusedMachineGun.Accuracy = 0
        Me.FlameInfusedMachineGun.BackColor = System.Drawing.Color.Cyan
        Me.FlameInfusedMachineGun.Coins = 0
        Me.FlameInfusedMachineGun.CriticalStrike = 65
        Me.FlameInfusedMachineGun.Damage = 17
        Me.FlameInfusedMachineGun.Defense = 0
        Me.FlameInfusedMachineGun.Diamonds = 20
        Me.FlameInfusedMachineGun.Haste = 0
        Me.FlameInfusedMachineGun.Health = 0
        Me.FlameInfusedMachineGun.HealthToRestore = 0
        Me.FlameInfusedMachineGun.Image = My.Resources.Resources._6_flameInfusedMachineGun
        Me.FlameInfusedMachineGun.ItemType = Colour_Blocks.ShopItem.Type.Weapon
        Me.FlameInfusedMachineGun.LevelRequired = 20
        Me.FlameInfusedMachineGun.Location = New System.Drawing.Point(630, 0)
        Me.FlameInfusedMachineGun.Name = "FlameInfusedMachineGun"
        Me.FlameInfusedMachineGun.Rate = New Decimal(New Integer() {14, 0, 0, 131072})
        Me.FlameInfusedMachineGun.Size = New System.Drawing.Size(120, 102)
        Me.FlameInfusedMachineGun.TabIndex = 9
        Me.FlameInfusedMachineGun.Title = "Flame Infused Machine Gun"
        '
        'EmblazonedThunderGun
        '
        Me.EmblazonedThunderGun.Accuracy = 0
        Me.EmblazonedThunderGun.BackColor = System.Drawing.Color.Cyan
        Me.EmblazonedThunderGun.Coins = 489
        Me.EmblazonedThunderGun.CriticalStrike = 55
        Me.EmblazonedThunderGun.Damage = 78
        Me.EmblazonedThunderGun.Defense = 0
        Me.EmblazonedThunderGun.Diamonds = 0
        Me.EmblazonedThunderGun.Haste = 0
        Me.EmblazonedThunderGun.Health = 0
        Me.EmblazonedThunderGun.HealthToRestore = 0
        Me.EmblazonedThunderGun.Image = My.Resources.Resources._5_emblazonedThunderGun
        Me.EmblazonedThunderGun.ItemType = Colour_Blocks.ShopItem.Type.Weapon
        Me.EmblazonedThunderGun.LevelRequired = 17
        Me.EmblazonedThunderGun.Location = New System.Drawing.Point(504, 0)
        Me.EmblazonedThunderGun.Name = "EmblazonedThunderGun"
        Me.EmblazonedThunderGun.Rate = New Decimal(New Integer() {8, 0, 0, 65536})
        Me.EmblazonedThunderGun.Size = New System.Drawing.Size(120, 102)
        Me.EmblazonedThunderGun.TabIndex = 8
        Me.EmblazonedThunderGun.Title = "Emblazoned Thunder Gun"
        '
        'DoubleChargedSurgeGun
        '
        Me.DoubleChargedSurgeGun.Accuracy = 0
        Me.DoubleChargedSurgeGun.BackColor = System.Drawing.Color.Cyan
        Me.DoubleChargedSurgeGun.Coins = 236
        Me.DoubleChargedSurgeGun.CriticalStrike = 32
        Me.DoubleChargedSurgeGun.Damage = 56
        Me.DoubleChargedSurgeGun.Defense = 0
        Me.DoubleChargedSurgeGun.Diamonds = 0
        Me.DoubleChargedSurgeGun.Haste = 0
        Me.DoubleChargedSurgeGun.Health = 0
        Me.DoubleChargedSurgeGun.HealthToRestore = 0
        Me.DoubleChargedSurgeGun.Image = My.Resources.Resources._4_doubleChargedSurgeGun
        Me.DoubleChargedSurgeGun.ItemType = Colour_Blocks.ShopItem.Type.Weapon
        Me.DoubleChargedSurgeGun.LevelRequired = 12
        Me.DoubleChargedSurgeGun.Location = New System.Drawing.Point(378, 0)
        Me.DoubleChargedSurgeGun.Name = "DoubleChargedSurgeGun"
        Me.DoubleChargedSurgeGun.Rate = New Decimal(New Integer() {75, 0, 0, 131072})
        Me.DoubleChargedSurgeGun.Size = New System.Drawing.Size(120, 102)
        Me.DoubleChargedSurgeGun.TabIndex = 7
        Me.DoubleChargedSurgeGun.Title = "Double-Charged Surge Gun"
        '
        'LaserPistol
        '
        Me.LaserPistol.Accuracy = 0
        Me.LaserPistol.BackColor = System.Drawing.Color.Cyan
        Me.LaserPistol.Coins = 112
        Me.LaserPistol.CriticalStrike = 0
        Me.LaserPistol.Damage = 34
        Me.LaserPistol.Defense = 0
        Me.LaserPistol.Diamonds = 0
        Me.LaserPistol.Haste = 0
        Me.LaserPistol.Health = 0
        Me.LaserPistol.HealthToRestore = 0
        Me.LaserPistol.Image = My.Resources.Resources._3_laserPistol
        Me.LaserPistol.ItemType = Colour_Blocks.ShopItem.Type.Weapon
        Me.LaserPistol.LevelRequired = 7
        Me.LaserPistol.Location = New System.Drawing.Point(252, 0)
        Me.LaserPistol.Name = "LaserPistol"
        Me.LaserPistol.Rate = New Decimal(New Integer() {6, 0, 0, 65536})
        Me.LaserPistol.Size = New System.Drawing.Size(120, 102)
        Me.LaserPistol.TabIndex = 6
        Me.LaserPistol.Title = "Laser Pistol"
        '
        'itemSuperPistol
        '
        Me.itemSuperPistol.Accuracy = 0
        Me.itemSuperPistol.BackColor = System.Drawing.Color.Cyan
        Me.itemSuperPistol.Coins = 15
        Me.itemSuperPistol.CriticalStrike = 0
        Me.itemSuperPistol.Damage = 15
        Me.itemSuperPistol.Defense = 0
        Me.itemSuperPistol.Diamonds = 0
        Me.itemSuperPistol.Haste = 0
        Me.itemSuperPistol.Health = 0
        Me.itemSuperPistol.HealthToRestore = 0
        Me.itemSuperPistol.Image = My.Resources.Resources._2_superPistol
        Me.itemSuperPistol.ItemType = Colour_Blocks.ShopItem.Type.Weapon
        Me.itemSuperPistol.LevelRequired = 2
        Me.itemSuperPistol.Location = New System.Drawing.Point(126, 0)
        Me.itemSuperPistol.Name = "itemSuperPistol"
        Me.itemSuperPistol.Rate = New Decimal(New Integer() {4, 0, 0, 65536})
        Me.itemSuperPistol.Size = New System.Drawing.Size(120, 102)
        Me.itemSuperPistol.TabIndex = 5
        Me.itemSuperPistol.Title = "Super Pistol"
        '
        'itemPistol
        '
        Me.itemPistol.Accuracy = 0
        Me.itemPistol.BackColor = System.Drawing.Color.Cyan
        Me.itemPistol.Coins = 0
        Me.itemPistol.CriticalStrike = 0
        Me.itemPistol.Damage = 10
        Me.itemPistol.Defense = 0
        Me.itemPistol.Diamonds = 0
        Me.itemPistol.Haste = 0
        Me.itemPistol.Health = 0
        Me.itemPistol.HealthToRestore = 0
        Me.itemPistol.Image = My.Resources.Resources._1_pistol
        Me.itemPistol.ItemType = Colour_Blocks.ShopItem.Type.Weapon
        Me.itemPistol.LevelRequired = 1
        Me.itemPistol.Location = New System.Drawing.Point(0, 0)
        Me.itemPistol.Name = "itemPistol"
        Me.itemPistol.Rate = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.itemPistol.Size = New System.Drawing.Size(120, 102)
        Me.itemPistol.TabIndex = 4
        Me.itemPistol.Title = "Pistol"
        '
        'WeaponShop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.FlameInfusedMachineGun)
        Me.Controls.Add(Me.EmblazonedThunderGun)
        Me.Controls.Add(Me.DoubleChargedSurgeGun)
        Me.Controls.Add(Me.LaserPistol)
        Me.Controls.Add(Me.itemSuperPistol)
        Me.Controls.Add(Me.itemPistol)
        Me.Name = "WeaponShop"
        Me.Size = New System.Drawing.Size(750, 101)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoubleChargedSurgeGun As Colour_Blocks.ShopItem
    Friend WithEvents LaserPistol As Colour_Blocks.ShopItem
    Friend WithEvents itemSuperPistol As Colour_Blocks.ShopItem
    Friend WithEvents itemPistol As Colour_Blocks.ShopItem
    Friend WithEvents EmblazonedThunderGun As Colour_Blocks.ShopItem
    Friend WithEvents FlameInfusedMachineGun As Colour_Blocks.ShopItem

End Class
