''' <summary>
''' One potion slot on the action bar. The button shows the potion's picture and how many are held.
''' </summary>
Public Class Action

    Public Property Image() As Bitmap
        Get
            Return Me.btnAction.BackgroundImage
        End Get
        Set(ByVal value As Bitmap)
            Me.btnAction.BackgroundImage = value
        End Set
    End Property

    Public Property HealthToRestore As Integer = 0

End Class
