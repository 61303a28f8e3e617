' ThemeEngine repaints the form for the saved theme setting. It reconfigures the shared
' MaterialSkin manager, then sets a fixed background, text colour or icon image on each named
' panel, label and picture box for a light or a dark palette. The four click handlers copy a
' stored colour to the clipboard as a hex string, with or without the leading '#' depending on a
' user setting. They can then minimise and hide the form.
Imports System.Drawing.Imaging
Imports MaterialSkin
Imports Microsoft.Win32

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Theme Engine "
    ''' <summary>
    ''' Reads My.Settings.Theme on every call and writes the colours directly, with no state of its
    ''' own. It is safe to call again after the setting changes. A control recoloured in only one
    ''' branch would keep the previous theme's look after a switch, so additions belong in both
    ''' branches.
    ''' </summary>
    Public Sub ThemeEngine()
        ' Only the exact values "light" and "dark" are handled; any other value, including an
        ' empty setting, leaves every control and the skin manager as they were.
        If My.Settings.Theme = "light" Then
            ' MaterialSkinManager.Instance is a single shared object, so the theme and colour
            ' scheme set here are not limited to this form.
            Dim skinManager = MaterialSkinManager.Instance
            skinManager.Theme = MaterialSkinManager.Themes.LIGHT
            ' Primary and Accent are separate enums, so CType reinterprets the Grey700 primary
            ' value as an Accent to reuse the same grey as the accent colour.
            skinManager.ColorScheme = New ColorScheme(Primary.Grey800, Primary.Grey900, Primary.Grey500, CType(Primary.Grey700, Accent), TextShade.WHITE)
            Panel34.BackColor = Color.White
            ' The light palette has three layers: the outer form and header strips use (228, 232,
            ' 238), the section panels (244, 246, 248), and cards, bottom buttons and code boxes
            ' plain white.
            Me.BackColor = Color.FromArgb(228, 232, 238)
            Label55.ForeColor = Color.FromArgb(97, 97, 97)
            PictureBox11.Image = My.Resources.Dark_Minimize_1
            PictureBox2.Image = My.Resources.Dark_Exit_1
            Panel1.BackColor = Color.FromArgb(228, 232, 238)
            BottomButton_Colours.BackColor = Color.White
            BottomButton_Palettes.BackColor = Color.White
            BottomButton_More.BackColor = Color.White
            Panel2.BackColor = Color.FromArgb(228, 232, 238)
            Panel8.BackColor = Color.FromArgb(228, 232, 238)
            ' Only the bottom label of the section named by CurrentPanel is recoloured, to black
            ' here. The labels of the other sections keep whatever colour they already had.
            If CurrentPanel = "colours" Then
                BottomLabel_Colours.ForeColor = Color.FromArgb(0, 0, 0)
            ElseIf CurrentPanel = "palettes" Then
                BottomLabel_Palettes.ForeColor = Color.FromArgb(0, 0, 0)
            ElseIf CurrentPanel = "settings" Then
                BottomLabel_More.ForeColor = Color.FromArgb(0, 0, 0)
            End If
            Panel_COLOURS.BackColor = Color.FromArgb(244, 246, 248)
            SelectedColour.BackColor = Color.White
            ' The dropper keeps a white background and the black dropper image in both themes.
            Dropper.BackColor = Color.White
            Dropper.BackgroundImage = My.Resources.Dropper_Black
            ' Resetting the code boxes to white, together with SelectedColour above, means
            ' applying a theme discards whatever colour was being shown.
            CODE_HEX.Text = "FFFFFF"
            CODE_RGB.Text = "255, 255, 255"
            Label2.ForeColor = Color.Black
            Label3.ForeColor = Color.Black
            ' The Copy_Dark icons are dark glyphs meant for the light background; the dark branch
            ' swaps in Copy_Light.
            PictureBox44.Image = My.Resources.Copy_Dark
            PictureBox45.Image = My.Resources.Copy_Dark
            PictureBox44.BackColor = Color.White
            PictureBox45.BackColor = Color.White

            PictureBox42.BackColor = Color.White
            PictureBox43.BackColor = Color.White
            CODE_RGB.BackColor = Color.White
            CODE_HEX.BackColor = Color.White
            CODE_RGB.ForeColor = Color.Black
            CODE_HEX.ForeColor = Color.Black
            Panel_MATERIAL.BackColor = Color.FromArgb(244, 246, 248)
            Panel_APPLE.BackColor = Color.FromArgb(244, 246, 248)
            Panel_PALETTES.BackColor = Color.FromArgb(244, 246, 248)
            Label7.ForeColor = Color.Black
            Label19.ForeColor = Color.Black
            Label83.ForeColor = Color.Black
            ' Back arrows use the dark glyph on light panels; the dark branch uses the
            ' White_Back_1 image instead.
            PalettesBack.Image = My.Resources.Dark_Back_1
            Panel43.BackColor = Color.FromArgb(244, 246, 248)
            Panel44.BackColor = Color.FromArgb(244, 246, 248)
            Panel45.BackColor = Color.FromArgb(244, 246, 248)
            Label45.ForeColor = Color.Black
            Label27.ForeColor = Color.Black
            Label32.ForeColor = Color.Black
            Panel_SETTINGS.BackColor = Color.FromArgb(244, 246, 248)
            Panel16.BackColor = Color.FromArgb(244, 246, 248)
            PictureBox15.Image = My.Resources.SettingsLogo
            VersionLabel.ForeColor = Color.Black
            Label61.ForeColor = Color.Black
            Label69.ForeColor = Color.Black
            Label63.ForeColor = Color.Black
            Label65.ForeColor = Color.Black
            Label70.ForeColor = Color.Black
            Label11.ForeColor = Color.Black
            Label13.ForeColor = Color.Black
            ' Each settings icon here has a counterpart in the dark branch whose resource name
            ' carries a Dark_ prefix.
            PictureBox54.Image = My.Resources.scaling_24px
            PictureBox1.Image = My.Resources.settings_24px
            PictureBox5.Image = My.Resources.top_navigation_toolbar_24px
            PictureBox6.Image = My.Resources.copy_24px
            PictureBox7.Image = My.Resources.large_icons_24px
            PictureBox10.Image = My.Resources.keyboard_24px
            PictureBox33.Image = My.Resources.Download_Dark
            PictureBox4.Image = My.Resources.Help_Dark
            PictureBox3.Image = My.Resources.Reset_Dark
            SettingsBack.Image = My.Resources.Dark_Back_1
            ' Settings sub-panels share the section colour, so they blend with Panel_SETTINGS
            ' rather than appearing as cards.
            Panel_General.BackColor = Color.FromArgb(244, 246, 248)

            Panel19.BackColor = Color.FromArgb(244, 246, 248)
            Panel25.BackColor = Color.FromArgb(244, 246, 248)

            Panel52.BackColor = Color.FromArgb(244, 246, 248)
            Panel53.BackColor = Color.FromArgb(244, 246, 248)
            Panel4.BackColor = Color.FromArgb(244, 246, 248)

            Settings_Copy.BackColor = Color.FromArgb(244, 246, 248)
            Label36.ForeColor = Color.Black
            Label37.ForeColor = Color.Black
            Label31.ForeColor = Color.Black
            Label17.ForeColor = Color.Black
            Label9.ForeColor = Color.Black
            ' The same copy_24px image is assigned to several picture boxes, and each is switched
            ' separately in the dark branch.
            PictureBox12.Image = My.Resources.copy_24px
            PictureBox34.Image = My.Resources.copy_24px
            PictureBox50.Image = My.Resources.copy_24px
            PictureBox32.Image = My.Resources.Minimize_Window_24px
            PictureBox31.Image = My.Resources.Maximize_Window_24px
            PictureBox53.Image = My.Resources.copy_24px
            Label10.ForeColor = Color.Black
            Settings_General.BackColor = Color.FromArgb(244, 246, 248)
            Label30.ForeColor = Color.Black
            Label39.ForeColor = Color.Black
            Label72.ForeColor = Color.Black
            Label33.ForeColor = Color.Black
            Label38.ForeColor = Color.Black
            PictureBox36.Image = My.Resources.shutdown_24px
            PictureBox38.Image = My.Resources.marker_24px
            PictureBox37.Image = My.Resources.notebook_24px
            PictureBox35.Image = My.Resources.monitor_24px
            PictureBox39.Image = My.Resources.earth_element_24px
            Settings_Theme.BackColor = Color.FromArgb(244, 246, 248)
            Label4.ForeColor = Color.Black
            Label6.ForeColor = Color.Black
            PictureBox41.Image = My.Resources.light_24px
            PictureBox40.Image = My.Resources.dark_24px
            Settings_Icon.BackColor = Color.FromArgb(244, 246, 248)
            Label1.ForeColor = Color.Black
            Label40.ForeColor = Color.Black
            Label41.ForeColor = Color.Black
            PictureBox47.Image = My.Resources.large_icons_24px
            PictureBox48.Image = My.Resources.large_icons_24px
            PictureBox49.Image = My.Resources.large_icons_24px
            Settings_Hotkey.BackColor = Color.FromArgb(244, 246, 248)
            Label42.ForeColor = Color.Black
            Label43.ForeColor = Color.Black
            PictureBox51.Image = My.Resources.alt_24px
            PictureBox52.Image = My.Resources.keyboard_24px
            Label12.ForeColor = Color.Black
            Settings_Scaling.BackColor = Color.FromArgb(244, 246, 248)
            Panel38.BackColor = Color.FromArgb(244, 246, 248)
            Label34.ForeColor = Color.Black
            Panel23.BackColor = Color.FromArgb(244, 246, 248)
            Label67.ForeColor = Color.Black
            Panel24.BackColor = Color.FromArgb(244, 246, 248)
            Label57.ForeColor = Color.Black
            Label59.ForeColor = Color.Black
            Label60.ForeColor = Color.Black
            Label68.ForeColor = Color.Black

            Panel3.BackColor = Color.FromArgb(244, 246, 248)
            Label8.ForeColor = Color.Black

            Panel5.BackColor = Color.FromArgb(244, 246, 248)
            Label14.ForeColor = Color.Black
        ElseIf My.Settings.Theme = "dark" Then
            Dim skinManager = MaterialSkinManager.Instance
            skinManager.Theme = MaterialSkinManager.Themes.DARK
            ' The scheme matches the light one except for the accent, which uses the much lighter
            ' Grey100 so it stands out on dark surfaces.
            skinManager.ColorScheme = New ColorScheme(Primary.Grey800, Primary.Grey900, Primary.Grey500, CType(Primary.Grey100, Accent), TextShade.WHITE)
            ' Dark layers run from darkest to lighter: (18, 18, 18) for cards, bottom buttons and
            ' code boxes; (40, 40, 40) for the outer form and header strips; (42, 43, 43) for the
            ' section panels.
            Panel34.BackColor = Color.FromArgb(18, 18, 18)
            Me.BackColor = Color.FromArgb(40, 40, 40)
            Label55.ForeColor = Color.FromArgb(163, 163, 163)
            PictureBox11.Image = My.Resources.White_Minimize_1
            PictureBox2.Image = My.Resources.White_Exit_1
            Panel1.BackColor = Color.FromArgb(40, 40, 40)
            ' Only the active section's bottom label turns white, as in the light branch; inactive
            ' labels are left untouched.
            If CurrentPanel = "colours" Then
                BottomLabel_Colours.ForeColor = Color.FromArgb(255, 255, 255)
            ElseIf CurrentPanel = "palettes" Then
                BottomLabel_Palettes.ForeColor = Color.FromArgb(255, 255, 255)
            ElseIf CurrentPanel = "settings" Then
                BottomLabel_More.ForeColor = Color.FromArgb(255, 255, 255)
            End If
            BottomButton_Colours.BackColor = Color.FromArgb(18, 18, 18)
            BottomButton_Palettes.BackColor = Color.FromArgb(18, 18, 18)
            BottomButton_More.BackColor = Color.FromArgb(18, 18, 18)
            Panel2.BackColor = Color.FromArgb(40, 40, 40)
            Panel8.BackColor = Color.FromArgb(40, 40, 40)
            Panel_COLOURS.BackColor = Color.FromArgb(42, 43, 43)
            ' SelectedColour and the dropper stay white in the dark theme too, so the colour
            ' preview starts from the same neutral swatch in both themes.
            SelectedColour.BackColor = Color.White
            Dropper.BackColor = Color.White
            Dropper.BackgroundImage = My.Resources.Dropper_Black
            ' The codes are reset to white here as well, so switching to dark also clears the
            ' displayed colour.
            CODE_HEX.Text = "FFFFFF"
            CODE_RGB.Text = "255, 255, 255"
            CODE_RGB.BackColor = Color.FromArgb(18, 18, 18)
            CODE_HEX.BackColor = Color.FromArgb(18, 18, 18)
            CODE_RGB.ForeColor = Color.White
            CODE_HEX.ForeColor = Color.White
            Label2.ForeColor = Color.White
            Label3.ForeColor = Color.White
            PictureBox44.Image = My.Resources.Copy_Light
            PictureBox45.Image = My.Resources.Copy_Light
            ' The copy buttons' surroundings take the card colour so they merge with the dark code
            ' boxes next to them.
            PictureBox42.BackColor = Color.FromArgb(18, 18, 18)
            PictureBox43.BackColor = Color.FromArgb(18, 18, 18)
            PictureBox44.BackColor = Color.FromArgb(18, 18, 18)
            PictureBox45.BackColor = Color.FromArgb(18, 18, 18)
            Panel_MATERIAL.BackColor = Color.FromArgb(42, 43, 43)
            Panel_APPLE.BackColor = Color.FromArgb(42, 43, 43)
            Panel_PALETTES.BackColor = Color.FromArgb(42, 43, 43)
            Label7.ForeColor = Color.White
            Label19.ForeColor = Color.White
            Label83.ForeColor = Color.White
            PalettesBack.Image = My.Resources.White_Back_1
            Panel43.BackColor = Color.FromArgb(42, 43, 43)
            Panel44.BackColor = Color.FromArgb(42, 43, 43)
            Panel45.BackColor = Color.FromArgb(42, 43, 43)
            Label45.ForeColor = Color.White
            Label27.ForeColor = Color.White
            Label32.ForeColor = Color.White
            Panel_SETTINGS.BackColor = Color.FromArgb(42, 43, 43)
            Panel16.BackColor = Color.FromArgb(42, 43, 43)
            ' The settings logo has its own dark-variant resource rather than following the Dark_
            ' plus lower-case naming used by the 24px icons.
            PictureBox15.Image = My.Resources.Dark_SettingsLogo
            VersionLabel.ForeColor = Color.White
            Label61.ForeColor = Color.White
            Label69.ForeColor = Color.White
            Label63.ForeColor = Color.White
            Label65.ForeColor = Color.White
            Label70.ForeColor = Color.White
            Label11.ForeColor = Color.White
            Label13.ForeColor = Color.White
            PictureBox54.Image = My.Resources.dark_scaling_24px
            PictureBox1.Image = My.Resources.Dark_settings_24px
            PictureBox5.Image = My.Resources.Dark_top_navigation_toolbar_24px
            PictureBox6.Image = My.Resources.Dark_copy_24px
            PictureBox7.Image = My.Resources.Dark_large_icons_24px
            PictureBox10.Image = My.Resources.Dark_keyboard_24px
            PictureBox33.Image = My.Resources.Dark_Download_Dark
            PictureBox4.Image = My.Resources.Dark_Help_Dark
            PictureBox3.Image = My.Resources.Dark_Reset_Dark
            SettingsBack.Image = My.Resources.White_Back_1
            ' From here on, each settings page panel and its labels and icons are switched in the
            ' same order as the light branch, which makes the two lists easy to compare.
            Panel_General.BackColor = Color.FromArgb(42, 43, 43)

            Panel19.BackColor = Color.FromArgb(42, 43, 43)
            Panel25.BackColor = Color.FromArgb(42, 43, 43)

            Panel52.BackColor = Color.FromArgb(42, 43, 43)
            Panel53.BackColor = Color.FromArgb(42, 43, 43)
            Panel4.BackColor = Color.FromArgb(42, 43, 43)

            Settings_Copy.BackColor = Color.FromArgb(42, 43, 43)
            Label36.ForeColor = Color.White
            Label37.ForeColor = Color.White
            Label31.ForeColor = Color.White
            Label17.ForeColor = Color.White
            Label9.ForeColor = Color.White
            PictureBox12.Image = My.Resources.Dark_copy_24px
            PictureBox34.Image = My.Resources.Dark_copy_24px
            PictureBox50.Image = My.Resources.Dark_copy_24px
            PictureBox32.Image = My.Resources.Dark_Minimize_Window_24px
            PictureBox31.Image = My.Resources.Dark_Maximize_Window_24px
            PictureBox53.Image = My.Resources.Dark_copy_24px
            Label10.ForeColor = Color.White
            Settings_General.BackColor = Color.FromArgb(42, 43, 43)
            Label30.ForeColor = Color.White
            Label39.ForeColor = Color.White
            Label72.ForeColor = Color.White
            Label33.ForeColor = Color.White
            Label38.ForeColor = Color.White
            PictureBox36.Image = My.Resources.Dark_shutdown_24px
            PictureBox38.Image = My.Resources.Dark_marker_24px
            PictureBox37.Image = My.Resources.Dark_notebook_24px
            PictureBox35.Image = My.Resources.Dark_monitor_24px
            PictureBox39.Image = My.Resources.Dark_earth_element_24px
            Settings_Theme.BackColor = Color.FromArgb(42, 43, 43)
            Label4.ForeColor = Color.White
            Label6.ForeColor = Color.White
            PictureBox41.Image = My.Resources.Dark_light_24px
            PictureBox40.Image = My.Resources.Dark_dark_24px
            Settings_Icon.BackColor = Color.FromArgb(42, 43, 43)
            Label1.ForeColor = Color.White
            Label40.ForeColor = Color.White
            Label41.ForeColor = Color.White
            PictureBox47.Image = My.Resources.Dark_large_icons_24px
            PictureBox48.Image = My.Resources.Dark_large_icons_24px
            PictureBox49.Image = My.Resources.Dark_large_icons_24px
            Settings_Hotkey.BackColor = Color.FromArgb(42, 43, 43)
            Label42.ForeColor = Color.White
            Label43.ForeColor = Color.White
            PictureBox51.Image = My.Resources.Dark_alt_24px
            PictureBox52.Image = My.Resources.Dark_keyboard_24px
            Label12.ForeColor = Color.White
            Settings_Scaling.BackColor = Color.FromArgb(42, 43, 43)
            Panel38.BackColor = Color.FromArgb(42, 43, 43)
            Label34.ForeColor = Color.White
            Panel23.BackColor = Color.FromArgb(42, 43, 43)
            Label67.ForeColor = Color.White
            Panel24.BackColor = Color.FromArgb(42, 43, 43)
            Label57.ForeColor = Color.White
            Label59.ForeColor = Color.White
            Label60.ForeColor = Color.White
            Label68.ForeColor = Color.White

            Panel3.BackColor = Color.FromArgb(42, 43, 43)
            Label8.ForeColor = Color.White

            Panel5.BackColor = Color.FromArgb(42, 43, 43)
            Label14.ForeColor = Color.White
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Copies A100Code in HTML hex form. The same steps are repeated in the three handlers below,
    ''' so a change to the copy format has to be made in all four.
    ''' </summary>
    Private Sub A100HEX_Click(sender As Object, e As EventArgs) Handles A100HEX.Click
        If My.Settings.CopyHEXSign = True Then
            ' ColorTranslator.ToHtml gives "#RRGGBB" for a colour built from ARGB values. For
            ' example, Color.FromArgb(255, 82, 82) yields "#FF5252", which is copied as is when
            ' CopyHEXSign is True.
            Clipboard.SetText(ColorTranslator.ToHtml(A100Code))
        Else
            Dim hexcopy = ColorTranslator.ToHtml(A100Code)
            ' Removes the '#' so the copied text is only the six hex digits: "#FF5252" becomes
            ' "FF5252".
            hexcopy = hexcopy.Replace("#", "")
            Clipboard.SetText(hexcopy)
        End If
        ' Minimising before hiding leaves the form in the minimised state, so it does not reappear
        ' restored if something later shows it without resetting WindowState.
        If My.Settings.HideWhenCopied = True Then
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Same as the A100 handler, but copies A200Code; the '#' is kept or removed according to
    ''' CopyHEXSign.
    ''' </summary>
    Private Sub A200HEX_Click(sender As Object, e As EventArgs) Handles A200HEX.Click
        If My.Settings.CopyHEXSign = True Then
            Clipboard.SetText(ColorTranslator.ToHtml(A200Code))
        Else
            Dim hexcopy = ColorTranslator.ToHtml(A200Code)
            hexcopy = hexcopy.Replace("#", "")
            Clipboard.SetText(hexcopy)
        End If
        ' Hiding follows the HideWhenCopied setting and happens only after the clipboard has been
        ' written.
        If My.Settings.HideWhenCopied = True Then
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Same steps for A400Code: build the HTML hex string, strip '#' if CopyHEXSign is False, then
    ''' optionally hide.
    ''' </summary>
    Private Sub A400HEX_Click(sender As Object, e As EventArgs) Handles A400HEX.Click
        If My.Settings.CopyHEXSign = True Then
            Clipboard.SetText(ColorTranslator.ToHtml(A400Code))
        Else
            Dim hexcopy = ColorTranslator.ToHtml(A400Code)
            hexcopy = hexcopy.Replace("#", "")
            Clipboard.SetText(hexcopy)
        End If
        If My.Settings.HideWhenCopied = True Then
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Same steps for A700Code. A new accent shade would need a matching handler, since each one is
    ''' tied to its own control and stored colour.
    ''' </summary>
    Private Sub A700HEX_Click(sender As Object, e As EventArgs) Handles A700HEX.Click
        If My.Settings.CopyHEXSign = True Then
            Clipboard.SetText(ColorTranslator.ToHtml(A700Code))
        Else
            Dim hexcopy = ColorTranslator.ToHtml(A700Code)
            hexcopy = hexcopy.Replace("#", "")
            Clipboard.SetText(hexcopy)
        End If
        If My.Settings.HideWhenCopied = True Then
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

End Class
