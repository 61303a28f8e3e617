''' <summary>
''' Drives Form3's colour slots through its own controls and checks the settings the slots live in,
''' what the page shows and what lands on the clipboard. Recent colours live in RC settings and
''' pinned ones in PC settings. RCSender names the slot a menu acts on, as "3" or "P3". Ui.Started
''' resets settings only when it first loads Form1, so each test ends with
''' MySettings.Default.Reset() to hand the next test defaults.
''' </summary>
Public Class ColoursPageTests

    <Fact>
    Sub ClickingAFilledSlotShowsItsColourAndCopiesItWhenAsked()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   MySettings.Default.RC2 = "#FF8000"
                   MySettings.Default.PC1 = "#1E90FF"
                   MySettings.Default.CopyWhenClicked = True
                   Ui.Click(form3.RC2_Panel)
                   ' The code box shows hex without the sign, while the clipboard gets "#FF8000",
                   ' the default copy format with its sign.
                   Assert.Equal("FF8000", form3.CODE_HEX.Text)
                   Assert.Equal("#FF8000", Clipboard.GetText())
                   MySettings.Default.CTC = "RGB"
                   Ui.Click(form3.PC1_Panel)
                   ' With CTC set to "RGB" the click copies decimal channels: #1E90FF gives 0x1E =
                   ' 30, 0x90 = 144, 0xFF = 255.
                   Assert.Equal("30, 144, 255", form3.CODE_RGB.Text)
                   Assert.Equal("30, 144, 255", Clipboard.GetText())
                   ' RC5 was never filled, so clicking it leaves the last shown colour, 1E90FF, in
                   ' place.
                   Ui.Click(form3.RC5_Panel)
                   Assert.Equal("1E90FF", form3.CODE_HEX.Text)
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub TheSlotMenuPinsResetsAndLabelsTheRightClickedSlot()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   MySettings.Default.RC3 = "#1E90FF"
                   MySettings.Default.PC1 = "#FF8000"
                   form3.RCSender = "3"
                   Assert.Equal("3", form3.RCSender)
                   ' The pin item is found by its text; it puts RC3's colour into PC1 and moves
                   ' the old PC1 colour down to PC2.
                   form3.ContextMenu1.MenuItems.OfType(Of MenuItem)().ToList().ForEach(Sub(item) If item.Text = "Pin Colour" Then item.PerformClick())
                   Assert.Equal("#1E90FF", MySettings.Default.PC1)
                   Assert.Equal("#FF8000", MySettings.Default.PC2)
                   form3.MenuItem9.PerformClick()
                   form3.TextBox6.Text = "Sky"
                   Ui.Click(form3.Button1)
                   Assert.Equal("Sky", form3.ToolTip1.GetToolTip(form3.RC3_Panel))
                   ' MenuItem1 empties the slot: its setting becomes "" and its panel turns
                   ' Transparent.
                   form3.MenuItem1.PerformClick()
                   Assert.Equal("", MySettings.Default.RC3)
                   Assert.Equal(Color.Transparent, form3.RC3_Panel.BackColor)
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub SetColourTakesHexOrRgbAndIgnoresAMalformedEntry()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   form3.RCSender = "P3"
                   form3.MenuItem3.PerformClick()
                   Ui.Pump(250)
                   Assert.Equal("", MySettings.Default.PC3)
                   form3.TextBox1.Text = "#1E90FF"
                   Ui.Pump(250)
                   Assert.Equal("#1E90FF", MySettings.Default.PC3)
                   ' A hex entry also fills the channel boxes; TextBox4 holds green, 0x90 = 144.
                   Assert.Equal("144", form3.TextBox4.Text)
                   form3.TextBox3.Text = "255"
                   form3.TextBox4.Text = "128"
                   form3.TextBox5.Text = "0"
                   Ui.Pump(250)
                   ' Channels 255, 128, 0 in TextBox3 to TextBox5 give #FF8000, which Panel50
                   ' previews.
                   Assert.Equal("#FF8000", MySettings.Default.PC3)
                   Assert.Equal(Color.FromArgb(255, 128, 0), form3.Panel50.BackColor)
                   form3.TextBox3.Text = "300"
                   Ui.Pump(250)
                   form3.TextBox1.Text = "#12"
                   Ui.Pump(250)
                   ' Neither the out-of-range 300 nor the malformed "#12" changes PC3.
                   Assert.Equal("#FF8000", MySettings.Default.PC3)
                   Ui.Click(form3.Button4)
                   Assert.False(form3.Timer4.Enabled)
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub TheCopyButtonsCopyTheShownColourWithAndWithoutTheSign()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   form3.ShowColour(Color.FromArgb(244, 67, 54))
                   Ui.Click(form3.PictureBox44)
                   ' 244, 67, 54 is F4 43 36 in hex; PictureBox44 copies it with the sign until
                   ' CopyHEXSign is off.
                   Assert.Equal("#F44336", Clipboard.GetText())
                   MySettings.Default.CopyHEXSign = False
                   Ui.Click(form3.PictureBox44)
                   Assert.Equal("F44336", Clipboard.GetText())
                   Ui.Click(form3.PictureBox45)
                   Assert.Equal("244, 67, 54", Clipboard.GetText())
                   MySettings.Default.Reset()
               End Sub)
    End Sub
End Class
