' Finds, for an external (types index 1) or internal (index 2) gear pair, the shift coefficient of
' gear 1 that makes the specific sliding of both gears equal within a tolerance, then shows
' diameters, contact ratios, an interference flag and the working centre distance. The search
' reads and writes shared fields and calls calcul_engrenage before and after it runs, and a button
' copies its results into the pinion, wheel and housing forms. Small converters turn decimal
' degrees, degrees-minutes-seconds and radians into each other, switch between torque units, and
' turn diametral pitch into module, each acting only when Enter is pressed. Other handlers
' recompute the gearing when VDI 2736 inputs change, or show a coefficient text file.
Option Strict Off
Option Explicit On
Partial Public Class frm_outils_divers
    Inherits System.Windows.Forms.Form

#Region "Moyens de calculs"
    ''' <summary>
    ''' Runs on every edit of its inputs or of the gearing type. It scans deport1 upward from -1 in
    ''' steps of 0.001, about 1990 trials, rebuilding the whole mesh geometry on each trial. It
    ''' stops at the first shift whose two sliding values differ by less than ecart_gs, or gives up
    ''' at 0.99 with a message.
    ''' </summary>
    Public Sub CalculEgalisationGlissement(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff1_ecart_gs.TextChanged, aff1_ha2.TextChanged, aff1_ha1.TextChanged, aff1_somme_X.TextChanged, aff1_jeu_entraxe.TextChanged, types.SelectedIndexChanged
        'le soucis de cette subroutine, c'est de rechercher la valeur de x1 (et donc x2), qui va annuler la différence de glissement (gs) entre
        'le pignon et la roue et donner un engrènement égal

        On Error GoTo ErrorHandler

        ' Returns while IsInitializing is set, so filling the controls in code does not start the
        ' search.
        If IsInitializing Then Return

        ' Refreshes the shared gear values before the loop reads them, such as dbase1, dbase2,
        ' beta, alpha_t, module_t and invalpha_t, none of which are assigned here.
        Call calcul_engrenage()

        ' Only external (1) and internal (2) gearing are handled; any other selection goes to the
        ' message in the Else branch.
        If types.SelectedIndex = 1 Or types.SelectedIndex = 2 Then

            somme_deport = F_ContValNum(aff1_somme_X.Text, aff1_somme_X)
            ha1 = F_ContValNum(aff1_ha1.Text, aff1_ha1)
            ha2 = F_ContValNum(aff1_ha2.Text, aff1_ha2)
            hf1 = F_ContValNum(aff1_hf1.Text, aff1_hf1)
            hf2 = F_ContValNum(aff1_hf2.Text, aff1_hf2)
            jeu_entraxe = F_ContValNum(aff1_jeu_entraxe.Text, aff1_jeu_entraxe)
            ecart_gs = F_ContValNum(aff1_ecart_gs.Text, aff1_ecart_gs)

            ' The outputs are blanked first, so a failed search or an error leaves no stale
            ' results on screen.
            aff1_x1.Text = ""
            aff1_x2.Text = ""
            aff1_gs1.Text = ""
            aff1_gs2.Text = ""
            aff1_da1.Text = ""
            aff1_da2.Text = ""
            aff1_df1.Text = ""
            aff1_df2.Text = ""
            aff1_interference.Text = ""
            aff1_epsilonA.Text = ""
            aff1_epsilonG.Text = ""
            aff1_new_a1.Text = ""

            aff1_interference.BackColor = System.Drawing.Color.White


            ' Zero inputs are replaced by small or unit values so the divisions by module and
            ' tooth counts below stay finite; the replacements remain in the shared fields.
            If module_n = 0 Then module_n = 0.1
            If alpha_n = 0 Then alpha_n = 0.0001
            If nbdent1 = 0 Then nbdent1 = 1
            If nbdent2 = 0 Then nbdent2 = 1

            'pour l'engrenage externe, la somme des déports est constante,

            deport1 = -1

            ' Loop body: derive x2, diameters, working angle and centre distance, path of contact,
            ' interference, contact ratios and sliding, then test.
            Do

                'on commence par calculer le déport du second pignon en fonction de ce qu'il reste après que le premier pignon
                'ait été déporté
                Select Case types.SelectedIndex
                    ' External gearing keeps x1 + x2 fixed, for example sum 0.3 and x1 = -0.2 give
                    ' x2 = 0.5; internal gearing keeps x2 - x1 fixed at the sum.
                    Case 1
                        deport2 = somme_deport - deport1
                    Case 2
                        deport2 = somme_deport + deport1
                End Select

                Select Case types.SelectedIndex
                    Case 1
                        ' Tip diameter is m_n(z/cos beta + 2(x + ha)) and root diameter is
                        ' m_n(z/cos beta + 2(x - hf)).
                        dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                        dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
                        dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                        dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
                    Case 2
                        dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                        ' For the internal wheel the signs flip because its teeth point inward, so
                        ' its tip circle lies inside and its root circle outside the reference
                        ' circle.
                        dtete2 = module_n * (nbdent2 / Math.Cos(beta) - 2 * (ha2 - deport2))
                        dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                        dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + hf2))
                End Select

                ' The tip pressure angle comes from cos(alpha_a) = db/da. If a tip diameter is not
                ' larger than its base diameter, Math.Acos returns NaN, which spreads to gs1 and
                ' gs2 and makes the exit test fail.
                alpha_a1 = Math.Acos(dbase1 / dtete1)
                alpha_a2 = Math.Acos(dbase2 / dtete2)
                ' Involute function: inv(alpha) = tan(alpha) - alpha.
                invalpha_a1 = Math.Tan(alpha_a1) - alpha_a1
                invalpha_a2 = Math.Tan(alpha_a2) - alpha_a2


                Select Case types.SelectedIndex
                    Case 1
                        ' Working involute for zero backlash: inv(alpha_wt) = inv(alpha_t) + 2
                        ' tan(alpha_n)(x1 + x2)/(z1 + z2); the internal case uses the differences
                        ' x2 - x1 and z2 - z1.
                        invalpha_wt0 = invalpha_t + 2 * Math.Tan(alpha_n) * (deport1 + deport2) / (nbdent1 + nbdent2)
                    Case 2
                        invalpha_wt0 = invalpha_t + 2 * Math.Tan(alpha_n) * (deport2 - deport1) / (nbdent2 - nbdent1)
                End Select

                alpha_wt0 = F_involute(invalpha_wt0)

                Select Case types.SelectedIndex
                    Case 1
                        ' Centre distance a = m_t (z1 ± z2)/2 times cos(alpha_t)/cos(alpha_wt0),
                        ' evaluated left to right.
                        entraxe_min = module_t * (nbdent1 + nbdent2) / 2 * (Math.Cos(alpha_t) / Math.Cos(alpha_wt0))
                    Case 2
                        entraxe_min = module_t * (nbdent2 - nbdent1) / 2 * (Math.Cos(alpha_t) / Math.Cos(alpha_wt0))
                End Select

                Select Case types.SelectedIndex
                    Case 1
                        ' The requested clearance widens an external pair and is subtracted for an
                        ' internal pair.
                        entraxe_w = entraxe_min + jeu_entraxe
                    Case 2
                        entraxe_w = entraxe_min - jeu_entraxe
                End Select

                Select Case types.SelectedIndex
                    Case 1
                        ' A larger centre distance gets its own working angle from cos(alpha_wt) =
                        ' (z1 + z2) m_n cos(alpha_t)/(2 a cos beta). A zero or negative clearance
                        ' clamps the distance back to entraxe_min and reuses alpha_wt0.
                        If entraxe_w > entraxe_min Then
                            alpha_wt1 = Math.Acos((nbdent2 + nbdent1) * (module_n * Math.Cos(alpha_t) / (2 * entraxe_w * Math.Cos(beta))))
                        End If
                        If entraxe_w <= entraxe_min Then
                            entraxe_w = entraxe_min
                            alpha_wt1 = alpha_wt0
                        End If
                    Case 2

                        ' For internal gearing, a distance at or above entraxe_min is clamped. A
                        ' smaller one recomputes the angle only while it stays at least (da2 -
                        ' da1)/2 with both tip diameters positive; otherwise alpha_wt1 keeps the
                        ' value it held before.
                        If entraxe_w >= entraxe_min Then
                            entraxe_w = entraxe_min
                            alpha_wt1 = alpha_wt0
                        End If
                        If entraxe_w < entraxe_min And entraxe_w >= (dtete2 - dtete1) / 2 And dtete1 > 0 And dtete2 > 0 Then
                            alpha_wt1 = Math.Acos((nbdent2 - nbdent1) * (module_n * Math.Cos(alpha_t) / (2 * entraxe_w * Math.Cos(beta))))
                        End If
                End Select


                'calcul du contact de la denture z1

                Select Case types.SelectedIndex
                    Case 1
                        ' AI and IB are the lengths along the line of action from the pitch point
                        ' to the tip contact points, each base radius times (tan alpha_a - tan
                        ' alpha_wt). The internal wheel term is reversed because its tip is on the
                        ' other side.
                        AI = dbase2 / 2 * (Math.Tan(alpha_a2) - Math.Tan(alpha_wt1))
                        IB = dbase1 / 2 * (Math.Tan(alpha_a1) - Math.Tan(alpha_wt1))
                    Case 2
                        AI = dbase2 / 2 * (Math.Tan(alpha_wt1) - Math.Tan(alpha_a2))
                        IB = dbase1 / 2 * (Math.Tan(alpha_a1) - Math.Tan(alpha_wt1))

                End Select

                'calcul de l'interférence de taille de l'engrenage

                IT1 = dbase1 / 2 * Math.Tan(alpha_wt1)
                ' IT1 and IT2 run from the pitch point to where the line of action touches each
                ' base circle.
                IT2 = dbase2 / 2 * Math.Tan(alpha_wt1)

                Select Case types.SelectedIndex
                    Case 1
                        ' Interference is flagged when contact runs past a tangency point. If a
                        ' length equals its limit exactly, neither branch matches and interference
                        ' keeps its previous value.
                        If AI < IT1 And IB < IT2 Then interference = "NON"
                        If AI > IT1 Or IB > IT2 Then interference = "OUI"
                    Case 2
                        ' For internal gearing this is the distance from the wheel centre to T1,
                        ' by Pythagoras from the wheel base radius and the pitch-radius difference
                        ' times sin(alpha_wt). A wheel tip radius not beyond it counts as
                        ' interference.
                        valeurO2T1 = Math.Sqrt((dbase2 / 2) ^ 2 + ((dprimitif2 / 2 - dprimitif1 / 2) * Math.Sin(alpha_wt1)) ^ 2)
                        If dtete2 / 2 > valeurO2T1 Then interference = "NON"
                        If dtete2 / 2 <= valeurO2T1 Then interference = "OUI"
                End Select

                ' With internal interference, AI is capped at IT1 so the contact ratio counts only
                ' the usable path.
                If types.SelectedIndex = 2 And interference = "OUI" Then AI = IT1

                ' Transverse contact ratio is the path length over the transverse base pitch; for
                ' example AI + IB = 9, m_t = 2 and alpha_t = 20 degrees give a base pitch of about
                ' 5.904 and a ratio of about 1.52.
                epsilonA = (AI + IB) / (pi * module_t * Math.Cos(alpha_t))

                ' Overlap ratio b tan(beta)/(pi m_t) is zero for spur gears.
                epsilonB = largdent_min * Math.Tan(beta) / (pi * module_t)

                ' Without transverse contact the total ratio is forced to zero as well.
                If epsilonA = 0 Then epsilonB = 0

                epsilonG = epsilonA + epsilonB

                Select Case types.SelectedIndex
                    Case 1
                        ' Specific sliding at the two ends of the path of contact, built from the
                        ' tangency lengths and the ratio z1/z2; the search tries to make gs1 and
                        ' gs2 equal.
                        gs1 = (nbdent1 / nbdent2 * (IT2 + AI) - (IT1 - AI)) / (IT1 - AI)
                        gs2 = (IT1 + IB - nbdent1 / nbdent2 * (IT2 - IB)) / (nbdent1 / nbdent2 * (IT2 - IB))
                    Case 2
                        gs1 = 1 - (IT2 - AI) / (nbdent2 / nbdent1 * (IT1 - AI))
                        gs2 = 1 - nbdent2 / nbdent1 * (IT1 + IB) / (IT2 + IB)
                End Select

                ' The two tests together mean |gs1 - gs2| < ecart_gs. A zero or negative
                ' tolerance, or NaN sliding, never satisfies it, so the scan runs to the failure
                ' message.
                If gs1 - gs2 < ecart_gs And gs2 - gs1 < ecart_gs Then Exit Do
                'On continue tant que le déport du pignon 1 est inférieur à 0.999 (inutile de
                'continuer au delà

                If deport1 >= 0.99 Then
                    ' On failure the outputs stay blank and the closing calcul_engrenage call is
                    ' skipped.
                    message = "modification of the shift coefficients do not allow to cancel" & Chr(13)
                    message = message & "the difference in sliding between the tooth profiles."
                    MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
                    Cursor = System.Windows.Forms.Cursors.Default
                    Exit Sub

                End If
                'siginon, on recommence le calcul, en augmentant le déport du pignon 1
                deport1 = deport1 + 0.001

            Loop While (deport1 <= 1)

            ' Only reached through the exit test, so the values shown belong to the shift that
            ' equalised the sliding.
            aff1_x1.Text = Format(deport1, "0.0000")
            aff1_x2.Text = Format(deport2, "0.0000")
            aff1_gs1.Text = Format(gs1, "0.000")
            aff1_gs2.Text = Format(gs2, "0.000")
            aff1_da1.Text = Format(dtete1, "0.000")
            aff1_da2.Text = Format(dtete2, "0.000")
            aff1_df1.Text = Format(dpied1, "0.000")
            aff1_df2.Text = Format(dpied2, "0.000")
            aff1_interference.Text = interference
            aff1_epsilonA.Text = Format(epsilonA, "0.000")
            aff1_epsilonG.Text = Format(epsilonG, "0.000")
            aff1_new_a1.Text = Format(entraxe_w, "0.000")

            ' Recomputes the gearing again after the results are written.
            Call calcul_engrenage()


        Else

            ' Reached for any gearing type other than 1 or 2.
            message = "calculation impossible for any gearings!"
            MsgBox(message, MsgBoxStyle.Information, titre_logiciel)

        End If


        Exit Sub

