' TEMPORARY build stub: replaced by the real kernel, part 4 (issue 10). Delete when written.
Partial Module calculs
    Public Sub calcul_epicycloidal()
    End Sub
End Module
