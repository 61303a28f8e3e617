''' <summary>
''' Runs test code on one thread with a message loop, where the program's forms live, as they do
''' in the program.
''' </summary>
Module Ui
    Private host As Control

    Sub Run(work As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             host = New Control()
                                             host.CreateControl()
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            work()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the forms handle their pending events and timers for a while.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The program as My.MyApplication starts it: Form1 loaded, hidden in the tray.</summary>
    Function Started() As MyProject.MyForms
        If Not MyProject.Forms.Form1.Visible AndAlso Not loaded Then
            MySettings.Default.Reset()
            MyProject.Forms.Form1.Show()
            Pump(300)
            loaded = True
        End If
        Return MyProject.Forms
    End Function
    Private loaded As Boolean
End Module
