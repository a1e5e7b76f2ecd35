Partial Class frm_tracage
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.HScroll1 = New System.Windows.Forms.HScrollBar()
        Me.VScroll1 = New System.Windows.Forms.VScrollBar()
        Me.image_dent = New System.Windows.Forms.Panel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox211 = New System.Windows.Forms.CheckBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.ColorCercle1 = New System.Windows.Forms.Label()
        Me.CheckBox212 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.ColorCercle2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.affichage_texte_2120 = New System.Windows.Forms.Label()
        Me.echelle_initiale = New System.Windows.Forms.TextBox()
        Me.affichage_texte_2140 = New System.Windows.Forms.Label()
        Me.increment_base_angle = New System.Windows.Forms.TextBox()
        Me.affichage_texte_2150 = New System.Windows.Forms.Label()
        Me.combo_echelle = New System.Windows.Forms.ComboBox()
        Me.affichage_texte_2170 = New System.Windows.Forms.Label()
        Me.text_echelle = New System.Windows.Forms.Label()
        Me.affichage_texte_2100 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.affichage_texte_2102 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_2300 = New System.Windows.Forms.Label()
        Me.nb_cremaillere = New System.Windows.Forms.TextBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_2310 = New System.Windows.Forms.Label()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte_1976 = New System.Windows.Forms.Label()
        Me.nb_dents_outil = New System.Windows.Forms.ComboBox()
        Me.affichage_texte_1972 = New System.Windows.Forms.Label()
        Me.rayon_sommet_outil = New System.Windows.Forms.TextBox()
        Me.affichage_texte_1974 = New System.Windows.Forms.Label()
        Me.rayon_pied_outil = New System.Windows.Forms.TextBox()
        Me.affichage_texte_2340 = New System.Windows.Forms.Label()
        Me.affichage_texte_1830 = New System.Windows.Forms.Label()
        Me.Combo_cercles = New System.Windows.Forms.ComboBox()
        Me.affichage_texte_1831 = New System.Windows.Forms.Label()
        Me.Combo_points = New System.Windows.Forms.ComboBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.affichage_export_points = New System.Windows.Forms.TextBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.CheckBox_Prf_Nominal = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Prf_Milieu_Tol = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Prf_Mini = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Prf_Maxi = New System.Windows.Forms.CheckBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Rbtn_rotation = New System.Windows.Forms.RadioButton()
        Me.Rbtn_deplacer = New System.Windows.Forms.RadioButton()
        Me.Rbtn_zoom_fenetre = New System.Windows.Forms.RadioButton()
        Me.Rbtn_zoom = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Button_1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadioButton01 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RadioButton02 = New System.Windows.Forms.RadioButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RadioButton03 = New System.Windows.Forms.RadioButton()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.affichage_texte_1950 = New System.Windows.Forms.Label()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.affichage_texte_1955 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1955 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1955 = New System.Windows.Forms.Label()
        Me.affichage_texte_1956 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1956 = New System.Windows.Forms.Label()
        Me.affichage_texte_1957 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1957 = New System.Windows.Forms.Label()
        Me.affichage_texte_1952 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_1953 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.nom_epure = New System.Windows.Forms.Label()
        Me.affichage_texte_2110 = New System.Windows.Forms.Label()
        Me.affichage_texte_2112 = New System.Windows.Forms.Label()
        Me.affichage_texte_0 = New System.Windows.Forms.Label()
        Me.Line1_0 = New System.Windows.Forms.Label()
        Me.Line1_1 = New System.Windows.Forms.Label()
        Me.Line1_2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.index_echelle = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.affichage_texte_7010 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.affichage_texte_7020 = New System.Windows.Forms.Label()
        Me.affichage_texte_7030 = New System.Windows.Forms.Label()
        Me.affichage_texte_7040 = New System.Windows.Forms.Label()
        Me.affichage_texte_7050 = New System.Windows.Forms.Label()
        Me.affichage_texte_7060 = New System.Windows.Forms.Label()
        Me.affichage_texte_7100 = New System.Windows.Forms.Label()
        Me.affichage_texte_7110 = New System.Windows.Forms.Label()
        Me.X3D_color1 = New System.Windows.Forms.Label()
        Me.X3D_transparence1 = New System.Windows.Forms.ComboBox()
        Me.X3D_afficher_elem1 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_dents1 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_faces1 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_dprim1 = New System.Windows.Forms.CheckBox()
        Me.X3D_decalage_Z1 = New System.Windows.Forms.ComboBox()
        Me.X3D_color2 = New System.Windows.Forms.Label()
        Me.X3D_transparence2 = New System.Windows.Forms.ComboBox()
        Me.X3D_afficher_elem2 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_dents2 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_faces2 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_dprim2 = New System.Windows.Forms.CheckBox()
        Me.X3D_decalage_Z2 = New System.Windows.Forms.ComboBox()
        Me.X3D_color3 = New System.Windows.Forms.Label()
        Me.X3D_transparence3 = New System.Windows.Forms.ComboBox()
        Me.X3D_afficher_elem3 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_dents3 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_faces3 = New System.Windows.Forms.CheckBox()
        Me.X3D_afficher_dprim3 = New System.Windows.Forms.CheckBox()
        Me.X3D_decalage_Z3 = New System.Windows.Forms.ComboBox()
        Me.affichage_texte_7070 = New System.Windows.Forms.Label()
        Me.X3D_afficher_axes = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_7080 = New System.Windows.Forms.Label()
        Me.X3D_sens_rotation = New System.Windows.Forms.ComboBox()
        Me.affichage_texte_7090 = New System.Windows.Forms.Label()
        Me.X3D_vitesse_rotation = New System.Windows.Forms.ComboBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.CheckBox0 = New System.Windows.Forms.CheckBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.affichage_texte_7011 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.affichage_texte_2900 = New System.Windows.Forms.Label()
        Me.ColorDev1 = New System.Windows.Forms.Label()
        Me.ColorDev2 = New System.Windows.Forms.Label()
        Me.ColorDev3 = New System.Windows.Forms.Label()
        Me.affichage_texte_3026 = New System.Windows.Forms.Label()
        Me.ColorDtete1 = New System.Windows.Forms.Label()
        Me.ColorDtete2 = New System.Windows.Forms.Label()
        Me.ColorDtete3 = New System.Windows.Forms.Label()
        Me.affichage_texte_3028 = New System.Windows.Forms.Label()
        Me.ColorDpied1 = New System.Windows.Forms.Label()
        Me.ColorDpied2 = New System.Windows.Forms.Label()
        Me.ColorDpied3 = New System.Windows.Forms.Label()
        Me.affichage_texte_2278 = New System.Windows.Forms.Label()
        Me.ColorRaccordTete1 = New System.Windows.Forms.Label()
        Me.ColorRaccordTete2 = New System.Windows.Forms.Label()
        Me.ColorRaccordTete3 = New System.Windows.Forms.Label()
        Me.affichage_texte_2288 = New System.Windows.Forms.Label()
        Me.ColorRaccordPied1 = New System.Windows.Forms.Label()
        Me.ColorRaccordPied2 = New System.Windows.Forms.Label()
        Me.ColorRaccordPied3 = New System.Windows.Forms.Label()
        Me.affichage_texte_3034 = New System.Windows.Forms.Label()
        Me.ColorDprimitif1 = New System.Windows.Forms.Label()
        Me.ColorDprimitif2 = New System.Windows.Forms.Label()
        Me.ColorDprimitif3 = New System.Windows.Forms.Label()
        Me.affichage_texte_3036 = New System.Windows.Forms.Label()
        Me.ColorDbase1 = New System.Windows.Forms.Label()
        Me.ColorDbase2 = New System.Windows.Forms.Label()
        Me.ColorDbase3 = New System.Windows.Forms.Label()
        Me.affichage_texte_3076 = New System.Windows.Forms.Label()
        Me.ColorDactifPied1 = New System.Windows.Forms.Label()
        Me.ColorDactifPied2 = New System.Windows.Forms.Label()
        Me.ColorDactifPied3 = New System.Windows.Forms.Label()
        Me.affichage_texte_2910 = New System.Windows.Forms.Label()
        Me.ColorLigneAction = New System.Windows.Forms.Label()
        Me.affichage_texte_1330 = New System.Windows.Forms.Label()
        Me.ColorOutilTaillage = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemReinit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemRota = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemZoom = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemZoomFenetre = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDéplacer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.image_dent.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel41.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel50.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1371, 175)
        Me.TabControl1.TabIndex = 0
        '
        'HScroll1
        '
        Me.HScroll1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScroll1.LargeChange = 10
        Me.HScroll1.Location = New System.Drawing.Point(0, 780)
        Me.HScroll1.Maximum = 5009
        Me.HScroll1.Minimum = -5000
        Me.HScroll1.Name = "HScroll1"
        Me.HScroll1.Size = New System.Drawing.Size(1351, 20)
        Me.HScroll1.TabIndex = 1
        '
        'VScroll1
        '
        Me.VScroll1.Dock = System.Windows.Forms.DockStyle.Right
        Me.VScroll1.LargeChange = 10
        Me.VScroll1.Location = New System.Drawing.Point(1351, 175)
        Me.VScroll1.Maximum = 5009
        Me.VScroll1.Minimum = -5000
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(20, 605)
        Me.VScroll1.TabIndex = 2
        '
        'image_dent
        '
        Me.image_dent.BackColor = System.Drawing.Color.White
        Me.image_dent.ContextMenuStrip = Me.ContextMenuStrip1
        Me.image_dent.Controls.Add(Me.TabControl2)
        Me.image_dent.Controls.Add(Me.index_echelle)
        Me.image_dent.Controls.Add(Me.Label6)
        Me.image_dent.Controls.Add(Me.Label5)
        Me.image_dent.Controls.Add(Me.Label4)
        Me.image_dent.Controls.Add(Me.Label3)
        Me.image_dent.Controls.Add(Me.Line1_2)
        Me.image_dent.Controls.Add(Me.Line1_1)
        Me.image_dent.Controls.Add(Me.Line1_0)
        Me.image_dent.Controls.Add(Me.affichage_texte_0)
        Me.image_dent.Controls.Add(Me.affichage_texte_2112)
        Me.image_dent.Controls.Add(Me.affichage_texte_2110)
        Me.image_dent.Controls.Add(Me.nom_epure)
        Me.image_dent.Controls.Add(Me.Panel50)
        Me.image_dent.Controls.Add(Me.Panel20)
        Me.image_dent.Controls.Add(Me.Panel7)
        Me.image_dent.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.image_dent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.image_dent.Location = New System.Drawing.Point(0, 175)
        Me.image_dent.Name = "image_dent"
        Me.image_dent.Size = New System.Drawing.Size(1351, 605)
        Me.image_dent.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1363, 146)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "1840 Affichage"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1363, 146)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "2090 Echelle et rotation"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.TrackBar4)
        Me.TabPage3.Controls.Add(Me.affichage_texte_2310)
        Me.TabPage3.Controls.Add(Me.CheckBox31)
        Me.TabPage3.Controls.Add(Me.nb_cremaillere)
        Me.TabPage3.Controls.Add(Me.affichage_texte_2300)
        Me.TabPage3.Controls.Add(Me.CheckBox32)
        Me.TabPage3.Controls.Add(Me.PictureBox13)
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.PictureBox11)
        Me.TabPage3.Controls.Add(Me.RadioButton43)
        Me.TabPage3.Controls.Add(Me.RadioButton42)
        Me.TabPage3.Controls.Add(Me.RadioButton41)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1363, 146)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "1330 Taillage"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel41)
        Me.TabPage4.Controls.Add(Me.Panel40)
        Me.TabPage4.Controls.Add(Me.affichage_export_points)
        Me.TabPage4.Controls.Add(Me.Button41)
        Me.TabPage4.Controls.Add(Me.Combo_points)
        Me.TabPage4.Controls.Add(Me.affichage_texte_1831)
        Me.TabPage4.Controls.Add(Me.Combo_cercles)
        Me.TabPage4.Controls.Add(Me.affichage_texte_1830)
        Me.TabPage4.Controls.Add(Me.affichage_texte_2340)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1363, 146)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "1825 Export des points"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Controls.Add(Me.Panel8)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1363, 146)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "2840 Tolérances"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox7)
        Me.Panel2.Controls.Add(Me.GroupBox54)
        Me.Panel2.Controls.Add(Me.GroupBox51)
        Me.Panel2.Location = New System.Drawing.Point(76, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1210, 138)
        Me.Panel2.TabIndex = 9
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.CheckBox28)
        Me.GroupBox51.Controls.Add(Me.CheckBox27)
        Me.GroupBox51.Controls.Add(Me.CheckBox26)
        Me.GroupBox51.Controls.Add(Me.CheckBox25)
        Me.GroupBox51.Controls.Add(Me.CheckBox24)
        Me.GroupBox51.Controls.Add(Me.CheckBox23)
        Me.GroupBox51.Controls.Add(Me.CheckBox22)
        Me.GroupBox51.Controls.Add(Me.CheckBox21)
        Me.GroupBox51.Controls.Add(Me.CheckBox19)
        Me.GroupBox51.Controls.Add(Me.CheckBox18)
        Me.GroupBox51.Controls.Add(Me.CheckBox17)
        Me.GroupBox51.Controls.Add(Me.CheckBox16)
        Me.GroupBox51.Controls.Add(Me.CheckBox15)
        Me.GroupBox51.Controls.Add(Me.CheckBox14)
        Me.GroupBox51.Controls.Add(Me.CheckBox13)
        Me.GroupBox51.Controls.Add(Me.CheckBox12)
        Me.GroupBox51.Controls.Add(Me.CheckBox11)
        Me.GroupBox51.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(766, 132)
        Me.GroupBox51.TabIndex = 10
        Me.GroupBox51.Text = "1951 Eléments tracés"
        '
        'CheckBox11
        '
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox11.TabIndex = 11
        Me.CheckBox11.Text = "3268 Axes"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(159, 18)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox12.TabIndex = 12
        Me.CheckBox12.Text = "3034 Cercle primitif"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(310, 18)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox13.TabIndex = 13
        Me.CheckBox13.Text = "3036 Cercle de base"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(461, 18)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox14.TabIndex = 14
        Me.CheckBox14.Text = "3077 Cercle actif de pied"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(612, 18)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox15.TabIndex = 15
        Me.CheckBox15.Text = "3079 Cercle forme pied"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(8, 45)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox16.TabIndex = 16
        Me.CheckBox16.Text = "3272 Droite de face"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(159, 45)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox17.TabIndex = 17
        Me.CheckBox17.Text = "3274 Droite de pied"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(310, 45)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox18.TabIndex = 18
        Me.CheckBox18.Text = "3276 Chanfrein de tête"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(461, 45)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox19.TabIndex = 19
        Me.CheckBox19.Text = "3278 Chanfrein de pied"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(612, 45)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox21.TabIndex = 20
        Me.CheckBox21.Text = "3280 Segment actif"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(8, 72)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox22.TabIndex = 21
        Me.CheckBox22.Text = "3284 Ligne d'action"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(159, 72)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox23.TabIndex = 22
        Me.CheckBox23.Text = "3282 Ligne des centres"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(310, 72)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox24.TabIndex = 23
        Me.CheckBox24.Text = "3286 Cinématique"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(461, 72)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox25.TabIndex = 24
        Me.CheckBox25.Text = "3270 Cercles de référence"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(612, 72)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox26.TabIndex = 25
        Me.CheckBox26.Text = "1860 Deux faces"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(8, 99)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox27.TabIndex = 26
        Me.CheckBox27.Text = "2314 Ligne de montage"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(159, 99)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(149, 24)
        Me.CheckBox28.TabIndex = 27
        Me.CheckBox28.Text = "2312 Norme vilebrequin"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.RadioButton22)
        Me.GroupBox54.Controls.Add(Me.RadioButton21)
        Me.GroupBox54.Location = New System.Drawing.Point(775, 3)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(196, 132)
        Me.GroupBox54.TabIndex = 28
        Me.GroupBox54.Text = "1954 Cercles de tête et de pied"
        '
        'RadioButton21
        '
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(185, 24)
        Me.RadioButton21.TabIndex = 29
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "1846 Diamètres réels"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(10, 50)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(185, 24)
        Me.RadioButton22.TabIndex = 30
        Me.RadioButton22.Text = "1847 Diamètres actifs"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ColorCercle2)
        Me.GroupBox7.Controls.Add(Me.TextBox15)
        Me.GroupBox7.Controls.Add(Me.CheckBox212)
        Me.GroupBox7.Controls.Add(Me.ColorCercle1)
        Me.GroupBox7.Controls.Add(Me.TextBox14)
        Me.GroupBox7.Controls.Add(Me.CheckBox211)
        Me.GroupBox7.Location = New System.Drawing.Point(977, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(230, 132)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.Text = "1852 Cercles personnalisés"
        '
        'CheckBox211
        '
        Me.CheckBox211.Location = New System.Drawing.Point(8, 22)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(105, 24)
        Me.CheckBox211.TabIndex = 32
        Me.CheckBox211.Text = "1854 Diamètre 1"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(115, 22)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(62, 22)
        Me.TextBox14.TabIndex = 33
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColorCercle1
        '
        Me.ColorCercle1.BackColor = System.Drawing.Color.Purple
        Me.ColorCercle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorCercle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorCercle1.Location = New System.Drawing.Point(183, 24)
        Me.ColorCercle1.Name = "ColorCercle1"
        Me.ColorCercle1.Size = New System.Drawing.Size(40, 18)
        Me.ColorCercle1.TabIndex = 34
        Me.ColorCercle1.Text = ""
        '
        'CheckBox212
        '
        Me.CheckBox212.Location = New System.Drawing.Point(8, 52)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(105, 24)
        Me.CheckBox212.TabIndex = 35
        Me.CheckBox212.Text = "1856 Diamètre 2"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(115, 52)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(62, 22)
        Me.TextBox15.TabIndex = 36
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColorCercle2
        '
        Me.ColorCercle2.BackColor = System.Drawing.Color.Brown
        Me.ColorCercle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorCercle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorCercle2.Location = New System.Drawing.Point(183, 54)
        Me.ColorCercle2.Name = "ColorCercle2"
        Me.ColorCercle2.Size = New System.Drawing.Size(40, 18)
        Me.ColorCercle2.TabIndex = 37
        Me.ColorCercle2.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.TrackBar2)
        Me.Panel1.Controls.Add(Me.affichage_texte_2102)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        Me.Panel1.Controls.Add(Me.affichage_texte_2100)
        Me.Panel1.Controls.Add(Me.text_echelle)
        Me.Panel1.Controls.Add(Me.affichage_texte_2170)
        Me.Panel1.Controls.Add(Me.combo_echelle)
        Me.Panel1.Controls.Add(Me.affichage_texte_2150)
        Me.Panel1.Controls.Add(Me.increment_base_angle)
        Me.Panel1.Controls.Add(Me.affichage_texte_2140)
        Me.Panel1.Controls.Add(Me.echelle_initiale)
        Me.Panel1.Controls.Add(Me.affichage_texte_2120)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1357, 140)
        Me.Panel1.TabIndex = 38
        '
        'affichage_texte_2120
        '
        Me.affichage_texte_2120.Location = New System.Drawing.Point(5, 8)
        Me.affichage_texte_2120.Name = "affichage_texte_2120"
        Me.affichage_texte_2120.Size = New System.Drawing.Size(170, 20)
        Me.affichage_texte_2120.TabIndex = 39
        Me.affichage_texte_2120.Text = "2120 Echelle initiale"
        Me.affichage_texte_2120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'echelle_initiale
        '
        Me.echelle_initiale.Location = New System.Drawing.Point(180, 6)
        Me.echelle_initiale.Name = "echelle_initiale"
        Me.echelle_initiale.Size = New System.Drawing.Size(70, 22)
        Me.echelle_initiale.TabIndex = 40
        Me.echelle_initiale.Text = "20"
        Me.echelle_initiale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_2140
        '
        Me.affichage_texte_2140.Location = New System.Drawing.Point(5, 36)
        Me.affichage_texte_2140.Name = "affichage_texte_2140"
        Me.affichage_texte_2140.Size = New System.Drawing.Size(170, 20)
        Me.affichage_texte_2140.TabIndex = 41
        Me.affichage_texte_2140.Text = "2140 Incrément d'angle (°)"
        Me.affichage_texte_2140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'increment_base_angle
        '
        Me.increment_base_angle.Location = New System.Drawing.Point(180, 34)
        Me.increment_base_angle.Name = "increment_base_angle"
        Me.increment_base_angle.Size = New System.Drawing.Size(70, 22)
        Me.increment_base_angle.TabIndex = 42
        Me.increment_base_angle.Text = "0.5"
        Me.increment_base_angle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_2150
        '
        Me.affichage_texte_2150.Location = New System.Drawing.Point(5, 64)
        Me.affichage_texte_2150.Name = "affichage_texte_2150"
        Me.affichage_texte_2150.Size = New System.Drawing.Size(170, 20)
        Me.affichage_texte_2150.TabIndex = 43
        Me.affichage_texte_2150.Text = "2150 Echelle"
        Me.affichage_texte_2150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'combo_echelle
        '
        Me.combo_echelle.FormattingEnabled = True
        Me.combo_echelle.Items.AddRange(New Object() {"0.5", "1", "2", "5", "10", "20", "50", "100"})
        Me.combo_echelle.Location = New System.Drawing.Point(180, 62)
        Me.combo_echelle.Name = "combo_echelle"
        Me.combo_echelle.Size = New System.Drawing.Size(70, 24)
        Me.combo_echelle.TabIndex = 44
        '
        'affichage_texte_2170
        '
        Me.affichage_texte_2170.Location = New System.Drawing.Point(5, 92)
        Me.affichage_texte_2170.Name = "affichage_texte_2170"
        Me.affichage_texte_2170.Size = New System.Drawing.Size(170, 20)
        Me.affichage_texte_2170.TabIndex = 45
        Me.affichage_texte_2170.Text = "2170 Echelle courante"
        Me.affichage_texte_2170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'text_echelle
        '
        Me.text_echelle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.text_echelle.Location = New System.Drawing.Point(180, 92)
        Me.text_echelle.Name = "text_echelle"
        Me.text_echelle.Size = New System.Drawing.Size(70, 20)
        Me.text_echelle.TabIndex = 46
        Me.text_echelle.Text = "0.00"
        Me.text_echelle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_2100
        '
        Me.affichage_texte_2100.Location = New System.Drawing.Point(290, 10)
        Me.affichage_texte_2100.Name = "affichage_texte_2100"
        Me.affichage_texte_2100.Size = New System.Drawing.Size(150, 20)
        Me.affichage_texte_2100.TabIndex = 47
        Me.affichage_texte_2100.Text = "2100 Zoom"
        Me.affichage_texte_2100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(445, 3)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(300, 45)
        Me.TrackBar1.TabIndex = 48
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = 1
        '
        'affichage_texte_2102
        '
        Me.affichage_texte_2102.Location = New System.Drawing.Point(290, 62)
        Me.affichage_texte_2102.Name = "affichage_texte_2102"
        Me.affichage_texte_2102.Size = New System.Drawing.Size(150, 20)
        Me.affichage_texte_2102.TabIndex = 49
        Me.affichage_texte_2102.Text = "2102 Rotation"
        Me.affichage_texte_2102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(445, 55)
        Me.TrackBar2.Maximum = 30
        Me.TrackBar2.Minimum = -30
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(300, 45)
        Me.TrackBar2.TabIndex = 50
        Me.TrackBar2.TickFrequency = 5
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(755, 58)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(160, 28)
        Me.Button8.TabIndex = 51
        Me.Button8.Text = "Rotation continue"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(755, 10)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 22)
        Me.NumericUpDown1.TabIndex = 52
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton41
        '
        Me.RadioButton41.Checked = True
        Me.RadioButton41.Location = New System.Drawing.Point(70, 8)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(150, 24)
        Me.RadioButton41.TabIndex = 53
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "Pignon"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.Location = New System.Drawing.Point(70, 54)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(150, 24)
        Me.RadioButton42.TabIndex = 54
        Me.RadioButton42.Text = "Roue"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.Location = New System.Drawing.Point(70, 100)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(150, 24)
        Me.RadioButton43.TabIndex = 55
        Me.RadioButton43.Text = "Couronne"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(8, 3)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox11.TabIndex = 56
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(8, 49)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 57
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(8, 95)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 58
        Me.PictureBox13.TabStop = False
        '
        'CheckBox32
        '
        Me.CheckBox32.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox32.Location = New System.Drawing.Point(230, 20)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox32.TabIndex = 59
        Me.CheckBox32.Text = "2290 Options de taillage"
        Me.CheckBox32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'affichage_texte_2300
        '
        Me.affichage_texte_2300.Location = New System.Drawing.Point(230, 70)
        Me.affichage_texte_2300.Name = "affichage_texte_2300"
        Me.affichage_texte_2300.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte_2300.TabIndex = 60
        Me.affichage_texte_2300.Text = "2300 Nombre de positions"
        Me.affichage_texte_2300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nb_cremaillere
        '
        Me.nb_cremaillere.Location = New System.Drawing.Point(435, 68)
        Me.nb_cremaillere.Name = "nb_cremaillere"
        Me.nb_cremaillere.Size = New System.Drawing.Size(60, 22)
        Me.nb_cremaillere.TabIndex = 61
        Me.nb_cremaillere.Text = "20"
        Me.nb_cremaillere.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(230, 100)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(230, 24)
        Me.CheckBox31.TabIndex = 62
        Me.CheckBox31.Text = "1844 Une seule position"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'affichage_texte_2310
        '
        Me.affichage_texte_2310.Location = New System.Drawing.Point(520, 70)
        Me.affichage_texte_2310.Name = "affichage_texte_2310"
        Me.affichage_texte_2310.Size = New System.Drawing.Size(250, 20)
        Me.affichage_texte_2310.TabIndex = 63
        Me.affichage_texte_2310.Text = "2310 Angle de roulement"
        Me.affichage_texte_2310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar4
        '
        Me.TrackBar4.Location = New System.Drawing.Point(520, 90)
        Me.TrackBar4.Maximum = 100
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(250, 45)
        Me.TrackBar4.TabIndex = 64
        Me.TrackBar4.TickFrequency = 10
        Me.TrackBar4.Value = 100
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rayon_pied_outil)
        Me.GroupBox6.Controls.Add(Me.affichage_texte_1974)
        Me.GroupBox6.Controls.Add(Me.rayon_sommet_outil)
        Me.GroupBox6.Controls.Add(Me.affichage_texte_1972)
        Me.GroupBox6.Controls.Add(Me.nb_dents_outil)
        Me.GroupBox6.Controls.Add(Me.affichage_texte_1976)
        Me.GroupBox6.Location = New System.Drawing.Point(790, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(370, 132)
        Me.GroupBox6.TabIndex = 65
        Me.GroupBox6.Text = "1970 Outil pignon"
        '
        'affichage_texte_1976
        '
        Me.affichage_texte_1976.Location = New System.Drawing.Point(8, 24)
        Me.affichage_texte_1976.Name = "affichage_texte_1976"
        Me.affichage_texte_1976.Size = New System.Drawing.Size(260, 20)
        Me.affichage_texte_1976.TabIndex = 66
        Me.affichage_texte_1976.Text = "1976 Nombre de dents de l'outil"
        Me.affichage_texte_1976.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nb_dents_outil
        '
        Me.nb_dents_outil.FormattingEnabled = True
        Me.nb_dents_outil.Location = New System.Drawing.Point(275, 22)
        Me.nb_dents_outil.Name = "nb_dents_outil"
        Me.nb_dents_outil.Size = New System.Drawing.Size(80, 24)
        Me.nb_dents_outil.TabIndex = 67
        Me.nb_dents_outil.Text = "20"
        '
        'affichage_texte_1972
        '
        Me.affichage_texte_1972.Location = New System.Drawing.Point(8, 56)
        Me.affichage_texte_1972.Name = "affichage_texte_1972"
        Me.affichage_texte_1972.Size = New System.Drawing.Size(260, 20)
        Me.affichage_texte_1972.TabIndex = 68
        Me.affichage_texte_1972.Text = "1972 Rayon de sommet de l'outil"
        Me.affichage_texte_1972.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rayon_sommet_outil
        '
        Me.rayon_sommet_outil.Location = New System.Drawing.Point(275, 54)
        Me.rayon_sommet_outil.Name = "rayon_sommet_outil"
        Me.rayon_sommet_outil.Size = New System.Drawing.Size(80, 22)
        Me.rayon_sommet_outil.TabIndex = 69
        Me.rayon_sommet_outil.Text = "0.2"
        Me.rayon_sommet_outil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_1974
        '
        Me.affichage_texte_1974.Location = New System.Drawing.Point(8, 88)
        Me.affichage_texte_1974.Name = "affichage_texte_1974"
        Me.affichage_texte_1974.Size = New System.Drawing.Size(260, 20)
        Me.affichage_texte_1974.TabIndex = 70
        Me.affichage_texte_1974.Text = "1974 Rayon de pied de l'outil"
        Me.affichage_texte_1974.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rayon_pied_outil
        '
        Me.rayon_pied_outil.Location = New System.Drawing.Point(275, 86)
        Me.rayon_pied_outil.Name = "rayon_pied_outil"
        Me.rayon_pied_outil.Size = New System.Drawing.Size(80, 22)
        Me.rayon_pied_outil.TabIndex = 71
        Me.rayon_pied_outil.Text = "0.2"
        Me.rayon_pied_outil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_2340
        '
        Me.affichage_texte_2340.Location = New System.Drawing.Point(5, 5)
        Me.affichage_texte_2340.Name = "affichage_texte_2340"
        Me.affichage_texte_2340.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte_2340.TabIndex = 72
        Me.affichage_texte_2340.Text = "2340 Points et cercles tangents"
        Me.affichage_texte_2340.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1830
        '
        Me.affichage_texte_1830.Location = New System.Drawing.Point(5, 34)
        Me.affichage_texte_1830.Name = "affichage_texte_1830"
        Me.affichage_texte_1830.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte_1830.TabIndex = 73
        Me.affichage_texte_1830.Text = "1830 Nombre de cercles"
        Me.affichage_texte_1830.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_cercles
        '
        Me.Combo_cercles.FormattingEnabled = True
        Me.Combo_cercles.Location = New System.Drawing.Point(210, 32)
        Me.Combo_cercles.Name = "Combo_cercles"
        Me.Combo_cercles.Size = New System.Drawing.Size(60, 24)
        Me.Combo_cercles.TabIndex = 74
        '
        'affichage_texte_1831
        '
        Me.affichage_texte_1831.Location = New System.Drawing.Point(5, 64)
        Me.affichage_texte_1831.Name = "affichage_texte_1831"
        Me.affichage_texte_1831.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte_1831.TabIndex = 75
        Me.affichage_texte_1831.Text = "1831 Nombre de points"
        Me.affichage_texte_1831.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo_points
        '
        Me.Combo_points.FormattingEnabled = True
        Me.Combo_points.Location = New System.Drawing.Point(210, 62)
        Me.Combo_points.Name = "Combo_points"
        Me.Combo_points.Size = New System.Drawing.Size(60, 24)
        Me.Combo_points.TabIndex = 76
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(5, 96)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(265, 28)
        Me.Button41.TabIndex = 77
        Me.Button41.Text = "1800 Enregistrer les points"
        Me.Button41.UseVisualStyleBackColor = True
        Me.Button41.Visible = False
        '
        'affichage_export_points
        '
        Me.affichage_export_points.Location = New System.Drawing.Point(285, 5)
        Me.affichage_export_points.Multiline = True
        Me.affichage_export_points.Name = "affichage_export_points"
        Me.affichage_export_points.ReadOnly = True
        Me.affichage_export_points.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.affichage_export_points.Size = New System.Drawing.Size(560, 132)
        Me.affichage_export_points.TabIndex = 78
        Me.affichage_export_points.Text = ""
        Me.affichage_export_points.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.affichage_export_points.Visible = False
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.PictureBox22)
        Me.Panel40.Controls.Add(Me.PictureBox21)
        Me.Panel40.Location = New System.Drawing.Point(860, 5)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(150, 60)
        Me.Panel40.TabIndex = 79
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(70, 60)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 80
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(78, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(70, 60)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 81
        Me.PictureBox22.TabStop = False
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.PictureBox23)
        Me.Panel41.Location = New System.Drawing.Point(1015, 5)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(75, 60)
        Me.Panel41.TabIndex = 82
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(70, 60)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 83
        Me.PictureBox23.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton36)
        Me.GroupBox3.Controls.Add(Me.RadioButton34)
        Me.GroupBox3.Controls.Add(Me.RadioButton35)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 140)
        Me.GroupBox3.TabIndex = 84
        Me.GroupBox3.Text = "Température"
        '
        'RadioButton35
        '
        Me.RadioButton35.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton35.TabIndex = 85
        Me.RadioButton35.Text = "3955 Température mini"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.Checked = True
        Me.RadioButton34.Location = New System.Drawing.Point(10, 50)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton34.TabIndex = 86
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "3956 Température 20°C"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.Location = New System.Drawing.Point(10, 78)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(210, 24)
        Me.RadioButton36.TabIndex = 87
        Me.RadioButton36.Text = "3957 Température maxi"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton39)
        Me.GroupBox4.Controls.Add(Me.RadioButton37)
        Me.GroupBox4.Controls.Add(Me.RadioButton38)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox4.Location = New System.Drawing.Point(233, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(150, 140)
        Me.GroupBox4.TabIndex = 88
        Me.GroupBox4.Text = "Humidité"
        '
        'RadioButton38
        '
        Me.RadioButton38.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(130, 24)
        Me.RadioButton38.TabIndex = 89
        Me.RadioButton38.Text = "HR 0%"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.Checked = True
        Me.RadioButton37.Location = New System.Drawing.Point(10, 50)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(130, 24)
        Me.RadioButton37.TabIndex = 90
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "HR 50%"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.Location = New System.Drawing.Point(10, 78)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(130, 24)
        Me.RadioButton39.TabIndex = 91
        Me.RadioButton39.Text = "HR 100%"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.CheckBox_Prf_Maxi)
        Me.Panel8.Controls.Add(Me.CheckBox_Prf_Mini)
        Me.Panel8.Controls.Add(Me.CheckBox_Prf_Milieu_Tol)
        Me.Panel8.Controls.Add(Me.CheckBox_Prf_Nominal)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(383, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(977, 140)
        Me.Panel8.TabIndex = 92
        '
        'CheckBox_Prf_Nominal
        '
        Me.CheckBox_Prf_Nominal.Checked = True
        Me.CheckBox_Prf_Nominal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Prf_Nominal.Location = New System.Drawing.Point(10, 8)
        Me.CheckBox_Prf_Nominal.Name = "CheckBox_Prf_Nominal"
        Me.CheckBox_Prf_Nominal.Size = New System.Drawing.Size(250, 24)
        Me.CheckBox_Prf_Nominal.TabIndex = 93
        Me.CheckBox_Prf_Nominal.Text = "4255 Profil nominal"
        Me.CheckBox_Prf_Nominal.UseVisualStyleBackColor = True
        '
        'CheckBox_Prf_Milieu_Tol
        '
        Me.CheckBox_Prf_Milieu_Tol.Location = New System.Drawing.Point(10, 36)
        Me.CheckBox_Prf_Milieu_Tol.Name = "CheckBox_Prf_Milieu_Tol"
        Me.CheckBox_Prf_Milieu_Tol.Size = New System.Drawing.Size(250, 24)
        Me.CheckBox_Prf_Milieu_Tol.TabIndex = 94
        Me.CheckBox_Prf_Milieu_Tol.Text = "4265 Profil milieu de tolérance"
        Me.CheckBox_Prf_Milieu_Tol.UseVisualStyleBackColor = True
        '
        'CheckBox_Prf_Mini
        '
        Me.CheckBox_Prf_Mini.Location = New System.Drawing.Point(10, 64)
        Me.CheckBox_Prf_Mini.Name = "CheckBox_Prf_Mini"
        Me.CheckBox_Prf_Mini.Size = New System.Drawing.Size(250, 24)
        Me.CheckBox_Prf_Mini.TabIndex = 95
        Me.CheckBox_Prf_Mini.Text = "4275 Profil mini"
        Me.CheckBox_Prf_Mini.UseVisualStyleBackColor = True
        '
        'CheckBox_Prf_Maxi
        '
        Me.CheckBox_Prf_Maxi.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox_Prf_Maxi.Name = "CheckBox_Prf_Maxi"
        Me.CheckBox_Prf_Maxi.Size = New System.Drawing.Size(250, 24)
        Me.CheckBox_Prf_Maxi.TabIndex = 96
        Me.CheckBox_Prf_Maxi.Text = "4285 Profil maxi"
        Me.CheckBox_Prf_Maxi.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox2)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(383, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(977, 140)
        Me.Panel9.TabIndex = 97
        Me.Panel9.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton33)
        Me.GroupBox2.Controls.Add(Me.RadioButton32)
        Me.GroupBox2.Controls.Add(Me.RadioButton31)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 136)
        Me.GroupBox2.TabIndex = 98
        Me.GroupBox2.Text = "Jeu"
        '
        'RadioButton31
        '
        Me.RadioButton31.Checked = True
        Me.RadioButton31.Location = New System.Drawing.Point(10, 22)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(200, 24)
        Me.RadioButton31.TabIndex = 99
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "3996 Milieu de tolérance"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.Location = New System.Drawing.Point(10, 50)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(200, 24)
        Me.RadioButton32.TabIndex = 100
        Me.RadioButton32.Text = "3995 Jeu mini"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.Location = New System.Drawing.Point(10, 78)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(200, 24)
        Me.RadioButton33.TabIndex = 101
        Me.RadioButton33.Text = "3997 Jeu maxi"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Button25)
        Me.Panel7.Controls.Add(Me.Button24)
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Rbtn_zoom)
        Me.Panel7.Controls.Add(Me.Rbtn_zoom_fenetre)
        Me.Panel7.Controls.Add(Me.Rbtn_deplacer)
        Me.Panel7.Controls.Add(Me.Rbtn_rotation)
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(620, 66)
        Me.Panel7.TabIndex = 102
        '
        'Rbtn_rotation
        '
        Me.Rbtn_rotation.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn_rotation.Location = New System.Drawing.Point(3, 3)
        Me.Rbtn_rotation.Name = "Rbtn_rotation"
        Me.Rbtn_rotation.Size = New System.Drawing.Size(100, 28)
        Me.Rbtn_rotation.TabIndex = 103
        Me.Rbtn_rotation.Text = "Rotation"
        Me.Rbtn_rotation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rbtn_rotation.UseVisualStyleBackColor = True
        '
        'Rbtn_deplacer
        '
        Me.Rbtn_deplacer.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn_deplacer.Location = New System.Drawing.Point(105, 3)
        Me.Rbtn_deplacer.Name = "Rbtn_deplacer"
        Me.Rbtn_deplacer.Size = New System.Drawing.Size(100, 28)
        Me.Rbtn_deplacer.TabIndex = 104
        Me.Rbtn_deplacer.Text = "Déplacer"
        Me.Rbtn_deplacer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rbtn_deplacer.UseVisualStyleBackColor = True
        '
        'Rbtn_zoom_fenetre
        '
        Me.Rbtn_zoom_fenetre.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn_zoom_fenetre.Location = New System.Drawing.Point(207, 3)
        Me.Rbtn_zoom_fenetre.Name = "Rbtn_zoom_fenetre"
        Me.Rbtn_zoom_fenetre.Size = New System.Drawing.Size(100, 28)
        Me.Rbtn_zoom_fenetre.TabIndex = 105
        Me.Rbtn_zoom_fenetre.Text = "Zoom fenêtre"
        Me.Rbtn_zoom_fenetre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rbtn_zoom_fenetre.UseVisualStyleBackColor = True
        '
        'Rbtn_zoom
        '
        Me.Rbtn_zoom.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rbtn_zoom.Location = New System.Drawing.Point(309, 3)
        Me.Rbtn_zoom.Name = "Rbtn_zoom"
        Me.Rbtn_zoom.Size = New System.Drawing.Size(100, 28)
        Me.Rbtn_zoom.TabIndex = 106
        Me.Rbtn_zoom.Text = "Zoom"
        Me.Rbtn_zoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Rbtn_zoom.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(411, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 107
        Me.Button1.Text = "Réinitialiser"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(513, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 28)
        Me.Button4.TabIndex = 108
        Me.Button4.Text = "Train complet"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoEllipsis = True
        Me.Button2.Location = New System.Drawing.Point(3, 33)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "Imprimer"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoEllipsis = True
        Me.Button3.Location = New System.Drawing.Point(105, 33)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 28)
        Me.Button3.TabIndex = 110
        Me.Button3.Text = "Enregistrer"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AutoEllipsis = True
        Me.Button6.Location = New System.Drawing.Point(207, 33)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 28)
        Me.Button6.TabIndex = 111
        Me.Button6.Text = "3D"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoEllipsis = True
        Me.Button5.Location = New System.Drawing.Point(309, 33)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 28)
        Me.Button5.TabIndex = 112
        Me.Button5.Text = "3D réglages"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.AutoEllipsis = True
        Me.Button24.Location = New System.Drawing.Point(411, 33)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(100, 28)
        Me.Button24.TabIndex = 113
        Me.Button24.Text = "7010 Epure"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.AutoEllipsis = True
        Me.Button25.Location = New System.Drawing.Point(513, 33)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(100, 28)
        Me.Button25.TabIndex = 114
        Me.Button25.Text = "7011 Trait"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.Control
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.RadioButton03)
        Me.Panel20.Controls.Add(Me.PictureBox3)
        Me.Panel20.Controls.Add(Me.RadioButton02)
        Me.Panel20.Controls.Add(Me.PictureBox2)
        Me.Panel20.Controls.Add(Me.RadioButton01)
        Me.Panel20.Controls.Add(Me.PictureBox1)
        Me.Panel20.Controls.Add(Me.Button_1)
        Me.Panel20.Location = New System.Drawing.Point(3, 75)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(380, 146)
        Me.Panel20.TabIndex = 115
        Me.Panel20.Visible = False
        '
        'Button_1
        '
        Me.Button_1.Location = New System.Drawing.Point(1, 1)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(30, 28)
        Me.Button_1.TabIndex = 116
        Me.Button_1.Text = "<"
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(34, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 117
        Me.PictureBox1.TabStop = False
        '
        'RadioButton01
        '
        Me.RadioButton01.Checked = True
        Me.RadioButton01.Location = New System.Drawing.Point(34, 88)
        Me.RadioButton01.Name = "RadioButton01"
        Me.RadioButton01.Size = New System.Drawing.Size(110, 54)
        Me.RadioButton01.TabIndex = 118
        Me.RadioButton01.TabStop = True
        Me.RadioButton01.Text = "1940 Pignon"
        Me.RadioButton01.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(148, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 119
        Me.PictureBox2.TabStop = False
        '
        'RadioButton02
        '
        Me.RadioButton02.Location = New System.Drawing.Point(148, 88)
        Me.RadioButton02.Name = "RadioButton02"
        Me.RadioButton02.Size = New System.Drawing.Size(110, 54)
        Me.RadioButton02.TabIndex = 120
        Me.RadioButton02.Text = "1941 Couronne"
        Me.RadioButton02.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(262, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(110, 80)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 121
        Me.PictureBox3.TabStop = False
        '
        'RadioButton03
        '
        Me.RadioButton03.Location = New System.Drawing.Point(262, 88)
        Me.RadioButton03.Name = "RadioButton03"
        Me.RadioButton03.Size = New System.Drawing.Size(110, 54)
        Me.RadioButton03.TabIndex = 122
        Me.RadioButton03.Text = "1942 train épicycloïdal complet"
        Me.RadioButton03.UseVisualStyleBackColor = True
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.SystemColors.Control
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.PictureBox6)
        Me.Panel50.Controls.Add(Me.PictureBox5)
        Me.Panel50.Controls.Add(Me.PictureBox4)
        Me.Panel50.Controls.Add(Me.Button50)
        Me.Panel50.Controls.Add(Me.TextBox5)
        Me.Panel50.Controls.Add(Me.affichage_texte_1953)
        Me.Panel50.Controls.Add(Me.TextBox4)
        Me.Panel50.Controls.Add(Me.affichage_texte_1952)
        Me.Panel50.Controls.Add(Me.affichage_texte1_1957)
        Me.Panel50.Controls.Add(Me.TextBox3)
        Me.Panel50.Controls.Add(Me.affichage_texte_1957)
        Me.Panel50.Controls.Add(Me.affichage_texte1_1956)
        Me.Panel50.Controls.Add(Me.TextBox2)
        Me.Panel50.Controls.Add(Me.affichage_texte_1956)
        Me.Panel50.Controls.Add(Me.affichage_texte2_1955)
        Me.Panel50.Controls.Add(Me.affichage_texte1_1955)
        Me.Panel50.Controls.Add(Me.TextBox1)
        Me.Panel50.Controls.Add(Me.affichage_texte_1955)
        Me.Panel50.Controls.Add(Me.Button51)
        Me.Panel50.Controls.Add(Me.affichage_texte_1950)
        Me.Panel50.Location = New System.Drawing.Point(100, 10)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(590, 215)
        Me.Panel50.TabIndex = 123
        Me.Panel50.Visible = False
        '
        'affichage_texte_1950
        '
        Me.affichage_texte_1950.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1950.Location = New System.Drawing.Point(5, 5)
        Me.affichage_texte_1950.Name = "affichage_texte_1950"
        Me.affichage_texte_1950.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_1950.TabIndex = 124
        Me.affichage_texte_1950.Text = "1950 Outil crémaillère de taillage"
        Me.affichage_texte_1950.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(550, 2)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(34, 28)
        Me.Button51.TabIndex = 125
        Me.Button51.Text = "X"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'affichage_texte_1955
        '
        Me.affichage_texte_1955.Location = New System.Drawing.Point(5, 34)
        Me.affichage_texte_1955.Name = "affichage_texte_1955"
        Me.affichage_texte_1955.Size = New System.Drawing.Size(232, 20)
        Me.affichage_texte_1955.TabIndex = 126
        Me.affichage_texte_1955.Text = "1955 Angle de pression de l'outil"
        Me.affichage_texte_1955.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(240, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 22)
        Me.TextBox1.TabIndex = 127
        Me.TextBox1.Text = "20"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_1955
        '
        Me.affichage_texte1_1955.Location = New System.Drawing.Point(323, 34)
        Me.affichage_texte1_1955.Name = "affichage_texte1_1955"
        Me.affichage_texte1_1955.Size = New System.Drawing.Size(20, 20)
        Me.affichage_texte1_1955.TabIndex = 128
        Me.affichage_texte1_1955.Text = "°"
        Me.affichage_texte1_1955.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte2_1955
        '
        Me.affichage_texte2_1955.Location = New System.Drawing.Point(343, 34)
        Me.affichage_texte2_1955.Name = "affichage_texte2_1955"
        Me.affichage_texte2_1955.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte2_1955.TabIndex = 129
        Me.affichage_texte2_1955.Text = "αn"
        Me.affichage_texte2_1955.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1956
        '
        Me.affichage_texte_1956.Location = New System.Drawing.Point(5, 62)
        Me.affichage_texte_1956.Name = "affichage_texte_1956"
        Me.affichage_texte_1956.Size = New System.Drawing.Size(232, 20)
        Me.affichage_texte_1956.TabIndex = 130
        Me.affichage_texte_1956.Text = "1956 Module de l'outil"
        Me.affichage_texte_1956.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(240, 60)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(80, 22)
        Me.TextBox2.TabIndex = 131
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_1956
        '
        Me.affichage_texte1_1956.Location = New System.Drawing.Point(323, 62)
        Me.affichage_texte1_1956.Name = "affichage_texte1_1956"
        Me.affichage_texte1_1956.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte1_1956.TabIndex = 132
        Me.affichage_texte1_1956.Text = "mm"
        Me.affichage_texte1_1956.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1957
        '
        Me.affichage_texte_1957.Location = New System.Drawing.Point(5, 90)
        Me.affichage_texte_1957.Name = "affichage_texte_1957"
        Me.affichage_texte_1957.Size = New System.Drawing.Size(232, 20)
        Me.affichage_texte_1957.TabIndex = 133
        Me.affichage_texte_1957.Text = "1957 Pas axial de l'outil"
        Me.affichage_texte_1957.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(240, 88)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(80, 22)
        Me.TextBox3.TabIndex = 134
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_1957
        '
        Me.affichage_texte1_1957.Location = New System.Drawing.Point(323, 90)
        Me.affichage_texte1_1957.Name = "affichage_texte1_1957"
        Me.affichage_texte1_1957.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte1_1957.TabIndex = 135
        Me.affichage_texte1_1957.Text = "mm"
        Me.affichage_texte1_1957.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1952
        '
        Me.affichage_texte_1952.Location = New System.Drawing.Point(5, 118)
        Me.affichage_texte_1952.Name = "affichage_texte_1952"
        Me.affichage_texte_1952.Size = New System.Drawing.Size(232, 20)
        Me.affichage_texte_1952.TabIndex = 136
        Me.affichage_texte_1952.Text = "1952 Diamètre de la pige"
        Me.affichage_texte_1952.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(240, 116)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 22)
        Me.TextBox4.TabIndex = 137
        Me.TextBox4.Text = "2"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_1953
        '
        Me.affichage_texte_1953.Location = New System.Drawing.Point(5, 146)
        Me.affichage_texte_1953.Name = "affichage_texte_1953"
        Me.affichage_texte_1953.Size = New System.Drawing.Size(232, 20)
        Me.affichage_texte_1953.TabIndex = 138
        Me.affichage_texte_1953.Text = "1953 Cote sur pige"
        Me.affichage_texte_1953.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(240, 144)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(80, 22)
        Me.TextBox5.TabIndex = 139
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(5, 178)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(315, 28)
        Me.Button50.TabIndex = 140
        Me.Button50.Text = "1958 Tracer la pige"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(380, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 141
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(448, 40)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 142
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(516, 40)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 143
        Me.PictureBox6.TabStop = False
        '
        'nom_epure
        '
        Me.nom_epure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.nom_epure.BackColor = System.Drawing.Color.White
        Me.nom_epure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_epure.Location = New System.Drawing.Point(10, 520)
        Me.nom_epure.Name = "nom_epure"
        Me.nom_epure.Size = New System.Drawing.Size(600, 22)
        Me.nom_epure.TabIndex = 144
        Me.nom_epure.Text = ""
        Me.nom_epure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_2110
        '
        Me.affichage_texte_2110.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_2110.BackColor = System.Drawing.Color.White
        Me.affichage_texte_2110.Location = New System.Drawing.Point(10, 546)
        Me.affichage_texte_2110.Name = "affichage_texte_2110"
        Me.affichage_texte_2110.Size = New System.Drawing.Size(110, 20)
        Me.affichage_texte_2110.TabIndex = 145
        Me.affichage_texte_2110.Text = "2110 Echelle"
        Me.affichage_texte_2110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_2112
        '
        Me.affichage_texte_2112.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_2112.BackColor = System.Drawing.Color.White
        Me.affichage_texte_2112.Location = New System.Drawing.Point(10, 572)
        Me.affichage_texte_2112.Name = "affichage_texte_2112"
        Me.affichage_texte_2112.Size = New System.Drawing.Size(110, 20)
        Me.affichage_texte_2112.TabIndex = 146
        Me.affichage_texte_2112.Text = "2112 Longueur"
        Me.affichage_texte_2112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_0
        '
        Me.affichage_texte_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_0.BackColor = System.Drawing.Color.White
        Me.affichage_texte_0.Location = New System.Drawing.Point(125, 546)
        Me.affichage_texte_0.Name = "affichage_texte_0"
        Me.affichage_texte_0.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte_0.TabIndex = 147
        Me.affichage_texte_0.Text = ""
        Me.affichage_texte_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line1_0
        '
        Me.Line1_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Line1_0.BackColor = System.Drawing.Color.Black
        Me.Line1_0.Location = New System.Drawing.Point(125, 582)
        Me.Line1_0.Name = "Line1_0"
        Me.Line1_0.Size = New System.Drawing.Size(34, 1)
        Me.Line1_0.TabIndex = 148
        Me.Line1_0.Text = ""
        Me.Line1_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line1_1
        '
        Me.Line1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Line1_1.BackColor = System.Drawing.Color.Black
        Me.Line1_1.Location = New System.Drawing.Point(125, 577)
        Me.Line1_1.Name = "Line1_1"
        Me.Line1_1.Size = New System.Drawing.Size(1, 10)
        Me.Line1_1.TabIndex = 149
        Me.Line1_1.Text = ""
        Me.Line1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line1_2
        '
        Me.Line1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Line1_2.BackColor = System.Drawing.Color.Black
        Me.Line1_2.Location = New System.Drawing.Point(158, 577)
        Me.Line1_2.Name = "Line1_2"
        Me.Line1_2.Size = New System.Drawing.Size(1, 10)
        Me.Line1_2.TabIndex = 150
        Me.Line1_2.Text = ""
        Me.Line1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(133, 580)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1, 3)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(141, 580)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1, 3)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = ""
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(150, 580)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 3)
        Me.Label5.TabIndex = 153
        Me.Label5.Text = ""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(141, 578)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1, 5)
        Me.Label6.TabIndex = 154
        Me.Label6.Text = ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'index_echelle
        '
        Me.index_echelle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.index_echelle.BackColor = System.Drawing.Color.White
        Me.index_echelle.Location = New System.Drawing.Point(165, 572)
        Me.index_echelle.Name = "index_echelle"
        Me.index_echelle.Size = New System.Drawing.Size(60, 20)
        Me.index_echelle.TabIndex = 155
        Me.index_echelle.Text = "0.00"
        Me.index_echelle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Controls.Add(Me.TabPage22)
        Me.TabControl2.Location = New System.Drawing.Point(355, 80)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(640, 360)
        Me.TabControl2.TabIndex = 156
        Me.TabControl2.Visible = False
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.Button21)
        Me.TabPage21.Controls.Add(Me.Panel12)
        Me.TabPage21.Controls.Add(Me.X3D_vitesse_rotation)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7090)
        Me.TabPage21.Controls.Add(Me.X3D_sens_rotation)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7080)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_axes)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7070)
        Me.TabPage21.Controls.Add(Me.X3D_decalage_Z3)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_dprim3)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_faces3)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_dents3)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_elem3)
        Me.TabPage21.Controls.Add(Me.X3D_transparence3)
        Me.TabPage21.Controls.Add(Me.X3D_color3)
        Me.TabPage21.Controls.Add(Me.X3D_decalage_Z2)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_dprim2)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_faces2)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_dents2)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_elem2)
        Me.TabPage21.Controls.Add(Me.X3D_transparence2)
        Me.TabPage21.Controls.Add(Me.X3D_color2)
        Me.TabPage21.Controls.Add(Me.X3D_decalage_Z1)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_dprim1)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_faces1)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_dents1)
        Me.TabPage21.Controls.Add(Me.X3D_afficher_elem1)
        Me.TabPage21.Controls.Add(Me.X3D_transparence1)
        Me.TabPage21.Controls.Add(Me.X3D_color1)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7110)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7100)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7060)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7050)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7040)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7030)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7020)
        Me.TabPage21.Controls.Add(Me.PictureBox7)
        Me.TabPage21.Controls.Add(Me.affichage_texte_7010)
        Me.TabPage21.Location = New System.Drawing.Point(4, 25)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(632, 331)
        Me.TabPage21.TabIndex = 157
        Me.TabPage21.Text = "7010 Paramètres généraux"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.Button22)
        Me.TabPage22.Controls.Add(Me.ColorOutilTaillage)
        Me.TabPage22.Controls.Add(Me.affichage_texte_1330)
        Me.TabPage22.Controls.Add(Me.Panel31)
        Me.TabPage22.Controls.Add(Me.Panel30)
        Me.TabPage22.Controls.Add(Me.affichage_texte_7011)
        Me.TabPage22.Location = New System.Drawing.Point(4, 25)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(632, 331)
        Me.TabPage22.TabIndex = 158
        Me.TabPage22.Text = "7011 Configuration du trait"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'affichage_texte_7010
        '
        Me.affichage_texte_7010.Location = New System.Drawing.Point(5, 5)
        Me.affichage_texte_7010.Name = "affichage_texte_7010"
        Me.affichage_texte_7010.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_7010.TabIndex = 159
        Me.affichage_texte_7010.Text = "7010 Paramètres généraux de l'épure 3D"
        Me.affichage_texte_7010.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(560, 5)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(60, 40)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 160
        Me.PictureBox7.TabStop = False
        '
        'affichage_texte_7020
        '
        Me.affichage_texte_7020.Location = New System.Drawing.Point(10, 40)
        Me.affichage_texte_7020.Name = "affichage_texte_7020"
        Me.affichage_texte_7020.Size = New System.Drawing.Size(58, 34)
        Me.affichage_texte_7020.TabIndex = 161
        Me.affichage_texte_7020.Text = "7020 Couleur"
        Me.affichage_texte_7020.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte_7030
        '
        Me.affichage_texte_7030.Location = New System.Drawing.Point(70, 40)
        Me.affichage_texte_7030.Name = "affichage_texte_7030"
        Me.affichage_texte_7030.Size = New System.Drawing.Size(88, 34)
        Me.affichage_texte_7030.TabIndex = 162
        Me.affichage_texte_7030.Text = "7030 Transparence"
        Me.affichage_texte_7030.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte_7040
        '
        Me.affichage_texte_7040.Location = New System.Drawing.Point(160, 40)
        Me.affichage_texte_7040.Name = "affichage_texte_7040"
        Me.affichage_texte_7040.Size = New System.Drawing.Size(83, 34)
        Me.affichage_texte_7040.TabIndex = 163
        Me.affichage_texte_7040.Text = "7040 Elément"
        Me.affichage_texte_7040.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte_7050
        '
        Me.affichage_texte_7050.Location = New System.Drawing.Point(245, 40)
        Me.affichage_texte_7050.Name = "affichage_texte_7050"
        Me.affichage_texte_7050.Size = New System.Drawing.Size(73, 34)
        Me.affichage_texte_7050.TabIndex = 164
        Me.affichage_texte_7050.Text = "7050 Dents"
        Me.affichage_texte_7050.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte_7060
        '
        Me.affichage_texte_7060.Location = New System.Drawing.Point(320, 40)
        Me.affichage_texte_7060.Name = "affichage_texte_7060"
        Me.affichage_texte_7060.Size = New System.Drawing.Size(73, 34)
        Me.affichage_texte_7060.TabIndex = 165
        Me.affichage_texte_7060.Text = "7060 Faces"
        Me.affichage_texte_7060.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte_7100
        '
        Me.affichage_texte_7100.Location = New System.Drawing.Point(395, 40)
        Me.affichage_texte_7100.Name = "affichage_texte_7100"
        Me.affichage_texte_7100.Size = New System.Drawing.Size(83, 34)
        Me.affichage_texte_7100.TabIndex = 166
        Me.affichage_texte_7100.Text = "7100 Primitif"
        Me.affichage_texte_7100.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte_7110
        '
        Me.affichage_texte_7110.Location = New System.Drawing.Point(480, 40)
        Me.affichage_texte_7110.Name = "affichage_texte_7110"
        Me.affichage_texte_7110.Size = New System.Drawing.Size(140, 34)
        Me.affichage_texte_7110.TabIndex = 167
        Me.affichage_texte_7110.Text = "7110 Décalage Z"
        Me.affichage_texte_7110.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'X3D_color1
        '
        Me.X3D_color1.BackColor = System.Drawing.Color.RoyalBlue
        Me.X3D_color1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X3D_color1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X3D_color1.Location = New System.Drawing.Point(15, 84)
        Me.X3D_color1.Name = "X3D_color1"
        Me.X3D_color1.Size = New System.Drawing.Size(40, 18)
        Me.X3D_color1.TabIndex = 168
        Me.X3D_color1.Text = ""
        '
        'X3D_transparence1
        '
        Me.X3D_transparence1.FormattingEnabled = True
        Me.X3D_transparence1.Items.AddRange(New Object() {"0", "0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9"})
        Me.X3D_transparence1.Location = New System.Drawing.Point(70, 82)
        Me.X3D_transparence1.Name = "X3D_transparence1"
        Me.X3D_transparence1.Size = New System.Drawing.Size(70, 24)
        Me.X3D_transparence1.TabIndex = 169
        '
        'X3D_afficher_elem1
        '
        Me.X3D_afficher_elem1.Checked = True
        Me.X3D_afficher_elem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_elem1.Location = New System.Drawing.Point(175, 82)
        Me.X3D_afficher_elem1.Name = "X3D_afficher_elem1"
        Me.X3D_afficher_elem1.Size = New System.Drawing.Size(40, 24)
        Me.X3D_afficher_elem1.TabIndex = 170
        Me.X3D_afficher_elem1.Text = "1"
        Me.X3D_afficher_elem1.UseVisualStyleBackColor = True
        '
        'X3D_afficher_dents1
        '
        Me.X3D_afficher_dents1.Checked = True
        Me.X3D_afficher_dents1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_dents1.Location = New System.Drawing.Point(255, 82)
        Me.X3D_afficher_dents1.Name = "X3D_afficher_dents1"
        Me.X3D_afficher_dents1.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_dents1.TabIndex = 171
        Me.X3D_afficher_dents1.Text = ""
        Me.X3D_afficher_dents1.UseVisualStyleBackColor = True
        '
        'X3D_afficher_faces1
        '
        Me.X3D_afficher_faces1.Checked = True
        Me.X3D_afficher_faces1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_faces1.Location = New System.Drawing.Point(330, 82)
        Me.X3D_afficher_faces1.Name = "X3D_afficher_faces1"
        Me.X3D_afficher_faces1.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_faces1.TabIndex = 172
        Me.X3D_afficher_faces1.Text = ""
        Me.X3D_afficher_faces1.UseVisualStyleBackColor = True
        '
        'X3D_afficher_dprim1
        '
        Me.X3D_afficher_dprim1.Location = New System.Drawing.Point(405, 82)
        Me.X3D_afficher_dprim1.Name = "X3D_afficher_dprim1"
        Me.X3D_afficher_dprim1.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_dprim1.TabIndex = 173
        Me.X3D_afficher_dprim1.Text = ""
        Me.X3D_afficher_dprim1.UseVisualStyleBackColor = True
        '
        'X3D_decalage_Z1
        '
        Me.X3D_decalage_Z1.FormattingEnabled = True
        Me.X3D_decalage_Z1.Items.AddRange(New Object() {"0", "-10", "-5", "5", "10", "20", "50"})
        Me.X3D_decalage_Z1.Location = New System.Drawing.Point(480, 82)
        Me.X3D_decalage_Z1.Name = "X3D_decalage_Z1"
        Me.X3D_decalage_Z1.Size = New System.Drawing.Size(70, 24)
        Me.X3D_decalage_Z1.TabIndex = 174
        Me.X3D_decalage_Z1.Text = "0"
        '
        'X3D_color2
        '
        Me.X3D_color2.BackColor = System.Drawing.Color.IndianRed
        Me.X3D_color2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X3D_color2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X3D_color2.Location = New System.Drawing.Point(15, 116)
        Me.X3D_color2.Name = "X3D_color2"
        Me.X3D_color2.Size = New System.Drawing.Size(40, 18)
        Me.X3D_color2.TabIndex = 175
        Me.X3D_color2.Text = ""
        '
        'X3D_transparence2
        '
        Me.X3D_transparence2.FormattingEnabled = True
        Me.X3D_transparence2.Items.AddRange(New Object() {"0", "0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9"})
        Me.X3D_transparence2.Location = New System.Drawing.Point(70, 114)
        Me.X3D_transparence2.Name = "X3D_transparence2"
        Me.X3D_transparence2.Size = New System.Drawing.Size(70, 24)
        Me.X3D_transparence2.TabIndex = 176
        '
        'X3D_afficher_elem2
        '
        Me.X3D_afficher_elem2.Checked = True
        Me.X3D_afficher_elem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_elem2.Location = New System.Drawing.Point(175, 114)
        Me.X3D_afficher_elem2.Name = "X3D_afficher_elem2"
        Me.X3D_afficher_elem2.Size = New System.Drawing.Size(40, 24)
        Me.X3D_afficher_elem2.TabIndex = 177
        Me.X3D_afficher_elem2.Text = "2"
        Me.X3D_afficher_elem2.UseVisualStyleBackColor = True
        '
        'X3D_afficher_dents2
        '
        Me.X3D_afficher_dents2.Checked = True
        Me.X3D_afficher_dents2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_dents2.Location = New System.Drawing.Point(255, 114)
        Me.X3D_afficher_dents2.Name = "X3D_afficher_dents2"
        Me.X3D_afficher_dents2.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_dents2.TabIndex = 178
        Me.X3D_afficher_dents2.Text = ""
        Me.X3D_afficher_dents2.UseVisualStyleBackColor = True
        '
        'X3D_afficher_faces2
        '
        Me.X3D_afficher_faces2.Checked = True
        Me.X3D_afficher_faces2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_faces2.Location = New System.Drawing.Point(330, 114)
        Me.X3D_afficher_faces2.Name = "X3D_afficher_faces2"
        Me.X3D_afficher_faces2.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_faces2.TabIndex = 179
        Me.X3D_afficher_faces2.Text = ""
        Me.X3D_afficher_faces2.UseVisualStyleBackColor = True
        '
        'X3D_afficher_dprim2
        '
        Me.X3D_afficher_dprim2.Location = New System.Drawing.Point(405, 114)
        Me.X3D_afficher_dprim2.Name = "X3D_afficher_dprim2"
        Me.X3D_afficher_dprim2.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_dprim2.TabIndex = 180
        Me.X3D_afficher_dprim2.Text = ""
        Me.X3D_afficher_dprim2.UseVisualStyleBackColor = True
        '
        'X3D_decalage_Z2
        '
        Me.X3D_decalage_Z2.FormattingEnabled = True
        Me.X3D_decalage_Z2.Items.AddRange(New Object() {"0", "-10", "-5", "5", "10", "20", "50"})
        Me.X3D_decalage_Z2.Location = New System.Drawing.Point(480, 114)
        Me.X3D_decalage_Z2.Name = "X3D_decalage_Z2"
        Me.X3D_decalage_Z2.Size = New System.Drawing.Size(70, 24)
        Me.X3D_decalage_Z2.TabIndex = 181
        Me.X3D_decalage_Z2.Text = "0"
        '
        'X3D_color3
        '
        Me.X3D_color3.BackColor = System.Drawing.Color.SeaGreen
        Me.X3D_color3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X3D_color3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.X3D_color3.Location = New System.Drawing.Point(15, 148)
        Me.X3D_color3.Name = "X3D_color3"
        Me.X3D_color3.Size = New System.Drawing.Size(40, 18)
        Me.X3D_color3.TabIndex = 182
        Me.X3D_color3.Text = ""
        '
        'X3D_transparence3
        '
        Me.X3D_transparence3.FormattingEnabled = True
        Me.X3D_transparence3.Items.AddRange(New Object() {"0", "0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9"})
        Me.X3D_transparence3.Location = New System.Drawing.Point(70, 146)
        Me.X3D_transparence3.Name = "X3D_transparence3"
        Me.X3D_transparence3.Size = New System.Drawing.Size(70, 24)
        Me.X3D_transparence3.TabIndex = 183
        '
        'X3D_afficher_elem3
        '
        Me.X3D_afficher_elem3.Checked = True
        Me.X3D_afficher_elem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_elem3.Location = New System.Drawing.Point(175, 146)
        Me.X3D_afficher_elem3.Name = "X3D_afficher_elem3"
        Me.X3D_afficher_elem3.Size = New System.Drawing.Size(40, 24)
        Me.X3D_afficher_elem3.TabIndex = 184
        Me.X3D_afficher_elem3.Text = "3"
        Me.X3D_afficher_elem3.UseVisualStyleBackColor = True
        '
        'X3D_afficher_dents3
        '
        Me.X3D_afficher_dents3.Checked = True
        Me.X3D_afficher_dents3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_dents3.Location = New System.Drawing.Point(255, 146)
        Me.X3D_afficher_dents3.Name = "X3D_afficher_dents3"
        Me.X3D_afficher_dents3.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_dents3.TabIndex = 185
        Me.X3D_afficher_dents3.Text = ""
        Me.X3D_afficher_dents3.UseVisualStyleBackColor = True
        '
        'X3D_afficher_faces3
        '
        Me.X3D_afficher_faces3.Checked = True
        Me.X3D_afficher_faces3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_faces3.Location = New System.Drawing.Point(330, 146)
        Me.X3D_afficher_faces3.Name = "X3D_afficher_faces3"
        Me.X3D_afficher_faces3.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_faces3.TabIndex = 186
        Me.X3D_afficher_faces3.Text = ""
        Me.X3D_afficher_faces3.UseVisualStyleBackColor = True
        '
        'X3D_afficher_dprim3
        '
        Me.X3D_afficher_dprim3.Location = New System.Drawing.Point(405, 146)
        Me.X3D_afficher_dprim3.Name = "X3D_afficher_dprim3"
        Me.X3D_afficher_dprim3.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_dprim3.TabIndex = 187
        Me.X3D_afficher_dprim3.Text = ""
        Me.X3D_afficher_dprim3.UseVisualStyleBackColor = True
        '
        'X3D_decalage_Z3
        '
        Me.X3D_decalage_Z3.FormattingEnabled = True
        Me.X3D_decalage_Z3.Items.AddRange(New Object() {"0", "-10", "-5", "5", "10", "20", "50"})
        Me.X3D_decalage_Z3.Location = New System.Drawing.Point(480, 146)
        Me.X3D_decalage_Z3.Name = "X3D_decalage_Z3"
        Me.X3D_decalage_Z3.Size = New System.Drawing.Size(70, 24)
        Me.X3D_decalage_Z3.TabIndex = 188
        Me.X3D_decalage_Z3.Text = "0"
        '
        'affichage_texte_7070
        '
        Me.affichage_texte_7070.Location = New System.Drawing.Point(10, 190)
        Me.affichage_texte_7070.Name = "affichage_texte_7070"
        Me.affichage_texte_7070.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte_7070.TabIndex = 189
        Me.affichage_texte_7070.Text = "7070 Axes"
        Me.affichage_texte_7070.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'X3D_afficher_axes
        '
        Me.X3D_afficher_axes.Checked = True
        Me.X3D_afficher_axes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.X3D_afficher_axes.Location = New System.Drawing.Point(215, 188)
        Me.X3D_afficher_axes.Name = "X3D_afficher_axes"
        Me.X3D_afficher_axes.Size = New System.Drawing.Size(24, 24)
        Me.X3D_afficher_axes.TabIndex = 190
        Me.X3D_afficher_axes.Text = ""
        Me.X3D_afficher_axes.UseVisualStyleBackColor = True
        '
        'affichage_texte_7080
        '
        Me.affichage_texte_7080.Location = New System.Drawing.Point(10, 220)
        Me.affichage_texte_7080.Name = "affichage_texte_7080"
        Me.affichage_texte_7080.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte_7080.TabIndex = 191
        Me.affichage_texte_7080.Text = "7080 Sens de rotation"
        Me.affichage_texte_7080.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'X3D_sens_rotation
        '
        Me.X3D_sens_rotation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.X3D_sens_rotation.FormattingEnabled = True
        Me.X3D_sens_rotation.Items.AddRange(New Object() {"CCW", "CW"})
        Me.X3D_sens_rotation.Location = New System.Drawing.Point(215, 218)
        Me.X3D_sens_rotation.Name = "X3D_sens_rotation"
        Me.X3D_sens_rotation.Size = New System.Drawing.Size(70, 24)
        Me.X3D_sens_rotation.TabIndex = 192
        '
        'affichage_texte_7090
        '
        Me.affichage_texte_7090.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte_7090.Name = "affichage_texte_7090"
        Me.affichage_texte_7090.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte_7090.TabIndex = 193
        Me.affichage_texte_7090.Text = "7090 Vitesse de rotation"
        Me.affichage_texte_7090.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'X3D_vitesse_rotation
        '
        Me.X3D_vitesse_rotation.FormattingEnabled = True
        Me.X3D_vitesse_rotation.Items.AddRange(New Object() {"0", "5", "10", "20", "40", "60"})
        Me.X3D_vitesse_rotation.Location = New System.Drawing.Point(215, 248)
        Me.X3D_vitesse_rotation.Name = "X3D_vitesse_rotation"
        Me.X3D_vitesse_rotation.Size = New System.Drawing.Size(70, 24)
        Me.X3D_vitesse_rotation.TabIndex = 194
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.PictureBox10)
        Me.Panel12.Controls.Add(Me.CheckBox0)
        Me.Panel12.Location = New System.Drawing.Point(330, 185)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(290, 90)
        Me.Panel12.TabIndex = 195
        '
        'CheckBox0
        '
        Me.CheckBox0.Location = New System.Drawing.Point(5, 5)
        Me.CheckBox0.Name = "CheckBox0"
        Me.CheckBox0.Size = New System.Drawing.Size(270, 24)
        Me.CheckBox0.TabIndex = 196
        Me.CheckBox0.Text = "Statistiques / debug X3D"
        Me.CheckBox0.UseVisualStyleBackColor = True
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(5, 35)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(60, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 197
        Me.PictureBox10.TabStop = False
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(440, 290)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(180, 28)
        Me.Button21.TabIndex = 198
        Me.Button21.Text = "2050 Actualiser"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'affichage_texte_7011
        '
        Me.affichage_texte_7011.Location = New System.Drawing.Point(5, 5)
        Me.affichage_texte_7011.Name = "affichage_texte_7011"
        Me.affichage_texte_7011.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_7011.TabIndex = 199
        Me.affichage_texte_7011.Text = "7011 Configuration du trait"
        Me.affichage_texte_7011.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.ColorLigneAction)
        Me.Panel30.Controls.Add(Me.affichage_texte_2910)
        Me.Panel30.Controls.Add(Me.ColorDactifPied2)
        Me.Panel30.Controls.Add(Me.ColorDactifPied1)
        Me.Panel30.Controls.Add(Me.affichage_texte_3076)
        Me.Panel30.Controls.Add(Me.ColorDbase2)
        Me.Panel30.Controls.Add(Me.ColorDbase1)
        Me.Panel30.Controls.Add(Me.affichage_texte_3036)
        Me.Panel30.Controls.Add(Me.ColorDprimitif2)
        Me.Panel30.Controls.Add(Me.ColorDprimitif1)
        Me.Panel30.Controls.Add(Me.affichage_texte_3034)
        Me.Panel30.Controls.Add(Me.ColorRaccordPied2)
        Me.Panel30.Controls.Add(Me.ColorRaccordPied1)
        Me.Panel30.Controls.Add(Me.affichage_texte_2288)
        Me.Panel30.Controls.Add(Me.ColorRaccordTete2)
        Me.Panel30.Controls.Add(Me.ColorRaccordTete1)
        Me.Panel30.Controls.Add(Me.affichage_texte_2278)
        Me.Panel30.Controls.Add(Me.ColorDpied2)
        Me.Panel30.Controls.Add(Me.ColorDpied1)
        Me.Panel30.Controls.Add(Me.affichage_texte_3028)
        Me.Panel30.Controls.Add(Me.ColorDtete2)
        Me.Panel30.Controls.Add(Me.ColorDtete1)
        Me.Panel30.Controls.Add(Me.affichage_texte_3026)
        Me.Panel30.Controls.Add(Me.ColorDev2)
        Me.Panel30.Controls.Add(Me.ColorDev1)
        Me.Panel30.Controls.Add(Me.affichage_texte_2900)
        Me.Panel30.Location = New System.Drawing.Point(5, 30)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(300, 270)
        Me.Panel30.TabIndex = 200
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.ColorDactifPied3)
        Me.Panel31.Controls.Add(Me.ColorDbase3)
        Me.Panel31.Controls.Add(Me.ColorDprimitif3)
        Me.Panel31.Controls.Add(Me.ColorRaccordPied3)
        Me.Panel31.Controls.Add(Me.ColorRaccordTete3)
        Me.Panel31.Controls.Add(Me.ColorDpied3)
        Me.Panel31.Controls.Add(Me.ColorDtete3)
        Me.Panel31.Controls.Add(Me.ColorDev3)
        Me.Panel31.Location = New System.Drawing.Point(305, 30)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(60, 270)
        Me.Panel31.TabIndex = 201
        '
        'affichage_texte_2900
        '
        Me.affichage_texte_2900.Location = New System.Drawing.Point(0, 5)
        Me.affichage_texte_2900.Name = "affichage_texte_2900"
        Me.affichage_texte_2900.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_2900.TabIndex = 202
        Me.affichage_texte_2900.Text = "2900 Développante"
        Me.affichage_texte_2900.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDev1
        '
        Me.ColorDev1.BackColor = System.Drawing.Color.Blue
        Me.ColorDev1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDev1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDev1.Location = New System.Drawing.Point(195, 6)
        Me.ColorDev1.Name = "ColorDev1"
        Me.ColorDev1.Size = New System.Drawing.Size(40, 18)
        Me.ColorDev1.TabIndex = 203
        Me.ColorDev1.Text = ""
        '
        'ColorDev2
        '
        Me.ColorDev2.BackColor = System.Drawing.Color.Red
        Me.ColorDev2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDev2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDev2.Location = New System.Drawing.Point(250, 6)
        Me.ColorDev2.Name = "ColorDev2"
        Me.ColorDev2.Size = New System.Drawing.Size(40, 18)
        Me.ColorDev2.TabIndex = 204
        Me.ColorDev2.Text = ""
        '
        'ColorDev3
        '
        Me.ColorDev3.BackColor = System.Drawing.Color.Green
        Me.ColorDev3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDev3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDev3.Location = New System.Drawing.Point(5, 6)
        Me.ColorDev3.Name = "ColorDev3"
        Me.ColorDev3.Size = New System.Drawing.Size(40, 18)
        Me.ColorDev3.TabIndex = 205
        Me.ColorDev3.Text = ""
        '
        'affichage_texte_3026
        '
        Me.affichage_texte_3026.Location = New System.Drawing.Point(0, 33)
        Me.affichage_texte_3026.Name = "affichage_texte_3026"
        Me.affichage_texte_3026.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_3026.TabIndex = 206
        Me.affichage_texte_3026.Text = "3026 Cercle de tête"
        Me.affichage_texte_3026.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDtete1
        '
        Me.ColorDtete1.BackColor = System.Drawing.Color.RoyalBlue
        Me.ColorDtete1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDtete1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDtete1.Location = New System.Drawing.Point(195, 34)
        Me.ColorDtete1.Name = "ColorDtete1"
        Me.ColorDtete1.Size = New System.Drawing.Size(40, 18)
        Me.ColorDtete1.TabIndex = 207
        Me.ColorDtete1.Text = ""
        '
        'ColorDtete2
        '
        Me.ColorDtete2.BackColor = System.Drawing.Color.Crimson
        Me.ColorDtete2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDtete2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDtete2.Location = New System.Drawing.Point(250, 34)
        Me.ColorDtete2.Name = "ColorDtete2"
        Me.ColorDtete2.Size = New System.Drawing.Size(40, 18)
        Me.ColorDtete2.TabIndex = 208
        Me.ColorDtete2.Text = ""
        '
        'ColorDtete3
        '
        Me.ColorDtete3.BackColor = System.Drawing.Color.ForestGreen
        Me.ColorDtete3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDtete3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDtete3.Location = New System.Drawing.Point(5, 34)
        Me.ColorDtete3.Name = "ColorDtete3"
        Me.ColorDtete3.Size = New System.Drawing.Size(40, 18)
        Me.ColorDtete3.TabIndex = 209
        Me.ColorDtete3.Text = ""
        '
        'affichage_texte_3028
        '
        Me.affichage_texte_3028.Location = New System.Drawing.Point(0, 61)
        Me.affichage_texte_3028.Name = "affichage_texte_3028"
        Me.affichage_texte_3028.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_3028.TabIndex = 210
        Me.affichage_texte_3028.Text = "3028 Cercle de pied"
        Me.affichage_texte_3028.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDpied1
        '
        Me.ColorDpied1.BackColor = System.Drawing.Color.Navy
        Me.ColorDpied1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDpied1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDpied1.Location = New System.Drawing.Point(195, 62)
        Me.ColorDpied1.Name = "ColorDpied1"
        Me.ColorDpied1.Size = New System.Drawing.Size(40, 18)
        Me.ColorDpied1.TabIndex = 211
        Me.ColorDpied1.Text = ""
        '
        'ColorDpied2
        '
        Me.ColorDpied2.BackColor = System.Drawing.Color.DarkRed
        Me.ColorDpied2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDpied2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDpied2.Location = New System.Drawing.Point(250, 62)
        Me.ColorDpied2.Name = "ColorDpied2"
        Me.ColorDpied2.Size = New System.Drawing.Size(40, 18)
        Me.ColorDpied2.TabIndex = 212
        Me.ColorDpied2.Text = ""
        '
        'ColorDpied3
        '
        Me.ColorDpied3.BackColor = System.Drawing.Color.DarkGreen
        Me.ColorDpied3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDpied3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDpied3.Location = New System.Drawing.Point(5, 62)
        Me.ColorDpied3.Name = "ColorDpied3"
        Me.ColorDpied3.Size = New System.Drawing.Size(40, 18)
        Me.ColorDpied3.TabIndex = 213
        Me.ColorDpied3.Text = ""
        '
        'affichage_texte_2278
        '
        Me.affichage_texte_2278.Location = New System.Drawing.Point(0, 89)
        Me.affichage_texte_2278.Name = "affichage_texte_2278"
        Me.affichage_texte_2278.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_2278.TabIndex = 214
        Me.affichage_texte_2278.Text = "2278 Raccord de tête"
        Me.affichage_texte_2278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorRaccordTete1
        '
        Me.ColorRaccordTete1.BackColor = System.Drawing.Color.DodgerBlue
        Me.ColorRaccordTete1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorRaccordTete1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorRaccordTete1.Location = New System.Drawing.Point(195, 90)
        Me.ColorRaccordTete1.Name = "ColorRaccordTete1"
        Me.ColorRaccordTete1.Size = New System.Drawing.Size(40, 18)
        Me.ColorRaccordTete1.TabIndex = 215
        Me.ColorRaccordTete1.Text = ""
        '
        'ColorRaccordTete2
        '
        Me.ColorRaccordTete2.BackColor = System.Drawing.Color.OrangeRed
        Me.ColorRaccordTete2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorRaccordTete2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorRaccordTete2.Location = New System.Drawing.Point(250, 90)
        Me.ColorRaccordTete2.Name = "ColorRaccordTete2"
        Me.ColorRaccordTete2.Size = New System.Drawing.Size(40, 18)
        Me.ColorRaccordTete2.TabIndex = 216
        Me.ColorRaccordTete2.Text = ""
        '
        'ColorRaccordTete3
        '
        Me.ColorRaccordTete3.BackColor = System.Drawing.Color.LimeGreen
        Me.ColorRaccordTete3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorRaccordTete3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorRaccordTete3.Location = New System.Drawing.Point(5, 90)
        Me.ColorRaccordTete3.Name = "ColorRaccordTete3"
        Me.ColorRaccordTete3.Size = New System.Drawing.Size(40, 18)
        Me.ColorRaccordTete3.TabIndex = 217
        Me.ColorRaccordTete3.Text = ""
        '
        'affichage_texte_2288
        '
        Me.affichage_texte_2288.Location = New System.Drawing.Point(0, 117)
        Me.affichage_texte_2288.Name = "affichage_texte_2288"
        Me.affichage_texte_2288.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_2288.TabIndex = 218
        Me.affichage_texte_2288.Text = "2288 Raccord de pied"
        Me.affichage_texte_2288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorRaccordPied1
        '
        Me.ColorRaccordPied1.BackColor = System.Drawing.Color.SteelBlue
        Me.ColorRaccordPied1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorRaccordPied1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorRaccordPied1.Location = New System.Drawing.Point(195, 118)
        Me.ColorRaccordPied1.Name = "ColorRaccordPied1"
        Me.ColorRaccordPied1.Size = New System.Drawing.Size(40, 18)
        Me.ColorRaccordPied1.TabIndex = 219
        Me.ColorRaccordPied1.Text = ""
        '
        'ColorRaccordPied2
        '
        Me.ColorRaccordPied2.BackColor = System.Drawing.Color.Firebrick
        Me.ColorRaccordPied2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorRaccordPied2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorRaccordPied2.Location = New System.Drawing.Point(250, 118)
        Me.ColorRaccordPied2.Name = "ColorRaccordPied2"
        Me.ColorRaccordPied2.Size = New System.Drawing.Size(40, 18)
        Me.ColorRaccordPied2.TabIndex = 220
        Me.ColorRaccordPied2.Text = ""
        '
        'ColorRaccordPied3
        '
        Me.ColorRaccordPied3.BackColor = System.Drawing.Color.SeaGreen
        Me.ColorRaccordPied3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorRaccordPied3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorRaccordPied3.Location = New System.Drawing.Point(5, 118)
        Me.ColorRaccordPied3.Name = "ColorRaccordPied3"
        Me.ColorRaccordPied3.Size = New System.Drawing.Size(40, 18)
        Me.ColorRaccordPied3.TabIndex = 221
        Me.ColorRaccordPied3.Text = ""
        '
        'affichage_texte_3034
        '
        Me.affichage_texte_3034.Location = New System.Drawing.Point(0, 145)
        Me.affichage_texte_3034.Name = "affichage_texte_3034"
        Me.affichage_texte_3034.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_3034.TabIndex = 222
        Me.affichage_texte_3034.Text = "3034 Cercle primitif"
        Me.affichage_texte_3034.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDprimitif1
        '
        Me.ColorDprimitif1.BackColor = System.Drawing.Color.Magenta
        Me.ColorDprimitif1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDprimitif1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDprimitif1.Location = New System.Drawing.Point(195, 146)
        Me.ColorDprimitif1.Name = "ColorDprimitif1"
        Me.ColorDprimitif1.Size = New System.Drawing.Size(40, 18)
        Me.ColorDprimitif1.TabIndex = 223
        Me.ColorDprimitif1.Text = ""
        '
        'ColorDprimitif2
        '
        Me.ColorDprimitif2.BackColor = System.Drawing.Color.Magenta
        Me.ColorDprimitif2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDprimitif2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDprimitif2.Location = New System.Drawing.Point(250, 146)
        Me.ColorDprimitif2.Name = "ColorDprimitif2"
        Me.ColorDprimitif2.Size = New System.Drawing.Size(40, 18)
        Me.ColorDprimitif2.TabIndex = 224
        Me.ColorDprimitif2.Text = ""
        '
        'ColorDprimitif3
        '
        Me.ColorDprimitif3.BackColor = System.Drawing.Color.Magenta
        Me.ColorDprimitif3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDprimitif3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDprimitif3.Location = New System.Drawing.Point(5, 146)
        Me.ColorDprimitif3.Name = "ColorDprimitif3"
        Me.ColorDprimitif3.Size = New System.Drawing.Size(40, 18)
        Me.ColorDprimitif3.TabIndex = 225
        Me.ColorDprimitif3.Text = ""
        '
        'affichage_texte_3036
        '
        Me.affichage_texte_3036.Location = New System.Drawing.Point(0, 173)
        Me.affichage_texte_3036.Name = "affichage_texte_3036"
        Me.affichage_texte_3036.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_3036.TabIndex = 226
        Me.affichage_texte_3036.Text = "3036 Cercle de base"
        Me.affichage_texte_3036.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDbase1
        '
        Me.ColorDbase1.BackColor = System.Drawing.Color.DarkCyan
        Me.ColorDbase1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDbase1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDbase1.Location = New System.Drawing.Point(195, 174)
        Me.ColorDbase1.Name = "ColorDbase1"
        Me.ColorDbase1.Size = New System.Drawing.Size(40, 18)
        Me.ColorDbase1.TabIndex = 227
        Me.ColorDbase1.Text = ""
        '
        'ColorDbase2
        '
        Me.ColorDbase2.BackColor = System.Drawing.Color.DarkCyan
        Me.ColorDbase2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDbase2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDbase2.Location = New System.Drawing.Point(250, 174)
        Me.ColorDbase2.Name = "ColorDbase2"
        Me.ColorDbase2.Size = New System.Drawing.Size(40, 18)
        Me.ColorDbase2.TabIndex = 228
        Me.ColorDbase2.Text = ""
        '
        'ColorDbase3
        '
        Me.ColorDbase3.BackColor = System.Drawing.Color.DarkCyan
        Me.ColorDbase3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDbase3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDbase3.Location = New System.Drawing.Point(5, 174)
        Me.ColorDbase3.Name = "ColorDbase3"
        Me.ColorDbase3.Size = New System.Drawing.Size(40, 18)
        Me.ColorDbase3.TabIndex = 229
        Me.ColorDbase3.Text = ""
        '
        'affichage_texte_3076
        '
        Me.affichage_texte_3076.Location = New System.Drawing.Point(0, 201)
        Me.affichage_texte_3076.Name = "affichage_texte_3076"
        Me.affichage_texte_3076.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_3076.TabIndex = 230
        Me.affichage_texte_3076.Text = "3076 Cercle actif de pied"
        Me.affichage_texte_3076.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorDactifPied1
        '
        Me.ColorDactifPied1.BackColor = System.Drawing.Color.Orange
        Me.ColorDactifPied1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDactifPied1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDactifPied1.Location = New System.Drawing.Point(195, 202)
        Me.ColorDactifPied1.Name = "ColorDactifPied1"
        Me.ColorDactifPied1.Size = New System.Drawing.Size(40, 18)
        Me.ColorDactifPied1.TabIndex = 231
        Me.ColorDactifPied1.Text = ""
        '
        'ColorDactifPied2
        '
        Me.ColorDactifPied2.BackColor = System.Drawing.Color.Orange
        Me.ColorDactifPied2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDactifPied2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDactifPied2.Location = New System.Drawing.Point(250, 202)
        Me.ColorDactifPied2.Name = "ColorDactifPied2"
        Me.ColorDactifPied2.Size = New System.Drawing.Size(40, 18)
        Me.ColorDactifPied2.TabIndex = 232
        Me.ColorDactifPied2.Text = ""
        '
        'ColorDactifPied3
        '
        Me.ColorDactifPied3.BackColor = System.Drawing.Color.Orange
        Me.ColorDactifPied3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorDactifPied3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorDactifPied3.Location = New System.Drawing.Point(5, 202)
        Me.ColorDactifPied3.Name = "ColorDactifPied3"
        Me.ColorDactifPied3.Size = New System.Drawing.Size(40, 18)
        Me.ColorDactifPied3.TabIndex = 233
        Me.ColorDactifPied3.Text = ""
        '
        'affichage_texte_2910
        '
        Me.affichage_texte_2910.Location = New System.Drawing.Point(0, 229)
        Me.affichage_texte_2910.Name = "affichage_texte_2910"
        Me.affichage_texte_2910.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_2910.TabIndex = 234
        Me.affichage_texte_2910.Text = "2910 Ligne d'action"
        Me.affichage_texte_2910.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorLigneAction
        '
        Me.ColorLigneAction.BackColor = System.Drawing.Color.Black
        Me.ColorLigneAction.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorLigneAction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorLigneAction.Location = New System.Drawing.Point(195, 230)
        Me.ColorLigneAction.Name = "ColorLigneAction"
        Me.ColorLigneAction.Size = New System.Drawing.Size(40, 18)
        Me.ColorLigneAction.TabIndex = 235
        Me.ColorLigneAction.Text = ""
        '
        'affichage_texte_1330
        '
        Me.affichage_texte_1330.Location = New System.Drawing.Point(370, 35)
        Me.affichage_texte_1330.Name = "affichage_texte_1330"
        Me.affichage_texte_1330.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte_1330.TabIndex = 236
        Me.affichage_texte_1330.Text = "1330 Outil de taillage"
        Me.affichage_texte_1330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ColorOutilTaillage
        '
        Me.ColorOutilTaillage.BackColor = System.Drawing.Color.Gray
        Me.ColorOutilTaillage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorOutilTaillage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ColorOutilTaillage.Location = New System.Drawing.Point(555, 36)
        Me.ColorOutilTaillage.Name = "ColorOutilTaillage"
        Me.ColorOutilTaillage.Size = New System.Drawing.Size(40, 18)
        Me.ColorOutilTaillage.TabIndex = 237
        Me.ColorOutilTaillage.Text = ""
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(440, 290)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(180, 28)
        Me.Button22.TabIndex = 238
        Me.Button22.Text = "2050 Actualiser"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemReinit, Me.ToolStripMenuItemRota, Me.ToolStripMenuItemZoom, Me.ToolStripMenuItemZoomFenetre, Me.ToolStripMenuItemDéplacer})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(200, 124)
        '
        'ToolStripMenuItemReinit
        '
        Me.ToolStripMenuItemReinit.Name = "ToolStripMenuItemReinit"
        Me.ToolStripMenuItemReinit.Size = New System.Drawing.Size(199, 24)
        Me.ToolStripMenuItemReinit.Text = "4618 Réinitialiser"
        '
        'ToolStripMenuItemRota
        '
        Me.ToolStripMenuItemRota.Name = "ToolStripMenuItemRota"
        Me.ToolStripMenuItemRota.Size = New System.Drawing.Size(199, 24)
        Me.ToolStripMenuItemRota.Text = "4610 Rotation"
        '
        'ToolStripMenuItemZoom
        '
        Me.ToolStripMenuItemZoom.Name = "ToolStripMenuItemZoom"
        Me.ToolStripMenuItemZoom.Size = New System.Drawing.Size(199, 24)
        Me.ToolStripMenuItemZoom.Text = "4616 Zoom"
        '
        'ToolStripMenuItemZoomFenetre
        '
        Me.ToolStripMenuItemZoomFenetre.Name = "ToolStripMenuItemZoomFenetre"
        Me.ToolStripMenuItemZoomFenetre.Size = New System.Drawing.Size(199, 24)
        Me.ToolStripMenuItemZoomFenetre.Text = "4614 Zoom fenêtre"
        '
        'ToolStripMenuItemDéplacer
        '
        Me.ToolStripMenuItemDéplacer.Name = "ToolStripMenuItemDéplacer"
        Me.ToolStripMenuItemDéplacer.Size = New System.Drawing.Size(199, 24)
        Me.ToolStripMenuItemDéplacer.Text = "4612 Déplacer"
        '
        'frm_tracage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1371, 800)
        Me.Controls.Add(Me.image_dent)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.HScroll1)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_tracage"
        Me.Text = "frm_tracage"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.image_dent.ResumeLayout(False)
        Me.image_dent.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
