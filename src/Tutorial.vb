' Moves the form with the mouse while the title bar is held down. Pressing the title bar records
' the offset between the form and the cursor and starts a timer. Each tick puts the form at the
' cursor plus that offset, and releasing the button stops the timer. The exit button swaps images
' on enter, press and leave, and closes the form on click.
Option Explicit On
Option Strict On

Public Class Tutorial
    Public originalLocation As Point
    Public currentMousePoint As Point
    Public locationDifference_X As Integer
    Public locationDifference_Y As Integer

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles FormDragTimer.Tick
        ' For example, a form at (100,50) pressed with the cursor at (130,60) stores offsets
        ' (-30,-10), so a cursor at (200,90) places the form at (170,80).
        Me.Location = New Point(MousePosition.X + locationDifference_X, MousePosition.Y + locationDifference_Y)
    End Sub
    Private Sub title_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseDown
        originalLocation = Me.Location
        currentMousePoint = MousePosition
        locationDifference_Y = originalLocation.Y - currentMousePoint.Y
        locationDifference_X = originalLocation.X - currentMousePoint.X

        FormDragTimer.Enabled = True
    End Sub
    Private Sub title_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseUp
        ' Without this the form would keep following the cursor after the button is released.
        FormDragTimer.Enabled = False
    End Sub
    Private Sub btnExit_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnExit.MouseEnter
        btnExit.BackgroundImage = My.Resources.EXIT_hover
    End Sub
    Private Sub btnExit_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnExit.MouseDown
        btnExit.BackgroundImage = My.Resources.EXIT_clicked
    End Sub
    Private Sub btnExit_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnExit.MouseLeave
        btnExit.BackgroundImage = My.Resources._EXIT
    End Sub
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
