' Runs one complete gear calculation for the current stage when a calculation module is confirmed.
' It may first restrict the tooth counts to fixed lists. It then reads every input from the
' pinion, wheel, third-wheel, housing, strength, control, mould and tolerance forms into
' module-level variables, and calls the calculation routine that matches type_engrenage. Next it
' writes the results back into those same forms and copies the stage's geometry, ratio and
' efficiency into arrays indexed by stage number. Last, it runs calcul_train_complet. The order
' matters: the display section only prints module-level results, so it must follow the dispatch,
' and any early exit skips every later step, including the stage arrays.
Partial Module calculs



    ''' <summary>
    ''' Takes no arguments and returns nothing. Every input comes from form controls and
    ''' module-level settings: type_engrenage, type_version, type_modele, No_etage_train, the
    ''' FormeTete and FormePied strings and element_moteur_. Every result goes back into
    ''' module-level variables, form text boxes and the per-stage arrays. A run that reaches the end
    ''' always refreshes the stage arrays for the current stage before calcul_train_complet is
    ''' called.
    ''' </summary>
    Public Sub calcul_engrenage()

        'routine appellée à partir du click du bouton OK pour chaque module de calcul

        If index_calcul_boucle = 2 Then Exit Sub

        ' This runs only when the guard above did not return, so an index_calcul_boucle of 2
        ' leaves the icon untouched. Passing an empty string to ErrorProvider.SetError removes any
        ' error mark on aff1_icone_type_engrenage, so a warning left there by an earlier run does
        ' not outlive it.
        MDIdenture.ErrorProvider.SetError(MDIdenture.aff1_icone_type_engrenage, "")

        'Si l'application est limité en version, on ne fait aucun contrôle
        'Sinon on teste la cohérence pignon/roue 

        If type_version = 160459 Or type_version = 21158 Or type_modele = "SM6" Then

        ElseIf (type_engrenage = "exter") Or (type_engrenage = "inter") Or (type_engrenage = "conique") Or (type_engrenage = "gauche") Or (type_engrenage = "cremaillere") Then

            ' When type_version equals either of the two values tested above, or the model is SM6,
            ' the first branch is empty and no tooth count is checked. Otherwise, for these five
            ' types, Z1 and Z2 are read here only so that they can be compared with fixed lists.
            nbdent1 = F_ContValNum(frm1_pignon.aff_Z1.Text, frm1_pignon.aff_Z1)
            nbdent2 = F_ContValNum(frm2_roue.aff_Z2.Text, frm2_roue.aff_Z2)

            ' The <> tests joined by And are true only when nbdent1 matches none of 1, 10, 12, 14,
            ' 16, 18 or 20. Example: Z1 = 15 fails every comparison, so the text at index 6151 of
            ' texte_objets is shown, the box is reset and the routine returns. In that case no
            ' calculation runs, no display changes and no stage array is written.
            If nbdent1 <> 1 And nbdent1 <> 10 And nbdent1 <> 12 And nbdent1 <> 14 And nbdent1 <> 16 And nbdent1 <> 18 And nbdent1 <> 20 Then
                message = texte_objets(6151)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                ' Assigning the number 20 to Text relies on VB's implicit conversion to "20".
                ' Because 20 is in the accepted list, the next OK click gets past this test
                ' without the user retyping.
                frm1_pignon.aff_Z1.Text = 20
                Exit Sub
            End If

            ' The wheel count must be an even value from 40 to 50. Example: Z2 = 41 gives message
            ' 6152 and resets the box to 50. The pinion is checked first, so one click reports at
            ' most one rejected count.
            If nbdent2 <> 40 And nbdent2 <> 42 And nbdent2 <> 44 And nbdent2 <> 46 And nbdent2 <> 48 And nbdent2 <> 50 Then
                message = texte_objets(6152)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                frm2_roue.aff_Z2.Text = 50
                Exit Sub
            End If

        ElseIf type_engrenage = "roue-vis" Then 'engre_glob_encas

            ' This branch uses the same accepted lists as the branch above. It differs only in the
            ' message for a rejected Z1 (index 6154) and in the value written back, which is 1
            ' instead of 20.
            nbdent1 = F_ContValNum(frm1_pignon.aff_Z1.Text, frm1_pignon.aff_Z1)
            nbdent2 = F_ContValNum(frm2_roue.aff_Z2.Text, frm2_roue.aff_Z2)

            If nbdent1 <> 1 And nbdent1 <> 10 And nbdent1 <> 12 And nbdent1 <> 14 And nbdent1 <> 16 And nbdent1 <> 18 And nbdent1 <> 20 Then
                message = texte_objets(6154)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                ' Resetting to 1 keeps the box within the accepted list, because 1 is the first
                ' value tested above.
                frm1_pignon.aff_Z1.Text = 1
                Exit Sub
            End If

            If nbdent2 <> 40 And nbdent2 <> 42 And nbdent2 <> 44 And nbdent2 <> 46 And nbdent2 <> 48 And nbdent2 <> 50 Then
                message = texte_objets(6152)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                frm2_roue.aff_Z2.Text = 50
                Exit Sub
            End If

        ElseIf type_engrenage = "epicycloidal" Then

            ' The three counts are checked in order Z1, Z2, Z3, and the first rejection ends the
            ' routine. Z1 accepts 1 or an even value from 10 to 20, Z2 accepts only an even value
            ' from 10 to 20, and Z3 accepts only an even value from 50 to 60.
            nbdent1 = F_ContValNum(frm1_pignon.aff_Z1.Text, frm1_pignon.aff_Z1)
            nbdent2 = F_ContValNum(frm2_roue.aff_Z2.Text, frm2_roue.aff_Z2)
            nbdent3 = F_ContValNum(frm3_roue.aff_Z3.Text, frm3_roue.aff_Z3)

            If nbdent1 <> 1 And nbdent1 <> 10 And nbdent1 <> 12 And nbdent1 <> 14 And nbdent1 <> 16 And nbdent1 <> 18 And nbdent1 <> 20 Then
                message = texte_objets(6151)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                frm1_pignon.aff_Z1.Text = 18
                Exit Sub
            End If

            ' Unlike Z1, the value 1 is not accepted here. A rejected Z2 reuses message 6151 and
            ' is reset to 18, which is in its list.
            If nbdent2 <> 10 And nbdent2 <> 12 And nbdent2 <> 14 And nbdent2 <> 16 And nbdent2 <> 18 And nbdent2 <> 20 Then
                message = texte_objets(6151)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                frm2_roue.aff_Z2.Text = 18
                Exit Sub
            End If

            ' Example: Z3 = 55 matches none of 50, 52, 54, 56, 58 or 60, so message 6153 is shown
            ' and the box becomes 54.
            If nbdent3 <> 50 And nbdent3 <> 52 And nbdent3 <> 54 And nbdent3 <> 56 And nbdent3 <> 58 And nbdent3 <> 60 Then
                message = texte_objets(6153)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                frm3_roue.aff_Z3.Text = 54
                Exit Sub
            End If

        End If

        ' These reads happen unconditionally because the check branches above run only for some
        ' versions and types. For the exempt versions, or a type outside the checked lists, these
        ' are the only reads. nbdent3 is taken from frm3_roue for every type, even two-wheel ones,
        ' and is later stored in the stage arrays.
        nbdent1 = F_ContValNum(frm1_pignon.aff_Z1.Text, frm1_pignon.aff_Z1)
        nbdent2 = F_ContValNum(frm2_roue.aff_Z2.Text, frm2_roue.aff_Z2)
        nbdent3 = F_ContValNum(frm3_roue.aff_Z3.Text, frm3_roue.aff_Z3)

        'lecture données

        module_n = F_ContValNum(frm1_pignon.aff_mn.Text, frm1_pignon.aff_mn)
        ' The entered pressure angle is in degrees and is kept in radians. Example: 20 becomes 20
        ' × pi / 180 ≈ 0.349066. Every angle here is converted the same way and multiplied by 180
        ' / pi again when displayed.
        alpha_n = F_ContValNum(frm1_pignon.aff_An.Text, frm1_pignon.aff_An) * pi / 180

        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                ' All cylindrical variants share one helix angle, taken from the pinion form.
                beta = F_ContValNum(frm1_pignon.aff_beta.Text, frm1_pignon.aff_beta) * pi / 180
            Case "gauche"
                ' A crossed-axis pair reads a separate helix angle for each gear and does not
                ' assign beta, so beta keeps whatever value an earlier run left in it.
                beta1 = F_ContValNum(frm1_pignon.aff_beta.Text, frm1_pignon.aff_beta) * pi / 180
                beta2 = F_ContValNum(frm2_roue.aff_beta.Text, frm2_roue.aff_beta) * pi / 180
            Case "conique"
                ' Forcing zero here makes the shared helix-pitch boxes further down show "infini"
                ' for bevel gears.
                beta = 0
        End Select


        ' The helix hands are copied as raw text with no check. The same boxes are copied again,
        ' unchanged, into the mould form near the end.
        sensHelice1 = frm1_pignon.aff_sens1.Text
        sensHelice2 = frm2_roue.aff_sens2.Text
        sensHelice3 = frm3_roue.aff_sens3.Text


        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"

                'Nécessaires pour le calcul des dptes1 et 2 ( diamètre de pied)

                dtete1 = F_ContValNum(frm1_pignon.aff_da1.Text, frm1_pignon.aff_da1)
                ' The third-wheel diameters are read for every type except conique. For a bevel
                ' pair, dtete3 and dpied3 keep their previous values and are still stored in the
                ' stage arrays later.
                dtete2 = F_ContValNum(frm2_roue.aff_da2.Text, frm2_roue.aff_da2)
                dtete3 = F_ContValNum(frm3_roue.aff_da3.Text, frm3_roue.aff_da3)

                dpied1 = F_ContValNum(frm1_pignon.aff_df1.Text, frm1_pignon.aff_df1)
                dpied2 = F_ContValNum(frm2_roue.aff_df2.Text, frm2_roue.aff_df2)
                dpied3 = F_ContValNum(frm3_roue.aff_df3.Text, frm3_roue.aff_df3)

            Case "conique"

                'Nécessaires pour le calcul des dptes1 et 2 ( diamètre de pied)

                dtete1 = F_ContValNum(frm1_pignon.aff_da1.Text, frm1_pignon.aff_da1)
                dtete2 = F_ContValNum(frm2_roue.aff_da2.Text, frm2_roue.aff_da2)

                dpied1 = F_ContValNum(frm1_pignon.aff_df1.Text, frm1_pignon.aff_df1)
                dpied2 = F_ContValNum(frm2_roue.aff_df2.Text, frm2_roue.aff_df2)

        End Select

        Select Case type_engrenage

            Case "exter", "inter", "gauche", "epicycloidal"

                '***************************************************
                'récupération de la valeur du déport de taillage
                '***************************************************

                deport1 = F_ContValNum(frm1_pignon.aff_x1.Text, frm1_pignon.aff_x1)
                ' Profile shifts are read for types where each gear has its own shift. The bevel
                ' branch below reads only the first two.
                deport2 = F_ContValNum(frm2_roue.aff_x2.Text, frm2_roue.aff_x2)
                deport3 = F_ContValNum(frm3_roue.aff_x3.Text, frm3_roue.aff_x3)

            Case "roue-vis"      'engre_glob_encas
                ' The worm-wheel reads coef_rep_st from aff_Csx1 in place of deport1. deport1
                ' therefore keeps its previous value, yet it is still shown in aff_C_deport1 and
                ' stored in deport_1.
                coef_rep_st = F_ContValNum(frm1_pignon.aff_Csx1.Text, frm1_pignon.aff_Csx1)
                deport2 = F_ContValNum(frm2_roue.aff_x2.Text, frm2_roue.aff_x2)
            Case "cremaillere"
                coef_rep_st = F_ContValNum(frm1_pignon.aff_Csx1.Text, frm1_pignon.aff_Csx1)
                deport2 = F_ContValNum(frm2_roue.aff_x2.Text, frm2_roue.aff_x2)

                ' For a rack the pitch diameter is an input. This is why the generic display skips
                ' writing aff_dp1 when type_engrenage is "cremaillere".
                dprimitif1 = F_ContValNum(frm1_pignon.aff_dp1.Text, frm1_pignon.aff_dp1)

            Case "conique"
                deport1 = F_ContValNum(frm1_pignon.aff_x1.Text, frm1_pignon.aff_x1)
                deport2 = F_ContValNum(frm2_roue.aff_x2.Text, frm2_roue.aff_x2)

        End Select

        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "epicycloidal"
                ' The tip form chooses how aff_ra1 is used. "rayon" stores it as ra1. "chanfrein"
                ' stores it as chanfreinA1 together with aff_chTete1, and leaves ra1 unchanged.
                ' "vif" forces ra1 to 0. Any other string changes nothing. The three tests are
                ' separate Ifs, but they are exclusive because the strings differ.
                If FormeTete1 = "rayon" Then
                    ra1 = F_ContValNum(frm1_pignon.aff_ra1.Text, frm1_pignon.aff_ra1)
                End If
                If FormeTete1 = "chanfrein" Then
                    chanfreinA1 = F_ContValNum(frm1_pignon.aff_ra1.Text, frm1_pignon.aff_ra1)
                    chanfreinB1 = F_ContValNum(frm1_pignon.aff_chTete1.Text, frm1_pignon.aff_chTete1)
                End If
                If FormeTete1 = "vif" Then
                    ra1 = 0
                End If
                If FormePied1 = "rayon" Then
                    ' "rayon" and "trocoide" both take the root radius from the same box. Only
                    ' "vif" zeroes it.
                    rf1 = F_ContValNum(frm1_pignon.aff_rf1.Text, frm1_pignon.aff_rf1)
                End If
                If FormePied1 = "trocoide" Then
                    rf1 = F_ContValNum(frm1_pignon.aff_rf1.Text, frm1_pignon.aff_rf1)
                End If
                If FormePied1 = "vif" Then
                    rf1 = 0
                End If

            Case "cremaillere", "conique"
                ' For rack and bevel the pinion radii are read directly, whatever the forms say.
                ' For a rack, by contrast, the wheel below still follows FormeTete2 and
                ' FormePied2.
                ra1 = F_ContValNum(frm1_pignon.aff_ra1.Text, frm1_pignon.aff_ra1)
                rf1 = F_ContValNum(frm1_pignon.aff_rf1.Text, frm1_pignon.aff_rf1)

        End Select


        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                If FormeTete2 = "rayon" Then
                    ra2 = F_ContValNum(frm2_roue.aff_ra2.Text, frm2_roue.aff_ra2)
                End If
                If FormeTete2 = "chanfrein" Then
                    ' This is the same scheme as the pinion. A chamfered tip stores the aff_ra2
                    ' value as chanfreinA2, so ra2 keeps its previous value and that value is what
                    ' the mould form later shows.
                    chanfreinA2 = F_ContValNum(frm2_roue.aff_ra2.Text, frm2_roue.aff_ra2)
                    chanfreinB2 = F_ContValNum(frm2_roue.aff_chTete2.Text, frm2_roue.aff_chTete2)
                End If
                If FormeTete2 = "vif" Then
                    ra2 = 0
                End If
                If FormePied2 = "rayon" Then
                    rf2 = F_ContValNum(frm2_roue.aff_rf2.Text, frm2_roue.aff_rf2)
                End If
                If FormePied2 = "trocoide" Then
                    rf2 = F_ContValNum(frm2_roue.aff_rf2.Text, frm2_roue.aff_rf2)
                End If
                If FormePied2 = "vif" Then
                    rf2 = 0
                End If

            Case "conique"
                ' A bevel wheel ignores the tip and root forms and reads both radii directly.
                ra2 = F_ContValNum(frm2_roue.aff_ra2.Text, frm2_roue.aff_ra2)
                rf2 = F_ContValNum(frm2_roue.aff_rf2.Text, frm2_roue.aff_rf2)

        End Select


        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                If FormeTete3 = "rayon" Then
                    ' The third wheel follows the same form rules for every type except conique.
                    ra3 = F_ContValNum(frm3_roue.aff_ra3.Text, frm3_roue.aff_ra3)
                End If
                If FormeTete3 = "chanfrein" Then
                    chanfreinA3 = F_ContValNum(frm3_roue.aff_ra3.Text, frm3_roue.aff_ra3)
                    chanfreinB3 = F_ContValNum(frm3_roue.aff_chTete3.Text, frm3_roue.aff_chTete3)
                End If
                If FormeTete3 = "vif" Then
                    ra3 = 0
                End If
                If FormePied3 = "rayon" Then
                    rf3 = F_ContValNum(frm3_roue.aff_rf3.Text, frm3_roue.aff_rf3)
                End If
                If FormePied3 = "trocoide" Then
                    rf3 = F_ContValNum(frm3_roue.aff_rf3.Text, frm3_roue.aff_rf3)
                End If
                If FormePied3 = "vif" Then
                    rf3 = 0
                End If

            Case "conique"
                ' For conique the third-wheel radii are still read, while its diameters are not
                ' read above.
                ra3 = F_ContValNum(frm3_roue.aff_ra3.Text, frm3_roue.aff_ra3)
                rf3 = F_ContValNum(frm3_roue.aff_rf3.Text, frm3_roue.aff_rf3)

        End Select


        '***********************************
        'récupération de la valeur de largdent
        '***********************************
        largdent1 = F_ContValNum(frm1_pignon.aff_b1.Text, frm1_pignon.aff_b1)
        ' Face widths are read for all three gears whatever the type. They are echoed unchanged
        ' into the control form as aff_b1 to aff_b3.
        largdent2 = F_ContValNum(frm2_roue.aff_b2.Text, frm2_roue.aff_b2)
        largdent3 = F_ContValNum(frm3_roue.aff_b3.Text, frm3_roue.aff_b3)

        '***********************************
        'récupération de la valeur de l'entraxe minimal
        '***********************************

        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                ' For every type except conique the operating centre distance is an input. The
                ' train display later writes entraxe_w back to the same box with three decimals,
                ' so what the next run reads is that rounded text.
                entraxe_w = F_ContValNum(frm0_carter.aff_aw.Text, frm0_carter.aff_aw)

            Case "conique"
                ' A bevel pair reads a shaft angle instead, converted to radians. entraxe_w is not
                ' read on this path.
                epsilon = F_ContValNum(frm0_carter.aff_epsilon.Text, frm0_carter.aff_epsilon) * pi / 180

        End Select

        ' phi_dyn is read for every type, before the motor data that depends on the stage.
        phi_dyn = F_ContValNum(frm0_carter.aff_phi_dyn.Text, frm0_carter.aff_phi_dyn)

        Select Case No_etage_train

            Case "etage_1"
                ' The stage string selects the slot of element_moteur_, which runs from etage_1 to
                ' slot 1 up to etage_6 to slot 6. Only 1 or 2 are copied. Any other stored value,
                ' or an unmatched stage string, leaves element_moteur as the previous run set it.
                ' Example: etage_3 with element_moteur_(3) = 2 makes the strength inputs below
                ' come from aff_w2 and aff_C2.
                If element_moteur_(1) = 1 Then
                    element_moteur = 1
                End If
                If element_moteur_(1) = 2 Then
                    element_moteur = 2
                End If
            Case "etage_2"
                If element_moteur_(2) = 1 Then
                    element_moteur = 1
                End If
                If element_moteur_(2) = 2 Then
                    element_moteur = 2
                End If

            Case "etage_3"
                If element_moteur_(3) = 1 Then
                    element_moteur = 1
                End If
                If element_moteur_(3) = 2 Then
                    element_moteur = 2
                End If

            Case "etage_4"
                If element_moteur_(4) = 1 Then
                    element_moteur = 1
                End If
                If element_moteur_(4) = 2 Then
                    element_moteur = 2
                End If

            Case "etage_5"
                If element_moteur_(5) = 1 Then
                    element_moteur = 1
                End If
                If element_moteur_(5) = 2 Then
                    element_moteur = 2
                End If

            Case "etage_6"
                If element_moteur_(6) = 1 Then
                    element_moteur = 1
                End If
                If element_moteur_(6) = 2 Then
                    element_moteur = 2
                End If

        End Select

        Select Case type_engrenage

            Case "epicycloidal" 'engre_epicycloidal

                ' Each checked button overwrites the same variable: Rbt_1_pignon gives 1,
                ' Rbt_1_porte_sat gives 2 and Rbt_1_couronne gives 3. If several are checked, the
                ' last test wins. If none is checked, the earlier value stays. The driving element
                ' uses the same 1/2/3 coding from the Rbt_2 buttons.
                If frm0_carter.Rbt_1_pignon.Checked = True Then element_fixe_epicycloidal = 1
                If frm0_carter.Rbt_1_porte_sat.Checked = True Then element_fixe_epicycloidal = 2
                If frm0_carter.Rbt_1_couronne.Checked = True Then element_fixe_epicycloidal = 3

                If frm0_carter.Rbt_2_pignon.Checked = True Then element_moteur_epicycloidal = 1
                If frm0_carter.Rbt_2_porte_sat.Checked = True Then element_moteur_epicycloidal = 2
                If frm0_carter.Rbt_2_couronne.Checked = True Then element_moteur_epicycloidal = 3

        End Select

        ' NbSatellites is read for every type. It is echoed with format "0" on the wheel and
        ' housing forms, so a fractional entry such as 2.6 is displayed as 3.
        NbSatellites = F_ContValNum(frm0_carter.aff_NbSatellites.Text, frm0_carter.aff_NbSatellites)

        '************************
        'd'une matière plastique :
        ' récupération du module d'élasticité
        '************************

        modElast1 = F_ContValNum(frm_resistance.aff_E1.Text, frm_resistance.aff_E1)
        ' Elastic moduli are read per gear from the strength form, whatever the type.
        modElast2 = F_ContValNum(frm_resistance.aff_E2.Text, frm_resistance.aff_E2)
        modElast3 = F_ContValNum(frm_resistance.aff_E3.Text, frm_resistance.aff_E3)

        '******************************************************
        'récupération des données moteur pour calcul Hertzien
        '******************************************************

        Select Case type_engrenage

            Case "exter", "gauche", "conique", "inter", "roue-vis" 'engre_glob_encas
                ' For two-gear types the driving element picks which row of speed, torque and
                ' turns is read. The same rows are overwritten later in this routine by computed
                ' speeds, torques and turn counts, so the next run reads the computed values back.
                Select Case element_moteur
                    Case 1
                        W_entree = F_ContValNum(frm_resistance.aff_w1.Text, frm_resistance.aff_w1)
                        C_entree = F_ContValNum(frm_resistance.aff_C1.Text, frm_resistance.aff_C1)
                        Nb_Tours_entree = F_ContValNum(frm_resistance.aff_NbTours1.Text, frm_resistance.aff_nb_cycles1)

                    Case 2
                        W_entree = F_ContValNum(frm_resistance.aff_w2.Text, frm_resistance.aff_w2)
                        C_entree = F_ContValNum(frm_resistance.aff_C2.Text, frm_resistance.aff_C2)
                        Nb_Tours_entree = F_ContValNum(frm_resistance.aff_NbTours2.Text, frm_resistance.aff_nb_cycles2)
                End Select
            Case "cremaillere"
                ' A rack always takes the second row, whatever element_moteur holds.
                W_entree = F_ContValNum(frm_resistance.aff_w2.Text, frm_resistance.aff_w2)
                C_entree = F_ContValNum(frm_resistance.aff_C2.Text, frm_resistance.aff_C2)
                Nb_Tours_entree = F_ContValNum(frm_resistance.aff_NbTours2.Text, frm_resistance.aff_nb_cycles2)

            Case "epicycloidal" 'engre_epicycloidal

                Select Case element_moteur_epicycloidal
                    Case 1
                        W_entree = F_ContValNum(frm_resistance.aff_w1.Text, frm_resistance.aff_w1)
                        C_entree = F_ContValNum(frm_resistance.aff_C1.Text, frm_resistance.aff_C1)
                        Nb_Tours_entree = F_ContValNum(frm_resistance.aff_NbTours1.Text, frm_resistance.aff_nb_cycles1)

                    Case 2
                        ' For epicycloidal trains code 2 maps to the fourth row and code 3 to the
                        ' third, so the row number does not equal the code.
                        W_entree = F_ContValNum(frm_resistance.aff_w4.Text, frm_resistance.aff_w4)
                        C_entree = F_ContValNum(frm_resistance.aff_C4.Text, frm_resistance.aff_C4)
                        Nb_Tours_entree = F_ContValNum(frm_resistance.aff_NbTours4.Text, frm_resistance.aff_nb_cycles4)

                    Case 3
                        W_entree = F_ContValNum(frm_resistance.aff_w3.Text, frm_resistance.aff_w3)
                        C_entree = F_ContValNum(frm_resistance.aff_C3.Text, frm_resistance.aff_C3)
                        Nb_Tours_entree = F_ContValNum(frm_resistance.aff_NbTours3.Text, frm_resistance.aff_nb_cycles3)
                End Select

        End Select

        '***********************************
        'récupération de la largeur de la jante
        '***********************************
        ep_jante1 = F_ContValNum(frm_resistance.aff_ep_jante1.Text, frm_resistance.aff_ep_jante1)
        ' Rim thicknesses are read for all three gears whatever the type.
        ep_jante2 = F_ContValNum(frm_resistance.aff_ep_jante2.Text, frm_resistance.aff_ep_jante2)
        ep_jante3 = F_ContValNum(frm_resistance.aff_ep_jante3.Text, frm_resistance.aff_ep_jante3)

        '*********************************************
        'récupération des paramètres de contrôle VDI
        '*********************************************

        kw_VDI = F_ContValNum(frm_resistance.aff_kw_VDI.Text, frm_resistance.aff_kw_VDI)
        VDI_teta_0 = F_ContValNum(frm_outils_divers.aff_VDI_teta_0.Text, frm_outils_divers.aff_VDI_teta_0)
        VDI_phi_dyn = F_ContValNum(frm_outils_divers.aff_VDI_phi_dyn.Text, frm_outils_divers.aff_VDI_phi_dyn)
        ' The entered value is divided by 1 000 000 before use. Example: 5 is stored as 0.000005.
        VDI_Ag = F_ContValNum(frm_outils_divers.aff_VDI_Ag.Text, frm_outils_divers.aff_VDI_Ag) / 1000000
        VDI_kteta_FuB = F_ContValNum(frm_outils_divers.aff_VDI_kteta_FuB.Text, frm_outils_divers.aff_VDI_kteta_FuB)
        VDI_kteta_Fla = F_ContValNum(frm_outils_divers.aff_VDI_kteta_Fla.Text, frm_outils_divers.aff_VDI_kteta_Fla)
        VDI_RlambdaG = F_ContValNum(frm_outils_divers.aff_VDI_RlambdaG.Text, frm_outils_divers.aff_VDI_RlambdaG)
        VDI_ED = F_ContValNum(frm_outils_divers.aff_VDI_ED.Text, frm_outils_divers.aff_VDI_ED)

        '***********************************
        'récupération données pour Controle
        '***********************************
        tol_wk1_min = F_ContValNum(frm_controle.aff_tol_wk1_min.Text, frm_controle.aff_tol_wk1_min)
        ' These limits come from the control form. The tolerance form below supplies a second set
        ' with similar names (mini/maxi instead of min/max), and each set is stored in its own
        ' variables.
        tol_wk2_min = F_ContValNum(frm_controle.aff_tol_wk2_min.Text, frm_controle.aff_tol_wk2_min)
        tol_wk3_min = F_ContValNum(frm_controle.aff_tol_wk3_min.Text, frm_controle.aff_tol_wk3_min)
        tol_wk1_max = F_ContValNum(frm_controle.aff_tol_wk1_max.Text, frm_controle.aff_tol_wk1_max)
        tol_wk2_max = F_ContValNum(frm_controle.aff_tol_wk2_max.Text, frm_controle.aff_tol_wk2_max)
        tol_wk3_max = F_ContValNum(frm_controle.aff_tol_wk3_max.Text, frm_controle.aff_tol_wk3_max)

        ' Tooth spans and pin diameters are read here, before the calculation. The values computed
        ' from them appear later in aff_nbkt and aff_dpiget.
        k1_p = F_ContValNum(frm_controle.aff_nbkp1.Text, frm_controle.aff_nbkp1)
        k2_p = F_ContValNum(frm_controle.aff_nbkp2.Text, frm_controle.aff_nbkp2)
        k3_p = F_ContValNum(frm_controle.aff_nbkp3.Text, frm_controle.aff_nbkp3)

        Dpige1_p = F_ContValNum(frm_controle.aff_dpigep1.Text, frm_controle.aff_dpigep1)
        Dpige2_p = F_ContValNum(frm_controle.aff_dpigep2.Text, frm_controle.aff_dpigep2)
        Dpige3_p = F_ContValNum(frm_controle.aff_dpigep3.Text, frm_controle.aff_dpigep3)

        Fi_TR1 = F_ContValNum(frm_controle.aff4_Fi1.Text, frm_controle.aff4_Fi1)
        Fi_TR2 = F_ContValNum(frm_controle.aff4_Fi2.Text, frm_controle.aff4_Fi2)
        Fi_TR3 = F_ContValNum(frm_controle.aff4_Fi3.Text, frm_controle.aff4_Fi3)

        ' The reference-gear data is read for all three gears, together with the single st2_Etalon
        ' value below.
        nbdent1_Etalon = F_ContValNum(frm_controle.aff4_Z1_etalon.Text, frm_controle.aff4_Z1_etalon)
        nbdent2_Etalon = F_ContValNum(frm_controle.aff4_Z2_etalon.Text, frm_controle.aff4_Z2_etalon)
        nbdent3_Etalon = F_ContValNum(frm_controle.aff4_Z3_etalon.Text, frm_controle.aff4_Z3_etalon)

        deport1_Etalon = F_ContValNum(frm_controle.aff4_x1_etalon.Text, frm_controle.aff4_x1_etalon)
        deport2_Etalon = F_ContValNum(frm_controle.aff4_x2_etalon.Text, frm_controle.aff4_x2_etalon)
        deport3_Etalon = F_ContValNum(frm_controle.aff4_x3_etalon.Text, frm_controle.aff4_x3_etalon)

        tol_wk_min_TR1 = F_ContValNum(frm_controle.aff4_tol_wk1_min.Text, frm_controle.aff4_tol_wk1_min)
        tol_wk_min_TR2 = F_ContValNum(frm_controle.aff4_tol_wk2_min.Text, frm_controle.aff4_tol_wk2_min)
        tol_wk_min_TR3 = F_ContValNum(frm_controle.aff4_tol_wk3_min.Text, frm_controle.aff4_tol_wk3_min)

        tol_wk_max_TR1 = F_ContValNum(frm_controle.aff4_tol_wk1_max.Text, frm_controle.aff4_tol_wk1_max)
        tol_wk_max_TR2 = F_ContValNum(frm_controle.aff4_tol_wk2_max.Text, frm_controle.aff4_tol_wk2_max)
        tol_wk_max_TR3 = F_ContValNum(frm_controle.aff4_tol_wk3_max.Text, frm_controle.aff4_tol_wk3_max)

        st2_Etalon = F_ContValNum(frm_controle.aff4_st2_etalon.Text, frm_controle.aff4_st2_etalon)

        qualite1 = F_ContValNum(frm_controle.aff_qualite1.Text, frm_controle.aff_qualite1)
        qualite2 = F_ContValNum(frm_controle.aff_qualite2.Text, frm_controle.aff_qualite2)
        qualite3 = F_ContValNum(frm_controle.aff_qualite3.Text, frm_controle.aff_qualite3)

        '***********************************
        'récupération données pour Moule
        '***********************************

        retraitD1 = F_ContValNum(frm_moule.aff_retraitD1.Text, frm_moule.aff_retraitD1)
        ' Mould shrinkage values come in three groups of three (D, E, P), followed by nine
        ' correction values.
        retraitD2 = F_ContValNum(frm_moule.aff_retraitD2.Text, frm_moule.aff_retraitD2)
        retraitD3 = F_ContValNum(frm_moule.aff_retraitD3.Text, frm_moule.aff_retraitD3)

        retraitE1 = F_ContValNum(frm_moule.aff_retraitE1.Text, frm_moule.aff_retraitE1)
        retraitE2 = F_ContValNum(frm_moule.aff_retraitE2.Text, frm_moule.aff_retraitE2)
        retraitE3 = F_ContValNum(frm_moule.aff_retraitE3.Text, frm_moule.aff_retraitE3)

        retraitP1 = F_ContValNum(frm_moule.aff_retraitP1.Text, frm_moule.aff_retraitP1)
        retraitP2 = F_ContValNum(frm_moule.aff_retraitP2.Text, frm_moule.aff_retraitP2)
        retraitP3 = F_ContValNum(frm_moule.aff_retraitP3.Text, frm_moule.aff_retraitP3)

        Cor_wk1 = F_ContValNum(frm_moule.aff_cor_Wk1.Text, frm_moule.aff_cor_Wk1)
        Cor_wk2 = F_ContValNum(frm_moule.aff_cor_Wk2.Text, frm_moule.aff_cor_Wk2)
        Cor_wk3 = F_ContValNum(frm_moule.aff_cor_Wk3.Text, frm_moule.aff_cor_Wk3)
        Cor_dtete1 = F_ContValNum(frm_moule.aff_cor_dtete1.Text, frm_moule.aff_cor_dtete1)
        Cor_dtete2 = F_ContValNum(frm_moule.aff_cor_dtete2.Text, frm_moule.aff_cor_dtete2)
        Cor_dtete3 = F_ContValNum(frm_moule.aff_cor_dtete3.Text, frm_moule.aff_cor_dtete3)
        Cor_dpied1 = F_ContValNum(frm_moule.aff_cor_dpied1.Text, frm_moule.aff_cor_dpied1)
        Cor_dpied2 = F_ContValNum(frm_moule.aff_cor_dpied2.Text, frm_moule.aff_cor_dpied2)
        Cor_dpied3 = F_ContValNum(frm_moule.aff_cor_dpied3.Text, frm_moule.aff_cor_dpied3)

        '***********************************
        'récupération données pour Tolérance
        '***********************************

        tol_sn1_mini = F_ContValNum(frm_tolerance.aff_wk1_min.Text, frm_tolerance.aff_wk1_min)
        tol_sn1_maxi = F_ContValNum(frm_tolerance.aff_wk1_max.Text, frm_tolerance.aff_wk1_max)

        ' The span, tip and root limits are read per gear, followed by the single centre-distance
        ' pair tol_a1.
        tol_wk1_mini = F_ContValNum(frm_tolerance.aff_wk1_min.Text, frm_tolerance.aff_wk1_min)
        tol_wk2_mini = F_ContValNum(frm_tolerance.aff_wk2_min.Text, frm_tolerance.aff_wk2_min)
        tol_wk3_mini = F_ContValNum(frm_tolerance.aff_wk3_min.Text, frm_tolerance.aff_wk3_min)

        tol_wk1_maxi = F_ContValNum(frm_tolerance.aff_wk1_max.Text, frm_tolerance.aff_wk1_max)
        tol_wk2_maxi = F_ContValNum(frm_tolerance.aff_wk2_max.Text, frm_tolerance.aff_wk2_max)
        tol_wk3_maxi = F_ContValNum(frm_tolerance.aff_wk3_max.Text, frm_tolerance.aff_wk3_max)

        tol_da1_mini = F_ContValNum(frm_tolerance.aff_da1_min.Text, frm_tolerance.aff_da1_min)
        tol_da2_mini = F_ContValNum(frm_tolerance.aff_da2_min.Text, frm_tolerance.aff_da2_min)
        tol_da3_mini = F_ContValNum(frm_tolerance.aff_da3_min.Text, frm_tolerance.aff_da3_min)

        tol_da1_maxi = F_ContValNum(frm_tolerance.aff_da1_max.Text, frm_tolerance.aff_da1_max)
        tol_da2_maxi = F_ContValNum(frm_tolerance.aff_da2_max.Text, frm_tolerance.aff_da2_max)
        tol_da3_maxi = F_ContValNum(frm_tolerance.aff_da3_max.Text, frm_tolerance.aff_da3_max)

        tol_df1_mini = F_ContValNum(frm_tolerance.aff_df1_min.Text, frm_tolerance.aff_df1_min)
        tol_df2_mini = F_ContValNum(frm_tolerance.aff_df2_min.Text, frm_tolerance.aff_df2_min)
        tol_df3_mini = F_ContValNum(frm_tolerance.aff_df3_min.Text, frm_tolerance.aff_df3_min)

        tol_df1_maxi = F_ContValNum(frm_tolerance.aff_df1_max.Text, frm_tolerance.aff_df1_max)
        tol_df2_maxi = F_ContValNum(frm_tolerance.aff_df2_max.Text, frm_tolerance.aff_df2_max)
        tol_df3_maxi = F_ContValNum(frm_tolerance.aff_df3_max.Text, frm_tolerance.aff_df3_max)

        tol_Fi1 = F_ContValNum(frm_tolerance.aff_Fi1.Text, frm_tolerance.aff_Fi1)
        tol_Fi2 = F_ContValNum(frm_tolerance.aff_Fi2.Text, frm_tolerance.aff_Fi2)
        tol_Fi3 = F_ContValNum(frm_tolerance.aff_Fi3.Text, frm_tolerance.aff_Fi3)

        tol_a1_mini = F_ContValNum(frm_tolerance.aff_a1_min.Text, frm_tolerance.aff_a1_min)
        tol_a1_maxi = F_ContValNum(frm_tolerance.aff_a1_max.Text, frm_tolerance.aff_a1_max)

        ' Shaft and bore diameters come with their own min and max limits, three of each per gear.
        d_axe1 = F_ContValNum(frm_tolerance.aff_d_axe1.Text, frm_tolerance.aff_d_axe1)
        d_axe2 = F_ContValNum(frm_tolerance.aff_d_axe2.Text, frm_tolerance.aff_d_axe2)
        d_axe3 = F_ContValNum(frm_tolerance.aff_d_axe3.Text, frm_tolerance.aff_d_axe3)

        tol_d_axe1_mini = F_ContValNum(frm_tolerance.aff_d_axe1_min.Text, frm_tolerance.aff_d_axe1_min)
        tol_d_axe2_mini = F_ContValNum(frm_tolerance.aff_d_axe2_min.Text, frm_tolerance.aff_d_axe2_min)
        tol_d_axe3_mini = F_ContValNum(frm_tolerance.aff_d_axe3_min.Text, frm_tolerance.aff_d_axe3_min)

        tol_d_axe1_maxi = F_ContValNum(frm_tolerance.aff_d_axe1_max.Text, frm_tolerance.aff_d_axe1_max)
        tol_d_axe2_maxi = F_ContValNum(frm_tolerance.aff_d_axe2_max.Text, frm_tolerance.aff_d_axe2_max)
        tol_d_axe3_maxi = F_ContValNum(frm_tolerance.aff_d_axe3_max.Text, frm_tolerance.aff_d_axe3_max)

        d_ales1 = F_ContValNum(frm_tolerance.aff_d_ales1.Text, frm_tolerance.aff_d_ales1)
        d_ales2 = F_ContValNum(frm_tolerance.aff_d_ales2.Text, frm_tolerance.aff_d_ales2)
        d_ales3 = F_ContValNum(frm_tolerance.aff_d_ales3.Text, frm_tolerance.aff_d_ales3)

        tol_d_ales1_mini = F_ContValNum(frm_tolerance.aff_d_ales1_min.Text, frm_tolerance.aff_d_ales1_min)
        tol_d_ales2_mini = F_ContValNum(frm_tolerance.aff_d_ales2_min.Text, frm_tolerance.aff_d_ales2_min)
        tol_d_ales3_mini = F_ContValNum(frm_tolerance.aff_d_ales3_min.Text, frm_tolerance.aff_d_ales3_min)

        tol_d_ales1_maxi = F_ContValNum(frm_tolerance.aff_d_ales1_max.Text, frm_tolerance.aff_d_ales1_max)
        tol_d_ales2_maxi = F_ContValNum(frm_tolerance.aff_d_ales2_max.Text, frm_tolerance.aff_d_ales2_max)
        tol_d_ales3_maxi = F_ContValNum(frm_tolerance.aff_d_ales3_max.Text, frm_tolerance.aff_d_ales3_max)

        temp_min = F_ContValNum(frm_tolerance.aff_temp_min.Text, frm_tolerance.aff_temp_min)
        temp_max = F_ContValNum(frm_tolerance.aff_temp_max.Text, frm_tolerance.aff_temp_max)
        ' The thermal and moisture inputs use indices 0 to 3, one more slot than the gear-numbered
        ' fields above.
        dilatation_0 = F_ContValNum(frm_tolerance.aff_dilatation_0.Text, frm_tolerance.aff_dilatation_0)
        dilatation_1 = F_ContValNum(frm_tolerance.aff_dilatation_1.Text, frm_tolerance.aff_dilatation_1)
        dilatation_2 = F_ContValNum(frm_tolerance.aff_dilatation_2.Text, frm_tolerance.aff_dilatation_2)
        dilatation_3 = F_ContValNum(frm_tolerance.aff_dilatation_3.Text, frm_tolerance.aff_dilatation_3)

        reprise_humidite_0_RH50 = F_ContValNum(frm_tolerance.aff_reprise_humidite_0_RH50.Text, frm_tolerance.aff_reprise_humidite_0_RH50)
        reprise_humidite_1_RH50 = F_ContValNum(frm_tolerance.aff_reprise_humidite_1_RH50.Text, frm_tolerance.aff_reprise_humidite_1_RH50)
        reprise_humidite_2_RH50 = F_ContValNum(frm_tolerance.aff_reprise_humidite_2_RH50.Text, frm_tolerance.aff_reprise_humidite_2_RH50)
        reprise_humidite_3_RH50 = F_ContValNum(frm_tolerance.aff_reprise_humidite_3_RH50.Text, frm_tolerance.aff_reprise_humidite_3_RH50)

        reprise_humidite_0_RH100 = F_ContValNum(frm_tolerance.aff_reprise_humidite_0_RH100.Text, frm_tolerance.aff_reprise_humidite_0_RH100)
        reprise_humidite_1_RH100 = F_ContValNum(frm_tolerance.aff_reprise_humidite_1_RH100.Text, frm_tolerance.aff_reprise_humidite_1_RH100)
        reprise_humidite_2_RH100 = F_ContValNum(frm_tolerance.aff_reprise_humidite_2_RH100.Text, frm_tolerance.aff_reprise_humidite_2_RH100)
        reprise_humidite_3_RH100 = F_ContValNum(frm_tolerance.aff_reprise_humidite_3_RH100.Text, frm_tolerance.aff_reprise_humidite_3_RH100)


        ' The values read above sit in module-level variables shared with these routines. Only
        ' these three branches call anything. A type_engrenage outside the listed strings skips
        ' the calculation, and the displays below then show whatever the variables already held.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"

                'calcul engrenage cylindrique à denture droite

                calcul_exter_inter_crem_vis()

            Case "gauche"

                'calcul engrenage gauche

                calcul_gauche()

            Case "conique"

                'calcul engrenage conique

                calcul_conique()
        End Select

        '***********************************
        'affichage dans les cases de texte
        'd'informations propres aux engrenage
        'de comportement commun à tous les engrenage
        '***********************************

        frm1_pignon.aff_At.Text = Format(alpha_t * 180 / pi, "0.000")

        ' The pitch diameter is skipped for a rack because it was read as input there, so the
        ' user's entry is kept instead of being replaced.
        If type_engrenage <> "cremaillere" Then frm1_pignon.aff_dp1.Text = Format(dprimitif1, "0.000")

        frm1_pignon.aff_db1.Text = Format(dbase1, "0.0000")

        frm1_pignon.aff_mt.Text = Format(module_t, "0.0000")

        ' Format "0" shows the tooth span as a whole number, for example 3.0 shows as "3".
        frm1_pignon.aff_k1.Text = Format(k1_t, "0")

        frm1_pignon.aff_wkn1.Text = Format(wkn1, "0.000")

        frm1_pignon.aff_wkt1.Text = Format(wkt1, "0.000")

        frm1_pignon.aff_sn1.Text = Format(sn1, "0.000")

        ' The same sn1 value is also written to the worm-specific box, so both boxes always agree.
        frm1_pignon.aff_sn1_vis.Text = Format(sn1, "0.000")

        frm1_pignon.aff_st1.Text = Format(st1, "0.000")

        frm1_pignon.aff_sta1.Text = Format(sta1, "0.000")

        ' The two Ifs are exclusive. A straight gear (beta = 0) shows "infini", and any other
        ' angle shows pasHelice1 with three decimals. For conique beta was forced to zero above,
        ' so "infini" is shown.
        If beta = 0 Then frm1_pignon.aff_pz1.Text = "infini"

        If beta <> 0 Then frm1_pignon.aff_pz1.Text = Format(pasHelice1, "0.000")

        frm1_pignon.aff_Px.Text = Format(pasAxial, "0.000")

        frm2_roue.aff_At.Text = Format(alpha_t * 180 / pi, "0.000")

        ' The wheel boxes are written for every type, including a rack, where dprimitif2 and the
        ' related fields come from whichever routine ran.
        frm2_roue.aff_dp2.Text = Format(dprimitif2, "0.000")

        frm2_roue.aff_db2.Text = Format(dbase2, "0.0000")

        frm2_roue.aff_mt.Text = Format(module_t, "0.0000")

        frm2_roue.aff_k2.Text = Format(k2_t, "0")

        frm2_roue.aff_wkn2.Text = Format(wkn2, "0.000")

        frm2_roue.aff_wkt2.Text = Format(wkt2, "0.000")

        frm2_roue.aff_sn2.Text = Format(sn2, "0.000")

        frm2_roue.aff_st2.Text = Format(st2, "0.000")

        frm2_roue.aff_sta2.Text = Format(sta2, "0.000")

        If beta = 0 Then frm2_roue.aff_pz2.Text = "infini"

        If beta <> 0 Then frm2_roue.aff_pz2.Text = Format(pasHelice2, "0.000")

        ' This repeats the planet count on the wheel form, while the housing form gets the same
        ' value further down.
        frm2_roue.aff_NbSatellites.Text = Format(NbSatellites, "0")

        frm3_roue.aff_At.Text = Format(alpha_t * 180 / pi, "0.000")

        ' The third-wheel boxes are refreshed on every run, even for two-gear types, from whatever
        ' the dprimitif3 and related variables hold.
        frm3_roue.aff_dp3.Text = Format(dprimitif3, "0.000")

        frm3_roue.aff_db3.Text = Format(dbase3, "0.0000")

        frm3_roue.aff_mt.Text = Format(module_t, "0.0000")

        frm3_roue.aff_k3.Text = Format(k3_t, "0")

        frm3_roue.aff_wkn3.Text = Format(wkn3, "0.000")

        frm3_roue.aff_wkt3.Text = Format(wkt3, "0.000")

        frm3_roue.aff_sn3.Text = Format(sn3, "0.000")

        frm3_roue.aff_st3.Text = Format(st3, "0.000")

        frm3_roue.aff_sta3.Text = Format(sta3, "0.000")

        If beta = 0 Then frm3_roue.aff_pz3.Text = "infini"

        If beta <> 0 Then frm3_roue.aff_pz3.Text = Format(pasHelice3, "0.000")

        '***********************************
        'affichages complémentaires type engrenage "gauche"
        '***********************************

        If type_engrenage = "gauche" Then

            ' For a crossed-axis pair these boxes are rewritten with the per-gear transverse
            ' angle, module and helix pitch. This replaces the generic values above, which were
            ' based on beta, a variable this routine does not set for gauche.
            frm1_pignon.aff_At.Text = Format(alpha_t1 * 180 / pi, "0.000")

            frm1_pignon.aff_mt.Text = Format(module_t1, "0.0000")

            If beta1 = 0 Then frm1_pignon.aff_pz1.Text = "infini"

            ' The same zero test as the generic block, now based on each gear's own helix angle.
            If beta1 <> 0 Then frm1_pignon.aff_pz1.Text = Format(pasHelice1, "0.000")

            frm2_roue.aff_At.Text = Format(alpha_t2 * 180 / pi, "0.000")

            frm2_roue.aff_mt.Text = Format(module_t2, "0.0000")

            If beta2 = 0 Then frm2_roue.aff_pz2.Text = "infini"

            If beta2 <> 0 Then frm2_roue.aff_pz2.Text = Format(pasHelice2, "0.000")

        End If

        '***********************************
        'affichage Train complet
        '***********************************

        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"

                ' All non-planetary types share this block. Centre distances, ratio, shaft angle
                ' and two efficiencies are shown with fixed decimals.
                frm0_carter.aff_a.Text = Format(entraxe_min, "0.000")

                frm0_carter.aff_aw.Text = Format(entraxe_w, "0.000")

                frm0_carter.aff_Z2_Z1.Text = Format(GearRatio_u, "0.0000")

                frm0_carter.aff_Sigma.Text = Format(sigma * 180 / pi, "0.000")

                frm0_carter.aff_rendement1.Text = Format(rendement1, "0.000")

                frm0_carter.aff_rendement2.Text = Format(rendement2, "0.000")

            Case "epicycloidal" 'engre_epicycloidal

                frm0_carter.aff_a.Text = Format(entraxe_min, "0.000")

                frm0_carter.aff_aw.Text = Format(entraxe_w, "0.000")

                ' The planetary block adds the ring centre distance and uses GearRatio_u_epic and
                ' rendement_epic in place of GearRatio_u and rendement1. rendement2 is still shown
                ' in the second box.
                frm0_carter.aff_a_couronne.Text = Format(entraxe_min_couronne, "0.000")

                frm0_carter.aff_Z2_Z1.Text = Format(GearRatio_u_epic, "0.0000")

                frm0_carter.aff_Sigma.Text = Format(sigma * 180 / pi, "0.000")

                frm0_carter.aff_rendement1.Text = Format(rendement_epic, "0.000")

                frm0_carter.aff_rendement2.Text = Format(rendement2, "0.000")

        End Select

        '***********************************
        'affichage commun Train complet
        '***********************************

        frm0_carter.aff_NbSatellites.Text = Format(NbSatellites, "0")

        ' montage_OK is copied as text, without formatting, whatever the type.
        frm0_carter.aff_montage_OK.Text = montage_OK

        '***********************************
        'affichages Analyse géométrique
        '***********************************

        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"

                ' The mesh analysis for all non-planetary types, with angles converted back to
                ' degrees.
                frm_analyse.aff_Alphaw.Text = Format(alpha_wt1 * 180 / pi, "0.000")

                frm_analyse.aff_jeu_b.Text = Format(jeu_battement, "0.000")

                frm_analyse.aff_epsilonA.Text = Format(epsilonA, "0.000")

                frm_analyse.aff_epsilonB.Text = Format(epsilonB, "0.000")

                frm_analyse.aff_epsilonG.Text = Format(epsilonG, "0.000")

                frm_analyse.aff_AI_p100.Text = Format(AI_P100, "0.00")

                frm_analyse.aff_IB_p100.Text = Format(IB_P100, "0.00")

                If type_engrenage = "cremaillere" Then

                    ' For a rack the two percentages are written into each other's boxes,
                    ' replacing what the two lines above just set. Example: AI_P100 = 60 and
                    ' IB_P100 = 40 end with aff_IB_p100 showing 60.00 and aff_AI_p100 showing
                    ' 40.00.
                    frm_analyse.aff_IB_p100.Text = Format(AI_P100, "0.00")

                    frm_analyse.aff_AI_p100.Text = Format(IB_P100, "0.00")

                End If

                frm_analyse.aff_interference.Text = interference

                frm_analyse.aff_gs1.Text = Format(gs1, "0.00")

                frm_analyse.aff_gs2.Text = Format(gs2, "0.00")

                frm_analyse.aff_rap1.Text = Format(rActifPied1, "0.000")

                frm_analyse.aff_rap2.Text = Format(rActifPied2, "0.000")

                frm_analyse.aff_rat1.Text = Format(rActifTete1, "0.000")

                frm_analyse.aff_rat2.Text = Format(rActifTete2, "0.000")

                frm_analyse.aff_lg_P0_P3_1.Text = Format(long_P0_P3_1, "0.000")

                frm_analyse.aff_lg_P0_P3_2.Text = Format(long_P0_P3_2, "0.000")

                frm_analyse.aff_jeu_rap1.Text = Format(jeu_rActifPied1, "0.000")

                frm_analyse.aff_jeu_rap2.Text = Format(jeu_rActifPied2, "0.000")

                frm_analyse.aff_jeu_fd1.Text = Format(jeu_fondDent1, "0.000")

                frm_analyse.aff_jeu_fd2.Text = Format(jeu_fondDent2, "0.000")

            Case "epicycloidal" 'engre_epicycloidal

                ' Planetary results depend on the analysis form's radio buttons. RadioButton1
                ' shows the same variables as the other types, and RadioButton2 shows the _epic
                ' set. If neither is checked, the analysis boxes keep their previous text.
                If frm_analyse.RadioButton1.Checked = True Then

                    frm_analyse.aff_Alphaw.Text = Format(alpha_wt1 * 180 / pi, "0.000")

                    frm_analyse.aff_jeu_b.Text = Format(jeu_battement, "0.000")

                    frm_analyse.aff_epsilonA.Text = Format(epsilonA, "0.000")

                    frm_analyse.aff_epsilonB.Text = Format(epsilonB, "0.000")

                    frm_analyse.aff_epsilonG.Text = Format(epsilonG, "0.000")

                    frm_analyse.aff_AI_p100.Text = Format(AI_P100, "0.00")

                    frm_analyse.aff_IB_p100.Text = Format(IB_P100, "0.00")

                    frm_analyse.aff_interference.Text = interference

                    frm_analyse.aff_gs1.Text = Format(gs1, "0.00")

                    frm_analyse.aff_gs2.Text = Format(gs2, "0.00")

                    frm_analyse.aff_rap1.Text = Format(rActifPied1, "0.000")

                    frm_analyse.aff_rap2.Text = Format(rActifPied2, "0.000")

                    frm_analyse.aff_rat1.Text = Format(rActifTete1, "0.000")

                    frm_analyse.aff_rat2.Text = Format(rActifTete2, "0.000")

                    frm_analyse.aff_jeu_rap1.Text = Format(jeu_rActifPied1, "0.000")

                    frm_analyse.aff_jeu_rap2.Text = Format(jeu_rActifPied2, "0.000")

                    frm_analyse.aff_jeu_fd1.Text = Format(jeu_fondDent1, "0.000")

                    frm_analyse.aff_jeu_fd2.Text = Format(jeu_fondDent2, "0.000")
                End If
                If frm_analyse.RadioButton2.Checked = True Then

                    ' The second set of results reuses the same boxes, so which mesh is on screen
                    ' depends entirely on which button was checked when OK was pressed.
                    frm_analyse.aff_Alphaw.Text = Format(alpha_wt1_epic * 180 / pi, "0.000")

                    frm_analyse.aff_jeu_b.Text = Format(jeu_battement_epic, "0.000")

                    frm_analyse.aff_epsilonA.Text = Format(epsilonA_epic, "0.000")

                    frm_analyse.aff_epsilonB.Text = Format(epsilonB_epic, "0.000")

                    frm_analyse.aff_epsilonG.Text = Format(epsilonG_epic, "0.000")

                    ' The two percentage boxes are emptied because the _epic set has no matching
                    ' values.
                    frm_analyse.aff_AI_p100.Text = ""

                    frm_analyse.aff_IB_p100.Text = ""

                    frm_analyse.aff_interference.Text = interference_epic

                    frm_analyse.aff_gs1.Text = Format(gs1_epic, "0.00")

                    frm_analyse.aff_gs2.Text = Format(gs2_epic, "0.00")

                    frm_analyse.aff_rap1.Text = Format(rActifPied3_1, "0.000")

                    ' The root radii shown here come from rActifPied3_1 and 3_2, while the tip
                    ' radii come from rActifTete2 and rActifTete3. This mixes gear 2 and gear 3
                    ' values in one view.
                    frm_analyse.aff_rap2.Text = Format(rActifPied3_2, "0.000")

                    frm_analyse.aff_rat1.Text = Format(rActifTete2, "0.000")

                    frm_analyse.aff_rat2.Text = Format(rActifTete3, "0.000")

                    frm_analyse.aff_jeu_rap1.Text = Format(jeu_rActifPied3_1, "0.000")

                    frm_analyse.aff_jeu_rap2.Text = Format(jeu_rActifPied3_2, "0.000")

                    frm_analyse.aff_jeu_fd1.Text = Format(jeu_fondDent3_1, "0.000")

                    frm_analyse.aff_jeu_fd2.Text = Format(jeu_fondDent3_2, "0.000")
                End If

        End Select

        '***********************************
        'Affichage contraintes résistance
        '***********************************

        frm_resistance.aff_Ft_1_2.Text = Format(forceTang_1_2, "0.00")

        ' Every strength result is written whatever the type. A box whose variable the dispatched
        ' routine does not compute shows the value the variable already held.
        frm_resistance.aff_Ft_2_3.Text = Format(forceTang_2_3, "0.00")

        frm_resistance.aff_puissance.Text = Format(puissance, "0.00")

        frm_resistance.aff_sigmaF0_1_NF.Text = Format(sigmaF0_1_NF, "0.00")

        frm_resistance.aff_sigmaF0_2_NF.Text = Format(sigmaF0_2_NF, "0.00")

        ' The planetary stress variants are displayed even for two-gear types.
        frm_resistance.aff_sigmaF0_2epi_NF.Text = Format(sigmaF0_2epi_NF, "0.00")

        frm_resistance.aff_sigmaF0_3epi_NF.Text = Format(sigmaF0_3epi_NF, "0.00")


        frm_resistance.aff_sigmaF0_1_ISO.Text = Format(sigmaF0_1_ISO, "0.00")

        frm_resistance.aff_sigmaF0_2_ISO.Text = Format(sigmaF0_2_ISO, "0.00")

        frm_resistance.aff_sigmaF0_2epi_ISO.Text = Format(sigmaF0_2epi_ISO, "0.00")

        frm_resistance.aff_sigmaF0_3epi_ISO.Text = Format(sigmaF0_3epi_ISO, "0.00")

        frm_resistance.aff_sigmaF0_1_DR.Text = Format(sigmaF0_1_DR, "0.00")

        frm_resistance.aff_sigmaF0_2_DR.Text = Format(sigmaF0_2_DR, "0.00")

        frm_resistance.aff_sigmaF0_2epi_DR.Text = Format(sigmaF0_2epi_DR, "0.00")

        frm_resistance.aff_sigmaF0_3epi_DR.Text = Format(sigmaF0_3epi_DR, "0.00")

        frm_resistance.aff_sigmaF0_1_VDI.Text = Format(sigmaF0_1_VDI, "0.00")

        frm_resistance.aff_sigmaF0_2_VDI.Text = Format(sigmaF0_2_VDI, "0.00")

        frm_resistance.aff_sigmaH0_NF_ISO.Text = Format(sigmaH0_NF_ISO, "0.00")

        frm_resistance.aff_sigmaH0_NF_ISO_epi.Text = Format(sigmaH0_NF_ISO_epi, "0.00")

        frm_resistance.aff_sigmaH0_VDI.Text = Format(sigmaH0_VDI, "0.00")

        ' Format "0.000" gives lambda three decimals, while the stresses around it use two.
        frm_resistance.aff_lambda_VDI.Text = Format(lambda_VDI, "0.000")

        frm_resistance.aff_usure1_VDI.Text = Format(usure_Wm1_VDI, "0.000")

        frm_resistance.aff_usure2_VDI.Text = Format(usure_Wm2_VDI, "0.000")

        '************************
        ' Tableau MV_Element
        '************************

        frm_resistance.aff_w1.Text = Format(VitRotation1, "0.00")

        ' These rows are the same boxes read as W_entree and C_entree above. After any completed
        ' run they hold the computed speeds and torques instead of the user's entries.
        frm_resistance.aff_w2.Text = Format(VitRotation2, "0.00")

        frm_resistance.aff_w3.Text = Format(VitRotation3, "0.00")

        frm_resistance.aff_w4.Text = Format(VitRotation4, "0.00")

        frm_resistance.aff_C1.Text = Format(couple1, "0.00")

        frm_resistance.aff_C2.Text = Format(couple2, "0.00")

        frm_resistance.aff_C3.Text = Format(couple3, "0.00")

        frm_resistance.aff_C4.Text = Format(couple4, "0.00")

        ' Scientific format keeps three significant digits. Example: 1234567 shows as 1.23E+06.
        frm_resistance.aff_nb_cycles1.Text = Format(NbCycles1, "0.00E+00")

        frm_resistance.aff_nb_cycles2.Text = Format(NbCycles2, "0.00E+00")

        frm_resistance.aff_nb_cycles3.Text = Format(NbCycles3, "0.00E+00")

        frm_resistance.aff_nb_cycles4.Text = Format(NbCycles4, "0.00E+00")

        ' The turn-count boxes are read back as Nb_Tours_entree on the next run, so with this
        ' format 1234567 turns returns as about 1230000.
        frm_resistance.aff_NbTours1.Text = Format(NbTours1, "0.00E+00")

        frm_resistance.aff_NbTours2.Text = Format(NbTours2, "0.00E+00")

        frm_resistance.aff_NbTours3.Text = Format(NbTours3, "0.00E+00")

        frm_resistance.aff_NbTours4.Text = Format(NbTours4, "0.00E+00")

        '************************
        ' Tableau PV_Result
        '************************

        frm_resistance.aff_contrainte_tho_F_VDI.Text = Format(contrainte_tho_F_VDI, "0.00")

        ' The tooth count is shown with format "0", that is as a whole number.
        frm_resistance.aff_t.Text = Format(nb_dents_t_cisaille_roue, "0")

        frm_resistance.aff_contrainte_tho_F_DR.Text = Format(contrainte_tho_F_DR, "0.00")

        frm_resistance.aff_sigmaHm_VDI.Text = Format(sigmaHm_VDI, "0.00")

        frm_resistance.aff_contrainteC_VDI.Text = Format(contrainteC_VDI, "0.00")

        '************************
        ' Tableau Coordonnees_X
        '************************

        frm_resistance.aff_Vt1.Text = Format(vitTangentielle1, "0.00")

        ' These are the tangential and sliding speeds from the calculation, each shown with two
        ' decimals.
        frm_resistance.aff_Vt2.Text = Format(vitTangentielle2, "0.00")

        frm_resistance.aff_Vg_DR.Text = Format(vitGlissementVis, "0.00")

        frm_resistance.aff_Vgs_VDI.Text = Format(Vgs_VDI, "0.00")

        '*************************
        ' Données principales VDI
        '*************************

        frm_outils_divers.aff_VDI_Ft.Text = Format(forceTang_1_2, "0.00")

        ' The VDI summary repeats the tangential force, speeds and power shown on the strength
        ' form, so both forms agree after each run.
        frm_outils_divers.aff_VDI_w1.Text = Format(VitRotation1, "0.00")

        frm_outils_divers.aff_VDI_w2.Text = Format(VitRotation2, "0.00")

        frm_outils_divers.aff_VDI_vt.Text = Format(vitTangentielle, "0.00")

        frm_outils_divers.aff_VDI_P.Text = Format(puissance, "0.00")

        frm_outils_divers.aff_VDI_Hv.Text = Format(VDI_Hv, "0.00")

        ' largdent_min is shown in the VDI summary rather than one of the three widths read above.
        frm_outils_divers.aff_VDI_b.Text = Format(largdent_min, "0.00")

        '******************************
        ' engrenage Fu/B Fla
        '******************************

        frm_outils_divers.aff_VDI_teta_FuB1.Text = Format(VDI_teta_FuB1, "0.0")

        ' The four temperature results are shown with one decimal.
        frm_outils_divers.aff_VDI_teta_FuB2.Text = Format(VDI_teta_FuB2, "0.0")

        frm_outils_divers.aff_VDI_teta_Fla1.Text = Format(VDI_teta_Fla1, "0.0")

        frm_outils_divers.aff_VDI_teta_Fla2.Text = Format(VDI_teta_Fla2, "0.0")

        '**************************
        'affichage rapport contact
        '**************************

        frm_controle.aff_nbkt1.Text = Format(k1_t, "0")

        ' The computed tooth spans are shown beside the entered spans that were read into k1_p to
        ' k3_p.
        frm_controle.aff_nbkt2.Text = Format(k2_t, "0")

        frm_controle.aff_nbkt3.Text = Format(k3_t, "0")

        Select Case type_engrenage

            Case "exter", "inter", "gauche", "epicycloidal"

                ' For these four types the first gear's boxes show measurements over teeth,
                ' including min and max. For a bevel pair neither branch runs, so these six boxes
                ' keep their previous text.
                frm_controle.aff_wkn1.Text = Format(wkn1_p, "0.000")

                frm_controle.aff_wkt1.Text = Format(wkt1_p, "0.000")

                frm_controle.aff_wkn1_min.Text = Format(wkn1_p_min, "0.000")

                frm_controle.aff_wkn1_max.Text = Format(wkn1_p_max, "0.000")

                frm_controle.aff_wkt1_min.Text = Format(wkt1_p_min, "0.000")

                frm_controle.aff_wkt1_max.Text = Format(wkt1_p_max, "0.000")

            Case "roue-vis", "cremaillere"

                ' Worm and rack reuse the same boxes for tooth-thickness values, so the meaning of
                ' aff_wkn1 and aff_wkt1 depends on the type.
                frm_controle.aff_wkn1.Text = Format(sn1_p, "0.000")

                frm_controle.aff_wkt1.Text = Format(st1_p, "0.000")

                frm_controle.aff_wkn1_min.Text = Format(sn1_p_min, "0.000")

                frm_controle.aff_wkn1_max.Text = Format(sn1_p_max, "0.000")

                frm_controle.aff_wkt1_min.Text = Format(st1_p_min, "0.000")

                frm_controle.aff_wkt1_max.Text = Format(st1_p_max, "0.000")

        End Select

        ' The gear 2 and gear 3 span results are written for every type, with no type test.
        frm_controle.aff_wkn2.Text = Format(wkn2_p, "0.000")

        frm_controle.aff_wkn3.Text = Format(wkn3_p, "0.000")

        frm_controle.aff_wkn2_min.Text = Format(wkn2_p_min, "0.000")

        frm_controle.aff_wkn3_min.Text = Format(wkn3_p_min, "0.000")

        frm_controle.aff_wkn2_max.Text = Format(wkn2_p_max, "0.000")

        frm_controle.aff_wkn3_max.Text = Format(wkn3_p_max, "0.000")


        frm_controle.aff_wkt2.Text = Format(wkt2_p, "0.000")

        frm_controle.aff_wkt3.Text = Format(wkt3_p, "0.000")

        frm_controle.aff_wkt2_min.Text = Format(wkt2_p_min, "0.000")

        frm_controle.aff_wkt3_min.Text = Format(wkt3_p_min, "0.000")

        frm_controle.aff_wkt2_max.Text = Format(wkt2_p_max, "0.000")

        frm_controle.aff_wkt3_max.Text = Format(wkt3_p_max, "0.000")

        ' These are the computed pin diameters, shown next to the entered ones read into Dpige1_p
        ' to Dpige3_p.
        frm_controle.aff_dpiget1.Text = Format(Dpige1_t, "0.000")

        frm_controle.aff_dpiget2.Text = Format(Dpige2_t, "0.000")

        frm_controle.aff_dpiget3.Text = Format(Dpige3_t, "0.000")

        '****************
        ' Mesure entre 1 cté de 2 dents
        '****************


        frm_controle.aff_C1_1.Text = Format(C1_1, "0.000")
        ' Each of the following measurement groups writes three results per gear (nominal, min and
        ' max) with three decimals.
        frm_controle.aff_C1_2.Text = Format(C1_2, "0.000")
        frm_controle.aff_C1_3.Text = Format(C1_3, "0.000")


        frm_controle.aff_C1min_1.Text = Format(C1min_1, "0.000")
        frm_controle.aff_C1min_2.Text = Format(C1min_2, "0.000")
        frm_controle.aff_C1min_3.Text = Format(C1min_3, "0.000")


        frm_controle.aff_C1max_1.Text = Format(C1max_1, "0.000")
        frm_controle.aff_C1max_2.Text = Format(C1max_2, "0.000")
        frm_controle.aff_C1max_3.Text = Format(C1max_3, "0.000")


        frm_controle.aff_C2_1.Text = Format(C2_1, "0.000")
        frm_controle.aff_C2_2.Text = Format(C2_2, "0.000")
        frm_controle.aff_C2_3.Text = Format(C2_3, "0.000")

        frm_controle.aff_C2min_1.Text = Format(C2min_1, "0.000")
        frm_controle.aff_C2min_2.Text = Format(C2min_2, "0.000")
        frm_controle.aff_C2min_3.Text = Format(C2min_3, "0.000")


        frm_controle.aff_C2max_1.Text = Format(C2max_1, "0.000")
        frm_controle.aff_C2max_2.Text = Format(C2max_2, "0.000")
        frm_controle.aff_C2max_3.Text = Format(C2max_3, "0.000")

        '*******************
        'cotes internes C4
        '*******************

        frm_controle.aff_C4_1.Text = Format(C4_1, "0.000")
        ' The C4 group follows the same nominal, min and max pattern for gears 1 to 3.
        frm_controle.aff_C4_2.Text = Format(C4_2, "0.000")
        frm_controle.aff_C4_3.Text = Format(C4_3, "0.000")

        frm_controle.aff_C4min_1.Text = Format(C4min_1, "0.000")
        frm_controle.aff_C4min_2.Text = Format(C4min_2, "0.000")
        frm_controle.aff_C4min_3.Text = Format(C4min_3, "0.000")

        frm_controle.aff_C4max_1.Text = Format(C4max_1, "0.000")
        frm_controle.aff_C4max_2.Text = Format(C4max_2, "0.000")
        frm_controle.aff_C4max_3.Text = Format(C4max_3, "0.000")

        '*******************
        'demi dent L1
        '*******************

        frm_controle.aff_L1_1.Text = Format(L1_1, "0.000")
        ' The L1 group follows the same pattern.
        frm_controle.aff_L1_2.Text = Format(L1_2, "0.000")
        frm_controle.aff_L1_3.Text = Format(L1_3, "0.000")

        frm_controle.aff_L1min_1.Text = Format(L1min_1, "0.000")
        frm_controle.aff_L1min_2.Text = Format(L1min_2, "0.000")
        frm_controle.aff_L1min_3.Text = Format(L1min_3, "0.000")

        frm_controle.aff_L1max_1.Text = Format(L1max_1, "0.000")
        frm_controle.aff_L1max_2.Text = Format(L1max_2, "0.000")
        frm_controle.aff_L1max_3.Text = Format(L1max_3, "0.000")


        '********************
        'affichage kp et dpige pour cotes superficielles
        '********************

        frm_controle.aff_dc_1.Text = Format(dc_1, "0.000")
        ' The dc group follows the same pattern.
        frm_controle.aff_dc_2.Text = Format(dc_2, "0.000")
        frm_controle.aff_dc_3.Text = Format(dc_3, "0.000")

        frm_controle.aff_dcmin_1.Text = Format(dcmin_1, "0.000")
        frm_controle.aff_dcmin_2.Text = Format(dcmin_2, "0.000")
        frm_controle.aff_dcmin_3.Text = Format(dcmin_3, "0.000")

        frm_controle.aff_dcmax_1.Text = Format(dcmax_1, "0.000")
        frm_controle.aff_dcmax_2.Text = Format(dcmax_2, "0.000")
        frm_controle.aff_dcmax_3.Text = Format(dcmax_3, "0.000")

        '********************
        'affichage du déport et de sa correction
        '********************

        frm_controle.aff_C_deport1.Text = Format(deport1, "0.000")

        ' The nominal shift shows the input variable directly. For worm and rack, deport1 was not
        ' read this run, so aff_C_deport1 repeats the earlier value.
        frm_controle.aff_C_deport2.Text = Format(deport2, "0.000")

        frm_controle.aff_C_deport3.Text = Format(deport3, "0.000")

        frm_controle.aff_C_deport1_min.Text = Format(C_deport1_min, "0.000")

        frm_controle.aff_C_deport2_min.Text = Format(C_deport2_min, "0.000")

        frm_controle.aff_C_deport3_min.Text = Format(C_deport3_min, "0.000")

        frm_controle.aff_C_deport1_max.Text = Format(C_deport1_max, "0.000")

        frm_controle.aff_C_deport2_max.Text = Format(C_deport2_max, "0.000")

        frm_controle.aff_C_deport3_max.Text = Format(C_deport3_max, "0.000")

        'affichage distances centre-tete noix 1, 2 et 3

        frm_controle.aff4_distance_tete1.Text = Format(distance_tete1, "0.000")

        ' These distances are shown for all three gears on every run.
        frm_controle.aff4_distance_tete2.Text = Format(distance_tete2, "0.000")

        frm_controle.aff4_distance_tete3.Text = Format(distance_tete3, "0.000")

        'affichage distances centre-pied noix 1, 2 et 3

        frm_controle.aff4_distance_pied1.Text = Format(distance_pied1, "0.000")

        frm_controle.aff4_distance_pied2.Text = Format(distance_pied2, "0.000")

        frm_controle.aff4_distance_pied3.Text = Format(distance_pied3, "0.000")

        '****************
        'si type engr cremaillere, affichage du TR1
        '****************

        Select Case type_engrenage

            ' Measurements are shown for all three gears. A crossed-axis or bevel pair matches
            ' neither branch, so these nine boxes keep their previous text.
            Case "exter", "inter", "roue-vis", "epicycloidal"

                frm_controle.aff4_TR1_moy.Text = Format(TR1_moy, "0.000")

                frm_controle.aff4_TR2_moy.Text = Format(TR2_moy, "0.000")

                frm_controle.aff4_TR3_moy.Text = Format(TR3_moy, "0.000")

                frm_controle.aff4_TR1_max.Text = Format(TR1_max, "0.000")

                frm_controle.aff4_TR2_max.Text = Format(TR2_max, "0.000")

                frm_controle.aff4_TR3_max.Text = Format(TR3_max, "0.000")

                frm_controle.aff4_TR1_min.Text = Format(TR1_min, "0.000")

                frm_controle.aff4_TR2_min.Text = Format(TR2_min, "0.000")

                frm_controle.aff4_TR3_min.Text = Format(TR3_min, "0.000")

            Case "cremaillere"

                ' For a rack only the wheel values are shown. Gears 1 and 3 are set to 0 through
                ' implicit conversion, so the boxes read "0".
                frm_controle.aff4_TR1_moy.Text = 0

                frm_controle.aff4_TR2_moy.Text = Format(TR2_moy, "0.000")

                frm_controle.aff4_TR3_moy.Text = 0

                frm_controle.aff4_TR1_max.Text = 0

                frm_controle.aff4_TR2_max.Text = Format(TR2_max, "0.000")

                frm_controle.aff4_TR3_max.Text = 0

                frm_controle.aff4_TR1_min.Text = 0

                frm_controle.aff4_TR2_min.Text = Format(TR2_min, "0.000")

                frm_controle.aff4_TR3_min.Text = 0

        End Select

        '*****************
        'affichage zone jeu contrôle variation d'entraxe
        '*****************

        frm_controle.aff_d1.Text = Format(dprimitif1, "0.00")

        ' Pitch diameters, module and widths are repeated with two decimals. The same normal
        ' module fills all three module boxes.
        frm_controle.aff_d2.Text = Format(dprimitif2, "0.00")

        frm_controle.aff_d3.Text = Format(dprimitif3, "0.00")

        frm_controle.aff_mn1.Text = Format(module_n, "0.00")

        frm_controle.aff_mn2.Text = Format(module_n, "0.00")

        frm_controle.aff_mn3.Text = Format(module_n, "0.00")

        frm_controle.aff_b1.Text = Format(largdent1, "0.00")

        frm_controle.aff_b2.Text = Format(largdent2, "0.00")

        frm_controle.aff_b3.Text = Format(largdent3, "0.00")

        '***********************************
        'affichage donnees tolerance Pt-Fpt et Fpt
        '************************************
        frm_controle.aff_Pt_fpT1.Text = Format(Pt_fpT1 / 1000, "0.000")

        ' Each stored value is divided by 1000 before display. Example: 25 shows as "0.025".
        frm_controle.aff_Pt_fpT2.Text = Format(Pt_fpT2 / 1000, "0.000")

        frm_controle.aff_Pt_fpT3.Text = Format(Pt_fpT3 / 1000, "0.000")


        frm_controle.aff_Gd_FpT1.Text = Format(Gd_FpT1 / 1000, "0.000")

        frm_controle.aff_Gd_FpT2.Text = Format(Gd_FpT2 / 1000, "0.000")

        frm_controle.aff_Gd_FpT3.Text = Format(Gd_FpT3 / 1000, "0.000")

        frm_controle.aff_fHalphaT1.Text = Format(fHalphaT1 / 1000, "0.000")

        frm_controle.aff_fHalphaT2.Text = Format(fHalphaT2 / 1000, "0.000")

        frm_controle.aff_fHalphaT3.Text = Format(fHalphaT3 / 1000, "0.000")

        frm_controle.aff_ffalphaT1.Text = Format(ffalphaT1 / 1000, "0.000")

        frm_controle.aff_ffalphaT2.Text = Format(ffalphaT2 / 1000, "0.000")

        frm_controle.aff_ffalphaT3.Text = Format(ffalphaT3 / 1000, "0.000")

        frm_controle.aff_FalphaT1.Text = Format(FalphaT1 / 1000, "0.000")

        frm_controle.aff_FalphaT2.Text = Format(FalphaT2 / 1000, "0.000")

        frm_controle.aff_FalphaT3.Text = Format(FalphaT3 / 1000, "0.000")

        frm_controle.aff_fHbetaT1.Text = Format(fHbetaT1 / 1000, "0.000")

        frm_controle.aff_fHbetaT2.Text = Format(fHbetaT2 / 1000, "0.000")

        frm_controle.aff_fHbetaT3.Text = Format(fHbetaT3 / 1000, "0.000")

        frm_controle.aff_ffbetaT1.Text = Format(ffbetaT1 / 1000, "0.000")

        frm_controle.aff_ffbetaT2.Text = Format(ffbetaT2 / 1000, "0.000")

        frm_controle.aff_ffbetaT3.Text = Format(ffbetaT3 / 1000, "0.000")

        frm_controle.aff_FbetaT1.Text = Format(FbetaT1 / 1000, "0.000")

        frm_controle.aff_FbetaT2.Text = Format(FbetaT2 / 1000, "0.000")

        frm_controle.aff_FbetaT3.Text = Format(FbetaT3 / 1000, "0.000")

        frm_controle.aff_Gd_Fi1.Text = Format(Gd_Fi1 / 1000, "0.000")

        frm_controle.aff_Gd_Fi2.Text = Format(Gd_Fi2 / 1000, "0.000")

        frm_controle.aff_Gd_Fi3.Text = Format(Gd_Fi3 / 1000, "0.000")

        frm_controle.aff_Pt_fi1.Text = Format(Pt_fi1 / 1000, "0.000")

        frm_controle.aff_Pt_fi2.Text = Format(Pt_fi2 / 1000, "0.000")

        frm_controle.aff_Pt_fi3.Text = Format(Pt_fi3 / 1000, "0.000")

        frm_controle.aff_Fr1.Text = Format(FrT1 / 1000, "0.000")

        frm_controle.aff_Fr2.Text = Format(FrT2 / 1000, "0.000")

        frm_controle.aff_Fr3.Text = Format(FrT3 / 1000, "0.000")
        '***********************************
        'affichage donnees pour les cotes Moule
        '***********************************

        'caractéristiques du pignon
        frm_moule.aff_Z1_M.Text = Format(nbdent1, "0")
        ' Tooth counts are shown with format "0" beside the mould values computed for each gear.
        frm_moule.aff_Z2_M.Text = Format(nbdent2, "0")
        frm_moule.aff_Z3_M.Text = Format(nbdent3, "0")


        frm_moule.aff_mn1_M.Text = Format(module_n1_M, "0.0000")
        frm_moule.aff_mn2_M.Text = Format(module_n2_M, "0.0000")
        frm_moule.aff_mn3_M.Text = Format(module_n3_M, "0.0000")

        frm_moule.aff_mt1_M.Text = Format(module_t1_M, "0.0000")
        frm_moule.aff_mt2_M.Text = Format(module_t2_M, "0.0000")
        frm_moule.aff_mt3_M.Text = Format(module_t3_M, "0.0000")

        ' The mould form gets the same normal pressure angle for all three gears, converted back
        ' to degrees. The transverse and helix angles that follow are per gear.
        frm_moule.aff_an1_M.Text = Format(alpha_n * 180 / pi, "0.000")
        frm_moule.aff_an2_M.Text = Format(alpha_n * 180 / pi, "0.000")
        frm_moule.aff_an3_M.Text = Format(alpha_n * 180 / pi, "0.000")


        frm_moule.aff_at1_M.Text = Format(alpha_t1_M * 180 / pi, "0.000")
        frm_moule.aff_at2_M.Text = Format(alpha_t2_M * 180 / pi, "0.000")
        frm_moule.aff_at3_M.Text = Format(alpha_t3_M * 180 / pi, "0.000")

        frm_moule.aff_beta1_M.Text = Format(beta1_M * 180 / pi, "0.000")
        frm_moule.aff_beta2_M.Text = Format(beta2_M * 180 / pi, "0.000")
        frm_moule.aff_beta3_M.Text = Format(beta3_M * 180 / pi, "0.000")

        frm_moule.aff_da1_M.Text = Format(dtete1_M, "0.000")
        frm_moule.aff_da2_M.Text = Format(dtete2_M, "0.000")
        frm_moule.aff_da3_M.Text = Format(dtete3_M, "0.000")

        frm_moule.aff_df1_M.Text = Format(dpied1_M, "0.000")
        frm_moule.aff_df2_M.Text = Format(dpied2_M, "0.000")
        frm_moule.aff_df3_M.Text = Format(dpied3_M, "0.000")


        frm_moule.aff_x1_M.Text = Format(deport1_M, "0.000")
        frm_moule.aff_x2_M.Text = Format(deport2_M, "0.000")
        frm_moule.aff_x3_M.Text = Format(deport3_M, "0.000")

        frm_moule.aff_sn1_M.Text = Format(sn1_M, "0.000")
        frm_moule.aff_sn2_M.Text = Format(sn2_M, "0.000")
        frm_moule.aff_sn3_M.Text = Format(sn3_M, "0.000")

        frm_moule.aff_st1_M.Text = Format(st1_M, "0.000")
        frm_moule.aff_st2_M.Text = Format(st2_M, "0.000")
        frm_moule.aff_st3_M.Text = Format(st3_M, "0.000")

        frm_moule.aff_k1_M.Text = Format(k1_t, "0")
        frm_moule.aff_k2_M.Text = Format(k2_t, "0")
        frm_moule.aff_k3_M.Text = Format(k3_t, "0")

        frm_moule.aff_wkn1_M.Text = Format(wkn1_M, "0.000")
        frm_moule.aff_wkn2_M.Text = Format(wkn2_M, "0.000")
        frm_moule.aff_wkn3_M.Text = Format(wkn3_M, "0.000")

        frm_moule.aff_wkt1_M.Text = Format(wkt1_M, "0.000")
        frm_moule.aff_wkt2_M.Text = Format(wkt2_M, "0.000")
        frm_moule.aff_wkt3_M.Text = Format(wkt3_M, "0.000")

        frm_moule.aff_dp1_M.Text = Format(dprimitif1_M, "0.000")
        frm_moule.aff_dp2_M.Text = Format(dprimitif2_M, "0.000")
        frm_moule.aff_dp3_M.Text = Format(dprimitif3_M, "0.000")

        ' Each gear is tested on its own mould helix angle. Zero shows "infini", and any other
        ' value shows the mould helix pitch.
        If beta1_M <> 0 Then frm_moule.aff_Pz1_M.Text = Format(pasHelice1_M, "0.000")

        If beta1_M = 0 Then frm_moule.aff_Pz1_M.Text = "infini"

        If beta2_M <> 0 Then frm_moule.aff_Pz2_M.Text = Format(pasHelice2_M, "0.000")

        If beta2_M = 0 Then frm_moule.aff_Pz2_M.Text = "infini"

        If beta3_M <> 0 Then frm_moule.aff_Pz3_M.Text = Format(pasHelice3_M, "0.000")

        If beta3_M = 0 Then frm_moule.aff_Pz3_M.Text = "infini"

        ' The hands are copied straight from the gear forms' text, not from sensHelice1 to
        ' sensHelice3.
        frm_moule.aff_sens1_M.Text = frm1_pignon.aff_sens1.Text
        frm_moule.aff_sens2_M.Text = frm2_roue.aff_sens2.Text
        frm_moule.aff_sens3_M.Text = frm3_roue.aff_sens3.Text


        ' ra and rf show whatever the form-dependent reads above left. For a chamfered or
        ' unrecognised tip this is an earlier value.
        frm_moule.aff_ra1_M.Text = Format(ra1, "0.000")
        frm_moule.aff_ra2_M.Text = Format(ra2, "0.000")
        frm_moule.aff_ra3_M.Text = Format(ra3, "0.000")

        frm_moule.aff_rf1_M.Text = Format(rf1, "0.000")
        frm_moule.aff_rf2_M.Text = Format(rf2, "0.000")
        frm_moule.aff_rf3_M.Text = Format(rf3, "0.000")

        '*******************************************
        'affichages complémentaires type engrenage "conique"
        '*******************************************

        If type_engrenage = "conique" Then

            ' The bevel-only block runs last among the displays, so it wins over any generic write
            ' to the same boxes.
            frm1_pignon.aff_dp1.Text = Format(dprimitif1, "0.000")

            frm1_pignon.aff_delta_1.Text = Format(delta_1 * 180 / pi, "0.000")

            frm1_pignon.aff_teta_a1.Text = Format(teta_a1 * 180 / pi, "0.000")

            frm1_pignon.aff_teta_f1.Text = Format(teta_f1 * 180 / pi, "0.000")

            frm1_pignon.aff_delta_a1.Text = Format(delta_a1 * 180 / pi, "0.000")

            frm1_pignon.aff_delta_f1.Text = Format(delta_f1 * 180 / pi, "0.000")

            '********************************************
            frm1_pignon.aff_Z1v.Text = Format(nbdent1_V, "0.000")

            ' The virtual gear data for the pinion, with count and radii each shown to three
            ' decimals.
            frm1_pignon.aff_Rpv1.Text = Format(Rp1_V, "0.000")

            frm1_pignon.aff_Rbv1.Text = Format(Rb1_V, "0.000")

            frm1_pignon.aff_Rav1.Text = Format(Ra1_V, "0.000")

            '****************************************
            frm2_roue.aff_delta_2.Text = Format(delta_2 * 180 / pi, "0.000")

            frm2_roue.aff_dp2.Text = Format(dprimitif2, "0.000")

            frm2_roue.aff_teta_a2.Text = Format(teta_a2 * 180 / pi, "0.000")

            frm2_roue.aff_teta_f2.Text = Format(teta_f2 * 180 / pi, "0.000")

            frm2_roue.aff_delta_a2.Text = Format(delta_a2 * 180 / pi, "0.000")

            frm2_roue.aff_delta_f2.Text = Format(delta_f2 * 180 / pi, "0.000")

            '********************************************
            frm2_roue.aff_Z2v.Text = Format(nbdent2_V, "0.000")

            ' The same virtual gear data for the wheel.
            frm2_roue.aff_Rpv2.Text = Format(Rp2_V, "0.000")

            frm2_roue.aff_Rbv2.Text = Format(Rb2_V, "0.000")

            frm2_roue.aff_Rav2.Text = Format(Ra2_V, "0.000")
            '***********************************

            frm0_carter.aff_Z2_Z1.Text = Format(GearRatio_u, "0.0000")

            ' The ratio is written again here alongside the bevel-specific length Lg.
            frm0_carter.aff_L.Text = Format(Lg, "0.000")
            '*************************************
            frm_analyse.aff_epsilonA.Text = Format(epsilonA, "0.00")
            ' These three analysis boxes were already written with three decimals in the generic
            ' block. They are rewritten here with two decimals for bevel pairs.
            frm_analyse.aff_jeu_fd1.Text = Format(jeu_fondDent1, "0.00")
            frm_analyse.aff_jeu_fd2.Text = Format(jeu_fondDent2, "0.00")
            '***************************************
            frm_resistance.aff_sigmaF0_1_ISO_conique.Text = Format(sigmaF0_1_ISO, "0.00")
            ' Bevel stresses are copied into dedicated boxes as well as the generic ones written
            ' earlier, so both show the same values.
            frm_resistance.aff_sigmaF0_2_ISO_conique.Text = Format(sigmaF0_2_ISO, "0.00")

            frm_resistance.aff_sigmaF0_1_DR_conique.Text = Format(sigmaF0_1_DR, "0.00")
            frm_resistance.aff_sigmaF0_2_DR_conique.Text = Format(sigmaF0_2_DR, "0.00")

            frm_resistance.aff_sigmaH0_NF_ISO_conique.Text = Format(sigmaH0_NF_ISO, "0.00")


            frm_resistance.aff_Rm1.Text = Format(Rm1, "0.00")
            frm_resistance.aff_Rm2.Text = Format(Rm2, "0.00")
            ' Bevel load data is shown with two decimals, except the mean module, which gets
            ' three.
            frm_resistance.aff_Mmoyen.Text = Format(module_n_Vmoy, "0.000")
            frm_resistance.aff_Fl1.Text = Format(Fl1, "0.00")
            frm_resistance.aff_Fl2.Text = Format(Fl2, "0.00")
            frm_resistance.aff_Fa1.Text = Format(Fa1, "0.00")
            frm_resistance.aff_Fa2.Text = Format(Fa2, "0.00")

        End If

        '***********************************************************************************
        'begin modification pour traitement encastrement
        '************************************************************************************

        Select Case No_etage_train

            ' The stage string picks one slot, from etage_1 to index 1 up to etage_6 to index 6,
            ' in every per-stage array. An unmatched string stores nothing. Because this comes
            ' after the calculation, each slot holds the results of the last successful run for
            ' that stage, not the raw inputs alone.
            Case "etage_1"

                nb_dent1(1) = nbdent1
                nb_dent2(1) = nbdent2
                nb_dent3(1) = nbdent3
                da1(1) = dtete1
                da2(1) = dtete2
                da3(1) = dtete3
                df1(1) = dpied1
                df2(1) = dpied2
                df3(1) = dpied3

                deport_1(1) = deport1
                deport_2(1) = deport2
                deport_3(1) = deport3

                st_1(1) = st1
                dp1(1) = dprimitif1
                dp2(1) = dprimitif2
                dp3(1) = dprimitif3

                db1(1) = dbase1
                db2(1) = dbase2
                db3(1) = dbase3

                ' aw stores entraxe_w as it stands after the calculation. For conique this is
                ' whatever the bevel routine or an earlier run left, since aff_aw was not read on
                ' that path.
                aw(1) = entraxe_w
                module_t_(1) = module_t
                alpha_n_(1) = alpha_n
                invalpha_t_(1) = invalpha_t

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "roue-vis", "conique"

                        ' The label shows the counts as typed, not the ratio. Example: Z1 = 20 and
                        ' Z2 = 50 give "i1 = 20 / 50", while rapport(1) gets GearRatio_u.
                        MDIdenture.Label100.Text = "i1 = " & nbdent1 & " / " & nbdent2

                        rapport(1) = GearRatio_u
                        rendement_1(1) = rendement1

                    Case "epicycloidal" 'engre_epicycloidal
                        ' Planetary stages also record the planet count and the fixed and driving
                        ' element codes. These are read from the radio buttons above, so a stage
                        ' can be rebuilt from the arrays.
                        MDIdenture.Label100.Text = "i1 = " & nbdent1 & " / " & nbdent2 & " / " & nbdent3

                        Nb_Satellites(1) = NbSatellites

                        element_fixe_epi(1) = element_fixe_epicycloidal
                        element_moteur_epi(1) = element_moteur_epicycloidal

                        rapport(1) = GearRatio_u_epic
                        rendement_1(1) = rendement_epic

                    Case "cremaillere"
                        ' A rack stage clears the label and stores a ratio of 1. Its efficiency is
                        ' still taken from rendement1.
                        MDIdenture.Label100.Text = ""
                        rapport(1) = 1
                        rendement_1(1) = rendement1

                End Select

            Case "etage_2"

                ' The same storage as stage 1, into slot 2 and Label200. Each stage branch writes
                ' only its own slot, so the other stages keep their stored values.
                nb_dent1(2) = nbdent1
                nb_dent2(2) = nbdent2
                nb_dent3(2) = nbdent3
                da1(2) = dtete1
                da2(2) = dtete2
                da3(2) = dtete3
                df1(2) = dpied1
                df2(2) = dpied2
                df3(2) = dpied3

                deport_1(2) = deport1
                deport_2(2) = deport2
                deport_3(2) = deport3

                st_1(2) = st1
                dp1(2) = dprimitif1
                dp2(2) = dprimitif2
                dp3(2) = dprimitif3

                db1(2) = dbase1
                db2(2) = dbase2
                db3(2) = dbase3

                aw(2) = entraxe_w
                module_t_(2) = module_t
                alpha_n_(2) = alpha_n
                invalpha_t_(2) = invalpha_t

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "roue-vis", "conique"

                        ' Same label format as stage 1, with the prefix "i2".
                        MDIdenture.Label200.Text = "i2 = " & nbdent1 & " / " & nbdent2
                        rapport(2) = GearRatio_u

                        rendement_1(2) = rendement1

                    Case "epicycloidal" 'engre_epicycloidal
                        MDIdenture.Label200.Text = "i2 = " & nbdent1 & " / " & nbdent2 & " / " & nbdent3

                        Nb_Satellites(2) = NbSatellites

                        element_fixe_epi(2) = element_fixe_epicycloidal
                        element_moteur_epi(2) = element_moteur_epicycloidal

                        rapport(2) = GearRatio_u_epic
                        rendement_1(2) = rendement_epic

                    Case "cremaillere"
                        MDIdenture.Label200.Text = ""
                        rapport(2) = 1
                        rendement_1(2) = rendement1

                End Select

            Case "etage_3"

                ' Slot 3 uses Label300 with the same rules.
                nb_dent1(3) = nbdent1
                nb_dent2(3) = nbdent2
                nb_dent3(3) = nbdent3
                da1(3) = dtete1
                da2(3) = dtete2
                da3(3) = dtete3
                df1(3) = dpied1
                df2(3) = dpied2
                df3(3) = dpied3

                deport_1(3) = deport1
                deport_2(3) = deport2
                deport_3(3) = deport3

                st_1(3) = st1
                dp1(3) = dprimitif1
                dp2(3) = dprimitif2
                dp3(3) = dprimitif3

                db1(3) = dbase1
                db2(3) = dbase2
                db3(3) = dbase3

                aw(3) = entraxe_w
                module_t_(3) = module_t
                alpha_n_(3) = alpha_n
                invalpha_t_(3) = invalpha_t

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "roue-vis", "conique"

                        MDIdenture.Label300.Text = "i3 = " & nbdent1 & " / " & nbdent2
                        rapport(3) = GearRatio_u

                        rendement_1(3) = rendement1

                    Case "epicycloidal" 'engre_epicycloidal
                        MDIdenture.Label300.Text = "i3 = " & nbdent1 & " / " & nbdent2 & " / " & nbdent3

                        Nb_Satellites(3) = NbSatellites

                        element_fixe_epi(3) = element_fixe_epicycloidal
                        element_moteur_epi(3) = element_moteur_epicycloidal

                        rapport(3) = GearRatio_u_epic
                        rendement_1(3) = rendement_epic

                    Case "cremaillere"
                        MDIdenture.Label300.Text = ""
                        rapport(3) = 1
                        rendement_1(3) = rendement1

                End Select

            Case "etage_4"

                ' Slot 4 uses Label400 with the same rules.
                nb_dent1(4) = nbdent1
                nb_dent2(4) = nbdent2
                nb_dent3(4) = nbdent3
                da1(4) = dtete1
                da2(4) = dtete2
                da3(4) = dtete3
                df1(4) = dpied1
                df2(4) = dpied2
                df3(4) = dpied3

                deport_1(4) = deport1
                deport_2(4) = deport2
                deport_3(4) = deport3

                st_1(4) = st1

                dp1(4) = dprimitif1
                dp2(4) = dprimitif2
                dp3(4) = dprimitif3


                db1(4) = dbase1
                db2(4) = dbase2
                db3(4) = dbase3

                aw(4) = entraxe_w
                module_t_(4) = module_t
                alpha_n_(4) = alpha_n
                invalpha_t_(4) = invalpha_t

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "roue-vis", "conique"

                        MDIdenture.Label400.Text = "i4 = " & nbdent1 & " / " & nbdent2
                        rapport(4) = GearRatio_u

                        rendement_1(4) = rendement1

                    Case "epicycloidal" 'engre_epicycloidal
                        ' A planetary stage 4 shows all three counts, like the other stages.
                        MDIdenture.Label400.Text = "i4 = " & nbdent1 & " / " & nbdent2 & " / " & nbdent3


                        Nb_Satellites(4) = NbSatellites

                        element_fixe_epi(4) = element_fixe_epicycloidal
                        element_moteur_epi(4) = element_moteur_epicycloidal

                        rapport(4) = GearRatio_u_epic
                        rendement_1(4) = rendement_epic

                    Case "cremaillere"
                        MDIdenture.Label400.Text = ""
                        rapport(4) = 1
                        rendement_1(4) = rendement1

                End Select

            Case "etage_5"

                ' Slot 5 uses Label500 with the same rules.
                nb_dent1(5) = nbdent1
                nb_dent2(5) = nbdent2
                nb_dent3(5) = nbdent3
                da1(5) = dtete1
                da2(5) = dtete2
                da3(5) = dtete3
                df1(5) = dpied1
                df2(5) = dpied2
                df3(5) = dpied3

                deport_1(5) = deport1
                deport_2(5) = deport2
                deport_3(5) = deport3

                st_1(5) = st1

                dp1(5) = dprimitif1
                dp2(5) = dprimitif2
                dp3(5) = dprimitif3

                db1(5) = dbase1
                db2(5) = dbase2
                db3(5) = dbase3

                aw(5) = entraxe_w
                module_t_(5) = module_t
                alpha_n_(5) = alpha_n
                invalpha_t_(5) = invalpha_t

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "roue-vis", "conique"

                        MDIdenture.Label500.Text = "i5 = " & nbdent1 & " / " & nbdent2
                        rapport(5) = GearRatio_u

                        rendement_1(5) = rendement1

                    Case "epicycloidal" 'engre_epicycloidal
                        MDIdenture.Label500.Text = "i5 = " & nbdent1 & " / " & nbdent2 & " / " & nbdent3

                        Nb_Satellites(5) = NbSatellites

                        element_fixe_epi(5) = element_fixe_epicycloidal
                        element_moteur_epi(5) = element_moteur_epicycloidal

                        rapport(5) = GearRatio_u_epic
                        rendement_1(5) = rendement_epic

                    Case "cremaillere"
                        MDIdenture.Label500.Text = ""
                        rapport(5) = 1
                        rendement_1(5) = rendement1

                End Select

            Case "etage_6"

                ' Slot 6 is the last slot handled. Any stage string beyond etage_6 records
                ' nothing.
                nb_dent1(6) = nbdent1
                nb_dent2(6) = nbdent2
                nb_dent3(6) = nbdent3
                da1(6) = dtete1
                da2(6) = dtete2
                da3(6) = dtete3
                df1(6) = dpied1
                df2(6) = dpied2
                df3(6) = dpied3

                deport_1(6) = deport1
                deport_2(6) = deport2
                deport_3(6) = deport3

                st_1(6) = st1

                dp1(6) = dprimitif1
                dp2(6) = dprimitif2
                dp3(6) = dprimitif3

                db1(6) = dbase1
                db2(6) = dbase2
                db3(6) = dbase3

                aw(6) = entraxe_w
                module_t_(6) = module_t
                alpha_n_(6) = alpha_n
                invalpha_t_(6) = invalpha_t

                Select Case type_engrenage

                    Case "exter", "inter", "gauche", "roue-vis", "conique"

                        MDIdenture.Label600.Text = "i6 = " & nbdent1 & " / " & nbdent2
                        rapport(6) = GearRatio_u

                        rendement_1(6) = rendement1

                    Case "epicycloidal" 'engre_epicycloidal
                        MDIdenture.Label600.Text = "i6 = " & nbdent1 & " / " & nbdent2 & " / " & nbdent3

                        Nb_Satellites(6) = NbSatellites

                        element_fixe_epi(6) = element_fixe_epicycloidal
                        element_moteur_epi(6) = element_moteur_epicycloidal

                        rapport(6) = GearRatio_u_epic
                        rendement_1(6) = rendement_epic

                    Case "cremaillere"
                        ' A rack in stage 6 follows the same rule as the other stages: empty label
                        ' and a ratio of 1.
                        MDIdenture.Label600.Text = ""
                        rapport(6) = 1
                        rendement_1(6) = rendement1

                End Select

        End Select

        '***********************************************************************************
        'end modification pour traitement encastrement
        '************************************************************************************

        '******************************************
        'calcul des caractéristiques du train complet
        '******************************************

        calcul_train_complet()

        ' calcul_train_complet runs only after the current stage's slot is written, so it sees
        ' this run's values. The flag is cleared only on a run that reaches this point. The
        ' loop-guard exit and the tooth-count exits leave it as it was.
        index_calcul_tolerance_effectue = False

    End Sub


End Module
