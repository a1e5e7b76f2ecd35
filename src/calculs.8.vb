Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

' Geometry kernel, part 2: strength values of the mesh 1-2 for exter, inter,
' cremaillere, roue-vis and epicycloidal (sun/planet), called by calcul_exter_inter_crem_vis
' after the geometry (part 1) and, for epicycloidal, after the epicyclic part (part 4).
' Globals filled here:
'   root stress   sigmaF0_1/2_ISO (trochoid or sharp root), sigmaF0_1/2_DR (radius root),
'                 sigmaF0_1/2_NF, sigmaF0_1/2_VDI and their factors (YF_*, YS_*, YFa_*, YSa_*,
'                 Ybeta_*, Yepsilon_*)
'   contact       sigmaH0_NF_ISO, sigmaH0_VDI (ZH, ZE, Zepsilon, Zbeta and the _VDI ones)
'   VDI 2736      VDI_Hv, VDI_epsilon1/2, VDI_teta_FuB1/2, VDI_teta_Fla1/2, VDI_lFf1/2,
'                 usure_Wm1/2_VDI, lambda_VDI, Vgs_VDI
'   worm wheel    nb_dents_t_cisaille_roue, contrainte_tho_F_VDI, contrainte_tho_F_DR,
'                 sigmaHm_VDI, contrainteC_VDI (roue-vis only, 0 for the other types)
' Units as in the rest of the kernel: lengths in mm, forces in N, torques in N.mm, speeds in
' tr/min, tangential speeds in m/s, moduli of elasticity and stresses in N/mm².
Partial Module calculs

    ' Virtual tooth count that stands for an infinite one (rack, worm thread in its axial section,
    ' tooth of an internal ring): ISO 6336-3 takes the form factors of an internal gear, and of
    ' course of a rack, from the basic rack, i.e. zn -> infinity.
    Private Const zn_cremaillere As Double = 10000.0#

    Public Sub calcul_resistance_exter_inter_crem_vis()
        Const pi As Double = 3.14159265358979
        Dim cremaillere_vis As Boolean
        Dim epsilon_an As Double
        Dim zn1 As Double, zn2 As Double, x1 As Double, x2 As Double
        Dim ha1 As Double, ha2 As Double, hfP1 As Double, hfP2 As Double
        Dim sFn As Double, hFe As Double, alphaFen As Double, rhoF_troch As Double, teta As Double
        Dim courbure As Double, P_kW As Double, vm As Double, terme_carter As Double
        Dim travail As Double, pbt As Double, rb As Double
        Dim rho_a As Double, rho_f As Double
        Dim E_etoile As Double, rho_n As Double, L_contact As Double, pas_x As Double

        ' Any runtime error jumps to L0 and only shows a message, as in the siblings.
        On Error GoTo L0

        cremaillere_vis = (type_engrenage = "cremaillere" Or type_engrenage = "roue-vis")

        'paramètres de pied des deux éléments
        '-------------------------------------
        ' Element 1: a gear, or the rack / worm thread (rack form, its equivalent shift taken
        ' from its thickness sn1).
        If cremaillere_vis Then
            zn1 = zn_cremaillere
            x1 = (sn1 - module_n * pi / 2) / (2 * module_n * Math.Tan(alpha_n))
            If type_engrenage = "roue-vis" Then
                ha1 = (dtete1 - dprimitif1) / 2
                hfP1 = (dprimitif1 - dpied1) / 2 + x1 * module_n
            Else
                ' For the rack dprimitif1, dtete1 and dpied1 are heights of lines.
                ha1 = dtete1 - dprimitif1
                hfP1 = dprimitif1 - dpied1 + x1 * module_n
            End If
        Else
            zn1 = Zvirtuel1
            x1 = deport1
            ha1 = (dtete1 - dprimitif1) / 2
            hfP1 = (dprimitif1 + 2 * deport1 * module_n - dpied1) / 2
        End If
        ' Element 2: a gear, or the internal ring (rack form; its tooth sn2 = mn(pi/2 - 2 deport2
        ' tan(alpha_n)), so its equivalent shift is -deport2).
        If type_engrenage = "inter" Then
            zn2 = zn_cremaillere
            x2 = -deport2
            ha2 = (dprimitif2 - dtete2) / 2
            hfP2 = (dpied2 - dprimitif2) / 2 + x2 * module_n
        Else
            zn2 = Zvirtuel2
            x2 = deport2
            ha2 = (dtete2 - dprimitif2) / 2
            hfP2 = (dprimitif2 + 2 * deport2 * module_n - dpied2) / 2
        End If

        ' Virtual transverse contact ratio used for the outer point of single tooth contact.
        epsilon_an = epsilonA / (Math.Cos(beta_b) ^ 2)

        '******* ISO 6336-3 : charge au point extérieur de contact unique *******
        ' dent 1
        Call pied_dent_ISO6336(zn1, x1, 2 * ha1, hfP1, rf1, epsilon_an, False, sFn, hFe, alphaFen, rhoF_troch, teta)
        SFn_1_ISO = sFn
        hFe_1_ISO = hFe
        alpha_Fen1_ISO = alphaFen
        rhoF_1_ISO = rhoF_troch
        teta1_ISO = teta
        hfP_1_ISO = hfP1
        rhoFpv_1_ISO = rf1
        YF_1_ISO = F_YF_ISO(hFe_1_ISO, SFn_1_ISO, alpha_Fen1_ISO)
        ' dent 2
        Call pied_dent_ISO6336(zn2, x2, 2 * ha2, hfP2, rf2, epsilon_an, False, sFn, hFe, alphaFen, rhoF_troch, teta)
        SFn_2_ISO = sFn
        hFe_2_ISO = hFe
        alpha_Fen2_ISO = alphaFen
        rhoF_2_ISO = rhoF_troch
        teta2_ISO = teta
        hfP_2_ISO = hfP2
        rhoFpv_2_ISO = rf2
        YF_2_ISO = F_YF_ISO(hFe_2_ISO, SFn_2_ISO, alpha_Fen2_ISO)

        ' Root radius used for the stress concentration, as calcul_conique does.
        If FormePied1 = "rayon" Then rhoF_1 = rf1
        If FormePied1 = "trocoide" Then rhoF_1 = rhoF_1_ISO
        ' A sharp root uses a fixed 0.01 radius so that SFn/(2*rhoF) stays finite.
        If FormePied1 = "vif" Then rhoF_1 = 0.01
        If FormePied2 = "rayon" Then rhoF_2 = rf2
        If FormePied2 = "trocoide" Then rhoF_2 = rhoF_2_ISO
        If FormePied2 = "vif" Then rhoF_2 = 0.01

        YS_1_ISO = F_YS_ISO(SFn_1_ISO, hFe_1_ISO, rhoF_1)
        YS_2_ISO = F_YS_ISO(SFn_2_ISO, hFe_2_ISO, rhoF_2)

        '******* forme en pied réelle (rayon) : méthode DR de calcul_conique *******
        ' Root chord and lever arm where the root fillet meets a 30° tangent, on the real tooth.
        ' Only for an external gear; the rack-form teeth keep the ISO values.
        If cremaillere_vis Then
            SFn_1_DR = SFn_1_ISO
            hFe_1_DR = hFe_1_ISO
        Else
            Call pied_dent_DR(nbdent1, deport1, dbase1, dtete1, dpied1, rf1, alpha_Fen1_ISO, SFn_1_DR, hFe_1_DR)
        End If
        If type_engrenage = "inter" Then
            SFn_2_DR = SFn_2_ISO
            hFe_2_DR = hFe_2_ISO
        Else
            Call pied_dent_DR(nbdent2, deport2, dbase2, dtete2, dpied2, rf2, alpha_Fen2_ISO, SFn_2_DR, hFe_2_DR)
        End If
        YF_1_DR = F_YF_ISO(hFe_1_DR, SFn_1_DR, alpha_Fen1_ISO)
        YF_2_DR = F_YF_ISO(hFe_2_DR, SFn_2_DR, alpha_Fen2_ISO)
        YSa_1_DR = F_YS_ISO(SFn_1_DR, hFe_1_DR, rhoF_1)
        YSa_2_DR = F_YS_ISO(SFn_2_DR, hFe_2_DR, rhoF_2)

        '******* NF E 23-015 / VDI 2736 : charge en tête de dent *******
        Call pied_dent_ISO6336(zn1, x1, 2 * ha1, hfP1, rf1, epsilon_an, True, sFn, hFe, alphaFen, rhoF_troch, teta)
        SFn_1_NF = sFn
        hFa_1_NF = hFe
        alpha_F1_NF = alphaFen
        YFa_1_NF = F_YF_ISO(hFa_1_NF, SFn_1_NF, alpha_F1_NF)
        YSa_1_NF = F_YS_ISO(SFn_1_NF, hFa_1_NF, rhoF_1)
        Call pied_dent_ISO6336(zn2, x2, 2 * ha2, hfP2, rf2, epsilon_an, True, sFn, hFe, alphaFen, rhoF_troch, teta)
        SFn_2_NF = sFn
        hFa_2_NF = hFe
        alpha_F2_NF = alphaFen
        YFa_2_NF = F_YF_ISO(hFa_2_NF, SFn_2_NF, alpha_F2_NF)
        YSa_2_NF = F_YS_ISO(SFn_2_NF, hFa_2_NF, rhoF_2)
        YFa_1_VDI = YFa_1_NF
        YFa_2_VDI = YFa_2_NF
        YSa_1_VDI = YSa_1_NF
        YSa_2_VDI = YSa_2_NF

        'facteur d'hélice Ybeta (as calcul_conique)
        '------------------------------------------
        If epsilonB <> 0 Then
            If beta < (pi / 6) Then Ybeta = 1 - epsilonB * (beta / (2 * pi / 3))
            If beta >= (pi / 6) Then Ybeta = 1 - (1 / 4) * epsilonB
            ' Ybeta is clamped to at least 0.75. pi/6 is the 30 deg limit.
            If Ybeta <= 3 / 4 Then Ybeta = 3 / 4
        Else
            Ybeta = 1
        End If
        Ybeta_ISO = Ybeta
        Ybeta_NF = Ybeta
        Ybeta_VDI = Ybeta
        YB_1_ISO = 1
        YB_2_ISO = 1
        YDT_ISO = 1

        'facteur de conduite Yepsilon (charge en tête)
        '---------------------------------------------
        ' NF: on the virtual contact ratio; VDI 2736: on the transverse contact ratio.
        If epsilon_an > 0 Then Yepsilon_NF = 0.25 + 0.75 / epsilon_an Else Yepsilon_NF = 1
        If epsilonA > 0 Then Yepsilon_VDI = 0.25 + 0.75 / epsilonA Else Yepsilon_VDI = 1

        'contraintes en pied de dent
        '---------------------------
        ' Only the stress matching the root form is non-zero: the radius root gives DR, the
        ' trochoid and the sharp root give ISO.
        If FormePied1 = "rayon" Then
            sigmaF0_1_ISO = 0
            sigmaF0_1_DR = ((forceTang_1_2 / (largdent1 * module_n)) * YF_1_DR * YSa_1_DR * Ybeta_ISO * YB_1_ISO * YDT_ISO)
        Else
            sigmaF0_1_ISO = ((forceTang_1_2 / (largdent1 * module_n)) * YF_1_ISO * YS_1_ISO * Ybeta_ISO * YB_1_ISO * YDT_ISO)
            sigmaF0_1_DR = 0
        End If
        If FormePied2 = "rayon" Then
            sigmaF0_2_ISO = 0
            sigmaF0_2_DR = ((forceTang_1_2 / (largdent2 * module_n)) * YF_2_DR * YSa_2_DR * Ybeta_ISO * YB_2_ISO * YDT_ISO)
        Else
            sigmaF0_2_ISO = ((forceTang_1_2 / (largdent2 * module_n)) * YF_2_ISO * YS_2_ISO * Ybeta_ISO * YB_2_ISO * YDT_ISO)
            sigmaF0_2_DR = 0
        End If
        sigmaF0_1_NF = (forceTang_1_2 / (largdent1 * module_n)) * YFa_1_NF * YSa_1_NF * Yepsilon_NF * Ybeta_NF
        sigmaF0_2_NF = (forceTang_1_2 / (largdent2 * module_n)) * YFa_2_NF * YSa_2_NF * Yepsilon_NF * Ybeta_NF
        sigmaF0_1_VDI = (forceTang_1_2 / (largdent1 * module_n)) * YFa_1_VDI * YSa_1_VDI * Yepsilon_VDI * Ybeta_VDI
        sigmaF0_2_VDI = (forceTang_1_2 / (largdent2 * module_n)) * YFa_2_VDI * YSa_2_VDI * Yepsilon_VDI * Ybeta_VDI

        'pression de contact (Hertz)
        '---------------------------
        Cpoisson1 = 0.3
        Cpoisson2 = 0.3
        ' Example: E = 210000 for both gives ZE = 191.6.
        If modElast1 > 0 And modElast2 > 0 Then
            ZE = Math.Sqrt(1 / (pi * (((1 - (Cpoisson1 ^ 2)) / (modElast1)) + ((1 - (Cpoisson2 ^ 2)) / modElast2))))
        Else
            ZE = 0
        End If
        ZE_VDI = ZE
        If (alpha_wt1 > 0) Then
            ' At 20° and beta = 0 this is sqrt(2/(sin a * cos a)) = 2.495.
            ZH = Math.Sqrt(2 * Math.Cos(beta_b) * Math.Cos(alpha_wt1) / (((Math.Cos(alpha_t)) ^ 2) * Math.Sin(alpha_wt1)))
        End If
        ZH_VDI = ZH
        If epsilonA > 0 Then
            If (epsilonB < 1) Then
                If ((4 - epsilonA) / 3 * (1 - epsilonB) + epsilonB / epsilonA) >= 0 Then
                    ' With epsilonB = 0 this is sqrt((4 - epsilonA)/3); epsilonA = 1.6 gives 0.894.
                    Zepsilon = Math.Sqrt((4 - epsilonA) / 3 * (1 - epsilonB) + epsilonB / epsilonA)
                End If
            Else
                Zepsilon = Math.Sqrt(1 / epsilonA)
            End If
        End If
        Zepsilon_VDI = Zepsilon
        Zbeta = Math.Sqrt(Math.Cos(beta))
        ' VDI 2736 takes the helix factor of ISO 6336-2:2006, 1/sqrt(cos(beta)).
        Zbeta_VDI = Math.Sqrt(1 / Math.Cos(beta))

        ' Relative curvature at the pitch point, (u+1)/(u*d1) written as 1/d1 + 1/d2: the ring
        ' subtracts its curvature, the rack and the worm thread (straight flanks) have none.
        Select Case type_engrenage
            Case "inter"
                courbure = 1 / dprimitif1 - 1 / dprimitif2
            Case "cremaillere", "roue-vis"
                courbure = 1 / dprimitif2
            Case Else
                courbure = 1 / dprimitif1 + 1 / dprimitif2
        End Select
        If courbure < 0 Then courbure = 0

        'NORME ISO et NF (algorithme de Hertz)
        sigmaH0_NF_ISO = ZH * ZE * Zepsilon * Zbeta * Math.Sqrt((forceTang_1_2 / largdent_min) * courbure)
        'VDI 2736
        sigmaH0_VDI = ZH_VDI * ZE_VDI * Zepsilon_VDI * Zbeta_VDI * Math.Sqrt((forceTang_1_2 / largdent_min) * courbure)

        '******* VDI 2736 : degré de perte, températures, usure, déformation *******
        ' Addendum contact ratios: IB is the part of the path on the tip side of gear 1, AI that
        ' of gear 2.
        pbt = pi * module_t * Math.Cos(alpha_t)
        VDI_epsilon1 = IB / pbt
        VDI_epsilon2 = AI / pbt
        ' Loss factor Hv = pi*(u+1)/(z1*u)*(1 - epsilonA + eps1² + eps2²)/cos(beta_b), with
        ' (u+1)/(z1*u) = 1/z1 + 1/z2; -1/z2 for the ring, 1/z of the pinion for the rack.
        Select Case type_engrenage
            Case "inter"
                courbure = 1 / nbdent1 - 1 / nbdent2
            Case "cremaillere", "roue-vis"
                courbure = 1 / nbdent2
            Case Else
                courbure = 1 / nbdent1 + 1 / nbdent2
        End Select
        VDI_Hv = pi * courbure * (1 - epsilonA + VDI_epsilon1 ^ 2 + VDI_epsilon2 ^ 2) / Math.Cos(beta_b)

        ' Root and flank temperatures (Hachmann-Strickle, VDI 2736-2):
        ' teta = teta_0 + P*mu*136*(u+1)/(z2+5u) * (k*C/(b*z*(v*m)^0.75) + 6.3*RlambdaG/AG) * ED^0.64
        ' with P in kW, v in m/s, b and m in mm, AG in m², C = 17100 at the root and 9000 on
        ' the flank, z the tooth count of the gear considered.
        P_kW = Math.Abs(puissance) / 1000
        vm = Math.Abs(vitTangentielle) * module_n
        If VDI_Ag > 0 Then terme_carter = 6.3 * VDI_RlambdaG / VDI_Ag Else terme_carter = 0
        If vm > 0 And (nbdent2 + 5 * GearRatio_u) > 0 Then
            valeur = P_kW * VDI_phi_dyn * 136 * (GearRatio_u + 1) / (nbdent2 + 5 * GearRatio_u) * VDI_ED ^ 0.64
            VDI_teta_FuB1 = VDI_teta_0 + valeur * (VDI_kteta_FuB * 17100 / (largdent1 * nbdent1 * vm ^ 0.75) + terme_carter)
            VDI_teta_FuB2 = VDI_teta_0 + valeur * (VDI_kteta_FuB * 17100 / (largdent2 * nbdent2 * vm ^ 0.75) + terme_carter)
            VDI_teta_Fla1 = VDI_teta_0 + valeur * (VDI_kteta_Fla * 9000 / (largdent1 * nbdent1 * vm ^ 0.75) + terme_carter)
            VDI_teta_Fla2 = VDI_teta_0 + valeur * (VDI_kteta_Fla * 9000 / (largdent2 * nbdent2 * vm ^ 0.75) + terme_carter)
        Else
            ' No speed: no heating.
            VDI_teta_FuB1 = VDI_teta_0
            VDI_teta_FuB2 = VDI_teta_0
            VDI_teta_Fla1 = VDI_teta_0
            VDI_teta_Fla2 = VDI_teta_0
        End If

        ' Active flank lengths: involute arc (rho_a² - rho_f²)/(2*rb) between the active root and
        ' tip radii; straight flank of the rack / worm thread.
        If cremaillere_vis Then
            VDI_lFf1 = Math.Abs(rActifTete1 - rActifPied1) / Math.Cos(alpha_t)
        Else
            rb = dbase1 / 2
            rho_a = Math.Sqrt(Math.Max(rActifTete1 ^ 2 - rb ^ 2, 0))
            rho_f = Math.Sqrt(Math.Max(rActifPied1 ^ 2 - rb ^ 2, 0))
            If rb > 0 Then VDI_lFf1 = Math.Abs(rho_a ^ 2 - rho_f ^ 2) / (2 * rb) Else VDI_lFf1 = 0
        End If
        rb = dbase2 / 2
        rho_a = Math.Sqrt(Math.Max(rActifTete2 ^ 2 - rb ^ 2, 0))
        rho_f = Math.Sqrt(Math.Max(rActifPied2 ^ 2 - rb ^ 2, 0))
        If rb > 0 Then VDI_lFf2 = Math.Abs(rho_a ^ 2 - rho_f ^ 2) / (2 * rb) Else VDI_lFf2 = 0

        ' Mean wear Wm = T*2pi*NL*Hv*kw/(b*z*lFl), T in N.m and kw in mm³/(N.m) (typed in
        ' 10^-6 mm³/(N.m), as the guideline gives it): the friction work T1*NL1 (= T2*NL2)
        ' shared out over the z teeth of each gear.
        travail = Math.Abs(couple2) / 1000 * 2 * pi * NbCycles2
        If VDI_lFf1 > 0 Then usure_Wm1_VDI = travail * VDI_Hv * kw_VDI * 0.000001 / (largdent1 * nbdent1 * VDI_lFf1) Else usure_Wm1_VDI = 0
        If VDI_lFf2 > 0 Then usure_Wm2_VDI = travail * VDI_Hv * kw_VDI * 0.000001 / (largdent2 * nbdent2 * VDI_lFf2) Else usure_Wm2_VDI = 0

        ' Tooth deflection lambda = 7.5*Ft/(b*cos(beta)) * (1/E1 + 1/E2), to compare with about
        ' 0.07*m for plastic gears.
        If modElast1 > 0 And modElast2 > 0 Then
            lambda_VDI = 7.5 * forceTang_1_2 / (largdent_min * Math.Cos(beta)) * (1 / modElast1 + 1 / modElast2)
        Else
            lambda_VDI = 0
        End If

        ' Flank sliding speed (m/s): worm, resultant of the two peripheral speeds; other types,
        ' the largest sliding speed, at the end of the path of contact (omega1 +/- omega2)*g.
        If type_engrenage = "roue-vis" Then
            Vgs_VDI = Math.Sqrt(vitTangentielle1 ^ 2 + vitTangentielle2 ^ 2)
        Else
            Select Case type_engrenage
                Case "inter"
                    valeur = Math.Abs(VitRotation1 - VitRotation2)
                Case "cremaillere"
                    valeur = Math.Abs(VitRotation2)
                Case Else
                    valeur = Math.Abs(VitRotation1) + Math.Abs(VitRotation2)
            End Select
            Vgs_VDI = valeur * 2 * pi / 60 * Math.Max(AI, IB) / 1000
            ' The same at each tip: tip 1 ends the path at B (IB), tip 2 at A (AI).
            Vga1 = valeur * 2 * pi / 60 * IB / 1000
            Vga2 = valeur * 2 * pi / 60 * AI / 1000
        End If

        '******* roue de vis sans fin : cisaillement et pression (VDI 2736) *******
        If type_engrenage = "roue-vis" Then
            ' Number of wheel teeth sharing the load (roughly): the contact ratio rounded up.
            nb_dents_t_cisaille_roue = -Int(-epsilonG)
            If nb_dents_t_cisaille_roue < 1 Then nb_dents_t_cisaille_roue = 1
            ' Mean shear stress over the root sections (30° tangent chords) of the sheared teeth.
            contrainte_tho_F_VDI = forceTang_1_2 / (nb_dents_t_cisaille_roue * largdent2 * SFn_2_ISO)
            contrainte_tho_F_DR = forceTang_1_2 / (nb_dents_t_cisaille_roue * largdent2 * SFn_2_DR)
            ' Mean Hertzian pressure pi/4*sqrt(Fn*E*/(pi*L*rho)): straight worm flank on the
            ' wheel flank of normal radius (d2/2)*sin(alpha_t)/cos(beta_b) over b2/cos(beta_b).
            If modElast1 > 0 And modElast2 > 0 Then
                E_etoile = 1 / ((1 - Cpoisson1 ^ 2) / modElast1 + (1 - Cpoisson2 ^ 2) / modElast2)
            Else
                E_etoile = 0
            End If
            E_VDI = E_etoile
            rho_n = dprimitif2 / 2 * Math.Sin(alpha_t) / Math.Cos(beta_b)
            Rho_n_VDI = rho_n
            L_contact = largdent2 / Math.Cos(beta_b)
            Fn_VDI = forceTang_1_2 / (Math.Cos(alpha_n) * Math.Cos(beta_b))
            sigmaHm_VDI = pi / 4 * Math.Sqrt(Fn_VDI * E_etoile / (pi * L_contact * rho_n))
            ' Load value C = Ft2/(b2*px), px the axial pitch of the worm.
            pas_x = pi * module_t
            contrainteC_VDI = forceTang_1_2 / (largdent2 * pas_x)
            ' Wheel width and worm thread length over which the other's tip circle reaches inside
            ' this one's tip cylinder (chords of the tip circles at the centre distance): beyond
            ' them the two no longer mesh.
            b_max_VDI = 2 * Math.Sqrt((dtete1 / 2) ^ 2 - (entraxe_w - dtete2 / 2) ^ 2)
            LgTailleeMinVis = 2 * Math.Sqrt((dtete2 / 2) ^ 2 - (entraxe_w - dtete1 / 2) ^ 2)
        Else
            nb_dents_t_cisaille_roue = 0
            contrainte_tho_F_VDI = 0
            contrainte_tho_F_DR = 0
            sigmaHm_VDI = 0
            contrainteC_VDI = 0
        End If

        Exit Sub
