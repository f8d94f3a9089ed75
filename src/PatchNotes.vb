''' <summary>
''' Lets the window be dragged by its title bar and closed with an image button. Pressing the title
''' bar records the window-to-cursor offset and starts a timer. Each tick places the window at the
''' cursor plus that offset, and release stops the timer. The exit button swaps images on hover,
''' press and leave.
''' </summary>
Public Class PatchNotes
    Public originalLocation As Point
    Public currentMousePoint As Point
    Public locationDifference_X As Integer
    Public locationDifference_Y As Integer

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles FormDragTimer.Tick
        ' Example: window at (100,50) and press at (130,60) give offset (-30,-10). Cursor at
        ' (200,90) moves the window to (170,80).
        Me.Location = New Point(MousePosition.X + locationDifference_X, MousePosition.Y + locationDifference_Y)
    End Sub

    'Handles Dragging 
    Private Sub title_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseDown
        originalLocation = Me.Location
        currentMousePoint = MousePosition
        locationDifference_Y = originalLocation.Y - currentMousePoint.Y
        locationDifference_X = originalLocation.X - currentMousePoint.X
        FormDragTimer.Enabled = True
    End Sub


    Private Sub title_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseUp
        ' Without this, the timer keeps moving the window after release.
        FormDragTimer.Enabled = False
    End Sub

    'Handles Exit Button State:
    Private Sub btnExit_MouseEnter(sender As Object, e As System.EventArgs) Handles btnExit.MouseEnter
        btnExit.BackgroundImage = My.Resources.EXIT_hover
    End Sub

    Private Sub btnExit_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnExit.MouseDown
        btnExit.BackgroundImage = My.Resources.EXIT_clicked
    End Sub
    Private Sub btnExit_MouseLeave(sender As Object, e As System.EventArgs) Handles btnExit.MouseLeave
        ' No MouseUp handler exists, so the clicked image stays until the cursor leaves.
        btnExit.BackgroundImage = My.Resources._EXIT
    End Sub

    Private Sub btnExit_Click(sender As Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
