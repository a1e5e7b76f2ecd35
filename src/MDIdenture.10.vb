' Menu and toolbar handlers of the MDI parent that send the user to the drawing window
' (frm_tracage) and the report window (frm_information). Each drawing handler checks the global
' type_engrenage. It then either puts a drawing title from texte_objets into
' frm_tracage.nom_epure, or shows an information message and stops. On success it rebuilds
' frm_tracage's tabs so that only the wanted page (TabPage3 for generation, TabPage5 for
' tolerance) follows the remaining ones, selects it and redraws. Report handlers tick section
' checkboxes on frm_information and regenerate its HTML report. That report's WebBrowser1 also
' serves page setup, preview and printing, and preview and printing are gated on type_version.
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

#Region "TRACAGE DES ENGRENAGES"

#Region "Tracé dentures engrenages"
    ''' <summary>
    ''' The radio button is set before the gear type is checked, so a refused type still leaves the
    ''' radio choice changed on frm_tracage.
    ''' </summary>
    Public Sub mnuTraceGeneration(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripMenuAccueilTraceGeneration1.Click, ToolStripMenuAccueilTraceGeneration2.Click, ToolStripMenuAccueilTraceGeneration3.Click
        ' sender.name is resolved late-bound and matched against the Name of each menu item wired
        ' to this handler.
        Select Case sender.name
            Case ToolStripMenuAccueilTraceGeneration1.Name
                frm_tracage.RadioButton41.Checked = True
                ' For the first generation drawing, "conique" is refused with message 6140 and
                ' "roue-vis" and "cremaillere" with 6130. A type matched by no Case keeps the
                ' previous title and still goes on to the drawing.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5310)
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                    Case "roue-vis", "cremaillere"
                        message = texte_objets(6130)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
            Case ToolStripMenuAccueilTraceGeneration2.Name
                frm_tracage.RadioButton42.Checked = True
                Select Case type_engrenage
                    ' The second generation drawing also accepts "cremaillere" and "roue-vis";
                    ' only "conique" is refused here.
                    Case "exter", "inter", "gauche", "cremaillere", "roue-vis", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5320)
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
            Case ToolStripMenuAccueilTraceGeneration3.Name
                frm_tracage.RadioButton43.Checked = True
                ' The third generation drawing exists only for "epicycloidal". Case Else sends
                ' every other non-conical type to message 6130.
                Select Case type_engrenage
                    Case "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5330)
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                    Case Else
                        message = texte_objets(6130)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
        End Select
        ' All three optional pages are removed and only TabPage3 is appended. The generation page
        ' therefore always ends up last, whichever page was shown before.
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage3)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage4)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage5)
        frm_tracage.TabControl1.Controls.Add(frm_tracage.TabPage3)

        ' Index 2 is the third tab, which is the page just appended when two pages remain ahead of
        ' it.
        frm_tracage.TabControl1.SelectedIndex = 2
        frm_tracage.BringToFront()
        ' affichage_elements runs before retracage_dessin, and the redraw handler is called
        ' directly with a Nothing sender.
        frm_tracage.affichage_elements()
        frm_tracage.retracage_dessin(Nothing, New System.EventArgs)
    End Sub
#End Region

