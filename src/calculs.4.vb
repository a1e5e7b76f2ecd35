Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module calculs

	''' <summary>
	''' Tolerance analysis over the selected climate cases. For each case it fills arithmetic, mean
	''' and statistical results at index cp in the shared arrays, then restores the nominal design.
	''' </summary>
	Sub calcul_tolerances()
        ' cp is both the loop counter over climate cases and the slot index written in every
        ' result array, so a result for case 5 always lands at index 5 whatever step the loop
        ' uses.
        Dim cp As Integer
        ' cp1 and cp2 are the start and the step of the case loop. They are set from one radio
        ' button just before the loop, giving either 1 and 1 or 2 and 3.
        Dim cp1 As Integer
        Dim cp2 As Integer
        ' t1 and t2 bound the short pause at the end of each case: t1 is the Timer reading when
        ' the pause starts and t2 is that reading plus 0.1 s.
        Dim t1 As Double
        Dim t2 As Double
        ' Root stresses 1 sigmaF1, 2 sigmaF2, 3 sigmaF2_epic, 4 sigmaF3_epic: sums of (K.IT)² and K_a1.
        Dim vF(4) As Double, kF(4) As Double
'---------------------------------------------------------------------------------------------------------------
'On initialise les résultats des tolérances !
'---------------------------------------------------------------------------------------------------------------
        On Error GoTo affiche_erreur20
        ' The progress dialog is shown and repainted before the long loop, because the loop runs
        ' on the UI thread.
        Dialog5.Show()
        Dialog5.BringToFront()
        Dialog5.Refresh()

        ' All nine slots are cleared even when only three cases run, so skipped cases read zero or
        ' empty and not values from a previous run.
        For cp = 1 To 9
            ' Each result family has five slots per case (mean, arithmetic min and max,
            ' statistical min and max) and a matching _epic family for the second mesh of a train.
            ' All of them are zeroed here, so a later reader sees zero for any output that this
            ' run does not write.
            epsA_moy(cp) = 0
            epsA_arith_min(cp) = 0
            epsA_arith_max(cp) = 0
            epsA_stat_min(cp) = 0
            epsA_stat_max(cp) = 0

            ' The _epic families belong to the second mesh of a train, members 2 and 3. They are
            ' cleared for every gear type, and they are also written for every type whenever the
            ' statistical box is checked.
            epsA_epic_moy(cp) = 0
            epsA_epic_arith_min(cp) = 0
            epsA_epic_arith_max(cp) = 0
            epsA_epic_stat_min(cp) = 0
            epsA_epic_stat_max(cp) = 0

            epsG_moy(cp) = 0
            epsG_arith_min(cp) = 0
            epsG_arith_max(cp) = 0
            epsG_stat_min(cp) = 0
            epsG_stat_max(cp) = 0

            epsG_epic_moy(cp) = 0
            epsG_epic_arith_min(cp) = 0
            epsG_epic_arith_max(cp) = 0
            epsG_epic_stat_min(cp) = 0
            epsG_epic_stat_max(cp) = 0

            jb_moy(cp) = 0
            jb_arith_min(cp) = 0
            jb_arith_max(cp) = 0
            jb_stat_min(cp) = 0
            jb_stat_max(cp) = 0
            jb_epic_moy(cp) = 0
            jb_epic_arith_min(cp) = 0
            jb_epic_arith_max(cp) = 0
            jb_epic_stat_min(cp) = 0
            jb_epic_stat_max(cp) = 0

            jfd1_moy(cp) = 0
            jfd1_arith_min(cp) = 0
            jfd1_arith_max(cp) = 0
            jfd1_stat_min(cp) = 0
            jfd1_stat_max(cp) = 0

            jfd1_epic_moy(cp) = 0
            jfd1_epic_arith_min(cp) = 0
            jfd1_epic_arith_max(cp) = 0
            jfd1_epic_stat_min(cp) = 0
            jfd1_epic_stat_max(cp) = 0

            jfd2_moy(cp) = 0
            jfd2_arith_min(cp) = 0
            jfd2_arith_max(cp) = 0
            jfd2_stat_min(cp) = 0
            jfd2_stat_max(cp) = 0

            jfd2_epic_moy(cp) = 0
            jfd2_epic_arith_min(cp) = 0
            jfd2_epic_arith_max(cp) = 0
            jfd2_epic_stat_min(cp) = 0
            jfd2_epic_stat_max(cp) = 0

            jrap1_moy(cp) = 0
            jrap1_arith_min(cp) = 0
            jrap1_arith_max(cp) = 0
            jrap1_stat_min(cp) = 0
            jrap1_stat_max(cp) = 0
            jrap1_epic_moy(cp) = 0
            jrap1_epic_arith_min(cp) = 0
            jrap1_epic_arith_max(cp) = 0
            jrap1_epic_stat_min(cp) = 0
            jrap1_epic_stat_max(cp) = 0

            jrap2_moy(cp) = 0
            jrap2_arith_min(cp) = 0
            jrap2_arith_max(cp) = 0
            jrap2_stat_min(cp) = 0
            jrap2_stat_max(cp) = 0

            jrap2_epic_moy(cp) = 0
            jrap2_epic_arith_min(cp) = 0
            jrap2_epic_arith_max(cp) = 0
            jrap2_epic_stat_min(cp) = 0
            jrap2_epic_stat_max(cp) = 0

            gs1_moy(cp) = 0
            gs1_arith_min(cp) = 0
            gs1_arith_max(cp) = 0
            gs1_stat_min(cp) = 0
            gs1_stat_max(cp) = 0

            gs1_epic_moy(cp) = 0
            gs1_epic_arith_min(cp) = 0
            gs1_epic_arith_max(cp) = 0
            gs1_epic_stat_min(cp) = 0
            gs1_epic_stat_max(cp) = 0

            gs2_moy(cp) = 0
            gs2_arith_min(cp) = 0
            gs2_arith_max(cp) = 0
            gs2_stat_min(cp) = 0
            gs2_stat_max(cp) = 0

            gs2_epic_moy(cp) = 0
            gs2_epic_arith_min(cp) = 0
            gs2_epic_arith_max(cp) = 0
            gs2_epic_stat_min(cp) = 0
            gs2_epic_stat_max(cp) = 0

            ' Interference verdicts are strings, "OUI" or "NON". The empty string set here is what
            ' a slot keeps when no test writes it, as for an internal pair or when a compared
            ' value equals its limit exactly.
            interference_moy(cp) = ""
            interference_arith_min(cp) = ""
            interference_arith_max(cp) = ""
            interference_stat_min(cp) = ""
            interference_stat_max(cp) = ""

            interference_epic_moy(cp) = ""
            interference_epic_arith_min(cp) = ""
            interference_epic_arith_max(cp) = ""
            interference_epic_stat_min(cp) = ""
            interference_epic_stat_max(cp) = ""

            ' Root-stress slots are written only when the root form is "trocoide" or "rayon".
            ' Clearing them here makes a case with an unrecognised form read as zero rather than
            ' as a value from an earlier run.
            sigmaF1_moy(cp) = 0
            sigmaF1_arith_min(cp) = 0
            sigmaF1_arith_max(cp) = 0

            sigmaF2_moy(cp) = 0
            sigmaF2_arith_min(cp) = 0
            sigmaF2_arith_max(cp) = 0

            ' entraxe_min is not set in this routine but read back after each mesh run. Clearing
            ' its mean and arithmetic slots keeps skipped cases at zero.
            entraxe_min_moy(cp) = 0
            entraxe_min_arith_min(cp) = 0
            entraxe_min_arith_max(cp) = 0
            entraxe_w_moy(cp) = 0
            entraxe_w_arith_min(cp) = 0
            entraxe_w_arith_max(cp) = 0
            ' AI, IB, IT1 and IT2 are cleared only in their statistical slots. The interference
            ' tests compare these slots pairwise, for the same case and the same side.
            AI_stat_min(cp) = 0
            AI_stat_max(cp) = 0

            IB_stat_min(cp) = 0
            IB_stat_max(cp) = 0

            IT1_stat_min(cp) = 0
            IT1_stat_max(cp) = 0

            IT2_stat_min(cp) = 0
            IT2_stat_max(cp) = 0
        Next cp
'---------------------------------------------------------------------------------------------------------------
'fin initialisation résultats tolérances
'---------------------------------------------------------------------------------------------------------------

'---------------------------------------------------------------------------------------------------------------
'On reinitialise les variables sauvegardées !
'---------------------------------------------------------------------------------------------------------------
        module_n_org = module_n
        ' Snapshot of the nominal design, together with module_n_org above it. The mesh routines
        ' read and write these globals, so the originals must be captured before any case changes
        ' them. They are written back after every case.
        sn1_org = sn1
        sn2_org = sn2
        sn3_org = sn3
        wkn1_org = wkn1
        wkn2_org = wkn2
        wkn3_org = wkn3
        ' k1_t is saved as kt1_org. The span formulas below read only the _org copy, so every case
        ' keeps the nominal count k of spanned teeth.
        kt1_org = k1_t
        kt2_org = k2_t
        kt3_org = k3_t
        deport1_org = deport1
        deport2_org = deport2
        deport3_org = deport3
        ' The tip and root originals are the base of the climate-scaled limits below. Those limits
        ' are always rebuilt from these copies, never from the current dtete or dpied, which the
        ' sets overwrite inside each case.
        dtete1_org = dtete1
        dtete2_org = dtete2
        dtete3_org = dtete3
        dpied1_org = dpied1
        dpied2_org = dpied2
        dpied3_org = dpied3
        ' entraxe_w_org is the base of every centre-distance bound below. Each case adds
        ' tolerances, runouts, play and axis offset to it, then scales the result by f_evolution0.
        entraxe_w_org = entraxe_w
        ' coef_rep_st is written by the worm and rack branches and by each set assignment. Saving
        ' it here lets the nominal value be put back after every case.
        coef_rep_st_org = coef_rep_st

        ' Mean diameter = nominal + middle of the tolerance band. Example: a shaft of 10 with
        ' limits −0.02/0 gives 9.99; a bore of 10 with limits 0/+0.03 gives 10.015.
        d_axe1_moyen = (d_axe1 + tol_d_axe1_mini + (d_axe1 + tol_d_axe1_maxi)) / 2
        d_axe2_moyen = (d_axe2 + tol_d_axe2_mini + (d_axe2 + tol_d_axe2_maxi)) / 2
        d_axe3_moyen = (d_axe3 + tol_d_axe3_mini + (d_axe3 + tol_d_axe3_maxi)) / 2

        ' The bore means use the same midpoint rule as the shafts. They are computed once, before
        ' the loop, because no climate factor scales shafts, bores or plays: every case uses the
        ' same play and offset values.
        d_ales1_moyen = (d_ales1 + tol_d_ales1_mini + (d_ales1 + tol_d_ales1_maxi)) / 2
        d_ales2_moyen = (d_ales2 + tol_d_ales2_mini + (d_ales2 + tol_d_ales2_maxi)) / 2
        d_ales3_moyen = (d_ales3 + tol_d_ales3_mini + (d_ales3 + tol_d_ales3_maxi)) / 2

        ' With the figures above, the play is 10.015 − 9.99 = 0.025.
        jeu_palier1 = d_ales1_moyen - d_axe1_moyen
        jeu_palier2 = d_ales2_moyen - d_axe2_moyen
        jeu_palier3 = d_ales3_moyen - d_axe3_moyen

        ' A negative mean clearance (press fit) is clamped to zero, so it never pulls the
        ' centre-distance bounds inward or adds to the play terms.
        If jeu_palier1 < 0 Then
            jeu_palier1 = 0
        End If
        If jeu_palier2 < 0 Then
            jeu_palier2 = 0
        End If
        If jeu_palier3 < 0 Then
            jeu_palier3 = 0
        End If

        ' Each pair uses the average play of its two supports: 1-2 for the gear pair, 2-3 for the
        ' planet and ring pair of the train.
        jeu_paliers1_2_moyen = (jeu_palier1 + jeu_palier2) / 2
        jeu_paliers2_3_moyen = (jeu_palier2 + jeu_palier3) / 2

        ' IT is the width of a band, maxi − mini. Example: −0.05/−0.01 gives 0.04.
        IT_axe1 = (-tol_d_axe1_mini + tol_d_axe1_maxi)
        IT_axe2 = (-tol_d_axe2_mini + tol_d_axe2_maxi)
        IT_axe3 = (-tol_d_axe3_mini + tol_d_axe3_maxi)
        IT_ales1 = (-tol_d_ales1_mini + tol_d_ales1_maxi)
        IT_ales2 = (-tol_d_ales2_mini + tol_d_ales2_maxi)
        IT_ales3 = (-tol_d_ales3_mini + tol_d_ales3_maxi)

        ' Half of each of the four bands is summed and then halved. Example: bands of 0.02, 0.03,
        ' 0.02 and 0.03 give (0.01 + 0.015 + 0.01 + 0.015) / 2 = 0.025.
        decalage_axes1_2 = (IT_axe1 / 2 + IT_ales1 / 2 + IT_axe2 / 2 + IT_ales2 / 2) / 2
        decalage_axes2_3 = (IT_axe2 / 2 + IT_ales2 / 2 + IT_axe3 / 2 + IT_ales3 / 2) / 2

        IT_sn1 = (-tol_sn1_mini + tol_sn1_maxi)
        ' The shift bands come from the span limits tol_wk, not from the shifts themselves. Every
        ' shift sensitivity below is therefore a change per unit of span.
        IT_deport1 = (-tol_wk1_mini + tol_wk1_maxi)
        IT_deport2 = (-tol_wk2_mini + tol_wk2_maxi)
        ' IT_deport3 is used only in the analysis of the second mesh, for the span of member 3.
        IT_deport3 = (-tol_wk3_mini + tol_wk3_maxi)
        IT_dtete1 = (-tol_da1_mini + tol_da1_maxi)
        IT_dtete2 = (-tol_da2_mini + tol_da2_maxi)
        IT_dtete3 = (-tol_da3_mini + tol_da3_maxi)
        IT_dpied1 = (-tol_df1_mini + tol_df1_maxi)
        IT_dpied2 = (-tol_df2_mini + tol_df2_maxi)
        IT_dpied3 = (-tol_df3_mini + tol_df3_maxi)
        ' IT_a1 is the centre-distance band. It is also the step for every runout, shaft, bore and
        ' play sensitivity below, since those reuse the centre-distance K.
        IT_a1 = (-tol_a1_mini + tol_a1_maxi)
        ' Runout tolerances are single values, not limit pairs, so each one serves directly as its
        ' band width, with no subtraction.
        IT_Fi1 = tol_Fi1
        IT_Fi2 = tol_Fi2
        IT_Fi3 = tol_Fi3

        ' A band of zero is replaced by 1e-7 because every sensitivity below divides by half its
        ' band. Since K = Δ / (IT/2), the product K·IT is always twice the output change Δ, so
        ' KIT2 = (2Δ)². A dimension with no tolerance therefore adds almost nothing to the sum
        ' instead of dividing by zero. The runout, shaft and bore bands have no such guard, as
        ' they are only ever multiplied.
        If IT_sn1 = 0 Then IT_sn1 = 0.0000001
        If IT_deport1 = 0 Then IT_deport1 = 0.0000001
        If IT_deport2 = 0 Then IT_deport2 = 0.0000001
        If IT_deport3 = 0 Then IT_deport3 = 0.0000001
        If IT_dtete1 = 0 Then IT_dtete1 = 0.0000001
        If IT_dtete2 = 0 Then IT_dtete2 = 0.0000001
        If IT_dtete3 = 0 Then IT_dtete3 = 0.0000001
        If IT_dpied1 = 0 Then IT_dpied1 = 0.0000001
        If IT_dpied2 = 0 Then IT_dpied2 = 0.0000001
        If IT_dpied3 = 0 Then IT_dpied3 = 0.0000001
        If IT_a1 = 0 Then IT_a1 = 0.0000001

        ' With this button checked, the loop runs cases 1 to 9 in steps of 1. Otherwise it starts
        ' at 2 with step 3, so only cases 2, 5 and 8 are computed: the RH50 sets at Tmin, T20 and
        ' Tmax.
        If frm_tolerance.RadioButton2_1.Checked = True Then
            cp1 = 1
            cp2 = 1
        End If

        ' The two tests are complementary on a Boolean, so cp1 and cp2 are always set before the
        ' loop.
        If frm_tolerance.RadioButton2_1.Checked = False Then
            cp1 = 2
            cp2 = 3
        End If

        ' With step 3 the counter takes 2, 5 and 8, then 11, which ends the loop. With step 1 it
        ' takes every value from 1 to 9.
        For cp = cp1 To 9 Step cp2

            ' Case numbering: 1–3 are Tmin, 4–6 are T20, 7–9 are Tmax; within each group the order
            ' is RH0, RH50, RH100. f_evolution0 scales the centre distance, f_evolution1 to 3
            ' scale the dimensions of members 1 to 3, and f_evolution4 or 5 scale the module.
            Select Case cp
                ' cp is always between 1 and 9 inside the loop, so each pass matches exactly one
                ' case and all six factors are set before any formula uses them.
                Case 1
                    f_evolution0 = f_evolution0_Tmin_RH0
                    f_evolution1 = f_evolution1_Tmin_RH0
                    f_evolution2 = f_evolution2_Tmin_RH0
                    f_evolution3 = f_evolution3_Tmin_RH0
                    f_evolution4 = f_evolution4_Tmin_RH0
                    f_evolution5 = f_evolution5_Tmin_RH0
                Case 2
                    f_evolution0 = f_evolution0_Tmin_RH50
                    f_evolution1 = f_evolution1_Tmin_RH50
                    f_evolution2 = f_evolution2_Tmin_RH50
                    f_evolution3 = f_evolution3_Tmin_RH50
                    f_evolution4 = f_evolution4_Tmin_RH50
                    f_evolution5 = f_evolution5_Tmin_RH50
                Case 3
                    f_evolution0 = f_evolution0_Tmin_RH100
                    f_evolution1 = f_evolution1_Tmin_RH100
                    f_evolution2 = f_evolution2_Tmin_RH100
                    f_evolution3 = f_evolution3_Tmin_RH100
                    f_evolution4 = f_evolution4_Tmin_RH100
                    f_evolution5 = f_evolution5_Tmin_RH100

                Case 4
                    f_evolution0 = f_evolution0_T20_RH0
                    f_evolution1 = f_evolution1_T20_RH0
                    f_evolution2 = f_evolution2_T20_RH0
                    f_evolution3 = f_evolution3_T20_RH0
                    f_evolution4 = f_evolution4_T20_RH0
                    f_evolution5 = f_evolution5_T20_RH0
                Case 5
                    f_evolution0 = f_evolution0_T20_RH50
                    f_evolution1 = f_evolution1_T20_RH50
                    f_evolution2 = f_evolution2_T20_RH50
                    f_evolution3 = f_evolution3_T20_RH50
                    f_evolution4 = f_evolution4_T20_RH50
                    f_evolution5 = f_evolution5_T20_RH50
                Case 6
                    f_evolution0 = f_evolution0_T20_RH100
                    f_evolution1 = f_evolution1_T20_RH100
                    f_evolution2 = f_evolution2_T20_RH100
                    f_evolution3 = f_evolution3_T20_RH100
                    f_evolution4 = f_evolution4_T20_RH100
                    f_evolution5 = f_evolution5_T20_RH100
                Case 7
                    f_evolution0 = f_evolution0_Tmax_RH0
                    f_evolution1 = f_evolution1_Tmax_RH0
                    f_evolution2 = f_evolution2_Tmax_RH0
                    f_evolution3 = f_evolution3_Tmax_RH0
                    f_evolution4 = f_evolution4_Tmax_RH0
                    f_evolution5 = f_evolution5_Tmax_RH0
                Case 8
                    f_evolution0 = f_evolution0_Tmax_RH50
                    f_evolution1 = f_evolution1_Tmax_RH50
                    f_evolution2 = f_evolution2_Tmax_RH50
                    f_evolution3 = f_evolution3_Tmax_RH50
                    f_evolution4 = f_evolution4_Tmax_RH50
                    f_evolution5 = f_evolution5_Tmax_RH50
                Case 9
                    f_evolution0 = f_evolution0_Tmax_RH100
                    f_evolution1 = f_evolution1_Tmax_RH100
                    f_evolution2 = f_evolution2_Tmax_RH100
                    f_evolution3 = f_evolution3_Tmax_RH100
                    f_evolution4 = f_evolution4_Tmax_RH100
                    f_evolution5 = f_evolution5_Tmax_RH100
            End Select


