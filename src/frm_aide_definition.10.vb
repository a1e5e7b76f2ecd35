' Plots a map of profile-shift pairs for a gear pair. It sweeps X1 and X2 over the ranges and step
' typed in the form. For each pair it computes the contact ratio, the tooth thickness at each tip
' and the specific sliding at each end of contact, then marks the pair on Picture2 according to
' which check boxes are ticked. Gear data such as tooth counts, modules, angles and base and
' reference diameters come from shared variables, and each pair's results go into shared variables
' that the next pair overwrites. The chart is cleared and fully redrawn on every call, then the
' axes, cutting-interference lines and colour legends are added, and calcul_engrenage runs last.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Font
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form
#Region "Macro Excentrique-RG"
    ''' <summary>
    ''' Runs whenever one of the plot option boxes or one of the three limit fields listed here
    ''' changes; the shift range and step fields are read but do not trigger a redraw themselves.
    ''' </summary>
    Sub calcul_x1_x2(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check_61.CheckedChanged, Check_62.CheckedChanged, Check_3.CheckedChanged, Check_4.CheckedChanged, Check_5.CheckedChanged, Check_1.CheckedChanged, Check_2.CheckedChanged, aff_jeu_entraxe.TextChanged, aff_gs1_max.TextChanged, aff_gs2_max.TextChanged, aff_epsilonG_min.TextChanged

        ' Any runtime error in the sweep or the drawing jumps to err_, which shows a generic
        ' message tagged error 110 and leaves the chart partly drawn.
        On Error GoTo err_

        ' Change events fired while the form is still being set up are ignored.
        If IsInitializing Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        ' Drawing goes straight onto the control surface rather than into a kept image, so every
        ' call starts by wiping it and redrawing everything.
        Dim Dessin2 As Graphics = Picture2.CreateGraphics
        Dessin2.Clear(Color.White)


        ' All limits and the sweep range are reread from their text boxes on each call through
        ' F_ContValNum, which is also given the box itself.
        epsilonG_min = F_ContValNum(aff_epsilonG_min.Text, aff_epsilonG_min)
        jeu_entraxe_tmp = F_ContValNum(aff_jeu_entraxe.Text, aff_jeu_entraxe)
        gs1_max = F_ContValNum(aff_gs1_max.Text, aff_gs1_max)
        gs2_max = F_ContValNum(aff_gs2_max.Text, aff_gs2_max)
        X1_min = F_ContValNum(aff_X1_min.Text, aff_X1_min)
        X1_max = F_ContValNum(aff_X1_max.Text, aff_X1_max)
        X2_min = F_ContValNum(aff_X2_min.Text, aff_X2_min)
        X2_max = F_ContValNum(aff_X2_max.Text, aff_X2_max)
        increment_X = F_ContValNum(aff_increment_X.Text, aff_increment_X)
        ' A step that button23 refuses with 6500 (below 0.04; an empty box reads 0) is not drawn:
        ' with 0 the loops below never end.
        If increment_X < 0.04 Then Me.Cursor = Cursors.Default : Exit Sub
        ' Zero gear data are swapped for small positive values so the divisions by tooth count and
        ' module below stay finite; the shared variables keep these substitutes afterwards.
        If module_n = 0 Then module_n = 0.1
        If alpha_n = 0 Then alpha_n = 0.0001
        If nbdent1 = 0 Then nbdent1 = 1
        If nbdent2 = 0 Then nbdent2 = 1
        If largdent1 = 0 Then largdent1 = 0.1
        If largdent2 = 0 Then largdent2 = 0.1

        '---------------------------------------------------
        For i = X1_min To X1_max Step increment_X
            X1_temp = i
            For j = X2_min To X2_max Step increment_X
                X2_temp = j

                ' Involute of the working transverse pressure angle: inv(alpha_t) plus 2
                ' tan(alpha_n)(X1+X2)/(z1+z2), written with Sin/Cos; alpha_wt0 is then taken from
                ' it through F_involute.
                invalpha_wt0 = invalpha_t + 2 * Sin(alpha_n) * (X1_temp + X2_temp) / ((nbdent1 + nbdent2) * Cos(alpha_n))
                alpha_wt0 = F_involute(invalpha_wt0)
                ' Tip diameter is the reference diameter m_n z / cos(beta) plus 2 m_n (X + ha), so
                ' raising a shift by 0.1 with m_n = 2 widens that tip diameter by 0.4.
                dtete1 = module_n * (nbdent1 / Cos(beta) + 2 * (X1_temp + ha1))
                dtete2 = module_n * (nbdent2 / Cos(beta) + 2 * (X2_temp + ha2))
                ' Centre distance with no added play for this shift pair. jeu_entraxe_tmp is then
                ' added, and because a times cos of the working angle stays constant, alpha_wt1 is
                ' the pressure angle at that widened distance.
                entraxe_min = module_t * (nbdent1 + nbdent2) / 2 * (Cos(alpha_t) / Cos(alpha_wt0))
                entraxe_w = entraxe_min + jeu_entraxe_tmp
                alpha_wt1 = Acos(Cos(alpha_wt0) * entraxe_min / entraxe_w)
                ' The square roots and the contact ratio only make sense when both tips lie
                ' outside their base circles and the gears still overlap; otherwise the point has
                ' no contact ratio (0).
                If dtete1 > dbase1 And dtete2 > dbase2 And entraxe_w >= entraxe_min And entraxe_w <= (dtete1 + dtete2) / 2 Then
                    ' Length of the path of contact in diameter terms: each square root is twice a
                    ' tip-to-tangency length and the last term twice the tangency span. valeur2 is
                    ' twice the transverse base pitch, so the factor 2 cancels and epsilonA is the
                    ' transverse contact ratio.
                    valeur1 = Sqrt(dtete1 ^ 2 - dbase1 ^ 2) + Sqrt(dtete2 ^ 2 - dbase2 ^ 2) - 2 * entraxe_w * Sin(alpha_wt1)
                    valeur2 = 2 * PI * module_n * (Cos(alpha_t) / Cos(beta))
                Else : valeur1 = 0 : valeur2 = 0
                End If

                If valeur2 <> 0 Then
                    epsilonA = valeur1 / valeur2
                Else : epsilonA = 0
                End If

                If module_t <> 0 And epsilonA <> 0 Then
                    ' Overlap ratio from the face width largdent_min. It is 0 for spur gears,
                    ' where beta is 0, and whenever epsilonA is 0, so a point without contact also
                    ' gets epsilonG = 0.
                    epsilonB = largdent_min * Tan(beta) / (PI * module_t)
                Else : epsilonB = 0
                End If

                If epsilonA = 0 Then epsilonB = 0

                epsilonG = epsilonA + epsilonB

                '------------------------------------------
                '--pointe
                sn1 = module_n * PI / 2 + 2 * module_n * X1_temp * (Sin(alpha_n) / Cos(alpha_n))
                sn2 = module_n * PI / 2 + 2 * module_n * X2_temp * (Sin(alpha_n) / Cos(alpha_n))
                st1 = sn1 / Cos(beta)
                st2 = sn2 / Cos(beta)

                ' Tooth thickness at the tip is da(st/d + inv alpha_t - inv alpha_a). It is set to
                ' 0 when a diameter is 0 or the tip lies inside the base circle, where Acos would
                ' have no real result.
                If dtete1 = 0 Or dprimitif1 = 0 Or dbase1 > dtete1 Then
                    sta1 = 0
                Else
                    alpha_a1 = Acos(dbase1 / dtete1)
                    invalpha_a1 = Tan(alpha_a1) - alpha_a1
                    sta1 = dtete1 * (st1 / dprimitif1 + (invalpha_t - invalpha_a1))
                End If

                If dtete2 = 0 Or dprimitif2 = 0 Or dbase2 > dtete2 Then
                    sta2 = 0
                Else
                    alpha_a2 = Acos(dbase2 / dtete2)
                    invalpha_a2 = Tan(alpha_a2) - alpha_a2
                    sta2 = dtete2 * (st2 / dprimitif2 + (invalpha_t - invalpha_a2))
                End If
                '------------------------------------------
                '--choc
                AI = dbase2 / 2 * (Tan(alpha_a2) - Tan(alpha_wt1))
                IB = dbase1 / 2 * (Tan(alpha_a1) - Tan(alpha_wt1))
                IT1 = dbase1 / 2 * Tan(alpha_wt1)
                IT2 = dbase2 / 2 * Tan(alpha_wt1)

                If nbdent2 <> 0 Then GearRatio_i = (nbdent1 / nbdent2)
                ' Speed 1 is fixed at 1000 and speed 2 follows the tooth ratio. The 1000 cancels
                ' in each sliding ratio, so gs1 and gs2 depend only on geometry.
                VitRotation1 = 1000
                VitRotation2 = (VitRotation1 * GearRatio_i)
                Vr1 = VitRotation1 * (IT1 - AI)
                Vr2 = VitRotation2 * (IT2 + AI)
                ' Specific sliding of gear 1 at contact start A, with each rolling speed taken as
                ' angular speed times distance from its tangency point. For example, IT1 = 10, AI
                ' = 4, z1/z2 = 0.5 and IT2 = 20 give Vr1 = 6000, Vr2 = 12000 and gs1 = 1.
                gs1 = (Vr2 - Vr1) / Vr1

                Vr1 = VitRotation1 * (IT1 + IB)
                Vr2 = VitRotation2 * (IT2 - IB)
                ' gs2 is the matching ratio at contact end B, taken against gear 2's rolling
                ' speed.
                gs2 = (Vr1 - Vr2) / Vr2

                ' Yellow squares mark pairs where both ends of contact stay short of the tangency
                ' points, meaning AI < IT1 and IB < IT2.
                If Check_1.CheckState = 1 Then '0=unchecked, 2=indeterminated
                    If AI < IT1 And IB < IT2 Then
                        ' X1 runs right and X2 runs up from the origin (scrx1, scry1) at sca1
                        ' pixels per shift unit, offset by half the square so the square is
                        ' centred on the point.
                        lgW = 6 : ptX = scrx1 + i * sca1 - lgW / 2 : ptY = scry1 - j * sca1 - lgW / 2
                        Dessin2.FillRectangle(Brushes.Yellow, ptX, ptY, lgW, lgW)
                    End If
                End If

                If Check_2.CheckState = 1 Then
                    ' Red marks, square or round depending on Option1/Option2, show pairs whose
                    ' total contact ratio reaches the requested minimum.
                    If epsilonG >= epsilonG_min Then
                        lgW = 4 : ptX = scrx1 + i * sca1 - lgW / 2 : ptY = scry1 - j * sca1 - lgW / 2
                        If Option1.Checked = True Then Dessin2.DrawRectangle(Pens.Red, ptX, ptY, lgW, lgW)
                        If Option2.Checked Then Dessin2.DrawEllipse(Pens.Red, ptX, ptY, lgW, lgW)
                    End If
                End If

                If Check_4.CheckState = 1 Then
                    Dim stylo = New Pen(Color.Green, 3)
                    ' A tip thickness between 0 and 5 % of the module marks a nearly pointed
                    ' tooth. sta1 depends only on X1, so it is drawn as a full-height green line
                    ' at that X1, and sta2 as a full-width line at that X2.
                    If sta1 >= 0 And sta1 <= 0.05 * module_n Then Dessin2.DrawLine(stylo, CSng(scrx1 + i * sca1), CSng(scry1 + 1.5 * sca1), CSng(scrx1 + i * sca1), CSng(scry1 - 1.5 * sca1))
                    If sta2 >= 0 And sta2 <= 0.05 * module_n Then Dessin2.DrawLine(stylo, CSng(scrx1 + 1.5 * sca1), CSng(scry1 - j * sca1), CSng(scrx1 - 1.5 * sca1), CSng(scry1 - j * sca1))
                End If

                If Check_61.CheckState = 1 Then
                    ' Only 0 < gs1 <= gs1_max is drawn, coloured at 25 per unit: gs1 = 0 is
                    ' yellow, about 10 pure green and about 20 cyan. For example, gs1 = 4 gives
                    ' red 155 with blue clamped to 0.
                    If gs1 > 0 And gs1 <= gs1_max Then
                        red = 255
                        green = 255
                        blue = 0

                        red = 255 - gs1 * 25
                        If red < 0 Then red = 0
                        If red > 255 Then red = 255

                        blue = 0 + (gs1 - 10) * 25
                        If blue > 255 Then blue = 255
                        If blue < 0 Then blue = 0

                        Dim couleur = Color.FromArgb(255, red, green, blue)
                        Dim uneBrosse = New SolidBrush(couleur)
                        lgW = 4 : ptX = scrx1 + i * sca1 - lgW / 2 : ptY = scry1 - j * sca1 - lgW / 2
                        Dessin2.FillRectangle(uneBrosse, ptX, ptY, lgW, lgW)
                    End If
                End If

                If Check_62.CheckState = 1 Then
                    ' gs2 has a strict upper limit and runs from blue through magenta to red. gs2
                    ' = 4 gives red 100 with blue clamped to 255, while gs2 = 14 gives red 255 and
                    ' blue 155.
                    If gs2 > 0 And gs2 < gs2_max Then
                        red = 0
                        green = 0
                        blue = 255
                        red = gs2 * 25
                        If red < 0 Then red = 0
                        If red > 255 Then red = 255

                        blue = 255 - (gs2 - 10) * 25
                        If blue > 255 Then blue = 255
                        If blue < 0 Then blue = 0

                        Dim couleur = Color.FromArgb(255, red, green, blue)
                        Dim unStylo = New Pen(couleur)
                        lgW = 5 : ptX = scrx1 + i * sca1 - lgW / 2 : ptY = scry1 - j * sca1 - lgW / 2
                        Dessin2.DrawRectangle(unStylo, ptX, ptY, lgW, lgW)
                    End If
                End If


                If Check_3.CheckState = 1 Then
                    ' Black squares mark pairs whose two sliding ratios differ by less than 0.1
                    ' either way.
                    If gs1 - gs2 < 0.1 And gs2 - gs1 < 0.1 Then
                        lgW = 6 : ptX = scrx1 + i * sca1 - lgW / 2 : ptY = scry1 - j * sca1 - lgW / 2
                        Dessin2.FillRectangle(Brushes.Black, ptX, ptY, lgW, lgW)
                    End If
                End If

            Next j
        Next i
        '------------------------------------------------

        If Check_5.CheckState = 1 Then
            ' Limit shift for cutting interference, hf - ha - z sin²(alpha_t)/(2 cos beta). It
            ' does not depend on the grid, so it is drawn once as a magenta line across the chart.
            interf_taillage1 = hf1 - ha1 - nbdent1 * Sin(alpha_t) * Sin(alpha_t) / (2 * Cos(beta))
            Dessin2.DrawLine(Pens.Magenta, scrx1 + interf_taillage1 * sca1, scry1 + 1.5 * sca1, scrx1 + interf_taillage1 * sca1, scry1 - 1.5 * sca1)
            interf_taillage2 = hf2 - ha2 - nbdent2 * Sin(alpha_t) * Sin(alpha_t) / (2 * Cos(beta))
            Dessin2.DrawLine(Pens.Magenta, scrx1 - 1.5 * sca1, scry1 - interf_taillage2 * sca1, scrx1 + 1.5 * sca1, scry1 - interf_taillage2 * sca1)
        End If

        '--axe X1 et axe X2
        Dim epG As New System.Drawing.Font("Arial", 6)
        ' Ticks and labels go every 0.1 from -1.5 to 1.5 on both axes. The vertical labels use -i
        ' because screen Y grows downward while X2 grows upward.
        For i = -1.5 To 1.5 Step 0.1
            Dessin2.DrawLine(Pens.Black, scrx1 + i * sca1, scry1 + 1, scrx1 + i * sca1, scry1 - 1)
            Dessin2.DrawLine(Pens.Black, scrx1 + 1, scry1 - i * sca1, scrx1 - 1, scry1 - i * sca1)
            Dessin2.DrawString(Format(i, "0.0"), epG, Brushes.Black, scrx1 + i * sca1, scry1 + 10)
            Dessin2.DrawString(Format(-i, "0.0"), epG, Brushes.Black, scrx1 + 10, scry1 + i * sca1)
        Next i
        Dessin2.DrawLine(Pens.Black, scrx1 + -1.5 * sca1, scry1 - 0, scrx1 + 1.5 * sca1, scry1 - 0)
        Dessin2.DrawLine(Pens.Black, scrx1 + 0, scry1 - -1.5 * sca1, scrx1 + 0, scry1 - 1.5 * sca1)

        Dim axe As New Font("Arial", 10)
        ' The X1 label's x and the X2 label's y are fixed pixel values, not derived from sca1.
        Dessin2.DrawString("X1", axe, Brushes.Black, 390, scry1 - 20)
        Dessin2.DrawString("X2", axe, Brushes.Black, scrx1 - 25, 15)

        If Check_61.CheckState = 1 Then
            lgW = 0.01
            red = 255
            green = 255
            blue = 0

            ' In the gs1 legend, swatch k sits at x = 130 + 7k with the map's 25-per-unit steps.
            ' Red falls from 255 to 5 over k = 0..10; the next loop keeps red at 5 and raises blue
            ' from 0 to 250.
            For i = 0 To 10 Step 1
                red = 255 - i * 25

                Dim couleur = Color.FromArgb(255, red, green, blue)
                Dim uneBrosse = New SolidBrush(couleur)
                lgW = 5 : ptX = 130 + i * 7 : ptY = 540
                Dessin2.FillRectangle(uneBrosse, ptX, ptY, lgW, lgW)

                Dessin2.DrawString("gs1=0", epG, Brushes.Black, 80, 395)
            Next i

            For i = 10 To 20 Step 1
                blue = 0 + (i - 10) * 25
                Dim couleur = Color.FromArgb(255, red, green, blue)
                Dim uneBrosse = New SolidBrush(couleur)
                lgW = 5 : ptX = 130 + i * 7 : ptY = 540
                Dessin2.FillRectangle(uneBrosse, ptX, ptY, lgW, lgW)

                Dessin2.DrawString("gs1>20", epG, Brushes.Black, 300, 395)
            Next i
        End If
        If Check_62.CheckState = 1 Then
            lgW = 0.01
            red = 0
            green = 0
            blue = 255

            ' The gs2 legend sits on the next row: red rises from 0 to 250 with blue at 255, then
            ' blue falls from 255 to 5 with red left at 250.
            For i = 0 To 10 Step 1
                red = i * 25
                Dim couleur = Color.FromArgb(255, red, green, blue)
                Dim uneBrosse = New SolidBrush(couleur)
                lgW = 5 : ptX = 130 + i * 7 : ptY = 550
                Dessin2.FillRectangle(uneBrosse, ptX, ptY, lgW, lgW)

                Dessin2.DrawString("gs2=0", epG, Brushes.Black, 80, 405)
            Next i

            For i = 10 To 20 Step 1
                blue = 255 - (i - 10) * 25
                Dim couleur = Color.FromArgb(255, red, green, blue)
                Dim uneBrosse = New SolidBrush(couleur)
                lgW = 5 : ptX = 130 + i * 7 : ptY = 550
                Dessin2.FillRectangle(uneBrosse, ptX, ptY, lgW, lgW)

                Dessin2.DrawString("gs2>20", epG, Brushes.Black, 300, 405)
            Next i
        End If

        Me.Cursor = Cursors.Default

        ' calcul_engrenage runs only after the whole chart is drawn, never when an error has
        ' jumped to err_.
        calcul_engrenage()

        Exit Sub
err_:
        ' The error text comes from entry 6440 of texte_objets.
        message = texte_objets(6440) 'erreur valeur
        MsgBox(message & " error 110", MsgBoxStyle.Exclamation, titre_logiciel)
    End Sub
#End Region


End Class
