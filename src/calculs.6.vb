' F_involute finds the angle whose involute tan(a) - a reaches a target, stepping upward in three
' ever finer passes. F_ContValNum turns text into a number and flags the control on bad input.
' Both write the shared a, b and message.
Imports System.Math

Partial Module calculs

    Function F_involute(ByVal involute As Double) As Double
        a = 0
        Do
            b = Tan(a) - a
            a = a + 0.001
        Loop Until b >= involute
        ' The loop ends one step past the crossing, so backing off two steps restarts just below
        ' it, e.g. 0.301 to 0.299.
        a = a - 0.002
        Do
            b = Tan(a) - a
            a = a + 0.0001
        Loop Until b >= involute
        a = a - 0.0002
        Do
            b = Tan(a) - a
            a = a + 0.00001
        Loop Until b >= involute
        Return a - 0.00001
    End Function

    Public Function F_ContValNum(ByVal ValNum As String, ByVal element As Object) As Object
        Dim j As Integer

        message = texte_objets(6030)
        If IsNumeric(ValNum) Then
            F_ContValNum = CDbl(ValNum)
            MDIdenture.ErrorProvider.SetError(element, "")
        Else
            If ValNum = "-" Then
                F_ContValNum = 0
                MDIdenture.ErrorProvider.SetError(element, "")
            Else
                F_ContValNum = 0
                MDIdenture.ErrorProvider.SetError(element, message)
            End If
        End If

        ' A comma anywhere overrides the earlier result, giving 0 and the error even when
        ' IsNumeric accepted the text.
        For j = 1 To Len(ValNum)
            If Mid(ValNum, j, 1) = "," Then
                'ValNum est invalide
                F_ContValNum = 0
                MDIdenture.ErrorProvider.SetError(element, message)
            End If
        Next
    End Function

End Module
