' Hosts a reduction-train view inside the MDI parent MDIdenture and keeps its captions, layout and
' drawing scale in step with the user's choices. Load does one-time setup: docking, stacked
' controls, default menu choices and the initial zoom. Activated then recomputes and redraws every
' time the form comes forward. The shared fields sca1, scrx1 and scry1 hold the scale and origin:
' RAZ_graphique and the trackbar handler write them and then call Trace_train or calcul_x1_x2,
' depending on whether Panel1 or Panel2 is visible. The Paint handler picks the routine with the
' same visibility test, so both panels follow one rule.
Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Six combo boxes declared WithEvents so that handlers in the class can attach to them with
	''' Handles; their numbers 1 to 6 match the six stage group boxes captioned in affichage_texte.
	''' </summary>
	Public WithEvents aff_rendement_1 As System.Windows.Forms.ComboBox
	Public WithEvents aff_rendement_6 As System.Windows.Forms.ComboBox
	Public WithEvents aff_rendement_5 As System.Windows.Forms.ComboBox
	Public WithEvents aff_rendement_4 As System.Windows.Forms.ComboBox
	Public WithEvents aff_rendement_3 As System.Windows.Forms.ComboBox
	Public WithEvents aff_rendement_2 As System.Windows.Forms.ComboBox

    '//////// --------- PROCEDURES pour activer Frm_acceuil

    Private Sub frm_aide_definition_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The parent is assigned at load time, and the background colour is copied from the parent
        ' so the child blends with it.
        Me.MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor

        ' This sets the Text of the up-down control, not its Value, so the control itself parses
        ' the string "3" into the starting number of stages.
        NumericUpDown1.Text = "3" '-------- Nombre train réduction

        ' This calls the handler directly with RadioButton1 as the sender, as though that option
        ' had been chosen, so the first set of elements is shown.
        affichage_elements(RadioButton1, New System.EventArgs())
        echelle = 1
        TrackBar_echelle.Value = 50
        ' PerformClick raises each item's Click event as though the user had picked it, so each of
        ' the six stage drop-downs starts on its first item.
        ToolStripMenuItem101.PerformClick()
        ToolStripMenuItem201.PerformClick()
        ToolStripMenuItem301.PerformClick()
        ToolStripMenuItem401.PerformClick()
        ToolStripMenuItem501.PerformClick()
        ToolStripMenuItem601.PerformClick()

        ' Docking is set here rather than relying on the designer; the panels that share one
        ' parent split the space by z-order, so changing the order of their creation changes the
        ' layout.
        Panel1.Dock = DockStyle.Fill
        Panel2.Dock = DockStyle.Fill
        Panel3.Dock = DockStyle.Fill
        Panel21.Dock = DockStyle.Left
        Panel31.Dock = DockStyle.Left
        Panel32.Dock = DockStyle.Right
        GroupBox_train_global.Dock = DockStyle.Top
        Picture1.Dock = DockStyle.Fill

        ' Each "_2" control is placed exactly over its counterpart, so whichever of the pair is
        ' visible appears in the same spot.
        aff_r1_P100_2.Location = aff_r1_P100.Location
        aff_r2_P100_2.Location = aff_r2_P100.Location
        aff_r3_P100_2.Location = aff_r3_P100.Location
        aff_r4_P100_2.Location = aff_r4_P100.Location
        aff_r5_P100_2.Location = aff_r5_P100.Location
        aff_r6_P100_2.Location = aff_r6_P100.Location

        ' The text is set to "-" before the handler is invoked with a Nothing sender, so
        ' Button32_Click must not read its sender and must find "-" already in place.
        Button32.Text = "-"
        Button32_Click(Nothing, New System.EventArgs())

    End Sub
    ''' <summary>
    ''' Activated fires every time this child regains focus, not only once, so the info area is
    ''' cleared and the reduction and the graph are recomputed on each return.
    ''' </summary>
    Private Sub frm_aide_definition_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
        Picture1.Visible = False
        Calculs_reduction(Nothing, New System.EventArgs())
        RAZ_graphique(Nothing, New System.EventArgs())
    End Sub
    Private Sub frm_aide_definition_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' This centres choix_valeurs horizontally at a fixed height of 200; for example, a form
        ' width of 1000 and a control width of 400 give x = 300, and CInt rounds a .5 result to
        ' the nearest even number.
        Me.choix_valeurs.Location = New System.Drawing.Point(CInt((Me.Width - Me.choix_valeurs.Width) / 2), 200)
    End Sub
    '//////// --------- PROCEDURES POUR AFFICHER LES TEXTES
    Public Sub affichage_texte()

        ' A failing line, such as an index texte_objets cannot supply, is skipped and the next
        ' caption is still applied, so a single bad entry does not stop the relabelling.
        On Error Resume Next

        GroupBox_etage1.Text = texte_objets(1911)
        GroupBox_etage2.Text = texte_objets(1912)
        GroupBox_etage3.Text = texte_objets(1913)
        GroupBox_etage4.Text = texte_objets(1914)
        GroupBox_etage5.Text = texte_objets(1915)
        GroupBox_etage6.Text = texte_objets(1916)

        GroupBox_train_global.Text = texte_objets(1900)
        Command11.Text = texte_objets(2010)
        Command12.Text = texte_objets(2020)
        affichage_texte0_3125.Text = texte_objets(3125)

        affichage_texte0_3490.Text = texte_objets(3490)
        affichage_texte0_3491.Text = texte_objets(3491)
        affichage_texte0_3420.Text = texte_objets(3420)
        affichage_texte0_1902.Text = texte_objets(1902)
        affichage_texte0_1904.Text = texte_objets(1903)
        chk_calcul_avec_rendement.Text = texte_objets(1906)

        affichage_texte_1_1531.Text = texte_objets(1531)
        affichage_texte_1_1092.Text = texte_objets(1092)
        affichage_texte_1_3366.Text = texte_objets(3366)
        affichage_texte_1_3368.Text = texte_objets(3368)
        affichage_texte_1_1100.Text = texte_objets(1100)


        affichage_texte_1_3000.Text = texte_objets(3000)
        affichage_texte_1_3360.Text = texte_objets(3360)
        affichage_texte_1_3062.Text = texte_objets(3062)
        affichage_texte_1_3004.Text = texte_objets(3004)
        affichage_texte_1_3362.Text = texte_objets(3362)
        affichage_texte_1_3364.Text = texte_objets(3364)
        affichage_texte_1_3034.Text = texte_objets(3034)
        affichage_texte_1_3026.Text = texte_objets(3026)
        affichage_texte_1_3420.Text = texte_objets(3420)
        affichage_texte_1_3490.Text = texte_objets(3490)
        affichage_texte_1_3491.Text = texte_objets(3491)

        affichage_texte_1_3124.Text = texte_objets(3124)


        ' The same caption index is repeated for all six stages, so each stage shows the same
        ' label text.
        affichage_texte_1_1.Text = texte_objets(1216)
        affichage_texte_1_2.Text = texte_objets(1216)
        affichage_texte_1_3.Text = texte_objets(1216)
        affichage_texte_1_4.Text = texte_objets(1216)
        affichage_texte_1_5.Text = texte_objets(1216)
        affichage_texte_1_6.Text = texte_objets(1216)

        affichage_texte_2_1.Text = texte_objets(1221)
        affichage_texte_2_2.Text = texte_objets(1221)
        affichage_texte_2_3.Text = texte_objets(1221)
        affichage_texte_2_4.Text = texte_objets(1221)
        affichage_texte_2_5.Text = texte_objets(1221)
        affichage_texte_2_6.Text = texte_objets(1221)

        RadioButton1.Text = texte_objets(3370)
        RadioButton2.Text = texte_objets(3372)
        RadioButton3.Text = texte_objets(3380)
        RadioButton4.Text = texte_objets(3382)
        Button11.Text = texte_objets(3374)
        Button12.Text = texte_objets(3384)
        Button13.Text = texte_objets(3386)
        button14.Text = texte_objets(3376)

        ' The button caption is translated by comparing it with the menu item texts before those
        ' items are relabelled further down. Moving the item relabelling above these blocks would
        ' make every match fail and fall through to texte_objets(1100).
        Select Case ToolStripDropDownButton100.Text
            Case ToolStripMenuItem101.Text
                ToolStripDropDownButton100.Text = texte_objets(1110)
            Case ToolStripMenuItem102.Text
                ToolStripDropDownButton100.Text = texte_objets(1120)
            Case ToolStripMenuItem103.Text
                ToolStripDropDownButton100.Text = texte_objets(1160)
            Case ToolStripMenuItem104.Text
                ToolStripDropDownButton100.Text = texte_objets(1130)
            Case ToolStripMenuItem105.Text
                ToolStripDropDownButton100.Text = texte_objets(1170)
            Case ToolStripMenuItem106.Text
                ToolStripDropDownButton100.Text = texte_objets(1140)
            Case Else
                ToolStripDropDownButton100.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton200.Text
            Case ToolStripMenuItem201.Text
                ToolStripDropDownButton200.Text = texte_objets(1110)
            Case ToolStripMenuItem202.Text
                ToolStripDropDownButton200.Text = texte_objets(1120)
            Case ToolStripMenuItem203.Text
                ToolStripDropDownButton200.Text = texte_objets(1160)
            Case ToolStripMenuItem204.Text
                ToolStripDropDownButton200.Text = texte_objets(1130)
            Case ToolStripMenuItem205.Text
                ToolStripDropDownButton200.Text = texte_objets(1170)
            Case ToolStripMenuItem206.Text
                ToolStripDropDownButton200.Text = texte_objets(1140)
            Case Else
                ToolStripDropDownButton200.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton300.Text
            Case ToolStripMenuItem301.Text
                ToolStripDropDownButton300.Text = texte_objets(1110)
            Case ToolStripMenuItem302.Text
                ToolStripDropDownButton300.Text = texte_objets(1120)
            Case ToolStripMenuItem303.Text
                ToolStripDropDownButton300.Text = texte_objets(1160)
            Case ToolStripMenuItem304.Text
                ToolStripDropDownButton300.Text = texte_objets(1130)
            Case ToolStripMenuItem305.Text
                ToolStripDropDownButton300.Text = texte_objets(1170)
            Case ToolStripMenuItem306.Text
                ToolStripDropDownButton300.Text = texte_objets(1140)
            Case Else
                ToolStripDropDownButton300.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton400.Text
            Case ToolStripMenuItem401.Text
                ToolStripDropDownButton400.Text = texte_objets(1110)
            Case ToolStripMenuItem402.Text
                ToolStripDropDownButton400.Text = texte_objets(1120)
            Case ToolStripMenuItem403.Text
                ToolStripDropDownButton400.Text = texte_objets(1160)
            Case ToolStripMenuItem404.Text
                ToolStripDropDownButton400.Text = texte_objets(1130)
            Case ToolStripMenuItem405.Text
                ToolStripDropDownButton400.Text = texte_objets(1170)
            Case ToolStripMenuItem406.Text
                ToolStripDropDownButton400.Text = texte_objets(1140)
            Case Else
                ToolStripDropDownButton400.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton500.Text
            Case ToolStripMenuItem501.Text
                ToolStripDropDownButton500.Text = texte_objets(1110)
            Case ToolStripMenuItem502.Text
                ToolStripDropDownButton500.Text = texte_objets(1120)
            Case ToolStripMenuItem503.Text
                ToolStripDropDownButton500.Text = texte_objets(1160)
            Case ToolStripMenuItem504.Text
                ToolStripDropDownButton500.Text = texte_objets(1130)
            Case ToolStripMenuItem505.Text
                ToolStripDropDownButton500.Text = texte_objets(1170)
            Case ToolStripMenuItem506.Text
                ToolStripDropDownButton500.Text = texte_objets(1140)
            Case Else
                ToolStripDropDownButton500.Text = texte_objets(1100)
        End Select

        Select Case ToolStripDropDownButton600.Text
            Case ToolStripMenuItem601.Text
                ToolStripDropDownButton600.Text = texte_objets(1110)
            Case ToolStripMenuItem602.Text
                ToolStripDropDownButton600.Text = texte_objets(1120)
            Case ToolStripMenuItem603.Text
                ToolStripDropDownButton600.Text = texte_objets(1160)
            Case ToolStripMenuItem604.Text
                ToolStripDropDownButton600.Text = texte_objets(1130)
            Case ToolStripMenuItem605.Text
                ToolStripDropDownButton600.Text = texte_objets(1170)
            Case ToolStripMenuItem606.Text
                ToolStripDropDownButton600.Text = texte_objets(1140)
            Case Else
                ToolStripDropDownButton600.Text = texte_objets(1100)
        End Select

        ' The menu items are relabelled only after the six Select blocks have used their old texts
        ' to work out each drop-down's current choice.
        ToolStripMenuItem101.Text = texte_objets(1110)
        ToolStripMenuItem102.Text = texte_objets(1120)
        ToolStripMenuItem103.Text = texte_objets(1160)
        ToolStripMenuItem104.Text = texte_objets(1130)
        ToolStripMenuItem105.Text = texte_objets(1170)
        ToolStripMenuItem106.Text = texte_objets(1140)

        ToolStripMenuItem201.Text = texte_objets(1110)
        ToolStripMenuItem202.Text = texte_objets(1120)
        ToolStripMenuItem203.Text = texte_objets(1160)
        ToolStripMenuItem204.Text = texte_objets(1130)
        ToolStripMenuItem205.Text = texte_objets(1170)
        ToolStripMenuItem206.Text = texte_objets(1140)

        ToolStripMenuItem301.Text = texte_objets(1110)
        ToolStripMenuItem302.Text = texte_objets(1120)
        ToolStripMenuItem303.Text = texte_objets(1160)
        ToolStripMenuItem304.Text = texte_objets(1130)
        ToolStripMenuItem305.Text = texte_objets(1170)
        ToolStripMenuItem306.Text = texte_objets(1140)

        ToolStripMenuItem401.Text = texte_objets(1110)
        ToolStripMenuItem402.Text = texte_objets(1120)
        ToolStripMenuItem403.Text = texte_objets(1160)
        ToolStripMenuItem404.Text = texte_objets(1130)
        ToolStripMenuItem405.Text = texte_objets(1170)
        ToolStripMenuItem406.Text = texte_objets(1140)

        ToolStripMenuItem501.Text = texte_objets(1110)
        ToolStripMenuItem502.Text = texte_objets(1120)
        ToolStripMenuItem503.Text = texte_objets(1160)
        ToolStripMenuItem504.Text = texte_objets(1130)
        ToolStripMenuItem505.Text = texte_objets(1170)
        ToolStripMenuItem506.Text = texte_objets(1140)

        ToolStripMenuItem601.Text = texte_objets(1110)
        ToolStripMenuItem602.Text = texte_objets(1120)
        ToolStripMenuItem603.Text = texte_objets(1160)
        ToolStripMenuItem604.Text = texte_objets(1130)
        ToolStripMenuItem605.Text = texte_objets(1170)
        ToolStripMenuItem606.Text = texte_objets(1140)

    End Sub
    ''' <summary>
    ''' One handler serves all seven information buttons; the key is the last four characters of the
    ''' button's name.
    ''' </summary>
    Private Sub affichage_info(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_information_2590.Click, btn_information_2580.Click, btn_information_2570.Click, btn_information_2560.Click, btn_information_2550.Click, btn_information_2540.Click, btn_information_2530.Click


        ' For example, btn_information_2590 yields "2590", which is passed on as the information
        ' index; renaming a button breaks its lookup unless the name still ends in the four-digit
        ' code.
        index_information = Microsoft.VisualBasic.Right(sender.Name, 4)
        MDIdenture.affichage_information(index_information)

    End Sub
    '//////// --------- PROCEDURES POUR AFFICHER graphiques

    Private Sub Picture_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Picture2.Paint, Picture1.Paint

        If Panel1.Visible = True Then Trace_train()
        If Panel2.Visible = True Then calcul_x1_x2(Nothing, New System.EventArgs())

    End Sub
    ''' <summary>
    ''' Besides the two buttons, Activated also calls this, so the view is reset to its default zoom
    ''' and origin each time the form is activated.
    ''' </summary>
    Public Sub RAZ_graphique(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles button21.Click, button14.Click

        If Panel1.Visible = True Then

            ' The scale comes from m1s rather than the trackbar; for example, m1s = 2 gives 1/2*5
            ' = 2.5. The trackbar is still placed at 50, which a scroll would turn into 5.0, so
            ' the bar and the scale agree again only after the first scroll.
            sca1 = CSng(1 / m1s * 5)
            TrackBar11.Value = 50
            ' The origin is set to 20% of the panel width and 33% of its height; with a width of
            ' 800, scrx1 = 160 and scrx1_base records that value.
            scrx1 = CSng(Panel1.Width * 0.2)
            scrx1_base = scrx1
            ' The scrollbar position is the origin as a percentage of the picture width; for
            ' example, 160 / 1000 * 100 = 16. Any result of 100 or more falls back to 30, and so
            ' does a zero picture width, because the Infinity or NaN that follows fails the < 100
            ' test.
            If (Math.Abs(scrx1 / Picture1.Width * 100)) < 100 Then HScrollBar1.Value = Math.Abs(scrx1 / Picture1.Width * 100) Else HScrollBar1.Value = 30
            scry1 = CSng(Panel1.Height * 0.33)
            Trace_train()
        End If
        If Panel2.Visible = True Then
            TrackBar21.Value = 50
            ' The second view resets to a fixed scale of 260 with its origin at the centre of
            ' Picture2. The trackbar's 50 would map to 50 * 4 = 200, so the bar and the scale
            ' match only after the user scrolls.
            sca1 = 260
            scrx1 = CSng(Picture2.Width * 0.5)
            scry1 = CSng(Picture2.Height * 0.5)
            calcul_x1_x2(Nothing, New System.EventArgs())

        End If

    End Sub
    ''' <summary>
    ''' Both trackbars share this handler, which tells them apart by name (a late-bound lookup of
    ''' sender.name) and maps each position to a scale with its own factor.
    ''' </summary>
    Private Sub changement_echelle(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.Scroll, TrackBar21.Scroll

        Select Case sender.name
            Case TrackBar11.Name
                ' Value / 10, so a position of 50 gives a scale of 5.0.
                sca1 = CDbl(TrackBar11.Value / 10)
                Trace_train()
            Case TrackBar21.Name
                ' Value * 4, so a position of 50 gives a scale of 200.
                sca1 = CDbl(TrackBar21.Value * 4)
                calcul_x1_x2(Nothing, New System.EventArgs())
        End Select

    End Sub
    ''' <summary>
    ''' Every change to any of the five range and increment boxes passes through the same numeric
    ''' check, with the box itself passed along as the second argument.
    ''' </summary>
    Private Sub ControleValeurNumerique(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_increment_X.TextChanged, aff_X2_min.TextChanged, aff_X2_max.TextChanged, aff_X1_min.TextChanged, aff_X1_max.TextChanged

        ' The result goes into the shared field valeur, which each call overwrites, so after
        ' several edits valeur holds the value from the most recently changed box only.
        valeur = F_ContValNum(sender.Text, sender)

    End Sub
End Class
