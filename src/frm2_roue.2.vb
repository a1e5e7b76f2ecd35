' Sets which fields and labels of the frm2_roue form are shown, where a few of them sit, and what
' the aff_element_menant list holds, based on shared state: type_engrenage, No_etage_train,
' element_moteur_, basic_expert, texte_objets and the toolbar of My.Forms.MDIdenture.
' affichage_elements works in successive passes over the same controls: it first shows nearly
' everything, then hides by type, fills and may hide the aff_element_menant list, calls
' parametrage_formes_dents, sets the straight/helical radio buttons, re-applies visibility for the
' straight or helical choice, and finally lets basic_expert hide the detailed fields. Order
' matters because each pass overwrites the Visible values left by the one before, so the last pass
' that touches a control decides what the user sees.
Option Strict On
Option Explicit On

Partial Class frm2_roue
    Inherits Form

    ''' <summary>
    ''' Rebuilds the display from scratch on each call and reads type_engrenage, No_etage_train,
    ''' element_moteur_, basic_expert and the two radio buttons only at call time, so those must
    ''' already hold their final values. A type_engrenage value matched by none of the Select Case
    ''' branches leaves every field from the first pass visible and
    ''' element_1_menant/element_2_menant unchanged.
    ''' </summary>
    Sub affichage_elements()

        'Affichage de l'icône
        image_icone.Image = My.Forms.MDIdenture.ToolStripButtonAccueilRoue.Image
        ' The icon and the caption prefix come from the same MDIdenture toolbar button, so the
        ' header always matches that button's current image and text. The caption is
        ' texte_objets(3308) followed directly by the button text, with no separator added here.
        affichage_texte_3308.Text = texte_objets(3308) + My.Forms.MDIdenture.ToolStripButtonAccueilRoue.Text

        'Affichage des données générales
        aff_Z2.Visible = True
        ' First pass: everything is shown unconditionally so that the later Select Case blocks
        ' only need to hide. A control not named in those blocks stays visible for every type.
        affichage_texte_3000.Visible = True
        affichage_texte1_3000.Visible = True
        aff_mn.Visible = True
        affichage_texte_3002.Visible = True
        affichage_texte1_3002.Visible = True
        aff_mt.Visible = True
        affichage_texte_3004.Visible = True
        affichage_texte1_3004.Visible = True
        aff_An.Visible = True
        affichage_texte_3006.Visible = True
        affichage_texte1_3006.Visible = True
        aff_At.Visible = True
        affichage_texte_3008.Visible = True
        affichage_texte1_3008.Visible = True
        aff_beta.Visible = True
        affichage_texte_3010.Visible = True
        affichage_texte1_3010.Visible = True
        aff_x2.Visible = True
        affichage_texte_3012.Visible = True
        affichage_texte1_3012.Visible = True
        aff_sn2.Visible = True
        affichage_texte_3014.Visible = True
        affichage_texte1_3014.Visible = True
        aff_st2.Visible = True
        affichage_texte_3016.Visible = True
        affichage_texte1_3016.Visible = True
        aff_k2.Visible = True
        affichage_texte_3018.Visible = True
        affichage_texte1_3018.Visible = True
        aff_wkn2.Visible = True
        affichage_texte_3020.Visible = True
        affichage_texte1_3020.Visible = True
        aff_wkt2.Visible = True
        affichage_texte_3022.Visible = True
        affichage_texte1_3022.Visible = True
        aff_delta_2.Visible = True
        affichage_texte_4400.Visible = True
        affichage_texte1_4400.Visible = True
        aff_ISO53.Visible = True
        ' aff_type_ISO53 is only switched on here, never off, so with aff_ISO53 unchecked it keeps
        ' whatever visibility an earlier call or the designer left it with.
        If aff_ISO53.Checked = True Then
            aff_type_ISO53.Visible = True
        End If

        aff_da2.Visible = True
        affichage_texte_3026.Visible = True
        affichage_texte1_3026.Visible = True
        aff_df2.Visible = True
        affichage_texte_3028.Visible = True
        affichage_texte1_3028.Visible = True
        aff_ha2.Visible = True
        affichage_texte_3030.Visible = True
        affichage_texte1_3030.Visible = True
        aff_hf2.Visible = True
        affichage_texte_3032.Visible = True
        affichage_texte1_3032.Visible = True
        aff_dp2.Visible = True
        affichage_texte_3034.Visible = True
        affichage_texte1_3034.Visible = True
        aff_sta2.Visible = True
        affichage_texte_3038.Visible = True
        affichage_texte1_3038.Visible = True
        aff_db2.Visible = True
        affichage_texte_3036.Visible = True
        affichage_texte1_3036.Visible = True
        aff_pz2.Visible = True
        affichage_texte_3040.Visible = True
        affichage_texte1_3040.Visible = True
        aff_sens2.Visible = True
        affichage_texte_3042.Visible = True
        affichage_texte1_3042.Visible = True
        aff_ra2.Visible = True

        'Forme de la tete et piedde dent
        aff_chTete2.Visible = True
        affichage_texte_2278.Visible = True
        aff_formeTete2.Visible = True
        aff_rf2.Visible = True
        affichage_texte_2288.Visible = True
        aff_formePied2.Visible = True

        'Affichage du coefficient d'empietement
        aff_b2.Visible = True
        affichage_texte_3048.Visible = True
        affichage_texte1_3048.Visible = True

        ' These 44xx fields are shown here but hidden again in the next Select Case for every type
        ' except "conique", so in practice they appear only for "conique".
        aff_teta_a2.Visible = True
        affichage_texte_4410.Visible = True
        affichage_texte1_4410.Visible = True
        affichage_texte2_4410.Visible = True

        aff_teta_f2.Visible = True
        affichage_texte_4420.Visible = True
        affichage_texte1_4420.Visible = True
        affichage_texte2_4420.Visible = True

        aff_delta_a2.Visible = True
        affichage_texte_4430.Visible = True
        affichage_texte1_4430.Visible = True
        affichage_texte2_4430.Visible = True

        aff_delta_f2.Visible = True
        affichage_texte_4440.Visible = True
        affichage_texte1_4440.Visible = True
        affichage_texte2_4440.Visible = True


        aff_Z2v.Visible = True
        affichage_texte_4460.Visible = True
        affichage_texte1_4460.Visible = True

        aff_Rpv2.Visible = True
        affichage_texte_4470.Visible = True
        affichage_texte1_4470.Visible = True

        aff_Rbv2.Visible = True
        affichage_texte_4480.Visible = True
        affichage_texte1_4480.Visible = True

        aff_Rav2.Visible = True
        affichage_texte_4490.Visible = True
        affichage_texte1_4490.Visible = True


        ' The satellite count is hidden again below for every listed type except "epicycloidal".
        aff_NbSatellites.Visible = True
        affichage_texte_1219.Visible = True

        'Pil ou stub
        Frame11.Visible = True

        ' This group (Frame11, Option2, Option3 and the counts) stays visible for every type
        ' except "conique", which hides it below.
        aff_sn.Visible = True
        Option2.Visible = True
        aff_wkn.Visible = True
        Option3.Visible = True
        aff_nbkp2.Visible = True
        affichage_texte2_3018.Visible = True

        aff_nbkt.Visible = True
        affichage_texte2_3049.Visible = True

        'Garder le diamètre primitif
        aff_dp2.ForeColor = Color.Black
        aff_dp2.ReadOnly = True
        Panel2.Visible = False

        'Deplacement du label de At pour les cremaillere
        aff_st2.Top = CInt((aff_At.Top + aff_wkt2.Top) / 2)
        aff_st2.Left = aff_At.Left

        ' The two labels of aff_st2 get the same midpoint treatment, using the labels of 3008 and
        ' 3022 as anchors, so field and labels stay on one row.
        affichage_texte_3016.Top = CInt((affichage_texte_3008.Top + affichage_texte_3022.Top) / 2)
        affichage_texte_3016.Left = affichage_texte_3008.Left

        affichage_texte1_3016.Top = CInt((affichage_texte1_3008.Top + affichage_texte1_3022.Top) / 2)
        affichage_texte1_3016.Left = affichage_texte1_3008.Left

        ' Second pass: hides fields by type. Types in the first branch lose the whole 44xx group
        ' and the satellite count, leaving them only to "conique" and, for the satellite count, to
        ' "epicycloidal".
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                aff_delta_2.Visible = False
                affichage_texte_4400.Visible = False
                affichage_texte1_4400.Visible = False

                aff_teta_a2.Visible = False
                affichage_texte_4410.Visible = False
                affichage_texte1_4410.Visible = False
                affichage_texte2_4410.Visible = False

                aff_teta_f2.Visible = False
                affichage_texte_4420.Visible = False
                affichage_texte1_4420.Visible = False
                affichage_texte2_4420.Visible = False

                aff_delta_a2.Visible = False
                affichage_texte_4430.Visible = False
                affichage_texte1_4430.Visible = False
                affichage_texte2_4430.Visible = False

                aff_delta_f2.Visible = False
                affichage_texte_4440.Visible = False
                affichage_texte1_4440.Visible = False
                affichage_texte2_4440.Visible = False


                aff_Z2v.Visible = False
                affichage_texte_4460.Visible = False
                affichage_texte1_4460.Visible = False

                aff_Rpv2.Visible = False
                affichage_texte_4470.Visible = False
                affichage_texte1_4470.Visible = False

                aff_Rbv2.Visible = False
                affichage_texte_4480.Visible = False
                affichage_texte1_4480.Visible = False

                aff_Rav2.Visible = False
                affichage_texte_4490.Visible = False
                affichage_texte1_4490.Visible = False

                aff_NbSatellites.Visible = False
                affichage_texte_1219.Visible = False

                ' "inter" additionally loses both ISO53 controls, overriding the conditional show
                ' in the first pass.
                If type_engrenage = "inter" Then
                    aff_ISO53.Visible = False
                    aff_type_ISO53.Visible = False

                End If

            ' For "conique", aff_st2 and its two labels take over the exact slot of aff_sn2 and
            ' its labels, which are hidden a few lines below. Assigning Location copies both Top
            ' and Left, replacing the midpoint placement computed above.
            Case "conique"
                aff_st2.Location = aff_sn2.Location
                affichage_texte_3016.Location = affichage_texte_3014.Location
                affichage_texte1_3016.Location = affichage_texte1_3014.Location

                Panel2.Visible = True

                Frame11.Visible = False
                aff_sn.Visible = False
                Option2.Visible = False
                aff_wkn.Visible = False
                Option3.Visible = False
                aff_nbkp2.Visible = False
                affichage_texte2_3018.Visible = False

                aff_nbkt.Visible = False
                affichage_texte2_3049.Visible = False

                aff_mt.Visible = False
                affichage_texte_3004.Visible = False
                affichage_texte1_3004.Visible = False

                aff_At.Visible = False
                affichage_texte_3008.Visible = False
                affichage_texte1_3008.Visible = False
                aff_beta.Visible = False
                affichage_texte_3010.Visible = False
                affichage_texte1_3010.Visible = False

                ' For "conique" only the per-field set below remains, and aff_st2 is kept visible
                ' because it now occupies aff_sn2's slot.
                aff_x2.Visible = True
                affichage_texte_3012.Visible = True
                affichage_texte1_3012.Visible = True

                aff_sn2.Visible = False
                affichage_texte_3014.Visible = False
                affichage_texte1_3014.Visible = False

                aff_st2.Visible = True
                affichage_texte_3016.Visible = True
                affichage_texte1_3016.Visible = True


                aff_k2.Visible = False
                affichage_texte_3018.Visible = False
                affichage_texte1_3018.Visible = False

                aff_wkn2.Visible = False
                affichage_texte_3020.Visible = False
                affichage_texte1_3020.Visible = False

                aff_wkt2.Visible = False
                affichage_texte_3022.Visible = False
                affichage_texte1_3022.Visible = False

                ' Both ISO53 controls are hidden for "conique" whatever the checkbox state.
                aff_ISO53.Visible = False
                aff_type_ISO53.Visible = False

                aff_sta2.Visible = False
                affichage_texte_3038.Visible = False
                affichage_texte1_3038.Visible = False
                aff_db2.Visible = False
                affichage_texte_3036.Visible = False
                affichage_texte1_3036.Visible = False

                aff_pz2.Visible = False
                affichage_texte_3040.Visible = False
                affichage_texte1_3040.Visible = False

                aff_sens2.Visible = False
                affichage_texte_3042.Visible = False
                affichage_texte1_3042.Visible = False


                aff_NbSatellites.Visible = False
                affichage_texte_1219.Visible = False

            ' "epicycloidal" hides the same 44xx group as the first branch but, unlike every other
            ' type, keeps the satellite count visible.
            Case "epicycloidal"
                aff_delta_2.Visible = False
                affichage_texte_4400.Visible = False
                affichage_texte1_4400.Visible = False

                aff_teta_a2.Visible = False
                affichage_texte_4410.Visible = False
                affichage_texte1_4410.Visible = False
                affichage_texte2_4410.Visible = False

                aff_teta_f2.Visible = False
                affichage_texte_4420.Visible = False
                affichage_texte1_4420.Visible = False
                affichage_texte2_4420.Visible = False

                aff_delta_a2.Visible = False
                affichage_texte_4430.Visible = False
                affichage_texte1_4430.Visible = False
                affichage_texte2_4430.Visible = False

                aff_delta_f2.Visible = False
                affichage_texte_4440.Visible = False
                affichage_texte1_4440.Visible = False
                affichage_texte2_4440.Visible = False


                aff_Z2v.Visible = False
                affichage_texte_4460.Visible = False
                affichage_texte1_4460.Visible = False

                aff_Rpv2.Visible = False
                affichage_texte_4470.Visible = False
                affichage_texte1_4470.Visible = False

                aff_Rbv2.Visible = False
                affichage_texte_4480.Visible = False
                affichage_texte1_4480.Visible = False

                aff_Rav2.Visible = False
                affichage_texte_4490.Visible = False
                affichage_texte1_4490.Visible = False


                aff_NbSatellites.Visible = True
                affichage_texte_1219.Visible = True

        End Select

        ' Chooses the two texts offered in aff_element_menant. Most types use texte_objets 1285
        ' and 1287, "roue-vis" uses 1288 and 1289, and "cremaillere" uses 1286 then 1285, so text
        ' 1285 becomes the second entry for that type instead of the first. An unmatched type
        ' keeps the previous values.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "epicycloidal", "conique"
                element_1_menant = texte_objets(1285)
                element_2_menant = texte_objets(1287)

            Case "roue-vis"
                element_1_menant = texte_objets(1288)
                element_2_menant = texte_objets(1289)

            Case "cremaillere"
                element_1_menant = texte_objets(1286)
                element_2_menant = texte_objets(1285)

        End Select

        ' The list is cleared before adding, so repeated calls do not accumulate entries. Entry 0
        ' is element_1_menant and entry 1 is element_2_menant, matching the values 1 and 2 tested
        ' in element_moteur_ below.
        aff_element_menant.Items.Clear()
        aff_element_menant.Items.Add(element_1_menant)
        aff_element_menant.Items.Add(element_2_menant)


        ' Both branches hide aff_element_menant, so for every listed type the list ends up hidden.
        ' Its items and Text are still filled.
        Select Case type_engrenage
            Case "exter", "gauche", "epicycloidal", "conique"
                aff_element_menant.Visible = False

            Case "inter", "roue-vis", "cremaillere"

                aff_element_menant.Visible = False
        End Select

        ' Shows the element stored for the current stage. Example: No_etage_train = "etage_3" with
        ' element_moteur_(3) = 2 sets the Text to element_2_menant. Any value other than 1 or 2,
        ' or a stage name outside etage_1 to etage_6, leaves the Text as it was.
        Select Case No_etage_train
            Case "etage_1"
                If element_moteur_(1) = 1 Then aff_element_menant.Text = element_1_menant
                If element_moteur_(1) = 2 Then aff_element_menant.Text = element_2_menant

            Case "etage_2"
                If element_moteur_(2) = 1 Then aff_element_menant.Text = element_1_menant
                If element_moteur_(2) = 2 Then aff_element_menant.Text = element_2_menant


            Case "etage_3"
                If element_moteur_(3) = 1 Then aff_element_menant.Text = element_1_menant
                If element_moteur_(3) = 2 Then aff_element_menant.Text = element_2_menant


            Case "etage_4"
                If element_moteur_(4) = 1 Then aff_element_menant.Text = element_1_menant
                If element_moteur_(4) = 2 Then aff_element_menant.Text = element_2_menant

            Case "etage_5"
                If element_moteur_(5) = 1 Then aff_element_menant.Text = element_1_menant
                If element_moteur_(5) = 2 Then aff_element_menant.Text = element_2_menant

            Case "etage_6"
                If element_moteur_(6) = 1 Then aff_element_menant.Text = element_1_menant
                If element_moteur_(6) = 2 Then aff_element_menant.Text = element_2_menant

        End Select

        ' For stages 1 to 3, the text shown on that stage's MDIdenture drop-down button is
        ' compared with the texts of its menu items, and a match hides the list. Stages 4 to 6
        ' have empty cases and change nothing here.
        Select Case No_etage_train
            Case "etage_1"
                Select Case My.Forms.MDIdenture.ToolStripDropDownButton100.Text
                    Case My.Forms.MDIdenture.ToolStripMenuItem11.Text, My.Forms.MDIdenture.ToolStripMenuItem12.Text, My.Forms.MDIdenture.ToolStripMenuItem13.Text, My.Forms.MDIdenture.ToolStripMenuItem14.Text
                        aff_element_menant.Visible = False
                    Case My.Forms.MDIdenture.ToolStripMenuItem16.Text
                        aff_element_menant.Visible = False
                End Select

            Case "etage_2"
                Select Case My.Forms.MDIdenture.ToolStripDropDownButton200.Text
                    Case My.Forms.MDIdenture.ToolStripMenuItem21.Text, My.Forms.MDIdenture.ToolStripMenuItem22.Text, My.Forms.MDIdenture.ToolStripMenuItem23.Text, My.Forms.MDIdenture.ToolStripMenuItem24.Text
                        aff_element_menant.Visible = False
                    Case My.Forms.MDIdenture.ToolStripMenuItem26.Text
                        aff_element_menant.Visible = False
                End Select


            Case "etage_3"
                Select Case My.Forms.MDIdenture.ToolStripDropDownButton300.Text
                    Case My.Forms.MDIdenture.ToolStripMenuItem31.Text, My.Forms.MDIdenture.ToolStripMenuItem32.Text, My.Forms.MDIdenture.ToolStripMenuItem33.Text, My.Forms.MDIdenture.ToolStripMenuItem34.Text
                        aff_element_menant.Visible = False
                    Case My.Forms.MDIdenture.ToolStripMenuItem36.Text
                        aff_element_menant.Visible = False
                End Select

            Case "etage_4"
            Case "etage_5"
            Case "etage_6"
        End Select

        'Appel à la routine de parametrage des formes de dents
        parametrage_formes_dents()

        ' Runs after parametrage_formes_dents. "roue-vis" forces the helical choice and disables
        ' the straight one, and "conique" does the reverse. Other types enable both and keep the
        ' user's current choice. Setting Checked from code can raise the radio buttons'
        ' CheckedChanged handlers.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "cremaillere", "epicycloidal"
                RbtDentureDroit.Enabled = True
                RbtDentureHelical.Enabled = True
            Case "roue-vis"
                RbtDentureDroit.Enabled = False
                RbtDentureHelical.Enabled = True
                RbtDentureHelical.Checked = True
            Case "conique"
                RbtDentureDroit.Enabled = True
                RbtDentureHelical.Enabled = False
                RbtDentureDroit.Checked = True
        End Select

        ' Third pass: the straight or helical choice overrides the type-based visibility for beta,
        ' direction, mt, At, st2, wkt2 and pz2. If neither radio button is checked, this pass
        ' changes nothing.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                ' Straight teeth hide every helix-related field, including the three labels and
                ' both extra At label rows.
                If RbtDentureDroit.Checked = True Then
                    'Gestion du sens
                    aff_beta.Visible = False
                    affichage_texte_3010.Visible = False
                    affichage_texte1_3010.Visible = False
                    aff_sens2.Visible = False
                    affichage_texte_3042.Visible = False
                    affichage_texte1_3042.Visible = False
                    'Gestion de At si pas helicoidaux
                    aff_mt.Visible = False
                    affichage_texte_3004.Visible = False
                    affichage_texte1_3004.Visible = False

                    aff_At.Visible = False
                    affichage_texte_3008.Visible = False
                    affichage_texte1_3008.Visible = False
                    affichage_texte2_3008.Visible = False
                    ' "conique" keeps aff_st2 because it has replaced aff_sn2 at that position.
                    ' Every other straight type hides it.
                    If (type_engrenage <> "conique") Then
                        aff_st2.Visible = False
                        affichage_texte_3016.Visible = False
                        affichage_texte1_3016.Visible = False
                    End If

                    'Gestion de At_2 si pas helicoidaux
                    aff_wkt2.Visible = False
                    affichage_texte_3022.Visible = False
                    affichage_texte1_3022.Visible = False
                    'Gestion pas nb_pas denture
                    aff_pz2.Visible = False
                    affichage_texte_3040.Visible = False
                    affichage_texte1_3040.Visible = False
                End If

                ' Helical re-shows the whole helix group, including aff_st2 and the mt/At fields
                ' that the "conique" branch had hidden.
                If RbtDentureHelical.Checked = True Then
                    aff_beta.Visible = True
                    affichage_texte_3010.Visible = True
                    affichage_texte1_3010.Visible = True
                    aff_sens2.Visible = True
                    affichage_texte_3042.Visible = True
                    affichage_texte1_3042.Visible = True
                    'Gestion de At si helicoidaux
                    aff_mt.Visible = True
                    affichage_texte_3004.Visible = True
                    affichage_texte1_3004.Visible = True
                    aff_At.Visible = True
                    affichage_texte_3008.Visible = True
                    affichage_texte1_3008.Visible = True
                    affichage_texte2_3008.Visible = True
                    aff_st2.Visible = True
                    affichage_texte_3016.Visible = True
                    affichage_texte1_3016.Visible = True
                    'Gestion de At_2 si helicoidaux
                    aff_wkt2.Visible = True
                    affichage_texte_3022.Visible = True
                    affichage_texte1_3022.Visible = True
                    'Gestion pas nb_pas denture
                    aff_pz2.Visible = True
                    affichage_texte_3040.Visible = True
                    affichage_texte1_3040.Visible = True
                End If

            ' For "gauche" this branch sets exactly the same controls and values as the first
            ' branch does for a non-"conique" type.
            Case "gauche"
                If RbtDentureDroit.Checked = True Then
                    aff_beta.Visible = False
                    affichage_texte_3010.Visible = False
                    affichage_texte1_3010.Visible = False
                    aff_sens2.Visible = False
                    affichage_texte_3042.Visible = False
                    affichage_texte1_3042.Visible = False
                    'Gestion de At si pas helicoidaux
                    aff_mt.Visible = False
                    affichage_texte_3004.Visible = False
                    affichage_texte1_3004.Visible = False

                    aff_At.Visible = False
                    affichage_texte_3008.Visible = False
                    affichage_texte1_3008.Visible = False
                    affichage_texte2_3008.Visible = False
                    aff_st2.Visible = False
                    affichage_texte_3016.Visible = False
                    affichage_texte1_3016.Visible = False

                    aff_wkt2.Visible = False
                    affichage_texte_3022.Visible = False
                    affichage_texte1_3022.Visible = False
                    'Gestion pas nb_pas denture
                    aff_pz2.Visible = False
                    affichage_texte_3040.Visible = False
                    affichage_texte1_3040.Visible = False
                End If

                If RbtDentureHelical.Checked = True Then
                    aff_beta.Visible = True
                    affichage_texte_3010.Visible = True
                    affichage_texte1_3010.Visible = True
                    aff_sens2.Visible = True
                    affichage_texte_3042.Visible = True
                    affichage_texte1_3042.Visible = True
                    'Gestion de At si helicoidaux
                    aff_mt.Visible = True
                    affichage_texte_3004.Visible = True
                    affichage_texte1_3004.Visible = True
                    aff_At.Visible = True
                    affichage_texte_3008.Visible = True
                    affichage_texte1_3008.Visible = True
                    affichage_texte2_3008.Visible = True
                    aff_st2.Visible = True
                    affichage_texte_3016.Visible = True
                    affichage_texte1_3016.Visible = True
                    'Gestion de At_2 si helicoidaux
                    aff_wkt2.Visible = True
                    affichage_texte_3022.Visible = True
                    affichage_texte1_3022.Visible = True
                    'Gestion pas nb_pas denture
                    aff_pz2.Visible = True
                    affichage_texte_3040.Visible = True
                    affichage_texte1_3040.Visible = True
                End If
        End Select

        ' Final pass: basic_expert is assigned straight to Visible, which Option Strict On only
        ' allows for a Boolean. False hides the detailed fields, and True shows them again, even
        ' where an earlier pass had hidden them.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "epicycloidal", "gauche"


                affichage_texte_3018.Visible = basic_expert
                affichage_texte1_3018.Visible = basic_expert
                aff_k2.Visible = basic_expert

                affichage_texte_3020.Visible = basic_expert
                affichage_texte1_3020.Visible = basic_expert
                aff_wkn2.Visible = basic_expert

                affichage_texte_3030.Visible = basic_expert
                affichage_texte1_3030.Visible = basic_expert
                aff_ha2.Visible = basic_expert

                affichage_texte_3032.Visible = basic_expert
                affichage_texte1_3032.Visible = basic_expert
                aff_hf2.Visible = basic_expert

                affichage_texte_3036.Visible = basic_expert
                affichage_texte1_3036.Visible = basic_expert
                aff_db2.Visible = basic_expert

                affichage_texte_3038.Visible = basic_expert
                affichage_texte1_3038.Visible = basic_expert
                aff_sta2.Visible = basic_expert

                ' The helix-related fields follow basic_expert only when helical is checked. In
                ' straight mode they keep the hidden state set in the third pass, even in expert
                ' mode.
                If RbtDentureHelical.Checked = True Then

                    affichage_texte_3004.Visible = basic_expert
                    affichage_texte1_3004.Visible = basic_expert
                    aff_mt.Visible = basic_expert

                    affichage_texte_3008.Visible = basic_expert
                    affichage_texte1_3008.Visible = basic_expert
                    affichage_texte2_3008.Visible = basic_expert
                    aff_At.Visible = basic_expert

                    affichage_texte_3016.Visible = basic_expert
                    affichage_texte1_3016.Visible = basic_expert
                    aff_st2.Visible = basic_expert

                    affichage_texte_3022.Visible = basic_expert
                    affichage_texte1_3022.Visible = basic_expert
                    aff_wkt2.Visible = basic_expert

                    affichage_texte_3040.Visible = basic_expert
                    affichage_texte1_3040.Visible = basic_expert
                    aff_pz2.Visible = basic_expert

                End If

            ' For "conique" only the teta and virtual-wheel fields follow basic_expert.
            ' aff_delta_2, aff_delta_a2 and aff_delta_f2 stay visible in both modes. Example:
            ' basic_expert = False hides aff_teta_a2 while aff_delta_a2 remains shown.
            Case "conique"

                affichage_texte_4410.Visible = basic_expert
                affichage_texte1_4410.Visible = basic_expert
                affichage_texte2_4410.Visible = basic_expert
                aff_teta_a2.Visible = basic_expert

                affichage_texte_4420.Visible = basic_expert
                affichage_texte1_4420.Visible = basic_expert
                affichage_texte2_4420.Visible = basic_expert
                aff_teta_f2.Visible = basic_expert

                affichage_texte_4460.Visible = basic_expert
                affichage_texte1_4460.Visible = basic_expert
                aff_Z2v.Visible = basic_expert

                affichage_texte_4470.Visible = basic_expert
                affichage_texte1_4470.Visible = basic_expert
                aff_Rpv2.Visible = basic_expert

                affichage_texte_4480.Visible = basic_expert
                affichage_texte1_4480.Visible = basic_expert
                aff_Rbv2.Visible = basic_expert

                affichage_texte_4490.Visible = basic_expert
                affichage_texte1_4490.Visible = basic_expert
                aff_Rav2.Visible = basic_expert

        End Select
    End Sub

End Class
