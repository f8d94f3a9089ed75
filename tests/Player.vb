<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a player does that a test reaches through helpers: starting and quitting a game from the
''' menu, answering a message box and waiting for a timer's tick.
''' </summary>
Module Player

    ''' <summary>
    ''' Presses OK on the next message box as soon as it opens; MsgBox blocks until then.
    ''' </summary>
    Sub AnswerNextMessageBox()
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In System.Windows.Forms.Application.OpenForms
                                        If box.GetType().FullName.Contains("MessageBox") Then
                                            closer.Stop()
                                            box.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
    End Sub

    ''' <summary>
    ''' Opens the main window and starts a game from its New Game dialog, as the menu does.
    ''' </summary>
    Function StartGame(ByVal mode As String, Optional ByVal frequency As String = Nothing) As MainForm
        Dim game = Forms.MainForm
        game.Show()
        Dim chooser As New Timer With {.Interval = 100}
        AddHandler chooser.Tick, Sub()
                                     chooser.Stop()
                                     Forms.NewGame.cmbGameMode.SelectedItem = mode
                                     Forms.NewGame.cbFrequency.SelectedItem = frequency
                                     Forms.NewGame.btnStart.PerformClick()
                                 End Sub
        chooser.Start()
        game.btnNewGame.PerformClick()
        Return game
    End Function

    ''' <summary>
    ''' Stops the game if it still runs, then closes the main window.
    ''' </summary>
    Sub QuitGame(ByVal game As MainForm)
        Forms.NewGame.newStats.btnStop.PerformClick()
        game.Close()
    End Sub

    ''' <summary>
    ''' Runs one tick of the timer's handlers, as the timer does when its interval has passed.
    ''' </summary>
    Sub Tick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

End Module
