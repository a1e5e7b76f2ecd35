''' <summary>
''' Form shown inside the MDIdenture parent window for entering a document's reference details
''' (reference, project, index, client, author, date, file, remark and two custom pairs). Each of
''' those inputs has a checkbox, and a shared change handler ticks the matching box whenever its
''' field is edited. On activation the form refreshes the file name, company logo and company name
''' from shared state. affichage_texte fills the labels from the texte_objets table, and Enter in
''' any text field acts as Tab.
''' </summary>
Friend Class frm_reference
    Inherits System.Windows.Forms.Form

    Private Sub frm_reference_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        MdiParent = MDIdenture
        BackColor = MDIdenture.BackColor
        ' Changing the date here can raise ValueChanged, which makes CheckChange tick Check6.
        DateTimePicker.Value = Date.Today
        ' Check9 and Check10 start cleared after the date has been set.
        Check9.CheckState = System.Windows.Forms.CheckState.Unchecked
        Check10.CheckState = System.Windows.Forms.CheckState.Unchecked
    End Sub
    '------------------------------------------------------------------------------
    Public Sub frm_reference_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' If any step below fails, for example a missing logo file, execution skips it and
        ' continues, so the company name is still filled in.
        On Error Resume Next
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
        ' Copying the status-bar text raises TextChanged when the text differs, which ticks Check7
        ' through CheckChange.
        aff_fichier.Text = MDIdenture.ToolStripStatusLabel2.Text
        ' An empty logo path falls back to a default bitmap under the application's DOCS folder.
        If fileCompanyLogo = "" Then fileCompanyLogo = My.Application.Info.DirectoryPath & "\DOCS\company_logo_vide.bmp"
        ' Backslashes are swapped for the platform's directory separator before the image is
        ' loaded.
        company_Logo.Image = System.Drawing.Image.FromFile(Replace(fileCompanyLogo, "\", System.IO.Path.DirectorySeparatorChar))
        company_Name.Text = nom_entreprise
    End Sub
    '------------------------------------------------------------------------------
    Public Sub affichage_texte()
        affichage_texte_3300.Text = texte_objets(3300)
        affichage_texte_3302.Text = texte_objets(3302)
        affichage_texte_3304.Text = texte_objets(3304)
        affichage_texte_3306.Text = texte_objets(3306)
        affichage_texte_3310.Text = texte_objets(3310)
        affichage_texte_3312.Text = texte_objets(3312)
        affichage_texte_3314.Text = texte_objets(3314)
        affichage_texte_3316.Text = texte_objets(3316)
        affichage_texte_6282.Text = texte_objets(6282)
        affichage_texte_6284.Text = texte_objets(6284)

        ' This entry goes into the shared rapport_etude variable rather than onto a control on
        ' this form.
        rapport_etude = texte_objets(3320)
    End Sub
    '------------------------------------------------------------------------------
    Private Sub CheckChange(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles _
            aff_ref_calcul.TextChanged, DateTimePicker.ValueChanged, aff_auteur.TextChanged, aff_client.TextChanged, aff_fichier.TextChanged, aff_indice.TextChanged, aff_projet.TextChanged, aff_remarque.TextChanged, aff_custom11.TextChanged, aff_custom12.TextChanged, aff_custom21.TextChanged, _
            aff_custom22.TextChanged
        Dim nom As Object
        ' The sender is identified by its Name through a late-bound call, and each field then
        ' ticks its own checkbox.
        nom = sender.Name()
        If nom = aff_ref_calcul.Name Then
            Check1.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_projet.Name Then
            Check2.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_indice.Name Then
            Check3.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_client.Name Then
            Check4.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_auteur.Name Then
            Check5.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = DateTimePicker.Name Then
            Check6.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_fichier.Name Then
            Check7.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_remarque.Name Then
            Check8.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_custom11.Name OrElse nom = aff_custom12.Name Then
            Check9.CheckState = System.Windows.Forms.CheckState.Checked
        ElseIf nom = aff_custom21.Name OrElse nom = aff_custom22.Name Then
            Check10.CheckState = System.Windows.Forms.CheckState.Checked
        End If
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub KeyReturn(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles _
        aff_ref_calcul.KeyDown, aff_projet.KeyDown, aff_client.KeyDown, aff_auteur.KeyDown, aff_fichier.KeyDown, aff_indice.KeyDown, aff_remarque.KeyDown, aff_custom11.KeyDown, aff_custom12.KeyDown, aff_custom21.KeyDown, aff_custom22.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Return
                ' Sending a Tab keystroke moves focus to the next control in tab order, so Enter
                ' advances through the fields.
                System.Windows.Forms.SendKeys.Send("{tab}")
        End Select
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub name_entreprise_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles company_Name.Click, company_Logo.Click
        ' Clicking the company name or logo shows text entry 6280 in an information box titled
        ' with titre_logiciel.
        message = texte_objets(6280)
        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
    End Sub
End Class
