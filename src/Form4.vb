''' <summary>
''' Takes the grab: it covers every screen with a still of them taken as it opens, so the pixel
''' under the pointer reads the same through it, and a click takes that pixel's colour.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim area As Rectangle = SystemInformation.VirtualScreen
        Dim still As New Bitmap(area.Width, area.Height)
        Graphics.FromImage(still).CopyFromScreen(area.Location, Point.Empty, area.Size)
        Me.BackgroundImage = still
        Me.Bounds = area
        ' Form1's LocTimer keeps the preview beside the pointer; Form2 places itself.
        If My.Settings.MultiMonitor = False Then
            Form1.LocTimer.Enabled = True
        End If
    End Sub

    Private Sub Form4_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        Dim colour As Color = CType(Me.BackgroundImage, Bitmap).GetPixel(e.X, e.Y)
        Dim hex As String = ColorTranslator.ToHtml(colour)

        ' DropperSender "0" adds a recent colour, the older ones moving down; a slot name fills it.
        If Form3.DropperSender = "0" Then
            For i As Integer = 8 To 2 Step -1
                My.Settings("RC" & i) = My.Settings("RC" & (i - 1))
            Next
            My.Settings.RC1 = hex
        Else
            My.Settings(Form3.SlotSetting(Form3.DropperSender)) = hex
        End If
        Form3.CopyColour(colour)
        Form3.ShowColour(colour)
        Form3.ShowColours()

        ' The grab ends as Escape ends it in Form1.Timer2.
        Me.Close()
        Form1.LocTimer.Enabled = False
        Form1.Hide()
        Form2.Close()
        Form3.Timer1.Enabled = Form1.TimerEnabled
        If My.Settings.LaptopMode = True Then
            Form1.Timer2.Enabled = False
            Form1.Timer3.Enabled = False
        End If
        If My.Settings.ShowAfterGrab = True Then
            Form3.Show()
            Form3.WindowState = FormWindowState.Normal
        End If
    End Sub
End Class
