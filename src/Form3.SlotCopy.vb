' Copies the color value stored in one of sixteen settings slots to the clipboard, and animates a
' hover highlight on slot panels while they are empty. Both menu handlers branch on the string in
' RCSender: "1" to "8" read RC1 to RC8, and "P1" to "P8" read PC1 to PC8. RCSender therefore has
' to hold the clicked slot's key before either menu item is chosen. One handler copies the stored
' text as hex, and the other turns it into a decimal "R, G, B" string. The panel handlers use the
' Transitions library to ease BackColor toward a theme-dependent gray and back to transparent.
Imports Transitions

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the selected slot's stored string as hex text. Every Case runs the same three steps
    ''' against a different setting, so a change to the copy format must be made in all sixteen
    ''' branches. A key that matches no Case drops out of the Select and leaves the clipboard
    ''' untouched.
    ''' </summary>
    Private Sub MenuItem6_Click(sender As Object, e As EventArgs) Handles MenuItem6.Click
        ' Any runtime error jumps straight to skip, so a failed read or clipboard write ends the
        ' handler with nothing copied and no message.
        On Error GoTo skip
        ' code is reassigned in each branch, and the stored setting itself is never changed
        ' because String.Replace returns a new string.
        Dim code As String
        Select Case RCSender
            Case "1"
                code = My.Settings.RC1
                ' When CopyHEXSign is False, every "#" is removed, so a stored "#1A2B3C" is copied
                ' as "1A2B3C". When it is True, the setting is copied exactly as stored.
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                ' Clipboard.SetText throws on a null or empty string, so an empty slot ends at
                ' skip instead of clearing the clipboard.
                Clipboard.SetText(code)
            Case "2"
                code = My.Settings.RC2
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "3"
                code = My.Settings.RC3
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "4"
                code = My.Settings.RC4
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "5"
                code = My.Settings.RC5
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "6"
                code = My.Settings.RC6
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "7"
                code = My.Settings.RC7
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "8"
                code = My.Settings.RC8
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            ' The "P" keys read the PC settings under the same rules as the numbered RC keys
            ' above.
            Case "P1"
                code = My.Settings.PC1
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P2"
                code = My.Settings.PC2
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P3"
                code = My.Settings.PC3
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P4"
                code = My.Settings.PC4
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P5"
                code = My.Settings.PC5
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P6"
                code = My.Settings.PC6
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P7"
                code = My.Settings.PC7
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
            Case "P8"
                code = My.Settings.PC8
                If My.Settings.CopyHEXSign = False Then
                    code = code.Replace("#", "")
                End If
                Clipboard.SetText(code)
        End Select
