' TEMPORARY build stub: replaced by the real kernel, part 2 (issue 8). Delete when written.
Partial Module calculs
    Public Sub calcul_resistance_exter_inter_crem_vis()
    End Sub
End Module