'---------------------------------------------------------------------------------------------------------------
'fin réinitialisation des variables sauvegardées
'---------------------------------------------------------------------------------------------------------------
            Select Case type_engrenage     'choix du type de la roue

                ' In the train, mode 1 scales the module by f_evolution4 and mode 2 by
                ' f_evolution5. Any other mode value leaves module_n at its restored nominal
                ' value.
                Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                    ' The module is scaled from module_n_org, not from module_n, so successive
                    ' cases do not compound. With a factor of 1.001 on a module of 2, every case
                    ' gets 2.002 and never 2.004.
                    module_n = module_n_org * f_evolution4
                Case "epicycloidal"
                    ' The same mode value later chooses between entraxe_w and the ring pair's
                    ' entraxe_w_couronne values, so in the train the module factor and the centre
                    ' distance always refer to the same pair.
                    If calcul_tolerance_train_epi = 1 Then
                        module_n = module_n_org * f_evolution4
                    End If

                    If calcul_tolerance_train_epi = 2 Then
                        module_n = module_n_org * f_evolution5
                    End If
            End Select

            ' Mean, minimum and maximum spans, each scaled by its member's climate factor.
            ' Example: 16.005 with limits −0.05/−0.02 and a factor of 1 gives 15.97, 15.955 and
            ' 15.985.
            wkn1_moy = (wkn1_org + tol_wk1_mini + (wkn1_org + tol_wk1_maxi)) / 2 * f_evolution1
            wkn2_moy = (wkn2_org + tol_wk2_mini + (wkn2_org + tol_wk2_maxi)) / 2 * f_evolution2
            wkn3_moy = (wkn3_org + tol_wk3_mini + (wkn3_org + tol_wk3_maxi)) / 2 * f_evolution3

            ' The climate factor multiplies after the tolerance is added. For example, a factor of
            ' 1.002 turns the minimum span of 15.955 into 15.98691.
            wkn1_min = (wkn1_org + tol_wk1_mini) * f_evolution1
            wkn2_min = (wkn2_org + tol_wk2_mini) * f_evolution2
            wkn3_min = (wkn3_org + tol_wk3_mini) * f_evolution3

            wkn1_max = (wkn1_org + tol_wk1_maxi) * f_evolution1
            wkn2_max = (wkn2_org + tol_wk2_maxi) * f_evolution2
            wkn3_max = (wkn3_org + tol_wk3_maxi) * f_evolution3

            'moyenne longueur sur corde
            Select Case type_engrenage     'choix du type de la roue

                Case "exter", "inter", "epicycloidal"
                    ' The profile shift is recovered from the span measurement: x = (W − ((k − ½)π
                    ' + z·inv αt)·m·cos αn) / (2·m·sin αn). In VB, 1 / 2 is floating division and
                    ' gives 0.5. Example: m = 2, αn = 20°, z = 20, k = 3, inv αt = 0.014904 and W
                    ' = 16.0049 give x ≈ 0.50.
                    deport1_moyen = (wkn1_moy - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    ' These formulas use module_n as scaled for this case just above. The module
                    ' select must therefore stay before them; otherwise the shifts would be
                    ' derived from the nominal module restored at the end of the previous case.
                    deport2_moyen = (wkn2_moy - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport3_moyen = (wkn3_moy - ((kt3_org - 1 / 2) * pi + nbdent3 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

                    ' The divisor 2·m·sin αn is the same for min, mean and max. With a positive
                    ' module and pressure angle, the shift order follows the span order: the
                    ' minimum span gives deport*_min and the maximum span gives deport*_max.
                    deport1_min = (wkn1_min - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_min = (wkn2_min - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport3_min = (wkn3_min - ((kt3_org - 1 / 2) * pi + nbdent3 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

                    deport1_max = (wkn1_max - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport3_max = (wkn3_max - ((kt3_org - 1 / 2) * pi + nbdent3 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

                ' For worm and rack, member 1 is described by its tooth thickness, not by a span.
                ' The thickness factor is sn / (m·π); for example 3.1416 / (2π) = 0.5. Member 2 is
                ' still derived from its span.
                Case "roue-vis", "cremaillere"
                    sn1_moy = (sn1_org + tol_sn1_mini + (sn1_org + tol_sn1_maxi)) / 2 * f_evolution1

                    sn1_min = (sn1_org + tol_sn1_mini) * f_evolution1

                    sn1_max = (sn1_org + tol_sn1_maxi) * f_evolution1

                    ' A climate factor enters the thickness factor twice, once through sn1 and
                    ' once through module_n. When f_evolution1 equals the module factor they
                    ' cancel: 3.1416 × 1.001 over 2.002·π still gives 0.5.
                    coef_rep_st_moyen = sn1_moy / (module_n * pi)

                    coef_rep_st_min = sn1_min / (module_n * pi)

                    coef_rep_st_max = sn1_max / (module_n * pi)

                    deport2_moyen = (wkn2_moy - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_min = (wkn2_min - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

                ' A crossed pair uses each gear's own transverse involute value, invalpha_t1 and
                ' invalpha_t2, in place of the shared invalpha_t.
                Case "gauche"
                    deport1_moyen = (wkn1_moy - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_moyen = (wkn2_moy - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

                    deport1_min = (wkn1_min - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_min = (wkn2_min - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

                    deport1_max = (wkn1_max - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))

            End Select

            ' Tip and root diameters use the same mean, min and max rule as the spans, scaled per
            ' member.
            dtete1_moyen = (dtete1_org + tol_da1_mini + (dtete1_org + tol_da1_maxi)) / 2 * f_evolution1
            dtete2_moyen = (dtete2_org + tol_da2_mini + (dtete2_org + tol_da2_maxi)) / 2 * f_evolution2
            dtete3_moyen = (dtete3_org + tol_da3_mini + (dtete3_org + tol_da3_maxi)) / 2 * f_evolution3

            ' Tip and root limits do not depend on the module, so they hold for every gear type.
            ' Limits of members that a type does not use are still computed from their _org
            ' values.
            dtete1_min = (dtete1_org + tol_da1_mini) * f_evolution1
            dtete2_min = (dtete2_org + tol_da2_mini) * f_evolution2
            dtete3_min = (dtete3_org + tol_da3_mini) * f_evolution3

            dtete1_max = (dtete1_org + tol_da1_maxi) * f_evolution1
            dtete2_max = (dtete2_org + tol_da2_maxi) * f_evolution2
            dtete3_max = (dtete3_org + tol_da3_maxi) * f_evolution3

            dpied1_moyen = (dpied1_org + tol_df1_mini + (dpied1_org + tol_df1_maxi)) / 2 * f_evolution1
            dpied2_moyen = (dpied2_org + tol_df2_mini + (dpied2_org + tol_df2_maxi)) / 2 * f_evolution2
            dpied3_moyen = (dpied3_org + tol_df3_mini + (dpied3_org + tol_df3_maxi)) / 2 * f_evolution3

            dpied1_min = (dpied1_org + tol_df1_mini) * f_evolution1
            dpied2_min = (dpied2_org + tol_df2_mini) * f_evolution2
            dpied3_min = (dpied3_org + tol_df3_mini) * f_evolution3

            dpied1_max = (dpied1_org + tol_df1_maxi) * f_evolution1
            dpied2_max = (dpied2_org + tol_df2_maxi) * f_evolution2
            dpied3_max = (dpied3_org + tol_df3_maxi) * f_evolution3

            ' AVec ajustement au maximum
            If frm_tolerance.Rbt_position_extreme1.Checked = True Then

                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "roue-vis", "cremaillere", "gauche"
                        ' Example in extreme mode with a factor of 1: entraxe_w_org = 50, tol_a1 =
                        ' ±0.02, runouts of 0.02 each, mean play 0.025 and axis offset 0.025 give
                        ' 50 − 0.02 − 0.02 − 0.025 − 0.025 = 49.91 and, symmetrically, 50.09.
                        entraxe_w_min = (entraxe_w_org + tol_a1_mini - (tol_Fi1 / 2 + tol_Fi2 / 2) - jeu_paliers1_2_moyen - decalage_axes1_2) * f_evolution0
                        entraxe_w_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen + decalage_axes1_2) * f_evolution0
                    Case "inter"
                        ' In extreme mode the internal pair takes the same bounds as the external
                        ' one. Only the polarised mode below treats it differently.
                        entraxe_w_min = (entraxe_w_org + tol_a1_mini - (tol_Fi1 / 2 + tol_Fi2 / 2) - jeu_paliers1_2_moyen - decalage_axes1_2) * f_evolution0
                        entraxe_w_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen + decalage_axes1_2) * f_evolution0
                    Case "epicycloidal"
                        entraxe_w_min = (entraxe_w_org + tol_a1_mini - (tol_Fi1 / 2 + tol_Fi2 / 2) - jeu_paliers1_2_moyen - decalage_axes1_2) * f_evolution0
                        entraxe_w_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen + decalage_axes1_2) * f_evolution0

                        ' The ring bounds repeat the rule with the runouts, plays and offset of
                        ' supports 2 and 3. They start from the same entraxe_w_org and tol_a1 as
                        ' the first pair.
                        entraxe_w_couronne_min = (entraxe_w_org + tol_a1_mini - (tol_Fi2 / 2 + tol_Fi3 / 2) - jeu_paliers2_3_moyen - decalage_axes2_3) * f_evolution0
                        entraxe_w_couronne_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi2 / 2 + tol_Fi3 / 2) + jeu_paliers2_3_moyen + decalage_axes2_3) * f_evolution0
                End Select
            End If

            ' AVec ajustement moyen
            If frm_tolerance.Rbt_position_polarisee1.Checked = True Then

                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "roue-vis", "cremaillere", "gauche"
                        ' In polarised mode the play is added at both ends, so it moves the band
                        ' outward instead of widening it. With the figures of the extreme example,
                        ' the bounds become 49.96 and 50.09 and the mean becomes 50.025 instead of
                        ' 50.
                        entraxe_w_min = (entraxe_w_org + tol_a1_mini - (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen - decalage_axes1_2) * f_evolution0
                        entraxe_w_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen + decalage_axes1_2) * f_evolution0
                    Case "inter"
                        ' For the internal pair the play is subtracted at both ends, which moves
                        ' the band down. The same figures give 49.91 and 50.04, a mean of 49.975.
                        entraxe_w_min = (entraxe_w_org + tol_a1_mini - (tol_Fi1 / 2 + tol_Fi2 / 2) - jeu_paliers1_2_moyen - decalage_axes1_2) * f_evolution0
                        entraxe_w_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi1 / 2 + tol_Fi2 / 2) - jeu_paliers1_2_moyen + decalage_axes1_2) * f_evolution0
                    Case "epicycloidal"
                        entraxe_w_min = (entraxe_w_org + tol_a1_mini - (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen - decalage_axes1_2) * f_evolution0
                        entraxe_w_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi1 / 2 + tol_Fi2 / 2) + jeu_paliers1_2_moyen + decalage_axes1_2) * f_evolution0

                        ' The ring pair follows the internal rule, with play subtracted at both
                        ' ends, while the planet pair of the same train adds it.
                        entraxe_w_couronne_min = (entraxe_w_org + tol_a1_mini - (tol_Fi2 / 2 + tol_Fi3 / 2) - jeu_paliers2_3_moyen - decalage_axes2_3) * f_evolution0
                        entraxe_w_couronne_max = (entraxe_w_org + tol_a1_maxi + (tol_Fi2 / 2 + tol_Fi3 / 2) - jeu_paliers2_3_moyen + decalage_axes2_3) * f_evolution0
                End Select
            End If

            ' The mean centre distance is the midpoint of whichever bounds the selected position
            ' mode produced.
            entraxe_w_moyen = (entraxe_w_min + entraxe_w_max) / 2
            ' The ring mean is computed for every type, but it is read only in train mode 2, where
            ' it replaces entraxe_w_moyen.
            entraxe_w_couronne_moyen = (entraxe_w_couronne_min + entraxe_w_couronne_max) / 2


            ' Tight-mesh set, stored as arith_min: largest shifts and diameters with the smallest
            ' centre distance. For an internal pair, member 2 takes its minimum diameters and the
            ' largest centre distance. In the train, member 3 takes its minimum diameters. Worm
            ' and rack take the largest thickness factor.
            Select Case type_engrenage  'choix du type de la roue

                Case "exter", "roue-vis", "cremaillere", "gauche"
                    deport1 = deport1_max
                    deport2 = deport2_max

                    ' In this set, tip and root diameters move in the same direction as the
                    ' shifts. The tight set thus combines the largest teeth with the smallest
                    ' distance.
                    dtete1 = dtete1_max
                    dtete2 = dtete2_max

                    dpied1 = dpied1_max
                    dpied2 = dpied2_max

                    entraxe_w = entraxe_w_min
                    coef_rep_st = coef_rep_st_max
                Case "inter"
                    deport1 = deport1_max
                    deport2 = deport2_max

                    dtete1 = dtete1_max
                    ' For the internal pair, member 2's minimum tip and root diameters are taken
                    ' together with the maximum centre distance.
                    dtete2 = dtete2_min

                    dpied1 = dpied1_max
                    dpied2 = dpied2_min

                    entraxe_w = entraxe_w_max
                Case "epicycloidal"
                    deport1 = deport1_max
                    deport2 = deport2_max
                    deport3 = deport3_max

                    dtete1 = dtete1_max
                    dtete2 = dtete2_max
                    dtete3 = dtete3_min

                    dpied1 = dpied1_max
                    dpied2 = dpied2_max
                    dpied3 = dpied3_min

                    If calcul_tolerance_train_epi = 1 Then
                        ' In train mode 1 the planet pair takes its smallest distance. In mode 2
                        ' the ring pair takes its largest distance, which mirrors the
                        ' internal-pair choice.
                        entraxe_w = entraxe_w_min
                    End If

                    If calcul_tolerance_train_epi = 2 Then
                        entraxe_w = entraxe_w_couronne_max
                    End If

            End Select

            ' The mesh routines read the global state set just above and write epsilonA, backlash,
            ' clearances and the interference values.
            Select Case type_engrenage  'choix du type de la roue

                Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                    ' This run produces the tight-mesh outputs. Everything stored into the
                    ' _arith_min slots below is read from the globals it leaves.
                    calcul_exter_inter_crem_vis()
                Case "gauche"
                    calcul_gauche()
            End Select

            ' The inputs actually used are stored next to the results, so each slot can be traced
            ' to its configuration.
            module_n_arith_min(cp) = module_n
            deport1_arith_min(cp) = deport1
            deport2_arith_min(cp) = deport2
            deport3_arith_min(cp) = deport3

            dtete1_arith_min(cp) = dtete1
            dtete2_arith_min(cp) = dtete2
            dtete3_arith_min(cp) = dtete3

            dpied1_arith_min(cp) = dpied1
            dpied2_arith_min(cp) = dpied2
            dpied3_arith_min(cp) = dpied3

            ' entraxe_min and entraxe_min_couronne are not assigned in this routine. They are
            ' stored exactly as the mesh run just above leaves them.
            entraxe_min_arith_min(cp) = entraxe_min
            entraxe_min_couronne_arith_min(cp) = entraxe_min_couronne

            entraxe_w_arith_min(cp) = entraxe_w
            coef_rep_st_arith_min(cp) = coef_rep_st

            ' The root stress is taken from the model matching the root form. If the form is
            ' neither "trocoide" nor "rayon", the slot is left unchanged.
            If FormePied1 = "trocoide" Then
                sigmaF1_arith_min(cp) = sigmaF0_1_ISO
            End If
            If FormePied1 = "rayon" Then
                sigmaF1_arith_min(cp) = sigmaF0_1_DR
            End If
            If FormePied2 = "trocoide" Then
                sigmaF2_arith_min(cp) = sigmaF0_2_ISO
                sigmaF2_epic_arith_min(cp) = sigmaF0_2epi_ISO
            End If
            If FormePied2 = "rayon" Then
                sigmaF2_arith_min(cp) = sigmaF0_2_DR
                sigmaF2_epic_arith_min(cp) = sigmaF0_2epi_DR
            End If
            If FormePied3 = "trocoide" Then
                sigmaF3_epic_arith_min(cp) = sigmaF0_3epi_ISO
            End If
            If FormePied3 = "rayon" Then
                sigmaF3_epic_arith_min(cp) = sigmaF0_3epi_DR
            End If

            ' epsilonA, jeu_battement and the other outputs are globals that every mesh run
            ' overwrites. They must be copied here, before the next set is applied and the mesh
            ' runs again.
            epsA_arith_min(cp) = epsilonA
            epsA_epic_arith_min(cp) = epsilonA_epic

            epsG_arith_min(cp) = epsilonG
            epsG_epic_arith_min(cp) = epsilonG_epic

            jb_arith_min(cp) = jeu_battement
            jb_epic_arith_min(cp) = jeu_battement_epic

            jfd1_arith_min(cp) = jeu_fondDent1
            jfd2_arith_min(cp) = jeu_fondDent2

            jfd1_epic_arith_min(cp) = jeu_fondDent3_1
            jfd2_epic_arith_min(cp) = jeu_fondDent3_2

            jrap1_arith_min(cp) = jeu_rActifPied1
            jrap2_arith_min(cp) = jeu_rActifPied2

            jrap1_epic_arith_min(cp) = jeu_rActifPied3_1
            jrap2_epic_arith_min(cp) = jeu_rActifPied3_2

            gs1_arith_min(cp) = gs1
            gs2_arith_min(cp) = gs2

            gs1_epic_arith_min(cp) = gs1_epic
            gs2_epic_arith_min(cp) = gs2_epic

            interference_arith_min(cp) = interference
            interference_epic_arith_min(cp) = interference_epic

            ' AVec ajustement maximum
            Select Case type_engrenage  'choix du type de la roue

                ' Loose-mesh set, stored as arith_max: each choice of the tight set is mirrored,
                ' with minimum shifts and diameters against the largest centre distance.
                Case "exter", "roue-vis", "cremaillere", "gauche"
                    deport1 = deport1_min
                    deport2 = deport2_min

                    dtete1 = dtete1_min
                    dtete2 = dtete2_min

                    dpied1 = dpied1_min
                    dpied2 = dpied2_min

                    entraxe_w = entraxe_w_max
                    coef_rep_st = coef_rep_st_min
                Case "inter"
                    deport1 = deport1_min
                    deport2 = deport2_min

                    dtete1 = dtete1_min
                    dtete2 = dtete2_max

                    dpied1 = dpied1_min
                    dpied2 = dpied2_max

                    ' For the internal pair, the loose set gives member 2 its largest diameters
                    ' together with the smallest centre distance.
                    entraxe_w = entraxe_w_min
                Case "epicycloidal"
                    deport1 = deport1_min
                    deport2 = deport2_min
                    deport3 = deport3_min

                    dtete1 = dtete1_min
                    dtete2 = dtete2_min
                    dtete3 = dtete3_max

                    dpied1 = dpied1_min
                    dpied2 = dpied2_min
                    dpied3 = dpied3_max

                    If calcul_tolerance_train_epi = 1 Then
                        entraxe_w = entraxe_w_max
                    End If

                    If calcul_tolerance_train_epi = 2 Then
                        entraxe_w = entraxe_w_couronne_min
                    End If

            End Select

            Select Case type_engrenage  'choix du type de la roue

                Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                    ' This second run produces the loose-mesh outputs stored in the _arith_max
                    ' slots.
                    calcul_exter_inter_crem_vis()
                Case "gauche"
                    calcul_gauche()
            End Select

            ' The loose set's inputs are stored the same way as the tight set's, so the two sets
            ' can be compared slot by slot for each case.
            module_n_arith_max(cp) = module_n
            deport1_arith_max(cp) = deport1
            deport2_arith_max(cp) = deport2
            deport3_arith_max(cp) = deport3


            dtete1_arith_max(cp) = dtete1
            dtete2_arith_max(cp) = dtete2
            dtete3_arith_max(cp) = dtete3

            dpied1_arith_max(cp) = dpied1
            dpied2_arith_max(cp) = dpied2
            dpied3_arith_max(cp) = dpied3

            entraxe_min_arith_max(cp) = entraxe_min
            entraxe_min_couronne_arith_max(cp) = entraxe_min_couronne

            entraxe_w_arith_max(cp) = entraxe_w
            coef_rep_st_arith_max(cp) = coef_rep_st


            If FormePied1 = "trocoide" Then
                sigmaF1_arith_max(cp) = sigmaF0_1_ISO
            End If

            If FormePied1 = "rayon" Then
                sigmaF1_arith_max(cp) = sigmaF0_1_DR
            End If

            If FormePied2 = "trocoide" Then
                sigmaF2_arith_max(cp) = sigmaF0_2_ISO
                sigmaF2_epic_arith_max(cp) = sigmaF0_2epi_ISO
            End If

            If FormePied2 = "rayon" Then
                sigmaF2_arith_max(cp) = sigmaF0_2_DR
                sigmaF2_epic_arith_max(cp) = sigmaF0_2epi_DR
            End If

            If FormePied3 = "trocoide" Then
                sigmaF3_epic_arith_max(cp) = sigmaF0_3epi_ISO
            End If

            If FormePied3 = "rayon" Then
                sigmaF3_epic_arith_max(cp) = sigmaF0_3epi_DR
            End If

            epsA_arith_max(cp) = epsilonA
            epsA_epic_arith_max(cp) = epsilonA_epic

            epsG_arith_max(cp) = epsilonG
            epsG_epic_arith_max(cp) = epsilonG_epic

            jb_arith_max(cp) = jeu_battement
            jb_epic_arith_max(cp) = jeu_battement_epic

            jfd1_arith_max(cp) = jeu_fondDent1
            jfd2_arith_max(cp) = jeu_fondDent2

            jfd1_epic_arith_max(cp) = jeu_fondDent3_1
            jfd2_epic_arith_max(cp) = jeu_fondDent3_2

            jrap1_arith_max(cp) = jeu_rActifPied1
            jrap2_arith_max(cp) = jeu_rActifPied2

            jrap1_epic_arith_max(cp) = jeu_rActifPied3_1
            jrap2_epic_arith_max(cp) = jeu_rActifPied3_2

            gs1_arith_max(cp) = gs1
            gs2_arith_max(cp) = gs2

            gs1_epic_arith_max(cp) = gs1_epic
            gs2_epic_arith_max(cp) = gs2_epic

            interference_arith_max(cp) = interference
            interference_epic_arith_max(cp) = interference_epic

            'moyen sans ajustement (valeur basse)
            Select Case type_engrenage  'choix du type de la roue

                ' The mean set feeds both the *_moy results and the reference point for every
                ' sensitivity that follows.
                Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                    deport1 = deport1_moyen
                    deport2 = deport2_moyen

                    dtete1 = dtete1_moyen
                    dtete2 = dtete2_moyen

                    dpied1 = dpied1_moyen
                    dpied2 = dpied2_moyen

                    coef_rep_st = coef_rep_st_moyen

                    entraxe_w = entraxe_w_moyen
                Case "epicycloidal"
                    deport1 = deport1_moyen
                    deport2 = deport2_moyen
                    deport3 = deport3_moyen

                    dtete1 = dtete1_moyen
                    dtete2 = dtete2_moyen
                    dtete3 = dtete3_moyen

                    dpied1 = dpied1_moyen
                    dpied2 = dpied2_moyen
                    dpied3 = dpied3_moyen

                    If calcul_tolerance_train_epi = 1 Then
                        entraxe_w = entraxe_w_moyen
                    End If

                    If calcul_tolerance_train_epi = 2 Then
                        entraxe_w = entraxe_w_couronne_moyen
                    End If

            End Select

            Select Case type_engrenage  'choix du type de la roue

                Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                    ' The third run gives the mean outputs. The _moy values stored next are the
                    ' reference that every later K subtracts.
                    calcul_exter_inter_crem_vis()
                Case "gauche"
                    calcul_gauche()
            End Select


            module_n_moy(cp) = module_n
            deport1_moy(cp) = deport1
            deport2_moy(cp) = deport2
            deport3_moy(cp) = deport3

            dtete1_moy(cp) = dtete1
            dtete2_moy(cp) = dtete2
            dtete3_moy(cp) = dtete3

            dpied1_moy(cp) = dpied1
            dpied2_moy(cp) = dpied2
            dpied3_moy(cp) = dpied3

            entraxe_min_moy(cp) = entraxe_min
            entraxe_min_couronne_moy(cp) = entraxe_min_couronne

            entraxe_w_moy(cp) = entraxe_w

            coef_rep_st_moy(cp) = coef_rep_st

            If FormePied1 = "trocoide" Then
                sigmaF1_moy(cp) = sigmaF0_1_ISO
            End If
            If FormePied1 = "rayon" Then
                sigmaF1_moy(cp) = sigmaF0_1_DR
            End If
            If FormePied2 = "trocoide" Then
                sigmaF2_moy(cp) = sigmaF0_2_ISO
                sigmaF2_epic_moy(cp) = sigmaF0_2epi_ISO
            End If
            If FormePied2 = "rayon" Then
                sigmaF2_moy(cp) = sigmaF0_2_DR
                sigmaF2_epic_moy(cp) = sigmaF0_2epi_DR
            End If

            If FormePied3 = "trocoide" Then
                sigmaF3_epic_moy(cp) = sigmaF0_3epi_ISO
            End If
            If FormePied3 = "rayon" Then
                sigmaF3_epic_moy(cp) = sigmaF0_3epi_DR
            End If

            ' These mean values are read back by every sensitivity in the statistical block. They
            ' must therefore be stored before that block starts, which is why this assignment
            ' comes first.
            epsA_moy(cp) = epsilonA
            epsA_epic_moy(cp) = epsilonA_epic


            epsG_moy(cp) = epsilonG
            epsG_epic_moy(cp) = epsilonG_epic

            jb_moy(cp) = jeu_battement
            jb_epic_moy(cp) = jeu_battement_epic

            jfd1_moy(cp) = jeu_fondDent1
            jfd2_moy(cp) = jeu_fondDent2

            jfd1_epic_moy(cp) = jeu_fondDent3_1
            jfd2_epic_moy(cp) = jeu_fondDent3_2

            jrap1_moy(cp) = jeu_rActifPied1
            jrap2_moy(cp) = jeu_rActifPied2

            jrap1_epic_moy(cp) = jeu_rActifPied3_1
            jrap2_epic_moy(cp) = jeu_rActifPied3_2

            gs1_moy(cp) = gs1
            gs2_moy(cp) = gs2

            gs1_epic_moy(cp) = gs1_epic
            gs2_epic_moy(cp) = gs2_epic

            interference_moy(cp) = interference
            interference_epic_moy(cp) = interference_epic

            ' Only the mean values of AI, IB, IT1 and IT2 are kept; the interference checks use
            ' them through their statistical bounds.
            AI_moy(cp) = AI
            AI_epic_moy(cp) = AI_epic

            IB_moy(cp) = IB
            IB_epic_moy(cp) = IB_epic

            IT1_moy(cp) = IT1
            IT1_epic_moy(cp) = IT1_epic

            IT2_moy(cp) = IT2
            IT2_epic_moy(cp) = IT2_epic

            ' Everything down to the matching End If is the statistical analysis. When the box is
            ' unchecked, the stat_* slots are not written for this case.
            If frm_tolerance.CheckBox4.Checked = True Then 'si on ne calcule pas la largeur élementaire pour multipaires
                ' ReDim without Preserve gives a fresh array of zeros with slots 0 to 4, so each
                ' case's root-stress sums start from nothing. cumul_sigmaF and limites_stat_sigmaF
                ' use only slots 1 to 4.
                ReDim vF(4)
                ' The mean set is restored and recomputed first, because each sensitivity is
                ' measured against the mean outputs stored in the *_moy arrays.
                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                        deport1 = deport1_moyen
                        deport2 = deport2_moyen

                        dtete1 = dtete1_moyen
                        dtete2 = dtete2_moyen

                        dpied1 = dpied1_moyen
                        dpied2 = dpied2_moyen

                        coef_rep_st = coef_rep_st_moyen

                        entraxe_w = entraxe_w_moyen
                    Case "epicycloidal"
                        deport1 = deport1_moyen
                        deport2 = deport2_moyen
                        deport3 = deport3_moyen

                        dtete1 = dtete1_moyen
                        dtete2 = dtete2_moyen
                        dtete3 = dtete3_moyen

                        dpied1 = dpied1_moyen
                        dpied2 = dpied2_moyen
                        dpied3 = dpied3_moyen

                        If calcul_tolerance_train_epi = 1 Then
                            entraxe_w = entraxe_w_moyen
                        End If

                        If calcul_tolerance_train_epi = 2 Then
                            entraxe_w = entraxe_w_couronne_moyen
                        End If

                End Select

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select


                ' Sensitivity by finite difference. One input is moved from its mean by half its
                ' band, the mesh is recomputed, and K = (new output − mean output) / (IT/2). The
                ' arithmetic extremes were already stored above, so overwriting wkn1_max and
                ' deport1_max here does not change them.
                wkn1_max = wkn1_moy + IT_deport1 / 2
                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "cremaillere", "epicycloidal"
                        ' wkn1_max is measured on the span, so the step is half the span band
                        ' IT_deport1, and K_deport1_jb is a backlash change per unit of span. The
                        ' mean span already carries the climate factor; the step does not.
                        deport1_max = (wkn1_max - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    Case "gauche"
                        deport1_max = (wkn1_max - ((kt1_org - 1 / 2) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                End Select
                ' Only deport1 moves in this run. Every other input still holds its mean value
                ' from the block above.
                deport1 = deport1_max


                ' For a worm pair, the thickness is moved in the same run as the shift, so
                ' K_deport1_jb and K_sn1_jb come from one recomputation.
                If type_engrenage = "roue-vis" Then
                    sn1_max = sn1_moy + IT_sn1 / 2
                    ' The thickness factor is rebuilt from the moved thickness with the same
                    ' module, so its step is IT_sn1 / (2·m·π).
                    coef_rep_st_max = sn1_max / (module_n * pi)
                    coef_rep_st = coef_rep_st_max
                End If

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select


                ' nbX is a scratch holder for the output under study. Each K line reads it right
                ' after it is set, so the order of the pairs does not matter.
                nbX = jeu_battement

                ' Worked example: IT_deport1 = 0.04 gives a step of 0.02. If the mean backlash is
                ' 0.100 and the shifted run gives 0.112, then K_deport1_jb = 0.012 / 0.02 = 0.6.
                ' The later term is (0.6 × 0.04)² = 0.000576.
                K_deport1_jb = (nbX - jb_moy(cp)) / (IT_deport1 / 2)
                ' This is computed for every gear type. Only the worm and rack branch of ITJ_jb
                ' uses it.
                K_sn1_jb = (nbX - jb_moy(cp)) / (IT_sn1 / 2)
                ' cumul_sigmaF reads the root stresses this run leaves behind, so it must be
                ' called before the next mesh run replaces them. With n = 1 it adds to slots 1 and
                ' 2 of vF.
                cumul_sigmaF(vF, cp, 1)

                'calcul avec la valeur moyenne du deport1 (la tolérance est la derniere à varier par rapport au jeu de fond de dent)
                deport1 = deport1_moyen
                ' The thickness factor is reset together with the shift, so the next perturbation
                ' starts from the mean.
                coef_rep_st = coef_rep_st_moyen

                ' The second shift is moved from its mean span while member 1 is already back at
                ' its mean.
                wkn2_max = wkn2_moy + IT_deport2 / 2
                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    Case "gauche"
                        deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                End Select

                deport2 = deport2_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_battement
                ' Only backlash is measured for a shift. Other outputs of this run are used only
                ' through cumul_sigmaF.
                K_deport2_jb = (nbX - jb_moy(cp)) / (IT_deport2 / 2)
                cumul_sigmaF(vF, cp, 1)
                deport2 = deport2_moyen

                ' The tip of gear 1 is measured against gear 2's root clearance, active-root
                ' clearance and gs2, since it works against gear 2's root. Gear 2's tip is handled
                ' the same way against gear 1's values.
                dtete1_max = dtete1_moyen + IT_dtete1 / 2
                dtete1 = dtete1_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = epsilonA
                ' K is positive when the output rises with the input. Its sign is lost when
                ' squared below.
                K_dtete1_epsA = (nbX - epsA_moy(cp)) / (IT_dtete1 / 2)
                cumul_sigmaF(vF, cp, 1)
                nbX = epsilonG
                ' One tip run serves several outputs. Each K divides by the same half band
                ' IT_dtete1 / 2.
                K_dtete1_epsG = (nbX - epsG_moy(cp)) / (IT_dtete1 / 2)
                nbX = jeu_fondDent2
                K_dtete1_jfd2 = (nbX - jfd2_moy(cp)) / (IT_dtete1 / 2)
                nbX = jeu_rActifPied2
                K_dtete1_jrap2 = (nbX - jrap2_moy(cp)) / (IT_dtete1 / 2)
                nbX = gs2
                K_dtete1_gs2 = (nbX - gs2_moy(cp)) / (IT_dtete1 / 2)
                nbX = AI
                ' AI, IB, IT1 and IT2 are compared with the _moy values stored from this case's
                ' mean run.
                K_dtete1_AI = (nbX - AI_moy(cp)) / (IT_dtete1 / 2)
                nbX = IB
                K_dtete1_IB = (nbX - IB_moy(cp)) / (IT_dtete1 / 2)
                nbX = IT1
                K_dtete1_IT1 = (nbX - IT1_moy(cp)) / (IT_dtete1 / 2)
                nbX = IT2
                K_dtete1_IT2 = (nbX - IT2_moy(cp)) / (IT_dtete1 / 2)

                ' Each moved input is put back before the next one moves, so every K is measured
                ' with only one input away from its mean.
                dtete1 = dtete1_moyen

                dtete2_max = dtete2_moyen + IT_dtete2 / 2
                dtete2 = dtete2_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select


                nbX = epsilonA
                K_dtete2_epsA = (nbX - epsA_moy(cp)) / (IT_dtete2 / 2)
                cumul_sigmaF(vF, cp, 1)
                nbX = epsilonG
                K_dtete2_epsG = (nbX - epsG_moy(cp)) / (IT_dtete2 / 2)
                nbX = jeu_fondDent1
                ' Gear 2's tip is paired with gear 1's root clearance, active-root clearance and
                ' gs1.
                K_dtete2_jfd1 = (nbX - jfd1_moy(cp)) / (IT_dtete2 / 2)
                nbX = jeu_rActifPied1
                K_dtete2_jrap1 = (nbX - jrap1_moy(cp)) / (IT_dtete2 / 2)
                nbX = gs1
                K_dtete2_gs1 = (nbX - gs1_moy(cp)) / (IT_dtete2 / 2)
                nbX = AI
                K_dtete2_AI = (nbX - AI_moy(cp)) / (IT_dtete2 / 2)
                nbX = IB
                K_dtete2_IB = (nbX - IB_moy(cp)) / (IT_dtete2 / 2)
                nbX = IT1
                K_dtete2_IT1 = (nbX - IT1_moy(cp)) / (IT_dtete2 / 2)
                nbX = IT2
                K_dtete2_IT2 = (nbX - IT2_moy(cp)) / (IT_dtete2 / 2)

                dtete2 = dtete2_moyen

                ' A root diameter changes only its own gear's root and active-root clearances, so
                ' only those two sensitivities are taken.
                dpied1_max = dpied1_moyen + IT_dpied1 / 2
                dpied1 = dpied1_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_fondDent1
                ' Example: IT_dpied1 = 0.1 gives a step of 0.05. If the mean root clearance is
                ' 0.250 and this run gives 0.275, then K = 0.5, and its later squared term is (0.5
                ' × 0.1)² = 0.0025, which is (2 × 0.025)².
                K_dpied1_jfd1 = (nbX - jfd1_moy(cp)) / (IT_dpied1 / 2)
                cumul_sigmaF(vF, cp, 1)
                nbX = jeu_rActifPied1
                K_dpied1_jrap1 = (nbX - jrap1_moy(cp)) / (IT_dpied1 / 2)

                dpied1 = dpied1_moyen

                dpied2_max = dpied2_moyen + IT_dpied2 / 2
                dpied2 = dpied2_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_fondDent2
                K_dpied2_jfd2 = (nbX - jfd2_moy(cp)) / (IT_dpied2 / 2)
                cumul_sigmaF(vF, cp, 1)
                nbX = jeu_rActifPied2
                K_dpied2_jrap2 = (nbX - jrap2_moy(cp)) / (IT_dpied2 / 2)

                dpied2 = dpied2_moyen

                ' A single run with a shifted centre distance gives one sensitivity per output.
                ' Runout, shaft, bore and bearing play sensitivities are set equal to it, because
                ' each of them is treated only as a change of centre distance.
                entraxe_w_max = If(type_engrenage = "epicycloidal" And calcul_tolerance_train_epi = 2, entraxe_w_couronne_moyen, entraxe_w_moyen) + IT_a1 / 2
                entraxe_w = entraxe_w_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = epsilonA
                K_a1_epsA = (nbX - epsA_moy(cp)) / (IT_a1 / 2)
                ' kF(1) and kF(2) are the centre-distance sensitivities of root stresses 1 and 2.
                ' They are taken here, while the sigmaF0 globals still hold this run's results,
                ' and they are passed with S to limites_stat_sigmaF.
                kF(1) = F_ecart_sigmaF(1, cp) / (IT_a1 / 2)
                kF(2) = F_ecart_sigmaF(2, cp) / (IT_a1 / 2)
                ' These copies tie runout, shaft, bore and play sensitivities to the
                ' centre-distance value for each output.
                K_Fi1_epsA = K_a1_epsA
                K_Fi2_epsA = K_a1_epsA
                K_axe1_epsA = K_a1_epsA
                K_axe2_epsA = K_a1_epsA
                K_ales1_epsA = K_a1_epsA
                K_ales2_epsA = K_a1_epsA
                K_jeu_palier1_epsA = K_a1_epsA
                K_jeu_palier2_epsA = K_a1_epsA

                nbX = epsilonG
                ' Every output below follows the same pattern: one K from the centre-distance run,
                ' then eight copies for the runouts, shafts, bores and plays of supports 1 and 2.
                K_a1_epsG = (nbX - epsG_moy(cp)) / (IT_a1 / 2)
                K_Fi1_epsG = K_a1_epsG
                K_Fi2_epsG = K_a1_epsG
                K_axe1_epsG = K_a1_epsG
                K_axe2_epsG = K_a1_epsG
                K_ales1_epsG = K_a1_epsG
                K_ales2_epsG = K_a1_epsG
                K_jeu_palier1_epsG = K_a1_epsG
                K_jeu_palier2_epsG = K_a1_epsG

                nbX = jeu_fondDent1
                K_a1_jfd1 = (nbX - jfd1_moy(cp)) / (IT_a1 / 2)
                K_Fi1_jfd1 = K_a1_jfd1
                K_Fi2_jfd1 = K_a1_jfd1
                K_axe1_jfd1 = K_a1_jfd1
                K_axe2_jfd1 = K_a1_jfd1
                K_ales1_jfd1 = K_a1_jfd1
                K_ales2_jfd1 = K_a1_jfd1
                K_jeu_palier1_jfd1 = K_a1_jfd1
                K_jeu_palier2_jfd1 = K_a1_jfd1

                nbX = jeu_fondDent2
                K_a1_jfd2 = (nbX - jfd2_moy(cp)) / (IT_a1 / 2)
                K_Fi1_jfd2 = K_a1_jfd2
                K_Fi2_jfd2 = K_a1_jfd2
                K_axe1_jfd2 = K_a1_jfd2
                K_axe2_jfd2 = K_a1_jfd2
                K_ales1_jfd2 = K_a1_jfd2
                K_ales2_jfd2 = K_a1_jfd2
                K_jeu_palier1_jfd2 = K_a1_jfd2
                K_jeu_palier2_jfd2 = K_a1_jfd2

                nbX = jeu_battement
                K_a1_jb = (nbX - jb_moy(cp)) / (IT_a1 / 2)
                K_Fi1_jb = K_a1_jb
                K_Fi2_jb = K_a1_jb
                K_axe1_jb = K_a1_jb
                K_axe2_jb = K_a1_jb
                K_ales1_jb = K_a1_jb
                K_ales2_jb = K_a1_jb
                K_jeu_palier1_jb = K_a1_jb
                K_jeu_palier2_jb = K_a1_jb

                nbX = jeu_rActifPied1
                ' If the centre distance has no effect on an output, its K is 0, and so is every
                ' copy for runout, shaft, bore and play.
                K_a1_jrap1 = (nbX - jrap1_moy(cp)) / (IT_a1 / 2)
                K_Fi1_jrap1 = K_a1_jrap1
                K_Fi2_jrap1 = K_a1_jrap1
                K_axe1_jrap1 = K_a1_jrap1
                K_axe2_jrap1 = K_a1_jrap1
                K_ales1_jrap1 = K_a1_jrap1
                K_ales2_jrap1 = K_a1_jrap1
                K_jeu_palier1_jrap1 = K_a1_jrap1
                K_jeu_palier2_jrap1 = K_a1_jrap1

                nbX = jeu_rActifPied2
                K_a1_jrap2 = (nbX - jrap2_moy(cp)) / (IT_a1 / 2)
                K_Fi1_jrap2 = K_a1_jrap2
                K_Fi2_jrap2 = K_a1_jrap2
                K_axe1_jrap2 = K_a1_jrap2
                K_axe2_jrap2 = K_a1_jrap2
                K_ales1_jrap2 = K_a1_jrap2
                K_ales2_jrap2 = K_a1_jrap2
                K_jeu_palier1_jrap2 = K_a1_jrap2
                K_jeu_palier2_jrap2 = K_a1_jrap2
                nbX = gs1
                K_a1_gs1 = (nbX - gs1_moy(cp)) / (IT_a1 / 2)
                K_Fi1_gs1 = K_a1_gs1
                K_Fi2_gs1 = K_a1_gs1
                K_axe1_gs1 = K_a1_gs1
                K_axe2_gs1 = K_a1_gs1
                K_ales1_gs1 = K_a1_gs1
                K_ales2_gs1 = K_a1_gs1
                K_jeu_palier1_gs1 = K_a1_gs1
                K_jeu_palier2_gs1 = K_a1_gs1

                nbX = gs2
                K_a1_gs2 = (nbX - gs2_moy(cp)) / (IT_a1 / 2)
                K_Fi1_gs2 = K_a1_gs2
                K_Fi2_gs2 = K_a1_gs2
                K_axe1_gs2 = K_a1_gs2
                K_axe2_gs2 = K_a1_gs2
                K_ales1_gs2 = K_a1_gs2
                K_ales2_gs2 = K_a1_gs2
                K_jeu_palier1_gs2 = K_a1_gs2
                K_jeu_palier2_gs2 = K_a1_gs2
                nbX = AI
                K_a1_AI = (nbX - AI_moy(cp)) / (IT_a1 / 2)
                K_Fi1_AI = K_a1_AI
                K_Fi2_AI = K_a1_AI
                K_axe1_AI = K_a1_AI
                K_axe2_AI = K_a1_AI
                K_ales1_AI = K_a1_AI
                K_ales2_AI = K_a1_AI
                K_jeu_palier1_AI = K_a1_AI
                K_jeu_palier2_AI = K_a1_AI
                nbX = IB
                K_a1_IB = (nbX - IB_moy(cp)) / (IT_a1 / 2)
                K_Fi1_IB = K_a1_IB
                K_Fi2_IB = K_a1_IB
                K_axe1_IB = K_a1_IB
                K_axe2_IB = K_a1_IB
                K_ales1_IB = K_a1_IB
                K_ales2_IB = K_a1_IB
                K_jeu_palier1_IB = K_a1_IB
                K_jeu_palier2_IB = K_a1_IB
                nbX = IT1
                K_a1_IT1 = (nbX - IT1_moy(cp)) / (IT_a1 / 2)
                K_Fi1_IT1 = K_a1_IT1
                K_Fi2_IT1 = K_a1_IT1
                K_axe1_IT1 = K_a1_IT1
                K_axe2_IT1 = K_a1_IT1
                K_ales1_IT1 = K_a1_IT1
                K_ales2_IT1 = K_a1_IT1
                K_jeu_palier1_IT1 = K_a1_IT1
                K_jeu_palier2_IT1 = K_a1_IT1
                nbX = IT2
                K_a1_IT2 = (nbX - IT2_moy(cp)) / (IT_a1 / 2)
                K_Fi1_IT2 = K_a1_IT2
                K_Fi2_IT2 = K_a1_IT2
                K_axe1_IT2 = K_a1_IT2
                K_axe2_IT2 = K_a1_IT2
                K_ales1_IT2 = K_a1_IT2
                K_ales2_IT2 = K_a1_IT2
                K_jeu_palier1_IT2 = K_a1_IT2
                K_jeu_palier2_IT2 = K_a1_IT2
                ' The centre distance is put back to its mean, so the gear state matches the mean
                ' set again.
                entraxe_w = entraxe_w_moyen

                'pour tous d'engrenage
                KIT2_dtete1_epsA = (K_dtete1_epsA * IT_dtete1) ^ 2
                ' Each term is the squared output swing of one input over its full band, (K·IT)².
                ' Shaft and bore bands enter at half width through the bearing-play sensitivity.
                KIT2_dtete2_epsA = (K_dtete2_epsA * IT_dtete2) ^ 2
                ' Centre-distance term: with K = 0.6 and IT_a1 = 0.04, it is (0.6 × 0.04)² =
                ' 0.000576.
                KIT2_a1_epsA = (K_a1_epsA * IT_a1) ^ 2
                ' Runout terms use the full runout value as their band, with the same K as the
                ' centre distance.
                KIT2_Fi1_epsA = (K_Fi1_epsA * IT_Fi1) ^ 2
                KIT2_Fi2_epsA = (K_Fi2_epsA * IT_Fi2) ^ 2
                ' Shaft and bore terms use half of each band. With K = 0.6 and IT_axe1 = 0.02 the
                ' term is (0.6 × 0.01)² = 0.000036, a quarter of what the full band would give.
                KIT2_axe1_epsA = (K_jeu_palier1_epsA * IT_axe1 / 2) ^ 2
                KIT2_ales1_epsA = (K_jeu_palier1_epsA * IT_ales1 / 2) ^ 2
                KIT2_axe2_epsA = (K_jeu_palier2_epsA * IT_axe2 / 2) ^ 2
                KIT2_ales2_epsA = (K_jeu_palier2_epsA * IT_ales2 / 2) ^ 2

                ' The contact ratio epsG takes the same nine inputs as epsA: both tips and the
                ' centre-distance group.
                KIT2_dtete1_epsG = (K_dtete1_epsG * IT_dtete1) ^ 2
                KIT2_dtete2_epsG = (K_dtete2_epsG * IT_dtete2) ^ 2
                KIT2_a1_epsG = (K_a1_epsG * IT_a1) ^ 2
                KIT2_Fi1_epsG = (K_Fi1_epsG * IT_Fi1) ^ 2
                KIT2_Fi2_epsG = (K_Fi2_epsG * IT_Fi2) ^ 2
                KIT2_axe1_epsG = (K_jeu_palier1_epsG * IT_axe1 / 2) ^ 2
                KIT2_ales1_epsG = (K_jeu_palier1_epsG * IT_ales1 / 2) ^ 2
                KIT2_axe2_epsG = (K_jeu_palier2_epsG * IT_axe2 / 2) ^ 2
                KIT2_ales2_epsG = (K_jeu_palier2_epsG * IT_ales2 / 2) ^ 2

                ' Gear 1's root clearance takes gear 2's tip, gear 1's own root and the
                ' centre-distance group. Gear 1's own tip does not enter.
                KIT2_dtete2_jfd1 = (K_dtete2_jfd1 * IT_dtete2) ^ 2
                KIT2_dpied1_jfd1 = (K_dpied1_jfd1 * IT_dpied1) ^ 2
                KIT2_a1_jfd1 = (K_a1_jfd1 * IT_a1) ^ 2
                KIT2_Fi1_jfd1 = (K_Fi1_jfd1 * IT_Fi1) ^ 2
                KIT2_Fi2_jfd1 = (K_Fi2_jfd1 * IT_Fi2) ^ 2
                KIT2_axe1_jfd1 = (K_jeu_palier1_jfd1 * IT_axe1 / 2) ^ 2
                KIT2_ales1_jfd1 = (K_jeu_palier1_jfd1 * IT_ales1 / 2) ^ 2
                KIT2_axe2_jfd1 = (K_jeu_palier2_jfd1 * IT_axe2 / 2) ^ 2
                KIT2_ales2_jfd1 = (K_jeu_palier2_jfd1 * IT_ales2 / 2) ^ 2

                ' Mirror of the sum just above: gear 2's root clearance takes gear 1's tip and
                ' gear 2's own root.
                KIT2_dtete1_jfd2 = (K_dtete1_jfd2 * IT_dtete1) ^ 2
                KIT2_dpied2_jfd2 = (K_dpied2_jfd2 * IT_dpied2) ^ 2
                KIT2_a1_jfd2 = (K_a1_jfd2 * IT_a1) ^ 2
                KIT2_Fi1_jfd2 = (K_Fi1_jfd2 * IT_Fi1) ^ 2
                KIT2_Fi2_jfd2 = (K_Fi2_jfd2 * IT_Fi2) ^ 2
                KIT2_axe1_jfd2 = (K_jeu_palier1_jfd2 * IT_axe1 / 2) ^ 2
                KIT2_ales1_jfd2 = (K_jeu_palier1_jfd2 * IT_ales1 / 2) ^ 2
                KIT2_axe2_jfd2 = (K_jeu_palier2_jfd2 * IT_axe2 / 2) ^ 2
                KIT2_ales2_jfd2 = (K_jeu_palier2_jfd2 * IT_ales2 / 2) ^ 2
'dans le cas d'un engrenage simple ou gauche
'tolerances de K_deport1_jb
                KIT2_deport1_jb = (K_deport1_jb * IT_deport1) ^ 2
                ' KIT2_sn1_jb is formed for every type. When IT_sn1 is the 1e-7 guard, K_sn1_jb is
                ' large, but K·IT still equals twice the backlash change, so the term stays
                ' finite.
                KIT2_sn1_jb = (K_sn1_jb * IT_sn1) ^ 2
                KIT2_deport2_jb = (K_deport2_jb * IT_deport2) ^ 2

                KIT2_a1_jb = (K_a1_jb * IT_a1) ^ 2
                KIT2_Fi1_jb = (K_Fi1_jb * IT_Fi1) ^ 2
                KIT2_Fi2_jb = (K_Fi2_jb * IT_Fi2) ^ 2
                KIT2_axe1_jb = (K_jeu_palier1_jb * IT_axe1 / 2) ^ 2
                KIT2_ales1_jb = (K_jeu_palier1_jb * IT_ales1 / 2) ^ 2
                KIT2_axe2_jb = (K_jeu_palier2_jb * IT_axe2 / 2) ^ 2
                KIT2_ales2_jb = (K_jeu_palier2_jb * IT_ales2 / 2) ^ 2

                ' The active-root clearance of gear 1 takes the same inputs as its root clearance:
                ' the mating tip, its own root and the centre-distance group.
                KIT2_dtete2_jrap1 = (K_dtete2_jrap1 * IT_dtete2) ^ 2
                KIT2_dpied1_jrap1 = (K_dpied1_jrap1 * IT_dpied1) ^ 2
                KIT2_a1_jrap1 = (K_a1_jrap1 * IT_a1) ^ 2
                KIT2_Fi1_jrap1 = (K_Fi1_jrap1 * IT_Fi1) ^ 2
                KIT2_Fi2_jrap1 = (K_Fi2_jrap1 * IT_Fi2) ^ 2
                KIT2_axe1_jrap1 = (K_jeu_palier1_jrap1 * IT_axe1 / 2) ^ 2
                KIT2_ales1_jrap1 = (K_jeu_palier1_jrap1 * IT_ales1 / 2) ^ 2
                KIT2_axe2_jrap1 = (K_jeu_palier2_jrap1 * IT_axe2 / 2) ^ 2
                KIT2_ales2_jrap1 = (K_jeu_palier2_jrap1 * IT_ales2 / 2) ^ 2

                KIT2_dtete1_jrap2 = (K_dtete1_jrap2 * IT_dtete1) ^ 2
                KIT2_dpied2_jrap2 = (K_dpied2_jrap2 * IT_dpied2) ^ 2
                KIT2_a1_jrap2 = (K_a1_jrap2 * IT_a1) ^ 2
                KIT2_Fi1_jrap2 = (K_Fi1_jrap2 * IT_Fi1) ^ 2
                KIT2_Fi2_jrap2 = (K_Fi2_jrap2 * IT_Fi2) ^ 2
                KIT2_axe1_jrap2 = (K_jeu_palier1_jrap2 * IT_axe1 / 2) ^ 2
                KIT2_ales1_jrap2 = (K_jeu_palier1_jrap2 * IT_ales1 / 2) ^ 2
                KIT2_axe2_jrap2 = (K_jeu_palier2_jrap2 * IT_axe2 / 2) ^ 2
                KIT2_ales2_jrap2 = (K_jeu_palier2_jrap2 * IT_ales2 / 2) ^ 2

                ' gs1 takes only gear 2's tip and the centre-distance group. No shift or root
                ' diameter enters.
                KIT2_dtete2_gs1 = (K_dtete2_gs1 * IT_dtete2) ^ 2
                KIT2_a1_gs1 = (K_a1_gs1 * IT_a1) ^ 2
                KIT2_Fi1_gs1 = (K_Fi1_gs1 * IT_Fi1) ^ 2
                KIT2_Fi2_gs1 = (K_Fi2_gs1 * IT_Fi2) ^ 2
                KIT2_axe1_gs1 = (K_jeu_palier1_gs1 * IT_axe1 / 2) ^ 2
                KIT2_ales1_gs1 = (K_jeu_palier1_gs1 * IT_ales1 / 2) ^ 2
                KIT2_axe2_gs1 = (K_jeu_palier2_gs1 * IT_axe2 / 2) ^ 2
                KIT2_ales2_gs1 = (K_jeu_palier2_gs1 * IT_ales2 / 2) ^ 2

                KIT2_dtete1_gs2 = (K_dtete1_gs2 * IT_dtete1) ^ 2
                KIT2_a1_gs2 = (K_a1_gs2 * IT_a1) ^ 2
                KIT2_Fi1_gs2 = (K_Fi1_gs2 * IT_Fi1) ^ 2
                KIT2_Fi2_gs2 = (K_Fi2_gs2 * IT_Fi2) ^ 2
                KIT2_axe1_gs2 = (K_jeu_palier1_gs2 * IT_axe1 / 2) ^ 2
                KIT2_ales1_gs2 = (K_jeu_palier1_gs2 * IT_ales1 / 2) ^ 2
                KIT2_axe2_gs2 = (K_jeu_palier2_gs2 * IT_axe2 / 2) ^ 2
                KIT2_ales2_gs2 = (K_jeu_palier2_gs2 * IT_ales2 / 2) ^ 2

                ' AI, IB, IT1 and IT2 each take both tips and the centre-distance group, and no
                ' roots or shifts.
                KIT2_dtete1_AI = (K_dtete1_AI * IT_dtete1) ^ 2
                KIT2_dtete2_AI = (K_dtete2_AI * IT_dtete2) ^ 2
                KIT2_a1_AI = (K_a1_AI * IT_a1) ^ 2
                KIT2_Fi1_AI = (K_Fi1_AI * IT_Fi1) ^ 2
                KIT2_Fi2_AI = (K_Fi2_AI * IT_Fi2) ^ 2
                KIT2_axe1_AI = (K_jeu_palier1_AI * IT_axe1 / 2) ^ 2
                KIT2_ales1_AI = (K_jeu_palier1_AI * IT_ales1 / 2) ^ 2
                KIT2_axe2_AI = (K_jeu_palier2_AI * IT_axe2 / 2) ^ 2
                KIT2_ales2_AI = (K_jeu_palier2_AI * IT_ales2 / 2) ^ 2

                KIT2_dtete1_IB = (K_dtete1_IB * IT_dtete1) ^ 2
                KIT2_dtete2_IB = (K_dtete2_IB * IT_dtete2) ^ 2
                KIT2_a1_IB = (K_a1_IB * IT_a1) ^ 2
                KIT2_Fi1_IB = (K_Fi1_IB * IT_Fi1) ^ 2
                KIT2_Fi2_IB = (K_Fi2_IB * IT_Fi2) ^ 2
                KIT2_axe1_IB = (K_jeu_palier1_IB * IT_axe1 / 2) ^ 2
                KIT2_ales1_IB = (K_jeu_palier1_IB * IT_ales1 / 2) ^ 2
                KIT2_axe2_IB = (K_jeu_palier2_IB * IT_axe2 / 2) ^ 2
                KIT2_ales2_IB = (K_jeu_palier2_IB * IT_ales2 / 2) ^ 2

                KIT2_dtete1_IT1 = (K_dtete1_IT1 * IT_dtete1) ^ 2
                KIT2_dtete2_IT1 = (K_dtete2_IT1 * IT_dtete2) ^ 2
                KIT2_a1_IT1 = (K_a1_IT1 * IT_a1) ^ 2
                KIT2_Fi1_IT1 = (K_Fi1_IT1 * IT_Fi1) ^ 2
                KIT2_Fi2_IT1 = (K_Fi2_IT1 * IT_Fi2) ^ 2
                KIT2_axe1_IT1 = (K_jeu_palier1_IT1 * IT_axe1 / 2) ^ 2
                KIT2_ales1_IT1 = (K_jeu_palier1_IT1 * IT_ales1 / 2) ^ 2
                KIT2_axe2_IT1 = (K_jeu_palier2_IT1 * IT_axe2 / 2) ^ 2
                KIT2_ales2_IT1 = (K_jeu_palier2_IT1 * IT_ales2 / 2) ^ 2

                KIT2_dtete1_IT2 = (K_dtete1_IT2 * IT_dtete1) ^ 2
                KIT2_dtete2_IT2 = (K_dtete2_IT2 * IT_dtete2) ^ 2
                KIT2_a1_IT2 = (K_a1_IT2 * IT_a1) ^ 2
                KIT2_Fi1_IT2 = (K_Fi1_IT2 * IT_Fi1) ^ 2
                KIT2_Fi2_IT2 = (K_Fi2_IT2 * IT_Fi2) ^ 2
                KIT2_axe1_IT2 = (K_jeu_palier1_IT2 * IT_axe1 / 2) ^ 2
                KIT2_ales1_IT2 = (K_jeu_palier1_IT2 * IT_ales1 / 2) ^ 2
                KIT2_axe2_IT2 = (K_jeu_palier2_IT2 * IT_axe2 / 2) ^ 2
                KIT2_ales2_IT2 = (K_jeu_palier2_IT2 * IT_ales2 / 2) ^ 2

                ' Statistical band: the square root of the sum of the squared contributions,
                ' widened by 1.2. Example: terms of 0.0004 and 0.0009 sum to 0.0013, whose root is
                ' 0.03606. Times 1.2 this gives 0.04327, applied as ±0.0216 around the mean.
                ITJ_epsA = 1.2 * (KIT2_dtete1_epsA + KIT2_dtete2_epsA + KIT2_a1_epsA + KIT2_Fi1_epsA + KIT2_Fi2_epsA + KIT2_axe1_epsA + KIT2_ales1_epsA + KIT2_axe2_epsA + KIT2_ales2_epsA) ^ 0.5
                ITJ_epsG = 1.2 * (KIT2_dtete1_epsG + KIT2_dtete2_epsG + KIT2_a1_epsG + KIT2_Fi1_epsG + KIT2_Fi2_epsG + KIT2_axe1_epsG + KIT2_ales1_epsG + KIT2_axe2_epsG + KIT2_ales2_epsG) ^ 0.5
                ITJ_jfd1 = 1.2 * (KIT2_dtete2_jfd1 + KIT2_dpied1_jfd1 + KIT2_a1_jfd1 + KIT2_Fi1_jfd1 + KIT2_Fi2_jfd1 + KIT2_axe1_jfd1 + KIT2_ales1_jfd1 + KIT2_axe2_jfd1 + KIT2_ales2_jfd1) ^ 0.5
                ITJ_jfd2 = 1.2 * (KIT2_dtete1_jfd2 + KIT2_dpied2_jfd2 + KIT2_a1_jfd2 + KIT2_Fi1_jfd2 + KIT2_Fi2_jfd2 + KIT2_axe1_jfd2 + KIT2_ales1_jfd2 + KIT2_axe2_jfd2 + KIT2_ales2_jfd2) ^ 0.5
                ' Worm and rack count the thickness of member 1 in the backlash sum; the other
                ' types count its shift.
                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "inter", "gauche", "epicycloidal"
                        ' For these types, backlash gathers both shifts, measured on their spans,
                        ' together with the centre-distance group.
                        ITJ_jb = 1.2 * (KIT2_deport1_jb + KIT2_deport2_jb + KIT2_a1_jb + KIT2_Fi1_jb + KIT2_Fi2_jb + KIT2_axe1_jb + KIT2_ales1_jb + KIT2_axe2_jb + KIT2_ales2_jb) ^ 0.5
                    Case "roue-vis", "cremaillere"
                        ' For worm and rack, the thickness term of member 1 replaces its shift
                        ' term. Member 2's shift term is kept.
                        ITJ_jb = 1.2 * (KIT2_sn1_jb + KIT2_deport2_jb + KIT2_a1_jb + KIT2_Fi1_jb + KIT2_Fi2_jb + KIT2_axe1_jb + KIT2_ales1_jb + KIT2_axe2_jb + KIT2_ales2_jb) ^ 0.5
                End Select

                ITJ_jrap1 = 1.2 * (KIT2_dtete2_jrap1 + KIT2_dpied1_jrap1 + KIT2_a1_jrap1 + KIT2_Fi1_jrap1 + KIT2_Fi2_jrap1 + KIT2_axe1_jrap1 + KIT2_ales1_jrap1 + KIT2_axe2_jrap1 + KIT2_ales2_jrap1) ^ 0.5
                ITJ_jrap2 = 1.2 * (KIT2_dtete1_jrap2 + KIT2_dpied2_jrap2 + KIT2_a1_jrap2 + KIT2_Fi1_jrap2 + KIT2_Fi2_jrap2 + KIT2_axe1_jrap2 + KIT2_ales1_jrap2 + KIT2_axe2_jrap2 + KIT2_ales2_jrap2) ^ 0.5

                ' The gs sums include only the mating gear's tip, not any root diameter.
                ITJ_gs1 = 1.2 * (KIT2_dtete2_gs1 + KIT2_a1_gs1 + KIT2_Fi1_gs1 + KIT2_Fi2_gs1 + KIT2_axe1_gs1 + KIT2_ales1_gs1 + KIT2_axe2_gs1 + KIT2_ales2_gs1) ^ 0.5
                ITJ_gs2 = 1.2 * (KIT2_dtete1_gs2 + KIT2_a1_gs2 + KIT2_Fi1_gs2 + KIT2_Fi2_gs2 + KIT2_axe1_gs2 + KIT2_ales1_gs2 + KIT2_axe2_gs2 + KIT2_ales2_gs2) ^ 0.5

                ITJ_AI = 1.2 * (KIT2_dtete1_AI + KIT2_dtete2_AI + KIT2_a1_AI + KIT2_Fi1_AI + KIT2_Fi2_AI + KIT2_axe1_AI + KIT2_ales1_AI + KIT2_axe2_AI + KIT2_ales2_AI) ^ 0.5
                ITJ_IB = 1.2 * (KIT2_dtete1_IB + KIT2_dtete2_IB + KIT2_a1_IB + KIT2_Fi1_IB + KIT2_Fi2_IB + KIT2_axe1_IB + KIT2_ales1_IB + KIT2_axe2_IB + KIT2_ales2_IB) ^ 0.5
                ITJ_IT1 = 1.2 * (KIT2_dtete1_IT1 + KIT2_dtete2_IT1 + KIT2_a1_IT1 + KIT2_Fi1_IT1 + KIT2_Fi2_IT1 + KIT2_axe1_IT1 + KIT2_ales1_IT1 + KIT2_axe2_IT1 + KIT2_ales2_IT1) ^ 0.5
                ITJ_IT2 = 1.2 * (KIT2_dtete1_IT2 + KIT2_dtete2_IT2 + KIT2_a1_IT2 + KIT2_Fi1_IT2 + KIT2_Fi2_IT2 + KIT2_axe1_IT2 + KIT2_ales1_IT2 + KIT2_axe2_IT2 + KIT2_ales2_IT2) ^ 0.5


                ' Bearing play is not part of the root-sum-square. Each support adds |K·play/2|
                ' linearly on top of it, and only in extreme-position mode. Example: K = 0.6 and a
                ' play of 0.025 give 0.0075.
                K_JM1_epsA = Math.Abs(K_jeu_palier1_epsA * jeu_palier1 / 2)
                ' Play terms use each support's own mean play, halved, and not the two-support
                ' average used for the centre-distance bounds.
                K_JM2_epsA = Math.Abs(K_jeu_palier2_epsA * jeu_palier2 / 2)
                K_JM1_epsG = Math.Abs(K_jeu_palier1_epsG * jeu_palier1 / 2)
                K_JM2_epsG = Math.Abs(K_jeu_palier2_epsG * jeu_palier2 / 2)


                K_JM1_jfd1 = Math.Abs(K_jeu_palier1_jfd1 * jeu_palier1 / 2)
                K_JM2_jfd1 = Math.Abs(K_jeu_palier2_jfd1 * jeu_palier2 / 2)
                K_JM1_jfd2 = Math.Abs(K_jeu_palier1_jfd2 * jeu_palier1 / 2)
                K_JM2_jfd2 = Math.Abs(K_jeu_palier2_jfd2 * jeu_palier2 / 2)


                K_JM1_jb = Math.Abs(K_jeu_palier1_jb * jeu_palier1 / 2)
                K_JM2_jb = Math.Abs(K_jeu_palier2_jb * jeu_palier2 / 2)
                K_JM1_jrap1 = Math.Abs(K_jeu_palier1_jrap1 * jeu_palier1 / 2)
                K_JM2_jrap1 = Math.Abs(K_jeu_palier2_jrap1 * jeu_palier2 / 2)
                K_JM1_jrap2 = Math.Abs(K_jeu_palier1_jrap2 * jeu_palier1 / 2)
                K_JM2_jrap2 = Math.Abs(K_jeu_palier2_jrap2 * jeu_palier2 / 2)
                K_JM1_gs1 = Math.Abs(K_jeu_palier1_gs1 * jeu_palier1 / 2)
                K_JM2_gs1 = Math.Abs(K_jeu_palier2_gs1 * jeu_palier2 / 2)
                K_JM1_gs2 = Math.Abs(K_jeu_palier1_gs2 * jeu_palier1 / 2)
                K_JM2_gs2 = Math.Abs(K_jeu_palier2_gs2 * jeu_palier2 / 2)
                K_JM1_AI = Math.Abs(K_jeu_palier1_AI * jeu_palier1 / 2)
                K_JM2_AI = Math.Abs(K_jeu_palier2_AI * jeu_palier2 / 2)
                K_JM1_IB = Math.Abs(K_jeu_palier1_IB * jeu_palier1 / 2)
                K_JM2_IB = Math.Abs(K_jeu_palier2_IB * jeu_palier2 / 2)
                K_JM1_IT1 = Math.Abs(K_jeu_palier1_IT1 * jeu_palier1 / 2)
                K_JM2_IT1 = Math.Abs(K_jeu_palier2_IT1 * jeu_palier2 / 2)
                K_JM1_IT2 = Math.Abs(K_jeu_palier1_IT2 * jeu_palier1 / 2)
                K_JM2_IT2 = Math.Abs(K_jeu_palier2_IT2 * jeu_palier2 / 2)


                ' The labels follow the arithmetic sets. The _min slot is the tight-mesh side,
                ' where contact ratios and gs, AI, IB, IT values are raised and clearances
                ' lowered; _max is the reverse. ITJ and the play terms are never negative, so each
                ' sign here fixes the direction on its own.
                If frm_tolerance.Rbt_position_extreme1.Checked = True Then
                    epsA_stat_min(cp) = epsA_moy(cp) + ITJ_epsA / 2 + (K_JM1_epsA + K_JM2_epsA)
                    epsA_stat_max(cp) = epsA_moy(cp) - ITJ_epsA / 2 - (K_JM1_epsA + K_JM2_epsA)
                    epsG_stat_min(cp) = epsG_moy(cp) + ITJ_epsG / 2 + (K_JM1_epsG + K_JM2_epsG)
                    epsG_stat_max(cp) = epsG_moy(cp) - ITJ_epsG / 2 - (K_JM1_epsG + K_JM2_epsG)
                    jfd1_stat_min(cp) = jfd1_moy(cp) - ITJ_jfd1 / 2 - (K_JM1_jfd1 + K_JM2_jfd1)
                    jfd1_stat_max(cp) = jfd1_moy(cp) + ITJ_jfd1 / 2 + (K_JM1_jfd1 + K_JM2_jfd1)
                    jfd2_stat_min(cp) = jfd2_moy(cp) - ITJ_jfd2 / 2 - (K_JM1_jfd2 + K_JM2_jfd2)
                    jfd2_stat_max(cp) = jfd2_moy(cp) + ITJ_jfd2 / 2 + (K_JM1_jfd2 + K_JM2_jfd2)
                    ' Example: jb_moy = 0.100, ITJ_jb = 0.050 and play terms of 0.0075 each give a
                    ' minimum of 0.100 − 0.025 − 0.015 = 0.060 and a maximum of 0.140.
                    jb_stat_min(cp) = jb_moy(cp) - ITJ_jb / 2 - (K_JM1_jb + K_JM2_jb)
                    jb_stat_max(cp) = jb_moy(cp) + ITJ_jb / 2 + (K_JM1_jb + K_JM2_jb)
                    ' Active-root clearances get no statistical bounds; their stat slots are
                    ' always written as zero.
                    jrap1_stat_min(cp) = 0
                    jrap1_stat_max(cp) = 0
                    jrap2_stat_min(cp) = 0
                    jrap2_stat_max(cp) = 0
                    ' gs follows the contact ratios: its _min slot lies above the mean and its
                    ' _max slot below.
                    gs1_stat_min(cp) = gs1_moy(cp) + ITJ_gs1 / 2 + (K_JM1_gs1 + K_JM2_gs1)
                    gs1_stat_max(cp) = gs1_moy(cp) - ITJ_gs1 / 2 - (K_JM1_gs1 + K_JM2_gs1)
                    gs2_stat_min(cp) = gs2_moy(cp) + ITJ_gs2 / 2 + (K_JM1_gs2 + K_JM2_gs2)
                    gs2_stat_max(cp) = gs2_moy(cp) - ITJ_gs2 / 2 - (K_JM1_gs2 + K_JM2_gs2)

                    ' AI, IB, IT1 and IT2 take the same signs as gs, so each _min slot holds the
                    ' larger value that the interference test compares.
                    AI_stat_min(cp) = AI_moy(cp) + ITJ_AI / 2 + (K_JM1_AI + K_JM2_AI)
                    AI_stat_max(cp) = AI_moy(cp) - ITJ_AI / 2 - (K_JM1_AI + K_JM2_AI)
                    IB_stat_min(cp) = IB_moy(cp) + ITJ_IB / 2 + (K_JM1_IB + K_JM2_IB)
                    IB_stat_max(cp) = IB_moy(cp) - ITJ_IB / 2 - (K_JM1_IB + K_JM2_IB)
                    IT1_stat_min(cp) = IT1_moy(cp) + ITJ_IT1 / 2 + (K_JM1_IT1 + K_JM2_IT1)
                    IT1_stat_max(cp) = IT1_moy(cp) - ITJ_IT1 / 2 - (K_JM1_IT1 + K_JM2_IT1)
                    IT2_stat_min(cp) = IT2_moy(cp) + ITJ_IT2 / 2 + (K_JM1_IT2 + K_JM2_IT2)
                    IT2_stat_max(cp) = IT2_moy(cp) - ITJ_IT2 / 2 - (K_JM1_IT2 + K_JM2_IT2)
                End If

                ' In polarised mode the play terms are left out. The play is already inside the
                ' mean centre distance, because both polarised bounds above carry it with the same
                ' sign.
                If frm_tolerance.Rbt_position_polarisee1.Checked = True Then
                    epsA_stat_min(cp) = epsA_moy(cp) + ITJ_epsA / 2
                    epsA_stat_max(cp) = epsA_moy(cp) - ITJ_epsA / 2
                    epsG_stat_min(cp) = epsG_moy(cp) + ITJ_epsG / 2
                    epsG_stat_max(cp) = epsG_moy(cp) - ITJ_epsG / 2
                    jfd1_stat_min(cp) = jfd1_moy(cp) - ITJ_jfd1 / 2
                    jfd1_stat_max(cp) = jfd1_moy(cp) + ITJ_jfd1 / 2
                    jfd2_stat_min(cp) = jfd2_moy(cp) - ITJ_jfd2 / 2
                    jfd2_stat_max(cp) = jfd2_moy(cp) + ITJ_jfd2 / 2
                    ' Without play terms, the backlash example gives 0.100 ± 0.025, that is 0.075
                    ' and 0.125.
                    jb_stat_min(cp) = jb_moy(cp) - ITJ_jb / 2
                    jb_stat_max(cp) = jb_moy(cp) + ITJ_jb / 2
                    jrap1_stat_min(cp) = 0
                    jrap1_stat_max(cp) = 0
                    jrap2_stat_min(cp) = 0
                    jrap2_stat_max(cp) = 0
                    gs1_stat_min(cp) = gs1_moy(cp) + ITJ_gs1 / 2
                    gs1_stat_max(cp) = gs1_moy(cp) - ITJ_gs1 / 2
                    gs2_stat_min(cp) = gs2_moy(cp) + ITJ_gs2 / 2
                    gs2_stat_max(cp) = gs2_moy(cp) - ITJ_gs2 / 2

                    AI_stat_min(cp) = AI_moy(cp) + ITJ_AI / 2
                    AI_stat_max(cp) = AI_moy(cp) - ITJ_AI / 2
                    IB_stat_min(cp) = IB_moy(cp) + ITJ_IB / 2
                    IB_stat_max(cp) = IB_moy(cp) - ITJ_IB / 2
                    IT1_stat_min(cp) = IT1_moy(cp) + ITJ_IT1 / 2
                    IT1_stat_max(cp) = IT1_moy(cp) - ITJ_IT1 / 2
                    IT2_stat_min(cp) = IT2_moy(cp) + ITJ_IT2 / 2
                    IT2_stat_max(cp) = IT2_moy(cp) - ITJ_IT2 / 2

                End If
                ' S gathers the squared bands of the inputs that share the centre-distance K:
                ' IT_a1 and both runouts in full, and the four shaft and bore bands divided by 4
                ' because they enter at half width. Example: IT_a1 = 0.04, runouts of 0.02 and
                ' shaft and bore bands of 0.02 each give S = 0.0016 + 0.0004 + 0.0004 + 0.0004 =
                ' 0.0028.
                limites_stat_sigmaF(vF, kF, cp, 1, IT_a1 ^ 2 + IT_Fi1 ^ 2 + IT_Fi2 ^ 2 + (IT_axe1 ^ 2 + IT_ales1 ^ 2 + IT_axe2 ^ 2 + IT_ales2 ^ 2) / 4, jeu_palier1 + jeu_palier2)
                ' For external, crossed and train meshes, "NON" needs both AI < IT1 and IB < IT2,
                ' while "OUI" needs either one to be greater. When a value equals its limit,
                ' neither test matches and the slot keeps its empty start value. Internal pairs
                ' are not tested, and worm and rack test only IB against IT2.
                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "gauche", "epicycloidal"
                        'on est en exterieur
                        If AI_stat_min(cp) < IT1_stat_min(cp) And IB_stat_min(cp) < IT2_stat_min(cp) Then
                            ' Example: AI 0.30 < IT1 0.50 and IB 0.20 < IT2 0.40 give "NON".
                            ' Raising IB to 0.45 makes the second test true and gives "OUI".
                            interference_stat_min(cp) = "NON"
                        End If

                        If AI_stat_min(cp) > IT1_stat_min(cp) Or IB_stat_min(cp) > IT2_stat_min(cp) Then
                            interference_stat_min(cp) = "OUI"
                        End If


                        ' The _max side is tested with its own bounds, so the two sides of one
                        ' case can get different verdicts.
                        If AI_stat_max(cp) < IT1_stat_max(cp) And IB_stat_max(cp) < IT2_stat_max(cp) Then
                            interference_stat_max(cp) = "NON"
                        End If

                        If AI_stat_max(cp) > IT1_stat_max(cp) Or IB_stat_max(cp) > IT2_stat_max(cp) Then
                            interference_stat_max(cp) = "OUI"
                        End If

                    Case "inter"
                    Case "roue-vis", "cremaillere"
                        If IB_stat_min(cp) < IT2_stat_min(cp) Then
                            interference_stat_min(cp) = "NON"
                        End If
                        ' For worm and rack only IB and IT2 are compared. AI and IT1 still get
                        ' bounds but do not enter the verdict.
                        If IB_stat_min(cp) > IT2_stat_min(cp) Then
                            interference_stat_min(cp) = "OUI"
                        End If

                        If IB_stat_max(cp) < IT2_stat_max(cp) Then
                            interference_stat_max(cp) = "NON"
                        End If
                        If IB_stat_max(cp) > IT2_stat_max(cp) Then
                            interference_stat_max(cp) = "OUI"
                        End If
                End Select


                ' The second mesh of the train (members 2-3) is analysed here and written to the
                ' *_epic slots. This block runs for every gear type whenever the statistical box
                ' is checked. It starts again from the full mean set.
                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                        deport1 = deport1_moyen
                        deport2 = deport2_moyen

                        dtete1 = dtete1_moyen
                        dtete2 = dtete2_moyen

                        dpied1 = dpied1_moyen
                        dpied2 = dpied2_moyen

                        coef_rep_st = coef_rep_st_moyen

                        entraxe_w = entraxe_w_moyen
                    Case "epicycloidal"
                        deport1 = deport1_moyen
                        deport2 = deport2_moyen
                        deport3 = deport3_moyen

                        dtete1 = dtete1_moyen
                        dtete2 = dtete2_moyen
                        dtete3 = dtete3_moyen

                        dpied1 = dpied1_moyen
                        dpied2 = dpied2_moyen
                        dpied3 = dpied3_moyen

                        If calcul_tolerance_train_epi = 1 Then
                            entraxe_w = entraxe_w_moyen
                        End If

                        If calcul_tolerance_train_epi = 2 Then
                            entraxe_w = entraxe_w_couronne_moyen
                        End If

                End Select

                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        ' This run puts the globals back at the mean outputs, so the train's K
                        ' values start from the same state as jb_epic_moy and the other _epic
                        ' means.
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                ' The shift of member 2 is moved again, now against the train's backlash
                ' jeu_battement_epic.
                wkn2_max = wkn2_moy + IT_deport2 / 2
                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "cremaillere", "epicycloidal"
                        deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    Case "gauche"
                        deport2_max = (wkn2_max - ((kt2_org - 1 / 2) * pi + nbdent2 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                End Select
                deport2 = deport2_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_battement_epic
                ' This K is measured against the _epic backlash mean. It replaces the first mesh's
                ' K_deport2_jb, which ITJ_jb has already used.
                K_deport2_jb = (nbX - jb_epic_moy(cp)) / (IT_deport2 / 2)
                ' With n = 3, cumul_sigmaF adds to slots 3 and 4 of vF, the two root stresses of
                ' the 2-3 mesh.
                cumul_sigmaF(vF, cp, 3)
                deport2 = deport2_moyen


                wkn3_max = wkn3_moy + IT_deport3 / 2
                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        ' Member 3's shift is derived from its own span, moved by half its span
                        ' band, with the same module and pressure angle as the other members.
                        deport3_max = (wkn3_max - ((kt3_org - 1 / 2) * pi + nbdent3 * invalpha_t) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                    Case "gauche"
                        deport3_max = (wkn3_max - ((kt3_org - 1 / 2) * pi + nbdent3 * invalpha_t2) * module_n * Math.Cos(alpha_n)) / (2 * module_n * Math.Sin(alpha_n))
                End Select
                deport3 = deport3_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_battement_epic
                K_deport3_jb = (nbX - jb_epic_moy(cp)) / (IT_deport3 / 2)
                cumul_sigmaF(vF, cp, 3)
                deport3 = deport3_moyen


                ' These runs reuse the K_ and KIT2_ variables of the first mesh. Those results are
                ' already stored, so overwriting them does not change them. Member 2's tip is set
                ' against index 2 of this mesh (jeu_fondDent3_2, jeu_rActifPied3_2, gs2_epic).
                dtete2_max = dtete2_moyen + IT_dtete2 / 2
                dtete2 = dtete2_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = epsilonA_epic
                ' Member 2's tip is measured here against the _epic contact ratio, not the first
                ' mesh's epsilonA.
                K_dtete2_epsA = (nbX - epsA_epic_moy(cp)) / (IT_dtete2 / 2)
                cumul_sigmaF(vF, cp, 3)
                nbX = epsilonG_epic
                K_dtete2_epsG = (nbX - epsG_epic_moy(cp)) / (IT_dtete2 / 2)
                nbX = jeu_fondDent3_2
                K_dtete2_jfd2 = (nbX - jfd2_epic_moy(cp)) / (IT_dtete2 / 2)
                nbX = jeu_rActifPied3_2
                K_dtete2_jrap2 = (nbX - jrap2_epic_moy(cp)) / (IT_dtete2 / 2)

                nbX = gs2_epic
                K_dtete2_gs2 = (nbX - gs2_epic_moy(cp)) / (IT_dtete2 / 2)
                nbX = AI_epic
                K_dtete2_AI = (nbX - AI_epic_moy(cp)) / (IT_dtete2 / 2)
                nbX = IB_epic
                K_dtete2_IB = (nbX - IB_epic_moy(cp)) / (IT_dtete2 / 2)
                nbX = IT1_epic
                K_dtete2_IT1 = (nbX - IT1_epic_moy(cp)) / (IT_dtete2 / 2)
                nbX = IT2_epic
                K_dtete2_IT2 = (nbX - IT2_epic_moy(cp)) / (IT_dtete2 / 2)

                dtete2 = dtete2_moyen

                ' Member 3's tip is set against index 1 of this mesh (jeu_fondDent3_1,
                ' jeu_rActifPied3_1, gs1_epic).
                dtete3_max = dtete3_moyen + IT_dtete3 / 2
                dtete3 = dtete3_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = epsilonA_epic
                ' Each tip run feeds cumul_sigmaF once, so the vF sums for the 2-3 mesh hold one
                ' term per moved input, like those of the first mesh.
                K_dtete3_epsA = (nbX - epsA_epic_moy(cp)) / (IT_dtete3 / 2)
                cumul_sigmaF(vF, cp, 3)
                nbX = epsilonG_epic
                K_dtete3_epsG = (nbX - epsG_epic_moy(cp)) / (IT_dtete3 / 2)
                nbX = jeu_fondDent3_1
                K_dtete3_jfd1 = (nbX - jfd1_epic_moy(cp)) / (IT_dtete3 / 2)
                nbX = jeu_rActifPied3_1
                K_dtete3_jrap1 = (nbX - jrap1_epic_moy(cp)) / (IT_dtete3 / 2)

                nbX = gs1_epic
                K_dtete3_gs1 = (nbX - gs1_epic_moy(cp)) / (IT_dtete3 / 2)
                nbX = AI_epic
                K_dtete3_AI = (nbX - AI_epic_moy(cp)) / (IT_dtete3 / 2)
                nbX = IB_epic
                K_dtete3_IB = (nbX - IB_epic_moy(cp)) / (IT_dtete3 / 2)
                nbX = IT1_epic
                K_dtete3_IT1 = (nbX - IT1_epic_moy(cp)) / (IT_dtete3 / 2)
                nbX = IT2_epic
                K_dtete3_IT2 = (nbX - IT2_epic_moy(cp)) / (IT_dtete3 / 2)

                dtete3 = dtete3_moyen

                ' Member 2's root pairs with index 1 of this mesh, and member 3's root with index
                ' 2. This mirrors the tip pairings above.
                dpied2_max = dpied2_moyen + IT_dpied2 / 2
                dpied2 = dpied2_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_fondDent3_1
                ' Member 2's root is set against index 1 of this mesh, jeu_fondDent3_1 and
                ' jeu_rActifPied3_1.
                K_dpied2_jfd1 = (nbX - jfd1_epic_moy(cp)) / (IT_dpied2 / 2)
                cumul_sigmaF(vF, cp, 3)
                nbX = jeu_rActifPied3_1
                K_dpied2_jrap1 = (nbX - jrap1_epic_moy(cp)) / (IT_dpied2 / 2)

                dpied2 = dpied2_moyen

                dpied3_max = dpied3_moyen + IT_dpied3 / 2
                dpied3 = dpied3_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                nbX = jeu_fondDent3_2
                ' Member 3's root is set against index 2 of this mesh, jeu_fondDent3_2 and
                ' jeu_rActifPied3_2.
                K_dpied3_jfd2 = (nbX - jfd2_epic_moy(cp)) / (IT_dpied3 / 2)
                cumul_sigmaF(vF, cp, 3)
                nbX = jeu_rActifPied3_2
                K_dpied3_jrap2 = (nbX - jrap2_epic_moy(cp)) / (IT_dpied3 / 2)

                dpied3 = dpied3_moyen

                ' The centre distance is shifted from the ring mean, not from entraxe_w_moyen, so
                ' these sensitivities belong to the 2-3 pair.
                entraxe_w_max = entraxe_w_couronne_moyen + IT_a1 / 2
                entraxe_w = entraxe_w_max

                Select Case type_engrenage    'choix du type de la roue

                    Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                        calcul_exter_inter_crem_vis()
                    Case "gauche"
                        calcul_gauche()
                End Select

                ' Same tie for the 2-3 pair: Fi2, Fi3, shafts and bores 2 and 3, and plays 2 and
                ' 3.
                nbX = epsilonA_epic
                K_a1_epsA = (nbX - epsA_epic_moy(cp)) / (IT_a1 / 2)
                ' kF(3) and kF(4) are the centre-distance sensitivities of the two root stresses
                ' of the 2-3 mesh. They are taken while this run's results are still in the
                ' globals.
                kF(3) = F_ecart_sigmaF(3, cp) / (IT_a1 / 2)
                kF(4) = F_ecart_sigmaF(4, cp) / (IT_a1 / 2)
                K_Fi2_epsA = K_a1_epsA
                K_Fi3_epsA = K_a1_epsA
                K_axe2_epsA = K_a1_epsA
                K_axe3_epsA = K_a1_epsA
                K_ales2_epsA = K_a1_epsA
                K_ales3_epsA = K_a1_epsA
                K_jeu_palier2_epsA = K_a1_epsA
                K_jeu_palier3_epsA = K_a1_epsA


                nbX = epsilonG_epic
                K_a1_epsG = (nbX - epsG_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_epsG = K_a1_epsG
                K_Fi3_epsG = K_a1_epsG
                K_axe2_epsG = K_a1_epsG
                K_axe3_epsG = K_a1_epsG
                K_ales2_epsG = K_a1_epsG
                K_ales3_epsG = K_a1_epsG
                K_jeu_palier2_epsG = K_a1_epsG
                K_jeu_palier3_epsG = K_a1_epsG

                nbX = jeu_fondDent3_1
                K_a1_jfd1 = (nbX - jfd1_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_jfd1 = K_a1_jfd1
                K_Fi3_jfd1 = K_a1_jfd1
                K_axe2_jfd1 = K_a1_jfd1
                K_axe3_jfd1 = K_a1_jfd1
                K_ales2_jfd1 = K_a1_jfd1
                K_ales3_jfd1 = K_a1_jfd1
                K_jeu_palier2_jfd1 = K_a1_jfd1
                K_jeu_palier3_jfd1 = K_a1_jfd1

                nbX = jeu_fondDent3_2
                K_a1_jfd2 = (nbX - jfd2_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_jfd2 = K_a1_jfd2
                K_Fi3_jfd2 = K_a1_jfd2
                K_axe2_jfd2 = K_a1_jfd2
                K_axe3_jfd2 = K_a1_jfd2
                K_ales2_jfd2 = K_a1_jfd2
                K_ales3_jfd2 = K_a1_jfd2
                K_jeu_palier2_jfd2 = K_a1_jfd2
                K_jeu_palier3_jfd2 = K_a1_jfd2


                nbX = jeu_battement_epic
                K_a1_jb = (nbX - jb_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_jb = K_a1_jb
                K_Fi3_jb = K_a1_jb
                K_axe2_jb = K_a1_jb
                K_axe3_jb = K_a1_jb
                K_ales2_jb = K_a1_jb
                K_ales3_jb = K_a1_jb
                K_jeu_palier2_jb = K_a1_jb
                K_jeu_palier3_jb = K_a1_jb

                nbX = jeu_rActifPied3_1
                K_a1_jrap1 = (nbX - jrap1_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_jrap1 = K_a1_jrap1
                K_Fi3_jrap1 = K_a1_jrap1
                K_axe2_jrap1 = K_a1_jrap1
                K_axe3_jrap1 = K_a1_jrap1
                K_ales2_jrap1 = K_a1_jrap1
                K_ales3_jrap1 = K_a1_jrap1
                K_jeu_palier2_jrap1 = K_a1_jrap1
                K_jeu_palier3_jrap1 = K_a1_jrap1

                nbX = jeu_rActifPied3_2
                K_a1_jrap2 = (nbX - jrap2_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_jrap2 = K_a1_jrap2
                K_Fi3_jrap2 = K_a1_jrap2
                K_axe2_jrap2 = K_a1_jrap2
                K_axe3_jrap2 = K_a1_jrap2
                K_ales2_jrap2 = K_a1_jrap2
                K_ales3_jrap2 = K_a1_jrap2
                K_jeu_palier2_jrap2 = K_a1_jrap2
                K_jeu_palier3_jrap2 = K_a1_jrap2

                nbX = gs1_epic
                K_a1_gs1 = (nbX - gs1_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_gs1 = K_a1_gs1
                K_Fi3_gs1 = K_a1_gs1
                K_axe2_gs1 = K_a1_gs1
                K_axe3_gs1 = K_a1_gs1
                K_ales2_gs1 = K_a1_gs1
                K_ales3_gs1 = K_a1_gs1
                K_jeu_palier2_gs1 = K_a1_gs1
                K_jeu_palier3_gs1 = K_a1_gs1
                nbX = gs2_epic
                K_a1_gs2 = (nbX - gs2_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_gs2 = K_a1_gs2
                K_Fi3_gs2 = K_a1_gs2
                K_axe2_gs2 = K_a1_gs2
                K_axe3_gs2 = K_a1_gs2
                K_ales2_gs2 = K_a1_gs2
                K_ales3_gs2 = K_a1_gs2
                K_jeu_palier2_gs2 = K_a1_gs2
                K_jeu_palier3_gs2 = K_a1_gs2
                nbX = AI_epic
                K_a1_AI = (nbX - AI_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_AI = K_a1_AI
                K_Fi3_AI = K_a1_AI
                K_axe2_AI = K_a1_AI
                K_axe3_AI = K_a1_AI
                K_ales2_AI = K_a1_AI
                K_ales3_AI = K_a1_AI
                K_jeu_palier2_AI = K_a1_AI
                K_jeu_palier3_AI = K_a1_AI
                nbX = IB_epic
                K_a1_IB = (nbX - IB_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_IB = K_a1_IB
                K_Fi3_IB = K_a1_IB
                K_axe2_IB = K_a1_IB
                K_axe3_IB = K_a1_IB
                K_ales2_IB = K_a1_IB
                K_ales3_IB = K_a1_IB
                K_jeu_palier2_IB = K_a1_IB
                K_jeu_palier3_IB = K_a1_IB

                nbX = IT1_epic
                K_a1_IT1 = (nbX - IT1_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_IT1 = K_a1_IT1
                K_Fi3_IT1 = K_a1_IT1
                K_axe2_IT1 = K_a1_IT1
                K_axe3_IT1 = K_a1_IT1
                K_ales2_IT1 = K_a1_IT1
                K_ales3_IT1 = K_a1_IT1
                K_jeu_palier2_IT1 = K_a1_IT1
                K_jeu_palier3_IT1 = K_a1_IT1

                nbX = IT2_epic
                K_a1_IT2 = (nbX - IT2_epic_moy(cp)) / (IT_a1 / 2)
                K_Fi2_IT2 = K_a1_IT2
                K_Fi3_IT2 = K_a1_IT2
                K_axe2_IT2 = K_a1_IT2
                K_axe3_IT2 = K_a1_IT2
                K_ales2_IT2 = K_a1_IT2
                K_ales3_IT2 = K_a1_IT2
                K_jeu_palier2_IT2 = K_a1_IT2
                K_jeu_palier3_IT2 = K_a1_IT2

                ' The ring mean is put back before the squared terms are formed.
                entraxe_w = entraxe_w_couronne_moyen

                'pour tous d'engrenage
                KIT2_dtete2_epsA = (K_dtete2_epsA * IT_dtete2) ^ 2
                KIT2_dtete3_epsA = (K_dtete3_epsA * IT_dtete3) ^ 2
                KIT2_a1_epsA = (K_a1_epsA * IT_a1) ^ 2
                KIT2_Fi2_epsA = (K_Fi2_epsA * IT_Fi2) ^ 2
                KIT2_Fi3_epsA = (K_Fi3_epsA * IT_Fi3) ^ 2
                KIT2_axe2_epsA = (K_jeu_palier2_epsA * IT_axe2 / 2) ^ 2
                KIT2_axe3_epsA = (K_jeu_palier3_epsA * IT_axe3 / 2) ^ 2
                KIT2_ales2_epsA = (K_jeu_palier2_epsA * IT_ales2 / 2) ^ 2
                KIT2_ales3_epsA = (K_jeu_palier3_epsA * IT_ales3 / 2) ^ 2

                KIT2_dtete2_epsG = (K_dtete2_epsG * IT_dtete2) ^ 2
                KIT2_dtete3_epsG = (K_dtete3_epsG * IT_dtete3) ^ 2
                KIT2_a1_epsG = (K_a1_epsG * IT_a1) ^ 2
                KIT2_Fi2_epsG = (K_Fi2_epsG * IT_Fi2) ^ 2
                KIT2_Fi3_epsG = (K_Fi3_epsG * IT_Fi3) ^ 2
                KIT2_axe2_epsG = (K_jeu_palier2_epsG * IT_axe2 / 2) ^ 2
                KIT2_axe3_epsG = (K_jeu_palier3_epsG * IT_axe3 / 2) ^ 2
                KIT2_ales2_epsG = (K_jeu_palier2_epsG * IT_ales2 / 2) ^ 2
                KIT2_ales3_epsG = (K_jeu_palier3_epsG * IT_ales3 / 2) ^ 2

                ' The first root clearance of this mesh takes member 3's tip and member 2's root,
                ' matching the pairings used when they were moved.
                KIT2_dtete3_jfd1 = (K_dtete3_jfd1 * IT_dtete3) ^ 2
                KIT2_dpied2_jfd1 = (K_dpied2_jfd1 * IT_dpied2) ^ 2
                KIT2_a1_jfd1 = (K_a1_jfd1 * IT_a1) ^ 2
                KIT2_Fi2_jfd1 = (K_Fi2_jfd1 * IT_Fi2) ^ 2
                KIT2_Fi3_jfd1 = (K_Fi3_jfd1 * IT_Fi3) ^ 2
                KIT2_axe2_jfd1 = (K_jeu_palier2_jfd1 * IT_axe2 / 2) ^ 2
                KIT2_axe3_jfd1 = (K_jeu_palier3_jfd1 * IT_axe3 / 2) ^ 2
                KIT2_ales2_jfd1 = (K_jeu_palier2_jfd1 * IT_ales2 / 2) ^ 2
                KIT2_ales3_jfd1 = (K_jeu_palier3_jfd1 * IT_ales3 / 2) ^ 2

                KIT2_dtete2_jfd2 = (K_dtete2_jfd2 * IT_dtete2) ^ 2
                KIT2_dpied3_jfd2 = (K_dpied3_jfd2 * IT_dpied3) ^ 2
                KIT2_a1_jfd2 = (K_a1_jfd2 * IT_a1) ^ 2
                KIT2_Fi2_jfd2 = (K_Fi2_jfd2 * IT_Fi2) ^ 2
                KIT2_Fi3_jfd2 = (K_Fi3_jfd2 * IT_Fi3) ^ 2
                KIT2_axe2_jfd2 = (K_jeu_palier2_jfd2 * IT_axe2 / 2) ^ 2
                KIT2_axe3_jfd2 = (K_jeu_palier3_jfd2 * IT_axe3 / 2) ^ 2
                KIT2_ales2_jfd2 = (K_jeu_palier2_jfd2 * IT_ales2 / 2) ^ 2
                KIT2_ales3_jfd2 = (K_jeu_palier3_jfd2 * IT_ales3 / 2) ^ 2

                ' The backlash shift terms of this mesh are those of members 2 and 3, both
                ' measured on their spans.
                KIT2_deport2_jb = (K_deport2_jb * IT_deport2) ^ 2
                KIT2_deport3_jb = (K_deport3_jb * IT_deport3) ^ 2

                KIT2_a1_jb = (K_a1_jb * IT_a1) ^ 2
                KIT2_Fi2_jb = (K_Fi2_jb * IT_Fi2) ^ 2
                KIT2_Fi3_jb = (K_Fi3_jb * IT_Fi3) ^ 2
                KIT2_axe2_jb = (K_jeu_palier2_jb * IT_axe2 / 2) ^ 2
                KIT2_axe3_jb = (K_jeu_palier3_jb * IT_axe3 / 2) ^ 2
                KIT2_ales2_jb = (K_jeu_palier2_jb * IT_ales2 / 2) ^ 2
                KIT2_ales3_jb = (K_jeu_palier3_jb * IT_ales3 / 2) ^ 2

                KIT2_dtete3_jrap1 = (K_dtete3_jrap1 * IT_dtete3) ^ 2
                KIT2_dpied2_jrap1 = (K_dpied2_jrap1 * IT_dpied2) ^ 2
                KIT2_a1_jrap1 = (K_a1_jrap1 * IT_a1) ^ 2
                KIT2_Fi2_jrap1 = (K_Fi2_jrap1 * IT_Fi2) ^ 2
                KIT2_Fi3_jrap1 = (K_Fi3_jrap1 * IT_Fi3) ^ 2
                KIT2_axe2_jrap1 = (K_jeu_palier2_jrap1 * IT_axe2 / 2) ^ 2
                KIT2_axe3_jrap1 = (K_jeu_palier3_jrap1 * IT_axe3 / 2) ^ 2
                KIT2_ales2_jrap1 = (K_jeu_palier2_jrap1 * IT_ales2 / 2) ^ 2
                KIT2_ales3_jrap1 = (K_jeu_palier3_jrap1 * IT_ales3 / 2) ^ 2

                KIT2_dtete2_jrap2 = (K_dtete2_jrap2 * IT_dtete2) ^ 2
                KIT2_dpied3_jrap2 = (K_dpied3_jrap2 * IT_dpied3) ^ 2
                KIT2_a1_jrap2 = (K_a1_jrap2 * IT_a1) ^ 2
                KIT2_Fi2_jrap2 = (K_Fi2_jrap2 * IT_Fi2) ^ 2
                KIT2_Fi3_jrap2 = (K_Fi3_jrap2 * IT_Fi3) ^ 2
                KIT2_axe2_jrap2 = (K_jeu_palier2_jrap2 * IT_axe2 / 2) ^ 2
                KIT2_axe3_jrap2 = (K_jeu_palier3_jrap2 * IT_axe3 / 2) ^ 2
                KIT2_ales2_jrap2 = (K_jeu_palier2_jrap2 * IT_ales2 / 2) ^ 2
                KIT2_ales3_jrap2 = (K_jeu_palier3_jrap2 * IT_ales3 / 2) ^ 2

                KIT2_dtete3_gs1 = (K_dtete3_gs1 * IT_dtete3) ^ 2
                KIT2_a1_gs1 = (K_a1_gs1 * IT_a1) ^ 2
                KIT2_Fi2_gs1 = (K_Fi2_gs1 * IT_Fi2) ^ 2
                KIT2_Fi3_gs1 = (K_Fi3_gs1 * IT_Fi3) ^ 2
                KIT2_axe2_gs1 = (K_jeu_palier2_gs1 * IT_axe2 / 2) ^ 2
                KIT2_axe3_gs1 = (K_jeu_palier3_gs1 * IT_axe3 / 2) ^ 2
                KIT2_ales2_gs1 = (K_jeu_palier2_gs1 * IT_ales2 / 2) ^ 2
                KIT2_ales3_gs1 = (K_jeu_palier3_gs1 * IT_ales3 / 2) ^ 2

                KIT2_dtete2_gs2 = (K_dtete2_gs2 * IT_dtete2) ^ 2
                KIT2_a1_gs2 = (K_a1_gs2 * IT_a1) ^ 2
                KIT2_Fi2_gs2 = (K_Fi2_gs2 * IT_Fi2) ^ 2
                KIT2_Fi3_gs2 = (K_Fi3_gs2 * IT_Fi3) ^ 2
                KIT2_axe2_gs2 = (K_jeu_palier2_gs2 * IT_axe2 / 2) ^ 2
                KIT2_axe3_gs2 = (K_jeu_palier3_gs2 * IT_axe3 / 2) ^ 2
                KIT2_ales2_gs2 = (K_jeu_palier2_gs2 * IT_ales2 / 2) ^ 2
                KIT2_ales3_gs2 = (K_jeu_palier3_gs2 * IT_ales3 / 2) ^ 2

                KIT2_dtete2_AI = (K_dtete2_AI * IT_dtete2) ^ 2
                KIT2_dtete3_AI = (K_dtete3_AI * IT_dtete3) ^ 2
                KIT2_a1_AI = (K_a1_AI * IT_a1) ^ 2
                KIT2_Fi2_AI = (K_Fi2_AI * IT_Fi2) ^ 2
                KIT2_Fi3_AI = (K_Fi3_AI * IT_Fi3) ^ 2
                KIT2_axe2_AI = (K_jeu_palier2_AI * IT_axe2 / 2) ^ 2
                KIT2_axe3_AI = (K_jeu_palier3_AI * IT_axe3 / 2) ^ 2
                KIT2_ales2_AI = (K_jeu_palier2_AI * IT_ales2 / 2) ^ 2
                KIT2_ales3_AI = (K_jeu_palier3_AI * IT_ales3 / 2) ^ 2

                KIT2_dtete2_IB = (K_dtete2_IB * IT_dtete2) ^ 2
                KIT2_dtete3_IB = (K_dtete3_IB * IT_dtete3) ^ 2
                KIT2_a1_IB = (K_a1_IB * IT_a1) ^ 2
                KIT2_Fi2_IB = (K_Fi2_IB * IT_Fi2) ^ 2
                KIT2_Fi3_IB = (K_Fi3_IB * IT_Fi3) ^ 2
                KIT2_axe2_IB = (K_jeu_palier2_IB * IT_axe2 / 2) ^ 2
                KIT2_axe3_IB = (K_jeu_palier3_IB * IT_axe3 / 2) ^ 2
                KIT2_ales2_IB = (K_jeu_palier2_IB * IT_ales2 / 2) ^ 2
                KIT2_ales3_IB = (K_jeu_palier3_IB * IT_ales3 / 2) ^ 2

                KIT2_dtete2_IT1 = (K_dtete2_IT1 * IT_dtete2) ^ 2
                KIT2_dtete3_IT1 = (K_dtete3_IT1 * IT_dtete3) ^ 2
                KIT2_a1_IT1 = (K_a1_IT1 * IT_a1) ^ 2
                KIT2_Fi2_IT1 = (K_Fi2_IT1 * IT_Fi2) ^ 2
                KIT2_Fi3_IT1 = (K_Fi3_IT1 * IT_Fi3) ^ 2
                KIT2_axe2_IT1 = (K_jeu_palier2_IT1 * IT_axe2 / 2) ^ 2
                KIT2_axe3_IT1 = (K_jeu_palier3_IT1 * IT_axe3 / 2) ^ 2
                KIT2_ales2_IT1 = (K_jeu_palier2_IT1 * IT_ales2 / 2) ^ 2
                KIT2_ales3_IT1 = (K_jeu_palier3_IT1 * IT_ales3 / 2) ^ 2

                KIT2_dtete2_IT2 = (K_dtete2_IT2 * IT_dtete2) ^ 2
                KIT2_dtete3_IT2 = (K_dtete3_IT2 * IT_dtete3) ^ 2
                KIT2_a1_IT2 = (K_a1_IT2 * IT_a1) ^ 2
                KIT2_Fi2_IT2 = (K_Fi2_IT2 * IT_Fi2) ^ 2
                KIT2_Fi3_IT2 = (K_Fi3_IT2 * IT_Fi3) ^ 2
                KIT2_axe2_IT2 = (K_jeu_palier2_IT2 * IT_axe2 / 2) ^ 2
                KIT2_axe3_IT2 = (K_jeu_palier3_IT2 * IT_axe3 / 2) ^ 2
                KIT2_ales2_IT2 = (K_jeu_palier2_IT2 * IT_ales2 / 2) ^ 2
                KIT2_ales3_IT2 = (K_jeu_palier3_IT2 * IT_ales3 / 2) ^ 2

                ITJ_epsA = 1.2 * (KIT2_dtete2_epsA + KIT2_dtete3_epsA + KIT2_a1_epsA + KIT2_Fi2_epsA + KIT2_Fi3_epsA + KIT2_axe2_epsA + KIT2_ales2_epsA + KIT2_axe3_epsA + KIT2_ales3_epsA) ^ 0.5
                ITJ_epsG = 1.2 * (KIT2_dtete2_epsG + KIT2_dtete3_epsG + KIT2_a1_epsG + KIT2_Fi2_epsG + KIT2_Fi3_epsG + KIT2_axe2_epsG + KIT2_ales2_epsG + KIT2_axe3_epsG + KIT2_ales3_epsG) ^ 0.5
                ITJ_jfd1 = 1.2 * (KIT2_dtete3_jfd1 + KIT2_dpied2_jfd1 + KIT2_a1_jfd1 + KIT2_Fi2_jfd1 + KIT2_Fi3_jfd1 + KIT2_axe2_jfd1 + KIT2_ales2_jfd1 + KIT2_axe3_jfd1 + KIT2_ales3_jfd1) ^ 0.5
                ITJ_jfd2 = 1.2 * (KIT2_dtete2_jfd2 + KIT2_dpied3_jfd2 + KIT2_a1_jfd2 + KIT2_Fi2_jfd2 + KIT2_Fi3_jfd2 + KIT2_axe2_jfd2 + KIT2_ales2_jfd2 + KIT2_axe3_jfd2 + KIT2_ales3_jfd2) ^ 0.5
                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "inter", "gauche", "epicycloidal"
                        ' For these types, the train's backlash gathers the shifts of members 2
                        ' and 3 with the centre-distance group of supports 2 and 3.
                        ITJ_jb = 1.2 * (KIT2_deport2_jb + KIT2_deport3_jb + KIT2_a1_jb + KIT2_Fi2_jb + KIT2_Fi3_jb + KIT2_axe2_jb + KIT2_ales2_jb + KIT2_axe3_jb + KIT2_ales3_jb) ^ 0.5
                    Case "roue-vis", "cremaillere"
                        ITJ_jb = 1.2 * (KIT2_sn1_jb + KIT2_deport2_jb + KIT2_a1_jb + KIT2_Fi2_jb + KIT2_Fi3_jb + KIT2_axe2_jb + KIT2_ales2_jb + KIT2_axe3_jb + KIT2_ales3_jb) ^ 0.5
                End Select
                ITJ_jrap1 = 1.2 * (KIT2_dtete3_jrap1 + KIT2_dpied2_jrap1 + KIT2_a1_jrap1 + KIT2_Fi2_jrap1 + KIT2_Fi3_jrap1 + KIT2_axe2_jrap1 + KIT2_ales2_jrap1 + KIT2_axe3_jrap1 + KIT2_ales3_jrap1) ^ 0.5
                ITJ_jrap2 = 1.2 * (KIT2_dtete2_jrap2 + KIT2_dpied3_jrap2 + KIT2_a1_jrap2 + KIT2_Fi2_jrap2 + KIT2_Fi3_jrap2 + KIT2_axe2_jrap2 + KIT2_ales2_jrap2 + KIT2_axe3_jrap2 + KIT2_ales3_jrap2) ^ 0.5

                ' As in the first mesh, each gs sum takes only the mating tip and the
                ' centre-distance group.
                ITJ_gs1 = 1.2 * (KIT2_dtete3_gs1 + KIT2_a1_gs1 + KIT2_Fi2_gs1 + KIT2_Fi3_gs1 + KIT2_axe2_gs1 + KIT2_ales2_gs1 + KIT2_axe3_gs1 + KIT2_ales3_gs1) ^ 0.5
                ITJ_gs2 = 1.2 * (KIT2_dtete2_gs2 + KIT2_a1_gs2 + KIT2_Fi2_gs2 + KIT2_Fi3_gs2 + KIT2_axe2_gs2 + KIT2_ales2_gs2 + KIT2_axe3_gs2 + KIT2_ales3_gs2) ^ 0.5

                ITJ_AI = 1.2 * (KIT2_dtete2_AI + KIT2_dtete3_AI + KIT2_a1_AI + KIT2_Fi2_AI + KIT2_Fi3_AI + KIT2_axe2_AI + KIT2_ales2_AI + KIT2_axe3_AI + KIT2_ales3_AI) ^ 0.5
                ITJ_IB = 1.2 * (KIT2_dtete2_IB + KIT2_dtete3_IB + KIT2_a1_IB + KIT2_Fi2_IB + KIT2_Fi3_IB + KIT2_axe2_IB + KIT2_ales2_IB + KIT2_axe3_IB + KIT2_ales3_IB) ^ 0.5
                ITJ_IT1 = 1.2 * (KIT2_dtete2_IT1 + KIT2_dtete3_IT1 + KIT2_a1_IT1 + KIT2_Fi2_IT1 + KIT2_Fi3_IT1 + KIT2_axe2_IT1 + KIT2_ales2_IT1 + KIT2_axe3_IT1 + KIT2_ales3_IT1) ^ 0.5
                ITJ_IT2 = 1.2 * (KIT2_dtete2_IT2 + KIT2_dtete3_IT2 + KIT2_a1_IT2 + KIT2_Fi2_IT2 + KIT2_Fi3_IT2 + KIT2_axe2_IT2 + KIT2_ales2_IT2 + KIT2_axe3_IT2 + KIT2_ales3_IT2) ^ 0.5

                ' Play terms of this mesh use the mean plays of supports 2 and 3.
                K_JM2_epsA = Math.Abs(K_jeu_palier2_epsA * jeu_palier2 / 2)
                K_JM3_epsA = Math.Abs(K_jeu_palier3_epsA * jeu_palier3 / 2)
                K_JM2_epsG = Math.Abs(K_jeu_palier2_epsG * jeu_palier2 / 2)
                K_JM3_epsG = Math.Abs(K_jeu_palier3_epsG * jeu_palier3 / 2)


                K_JM2_jfd1 = Math.Abs(K_jeu_palier2_jfd1 * jeu_palier2 / 2)
                K_JM3_jfd1 = Math.Abs(K_jeu_palier3_jfd1 * jeu_palier3 / 2)
                K_JM2_jfd2 = Math.Abs(K_jeu_palier2_jfd2 * jeu_palier2 / 2)
                K_JM3_jfd2 = Math.Abs(K_jeu_palier3_jfd2 * jeu_palier3 / 2)


                K_JM2_jb = Math.Abs(K_jeu_palier2_jb * jeu_palier2 / 2)
                K_JM3_jb = Math.Abs(K_jeu_palier3_jb * jeu_palier3 / 2)
                K_JM2_jrap1 = Math.Abs(K_jeu_palier2_jrap1 * jeu_palier2 / 2)
                K_JM3_jrap1 = Math.Abs(K_jeu_palier3_jrap1 * jeu_palier3 / 2)
                K_JM2_jrap2 = Math.Abs(K_jeu_palier2_jrap2 * jeu_palier2 / 2)
                K_JM3_jrap2 = Math.Abs(K_jeu_palier3_jrap2 * jeu_palier3 / 2)
                K_JM2_gs1 = Math.Abs(K_jeu_palier2_gs1 * jeu_palier2 / 2)
                K_JM3_gs1 = Math.Abs(K_jeu_palier3_gs1 * jeu_palier3 / 2)
                K_JM2_gs2 = Math.Abs(K_jeu_palier2_gs2 * jeu_palier2 / 2)
                K_JM3_gs2 = Math.Abs(K_jeu_palier3_gs2 * jeu_palier3 / 2)
                K_JM2_AI = Math.Abs(K_jeu_palier2_AI * jeu_palier2 / 2)
                K_JM3_AI = Math.Abs(K_jeu_palier3_AI * jeu_palier3 / 2)
                K_JM2_IB = Math.Abs(K_jeu_palier2_IB * jeu_palier2 / 2)
                K_JM3_IB = Math.Abs(K_jeu_palier3_IB * jeu_palier3 / 2)
                K_JM2_IT1 = Math.Abs(K_jeu_palier2_IT1 * jeu_palier2 / 2)
                K_JM3_IT1 = Math.Abs(K_jeu_palier3_IT1 * jeu_palier3 / 2)
                K_JM2_IT2 = Math.Abs(K_jeu_palier2_IT2 * jeu_palier2 / 2)
                K_JM3_IT2 = Math.Abs(K_jeu_palier3_IT2 * jeu_palier3 / 2)

                ' Same rules as for the first mesh, with the play terms of supports 2 and 3.
                If frm_tolerance.Rbt_position_extreme1.Checked = True Then
                    ' Signs are the same as for the first mesh: contact ratios, gs and
                    ' interference values go up on the _min side, while clearances and backlash go
                    ' down.
                    epsA_epic_stat_min(cp) = epsA_epic_moy(cp) + ITJ_epsA / 2 + (K_JM2_epsA + K_JM3_epsA)
                    epsA_epic_stat_max(cp) = epsA_epic_moy(cp) - ITJ_epsA / 2 - (K_JM2_epsA + K_JM3_epsA)
                    epsG_epic_stat_min(cp) = epsG_epic_moy(cp) + ITJ_epsG / 2 + (K_JM2_epsG + K_JM3_epsG)
                    epsG_epic_stat_max(cp) = epsG_epic_moy(cp) - ITJ_epsG / 2 - (K_JM2_epsG + K_JM3_epsG)
                    jfd1_epic_stat_min(cp) = jfd1_epic_moy(cp) - ITJ_jfd1 / 2 - (K_JM2_jfd1 + K_JM3_jfd1)
                    jfd1_epic_stat_max(cp) = jfd1_epic_moy(cp) + ITJ_jfd1 / 2 + (K_JM2_jfd1 + K_JM3_jfd1)
                    jfd2_epic_stat_min(cp) = jfd2_epic_moy(cp) - ITJ_jfd2 / 2 - (K_JM2_jfd2 + K_JM3_jfd2)
                    jfd2_epic_stat_max(cp) = jfd2_epic_moy(cp) + ITJ_jfd2 / 2 + (K_JM2_jfd2 + K_JM3_jfd2)
                    jb_epic_stat_min(cp) = jb_epic_moy(cp) - ITJ_jb / 2 - (K_JM2_jb + K_JM3_jb)
                    jb_epic_stat_max(cp) = jb_epic_moy(cp) + ITJ_jb / 2 + (K_JM2_jb + K_JM3_jb)
                    jrap1_epic_stat_min(cp) = 0
                    jrap1_epic_stat_max(cp) = 0
                    jrap2_epic_stat_min(cp) = 0
                    jrap2_epic_stat_max(cp) = 0
                    gs1_epic_stat_min(cp) = gs1_epic_moy(cp) + ITJ_gs1 / 2 + (K_JM2_gs1 + K_JM3_gs1)
                    gs1_epic_stat_max(cp) = gs1_epic_moy(cp) - ITJ_gs1 / 2 - (K_JM2_gs1 + K_JM3_gs1)
                    gs2_epic_stat_min(cp) = gs2_epic_moy(cp) + ITJ_gs2 / 2 + (K_JM2_gs2 + K_JM3_gs2)
                    gs2_epic_stat_max(cp) = gs2_epic_moy(cp) - ITJ_gs2 / 2 - (K_JM2_gs2 + K_JM3_gs2)
                    AI_epic_stat_min(cp) = AI_epic_moy(cp) + ITJ_AI / 2 + (K_JM2_AI + K_JM3_AI)
                    AI_epic_stat_max(cp) = AI_epic_moy(cp) - ITJ_AI / 2 - (K_JM2_AI + K_JM3_AI)
                    IB_epic_stat_min(cp) = IB_epic_moy(cp) + ITJ_IB / 2 + (K_JM2_IB + K_JM3_IB)
                    IB_epic_stat_max(cp) = IB_epic_moy(cp) - ITJ_IB / 2 - (K_JM2_IB + K_JM3_IB)
                    IT1_epic_stat_min(cp) = IT1_epic_moy(cp) + ITJ_IT1 / 2 + (K_JM2_IT1 + K_JM3_IT1)
                    IT1_epic_stat_max(cp) = IT1_epic_moy(cp) - ITJ_IT1 / 2 - (K_JM2_IT1 + K_JM3_IT1)
                    IT2_epic_stat_min(cp) = IT2_epic_moy(cp) + ITJ_IT2 / 2 + (K_JM2_IT2 + K_JM3_IT2)
                    IT2_epic_stat_max(cp) = IT2_epic_moy(cp) - ITJ_IT2 / 2 - (K_JM2_IT2 + K_JM3_IT2)
                End If

                If frm_tolerance.Rbt_position_polarisee1.Checked = True Then
                    epsA_epic_stat_min(cp) = epsA_epic_moy(cp) + ITJ_epsA / 2
                    epsA_epic_stat_max(cp) = epsA_epic_moy(cp) - ITJ_epsA / 2
                    epsG_epic_stat_min(cp) = epsG_epic_moy(cp) + ITJ_epsG / 2
                    epsG_epic_stat_max(cp) = epsG_epic_moy(cp) - ITJ_epsG / 2
                    jfd1_epic_stat_min(cp) = jfd1_epic_moy(cp) - ITJ_jfd1 / 2
                    jfd1_epic_stat_max(cp) = jfd1_epic_moy(cp) + ITJ_jfd1 / 2
                    jfd2_epic_stat_min(cp) = jfd2_epic_moy(cp) - ITJ_jfd2 / 2
                    jfd2_epic_stat_max(cp) = jfd2_epic_moy(cp) + ITJ_jfd2 / 2
                    jb_epic_stat_min(cp) = jb_epic_moy(cp) - ITJ_jb / 2
                    jb_epic_stat_max(cp) = jb_epic_moy(cp) + ITJ_jb / 2
                    jrap1_epic_stat_min(cp) = 0
                    jrap1_epic_stat_max(cp) = 0
                    jrap2_epic_stat_min(cp) = 0
                    jrap2_epic_stat_max(cp) = 0
                    gs1_epic_stat_min(cp) = gs1_epic_moy(cp) + ITJ_gs1 / 2
                    gs1_epic_stat_max(cp) = gs1_epic_moy(cp) - ITJ_gs1 / 2
                    gs2_epic_stat_min(cp) = gs2_epic_moy(cp) + ITJ_gs2 / 2
                    gs2_epic_stat_max(cp) = gs2_epic_moy(cp) - ITJ_gs2 / 2
                    AI_epic_stat_min(cp) = AI_epic_moy(cp) + ITJ_AI / 2
                    AI_epic_stat_max(cp) = AI_epic_moy(cp) - ITJ_AI / 2
                    IB_epic_stat_min(cp) = IB_epic_moy(cp) + ITJ_IB / 2
                    IB_epic_stat_max(cp) = IB_epic_moy(cp) - ITJ_IB / 2
                    IT1_epic_stat_min(cp) = IT1_epic_moy(cp) + ITJ_IT1 / 2
                    IT1_epic_stat_max(cp) = IT1_epic_moy(cp) - ITJ_IT1 / 2
                    IT2_epic_stat_min(cp) = IT2_epic_moy(cp) + ITJ_IT2 / 2
                    IT2_epic_stat_max(cp) = IT2_epic_moy(cp) - ITJ_IT2 / 2
                End If
                ' Same S rule for the 2-3 mesh: runouts Fi2 and Fi3, the shaft and bore bands of
                ' members 2 and 3, and the plays of supports 2 and 3.
                limites_stat_sigmaF(vF, kF, cp, 3, IT_a1 ^ 2 + IT_Fi2 ^ 2 + IT_Fi3 ^ 2 + (IT_axe2 ^ 2 + IT_ales2 ^ 2 + IT_axe3 ^ 2 + IT_ales3 ^ 2) / 4, jeu_palier2 + jeu_palier3)
                ' Same interference rules as the first mesh, applied to the *_epic values.
                Select Case type_engrenage  'choix du type de la roue

                    Case "exter", "gauche", "epicycloidal"
                        'on est en exterieur
                        If AI_epic_stat_min(cp) < IT1_epic_stat_min(cp) And IB_epic_stat_min(cp) < IT2_epic_stat_min(cp) Then
                            ' The verdict compares the train's own _epic bounds, so the two meshes
                            ' of one case can get different results.
                            interference_epic_stat_min(cp) = "NON"
                        End If

                        If AI_epic_stat_min(cp) > IT1_epic_stat_min(cp) Or IB_epic_stat_min(cp) > IT2_epic_stat_min(cp) Then
                            interference_epic_stat_min(cp) = "OUI"
                        End If

                        If AI_epic_stat_max(cp) < IT1_epic_stat_max(cp) And IB_epic_stat_max(cp) < IT2_epic_stat_max(cp) Then
                            interference_epic_stat_max(cp) = "NON"
                        End If

                        If AI_epic_stat_max(cp) > IT1_epic_stat_max(cp) Or IB_epic_stat_max(cp) > IT2_epic_stat_max(cp) Then
                            interference_epic_stat_max(cp) = "OUI"
                        End If
                    Case "inter"
                    Case "roue-vis", "cremaillere"
                        If IB_epic_stat_min(cp) < IT2_epic_stat_min(cp) Then
                            interference_epic_stat_min(cp) = "NON"
                        End If

                        If IB_epic_stat_min(cp) > IT2_epic_stat_min(cp) Then
                            interference_epic_stat_min(cp) = "OUI"
                        End If

                        If IB_epic_stat_max(cp) < IT2_epic_stat_max(cp) Then
                            interference_epic_stat_max(cp) = "NON"
                        End If

                        If IB_epic_stat_max(cp) > IT2_epic_stat_max(cp) Then
                            interference_epic_stat_max(cp) = "OUI"
                        End If
                End Select
            End If

            ' The nominal design is restored after each case. Every case then scales from the same
            ' originals, because f_evolution factors multiply *_org values, not the previous
            ' case's results.
            module_n = module_n_org
            sn1 = sn1_org
            sn2 = sn2_org
            sn3 = sn3_org
            wkn1 = wkn1_org
            wkn2 = wkn2_org
            wkn3 = wkn3_org
            ' k1_t is put back from kt1_org together with the other originals, so the next case
            ' starts from the nominal design.
            k1_t = kt1_org
            k2_t = kt2_org
            k3_t = kt3_org
            deport1 = deport1_org
            deport2 = deport2_org
            deport3 = deport3_org
            dtete1 = dtete1_org
            dtete2 = dtete2_org
            dtete3 = dtete3_org
            dpied1 = dpied1_org
            dpied2 = dpied2_org
            dpied3 = dpied3_org
            entraxe_w = entraxe_w_org
            coef_rep_st = coef_rep_st_org
            ' The bar reaches 90 after case 9, or 80 after case 8 in the three-case run.
            Dialog5.ProgressBar1.Value = cp * 10
            Dialog5.Refresh()
            ' VB.Timer counts seconds since midnight. The loop waits for 0.1 s on the UI thread,
            ' so nine cases add about 0.9 s.
            t1 = VB.Timer

            t2 = t1 + 0.1
            ' VB.Timer drops back to zero at midnight. The second test then ends the wait at once,
            ' rather than waiting for a value the clock may never reach.
            Do While VB.Timer < t2 And VB.Timer >= t1
                ' Sleeping 10 ms between checks keeps the loop from spinning the processor while
                ' it waits.
                System.Threading.Thread.Sleep(10)
            Loop
        Next cp

        ' The mesh is recomputed once with the restored nominal values, so the global outputs
        ' describe the design itself and not the last case or perturbation.
        Select Case type_engrenage  'choix du type de la roue

            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                calcul_exter_inter_crem_vis()

            Case "gauche"
                calcul_gauche()
        End Select
        ' The flag and the menu entry are set only after a complete run, never from the error
        ' path.
        index_calcul_tolerance_effectue = True
        MDIdenture.ToolStripMenuAccueilTraceEngrenement.Enabled = True
        ' The dialog closes only after the nominal recomputation, so it stays up for the whole
        ' run.
        Dialog5.Close()
        ' Exit Sub keeps the normal path from falling through into the error handler below.
        Exit Sub
' Any run-time error here, or one raised by a called routine without its own handler, jumps to
' this point. The message always carries the same " error 70" suffix, whatever the actual error.
affiche_erreur20:
        ' The progress dialog is closed first so it does not stay on screen behind the modal
        ' message box.
        Dialog5.Close()
        ' message is a module-level string filled from the texte_objets table. The index selects
        ' the text shown for this error.
        message = texte_objets(6450)
        ' The box has only an OK button and the application title from titre_logiciel, so the user
        ' can only acknowledge it; the routine then ends.
        MsgBox(message & " error 70", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, titre_logiciel)

	End Sub

    ''' <summary>
    ''' Root stress n of the last run less its mean of case cp (1 sigmaF1, 2 sigmaF2, 3 sigmaF2_epic,
    ''' 4 sigmaF3_epic), from the model of its root form as calcul_tolerances stores the means.
    ''' </summary>
    Private Function F_ecart_sigmaF(ByVal n As Integer, ByVal cp As Integer) As Double
        ' Choose is 1-based, so n = 1 to 4 picks the first to fourth argument. Stresses 2 and 3
        ' both take FormePied2 because both belong to member 2, one for each mesh.
        Dim forme As String = Choose(n, FormePied1, FormePied2, FormePied2, FormePied3)
        ' Choose evaluates all of its arguments before picking one, so each of the four arrays
        ' must accept index cp even though only one value is used.
        Dim moy As Double = Choose(n, sigmaF1_moy(cp), sigmaF2_moy(cp), sigmaF2_epic_moy(cp), sigmaF3_epic_moy(cp))
        ' Example: a current sigmaF0_1_ISO of 212 against a stored mean of 200 gives 12.
        If forme = "trocoide" Then Return Choose(n, sigmaF0_1_ISO, sigmaF0_2_ISO, sigmaF0_2epi_ISO, sigmaF0_3epi_ISO) - moy
        If forme = "rayon" Then Return Choose(n, sigmaF0_1_DR, sigmaF0_2_DR, sigmaF0_2epi_DR, sigmaF0_3epi_DR) - moy
        ' With any other form the difference is 0, so that stress adds nothing to vF and its kF is
        ' 0.
        Return 0
    End Function

    ''' <summary>
    ''' After a run with one input moved by half its band IT: adds (K*IT)² = (2 * move)² of the
    ''' root stresses n and n + 1 of the mesh to v(n), v(n + 1).
    ''' </summary>
    Private Sub cumul_sigmaF(ByVal v() As Double, ByVal cp As Integer, ByVal n As Integer)
        ' v is passed ByVal, but an array is a reference type, so the writes to v(i) change the
        ' caller's vF. With n = 1 the loop covers stresses 1 and 2; with n = 3 it covers stresses
        ' 3 and 4.
        For i As Integer = n To n + 1
            ' Example: a move of 3 from the mean adds (2 × 3)² = 36, the same value KIT2 would
            ' give with K = 3 / (IT/2) and the full band IT.
            v(i) = v(i) + (2 * F_ecart_sigmaF(i, cp)) ^ 2
        Next
    End Sub

    ''' <summary>
    ''' Statistical limits of the root stresses n and n + 1 by the rule of epsA_stat_* and jb_stat_*:
    ''' ITJ = 1.2 sqrt(sum of (K*IT)²), where the centre distance sensitivity k stands for the runouts,
    ''' shafts and bores (S: sum of their squared bands); limits at the mean +/- ITJ/2, plus
    ''' |k| * play / 2 per support in the extreme position, _min on the side of the arithmetic _min.
    ''' </summary>
    Private Sub limites_stat_sigmaF(ByVal v() As Double, ByVal k() As Double, ByVal cp As Integer, ByVal n As Integer, _
        ByVal S As Double, ByVal jeux As Double)
        ' These locals are not new arrays. Each receives one of the module's arrays through Choose
        ' inside the loop.
        Dim moy(), arith_min(), stat_min(), stat_max() As Double
        Dim demi As Double
        For i As Integer = n To n + 1
            ' Choose returns the array object itself, so stat_min(cp) and stat_max(cp) below write
            ' into the module's sigmaF stat arrays.
            moy = Choose(i, sigmaF1_moy, sigmaF2_moy, sigmaF2_epic_moy, sigmaF3_epic_moy)
            arith_min = Choose(i, sigmaF1_arith_min, sigmaF2_arith_min, sigmaF2_epic_arith_min, sigmaF3_epic_arith_min)
            stat_min = Choose(i, sigmaF1_stat_min, sigmaF2_stat_min, sigmaF2_epic_stat_min, sigmaF3_epic_stat_min)
            stat_max = Choose(i, sigmaF1_stat_max, sigmaF2_stat_max, sigmaF2_epic_stat_max, sigmaF3_epic_stat_max)
            ' Example: v(i) = 0.0004, k(i) = 0.5 and S = 0.0012 give 0.0004 + 0.0003 = 0.0007,
            ' whose root is 0.02646. Times 1.2 and halved, this is 0.01587.
            demi = 1.2 * (v(i) + k(i) ^ 2 * S) ^ 0.5 / 2
            ' Both plays are clamped at zero or more, so |k|·(play1 + play2)/2 equals the sum of
            ' the two per-support play terms used for the other outputs. With k = 0.5 and plays
            ' totalling 0.05, 0.0125 is added.
            If frm_tolerance.Rbt_position_extreme1.Checked = True Then demi = demi + Math.Abs(k(i)) * jeux / 2
            ' The side comes from the tight-mesh result. If arith_min is above the mean, stat_min
            ' goes up by demi and stat_max goes down. If arith_min equals the mean, the sign is 0
            ' and both limits equal the mean.
            stat_min(cp) = moy(cp) + Math.Sign(arith_min(cp) - moy(cp)) * demi
            stat_max(cp) = moy(cp) - Math.Sign(arith_min(cp) - moy(cp)) * demi
        Next
    End Sub

End Module