' Any run-time error in the method lands here; outputs already blanked stay blank and the cursor
' is restored.
ErrorHandler:
        Me.Cursor = System.Windows.Forms.Cursors.Default
        message = "Calculation impossible, do some changes"
        MsgBox(message & " error 420", MsgBoxStyle.Critical, titre_logiciel)

    End Sub

    ''' <summary>
    ''' Copies the displayed text as it stands, blank if the search failed, into the pinion, wheel
    ''' and housing forms. This tool is closed before the gearing is recomputed.
    ''' </summary>
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button11.Click
        'affiche les valeurs calculées dans les caractéristiques des engrenages
        frm1_pignon.aff_x1.Text = aff1_x1.Text
        frm1_pignon.aff_da1.Text = aff1_da1.Text
        frm1_pignon.aff_ha1.Text = aff1_ha1.Text
        frm1_pignon.aff_df1.Text = aff1_df1.Text
        frm1_pignon.aff_hf1.Text = aff1_hf1.Text
        frm2_roue.aff_x2.Text = aff1_x2.Text
        frm2_roue.aff_da2.Text = aff1_da2.Text
        frm2_roue.aff_ha2.Text = aff1_ha2.Text
        frm2_roue.aff_df2.Text = aff1_df2.Text
        frm2_roue.aff_hf2.Text = aff1_hf2.Text
        frm0_carter.aff_aw.Text = aff1_new_a1.Text
        Close()

        Call calcul_engrenage()

    End Sub
