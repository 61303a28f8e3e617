' Runs a tray-resident colour picker. Global keys are polled with timers rather than registered
' hot keys, and a small cursor-following form or a separate overlay is shown for picking. Settings
' are mirrored between My.Settings, the Form3 controls and a tagged text file under AppData. Load
' upgrades and reloads settings, reports usage when the network answers, syncs Form3 and starts an
' update check on a background worker. Timer2 acts on Escape or on Alt plus the hotkey character,
' and Timer3 re-arms it once those keys are released. FormClosing writes the settings file back.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class Form1

    ''' <summary>
    ''' GetAsyncKeyState returns nonzero when the key is down or was pressed since the previous
    ''' query, so the tick handlers treat any nonzero value as "pressed".
    ''' </summary>
    Private Declare Function GetKeyPress Lib "user32" Alias "GetAsyncKeyState" (ByVal key As Integer) As Integer
    ''' <summary>
    ''' Fills the Point passed by reference with the cursor position in screen coordinates; mousepos
    ''' is the buffer used for it.
    ''' </summary>
    <DllImport("User32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Shared Function GetCursorPos(ByRef lpPoint As Point) As Integer
    End Function

    Public TimerEnabled As Boolean 'Used to save status of 'pick colour from screen' timer
    ''' <summary>
    ''' SettingSender is not read or written anywhere in Form1.
    ''' </summary>
    Public SettingSender As Integer
    ''' <summary>
    ''' Refreshed by GetCursorPos in LocTimer_Tick and Form1_MouseMove, where LocTimer_Tick
    ''' positions the form from it.
    ''' </summary>
    Public mousepos As Point
    ''' <summary>
    ''' Latch that stops Timer2 from firing again on every tick while a key is still held; Timer2
    ''' sets it on a match and Timer3 clears it only after Alt, the hotkey and Escape are all up.
    ''' </summary>
    Public ControlActive As Boolean = False
    Public HEXCOLOUR As String
    Public RGBCOLOUR As String

    ''' <summary>
    ''' Becomes True on the first Shown event so only that first showing hides the form.
    ''' </summary>
    Private Loadup As Boolean = False
    Public UpdateURL As String
    ''' <summary>
    ''' Set by the update worker: True with UpdateURL holding the parsed link, or False with
    ''' UpdateURL set to "None".
    ''' </summary>
    Public UpdateAvailable As Boolean = False
    ''' <summary>
    ''' Parsed once in Form1_Load from My.Settings.HotKey_Chr; Timer2 and Timer3 poll this key.
    ''' </summary>
    Public HKChr As Keys
    Private Appdata As Object = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) 'Fix for win10 settings not working/saving

    'Used to store the size of Form3 which isn't accessible from Form2
    Public Form3Width As Integer = Form3.Size.Width
    ''' <summary>
    ''' Field initialisers run when Form1 is constructed, so these capture the default Form3
    ''' instance's size at that moment and are not updated if Form3 is resized later.
    ''' </summary>
    Public Form3Height As Integer = Form3.Size.Height

    ''' <summary>
    ''' Each pair of hex digits becomes one channel through Val on an "&amp;H" literal, for example
    ''' "#FF8000" gives "FF", "80" and "00", i.e. 255, 128 and 0. Only the first six digits after
    ''' removing "#" are read. The channels pass through String variables and are converted back to
    ''' numbers by FromArgb's Integer parameters.
    ''' </summary>
    Public Function ConvertToRgb(ByVal HexColor As String) As System.Drawing.Color
        'Converts hex colour value to rgb
        Dim Red As String
        Dim Green As String
        Dim Blue As String

        HexColor = Replace(HexColor, "#", "")

        Red = Val("&H" + Mid(HexColor, 1, 2))
        Green = Val("&H" + Mid(HexColor, 3, 2))
        Blue = Val("&H" + Mid(HexColor, 5, 2))

        Return Color.FromArgb(Red, Green, Blue)
    End Function

    ''' <summary>
    ''' Closing the form writes the current My.Settings values to the settings file so
    ''' SettingsLoader can restore them next start.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SettingsSaver()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' CallUpgrade is cleared straight after Upgrade, so values from the previous settings
        ' store are migrated only once per new settings store.
        If My.Settings.CallUpgrade = True Then
            My.Settings.Upgrade()
            My.Settings.CallUpgrade = False
        End If
        ' Runs before the Form3 sync below, so the file's values, when it loads, are the ones
        ' mirrored into the Form3 controls.
        SettingsLoader()
        ' Any error from here on, such as a failed ping, jumps to skip, so the usage reporting is
        ' abandoned but the UI setup still runs.
        On Error GoTo skip ' active users crashes with no connection AND no previous start month.

        'Check for data
        Dim Check1 As String
        Dim CurrentMonth As String
        Dim CurrentYear As String

        If My.Computer.Network.Ping("www.google.com") Then
            ' DownloadCount is a one-time flag, so the download counter page is requested at most
            ' once per settings store.
            If My.Settings.DownloadCount = False Then
                WebBrowser1.Navigate("https://stats.example/colourgrab/download") 'Increment download count
                My.Settings.DownloadCount = True
            End If

            ' Month is zero-padded so the key has a fixed "year-MM" form, e.g. month 3 gives year
            ' & "-03", and compares equal to the stored ActiveUser from earlier runs in the same
            ' month.
            CurrentMonth = Today.Month
            CurrentYear = Today.Year
            If CurrentMonth.Length = 1 Then
                CurrentMonth = "0" & CurrentMonth
            End If
            Check1 = CurrentYear & "-" & CurrentMonth

            'Increment user count
            If My.Settings.ActiveUser = "" Or Check1 <> My.Settings.ActiveUser Then
                ' Storing the key before navigating means the active-user page is requested once
                ' per calendar month, on the first start in that month.
                My.Settings.ActiveUser = Check1
                WebBrowser2.Navigate("https://stats.example/colourgrab/active") 'New Month? Increment active users
            End If
        End If

skip:
        ' Keeps the picker form small; LocTimer and MouseMove place it just beside the cursor.
        Me.Size = New Size(50, 50)

        'Set the correct form tray icon
        If My.Settings.TrayIcon = "black" Then
            NotifyIcon1.Icon = My.Resources.Drops_Dark
        ElseIf My.Settings.TrayIcon = "white" Then
            NotifyIcon1.Icon = My.Resources.Drops_White
        ElseIf My.Settings.TrayIcon = "coloursmall" Then
            NotifyIcon1.Icon = My.Resources.Drops_Coloured
        End If

        ' ScalingMultiplier is forced to 1 here, so the scaling branch further down selects
        ' "100%".
        My.Settings.ScalingMultiplier = 1
        ' KeysConverter turns the stored text into a Keys value, e.g. "C" gives Keys.C, which is
        ' what GetAsyncKeyState is polled with.
        HKChr = KeyFromString(My.Settings.HotKey_Chr)

        ' Form3.Timer1 starts off; the tray click, the hotkey and the tray double-click turn it
        ' on.
        Form3.Timer1.Enabled = False

        ' Laptop mode stops Timer2 and Timer3 polling, so the global hotkey does nothing until a
        ' tray click turns the timers back on.
        If My.Settings.LaptopMode = True Then
            Timer2.Enabled = False
            Timer3.Enabled = False
            Form3.MaterialCheckBox8.Checked = True
        End If

        ' Only "HEX" selects the HEX option; any other stored value, including empty, falls to the
        ' other radio button.
        If My.Settings.CTC = "HEX" Then
            Form3.MaterialRadioButton4.Checked = True
        Else
            Form3.MaterialRadioButton2.Checked = True
        End If

        'Load with theme
        If My.Settings.Theme = "light" Then
            Form3.MaterialRadioButton3.Checked = True
        Else
            Form3.MaterialRadioButton7.Checked = True
        End If
        ' Called after the theme radio button is set, presumably so the theme is applied from that
        ' selection.
        Form3.ThemeEngine()

        If My.Settings.TrayIcon = "black" Then
            Form3.MaterialRadioButton6.Checked = True
            NotifyIcon1.Icon = My.Resources.Drops_Dark
        ElseIf My.Settings.TrayIcon = "coloursmall" Then
            Form3.MaterialRadioButton1.Checked = True
            NotifyIcon1.Icon = My.Resources.Drops_Coloured
        ElseIf My.Settings.TrayIcon = "white" Then
            Form3.MaterialRadioButton5.Checked = True
            NotifyIcon1.Icon = My.Resources.Drops_White
        End If

        'Load the other settings
        Form3.TextBox2.Text = My.Settings.HotKey_Chr
        ' These settings are compared with the text "True", so each Else both unchecks the box and
        ' normalises the stored value to False.
        If My.Settings.LaunchAtStart = "True" Then
            Form3.MaterialCheckBox1.Checked = True
        Else
            My.Settings.LaunchAtStart = False
            Form3.MaterialCheckBox1.Checked = False
        End If

        If My.Settings.HideWhenCopied = "True" Then
            Form3.MaterialCheckBox2.Checked = True
        Else
            My.Settings.HideWhenCopied = False
            Form3.MaterialCheckBox2.Checked = False
        End If

        If My.Settings.RememberPosition = "True" Then
            Form3.MaterialCheckBox4.Checked = True
        Else
            My.Settings.RememberPosition = False
            Form3.MaterialCheckBox4.Checked = False
        End If

        If My.Settings.HotKey_Alt = "True" Then
            Form3.MaterialCheckBox5.Checked = True
        Else
            My.Settings.HotKey_Alt = False
            Form3.MaterialCheckBox5.Checked = False
        End If

        If My.Settings.MultiMonitor = "True" Then
            Form3.MaterialCheckBox6.Checked = True
        Else
            My.Settings.MultiMonitor = False
            Form3.MaterialCheckBox6.Checked = False
        End If

        If My.Settings.AlwaysOnTop = "True" Then
            Form3.MaterialCheckBox7.Checked = True
            Form3.TopMost = True
        Else
            Form3.MaterialCheckBox7.Checked = False
            Form3.TopMost = False
        End If

        If My.Settings.ShowAfterGrab = True Then
            Form3.MaterialCheckBox9.Checked = True
        End If

        If My.Settings.CopyWhenClicked = True Then
            Form3.MaterialCheckBox3.Checked = True
        End If
        If My.Settings.CopyHEXSign = True Then
            Form3.MaterialCheckBox10.Checked = True
        End If

        ' A multiplier not in this list leaves the ComboBox selection unchanged.
        If My.Settings.ScalingMultiplier = 1 Then
            Form3.ComboBox1.SelectedItem = "100%"
        ElseIf My.Settings.ScalingMultiplier = 1.25 Then
            Form3.ComboBox1.SelectedItem = "125%"
        ElseIf My.Settings.ScalingMultiplier = 1.5 Then
            Form3.ComboBox1.SelectedItem = "150%"
        ElseIf My.Settings.ScalingMultiplier = 1.75 Then
            Form3.ComboBox1.SelectedItem = "175%"
        ElseIf My.Settings.ScalingMultiplier = 2 Then
            Form3.ComboBox1.SelectedItem = "200%"
        End If

        'Multimonitor 

        Dim screenCount As Integer = System.Windows.Forms.Screen.AllScreens.Length

        ' The prompt appears only with more than one screen and while both flags are False. Either
        ' answer sets MultiMonitorPrompt, so the user is asked once. SettingsLoader runs the same
        ' check first, so this copy only fires when the loader did not reach it, for example in
        ' debug mode or when the settings file failed to parse.
        If screenCount > 1 Then
            If My.Settings.MultiMonitorPrompt = False And My.Settings.MultiMonitor = False Then
                'Prompt the user
                Dim msg As String
                Dim response As Integer
                msg = "ColourGrab has deteced multiple monitors. Do you wish to enable the multiple monitor interface?"
                Dim title As String = "Multiple Monitors Detected | ColourGrab"
                response = MessageBox.Show(msg, title, MessageBoxButtons.YesNo)
                If response = DialogResult.Yes Then ' User chose Yes.
                    My.Settings.MultiMonitor = True
                    My.Settings.MultiMonitorPrompt = True
                ElseIf response = DialogResult.No Then
                    MessageBox.Show("If you wish to enable the multiple monitor interface in the future, you may do so from within Settings.")
                    My.Settings.MultiMonitorPrompt = True
                End If
            End If
        End If


        'Check for updates
        BackgroundWorker1.RunWorkerAsync()
        ' Enabled after the Form3 controls and theme have been set up above.
        Form3.Timer3.Enabled = True

    End Sub

    ''' <summary>
    ''' Polls every tick while ControlActive is False: Escape cancels picking and Alt plus the
    ''' hotkey starts it. Either match sets ControlActive until Timer3 sees all keys released.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If ControlActive = False Then
            ' Escape hides the picker form and closes both overlays, then puts Form3.Timer1 back
            ' to the state saved when picking started.
            If GetKeyPress(Keys.Escape) <> 0 Then
                ControlActive = True
                Me.Hide()
                Form2.Close()
                Form4.Close()

                If TimerEnabled = True Then
                    Form3.Timer1.Enabled = True
                Else
                    Form3.Timer1.Enabled = False
                End If

                ' In laptop mode polling is switched off again after a cancel, matching its state
                ' at startup.
                If My.Settings.LaptopMode = True Then
                    Timer2.Enabled = False
                    Timer3.Enabled = False
                End If
            ElseIf GetKeyPress(Keys.Menu) And GetKeyPress(HKChr) Then
                ControlActive = True

                ' Remembers whether Form3.Timer1 was running before picking forces it on, so the
                ' Escape branch can restore it.
                If Form3.Timer1.Enabled = True Then
                    TimerEnabled = True
                Else
                    TimerEnabled = False
                End If
                Form3.Timer1.Enabled = True
                ' DropperSender "0" tells Form3 that this pick came from the hotkey, the same
                ' value the tray double-click uses.
                Form3.DropperSender = "0"
                Form4.Show()
                ' Multi-monitor mode uses Form2 as the topmost picking surface; otherwise the
                ' small cursor-following Form1 is shown.
                If My.Settings.MultiMonitor = True Then
                    Form2.Show()
                    Form2.BringToFront()
                    Form2.TopMost = True
                Else
                    Me.Show()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts a string into a strongly typed key type name
    ''' </summary>
    Public Function KeyFromString(ByVal theKey As String) As Keys
        ' ConvertFrom returns Object, and the return converts it to Keys.
        Dim converter As New KeysConverter()
        Return converter.ConvertFrom(theKey)
    End Function

    ''' <summary>
    ''' Clears the latch only when Alt, the hotkey and Escape all read zero, so a key still held
    ''' from the last action cannot retrigger Timer2.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        If GetKeyPress(Keys.Menu) = 0 And GetKeyPress(HKChr) = 0 And GetKeyPress(Keys.Escape) = 0 Then
            ControlActive = False
        End If
    End Sub

    ''' <summary>
    ''' Starts LocTimer so the shown form keeps following the cursor.
    ''' </summary>
    Private Sub MenuItem1_Click(sender As Object, e As EventArgs) Handles MenuItem1.Click
        LocTimer.Enabled = True
        Me.Show()
    End Sub

    ''' <summary>
    ''' Keeps the form 5 pixels right of and below the cursor, flipping to 50 pixels left or above
    ''' near an edge so it stays on screen.
    ''' </summary>
    Private Sub LocTimer_Tick(sender As Object, e As EventArgs) Handles LocTimer.Tick

        ' Width is the sum of all screen widths, which treats monitors as laid out side by side;
        ' height uses only the primary screen.
        Dim total As Integer = System.Windows.Forms.Screen.AllScreens.Sum(Function(eachScreen) eachScreen.Bounds.Width)

        Dim screenHeight As Integer
        screenHeight = Screen.PrimaryScreen.Bounds.Height

        GetCursorPos(mousepos)
        Dim xPixelDist As Integer = total - (mousepos.X)
        Dim yPixelDist As Integer = screenHeight - (mousepos.Y)

        ' Example: total width 1920 and cursor X 1900 give a distance of 20, which is within 50,
        ' so X becomes 1850; at X 1000 it would be 1005.
        If xPixelDist <= 50 Then
            Me.DesktopLocation = New Point(mousepos.X - 50, mousepos.Y + 5)
        Else
            Me.DesktopLocation = New Point(mousepos.X + 5, mousepos.Y + 5)
        End If
        ' The Y check runs second and keeps the X just chosen, e.g. height 1080 and cursor Y 1060
        ' give Y 1010.
        If yPixelDist <= 50 Then
            Me.DesktopLocation = New Point(Me.DesktopLocation.X, mousepos.Y - 50)
        Else
            Me.DesktopLocation = New Point(Me.DesktopLocation.X, mousepos.Y + 5)
        End If
    End Sub

    ''' <summary>
    ''' Same placement rule as LocTimer_Tick, here driven by mouse movement over the form and using
    ''' Cursor.Position instead of mousepos.
    ''' </summary>
    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        'Finds the screen dimensions
        Dim total As Integer = System.Windows.Forms.Screen.AllScreens.Sum(Function(eachScreen) eachScreen.Bounds.Width)
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

        ' Point.ToString gives text like "{X=300,Y=200}". Splitting on "{" and then "," leaves
        ' "X=300", and removing "X=" leaves "300".
        Dim stringPos As String = Cursor.Position.ToString

        Dim PosArray() As String = Split(stringPos, "{")
        Dim PosBar As String = PosArray(1)
        Dim xPos As String = PosBar.Split(",")(0)
        xPos = xPos.Replace("X=", "")

        ' Splitting the same text on "," gives "Y=200}", then cutting at "}" and removing "Y="
        ' leaves "200".
        Dim PosArrayY() As String = Split(stringPos, ",")
        Dim PosBarY As String = PosArrayY(1)
        Dim yPos As String = PosBarY.Split("}")(0)
        yPos = yPos.Replace("Y=", "")

        ' Only refreshes the shared mousepos field; the placement below uses the parsed xPos and
        ' yPos.
        GetCursorPos(mousepos)
        Dim xPixelDist As Integer = total - xPos
        Dim yPixelDist As Integer = screenHeight - yPos
        Dim xmove As Integer
        Dim ymove As Integer

        ' The string coordinates convert to numbers implicitly in this arithmetic, e.g. xPos "300"
        ' with plenty of room gives xmove 305.
        If xPixelDist <= 50 Then
            xmove = xPos - 50
        Else
            xmove = xPos + 5
        End If
        If yPixelDist <= 50 Then
            ymove = yPos - 50
        Else
            ymove = yPos + 5
        End If
        Me.DesktopLocation = New Point(xmove, ymove)
    End Sub

    ''' <summary>
    ''' The form is hidden on its first showing, so the app starts with only the tray icon visible.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Loadup = False Then
            Loadup = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Opens Form3 at the bottom-right of the primary working area unless it should remember its
    ''' position. Example: working area 1920x1040 and a 400x300 form give Left 1520 and Top 740.
    ''' </summary>
    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        'Calculates form position
        Dim formLeft As Integer = Screen.PrimaryScreen.WorkingArea.Width - Form3Width
        Dim formTop As Integer = Screen.PrimaryScreen.WorkingArea.Height - Form3Height

        'Shows form
        Form3.Show()
        ' Starts Form3.Timer1 whenever the settings window is opened from the tray.
        Form3.Timer1.Enabled = True
        Form3.WindowState = FormWindowState.Normal
        Form3.Timer1.Enabled = True
        ' Re-arms hotkey polling, except in laptop mode where the hotkey stays off.
        If My.Settings.LaptopMode = False Then
            Timer2.Enabled = True
            Timer3.Enabled = True
        End If

        'Resets form position
        If My.Settings.RememberPosition = False Then
            Form3.Location = New Point(formLeft, formTop)
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread started at the end of Form1_Load and leaves its result in
    ''' UpdateURL and UpdateAvailable.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Any failure, such as no network, a bad response or a missing tag, goes to skip and
        ' reports no update.
        On Error GoTo skip
        If My.Computer.Network.Ping("www.github.com") Then
            Dim persReq As System.Net.HttpWebRequest
            persReq = System.Net.HttpWebRequest.Create("https://updates.example/colourgrab/latest")
            Dim persResp As System.Net.HttpWebResponse
            persResp = persReq.GetResponse
            Dim strL As New System.IO.StreamReader(persResp.GetResponseStream)
            Dim strCgVer As String
            Dim strCgLastVer As String
            Dim Version As String
            ' The whole response body is consumed here, so the second ReadToEnd reads an empty
            ' remainder that is overwritten below.
            strCgVer = strL.ReadToEnd
            strCgLastVer = strL.ReadToEnd
            strL.Close()
            persResp.Close()
            Dim arr() As String = Split(strCgVer, "<cg>")
            Dim cgBar As String = arr(1)
            strCgLastVer = cgBar.Split("<")(0)
            ' The same segment, cut at the first space instead, is the version text shown in the
            ' balloon tip.
            Dim arr2() As String = Split(strCgVer, "<cg>")
            Dim cgBar2 As String = arr2(1)
            strCgVer = cgBar2.Split(" ")(0)
            Version = Application.ProductVersion
            ' The check is a substring test against ProductVersion, so any latest-version text
            ' that contains the running version counts as up to date.
            If strCgLastVer.Contains(Version) Then
                UpdateURL = "None"
                UpdateAvailable = False
            Else
                ' Fetches the page again to read the download link between "<cglink>" and the next
                ' "<" into UpdateURL.
                Dim linkReq As System.Net.HttpWebRequest
                linkReq = System.Net.HttpWebRequest.Create("https://updates.example/colourgrab/latest")
                Dim persResponse As Net.WebResponse
                persResponse = linkReq.GetResponse
                Dim str2 As New IO.StreamReader(persResponse.GetResponseStream)
                Dim strURL As String
                strURL = str2.ReadToEnd
                str2.Close()
                persResponse.Close()
                Dim arr3() As String = Split(strURL, "<cglink>")
                Dim linkBar As String = arr3(1)
                UpdateURL = linkBar.Split("<")(0)
                ' Makes the tray icon visible and shows the update notice for 500 milliseconds,
                ' which Windows may lengthen.
                NotifyIcon1.BalloonTipTitle = "Update Available"
                NotifyIcon1.BalloonTipText = "ColourGrab " + strCgVer + " is available for download. Click on the download button in the app settings window to download."
                NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                NotifyIcon1.Visible = True
                NotifyIcon1.ShowBalloonTip(500)
                UpdateAvailable = True
            End If
        End If
        ' Exits before the skip label so a successful check does not fall into the "no update"
        ' reset.
        Exit Sub

skip:
        ' Reached only through an error, and leaves the same state as a check that found no
        ' update.
        UpdateURL = "None"
        UpdateAvailable = False

    End Sub

    ''' <summary>
    ''' Writes each setting as a "&lt;Tag&gt;value&lt;/Tag&gt;" line into RichTextBox1 and saves it
    ''' to the settings file, which is the format SettingsLoader parses. In debug mode nothing is
    ''' written.
    ''' </summary>
    Public Sub SettingsSaver()
        If My.Settings.DebugMode = False Then
            Dim CG_HK_Chr As String
            Dim CG_HK_Alt As String
            Dim AOT As String
            Dim SIT As String
            Dim CWC As String
            Dim RP As String
            Dim DM As String
            Dim MultiMonitor As String
            Dim MultiMonitorPrompt As String
            ' RC and PC values are copied as stored strings, while the Boolean settings below
            ' become the literal text "True" or "False" that SettingsLoader compares against.
            Dim RC1s As String = My.Settings.RC1
            Dim RC2s As String = My.Settings.RC2
            Dim RC3s As String = My.Settings.RC3
            Dim RC4s As String = My.Settings.RC4
            Dim RC5s As String = My.Settings.RC5
            Dim RC6s As String = My.Settings.RC6
            Dim RC7s As String = My.Settings.RC7
            Dim RC8s As String = My.Settings.RC8
            Dim PC1s As String = My.Settings.PC1
            Dim PC2s As String = My.Settings.PC2
            Dim PC3s As String = My.Settings.PC3
            Dim PC4s As String = My.Settings.PC4
            Dim PC5s As String = My.Settings.PC5
            Dim PC6s As String = My.Settings.PC6
            Dim PC7s As String = My.Settings.PC7
            Dim PC8s As String = My.Settings.RC8
            If My.Settings.LaunchAtStart = True Then
                SIT = "True"
            Else
                SIT = "False"
            End If
            If My.Settings.HideWhenCopied = True Then
                CWC = "True"
            Else
                CWC = "False"
            End If
            If My.Settings.DarkMode = True Then
                DM = "False"
            Else
                DM = "False"
            End If
            Dim MyTheme As String = My.Settings.Theme
            Dim MyCTC = My.Settings.CTC
            If My.Settings.RememberPosition = True Then
                RP = "True"
            Else
                RP = "False"
            End If
            Dim TrayIconColour As String = My.Settings.TrayIcon
            If My.Settings.HotKey_Alt = True Then
                CG_HK_Alt = "True"
            Else
                CG_HK_Alt = "False"
            End If
            CG_HK_Chr = My.Settings.HotKey_Chr
            If My.Settings.MultiMonitor = True Then
                MultiMonitor = "True"
            Else
                MultiMonitor = "False"
            End If
            If My.Settings.MultiMonitorPrompt = True Then
                MultiMonitorPrompt = "True"
            Else
                MultiMonitorPrompt = "False"
            End If

            If My.Settings.AlwaysOnTop = True Then
                AOT = "True"
            Else
                AOT = "False"
            End If

            ' The text is built up one tag at a time; SettingsLoader reads tags by name, so their
            ' order in the file does not matter.
            RichTextBox1.Text = Nothing
            RichTextBox1.Text = "<RC1>" + RC1s + "</RC1>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RC2>" + RC2s + "</RC2>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RC3>" + RC3s + "</RC3>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RC4>" + RC4s + "</RC4>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RC5>" + RC5s + "</RC5>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RC6>" + RC6s + "</RC6>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RC7>" + RC7s + "</RC7>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<LaunchAtStart>" + SIT + "</LaunchAtStart>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<HideWhenCopied>" + CWC + "</HideWhenCopied>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<DarkMode>" + DM + "</DarkMode>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<Theme>" + MyTheme + "</Theme>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<CTC>" + MyCTC + "</CTC>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<RememberPosition>" + RP + "</RememberPosition>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<TrayIcon>" + TrayIconColour + "</TrayIcon>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<HotKey_Alt>" + CG_HK_Alt + "</HotKey_Alt>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<HotKey_Chr>" + CG_HK_Chr + "</HotKey_Chr>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<MultiMonitor>" + MultiMonitor + "</MultiMonitor>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<MultiMonitorPrompt>" + MultiMonitorPrompt + "</MultiMonitorPrompt>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<PC1>" + PC1s + "</PC1>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<PC2>" + PC2s + "</PC2>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<PC3>" + PC3s + "</PC3>" + vbNewLine
            RichTextBox1.Text = RichTextBox1.Text + "<PC4>" + PC4s + "</PC4>" + vbNewLine

            RichTextBox1.Text = RichTextBox1.Text + "<AOT>" + AOT + "</AOT>" + vbNewLine
            ' Directory.Exists returns Boolean, and comparing it with 0 is True when the folder is
            ' missing, so the folder is created before the save.
            If System.IO.Directory.Exists(Appdata + "\ColourGrab") = 0 Then
                System.IO.Directory.CreateDirectory(Appdata + "\ColourGrab")
            End If
            ' RichTextBox.SaveFile with only a path writes RTF, so the .txt file holds RTF that
            ' LoadFile reads back.
            RichTextBox1.SaveFile(Appdata + "\ColourGrab\settings.txt")
        End If
    End Sub
    ''' <summary>
    ''' Restores settings from the tagged file into My.Settings and the Form3 controls, asks the
    ''' multi-monitor question if needed, then saves My.Settings. Debug mode skips all of it.
    ''' </summary>
    Public Sub SettingsLoader()
        If My.Settings.DebugMode = False Then
            ' Any failure, such as a missing or unreadable file or a missing tag, jumps to the
            ' end. Every tag is parsed before anything is assigned, so a single missing tag leaves
            ' My.Settings untouched.
            On Error GoTo SkipToEnd
            If System.IO.Directory.Exists(Appdata + "\ColourGrab") = 0 Then
                System.IO.Directory.CreateDirectory(Appdata + "\ColourGrab")
            End If
            ' LoadFile with only a path expects RTF, matching what SettingsSaver writes; its plain
            ' Text is what the tags are searched in.
            RichTextBox1.LoadFile(Appdata + "\ColourGrab\settings.txt")

            Dim CG_RC1 As String
            Dim CG_RC2 As String
            Dim CG_RC3 As String
            Dim CG_RC4 As String
            Dim CG_RC5 As String
            Dim CG_RC6 As String
            Dim CG_RC7 As String
            Dim CG_PC1 As String
            Dim CG_PC2 As String
            Dim CG_PC3 As String
            Dim CG_PC4 As String
            Dim CG_HK_Alt As String
            Dim CG_HK_Chr As String
            Dim CG_SIT As String
            Dim CG_CWC As String
            Dim CG_DM As String
            Dim CG_AOT As String
            Dim CG_RP As String
            Dim CG_TI As String
            Dim CG_Theme As String
            Dim CG_CTC As String
            Dim MultiMonitor As String
            Dim MultiMonitorPrompt As String

            ' Each value is found by splitting on the opening tag, taking the part after the first
            ' occurrence and cutting at the next "<". For example "<Theme>light</Theme>" gives
            ' "light", and an empty "<RC1></RC1>" gives "".
            Dim LnArray() As String = Split(RichTextBox1.Text, "<RC1>")
            Dim LnBar As String = LnArray(1)
            CG_RC1 = LnBar.Split("<")(0)

            Dim LnArray2() As String = Split(RichTextBox1.Text, "<RC2>")
            Dim LnBar2 As String = LnArray2(1)
            CG_RC2 = LnBar2.Split("<")(0)

            Dim LnArray3() As String = Split(RichTextBox1.Text, "<RC3>")
            Dim LnBar3 As String = LnArray3(1)
            CG_RC3 = LnBar3.Split("<")(0)

            Dim LnArray4() As String = Split(RichTextBox1.Text, "<RC4>")
            Dim LnBar4 As String = LnArray4(1)
            CG_RC4 = LnBar4.Split("<")(0)

            Dim LnArray5() As String = Split(RichTextBox1.Text, "<RC5>")
            Dim LnBar5 As String = LnArray5(1)
            CG_RC5 = LnBar5.Split("<")(0)

            Dim LnArray6() As String = Split(RichTextBox1.Text, "<RC6>")
            Dim LnBar6 As String = LnArray6(1)
            CG_RC6 = LnBar6.Split("<")(0)

            Dim LnArray7() As String = Split(RichTextBox1.Text, "<RC7>")
            Dim LnBar7 As String = LnArray7(1)
            CG_RC7 = LnBar7.Split("<")(0)

            Dim LnArraySIT() As String = Split(RichTextBox1.Text, "<LaunchAtStart>")
            Dim LnBarSIT As String = LnArraySIT(1)
            CG_SIT = LnBarSIT.Split("<")(0)

            Dim LnArrayCWC() As String = Split(RichTextBox1.Text, "<HideWhenCopied>")
            Dim LnBarCWC As String = LnArrayCWC(1)
            CG_CWC = LnBarCWC.Split("<")(0)

            Dim LnArrayDM() As String = Split(RichTextBox1.Text, "<DarkMode>")
            Dim LnBarDM As String = LnArrayDM(1)
            CG_DM = LnBarDM.Split("<")(0)

            Dim LnArrayTHE() As String = Split(RichTextBox1.Text, "<Theme>")
            Dim LnBarTHE As String = LnArrayTHE(1)
            CG_Theme = LnBarTHE.Split("<")(0)

            Dim LnArrayCTC() As String = Split(RichTextBox1.Text, "<CTC>")
            Dim LnBarCTC As String = LnArrayCTC(1)
            CG_CTC = LnBarCTC.Split("<")(0)

            Dim LnArrayRP() As String = Split(RichTextBox1.Text, "<RememberPosition>")
            Dim LnBarRP As String = LnArrayRP(1)
            CG_RP = LnBarRP.Split("<")(0)

            Dim LnArrayTI() As String = Split(RichTextBox1.Text, "<TrayIcon>")
            Dim LnBarTI As String = LnArrayTI(1)
            CG_TI = LnBarTI.Split("<")(0)

            Dim LnArrayHKAlt() As String = Split(RichTextBox1.Text, "<HotKey_Alt>")
            Dim LnBarHKAlt As String = LnArrayHKAlt(1)
            CG_HK_Alt = LnBarHKAlt.Split("<")(0)

            Dim LnArrayHKChr() As String = Split(RichTextBox1.Text, "<HotKey_Chr>")
            Dim LnBarHKChr As String = LnArrayHKChr(1)
            CG_HK_Chr = LnBarHKChr.Split("<")(0)

            ' The search text includes the closing ">", so "<MultiMonitor>" does not match inside
            ' "<MultiMonitorPrompt>".
            Dim LnArrayMultiMon() As String = Split(RichTextBox1.Text, "<MultiMonitor>")
            Dim LnBarMultiMon As String = LnArrayMultiMon(1)
            MultiMonitor = LnBarMultiMon.Split("<")(0)

            Dim LnArrayMultiMonPrompt() As String = Split(RichTextBox1.Text, "<MultiMonitorPrompt>")
            Dim LnBarMultiMonPrompt As String = LnArrayMultiMonPrompt(1)
            MultiMonitorPrompt = LnBarMultiMonPrompt.Split("<")(0)

            Dim PCArray() As String = Split(RichTextBox1.Text, "<PC1>")
            Dim PCBar As String = PCArray(1)
            CG_PC1 = PCBar.Split("<")(0)

            Dim PCArray2() As String = Split(RichTextBox1.Text, "<PC2>")
            Dim PCBar2 As String = PCArray2(1)
            CG_PC2 = PCBar2.Split("<")(0)

            Dim PCArray3() As String = Split(RichTextBox1.Text, "<PC3>")
            Dim PCBar3 As String = PCArray3(1)
            CG_PC3 = PCBar3.Split("<")(0)

            Dim PCArray4() As String = Split(RichTextBox1.Text, "<PC4>")
            Dim PCBar4 As String = PCArray4(1)
            CG_PC4 = PCBar4.Split("<")(0)

            Dim LnArrayAOT() As String = Split(RichTextBox1.Text, "<AOT>")
            Dim LnBarAOT As String = LnArrayAOT(1)
            CG_AOT = LnBarAOT.Split("<")(0)

            ' All assignments come after all the parsing above, so they run only if every tag was
            ' found.
            My.Settings.RC1 = CG_RC1
            My.Settings.RC2 = CG_RC2
            My.Settings.RC3 = CG_RC3
            My.Settings.RC4 = CG_RC4
            My.Settings.RC5 = CG_RC5
            My.Settings.RC6 = CG_RC6
            My.Settings.RC7 = CG_RC7
            My.Settings.PC1 = CG_PC1
            My.Settings.PC2 = CG_PC2
            My.Settings.PC3 = CG_PC3
            My.Settings.PC4 = CG_PC4
            My.Settings.Theme = CG_Theme
            My.Settings.CTC = CG_CTC
            ' Syncs the copy-format radio buttons here too, so they match the loaded value before
            ' Form1_Load repeats the sync.
            If My.Settings.CTC = "HEX" Then
                Form3.MaterialRadioButton4.Checked = True
            Else
                Form3.MaterialRadioButton2.Checked = True
            End If
            My.Settings.TrayIcon = CG_TI
            If My.Settings.TrayIcon = "black" Then
                Form3.MaterialRadioButton6.Checked = True
            ElseIf My.Settings.TrayIcon = "coloursmall" Then
                Form3.MaterialRadioButton1.Checked = True
            ElseIf My.Settings.TrayIcon = "white" Then
                Form3.MaterialRadioButton5.Checked = True
            End If


            My.Settings.HotKey_Chr = CG_HK_Chr
            Form3.TextBox2.Text = My.Settings.HotKey_Chr

            ' Only the exact text "True" turns a flag on; anything else, including an empty value,
            ' turns it off and unchecks the matching box.
            If CG_SIT = "True" Then
                My.Settings.LaunchAtStart = True
                Form3.MaterialCheckBox1.Checked = True
            Else
                My.Settings.LaunchAtStart = False
                Form3.MaterialCheckBox1.Checked = False
            End If

            If CG_CWC = "True" Then
                My.Settings.HideWhenCopied = True
                Form3.MaterialCheckBox2.Checked = True
            Else
                My.Settings.HideWhenCopied = False
                Form3.MaterialCheckBox2.Checked = False
            End If

            If CG_RP = "True" Then
                My.Settings.RememberPosition = True
                Form3.MaterialCheckBox4.Checked = True
            Else
                My.Settings.RememberPosition = False
                Form3.MaterialCheckBox4.Checked = False
            End If

            If CG_HK_Alt = "True" Then
                My.Settings.HotKey_Alt = True
                Form3.MaterialCheckBox5.Checked = True
            Else
                My.Settings.HotKey_Alt = False
                Form3.MaterialCheckBox5.Checked = False
            End If

            If MultiMonitor = "True" Then
                My.Settings.MultiMonitor = True
                Form3.MaterialCheckBox6.Checked = True
            Else
                My.Settings.MultiMonitor = False
                Form3.MaterialCheckBox6.Checked = False
            End If

            If MultiMonitorPrompt = "True" Then
                My.Settings.MultiMonitorPrompt = True
            Else
                My.Settings.MultiMonitorPrompt = False
            End If

            If CG_AOT = "True" Then
                My.Settings.AlwaysOnTop = True
                Form3.MaterialCheckBox7.Checked = True
                Form3.TopMost = True
            Else
                My.Settings.AlwaysOnTop = False
                Form3.MaterialCheckBox7.Checked = False
                Form3.TopMost = False
            End If

            'Multimonitors
            Dim screenCount As Integer = System.Windows.Forms.Screen.AllScreens.Length

            ' Runs after MultiMonitor and MultiMonitorPrompt are loaded, so a stored answer
            ' suppresses the question. Whatever is answered here is included in the Save below.
            If screenCount > 1 Then
                If My.Settings.MultiMonitorPrompt = False And My.Settings.MultiMonitor = False Then
                    'Prompt the user.
                    Dim msg As String
                    Dim response As Integer
                    msg = "ColourGrab has deteced multiple monitors. Do you wish to enable the multiple monitor interface?"
                    Dim title As String = "Multiple Monitors Detected | ColourGrab"
                    response = MessageBox.Show(msg, title, MessageBoxButtons.YesNo)
                    If response = DialogResult.Yes Then ' User chose Yes.
                        My.Settings.MultiMonitor = True
                        My.Settings.MultiMonitorPrompt = True
                    ElseIf response = DialogResult.No Then
                        MessageBox.Show("If you wish to enable the multiple monitor interface in the future, you may do so from within Settings.")
                        My.Settings.MultiMonitorPrompt = True
                    End If
                End If
            End If

            ' Persists the values just loaded, plus any prompt answer, into My.Settings.
            My.Settings.Save()
        End If
SkipToEnd:
    End Sub

    ''' <summary>
    ''' Starts a pick straight from the tray: hides the settings window, shows Form4 and the picking
    ''' surface, and turns on the timers so Escape can cancel.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Form3.DropperSender = "0"
        Form3.Hide()
        Form4.Show()
        Form3.Timer1.Enabled = True
        ' Unlike the single click, this turns on Timer2 and Timer3 even in laptop mode, and the
        ' Escape branch turns them off again.
        Timer2.Enabled = True
        Timer3.Enabled = True
        If My.Settings.MultiMonitor = True Then
            Form2.Show()
            Form2.BringToFront()
            Form2.TopMost = True
        Else
            Me.Show()
        End If
    End Sub
End Class
