''' <summary>
''' Tests that drive Form3's tab bar, sub-pages, back buttons, hover colours, minimize-to-tray and
''' exit, each inside Ui.Run on forms from Ui.Started, by clicking controls or raising their events
''' through the Ui helpers. Which page shows is judged by OnTop's z-order check rather than by
''' Visible, since the pages are panels stacked at the same spot. MySettings.Default.Theme is shared
''' state: the hover test changes it and the exit test reads the saved settings file.
''' </summary>
Public Class WindowTests

    Private Shared Function OnTop(page As Control) As Boolean
        ' WinForms puts child index 0 at the front, so the page is on top when its index is the
        ' lowest among panels at its location; e.g. the page at index 1 and another panel at index
        ' 4 give a minimum of 1, so true.
        Return page.Parent.Controls.GetChildIndex(page) = page.Parent.Controls.OfType(Of Panel)().Where(Function(p) p.Location = page.Location).Min(Function(p) page.Parent.Controls.GetChildIndex(p))
    End Function

    <Fact>
    Sub EachTabShowsItsPageWithTitleAndSelector()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   For Each entry As Control In {form3.BottomLabel_Palettes, form3.BottomButton_More, form3.BottomLabel_Colours}
                       Ui.Click(entry)
                       ' A label sits inside its tab button, so the selector position and the text
                       ' colour are checked on the parent; Controls(0) is the button's first
                       ' child.
                       Dim button As Control = If(TypeOf entry Is Label, entry.Parent, entry)
                       Assert.Equal(button.Left, form3.ButtonSelector.Left)
                       Assert.Equal(Color.Black, button.Controls(0).ForeColor)
                   Next
                   Assert.True(OnTop(form3.Panel_COLOURS))
                   Assert.Equal("colours", form3.CurrentPanel)
                   ' The loop's last click moved from More to Colours, so More's label must have
                   ' gone back to grey.
                   Assert.Equal(Color.FromArgb(150, 150, 150), form3.BottomLabel_More.ForeColor)
                   Ui.Click(form3.BottomButton_More)
                   Assert.True(OnTop(form3.Panel_SETTINGS))
                   Assert.Equal("Settings", form3.Label55.Text)
               End Sub)
    End Sub

    <Fact>
    Sub PalettesAndSettingsPagesOpenAndTheBackButtonsReturn()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   ' Visible reads false on children of a hidden form, so the back-button checks
                   ' need the form shown; it is hidden again at the end.
                   form3.Show()
                   Ui.Click(form3.BottomButton_Palettes)
                   Ui.Click(form3.PictureBox59)
                   Assert.True(OnTop(form3.Panel_APPLE))
                   Assert.Equal("Apple Visual Design", form3.Label55.Text)
                   Assert.True(form3.PalettesBack.Visible)
                   Ui.Click(form3.PalettesBack)
                   Assert.True(OnTop(form3.Panel_PALETTES))
                   Assert.False(form3.PalettesBack.Visible)

                   Ui.Click(form3.BottomButton_More)
                   Ui.Click(form3.Label70)
                   Assert.True(OnTop(form3.Settings_Hotkey))
                   Assert.Equal("Colour Picker Hotkey", form3.Label55.Text)
                   Assert.True(form3.SettingsBack.Visible)
                   Ui.Click(form3.SettingsBack)
                   Assert.True(OnTop(form3.Panel16))
                   Assert.Equal("Settings", form3.Label55.Text)
                   form3.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub HoverColoursFollowTheTheme()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   ' Hover handlers take their colours from the theme when the event fires, so it
                   ' is set first.
                   MySettings.Default.Theme = "dark"
                   Ui.Raise(form3.Label32, "MouseEnter")
                   Assert.Equal(Color.FromArgb(40, 40, 40), form3.Panel44.BackColor)
                   Ui.Raise(form3.PictureBox59, "MouseDown")
                   Assert.Equal(Color.FromArgb(18, 18, 18), form3.Panel44.BackColor)
                   MySettings.Default.Theme = "light"
                   Ui.Raise(form3.Panel44, "MouseLeave")
                   Assert.Equal(Color.FromArgb(244, 246, 248), form3.Panel44.BackColor)
                   Ui.Raise(form3.PictureBox2, "MouseEnter")
                   Assert.NotNull(form3.PictureBox2.Image)
               End Sub)
    End Sub

    <Fact>
    Sub MinimizeHidesTheWindowAndTheTrayIconBringsItBack()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   forms.Form3.Show()
                   Ui.Click(forms.Form3.PictureBox11)
                   Assert.False(forms.Form3.Visible)
                   ' The tray icon's click is handled by Form1, which must restore Form3 to
                   ' Normal.
                   Ui.Handle(forms.Form1, "NotifyIcon1_MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                   Assert.True(forms.Form3.Visible)
                   Assert.Equal(FormWindowState.Normal, forms.Form3.WindowState)
                   forms.Form3.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ExitEndsTheProgramAndWritesTheSettingsFile()
        Ui.Run(Sub()
                   Dim forms = Ui.Started()
                   Dim form1 = forms.Form1
                   Ui.Click(forms.Form3.PictureBox2)
                   Assert.True(form1.IsDisposed)
                   Assert.Contains("<Theme>light</Theme>", IO.File.ReadAllText(Ui.SettingsFile))
               End Sub)
    End Sub
End Class
