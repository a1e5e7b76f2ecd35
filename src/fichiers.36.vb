' Loads a saved gear design file into the application's forms, first choosing the gear kind from
' the last three characters of the file name and then reading the first field to decide between
' two layouts. An empty first field marks the V4 layout, which is handed to a per-kind loader. One
' of the six kind tags marks the V5 layout, which is read here in strict field order straight into
' the text boxes of the reference, pinion, wheel, housing, tolerance, strength and mould forms.
' Branching inside the V5 read uses type_engrenage from the file name, not the tag stored in the
' file. Unused positions are read into valeur and thrown away. On success, the status label
' records the loaded name, and the next call compares against it.
Partial Module fichiers
    'ouverture d'un FICHIER pour Gears Expert
    Sub OpenFile_Fichier(ByRef [FileName] As String)

        ' Any runtime error from here on jumps to the handler at the end. That includes a missing
        ' file, a date field that cannot be converted, or a CDbl on non-numeric text. Values
        ' already copied into the forms before the error stay there.
        On Error GoTo error_openfile_fichier
        ' The flag is set to 1 on entry and put back to 0 only after a complete V5 read. The V4
        ' route, an unknown first field and the error path all leave it at 1.
        index_calcul_boucle = 1
        'attribuer un numéro de canal
        F = FreeFile()
        ' The simulation file (the design saved before a sweep) is read back without the duplicate
        ' question or the format message, and the status label keeps the user's file name.
        If FileName = My.Application.Info.DirectoryPath & "\DOCS\simulation1.tmp" Then
            'rien à afficher
        Else
            ' inutile de charger 2 fichiers identiques
            If FileName = MDIdenture.ToolStripStatusLabel2.Text Then
                ' Reopening the file that the status label already names asks for confirmation.
                ' Answering No leaves before anything is read, so the forms keep their current
                ' values.
                message = texte_objets(6250)
                ' The reply is stored in the shared reponse variable and tested only for vbNo.
                reponse = MsgBox(message, vbYesNo + vbQuestion, titre_logiciel)
                If reponse = vbNo Then Exit Sub
            End If
        End If
            ' recupérer l'extension du fichier pour voir de quel type d'engrenage on parle
            If Right(FileName, 3) = "ext" Then type_engrenage = "exter"
            ' The extension test is case-sensitive. A name ending in "EXT" or in no known
            ' extension leaves type_engrenage at whatever the previous load set.
            If Right(FileName, 3) = "int" Then type_engrenage = "inter"

            If Right(FileName, 3) = "gea" Then
                type_engrenage = "gauche"
            End If
            If Right(FileName, 3) = "rvs" Then
                type_engrenage = "roue-vis"
            End If
            If Right(FileName, 3) = "cre" Then
                type_engrenage = "cremaillere"
            End If
            If Right(FileName, 3) = "con" Then
                type_engrenage = "conique"
            End If
            'lecture du fichier
            FileOpen(F, FileName, OpenMode.Input)
            'contrôle du type du fichier
            Input(F, valeur)
            ' Only the first field is needed for the format test, so the channel is closed at
            ' once. The V5 branch then reopens the file and starts again from its first field.
            FileClose(F)
            ' An empty first field means the V4 layout. The whole file is handed to the loader
            ' that matches the extension.
            If valeur = "" Then    'ancienne version fichier
                ' The V4 notice is shown for every file on this route, including the simulation
                ' file.
                message = texte_objets(6260) & " - Version V4"
                MsgBox(message, vbInformation, titre_logiciel)
                If Right(FileName, 3) = "ext" Then
                    OpenFile_exter(FileName)
                End If
                If Right(FileName, 3) = "int" Then
                    OpenFile_inter(FileName)
                End If
                If Right(FileName, 3) = "gea" Then
                    OpenFile_gauche(FileName)
                End If
                If Right(FileName, 3) = "rvs" Then
                    OpenFile_vsf(FileName)
                End If
                If Right(FileName, 3) = "cre" Then
                    OpenFile_cremaillere(FileName)
                End If
                If Right(FileName, 3) = "con" Then
                    OpenFile_conique(FileName)
                End If
                ' Leaving here skips the status label update at the end, so a V4 file does not
                ' become the name checked by the duplicate question.
                Exit Sub
            End If   'ancienne version

            ' Only these six exact tags select the V5 reader. Any other first field skips both
            ' branches and loads nothing.
            If valeur = "exter" Or valeur = "inter" _
            Or valeur = "gauche" Or valeur = "roue-vis" _
            Or valeur = "cremaillere" Or valeur = "conique" Then

                message = texte_objets(6260) & " - Version V5"
                ' The simulation file is read silently. Every other file shows the version notice.
                If FileName <> My.Application.Info.DirectoryPath & "\DOCS\simulation1.tmp" Then MsgBox(message, vbInformation, titre_logiciel)
                FileOpen(F, FileName, OpenMode.Input)
                Input(F, valeur)
                ' The first read repeats the kind tag. The second field is not used.
                Input(F, valeur)

                ' From here on every Input consumes exactly one field in file order. Adding,
                ' removing or reordering a read shifts every later value into the wrong control.
                Input(F, frm_reference.aff_ref_calcul.Text)
                Input(F, frm_reference.aff_projet.Text)
                Input(F, frm_reference.aff_indice.Text)
                Input(F, valeur)
                Input(F, valeur)

                Input(F, frm_reference.aff_client.Text)
                Input(F, frm_reference.aff_auteur.Text)
                Input(F, frm_reference.aff_remarque.Text)

                ' The field is read directly as a date into the picker. Text that cannot be
                ' converted raises an error and ends the load through the handler.
                Input(F, frm_reference.DateTimePicker.Value)
                Input(F, frm_reference.aff_custom11.Text)
                Input(F, frm_reference.aff_custom12.Text)
                Input(F, frm_reference.aff_custom21.Text)
                Input(F, frm_reference.aff_custom22.Text)

                Input(F, frm_reference.aff_fichier.Text)

                ' Four positions between the reference block and the pinion block are skipped.
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)

                ' The pinion block for cylindrical and crossed kinds has this layout: three tooth
                ' reference fields, six skipped, eleven geometry fields, the tip form, the tip
                ' chamfer, then the root form.
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then

                    Input(F, frm1_pignon.aff_mn.Text)
                    Input(F, frm1_pignon.aff_An.Text)
                    Input(F, frm1_pignon.aff_beta.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)

                    Input(F, frm1_pignon.aff_Z1.Text)
                    Input(F, frm1_pignon.aff_x1.Text)
                    Input(F, frm1_pignon.aff_sens1.Text)
                    Input(F, frm1_pignon.aff_dp1.Text)
                    Input(F, frm1_pignon.aff_da1.Text)

                    Input(F, frm1_pignon.aff_df1.Text)
                    Input(F, frm1_pignon.aff_ha1.Text)
                    Input(F, frm1_pignon.aff_hf1.Text)
                    Input(F, frm1_pignon.aff_ra1.Text)
                    Input(F, frm1_pignon.aff_rf1.Text)

                    Input(F, frm1_pignon.aff_b1.Text)

                    ' The tip form is normalised. An empty field counts as "rayon", so files saved
                    ' without it default to a radius. Any unlisted value leaves both FormeTete1
                    ' and the text box unchanged.
                    Input(F, valeur)
                    If valeur = "rayon" Or valeur = "" Then
                        FormeTete1 = "rayon"
                        frm1_pignon.aff_formeTete1.Text = "rayon"
                    End If
                    If valeur = "chanfrein" Then
                        FormeTete1 = "chanfrein"
                        frm1_pignon.aff_formeTete1.Text = "chanfrein"
                    End If
                    If valeur = "vif" Then
                        FormeTete1 = "vif"
                        frm1_pignon.aff_formeTete1.Text = "vif"
                    End If

                    Input(F, frm1_pignon.aff_chTete1.Text)

                    ' The root form follows the same rule, with "trocoide" in place of
                    ' "chanfrein".
                    Input(F, valeur)
                    If valeur = "rayon" Or valeur = "" Then
                        FormePied1 = "rayon"
                        frm1_pignon.aff_formePied1.Text = "rayon"
                    End If
                    If valeur = "trocoide" Then
                        FormePied1 = "trocoide"
                        frm1_pignon.aff_formePied1.Text = "trocoide"
                    End If
                    If valeur = "vif" Then
                        FormePied1 = "vif"
                        frm1_pignon.aff_formePied1.Text = "vif"
                    End If

                End If

                ' The worm-wheel and rack pinion block has the same length and order as the one
                ' above. The only difference is that the second geometry field goes to aff_Csx1
                ' instead of aff_x1.
                If type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then

                    Input(F, frm1_pignon.aff_mn.Text)
                    Input(F, frm1_pignon.aff_An.Text)
                    Input(F, frm1_pignon.aff_beta.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)

                    Input(F, frm1_pignon.aff_Z1.Text)
                    Input(F, frm1_pignon.aff_Csx1.Text)
                    Input(F, frm1_pignon.aff_sens1.Text)
                    Input(F, frm1_pignon.aff_dp1.Text)
                    Input(F, frm1_pignon.aff_da1.Text)

                    Input(F, frm1_pignon.aff_df1.Text)
                    Input(F, frm1_pignon.aff_ha1.Text)
                    Input(F, frm1_pignon.aff_hf1.Text)
                    Input(F, frm1_pignon.aff_ra1.Text)
                    Input(F, frm1_pignon.aff_rf1.Text)

                    Input(F, frm1_pignon.aff_b1.Text)

                    Input(F, valeur)
                    If valeur = "rayon" Or valeur = "" Then
                        FormeTete1 = "rayon"
                        frm1_pignon.aff_formeTete1.Text = "rayon"
                    End If
                    If valeur = "chanfrein" Then
                        FormeTete1 = "chanfrein"
                        frm1_pignon.aff_formeTete1.Text = "chanfrein"
                    End If
                    If valeur = "vif" Then
                        FormeTete1 = "vif"
                        frm1_pignon.aff_formeTete1.Text = "vif"
                    End If

                    Input(F, frm1_pignon.aff_chTete1.Text)

                    Input(F, valeur)
                    If valeur = "rayon" Or valeur = "" Then
                        FormePied1 = "rayon"
                        frm1_pignon.aff_formePied1.Text = "rayon"
                    End If
                    If valeur = "trocoide" Then
                        FormePied1 = "trocoide"
                        frm1_pignon.aff_formePied1.Text = "trocoide"
                    End If
                    If valeur = "vif" Then
                        FormePied1 = "vif"
                        frm1_pignon.aff_formePied1.Text = "vif"
                    End If

                End If
                ' The bevel pinion block has no helix angle and no tip or root form. It reads two
                ' reference fields, skips seven, reads Z1, skips two, reads nine geometry fields
                ' and skips three.
                If type_engrenage = "conique" Then

                    Input(F, frm1_pignon.aff_mn.Text)
                    Input(F, frm1_pignon.aff_An.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)

                    Input(F, frm1_pignon.aff_Z1.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, frm1_pignon.aff_dp1.Text)
                    Input(F, frm1_pignon.aff_da1.Text)
                    Input(F, frm1_pignon.aff_df1.Text)

                    Input(F, frm1_pignon.aff_ha1.Text)
                    Input(F, frm1_pignon.aff_hf1.Text)
                    Input(F, frm1_pignon.aff_ra1.Text)
                    Input(F, frm1_pignon.aff_rf1.Text)

                    Input(F, frm1_pignon.aff_b1.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                End If

                ' Two separator positions between the pinion and wheel blocks are skipped for
                ' every kind.
                Input(F, valeur)
                Input(F, valeur)

                ' The wheel block is shared by all five non-bevel kinds, including worm-wheel and
                ' rack, and always fills aff_x2.
                If type_engrenage = "exter" Or type_engrenage = "inter" _
                   Or type_engrenage = "gauche" Or type_engrenage = "roue-vis" _
                   Or type_engrenage = "cremaillere" Then

                    Input(F, frm2_roue.aff_mn.Text)
                    Input(F, frm2_roue.aff_An.Text)
                    Input(F, frm2_roue.aff_beta.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)

                    Input(F, frm2_roue.aff_Z2.Text)
                    Input(F, frm2_roue.aff_x2.Text)
                    Input(F, frm2_roue.aff_sens2.Text)
                    Input(F, frm2_roue.aff_dp2.Text)
                    Input(F, frm2_roue.aff_da2.Text)

                    Input(F, frm2_roue.aff_df2.Text)
                    Input(F, frm2_roue.aff_ha2.Text)
                    Input(F, frm2_roue.aff_hf2.Text)
                    Input(F, frm2_roue.aff_ra2.Text)
                    Input(F, frm2_roue.aff_rf2.Text)

                    Input(F, frm2_roue.aff_b2.Text)

                    Input(F, valeur)
                    ' The same tip-form rule as for the pinion applies: an empty field gives
                    ' "rayon", and an unlisted value changes nothing.
                    If valeur = "rayon" Or valeur = "" Then
                        FormeTete2 = "rayon"
                        frm2_roue.aff_formeTete2.Text = "rayon"
                    End If
                    If valeur = "chanfrein" Then
                        FormeTete2 = "chanfrein"
                        frm2_roue.aff_formeTete2.Text = "chanfrein"
                    End If
                    If valeur = "vif" Then
                        FormeTete2 = "vif"
                        frm2_roue.aff_formeTete2.Text = "vif"
                    End If

                    Input(F, frm2_roue.aff_chTete2.Text)

                    Input(F, valeur)
                    If valeur = "rayon" Or valeur = "" Then
                        FormePied2 = "rayon"
                        frm2_roue.aff_formePied2.Text = "rayon"
                    End If
                    If valeur = "trocoide" Then
                        FormePied2 = "trocoide"
                        frm2_roue.aff_formePied2.Text = "trocoide"
                    End If
                    If valeur = "vif" Then
                        FormePied2 = "vif"
                        frm2_roue.aff_formePied2.Text = "vif"
                    End If

                End If

                ' The bevel wheel mirrors the bevel pinion layout field for field.
                If type_engrenage = "conique" Then

                    Input(F, frm2_roue.aff_mn.Text)
                    Input(F, frm2_roue.aff_An.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)

                    Input(F, frm2_roue.aff_Z2.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, frm2_roue.aff_dp2.Text)
                    Input(F, frm2_roue.aff_da2.Text)
                    Input(F, frm2_roue.aff_df2.Text)

                    Input(F, frm2_roue.aff_ha2.Text)
                    Input(F, frm2_roue.aff_hf2.Text)
                    Input(F, frm2_roue.aff_ra2.Text)
                    Input(F, frm2_roue.aff_rf2.Text)

                    Input(F, frm2_roue.aff_b2.Text)

                    Input(F, valeur)
                    Input(F, valeur)
                    Input(F, valeur)
                End If


                Input(F, valeur)
                Input(F, valeur)
                ' Housing section: centre distance and the dynamic angle, with the positions
                ' around them skipped.
                Input(F, frm0_carter.aff_aw.Text)
                Input(F, valeur)
                Input(F, frm0_carter.aff_phi_dyn.Text)

                ' Every kind consumes exactly one field here, so the later offsets stay the same.
                ' Only the bevel kind keeps it, as aff_epsilon.
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" _
                   Or type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then

                    Input(F, valeur)

                End If
                If type_engrenage = "conique" Then
                    Input(F, frm0_carter.aff_epsilon.Text)
                End If

                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' Pinion tolerances: four skipped positions, then thirteen values for diameters,
                ' span, runout, shaft and bore limits.
                Input(F, frm_tolerance.aff_da1_min.Text)
                Input(F, frm_tolerance.aff_da1_max.Text)
                Input(F, frm_tolerance.aff_df1_min.Text)
                Input(F, frm_tolerance.aff_df1_max.Text)
                Input(F, frm_tolerance.aff_wk1_min.Text)
                Input(F, frm_tolerance.aff_wk1_max.Text)
                Input(F, frm_tolerance.aff_Fi1.Text)
                Input(F, frm_tolerance.aff_d_axe1.Text)
                Input(F, frm_tolerance.aff_d_axe1_min.Text)
                Input(F, frm_tolerance.aff_d_axe1_max.Text)
                Input(F, frm_tolerance.aff_d_ales1.Text)
                Input(F, frm_tolerance.aff_d_ales1_min.Text)
                Input(F, frm_tolerance.aff_d_ales1_max.Text)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' Wheel tolerances follow the same thirteen-value order after five skipped
                ' positions.
                Input(F, frm_tolerance.aff_da2_min.Text)
                Input(F, frm_tolerance.aff_da2_max.Text)
                Input(F, frm_tolerance.aff_df2_min.Text)
                Input(F, frm_tolerance.aff_df2_max.Text)
                Input(F, frm_tolerance.aff_wk2_min.Text)
                Input(F, frm_tolerance.aff_wk2_max.Text)
                Input(F, frm_tolerance.aff_Fi2.Text)
                Input(F, frm_tolerance.aff_d_axe2.Text)
                Input(F, frm_tolerance.aff_d_axe2_min.Text)
                Input(F, frm_tolerance.aff_d_axe2_max.Text)
                Input(F, frm_tolerance.aff_d_ales2.Text)
                Input(F, frm_tolerance.aff_d_ales2_min.Text)
                Input(F, frm_tolerance.aff_d_ales2_max.Text)


                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' Centre distance tolerance limits and the tolerance remark.
                Input(F, frm_tolerance.aff_a1_min.Text)
                Input(F, frm_tolerance.aff_a1_max.Text)
                Input(F, frm_tolerance.aff_remarque.Text)

                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' Strength inputs: tangential force, the two moduli and the two widths.
                Input(F, frm_resistance.aff_Ft_1_2.Text)
                Input(F, frm_resistance.aff_E1.Text)
                Input(F, frm_resistance.aff_E2.Text)
                Input(F, frm_resistance.aff_w1.Text)
                Input(F, frm_resistance.aff_w2.Text)

                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' The fourth read in this group is the pinion rim thickness and is the only one
                ' tested.
                Input(F, valeur)
                ' An empty rim thickness is rebuilt from the pinion diameters already loaded, as
                ' tooth depth times 1.2. For da1 = 52 and df1 = 44: (52 − 44) / 2 × 1.2 = 4.8.
                ' Worm-wheel and rack leave the box unchanged.
                If valeur = "" Then
                    If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "conique" Then
                        ' CDbl uses the current culture. Text that is not numeric in that culture
                        ' raises an error and goes to the handler.
                        frm_resistance.aff_ep_jante1.Text =
                            (CDbl(frm1_pignon.aff_da1.Text) - CDbl(frm1_pignon.aff_df1.Text)) / 2 * 1.2
                    End If
                Else
                    frm_resistance.aff_ep_jante1.Text = CStr(valeur)
                End If
                Input(F, valeur)
                ' An empty wheel rim thickness gets a default from wheel values read earlier, so
                ' those reads must stay above this point.
                If valeur = "" Then
                    If type_engrenage = "exter" Or type_engrenage = "gauche" Or type_engrenage = "roue-vis" _
                        Or type_engrenage = "cremaillere" Or type_engrenage = "conique" Then
                        ' For external, crossed, worm-wheel, rack and bevel kinds the rule is the
                        ' same as for the pinion: (da2 − df2) / 2 × 1.2.
                        frm_resistance.aff_ep_jante2.Text =
                            (CDbl(frm2_roue.aff_da2.Text) - CDbl(frm2_roue.aff_df2.Text)) / 2 * 1.2
                    End If
                    If type_engrenage = "inter" Then
                        ' For the internal kind the default is 3.5 modules. With mn = 2 this gives
                        ' 7.
                        frm_resistance.aff_ep_jante2.Text = CDbl(frm2_roue.aff_mn.Text) * 3.5
                    End If
                Else
                    frm_resistance.aff_ep_jante2.Text = CStr(valeur)
                End If
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' Temperature range and the three expansion coefficients.
                Input(F, frm_tolerance.aff_temp_min.Text)
                Input(F, frm_tolerance.aff_temp_max.Text)
                Input(F, frm_tolerance.aff_dilatation_1.Text)
                Input(F, frm_tolerance.aff_dilatation_2.Text)
                Input(F, frm_tolerance.aff_dilatation_3.Text)

                ' Moisture uptake at 50 % and 100 % relative humidity for pinion, wheel and
                ' housing, in that pairing order.
                Input(F, frm_tolerance.aff_reprise_humidite_1_RH50.Text)
                Input(F, frm_tolerance.aff_reprise_humidite_1_RH100.Text)
                Input(F, frm_tolerance.aff_reprise_humidite_2_RH50.Text)
                Input(F, frm_tolerance.aff_reprise_humidite_2_RH100.Text)
                Input(F, frm_tolerance.aff_reprise_humidite_0_RH50.Text)
                Input(F, frm_tolerance.aff_reprise_humidite_0_RH100.Text)

                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' Pinion mould shrinkages and corrections, after five skipped positions.
                Input(F, frm_moule.aff_retraitD1.Text)
                Input(F, frm_moule.aff_retraitE1.Text)
                Input(F, frm_moule.aff_cor_dtete1.Text)
                Input(F, frm_moule.aff_cor_dpied1.Text)
                Input(F, frm_moule.aff_cor_Wk1.Text)
                Input(F, valeur)
                ' An empty extra shrinkage field copies aff_retraitD1, which is why aff_retraitD1
                ' must be read before this point.
                If valeur = "" Then
                    frm_moule.aff_retraitP1.Text = frm_moule.aff_retraitD1.Text
                Else
                    frm_moule.aff_retraitP1.Text = CStr(valeur)
                End If
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                ' The wheel mould block repeats the pinion layout after four skipped positions.
                Input(F, frm_moule.aff_retraitD2.Text)
                Input(F, frm_moule.aff_retraitE2.Text)
                Input(F, frm_moule.aff_cor_dtete2.Text)
                Input(F, frm_moule.aff_cor_dpied2.Text)
                Input(F, frm_moule.aff_cor_Wk2.Text)
                Input(F, valeur)
                If valeur = "" Then
                    ' An empty field copies aff_retraitD2, the same fallback as for the pinion.
                    frm_moule.aff_retraitP2.Text = frm_moule.aff_retraitD2.Text
                Else
                    frm_moule.aff_retraitP2.Text = CStr(valeur)
                End If
                ' Four trailing positions are consumed before closing. Nothing after them is read.
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)
                Input(F, valeur)

                FileClose(F)
                ' Reached only when every field above was read without error.
                index_calcul_boucle = 0
            End If    'nouvelles version fichier

        ' Runs after a V5 load or after an unrecognised first field, but not after the V4 route or
        ' an error. The simulation file never replaces the name shown to the user.
        If FileName <> My.Application.Info.DirectoryPath & "\DOCS\simulation1.tmp" Then MDIdenture.ToolStripStatusLabel2.Text = FileName
        Exit Sub

error_openfile_fichier:
        FileClose(F)
        message = texte_objets(6220)
        MsgBox(message & " error 530", vbExclamation, titre_logiciel)
        Exit Sub

    End Sub

End Module
