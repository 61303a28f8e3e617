Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exit ends the program through Form1, the main form, whose FormClosing saves the settings.
    ''' The tray icon goes first: under Mono one left to the finalizer throws once X is closed.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Form1.NotifyIcon1.Dispose()
        Form1.Close()
    End Sub

    ''' <summary>
    ''' Minimize sends the window to the tray; NotifyIcon1_MouseClick brings it back.
    ''' </summary>
    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Me.WindowState = FormWindowState.Minimized
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Title-bar images: state 1 at rest, 2 under the pointer, 3 pressed. The light theme takes the
    ''' Dark_ images and the dark theme the White_ ones; Exit's states 2 and 3 serve both.
    ''' </summary>
    Private Sub TitleButton(button As PictureBox, state As Integer)
        Dim name As String = If(button Is PictureBox2, "Exit", If(button Is PictureBox11, "Minimize", "Back"))
        Dim theme As String = If(My.Settings.Theme = "light", "Dark_", "White_")
        If name = "Exit" And state > 1 Then theme = ""
        button.Image = My.Resources.ResourceManager.GetObject(theme & name & "_" & state)
    End Sub

    Private Sub TitleButton_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox2.MouseEnter, PictureBox11.MouseEnter, PalettesBack.MouseEnter, SettingsBack.MouseEnter, PictureBox2.MouseUp, PictureBox11.MouseUp, PalettesBack.MouseUp, SettingsBack.MouseUp
        TitleButton(sender, 2)
    End Sub

    Private Sub TitleButton_MouseDown(sender As Object, e As EventArgs) Handles PictureBox2.MouseDown, PictureBox11.MouseDown, PalettesBack.MouseDown, SettingsBack.MouseDown
        TitleButton(sender, 3)
    End Sub

    Private Sub TitleButton_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PictureBox11.MouseLeave, PalettesBack.MouseLeave, SettingsBack.MouseLeave
        TitleButton(sender, 1)
    End Sub

    ''' <summary>
    ''' Shows one back button at the left of the title bar, or none, and moves the title beside it.
    ''' </summary>
    Private Sub ShowBack(back As PictureBox)
        For Each button As PictureBox In {PalettesBack, SettingsBack}
            button.Visible = button Is back
            button.Left = If(button Is back, 0, -button.Width)
        Next
        Label55.Left = If(back Is Nothing, 6, back.Width)
    End Sub

    ''' <summary>
    ''' A tab brings its page to the front, the selector under it and its label to the theme's
    ''' colour; the other tab labels go back to grey.
    ''' </summary>
    Private Sub BottomTab_Click(sender As Object, e As EventArgs) Handles BottomButton_Colours.Click, BottomLabel_Colours.Click, BottomButton_Palettes.Click, BottomLabel_Palettes.Click, BottomButton_More.Click, BottomLabel_More.Click
        Dim tab As Control = If(TypeOf sender Is Label, sender.Parent, sender)
        If tab Is BottomButton_Colours Then
            CurrentPanel = "colours"
            Panel_COLOURS.BringToFront()
            Label55.Text = "ColourDock"
        ElseIf tab Is BottomButton_Palettes Then
            CurrentPanel = "palettes"
            Panel_PALETTES.BringToFront()
            Label55.Text = "Palettes"
        Else
            CurrentPanel = "settings"
            Panel_SETTINGS.BringToFront()
            Panel16.BringToFront()
            Label55.Text = "Settings"
        End If
        ButtonSelector.Left = tab.Left
        For Each label As Label In {BottomLabel_Colours, BottomLabel_Palettes, BottomLabel_More}
            label.ForeColor = Color.FromArgb(150, 150, 150)
        Next
        tab.Controls(0).ForeColor = If(My.Settings.Theme = "light", Color.Black, Color.White)
        ShowBack(Nothing)
    End Sub

    Private Sub PalettesBack_Click(sender As Object, e As EventArgs) Handles PalettesBack.Click
        Panel_PALETTES.BringToFront()
        Label55.Text = "Palettes"
        ShowBack(Nothing)
    End Sub

    Private Sub SettingsBack_Click(sender As Object, e As EventArgs) Handles SettingsBack.Click
        Panel16.BringToFront()
        Label55.Text = "Settings"
        ShowBack(Nothing)
    End Sub

    ''' <summary>
    ''' The row of a palette list or settings menu entry: the panel itself, or the panel its label
    ''' or picture sits in.
    ''' </summary>
    Private Function RowOf(sender As Object) As Control
        Return If(TypeOf sender Is Panel, sender, sender.Parent)
    End Function

    Private Sub PaletteRow_Click(sender As Object, e As EventArgs) Handles Panel45.Click, Label45.Click, PictureBox60.Click, Panel44.Click, Label32.Click, PictureBox59.Click
        Dim row As Control = RowOf(sender)
        If row Is Panel45 Then
            Panel_MATERIAL.BringToFront()
        Else
            Panel_APPLE.BringToFront()
        End If
        Label55.Text = row.Controls.OfType(Of Label)().First().Text.Trim()
        ShowBack(PalettesBack)
    End Sub

    Private Sub SettingsRow_Click(sender As Object, e As EventArgs) Handles Panel_General.Click, Label61.Click, PictureBox1.Click, Panel19.Click, Label69.Click, PictureBox5.Click, Panel25.Click, Label63.Click, PictureBox6.Click, Panel52.Click, Label65.Click, PictureBox7.Click, Panel53.Click, Label70.Click, PictureBox10.Click, Panel4.Click, Label11.Click, PictureBox54.Click
        Dim row As Control = RowOf(sender)
        Dim rows() As Control = {Panel_General, Panel19, Panel25, Panel52, Panel53, Panel4}
        Dim pages() As Panel = {Settings_General, Settings_Theme, Settings_Copy, Settings_Icon, Settings_Hotkey, Settings_Scaling}
        pages(Array.IndexOf(rows, row)).BringToFront()
        Label55.Text = row.Controls.OfType(Of Label)().First().Text
        ShowBack(SettingsBack)
    End Sub

    ''' <summary>
    ''' Entries of the palette list and the settings menu: the frame colour under the pointer, the
    ''' input colour while pressed, the page colour again on leaving (ThemeEngine's values).
    ''' </summary>
    Private Sub Row_MouseEnter(sender As Object, e As EventArgs) Handles Panel45.MouseEnter, Label45.MouseEnter, PictureBox60.MouseEnter, Panel44.MouseEnter, Label32.MouseEnter, PictureBox59.MouseEnter, Panel43.MouseEnter, Label27.MouseEnter, PictureBox58.MouseEnter, Panel_General.MouseEnter, Label61.MouseEnter, PictureBox1.MouseEnter, Panel19.MouseEnter, Label69.MouseEnter, PictureBox5.MouseEnter, Panel25.MouseEnter, Label63.MouseEnter, PictureBox6.MouseEnter, Panel52.MouseEnter, Label65.MouseEnter, PictureBox7.MouseEnter, Panel53.MouseEnter, Label70.MouseEnter, PictureBox10.MouseEnter, Panel4.MouseEnter, Label11.MouseEnter, PictureBox54.MouseEnter,
            Panel45.MouseUp, Label45.MouseUp, PictureBox60.MouseUp, Panel44.MouseUp, Label32.MouseUp, PictureBox59.MouseUp, Panel43.MouseUp, Label27.MouseUp, PictureBox58.MouseUp, Panel_General.MouseUp, Label61.MouseUp, PictureBox1.MouseUp, Panel19.MouseUp, Label69.MouseUp, PictureBox5.MouseUp, Panel25.MouseUp, Label63.MouseUp, PictureBox6.MouseUp, Panel52.MouseUp, Label65.MouseUp, PictureBox7.MouseUp, Panel53.MouseUp, Label70.MouseUp, PictureBox10.MouseUp, Panel4.MouseUp, Label11.MouseUp, PictureBox54.MouseUp
        RowOf(sender).BackColor = If(My.Settings.Theme = "light", Color.FromArgb(228, 232, 238), Color.FromArgb(40, 40, 40))
    End Sub

    Private Sub Row_MouseDown(sender As Object, e As EventArgs) Handles Panel45.MouseDown, Label45.MouseDown, PictureBox60.MouseDown, Panel44.MouseDown, Label32.MouseDown, PictureBox59.MouseDown, Panel43.MouseDown, Label27.MouseDown, PictureBox58.MouseDown, Panel_General.MouseDown, Label61.MouseDown, PictureBox1.MouseDown, Panel19.MouseDown, Label69.MouseDown, PictureBox5.MouseDown, Panel25.MouseDown, Label63.MouseDown, PictureBox6.MouseDown, Panel52.MouseDown, Label65.MouseDown, PictureBox7.MouseDown, Panel53.MouseDown, Label70.MouseDown, PictureBox10.MouseDown, Panel4.MouseDown, Label11.MouseDown, PictureBox54.MouseDown
        RowOf(sender).BackColor = If(My.Settings.Theme = "light", Color.White, Color.FromArgb(18, 18, 18))
    End Sub

    Private Sub Row_MouseLeave(sender As Object, e As EventArgs) Handles Panel45.MouseLeave, Label45.MouseLeave, PictureBox60.MouseLeave, Panel44.MouseLeave, Label32.MouseLeave, PictureBox59.MouseLeave, Panel43.MouseLeave, Label27.MouseLeave, PictureBox58.MouseLeave, Panel_General.MouseLeave, Label61.MouseLeave, PictureBox1.MouseLeave, Panel19.MouseLeave, Label69.MouseLeave, PictureBox5.MouseLeave, Panel25.MouseLeave, Label63.MouseLeave, PictureBox6.MouseLeave, Panel52.MouseLeave, Label65.MouseLeave, PictureBox7.MouseLeave, Panel53.MouseLeave, Label70.MouseLeave, PictureBox10.MouseLeave, Panel4.MouseLeave, Label11.MouseLeave, PictureBox54.MouseLeave
        RowOf(sender).BackColor = If(My.Settings.Theme = "light", Color.FromArgb(244, 246, 248), Color.FromArgb(42, 43, 43))
    End Sub
End Class
