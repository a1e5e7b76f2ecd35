Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

' Geometry kernel, part 3: ISO 1328 tolerances, inspection dimensions and their limits
' for exter, inter, cremaillere, roue-vis and epicycloidal, called by calcul_exter_inter_crem_vis
' after the geometry (part 1), the epicyclic part (part 4) and the strength part (part 2).
' Globals filled here (element 3 only for epicycloidal, where it is the ring):
'   ISO 1328-1/-2 (µm)  Pt_fpT1-3 Gd_FpT1-3 FalphaT1-3 ffalphaT1-3 fHalphaT1-3 FbetaT1-3
'                       ffbetaT1-3 fHbetaT1-3 Gd_Fi1-3 Pt_fi1-3 FrT1-3 (mn/d*_moyen_ISO1328)
'   spans, thickness    wkn1-3_p wkt1-3_p and _min/_max, sn1_p st1_p and _min/_max (worm, rack),
'                       C_deport1-3_min/_max
'   over pins / balls   L1_i C1_i C2_i C4_i dc_i and their min/max (i = 1..3)
'   master gear test    TR1-3_min/_moy/_max, distance_tete1-3, distance_pied1-3 (and the
'                       *_TR working values of mod_variables)
Partial Module calculs

    Public Sub calcul_iso1328_controle_exter_inter_crem_vis()
        Const pi As Double = 3.14159265358979
        Dim cremaillere_vis As Boolean, ring2 As Boolean, avec3 As Boolean
        Dim e_x As Double, ha_etalon As Double, x_etalon As Double

        ' Any runtime error jumps to L0 and only shows a message, as in the siblings.
        On Error GoTo L0

        cremaillere_vis = (type_engrenage = "cremaillere" Or type_engrenage = "roue-vis")
        ring2 = (type_engrenage = "inter")
        avec3 = (type_engrenage = "epicycloidal")

        '*********************************************
        ' ISO 1328-1 / ISO 1328-2 : écarts admissibles
        '*********************************************
        ' The rack (element 1 of cremaillere) has no reference diameter: no values.
        If type_engrenage = "cremaillere" Then
            Call tolerances_ISO1328(0, largdent1, qualite1, Pt_fpT1, Gd_FpT1, FalphaT1, ffalphaT1, fHalphaT1, FbetaT1, ffbetaT1, fHbetaT1, Gd_Fi1, Pt_fi1, FrT1)
        Else
            Call tolerances_ISO1328(dprimitif1, largdent1, qualite1, Pt_fpT1, Gd_FpT1, FalphaT1, ffalphaT1, fHalphaT1, FbetaT1, ffbetaT1, fHbetaT1, Gd_Fi1, Pt_fi1, FrT1)
        End If
        d1_moyen_ISO1328 = F_moyenne_ISO1328(dprimitif1, New Double() {5, 20, 50, 125, 280, 560, 1000, 1600, 2500, 4000, 6000, 8000, 10000})
        Call tolerances_ISO1328(dprimitif2, largdent2, qualite2, Pt_fpT2, Gd_FpT2, FalphaT2, ffalphaT2, fHalphaT2, FbetaT2, ffbetaT2, fHbetaT2, Gd_Fi2, Pt_fi2, FrT2)
        d2_moyen_ISO1328 = F_moyenne_ISO1328(dprimitif2, New Double() {5, 20, 50, 125, 280, 560, 1000, 1600, 2500, 4000, 6000, 8000, 10000})
        If avec3 Then
            Call tolerances_ISO1328(dprimitif3, largdent3, qualite3, Pt_fpT3, Gd_FpT3, FalphaT3, ffalphaT3, fHalphaT3, FbetaT3, ffbetaT3, fHbetaT3, Gd_Fi3, Pt_fi3, FrT3)
            d3_moyen_ISO1328 = F_moyenne_ISO1328(dprimitif3, New Double() {5, 20, 50, 125, 280, 560, 1000, 1600, 2500, 4000, 6000, 8000, 10000})
        Else
            Call tolerances_ISO1328(0, largdent3, qualite3, Pt_fpT3, Gd_FpT3, FalphaT3, ffalphaT3, fHalphaT3, FbetaT3, ffbetaT3, fHbetaT3, Gd_Fi3, Pt_fi3, FrT3)
            d3_moyen_ISO1328 = 0
        End If
        mn_moyen_ISO1328 = F_moyenne_ISO1328(module_n, New Double() {0.5, 2, 3.5, 6, 10, 16, 25, 40, 70})

        '*********************************************
        ' élément 1 : cote sur k dents, ou épaisseur (vis, crémaillère)
        '*********************************************
        If cremaillere_vis Then
            ' Worm and rack are checked on their thickness at the pitch line, the control form's
            ' element 1 tolerances giving its limits.
            sn1_p = sn1
            sn1_p_min = sn1 + tol_wk1_min
            sn1_p_max = sn1 + tol_wk1_max
            st1_p = sn1_p / Math.Cos(beta)
            st1_p_min = sn1_p_min / Math.Cos(beta)
            st1_p_max = sn1_p_max / Math.Cos(beta)
            ' Equivalent shifts of the thickness limits.
            C_deport1_min = (sn1_p_min - module_n * pi / 2) / (2 * module_n * Math.Tan(alpha_n))
            C_deport1_max = (sn1_p_max - module_n * pi / 2) / (2 * module_n * Math.Tan(alpha_n))
            wkn1_p = 0
            wkn1_p_min = 0
            wkn1_p_max = 0
            wkt1_p = 0
            wkt1_p_min = 0
            wkt1_p_max = 0
            ' Measurement over a wire Dpige1_p laid in a space: the space width at the pitch line
            ' is the axial pitch minus the thickness; the straight flanks make the angle alpha_t.
            ' Worm (three wires): M = d1 - e/tan(a) + D*(1 + 1/sin(a)); rack: height over the
            ' wire from the rack back, half of the correction.
            e_x = pi * module_t - st1_p
            dc_1 = F_cote_fil(e_x)
            e_x = pi * module_t - st1_p_min
            dcmin_1 = F_cote_fil(e_x)
            e_x = pi * module_t - st1_p_max
            dcmax_1 = F_cote_fil(e_x)
            L1_1 = 0
            L1min_1 = 0
            L1max_1 = 0
            C1_1 = 0
            C1min_1 = 0
            C1max_1 = 0
            C2_1 = 0
            C2min_1 = 0
            C2max_1 = 0
            C4_1 = 0
            C4min_1 = 0
            C4max_1 = 0
        Else
            sn1_p = 0
            sn1_p_min = 0
            sn1_p_max = 0
            st1_p = 0
            st1_p_min = 0
            st1_p_max = 0
            Call cotes_controle(nbdent1, deport1, dbase1, k1_p, tol_wk1_min, tol_wk1_max, Dpige1_p, False, _
                wkn1_p, wkn1_p_min, wkn1_p_max, wkt1_p, wkt1_p_min, wkt1_p_max, C_deport1_min, C_deport1_max, _
                L1_1, L1min_1, L1max_1, C1_1, C1min_1, C1max_1, C2_1, C2min_1, C2max_1, C4_1, C4min_1, C4max_1)
            dc_1 = 0
            dcmin_1 = 0
            dcmax_1 = 0
        End If

        '*********************************************
        ' éléments 2 et 3
        '*********************************************
        Call cotes_controle(nbdent2, deport2, dbase2, k2_p, tol_wk2_min, tol_wk2_max, Dpige2_p, ring2, _
            wkn2_p, wkn2_p_min, wkn2_p_max, wkt2_p, wkt2_p_min, wkt2_p_max, C_deport2_min, C_deport2_max, _
            L1_2, L1min_2, L1max_2, C1_2, C1min_2, C1max_2, C2_2, C2min_2, C2max_2, C4_2, C4min_2, C4max_2)
        dc_2 = 0
        dcmin_2 = 0
        dcmax_2 = 0
        If avec3 Then
            Call cotes_controle(nbdent3, deport3, dbase3, k3_p, tol_wk3_min, tol_wk3_max, Dpige3_p, True, _
                wkn3_p, wkn3_p_min, wkn3_p_max, wkt3_p, wkt3_p_min, wkt3_p_max, C_deport3_min, C_deport3_max, _
                L1_3, L1min_3, L1max_3, C1_3, C1min_3, C1max_3, C2_3, C2min_3, C2max_3, C4_3, C4min_3, C4max_3)
        Else
            wkn3_p = 0
            wkn3_p_min = 0
            wkn3_p_max = 0
            wkt3_p = 0
            wkt3_p_min = 0
            wkt3_p_max = 0
            C_deport3_min = 0
            C_deport3_max = 0
            L1_3 = 0
            L1min_3 = 0
            L1max_3 = 0
            C1_3 = 0
            C1min_3 = 0
            C1max_3 = 0
            C2_3 = 0
            C2min_3 = 0
            C2max_3 = 0
            C4_3 = 0
            C4min_3 = 0
            C4max_3 = 0
        End If
        dc_3 = 0
        dcmin_3 = 0
        dcmax_3 = 0

        '*********************************************
        ' contrôle composé radial sur roue étalon (TR)
        '*********************************************
        ' Element 1: a gear (not the rack, not the worm).
        If cremaillere_vis Then
            TR1_min = 0
            TR1_moy = 0
            TR1_max = 0
            distance_tete1 = 0
            distance_pied1 = 0
        Else
            Call entraxe_etalon(nbdent1, deport1, nbdent1_Etalon, deport1_Etalon, tol_wk_min_TR1, tol_wk_max_TR1, Fi_TR1, False, _
                sn_moy_TR1, deport_moy_TR1, invalpha_w_TR1, alpha_w_TR1, entraxe_TR1_min, dPrimFonct_TR1, TR1_min, TR1_moy, TR1_max, _
                distance_tete1, distance_pied1)
        End If
        ' Element 2: against a master rack of thickness st2_Etalon for the rack pair, a master
        ' gear otherwise.
        If type_engrenage = "cremaillere" Then
            ' The pinion rolls without backlash on the master rack line where the rack thickness is
            ' the pinion's space width: that line lies (st2_Etalon + st2 - pt)/(2*tan(alpha_t))
            ' above the rack reference line.
            deport_moy_TR2 = deport2 + (tol_wk_min_TR2 + tol_wk_max_TR2) / 2 / (2 * module_n * Math.Sin(alpha_n))
            sn_moy_TR2 = module_n * pi / 2 + 2 * module_n * deport_moy_TR2 * Math.Tan(alpha_n)
            TR2_moy = dprimitif2 / 2 + (st2_Etalon + sn_moy_TR2 / Math.Cos(beta) - pi * module_t) / (2 * Math.Tan(alpha_t))
            x_etalon = deport2 + tol_wk_min_TR2 / (2 * module_n * Math.Sin(alpha_n))
            entraxe_TR2_min = dprimitif2 / 2 + (st2_Etalon + (module_n * pi / 2 + 2 * module_n * x_etalon * Math.Tan(alpha_n)) / Math.Cos(beta) - pi * module_t) / (2 * Math.Tan(alpha_t))
            TR2_min = entraxe_TR2_min - Fi_TR2 / 2
            x_etalon = deport2 + tol_wk_max_TR2 / (2 * module_n * Math.Sin(alpha_n))
            TR2_max = dprimitif2 / 2 + (st2_Etalon + (module_n * pi / 2 + 2 * module_n * x_etalon * Math.Tan(alpha_n)) / Math.Cos(beta) - pi * module_t) / (2 * Math.Tan(alpha_t)) + Fi_TR2 / 2
            alpha_w_TR2 = alpha_t
            invalpha_w_TR2 = invalpha_t
            dPrimFonct_TR2 = dprimitif2
            ' Master rack of the ISO 53 basic rack: addendum mn, dedendum 1.25 mn.
            ha_etalon = module_n
            distance_tete2 = TR2_moy - ha_etalon
            distance_pied2 = TR2_moy + 1.25 * module_n
        Else
            Call entraxe_etalon(nbdent2, deport2, nbdent2_Etalon, deport2_Etalon, tol_wk_min_TR2, tol_wk_max_TR2, Fi_TR2, ring2, _
                sn_moy_TR2, deport_moy_TR2, invalpha_w_TR2, alpha_w_TR2, entraxe_TR2_min, dPrimFonct_TR2, TR2_min, TR2_moy, TR2_max, _
                distance_tete2, distance_pied2)
        End If
        ' Element 3: the ring of the epicyclic train.
        If avec3 Then
            Call entraxe_etalon(nbdent3, deport3, nbdent3_Etalon, deport3_Etalon, tol_wk_min_TR3, tol_wk_max_TR3, Fi_TR3, True, _
                sn_moy_TR3, deport_moy_TR3, invalpha_w_TR3, alpha_w_TR3, entraxe_TR3_min, dPrimFonct_TR3, TR3_min, TR3_moy, TR3_max, _
                distance_tete3, distance_pied3)
        Else
            TR3_min = 0
            TR3_moy = 0
            TR3_max = 0
            distance_tete3 = 0
            distance_pied3 = 0
        End If

        Exit Sub
