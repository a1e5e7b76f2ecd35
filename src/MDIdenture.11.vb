Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.IO
Partial Public Class MDIdenture
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Switches the language for one reprint only. The value saved below is restored at the end, so
	''' the user's setting is unchanged afterwards.
	''' </summary>
	Private Sub mnuRapportChmtLangue(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonRapportAnglais.Click, ToolStripButtonRapportFrancais.Click
		' Any error while switching or rebuilding the report is skipped, so the restore steps at
		' the end still run.
		On Error Resume Next
		Dim valeur_langue As Integer
		valeur_langue = langue
        Select Case sender.Name ' changement de langue temporaire
            Case ToolStripButtonRapportFrancais.Name
                MenuOutilsLangue(ToolStripDropDownButtonOutilLangueFR, New System.EventArgs)
            Case ToolStripButtonRapportAnglais.Name
                MenuOutilsLangue(ToolStripDropDownButtonOutilLangueEN, New System.EventArgs)
        End Select

        ' type_rapport decides which report is rebuilt in the new language. A value not listed
        ' here rebuilds nothing, but the language is still switched and restored.
        Select Case type_rapport
            'Rapport de dmensionnement
            Case "GeoElement1" 'Rapport pinon
                mnuRapportElements(ToolStripButtonRapportPignon, New System.EventArgs)
            Case "GeoElement2" 'Rapport roue
                mnuRapportElements(ToolStripButtonRapportRoue, New System.EventArgs)
            Case "GeoEngrenement" 'Rapport engrenèemt
                mnuRapportElements(ToolStripButtonRapportCouronne, New System.EventArgs)
                'Rapport de contrle pignon roue
            Case "Controle"
                mnuRapportElements(ToolStripButtonRapportEngrenement, New System.EventArgs)
                'Rapport coefficients de scurit
            Case "ResistanceMeca"
                mnuRapportElements(ToolStripButtonRapportResistance, New System.EventArgs)
                'Rapport feuille de tolrancement
            Case "TolerancesEngrenement"
                mnuRapportElements(ToolStripButtonRapportCarter, New System.EventArgs)

                'rapport d'outillages
            Case "GeoMouleElement1" 'Rapport pinon
                mnuRapportElements(ToolStripButtonRapportMoule1, New System.EventArgs)
                'Rapport d'outillages
            Case "GeoMouleElement2" 'Rapport roue
                mnuRapportElements(ToolStripButtonRapportMoule2, New System.EventArgs)

                'Rapport personnalis
            Case "personnalise"
                frm_information.affichage_rapport_HTML_Custom(sender, e)

        End Select
		' Only 1000 and 2000 are restored. With any other saved value, the language picked by the
		' button stays in effect.
		If valeur_langue = 1000 Then MenuOutilsLangue(ToolStripDropDownButtonOutilLangueFR, New System.EventArgs)
		If valeur_langue = 2000 Then MenuOutilsLangue(ToolStripDropDownButtonOutilLangueEN, New System.EventArgs)
	End Sub
	''' <summary>
	''' Shows the settings panel instead of the browser, so the user edits the custom report rather
	''' than viewing it.
	''' </summary>
	Private Sub mnuRapportPersonalise(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonRapportPersonalise.Click
		frm_information.affichage_elements()
		frm_information.Panel1.Visible = True
		frm_information.WebBrowser1.Visible = False
		frm_information.BringToFront()
	End Sub

	''' <summary>
	''' Every header field is made visible before the form comes forward, including any that an
	''' earlier view may have hidden.
	''' </summary>
	Private Sub mnuRapportEn_tete(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonRapportEn_tete.Click
		frm_reference.Check1.Visible = True
		frm_reference.Check2.Visible = True
		frm_reference.Check3.Visible = True
		frm_reference.Check4.Visible = True
		frm_reference.Check5.Visible = True
		frm_reference.Check6.Visible = True
		frm_reference.Check7.Visible = True
		frm_reference.Check8.Visible = True
		frm_reference.Check9.Visible = True
		frm_reference.Check10.Visible = True
		frm_reference.affichage_texte_0.Visible = True
		frm_reference.company_Name.Visible = True
		frm_reference.company_Logo.Visible = True
		frm_reference.affichage_texte_6282.Visible = True
		frm_reference.affichage_texte_6284.Visible = True
		frm_reference.BringToFront()
	End Sub

    ' Changement taille de l'cran
    Private Sub ChangeTailleEcran(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_TailleEcran.TextChanged

        ' Only the width is kept, so resolutions with different heights (for example 2560 x 1080
        ' and 2560 x 1440) behave the same. Any text not listed, including partly typed text,
        ' falls back to 1920.
        Select Case ToolStripComboBox_TailleEcran.Text
            Case "7680 x 4320"
                taille_ecran = 7680
            Case "5120 x 2880"
                taille_ecran = 5120
            Case "3840 x 2160"
                taille_ecran = 3840
            Case "3440 x 1440"
                taille_ecran = 3440

            Case "2560 x 1600"
                taille_ecran = 2560
            Case "2560 x 1080"
                taille_ecran = 2560
            Case "2560 x 1440"
                taille_ecran = 2560

            Case "1920 x 1080"
                taille_ecran = 1920
            Case "1920 x 1200"
                taille_ecran = 1920

            Case "1680 x 1050"
                taille_ecran = 1680

            Case "1600 x 900"
                taille_ecran = 1600

            Case "1440 x 900"
                taille_ecran = 1440

            Case "1400 x 1050"
                taille_ecran = 1400

            Case "1366 x 768"
                taille_ecran = 1366

            Case "1360 x 768"
                taille_ecran = 1360

            Case "1280 x 1024", "1280 x 960", "1280 x 800", "1280 x 768", "1280 x 720", "1280 x 600"
                taille_ecran = 1280

            Case "1152 x 864"
                taille_ecran = 1152

            Case "1024 x 768"
                taille_ecran = 1024

            Case Else
                taille_ecran = 1920

        End Select

        ' The choice is saved through the options box that SaveFile_parametrage writes; only a
        ' choice made in the combo itself is saved, not the value set while DENTURE.INI is read.
        frm_option.aff_taille_ecran.Text = ToolStripComboBox_TailleEcran.Text
        If ToolStripComboBox_TailleEcran.Focused Then SaveFile_parametrage()

    End Sub

    ' Choix de l'épure: cercle de pied pignon, cercle de pied roue, cercle de pied couronne, points pignon, points roue, points couronne
    Public Sub mnuExportCerclesPoints(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles ToolStripMenuExportDev_cercle1.Click, ToolStripMenuExportDev_cercle2.Click, ToolStripMenuExportDev_cercle3.Click, ToolStripMenuExportDev_point1.Click, ToolStripMenuExportDev_point2.Click, ToolStripMenuExportDev_point3.Click

        ' The menu item decides both the drawing mode (circles or points) and the title. A sender
        ' not listed leaves both as set by the previous export.
        Select Case sender.Name

            Case ToolStripMenuExportDev_cercle1.Name
                index_export = "cercles"
                frm_tracage.nom_epure.Text = texte_objets(5410) 'cercle de pied pignon

            Case ToolStripMenuExportDev_cercle2.Name
                index_export = "cercles"
                frm_tracage.nom_epure.Text = texte_objets(5420) 'cercle de pied roue

            Case ToolStripMenuExportDev_cercle3.Name
                index_export = "cercles"
                frm_tracage.nom_epure.Text = texte_objets(5430) 'cercle de pied couronne

            Case ToolStripMenuExportDev_point1.Name
                index_export = "points"
                frm_tracage.nom_epure.Text = texte_objets(5460) 'Traage du contour des points pour diamètres aux génératrices et de pied  PIGNON

            Case ToolStripMenuExportDev_point2.Name
                index_export = "points"
                frm_tracage.nom_epure.Text = texte_objets(5470) 'Traage du contour des points pour diamètres aux génératrices et de pied  ROUE

            Case ToolStripMenuExportDev_point3.Name
                index_export = "points"
                frm_tracage.nom_epure.Text = texte_objets(5480) 'Traage du contour des points pour diamètres aux génératrices et de pied  COURONNE

        End Select

        ' This must run after index_export is set, because the drawing step is chosen from that
        ' value.
        frm_tracage.Tracage_Cercles_Points_Tangents()

        ' Pages 3 to 5 are removed and only TabPage4 is added back, so it ends up last. Removing
        ' it first means it is never added twice.
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage3)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage4)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage5)
        frm_tracage.TabControl1.Controls.Add(frm_tracage.TabPage4)
        ' Index 2 is TabPage4 only while exactly two other pages stay ahead of it in TabControl1.
        frm_tracage.TabControl1.SelectedIndex = 2
        frm_tracage.BringToFront()

        frm_tracage.affichage_elements()

        frm_tracage.retracage_dessin(Nothing, New System.EventArgs)

    End Sub

    ' Export texte
    Public Sub mnuExportTxt(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonExportTxt.Click
        ' tester si la version de licence autorise la sauvegarde de fichier
        On Error GoTo ErreurExport
        ' Only these two type_version values allow saving. Every other value shows message 6080
        ' and writes nothing.
        If type_version = 160459 Or type_version = 21158 Then
            SaveFileDialog0.Filter = "Fichiers texte (*.txt)|*.txt|Tous fichiers (*.*)|*.*"
            SaveFileDialog0.FilterIndex = 1
            ' If the dialog is cancelled, FileTXT keeps its previous value and no file is written.
            If SaveFileDialog0.ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileTXT = SaveFileDialog0.FileName
                SaveFile_Fichier_TXT(FileTXT)
            End If
        Else
            message = texte_objets(6080) & vbCrLf 'La sauvegarde n'est pas autorise avec cette version de licence
            Call MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
        End If
        Exit Sub
' Any failure in the dialog or in SaveFile_Fichier_TXT ends up here. The code " error 290" is
' added so this path can be told apart from other errors.
ErreurExport:
        message = texte_objets(6200) & vbCrLf 'Please open a file or create one
        Call MsgBox(message & " error 290", MsgBoxStyle.Exclamation, titre_logiciel)

    End Sub

End Class
