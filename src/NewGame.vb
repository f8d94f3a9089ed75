''' <summary>
''' Lets the player choose Survival, Timed or Sudden Death and, on Start, sets up MainForm's game
''' area, docks a stats bar, an experience bar and an action bar into MainForm.AccessControl, starts
''' MainForm's timers and closes itself. The title bar drags the form: mouse down records the
''' form-to-cursor offset, and FormDragTimer moves the form by it until mouse up. AddNewBlock and
''' AddDeathBlock put randomly placed ColourBlock controls into MainForm.GameContainer and keep them
''' in InGameBlocks. AddDeathBlock also starts DeathTime, whose tick sets MainForm's health to zero.
''' The Sudden Death frequency in cbFrequency sets both MainForm.DeathTimer's and DeathTime's
''' intervals.
''' </summary>
Public Class NewGame

    Public newStats As New StatsBar
    Public newExperienceBar As New ExperienceBar
    ''' <summary>
    ''' Every block ever made by AddNewBlock or AddDeathBlock, so each of those calls can add the
    ''' whole set to the game area again.
    ''' </summary>
    Public InGameBlocks As New List(Of ColourBlock)
    Public newActionBar As New ActionBar
    ''' <summary>
    ''' Declared WithEvents so the DeathTimer sub can handle its Tick; its interval is set in
    ''' AddDeathBlock.
    ''' </summary>
    Public WithEvents DeathTime As New Timer
    Public originalLocation As Point
    Public currentMousePoint As Point
    ''' <summary>
    ''' Form position minus cursor position at mouse down; e.g. form at (300,200) and cursor at
    ''' (350,210) give X = -50 and Y = -10.
    ''' </summary>
    Public locationDifference_X As Integer
    Public locationDifference_Y As Integer

    ''' <summary>
    ''' Runs only while FormDragTimer is enabled between title bar mouse down and mouse up; with
    ''' offsets -50,-10 and the cursor at (400,260), the form moves to (350,250), so the grab point
    ''' stays under the cursor.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles FormDragTimer.Tick
        Me.Location = (New Point(Windows.Forms.Control.MousePosition.X + locationDifference_X, Windows.Forms.Control.MousePosition.Y + locationDifference_Y))
    End Sub

    Private Sub title_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseDown
        originalLocation = Me.Location
        currentMousePoint = Windows.Forms.Control.MousePosition
        locationDifference_Y = originalLocation.Y - currentMousePoint.Y
        locationDifference_X = originalLocation.X - currentMousePoint.X
        ' The timer starts after both offsets are stored, so its first tick already uses the new
        ' offsets.
        FormDragTimer.Enabled = True
    End Sub

    Private Sub title_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Titlebar.MouseUp
        FormDragTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Hover, pressed and normal images are swapped in the three handlers so the exit button shows
    ''' its state.
    ''' </summary>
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

    Private Sub cmbGameMode_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbGameMode.SelectedIndexChanged

        ' Only these three items change the panels; any other selection leaves TimerInfo and
        ' FrequencyInfo as they were.
        If cmbGameMode.SelectedItem = "Survival" Then
            TimerInfo.Visible = False
            FrequencyInfo.Visible = False
        ElseIf cmbGameMode.SelectedItem = "Timed" Then
            TimerInfo.Visible = True
            FrequencyInfo.Visible = False
        ElseIf cmbGameMode.SelectedItem = "Sudden Death" Then
            TimerInfo.Visible = False
            FrequencyInfo.Visible = True
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnStart_Click(sender As System.Object, e As System.EventArgs) Handles btnStart.Click
        ' With no mode chosen, a warning appears and the form stays open with nothing started.
        If cmbGameMode.SelectedItem = Nothing Then
            MsgBox("Please select a game mode.", MsgBoxStyle.Exclamation)
            Exit Sub

        ElseIf cmbGameMode.SelectedItem = "Survival" Then
            MainForm.GameContainer.BackColor = Color.White
            ' This clears the blocks from the container, but InGameBlocks itself is left as it is.
            MainForm.GameContainer.Controls.Clear()

            'Position and add stats, experience bar, action bar to screen
            newStats.Dock = DockStyle.Top
            newExperienceBar.Dock = DockStyle.Bottom
            newActionBar.Dock = DockStyle.Bottom
            newExperienceBar.lblTimer.Visible = False

            MainForm.MenuContainer.Enabled = False
            ' Removing and then adding each bar keeps their order in the collection the same on
            ' every start, and that order decides how the two bottom-docked bars stack.
            MainForm.AccessControl.Controls.Remove(newStats)
            MainForm.AccessControl.Controls.Add(newStats)
            MainForm.AccessControl.Controls.Remove(newExperienceBar)
            MainForm.AccessControl.Controls.Add(newExperienceBar)
            MainForm.AccessControl.Controls.Remove(newActionBar)
            MainForm.AccessControl.Controls.Add(newActionBar)

            ' GameTimer ticks every 10 ms in all three modes.
            MainForm.GameTimer.Interval = 10
            MainForm.GameTimer.Enabled = True

            'Updates because the first level in the timer is 0, not 1.
            newStats.UpdateValues()
            newExperienceBar.UpdateValues()

            Me.Close()

        ElseIf cmbGameMode.SelectedItem = "Timed" Then
            MainForm.GameContainer.BackColor = Color.White
            MainForm.GameContainer.Controls.Clear()

            ' NumericUpDown values are Decimal, so Convert.ToInt32 turns them into whole numbers
            ' for the label and for MainForm's countdown fields.
            Dim min As Integer = Convert.ToInt32(nupMinutes.Value)
            Dim sec As Integer = Convert.ToInt32(nupSeconds.Value)

            MainForm.sec = Convert.ToInt32(nupSeconds.Value)
            MainForm.min = Convert.ToInt32(nupMinutes.Value)

            ' Builds an mm:ss label by adding a leading zero to parts below 10, e.g. 5 min 7 s
            ' shows "05:07" and 12 min 30 s shows "12:30"; minutes from 100 up show three digits.
            If min >= 10 Then
                If sec >= 10 Then
                    newExperienceBar.lblTimer.Text = min & ":" & sec
                Else
                    newExperienceBar.lblTimer.Text = min & ":0" & sec
                End If
            Else
                If sec >= 10 Then
                    newExperienceBar.lblTimer.Text = "0" & min & ":" & sec
                Else
                    newExperienceBar.lblTimer.Text = "0" & min & ":0" & sec
                End If
            End If


            'Position and add stats, experience bar, action bar to screen
            newStats.Dock = DockStyle.Top
            newExperienceBar.Dock = DockStyle.Bottom
            newActionBar.Dock = DockStyle.Bottom
            ' The timer label is shown only in Timed mode; the other two modes hide it.
            newExperienceBar.lblTimer.Visible = True

            MainForm.MenuContainer.Enabled = False
            MainForm.AccessControl.Controls.Remove(newStats)
            MainForm.AccessControl.Controls.Add(newStats)
            MainForm.AccessControl.Controls.Remove(newExperienceBar)
            MainForm.AccessControl.Controls.Add(newExperienceBar)
            MainForm.AccessControl.Controls.Remove(newActionBar)
            MainForm.AccessControl.Controls.Add(newActionBar)

            MainForm.GameTimer.Interval = 10
            MainForm.GameTimer.Enabled = True
            ' CountdownTimer is enabled only in this mode.
            MainForm.CountdownTimer.Enabled = True

            'Updates because the first level in the timer is 0, not 1.
            newStats.UpdateValues()
            newExperienceBar.UpdateValues()

            Me.Close()
        ElseIf cmbGameMode.SelectedItem = "Sudden Death" Then

            ' Starts False, so with no frequency chosen, or one not listed below, nothing is set
            ' up and the form stays open.
            Dim canStartSuddenDeath As Boolean

            If cbFrequency.SelectedItem = Nothing Then
                MsgBox("You must select a frequency.", MsgBoxStyle.Exclamation)
            ElseIf cbFrequency.SelectedItem = "Low (Easy)" Then
                canStartSuddenDeath = True
                ' Intervals are in milliseconds: 60 s, 40 s and 20 s from Low to High.
                MainForm.DeathTimer.Interval = 60000
            ElseIf cbFrequency.SelectedItem = "Normal (Moderate)" Then
                canStartSuddenDeath = True
                MainForm.DeathTimer.Interval = 40000
            ElseIf cbFrequency.SelectedItem = "High (Challenging)" Then
                canStartSuddenDeath = True
                MainForm.DeathTimer.Interval = 20000
            End If

            If canStartSuddenDeath = True Then
                MainForm.GameContainer.BackColor = Color.White
                MainForm.GameContainer.Controls.Clear()

                'Position and add stats, experience bar, action bar to screen
                newStats.Dock = DockStyle.Top
                newExperienceBar.Dock = DockStyle.Bottom
                newActionBar.Dock = DockStyle.Bottom
                newExperienceBar.lblTimer.Visible = False

                MainForm.MenuContainer.Enabled = False
                MainForm.AccessControl.Controls.Remove(newStats)
                MainForm.AccessControl.Controls.Add(newStats)
                MainForm.AccessControl.Controls.Remove(newExperienceBar)
                MainForm.AccessControl.Controls.Add(newExperienceBar)
                MainForm.AccessControl.Controls.Remove(newActionBar)
                MainForm.AccessControl.Controls.Add(newActionBar)

                MainForm.GameTimer.Interval = 10
                ' DeathTimer is enabled only in Sudden Death.
                MainForm.DeathTimer.Enabled = True
                MainForm.GameTimer.Enabled = True

                'Updates because the first level in the timer is 0, not 1.
                newStats.UpdateValues()
                newExperienceBar.UpdateValues()

                Me.Close()
            End If

        End If


    End Sub

    Public Sub AddNewBlock()
        ' Subtracting 48 keeps the random top-left corner at least 48 px from the right and bottom
        ' edges; a 800x600 container gives x in 0..751 and y in 0..551, because Random.Next
        ' excludes its upper bound. A container under 48 px makes the bound negative, and
        ' Random.Next then throws.
        Dim blockMaxRight As Integer = MainForm.GameContainer.Width - 48
        Dim blockMaxBottom As Integer = (MainForm.GameContainer.Height - 48)

        Dim newBlock As New ColourBlock
        Dim colourSelection As New Random
        ' Next(1, 4) returns 1, 2 or 3, so each case below can occur.
        Dim colourValue As Integer = colourSelection.Next(1, 4)
        Select Case colourValue
            Case 1
                newBlock.BackColor = Color.Red
            Case 2
                newBlock.BackColor = Color.Green
            Case 3
                newBlock.BackColor = Color.Blue
        End Select

        Dim randomGenerator As New Random()
        Dim xRand As Integer = randomGenerator.Next(0, blockMaxRight)
        Dim yRand As Integer = randomGenerator.Next(0, blockMaxBottom)
        newBlock.Location = New Point(xRand, yRand)

        InGameBlocks.Add(newBlock)

        ' This reuses newBlock as the loop variable and adds every listed block, including ones
        ' already in the container, on each call.
        For Each newBlock In InGameBlocks 'Foreach loop to add all the blocks in the list onto the screen.
            MainForm.GameContainer.Controls.Add(newBlock)
        Next
    End Sub

    ''' <summary>
    ''' Places a black block the same way AddNewBlock places its blocks, then arms DeathTime from
    ''' the chosen frequency.
    ''' </summary>
    Public Sub AddDeathBlock()

        Dim blockMaxRight As Integer = MainForm.GameContainer.Width - 48
        Dim blockMaxBottom As Integer = (MainForm.GameContainer.Height - 48)

        Dim newBlock As New ColourBlock
        newBlock.BackColor = Color.Black

        Dim randomGenerator As New Random()
        Dim xRand As Integer = randomGenerator.Next(0, blockMaxRight)
        Dim yRand As Integer = randomGenerator.Next(0, blockMaxBottom)
        newBlock.Location = New Point(xRand, yRand)

        InGameBlocks.Add(newBlock)

        For Each newBlock In InGameBlocks 'Foreach loop to add all the blocks in the list onto the screen.
            MainForm.GameContainer.Controls.Add(newBlock)
        Next

        ' Tick times are 15 s, 11 s and 7 s from Low to High; with any other selection DeathTime
        ' keeps whatever interval it last had.
        If cbFrequency.SelectedItem = "Low (Easy)" Then
            DeathTime.Interval = 15000
        ElseIf cbFrequency.SelectedItem = "Normal (Moderate)" Then
            DeathTime.Interval = 11000
        ElseIf cbFrequency.SelectedItem = "High (Challenging)" Then
            DeathTime.Interval = 7000
        End If
        DeathTime.Enabled = True

    End Sub

    ''' <summary>
    ''' Each tick sets MainForm's health to zero and refreshes the stats bar; DeathTime is not
    ''' stopped here, so it keeps ticking at the same interval.
    ''' </summary>
    Sub DeathTimer() Handles DeathTime.Tick
        MainForm.myHealthValue = 0
        newStats.UpdateValues()
    End Sub

End Class
