' Hosts four tool panels for a gear calculation program and shows one of them at a time:
' tip-diameter to profile-shift conversion with wire-cut defects, slide optimisation, unit
' conversion, and flank temperature. Each load routine sizes the form to the chosen panel, docks
' it to fill the form, hides the other three panels and runs that panel's handlers once with a
' Nothing sender, so results appear before anything is typed. The handlers read and write global
' gear values shared with the rest of the program, such as module_n, nbdent1, nbdent2, beta and
' the diameters. They then write formatted results into read-only boxes. The validate buttons copy
' results into frm1_pignon and frm2_roue and close the form, and clicking a caption asks
' MDIdenture for its help text.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Public Class frm_outils_divers
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each caption takes the texte_objets entry whose index is the number at the end of its
    ''' control name. The pinion and wheel captions copy the main window's toolbar button texts so
    ''' that both windows use the same words.
    ''' </summary>
    Sub affichage_texte()
        Frame11.Text = texte_objets(3096)
        Frame12.Text = texte_objets(3098)
        Button11.Text = texte_objets(2040)
        Button12.Text = texte_objets(2050)
        affichage_texte1_3087.Text = texte_objets(3087)
        affichage_texte1_3085.Text = texte_objets(3085)
        affichage_texte1_3086.Text = texte_objets(3086)
        affichage_texte1_3088.Text = texte_objets(3088)
        affichage_texte1_3092.Text = texte_objets(3092)
        affichage_texte1_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte1_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte1_3012.Text = texte_objets(3012)
        affichage_texte1_3074.Text = texte_objets(3074)
        affichage_texte1_3026.Text = texte_objets(3026)
        affichage_texte1_3028.Text = texte_objets(3028)
        affichage_texte1_3055.Text = texte_objets(3055)
        affichage_texte1_3056.Text = texte_objets(3056)
        affichage_texte1_3060.Text = texte_objets(3060)
        affichage_texte1_3052.Text = texte_objets(3052)

        Frame21.Text = texte_objets(2390)
        Frame22.Text = texte_objets(2392)
        Frame23.Text = texte_objets(3660)
        Button21.Text = texte_objets(2040)
        Button22.Text = texte_objets(2040)
        Button23.Text = texte_objets(2050)
        affichage_texte2_3118.Text = texte_objets(3118)
        affichage_texte2_3002.Text = texte_objets(3002)
        affichage_texte2_3026.Text = texte_objets(3026)
        affichage_texte2_3030.Text = texte_objets(3030)
        affichage_texte2_3012.Text = texte_objets(3012)
        affichage_texte2_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte2_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte3_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte3_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte2_3010.Text = texte_objets(3010)

        affichage_texte_3630.Text = texte_objets(3630)
        affichage_texte_3635.Text = texte_objets(3635)

        affichage_texte_3640.Text = texte_objets(3640)
        affichage_texte_3645.Text = texte_objets(3645)

        affichage_texte_3650.Text = texte_objets(3650)
        affichage_texte_3655.Text = texte_objets(3655)

        Button31.Text = texte_objets(2050)

        GroupBox71.Text = texte_objets(3850)
        Button42.Text = texte_objets(2050)
        affichage_texte_3880.Text = texte_objets(3880)
        affichage_texte_3890.Text = texte_objets(3890)
        affichage_texte_3891.Text = texte_objets(3891)
        affichage_texte_3892.Text = texte_objets(3892)
        affichage_texte_3893.Text = texte_objets(3893)
        affichage_texte_3882.Text = texte_objets(3882)
        affichage_texte_3883.Text = texte_objets(3883)
        affichage_texte_3896.Text = texte_objets(3896)
        affichage_texte_3897.Text = texte_objets(3897)
        affichage_texte_3898.Text = texte_objets(3898)
        affichage_texte_3899.Text = texte_objets(3899)
        affichage_texte_3126.Text = texte_objets(3126)
        affichage_texte_3415.Text = texte_objets(3415)
        affichage_texte_3425.Text = texte_objets(3425)
        affichage_texte_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte_3895.Text = texte_objets(3895)
        affichage_texte_3048.Text = texte_objets(3048)

    End Sub

    'aide en ligne
    Private Sub affichage_info(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
affichage_texte2_3118.Click, affichage_texte2_3002.Click, _
affichage_texte2_3026.Click, affichage_texte2_3030.Click, affichage_texte2_3012.Click, _
affichage_texte2_3010.Click, affichage_texte_3630.Click, affichage_texte_3635.Click, affichage_texte_3640.Click, affichage_texte_3645.Click, affichage_texte_3650.Click, affichage_texte_3655.Click, affichage_texte_3880.Click, affichage_texte_3890.Click, affichage_texte_3896.Click, affichage_texte_3895.Click, affichage_texte_3883.Click, affichage_texte_3897.Click, affichage_texte_3891.Click, affichage_texte_3892.Click, affichage_texte_3893.Click, affichage_texte_3126.Click, affichage_texte_3425.Click, affichage_texte_3415.Click, affichage_texte_3882.Click, affichage_texte_3898.Click, affichage_texte_3899.Click, affichage_texte_3048.Click

        ' The last four characters of the clicked control's name are used as the help index, so
        ' affichage_texte_3630 gives "3630". A caption added to this Handles list must end in its
        ' four-digit text number. Option Strict Off lets sender.Name be resolved late-bound on a
        ' plain Object.
        index_information = Microsoft.VisualBasic.Right(sender.Name, 4)
        MDIdenture.affichage_information(index_information)
    End Sub

    ''' <summary>
    ''' Turns the form into a small 300 by 200 waiting window with all four panels hidden. The title
    ''' is set only for langue 1000 or 2000, and any other value leaves the previous title in place.
    ''' Refresh repaints at once instead of waiting for the message loop.
    ''' </summary>
    Sub load_PopUp_ProgressBar()

        If langue = 1000 Then Me.Text = " - Patientez..."
        If langue = 2000 Then Me.Text = " - Please wait..."
        AutoSize = False
        Me.Width = 300
        Me.Height = 200
        Me.Location = New System.Drawing.Point(300, 300)

        frame_calculs_particuliers.Visible = False
        frame_optimisation_gs_max.Visible = False
        frame_conversion_unites.Visible = False
        frame_calculs_temperature_flancs.Visible = False

        Me.Refresh()
    End Sub
    ''' <summary>
    ''' The form is made 30 pixels larger than the panel in each direction before the panel is
    ''' docked to fill it. The two handler calls then fill the shift and defect boxes from the
    ''' values already present.
    ''' </summary>
    Sub load_calculs_particuliers()

        Text = texte_objets(3095)

        Me.Width = frame_calculs_particuliers.Width + 30
        Me.Height = frame_calculs_particuliers.Height + 30
        Me.Location = New System.Drawing.Point(30, 30)

        frame_calculs_particuliers.Dock = Windows.Forms.DockStyle.Fill

        frame_calculs_particuliers.Visible = True
        frame_optimisation_gs_max.Visible = False
        frame_conversion_unites.Visible = False
        frame_calculs_temperature_flancs.Visible = False

        calculs_particuliers_1(Nothing, New System.EventArgs())
        Calculs_Defauts_Fil(Nothing, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same sizing and docking pattern, followed by one slide-equalisation run so the panel opens
    ''' with results.
    ''' </summary>
    Sub load_optimisation_gs_max()

        Text = texte_objets(3100)

        Me.Width = frame_optimisation_gs_max.Width + 30
        Me.Height = frame_optimisation_gs_max.Height + 30
        Me.Location = New System.Drawing.Point(30, 30)

        frame_optimisation_gs_max.Dock = Windows.Forms.DockStyle.Fill

        frame_calculs_particuliers.Visible = False
        frame_optimisation_gs_max.Visible = True
        frame_conversion_unites.Visible = False
        frame_calculs_temperature_flancs.Visible = False

        CalculEgalisationGlissement(Nothing, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Same sizing and docking pattern, but no calculation runs when this panel opens.
    ''' </summary>
    Sub load_conversion_unites()
        Text = texte_objets(1540)

        Me.Width = frame_conversion_unites.Width + 30
        Me.Height = frame_conversion_unites.Height + 30
        Me.Location = New System.Drawing.Point(30, 30)

        frame_conversion_unites.Dock = Windows.Forms.DockStyle.Fill

        frame_calculs_particuliers.Visible = False
        frame_optimisation_gs_max.Visible = False
        frame_conversion_unites.Visible = True
        frame_calculs_temperature_flancs.Visible = False
    End Sub

    Sub load_temperature_flancs()

        Text = texte_objets(2640)

        Me.Width = frame_calculs_temperature_flancs.Width + 30
        Me.Height = frame_calculs_temperature_flancs.Height + 30
        Me.Location = New System.Drawing.Point(30, 30)

        frame_calculs_temperature_flancs.Dock = Windows.Forms.DockStyle.Fill

        frame_calculs_particuliers.Visible = False
        frame_optimisation_gs_max.Visible = False
        frame_conversion_unites.Visible = False
        frame_calculs_temperature_flancs.Visible = True

        ' index_calcul_boucle is 1 only while the VDI boxes are being filled, and it is back to 0
        ' before calcul_engrenage runs.
        index_calcul_boucle = 1
        aff_VDI_teta_0.Text = VDI_teta_0
        aff_VDI_phi_dyn.Text = VDI_phi_dyn
        ' The box shows VDI_Ag multiplied by one million, so a stored 0.000012 appears as 12.
        aff_VDI_Ag.Text = VDI_Ag * 1000000
        aff_VDI_kteta_FuB.Text = VDI_kteta_FuB
        aff_VDI_kteta_Fla.Text = VDI_kteta_Fla
        aff_VDI_RlambdaG.Text = VDI_RlambdaG
        aff_VDI_ED.Text = VDI_ED

        index_calcul_boucle = 0

        Call calcul_engrenage()
    End Sub

    ''' <summary>
    ''' A single handler closes the form for all four close buttons, and no values are copied back.
    ''' </summary>
    Private Sub fermeture_form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click, Button23.Click, Button31.Click, Button42.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The shift follows x = (da - mn*z/cos(beta)) / (2*mn) - ha. For example, mn=2, z=20, beta=0,
    ''' da=46 and ha=1 give (46-40)/4 - 1 = 0.5. Types not listed here, such as "cremaillere", keep
    ''' the previous deport values and display them unchanged.
    ''' </summary>
    Private Sub calculs_particuliers_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff2_da1.TextChanged, aff2_da2.TextChanged, aff2_ha1.TextChanged, aff2_ha2.TextChanged

        dtete1_option = F_ContValNum(aff2_da1.Text, aff2_da1)
        dtete2_option = F_ContValNum(aff2_da2.Text, aff2_da2)
        saillie1_option = F_ContValNum(aff2_ha1.Text, aff2_ha1)
        saillie2_option = F_ContValNum(aff2_ha2.Text, aff2_ha2)

        Select Case type_engrenage
            Case "exter"
                deport1_option = (dtete1_option - module_n * nbdent1 / Cos(beta)) * (1 / (2 * module_n)) - saillie1_option
                deport2_option = (dtete2_option - module_n * nbdent2 / Cos(beta)) * (1 / (2 * module_n)) - saillie2_option
            Case "gauche"
                ' In "gauche" each member uses its own helix angle, beta1 or beta2, instead of the
                ' shared beta.
                deport1_option = (dtete1_option - module_n * nbdent1 / Cos(beta1)) * (1 / (2 * module_n)) - saillie1_option
                deport2_option = (dtete2_option - module_n * nbdent2 / Cos(beta2)) * (1 / (2 * module_n)) - saillie2_option

            Case "inter"
                deport1_option = (dtete1_option - module_n * nbdent1 / Cos(beta)) * (1 / (2 * module_n)) - saillie1_option
                ' The internal wheel's tip diameter lies inside its pitch circle, so the
                ' difference is reversed. For example, mn=2, z2=60, da2=116 and ha2=1 give 1 -
                ' (120-116)/4 = 0.
                deport2_option = saillie2_option - (module_n * nbdent2 / Cos(beta) - dtete2_option) * (1 / (2 * module_n))

            Case "roue-vis"
                Dim beta_temp As Double
                Dim dtete1_saisi As Double
                ' The search starts at 90 degrees (PI/2 rad). It then steps down in passes of
                ' 0.001, 0.0001, 0.00001 and 0.000001 rad, and each pass restarts one step above
                ' where the previous one stopped. Each pass stops at the first angle whose tip
                ' diameter reaches the typed one, kept in dtete1_saisi since each try overwrites
                ' dtete1_option.
                dtete1_saisi = dtete1_option
                ' Since mn/cos(b) * z * tan(PI/2-b) equals mn*z/sin(b), the tip diameter grows as
                ' the angle falls and has no upper bound near zero. Each pass therefore finds the
                ' largest angle that reaches the typed diameter. For example, with mn=2, z=1, ha=1
                ' and a typed 8, the condition 2/sin(b)+4 >= 8 is first met near 30 degrees.
                beta_temp = PI / 2
                Do
                    beta_option = beta_temp
                    module_t_option = (module_n) / Cos(beta_option)
                    dprimitif1_option = module_t_option * nbdent1 * Tan(PI / 2 - beta_option)
                    dtete1_option = dprimitif1_option + 2 * module_n * saillie1_option
                    If dtete1_option < dtete1_saisi Then
                        beta_temp = beta_temp - 0.001 'dans le menu principal, le deport d'outil est ajuste pour obtenir l'engrenage le plus performant possible, donc on part de 90 degres pour calculer le deport minimum
                    Else
                        Exit Do
                    End If
                Loop While beta_temp >= 0

                ' Stepping back one coarse step above the stopping angle lets the finer pass scan
                ' the whole interval in which the crossing lies.
                beta_temp = beta_temp + 0.001
                For beta_temp = beta_temp To 0 Step -0.0001
                    beta_option = beta_temp
                    module_t_option = (module_n) / Cos(beta_option)
                    dprimitif1_option = module_t_option * nbdent1 * Tan(PI / 2 - beta_option)
                    dtete1_option = dprimitif1_option + 2 * module_n * saillie1_option
                    If dtete1_option >= dtete1_saisi Then Exit For
                Next

                beta_temp = beta_temp + 0.0001
                For beta_temp = beta_temp To 0 Step -0.00001
                    beta_option = beta_temp
                    module_t_option = (module_n) / Cos(beta_option)
                    dprimitif1_option = module_t_option * nbdent1 * Tan(PI / 2 - beta_option)
                    dtete1_option = dprimitif1_option + 2 * module_n * saillie1_option
                    If dtete1_option >= dtete1_saisi Then Exit For
                Next
                beta_temp = beta_temp + 0.00001
                For beta_temp = beta_temp To 0 Step -0.000001
                    beta_option = beta_temp
                    module_t_option = (module_n) / Cos(beta_option)
                    dprimitif1_option = module_t_option * nbdent1 * Tan(PI / 2 - beta_option)
                    dtete1_option = dprimitif1_option + 2 * module_n * saillie1_option
                    If dtete1_option >= dtete1_saisi Then Exit For
                Next

                ' The angle is converted from radians to degrees for display, so 0.5236 rad
                ' becomes 30.0000.
                beta_option = beta_option * 360 / (2 * PI)
                ' For the wheel, the external-gear shift formula is used with beta.
                deport2_option = (dtete2_option - module_n * nbdent2 / Cos(beta)) * (1 / (2 * module_n)) - saillie2_option


        End Select

        aff2_x1.Text = Format(deport1_option, "0.0000")
        ' For "roue-vis" the first box shows the helix angle in degrees instead of a shift, and
        ' Valider_Calculs_Deport copies it into the pinion's beta box.
        If type_engrenage = "roue-vis" Then aff2_x1.Text = Format(beta_option, "0.0000")
        aff2_x2.Text = Format(deport2_option, "0.0000")
    End Sub

    ''' <summary>
    ''' Runs only for helical gears. A wire cut of length b through a helix turns the upper profile
    ''' against the lower one by theta = 2*b*tan(beta)/d. For example, b=10, beta=15 degrees and
    ''' d=100 give 0.0536 rad, shown as 3.070. With beta = 0, every result box shows 0.
    ''' </summary>
    Private Sub Calculs_Defauts_Fil(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff2_b_decoupe1.Click, aff2_b_decoupe1.TextChanged, aff2_b_decoupe2.TextChanged, aff2_b_decoupe2.Click

        If beta <> 0 Then

            b_decoupe_fil1 = F_ContValNum(aff2_b_decoupe1.Text, aff2_b_decoupe1)
            b_decoupe_fil2 = F_ContValNum(aff2_b_decoupe2.Text, aff2_b_decoupe2)

            angle_entre_profils_haut_bas1 = 2 * b_decoupe_fil1 * Tan(beta) / dprimitif1
            angle_entre_profils_haut_bas2 = 2 * b_decoupe_fil2 * Tan(beta) / dprimitif2

            ' Pressure angle at the point where the tip rounding starts, which lies at the tip
            ' radius minus ra.
            alpha_defaut_da1 = Acos(dbase1 / 2 / (dtete1 / 2 - ra1))
            alpha_defaut_da2 = Acos(dbase2 / 2 / (dtete2 / 2 - ra2))
            ' When the base radius reaches or passes the root point (ratio 1 or more), the angle
            ' is set to 0 so that Acos is never given a value above 1. The root defect then comes
            ' out as 0 because sin(0) = 0.
            If dbase1 / 2 / (dpied1 / 2 + rf1) >= 1 Then alpha_defaut_df1 = 0
            If dbase1 / 2 / (dpied1 / 2 + rf1) < 1 Then alpha_defaut_df1 = Acos(dbase1 / 2 / (dpied1 / 2 + rf1))
            If dbase2 / 2 / (dpied2 / 2 + rf2) >= 1 Then alpha_defaut_df2 = 0
            If dbase2 / 2 / (dpied2 / 2 + rf2) < 1 Then alpha_defaut_df2 = Acos(dbase2 / 2 / (dpied2 / 2 + rf2))

            ' The tangential defect at radius r is r*(1-cos(theta/2))*sin(alpha). It is computed
            ' at the tip, pitch and root points, and the pitch point uses alpha_t.
            defaut_tangentiel_da1 = (dtete1 / 2 - ra1) * (1 - Cos(angle_entre_profils_haut_bas1 / 2)) * Sin(alpha_defaut_da1)
            defaut_tangentiel_da2 = (dtete2 / 2 - ra2) * (1 - Cos(angle_entre_profils_haut_bas2 / 2)) * Sin(alpha_defaut_da2)

            defaut_tangentiel_d1 = (dprimitif1 / 2) * (1 - Cos(angle_entre_profils_haut_bas1 / 2)) * Sin(alpha_t)
            defaut_tangentiel_d2 = (dprimitif2 / 2) * (1 - Cos(angle_entre_profils_haut_bas2 / 2)) * Sin(alpha_t)

            defaut_tangentiel_df1 = (dpied1 / 2 + rf1) * (1 - Cos(angle_entre_profils_haut_bas1 / 2)) * Sin(alpha_defaut_df1)
            defaut_tangentiel_df2 = (dpied2 / 2 + rf2) * (1 - Cos(angle_entre_profils_haut_bas2 / 2)) * Sin(alpha_defaut_df2)

            ' The radial defect uses the full tip radius, without subtracting ra.
            defaut_rayon1 = 2 * (dtete1 / 2) * (1 - Cos(angle_entre_profils_haut_bas1 / 2))
            defaut_rayon2 = 2 * (dtete2 / 2) * (1 - Cos(angle_entre_profils_haut_bas2 / 2))

            aff2_teta1.Text = Format(angle_entre_profils_haut_bas1 * 180 / PI, "0.000")
            aff2_teta2.Text = Format(angle_entre_profils_haut_bas2 * 180 / PI, "0.000")

            ' Defects are displayed negated with three decimals.
            aff2_delta1_1.Text = Format(-defaut_tangentiel_da1, "0.000")
            aff2_delta1_2.Text = Format(-defaut_tangentiel_da2, "0.000")

            aff2_delta2_1.Text = Format(-defaut_tangentiel_d1, "0.000")
            aff2_delta2_2.Text = Format(-defaut_tangentiel_d2, "0.000")

            aff2_delta3_1.Text = Format(-defaut_tangentiel_df1, "0.000")
            aff2_delta3_2.Text = Format(-defaut_tangentiel_df2, "0.000")

            aff2_delta4_1.Text = Format(-defaut_rayon1, "0.000")
            aff2_delta4_2.Text = Format(-defaut_rayon2, "0.000")

        Else
            aff2_teta1.Text = 0
            aff2_teta2.Text = 0
            aff2_delta1_1.Text = 0
            aff2_delta1_2.Text = 0
            aff2_delta2_1.Text = 0
            aff2_delta2_2.Text = 0
            aff2_delta3_1.Text = 0
            aff2_delta3_2.Text = 0
            aff2_delta4_1.Text = 0
            aff2_delta4_2.Text = 0
        End If


    End Sub

    ''' <summary>
    ''' The module and diametral pitch satisfy mn = 25.4/P, so P = 10 gives 2.54 and mn = 2 gives
    ''' 12.7. A zero or negative value writes nothing.
    ''' </summary>
    Private Sub Calculer_Dpitch_Module(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff2_d_pitch.TextChanged

        valeur = F_ContValNum(aff2_d_pitch.Text, aff2_d_pitch)
        If valeur > 0 And aff2_d_pitch.Focused Then aff2_mn.Text = 25.4 / valeur
    End Sub

    Private Sub Calculer_Module_Dpitch(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff2_mn.TextChanged

        valeur = F_ContValNum(aff2_mn.Text, aff2_mn)
        ' Each box's handler writes the other box only while it is the box being typed in, so the
        ' other box's TextChanged does not write back into the typed text.
        If valeur > 0 And aff2_mn.Focused Then aff2_d_pitch.Text = 25.4 / valeur
    End Sub

    ''' <summary>
    ''' An empty module box shows a warning and keeps the form open. Otherwise the same module text
    ''' goes to both the pinion and wheel forms.
    ''' </summary>
    Private Sub Valider_Calculs_Dpitch(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button21.Click

        If aff2_mn.Text = "" Then
            message = texte_objets(6470)
            MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
            Exit Sub
        End If
        frm1_pignon.aff_mn.Text = aff2_mn.Text
        frm2_roue.aff_mn.Text = aff2_mn.Text

        Me.Close()
    End Sub

    ''' <summary>
    ''' The root diameter follows df = mn*(z/cos(beta) + 2*(x - hf)). For example, mn=2, z=20,
    ''' beta=0, x=0.5 and hf=1.25 give 2*(20 - 1.5) = 37. Types not listed keep their current dpied
    ''' values.
    ''' </summary>
    Private Sub Valider_Calculs_Deport(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button22.Click

        Select Case type_engrenage
            Case "exter"
                dpied1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1_option - hf1))
                dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2_option - hf2))
            Case "gauche"
                dpied1 = module_n * (nbdent1 / Cos(beta1) + 2 * (deport1_option - hf1))
                dpied2 = module_n * (nbdent2 / Cos(beta2) + 2 * (deport2_option - hf2))

            Case "inter"
                dpied1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1_option - hf1))
                ' The internal wheel's root lies outside its pitch circle, so hf2 is added to the
                ' shift instead of subtracted.
                dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (hf2 + deport2_option))

            Case "roue-vis"
                ' Member 1 here uses the global dprimitif1, not the pitch diameter found by the
                ' angle search.
                dpied1 = dprimitif1 - 2 * module_n * hf1
                dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2_option - hf2))
                frm1_pignon.aff_beta.Text = aff2_x1.Text
            Case "cremaillere"
                dpied1 = dprimitif1 - 1 * module_n * hf1
                dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2_option - hf2))


        End Select

        ' The typed texts are copied as they are. The shift boxes, which hold a helix angle for
        ' "roue-vis", come next, and the root diameters are formatted to three decimals before the
        ' form closes.
        frm1_pignon.aff_da1.Text = aff2_da1.Text
        frm2_roue.aff_da2.Text = aff2_da2.Text
        frm1_pignon.aff_ha1.Text = aff2_ha1.Text
        frm2_roue.aff_ha2.Text = aff2_ha2.Text

        frm1_pignon.aff_x1.Text = aff2_x1.Text
        frm2_roue.aff_x2.Text = aff2_x2.Text

        frm1_pignon.aff_df1.Text = Format(dpied1, "0.000")
        frm2_roue.aff_df2.Text = Format(dpied2, "0.000")

        Me.Close()

    End Sub

End Class
