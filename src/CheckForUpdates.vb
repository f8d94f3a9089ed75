''' <summary>
''' Checks a remote version file against the running program's version when the form loads, and if
''' they differ shows a panel offering to download the update or skip to the main form. The override
''' field gates closing: FormClosing cancels every close unless override is True, so each exit path
''' sets it before calling Close. The download path reads a URL from a second remote text file and
''' opens it in the embedded browser. Once that page finishes loading, a timer closes both this form
''' and the main form. The folder used for the temporary files is picked by matching text in the OS
''' name.
''' </summary>
Public Class CheckForUpdates
    Public override As Boolean
    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Try
            ' This is a plain substring test, so any OS name containing "7" takes this branch. Or
            ' is not short-circuiting, so both Contains calls always run. Names containing "XP"
            ' fall through to the ElseIf.
            If My.Computer.Info.OSFullName().Contains("Vista") Or My.Computer.Info.OSFullName().Contains("7") Then
                My.Computer.Network.DownloadFile("https://updates.example/Blocks/url.txt", "C:\Users\Public\Maple Games\Colour Blocks\url.txt")
                Label2.Text = "Download will start soon..."
                pbCheck.Visible = True

                ' The whole file text, including any trailing newline, becomes the navigation
                ' target. It has to be read here, before the DeleteFile below removes the file.
                myBrowser.Navigate(My.Computer.FileSystem.ReadAllText("C:\Users\Public\Maple Games\Colour Blocks\url.txt"))

                My.Computer.FileSystem.DeleteFile("C:\Users\Public\Maple Games\Colour Blocks\url.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
            ElseIf My.Computer.Info.OSFullName().Contains("XP") Then
                My.Computer.Network.DownloadFile("https://updates.example/Blocks/url.txt", "C:\Documents and Settings\Public\Maple Games\Colour Blocks\url.txt")
                Label2.Text = "Download will start soon..."
                pbCheck.Visible = True

                myBrowser.Navigate(My.Computer.FileSystem.ReadAllText("C:\Documents and Settings\Public\Maple Games\Colour Blocks\url.txt"))
                My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\Public\Maple Games\Colour Blocks\url.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
            End If
        Catch ex As Exception
            MsgBox("There was a problem attempting to download a file. Colour Blocks will ignore this and start up the game. If problems persist, please contact us on our forums and report any issues under the 'Help and Support' section. You can manually download updates if issues do persist from our website.", vbOKOnly + vbCritical)
            ' On any failure the game carries on to the main form. Override is set before Close,
            ' because otherwise FormClosing would cancel the close and leave this form open.
            MainForm.Show()
            override = True
            Me.Close()
        End Try
    End Sub

    Private Sub CheckForUpdates_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started after one of this class's paths has set override goes through. A
        ' close from the title bar, or any other close while override is False, is cancelled.
        If override = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub btnSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkip.Click
        MainForm.Show()
        override = True
        Me.Close()
    End Sub

    Private Sub CheckForUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        Try
            If My.Computer.Info.OSFullName().Contains("Vista") Or My.Computer.Info.OSFullName().Contains("7") Then
                ' The folder is created first, because DownloadFile writes version.txt into it.
                If ((My.Computer.FileSystem.DirectoryExists("C:\Users\Public\Maple Games\Colour Blocks\")) = False) Then
                    My.Computer.FileSystem.CreateDirectory("C:\Users\Public\Maple Games\Colour Blocks\")
                End If
                My.Computer.Network.DownloadFile("https://updates.example/Blocks/version.txt", "C:\Users\Public\Maple Games\Colour Blocks\version.txt")
                If My.Application.Info.Version.ToString = My.Computer.FileSystem.ReadAllText("C:\Users\Public\Maple Games\Colour Blocks\version.txt") Then
                    MsgBox("This game is up to date.")
                    My.Computer.FileSystem.DeleteFile("C:\Users\Public\Maple Games\Colour Blocks\version.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                    override = True
                    Me.Close()
                Else
                    ' The temporary file is deleted on both outcomes, so none is left behind when
                    ' the next check runs.
                    InfoContainer.Visible = True
                    My.Computer.FileSystem.DeleteFile("C:\Users\Public\Maple Games\Colour Blocks\version.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                End If
            ElseIf My.Computer.Info.OSFullName().Contains("XP") Then
                If ((My.Computer.FileSystem.DirectoryExists("C:\Documents and Settings\Public\Maple Games\Colour Blocks\")) = False) Then
                    My.Computer.FileSystem.CreateDirectory("C:\Documents and Settings\Public\Maple Games\Colour Blocks\")
                End If
                My.Computer.Network.DownloadFile("https://updates.example/Blocks/version.txt", "C:\Documents and Settings\Public\Maple Games\Colour Blocks\version.txt")
                If My.Application.Info.Version.ToString = My.Computer.FileSystem.ReadAllText("C:\Documents and Settings\Public\Maple Games\Colour Blocks\version.txt") Then
                    MsgBox("This game is up to date.")
                    My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\Public\Maple Games\Colour Blocks\version.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                    override = True
                    Me.Close()
                Else
                    InfoContainer.Visible = True
                    My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\Public\Maple Games\Colour Blocks\version.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                End If
            Else
                ' For any other OS name the check is skipped and the form closes straight away,
                ' without MainForm.Show being called here.
                override = True
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception in the check lands here, for example a failed download, a folder that
            ' cannot be created, or a file that cannot be read or deleted. The form then closes.
            MsgBox("It appears one or more issues have occurred when attempting to check for updates. This could be:" & vbLf & "Colour Blocks does not have access to your public folder;" & vbLf & "One or more URLs is not available." & vbLf & "Make sure a Public folder is available on your computer (In XP, 'C:\Documents and Settings\Public\'; In Vista/7, 'C\Users\Public\').", vbOKOnly + vbExclamation)
            override = True
            Me.Close()
        End Try
    End Sub

    Private Sub mytime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mytime.Tick
        override = True
        ' preventsave is set before MainForm.Close runs, so it already holds True while that form
        ' is closing.
        MainForm.preventsave = True
        MainForm.Close()
        Me.Close()

    End Sub

    Private Sub myBrowser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles myBrowser.DocumentCompleted
        ' The timer starts only after the download page has loaded. Its Tick then shuts both
        ' forms.
        mytime.Start()
    End Sub
End Class
