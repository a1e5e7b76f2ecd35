' Rebuilds the main window's home, trace, report, export and context-menu items, and some controls
' on frm_controle and frm_reducteur, from shared state in mod_variables. affichage_boutons first
' hides the home toolstrips and resets every item to its full, visible state. It then picks
' images, labels and tooltips from type_engrenage, and derives other menu labels from those button
' texts. It highlights the active stage button from No_etage_train and mirrors the result into the
' summary labels and the report and export menus. Finally it trims items using the stage dropdown
' texts, affiche_element2 and the tolerance flag, then shows the toolstrips again, so these steps
' must stay in this order.
Partial Public Class MDIdenture
    Inherits Form

    '********************************************************************************************
    '                   MISE EN PLACE DES BOUTONS ACCUEIL
    '********************************************************************************************
    Public Sub affichage_boutons()

        ' The three home toolstrips and the two layout panels stay hidden for the whole rebuild
        ' and are shown again only by the last block of this method. Every visibility, text and
        ' image change below is therefore applied while they are off screen. Any new early exit
        ' must still reach that last block, or the home area stays hidden.
        ToolStripAccueilComposants.Visible = False
        ToolStripAccueilTraces.Visible = False
        ToolStripAccueilAnalyses.Visible = False
        TableLayoutPanel12.Visible = False
        TableLayoutPanel13.Visible = False

        '  *** ACTIVATION d' AFFICHAGE DES BOUTONS DE BASE***
        ToolStripButtonAccueilPignon.Visible = True
        ' Baseline: each item in this block is made visible with no condition, and the later
        ' branches only hide items. Because every call starts from this baseline, calling the
        ' method again after the gear type or stage changes brings back items that an earlier call
        ' hid. Items left out of this list, such as the Moule3 entries, keep whatever state an
        ' earlier call gave them.
        ToolStripButtonAccueilRoue.Visible = True
        ToolStripButtonAccueilCouronne.Visible = True
        ToolStripButtonAccueilTraceElement1.Visible = True
        ToolStripButtonAccueilTraceElement2.Visible = True
        ToolStripButtonAccueilTraceElement3.Visible = True
        ToolStripMenuAccueilTracePige1.Visible = True
        ToolStripMenuAccueilTracePige2.Visible = True
        ToolStripMenuAccueilTracePige3.Visible = True
        ToolStripMenuAccueilTraceGeneration1.Visible = True
        ToolStripMenuAccueilTraceGeneration2.Visible = True
        ToolStripMenuAccueilTraceGeneration3.Visible = True

        ' The separator and the three tolerance entries are part of the baseline too. The element2
        ' block near the end can hide Tolerance1 and Tolerance2 together with the element-2 items,
        ' so they are reset here on every call.
        ToolStripSeparator_06.Visible = True
        ToolStripMenuAccueilTraceTolerance1.Visible = True
        ToolStripMenuAccueilTraceTolerance2.Visible = True
        ToolStripMenuAccueilTraceTolerance3.Visible = True

        ' Part of the baseline. The engrenement trace entry's Enabled state is handled separately,
        ' by the tolerance check near the end of the method.
        ToolStripMenuAccueilTraceEngrenement.Visible = True
        ToolStripMenuAccueilTraceOptions3D.Visible = True

        ' Report buttons for the three elements start visible. The two-element branches of the
        ' type Select hide the Couronne one again.
        ToolStripButtonRapportPignon.Visible = True
        ToolStripButtonRapportRoue.Visible = True
        ToolStripButtonRapportCouronne.Visible = True

        ' Export entries for the three elements start visible. ToolStripMenuExportMouleDxf2 and
        ' ToolStripMenuExportMouleDxf3 are not in this reset, so their visibility comes only from
        ' the type branches or from an earlier call.
        ToolStripMenuExportDxf1.Visible = True
        ToolStripMenuExportDxf2.Visible = True
        ToolStripMenuExportDxf3.Visible = True
        ToolStripMenuExportMouleDxf1.Visible = True
        ToolStripMenuExportDev_point1.Visible = True
        ToolStripMenuExportDev_point2.Visible = True
        ToolStripMenuExportDev_point3.Visible = True
        ToolStripMenuExportDev_cercle1.Visible = True
        ToolStripMenuExportDev_cercle2.Visible = True
        ToolStripMenuExportDev_cercle3.Visible = True

        '       *** ACTIVATION DES GROUPES CONTROLE
        frm_controle.TabPage1.Enabled = True
        ' These three tabs live on frm_controle, not on this form. The element2 block further down
        ' can disable TabPage1 or TabPage2 together with TabPage3, so all three are re-enabled
        ' first.
        frm_controle.TabPage2.Enabled = True
        frm_controle.TabPage3.Enabled = True

        ' The group boxes come in pairs. In the element2 block, GroupBox42, GroupBox52 and
        ' GroupBox62 follow the element-2 items (case 1), and GroupBox41, GroupBox51 and
        ' GroupBox61 follow the element-1 items (case 2).
        frm_controle.GroupBox41.Visible = True
        frm_controle.GroupBox42.Visible = True
        frm_controle.GroupBox51.Visible = True
        frm_controle.GroupBox52.Visible = True
        frm_controle.GroupBox61.Visible = True
        frm_controle.GroupBox62.Visible = True
        '       *** ACTIVATION COMPLET DES OUTILS DSSOUS  ***
        ToolStripButtonAccueilCarter.Visible = True
        ' Full tool set. Most of these items are switched with Visible, while Opti_gs,
        ' CalculsPartic, Predefinitions and the Compl dropdown use Enabled, so they stay on the
        ' toolbar greyed out when they are turned off later.
        ToolStripButtonAccueilEngrenement.Visible = True
        ToolStripButtonAccueilResistance.Visible = True
        ToolStripButtonAccueilTolerance.Visible = True
        ToolStripButtonAccueilTraceEngrenement.Visible = True
        ToolStripButtonAccueilOptionOpti_gs.Enabled = True
        ToolStripButtonAccueilCalculsPartic.Enabled = True
        ToolStripButtonRapportCarter.Visible = True
        ToolStripButtonRapportControle.Visible = True
        ToolStripButtonRapportEngrenement.Visible = True
        ToolStripButtonRapportResistance.Visible = True
        ToolStripButtonRapportTolerance.Visible = True
        ToolStripMenuOutilsPredefinitions.Enabled = True

        ' The train entry and Button002 start on. The three stage-dropdown checks after the export
        ' mirroring can turn them off, and the element2 block sets them again from
        ' affiche_element2.
        ToolStripMenuAccueilTraceTrain.Visible = True
        ToolStripDropDownButtonAccueilCompl.Enabled = True
        Button002.Enabled = True ' lancement train

        ' *** Optimisation des boutons dans le type d'engrenage choisi **
        Select Case mod_variables.type_engrenage
            ' Each gear-type branch writes the same set of properties, so the result does not
            ' depend on the previous type. A type_engrenage value that matches no Case leaves
            ' images, texts and tooltips as an earlier call set them, and leaves all third-element
            ' items visible from the baseline.
            Case "exter"
                ' Images come from the project's My.Resources. The trace element buttons use the
                ' shared btn_trace_* images, while the main buttons use the images for this type.
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_exter_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_exter_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_exter_carter1
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_exter_engren1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_pignon1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue1
                ToolStripButtonAccueilTraceEngrenement.Image = My.Resources.btn_trace_engrenement1
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ' Each home button and its matching trace button read the same texte_objets index,
                ' so both show the same label. The menu labels built after this Select read these
                ' Text values back, so they must be set first.
                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1223)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ' The home tooltips add the keyboard shortcut after the label. Trace tooltips use
                ' their own entries from the 1305–1318 range of texte_objets instead of the button
                ' label.
                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1216) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1221) + " Ctrl F2 "
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1223) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1305)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1310)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ' "exter" uses two elements, so the Couronne button and the third trace button are
                ' hidden again after the baseline showed them.
                ToolStripButtonAccueilCouronne.Visible = False
                ToolStripButtonAccueilTraceElement3.Visible = False

                ' Enabled is set in every branch because the "gauche" branch sets it to False and
                ' a later call must undo that.
                ToolStripButtonAccueilTraceEngrenement.Enabled = True

                ' These hides are not undone by the baseline. The epicycloidal branch is the only
                ' place that can show the Moule3 entries again.
                ToolStripMenuOutilsMoule3.Visible = False

                ' The third-element pige, generation and tolerance trace entries are hidden for a
                ' two-element type.
                ToolStripMenuAccueilTracePige3.Visible = False
                ToolStripMenuAccueilTraceGeneration3.Visible = False
                ToolStripMenuAccueilTraceTolerance3.Visible = False

                ToolStripMenuAccueilTraceMoule3.Visible = False

                ' ToolStripMenuExportMouleDxf3 is set only in the type branches. Nothing else in
                ' this method turns it back on apart from the epicycloidal branch with "SM6" and
                ' the element2 block.
                ToolStripMenuExportDxf3.Visible = False
                ToolStripMenuExportMouleDxf3.Visible = False
                ToolStripMenuExportDev_point3.Visible = False
                ToolStripMenuExportDev_cercle3.Visible = False

                ' Hides the third-element report entries, matching the hidden home and trace items
                ' above.
                ToolStripButtonRapportCouronne.Visible = False
                ToolStripButtonRapportMoule3.Visible = False

            ' Same layout as "exter". Only the Roue label (index 1222 instead of 1221) and the
            ' roue2 and engrenement2 trace images differ.
            Case "inter"
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_inter_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_inter_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_inter_carter1
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_inter_engren1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_pignon1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue2
                ToolStripButtonAccueilTraceEngrenement.Image = My.Resources.btn_trace_engrenement2
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1216)
                ' The Roue label changes here, so every label derived from
                ' ToolStripButtonAccueilRoue.Text later (pige, generation, tolerance, moule,
                ' export, report) shows this text too.
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1222)
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1223)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1222)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1216) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1222) + " Ctrl F2 "
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1223) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1305)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1310)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ToolStripButtonAccueilCouronne.Visible = False
                ToolStripButtonAccueilTraceElement3.Visible = False

                ToolStripButtonAccueilTraceEngrenement.Enabled = True

                ToolStripMenuOutilsMoule3.Visible = False

                ToolStripMenuAccueilTracePige3.Visible = False
                ToolStripMenuAccueilTraceGeneration3.Visible = False
                ToolStripMenuAccueilTraceTolerance3.Visible = False

                ToolStripMenuAccueilTraceMoule3.Visible = False

                ToolStripMenuExportDxf3.Visible = False
                ToolStripMenuExportMouleDxf3.Visible = False
                ToolStripMenuExportDev_point3.Visible = False
                ToolStripMenuExportDev_cercle3.Visible = False

                ToolStripButtonRapportCouronne.Visible = False
                ToolStripButtonRapportMoule3.Visible = False

            ' Same as "exter" except that the four main buttons use the conique images.
            Case "conique"
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_conique_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_conique_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_conique_carter1
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_conique_engren1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_pignon1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue1
                ToolStripButtonAccueilTraceEngrenement.Image = My.Resources.btn_trace_engrenement1
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1223)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1216) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1221) + " Ctrl F2 "
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1223) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1305)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1310)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ToolStripButtonAccueilCouronne.Visible = False
                ToolStripButtonAccueilTraceElement3.Visible = False

                ToolStripButtonAccueilTraceEngrenement.Enabled = True

                ToolStripMenuOutilsMoule3.Visible = False

                ToolStripMenuAccueilTracePige3.Visible = False
                ToolStripMenuAccueilTraceGeneration3.Visible = False
                ToolStripMenuAccueilTraceTolerance3.Visible = False

                ToolStripMenuAccueilTraceMoule3.Visible = False

                ToolStripMenuExportDxf3.Visible = False
                ToolStripMenuExportMouleDxf3.Visible = False
                ToolStripMenuExportDev_point3.Visible = False
                ToolStripMenuExportDev_cercle3.Visible = False

                ToolStripButtonRapportCouronne.Visible = False
                ToolStripButtonRapportMoule3.Visible = False

            ' The first element takes label 1227 and the btn_trace_crem1 trace image, and trace
            ' element 1 gets tooltip 1313. The remaining hides match the other two-element types.
            Case "roue-vis"
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_rouevis_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_rouevis_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_rouevis_carter1
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_rouevis_engren1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_crem1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue1
                ToolStripButtonAccueilTraceEngrenement.Image = My.Resources.btn_trace_engrenement3
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ' Pignon and trace element 1 both read index 1227, so the labels derived from the
                ' Pignon text in later blocks follow this value.
                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1227)
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1223)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1227)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1227) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1221) + " Ctrl F2 "
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1223) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1313)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1310)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ToolStripButtonAccueilCouronne.Visible = False
                ToolStripButtonAccueilTraceElement3.Visible = False

                ToolStripButtonAccueilTraceEngrenement.Enabled = True

                ToolStripMenuOutilsMoule3.Visible = False

                ToolStripMenuAccueilTracePige3.Visible = False
                ToolStripMenuAccueilTraceGeneration3.Visible = False
                ToolStripMenuAccueilTraceTolerance3.Visible = False

                ToolStripMenuAccueilTraceMoule3.Visible = False

                ToolStripMenuExportDxf3.Visible = False
                ToolStripMenuExportMouleDxf3.Visible = False
                ToolStripMenuExportDev_point3.Visible = False
                ToolStripMenuExportDev_cercle3.Visible = False

                ToolStripButtonRapportCouronne.Visible = False
                ToolStripButtonRapportMoule3.Visible = False

            ' The labels are arranged differently here. The first element reads 1225 and the
            ' second reads 1216, which is the index the other types use for the first element.
            ' Tooltips 1312 and 1305 follow the same swap.
            Case "cremaillere"
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_crem_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_crem_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_crem_carter1
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_crem_engren1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_crem1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue1
                ToolStripButtonAccueilTraceEngrenement.Image = My.Resources.btn_trace_engrenement3
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1225)
                ' Because the Roue button reads 1216 here, labels derived from its text, such as
                ' Pige2 and Generation2, show that entry for this type.
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1223)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1225)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1225) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1216) + " Ctrl F2 "
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1223) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1312)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1305)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ToolStripButtonAccueilCouronne.Visible = False
                ToolStripButtonAccueilTraceElement3.Visible = False

                ToolStripButtonAccueilTraceEngrenement.Enabled = True

                ToolStripMenuOutilsMoule3.Visible = False

                ToolStripMenuAccueilTracePige3.Visible = False
                ToolStripMenuAccueilTraceGeneration3.Visible = False
                ToolStripMenuAccueilTraceTolerance3.Visible = False

                ToolStripMenuAccueilTraceMoule3.Visible = False

                ToolStripMenuExportDxf3.Visible = False
                ToolStripMenuExportMouleDxf3.Visible = False
                ToolStripMenuExportDev_point3.Visible = False
                ToolStripMenuExportDev_cercle3.Visible = False

                ToolStripButtonRapportCouronne.Visible = False
                ToolStripButtonRapportMoule3.Visible = False

            ' Unlike the other branches, this one sets no image for
            ' ToolStripButtonAccueilTraceEngrenement, so that button keeps the image from an
            ' earlier call. The image is also copied to ToolStripMenuItemAltF3 later.
            Case "gauche"
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_gauche_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_gauche_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_gauche_carter1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_pignon1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue1
                ' The order of these assignments inside the branch has no effect. Only the values
                ' present when the Select ends matter.
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_gauche_engren1
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1223)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1221)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1216) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1221) + " Ctrl F2 "
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1223) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1305)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1310)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ToolStripButtonAccueilCouronne.Visible = False
                ToolStripButtonAccueilTraceElement3.Visible = False

                ' This is the only branch that disables the engrenement trace button. Each other
                ' branch sets it back to True, so the state does not carry over when the type
                ' changes.
                ToolStripButtonAccueilTraceEngrenement.Enabled = False

                ToolStripMenuOutilsMoule3.Visible = False

                ToolStripMenuAccueilTracePige3.Visible = False
                ToolStripMenuAccueilTraceGeneration3.Visible = False
                ToolStripMenuAccueilTraceTolerance3.Visible = False

                ToolStripMenuAccueilTraceMoule3.Visible = False

                ToolStripMenuExportDxf3.Visible = False
                ToolStripMenuExportMouleDxf3.Visible = False
                ToolStripMenuExportDev_point3.Visible = False
                ToolStripMenuExportDev_cercle3.Visible = False

                ToolStripButtonRapportCouronne.Visible = False
                ToolStripButtonRapportMoule3.Visible = False

            ' The only three-element type. The Couronne button gets an image and a label, and the
            ' third-element home, trace, export and report items are shown again.
            Case "epicycloidal"
                ToolStripButtonAccueilPignon.Image = My.Resources.btn_epicy_pignon1
                ToolStripButtonAccueilRoue.Image = My.Resources.btn_epicy_pignon2
                ToolStripButtonAccueilCouronne.Image = My.Resources.btn_epicy_roue1
                ToolStripButtonAccueilCarter.Image = My.Resources.btn_epicy_carter1
                ToolStripButtonAccueilEngrenement.Image = My.Resources.btn_epicy_engren1
                ToolStripButtonAccueilTraceElement1.Image = My.Resources.btn_trace_pignon1
                ToolStripButtonAccueilTraceElement2.Image = My.Resources.btn_trace_roue1
                ToolStripButtonAccueilTraceElement3.Image = My.Resources.btn_trace_roue3
                ToolStripButtonAccueilTraceEngrenement.Image = My.Resources.btn_trace_engrenement1
                ToolStripDropDownButtonAccueilTraceAutre.Image = My.Resources.btn_trace_autre1

                ToolStripButtonAccueilPignon.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilRoue.Text = mod_variables.texte_objets(1217)
                ToolStripButtonAccueilCouronne.Text = mod_variables.texte_objets(1222)
                ' The Carter button reads index 1218 here instead of the 1223 used by every other
                ' type. Its Ctrl F3 tooltip and the copies made later follow that value.
                ToolStripButtonAccueilCarter.Text = mod_variables.texte_objets(1218)
                ToolStripButtonAccueilEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.Text = mod_variables.texte_objets(1216)
                ToolStripButtonAccueilTraceElement2.Text = mod_variables.texte_objets(1217)
                ToolStripButtonAccueilTraceElement3.Text = mod_variables.texte_objets(1222)
                ToolStripButtonAccueilTraceEngrenement.Text = mod_variables.texte_objets(1231)
                ToolStripDropDownButtonAccueilTraceAutre.Text = mod_variables.texte_objets(1317)

                ToolStripButtonAccueilPignon.ToolTipText = mod_variables.texte_objets(1216) + " Ctrl F1 "
                ToolStripButtonAccueilRoue.ToolTipText = mod_variables.texte_objets(1217) + " Ctrl F2 "
                ' The Couronne tooltip has no shortcut suffix, unlike the Pignon, Roue and Carter
                ' tooltips.
                ToolStripButtonAccueilCouronne.ToolTipText = mod_variables.texte_objets(1222)
                ToolStripButtonAccueilCarter.ToolTipText = mod_variables.texte_objets(1218) + " Ctrl F3 "
                ToolStripButtonAccueilEngrenement.ToolTipText = mod_variables.texte_objets(1231)
                ToolStripButtonAccueilTraceElement1.ToolTipText = mod_variables.texte_objets(1305)
                ToolStripButtonAccueilTraceElement2.ToolTipText = mod_variables.texte_objets(1307)
                ToolStripButtonAccueilTraceElement3.ToolTipText = mod_variables.texte_objets(1311)
                ToolStripButtonAccueilTraceEngrenement.ToolTipText = mod_variables.texte_objets(1315)
                ToolStripDropDownButtonAccueilTraceAutre.ToolTipText = mod_variables.texte_objets(1318)

                ' Makes the Couronne button visible again, because the two-element branches may
                ' have hidden it in an earlier call.
                ToolStripButtonAccueilCouronne.Visible = True

                ToolStripButtonAccueilTraceEngrenement.Enabled = True

                ToolStripButtonAccueilTraceElement3.Visible = True

                ToolStripMenuAccueilTracePige3.Visible = True
                ToolStripMenuAccueilTraceGeneration3.Visible = True
                ToolStripMenuAccueilTraceTolerance3.Visible = True

                ' ToolStripMenuExportMouleDxf3 is not shown here. Its visibility is left to the
                ' type_modele Select below.
                ToolStripMenuExportDxf3.Visible = True
                ToolStripMenuExportDev_point3.Visible = True
                ToolStripMenuExportDev_cercle3.Visible = True

                ToolStripButtonRapportCouronne.Visible = True

                ' The Moule3 entries depend on type_modele. "SM6" shows all four and "GE6" hides
                ' them. Any other value sets none of them, so they keep the state left by an
                ' earlier call, because the baseline does not reset them.
                Select Case mod_variables.type_modele
                    Case "SM6"
                        ToolStripMenuOutilsMoule3.Visible = True

                        ToolStripMenuAccueilTraceMoule3.Visible = True

                        ToolStripMenuExportMouleDxf3.Visible = True

                        ToolStripButtonRapportMoule3.Visible = True

                    Case "GE6"
                        ToolStripMenuOutilsMoule3.Visible = False

                        ToolStripMenuAccueilTraceMoule3.Visible = False

                        ToolStripMenuExportMouleDxf3.Visible = False

                        ToolStripButtonRapportMoule3.Visible = False

                End Select
        End Select


        ' From here on, the code runs for every gear type and reads the labels the type branch
        ' just wrote.
        LabelRapportRapports3.Text = mod_variables.texte_objets(1870)
        ToolStripMenuAccueilTraceTrain.Text = mod_variables.texte_objets(1322)

        ' Each label is built as prefix + " - " + element button text. For example, with prefix
        ' "P" and a Roue text of "R", Pige2 becomes "P - R". For two-element types, the Couronne
        ' text is not set in this call, so the third labels reuse whatever Couronne text an
        ' earlier call left.
        ToolStripMenuAccueilTracePige1.Text = mod_variables.texte_objets(1325) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripMenuAccueilTracePige2.Text = mod_variables.texte_objets(1325) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripMenuAccueilTracePige3.Text = mod_variables.texte_objets(1325) + " - " + ToolStripButtonAccueilCouronne.Text

        ToolStripMenuAccueilTraceGeneration1.Text = mod_variables.texte_objets(1330) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripMenuAccueilTraceGeneration2.Text = mod_variables.texte_objets(1330) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripMenuAccueilTraceGeneration3.Text = mod_variables.texte_objets(1330) + " - " + ToolStripButtonAccueilCouronne.Text

        ' The tolerance entries use prefix 1320 with the same pattern. For the third entry, it
        ' still depends on the Couronne button text.
        ToolStripMenuAccueilTraceTolerance1.Text = mod_variables.texte_objets(1320) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripMenuAccueilTraceTolerance2.Text = mod_variables.texte_objets(1320) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripMenuAccueilTraceTolerance3.Text = mod_variables.texte_objets(1320) + " - " + ToolStripButtonAccueilCouronne.Text

        ' The moule trace labels are built with the same pattern. Their visibility is handled only
        ' in the type branches.
        ToolStripMenuAccueilTraceMoule1.Text = mod_variables.texte_objets(1335) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripMenuAccueilTraceMoule2.Text = mod_variables.texte_objets(1335) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripMenuAccueilTraceMoule3.Text = mod_variables.texte_objets(1335) + " - " + ToolStripButtonAccueilCouronne.Text

        ToolStripMenuAccueilTraceOptions3D.Text = mod_variables.texte_objets(1849)

        ' Text and tooltip get the same string, prefix 1245 plus the element label, so both change
        ' together when the type changes.
        ToolStripMenuOutilsMoule1.Text = mod_variables.texte_objets(1245) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripMenuOutilsMoule2.Text = mod_variables.texte_objets(1245) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripMenuOutilsMoule3.Text = mod_variables.texte_objets(1245) + " - " + ToolStripButtonAccueilCouronne.Text
        ToolStripMenuOutilsMoule1.ToolTipText = mod_variables.texte_objets(1245) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripMenuOutilsMoule2.ToolTipText = mod_variables.texte_objets(1245) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripMenuOutilsMoule3.ToolTipText = mod_variables.texte_objets(1245) + " - " + ToolStripButtonAccueilCouronne.Text
        'ajout 19.7.8 : gestion des arborescences menu contextuel
        ToolStripMenuItemCtrF1.Image = ToolStripButtonAccueilPignon.Image
        ToolStripMenuItemCtrF2.Image = ToolStripButtonAccueilRoue.Image
        ToolStripMenuItemCtrF3.Image = ToolStripButtonAccueilCarter.Image
        ToolStripMenuItemAltF1.Image = ToolStripButtonAccueilTraceElement1.Image
        ToolStripMenuItemAltF2.Image = ToolStripButtonAccueilTraceElement2.Image
        ToolStripMenuItemAltF3.Image = ToolStripButtonAccueilTraceEngrenement.Image

        If mod_variables.type_modele = "GE5" Then


        End If
        ' Resets all six stage buttons to a thin black border. The stage Select below then
        ' thickens and greens only the active one, so at most one stage is highlighted after each
        ' call.
        Button100.FlatAppearance.BorderSize = 1
        Button200.FlatAppearance.BorderSize = 1
        Button300.FlatAppearance.BorderSize = 1
        Button400.FlatAppearance.BorderSize = 1
        Button500.FlatAppearance.BorderSize = 1
        Button600.FlatAppearance.BorderSize = 1

        Button100.FlatAppearance.BorderColor = Color.Black
        Button200.FlatAppearance.BorderColor = Color.Black
        Button300.FlatAppearance.BorderColor = Color.Black
        Button400.FlatAppearance.BorderColor = Color.Black
        Button500.FlatAppearance.BorderColor = Color.Black
        Button600.FlatAppearance.BorderColor = Color.Black


        ' The active stage's number label, gear-type text, icon and back colour are copied into
        ' the aff1 controls from that stage's button and dropdown. A No_etage_train value outside
        ' "etage_1" to "etage_6" leaves aff1 unchanged and highlights no button.
        Select Case mod_variables.No_etage_train
            Case "etage_1"
                aff1_reference_etage.Text = mod_variables.texte_objets(1101)
                ' The gear-type text shown is the stage dropdown's current Text. The same Text
                ' values are compared with menu item texts in the adaptation checks below.
                aff1_type_engrenage.Text = ToolStripDropDownButton100.Text
                aff1_icone_type_engrenage.Image = Button100.Image
                ' The stage label takes the stage button's back colour, so each stage keeps its
                ' own colour in the summary.
                aff1_reference_etage.BackColor = Button100.BackColor
                ' A border of 3 in green marks the active stage. The other five keep the size 1
                ' black border set just above.
                Button100.FlatAppearance.BorderSize = 3
                Button100.FlatAppearance.BorderColor = Color.Green


            Case "etage_2"
                aff1_reference_etage.Text = mod_variables.texte_objets(1102)
                aff1_type_engrenage.Text = ToolStripDropDownButton200.Text
                aff1_icone_type_engrenage.Image = Button200.Image
                aff1_reference_etage.BackColor = Button200.BackColor
                Button200.FlatAppearance.BorderSize = 3
                Button200.FlatAppearance.BorderColor = Color.Green


            Case "etage_3"
                aff1_reference_etage.Text = mod_variables.texte_objets(1103)
                aff1_type_engrenage.Text = ToolStripDropDownButton300.Text
                aff1_icone_type_engrenage.Image = Button300.Image
                aff1_reference_etage.BackColor = Button300.BackColor
                Button300.FlatAppearance.BorderSize = 3
                Button300.FlatAppearance.BorderColor = Color.Green

            Case "etage_4"
                aff1_reference_etage.Text = mod_variables.texte_objets(1104)
                aff1_type_engrenage.Text = ToolStripDropDownButton400.Text
                aff1_icone_type_engrenage.Image = Button400.Image
                aff1_reference_etage.BackColor = Button400.BackColor
                Button400.FlatAppearance.BorderSize = 3
                Button400.FlatAppearance.BorderColor = Color.Green

            Case "etage_5"
                aff1_reference_etage.Text = mod_variables.texte_objets(1105)
                aff1_type_engrenage.Text = ToolStripDropDownButton500.Text
                aff1_icone_type_engrenage.Image = Button500.Image
                aff1_reference_etage.BackColor = Button500.BackColor
                Button500.FlatAppearance.BorderSize = 3
                Button500.FlatAppearance.BorderColor = Color.Green

            Case "etage_6"
                aff1_reference_etage.Text = mod_variables.texte_objets(1106)
                aff1_type_engrenage.Text = ToolStripDropDownButton600.Text
                aff1_icone_type_engrenage.Image = Button600.Image
                aff1_reference_etage.BackColor = Button600.BackColor
                Button600.FlatAppearance.BorderSize = 3
                Button600.FlatAppearance.BorderColor = Color.Green

        End Select

        ' aff2 and the status bar copy aff1 rather than the stage button, so they show the same
        ' result even when no stage matched and aff1 kept its earlier values.
        aff2_icone_type_engrenage.Image = aff1_icone_type_engrenage.Image
        aff2_type_engrenage.Text = aff1_type_engrenage.Text

        aff2_reference_etage.Text = aff1_reference_etage.Text
        aff2_reference_etage.BackColor = aff1_reference_etage.BackColor

        ' The status bar entry shows the active stage's icon and gear type text.
        ToolStripStatusLabel1.Image = aff1_icone_type_engrenage.Image
        ToolStripStatusLabel1.Text = aff1_type_engrenage.Text

        ' Pushes all six stage button images to frm_reducteur, not just the active one, so that
        ' form shows the full set of stages.
        frm_reducteur.PictureBox1.Image = Button100.Image
        frm_reducteur.PictureBox2.Image = Button200.Image
        frm_reducteur.PictureBox3.Image = Button300.Image
        frm_reducteur.PictureBox4.Image = Button400.Image
        frm_reducteur.PictureBox5.Image = Button500.Image
        frm_reducteur.PictureBox6.Image = Button600.Image

        '*******************   MISE A JOUR DES ARBORESCENCES
        ToolStripButtonRapportPignon.Text = ToolStripButtonAccueilPignon.Text
        ToolStripButtonRapportPignon.Image = ToolStripButtonAccueilPignon.Image

        ToolStripButtonRapportRoue.Text = ToolStripButtonAccueilRoue.Text
        ToolStripButtonRapportRoue.Image = ToolStripButtonAccueilRoue.Image

        ToolStripButtonRapportCouronne.Text = ToolStripButtonAccueilCouronne.Text
        ToolStripButtonRapportCouronne.Image = ToolStripButtonAccueilCouronne.Image

        ToolStripButtonRapportEngrenement.Text = ToolStripButtonAccueilEngrenement.Text
        ToolStripButtonRapportEngrenement.Image = ToolStripButtonAccueilEngrenement.Image

        ToolStripButtonRapportResistance.Text = ToolStripButtonAccueilResistance.Text
        ToolStripButtonRapportResistance.Image = ToolStripButtonAccueilResistance.Image

        ToolStripButtonRapportCarter.Text = ToolStripButtonAccueilCarter.Text
        ToolStripButtonRapportCarter.Image = ToolStripButtonAccueilCarter.Image

        ' ToolStripButtonAccueilControle, ToolStripButtonAccueilResistance and
        ' ToolStripButtonAccueilTolerance are not given text or images in this method, so their
        ' report entries copy whatever those buttons already hold.
        ToolStripButtonRapportControle.Text = ToolStripButtonAccueilControle.Text
        ToolStripButtonRapportControle.Image = ToolStripButtonAccueilControle.Image

        ToolStripButtonRapportTolerance.Text = ToolStripButtonAccueilTolerance.Text
        ToolStripButtonRapportTolerance.Image = ToolStripButtonAccueilTolerance.Image


        '*******  ARBORESCENCE DE RAPPORT : NIVEAU 2
        ToolStripButtonRapportMoule1.Text = mod_variables.texte_objets(1241) + " - " + ToolStripButtonAccueilPignon.Text
        ToolStripButtonRapportMoule1.Image = ToolStripMenuOutilsMoule1.Image
        ToolStripButtonRapportMoule2.Text = mod_variables.texte_objets(1241) + " - " + ToolStripButtonAccueilRoue.Text
        ToolStripButtonRapportMoule2.Image = ToolStripMenuOutilsMoule2.Image
        ToolStripButtonRapportMoule3.Text = mod_variables.texte_objets(1241) + " - " + ToolStripButtonAccueilCouronne.Text
        ToolStripButtonRapportMoule3.Image = ToolStripMenuOutilsMoule3.Image

        ' Each export group (DXF, mould DXF, point development, circle development) gets images
        ' from the three element buttons, so an entry and its home button always show the same
        ' picture.
        ToolStripMenuExportDxf1.Image = ToolStripButtonAccueilPignon.Image
        ToolStripMenuExportDxf2.Image = ToolStripButtonAccueilRoue.Image
        ToolStripMenuExportDxf3.Image = ToolStripButtonAccueilCouronne.Image

        ToolStripMenuExportMouleDxf1.Image = ToolStripButtonAccueilPignon.Image
        ToolStripMenuExportMouleDxf2.Image = ToolStripButtonAccueilRoue.Image
        ToolStripMenuExportMouleDxf3.Image = ToolStripButtonAccueilCouronne.Image

        ToolStripMenuExportDev_point1.Image = ToolStripButtonAccueilPignon.Image
        ToolStripMenuExportDev_point2.Image = ToolStripButtonAccueilRoue.Image
        ToolStripMenuExportDev_point3.Image = ToolStripButtonAccueilCouronne.Image

        ToolStripMenuExportDev_cercle1.Image = ToolStripButtonAccueilPignon.Image
        ToolStripMenuExportDev_cercle2.Image = ToolStripButtonAccueilRoue.Image
        ToolStripMenuExportDev_cercle3.Image = ToolStripButtonAccueilCouronne.Image

        ' Export entries show only the element label, with no prefix. For example, the DXF export
        ' for the second element reads exactly as the Roue button.
        ToolStripMenuExportDxf1.Text = ToolStripButtonAccueilPignon.Text
        ToolStripMenuExportDxf2.Text = ToolStripButtonAccueilRoue.Text
        ToolStripMenuExportDxf3.Text = ToolStripButtonAccueilCouronne.Text

        ToolStripMenuExportMouleDxf1.Text = ToolStripButtonAccueilPignon.Text
        ToolStripMenuExportMouleDxf2.Text = ToolStripButtonAccueilRoue.Text
        ToolStripMenuExportMouleDxf3.Text = ToolStripButtonAccueilCouronne.Text

        ToolStripMenuExportDev_point1.Text = ToolStripButtonAccueilPignon.Text
        ToolStripMenuExportDev_point2.Text = ToolStripButtonAccueilRoue.Text
        ToolStripMenuExportDev_point3.Text = ToolStripButtonAccueilCouronne.Text

        ToolStripMenuExportDev_cercle1.Text = ToolStripButtonAccueilPignon.Text
        ToolStripMenuExportDev_cercle2.Text = ToolStripButtonAccueilRoue.Text
        ToolStripMenuExportDev_cercle3.Text = ToolStripButtonAccueilCouronne.Text

        ' The context-menu texts mirror the same buttons used for their images, so each shortcut
        ' entry matches its home button's label.
        ToolStripMenuItemCtrF1.Text = ToolStripButtonAccueilPignon.Text
        ToolStripMenuItemCtrF2.Text = ToolStripButtonAccueilRoue.Text
        ToolStripMenuItemCtrF3.Text = ToolStripButtonAccueilCarter.Text
        ToolStripMenuItemAltF1.Text = ToolStripButtonAccueilTraceElement1.Text
        ToolStripMenuItemAltF2.Text = ToolStripButtonAccueilTraceElement2.Text
        ToolStripMenuItemAltF3.Text = ToolStripButtonAccueilTraceEngrenement.Text

        ' associe des adaptations
        Select Case ToolStripDropDownButton100.Text
            Case ToolStripMenuItem11.Text, ToolStripMenuItem12.Text, ToolStripMenuItem13.Text, ToolStripMenuItem14.Text, ToolStripMenuItem16.Text
                Button002.Enabled = False
                ToolStripMenuAccueilTraceTrain.Visible = False
            Case Else
        End Select

        ' Same check for stage 2 with items 21 to 26, leaving out 25. A match on any stage is
        ' enough to disable the train items.
        Select Case ToolStripDropDownButton200.Text
            Case ToolStripMenuItem21.Text, ToolStripMenuItem22.Text, ToolStripMenuItem23.Text, ToolStripMenuItem24.Text, ToolStripMenuItem26.Text
                Button002.Enabled = False
                ToolStripMenuAccueilTraceTrain.Visible = False
            Case Else
        End Select

        ' Same check for stage 3 with items 31 to 36, leaving out 35.
        Select Case ToolStripDropDownButton300.Text
            Case ToolStripMenuItem31.Text, ToolStripMenuItem32.Text, ToolStripMenuItem33.Text, ToolStripMenuItem34.Text, ToolStripMenuItem36.Text
                Button002.Enabled = False
                ToolStripMenuAccueilTraceTrain.Visible = False
            Case Else
        End Select

        ' element2 selects which element is trimmed: 1 for items x1, x3, x4 or x6, 2 for item x2,
        ' and 0 otherwise. Only stages 1 to 3 are tested. Stages 4 to 6, item x5 and any other
        ' dropdown text leave 0, and then the Select below does nothing.
        Dim element2 As Integer = 0
        Select Case mod_variables.No_etage_train
            Case "etage_1"
                ' Reads the active stage's dropdown, not all stages. For example, with
                ' No_etage_train = "etage_1" and dropdown 100 showing the text of
                ' ToolStripMenuItem12, element2 becomes 2.
                Select Case ToolStripDropDownButton100.Text
                    Case ToolStripMenuItem11.Text, ToolStripMenuItem13.Text, ToolStripMenuItem14.Text, ToolStripMenuItem16.Text
                        element2 = 1
                    Case ToolStripMenuItem12.Text
                        element2 = 2
                End Select
            Case "etage_2"
                Select Case ToolStripDropDownButton200.Text
                    Case ToolStripMenuItem21.Text, ToolStripMenuItem23.Text, ToolStripMenuItem24.Text, ToolStripMenuItem26.Text
                        element2 = 1
                    Case ToolStripMenuItem22.Text
                        element2 = 2
                End Select

            Case "etage_3"
                Select Case ToolStripDropDownButton300.Text
                    Case ToolStripMenuItem31.Text, ToolStripMenuItem33.Text, ToolStripMenuItem34.Text, ToolStripMenuItem36.Text
                        element2 = 1
                    Case ToolStripMenuItem32.Text
                        element2 = 2
                End Select
            Case "etage_4"

            Case "etage_5"

            Case "etage_6"

        End Select

        ' mise a jour du nombre de pignons lie au type reducteur
        Select Case element2
            ' Case 1 ties the element-2 items and the shared tools to affiche_element2. When the
            ' flag is True, these items become visible even if the type branch hid them, such as
            ' the Couronne button for "exter". When it is False, they are hidden or disabled
            ' whatever the type is.
            Case 1
                ToolStripButtonAccueilRoue.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilTraceElement2.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTracePige2.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceGeneration2.Visible = mod_variables.affiche_element2
                ToolStripSeparator_06.Visible = mod_variables.affiche_element2
                ' Tolerance1 follows the flag in case 1 as well, not just the element-2 entries,
                ' so both first tolerance entries come and go together.
                ToolStripMenuAccueilTraceTolerance1.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTolerance2.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceEngrenement.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportRoue.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDxf2.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_point2.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_cercle2.Visible = mod_variables.affiche_element2

                ' Only element-2 control groups and the second tab on frm_controle follow the flag
                ' here. TabPage1 and GroupBox41, GroupBox51 and GroupBox61 keep their baseline
                ' state.
                frm_controle.TabPage2.Enabled = mod_variables.affiche_element2
                frm_controle.GroupBox42.Visible = mod_variables.affiche_element2
                frm_controle.GroupBox52.Visible = mod_variables.affiche_element2
                frm_controle.GroupBox62.Visible = mod_variables.affiche_element2

                ' Button002's final state now follows the flag, replacing both the baseline and
                ' the stage checks above. With affiche_element2 True, it is re-enabled even after
                ' a matching dropdown turned it off.
                Button002.Enabled = mod_variables.affiche_element2 ' lancement train
                '       *** ACTIVATION  des outils courrants ***
                ToolStripButtonAccueilCouronne.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilCarter.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilEngrenement.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilResistance.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilTolerance.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilTraceEngrenement.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTrain.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilTraceElement3.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTracePige3.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceGeneration3.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTolerance3.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilOptionOpti_gs.Enabled = mod_variables.affiche_element2
                ToolStripButtonAccueilCalculsPartic.Enabled = mod_variables.affiche_element2
                ToolStripDropDownButtonAccueilCompl.Enabled = mod_variables.affiche_element2

                ToolStripMenuOutilsPredefinitions.Enabled = mod_variables.affiche_element2
                ' Moule3 and the third-element export entries also follow the flag here, which
                ' overrides the type_modele Select and the type branch.
                ToolStripMenuOutilsMoule3.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportCouronne.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportCarter.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportControle.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportEngrenement.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportResistance.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportTolerance.Visible = mod_variables.affiche_element2

                ToolStripMenuExportDxf3.Visible = mod_variables.affiche_element2
                ToolStripMenuExportMouleDxf3.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_point3.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_cercle3.Visible = mod_variables.affiche_element2

                ' TabPage3 follows the flag in both cases, so the third tab is disabled whenever
                ' the active stage trims an element and the flag is False.
                frm_controle.TabPage3.Enabled = mod_variables.affiche_element2

            ' Case 2 mirrors case 1 but trims element 1: the Pignon items, first-element exports
            ' and frm_controle's first groups follow the flag, while the element-2 items keep
            ' their baseline state.
            Case 2

                ToolStripButtonAccueilPignon.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilTraceElement1.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTracePige1.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceGeneration1.Visible = mod_variables.affiche_element2
                ToolStripSeparator_06.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTolerance1.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTolerance2.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceEngrenement.Visible = mod_variables.affiche_element2

                ToolStripButtonRapportPignon.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDxf1.Visible = mod_variables.affiche_element2
                ' ToolStripMenuExportMouleDxf1 follows the flag here, though case 1 sets nothing
                ' for the second mould export.
                ToolStripMenuExportMouleDxf1.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_point1.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_cercle1.Visible = mod_variables.affiche_element2

                ' Element-1 counterpart of the frm_controle changes in case 1, using TabPage1 and
                ' GroupBox41, GroupBox51 and GroupBox61.
                frm_controle.TabPage1.Enabled = mod_variables.affiche_element2
                frm_controle.GroupBox41.Visible = mod_variables.affiche_element2
                frm_controle.GroupBox51.Visible = mod_variables.affiche_element2
                frm_controle.GroupBox61.Visible = mod_variables.affiche_element2

                ' As in case 1, the flag decides Button002 and the train trace entry, replacing
                ' the earlier adaptation checks.
                Button002.Enabled = mod_variables.affiche_element2 ' lancement train
                '       *** ACTIVATION  des outils courrants ***
                ToolStripButtonAccueilCouronne.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilCarter.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilEngrenement.Visible = mod_variables.affiche_element2
                ToolStripButtonAccueilResistance.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilTolerance.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilTraceEngrenement.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTrain.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilTraceElement3.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTracePige3.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceGeneration3.Visible = mod_variables.affiche_element2
                ToolStripMenuAccueilTraceTolerance3.Visible = mod_variables.affiche_element2

                ToolStripButtonAccueilOptionOpti_gs.Enabled = mod_variables.affiche_element2
                ToolStripButtonAccueilCalculsPartic.Enabled = mod_variables.affiche_element2
                ToolStripDropDownButtonAccueilCompl.Enabled = mod_variables.affiche_element2

                ToolStripMenuOutilsPredefinitions.Enabled = mod_variables.affiche_element2
                ToolStripMenuOutilsMoule3.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportCouronne.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportCarter.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportControle.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportEngrenement.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportResistance.Visible = mod_variables.affiche_element2
                ToolStripButtonRapportTolerance.Visible = mod_variables.affiche_element2

                ToolStripMenuExportDxf3.Visible = mod_variables.affiche_element2
                ToolStripMenuExportMouleDxf3.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_point3.Visible = mod_variables.affiche_element2
                ToolStripMenuExportDev_cercle3.Visible = mod_variables.affiche_element2

                frm_controle.TabPage3.Enabled = mod_variables.affiche_element2

        End Select


        'Test modif 25.4.17 -correction affichage menu

        If mod_variables.index_calcul_tolerance_effectue = False Then ToolStripMenuAccueilTraceEngrenement.Enabled = False

        ' Shows the toolstrips and panels hidden at the start, now that every item has its final
        ' state for this gear type and stage.
        ToolStripAccueilComposants.Visible = True
        ToolStripAccueilTraces.Visible = True
        ToolStripAccueilAnalyses.Visible = True
        TableLayoutPanel12.Visible = True
        TableLayoutPanel13.Visible = True


    End Sub



End Class
