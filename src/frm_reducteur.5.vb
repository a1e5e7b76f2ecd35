Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frm_reducteur
    Inherits System.Windows.Forms.Form

    '-------------------------------
    'Affichage des éléments
    '-------------------------------
    Sub affichage_elements()

        ' Runs before anything else. For planetary stages, the label texts assigned further down
        ' replace whatever this call puts on the aff_entree_sortie labels. The colour step at the
        ' end reads those texts, so it has to stay last.
        affichage_texte()

        ' Every value field of all six stages is set back to visible on each call. The rack branch
        ' below only ever hides fields, never shows them. Without this reset, a field hidden while
        ' a stage was a rack would stay hidden after that stage changes type or driven side.
        aff_Z1_1.Visible = True
        ' Z2 is the field the rack branch hides when element_moteur_ is 2, so this reset is what
        ' brings it back once that stage's driven side goes to 1 or the stage stops being a rack.
        aff_Z2_1.Visible = True
        ' Within this method the ratio field is hidden by the rack branch for both driven sides 1
        ' and 2, and this line is the only place here that shows it again.
        aff_rapport_1.Visible = True
        aff_vitesse_pignon_1.Visible = True
        ' Speed and torque fields form a pinion pair and a wheel pair. The rack branch hides one
        ' whole pair at a time, never a pinion field together with a wheel field.
        aff_vitesse_roue_1.Visible = True
        aff_couple_pignon_1.Visible = True
        ' Wheel torque is hidden together with wheel speed and Z2 when element_moteur_ is 2. With
        ' the value 1 it is one of the three stage fields left on screen.
        aff_couple_roue_1.Visible = True

        ' The stage 2 fields are reset even when nb_etage is 1 and GroupBox_etage_2 is hidden just
        ' below, so they are already set to visible if a later call shows that box.
        aff_Z1_2.Visible = True
        aff_Z2_2.Visible = True
        aff_rapport_2.Visible = True
        aff_vitesse_pignon_2.Visible = True
        aff_vitesse_roue_2.Visible = True
        aff_couple_pignon_2.Visible = True
        aff_couple_roue_2.Visible = True

        ' With nb_etage = 2 these stage 3 fields become visible inside a hidden GroupBox_etage_3,
        ' which changes nothing on screen until a later call raises the stage count to 3 or more.
        aff_Z1_3.Visible = True
        aff_Z2_3.Visible = True
        aff_rapport_3.Visible = True
        aff_vitesse_pignon_3.Visible = True
        aff_vitesse_roue_3.Visible = True
        aff_couple_pignon_3.Visible = True
        aff_couple_roue_3.Visible = True

        ' Stage 4 fields are reset the same way, though their box appears only when nb_etage is 4
        ' or more, the same counts that show Panel21.
        aff_Z1_4.Visible = True
        aff_Z2_4.Visible = True
        aff_rapport_4.Visible = True
        aff_vitesse_pignon_4.Visible = True
        aff_vitesse_roue_4.Visible = True
        aff_couple_pignon_4.Visible = True
        aff_couple_roue_4.Visible = True

        ' Stage 5 fields are reset under the same rule. The rack branch for stage 5 can then hide
        ' at most four of these seven.
        aff_Z1_5.Visible = True
        aff_Z2_5.Visible = True
        aff_rapport_5.Visible = True
        aff_vitesse_pignon_5.Visible = True
        aff_vitesse_roue_5.Visible = True
        aff_couple_pignon_5.Visible = True
        aff_couple_roue_5.Visible = True

        ' Stage 6 is the last set reset here, matching the upper bound of 6 in the loop below. A
        ' seventh stage would need its own fields, group box and branches in every Select Case i.
        aff_Z1_6.Visible = True
        aff_Z2_6.Visible = True
        aff_rapport_6.Visible = True
        aff_vitesse_pignon_6.Visible = True
        aff_vitesse_roue_6.Visible = True
        aff_couple_pignon_6.Visible = True
        aff_couple_roue_6.Visible = True

        ' Shows the group boxes of stages 1 to nb_etage and hides the rest. For example, nb_etage
        ' = 3 shows boxes 1 to 3, hides 4 to 6 and hides Panel21. There is no Case Else, so a
        ' value of 0, a negative value or anything above 6 changes nothing here. The boxes and
        ' Panel21 then keep the visibility from the previous call.
        Select Case nb_etage

            ' Each case from 1 to 6 writes all six group boxes and Panel21, so for those counts
            ' the outcome does not depend on what an earlier call left behind.
            Case 1
                GroupBox_etage_1.Visible = True
                GroupBox_etage_2.Visible = False
                GroupBox_etage_3.Visible = False
                GroupBox_etage_4.Visible = False
                GroupBox_etage_5.Visible = False
                GroupBox_etage_6.Visible = False
                ' Panel21 is hidden for one to three stages and shown only when nb_etage is 4, 5
                ' or 6.
                Panel21.Visible = False

            ' Going from 4 stages down to 2 hides boxes 3 and 4 and Panel21 again here, because
            ' this case sets them False explicitly rather than leaving them alone.
            Case 2
                GroupBox_etage_1.Visible = True
                GroupBox_etage_2.Visible = True
                GroupBox_etage_3.Visible = False
                GroupBox_etage_4.Visible = False
                GroupBox_etage_5.Visible = False
                GroupBox_etage_6.Visible = False
                Panel21.Visible = False

            ' nb_etage = 3 is the largest count that keeps Panel21 hidden.
            Case 3
                GroupBox_etage_1.Visible = True
                GroupBox_etage_2.Visible = True
                GroupBox_etage_3.Visible = True
                GroupBox_etage_4.Visible = False
                GroupBox_etage_5.Visible = False
                GroupBox_etage_6.Visible = False
                Panel21.Visible = False

            ' nb_etage = 4 is the first count that shows GroupBox_etage_4 and Panel21 together,
            ' while boxes 5 and 6 stay hidden.
            Case 4
                GroupBox_etage_1.Visible = True
                GroupBox_etage_2.Visible = True
                GroupBox_etage_3.Visible = True
                GroupBox_etage_4.Visible = True
                GroupBox_etage_5.Visible = False
                GroupBox_etage_6.Visible = False
                ' From four stages up Panel21 is shown. Cases 5 and 6 repeat this, so a new stage
                ' count must set it the same way.
                Panel21.Visible = True

            ' nb_etage = 5 leaves only GroupBox_etage_6 hidden.
            Case 5
                GroupBox_etage_1.Visible = True
                GroupBox_etage_2.Visible = True
                GroupBox_etage_3.Visible = True
                GroupBox_etage_4.Visible = True
                GroupBox_etage_5.Visible = True
                GroupBox_etage_6.Visible = False
                Panel21.Visible = True

            ' With six stages nothing is hidden at this level. Any hiding that remains comes from
            ' the per-stage Panel_i and value-field rules in the loop below.
            Case 6
                GroupBox_etage_1.Visible = True
                GroupBox_etage_2.Visible = True
                GroupBox_etage_3.Visible = True
                GroupBox_etage_4.Visible = True
                GroupBox_etage_5.Visible = True
                GroupBox_etage_6.Visible = True
                Panel21.Visible = True

        End Select

        'Visisibilite ou non
        For i = 1 To 6
            ' The loop always covers all six stages, whatever nb_etage is. So
            ' type_engrenage_par_etage, element_moteur_, element_fixe_epi and element_moteur_epi
            ' must all be indexable from 1 to 6. Stages beyond nb_etage are still processed, but
            ' their group boxes were hidden above. Types are matched as exact strings. A type not
            ' listed matches no case, so Panel_i keeps its previous visibility and all value
            ' fields stay visible from the reset.
            Select Case type_engrenage_par_etage(i)

                ' These gear types have no planetary members, so only Panel_i is hidden. All seven
                ' value fields of the stage stay visible from the reset at the top.
                Case "exter", "inter", "gauche", "conique", "roue-vis"

                    ' The inner Select on i reaches the stage's own separately named controls.
                    ' Since i runs only from 1 to 6, one of these six branches matches on each
                    ' pass.
                    Select Case i

                        Case 1
                            ' Only Panel_1 is hidden here. Labels 11 to 14 inside it keep whatever
                            ' text they had, and the colour step at the end still reads that text.
                            Panel_1.Visible = False

                        Case 2
                            Panel_2.Visible = False

                        Case 3
                            Panel_3.Visible = False

                        ' Switching stage 4 from "epicycloidal" to one of these types hides
                        ' Panel_4 here, while GroupBox_etage_4 stays governed by nb_etage alone.
                        Case 4
                            Panel_4.Visible = False

                        Case 5
                            Panel_5.Visible = False

                        Case 6
                            ' Panel_6 is hidden for these types even when stage 6 lies beyond
                            ' nb_etage and its group box is already hidden.
                            Panel_6.Visible = False

                    End Select


                ' For a rack stage, element_moteur_ chooses which side's values are hidden. A
                ' value of 1 hides Z1, pinion speed and pinion torque. A value of 2 hides Z2,
                ' wheel speed and wheel torque. The ratio is hidden in both cases. Any other value
                ' hides none of the fields, only Panel_i.
                Case "cremaillere"
                    ' As with the plain gear types, the inner Select on i maps the stage number to
                    ' that stage's own field names.
                    Select Case i

                        Case 1
                            ' The stages 2 to 6 blocks repeat this one, with the stage number as
                            ' the suffix of every field name. A change to which fields are hidden
                            ' must be made in all six.
                            Select Case element_moteur_(i)
                                ' Driven side 1 on stage 1 leaves three value fields showing:
                                ' aff_Z2_1, aff_vitesse_roue_1 and aff_couple_roue_1.
                                Case 1
                                    aff_Z1_1.Visible = False
                                    aff_rapport_1.Visible = False
                                    aff_vitesse_pignon_1.Visible = False
                                    aff_couple_pignon_1.Visible = False
                                ' Driven side 2 is the mirror case, leaving aff_Z1_1,
                                ' aff_vitesse_pignon_1 and aff_couple_pignon_1 on screen.
                                Case 2
                                    aff_Z2_1.Visible = False
                                    aff_rapport_1.Visible = False
                                    aff_vitesse_roue_1.Visible = False
                                    aff_couple_roue_1.Visible = False
                            End Select
                            ' Hidden whatever element_moteur_ holds, including values that match
                            ' neither case above.
                            Panel_1.Visible = False

                        Case 2
                            ' For example, element_moteur_(2) = 2 on a stage 2 rack leaves
                            ' aff_Z1_2, aff_vitesse_pignon_2 and aff_couple_pignon_2 as the only
                            ' value fields shown for that stage.
                            Select Case element_moteur_(i)
                                Case 1
                                    aff_Z1_2.Visible = False
                                    aff_rapport_2.Visible = False
                                    aff_vitesse_pignon_2.Visible = False
                                    aff_couple_pignon_2.Visible = False
                                Case 2
                                    aff_Z2_2.Visible = False
                                    aff_rapport_2.Visible = False
                                    aff_vitesse_roue_2.Visible = False
                                    aff_couple_roue_2.Visible = False
                            End Select
                            Panel_2.Visible = False

                        Case 3
                            ' element_moteur_(3) = 0 matches neither case, so all seven stage 3
                            ' fields stay visible from the reset while Panel_3 is still hidden.
                            Select Case element_moteur_(i)
                                Case 1
                                    aff_Z1_3.Visible = False
                                    aff_rapport_3.Visible = False
                                    aff_vitesse_pignon_3.Visible = False
                                    aff_couple_pignon_3.Visible = False
                                Case 2
                                    aff_Z2_3.Visible = False
                                    aff_rapport_3.Visible = False
                                    aff_vitesse_roue_3.Visible = False
                                    aff_couple_roue_3.Visible = False
                            End Select
                            Panel_3.Visible = False

                        Case 4
                            ' element_moteur_(4) = 1 hides aff_Z1_4, aff_rapport_4,
                            ' aff_vitesse_pignon_4 and aff_couple_pignon_4, which is the pinion
                            ' side of stage 4 plus the ratio.
                            Select Case element_moteur_(i)
                                Case 1
                                    aff_Z1_4.Visible = False
                                    aff_rapport_4.Visible = False
                                    aff_vitesse_pignon_4.Visible = False
                                    aff_couple_pignon_4.Visible = False
                                Case 2
                                    aff_Z2_4.Visible = False
                                    aff_rapport_4.Visible = False
                                    aff_vitesse_roue_4.Visible = False
                                    aff_couple_roue_4.Visible = False
                            End Select
                            Panel_4.Visible = False

                        Case 5
                            ' element_moteur_(5) = 2 hides aff_Z2_5, aff_rapport_5,
                            ' aff_vitesse_roue_5 and aff_couple_roue_5, leaving the pinion side of
                            ' stage 5 visible.
                            Select Case element_moteur_(i)
                                Case 1
                                    aff_Z1_5.Visible = False
                                    aff_rapport_5.Visible = False
                                    aff_vitesse_pignon_5.Visible = False
                                    aff_couple_pignon_5.Visible = False
                                Case 2
                                    aff_Z2_5.Visible = False
                                    aff_rapport_5.Visible = False
                                    aff_vitesse_roue_5.Visible = False
                                    aff_couple_roue_5.Visible = False
                            End Select
                            Panel_5.Visible = False

                        Case 6
                            ' A rack in stage 6 still runs this block when nb_etage is below 6, so
                            ' its fields are hidden inside a box that is already hidden.
                            Select Case element_moteur_(i)
                                Case 1
                                    aff_Z1_6.Visible = False
                                    aff_rapport_6.Visible = False
                                    aff_vitesse_pignon_6.Visible = False
                                    aff_couple_pignon_6.Visible = False
                                Case 2
                                    aff_Z2_6.Visible = False
                                    aff_rapport_6.Visible = False
                                    aff_vitesse_roue_6.Visible = False
                                    aff_couple_roue_6.Visible = False
                            End Select
                            Panel_6.Visible = False

                    End Select

                ' For a planetary stage, Panel_i is shown and three of its four role labels are
                ' filled. Member 1 always goes to label x1, member 2 to label x4 and member 3 to
                ' label x3. Label x2 is cleared in every combination. The member numbered in
                ' element_moteur_epi gets texte_objets(1902). The member in element_fixe_epi gets
                ' texte_objets(1904). The remaining member gets texte_objets(1903). For example,
                ' fixe = 1 and moteur = 3 give label 11 = 1904, label 13 = 1902 and label 14 =
                ' 1903.
                Case "epicycloidal"
                    ' Panel_i is set visible before the table is consulted, so it shows even when
                    ' element_fixe_epi and element_moteur_epi fall outside the table.
                    Select Case i

                        Case 1
                            Panel_1.Visible = True
                            ' The table covers only the six combinations where both numbers are in
                            ' 1 to 3 and differ. If element_fixe_epi equals element_moteur_epi, or
                            ' either lies outside 1 to 3, no branch matches. The four labels then
                            ' keep the texts they had from a previous call or from
                            ' affichage_texte, and the colour step below colours them by those old
                            ' texts.
                            Select Case element_fixe_epi(i)
                                ' Member 1 in element_fixe_epi sits on label 11, so both sub-cases
                                ' give label 11 texte_objets(1904).
                                Case 1
                                    Select Case element_moteur_epi(i)
                                        ' With fixe = 1 and moteur = 2, member 2 gives label 14
                                        ' texte_objets(1902) and the leftover member 3 gives label
                                        ' 13 texte_objets(1903). Labels 11, 13 and 14 then colour
                                        ' black, blue and red.
                                        Case 2
                                            ' This method reads texte_objets only at 1902, 1903
                                            ' and 1904, in every stage table and colour block
                                            ' alike, so the array must reach index 1904.
                                            aff_entree_sortie_11.Text = texte_objets(1904)
                                            ' Label x2 is emptied for every planetary stage. An
                                            ' empty text matches none of the colour cases below,
                                            ' so its ForeColor is left unchanged.
                                            aff_entree_sortie_12.Text = ""
                                            aff_entree_sortie_13.Text = texte_objets(1903)
                                            aff_entree_sortie_14.Text = texte_objets(1902)
                                        ' This combination colours label 11 black, label 13 red
                                        ' and label 14 blue once the colour step runs.
                                        Case 3
                                            aff_entree_sortie_11.Text = texte_objets(1904)
                                            aff_entree_sortie_12.Text = ""
                                            aff_entree_sortie_13.Text = texte_objets(1902)
                                            aff_entree_sortie_14.Text = texte_objets(1903)
                                    End Select
                                ' Member 2 in element_fixe_epi maps to label 14, so both sub-cases
                                ' put texte_objets(1904) on label 14.
                                Case 2
                                    Select Case element_moteur_epi(i)
                                        ' With fixe = 2 and moteur = 1, label 11 gets 1902 and is
                                        ' drawn red, label 13 gets 1903 and turns blue, and label
                                        ' 14 gets 1904 and turns black.
                                        Case 1
                                            aff_entree_sortie_11.Text = texte_objets(1902)
                                            aff_entree_sortie_12.Text = ""
                                            aff_entree_sortie_13.Text = texte_objets(1903)
                                            aff_entree_sortie_14.Text = texte_objets(1904)
                                        ' With fixe = 2 and moteur = 3, label 11 is blue with
                                        ' 1903, label 13 is red with 1902 and label 14 is black
                                        ' with 1904.
                                        Case 3
                                            aff_entree_sortie_11.Text = texte_objets(1903)
                                            aff_entree_sortie_12.Text = ""
                                            aff_entree_sortie_13.Text = texte_objets(1902)
                                            aff_entree_sortie_14.Text = texte_objets(1904)
                                    End Select
                                ' Member 3 in element_fixe_epi maps to label 13, so
                                ' texte_objets(1904) lands there in both sub-cases.
                                Case 3
                                    Select Case element_moteur_epi(i)
                                        ' With fixe = 3 and moteur = 1, label 11 turns red, label
                                        ' 13 black and label 14 blue.
                                        Case 1
                                            aff_entree_sortie_11.Text = texte_objets(1902)
                                            aff_entree_sortie_12.Text = ""
                                            aff_entree_sortie_13.Text = texte_objets(1904)
                                            aff_entree_sortie_14.Text = texte_objets(1903)
                                        ' With fixe = 3 and moteur = 2, label 11 takes the
                                        ' leftover 1903 and turns blue, label 13 turns black and
                                        ' label 14 red.
                                        Case 2
                                            aff_entree_sortie_11.Text = texte_objets(1903)
                                            aff_entree_sortie_12.Text = ""
                                            aff_entree_sortie_13.Text = texte_objets(1904)
                                            aff_entree_sortie_14.Text = texte_objets(1902)
                                    End Select
                            End Select

                        ' Stages 2 to 6 repeat the stage 1 table, with the stage number as the
                        ' first digit of each label name. A change to the member-to-label mapping
                        ' or to the text indices must be made in all six blocks. Otherwise stages
                        ' would disagree.
                        Case 2
                            ' Stage 2 is filled even when nb_etage is 1 and its box is hidden. For
                            ' example, element_fixe_epi(2) = 3 with element_moteur_epi(2) = 2
                            ' gives labels 21, 23 and 24 the texts 1903, 1904 and 1902.
                            Panel_2.Visible = True
                            Select Case element_fixe_epi(i)
                                Case 1
                                    Select Case element_moteur_epi(i)
                                        Case 2
                                            aff_entree_sortie_21.Text = texte_objets(1904)
                                            aff_entree_sortie_22.Text = ""
                                            aff_entree_sortie_23.Text = texte_objets(1903)
                                            aff_entree_sortie_24.Text = texte_objets(1902)
                                        Case 3
                                            aff_entree_sortie_21.Text = texte_objets(1904)
                                            aff_entree_sortie_22.Text = ""
                                            aff_entree_sortie_23.Text = texte_objets(1902)
                                            aff_entree_sortie_24.Text = texte_objets(1903)
                                    End Select
                                ' Here label 24 holds 1904 in both sub-cases, so on stage 2 it is
                                ' drawn black whenever member 2 is the one in element_fixe_epi.
                                Case 2
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_21.Text = texte_objets(1902)
                                            aff_entree_sortie_22.Text = ""
                                            aff_entree_sortie_23.Text = texte_objets(1903)
                                            aff_entree_sortie_24.Text = texte_objets(1904)
                                        Case 3
                                            aff_entree_sortie_21.Text = texte_objets(1903)
                                            aff_entree_sortie_22.Text = ""
                                            aff_entree_sortie_23.Text = texte_objets(1902)
                                            aff_entree_sortie_24.Text = texte_objets(1904)
                                    End Select
                                Case 3
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_21.Text = texte_objets(1902)
                                            aff_entree_sortie_22.Text = ""
                                            aff_entree_sortie_23.Text = texte_objets(1904)
                                            aff_entree_sortie_24.Text = texte_objets(1903)
                                        Case 2
                                            aff_entree_sortie_21.Text = texte_objets(1903)
                                            aff_entree_sortie_22.Text = ""
                                            aff_entree_sortie_23.Text = texte_objets(1904)
                                            aff_entree_sortie_24.Text = texte_objets(1902)
                                    End Select
                            End Select

                        Case 3
                            ' As a stage 3 example, element_fixe_epi(3) = 2 and
                            ' element_moteur_epi(3) = 3 put 1903 on label 31, 1902 on label 33 and
                            ' 1904 on label 34. The colour step turns these blue, red and black.
                            Panel_3.Visible = True
                            Select Case element_fixe_epi(i)
                                Case 1
                                    Select Case element_moteur_epi(i)
                                        Case 2
                                            aff_entree_sortie_31.Text = texte_objets(1904)
                                            aff_entree_sortie_32.Text = ""
                                            aff_entree_sortie_33.Text = texte_objets(1903)
                                            aff_entree_sortie_34.Text = texte_objets(1902)
                                        Case 3
                                            aff_entree_sortie_31.Text = texte_objets(1904)
                                            aff_entree_sortie_32.Text = ""
                                            aff_entree_sortie_33.Text = texte_objets(1902)
                                            aff_entree_sortie_34.Text = texte_objets(1903)
                                    End Select
                                Case 2
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_31.Text = texte_objets(1902)
                                            aff_entree_sortie_32.Text = ""
                                            aff_entree_sortie_33.Text = texte_objets(1903)
                                            aff_entree_sortie_34.Text = texte_objets(1904)
                                        Case 3
                                            aff_entree_sortie_31.Text = texte_objets(1903)
                                            aff_entree_sortie_32.Text = ""
                                            aff_entree_sortie_33.Text = texte_objets(1902)
                                            aff_entree_sortie_34.Text = texte_objets(1904)
                                    End Select
                                Case 3
                                    ' For stage 3 with member 3 in element_fixe_epi, label 33 gets
                                    ' 1904 in both sub-cases, and element_moteur_epi(3) decides
                                    ' whether label 31 or label 34 turns red.
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_31.Text = texte_objets(1902)
                                            aff_entree_sortie_32.Text = ""
                                            aff_entree_sortie_33.Text = texte_objets(1904)
                                            aff_entree_sortie_34.Text = texte_objets(1903)
                                        Case 2
                                            aff_entree_sortie_31.Text = texte_objets(1903)
                                            aff_entree_sortie_32.Text = ""
                                            aff_entree_sortie_33.Text = texte_objets(1904)
                                            aff_entree_sortie_34.Text = texte_objets(1902)
                                    End Select
                            End Select

                        Case 4
                            ' As a stage 4 example, element_fixe_epi(4) = 1 and
                            ' element_moteur_epi(4) = 3 give labels 41, 43 and 44 the texts 1904,
                            ' 1902 and 1903.
                            Panel_4.Visible = True
                            Select Case element_fixe_epi(i)
                                Case 1
                                    Select Case element_moteur_epi(i)
                                        Case 2
                                            aff_entree_sortie_41.Text = texte_objets(1904)
                                            aff_entree_sortie_42.Text = ""
                                            aff_entree_sortie_43.Text = texte_objets(1903)
                                            aff_entree_sortie_44.Text = texte_objets(1902)
                                        Case 3
                                            aff_entree_sortie_41.Text = texte_objets(1904)
                                            aff_entree_sortie_42.Text = ""
                                            aff_entree_sortie_43.Text = texte_objets(1902)
                                            aff_entree_sortie_44.Text = texte_objets(1903)
                                    End Select
                                Case 2
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_41.Text = texte_objets(1902)
                                            aff_entree_sortie_42.Text = ""
                                            aff_entree_sortie_43.Text = texte_objets(1903)
                                            aff_entree_sortie_44.Text = texte_objets(1904)
                                        Case 3
                                            aff_entree_sortie_41.Text = texte_objets(1903)
                                            aff_entree_sortie_42.Text = ""
                                            aff_entree_sortie_43.Text = texte_objets(1902)
                                            aff_entree_sortie_44.Text = texte_objets(1904)
                                    End Select
                                Case 3
                                    ' For stage 4 these two sub-cases differ only in which of
                                    ' labels 41 and 44 gets red and which gets blue. Label 43 is
                                    ' black in both.
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_41.Text = texte_objets(1902)
                                            aff_entree_sortie_42.Text = ""
                                            aff_entree_sortie_43.Text = texte_objets(1904)
                                            aff_entree_sortie_44.Text = texte_objets(1903)
                                        Case 2
                                            aff_entree_sortie_41.Text = texte_objets(1903)
                                            aff_entree_sortie_42.Text = ""
                                            aff_entree_sortie_43.Text = texte_objets(1904)
                                            aff_entree_sortie_44.Text = texte_objets(1902)
                                    End Select
                            End Select


                        Case 5
                            ' As a stage 5 example, element_fixe_epi(5) = 3 and
                            ' element_moteur_epi(5) = 1 give label 51 = 1902, label 53 = 1904 and
                            ' label 54 = 1903.
                            Panel_5.Visible = True
                            Select Case element_fixe_epi(i)
                                Case 1
                                    Select Case element_moteur_epi(i)
                                        Case 2
                                            aff_entree_sortie_51.Text = texte_objets(1904)
                                            aff_entree_sortie_52.Text = ""
                                            aff_entree_sortie_53.Text = texte_objets(1903)
                                            aff_entree_sortie_54.Text = texte_objets(1902)
                                        Case 3
                                            aff_entree_sortie_51.Text = texte_objets(1904)
                                            aff_entree_sortie_52.Text = ""
                                            aff_entree_sortie_53.Text = texte_objets(1902)
                                            aff_entree_sortie_54.Text = texte_objets(1903)
                                    End Select
                                Case 2
                                    ' On stage 5 with member 2 in element_fixe_epi, label 54 is
                                    ' black in both sub-cases, and labels 51 and 53 split red and
                                    ' blue between them.
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_51.Text = texte_objets(1902)
                                            aff_entree_sortie_52.Text = ""
                                            aff_entree_sortie_53.Text = texte_objets(1903)
                                            aff_entree_sortie_54.Text = texte_objets(1904)
                                        Case 3
                                            aff_entree_sortie_51.Text = texte_objets(1903)
                                            aff_entree_sortie_52.Text = ""
                                            aff_entree_sortie_53.Text = texte_objets(1902)
                                            aff_entree_sortie_54.Text = texte_objets(1904)
                                    End Select
                                Case 3
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_51.Text = texte_objets(1902)
                                            aff_entree_sortie_52.Text = ""
                                            aff_entree_sortie_53.Text = texte_objets(1904)
                                            aff_entree_sortie_54.Text = texte_objets(1903)
                                        Case 2
                                            aff_entree_sortie_51.Text = texte_objets(1903)
                                            aff_entree_sortie_52.Text = ""
                                            aff_entree_sortie_53.Text = texte_objets(1904)
                                            aff_entree_sortie_54.Text = texte_objets(1902)
                                    End Select
                            End Select

                        Case 6
                            ' Stage 6 is the last table. For example, element_fixe_epi(6) = 2 and
                            ' element_moteur_epi(6) = 1 give labels 61, 63 and 64 the texts 1902,
                            ' 1903 and 1904.
                            Panel_6.Visible = True
                            Select Case element_fixe_epi(i)
                                Case 1
                                    ' With member 1 in element_fixe_epi for stage 6, label 61 is
                                    ' black in both sub-cases, and labels 63 and 64 take red and
                                    ' blue between them.
                                    Select Case element_moteur_epi(i)
                                        Case 2
                                            aff_entree_sortie_61.Text = texte_objets(1904)
                                            aff_entree_sortie_62.Text = ""
                                            aff_entree_sortie_63.Text = texte_objets(1903)
                                            aff_entree_sortie_64.Text = texte_objets(1902)
                                        Case 3
                                            aff_entree_sortie_61.Text = texte_objets(1904)
                                            aff_entree_sortie_62.Text = ""
                                            aff_entree_sortie_63.Text = texte_objets(1902)
                                            aff_entree_sortie_64.Text = texte_objets(1903)
                                    End Select
                                Case 2
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_61.Text = texte_objets(1902)
                                            aff_entree_sortie_62.Text = ""
                                            aff_entree_sortie_63.Text = texte_objets(1903)
                                            aff_entree_sortie_64.Text = texte_objets(1904)
                                        Case 3
                                            aff_entree_sortie_61.Text = texte_objets(1903)
                                            aff_entree_sortie_62.Text = ""
                                            aff_entree_sortie_63.Text = texte_objets(1902)
                                            aff_entree_sortie_64.Text = texte_objets(1904)
                                    End Select
                                Case 3
                                    Select Case element_moteur_epi(i)
                                        Case 1
                                            aff_entree_sortie_61.Text = texte_objets(1902)
                                            aff_entree_sortie_62.Text = ""
                                            aff_entree_sortie_63.Text = texte_objets(1904)
                                            aff_entree_sortie_64.Text = texte_objets(1903)
                                        Case 2
                                            aff_entree_sortie_61.Text = texte_objets(1903)
                                            aff_entree_sortie_62.Text = ""
                                            aff_entree_sortie_63.Text = texte_objets(1904)
                                            aff_entree_sortie_64.Text = texte_objets(1902)
                                    End Select
                            End Select


                    End Select

            End Select
        Next

        'Couleur si fixe
        Select Case aff_entree_sortie_11.Text

            ' Colour is chosen by comparing the label's current text with the three texte_objets
            ' entries, so this must run after all label texts are set above. Texte_objets(1902)
            ' gives red, 1903 gives blue and 1904 gives black. A text matching none of them keeps
            ' its previous ForeColor. Examples are the empty x2 label and any old text left on a
            ' non-planetary stage. If two of the three entries held the same text, the first
            ' matching Case wins, and two roles would share one colour. Under the default binary
            ' string comparison only an exact, case-sensitive match counts.
            Case texte_objets(1902)
                ' texte_objets(1902) is the text the tables give the member in element_moteur_epi,
                ' so that member's label is drawn red.
                aff_entree_sortie_11.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                ' texte_objets(1903) goes to the member named by neither element_fixe_epi nor
                ' element_moteur_epi, so that label is drawn blue.
                aff_entree_sortie_11.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                ' texte_objets(1904) goes to the member in element_fixe_epi, so that label is
                ' drawn black.
                aff_entree_sortie_11.ForeColor = System.Drawing.Color.Black

        End Select

        ' Planetary stages always clear this label, so it is recoloured only if other code writes
        ' one of the three role texts into it.
        Select Case aff_entree_sortie_12.Text

            ' Case expressions are evaluated each time the Select runs, so texte_objets is read
            ' afresh for every label and picks up any change made to it before this call.
            Case texte_objets(1902)
                aff_entree_sortie_12.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_12.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_12.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 13 carries member 3. For a planetary stage 1 with a valid combination, it turns
        ' black when element_fixe_epi(1) = 3, red when element_moteur_epi(1) = 3, and blue
        ' otherwise.
        Select Case aff_entree_sortie_13.Text

            Case texte_objets(1902)
                aff_entree_sortie_13.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_13.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_13.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 14 carries member 2, so it is black with element_fixe_epi(1) = 2, red with
        ' element_moteur_epi(1) = 2, and blue for the other valid combinations.
        Select Case aff_entree_sortie_14.Text

            Case texte_objets(1902)
                aff_entree_sortie_14.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_14.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_14.ForeColor = System.Drawing.Color.Black

        End Select

        ' The colour blocks run for all 24 labels, whether or not the stage is shown or planetary,
        ' since colour follows only the text. The three cases in each block must stay in step with
        ' the three texts assigned in the planetary table. A role text added there without a case
        ' here would keep its old colour.
        Select Case aff_entree_sortie_21.Text

            ' For a stage 2 of type "exter" or "cremaillere", labels 21 to 24 get no text from
            ' this method, so their colour depends only on the text they already hold.
            Case texte_objets(1902)
                aff_entree_sortie_21.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_21.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_21.ForeColor = System.Drawing.Color.Black

        End Select

        Select Case aff_entree_sortie_22.Text

            Case texte_objets(1902)
                aff_entree_sortie_22.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_22.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_22.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 23 carries member 3 of stage 2. With element_fixe_epi(2) = 1 and
        ' element_moteur_epi(2) = 2 it holds 1903 and turns blue.
        Select Case aff_entree_sortie_23.Text

            Case texte_objets(1902)
                aff_entree_sortie_23.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_23.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_23.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 24 carries member 2 of stage 2, so element_moteur_epi(2) = 2 makes it red and
        ' element_fixe_epi(2) = 2 makes it black.
        Select Case aff_entree_sortie_24.Text

            Case texte_objets(1902)
                aff_entree_sortie_24.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_24.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_24.ForeColor = System.Drawing.Color.Black

        End Select

        ' Stage 3 labels are coloured even when nb_etage is 2 and they sit in a hidden box, so
        ' their colour is already set if a later call shows them.
        Select Case aff_entree_sortie_31.Text

            Case texte_objets(1902)
                aff_entree_sortie_31.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_31.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_31.ForeColor = System.Drawing.Color.Black

        End Select

        Select Case aff_entree_sortie_32.Text

            Case texte_objets(1902)
                aff_entree_sortie_32.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_32.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_32.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 33 turns black whenever element_fixe_epi(3) = 3 with a valid driver, because the
        ' table writes 1904 there in both sub-cases.
        Select Case aff_entree_sortie_33.Text

            Case texte_objets(1902)
                aff_entree_sortie_33.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_33.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_33.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 34 carries member 2 of stage 3. With element_fixe_epi(3) = 1 and
        ' element_moteur_epi(3) = 3 it holds 1903 and turns blue.
        Select Case aff_entree_sortie_34.Text

            Case texte_objets(1902)
                aff_entree_sortie_34.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_34.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_34.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 41 carries member 1 of stage 4. element_moteur_epi(4) = 1 makes it red, and
        ' element_fixe_epi(4) = 1 makes it black.
        Select Case aff_entree_sortie_41.Text

            Case texte_objets(1902)
                aff_entree_sortie_41.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_41.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_41.ForeColor = System.Drawing.Color.Black

        End Select

        Select Case aff_entree_sortie_42.Text

            Case texte_objets(1902)
                aff_entree_sortie_42.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_42.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_42.ForeColor = System.Drawing.Color.Black

        End Select

        ' For label 43, element_fixe_epi(4) = 2 with element_moteur_epi(4) = 1 writes 1903 here,
        ' which selects blue.
        Select Case aff_entree_sortie_43.Text

            Case texte_objets(1902)
                aff_entree_sortie_43.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_43.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_43.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 44 turns red for element_moteur_epi(4) = 2 and black for element_fixe_epi(4) = 2.
        Select Case aff_entree_sortie_44.Text

            Case texte_objets(1902)
                aff_entree_sortie_44.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_44.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_44.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 51 with element_fixe_epi(5) = 3 and element_moteur_epi(5) = 2 holds 1903 and is
        ' drawn blue.
        Select Case aff_entree_sortie_51.Text

            Case texte_objets(1902)
                aff_entree_sortie_51.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_51.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_51.ForeColor = System.Drawing.Color.Black

        End Select

        Select Case aff_entree_sortie_52.Text

            Case texte_objets(1902)
                aff_entree_sortie_52.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_52.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_52.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 53 with element_fixe_epi(5) = 1 and element_moteur_epi(5) = 3 holds 1902 and is
        ' drawn red.
        Select Case aff_entree_sortie_53.Text

            Case texte_objets(1902)
                aff_entree_sortie_53.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_53.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_53.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 54 with element_fixe_epi(5) = 2 holds 1904 in both sub-cases and is drawn black.
        Select Case aff_entree_sortie_54.Text

            Case texte_objets(1902)
                aff_entree_sortie_54.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_54.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_54.ForeColor = System.Drawing.Color.Black

        End Select

        ' Stage 6 labels are coloured last. Label 61 with element_fixe_epi(6) = 2 and
        ' element_moteur_epi(6) = 3 holds 1903 and turns blue.
        Select Case aff_entree_sortie_61.Text

            Case texte_objets(1902)
                aff_entree_sortie_61.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_61.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_61.ForeColor = System.Drawing.Color.Black

        End Select

        Select Case aff_entree_sortie_62.Text

            Case texte_objets(1902)
                aff_entree_sortie_62.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_62.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_62.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 63 with element_fixe_epi(6) = 3 holds 1904 and turns black whichever valid driver
        ' is chosen.
        Select Case aff_entree_sortie_63.Text

            Case texte_objets(1902)
                aff_entree_sortie_63.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_63.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_63.ForeColor = System.Drawing.Color.Black

        End Select

        ' Label 64 is the last label coloured. With element_moteur_epi(6) = 2 it holds 1902 and
        ' turns red, and no further step follows in the method.
        Select Case aff_entree_sortie_64.Text

            Case texte_objets(1902)
                aff_entree_sortie_64.ForeColor = System.Drawing.Color.Red

            Case texte_objets(1903)
                aff_entree_sortie_64.ForeColor = System.Drawing.Color.Blue

            Case texte_objets(1904)
                aff_entree_sortie_64.ForeColor = System.Drawing.Color.Black

        End Select

    End Sub

End Class
