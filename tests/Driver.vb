''' <summary>
''' Drives the program's windows from a test as a user would: each test's form work runs on
''' its own thread, which gets its own My.Forms default instances, and the modal windows that
''' open meanwhile (message boxes and file dialogs, made by Windows Forms itself) are answered.
''' </summary>
Friend Module Driver

    Sub OnNewThread(ByVal work As Action(Of My.MyProject.MyForms))
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    work(My.MyProject.Forms)
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each window In Application.OpenForms.Cast(Of Form).ToArray()
                        window.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Does action, answering each modal window that opens meanwhile.</summary>
    Sub Answering(ByVal answer As Action(Of Form), ByVal action As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each window In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Assembly Is GetType(Form).Assembly).ToArray()
                    answer(window)
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Answers a message box with OK.</summary>
    Sub PressOK(ByVal box As Form)
        box.Close()
    End Sub

    ''' <summary>Answers a file dialog: types path and presses its Save or Open button, or Cancel where path is Nothing.</summary>
    Function ChooseFile(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   If path Is Nothing Then
                       dialog.CancelButton.PerformClick()
                   Else
                       dialog.ActiveControl.Text = path
                       dialog.AcceptButton.PerformClick()
                   End If
               End Sub
    End Function

    ''' <summary>Lets the windows' timers tick until done, answering message boxes, each after see looks at it.</summary>
    Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal see As Action(Of Form) = Nothing)
        Dim limit = Date.Now.AddSeconds(30)
        Answering(Sub(box)
                      If see IsNot Nothing Then see(box)
                      PressOK(box)
                  End Sub,
                  Sub()
                      Do Until done()
                          Assert.True(Date.Now < limit, "timed out")
                          Application.DoEvents()
                          Threading.Thread.Sleep(10)
                      Loop
                  End Sub)
    End Sub
End Module
