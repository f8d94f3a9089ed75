''' <summary>
''' Resolves a display name to the matching item held by the weapons, consumable, ammo or armour
''' shop. Callers set ItemName, call CheckItem, then read Item.
''' </summary>
Public Class Items

    ''' <summary>
    ''' Result of CheckItem. It is only assigned when ItemName matches a branch, so an unknown name
    ''' leaves the previous value in place.
    ''' </summary>
    Public Item As ShopItem

    ''' <summary>
    ''' Must be set before CheckItem and must match a listed name exactly, including spaces and
    ''' hyphens, for example "Double-Charged Surge Gun".
    ''' </summary>
    Public ItemName As String

    Public Sub CheckItem()

        ' Each branch compares against a fixed name, and the first equal one ends the chain. Order
        ' would only matter if names repeated, and none do here.
        If ItemName = "Pistol" Then
            Item = Shop.WeaponsShop.itemPistol
        ElseIf ItemName = "Super Pistol" Then
            Item = Shop.WeaponsShop.itemSuperPistol
        ElseIf ItemName = "Laser Pistol" Then
            Item = Shop.WeaponsShop.LaserPistol
        ElseIf ItemName = "Double-Charged Surge Gun" Then
            Item = Shop.WeaponsShop.DoubleChargedSurgeGun
        ElseIf ItemName = "Emblazoned Thunder Gun" Then
            Item = Shop.WeaponsShop.EmblazonedThunderGun
        ElseIf ItemName = "Flame Infused Machine Gun" Then
            Item = Shop.WeaponsShop.FlameInfusedMachineGun

        ElseIf ItemName = "Potion" Then
            ' Consumable names map by position: "Potion" is ShopItem1, and so on up to "Greater
            ' Potion" as ShopItem5.
            Item = Shop.ConsumableShop.ShopItem1
        ElseIf ItemName = "Major Potion" Then
            Item = Shop.ConsumableShop.ShopItem2
        ElseIf ItemName = "Enhanced Potion" Then
            Item = Shop.ConsumableShop.ShopItem3
        ElseIf ItemName = "Super Potion" Then
            Item = Shop.ConsumableShop.ShopItem4
        ElseIf ItemName = "Greater Potion" Then
            Item = Shop.ConsumableShop.ShopItem5

        ElseIf ItemName = "Bullet" Then
            Item = Shop.AmmoShop.ShopItem1
        ElseIf ItemName = "Power Bullet" Then
            Item = Shop.AmmoShop.ShopItem2
        ElseIf ItemName = "Heavy Bullet" Then
            Item = Shop.AmmoShop.ShopItem3
        ElseIf ItemName = "Enhanced Bullet" Then
            Item = Shop.AmmoShop.ShopItem4
        ElseIf ItemName = "Destructive Bullet" Then
            Item = Shop.AmmoShop.ShopItem5

        ElseIf ItemName = "Heavy Blue Helm" Then
            Item = Shop.ArmourShop.HeavyBlueHelm
        ElseIf ItemName = "Heavy Blue Chestplate" Then
            Item = Shop.ArmourShop.HeavyBlueChestplate
        ElseIf ItemName = "Heavy Blue Leggings" Then
            ' From here the armour shop is read by position: "Heavy Blue Leggings" is ShopItem1,
            ' and each later name takes the next number, ending with "Darkened Sea Boots" at
            ' ShopItem14.
            Item = Shop.ArmourShop.ShopItem1
        ElseIf ItemName = "Heavy Blue Boots" Then
            Item = Shop.ArmourShop.ShopItem2
        ElseIf ItemName = "Royal Blue Helm" Then
            Item = Shop.ArmourShop.ShopItem3
        ElseIf ItemName = "Royal Blue Chestplate" Then
            Item = Shop.ArmourShop.ShopItem4
        ElseIf ItemName = "Royal Blue Leggings" Then
            Item = Shop.ArmourShop.ShopItem5
        ElseIf ItemName = "Royal Blue Boots" Then
            Item = Shop.ArmourShop.ShopItem6
        ElseIf ItemName = "Marine Helm" Then
            Item = Shop.ArmourShop.ShopItem7
        ElseIf ItemName = "Marine Chestplate" Then
            Item = Shop.ArmourShop.ShopItem8
        ElseIf ItemName = "Marine Leggings" Then
            Item = Shop.ArmourShop.ShopItem9
        ElseIf ItemName = "Marine Boots" Then
            Item = Shop.ArmourShop.ShopItem10
        ElseIf ItemName = "Darkened Seahelm" Then
            Item = Shop.ArmourShop.ShopItem11
        ElseIf ItemName = "Darkened Seaplate" Then
            Item = Shop.ArmourShop.ShopItem12
        ElseIf ItemName = "Darkened Sea Trousers" Then
            Item = Shop.ArmourShop.ShopItem13
        ElseIf ItemName = "Darkened Sea Boots" Then
            Item = Shop.ArmourShop.ShopItem14
        End If

    End Sub

End Class
