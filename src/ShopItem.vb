''' <summary>
''' A clickable shop entry that holds an item's stats, its coin and diamond prices, and its type,
''' and shows its picture through the child imgItem. Its mouse handlers recolor the background for
''' hover and press feedback.
''' </summary>
Public Class ShopItem

#Region "Enums"
    Enum Type
        Weapon
        Head
        Chest
        Legs
        Feet
        Ammo
        Consumable
    End Enum
#End Region

#Region "Properties"
    Public Property Image() As Bitmap
        Get
            ' The picture is kept only as imgItem's background, so reading it returns whatever
            ' that control currently holds.
            Return Me.imgItem.BackgroundImage
        End Get
        Set(ByVal value As Bitmap)
            Me.imgItem.BackgroundImage = value
        End Set
    End Property

    Public Property Health As Integer = 0
    Public Property Damage As Integer = 0
    Public Property Defense As Integer = 0
    Public Property Haste As Integer = 0
    Public Property CriticalStrike As Integer = 0
    Public Property Accuracy As Integer = 0

    ''' <summary>
    ''' Left unset, this is Weapon, the enum's first value.
    ''' </summary>
    Public Property ItemType As Type
    Public Property Rate As Decimal = 0

    ReadOnly Property DPS As Integer
        Get
            ' Checking Rate first prevents division by zero.
            If Damage = 0 Or Rate = 0 Then
                Return 0
            Else
                ' The Decimal quotient is rounded to Integer with banker's rounding, so Damage 10
                ' and Rate 4 give 2.5, which becomes 2.
                Return Damage / Rate
            End If
        End Get
    End Property

    Public Property LevelRequired As Integer = 1

    Public Property Coins As Integer = 0
    Public Property Diamonds As Integer = 0

    Public Property HealthToRestore As Integer = 0
    Public Property Title As String
#End Region

#Region "Methods"
    ''' <summary>
    ''' Each handler listens on both imgItem and the control itself, so the picture reacts like the
    ''' background.
    ''' </summary>
    Private Sub ShopItem_MouseEnter(sender As System.Object, e As System.EventArgs) Handles imgItem.MouseEnter, Me.MouseEnter
        Me.BackColor = Color.MediumTurquoise
    End Sub
    Private Sub ShopItem_MouseLeave(sender As System.Object, e As System.EventArgs) Handles imgItem.MouseLeave, Me.MouseLeave
        Me.BackColor = Color.Cyan
    End Sub
    Private Sub ShopItem_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles imgItem.MouseDown, Me.MouseDown
        Me.BackColor = Color.Teal
    End Sub
    Private Sub ShopItem_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles imgItem.MouseUp, Me.MouseUp
        ' Releasing the button returns to the idle Cyan even while the pointer is still over the
        ' item.
        Me.BackColor = Color.Cyan
    End Sub
#End Region

End Class
