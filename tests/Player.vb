Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a player does that a test cannot do by clicking: answering a message box and waiting for
''' a timer's tick.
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
    ''' Runs one tick of the timer's handlers, as the timer does when its interval has passed.
    ''' </summary>
    Sub Tick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

End Module
