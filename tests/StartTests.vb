''' <summary>
''' Checks the program as Ui.Started leaves it and that settings survive a round trip. One test goes
''' through Form1's SettingsSaver and SettingsLoader, and one through MySettings Save and Reload.
''' Another calls MaterialColours directly with the hue named in MCSender.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Form1LoadsOnDefaultSettingsWithItsTrayIcon()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Assert.False(forms.Form1.Visible)
                   Assert.NotNull(forms.Form1.NotifyIcon1.Icon)
                   Assert.Equal(Keys.C, forms.Form1.HKChr)
                   ' MaterialRadioButton3 is the light theme's button, which is checked by
                   ' default.
                   Assert.True(forms.Form3.MaterialRadioButton3.Checked)
               End Sub)
    End Sub

    <Fact>
    Sub SettingsSavedBySettingsSaverAreReadBackBySettingsLoader()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   MySettings.Default.RC2 = "#1E90FF"
                   MySettings.Default.Theme = "dark"
                   MySettings.Default.TrayIcon = "black"
                   forms.Form1.SettingsSaver()
                   ' The values change after saving, so the asserts pass only if SettingsLoader
                   ' reads the saved ones back. The saved TrayIcon "black" shows up as
                   ' MaterialRadioButton6 checked.
                   MySettings.Default.RC2 = ""
                   MySettings.Default.Theme = "light"
                   forms.Form1.SettingsLoader()
                   Assert.Equal("#1E90FF", MySettings.Default.RC2)
                   Assert.Equal("dark", MySettings.Default.Theme)
                   Assert.True(forms.Form3.MaterialRadioButton6.Checked)
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub SettingsAndTheirDefaultsSurviveARestart()
        Ui.Run(Sub()
                   Ui.Started()
                   MySettings.Default.Theme = "dark"
                   MySettings.Default.Save()
                   MySettings.Default.Reload()
                   Assert.Equal("dark", MySettings.Default.Theme)
                   ' HotKey_Chr was never set, so "C" here shows that a default also survives Save
                   ' and Reload.
                   Assert.Equal("C", MySettings.Default.HotKey_Chr)
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub MaterialColoursShowsTheChosenHue()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   form3.MCSender = "red"
                   form3.MaterialColours()
                   Assert.Equal("Red", form3.Label55.Text)
                   ' MCSender "red" gives the same title and 500 swatch as clicking PictureBox8.
                   Assert.Equal(Color.FromArgb(244, 67, 54), form3.MC500.BackColor)
               End Sub)
    End Sub
End Class
