<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LocTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'LocTimer
        '
        Me.LocTimer.Enabled = True
        Me.LocTimer.Interval = 1
        '
        'Form2
        '
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(50, 50)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ColourGrab"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LocTimer As Timer
End Class
