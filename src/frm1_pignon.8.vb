' Sets which of the pinion's value boxes and labels are visible, and where a few of them sit. It
' reads the shared gear type string type_engrenage, the stage name No_etage_train, the per-stage
' array element_moteur_, the basic_expert flag and the spur and helical radio buttons. Along the
' way it refills the driving-element combo from texte_objets and writes the shared
' element_1_menant and element_2_menant strings. It calls parametrage_formes_dents before the
' radio buttons are enabled or forced for the gear type. The first pass sets the base layout again
' on every call, so a later call after the type, stage or mode changes rebuilds the layout rather
' than adding to the last one, except where noted below.
Option Strict On
Option Explicit On

Partial Friend Class frm1_pignon
    Inherits Form

    ''' <summary>
    ''' Rebuilds the pinion's field visibility in passes, as frm2_roue and frm3_roue do: first
    ''' everything is shown, then fields are hidden by gear type, then by spur or helical teeth,
    ''' then by basic or expert mode. Each later pass overrides the earlier ones for the fields it
    ''' touches, so the order of the Select blocks matters.
    ''' </summary>
    Public Sub affichage_elements()

        'Affichage de l'icône
        image_icone.Image = My.Forms.MDIdenture.ToolStripButtonAccueilPignon.Image
        ' The header caption is texte_objets entry 3308 followed by the caption of the pinion
        ' button on the MDIdenture toolbar, and the icon is copied from that same button, so both
        ' follow whatever the button shows.
        affichage_texte_3308.Text = texte_objets(3308) + My.Forms.MDIdenture.ToolStripButtonAccueilPignon.Text

        'Affichage des données générales
        aff_Z1.Visible = True
        ' Each value box has two labels with the same number, affichage_texte_N and
        ' affichage_texte1_N. The passes below usually switch a box together with its labels; in
        ' the worm case a box or a label is swapped within its row instead.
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
        aff_x1.Visible = True
        affichage_texte_3012.Visible = True
        affichage_texte1_3012.Visible = True
        aff_sn1.Visible = True
        affichage_texte_3014.Visible = True
        affichage_texte1_3014.Visible = True
        aff_st1.Visible = True
        affichage_texte_3016.Visible = True
        affichage_texte1_3016.Visible = True
        aff_k1.Visible = True
        affichage_texte_3018.Visible = True
        affichage_texte1_3018.Visible = True
        aff_wkn1.Visible = True
        affichage_texte_3020.Visible = True
        affichage_texte1_3020.Visible = True
        aff_wkt1.Visible = True
        affichage_texte_3022.Visible = True
        affichage_texte1_3022.Visible = True
        aff_delta_1.Visible = True
        affichage_texte_4400.Visible = True
        affichage_texte1_4400.Visible = True
        ' The ISO53 box is shown here for every type; only the internal and bevel branches hide it
        ' later. Its type list is shown only while the box is checked, and when it is unchecked
        ' this code leaves the list's visibility as an earlier call left it.
        aff_ISO53.Visible = True
        If aff_ISO53.Checked = True Then
            aff_type_ISO53.Visible = True
        End If

        aff_da1.Visible = True
        affichage_texte_3026.Visible = True
        affichage_texte1_3026.Visible = True
        aff_df1.Visible = True
        affichage_texte_3028.Visible = True
        affichage_texte1_3028.Visible = True
        aff_ha1.Visible = True
        affichage_texte_3030.Visible = True
        affichage_texte1_3030.Visible = True
        aff_hf1.Visible = True
        affichage_texte_3032.Visible = True
        affichage_texte1_3032.Visible = True
        aff_dp1.Visible = True
        affichage_texte_3034.Visible = True
        affichage_texte1_3034.Visible = True
        aff_sta1.Visible = True
        affichage_texte_3038.Visible = True
        affichage_texte1_3038.Visible = True
        aff_db1.Visible = True
        affichage_texte_3036.Visible = True
        affichage_texte1_3036.Visible = True
        aff_pz1.Visible = True
        affichage_texte_3040.Visible = True
        affichage_texte1_3040.Visible = True
        aff_sens1.Visible = True
        affichage_texte_3042.Visible = True
        affichage_texte1_3042.Visible = True
        aff_ra1.Visible = True

        'Forme de la tete et piedde dent
        aff_chTete1.Visible = True
        ' The tooth tip and root shape rows (chTete1, formeTete1, rf1, formePied1 and labels 2278
        ' and 2288) are shown for every type, and no later pass in this method hides them.
        affichage_texte_2278.Visible = True
        aff_formeTete1.Visible = True
        aff_rf1.Visible = True
        affichage_texte_2288.Visible = True
        aff_formePied1.Visible = True

        'Affichage du coefficient d'empietement
        aff_b1.Visible = True
        ' No later pass in this method changes the b1 row, so it is shown for every type and mode.
        affichage_texte_3048.Visible = True
        affichage_texte1_3048.Visible = True

        ' The cone-only rows delta_1, teta_a1, teta_f1, delta_a1, delta_f1, Z1v, Rpv1, Rbv1 and
        ' Rav1 start visible here. Every listed type except "conique" hides them again in the
        ' second Select, so only bevel gears and unlisted types keep them.
        aff_teta_a1.Visible = True
        affichage_texte_4410.Visible = True
        affichage_texte1_4410.Visible = True
        affichage_texte2_4410.Visible = True

        aff_teta_f1.Visible = True
        affichage_texte_4420.Visible = True
        affichage_texte1_4420.Visible = True
        affichage_texte2_4420.Visible = True

        aff_delta_a1.Visible = True
        affichage_texte_4430.Visible = True
        affichage_texte1_4430.Visible = True
        affichage_texte2_4430.Visible = True

        aff_delta_f1.Visible = True
        affichage_texte_4440.Visible = True
        affichage_texte1_4440.Visible = True
        affichage_texte2_4440.Visible = True


        aff_Z1v.Visible = True
        affichage_texte_4460.Visible = True
        affichage_texte1_4460.Visible = True

        aff_Rpv1.Visible = True
        affichage_texte_4470.Visible = True
        affichage_texte1_4470.Visible = True

        aff_Rbv1.Visible = True
        affichage_texte_4480.Visible = True
        affichage_texte1_4480.Visible = True

        aff_Rav1.Visible = True
        affichage_texte_4490.Visible = True
        affichage_texte1_4490.Visible = True



        'Pil ou stub
        Frame11.Visible = True

        ' Frame11 and its sn, wkn, nbkp1 and nbkt controls are shown for every type here; only the
        ' bevel branch hides them.
        aff_sn.Visible = True
        Option2.Visible = True
        aff_wkn.Visible = True
        Option3.Visible = True
        aff_nbkp1.Visible = True
        affichage_texte2_3018.Visible = True

        aff_nbkt.Visible = True
        affichage_texte2_3049.Visible = True

        'Garder le diamètre primitif
        aff_dp1.ForeColor = Color.Black
        ' Read-only black is reapplied to dp1 on every call and only the rack branch makes it
        ' editable and blue, so leaving the rack type restores the read-only box.
        aff_dp1.ReadOnly = True
        ' Panel2 is hidden by default; only the bevel branch shows it.
        Panel2.Visible = False

        'Champs de la vis (roue-vis) et de la cremaillere : ils partagent les lignes de Z1, x1 et sn1
        affichage_texte_3250.Visible = False
        ' These worm and rack fields are hidden before the type Select on every call, so after
        ' switching away from "roue-vis" or "cremaillere" none of them stay on screen in the rows
        ' they share.
        affichage_texte_1314.Visible = False
        aff_Csx1.Visible = False
        affichage_texte_3252.Visible = False
        affichage_texte1_3252.Visible = False
        aff_sn1_vis.Visible = False
        aff_Px.Visible = False
        affichage_texte_3256.Visible = False
        affichage_texte1_3256.Visible = False

        ' Any type other than these two keeps the worm fields hidden and dp1 read-only from the
        ' defaults set just above.
        Select Case type_engrenage
            ' The worm (element 1) counts threads, takes the thread thickness factor Csx1 in
            ' place of the profile shift, shows its thread thickness and its axial pitch.
            Case "roue-vis"
                ' The Z1 box stays visible but its label 3000 gives way to labels 3250 and 1314.
                ' Likewise sn1 gives way to aff_sn1_vis while labels 3014 stay, so each row still
                ' has one box and its captions.
                affichage_texte_3000.Visible = False
                affichage_texte_3250.Visible = True
                affichage_texte_1314.Visible = True
                aff_x1.Visible = False
                affichage_texte_3012.Visible = False
                affichage_texte1_3012.Visible = False
                aff_Csx1.Visible = True
                affichage_texte_3252.Visible = True
                affichage_texte1_3252.Visible = True
                aff_sn1.Visible = False
                aff_sn1_vis.Visible = True
                aff_Px.Visible = True
                affichage_texte_3256.Visible = True
                affichage_texte1_3256.Visible = True

            ' For the rack pair the pitch diameter of element 1 is typed (calcul_engrenage reads
            ' aff_dp1), and Csx1 replaces the profile shift.
            Case "cremaillere"
                aff_dp1.ReadOnly = False
                aff_dp1.ForeColor = Color.Blue
                aff_x1.Visible = False
                affichage_texte_3012.Visible = False
                affichage_texte1_3012.Visible = False
                aff_Csx1.Visible = True
                affichage_texte_3252.Visible = True
                affichage_texte1_3252.Visible = True
        End Select

        'Deplacement du label de At pour les cremaillere
        aff_st1.Top = CInt((aff_At.Top + aff_wkt1.Top) / 2)
        ' st1 is placed halfway between the At and wkt1 rows for every type, not only racks. With
        ' At.Top 100 and wkt1.Top 160 it lands at 130. CInt rounds halves to even, so 100 and 161
        ' give 130.5 and then 130. The bevel branch below moves it again, onto the sn1 row.
        aff_st1.Left = aff_At.Left

        ' The label pair is moved the same way, so it stays level with st1.
        affichage_texte_3016.Top = CInt((affichage_texte_3008.Top + affichage_texte_3022.Top) / 2)
        affichage_texte_3016.Left = affichage_texte_3008.Left

        ' The second label column is centred from its own rows, 1_3008 and 1_3022, rather than
        ' copied from the first column, so it follows its own column even if the two columns' rows
        ' sit at different heights.
        affichage_texte1_3016.Top = CInt((affichage_texte1_3008.Top + affichage_texte1_3022.Top) / 2)
        affichage_texte1_3016.Left = affichage_texte1_3008.Left

        ' This Select has no Case Else. An unlisted gear type keeps every field shown above, cone
        ' fields included.
        Select Case type_engrenage
            ' These five types hide every cone-only row that the first pass showed; the
            ' "epicycloidal" branch hides the same list of rows.
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                aff_delta_1.Visible = False
                affichage_texte_4400.Visible = False
                affichage_texte1_4400.Visible = False

                aff_teta_a1.Visible = False
                affichage_texte_4410.Visible = False
                affichage_texte1_4410.Visible = False
                affichage_texte2_4410.Visible = False

                aff_teta_f1.Visible = False
                affichage_texte_4420.Visible = False
                affichage_texte1_4420.Visible = False
                affichage_texte2_4420.Visible = False

                aff_delta_a1.Visible = False
                affichage_texte_4430.Visible = False
                affichage_texte1_4430.Visible = False
                affichage_texte2_4430.Visible = False

                aff_delta_f1.Visible = False
                affichage_texte_4440.Visible = False
                affichage_texte1_4440.Visible = False
                affichage_texte2_4440.Visible = False


                aff_Z1v.Visible = False
                affichage_texte_4460.Visible = False
                affichage_texte1_4460.Visible = False

                aff_Rpv1.Visible = False
                affichage_texte_4470.Visible = False
                affichage_texte1_4470.Visible = False

                aff_Rbv1.Visible = False
                affichage_texte_4480.Visible = False
                affichage_texte1_4480.Visible = False

                aff_Rav1.Visible = False
                affichage_texte_4490.Visible = False
                affichage_texte1_4490.Visible = False


                ' Within this branch only the internal type drops the ISO53 box and its type list;
                ' "conique" hides them in its own branch.
                If type_engrenage = "inter" Then
                    aff_ISO53.Visible = False
                    aff_type_ISO53.Visible = False

                End If

            ' For bevel gears st1 and its labels take the place of sn1, which is hidden further
            ' down, so no gap is left in the column.
            Case "conique"
                aff_st1.Location = aff_sn1.Location
                affichage_texte_3016.Location = affichage_texte_3014.Location
                affichage_texte1_3016.Location = affichage_texte1_3014.Location

                ' Panel2 appears only for bevel gears; it is set hidden again at the top of every
                ' call.
                Panel2.Visible = True

                ' For bevel gears the sn and wkn option group and the nbkp1 and nbkt counts are
                ' hidden. So are the mt, At and beta rows, which the spur pass would hide anyway,
                ' since the helical button is disabled for this type.
                Frame11.Visible = False
                aff_sn.Visible = False
                Option2.Visible = False
                aff_wkn.Visible = False
                Option3.Visible = False
                aff_nbkp1.Visible = False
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

                ' x1 and its labels are set visible explicitly for bevel gears, whatever earlier
                ' lines did to them.
                aff_x1.Visible = True
                affichage_texte_3012.Visible = True
                affichage_texte1_3012.Visible = True

                aff_sn1.Visible = False
                affichage_texte_3014.Visible = False
                affichage_texte1_3014.Visible = False

                aff_st1.Visible = True
                affichage_texte_3016.Visible = True
                affichage_texte1_3016.Visible = True


                ' k1, wkn1 and wkt1 are hidden here, and the basic/expert pass for "conique" does
                ' not touch them, so they stay hidden in both modes.
                aff_k1.Visible = False
                affichage_texte_3018.Visible = False
                affichage_texte1_3018.Visible = False

                aff_wkn1.Visible = False
                affichage_texte_3020.Visible = False
                affichage_texte1_3020.Visible = False

                aff_wkt1.Visible = False
                affichage_texte_3022.Visible = False
                affichage_texte1_3022.Visible = False

                aff_ISO53.Visible = False
                aff_type_ISO53.Visible = False

                ' sta1, db1, pz1 and sens1 are hidden too. For bevel gears the later passes leave
                ' sta1 and db1 alone, and the forced spur pass hides pz1 and sens1 again, so all
                ' four stay hidden in both modes.
                aff_sta1.Visible = False
                affichage_texte_3038.Visible = False
                affichage_texte1_3038.Visible = False
                aff_db1.Visible = False
                affichage_texte_3036.Visible = False
                affichage_texte1_3036.Visible = False

                aff_pz1.Visible = False
                affichage_texte_3040.Visible = False
                affichage_texte1_3040.Visible = False

                aff_sens1.Visible = False
                affichage_texte_3042.Visible = False
                affichage_texte1_3042.Visible = False



            ' Hides the same cone fields as the first branch and keeps the ISO53 box.
            Case "epicycloidal"
                aff_delta_1.Visible = False
                affichage_texte_4400.Visible = False
                affichage_texte1_4400.Visible = False

                aff_teta_a1.Visible = False
                affichage_texte_4410.Visible = False
                affichage_texte1_4410.Visible = False
                affichage_texte2_4410.Visible = False

                aff_teta_f1.Visible = False
                affichage_texte_4420.Visible = False
                affichage_texte1_4420.Visible = False
                affichage_texte2_4420.Visible = False

                aff_delta_a1.Visible = False
                affichage_texte_4430.Visible = False
                affichage_texte1_4430.Visible = False
                affichage_texte2_4430.Visible = False

                aff_delta_f1.Visible = False
                affichage_texte_4440.Visible = False
                affichage_texte1_4440.Visible = False
                affichage_texte2_4440.Visible = False


                aff_Z1v.Visible = False
                affichage_texte_4460.Visible = False
                affichage_texte1_4460.Visible = False

                aff_Rpv1.Visible = False
                affichage_texte_4470.Visible = False
                affichage_texte1_4470.Visible = False

                aff_Rbv1.Visible = False
                affichage_texte_4480.Visible = False
                affichage_texte1_4480.Visible = False

                aff_Rav1.Visible = False
                affichage_texte_4490.Visible = False
                affichage_texte1_4490.Visible = False



        End Select

        Select Case type_engrenage
            Case "exter", "inter", "gauche", "epicycloidal", "conique"
                ' element_1_menant and element_2_menant are shared fields filled from
                ' texte_objets. The rack pair puts entry 1286 first and gives element 2 entry
                ' 1285, which is the text element 1 gets for the general types. An unlisted type
                ' keeps the texts from the previous call.
                element_1_menant = texte_objets(1285)
                element_2_menant = texte_objets(1287)

            Case "roue-vis"
                element_1_menant = texte_objets(1288)
                element_2_menant = texte_objets(1289)

            Case "cremaillere"
                element_1_menant = texte_objets(1286)
                element_2_menant = texte_objets(1285)

        End Select

        ' The combo is cleared and refilled on each call, so it holds exactly two items, element 1
        ' then element 2. This matches the values 1 and 2 that element_moteur_ uses below.
        aff_element_menant.Items.Clear()
        aff_element_menant.Items.Add(element_1_menant)
        aff_element_menant.Items.Add(element_2_menant)


        ' Both branches set Visible to False, so for every listed type the driving-element combo
        ' ends hidden; an unlisted type leaves it as the previous call left it.
        Select Case type_engrenage
            Case "exter", "gauche", "epicycloidal", "conique"
                aff_element_menant.Visible = False

            Case "inter", "roue-vis", "cremaillere"

                aff_element_menant.Visible = False
        End Select

        ' The stage name picks the entry of element_moteur_ to read. A value of 1 puts element 1's
        ' text in the combo and 2 puts element 2's; for instance, "etage_3" with
        ' element_moteur_(3) = 2 shows element_2_menant. Any other value, or a stage name not
        ' listed, sets no text here.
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

        ' For stages 1 to 3, the caption of that stage's drop-down button on MDIdenture is
        ' compared with the captions of five of its menu items, and a match hides the combo.
        ' Stages 4 to 6 have empty cases and change nothing. The combo is already hidden above for
        ' every listed type, so these branches only repeat that setting.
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

        ' Worm pairs accept only helical teeth and bevel pairs only spur teeth, so each has the
        ' other button disabled and its own button forced on. The remaining listed types leave the
        ' user's choice as it is, and an unlisted type changes neither button.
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

        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                ' Spur teeth hide the rows that apply only to helical teeth: beta and sens1, the
                ' mt and At rows (including the third label 2_3008), wkt1 and pz1. If neither
                ' button is checked, neither block runs and these rows keep what the type pass
                ' gave them.
                If RbtDentureDroit.Checked = True Then
                    'Gestion du sens
                    aff_beta.Visible = False
                    affichage_texte_3010.Visible = False
                    affichage_texte1_3010.Visible = False
                    aff_sens1.Visible = False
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
                    ' Bevel gears keep st1 visible because it stands in for the hidden sn1 there.
                    If (type_engrenage <> "conique") Then
                        aff_st1.Visible = False
                        affichage_texte_3016.Visible = False
                        affichage_texte1_3016.Visible = False
                    End If

                    'Gestion de At_1 si pas helicoidaux
                    aff_wkt1.Visible = False
                    affichage_texte_3022.Visible = False
                    affichage_texte1_3022.Visible = False
                    'Gestion pas nb_pas denture
                    aff_pz1.Visible = False
                    affichage_texte_3040.Visible = False
                    affichage_texte1_3040.Visible = False
                End If

                ' Here st1 is shown without the "conique" test. Bevel gears never reach this block
                ' with helical checked, because the Select above forces spur.
                If RbtDentureHelical.Checked = True Then
                    aff_beta.Visible = True
                    affichage_texte_3010.Visible = True
                    affichage_texte1_3010.Visible = True
                    aff_sens1.Visible = True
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
                    aff_st1.Visible = True
                    affichage_texte_3016.Visible = True
                    affichage_texte1_3016.Visible = True
                    'Gestion de At_1 si helicoidaux
                    aff_wkt1.Visible = True
                    affichage_texte_3022.Visible = True
                    affichage_texte1_3022.Visible = True
                    'Gestion pas nb_pas denture
                    aff_pz1.Visible = True
                    affichage_texte_3040.Visible = True
                    affichage_texte1_3040.Visible = True
                End If

            ' Same as the branch above, except st1 is hidden without the bevel-gear test, since
            ' "gauche" is never "conique".
            Case "gauche"
                If RbtDentureDroit.Checked = True Then
                    aff_beta.Visible = False
                    affichage_texte_3010.Visible = False
                    affichage_texte1_3010.Visible = False
                    aff_sens1.Visible = False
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
                    aff_st1.Visible = False
                    affichage_texte_3016.Visible = False
                    affichage_texte1_3016.Visible = False

                    aff_wkt1.Visible = False
                    affichage_texte_3022.Visible = False
                    affichage_texte1_3022.Visible = False
                    'Gestion pas nb_pas denture
                    aff_pz1.Visible = False
                    affichage_texte_3040.Visible = False
                    affichage_texte1_3040.Visible = False
                End If

                If RbtDentureHelical.Checked = True Then
                    aff_beta.Visible = True
                    affichage_texte_3010.Visible = True
                    affichage_texte1_3010.Visible = True
                    aff_sens1.Visible = True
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
                    aff_st1.Visible = True
                    affichage_texte_3016.Visible = True
                    affichage_texte1_3016.Visible = True
                    'Gestion de At_1 si helicoidaux
                    aff_wkt1.Visible = True
                    affichage_texte_3022.Visible = True
                    affichage_texte1_3022.Visible = True
                    'Gestion pas nb_pas denture
                    aff_pz1.Visible = True
                    affichage_texte_3040.Visible = True
                    affichage_texte1_3040.Visible = True
                End If
        End Select

        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "epicycloidal", "gauche"


                ' basic_expert is assigned straight to Visible, so True shows these rows and False
                ' hides them. In this branch k1, wkn1, ha1, hf1, db1 and sta1 are shown only in
                ' expert mode, for every listed type except bevel gears.
                affichage_texte_3018.Visible = basic_expert
                affichage_texte1_3018.Visible = basic_expert
                aff_k1.Visible = basic_expert

                affichage_texte_3020.Visible = basic_expert
                affichage_texte1_3020.Visible = basic_expert
                aff_wkn1.Visible = basic_expert

                affichage_texte_3030.Visible = basic_expert
                affichage_texte1_3030.Visible = basic_expert
                aff_ha1.Visible = basic_expert

                affichage_texte_3032.Visible = basic_expert
                affichage_texte1_3032.Visible = basic_expert
                aff_hf1.Visible = basic_expert

                affichage_texte_3036.Visible = basic_expert
                affichage_texte1_3036.Visible = basic_expert
                aff_db1.Visible = basic_expert

                affichage_texte_3038.Visible = basic_expert
                affichage_texte1_3038.Visible = basic_expert
                aff_sta1.Visible = basic_expert

                ' The helical rows are touched only when helical is checked, so expert mode cannot
                ' bring back rows that the spur pass hid. In basic mode they are hidden as well,
                ' which leaves beta and sens1 as the only helical rows on screen.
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
                    aff_st1.Visible = basic_expert

                    affichage_texte_3022.Visible = basic_expert
                    affichage_texte1_3022.Visible = basic_expert
                    aff_wkt1.Visible = basic_expert

                    affichage_texte_3040.Visible = basic_expert
                    affichage_texte1_3040.Visible = basic_expert
                    aff_pz1.Visible = basic_expert

                End If

            Case "conique"

                ' For bevel gears only teta_a1, teta_f1, Z1v, Rpv1, Rbv1 and Rav1 follow the mode.
                ' delta_1, delta_a1 and delta_f1 stay visible in both modes, and x1 and st1 stay
                ' as the earlier passes left them. An unlisted type skips this pass entirely.
                affichage_texte_4410.Visible = basic_expert
                affichage_texte1_4410.Visible = basic_expert
                affichage_texte2_4410.Visible = basic_expert
                aff_teta_a1.Visible = basic_expert

                affichage_texte_4420.Visible = basic_expert
                affichage_texte1_4420.Visible = basic_expert
                affichage_texte2_4420.Visible = basic_expert
                aff_teta_f1.Visible = basic_expert

                affichage_texte_4460.Visible = basic_expert
                affichage_texte1_4460.Visible = basic_expert
                aff_Z1v.Visible = basic_expert

                affichage_texte_4470.Visible = basic_expert
                affichage_texte1_4470.Visible = basic_expert
                aff_Rpv1.Visible = basic_expert

                affichage_texte_4480.Visible = basic_expert
                affichage_texte1_4480.Visible = basic_expert
                aff_Rbv1.Visible = basic_expert

                affichage_texte_4490.Visible = basic_expert
                affichage_texte1_4490.Visible = basic_expert
                aff_Rav1.Visible = basic_expert

        End Select
    End Sub

End Class
