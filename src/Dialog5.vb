Public Class Dialog5

    ' Progress window shown modeless while a project is saved and during calcul_tolerances;
    ' the callers set ProgressBar1 (0 to 100) and close it.
    Private Sub Dialog5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MDIdenture.Icon
        Me.BackColor = MDIdenture.BackColor
        affichage_texte()
    End Sub

    Public Sub affichage_texte()
        On Error Resume Next
        affichage_texte_2055.Text = texte_objets(2055)
        Me.Text = titre_logiciel
    End Sub

End Class
