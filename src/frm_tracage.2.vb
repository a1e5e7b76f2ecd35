' Sets up the drawing window in which the gear tooth is traced. On load it joins the MDI parent,
' allocates a double buffer over image_dent, fills the circle, point and tool-teeth combos, and
' derives the screen origin and the starting scale from the module. Activation clears the parent's
' info display and shows alpha_t in degrees. Deactivation resets the tab and two toggles, and each
' resize re-centres the panels and calls retracage_dessin. affichage_texte fills the captions and
' tooltips from texte_objets by fixed index.
#Region "Imports"

Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
#End Region

Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

#Region "Chargement_du_module"
    ''   Chargement du module 
    Private Sub frm_tracage_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor
        currentContext = BufferedGraphicsManager.Current
        ' The buffer takes the graphics of image_dent and its display rectangle as they are at
        ' load; the Resize handler below only redraws and does not allocate it again.
        dessinBufferred = currentContext.Allocate(image_dent.CreateGraphics(), image_dent.DisplayRectangle)
        dessinBufferred.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        ' Offers 1 to 5; Text gets the integer 3, which is converted to a string.
        For i = 1 To 5
            Combo_cercles.Items.Add(i)
        Next
        Combo_cercles.Text = 3

        ' Step 2 gives the odd counts 3, 5, …, 31, which is 15 items, with 9 as the default.
        For i = 3 To 31 Step 2
            Combo_points.Items.Add(i)
        Next
        Combo_points.Text = 9

        For i = 1 To 150
            nb_dents_outil.Items.Add(i)
        Next

        incr_option_angle = F_ContValNum(frm_option.OptionIncrAngle.Text, frm_option.OptionIncrAngle)
        ' For "cremaillere" or "roue-vis" the angle increment is ten times the option value, so an
        ' option of 0.5 becomes 5 here.
        If type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Then
            increment_base_angle.Text = incr_option_angle * 10
        Else
            increment_base_angle.Text = incr_option_angle
        End If

        ' The origin is half the picture size divided by correcteur_graphique; for example, a
        ' width of 800 with a corrector of 2 gives 200.
        scr_base_X = image_dent.Width / (correcteur_graphique) / 2
        scr_base_Y = image_dent.Height / (correcteur_graphique) / 2
        ' Without this guard the division on the next line would give an infinite value or NaN for
        ' a zero module.
        If module_t = 0 Then module_t = 1 '' ajout suite cas roue max et v1
        ' The scale is the initial value over the module; 20 with module 2 gives 10, while module
        ' 0.1 gives 200 and is capped at 100 below.
        echelle = echelle_initiale.Text / module_t
        If echelle > 100 Then echelle = 100
        largeur = scr_base_X

        decal_rot = 0
        ' TrackBar.Value is an Integer, so the scale is rounded (12.5 becomes 12), and a value
        ' outside the bar's Minimum/Maximum throws ArgumentOutOfRangeException.
        TrackBar1.Value = echelle
        text_echelle.Text = Format(echelle, "0.00")
        combo_echelle.Text = Format(echelle, "0.00")
        ' The index shows 10 divided by the scale, so a scale of 10 displays 1.00.
        index_echelle.Text = Format(10 / echelle, "0.00")
        affichage_export_points.Text = ""

        ' The export display and Button41 are made visible only for these two type_version values;
        ' otherwise they keep their designer visibility.
        If type_version = 160459 Or type_version = 21158 Then
            affichage_export_points.Visible = True
            Button41.Visible = True
        End If

        ' Each transparency combo must already hold at least one item, or Items.Item(0) throws.
        X3D_transparence1.Text = X3D_transparence1.Items.Item(0)
        X3D_transparence2.Text = X3D_transparence2.Items.Item(0)
        X3D_transparence3.Text = X3D_transparence3.Items.Item(0)
        X3D_sens_rotation.Text = "CCW"
        X3D_vitesse_rotation.Text = "20"

        ' The rotation tool is selected by default on each load.
        Rbtn_rotation.Checked = True


    End Sub

#End Region

