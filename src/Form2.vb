''' <summary>
''' The preview beside the pointer in multi-monitor mode, in place of Form1. Form3.Timer1 colours it.
''' </summary>
Public Class Form2

    Private Sub LocTimer_Tick(sender As Object, e As EventArgs) Handles LocTimer.Tick
        ' The form stays on the screen the pointer is on: within 50 px of that screen's right or
        ' bottom edge it flips to the left of or above the pointer, as Form1 does.
        Dim area As Rectangle = Screen.FromPoint(Cursor.Position).Bounds
        Dim x As Integer = Cursor.Position.X + 5
        Dim y As Integer = Cursor.Position.Y + 5
        If area.Right - Cursor.Position.X <= 50 Then x = Cursor.Position.X - 50
        If area.Bottom - Cursor.Position.Y <= 50 Then y = Cursor.Position.Y - 50
        Me.DesktopLocation = New Point(x, y)
    End Sub
End Class
