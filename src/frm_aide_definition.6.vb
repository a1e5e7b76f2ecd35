' Computes, for a gear train of one to six stages, each stage's ratio from its tooth counts, the
' overall ratio, a center distance per stage picked by a drop-down's current text, torques and
' speeds passed from shaft to shaft, each stage's share of the overall ratio, pitch and tip
' diameters, and the overall efficiency. All inputs and results are form-level fields, so tooth
' counts, modules, input torque and speed, and stage efficiencies must be set before the call and
' results read after it. The stage count in NumericUpDown1 decides which stages count toward the
' ratio and the efficiency. Unused stages get ratio 1.
Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order. Ratios come first because torques, speeds and shares all
    ''' read r1o to r6o and rto. The diameter overrides must come after the pitch diameters and
    ''' before the tip diameters.
    ''' </summary>
    Public Sub calcul_reduction_svt_NbDents()

        ' Any runtime error skips to the next statement, so a failing step leaves its target field
        ' at its previous value while the rest still runs.
        On Error Resume Next
        ' Nothing is computed while the form is still being set up, when fields and controls may
        ' not yet hold usable values.
        If IsInitializing Then Exit Sub

        ' Only the stages selected by the count use their ratio Z2/Z1. The rest are set to 1 so
        ' they leave the product unchanged. Text other than "1" to "6" matches no case and keeps
        ' the previous ratios. Example: Z1_1=20, Z2_1=40 gives r1o=2.
        Select Case NumericUpDown1.Text
            Case "1"
                r1o = (Z2_1 / Z1_1)
                r2o = 1
                r3o = 1
                r4o = 1
                r5o = 1
                r6o = 1
            Case "2"
                r1o = (Z2_1 / Z1_1)
                r2o = (Z2_2 / Z1_2)
                r3o = 1
                r4o = 1
                r5o = 1
                r6o = 1

            Case "3"
                r1o = (Z2_1 / Z1_1)
                r2o = (Z2_2 / Z1_2)
                r3o = (Z2_3 / Z1_3)
                r4o = 1
                r5o = 1
                r6o = 1
            Case "4"

                r1o = (Z2_1 / Z1_1)
                r2o = (Z2_2 / Z1_2)
                r3o = (Z2_3 / Z1_3)
                r4o = (Z2_4 / Z1_4)
                r5o = 1
                r6o = 1
            Case "5"
                r1o = (Z2_1 / Z1_1)
                r2o = (Z2_2 / Z1_2)
                r3o = (Z2_3 / Z1_3)
                r4o = (Z2_4 / Z1_4)
                r5o = (Z2_5 / Z1_5)
                r6o = 1
            Case "6"
                r1o = (Z2_1 / Z1_1)
                r2o = (Z2_2 / Z1_2)
                r3o = (Z2_3 / Z1_3)
                r4o = (Z2_4 / Z1_4)
                r5o = (Z2_5 / Z1_5)
                r6o = (Z2_6 / Z1_6)
        End Select

        'calcule du rapport total
        rto = r1o * r2o * r3o * r4o * r5o * r6o

        'calcule de l'entraxe de la roue dentée1
        If ToolStripDropDownButton100.Text = ToolStripMenuItem101.Text Then
            ' The drop-down's displayed text is compared with each menu item's text to choose a
            ' formula, and if none match, a1o keeps its previous value. Example with m1s=2,
            ' Z1_1=20, Z2_1=40: items 101 and 105 give 2*30=60, 102 gives 2*10=20, 103 gives
            ' 40+5=45, 104 gives 0 and 106 gives 40+10=50.
            a1o = m1s * ((Z1_1 + Z2_1) / 2)
        End If
        If ToolStripDropDownButton100.Text = ToolStripMenuItem102.Text Then
            a1o = m1s * ((Z2_1 - Z1_1) / 2)
        End If
        If ToolStripDropDownButton100.Text = ToolStripMenuItem103.Text Then
            a1o = (m1s * (Z2_1 / 2)) + 5
        End If
        If ToolStripDropDownButton100.Text = ToolStripMenuItem104.Text Then
            a1o = 0
        End If
        If ToolStripDropDownButton100.Text = ToolStripMenuItem105.Text Then
            a1o = m1s * ((Z1_1 + Z2_1) / 2)
        End If
        If ToolStripDropDownButton100.Text = ToolStripMenuItem106.Text Then
            a1o = (m1s * (Z2_1 / 2)) + 10
        End If
        'calcule de l'entraxe de la roue dentée2
        If ToolStripDropDownButton200.Text = ToolStripMenuItem201.Text Then
            ' Stages two to six repeat the stage-one choice, each with its own drop-down, menu
            ' items, module and tooth counts.
            a2o = m2s * ((Z1_2 + Z2_2) / 2)
        End If
        If ToolStripDropDownButton200.Text = ToolStripMenuItem202.Text Then
            a2o = m2s * ((Z2_2 - Z1_2) / 2)
        End If
        If ToolStripDropDownButton200.Text = ToolStripMenuItem203.Text Then
            a2o = (m2s * (Z2_2 / 2)) + 5
        End If
        If ToolStripDropDownButton200.Text = ToolStripMenuItem204.Text Then
            a2o = 0
        End If
        If ToolStripDropDownButton200.Text = ToolStripMenuItem205.Text Then
            a2o = m2s * ((Z1_2 + Z2_2) / 2)
        End If
        If ToolStripDropDownButton200.Text = ToolStripMenuItem206.Text Then
            a2o = (m2s * (Z2_2 / 2)) + 10
        End If
        'calcule de l'entraxe de la roue dentée3
        If ToolStripDropDownButton300.Text = ToolStripMenuItem301.Text Then
            a3o = m3s * ((Z1_3 + Z2_3) / 2)
        End If
        If ToolStripDropDownButton300.Text = ToolStripMenuItem302.Text Then
            a3o = m3s * ((Z2_3 - Z1_3) / 2)
        End If
        If ToolStripDropDownButton300.Text = ToolStripMenuItem303.Text Then
            a3o = (m3s * (Z2_3 / 2)) + 5
        End If
        If ToolStripDropDownButton300.Text = ToolStripMenuItem304.Text Then
            a3o = 0
        End If
        If ToolStripDropDownButton300.Text = ToolStripMenuItem305.Text Then
            a3o = m3s * ((Z1_3 + Z2_3) / 2)
        End If
        If ToolStripDropDownButton300.Text = ToolStripMenuItem306.Text Then
            a3o = (m3s * (Z2_3 / 2)) + 10
        End If
        'calcule de l'entraxe de la roue dentée4
        If ToolStripDropDownButton400.Text = ToolStripMenuItem401.Text Then
            a4o = m4s * ((Z1_4 + Z2_4) / 2)
        End If
        If ToolStripDropDownButton400.Text = ToolStripMenuItem402.Text Then
            a4o = m4s * ((Z2_4 - Z1_4) / 2)
        End If
        If ToolStripDropDownButton400.Text = ToolStripMenuItem403.Text Then
            a4o = (m4s * (Z2_4 / 2)) + 5
        End If
        If ToolStripDropDownButton400.Text = ToolStripMenuItem404.Text Then
            a4o = 0
        End If
        If ToolStripDropDownButton400.Text = ToolStripMenuItem405.Text Then
            a4o = m4s * ((Z1_4 + Z2_4) / 2)
        End If
        If ToolStripDropDownButton400.Text = ToolStripMenuItem406.Text Then
            a4o = (m4s * (Z2_4 / 2)) + 10
        End If
        'calcule de l'entraxe de la roue dentée5
        If ToolStripDropDownButton500.Text = ToolStripMenuItem501.Text Then
            a5o = m5s * ((Z1_5 + Z2_5) / 2)
        End If
        If ToolStripDropDownButton500.Text = ToolStripMenuItem502.Text Then
            a5o = m5s * ((Z2_5 - Z1_5) / 2)
        End If
        If ToolStripDropDownButton500.Text = ToolStripMenuItem503.Text Then
            a5o = (m5s * (Z2_5 / 2)) + 5
        End If
        If ToolStripDropDownButton500.Text = ToolStripMenuItem504.Text Then
            a5o = 0
        End If
        If ToolStripDropDownButton500.Text = ToolStripMenuItem505.Text Then
            a5o = m5s * ((Z1_5 + Z2_5) / 2)
        End If
        If ToolStripDropDownButton500.Text = ToolStripMenuItem506.Text Then
            a5o = (m5s * (Z2_5 / 2)) + 10
        End If
        'calcule de l'entraxe de la roue dentée6
        If ToolStripDropDownButton600.Text = ToolStripMenuItem601.Text Then
            a6o = m6s * ((Z1_6 + Z2_6) / 2)
        End If
        If ToolStripDropDownButton600.Text = ToolStripMenuItem602.Text Then
            a6o = m6s * ((Z2_6 - Z1_6) / 2)
        End If
        If ToolStripDropDownButton600.Text = ToolStripMenuItem603.Text Then
            a6o = (m6s * (Z2_6 / 2)) + 5
        End If
        If ToolStripDropDownButton600.Text = ToolStripMenuItem604.Text Then
            a6o = 0
        End If
        If ToolStripDropDownButton600.Text = ToolStripMenuItem605.Text Then
            a6o = m6s * ((Z1_6 + Z2_6) / 2)
        End If
        If ToolStripDropDownButton600.Text = ToolStripMenuItem606.Text Then
            a6o = (m6s * (Z2_6 / 2)) + 10
        End If

        'Calcul du couple sur chaque arbre de la boite
        C2_1 = C1_1 * r1o
        ' Each stage's input torque is the previous stage's output, so torque is multiplied by
        ' each ratio in turn. Example: C1_1=10, r1o=2, r2o=3 gives C2_1=20, C1_2=20, C2_2=60.
        ' Unused stages with ratio 1 pass it on unchanged.
        C1_2 = C2_1
        C2_2 = C1_2 * r2o
        C1_3 = C2_2
        C2_3 = C1_3 * r3o
        C1_4 = C2_3
        C2_4 = C1_4 * r4o
        C1_5 = C2_4
        C2_5 = C1_5 * r5o
        C1_6 = C2_5
        C2_6 = C1_6 * r6o

        ' Output torque comes from couple_entree and the overall ratio, not from the C chain, so
        ' it matches C2_6 only when couple_entree equals C1_1.
        couple_sortie = couple_entree * rto


        'calcul de vitesse sur chaque arbre de la boite
        w2_1 = w1_1 / r1o
        ' Speed is divided by each ratio along the same chain. Example: w1_1=1500 and r1o=2 give
        ' w2_1=750, which becomes w1_2.
        w1_2 = w2_1
        w2_2 = w1_2 / r2o
        w1_3 = w2_2
        w2_3 = w1_3 / r3o
        w1_4 = w2_3
        w2_4 = w1_4 / r4o
        w1_5 = w2_4
        w2_5 = w1_5 / r5o
        w1_6 = w2_5
        w2_6 = w1_6 / r6o
        vitesse_sortie = vitesse_entree / rto
        'Calcul du rapport de démultiplication par tranche de 100 tr/mn
        r1_P100 = 0
        r2_P100 = 0
        r3_P100 = 0
        r4_P100 = 0
        r5_P100 = 0
        r6_P100 = 0
        Dim rp As Single

        ' Each loop raises rp in steps of 0.0001 until rto^rp exceeds the stage ratio, so rp ends
        ' near log(r)/log(rto), the stage's share of the overall ratio as an exponent, and times
        ' 100 it is a percentage. Example: r1o=2, r2o=2, rto=4 gives 4^0.5=2, so rp stops just
        ' past 0.5 and r1_P100 is about 50. An unused stage (ratio 1) with rto above 1 stops after
        ' one step, at about 0.01.
        rp = 0
        While r1o >= rto ^ rp
            ' Past 100 the search stops and the calculation goes on with the remaining shares, the
            ' diameters and the efficiency. With rto = 1 and a stage ratio of 1 or more,
            ' the condition never fails and this exit is reached.
            If rp > 100 Then
                Exit While
            End If
            ' rp is a Single, so the many small additions build up rounding and the share is
            ' approximate. A search can run up to about a million steps before the cap.
            rp = rp + 0.0001
        End While
        r1_P100 = rp * 100

        rp = 0
        ' The same search runs for stages two to six, each starting again from rp=0.
        While r2o >= rto ^ rp
            If rp > 100 Then
                Exit While
            End If
            rp = rp + 0.0001
        End While
        r2_P100 = rp * 100

        rp = 0
        While r3o >= rto ^ rp

            If rp > 100 Then
                Exit While
            End If
            rp = rp + 0.0001
        End While
        r3_P100 = rp * 100

        rp = 0
        While r4o >= rto ^ rp

            If rp > 100 Then
                Exit While
            End If
            rp = rp + 0.0001
        End While
        r4_P100 = rp * 100

        rp = 0
        While r5o >= rto ^ rp
            If rp > 100 Then
                Exit While
            End If
            rp = rp + 0.0001
        End While
        r5_P100 = rp * 100

        rp = 0
        While r6o >= rto ^ rp
            If rp > 100 Then
                Exit While
            End If
            rp = rp + 0.0001
        End While
        r6_P100 = rp * 100

        'Calcul des diamètres primitif et de tête 
        d_prim1_1 = Z1_1 * m1s
        d_prim2_1 = Z2_1 * m1s
        d_prim1_2 = Z1_2 * m2s
        d_prim2_2 = Z2_2 * m2s
        d_prim1_3 = Z1_3 * m3s
        d_prim2_3 = Z2_3 * m3s
        d_prim1_4 = Z1_4 * m4s
        d_prim2_4 = Z2_4 * m4s
        d_prim1_5 = Z1_5 * m5s
        d_prim2_5 = Z2_5 * m5s
        d_prim1_6 = Z1_6 * m6s
        d_prim2_6 = Z2_6 * m6s

        'si disposition d'arbre est croisée la distance entre les axes de la première et la deuxième roue est pris par défaut= 10
        If ToolStripDropDownButton100.Text = ToolStripMenuItem103.Text Then d_prim1_1 = 10
        If ToolStripDropDownButton100.Text = ToolStripMenuItem106.Text Then d_prim1_1 = 10
        If ToolStripDropDownButton200.Text = ToolStripMenuItem203.Text Then d_prim1_2 = 10
        If ToolStripDropDownButton200.Text = ToolStripMenuItem206.Text Then d_prim1_2 = 10
        If ToolStripDropDownButton300.Text = ToolStripMenuItem303.Text Then d_prim1_3 = 10
        If ToolStripDropDownButton300.Text = ToolStripMenuItem306.Text Then d_prim1_3 = 10
        If ToolStripDropDownButton400.Text = ToolStripMenuItem403.Text Then d_prim1_4 = 10
        If ToolStripDropDownButton400.Text = ToolStripMenuItem406.Text Then d_prim1_4 = 10
        If ToolStripDropDownButton500.Text = ToolStripMenuItem503.Text Then d_prim1_5 = 10
        If ToolStripDropDownButton500.Text = ToolStripMenuItem506.Text Then d_prim1_5 = 10
        If ToolStripDropDownButton600.Text = ToolStripMenuItem103.Text Then d_prim1_6 = 10
        If ToolStripDropDownButton600.Text = ToolStripMenuItem106.Text Then d_prim1_6 = 10

        ' Tip diameter adds one module on each side of the pitch diameter. Example: pitch 40 and
        ' module 2 give 44.
        d_tete1_1 = d_prim1_1 + (2 * m1s)
        d_tete2_1 = d_prim2_1 + (2 * m1s)
        d_tete1_2 = d_prim1_2 + (2 * m2s)
        d_tete2_2 = d_prim2_2 + (2 * m2s)
        d_tete1_3 = d_prim1_3 + (2 * m3s)
        d_tete2_3 = d_prim2_3 + (2 * m3s)
        d_tete1_4 = d_prim1_4 + (2 * m4s)
        d_tete2_4 = d_prim2_4 + (2 * m4s)
        d_tete1_5 = d_prim1_5 + (2 * m5s)
        d_tete2_5 = d_prim2_5 + (2 * m5s)
        d_tete1_6 = d_prim1_6 + (2 * m6s)
        d_tete2_6 = d_prim2_6 + (2 * m6s)


        'calcul rendement global
        rendement_global = rendement1s * rendement2s * rendement3s * rendement4s * rendement5s * rendement6s
        Select Case NumericUpDown1.Text
            Case "1"
                rendement_global = rendement1s
            Case "2"
                rendement_global = rendement1s * rendement2s
            Case "3"
                rendement_global = rendement1s * rendement2s * rendement3s
            Case "4"
                rendement_global = rendement1s * rendement2s * rendement3s * rendement4s
            Case "5"
                rendement_global = rendement1s * rendement2s * rendement3s * rendement4s * rendement5s
            Case "6"
                rendement_global = rendement1s * rendement2s * rendement3s * rendement4s * rendement5s * rendement6s
        End Select

    End Sub

End Class
