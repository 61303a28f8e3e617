' Stand-in for the transitions library (not served by any registry here): eases a control's Color
' property from its current value to a target over a number of milliseconds, with only the members
' ColourDock calls.
Imports System.Reflection

Namespace Transitions

    Public Class TransitionType_EaseInEaseOut
        Friend ReadOnly Milliseconds As Integer

        Public Sub New(milliseconds As Integer)
            Me.Milliseconds = milliseconds
        End Sub

        ''' <summary>Share of the way done at a share of the time, slow at both ends.</summary>
        Friend Shared Function Ease(t As Double) As Double
            Return If(t < 0.5, 2 * t * t, 1 - 2 * (1 - t) * (1 - t))
        End Function
    End Class

    Public Class Transition
        Private ReadOnly type As TransitionType_EaseInEaseOut
        Private ReadOnly moves As New List(Of Tuple(Of Object, PropertyInfo, Color))
        Private starts As List(Of Color)
        Private ReadOnly clock As New Stopwatch()
        Private WithEvents ticker As New Timer() With {.Interval = 15}

        Public Sub New(type As TransitionType_EaseInEaseOut)
            Me.type = type
        End Sub

        Public Sub add(target As Object, propertyName As String, destination As Color)
            moves.Add(Tuple.Create(target, target.GetType().GetProperty(propertyName), destination))
        End Sub

        Public Sub run()
            starts = moves.Select(Function(m) CType(m.Item2.GetValue(m.Item1), Color)).ToList()
            clock.Start()
            ticker.Start()
            Step_()
        End Sub

        Private Sub Step_() Handles ticker.Tick
            Dim t = Math.Min(1.0, clock.ElapsedMilliseconds / Math.Max(1, type.Milliseconds))
            Dim e = TransitionType_EaseInEaseOut.Ease(t)
            For i = 0 To moves.Count - 1
                Dim a = starts(i), b = moves(i).Item3
                Dim value = If(t >= 1, b, Color.FromArgb(Mix(a.A, b.A, e), Mix(a.R, b.R, e), Mix(a.G, b.G, e), Mix(a.B, b.B, e)))
                moves(i).Item2.SetValue(moves(i).Item1, value)
            Next
            If t >= 1 Then ticker.Stop()
        End Sub

        Private Shared Function Mix(a As Integer, b As Integer, e As Double) As Integer
            Return CInt(a + (b - a) * e)
        End Function
    End Class
End Namespace
