' TEMPORARY build stub: replaced by the real routines (issue 12). Delete when written.
Partial Class frm_controle
    Public Sub affichage_texte()
    End Sub
    Public Sub affichage_elements()
    End Sub
    Public Sub entree_donnee_1(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
End Class
