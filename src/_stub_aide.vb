' TEMPORARY build stub: replaced by the real routines (issue 13). Delete when written.
Partial Friend Class frm_aide_definition
    Private Sub InitializeComponentPart2()
    End Sub
    Public Sub affichage_elements(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Public Sub Trace_train()
    End Sub
    Private Sub Button32_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
End Class
