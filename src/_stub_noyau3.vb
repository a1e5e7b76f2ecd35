' TEMPORARY build stub: replaced by the real kernel, part 3 (issue 9). Delete when written.
Partial Module calculs
    Public Sub calcul_iso1328_controle_exter_inter_crem_vis()
    End Sub
End Module
