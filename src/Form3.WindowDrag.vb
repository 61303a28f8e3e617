' Lets the user move the form by dragging Label55 or Panel34: mouse-down stores the cursor offset
' and sets drag, mouse-move repositions the form while drag is set, and mouse-up clears it.
Imports MaterialSkin
Imports MaterialSkin.Controls

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub Form3_MouseDown(sender As Object, e As MouseEventArgs) Handles Label55.MouseDown, Panel34.MouseDown
        drag = True
        ' Screen-space offset from the form's corner; cursor X 500 with Left 300 stores 200,
        ' keeping that grab point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Form3_MouseMove(sender As Object, e As MouseEventArgs) Handles Label55.MouseMove, Panel34.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Form3_MouseUp(sender As Object, e As MouseEventArgs) Handles Label55.MouseUp, Panel34.MouseUp
        drag = False
    End Sub
End Class
