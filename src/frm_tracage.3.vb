#Region "Imports"

Imports System.Math

#End Region

Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' mise à jour de la page routine de tracé
    ''' </summary>

    Public Sub affichage_elements()
        Dim tc As String

        'pignon
        RadioButton41.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        RadioButton42.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        RadioButton43.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        PictureBox11.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
        PictureBox12.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
        PictureBox13.Image = MDIdenture.ToolStripButtonAccueilCouronne.Image

        'roue
        PictureBox21.Image = MDIdenture.ToolStripButtonAccueilPignon.Image
        PictureBox22.Image = MDIdenture.ToolStripButtonAccueilRoue.Image
        PictureBox23.Image = MDIdenture.ToolStripButtonAccueilCouronne.Image

        'affiche ou non les formes de denture en fonction du type
        Select Case type_engrenage
            ' Only the epicyclic type shows the third member (couronne) and its panels.
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"
                RadioButton43.Visible = False
                Panel31.Visible = False
                Panel41.Visible = False
                Panel20.Visible = False

            Case "epicycloidal"
                RadioButton43.Visible = True
                Panel31.Visible = True
                Panel41.Visible = True

                Select Case nom_epure.Text
                    ' Panel20 appears only for the pinion (5610) and rack (5640) sheets. Option 03
                    ' is disabled on the rack sheet.
                    Case texte_objets(5610) 'pignon échanceré
                        Panel20.Visible = True
                        RadioButton03.Enabled = True
                    Case texte_objets(5640) 'crémaillère
                        Panel20.Visible = True
                        RadioButton03.Enabled = False
                    Case Else
                        Panel20.Visible = False
                End Select
        End Select

        ' affiche ou non fonctions de tracé en fonction du type de denture
        Select Case nom_epure.Text

            ' Sheets are identified by their displayed text from texte_objets. A match therefore
            ' depends on that table's wording.
            Case texte_objets(5610), texte_objets(5620), texte_objets(5630) 'pignon échanceré
                Select Case type_engrenage

                    ' The external gear differs from the list below only by enabling the active
                    ' segment and the line of action.
                    Case "exter"
                        CheckBox13.Enabled = True 'circ_base
                        CheckBox14.Enabled = True 'circ_primitif
                        CheckBox16.Enabled = True 'droite_face
                        CheckBox15.Enabled = True 'circ_pied
                        CheckBox17.Enabled = True 'droite_pied
                        CheckBox18.Enabled = True 'chanfrein_tete
                        CheckBox19.Enabled = True 'chanfrein_pied
                        CheckBox21.Enabled = True 'segment_actif
                        CheckBox22.Enabled = True 'ligne_action
                        CheckBox23.Enabled = True 'ligne_centre
                        CheckBox24.Enabled = True 'cinematique
                        CheckBox25.Enabled = False 'tracer_cerc_ref
                        CheckBox26.Enabled = True 'axe_trace
                        CheckBox27.Enabled = False 'ligne_montage
                        CheckBox28.Enabled = False 'tracer_norme_vilebrequin
                        RadioButton21.Enabled = True 'RadioButton3
                        RadioButton22.Enabled = True 'RadioButton4
                    ' For a type in neither list, the boxes keep their previous enabled state.
                    Case "inter", "gauche", "roue-vis", "cremaillere", "conique", "epicycloidal"
                        CheckBox13.Enabled = True 'circ_base
                        CheckBox14.Enabled = True 'circ_primitif
                        CheckBox16.Enabled = True 'droite_face
                        CheckBox15.Enabled = True 'circ_pied
                        CheckBox17.Enabled = True 'droite_pied
                        CheckBox18.Enabled = True 'chanfrein_tete
                        CheckBox19.Enabled = True 'chanfrein_pied
                        CheckBox21.Enabled = False 'segment_actif
                        CheckBox22.Enabled = False 'ligne_action
                        CheckBox23.Enabled = True 'ligne_centre
                        CheckBox24.Enabled = True 'cinematique
                        CheckBox25.Enabled = False 'tracer_cerc_ref
                        CheckBox26.Enabled = True 'axe_trace
                        CheckBox27.Enabled = False 'ligne_montage
                        CheckBox28.Enabled = False 'tracer_norme_vilebrequin
                        RadioButton21.Enabled = True 'RadioButton3
                        RadioButton22.Enabled = True 'RadioButton4
                End Select
            Case texte_objets(5650) ' fraise module
                ' Only these two boxes are cleared. The other disabled boxes keep their checked
                ' state.
                CheckBox13.CheckState = CheckState.Unchecked 'circ_base
                CheckBox14.CheckState = CheckState.Unchecked 'circ_primitif
                CheckBox13.Enabled = False 'circ_base
                CheckBox14.Enabled = False 'circ_primitif
                CheckBox15.Enabled = False 'circ_pied
                CheckBox16.Enabled = False 'droite_face
                CheckBox17.Enabled = False 'droite_pied
                CheckBox18.Enabled = False 'chanfrein_tete
                CheckBox19.Enabled = False 'chanfrein_pied
                CheckBox21.Enabled = False 'segment_actif
                CheckBox22.Enabled = False 'ligne_action
                CheckBox23.Enabled = False 'ligne_centre
                CheckBox24.Enabled = True 'cinematique
                CheckBox25.Enabled = False 'tracer_cerc_ref
                CheckBox26.Enabled = False 'axe_trace
                CheckBox27.Enabled = False 'ligne_montage
                CheckBox28.Enabled = False 'tracer_norme_vilebrequin
                RadioButton21.Enabled = False 'RadioButton3
                RadioButton22.Enabled = False 'RadioButton4

            Case Else 'cylindrique, conique, roue-vis,...
                CheckBox13.Enabled = True 'circ_base
                CheckBox14.Enabled = True 'circ_primitif
                CheckBox15.Enabled = True 'circ_pied
                CheckBox16.Enabled = False 'droite_face
                CheckBox17.Enabled = False 'droite_pied
                CheckBox18.Enabled = False 'chanfrein_tete
                CheckBox19.Enabled = False 'chanfrein_pied
                CheckBox21.Enabled = False 'segment_actif
                CheckBox22.Enabled = False 'ligne_action
                CheckBox23.Enabled = False 'ligne_centre
                CheckBox24.Enabled = True 'cinematique
                CheckBox25.Enabled = True 'tracer_cerc_ref
                CheckBox26.Enabled = True 'axe_trace
                CheckBox27.Enabled = False 'ligne_montage
                CheckBox28.Enabled = False 'tracer_norme_vilebrequin
                ' The mounting line and crankshaft standard are cleared and disabled here. They
                ' are re-enabled only for the engraver sheet of a gear with a trochoid root.
                CheckBox27.CheckState = CheckState.Unchecked 'ligne_montage
                CheckBox28.CheckState = CheckState.Unchecked 'tracer_norme_vilebrequin
                Select Case nom_epure.Text
                    ' Sheet 5010 reads FormePied1 and sheet 5020 reads FormePied2.
                    Case texte_objets(5010) 'graveur
                        Select Case FormePied1
                            Case "trocoide"
                                CheckBox27.Enabled = True 'ligne_montage
                                CheckBox28.Enabled = True 'tracer_norme_vilebrequin

                        End Select
                    Case texte_objets(5020) 'graveur
                        Select Case FormePied2
                            Case "trocoide"
                                CheckBox27.Enabled = True 'ligne_montage
                                CheckBox28.Enabled = True 'tracer_norme_vilebrequin

                        End Select
                End Select
                RadioButton21.Enabled = False 'RadioButton3
                RadioButton22.Enabled = False 'RadioButton4
        End Select

        'affichage overture ou pas du combo des numéros de dents à tracer
        tc = index_export
        ' Any other value leaves both combos and labels as they were.
        Select Case tc
            Case "cercles"
                affichage_texte_1830.Enabled = True
                affichage_texte_1831.Enabled = False
                Me.Combo_cercles.Enabled = True
                Me.Combo_points.Enabled = False
            Case "points"
                affichage_texte_1830.Enabled = False
                affichage_texte_1831.Enabled = True
                Me.Combo_cercles.Enabled = False
                Me.Combo_points.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Every repaint of the picture re-runs the whole drawing routine.
    ''' </summary>
    Private Sub image_dent_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles image_dent.Paint

        'relance la routine de tracé
        retracage_dessin(Nothing, New System.EventArgs)

    End Sub

