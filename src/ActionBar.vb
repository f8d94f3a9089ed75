''' <summary>
''' The bar under the experience bar that holds the potion's Action once one is bought.
''' </summary>
Public Class ActionBar

End Class
