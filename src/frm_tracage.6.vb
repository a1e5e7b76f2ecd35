' Loads the shared drawing fields (module, tip and root diameters, tooth count, profile shift,
' base and pitch diameters, centre distance, fillet radii) for one gear element at a time, then
' copies that element's shape parameters and sets a trace colour. The three tolerance routines
' first build an index i from 1 to 9 out of two radio-button groups, then a third group picks the
' _moy, _arith_min or _arith_max arrays read at that index. The generation routine uses element
' 1's nominal values plus two tool radii read from text boxes. Every routine overwrites the same
' form-level fields, so anything a routine leaves unset keeps the value from whichever routine ran
' before.
Imports System.Math

Partial Class frm_tracage
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Element 1 (brown): sets module, diameters, shift and centre distance from the tolerance
    ''' arrays at index i, with extra pitch rules for the worm-wheel and rack types.
    ''' </summary>
    Sub data_element1_tolerance()

        ' Row group 35/34/36 gives 0, 3 or 6 and column group 38/37/39 adds 1, 2 or 3, so
        ' RadioButton34 with RadioButton39 gives i = 6. If a group has nothing checked, i keeps
        ' its previous shared value; if several are checked, the later If wins.
        If RadioButton35.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 1
            End If
            If RadioButton37.Checked = True Then
                i = 2
            End If
            If RadioButton39.Checked = True Then
                i = 3
            End If
        End If

        If RadioButton34.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 4
            End If
            If RadioButton37.Checked = True Then
                i = 5
            End If
            If RadioButton39.Checked = True Then
                i = 6
            End If
        End If

        If RadioButton36.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 7
            End If
            If RadioButton37.Checked = True Then
                i = 8
            End If
            If RadioButton39.Checked = True Then
                i = 9
            End If
        End If

        ' RadioButton31 reads the _moy arrays, RadioButton32 the _arith_min arrays and
        ' RadioButton33 the _arith_max arrays. With none checked these fields stay as they were,
        ' but the shape fields and colour further down are still updated.
        If RadioButton31.Checked = True Then
            module_n = module_n_moy(i)
            dtete = dtete1_moy(i)
            dpied = dpied1_moy(i)
            nbdent = nbdent1
            deport = deport1_moy(i)
            ' Evaluated left to right as (m_n * z / cos beta) * cos alpha_t. Example: m_n = 2, z =
            ' 20, beta = 0 gives 40 * cos alpha_t, about 37.59 when alpha_t is 20 degrees.
            dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
            entraxe_w = entraxe_w_moy(i)
            ra = ra1
            rf = rf1
            ' ra_w takes the same value as rf. This holds in every branch of all three tolerance
            ' routines, including those that swap ra and rf.
            ra_w = rf1

            ' A type not listed leaves dprimitif and st untouched. The first four types never set
            ' st, so st keeps its earlier value.
            Select Case type_engrenage
                Case "exter", "inter", "gauche", "epicycloidal"
                    dprimitif = dprimitif1
                Case "roue-vis"
                    ' Equals m_n / cos beta * z * cot beta. Example: m_n = 2, z = 1, beta = PI/4
                    ' gives 2 / 0.7071 * 1 * 1, about 2.83.
                    dprimitif = module_n / Cos(beta) * nbdent1 * Tan(PI / 2 - beta)
                    ' Transverse pitch times the tolerance coefficient: m_n = 2, coefficient 0.5,
                    ' beta = 0 gives st of about 3.14.
                    st = module_n * PI * coef_rep_st_moy(i) / Cos(beta)
                Case "cremaillere"
                    dprimitif = dprimitif1
                    st = module_n * PI * coef_rep_st_moy(i) / Cos(beta)
                    ' dbase above was already computed with nbdent1, before nbdent is forced to 1
                    ' here. The doubling of dprimitif must come after it is assigned from
                    ' dprimitif1, or it would double a stale value.
                    nbdent = 1
                    dtete = 2 * dtete
                    dpied = 2 * dpied
                    dprimitif = 2 * dprimitif
            End Select

        End If

        ' Same steps as the RadioButton31 block, reading the _arith_min arrays at index i.
        If RadioButton32.Checked = True Then
            module_n = module_n_arith_min(i)
            dtete = dtete1_arith_min(i)
            dpied = dpied1_arith_min(i)
            nbdent = nbdent1
            deport = deport1_arith_min(i)
            dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
            entraxe_w = entraxe_w_arith_min(i)
            ra = ra1
            rf = rf1
            ra_w = rf1

            Select Case type_engrenage
                Case "exter", "inter", "gauche", "epicycloidal"
                    dprimitif = dprimitif1
                Case "roue-vis"
                    dprimitif = module_n / Cos(beta) * nbdent1 * Tan(PI / 2 - beta)
                    st = module_n * PI * coef_rep_st_arith_min(i) / Cos(beta)
                Case "cremaillere"
                    dprimitif = dprimitif1
                    st = module_n * PI * coef_rep_st_arith_min(i) / Cos(beta)
                    nbdent = 1
                    dtete = 2 * dtete
                    dpied = 2 * dpied
                    dprimitif = 2 * dprimitif
            End Select

        End If

        ' Same steps again with the _arith_max arrays; if several of 31/32/33 were checked, this
        ' last block wins.
        If RadioButton33.Checked = True Then
            module_n = module_n_arith_max(i)
            dtete = dtete1_arith_max(i)
            dpied = dpied1_arith_max(i)
            nbdent = nbdent1
            deport = deport1_arith_max(i)
            dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
            entraxe_w = entraxe_w_arith_max(i)
            ra = ra1
            rf = rf1
            ra_w = rf1
            Select Case type_engrenage
                Case "exter", "inter", "gauche", "epicycloidal"
                    dprimitif = dprimitif1
                Case "roue-vis"
                    dprimitif = module_n / Cos(beta) * nbdent1 * Tan(PI / 2 - beta)
                    st = module_n * PI * coef_rep_st_arith_max(i) / Cos(beta)
                Case "cremaillere"
                    dprimitif = dprimitif1
                    st = module_n * PI * coef_rep_st_arith_max(i) / Cos(beta)
                    nbdent = 1
                    dtete = 2 * dtete
                    dpied = 2 * dpied
                    dprimitif = 2 * dprimitif
            End Select

        End If

        ' These element-1 fields are copied whichever radio buttons are checked.
        FormeTete = FormeTete1
        FormePied = FormePied1
        chanfreinA = chanfreinA1
        chanfreinB = chanfreinB1
        rActifPied = rActifPied1
        sensHelice = sensHelice1
        pasHelice = pasHelice1
        largdent = largdent1

        ' Brown here, green for element 2 and chartreuse for element 3 tell the elements apart on
        ' the trace.
        CouleurDeveloppante = Color.Brown
        CouleurDtete = Color.Brown
        CouleurDpied = Color.Brown
        CouleurRaccordTete = Color.Brown
        CouleurRaccordPied = Color.Brown

    End Sub

    ''' <summary>
    ''' Element 2 (green): same index selection as element 1. For "inter" the tip and root arrays
    ''' and the ra/rf radii are read swapped.
    ''' </summary>
    Sub data_element2_tolerance()

        If RadioButton35.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 1
            End If
            If RadioButton37.Checked = True Then
                i = 2
            End If
            If RadioButton39.Checked = True Then
                i = 3
            End If
        End If

        If RadioButton34.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 4
            End If
            If RadioButton37.Checked = True Then
                i = 5
            End If
            If RadioButton39.Checked = True Then
                i = 6
            End If
        End If

        If RadioButton36.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 7
            End If
            If RadioButton37.Checked = True Then
                i = 8
            End If
            If RadioButton39.Checked = True Then
                i = 9
            End If
        End If

        If RadioButton31.Checked = True Then
            Select Case type_engrenage
                ' A type not listed skips these radius and diameter fields, but the assignments
                ' after End Select still run.
                Case "exter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                    dtete = dtete2_moy(i)
                    dpied = dpied2_moy(i)
                    ra = ra2
                    rf = rf2
                    ra_w = rf2
                Case "inter"
                    dtete = dpied2_moy(i)
                    dpied = dtete2_moy(i)
                    ra = rf2
                    rf = ra2
                    ra_w = ra2
            End Select

            module_n = module_n_moy(i)
            nbdent = nbdent2
            deport = deport2_moy(i)
            dprimitif = dprimitif2
            dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
            ' Under RadioButton31 the centre distance comes from the _moy array for every type;
            ' under 32 and 33 it is set only inside the type cases.
            entraxe_w = entraxe_w_moy(i)
        End If

        If RadioButton32.Checked = True Then
            Select Case type_engrenage
                Case "exter", "roue-vis", "cremaillere", "gauche"
                    dtete = dtete2_arith_min(i)
                    dpied = dpied2_arith_min(i)
                    ra = ra2
                    rf = rf2
                    ra_w = rf2
                    entraxe_w = entraxe_w_arith_min(i)
                Case "inter"
                    dtete = dpied2_arith_min(i)
                    dpied = dtete2_arith_min(i)
                    ra = rf2
                    rf = ra2
                    ra_w = ra2
                    entraxe_w = entraxe_w_arith_min(i)
                ' For "epicycloidal", RadioButton01 keeps the centre distance on the same bound as
                ' the element (min here) and RadioButton02 takes the opposite bound. With neither
                ' checked, entraxe_w keeps its previous value.
                Case "epicycloidal"
                    dtete = dtete2_arith_min(i)
                    dpied = dpied2_arith_min(i)
                    ra = ra2
                    rf = rf2
                    ra_w = rf2
                    If RadioButton01.Checked = True Then entraxe_w = entraxe_w_arith_min(i)
                    If RadioButton02.Checked = True Then entraxe_w = entraxe_w_arith_max(i)
            End Select

            ' Set for every type once the Select has chosen the diameters and radii.
            module_n = module_n_arith_min(i)
            nbdent = nbdent2
            deport = deport2_arith_min(i)
            dprimitif = dprimitif2
            dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
        End If

        If RadioButton33.Checked = True Then
            Select Case type_engrenage
                Case "exter", "roue-vis", "cremaillere", "gauche"
                    dtete = dtete2_arith_max(i)
                    dpied = dpied2_arith_max(i)
                    ra = ra2
                    rf = rf2
                    ra_w = rf2
                    entraxe_w = entraxe_w_arith_max(i)
                Case "inter"
                    dtete = dpied2_arith_max(i)
                    dpied = dtete2_arith_max(i)
                    ra = rf2
                    rf = ra2
                    ra_w = ra2
                    entraxe_w = entraxe_w_arith_max(i)
                Case "epicycloidal"
                    dtete = dtete2_arith_max(i)
                    dpied = dpied2_arith_max(i)
                    ra = ra2
                    rf = rf2
                    ra_w = rf2
                    ' Mirror of the min branch: RadioButton01 takes the max bound, RadioButton02
                    ' the min bound.
                    If RadioButton01.Checked = True Then entraxe_w = entraxe_w_arith_max(i)
                    If RadioButton02.Checked = True Then entraxe_w = entraxe_w_arith_min(i)
            End Select

            module_n = module_n_arith_max(i)
            nbdent = nbdent2
            deport = deport2_arith_max(i)
            dprimitif = dprimitif2
            dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
        End If

        FormeTete = FormeTete2
        FormePied = FormePied2
        chanfreinA = chanfreinA2
        chanfreinB = chanfreinB2
        rActifPied = rActifPied2
        sensHelice = sensHelice2
        pasHelice = pasHelice2
        largdent = largdent2

        CouleurDeveloppante = Color.Green
        CouleurDtete = Color.Green
        CouleurDpied = Color.Green
        CouleurRaccordTete = Color.Green
        CouleurRaccordPied = Color.Green

    End Sub

    ''' <summary>
    ''' Element 3 (chartreuse): only "epicycloidal" loads any values; for other types the index is
    ''' still computed and the shape fields and colour still change, but the diameters, module and
    ''' centre distance keep their earlier values. Tip and root arrays and radii are read swapped,
    ''' as in the "inter" case of element 2.
    ''' </summary>
    Sub data_element3_tolerance()

        If RadioButton35.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 1
            End If
            If RadioButton37.Checked = True Then
                i = 2
            End If
            If RadioButton39.Checked = True Then
                i = 3
            End If
        End If

        If RadioButton34.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 4
            End If
            If RadioButton37.Checked = True Then
                i = 5
            End If
            If RadioButton39.Checked = True Then
                i = 6
            End If
        End If

        If RadioButton36.Checked = True Then
            If RadioButton38.Checked = True Then
                i = 7
            End If
            If RadioButton37.Checked = True Then
                i = 8
            End If
            If RadioButton39.Checked = True Then
                i = 9
            End If
        End If

        If RadioButton31.Checked = True Then
            Select Case type_engrenage
                Case "epicycloidal"
                    ' dtete takes the root array and dpied the tip array, so ra and rf below swap
                    ' to match.
                    dtete = dpied3_moy(i)
                    dpied = dtete3_moy(i)
                    ra = rf3
                    rf = ra3
                    ra_w = ra3
                    module_n = module_n_moy(i)
                    nbdent = nbdent3
                    deport = deport3_moy(i)
                    dprimitif = dprimitif3
                    dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
                    entraxe_w = entraxe_w_moy(i)
            End Select
        End If

        If RadioButton32.Checked = True Then
            Select Case type_engrenage
                Case "epicycloidal"
                    dtete = dpied3_arith_min(i)
                    dpied = dtete3_arith_min(i)
                    deport = deport3_arith_min(i)
                    ra = rf3
                    rf = ra3
                    ra_w = ra3
                    module_n = module_n_arith_min(i)
                    nbdent = nbdent3
                    deport = deport3_arith_min(i)
                    dprimitif = dprimitif3
                    dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
                    ' Same RadioButton01/RadioButton02 rule for the centre distance as element 2
                    ' uses.
                    If RadioButton01.Checked = True Then entraxe_w = entraxe_w_arith_min(i)
                    If RadioButton02.Checked = True Then entraxe_w = entraxe_w_arith_max(i)
            End Select
        End If

        If RadioButton33.Checked = True Then
            Select Case type_engrenage
                Case "epicycloidal"
                    dtete = dpied3_arith_max(i)
                    dpied = dtete3_arith_max(i)
                    deport = deport3_arith_max(i)
                    ra = rf3
                    rf = ra3
                    ra_w = ra3
                    module_n = module_n_arith_max(i)
                    nbdent = nbdent3
                    deport = deport3_arith_max(i)
                    dprimitif = dprimitif3
                    dbase = module_n * nbdent / Cos(beta) * Cos(alpha_t)
                    If RadioButton01.Checked = True Then entraxe_w = entraxe_w_arith_max(i)
                    If RadioButton02.Checked = True Then entraxe_w = entraxe_w_arith_min(i)
            End Select
        End If

        FormeTete = FormeTete3
        FormePied = FormePied3
        chanfreinA = chanfreinA3
        chanfreinB = chanfreinB3
        ' Active root radius comes from rActifPied3_2, unlike the other copies here, which take
        ' the plain element-3 field.
        rActifPied = rActifPied3_2
        sensHelice = sensHelice3
        pasHelice = pasHelice3
        largdent = largdent3

        CouleurDeveloppante = Color.Chartreuse
        CouleurDtete = Color.Chartreuse
        CouleurDpied = Color.Chartreuse
        CouleurRaccordTete = Color.Chartreuse
        CouleurRaccordPied = Color.Chartreuse

    End Sub

    ''' <summary>
    ''' Generation setup for element 1: takes nominal values, with no index i and no tolerance
    ''' arrays. module_n, deport, dbase and entraxe_w are not set here, so they keep whatever an
    ''' earlier routine left.
    ''' </summary>
    Sub data_element1_generation()
        dtete = dtete1
        dpied = dpied1
        nbdent = nbdent1
        dprimitif = dprimitif1
        st = st1


        ' ra is read from the rayon_pied_outil box and rf from the rayon_sommet_outil box, each
        ' passed through F_ContValNum along with its control.
        ra = F_ContValNum(rayon_pied_outil.Text, rayon_pied_outil)
        rf = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)

        ' Diameter differences, not halved: dtete1 = 44, dprimitif1 = 40, dpied1 = 35 give
        ' saillie_ha = 4 and creux_hf = 5.
        saillie_ha = dtete1 - dprimitif1
        creux_hf = dprimitif1 - dpied1

        ' Only "gauche" replaces module_t and alpha_t with element 1's values; every other type
        ' keeps the current ones.
        If type_engrenage = "gauche" Then
            module_t = module_t1
            alpha_t = alpha_t1
        End If


    End Sub


End Class
