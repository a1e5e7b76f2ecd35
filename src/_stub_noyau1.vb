' TEMPORARY build stub: replaced by the real kernel, part 1 (issue 7). Delete when written.
Partial Module calculs
    Public Sub calcul_exter_inter_crem_vis()
    End Sub
End Module
