' Recomputes a gear reduction of up to six stages whenever one of its input controls changes. It
' reads every entry into shared class fields, runs one of two calculation routines and writes the
' results back to the form. RadioButton1 picks the path: unchecked, aff_rts, aff_a*s, aff_r*_P100
' and aff_C1_1 feed calcul_reduction_svt_CdC; checked, the tooth counts Z1_* and Z2_* feed
' calcul_reduction_svt_NbDents. Both routines work on the same fields, so all reads must finish
' before the call and the display must follow it. The display then formats every computed field
' and, last, fills only the boxes the chosen path did not read.
Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles TextChanged on the efficiency and tooth-count boxes, and ValueChanged and Click on
    ''' the aff_m*s, aff_a*s and aff_rts controls, so any edit or click there reruns the whole
    ''' calculation. aff_couple_entree, aff_vitesse_entree and aff_C1_1 are read but not listed, so
    ''' editing them alone triggers nothing.
    ''' </summary>
    Private Sub Calculs_reduction(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                                         aff_rendement_1.TextChanged, aff_rendement_2.TextChanged, aff_rendement_3.TextChanged, aff_rendement_4.TextChanged, aff_rendement_5.TextChanged, aff_rendement_6.TextChanged, _
                                                                                      aff_m1s.ValueChanged, aff_m2s.ValueChanged, aff_m3s.ValueChanged, aff_m4s.ValueChanged, _
                                                                                      aff_m5s.ValueChanged, aff_m6s.ValueChanged, aff_a1s.ValueChanged, aff_a2s.ValueChanged, _
                                                                                      aff_a3s.ValueChanged, aff_a4s.ValueChanged, aff_a5s.ValueChanged, aff_a6s.ValueChanged, _
                                                                                      aff_Z1_1.TextChanged, aff_Z1_2.TextChanged, aff_Z1_3.TextChanged, aff_Z1_4.TextChanged, _
                                                                                      aff_Z1_5.TextChanged, aff_Z1_6.TextChanged, _
                                                                                      aff_Z2_1.TextChanged, aff_Z2_2.TextChanged, aff_Z2_3.TextChanged, aff_Z2_4.TextChanged, _
                                                                                      aff_Z2_5.TextChanged, aff_Z2_6.TextChanged, aff_rts.ValueChanged, _
                                                                                      aff_rts.Click, aff_a1s.Click, aff_a2s.Click, aff_a3s.Click, aff_a4s.Click, aff_a5s.Click, aff_a6s.Click, _
                                                                                      aff_m1s.Click, aff_m2s.Click, aff_m3s.Click, aff_m4s.Click, aff_m5s.Click, aff_m6s.Click

        ' Holds True and is never reassigned, so each Case dernier_champ_tournant branch below is
        ' the branch taken when RadioButton1 is checked.
        Dim dernier_champ_tournant As Boolean = True
        ' Values read before the Select are used by both paths; each is parsed by F_ContValNum
        ' together with the control it came from.
        m1s = F_ContValNum(aff_m1s.Text, aff_m1s)
        m2s = F_ContValNum(aff_m2s.Text, aff_m2s)
        m3s = F_ContValNum(aff_m3s.Text, aff_m3s)
        m4s = F_ContValNum(aff_m4s.Text, aff_m4s)
        m5s = F_ContValNum(aff_m5s.Text, aff_m5s)
        m6s = F_ContValNum(aff_m6s.Text, aff_m6s)
        couple_entree = F_ContValNum(aff_couple_entree.Text, aff_couple_entree)
        vitesse_entree = F_ContValNum(aff_vitesse_entree.Text, aff_vitesse_entree)
        ' C1_1 and w1_1 seed stage 1 from the overall input torque and speed. The unchecked path
        ' replaces C1_1 with aff_C1_1, so the aff_couple_entree value is discarded and later
        ' overwritten: with 10 in aff_couple_entree and 12.5 in aff_C1_1, both boxes end up
        ' showing 12.50.
        C1_1 = couple_entree
        w1_1 = vitesse_entree
        rendement1s = F_ContValNum(aff_rendement_1.Text, aff_rendement_1)
        rendement2s = F_ContValNum(aff_rendement_2.Text, aff_rendement_2)
        rendement3s = F_ContValNum(aff_rendement_3.Text, aff_rendement_3)
        rendement4s = F_ContValNum(aff_rendement_4.Text, aff_rendement_4)
        rendement5s = F_ContValNum(aff_rendement_5.Text, aff_rendement_5)
        rendement6s = F_ContValNum(aff_rendement_6.Text, aff_rendement_6)

        With Me
            ' Only the chosen branch refreshes its own inputs, so the fields of the other branch
            ' keep whatever an earlier pass left in them.
            Select Case .RadioButton1.Checked
                Case False
                    rts = F_ContValNum(aff_rts.Text, aff_rts)
                    a1s = F_ContValNum(aff_a1s.Text, aff_a1s)
                    a2s = F_ContValNum(aff_a2s.Text, aff_a2s)
                    a3s = F_ContValNum(aff_a3s.Text, aff_a3s)
                    a4s = F_ContValNum(aff_a4s.Text, aff_a4s)
                    a5s = F_ContValNum(aff_a5s.Text, aff_a5s)
                    a6s = F_ContValNum(aff_a6s.Text, aff_a6s)
                    r1_P100 = F_ContValNum(aff_r1_P100.Value, aff_r1_P100)
                    r2_P100 = F_ContValNum(aff_r2_P100.Value, aff_r2_P100)
                    r3_P100 = F_ContValNum(aff_r3_P100.Value, aff_r3_P100)
                    r4_P100 = F_ContValNum(aff_r4_P100.Value, aff_r4_P100)
                    r5_P100 = F_ContValNum(aff_r5_P100.Value, aff_r5_P100)
                    r6_P100 = F_ContValNum(aff_r6_P100.Value, aff_r6_P100)
                    C1_1 = F_ContValNum(aff_C1_1.Text, aff_C1_1)
                    ' r1s to r6s are class fields that outlive each call; they are cleared here so
                    ' calcul_reduction_svt_CdC sees zero rather than values from an earlier pass.
                    r1s = 0
                    r2s = 0
                    r3s = 0
                    r4s = 0
                    r5s = 0
                    r6s = 0
                    calcul_reduction_svt_CdC()
                Case dernier_champ_tournant
                    Z1_1 = F_ContValNum(aff_Z1_1.Text, aff_Z1_1)
                    Z2_1 = F_ContValNum(aff_Z2_1.Text, aff_Z2_1)
                    Z1_2 = F_ContValNum(aff_Z1_2.Text, aff_Z1_2)
                    Z2_2 = F_ContValNum(aff_Z2_2.Text, aff_Z2_2)
                    Z1_3 = F_ContValNum(aff_Z1_3.Text, aff_Z1_3)
                    Z2_3 = F_ContValNum(aff_Z2_3.Text, aff_Z2_3)
                    Z1_4 = F_ContValNum(aff_Z1_4.Text, aff_Z1_4)
                    Z2_4 = F_ContValNum(aff_Z2_4.Text, aff_Z2_4)
                    Z1_5 = F_ContValNum(aff_Z1_5.Text, aff_Z1_5)
                    Z2_5 = F_ContValNum(aff_Z2_5.Text, aff_Z2_5)
                    Z1_6 = F_ContValNum(aff_Z1_6.Text, aff_Z1_6)
                    Z2_6 = F_ContValNum(aff_Z2_6.Text, aff_Z2_6)
                    ' Only the Z1_* counts are raised to at least 1, so a blank, 0 or negative
                    ' entry such as -3 becomes 1 before calcul_reduction_svt_NbDents runs; the
                    ' Z2_* counts pass through as entered.
                    If Z1_1 <= 0 Then
                        Z1_1 = 1
                    End If
                    If Z1_2 <= 0 Then
                        Z1_2 = 1
                    End If
                    If Z1_3 <= 0 Then
                        Z1_3 = 1
                    End If
                    If Z1_4 <= 0 Then
                        Z1_4 = 1
                    End If
                    If Z1_5 <= 0 Then
                        Z1_5 = 1
                    End If
                    If Z1_6 <= 0 Then
                        Z1_6 = 1
                    End If

                    calcul_reduction_svt_NbDents()
            End Select
            ' Every result field from here on is shown with two decimals, so an rto of 3.14159
            ' appears as 3.14; the values are whatever the routine that just ran left in the
            ' shared fields.
            .aff_rto.Text = Format(rto, "0.00")
            .aff_r1o.Text = Format(r1o, "0.00")
            .aff_r2o.Text = Format(r2o, "0.00")
            .aff_r3o.Text = Format(r3o, "0.00")
            .aff_r4o.Text = Format(r4o, "0.00")
            .aff_r5o.Text = Format(r5o, "0.00")
            .aff_r6o.Text = Format(r6o, "0.00")
            .aff_a1o.Text = Format(a1o, "0.00")
            .aff_a2o.Text = Format(a2o, "0.00")
            .aff_a3o.Text = Format(a3o, "0.00")
            .aff_a4o.Text = Format(a4o, "0.00")
            .aff_a5o.Text = Format(a5o, "0.00")
            .aff_a6o.Text = Format(a6o, "0.00")
            .aff_d_prim1_1.Text = Format(d_prim1_1, "0.00")
            .aff_d_prim2_1.Text = Format(d_prim2_1, "0.00")
            .aff_d_prim1_2.Text = Format(d_prim1_2, "0.00")
            .aff_d_prim2_2.Text = Format(d_prim2_2, "0.00")
            .aff_d_prim1_3.Text = Format(d_prim1_3, "0.00")
            .aff_d_prim2_3.Text = Format(d_prim2_3, "0.00")
            .aff_d_prim1_4.Text = Format(d_prim1_4, "0.00")
            .aff_d_prim2_4.Text = Format(d_prim2_4, "0.00")
            .aff_d_prim1_5.Text = Format(d_prim1_5, "0.00")
            .aff_d_prim2_5.Text = Format(d_prim2_5, "0.00")
            .aff_d_prim1_6.Text = Format(d_prim1_6, "0.00")
            .aff_d_prim2_6.Text = Format(d_prim2_6, "0.00")
            .aff_d_tete1_1.Text = Format(d_tete1_1, "0.00")
            .aff_d_tete2_1.Text = Format(d_tete2_1, "0.00")
            .aff_d_tete1_2.Text = Format(d_tete1_2, "0.00")
            .aff_d_tete2_2.Text = Format(d_tete2_2, "0.00")
            .aff_d_tete1_3.Text = Format(d_tete1_3, "0.00")
            .aff_d_tete2_3.Text = Format(d_tete2_3, "0.00")
            .aff_d_tete1_4.Text = Format(d_tete1_4, "0.00")
            .aff_d_tete2_4.Text = Format(d_tete2_4, "0.00")
            .aff_d_tete1_5.Text = Format(d_tete1_5, "0.00")
            .aff_d_tete2_5.Text = Format(d_tete2_5, "0.00")
            .aff_d_tete1_6.Text = Format(d_tete1_6, "0.00")
            .aff_d_tete2_6.Text = Format(d_tete2_6, "0.00")
            ' Per-stage torques and speeds show one decimal, e.g. 1450 shows as "1450.0", except
            ' aff_C1_1, which ratio mode reads back. It and the overall input and output boxes use two.
            .aff_C1_1.Text = Format(C1_1, "0.00")
            .aff_C2_1.Text = Format(C2_1, "0.0")
            .aff_C1_2.Text = Format(C1_2, "0.0")
            .aff_C2_2.Text = Format(C2_2, "0.0")
            .aff_C1_3.Text = Format(C1_3, "0.0")
            .aff_C2_3.Text = Format(C2_3, "0.0")
            .aff_C1_4.Text = Format(C1_4, "0.0")
            .aff_C2_4.Text = Format(C2_4, "0.0")
            .aff_C1_5.Text = Format(C1_5, "0.0")
            .aff_C2_5.Text = Format(C2_5, "0.0")
            .aff_C1_6.Text = Format(C1_6, "0.0")
            .aff_C2_6.Text = Format(C2_6, "0.0")
            .aff_couple_entree.Text = Format(C1_1, "0.00")
            .aff_couple_sortie.Text = Format(couple_sortie, "0.00")
            .aff_w1_1.Text = Format(w1_1, "0.0")
            .aff_w2_1.Text = Format(w2_1, "0.0")
            .aff_w1_2.Text = Format(w1_2, "0.0")
            .aff_w2_2.Text = Format(w2_2, "0.0")
            .aff_w1_3.Text = Format(w1_3, "0.0")
            .aff_w2_3.Text = Format(w2_3, "0.0")
            .aff_w1_4.Text = Format(w1_4, "0.0")
            .aff_w2_4.Text = Format(w2_4, "0.0")
            .aff_w1_5.Text = Format(w1_5, "0.0")
            .aff_w2_5.Text = Format(w2_5, "0.0")
            .aff_w1_6.Text = Format(w1_6, "0.0")
            .aff_w2_6.Text = Format(w2_6, "0.0")
            .aff_vitesse_entree.Text = Format(w1_1, "0.00")
            .aff_vitesse_sortie.Text = Format(vitesse_sortie, "0.00")
            .aff_rendement_global.Text = Format(rendement_global, "0.00")
            ' The second Select writes back what the chosen path did not read: unchecked, the Z
            ' boxes receive the tooth counts; checked, the aff_r*_P100_2 boxes show the r*_P100
            ' figures.
            Select Case .RadioButton1.Checked
                Case False
                    ' Z values go through CStr with no format, so 17 shows as 17. These boxes are
                    ' in the Handles list, so any assignment that changes their text raises
                    ' TextChanged and runs this handler again with the same RadioButton1 state.
                    .aff_Z1_1.Text = CStr(Z1_1)
                    .aff_Z2_1.Text = CStr(Z2_1)
                    .aff_Z1_2.Text = CStr(Z1_2)
                    .aff_Z2_2.Text = CStr(Z2_2)
                    .aff_Z1_3.Text = CStr(Z1_3)
                    .aff_Z2_3.Text = CStr(Z2_3)
                    .aff_Z1_4.Text = CStr(Z1_4)
                    .aff_Z2_4.Text = CStr(Z2_4)
                    .aff_Z1_5.Text = CStr(Z1_5)
                    .aff_Z2_5.Text = CStr(Z2_5)
                    .aff_Z1_6.Text = CStr(Z1_6)
                    .aff_Z2_6.Text = CStr(Z2_6)
                Case dernier_champ_tournant
                    ' One decimal here, so 98.76 shows as 98.8; these _2 boxes are not in the
                    ' Handles list, so writing them does not re-enter the handler, and the r*_P100
                    ' fields show as they stand after calcul_reduction_svt_NbDents.
                    .aff_r1_P100_2.Text = Format(r1_P100, "0.0")
                    .aff_r2_P100_2.Text = Format(r2_P100, "0.0")
                    .aff_r3_P100_2.Text = Format(r3_P100, "0.0")
                    .aff_r4_P100_2.Text = Format(r4_P100, "0.0")
                    .aff_r5_P100_2.Text = Format(r5_P100, "0.0")
                    .aff_r6_P100_2.Text = Format(r6_P100, "0.0")
            End Select
        End With
    End Sub
End Class
