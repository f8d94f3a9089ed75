''' <summary>
''' Works the Shop form with the main window open, choosing a category and an item through its
''' controls. AnswerNextMessageBox closes the box each purchase raises, and the checks read
''' MainForm's player fields and the shop's labels and buttons.
''' </summary>
Public Class ShopTests

    <Fact>
    Public Sub ReplacingDarkenedSeaBootsTakesTheirOwnStatsOff()
        Dim game = Forms.MainForm
        game.Show()
        game.myFeet = ""
        game.myDefense = 0
        game.myHealthMax = 100
        game.myHealthValue = 100
        game.myLevel = 18
        game.myCoins = 1000
        Dim shop = Forms.Shop
        shop.Show()
        shop.cmbCategory.SelectedItem = "Armour"

        shop.lbItems.SelectedItem = "Darkened Sea Boots"
        AnswerNextMessageBox()
        shop.ReplaceItems()
        shop.lbItems.SelectedItem = "Marine Boots"
        ' The slot label still names the boots worn before the replacement.
        Assert.Equal("Darkened Sea Boots", shop.lblName1.Text)
        AnswerNextMessageBox()
        shop.ReplaceItems()

        ' The swap leaves only the Marine Boots' stats, not both pairs' stats added together.
        Assert.Equal({21, 123}, {game.myDefense, game.myHealthMax})
        Assert.Equal("Marine Boots", shop.lblName1.Text)
        shop.Close()
        game.Close()
    End Sub

    <Fact>
    Public Sub PurchaseThenConfirmBuysOnceAndTheNextBuyAsksAgain()
        Dim game = Forms.MainForm
        game.Show()
        game.myCoins = 100
        Dim shop = Forms.Shop
        shop.Show()
        shop.cmbCategory.SelectedItem = "Consumable"
        shop.lbItems.SelectedItem = "Potion"

        shop.btnPurchase.PerformClick()
        ' The first click only arms the button.
        Assert.Equal("Confirm?", shop.btnPurchase.Text)
        AnswerNextMessageBox()
        shop.btnPurchase.PerformClick()

        ' The second click buys once: 100 coins less the potion's 14, and the button returns to
        ' Purchase.
        Assert.Equal(86, game.myCoins)
        Assert.Equal("Purchase", shop.btnPurchase.Text)
        shop.Close()
        game.Close()
    End Sub

End Class
