' Handles the design toolbar buttons and menu items of the main MDI form. Most handlers redraw one
' child form through its affichage_elements method and bring it to the front, with gear
' calculations run around the redraw. Several handlers share the index_calcul_boucle field: they
' set it to a non-zero value only while a redraw or file-load call runs, and reset it to 0 before
' calculations. The control, tolerance and resistance handlers first check type_engrenage and show
' a message instead of the form for types they refuse. Option Strict Off is what lets the mould
' handler read sender.name late-bound.
Option Strict Off
Option Explicit On

Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form


    '-------------------------------------------------------------------------------
    '                   Modules pour outils de CONCEPTION
    '-------------------------------------------------------------------------------

#Region "Menu 'Concevoir'"

    ''' <summary>
    ''' Saves the current stage and the complete train to temporary files, then reloads the combined
    ''' all-stages file and redraws the reducer diagram. Calculations run both before the saves and
    ''' after the reload.
    ''' </summary>
    Sub mnuAffichReducteur(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button002.Click
        '==============================================
        'Affichage du réducteur sous forme d'un schéma
        '==============================================
        '
        calcul_engrenage()
        calcul_train_complet()

        Dim NomFichierEtage As String = ""
        Dim EtageExistant As String = ""

        ' The current stage name is kept aside so it can be put back into No_etage_train just
        ' before the all-stages file is opened, whatever the two save calls do to it.
        EtageExistant = No_etage_train
        '
        '
        Select Case No_etage_train
            ' Each stage maps to its own temporary file under DOCS in the application folder, e.g.
            ' "etage_3" with NoLogicielOuvert 7 gives ...\DOCS\etage3_7.tmp. There is no Case
            ' Else, so any other value leaves NomFichierEtage at its initial value when it reaches
            ' the save call.
            Case "etage_1"
                NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp"
            Case "etage_2"
                NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp"
            Case "etage_3"
                NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp"
            Case "etage_4"
                NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp"
            Case "etage_5"
                NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp"
            Case "etage_6"
                NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp"
        End Select
        '
        '
        SaveFile_Fichier_etage_V6(NomFichierEtage)
        ' The stage file is written before the complete-train file, and both saves happen before
        ' the reload below.
        SaveFile_Fichier_complet_V6()
        '
        '==========================================
        'Ouverture d'un fichier etage "tous etages"
        '==========================================
        '
        index_calcul_boucle = 2
        ' index_calcul_boucle, set to 2 just above, stays at that value only for the OpenFile call
        ' and is reset to 0 right after it.
        NomFichierEtage = My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp"
        No_etage_train = EtageExistant
        ' The combined file uses the same NoLogicielOuvert suffix as the per-stage files, e.g.
        ' ...\DOCS\etage_all_7.tmp.
        OpenFile_Fichier_etage_V6(NomFichierEtage)
        index_calcul_boucle = 0
        '
        '
        'Affichage des boutons d'accès
        affichage_boutons()
        'Affichage des éléments de dessin
        frm_reducteur.affichage_elements()
        'Calcul de l'engrenage
        calcul_engrenage()
        ' This second round of calculations runs on what the reload and redraw produced, before
        ' the diagram form is brought forward.
        calcul_train_complet()
        '
        frm_reducteur.BringToFront()
        '
    End Sub

    ''' <summary>
    ''' index_calcul_boucle is 1 only while the form redraws. Two tooth-related toolbar buttons are
    ''' then enabled, and calcul_engrenage runs after the flag is back to 0. The second and third
    ''' element handlers follow the same order.
    ''' </summary>
    Sub mnuAffichGeoElement1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilPignon.Click, ToolStripMenuItemCtrF1.Click
        '==================================
        'Affichage du 1er élement d'engrenage
        '==================================
        index_calcul_boucle = 1
        frm1_pignon.affichage_elements()
        'active la création de roue par les dents
        ToolStripButtonAccueilHauteurDent.Enabled = True
        ToolStripButtonAccueilRayon_pied.Enabled = True
        frm1_pignon.BringToFront()
        index_calcul_boucle = 0
        ' The calculation comes after the reset, so it never runs with the flag at 1.
        calcul_engrenage()
    End Sub

    Sub mnuAffichGeoElement2(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilRoue.Click, ToolStripMenuItemCtrF2.Click
        '================================
        'Affichage du 2eme élement d'engrenage
        '================================
        index_calcul_boucle = 1

        frm2_roue.affichage_elements()
        'active la création de roue par les dents
        ToolStripButtonAccueilHauteurDent.Enabled = True
        ToolStripButtonAccueilRayon_pied.Enabled = True
        '
        frm2_roue.BringToFront()
        index_calcul_boucle = 0
        calcul_engrenage()
    End Sub

    Sub mnuAffichGeoElement3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAccueilCouronne.Click
        '================================
        'Affichage du 3eme élement d'engrenage
        '================================
        index_calcul_boucle = 1
        frm3_roue.affichage_elements()
        'active la création de roue par les dents
        ToolStripButtonAccueilHauteurDent.Enabled = True
        ToolStripButtonAccueilRayon_pied.Enabled = True
        '
        frm3_roue.BringToFront()
        index_calcul_boucle = 0
        calcul_engrenage()
    End Sub

    Sub mnuAffichGeoCarter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilCarter.Click, ToolStripMenuItemCtrF3.Click
        '==============================================
        'Affichage conception de la géoemtrie du carter
        '==============================================
        affichage_zone_menu(Nothing, New System.EventArgs())
        ' affichage_zone_menu is called directly, as if it were an event handler, with no sender,
        ' before the housing form is drawn.
        frm0_carter.affichage_elements()
        frm0_carter.BringToFront()
    End Sub

    Sub mnuAffichGeoControle(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilControle.Click
        '================================
        'Affichage des cotes de controle
        '=================================
        '
        Select Case type_engrenage
            ' Control dimensions are drawn for these six gear types. "conique" gets text 6130 in
            ' an information box (style 64), and any type not listed does nothing.
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                frm_controle.affichage_elements()
                frm_controle.BringToFront()
            Case "conique"
                message = texte_objets(6130)
                MsgBox(message, 64, titre_logiciel)
        End Select

    End Sub

    ''' <summary>
    ''' analyse_resultat is called directly after the drawing, so results are computed before the
    ''' form comes forward.
    ''' </summary>
    Sub mnuAffichEngrenement(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilEngrenement.Click
        '================================
        'Affichage approché de l'engrenement
        '================================
        'Affichage des éléments de dessin
        frm_analyse.affichage_elements()
        'Calcul de l'engrenage
        frm_analyse.analyse_resultat(Nothing, New System.EventArgs())
        frm_analyse.BringToFront()
    End Sub
    Sub mnuAffichTolerance(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilTolerance.Click
        '================================
        'Affichage de l'étude d'interchangeabilité
        '================================
        '
        Select Case type_engrenage
            ' This is the same gate as the control handler: the same six types are allowed, and
            ' "conique" is refused with text 6130.
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                frm_tolerance.affichage_elements()
                frm_tolerance.BringToFront()
            Case "conique"
                message = texte_objets(6130)
                MsgBox(message, 64, titre_logiciel)
        End Select
        '
    End Sub
    Sub mnuAffichResistance(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilResistance.Click
        '================================
        'Affichage de la resistance
        '================================
        '
        Select Case type_engrenage
            ' Unlike control and tolerance, resistance accepts "conique" and refuses "gauche"
            ' instead. After the drawing, AffichageCoupleVitesseNbcycles is called directly with
            ' no sender.
            Case "exter", "inter", "roue-vis", "cremaillere", "conique", "epicycloidal"
                frm_resistance.affichage_elements()
                frm_resistance.AffichageCoupleVitesseNbcycles(Nothing, New System.EventArgs())
                frm_resistance.BringToFront()

            Case "gauche"
                message = texte_objets(6130)
                MsgBox(message, 64, titre_logiciel)
        End Select
        '
    End Sub

    ''' <summary>
    ''' One handler serves all three mould menu items. The form is shown and docked to fill before
    ''' its elements are drawn, and then the tab matching the clicked item is selected.
    ''' </summary>
    Sub mnuAffichMoule(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles ToolStripMenuOutilsMoule1.Click, ToolStripMenuOutilsMoule2.Click, ToolStripMenuOutilsMoule3.Click
        '==============================================
        'Affichage conception du moule
        '==============================================
        frm_moule.Show()
        frm_moule.Dock() = DockStyle.Fill
        frm_moule.affichage_elements()

        ' sender is typed Object, so .name is resolved at run time, which Option Strict Off
        ' allows. For example, a click on ToolStripMenuOutilsMoule2 selects tab index 1. A sender
        ' matching none of the three names leaves the tab unchanged.
        Select Case sender.name
            Case ToolStripMenuOutilsMoule1.Name
                frm_moule.TabControl1.SelectedIndex = 0
            Case ToolStripMenuOutilsMoule2.Name
                frm_moule.TabControl1.SelectedIndex = 1
            Case ToolStripMenuOutilsMoule3.Name
                frm_moule.TabControl1.SelectedIndex = 2
        End Select
        frm_moule.BringToFront()
        '
    End Sub

    Sub mnuAffichLogoLogiciel(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LogoLogiciel11.DoubleClick, LogoLogiciel21.DoubleClick, LogoLogiciel31.DoubleClick, LogoLogiciel41.DoubleClick
        '=========================================
        'Affichage du site d'information
        '=========================================

        If (type_modele = "GE6") Then
            ' Only model type "GE6" reacts to a double-click on any of the four logos, passing a
            ' fixed web address through the shared FileFichier field to the information form.
            ' Other model types do nothing.
            FileFichier = ("http://logiciel-info.example")
            frm_information.affichage_fichier(FileFichier, New System.EventArgs())
        End If

    End Sub

#End Region

End Class
