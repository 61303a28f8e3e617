' Declares the controls (labels, panels and picture boxes, several picture box and label pairs)
' and the per-instance state fields of a Windows Forms form; nothing here assigns them, so each
' starts at its type's default until other members of the class set it.
Imports MaterialSkin

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, assigning a new control to one moves any Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents Label53 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label58 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Label66 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Label74 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label77 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Label80 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Panel_PALETTES As Panel
    Friend WithEvents Panel40 As Panel
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel41 As Panel
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel45 As Panel
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Panel42 As Panel
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Panel44 As Panel
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents Label32 As Label
    Friend WithEvents Panel43 As Panel
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents Label27 As Label
    Friend WithEvents PalettesBack As PictureBox

    ''' <summary>
    ''' Dim at class level makes these fields Private; drag starts False, and mousex and mousey
    ''' start at 0.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' The OldRC and OldPC strings start as Nothing, so reads before any assignment must allow for
    ''' that.
    ''' </summary>
    Dim OldRC1 As String
    Dim OldRC2 As String
    Dim OldRC3 As String
    Dim OldRC4 As String
    Dim OldRC5 As String
    Dim OldRC6 As String
    Dim OldRC7 As String
    Dim OldRC8 As String
    Dim OldPC1 As String
    Dim OldPC2 As String
    Dim OldPC3 As String
    Dim OldPC4 As String
    Dim OldPC5 As String
    Dim OldPC6 As String
    Dim OldPC7 As String
    Dim OldPC8 As String
    ''' <summary>
    ''' These Public strings also start as Nothing and, unlike the Dim fields, can be read or set by
    ''' any code holding a Form3 reference.
    ''' </summary>
    Public DropperSender As String
    Public SettingSender As String
    Public CurrentPanel As String
    Public RCSender As String
    Public MCSender As String
    Public ResetSender As String
    ''' <summary>
    ''' Color is a structure, so these start as Color.Empty, not Nothing; IsEmpty tells an unset
    ''' value apart from an assigned black.
    ''' </summary>
    Dim MC50Code As Drawing.Color
    Dim MC100Code As Drawing.Color
    Dim MC200Code As Drawing.Color
    Dim MC300Code As Drawing.Color
    Dim MC400Code As Drawing.Color
    Dim MC500Code As Drawing.Color
    Dim MC600Code As Drawing.Color
    Dim MC700Code As Drawing.Color
    Dim MC800Code As Drawing.Color
    Dim MC900Code As Drawing.Color
    Dim A100Code As Drawing.Color
    Dim A200Code As Drawing.Color
    Dim A400Code As Drawing.Color
    Dim A700Code As Drawing.Color

End Class