#Region "Déplacement Orthonormés"

    Public Sub Tracage_Reinitialisation(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click

        ' A module of 0 is replaced by 1 so the scale divisions below never divide by zero.
        If module_t = 0 Then module_t = 1

        'calcul de l'échelle du dessin
        If nom_epure.Text <> texte_objets(5650) Then 'crémaillière

            Select Case type_engrenage
                Case "exter", "inter", "cremaillere", "roue-vis", "gauche", "conique"
                    ' --------------------> échelle = échelle initiale divisée par module
                    echelle = CType(F_ContValNum(echelle_initiale.Text, echelle_initiale) / module_t, Single)
                    '------------------------------------------------------- b) détermination du point central ------------------------------------------------
                Case "epicycloidal" 'engrenage epicycloidal
                    If RadioButton01.Checked = True Then echelle = CType(F_ContValNum(echelle_initiale.Text, echelle_initiale) / module_t, Single) 'on garde l'échelle du dessin initiale
                    If RadioButton02.Checked Then echelle = CType(F_ContValNum(echelle_initiale.Text, echelle_initiale) / module_t, Single) 'on garde l'échelle du dessin initiale
                    ' This fits the rack to the sheet. With a height of 680 and dpied3 = 196: 680
                    ' / 3.4 / (196 + 4) = 1.
                    If RadioButton03.Checked Then echelle = CType(image_dent.Height / correcteur_graphique / (dpied3 + 4), Single)  'on ajuste à la feuille
            End Select

            'coordonnées du point origine (en pixels de l'écran), là ou j'affiche le point central du pignon
            scr_base_X = image_dent.Width / correcteur_graphique / 2
            scr_base_Y = image_dent.Height / correcteur_graphique / 2


        Else ' Fraise module mais idem autres types 

            '------------------------------------------------------- a) détermination de l'échelle du dessin ------------------------------------------------
            Dim dmax As Double = 0

            Select Case type_engrenage
                Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "conique"
                    ' With zero stages the loop does not run and dmax stays 0, so the scale
                    ' depends on the 25 margin alone.
                    For i = 1 To MDIdenture.NumUpDownNbEtage.Value
                        If da2(i) > dmax Then dmax = da2(i)
                    Next

                    ' 25 is added as a margin to the largest tip diameter. A height of 340 with
                    ' dmax = 75 gives 100 / 100 = 1.
                    echelle = CType((image_dent.Height / correcteur_graphique) / (dmax + 25), Single)

                    ' This puts the driver's tip circle 25 px from the left edge. With da = 50 and
                    ' echelle = 1: 25 × 3.4 + 25 = 110. If element_moteur_(1) is neither 1 nor 2,
                    ' scr_base_X keeps its previous value.
                    If element_moteur_(1) = 1 Then scr_base_X = da1(1) / 2 * echelle * correcteur_graphique + 25
                    If element_moteur_(1) = 2 Then scr_base_X = da2(1) / 2 * echelle * correcteur_graphique + 25
                    scr_base_Y = image_dent.Height / 2

                Case "epicycloidal"
                    For i = 1 To MDIdenture.NumUpDownNbEtage.Value
                        If da3(i) > dmax Then dmax = da3(i)
                    Next

                    echelle = CType((image_dent.Height / correcteur_graphique) / (dmax + 25), Single)

                    ' The horizontal centre depends on the type of the first stage only.
                    Select Case type_engrenage_par_etage(1)
                        Case "exter", "inter", "cremaillere", "roue-vis", "gauche", "conique"
                            scr_base_X = da1(1) / 2 * echelle * correcteur_graphique + 25
                        Case "epicycloidal"
                            scr_base_X = dmax / 2 * echelle * correcteur_graphique + 50
                    End Select

                    scr_base_Y = image_dent.Height / 2

            End Select
        End If


        ' Coordonnées du point central courant que je donne à la juste valeur du point origine
        largeur = scr_base_X
        hauteur = scr_base_Y
        ' The rotation offset is cleared together with the view centre.
        decal_rot = 0

        HScroll1.Value = 0
        VScroll1.Value = 0
        ' Setting Value outside Minimum..Maximum throws, so the slider is updated only when
        ' echelle lies strictly inside the range. CInt rounds, so 12.5 gives 12.
        If echelle < TrackBar1.Maximum And echelle > TrackBar1.Minimum Then TrackBar1.Value = CInt(echelle)
        ' A programmatic change does not raise Scroll, so no rotation step is triggered here.
        TrackBar2.Value = 0 'trackbar de rotation utilisée comme decal_rot
        delta_rot = 0

        retracage_dessin(Nothing, New System.EventArgs)

    End Sub
