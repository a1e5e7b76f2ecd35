' Draws optional overlays of gear-mesh geometry onto the form's buffered drawing surface, on top
' of an existing gear picture. The single routine first computes model-space points along the line
' of action (I, A, B, T1, T2, V, W) from form-level gear fields. It then mirrors those points for
' the left-hand mesh option. Checkbox by checkbox, it draws the line of action, point markers,
' contact points on the involute flanks, sliding-ratio bars and curves, a fillet-side bar, two
' reference circles, and a Hertz pressure bar and curve. Model coordinates map to pixels as
' x*sca+scrx and scry-y*sca, so model y grows upward. All inputs and results live in shared
' fields, so fields such as IB, AI, IT1, IT2 and the scale must be set before the call.
Partial Class frm_tracage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works almost entirely on form fields: X_/Y_ points, alpha_wt1, increment, i, raypolaire and
    ''' so on. Values computed in one branch therefore stay in those fields after the call and are
    ''' read by later calls. Gear 2's centre is the model origin and gear 1's centre sits at (0,
    ''' entraxe_w). B, V and T2 are stored with their X sign flipped and are always drawn at minus
    ''' their stored X.
    ''' </summary>
    Sub tracage_engrenement_options()
        ' Any runtime error skips only the failing statement, and the rest of the drawing carries
        ' on. Double divisions by zero raise no error at all here; they yield Infinity or NaN,
        ' which then reach the drawing calls.
        On Error Resume Next

        With Me
            'vérification du profil à simuler
            If (.nom_epure.Text = texte_objets(5640)) Then
                'engrenement
                If (alpha_wt1 = 0) Then
                    ' A zero working angle is treated as unset, so the transverse angle alpha_t is
                    ' copied in. Because the field persists, later calls keep this value.
                    alpha_wt1 = alpha_t
                End If
                Select Case type_engrenage
                    Case "exter", "inter", "gauche"
                        ' Base diameter from normal module, tooth count, helix angle and
                        ' transverse pressure angle. Example: module_n 2, 20 teeth, beta 0,
                        ' alpha_t 20° gives 40*cos 20° ≈ 37.59.
                        dbase1 = module_n * nbdent1 / Math.Cos(beta) * Math.Cos(alpha_t)
                        dbase2 = module_n * nbdent2 / Math.Cos(beta) * Math.Cos(alpha_t)
                        ' T1 is the tangency point on gear 1's base circle, measured from its
                        ' centre at (0, entraxe_w). With rb1 18.79 and α 20°, X_T1 ≈ 6.43 and Y_T1
                        ' = entraxe_w − 17.66.
                        X_T1 = dbase1 / 2 * Math.Sin(alpha_wt1)
                        Y_T1 = entraxe_w - dbase1 / 2 * Math.Cos(alpha_wt1)

                    Case "roue-vis", "cremaillere"
                        ' For the rack and the worm, T1 is the point a distance AI up the line
                        ' from I. Y_I, AI and dbase2 are not computed in this branch, so they must
                        ' already hold values from an earlier pass.
                        X_T1 = AI * Math.Cos(alpha_wt1)
                        Y_T1 = Y_I + AI * Math.Sin(alpha_wt1)
                End Select

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                        ' T2 is the tangency point on gear 2's base circle around the origin. It
                        ' is stored on the positive-X side and drawn at −X_T2.
                        X_T2 = dbase2 / 2 * Math.Sin(alpha_wt1)
                        Y_T2 = dbase2 / 2 * Math.Cos(alpha_wt1)
                End Select

                Dim Crayon1 As New Pen(Color.Green)
                Crayon1.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
                ' Draws in green dash-dot-dot from T1 to the mirrored T2. The Y values are
                ' subtracted from scry because screen y grows downward.
                dessinBufferred.Graphics.DrawLine(Crayon1, X_T1 * sca + scrx, scry - Y_T1 * sca, -X_T2 * sca + scrx, scry - Y_T2 * sca)
            Else
                ' For the rack, the worm and the bevel gear, the working angle is forced back to
                ' alpha_t on every call through this branch. This overwrites any value left by
                ' earlier calls.
                If type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Or type_engrenage = "conique" Then
                    alpha_wt1 = alpha_t
                End If
                Select Case type_engrenage
                    Case "exter"
                        X_I = 0
                        Y_I = dbase2 / 2 / Math.Cos(alpha_wt1)
                        ' A lies at distance AI from I, going up and right along the line y = Y_I
                        ' + x·tan α. B is IB along the opposite direction, but it is stored with
                        ' +X, so it only lands on the line once drawn at −X_B.
                        X_B = IB * Math.Cos(alpha_wt1)
                        Y_B = Y_I - IB * Math.Sin(alpha_wt1)
                        X_A = AI * Math.Cos(alpha_wt1)
                        Y_A = Y_I + AI * Math.Sin(alpha_wt1)

                        ' The external-gear T1 uses the same tangency formula as the matching
                        ' branch above.
                        X_T1 = dbase1 / 2 * Math.Sin(alpha_wt1)
                        Y_T1 = entraxe_w - dbase1 / 2 * Math.Cos(alpha_wt1)

                    Case "inter"
                        X_I = 0
                        Y_I = dbase2 / 2 / Math.Cos(alpha_wt1)
                        ' For internal gears, the IB and AI roles are swapped compared with the
                        ' external case. A takes the IB distance and B takes AI.
                        X_A = IB * Math.Cos(alpha_wt1)
                        Y_A = Y_I + IB * Math.Sin(alpha_wt1)
                        X_B = AI * Math.Cos(alpha_wt1)
                        Y_B = Y_I - AI * Math.Sin(alpha_wt1)

                        ' T1 moves to the far side of gear 1's centre, because the internal gear's
                        ' base circle wraps around the line of action.
                        X_T1 = -dbase1 / 2 * Math.Sin(alpha_wt1)
                        Y_T1 = entraxe_w + dbase1 / 2 * Math.Cos(alpha_wt1)

                    Case "roue-vis", "cremaillere", "gauche"
                        X_I = 0
                        Y_I = dbase2 / 2 / Math.Cos(alpha_wt1)
                        X_B = IB * Math.Cos(alpha_wt1)
                        Y_B = Y_I - IB * Math.Sin(alpha_wt1)
                        X_A = AI * Math.Cos(alpha_wt1)
                        Y_A = Y_I + AI * Math.Sin(alpha_wt1)

                        ' For these types, T1 is simply the end point A.
                        X_T1 = X_A
                        Y_T1 = Y_A

                    Case "conique"
                        X_I = 0
                        ' The bevel branch uses the virtual base diameters and entraxe_min_V in
                        ' place of the cylindrical values.
                        Y_I = dbase2_V / 2 / Math.Cos(alpha_wt1)
                        X_B = IB * Math.Cos(alpha_wt1)
                        Y_B = Y_I - IB * Math.Sin(alpha_wt1)
                        X_A = AI * Math.Cos(alpha_wt1)
                        Y_A = Y_I + AI * Math.Sin(alpha_wt1)

                        X_T1 = dbase1_V / 2 * Math.Sin(alpha_wt1)
                        Y_T1 = entraxe_min_V - dbase1_V / 2 * Math.Cos(alpha_wt1)

                    Case "epicycloidal"
                        ' The first epicyclic option reproduces the external-gear layout. If
                        ' neither radio button is checked, every point keeps its value from before
                        ' the call.
                        If Me.RadioButton01.Checked = True Then
                            X_I = 0
                            Y_I = dbase2 / 2 / Math.Cos(alpha_wt1)
                            X_B = IB * Math.Cos(alpha_wt1)
                            Y_B = Y_I - IB * Math.Sin(alpha_wt1)
                            X_A = AI * Math.Cos(alpha_wt1)
                            Y_A = Y_I + AI * Math.Sin(alpha_wt1)
                            X_T1 = dbase1 / 2 * Math.Sin(alpha_wt1)
                            Y_T1 = entraxe_w - dbase1 / 2 * Math.Cos(alpha_wt1)
                        End If
                        If Me.RadioButton02.Checked = True Then
                            ' The second epicyclic option uses dbase3 and the _epic angle and
                            ' distances in an internal-gear layout. In this layout T1 comes from
                            ' dbase2.
                            X_I = 0

                            Y_I = dbase3 / 2 / Math.Cos(alpha_wt1_epic)
                            X_A = IB_epic * Math.Cos(alpha_wt1_epic)
                            Y_A = Y_I + IB_epic * Math.Sin(alpha_wt1_epic)
                            X_B = AI_epic * Math.Cos(alpha_wt1_epic)
                            Y_B = Y_I - AI_epic * Math.Sin(alpha_wt1_epic)
                            X_T1 = -dbase2 / 2 * Math.Sin(alpha_wt1_epic)
                            Y_T1 = entraxe_w + dbase2 / 2 * Math.Cos(alpha_wt1_epic)
                        End If
                End Select

                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                        ' T2 uses alpha_wt1 for all these types. For rack and worm, dbase2 is
                        ' whatever the field already holds.
                        X_T2 = dbase2 / 2 * Math.Sin(alpha_wt1)
                        Y_T2 = dbase2 / 2 * Math.Cos(alpha_wt1)

                        ' V is B shifted by one base pitch π·module_t·cos α toward A along the
                        ' line, written in B's flipped storage. Example: module_t 2 and α 20° give
                        ' a pitch of 5.904, split into 5.548 along x and 2.019 along y.
                        X_V = X_B - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Cos(alpha_wt1)
                        Y_V = Y_B + Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Sin(alpha_wt1)

                        ' W is A shifted one base pitch back toward B. It is stored unflipped,
                        ' like A. The coloring below uses V and W to split off the middle band of
                        ' the contact path.
                        X_W = X_A - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Cos(alpha_wt1)
                        Y_W = Y_A - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Sin(alpha_wt1)

                    Case "conique"
                        X_T2 = dbase2_V / 2 * Math.Sin(alpha_wt1)
                        Y_T2 = dbase2_V / 2 * Math.Cos(alpha_wt1)

                        X_V = X_B - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Cos(alpha_wt1)
                        Y_V = Y_B + Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Sin(alpha_wt1)

                        X_W = X_A - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Cos(alpha_wt1)
                        Y_W = Y_A - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Sin(alpha_wt1)

                    Case "epicycloidal"
                        If Me.RadioButton01.Checked = True Then
                            X_T2 = dbase2 / 2 * Math.Sin(alpha_wt1)
                            Y_T2 = dbase2 / 2 * Math.Cos(alpha_wt1)

                            X_V = X_B - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Cos(alpha_wt1)
                            Y_V = Y_B + Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Sin(alpha_wt1)

                            X_W = X_A - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Cos(alpha_wt1)
                            Y_W = Y_A - Math.PI * module_t * Math.Cos(alpha_wt1) * Math.Sin(alpha_wt1)
                        End If
                        If Me.RadioButton02.Checked = True Then
                            X_T2 = dbase3 / 2 * Math.Sin(alpha_wt1_epic)
                            Y_T2 = dbase3 / 2 * Math.Cos(alpha_wt1_epic)

                            X_V = X_B - Math.PI * module_t * Math.Cos(alpha_wt1_epic) * Math.Cos(alpha_wt1_epic)
                            Y_V = Y_B + Math.PI * module_t * Math.Cos(alpha_wt1_epic) * Math.Sin(alpha_wt1_epic)

                            X_W = X_A - Math.PI * module_t * Math.Cos(alpha_wt1_epic) * Math.Cos(alpha_wt1_epic)
                            Y_W = Y_A - Math.PI * module_t * Math.Cos(alpha_wt1_epic) * Math.Sin(alpha_wt1_epic)
                        End If
                End Select

                'engrenement de gauche
                If Me.RadioButton22.Checked = True Then
                    X_A = -X_A
                    X_B = -X_B
                    X_T1 = -X_T1
                    X_T2 = -X_T2
                    X_V = -X_V
                    X_W = -X_W
                End If

                'affichage de la ligne d'action
                If (Me.CheckBox16.CheckState = CheckState.Checked) Then

                    Dim Crayon1 As New Pen(CouleurLigneAction)
                    Dim Crayon2 As New Pen(CouleurLigneAction)
                    Crayon2.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
                    ' The line of action runs from T1 to T2, except for internal gears, where it
                    ' starts at A. Crayon2 gives the dash-dot-dot style.
                    Select Case type_engrenage
                        Case "exter", "roue-vis", "cremaillere", "gauche", "conique", "epicycloidal"
                            dessinBufferred.Graphics.DrawLine(Crayon2, X_T1 * sca + scrx, scry - Y_T1 * sca, -X_T2 * sca + scrx, scry - Y_T2 * sca)
                        Case "inter"
                            dessinBufferred.Graphics.DrawLine(Crayon2, X_A * sca + scrx, scry - Y_A * sca, -X_T2 * sca + scrx, scry - Y_T2 * sca)
                    End Select

                End If

                'intersection NG2 et NG1
                If (Me.CheckBox18.CheckState = CheckState.Checked) Then
                    ' Draws the active segment A–B in green, using B's drawn position at −X_B.
                    dessinBufferred.Graphics.DrawLine(Pens.Green, X_A * sca + scrx, scry + -Y_A * sca, -X_B * sca + scrx, scry + -Y_B * sca)
                    If Me.RadioButton22.Checked = True Then
                        ' In the mirrored layout the tests are reversed. V–W is drawn only when
                        ' V's drawn X exceeds A's and W's drawn X is below B's drawn X.
                        If X_A < -X_V And X_B < -X_W Then
                            dessinBufferred.Graphics.DrawLine(Pens.MediumSpringGreen, -X_V * sca + scrx, scry + -Y_V * sca, X_W * sca + scrx, scry + -Y_W * sca)
                        End If
                    Else
                        ' In the normal layout, V–W is drawn only when V (drawn at −X_V) lies left
                        ' of A and W lies right of B (drawn at −X_B).
                        If X_A > -X_V And X_B > -X_W Then
                            dessinBufferred.Graphics.DrawLine(Pens.MediumSpringGreen, -X_V * sca + scrx, scry + -Y_V * sca, X_W * sca + scrx, scry + -Y_W * sca)
                        End If
                    End If

                End If

                If (Me.CheckBox17.CheckState = CheckState.Checked) Then

                    dessinBufferred.Graphics.DrawLine(Pens.BlueViolet, X_I * sca - 5 + scrx, scry + -Y_I * sca, X_I * sca + 5 + scrx, scry + (-Y_I * sca))
                    dessinBufferred.Graphics.DrawLine(Pens.Cyan, X_T1 * sca + scrx, scry + (-Y_T1 * sca - 5), X_T1 * sca + scrx, scry + (-Y_T1 * sca + 5))
                    dessinBufferred.Graphics.DrawLine(Pens.Cyan, -X_T2 * sca + scrx, scry + (-Y_T2 * sca - 5), -X_T2 * sca + scrx, scry + (-Y_T2 * sca + 5))
                    dessinBufferred.Graphics.DrawLine(Pens.Red, X_A * sca + scrx, scry + (-Y_A * sca - 5), X_A * sca + scrx, scry + (-Y_A * sca + 5))
                    dessinBufferred.Graphics.DrawLine(Pens.Red, -X_B * sca + scrx, scry + (-Y_B * sca - 5), -X_B * sca + scrx, scry + (-Y_B * sca + 5))
                    dessinBufferred.Graphics.DrawLine(Pens.Chartreuse, -X_V * sca + scrx, scry + (-Y_V * sca - 5), -X_V * sca + scrx, scry + (-Y_V * sca + 5))
                    dessinBufferred.Graphics.DrawLine(Pens.Chartreuse, X_W * sca + scrx, scry + (-Y_W * sca - 5), X_W * sca + scrx, scry + (-Y_W * sca + 5))

                    Dim Ecriture As New Font("Arial", 8)
                    Dim Brosse As New SolidBrush(Color.Gray)
                    Dim Format As New StringFormat
                    dessinBufferred.Graphics.DrawString("I", Ecriture, Brosse, X_I * sca + scrx, scry + (-Y_I * sca + 5), Format)
                    ' Labels sit 5 pixels below their point, and V and W sit 10 pixels below. The
                    ' T1 label is written only for external and internal gears.
                    If type_engrenage = "exter" Or type_engrenage = "inter" Then dessinBufferred.Graphics.DrawString("T1", Ecriture, Brosse, X_T1 * sca + scrx, scry + (-Y_T1 * sca + 5), Format)
                    dessinBufferred.Graphics.DrawString("T2", Ecriture, Brosse, -X_T2 * sca + scrx, scry + (-Y_T2 * sca + 5), Format)
                    dessinBufferred.Graphics.DrawString("A", Ecriture, Brosse, X_A * sca + scrx, scry + (-Y_A * sca + 5), Format)
                    dessinBufferred.Graphics.DrawString("B", Ecriture, Brosse, -X_B * sca + scrx, scry + (-Y_B * sca + 5), Format)
                    dessinBufferred.Graphics.DrawString("V", Ecriture, Brosse, -X_V * sca + scrx, scry + (-Y_V * sca + 10), Format)
                    dessinBufferred.Graphics.DrawString("W", Ecriture, Brosse, X_W * sca + scrx, scry + (-Y_W * sca + 10), Format)
                    Ecriture.Dispose()
                    Brosse.Dispose()
                    Format.Dispose()
                End If

                If (Me.CheckBox19.CheckState = CheckState.Checked) Then
                    ' Repeats the scan for every tooth index from −nb_dent_gauche to
                    ' nb_dent_droite. Each index rotates the same flank by i·pasangul.
                    For i = -nb_dent_gauche To nb_dent_droite Step 1
                        increment = (rtete - rbase) / 50
                        ' Walks the involute flank from the base radius to the tip radius in steps
                        ' of one fiftieth of the difference.
                        For raypolaire = rbase To rtete Step increment
                            ' Standard involute: φ = acos(rb/r), inv φ = tan φ − φ. At r = rb, φ
                            ' is 0, so the flank starts at angle π/2 − anglephib.
                            anglePhi = Math.Acos(rbase / raypolaire)
                            invPhi = Math.Tan(anglePhi) - anglePhi
                            angleteta = Math.PI / 2 - anglephib + invPhi
                            ' The flank rotates by +decal_rot in the normal layout and by
                            ' −decal_rot in the mirrored layout, where it is then drawn at −X.
                            X51A = raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot)
                            Y51A = raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot)
                            If RadioButton22.Checked = True Then
                                X51A = raypolaire * Math.Cos(angleteta + i * pasangul - decal_rot)
                                Y51A = raypolaire * Math.Sin(angleteta + i * pasangul - decal_rot)
                            End If

                            incr_calcul1 = module_n / 20
                            ' The bands assume Y_B < Y_W < Y_V < Y_A. The comparisons are strict,
                            ' so points exactly on a boundary get no dot.
                            If Y51A > Y_B And Y51A < Y_W Then
                                ' A flank point counts as a contact when its y lies within
                                ' ±module_n/20 of the line of action at the same x. Example:
                                ' module_n 2 gives ±0.1.
                                If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                    If RadioButton22.Checked = True Then
                                        ' The 10-pixel dot is centred on the line of action at
                                        ' that x, not on the flank point itself.
                                        dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, -X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    Else
                                        dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    End If
                                End If
                            End If
                            ' Contacts between W and V are drawn black. The two outer bands are
                            ' drawn fuchsia.
                            If Y51A > Y_W And Y51A < Y_V Then
                                If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                    If RadioButton22.Checked = True Then
                                        dessinBufferred.Graphics.FillEllipse(Brushes.Black, -X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    Else
                                        dessinBufferred.Graphics.FillEllipse(Brushes.Black, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    End If
                                End If
                            End If
                            If Y51A > Y_V And Y51A < Y_A Then
                                If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                    If RadioButton22.Checked = True Then
                                        dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, -X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    Else
                                        dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    End If
                                End If
                            End If
                        Next
                    Next
                End If

                'tracage de la force tangentielle à partir du point de contact
                If (Me.CheckBox21.CheckState = CheckState.Checked) Then
                    If Me.RadioButton22.Checked = True Then
                        ' In the mirrored layout this option draws nothing. It checks
                        ' RadioButton21 and calls retracage_dessin instead.
                        RadioButton21.Checked = True
                        retracage_dessin(Nothing, New System.EventArgs)
                    Else
                        'uniquement pour les denture externes dans ce cas
                        If type_engrenage = "exter" Then
                            ' These locals start at 0 on entry. If no flank point matches,
                            ' ptX1_ptcontP stays 0 and the bar and arrow section below is skipped.
                            Dim ptX1_ptcontP, ptY1_ptcontP, VT1, VT2, lambdaVT1, lambdaVT2 As Double
                            increment = (rtete - rbase) / 50
                            For raypolaire = rbase To rtete Step increment
                                anglePhi = Math.Acos(rbase / raypolaire)
                                invPhi = Math.Tan(anglePhi) - anglePhi
                                angleteta = Math.PI / 2 - anglephib + invPhi
                                X51A = raypolaire * Math.Cos(angleteta + 0 * pasangul + decal_rot)
                                Y51A = raypolaire * Math.Sin(angleteta + 0 * pasangul + decal_rot)
                                incr_calcul1 = module_n / 20
                                If Y51A > Y_B And Y51A < Y_A Then
                                    ' Only tooth 0 is scanned. Each match overwrites the previous
                                    ' one, so the match at the largest radius wins.
                                    If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                        'le point de contact primitif sera toujours obligatoirement du coté antihoraire
                                        ptX1_ptcontP = X51A
                                        ptY1_ptcontP = Y51A

                                        dessinBufferred.Graphics.FillEllipse(Brushes.Green, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                    End If
                                End If
                            Next

                            'distance du point de contact au point primitif
                            Dim distCP_cent As Double
                            ' Straight distance from the contact point to the pitch point I.
                            distCP_cent = Math.Sqrt((ptX1_ptcontP ^ 2) + (ptY1_ptcontP - Y_I) ^ 2)

                            'calcul de la vitesse tangentielle
                            If ptX1_ptcontP >= 0 Then
                                VT1 = VitRotation1 * (IT1 - distCP_cent)
                                VT2 = VitRotation2 * (IT2 + distCP_cent)
                            End If
                            If ptX1_ptcontP < 0 Then
                                VT1 = VitRotation1 * (IT1 + distCP_cent)
                                VT2 = VitRotation2 * (IT2 - distCP_cent)
                            End If
                            ' Relative sliding ratios. In that example λ1 = 30/180 ≈ 0.167 and λ2
                            ' = −30/210 ≈ −0.143.
                            lambdaVT1 = (VT2 - VT1) / VT1
                            lambdaVT2 = (VT1 - VT2) / VT2

                            Dim scrbase_X As Single = scr_base_X
                            ' Bar chart origin: x at scr_base_X and y fixed at 340 pixels, with 40
                            ' pixels per unit of ratio. A ratio of 0.167 gives a 6.7-pixel bar.
                            Const scrbase_Y As Single = 340
                            Dim larg_graduation As Single = 40

                            If ptX1_ptcontP <= X_A And ptX1_ptcontP >= -X_B Then
                                'c'est l'angle d'action du pignion
                                If Not ptX1_ptcontP = 0 Then
                                    lgW = lambdaVT1 * larg_graduation
                                    ' FillRectangle needs a positive width. A negative length
                                    ' therefore moves the left edge left by |lgW| and draws
                                    ' rightward, so the bar grows left of the origin.
                                    If lgW >= 0 Then dessinBufferred.Graphics.FillRectangle(Brushes.Red, scrbase_X, scrbase_Y, lgW, 10)
                                    If lgW < 0 Then dessinBufferred.Graphics.FillRectangle(Brushes.Red, scrbase_X + lgW, scrbase_Y, -lgW, 10)

                                    'c'est l'angle d'action de la roue
                                    lgW = lambdaVT2 * larg_graduation
                                    If lgW >= 0 Then dessinBufferred.Graphics.FillRectangle(Brushes.Blue, scrbase_X, scrbase_Y + 10, lgW, 10)
                                    If lgW < 0 Then dessinBufferred.Graphics.FillRectangle(Brushes.Blue, scrbase_X + lgW, scrbase_Y + 10, -lgW, 10)

                                    ' The arrow tip is offset from the contact point by λ model
                                    ' units along (sin α, −cos α), which is perpendicular to the
                                    ' line of action.
                                    ptX = ptX1_ptcontP + lambdaVT1 * Math.Sin(alpha_wt1)
                                    ptY = Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1) - lambdaVT1 * Math.Cos(alpha_wt1)

                                    dessinBufferred.Graphics.FillEllipse(Brushes.Red, ptX * sca - 5 + scrx, -(ptY * sca) - 5 + scry, 10, 10)
                                    Dim Crayon As New Pen(Color.Red, 3)
                                    Crayon.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                                    dessinBufferred.Graphics.DrawLine(Crayon, ptX1_ptcontP * sca + scrx, -(Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1)) * sca + scry, ptX * sca + scrx, -ptY * sca + scry)

                                    ' The same construction with λ2 gives the blue arrow for the
                                    ' second gear.
                                    ptX = ptX1_ptcontP + lambdaVT2 * Math.Sin(alpha_wt1)
                                    ptY = Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1) - lambdaVT2 * Math.Cos(alpha_wt1)
                                    dessinBufferred.Graphics.FillEllipse(Brushes.Blue, ptX * sca - 5 + scrx, -(ptY * sca) - 5 + scry, 10, 10)
                                    Dim Crayon2 As New Pen(Color.Blue, 2)
                                    Crayon2.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                                    dessinBufferred.Graphics.DrawLine(Crayon2, ptX1_ptcontP * sca + scrx, -(Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1)) * sca + scry, ptX * sca + scrx, -ptY * sca + scry)
                                End If
                            End If

                            Dim Fonte As New Font("Arial", 6)
                            ' Ticks from −10 to 10, each 40 pixels apart, with integer labels
                            ' shifted 4 pixels left to centre them.
                            For i = -10 To 10 Step 1
                                dessinBufferred.Graphics.DrawLine(Pens.Black, (i * larg_graduation) + scrbase_X, scrbase_Y + 20, (i * larg_graduation) + scrbase_X, scrbase_Y + 20 + 5)
                                dessinBufferred.Graphics.DrawString(Format(i, "0"), Fonte, Brushes.Black, (i * larg_graduation) + (scrbase_X - 4), scrbase_Y + 20 + 5 + 5)
                            Next

                            Dim Fonte2 As New Font("Arial", 7, FontStyle.Bold)
                            dessinBufferred.Graphics.DrawString(texte_objets(3280), Fonte2, Brushes.Black, 50, scrbase_Y + 20 - 10)

                            Dim Fonte3 As New Font("Arial", 7)
                            dessinBufferred.Graphics.DrawString("gs1", Fonte3, Brushes.Black, scrbase_X - 0, scrbase_Y - 2)
                            dessinBufferred.Graphics.DrawString("gs2", Fonte3, Brushes.Black, scrbase_X - 0, scrbase_Y + 8)

                            'courbe lambdaVT1 et 2
                            increment = (IT2 + IT1) / 100
                            ' Sweeps the signed distance from I, from −IT2 to IT1, in 100 equal
                            ' steps. The same velocity split is used as for the single contact
                            ' point.
                            For i = -IT2 To IT1 Step increment
                                If i >= 0 Then
                                    VT1 = VitRotation1 * (IT1 - Math.Abs(i))
                                    VT2 = VitRotation2 * (IT2 + Math.Abs(i))
                                End If
                                If i < 0 Then
                                    VT1 = VitRotation1 * (IT1 + Math.Abs(i))
                                    VT2 = VitRotation2 * (IT2 - Math.Abs(i))
                                End If
                                ' At the ends, where one velocity is exactly 0 (for example i =
                                ' IT1 makes VT1 = 0), the ratio is set to 0 so the division is
                                ' avoided.
                                If Not VT1 = 0 Then lambdaVT1 = (VT2 - VT1) / VT1 Else lambdaVT1 = 0
                                If Not VT2 = 0 Then lambdaVT2 = (VT1 - VT2) / VT2 Else lambdaVT2 = 0
                                ' Projects the distance along the line onto x, so the curve point
                                ' sits on the line of action before its perpendicular offset.
                                ptX1_ptcontP = (i) * Math.Cos(alpha_wt1)

                                ptX = ptX1_ptcontP + lambdaVT1 * Math.Sin(alpha_wt1)
                                ptY = Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1) - lambdaVT1 * Math.Cos(alpha_wt1)

                                'verifie si le point est sur la partie active
                                'c'est l'angle d'action du pignion
                                If i > -IB And i < AI Then
                                    dessinBufferred.Graphics.FillEllipse(Brushes.Red, ptX * sca - 2 + scrx, -(ptY * sca) - 2 + scry, 4, 4)
                                Else
                                End If

                                ptX = ptX1_ptcontP + lambdaVT2 * Math.Sin(alpha_wt1)
                                ptY = Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1) - lambdaVT2 * Math.Cos(alpha_wt1)
                                'verifie si le point est sur la partie active
                                If i > -IB And i < AI Then
                                    dessinBufferred.Graphics.FillEllipse(Brushes.Blue, ptX * sca - 2 + scrx, -(ptY * sca) - 2 + scry, 4, 4)
                                Else
                                End If
                            Next
                        End If
                    End If

                End If

                'tracage ecrasement coté congé
                If (Me.CheckBox23.CheckState = CheckState.Checked) Then
                    ' The fillet-side display runs only for spur gears (beta 0) with epsilonA
                    ' below 2.
                    If (epsilonA < 2 And beta = 0) Then
                        scry2 = 20
                        sca2 = 10
                        For i = -nb_dent_gauche To nb_dent_droite Step 1
                            increment = (rtete - rbase) / 50
                            For raypolaire = rbase To rtete Step increment
                                anglePhi = Math.Acos(rbase / raypolaire)
                                invPhi = Math.Tan(anglePhi) - anglePhi
                                angleteta = Math.PI / 2 - anglephib + invPhi
                                X51A = raypolaire * Math.Cos(angleteta + i * pasangul + decal_rot)
                                Y51A = raypolaire * Math.Sin(angleteta + i * pasangul + decal_rot)
                                If RadioButton22.Checked = True Then
                                    X51A = raypolaire * Math.Cos(angleteta + i * pasangul - decal_rot)
                                    Y51A = raypolaire * Math.Sin(angleteta + i * pasangul - decal_rot)
                                End If

                                incr_calcul1 = module_n / 20
                                If Y51A > Y_B And Y51A < Y_W Then
                                    If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                        If RadioButton22.Checked = True Then
                                            dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, -X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        Else
                                            dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        End If
                                        ' Every bar starts at x = scry2 (20 pixels). Contacts in
                                        ' the outer bands draw a 50-pixel bar and the middle band
                                        ' draws a 100-pixel bar, so the widest band reached stays
                                        ' visible.
                                        dessinBufferred.Graphics.FillRectangle(Brushes.Red, scry2, 150, 5 * sca2, 10)
                                    End If
                                End If
                                If Y51A > Y_W And Y51A < Y_V Then
                                    If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                        If RadioButton22.Checked = True Then
                                            dessinBufferred.Graphics.FillEllipse(Brushes.Black, -X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        Else
                                            dessinBufferred.Graphics.FillEllipse(Brushes.Black, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        End If
                                        ' 10·sca2 = 100 pixels, which the scale below labels as
                                        ' 100%.
                                        dessinBufferred.Graphics.FillRectangle(Brushes.Red, scry2, 150, 10 * sca2, 10)
                                    End If
                                End If
                                If Y51A > Y_V And Y51A < Y_A Then
                                    If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                        If RadioButton22.Checked = True Then
                                            dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, -X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        Else
                                            dessinBufferred.Graphics.FillEllipse(Brushes.Fuchsia, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        End If
                                        dessinBufferred.Graphics.FillRectangle(Brushes.Red, scry2, 150, 5 * sca2, 10)
                                    End If
                                End If
                            Next
                        Next

                        Dim Fonte As New Font("Arial", 6)
                        For i = 0 To 10 Step 1
                            ' Eleven ticks 10 pixels apart from x = 20, labelled 0, 50% and 100%
                            ' at ticks 0, 5 and 10.
                            dessinBufferred.Graphics.DrawLine(Pens.Black, CSng(i * sca2 + scry2), CSng(155 + 5), CSng(i * sca2 + scry2), CSng(160 + 5))
                        Next
                        dessinBufferred.Graphics.DrawString("0", Fonte, Brushes.Black, 0 * sca2 + (scry2 - 4), 165 + 5)
                        dessinBufferred.Graphics.DrawString("50%", Fonte, Brushes.Black, 5 * sca2 + (scry2 - 4), 165 + 5)
                        dessinBufferred.Graphics.DrawString("100%", Fonte, Brushes.Black, 10 * sca2 + (scry2 - 4), 165 + 5)

                        Dim Fonte2 As New Font("Arial", 7, FontStyle.Bold)
                        dessinBufferred.Graphics.DrawString(texte_objets(3282), Fonte2, Brushes.Black, 50, 125 + 5)

                    End If
                End If

                'Affichage du cercle en mauve qui choisit le sigma0Hnull
                If Me.CheckBox211.CheckState = CheckState.Checked Then
                    Dim Crayon3 As New Pen(CouleurCercle1)
                    If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "epicycloidal" Then
                        ' Circle of radius Rcustom1 centred on gear 1's centre (0, entraxe_w). The
                        ' DrawEllipse box starts at the top-left corner: x −R·sca+scrx and y
                        ' scry−(entraxe_w+R)·sca.
                        dessinBufferred.Graphics.DrawEllipse(Crayon3, -Rcustom1 * sca + scrx, -Rcustom1 * sca + (scry - entraxe_w * sca), Rcustom1 * sca * 2, Rcustom1 * sca * 2)
                    End If
                End If

                'Affichage du cercle vert clair qui choisit le sigma0Hlimnull
                If Me.CheckBox212.CheckState = CheckState.Checked Then
                    Dim Crayon2 As New Pen(CouleurCercle2)
                    ' Circle of radius Rcustom2 centred on the origin, gear 2's centre, drawn for
                    ' every gear type.
                    dessinBufferred.Graphics.DrawEllipse(Crayon2, -Rcustom2 * sca + scrx, -Rcustom2 * sca + scry, Rcustom2 * sca * 2, Rcustom2 * sca * 2)

                End If

                'Calcul de la pression de Hertz theorique,  ajout de fonction du 01/04/2013
                If Me.CheckBox22.CheckState = CheckState.Checked Then
                    If beta = 0 Then
                        ' In the mirrored layout, this switches to the normal layout and redraws
                        ' through retracage_dessin. It then still continues with the calculation
                        ' below.
                        If Me.RadioButton22.Checked = True Then
                            RadioButton21.Checked = True
                            retracage_dessin(Nothing, New System.EventArgs)
                        End If
                        'uniquement pour les denture externes dans ce cas
                        If type_engrenage = "exter" Then
                            Dim ptX1_ptcontP, ptY1_ptcontP, RoulementPin_ptcontP, RoulementRou_ptcontP, nbr_dent_contact As Double
                            ' A finer scan than the sliding display: 150 radius steps and a
                            ' tolerance of ±module_n/100.
                            increment = (rtete - rbase) / 150
                            For raypolaire = rbase To rtete Step increment
                                anglePhi = Math.Acos(rbase / raypolaire)
                                invPhi = Math.Tan(anglePhi) - anglePhi
                                angleteta = Math.PI / 2 - anglephib + invPhi
                                X51A = raypolaire * Math.Cos(angleteta + 0 * pasangul + decal_rot)
                                Y51A = raypolaire * Math.Sin(angleteta + 0 * pasangul + decal_rot)
                                incr_calcul1 = module_n / 100
                                If Y51A > Y_B And Y51A < Y_A Then
                                    If Y51A > Y_I + X51A * Math.Tan(alpha_wt1) - incr_calcul1 And Y51A < Y_I + X51A * Math.Tan(alpha_wt1) + incr_calcul1 Then
                                        ptX1_ptcontP = X51A
                                        ptY1_ptcontP = Y51A

                                        dessinBufferred.Graphics.FillEllipse(Brushes.Green, X51A * sca - 5 + scrx, -((Y_I + X51A * Math.Tan(alpha_wt1)) * sca) - 5 + scry, 10, 10)
                                        ' Stops at the first flank point that falls on the line of
                                        ' action, so the contact at the smallest matching radius
                                        ' is used.
                                        Exit For
                                    End If
                                End If
                            Next

                            Dim distPT_cent, RayonprimitifPignionArrete, RayonprimitifRoueArrete As Double
                            Dim hauteur_pas As Single

                            distPT_cent = Math.Sqrt((ptX1_ptcontP ^ 2) + (ptY1_ptcontP - Y_I) ^ 2)
                            RayonprimitifPignionArrete = Math.Sqrt((X_V ^ 2) + (Y_V - Y_I) ^ 2)
                            RayonprimitifRoueArrete = Math.Sqrt((X_W ^ 2) + (Y_W - Y_I) ^ 2)

                            'position du point de contact en entre axe primitif
                            'calcul des rayons roulant
                            If ptX1_ptcontP >= 0 Then
                                RoulementPin_ptcontP = IT1 - distPT_cent
                                RoulementRou_ptcontP = IT2 + distPT_cent
                                'check des zone de contact
                                If distPT_cent < RayonprimitifPignionArrete Then
                                    ' For epsilonA above 3, or a distance exactly on a boundary,
                                    ' nbr_dent_contact keeps its previous value. That value is 0
                                    ' on entry to this block.
                                    If epsilonA <= 2 Then nbr_dent_contact = 1
                                    If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 2
                                End If
                                If distPT_cent > RayonprimitifPignionArrete And distPT_cent < AI Then
                                    If epsilonA <= 2 Then nbr_dent_contact = 2
                                    If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 3
                                End If
                            End If

                            If ptX1_ptcontP < 0 Then
                                RoulementPin_ptcontP = IT1 + distPT_cent
                                RoulementRou_ptcontP = IT2 - distPT_cent
                                'check des zones de contact
                                If distPT_cent < RayonprimitifRoueArrete Then
                                    If epsilonA <= 2 Then nbr_dent_contact = 1
                                    If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 2
                                End If
                                If distPT_cent > RayonprimitifRoueArrete And distPT_cent < IB Then
                                    If epsilonA <= 2 Then nbr_dent_contact = 2
                                    If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 3
                                End If
                            End If

                            Dim forceTang_larg As Double
                            ' Tangential force per unit of face width, using the smaller face
                            ' width.
                            forceTang_larg = forceTang_1_2 / largdent_min

                            Dim sigma01, sigma02, hauteur As Double
                            sigma01 = ((1 - Cpoisson1 ^ 2) / (Math.PI * modElast1))
                            sigma02 = ((1 - Cpoisson2 ^ 2) / (Math.PI * modElast2))
                            ' Classical maximum Hertz pressure for two cylinders, with curvature
                            ' sum (ρ1+ρ2)/(ρ1·ρ2) = 1/ρ1 + 1/ρ2. The rolling radii serve as the
                            ' curvature radii, and the result is divided by the number of teeth in
                            ' contact.
                            hauteur = 1 / Math.PI * Math.Sqrt(forceTang_larg / (sigma01 + sigma02) * ((RoulementPin_ptcontP + RoulementRou_ptcontP) / (RoulementPin_ptcontP * RoulementRou_ptcontP))) / nbr_dent_contact
                            ' A local that hides the scry2 field set by the fillet-side display.
                            ' These bars therefore start at scr_base_X.
                            Dim scry2 As Single = scr_base_X

                            If ptX1_ptcontP <= X_A And ptX1_ptcontP >= -X_B Then
                                If Not ptX1_ptcontP = 0 Then
                                    'affichage du pas de la barre
                                    hauteur_pas = 300 / sigmaH0_NF_ISO

                                    'affichage de l'ordonnée de la rectangle soit de la pression Hertz
                                    lgW = hauteur * hauteur_pas
                                    If lgW >= 0 Then
                                        dessinBufferred.Graphics.FillRectangle(Brushes.Violet, scry2, 50, lgW, 10)
                                    End If
                                    If lgW < 0 Then
                                        dessinBufferred.Graphics.FillRectangle(Brushes.Violet, scry2 + lgW, 50, -lgW, 10)
                                    End If

                                    'affichage de l'ordonnée de la pression ISO6336
                                    'sigmaH0_NF_ISO est la pression ISO6336
                                    lgW = sigmaH0_NF_ISO * hauteur_pas
                                    If lgW >= 0 Then
                                        dessinBufferred.Graphics.FillRectangle(Brushes.GreenYellow, scry2, 70, lgW, 10)
                                    End If
                                    If lgW < 0 Then
                                        dessinBufferred.Graphics.FillRectangle(Brushes.GreenYellow, scry2 + lgW, 70, -lgW, 10)
                                    End If

                                    ' Rescales so the ISO pressure equals a third of the active
                                    ' length AI+IB in model units. Example: AI+IB 9 and 1200 give
                                    ' 0.0025, so 1200 becomes an offset of 3.
                                    hauteur_pas = (AI + IB) / (3 * sigmaH0_NF_ISO)

                                    ' The violet arrow leaves the contact point perpendicular to
                                    ' the line of action, as the sliding arrows do.
                                    ptX = ptX1_ptcontP + hauteur * hauteur_pas * Math.Sin(alpha_wt1)
                                    ptY = Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1) - hauteur * hauteur_pas * Math.Cos(alpha_wt1)

                                    dessinBufferred.Graphics.FillEllipse(Brushes.Violet, ptX * sca - 5 + scrx, -(ptY * sca) - 5 + scry, 10, 10)
                                    Dim Crayon As New Pen(Color.Violet, 3)
                                    Crayon.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
                                    dessinBufferred.Graphics.DrawLine(Crayon, ptX1_ptcontP * sca + scrx, -(Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1)) * sca + scry, ptX * sca + scrx, -ptY * sca + scry)
                                End If
                            End If

                            Dim Fonte As New Font("Arial", 6)
                            hauteur_pas = 300 / sigmaH0_NF_ISO
                            ' The tick step is the power of ten just below the ISO pressure.
                            ' Example: 350 gives a step of 100, so ticks fall at 0, 100, 200, 300
                            ' and 400.
                            If sigmaH0_NF_ISO >= 0 And sigmaH0_NF_ISO < 10 Then increment = 1
                            If sigmaH0_NF_ISO >= 10 And sigmaH0_NF_ISO < 100 Then increment = 10
                            If sigmaH0_NF_ISO >= 100 And sigmaH0_NF_ISO < 1000 Then increment = 100
                            If sigmaH0_NF_ISO >= 1000 And sigmaH0_NF_ISO < 10000 Then increment = 1000
                            If sigmaH0_NF_ISO >= 10000 And sigmaH0_NF_ISO < 100000 Then increment = 10000
                            If sigmaH0_NF_ISO >= 100000 Then increment = 1

                            ' Ticks run up to the ISO value plus 50 and share the 300-pixel scale
                            ' of the bars. With 350, the tick for 100 sits about 85.7 pixels from
                            ' the origin.
                            For i = 0 To sigmaH0_NF_ISO + 50 Step increment
                                dessinBufferred.Graphics.DrawLine(Pens.Black, CSng(i * hauteur_pas + scry2), CSng(45 + 5), CSng(i * hauteur_pas + scry2), CSng(50 + 30))
                                dessinBufferred.Graphics.DrawString(Format(i, "0"), Fonte, Brushes.Black, i * hauteur_pas + (scry2 - 4), 35)
                            Next

                            Dim Fonte2 As New Font("Arial", 7, FontStyle.Bold)
                            dessinBufferred.Graphics.DrawString(texte_objets(3284), Fonte2, Brushes.Black, 50, 5 + 10)

                            Dim Fonte3 As New Font("Arial", 7)
                            ' Fixed English labels placed 140 pixels left of the bar origin, level
                            ' with the two bars.
                            dessinBufferred.Graphics.DrawString("  Hertz pressure calculation", Fonte3, Brushes.Black, scry2 - 140, 45 + 5)
                            dessinBufferred.Graphics.DrawString("ISO6336 pressure calculation", Fonte3, Brushes.Black, scry2 - 140, 65 + 5)
                            increment = (IB + AI) / 100

                            ' Sweeps the active length from −IB to AI in 100 steps, using the same
                            ' rolling-radius and tooth-count rules as the single contact point.
                            For i = -IB To AI Step increment
                                If i >= 0 Then
                                    RoulementPin_ptcontP = IT1 - Math.Abs(i)
                                    RoulementRou_ptcontP = IT2 + Math.Abs(i)

                                    ' Here the signed distance i itself is compared with the I–V
                                    ' distance. No point is recomputed.
                                    If i < RayonprimitifPignionArrete Then
                                        If epsilonA <= 2 Then nbr_dent_contact = 1
                                        If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 2
                                    End If

                                    If i > RayonprimitifPignionArrete And i < AI Then
                                        If epsilonA <= 2 Then nbr_dent_contact = 2
                                        If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 3
                                    End If
                                End If
                                If i < 0 Then
                                    RoulementPin_ptcontP = IT1 + Math.Abs(i)
                                    RoulementRou_ptcontP = IT2 - Math.Abs(i)
                                    ' On the B side, the mirrored distance −i is compared with the
                                    ' I–W distance and with IB.
                                    If -i < RayonprimitifRoueArrete Then
                                        If epsilonA <= 2 Then nbr_dent_contact = 1
                                        If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 2
                                    End If
                                    If -i > RayonprimitifRoueArrete And -i < IB Then
                                        If epsilonA <= 2 Then nbr_dent_contact = 2
                                        If epsilonA > 2 And epsilonA <= 3 Then nbr_dent_contact = 3
                                    End If
                                End If

                                ' Pressure for each sweep position. It is converted to a
                                ' perpendicular offset with the same third-of-active-length scale.
                                hauteur = 1 / Math.PI * Math.Sqrt(forceTang_larg / (sigma01 + sigma02) * ((RoulementPin_ptcontP + RoulementRou_ptcontP) / (RoulementPin_ptcontP * RoulementRou_ptcontP))) / nbr_dent_contact
                                hauteur_pas = (AI + IB) / (3 * sigmaH0_NF_ISO)

                                ptX1_ptcontP = i * Math.Cos(alpha_wt1)
                                ptX = ptX1_ptcontP + hauteur * hauteur_pas * Math.Sin(alpha_wt1)
                                ptY = Y_I + ptX1_ptcontP * Math.Tan(alpha_wt1) - hauteur * hauteur_pas * Math.Cos(alpha_wt1)

                                ' Each curve sample is a 5-pixel violet dot, offset from the line
                                ' of action just like the single-point arrow tip.
                                dessinBufferred.Graphics.FillEllipse(Brushes.Violet, ptX * sca - 2 + scrx, -(ptY * sca) - 2 + scry, 5, 5)

                            Next

                        End If
                    End If
                End If

            End If
        End With
    End Sub
End Class
