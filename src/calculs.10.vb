Option Strict Off
Option Explicit On

Imports System.Math
Partial Module calculs

    ''' <summary>
    ''' Epicyclic train (type epicycloidal), called by calcul_exter_inter_crem_vis once the
    ''' sun (element 1) / planet (element 2) pair has been computed as an external pair. It adds
    ''' the ring (element 3, internal teeth), the planet/ring mesh, the assembly condition, the
    ''' ratio, efficiency, speeds, turns, cycles and torques of sun, planet, ring and carrier
    ''' (the carrier is member 4 of the speed/torque boxes, code 2 of the element choice) and the
    ''' root and contact stresses of the planet/ring mesh.
    ''' The ring uses the internal-gear convention of frm3_roue: da3 = d3 - 2m(ha3 - x3),
    ''' df3 = d3 + 2m(hf3 + x3), sn3 = m(pi/2 - 2 x3 tan alpha_n).
    ''' </summary>
    Public Sub calcul_epicycloidal()
        Const pi As Double = 3.14159265358979
        On Error GoTo L0

        Dim nsat As Double
        Dim mt, at, bb, inv_at, inv_an, tan_an As Double
        Dim d1, d2, db1, db2, zv2 As Double
        Dim fD3, fE3, fP3 As Double
        Dim beta_b3_M, invalpha_t3_M As Double
        Dim a0_23, a0_12, aw, alpha_w12, pbt As Double
        Dim alpha_a2e, alpha_a3e, alpha_a1e As Double
        Dim AI12, IB12, X12, X23, eta12, eta23, eta0 As Double
        Dim rho2A, rho3A, rho2E, rho3E As Double
        Dim rff2, rff3 As Double
        Dim dw2, dw3, sw2, sw3 As Double
        Dim w1, w3, w4, w2r, w_in, w_out As Double
        Dim k As Double
        Dim c_sortie, c_fixe As Double
        Dim valeur_pige, gamma_c, alpha_cc, d_cc As Double

        '*************************************
        'valeurs par défaut
        '*************************************
        If module_n = 0 Then module_n = 0.1
        If alpha_n = 0 Then alpha_n = 0.0001
        If nbdent1 = 0 Then nbdent1 = 1
        If nbdent2 = 0 Then nbdent2 = 1
        If nbdent3 = 0 Then nbdent3 = 1
        If largdent2 = 0 Then largdent2 = 0.1
        If largdent3 = 0 Then largdent3 = 0.1
        ' The planet count divides the loads; a missing count is taken as one planet.
        nsat = NbSatellites
        If nsat < 1 Then nsat = 1

        '*************************************
        'géométrie de la couronne (élément 3)
        '*************************************
        tan_an = Tan(alpha_n)
        at = Atan(tan_an / Cos(beta))
        mt = module_n / Cos(beta)
        bb = Atan(Tan(beta) * Cos(at))
        inv_at = Tan(at) - at
        inv_an = tan_an - alpha_n

        dprimitif3 = mt * nbdent3
        dbase3 = dprimitif3 * Cos(at)
        d1 = mt * nbdent1
        d2 = mt * nbdent2
        db1 = d1 * Cos(at)
        db2 = d2 * Cos(at)

        ' Addendum and dedendum factors of the ring, as the boxes of frm3_roue hold them.
        ha3 = (dprimitif3 - dtete3) / (2 * module_n) + deport3
        hf3 = (dpied3 - dprimitif3) / (2 * module_n) - deport3

        Zvirtuel3 = nbdent3 / (Cos(bb) ^ 2 * Cos(beta))
        zv2 = nbdent2 / (Cos(bb) ^ 2 * Cos(beta))

        ' Span over k3 tooth spaces: the space of the ring is the tooth of an external gear with
        ' the same shift, so the external span formula applies unchanged (frm3_roue solves the
        ' shift from Wk with the same formula).
        Phi3 = nbdent3 * inv_at - pi / 2 + 2 * deport3 * tan_an
        k3_t = Int((Zvirtuel3 * tan_an - Phi3) / pi) + 1
        wkn3 = module_n * Cos(alpha_n) * (pi * (k3_t - 1 / 2) + nbdent3 * inv_at + 2 * deport3 * tan_an)
        wkt3 = wkn3 / Cos(bb)

        'epaisseur dent (denture intérieure : le déport positif amincit la dent)
        sn3 = module_n * pi / 2 - 2 * module_n * deport3 * tan_an
        st3 = sn3 / Cos(beta)

        'epaisseur dent à la tête (le cercle de tête est à l'intérieur du primitif)
        If (dtete3 = 0) Or (dbase3 > dtete3) Then
            sta3 = 0
        Else
            alpha_a3 = Acos(dbase3 / dtete3)
            invalpha_a3 = Tan(alpha_a3) - alpha_a3
            sta3 = dtete3 * (st3 / dprimitif3 - inv_at + invalpha_a3)
        End If

        If beta <> 0 Then
            pasHelice3 = pi * dprimitif3 / Tan(beta)
        Else
            pasHelice3 = 0
        End If

        ' Pin diameter touching at the shifted pitch circle: valeur_pige = -1 gives the half
        ' angle of the ring's tooth space, (pi/2 + 2 x3 tan alpha_n) / z3.
        valeur_pige = -1
        d_cc = module_n * nbdent3 / Cos(beta) + 2 * deport3 * module_n
        alpha_cc = Acos((module_n * nbdent3 * Cos(at)) / (Cos(beta) * d_cc))
        gamma_c = 1 / (2 * nbdent3) * (pi - 4 * valeur_pige * deport3 * tan_an) + valeur_pige * (inv_an - inv_at)
        Dpige3_t = d_cc * Sin(gamma_c) * Cos(beta) / Cos(alpha_cc + valeur_pige * gamma_c)

        '*************************************
        'valeurs moule de la couronne (retraits et corrections)
        '*************************************
        ' Local factors: the retraits stay in percent in the globals, so a repeated call (the
        ' tolerance study calls the kernel many times) gives the same result.
        fD3 = retraitD3 / 100 + 1
        fE3 = retraitE3 / 100 + 1
        fP3 = retraitP3 / 100 + 1
        module_t3_M = mt * fD3
        pasHelice3_M = pasHelice3 * fP3
        dprimitif3_M = module_t3_M * nbdent3
        If pasHelice3_M > 0 Then beta3_M = Atan(pi * dprimitif3_M / pasHelice3_M)
        If pasHelice3_M = 0 Then beta3_M = 0
        module_n3_M = module_t3_M * Cos(beta3_M)
        alpha_t3_M = Atan(tan_an / Cos(beta3_M))
        beta_b3_M = Atan(Tan(beta3_M) * Cos(alpha_t3_M))
        wkn3_M = (wkn3 + Cor_wk3) * fE3
        wkt3_M = wkn3_M / Cos(beta_b3_M)
        invalpha_t3_M = Tan(alpha_t3_M) - alpha_t3_M
        If (2 * module_n3_M * Sin(alpha_n)) > 0 Then
            deport3_M = (wkn3_M - ((k3_t - 1 / 2) * pi + nbdent3 * invalpha_t3_M) * module_n3_M * Cos(alpha_n)) / (2 * module_n3_M * Sin(alpha_n))
        End If
        sn3_M = module_n3_M * pi / 2 - 2 * module_n3_M * deport3_M * tan_an
        st3_M = sn3_M / Cos(beta3_M)
        dtete3_M = (dtete3 + Cor_dtete3) * fD3
        dpied3_M = (dpied3 + Cor_dpied3) * fD3
        dbase3_M = dprimitif3_M * Cos(alpha_t3_M)

        '*************************************
        'engrènement satellite / couronne
        '*************************************
        ' The carrier sets the same centre distance entraxe_w for both meshes.
        aw = entraxe_w
        a0_23 = (dprimitif3 - d2) / 2
        ' Zero-backlash distance as the sun/planet one: inv(alpha_wt) = inv(alpha_t) + 2 tan(alpha_n)
        ' (x3 - x2) / (z3 - z2) (F_involute would not end on the infinite value of z3 = z2).
        If nbdent3 = nbdent2 Then entraxe_min_couronne = 0 Else entraxe_min_couronne = a0_23 * Cos(at) / Cos(F_involute(inv_at + 2 * tan_an * (deport3 - deport2) / (nbdent3 - nbdent2)))
        If aw > 0 And Abs(a0_23 * Cos(at) / aw) <= 1 Then
            alpha_wt1_epic = Acos(a0_23 * Cos(at) / aw)
        Else
            alpha_wt1_epic = at
        End If
        pbt = pi * mt * Cos(at)

        ' Path of contact from the pitch point: AI_epic toward the tangency points (ring tip
        ' side), IB_epic away from them (planet tip side). IT1_epic and IT2_epic run from the
        ' pitch point to the base-circle tangency points of planet and ring.
        IT1_epic = db2 / 2 * Tan(alpha_wt1_epic)
        IT2_epic = dbase3 / 2 * Tan(alpha_wt1_epic)
        ' Ring centre to the planet's tangency point T1, which the ring's tip radius must exceed.
        valeurO3T1 = Sqrt((dbase3 / 2) ^ 2 + (IT2_epic - IT1_epic) ^ 2)
        If dtete2 > db2 And dtete3 > dbase3 Then
            alpha_a2e = Acos(db2 / dtete2)
            alpha_a3e = Acos(dbase3 / dtete3)
            AI_epic = dbase3 / 2 * (Tan(alpha_wt1_epic) - Tan(alpha_a3e))
            IB_epic = db2 / 2 * (Tan(alpha_a2e) - Tan(alpha_wt1_epic))

            ' The ring tip must not reach past the planet's base tangency point.
            If AI_epic < IT1_epic Then interference_epic = "NON"
            If AI_epic > IT1_epic Then interference_epic = "OUI"

            epsilonA_epic = (AI_epic + IB_epic) / pbt

            ' Radii of curvature at A (planet root, ring tip) and E (planet tip, ring root).
            rho2A = IT1_epic - AI_epic
            rho3A = IT2_epic - AI_epic
            rho2E = IT1_epic + IB_epic
            rho3E = IT2_epic + IB_epic
            ' Specific sliding as calcul_conique writes it, with the planet/ring speed ratio
            ' z2/z3 (both turn the same way relative to the carrier).
            If rho2A <> 0 Then gs1_epic = ((nbdent2 / nbdent3) * rho3A - rho2A) / rho2A
            If rho3E <> 0 Then gs2_epic = (rho2E - (nbdent2 / nbdent3) * rho3E) / ((nbdent2 / nbdent3) * rho3E)

            rActifPied3_1 = Sqrt((db2 / 2) ^ 2 + rho2A ^ 2)
            rActifPied3_2 = Sqrt((dbase3 / 2) ^ 2 + rho3E ^ 2)
            rActifTete3 = dtete3 / 2
        Else
            AI_epic = 0
            IB_epic = 0
            epsilonA_epic = 0
            rActifPied3_1 = 0
            rActifPied3_2 = 0
            rActifTete3 = 0
            interference_epic = "    "
        End If

        epsilonB_epic = 0
        If beta <> 0 Then
            If largdent2 <= largdent3 Then
                epsilonB_epic = largdent2 * Abs(Sin(beta)) / (pi * module_n)
            Else
                epsilonB_epic = largdent3 * Abs(Sin(beta)) / (pi * module_n)
            End If
        End If
        epsilonG_epic = epsilonA_epic + epsilonB_epic

        ' Form radius of the planet (end of the involute above the fillet), as the radius
        ' fillet geometry of calcul_conique, and of the ring (rack approximation outward).
        If (dpied2 / 2 + rf2) >= db2 / 2 Then
            anglePhi2 = Acos((db2 / 2) / (dpied2 / 2 + rf2))
            rff2 = Sqrt((db2 / 2) ^ 2 + ((dpied2 / 2 + rf2) * Sin(anglePhi2) - rf2) ^ 2)
        Else
            rff2 = db2 / 2
        End If
        rff3 = dpied3 / 2 - rf3 * (1 - Sin(at))
        If rActifPied3_1 > 0 Then jeu_rActifPied3_1 = rActifPied3_1 - rff2 Else jeu_rActifPied3_1 = 0
        If rActifPied3_2 > 0 Then jeu_rActifPied3_2 = rff3 - rActifPied3_2 Else jeu_rActifPied3_2 = 0

        'jeux en fond de dent : planet root / ring tip, ring root / planet tip
        If (dpied2 <> 0) And (dpied3 <> 0) Then
            jeu_fondDent3_1 = dtete3 / 2 - (aw + dpied2 / 2)
            jeu_fondDent3_2 = dpied3 / 2 - (aw + dtete2 / 2)
        Else
            jeu_fondDent3_1 = 0
            jeu_fondDent3_2 = 0
        End If

        ' Circumferential backlash on the working circles: the working pitch minus the planet
        ' and ring tooth thicknesses there.
        If nbdent3 > nbdent2 Then
            dw2 = 2 * aw * nbdent2 / (nbdent3 - nbdent2)
            dw3 = 2 * aw * nbdent3 / (nbdent3 - nbdent2)
            sw2 = dw2 * ((module_n * pi / 2 + 2 * module_n * deport2 * tan_an) / Cos(beta) / d2 + inv_at - (Tan(alpha_wt1_epic) - alpha_wt1_epic))
            sw3 = dw3 * (st3 / dprimitif3 - inv_at + (Tan(alpha_wt1_epic) - alpha_wt1_epic))
            jeu_battement_epic = pi * dw2 / nbdent2 - sw2 - sw3
            angle_battement3 = jeu_battement_epic / (dw3 / 2)
        End If

        '*************************************
        'condition de montage
        '*************************************
        ' Equally spaced planets fit only if (z1 + z3) / number of planets is a whole number.
        ' Example: 14 + 54 = 68 teeth give 17 with 4 planets (OK) and 22.67 with 3 (Not OK).
        If (nbdent1 + nbdent3) / nsat - Int((nbdent1 + nbdent3) / nsat) = 0 Then
            montage_OK = "OK"
        Else
            montage_OK = "Not OK"
        End If

        '*************************************
        'rendement des engrènements
        '*************************************
        ' Same expression as calcul_conique: 1 - friction * X * (1/r1 +- 1/r2), minus for the
        ' internal mesh. eta0 is the efficiency of the train with the carrier held.
        a0_12 = (d1 + d2) / 2
        If aw > 0 And Abs(a0_12 * Cos(at) / aw) <= 1 Then
            alpha_w12 = Acos(a0_12 * Cos(at) / aw)
        Else
            alpha_w12 = at
        End If
        eta12 = 1
        If dtete1 > db1 And dtete2 > db2 Then
            alpha_a1e = Acos(db1 / dtete1)
            alpha_a2e = Acos(db2 / dtete2)
            AI12 = db2 / 2 * (Tan(alpha_a2e) - Tan(alpha_w12))
            IB12 = db1 / 2 * (Tan(alpha_a1e) - Tan(alpha_w12))
            If (AI12 + IB12) > 0 Then
                X12 = (AI12 ^ 2 + IB12 ^ 2) / (2 * (AI12 + IB12) * Cos(at))
                eta12 = 1 - phi_dyn * X12 * (1 / (d1 / 2) + 1 / (d2 / 2))
            End If
        End If
        eta23 = 1
        If (AI_epic + IB_epic) > 0 Then
            X23 = (AI_epic ^ 2 + IB_epic ^ 2) / (2 * (AI_epic + IB_epic) * Cos(at))
            eta23 = 1 - phi_dyn * X23 * (1 / (d2 / 2) - 1 / (dprimitif3 / 2))
        End If
        eta0 = eta12 * eta23

        '*************************************
        'cinématique (formule de Willis)
        '*************************************
        ' Codes: 1 sun, 2 carrier, 3 ring. With k = z3/z1 and the carrier held, the sun turns
        ' -k times the ring: w1 - w4 = -k (w3 - w4). Speeds are worked out for a unit input
        ' speed and scaled afterwards; the planet speed is taken relative to the carrier.
        k = nbdent3 / nbdent1
        Select Case element_fixe_epicycloidal
            Case 1
                w1 = 0
                Select Case element_moteur_epicycloidal
                    Case 2
                        w4 = 1
                        w3 = (1 + k) / k
                        w_out = w3
                        rendement_epic = (1 + 1 / k) / (1 + 1 / (k * eta0))
                    Case 3
                        w3 = 1
                        w4 = k / (1 + k)
                        w_out = w4
                        rendement_epic = (1 + eta0 / k) / (1 + 1 / k)
                End Select
            Case 2
                w4 = 0
                Select Case element_moteur_epicycloidal
                    Case 1
                        w1 = 1
                        w3 = -1 / k
                        w_out = w3
                        rendement_epic = eta0
                    Case 3
                        w3 = 1
                        w1 = -k
                        w_out = w1
                        rendement_epic = eta0
                End Select
            Case 3
                w3 = 0
                Select Case element_moteur_epicycloidal
                    Case 1
                        w1 = 1
                        w4 = 1 / (1 + k)
                        w_out = w4
                        rendement_epic = (1 + eta0 * k) / (1 + k)
                    Case 2
                        w4 = 1
                        w1 = 1 + k
                        w_out = w1
                        rendement_epic = (1 + k) / (1 + k / eta0)
                End Select
        End Select
        w_in = 1
        w2r = -(nbdent1 / nbdent2) * (w1 - w4)
        ' Ratio input speed / output speed, as the train table uses it (output = input / ratio).
        If w_out <> 0 Then GearRatio_u_epic = Abs(w_in / w_out)

        VitRotation1 = Abs(w1) * W_entree
        VitRotation2 = Abs(w2r) * W_entree
        VitRotation3 = Abs(w3) * W_entree
        VitRotation4 = Abs(w4) * W_entree

        NbTours1 = Abs(w1) * Nb_Tours_entree
        NbTours2 = Abs(w2r) * Nb_Tours_entree
        NbTours3 = Abs(w3) * Nb_Tours_entree
        NbTours4 = Abs(w4) * Nb_Tours_entree

        ' Sun and ring teeth are loaded once per planet at each turn relative to the carrier;
        ' a planet tooth meshes twice per relative turn (sun and ring, alternate flanks).
        NbCycles1 = Abs(w1 - w4) * Nb_Tours_entree * nsat
        NbCycles2 = NbTours2 * 2
        NbCycles3 = Abs(w3 - w4) * Nb_Tours_entree * nsat
        NbCycles4 = NbTours4

        'couples : entrée, sortie (avec rendement si demandé) et réaction de l'élément fixe
        c_sortie = C_entree * GearRatio_u_epic
        If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then c_sortie = c_sortie * rendement_epic
        ' The carrier torque balances the sun and ring torques: held carrier, it takes their sum;
        ' otherwise the held member takes the difference.
        If element_fixe_epicycloidal = 2 Then
            c_fixe = C_entree + c_sortie
        Else
            c_fixe = Abs(C_entree - c_sortie)
        End If
        couple1 = 0
        couple2 = 0
        couple3 = 0
        couple4 = 0
        Select Case element_moteur_epicycloidal
            Case 1 : couple1 = C_entree
            Case 2 : couple4 = C_entree
            Case 3 : couple3 = C_entree
        End Select
        Select Case 6 - element_fixe_epicycloidal - element_moteur_epicycloidal
            Case 1 : couple1 = c_sortie
            Case 2 : couple4 = c_sortie
            Case 3 : couple3 = c_sortie
        End Select
        Select Case element_fixe_epicycloidal
            Case 1 : couple1 = c_fixe
            Case 2 : couple4 = c_fixe
            Case 3 : couple3 = c_fixe
        End Select

        ' Tangential forces per planet on the pitch circles of sun and ring.
        If d1 > 0 Then forceTang_1_2 = couple1 / (nsat * d1 / 2)
        If dprimitif3 > 0 Then forceTang_2_3 = couple3 / (nsat * dprimitif3 / 2)
        ' Pitch-line speed of the meshes (relative to the carrier) and input power.
        vitTangentielle = pi * d1 * Abs(w1 - w4) * W_entree / 60000
        puissance = 2 * pi * W_entree * C_entree / 60000

        '*************************************
        'contraintes de l'engrènement satellite / couronne
        '*************************************
        Dim YF2_ISO, YS2_ISO, YF2_DR, YS2_DR, YFa2_NF, YSa2_NF As Double
        Dim YF3, YS3, YFa3_NF, YSa3_NF As Double
        Dim Yeps_NF, b_min, u23 As Double

        If epsilonB_epic <> 0 Then
            If beta < (pi / 6) Then Ybeta_epi = 1 - epsilonB_epic * (beta / (2 * pi / 3))
            If beta >= (pi / 6) Then Ybeta_epi = 1 - (1 / 4) * epsilonB_epic
            If Ybeta_epi <= 3 / 4 Then Ybeta_epi = 3 / 4
        Else
            Ybeta_epi = 1
        End If
        Ybeta_ISO_epi = Ybeta_epi
        If epsilonA_epic > 0 Then Yeps_NF = 0.25 + 0.75 * Cos(bb) ^ 2 / epsilonA_epic Else Yeps_NF = 1

        ' Planet tooth (external) in the ring mesh.
        facteurs_pied_externe_epi(nbdent2, zv2, deport2, d2, dtete2, dpied2, rf2, FormePied2, epsilonA_epic, bb, _
                                  YF2_ISO, YS2_ISO, YF2_DR, YS2_DR, YFa2_NF, YSa2_NF)
        YF_2_ISO_epi = YF2_ISO
        YS_2_ISO_epi = YS2_ISO
        YF_2_DR_epi = YF2_DR
        YSa_2_DR_epi = YS2_DR
        If FormePied2 = "trocoide" Then
            sigmaF0_2epi_ISO = (forceTang_2_3 / (largdent2 * module_n)) * YF2_ISO * YS2_ISO * Ybeta_ISO_epi
            sigmaF0_2epi_DR = 0
        End If
        If FormePied2 = "rayon" Then
            sigmaF0_2epi_ISO = 0
            sigmaF0_2epi_DR = (forceTang_2_3 / (largdent2 * module_n)) * YF2_DR * YS2_DR * Ybeta_ISO_epi
        End If
        sigmaF0_2epi_NF = (forceTang_2_3 / (largdent2 * module_n)) * YFa2_NF * YSa2_NF * Yeps_NF * Ybeta_epi

        ' Ring tooth (internal): the tooth is taken as a rack tooth of the ring's own
        ' proportions (ISO 6336-3 for internal gears), root at the 30 degree tangent.
        facteurs_pied_couronne_epi(YF3, YS3, YFa3_NF, YSa3_NF)
        YF_3_ISO = YF3
        YS_3_ISO = YS3
        YF_3_DR = YF3
        YSa_3_DR = YS3
        If FormePied3 = "trocoide" Then
            sigmaF0_3epi_ISO = (forceTang_2_3 / (largdent3 * module_n)) * YF3 * YS3 * Ybeta_ISO_epi
            sigmaF0_3epi_DR = 0
        End If
        If FormePied3 = "rayon" Then
            sigmaF0_3epi_ISO = 0
            sigmaF0_3epi_DR = (forceTang_2_3 / (largdent3 * module_n)) * YF3 * YS3 * Ybeta_ISO_epi
        End If
        sigmaF0_3epi_NF = (forceTang_2_3 / (largdent3 * module_n)) * YFa3_NF * YSa3_NF * Yeps_NF * Ybeta_epi

        ' Contact stress of the internal mesh: (u - 1) / u with u = z3 / z2.
        Cpoisson2 = 0.3
        Cpoisson3 = 0.3
        If modElast2 > 0 And modElast3 > 0 Then
            ZE_epi = Sqrt(1 / (pi * (((1 - Cpoisson2 ^ 2) / modElast2) + ((1 - Cpoisson3 ^ 2) / modElast3))))
        End If
        If alpha_wt1_epic > 0 Then
            ZH_epi = Sqrt(2 * Cos(bb) * Cos(alpha_wt1_epic) / ((Cos(at) ^ 2) * Sin(alpha_wt1_epic)))
        End If
        If epsilonA_epic > 0 Then
            If epsilonB_epic < 1 Then
                If ((4 - epsilonA_epic) / 3 * (1 - epsilonB_epic) + epsilonB_epic / epsilonA_epic) >= 0 Then
                    Zepsilon_epi = Sqrt((4 - epsilonA_epic) / 3 * (1 - epsilonB_epic) + epsilonB_epic / epsilonA_epic)
                End If
            Else
                Zepsilon_epi = Sqrt(1 / epsilonA_epic)
            End If
        End If
        If largdent2 <= largdent3 Then b_min = largdent2 Else b_min = largdent3
        u23 = nbdent3 / nbdent2
        If u23 > 1 And forceTang_2_3 >= 0 Then
            sigmaH0_NF_ISO_epi = ZH_epi * ZE_epi * Zepsilon_epi * Sqrt(Cos(beta)) * Sqrt((forceTang_2_3 / (b_min * d2)) * ((u23 - 1) / u23))
        Else
            sigmaH0_NF_ISO_epi = 0
        End If

        Exit Sub