#End Region

#Region "Zoom"

    Private Sub Tracage_Zoom(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles TrackBar1.Scroll
        'cette fonction permet d'effectuer l'échelle en utilisant l'affichage à la souris
        echelle = TrackBar1.Value

        retracage_dessin(Nothing, New System.EventArgs)
    End Sub
    Private Sub Tracage_Zoom_Valeur(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles combo_echelle.TextChanged
        'cette fonction permet d'effectuer l'échelle en utilisant l'affichage à la souris
        echelle = CType(F_ContValNum(combo_echelle.Text, combo_echelle), Single)

        retracage_dessin(Nothing, New System.EventArgs)
    End Sub

    Private Sub Tracage_Zoom_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles image_dent.MouseWheel

        ' Both MouseWheel handlers are attached to image_dent. The cursor picks which one acts:
        ' SizeAll zooms and SizeWE rotates.
        If image_dent.Cursor <> System.Windows.Forms.Cursors.SizeAll Then Exit Sub

        If My.Computer.Mouse.WheelExists Then ' si la souris est munie d'une molette

            ' e.Delta is ±120 per notch. With 3 scroll lines, one notch up gives 360, and 360 /
            ' 120 adds 3 to echelle.
            Dim lines As Integer = e.Delta * SystemInformation.MouseWheelScrollLines

            echelle += lines / 120

            retracage_dessin(Nothing, New System.EventArgs)

        Else ' messagbox pour les abrutis qui n'ont pas de bouche sur leur souris
            MsgBox("Mouse has no scroll wheel.")
        End If

    End Sub
#End Region

#Region "Rotations"

    Private Sub Tracage_Rotate(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles TrackBar2.Scroll

        ' The increment is typed in degrees and stored in radians. For example, 5 gives 0.0873.
        incr_base_angle = CType(F_ContValNum(increment_base_angle.Text, increment_base_angle), Single)
        incr_base_angle = CType(incr_base_angle * PI / 180, Single)

        'mise à jour variable de rotation
        Select Case type_engrenage

            Case "exter", "gauche", "conique" 'rotation sens trigonométrique
                ' The direction comes only from comparing the slider with its previous value
                ' (delta_rot). Each Scroll event adds one increment, however far the slider moved.
                If TrackBar2.Value > delta_rot Then decal_rot = decal_rot + incr_base_angle
                If TrackBar2.Value < delta_rot Then decal_rot = decal_rot - incr_base_angle

            Case "inter" 'rotation sens horaire
                If TrackBar2.Value > delta_rot Then decal_rot = decal_rot - incr_base_angle
                If TrackBar2.Value < delta_rot Then decal_rot = decal_rot + incr_base_angle

            Case "cremaillere", "roue-vis" 'rotation sens horaire
                ' Rack and worm steps are ten times the increment. The same applies to the
                ' epicyclic rack option below.
                If TrackBar2.Value > delta_rot Then decal_rot = decal_rot - incr_base_angle * 10
                If TrackBar2.Value < delta_rot Then decal_rot = decal_rot + incr_base_angle * 10

            Case "epicycloidal"

                If RadioButton01.Checked Then 'rotation sens horaire
                    ' For the epicyclic case, options 01 and 02 both add the increment when the
                    ' slider rises. Only the rack option scales it by 10.
                    If TrackBar2.Value > delta_rot Then decal_rot = decal_rot + incr_base_angle 'decal_rot est en radians
                    If TrackBar2.Value < delta_rot Then decal_rot = decal_rot - incr_base_angle
                End If

                If RadioButton02.Checked Then 'rotation sens trigonométrique
                    If TrackBar2.Value > delta_rot Then decal_rot = decal_rot + incr_base_angle 'decal_rot est en radians
                    If TrackBar2.Value < delta_rot Then decal_rot = decal_rot - incr_base_angle
                End If

                If RadioButton03.Checked Then 'rotation sens horaire pour la crémaillère
                    If TrackBar2.Value > delta_rot Then decal_rot = decal_rot + incr_base_angle * 10 'decal_rot est en radians
                    If TrackBar2.Value < delta_rot Then decal_rot = decal_rot - incr_base_angle * 10
                End If

        End Select


        'effet de seuil
        If TrackBar2.Value = 30 Or TrackBar2.Value = -30 Then TrackBar2.Value = 0

        delta_rot = TrackBar2.Value

        retracage_dessin(Nothing, New System.EventArgs)

    End Sub

    Private Sub Tracage_Rotate_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles image_dent.MouseWheel

        If image_dent.Cursor <> System.Windows.Forms.Cursors.SizeWE Then Exit Sub

        If My.Computer.Mouse.WheelExists Then ' si la souris est munie d'une molette

            'L'incrément peut être soit positif vers le bas, soit négatif vers le haut
            Dim lines As Integer = e.Delta * SystemInformation.MouseWheelScrollLines

            incr_base_angle = CType(F_ContValNum(increment_base_angle.Text, increment_base_angle), Single)
            incr_base_angle = CType(incr_base_angle * PI / 180, Single)

            'mise à jour variable de rotation
            Select Case type_engrenage

                Case "exter", "gauche", "conique" 'rotation sens trigonométrique
                    ' Only the sign of the wheel movement counts. A multi-notch event still
                    ' rotates by one increment.
                    If lines > 0 Then decal_rot = decal_rot + incr_base_angle
                    If lines < 0 Then decal_rot = decal_rot - incr_base_angle

                Case "inter" 'rotation sens horaire
                    If lines > 0 Then decal_rot = decal_rot - incr_base_angle
                    If lines < 0 Then decal_rot = decal_rot + incr_base_angle

                Case "cremaillere", "roue-vis" 'rotation sens horaire
                    If lines > 0 Then decal_rot = decal_rot - incr_base_angle * 10
                    If lines < 0 Then decal_rot = decal_rot + incr_base_angle * 10

                Case "epicycloidal"

                    If RadioButton01.Checked Then 'rotation sens horaire
                        If lines > 0 Then decal_rot = decal_rot + incr_base_angle 'decal_rot est en radians
                        If lines < 0 Then decal_rot = decal_rot - incr_base_angle
                    End If

                    If RadioButton02.Checked Then 'rotation sens trigonométrique
                        If lines > 0 Then decal_rot = decal_rot + incr_base_angle 'decal_rot est en radians
                        If lines < 0 Then decal_rot = decal_rot - incr_base_angle
                    End If

                    If RadioButton03.Checked Then 'rotation sens horaire pour la crémaillère
                        If lines > 0 Then decal_rot = decal_rot + incr_base_angle * 10 'decal_rot est en radians
                        If lines < 0 Then decal_rot = decal_rot - incr_base_angle * 10
                    End If

            End Select

            retracage_dessin(Nothing, New System.EventArgs)

        Else ' messagbox pour les abrutis qui n'ont pas de bouche sur leur souris
            MsgBox("Mouse has no scroll wheel.")
        End If

    End Sub
#End Region

#Region " Contrôle de maintien" '======================================================================

    Private Sub Button5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.Click

        'effet yoyo : rotation continu vertical croissant

        'il faut contrôler si l'incrément est vide
        incr_base_angle = CType(F_ContValNum(increment_base_angle.Text, increment_base_angle), Single)
        incr_base_angle = CType(incr_base_angle * PI / 180, Single)

        ' The loop runs while Button8 keeps focus. Each pass adds half an increment, waits
        ' about 0.1 s on Timer (seconds since midnight), then redraws. j has no initializer, so in
        ' VB it keeps its value across passes, and the routine stops on the 101st pass without
        ' redrawing.
        While Button8.Focused
            decal_rot += incr_base_angle / 2
            Dim maxTimer As Double = DateAndTime.Timer + 0.1
            Dim j As Integer
            j = j + 1
            Do Until DateAndTime.Timer >= maxTimer Or DateAndTime.Timer < maxTimer - 0.2
                If j > 100 Then Exit Sub
                System.Threading.Thread.Sleep(10)
            Loop
            retracage_dessin(Nothing, New System.EventArgs)
        End While


    End Sub





#End Region

End Class
