''' <summary>
''' Hides, rather than closes, the results form when its close button is clicked.
''' </summary>
Public Class GameResults

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub
End Class
