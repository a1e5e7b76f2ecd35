' Switches the gear train between its six stages when one of the six stage buttons is clicked.
' Clicking the stage already active does nothing. Otherwise the operator may first be asked to
' confirm. The outgoing stage's gear type is then read from its drop-down and its data is saved.
' After that the method makes the new stage current, reloads the shared stage file and recomputes.
' Finally it re-triggers the toolbar entry for whichever MDI child is open, then shows element 1
' or element 2 geometry. The stage is held in the shared No_etage_train, so it must still name the
' old stage during the save and only change afterwards.
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

#Region "PROCEDURE (Affichage des donnees lors du click sur un bouton de changement d'etage)"

    ''' <summary>
    ''' Affectation des données 'mod_variable.No_etage_train' lors du click sur un bouton etage.
    ''' On affiche l'etage correspondant au bouton click
    ''' </summary>
    ''' <param name="sender">bouton</param>
    ''' <param name="e"></param>
    ''' <remarks>Si on change d'etage alors on affiche un message</remarks>

    Public Sub AffichageEtage(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button300.Click, Button500.Click, Button100.Click, Button200.Click, Button600.Click, Button400.Click
        ' Enregistrement des données de l'etage actif avant de passer à un autre etage
        Dim chemin_etage As String = ""
        ' Receives the stage code of the clicked button, in the same "etage_N" form that
        ' No_etage_train holds, so the two can be compared directly.
        Dim No_etageActif As String = ""
        ' The sender is matched by its control Name, read late-bound from the Object parameter.
        ' The handler is wired only to the six stage buttons, so one case always hits.
        Select Case sender.name
            Case Button100.Name
                No_etageActif = "etage_1"
            Case Button200.Name
                No_etageActif = "etage_2"
            Case Button300.Name
                No_etageActif = "etage_3"
            Case Button400.Name
                No_etageActif = "etage_4"
            Case Button500.Name
                No_etageActif = "etage_5"
            Case Button600.Name
                No_etageActif = "etage_6"
        End Select
        ' A click on the button of the stage already loaded falls through with no save, reload or
        ' redraw. For example, if No_etage_train is "etage_1", a click on Button300 gives
        ' "etage_3", which differs, so the switch goes ahead.
        If No_etageActif <> No_etage_train Then

            ' Demande si l'operateur veut bien changer d'étage
            '************************************************************************
            If MsgChangementEtage = "MsgChangementEtageYES" Then
                ' The confirmation dialog is shown modally, and only when the
                ' "MsgChangementEtageYES" setting is on.
                Dialog4.ShowDialog()
                ' The dialog is disposed right after it closes. The next test goes ahead if
                ' ChangerEtage is "YES", or if MsgChangementEtage is "MsgChangementEtageNO",
                ' meaning no confirmation is wanted and the switch happens whatever ChangerEtage
                ' holds.
                Dialog4.Dispose()
            End If

            ' Verification que l'operateur peut changer d'étage
            If ChangerEtage = "YES" Or MsgChangementEtage = "MsgChangementEtageNO" Then

                ' Sauvegarde de l'etage actif 
                ' (Fichier mdb pour les parametes)
                ' (Fichier ini pour les variables de centrage et d'affichage de l'étage actif)
                '*********************************************************
                Select Case No_etage_train
                    ' No_etage_train still names the stage being left at this point. The gear type
                    ' and save path here therefore describe the outgoing stage, and must be worked
                    ' out before No_etage_train is overwritten below.
                    Case "etage_1"
                        ' affiche_element2 is reset to True for each of stages 1 to 3, then
                        ' cleared if the second menu set is the one selected.
                        affiche_element2 = True
                        ' The gear type comes from comparing the drop-down caption with the menu
                        ' item captions. If the caption matches none of them, type_engrenage keeps
                        ' whatever value it held before.
                        Select Case ToolStripDropDownButton100.Text
                            ' Stages 1 to 3 have two menu sets: the 10x items and the 1x items.
                            ' Both map to the same type, except that "gauche" and "epicycloidal"
                            ' can only come from the 10x items.
                            Case ToolStripMenuItem101.Text, ToolStripMenuItem11.Text
                                type_engrenage = "exter"
                            Case ToolStripMenuItem102.Text, ToolStripMenuItem12.Text
                                type_engrenage = "inter"
                            Case ToolStripMenuItem103.Text, ToolStripMenuItem13.Text
                                type_engrenage = "roue-vis"
                            Case ToolStripMenuItem104.Text, ToolStripMenuItem14.Text
                                type_engrenage = "conique"
                            Case ToolStripMenuItem105.Text
                                type_engrenage = "gauche"
                            Case ToolStripMenuItem106.Text, ToolStripMenuItem16.Text
                                type_engrenage = "cremaillere"
                            Case ToolStripMenuItem107.Text
                                type_engrenage = "epicycloidal"
                        End Select
                        ' A 1x selection hides Label100. For example, a caption equal to
                        ' ToolStripMenuItem12.Text gives type "inter" and affiche_element2 False,
                        ' while the same type chosen through ToolStripMenuItem102 leaves the label
                        ' visible.
                        If ToolStripDropDownButton100.Text = ToolStripMenuItem11.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem12.Text _
                        Or ToolStripDropDownButton100.Text = ToolStripMenuItem13.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem14.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem16.Text Then
                            affiche_element2 = False
                        End If
                        Label100.Visible = affiche_element2
                        ' Each stage is saved under its own file in the DOCS folder beside the
                        ' executable, suffixed with NoLogicielOuvert. For instance, a value of 3
                        ' gives "etage1_3.tmp".
                        chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage1_" + CStr(NoLogicielOuvert) + ".tmp"
                    Case "etage_2"
                        ' Stage 2 follows the same rules as stage 1, using the 20x and 2x menu
                        ' items and Label200.
                        affiche_element2 = True
                        Select Case ToolStripDropDownButton200.Text
                            Case ToolStripMenuItem201.Text, ToolStripMenuItem21.Text
                                type_engrenage = "exter"
                            Case ToolStripMenuItem202.Text, ToolStripMenuItem22.Text
                                type_engrenage = "inter"
                            Case ToolStripMenuItem203.Text, ToolStripMenuItem23.Text
                                type_engrenage = "roue-vis"
                            Case ToolStripMenuItem204.Text, ToolStripMenuItem24.Text
                                type_engrenage = "conique"
                            Case ToolStripMenuItem205.Text
                                type_engrenage = "gauche"
                            Case ToolStripMenuItem206.Text, ToolStripMenuItem26.Text
                                type_engrenage = "cremaillere"
                            Case ToolStripMenuItem207.Text
                                type_engrenage = "epicycloidal"
                        End Select
                        If ToolStripDropDownButton200.Text = ToolStripMenuItem21.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem22.Text _
                        Or ToolStripDropDownButton200.Text = ToolStripMenuItem23.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem24.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem26.Text Then
                            affiche_element2 = False
                        End If
                        Label200.Visible = affiche_element2
                        chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage2_" + CStr(NoLogicielOuvert) + ".tmp"
                    Case "etage_3"
                        ' Stage 3 follows the same rules as stage 1, using the 30x and 3x menu
                        ' items and Label300.
                        affiche_element2 = True
                        Select Case ToolStripDropDownButton300.Text
                            Case ToolStripMenuItem301.Text, ToolStripMenuItem31.Text
                                type_engrenage = "exter"
                            Case ToolStripMenuItem302.Text, ToolStripMenuItem32.Text
                                type_engrenage = "inter"
                            Case ToolStripMenuItem303.Text, ToolStripMenuItem33.Text
                                type_engrenage = "roue-vis"
                            Case ToolStripMenuItem304.Text, ToolStripMenuItem34.Text
                                type_engrenage = "conique"
                            Case ToolStripMenuItem305.Text
                                type_engrenage = "gauche"
                            Case ToolStripMenuItem306.Text, ToolStripMenuItem36.Text
                                type_engrenage = "cremaillere"
                            Case ToolStripMenuItem307.Text
                                type_engrenage = "epicycloidal"
                        End Select
                        If ToolStripDropDownButton300.Text = ToolStripMenuItem31.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem32.Text _
                        Or ToolStripDropDownButton300.Text = ToolStripMenuItem33.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem34.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem36.Text Then
                            affiche_element2 = False
                        End If
                        Label300.Visible = affiche_element2
                        chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage3_" + CStr(NoLogicielOuvert) + ".tmp"
                    ' Stages 4 to 6 have a single menu set each. They neither touch
                    ' affiche_element2 nor change a label's visibility.
                    Case "etage_4"
                        Select Case ToolStripDropDownButton400.Text
                            Case ToolStripMenuItem401.Text
                                type_engrenage = "exter"
                            Case ToolStripMenuItem402.Text
                                type_engrenage = "inter"
                            Case ToolStripMenuItem403.Text
                                type_engrenage = "roue-vis"
                            Case ToolStripMenuItem404.Text
                                type_engrenage = "conique"
                            Case ToolStripMenuItem405.Text
                                type_engrenage = "gauche"
                            Case ToolStripMenuItem406.Text
                                type_engrenage = "cremaillere"
                            Case ToolStripMenuItem407.Text
                                type_engrenage = "epicycloidal"
                        End Select
                        ' Same naming scheme as the other stages: "etage4_" plus NoLogicielOuvert,
                        ' with a .tmp extension.
                        chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage4_" + CStr(NoLogicielOuvert) + ".tmp"
                    Case "etage_5"
                        Select Case ToolStripDropDownButton500.Text
                            Case ToolStripMenuItem501.Text
                                type_engrenage = "exter"
                            Case ToolStripMenuItem502.Text
                                type_engrenage = "inter"
                            Case ToolStripMenuItem503.Text
                                type_engrenage = "roue-vis"
                            Case ToolStripMenuItem504.Text
                                type_engrenage = "conique"
                            Case ToolStripMenuItem505.Text
                                type_engrenage = "gauche"
                            Case ToolStripMenuItem506.Text
                                type_engrenage = "cremaillere"
                            Case ToolStripMenuItem507.Text
                                type_engrenage = "epicycloidal"
                        End Select
                        chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage5_" + CStr(NoLogicielOuvert) + ".tmp"
                    Case "etage_6"
                        Select Case ToolStripDropDownButton600.Text
                            Case ToolStripMenuItem601.Text
                                type_engrenage = "exter"
                            Case ToolStripMenuItem602.Text
                                type_engrenage = "inter"
                            Case ToolStripMenuItem603.Text
                                type_engrenage = "roue-vis"
                            Case ToolStripMenuItem604.Text
                                type_engrenage = "conique"
                            Case ToolStripMenuItem605.Text
                                type_engrenage = "gauche"
                            Case ToolStripMenuItem606.Text
                                type_engrenage = "cremaillere"
                            Case ToolStripMenuItem607.Text
                                type_engrenage = "epicycloidal"
                        End Select
                        ' If No_etage_train held none of the six codes, chemin_etage stays an
                        ' empty string when it reaches the save call below.
                        chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage6_" + CStr(NoLogicielOuvert) + ".tmp"
                End Select

                'sauvegarde du fichier mdb (parametres dimensionnels)
                fichiers.SaveFile_Fichier_etage_V6(chemin_etage)

                'sauvegarde du fichier text (variables de centrage)
                fichiers.SaveFile_Fichier_complet_V6()

                ' Affichage des boutons
                affiche_element2 = True
                ' Only here does No_etage_train move to the new stage. For stages 1 to 3,
                ' affiche_element2 is recomputed from the new stage's drop-down, with the same
                ' 1x/2x/3x rule as above. For stages 4 to 6 it stays True. Nothing later in this
                ' method applies it to a label.
                Select Case sender.name
                    Case Button100.Name
                        No_etage_train = "etage_1"
                        If ToolStripDropDownButton100.Text = ToolStripMenuItem11.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem12.Text _
                        Or ToolStripDropDownButton100.Text = ToolStripMenuItem13.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem14.Text Or ToolStripDropDownButton100.Text = ToolStripMenuItem16.Text Then
                            affiche_element2 = False
                        End If
                    Case Button200.Name
                        No_etage_train = "etage_2"
                        If ToolStripDropDownButton200.Text = ToolStripMenuItem21.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem22.Text _
                        Or ToolStripDropDownButton200.Text = ToolStripMenuItem23.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem24.Text Or ToolStripDropDownButton200.Text = ToolStripMenuItem26.Text Then
                            affiche_element2 = False
                        End If
                    Case Button300.Name
                        No_etage_train = "etage_3"
                        If ToolStripDropDownButton300.Text = ToolStripMenuItem31.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem32.Text _
                        Or ToolStripDropDownButton300.Text = ToolStripMenuItem33.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem34.Text Or ToolStripDropDownButton300.Text = ToolStripMenuItem36.Text Then
                            affiche_element2 = False
                        End If
                    ' Stages 4 to 6 only update the stage code.
                    Case Button400.Name
                        No_etage_train = "etage_4"
                    Case Button500.Name
                        No_etage_train = "etage_5"
                    Case Button600.Name
                        No_etage_train = "etage_6"
                End Select

                ' Chargement des données etage. 
                ' (Fichier mdb pour les parametes)
                ' (Fichier ini pour les variables de centrage et d'affichage de l'étage actif)
                index_calcul_boucle = 2 'Evite de faire des calculs inutiles
                ' The reload reads one shared "etage_all_" file whose name does not depend on the
                ' target stage, not the per-stage file written above. It sits between
                ' index_calcul_boucle set to 2 and reset to 0, so the reset must stay after the
                ' open call.
                chemin_etage = My.Application.Info.DirectoryPath() + "\DOCS\" + "etage_all_" + CStr(NoLogicielOuvert) + ".tmp"
                ' Loads the data that the following display and calculation calls work on.
                fichiers.OpenFile_Fichier_etage_V6(chemin_etage)
                ' Calculations are normal again from here, before the explicit recomputation.
                index_calcul_boucle = 0

                ' The buttons are refreshed for the new stage before the gear calculation runs on
                ' the reloaded data.
                affichage_boutons()
                calcul_engrenage()
                ' The tolerance flag is cleared after every stage switch, so tolerance results are
                ' treated as not yet computed for the new stage.
                index_calcul_tolerance_effectue = False

                ' Affichage de la fenêtre en cours
                Select Case If(ActiveMdiChild IsNot Nothing, ActiveMdiChild.Name, String.Empty)
                    ' The open MDI child is identified by comparing its Name with each known form.
                    ' With no child open the empty string matches no case and no view is
                    ' refreshed. For the pinion and wheel forms, the Activated handler is called
                    ' directly and the matching toolbar button is then clicked.
                    Case (frm1_pignon.Name)   ' Accueil Pignon
                        frm1_pignon.frm1_pignon_Activated(Nothing, New System.EventArgs())
                        Me.ToolStripButtonAccueilPignon.PerformClick()

                    Case (frm2_roue.Name)     ' Accueil Roue
                        frm2_roue.frm2_roue_Activated(Nothing, New System.EventArgs())
                        Me.ToolStripButtonAccueilRoue.PerformClick()

                    ' The ring view is kept only for an epicycloidal train. For every other gear
                    ' type the wheel view is shown instead.
                    Case (frm3_roue.Name)     ' Accueil Couronne
                        ' This choice uses the type_engrenage found for the outgoing stage above.
                        ' The reload and calculation in this method do not assign it.
                        Select Case type_engrenage
                            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                frm2_roue.frm2_roue_Activated(Nothing, New System.EventArgs())
                                Me.ToolStripButtonAccueilRoue.PerformClick()
                            Case "epicycloidal"
                                frm3_roue.frm3_roue_Activated(Nothing, New System.EventArgs())
                                Me.ToolStripButtonAccueilCouronne.PerformClick()
                        End Select

                    ' Housing, mesh analysis, strength and inspection views are refreshed only by
                    ' clicking their toolbar buttons.
                    Case (frm0_carter.Name)   ' Accueil Carter
                        Me.ToolStripButtonAccueilCarter.PerformClick()

                    Case (frm_analyse.Name)   ' Accueil Engrenement
                        Me.ToolStripButtonAccueilEngrenement.PerformClick()

                    Case (frm_resistance.Name)   ' Accueil Résistance
                        Me.ToolStripButtonAccueilResistance.PerformClick()

                    Case (frm_controle.Name)   ' Accueil Controle
                        Me.ToolStripButtonAccueilControle.PerformClick()

                    Case (frm_tracage.Name)   ' Accueil Tracage
                        ' The drawing window is recognised by its title text, compared with
                        ' entries of the texte_objets table by index. Each group of titles maps to
                        ' the menu or toolbar item that redraws that kind of plot. If no title
                        ' matches, nothing is clicked.
                        Select Case frm_tracage.nom_epure.Text
                            Case texte_objets(5010), texte_objets(5050), texte_objets(5040), texte_objets(5060)  ' Trace du pignon
                                Me.ToolStripButtonAccueilTraceElement1.PerformClick()
                            Case texte_objets(5020), texte_objets(5070)  ' Trace de la roue
                                Me.ToolStripButtonAccueilTraceElement2.PerformClick()
                            ' Ring drawings redraw as element 3 only for an epicycloidal train.
                            ' Any other type falls back to the element 2 item, and an unlisted
                            ' type clicks nothing.
                            Case texte_objets(5030)  ' Trace de la couronne
                                Select Case type_engrenage
                                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                        Me.ToolStripButtonAccueilTraceElement2.PerformClick()
                                    Case "epicycloidal"
                                        Me.ToolStripButtonAccueilTraceElement3.PerformClick()
                                End Select
                            ' Three titles all lead to the mesh drawing.
                            Case texte_objets(5610), texte_objets(5620), texte_objets(5630)  ' Trace d'engrenement
                                Me.ToolStripButtonAccueilTraceEngrenement.PerformClick()
                            Case texte_objets(5210), texte_objets(5240), texte_objets(5250)  ' "Traçage d'une pige pignon"
                                Me.ToolStripMenuAccueilTracePige1.PerformClick()
                            Case texte_objets(5220) ' "Traçage d'une pige roue"
                                Me.ToolStripMenuAccueilTracePige2.PerformClick()
                            ' A ring measuring-pin trace follows the same
                            ' epicycloidal-or-element-2 rule as the ring drawing.
                            Case texte_objets(5230) ' "Traçage d'une pige couronne"
                                Select Case type_engrenage
                                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                        Me.ToolStripMenuAccueilTracePige2.PerformClick()
                                    Case "epicycloidal"
                                        Me.ToolStripMenuAccueilTracePige3.PerformClick()
                                End Select
                            Case texte_objets(5310)  ' "Traçage de la génération du pignon"
                                Me.ToolStripMenuAccueilTraceGeneration1.PerformClick()
                            Case texte_objets(5320)  ' "Traçage de la génération de la roue"
                                Me.ToolStripMenuAccueilTraceGeneration2.PerformClick()
                            ' A ring generation trace follows the same rule.
                            Case texte_objets(5330)  ' "Traçage de la génération de la couronne"
                                Select Case type_engrenage
                                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                        Me.ToolStripMenuAccueilTraceGeneration2.PerformClick()
                                    Case "epicycloidal"
                                        Me.ToolStripMenuAccueilTraceGeneration3.PerformClick()
                                End Select
                            Case texte_objets(5110), texte_objets(5140), texte_objets(5150) ' "Traçage du contrôle par cotes sur dents du pignon"
                                Me.ToolStripMenuAccueilTraceTolerance1.PerformClick()
                            Case texte_objets(5120)  ' "Traçage du contrôle par cotes sur dents de la roue"
                                Me.ToolStripMenuAccueilTraceTolerance2.PerformClick()
                            ' A ring span-measurement trace follows the same rule.
                            Case texte_objets(5130)  ' "Traçage du contrôle par cotes sur dents de la couronne"
                                Select Case type_engrenage
                                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                        Me.ToolStripMenuAccueilTraceTolerance2.PerformClick()
                                    Case "epicycloidal"
                                        Me.ToolStripMenuAccueilTraceTolerance3.PerformClick()
                                End Select
                            Case texte_objets(5360) ' "Traçage du moule 1"
                                Me.ToolStripMenuOutilsMoule1.PerformClick()
                            Case texte_objets(5370) ' "Traçage du moule 2"
                                Me.ToolStripMenuOutilsMoule2.PerformClick()
                            ' The third mould follows the same rule: mould 3 for epicycloidal,
                            ' otherwise mould 2.
                            Case texte_objets(5380) ' "Traçage du moule 3"
                                Select Case type_engrenage
                                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                        Me.ToolStripMenuOutilsMoule2.PerformClick()
                                    Case "epicycloidal"
                                        Me.ToolStripMenuOutilsMoule3.PerformClick()
                                End Select
                            ' The pinion circle export is redrawn directly, whether the title is
                            ' the creation one or the plot one.
                            Case texte_objets(5410), texte_objets(5460) ' "Création du fichier cercle du pignon" ou "Tracage du fichier cercle du pignon"
                                Me.ToolStripMenuExportDev_cercle1.PerformClick()
                            ' These two titles choose between the element 2 and element 3 circle
                            ' exports according to type_engrenage.
                            Case texte_objets(5420), texte_objets(5470) ' "Création du fichier cercle de la roue" ou "Tracage du fichier cercle de la roue"
                                Select Case type_engrenage
                                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                                        Me.ToolStripMenuExportDev_cercle2.PerformClick()
                                    Case "epicycloidal"
                                        Me.ToolStripMenuExportDev_cercle3.PerformClick()
                                End Select
                        End Select

                End Select
                ' Affichage de la derniere etude realisee (Analyse ou controle dimensionnel)
                Select Case Me.aff1_type_engrenage.Text
                    ' This runs whatever child is open. The three items are the second-set "inter"
                    ' entries of stages 1 to 3, so when the summary caption matches one of them,
                    ' the geometry of element 2 is shown.
                    Case ToolStripMenuItem12.Text, ToolStripMenuItem22.Text, ToolStripMenuItem32.Text
                        Me.mnuAffichGeoElement2(Nothing, New System.EventArgs())
                    ' Any other caption, including an empty one, shows the geometry of element 1.
                    Case Else
                        Me.mnuAffichGeoElement1(Nothing, New System.EventArgs())
                End Select

            End If
        End If

    End Sub

#End Region


End Class
