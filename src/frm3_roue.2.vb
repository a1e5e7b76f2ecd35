' Sets up a data panel whose value fields are named with a trailing 3, together with their
' captions and label clicks. affichage_elements decides which value fields and labels are visible.
' It does this in ordered passes over the shared type_engrenage string, the two denture radio
' buttons and the basic_expert flag, and each pass can override the ones before it.
' affichage_texte fills every caption from the texte_objets table by index and rebuilds the
' helix-direction list. affichage_info sends label clicks to MDIdenture using the last four
' characters of the clicked control's name, and the paint handler redraws through frm_tracage only
' while this form is the active MDI child.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Friend Class frm3_roue
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Visibility is decided in layers, so their order matters. First everything is shown, then the
    ''' first Select hides fields per gear type, and the second Select enables or forces the radio
    ''' buttons. The third Select reads those radio buttons to show or hide the helix fields, and
    ''' the fourth reduces the view when basic_expert is False. A new control has to be shown in the
    ''' first pass and hidden in every case that should not display it, or it keeps whatever
    ''' visibility it had before.
    ''' </summary>
    Sub affichage_elements()

        ' The header icon and caption are copied from the MDIdenture toolbar button, so the
        ' caption is the text at index 3308 followed directly by the button's text, with no
        ' separator added.
        image_icone.Image = MDIdenture.ToolStripButtonAccueilCouronne.Image
        affichage_texte_3308.Text = texte_objets(3308) & MDIdenture.ToolStripButtonAccueilCouronne.Text
        ' Every field and its labels are made visible unconditionally here, so the passes below
        ' only need to hide things. Each control is set to True before any hiding, so nothing
        ' hidden on a previous call stays hidden unless a later pass hides it again.
        aff_Z3.Visible = True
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
        aff_x3.Visible = True
        affichage_texte_3012.Visible = True
        affichage_texte1_3012.Visible = True
        aff_sn3.Visible = True
        affichage_texte_3014.Visible = True
        affichage_texte1_3014.Visible = True
        aff_st3.Visible = True
        affichage_texte_3016.Visible = True
        affichage_texte1_3016.Visible = True
        aff_k3.Visible = True
        affichage_texte_3018.Visible = True
        affichage_texte1_3018.Visible = True
        aff_wkn3.Visible = True
        affichage_texte_3020.Visible = True
        affichage_texte1_3020.Visible = True
        aff_wkt3.Visible = True
        affichage_texte_3022.Visible = True
        affichage_texte1_3022.Visible = True
        aff_delta_3.Visible = True
        affichage_texte_4400.Visible = True
        affichage_texte1_4400.Visible = True
        aff_ISO53.Visible = True
        ' aff_type_ISO53 is only ever shown here, and only when the checkbox is ticked. When the
        ' checkbox is clear, this line leaves the control's previous visibility untouched rather
        ' than hiding it.
        If aff_ISO53.Checked Then aff_type_ISO53.Visible = True

        aff_da3.Visible = True
        affichage_texte_3026.Visible = True
        affichage_texte1_3026.Visible = True
        aff_df3.Visible = True
        affichage_texte_3028.Visible = True
        affichage_texte1_3028.Visible = True
        aff_ha3.Visible = True
        affichage_texte_3030.Visible = True
        affichage_texte1_3030.Visible = True
        aff_hf3.Visible = True
        affichage_texte_3032.Visible = True
        affichage_texte1_3032.Visible = True
        aff_dp3.Visible = True
        affichage_texte_3034.Visible = True
        affichage_texte1_3034.Visible = True
        aff_sta3.Visible = True
        affichage_texte_3038.Visible = True
        affichage_texte1_3038.Visible = True
        aff_db3.Visible = True
        affichage_texte_3036.Visible = True
        affichage_texte1_3036.Visible = True
        aff_pz3.Visible = True
        affichage_texte_3040.Visible = True
        affichage_texte1_3040.Visible = True
        aff_sens3.Visible = True
        affichage_texte_3042.Visible = True
        affichage_texte1_3042.Visible = True
        aff_ra3.Visible = True
        aff_chTete3.Visible = True
        affichage_texte_2278.Visible = True
        aff_formeTete3.Visible = True
        aff_rf3.Visible = True
        affichage_texte_2288.Visible = True
        aff_formePied3.Visible = True
        aff_b3.Visible = True
        affichage_texte_3048.Visible = True
        affichage_texte1_3048.Visible = True
        aff_teta_a3.Visible = True
        affichage_texte_4410.Visible = True
        affichage_texte1_4410.Visible = True
        affichage_texte2_4410.Visible = True
        aff_teta_f3.Visible = True
        affichage_texte_4420.Visible = True
        affichage_texte1_4420.Visible = True
        affichage_texte2_4420.Visible = True
        aff_delta_a3.Visible = True
        affichage_texte_4430.Visible = True
        affichage_texte1_4430.Visible = True
        affichage_texte2_4430.Visible = True
        aff_delta_f3.Visible = True
        affichage_texte_4440.Visible = True
        affichage_texte1_4440.Visible = True
        affichage_texte2_4440.Visible = True
        aff_Z3v.Visible = True
        affichage_texte_4460.Visible = True
        affichage_texte1_4460.Visible = True
        aff_Rpv3.Visible = True
        affichage_texte_4470.Visible = True
        affichage_texte1_4470.Visible = True
        aff_Rbv3.Visible = True
        affichage_texte_4480.Visible = True
        affichage_texte1_4480.Visible = True
        aff_Rav3.Visible = True
        affichage_texte_4490.Visible = True
        affichage_texte1_4490.Visible = True
        ' aff_dp3 is forced to black, read-only display for every gear type, whatever mode the
        ' user chose.
        aff_dp3.ForeColor = Color.Black
        aff_dp3.ReadOnly = True

        ' For any type_engrenage value not named in either case, nothing is hidden here, and
        ' everything from the first pass stays visible.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                aff_delta_3.Visible = False
                affichage_texte_4400.Visible = False
                affichage_texte1_4400.Visible = False

                aff_teta_a3.Visible = False
                affichage_texte_4410.Visible = False
                affichage_texte1_4410.Visible = False
                affichage_texte2_4410.Visible = False
                aff_teta_f3.Visible = False
                affichage_texte_4420.Visible = False
                affichage_texte1_4420.Visible = False
                affichage_texte2_4420.Visible = False
                aff_delta_a3.Visible = False
                affichage_texte_4430.Visible = False
                affichage_texte1_4430.Visible = False
                affichage_texte2_4430.Visible = False
                aff_delta_f3.Visible = False
                affichage_texte_4440.Visible = False
                affichage_texte1_4440.Visible = False
                affichage_texte2_4440.Visible = False
                aff_Z3v.Visible = False
                affichage_texte_4460.Visible = False
                affichage_texte1_4460.Visible = False
                aff_Rpv3.Visible = False
                affichage_texte_4470.Visible = False
                affichage_texte1_4470.Visible = False
                aff_Rbv3.Visible = False
                affichage_texte_4480.Visible = False
                affichage_texte1_4480.Visible = False
                aff_Rav3.Visible = False
                affichage_texte_4490.Visible = False
                affichage_texte1_4490.Visible = False

                aff_ISO53.Visible = False
                aff_type_ISO53.Visible = False

            Case "conique"
                ' The "conique" case hides the transverse, helix, shift, thickness, span,
                ' base-diameter and helix-direction groups, while the 44xx groups shown in the
                ' first pass stay visible for it.
                aff_mt.Visible = False
                affichage_texte_3004.Visible = False
                affichage_texte1_3004.Visible = False
                aff_At.Visible = False
                affichage_texte_3008.Visible = False
                affichage_texte1_3008.Visible = False
                aff_beta.Visible = False
                affichage_texte_3010.Visible = False
                affichage_texte1_3010.Visible = False
                aff_x3.Visible = False
                affichage_texte_3012.Visible = False
                affichage_texte1_3012.Visible = False
                aff_sn3.Visible = False
                affichage_texte_3014.Visible = False
                affichage_texte1_3014.Visible = False
                aff_st3.Visible = False
                affichage_texte_3016.Visible = False
                affichage_texte1_3016.Visible = False
                aff_k3.Visible = False
                affichage_texte_3018.Visible = False
                affichage_texte1_3018.Visible = False
                aff_wkn3.Visible = False
                affichage_texte_3020.Visible = False
                affichage_texte1_3020.Visible = False
                aff_wkt3.Visible = False
                affichage_texte_3022.Visible = False
                affichage_texte1_3022.Visible = False
                aff_ISO53.Visible = False
                aff_type_ISO53.Visible = False

                aff_sta3.Visible = False
                affichage_texte_3038.Visible = False
                affichage_texte1_3038.Visible = False
                aff_db3.Visible = False
                affichage_texte_3036.Visible = False
                affichage_texte1_3036.Visible = False

                aff_pz3.Visible = False
                affichage_texte_3040.Visible = False
                affichage_texte1_3040.Visible = False
                aff_sens3.Visible = False
                affichage_texte_3042.Visible = False
                affichage_texte1_3042.Visible = False
        End Select


        ' parametrage_formes_dents runs between the per-type hiding and the radio-button logic.
        ' affichage_texte also calls it at its end.
        parametrage_formes_dents()
        ' The radio buttons are enabled or forced here before the next Select reads their Checked
        ' state. "roue-vis" forces the helical button and disables the straight one, and "conique"
        ' does the reverse. In WinForms, assigning Checked raises CheckedChanged when the value
        ' actually changes, so any handler wired to these buttons runs during this method.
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

        ' With the straight button checked, the helix-related groups (aff_beta, aff_sens3, aff_mt,
        ' aff_At, aff_st3, aff_wkt3, aff_pz3 and their labels) are hidden, and with the helical
        ' button checked they are shown again. If neither button is checked, they keep their
        ' visibility from the earlier passes. Unlisted gear types skip this pass entirely.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                If RbtDentureDroit.Checked Then
                    aff_beta.Visible = False
                    affichage_texte_3010.Visible = False
                    affichage_texte1_3010.Visible = False
                    aff_sens3.Visible = False
                    affichage_texte_3042.Visible = False
                    affichage_texte1_3042.Visible = False
                    aff_mt.Visible = False
                    affichage_texte_3004.Visible = False
                    affichage_texte1_3004.Visible = False
                    aff_At.Visible = False
                    affichage_texte_3008.Visible = False
                    affichage_texte1_3008.Visible = False
                    ' affichage_texte2_3008 is not touched by the first two passes, so its
                    ' visibility depends only on the radio buttons and the expert pass.
                    affichage_texte2_3008.Visible = False
                    aff_st3.Visible = False
                    affichage_texte_3016.Visible = False
                    affichage_texte1_3016.Visible = False
                    aff_wkt3.Visible = False
                    affichage_texte_3022.Visible = False
                    affichage_texte1_3022.Visible = False
                    aff_pz3.Visible = False
                    affichage_texte_3040.Visible = False
                    affichage_texte1_3040.Visible = False
                End If

                If RbtDentureHelical.Checked Then
                    aff_beta.Visible = True
                    affichage_texte_3010.Visible = True
                    affichage_texte1_3010.Visible = True
                    aff_sens3.Visible = True
                    affichage_texte_3042.Visible = True
                    affichage_texte1_3042.Visible = True
                    aff_mt.Visible = True
                    affichage_texte_3004.Visible = True
                    affichage_texte1_3004.Visible = True
                    aff_At.Visible = True
                    affichage_texte_3008.Visible = True
                    affichage_texte1_3008.Visible = True
                    affichage_texte2_3008.Visible = True
                    aff_st3.Visible = True
                    affichage_texte_3016.Visible = True
                    affichage_texte1_3016.Visible = True
                    aff_wkt3.Visible = True
                    affichage_texte_3022.Visible = True
                    affichage_texte1_3022.Visible = True
                    aff_pz3.Visible = True
                    affichage_texte_3040.Visible = True
                    affichage_texte1_3040.Visible = True
                End If

            ' The "gauche" branch performs the same steps as the case above for both radio states.
            Case "gauche"
                If RbtDentureDroit.Checked Then
                    aff_beta.Visible = False
                    affichage_texte_3010.Visible = False
                    affichage_texte1_3010.Visible = False
                    aff_sens3.Visible = False
                    affichage_texte_3042.Visible = False
                    affichage_texte1_3042.Visible = False
                    aff_mt.Visible = False
                    affichage_texte_3004.Visible = False
                    affichage_texte1_3004.Visible = False
                    aff_At.Visible = False
                    affichage_texte_3008.Visible = False
                    affichage_texte1_3008.Visible = False
                    affichage_texte2_3008.Visible = False
                    aff_st3.Visible = False
                    affichage_texte_3016.Visible = False
                    affichage_texte1_3016.Visible = False
                    aff_wkt3.Visible = False
                    affichage_texte_3022.Visible = False
                    affichage_texte1_3022.Visible = False
                    aff_pz3.Visible = False
                    affichage_texte_3040.Visible = False
                    affichage_texte1_3040.Visible = False
                End If

                If RbtDentureHelical.Checked Then
                    aff_beta.Visible = True
                    affichage_texte_3010.Visible = True
                    affichage_texte1_3010.Visible = True
                    aff_sens3.Visible = True
                    affichage_texte_3042.Visible = True
                    affichage_texte1_3042.Visible = True
                    aff_mt.Visible = True
                    affichage_texte_3004.Visible = True
                    affichage_texte1_3004.Visible = True
                    aff_At.Visible = True
                    affichage_texte_3008.Visible = True
                    affichage_texte1_3008.Visible = True
                    affichage_texte2_3008.Visible = True
                    aff_st3.Visible = True
                    affichage_texte_3016.Visible = True
                    affichage_texte1_3016.Visible = True
                    aff_wkt3.Visible = True
                    affichage_texte_3022.Visible = True
                    affichage_texte1_3022.Visible = True
                    aff_pz3.Visible = True
                    affichage_texte_3040.Visible = True
                    affichage_texte1_3040.Visible = True
                End If
        End Select

        ' basic_expert is assigned straight to Visible, so False hides these detail fields and
        ' True leaves them shown. It never re-shows something an earlier pass hid only when it is
        ' True and that field is reached here. For example, "exter" with the helical button
        ' checked and basic_expert False ends with aff_mt hidden, even though the helix pass had
        ' just shown it.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"

                affichage_texte_3018.Visible = basic_expert
                affichage_texte1_3018.Visible = basic_expert
                aff_k3.Visible = basic_expert
                affichage_texte_3020.Visible = basic_expert
                affichage_texte1_3020.Visible = basic_expert
                aff_wkn3.Visible = basic_expert
                affichage_texte_3030.Visible = basic_expert
                affichage_texte1_3030.Visible = basic_expert
                aff_ha3.Visible = basic_expert
                affichage_texte_3032.Visible = basic_expert
                affichage_texte1_3032.Visible = basic_expert
                aff_hf3.Visible = basic_expert
                affichage_texte_3036.Visible = basic_expert
                affichage_texte1_3036.Visible = basic_expert
                aff_db3.Visible = basic_expert
                affichage_texte_3038.Visible = basic_expert
                affichage_texte1_3038.Visible = basic_expert
                aff_sta3.Visible = basic_expert
                ' The helical fields are only touched when the helical button is checked. With the
                ' straight button, they stay hidden from the helix pass rather than being re-shown
                ' in expert mode.
                If RbtDentureHelical.Checked Then
                    affichage_texte_3004.Visible = basic_expert
                    affichage_texte1_3004.Visible = basic_expert
                    aff_mt.Visible = basic_expert
                    affichage_texte_3008.Visible = basic_expert
                    affichage_texte1_3008.Visible = basic_expert
                    affichage_texte2_3008.Visible = basic_expert
                    aff_At.Visible = basic_expert
                    affichage_texte_3016.Visible = basic_expert
                    affichage_texte1_3016.Visible = basic_expert
                    aff_st3.Visible = basic_expert
                    affichage_texte_3022.Visible = basic_expert
                    affichage_texte1_3022.Visible = basic_expert
                    aff_wkt3.Visible = basic_expert
                    affichage_texte_3040.Visible = basic_expert
                    affichage_texte1_3040.Visible = basic_expert
                    aff_pz3.Visible = basic_expert
                End If
            ' For "conique", the expert flag covers the teta and 446x–449x groups only.
            ' aff_delta_a3 and aff_delta_f3 (4430, 4440) are left out, so they stay visible in
            ' basic mode.
            Case "conique"
                affichage_texte_4410.Visible = basic_expert
                affichage_texte1_4410.Visible = basic_expert
                affichage_texte2_4410.Visible = basic_expert
                aff_teta_a3.Visible = basic_expert
                affichage_texte_4420.Visible = basic_expert
                affichage_texte1_4420.Visible = basic_expert
                affichage_texte2_4420.Visible = basic_expert
                aff_teta_f3.Visible = basic_expert
                affichage_texte_4460.Visible = basic_expert
                affichage_texte1_4460.Visible = basic_expert
                aff_Z3v.Visible = basic_expert
                affichage_texte_4470.Visible = basic_expert
                affichage_texte1_4470.Visible = basic_expert
                aff_Rpv3.Visible = basic_expert
                affichage_texte_4480.Visible = basic_expert
                affichage_texte1_4480.Visible = basic_expert
                aff_Rbv3.Visible = basic_expert
                affichage_texte_4490.Visible = basic_expert
                affichage_texte1_4490.Visible = basic_expert
                aff_Rav3.Visible = basic_expert
        End Select

    End Sub
    ''' <summary>
    ''' Captions are pulled from texte_objets by numeric index. On Error Resume Next means any
    ''' assignment that raises an error is skipped and the rest still run, so a failing index leaves
    ''' that control's old text in place without stopping the method.
    ''' </summary>
    Sub affichage_texte()
        On Error Resume Next
        Frame11.Text = texte_objets(3131)

        ' The option buttons reuse the same text indices as the matching field labels (3012, 3014,
        ' 3020, 3026 and so on), so both show the same caption.
        Option1.Text = texte_objets(3012)
        Option2.Text = texte_objets(3014)
        Option3.Text = texte_objets(3020)
        Option4.Text = texte_objets(3132)
        Option5.Text = texte_objets(3134)
        Option6.Text = texte_objets(3136)
        Option9.Text = texte_objets(3026)
        Option10.Text = texte_objets(3030)
        Option11.Text = texte_objets(3028)
        Option12.Text = texte_objets(3032)

        ' Several buttons share captions 2020 and 2010, so changing one of those entries in the
        ' table relabels all of them at once.
        Command4.Text = texte_objets(2020)
        Command6.Text = texte_objets(2020)
        Command7.Text = texte_objets(2020)

        Command9.Text = texte_objets(2010)
        Command10.Text = texte_objets(2010)
        Command11.Text = texte_objets(2010)
        Button1.Text = texte_objets(2010)

        Command13.Text = texte_objets(2020)
        Command16.Text = texte_objets(2010)
        Command17.Text = texte_objets(2020)

        RbtDentureDroit.Text = texte_objets(3170)
        RbtDentureHelical.Text = texte_objets(3171)
        CheckBox1.Text = texte_objets(3137)
        Check0.Text = texte_objets(3091)

        aff_ISO53.Text = texte_objets(3290)

        affichage_texte_3000.Text = texte_objets(3000)
        affichage_texte_3002.Text = texte_objets(3002)
        affichage_texte_3004.Text = texte_objets(3004)
        affichage_texte_3006.Text = texte_objets(3006)
        affichage_texte_3008.Text = texte_objets(3008)
        affichage_texte_3010.Text = texte_objets(3010)
        affichage_texte_3012.Text = texte_objets(3012)
        affichage_texte_3014.Text = texte_objets(3014)
        affichage_texte_3016.Text = texte_objets(3016)
        affichage_texte_3018.Text = texte_objets(3018)
        affichage_texte_3020.Text = texte_objets(3020)
        affichage_texte_3022.Text = texte_objets(3022)
        affichage_texte_4400.Text = texte_objets(4400)

        affichage_texte_3026.Text = texte_objets(3026)
        affichage_texte_3028.Text = texte_objets(3028)
        affichage_texte_3030.Text = texte_objets(3030)
        affichage_texte_3032.Text = texte_objets(3032)
        affichage_texte_3034.Text = texte_objets(3034)
        affichage_texte_3036.Text = texte_objets(3036)
        affichage_texte_3038.Text = texte_objets(3038)
        affichage_texte_3040.Text = texte_objets(3040)
        affichage_texte_3042.Text = texte_objets(3042)
        affichage_texte_2278.Text = texte_objets(2278)
        affichage_texte_2288.Text = texte_objets(2288)
        affichage_texte_3048.Text = texte_objets(3048)
        affichage_texte_3139.Text = texte_objets(3139)

        affichage_texte_4410.Text = texte_objets(4410)
        affichage_texte_4420.Text = texte_objets(4420)
        affichage_texte_4430.Text = texte_objets(4430)
        affichage_texte_4440.Text = texte_objets(4440)
        affichage_texte_3140.Text = texte_objets(3140)

        ' 3089, 3090 and 3139 are only given text here. Their visibility is not managed by
        ' affichage_elements.
        affichage_texte_3089.Text = texte_objets(3089)

        affichage_texte_3090.Text = texte_objets(3090)

        affichage_texte_3139.Text = texte_objets(3139)

        affichage_texte_4460.Text = texte_objets(4460)
        affichage_texte_4470.Text = texte_objets(4470)
        affichage_texte_4480.Text = texte_objets(4480)
        affichage_texte_4490.Text = texte_objets(4490)

        affichage_texte2_3018.Text = texte_objets(3018)
        affichage_texte2_3049.Text = texte_objets(3049)
        Check0.Text = texte_objets(3091)

        ' The list is cleared before refilling so repeated calls do not duplicate entries. Items
        ' are added in a fixed order: sensHeliceDroite, sensHeliceGauche, then sensHeliceZero.
        aff_sens3.Items.Clear()
        ' The three captions are stored in shared variables as well as in the list, so other code
        ' can compare selected text against the current translations.
        sensHeliceDroite = texte_objets(3560)
        sensHeliceGauche = texte_objets(3562)
        sensHeliceZero = texte_objets(3564)
        aff_sens3.Items.Add(sensHeliceDroite)
        aff_sens3.Items.Add(sensHeliceGauche)
        aff_sens3.Items.Add(sensHeliceZero)
        ' Rebuilding Items does not keep the previous selection, so the stored sensHelice3 value
        ' is written back into the combo box text afterwards.
        aff_sens3.Text = sensHelice3

        ' parametrage_formes_dents is re-run after the captions change, just as affichage_elements
        ' runs it between its passes.
        parametrage_formes_dents()

    End Sub

    ''' <summary>
    ''' One handler serves every clickable label. With Option Strict Off, sender.Name is resolved
    ''' late-bound, and Right keeps its last four characters. For example, clicking
    ''' affichage_texte_3002 gives "3002", which is passed to MDIdenture.affichage_information. A
    ''' label whose name does not end in the four-digit key sends a different key.
    ''' </summary>
    Private Sub affichage_info(ByVal sender As Object, ByVal e As System.EventArgs) Handles affichage_texte_3002.Click, affichage_texte_3004.Click, affichage_texte_3000.Click, affichage_texte_3006.Click, affichage_texte_3008.Click, affichage_texte_3010.Click, affichage_texte_3012.Click, affichage_texte_3014.Click, affichage_texte_3022.Click, affichage_texte_3020.Click, affichage_texte_3018.Click, affichage_texte_3016.Click, affichage_texte_3040.Click, affichage_texte_3038.Click, affichage_texte_3030.Click, affichage_texte_3032.Click, affichage_texte_3042.Click, affichage_texte_3026.Click, affichage_texte_3028.Click, affichage_texte_3036.Click, affichage_texte_3034.Click, affichage_texte_3048.Click, affichage_texte_2288.Click, affichage_texte_2278.Click, affichage_texte_4400.Click, affichage_texte_4410.Click, affichage_texte_4420.Click, affichage_texte_4430.Click, affichage_texte_4440.Click, affichage_texte_3308.Click, affichage_texte_4490.Click, affichage_texte_4480.Click, affichage_texte_4470.Click, affichage_texte_4460.Click
        index_information = Microsoft.VisualBasic.Right(sender.Name, 4)

        MDIdenture.affichage_information(index_information)
    End Sub

    Private Sub image_dent3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles image_dent3.Paint
        ' The profile is redrawn only while this form is the active MDI child, and the check
        ' compares form names. When another child is active, this paint event does no drawing, and
        ' any other form sharing this Name would also pass the check.
        If MDIdenture.ActiveMdiChild IsNot Nothing AndAlso MDIdenture.ActiveMdiChild.Name = Me.Name Then frm_tracage.tracage_profil_denture()


    End Sub


End Class