L0:
        message = texte_objets(6400)
        MsgBox(message & " error 80", MsgBoxStyle.Critical, titre_logiciel)
    End Sub

    ''' <summary>
    ''' Root form and stress-concentration factors of an external tooth, through the ISO 6336-3
    ''' routines of the strength part (calculs.8.vb): ISO trochoid (load at the outer point of
    ''' single contact), radius root (DR) and load at the tip (NF: YFa, YSa on the same 30 degree
    ''' section).
    ''' </summary>
    Private Sub facteurs_pied_externe_epi(ByVal z As Double, ByVal zv As Double, ByVal x As Double, _
                                          ByVal d As Double, ByVal da As Double, ByVal df As Double, _
                                          ByVal rf As Double, ByVal forme As String, _
                                          ByVal epsA As Double, ByVal bb As Double, _
                                          ByRef YF_ISO As Double, ByRef YS_ISO As Double, _
                                          ByRef YF_DR As Double, ByRef YS_DR As Double, _
                                          ByRef YFa_NF As Double, ByRef YSa_NF As Double)
        Dim hfP, eps_an, db, teta As Double
        Dim SFn, hFe, alpha_Fen, rhoF_troc, SFa, hFa, alpha_Fa, rhoF_a As Double
        Dim SFn_DR, hFe_DR, hFa_DR, rhoF As Double

        hfP = (d + 2 * x * module_n - df) / 2
        eps_an = epsA / Cos(bb) ^ 2
        db = d * Cos(Atan(Tan(alpha_n) / Cos(beta)))

        'profil trochoïde : section à 30 degrés, charge au point extérieur puis en tête
        pied_dent_ISO6336(zv, x, da - d, hfP, rf, eps_an, False, SFn, hFe, alpha_Fen, rhoF_troc, teta)
        pied_dent_ISO6336(zv, x, da - d, hfP, rf, eps_an, True, SFa, hFa, alpha_Fa, rhoF_a, teta)

        rhoF = rhoF_troc
        If forme = "rayon" Then rhoF = rf
        If forme = "vif" Then rhoF = 0.01

        YF_ISO = F_YF_ISO(hFe, SFn, alpha_Fen)
        YS_ISO = F_YS_ISO(SFn, hFe, rhoF)

        'profil à rayon de pied (DR)
        pied_dent_DR(z, x, db, da, df, rf, alpha_Fen, SFn_DR, hFe_DR)
        pied_dent_DR(z, x, db, da, df, rf, alpha_Fa, SFn_DR, hFa_DR)
        YF_DR = F_YF_ISO(hFe_DR, SFn_DR, alpha_Fen)
        YS_DR = F_YS_ISO(SFn_DR, hFe_DR, rhoF)

        'charge en tête (NF) sur la section du profil de pied choisi
        If forme = "rayon" Then
            YFa_NF = F_YF_ISO(hFa_DR, SFn_DR, alpha_Fa)
            YSa_NF = F_YS_ISO(SFn_DR, hFa_DR, rhoF)
        Else
            YFa_NF = F_YF_ISO(hFa, SFa, alpha_Fa)
            YSa_NF = F_YS_ISO(SFa, hFa, rhoF)
        End If
    End Sub

    ''' <summary>
    ''' Root factors of the ring tooth, taken as a rack tooth with straight flanks at alpha_n,
    ''' the thickness sn3 on the reference circle, the dedendum (df3 - d3)/2 and the root
    ''' radius rf3. The 30 degree tangent of the fillet gives the critical section:
    ''' sFn = sn3 + 2 (hf - rf) tan alpha_n + 2 rf / cos alpha_n - sqrt(3) rf.
    ''' Load at the outer point of single contact of the ring (ISO/DR) or at the ring tip (NF).
    ''' </summary>
    Private Sub facteurs_pied_couronne_epi(ByRef YF As Double, ByRef YS As Double, _
                                           ByRef YFa_NF As Double, ByRef YSa_NF As Double)
        Const pi As Double = 3.14159265358979
        Dim mn, an, at, hf, rho, SFn, y30, ye, ya, we, wa, hFe, hFa, te, re, pbt As Double

        mn = module_n
        an = alpha_n
        at = Atan(Tan(an) / Cos(beta))
        pbt = pi * mn / Cos(beta) * Cos(at)
        rho = rf3
        If FormePied3 = "vif" Then rho = 0.01
        hf = (dpied3 - dprimitif3) / 2
        SFn = sn3 + 2 * (hf - rho) * Tan(an) + 2 * rho / Cos(an) - Sqrt(3) * rho
        ' Depths are measured from the reference circle toward the ring's root.
        y30 = (hf - rho) + rho * Sin(pi / 6)
        ' Outer point of single contact: (epsilonA - 1) base pitches from the ring tip point.
        te = Sqrt(Abs((dtete3 / 2) ^ 2 - (dbase3 / 2) ^ 2)) + (epsilonA_epic - 1) * pbt
        re = Sqrt((dbase3 / 2) ^ 2 + te ^ 2)
        ye = re - dprimitif3 / 2
        ya = dtete3 / 2 - dprimitif3 / 2
        we = sn3 / 2 + ye * Tan(an)
        wa = sn3 / 2 + ya * Tan(an)
        hFe = y30 - ye - we * Tan(an)
        hFa = y30 - ya - wa * Tan(an)
        YF = F_YF_ISO(hFe, SFn, an)
        YS = F_YS_ISO(SFn, hFe, rho)
        YFa_NF = F_YF_ISO(hFa, SFn, an)
        YSa_NF = F_YS_ISO(SFn, hFa, rho)
    End Sub

End Module
