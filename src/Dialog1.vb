Public Class Dialog1

    ' Shown at the first start, before the texts of ressource_textes.TXT are loaded: its
    ' captions are its own, in both languages.
    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = MDIdenture.Icon
        Me.BackColor = MDIdenture.BackColor
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        If OptionFrancais.Checked Then langue = 1000
        If OptionAnglais.Checked Then langue = 2000
        Me.Close()
    End Sub

    ' Cancel leaves langue at 0; the caller then takes English.
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
