' Loads one gear stage's saved design from a sequential text file into the display forms and into
' module-level state. It first skips forward to the marker token equal to No_etage_train, then
' reads the fields that follow in a fixed order. Many fields go straight into the Text of pinion,
' wheel, housing, tolerance, strength, mould and control forms. Others are read into valeur and
' decoded or thrown away. A third-wheel block is read only when a field after the mould section is
' non-empty. The tooth counts, ratio and efficiency are then copied into the per-stage arrays, and
' any runtime error goes to one handler that closes the file and warns the user.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module fichiers

    Public Sub OpenFile_Fichier_etage_V6(ByRef FileName As String)

        On Error GoTo erreur_file

        ' index_calcul_boucle stays 1 while the stage is being loaded and is set back to 0 only
        ' after the per-stage arrays have been filled.
        index_calcul_boucle = 1

        ' F is module-level, so the error handler closes this same file number. FreeFile gives a
        ' number not in use, so other open files are not disturbed.
        F = FreeFile()
        FileOpen(F, FileName, OpenMode.Input) '

        Dim chaine As String = ""
        ' The loop reads at least one token and stops on the first exact match with
        ' No_etage_train. If no token matches, Input eventually reads past the end of the file,
        ' and the error handler closes it and shows the message.
        Do
            Input(F, chaine)
        Loop Until chaine = No_etage_train 'lecture jusqu'a la bonne 'etage_4' ou 'etage_5'

        ' type_engrenage controls later choices: which shift field is read, whether epsilon is
        ' read, the default rim thickness and which ratio is stored. It must be one of the seven
        ' values tested below for the field positions to stay aligned.
        Input(F, type_engrenage)


        '--------------------------------------------------
        'FICHIER ETAGE 6.4.0.0
        '--------------------------------------------------

        Input(F, valeur) 'couple
        Input(F, valeur) 'puissance

        'matiere du carter pignon et roue
        Input(F, frm0_carter.aff_matiere0.Text)
        Input(F, frm1_pignon.aff_matiere1.Text)
        Input(F, frm2_roue.aff_matiere2.Text)
        Input(F, frm3_roue.aff_matiere3.Text)


        ' The driving-element code is stored in element_moteur_ at the stage's index. "1" or "2"
        ' is kept as read, and an empty field defaults to 1. Any other value, or a stage name
        ' outside etage_1 to etage_6, leaves the array untouched. For example, "2" with etage_3
        ' sets element_moteur_(3) to 2.
        Input(F, valeur)

        Select Case valeur
            Case "1", "2"
                Select Case No_etage_train
                    Case "etage_1"
                        element_moteur_(1) = valeur
                    Case "etage_2"
                        element_moteur_(2) = valeur
                    Case "etage_3"
                        element_moteur_(3) = valeur
                    Case "etage_4"
                        element_moteur_(4) = valeur
                    Case "etage_5"
                        element_moteur_(5) = valeur
                    Case "etage_6"
                        element_moteur_(6) = valeur
                End Select

            Case ""
                Select Case No_etage_train
                    Case "etage_1"
                        element_moteur_(1) = 1
                    Case "etage_2"
                        element_moteur_(2) = 1
                    Case "etage_3"
                        element_moteur_(3) = 1
                    Case "etage_4"
                        element_moteur_(4) = 1
                    Case "etage_5"
                        element_moteur_(5) = 1
                    Case "etage_6"
                        element_moteur_(6) = 1
                End Select
        End Select


        ' These fields are read only to move past them; dropping a read would shift every later
        ' field onto the wrong control.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)


        'elements 1 : pignon
        Input(F, frm1_pignon.aff_mn.Text)
        Input(F, frm1_pignon.aff_An.Text)
        Input(F, frm1_pignon.aff_beta.Text)


        ' A field equal to Nothing or "false" unchecks the ISO53 box, and "true" checks it. Any
        ' other text leaves the box as it was.
        Input(F, valeur)
        If valeur = Nothing Then frm1_pignon.aff_ISO53.Checked = False
        If valeur = "false" Then frm1_pignon.aff_ISO53.Checked = False
        If valeur = "true" Then frm1_pignon.aff_ISO53.Checked = True

        Input(F, valeur)
        ' The ISO53 type is replaced only by a non-empty field, so an empty field keeps the text
        ' already shown.
        If valeur <> Nothing Then frm1_pignon.aff_type_ISO53.Text = valeur

        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)


        Input(F, frm1_pignon.aff_Z1.Text)

        ' CDbl raises an error on an empty or non-numeric tooth count, which sends control to the
        ' handler. nbdent1 is later stored in nb_dent1.
        nbdent1 = CDbl(frm1_pignon.aff_Z1.Text)

        ' Gear types that mesh with a worm or a rack store their shift in aff_Csx1; the other five
        ' store it in aff_x1. Either way, exactly one field is used.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "conique", "epicycloidal"
                Input(F, frm1_pignon.aff_x1.Text)
            Case "roue-vis", "cremaillere"
                Input(F, frm1_pignon.aff_Csx1.Text)
        End Select

        Input(F, valeur)
        ' The hand of helix is accepted in French or English. It sets both a localized label from
        ' texte_objets and the sensHelice1 constant, and "/" means no helix. An unrecognized value
        ' leaves both unchanged.
        If (valeur = "à droite") Or (valeur = "right hand") Then frm1_pignon.aff_sens1.Text = texte_objets(3560) : sensHelice1 = sensHeliceDroite
        If (valeur = "à gauche") Or (valeur = "left hand") Then frm1_pignon.aff_sens1.Text = texte_objets(3562) : sensHelice1 = sensHeliceGauche
        If valeur = "/" Then frm1_pignon.aff_sens1.Text = texte_objets(3564) : sensHelice1 = sensHeliceZero

        Input(F, frm1_pignon.aff_dp1.Text)
        Input(F, frm1_pignon.aff_da1.Text)
        Input(F, frm1_pignon.aff_df1.Text)
        Input(F, frm1_pignon.aff_ha1.Text)
        Input(F, frm1_pignon.aff_hf1.Text)
        Input(F, frm1_pignon.aff_ra1.Text)
        Input(F, frm1_pignon.aff_rf1.Text)
        Input(F, frm1_pignon.aff_b1.Text)

        ' The tip form keeps the raw keyword in FormeTete1 and shows the localized label. An empty
        ' field is treated as "rayon", and any other keyword leaves both as they were.
        Input(F, valeur)
        Select Case valeur
            Case "rayon", ""
                FormeTete1 = "rayon"
                frm1_pignon.aff_formeTete1.Text = texte_objets(2272)
            Case "chanfrein"
                FormeTete1 = "chanfrein"
                frm1_pignon.aff_formeTete1.Text = texte_objets(2274)
            Case "vif"
                FormeTete1 = "vif"
                frm1_pignon.aff_formeTete1.Text = texte_objets(2276)
        End Select

        Input(F, frm1_pignon.aff_chTete1.Text)

        ' The root form is decoded the same way as the tip form, with "trocoide" in place of
        ' "chanfrein" and an empty field again treated as "rayon".
        Input(F, valeur)
        Select Case valeur
            Case "rayon", ""
                FormePied1 = "rayon"
                frm1_pignon.aff_formePied1.Text = texte_objets(2282)
            Case "trocoide"
                FormePied1 = "trocoide"
                frm1_pignon.aff_formePied1.Text = texte_objets(2284)
            Case "vif"
                FormePied1 = "vif"
                frm1_pignon.aff_formePied1.Text = texte_objets(2286)
        End Select

        Input(F, valeur) '--> aff_retouche1.Text
        Input(F, valeur) 'coeff de pression donne dans l'entraxe

        'elements 2 : Roue
        Input(F, frm2_roue.aff_mn.Text)
        Input(F, frm2_roue.aff_An.Text)
        Input(F, frm2_roue.aff_beta.Text)


        Input(F, valeur)
        If valeur = Nothing Then frm2_roue.aff_ISO53.Checked = False
        If valeur = "false" Then frm2_roue.aff_ISO53.Checked = False
        If valeur = "true" Then frm2_roue.aff_ISO53.Checked = True

        Input(F, valeur)
        If valeur <> Nothing Then frm2_roue.aff_type_ISO53.Text = valeur

        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)

        Input(F, frm2_roue.aff_Z2.Text)

        ' As with the pinion, a non-numeric tooth count here aborts the load through the handler.
        nbdent2 = CDbl(frm2_roue.aff_Z2.Text)

        Input(F, frm2_roue.aff_x2.Text)

        Input(F, valeur)
        If (valeur = "à droite") Or (valeur = "right hand") Then frm2_roue.aff_sens2.Text = texte_objets(3560) : sensHelice2 = sensHeliceDroite
        If (valeur = "à gauche") Or (valeur = "left hand") Then frm2_roue.aff_sens2.Text = texte_objets(3562) : sensHelice2 = sensHeliceGauche
        If valeur = "/" Then frm2_roue.aff_sens2.Text = texte_objets(3564) : sensHelice2 = sensHeliceZero

        Input(F, frm2_roue.aff_dp2.Text)
        Input(F, frm2_roue.aff_da2.Text)
        Input(F, frm2_roue.aff_df2.Text)
        Input(F, frm2_roue.aff_ha2.Text)
        Input(F, frm2_roue.aff_hf2.Text)
        Input(F, frm2_roue.aff_ra2.Text)
        Input(F, frm2_roue.aff_rf2.Text)
        Input(F, frm2_roue.aff_b2.Text)

        Input(F, valeur)
        Select Case valeur
            Case "rayon", ""
                FormeTete2 = "rayon"
                frm2_roue.aff_formeTete2.Text = texte_objets(2272)
            Case "chanfrein"
                FormeTete2 = "chanfrein"
                frm2_roue.aff_formeTete2.Text = texte_objets(2274)
            Case "vif"
                FormeTete2 = "vif"
                frm2_roue.aff_formeTete2.Text = texte_objets(2276)
        End Select

        Input(F, frm2_roue.aff_chTete2.Text) 'lecture du chanfrein de tete

        Input(F, valeur)
        Select Case valeur
            Case "rayon", ""
                FormePied2 = "rayon"
                frm2_roue.aff_formePied2.Text = texte_objets(2282)
            Case "trocoide"
                FormePied2 = "trocoide"
                frm2_roue.aff_formePied2.Text = texte_objets(2284)
            Case "vif"
                FormePied2 = "vif"
                frm2_roue.aff_formePied2.Text = texte_objets(2286)
        End Select

        Input(F, valeur)  '--> aff_retouche2.Text

        Input(F, valeur) 'k coeff


        'element 0 : carter
        Input(F, frm0_carter.aff_aw.Text)
        Input(F, valeur)
        Input(F, frm0_carter.aff_phi_dyn.Text)

        ' Only bevel gears keep this field, as epsilon; the other six types read it and drop it so
        ' the next field lines up.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                Input(F, valeur)
            Case "conique"
                Input(F, frm0_carter.aff_epsilon.Text)
        End Select


        ' The efficiency is converted only when the field is non-empty, otherwise rendement1 keeps
        ' its earlier value. That value is what gets stored in rendement_1 for non-epicyclic
        ' stages.
        Input(F, valeur)
        If valeur <> Nothing Then rendement1 = CDbl(valeur)

        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)

        'tolerance de la roue 1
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

        ' These five fields are skipped.
        Input(F, valeur) '--> lecture_serrage_epicycloidal
        Input(F, valeur) 'tolerance etage 2 calculee
        Input(F, valeur) 'tolerance etage 3 calculee
        Input(F, valeur) 'tolerance etage 4 calculee
        Input(F, valeur) 'tolerance etage 5 calculee

        'tolerance de la roue 2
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

        ' The third-wheel tolerance fields in this position are skipped; third-wheel tolerances,
        ' when present, are read later in the optional block.
        Input(F, valeur) 'tolerance roue3
        Input(F, valeur) 'tolerance roue3
        Input(F, valeur) 'tolerance roue3
        Input(F, valeur) 'tolerance roue3
        Input(F, valeur) 'tolerance roue3


        'tolerance du pignon 1
        Input(F, frm_tolerance.aff_a1_min.Text)
        Input(F, frm_tolerance.aff_a1_max.Text)


        Input(F, frm_tolerance.aff_remarque.Text)


        Input(F, valeur)
        Input(F, valeur)


        'Resistance Materiau
        Input(F, frm_resistance.aff_C1.Text)
        Input(F, frm_resistance.aff_C2.Text)
        Input(F, frm_resistance.aff_Ft_1_2.Text)
        Input(F, frm_resistance.aff_E1.Text)
        Input(F, frm_resistance.aff_E2.Text)
        Input(F, frm_resistance.aff_w1.Text)
        Input(F, frm_resistance.aff_w2.Text)

        Input(F, valeur)
        Input(F, frm_resistance.aff_nb_cycles1.Text)
        Input(F, frm_resistance.aff_nb_cycles2.Text)

        ' When the pinion rim thickness is empty, it defaults to 1.2 times the tooth depth (da1 −
        ' df1)/2. For example, da1 = 52 and df1 = 44.5 give 7.5/2 × 1.2 = 4.5. For worm and rack
        ' types the field is left as it was. With Option Strict Off, the Double result is turned
        ' into text implicitly.
        Input(F, valeur)
        If valeur = "" Then
            If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "conique" Or type_engrenage = "epicycloidal" Then
                frm_resistance.aff_ep_jante1.Text = (CDbl(frm1_pignon.aff_da1.Text) - CDbl(frm1_pignon.aff_df1.Text)) / 2 * 1.2
            End If
        Else
            frm_resistance.aff_ep_jante1.Text = valeur 'largeur_jante
        End If

        Input(F, valeur)
        If valeur = "" Then
            ' The wheel default uses the same formula with da2 and df2, and it covers all seven
            ' gear types.
            If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Or type_engrenage = "conique" Or type_engrenage = "epicycloidal" Then
                frm_resistance.aff_ep_jante2.Text = (CDbl(frm2_roue.aff_da2.Text) - CDbl(frm2_roue.aff_df2.Text)) / 2 * 1.2
            End If
        Else
            frm_resistance.aff_ep_jante2.Text = valeur 'largeur_jante
        End If


        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)

        Input(F, frm_tolerance.aff_temp_min.Text)
        Input(F, frm_tolerance.aff_temp_max.Text)

        ' All three expansion fields are filled here. When a third wheel is present,
        ' aff_dilatation_3 is read again in its block and the later value wins.
        Input(F, frm_tolerance.aff_dilatation_1.Text)
        Input(F, frm_tolerance.aff_dilatation_2.Text)
        Input(F, frm_tolerance.aff_dilatation_3.Text)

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

        Input(F, frm_moule.aff_retraitD1.Text)
        Input(F, frm_moule.aff_retraitE1.Text)
        Input(F, frm_moule.aff_cor_dtete1.Text)
        Input(F, frm_moule.aff_cor_dpied1.Text)
        Input(F, frm_moule.aff_cor_Wk1.Text)

        ' An empty P shrinkage copies the D shrinkage already loaded, so retraitD1 must be read
        ' first.
        Input(F, valeur)
        If valeur = "" Then
            frm_moule.aff_retraitP1.Text = frm_moule.aff_retraitD1.Text
        Else
            frm_moule.aff_retraitP1.Text = valeur
        End If


        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, frm_moule.aff_retraitD2.Text)
        Input(F, frm_moule.aff_retraitE2.Text)
        Input(F, frm_moule.aff_cor_dtete2.Text)
        Input(F, frm_moule.aff_cor_dpied2.Text)
        Input(F, frm_moule.aff_cor_Wk2.Text)

        ' The wheel's P shrinkage also falls back to its D value when empty.
        Input(F, valeur)
        If valeur = "" Then
            frm_moule.aff_retraitP2.Text = frm_moule.aff_retraitD2.Text
        Else
            frm_moule.aff_retraitP2.Text = valeur
        End If

        ' Only the last of these five reads matters. If it equals Nothing, the file ends here;
        ' otherwise it is the third wheel's normal module.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)

        If valeur = Nothing Then 'avec ou sans 3eme roue
            ' The file is closed in both branches, so the stage arrays below are filled after the
            ' file is already closed.
            FileClose(F)
        Else

            '---------------------------------


            frm3_roue.aff_mn.Text = valeur

            Input(F, frm3_roue.aff_An.Text)
            Input(F, frm3_roue.aff_beta.Text)

            ' The third wheel's tooth count is displayed and converted into nbdent3.
            Input(F, frm3_roue.aff_Z3.Text)
            nbdent3 = CDbl(frm3_roue.aff_Z3.Text)


            ' The third-wheel shift is always read into aff_x3, with no gear-type branch.
            Input(F, frm3_roue.aff_x3.Text)
            Input(F, valeur)
            If (valeur = "à droite") Or (valeur = "right hand") Then frm3_roue.aff_sens3.Text = texte_objets(3560) : sensHelice3 = sensHeliceDroite
            If (valeur = "à gauche") Or (valeur = "left hand") Then frm3_roue.aff_sens3.Text = texte_objets(3562) : sensHelice3 = sensHeliceGauche
            If valeur = "/" Then frm3_roue.aff_sens3.Text = texte_objets(3564) : sensHelice3 = sensHeliceZero

            Input(F, frm3_roue.aff_dp3.Text)
            Input(F, frm3_roue.aff_da3.Text)
            Input(F, frm3_roue.aff_df3.Text)
            Input(F, frm3_roue.aff_ha3.Text)
            Input(F, frm3_roue.aff_hf3.Text)
            Input(F, frm3_roue.aff_ra3.Text)
            Input(F, frm3_roue.aff_rf3.Text)
            Input(F, frm3_roue.aff_b3.Text)

            Input(F, valeur)
            Select Case valeur
                Case "rayon", ""
                    FormeTete3 = "rayon"
                    frm3_roue.aff_formeTete3.Text = texte_objets(2272)
                Case "chanfrein"
                    FormeTete3 = "chanfrein"
                    frm3_roue.aff_formeTete3.Text = texte_objets(2274)
                Case "vif"
                    FormeTete3 = "vif"
                    frm3_roue.aff_formeTete3.Text = texte_objets(2276)
            End Select

            Input(F, frm3_roue.aff_chTete3.Text)

            Input(F, valeur)
            Select Case valeur
                Case "rayon", ""
                    FormePied3 = "rayon"
                    frm3_roue.aff_formePied3.Text = texte_objets(2282)
                Case "trocoide"
                    FormePied3 = "trocoide"
                    frm3_roue.aff_formePied3.Text = texte_objets(2284)
                Case "vif"
                    FormePied3 = "vif"
                    frm3_roue.aff_formePied3.Text = texte_objets(2286)
            End Select

            ' In the third-wheel block the ISO53 pair comes after the tip and root forms, unlike
            ' in the pinion and wheel blocks. The decoding rules are the same.
            Input(F, valeur)
            If valeur = Nothing Then frm3_roue.aff_ISO53.Checked = False
            If valeur = "false" Then frm3_roue.aff_ISO53.Checked = False
            If valeur = "true" Then frm3_roue.aff_ISO53.Checked = True

            Input(F, valeur)
            If valeur <> Nothing Then frm3_roue.aff_type_ISO53.Text = valeur

            Input(F, valeur)

            '-----------------------------------
            '--serrage

            Input(F, frm_tolerance.aff_da3_min.Text)
            Input(F, frm_tolerance.aff_da3_max.Text)
            Input(F, frm_tolerance.aff_df3_min.Text)
            Input(F, frm_tolerance.aff_df3_max.Text)
            Input(F, frm_tolerance.aff_wk3_min.Text)
            Input(F, frm_tolerance.aff_wk3_max.Text)
            Input(F, frm_tolerance.aff_Fi3.Text)
            Input(F, frm_tolerance.aff_d_axe3.Text)
            Input(F, frm_tolerance.aff_d_axe3_min.Text)
            Input(F, frm_tolerance.aff_d_axe3_max.Text)
            Input(F, frm_tolerance.aff_d_ales3.Text)
            Input(F, frm_tolerance.aff_d_ales3_min.Text)
            Input(F, frm_tolerance.aff_d_ales3_max.Text)

            Input(F, valeur)

            '----------------------------

            Input(F, frm_resistance.aff_C3.Text)
            Input(F, frm_resistance.aff_Ft_2_3.Text)
            Input(F, frm_resistance.aff_E3.Text)
            Input(F, frm_resistance.aff_w3.Text)
            Input(F, frm_resistance.aff_nb_cycles3.Text)
            Input(F, frm_resistance.aff_ep_jante3.Text)


            Input(F, valeur)
            ' This overwrites the expansion value loaded earlier for element 3.
            Input(F, frm_tolerance.aff_dilatation_3.Text)
            Input(F, frm_tolerance.aff_reprise_humidite_3_RH50.Text)
            Input(F, frm_tolerance.aff_reprise_humidite_3_RH100.Text)

            '----- mise en plan

            Input(F, valeur)

            Input(F, frm_moule.aff_retraitD3.Text)
            Input(F, frm_moule.aff_retraitE3.Text)
            Input(F, frm_moule.aff_cor_dtete3.Text)
            Input(F, frm_moule.aff_cor_dpied3.Text)
            Input(F, frm_moule.aff_cor_Wk3.Text)
            ' The third wheel's P shrinkage is read directly, with no fallback to retraitD3.
            Input(F, frm_moule.aff_retraitP3.Text)

            Input(F, valeur)

            ' The number of planets is read straight into the housing form as text.
            Input(F, frm0_carter.aff_NbSatellites.Text) 'nbre de satellites de l'epicycloidal

            ' The fixed epicyclic member is a code from "1" to "3" that sets
            ' element_fixe_epicycloidal and checks the matching radio button. Any other value
            ' leaves both unchanged.
            Input(F, valeur)
            Select Case valeur
                Case "1"
                    element_fixe_epicycloidal = 1
                    frm0_carter.Rbt_1_pignon.Checked = True
                Case "2"
                    element_fixe_epicycloidal = 2
                    frm0_carter.Rbt_1_porte_sat.Checked = True
                Case "3"
                    element_fixe_epicycloidal = 3
                    frm0_carter.Rbt_1_couronne.Checked = True
            End Select

            ' The driving epicyclic member is decoded the same way into
            ' element_moteur_epicycloidal and the second group of radio buttons.
            Input(F, valeur)
            Select Case valeur
                Case "1"
                    element_moteur_epicycloidal = 1
                    frm0_carter.Rbt_2_pignon.Checked = True
                Case "2"
                    element_moteur_epicycloidal = 2
                    frm0_carter.Rbt_2_porte_sat.Checked = True
                Case "3"
                    element_moteur_epicycloidal = 3
                    frm0_carter.Rbt_2_couronne.Checked = True
            End Select

            ' The last fields are the reference tooth counts, the shifts and the quality grades
            ' for the three gears, written to the control form.
            Input(F, frm_controle.aff4_Z1_etalon.Text)
            Input(F, frm_controle.aff4_Z2_etalon.Text)
            Input(F, frm_controle.aff4_Z3_etalon.Text)
            Input(F, frm_controle.aff4_x1_etalon.Text)
            Input(F, frm_controle.aff4_x2_etalon.Text)
            Input(F, frm_controle.aff4_x3_etalon.Text)
            Input(F, frm_controle.aff_qualite1.Text)
            Input(F, frm_controle.aff_qualite2.Text)
            Input(F, frm_controle.aff_qualite3.Text)

            FileClose(F)
        End If
        '---------------------------------------2

        Select Case No_etage_train
            ' This stores the stage's results at the index named by No_etage_train. For example,
            ' etage_3 with "exter" sets nb_dent1(3) to nbdent1 and rapport(3) to GearRatio_u. A
            ' name outside etage_1 to etage_6 stores nothing.
            Case "etage_1"
                nb_dent1(1) = nbdent1
                nb_dent2(1) = nbdent2
                ' nbdent3 is assigned in this routine only when a third wheel is read. Otherwise
                ' the value stored here is whatever nbdent3 already held.
                nb_dent3(1) = nbdent3
                ' Parallel, internal, crossed, worm and bevel stages take GearRatio_u and
                ' rendement1. Epicyclic stages take GearRatio_u_epic and rendement_epic, which
                ' this routine does not assign, and rack stages get a fixed ratio of 1. A type
                ' outside these leaves rapport and rendement_1 unchanged while the tooth counts
                ' are still stored.
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "conique"
                        rapport(1) = GearRatio_u
                        rendement_1(1) = rendement1
                    Case "epicycloidal"
                        rapport(1) = GearRatio_u_epic
                        rendement_1(1) = rendement_epic
                    Case "cremaillere"
                        rapport(1) = 1
                        rendement_1(1) = rendement1
                End Select
            Case "etage_2"
                nb_dent1(2) = nbdent1
                nb_dent2(2) = nbdent2
                nb_dent3(2) = nbdent3
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "conique"
                        rapport(2) = GearRatio_u
                        rendement_1(2) = rendement1
                    Case "epicycloidal"
                        rapport(2) = GearRatio_u_epic
                        rendement_1(2) = rendement_epic
                    Case "cremaillere"
                        rapport(2) = 1
                        rendement_1(2) = rendement1
                End Select
            Case "etage_3"
                nb_dent1(3) = nbdent1
                nb_dent2(3) = nbdent2
                nb_dent3(3) = nbdent3
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "conique"
                        rapport(3) = GearRatio_u
                        rendement_1(3) = rendement1
                    Case "epicycloidal"
                        rapport(3) = GearRatio_u_epic
                        rendement_1(3) = rendement_epic
                    Case "cremaillere"
                        rapport(3) = 1
                        rendement_1(3) = rendement1
                End Select
            Case "etage_4"
                nb_dent1(4) = nbdent1
                nb_dent2(4) = nbdent2
                nb_dent3(4) = nbdent3
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "conique"
                        rapport(4) = GearRatio_u
                        rendement_1(4) = rendement1
                    Case "epicycloidal"
                        rapport(4) = GearRatio_u_epic
                        rendement_1(4) = rendement_epic
                    Case "cremaillere"
                        rapport(4) = 1
                        rendement_1(4) = rendement1
                End Select
            Case "etage_5"
                nb_dent1(5) = nbdent1
                nb_dent2(5) = nbdent2
                nb_dent3(5) = nbdent3
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "conique"
                        rapport(5) = GearRatio_u
                        rendement_1(5) = rendement1
                    Case "epicycloidal"
                        rapport(5) = GearRatio_u_epic
                        rendement_1(5) = rendement_epic
                    Case "cremaillere"
                        rapport(5) = 1
                        rendement_1(5) = rendement1
                End Select
            Case "etage_6"
                nb_dent1(6) = nbdent1
                nb_dent2(6) = nbdent2
                nb_dent3(6) = nbdent3
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "conique"
                        rapport(6) = GearRatio_u
                        rendement_1(6) = rendement1
                    Case "epicycloidal"
                        rapport(6) = GearRatio_u_epic
                        rendement_1(6) = rendement_epic
                    Case "cremaillere"
                        rapport(6) = 1
                        rendement_1(6) = rendement1
                End Select
        End Select

        index_calcul_boucle = 0
        Exit Sub

' Any runtime error in the body comes here, including a missing stage marker, reading past the end
' or a failed CDbl. The handler closes F and shows the localized message from texte_objets(6220)
' with the fixed suffix " error 531". Form fields already loaded keep their new values.
erreur_file:

        'affiche le message d'erreur
        FileClose(F)
        message = texte_objets(6220)
        MsgBox(message & " error 531", MsgBoxStyle.Exclamation, titre_logiciel)

        Exit Sub

    End Sub

End Module
