Option Strict Off
Option Explicit On
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form
#Region "Calcul rapport suivant Cdc : (Decimal)"
    '----------------------------------------------------------------
    Sub calcul_reduction_svt_CdC()

        ' ----------------------------------------------
        On Error Resume Next
        ' With On Error Resume Next, a failing statement is skipped and its target keeps its
        ' previous value. This line returns before any value is touched while the form is still
        ' initializing.
        If IsInitializing Then Exit Sub
        '----------------------------------------------

        ' -----------------------------------------------------------------------------
        ' 2) Calcul des rapports partiels en fonction du Cdc (PAS EN 10000eme)
        ' -----------------------------------------------------------------------------

        If m1s > 0 And m2s > 0 And m3s > 0 And m4s > 0 And m5s > 0 And m6s > 0 And rts > 0 Then

            ' The stage count is compared as text. Any text other than "1" to "6" matches no case,
            ' and the r values from the previous run stay in place. The calculation above runs
            ' only when all six modules are positive, even for fewer stages.
            Select Case NumericUpDown1.Text ' nombre de rapports en série…
                Case "1"
                    ' R1 = Rt
                    a2s = 0 : a3s = 0
                    ' A single stage takes the whole ratio. Stages set to 1 leave the torque,
                    ' speed and ratio products unchanged.
                    r1s = rts
                    r2s = 1 : r3s = 1 : r4s = 1 : r5s = 1 : r6s = 1


                Case "2"
                    ' R2 << R1
                    a3s = 0
                    ' Each stage ratio is rts raised to its share in percent. The product of the
                    ' stages equals rts only when the shares add up to 100. For example, rts = 16
                    ' with 50 and 50 gives 4 * 4 = 16.
                    r1s = (rts ^ (r1_P100 / 100))
                    r2s = (rts ^ (r2_P100 / 100))
                    ' Stages beyond the chosen count get a ratio of 1.
                    r3s = 1 : r4s = 1 : r5s = 1 : r6s = 1

                Case "3"
                    r1s = (rts ^ (r1_P100 / 100))
                    r2s = (rts ^ (r2_P100 / 100))
                    r3s = (rts ^ (r3_P100 / 100))
                    r4s = 1 : r5s = 1 : r6s = 1

                Case "4"
                    r1s = (rts ^ (r1_P100 / 100))
                    r2s = (rts ^ (r2_P100 / 100))
                    r3s = (rts ^ (r3_P100 / 100))
                    r4s = (rts ^ (r4_P100 / 100))
                    r5s = 1 : r6s = 1

                Case "5"
                    r1s = (rts ^ (r1_P100 / 100))
                    r2s = (rts ^ (r2_P100 / 100))
                    r3s = (rts ^ (r3_P100 / 100))
                    r4s = (rts ^ (r4_P100 / 100))
                    r5s = (rts ^ (r5_P100 / 100))
                    r6s = 1

                Case "6"
                    r1s = (rts ^ (r1_P100 / 100))
                    r2s = (rts ^ (r2_P100 / 100))
                    r3s = (rts ^ (r3_P100 / 100))
                    r4s = (rts ^ (r4_P100 / 100))
                    r5s = (rts ^ (r5_P100 / 100))
                    r6s = (rts ^ (r6_P100 / 100))

            End Select

            ' si choix du nombre de dents avant rapport -----------------------
            ' z1n est le plus petit nombre de dents pour le calcul du couple
            ' z2n grand nombre de dents pour le rapport de réduction...
            If ToolStripDropDownButton100.Text = ToolStripMenuItem101.Text _
            Then

                ' DIN formulas: Z1 + Z2 = 2a/m and Z2/Z1 = r. For example, a = 60, m = 2 and r = 2
                ' give Z1 = 120/(2*3) = 20 and Z2 = 120/(2*1.5) = 40, and the sum 60 equals 2a/m.
                Z1_1 = ((2 * a1s) / (m1s * (1 + r1s)))
                Z2_1 = ((2 * a1s) / (m1s * (1 + (1 / r1s))))

            End If

            ' si choix du nombre de dents avant rapport par SWS -----------------------
            If ToolStripDropDownButton100.Text = ToolStripMenuItem102.Text _
            Then

                ' relation 16 : r1 - (1/r1) = (2*a/m)*(1/Z1)
                Z1_1 = ((2 * a1s) / (m1s * (r1s - 1)))
                ' The SWS formulas give Z2 - Z1 = 2a/m and keep Z2/Z1 = r, the internal-gear
                ' relation. For example, a = 50, m = 2 and r = 3 give Z1 = 100/(2*2) = 25 and Z2 =
                ' 100/(2*(2/3)) = 75. A ratio of exactly 1 makes both denominators zero.
                Z2_1 = ((2 * a1s) / (m1s * (1 - (1 / r1s))))

            End If

            ' si choix de z1 par formule ABB pour TINY ---------------------------
            If ToolStripDropDownButton100.Text = ToolStripMenuItem103.Text Then
                ' le mini z1 retenu pour TINY sera 10

            End If

            ' si choix de z1 par formule ABB pour SPUR ---------------------------
            If ToolStripDropDownButton100.Text = ToolStripMenuItem104.Text Then
                ' on retient le z1 pour un couple sur l’axe de sortie de toute au plus identique au couple initial Cx c’est-à-dire avec un couple de sortie c1 égal à Cx
            End If

            ' si choix du nombre de dents avant rapport KHK -----------------------
            If ToolStripDropDownButton100.Text = ToolStripMenuItem105.Text Then
                ' KHK uses the same formulas as DIN here, so both choices give the same tooth
                ' counts.
                Z1_1 = ((2 * a1s) / (m1s * (1 + r1s)))
                Z2_1 = ((2 * a1s) / (m1s * (1 + (1 / r1s))))
            End If

            ' si choix du nombre de dents avant rapport par ABB pour HSPUR (AGMA) -----------------
            If ToolStripDropDownButton100.Text = ToolStripMenuItem106.Text Then

            End If

            '......................................................................
            ' si choix du nombre de dents avant rapport Classique DIN -----------------------
            ' z1n est le plus petit nombre de dents pour le calcul du couple
            ' z2n grand nombre de dents pour le rapport de réduction...
            If ToolStripDropDownButton200.Text = ToolStripMenuItem201.Text _
            Then
                ' Same DIN relation as stage 1, applied to stage 2's centre distance and module.
                Z1_2 = ((2 * a2s) / (m2s * (1 + r2s)))
                Z2_2 = ((2 * a2s) / (m2s * (1 + (1 / r2s))))
            End If


            ' si choix du nombre de dents avant rapport par SWS -----------------------
            If ToolStripDropDownButton200.Text = ToolStripMenuItem202.Text _
            Then
                ' relation 16 : r1 - (1/r1) = (2*a/m)*(1/Z1)
                Z1_2 = ((2 * a2s) / (m2s * (r2s - 1)))
                ' Same SWS relation as stage 1, applied to stage 2.
                Z2_2 = ((2 * a2s) / (m2s * (1 - (1 / r2s))))
            End If


            ' si choix du nombre de dents avant rapport KHK -----------------------
            If ToolStripDropDownButton200.Text = ToolStripMenuItem205.Text Then
                Z1_2 = ((2 * a2s) / (m2s * (1 + r2s)))
                Z2_2 = ((2 * a2s) / (m2s * (1 + (1 / r2s))))
            End If

            '......................................................................
            ' si choix du nombre de dents avant rapport Classique DIN -----------------------
            ' z1n est le plus petit nombre de dents pour le calcul du couple
            ' z2n grand nombre de dents pour le rapport de réduction...
            If ToolStripDropDownButton300.Text = ToolStripMenuItem301.Text _
            Then
                Z1_3 = ((2 * a3s) / (m3s * (1 + r3s)))
                Z2_3 = ((2 * a3s) / (m3s * (1 + (1 / r3s))))
            End If

            ' si choix du nombre de dents avant rapport par SWS -----------------------
            If ToolStripDropDownButton300.Text = ToolStripMenuItem302.Text _
            Then
                Z1_3 = ((2 * a3s) / (m3s * (r3s - 1)))
                Z2_3 = ((2 * a3s) / (m3s * (1 - (1 / r3s))))
            End If

            ' si choix du nombre de dents avant rapport KHK -----------------------
            If ToolStripDropDownButton300.Text = ToolStripMenuItem305.Text Then
                Z1_3 = ((2 * a3s) / (m3s * (1 + r3s)))
                Z2_3 = ((2 * a3s) / (m3s * (1 + (1 / r3s))))
            End If

            '......................................................................
            ' si choix du nombre de dents avant rapport Classique DIN -----------------------
            ' z1n est le plus petit nombre de dents pour le calcul du couple
            ' z2n grand nombre de dents pour le rapport de réduction...
            If ToolStripDropDownButton400.Text = ToolStripMenuItem401.Text _
            Then
                Z1_4 = ((2 * a4s) / (m4s * (1 + r4s)))
                Z2_4 = ((2 * a4s) / (m4s * (1 + (1 / r4s))))
            End If

            ' si choix du nombre de dents avant rapport par SWS -----------------------
            If ToolStripDropDownButton400.Text = ToolStripMenuItem402.Text _
            Then
                Z1_4 = ((2 * a4s) / (m4s * (r4s - 1)))
                Z2_4 = ((2 * a4s) / (m4s * (1 - (1 / r4s))))
            End If

            ' si choix du nombre de dents avant rapport KHK -----------------------
            If ToolStripDropDownButton400.Text = ToolStripMenuItem405.Text Then
                Z1_4 = ((2 * a4s) / (m4s * (1 + r4s)))
                Z2_4 = ((2 * a4s) / (m4s * (1 + (1 / r4s))))
            End If

            '......................................................................
            ' si choix du nombre de dents avant rapport Classique DIN -----------------------
            ' z1n est le plus petit nombre de dents pour le calcul du couple
            ' z2n grand nombre de dents pour le rapport de réduction...
            If ToolStripDropDownButton500.Text = ToolStripMenuItem501.Text _
            Then
                Z1_5 = ((2 * a5s) / (m5s * (1 + r5s)))
                Z2_5 = ((2 * a5s) / (m5s * (1 + (1 / r5s))))
            End If

            ' si choix du nombre de dents avant rapport par SWS -----------------------
            If ToolStripDropDownButton500.Text = ToolStripMenuItem502.Text _
            Then
                Z1_5 = ((2 * a5s) / (m5s * (r5s - 1)))
                Z2_5 = ((2 * a5s) / (m5s * (1 - (1 / r5s))))
            End If

            ' si choix du nombre de dents avant rapport KHK -----------------------
            If ToolStripDropDownButton500.Text = ToolStripMenuItem505.Text Then
                Z1_5 = ((2 * a5s) / (m5s * (1 + r5s)))
                Z2_5 = ((2 * a5s) / (m5s * (1 + (1 / r5s))))
            End If

            '......................................................................
            ' si choix du nombre de dents avant rapport Classique DIN -----------------------
            ' z1n est le plus petit nombre de dents pour le calcul du couple
            ' z2n grand nombre de dents pour le rapport de réduction...
            If ToolStripDropDownButton600.Text = ToolStripMenuItem601.Text _
            Then
                Z1_6 = ((2 * a6s) / (m6s * (1 + r6s)))
                Z2_6 = ((2 * a6s) / (m6s * (1 + (1 / r6s))))
            End If

            ' si choix du nombre de dents avant rapport par SWS -----------------------
            If ToolStripDropDownButton600.Text = ToolStripMenuItem602.Text _
            Then
                Z1_6 = ((2 * a6s) / (m6s * (r6s - 1)))
                Z2_6 = ((2 * a6s) / (m6s * (1 - (1 / r6s))))
            End If

            ' si choix du nombre de dents avant rapport KHK -----------------------
            If ToolStripDropDownButton600.Text = ToolStripMenuItem605.Text Then
                Z1_6 = ((2 * a6s) / (m6s * (1 + r6s)))
                Z2_6 = ((2 * a6s) / (m6s * (1 + (1 / r6s))))
            End If

            '......................................................................
            ' arrondir les nombres de dents à l'unité --------
            Z1_1 = System.Math.Round(Z1_1, 0)
            ' Math.Round with 0 digits rounds halves to the even number, so 20.5 gives 20 and 21.5
            ' gives 22. The real ratios from here on differ from the requested r values.
            Z2_1 = System.Math.Round(Z2_1, 0)
            '......................................................................
            Z1_2 = System.Math.Round(Z1_2, 0)
            Z2_2 = System.Math.Round(Z2_2, 0)
            '......................................................................
            Z1_3 = System.Math.Round(Z1_3, 0)
            Z2_3 = System.Math.Round(Z2_3, 0)
            '......................................................................
            Z1_4 = System.Math.Round(Z1_4, 0)
            Z2_4 = System.Math.Round(Z2_4, 0)
            '......................................................................
            Z1_5 = System.Math.Round(Z1_5, 0)
            Z2_5 = System.Math.Round(Z2_5, 0)
            '......................................................................
            Z1_6 = System.Math.Round(Z1_6, 0)
            Z2_6 = System.Math.Round(Z2_6, 0)
            '......................................................................

            If Z1_1 <= 1 Then Z1_1 = 1
            ' Unused stages may reach here with a centre distance of 0 and so zero teeth. Clamping
            ' to at least 1 after rounding keeps the ratio divisions below finite. A raw 0.4
            ' rounds to 0 and becomes 1.
            If Z2_1 <= 1 Then Z2_1 = 1
            '.......................................................................
            If Z1_2 <= 1 Then Z1_2 = 1
            If Z2_2 <= 1 Then Z2_2 = 1
            '.......................................................................
            If Z1_3 <= 1 Then Z1_3 = 1
            If Z2_3 <= 1 Then Z2_3 = 1
            '......................................................................
            If Z1_4 <= 1 Then Z1_4 = 1
            If Z2_4 <= 1 Then Z2_4 = 1
            '......................................................................
            If Z1_5 <= 1 Then Z1_5 = 1
            If Z2_5 <= 1 Then Z2_5 = 1
            '......................................................................
            If Z1_6 <= 1 Then Z1_6 = 1
            If Z2_6 <= 1 Then Z2_6 = 1
            '......................................................................

            'rapports reels de z1_n et z2_n
            r1o = Z2_1 / Z1_1
            ' These ratios come from the rounded, clamped tooth counts and feed every torque and
            ' speed below.
            r2o = Z2_2 / Z1_2
            r3o = Z2_3 / Z1_3
            r4o = Z2_4 / Z1_4
            r5o = Z2_5 / Z1_5
            r6o = Z2_6 / Z1_6
            '......................................................................

            'Rapport de réduction total avec Z1 -------------------------
            rto = r1o * r2o * r3o * r4o * r5o * r6o
            ' --------------------------------------------------------------

            ' distance entre axes optimale par réduction vu les modules sélectionnés
            If ToolStripDropDownButton100.Text = ToolStripMenuItem101.Text Then a1o = (m1s * ((Z1_1 + Z2_1) / 2))
            ' An internal pair uses half the difference of tooth counts, which matches the SWS
            ' formulas above. External pairs use half the sum.
            If ToolStripDropDownButton100.Text = ToolStripMenuItem102.Text Then a1o = (m1s * ((Z2_1 - Z1_1) / 2))
            ' These choices compute no tooth counts above, so Z1_1 and Z2_1 keep the values they
            ' held before. The centre distance comes from the wheel alone plus a fixed 5 (TINY) or
            ' 10 (HSPUR).
            If ToolStripDropDownButton100.Text = ToolStripMenuItem103.Text Then a1o = (m1s * (Z2_1 / 2)) + 5
            ' SPUR gets no centre distance, so the result is 0.
            If ToolStripDropDownButton100.Text = ToolStripMenuItem104.Text Then a1o = (0)
            If ToolStripDropDownButton100.Text = ToolStripMenuItem105.Text Then a1o = (m1s * ((Z1_1 + Z2_1) / 2))
            If ToolStripDropDownButton100.Text = ToolStripMenuItem106.Text Then a1o = (m1s * (Z2_1 / 2)) + 10
            '.........................................................................
            If ToolStripDropDownButton200.Text = ToolStripMenuItem201.Text Then a2o = (m2s * ((Z1_2 + Z2_2) / 2))
            ' Stages 2 to 6 have tooth-count formulas only for the x01, x02 and x05 choices. The
            ' other choices use the tooth counts left from earlier.
            If ToolStripDropDownButton200.Text = ToolStripMenuItem202.Text Then a2o = (m2s * ((Z2_2 - Z1_2) / 2))
            If ToolStripDropDownButton200.Text = ToolStripMenuItem203.Text Then a2o = (m2s * (Z2_2 / 2)) + 5
            If ToolStripDropDownButton200.Text = ToolStripMenuItem204.Text Then a2o = (0)
            If ToolStripDropDownButton200.Text = ToolStripMenuItem205.Text Then a2o = (m2s * ((Z1_2 + Z2_2) / 2))
            If ToolStripDropDownButton200.Text = ToolStripMenuItem206.Text Then a2o = (m2s * (Z2_2 / 2)) + 10
            '.........................................................................
            If ToolStripDropDownButton300.Text = ToolStripMenuItem301.Text Then a3o = (m3s * ((Z1_3 + Z2_3) / 2))
            If ToolStripDropDownButton300.Text = ToolStripMenuItem302.Text Then a3o = (m3s * ((Z2_3 - Z1_3) / 2))
            If ToolStripDropDownButton300.Text = ToolStripMenuItem303.Text Then a3o = (m3s * (Z2_3 / 2)) + 5
            If ToolStripDropDownButton300.Text = ToolStripMenuItem304.Text Then a3o = (0)
            If ToolStripDropDownButton300.Text = ToolStripMenuItem305.Text Then a3o = (m3s * ((Z1_3 + Z2_3) / 2))
            If ToolStripDropDownButton300.Text = ToolStripMenuItem306.Text Then a3o = (m3s * (Z2_3 / 2)) + 10
            '.........................................................................
            If ToolStripDropDownButton400.Text = ToolStripMenuItem401.Text Then a4o = (m4s * ((Z1_4 + Z2_4) / 2))
            If ToolStripDropDownButton400.Text = ToolStripMenuItem402.Text Then a4o = (m4s * ((Z2_4 - Z1_4) / 2))
            If ToolStripDropDownButton400.Text = ToolStripMenuItem403.Text Then a4o = (m4s * (Z2_4 / 2)) + 5
            If ToolStripDropDownButton400.Text = ToolStripMenuItem404.Text Then a4o = (0)
            If ToolStripDropDownButton400.Text = ToolStripMenuItem405.Text Then a4o = (m4s * ((Z1_4 + Z2_4) / 2))
            If ToolStripDropDownButton400.Text = ToolStripMenuItem406.Text Then a4o = (m4s * (Z2_4 / 2)) + 10
            '.........................................................................
            If ToolStripDropDownButton500.Text = ToolStripMenuItem501.Text Then a5o = (m5s * ((Z1_5 + Z2_5) / 2))
            If ToolStripDropDownButton500.Text = ToolStripMenuItem502.Text Then a5o = (m5s * ((Z2_5 - Z1_5) / 2))
            If ToolStripDropDownButton500.Text = ToolStripMenuItem503.Text Then a5o = (m5s * (Z2_5 / 2)) + 5
            If ToolStripDropDownButton500.Text = ToolStripMenuItem504.Text Then a5o = (0)
            If ToolStripDropDownButton500.Text = ToolStripMenuItem505.Text Then a5o = (m5s * ((Z1_5 + Z2_5) / 2))
            If ToolStripDropDownButton500.Text = ToolStripMenuItem506.Text Then a5o = (m5s * (Z2_5 / 2)) + 10
            '.........................................................................
            If ToolStripDropDownButton600.Text = ToolStripMenuItem601.Text Then a6o = (m6s * ((Z1_6 + Z2_6) / 2))
            If ToolStripDropDownButton600.Text = ToolStripMenuItem602.Text Then a6o = (m6s * ((Z2_6 - Z1_6) / 2))
            If ToolStripDropDownButton600.Text = ToolStripMenuItem603.Text Then a6o = (m6s * (Z2_6 / 2)) + 5
            If ToolStripDropDownButton600.Text = ToolStripMenuItem604.Text Then a6o = (0)
            If ToolStripDropDownButton600.Text = ToolStripMenuItem605.Text Then a6o = (m6s * ((Z1_6 + Z2_6) / 2))
            If ToolStripDropDownButton600.Text = ToolStripMenuItem606.Text Then a6o = (m6s * (Z2_6 / 2)) + 10
            '.........................................................................

            'Nouveaux couples, vitesses et diamètres idéaux du pignon 1 -----------
            '............................................................
            C2_1 = C1_1 * r1o
            ' Each stage's output torque is the next stage's input. They are scaled by the real
            ' ratios with no efficiency applied. For example, C1_1 = 10 and r1o = 3 give C2_1 =
            ' 30.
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

            ' couple_entree is used here rather than C1_1. This equals C2_6 only when the two
            ' inputs are equal.
            couple_sortie = couple_entree * rto

            '..............................................................
            w2_1 = w1_1 / r1o
            ' Speeds divide by the same real ratios that multiply the torques. For example, w1_1 =
            ' 1500 and r1o = 3 give w2_1 = 500.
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

            ' The total real ratio includes the stages set to 1, which leave it unchanged.
            vitesse_sortie = vitesse_entree / rto

            '..............................................................
            d_prim1_1 = Z1_1 * m1s : d_prim2_1 = Z2_1 * m1s
            d_prim1_2 = Z1_2 * m2s : d_prim2_2 = Z2_2 * m2s
            d_prim1_3 = Z1_3 * m3s : d_prim2_3 = Z2_3 * m3s
            d_prim1_4 = Z1_4 * m4s : d_prim2_4 = Z2_4 * m4s
            d_prim1_5 = Z1_5 * m5s : d_prim2_5 = Z2_5 * m5s
            d_prim1_6 = Z1_6 * m6s : d_prim2_6 = Z2_6 * m6s
            '..............................................................
            If ToolStripDropDownButton100.Text = ToolStripMenuItem103.Text Then d_prim1_1 = (10) ' TINY
            If ToolStripDropDownButton100.Text = ToolStripMenuItem106.Text Then d_prim1_1 = (10) ' TINY
            '............................................................
            If ToolStripDropDownButton200.Text = ToolStripMenuItem203.Text Then d_prim1_2 = (10) ' TINY
            If ToolStripDropDownButton200.Text = ToolStripMenuItem206.Text Then d_prim1_2 = (10) ' TINY
            '............................................................
            If ToolStripDropDownButton300.Text = ToolStripMenuItem303.Text Then d_prim1_3 = (10) ' TINY
            If ToolStripDropDownButton300.Text = ToolStripMenuItem306.Text Then d_prim1_3 = (10) ' TINY
            '............................................................
            If ToolStripDropDownButton400.Text = ToolStripMenuItem403.Text Then d_prim1_4 = (10) ' TINY
            If ToolStripDropDownButton400.Text = ToolStripMenuItem406.Text Then d_prim1_4 = (10) ' TINY
            '............................................................
            If ToolStripDropDownButton500.Text = ToolStripMenuItem503.Text Then d_prim1_5 = (10) ' TINY
            If ToolStripDropDownButton500.Text = ToolStripMenuItem506.Text Then d_prim1_5 = (10) ' TINY
            '............................................................
            If ToolStripDropDownButton600.Text = ToolStripMenuItem103.Text Then d_prim1_6 = (10) ' TINY
            If ToolStripDropDownButton600.Text = ToolStripMenuItem106.Text Then d_prim1_6 = (10) ' TINY
            '..............................................................
            'Diamètres de tête primitifs maximaux des pignons : Dth
            d_tete1_1 = d_prim1_1 + (2 * m1s)
            ' The tip diameter is the pitch diameter plus two modules. For example, Z = 20 and m =
            ' 2 give 40 + 4 = 44.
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
            '..............................................................

            '2) le rendement global-------------------------------------------------
            rendement_global = rendement1s * rendement2s * rendement3s * rendement4s * rendement5s * rendement6s
            ' The full six-stage product above remains the result only when the stage-count text
            ' matches no case. Otherwise only the active stages are multiplied.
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
        End If

    End Sub

#End Region

End Class
