' TEMPORARY build stub: replaced by the real routines (issue 11). Delete when written.
Partial Friend Class frm_resistance
    Public Sub affichage_elements()
    End Sub
End Class