#Region "Focus_fenetre"
    ''  Activation de la fenêtre
    Public Sub frm_tracage_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' Calls the parent's handler directly with Nothing as the sender and empty event
        ' arguments.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
        image_dent.Visible = True
        ' 57.29577951308238 is 180/π, so alpha_t is shown in degrees; 0.349066 rad appears as
        ' about 20.
        TextBox1.Text = alpha_t * 57.29577951308238
        Panel50.Visible = False
    End Sub

    ''  Sortie de la fenêtre
    Private Sub frm_tracage_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Leaving the window puts it back on the first tab with CheckBox32 cleared and
        ' RadioButton34 chosen, so the next activation starts from that state.
        TabControl1.SelectedIndex = 0
        CheckBox32.CheckState = CheckState.Unchecked
        RadioButton34.Checked = True
    End Sub
    ''  Changement de taille de la fenêtre 
    Private Sub frm_tracage_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Centres each control by taking half the difference of widths; a container 400 wide and a
        ' panel 100 wide give Left = 150.
        Panel2.Left = (TabControl1.Width / 2) - (Panel2.Width / 2)
        Panel50.Left = (image_dent.Width / 2) - (Panel50.Width / 2)
        TabControl2.Left = (image_dent.Width / 2) - (TabControl2.Width / 2)
        Panel8.Dock = DockStyle.Fill
        Panel9.Dock = DockStyle.Fill
        ' The drawing is redone after the controls move, so any resize repaints image_dent.
        retracage_dessin(Nothing, New System.EventArgs())
    End Sub
#End Region

