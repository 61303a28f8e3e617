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

    ''' <summary>The program as My.MyApplication starts it: Form1 loaded on default settings, hidden in the tray.</summary>
    Function Started() As MyProject.MyForms
        If MyProject.Forms.Form1 IsNot loaded Then
            MySettings.Default.Reset()
            IO.File.Delete(SettingsFile)
            loaded = MyProject.Forms.Form1
            loaded.Show()
            Pump(300)
        End If
        Return MyProject.Forms
    End Function
    Private loaded As Form1

    ReadOnly Property SettingsFile As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/ColourGrab/settings.txt"
        End Get
    End Property

    ''' <summary>Raises a control's event as the user's mouse would, through its On... method.</summary>
    Sub Raise(target As Object, eventName As String, Optional args As EventArgs = Nothing)
        If args Is Nothing Then args = If(eventName.StartsWith("Mouse") AndAlso eventName <> "MouseEnter" AndAlso eventName <> "MouseLeave", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0), EventArgs.Empty)
        target.GetType().GetMethod("On" & eventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Holds keys down on the X server for a while, as Form1's key polling needs, then lets go.</summary>
    Sub Press(keys As String)
        For Each action As String In {"keydown", "keyup"}
            Process.Start("xdotool", action & " " & keys).WaitForExit()
            Pump(300)
        Next
    End Sub

    Sub Click(target As Object)
        Raise(target, "Click")
    End Sub

    ''' <summary>Calls one of a form's own handlers, for events a test cannot raise on the control.</summary>
    Sub Handle(form As Object, handler As String, args As EventArgs)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, args})
    End Sub
End Module
