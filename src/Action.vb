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

    ''' <summary>
    ''' Drinks one potion. StatsBar.UpdateValues caps health at the maximum.
    ''' </summary>
    Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
        MainForm.myHealthValue += HealthToRestore
        MainForm.myConsumableAmount -= 1
        btnAction.Text = MainForm.myConsumableAmount
        If MainForm.myConsumableAmount = 0 Then
            btnAction.Enabled = False
        End If
        NewGame.newStats.UpdateValues()
    End Sub

End Class