#Region "Tracé tolérance engrenages"
    ''' <summary>
    ''' The three tolerance items show Panel8 and hide Panel9, while the meshing item does the
    ''' reverse. "gauche" and "conique" are refused by all four.
    ''' </summary>
    Public Sub mnuTraceTolerance(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripMenuAccueilTraceTolerance1.Click, ToolStripMenuAccueilTraceTolerance2.Click, ToolStripMenuAccueilTraceTolerance3.Click, ToolStripMenuAccueilTraceEngrenement.Click
        Select Case sender.name
            Case ToolStripMenuAccueilTraceTolerance1.Name
                frm_tracage.Panel8.Visible = True
                frm_tracage.Panel9.Visible = False
                ' The first tolerance drawing gives "roue-vis" and "cremaillere" their own titles
                ' (5140, 5150) instead of the shared 5110.
                Select Case type_engrenage
                    Case "exter", "inter", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5110)
                    Case "roue-vis"
                        frm_tracage.nom_epure.Text = texte_objets(5140)
                    Case "cremaillere"
                        frm_tracage.nom_epure.Text = texte_objets(5150)
                    Case "gauche"
                        message = texte_objets(6130)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
            Case ToolStripMenuAccueilTraceTolerance2.Name
                frm_tracage.Panel8.Visible = True
                frm_tracage.Panel9.Visible = False
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5120)
                    Case "gauche"
                        message = texte_objets(6130)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
            Case ToolStripMenuAccueilTraceTolerance3.Name
                frm_tracage.Panel8.Visible = True
                frm_tracage.Panel9.Visible = False
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5130)
                    Case "gauche"
                        message = texte_objets(6130)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
            Case ToolStripMenuAccueilTraceEngrenement.Name
                frm_tracage.Panel8.Visible = False
                frm_tracage.Panel9.Visible = True
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5640)
                    Case "gauche"
                        message = texte_objets(6130)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, vbInformation, titre_logiciel)
                        Exit Sub
                End Select
        End Select
        ' Tolerances are computed only when index_calcul_tolerance_effectue is False. A refused
        ' gear type exits before this point, so it never triggers the computation.
        If index_calcul_tolerance_effectue = False Then
            calcul_tolerances()
        End If
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage3)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage4)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage5)
        ' Same tab rebuild as the generation drawing, but TabPage5 is the page appended and
        ' selected.
        frm_tracage.TabControl1.Controls.Add(frm_tracage.TabPage5)

        frm_tracage.TabControl1.SelectedIndex = 2
        frm_tracage.BringToFront()
        frm_tracage.affichage_elements()
        frm_tracage.retracage_dessin(Nothing, New System.EventArgs)
    End Sub
#End Region

