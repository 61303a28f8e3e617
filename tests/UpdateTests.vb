Public Class UpdateTests

    ''' <summary>Form1's update check against stubs/update-server serving a version (none: not running).</summary>
    Private Shared Sub Check(form1 As Form1, version As String)
        ' Form1_Load's own check must be over first: it would answer from the same server, from another thread.
        While form1.BackgroundWorker1.IsBusy
            Ui.Pump(50)
        End While
        Dim server As Process = Nothing
        If version IsNot Nothing Then
            Dim exe As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(UpdateTests).Assembly.Location), "../../../../stubs/update-server/bin/Debug/net48/UpdateServer.exe")
            server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & version & " https://updates.example/colourgrab/ColourDock-" & version & ".zip") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            server.StandardOutput.ReadLine()
        End If
        Ui.Handle(form1, "BackgroundWorker1_DoWork", New ComponentModel.DoWorkEventArgs(Nothing))
        If server IsNot Nothing Then server.Kill()
    End Sub

    <Fact>
    Sub ANewerVersionOnTheServerShowsTheDownloadButton()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Assert.Equal("3.1.1", CType(Attribute.GetCustomAttribute(GetType(Form1).Assembly, GetType(Reflection.AssemblyInformationalVersionAttribute)), Reflection.AssemblyInformationalVersionAttribute).InformationalVersion)
                   Check(forms.Form1, "3.2.0")
                   Assert.True(forms.Form1.UpdateAvailable)
                   Assert.Equal("https://updates.example/colourgrab/ColourDock-3.2.0.zip", forms.Form1.UpdateURL)
                   ' Under the test host, Application.ProductVersion is the host's own version.
                   Check(forms.Form1, Application.ProductVersion)
                   Assert.False(forms.Form1.UpdateAvailable)
                   Check(forms.Form1, Nothing)
                   Assert.False(forms.Form1.UpdateAvailable)
               End Sub)
    End Sub
End Class
