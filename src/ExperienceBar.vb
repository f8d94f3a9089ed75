''' <summary>
''' Rolls surplus experience into new levels on MainForm, calling Levelling.CheckLevel after each
''' and recursing until current experience is below the maximum, then shows level, experience and
''' maximum on the labels and progress bar.
''' </summary>
Public Class ExperienceBar
    Public Sub UpdateValues()
        If MainForm.myCurrentExp >= MainForm.myMaxExp Then
            Dim tempExp As Integer = MainForm.myCurrentExp - MainForm.myMaxExp
            MainForm.myLevel += 1
            MainForm.myCurrentExp = tempExp

            Levelling.CheckLevel()
            UpdateValues()
        Else
            NewGame.newStats.lblLevel.Text = MainForm.myLevel

            Experience.Maximum = MainForm.myMaxExp
            Experience.Value = MainForm.myCurrentExp

            lblValue.Text = MainForm.myCurrentExp
            lblMax.Text = MainForm.myMaxExp
        End If
    End Sub
End Class
