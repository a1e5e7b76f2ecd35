''' <summary>
''' Confirmation box that answers through the shared ChangerEtage. Loading resets it to "NO", OK
''' sets "YES" and Cancel sets "NO". Closing the window any other way therefore keeps "NO".
''' </summary>
Public Class Dialog4

    Private Sub Dialog4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MDIdenture.Icon
        Me.BackColor = MDIdenture.BackColor
        ChangerEtage = "NO"
        affichage_texte()
    End Sub

    Public Sub affichage_texte()
        ' A caption lookup that fails is skipped, and the later captions are still set.
        On Error Resume Next
        affichage_texte_4862.Text = texte_objets(4862)
        OK_Button.Text = texte_objets(2010)
        Cancel_Button.Text = texte_objets(2020)
    End Sub

    ' The caller (AffichageEtage) changes the active stage only when ChangerEtage is "YES".
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ChangerEtage = "YES"
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ChangerEtage = "NO"
        Me.Close()
    End Sub

End Class