#End Region

    ''' <summary>
    ''' All four buttons show the same text file from the DOCS folder under the application
    ''' directory.
    ''' </summary>
    Private Sub Affiche_Coef_VDI2736(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button2.Click, Button1.Click, Button4.Click
        'pour affichage le fichier coef_vdi2736

        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\Coef_VDI2736.TXT"
        frm_information.affichage_fichier(FileFichier, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Recomputes only while index_calcul_boucle is 0, and then clears
    ''' index_calcul_tolerance_effectue so the tolerance step is marked as not yet done.
    ''' </summary>
    Private Sub entree_donnee_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
            aff_VDI_w1.TextChanged, aff_VDI_Ft.TextChanged, aff_VDI_RlambdaG.TextChanged, aff_VDI_phi_dyn.TextChanged, aff_VDI_Ag.TextChanged, aff_VDI_ED.TextChanged, aff_VDI_teta_0.TextChanged, aff_VDI_kteta_FuB.TextChanged, aff_VDI_kteta_Fla.TextChanged

        If IsInitializing Then Return

        If index_calcul_boucle = 0 Then
            Call calcul_engrenage()
            index_calcul_tolerance_effectue = False
        End If

    End Sub

    ''' <summary>
    ''' Any key clears the derived boxes; only Enter (13) converts decimal degrees into degrees,
    ''' minutes, seconds and radians, for example 12.5 gives 12, 30, 0.
    ''' </summary>
    Private Sub angle_dec_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles angle_dec.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)


        angle_deg.Text = ""
        angle_min.Text = ""
        angle_sec.Text = ""
        angle_rad.Text = ""

        If KeyAscii = 13 Then

            valeur = F_ContValNum(angle_dec.Text, angle_dec)
            angle_deg.Text = Format(Int(CDbl(valeur)), "0")
            minutes = (valeur - Int(CDbl(valeur))) * 60
            ' A minute value within 1e-6 below the next whole number is snapped up, so 5.9999999
            ' shows as 6 minutes and 0 seconds rather than 5 and 60.
            If Int(minutes) + 1 - minutes < 0.000001 Then
                minutes = Int(minutes) + 1
            End If
            secondes = (minutes - Int(minutes)) * 60
            angle_min.Text = Format(Int(minutes), "0")
            ' Seconds are rounded to whole numbers.
            angle_sec.Text = Format(secondes, "0")
            angle_rad.Text = Format(valeur * pi / 180, "0.000000")

        End If

    End Sub

    ''' <summary>
    ''' Enter in any of the three DMS boxes reads all three, for example 10, 30, 36 gives 10 + 0.5 +
    ''' 0.01 = 10.51 degrees.
    ''' </summary>
    Private Sub angle_deg_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles angle_deg.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)


        angle_dec.Text = ""
        angle_rad.Text = ""

        If KeyAscii = 13 Then

            valeur_deg = F_ContValNum(angle_deg.Text, angle_deg)
            valeur_min = F_ContValNum(angle_min.Text, angle_min)
            valeur_sec = F_ContValNum(angle_sec.Text, angle_sec)
            angle_degres = valeur_deg + valeur_min / 60 + valeur_sec / 3600
            angle_dec.Text = Format(angle_degres, "0.0000")
            angle_rad.Text = Format(angle_degres * pi / 180, "0.000000")

        End If

    End Sub

    ''' <summary>
    ''' Same conversion as for the degree box, triggered from the minutes box.
    ''' </summary>
    Private Sub angle_min_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles angle_min.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        angle_dec.Text = ""
        angle_rad.Text = ""

        If KeyAscii = 13 Then

            valeur_deg = F_ContValNum(angle_deg.Text, angle_deg)
            valeur_min = F_ContValNum(angle_min.Text, angle_min)
            valeur_sec = F_ContValNum(angle_sec.Text, angle_sec)
            angle_degres = valeur_deg + valeur_min / 60 + valeur_sec / 3600
            angle_dec.Text = Format(angle_degres, "0.0000")
            angle_rad.Text = Format(angle_degres * pi / 180, "0.000000")

        End If

    End Sub

    ''' <summary>
    ''' Converts radians into the other forms, for example 1 rad gives about 57.2958 degrees, 17
    ''' minutes and 45 seconds.
    ''' </summary>
    Private Sub angle_rad_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles angle_rad.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)


        angle_dec.Text = ""
        angle_deg.Text = ""
        angle_min.Text = ""
        angle_sec.Text = ""

        If KeyAscii = 13 Then

            valeur = F_ContValNum(angle_rad.Text, angle_rad)
            angle_deg.Text = Format(Int(valeur * 180 / pi), "0.0000")
            minutes = (valeur * 180 / pi - Int(valeur * 180 / pi)) * 60
            If Int(minutes) + 1 - minutes < 0.000001 Then
                minutes = Int(minutes) + 1
            End If
            secondes = (minutes - Int(minutes)) * 60
            angle_min.Text = Format(Int(minutes), "0")
            angle_sec.Text = Format(secondes, "0")
            angle_dec.Text = Format(valeur * 180 / pi, "0.000000")

        End If

    End Sub

    ''' <summary>
    ''' Same conversion as for the degree box, triggered from the seconds box.
    ''' </summary>
    Private Sub angle_sec_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles angle_sec.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)


        angle_dec.Text = ""
        angle_rad.Text = ""

        If KeyAscii = 13 Then

            valeur_deg = F_ContValNum(angle_deg.Text, angle_deg)
            valeur_min = F_ContValNum(angle_min.Text, angle_min)
            valeur_sec = F_ContValNum(angle_sec.Text, angle_sec)
            angle_degres = valeur_deg + valeur_min / 60 + valeur_sec / 3600
            angle_dec.Text = Format(angle_degres, "0.0000")
            angle_rad.Text = Format(angle_degres * pi / 180, "0.000000")

        End If

    End Sub


    ''' <summary>
    ''' Torque in N·m: times 1000 gives N·mm, and dividing by 0.112985, the N·m in one lbf·in, gives
    ''' lbf·in, so 1 N·m is about 8.8507 lbf·in.
    ''' </summary>
    Private Sub couple_J_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles couple_J.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)

        'conversion couple => lbf.Po  et => N.mm

        couple_Nmm.Text = ""
        couple_lbfpo.Text = ""

        If KeyAscii = 13 Then
            valeur = F_ContValNum(couple_J.Text, couple_J)
            couple_Nmm.Text = Format(valeur * 1000, "0.000")
            couple_lbfpo.Text = Format(valeur / 0.112985, "0.00000")
        End If

    End Sub

    ''' <summary>
    ''' lbf·in goes to N·m first, then to N·mm by dividing by 0.001.
    ''' </summary>
    Private Sub couple_lbfpo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles couple_lbfpo.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)
        'conversion couple => lbf.Po  et => N.mm

        couple_Nmm.Text = ""
        couple_J.Text = ""

        If KeyAscii = 13 Then
            valeur = F_ContValNum(couple_lbfpo.Text, couple_lbfpo)
            couple_J.Text = Format(valeur * 0.112985, "0.000")
            couple_Nmm.Text = Format(valeur * 0.112985 / 0.001, "0.000")

        End If

    End Sub

    ''' <summary>
    ''' N·mm goes to N·m by the factor 0.001, then to lbf·in.
    ''' </summary>
    Private Sub couple_Nmm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles couple_Nmm.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)
        'conversion couple => lbf.Po  et => N.mm

        couple_lbfpo.Text = ""
        couple_J.Text = ""

        If KeyAscii = 13 Then
            valeur = F_ContValNum(couple_Nmm.Text, couple_Nmm)
            couple_lbfpo.Text = Format(valeur * 0.001 / 0.112985, "0.00000")
            couple_J.Text = Format(valeur * 0.001, "0.000")

        End If

    End Sub

    ''' <summary>
    ''' Module in mm is 25.4 divided by diametral pitch, for example 10 teeth per inch gives 2.54.
    ''' </summary>
    Private Sub d_pitch_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles d_pitch.KeyPress
        KeyAscii = Asc(eventArgs.KeyChar)

        modu.Text = ""

        If KeyAscii = 13 Then
            valeur = F_ContValNum(d_pitch.Text, d_pitch)
            modu.Text = Format(25.4 / valeur, "0.00000")

        End If

    End Sub

End Class
