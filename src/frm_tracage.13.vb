' Draws the cutting tool for an external gear as it rolls over the gear. It derives the tool
' module, axial pitch and pin measurement from the gear values and the tool angle typed on the
' form, then builds one tool tooth outline from corner points and fillet arcs. It then rotates and
' shifts that outline through a range of angles, drawing three neighbouring teeth into
' dessinBufferred at each step. All geometry goes through variables declared outside this method,
' so the point calculations must finish before the drawing loop reads them.
Imports System.Math

Partial Class frm_tracage
    Inherits System.Windows.Forms.Form

    Public Sub tracage_generation_exter()
        ' Any runtime error skips only the failing statement. A failed assignment keeps its
        ' previous value and drawing continues.
        On Error Resume Next

        ' Model units become pixels through sca. scry is lifted by half the pitch diameter, so Y =
        ' dprimitif/2 lands at hauteur·correcteur_graphique.
        sca = echelle * correcteur_graphique
        scrx = largeur * correcteur_graphique
        scry = hauteur * correcteur_graphique - (dprimitif / 2 * sca)

        ' A zero tip or root diameter stops before anything is displayed or drawn. rtete and rpied
        ' later sit as the Y of points used as divisors in Atan(x/y).
        If dtete = 0 Or dpied = 0 Then Exit Sub

        ' Angle d'attaque 
        alpha_t_outil = F_ContValNum(TextBox1.Text, TextBox1) * (PI / 180)

        ' Diamètre pige coté 
        dpige_outil = F_ContValNum(TextBox4.Text, TextBox4)

        ' Module transversale de l'outil 
        module_t_outil = module_t * Cos(alpha_t) / Cos(alpha_t_outil)

        ' Diamètre primitif de l'outil 
        dprimitif_outil = module_t_outil * nbdent

        ' Pas axial
        pasAxial_outil = module_t_outil * PI

        ' The base radius comes from module, tooth count and cos(alpha_t), not from a stored
        ' diameter.
        rbase = (module_t * nbdent * Cos(alpha_t)) / 2
        rprimitif = dprimitif / 2
        rtete = dtete / 2
        rpied = dpied / 2

        pasAxial = module_t * PI

        ' Calcul cote pige outil
        a = alpha_t - ((PI / nbdent) - (((1 / nbdent) * ((PI / 2) + (2 * deport * Tan(alpha_t)))) + invalpha_t))
        ' The variable a is reused here for an angle built from tooth count, profile shift deport
        ' and invalpha_t. It is overwritten below for the tip geometry.
        b = rbase * Tan(alpha_t_outil) - (rbase * a) - (rbase * (alpha_t_outil - alpha_t))
        c = b / Sin(alpha_t_outil) - ((rbase / Cos(alpha_t_outil)) - rprimitif)
        ' st_outil is the tool tooth width at the pitch radius. The tip and root corners below are
        ' placed outward from st_outil/2.
        st_outil = 2 * c * Tan(alpha_t_outil)
        ' This is the gap left in one axial pitch after the tooth width, taken along the flank by
        ' dividing by cos(alpha_t_outil).
        Dpige1_t = (pasAxial_outil - st_outil) / Cos(alpha_t_outil)
        ' The pin centre height uses the pin contacting both flanks. It is corrected by the
        ' distance from the pitch radius down to the root.
        cote_pige_outil = Dpige1_t / 2 * Sin(alpha_t_outil) + (dpige_outil - Dpige1_t) / 2 / Sin(alpha_t_outil) + dpige_outil / 2 - (rprimitif - rpied)

        ' Affichage des modifs des coefs de l'outil
        TextBox2.Text = Format$(module_t_outil, "0.0000")
        ' The tool module keeps the base pitch equal: module_t·cos(alpha_t)/cos(alpha_t_outil).
        ' For example, module 2, 20° and 25° give 2.0737, so the displayed pitch is π·2.0737 ≈
        ' 6.515.
        TextBox3.Text = Format$(pasAxial_outil, "0.0000")
        TextBox5.Text = Format$(cote_pige_outil, "0.000")

        ' Calcul des coordonnees de la tete outil pour module outil
        X0 = 0
        Y0 = 0
        ' Points of the left half: 1 is the tip end at half a pitch, 2 and 3 bound the tip fillet
        ' with centre 4, 6 and 7 bound the root fillet with centre 8, and 9 is the root on the
        ' centre line. The right half is the mirror in X.
        X1 = pasAxial_outil / 2
        Y1 = (rtete)

        ' Calcul et coordonnee pour point X2 Y2 X3 Y3 de la tête de l'outil
        a = (rtete - rprimitif) * Tan(alpha_t_outil)
        ' The tip is widened by the flank slope above the pitch radius. It is also widened by the
        ' tangent length that lets an arc of radius ra touch both the tip line and the flank. With
        ' ra = 0, X2 is the sharp corner.
        b = (ra) * Tan(((PI / 2) - alpha_t_outil) / 2)
        X2 = (st_outil / 2) + a + b
        Y2 = rtete

        ' Point 3 is where the tip fillet meets the flank, found from centre 4 at the flank angle.
        X3 = (X2 - (ra * Cos(alpha_t_outil)))
        Y3 = (rtete - ra) + (ra * Sin(alpha_t_outil))

        ' Coordonnees du centre arc de cercle pour tete de l'outil
        X4 = X2
        Y4 = rtete - ra

        ' Angles de depart de segment et arrete du rayon tete outil 
        angdepart41 = PI / 2
        ' The tip sweeps on both sides and the two root sweeps all reduce to π/2 − alpha_t_outil.
        ' For example, 20° gives a 70° arc. Only these sweeps are used later; the loop sets its
        ' own start angles.
        ang_rayon41 = PI - alpha_t_outil - angdepart41

        angdepart42 = alpha_t_outil
        ang_rayon42 = PI / 2 - angdepart42

        ''''' Calcul et coordonnee pour point X6 Y6 X7 Y7 du pied de l'outil
        c = (rprimitif - rpied) * Tan(alpha_t_outil)
        ' Mirrors the tip construction at the root. The root corner moves inward by the flank
        ' slope below the pitch radius and by the root fillet tangent length.
        d = (rf) * Tan(((PI / 2) - alpha_t_outil) / 2)
        X7 = (st_outil / 2) - c - d
        Y7 = rpied
        X6 = X7 + (rf * Cos(alpha_t_outil))
        Y6 = (rpied + rf) - (rf * Sin(alpha_t_outil))

        ' Coordonnees du centre arc de cercle pour pied de l'outil
        X8 = X7
        Y8 = rpied + rf

        ' Angles de depart de segment et arrete du rayon pied outil

        angdepart81 = (3 * PI) / 2
        ang_rayon81 = 2 * PI - alpha_t_outil - angdepart81

        angdepart82 = PI + alpha_t_outil
        ang_rayon82 = (3 * PI) / 2 - angdepart82

        ' Coordonnees du point X9 Y9
        X9 = 0
        Y9 = rpied

        ' Positionnement du X7 Y7 en x positif
        If X7 < 0 Then
            ' When the root corner crosses the centre line, the root is clamped to X = 0. Points
            ' 6, 7, 8 and 9 are raised along the flank by d/tan α. For example, d = 0.1 at 20°
            ' raises them by about 0.275.
            d = -X7
            X7 = 0
            Y7 = rpied + d / Tan(alpha_t_outil)
            X6 = X6 + d
            Y6 = Y6 + d / Tan(alpha_t_outil)
            X8 = X7
            Y8 = Y8 + d / Tan(alpha_t_outil)
            ' Positionnement du X9 Y9 en x positif
            X9 = 0
            Y9 = rpied + d / Tan(alpha_t_outil)
        End If


        ' Traçage outil taillage

        nb_crem = F_ContValNum(nb_cremaillere.Text, nb_cremaillere)
        ' The track bar value is read as hundredths of a radian, so 157 ends the roll near 1.57
        ' rad.
        gamma_max = TrackBar4.Value / 100

        ' The roll starts at −45°. With nb_crem = 36, the step is 5°, and a 1.57 rad end gives 27
        ' positions.
        For gamma = -PI / 4 To gamma_max Step PI / nb_crem
            ' With the box checked, only the latest position stays visible. Otherwise every
            ' position remains, building the swept envelope.
            If CheckBox31.Checked = True Then dessinBufferred.Graphics.Clear(Color.White)
            ' i = −1, 0, 1 draws the central tooth and one neighbour on each side.
            For i = -1 To 1 Step 1
                ' Calcul offset outil
                delta_x = -(gamma * (dprimitif_outil / 2))
                ' delta_x shifts the tool by the pitch-circle arc length of gamma, which makes the
                ' rotation a roll. delta_x1 and delta_y1 move neighbours one pitch along the
                ' rotated tool line.
                delta_x1 = (pasAxial_outil * Cos(gamma)) * i
                delta_y1 = (pasAxial_outil * Sin(gamma)) * i

                ' Creation chemin segments gauche
                X1_1 = X1 + delta_x
                ' Each shifted point is rotated by gamma about the origin using its radius and its
                ' angle from vertical. The result is flipped and offset by dprimitif. For example,
                ' (0, r) at gamma 0 maps to (0, dprimitif − r).
                X10_1 = (Sqrt(X1_1 ^ 2 + Y1 ^ 2) * Sin(gamma + Atan(X1_1 / Y1))) + delta_x1
                Y10_1 = dprimitif - (Sqrt(X1_1 ^ 2 + Y1 ^ 2) * Cos(gamma + Atan(X1_1 / Y1))) + delta_y1
                ' Negating X before the roll shift mirrors the outline, so both flanks move with
                ' the same delta_x.
                X1_2 = -X1 + delta_x
                X10_2 = (Sqrt(X1_2 ^ 2 + Y1 ^ 2) * Sin(gamma + Atan(X1_2 / Y1))) + delta_x1
                Y10_2 = dprimitif - (Sqrt(X1_2 ^ 2 + Y1 ^ 2) * Cos(gamma + Atan(X1_2 / Y1))) + delta_y1

                X2_1 = X2 + delta_x
                X20_1 = (Sqrt(X2_1 ^ 2 + Y2 ^ 2) * Sin(gamma + Atan(X2_1 / Y2))) + delta_x1
                Y20_1 = dprimitif - (Sqrt(X2_1 ^ 2 + Y2 ^ 2) * Cos(gamma + Atan(X2_1 / Y2))) + delta_y1
                X2_2 = -X2 + delta_x
                X20_2 = (Sqrt(X2_2 ^ 2 + Y2 ^ 2) * Sin(gamma + Atan(X2_2 / Y2))) + delta_x1
                Y20_2 = dprimitif - (Sqrt(X2_2 ^ 2 + Y2 ^ 2) * Cos(gamma + Atan(X2_2 / Y2))) + delta_y1

                X3_1 = X3 + delta_x
                X30_1 = (Sqrt(X3_1 ^ 2 + Y3 ^ 2) * Sin(gamma + Atan(X3_1 / Y3))) + delta_x1
                Y30_1 = dprimitif - (Sqrt(X3_1 ^ 2 + Y3 ^ 2) * Cos(gamma + Atan(X3_1 / Y3))) + delta_y1
                X3_2 = -X3 + delta_x
                X30_2 = (Sqrt(X3_2 ^ 2 + Y3 ^ 2) * Sin(gamma + Atan(X3_2 / Y3))) + delta_x1
                Y30_2 = dprimitif - (Sqrt(X3_2 ^ 2 + Y3 ^ 2) * Cos(gamma + Atan(X3_2 / Y3))) + delta_y1

                X4_1 = X4 + delta_x
                X40_1 = (Sqrt(X4_1 ^ 2 + Y4 ^ 2) * Sin(gamma + Atan(X4_1 / Y4))) + delta_x1
                Y40_1 = dprimitif - (Sqrt(X4_1 ^ 2 + Y4 ^ 2) * Cos(gamma + Atan(X4_1 / Y4))) + delta_y1
                ' Each arc start angle follows the rotation by adding gamma. One wrap keeps starts
                ' that reach 2π below a full turn.
                angdepart4_1 = PI + alpha_t_outil + gamma
                ang_rayon4_1 = (ang_rayon41)
                If angdepart4_1 >= 2 * PI Then
                    angdepart4_1 = angdepart4_1 - (2 * PI)
                End If

                ' Creation chemin segments droite
                X4_2 = -X4 + delta_x
                X40_2 = (Sqrt(X4_2 ^ 2 + Y4 ^ 2) * Sin(gamma + Atan(X4_2 / Y4))) + delta_x1
                Y40_2 = dprimitif - (Sqrt(X4_2 ^ 2 + Y4 ^ 2) * Cos(gamma + Atan(X4_2 / Y4))) + delta_y1
                angdepart4_2 = ((3 * PI) / 2) + gamma
                ang_rayon4_2 = (ang_rayon42)
                If angdepart4_2 >= 2 * PI Then
                    angdepart4_2 = angdepart4_2 - (2 * PI)
                End If

                ' Creation chemin segments pied
                X6_1 = X6 + delta_x
                X60_1 = (Sqrt(X6_1 ^ 2 + Y6 ^ 2) * Sin(gamma + Atan(X6_1 / Y6))) + delta_x1
                Y60_1 = dprimitif - (Sqrt(X6_1 ^ 2 + Y6 ^ 2) * Cos(gamma + Atan(X6_1 / Y6))) + delta_y1
                X6_2 = -X6 + delta_x
                X60_2 = (Sqrt(X6_2 ^ 2 + Y6 ^ 2) * Sin(gamma + Atan(X6_2 / Y6))) + delta_x1
                Y60_2 = dprimitif - (Sqrt(X6_2 ^ 2 + Y6 ^ 2) * Cos(gamma + Atan(X6_2 / Y6))) + delta_y1

                X7_1 = X7 + delta_x
                X70_1 = (Sqrt(X7_1 ^ 2 + Y7 ^ 2) * Sin(gamma + Atan(X7_1 / Y7))) + delta_x1
                Y70_1 = dprimitif - (Sqrt(X7_1 ^ 2 + Y7 ^ 2) * Cos(gamma + Atan(X7_1 / Y7))) + delta_y1
                X7_2 = -X7 + delta_x
                X70_2 = (Sqrt(X7_2 ^ 2 + Y7 ^ 2) * Sin(gamma + Atan(X7_2 / Y7))) + delta_x1
                Y70_2 = dprimitif - (Sqrt(X7_2 ^ 2 + Y7 ^ 2) * Cos(gamma + Atan(X7_2 / Y7))) + delta_y1

                X8_1 = X8 + delta_x
                X80_1 = (Sqrt(X8_1 ^ 2 + Y8 ^ 2) * Sin(gamma + Atan(X8_1 / Y8))) + delta_x1
                Y80_1 = dprimitif - (Sqrt(X8_1 ^ 2 + Y8 ^ 2) * Cos(gamma + Atan(X8_1 / Y8))) + delta_y1
                angdepart8_1 = alpha_t_outil + gamma
                ang_rayon8_1 = (ang_rayon81)
                If angdepart8_1 >= 2 * PI Then
                    angdepart8_1 = angdepart8_1 - (2 * PI)
                End If

                X8_2 = -X8 + delta_x
                X80_2 = (Sqrt(X8_2 ^ 2 + Y8 ^ 2) * Sin(gamma + Atan(X8_2 / Y8))) + delta_x1
                Y80_2 = dprimitif - (Sqrt(X8_2 ^ 2 + Y8 ^ 2) * Cos(gamma + Atan(X8_2 / Y8))) + delta_y1
                angdepart8_2 = PI / 2 + gamma
                ang_rayon8_2 = (ang_rayon82)
                If angdepart8_2 >= 2 * PI Then
                    angdepart8_2 = angdepart8_2 - (2 * PI)
                End If

                ' Coordonnees du point X9 Y9
                X9_1 = X9 + delta_x
                X90_1 = (Sqrt(X9_1 ^ 2 + Y9 ^ 2) * Sin(gamma + Atan(X9_1 / Y9))) + delta_x1
                Y90_1 = dprimitif - (Sqrt(X9_1 ^ 2 + Y9 ^ 2) * Cos(gamma + Atan(X9_1 / Y9))) + delta_y1
                X9_2 = -X9 + delta_x
                X90_2 = (Sqrt(X9_2 ^ 2 + Y9 ^ 2) * Sin(gamma + Atan(X9_2 / Y9))) + delta_x1
                Y90_2 = dprimitif - (Sqrt(X9_2 ^ 2 + Y9 ^ 2) * Cos(gamma + Atan(X9_2 / Y9))) + delta_y1

                ' Graphics.DrawArc takes its angles in degrees, so the start and sweep angles are
                ' converted only after the radian wrap.
                angdepart4_1 = angdepart4_1 * (180 / PI)
                ang_rayon4_1 = ang_rayon4_1 * (180 / PI)
                angdepart4_2 = angdepart4_2 * (180 / PI)
                ang_rayon4_2 = ang_rayon4_2 * (180 / PI)
                angdepart8_1 = angdepart8_1 * (180 / PI)
                ang_rayon8_1 = ang_rayon8_1 * (180 / PI)
                angdepart8_2 = angdepart8_2 * (180 / PI)
                ang_rayon8_2 = ang_rayon8_2 * (180 / PI)


                ' One pen is created per tooth and disposed after both halves are drawn.
                Dim plume As New Pen(CouleurOutilTaillage)

                ' Creation dessin outil seg1 gauche
                dessinBufferred.Graphics.DrawLine(plume, CSng(X10_1 * sca + scrx), CSng(Y10_1 * sca + scry), CSng(X20_1 * sca + scrx), CSng(Y20_1 * sca + scry))


                ' A zero tip radius skips the arc, and the lines then meet at the sharp corner.
                ' The arc's bounding box starts at the centre minus the radius.
                If ra > 0 Then
                    dessinBufferred.Graphics.DrawArc(plume, CSng(((X40_1 - ra) * sca) + scrx), CSng(((Y40_1 - ra) * sca) + scry), CSng((ra * 2) * sca), CSng((ra * 2) * sca), CSng(angdepart4_1), CSng(ang_rayon4_1))
                End If
                ' This is the straight flank, from the end of the tip fillet to the start of the
                ' root fillet.
                dessinBufferred.Graphics.DrawLine(plume, CSng(X30_1 * sca + scrx), CSng(Y30_1 * sca + scry), CSng(X60_1 * sca + scrx), CSng(Y60_1 * sca + scry))
                If rf > 0 Then
                    dessinBufferred.Graphics.DrawArc(plume, CSng(((X80_1 - rf) * sca) + scrx), CSng(((Y80_1 - rf) * sca) + scry), CSng((rf * 2) * sca), CSng((rf * 2) * sca), CSng(angdepart8_1), CSng(ang_rayon8_1))
                End If
                ' The root line runs to point 9 on the tooth centre line, where the mirrored half
                ' joins it.
                dessinBufferred.Graphics.DrawLine(plume, CSng(X70_1 * sca + scrx), CSng(Y70_1 * sca + scry), CSng(X90_1 * sca + scrx), CSng(Y90_1 * sca + scry))

                ' Creation dessin outil seg2 droite
                dessinBufferred.Graphics.DrawLine(plume, CSng(X10_2 * sca + scrx), CSng(Y10_2 * sca + scry), CSng(X20_2 * sca + scrx), CSng(Y20_2 * sca + scry))


                If ra > 0 Then
                    dessinBufferred.Graphics.DrawArc(plume, CSng(((X40_2 - ra) * sca) + scrx), CSng(((Y40_2 - ra) * sca) + scry), CSng((ra * 2) * sca), CSng((ra * 2) * sca), CSng(angdepart4_2), CSng(ang_rayon4_2))
                End If
                dessinBufferred.Graphics.DrawLine(plume, CSng(X30_2 * sca + scrx), CSng(Y30_2 * sca + scry), CSng(X60_2 * sca + scrx), CSng(Y60_2 * sca + scry))
                If rf > 0 Then
                    dessinBufferred.Graphics.DrawArc(plume, CSng(((X80_2 - rf) * sca) + scrx), CSng(((Y80_2 - rf) * sca) + scry), CSng((rf * 2) * sca), CSng((rf * 2) * sca), CSng(angdepart8_2), CSng(ang_rayon8_2))
                End If
                dessinBufferred.Graphics.DrawLine(plume, CSng(X70_2 * sca + scrx), CSng(Y70_2 * sca + scry), CSng(X90_2 * sca + scrx), CSng(Y90_2 * sca + scry))
                ' Disposing here releases each pen before the next tooth creates its own.
                plume.Dispose()

            Next
        Next
    End Sub
End Class
