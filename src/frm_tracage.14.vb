Imports System.Math

Partial Class frm_tracage
    Inherits Form
#Disable Warning BC42105 ' Function ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' Function ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code
#Disable Warning BC42105 ' La fonction ne renvoie pas une valeur pour tous les chemins de code

    Public Sub tracage_generation_inter()

        Dim decalage_x As Single, decalage_y As Single, rapport As Double, hb As Double

        On Error Resume Next


        'ajustement de la primitive aux valeurs requises
        Select Case type_engrenage
            Case "inter"
                deport = deport2
                nbdent = nbdent2
                dtete = dtete2
                dpied = dpied2
            Case "epicycloidal"
                deport = deport3
                nbdent = nbdent3
                dtete = dtete3
                dpied = dpied3
        End Select

        deport_outil = 0
        dprimitif_outil = module_n * nbdent_outil / Cos(beta)
        dbase_outil = dprimitif_outil * Cos(alpha_t)
        ' For an internal gear the working angle depends on the difference of tooth counts (gear
        ' minus tool), not the sum, and the tool's profile shift is taken as zero.
        invalpha_w_outil = invalpha_t + (2 * Sin(alpha_n) * (deport - deport_outil)) / ((nbdent - nbdent_outil) * Cos(alpha_n))
        alpha_w_outil = calculs.F_involute(invalpha_w_outil)
        entraxe_min_outil = (module_t * (nbdent - nbdent_outil) / 2) * (Cos(alpha_t) / Cos(alpha_w_outil))
        ' The tool's tip circle reaches the gear's root circle, and its root circle meets the
        ' gear's tip circle. Example: dpied/2 = 60 and a centre distance of 20 give a tool tip
        ' diameter of 80.
        dtete_outil = (dpied / 2 - entraxe_min_outil) * 2
        dpied_outil = (dtete / 2 - entraxe_min_outil) * 2

        rapport = nbdent / nbdent_outil

        'coordonnées du centre de base
        hb = scr_base_Y + ((module_n / Cos(beta)) * nbdent / 2) * echelle - entraxe_min_outil * echelle
        decalage_x = largeur
        decalage_y = decal_rot


        CouleurDeveloppante = CouleurOutilTaillage
        CouleurDtete = CouleurOutilTaillage
        CouleurDpied = CouleurOutilTaillage
        CouleurRaccordTete = CouleurOutilTaillage
        CouleurRaccordPied = CouleurOutilTaillage
        CouleurDprimitif = color.White
        CouleurDbase = color.White
        CouleurDactifPied = color.White
        CouleurLigneAction = color.White
        CouleurOutilTaillage = CouleurOutilTaillage

        nb_crem = calculs.F_ContValNum(nb_cremaillere.Text, nb_cremaillere)
        gamma_max = CSng(TrackBar4.Value / 100)

        ' From here the shared gear values hold the tool's values so that tracage_profil_denture
        ' draws the tool; only largeur and decal_rot are put back after the loop.
        nbdent = nbdent_outil
        deport = deport_outil
        dprimitif = dprimitif_outil
        dbase = dbase_outil
        dtete = dtete_outil
        dpied = dpied_outil

        ' Each pass draws one tool position. Example: nb_crem = 8 gives a step of Pi/32.
        For gamma = -Pi / 8 To Pi / 8 * gamma_max Step Pi / 4 / nb_crem
            If CheckBox31.Checked = True Then
                dessinBufferred.Graphics.Clear(color.White)
            End If

            ' The tool centre travels on a circle of radius entraxe_min_outil around the gear
            ' centre; the sine gives the horizontal part and 1 - cos gives the vertical drop.
            largeur = scr_base_X + (entraxe_min_outil * Math.Sin(gamma)) * echelle
            largeur = largeur + HScroll1.Value / 1
            hauteur_base = hb + (entraxe_min_outil - entraxe_min_outil * Math.Cos(gamma)) * echelle
            hauteur = hauteur_base + VScroll1.Value / 10
            ' The tool turns by gamma*(rapport - 1) relative to the gear, plus half a tool pitch.
            ' Example: 60 gear teeth and a 20-tooth tool give rapport = 3, so gamma = 0.1 gives
            ' 0.2 + Pi/20.
            decal_rot = gamma * rapport - gamma + Pi / nbdent_outil
            tracage_profil_denture()

        Next
        ' This restores the drawing position and rotation saved before the loop.
        largeur = decalage_x
        decal_rot = decalage_y

    End Sub

    Public Sub tracage_rayons_tangents(ByRef FileNameExport As String)

        On Error Resume Next

        ' Scale and screen origin are multiplied by the same factor, so the drawn points stay
        ' aligned with the gear view.
        sca = echelle * 3.4
        scrx = largeur * 3.4
        scry = hauteur * 3.4

        ' This exits before any file is opened, so FileNameExport is left as the caller passed it.
        If dtete = 0 Or dpied = 0 Then Exit Sub

        rbase = dbase / 2
        rtete = dtete / 2
        rpied = dpied / 2
        rprimitif = nbdent * module_t / 2
        pasangul = Pi * 2 / nbdent

        invalpha_t = Math.Tan(alpha_t) - alpha_t

        ' Half the tooth thickness angle at the base circle, including the profile shift. Pi/2 -
        ' anglephib then places the flank relative to the Y axis.
        anglephib = 1 / nbdent * (Pi / 2 + 2 * deport * Math.Tan(alpha_n)) + invalpha_t
        X0 = 0
        Y0 = 0

        '5 points associés au pied

        angleteta = Pi / 2 - anglephib
        X10 = rbase * Math.Cos(angleteta)
        Y10 = rbase * Math.Sin(angleteta)

        ' Here the root fillet lies wholly inside the base circle, so the flank starts on the
        ' radial line at the base circle.
        If rpied + rf < rbase Then
            'tracé des rayons tangents avec rf coté pied

            alphapied = Math.Asin(rf / (rpied + rf))
            tetapied = angleteta - alphapied

            X2 = rpied * Math.Cos(tetapied)
            Y2 = rpied * Math.Sin(tetapied)
            X4 = (rpied + rf) * Math.Cos(tetapied)
            Y4 = (rpied + rf) * Math.Sin(tetapied)
            long_P0_P3 = (rpied + rf) * Math.Cos(alphapied)
            X3 = long_P0_P3 * Math.Cos(angleteta)
            Y3 = long_P0_P3 * Math.Sin(angleteta)
            betapied = Pi / 2 - Pi * 2 / nbdent / 2
            X1 = rpied * Math.Cos(betapied)
            Y1 = rpied * Math.Sin(betapied)

        End If

        ' Here the fillet is tangent to the involute itself, so P3 is found on the curve and its
        ' involute angle is added to angleteta.
        If rpied + rf >= rbase Then


            anglePhi2 = Math.Acos(rbase / (rpied + rf))
            longa = (rpied + rf) * Math.Sin(anglePhi2)
            longb = longa - rf
            anglePhi1 = Math.Atan(longb / rbase)


            long_P0_P3 = longb / Math.Sin(anglePhi1)
            anglePhi = Math.Acos(rbase / long_P0_P3)
            invPhi = Math.Tan(anglePhi) - anglePhi

            angleteta = Pi / 2 - anglephib + invPhi


            X3 = long_P0_P3 * Math.Cos(angleteta)
            Y3 = long_P0_P3 * Math.Sin(angleteta)

            deltaPhi = anglePhi2 - anglePhi1
            X4 = (rpied + rf) * Math.Cos(angleteta - deltaPhi)
            Y4 = (rpied + rf) * Math.Sin(angleteta - deltaPhi)

            X2 = rpied * Math.Cos(angleteta - deltaPhi)
            Y2 = rpied * Math.Sin(angleteta - deltaPhi)

            betapied = Pi / 2 - Pi * 2 / nbdent / 2
            X1 = rpied * Math.Cos(betapied)
            Y1 = rpied * Math.Sin(betapied)

        End If


        '3 points associés à la tete
        long_P0_P8 = rtete - ra
        ' rtete - ra must be at least rbase; otherwise Math.Acos returns NaN rather than raising
        ' an error.
        anglePhi1 = Math.Acos(rbase / (long_P0_P8))

        invPhi1 = Math.Tan(anglePhi1) - anglePhi1
        longb = long_P0_P8 * Math.Sin(anglePhi1)
        longa = longb + ra

        anglePhi2 = Math.Atan(longa / rbase)
        long_P0_P6 = rbase / Math.Cos(anglePhi2)

        anglePhi = Math.Acos(rbase / long_P0_P6)

        invPhi = Math.Tan(anglePhi) - anglePhi

        angleteta = Pi / 2 - anglephib + invPhi

        X6 = long_P0_P6 * Math.Cos(angleteta)
        Y6 = long_P0_P6 * Math.Sin(angleteta)

        deltaPhi = anglePhi2 - anglePhi1
        X8 = (rtete - ra) * Math.Cos(angleteta + deltaPhi)
        Y8 = (rtete - ra) * Math.Sin(angleteta + deltaPhi)

        X7 = rtete * Math.Cos(angleteta + deltaPhi)
        Y7 = rtete * Math.Sin(angleteta + deltaPhi)


        'pour tracer les cercles inscrits, il faut des points, cela se fera à partir del'axe des X jusqu'à la t^te de dent sur l'axe Y
        '---------------------------------------------------------------------

        'calcul de la position de la premiere dent retenue Phib, par rapport aux coordonnées X du point X0, qui est le centre de la courbe en développante
        '-----------------------------------------------------------------------------
        i = 0
        red = 0
        green = 0
        raypolaire = long_P0_P3
        ' Steps outward until the radius reaches the base circle, where the involute starts. The
        ' radius is increased after the test, so it always ends one step of (rtete - rpied)/1000
        ' beyond P3.
        Do
            cosPhi = rbase / (raypolaire)
            raypolaire = raypolaire + (rtete - rpied) / 1000
        Loop Until cosPhi <= 1

        'cercles inscrits

        If index_export = "cercles" Then
            F = FreeFile()

            ' FileNameExport is ByRef, so the caller receives this path. OpenMode.Output replaces
            ' the file on each call.
            FileNameExport = My.Application.Info.DirectoryPath & "\DOCS\export_" & NoLogicielOuvert & ".tmp"
            FileOpen(F, FileNameExport, OpenMode.Output)
            PrintLine(F, "coordonnées des cercles")
            PrintLine(F, "X", "Y", "rayon")

            ' The combo text is converted implicitly, and a value of 0 is raised to 1.
            nb_cercles = (Combo_cercles.Text)
            If nb_cercles = 0 Then _
            nb_cercles = 1

            If long_P0_P3 >= rbase Then
                ' Each pass of the loop uses two increments (A to B to C), so dividing by
                ' nb_cercles*2 yields nb_cercles circles. Example: P3 = 40, P6 = 50 and 5 circles
                ' give an increment of 1.
                increment = (long_P0_P6 - long_P0_P3) / (nb_cercles * 2)
            End If
            If long_P0_P3 < rbase Then
                increment = (long_P0_P6 - rbase) / (nb_cercles * 2)
            End If


            Do

                'calcul des coordonnées polaires pour chaque points et caclul des coordonnées XY
                'rappel pour le calcul de phib en rad : anglephib = Pi / 2 / nbdent + (Tan(alpha_n) / nbdent - alpha_n) * deport + Tan(alpha_t) - alpha_t
                'alpha_n et alpha_t se calculent à partir du centre de la courbe en développante
                '------------------------------------------------------------------
                'un cercle est défini à partir de 3 points (équations de cercle), par construction, ils sont définis sur la courbe

                'point A
                anglePhi = Math.Acos(rbase / raypolaire) 'angle
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X5A = raypolaire * Math.Cos(angleteta)
                Y5A = raypolaire * Math.Sin(angleteta)

                raypolaire = raypolaire + increment

                'point B
                anglePhi = Math.Acos(rbase / raypolaire) 'angle
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X5B = raypolaire * Math.Cos(angleteta)
                Y5B = raypolaire * Math.Sin(angleteta)

                raypolaire = raypolaire + increment

                'point C
                anglePhi = Math.Acos(rbase / raypolaire) 'angle
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X5C = raypolaire * Math.Cos(angleteta)
                Y5C = raypolaire * Math.Sin(angleteta)

                'calcul du centre du cercle inscrit

                Xa = X5A
                Ya = Y5A
                Xb = X5B
                Yb = Y5B
                Xc = X5C
                Yc = Y5C

                X_1 = Xb - Xa
                Y_1 = Yb - Ya
                X_2 = Xc - Xa
                Y_2 = Yc - Ya

                AB = (X_1 ^ 2 + Y_1 ^ 2)
                AC = CSng(X_2 ^ 2 + Y_2 ^ 2)

                ' These are the circumcentre equations for three points, with coordinates taken
                ' relative to A. A_1 is zero when the three points are collinear.
                A_1 = 2 * (X_1 * Y_2 - X_2 * Y_1)
                Xdd = CSng((Y_2 * AB - Y_1 * AC) / A_1)
                Ydd = CSng((X_1 * AC - X_2 * AB) / A_1)

                R_cercle = CSng(Math.Sqrt(Xdd ^ 2 + Ydd ^ 2))

                X_cercle = Xdd + Xa
                Y_cercle = Ydd + Ya

                PrintLine(F, Format(X_cercle, "0.00000"), Format(Y_cercle, "0.00000"), Format(R_cercle, "0.00000"))

                'color change for each turn
                'red to yellow
                If red <= 170 Then
                    red = red + 85
                End If
                If red > 170 Then
                    If green <= 170 Then
                        green = green + 85
                    End If
                End If
                blue = 255

                Dim c As Color = color.FromArgb(255, red, green, blue)
                Dim pn As New Pen(c)

                ' The angle is measured from the Y axis so that the point can be turned by
                ' decal_rot to match the drawn gear.
                angle = Math.Atan(X_cercle / Y_cercle)
                rayon = Math.Sqrt(X_cercle * X_cercle + Y_cercle * Y_cercle)
                X_cercle1 = rayon * Math.Sin(angle - decal_rot)
                Y_cercle1 = rayon * Math.Cos(angle - decal_rot)

                'traçage du cercle

                dessinBufferred.Graphics.DrawEllipse(pn, (X_cercle1 - R_cercle) * sca + scrx, scry - (Y_cercle1 + R_cercle) * sca, (R_Cercle * 2) * sca, (R_cercle * 2) * sca)
                X5B = raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot)
                Y5B = raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot)

                dessinBufferred.Graphics.DrawLine(pn, X5B * sca + scrx, scry - Y5B * sca, X_cercle1 * sca + scrx, scry - Y_cercle1 * sca)
                pn.Dispose()

            Loop Until raypolaire >= long_P0_P6
            FileClose(F)
        End If
        'boucle pour les points
        '---------------------------------------------------------------------

        'calcul de la position de la premiere dent retenue Phib, par rapport aux coordonnées X du point X0, qui est le centre de la courbe en développante
        '-----------------------------------------------------------------------------

        If index_export = "points" Then
            F = FreeFile()

            FileNameExport = My.Application.Info.DirectoryPath & "\DOCS\export_" & NoLogicielOuvert & ".tmp"
            FileOpen(F, FileNameExport, OpenMode.Output)
            PrintLine(F, "coordonnées des points")
            PrintLine(F, "X", "Y")

            nb_points = (Combo_points.Text)
            If nb_points = 0 Then _
            nb_points = 1

            If long_P0_P3 >= rbase Then
                ' Dividing by nb_points - 1 spreads the points from the start radius to P6, with
                ' both ends included. Example: P3 = 40, P6 = 50 and 11 points give an increment of
                ' 1.
                increment = (long_P0_P6 - long_P0_P3) / (nb_points - 1)
            End If
            If long_P0_P3 < rbase Then
                increment = (long_P0_P6 - rbase) / (nb_points - 1)
            End If


            Do
                'calcul des coordonnées polaires pour chaque points et caclul des coordonnées XY
                'rappel pour le calcul de phib en rad : anglephib = Pi / 2 / nbdent + (Tan(alpha_n) / nbdent - alpha_n) * deport + Tan(alpha_t) - alpha_t
                'alpha_n et alpha_t se calculent à partir du centre de la courbe en développante
                anglePhi = Math.Acos(rbase / raypolaire) 'angle
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X5A = raypolaire * Math.Cos(angleteta)
                Y5A = raypolaire * Math.Sin(angleteta)

                raypolaire = raypolaire + increment

                PrintLine(F, Format(X5A, "0.000"), Format(Y5A, "0.000"))

                'rotation des coordonnées
                angle = Math.Atan(X5A / Y5A)
                rayon = Math.Sqrt(X5A * X5A + Y5A * Y5A)
                X5A = rayon * Math.Sin(angle - decal_rot)
                Y5A = rayon * Math.Cos(angle - decal_rot)
                'tracage du point envoyé
                'jusqu'à la partie en arc de cercle qui épouse le diamètre de tete
                If index_export = "points" Then
                    dessinBufferred.Graphics.DrawLine(Pens.Black, (X5A - 0.1) * sca + scrx, scry - (Y5A - 0.1) * sca, (X5A + 0.1) * sca + scrx, scry - (Y5A + 0.1) * sca)
                    dessinBufferred.Graphics.DrawLine(Pens.Black, (X5A - 0.1) * sca + scrx, scry - (Y5A + 0.1) * sca, (X5A + 0.1) * sca + scrx, scry - (Y5A - 0.1) * sca)
                End If

            Loop Until raypolaire >= long_P0_P6 + increment
            FileClose(F)
        End If

        ' This reads back whichever file was just written. When index_export is neither value, it
        ' uses the FileNameExport passed in and the handle number left in F.
        FileOpen(F, FileNameExport, OpenMode.Input)
        affichage_export_points.Text = InputString(F, LOF(F))
        FileClose(F)

    End Sub

End Class
