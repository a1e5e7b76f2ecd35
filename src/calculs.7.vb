Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

' Geometry kernel, part 1: exter, inter (ring = element 2), cremaillere (rack =
' element 1, its pitch-line height dprimitif1 and thickness factor coef_rep_st are inputs;
' element 2 is the pinion) and roue-vis (worm = element 1, thickness factor coef_rep_st; beta is
' the lead angle). For epicycloidal, sun/planet (elements 1 and 2) as an external pair.
' Globals filled here:
'   geometry   alpha_t alpha_t1/2 beta_b beta_b1/2 module_t module_t1/2 invalpha_n invalpha_t
'              invalpha_t1/2 sigma dprimitif1 (not for the rack) dprimitif2 dbase1/2 pasHelice1/2
'              pasAxial Zvirtuel1/2 nbdent1_V/2_V k1_t k2_t wkn1/2 wkt1/2 sn1/2 st1/2 sta1/2
'              alpha_a1/2 invalpha_a1/2 Dpige1_t Dpige2_t
'   meshing    GearRatio_u GearRatio_i entraxe_min alpha_wt1 dPrimFonct1/2 jeu_battement
'              angle_battement1/2 AI IB IT1 IT2 AI_P100 IB_P100 epsilonA epsilonB epsilonG
'              interference gs1 gs2 rActifPied1/2 rActifTete1/2 long_P0_P3_1/2 jeu_rActifPied1/2
'              jeu_fondDent1/2 largdent_min largdent1_min largdent2_min
'   kinematics VitRotation1/2 NbTours1/2 NbCycles1/2 couple1/2 vitTangentielle
'              vitTangentielle1/2 vitGlissementVis rendement1/2 forceTang_1_2 Fa1 Fa2 Fl1 Fl2
'              puissance (and the label frm0_carter.aff_reversible, as the siblings do)
'   mould      module_t1/2_M pasHelice1/2_M dprimitif1/2_M beta1/2_M module_n1/2_M alpha_t1/2_M
'              beta_b1/2_M wkn1/2_M wkt1/2_M invalpha_t1/2_M deport1/2_M sn1/2_M st1/2_M
'              dtete1/2_M dpied1/2_M dbase1/2_M
'   climate    deltaT_min/max/amb expansion_0..3_RH0/50/100 f_evolution0..5_T20/Tmin/Tmax_RH0/50/100
' Then: calcul_epicycloidal (epicycloidal only, part 4), calcul_resistance_exter_inter_crem_vis
' (part 2), calcul_iso1328_controle_exter_inter_crem_vis (part 3), and the drawing.
Partial Module calculs

    ''' <summary>
    ''' Geometry, meshing and kinematics of one stage of type exter, inter, cremaillere, roue-vis
    ''' or epicycloidal (sun/planet pair) from the globals calcul_engrenage has set; then the
    ''' epicyclic part, the strength part, the ISO 1328 / control part and the drawing.
    ''' </summary>
    Public Sub calcul_exter_inter_crem_vis()
        Const pi As Double = 3.14159265358979
        Dim cremaillere_vis As Boolean
        Dim rb1 As Double, rb2 As Double, rt1 As Double, rt2 As Double, rp1 As Double, rp2 As Double
        Dim rw1 As Double, rw2 As Double, cos_awt As Double, a0 As Double
        Dim sw1 As Double, sw2 As Double, invalpha_wt As Double
        Dim Lt As Double, Lf As Double, hauteur_tete As Double
        Dim L As Double, rho1 As Double, rho2 As Double, rapport_z As Double
        Dim tan_rho As Double, ha_vis As Double
        Dim moteur As Integer
        Dim fD As Double, fE As Double, fP As Double

        ' Any runtime error jumps to L0, which skips every later step, including the drawing, and
        ' only shows a message.
        On Error GoTo L0

        'valeur par défaut
        If module_n = 0 Then module_n = 0.1
        If alpha_n = 0 Then alpha_n = 0.0001
        If nbdent1 = 0 Then nbdent1 = 1
        If nbdent2 = 0 Then nbdent2 = 1
        If largdent1 = 0 Then largdent1 = 0.1
        If largdent2 = 0 Then largdent2 = 0.1
        ' The worm diameter is mt*z1/tan(beta): a zero lead angle would make it infinite.
        If type_engrenage = "roue-vis" And beta = 0 Then beta = 0.0001

        ' Rack and worm: element 1 is a straight-sided (axial section) rack profile.
        cremaillere_vis = (type_engrenage = "cremaillere" Or type_engrenage = "roue-vis")

        ' Shaft angle: 90° for the worm pair, parallel axes for the others.
        If type_engrenage = "roue-vis" Then sigma = pi / 2 Else sigma = 0

        'angle de pression apparent, module apparent
        '-------------------------------------------
        alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))
        alpha_t1 = alpha_t
        alpha_t2 = alpha_t
        beta_b = Math.Atan(Math.Tan(beta) * Math.Cos(alpha_t))
        beta_b1 = beta_b
        beta_b2 = beta_b
        module_t = module_n / Math.Cos(beta)
        module_t1 = module_t
        module_t2 = module_t
        invalpha_n = Math.Tan(alpha_n) - alpha_n
        invalpha_t = Math.Tan(alpha_t) - alpha_t
        invalpha_t1 = invalpha_t
        invalpha_t2 = invalpha_t
        ' Axial pitch: of the worm and of the rack it is the transverse pitch of the wheel; of a
        ' helical gear pi*mn/sin(beta), none for a spur gear.
        If cremaillere_vis Then
            pasAxial = pi * module_t
        ElseIf beta <> 0 Then
            pasAxial = pi * module_n / Math.Sin(beta)
        Else
            pasAxial = 0
        End If

        'diamètres primitifs et de base
        '------------------------------
        Select Case type_engrenage
            Case "roue-vis"
                ' Example: mn=1, z1=1, beta=5° gives 1.00382 / 0.08749 = 11.474.
                dprimitif1 = module_t * nbdent1 / Math.Tan(beta)
                ' Base cylinder of the involute helicoid worm: cos(gamma_b) = cos(gamma)*cos(alpha_n).
                dbase1 = dprimitif1 * Math.Tan(beta) / Math.Tan(Math.Acos(Math.Cos(beta) * Math.Cos(alpha_n)))
            Case "cremaillere"
                ' dprimitif1 is the typed height of the rack pitch line; a rack has no base circle.
                dbase1 = 0
            Case Else
                dprimitif1 = module_t * nbdent1
                dbase1 = dprimitif1 * Math.Cos(alpha_t)
        End Select
        dprimitif2 = module_t * nbdent2
        dbase2 = dprimitif2 * Math.Cos(alpha_t)
        rp1 = dprimitif1 / 2
        rp2 = dprimitif2 / 2
        rb1 = dbase1 / 2
        rb2 = dbase2 / 2
        rt1 = dtete1 / 2
        rt2 = dtete2 / 2

        ' Addendum and dedendum factors the boxes hold, as calcul_conique sets them after its
        ' computation: da = mn(z/cos(beta) + 2(x + ha)), df = mn(z/cos(beta) + 2(x - hf)); the ring
        ' da = d - 2mn(ha - x), df = d + 2mn(hf + x); the worm d +/- 2mn*ha, the rack d +/- mn*ha.
        Select Case type_engrenage
            Case "roue-vis"
                ha1 = (dtete1 - dprimitif1) / (2 * module_n)
                hf1 = (dprimitif1 - dpied1) / (2 * module_n)
            Case "cremaillere"
                ha1 = (dtete1 - dprimitif1) / module_n
                hf1 = (dprimitif1 - dpied1) / module_n
            Case Else
                ha1 = (dtete1 - dprimitif1) / (2 * module_n) - deport1
                hf1 = (dprimitif1 - dpied1) / (2 * module_n) + deport1
        End Select
        If type_engrenage = "inter" Then
            ha2 = (dprimitif2 - dtete2) / (2 * module_n) + deport2
            hf2 = (dpied2 - dprimitif2) / (2 * module_n) - deport2
        Else
            ha2 = (dtete2 - dprimitif2) / (2 * module_n) - deport2
            hf2 = (dprimitif2 - dpied2) / (2 * module_n) + deport2
        End If

        'pas d'hélice
        '------------
        Select Case type_engrenage
            Case "roue-vis"
                ' Lead of the worm: z1 axial pitches.
                pasHelice1 = pi * dprimitif1 * Math.Tan(beta)
                pasHelice2 = pi * dprimitif2 / Math.Tan(beta)
            Case "cremaillere"
                pasHelice1 = 0
                If beta <> 0 Then pasHelice2 = pi * dprimitif2 / Math.Tan(beta) Else pasHelice2 = 0
            Case Else
                If beta <> 0 Then
                    pasHelice1 = pi * dprimitif1 / Math.Tan(beta)
                    pasHelice2 = pi * dprimitif2 / Math.Tan(beta)
                Else
                    pasHelice1 = 0
                    pasHelice2 = 0
                End If
        End Select

        'épaisseurs de dent au primitif
        '------------------------------
        Select Case type_engrenage
            Case "roue-vis"
                ' coef_rep_st is the share of the normal pitch: 0.5 gives pi*mn/2.
                sn1 = module_n * pi * coef_rep_st
                st1 = sn1 / Math.Cos(beta)
            Case "cremaillere"
                ' For the rack coef_rep_st is the share of the transverse pitch.
                st1 = pi * module_t * coef_rep_st
                sn1 = st1 * Math.Cos(beta)
            Case Else
                sn1 = module_n * pi / 2 + 2 * module_n * deport1 * Math.Tan(alpha_n)
                st1 = sn1 / Math.Cos(beta)
        End Select
        ' For the internal ring this is the space width (deport2 > 0 moves its profile away from
        ' the axis); its tooth, sn2, is the normal pitch minus that space.
        sn2 = module_n * pi / 2 + 2 * module_n * deport2 * Math.Tan(alpha_n)
        If type_engrenage = "inter" Then sn2 = pi * module_n - sn2
        st2 = sn2 / Math.Cos(beta)

        'nombre de dents virtuel
        '-----------------------
        Zvirtuel1 = nbdent1 / (Math.Cos(beta_b) ^ 2 * Math.Cos(beta))
        Zvirtuel2 = nbdent2 / (Math.Cos(beta_b) ^ 2 * Math.Cos(beta))
        nbdent1_V = Zvirtuel1
        nbdent2_V = Zvirtuel2

        'nombre de dents pour la mesure Wk et cote Wk
        '-------------------------------------------
        ' Example: z=20, x=0, alpha_n=20° gives k=3 and 0.93969 * (7.85398 + 0.29808) = 7.660.
        If cremaillere_vis Then
            ' Worm and rack are checked on their thickness sn1, not on a span.
            k1_t = 0
            wkn1 = 0
            wkt1 = 0
        Else
            Phi1 = nbdent1 * invalpha_t - pi / 2 + 2 * deport1 * Math.Tan(alpha_n)
            k1_t = Int((Zvirtuel1 * Math.Tan(alpha_n) - Phi1) / pi) + 1
            If k1_t < 1 Then k1_t = 1
            wkn1 = module_n * Math.Cos(alpha_n) * (pi * (k1_t - 1 / 2) + nbdent1 * invalpha_t + 2 * deport1 * Math.Tan(alpha_n))
            wkt1 = wkn1 / Math.Cos(beta_b)
        End If
        Phi2 = nbdent2 * invalpha_t - pi / 2 + 2 * deport2 * Math.Tan(alpha_n)
        k2_t = Int((Zvirtuel2 * Math.Tan(alpha_n) - Phi2) / pi) + 1
        If k2_t < 1 Then k2_t = 1
        wkn2 = module_n * Math.Cos(alpha_n) * (pi * (k2_t - 1 / 2) + nbdent2 * invalpha_t + 2 * deport2 * Math.Tan(alpha_n))
        wkt2 = wkn2 / Math.Cos(beta_b)

        'épaisseur de dent à la tête
        '---------------------------
        If cremaillere_vis Then
            ' Straight flank: the thickness loses 2*ha*tan(alpha_t) from the pitch line to the tip.
            If type_engrenage = "roue-vis" Then ha_vis = (dtete1 - dprimitif1) / 2 Else ha_vis = dtete1 - dprimitif1
            sta1 = st1 - 2 * ha_vis * Math.Tan(alpha_t)
        ElseIf (dtete1 = 0) Or (dbase1 > dtete1) Then
            sta1 = 0
        Else
            alpha_a1 = Math.Acos(dbase1 / dtete1)
            invalpha_a1 = Math.Tan(alpha_a1) - alpha_a1
            sta1 = dtete1 * (st1 / dprimitif1 + (invalpha_t - invalpha_a1))
        End If
        If (dtete2 = 0) Or (dbase2 > dtete2) Then
            sta2 = 0
        ElseIf type_engrenage = "inter" Then
            ' Ring tooth at its tip circle, inside the pitch circle: its involutes open outwards.
            alpha_a2 = Math.Acos(dbase2 / dtete2)
            invalpha_a2 = Math.Tan(alpha_a2) - alpha_a2
            sta2 = dtete2 * (st2 / dprimitif2 - (invalpha_t - invalpha_a2))
        Else
            alpha_a2 = Math.Acos(dbase2 / dtete2)
            invalpha_a2 = Math.Tan(alpha_a2) - alpha_a2
            sta2 = dtete2 * (st2 / dprimitif2 + (invalpha_t - invalpha_a2))
        End If

        'rapport d'engrenage
        '-------------------
        GearRatio_i = nbdent1 / nbdent2
        GearRatio_u = nbdent2 / nbdent1
        rapport_z = nbdent1 / nbdent2

        'entraxe sans jeu, angle de pression de fonctionnement, jeu de battement
        '------------------------------------------------------------------------
        Select Case type_engrenage
            Case "exter", "inter", "epicycloidal"
                ' Zero-backlash centre distance from inv(alpha_wt) = inv(alpha_t) + 2 tan(alpha_n)
                ' (x1 + x2) / (z1 + z2); for the ring, differences of shifts and of teeth.
                If type_engrenage = "inter" Then
                    invalpha_wt0 = invalpha_t + 2 * Math.Tan(alpha_n) * (deport2 - deport1) / (nbdent2 - nbdent1)
                    a0 = module_t * (nbdent2 - nbdent1) / 2
                Else
                    invalpha_wt0 = invalpha_t + 2 * Math.Tan(alpha_n) * (deport1 + deport2) / (nbdent1 + nbdent2)
                    a0 = module_t * (nbdent1 + nbdent2) / 2
                End If
                ' F_involute searches upwards from 0 and would never end on an infinite or NaN
                ' target (for instance a ring with as many teeth as its pinion).
                If Double.IsNaN(invalpha_wt0) Or Double.IsInfinity(invalpha_wt0) Then
                    alpha_wt0 = alpha_t
                Else
                    alpha_wt0 = F_involute(invalpha_wt0)
                End If
                entraxe_min = a0 * Math.Cos(alpha_t) / Math.Cos(alpha_wt0)
                ' Working pressure angle at the given centre distance: cos(alpha_wt) = a0 cos(alpha_t) / aw.
                alpha_wt1 = alpha_t
                If entraxe_w > 0 Then
                    cos_awt = a0 * Math.Cos(alpha_t) / entraxe_w
                    If Math.Abs(cos_awt) <= 1 Then alpha_wt1 = Math.Acos(cos_awt)
                End If
                invalpha_wt = Math.Tan(alpha_wt1) - alpha_wt1
                ' Working pitch circles split the centre distance in the ratio of the teeth.
                If type_engrenage = "inter" Then
                    dPrimFonct1 = 2 * entraxe_w * nbdent1 / (nbdent2 - nbdent1)
                    dPrimFonct2 = 2 * entraxe_w * nbdent2 / (nbdent2 - nbdent1)
                Else
                    dPrimFonct1 = 2 * entraxe_w / (GearRatio_u + 1)
                    dPrimFonct2 = 2 * entraxe_w * (GearRatio_u / (GearRatio_u + 1))
                End If
                ' Transverse thicknesses carried to the working pitch circles (the ring's involutes
                ' open outwards, as for sta2); backlash is the working pitch minus both.
                sw1 = dPrimFonct1 * (st1 / dprimitif1 + invalpha_t - invalpha_wt)
                If type_engrenage = "inter" Then
                    sw2 = dPrimFonct2 * (st2 / dprimitif2 - invalpha_t + invalpha_wt)
                Else
                    sw2 = dPrimFonct2 * (st2 / dprimitif2 + invalpha_t - invalpha_wt)
                End If
                jeu_battement = pi * dPrimFonct1 / nbdent1 - sw1 - sw2
            Case "roue-vis", "cremaillere"
                ' The rack profile meets the wheel on its pitch circle whatever the distance, so
                ' alpha_wt = alpha_t and any extra distance opens a backlash 2*(aw - a)*tan(alpha_t).
                If type_engrenage = "roue-vis" Then
                    entraxe_min = (dprimitif1 + dprimitif2) / 2 - (pasAxial - st1 - st2) / (2 * Math.Tan(alpha_t))
                Else
                    entraxe_min = dprimitif1 + dprimitif2 / 2 - (pasAxial - st1 - st2) / (2 * Math.Tan(alpha_t))
                End If
                alpha_wt1 = alpha_t
                invalpha_wt = invalpha_t
                dPrimFonct1 = dprimitif1
                dPrimFonct2 = dprimitif2
                jeu_battement = 2 * (entraxe_w - entraxe_min) * Math.Tan(alpha_t)
        End Select
        angle_battement1 = jeu_battement / (dPrimFonct1 / 2)
        angle_battement2 = jeu_battement / (dPrimFonct2 / 2)
        rw1 = dPrimFonct1 / 2
        rw2 = dPrimFonct2 / 2

        '''''''''''''''''''''''''''''''''''''''''''''''''
        'longueur d'action, rapport de conduite, glissements
        '''''''''''''''''''''''''''''''''''''''''''''''''
        ' AI is the part of the path of contact due to the tip of element 2 (it meets the root of
        ' element 1), IB the part due to the tip of element 1; IT1 and IT2 run from the pitch
        ' point to the points of tangency on the base circles.
        If cremaillere_vis Then
            ' Distances from the wheel centre to the rack (worm axial section) tip and root lines;
            ' the line of action crosses the wheel's reference circle whatever the distance.
            If type_engrenage = "roue-vis" Then
                Lt = entraxe_w - dtete1 / 2
                Lf = entraxe_w - dpied1 / 2
            Else
                Lt = entraxe_w - dtete1
                Lf = entraxe_w - dpied1
            End If
            IT1 = 0
            IT2 = rp2 * Math.Sin(alpha_t)
            If (dtete2 > dbase2) And (rp2 - Lt > 0) Then
                AI = Math.Sqrt(rt2 ^ 2 - rb2 ^ 2) - IT2
                IB = (rp2 - Lt) / Math.Sin(alpha_t)
                If IB < IT2 Then interference = "NON" Else interference = "OUI"
                AI_P100 = AI / (AI + IB) * 100
                IB_P100 = IB / (AI + IB) * 100
                epsilonA = (AI + IB) / (pi * module_t * Math.Cos(alpha_t))
                ' Specific sliding: rolling speed of the rack profile is omega*IT2.
                gs1 = AI / IT2
                gs2 = IB / (IT2 - IB)
                ' Active limits: on the rack as heights (radii for the worm), on the wheel as radii.
                If type_engrenage = "roue-vis" Then
                    rActifPied1 = dprimitif1 / 2 - AI * Math.Sin(alpha_t)
                Else
                    rActifPied1 = dprimitif1 - AI * Math.Sin(alpha_t)
                End If
                rActifPied2 = Math.Sqrt(rb2 ^ 2 + (IT2 - IB) ^ 2)
                ' Straight flank: the root fillet rf1 meets it rf1*(1 - sin(alpha_t)) above the root.
                If type_engrenage = "roue-vis" Then
                    long_P0_P3_1 = dpied1 / 2 + rf1 * (1 - Math.Sin(alpha_t))
                    rActifTete1 = dtete1 / 2
                Else
                    long_P0_P3_1 = dpied1 + rf1 * (1 - Math.Sin(alpha_t))
                    rActifTete1 = dtete1
                End If
                If FormeTete1 = "rayon" Then rActifTete1 = rActifTete1 - ra1 * (1 - Math.Sin(alpha_t))
                jeu_rActifPied1 = rActifPied1 - long_P0_P3_1
            Else
                AI = 0
                IB = 0
                epsilonA = 0
                interference = "    "
            End If
            ' Root clearances: rack root line to wheel tip, wheel root to rack tip line.
            jeu_fondDent1 = Lf - rt2
            jeu_fondDent2 = Lt - dpied2 / 2
        Else
            IT1 = rb1 * Math.Tan(alpha_wt1)
            IT2 = rb2 * Math.Tan(alpha_wt1)
            If (dtete1 > dbase1) And ((dtete2 > dbase2) Or (type_engrenage = "inter" And dtete2 > 0)) Then
                IB = Math.Sqrt(rt1 ^ 2 - rb1 ^ 2) - IT1
                If type_engrenage = "inter" Then
                    ' The ring tip circle lies inside its pitch circle: its part of the path runs
                    ' from the pitch point towards the tangency points.
                    If rt2 > rb2 Then AI = IT2 - Math.Sqrt(rt2 ^ 2 - rb2 ^ 2) Else AI = IT2
                    If AI < IT1 Then interference = "NON" Else interference = "OUI"
                    ' Ring centre to the pinion's tangency point T1, which the ring's tip radius must exceed.
                    valeurO2T1 = Math.Sqrt(rb2 ^ 2 + (IT2 - IT1) ^ 2)
                    rho1 = IT1 - AI
                    rho2 = IT2 - AI
                    gs1 = (rapport_z * rho2 - rho1) / rho1
                    rho1 = IT1 + IB
                    rho2 = IT2 + IB
                    gs2 = (rho1 - rapport_z * rho2) / (rapport_z * rho2)
                    rActifPied1 = Math.Sqrt(rb1 ^ 2 + (IT1 - AI) ^ 2)
                    rActifPied2 = Math.Sqrt(rb2 ^ 2 + (IT2 + IB) ^ 2)
                    jeu_fondDent1 = rt2 - entraxe_w - dpied1 / 2
                    jeu_fondDent2 = dpied2 / 2 - entraxe_w - rt1
                Else
                    AI = Math.Sqrt(rt2 ^ 2 - rb2 ^ 2) - IT2
                    If AI < IT1 And IB < IT2 Then interference = "NON"
                    If AI > IT1 Or IB > IT2 Then interference = "OUI"
                    rho1 = IT1 - AI
                    rho2 = IT2 + AI
                    gs1 = (rapport_z * rho2 - rho1) / rho1
                    rho1 = IT1 + IB
                    rho2 = IT2 - IB
                    gs2 = (rho1 - rapport_z * rho2) / (rapport_z * rho2)
                    rActifPied1 = Math.Sqrt(rb1 ^ 2 + (IT1 - AI) ^ 2)
                    rActifPied2 = Math.Sqrt(rb2 ^ 2 + (IT2 - IB) ^ 2)
                    jeu_fondDent1 = entraxe_w - (rt2 + dpied1 / 2)
                    jeu_fondDent2 = entraxe_w - (rt1 + dpied2 / 2)
                End If
                AI_P100 = AI / (AI + IB) * 100
                IB_P100 = IB / (AI + IB) * 100
                ' Example: m=1, z=20/50, da=22/52, aw=35 gives (5.718 + 11.140 - 11.971) / 2.952 = 1.655.
                epsilonA = (AI + IB) / (pi * module_t * Math.Cos(alpha_t))
            Else
                ' Without a tip diameter above the base diameter there is no active path.
                AI = 0
                IB = 0
                epsilonA = 0
                rActifPied1 = 0
                rActifPied2 = 0
                jeu_fondDent1 = 0
                jeu_fondDent2 = 0
                interference = "    "
            End If

            ' Start of the involute: where the root fillet rf (tangent to the root circle) meets
            ' it, as in calcul_conique; on the base circle when the fillet lies inside it.
            If (dpied1 / 2 + rf1) < rb1 Then
                long_P0_P3_1 = rb1
            Else
                L = Math.Sqrt((dpied1 / 2 + rf1) ^ 2 - rb1 ^ 2) - rf1
                long_P0_P3_1 = Math.Sqrt(rb1 ^ 2 + L ^ 2)
            End If
            ' End of the involute at the tip: where the tip radius ra1 meets it.
            rActifTete1 = rt1
            If FormeTete1 = "rayon" And (rt1 - ra1) > rb1 Then
                L = Math.Sqrt((rt1 - ra1) ^ 2 - rb1 ^ 2) + ra1
                rActifTete1 = Math.Sqrt(rb1 ^ 2 + L ^ 2)
            End If
            jeu_rActifPied1 = rActifPied1 - long_P0_P3_1
        End If

        ' Element 2 (pinion of the rack, worm wheel, gear or ring).
        If type_engrenage = "inter" Then
            ' The ring root lies outside: its involute ends where the fillet rf2 meets it, and
            ' its tip round ra2 (inside) starts the involute.
            If (dpied2 / 2 - rf2) > rb2 Then
                L = Math.Sqrt((dpied2 / 2 - rf2) ^ 2 - rb2 ^ 2) + rf2
                long_P0_P3_2 = Math.Sqrt(rb2 ^ 2 + L ^ 2)
            Else
                long_P0_P3_2 = dpied2 / 2
            End If
            rActifTete2 = Math.Max(rt2, rb2)
            If FormeTete2 = "rayon" And (rt2 + ra2) > rb2 Then
                L = Math.Sqrt((rt2 + ra2) ^ 2 - rb2 ^ 2) - ra2
                rActifTete2 = Math.Sqrt(rb2 ^ 2 + L ^ 2)
            End If
            jeu_rActifPied2 = long_P0_P3_2 - rActifPied2
        Else
            If (dpied2 / 2 + rf2) < rb2 Then
                long_P0_P3_2 = rb2
            Else
                L = Math.Sqrt((dpied2 / 2 + rf2) ^ 2 - rb2 ^ 2) - rf2
                long_P0_P3_2 = Math.Sqrt(rb2 ^ 2 + L ^ 2)
            End If
            rActifTete2 = rt2
            If FormeTete2 = "rayon" And (rt2 - ra2) > rb2 Then
                L = Math.Sqrt((rt2 - ra2) ^ 2 - rb2 ^ 2) + ra2
                rActifTete2 = Math.Sqrt(rb2 ^ 2 + L ^ 2)
            End If
            jeu_rActifPied2 = rActifPied2 - long_P0_P3_2
        End If

        'rapport de recouvrement et total
        '--------------------------------
        If largdent1 >= largdent2 Then largdent_min = largdent2 Else largdent_min = largdent1
        If type_engrenage = "roue-vis" Then
            epsilonB = 0
        Else
            epsilonB = largdent_min * Math.Sin(beta) / (pi * module_n)
        End If
        epsilonG = epsilonA + epsilonB
        ' Face width over which the approach and recess parts of the path are helically covered.
        largdent1_min = 2 * AI * Math.Sin(beta_b)
        largdent2_min = 2 * IB * Math.Sin(beta_b)

        ' The same with the tips ending where their radii ra1, ra2 meet the involute (rActifTete1/2):
        ' contact ratio and interference "with the tip radii" of the complementary report.
        interference_exact = interference
        epsilonG_exact = epsilonG
        If Not cremaillere_vis And epsilonA > 0 Then
            IB_exact = Math.Sqrt(rActifTete1 ^ 2 - rb1 ^ 2) - IT1
            AI_exact = Math.Sqrt(rActifTete2 ^ 2 - rb2 ^ 2) - IT2
            If type_engrenage = "inter" Then AI_exact = -AI_exact
            epsilonG_exact = (AI_exact + IB_exact) / (pi * module_t * Math.Cos(alpha_t)) + epsilonB
            If AI_exact < IT1 And IB_exact < IT2 Then interference_exact = "NON" Else interference_exact = "OUI"
        End If

        ' Highest points of single contact: one transverse base pitch pbt beyond the start of the
        ' path, A + pbt on element 1 (a height on the rack line), B - pbt on element 2.
        Dim pbt As Double = pi * module_t * Math.Cos(alpha_t)
        If cremaillere_vis Then
            Rcontact_unique1 = rActifPied1 + pbt * Math.Sin(alpha_t)
        Else
            Rcontact_unique1 = Math.Sqrt(rb1 ^ 2 + (IT1 - AI + pbt) ^ 2)
        End If
        If type_engrenage = "inter" Then
            Rcontact_unique2 = Math.Sqrt(rb2 ^ 2 + (IT2 + IB - pbt) ^ 2)
        Else
            Rcontact_unique2 = Math.Sqrt(rb2 ^ 2 + (IT2 - IB + pbt) ^ 2)
        End If

        'vitesses, nombres de tours et de cycles, couples
        '-----------------------------------------------
        ' The rack takes its drive data from element 2 (calcul_engrenage); its z1 teeth passing
        ' once count as one turn of element 1.
        moteur = element_moteur
        If type_engrenage = "cremaillere" Then moteur = 2
        If moteur = 2 Then
            VitRotation2 = W_entree
            VitRotation1 = W_entree * GearRatio_u
            NbTours2 = Nb_Tours_entree
            NbTours1 = Nb_Tours_entree * GearRatio_u
        Else
            VitRotation1 = W_entree
            VitRotation2 = W_entree / GearRatio_u
            NbTours1 = Nb_Tours_entree
            NbTours2 = Nb_Tours_entree / GearRatio_u
        End If
        ' Each tooth is loaded once per turn.
        NbCycles1 = NbTours1
        NbCycles2 = NbTours2

        'vitesses tangentielles et de glissement (m/s, d en mm, n en tr/min)
        '------------------------------------------------------------------
        vitTangentielle1 = pi * dprimitif1 * VitRotation1 / 60000
        vitTangentielle2 = pi * dprimitif2 * VitRotation2 / 60000
        If type_engrenage = "cremaillere" Then vitTangentielle1 = vitTangentielle2
        vitTangentielle = vitTangentielle1
        If type_engrenage = "roue-vis" Then
            ' Sliding along the worm thread: its peripheral speed over cos(lead angle).
            vitGlissementVis = vitTangentielle1 / Math.Cos(beta)
        Else
            vitGlissementVis = 0
        End If

        'rendement ou efficacité
        '-----------------------
        If type_engrenage = "roue-vis" Then
            ' tan(rho') = mu / cos(alpha_n). Worm driving: tan(gamma) / tan(gamma + rho'); wheel
            ' driving: tan(gamma - rho') / tan(gamma), not positive when the pair is self-locking.
            tan_rho = phi_dyn / Math.Cos(alpha_n)
            rendement1 = F_rendement_vis_menante(tan_rho, Math.Tan(beta))
            rendement2 = F_rendement_vis_menee(tan_rho, Math.Tan(beta))
            ' The same where the contact is on the worm tip and on its active root diameter: the
            ' lead is constant, so the lead angle there is tan(gamma_d) = tan(gamma) * d1 / d.
            rendement1_DteteVis = F_rendement_vis_menante(tan_rho, Math.Tan(beta) * dprimitif1 / dtete1)
            rendement2_DteteVis = F_rendement_vis_menee(tan_rho, Math.Tan(beta) * dprimitif1 / dtete1)
            rendement1_DactifpiedVis = F_rendement_vis_menante(tan_rho, Math.Tan(beta) * dprimitif1 / (2 * rActifPied1))
            rendement2_DactifpiedVis = F_rendement_vis_menee(tan_rho, Math.Tan(beta) * dprimitif1 / (2 * rActifPied1))
        Else
            If (AI + IB) > 0 Then
                X = (AI ^ 2 + IB ^ 2) / (2 * (AI + IB) * Math.Cos(alpha_t))
            Else
                X = 0
            End If
            ' 1 - mu * X * (1/r1 + 1/r2) on the working pitch radii; the ring subtracts its
            ' curvature and the rack has none.
            Select Case type_engrenage
                Case "inter"
                    rendement1 = 1 - phi_dyn * X * (1 / rw1 - 1 / rw2)
                Case "cremaillere"
                    rendement1 = 1 - phi_dyn * X * (1 / rw2)
                Case Else
                    rendement1 = 1 - phi_dyn * X * (1 / rw1 + 1 / rw2)
            End Select
            rendement2 = rendement1
        End If
        If rendement2 > 0 Then frm0_carter.aff_reversible.Text = "OUI - YES"
        If rendement2 <= 0 Then frm0_carter.aff_reversible.Text = "NON - NO"

        ' Torque follows the ratio; efficiency is applied only when the checkbox is ticked, as in
        ' calcul_conique.
        If moteur = 2 Then
            couple2 = C_entree
            couple1 = C_entree / GearRatio_u
            If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then couple1 = couple1 * rendement2
        Else
            couple1 = C_entree
            couple2 = C_entree * GearRatio_u
            If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then couple2 = couple2 * rendement1
        End If

        'efforts et puissance
        '--------------------
        forceTang_1_2 = couple2 / (dprimitif2 / 2)
        Select Case type_engrenage
            Case "roue-vis"
                ' The wheel tangential force is the worm axial force and the other way round.
                Fa1 = forceTang_1_2
                Fa2 = couple1 / (dprimitif1 / 2)
                Fl1 = forceTang_1_2 * Math.Tan(alpha_n) / Math.Cos(beta)
                Fl2 = Fl1
                puissance = vitTangentielle2 * forceTang_1_2
            Case Else
                Fl1 = forceTang_1_2 * Math.Tan(alpha_wt1)
                Fl2 = Fl1
                Fa1 = forceTang_1_2 * Math.Tan(beta)
                Fa2 = Fa1
                puissance = vitTangentielle * forceTang_1_2
        End Select

        'diamètre de pige (bille) théorique
        '----------------------------------
        If cremaillere_vis Then
            ' Wire touching the straight flanks at the pitch line.
            Dpige1_t = pi * module_n / (2 * Math.Cos(alpha_n))
        Else
            ' valeur=1 selects the sign for an external gear; the pin touches at the shifted
            ' pitch circle.
            valeur = 1
            d_c = module_n * nbdent1 / Math.Cos(beta) + 2 * deport1 * module_n
            alpha_c = Math.Acos((module_n * nbdent1 * Math.Cos(alpha_t)) / (Math.Cos(beta) * d_c))
            gamma = 1 / (2 * nbdent1) * (pi - 4 * valeur * deport1 * Math.Tan(alpha_n)) + valeur * (invalpha_n - invalpha_t)
            Dpige1_t = d_c * Math.Sin(gamma) * Math.Cos(beta) / Math.Cos(alpha_c + valeur * gamma)
        End If
        ' valeur=-1 for the internal ring.
        If type_engrenage = "inter" Then valeur = -1 Else valeur = 1
        d_c = module_n * nbdent2 / Math.Cos(beta) + 2 * deport2 * module_n
        alpha_c = Math.Acos((module_n * nbdent2 * Math.Cos(alpha_t)) / (Math.Cos(beta) * d_c))
        gamma = 1 / (2 * nbdent2) * (pi - 4 * valeur * deport2 * Math.Tan(alpha_n)) + valeur * (invalpha_n - invalpha_t)
        Dpige2_t = d_c * Math.Sin(gamma) * Math.Cos(beta) / Math.Cos(alpha_c + valeur * gamma)

        'valeurs corrigées pour le moule (retraits en %, corrections)
        '-----------------------------------------------------------
        ' Same steps as calcul_gauche; the shrinkage factors are kept in locals so that a repeated
        ' call (tolerance study, simulation) does not compound them.
        fD = retraitD1 / 100 + 1
        fE = retraitE1 / 100 + 1
        fP = retraitP1 / 100 + 1
        module_t1_M = module_t1 * fD
        pasHelice1_M = pasHelice1 * fP
        Select Case type_engrenage
            Case "roue-vis"
                ' The worm lead gives its lead angle back: tan(gamma) = pz / (pi * d).
                dprimitif1_M = dprimitif1 * fD
                If pasHelice1_M > 0 Then beta1_M = Math.Atan(pasHelice1_M / (pi * dprimitif1_M))
                If pasHelice1_M = 0 Then beta1_M = 0
            Case "cremaillere"
                dprimitif1_M = dprimitif1 * fD
                beta1_M = beta
            Case Else
                dprimitif1_M = module_t1_M * nbdent1
                If pasHelice1_M > 0 Then beta1_M = Math.Atan(pi * dprimitif1_M / pasHelice1_M)
                If pasHelice1_M = 0 Then beta1_M = 0
        End Select
        module_n1_M = module_t1_M * Math.Cos(beta1_M)
        alpha_t1_M = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta1_M))
        beta_b1_M = Math.Atan(Math.Tan(beta1_M) * Math.Cos(alpha_t1_M))
        invalpha_t1_M = Math.Tan(alpha_t1_M) - alpha_t1_M
        If cremaillere_vis Then
            ' No span on the worm or the rack: the Wk correction applies to the thickness.
            wkn1_M = 0
            wkt1_M = 0
            deport1_M = 0
            sn1_M = (sn1 + Cor_wk1) * fE
            st1_M = sn1_M / Math.Cos(beta1_M)
        Else
            wkn1_M = (wkn1 + Cor_wk1) * fE
            wkt1_M = wkn1_M / Math.Cos(beta_b1_M)
            If (2 * module_n1_M * Math.Sin(alpha_n)) > 0 Then
                deport1_M = (wkn1_M - ((k1_t - 1 / 2) * pi + nbdent1 * invalpha_t1_M) * module_n1_M * Math.Cos(alpha_n)) / (2 * module_n1_M * Math.Sin(alpha_n))
            End If
            sn1_M = module_n1_M * pi / 2 + 2 * module_n1_M * deport1_M * Math.Tan(alpha_n)
            st1_M = sn1_M / Math.Cos(beta1_M)
        End If
        dtete1_M = (dtete1 + Cor_dtete1) * fD
        dpied1_M = (dpied1 + Cor_dpied1) * fD
        If type_engrenage = "cremaillere" Then
            dbase1_M = 0
        ElseIf type_engrenage = "roue-vis" Then
            dbase1_M = dbase1 * fD
        Else
            dbase1_M = dprimitif1_M * Math.Cos(alpha_t1_M)
        End If

        fD = retraitD2 / 100 + 1
        fE = retraitE2 / 100 + 1
        fP = retraitP2 / 100 + 1
        module_t2_M = module_t2 * fD
        pasHelice2_M = pasHelice2 * fP
        dprimitif2_M = module_t2_M * nbdent2
        If pasHelice2_M > 0 Then beta2_M = Math.Atan(pi * dprimitif2_M / pasHelice2_M)
        If pasHelice2_M = 0 Then beta2_M = 0
        module_n2_M = module_t2_M * Math.Cos(beta2_M)
        alpha_t2_M = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta2_M))
        beta_b2_M = Math.Atan(Math.Tan(beta2_M) * Math.Cos(alpha_t2_M))
        wkn2_M = (wkn2 + Cor_wk2) * fE
        wkt2_M = wkn2_M / Math.Cos(beta_b2_M)
        invalpha_t2_M = Math.Tan(alpha_t2_M) - alpha_t2_M
        If (2 * module_n2_M * Math.Sin(alpha_n)) > 0 Then
            deport2_M = (wkn2_M - ((k2_t - 1 / 2) * pi + nbdent2 * invalpha_t2_M) * module_n2_M * Math.Cos(alpha_n)) / (2 * module_n2_M * Math.Sin(alpha_n))
        End If
        sn2_M = module_n2_M * pi / 2 + 2 * module_n2_M * deport2_M * Math.Tan(alpha_n)
        If type_engrenage = "inter" Then sn2_M = pi * module_n2_M - sn2_M
        st2_M = sn2_M / Math.Cos(beta2_M)
        dtete2_M = (dtete2 + Cor_dtete2) * fD
        dpied2_M = (dpied2 + Cor_dpied2) * fD
        dbase2_M = dprimitif2_M * Math.Cos(alpha_t2_M)

        'valeurs des dilatations et expansion pour les engrenages
        '--------------------------------------------------------
        ' As calcul_gauche for elements 0 to 2 and index 4, then element 3 and index 5 (weighted
        ' mean of elements 2 and 3) for the epicyclic train; calcul_tolerances reads them.
        calcul_evolution_dimensions()
        expansion_3_RH0 = (0 - reprise_humidite_3_RH50) / 4
        expansion_3_RH50 = 0
        expansion_3_RH100 = (reprise_humidite_3_RH100 - reprise_humidite_3_RH50) / 4
        f_evolution3_T20_RH0 = (1 + deltaT_amb * dilatation_3) * (1 + expansion_3_RH0 / 100)
        f_evolution5_T20_RH0 = (nbdent2 * f_evolution2_T20_RH0 + nbdent3 * f_evolution3_T20_RH0) / (nbdent2 + nbdent3)
        f_evolution3_T20_RH50 = (1 + deltaT_amb * dilatation_3) * (1 + expansion_3_RH50 / 100)
        f_evolution5_T20_RH50 = (nbdent2 * f_evolution2_T20_RH50 + nbdent3 * f_evolution3_T20_RH50) / (nbdent2 + nbdent3)
        f_evolution3_T20_RH100 = (1 + deltaT_amb * dilatation_3) * (1 + expansion_3_RH100 / 100)
        f_evolution5_T20_RH100 = (nbdent2 * f_evolution2_T20_RH100 + nbdent3 * f_evolution3_T20_RH100) / (nbdent2 + nbdent3)
        f_evolution3_Tmin_RH0 = (1 + deltaT_min * dilatation_3) * (1 + expansion_3_RH0 / 100)
        f_evolution5_Tmin_RH0 = (nbdent2 * f_evolution2_Tmin_RH0 + nbdent3 * f_evolution3_Tmin_RH0) / (nbdent2 + nbdent3)
        f_evolution3_Tmin_RH50 = (1 + deltaT_min * dilatation_3) * (1 + expansion_3_RH50 / 100)
        f_evolution5_Tmin_RH50 = (nbdent2 * f_evolution2_Tmin_RH50 + nbdent3 * f_evolution3_Tmin_RH50) / (nbdent2 + nbdent3)
        f_evolution3_Tmin_RH100 = (1 + deltaT_min * dilatation_3) * (1 + expansion_3_RH100 / 100)
        f_evolution5_Tmin_RH100 = (nbdent2 * f_evolution2_Tmin_RH100 + nbdent3 * f_evolution3_Tmin_RH100) / (nbdent2 + nbdent3)
        f_evolution3_Tmax_RH0 = (1 + deltaT_max * dilatation_3) * (1 + expansion_3_RH0 / 100)
        f_evolution5_Tmax_RH0 = (nbdent2 * f_evolution2_Tmax_RH0 + nbdent3 * f_evolution3_Tmax_RH0) / (nbdent2 + nbdent3)
        f_evolution3_Tmax_RH50 = (1 + deltaT_max * dilatation_3) * (1 + expansion_3_RH50 / 100)
        f_evolution5_Tmax_RH50 = (nbdent2 * f_evolution2_Tmax_RH50 + nbdent3 * f_evolution3_Tmax_RH50) / (nbdent2 + nbdent3)
        f_evolution3_Tmax_RH100 = (1 + deltaT_max * dilatation_3) * (1 + expansion_3_RH100 / 100)
        f_evolution5_Tmax_RH100 = (nbdent2 * f_evolution2_Tmax_RH100 + nbdent3 * f_evolution3_Tmax_RH100) / (nbdent2 + nbdent3)
        '=========================================

        ' Parts 2 to 4 use the values above.
        If type_engrenage = "epicycloidal" Then calcul_epicycloidal()
        calcul_resistance_exter_inter_crem_vis()
        calcul_iso1328_controle_exter_inter_crem_vis()

        ' Drawing must stay last, because it runs after every value above has been set. The pinion
        ' window draws as its Paint handler does: worm and rack have their own profile drawings.
        If MDIdenture.ActiveMdiChild Is frm1_pignon Then frm1_pignon.image_dent1_Paint(Nothing, Nothing) Else Call frm_tracage.tracage_profil_denture()

        Exit Sub
L0:
        message = texte_objets(6400)
        MsgBox(message & " error 10", MsgBoxStyle.Critical, titre_logiciel)
    End Sub

    ''' <summary>Worm efficiency at a lead angle gamma (tan_g), tan(rho') the friction angle's tangent:
    ''' worm driving tan(gamma) / tan(gamma + rho').</summary>
    Private Function F_rendement_vis_menante(ByVal tan_rho As Double, ByVal tan_g As Double) As Double
        Return tan_g * (1 - tan_rho * tan_g) / (tan_g + tan_rho)
    End Function

    ''' <summary>Wheel driving: tan(gamma - rho') / tan(gamma), not positive when self-locking.</summary>
    Private Function F_rendement_vis_menee(ByVal tan_rho As Double, ByVal tan_g As Double) As Double
        Return (tan_g - tan_rho) / (tan_g * (1 + tan_rho * tan_g))
    End Function

End Module
