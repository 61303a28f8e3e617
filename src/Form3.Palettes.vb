Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A hue picker shows its hue: the key MaterialColours knows is the picker's tooltip in lower
    ''' case with no spaces, "Deep Purple" giving "deeppurple".
    ''' </summary>
    Private Sub HuePicker_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click, PictureBox9.Click, PictureBox14.Click, PictureBox13.Click, PictureBox19.Click, PictureBox18.Click, PictureBox17.Click, PictureBox16.Click, PictureBox27.Click, PictureBox26.Click, PictureBox25.Click, PictureBox24.Click, PictureBox23.Click, PictureBox22.Click, PictureBox21.Click, PictureBox20.Click, PictureBox30.Click, PictureBox29.Click, PictureBox28.Click
        MCSender = ToolTip1.GetToolTip(sender).ToLower().Replace(" ", "")
        MaterialColours()
    End Sub

    ''' <summary>
    ''' A swatch's or Apple colour's HEX or RGB label copies the colour of the panel it sits on, as
    ''' its text says: the HEX as A100HEX_Click copies it, the RGB as "R, G, B".
    ''' </summary>
    Private Sub ColourLabel_Click(sender As Object, e As EventArgs) Handles MC50HEX.Click, MC100HEX.Click, MC200HEX.Click, MC300HEX.Click, MC400HEX.Click, MC500HEX.Click, MC600HEX.Click, MC700HEX.Click, MC800HEX.Click, MC900HEX.Click, MC50RGB.Click, MC100RGB.Click, MC200RGB.Click, MC300RGB.Click, MC400RGB.Click, MC500RGB.Click, MC600RGB.Click, MC700RGB.Click, MC800RGB.Click, MC900RGB.Click, A100RGB.Click, A200RGB.Click, A400RGB.Click, A700RGB.Click, Label84.Click, Label86.Click, Label15.Click, Label18.Click, Label20.Click, Label22.Click, Label23.Click, Label25.Click, Label26.Click, Label28.Click, Label29.Click, Label35.Click, Label44.Click, Label46.Click, Label47.Click, Label49.Click, Label50.Click, Label52.Click, Label53.Click, Label56.Click, Label58.Click, Label64.Click, Label66.Click, Label73.Click, Label74.Click, Label76.Click, Label77.Click, Label79.Click, Label80.Click, Label82.Click, Label87.Click, Label89.Click, Label90.Click, Label92.Click, Label93.Click, Label95.Click
        Dim colour As Color = sender.Parent.BackColor
        If sender.Text = "HEX" Then
            Clipboard.SetText(If(My.Settings.CopyHEXSign, "#", "") & ColorTranslator.ToHtml(colour).Replace("#", ""))
        Else
            Clipboard.SetText(colour.R & ", " & colour.G & ", " & colour.B)
        End If
        HideWhenCopied()
    End Sub
End Class
