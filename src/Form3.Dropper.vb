Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pick colour from screen: the pixel under the pointer colours the preview (Form1, or Form2
    ''' in multi-monitor mode) and is kept in Form1.HEXCOLOUR ("#RRGGBB") and RGBCOLOUR ("R, G, B").
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim pixel As New Bitmap(1, 1)
        Graphics.FromImage(pixel).CopyFromScreen(Cursor.Position, Point.Empty, pixel.Size)
        Dim colour As Color = pixel.GetPixel(0, 0)
        If My.Settings.MultiMonitor = True Then
            Form2.BackColor = colour
        Else
            Form1.BackColor = colour
        End If
        Form1.HEXCOLOUR = ColorTranslator.ToHtml(colour)
        Form1.RGBCOLOUR = colour.R & ", " & colour.G & ", " & colour.B
    End Sub

    ''' <summary>
    ''' Each recent and pinned slot shows the colour its setting holds; an empty slot is clear.
    ''' </summary>
    Public Sub ShowColours()
        For Each kind As String In {"RC", "PC"}
            For i As Integer = 1 To 8
                Dim code As String = My.Settings(kind & i)
                Controls.Find(kind & i & "_Panel", True)(0).BackColor = If(code = "", Color.Transparent, Form1.ConvertToRgb(code))
            Next
        Next
    End Sub

    Private Sub Form3_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then ShowColours()
    End Sub

    ''' <summary>
    ''' Starts a grab as Form1's hotkey does: DropperSender "0" fills a new recent colour, a slot
    ''' name fills that slot.
    ''' </summary>
    Private Sub StartDropper(slot As String)
        Form1.TimerEnabled = Timer1.Enabled
        DropperSender = slot
        Me.Hide()
        Timer1.Enabled = True
        Form4.Show()
        If My.Settings.MultiMonitor = True Then
            Form2.Show()
            Form2.BringToFront()
            Form2.TopMost = True
        Else
            Form1.Show()
        End If
    End Sub

    Private Sub Dropper_Click(sender As Object, e As EventArgs) Handles Dropper.Click
        StartDropper("0")
    End Sub

    Private Sub MenuItem2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        StartDropper(RCSender)
    End Sub
End Class
