' Draws a repeated row of straight-flanked teeth, with optional rounded tip and root fillets, into
' a double buffer, and can also write the same outline to a DXF file. It first picks a target and
' a scale: either the current form's existing buffer or a newly allocated buffer on the pinion
' form's picture box. It then builds one half-tooth outline as points P1 to P9 in model units.
' That outline is mirrored into four quadrants and repeated every pitch along the row, with
' reference lines added according to check boxes. When nom_epure.Text equals texte_objets(5650),
' every point swaps X and Y so the row runs vertically, and no DXF output is written in that
' layout. Scale, origin, buffer and geometry are all class-level fields, read and overwritten
' throughout.
Imports System
Partial Class frm_tracage
    Inherits System.Windows.Forms.Form

    Public Sub tracage_profil_vis()

        ' Any runtime error is swallowed and execution resumes at the following statement, so a
        ' failed draw call does not stop the rest of the outline or the pen disposal at the end.
        On Error Resume Next

        ' When drawing into this form's own buffer, scale and origin come from the form's zoom
        ' fields. The origin Y is raised by the pitch radius times the scale, so the line at scry
        ' + rprimitif*sca lands exactly at hauteur*correcteur_graphique.
        If (MDIdenture.ActiveMdiChild.Name = Me.Name) Then

            ' A zero tip or root diameter leaves no outline to build. A message is written into
            ' the buffer and the routine leaves before any pen is created, so nothing needs
            ' disposing.
            If dtete = 0 Or dpied = 0 Then

                Dim MessageDecriture As Font
                MessageDecriture = New Font("courier new", 10.0!, FontStyle.Bold)

                dessinBufferred.Graphics.DrawString("  Attention le tracé n'est pas réalisé car il manque une", MessageDecriture, Brushes.Black, 70, 20)
                dessinBufferred.Graphics.DrawString("valeur de diametre de tete ou pied.", MessageDecriture, Brushes.Black, 70, 40)
                MessageDecriture.Dispose()

                Exit Sub

            End If


            ' The horizontal layout recomputes the origin from the form fields, while the vertical
            ' layout below only refreshes the scale and keeps scrx and scry from earlier calls.
            If nom_epure.Text <> texte_objets(5650) Then
                sca = echelle * correcteur_graphique
                scrx = largeur * correcteur_graphique
                scry = (hauteur * correcteur_graphique - dprimitif / 2 * sca)
            End If

            If nom_epure.Text = texte_objets(5650) Then
                sca = echelle * correcteur_graphique
            End If

        End If


        ' The pinion form gets a fixed scale and origin, independent of the zoom fields, and a new
        ' buffer bound to its picture box.
        If (MDIdenture.ActiveMdiChild.Name = frm1_pignon.Name) Then

            data_element1_vsf()

            ' Scale is 30 pixels per module, rounded to an integer: module_t = 2 gives 15 and
            ' module_t = 0.5 gives 60. A module_t of 60 or more rounds to 0, which the guard
            ' further down replaces with 1.
            sca = CInt(30 / module_t)
            scrx = 260
            ' With dprimitif = 40 and sca = 15, the axis sits at 100 - 300 = -200, so the pitch
            ' line at +rprimitif falls at y = 100.
            scry = CInt(100 - dprimitif / 2 * sca)

            ' Clearing the title discards any earlier value, so the later layout tests compare
            ' against Nothing instead of a stale title.
            nom_epure.Text = Nothing

            'option de couleur
            CouleurDeveloppante = CouleurDeveloppante1    'choix de la couleur
            ' The first colour set is copied into the working colours that the pens below are
            ' built from.
            CouleurDtete = CouleurDtete1               'choix de la couleur
            CouleurDpied = CouleurDpied1                 'choix de la couleur
            CouleurRaccordTete = CouleurRaccordTete1              'choix de la couleur
            CouleurRaccordPied = CouleurRaccordPied1                 'choix de la couleur
            CouleurDprimitif = CouleurDprimitif1

            ' The old buffer and its Graphics are disposed before being replaced. A new buffer the
            ' size of the picture box's display rectangle is then cleared to white and shown at
            ' once, so the box is blank before the outline is drawn.
            currentContext = BufferedGraphicsManager.Current
            If dessinBufferred IsNot Nothing Then dessinBufferred.Dispose()
            If graphique_panneau IsNot Nothing Then graphique_panneau.Dispose()
            graphique_panneau = frm1_pignon.image_dent1.CreateGraphics()
            dessinBufferred = currentContext.Allocate(graphique_panneau, frm1_pignon.image_dent1.DisplayRectangle)
            dessinBufferred.Graphics.Clear(Color.White)

            dessinBufferred.Render()

        End If


        ' There is one pen per outline element, and every one is disposed at the end of the
        ' routine; the pitch-related pens get dashed or dotted styles.
        Dim CrayonDente1, CrayonDtete, CrayonDpied, CrayonRactete, CrayonRacpied, Crayondprim, Crayondprim2 As Pen
        Dim CrayonDactifPied, CrayonCercle1, Crayondprim4 As Pen

        CrayonDente1 = New Pen(CouleurDeveloppante)  'couleur du crayon developpante profil 1
        CrayonDtete = New Pen(CouleurDtete)             ' couleur crayon trace tete 
        CrayonDpied = New Pen(CouleurDpied)              ' couleur crayon trace pied 
        CrayonRactete = New Pen(CouleurRaccordTete)              ' couleur crayon trace raccord tete 
        CrayonRacpied = New Pen(CouleurRaccordPied)               ' couleur crayon trace raccord pied 
        Crayondprim = New Pen(CouleurDprimitif)        ' couleur crayon trace diametre primitif
        Crayondprim2 = New Pen(CouleurDprimitif)       ' couleur crayon trace diametre primitif commune dent adjacente
        CrayonDactifPied = New Pen(CouleurDactifPied)               ' couleur crayon trace diametre actif de pied 
        CrayonCercle1 = New Pen(CouleurCercle1)             ' couleur crayon trace cercle 1
        Crayondprim4 = New Pen(CouleurDprimitif)

        CrayonDente1.DashStyle = Drawing2D.DashStyle.Solid
        CrayonDtete.DashStyle = Drawing2D.DashStyle.Solid
        CrayonDpied.DashStyle = Drawing2D.DashStyle.Solid
        CrayonRactete.DashStyle = Drawing2D.DashStyle.Solid
        CrayonRacpied.DashStyle = Drawing2D.DashStyle.Solid
        Crayondprim.DashStyle = Drawing2D.DashStyle.DashDotDot
        Crayondprim2.DashStyle = Drawing2D.DashStyle.DashDotDot
        CrayonDactifPied.DashStyle = Drawing2D.DashStyle.Solid
        CrayonCercle1.DashStyle = Drawing2D.DashStyle.Solid
        Crayondprim4.DashStyle = Drawing2D.DashStyle.Dot

        ' These guards run before the pitch is derived. A zero module would give a zero pitch and
        ' a division by zero in the tooth count, and a non-positive scale would collapse or flip
        ' the drawing.
        If module_t = 0 Then
            module_t = 1
        End If
        If sca <= 0 Then
            sca = 1
        End If

        rtete = dtete / 2      'rayon de la tete 
        rpied = dpied / 2      'rayon de pied
        rprimitif = dprimitif / 2          'rayon primitif

        ' Pitch along the row is π times the module; module_t = 2 gives about 6.283.
        pasAxial = module_t * Math.PI

        ' This is half the number of tooth positions, since the loop runs from -n to n and draws
        ' 2n+1 periods. With LgTrace = 50 and pitch 6.283, 50 / 12.566 = 3.98, Int gives 3, and
        ' seven periods are drawn.
        nb_dts_tracees = Int(LgTrace / (2 * pasAxial))

        ' For DXF export the count comes from the text setting instead. A number is read with Val,
        ' so non-numeric text gives 0 and only the period at i = 0 is drawn; "all" gives 5, which
        ' is eleven periods.
        If trace_DXF = True Then                                            'tracage pour export DXF
            If NbDentsTraceDXF <> "all" Then
                nb_dts_tracees = Val(NbDentsTraceDXF)

            End If

            If NbDentsTraceDXF = "all" Then
                nb_dts_tracees = 5

            End If

        End If

        ' The origin lies on the axis line; X0 and Y0 are used later only as the axis end of the
        ' closing lines at the row ends.
        X0 = 0
        Y0 = 0

        ' P1 is the middle of the tip, half a pitch from the origin, so teeth are centred on odd
        ' multiples of half a pitch and root spaces on whole multiples. The vertical layout uses
        ' the same point with X and Y swapped.
        If nom_epure.Text <> texte_objets(5650) Then
            X1 = pasAxial / 2
            Y1 = rtete
        End If

        If nom_epure.Text = texte_objets(5650) Then
            X1 = rtete
            Y1 = pasAxial / 2
        End If
        Select Case FormeTete
            Case "rayon"

                ' a is how far the flank moves toward the tooth centre between the pitch radius
                ' and the tip radius, and b is the tangent length of a fillet of radius ra. With
                ' st/2 as the half-width at the pitch radius, the sharp tip corner sits at
                ' pasAxial/2 - st/2 + a. P2, where the fillet meets the tip line, sits b further
                ' toward the tooth centre.
                a = (rtete - rprimitif) * Math.Tan(alpha_t)
                b = ra * Math.Tan((Math.PI / 2 - alpha_t) / 2)

                X2 = pasAxial / 2 - (st / 2 - a - b)
                Y2 = rtete

                ' P3 is where the fillet touches the flank. It is reached from the fillet centre
                ' P4, which sits ra below P2, by stepping ra along the flank normal (-cos alpha_t,
                ' sin alpha_t).
                X3 = X2 - ra * Math.Cos(alpha_t)
                Y3 = rtete - ra + ra * Math.Sin(alpha_t)

                ' This keeps the radial position of the tip end of the flank; this routine does
                ' not read it again.
                long_P0_P6 = Y3

                X4 = X2
                Y4 = rtete - ra

                ' The sweep must equal 90° minus alpha_t, the angle between the tip line and the
                ' flank. In the normal view, arc 41 starts at 90° and arc 42 starts at alpha_t.
                angdepart41 = Math.PI / 2  'choix arbitraire
                ' For example, with alpha_t = 20°, arc 41 runs from 90° through 70° and arc 42
                ' runs from 20° through 70°. Model Y is plotted downward unchanged, so these
                ' angles match the clockwise, y-down angles DrawArc expects.
                ang_rayon41 = Math.PI - alpha_t - angdepart41

                angdepart42 = alpha_t
                ang_rayon42 = Math.PI / 2 - angdepart42

                ' Swapping X and Y reflects each arc about the 45° line, so a start s with sweep w
                ' becomes 90° - s - w with the same sweep. With alpha_t = 20°, arc 41 becomes -70°
                ' through 70° and arc 42 becomes 0° through 70°.
                If nom_epure.Text = texte_objets(5650) Then
                    X2 = rtete
                    Y2 = pasAxial / 2 - (st / 2 - a - b)
                    X3 = rtete - ra + ra * Math.Sin(alpha_t)
                    Y3 = Y2 - ra * Math.Cos(alpha_t)
                    long_P0_P6 = X3
                    X4 = rtete - ra
                    Y4 = Y2
                    angdepart41 = Math.PI / 2 - angdepart41 - ang_rayon41
                    angdepart42 = Math.PI / 2 - angdepart42 - ang_rayon42
                End If

            ' For a sharp tip there is no fillet: P2 is the tip corner itself, P3 equals P2 so the
            ' flank runs straight to it, and no tip arcs are drawn.
            Case "vif"

                a = (rtete - rprimitif) * Math.Tan(alpha_t)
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

        Select Case FormePied
            Case "rayon"

                ' The root mirrors the tip. c moves the flank away from the tooth centre between
                ' the pitch and root radii, and d is the root fillet's tangent length, so P7 lies
                ' d beyond the sharp root corner. P8, the fillet centre, sits rf above P7, and P6
                ' is the tangent point on the flank.
                c = (rprimitif - rpied) * Math.Tan(alpha_t)
                d = rf * Math.Tan((Math.PI / 2 - alpha_t) / 2)

                X7 = pasAxial / 2 - (st / 2 + c + d)
                Y7 = rpied

                X6 = X7 + rf * Math.Cos(alpha_t)
                Y6 = rpied + rf - rf * Math.Sin(alpha_t)

                X8 = X7
                Y8 = rpied + rf

                ' As at the tip, both root arcs sweep 90° minus alpha_t. In the normal view, arc 81
                ' starts at 270° and arc 82 starts at 180° plus alpha_t.
                angdepart81 = 3 * Math.PI / 2    'choix arbitraire
                ' With alpha_t = 20°, arc 81 runs from 270° through 70° and arc 82 runs from 200°
                ' through 70°.
                ang_rayon81 = 2 * Math.PI - alpha_t - angdepart81

                angdepart82 = Math.PI + alpha_t
                ang_rayon82 = 3 * Math.PI / 2 - angdepart82

                ' The same diagonal reflection applies as at the tip: with alpha_t = 20°, arc 81
                ' starts at -250° and arc 82 at -180°, each still sweeping 70°.
                If nom_epure.Text = texte_objets(5650) Then
                    X7 = rpied
                    Y7 = pasAxial / 2 - (st / 2 + c + d)
                    X6 = rpied + rf - rf * Math.Sin(alpha_t)
                    Y6 = Y7 + rf * Math.Cos(alpha_t)
                    X8 = rpied + rf
                    Y8 = Y7
                    angdepart81 = Math.PI / 2 - angdepart81 - ang_rayon81
                    angdepart82 = Math.PI / 2 - angdepart82 - ang_rayon82
                End If

            ' For a sharp root, P6 equals P7, so the flank runs straight to the root corner and no
            ' root arcs are drawn.
            Case "vif"

                c = (rprimitif - rpied) * Math.Tan(alpha_t)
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

        ' P9 ends the root line at the middle of the space, at the origin's position along the
        ' row.
        If nom_epure.Text <> texte_objets(5650) Then
            X9 = 0
            Y9 = rpied
        End If

        If nom_epure.Text = texte_objets(5650) Then
            X9 = rpied
            Y9 = 0
        End If


        ' This is the offset of the whole row along its length, derived from decal_rot. With
        ' decal_rot = 0.1, pitch 6.283, nbdent = 20 and sca = 15, the first case gives -(0.1 ×
        ' 6.283 × 20 × 15) / 2π = -30 pixels. Any other element_moteur value leaves the offset
        ' from the previous call.
        If element_moteur = 1 Then
            decal_trans = -(decal_rot * pasAxial * nbdent * sca) / (2 * Math.PI)
        End If

        If element_moteur = 2 Then
            decal_trans = (decal_rot / (pasAxial * nbdent * sca))
        End If

        ' The base origin along the row is saved here because the loop overwrites scrx (or scry)
        ' for each period; it is restored after the loop.
        If nom_epure.Text <> texte_objets(5650) Then
            nombre1 = scrx
            nombre2 = scrx
        End If

        If nom_epure.Text = texte_objets(5650) Then
            nombre1 = scry
            nombre2 = scry
        End If

        ' DrawArc takes degrees, so all eight arc angles are converted here, after the
        ' vertical-layout adjustments that were computed in radians.
        angdepart41 = angdepart41 * (180 / Math.PI)
        ang_rayon41 = ang_rayon41 * (180 / Math.PI)
        angdepart42 = angdepart42 * (180 / Math.PI)
        ang_rayon42 = ang_rayon42 * (180 / Math.PI)

        angdepart81 = angdepart81 * (180 / Math.PI)
        ang_rayon81 = ang_rayon81 * (180 / Math.PI)
        angdepart82 = angdepart82 * (180 / Math.PI)
        ang_rayon82 = ang_rayon82 * (180 / Math.PI)

        If nom_epure.Text <> texte_objets(5650) Then

            ' Each pass draws one period: tip, fillets, flanks and root in four mirrored copies,
            ' mirrored ±X about the period origin and ±Y about the axis. For example, pitch 6.283,
            ' sca 15 and i = 2 shift the period by 188.5 pixels.
            For i = -nb_dts_tracees To nb_dts_tracees Step 1

                scrx = nombre2 + pasAxial * sca * i + decal_trans
                dessinBufferred.Graphics.DrawLine(CrayonDtete, X1 * sca + scrx, Y1 * sca + scry, X2 * sca + scrx, Y2 * sca + scry)          'trace de la tête de la dent du haut
                dessinBufferred.Graphics.DrawLine(CrayonDtete, -X1 * sca + scrx, Y1 * sca + scry, -X2 * sca + scrx, Y2 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDtete, -X1 * sca + scrx, -Y1 * sca + scry, -X2 * sca + scrx, -Y2 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDtete, X1 * sca + scrx, -Y1 * sca + scry, X2 * sca + scrx, -Y2 * sca + scry)

                If trace_DXF = True Then                                            'tracage pour export DXF
                    ' DXF output is in model units, with no scale, screen offset or decal_trans.
                    ' It is shifted by i pitches, and only the positive-Y side is written.
                    F_DXF_line(FileDXF, -X1 + i * pasAxial, Y1, -X2 + i * pasAxial, Y2)        'trace de la tête de la dent du haut
                    F_DXF_line(FileDXF, X1 + i * pasAxial, Y1, X2 + i * pasAxial, Y2)        'trace de la tête de la dent du haut
                End If

                If FormeTete = "rayon" Then
                    ' Each arc is drawn through its bounding square: the centre minus the radius,
                    ' with a side of twice the radius, all scaled.
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart41, ang_rayon41)
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (-X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart42, ang_rayon42)
                    ' The copies at -Y are 180° rotations of the +Y arcs on the opposite side, so
                    ' the start angle gains 180° and the sweep stays the same.
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (-X4 - ra) * sca + scrx, (-Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart41 + 180, ang_rayon41)
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (X4 - ra) * sca + scrx, (-Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart42 + 180, ang_rayon42)

                    If trace_DXF = True Then                                            'tracage pour export DXF            
                        ' DXF arc angles are passed in radians computed directly from alpha_t,
                        ' independent of the degree values used on screen.
                        F_DXF_arc(FileDXF, X4 + i * pasAxial, Y4, ra, Math.PI / 2, Math.PI - alpha_t)        'trace de le racord tete de la dent du haut
                        F_DXF_arc(FileDXF, -X4 + i * pasAxial, Y4, ra, alpha_t, Math.PI / 2)        'trace de le racord tete de la dent du haut
                    End If

                End If

                dessinBufferred.Graphics.DrawLine(CrayonDente1, X3 * sca + scrx, Y3 * sca + scry, X6 * sca + scrx, Y6 * sca + scry)         'trace de les 4 flancs de dent
                dessinBufferred.Graphics.DrawLine(CrayonDente1, -X3 * sca + scrx, Y3 * sca + scry, -X6 * sca + scrx, Y6 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDente1, -X3 * sca + scrx, -Y3 * sca + scry, -X6 * sca + scrx, -Y6 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDente1, X3 * sca + scrx, -Y3 * sca + scry, X6 * sca + scrx, -Y6 * sca + scry)

                If trace_DXF = True Then                                            'tracage pour export DXF
                    F_DXF_line(FileDXF, X3 + i * pasAxial, Y3, X6 + i * pasAxial, Y6)        'trace du flanc de la dent du haut
                    F_DXF_line(FileDXF, -X3 + i * pasAxial, Y3, -X6 + i * pasAxial, Y6)        'trace du flanc de la dent du haut
                End If

                If FormePied = "rayon" Then
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart81, ang_rayon81)
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (-X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart82, ang_rayon82)
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (-X8 - rf) * sca + scrx, (-Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart81 + 180, ang_rayon81)
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (X8 - rf) * sca + scrx, (-Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart82 + 180, ang_rayon82)

                    If trace_DXF = True Then                                            'tracage pour export DXF
                        F_DXF_arc(FileDXF, X8 + i * pasAxial, Y8, rf, -Math.PI / 2, -alpha_t)        'rayon de courbure de pied
                        F_DXF_arc(FileDXF, -X8 + i * pasAxial, Y8, rf, Math.PI + alpha_t, -Math.PI / 2)
                    End If

                End If

                dessinBufferred.Graphics.DrawLine(CrayonDpied, X7 * sca + scrx, Y7 * sca + scry, X9 * sca + scrx, Y9 * sca + scry)      'trace du pied de la dent du haut
                dessinBufferred.Graphics.DrawLine(CrayonDpied, -X7 * sca + scrx, Y7 * sca + scry, -X9 * sca + scrx, Y9 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDpied, -X7 * sca + scrx, -Y7 * sca + scry, -X9 * sca + scrx, -Y9 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDpied, X7 * sca + scrx, -Y7 * sca + scry, X9 * sca + scrx, -Y9 * sca + scry)

                If trace_DXF = True Then                                            'tracage pour export DXF
                    F_DXF_line(FileDXF, X7 + i * pasAxial, Y7, X9 + i * pasAxial, Y9)        'trace du pied de la dent du haut
                    F_DXF_line(FileDXF, -X7 + i * pasAxial, Y7, -X9 + i * pasAxial, Y9)        'trace du pied de la dent du haut
                End If

            Next i

            ' Restores the base origin so the reference lines are centred on the row rather than
            ' on the last period drawn.
            scrx = nombre1

            ' This is the half-length of the reference lines, reaching one pitch beyond the
            ' outermost period. With n = 3 and pitch 6.283 it is 25.1 model units each way.
            valeur = (nb_dts_tracees + 1) * pasAxial

            ' CheckBox11 draws the axis line and CheckBox12 the pitch lines on both sides, while
            ' CheckBox14 and CheckBox15 draw only on the +Y side.
            If CheckBox11.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(Crayondprim2, scrx - valeur * sca, scry, scrx + valeur * sca, scry)        'trace diametre primitif
            End If

            If CheckBox12.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(Crayondprim, CSng(scrx - valeur * sca), CSng(scry + rprimitif * sca), CSng(scrx + valeur * sca), CSng(scry + rprimitif * sca))
                dessinBufferred.Graphics.DrawLine(Crayondprim, CSng(scrx - valeur * sca), CSng(scry - rprimitif * sca), CSng(scrx + valeur * sca), CSng(scry - rprimitif * sca))
            End If
            If CheckBox14.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(CrayonDactifPied, CSng(scrx - valeur * sca), CSng(scry + rActifPied * sca), CSng(scrx + valeur * sca), CSng(scry + rActifPied * sca))
            End If
            If CheckBox15.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(Crayondprim4, CSng(scrx - valeur * sca), CSng(scry + long_P0_P3_1 * sca), CSng(scrx + valeur * sca), CSng(scry + long_P0_P3_1 * sca))
            End If

            ' The custom circle lines stop half a pitch beyond the last period, where the closing
            ' end lines sit.
            If CheckBox211.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(CrayonCercle1, scrx - (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Rcustom1 * sca, scrx + (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Rcustom1 * sca)     'cercle 1
                dessinBufferred.Graphics.DrawLine(CrayonCercle1, scrx - (nb_dts_tracees + 0.5) * pasAxial * sca, scry - Rcustom1 * sca, scrx + (nb_dts_tracees + 0.5) * pasAxial * sca, scry - Rcustom1 * sca)     'cercle 1
            End If

            ' Only when type_engrenage is "roue-vis": vertical lines at both row ends, from the
            ' axis out to the tip radius on each side, close the outline.
            If type_engrenage = "roue-vis" Then
                dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx + (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Y0 * sca, scrx + (nb_dts_tracees + 0.5) * pasAxial * sca, scry + rtete * sca)        'trace de la tête de la dent future
                dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx - (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Y0 * sca, scrx - (nb_dts_tracees + 0.5) * pasAxial * sca, scry + rtete * sca)
                dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx + (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Y0 * sca, scrx + (nb_dts_tracees + 0.5) * pasAxial * sca, scry - rtete * sca)        'trace de la tête de la dent future
                dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx - (nb_dts_tracees + 0.5) * pasAxial * sca, scry + Y0 * sca, scrx - (nb_dts_tracees + 0.5) * pasAxial * sca, scry - rtete * sca)

            End If

        End If

        If nom_epure.Text = texte_objets(5650) Then

            ' In the vertical layout the same outline is drawn with X and Y swapped, and each
            ' period is shifted along Y; no DXF output is written here.
            For i = -nb_dts_tracees To nb_dts_tracees Step 1

                scry = nombre2 + pasAxial * sca * i + decal_trans
                dessinBufferred.Graphics.DrawLine(CrayonDtete, X1 * sca + scrx, Y1 * sca + scry, X2 * sca + scrx, Y2 * sca + scry)          'trace de la tête de la dent du haut
                dessinBufferred.Graphics.DrawLine(CrayonDtete, X1 * sca + scrx, -Y1 * sca + scry, X2 * sca + scrx, -Y2 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDtete, -X1 * sca + scrx, -Y1 * sca + scry, -X2 * sca + scrx, -Y2 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDtete, -X1 * sca + scrx, Y1 * sca + scry, -X2 * sca + scrx, Y2 * sca + scry)

                If FormeTete = "rayon" Then
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart41, ang_rayon41)
                    ' Here the arc copies are reflected across the row axis, so the +Y and -Y arcs
                    ' are paired differently than in the horizontal branch. The 180° pairs are
                    ' again rotations about the period origin.
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (X4 - ra) * sca + scrx, (-Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart42, ang_rayon42)
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (-X4 - ra) * sca + scrx, (-Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart41 + 180, ang_rayon41)
                    dessinBufferred.Graphics.DrawArc(CrayonRactete, (-X4 - ra) * sca + scrx, (Y4 - ra) * sca + scry, ra * 2 * sca, ra * 2 * sca, angdepart42 + 180, ang_rayon42)
                End If

                dessinBufferred.Graphics.DrawLine(CrayonDente1, X3 * sca + scrx, Y3 * sca + scry, X6 * sca + scrx, Y6 * sca + scry)         'trace de les 4 flancs de dent
                dessinBufferred.Graphics.DrawLine(CrayonDente1, X3 * sca + scrx, -Y3 * sca + scry, X6 * sca + scrx, -Y6 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDente1, -X3 * sca + scrx, -Y3 * sca + scry, -X6 * sca + scrx, -Y6 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDente1, -X3 * sca + scrx, Y3 * sca + scry, -X6 * sca + scrx, Y6 * sca + scry)

                If FormePied = "rayon" Then
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart81, ang_rayon81)
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (X8 - rf) * sca + scrx, (-Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart82, ang_rayon82)
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (-X8 - rf) * sca + scrx, (-Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart81 + 180, ang_rayon81)
                    dessinBufferred.Graphics.DrawArc(CrayonRacpied, (-X8 - rf) * sca + scrx, (Y8 - rf) * sca + scry, rf * 2 * sca, rf * 2 * sca, angdepart82 + 180, ang_rayon82)
                End If

                dessinBufferred.Graphics.DrawLine(CrayonDpied, X7 * sca + scrx, Y7 * sca + scry, X9 * sca + scrx, Y9 * sca + scry)      'trace du pied de la dent du haut
                dessinBufferred.Graphics.DrawLine(CrayonDpied, X7 * sca + scrx, -Y7 * sca + scry, X9 * sca + scrx, -Y9 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDpied, -X7 * sca + scrx, -Y7 * sca + scry, -X9 * sca + scrx, -Y9 * sca + scry)
                dessinBufferred.Graphics.DrawLine(CrayonDpied, -X7 * sca + scrx, Y7 * sca + scry, -X9 * sca + scrx, Y9 * sca + scry)

            Next i

            scry = nombre1

            valeur = (nb_dts_tracees + 1) * pasAxial

            ' Only the axis line and the +X pitch line are offered in this layout.
            If CheckBox11.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(Crayondprim2, scrx, scry - valeur * sca, scrx, scry + valeur * sca)        'trace diametre primitif
            End If

            If CheckBox12.CheckState = CheckState.Checked Then
                dessinBufferred.Graphics.DrawLine(Crayondprim, CSng(scrx + rprimitif * sca), CSng(scry - valeur * sca), CSng(scrx + rprimitif * sca), CSng(scry + valeur * sca))
            End If



            ' In this layout the closing end lines are always drawn, from the axis to the tip
            ' radius on both sides, half a pitch beyond the last period.
            dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx + X0 * sca, scry + (nb_dts_tracees + 0.5) * pasAxial * sca, scrx + rtete * sca, scry + (nb_dts_tracees + 0.5) * pasAxial * sca)        'trace de la tête de la dent future
            dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx + X0 * sca, scry - (nb_dts_tracees + 0.5) * pasAxial * sca, scrx + rtete * sca, scry - (nb_dts_tracees + 0.5) * pasAxial * sca)
            dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx + X0 * sca, scry + (nb_dts_tracees + 0.5) * pasAxial * sca, scrx - rtete * sca, scry + (nb_dts_tracees + 0.5) * pasAxial * sca)        'trace de la tête de la dent future
            dessinBufferred.Graphics.DrawLine(CrayonDtete, scrx + X0 * sca, scry - (nb_dts_tracees + 0.5) * pasAxial * sca, scrx - rtete * sca, scry - (nb_dts_tracees + 0.5) * pasAxial * sca)

        End If

        ' Copies the finished buffer to the target surface in one step, so the whole outline
        ' appears at once.
        dessinBufferred.Render()      ' affichage image memoire 

        ' Every pen is freed here; because errors resume at the next statement, this is reached
        ' even after a failed draw call.
        CrayonDente1.Dispose()
        CrayonDtete.Dispose()
        CrayonDpied.Dispose()
        CrayonRactete.Dispose()
        CrayonRacpied.Dispose()
        Crayondprim.Dispose()
        Crayondprim2.Dispose()
        CrayonDactifPied.Dispose()
        CrayonCercle1.Dispose()
        Crayondprim4.Dispose()

    End Sub


End Class
