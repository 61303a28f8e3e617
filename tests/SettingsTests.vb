''' <summary>
''' Checks that Form3's settings pages store each choice and apply what it governs: the checkboxes,
''' radio buttons, hotkey, both resets and the links. Browsed runs an action with stubs/browser
''' first on PATH and BROWSER_LOG naming a log file. It returns the log's text, which the tests
''' compare with the expected link. Several tests end by clicking Button8, which, as
''' BothResetsAskAndThenReset shows, returns settings such as the theme to their defaults.
''' </summary>
Public Class SettingsTests

    Private Shared Function Browsed(action As Action) As String
        ' GetTempFileName makes an empty file, so an empty log means no link has been opened yet.
        Dim log As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        ' stubs/browser is found four folders above the test assembly's folder. It goes first on
        ' PATH, so it is found before any other program of the same name.
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(SettingsTests).Assembly.Location), "../../../../stubs/browser")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        action()
        ' The link may open after the click returns, so the log is polled up to 50 times, 100 ms
        ' apart, five seconds in all. If the log stays empty, "" is returned.
        For i As Integer = 1 To 50
            If IO.File.ReadAllText(log) <> "" Then Exit For
            Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(log).Trim()
    End Function

    <Fact>
    Sub CheckBoxesKeepTheirSettingAndWhatItGoverns()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Ui.Click(forms.Form3.MaterialCheckBox7)
                   Assert.True(MySettings.Default.AlwaysOnTop)
                   Assert.True(forms.Form3.TopMost)
                   Ui.Click(forms.Form3.MaterialCheckBox8)
                   Assert.True(MySettings.Default.LaptopMode)
                   ' LaptopMode turns Form1's Timer2 off, as Form4 also does after each grab while
                   ' it is set.
                   Assert.False(forms.Form1.Timer2.Enabled)
                   Ui.Click(forms.Form3.MaterialCheckBox1)
                   ' The first click of MaterialCheckBox1 adds a ColourDock value under the user's
                   ' Run key. The second removes it and clears LaunchAtStart.
                   Dim run = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
                   Assert.NotNull(run.GetValue("ColourDock"))
                   Ui.Click(forms.Form3.MaterialCheckBox1)
                   Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("ColourDock"))
                   Assert.False(MySettings.Default.LaunchAtStart)
                   Ui.Click(forms.Form3.Button8)
               End Sub)
    End Sub

    <Fact>
    Sub EveryToggleShowsInsideItsSettingsPage()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   ' Form3 is shown so its layout and screen positions are real.
                   forms.Form3.Show()
                   Ui.Pump(200)
                   For Each page As Panel In {forms.Form3.Settings_General, forms.Form3.Settings_Theme, forms.Form3.Settings_Copy, forms.Form3.Settings_Icon, forms.Form3.Settings_Hotkey}
                       Dim toggles = New List(Of Control)
                       ' Breadth-first walk over every control under the page, nested panels
                       ' included, collecting the Material toggles.
                       Dim open As New Queue(Of Control)({page})
                       While open.Count > 0
                           For Each child As Control In open.Dequeue().Controls
                               open.Enqueue(child)
                               If TypeOf child Is MaterialSkin.Controls.MaterialCheckBox OrElse TypeOf child Is MaterialSkin.Controls.MaterialRadioButton Then toggles.Add(child)
                           Next
                       End While
                       Assert.NotEmpty(toggles)
                       For Each toggle In toggles
                           Dim inside = toggle.Parent.RectangleToScreen(toggle.Parent.ClientRectangle)
                           ' Each toggle's right edge, in screen coordinates, must lie inside both
                           ' its parent's and its page's client area. The toggle's name is the
                           ' failure message.
                           Assert.True(toggle.RectangleToScreen(toggle.ClientRectangle).Right <= Math.Min(inside.Right, page.RectangleToScreen(page.ClientRectangle).Right), toggle.Name)
                       Next
                   Next
                   forms.Form3.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub RadioButtonsSetTheCopyFormatThemeAndTrayIcon()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Ui.Click(forms.Form3.MaterialRadioButton7)
                   Assert.Equal("dark", MySettings.Default.Theme)
                   ' The dark theme also recolours Form3, here Panel_COLOURS to 42, 43, 43.
                   Assert.Equal(Color.FromArgb(42, 43, 43), forms.Form3.Panel_COLOURS.BackColor)
                   Ui.Click(forms.Form3.MaterialRadioButton2)
                   Assert.Equal("RGB", MySettings.Default.CTC)
                   Ui.Click(forms.Form3.MaterialRadioButton6)
                   Assert.Equal("black", MySettings.Default.TrayIcon)
                   Ui.Click(forms.Form3.Button8)
               End Sub)
    End Sub

    <Fact>
    Sub ANewHotkeyStartsAGrabAndTheOldOneNoLongerDoes()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   forms.Form3.TextBox2.Text = "g"
                   Ui.Click(forms.Form3.Button6)
                   ' The hotkey letter is stored upper case, so "g" becomes "G".
                   Assert.Equal("G", MySettings.Default.HotKey_Chr)
                   For Each key In {"alt+c", "alt+g"}
                       Ui.Press(key)
                       ' Only the new hotkey opens Form4: alt+c leaves none open and alt+g opens
                       ' one, which Escape then closes.
                       Assert.Equal(key = "alt+g", Application.OpenForms.OfType(Of Form4)().Any())
                   Next
                   Ui.Press("Escape")
                   Ui.Click(forms.Form3.Button8)
               End Sub)
    End Sub

    <Fact>
    Sub BothResetsAskAndThenReset()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   MySettings.Default.RC1 = "#1E90FF"
                   MySettings.Default.PC8 = "#FF8000"
                   Ui.Click(forms.Form3.Button2)
                   ' Button2 clears recent and pinned slots alike.
                   Assert.Equal("", MySettings.Default.RC1)
                   Assert.Equal("", MySettings.Default.PC8)
                   Ui.Click(forms.Form3.MaterialRadioButton7)
                   Ui.Click(forms.Form3.PictureBox3)
                   ' PictureBox3 brings Panel38 to the front of Form3's controls, index 0 in the
                   ' z-order. Button8 then moves it back while resetting the theme to light.
                   Assert.Equal(0, forms.Form3.Controls.GetChildIndex(forms.Form3.Panel38))
                   Ui.Click(forms.Form3.Button8)
                   Assert.Equal("light", MySettings.Default.Theme)
                   Assert.True(forms.Form3.MaterialRadioButton3.Checked)
                   Assert.NotEqual(0, forms.Form3.Controls.GetChildIndex(forms.Form3.Panel38))
               End Sub)
    End Sub

    <Fact>
    Sub LinksAndTheUpdateButtonReachTheBrowser()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Assert.Equal("https://support.example/colourgrab", Browsed(Sub() Ui.Click(forms.Form3.PictureBox4)))
                   ' Label13 is clicked before Button12, whose click opens the donate link.
                   Ui.Click(forms.Form3.Label13)
                   Assert.Equal("https://donate.example/colourgrab", Browsed(Sub() Ui.Click(forms.Form3.Button12)))
                   forms.Form3.Show()
                   forms.Form1.UpdateAvailable = True
                   forms.Form1.UpdateURL = "https://updates.example/colourgrab/3.2.0"
                   ' The handler is called directly, so Form3 shows PictureBox33 for the update
                   ' set on Form1 without waiting for Timer3.
                   Ui.Handle(forms.Form3, "Timer3_Tick", EventArgs.Empty)
                   Assert.True(forms.Form3.PictureBox33.Visible)
                   Assert.Equal("https://updates.example/colourgrab/3.2.0", Browsed(Sub() Ui.Click(forms.Form3.PictureBox33)))
                   forms.Form1.UpdateAvailable = False
                   forms.Form3.Hide()
               End Sub)
    End Sub
End Class
