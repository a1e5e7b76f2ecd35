' Draws measuring overlays on the gear sketch: a pin for the rack or tool, a pin with span marks
' for measuring over pins and over k teeth, and the generation view. Each routine first refreshes
' shared state (retracage_dessin, calcul_engrenage or the data_element routines) and then plots
' into dessinBufferred. Model points map to the screen as x*sca+scrx and -y*sca+scry, so y grows
' upward. The sketch name in nom_epure selects which gear element and which frm_controle fields
' are used. Only the rack pin handler calls Render itself.
Imports System.Math
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticks CheckBox31 and redraws the whole sketch before adding the pin, so the red disc sits on
    ''' a fresh drawing.
    ''' </summary>
    Private Sub tracage_pige_cremaillere(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        CheckBox31.CheckState = CheckState.Checked
        retracage_dessin(Nothing, New System.EventArgs())
        ' The pin sits half an axial tool pitch off the axis, e.g. pasAxial_outil 6.2832 gives DX
        ' 3.1416; with rpied 10, cote_pige_outil 12 and dpige_outil 4, DY is 10-12+2 = 0.
        DX = pasAxial_outil / 2
        DY = rpied - cote_pige_outil + dpige_outil / 2
        ' FillEllipse wants the top-left corner, so x loses the radius and y gains it before the y
        ' flip.
        dessinBufferred.Graphics.FillEllipse(Brushes.Red, CSng((DX - dpige_outil / 2) * sca) + scrx, (-(DY + dpige_outil / 2) * sca) + scry, dpige_outil * sca, dpige_outil * sca)

        dessinBufferred.Render()
    End Sub

    ''' <summary>
    ''' Redraws the chosen element's profile, reads the pin and span values for that element, then
    ''' draws the pin circle and, for gear elements, the two span marks.
    ''' </summary>
    Public Sub tracage_cote_pige()

        calcul_engrenage()

        Select Case nom_epure.Text

            Case texte_objets(5210), texte_objets(5240), texte_objets(5250) ' DE ou module ou DF

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        data_element1()
                        tracage_profil_denture()
                    Case "roue-vis"
                        data_element1_vsf()
                        tracage_profil_vis()
                    Case "cremaillere"
                        data_element1_crem()
                        tracage_profil_cremaillere()
                End Select

                ' F_ContValNum turns the text of each frm_controle field into a number: pin
                ' diameter, span width and tooth count k.
                Dpige_p = F_ContValNum(frm_controle.aff_dpigep1.Text, frm_controle.aff_dpigep1)
                wkt_p = F_ContValNum(frm_controle.aff_wkt1.Text, frm_controle.aff_wkt1)
                k_p = F_ContValNum(frm_controle.aff_nbkp1.Text, frm_controle.aff_nbkp1)
                L1 = L1_1

            Case texte_objets(5220) ' flanc de profil droit

                data_element2()
                tracage_profil_denture()
                Dpige_p = F_ContValNum(frm_controle.aff_dpigep2.Text, frm_controle.aff_dpigep2)
                wkt_p = F_ContValNum(frm_controle.aff_wkt2.Text, frm_controle.aff_wkt2)
                k_p = F_ContValNum(frm_controle.aff_nbkp2.Text, frm_controle.aff_nbkp2)
                L1 = L1_2

            Case texte_objets(5230) ' flanc de profil gauche

                data_element3()
                tracage_profil_denture()
                Dpige_p = F_ContValNum(frm_controle.aff_dpigep3.Text, frm_controle.aff_dpigep3)
                wkt_p = F_ContValNum(frm_controle.aff_wkt3.Text, frm_controle.aff_wkt3)
                k_p = F_ContValNum(frm_controle.aff_nbkp3.Text, frm_controle.aff_nbkp3)
                L1 = L1_3

        End Select

        ' The extra rotation is cleared, so only decal_rot turns the pin and the span marks.
        decal_rot1 = 0

        ' L'axe de la cote de pige passe par le bas de la dent en cas de flanc de profil à droite ou à gauche
        ' L'axe de la cote de pige passe par le milieu de l'entre dent

        Select Case type_engrenage

            Case "exter", "gauche"

                ' Polar angle measured from the vertical axis; with nbdent 20, decal_rot 0 and L1
                ' 30, the angle is 0.157 rad, so DX is about 4.69 and DY about 29.63.
                DX = CDbl(L1 * Sin((PI / nbdent) - decal_rot - decal_rot1))
                DY = CDbl(L1 * Cos((PI / nbdent) - decal_rot - decal_rot1))

            Case "inter"

                Select Case nom_epure.Text

                    Case texte_objets(5210)

                        DX = CDbl(L1 * Sin((PI / nbdent) - decal_rot - decal_rot1))
                        DY = CDbl(L1 * Cos((PI / nbdent) - decal_rot - decal_rot1))

                    Case texte_objets(5220)

                        ' No half-pitch term here, so the pin sits on the axis turned only by
                        ' decal_rot.
                        DX = CDbl(L1 * Sin(-decal_rot - decal_rot1))
                        DY = CDbl(L1 * Cos(-decal_rot - decal_rot1))


                End Select

            Case "epicycloidal"

                Select Case nom_epure.Text

                    Case texte_objets(5210), texte_objets(5220)

                        DX = CDbl(L1 * Sin((PI / nbdent) - decal_rot - decal_rot1))
                        DY = CDbl(L1 * Cos((PI / nbdent) - decal_rot - decal_rot1))

                    Case texte_objets(5230)

                        DX = CDbl(L1 * Sin(-decal_rot - decal_rot1))
                        DY = CDbl(L1 * Cos(-decal_rot - decal_rot1))


                End Select

            Case "cremaillere", "roue-vis"

                Select Case nom_epure.Text

                    Case texte_objets(5240), texte_objets(5250)

                        pasAxial = module_t * Pi
                        ' Turns the rotation into a linear shift, with one pitch per 2*PI/nbdent;
                        ' with nbdent 20 and decal_rot 0.314, DX is -pasAxial.
                        DX = CDbl(-decal_rot * pasAxial * nbdent / (2 * Pi))
                        ' On the rack or worm the pin centre lies at depth L1 below the reference
                        ' line.
                        DY = CDbl(-L1)

                    Case texte_objets(5220)
                        DX = CDbl(L1 * Sin((PI / nbdent) - decal_rot - decal_rot1))
                        DY = CDbl(L1 * Cos((PI / nbdent) - decal_rot - decal_rot1))
                End Select

        End Select

        ' Outline of the pin of diameter Dpige_p, centred on DX, DY and cornered as in the rack
        ' pin handler.
        dessinBufferred.Graphics.DrawEllipse(Pens.Fuchsia, ((DX - Dpige_p / 2) * sca) + scrx, (-(DY + Dpige_p / 2) * sca) + scry, (Dpige_p * sca), (Dpige_p * sca))

        ' cote dessus des épaisseurs sur les dents
        Dim rayon1, rayon2, rayon3, rayon4 As Single
        Select Case nom_epure.Text

            Case texte_objets(5210), texte_objets(5220), texte_objets(5230)

                ' Parity test on k_p: 4 gives 2-2=0 (even branch), 3 gives 1.5-1=0.5 (odd branch).
                If (k_p / 2) - Int(k_p / 2) = 0 Then

                    ' Each mark starts wkt_p/2 from the centre along angle a and runs dtete/2
                    ' along the perpendicular (-sin a, cos a); even k adds PI/nbdent, half a tooth
                    ' pitch, to a.
                    rayon1 = CSng(wkt_p / 2 * Cos(decal_rot + decal_rot1 + PI / nbdent))
                    rayon2 = CSng(wkt_p / 2 * Sin(decal_rot + decal_rot1 + PI / nbdent))
                    rayon3 = CSng(rayon1 - dtete / 2 * Sin(decal_rot + decal_rot1 + PI / nbdent))
                    rayon4 = CSng(rayon2 + dtete / 2 * Cos(decal_rot + decal_rot1 + PI / nbdent))
                    dessinBufferred.Graphics.DrawLine(Pens.Fuchsia, rayon1 * sca + scrx, -rayon2 * sca + scry, rayon3 * sca + scrx, -rayon4 * sca + scry)

                    rayon1 = CSng(wkt_p / 2 * Cos(decal_rot + decal_rot1 + PI / nbdent))
                    rayon2 = CSng(-(wkt_p / 2) * Sin(decal_rot + decal_rot1 + PI / nbdent))
                    rayon3 = CSng(rayon1 + dtete / 2 * Sin(decal_rot + decal_rot1 + PI / nbdent))
                    rayon4 = CSng(rayon2 + dtete / 2 * Cos(decal_rot + decal_rot1 + PI / nbdent))

                    ' Mirrored start point (-wkt_p/2·cos a, -wkt_p/2·sin a) with the same
                    ' perpendicular run, giving a mark parallel to the first and wkt_p away from
                    ' it.
                    dessinBufferred.Graphics.DrawLine(Pens.Fuchsia, -rayon1 * sca + scrx, -rayon2 * sca + scry, -rayon3 * sca + scrx, -rayon4 * sca + scry)

                End If

                If (k_p / 2) - Int(k_p / 2) <> 0 Then

                    ' For odd k_p the same pair of marks is drawn about angle decal_rot with no
                    ' half-pitch term.
                    rayon1 = CSng(wkt_p / 2 * Cos(decal_rot + decal_rot1))
                    rayon2 = CSng(wkt_p / 2 * Sin(decal_rot + decal_rot1))
                    rayon3 = CSng(rayon1 - dtete / 2 * Sin(decal_rot + decal_rot1))
                    rayon4 = CSng(rayon2 + dtete / 2 * Cos(decal_rot + decal_rot1))
                    dessinBufferred.Graphics.DrawLine(Pens.Fuchsia, rayon1 * sca + scrx, -rayon2 * sca + scry, rayon3 * sca + scrx, -rayon4 * sca + scry)

                    rayon1 = CSng(wkt_p / 2 * Cos(decal_rot + decal_rot1))
                    rayon2 = CSng(-(wkt_p / 2) * Sin(decal_rot + decal_rot1))
                    rayon3 = CSng(rayon1 + dtete / 2 * Sin(decal_rot + decal_rot1))
                    rayon4 = CSng(rayon2 + dtete / 2 * Cos(decal_rot + decal_rot1))
                    dessinBufferred.Graphics.DrawLine(Pens.Fuchsia, -rayon1 * sca + scrx, -rayon2 * sca + scry, -rayon3 * sca + scrx, -rayon4 * sca + scry)

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Sets the generation height from the scroll bar for the chosen element, runs the outer or
    ''' inner generation drawing, then draws the tooth profile turned half a pitch.
    ''' </summary>
    Public Sub tracage_generation()


        delta_jeu_angle = 0

        Select Case nom_epure.Text

            Case texte_objets(5310)

                ' With ISO53 checked the tool tip radius is forced to rf1 and locked; otherwise
                ' the user may edit it.
                If frm1_pignon.aff_ISO53.Checked = True Then
                    rayon_sommet_outil.Text = rf1
                    rayon_sommet_outil.Enabled = False

                Else
                    rayon_sommet_outil.Enabled = True
                End If

                data_element1_generation()
                ' rappel la position de hauteur selon l'axe vertical à partir de la position de référence
                hauteur_base = CSng(scr_base_Y + (module_t * nbdent / 2) * echelle - (dprimitif / 2) * echelle)
                ' hauteur_base shifts by the gap between m·z/2 and the pitch radius: module 2, 20
                ' teeth, dprimitif 41 gives -0.5·echelle; the scroll bar adds tenths of its value.
                hauteur = CSng(hauteur_base + VScroll1.Value / 10)
                tracage_generation_exter()
                ' Reloads the normal element data after the generation data used by the drawing.
                data_element1()

            Case texte_objets(5320)

                If frm2_roue.aff_ISO53.Checked = True Then
                    rayon_sommet_outil.Text = rf2
                    rayon_sommet_outil.Enabled = False

                Else
                    rayon_sommet_outil.Enabled = True
                End If

                data_element2_generation()

                Select Case type_engrenage
                    Case "exter", "gauche", "cremaillere", "roue-vis", "epicycloidal"
                        hauteur_base = CSng(scr_base_Y + (module_t * nbdent / 2) * echelle - (dprimitif / 2) * echelle)
                        ' rappel la position de hauteur selon l'axe vertical à partir de la position de référence
                        hauteur = CSng(hauteur_base + VScroll1.Value / 10)
                        tracage_generation_exter()

                    Case "inter"
                        ' Inner generation is reached without setting hauteur here; the conical
                        ' case draws nothing.
                        tracage_generation_inter()

                    Case "conique"


                End Select
                data_element2()

            Case texte_objets(5330)

                data_element3_generation()
                tracage_generation_inter()
                data_element3()

        End Select
        ' Height is reset without the pitch diameter term before the final profile is drawn.
        hauteur_base = CSng(scr_base_Y + (module_t * nbdent / 2) * echelle)
        ' rappel la position de hauteur selon l'axe vertical à partir de la position de référence
        hauteur = CSng(hauteur_base + VScroll1.Value / 10)

        ' The profile is drawn turned half a tooth pitch, PI/nbdent, e.g. 0.157 rad for 20 teeth.
        decal_rot = Math.PI / nbdent
        tracage_profil_denture()
        ' Restores the base rotation so later drawings are not shifted by that half pitch.
        decal_rot = decal_rot_base

    End Sub

End Class
