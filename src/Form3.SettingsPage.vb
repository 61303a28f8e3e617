Imports Microsoft.Win32

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each check box keeps its setting at once: MaterialCheckBox1 to 10 in the order Form1_Load
    ''' reads them below, with what each one governs.
    ''' </summary>
    Private Sub MaterialCheckBox_Click(sender As Object, e As EventArgs) Handles MaterialCheckBox1.Click, MaterialCheckBox2.Click, MaterialCheckBox3.Click, MaterialCheckBox4.Click, MaterialCheckBox5.Click, MaterialCheckBox6.Click, MaterialCheckBox7.Click, MaterialCheckBox8.Click, MaterialCheckBox9.Click, MaterialCheckBox10.Click
        Dim settingNames() As String = {"LaunchAtStart", "HideWhenCopied", "CopyWhenClicked", "RememberPosition", "HotKey_Alt", "MultiMonitor", "AlwaysOnTop", "LaptopMode", "ShowAfterGrab", "CopyHEXSign"}
        My.Settings(settingNames(CInt(sender.Name.Replace("MaterialCheckBox", "")) - 1)) = sender.Checked
        If sender Is MaterialCheckBox1 Then
            LaunchAtStart(sender.Checked)
        ElseIf sender Is MaterialCheckBox7 Then
            Me.TopMost = sender.Checked
        ElseIf sender Is MaterialCheckBox8 Then
            Form1.Timer2.Enabled = Not sender.Checked
            Form1.Timer3.Enabled = Not sender.Checked
        End If
    End Sub

    ''' <summary>
    ''' The program's entry in the current user's Run key is written or removed.
    ''' </summary>
    Private Sub LaunchAtStart(launch As Boolean)
        Dim run As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
        If launch Then
            run.SetValue("ColourDock", Application.ExecutablePath)
        Else
            run.DeleteValue("ColourDock", False)
        End If
        run.Close()
    End Sub

    Private Sub MaterialRadioButton_Click(sender As Object, e As EventArgs) Handles MaterialRadioButton1.Click, MaterialRadioButton2.Click, MaterialRadioButton3.Click, MaterialRadioButton4.Click, MaterialRadioButton5.Click, MaterialRadioButton6.Click, MaterialRadioButton7.Click
        If sender Is MaterialRadioButton4 Then
            My.Settings.CTC = "HEX"
        ElseIf sender Is MaterialRadioButton2 Then
            My.Settings.CTC = "RGB"
        ElseIf sender Is MaterialRadioButton3 Or sender Is MaterialRadioButton7 Then
            My.Settings.Theme = If(sender Is MaterialRadioButton3, "light", "dark")
            ThemeEngine()
        ElseIf sender Is MaterialRadioButton1 Then
            My.Settings.TrayIcon = "coloursmall"
            Form1.NotifyIcon1.Icon = My.Resources.Drops_Coloured
        ElseIf sender Is MaterialRadioButton6 Then
            My.Settings.TrayIcon = "black"
            Form1.NotifyIcon1.Icon = My.Resources.Drops_Dark
        Else
            My.Settings.TrayIcon = "white"
            Form1.NotifyIcon1.Icon = My.Resources.Drops_White
        End If
    End Sub

    ''' <summary>
    ''' SAVE HOTKEY: the new key starts a grab from now on. A key name that is not one changes nothing.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        On Error GoTo skip
        Form1.HKChr = Form1.KeyFromString(TextBox2.Text.ToUpper())
        My.Settings.HotKey_Chr = TextBox2.Text.ToUpper()
skip:
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        My.Settings.ScalingMultiplier = Val(ComboBox1.SelectedItem) / 100
    End Sub

    ''' <summary>
    ''' Reset all settings asks on Panel38; YES resets every setting, the colours included, and the
    ''' pages show the defaults.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Panel38.BringToFront()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        My.Settings.Reset()
        Form1.SettingsSaver()
        Form1.SettingsLoader()
        LaunchAtStart(False)
        MaterialRadioButton3.Checked = True
        ThemeEngine()
        MaterialCheckBox3.Checked = My.Settings.CopyWhenClicked
        MaterialCheckBox8.Checked = My.Settings.LaptopMode
        MaterialCheckBox9.Checked = My.Settings.ShowAfterGrab
        MaterialCheckBox10.Checked = My.Settings.CopyHEXSign
        ComboBox1.SelectedItem = "100%"
        Form1.NotifyIcon1.Icon = My.Resources.Drops_Coloured
        Form1.HKChr = Form1.KeyFromString(My.Settings.HotKey_Chr)
        Form1.Timer2.Enabled = True
        Form1.Timer3.Enabled = True
        ShowColours()
        Panel38.SendToBack()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Panel38.SendToBack()
    End Sub

    ''' <summary>
    ''' Reset saved colours: YES on Panel23 empties every recent and pinned slot.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        For Each kind As String In {"RC", "PC"}
            For i As Integer = 1 To 8
                My.Settings(kind & i) = ""
            Next
        Next
        ShowColours()
        Panel23.SendToBack()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Panel23.SendToBack()
    End Sub

    ''' <summary>
    ''' Links open in the browser through Process.Start. Mono's shell-open of an address fails here
    ''' even with xdg-open on the PATH, so the freedesktop opener is started by name.
    ''' </summary>
    Private Sub OpenAddress(address As String)
        Process.Start("xdg-open", address)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        OpenAddress("https://support.example/colourgrab")
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Panel5.BringToFront()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        OpenAddress("https://donate.example/colourgrab")
        Panel5.SendToBack()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Panel5.SendToBack()
    End Sub

    ''' <summary>
    ''' Download Update shows once Form1's background check has found one; Timer3 is started with
    ''' that check in Form1_Load.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        PictureBox33.Visible = Form1.UpdateAvailable
    End Sub

    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        OpenAddress(Form1.UpdateURL)
    End Sub
End Class
