' Draws every stage of a gear train in one pass, each stage's two mating elements side by side,
' with a colour per stage. The gear type of each stage comes from six temporary stage files. For
' each stage, a first Select loads one element's tooth data into shared fields and calls a tracing
' routine. A second Select then moves the drawing origin by the scaled centre distance, derives
' the mating element's angle from the first through the tooth ratio, and draws it. The running
' angle decal_rot and the origin scrx carry over from stage to stage, so each stage starts where
' the previous one ended.
Option Explicit On
Imports System.Math
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

    Private Sub tracage_train_complet()
        ' Holds the angle that enters a planetary stage. It is restored after element 1 is drawn
        ' and is reused by the satellite and ring formulas.
        Dim decal_rot_sav As Double

        ' ouverture des fichiers d'étage qui contiennent le type d'element (exter, inter, roue-vis, cremaillere, epicycloidal, couple conique) pour chaque étage
        F = FreeFile()
        ' All six stage files are read whatever the number of stages shown, so each one must
        ' exist. The single handle from FreeFile is reused because the file is closed on every
        ' pass.
        For i = 1 To 6
            FileFichier = My.Application.Info.DirectoryPath & "\" & "DOCS" & "\" & "etage" & i & "_" & NoLogicielOuvert & ".tmp"
            FileOpen(F, FileFichier, OpenMode.Input)


            'recuperation du type de l'erngrenage etage par etage
            Input(F, valeur) 'lecture des en-têtes avant de rentrer les données dans les texbox
            ' The first Input discards the header. This second read is the type key ("exter",
            ' "inter", "roue-vis", etc.) that both Selects below branch on.
            Input(F, valeur) ' introduction des valeurs
            type_engrenage_par_etage(i) = valeur

            FileClose(F) 'ferme le fichier
        Next i


        CouleurDprimitif = Color.Black

        ' Both tooth tip and root shapes are set to "vif" for every element traced by this method.
        FormeTete = "vif"
        FormePied = "vif"

        ' The origin starts at (largeur, hauteur). scrx then grows by aw(i)*sca at every stage and
        ' is never reset, so each stage's first element is drawn at the centre of the previous
        ' stage's mated element.
        scry = hauteur
        scrx = largeur
        sca = echelle_base3

        ' Keeps the unscaled input angle. It is written back at the end so a second call does not
        ' multiply by 10 again, and the planetary carrier with element 3 fixed uses it directly.
        decal_rot_base = decal_rot
        decal_rot = decal_rot * 10

        Dim s1, s2 As Single
        Dim j As Integer
        Dim Fontl As New Font("Arial", 10)
        Dim format As New StringFormat

        ' Only the stage count chosen on the main form is drawn, even though six types were
        ' loaded.
        For i As Integer = 1 To MDIdenture.NumUpDownNbEtage.Value

            ' The colour depends only on the stage index. The pitch circle stays black for all
            ' stages.
            Select Case i
                Case 1
                    CouleurDeveloppante = Color.Chocolate
                    CouleurDtete = Color.Chocolate
                    CouleurDpied = Color.Chocolate
                Case 2
                    CouleurDeveloppante = Color.Green
                    CouleurDtete = Color.Green
                    CouleurDpied = Color.Green
                Case 3
                    CouleurDeveloppante = Color.Olive
                    CouleurDtete = Color.Olive
                    CouleurDpied = Color.Olive
                Case 4
                    CouleurDeveloppante = Color.LightSeaGreen
                    CouleurDtete = Color.LightSeaGreen
                    CouleurDpied = Color.LightSeaGreen
                Case 5
                    CouleurDeveloppante = Color.Red
                    CouleurDtete = Color.Red
                    CouleurDpied = Color.Red
                Case 6
                    CouleurDeveloppante = Color.Blue
                    CouleurDtete = Color.Blue
                    CouleurDpied = Color.Blue
            End Select

            ' type d'engrenage (classique, roue-vis, cremaillere, conique)
            module_t = module_t_(i)
            alpha_n = alpha_n_(i)
            invalpha_t = invalpha_t_(i)
            ' The first Select draws the element sitting at the current origin. It leaves
            ' decal_rot as that element's angle, which the second Select converts through the
            ' tooth ratio.
            Select Case type_engrenage_par_etage(i)
                ' recherche du type d'engrenage
                Case "exter"
                    nbdent = nb_dent1(i)
                    deport = deport_1(i)
                    dtete = da1(i)
                    dpied = df1(i)
                    dprimitif = dp1(i)
                    dbase = db1(i)
                    ' A quarter turn (π/2) is subtracted before tracing. The matching +π/2 in the
                    ' mating formula cancels it.
                    decal_rot = decal_rot - 1.570796326794895

                    tracage_profil_denture()

                Case "inter"

                    ' element_moteur_ picks which body is drawn first at the current origin. Value
                    ' 1 draws body 1 here; value 2 draws the ring (body 2) here instead.
                    If element_moteur_(i) = 1 Then
                        nbdent = nb_dent1(i)
                        deport = deport_1(i)
                        dtete = da1(i)
                        dpied = df1(i)
                        dprimitif = dp1(i)
                        dbase = db1(i)
                        decal_rot = decal_rot + 1.570796326794895
                        tracage_profil_denture()
                    End If
                    If element_moteur_(i) = 2 Then
                        nbdent = nb_dent2(i)
                        deport = deport_2(i)
                        ' Tip and root diameters are passed swapped (df2 as dtete, da2 as dpied)
                        ' for the internally toothed body. The same swap is used at the ring
                        ' below.
                        dtete = df2(i)
                        dpied = da2(i)
                        dprimitif = dp2(i)
                        dbase = db2(i)
                        decal_rot = decal_rot - 1.570796326794895
                        tracage_profil_denture()
                    End If


                Case "roue-vis"
                    ' For a worm stage after the first, a red warning text is written at (100,10),
                    ' but the stage is still drawn.
                    If i > 1 Then
                        message = texte_objets(4920)
                        dessinBufferred.Graphics.DrawString(message, Fontl, System.Drawing.Brushes.Red, 100, 10, format)
                    End If

                    If element_moteur_(i) = 1 Then
                        nbdent = nb_dent1(i)
                        dtete = da1(i)
                        dpied = df1(i)
                        dprimitif = dp1(i)
                        st = st_1(i)
                        ' The worm's traced length is taken from the wheel's tip diameter da2.
                        LgTrace = da2(i)
                        tracage_profil_vis()
                    End If
                    If element_moteur_(i) = 2 Then
                        nbdent = nb_dent2(i)
                        deport = deport_2(i)
                        dtete = da2(i)
                        dpied = df2(i)
                        dprimitif = dp2(i)
                        dbase = db2(i)
                        decal_rot = decal_rot - 1.570796326794895
                        tracage_profil_denture()
                    End If


                Case "cremaillere"
                    ' A rack driver is drawn with one "tooth" and all diameters doubled. st_1 and
                    ' LgTrace set its pitch and length.
                    If element_moteur_(i) = 1 Then
                        nbdent = 1
                        dtete = da1(i) * 2
                        dpied = df1(i) * 2
                        dprimitif = dp1(i) * 2
                        st = st_1(i)
                        LgTrace = da2(i)
                        tracage_profil_cremaillere()
                    End If
                    If element_moteur_(i) = 2 Then
                        nbdent = nb_dent2(i)
                        deport = deport_2(i)
                        dtete = da2(i)
                        dpied = df2(i)
                        dprimitif = dp2(i)
                        dbase = db2(i)
                        decal_rot = decal_rot
                        tracage_profil_denture()
                    End If


                ' calcul engrenage epicycloidal
                Case "epicycloidal"
                    'tracage de la couronne (étoile) planet1
                    nbdent = nb_dent1(i)
                    deport = deport_1(i)
                    dtete = da1(i)
                    dpied = df1(i)
                    dprimitif = dp1(i)
                    dbase = db1(i)
                    element_fixe_epicycloidal = element_fixe_epi(i)

                    ' For a planetary stage, a fixed element 1 is drawn at angle 0. In every case
                    ' the incoming angle is saved first.
                    Select Case element_fixe_epicycloidal
                        Case 1
                            decal_rot_sav = decal_rot
                            decal_rot = 0
                        Case 2
                            decal_rot_sav = decal_rot
                        Case 3
                            decal_rot_sav = decal_rot
                    End Select


                    tracage_profil_denture()

                    ' The incoming angle is restored so the satellite and ring formulas below
                    ' start from it rather than from 0.
                    decal_rot = decal_rot_sav


                ' Bevel and crossed types only get a red message at (100,25). The second Select
                ' draws nothing for them.
                Case "conique", "gauche"
                    message = texte_objets(4930)
                    dessinBufferred.Graphics.DrawString(message, Fontl, System.Drawing.Brushes.Red, 100, 25, format)

            End Select

            ' The second Select draws the mating element after shifting scrx by the scaled centre
            ' distance aw(i).
            Select Case type_engrenage_par_etage(i)
                ' recherche du type d'engrenage
                Case "exter"
                    nbdent = nb_dent2(i)
                    deport = deport_2(i)
                    dtete = da2(i)
                    dpied = df2(i)
                    dprimitif = dp2(i)
                    dbase = db2(i)
                    scrx = scrx + aw(i) * sca
                    ' The angle is the first gear's angle times -z1/z2, plus a half pitch π/z2 so
                    ' the teeth interleave. Example: z1=20, z2=40, input 0.1 → first gear -1.4708;
                    ' second gear 0.0785+1.5708-0.7854+0.7354 = 1.5993.
                    decal_rot = (pi / nbdent) + 1.570796326794895 - (1.570796326794895 * (nb_dent1(i) / nb_dent2(i))) - decal_rot * (nb_dent1(i) / nb_dent2(i))
                    tracage_profil_denture()
                Case "inter"
                    If element_moteur_(i) = 1 Then
                        nbdent = nb_dent2(i)
                        deport = deport_2(i)
                        dtete = df2(i)
                        dpied = da2(i)
                        dprimitif = dp2(i)
                        dbase = db2(i)
                        scrx = scrx + aw(i) * sca
                        ' The sign is + here, not − as in the external case, so the internal pair
                        ' turns in the same direction. No half-pitch term is added.
                        decal_rot = (1.570796326794895) - (1.570796326794895 * (nb_dent1(i) / nb_dent2(i))) + decal_rot * (nb_dent1(i) / nb_dent2(i))
                        tracage_profil_denture()
                    End If
                    If element_moteur_(i) = 2 Then
                        nbdent = nb_dent1(i)
                        deport = deport_1(i)
                        dtete = da1(i)
                        dpied = df1(i)
                        dprimitif = dp1(i)
                        dbase = db1(i)
                        scrx = scrx + aw(i) * sca
                        ' With the ring drawn first, the ratio is inverted to z2/z1 and the
                        ' quarter-turn terms change sign.
                        decal_rot = -(1.570796326794895) + (1.570796326794895 * (nb_dent2(i) / nb_dent1(i))) + decal_rot * (nb_dent2(i) / nb_dent1(i))
                        tracage_profil_denture()
                    End If

                Case "roue-vis"
                    If element_moteur_(i) = 1 Then
                        nbdent = nb_dent2(i)
                        deport = deport_2(i)
                        dtete = da2(i)
                        dpied = df2(i)
                        dprimitif = dp2(i)
                        dbase = db2(i)
                        scrx = scrx + aw(i) * sca
                        ' The wheel's angle is the worm angle times -z1/z2 plus a quarter turn,
                        ' with no half-pitch offset.
                        decal_rot = (1.570796326794895) - decal_rot * (nb_dent1(i) / nb_dent2(i))
                        tracage_profil_denture()
                    End If
                    If element_moteur_(i) = 2 Then
                        nbdent = nb_dent1(i)
                        dtete = da1(i)
                        dpied = df1(i)
                        dprimitif = dp1(i)
                        st = st_1(i)
                        LgTrace = da2(i)
                        scrx = scrx + aw(i) * sca
                        decal_rot = decal_rot
                        tracage_profil_vis()
                    End If
                Case "cremaillere"
                    If element_moteur_(i) = 1 Then
                        nbdent = nb_dent2(i)
                        deport = deport_2(i)
                        dtete = da2(i)
                        dpied = df2(i)
                        dprimitif = dp2(i)
                        dbase = db2(i)
                        scrx = scrx + aw(i) * sca
                        ' The pinion meshing a rack driver turns by the rack angle divided by its
                        ' own tooth count z2.
                        decal_rot = (1.570796326794895) + -decal_rot * (1 / nb_dent2(i))
                        tracage_profil_denture()
                    End If
                    If element_moteur_(i) = 2 Then
                        nbdent = 1
                        ' A driven rack is drawn with negated, doubled diameters, and its angle is
                        ' shifted by a quarter turn.
                        dtete = -da1(i) * 2
                        dpied = -df1(i) * 2
                        dprimitif = -dp1(i) * 2
                        st = st_1(i)
                        LgTrace = da2(i)
                        scrx = scrx + aw(i) * sca
                        decal_rot = decal_rot + 1.570796326794895
                        tracage_profil_cremaillere()
                    End If
                Case "epicycloidal"
                    'tracage des satellites epicycloidal
                    nbdent = nb_dent2(i)
                    deport = deport_2(i)
                    dtete = da2(i)
                    dpied = df2(i)
                    dprimitif = dp2(i)
                    dbase = db2(i)
                    ' The satellites are drawn NbSatellites times around element 1's centre. scrx
                    ' and scry are restored after each one.
                    NbSatellites = Nb_Satellites(i)

                    ' Each branch on the fixed element first sets the carrier angle
                    ' decal_rot_porte_sat from the driving element, then sets each satellite's
                    ' spin.
                    Select Case element_fixe_epicycloidal
                        Case 1
                            If element_moteur_epi(i) = 2 Then decal_rot_porte_sat = -decal_rot ' element_fixe = 1 et element_moteur_ = 2, entré sur le porte satellite
                            ' With element 1 fixed and element 3 driving, the carrier angle is the
                            ' input times -(1 + z3/z1).
                            If element_moteur_epi(i) = 3 Then decal_rot_porte_sat = -decal_rot * (1 + nb_dent3(i) / nb_dent1(i)) ' element_fixe = 1 et element_moteur_ = 3, entré sur la couronne
                            ' The parity test n/2 - Int(n/2) is 0 only for an even satellite tooth
                            ' count, which adds a half pitch π/z2. Example: z2=17 gives 8.5-8=0.5,
                            ' so there is no offset.
                            For j = 1 To NbSatellites
                                ' rotation du sun et du porte satellite et couronne fixe
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) = 0 Then
                                    'pour une satellite  pair
                                    decal_rot = (-decal_rot_porte_sat * (nb_dent3(i) / nb_dent2(i) * (1 + nb_dent1(i) / nb_dent3(i)) + (1 - nb_dent3(i) / nb_dent2(i)))) - (6.28318530717958 * (j - 1)) * (nb_dent3(i) / nb_dent2(i) * (1 + nb_dent1(i) / nb_dent3(i)) + (1 - nb_dent3(i) / nb_dent2(i))) / NbSatellites + pi / nb_dent2(i)
                                End If
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) <> 0 Then
                                    'pour une satellite  impair

                                    decal_rot = (-decal_rot_porte_sat * (nb_dent3(i) / nb_dent2(i) * (1 + nb_dent1(i) / nb_dent3(i)) + (1 - nb_dent3(i) / nb_dent2(i)))) - (6.28318530717958 * (j - 1)) * (nb_dent3(i) / nb_dent2(i) * (1 + nb_dent1(i) / nb_dent3(i)) + (1 - nb_dent3(i) / nb_dent2(i))) / NbSatellites
                                End If
                                s1 = scrx
                                s2 = scry
                                ' Satellite j sits at distance aw(i)*sca, at angle 2π(j-1)/N plus
                                ' the carrier angle minus π/2. For N=3 the angles are -π/2, π/6
                                ' and 5π/6 before the carrier turns.
                                scrx = scrx + aw(i) * Cos(6.28318530717958 * (j - 1) / NbSatellites + decal_rot_porte_sat - 1.570796326794895) * sca
                                scry = scry + aw(i) * Sin(6.28318530717958 * (j - 1) / NbSatellites + decal_rot_porte_sat - 1.570796326794895) * sca

                                tracage_profil_denture()
                                ' The origin is restored so every satellite position is measured
                                ' from element 1's centre, and the ring below is drawn there too.
                                scrx = s1
                                scry = s2

                            Next
                        Case 2
                            decal_rot_porte_sat = 0
                            For j = 1 To NbSatellites
                                ' rotation du sun et du  porte satellite et couronne tourne
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) = 0 Then
                                    'pour une satellite  pair
                                    decal_rot = (-decal_rot_sav * (nb_dent1(i) / nb_dent2(i)) - (6.28318530717958 * (j - 1)) * (1 - nb_dent3(i) / nb_dent2(i)) / NbSatellites + pi / nb_dent2(i))
                                End If
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) <> 0 Then
                                    'pour une satellite  impair

                                    decal_rot = (-decal_rot_sav * (nb_dent1(i) / nb_dent2(i)) - (6.28318530717958 * (j - 1)) * (1 - nb_dent3(i) / nb_dent2(i)) / NbSatellites)
                                End If
                                s1 = scrx
                                s2 = scry

                                scrx = scrx + aw(i) * Cos(6.28318530717958 * (j - 1) / NbSatellites + decal_rot_porte_sat - 1.570796326794895) * sca
                                scry = scry + aw(i) * Sin(6.28318530717958 * (j - 1) / NbSatellites + decal_rot_porte_sat - 1.570796326794895) * sca

                                tracage_profil_denture()
                                scrx = s1
                                scry = s2
                                ' Each pass recomputes decal_rot from decal_rot_sav, so this sign
                                ' flip only affects the value left for the ring step.
                                decal_rot = -decal_rot

                            Next
                        Case 3
                            ' With element 3 fixed, a driving element 1 turns the carrier by the
                            ' input divided by (1 + z3/z1).
                            If element_moteur_epi(i) = 1 Then decal_rot_porte_sat = -decal_rot / (1 + nb_dent3(i) / nb_dent1(i))
                            If element_moteur_epi(i) = 2 Then decal_rot_porte_sat = -decal_rot

                            For j = 1 To NbSatellites
                                ' rotation du sun et du porte satellite et couronne fixe
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) = 0 Then
                                    'pour une satellite  pair
                                    decal_rot = (-decal_rot_porte_sat * (1 - nb_dent3(i) / nb_dent2(i)) - (6.28318530717958 * (j - 1)) * (1 - nb_dent3(i) / nb_dent2(i)) / NbSatellites + pi / nb_dent2(i))
                                End If
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) <> 0 Then
                                    'pour une satellite  impair

                                    decal_rot = (-decal_rot_porte_sat * (1 - nb_dent3(i) / nb_dent2(i)) - (6.28318530717958 * (j - 1)) * (1 - nb_dent3(i) / nb_dent2(i)) / NbSatellites)
                                End If
                                s1 = scrx
                                s2 = scry

                                scrx = scrx + aw(i) * Cos(6.28318530717958 * (j - 1) / NbSatellites + decal_rot_porte_sat - 1.570796326794895) * sca
                                scry = scry + aw(i) * Sin(6.28318530717958 * (j - 1) / NbSatellites + decal_rot_porte_sat - 1.570796326794895) * sca

                                tracage_profil_denture()
                                scrx = s1
                                scry = s2

                            Next
                    End Select

                    ' The ring (element 3) is drawn at element 1's centre, with tip and root
                    ' diameters swapped like the internal gear.
                    nbdent = nb_dent3(i)
                    deport = deport_3(i)
                    dtete = df3(i)
                    dpied = da3(i)
                    dprimitif = dp3(i)
                    dbase = db3(i)
                    Select Case element_fixe_epicycloidal
                        Case 1
                            If element_moteur_epi(i) = 2 Then
                                decal_rot_porte_sat = -decal_rot_sav
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) = 0 Then decal_rot = -decal_rot_porte_sat / (1 + nb_dent1(i) / nb_dent3(i)) + pi / nb_dent3(i)
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) <> 0 Then decal_rot = -decal_rot_porte_sat / (1 + nb_dent1(i) / nb_dent3(i))
                            End If
                            ' With element 1 fixed and element 3 driving, the ring simply takes
                            ' the negated current angle.
                            If element_moteur_epi(i) = 3 Then decal_rot = -decal_rot
                        Case 2
                            decal_rot_porte_sat = 0
                            If element_moteur_epi(i) = 1 Or element_moteur_epi(i) = 3 Then
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) = 0 Then decal_rot = -decal_rot_sav * (nb_dent1(i) / nb_dent3(i)) + pi / nb_dent3(i)
                                If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) <> 0 Then decal_rot = -decal_rot_sav * (nb_dent1(i) / nb_dent3(i))
                            End If

                        Case 3
                            ' Here the carrier uses the unscaled decal_rot_base. The fixed ring is
                            ' drawn at 0 or a half pitch, depending on satellite parity.
                            decal_rot_porte_sat = (-decal_rot_base / (1 + nb_dent3(i) / nb_dent1(i)))
                            If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) = 0 Then decal_rot = pi / nb_dent3(i)
                            If (nb_dent2(i) / 2 - Int(nb_dent2(i) / 2)) <> 0 Then decal_rot = 0
                    End Select


                    tracage_profil_denture()
                    ' The stage's incoming angle is put back, so the next stage's first element
                    ' starts from it.
                    decal_rot = decal_rot_sav

                Case "conique", "gauche"

            End Select

        Next i


        ' Restores the caller's unscaled angle, undoing the ×10 and all per-stage changes.
        decal_rot = decal_rot_base

        ' Font and StringFormat are created per call and released here.
        Fontl.Dispose()
        format.Dispose()

    End Sub
End Class
