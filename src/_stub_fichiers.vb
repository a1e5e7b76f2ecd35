' TEMPORARY build stub: replaced by the real reader (issue 16). Delete when written.
Partial Module fichiers
    Public Sub OpenFile_exter(ByRef FileName As String)
    End Sub
End Module
