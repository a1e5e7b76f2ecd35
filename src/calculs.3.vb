' Computes the geometry, speeds, torques, forces, efficiency and root-bending and contact stress
' values of a bevel gear pair, and leaves each result in shared fields rather than returning it.
' calcul_conique reads its inputs (tooth counts, module_n, alpha_n, epsilon, tip and root
' diameters, deport values, face widths, fillet data, input speed, torque and turn count) from
' shared fields. It works in a fixed order: cone angles first, then an equivalent spur pair for
' interference and contact ratio, then forces, then a second equivalent pair at mid face width for
' the stress factors. Later sections reuse values set by earlier ones, so the order of the
' sections matters. It reads a checkbox, writes a label and asks the tracing form to redraw.
Partial Module calculs

    ''' <summary>
    ''' Every value here depends on fields assigned earlier in the same pass, so moving a block
    ''' above the one that feeds it changes the results.
    ''' </summary>
    Public Sub calcul_conique()
        ' A runtime error jumps to L0, and fields already set keep their new values. Math.Acos and
        ' Math.Sqrt return NaN for out-of-range arguments instead of raising, so such cases never
        ' reach L0.
        On Error GoTo L0

        ' Zero inputs are replaced by small values so that the divisions and trigonometry below
        ' stay finite. largdent_min is overwritten at 147–148 in any case.
        If module_n = 0 Then module_n = 0.1
        If alpha_n = 0 Then alpha_n = 0.0001
        If epsilon = 0 Then epsilon = 0.0001
        If nbdent1 = 0 Then nbdent1 = 1
        If nbdent2 = 0 Then nbdent2 = 1
        If largdent_min = 0 Then largdent_min = 0.1

        ' GearRatio_i and GearRatio_u are reciprocals. For 20 and 40 teeth they are 0.5 and 2.
        GearRatio_i = nbdent1 / nbdent2
        GearRatio_u = nbdent2 / nbdent1
        dprimitif1 = module_n * nbdent1
        dprimitif2 = module_n * nbdent2

        ' Cone angles from the tooth ratio and the shaft angle epsilon, which must be in radians
        ' because Math.Sin is used. For 20/40 teeth and epsilon = π/2: delta_1 = atan(0.5) ≈
        ' 0.4636 and delta_2 = atan(2) ≈ 1.1071. Together they add up to epsilon.
        delta_1 = Math.Atan(((nbdent1 / nbdent2) * Math.Sin(epsilon)) / (1 + (nbdent1 / nbdent2) * Math.Cos(epsilon)))
        delta_2 = Math.Atan(((nbdent2 / nbdent1) * Math.Sin(epsilon)) / (1 + (nbdent2 / nbdent1) * Math.Cos(epsilon)))

        'longueur generatrice
        Lg = dprimitif1 / (2 * Math.Sin(delta_1))

        ' ha and hf are heights divided by module_n·cos(delta), taken from the given tip and root
        ' diameters. For dtete1 = 43.6, dprimitif1 = 40, module_n = 2 and cos(delta_1) = 0.8944,
        ' ha1 = 3.6/3.578 ≈ 1.006. They are multiplied by module_n again below.
        ha1 = ((dtete1 - dprimitif1) / (2 * module_n * Math.Cos(delta_1)))
        ha2 = ((dtete2 - dprimitif2) / (2 * module_n * Math.Cos(delta_2)))
        hf1 = ((dprimitif1 - dpied1) / (2 * module_n * Math.Cos(delta_1)))
        hf2 = ((dprimitif2 - dpied2) / (2 * module_n * Math.Cos(delta_2)))

        ' Because Lg = module_n·nbdent1/(2·sin(delta_1)), the term 2·sin(delta)·h/nbdent equals
        ' h·module_n/Lg. Each angle is therefore the height seen from the cone apex over the cone
        ' length.
        teta_a1 = Math.Atan((2 * Math.Sin(delta_1) * ha1) / nbdent1)
        teta_a2 = Math.Atan((2 * Math.Sin(delta_2) * ha2) / nbdent2)
        teta_f1 = Math.Atan((2 * Math.Sin(delta_1) * hf1) / nbdent1)
        teta_f2 = Math.Atan((2 * Math.Sin(delta_2) * hf2) / nbdent2)

        ' Tip cones open outward by the addendum angle, and root cones close inward by the
        ' dedendum angle.
        delta_a1 = delta_1 + teta_a1
        delta_a2 = delta_2 + teta_a2
        delta_f1 = delta_1 - teta_f1
        delta_f2 = delta_2 - teta_f2

        ' Half a circular pitch, plus 2·module_n·deport·tan(alpha_n). With module_n = 2 and
        ' deport1 = 0, st1 = π ≈ 3.1416.
        st1 = ((module_n * Math.PI / 2) + 2 * module_n * deport1 * Math.Tan(alpha_n))
        st2 = ((module_n * Math.PI / 2) + 2 * module_n * deport2 * Math.Tan(alpha_n))

        jeu_fondDent1 = (hf1 - ha2) * module_n
        jeu_fondDent2 = (hf2 - ha1) * module_n
        ' The pitch minus both thicknesses. It is zero when deport1 = −deport2, because the tan
        ' terms then cancel.
        jeu_battement = ((module_n * Math.PI) - st1 - st2)


        'valeurs dans le plan virtuel tangent au diametre primitif

        nbdent1_V = (nbdent1 / Math.Cos(delta_1))
        ' Dividing by cos(delta) gives the virtual spur pair. For 20 teeth and cos(delta_1) =
        ' 0.8944, nbdent1_V ≈ 22.36.
        nbdent2_V = (nbdent2 / Math.Cos(delta_2))
        Rp1_V = (dprimitif1 / (2 * Math.Cos(delta_1)))
        Rp2_V = (dprimitif2 / (2 * Math.Cos(delta_2)))
        Rb1_V = (Rp1_V * Math.Cos(alpha_n))
        Rb2_V = (Rp2_V * Math.Cos(alpha_n))
        Ra1_V = (Rp1_V + ha1 * module_n)
        Ra2_V = (Rp2_V + ha2 * module_n)
        Rf1_V = (Rp1_V - hf1 * module_n)
        Rf2_V = (Rp2_V - hf2 * module_n)

        ' beta is fixed at 0, so alpha_t equals alpha_n and module_t equals module_n. The general
        ' formulas are kept in the code anyway.
        beta = 0
        alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))
        module_t = (module_n / Math.Cos(beta))
        dprimitif1_V = (Rp1_V * 2)
        dprimitif2_V = (Rp2_V * 2)
        dbase1_V = (Rb1_V * 2)
        dbase2_V = (Rb2_V * 2)
        dtete1_V = (Ra1_V * 2)
        dtete2_V = (Ra2_V * 2)
        dpied1_V = (Rf1_V * 2)
        dpied2_V = (Rf2_V * 2)

        ' alpha_a is the pressure angle at the tip. It becomes NaN if the tip diameter is below
        ' the base diameter, a case the test at 84 excludes for the dependent block.
        alpha_a1 = (Math.Acos(dbase1_V / dtete1_V))
        alpha_a2 = (Math.Acos(dbase2_V / dtete2_V))
        alpha_wt1 = alpha_t
        ' Involute function inv(a) = tan(a) − a.
        invalpha_n = Math.Tan(alpha_n) - alpha_n
        invalpha_t = Math.Tan(alpha_t) - alpha_t
        invalpha_a1 = Math.Tan(alpha_a1) - alpha_a1
        invalpha_a2 = Math.Tan(alpha_a2) - alpha_a2

        entraxe_min_V = (dprimitif1_V + dprimitif2_V) / 2

        ' ************************************************************
        'interference de taillage
        If (dtete1_V > dbase1_V) And (dtete2_V > dbase2_V) Then
            'longueurs d'approche et de retraite
            AI = (dbase2_V / 2) * (Math.Tan(alpha_a2) - Math.Tan(alpha_wt1))
            ' AI and IB are the contact lengths on each side of the pitch point along the line of
            ' action. IT1 and IT2 are the distances from the pitch point to each tangency point.
            ' Contact running past a tangency point is flagged as interference.
            IB = (dbase1_V / 2) * (Math.Tan(alpha_a1) - Math.Tan(alpha_wt1))
            IT1 = (dbase1_V / 2) * Math.Tan(alpha_wt1)
            IT2 = (dbase2_V / 2) * Math.Tan(alpha_wt1)

            ' When AI equals IT1 or IB equals IT2 exactly, neither test holds, and interference
            ' keeps its previous text.
            If (AI < IT1) And (IB < IT2) Then interference = "NON"
            If (AI > IT1) Or (IB > IT2) Then interference = "OUI"

            'taux de conduite
            AI_P100 = (AI / (AI + IB)) * 100
            ' Percent split of the contact length. This is NaN when AI + IB = 0.
            IB_P100 = (IB / (AI + IB)) * 100
            ' Since Rb·tan(alpha_n) = Rp·sin(alpha_n), valeur1 is the usual path of contact.
            ' Dividing it by the base pitch π·module_n·cos(alpha_n) gives the transverse contact
            ' ratio.
            valeur1 = (Math.Sqrt((Ra1_V ^ 2) - (Rb1_V ^ 2)) + Math.Sqrt((Ra2_V ^ 2) - (Rb2_V ^ 2)) - (Math.Tan(alpha_n) * (Rb1_V + Rb2_V)))
            valeur2 = (Math.PI * module_n * Math.Cos(alpha_n))
            If valeur2 <> 0 Then epsilonA = valeur1 / valeur2 Else epsilonA = 0
            ' These compare the distances on either side of the contact ends, scaled by the
            ' virtual tooth ratio. A zero denominator (AI = IT1, or IB = IT2) gives an infinite or
            ' NaN result.
            gs1 = (((nbdent1_V / nbdent2_V) * (IT2 + AI)) - (IT1 - AI)) / (IT1 - AI)
            gs2 = ((IT1 + IB - ((nbdent1_V / nbdent2_V)) * (IT2 - IB)) / ((nbdent1_V / nbdent2_V) * (IT2 - IB)))
            ' Radius where contact begins on each flank. The base radius and the offset of the
            ' contact end from the tangency point are combined by Pythagoras.
            rActifPied1 = Math.Sqrt(((dbase1_V / 2) ^ 2) + ((dprimitif1_V / 2) * Math.Sin(alpha_t) - AI) ^ 2)
            rActifPied2 = Math.Sqrt(((dbase2_V / 2) ^ 2) + ((dprimitif2_V / 2) * Math.Sin(alpha_t) - IB) ^ 2)


        End If

        'angle de battement
        angle_battement1 = (2 * jeu_battement) / (module_n * nbdent1_V / Math.Cos(alpha_n))
        ' Linear backlash converted to an angle, using the virtual pitch diameter divided by
        ' cos(alpha_n).
        angle_battement2 = (2 * jeu_battement) / (module_n * nbdent2_V / Math.Cos(alpha_n))

        'vitesses de rotation des pignons(arbres)
        VitRotation1 = W_entree
        ' Speed falls and torque rises by nbdent2/nbdent1. For W_entree = 1500 and 20/40 teeth,
        ' VitRotation2 = 750. The same ratio scales turns and cycles below.
        VitRotation2 = W_entree / (nbdent2 / nbdent1)

        'couples des pignons(arbres)
        couple1 = C_entree
        couple2 = C_entree * (nbdent2 / nbdent1)

        'nombre de tours des pignons(arbres)
        NbTours1 = Nb_Tours_entree
        NbTours2 = (Nb_Tours_entree / (nbdent2 / nbdent1))


        'nb de cycles de flexion de chaque pignon (arbre)
        NbCycles1 = Nb_Tours_entree
        NbCycles2 = (Nb_Tours_entree / (nbdent2 / nbdent1))

        'rendement
        If ((AI + IB) > 0) Then
            X = (((AI ^ 2) + (IB ^ 2)) / (2 * (AI + IB) * Math.Cos(alpha_t)))
        End If


        ' Loss term phi_dyn·X·(1/r1 + 1/r2) on the virtual pitch radii. rendement2 is an exact
        ' copy.
        rendement1 = 1 - phi_dyn * X * (1 / (dprimitif1_V / 2) + 1 / (dprimitif2_V / 2))
        rendement2 = rendement1
        ' This must come after couple2 is set at 119 and before forceTang_1_2 reads it at 152.
        If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then couple2 = couple2 * rendement1
        ' A positive efficiency is shown as reversible. Zero or negative is shown as not
        ' reversible.
        If rendement2 > 0 Then frm0_carter.aff_reversible.Text = "OUI - YES"
        If rendement2 <= 0 Then frm0_carter.aff_reversible.Text = "NON - NO"
        'pressions de contact 
        'zone externe
        'forces tangentielles au primitif

        'detrmination du rayon moyen

        If (largdent1 >= largdent2) Then largdent_min = largdent2
        If (largdent2 >= largdent1) Then largdent_min = largdent1
        ' Mean radius at mid face width, measured along the cone. For a pitch radius of 20, width
        ' 10 and sin(delta_1) = 0.4472, Rm1 ≈ 17.76.
        Rm1 = (dprimitif1 / 2) - (largdent_min / 2) * Math.Sin(delta_1)
        Rm2 = (dprimitif2 / 2) - (largdent_min / 2) * Math.Sin(delta_2)

        ' One tangential force, from the output torque at the wheel's mean radius, is used for
        ' both members and for every stress below.
        forceTang_1_2 = couple2 / Rm2

        'forces radiales separatrices
        Fl1 = forceTang_1_2 * Math.Tan(alpha_n) * Math.Cos(delta_1)
        Fl2 = forceTang_1_2 * Math.Tan(alpha_n) * Math.Cos(delta_2)
        'forces axiales separatrices
        Fa1 = forceTang_1_2 * Math.Tan(alpha_n) * Math.Sin(delta_1)
        Fa2 = forceTang_1_2 * Math.Tan(alpha_n) * Math.Sin(delta_2)

        'calcul puissance transmise
        vitTangentielle = ((Math.PI * dprimitif1 * VitRotation1) / (60000))
        puissance = (vitTangentielle * forceTang_1_2)

        ' **************************************************************************

        'calculs des sollicitations au point moyen de la largeur de denture

        'nombre de dents virtuel au point moyen

        nbdent1_Vmoy = nbdent1 / Math.Cos(delta_1)
        nbdent2_Vmoy = nbdent2 / Math.Cos(delta_2)

        'angle d'inclinaison primitif au point moyen
        beta = 0
        deport1_Vmoy = deport1
        deport2_Vmoy = deport2

        'module tangentiel au point moyen
        module_t_Vmoy = (2 * Rm1 / nbdent1)
        'module normal au point moyen
        module_n_Vmoy = module_t_Vmoy * Math.Cos(beta)

        'angle de pression tangentiel au point moyen
        alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))

        'diametre primitif déduit de Rm1 et Rm2
        dprimitif1_Vmoy = (((2 * ((dprimitif1 / 2) - (largdent_min / 2) * Math.Sin(delta_1))) / (Math.Cos(delta_1))))
        dprimitif2_Vmoy = (((2 * ((dprimitif2 / 2) - (largdent_min / 2) * Math.Sin(delta_2))) / (Math.Cos(delta_2))))

        'diametre de base, de tete et de pied au point moyen

        dbase1_Vmoy = dprimitif1_Vmoy * Math.Cos(alpha_n)
        dbase2_Vmoy = dprimitif2_Vmoy * Math.Cos(alpha_n)

        ' Tip and root use the heights ha and hf scaled by the mid-face module instead of
        ' module_n.
        dtete1_Vmoy = (dprimitif1_Vmoy + (2 * ha1 * module_n_Vmoy))
        dtete2_Vmoy = (dprimitif2_Vmoy + (2 * ha2 * module_n_Vmoy))

        dpied1_Vmoy = (dprimitif1_Vmoy - (2 * hf1 * module_n_Vmoy))
        dpied2_Vmoy = (dprimitif2_Vmoy - (2 * hf2 * module_n_Vmoy))

        alpha_a1_Vmoy = (Math.Acos(dbase1_Vmoy / dtete1_Vmoy))
        alpha_a2_Vmoy = (Math.Acos(dbase2_Vmoy / dtete2_Vmoy))
        alpha_wt1 = alpha_t
        invalpha_n = Math.Tan(alpha_n) - alpha_n
        invalpha_t = Math.Tan(alpha_t) - alpha_t
        invalpha_a1_Vmoy = Math.Tan(alpha_a1_Vmoy) - alpha_a1_Vmoy
        invalpha_a2_Vmoy = Math.Tan(alpha_a2_Vmoy) - alpha_a2_Vmoy

        entraxe_min_Vmoy = (dprimitif1_Vmoy + dprimitif2_Vmoy) / 2

        'taux de recouvrement

        If (dtete1_Vmoy > dbase1_Vmoy) And (dtete2_Vmoy > dbase2_Vmoy) Then

            valeur1 = (Math.Sqrt((dtete1_Vmoy / 2) ^ 2 - (dbase1_Vmoy / 2) ^ 2) + Math.Sqrt((dtete2_Vmoy / 2) ^ 2 - (dbase2_Vmoy / 2) ^ 2) - (Math.Tan(alpha_n) * ((dbase1_Vmoy / 2) + (dbase2_Vmoy / 2))))
            valeur2 = (Math.PI * module_n_Vmoy * Math.Cos(alpha_n))
            If valeur2 <> 0 Then epsilonA_Vmoy = valeur1 / valeur2 Else epsilonA_Vmoy = 0

        End If

        ' There is no helix, so the overlap ratio is 0. Because beta = 0, beta_b = 0 and Zvirtuel
        ' equals nbdent_Vmoy.
        epsilonB_Vmoy = 0

        beta_b = Math.Atan(Math.Tan(beta) * Math.Cos(alpha_t))

        'nombre de dents virtuel coté pignon au point moyen
        Zvirtuel1 = nbdent1_Vmoy / ((Math.Cos(beta_b) ^ 2) * Math.Cos(beta))

        'nombre de dents virtuel coté roue au point moyen
        Zvirtuel2 = nbdent2_Vmoy / ((Math.Cos(beta_b) ^ 2) * Math.Cos(beta))

        GearRatio_u_Vmoy = nbdent2_Vmoy / nbdent1_Vmoy


        'calcul du coefficient de forme trochoide ISO

        ' dent 1:
        'La dent 1 subit un effort en pied de dent

        k1 = epsilonA_Vmoy / ((Math.Cos(beta_b) ^ 2))
        k2 = (module_n_Vmoy * Zvirtuel1 * Math.Cos(alpha_n))
        k3 = (module_n_Vmoy * Zvirtuel1) + dtete1_Vmoy - dprimitif1_Vmoy
        den1_ISO = 2 * Math.Sqrt((Math.Sqrt((k3 / 2) ^ 2 - (k2 / 2) ^ 2) - (Math.PI * dprimitif1_Vmoy * Math.Cos(beta) * Math.Cos(alpha_n) / (nbdent1_Vmoy) * (k1 - 1))) ^ 2 + (k2 / 2) ^ 2)
        ' alpha_en is the pressure angle at den. gamma_e and alpha_Fen give the angle of the load
        ' direction used in the bending lever arm and in YF.
        alpha_en1_ISO = Math.Acos(k2 / den1_ISO)
        gamma_e1_ISO = ((Math.PI / 2) + 2 * Math.Tan(alpha_n) * deport1_Vmoy) / Zvirtuel1 + invalpha_n - (Math.Tan(alpha_en1_ISO) - alpha_en1_ISO)

        alpha_Fen1_ISO = alpha_en1_ISO - gamma_e1_ISO


        ' dent 2:
        'La dent 2 subit un effort en pied de dent

        k1 = epsilonA_Vmoy / ((Math.Cos(beta_b) ^ 2))
        k2 = (module_n_Vmoy * Zvirtuel2 * Math.Cos(alpha_n))
        k3 = (module_n_Vmoy * Zvirtuel2) + dtete2_Vmoy - dprimitif2_Vmoy

        den2_ISO = 2 * Math.Sqrt((Math.Sqrt((k3 / 2) ^ 2 - (k2 / 2) ^ 2) - (Math.PI * dprimitif2_Vmoy * Math.Cos(beta) * Math.Cos(alpha_n) / (nbdent2_Vmoy) * (k1 - 1))) ^ 2 + (k2 / 2) ^ 2)
        alpha_en2_ISO = Math.Acos(k2 / den2_ISO)
        gamma_e2_ISO = ((Math.PI / 2) + 2 * Math.Tan(alpha_n) * deport2_Vmoy) / Zvirtuel2 + invalpha_n - (Math.Tan(alpha_en2_ISO) - alpha_en2_ISO)

        alpha_Fen2_ISO = alpha_en2_ISO - gamma_e2_ISO

        '******* coeff Yf profil trochoide *******

        ' dent 1
        'La dent 1 subit un effort en pied de dent(effort F hors de l'axe de la dent)

        If FormePied1 = "trocoide" Then

            ' hfP is the root depth from the pitch line corrected by deport, and rhoFpv is the
            ' fillet radius rf. E, G and H feed the angle equation below.
            hfP_1_ISO = ((dprimitif1_Vmoy + (2 * deport1_Vmoy * module_n_Vmoy) - dpied1_Vmoy) / 2)
            rhoFpv_1_ISO = rf1

            E1_ISO = ((Math.PI / 4) * module_n_Vmoy) - (hfP_1_ISO * Math.Tan(alpha_n)) - ((1 - Math.Sin(alpha_n)) * (rhoFpv_1_ISO / Math.Cos(alpha_n)))
            G1_ISO = (rhoFpv_1_ISO / module_n_Vmoy) - (hfP_1_ISO / module_n_Vmoy) + deport1_Vmoy
            H1_ISO = ((2 / Zvirtuel1) * ((Math.PI / 2) - (E1_ISO / module_n_Vmoy))) - (Math.PI / 3)

            'determination de l'angle teta1_ISO par itération
            teta1_ISO = 0
            Do
                a = 2 * G1_ISO / Zvirtuel1 * Math.Tan(teta1_ISO) - H1_ISO
                teta1_ISO += 0.0001
            Loop While Not a - teta1_ISO < 0.00001

            'epaisseur d'épaisseur de la dent à son  point d'application de la charge F 
            SFn_1_ISO = (((Zvirtuel1) * Math.Sin((Math.PI / 3) - teta1_ISO)) + (Math.Sqrt(3) * (G1_ISO / Math.Cos(teta1_ISO) - rhoFpv_1_ISO / module_n_Vmoy))) * module_n_Vmoy

            'bras de levier du moment de flexion
            hFe_1_ISO = 0.5 * ((Math.Cos(gamma_e1_ISO) - (Math.Sin(gamma_e1_ISO) * Math.Tan(alpha_Fen1_ISO))) * (den1_ISO / module_n_Vmoy) - (Zvirtuel1 * Math.Cos((Math.PI / 3) - teta1_ISO)) - ((G1_ISO / Math.Cos(teta1_ISO)) - (rhoFpv_1_ISO / module_n_Vmoy))) * module_n_Vmoy

            ' YF = 6·(hFe/m)·cos(alpha_Fen)/((SFn/m)²·cos(alpha_n)).
            YF_1_ISO = (6 * (hFe_1_ISO / module_n_Vmoy) * Math.Cos(alpha_Fen1_ISO)) / (((SFn_1_ISO / module_n_Vmoy) ^ 2) * Math.Cos(alpha_n))

        End If

        ' dent 2
        'La dent 2 subit un effort en pied de dent(effort F hors de l'axe de la dent)
        If FormePied2 = "trocoide" Then

            hfP_2_ISO = ((dprimitif2_Vmoy + (2 * deport2_Vmoy * module_n_Vmoy) - dpied2_Vmoy) / 2)
            rhoFpv_2_ISO = rf2

            E2_ISO = ((Math.PI / 4) * module_n_Vmoy) - (hfP_2_ISO * Math.Tan(alpha_n)) - ((1 - Math.Sin(alpha_n)) * (rhoFpv_2_ISO / Math.Cos(alpha_n)))
            G2_ISO = (rhoFpv_2_ISO / module_n_Vmoy) - (hfP_2_ISO / module_n_Vmoy) + deport2_Vmoy
            H2_ISO = ((2 / Zvirtuel2) * ((Math.PI / 2) - (E2_ISO / module_n_Vmoy))) - (Math.PI / 3)

            'détermination de l'angle teta2_ISO par itération
            teta2_ISO = 0
            Do
                a = 2 * G2_ISO / Zvirtuel2 * Math.Tan(teta2_ISO) - H2_ISO
                teta2_ISO += 0.0001

            Loop While Not a - teta2_ISO < 0.00001

            'epaisseur d'épaisseur de la dent à son  point d'application de la charge F 
            SFn_2_ISO = (((Zvirtuel2) * Math.Sin((Math.PI / 3) - teta2_ISO)) + (Math.Sqrt(3) * (G2_ISO / Math.Cos(teta2_ISO) - rhoFpv_2_ISO / module_n_Vmoy))) * module_n_Vmoy

            'bras de levier du moment de flexion
            hFe_2_ISO = 0.5 * ((Math.Cos(gamma_e2_ISO) - (Math.Sin(gamma_e2_ISO) * Math.Tan(alpha_Fen2_ISO))) * (den2_ISO / module_n_Vmoy) - (Zvirtuel2 * Math.Cos((Math.PI / 3) - teta2_ISO)) - ((G2_ISO / Math.Cos(teta2_ISO)) - (rhoFpv_2_ISO / module_n_Vmoy))) * module_n_Vmoy

            YF_2_ISO = (6 * (hFe_2_ISO / module_n_Vmoy) * Math.Cos(alpha_Fen2_ISO)) / (((SFn_2_ISO / module_n_Vmoy) ^ 2) * Math.Cos(alpha_n))

        End If
        '******* coeff Yf profil DROIT *****
        'On calcule directement le profil droit à partir du profil trochoidal.
        ' dent 1

        If FormePied1 = "rayon" Then

            anglephib = ((1 / nbdent1_Vmoy) * (((Math.PI / 2) + 2 * deport1_Vmoy * Math.Tan(alpha_n))) + invalpha_t)
            angleteta = (Math.PI / 2 - anglephib)
            rbase = dbase1_Vmoy / 2
            rtete = dtete1_Vmoy / 2
            rpied = dpied1_Vmoy / 2
            ' rpied + rf is the radius of the centre of a fillet circle tangent to the root
            ' circle. Below the base circle, the centre angle is offset by asin(rf/(rpied + rf)).
            If ((rpied + rf1) < rbase) Then
                alphapied = Math.Asin(rf1 / (rpied + rf1))
                tetapied = angleteta - alphapied

                X4 = (rpied + rf1) * Math.Cos(tetapied)
                Y4 = (rpied + rf1) * Math.Sin(tetapied)
            End If

            ' At or above the base circle, the centre angle is corrected through the involute of
            ' anglePhi. X4 and Y4 are the fillet-centre coordinates used by both cases.
            If ((rpied + rf1) >= rbase) Then
                anglePhi2 = Math.Acos(rbase / (rpied + rf1))
                longa = (rpied + rf1) * Math.Sin(anglePhi2)
                longb = longa - rf1
                anglePhi1 = Math.Atan(longb / rbase)
                long_P0_P3 = longb / Math.Sin(anglePhi1)
                anglePhi = Math.Acos(rbase / long_P0_P3)
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Math.PI / 2 - anglephib + invPhi
                deltaPhi = anglePhi2 - anglePhi1
                X4 = ((rpied + rf1) * Math.Cos((angleteta - deltaPhi)))
                Y4 = ((rpied + rf1) * Math.Sin((angleteta - deltaPhi)))
            End If


            ' SFn and hFe are taken at the point where the fillet meets a 30° tangent (cos π/6,
            ' sin π/6). alpha_Fen1_ISO from 247 is reused for the load direction.
            SFn_1_DR = 2 * (X4 - rf1 * (Math.Cos(Math.PI / 6))) * (Math.Cos(beta))
            hFe_1_DR = ((rbase) / Math.Cos(alpha_Fen1_ISO)) - (Y4 - rf1 * Math.Sin(Math.PI / 6))
            YF_1_DR = (6 * (hFe_1_DR / module_n_Vmoy) * Math.Cos(alpha_Fen1_ISO)) / (((SFn_1_DR / module_n_Vmoy) ^ 2) * Math.Cos(alpha_n))


        End If

        ' dent 2

        If FormePied2 = "rayon" Then

            anglephib = ((1 / nbdent2_Vmoy) * (((Math.PI / 2) + 2 * deport2_Vmoy * Math.Tan(alpha_n))) + invalpha_t)
            angleteta = (Math.PI / 2 - anglephib)
            rbase = dbase2_Vmoy / 2
            rtete = dtete2_Vmoy / 2
            rpied = dpied2_Vmoy / 2

            If ((rpied + rf2) < rbase) Then
                alphapied = Math.Asin(rf2 / (rpied + rf2))
                tetapied = angleteta - alphapied

                X4 = (rpied + rf2) * Math.Cos(tetapied)
                Y4 = (rpied + rf2) * Math.Sin(tetapied)
            End If

            If ((rpied + rf2) >= rbase) Then
                anglePhi2 = Math.Acos(rbase / (rpied + rf2))
                longa = (rpied + rf2) * Math.Sin(anglePhi2)
                longb = longa - rf2
                anglePhi1 = Math.Atan(longb / rbase)
                long_P0_P3 = longb / Math.Sin(anglePhi1)
                anglePhi = Math.Acos(rbase / long_P0_P3)
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Math.PI / 2 - anglephib + invPhi
                deltaPhi = anglePhi2 - anglePhi1
                X4 = ((rpied + rf2) * Math.Cos((angleteta - deltaPhi)))
                Y4 = ((rpied + rf2) * Math.Sin((angleteta - deltaPhi)))
            End If

            SFn_2_DR = 2 * (X4 - rf2 * (Math.Cos(Math.PI / 6))) * (Math.Cos(beta))
            hFe_2_DR = ((rbase) / Math.Cos(alpha_Fen2_ISO)) - (Y4 - rf2 * Math.Sin(Math.PI / 6))
            YF_2_DR = (6 * (hFe_2_DR / module_n_Vmoy) * Math.Cos(alpha_Fen2_ISO)) / (((SFn_2_DR / module_n_Vmoy) ^ 2) * Math.Cos(alpha_n))

        End If

        'calcul du rayon de raccordement pour profil trochoide
        rhoF_1_ISO = ((rhoFpv_1_ISO / module_n_Vmoy) + (2 * (G1_ISO ^ 2) / ((Math.Cos(teta1_ISO)) * ((Zvirtuel1 * ((Math.Cos(teta1_ISO)) ^ 2)) - (2 * G1_ISO))))) * module_n_Vmoy
        rhoF_2_ISO = ((rhoFpv_2_ISO / module_n_Vmoy) + (2 * (G2_ISO ^ 2) / ((Math.Cos(teta2_ISO)) * ((Zvirtuel2 * ((Math.Cos(teta2_ISO)) ^ 2)) - (2 * G2_ISO))))) * module_n_Vmoy

        ' "vif" uses a fillet radius of 0.01. Any other text leaves rhoF unchanged.
        If FormePied1 = "rayon" Then rhoF_1 = rf1
        If FormePied1 = "trocoide" Then rhoF_1 = rhoF_1_ISO
        If FormePied1 = "vif" Then rhoF_1 = 0.01
        If FormePied2 = "rayon" Then rhoF_2 = rf2
        If FormePied2 = "trocoide" Then rhoF_2 = rhoF_2_ISO
        If FormePied2 = "vif" Then rhoF_2 = 0.01

        'determination du coefficient de concentration de contraintes Ys1_ISO
        'dent 1
        k1 = SFn_1_ISO / (2 * rhoF_1)
        k2 = SFn_1_ISO / hFe_1_ISO

        k3 = (1 / (1.21 + (2.3 / k2)))

        YS_1_ISO = ((1.2 + (0.13 * k2)) * (k1 ^ k3))

        'dent 2 
        k1 = SFn_2_ISO / (2 * rhoF_2)
        k2 = SFn_2_ISO / hFe_2_ISO

        k3 = (1 / (1.21 + (2.3 / k2)))

        YS_2_ISO = ((1.2 + (0.13 * k2)) * (k1 ^ k3))
        'determination du coefficient de concentration de contraintes Ys1_DR
        'dent 1
        k1 = SFn_1_DR / (2 * rhoF_1)
        k2 = SFn_1_DR / hFe_1_DR

        k3 = (1 / (1.21 + (2.3 / k2)))

        YSa_1_DR = ((1.2 + (0.13 * k2)) * (k1 ^ k3))

        'dent 2 
        k1 = SFn_2_DR / (2 * rhoF_2)
        k2 = SFn_2_DR / hFe_2_DR

        k3 = (1 / (1.21 + (2.3 / k2)))

        YSa_2_DR = ((1.2 + (0.13 * k2)) * (k1 ^ k3))

        'determination du facteur(coeff) d'helice Ybeta ( point moyen)


        If epsilonB_Vmoy <> 0 Then
            If beta < (Math.PI / 6) Then Ybeta = 1 - epsilonB_Vmoy * (beta / (2 * Math.PI / 3))
            If beta >= (Math.PI / 6) Then Ybeta = 1 - (1 / 4) * epsilonB_Vmoy
            If Ybeta <= 3 / 4 Then Ybeta = 3 / 4
        Else
            Ybeta = 1
        End If

        Ybeta_ISO = Ybeta


        YB_1_ISO = 1
        YB_2_ISO = 1
        YDT_ISO = 1

        'DENT 1
        'determination de la contrainte en pied de dent

        If FormePied1 = "trocoide" Then

            ' Nominal load per unit width and module, multiplied by the form, stress-correction
            ' and unit factors. largdent1 and largdent2 are used here, not largdent_min.
            sigmaF0_1_ISO = ((forceTang_1_2 / (largdent1 * module_n_Vmoy)) * YF_1_ISO * YS_1_ISO * Ybeta_ISO * YB_1_ISO * YDT_ISO)
            sigmaF0_1_DR = 0

        End If

        If FormePied1 = "rayon" Then

            sigmaF0_1_ISO = 0
            sigmaF0_1_DR = ((forceTang_1_2 / (largdent1 * module_n_Vmoy)) * YF_1_DR * YSa_1_DR * Ybeta_ISO * YB_1_ISO * YDT_ISO)

        End If


        'DENT 2
        'determination de la contrainte en pied de dent

        If FormePied2 = "trocoide" Then

            sigmaF0_2_ISO = ((forceTang_1_2 / (largdent2 * module_n_Vmoy)) * YF_2_ISO * YS_2_ISO * Ybeta_ISO * YB_2_ISO * YDT_ISO)
            sigmaF0_2_DR = 0

        End If

        If FormePied2 = "rayon" Then

            sigmaF0_2_ISO = 0
            sigmaF0_2_DR = ((forceTang_1_2 / (largdent2 * module_n_Vmoy)) * YF_2_DR * YSa_2_DR * Ybeta_ISO * YB_2_ISO * YDT_ISO)

        End If

        ' Poisson ratio fixed at 0.3 for both materials. With modElast = 210000 for both, ZE =
        ' sqrt(1/(π·2·0.91/210000)) ≈ 191.6.
        Cpoisson1 = 0.3
        Cpoisson2 = 0.3
        ZE = Math.Sqrt(1 / (Math.PI * (((1 - (Cpoisson1 ^ 2)) / (modElast1)) + ((1 - (Cpoisson2 ^ 2)) / modElast2))))

        'determination coeff Zh 
        If (alpha_wt1 > 0) Then
            ' With beta_b = 0 and alpha_wt1 = alpha_t, this reduces to sqrt(2/(sin·cos)). For 20°,
            ' ZH ≈ 2.495.
            ZH = Math.Sqrt(2 * Math.Cos(beta_b) * Math.Cos(alpha_wt1) / (((Math.Cos(alpha_t)) ^ 2) * Math.Sin(alpha_wt1)))
        End If

        'determination coeff Zepsilon
        If epsilonA_Vmoy > 0 Then
            ' With epsilonB_Vmoy = 0, Zepsilon = sqrt((4 − epsilonA_Vmoy)/3). For a ratio of 1.6
            ' this gives about 0.894. A non-positive ratio leaves Zepsilon unchanged.
            If (epsilonB_Vmoy < 1) Then
                If ((4 - epsilonA_Vmoy) / 3 * (1 - epsilonB_Vmoy) + epsilonB_Vmoy / epsilonA_Vmoy) >= 0 Then
                    Zepsilon = Math.Sqrt((4 - epsilonA_Vmoy) / 3 * (1 - epsilonB_Vmoy) + epsilonB_Vmoy / epsilonA_Vmoy)
                End If
            End If

            If (epsilonB_Vmoy >= 1) Then
                If Math.Abs(1 / epsilonA_Vmoy) >= 0 Then
                    Zepsilon = Math.Sqrt(Math.Abs(1 / epsilonA_Vmoy))
                End If
            End If
        End If

        'determination du coef Zbeta
        Zbeta = Math.Sqrt(Math.Cos(beta))


        'NORME ISO
        'algorithme de Hertz
        sigmaH0_NF_ISO = ZH * ZE * Zepsilon * Zbeta * Math.Sqrt(((forceTang_1_2) / (largdent_min * dprimitif1_Vmoy)) * ((GearRatio_u_Vmoy + 1) / (GearRatio_u_Vmoy)))

        ' *****************************************************

        frm_tracage.tracage_profil_denture()

        ' Leaves before L0 so a successful pass shows no message.
        Exit Sub


' Shows text entry 6400 with " error 60" under the program title. Nothing is reset.
L0:     message = texte_objets(6400)
        MsgBox(message & " error 60", MsgBoxStyle.Critical, titre_logiciel)
        Exit Sub


    End Sub

End Module
