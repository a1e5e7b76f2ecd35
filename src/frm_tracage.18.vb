' Draws optional construction overlays on top of a gear tooth drawing, onto the double-buffered
' surface `dessinBufferred`. The overlays are the base circle, the active-root circles, two custom
' circles, the root-form circle, tooth flanks traced point by point, circles along the tool-tip
' path, the SFn/hFe tooth-root construction and a marker disc on the pitch circle. Each overlay is
' switched on by its own checkbox. Which gear the overlay is drawn for depends on the drawing name
' in `nom_epure.Text`, compared with entries of `texte_objets`, and on the gear-type string
' `type_engrenage`. All geometry is read from form fields computed elsewhere (radii, `decal_rot`,
' `pasangul`, `nbdent`, and the scale and origin `sca`, `scrx`, `scry`), so those must be up to
' date before the method runs. Model points have y pointing up; each is mapped to the screen as
' `X*sca+scrx`, `-Y*sca+scry`.
Partial Class frm_tracage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws every enabled overlay in a fixed order, so later overlays paint over earlier ones. The
    ''' tool tip radius `ra_w` is chosen first because both the flank tracing and the tip-circle
    ''' sections depend on it. The five pens created here are disposed at the end. The stock brushes
    ''' and pens (`Pens.Black`, `Brushes.Cyan` and so on) are shared system objects and are left
    ''' alone.
    ''' </summary>
    Public Sub tracage_profil_denture_options()

        ' premier crayon par défaut
        Dim crayon_0 As New Pen(CouleurDbase)
        ' Pen roles: `crayon_1` draws the active-root circles, `crayon_5` and `crayon_6` draw the
        ' two custom circles, and `crayon_7` draws the root-form circle. Their colours come from
        ' form-level colour fields, so changing those fields recolours the overlays.
        Dim crayon_1 As New Pen(CouleurDactifPied)
        Dim crayon_5 As New Pen(CouleurCercle1)
        Dim crayon_6 As New Pen(CouleurCercle2)
        Dim crayon_7 As New Pen(CouleurDprimitif)

        crayon_0.DashStyle = Drawing2D.DashStyle.Solid
        crayon_1.DashStyle = Drawing2D.DashStyle.Solid
        crayon_5.DashStyle = Drawing2D.DashStyle.Solid
        crayon_6.DashStyle = Drawing2D.DashStyle.Solid
        ' Only the root-form circle is dotted, which keeps it distinguishable from the solid
        ' circles that can lie very close to it.
        crayon_7.DashStyle = Drawing2D.DashStyle.Dot

        ' Chooses the tool tip radius `ra_w` for the wheel named by the drawing. `"rayon"` reads
        ' it from the text box, `"trocoide"` takes `rf1` or `rf2`, and `"vif"` sets it to 0, which
        ' shrinks every offset below to zero. If the drawing name or the foot shape matches none
        ' of these cases, `ra_w` keeps whatever value it held before.
        Select Case nom_epure.Text

            Case texte_objets(5010), texte_objets(5310)
                Select Case FormePied1
                    Case "rayon"
                        ra_w = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)
                    Case "trocoide"
                        ra_w = rf1
                    Case "vif"
                        ra_w = 0
                End Select

            Case texte_objets(5020), texte_objets(5320)
                Select Case FormePied2
                    Case "rayon"
                        ra_w = F_ContValNum(rayon_sommet_outil.Text, rayon_sommet_outil)
                    Case "trocoide"
                        ra_w = rf2
                    Case "vif"
                        ra_w = 0
                End Select

        End Select

        ' The tool tooth count is read only for the internal-gear branches further down, which
        ' compare it with `nbdent`.
        nbdent_outil = F_ContValNum(nb_dents_outil.Text, nb_dents_outil)
        ' Rayon de base
        If CheckBox13.CheckState = CheckState.Checked Then
            ' `DrawEllipse` takes a bounding box, so each circle centred on the gear axis is drawn
            ' from top-left (`scrx - r*sca`, `scry - r*sca`) with side `2*r*sca`. Example: `rbase`
            ' = 40, `sca` = 5, `scrx` = 400, `scry` = 300 gives a 400×400 box at (200, 100). Every
            ' circle in this method follows this pattern.
            dessinBufferred.Graphics.DrawEllipse(crayon_0, -((rbase) * (sca)) + scrx, -((rbase) * (sca)) + scry, ((rbase) * (sca)) * 2, ((rbase) * (sca)) * 2)
        End If

        ' Rayon actif de pied
        If CheckBox14.CheckState = CheckState.Checked Then

            ' Gear types not listed here draw no active-root circle even when the box is checked.
            Select Case type_engrenage

                Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "conique"
                    dessinBufferred.Graphics.DrawEllipse(crayon_1, -((rActifPied) * (sca)) + scrx, -((rActifPied) * (sca)) + scry, ((rActifPied) * (sca)) * 2, ((rActifPied) * (sca)) * 2)

                    '--------------------------------------
                Case "epicycloidal"
                    ' For epicycloidal trains, the radio buttons choose which pair of wheels is
                    ' shown, and `nbdent` identifies the current wheel within that pair. If two
                    ' wheels of the pair have the same tooth count, both circles are drawn.
                    If RadioButton01.Checked = True Then

                        If nbdent = nbdent1 Then
                            dessinBufferred.Graphics.DrawEllipse(crayon_1, -((rActifPied1) * (sca)) + scrx, -((rActifPied1) * (sca)) + scry, ((rActifPied1) * (sca)) * 2, ((rActifPied1) * (sca)) * 2)
                        End If
                        If nbdent = nbdent2 Then
                            dessinBufferred.Graphics.DrawEllipse(crayon_1, -((rActifPied2) * (sca)) + scrx, -((rActifPied2) * (sca)) + scry, ((rActifPied2) * (sca)) * 2, ((rActifPied2) * (sca)) * 2)
                        End If
                    End If

                    If RadioButton02.Checked = True Then
                        If nbdent = nbdent2 Then
                            dessinBufferred.Graphics.DrawEllipse(crayon_1, -((rActifPied3_1) * (sca)) + scrx, -((rActifPied3_1) * (sca)) + scry, ((rActifPied3_1) * (sca)) * 2, ((rActifPied3_1) * (sca)) * 2)
                        End If
                        If nbdent = nbdent3 Then
                            dessinBufferred.Graphics.DrawEllipse(crayon_1, -((rActifPied3_2) * (sca)) + scrx, -((rActifPied3_2) * (sca)) + scry, ((rActifPied3_2) * (sca)) * 2, ((rActifPied3_2) * (sca)) * 2)
                        End If
                    End If

            End Select

        End If

        ' cercle de centre P0 de rayon Rcustom1
        If CheckBox211.CheckState = CheckState.Checked Then
            ' Custom circle 1 depends on both the gear type and the drawing name. Custom circle 2
            ' below depends on the drawing name only.
            If (type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "conique" Or type_engrenage = "epicycloidal") Then
                If (nom_epure.Text = texte_objets(5010) Or nom_epure.Text = texte_objets(5060) Or nom_epure.Text = texte_objets(5650)) Then
                    dessinBufferred.Graphics.DrawEllipse(crayon_5, -((Rcustom1) * (sca)) + scrx, -((Rcustom1) * (sca)) + scry, ((Rcustom1) * (sca)) * 2, ((Rcustom1) * (sca)) * 2)
                End If
            End If
        End If

        ' cercle de centre P0 de rayon Rcustom2
        If CheckBox212.CheckState = CheckState.Checked Then

            If (nom_epure.Text = texte_objets(5020) Or nom_epure.Text = texte_objets(5070) Or nom_epure.Text = texte_objets(5650)) Then
                dessinBufferred.Graphics.DrawEllipse(crayon_6, -((Rcustom2) * (sca)) + scrx, -((Rcustom2) * (sca)) + scry, ((Rcustom2) * (sca)) * 2, ((Rcustom2) * (sca)) * 2)
            End If
        End If

        'cercle de forme de pied : fin du raccordement de pied (P3)
        If CheckBox15.CheckState = CheckState.Checked Then

            ' The root-form circle radius is `long_P0_P3` for the first wheel. For the internal
            ' gear and for the second epicycloidal pair, `nbdent` selects `long_P0_P6` for the
            ' mating wheel.
            Select Case type_engrenage

                Case "exter", "roue-vis", "cremaillere", "gauche", "conique"
                    dessinBufferred.Graphics.DrawEllipse(crayon_7, -((long_P0_P3) * (sca)) + scrx, -((long_P0_P3) * (sca)) + scry, ((long_P0_P3) * (sca)) * 2, ((long_P0_P3) * (sca)) * 2)

                Case "inter"
                    If nbdent = nbdent1 Then
                        dessinBufferred.Graphics.DrawEllipse(crayon_7, -((long_P0_P3) * (sca)) + scrx, -((long_P0_P3) * (sca)) + scry, ((long_P0_P3) * (sca)) * 2, ((long_P0_P3) * (sca)) * 2)
                    End If
                    If nbdent = nbdent2 Then
                        dessinBufferred.Graphics.DrawEllipse(crayon_7, -((long_P0_P6) * (sca)) + scrx, -((long_P0_P6) * (sca)) + scry, ((long_P0_P6) * (sca)) * 2, ((long_P0_P6) * (sca)) * 2)
                    End If

                Case "epicycloidal"
                    If RadioButton01.Checked = True Then
                        dessinBufferred.Graphics.DrawEllipse(crayon_7, -((long_P0_P3) * (sca)) + scrx, -((long_P0_P3) * (sca)) + scry, ((long_P0_P3) * (sca)) * 2, ((long_P0_P3) * (sca)) * 2)
                    End If
                    If RadioButton02.Checked = True Then
                        If nbdent = nbdent2 Then
                            dessinBufferred.Graphics.DrawEllipse(crayon_7, -((long_P0_P3) * (sca)) + scrx, -((long_P0_P3) * (sca)) + scry, ((long_P0_P3) * (sca)) * 2, ((long_P0_P3) * (sca)) * 2)
                        End If
                        If nbdent = nbdent3 Then
                            dessinBufferred.Graphics.DrawEllipse(crayon_7, -((long_P0_P6) * (sca)) + scrx, -((long_P0_P6) * (sca)) + scry, ((long_P0_P6) * (sca)) * 2, ((long_P0_P6) * (sca)) * 2)
                        End If
                    End If

            End Select

        End If


        ' developpante
        If CheckBox28.CheckState = CheckState.Checked Then

            ' Flank tracing. For involute-cut wheels, the flank is generated as the envelope of a
            ' tool tip of radius `ra_w` rolling on the pitch circle. For the internal wheel it is
            ' generated from a cutter with `nbdent_outil` teeth.
            Select Case nom_epure.Text

                Case texte_objets(5010), texte_objets(5310)
                    Select Case type_engrenage
                        Case "exter", "inter", "gauche", "epicycloidal"
                            ' One pass per visible tooth `i`, from `-nb_dent_gauche` to
                            ' `nb_dent_droite`, each rotated by `i*pasangul`. `betapied` reduces
                            ' to pi/2 - pi/`nbdent`; with 20 teeth that is 81°. The B points are
                            ' the starting ends of the two mirrored polylines, placed on the root
                            ' circle.
                            For i = -nb_dent_gauche To nb_dent_droite Step 1
                                betapied = (pi / 2) - (2 * pi / 2) / nbdent
                                X11B1 = rpied * Math.Cos(betapied + decal_rot - i * pasangul)
                                Y11B1 = rpied * Math.Sin(betapied + decal_rot - i * pasangul)
                                X11B2 = rpied * Math.Cos(betapied - decal_rot - i * pasangul)
                                Y11B2 = rpied * Math.Sin(betapied - decal_rot - i * pasangul)

                                S = 0
                                P = 0
                                ' `E` is the horizontal offset of the tool tip centre at
                                ' `deltaphi1` = 0. It combines a quarter pitch, the flank slope
                                ' over the height `rprimitif - rpied - ra_w`, the tip radius, and
                                ' the profile shift `deport`. `S` and `P` are fixed at zero here.
                                E = pi / 4 * module_t - S / Math.Cos(alpha_t) - (rprimitif - rpied - ra_w) * Math.Tan(alpha_t) - (ra_w - P) / Math.Cos(alpha_t) - deport * module_t * Math.Tan(alpha_t)

                                ' `H` is the depth of the tip centre below the pitch radius, so
                                ' `rprimitif - H` equals `rpied + ra_w`. Example: `module_t` = 2,
                                ' `alpha_t` = 20°, `rprimitif` = 20, `rpied` = 17.5, `ra_w` = 0.5,
                                ' `deport` = 0. Then `E` = 1.5708 - 0.7279 - 0.5321 = 0.311 and
                                ' `H` = 2. The tip centre therefore starts at (-0.311, 18).
                                H = rprimitif - rpied - ra_w

                                ' `deltaphi1` runs from 0 down to -pi/4 in steps of pi/2000, which
                                ' is 501 samples. Each sample moves the tip centre a distance
                                ' `rprimitif*deltaphi1` along the tool while turning the frame by
                                ' `deltaphi1`, which is rolling without slip on the pitch circle.
                                deltaphi1 = 0
                                While deltaphi1 >= (-pi / 4)
                                    ' calculer le point T1(XT1,YT1)
                                    XT = (rprimitif * deltaphi1 - E) * Math.Cos(deltaphi1) - (rprimitif - H) * Math.Sin(deltaphi1)
                                    YT = (rprimitif * deltaphi1 - E) * Math.Sin(deltaphi1) + (rprimitif - H) * Math.Cos(deltaphi1)
                                    '  calculer la tangente du profil à l'outil en T1
                                    XT1 = H - (rprimitif * deltaphi1 - E) * Math.Tan(deltaphi1)
                                    ' The ratio `YT1/XT1` built from these two values sets the
                                    ' direction along which the tip centre `T` is offset by
                                    ' `ra_w`. This gives the actual contact point on the flank.
                                    YT1 = rprimitif * deltaphi1 - E + H * Math.Tan(deltaphi1)

                                    'calculer les coordonnés X11A1 et Y11A1
                                    X11A1 = XT - Math.Abs(YT1 / XT1) * (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2))
                                    ' The offset has components `ra_w/sqrt(1+m²)` vertically and
                                    ' `|m|*ra_w/sqrt(1+m²)` horizontally, where m = `YT1/XT1`, so
                                    ' its length is always `ra_w`. Example: m = 1 gives
                                    ' 0.707·`ra_w` on each axis. X is always reduced, and the sign
                                    ' of m decides whether Y goes up or down.
                                    If (YT1 / XT1) >= 0 Then Y11A1 = YT + ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                                    If (YT1 / XT1) < 0 Then Y11A1 = YT - ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)

                                    ' The angle is measured from the +Y axis, which is why the
                                    ' rotations below rebuild X with `Sin` and Y with `Cos`.
                                    angle = Math.Atan(X11A1 / Y11A1)

                                    rayon = Math.Sqrt(X11A1 ^ 2 + Y11A1 ^ 2)
                                    ' Points beyond the tip radius are not drawn, which trims the
                                    ' generated curve at the tooth tip.
                                    If rayon <= rtete Then

                                        ' Rotates the flank point by half a tooth spacing
                                        ' (pi/`nbdent`), minus `decal_rot`, plus the tooth offset
                                        ' `i*pasangul`. The second flank uses `+decal_rot` and is
                                        ' drawn with X negated, which makes it the mirror image
                                        ' across the vertical axis.
                                        Y11A1 = rayon * Math.Cos(angle - decal_rot + pi / nbdent + i * pasangul)
                                        X11A1 = rayon * Math.Sin(angle - decal_rot + pi / nbdent + i * pasangul)
                                        dessinBufferred.Graphics.DrawLine(Pens.Black, X11A1 * sca + scrx, -Y11A1 * sca + scry, X11B1 * sca + scrx, -Y11B1 * sca + scry)
                                        Y11A2 = rayon * Math.Cos(angle + decal_rot + pi / nbdent + i * pasangul)
                                        X11A2 = rayon * Math.Sin(angle + decal_rot + pi / nbdent + i * pasangul)
                                        dessinBufferred.Graphics.DrawLine(Pens.Black, -X11A2 * sca + scrx, -Y11A2 * sca + scry, -X11B2 * sca + scrx, -Y11B2 * sca + scry)

                                    End If

                                    ' The current point becomes the start of the next segment, so
                                    ' the flank is drawn as a connected polyline of short lines.
                                    X11B1 = X11A1
                                    Y11B1 = Y11A1
                                    X11B2 = X11A2
                                    Y11B2 = Y11A2

                                    deltaphi1 = deltaphi1 - (pi / 2000)
                                End While

                            Next i
                        ' No flank is traced for these gear types in this drawing.
                        Case "roue-vis", "cremaillere", "conique"
                    End Select
                Case texte_objets(5020), texte_objets(5320)
                    Select Case type_engrenage
                        Case "exter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                            For i = -nb_dent_gauche To nb_dent_droite Step 1
                                betapied = (pi / 2) - (2 * pi / 2) / nbdent
                                X11B1 = rpied * Math.Cos(betapied + decal_rot - i * pasangul)
                                Y11B1 = rpied * Math.Sin(betapied + decal_rot - i * pasangul)
                                X11B2 = rpied * Math.Cos(betapied - decal_rot - i * pasangul)
                                Y11B2 = rpied * Math.Sin(betapied - decal_rot - i * pasangul)

                                S = 0
                                P = 0
                                E = pi / 4 * module_t - S / Math.Cos(alpha_t) - (rprimitif - rpied - ra_w) * Math.Tan(alpha_t) - (ra_w - P) / Math.Cos(alpha_t) - deport * module_t * Math.Tan(alpha_t)

                                H = rprimitif - rpied - ra_w

                                deltaphi1 = 0
                                While deltaphi1 >= (-pi / 4)
                                    ' calculer le point T1(XT1,YT1)
                                    XT = (rprimitif * deltaphi1 - E) * Math.Cos(deltaphi1) - (rprimitif - H) * Math.Sin(deltaphi1)
                                    YT = (rprimitif * deltaphi1 - E) * Math.Sin(deltaphi1) + (rprimitif - H) * Math.Cos(deltaphi1)
                                    '  calculer la tangente du profil à l'outil en T1
                                    XT1 = H - (rprimitif * deltaphi1 - E) * Math.Tan(deltaphi1)
                                    YT1 = rprimitif * deltaphi1 - E + H * Math.Tan(deltaphi1)


                                    'calculer les coordonnés X11A1 et Y11A1
                                    X11A1 = XT - Math.Abs(YT1 / XT1) * (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2))
                                    If (YT1 / XT1) >= 0 Then Y11A1 = YT + ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)
                                    If (YT1 / XT1) < 0 Then Y11A1 = YT - ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)

                                    angle = Math.Atan(X11A1 / Y11A1)

                                    rayon = Math.Sqrt(X11A1 ^ 2 + Y11A1 ^ 2)
                                    If rayon <= rtete Then

                                        Y11A1 = rayon * Math.Cos(angle - decal_rot + pi / nbdent + i * pasangul)
                                        X11A1 = rayon * Math.Sin(angle - decal_rot + pi / nbdent + i * pasangul)
                                        dessinBufferred.Graphics.DrawLine(Pens.Black, X11A1 * sca + scrx, -Y11A1 * sca + scry, X11B1 * sca + scrx, -Y11B1 * sca + scry)
                                        Y11A2 = rayon * Math.Cos(angle + decal_rot + pi / nbdent + i * pasangul)
                                        X11A2 = rayon * Math.Sin(angle + decal_rot + pi / nbdent + i * pasangul)

                                        dessinBufferred.Graphics.DrawLine(Pens.Black, -X11A2 * sca + scrx, -Y11A2 * sca + scry, -X11B2 * sca + scrx, -Y11B2 * sca + scry)

                                    End If

                                    X11B1 = X11A1
                                    Y11B1 = Y11A1
                                    X11B2 = X11A2
                                    Y11B2 = Y11A2

                                    deltaphi1 = deltaphi1 - (pi / 2000)
                                End While

                            Next i

                        Case "inter"

                            ' The internal wheel is generated by a cutter of `nbdent_outil` teeth.
                            ' The guard avoids dividing by `nbdent2 - nbdent_outil`, which is zero
                            ' when the tooth counts are equal; in that case nothing is traced.
                            If nbdent <> nbdent_outil Then

                                deport_outil = 0
                                ' The cutter has no profile shift. Its pitch diameter is
                                ' `module_n*z/cos(beta)`, and its base diameter is that value
                                ' times `cos(alpha_t)`.
                                dprimitif_outil = (module_n * nbdent_outil / Math.Cos(beta))
                                dbase_outil = dprimitif_outil * Math.Cos(alpha_t)

                                ' Working pressure angle of the cutter–wheel pair, in involute
                                ' form: inv(αw) = inv(αt) + 2·tan(αn)·(x2 - x0)/(z2 - z0). It is
                                ' written with `sin/cos` in place of `tan`, and `F_involute` turns
                                ' the involute value back into the angle used next.
                                invalpha_w_outil = invalpha_t + 2 * Math.Sin(alpha_n) * (deport2 - deport_outil) / ((nbdent2 - nbdent_outil) * Math.Cos(alpha_n))
                                alpha_w_outil = F_involute(invalpha_w_outil)

                                ' Centre distance between cutter and wheel: `m_t(z2 - z0)/2 · cos
                                ' αt / cos αw`. Example: `m_t` = 2, `z2` = 60, `z0` = 20 and αw =
                                ' αt give 40. The cutter tip diameter then follows from placing
                                ' the cutter tip on the wheel's root circle: `dpied2` = 130 gives
                                ' `dtete_outil` = (65 - 40)·2 = 50.
                                entraxe_min_outil = (module_t * (nbdent2 - nbdent_outil) / (2) * (Math.Cos(alpha_t) / Math.Cos(alpha_w_outil)))
                                '***** ** d_tete de roue (outit)
                                dtete_outil = (dpied2 / 2 - entraxe_min_outil) * 2
                                ' `dpied_outil` is derived the same way from the wheel tip. The
                                ' ratio `mu` computed next reduces to `(r2 - r0)/r0`. Example:
                                ' `r0` = 20 and `r2` = 60 give `mu` = 2, so in the loop below the
                                ' cutter point turns `mu` times as far as the carrier angle
                                ' `deltaphi1`.
                                dpied_outil = (dtete2 / 2 - entraxe_min_outil) * 2

                                '***** ** coefficient de mouvement
                                mu = (-((dprimitif_outil / 2) / (dprimitif2 / 2) - 1)) / ((dprimitif_outil / 2) / (dprimitif2 / 2))

                                '***** ** angle polaire de reference de phi-bar de la denture de l'outil

                                anglephib_outil = (1 / nbdent_outil) * ((pi / 2) + 2 * deport_outil * Math.Tan(alpha_n)) + invalpha_t
                                '*****calcul de l'épaisseur de la denture de l'outil sur (p1)

                                sn1_outil = (module_n * (pi / 2) + 2 * module_n * deport_outil * Math.Tan(alpha_n))
                                ' The normal tooth thickness at the cutter pitch circle, `m(pi/2 +
                                ' 2x·tan αn)`, is converted to transverse thickness by dividing by
                                ' `cos(beta)`. With `deport_outil` = 0 it is `m·pi/2`.
                                st1_outil = sn1_outil / (Math.Cos(beta))

                                '-----------------------------------------------------------------------------------

                                alpha_a1_outil = Math.Acos(dbase_outil / dtete_outil)
                                ' The tip pressure angle `acos(db/da)` and its involute give the
                                ' tooth thickness at the cutter tip on the next line, using the
                                ' standard thickness-transfer formula `da·(st/dp + inv αt - inv
                                ' αa)`.
                                invalpha_a1_outil = Math.Tan(alpha_a1_outil) - (alpha_a1_outil)

                                ' `sta1_outil` feeds one of the successive `XT`/`YT` expressions
                                ' in the loop below.
                                sta1_outil = (dtete_outil) * ((st1_outil / dprimitif_outil) + (invalpha_t - invalpha_a1_outil))

                                ' P8 is the centre of the cutter tip rounding, at radius
                                ' `dtete_outil/2 - ra_w`. `anglePhi1` and `longb` describe the
                                ' tangent from the base circle to P8. Adding `ra_w` to that
                                ' tangent length gives `longa`, and `anglePhi2` is the pressure
                                ' angle where the involute's normal passes through P8.
                                long_P0_P8 = dtete_outil / 2 - ra_w
                                anglePhi1 = Math.Acos(dbase_outil / 2 / long_P0_P8)
                                invPhi1 = Math.Tan(anglePhi1) - anglePhi1
                                longb = long_P0_P8 * Math.Sin(anglePhi1)
                                longa = longb + ra_w
                                anglePhi2 = Math.Atan(longa / (dbase_outil / 2))

                                ' `acos(rb / (rb/cos x))` is `acos(cos x)`, which equals
                                ' `anglePhi2` for angles in [0, pi].
                                anglePhi = Math.Acos(dbase_outil / 2 / (dbase_outil / 2 / Math.Cos(anglePhi2)))

                                invPhi = Math.Tan(anglePhi) - anglePhi

                                ' `angleteta` is the polar angle of the involute point measured
                                ' from the cutter tooth axis, and `deltaPhi` moves it onto P8.
                                ' `X8`/`Y8` is P8 in the cutter frame.
                                angleteta = (pi / 2) - anglephib_outil + invPhi
                                deltaPhi = anglePhi2 - anglePhi1

                                X8 = ((dtete_outil / 2) - ra_w) * Math.Cos(angleteta + deltaPhi)
                                Y8 = ((dtete_outil / 2) - ra_w) * Math.Sin(angleteta + deltaPhi)

                                ' For the internal wheel, both polylines start on the tip radius
                                ' at the top of the tooth (pi/2).
                                For i = -nb_dent_gauche To nb_dent_droite Step 1
                                    '*****  Point B1
                                    betapied = (pi / 2)

                                    X11B1 = rtete * Math.Cos(betapied + decal_rot - i * pasangul)
                                    Y11B1 = rtete * Math.Sin(betapied + decal_rot - i * pasangul)
                                    X11B2 = rtete * Math.Cos(betapied - decal_rot - i * pasangul)
                                    Y11B2 = rtete * Math.Sin(betapied - decal_rot - i * pasangul)

                                    '**************************************************************
                                    ' tracage du profil de dent (suivant rayon de tete) de la roue
                                    '**************************************************************
                                    increment = 0.00785398163

                                    ' The step 0.00785398163 divides pi/4 into 100 parts, giving
                                    ' about 101 cutter positions. At each position the cutter
                                    ' centre lies at `entraxe_min_outil` along the carrier
                                    ' direction `deltaphi1`, and P8 is turned by `mu*deltaphi1`
                                    ' about that centre.
                                    For deltaphi1 = 0 To (pi / 4) Step increment

                                        XT = (entraxe_min_outil) * Math.Sin(deltaphi1) - (dtete_outil / 2) * Math.Sin(mu * deltaphi1)
                                        YT = (entraxe_min_outil) * Math.Cos(deltaphi1) + (dtete_outil / 2) * Math.Cos(mu * deltaphi1)
                                        ' deplacement du point pour centrer le dente profil en zero

                                        ' Correction erronée du profil de l'outil
                                        XT = (entraxe_min_outil) * Math.Sin(deltaphi1) - (dtete_outil / 2) * Math.Sin(mu * deltaphi1) - (sta1_outil / 2) * Math.Cos(mu * deltaphi1)
                                        YT = (entraxe_min_outil) * Math.Cos(deltaphi1) + (dtete_outil / 2) * Math.Cos(mu * deltaphi1) - (sta1_outil / 2) * Math.Sin(mu * deltaphi1)

                                        ' Correction erronée du profil de l'outil
                                        XT = (entraxe_min_outil) * Math.Sin(deltaphi1) - (Y8) * Math.Sin(mu * deltaphi1) - (X8) * Math.Cos(mu * deltaphi1)
                                        ' The `XT`/`YT` assigned here, built from P8, are the
                                        ' values used by the rest of the loop.
                                        YT = (entraxe_min_outil) * Math.Cos(deltaphi1) + (Y8) * Math.Cos(mu * deltaphi1) - (X8) * Math.Sin(mu * deltaphi1)

                                        'deltaphi en rad et angle_e en rad
                                        ' ici je calcule la tangente au profil de l'outil pour deltaphi1 pas près en rad
                                        XT_tmp1 = (entraxe_min_outil) * Math.Sin(deltaphi1 - increment) - (Y8) * Math.Sin(mu * (deltaphi1 - increment)) - (X8) * Math.Cos(mu * (deltaphi1 - increment))
                                        YT_tmp1 = (entraxe_min_outil) * Math.Cos(deltaphi1 - increment) + (Y8) * Math.Cos(mu * (deltaphi1 - increment)) - (X8) * Math.Sin(mu * (deltaphi1 - increment))

                                        XT_tmp2 = (entraxe_min_outil) * Math.Sin(deltaphi1 + increment) - (Y8) * Math.Sin(mu * (deltaphi1 + increment)) - (X8) * Math.Cos(mu * (deltaphi1 + increment))
                                        YT_tmp2 = (entraxe_min_outil) * Math.Cos(deltaphi1 + increment) + (Y8) * Math.Cos(mu * (deltaphi1 + increment)) - (X8) * Math.Sin(mu * (deltaphi1 + increment))

                                        angle_e = Math.Atan(Math.Abs(XT_tmp1 - XT_tmp2) / Math.Abs((YT_tmp2 - YT_tmp1)))

                                        XTe = XT - ra_w * Math.Cos(angle_e)
                                        ' Because `angle_e` is built from absolute differences, it
                                        ' lies between 0 and pi/2. The contact point is offset by
                                        ' `ra_w` toward -X and +Y from P8.
                                        YTe = YT + ra_w * Math.Sin(angle_e)
                                        angle = Math.Atan(XTe / YTe)
                                        ' `XTE` is the same variable as `XTe`, because Visual
                                        ' Basic identifiers are case-insensitive.
                                        rayon = Math.Sqrt(XTE ^ 2 + YTE ^ 2)

                                        ' Only points outside the root radius are drawn. The B
                                        ' points advance only when a segment is drawn, so skipped
                                        ' samples do not leave a stray segment.
                                        If rayon >= rpied Then
                                            '*********************************************
                                            ' on dessine côté convexe du profil de la roue
                                            '*********************************************
                                            X11A1 = (rayon * Math.Sin(angle - decal_rot + i * pasangul))
                                            Y11A1 = (rayon * Math.Cos(angle - decal_rot + i * pasangul))
                                            dessinBufferred.Graphics.DrawLine(Pens.Black, X11A1 * sca + scrx, -Y11A1 * sca + scry, X11B1 * sca + scrx, -Y11B1 * sca + scry)

                                            '*********************************************
                                            ' on dessine côté concave du profil de la roue
                                            '*********************************************
                                            X11A2 = (rayon * Math.Sin(angle + decal_rot + i * pasangul))
                                            Y11A2 = (rayon * Math.Cos(angle + decal_rot + i * pasangul))
                                            dessinBufferred.Graphics.DrawLine(Pens.Black, -X11A2 * sca + scrx, -Y11A2 * sca + scry, -X11B2 * sca + scrx, -Y11B2 * sca + scry)

                                            X11B1 = X11A1
                                            Y11B1 = Y11A1
                                            X11B2 = X11A2
                                            Y11B2 = Y11A2
                                        End If

                                    Next deltaphi1

                                Next i
                            End If

                        Case "conique"

                    End Select

            End Select

        End If

        ' en tête de dent
        If CheckBox27.CheckState = CheckState.Checked Then

            Select Case nom_epure.Text

                Case texte_objets(5010), texte_objets(5310)
                    Select Case type_engrenage
                        Case "exter", "inter", "gauche"
                            S = 0
                            P = 0
                            E = pi / 4 * module_t - S / Math.Cos(alpha_t) - (rprimitif - rpied - ra_w) * Math.Tan(alpha_t) - (ra_w - P) / Math.Cos(alpha_t) - deport * module_t * Math.Tan(alpha_t)
                            H = rprimitif - rpied - ra_w

                            ' The red polyline starts at radius `rpied + ra_w`, the same radius
                            ' where the tip centre sits at `deltaphi1` = 0 (`YT` = `rprimitif -
                            ' H`).
                            X11B3 = (rpied + ra_w) * Math.Sin(decal_rot - pi / nbdent)
                            Y11B3 = (rpied + ra_w) * Math.Cos(decal_rot - pi / nbdent)

                            deltaphi1 = 0
                            ' The step pi/200 gives 51 positions between 0 and -pi/4. That is
                            ' coarser than the flank loop, so the circles stay visually separate.
                            While deltaphi1 >= (-pi / 4)

                                'calcul du point T1
                                XT = (rprimitif * deltaphi1 - E) * Math.Cos(deltaphi1) - (rprimitif - H) * Math.Sin(deltaphi1)
                                YT = (rprimitif * deltaphi1 - E) * Math.Sin(deltaphi1) + (rprimitif - H) * Math.Cos(deltaphi1)

                                angle = Math.Atan(XT / YT)

                                rayon = Math.Sqrt(XT ^ 2 + YT ^ 2)

                                If rayon <= rtete Then

                                    X11A3 = rayon * Math.Sin(angle - decal_rot + pi / nbdent)
                                    Y11A3 = rayon * Math.Cos(angle - decal_rot + pi / nbdent)
                                    ' The circle's bounding box is offset by `ra_w` left and up
                                    ' from the centre; Y is negated because screen Y grows
                                    ' downward.
                                    dessinBufferred.Graphics.DrawEllipse(Pens.Chartreuse, ((X11A3 - ra_w) * sca + scrx), (-(Y11A3 + ra_w) * sca + scry), ((ra_w) * (sca)) * 2, ((ra_w) * (sca)) * 2)

                                    X11A3 = rayon * Math.Sin(angle + decal_rot - pi / nbdent)
                                    Y11A3 = rayon * Math.Cos(angle + decal_rot - pi / nbdent)
                                    dessinBufferred.Graphics.DrawEllipse(Pens.Chartreuse, ((-X11A3 - ra_w) * sca + scrx), (-(Y11A3 + ra_w) * sca + scry), ((ra_w) * (sca)) * 2, ((ra_w) * (sca)) * 2)

                                    ' The red line joins only the mirrored centres. `X11B3` starts
                                    ' with the unmirrored sign and is drawn with X negated, so it
                                    ' lines up with them.
                                    dessinBufferred.Graphics.DrawLine(Pens.Red, -X11A3 * sca + scrx, -Y11A3 * sca + scry, -X11B3 * sca + scrx, -Y11B3 * sca + scry)

                                    X11B3 = X11A3
                                    Y11B3 = Y11A3


                                End If

                                deltaphi1 = deltaphi1 - pi / 200
                            End While
                        Case "roue-vis", "cremaillere", "conique"
                    End Select

                Case texte_objets(5020), texte_objets(5320)
                    Select Case type_engrenage
                        Case "exter", "gauche", "roue-vis", "cremaillere"
                            S = 0
                            P = 0
                            E = pi / 4 * module_t - S / Math.Cos(alpha_t) - (rprimitif - rpied - ra_w) * Math.Tan(alpha_t) - (ra_w - P) / Math.Cos(alpha_t) - deport * module_t * Math.Tan(alpha_t)
                            H = rprimitif - rpied - ra_w

                            X11B3 = (rpied + ra_w) * Math.Sin(decal_rot - pi / nbdent)
                            Y11B3 = (rpied + ra_w) * Math.Cos(decal_rot - pi / nbdent)

                            deltaphi1 = 0
                            While deltaphi1 >= (-pi / 4)

                                'calcul du point T1
                                XT = (rprimitif * deltaphi1 - E) * Math.Cos(deltaphi1) - (rprimitif - H) * Math.Sin(deltaphi1)
                                YT = (rprimitif * deltaphi1 - E) * Math.Sin(deltaphi1) + (rprimitif - H) * Math.Cos(deltaphi1)

                                angle = Math.Atan(XT / YT)

                                rayon = Math.Sqrt(XT ^ 2 + YT ^ 2)

                                If rayon <= rtete Then

                                    X11A3 = rayon * Math.Sin(angle - decal_rot + pi / nbdent)
                                    Y11A3 = rayon * Math.Cos(angle - decal_rot + pi / nbdent)
                                    dessinBufferred.Graphics.DrawEllipse(Pens.Chartreuse, ((X11A3 - ra_w) * sca + scrx), (-(Y11A3 + ra_w) * sca + scry), ((ra_w) * (sca)) * 2, ((ra_w) * (sca)) * 2)

                                    X11A3 = rayon * Math.Sin(angle + decal_rot - pi / nbdent)
                                    Y11A3 = rayon * Math.Cos(angle + decal_rot - pi / nbdent)
                                    dessinBufferred.Graphics.DrawEllipse(Pens.Chartreuse, ((-X11A3 - ra_w) * sca + scrx), (-(Y11A3 + ra_w) * sca + scry), ((ra_w) * (sca)) * 2, ((ra_w) * (sca)) * 2)

                                    dessinBufferred.Graphics.DrawLine(Pens.Red, -X11A3 * sca + scrx, -Y11A3 * sca + scry, -X11B3 * sca + scrx, -Y11B3 * sca + scry)

                                    X11B3 = X11A3
                                    Y11B3 = Y11A3

                                End If

                                deltaphi1 = deltaphi1 - pi / 200
                            End While

                        ' This is the internal-wheel counterpart: `deltaphi1` increases from 0 to
                        ' pi/4 in steps of pi/200. Circles are drawn at P8's path only while it
                        ' stays outside the root radius. The red line starts at `rtete - ra_w` on
                        ' the rotated tooth axis.
                        Case "inter"
                            If nbdent <> nbdent_outil Then

                                ' entraxe_min_outil, mu, X8 and Y8 are computed here from the
                                ' current gear and cutter data, as in the involute block above.
                                deport_outil = 0
                                dprimitif_outil = (module_n * nbdent_outil / Math.Cos(beta))
                                dbase_outil = dprimitif_outil * Math.Cos(alpha_t)
                                invalpha_w_outil = invalpha_t + 2 * Math.Sin(alpha_n) * (deport2 - deport_outil) / ((nbdent2 - nbdent_outil) * Math.Cos(alpha_n))
                                alpha_w_outil = F_involute(invalpha_w_outil)
                                entraxe_min_outil = (module_t * (nbdent2 - nbdent_outil) / (2) * (Math.Cos(alpha_t) / Math.Cos(alpha_w_outil)))
                                dtete_outil = (dpied2 / 2 - entraxe_min_outil) * 2
                                mu = (-((dprimitif_outil / 2) / (dprimitif2 / 2) - 1)) / ((dprimitif_outil / 2) / (dprimitif2 / 2))
                                anglephib_outil = (1 / nbdent_outil) * ((pi / 2) + 2 * deport_outil * Math.Tan(alpha_n)) + invalpha_t
                                long_P0_P8 = dtete_outil / 2 - ra_w
                                anglePhi1 = Math.Acos(dbase_outil / 2 / long_P0_P8)
                                longb = long_P0_P8 * Math.Sin(anglePhi1)
                                longa = longb + ra_w
                                anglePhi2 = Math.Atan(longa / (dbase_outil / 2))
                                anglePhi = Math.Acos(dbase_outil / 2 / (dbase_outil / 2 / Math.Cos(anglePhi2)))
                                invPhi = Math.Tan(anglePhi) - anglePhi
                                angleteta = (pi / 2) - anglephib_outil + invPhi
                                deltaPhi = anglePhi2 - anglePhi1
                                X8 = ((dtete_outil / 2) - ra_w) * Math.Cos(angleteta + deltaPhi)
                                Y8 = ((dtete_outil / 2) - ra_w) * Math.Sin(angleteta + deltaPhi)

                                X11B3 = (rtete - ra_w) * Math.Sin(decal_rot)
                                Y11B3 = (rtete - ra_w) * Math.Cos(decal_rot)

                                deltaphi1 = 0
                                While deltaphi1 <= (pi / 4)

                                    XT = (entraxe_min_outil) * Math.Sin(deltaphi1) - (Y8) * Math.Sin(mu * deltaphi1) - (X8) * Math.Cos(mu * deltaphi1)
                                    YT = (entraxe_min_outil) * Math.Cos(deltaphi1) + (Y8) * Math.Cos(mu * deltaphi1) - (X8) * Math.Sin(mu * deltaphi1)
                                    angle = Math.Atan(XT / YT)

                                    rayon = Math.Sqrt(XT ^ 2 + YT ^ 2)

                                    If rayon >= rpied Then

                                        X11A3 = rayon * Math.Sin(angle - decal_rot)
                                        Y11A3 = rayon * Math.Cos(angle - decal_rot)
                                        dessinBufferred.Graphics.DrawEllipse(Pens.Chartreuse, ((X11A3 - ra_w) * sca + scrx), (-(Y11A3 + ra_w) * sca + scry), ((ra_w) * (sca)) * 2, ((ra_w) * (sca)) * 2)

                                        X11A3 = rayon * Math.Sin(angle + decal_rot)
                                        Y11A3 = rayon * Math.Cos(angle + decal_rot)
                                        dessinBufferred.Graphics.DrawEllipse(Pens.Chartreuse, ((-X11A3 - ra_w) * sca + scrx), (-(Y11A3 + ra_w) * sca + scry), ((ra_w) * (sca)) * 2, ((ra_w) * (sca)) * 2)

                                        dessinBufferred.Graphics.DrawLine(Pens.Red, -X11A3 * sca + scrx, -Y11A3 * sca + scry, -X11B3 * sca + scrx, -Y11B3 * sca + scry)

                                        X11B3 = X11A3
                                        Y11B3 = Y11A3
                                    End If

                                    deltaphi1 = deltaphi1 + pi / 200
                                End While

                            End If
                        Case "conique"

                    End Select

            End Select
        End If


        ' trace_sfn et le h_fe
        If CheckBox25.CheckState = CheckState.Checked Then

            Select Case nom_epure.Text

                Case texte_objets(5010)
                    Select Case FormePied1

                        Case "rayon"
                            SFn = SFn_1_DR / Math.Cos(beta)
                            hFe = hFe_1_DR
                            alpha_Fen = Math.Atan(Math.Tan(alpha_Fen1_ISO) / Math.Cos(beta))

                        Case "trocoide"
                            SFn = SFn_1_ISO / Math.Cos(beta)
                            hFe = hFe_1_ISO
                            alpha_Fen = Math.Atan(Math.Tan(alpha_Fen1_ISO) / Math.Cos(beta))

                        Case "vif"
                            SFn = 0
                            hFe = 0
                            alpha_Fen = 0
                    End Select

                Case texte_objets(5020)
                    Select Case FormePied2

                        Case "rayon"
                            SFn = SFn_2_DR / Math.Cos(beta)
                            hFe = hFe_2_DR
                            alpha_Fen = Math.Atan(Math.Tan(alpha_Fen2_ISO) / Math.Cos(beta))

                        Case "trocoide"
                            SFn = SFn_2_ISO / Math.Cos(beta)
                            hFe = hFe_2_ISO
                            alpha_Fen = Math.Atan(Math.Tan(alpha_Fen2_ISO) / Math.Cos(beta))

                        Case "vif"
                            SFn = 0
                            hFe = 0
                            alpha_Fen = 0
                    End Select

            End Select


            ' Build the construction in a frame where the tooth axis is +Y. Point 1 is at
            ' `rbase/cos(alpha_Fen)` on the axis. Point 2 is `hFe` away from it. Point 3 is
            ' `SFn/2` to the side of point 2. Point 4 is on the axis where the line from point 3
            ' meets it.
            If (nom_epure.Text = texte_objets(5010) Or nom_epure.Text = texte_objets(5020)) Then

                Select Case type_engrenage

                    Case "exter", "cremaillere"
                        'valeur pignon de la hauteur de pied raccourcie
                        X1_sfn = 0
                        Y1_sfn = rbase / Math.Cos(alpha_Fen)

                        'point 2 (fin du raccourcissement du pied)
                        X2_sfn = 0
                        Y2_sfn = (Y1_sfn - hFe)

                        'PIED:    point 3 (point pour tracer l'arc de la valeur de SFn)
                        X3_sfn = (SFn) / 2
                        Y3_sfn = Y2_sfn

                        'PIED:    point 4 (point pour tracer l'arc de la valeur de SFn du coté de la droite avec h_fe)
                        X4_sfn = 0
                        ' The line from point 3 to point 4 makes 30° with the tooth axis, since
                        ' `atan((SFn/2)/(Y4 - Y2))` = 30°. Example: `SFn` = 4 puts point 4 at 3.46
                        ' above point 2.
                        Y4_sfn = (Y2_sfn + (SFn / 2) / Math.Tan(30 * pi / 180))


                        'point alpha_fen passant par la point 6 du trace du profil de la denture
                        X6_SFn = rbase * Math.Sin(alpha_Fen)
                        Y6_SFn = rbase * Math.Cos(alpha_Fen)

                        ' milieu de la droite du pointy1 et du point d'application du point 6
                        X61_sfn = X6_SFn / 4
                        Y61_sfn = Y1_sfn + (Y1_sfn - Y6_SFn) / 4
                    Case "inter"
                        'valeur pignon de la hauteur de pied raccourcie
                        X1_sfn = 0
                        Y1_sfn = rbase / Math.Cos(alpha_Fen)

                        'point 2 (fin du raccourcissement du pied)
                        X2_sfn = 0
                        ' For the internal gear's second wheel, the construction points the other
                        ' way: `hFe` is added, and point 4 lies below point 2 on a line at 60° to
                        ' the axis, because `atan((SFn/2)/((SFn/2)/tan 60°))` = 60°.
                        If nom_epure.Text = texte_objets(5010) Then Y2_sfn = (Y1_sfn - hFe)
                        If nom_epure.Text = texte_objets(5020) Then Y2_sfn = (Y1_sfn + hFe)

                        'PIED:    point 3 (point pour tracer l'arc de la valeur de SFn)
                        X3_sfn = (SFn) / 2
                        Y3_sfn = Y2_sfn

                        'PIED:    point 4 (point pour tracer l'arc de la valeur de SFn du coté de la droite avec h_fe)
                        X4_sfn = 0
                        If nom_epure.Text = texte_objets(5010) Then Y4_sfn = (Y2_sfn + (SFn / 2) / Math.Tan(30 * pi / 180))
                        If nom_epure.Text = texte_objets(5020) Then Y4_sfn = (Y2_sfn - ((SFn / 2) / Math.Tan(pi / 3)))

                        'point alpha_fen passant par la point 6 du trace du profil de la denture
                        X6_SFn = rbase * Math.Sin(alpha_Fen)
                        Y6_SFn = rbase * Math.Cos(alpha_Fen)

                        ' milieu de la droite du pointy1 et du point d'application du point 6
                        X61_sfn = X6_SFn / 4
                        Y61_sfn = Y1_sfn + (Y1_sfn - Y6_SFn) / 4

                End Select

                'calcul des valeurs de rayon et de l'angle du point X3_sfn et Y3_sfn
                R3_sfn = Math.Sqrt((X3_sfn ^ 2) + (Y3_sfn ^ 2))
                R4_sfn = Y4_sfn

                '' angle du point 3 -SFn
                If Y3_sfn <> 0 Then
                    Ang3_sfn = Math.Atan(X3_sfn / Y3_sfn)
                End If

                '' angle du point 4
                If Y4_sfn <> 0 Then
                    Ang4_sfn = Math.Atan(X4_sfn / Y4_sfn)
                End If

                ' Point 31 extends the line from point 4 through point 3 by half its length beyond
                ' point 3. The same formula covers both orientations because `Y4 - Y2` changes
                ' sign.
                X31_sfn = X3_sfn + (SFn / 4)
                Y31_sfn = Y3_sfn - ((Y4_sfn - Y2_sfn) / 2)

                If Y31_sfn <> 0 Then
                    Ang31_sfn = Math.Atan(X31_sfn / Y31_sfn)
                End If

                R31_sfn = Math.Sqrt((X31_sfn ^ 2) + (Y31_sfn ^ 2))

                '' milieu de la droite du pointy1 et du point d'application du point 6
                '' angle du point 61 ; '' rayon du point 61
                If Y61_sfn <> 0 Then
                    Ang61_sfn = Math.Atan(X61_sfn / Y61_sfn)
                End If
                R61_sfn = Math.Sqrt((X61_sfn ^ 2) + (Y61_sfn ^ 2))


                ' rotation pour une denture dans interieur
                '***** partie crémaillère du profil de denture

                If (type_engrenage = "inter" And nom_epure.Text = texte_objets(5020)) Then
                    decal_rot1 = (pi) / nbdent
                Else
                    decal_rot1 = 0
                End If


                ' Points 1 and 2 lie on the axis, so their former Y values serve as radii.
                X1_sfn = Y1_sfn * Math.Sin(-decal_rot + decal_rot1)
                Y1_sfn = Y1_sfn * Math.Cos(-decal_rot + decal_rot1)

                X2_sfn = Y2_sfn * Math.Sin(-decal_rot + decal_rot1)
                Y2_sfn = Y2_sfn * Math.Cos(-decal_rot + decal_rot1)

                X3_sfn = R3_sfn * Math.Sin(Ang3_sfn - decal_rot + decal_rot1)
                Y3_sfn = R3_sfn * Math.Cos(Ang3_sfn - decal_rot + decal_rot1)

                X4_sfn = R4_sfn * Math.Sin(Ang4_sfn - decal_rot + decal_rot1)
                Y4_sfn = R4_sfn * Math.Cos(Ang4_sfn - decal_rot + decal_rot1)

                ' Points 5 and 51 are mirrors of points 3 and 31, obtained by negating the polar
                ' angle.
                X5_sfn = R3_sfn * Math.Sin(-Ang3_sfn - decal_rot + decal_rot1)
                Y5_sfn = R3_sfn * Math.Cos(-Ang3_sfn - decal_rot + decal_rot1)

                X31_sfn = R31_sfn * Math.Sin(Ang31_sfn - decal_rot + decal_rot1)
                Y31_sfn = R31_sfn * Math.Cos(Ang31_sfn - decal_rot + decal_rot1)

                X51_sfn = R31_sfn * Math.Sin(-Ang31_sfn - decal_rot + decal_rot1)
                Y51_sfn = R31_sfn * Math.Cos(-Ang31_sfn - decal_rot + decal_rot1)

                ' Point 6 is rebuilt at `-alpha_Fen`, on the opposite side from points 3 and 31.
                ' The line from point 61 through point 1 therefore reaches it.
                X6_SFn = rbase * Math.Sin(-alpha_Fen - decal_rot + decal_rot1)
                Y6_SFn = rbase * Math.Cos(-alpha_Fen - decal_rot + decal_rot1)

                X61_sfn = R61_sfn * Math.Sin(Ang61_sfn - decal_rot + decal_rot1)
                Y61_sfn = R61_sfn * Math.Cos(Ang61_sfn - decal_rot + decal_rot1)

                ' declaration des variables du texte's
                Dim Arial8 As New Font("Arial", 8)
                Dim FormatString As New StringFormat()

                ' Only these gear types get the legend and lines. For other types the points are
                ' computed but nothing is drawn.
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "cremaillere" Then
                    'affichage du text's
                    dessinBufferred.Graphics.DrawString("bleu   : SFn", Arial8, Brushes.Cyan, 700, 50, FormatString)
                    ' Cyan spans points 5 to 3, with length `SFn`. Violet spans points 1 to 2,
                    ' with length `hFe`. Gray runs 31, 4, 51 for the two inclined lines. Dark red
                    ' runs from point 61 to point 6.
                    dessinBufferred.Graphics.DrawLine(Pens.Cyan, scrx + X5_sfn * sca, scry + -Y5_sfn * sca, scrx + X3_sfn * sca, scry + -Y3_sfn * sca)

                    dessinBufferred.Graphics.DrawString("violet : hFe", Arial8, Brushes.BlueViolet, 700, 70, FormatString)
                    dessinBufferred.Graphics.DrawLine(Pens.BlueViolet, scrx + X1_sfn * sca, scry + -Y1_sfn * sca, scrx + X2_sfn * sca, scry + -Y2_sfn * sca)

                    dessinBufferred.Graphics.DrawString("gris   : lignes tangentes à 30°(exter) et 60°(inter)", Arial8, Brushes.Gray, 700, 90, FormatString)
                    dessinBufferred.Graphics.DrawLine(Pens.Gray, scrx + X31_sfn * sca, scry + -Y31_sfn * sca, scrx + X4_sfn * sca, scry + -Y4_sfn * sca)
                    dessinBufferred.Graphics.DrawLine(Pens.Gray, scrx + X4_sfn * sca, scry + -Y4_sfn * sca, scrx + X51_sfn * sca, scry + -Y51_sfn * sca)

                    dessinBufferred.Graphics.DrawString("rouge   : ligne d'application de la charge", Arial8, Brushes.DarkRed, 700, 110, FormatString)
                    dessinBufferred.Graphics.DrawString("           ( plus haut contact unique )", Arial8, Brushes.DarkRed, 700, 125, FormatString)
                    dessinBufferred.Graphics.DrawLine(Pens.DarkRed, scrx + X61_sfn * sca, scry + -Y61_sfn * sca, scrx + X6_SFn * sca, scry + -Y6_SFn * sca)
                End If
                Arial8.Dispose()
                FormatString.Dispose()

            End If

        End If

        ' Marks the pitch circle on the tooth axis, using the same `-decal_rot` rotation as the
        ' SFn construction: x = `rprimitif·cos(decal_rot + pi/2)` = `-rprimitif·sin(decal_rot)`.
        ' The disc radius is a quarter of `st1`; `st1` = 3.14 gives 0.785 model units.
        If CheckBox24.CheckState = CheckState.Checked Then

            b_1 = rprimitif * Math.Cos(decal_rot + pi / 2)
            c_1 = rprimitif * Math.Sin(decal_rot + pi / 2)

            a = st1 / 4

            Dim vertDeveloppante As New SolidBrush(CouleurDeveloppante)
            ' `FillEllipse` uses the same bounding-box mapping as the circles, here centred on
            ' (`b_1`, `c_1`) rather than on the gear axis.
            dessinBufferred.Graphics.FillEllipse(vertDeveloppante, ((b_1 - (a)) * (sca)) + scrx, (-(c_1 + (a)) * (sca)) + scry, ((a) * (sca)) * 2, ((a) * (sca)) * 2)
            vertDeveloppante.Dispose()

        End If

        ' Only the pens created at the top are released. The stock pens and brushes used above are
        ' shared objects and are not disposed.
        crayon_0.Dispose()
        crayon_1.Dispose()
        crayon_5.Dispose()
        crayon_6.Dispose()
        crayon_7.Dispose()

    End Sub

End Class
