' Draws the tooth profile of a rack into the shared buffered graphics surface and, when trace_DXF
' is set, writes the same lines and arcs to fileDXF. It first fixes the scale and origin (sca,
' scrx, scry) from the active MDI child. It then computes one half-tooth outline as points 1 to 9
' with optional tip and root fillets, and repeats that outline mirrored about each gap centre for
' every pitch in range. When nom_epure.Text equals texte_objets(5650), the same outline is drawn
' with X and Y swapped, so the teeth repeat vertically. Radii, colours, decal_rot and the buffer
' are form-level state that must be set before the call, and Render pushes the result to screen at
' the end.
Option Explicit On

Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

#Region "tracé du profil de denture de la crémallière"
    ''' <summary>
    ''' Runs under On Error Resume Next, so a failing call (for example on a missing MDI child or an
    ''' unallocated buffer) is skipped and drawing carries on with the next statement.
    ''' </summary>
    Sub tracage_profil_cremaillere()


        '-------------------------------------------------------------------------------------------
        '---- tracage du profil de dents ----
        On Error Resume Next
        Dim crayonRaccord, crayon1, crayonD1, crayonTete1, crayonPied1, crayonRaccordPied1, StyleCercle1, styleCercle2, crayonDmobile, crayonDactifPied As Pen
        Dim font1 As Font
        ' When this form is the active child, a zero tip or root diameter stops the trace with a
        ' notice in the buffer. Otherwise the scale is echelle times correcteur_graphique, and
        ' scry is raised by the pitch radius so that the pitch line, drawn at scry +
        ' rprimitif·sca, lands at hauteur·correcteur_graphique.
        If MDIdenture.ActiveMdiChild.Name = Me.Name Then
            If dtete = 0 Or dpied = 0 Then
                font1 = New Font("courier new", 10, FontStyle.Bold)
                dessinBufferred.Graphics.DrawString("  Attention le tracé n'est pas réalisé car il manque une", font1, Brushes.Black, 70, 20)
                dessinBufferred.Graphics.DrawString("valeur de diametre de tete ou pied.", font1, Brushes.Black, 70, 40)
                font1.Dispose()
                Exit Sub
            End If
            If nom_epure.Text <> texte_objets(5650) Then
                sca = echelle * correcteur_graphique
                scrx = largeur * correcteur_graphique
                scry = hauteur * correcteur_graphique - dprimitif / 2 * sca
            End If
            ' In the transposed layout only the scale is refreshed; scrx and scry keep their
            ' previous values.
            If nom_epure.Text = texte_objets(5650) Then
                sca = echelle * correcteur_graphique
            End If
        End If

        ' For the pinion form the trace goes onto its image_dent1 control with a scale of 30
        ' divided by the module: module_t = 2 gives sca = 15, and module_t = 4 gives CInt(7.5) = 8
        ' because CInt rounds halves to even. The pitch line is placed near y = 100, and the
        ' colour set ending in 1 is copied into the working colours.
        If MDIdenture.ActiveMdiChild.Name = frm1_pignon.Name Then
            data_element1_crem()
            sca = CInt((1 * 30) / module_t)
            scrx = 260
            scry = CInt(100 - dprimitif / 2 * sca)
            nom_epure.Text = Nothing
            CouleurDeveloppante = CouleurDeveloppante1
            CouleurDtete = CouleurDtete1
            CouleurDpied = CouleurDpied1
            CouleurRaccordTete = CouleurRaccordTete1
            CouleurRaccordPied = CouleurRaccordPied1
            CouleurDprimitif = CouleurDprimitif1
            currentContext = BufferedGraphicsManager.Current
            ' The old buffer and panel graphics are disposed before reallocating, so each call
            ' holds one buffer bound to image_dent1; Clear and Render show a white field before
            ' any tooth is drawn.
            If dessinBufferred IsNot Nothing Then dessinBufferred.Dispose()
            If graphique_panneau IsNot Nothing Then graphique_panneau.Dispose()
            graphique_panneau = frm1_pignon.image_dent1.CreateGraphics()
            dessinBufferred = currentContext.Allocate(graphique_panneau, frm1_pignon.image_dent1.DisplayRectangle)
            dessinBufferred.Graphics.Clear(Color.White)
            dessinBufferred.Render()
        End If
        ' Pens are created per call from the current colours and disposed at the end; the pitch
        ' and moving lines use dash-dot-dot, styleCercle2 uses dots, and the rest are solid.
        crayonD1 = New Pen(CouleurDeveloppante)
        crayonTete1 = New Pen(CouleurDtete)
        crayonPied1 = New Pen(CouleurDpied)
        crayonRaccord = New Pen(CouleurRaccordTete)
        crayonRaccordPied1 = New Pen(CouleurRaccordPied)
        crayon1 = New Pen(CouleurDprimitif)
        crayonDmobile = New Pen(CouleurDprimitif)
        crayonDactifPied = New Pen(CouleurDactifPied)
        StyleCercle1 = New Pen(CouleurCercle1)
        styleCercle2 = New Pen(CouleurDprimitif)
        ' Make a dotted pen.
        crayonD1.DashStyle = Drawing2D.DashStyle.Solid
        crayonTete1.DashStyle = Drawing2D.DashStyle.Solid
        crayonPied1.DashStyle = Drawing2D.DashStyle.Solid
        crayonRaccord.DashStyle = Drawing2D.DashStyle.Solid
        crayonRaccordPied1.DashStyle = Drawing2D.DashStyle.Solid
        crayon1.DashStyle = Drawing2D.DashStyle.DashDotDot
        crayonDmobile.DashStyle = Drawing2D.DashStyle.DashDotDot
        crayonDactifPied.DashStyle = Drawing2D.DashStyle.Solid
        StyleCercle1.DashStyle = Drawing2D.DashStyle.Solid
        styleCercle2.DashStyle = Drawing2D.DashStyle.Dot

        ' A zero module would give a zero pitch and a division by zero when counting teeth, and a
        ' non-positive scale would collapse or mirror the drawing.
        If module_t = 0 Then
            module_t = 1
        End If
        If sca <= 0 Then
            sca = 1
        End If
        rtete = dtete / 2
        rpied = dpied / 2
        rprimitif = dprimitif / 2
        ' Axial pitch is π·m, and the teeth drawn on each side of the centre are the whole number
        ' of double pitches that fit in LgTrace: m = 2 gives a pitch of 6.283, and LgTrace = 50
        ' gives Int(50/12.566) = 3, so i runs from -3 to 3.
        pasAxial = module_t * pi
        nb_dts_tracees = Int(LgTrace / (2 * pasAxial))
        ' For DXF export the count comes from NbDentsTraceDXF instead: its numeric value, or 5
        ' when it reads "all".
        If trace_DXF = True Then
            If NbDentsTraceDXF <> "all" Then
                nb_dts_tracees = Val(NbDentsTraceDXF)
            End If
            If NbDentsTraceDXF = "all" Then
                nb_dts_tracees = 5
            End If
        End If



        X0 = 0
        Y0 = 0
        ' Point 1 is the middle of the tooth tip, half a pitch from the gap centre at X = 0; the
        ' transposed layout swaps the axes.
        If nom_epure.Text <> texte_objets(5650) Then
            X1 = pasAxial / 2
            Y1 = rtete
        End If
        If nom_epure.Text = texte_objets(5650) Then
            X1 = rtete
            Y1 = pasAxial / 2
        End If
        ' Tip corner: a is the horizontal run of the flank between the pitch line and the tip, and
        ' b is the tangent length of a fillet of radius ra in the corner between tip and flank.
        ' Point 2 ends the tip line, point 3 is where the fillet meets the flank and point 4 is
        ' the fillet centre. With alpha_t = 20° the two arcs start at 90° and 20°, each sweeping
        ' 70°.
        Select Case FormeTete
            Case "rayon"
                a = CSng((rtete - rprimitif) * Math.Tan(alpha_t))
                b = CSng(ra * Math.Tan((pi / 2 - alpha_t) / 2))
                X2 = pasAxial / 2 - (st / 2 - a - b)
                Y2 = rtete
                X3 = X2 - ra * Math.Cos(alpha_t)
                Y3 = rtete - ra + ra * Math.Sin(alpha_t)
                long_P0_P6 = Y3
                X4 = X2
                Y4 = rtete - ra
                angdepart41 = (pi / 2)
                ang_rayon41 = (pi - alpha_t) - angdepart41
                angdepart42 = alpha_t
                ang_rayon42 = (pi / 2) - angdepart42
                ' In the transposed case the coordinates are swapped and the start angles rotated,
                ' while the sweeps computed above stay at π/2 − alpha_t.
                If nom_epure.Text = texte_objets(5650) Then
                    X2 = rtete
                    Y2 = pasAxial / 2 - (st / 2 - a - b)
                    X3 = rtete - ra + ra * Math.Sin(alpha_t)
                    Y3 = Y2 - ra * Math.Cos(alpha_t)
                    X4 = rtete - ra
                    Y4 = Y2
                    angdepart41 = alpha_t - pi / 2
                    angdepart42 = 0
                End If
            ' A sharp tip has no fillet, so b = 0 and point 3 coincides with point 2; the flank
            ' starts right at the tip corner.
            Case "vif"
                a = Math.Abs((rtete - rprimitif) * Math.Tan(alpha_t))
                b = 0
                If nom_epure.Text <> texte_objets(5650) Then
                    X2 = pasAxial / 2 - (st / 2 - a - b)
                    Y2 = rtete
                End If
                If nom_epure.Text = texte_objets(5650) Then
                    X2 = rtete
                    Y2 = pasAxial / 2 - (st / 2 - a - b)
                End If
                X3 = X2
                Y3 = Y2
        End Select

        ' The root corner mirrors the tip: c is the flank run from the pitch line down to the root
        ' and d the tangent length of the root fillet rf. Point 7 starts the root line, point 6 is
        ' where the fillet meets the flank and point 8 is its centre. With alpha_t = 20° the arcs
        ' start at 270° and 200°, each sweeping 70°.
        Select Case FormePied
            Case "rayon"
                c = CSng((rprimitif - rpied) * Math.Tan(alpha_t))
                d = CSng(rf * Math.Tan((pi / 2 - alpha_t) / 2))
                X7 = pasAxial / 2 - (st / 2 + c + d)
                Y7 = rpied
                X6 = X7 + rf * Math.Cos(alpha_t)
                Y6 = rpied + rf - rf * Math.Sin(alpha_t)
                X8 = X7
                Y8 = rpied + rf
                angdepart81 = (1.5 * pi)
                ang_rayon81 = (2 * pi) - alpha_t - angdepart81
                angdepart82 = pi + alpha_t
                ang_rayon82 = (3 * pi / 2) - angdepart82
                If nom_epure.Text = texte_objets(5650) Then
                    X7 = rpied
                    Y7 = pasAxial / 2 - (st / 2 + c + d)
                    X6 = rpied + rf - rf * Math.Sin(alpha_t)
                    Y6 = Y7 + rf * Math.Cos(alpha_t)
                    X8 = rpied + rf
                    Y8 = Y7
                    angdepart81 = pi / 2 + alpha_t
                    angdepart82 = pi
                End If
            ' A sharp root has d = 0, so point 6 equals point 7.
            Case "vif"
                c = Math.Abs((rprimitif - rpied) * Math.Tan(alpha_t))
                d = 0
                If nom_epure.Text <> texte_objets(5650) Then
                    X7 = pasAxial / 2 - (st / 2 + c + d)
                    Y7 = rpied
                End If
                If nom_epure.Text = texte_objets(5650) Then
                    X7 = rpied
                    Y7 = pasAxial / 2 - (st / 2 + c + d)
                End If
                X6 = X7
                Y6 = Y7
        End Select


        ' Point 9 is the root at the gap centre, the far end of the root line.
        If nom_epure.Text <> texte_objets(5650) Then
            X9 = 0
            Y9 = rpied
        End If
        If nom_epure.Text = texte_objets(5650) Then
            X9 = rpied
            Y9 = 0
        End If
        ' nombre1 and nombre2 keep the base origin because the loop overwrites scrx (or scry) for
        ' each tooth. decal_trans turns decal_rot into a pixel shift along the rack, where
        ' pasAxial·nbdent/(2π) equals module_t·nbdent/2: module 2, nbdent 20, decal_rot 0.1 and
        ' sca 15 give -0.1·20·15 = -30 pixels.
        If nom_epure.Text <> texte_objets(5650) Then
            nombre1 = scrx
            nombre2 = scrx
            decal_trans = (-(decal_rot * pasAxial * nbdent * sca) / (2 * pi)) 'définition du décalage translateur dans le cas crémaillere en rotation
        End If
        If nom_epure.Text = texte_objets(5650) Then
            nombre1 = scry
            nombre2 = scry
            ' In the transposed layout the shift depends on element_moteur. A value of 1 uses the
            ' rule above, 2 moves one pitch per 2π of decal_rot with the opposite sign, and any
            ' other value leaves decal_trans as it was.
            If element_moteur = 1 Then
                decal_trans = (-decal_rot * (pasAxial * nbdent * sca / (2 * pi)))
            End If
            If element_moteur = 2 Then
                decal_trans = (decal_rot * (pasAxial * sca / (2 * pi)))
            End If
        End If

        ' DrawArc takes degrees, so the start and sweep angles are converted once here; the DXF
        ' arc calls below receive radian expressions directly, not these variables.
        angdepart41 = angdepart41 * (180 / pi)
        ang_rayon41 = ang_rayon41 * (180 / pi)
        angdepart42 = angdepart42 * (180 / pi)
        ang_rayon42 = ang_rayon42 * (180 / pi)
        angdepart81 = angdepart81 * (180 / pi)
        ang_rayon81 = ang_rayon81 * (180 / pi)
        angdepart82 = angdepart82 * (180 / pi)
        ang_rayon82 = ang_rayon82 * (180 / pi)
        If nom_epure.Text <> texte_objets(5650) Then
            ' Pass j = 0 draws the profile. A second, dotted pass shifted along the rack is only
            ' reached for a helical rack (beta not 0) with CheckBox26 checked and no DXF export.
            For j = 0 To 1
                For i = -nb_dts_tracees To nb_dts_tracees Step 1
                    ' Each i moves the origin by one axial pitch, and the half-tooth is drawn at
                    ' +X and mirrored at −X, so consecutive values of i fill the rack gap by gap.
                    scrx = nombre2 + pasAxial * sca * i + decal_trans
                    'traçage de la dent
                    dessinBufferred.Graphics.DrawLine(crayonTete1, X1 * sca + scrx, Y1 * sca + scry, X2 * sca + scrx, Y2 * sca + scry)
                    dessinBufferred.Graphics.DrawLine(crayonTete1, -X1 * sca + scrx, Y1 * sca + scry, -X2 * sca + scrx, Y2 * sca + scry)
                    If trace_DXF = True Then
                        ' DXF coordinates are unscaled model units offset by i·pasAxial, with
                        ' neither the screen origin nor decal_trans applied.
                        F_DXF_line(fileDXF, -X1 + i * pasAxial, Y1, -X2 + i * pasAxial, Y2)
                        F_DXF_line(fileDXF, X1 + i * pasAxial, Y1, X2 + i * pasAxial, Y2)
                    End If
                    If FormeTete = "rayon" Then
                        dessinBufferred.Graphics.DrawArc(crayonRaccord, (X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart41, ang_rayon41)
                        dessinBufferred.Graphics.DrawArc(crayonRaccord, (-X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart42, ang_rayon42)
                        If trace_DXF = True Then
                            F_DXF_arc(fileDXF, X4 + i * pasAxial, Y4, ra, (pi / 2), (pi - alpha_t))
                            F_DXF_arc(fileDXF, -X4 + i * pasAxial, Y4, ra, alpha_t, pi / 2)
                        End If
                    End If

                    'traçage de la développante
                    dessinBufferred.Graphics.DrawLine(crayonD1, X3 * sca + scrx, Y3 * sca + scry, X6 * sca + scrx, Y6 * sca + scry)
                    dessinBufferred.Graphics.DrawLine(crayonD1, -X3 * sca + scrx, Y3 * sca + scry, -X6 * sca + scrx, Y6 * sca + scry)
                    If trace_DXF = True Then
                        F_DXF_line(fileDXF, X3 + i * pasAxial, Y3, X6 + i * pasAxial, Y6)
                        F_DXF_line(fileDXF, -X3 + i * pasAxial, Y3, -X6 + i * pasAxial, Y6)
                    End If
                    If FormePied = "rayon" Then
                        dessinBufferred.Graphics.DrawArc(crayonRaccordPied1, (X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart81, ang_rayon81)
                        dessinBufferred.Graphics.DrawArc(crayonRaccordPied1, (-X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart82, ang_rayon82)
                        If trace_DXF = True Then
                            F_DXF_arc(fileDXF, X8 + i * pasAxial, Y8, rf, (-pi / 2), -alpha_t)
                            F_DXF_arc(fileDXF, -X8 + i * pasAxial, Y8, rf, pi + alpha_t, (-pi / 2))
                        End If
                    End If

                    'traçage du pied de dent
                    dessinBufferred.Graphics.DrawLine(crayonPied1, X7 * sca + scrx, Y7 * sca + scry, X9 * sca + scrx, Y9 * sca + scry)
                    dessinBufferred.Graphics.DrawLine(crayonPied1, -X7 * sca + scrx, Y7 * sca + scry, -X9 * sca + scrx, Y9 * sca + scry)
                    If trace_DXF = True Then
                        F_DXF_line(fileDXF, X7 + i * pasAxial, Y7, X9 + i * pasAxial, Y9)
                        F_DXF_line(fileDXF, -X7 + i * pasAxial, Y7, -X9 + i * pasAxial, Y9)
                    End If
                Next
                ' Setting j to 1 ends the For loop after the current pass. Otherwise the pens
                ' switch to dotted, and decal_trans moves by largdent_min·tan(beta)·sca: to the
                ' left for a right-hand helix and to the right for a left-hand one, offsetting the
                ' profile by the helix over that width.
                If beta = 0 Or CheckBox26.CheckState = CheckState.Unchecked Or trace_DXF = True Then
                    j = 1
                Else
                    crayonTete1.DashStyle = Drawing2D.DashStyle.Dot
                    crayonRaccord.DashStyle = Drawing2D.DashStyle.Dot
                    crayonPied1.DashStyle = Drawing2D.DashStyle.Dot
                    crayonRaccordPied1.DashStyle = Drawing2D.DashStyle.Dot
                    crayonD1.DashStyle = Drawing2D.DashStyle.Dot
                    decalage_entre_profils_haut_bas = largdent_min * Math.Tan(beta) * sca
                    If sensHelice = sensHeliceDroite Then
                        decal_trans = decal_trans - decalage_entre_profils_haut_bas
                    End If
                    If sensHelice = sensHeliceGauche Then
                        decal_trans = decal_trans + decalage_entre_profils_haut_bas
                    End If
                End If
            Next j

            ' The end lines close the outline at ±(nb_dts_tracees + 0.5) pitches, where the
            ' outermost half-teeth end, running from the scry line to the tip.
            scrx = nombre1
            dessinBufferred.Graphics.DrawLine(crayonTete1, scrx + decal_trans + (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Y0 * sca, scrx + decal_trans + (nb_dts_tracees + 0.5) * pasAxial * sca, scry + rtete * sca)
            dessinBufferred.Graphics.DrawLine(crayonTete1, scrx + decal_trans - (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Y0 * sca, scrx + decal_trans - (nb_dts_tracees + 0.5) * pasAxial * sca, scry + rtete * sca)

            ' Reference lines run one pitch past the last gap centre on each side: valeur =
            ' (nb_dts_tracees + 1)·pasAxial, which is 4 pitches for 3 teeth per side.
            valeur = (nb_dts_tracees + 1) * pasAxial

            ' Each optional reference line spans the full width at its own offset below scry:
            ' CheckBox11 at scry itself, CheckBox12 at the pitch radius, CheckBox14 at rActifPied,
            ' CheckBox15 at long_P0_P3_1 and CheckBox211 at twice Rcustom1.
            If CheckBox11.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(crayonDmobile, scrx - valeur * sca, scry, scrx + valeur * sca, scry)
            End If
            If CheckBox12.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(crayon1, CSng(scrx - valeur * sca), CSng(scry + rprimitif * sca), CSng(scrx + valeur * sca), CSng(scry + rprimitif * sca))
            End If
            If CheckBox14.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(crayonDactifPied, CSng(scrx - valeur * sca), CSng(scry + rActifPied * sca), CSng(scrx + valeur * sca), CSng(scry + rActifPied * sca))
            End If
            If CheckBox15.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(styleCercle2, CSng(scrx - valeur * sca), CSng(scry + long_P0_P3_1 * sca), CSng(scrx + valeur * sca), CSng(scry + long_P0_P3_1 * sca))
            End If
            If CheckBox211.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(StyleCercle1, scrx - valeur * sca, scry + Rcustom1 * 2 * sca, scrx + valeur * sca, scry + Rcustom1 * 2 * sca)
            End If
        End If
        '----------------------------------------------------------------------------------------------
        If nom_epure.Text = texte_objets(5650) Then
            ' In the transposed layout the same outline is stepped along Y and mirrored about each
            ' gap centre, with no DXF output and no second helix pass.
            For i = -nb_dts_tracees To nb_dts_tracees Step 1
                scry = nombre2 + pasAxial * sca * i + decal_trans
                'traçage de la dent
                dessinBufferred.Graphics.DrawLine(crayonTete1, X1 * sca + scrx, Y1 * sca + scry, X2 * sca + scrx, Y2 * sca + scry)
                dessinBufferred.Graphics.DrawLine(crayonTete1, X1 * sca + scrx, -Y1 * sca + scry, X2 * sca + scrx, -Y2 * sca + scry)
                If FormeTete = "rayon" Then
                    dessinBufferred.Graphics.DrawArc(crayonRaccord, (X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart41, ang_rayon41)
                    dessinBufferred.Graphics.DrawArc(crayonRaccord, (X4 - ra) * sca + scrx, (-Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart42, ang_rayon42)
                End If

                'traçage de la développante
                dessinBufferred.Graphics.DrawLine(crayonD1, X3 * sca + scrx, Y3 * sca + scry, X6 * sca + scrx, Y6 * sca + scry)
                dessinBufferred.Graphics.DrawLine(crayonD1, X3 * sca + scrx, -Y3 * sca + scry, X6 * sca + scrx, -Y6 * sca + scry)
                If FormePied = "rayon" Then
                    dessinBufferred.Graphics.DrawArc(crayonRaccordPied1, (X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart81, ang_rayon81)
                    dessinBufferred.Graphics.DrawArc(crayonRaccordPied1, (X8 - rf) * sca + scrx, (-Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart82, ang_rayon82)
                End If

                'traçage du pied de dent
                dessinBufferred.Graphics.DrawLine(crayonPied1, X7 * sca + scrx, Y7 * sca + scry, X9 * sca + scrx, Y9 * sca + scry)
                dessinBufferred.Graphics.DrawLine(crayonPied1, X7 * sca + scrx, -Y7 * sca + scry, X9 * sca + scrx, -Y9 * sca + scry)
            Next
            ' These end lines and the two reference lines are the horizontal counterparts of the
            ' ones drawn in the other layout.
            scry = nombre1
            dessinBufferred.Graphics.DrawLine(crayonTete1, scrx + X0 * sca, scry + decal_trans + (nb_dts_tracees + 0.5) * pasAxial * sca, scrx + rtete * sca, scry + decal_trans + (nb_dts_tracees + 0.5) * pasAxial * sca)
            dessinBufferred.Graphics.DrawLine(crayonTete1, scrx + X0 * sca, scry + decal_trans - (nb_dts_tracees + 0.5) * pasAxial * sca, scrx + rtete * sca, scry + decal_trans - (nb_dts_tracees + 0.5) * pasAxial * sca)
            valeur = (nb_dts_tracees + 1) * pasAxial

            If CheckBox11.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(crayonDmobile, scrx, scry - valeur * sca, scrx, scry + valeur * sca)
            End If
            If CheckBox12.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(crayon1, CSng(scrx + rprimitif * sca), CSng(scry - valeur * sca), CSng(scrx + rprimitif * sca), CSng(scry + valeur * sca))
            End If

        End If
        ' Render copies the finished buffer to the target graphics, and the pens are then released
        ' because they are rebuilt on the next call.
        dessinBufferred.Render()
        crayonD1.Dispose()
        crayonTete1.Dispose()
        crayonPied1.Dispose()
        crayonRaccord.Dispose()
        crayonRaccordPied1.Dispose()
        crayon1.Dispose()
        crayonDmobile.Dispose()
        crayonDactifPied.Dispose()
        StyleCercle1.Dispose()
        styleCercle2.Dispose()
    End Sub
#End Region
End Class
