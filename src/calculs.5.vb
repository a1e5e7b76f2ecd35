' Computes the speeds, torques, turn counts and load cycles of a gear train of up to six stages
' from the module's shared arrays, then writes every result into the frm_reducteur text boxes.
' Stage ratios and efficiencies are multiplied into global values. Speed, torque and turns then
' pass stage to stage, each stage's output becoming the next one's input. When the efficiency box
' and the output-torque option are both checked, torque runs backwards from the output instead. A
' per-stage pass spreads these values over four element slots, _1 to _4, from tooth counts for
' epicyclic stages and by a plain input/output split otherwise, and the display reads all of it
' last.
Partial Module calculs

    ''' <summary>
    ''' Takes no arguments and reads and overwrites module-level arrays at indices 1 to 6. Callers
    ''' must first set nb_etage, rapport, rendement_1, the global input speed and turn count, and
    ''' the input torque (or the output torque in reverse torque mode). The tooth counts, gear
    ''' types, satellite counts and epicyclic codes must also be set. Inside, the global products
    ''' feed the stage chains, the chains feed the per-element pass, and the display comes last, so
    ''' the blocks cannot be reordered.
    ''' </summary>
    Sub calcul_train_complet()

        'calcul du rapport global et du vendement global
        Select Case nb_etage
            ' Only nb_etage from 1 to 6 selects a branch; any other value leaves rapport_global
            ' and rendement1_global as an earlier run left them and resets no stage. Each branch
            ' multiplies the first nb_etage ratios and efficiencies and sets the rest to 1, so the
            ' fixed six-stage chains below pass values through unused stages unchanged. Example:
            ' nb_etage = 2, rapport(1) = 3 and rapport(2) = 4 give rapport_global = 12, and stages
            ' 3 to 6 get ratio 1.
            Case 1
                rapport_global = rapport(1)
                rendement1_global = rendement_1(1)
                ' This overwrites the stored ratio and efficiency of unused stages, so after the
                ' call those entries hold 1 whatever they held before.
                For i = 2 To 6
                    rapport(i) = 1
                    rendement_1(i) = 1
                Next i
            Case 2
                rapport_global = rapport(1) * rapport(2)
                rendement1_global = rendement_1(1) * rendement_1(2)
                For i = 3 To 6
                    rapport(i) = 1
                    rendement_1(i) = 1
                Next i
            Case 3
                rapport_global = rapport(1) * rapport(2) * rapport(3)
                rendement1_global = rendement_1(1) * rendement_1(2) * rendement_1(3)
                For i = 4 To 6
                    rapport(i) = 1
                    rendement_1(i) = 1
                Next i
            Case 4
                rapport_global = rapport(1) * rapport(2) * rapport(3) * rapport(4)
                rendement1_global = rendement_1(1) * rendement_1(2) * rendement_1(3) * rendement_1(4)
                For i = 5 To 6
                    rapport(i) = 1
                    rendement_1(i) = 1
                Next i
            Case 5
                rapport_global = rapport(1) * rapport(2) * rapport(3) * rapport(4) * rapport(5)
                rendement1_global = rendement_1(1) * rendement_1(2) * rendement_1(3) * rendement_1(4) * rendement_1(5)
                rapport(6) = 1
                rendement_1(6) = 1
            ' All six stages are in use, so no entry is reset to 1.
            Case 6
                rapport_global = rapport(1) * rapport(2) * rapport(3) * rapport(4) * rapport(5) * rapport(6)
                rendement1_global = rendement_1(1) * rendement_1(2) * rendement_1(3) * rendement_1(4) * rendement_1(5) * rendement_1(6)
        End Select


        'calcule de la vitesse de sortie / entrée
        vitesse_global_sortie = vitesse_global_entree / rapport_global

        ' Each stage's input speed is the previous stage's output, and each output divides by that
        ' stage's ratio. Because unused stages have ratio 1, vitesse_sortie(6) equals
        ' vitesse_global_sortie for any nb_etage from 1 to 6. Example: ratios 3 and 4 with 1200 in
        ' give 400 after stage 1 and 100 after stage 2, and stages 3 to 6 stay at 100, which is
        ' 1200 / 12.
        vitesse_entree(1) = vitesse_global_entree
        vitesse_sortie(1) = vitesse_entree(1) / rapport(1)
        vitesse_entree(2) = vitesse_sortie(1)
        vitesse_sortie(2) = vitesse_entree(2) / rapport(2)
        vitesse_entree(3) = vitesse_sortie(2)
        vitesse_sortie(3) = vitesse_entree(3) / rapport(3)
        vitesse_entree(4) = vitesse_sortie(3)
        vitesse_sortie(4) = vitesse_entree(4) / rapport(4)
        vitesse_entree(5) = vitesse_sortie(4)
        vitesse_sortie(5) = vitesse_entree(5) / rapport(5)
        vitesse_entree(6) = vitesse_sortie(5)
        vitesse_sortie(6) = vitesse_entree(6) / rapport(6)

        'calcule du couple de sortie / entrée
        If (frm_reducteur.chk_calcul_avec_rendement.CheckState) = CheckState.Unchecked Then

            ' Without efficiency, torque grows by the ratio at each stage, the inverse of the
            ' speed chain, so speed times torque stays the same through every stage. Example: 10
            ' in with ratios 3 and 4 gives 30 after stage 1 and 120 at the output.
            couple_global_sortie = couple_global_entree * rapport_global

            couple_entree(1) = couple_global_entree
            couple_sortie(1) = couple_entree(1) * rapport(1)
            couple_entree(2) = couple_sortie(1)
            couple_sortie(2) = couple_entree(2) * rapport(2)
            couple_entree(3) = couple_sortie(2)
            couple_sortie(3) = couple_entree(3) * rapport(3)
            couple_entree(4) = couple_sortie(3)
            couple_sortie(4) = couple_entree(4) * rapport(4)
            couple_entree(5) = couple_sortie(4)
            couple_sortie(5) = couple_entree(5) * rapport(5)
            couple_entree(6) = couple_sortie(5)
            couple_sortie(6) = couple_entree(6) * rapport(6)

        End If

        ' This is a separate If rather than an Else, so an indeterminate check box runs neither
        ' block and every torque keeps its earlier value. Inside, the radio buttons choose the
        ' direction: forwards from the given input torque or backwards from the given output
        ' torque. If neither button is checked, no torque is recomputed.
        If (frm_reducteur.chk_calcul_avec_rendement.CheckState) = CheckState.Checked Then

            If frm_reducteur.rbt_couple_global_entree.Checked Then
                ' Forward mode multiplies by each stage's efficiency as well as its ratio.
                ' Example: input 10, ratios 3 and 4, efficiencies 0.9 and 0.9: stage 1 gives 27
                ' and stage 2 gives 97.2, which equals 10 × 12 × 0.81.
                couple_global_sortie = couple_global_entree * rapport_global * rendement1_global

                couple_entree(1) = couple_global_entree
                couple_sortie(1) = couple_entree(1) * rapport(1) * rendement_1(1)
                couple_entree(2) = couple_sortie(1)
                couple_sortie(2) = couple_entree(2) * rapport(2) * rendement_1(2)
                couple_entree(3) = couple_sortie(2)
                couple_sortie(3) = couple_entree(3) * rapport(3) * rendement_1(3)
                couple_entree(4) = couple_sortie(3)
                couple_sortie(4) = couple_entree(4) * rapport(4) * rendement_1(4)
                couple_entree(5) = couple_sortie(4)
                couple_sortie(5) = couple_entree(5) * rapport(5) * rendement_1(5)
                couple_entree(6) = couple_sortie(5)
                couple_sortie(6) = couple_entree(6) * rapport(6) * rendement_1(6)

            End If

            If frm_reducteur.rbt_couple_global_sortie.Checked Then

                ' Reverse mode treats couple_global_sortie as the known value and overwrites
                ' couple_global_entree, so the input torque shown later is the derived one.
                ' Example: output 120, ratios 3 and 4, efficiencies 0.9 each: 120 / 12 / 0.81 ≈
                ' 12.35.
                couple_global_entree = couple_global_sortie / rapport_global / rendement1_global

                ' The chain starts at stage 6 whatever nb_etage is. In the two-stage example,
                ' stages 6 down to 3 have ratio and efficiency 1, so 120 passes through unchanged.
                ' Stage 2 then gives 120 / 4 / 0.9 ≈ 33.33 and stage 1 gives 33.33 / 3 / 0.9 ≈
                ' 12.35, matching the global value. If both radio buttons were checked, this block
                ' would run after the forward one and replace its results.
                couple_sortie(6) = couple_global_sortie
                couple_entree(6) = couple_sortie(6) / rapport(6) / rendement_1(6)
                couple_sortie(5) = couple_entree(6)
                couple_entree(5) = couple_sortie(5) / rapport(5) / rendement_1(5)
                couple_sortie(4) = couple_entree(5)
                couple_entree(4) = couple_sortie(4) / rapport(4) / rendement_1(4)
                couple_sortie(3) = couple_entree(4)
                couple_entree(3) = couple_sortie(3) / rapport(3) / rendement_1(3)
                couple_sortie(2) = couple_entree(3)
                couple_entree(2) = couple_sortie(2) / rapport(2) / rendement_1(2)
                couple_sortie(1) = couple_entree(2)
                couple_entree(1) = couple_sortie(1) / rapport(1) / rendement_1(1)
            End If
        End If

        'calcule du NbTours de sortie / entrée
        NbTours_global_sortie = NbTours_global_entree / rapport_global

        ' Turn counts use the same division by ratio as the speeds, starting from
        ' NbTours_global_entree, which must be set before the call. The per-stage pass below reads
        ' NbTours_entree and NbTours_sortie, so this chain has to run first.
        NbTours_entree(1) = NbTours_global_entree
        NbTours_sortie(1) = NbTours_entree(1) / rapport(1)
        NbTours_entree(2) = NbTours_sortie(1)
        NbTours_sortie(2) = NbTours_entree(2) / rapport(2)
        NbTours_entree(3) = NbTours_sortie(2)
        NbTours_sortie(3) = NbTours_entree(3) / rapport(3)
        NbTours_entree(4) = NbTours_sortie(3)
        NbTours_sortie(4) = NbTours_entree(4) / rapport(4)
        NbTours_entree(5) = NbTours_sortie(4)
        NbTours_sortie(5) = NbTours_entree(5) / rapport(5)
        NbTours_entree(6) = NbTours_sortie(5)
        NbTours_sortie(6) = NbTours_entree(6) / rapport(6)

        'pour tous ce qui concerne les cycles effectués par les donnée » cha ue engrenage
        For i = 1 To 6

            ' All six indices are processed, including stages beyond nb_etage. A type string other
            ' than those listed runs no branch, and that stage's _1 to _4 values stay from an
            ' earlier call.
            Select Case type_engrenage_par_etage(i)
                'concerne tous les engrenages qui ne sont pas epicycloidaux
                Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"

                    ' For non-epicyclic stages, slot _1 takes the input side and slot _2 the
                    ' output side of the chains above. Slots _3 and _4 are zeroed so that no value
                    ' from an earlier epicyclic setup is shown. Each element's cycle count equals
                    ' its own turn count.
                    VitRotation_1(i) = vitesse_entree(i)
                    VitRotation_2(i) = vitesse_sortie(i)
                    VitRotation_3(i) = 0
                    VitRotation_4(i) = 0
                    couple_1(i) = couple_entree(i)
                    couple_2(i) = couple_sortie(i)
                    couple_3(i) = 0
                    couple_4(i) = 0
                    NbTours_1(i) = NbTours_entree(i)
                    NbTours_2(i) = NbTours_sortie(i)
                    NbTours_3(i) = 0
                    NbTours_4(i) = 0
                    NbCycles_1(i) = NbTours_entree(i)
                    NbCycles_2(i) = NbTours_sortie(i)
                    NbCycles_3(i) = 0
                    NbCycles_4(i) = 0

                Case "epicycloidal"

                    ' Codes 1 and 3 in element_fixe_epi and element_moteur_epi address the _1 and
                    ' _3 arrays. Code 2 addresses the _4 arrays (shown as planet carrier), not the
                    ' _2 arrays. In this block the _2 values are always derived from the other
                    ' speeds or turns or set to zero. A combination not listed here, such as the same code
                    ' for the fixed and the driving element, runs no branch. That stage's _1 to _4
                    ' values then stay as the previous calculation left them.
                    Select Case element_fixe_epi(i)

                        ' With code 1 fixed, slot _1 speed and turns are zeroed, and the driven
                        ' slot is whichever of _3 and _4 is not driving. Speeds and turns here
                        ' come from nb_dent1 and nb_dent3, not from vitesse_sortie(i), while the
                        ' driven slot's torque is taken from couple_sortie(i).
                        Case 1
                            Select Case element_moteur_epi(i)

                                Case 2 'roue-moteur-planette
                                    VitRotation_4(i) = vitesse_entree(i)
                                    ' With slot _4 driving at the input speed, slot _3 turns at
                                    ' input × (1 + nb_dent1 / nb_dent3), since dividing by the
                                    ' reciprocal gives that product. Example: with nb_dent1 = 20,
                                    ' nb_dent3 = 80 and an input of 1000, slot _3 turns at 1250.
                                    VitRotation_3(i) = vitesse_entree(i) / (1 / (1 + (nb_dent1(i) / nb_dent3(i))))
                                    VitRotation_1(i) = 0
                                    ' All six epicyclic branches use this same formula for slot
                                    ' _2: nb_dent3 / nb_dent2 times (slot _3 − slot _4). With
                                    ' nb_dent2 = 30 and the speeds above it gives 80 / 30 × 250 ≈
                                    ' 666.67. It is negative wherever slot _4 outruns slot _3.
                                    VitRotation_2(i) = nb_dent3(i) / nb_dent2(i) * (VitRotation_3(i) - VitRotation_4(i))

                                    couple_4(i) = couple_entree(i)
                                    couple_3(i) = couple_sortie(i)
                                    ' Slot _1 torque is the slot _3 torque scaled by nb_dent1 /
                                    ' nb_dent3, so with 20 and 80 teeth, 100 at slot _3 gives 25.
                                    ' Slot _2 torque is 0 in every epicyclic branch.
                                    couple_1(i) = couple_3(i) / (nb_dent3(i) / nb_dent1(i))
                                    couple_2(i) = 0

                                    NbTours_4(i) = NbTours_entree(i)
                                    ' Turn counts repeat the speed formulas with NbTours_entree in
                                    ' place of vitesse_entree, so the proportions between slots
                                    ' match those of the speeds; the other branches follow the
                                    ' same pattern.
                                    NbTours_3(i) = NbTours_entree(i) / (1 / (1 + (nb_dent1(i) / nb_dent3(i))))
                                    NbTours_1(i) = 0
                                    NbTours_2(i) = nb_dent3(i) / nb_dent2(i) * (NbTours_3(i) - NbTours_4(i))

                                    'NbCycle » planettte
                                    NbCycles_4(i) = NbTours_entree(i) * Nb_Satellites(i)
                                    ' Only the driving slot _4 gets cycles here, input turns times
                                    ' Nb_Satellites, so 1000 turns with 3 satellites give 3000.
                                    ' Slots _1 to _3 get 0 in this branch.
                                    NbCycles_3(i) = 0
                                    NbCycles_1(i) = 0
                                    NbCycles_2(i) = 0

                                Case 3 'roue-moteur-couronne

                                    VitRotation_3(i) = vitesse_entree(i)
                                    ' Here slot _3 drives and slot _4 is slowed by 1 + nb_dent1 /
                                    ' nb_dent3. With 20, 30 and 80 teeth, 1000 in gives 800 at
                                    ' slot _4 and 80 / 30 × 200 ≈ 533.33 at slot _2.
                                    VitRotation_4(i) = vitesse_entree(i) / (1 + nb_dent1(i) / nb_dent3(i))
                                    VitRotation_1(i) = 0
                                    VitRotation_2(i) = nb_dent3(i) / nb_dent2(i) * (VitRotation_3(i) - VitRotation_4(i))

                                    couple_3(i) = couple_entree(i)
                                    couple_4(i) = couple_sortie(i)
                                    ' Slot _1 torque is slot _4 torque divided by 1 + nb_dent3 /
                                    ' nb_dent1, so with 20 and 80 teeth, 100 at slot _4 gives 20.
                                    couple_1(i) = couple_4(i) / (1 + (nb_dent3(i) / nb_dent1(i)))
                                    couple_2(i) = 0

                                    NbTours_3(i) = NbTours_entree(i)
                                    NbTours_4(i) = NbTours_entree(i) / (1 + (nb_dent1(i) / nb_dent3(i)))
                                    NbTours_1(i) = 0
                                    NbTours_2(i) = nb_dent3(i) / nb_dent2(i) * (NbTours_3(i) - NbTours_4(i))

                                    'NbCycle » planettte
                                    NbCycles_3(i) = NbTours_entree(i) * Nb_Satellites(i)
                                    ' As in the previous branch, only the driving slot gets
                                    ' cycles, input turns times Nb_Satellites.
                                    NbCycles_4(i) = 0
                                    NbCycles_1(i) = 0
                                    NbCycles_2(i) = 0

                            End Select

                        ' With code 2 fixed, slot _4 speed and turns are zeroed, and the driving
                        ' and driven slots turn at rates set by nb_dent3 / nb_dent1 alone.
                        Case 2

                            Select Case element_moteur_epi(i)

                                Case 1
                                    VitRotation_1(i) = vitesse_entree(i)
                                    ' With slot _1 driving, slot _3 turns at input × nb_dent1 /
                                    ' nb_dent3. With 20 and 80 teeth, 1000 gives 250, and slot _2
                                    ' gives 80 / 30 × 250 ≈ 666.67 because slot _4 is 0.
                                    VitRotation_3(i) = vitesse_entree(i) / (nb_dent3(i) / nb_dent1(i))
                                    VitRotation_4(i) = 0
                                    VitRotation_2(i) = nb_dent3(i) / nb_dent2(i) * (VitRotation_3(i) - VitRotation_4(i))

                                    couple_1(i) = couple_entree(i)
                                    couple_3(i) = couple_sortie(i)
                                    ' Slot _4 torque is slot _3 torque times (1 + nb_dent3 /
                                    ' nb_dent1) / (nb_dent3 / nb_dent1). With 20 and 80 teeth that
                                    ' factor is 5 / 4, so 100 gives 125; the next branch uses the
                                    ' same factor.
                                    couple_4(i) = couple_3(i) * ((1 + nb_dent3(i) / nb_dent1(i)) / (nb_dent3(i) / nb_dent1(i)))
                                    couple_2(i) = 0

                                    NbTours_1(i) = NbTours_entree(i)
                                    NbTours_3(i) = NbTours_entree(i) / (nb_dent3(i) / nb_dent1(i))
                                    NbTours_4(i) = 0
                                    NbTours_2(i) = nb_dent3(i) / nb_dent2(i) * (NbTours_3(i) - NbTours_4(i))

                                    'NbCycle » planettte
                                    NbCycles_1(i) = NbTours_entree(i)
                                    ' Here slot _3 cycles come from NbTours_sortie(i), the
                                    ' ratio-based chain output, rather than from NbTours_3(i)
                                    ' derived from teeth. Neither cycle count in this branch is
                                    ' multiplied by Nb_Satellites.
                                    NbCycles_3(i) = NbTours_sortie(i)
                                    NbCycles_2(i) = 0
                                    NbCycles_4(i) = 0

                                Case 3

                                    VitRotation_3(i) = vitesse_entree(i)
                                    ' Slot _1 turns at input × nb_dent3 / nb_dent1. With 20, 30
                                    ' and 80 teeth, 1000 gives 4000, and slot _2 gives 80 / 30 ×
                                    ' 1000 ≈ 2666.67.
                                    VitRotation_1(i) = vitesse_entree(i) / (1 / (nb_dent3(i) / nb_dent1(i)))
                                    VitRotation_4(i) = 0
                                    VitRotation_2(i) = nb_dent3(i) / nb_dent2(i) * (VitRotation_3(i) - VitRotation_4(i))

                                    couple_3(i) = couple_entree(i)
                                    couple_1(i) = couple_sortie(i)
                                    couple_4(i) = couple_3(i) * ((1 + nb_dent3(i) / nb_dent1(i)) / (nb_dent3(i) / nb_dent1(i)))
                                    couple_2(i) = 0

                                    NbTours_3(i) = NbTours_entree(i)
                                    NbTours_1(i) = NbTours_entree(i) / (1 / (nb_dent3(i) / nb_dent1(i)))
                                    NbTours_4(i) = 0
                                    NbTours_2(i) = nb_dent3(i) / nb_dent2(i) * (NbTours_3(i) - NbTours_4(i))

                                    'NbCycle » planettte
                                    NbCycles_3(i) = NbTours_entree(i) * Nb_Satellites(i)
                                    ' Example with 1000 input turns, 3 satellites and 20, 30 and
                                    ' 80 teeth: slot _3 gets 3000 cycles and slot _1 gets 1000 × 4
                                    ' × 3 = 12000. Slot _2 gets 1000 × 4 × 1.5 × 2 = 12000.
                                    NbCycles_1(i) = NbTours_entree(i) * (nb_dent3(i) / nb_dent1(i)) * Nb_Satellites(i)
                                    NbCycles_4(i) = 0
                                    NbCycles_2(i) = NbTours_entree(i) * (nb_dent3(i) / nb_dent1(i)) * (nb_dent2(i) / nb_dent1(i)) * 2

                            End Select

                        ' With code 3 fixed, slot _3 is zeroed, so slot _2 comes out as −nb_dent3
                        ' / nb_dent2 times slot _4 and is negative for a positive input.
                        Case 3

                            Select Case element_moteur_epi(i)

                                Case 1
                                    VitRotation_1(i) = vitesse_entree(i)
                                    ' With slot _1 driving, slot _4 turns at input / (1 + nb_dent3
                                    ' / nb_dent1). With 20, 30 and 80 teeth, 1000 gives 200, and
                                    ' slot _2 gives −80 / 30 × 200 ≈ −533.33.
                                    VitRotation_4(i) = vitesse_entree(i) / (1 + (nb_dent3(i) / nb_dent1(i)))
                                    VitRotation_3(i) = 0
                                    VitRotation_2(i) = (nb_dent3(i) / nb_dent2(i) * (VitRotation_3(i) - VitRotation_4(i)))

                                    couple_1(i) = couple_entree(i)
                                    couple_4(i) = couple_sortie(i)
                                    ' Slot _3 torque is slot _4 torque times (nb_dent3 / nb_dent1)
                                    ' / (1 + nb_dent3 / nb_dent1). With 20 and 80 teeth that
                                    ' factor is 4 / 5, so 100 gives 80; the next branch uses the
                                    ' same factor.
                                    couple_3(i) = couple_4(i) * ((nb_dent3(i) / nb_dent1(i)) / (1 + (nb_dent3(i) / nb_dent1(i))))
                                    couple_2(i) = 0

                                    NbTours_1(i) = NbTours_entree(i)
                                    NbTours_4(i) = NbTours_entree(i) / (1 + (nb_dent3(i) / (nb_dent1(i))))
                                    NbTours_3(i) = 0
                                    NbTours_2(i) = (nb_dent3(i) / nb_dent2(i) * (NbTours_3(i) - NbTours_4(i)))

                                    'NbCycle » planettte
                                    NbCycles_1(i) = NbTours_entree(i) * Nb_Satellites(i)
                                    ' Example with 1000 input turns, 3 satellites and 20, 30 and
                                    ' 80 teeth: slot _1 gets 3000 cycles and slot _4 gets 1000 / 5
                                    ' = 200. Slot _3 gets 200 × 3 = 600, and slot _2 gets 1000 ×
                                    ' 1.5 × 2 = 3000.
                                    NbCycles_4(i) = NbTours_entree(i) / (1 + nb_dent3(i) / nb_dent1(i))
                                    NbCycles_3(i) = NbTours_entree(i) / (1 + nb_dent3(i) / nb_dent1(i)) * Nb_Satellites(i)
                                    NbCycles_2(i) = NbTours_entree(i) * (nb_dent2(i) / nb_dent1(i)) * 2

                                Case 2

                                    VitRotation_4(i) = vitesse_entree(i)
                                    ' Here slot _4 drives and slot _1 turns at input × (1 +
                                    ' nb_dent3 / nb_dent1). With 20, 30 and 80 teeth, 1000 gives
                                    ' 5000, while slot _2 gives −80 / 30 × 1000 ≈ −2666.67.
                                    VitRotation_1(i) = vitesse_entree(i) / (1 / (1 + (nb_dent3(i) / nb_dent1(i))))
                                    VitRotation_3(i) = 0
                                    VitRotation_2(i) = (nb_dent3(i) / nb_dent2(i) * (VitRotation_3(i) - VitRotation_4(i)))

                                    couple_4(i) = couple_entree(i)
                                    couple_1(i) = couple_sortie(i)
                                    couple_3(i) = couple_4(i) * ((nb_dent3(i) / nb_dent1(i)) / (1 + (nb_dent3(i) / nb_dent1(i))))
                                    couple_2(i) = 0

                                    NbTours_4(i) = NbTours_entree(i)
                                    NbTours_1(i) = NbTours_entree(i) / (1 / (1 + (nb_dent3(i) / nb_dent1(i))))
                                    NbTours_3(i) = 0
                                    NbTours_2(i) = (nb_dent3(i) / nb_dent2(i) * (NbTours_3(i) - NbTours_4(i)))

                                    'NbCycle » planettte
                                    NbCycles_4(i) = NbTours_entree(i)
                                    ' Slot _2 cycles are derived from NbCycles_1, so the line
                                    ' computing NbCycles_1 must stay before it. Example with 1000
                                    ' input turns, 3 satellites and 20, 30 and 80 teeth: slot _1
                                    ' gets 1000 × 5 × 3 = 15000 and slot _3 gets 3000. Slot _2
                                    ' gets 15000 × 1.5 × 2 = 45000, and slot _4 equals the input
                                    ' turns with no satellite factor.
                                    NbCycles_1(i) = NbTours_entree(i) / (1 / (1 + (nb_dent3(i) / nb_dent1(i)))) * Nb_Satellites(i)
                                    NbCycles_3(i) = NbTours_entree(i) * Nb_Satellites(i)
                                    NbCycles_2(i) = (NbCycles_1(i)) * (nb_dent2(i) / nb_dent1(i)) * 2
                            End Select
                    End Select
            End Select
        Next i

        ' The display writes all six stages whatever nb_etage is, so unused stages show ratio and
        ' efficiency 1.000 and the values their chains passed through. Ratios and efficiencies use
        ' three decimals, speeds and torques two, and turn and cycle counts the named Scientific
        ' format.
        frm_reducteur.aff_rapport_global.Text = Format(rapport_global, "0.000")
        frm_reducteur.aff_rendement_global.Text = Format(rendement1_global, "0.000")

        frm_reducteur.aff_vitesse_global_sortie.Text = Format(vitesse_global_sortie, "0.00")
        frm_reducteur.aff_vitesse_global_entree.Text = Format(vitesse_global_entree, "0.00")
        ' In reverse torque mode, couple_global_entree was recomputed above, so its box shows the
        ' value derived from the output torque.
        frm_reducteur.aff_couple_global_sortie.Text = Format(couple_global_sortie, "0.00")
        frm_reducteur.aff_couple_global_entree.Text = Format(couple_global_entree, "0.00")
        frm_reducteur.aff_NbTours_global_entree.Text = Format(NbTours_global_entree, "Scientific")
        frm_reducteur.aff_NbTours_global_sortie.Text = Format(NbTours_global_sortie, "Scientific")
        ' element_moteur_, a different array from element_moteur_epi, sets the order of the first
        ' two tooth counts shown for each stage: 1 shows nb_dent1 then nb_dent2, and 2 swaps them.
        ' Any other value leaves both boxes with their earlier text.
        Select Case (element_moteur_(1))
            Case 1
                frm_reducteur.aff_Z1_1.Text = nb_dent1(1)
                frm_reducteur.aff_Z2_1.Text = nb_dent2(1)

            Case 2
                frm_reducteur.aff_Z1_1.Text = nb_dent2(1)
                frm_reducteur.aff_Z2_1.Text = nb_dent1(1)
        End Select
        Select Case (element_moteur_(2))
            Case 1
                frm_reducteur.aff_Z1_2.Text = nb_dent1(2)
                frm_reducteur.aff_Z2_2.Text = nb_dent2(2)

            Case 2
                frm_reducteur.aff_Z1_2.Text = nb_dent2(2)
                frm_reducteur.aff_Z2_2.Text = nb_dent1(2)
        End Select
        Select Case (element_moteur_(3))
            Case 1
                frm_reducteur.aff_Z1_3.Text = nb_dent1(3)
                frm_reducteur.aff_Z2_3.Text = nb_dent2(3)

            Case 2
                frm_reducteur.aff_Z1_3.Text = nb_dent2(3)
                frm_reducteur.aff_Z2_3.Text = nb_dent1(3)
        End Select
        Select Case (element_moteur_(4))
            Case 1
                frm_reducteur.aff_Z1_4.Text = nb_dent1(4)
                frm_reducteur.aff_Z2_4.Text = nb_dent2(4)

            Case 2
                frm_reducteur.aff_Z1_4.Text = nb_dent2(4)
                frm_reducteur.aff_Z2_4.Text = nb_dent1(4)
        End Select
        Select Case (element_moteur_(5))
            Case 1
                frm_reducteur.aff_Z1_5.Text = nb_dent1(5)
                frm_reducteur.aff_Z2_5.Text = nb_dent2(5)

            Case 2
                frm_reducteur.aff_Z1_5.Text = nb_dent2(5)
                frm_reducteur.aff_Z2_5.Text = nb_dent1(5)
        End Select
        Select Case (element_moteur_(6))
            Case 1
                frm_reducteur.aff_Z1_6.Text = nb_dent1(6)
                frm_reducteur.aff_Z2_6.Text = nb_dent2(6)

            Case 2
                frm_reducteur.aff_Z1_6.Text = nb_dent2(6)
                frm_reducteur.aff_Z2_6.Text = nb_dent1(6)
        End Select

        ' The third tooth count is shown for every stage with no swap.
        frm_reducteur.aff_Z3_1.Text = nb_dent3(1)
        frm_reducteur.aff_Z3_2.Text = nb_dent3(2)
        frm_reducteur.aff_Z3_3.Text = nb_dent3(3)
        frm_reducteur.aff_Z3_4.Text = nb_dent3(4)
        frm_reducteur.aff_Z3_5.Text = nb_dent3(5)
        frm_reducteur.aff_Z3_6.Text = nb_dent3(6)

        frm_reducteur.aff_rapport_1.Text = Format(rapport(1), "0.000")
        frm_reducteur.aff_rapport_2.Text = Format(rapport(2), "0.000")
        frm_reducteur.aff_rapport_3.Text = Format(rapport(3), "0.000")
        frm_reducteur.aff_rapport_4.Text = Format(rapport(4), "0.000")
        frm_reducteur.aff_rapport_5.Text = Format(rapport(5), "0.000")
        frm_reducteur.aff_rapport_6.Text = Format(rapport(6), "0.000")

        frm_reducteur.aff_rendement_1.Text = Format(rendement_1(1), "0.000")
        frm_reducteur.aff_rendement_2.Text = Format(rendement_1(2), "0.000")
        frm_reducteur.aff_rendement_3.Text = Format(rendement_1(3), "0.000")
        frm_reducteur.aff_rendement_4.Text = Format(rendement_1(4), "0.000")
        frm_reducteur.aff_rendement_5.Text = Format(rendement_1(5), "0.000")
        frm_reducteur.aff_rendement_6.Text = Format(rendement_1(6), "0.000")

        ' Slot _1 values fill the pignon boxes, _2 the roue boxes, _3 the couronne boxes and _4
        ' the porte_sat boxes; the same mapping holds for the torque, turn and cycle boxes below.
        frm_reducteur.aff_vitesse_pignon_1.Text = Format(VitRotation_1(1), "0.00")
        frm_reducteur.aff_vitesse_pignon_2.Text = Format(VitRotation_1(2), "0.00")
        frm_reducteur.aff_vitesse_pignon_3.Text = Format(VitRotation_1(3), "0.00")
        frm_reducteur.aff_vitesse_pignon_4.Text = Format(VitRotation_1(4), "0.00")
        frm_reducteur.aff_vitesse_pignon_5.Text = Format(VitRotation_1(5), "0.00")
        frm_reducteur.aff_vitesse_pignon_6.Text = Format(VitRotation_1(6), "0.00")

        frm_reducteur.aff_vitesse_roue_1.Text = Format(VitRotation_2(1), "0.00")
        frm_reducteur.aff_vitesse_roue_2.Text = Format(VitRotation_2(2), "0.00")
        frm_reducteur.aff_vitesse_roue_3.Text = Format(VitRotation_2(3), "0.00")
        frm_reducteur.aff_vitesse_roue_4.Text = Format(VitRotation_2(4), "0.00")
        frm_reducteur.aff_vitesse_roue_5.Text = Format(VitRotation_2(5), "0.00")
        frm_reducteur.aff_vitesse_roue_6.Text = Format(VitRotation_2(6), "0.00")

        frm_reducteur.aff_vitesse_couronne_1.Text = Format(VitRotation_3(1), "0.00")
        frm_reducteur.aff_vitesse_couronne_2.Text = Format(VitRotation_3(2), "0.00")
        frm_reducteur.aff_vitesse_couronne_3.Text = Format(VitRotation_3(3), "0.00")
        frm_reducteur.aff_vitesse_couronne_4.Text = Format(VitRotation_3(4), "0.00")
        frm_reducteur.aff_vitesse_couronne_5.Text = Format(VitRotation_3(5), "0.00")
        frm_reducteur.aff_vitesse_couronne_6.Text = Format(VitRotation_3(6), "0.00")

        frm_reducteur.aff_vitesse_porte_sat_1.Text = Format(VitRotation_4(1), "0.00")
        frm_reducteur.aff_vitesse_porte_sat_2.Text = Format(VitRotation_4(2), "0.00")
        frm_reducteur.aff_vitesse_porte_sat_3.Text = Format(VitRotation_4(3), "0.00")
        frm_reducteur.aff_vitesse_porte_sat_4.Text = Format(VitRotation_4(4), "0.00")
        frm_reducteur.aff_vitesse_porte_sat_5.Text = Format(VitRotation_4(5), "0.00")
        frm_reducteur.aff_vitesse_porte_sat_6.Text = Format(VitRotation_4(6), "0.00")

        frm_reducteur.aff_couple_pignon_1.Text = Format(couple_1(1), "0.00")
        frm_reducteur.aff_couple_pignon_2.Text = Format(couple_1(2), "0.00")
        frm_reducteur.aff_couple_pignon_3.Text = Format(couple_1(3), "0.00")
        frm_reducteur.aff_couple_pignon_4.Text = Format(couple_1(4), "0.00")
        frm_reducteur.aff_couple_pignon_5.Text = Format(couple_1(5), "0.00")
        frm_reducteur.aff_couple_pignon_6.Text = Format(couple_1(6), "0.00")

        frm_reducteur.aff_couple_roue_1.Text = Format(couple_2(1), "0.00")
        frm_reducteur.aff_couple_roue_2.Text = Format(couple_2(2), "0.00")
        frm_reducteur.aff_couple_roue_3.Text = Format(couple_2(3), "0.00")
        frm_reducteur.aff_couple_roue_4.Text = Format(couple_2(4), "0.00")
        frm_reducteur.aff_couple_roue_5.Text = Format(couple_2(5), "0.00")
        frm_reducteur.aff_couple_roue_6.Text = Format(couple_2(6), "0.00")

        frm_reducteur.aff_couple_couronne_1.Text = Format(couple_3(1), "0.00")
        frm_reducteur.aff_couple_couronne_2.Text = Format(couple_3(2), "0.00")
        frm_reducteur.aff_couple_couronne_3.Text = Format(couple_3(3), "0.00")
        frm_reducteur.aff_couple_couronne_4.Text = Format(couple_3(4), "0.00")
        frm_reducteur.aff_couple_couronne_5.Text = Format(couple_3(5), "0.00")
        frm_reducteur.aff_couple_couronne_6.Text = Format(couple_3(6), "0.00")

        frm_reducteur.aff_couple_porte_sat_1.Text = Format(couple_4(1), "0.00")
        frm_reducteur.aff_couple_porte_sat_2.Text = Format(couple_4(2), "0.00")
        frm_reducteur.aff_couple_porte_sat_3.Text = Format(couple_4(3), "0.00")
        frm_reducteur.aff_couple_porte_sat_4.Text = Format(couple_4(4), "0.00")
        frm_reducteur.aff_couple_porte_sat_5.Text = Format(couple_4(5), "0.00")
        frm_reducteur.aff_couple_porte_sat_6.Text = Format(couple_4(6), "0.00")

        frm_reducteur.aff_NbTours_pignon_1.Text = Format(NbTours_1(1), "Scientific")
        frm_reducteur.aff_NbTours_pignon_2.Text = Format(NbTours_1(2), "Scientific")
        frm_reducteur.aff_NbTours_pignon_3.Text = Format(NbTours_1(3), "Scientific")
        frm_reducteur.aff_NbTours_pignon_4.Text = Format(NbTours_1(4), "Scientific")
        frm_reducteur.aff_NbTours_pignon_5.Text = Format(NbTours_1(5), "Scientific")
        frm_reducteur.aff_NbTours_pignon_6.Text = Format(NbTours_1(6), "Scientific")

        frm_reducteur.aff_NbTours_roue_1.Text = Format(NbTours_2(1), "Scientific")
        frm_reducteur.aff_NbTours_roue_2.Text = Format(NbTours_2(2), "Scientific")
        frm_reducteur.aff_NbTours_roue_3.Text = Format(NbTours_2(3), "Scientific")
        frm_reducteur.aff_NbTours_roue_4.Text = Format(NbTours_2(4), "Scientific")
        frm_reducteur.aff_NbTours_roue_5.Text = Format(NbTours_2(5), "Scientific")
        frm_reducteur.aff_NbTours_roue_6.Text = Format(NbTours_2(6), "Scientific")

        frm_reducteur.aff_NbTours_couronne_1.Text = Format(NbTours_3(1), "Scientific")
        frm_reducteur.aff_NbTours_couronne_2.Text = Format(NbTours_3(2), "Scientific")
        frm_reducteur.aff_NbTours_couronne_3.Text = Format(NbTours_3(3), "Scientific")
        frm_reducteur.aff_NbTours_couronne_4.Text = Format(NbTours_3(4), "Scientific")
        frm_reducteur.aff_NbTours_couronne_5.Text = Format(NbTours_3(5), "Scientific")
        frm_reducteur.aff_NbTours_couronne_6.Text = Format(NbTours_3(6), "Scientific")

        frm_reducteur.aff_NbTours_porte_sat_1.Text = Format(NbTours_4(1), "Scientific")
        frm_reducteur.aff_NbTours_porte_sat_2.Text = Format(NbTours_4(2), "Scientific")
        frm_reducteur.aff_NbTours_porte_sat_3.Text = Format(NbTours_4(3), "Scientific")
        frm_reducteur.aff_NbTours_porte_sat_4.Text = Format(NbTours_4(4), "Scientific")
        frm_reducteur.aff_NbTours_porte_sat_5.Text = Format(NbTours_4(5), "Scientific")
        frm_reducteur.aff_NbTours_porte_sat_6.Text = Format(NbTours_4(6), "Scientific")

        frm_reducteur.aff_NbCycles_pignon_1.Text = Format(NbCycles_1(1), "Scientific")
        frm_reducteur.aff_NbCycles_pignon_2.Text = Format(NbCycles_1(2), "Scientific")
        frm_reducteur.aff_NbCycles_pignon_3.Text = Format(NbCycles_1(3), "Scientific")
        frm_reducteur.aff_NbCycles_pignon_4.Text = Format(NbCycles_1(4), "Scientific")
        frm_reducteur.aff_NbCycles_pignon_5.Text = Format(NbCycles_1(5), "Scientific")
        frm_reducteur.aff_NbCycles_pignon_6.Text = Format(NbCycles_1(6), "Scientific")

        frm_reducteur.aff_NbCycles_roue_1.Text = Format(NbCycles_2(1), "Scientific")
        frm_reducteur.aff_NbCycles_roue_2.Text = Format(NbCycles_2(2), "Scientific")
        frm_reducteur.aff_NbCycles_roue_3.Text = Format(NbCycles_2(3), "Scientific")
        frm_reducteur.aff_NbCycles_roue_4.Text = Format(NbCycles_2(4), "Scientific")
        frm_reducteur.aff_NbCycles_roue_5.Text = Format(NbCycles_2(5), "Scientific")
        frm_reducteur.aff_NbCycles_roue_6.Text = Format(NbCycles_2(6), "Scientific")

        frm_reducteur.aff_NbCycles_couronne_1.Text = Format(NbCycles_3(1), "Scientific")
        frm_reducteur.aff_NbCycles_couronne_2.Text = Format(NbCycles_3(2), "Scientific")
        frm_reducteur.aff_NbCycles_couronne_3.Text = Format(NbCycles_3(3), "Scientific")
        frm_reducteur.aff_NbCycles_couronne_4.Text = Format(NbCycles_3(4), "Scientific")
        frm_reducteur.aff_NbCycles_couronne_5.Text = Format(NbCycles_3(5), "Scientific")
        frm_reducteur.aff_NbCycles_couronne_6.Text = Format(NbCycles_3(6), "Scientific")

        frm_reducteur.aff_NbCycles_porte_sat_1.Text = Format(NbCycles_4(1), "Scientific")
        frm_reducteur.aff_NbCycles_porte_sat_2.Text = Format(NbCycles_4(2), "Scientific")
        frm_reducteur.aff_NbCycles_porte_sat_3.Text = Format(NbCycles_4(3), "Scientific")
        frm_reducteur.aff_NbCycles_porte_sat_4.Text = Format(NbCycles_4(4), "Scientific")
        frm_reducteur.aff_NbCycles_porte_sat_5.Text = Format(NbCycles_4(5), "Scientific")
        frm_reducteur.aff_NbCycles_porte_sat_6.Text = Format(NbCycles_4(6), "Scientific")

        ' The "0" format rounds the satellite count to a whole number for display only; the stored
        ' value keeps its fraction.
        frm_reducteur.aff_NbSatellite_1.Text = Format(Nb_Satellites(1), "0")
        frm_reducteur.aff_NbSatellite_2.Text = Format(Nb_Satellites(2), "0")
        frm_reducteur.aff_NbSatellite_3.Text = Format(Nb_Satellites(3), "0")
        frm_reducteur.aff_NbSatellite_4.Text = Format(Nb_Satellites(4), "0")
        frm_reducteur.aff_NbSatellite_5.Text = Format(Nb_Satellites(5), "0")
        frm_reducteur.aff_NbSatellite_6.Text = Format(Nb_Satellites(6), "0")
    End Sub

End Module