#Region "Affichage_de_texte_specifiques"
    ''  Affichage de texte suivant les langues
    Sub affichage_texte()

        ' If a lookup fails, for example with an index outside texte_objets, that assignment is
        ' skipped and the control keeps its previous text; execution continues with the next line.
        On Error Resume Next

        GroupBox6.Text = texte_objets(1970)
        GroupBox7.Text = texte_objets(1852)
        GroupBox51.Text = texte_objets(1951)
        GroupBox54.Text = texte_objets(1954)
        Button21.Text = texte_objets(2050)
        Button22.Text = texte_objets(2050)
        Button24.Text = texte_objets(7010)
        Button25.Text = texte_objets(7011)
        Button41.Text = texte_objets(1800)
        Button50.Text = texte_objets(1958)
        RadioButton01.Text = texte_objets(1940)
        RadioButton02.Text = texte_objets(1941)
        RadioButton03.Text = texte_objets(1942)
        RadioButton21.Text = texte_objets(1846)
        RadioButton22.Text = texte_objets(1847)
        RadioButton32.Text = texte_objets(3995)
        RadioButton31.Text = texte_objets(3996)
        RadioButton33.Text = texte_objets(3997)
        RadioButton35.Text = texte_objets(3955)
        RadioButton34.Text = texte_objets(3956)
        RadioButton36.Text = texte_objets(3957)

        ' The same indices feed the context-menu items further down, so each tool button and its
        ' menu entry show the same wording.
        ToolTip1.SetToolTip(Rbtn_rotation, texte_objets(4610))
        ToolTip1.SetToolTip(Rbtn_deplacer, texte_objets(4612))
        ToolTip1.SetToolTip(Rbtn_zoom_fenetre, texte_objets(4614))
        ToolTip1.SetToolTip(Rbtn_zoom, texte_objets(4616))

        ToolTip1.SetToolTip(Button1, texte_objets(4618))
        ToolTip1.SetToolTip(Button2, texte_objets(4620))
        ToolTip1.SetToolTip(Button3, texte_objets(4622))
        ToolTip1.SetToolTip(Button4, texte_objets(1322))
        ToolTip1.SetToolTip(Button5, texte_objets(1849))
        ToolTip1.SetToolTip(Button6, texte_objets(4624))

        ToolTip1.SetToolTip(combo_echelle, texte_objets(2155))
        ' Every colour selector shares text 4626.
        ToolTip1.SetToolTip(X3D_color1, texte_objets(4626))
        ToolTip1.SetToolTip(X3D_color2, texte_objets(4626))
        ToolTip1.SetToolTip(X3D_color3, texte_objets(4626))
        ToolTip1.SetToolTip(ColorCercle1, texte_objets(4626))
        ToolTip1.SetToolTip(ColorCercle2, texte_objets(4626))
        ToolTip1.SetToolTip(ColorDev1, texte_objets(4626))
        ToolTip1.SetToolTip(ColorDev2, texte_objets(4626))
        ToolTip1.SetToolTip(ColorDev3, texte_objets(4626))
        ToolTip1.SetToolTip(ColorLigneAction, texte_objets(4626))
        ToolTip1.SetToolTip(ColorOutilTaillage, texte_objets(4626))

        ToolStripMenuItemReinit.Text = texte_objets(4618)
        ToolStripMenuItemRota.Text = texte_objets(4610)
        ToolStripMenuItemZoom.Text = texte_objets(4616)
        ToolStripMenuItemZoomFenetre.Text = texte_objets(4614)
        ToolStripMenuItemDéplacer.Text = texte_objets(4612)

        CheckBox11.Text = texte_objets(3268)
        CheckBox12.Text = texte_objets(3034)
        CheckBox13.Text = texte_objets(3036)
        CheckBox14.Text = texte_objets(3077)
        CheckBox15.Text = texte_objets(3079)
        CheckBox16.Text = texte_objets(3272)
        CheckBox17.Text = texte_objets(3274)
        CheckBox18.Text = texte_objets(3276)
        CheckBox19.Text = texte_objets(3278)
        CheckBox21.Text = texte_objets(3280)
        CheckBox22.Text = texte_objets(3284)
        CheckBox23.Text = texte_objets(3282)
        CheckBox24.Text = texte_objets(3286)
        CheckBox25.Text = texte_objets(3270)
        CheckBox26.Text = texte_objets(1860)
        CheckBox27.Text = texte_objets(2314)
        CheckBox28.Text = texte_objets(2312)
        CheckBox211.Text = texte_objets(1854)
        CheckBox212.Text = texte_objets(1856)
        CheckBox31.Text = texte_objets(1844)
        CheckBox32.Text = texte_objets(2290)

        ' The four profile checkboxes use indices spaced 10 apart, from 4255 to 4285.
        CheckBox_Prf_Nominal.Text = texte_objets(4255)
        CheckBox_Prf_Milieu_Tol.Text = texte_objets(4265)
        CheckBox_Prf_Mini.Text = texte_objets(4275)
        CheckBox_Prf_Maxi.Text = texte_objets(4285)

        ' Tab captions are set by index; TabPage21 and TabPage22 reuse the texts of Button24 and
        ' Button25.
        TabPage1.Text = texte_objets(1840)
        TabPage2.Text = texte_objets(2090)
        TabPage5.Text = texte_objets(2840)
        TabPage3.Text = texte_objets(1330)
        TabPage4.Text = texte_objets(1825)
        TabPage21.Text = texte_objets(7010)
        TabPage22.Text = texte_objets(7011)

        affichage_texte_2110.Text = texte_objets(2110)
        affichage_texte_2112.Text = texte_objets(2112)
        affichage_texte_2100.Text = texte_objets(2100)
        affichage_texte_2102.Text = texte_objets(2102)
        affichage_texte_2120.Text = texte_objets(2120)
        affichage_texte_2140.Text = texte_objets(2140)
        affichage_texte_2150.Text = texte_objets(2150)
        affichage_texte_2300.Text = texte_objets(2300)
        affichage_texte_2170.Text = texte_objets(2170)
        affichage_texte_2310.Text = texte_objets(2310)
        affichage_texte_2340.Text = texte_objets(2340)
        affichage_texte_2112.Text = texte_objets(2112)
        affichage_texte_1830.Text = texte_objets(1830)
        affichage_texte_1831.Text = texte_objets(1831)
        affichage_texte_1972.Text = texte_objets(1972)
        affichage_texte_1974.Text = texte_objets(1974)
        affichage_texte_1976.Text = texte_objets(1976)
        affichage_texte_2900.Text = texte_objets(2900)
        affichage_texte_3026.Text = texte_objets(3026)
        affichage_texte_3028.Text = texte_objets(3028)
        affichage_texte_2278.Text = texte_objets(2278)
        affichage_texte_2288.Text = texte_objets(2288)
        affichage_texte_3034.Text = texte_objets(3034)
        affichage_texte_3036.Text = texte_objets(3036)
        affichage_texte_3076.Text = texte_objets(3076)
        affichage_texte_2910.Text = texte_objets(2910)
        affichage_texte_1330.Text = texte_objets(1330)

        affichage_texte_7010.Text = texte_objets(7010)
        affichage_texte_7011.Text = texte_objets(7011)
        affichage_texte_7020.Text = texte_objets(7020)
        affichage_texte_7030.Text = texte_objets(7030)
        affichage_texte_7040.Text = texte_objets(7040)
        affichage_texte_7050.Text = texte_objets(7050)
        affichage_texte_7060.Text = texte_objets(7060)
        affichage_texte_7070.Text = texte_objets(7070)
        affichage_texte_7080.Text = texte_objets(7080)
        affichage_texte_7090.Text = texte_objets(7090)
        affichage_texte_7100.Text = texte_objets(7100)
        affichage_texte_7110.Text = texte_objets(7110)
        affichage_texte_1950.Text = texte_objets(1950)
        affichage_texte_1952.Text = texte_objets(1952)
        affichage_texte_1953.Text = texte_objets(1953)
        affichage_texte_1955.Text = texte_objets(1955)
        affichage_texte_1956.Text = texte_objets(1956)
        affichage_texte_1957.Text = texte_objets(1957)

        ' Calling affichage_texte again sets the circle and point combos back to 3 and 9, which
        ' discards any choice the user made there.
        Combo_cercles.Text = 3
        Combo_points.Text = 9

    End Sub

#End Region

End Class
