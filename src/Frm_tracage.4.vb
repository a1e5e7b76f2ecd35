' Drives the drawing area of the tracing form. Scroll bars, mouse drags and option controls change
' the view or the data and then mostly call retracage_dessin to redraw. MouseDown arms
' AutorisationDessin and records the start point, MouseMove either rubber-bands a rectangle on the
' buffered graphics (left button) or shifts the scroll bars (middle button), and MouseUp turns a
' wide enough left-drag into a new scale and scroll position. These handlers share form fields
' (PtEcran*, lgW, lgH, echelle, FileTMP), so they rely on MouseDown running before Move and Up.
' The remaining handlers route option, generation and tolerance controls to MDIdenture menu
' commands, rebuild tangent circles and points from a temporary export file, and print or save the
' image.
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Only ThumbTrack and EndScroll redraw, so arrow or page clicks redraw once, on the EndScroll
    ''' that closes them, rather than twice.
    ''' </summary>
    Public Sub Tracage_Scroll_Horizontal(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
        Select Case eventArgs.Type
            Case ScrollEventType.ThumbTrack, ScrollEventType.EndScroll : retracage_dessin(Nothing, New System.EventArgs())
        End Select
    End Sub
    ''' <summary>
    ''' Same redraw rule as the horizontal bar.
    ''' </summary>
    Private Sub Tracage_Scroll_Vertical(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        Select Case eventArgs.Type
            Case ScrollEventType.ThumbTrack, ScrollEventType.EndScroll : retracage_dessin(Nothing, New System.EventArgs())
        End Select
    End Sub

#Region "Zoom, rotation, translation"
    Private Sub image_dent_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles image_dent.MouseDown
        On Error Resume Next
        ' AutorisationDessin stays True only until MouseUp, so moves without a prior press on the
        ' image are ignored.
        AutorisationDessin = True
        PtEcranX1 = eventArgs.X
        PtEcranY1 = eventArgs.Y
        ' Both corners start at the press point, so a press with no movement gives a zero-size
        ' selection.
        PtEcranX2 = eventArgs.X
        PtEcranY2 = eventArgs.Y
        ' Resetting the previous rectangle to zero size means the first erase in MouseMove only
        ' draws a degenerate rectangle at the origin.
        PtEcranX3_old = 0
        PtEcranY3_old = 0
        W_old = 0
        H_old = 0

        'Select Case
        Select Case eventArgs.Button
            Case Windows.Forms.MouseButtons.Left : image_dent.Cursor = Cursors.Cross
            Case Windows.Forms.MouseButtons.Middle : image_dent.Cursor = Cursors.Hand
        End Select
    End Sub
    Private Sub image_dent_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles image_dent.MouseMove
        On Error Resume Next
        If AutorisationDessin = True Then
            PtEcranX2 = eventArgs.X
            PtEcranY2 = eventArgs.Y

            If eventArgs.Button = Windows.Forms.MouseButtons.Left Then
                ' PtEcranX3/PtEcranY3 is the top-left corner whatever the drag direction, e.g.
                ' from (200,50) to (120,90) gives (120,50) with lgW 80 and lgH 40. When a
                ' coordinate equals the start, neither branch runs and the last value is kept.
                If PtEcranX1 < PtEcranX2 Then PtEcranX3 = PtEcranX1
                If PtEcranX1 > PtEcranX2 Then PtEcranX3 = PtEcranX2
                If PtEcranY1 < PtEcranY2 Then PtEcranY3 = PtEcranY1
                If PtEcranY1 > PtEcranY2 Then PtEcranY3 = PtEcranY2
                lgW = Math.Abs(PtEcranX1 - PtEcranX2)
                lgH = Math.Abs(PtEcranY1 - PtEcranY2)

                ' The last rectangle is erased by redrawing it in white, the new one is drawn in
                ' black and then stored for the next erase. Render copies the buffer to the
                ' screen.
                dessinBufferred.Graphics.DrawRectangle(Pens.White, PtEcranX3_old, PtEcranY3_old, W_old, H_old)
                dessinBufferred.Graphics.DrawRectangle(Pens.Black, PtEcranX3, PtEcranY3, lgW, lgH)
                PtEcranX3_old = PtEcranX3
                PtEcranY3_old = PtEcranY3
                W_old = lgW
                H_old = lgH
                dessinBufferred.Render()

            End If

            ' Middle drag pans by the offset from the press point, divided by 100, with the
            ' vertical offset first scaled by 300/83. For example, dy = 83 gives 300, so VScroll1
            ' moves by 3. The press point is not updated, so the pan keeps growing on each move
            ' while the button is held.
            If eventArgs.Button = Windows.Forms.MouseButtons.Middle Then
                largeur1 = (PtEcranX2 - PtEcranX1)
                hauteur1 = (PtEcranY2 - PtEcranY1) * (300 / 83)
                largeur1 = HScroll1.Value + largeur1 / 100
                hauteur1 = VScroll1.Value + hauteur1 / 100
                ' The comparisons are strict, so a value equal to Minimum or Maximum is rejected
                ' and the bar keeps its old value.
                If largeur1 < HScroll1.Maximum And largeur1 > HScroll1.Minimum Then HScroll1.Value = largeur1
                If hauteur1 < VScroll1.Maximum And hauteur1 > VScroll1.Minimum Then VScroll1.Value = hauteur1
                retracage_dessin(Nothing, New System.EventArgs())
            End If
        End If
    End Sub
    Private Sub image_dent_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles image_dent.MouseUp
        On Error Resume Next
        If AutorisationDessin = True Then
            AutorisationDessin = False

            ' A drag under 30 pixels wide counts as a click: the view is redrawn, the mode cursor
            ' is restored and no zoom happens. Only the horizontal distance is tested. This also
            ' keeps lgW far from zero before it becomes a divisor.
            If Math.Abs(PtEcranX1 - PtEcranX2) < 30 Then
                retracage_dessin(Nothing, New System.EventArgs())
                image_dent_MouseEnter(Nothing, New System.EventArgs())
                Exit Sub
            End If

            If eventArgs.Button = Windows.Forms.MouseButtons.Left Then
                ' The scale grows by 954 over the rectangle width, e.g. lgW 318 with echelle 2
                ' gives a new echelle of 6.
                echelle_demande = (954 / lgW) * echelle
                echelle = echelle_demande
                ' largeur1 is the rectangle's horizontal centre, scaled by correcteur_graphique
                ' and shifted by scr_base_X. X1 = X2 cannot reach here because of the 30-pixel
                ' test.
                If PtEcranX1 < PtEcranX2 Then largeur1 = ((PtEcranX1 + lgW / 2) * correcteur_graphique) - (scr_base_X)
                If PtEcranX1 > PtEcranX2 Then largeur1 = ((PtEcranX1 - lgW / 2) * correcteur_graphique) - (scr_base_X)
                ' echelle was just set to echelle_demande, so this ratio is 1 and valeur is simply
                ' -largeur1.
                valeur = -(largeur1 * (echelle_demande / echelle))
                If valeur < HScroll1.Maximum And valeur > HScroll1.Minimum Then
                    HScroll1.Value = valeur
                End If
                ' The vertical midpoint of the drag is offset by 270 and scaled. Its negation
                ' becomes the vertical scroll position when it lies strictly inside the bar's
                ' range.
                hauteur1 = (((PtEcranY1 + PtEcranY2) / 2) - 270) * correcteur_graphique
                valeur = -(hauteur1 * 1)
                If valeur < VScroll1.Maximum And valeur > VScroll1.Minimum Then
                    VScroll1.Value = valeur
                End If
                retracage_dessin(Nothing, New System.EventArgs())
            End If

            ' The mode cursor is restored after every drag, whichever button was used.
            image_dent_MouseEnter(Nothing, New System.EventArgs())
        End If
    End Sub
    ''' <summary>
    ''' Sets the cursor from the checked mode button. If none is checked, the cursor is left as it
    ''' is.
    ''' </summary>
    Sub image_dent_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles image_dent.MouseEnter
        If Rbtn_rotation.Checked = True Then image_dent.Cursor = Cursors.SizeWE
        If Rbtn_zoom.Checked = True Then image_dent.Cursor = Cursors.SizeAll
        If Rbtn_deplacer.Checked = True Then image_dent.Cursor = Cursors.Hand
        If Rbtn_zoom_fenetre.Checked = True Then image_dent.Cursor = Cursors.Cross
    End Sub
    ''' <summary>
    ''' Context-menu items are matched by Name through late binding on sender. Each item checks the
    ''' matching mode button and sets its cursor, and the reset item calls Tracage_Reinitialisation.
    ''' </summary>
    Private Sub Affichage_Menu_Clic_Droit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemReinit.Click, ToolStripMenuItemRota.Click, ToolStripMenuItemZoom.Click, ToolStripMenuItemZoomFenetre.Click, ToolStripMenuItemDéplacer.Click
        Select Case sender.Name
            Case ToolStripMenuItemRota.Name : Rbtn_rotation.Checked = True : image_dent.Cursor = Cursors.SizeWE
            Case ToolStripMenuItemDéplacer.Name : Rbtn_deplacer.Checked = True : image_dent.Cursor = Cursors.Hand
            Case ToolStripMenuItemZoomFenetre.Name : Rbtn_zoom_fenetre.Checked = True : image_dent.Cursor = Cursors.Cross
            Case ToolStripMenuItemZoom.Name : Rbtn_zoom.Checked = True : image_dent.Cursor = Cursors.SizeAll
            Case ToolStripMenuItemReinit.Name : Call Tracage_Reinitialisation(Nothing, New System.EventArgs())
        End Select
    End Sub
#End Region
#Region "evenement classiques"
    Private Sub Tracage_Taillage_Options(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged, Button51.Click
        ' Panel50 is moved to (100,10) on every call, before it is shown or hidden.
        Panel50.Location = New Point(100, 10)
        Select Case sender.name
            Case CheckBox32.Name
                If CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked Then
                    Panel50.Visible = True
                    Panel50.BringToFront()
                    CheckBox32.Text = texte_objets(2292)
                End If

                If CheckBox32.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                    Panel50.Visible = False
                    CheckBox32.Text = texte_objets(2290)
                End If
            Case Button51.Name
                ' Unchecking here raises CheckedChanged again, so the CheckBox32 branch also runs
                ' and hides the panel.
                CheckBox32.CheckState = System.Windows.Forms.CheckState.Unchecked
                Panel50.Visible = False
                CheckBox32.Text = texte_objets(2290)
        End Select
    End Sub
    Private Sub Tracage_Taillage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.Click, RadioButton41.Click, RadioButton43.Click
        Select Case sender.name
            ' Each radio button forwards to mnuTraceGeneration, passing the matching home-menu
            ' item as the sender.
            Case RadioButton41.Name : MDIdenture.mnuTraceGeneration(MDIdenture.ToolStripMenuAccueilTraceGeneration1, New System.EventArgs())
            Case RadioButton42.Name : MDIdenture.mnuTraceGeneration(MDIdenture.ToolStripMenuAccueilTraceGeneration2, New System.EventArgs())
            Case RadioButton43.Name : MDIdenture.mnuTraceGeneration(MDIdenture.ToolStripMenuAccueilTraceGeneration3, New System.EventArgs())
        End Select
    End Sub
    Private Sub Tracage_Taillage_NbCremailleres(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        ' Checking CheckBox31 sets TrackBar4 to 0, unchecking sets it to 100, and the view is
        ' redrawn either way.
        If CheckBox31.Checked = True Then TrackBar4.Value = 0
        If CheckBox31.Checked = False Then TrackBar4.Value = 100
        retracage_dessin(Nothing, New System.EventArgs())
    End Sub
#End Region

    Sub Tracage_Cercles_Points_Tangents()
        'Tangences : option module 'Traçage'-'Point de cème dent' et 'Domaine point normal actif'  >< 'Contrôle pas' + 'Plan d'actions'
        Select Case nom_epure.Text
            ' The data routine depends on both the drawing name and the gear type. For rack and
            ' worm in this group, a message is shown and the routine exits before any tracing or
            ' redraw. Combinations matched by no case skip the data step and still trace from the
            ' existing file.
            Case texte_objets(5410), texte_objets(5460)
                Select Case type_engrenage
                    Case "inter", "exter", "gauche", "epicycloidal" : Call data_element1()
                    Case "conique" : Call data_element1_conique()
                    Case "cremaillere", "roue-vis" : message = texte_objets(6130) : MsgBox(message, vbInformation, titre_logiciel) : Exit Sub
                End Select
            Case texte_objets(5420), texte_objets(5470)
                Select Case type_engrenage
                    Case "inter", "exter", "gauche", "cremaillere", "roue-vis", "epicycloidal" : Call data_element2()
                    Case "conique" : Call data_element2_conique()
                End Select
            Case texte_objets(5430), texte_objets(5480)
                Select Case type_engrenage
                    Case "epicycloidal" : Call data_element3()
                End Select
        End Select
        ' FileTMP is a shared field. Modif_Nb_Cercles_Points reuses whatever path it holds, and
        ' Tracage_Sauvegarder also assigns it.
        FileTMP = My.Application.Info.DirectoryPath & "\DOCS\export_" & NoLogicielOuvert & ".tmp"
        Call tracage_rayons_tangents(FileTMP)
        Call retracage_dessin(Nothing, New System.EventArgs())
    End Sub
    Private Sub Modif_Nb_Cercles_Points(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_points.SelectedIndexChanged, Combo_cercles.SelectedIndexChanged
        Call tracage_rayons_tangents(FileTMP)
        Call retracage_dessin(Nothing, New System.EventArgs())
    End Sub
    Private Sub Save_File_Cercles_Points(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Call SaveFile_export_profil()
    End Sub

    Private Sub Tracage_Cercles_Custom(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged, TextBox15.TextChanged
        'ramene les autrees cotes de reference sur le dessin
        Select Case sender.Name
            ' Editing either box ticks its checkbox and stores half the entered value, e.g. 40
            ' gives a radius field of 20.
            Case TextBox14.Name : CheckBox211.Checked = True : Rcustom1 = (F_ContValNum(TextBox14.Text, TextBox14) / 2)
            Case TextBox15.Name : CheckBox212.Checked = True : Rcustom2 = (F_ContValNum(TextBox15.Text, TextBox15) / 2)
        End Select
        retracage_dessin(Nothing, New System.EventArgs())
    End Sub
    Public Sub Tracage_Tolerances(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.Click, RadioButton39.Click, RadioButton38.Click, RadioButton33.Click, RadioButton32.Click, RadioButton31.Click, RadioButton36.Click, RadioButton35.Click, RadioButton34.Click
        ' Tolerances are computed only while index_calcul_tolerance_effectue is False. Drawing
        ' names matched by no case then trigger no menu item.
        If index_calcul_tolerance_effectue = False Then Call calcul_tolerances()
        Select Case nom_epure.Text
            Case texte_objets(5010), texte_objets(5110) : MDIdenture.ToolStripMenuAccueilTraceTolerance1.PerformClick()
            Case texte_objets(5040), texte_objets(5140) : MDIdenture.ToolStripMenuAccueilTraceTolerance1.PerformClick()
            Case texte_objets(5050), texte_objets(5150) : MDIdenture.ToolStripMenuAccueilTraceTolerance1.PerformClick()
            Case texte_objets(5020), texte_objets(5120) : MDIdenture.ToolStripMenuAccueilTraceTolerance2.PerformClick()
            Case texte_objets(5610), texte_objets(5620), texte_objets(5640) : MDIdenture.ToolStripMenuAccueilTraceEngrenement.PerformClick()
        End Select
    End Sub
    Private Sub Tracage_Imprimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call MDIdenture.mnuRapportImprimer(Nothing, New System.EventArgs())
    End Sub
    Private Sub Tracage_Sauvegarder(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error GoTo Err_
        ' HTML_creation_image runs before the dialog. If the user confirms, DOCS\print\image.bmp
        ' is copied to the chosen path. Cancelling copies nothing.
        HTML_creation_image()
        MDIdenture.SaveFileDialog0.Filter = "Fichiers texte (*.bmp)|*.bmp|Tous fichiers (*.*)|*.*"
        MDIdenture.SaveFileDialog0.FilterIndex = 1
        If MDIdenture.SaveFileDialog0.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileTMP = MDIdenture.SaveFileDialog0.FileName
            FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", FileTMP)
        End If
        Exit Sub
' Any error in this routine lands here and shows the message with the code 260.
Err_:   message = texte_objets(6200) : MsgBox(message & " error 260", vbExclamation, titre_logiciel)
    End Sub
End Class
