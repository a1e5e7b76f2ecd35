' Draws a gear's tooth outline for a range of teeth around the gear centre onto a GDI+ buffered
' surface and, when trace_DXF is set, writes matching lines and arcs through F_DXF_line and
' F_DXF_arc. tracage_profil_denture first takes scale, centre and buffer from the active MDI
' child. It then computes the key points of one half tooth for the chosen FormePied and FormeTete:
' space middle P1, root end P2, flank start P3, fillet centre P4, flank end P6, tip corner P7 and
' tip-radius centre P8. A double loop over helix face j and tooth index i draws that half tooth
' turned by i * pasangul and decal_rot, together with a mirror copy whose X is negated. The work
' rests on shared fields: point coordinates and radii written early are read late, the involute
' loop leaves its end points in X51B..Y52B for the tip sections, and decal_rot is saved at entry
' and restored before the axes and pitch circle. With On Error Resume Next in force, failing
' statements are skipped rather than raised.
Partial Friend Class frm_tracage
    Inherits Form

    ''' <summary>
    ''' Reads its inputs from shared gear fields (diameters, nbdent, deport, alpha_n, invalpha_t,
    ''' FormePied, FormeTete and their radii) and returns nothing. Besides drawing, it leaves
    ''' results in shared fields such as sca, scrx, scry, long_P0_P3, long_P0_P6, long_P0_P3_1/_2
    ''' and rMiniTrocoide1/2, and may set module_t and NbCerclesTraceDXF to 1.
    ''' </summary>
    Public Sub tracage_profil_denture()
        Dim deltaphimax As Double
        ' From here on a statement that raises an error is skipped and execution goes on with the
        ' next one, so bad input gives a partial or empty drawing instead of an exception;
        ' Math.Acos of a ratio above 1 returns NaN rather than raising, and such values flow on
        ' into the coordinates.
        On Error Resume Next
        ' The value is kept because the DXF branch sets decal_rot to 0 and the helix second pass
        ' shifts it from this saved base; it is put back after the tooth loops.
        decal_rot_base1 = decal_rot 'decal_rot sert à decaler le tooth pour obtenir les angles de tooth haut et bas COAXIAUX
        ' Without a tip or root diameter no profile can be built, so a two-line notice is drawn
        ' into whatever buffer dessinBufferred already holds and the method leaves before any pen
        ' is created.
        If dtete = 0 Or dpied = 0 Then
            Dim myfont As New Font("courier new", 10, System.Drawing.FontStyle.Bold)
            dessinBufferred.Graphics.DrawString("Attention, le tracé n'est pas réalisé car il manque une", myfont, Brushes.Black, 70, 20)
            dessinBufferred.Graphics.DrawString("valeur de diametre de tete ou pied pour le pignon ou la roue", myfont, Brushes.Black, 70, 40)
            Exit Sub
        End If
        ' Scale, centre and buffer are set up only for an on-screen 2D drawing; for a DXF export
        ' or a 3D drawing the current sca, scrx, scry and dessinBufferred are used as they are.
        If trace_DXF = False Then
            If Dessin_3D = False Then
                ' The name of the active MDI child decides which surface receives the drawing:
                ' this form's own surface, or the tooth picture of one of the three pinion and
                ' wheel windows.
                Select Case MDIdenture.ActiveMdiChild.Name
                    Case Me.Name
                        ' When the drawing name equals texte_objets(5650), only the scale is
                        ' refreshed and the centre scrx, scry keeps its previous value.
                        If nom_epure.Text <> texte_objets(5650) Then
                            ' sca converts gear units to pixels and scrx, scry are the pixel
                            ' position of the gear centre; all three carry the same
                            ' correcteur_graphique factor, so the centre moves with the zoom.
                            sca = echelle * correcteur_graphique
                            scrx = largeur * correcteur_graphique
                            scry = hauteur * correcteur_graphique
                        Else
                            sca = echelle * correcteur_graphique
                        End If
                    Case frm1_pignon.Name
                        ' The scale is about 30 pixels per module: module 2 gives sca = 15 and
                        ' module 0.5 gives 60. CInt rounds, so a module of 60 or more gives 0,
                        ' which the later test on sca turns into 1; with module_t = 0, sca is left
                        ' unchanged.
                        If (module_t > 0) Then
                            sca = CInt(30 / module_t)
                        End If
                        ' Half the picture width puts the gear centre on the picture's vertical
                        ' middle line.
                        scrx = CSng(frm1_pignon.image_dent1.Width / 2)
                        Select Case type_engrenage
                            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                                ' scry is computed after data_element1() returns, so it uses
                                ' module_t and nbdent as they stand after that call.
                                data_element1()
                                ' The centre is placed one pitch radius plus 100 pixels below the
                                ' top edge, so the top of the pitch circle sits 100 pixels down:
                                ' module 2, 20 teeth and sca 15 give 100 + 20 * 15 = 400.
                                scry = CInt(100 + module_t * nbdent / 2 * sca)
                            Case "conique"
                                data_element1_conique()
                                ' For a bevel gear the vertical offset uses dprimitif1_V in place
                                ' of module_t * nbdent.
                                scry = CInt(100 + dprimitif1_V / 2 * sca)
                        End Select
                        currentContext = BufferedGraphicsManager.Current
                        ' A new off-screen buffer is allocated on the picture's graphics, sized to
                        ' its display rectangle; every later Draw call goes into this buffer and
                        ' nothing shows until Render at the end.
                        dessinBufferred = currentContext.Allocate(frm1_pignon.image_dent1.CreateGraphics, DirectCast(frm1_pignon.image_dent1, System.Windows.Forms.ScrollableControl).DisplayRectangle)
                        ' Clearing to white removes the previous tooth drawing from the buffer.
                        dessinBufferred.Graphics.Clear(Color.White)
                    Case frm2_roue.Name
                        If (module_t > 0) Then
                            sca = CInt(30 / module_t)
                        End If
                        scrx = CSng(frm2_roue.image_dent2.Width / 2)
                        Select Case type_engrenage
                            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                                data_element2()
                                scry = CInt(100 + module_t * nbdent / 2 * sca)
                            Case "conique"
                                data_element2_conique()
                                scry = CInt(100 + dprimitif2_V / 2 * sca)
                        End Select
                        currentContext = BufferedGraphicsManager.Current
                        dessinBufferred = currentContext.Allocate(frm2_roue.image_dent2.CreateGraphics, DirectCast(frm2_roue.image_dent2, System.Windows.Forms.ScrollableControl).DisplayRectangle)
                        dessinBufferred.Graphics.Clear(Color.White)
                    ' This window has no conique branch, so for a bevel gear scry keeps its
                    ' previous value.
                    Case frm3_roue.Name
                        If (module_t > 0) Then
                            sca = CInt(30 / module_t)
                        End If
                        scrx = CSng(frm3_roue.image_dent3.Width / 2)
                        Select Case type_engrenage
                            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                                data_element3()
                                scry = CInt(100 + module_t * nbdent / 2 * sca)
                        End Select
                        currentContext = BufferedGraphicsManager.Current
                        dessinBufferred = currentContext.Allocate(frm3_roue.image_dent3.CreateGraphics, DirectCast(frm3_roue.image_dent3, System.Windows.Forms.ScrollableControl).DisplayRectangle)
                        dessinBufferred.Graphics.Clear(Color.White)
                End Select
            End If
        End If
        Dim mypen As New Pen(CouleurDeveloppante) 'couleur du developpante=noir
        Dim mypendtete As New Pen(CouleurDtete) 'crée un crayon couleur rouge pour tracer le cercle de tete
        Dim mypendpied As New Pen(CouleurDpied) 'crée un crayon couleur vert pour tracer le cercle de pied
        Dim mypenraccordtete As New Pen(CouleurRaccordTete) 'crée un crayon couleur cyan pour tracer les arcs de raccord de tête
        Dim mypenraccordpied As New Pen(CouleurRaccordPied) 'crée un crayon couleur jaune pour tracer les arcs de raccord de pied
        Dim mypendprimitif As New Pen(CouleurDprimitif) 'crée un crayon couleur en pointillé pour tracer le cercle primitif
        Dim mypendbase As New Pen(CouleurDprimitif) 'crée un crayon couleur en pointillé pour tracer les axes
        Dim mypenactifpied As New Pen(CouleurDactifPied) 'crée un crayon bleu pour tracer l'arc du diamètre actif pied
        Dim mypeninterf As New Pen(CouleurCercle1) 'crée un crayon couleur marron pour tracer le cercle d'interférence
        ' The helix second pass below switches the flank, tip, root and both fillet pens to Dot to
        ' draw the other face.
        mypen.DashStyle = Drawing2D.DashStyle.Solid
        mypendtete.DashStyle = Drawing2D.DashStyle.Solid
        mypendpied.DashStyle = Drawing2D.DashStyle.Solid
        mypenraccordtete.DashStyle = Drawing2D.DashStyle.Solid
        mypenraccordpied.DashStyle = Drawing2D.DashStyle.Solid
        ' The pitch circle and the axes are drawn with these two dash-dot-dot pens.
        mypendprimitif.DashStyle = Drawing2D.DashStyle.DashDotDot
        mypendbase.DashStyle = Drawing2D.DashStyle.DashDotDot
        mypenactifpied.DashStyle = Drawing2D.DashStyle.Solid
        mypeninterf.DashStyle = Drawing2D.DashStyle.Solid
        ' For these types nbdent teeth are spread over a full turn and split between indices to
        ' the left and right of i = 0.
        If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Or type_engrenage = "epicycloidal" Then
            ' Example: 20 teeth give 10 on the left of i = 0 and 9 on the right, 20 positions (the
            ' tenth on the right would lie on the tenth on the left); 21 teeth give 10 each side.
            If nbdent / 2 - Int(nbdent / 2) = 0 Then
                nb_dent_gauche = CInt(nbdent / 2)
                nb_dent_droite = CInt(nbdent / 2) - 1
            End If
            If nbdent / 2 - Int(nbdent / 2) <> 0 Then
                nb_dent_gauche = CInt((nbdent - 1) / 2)
                nb_dent_droite = CInt((nbdent - 1) / 2)
            End If
        ElseIf type_engrenage = "conique" Then
            ' A bevel gear shows only part of its teeth, Int(nbdent / 4) on each side of i = 0, so
            ' 30 teeth give 7 + 1 + 7 = 15 profiles.
            nb_dent_gauche = CInt(Int(nbdent / 4))
            nb_dent_droite = CInt(Int(nbdent / 4))
        End If
        ' Set to 1 after the scale was computed, so only later uses see 1; the change stays in the
        ' shared field.
        If module_t = 0 Then
            module_t = 1
        End If
        ' Covers the 0 that CInt(30 / module_t) gives for large modules and a non-positive echelle
        ' * correcteur_graphique, either of which would collapse the drawing to a point.
        If sca <= 0 Then
            sca = 1
        End If
        ' Second test on the root diameter, made after the data_element calls above have run; a
        ' zero value ends the method here.
        If dpied = 0 Then
            Exit Sub
        End If
        ' All geometry below works with radii in gear units; the pixel scale is applied only when
        ' drawing.
        rbase = dbase / 2
        rtete = dtete / 2
        rpied = dpied / 2
        rprimitif = dprimitif / 2
        'on doit tracer les 4 points des profils de denture
        'on definit les coordonnées des points 0 et 1
        pasangul = CSng(2 * Pi / nbdent) ' pasangul par rapport à P0 et axe X
        ' anglephib is half the tooth angle at the pitch circle, (Pi / 2 + 2 * deport * tan
        ' alpha_n) / nbdent, plus the involute of the transverse pressure angle, which carries the
        ' flank down to the base circle. With 20 teeth, no shift and 20 degrees this is 0.0785 +
        ' 0.0149 = 0.0934 rad.
        anglephib = (1 / nbdent) * (Pi / 2 + 2 * deport * Math.Tan(alpha_n)) + invalpha_t  'angle(P1P0X)=angle(B1P0X)+angle(B1P0P1)
        ' The tooth is centred on the +Y axis, so its right flank leaves the base circle at
        ' angleteta from the X axis: Pi / 2 - 0.0934 = 1.4774 rad (84.65 degrees) in the example.
        ' Each flank point below sits at this angle plus the involute of its own pressure angle,
        ' which moves it toward the tooth centre as the radius grows.
        angleteta = Pi / 2 - anglephib ' teta=angle de pression 
        X0 = 0
        Y0 = 0
        ' P10 is where the involute leaves the base circle.
        X10 = CSng(rbase * Math.Cos(angleteta))
        Y10 = CSng(rbase * Math.Sin(angleteta))
        'on definit les coordonnées du points 2 de rayon du pied de denture
        Select Case FormePied
            ' The root shape sets P1 (middle of the tooth space on the root circle), P2 (where the
            ' root circle ends), P3 (where the flank starts) and, for a fillet, its centre P4; a
            ' trochoid root computes nothing here and is traced inside the drawing loop.
            Case "rayon"
                ' Fillet centre circle of radius rpied + rf inside the base circle: the fillet
                ' joins the root circle to a radial line through the flank start. Because the
                ' centre lies rf from that line, alphapied = asin(rf / (rpied + rf)); rpied 18 and
                ' rf 2 give asin(2 / 20) = 0.100 rad.
                If rpied + rf < rbase Then
                    alphapied = Math.Asin(rf / (rpied + rf))
                    tetapied = angleteta - alphapied
                    X2 = rpied * Math.Cos(tetapied)
                    Y2 = rpied * Math.Sin(tetapied)
                    X4 = CSng((rpied + rf) * Math.Cos(tetapied))
                    Y4 = CSng((rpied + rf) * Math.Sin(tetapied))
                    ' P3 is the foot of the perpendicular from the fillet centre onto the radial
                    ' line, 20 * cos(0.100) = 19.90 in the example; P2 is where the fillet touches
                    ' the root circle, on the same ray as P4.
                    long_P0_P3 = (rpied + rf) * Math.Cos(alphapied)
                    X3 = CSng(long_P0_P3 * Math.Cos(angleteta))
                    Y3 = CSng(long_P0_P3 * Math.Sin(angleteta))
                    ' Middle of the tooth space, half an angular pitch from the tooth centre: 90 -
                    ' 9 = 81 degrees for 20 teeth.
                    betapied = (Pi / 2 - ((2 * Pi) / nbdent) / 2)
                    X1 = rpied * Math.Cos(betapied)
                    Y1 = rpied * Math.Sin(betapied)
                End If
                ' Fillet centre at or beyond the base circle: the fillet touches the involute
                ' itself. longa is the tangent length from the base circle to the fillet centre,
                ' and longb = longa - rf is that of the touching point P3, since the centre lies
                ' rf further along the same flank normal, a line tangent to the base circle.
                If rpied + rf >= rbase Then
                    'angle PHI2
                    anglePhi2 = Math.Acos(rbase / (rpied + rf))
                    longa = (rpied + rf) * Math.Sin(anglePhi2)
                    longb = longa - rf
                    ' The Sin division that follows gives back sqrt(rbase^2 + longb^2). Example
                    ' with rbase 18.794, rpied 17.5 and rf 1.5: anglePhi2 about 0.147, longa about
                    ' 2.78, longb about 1.28, anglePhi1 about 0.068 and long_P0_P3 about 18.84.
                    anglePhi1 = Math.Atan(longb / rbase)
                    'inv PHI1
                    long_P0_P3 = longb / Math.Sin(anglePhi1)             'on trouve la longueur du P0P3 à l'instant
                    'calcul de PHI
                    anglePhi = Math.Acos(rbase / long_P0_P3)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    ' P3 is placed on the flank at the flank start angle plus the involute of its
                    ' own pressure angle.
                    angleteta = Pi / 2 - anglephib + invPhi
                    X3 = CSng(long_P0_P3 * Math.Cos(angleteta))
                    Y3 = CSng(long_P0_P3 * Math.Sin(angleteta))
                    ' P3 and the fillet centre lie on the same line tangent to the base circle, so
                    ' the angle between them at the gear centre is anglePhi2 - anglePhi1, about
                    ' 0.079 rad in the example. P4 and the root touching point P2 are placed by
                    ' turning back from P3 by this angle, away from the tooth.
                    deltaPhi = anglePhi2 - anglePhi1
                    X4 = CSng((rpied + rf) * Math.Cos(angleteta - deltaPhi))
                    Y4 = CSng((rpied + rf) * Math.Sin(angleteta - deltaPhi))
                    X2 = rpied * Math.Cos(angleteta - deltaPhi)
                    Y2 = rpied * Math.Sin(angleteta - deltaPhi)

                    betapied = (Pi / 2 - ((2 * Pi) / nbdent) / 2)
                    X1 = rpied * Math.Cos(betapied)
                    Y1 = rpied * Math.Sin(betapied)
                End If
            Case "vif"
                ' Root circle inside the base circle: the flank continues as a radial line from
                ' the base circle down to the root, so P2 and P3 are the same point on the root
                ' circle at the flank start angle.
                If rpied < rbase Then
                    X2 = rpied * Math.Cos(angleteta)
                    Y2 = rpied * Math.Sin(angleteta)
                    X3 = CSng(X2)
                    Y3 = CSng(Y2)
                    long_P0_P3 = rpied
                    betapied = (Pi / 2 - ((2 * Pi) / nbdent) / 2)
                    X1 = rpied * Math.Cos(betapied)
                    Y1 = rpied * Math.Sin(betapied)
                End If
                ' Root circle at or beyond the base circle: the involute meets the root circle
                ' directly. With longb = longa, long_P0_P3 equals rpied, and P2 and P3 are that
                ' meeting point.
                If rpied >= rbase Then
                    'calcul des coordonnées
                    'angle PHI2
                    anglePhi2 = Math.Acos(rbase / rpied)
                    longa = (rpied) * Math.Sin(anglePhi2)
                    longb = longa
                    anglePhi1 = Math.Atan(longb / rbase)
                    'inv PHI1
                    long_P0_P3 = longb / Math.Sin(anglePhi1)             'on trouve la longueur du P0P3 à l'instant
                    'calcul de PHI
                    anglePhi = Math.Acos(rbase / long_P0_P3)
                    invPhi = Math.Tan(anglePhi) - anglePhi
                    angleteta = Pi / 2 - anglephib + invPhi
                    ' on repart dans l'autre sens pour trouver les coordonnées des points 2,4 et 3
                    X3 = CSng(long_P0_P3 * Math.Cos(angleteta))
                    Y3 = CSng(long_P0_P3 * Math.Sin(angleteta))

                    X2 = CSng(X3)
                    Y2 = CSng(Y3)
                    betapied = (Pi / 2 - ((2 * Pi) / nbdent) / 2)
                    X1 = rpied * Math.Cos(betapied)
                    Y1 = rpied * Math.Sin(betapied)
                End If
        End Select
        'on definit les coordonnées du points 6 et 8 et 7 du sommet de denture
        Select Case FormeTete
            ' The tip shape sets P6 (where the flank ends, at radius long_P0_P6), P7 (the corner
            ' on or near the tip circle) and, for a tip radius, its centre P8.
            Case "rayon"
                ' The tip radius centre lies ra inside the tip circle. Its tangent length longb
                ' plus ra gives the tangent length of the touching point P6, the root-fillet
                ' construction turned outward. rtete 22, ra 1 and rbase 18.794 give anglePhi1
                ' about 0.462, longb about 9.37, longa about 10.37 and long_P0_P6 = sqrt(18.794^2
                ' + 10.37^2), about 21.47.
                long_P0_P8 = (rtete - ra)
                anglePhi1 = Math.Acos(rbase / long_P0_P8)
                invPhi1 = Math.Tan(anglePhi1) - anglePhi1
                longb = long_P0_P8 * Math.Sin(anglePhi1)
                longa = longb + ra
                anglePhi2 = Math.Atan(longa / rbase)
                long_P0_P6 = rbase / Math.Cos(anglePhi2)
                anglePhi = Math.Acos(rbase / long_P0_P6)
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X6 = CSng(long_P0_P6 * Math.Cos(angleteta))
                Y6 = CSng(long_P0_P6 * Math.Sin(angleteta))
                ' P8 lies deltaPhi ahead of P6 toward the tooth centre, and P7 sits on the tip
                ' circle on the same ray as P8, where the tip radius touches that circle.
                deltaPhi = anglePhi2 - anglePhi1
                X8 = CSng((rtete - ra) * Math.Cos(angleteta + deltaPhi))
                Y8 = CSng((rtete - ra) * Math.Sin(angleteta + deltaPhi))
                X7 = CSng((rtete) * Math.Cos(angleteta + deltaPhi))
                Y7 = CSng((rtete) * Math.Sin(angleteta + deltaPhi))
            ' Sharp tip: the flank runs up to the tip circle, so P6 and P7 are both the involute
            ' point at rtete.
            Case "vif"
                'on cherche les coordonnées X6,Y6,X7,Y7,X8 et Y8
                long_P0_P6 = rtete
                anglePhi = Math.Acos(rbase / rtete)
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X6 = CSng(rtete * Math.Cos(angleteta))
                Y6 = CSng(rtete * Math.Sin(angleteta))
                X7 = CSng(X6)
                Y7 = CSng(Y6)
            ' The flank stops chanfreinB below the tip circle at P6. P7 is the flank point on the
            ' tip circle moved chanfreinA toward -X with its Y kept, and the chamfer is the
            ' straight line from P6 to P7.
            Case "chanfrein"
                'on cherche les coordonnées X6,Y6,X7,Y7,X8 et Y8
                long_P0_P6 = (rtete - chanfreinB) ' on soustrait le chanfrein 
                anglePhi = Math.Acos(rbase / long_P0_P6)
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X6 = CSng(long_P0_P6 * Math.Cos(angleteta))
                Y6 = CSng(long_P0_P6 * Math.Sin(angleteta))
                ' on calcule les coordonnées du point 7
                anglePhi = Math.Acos(rbase / rtete)
                invPhi = Math.Tan(anglePhi) - anglePhi
                angleteta = Pi / 2 - anglephib + invPhi
                X7 = CSng(rtete * Math.Cos(angleteta) - chanfreinA)
                Y7 = CSng(rtete * Math.Sin(angleteta))
            ' Tip shaped by a generating tool. The tool's diameters come from wheel 2 (dpied2,
            ' dtete2, dprimitif2, nbdent2, deport2) and nbdent_outil at the centre distance of an
            ' internal pair, with the tool shift set to 0. From this case the tool tip-radius
            ' centre X8, Y8 and the mu, entraxe_min_outil and long_P0_P6 values are kept; the
            ' trochoid itself is drawn in the loop.
            Case "trocoide" ' *** pour le dessin de la tete en trocoide
                'on definit les coordonnées des points 0 et 1 avec l'outil ******************************
                deport_outil = 0
                dprimitif_outil = module_n * nbdent_outil / Math.Cos(beta)
                dbase_outil = dprimitif_outil * Math.Cos(alpha_t)
                ' inv alpha_w = inv alpha_t + 2 * tan(alpha_n) * (deport2 - deport_outil) /
                ' (nbdent2 - nbdent_outil), with Sin / Cos written for the tangent; when nbdent2
                ' equals nbdent_outil the divisor is zero.
                invalpha_w_outil = invalpha_t + (2 * (Math.Sin(alpha_n) * (deport2 - deport_outil)) / ((nbdent2 - nbdent_outil) * Math.Cos(alpha_n)))
                alpha_w_outil = F_involute(invalpha_w_outil)
                ' Centre distance from half the tooth count difference times module_t, corrected
                ' by cos alpha_t / cos alpha_w.
                entraxe_min_outil = module_t * ((nbdent2 - nbdent_outil) / 2) * (Math.Cos(alpha_t) / Math.Cos(alpha_w_outil))
                ' The tool reaches down to wheel 2's root and up to its tip: its tip diameter is 2
                ' * (dpied2 / 2 - entraxe_min_outil) and its root diameter 2 * (dtete2 / 2 -
                ' entraxe_min_outil). A root radius of 55 and a centre distance of 20 give a tool
                ' tip diameter of 70.
                dtete_outil = (dpied2 / 2 - entraxe_min_outil) * 2
                dpied_outil = (dtete2 / 2 - entraxe_min_outil) * 2
                ' mu reduces to dprimitif2 / dprimitif_outil - 1, the tool's turn per unit turn of
                ' the gear in the trochoid formulas below: pitch diameters 60 and 20 give mu = 2.
                mu = -(dprimitif_outil / 2 / (dprimitif2 / 2) - 1) / (dprimitif_outil / 2 / (dprimitif2 / 2))
                anglephib_outil = (1 / nbdent_outil) * (Pi / 2 + 2 * deport_outil * Math.Tan(alpha_n)) + invalpha_t  'angle(P1P0X)=angle(B1P0X)+angle(B1P0P1)
                sn1_outil = module_n * Pi / 2 + 2 * module_n * deport_outil * Math.Tan(alpha_n)
                st1_outil = sn1_outil / Math.Cos(beta)
                alpha_a1_outil = Math.Acos(dbase_outil / dtete_outil)
                invalpha_a1_outil = Math.Tan(alpha_a1_outil) - alpha_a1_outil
                sta1_outil = dtete_outil * (st1_outil / dprimitif_outil + (invalpha_t - invalpha_a1_outil))
                ' Tool tip-radius centre P8, built with the same tangency construction as the
                ' gear's own tip radius but on the tool's base and tip diameters with ra_w.
                long_P0_P8 = (dtete_outil / 2 - ra_w)
                'angle PHI1
                anglePhi1 = Math.Acos((dbase_outil / 2) / long_P0_P8)
                'inv PHI1
                invPhi1 = Math.Tan(anglePhi1) - anglePhi1
                longb = long_P0_P8 * Math.Sin(anglePhi1)
                longa = longb + ra_w
                'angle PHI2
                anglePhi2 = Math.Atan(longa / (dbase_outil / 2))
                'calcul de Phi
                anglePhi = Math.Acos((dbase_outil / 2) / ((dbase_outil / 2) / Math.Cos(anglePhi2)))
                'inv PHI
                invPhi = Math.Tan(anglePhi) - anglePhi
                'anglePHIB
                angleteta = Pi / 2 - anglephib_outil + invPhi
                'on effectue une rotation inverse de deltaPhi sur les pts 6 et 8 et 7 pour trouver leurs coordonnées
                deltaPhi = anglePhi2 - anglePhi1
                ' X8, Y8 now hold the tool's tip-radius centre in the tool's own tooth frame; the
                ' tip-trochoid drawing in the loop reads them.
                X8 = CSng((dtete_outil / 2 - ra_w) * Math.Cos(angleteta + deltaPhi))
                Y8 = CSng((dtete_outil / 2 - ra_w) * Math.Sin(angleteta + deltaPhi))
                ' The gear turn deltaphi1 is swept from 0 to Pi / 4 in steps of Pi / 400, about
                ' 100 steps, unless the envelope meets the flank first.
                increment = Pi / 4 / 100
                deltaphi1 = 0
                While deltaphi1 <= Pi / 4
                    ' XT, YT is the position of the tool's tip-radius centre in the gear's frame
                    ' after the gear turns deltaphi1 and the tool mu * deltaphi1 about a centre
                    ' entraxe_min_outil away. The same point at deltaphi1 minus and plus one
                    ' increment gives the chord used for the path direction.
                    XT = CSng((entraxe_min_outil * Math.Sin(deltaphi1) - Y8 * Math.Sin(mu * deltaphi1) - X8 * Math.Cos(mu * deltaphi1)))
                    YT = CSng((entraxe_min_outil * Math.Cos(deltaphi1) + Y8 * Math.Cos(mu * deltaphi1) - X8 * Math.Sin(mu * deltaphi1)))
                    XT_tmp1 = entraxe_min_outil * Math.Sin(deltaphi1 - increment) - Y8 * Math.Sin(mu * (deltaphi1 - increment)) - X8 * Math.Cos(mu * (deltaphi1 - increment))
                    YT_tmp1 = entraxe_min_outil * Math.Cos(deltaphi1 - increment) + Y8 * Math.Cos(mu * (deltaphi1 - increment)) - X8 * Math.Sin(mu * (deltaphi1 - increment))
                    XT_tmp2 = entraxe_min_outil * Math.Sin(deltaphi1 + increment) - Y8 * Math.Sin(mu * (deltaphi1 + increment)) - X8 * Math.Cos(mu * (deltaphi1 + increment))
                    YT_tmp2 = entraxe_min_outil * Math.Cos(deltaphi1 + increment) + Y8 * Math.Cos(mu * (deltaphi1 + increment)) - X8 * Math.Sin(mu * (deltaphi1 + increment))
                    ' angle_e is the path direction measured from the Y axis. Offsetting the
                    ' centre by ra_w across the path gives XTe, YTe, the point the tool's tip
                    ' radius leaves on the tooth.
                    angle_e = Math.Atan(Math.Abs(XT_tmp1 - XT_tmp2) / Math.Abs(YT_tmp2 - YT_tmp1))
                    XTe = XT - ra_w * Math.Cos(angle_e)
                    YTe = YT + ra_w * Math.Sin(angle_e)

                    ' ON AFFICHE POINTS
                    angle = Math.Atan(XTe / YTe)
                    ' Polar form of that point, with the angle measured from the Y axis.
                    rayon = Math.Sqrt((XTe) ^ 2 + (YTe) ^ 2)
                    ' Inside the base circle there is no flank to meet, so only points at or
                    ' beyond rbase are compared with the flank point X5, Y5 at the same radius.
                    If rayon >= rbase Then
                        'angle PHI
                        anglePhi = Math.Acos(rbase / rayon)
                        'inv PHI
                        invPhi = Math.Tan(anglePhi) - anglePhi
                        angleteta = Pi / 2 - anglephib + invPhi
                        X5 = CSng(rayon * Math.Cos(angleteta))
                        Y5 = CSng(rayon * Math.Sin(angleteta))
                        'on etablit le test de si la trocoide touche la developpante et on arrete le trace de la trocoide
                        long_P0_P6 = Math.Sqrt(X5 ^ 2 + Y5 ^ 2)
                        ' The envelope counts as reaching the flank once |X5| - |XTe| and |YTe| -
                        ' |Y5| are both at most module_n / 1000; setting deltaphi1 to Pi ends the
                        ' While. long_P0_P6 is rewritten on every compared step, so with no
                        ' meeting it holds the last radius compared.
                        If (Math.Abs(X5) - Math.Abs(XTe) <= module_n / 1000 And Math.Abs(YTe) - Math.Abs(Y5) <= module_n / 1000) Then
                            deltaphi1 = Pi
                        End If
                    End If
                    deltaphi1 += increment
                End While
        End Select
        '##########################  tracage du/des profil(s) de denture ################
        'on effectue une boucle for pour tracer le nombre total du/des profil(s) de denture
        If nom_epure.Text <> texte_objets(5650) Then
            NbPointsTrace = 24 'on n'affiche que 24 points pour pouvoir s'occuper du reste des points avec DXF.
        Else
            NbPointsTrace = 5 ' ici on ne veut afficher que 5 points
        End If

        ' A DXF export uses the user's point count, with 0 meaning 24, and zero rotation so the
        ' exported tooth is not turned. NbDentsTraceDXF = "1" limits the loop to the single tooth
        ' i = 0.
        If trace_DXF = True Then
            NbPointsTrace = NbPointsTraceDXF
            If NbPointsTrace = 0 Then NbPointsTrace = 24 ' facilitation utilisateur:noN visible
            decal_rot = 0
            If NbDentsTraceDXF = "1" Then
                nb_dent_gauche = 0
                nb_dent_droite = 0
            End If
        End If

        ' j = 0 draws the profile at decal_rot. A second pass, j = 1, runs only for a helical gear
        ' with CheckBox26 checked and no DXF export, and draws the other face dotted and turned by
        ' the helix.
        For j = 0 To 1 Step 1
            ' The flank, root-circle, fillet and tip parts draw a right half turned by +i *
            ' pasangul and a mirrored left half turned by -i * pasangul (the trochoid parts the
            ' other way round), both turned by decal_rot in the same sense. Over the range of i
            ' the two sets make up whole teeth.
            For i = -nb_dent_gauche To nb_dent_droite Step 1
                Select Case FormePied
                    ' teta1 and teta2 are the polar angles of P1 (space middle) and P2 (root end);
                    ' an X of zero keeps the previous angle. The root arc runs from P2 to P1 on
                    ' each side.
                    Case "vif" 'dessin du pied vif
                        'pendant le traçage il faut rajouter les angles teta1 et teta2 Atan(Y/X)
                        If X1 <> 0 Then teta1 = Math.Atan(Y1 / X1)
                        If X2 <> 0 Then teta2 = Math.Atan(Y2 / X2)
                        a = CSng(rpied)
                        b = X0
                        c = Y0
                        ' GDI+ takes degrees clockwise from +X on a Y-down screen, so a math angle
                        ' t becomes -t. Starting at -teta2 and sweeping teta2 - teta1 clockwise
                        ' runs from P2 down to P1; the mirrored arc starts at Pi + teta1, the
                        ' screen image of Pi - teta1.
                        ang_rayon = CSng(teta2 - teta1)
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        angdepart1 = CSng(-teta2 - i * pasangul - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendpied, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart1, ang_rayon)
                        angdepart2 = CSng((Pi + teta1 + i * pasangul) - decal_rot)
                        angdepart2 = CSng(angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendpied, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart2, ang_rayon)
                        'pour le dxf du developpante
                        If trace_DXF Then
                            'pour arc1
                            angdepart = CSng(teta1 + i * pasangul + decal_rot)
                            ' The DXF pair goes from teta1 to teta2 in the Y-up gear frame. The
                            ' mirror maps each angle t to Pi - t (angfin + 2 * (Pi / 2 - angfin))
                            ' and swaps start and end, keeping the same turning sense; decal_rot
                            ' is 0 here because DXF mode zeroed it.
                            angfin = CSng(teta2 + i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rpied), angdepart, angfin)
                            'pour arc2 x symetrique par rapport l'axe Y
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rpied), CSng(angfin + 2 * (Pi / 2 - angfin)), CSng(angdepart + 2 * (Pi / 2 - angdepart)))
                        End If
                    ' Same root-circle arcs as the sharp root, here from P2, where the fillet
                    ' touches the root circle, to P1.
                    Case "rayon"
                        If X1 <> 0 Then teta1 = Math.Atan(Y1 / X1)
                        If X2 <> 0 Then teta2 = Math.Atan(Y2 / X2)
                        a = CSng(rpied)
                        b = X0
                        c = Y0
                        ang_rayon = CSng(teta2 - teta1)
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        angdepart1 = CSng(-teta2 - i * pasangul - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendpied, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart1, ang_rayon)
                        angdepart2 = CSng((Pi + teta1 + i * pasangul) - decal_rot)
                        angdepart2 = CSng(angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendpied, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart2, ang_rayon)
                        'pour le dxf du developpante
                        If trace_DXF Then
                            'pour arc1
                            angdepart = CSng(teta1 + i * pasangul + decal_rot)
                            angfin = CSng(teta2 + i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rpied), angdepart, angfin)
                            'pour arc2 x symetrique par rapport l'axe Y
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rpied), CSng(angfin + 2 * (Pi / 2 - angfin)), CSng(angdepart + 2 * (Pi / 2 - angdepart)))
                        End If
                        ' teta41 is the polar angle of the fillet centre P4 and teta42 the
                        ' direction of the line P3-P4; the fillet spans teta41 - teta42 around P4.
                        If X4 <> 0 Then teta41 = Math.Atan(Y4 / X4)
                        If (X4 - X3) <> 0 Then teta42 = Math.Atan((Y4 - Y3) / (X4 - X3))
                        ang_rayon = teta41 - teta42
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        ' A zero or negative rf is drawn with radius 0.01 so the arc's bounding
                        ' box is not empty.
                        a = CSng(rf)
                        If a <= 0 Then
                            a = 0.01
                        End If
                        ' rayon du pied de denture a gauche
                        b_1 = CSng((rpied + rf) * Math.Cos(teta41 + i * pasangul + decal_rot))
                        ' b_1, c_1 is P4 turned for tooth i. The arc starts at screen angle Pi -
                        ' teta41, the math direction teta41 + Pi pointing back toward the gear
                        ' centre where the fillet touches the root circle, and sweeps clockwise to
                        ' teta42 + Pi, the direction of P3.
                        c_1 = CSng((rpied + rf) * Math.Sin(teta41 + i * pasangul + decal_rot))
                        angdepart1 = CSng((Pi - teta41 - i * pasangul) - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypenraccordpied, ((b_1 - a) * sca) + scrx, (((-(c_1 + a) * sca) + scry)), ((a * 2) * sca), ((a * 2) * sca), angdepart1, ang_rayon)
                        ' rayon du pied de denture a droit en x symetrique par rapport l'axe Y1
                        b_2 = CSng((rpied + rf) * Math.Cos(teta41 + i * pasangul - decal_rot))
                        ' Mirrored fillet: centre at -b_2, starting at screen angle teta42, which
                        ' covers the mirror images of the same two directions.
                        c_2 = CSng((rpied + rf) * Math.Sin(teta41 + i * pasangul - decal_rot))
                        angdepart2 = CSng((teta42 + i * pasangul) - decal_rot)
                        angdepart2 = (angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypenraccordpied, ((-(b_2 + a) * sca) + scrx), ((-(c_2 + a) * sca) + scry), ((a * 2) * sca), ((a * 2) * sca), angdepart2, ang_rayon)
                        'pour le dxf ddu rayon du pied
                        If trace_DXF Then
                            'pour arc1:angle de depart de l'arc=angle de tangence du D/D
                            If Y4 - Y3 <> 0 Then angdepart = CSng((Pi + Math.Atan((Y4 - Y3) / (X4 - X3))) + i * pasangul + decal_rot)
                            If Y4 - Y3 = 0 Then angdepart = CSng((Pi) + i * pasangul + decal_rot)
                            angfin = CSng((teta41 + Pi) + i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, b_1, c_1, CSng(rf), angdepart, angfin)
                            'pour arc2 x symetrique par rapport l'axe Y
                            F_DXF_arc(FileDXF, -b_2, c_2, CSng(rf), CSng(3 * Pi / 2 + (3 * Pi / 2 - angfin)), CSng(Pi - angdepart))
                        End If
                    ' The trochoid root is drawn for every gear type except "inter", which gets it
                    ' only when nom_epure matches texte_objets(5010), (5610) or (5310).
                    Case "trocoide" ' *** pour le dessin du pied en trocoide
                        If type_engrenage <> "inter" Or (type_engrenage = "inter" And (nom_epure.Text = texte_objets(5010) Or nom_epure.Text = texte_objets(5610) Or nom_epure.Text = texte_objets(5310))) Then
                            'on a mis volontairement la condition de cette maniere la car on ne peut pas dessiner en trocoide avec les engrenages internes des epicycloides
                            'on definit les coordonnées des points 0 et 1 avec l'outil ******************************
                            S = 0
                            P = 0
                            ' The generating rack is described by H, the depth of its tip-radius
                            ' centre below the pitch circle (rprimitif - rpied - ra_w), and by E,
                            ' that centre's offset along the pitch line. E starts from a quarter
                            ' pitch, Pi / 4 * module_t, and is reduced by terms in tan alpha_t,
                            ' cos alpha_t and deport; S and P are zero.
                            E = CSng(((Pi / 2) / 2) * module_t - S / Math.Cos(alpha_t) - (rprimitif - rpied - ra_w) * Math.Tan(alpha_t) - (ra_w - P) / Math.Cos(alpha_t) - deport * module_t * Math.Tan(alpha_t))
                            H = CSng((rprimitif - rpied - ra_w))
                            ' increment is a step count here: module_n * 1000, capped at 10000.
                            ' Module 2 gives 2000 steps of -Pi / 4 / 2000, and any module above 10
                            ' gives the cap.
                            increment = CSng(module_n * 1000)
                            If increment > 10000 Then
                                increment = CSng(10000)
                            End If
                            ' This first sweep only searches for the rolling angle at which the
                            ' trochoid offset point meets the flank; nothing is drawn.
                            For deltaphi1 = 0 To -Pi / 4 Step -Pi / 4 / increment
                                ' XT, YT is the rack's tip-radius centre after the gear rolls
                                ' deltaphi1 on its pitch circle. The slope YT1 / XT1 sets the
                                ' direction in which ra_w is stepped off to give X11A1, Y11A1, the
                                ' point the tool radius leaves.
                                XT = CSng((rprimitif * deltaphi1 - E) * Math.Cos(deltaphi1) - (rprimitif - H) * Math.Sin(deltaphi1))
                                YT = CSng((rprimitif * deltaphi1 - E) * Math.Sin(deltaphi1) + (rprimitif - H) * Math.Cos(deltaphi1))
                                XT1 = CSng(H - (rprimitif * deltaphi1 - E) * Math.Tan(deltaphi1))
                                YT1 = CSng(rprimitif * deltaphi1 - E + H * Math.Tan(deltaphi1))
                                X11A1 = CSng(XT - (Math.Abs(YT1 / XT1) * (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2))))
                                If YT1 / XT1 >= 0 Then Y11A1 = CSng(YT + (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)))
                                If YT1 / XT1 < 0 Then Y11A1 = CSng(YT - (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)))
                                angle = Math.Atan(X11A1 / Y11A1)
                                rayon = Math.Sqrt((X11A1) ^ 2 + (Y11A1) ^ 2)
                                ' Points beyond the tip circle are ignored. Inside the base circle
                                ' anglePhi is forced to 0, so the comparison uses the flank start
                                ' angle.
                                If rayon <= rtete Then
                                    'angle Phi
                                    anglePhi = Math.Acos(rbase / rayon)
                                    If rayon <= rbase Then
                                        anglePhi = Math.Acos(1)
                                    End If
                                    'inv PHI
                                    invPhi = Math.Tan(anglePhi) - anglePhi
                                    angleteta = Pi / 2 - anglephib + invPhi
                                    'on repart dans l'autre sens pour trouver les coordonnées des points 2,4 et 3
                                    X5 = CSng(rayon * Math.Cos(angleteta))
                                    Y5 = CSng(rayon * Math.Sin(angleteta))
                                    If rayon >= rbase Then
                                        'on etablit le test de si la trocoide touche la developpante et on arrete le trace de la trocoide
                                        If Math.Abs(rayon * Math.Sin((angle + Pi / nbdent)) - X5) <= (0.001) * module_n Then
                                            ' angle is measured in a frame centred on the tooth
                                            ' space; adding Pi / nbdent moves it to the
                                            ' tooth-centred frame of X5. A match within 0.001 *
                                            ' module_n records deltaphimax, ends the For by
                                            ' setting deltaphi1 to its final value, and stores the
                                            ' flank start radius, also per gear when dpied equals
                                            ' dpied1 or dpied2.
                                            deltaphimax = deltaphi1
                                            deltaphi1 = -Pi / 4
                                            long_P0_P3 = Math.Sqrt(X5 ^ 2 + Y5 ^ 2)
                                            If dpied = dpied1 Then
                                                long_P0_P3_1 = long_P0_P3
                                            End If
                                            If dpied = dpied2 Then
                                                long_P0_P3_2 = long_P0_P3
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                            ' With no match, the whole quarter turn is drawn and the flank is
                            ' taken to start at the base circle. deltaphimax is not 0 past this
                            ' point, so the Step below is not 0.
                            If deltaphimax = 0 Then
                                deltaphimax = -Pi / 4
                                long_P0_P3 = rbase
                            End If
                            ' The drawn polyline starts on the root circle at the space middle,
                            ' turned for tooth i, and each step joins the previous point to the
                            ' next offset point.
                            betapied = Pi / 2 - Pi / nbdent
                            X11B1 = CSng(rpied * Math.Cos(betapied + decal_rot - i * pasangul))
                            Y11B1 = CSng(rpied * Math.Sin(betapied + decal_rot - i * pasangul))
                            X11B2 = CSng(rpied * Math.Cos(betapied - decal_rot - i * pasangul))
                            Y11B2 = CSng(rpied * Math.Sin(betapied - decal_rot - i * pasangul))
                            ' The second sweep draws 20 segments from 0 to deltaphimax,
                            ' recomputing the same offset points.
                            For deltaphi1 = 0 To deltaphimax Step deltaphimax / 20
                                XT = CSng((rprimitif * deltaphi1 - E) * Math.Cos(deltaphi1) - (rprimitif - H) * Math.Sin(deltaphi1))
                                YT = CSng((rprimitif * deltaphi1 - E) * Math.Sin(deltaphi1) + (rprimitif - H) * Math.Cos(deltaphi1))
                                XT1 = CSng(H - (rprimitif * deltaphi1 - E) * Math.Tan(deltaphi1))
                                YT1 = CSng(rprimitif * deltaphi1 - E + H * Math.Tan(deltaphi1))
                                X11A1 = CSng(XT - (Math.Abs(YT1 / XT1) * (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2))))
                                If YT1 / XT1 >= 0 Then Y11A1 = CSng(YT + (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)))
                                If YT1 / XT1 < 0 Then Y11A1 = CSng(YT - (ra_w / Math.Sqrt(1 + (YT1 / XT1) ^ 2)))
                                angle = Math.Atan(X11A1 / Y11A1)
                                rayon = Math.Sqrt((X11A1) ^ 2 + (Y11A1) ^ 2)
                                ' The point is turned into the tooth-centred frame for tooth i,
                                ' with sin and cos swapped because angle is measured from the Y
                                ' axis. The right copy has -decal_rot inside the sum and the left
                                ' copy +decal_rot, so after mirroring both end up turned the same
                                ' way.
                                Y11A1 = CSng(rayon * Math.Cos(angle - decal_rot + Pi / nbdent + i * pasangul))
                                X11A1 = CSng(rayon * Math.Sin(angle - decal_rot + Pi / nbdent + i * pasangul))
                                dessinBufferred.Graphics.DrawLine(mypenraccordpied, X11A1 * sca + scrx, -Y11A1 * sca + scry, X11B1 * sca + scrx, -Y11B1 * sca + scry)
                                Y11A2 = CSng(rayon * Math.Cos(angle + decal_rot + Pi / nbdent + i * pasangul))
                                X11A2 = CSng(rayon * Math.Sin(angle + decal_rot + Pi / nbdent + i * pasangul))
                                dessinBufferred.Graphics.DrawLine(mypenraccordpied, -X11A2 * sca + scrx, -Y11A2 * sca + scry, -X11B2 * sca + scrx, -Y11B2 * sca + scry)
                                If trace_DXF Then
                                    'pour DXF en trocoide
                                    F_DXF_line(FileDXF, X11A1, Y11A1, X11B1, Y11B1)
                                    F_DXF_line(FileDXF, -X11A2, Y11A2, -X11B2, Y11B2)
                                End If
                                'et en fin de boucle
                                X11B1 = X11A1 : Y11B1 = Y11A1
                                X11B2 = X11A2 : Y11B2 = Y11A2
                            Next
                        End If
                End Select
                ' When the flank starts below the base circle, it first runs as a radial segment
                ' from radius long_P0_P3 out to rbase at P3's angle, then as an involute from
                ' rbase.
                If long_P0_P3 < rbase Then
                    If X3 <> 0 Then teta3 = Math.Atan(Y3 / X3)
                    X51A = CSng(long_P0_P3 * Math.Cos(teta3 + i * pasangul + decal_rot))
                    Y51A = CSng(long_P0_P3 * Math.Sin(teta3 + i * pasangul + decal_rot))
                    X51B = CSng(rbase * Math.Cos(teta3 + i * pasangul + decal_rot))
                    Y51B = CSng(rbase * Math.Sin(teta3 + i * pasangul + decal_rot))
                    X52A = CSng(long_P0_P3 * Math.Cos(teta3 + i * pasangul - decal_rot))
                    Y52A = CSng(long_P0_P3 * Math.Sin(teta3 + i * pasangul - decal_rot))
                    X52B = CSng(rbase * Math.Cos(teta3 + i * pasangul - decal_rot))
                    Y52B = CSng(rbase * Math.Sin(teta3 + i * pasangul - decal_rot))

                    dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                    dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)

                    If trace_DXF = True Then
                        If ExportDxfdeveloppante = "lignes" Then
                            'dessin du Dxf
                            F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                            F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                        End If
                    End If
                    ' avec " \" le VB affiche trop de chiffre apres la virgule pour increment
                    increment = CSng((long_P0_P6 - rbase) / NbPointsTrace)
                    ' The involute from rbase to long_P0_P6 is cut into NbPointsTrace chords:
                    ' rbase 18.794, long_P0_P6 21.47 and 24 points give steps of about 0.111. The
                    ' last chord starts at long_P0_P6 - increment and so ends at about long_P0_P6;
                    ' the B points it leaves are where the tip section continues.
                    For raypolaire = rbase To long_P0_P6 - increment Step increment
                        'angle PHI
                        anglePhi = Math.Acos(rbase / raypolaire)
                        'inv PHI
                        invPhi = Math.Tan(anglePhi) - anglePhi
                        angleteta = Pi / 2 - anglephib + invPhi
                        ' A points belong to radius raypolaire and B points to raypolaire +
                        ' increment. The right copy turns by +decal_rot, and the left copy is
                        ' built at -decal_rot and drawn with X negated.
                        X51A = CSng(raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot))
                        Y51A = CSng(raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot))
                        X52A = CSng(raypolaire * Math.Cos(angleteta + i * pasangul - decal_rot))
                        Y52A = CSng(raypolaire * Math.Sin(angleteta + i * pasangul - decal_rot))
                        anglePhi = Math.Acos(rbase / (raypolaire + increment))
                        'inv PHI
                        invPhi = Math.Tan(anglePhi) - anglePhi
                        angleteta = Pi / 2 - anglephib + invPhi
                        X51B = CSng((raypolaire + increment) * Math.Cos(angleteta + i * pasangul + decal_rot))
                        Y51B = CSng((raypolaire + increment) * Math.Sin(angleteta + i * pasangul + decal_rot))
                        X52B = CSng((raypolaire + increment) * Math.Cos(angleteta + i * pasangul - decal_rot))
                        Y52B = CSng((raypolaire + increment) * Math.Sin(angleteta + i * pasangul - decal_rot))
                        dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                        dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)
                        If trace_DXF = True Then
                            If ExportDxfdeveloppante = "lignes" Then
                                'dessin du Dxf
                                F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                                F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                            End If
                        End If
                    Next raypolaire
                End If
                ' Flank starting at or beyond the base circle: the same chords run from long_P0_P3
                ' instead of rbase.
                If long_P0_P3 >= rbase Then
                    ' avec " \" le VB affiche trop de chiffre apres la virgule pour increment
                    increment = CSng((long_P0_P6 - long_P0_P3) / NbPointsTrace)
                    For raypolaire = long_P0_P3 To long_P0_P6 - increment Step increment
                        'angle PHI
                        anglePhi = Math.Acos(rbase / raypolaire)
                        'inv PHI
                        invPhi = Math.Tan(anglePhi) - anglePhi
                        angleteta = Pi / 2 - anglephib + invPhi
                        X51A = CSng(raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot))
                        Y51A = CSng(raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot))
                        X52A = CSng(raypolaire * Math.Cos(angleteta + i * pasangul - decal_rot))
                        Y52A = CSng(raypolaire * Math.Sin(angleteta + i * pasangul - decal_rot))
                        anglePhi = Math.Acos(rbase / (raypolaire + increment))
                        'inv PHI
                        invPhi = Math.Tan(anglePhi) - anglePhi
                        angleteta = Pi / 2 - anglephib + invPhi
                        X51B = CSng((raypolaire + increment) * Math.Cos(angleteta + i * pasangul + decal_rot))
                        Y51B = CSng((raypolaire + increment) * Math.Sin(angleteta + i * pasangul + decal_rot))
                        X52B = CSng((raypolaire + increment) * Math.Cos(angleteta + i * pasangul - decal_rot))
                        Y52B = CSng((raypolaire + increment) * Math.Sin(angleteta + i * pasangul - decal_rot))
                        dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                        dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)
                        If trace_DXF = True Then
                            If ExportDxfdeveloppante = "lignes" Then
                                'dessin du Dxf
                                F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                                F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                            End If
                        End If
                    Next raypolaire
                End If
                ' In circle mode the DXF flank is written as circular arcs, each through three
                ' flank points, instead of the chords written in line mode.
                If trace_DXF = True Then
                    If ExportDxfdeveloppante = "cercles" Then
                        'en premier lieu on appelle les points (X3,Y3)et le point (X51B,Y51B) pour une portion de DRT
                        If long_P0_P3 < rbase Then
                            If X3 <> 0 Then teta3 = Math.Atan(Y3 / X3)
                            X51A = CSng(long_P0_P3 * Math.Cos(teta3 + i * pasangul + decal_rot))
                            Y51A = CSng(long_P0_P3 * Math.Sin(teta3 + i * pasangul + decal_rot))
                            X51B = CSng(rbase * Math.Cos(teta3 + i * pasangul + decal_rot))
                            Y51B = CSng(rbase * Math.Sin(teta3 + i * pasangul + decal_rot))
                            X52A = CSng(long_P0_P3 * Math.Cos(teta3 + i * pasangul - decal_rot))
                            Y52A = CSng(long_P0_P3 * Math.Sin(teta3 + i * pasangul - decal_rot))
                            X52B = CSng(rbase * Math.Cos(teta3 + i * pasangul - decal_rot))
                            Y52B = CSng(rbase * Math.Sin(teta3 + i * pasangul - decal_rot))
                            dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                            dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)
                            F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                            F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                        End If
                        ' The arcs start one small step (1/1000 of rtete - rpied) past long_P0_P3,
                        ' or one step past the first sampled radius at or beyond rbase, so
                        ' acos(rbase / r) stays defined; the loop always adds at least one step.
                        raypolaire = long_P0_P3
                        Do
                            cosPhi = (rbase / raypolaire)
                            raypolaire = raypolaire + (rtete - rpied) / 1000
                        Loop Until cosPhi <= 1
                        ' The zero guard changes the shared NbCerclesTraceDXF itself.
                        If NbCerclesTraceDXF = 0 Then
                            NbCerclesTraceDXF = 1 'pour eviter la division par 0 ne rentree de (long_P0_P6 - long_P0_P3) / NbCerclesTraceDXF * 2
                        End If
                        ' Each arc uses two increments, so the span is cut into 2 *
                        ' NbCerclesTraceDXF parts: 3 circles over a span of 2.4 give increments of
                        ' 0.4.
                        If long_P0_P3 >= rbase Then
                            increment = CSng((long_P0_P6 - long_P0_P3) / (NbCerclesTraceDXF * 2))
                        End If
                        If long_P0_P3 < rbase Then
                            increment = CSng((long_P0_P6 - rbase) / (NbCerclesTraceDXF * 2))
                        End If
                        ' Points A, B and C lie at raypolaire, raypolaire + increment and
                        ' raypolaire + 2 * increment on the flank of the unturned tooth.
                        ' raypolaire advances two increments per arc, and the loop ends once it
                        ' reaches long_P0_P6.
                        Do
                            'x5B apres y5B apres X5A apres Y5A c'est pareil
                            anglePhi = Math.Acos(rbase / raypolaire)
                            invPhi = Math.Tan(anglePhi) - anglePhi
                            angleteta = Pi / 2 - anglephib + invPhi
                            X5A = CSng(raypolaire * Math.Cos(angleteta))
                            Y5A = CSng(raypolaire * Math.Sin(angleteta))

                            'le 2eme point
                            raypolaire = raypolaire + increment
                            anglePhi = Math.Acos(rbase / raypolaire)
                            invPhi = Math.Tan(anglePhi) - anglePhi
                            angleteta = Pi / 2 - anglephib + invPhi
                            X5B = CSng(raypolaire * Math.Cos(angleteta))
                            Y5B = CSng(raypolaire * Math.Sin(angleteta))
                            raypolaire = raypolaire + increment
                            anglePhi = Math.Acos(rbase / raypolaire)
                            invPhi = Math.Tan(anglePhi) - anglePhi
                            angleteta = Pi / 2 - anglephib + invPhi
                            X5C = CSng(raypolaire * Math.Cos(angleteta))
                            Y5C = CSng(raypolaire * Math.Sin(angleteta))
                            Xa = CSng(X5A) : Ya = CSng(Y5A) 'on recupére les valeurs pour mes calc.
                            Xb = CSng(X5B) : Yb = CSng(Y5B)
                            Xc = CSng(X5C) : Yc = CSng(Y5C)
                            ' Circumcentre of A, B and C relative to A: with b = B - A and c = C -
                            ' A, the centre is (Y_2 * |b|^2 - Y_1 * |c|^2, X_1 * |c|^2 - X_2 *
                            ' |b|^2) / (2 * cross(b, c)), and the radius is its distance from A.
                            X_1 = Xb - Xa : Y_1 = Yb - Ya
                            X_2 = Xc - Xa : Y_2 = Yc - Ya
                            AB = X_1 ^ 2 + Y_1 ^ 2
                            AC = CSng(X_2 ^ 2 + Y_2 ^ 2)
                            A_1 = CSng(2 * (X_1 * Y_2 - (X_2 * Y_1)))
                            ' calcul des coordonnees en x et y du centre du cercle par rapport au premier point
                            Xdd = CSng((Y_2 * AB - Y_1 * AC) / A_1)
                            Ydd = CSng((X_1 * AC - X_2 * AB) / A_1)
                            ' calcul du rayon du cercle
                            R_cercle = CSng(Math.Sqrt(Xdd ^ 2 + Ydd ^ 2))
                            ' calcul des coordonnées du centre du cercle
                            X_cercle = CSng(Xdd + Xa)
                            Y_cercle = CSng(Ydd + Ya)
                            ' calcul du point du cercle donc de l'angle et rayon des coordonnées X_cercle et Y_cercle polaire
                            angle = Math.Atan(X_cercle / Y_cercle)
                            rayon = Math.Sqrt(X_cercle * X_cercle + Y_cercle * Y_cercle)
                            ' calcul des coordonnées de X_cercle et Y_cercle du point en symetrique par raport l'axe Y 
                            X_cercle1 = CSng(rayon * Math.Sin(angle + i * pasangul - decal_rot))
                            Y_cercle1 = CSng(rayon * Math.Cos(angle + i * pasangul - decal_rot))
                            angdepart = CSng(Math.Atan((Y_cercle - Y5A) / (X_cercle - X5A)) - i * pasangul - decal_rot)
                            angfin = CSng(angdepart - -(Math.Atan((Y_cercle - Y5C) / (X_cercle - X5C)) - Math.Atan((Y_cercle - Y5A) / (X_cercle - X5A))))
                            F_DXF_arc(FileDXF, X_cercle1, Y_cercle1, R_cercle, angdepart, angfin)
                            F_DXF_arc(FileDXF, -X_cercle1, Y_cercle1, R_cercle, CSng(angfin + 2 * (Pi / 2 - angfin)), CSng(angdepart + 2 * (Pi / 2 - angdepart)))
                            ' These points at the last radius are where the tip section's first
                            ' chord starts.
                            X51B = CSng(raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot))
                            Y51B = CSng(raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot))
                            X52B = CSng(raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot))
                            Y52B = CSng(raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot))
                        Loop Until raypolaire >= long_P0_P6
                    End If
                End If
                ' Every tip case except the trochoid first draws one more flank chord on each
                ' side, from the points the loop left in X51B..Y52B to P6, and then draws its own
                ' tip parts.
                Select Case FormeTete
                    Case "chanfrein"
                        'teta6
                        If X6 <> 0 Then teta6 = Math.Atan(Y6 / X6)
                        ' Les memes valeurs d 'avant
                        X51A = CSng(X51B) : Y51A = CSng(Y51B)
                        '  Mais me manque X6B et Y6B
                        X51B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul + decal_rot))
                        Y51B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul + decal_rot))
                        ' meme chose autre cote
                        X52A = CSng(X52B)
                        Y52A = CSng(Y52B)
                        ' Mais me manque X6B et abs(Y6B)
                        X52B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul - decal_rot))
                        Y52B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul - decal_rot))
                        'avec les 4(2 droite et 2 gauche) points obtenus on peut tracer la developpante jusqu'au chanfrein
                        dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                        dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)
                        If trace_DXF = True Then
                            If ExportDxfdeveloppante = "lignes" Then
                                'dessin du Dxf
                                F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                                F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                            End If
                        End If
                        'trace du chanfrein
                        'il manque les valeurs des angles teta6 et teta7
                        If X6 <> 0 Then teta6 = Math.Atan(Y6 / X6)
                        ' The chamfer lines run from P6 to P7 on each side, turned like the flank.
                        X61A = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul + decal_rot))
                        Y61A = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul + decal_rot))
                        X61B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul - decal_rot))
                        Y61B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul - decal_rot))
                        If X7 <> 0 Then teta7 = Math.Atan(Y7 / X7)
                        X71A = CSng(rtete * Math.Cos(teta7 + i * pasangul + decal_rot))
                        Y71A = CSng(rtete * Math.Sin(teta7 + i * pasangul + decal_rot))
                        X71B = CSng(rtete * Math.Cos(teta7 + i * pasangul - decal_rot))
                        Y71B = CSng(rtete * Math.Sin(teta7 + i * pasangul - decal_rot))
                        'avec les 4(2 droite et 2 gauche) points obtenus on peut tracer le chanfrein de droite et de gauche
                        dessinBufferred.Graphics.DrawLine(mypenraccordtete, X61A * sca + scrx, -Y61A * sca + scry, X71A * sca + scrx, -Y71A * sca + scry)
                        dessinBufferred.Graphics.DrawLine(mypenraccordtete, -X61B * sca + scrx, -Y61B * sca + scry, -X71B * sca + scrx, -Y71B * sca + scry)
                        If trace_DXF = True Then
                            F_DXF_line(FileDXF, X61A, Y61A, X71A, Y71A)
                            F_DXF_line(FileDXF, -X61B, Y61B, -X71B, Y71B)
                        End If
                        'trace du cercle de tete
                        If X7 <> 0 Then
                            teta7 = Math.Atan(Y7 / X7)
                        End If
                        ' The tip circle runs from P7 (teta7) to the tooth centre line at Pi / 2
                        ' on each side. The screen arc starts on the centre line, at -(Pi / 2) on
                        ' screen, and sweeps clockwise down to teta7.
                        teta9 = Pi / 2
                        a = CSng(rtete)
                        b = X0
                        c = Y0
                        ang_rayon = CSng(teta9 - teta7)
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        angdepart1 = CSng(-(Pi / 2) - i * pasangul - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendtete, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart1, ang_rayon)
                        angdepart2 = CSng((Pi + teta7 + i * pasangul) - decal_rot)
                        angdepart2 = CSng(angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendtete, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart2, ang_rayon)
                        If trace_DXF = True Then
                            angdepart = CSng(teta7 + i * pasangul + decal_rot)
                            angfin = CSng(teta9 + i * pasangul + decal_rot)
                            ' One DXF arc covers both sides: its end angle, angfin - angdepart +
                            ' angfin, mirrors teta7 about the centre line, so teta7 at 80 degrees
                            ' gives an arc from 80 to 100 degrees.
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rtete), angdepart, angfin - angdepart + angfin)
                        End If

                    Case "rayon"
                        ' Les memes valeurs d 'avant
                        'teta6
                        If X6 <> 0 Then teta6 = Math.Atan(Y6 / X6)
                        X51A = CSng(X51B) : Y51A = CSng(Y51B)
                        '  Mais me manque X6B et Y6B
                        X51B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul + decal_rot))
                        Y51B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul + decal_rot))
                        ' meme chose autre cote
                        X52A = CSng(X52B)
                        Y52A = CSng(Y52B)
                        ' Mais me manque X6B et abs(Y6B)
                        X52B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul - decal_rot))
                        Y52B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul - decal_rot))
                        'avec les 4(2 droite et 2 gauche) points obtenus on peut tracer la developpante de droite et de gauche
                        dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                        dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)
                        If trace_DXF = True Then
                            If ExportDxfdeveloppante = "lignes" Then
                                'dessin du Dxf
                                F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                                F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                            End If
                        End If
                        '*************************traçage du rayon de tete  sans l'effet des symetriques  ****************
                        'trace du rayon de tete
                        'cote droit
                        'il manque les valeurs des angles teta8 et teta7
                        If X8 <> 0 Then teta81 = Math.Atan(Y8 / X8)
                        ' teta81 is the polar angle of the tip-radius centre P8 and teta82 the
                        ' direction of the line P8-P6; the tip arc spans teta81 - teta82 around
                        ' P8, from P7, which is outward along the P8 ray, to P6.
                        If X6 - X8 <> 0 Then teta82 = Math.Atan((Y6 - Y8) / (X6 - X8))
                        ' A negative X8 puts the centre past the tooth centre line. The centre is
                        ' then taken on that line (teta81 = Pi / 2) at radius rtete - ra, and a
                        ' full 360-degree circle is drawn around it.
                        If X8 < 0 Then teta81 = Pi / 2
                        If X8 < 0 Then teta82 = Math.Atan((Y6 - Y8) / (X6)) 'X8=X6 car X7=0
                        ang_rayon = teta81 - teta82 'teta82 est en global=Pi/2
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        If X8 < 0 Then ang_rayon = CSng(360)
                        ' A zero or negative ra is drawn with radius 0.01.
                        a = CSng(ra)
                        If a <= 0 Then
                            a = 0.01
                        End If
                        ' rayon de tete a gauche
                        b_1 = CSng((rtete - ra) * Math.Cos(teta81 + i * pasangul + decal_rot))
                        c_1 = CSng((rtete - ra) * Math.Sin(teta81 + i * pasangul + decal_rot))
                        ' The arc starts at screen angle -teta81, the outward direction of the P8
                        ' ray where the arc touches the tip circle at P7, and sweeps clockwise
                        ' down toward P6.
                        angdepart1 = CSng(-(teta81 + i * pasangul) - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypenraccordtete, ((b_1 - a) * sca) + scrx, (((-(c_1 + a) * sca) + scry)), ((a * 2) * sca), ((a * 2) * sca), angdepart1, ang_rayon)
                        ' rayon de tete a droit=> symetrie
                        b_2 = CSng((rtete - ra) * Math.Cos(teta81 + i * pasangul - decal_rot))
                        c_2 = CSng((rtete - ra) * Math.Sin(teta81 + i * pasangul - decal_rot))
                        ' The mirrored arc starts at the screen image of Pi - teta82 and covers
                        ' the mirror of the same span.
                        angdepart2 = CSng(-((Pi - teta82 - i * pasangul) + decal_rot))
                        angdepart2 = CSng(angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypenraccordtete, ((-b_2 - a) * sca) + scrx, ((-(c_2 + a) * sca) + scry), ((a * 2) * sca), ((a * 2) * sca), angdepart2, ang_rayon)

                        If trace_DXF = True Then
                            'pour le dxf de l'arc
                            If X6 - X8 <> 0 Then angdepart1 = CSng(Math.Atan((Y6 - Y8) / (X6 - X8)) + i * pasangul + decal_rot)
                            ' The DXF tip radius runs from the P6 direction to the P7 direction
                            ' (Pi / 2 when P7 and P8 share an X); its mirror maps each angle t to
                            ' Pi - t with the ends swapped.
                            If X7 - X8 = 0 Then angfin1 = CSng(Pi / 2 + i * pasangul + decal_rot)
                            If X7 - X8 <> 0 Then angfin1 = CSng(Math.Atan((Y7 - Y8) / (X7 - X8)) + i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, b_1, c_1, CSng(ra), angdepart1, angfin1)

                            'pour le dxf de l'arc symetrique
                            If X6 - X8 <> 0 Then angfin2 = CSng((Pi - Math.Atan((Y6 - Y8) / (X6 - X8))) - i * pasangul + decal_rot)
                            If X7 - X8 = 0 Then angdepart2 = CSng((Pi / 2) - i * pasangul + decal_rot)
                            If X7 - X8 <> 0 Then angdepart2 = CSng((Pi - Math.Atan((Y7 - Y8) / (X7 - X8))) - i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, -b_2, c_2, CSng(ra), angdepart2, angfin2)
                        End If
                        ' When the centre lies past the centre line, teta7 is Pi / 2 and the
                        ' tip-circle arcs below have zero sweep.
                        If X7 <> 0 Then teta7 = Math.Atan(Y7 / X7)
                        If X8 < 0 Then
                            teta7 = Pi / 2
                        End If
                        teta9 = Pi / 2
                        a = CSng(rtete)
                        b = X0
                        c = Y0
                        ang_rayon = CSng(teta9 - teta7)
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        angdepart1 = CSng(-(Pi / 2) - i * pasangul - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendtete, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart1, ang_rayon)
                        angdepart2 = CSng((Pi + teta7 + i * pasangul) - decal_rot)
                        angdepart2 = CSng(angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendtete, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart2, ang_rayon)
                        'pour le dxf du cercle de tete
                        If trace_DXF = True Then
                            angdepart = CSng(teta7 + i * pasangul + decal_rot)
                            angfin = CSng(teta9 + i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rtete), angdepart, angfin - angdepart + angfin)
                        End If
                    Case "vif"
                        'teta6
                        If X6 <> 0 Then teta6 = Math.Atan(Y6 / X6)
                        ' Les memes valeurs d 'avant
                        X51A = CSng(X51B) : Y51A = CSng(Y51B)
                        '  Mais me manque X6B et Y6B
                        X51B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul + decal_rot))
                        Y51B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul + decal_rot))
                        ' meme chose autre cote
                        X52A = CSng(X52B)
                        Y52A = CSng(Y52B)
                        ' Mais me manque X6B et abs(Y6B)
                        X52B = CSng(long_P0_P6 * Math.Cos(teta6 + i * pasangul - decal_rot))
                        Y52B = CSng(long_P0_P6 * Math.Sin(teta6 + i * pasangul - decal_rot))
                        'avec les 4(2 droite et 2 gauche) points obtenus on peut tracer la developpante de droite et de gauche
                        dessinBufferred.Graphics.DrawLine(mypen, X51A * sca + scrx, -Y51A * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                        dessinBufferred.Graphics.DrawLine(mypen, -X52A * sca + scrx, -Y52A * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)

                        If trace_DXF = True Then
                            If ExportDxfdeveloppante = "lignes" Then
                                'dessin du Dxf
                                F_DXF_line(FileDXF, X51A, Y51A, X51B, Y51B)
                                F_DXF_line(FileDXF, -X52A, Y52A, -X52B, Y52B)
                            End If
                        End If
                        'trace du cercle de tete
                        If X7 <> 0 Then
                            ' Tip circle from P7, here equal to P6, to the centre line, drawn as
                            ' in the chamfer case.
                            teta7 = Math.Atan(Y7 / X7)
                        End If
                        teta9 = Pi / 2
                        a = CSng(rtete)
                        b = X0
                        c = Y0
                        ang_rayon = CSng(teta9 - teta7)
                        ang_rayon = CSng(ang_rayon * (180 / Pi))
                        angdepart1 = CSng(-(Pi / 2) - i * pasangul - decal_rot)
                        angdepart1 = CSng(angdepart1 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendtete, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart1, ang_rayon)
                        angdepart2 = CSng((Pi + teta7 + i * pasangul) - decal_rot)
                        angdepart2 = CSng(angdepart2 * (180 / Pi))
                        dessinBufferred.Graphics.DrawArc(mypendtete, -a * sca + scrx, -a * sca + scry, a * sca * 2, a * sca * 2, angdepart2, ang_rayon)
                        'pour le dxf du cercle de tete
                        If trace_DXF = True Then
                            angdepart = CSng(teta7 + i * pasangul + decal_rot)
                            angfin = CSng(teta9 + i * pasangul + decal_rot)
                            F_DXF_arc(FileDXF, X0, Y0, CSng(rtete), angdepart, angfin - angdepart + angfin)
                        End If
                    Case "trocoide"
                        ' *** dessin de la tete en trocoide generee par l'outil ***
                        betapied = Pi / 2
                        ' The tip trochoid is drawn as a polyline that starts on the tip circle at
                        ' the tooth centre line, turned for tooth i.
                        X11B1 = CSng(rtete * Math.Cos(betapied + decal_rot - i * pasangul))
                        Y11B1 = CSng(rtete * Math.Sin(betapied + decal_rot - i * pasangul))
                        X11B2 = CSng(rtete * Math.Cos(betapied - decal_rot - i * pasangul))
                        Y11B2 = CSng(rtete * Math.Sin(betapied - decal_rot - i * pasangul))
                        ' Same sweep as the tool point search above, now drawing each envelope
                        ' point at or beyond the root circle.
                        increment = Pi / 4 / 100
                        deltaphi1 = 0
                        While deltaphi1 <= Pi / 4
                            XT = CSng((entraxe_min_outil * Math.Sin(deltaphi1) - dtete_outil / 2 * Math.Sin(mu * deltaphi1)))
                            YT = CSng((entraxe_min_outil * Math.Cos(deltaphi1) + dtete_outil / 2 * Math.Cos(mu * deltaphi1)))
                            XT = CSng((entraxe_min_outil * Math.Sin(deltaphi1) - dtete_outil / 2 * Math.Sin(mu * deltaphi1) - sta1_outil / 2 * Math.Cos(mu * deltaphi1)))
                            YT = CSng((entraxe_min_outil * Math.Cos(deltaphi1) + dtete_outil / 2 * Math.Cos(mu * deltaphi1) - sta1_outil / 2 * Math.Sin(mu * deltaphi1)))
                            ' XT, YT is the tool's tip-radius centre X8, Y8 carried through the
                            ' gear turn deltaphi1 and the tool turn mu * deltaphi1.
                            XT = CSng((entraxe_min_outil * Math.Sin(deltaphi1) - Y8 * Math.Sin(mu * deltaphi1) - X8 * Math.Cos(mu * deltaphi1)))
                            YT = CSng((entraxe_min_outil * Math.Cos(deltaphi1) + Y8 * Math.Cos(mu * deltaphi1) - X8 * Math.Sin(mu * deltaphi1)))
                            XT_tmp1 = entraxe_min_outil * Math.Sin(deltaphi1 - increment) - Y8 * Math.Sin(mu * (deltaphi1 - increment)) - X8 * Math.Cos(mu * (deltaphi1 - increment))
                            YT_tmp1 = entraxe_min_outil * Math.Cos(deltaphi1 - increment) + Y8 * Math.Cos(mu * (deltaphi1 - increment)) - X8 * Math.Sin(mu * (deltaphi1 - increment))
                            XT_tmp2 = entraxe_min_outil * Math.Sin(deltaphi1 + increment) - Y8 * Math.Sin(mu * (deltaphi1 + increment)) - X8 * Math.Cos(mu * (deltaphi1 + increment))
                            YT_tmp2 = entraxe_min_outil * Math.Cos(deltaphi1 + increment) + Y8 * Math.Cos(mu * (deltaphi1 + increment)) - X8 * Math.Sin(mu * (deltaphi1 + increment))
                            ' Offset by ra_w across the path, as in the search above.
                            angle_e = Math.Atan(Math.Abs(XT_tmp1 - XT_tmp2) / Math.Abs(YT_tmp2 - YT_tmp1))
                            XTe = XT - ra_w * Math.Cos(angle_e)
                            YTe = YT + ra_w * Math.Sin(angle_e)

                            ' ON AFFICHE POINTS
                            angle = Math.Atan(XTe / YTe)
                            rayon = Math.Sqrt((XTe) ^ 2 + (YTe) ^ 2)
                            ' Envelope points inside the root circle are skipped and do not move
                            ' the polyline's start point.
                            If rayon >= rpied Then
                                X11A1 = CSng(rayon * Math.Sin((angle - decal_rot) + i * pasangul))
                                Y11A1 = CSng(rayon * Math.Cos((angle - decal_rot) + i * pasangul))
                                dessinBufferred.Graphics.DrawLine(mypenraccordtete, X11A1 * sca + scrx, -Y11A1 * sca + scry, X11B1 * sca + scrx, -Y11B1 * sca + scry)
                                X11A2 = CSng(rayon * Math.Sin((angle + decal_rot) + i * pasangul))
                                Y11A2 = CSng(rayon * Math.Cos((angle + decal_rot) + i * pasangul))
                                dessinBufferred.Graphics.DrawLine(mypenraccordtete, -X11A2 * sca + scrx, -Y11A2 * sca + scry, -X11B2 * sca + scrx, -Y11B2 * sca + scry)
                                If trace_DXF = True Then
                                    'pour DXF en trocoide
                                    F_DXF_line(FileDXF, X11A1, Y11A1, X11B1, Y11B1)
                                    F_DXF_line(FileDXF, -X11A2, Y11A2, -X11B2, Y11B2)
                                End If
                                ' Same meeting test as in the point search. At the meeting the
                                ' sweep stops, the radius is kept per gear, and each trochoid end
                                ' is joined by a flank-pen line to an end point the involute loop
                                ' left: X11A1 to -X52B and -X11A2 to X51B.
                                If rayon >= rbase Then
                                    'angle PHI
                                    anglePhi = Math.Acos(rbase / rayon)
                                    'inv PHI
                                    invPhi = Math.Tan(anglePhi) - anglePhi
                                    angleteta = Pi / 2 - anglephib + invPhi
                                    X5 = CSng(rayon * Math.Cos(angleteta))
                                    Y5 = CSng(rayon * Math.Sin(angleteta))
                                    long_P0_P6 = Math.Sqrt(X5 ^ 2 + Y5 ^ 2)
                                    If (Math.Abs(X5) - Math.Abs(XTe) <= module_n / 1000 And Math.Abs(YTe) - Math.Abs(Y5) <= module_n / 1000) Then
                                        deltaphi1 = Pi
                                        If dtete = dtete1 Then rMiniTrocoide1 = long_P0_P6
                                        If dtete = dpied2 Then rMiniTrocoide2 = long_P0_P6 ' sans cette condition on garde de dpied1 et a chaque boucle il augmente
                                        dessinBufferred.Graphics.DrawLine(mypen, X11A1 * sca + scrx, -Y11A1 * sca + scry, -X52B * sca + scrx, -Y52B * sca + scry)
                                        dessinBufferred.Graphics.DrawLine(mypen, -X11A2 * sca + scrx, -Y11A2 * sca + scry, X51B * sca + scrx, -Y51B * sca + scry)
                                        If trace_DXF = True Then
                                            F_DXF_line(FileDXF, X11A1, Y11A1, -X52B, Y52B)
                                            F_DXF_line(FileDXF, -X11A2, Y11A2, X51B, Y51B)
                                        End If
                                    End If
                                End If
                                X11B1 = X11A1 : Y11B1 = Y11A1 : X11B2 = X11A2 : Y11B2 = Y11A2
                            End If
                            deltaphi1 += increment
                        End While
                End Select
            Next i

            ' The second face is drawn only for a helical gear (beta not 0) with CheckBox26
            ' checked and no DXF export; otherwise setting j to 1 makes the For end after this
            ' pass.
            If beta = 0 Or (CheckBox26.CheckState = CheckState.Unchecked) Or trace_DXF = True Then
                j = 1
            Else
                mypen.DashStyle = Drawing2D.DashStyle.Dot
                mypendtete.DashStyle = Drawing2D.DashStyle.Dot
                mypendpied.DashStyle = Drawing2D.DashStyle.Dot
                mypenraccordtete.DashStyle = Drawing2D.DashStyle.Dot
                mypenraccordpied.DashStyle = Drawing2D.DashStyle.Dot
                ' Across the width the helix turns the profile by the arc largdent_min * tan(beta)
                ' on the pitch radius, hence 2 * largdent_min * tan(beta) / dprimitif rad: 20, 15
                ' degrees and 40 give 2 * 20 * 0.268 / 40 = 0.268 rad.
                angle_entre_profils_haut_bas = 2 * largdent_min * Math.Tan(beta) / dprimitif
                ' A right-hand helix subtracts the angle from the saved base and a left-hand one
                ' adds it; any other sensHelice value leaves decal_rot as it is, so the second
                ' face is drawn on top of the first.
                Select Case sensHelice
                    Case sensHeliceDroite
                        decal_rot = decal_rot_base1 - angle_entre_profils_haut_bas
                    Case sensHeliceGauche
                        decal_rot = decal_rot_base1 + angle_entre_profils_haut_bas
                End Select
            End If
        Next

        ' Restores the rotation from entry, undoing the DXF zeroing and the helix shift, so the
        ' next call starts from the same decal_rot.
        decal_rot = decal_rot_base1
        ' *************** tracage des axes de denture ****************** 

        If CheckBox11.CheckState = CheckState.Checked Then
            'on trace l'axe X et Y
            dessinBufferred.Graphics.DrawLine(mypendbase, scrx, CSng(scry + (rtete + module_n) * sca), scrx, CSng(scry - (rtete + module_n) * sca))
            ' Both axes pass through the gear centre and reach one module beyond the tip circle on
            ' each side.
            dessinBufferred.Graphics.DrawLine(mypendbase, CSng(scrx - (rtete + module_n) * sca), scry, CSng(scrx + (rtete + module_n) * sca), scry)
        End If

        ' *************** tracage du cercle primitif de denture ****************** 

        If CheckBox12.CheckState = CheckState.Checked Then
            ' The pitch circle is drawn as an ellipse of equal width and height centred on scrx,
            ' scry.
            dessinBufferred.Graphics.DrawEllipse(mypendprimitif, CSng(-rprimitif * sca + scrx), CSng(-rprimitif * sca + scry), CSng(rprimitif * sca * 2), CSng(rprimitif * sca * 2))
        End If
        If MDIdenture.ActiveMdiChild.Name = Me.Name Then
            ' The extra drawing options are added only when this form is the active child, and
            ' after the profile, so they are drawn over it.
            tracage_profil_denture_options()
        End If
        ' *************** fin du tracage de denture ******************
        If Dessin_3D = False Then
            ' Copies the buffer to the surface it was allocated on; a 3D drawing skips this and
            ' leaves the buffer unrendered.
            dessinBufferred.Render()
        End If
        ' The pens hold GDI+ resources and are released here on the path that reaches the end.
        mypen.Dispose()
        mypendtete.Dispose()
        mypendpied.Dispose()
        mypenraccordtete.Dispose()
        mypenraccordpied.Dispose()
        mypendprimitif.Dispose()
        mypendbase.Dispose()
        mypenactifpied.Dispose()
        mypeninterf.Dispose()
    End Sub
End Class
