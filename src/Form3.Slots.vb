Imports Transitions

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The setting behind a slot name as RCSender and DropperSender hold it: "1" is RC1, "P1" is PC1.
    ''' </summary>
    Public Function SlotSetting(slot As String) As String
        Return If(slot.StartsWith("P"), "PC" & slot.Substring(1), "RC" & slot)
    End Function

    ''' <summary>
    ''' Shows a colour as the chosen one: SelectedColour, CODE_HEX ("FFFFFF") and CODE_RGB ("255, 255, 255").
    ''' </summary>
    Public Sub ShowColour(colour As Color)
        SelectedColour.BackColor = colour
        CODE_HEX.Text = ColorTranslator.ToHtml(colour).Replace("#", "")
        CODE_RGB.Text = colour.R & ", " & colour.G & ", " & colour.B
    End Sub

    ''' <summary>
    ''' Copies a colour's code as My.Settings.CTC says, the HEX with or without "#" by CopyHEXSign.
    ''' </summary>
    Public Sub CopyColour(colour As Color)
        If My.Settings.CTC = "HEX" Then
            Clipboard.SetText(If(My.Settings.CopyHEXSign, "#", "") & ColorTranslator.ToHtml(colour).Replace("#", ""))
        Else
            Clipboard.SetText(colour.R & ", " & colour.G & ", " & colour.B)
        End If
    End Sub

    Private Sub HideWhenCopied()
        If My.Settings.HideWhenCopied = True Then
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' A filled slot's colour becomes the chosen one, and is copied when CopyWhenClicked is on.
    ''' An empty slot changes nothing.
    ''' </summary>
    Private Sub Slot_Click(sender As Object, e As EventArgs) Handles RC1_Panel.Click, RC2_Panel.Click, RC3_Panel.Click, RC4_Panel.Click, RC5_Panel.Click, RC6_Panel.Click, RC7_Panel.Click, RC8_Panel.Click, PC1_Panel.Click, PC2_Panel.Click, PC3_Panel.Click, PC4_Panel.Click, PC5_Panel.Click, PC6_Panel.Click, PC7_Panel.Click, PC8_Panel.Click
        Dim code As String = My.Settings(sender.Name.Replace("_Panel", ""))
        If code = "" Then Exit Sub
        Dim colour As Color = Form1.ConvertToRgb(code)
        ShowColour(colour)
        If My.Settings.CopyWhenClicked = True Then
            CopyColour(colour)
            HideWhenCopied()
        End If
    End Sub

    ''' <summary>
    ''' A right-click names the slot in RCSender ("1" to "8", "P1" to "P8") and opens the slot menu.
    ''' </summary>
    Private Sub Slot_MouseDown(sender As Object, e As MouseEventArgs) Handles RC1_Panel.MouseDown, RC2_Panel.MouseDown, RC3_Panel.MouseDown, RC4_Panel.MouseDown, RC5_Panel.MouseDown, RC6_Panel.MouseDown, RC7_Panel.MouseDown, RC8_Panel.MouseDown, PC1_Panel.MouseDown, PC2_Panel.MouseDown, PC3_Panel.MouseDown, PC4_Panel.MouseDown, PC5_Panel.MouseDown, PC6_Panel.MouseDown, PC7_Panel.MouseDown, PC8_Panel.MouseDown
        If e.Button = MouseButtons.Right Then
            RCSender = sender.Name.Replace("_Panel", "").Replace("RC", "").Replace("C", "")
            ContextMenu1.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' The rest of the slots fade as RC1_Panel_MouseEnter and RC1_Panel_MouseLeave do, only while empty.
    ''' </summary>
    Private Sub Slot_MouseEnter(sender As Object, e As EventArgs) Handles RC4_Panel.MouseEnter, RC5_Panel.MouseEnter, RC6_Panel.MouseEnter, RC7_Panel.MouseEnter, RC8_Panel.MouseEnter, PC1_Panel.MouseEnter, PC2_Panel.MouseEnter, PC3_Panel.MouseEnter, PC4_Panel.MouseEnter, PC5_Panel.MouseEnter, PC6_Panel.MouseEnter, PC7_Panel.MouseEnter, PC8_Panel.MouseEnter
        If My.Settings(sender.Name.Replace("_Panel", "")) = Nothing Then
            Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
            t.add(sender, "BackColor", If(My.Settings.Theme = "light", Color.FromArgb(192, 194, 196), Color.FromArgb(92, 94, 94)))
            t.run()
        End If
    End Sub

    Private Sub Slot_MouseLeave(sender As Object, e As EventArgs) Handles RC3_Panel.MouseLeave, RC4_Panel.MouseLeave, RC5_Panel.MouseLeave, RC6_Panel.MouseLeave, RC7_Panel.MouseLeave, RC8_Panel.MouseLeave, PC1_Panel.MouseLeave, PC2_Panel.MouseLeave, PC3_Panel.MouseLeave, PC4_Panel.MouseLeave, PC5_Panel.MouseLeave, PC6_Panel.MouseLeave, PC7_Panel.MouseLeave, PC8_Panel.MouseLeave
        If My.Settings(sender.Name.Replace("_Panel", "")) = Nothing Then
            Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
            t.add(sender, "BackColor", Color.Transparent)
            t.run()
        End If
    End Sub

    ''' <summary>
    ''' Pin Colour: the slot's colour becomes the first pinned colour, the others moving down.
    ''' </summary>
    Private Sub MenuItem4_Click(sender As Object, e As EventArgs) Handles MenuItem4.Click
        Dim code As String = My.Settings(SlotSetting(RCSender))
        If code = "" Then Exit Sub
        For i As Integer = 8 To 2 Step -1
            My.Settings("PC" & i) = My.Settings("PC" & (i - 1))
        Next
        My.Settings.PC1 = code
        ShowColours()
    End Sub

    ''' <summary>
    ''' Reset Colour: the slot is emptied.
    ''' </summary>
    Private Sub MenuItem1_Click(sender As Object, e As EventArgs) Handles MenuItem1.Click
        My.Settings(SlotSetting(RCSender)) = ""
        ShowColours()
    End Sub

    Private Function SlotPanel() As Control
        Return Controls.Find(SlotSetting(RCSender) & "_Panel", True)(0)
    End Function

    ''' <summary>
    ''' Assign Label: Panel3 takes the name shown when the pointer rests on the slot.
    ''' </summary>
    Private Sub MenuItem9_Click(sender As Object, e As EventArgs) Handles MenuItem9.Click
        TextBox6.Text = ToolTip1.GetToolTip(SlotPanel())
        Panel3.BringToFront()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ToolTip1.SetToolTip(SlotPanel(), TextBox6.Text)
        Panel3.SendToBack()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Panel3.SendToBack()
    End Sub

    ''' <summary>
    ''' Set Colour (HEX/RGB): Panel24 opens on the slot's colour and Timer4 keeps the boxes, Panel50
    ''' and the slot in step until it closes.
    ''' </summary>
    Private Sub MenuItem3_Click(sender As Object, e As EventArgs) Handles MenuItem3.Click
        SetBoxes(Form1.ConvertToRgb(My.Settings(SlotSetting(RCSender))))
        Panel24.BringToFront()
        Timer4.Enabled = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Timer4.Enabled = False
        Panel24.SendToBack()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ColorDialog1.Color = Panel50.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then SetBoxes(ColorDialog1.Color)
    End Sub

    Dim BoxesHex As String

    Private Sub SetBoxes(colour As Color)
        TextBox3.Text = colour.R
        TextBox4.Text = colour.G
        TextBox5.Text = colour.B
        TextBox1.Text = ColorTranslator.ToHtml(Color.FromArgb(colour.R, colour.G, colour.B))
        BoxesHex = TextBox1.Text
        Panel50.BackColor = Color.FromArgb(colour.R, colour.G, colour.B)
    End Sub

    ''' <summary>
    ''' The HEX box wins when it was edited since the last tick, else the R, G and B boxes do. The slot
    ''' changes only with the colour; a malformed entry changes nothing.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        On Error GoTo skip
        Dim colour As Color
        If TextBox1.Text <> BoxesHex Then
            Dim hex As String = TextBox1.Text.Replace("#", "")
            If hex.Length <> 6 Then Exit Sub
            colour = Color.FromArgb(Convert.ToInt32(hex, 16))
        Else
            colour = Color.FromArgb(CInt(TextBox3.Text), CInt(TextBox4.Text), CInt(TextBox5.Text))
        End If
        If ColorTranslator.ToHtml(Color.FromArgb(colour.R, colour.G, colour.B)) = BoxesHex Then Exit Sub
        SetBoxes(colour)
        My.Settings(SlotSetting(RCSender)) = TextBox1.Text
        ShowColours()
skip:
    End Sub

    ''' <summary>
    ''' The copy buttons copy the chosen colour's HEX or RGB, as A100HEX_Click copies.
    ''' </summary>
    Private Sub PictureBox44_Click(sender As Object, e As EventArgs) Handles PictureBox44.Click
        Clipboard.SetText(If(My.Settings.CopyHEXSign, "#", "") & CODE_HEX.Text)
        HideWhenCopied()
    End Sub

    Private Sub PictureBox45_Click(sender As Object, e As EventArgs) Handles PictureBox45.Click
        Clipboard.SetText(CODE_RGB.Text)
        HideWhenCopied()
    End Sub
End Class
