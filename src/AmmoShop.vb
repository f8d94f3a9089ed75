''' <summary>
''' All five bullets and their stats are set in designer code.
''' </summary>
Public Class AmmoShop

End Class
