' TEMPORARY build stub: replaced by the real kernel (issues 7-10). Delete when written.
Partial Module calculs
    Public Sub calcul_exter_inter_crem_vis()
    End Sub
End Module