L0:
        message = texte_objets(6400)
        MsgBox(message & " error 11", MsgBoxStyle.Critical, titre_logiciel)
    End Sub

    ''' <summary>
    ''' ISO 6336-3 method B for one tooth (the steps of calcul_conique): root chord sFn at the 30°
    ''' tangent, bending arm hFe, load angle alphaFen and root radius rhoF of the trochoid,
    ''' the load at the outer point of single contact, or at the tip when charge_tete is True.
    ''' dan_dn is da - d (twice the addendum), hfP the dedendum of the generating rack.
    ''' </summary>
    Private Sub pied_dent_ISO6336(ByVal zn As Double, ByVal x As Double, ByVal dan_dn As Double, ByVal hfP As Double, _
        ByVal rhofP As Double, ByVal eps_an As Double, ByVal charge_tete As Boolean, _
        ByRef sFn As Double, ByRef hFe As Double, ByRef alphaFen As Double, ByRef rhoF As Double, ByRef teta As Double)
        Const pi As Double = 3.14159265358979
        Dim m As Double, dn As Double, dbn As Double, dan As Double, den As Double
        Dim alpha_en As Double, gamma_e As Double, E As Double, G As Double, H As Double
        Dim f As Double, df As Double, i As Integer

        m = module_n
        dn = m * zn
        dbn = dn * Math.Cos(alpha_n)
        dan = dn + dan_dn
        If charge_tete Then
            den = dan
        Else
            ' Outer point of single contact: one normal base pitch inside the end of the path.
            den = 2 * Math.Sqrt((Math.Sqrt((dan / 2) ^ 2 - (dbn / 2) ^ 2) - pi * m * Math.Cos(alpha_n) * (eps_an - 1)) ^ 2 + (dbn / 2) ^ 2)
        End If
        alpha_en = Math.Acos(dbn / den)
        gamma_e = ((pi / 2) + 2 * Math.Tan(alpha_n) * x) / zn + invalpha_n - (Math.Tan(alpha_en) - alpha_en)
        alphaFen = alpha_en - gamma_e

        E = ((pi / 4) * m) - (hfP * Math.Tan(alpha_n)) - ((1 - Math.Sin(alpha_n)) * (rhofP / Math.Cos(alpha_n)))
        G = (rhofP / m) - (hfP / m) + x
        H = ((2 / zn) * ((pi / 2) - (E / m))) - (pi / 3)

        ' teta = 2G/zn*tan(teta) - H, solved by Newton from pi/6 (calcul_conique steps it by
        ' 0.0001; Newton keeps the accuracy for the rack form, where zn is large).
        teta = pi / 6
        For i = 1 To 50
            f = 2 * G / zn * Math.Tan(teta) - H - teta
            df = 2 * G / (zn * Math.Cos(teta) ^ 2) - 1
            If df = 0 Then Exit For
            teta = teta - f / df
            If Math.Abs(f) < 0.000000000001 Then Exit For
        Next i

        sFn = ((zn * Math.Sin((pi / 3) - teta)) + (Math.Sqrt(3) * (G / Math.Cos(teta) - rhofP / m))) * m
        hFe = 0.5 * ((Math.Cos(gamma_e) - (Math.Sin(gamma_e) * Math.Tan(alphaFen))) * (den / m) - (zn * Math.Cos((pi / 3) - teta)) - ((G / Math.Cos(teta)) - (rhofP / m))) * m
        rhoF = ((rhofP / m) + (2 * (G ^ 2) / ((Math.Cos(teta)) * ((zn * ((Math.Cos(teta)) ^ 2)) - (2 * G))))) * m
    End Sub

    ''' <summary>
    ''' Root chord and bending arm of an external gear with a radius root rf (the "rayon" steps of
    ''' calcul_conique), on the real gear.
    ''' </summary>
    Private Sub pied_dent_DR(ByVal z As Double, ByVal x As Double, ByVal db As Double, ByVal da As Double, _
        ByVal df As Double, ByVal rf As Double, ByVal alphaFen As Double, ByRef sFn As Double, ByRef hFe As Double)
        Const pi As Double = 3.14159265358979

        anglephib = ((1 / z) * (((pi / 2) + 2 * x * Math.Tan(alpha_n))) + invalpha_t)
        angleteta = (pi / 2 - anglephib)
        rbase = db / 2
        rtete = da / 2
        rpied = df / 2
        ' The fillet centre sits either inside the base circle or on the involute side.
        If ((rpied + rf) < rbase) Then
            alphapied = Math.Asin(rf / (rpied + rf))
            tetapied = angleteta - alphapied
            X4 = (rpied + rf) * Math.Cos(tetapied)
            Y4 = (rpied + rf) * Math.Sin(tetapied)
        Else
            anglePhi2 = Math.Acos(rbase / (rpied + rf))
            longa = (rpied + rf) * Math.Sin(anglePhi2)
            longb = longa - rf
            anglePhi1 = Math.Atan(longb / rbase)
            long_P0_P3 = longb / Math.Sin(anglePhi1)
            anglePhi = Math.Acos(rbase / long_P0_P3)
            invPhi = Math.Tan(anglePhi) - anglePhi
            angleteta = pi / 2 - anglephib + invPhi
            deltaPhi = anglePhi2 - anglePhi1
            X4 = ((rpied + rf) * Math.Cos((angleteta - deltaPhi)))
            Y4 = ((rpied + rf) * Math.Sin((angleteta - deltaPhi)))
        End If
        sFn = 2 * (X4 - rf * (Math.Cos(pi / 6))) * (Math.Cos(beta))
        hFe = ((rbase) / Math.Cos(alphaFen)) - (Y4 - rf * Math.Sin(pi / 6))
    End Sub

    ''' <summary>Form factor YF = 6*(hFe/m)*cos(alphaFen) / ((sFn/m)²*cos(alpha_n)).</summary>
    Private Function F_YF_ISO(ByVal hFe As Double, ByVal sFn As Double, ByVal alphaFen As Double) As Double
        If sFn = 0 Then Return 0
        Return (6 * (hFe / module_n) * Math.Cos(alphaFen)) / (((sFn / module_n) ^ 2) * Math.Cos(alpha_n))
    End Function

    ''' <summary>
    ''' Stress correction YS = (1.2 + 0.13*L) * qs^(1/(1.21 + 2.3/L)), L = sFn/hFe and
    ''' qs = sFn/(2*rhoF).
    ''' </summary>
    Private Function F_YS_ISO(ByVal sFn As Double, ByVal hFe As Double, ByVal rhoF As Double) As Double
        Dim L As Double, qs As Double
        If hFe = 0 Or rhoF <= 0 Then Return 0
        L = sFn / hFe
        qs = sFn / (2 * rhoF)
        Return ((1.2 + (0.13 * L)) * (qs ^ (1 / (1.21 + (2.3 / L)))))
    End Function

End Module