#Region "Tracé engrenages 3D"
    ''' <summary>
    ''' Dessin_3D is True only around the XHTML_dessin3D call, and the resulting dessin3D.xhtml is
    ''' then opened with the system's default handler.
    ''' </summary>
    Public Sub mnuTracage3D()
        ' With Resume Next, a failure in XHTML_dessin3D or Process.Start is skipped silently, and
        ' Dessin_3D is still reset to False on the next line.
        On Error Resume Next
        Dessin_3D = True
        XHTML_dessin3D()
        Dessin_3D = False
        ' Replace turns each backslash into the platform separator; on Windows the path is
        ' unchanged.
        System.Diagnostics.Process.Start(Replace(My.Application.Info.DirectoryPath + "\DOCS\X3D\dessin3D.xhtml", "\", System.IO.Path.DirectorySeparatorChar))
    End Sub
#End Region

#End Region

#Region "RAPPORTS TOOLBAR"

#Region "Tableurs"
    ''' <summary>
    ''' Every report button shares this handler. RadioButton6 is selected, CheckBox00 is ticked,
    ''' then the section boxes for the clicked button are ticked. This handler only ever sets boxes
    ''' to True.
    ''' </summary>
    Public Sub mnuRapportElements(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonRapportRoue.Click, ToolStripButtonRapportCouronne.Click, ToolStripButtonRapportEngrenement.Click, ToolStripButtonRapportResistance.Click, ToolStripButtonRapportCarter.Click, ToolStripButtonRapportPignon.Click, ToolStripButtonRapportControle.Click, ToolStripButtonRapportMoule1.Click, ToolStripButtonRapportMoule2.Click, ToolStripButtonRapportMoule3.Click, ToolStripButtonRapportTolerance.Click
        On Error GoTo errorHandler
        ' Selection1 is invoked as if RadioButton6 had been clicked, before its Checked state is
        ' set.
        frm_information.Selection1(frm_information.RadioButton6, New System.EventArgs)
        frm_information.RadioButton6.Checked = True '*Pour ajout en fin de page
        frm_information.CheckBox00.Checked = True
        Select Case sender.name
            Case ToolStripButtonRapportPignon.Name
                frm_information.CheckBox11.Checked = True
            Case ToolStripButtonRapportRoue.Name
                frm_information.CheckBox12.Checked = True
            Case ToolStripButtonRapportCouronne.Name
                frm_information.CheckBox13.Checked = True
            Case ToolStripButtonRapportCarter.Name
                frm_information.CheckBox10.Checked = True
            Case ToolStripButtonRapportEngrenement.Name
                frm_information.CheckBox14.Checked = True
            Case ToolStripButtonRapportResistance.Name
                frm_information.CheckBox15.Checked = True
            Case ToolStripButtonRapportControle.Name
                ' The control report ticks three sections, plus CheckBox34 when the gear type is
                ' "epicycloidal".
                frm_information.CheckBox30.Checked = True
                frm_information.CheckBox32.Checked = True
                frm_information.CheckBox33.Checked = True
                If type_engrenage = "epicycloidal" Then
                    frm_information.CheckBox34.Checked = True
                End If
            Case ToolStripButtonRapportTolerance.Name
                frm_information.CheckBox20.Checked = True
                frm_information.CheckBox21.Checked = True
                frm_information.CheckBox22.Checked = True
                frm_information.CheckBox23.Checked = True
            Case ToolStripButtonRapportMoule1.Name
                frm_information.CheckBox51.Checked = True
            Case ToolStripButtonRapportMoule2.Name
                frm_information.CheckBox52.Checked = True
            Case ToolStripButtonRapportMoule3.Name
                frm_information.CheckBox53.Checked = True
        End Select
        ' The report is regenerated from whatever boxes are ticked at this point.
        frm_information.affichage_rapport_HTML_Custom(Nothing, New System.EventArgs)
        Exit Sub
' Any runtime error above lands here and shows message 6210 with the suffix " error 300".
errorHandler:
        message = texte_objets(6210)
        MsgBox(message & " error 300", vbExclamation, titre_logiciel)
    End Sub
    Private Sub mnuRapportMise_page(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonRapportMise_page.Click
        ' Page setup always targets frm_information's browser, whatever child window is active.
        frm_information.WebBrowser1.ShowPageSetupDialog()
    End Sub
#End Region

#Region "Aperçu avant impression"
    Public Sub mnuRapportApercu(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonRapportApercu.Click
        On Error Resume Next
        ' Preview is offered only for the two accepted type_version values; any other value gets
        ' message 6080.
        If type_version = 160459 Or type_version = 21158 Then
            frm_information.WebBrowser1.ShowPrintPreviewDialog()
        Else
            message = texte_objets(6080)
            MsgBox(message, vbInformation, titre_logiciel)
        End If
    End Sub

#End Region

#Region "Impression"
    Public Sub mnuRapportImprimer(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonRapportImprimer.Click
        On Error Resume Next
        ' The active MDI child decides what is printed.
        frm_actif = Me.ActiveMdiChild
        If type_version = 160459 Or type_version = 21158 Then
            If frm_actif IsNot Nothing AndAlso (frm_actif.name = frm_tracage.Name) Then
                ' For the drawing window, HTML_creation_image is called, image.bmp is loaded into
                ' frm_information and previewed. mnuAffichGeoElement1 is then called after the
                ' preview request.
                HTML_creation_image()
                FileFichier = My.Application.Info.DirectoryPath + "\DOCS\print\image.bmp"
                frm_information.affichage_fichier(FileFichier, New System.EventArgs)
                frm_information.WebBrowser1.ShowPrintPreviewDialog()
                mnuAffichGeoElement1(Nothing, New System.EventArgs)
            End If

            ' For the report window, the report is regenerated before preview so it reflects the
            ' current checkbox selection.
            If frm_actif IsNot Nothing AndAlso (frm_actif.name = frm_information.Name) Then
                frm_information.affichage_rapport_HTML_Custom(Nothing, New System.EventArgs)
                frm_information.WebBrowser1.ShowPrintPreviewDialog()
            End If

            ' Only the drawing and report windows can be printed; any other active child, or none,
            ' gets message 6570.
            If frm_actif Is Nothing OrElse ((frm_actif.name <> frm_tracage.Name) And (frm_actif.name <> frm_information.Name)) Then
                message = texte_objets(6570)
                MsgBox(message, vbInformation, titre_logiciel)
            End If
        Else
            ' Same version gate as the preview button: other type_version values get message 6080.
            message = texte_objets(6080)
            MsgBox(message, vbInformation, titre_logiciel)
        End If
    End Sub
#End Region

#Region "Enregistrer sous"
    Private Sub mnuRapportEnregistrer(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonRapportExport.Click
        ' ShowDialog blocks until Dialog2 closes, so Dispose runs only after the user has finished
        ' with it.
        Dialog2.ShowDialog()
        Dialog2.Dispose()
    End Sub
#End Region

#End Region
End Class
