' Sweeps up to ten gear design parameters over user-chosen ranges, recomputes the gear set for
' every combination, and writes each combination that passes the enabled acceptance checks to a
' comma-separated temporary file. The current design is saved to simulation1.tmp first, because
' each pass overwrites the shared design variables (module_n, alpha_n, beta, the profile shifts
' and the others). When the sweep ends or fails, the saved design is reloaded, and on normal
' completion it is recalculated with calcul_engrenage. Each pass takes the geometry branch for
' type_engrenage and hands off to the matching Calculs routine. The checked Check2_ filters are
' then ANDed into accord, and the pass counters and both progress bars are updated.
Partial Friend Class frm_simulation
    Inherits System.Windows.Forms.Form

    Public Sub calcul_simulations()
        ' Any error jumps to erreur, which closes the file and reopens the saved design; the
        ' completion flag stays unset.
        Dim design_sauvegarde As Boolean = False
        On Error GoTo erreur
        ' Both counters restart at zero on every run; nb_simulation, the expected number of
        ' passes, is the denominator for the progress percentage computed after each pass.
        no_simulation = 0
        no_simulation_retenue = 0
        nb_simulation = nb_combinaison_total

        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
        ProgressBar1.Visible = True
        ProgressBar2.Visible = True


        ' The design is saved before anything changes because the nested loops write their loop
        ' values straight into the shared design variables. design_sauvegarde turns True only
        ' after the save has returned, so the error handler reloads the file only when it holds
        ' this run's design.
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\simulation1.tmp"
        Call SaveFile_Fichier(FileFichier)
        design_sauvegarde = True


        ' The bound blocks below start from the valeurNN and incrementNN values as they stand
        ' after these two calls, so both calls have to run first.
        Call initialisation_entete()
        Call LectureValeurs()

        ' For an enabled sweep, a tenth of the step is added to the upper bound so that rounding
        ' in the repeated Double additions cannot drop the last value. For example, from 1 to 2 in
        ' steps of 0.5 the bound becomes 2.05, giving passes at 1, 1.5 and 2.
        If Check1_1.CheckState = CheckState.Checked And increment10 > 0 Then
            valeur12 = valeur12 + increment10 / 10
        Else
            ' With the box unchecked, or a step of zero or less (counted as no step by
            ' calcul_nb_combinaisons), the loop gets equal bounds and a step of 1, so it makes
            ' exactly one pass at the current design value.
            increment10 = 1
            valeur11 = module_n
            valeur12 = valeur11
        End If
        If Check1_2.CheckState = CheckState.Checked And increment20 > 0 Then
            ' The angle ranges are held in degrees here but the formulas use radians, so the step
            ' and both bounds are converted before the tenth-of-a-step margin is added. For
            ' example, 15° to 25° in steps of 5° becomes about 0.2618 to 0.4451 rad in steps of
            ' about 0.0873.
            increment20 = increment20 * Math.PI / 180
            valeur21 = valeur21 * Math.PI / 180
            valeur22 = valeur22 * Math.PI / 180 + increment20 / 10
        Else
            increment20 = 1
            ' With no sweep the current alpha_n is taken without conversion, since it is already
            ' in radians; it is turned back into degrees only when a row is written out.
            valeur21 = alpha_n
            valeur22 = valeur21
        End If
        If Check1_3.CheckState = CheckState.Checked And increment30 > 0 Then
            increment30 = increment30 * Math.PI / 180
            valeur31 = valeur31 * Math.PI / 180
            valeur32 = valeur32 * Math.PI / 180 + increment30 / 10
        Else
            increment30 = 1
            valeur31 = beta
            valeur32 = valeur31
        End If

        If Check1_4.CheckState = CheckState.Checked And increment40 > 0 Then
            valeur42 = valeur42 + increment40 / 10
        Else
            increment40 = 1

            ' One loop slot serves two quantities. For the worm and rack types the fixed value is
            ' coef_rep_st, otherwise it is the first gear's profile shift deport1; inside the loop
            ' both variables receive the loop value.
            If type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then
                valeur41 = coef_rep_st
                valeur42 = valeur41
            Else
                valeur41 = deport1
                valeur42 = valeur41
            End If

        End If
        If Check1_5.CheckState = CheckState.Checked And increment50 > 0 Then
            valeur52 = valeur52 + increment50 / 10
        Else
            increment50 = 1
            valeur51 = deport2
            valeur52 = valeur51
        End If
        If Check1_6.CheckState = CheckState.Checked And increment60 > 0 Then
            valeur62 = valeur62 + increment60 / 10
        Else
            increment60 = 1
            valeur61 = ha
            valeur62 = valeur61
        End If
        If Check1_7.CheckState = CheckState.Checked And increment70 > 0 Then
            valeur72 = valeur72 + increment70 / 10
        Else
            increment70 = 1
            valeur71 = coef_rf
            valeur72 = valeur71
        End If
        If Check1_8.CheckState = CheckState.Checked And increment80 > 0 Then
            valeur82 = valeur82 + increment80 / 10
        Else
            increment80 = 1
            valeur81 = largdent1
            valeur82 = valeur81
        End If
        If Check1_9.CheckState = CheckState.Checked And increment90 > 0 Then
            valeur92 = valeur92 + increment90 / 10
        Else
            increment90 = 1
            valeur91 = largdent2
            valeur92 = valeur91
        End If
        If Check1_10.CheckState = CheckState.Checked And increment100 > 0 Then
            valeur102 = valeur102 + increment100 / 10
        Else
            increment100 = 1
            valeur101 = jeu_entraxe
            valeur102 = valeur101
        End If
        ' Called once with simulation3.tmp before the sweep; SaveFile_Simulation_TXT2 is later
        ' called with the same path after every pass.
        Call SaveFile_Simulation_TXT1(My.Application.Info.DirectoryPath & "\DOCS\simulation3.tmp")

        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\simulation2.tmp"
        ' simulation2.tmp receives the results: a header row built from the 30 captions in
        ' TexteTableau, then one row per retained combination. OpenMode.Output replaces any
        ' earlier file of that name.
        F = FreeFile()
        FileOpen(F, FileFichier, OpenMode.Output)

        ' Write emits each caption as a quoted, comma-separated field; the WriteLine after the
        ' loop ends the header line.
        For i = 0 To 29
            Write(F, TexteTableau(i))
        Next i
        WriteLine(F, "")

        ' The loops nest from module_n (outermost) to jeu_entraxe (innermost), so the innermost
        ' parameters change fastest. A VB For loop fixes its bounds and step on entry, and each
        ' fixed parameter gives a single pass, so the pass count is the product of the value
        ' counts of the swept parameters.
        For i10 = valeur11 To valeur12 Step increment10
            module_n = i10
            For i20 = valeur21 To valeur22 Step increment20
                alpha_n = i20
                For i30 = valeur31 To valeur32 Step increment30
                    beta = i30

                    For i40 = valeur41 To valeur42 Step increment40
                        coef_rep_st = i40
                        ' Both variables receive the same value, and the branch below decides
                        ' which one matters: roue-vis and cremaillere use coef_rep_st for the
                        ' first member's thickness, while exter, inter and gauche use deport1.
                        deport1 = i40

                        For i50 = valeur51 To valeur52 Step increment50
                            deport2 = i50

                            For i60 = valeur61 To valeur62 Step increment60
                                ha = i60

                                For i70 = valeur71 To valeur72 Step increment70
                                    coef_rf = i70

                                    For i80 = valeur81 To valeur82 Step increment80
                                        largdent1 = i80

                                        For i90 = valeur91 To valeur92 Step increment90
                                            largdent2 = i90

                                            For i100 = valeur101 To valeur102 Step increment100
                                                jeu_entraxe = i100


                                                ' accord starts at 1 on each pass. Every enabled
                                                ' check below can only keep it at 1 or set it to 0,
                                                ' never raise it back, so a pass is retained only
                                                ' when all enabled checks succeed.
                                                accord = 1

                                                If type_engrenage = "exter" Then
                                                    ' Tip and root diameters start from the pitch
                                                    ' diameter mn·z/cos β and add twice the addendum or
                                                    ' dedendum, shifted by the profile shift, in module
                                                    ' units. For example, with mn = 2, z = 20, β = 0, x
                                                    ' = 0.5 and ha = 1, the tip diameter is 2·(20 + 3) =
                                                    ' 46.
                                                    dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha))
                                                    dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf))
                                                    dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha))
                                                    dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf))
                                                    rf1 = coef_rf * module_n
                                                    rf2 = coef_rf * module_n
                                                    ' These are the standard helical relations:
                                                    ' transverse pressure angle atan(tan αn / cos β),
                                                    ' transverse module mn / cos β, and inv αt = tan αt
                                                    ' − αt.
                                                    alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))
                                                    module_t = module_n / Math.Cos(beta)
                                                    invalpha_t = Math.Tan(alpha_t) - alpha_t
                                                    ' The working involute grows with the total profile
                                                    ' shift, the sin/cos term being 2·tan αn·(x1 +
                                                    ' x2)/(z1 + z2). With zero total shift it equals inv
                                                    ' αt, and alpha_wt0 then matches alpha_t.
                                                    invalpha_wt0 = invalpha_t + (2 * Math.Sin(alpha_n) * (deport1 + deport2)) / ((nbdent1 + nbdent2) * Math.Cos(alpha_n))
                                                    alpha_wt0 = Calculs.F_involute(invalpha_wt0)
                                                    ' This is the zero-backlash centre distance: half
                                                    ' the transverse pitch-diameter sum, scaled by cos
                                                    ' αt / cos αwt. For example, with mn = 2, β = 0, z1
                                                    ' = 20, z2 = 40 and no total shift, the result is
                                                    ' 2·60/2·1 = 60; with jeu_entraxe = 0.1, entraxe_w
                                                    ' becomes 60.1.
                                                    entraxe_min = (module_t * (nbdent1 + nbdent2)) / 2 * (Math.Cos(alpha_t) / Math.Cos(alpha_wt0))
                                                    entraxe_w = entraxe_min + jeu_entraxe
                                                    ' The shared variables set just above are the
                                                    ' inputs; the same routine also serves inter,
                                                    ' roue-vis and cremaillere.
                                                    Calculs.calcul_exter_inter_crem_vis()
                                                End If
                                                If type_engrenage = "inter" Then
                                                    dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha))
                                                    dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf))
                                                    ' For the internal gear (2), the signs of ha and hf
                                                    ' are reversed relative to the external case: the
                                                    ' tip diameter lies inside the pitch circle and the
                                                    ' root diameter outside it.
                                                    dtete2 = module_n * (nbdent2 / Math.Cos(beta) - 2 * (ha - deport2))
                                                    dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + hf))
                                                    rf1 = coef_rf * module_n
                                                    rf2 = coef_rf * module_n
                                                    alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))
                                                    module_t = module_n / Math.Cos(beta)
                                                    invalpha_t = Math.Tan(alpha_t) - alpha_t
                                                    ' The shift and tooth sums become differences (x2 −
                                                    ' x1 and z2 − z1), which assume that gear 2 has more
                                                    ' teeth than gear 1.
                                                    invalpha_wt0 = invalpha_t + (2 * Math.Sin(alpha_n) * (deport2 - deport1)) / ((nbdent2 - nbdent1) * Math.Cos(alpha_n))
                                                    alpha_wt0 = Calculs.F_involute(invalpha_wt0)
                                                    entraxe_min = (module_t * (nbdent2 - nbdent1)) / 2 * (Math.Cos(alpha_t) / Math.Cos(alpha_wt0))
                                                    entraxe_w = entraxe_min + jeu_entraxe
                                                    Calculs.calcul_exter_inter_crem_vis()
                                                End If

                                                If type_engrenage = "roue-vis" Then
                                                    alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))
                                                    module_t = module_n / Math.Cos(beta)
                                                    ' The worm pitch diameter is mt·z1·tan(π/2 − β),
                                                    ' that is mt·z1/tan β, so beta must be non-zero for
                                                    ' a finite value.
                                                    dprimitif1 = module_t * nbdent1 * Math.Tan(Math.PI / 2 - beta)
                                                    dprimitif2 = module_n * nbdent2 / Math.Cos(beta)
                                                    pasAxial = module_t * Math.PI
                                                    dtete1 = dprimitif1 + 2 * module_n * ha
                                                    dpied1 = dprimitif1 - 2 * module_n * hf
                                                    dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha))
                                                    dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf))
                                                    rf1 = coef_rf * module_n
                                                    rf2 = coef_rf * module_n
                                                    sn2 = module_n * (Math.PI / 2) + 2 * module_n * deport2 * (Math.Sin(alpha_n) / Math.Cos(alpha_n))
                                                    st2 = sn2 / Math.Cos(beta)
                                                    ' The worm thread thickness is coef_rep_st times the
                                                    ' normal pitch mn·π, so a value of 0.5 gives half a
                                                    ' pitch.
                                                    sn1 = module_n * Math.PI * coef_rep_st
                                                    st1 = sn1 / Math.Cos(beta)
                                                    ' The distance is half the pitch-diameter sum, less
                                                    ' the part of the axial pitch not filled by the two
                                                    ' transverse thicknesses, divided by 2·tan αt. When
                                                    ' st1 + st2 equals pasAxial the correction vanishes
                                                    ' and entraxe_min is (d1 + d2)/2.
                                                    entraxe_min = (dprimitif1 + dprimitif2) / 2 - (pasAxial - st1 - st2) / (2 * Math.Tan(alpha_t))
                                                    entraxe_w = entraxe_min + jeu_entraxe
                                                    Calculs.calcul_exter_inter_crem_vis()
                                                End If

                                                If type_engrenage = "cremaillere" Then
                                                    ' dprimitif1 is not assigned in this branch, so it
                                                    ' keeps whatever value it held on entering the pass.
                                                    ' Here ha and hf are applied to it once rather than
                                                    ' doubled.
                                                    dtete1 = dprimitif1 + module_n * ha
                                                    dpied1 = dprimitif1 - module_n * hf
                                                    dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha))
                                                    dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf))
                                                    rf1 = coef_rf * module_n
                                                    rf2 = coef_rf * module_n
                                                    alpha_t = Math.Atan(Math.Tan(alpha_n) / Math.Cos(beta))
                                                    module_t = module_n / Math.Cos(beta)
                                                    dprimitif2 = module_n * nbdent2 / Math.Cos(beta)
                                                    pasAxial = module_t * Math.PI
                                                    sn2 = module_n * (Math.PI / 2) + 2 * module_n * deport2 * (Math.Sin(alpha_n) / Math.Cos(alpha_n))
                                                    st2 = sn2 / Math.Cos(beta)
                                                    ' The rack tooth thickness is coef_rep_st times
                                                    ' pasAxial. The distance below takes the full
                                                    ' dprimitif1 but only half of dprimitif2, then
                                                    ' applies the same thickness correction as the worm
                                                    ' branch.
                                                    st1 = pasAxial * coef_rep_st
                                                    entraxe_min = dprimitif1 + dprimitif2 / 2 - (pasAxial - st1 - st2) / (2 * Math.Tan(alpha_t))
                                                    entraxe_w = entraxe_min + jeu_entraxe
                                                    Calculs.calcul_exter_inter_crem_vis()
                                                End If

                                                ' For this type each gear uses its own helix angle,
                                                ' beta1 or beta2, rather than the swept beta. The
                                                ' zero-backlash distance is half the sum of the
                                                ' shifted pitch diameters mt·z + 2·x·mn, and
                                                ' calcul_gauche runs instead of
                                                ' calcul_exter_inter_crem_vis.
                                                If type_engrenage = "gauche" Then
                                                    dtete1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 + ha))
                                                    dpied1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 - hf))
                                                    dtete2 = module_n * (nbdent2 / Math.Cos(beta2) + 2 * (deport2 + ha))
                                                    dpied2 = module_n * (nbdent2 / Math.Cos(beta2) + 2 * (deport2 - hf))
                                                    rf1 = coef_rf * module_n
                                                    rf2 = coef_rf * module_n
                                                    module_t1 = module_n / Math.Cos(beta1)
                                                    module_t2 = module_n / Math.Cos(beta2)
                                                    entraxe_min = ((module_t1 * nbdent1 + 2 * deport1 * module_n) + (module_t2 * nbdent2 + 2 * deport2 * module_n)) / 2
                                                    entraxe_w = entraxe_min + jeu_entraxe

                                                    Calculs.calcul_gauche()
                                                End If

                                                ' The checks read the results left in the shared
                                                ' variables by this pass's Calculs call. The
                                                ' contact-ratio check uses epsilonA for roue-vis and
                                                ' epsilonG otherwise, and it passes at or above
                                                ' limite_conduite_mini.
                                                If Check2_1.CheckState = CheckState.Checked Then 'differentiel de conduite
                                                    If type_engrenage = "roue-vis" Then
                                                        nombre1 = epsilonA
                                                    Else
                                                        nombre1 = epsilonG
                                                    End If
                                                    nombre2 = limite_conduite_mini
                                                    If nombre1 >= nombre2 And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If
                                                End If

                                                If type_engrenage = "exter" Or type_engrenage = "inter" Then
                                                    ' Both gs1 and gs2 must be strictly below
                                                    ' limite_gs_maxi.
                                                    If Check2_2.CheckState = CheckState.Checked Then 'difference maxi GS
                                                        nombre1 = gs1
                                                        nombre2 = gs2
                                                        nombre3 = limite_gs_maxi
                                                        If nombre1 < nombre3 And nombre2 < nombre3 And accord = 1 Then
                                                            accord = 1
                                                        Else
                                                            accord = 0
                                                        End If

                                                    End If
                                                    If Check2_3.CheckState = CheckState.Checked Then 'differentiel de gliss
                                                        nombre1 = gs1
                                                        nombre2 = gs2
                                                        nombre3 = limite_ecart_gs
                                                        ' Together, the two inequalities require |gs1 − gs2|
                                                        ' < limite_ecart_gs. For example, gs1 = 2.0, gs2 =
                                                        ' 1.5 and a limit of 0.6 give 0.5 and −0.5, both
                                                        ' below 0.6, so the pass is kept.
                                                        If nombre1 - nombre2 < nombre3 And nombre2 - nombre1 < nombre3 And accord = 1 Then
                                                            accord = 1
                                                        Else
                                                            accord = 0
                                                        End If

                                                    End If
                                                End If

                                                If Check2_6.CheckState = CheckState.Checked Then  'difference maxi rapport actif
                                                    nombre1 = jeu_rActifPied1
                                                    nombre2 = jeu_rActifPied2
                                                    nombre3 = limite_rap_mini
                                                    ' Both values must be strictly above
                                                    ' limite_rap_mini.
                                                    If nombre1 > nombre3 And nombre2 > nombre3 And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If
                                                End If

                                                If Check2_7.CheckState = CheckState.Checked Then
                                                    nombre1 = sta1
                                                    nombre2 = sta2
                                                    nombre3 = limite_sna_mini
                                                    ' The limit is scaled by the module: with module_n =
                                                    ' 2 and limite_sna_mini = 0.25, both sta1 and sta2
                                                    ' must exceed 0.5.
                                                    If nombre1 > nombre3 * module_n And nombre2 > nombre3 * module_n And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If
                                                End If

                                                If Check2_10.CheckState = CheckState.Checked Then  'interference
                                                    nombre1 = interference

                                                    ' Only the exact text "NON" in interference keeps
                                                    ' the pass.
                                                    If nombre1 = "NON" And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If
                                                End If

                                                ' The first-gear bending check applies only to exter
                                                ' and inter; for the other types, Check2_8 has no
                                                ' effect.
                                                If type_engrenage = "exter" Or type_engrenage = "inter" Then
                                                    If Check2_8.CheckState = CheckState.Checked Then  'contrainte maxi sigmaF1 
                                                        nombre1 = sigmaF0_1_DR
                                                        nombre2 = limite_sigmaF1_maxi
                                                        If nombre1 < nombre2 And accord = 1 Then
                                                            accord = 1
                                                        Else
                                                            accord = 0
                                                        End If
                                                    End If
                                                End If
                                                If Check2_9.CheckState = CheckState.Checked Then  'contrainte maxi sigmaF2
                                                    ' The second-member check compares
                                                    ' contrainte_tho_F_VDI for roue-vis and sigmaF0_2_DR
                                                    ' for the other types, and the value must be
                                                    ' strictly below limite_sigmaF2_maxi.
                                                    If type_engrenage = "roue-vis" Then
                                                        nombre1 = contrainte_tho_F_VDI
                                                    Else
                                                        nombre1 = sigmaF0_2_DR
                                                    End If

                                                    nombre2 = limite_sigmaF2_maxi
                                                    If nombre1 < nombre2 And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If

                                                End If


                                                ' Both centre-distance bounds are inclusive, and
                                                ' they compare entraxe_w, the distance after
                                                ' jeu_entraxe has been added.
                                                If Check2_4.CheckState = CheckState.Checked Then  'entraxe supérieur a 
                                                    nombre1 = entraxe_w
                                                    nombre2 = limite_a_mini
                                                    If nombre1 >= nombre2 And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If
                                                End If
                                                If Check2_5.CheckState = CheckState.Checked Then  'entraxe inferieur a 
                                                    nombre1 = entraxe_w
                                                    nombre2 = limite_a_maxi
                                                    If nombre1 <= nombre2 And accord = 1 Then
                                                        accord = 1
                                                    Else
                                                        accord = 0
                                                    End If
                                                End If

                                                ' Each row is numbered by the retained count, not
                                                ' the pass count. The column order is the same for
                                                ' every type, and columns that do not apply are
                                                ' written as empty strings, so each row lines up
                                                ' with the 30 header captions.
                                                If accord = 1 Then
                                                    no_simulation_retenue = no_simulation_retenue + 1
                                                    Write(F, no_simulation_retenue)

                                                    ' The rack has no tooth count for the first member,
                                                    ' so that column is left empty.
                                                    If type_engrenage = "cremaillere" Then
                                                        Write(F, "")
                                                    Else
                                                        Write(F, nbdent1)
                                                    End If
                                                    Write(F, nbdent2)
                                                    Write(F, Format(module_n, "0.000"))
                                                    ' Angles are converted back to degrees for output.
                                                    Write(F, Format(alpha_n * 180 / Math.PI, "0.000"))
                                                    Write(F, Format(beta * 180 / Math.PI, "0.000"))

                                                    ' For roue-vis, the first shift column carries
                                                    ' coef_rep_st instead of deport1.
                                                    If type_engrenage = "roue-vis" Then
                                                        Write(F, Format(coef_rep_st, "0.000"))
                                                    Else
                                                        Write(F, Format(deport1, "0.000"))
                                                    End If

                                                    Write(F, Format(deport2, "0.000"))
                                                    Write(F, Format(ha, "0.00"))
                                                    Write(F, Format(hf, "0.00"))
                                                    Write(F, Format(rf1, "0.00"))
                                                    Write(F, Format(largdent1, "0.00"))
                                                    Write(F, Format(largdent2, "0.00"))
                                                    Write(F, Format(entraxe_w, "0.00"))
                                                    Write(F, Format(forceTang_1_2, "0.000"))
                                                    Write(F, Format(epsilonA, "0.000"))
                                                    ' For roue-vis, the epsilonG, gs1 and gs2 columns
                                                    ' are written empty.
                                                    If type_engrenage = "roue-vis" Then
                                                        Write(F, "")
                                                        Write(F, "")
                                                        Write(F, "")
                                                    Else
                                                        Write(F, Format(epsilonG, "0.000"))
                                                        Write(F, Format(gs1, "0.00"))
                                                        Write(F, Format(gs2, "0.00"))
                                                    End If
                                                    Write(F, Format(AI, "0.00"))
                                                    Write(F, Format(IB, "0.00"))
                                                    Write(F, interference)
                                                    Write(F, Format(entraxe_min, "0.00"))
                                                    Write(F, Format(jeu_battement, "0.00"))
                                                    Write(F, Format(jeu_fondDent1, "0.00"))
                                                    Write(F, Format(jeu_fondDent2, "0.00"))
                                                    ' For roue-vis the stress columns are an empty
                                                    ' field, contrainte_tho_F_VDI and sigmaHm_VDI; the
                                                    ' other types write sigmaF0_1_DR, sigmaF0_2_DR and
                                                    ' sigmaH0_NF_ISO.
                                                    If type_engrenage = "roue-vis" Then
                                                        Write(F, "")
                                                        Write(F, Format(contrainte_tho_F_VDI, "0.00"))
                                                        Write(F, Format(sigmaHm_VDI, "0.00"))
                                                    Else
                                                        Write(F, Format(sigmaF0_1_DR, "0.00"))
                                                        Write(F, Format(sigmaF0_2_DR, "0.00"))
                                                        Write(F, Format(sigmaH0_NF_ISO, "0.00"))
                                                    End If
                                                    Write(F, Format(rendement1, "0.000"))
                                                    WriteLine(F, "")
                                                End If
                                                ' The counters and labels update on every pass,
                                                ' whether or not the pass was retained.
                                                no_simulation = no_simulation + 1
                                                nb_simul_realise.Text = no_simulation
                                                nb_simul_retenu.Text = no_simulation_retenue
                                                ' This is the percentage of passes done, and CInt
                                                ' rounds halves to even: 37 of 200 gives 18.5, which
                                                ' becomes 18.
                                                affichage_barre = CInt(no_simulation / nb_simulation * 100)

                                                ' Values not below Maximum are skipped, so Value
                                                ' stays within range; the bars are hidden once the
                                                ' sweep ends.
                                                If affichage_barre < ProgressBar1.Maximum Then
                                                    ProgressBar1.Value = CInt(affichage_barre)
                                                    ProgressBar2.Value = CInt(affichage_barre)
                                                End If

                                                ' This runs after every pass, retained or not, on
                                                ' the file first written before the loops.
                                                Call SaveFile_Simulation_TXT2(My.Application.Info.DirectoryPath & "\DOCS\simulation3.tmp")

                                            Next i100
                                        Next i90
                                    Next i80
                                Next i70
                            Next i60
                        Next i50
                    Next i40
                Next i30
            Next i20
        Next i10
        ' The results file is closed before the saved design is reloaded. Reloading restores the
        ' variables the loops overwrote, and calcul_engrenage then recomputes from them.
        FileClose(F)


        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\simulation1.tmp"
        Call OpenFile_Fichier(FileFichier)

        Call calcul_engrenage()

        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        ' This flag is set only on the normal path; the error path leaves it unchanged.
        index_calcul_simulation_effectue = True
        Exit Sub

erreur:
        FileClose(F)
        ' The reload happens only when the save at the start had completed, so a failure before or
        ' during the save does not load a file left by an earlier run.
        If design_sauvegarde Then
            FileFichier = My.Application.Info.DirectoryPath & "\DOCS\simulation1.tmp"
            Call OpenFile_Fichier(FileFichier)
        End If
        ' The message text comes from texte_objets and is shown with the fixed suffix " error 200"
        ' under titre_logiciel.
        message = texte_objets(6440)
        MsgBox(message & " error 200", MsgBoxStyle.Exclamation, titre_logiciel)
    End Sub


End Class
