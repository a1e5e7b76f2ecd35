''' <summary>
''' Presents shared DXF trace settings in a dialog and writes them back only when OK is clicked.
''' Load copies the parent form's icon and colour, fills the circle-count list with 1 to 5, and
''' checks the radio buttons that match the current string settings. It then sets localized captions
''' through affichage_texte. OK maps each checked button back to its string value and stores both
''' counts, while Cancel closes without changing any setting.
''' </summary>
Public Class Dialog3

    Private Sub Dialog3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = mdidenture.Icon
        Me.BackColor = mdidenture.BackColor

        For i = 1 To 5
            OptionExportDxfNbCercles.Items.Add(i)
        Next i

        ' This default is replaced below by the stored NbCerclesTraceDXF value.
        OptionExportDxfNbCercles.Text = 3

        ' If the setting holds neither expected string, both buttons in that pair keep their
        ' designer state.
        If NbDentsTraceDXF = "1" Then OptionExportDxf1Dent.Checked = True
        If NbDentsTraceDXF = "all" Then OptionExportDxfToutesDent.Checked = True
        If ExportDxfdeveloppante = "lignes" Then OptionExportDxfPoints.Checked = True
        If ExportDxfdeveloppante = "cercles" Then OptionExportDxfCercles.Checked = True

        OptionExportDxfNbPoints.Text = NbPointsTraceDXF
        OptionExportDxfNbCercles.Text = NbCerclesTraceDXF

        affichage_texte()

    End Sub
    Public Sub affichage_texte()
        ' If a lookup fails, only that assignment is skipped and the control keeps its previous
        ' caption.
        On Error Resume Next
        affichage_texte_1806.Text = texte_objets(1806)
        affichage_texte_1830.Text = texte_objets(1830)
        affichage_texte_1835.Text = texte_objets(1835)
        OptionExportDxf1Dent.Text = texte_objets(1833)
        OptionExportDxfToutesDent.Text = texte_objets(1834)

        GroupBox1.Text = texte_objets(1836)
        OptionExportDxfPoints.Text = texte_objets(1837)
        OptionExportDxfCercles.Text = texte_objets(1838)

        OK_Button.Text = texte_objets(2010)
        Cancel_Button.Text = texte_objets(2020)

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        If OptionExportDxf1Dent.Checked Then NbDentsTraceDXF = "1"
        If OptionExportDxfToutesDent.Checked Then NbDentsTraceDXF = "all"
        If OptionExportDxfPoints.Checked Then ExportDxfdeveloppante = "lignes"
        ' Val reads leading digits, so "12x" gives 12 and empty text gives 0. Both counts are
        ' saved whichever option is checked.
        NbPointsTraceDXF = Val(OptionExportDxfNbPoints.Text)
        If OptionExportDxfCercles.Checked Then ExportDxfdeveloppante = "cercles"
        NbCerclesTraceDXF = Val(OptionExportDxfNbCercles.Text)

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
