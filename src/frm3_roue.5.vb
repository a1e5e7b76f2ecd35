' Handlers for popup panels that edit one gear's root diameter, tooth height coefficients and root
' fillet radius, plus its helix hand. They read and write shared fields (dpied3, hf3, ha3, dtete3,
' dprimitif3, deport3, module_n, beta, beta3, delta_3) and branch on the string type_engrenage.
' Most handlers push the new values into their display boxes, hide their panel and call
' calcul_engrenage to recompute the gear. AfficherBoiteRfMaxi serves two callers:
' index_calcul_rfmax = 0 shows its panel and fills aff_rf3_max, while 1 runs the search silently
' into aff_rf3. The caller must set the flag to 1 and reset it to 0 afterwards.
Partial Friend Class frm3_roue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in both directions. With Option11 the typed root diameter gives hf3, and with Option12
    ''' the typed hf3 gives dpied3. Each branch's two formulas invert each other. Example for
    ''' "exter" with module_n = 2, nbdent3 = 20, beta = 0, deport3 = 0: hf3 = 1.25 gives dpied3 =
    ''' 2*(20 + 2*(0 - 1.25)) = 35, and 35 gives hf3 = (20 - 17.5)/2 = 1.25.
    ''' </summary>
    Private Sub CalculerBoiteDpied(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        ' Only the value for the checked option is read from its box; the other field keeps its
        ' old value until the Select overwrites it.
        If Option11.Checked = True Then dpied3 = F_ContValNum(aff2_df3.Text, aff2_df3)
        If Option12.Checked = True Then hf3 = F_ContValNum(aff2_hf3.Text, aff2_hf3)

        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere"
                If Option11.Checked = True Then
                    ' A zero or negative root diameter sets hf3 to 0 instead of running the
                    ' formula.
                    If dpied3 <= 0 Then
                        hf3 = 0
                    Else
                        hf3 = (nbdent3 / Math.Cos(beta) - dpied3 / module_n + 2 * deport3) / 2
                    End If
                End If
                If Option12.Checked = True Then
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 - hf3))
                End If

            ' Internal gears reverse the sign, so the root circle lies outside the pitch circle: m
            ' = 2, z = 40, x = 0, hf = 1.25 gives dprimitif3 = 80 and dpied3 = 85. This branch
            ' also overwrites dprimitif3.
            Case "inter", "epicycloidal"
                If Option11.Checked = True Then
                    If dpied3 <= 0 Then
                        hf3 = 0
                    Else
                        dprimitif3 = (module_n * nbdent3) / Math.Cos(beta)
                        hf3 = (dpied3 - dprimitif3 - 2 * module_n * deport3) / (2 * module_n)
                    End If
                End If
                If Option12.Checked = True Then
                    dprimitif3 = (module_n * nbdent3) / Math.Cos(beta)
                    dpied3 = dprimitif3 + 2 * module_n * (deport3 + hf3)
                End If

            ' Same as the external branch, but it uses the gear's own helix angle beta3 instead of
            ' beta.
            Case "gauche"
                If Option11.Checked = True Then
                    If dpied3 <= 0 Then
                        hf3 = 0
                    Else
                        hf3 = (nbdent3 / Math.Cos(beta3) - dpied3 / module_n + 2 * deport3) / 2
                    End If
                End If
                If Option12.Checked = True Then
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta3) + 2 * (deport3 - hf3))
                End If

            ' Uses dprimitif3 as already stored, without recomputing it, and scales the height by
            ' cos(delta_3). Example: 60 - 2*2*1*1.25 = 55 when delta_3 = 0.
            Case "conique"
                If Option11.Checked = True Then
                    If dpied3 <= 0 Then
                        hf3 = 0
                    Else
                        hf3 = (dprimitif3 - dpied3) / (2 * module_n * Math.Cos(delta_3))
                    End If
                End If
                If Option12.Checked = True Then
                    dpied3 = dprimitif3 - 2 * module_n * Math.Cos(delta_3) * hf3
                End If

        End Select
        aff_df3.Text = Format(dpied3, "0.000")
        aff_hf3.Text = Format(hf3, "0.000")
        choix_dpied.Visible = False
        calcul_engrenage()
    End Sub

    Private Sub FermerBoiteDpied(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        choix_dpied.Visible = False
    End Sub

    ''' <summary>
    ''' Hides all five panels and centres each one horizontally at y = 150. It then resets the
    ''' height choice to the first pair before showing the height panel.
    ''' </summary>
    Public Sub AfficherBoiteHauteurDent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        choix_deport.Visible = False
        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        ' x = (MDIdenture width - panel width)/2; a 1000-wide parent and a 400-wide panel give x =
        ' 300.
        choix_deport.Location = New Point((MDIdenture.Width - (choix_deport.Width)) / 2, 150)
        choix_dtete.Location = New Point((MDIdenture.Width - (choix_dtete.Width)) / 2, 150)
        choix_dpied.Location = New Point((MDIdenture.Width - (choix_dpied.Width)) / 2, 150)
        choix_hauteur_dent.Location = New Point((MDIdenture.Width - (choix_hauteur_dent.Width)) / 2, 150)
        choix_rf_max.Location = New Point((MDIdenture.Width - (choix_rf_max.Width)) / 2, 150)
        RadioButton_1_00_1_25.Checked = True
        RadioButton_1_05_1_30.Checked = False
        RadioButton_1_10_1_35.Checked = False
        RadioButton_1_15_1_40.Checked = False
        RadioButton_1_20_1_45.Checked = False
        RadioButton_1_25_1_50.Checked = False
        choix_hauteur_dent.Visible = True
        choix_hauteur_dent.BringToFront()
    End Sub

    ''' <summary>
    ''' Each radio button sets an addendum and dedendum pair, always with hf3 = ha3 + 0.25. If none
    ''' is checked, the previous values stay. Tip and root diameters are then rebuilt from the
    ''' chosen pair.
    ''' </summary>
    Private Sub changement_hauteur_dent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton_1_00_1_25.Checked = True Then
            ha3 = 1
            hf3 = 1.25
        End If
        If RadioButton_1_05_1_30.Checked = True Then
            ha3 = 1.05
            hf3 = 1.3
        End If
        If RadioButton_1_10_1_35.Checked = True Then
            ha3 = 1.1
            hf3 = 1.35
        End If
        If RadioButton_1_15_1_40.Checked = True Then
            ha3 = 1.15
            hf3 = 1.4
        End If
        If RadioButton_1_20_1_45.Checked = True Then
            ha3 = 1.2
            hf3 = 1.45
        End If
        If RadioButton_1_25_1_50.Checked = True Then
            ha3 = 1.25
            hf3 = 1.5
        End If
        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere"
                ' Example: m = 2, z = 20, beta = 0, x = 0.5, ha = 1, hf = 1.25 gives dpied3 =
                ' 2*(20 - 1.5) = 37 and dtete3 = 2*(20 + 3) = 46.
                dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 - hf3))
                dtete3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + ha3))

            ' For internal gears the root adds hf3 and the tip subtracts ha3, the reverse of
            ' external gears.
            Case "inter", "epicycloidal"
                dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + hf3))
                dtete3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 - ha3))

            Case "gauche"
                dpied3 = module_n * (nbdent3 / Math.Cos(beta3) + 2 * (deport3 - hf3))
                dtete3 = module_n * (nbdent3 / Math.Cos(beta3) + 2 * (deport3 + ha3))

            Case "conique"
                dtete3 = dprimitif3 + 2 * module_n * Math.Cos(delta_3) * ha3
                dpied3 = dprimitif3 - 2 * module_n * Math.Cos(delta_3) * hf3

        End Select

        aff_da3.Text = Format(dtete3, "0.000")
        aff_df3.Text = Format(dpied3, "0.000")

        aff_ha3.Text = Format(ha3, "0.000")
        aff_hf3.Text = Format(hf3, "0.000")

        choix_hauteur_dent.Visible = False
        ' When Check0 is ticked, the fillet radius is recomputed for the new root diameter. Flag
        ' value 1 keeps the panel hidden and sends the result to aff_rf3. Resetting it to 0 makes
        ' later direct calls show the panel again.
        If Check0.CheckState = CheckState.Checked Then
            index_calcul_rfmax = 1
            AfficherBoiteRfMaxi()
            index_calcul_rfmax = 0
        End If

        calcul_engrenage()
    End Sub

    Private Sub FermerBoiteHauteurDent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
        choix_hauteur_dent.Visible = False
    End Sub

    ''' <summary>
    ''' Sets the same ha3/hf3 fields as changement_hauteur_dent but recomputes no diameters. It only
    ''' shows the pair in the option labels, relying on implicit conversion of the numbers to text.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If RadioButton_1_00_1_25.Checked = True Then
            ha3 = 1
            hf3 = 1.25
        End If
        If RadioButton_1_05_1_30.Checked = True Then
            ha3 = 1.05
            hf3 = 1.3
        End If
        If RadioButton_1_10_1_35.Checked = True Then
            ha3 = 1.1
            hf3 = 1.35
        End If
        If RadioButton_1_15_1_40.Checked = True Then
            ha3 = 1.15
            hf3 = 1.4
        End If
        If RadioButton_1_20_1_45.Checked = True Then
            ha3 = 1.2
            hf3 = 1.45
        End If
        If RadioButton_1_25_1_50.Checked = True Then
            ha3 = 1.25
            hf3 = 1.5
        End If
        aff_ha_option.Text = ha3
        aff_hf_option.Text = hf3
    End Sub

    ''' <summary>
    ''' Finds the largest root fillet radius by stepping a trial radius i. For each i it computes a
    ''' polar point X_df_rf on the root circle and stops once that point reaches the middle of the
    ''' tooth space. The i at exit is the result.
    ''' </summary>
    Public Sub AfficherBoiteRfMaxi()
        ' Any runtime error jumps to the handler, which shows message 6430 with " error 430"
        ' appended.
        On Error GoTo GestionErreur
        choix_deport.Visible = False
        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        choix_deport.Location = New Point((MDIdenture.Width - (choix_deport.Width)) / 2, 150)
        choix_dtete.Location = New Point((MDIdenture.Width - (choix_dtete.Width)) / 2, 150)
        choix_dpied.Location = New Point((MDIdenture.Width - (choix_dpied.Width)) / 2, 150)
        choix_hauteur_dent.Location = New Point((MDIdenture.Width - (choix_hauteur_dent.Width)) / 2, 150)
        choix_rf_max.Location = New Point((MDIdenture.Width - (choix_rf_max.Width)) / 2, 150)
        If index_calcul_rfmax = 0 Then
            choix_rf_max.Visible = True
            choix_rf_max.BringToFront()
        End If

        ' Copies this gear's fields into the working fields used by the search.
        dbase = dbase3
        dpied = dpied3
        nbdent = nbdent3
        deport = deport3
        st = st3
        dprimitif = dprimitif3
        ' With no root diameter there is nothing to search, and the display boxes are left
        ' unchanged.
        If dpied = 0 Then
            Exit Sub
        End If
        rbase = dbase / 2
        rpied = dpied / 2
        ' Involute function inv(a) = tan a - a; alpha_t = 0.349 rad (20°) gives about 0.0149.
        invalpha_t = Math.Tan(alpha_t) - alpha_t
        ' Angle from the tooth centreline to the start of the involute on the base circle, widened
        ' by the profile shift through 2*deport*tan(alpha_n).
        anglephib = (1 / nbdent) * ((Math.PI / 2) + (2 * deport * Math.Tan(alpha_n))) + invalpha_t
        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere", "gauche"
                ' Middle of the tooth space, half a pitch angle from the vertical; nbdent = 20
                ' gives pi/2 - pi/20, about 81°.
                betapied = (Math.PI) / 2 - ((2 * Math.PI) / nbdent) / 2
                X_df = rpied * Math.Cos(betapied)
                Y_df = rpied * Math.Sin(betapied)
                ' With module_t = 2, i runs 0.02 to 6 in steps of 0.02, at most 300 trials. If no
                ' Exit For happens, i ends one step beyond 3*module_t, which triggers the warning
                ' below.
                For i = (0.01 * module_t) To (3 * module_t) Step (0.01 * module_t)
                    ' The fillet centre at rpied + i lies below the base circle. The fillet meets
                    ' the straight radial flank, offset by asin(i/(rpied + i)).
                    If (rpied + i) < rbase Then
                        longpied = rpied + i
                        angleteta = (Math.PI / 2) - (anglephib)
                        alphapied = Math.Asin(i / longpied)
                        tetapied = angleteta - alphapied
                        X_df_rf = rpied * Math.Cos(tetapied)
                        Y_df_rf = rpied * Math.Sin(tetapied)
                    End If
                    ' At or above the base circle the fillet meets the involute, so the involute
                    ' point's polar angle adds invPhi.
                    If (rpied + i) >= rbase Then
                        longpied = rpied + i
                        anglePhi2 = Math.Acos(rbase / longpied)
                        longa = longpied * Math.Sin(anglePhi2)
                        longb = longa - i
                        anglePhi1 = Math.Atan(longb / rbase)
                        longptdev = longb / Math.Sin(anglePhi1)
                        anglePhi = Math.Acos(rbase / longptdev)
                        invPhi = Math.Tan(anglePhi) - anglePhi
                        angleteta = (Math.PI / 2) - (anglephib) + invPhi
                        deltaPhi = anglePhi2 - anglePhi1
                        X_df_rf = rpied * Math.Cos(angleteta - deltaPhi)
                        Y_df_rf = rpied * Math.Sin(angleteta - deltaPhi)
                    End If
                    ' Both points lie on radius rpied, so comparing X compares angles: a larger X
                    ' means the fillet has reached the mid-space angle.
                    If (X_df_rf >= X_df) Then Exit For
                Next i
            Case "inter", "epicycloidal"
                ' Internal gears place the fillet centre inside the root circle at rpied - i. The
                ' search stops when the point's X falls to one step or less.
                For i = (0.01 * module_t) To (3 * module_t) Step (0.01 * module_t)
                    longcenrt = rpied - i
                    anglePhi1 = Math.Acos(rbase / longcenrt)
                    invPhi1 = Math.Tan(anglePhi1) - anglePhi1
                    longb = longcenrt * Math.Sin(anglePhi1)
                    longa = longb + i
                    anglePhi2 = Math.Atan(longa / rbase)
                    longptdev = rbase / Math.Cos(anglePhi2)
                    anglePhi = Math.Acos(rbase / longptdev)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    angleteta = (Math.PI / 2) - (anglephib) + invPhi
                    deltaPhi = anglePhi2 - anglePhi1
                    X_df_rf = rpied * Math.Cos(angleteta + deltaPhi)
                    If X_df_rf <= (0.01 * module_t) Then Exit For
                Next i
        End Select
        ' The flag decides which box receives the result.
        If index_calcul_rfmax = 0 Then aff_rf3_max.Text = Format(i, "0.00")
        If index_calcul_rfmax = 1 Then aff_rf3.Text = Format(i, "0.00")
        ' Reached only when the search ran out without meeting its stop condition.
        If i >= 3 * module_t Then
            message = texte_objets(6430)
            MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
        End If
        aff_rf3_max.Focus()
        Exit Sub

GestionErreur:
        message = texte_objets(6430)
        MsgBox(message & " error 430", MsgBoxStyle.Exclamation, titre_logiciel)
    End Sub

    ''' <summary>
    ''' Accepts the maximum found as the actual fillet radius and recomputes the gear.
    ''' </summary>
    Private Sub ValiderBoiteRfMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command16.Click
        aff_rf3.Text = aff_rf3_max.Text
        calcul_engrenage()
        choix_rf_max.Visible = False
    End Sub

    Private Sub FermerBoiteRfMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command17.Click
        choix_rf_max.Visible = False
    End Sub

    ''' <summary>
    ''' Derives the mating helix hand. External and rack pairs get the opposite hand, internal and
    ''' worm pairs the same hand. "gauche" and "conique" leave the other hands unchanged. For
    ''' "epicycloidal", sensHelice1 gets the opposite hand and sensHelice2 the same hand.
    ''' </summary>
    Private Sub aff_sens3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sens3.SelectedIndexChanged
        sensHelice3 = aff_sens3.Text
        ' A zero hand is copied to sensHelice1 for every gear type, before the type-specific
        ' rules.
        If sensHelice3 = sensHeliceZero Then sensHelice1 = sensHeliceZero

        Select Case type_engrenage
            Case "exter", "cremaillere"
                If sensHelice3 = sensHeliceGauche Then sensHelice1 = sensHeliceDroite
                If sensHelice3 = sensHeliceDroite Then sensHelice1 = sensHeliceGauche
            Case "inter", "roue-vis"
                If sensHelice3 = sensHeliceGauche Then sensHelice1 = sensHeliceGauche
                If sensHelice3 = sensHeliceDroite Then sensHelice1 = sensHeliceDroite
            Case "gauche"
            Case "conique"
            Case "epicycloidal"
                If sensHelice3 = sensHeliceZero Then sensHelice2 = sensHeliceZero
                If sensHelice3 = sensHeliceGauche Then
                    sensHelice1 = sensHeliceDroite
                    sensHelice2 = sensHeliceGauche
                End If
                If sensHelice3 = sensHeliceDroite Then
                    sensHelice1 = sensHeliceGauche
                    sensHelice2 = sensHeliceDroite
                End If
        End Select

        ' Only the epicycloidal case writes the derived hands back to the two other forms'
        ' selectors.
        Select Case type_engrenage
            Case "epicycloidal"
                frm1_pignon.aff_sens1.Text = sensHelice1
                frm2_roue.aff_sens2.Text = sensHelice2

        End Select
        ' Called directly with a Nothing sender to rerun the data entry processing after the hands
        ' change.
        entree_donnee_2(Nothing, New System.EventArgs())
    End Sub

End Class
