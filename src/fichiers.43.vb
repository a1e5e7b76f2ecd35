Partial Module fichiers

    ''' <summary>
    ''' Reads a V4 external gear file (.ext). The V4 external and internal pair files hold the same
    ''' fields in the same order (module, angles, hands, tooth counts, shifts, diameters, widths,
    ''' centre distance, materials, reference, mould, strength and tolerance data), so the field
    ''' reader of the internal pair serves both; type_engrenage is already "exter", from the
    ''' extension, when OpenFile_Fichier calls this.
    ''' </summary>
    Public Sub OpenFile_exter(ByRef FileName As String)
        OpenFile_inter(FileName)
    End Sub

End Module