L0:
        message = texte_objets(6400)
        MsgBox(message & " error 12", MsgBoxStyle.Critical, titre_logiciel)
    End Sub

    ''' <summary>
    ''' ISO 1328-1 (pitch, profile, helix), ISO 1328-2 (radial composite) and the runout of its
    ''' annex, in µm, for grade Q: the grade 5 formula on the geometric means of the ranges of mn,
    ''' d and b, times 2^((Q-5)/2), rounded as the standard says (to 1 µm above 10 µm, to 0.5 µm
    ''' from 5 to 10 µm, to 0.1 µm below). A zero diameter gives zeros.
    ''' </summary>
    Private Sub tolerances_ISO1328(ByVal d As Double, ByVal b As Double, ByVal Q As Double, _
        ByRef fpt As Double, ByRef Fp As Double, ByRef Falpha As Double, ByRef ffalpha As Double, ByRef fHalpha As Double, _
        ByRef Fbeta As Double, ByRef ffbeta As Double, ByRef fHbeta As Double, ByRef Fi2 As Double, ByRef fi2_ As Double, ByRef Fr As Double)
        Dim m As Double, dm As Double, bm As Double, m2 As Double, d2 As Double, k As Double

        If d <= 0 Then
            fpt = 0 : Fp = 0 : Falpha = 0 : ffalpha = 0 : fHalpha = 0
            Fbeta = 0 : ffbeta = 0 : fHbeta = 0 : Fi2 = 0 : fi2_ = 0 : Fr = 0
            Exit Sub
        End If
        m = F_moyenne_ISO1328(module_n, New Double() {0.5, 2, 3.5, 6, 10, 16, 25, 40, 70})
        dm = F_moyenne_ISO1328(d, New Double() {5, 20, 50, 125, 280, 560, 1000, 1600, 2500, 4000, 6000, 8000, 10000})
        bm = F_moyenne_ISO1328(b, New Double() {4, 10, 20, 40, 80, 160, 250, 400, 650, 1000})
        ' ISO 1328-2 has its own ranges for the radial composite values.
        m2 = F_moyenne_ISO1328(module_n, New Double() {0.2, 0.5, 0.8, 1, 1.5, 2.5, 4, 6, 10})
        d2 = F_moyenne_ISO1328(d, New Double() {5, 20, 50, 125, 280, 560, 1000})
        k = 2 ^ ((Q - 5) / 2)

        fpt = F_arrondi_ISO1328((0.3 * (m + 0.4 * Math.Sqrt(dm)) + 4) * k)
        Fp = F_arrondi_ISO1328((0.3 * m + 1.25 * Math.Sqrt(dm) + 7) * k)
        Falpha = F_arrondi_ISO1328((3.2 * Math.Sqrt(m) + 0.22 * Math.Sqrt(dm) + 0.7) * k)
        ffalpha = F_arrondi_ISO1328((2.5 * Math.Sqrt(m) + 0.17 * Math.Sqrt(dm) + 0.5) * k)
        fHalpha = F_arrondi_ISO1328((2 * Math.Sqrt(m) + 0.14 * Math.Sqrt(dm) + 0.5) * k)
        Fbeta = F_arrondi_ISO1328((0.1 * Math.Sqrt(dm) + 0.63 * Math.Sqrt(bm) + 4.2) * k)
        ffbeta = F_arrondi_ISO1328((0.07 * Math.Sqrt(dm) + 0.45 * Math.Sqrt(bm) + 3) * k)
        fHbeta = ffbeta
        Fi2 = F_arrondi_ISO1328((3.2 * m2 + 1.01 * Math.Sqrt(d2) + 6.4) * k)
        fi2_ = F_arrondi_ISO1328((2.96 * m2 + 0.01 * Math.Sqrt(d2) + 0.8) * k)
        Fr = F_arrondi_ISO1328((0.24 * m + 1.0 * Math.Sqrt(dm) + 5.6) * k)
    End Sub

    ''' <summary>
    ''' Geometric mean of the bounds of the range of the table that holds v (lower bound of the
    ''' first range included); a value beyond the table takes its last range.
    ''' </summary>
    Private Function F_moyenne_ISO1328(ByVal v As Double, ByVal bornes() As Double) As Double
        Dim i As Integer
        For i = 1 To UBound(bornes) - 1
            If v <= bornes(i) Then Return Math.Sqrt(bornes(i - 1) * bornes(i))
        Next i
        Return Math.Sqrt(bornes(UBound(bornes) - 1) * bornes(UBound(bornes)))
    End Function

    Private Function F_arrondi_ISO1328(ByVal v As Double) As Double
        If v > 10 Then Return Math.Round(v, 0, MidpointRounding.AwayFromZero)
        If v >= 5 Then Return Math.Round(v * 2, 0, MidpointRounding.AwayFromZero) / 2
        Return Math.Round(v, 1, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Measurement over a wire Dpige1_p in a worm or rack space of axial width e at the pitch line.
    ''' </summary>
    Private Function F_cote_fil(ByVal e As Double) As Double
        Dim correction As Double
        correction = Dpige1_p * (1 + 1 / Math.Sin(alpha_t)) - e / Math.Tan(alpha_t)
        If type_engrenage = "roue-vis" Then
            Return dprimitif1 + correction
        Else
            Return dprimitif1 + correction / 2
        End If
    End Function

    ''' <summary>
    ''' Span over k_p teeth with its tolerances, the shifts of the tolerance limits, and the
    ''' measurement over two pins Dpige_p (calcul_gauche's steps). For an internal ring (interne)
    ''' the span is that of its mirror external gear, as part 1 computes it, and the pins lie in
    ''' the spaces: inv(teta) = (pi/2 + 2x tan(an) - D/(mn cos(an)))/z + inv(at), and the
    ''' dimension between the pins is 2L - D.
    ''' </summary>
    Private Sub cotes_controle(ByVal z As Double, ByVal x As Double, ByVal db As Double, ByVal k_p As Double, _
        ByVal tol_min As Double, ByVal tol_max As Double, ByVal Dp As Double, ByVal interne As Boolean, _
        ByRef wkn As Double, ByRef wkn_min As Double, ByRef wkn_max As Double, _
        ByRef wkt As Double, ByRef wkt_min As Double, ByRef wkt_max As Double, _
        ByRef x_min As Double, ByRef x_max As Double, _
        ByRef L1 As Double, ByRef L1min As Double, ByRef L1max As Double, _
        ByRef C1 As Double, ByRef C1min As Double, ByRef C1max As Double, _
        ByRef C2 As Double, ByRef C2min As Double, ByRef C2max As Double, _
        ByRef C4 As Double, ByRef C4min As Double, ByRef C4max As Double)
        Const pi As Double = 3.14159265358979
        Dim signe As Double

        If z = 0 Then z = 1
        wkn = module_n * Math.Cos(alpha_n) * (pi * (k_p - 1 / 2) + z * invalpha_t + 2 * x * Math.Tan(alpha_n))
        wkn_min = wkn + tol_min
        wkn_max = wkn + tol_max
        ' The shift is solved back from each toleranced span.
        x_min = (wkn_min - ((k_p - 1 / 2) * pi + z * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
        x_max = (wkn_max - ((k_p - 1 / 2) * pi + z * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
        wkt = wkn / Math.Cos(beta_b)
        wkt_min = wkn_min / Math.Cos(beta_b)
        wkt_max = wkn_max / Math.Cos(beta_b)

        ' Pins: outside the teeth of an external gear, inside the spaces of a ring.
        If interne Then signe = -1 Else signe = 1
        L1 = F_rayon_pige(z, x, db, Dp, signe)
        L1min = F_rayon_pige(z, x_min, db, Dp, signe)
        L1max = F_rayon_pige(z, x_max, db, Dp, signe)
        If z / 2 - Int(z / 2) = 0 Then
            ' Even tooth count: opposite pins.
            C1 = 2 * L1 + signe * Dp
            C1min = 2 * L1min + signe * Dp
            C1max = 2 * L1max + signe * Dp
            C2 = 0
            C2min = 0
            C2max = 0
            C4 = 0
            C4min = 0
            C4max = 0
        Else
            ' Odd tooth count: C2 across the nearest pins, C4 the other odd-count form.
            C1 = 0
            C1min = 0
            C1max = 0
            C2 = 2 * L1 * Math.Cos(pi / (2 * z)) + signe * Dp
            C2min = 2 * L1min * Math.Cos(pi / (2 * z)) + signe * Dp
            C2max = 2 * L1max * Math.Cos(pi / (2 * z)) + signe * Dp
            C4 = L1 * (1 + Math.Cos(pi / z)) + signe * Dp
            C4min = L1min * (1 + Math.Cos(pi / z)) + signe * Dp
            C4max = L1max * (1 + Math.Cos(pi / z)) + signe * Dp
        End If
    End Sub

    ''' <summary>Radius of the centre of a pin Dp: base radius over cos(teta).</summary>
    Private Function F_rayon_pige(ByVal z As Double, ByVal x As Double, ByVal db As Double, ByVal Dp As Double, ByVal signe As Double) As Double
        Const pi As Double = 3.14159265358979
        Dim inv_teta As Double
        If signe > 0 Then
            inv_teta = (Dp / (module_n * Math.Cos(alpha_n)) - pi / 2 + 2 * x * Math.Tan(alpha_n)) * (1 / z) + invalpha_t
        Else
            ' Ring: (pi/2 + 2x tan(an) - D/(mn cos(an)))/z + inv(at).
            inv_teta = (pi / 2 + 2 * x * Math.Tan(alpha_n) - Dp / (module_n * Math.Cos(alpha_n))) / z + invalpha_t
        End If
        If inv_teta <= 0 Then Return 0
        Return db / 2 / Math.Cos(F_involute(inv_teta))
    End Function

    ''' <summary>
    ''' Double flank test against a master gear (zE, xE), ISO 53 basic rack: centre distance
    ''' without backlash from inv(aw) = inv(at) + 2 tan(an)(x +/- xE)/(z +/- zE) (minus for a
    ''' ring tested with an external master), for the mean, lower and upper thickness given by the
    ''' span tolerances; the limits widen by half the radial composite deviation Fi. The distances
    ''' from the gear centre to the master's tip and root circles go with the mean reading.
    ''' </summary>
    Private Sub entraxe_etalon(ByVal z As Double, ByVal x As Double, ByVal zE As Double, ByVal xE As Double, _
        ByVal tol_min As Double, ByVal tol_max As Double, ByVal Fi As Double, ByVal interne As Boolean, _
        ByRef sn_moy As Double, ByRef x_moy As Double, ByRef inv_aw As Double, ByRef aw As Double, _
        ByRef a_min As Double, ByRef dw As Double, ByRef TR_min As Double, ByRef TR_moy As Double, ByRef TR_max As Double, _
        ByRef dist_tete As Double, ByRef dist_pied As Double)
        Const pi As Double = 3.14159265358979
        Dim x_lim As Double, signe As Double, da_E As Double, df_E As Double

        If interne Then signe = -1 Else signe = 1
        If (z + signe * zE) = 0 Then
            sn_moy = 0 : x_moy = 0 : inv_aw = 0 : aw = 0 : a_min = 0 : dw = 0
            TR_min = 0 : TR_moy = 0 : TR_max = 0 : dist_tete = 0 : dist_pied = 0
            Exit Sub
        End If
        ' A span tolerance dW changes the shift by dW/(2 mn sin(an)).
        x_moy = x + (tol_min + tol_max) / 2 / (2 * module_n * Math.Sin(alpha_n))
        sn_moy = module_n * pi / 2 + 2 * module_n * x_moy * Math.Tan(alpha_n)
        TR_moy = F_entraxe_etalon(z, x_moy, zE, xE, signe, inv_aw, aw)
        dw = 2 * TR_moy * z / (z + signe * zE)
        x_lim = x + tol_min / (2 * module_n * Math.Sin(alpha_n))
        a_min = F_entraxe_etalon(z, x_lim, zE, xE, signe, 0, 0)
        TR_min = a_min - Fi / 2
        x_lim = x + tol_max / (2 * module_n * Math.Sin(alpha_n))
        TR_max = F_entraxe_etalon(z, x_lim, zE, xE, signe, 0, 0) + Fi / 2
        ' Master tip and root diameters (addendum mn(1 + xE), dedendum mn(1.25 - xE)).
        da_E = module_t * zE + 2 * module_n * (1 + xE)
        df_E = module_t * zE - 2 * module_n * (1.25 - xE)
        dist_tete = TR_moy - signe * da_E / 2
        dist_pied = TR_moy - signe * df_E / 2
    End Sub

    Private Function F_entraxe_etalon(ByVal z As Double, ByVal x As Double, ByVal zE As Double, ByVal xE As Double, _
        ByVal signe As Double, ByRef inv_aw As Double, ByRef aw As Double) As Double
        inv_aw = invalpha_t + 2 * Math.Tan(alpha_n) * (x + signe * xE) / (z + signe * zE)
        If inv_aw > 0 Then aw = F_involute(inv_aw) Else aw = alpha_t
        Return module_t * (z + signe * zE) / 2 * Math.Cos(alpha_t) / Math.Cos(aw)
    End Function

End Module
