''' <summary>
''' Runs whole grabs: a tray double-click, the hotkey or Form3's droppers open Form4, and a click
''' raised on it takes a colour from its still into the settings, Form3 and the clipboard. Swatch
''' puts a borderless 100 by 100 window at 100,100, so screen point 150,150 is its centre. With the
''' virtual screen at the origin, that point is also pixel 150,150 of Form4's still. Keys and the
''' wheel go through xdotool on the X server, while the mouse click is raised on the form directly.
''' </summary>
Public Class GrabTests

    ''' <summary>A window of a known colour on screen, for the grab to read.</summary>
    Private Shared Function Swatch(colour As Color) As Form
        Dim window As New Form With {.BackColor = colour, .FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual, .Bounds = New Rectangle(100, 100, 100, 100), .ShowInTaskbar = False}
        window.Show()
        ' The window must be painted before a grab starts, since Form4 copies the screen only
        ' once, as it loads.
        Ui.Pump(400)
        Return window
    End Function

    Private Shared Sub ClickOnSwatch(form4 As Form)
        ' The click is raised rather than made with the pointer, so the arguments' 150,150 is the
        ' pixel Form4 reads.
        Ui.Raise(form4, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 150, 150, 0))
    End Sub

    <Fact>
    Sub TrayDoubleClickGrabsTheColourUnderTheClickAndTheNextMovesItDown()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Dim window = Swatch(Color.FromArgb(30, 144, 255))
                   Ui.Handle(forms.Form1, "NotifyIcon1_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Cursor.Position = New Point(150, 150)
                   ' While the grab is open, Form1's preview follows the pointer, so after the
                   ' pump it already shows the swatch's colour.
                   Ui.Pump(300)
                   Assert.Equal("#1E90FF", forms.Form1.HEXCOLOUR)
                   ' ToArgb compares only the colour value; Color's own equality also weighs
                   ' whether a colour is named or known.
                   Assert.Equal(Color.FromArgb(30, 144, 255).ToArgb(), forms.Form1.BackColor.ToArgb())
                   ClickOnSwatch(forms.Form4)
                   Assert.Equal("#1E90FF", MySettings.Default.RC1)
                   Assert.Equal("#1E90FF", Clipboard.GetText())
                   Assert.Equal("1E90FF", forms.Form3.CODE_HEX.Text)
                   Assert.Equal(Color.FromArgb(30, 144, 255).ToArgb(), forms.Form3.RC1_Panel.BackColor.ToArgb())
                   Assert.False(forms.Form1.Visible)

                   window.BackColor = Color.FromArgb(255, 128, 0)
                   ' The pump puts the new colour on screen before the next grab takes its still.
                   Ui.Pump(300)
                   MySettings.Default.CTC = "RGB"
                   Ui.Handle(forms.Form1, "NotifyIcon1_MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   ClickOnSwatch(forms.Form4)
                   Assert.Equal("#FF8000", MySettings.Default.RC1)
                   ' The second grab moves RC1 into RC2, because Form4 shifts RC1 to RC7 down one
                   ' slot before writing RC1. With CTC "RGB" the clipboard gets channels rather
                   ' than hex.
                   Assert.Equal("#1E90FF", MySettings.Default.RC2)
                   Assert.Equal("255, 128, 0", Clipboard.GetText())
                   window.Close()
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub AltAndTheHotkeyStartAGrabAndEscapeEndsItWithNothingChanged()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Ui.Press("alt+c")
                   Assert.True(forms.Form4.Visible)
                   ' DropperSender "0" means the grab will add a recent colour rather than fill a
                   ' named slot.
                   Assert.Equal("0", forms.Form3.DropperSender)
                   Ui.Press("Escape")
                   Assert.False(Application.OpenForms.OfType(Of Form4)().Any())
                   Assert.Equal("", MySettings.Default.RC1)
                   ' Escape closes Form4 and leaves RC1 at its default, with Form3's Timer1 off
                   ' again.
                   Assert.False(forms.Form3.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub TheDropperAndSetColourDropperFillTheirSlots()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Dim window = Swatch(Color.FromArgb(30, 144, 255))
                   Ui.Click(forms.Form3.Dropper)
                   ClickOnSwatch(forms.Form4)
                   Assert.Equal("#1E90FF", MySettings.Default.RC1)
                   forms.Form3.RCSender = "P2"
                   ' With RCSender "P2", MenuItem2 starts a grab for that slot. Form4 then writes
                   ' only PC2, so RC2 stays empty.
                   Ui.Click(forms.Form3.MenuItem2)
                   ClickOnSwatch(forms.Form4)
                   Assert.Equal("#1E90FF", MySettings.Default.PC2)
                   Assert.Equal("", MySettings.Default.RC2)
                   window.Close()
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub TheWheelOverTheWindowAfterAGrabLeavesItOpen()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Dim failure As Exception = Nothing
                   ' Exceptions thrown in handlers run by the message loop go to
                   ' Application.ThreadException, not to Ui.Run's catch, so they are recorded
                   ' here.
                   Dim record As ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
                   AddHandler Application.ThreadException, record
                   forms.Form3.Show()
                   Dim window = Swatch(Color.FromArgb(30, 144, 255))
                   Ui.Press("alt+c")
                   ClickOnSwatch(forms.Form4)
                   Ui.Pump(300)
                   Dim middle = forms.Form3.PointToScreen(New Point(forms.Form3.Width \ 2, forms.Form3.Height \ 2))
                   ' xdotool moves the pointer to Form3's centre and turns the wheel down (button
                   ' 5) then up (button 4).
                   Process.Start("xdotool", $"mousemove {middle.X} {middle.Y} click 5 click 4").WaitForExit()
                   Ui.Pump(300)
                   RemoveHandler Application.ThreadException, record
                   Assert.Null(failure)
                   Assert.True(forms.Form3.Visible)
                   Assert.Equal("#1E90FF", MySettings.Default.RC1)
                   forms.Form3.Hide()
                   window.Close()
                   MySettings.Default.Reset()
               End Sub)
    End Sub
End Class
