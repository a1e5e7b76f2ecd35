' Computes the full geometry of a two-gear set from module-level fields of calculs and writes
' every result back into those fields, so callers read outputs rather than return values.
' calcul_gauche runs in a fixed order: it fills in zero defaults, then works out angles,
' diameters, span and thickness values, contact and interference figures, efficiency, and
' shrinkage-corrected dimensions. It then calls calcul_evolution_dimensions and computes over-pin
' values before handing off to frm_tracage.tracage_profil_denture. calcul_evolution_dimensions
' uses only temperatures, expansion inputs and the two tooth counts, so it must run after the
' tooth-count defaults are set.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module calculs

    ''' <summary>
    ''' Gear 1 and gear 2 values are computed side by side. All angles are in radians because every
    ''' trigonometric call goes through System.Math. Later steps read values that earlier steps
    ''' produced, so the statement order matters.
    ''' </summary>
    Sub calcul_gauche()
        Const pi As Double = 3.14159265358979
        ' Any runtime error, including one raised inside calcul_evolution_dimensions or the
        ' drawing call, jumps to L0. Fields assigned before the error keep their new values.
        On Error GoTo L0

        'valeur par défaut

        If module_n = 0 Then module_n = 0.1
        ' Together with the module default above, these lines replace only an exact zero with a
        ' small value, so later divisions by module_n, nbdent2, nbdent1 + nbdent2 or Sin(alpha_n)
        ' do not divide by zero. Negative inputs pass through unchanged.
        If alpha_n = 0 Then alpha_n = 0.0001
        If nbdent1 = 0 Then nbdent1 = 1
        If nbdent2 = 0 Then nbdent2 = 1
        If largdent1 = 0 Then largdent1 = 0.1
        If largdent2 = 0 Then largdent2 = 0.1

        'angle d'hélice pour le premier module
        '-------------------------------------
        If sensHelice1 = sensHeliceDroite And _
            sensHelice2 = sensHeliceDroite Then
            ' The hand of each helix signs its angle: right counts as +beta and left as -beta. For
            ' example, 15° right with 15° left gives sigma = 0. If the hand fields match none of
            ' the four pairs, sigma keeps its previous value.
            sigma = beta1 + beta2
        End If
        If sensHelice1 = sensHeliceGauche And _
            sensHelice2 = sensHeliceDroite Then
            sigma = -beta1 + beta2
        End If
        If sensHelice1 = sensHeliceDroite And _
           sensHelice2 = sensHeliceGauche Then
            sigma = beta1 - beta2
        End If
        If sensHelice1 = sensHeliceGauche And _
           sensHelice2 = sensHeliceGauche Then
            sigma = -beta1 - beta2
        End If

        'angle de pression en roulement
        '------------------------------
        alpha_t1 = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta1))

        ' tan(alpha_t) = tan(alpha_n) / cos(beta). With alpha_n = 20° and beta = 0, alpha_t stays
        ' 20°, and a helix angle enlarges it.
        alpha_t2 = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta2))

        'angle d'hélice de base pour le second module
        '--------------------------------------------
        beta_b1 = Math.Atan(Math.Tan(beta1) * Math.Cos(alpha_t1))
        beta_b2 = Math.Atan(Math.Tan(beta2) * Math.Cos(alpha_t2))

        'diamètre primitif
        '---------------------
        dprimitif1 = module_n * nbdent1 / Math.Cos(beta1)
        ' d = module_n * z / cos(beta). For example, module 1 with 20 teeth and no helix gives 20.
        dprimitif2 = module_n * nbdent2 / Math.Cos(beta2)
        ' Addendum and dedendum factors the boxes hold, as the kernel sets them.
        ha1 = (dtete1 - dprimitif1) / (2 * module_n) - deport1
        ' With dtete1 = 22, dprimitif1 = 20, module 1 and no shift, ha1 = 1. The shift is removed
        ' from ha and added to hf, which keeps ha + hf equal to the total depth factor.
        hf1 = (dprimitif1 - dpied1) / (2 * module_n) + deport1
        ha2 = (dtete2 - dprimitif2) / (2 * module_n) - deport2
        hf2 = (dprimitif2 - dpied2) / (2 * module_n) + deport2

        'diamètre base
        '-------------
        dbase1 = dprimitif1 * Math.Cos(alpha_t1)
        ' The base diameter is the pitch diameter times cos(alpha_t), and it is always smaller
        ' than the pitch diameter for a nonzero pressure angle.
        dbase2 = dprimitif2 * Math.Cos(alpha_t2)

        'module en roulement
        '------------------
        module_t1 = module_n / Math.Cos(beta1)
        module_t2 = module_n / Math.Cos(beta2)

        'involute start
        '--------------
        invalpha_n = Math.Tan(alpha_n) - alpha_n
        invalpha_t1 = Math.Tan(alpha_t1) - alpha_t1
        ' The involute function is inv(a) = tan(a) - a. For example, inv(20°) ≈ 0.014904, a value
        ' the span and thickness formulas below reuse.
        invalpha_t2 = Math.Tan(alpha_t2) - alpha_t2

        'nb_denture virtuel
        '-------------------
        Zvirtuel1 = nbdent1 / (Math.Cos(beta_b1) ^ 2 * Math.Cos(beta1))
        ' The virtual tooth count divides z by cos²(beta_b) * cos(beta), so a helical gear is
        ' treated like a spur gear with more teeth when choosing the span count.
        Zvirtuel2 = nbdent2 / (Math.Cos(beta_b2) ^ 2 * Math.Cos(beta2))

        'nb_dent du 1er module
        '----------------------
        Phi1 = nbdent1 * invalpha_t1 - pi / 2 + 2 * deport1 * (Math.Sin(alpha_n) / Math.Cos(alpha_n))
        Phi2 = nbdent2 * invalpha_t2 - pi / 2 + 2 * deport2 * (Math.Sin(alpha_n) / Math.Cos(alpha_n))
        ' The span tooth count is k = Int((Zv*tan(alpha_n) - Phi) / pi) + 1. For z = 20, 20°, no
        ' shift and no helix: Phi ≈ 0.29808 - 1.5708 = -1.27272, then (7.2794 + 1.27272)/pi ≈
        ' 2.72, so k = 3.
        k1_t = Int((Zvirtuel1 * (Math.Sin(alpha_n) / Math.Cos(alpha_n)) - Phi1) / pi) + 1
        k2_t = Int((Zvirtuel2 * (Math.Sin(alpha_n) / Math.Cos(alpha_n)) - Phi2) / pi) + 1

        ' The base tangent length over k teeth is mn*cos(alpha_n)*(pi*(k-0.5) + z*inv(alpha_t) +
        ' 2x*tan(alpha_n)). Continuing the example, 0.93969 * (7.85398 + 0.29808) ≈ 7.660.
        wkn1 = module_n * Math.Cos(alpha_n) * (pi * (k1_t - 1 / 2) + nbdent1 * invalpha_t1 + 2 * deport1 * (Math.Sin(alpha_n) / Math.Cos(alpha_n)))
        wkn2 = module_n * Math.Cos(alpha_n) * (pi * (k2_t - 1 / 2) + nbdent2 * invalpha_t2 + 2 * deport2 * (Math.Sin(alpha_n) / Math.Cos(alpha_n)))
        ' The transverse span is the normal span divided by cos of the base helix angle, and the
        ' two are equal for spur gears.
        wkt1 = wkn1 / Math.Cos(beta_b1)
        wkt2 = wkn2 / Math.Cos(beta_b2)
        'epaisseur dent
        '-------------
        sn1 = module_n * pi / 2 + 2 * module_n * deport1 * (Math.Sin(alpha_n) / Math.Cos(alpha_n))
        ' The normal tooth thickness on the pitch circle is mn*pi/2 + 2*mn*x*tan(alpha_n). For
        ' example, module 1 with no shift gives 1.5708.
        sn2 = module_n * pi / 2 + 2 * module_n * deport2 * (Math.Sin(alpha_n) / Math.Cos(alpha_n))
        st1 = sn1 / Math.Cos(beta1)
        st2 = sn2 / Math.Cos(beta2)

        '------------------------------------------------------

        'epaisseur dent à la tete
        '-----------------------
        If (dtete1 = 0) Or (dprimitif1 = 0) Or (dbase1 > dtete1) Then
            ' The tip thickness is set to 0 when the tip diameter is missing or lies inside the
            ' base circle, where Acos(dbase/dtete) would have no real value.
            sta1 = 0
        Else
            alpha_a1 = Math.Acos(dbase1 / dtete1)
            invalpha_a1 = Math.Tan(alpha_a1) - alpha_a1
            ' sta = da * (st/d + inv(alpha_t) - inv(alpha_a)). The thickness shrinks from the
            ' pitch circle to the tip as the involute angle grows.
            sta1 = dtete1 * (st1 / dprimitif1 + (invalpha_t1 - invalpha_a1))
        End If
        If (dtete2 = 0) Or (dprimitif2 = 0) Or (dbase2 > dtete2) Then
            sta2 = 0
        Else
            alpha_a2 = Math.Acos(dbase2 / dtete2)
            invalpha_a2 = Math.Tan(alpha_a2) - alpha_a2
            sta2 = dtete2 * (st2 / dprimitif2 + (invalpha_t2 - invalpha_a2))
        End If

        pasHelice1 = 0
        pasHelice2 = 0
        ' A zero helix angle skips the lead formula, whose Tan(beta) would be 0, and leaves the
        ' lead at 0. The corrected helix angle below reads this 0 as meaning no helix.
        If beta1 = 0 Then GoTo lab4
98:     pasHelice1 = pi * dprimitif1 / Math.Tan(beta1)
lab4:   If beta2 = 0 Then GoTo lab5
99:     pasHelice2 = pi * dprimitif2 / Math.Tan(beta2)
        'valeur inférieure pour l'entraxe
        '--------------------------------
lab5:   entraxe_min = (module_t1 * nbdent1 + 2 * deport1 * module_n + module_t2 * nbdent2 + 2 * deport2 * module_n) / 2
        'gearRatio
        '---------
        GearRatio_i = nbdent1 / nbdent2
        ' The operating pitch diameters split the working center distance by the ratio u = z2/z1.
        ' For example, z1 = 20, z2 = 40 and entraxe_w = 30 give u = 2, d1 = 20 and d2 = 40.
        GearRatio_u = nbdent2 / nbdent1
        dPrimFonct1 = 2 * entraxe_w / (GearRatio_u + 1)
        dPrimFonct2 = 2 * entraxe_w * (GearRatio_u / (GearRatio_u + 1))

        'nbdent_minimum pour eviter l'interference
        '------------------------------------------
        valeur1 = deport1
        ' The loop searches for the gear-1 shift valeur1 that brings the computed center distance
        ' up to entraxe_w. It uses 0.1 steps while it is 0.2·module_n or more away, and 0.0001
        ' steps once closer. Each step raises valeur2 by module_n times the step. valeur1 is
        ' incremented after valeur2 is computed, so on exit valeur1 is one step past the shift
        ' that produced the last valeur2.
        Do
            valeur2 = (module_t1 * nbdent1 + 2 * valeur1 * module_n + module_t2 * nbdent2 + 2 * deport2 * module_n) / 2
            Dim difference As Double
            difference = Math.Abs(entraxe_w - valeur2)
            If difference >= 0.2 * module_n Then
                valeur1 = valeur1 + 0.1
            ElseIf difference < 0.2 * module_n Then
                valeur1 = valeur1 + 0.0001
            End If
            ' The shift only ever increases, so this cap of 1.5 above the starting shift ends the
            ' search when entraxe_w cannot be reached. If entraxe_w is already at or below the
            ' start, the loop body runs once.
            If valeur1 > deport1 + 1.5 Then Exit Do
        Loop Until valeur2 >= entraxe_w
        'correction en fonction de la valeur de deport
        valeur3 = module_n * pi / 2 + 2 * module_n * valeur1 * Math.Tan(alpha_n)
        ' The backlash is the thickness gained at the searched shift over the actual sn1. Dividing
        ' this arc by each pitch radius turns it into a rotation angle for each gear.
        jeu_battement = valeur3 - sn1
        angle_battement1 = jeu_battement / (dprimitif1 / 2)
        angle_battement2 = jeu_battement / (dprimitif2 / 2)

        '''''''''''''''''''''''''''''''''''''''''''''''''
        'calcul du rapport de conduite et recouvrement
        '''''''''''''''''''''''''''''''''''''''''''''''''
        'calcul de la longueur d'action
        '-----------------------------
        If dtete1 > dbase1 And dtete2 > dbase2 Then
            ' AI and IB are the two parts of the path of contact on either side of the pitch
            ' point, and IT1/IT2 are the limits measured to each base circle's tangency point. The
            ' step reads alpha_a1 and alpha_a2, which the tip-thickness step sets under this same
            ' diameter condition.
            AI = dbase2 / (2 * Math.Cos(beta_b2)) * (Math.Tan(alpha_a2) - Math.Tan(alpha_t2))
            IB = dbase1 / (2 * Math.Cos(beta_b1)) * (Math.Tan(alpha_a1) - Math.Tan(alpha_t1))
            IT1 = dbase1 / (2 * Math.Cos(beta_b1)) * Math.Tan(alpha_t1)
            IT2 = dbase2 / (2 * Math.Cos(beta_b2)) * Math.Tan(alpha_t2)
            'probleme d'interférence
            '-----------------------
            If AI < IT1 And IB < IT2 Then interference = "NON"
            ' The check is strict on both sides, so if AI equals IT1 or IB equals IT2 and the
            ' other part does not exceed its limit, interference keeps its previous text.
            If AI > IT1 Or IB > IT2 Then interference = "OUI"
            AI_P100 = AI / (AI + IB) * 100
            ' The two percentages show how the path of contact splits around the pitch point.
            ' epsilonG then divides the whole path by the normal base pitch pi*mn*cos(alpha_n).
            IB_P100 = IB / (AI + IB) * 100
            'rapport de conduite
            '-----------------------
            epsilonG = (AI + IB) / (pi * module_n * Math.Cos(alpha_n))

            'jeu en fond de dent ou
            '----------------------
            If (dpied1 <> 0) And (dpied2 <> 0) Then
                ' The root clearance on each gear is the center distance minus the mating tip
                ' radius and this gear's root radius. It is computed only when both root diameters
                ' are given.
                jeu_fondDent1 = entraxe_w - (dtete2 / 2 + dpied1 / 2)
                jeu_fondDent2 = entraxe_w - (dtete1 / 2 + dpied2 / 2)
                'largeur minimum de dents afin d'éviter l'interference
                '--------------------------------------------------
                largdent1_min = 2 * AI * Math.Sin(beta_b1)
                largdent2_min = 2 * IB * Math.Sin(beta_b2)
            End If
        Else
            ' Without usable tip diameters, the contact and clearance fields are zeroed and the
            ' interference texts blanked, so no values from an earlier run remain shown.
            rActifPied1 = 0
            rActifPied2 = 0
            rActifTete1 = 0
            rActifTete2 = 0
            AI = 0
            IB = 0
            IT1 = 0
            IT2 = 0
            jeu_rActifPied1 = 0
            jeu_rActifPied2 = 0
            jeu_fondDent1 = 0
            jeu_fondDent2 = 0
            interference = "    "
            interference_exact = "    "
        End If

        'rendement ou efficacite
        '-------------------------
        If (beta1 <> 0) And (beta2 <> 0) Then
            ' The efficiency uses the friction value phi_dyn with each helix angle. It is computed
            ' only when both helix angles are nonzero, because it divides by Tan(beta); otherwise
            ' both efficiencies are 0.
            rendement1 = (Math.Cos(alpha_n) * Math.Tan(beta1) - phi_dyn) / (Math.Tan(beta1) * (Math.Cos(alpha_n) + phi_dyn * Math.Tan(beta1)))
            rendement2 = (Math.Cos(alpha_n) * Math.Tan(beta2) - phi_dyn) / (Math.Tan(beta2) * (Math.Cos(alpha_n) + phi_dyn * Math.Tan(beta2)))
        Else
            rendement1 = 0
            rendement2 = 0
        End If
        'appel formulaire pour la puissance
        '------------------------------------
        If rendement2 > 0 Then frm0_carter.aff_reversible.Text = "OUI - YES"
        ' With the line above, one of the two texts is written for any non-NaN rendement2. A
        ' positive efficiency for gear 2 is shown as a reversible drive.
        If rendement2 <= 0 Then frm0_carter.aff_reversible.Text = "NON - NO"
        'calcul de la puissance ou retour sur la table
        '-----------------------------------------
        forceTang_1_2 = couple2 / (dprimitif2 / 2)
        ' The tangential force is torque over pitch radius. puissance is updated only for a
        ' positive force, otherwise it keeps its previous value.
        If forceTang_1_2 > 0 Then puissance = vitTangentielle * forceTang_1_2

        'correction des valeurs
        '------------------------------------
        retraitD1 = retraitD1 / 100 + 1
        retraitE1 = retraitE1 / 100 + 1
        retraitP1 = retraitP1 / 100 + 1
        'correction diametre primitif
        '----------------------
        module_t1_M = module_t1 * retraitD1
        pasHelice1_M = pasHelice1 * retraitP1
        ' The corrected pitch diameter is built from the scaled transverse module times the tooth
        ' count.
        dprimitif1_M = module_t1_M * nbdent1
        'correction angle d'helice
        '----------------------
        If pasHelice1_M > 0 Then beta1_M = Math.Atan(pi * dprimitif1_M / pasHelice1_M)
        If pasHelice1_M = 0 Then beta1_M = 0
        'correction module normal
        '----------------------
        module_n1_M = module_t1_M * Math.Cos(beta1_M)
        'correction angle de pression
        '----------------------
        alpha_t1_M = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta1_M))
        beta_b1_M = Math.Atan(Math.Tan(beta1_M) * Math.Cos(alpha_t1_M))
        'correction largeur pour mesure Wkn
        '----------------------
        wkn1_M = (wkn1 + Cor_wk1) * retraitE1
        wkt1_M = wkn1_M / Math.Cos(beta_b1_M)
        invalpha_t1_M = Math.Tan(alpha_t1_M) - alpha_t1_M
        'correction deport
        '----------------------
        If (2 * module_n1_M * Math.Sin(alpha_n)) > 0 Then
            ' The span formula is solved for the shift: (W - ((k-0.5)*pi +
            ' z*inv(alpha_t))*mn*cos(alpha_n)) / (2*mn*sin(alpha_n)). When the denominator is not
            ' positive, deport1_M keeps its previous value.
            deport1_M = (wkn1_M - ((k1_t - 1 / 2) * pi + nbdent1 * invalpha_t1_M) * module_n1_M * Math.Cos(alpha_n)) / (2 * module_n1_M * Math.Sin(alpha_n))
        End If
        'correction epaisseur normale
        '----------------------
        sn1_M = module_n1_M * pi / 2 + 2 * module_n1_M * deport1_M * Math.Tan(alpha_n)
        st1_M = sn1_M / Math.Cos(beta1_M)
        'correction diametre de tete et de pied
        '---------------------------
        dtete1_M = (dtete1 + Cor_dtete1) * retraitD1
        ' The user offsets are added before scaling, so each offset is scaled by the same diameter
        ' factor.
        dpied1_M = (dpied1 + Cor_dpied1) * retraitD1
        'correction diametre de base
        '----------------------
        dbase1_M = dprimitif1_M * Math.Cos(alpha_t1_M)
        '***********************************
        'correction valeur car
        retraitD2 = retraitD2 / 100 + 1
        ' Gear 2 runs through the same correction chain with its own factors and offsets.
        retraitE2 = retraitE2 / 100 + 1
        retraitP2 = retraitP2 / 100 + 1
        'correction diametre primitif
        '----------------------
        module_t2_M = module_t2 * retraitD2
        pasHelice2_M = pasHelice2 * retraitP2
        dprimitif2_M = module_t2_M * nbdent2
        'correction angle d'helice
        '----------------------
        If pasHelice2_M > 0 Then beta2_M = Math.Atan(pi * dprimitif2_M / pasHelice2_M)
        If pasHelice2_M = 0 Then beta2_M = 0
        'correction module normal
        '----------------------
        module_n2_M = module_t2_M * Math.Cos(beta2_M)
        'correction angle de pression
        '----------------------
        alpha_t2_M = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta2_M))
        beta_b2_M = Math.Atan(Math.Tan(beta2_M) * Math.Cos(alpha_t2_M))
        'correction largeur pour mesure Wkn
        '----------------------
        wkn2_M = (wkn2 + Cor_wk2) * retraitE2
        wkt2_M = wkn2_M / Math.Cos(beta_b2_M)
        invalpha_t2_M = Math.Tan(alpha_t2_M) - alpha_t2_M
        'correction deport
        '----------------------
        If (2 * module_n2_M * Math.Sin(alpha_n)) > 0 Then
            deport2_M = (wkn2_M - ((k2_t - 1 / 2) * pi + nbdent2 * invalpha_t2_M) * module_n2_M * Math.Cos(alpha_n)) / (2 * module_n2_M * Math.Sin(alpha_n))
        End If
        'correction epaisseur normale
        '----------------------
        sn2_M = module_n2_M * pi / 2 + 2 * module_n2_M * deport2_M * Math.Tan(alpha_n)
        st2_M = sn2_M / Math.Cos(beta2_M)
        'correction diametre de tete et de pied
        '---------------------------
        dtete2_M = (dtete2 + Cor_dtete2) * retraitD2
        dpied2_M = (dpied2 + Cor_dpied2) * retraitD2
        'correction diametre de base
        '----------------------
        dbase2_M = dprimitif2_M * Math.Cos(alpha_t2_M)

        ' This call runs after the tooth-count defaults, because it divides by nbdent1 + nbdent2.
        calcul_evolution_dimensions()
        valeur = 1
        ' d_c is the pitch diameter enlarged by twice the shift. The Acos argument equals
        ' dbase1/d_c. For module 1, 20 teeth, 20°, no shift and no helix: d_c = 20, alpha_c = 20°,
        ' gamma ≈ 0.07854, and Dpige1_t ≈ 20*0.078459/cos(0.42761) ≈ 1.7245.
        d_c = module_n * nbdent1 / Math.Cos(beta1) + 2 * deport1 * module_n
        alpha_c = Math.Acos((module_n * nbdent1 * Math.Cos(alpha_t1)) / (Math.Cos(beta1) * d_c))
        gamma = 1 / (2 * nbdent1) * (pi - 4 * valeur * deport1 * Math.Tan(alpha_n)) + valeur * (invalpha_n - invalpha_t1)
        Dpige1_t = d_c * Math.Sin(gamma) * Math.Cos(beta1) / Math.Cos(alpha_c + valeur * gamma)
        ' The span is recomputed with the user span count k1_p. The tolerances are then solved
        ' back into shifts; with zero tolerance, C_deport1_min equals deport1. A -0.05 tolerance
        ' at module 1 and 20° lowers the shift by 0.05/(2*0.34202) ≈ 0.0731.
        wkn1_p = module_n * Math.Cos(alpha_n) * (pi * (k1_p - 1 / 2) + nbdent1 * invalpha_t1 + 2 * deport1 * Math.Tan(alpha_n))
        wkn1_p_min = wkn1_p + tol_wk1_min
        wkn1_p_max = wkn1_p + tol_wk1_max
        C_deport1_min = (wkn1_p_min - ((k1_p - 1 / 2) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
        C_deport1_max = (wkn1_p_max - ((k1_p - 1 / 2) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
        wkt1_p = wkn1_p / Math.Cos(beta_b1)
        wkt1_p_min = wkn1_p_min / Math.Cos(beta_b1)
        wkt1_p_max = wkn1_p_max / Math.Cos(beta_b1)
        ' These are involute values for the pin centre at the nominal, minimum and maximum shifts,
        ' with Dpige1_p as the pin diameter. The teta results from F_involute are used as angles
        ' whose cosine turns the base radius into the pin-centre radius L1.
        invTeta1 = (Dpige1_p / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * deport1 * Math.Tan(alpha_n)) * (1 / nbdent1) + invalpha_t1
        invTeta1_min = (Dpige1_p / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * C_deport1_min * Math.Tan(alpha_n)) * (1 / nbdent1) + invalpha_t1
        invTeta1_max = (Dpige1_p / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * C_deport1_max * Math.Tan(alpha_n)) * (1 / nbdent1) + invalpha_t1
        teta1 = F_involute(invTeta1)
        teta1_min = F_involute(invTeta1_min)
        teta1_max = F_involute(invTeta1_max)
        L1_1 = dbase1 / 2 / Math.Cos(teta1)
        L1min_1 = dbase1 / 2 / Math.Cos(teta1_min)
        L1max_1 = dbase1 / 2 / Math.Cos(teta1_max)
        ' The parity test z/2 - Int(z/2) = 0 holds for 20 but not for 21 or 20.5. Even counts use
        ' two opposite pins (2L + D), and odd counts use C2 and C4, which project the pin centres
        ' by cos(pi/(2z)) and (1 + cos(pi/z)).
        If nbdent1 / 2 - Int(nbdent1 / 2) = 0 Then
            C1_1 = 2 * L1_1 + Dpige1_p
            C2_1 = 0
            C4_1 = 0
        End If
        If nbdent1 / 2 - Int(nbdent1 / 2) = 0 Then
            C1_1 = 2 * L1_1 + Dpige1_p
            C2_1 = 0
            C4_1 = 0
            C1min_1 = 2 * L1min_1 + Dpige1_p
            C2min_1 = 0
            C4min_1 = 0
            C1max_1 = 2 * L1max_1 + Dpige1_p
            C2max_1 = 0
            C4max_1 = 0
        End If

        If nbdent1 / 2 - Int(nbdent1 / 2) <> 0 Then
            C1_1 = 0
            C2_1 = 2 * L1_1 * Math.Cos(pi / (2 * nbdent1)) + Dpige1_p
            C4_1 = L1_1 * (1 + Math.Cos(pi / nbdent1)) + Dpige1_p
            C1min_1 = 0
            C2min_1 = 2 * L1min_1 * Math.Cos(pi / (2 * nbdent1)) + Dpige1_p
            C4min_1 = L1min_1 * (1 + Math.Cos(pi / nbdent1)) + Dpige1_p
            C1max_1 = 0
            C2max_1 = 2 * L1max_1 * Math.Cos(pi / (2 * nbdent1)) + Dpige1_p
            C4max_1 = L1max_1 * (1 + Math.Cos(pi / nbdent1)) + Dpige1_p
        End If
        dc_1 = 0
        dcmin_1 = 0
        dcmax_1 = 0

        valeur = 1
        ' Gear 2 gets the same pin and span measurement values as gear 1, based on nbdent2,
        ' deport2, k2_p and Dpige2_p.
        d_c = module_n * nbdent2 / Math.Cos(beta2) + 2 * deport2 * module_n
        alpha_c = Math.Acos((module_n * nbdent2 * Math.Cos(alpha_t2)) / (Math.Cos(beta2) * d_c))
        gamma = 1 / (2 * nbdent2) * (pi - 4 * valeur * deport2 * Math.Tan(alpha_n)) + valeur * (invalpha_n - invalpha_t2)
        Dpige2_t = d_c * Math.Sin(gamma) * Math.Cos(beta2) / Math.Cos(alpha_c + valeur * gamma)
        wkn2_p = module_n * Math.Cos(alpha_n) * (pi * (k2_p - 1 / 2) + nbdent2 * invalpha_t2 + 2 * deport2 * Math.Tan(alpha_n))
        wkn2_p_min = wkn2_p + tol_wk2_min
        wkn2_p_max = wkn2_p + tol_wk2_max
        C_deport2_min = (wkn2_p_min - ((k2_p - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
        C_deport2_max = (wkn2_p_max - ((k2_p - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
        wkt2_p = wkn2_p / Math.Cos(beta_b2)
        wkt2_p_min = wkn2_p_min / Math.Cos(beta_b2)
        wkt2_p_max = wkn2_p_max / Math.Cos(beta_b2)
        invTeta2 = (Dpige2_p / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * deport2 * Math.Tan(alpha_n)) * (1 / nbdent2) + invalpha_t2
        invTeta2_min = (Dpige2_p / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * C_deport2_min * Math.Tan(alpha_n)) * (1 / nbdent2) + invalpha_t2
        invTeta2_max = (Dpige2_p / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * C_deport2_max * Math.Tan(alpha_n)) * (1 / nbdent2) + invalpha_t2
        teta2 = F_involute(invTeta2)
        teta2_min = F_involute(invTeta2_min)
        teta2_max = F_involute(invTeta2_max)
        L1_2 = dbase2 / 2 / Math.Cos(teta2)
        L1min_2 = dbase2 / 2 / Math.Cos(teta2_min)
        L1max_2 = dbase2 / 2 / Math.Cos(teta2_max)
        If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then
            C1_2 = 2 * L1_2 + Dpige2_p
            C2_2 = 0
            C4_2 = 0
            C1min_2 = 2 * L1min_2 + Dpige2_p
            C2min_2 = 0
            C4min_2 = 0
            C1max_2 = 2 * L1max_2 + Dpige2_p
            C2max_2 = 0
            C4max_2 = 0
        End If

        If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then
            C1_2 = 0
            C2_2 = 2 * L1_2 * Math.Cos(pi / (2 * nbdent2)) + Dpige2_p
            C4_2 = L1_2 * (1 + Math.Cos(pi / nbdent2)) + Dpige2_p
            C1min_2 = 0
            C2min_2 = 2 * L1min_2 * Math.Cos(pi / (2 * nbdent2)) + Dpige2_p
            C4min_2 = L1min_2 * (1 + Math.Cos(pi / nbdent2)) + Dpige2_p
            C1max_2 = 0
            C2max_2 = 2 * L1max_2 * Math.Cos(pi / (2 * nbdent2)) + Dpige2_p
            C4max_2 = L1max_2 * (1 + Math.Cos(pi / nbdent2)) + Dpige2_p
        End If
        dc_2 = 0
        dcmin_2 = 0
        dcmax_2 = 0
        ' The drawing routine runs last, after every field it may read has been set by this call.
        Call frm_tracage.tracage_profil_denture()

        ' Exit Sub keeps normal completion from falling into the error handler.
        Exit Sub
L0:
        ' The message text comes from texte_objets, with a fixed suffix so this handler can be
        ' told apart.
        message = texte_objets(6400)
        MsgBox(message & " error 30", MsgBoxStyle.Critical, titre_logiciel)
    End Sub

    ''' <summary>
    ''' Dimension factors of the climate cases (temperature and humidity) for elements 0 to 2 and
    ''' index 4, read by calcul_tolerances. calcul_gauche and calcul_exter_inter_crem_vis use them.
    ''' </summary>
    Private Sub calcul_evolution_dimensions()
        'valeurs des dilatations et expansion pour les engrenages
        '--------------------------------------------------------
        deltaT_max = temp_max - 20 'difference de temperature maximum
        ' Temperature changes are measured from 20. deltaT_amb is 0, so every T20 factor depends
        ' on humidity alone.
        deltaT_min = temp_min - 20 'difference de temperature minimum
        deltaT_amb = 0 ' difference de temperature ambiante
        ' Expansion is the moisture uptake relative to the RH50 state divided by 4, which makes
        ' RH50 the zero reference. For example, uptakes of 2 at RH100 and 1 at RH50 give 0.25,
        ' which becomes a factor of 1.0025.
        expansion_0_RH0 = (0 - reprise_humidite_0_RH50) / 4
        expansion_0_RH50 = 0
        expansion_0_RH100 = (reprise_humidite_0_RH100 - reprise_humidite_0_RH50) / 4
        expansion_1_RH0 = (0 - reprise_humidite_1_RH50) / 4
        expansion_1_RH50 = 0
        expansion_1_RH100 = (reprise_humidite_1_RH100 - reprise_humidite_1_RH50) / 4
        expansion_2_RH0 = (0 - reprise_humidite_2_RH50) / 4
        expansion_2_RH50 = 0
        expansion_2_RH100 = (reprise_humidite_2_RH100 - reprise_humidite_2_RH50) / 4
        '=========================================
        f_evolution0_T20_RH0 = (1 + deltaT_amb * dilatation_0) * (1 + expansion_0_RH0 / 100)
        f_evolution1_T20_RH0 = (1 + deltaT_amb * dilatation_1) * (1 + expansion_1_RH0 / 100)
        f_evolution2_T20_RH0 = (1 + deltaT_amb * dilatation_2) * (1 + expansion_2_RH0 / 100)
        ' Element 4 is the tooth-count-weighted mean of the gear 1 and gear 2 factors. For
        ' example, z1 = 20, z2 = 40, f1 = 1.001 and f2 = 1.004 give (20.02 + 40.16)/60 = 1.003.
        f_evolution4_T20_RH0 = (nbdent1 * f_evolution1_T20_RH0 + nbdent2 * f_evolution2_T20_RH0) / (nbdent1 + nbdent2)
        f_evolution0_T20_RH50 = (1 + deltaT_amb * dilatation_0) * (1 + expansion_0_RH50 / 100)
        f_evolution1_T20_RH50 = (1 + deltaT_amb * dilatation_1) * (1 + expansion_1_RH50 / 100)
        f_evolution2_T20_RH50 = (1 + deltaT_amb * dilatation_2) * (1 + expansion_2_RH50 / 100)
        f_evolution4_T20_RH50 = (nbdent1 * f_evolution1_T20_RH50 + nbdent2 * f_evolution2_T20_RH50) / (nbdent1 + nbdent2)
        f_evolution0_T20_RH100 = (1 + deltaT_amb * dilatation_0) * (1 + expansion_0_RH100 / 100)
        f_evolution1_T20_RH100 = (1 + deltaT_amb * dilatation_1) * (1 + expansion_1_RH100 / 100)
        f_evolution2_T20_RH100 = (1 + deltaT_amb * dilatation_2) * (1 + expansion_2_RH100 / 100)
        f_evolution4_T20_RH100 = (nbdent1 * f_evolution1_T20_RH100 + nbdent2 * f_evolution2_T20_RH100) / (nbdent1 + nbdent2)
        '=========================================
        f_evolution0_Tmin_RH0 = (1 + deltaT_min * dilatation_0) * (1 + expansion_0_RH0 / 100)
        ' The minimum-temperature cases scale by 1 + deltaT_min * dilatation, which falls below 1
        ' when temp_min is under 20, and keep the same humidity terms.
        f_evolution1_Tmin_RH0 = (1 + deltaT_min * dilatation_1) * (1 + expansion_1_RH0 / 100)
        f_evolution2_Tmin_RH0 = (1 + deltaT_min * dilatation_2) * (1 + expansion_2_RH0 / 100)
        f_evolution4_Tmin_RH0 = (nbdent1 * f_evolution1_Tmin_RH0 + nbdent2 * f_evolution2_Tmin_RH0) / (nbdent1 + nbdent2)
        f_evolution0_Tmin_RH50 = (1 + deltaT_min * dilatation_0) * (1 + expansion_0_RH50 / 100)
        f_evolution1_Tmin_RH50 = (1 + deltaT_min * dilatation_1) * (1 + expansion_1_RH50 / 100)
        f_evolution2_Tmin_RH50 = (1 + deltaT_min * dilatation_2) * (1 + expansion_2_RH50 / 100)
        f_evolution4_Tmin_RH50 = (nbdent1 * f_evolution1_Tmin_RH50 + nbdent2 * f_evolution2_Tmin_RH50) / (nbdent1 + nbdent2)
        f_evolution0_Tmin_RH100 = (1 + deltaT_min * dilatation_0) * (1 + expansion_0_RH100 / 100)
        f_evolution1_Tmin_RH100 = (1 + deltaT_min * dilatation_1) * (1 + expansion_1_RH100 / 100)
        f_evolution2_Tmin_RH100 = (1 + deltaT_min * dilatation_2) * (1 + expansion_2_RH100 / 100)
        f_evolution4_Tmin_RH100 = (nbdent1 * f_evolution1_Tmin_RH100 + nbdent2 * f_evolution2_Tmin_RH100) / (nbdent1 + nbdent2)
        '=========================================
        f_evolution0_Tmax_RH0 = (1 + deltaT_max * dilatation_0) * (1 + expansion_0_RH0 / 100)
        ' For example, temp_max = 60 with dilatation 0.0001 gives 1 + 40*0.0001 = 1.004 before the
        ' humidity factor is applied.
        f_evolution1_Tmax_RH0 = (1 + deltaT_max * dilatation_1) * (1 + expansion_1_RH0 / 100)
        f_evolution2_Tmax_RH0 = (1 + deltaT_max * dilatation_2) * (1 + expansion_2_RH0 / 100)
        f_evolution4_Tmax_RH0 = (nbdent1 * f_evolution1_Tmax_RH0 + nbdent2 * f_evolution2_Tmax_RH0) / (nbdent1 + nbdent2)
        f_evolution0_Tmax_RH50 = (1 + deltaT_max * dilatation_0) * (1 + expansion_0_RH50 / 100)
        f_evolution1_Tmax_RH50 = (1 + deltaT_max * dilatation_1) * (1 + expansion_1_RH50 / 100)
        f_evolution2_Tmax_RH50 = (1 + deltaT_max * dilatation_2) * (1 + expansion_2_RH50 / 100)
        f_evolution4_Tmax_RH50 = (nbdent1 * f_evolution1_Tmax_RH50 + nbdent2 * f_evolution2_Tmax_RH50) / (nbdent1 + nbdent2)
        f_evolution0_Tmax_RH100 = (1 + deltaT_max * dilatation_0) * (1 + expansion_0_RH100 / 100)
        f_evolution1_Tmax_RH100 = (1 + deltaT_max * dilatation_1) * (1 + expansion_1_RH100 / 100)
        f_evolution2_Tmax_RH100 = (1 + deltaT_max * dilatation_2) * (1 + expansion_2_RH100 / 100)
        f_evolution4_Tmax_RH100 = (nbdent1 * f_evolution1_Tmax_RH100 + nbdent2 * f_evolution2_Tmax_RH100) / (nbdent1 + nbdent2)
        '=========================================
    End Sub

End Module