skip:
    End Sub

    ''' <summary>
    ''' Copies the selected slot as decimal channels separated by ", ". Here the "#" is stripped no
    ''' matter what CopyHEXSign says. The first six remaining characters are then read as three
    ''' two-digit hex pairs.
    ''' </summary>
    Private Sub MenuItem7_Click(sender As Object, e As EventArgs) Handles MenuItem7.Click
        ' Errors are handled the same way as in the hex handler: they jump to skip and nothing is
        ' copied.
        On Error GoTo skip
        ' R, G and B are Strings, so the Double returned by Val is turned into text on assignment,
        ' for example "255".
        Dim R As String, G As String, B As String
        Dim H As String
        Select Case RCSender
            Case "1"
                H = My.Settings.RC1
                ' Stripping "#" first lets the pair positions 1, 3 and 5 line up whether or not
                ' the setting was saved with a leading "#".
                H = Replace(H, "#", "")
                ' Mid takes two characters from a 1-based position, and the "&H" prefix makes Val
                ' read them as hex. For example, "#FF8000" becomes "FF8000". Then "&HFF" gives
                ' 255, "&H80" gives 128 and "&H00" gives 0, and the clipboard receives "255, 128,
                ' 0". A pair of hex digits yields a value from 0 to 255.
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                ' Characters after the sixth are ignored, so a longer value is copied from its
                ' first three pairs only.
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "2"
                H = My.Settings.RC2
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "3"
                H = My.Settings.RC3
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "4"
                H = My.Settings.RC4
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "5"
                H = My.Settings.RC5
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "6"
                H = My.Settings.RC6
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "7"
                H = My.Settings.RC7
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "8"
                H = My.Settings.RC8
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            ' As in the hex handler, the "P" keys repeat the same conversion against PC1 to PC8.
            Case "P1"
                H = My.Settings.PC1
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P2"
                H = My.Settings.PC2
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P3"
                H = My.Settings.PC3
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P4"
                H = My.Settings.PC4
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P5"
                H = My.Settings.PC5
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P6"
                H = My.Settings.PC6
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P7"
                H = My.Settings.PC7
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
            Case "P8"
                H = My.Settings.PC8
                H = Replace(H, "#", "")
                R = Val("&H" & Mid(H, 1, 2))
                G = Val("&H" & Mid(H, 3, 2))
                B = Val("&H" & Mid(H, 5, 2))
                Clipboard.SetText(R & ", " & G & ", " & B)
        End Select
skip:
    End Sub

    ''' <summary>
    ''' Shows a hover highlight only while slot RC1 has no stored value. Visual Basic string
    ''' comparison treats Nothing and "" as equal, so an unset setting and an empty one both count
    ''' as empty.
    ''' </summary>
    Private Sub RC1_Panel_MouseEnter(sender As Object, e As EventArgs) Handles RC1_Panel.MouseEnter
        If My.Settings.RC1 = Nothing Then
            If My.Settings.Theme = "light" Then
                ' Each hover builds a fresh Transition that eases BackColor on the
                ' ease-in-ease-out curve constructed with 50. The light theme targets 192, 194,
                ' 196, and any Theme value other than "light" targets 92, 94, 94.
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC1_Panel, "BackColor", Color.FromArgb(192, 194, 196))
                t.run()
            Else
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC1_Panel, "BackColor", Color.FromArgb(92, 94, 94))
                t.run()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes the enter highlight under the same emptiness test. A slot that received a value while
    ''' the mouse was over it keeps whatever BackColor it has when the mouse leaves.
    ''' </summary>
    Private Sub RC1_Panel_MouseLeave(sender As Object, e As EventArgs) Handles RC1_Panel.MouseLeave
        If My.Settings.RC1 = Nothing Then
            ' Both branches ease to Color.Transparent, so the theme makes no difference to the
            ' result of leaving.
            If My.Settings.Theme = "light" Then
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC1_Panel, "BackColor", Color.Transparent)
                t.run()
            Else
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC1_Panel, "BackColor", Color.Transparent)
                t.run()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same hover highlight as RC1, keyed on setting RC2 and applied to RC2_Panel. A change to the
    ''' colors or timing has to be repeated for each slot's handlers.
    ''' </summary>
    Private Sub RC2_Panel_MouseEnter(sender As Object, e As EventArgs) Handles RC2_Panel.MouseEnter
        If My.Settings.RC2 = Nothing Then
            If My.Settings.Theme = "light" Then
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC2_Panel, "BackColor", Color.FromArgb(192, 194, 196))
                t.run()
            Else
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC2_Panel, "BackColor", Color.FromArgb(92, 94, 94))
                t.run()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns RC2_Panel to transparent under the same test as its enter handler.
    ''' </summary>
    Private Sub RC2_Panel_MouseLeave(sender As Object, e As EventArgs) Handles RC2_Panel.MouseLeave
        If My.Settings.RC2 = Nothing Then
            If My.Settings.Theme = "light" Then
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC2_Panel, "BackColor", Color.Transparent)
                t.run()
            Else
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC2_Panel, "BackColor", Color.Transparent)
                t.run()
            End If
        End If
    End Sub

    ''' <summary>
    ''' RC3 gets the same light and dark hover shades, keyed on setting RC3.
    ''' </summary>
    Private Sub RC3_Panel_MouseEnter(sender As Object, e As EventArgs) Handles RC3_Panel.MouseEnter
        If My.Settings.RC3 = Nothing Then
            If My.Settings.Theme = "light" Then
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC3_Panel, "BackColor", Color.FromArgb(192, 194, 196))
                t.run()
            Else
                Dim t As New Transition(New TransitionType_EaseInEaseOut(50))
                t.add(RC3_Panel, "BackColor", Color.FromArgb(92, 94, 94))
                t.run()
            End If
        End If
    End Sub

End Class
