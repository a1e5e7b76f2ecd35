Option Strict Off
Option Explicit On

Imports System.Runtime.CompilerServices

''' <summary>
''' The drawing routines pass Double coordinates to Graphics; these overloads take them as they
''' are and hand them on as Single, as the Single overloads of Graphics expect.
''' </summary>
Module dessin_double

    <Extension()> Sub DrawLine(ByVal g As Graphics, ByVal p As Pen, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        g.DrawLine(p, CSng(x1), CSng(y1), CSng(x2), CSng(y2))
    End Sub

    <Extension()> Sub DrawArc(ByVal g As Graphics, ByVal p As Pen, ByVal x As Double, ByVal y As Double, ByVal w As Double, ByVal h As Double, ByVal debut As Double, ByVal balayage As Double)
        g.DrawArc(p, CSng(x), CSng(y), CSng(w), CSng(h), CSng(debut), CSng(balayage))
    End Sub

    <Extension()> Sub DrawEllipse(ByVal g As Graphics, ByVal p As Pen, ByVal x As Double, ByVal y As Double, ByVal w As Double, ByVal h As Double)
        g.DrawEllipse(p, CSng(x), CSng(y), CSng(w), CSng(h))
    End Sub

    <Extension()> Sub FillEllipse(ByVal g As Graphics, ByVal b As Brush, ByVal x As Double, ByVal y As Double, ByVal w As Double, ByVal h As Double)
        g.FillEllipse(b, CSng(x), CSng(y), CSng(w), CSng(h))
    End Sub

End Module
