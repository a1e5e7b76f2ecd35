Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle est modifiable à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_aide_definition))
        '
        'aff_vitesse_entree
        '
        Me.aff_vitesse_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_vitesse_entree.Location = New System.Drawing.Point(430, 140)
        Me.aff_vitesse_entree.MaxLength = 0
        Me.aff_vitesse_entree.Name = "aff_vitesse_entree"
        Me.aff_vitesse_entree.ReadOnly = True
        Me.aff_vitesse_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_entree.TabIndex = 3
        Me.aff_vitesse_entree.Text = "100"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.Image = My.Resources.Resources.btn_reducteurA2
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(920, 175)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button11.Size = New System.Drawing.Size(350, 50)
        Me.Button11.TabIndex = 180
        Me.Button11.Text = "3374 afficher/effacer le schema du train"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'affichage_texte0_1902
        '
        Me.affichage_texte0_1902.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1902.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1902.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1902.Location = New System.Drawing.Point(430, 120)
        Me.affichage_texte0_1902.Name = "affichage_texte0_1902"
        Me.affichage_texte0_1902.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1902.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1902.TabIndex = 168
        Me.affichage_texte0_1902.Text = "1902 entree"
        Me.affichage_texte0_1902.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte0_1904
        '
        Me.affichage_texte0_1904.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1904.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1904.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1904.Location = New System.Drawing.Point(560, 120)
        Me.affichage_texte0_1904.Name = "affichage_texte0_1904"
        Me.affichage_texte0_1904.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1904.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1904.TabIndex = 167
        Me.affichage_texte0_1904.Text = "1904 sortie"
        Me.affichage_texte0_1904.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte0_3420
        '
        Me.affichage_texte0_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3420.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3420.Location = New System.Drawing.Point(0, 170)
        Me.affichage_texte0_3420.Name = "affichage_texte0_3420"
        Me.affichage_texte0_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3420.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte0_3420.TabIndex = 19
        Me.affichage_texte0_3420.Tag = ""
        Me.affichage_texte0_3420.Text = "3420 Couple de rotation"
        Me.affichage_texte0_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_3490
        '
        Me.affichage_texte0_3490.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3490.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3490.Location = New System.Drawing.Point(0, 140)
        Me.affichage_texte0_3490.Name = "affichage_texte0_3490"
        Me.affichage_texte0_3490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3490.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte0_3490.TabIndex = 17
        Me.affichage_texte0_3490.Tag = ""
        Me.affichage_texte0_3490.Text = "3490 Vitesse de rotation"
        Me.affichage_texte0_3490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_rendement_global
        '
        Me.aff_rendement_global.AcceptsReturn = True
        Me.aff_rendement_global.BackColor = System.Drawing.Color.White
        Me.aff_rendement_global.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_global.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_global.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_global.Location = New System.Drawing.Point(430, 200)
        Me.aff_rendement_global.MaxLength = 0
        Me.aff_rendement_global.Name = "aff_rendement_global"
        Me.aff_rendement_global.ReadOnly = True
        Me.aff_rendement_global.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_global.TabIndex = 2
        Me.aff_rendement_global.Text = "1"
        '
        'affichage_texte0_3125
        '
        Me.affichage_texte0_3125.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3125.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3125.Location = New System.Drawing.Point(60, 200)
        Me.affichage_texte0_3125.Name = "affichage_texte0_3125"
        Me.affichage_texte0_3125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3125.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte0_3125.TabIndex = 15
        Me.affichage_texte0_3125.Tag = ""
        Me.affichage_texte0_3125.Text = "3125 rendement total"
        Me.affichage_texte0_3125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_2_3026
        '
        Me.affichage_texte_2_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_3026.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_2_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2_3026.Location = New System.Drawing.Point(190, 740)
        Me.affichage_texte_2_3026.Name = "affichage_texte_2_3026"
        Me.affichage_texte_2_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_3026.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte_2_3026.TabIndex = 213
        Me.affichage_texte_2_3026.Text = "≈"
        Me.affichage_texte_2_3026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte00_3420
        '
        Me.affichage_texte00_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte00_3420.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte00_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte00_3420.Location = New System.Drawing.Point(160, 620)
        Me.affichage_texte00_3420.Name = "affichage_texte00_3420"
        Me.affichage_texte00_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte00_3420.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte00_3420.TabIndex = 212
        Me.affichage_texte00_3420.Text = "N.mm"
        Me.affichage_texte00_3420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_etage6
        '
        Me.GroupBox_etage6.AutoSize = True
        Me.GroupBox_etage6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox_etage6.Controls.Add(Me.ToolStrip600)
        Me.GroupBox_etage6.Controls.Add(Me.Panel_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_rendement_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_w2_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_w1_6)
        Me.GroupBox_etage6.Controls.Add(Me.PictureBox6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_C1_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_r6_P100_2)
        Me.GroupBox_etage6.Controls.Add(Me.aff_r6o)
        Me.GroupBox_etage6.Controls.Add(Me.aff_a6o)
        Me.GroupBox_etage6.Controls.Add(Me.aff_a6s)
        Me.GroupBox_etage6.Controls.Add(Me.aff_m6s)
        Me.GroupBox_etage6.Controls.Add(Me.aff_C2_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_r6_P100)
        Me.GroupBox_etage6.Controls.Add(Me.affichage_texte_1_6)
        Me.GroupBox_etage6.Controls.Add(Me.affichage_texte_2_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_Z1_6)
        Me.GroupBox_etage6.Controls.Add(Me.aff_Z2_6)
        Me.GroupBox_etage6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_etage6.Location = New System.Drawing.Point(1320, 250)
        Me.GroupBox_etage6.Name = "GroupBox_etage6"
        Me.GroupBox_etage6.Size = New System.Drawing.Size(208, 533)
        Me.GroupBox_etage6.TabIndex = 210
        Me.GroupBox_etage6.TabStop = False
        Me.GroupBox_etage6.Text = "1916 etage6"
        Me.GroupBox_etage6.Visible = False
        '
        'ToolStrip600
        '
        Me.ToolStrip600.AutoSize = False
        Me.ToolStrip600.BackColor = System.Drawing.Color.White
        Me.ToolStrip600.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStrip600.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip600.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip600.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip600.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip600.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton600})
        Me.ToolStrip600.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip600.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip600.Name = "ToolStrip600"
        Me.ToolStrip600.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip600.Size = New System.Drawing.Size(200, 30)
        Me.ToolStrip600.TabIndex = 51
        '
        'ToolStripDropDownButton600
        '
        Me.ToolStripDropDownButton600.AutoSize = False
        Me.ToolStripDropDownButton600.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem601, Me.ToolStripMenuItem602, Me.ToolStripMenuItem603, Me.ToolStripMenuItem604, Me.ToolStripMenuItem605, Me.ToolStripMenuItem606})
        Me.ToolStripDropDownButton600.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton600.Image = CType(resources.GetObject("ToolStripDropDownButton600.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton600.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButton600.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton600.Name = "ToolStripDropDownButton600"
        Me.ToolStripDropDownButton600.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripDropDownButton600.Text = "Types d'engrenages"
        Me.ToolStripDropDownButton600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuItem601
        '
        Me.ToolStripMenuItem601.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem601.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem601.Name = "ToolStripMenuItem601"
        Me.ToolStripMenuItem601.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem601.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem602
        '
        Me.ToolStripMenuItem602.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem602.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem602.Name = "ToolStripMenuItem602"
        Me.ToolStripMenuItem602.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem602.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem603
        '
        Me.ToolStripMenuItem603.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem603.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem603.Name = "ToolStripMenuItem603"
        Me.ToolStripMenuItem603.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem603.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem604
        '
        Me.ToolStripMenuItem604.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem604.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem604.Name = "ToolStripMenuItem604"
        Me.ToolStripMenuItem604.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem604.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem605
        '
        Me.ToolStripMenuItem605.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem605.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem605.Name = "ToolStripMenuItem605"
        Me.ToolStripMenuItem605.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem605.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem606
        '
        Me.ToolStripMenuItem606.Enabled = False
        Me.ToolStripMenuItem606.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem606.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem606.Name = "ToolStripMenuItem606"
        Me.ToolStripMenuItem606.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem606.Text = "Engrenages pignon - crémaillère"
        '
        'Panel_6
        '
        Me.Panel_6.Controls.Add(Me.aff_d_prim1_6)
        Me.Panel_6.Controls.Add(Me.aff_d_tete1_6)
        Me.Panel_6.Controls.Add(Me.aff_d_prim2_6)
        Me.Panel_6.Controls.Add(Me.aff_d_tete2_6)
        Me.Panel_6.Location = New System.Drawing.Point(5, 455)
        Me.Panel_6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_6.Name = "Panel_6"
        Me.Panel_6.Size = New System.Drawing.Size(200, 60)
        Me.Panel_6.TabIndex = 268
        '
        'aff_d_prim1_6
        '
        Me.aff_d_prim1_6.AcceptsReturn = True
        Me.aff_d_prim1_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim1_6.Location = New System.Drawing.Point(5, 5)
        Me.aff_d_prim1_6.MaxLength = 0
        Me.aff_d_prim1_6.Name = "aff_d_prim1_6"
        Me.aff_d_prim1_6.ReadOnly = True
        Me.aff_d_prim1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim1_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim1_6.TabIndex = 217
        Me.aff_d_prim1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_d_tete1_6
        '
        Me.aff_d_tete1_6.AcceptsReturn = True
        Me.aff_d_tete1_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete1_6.Location = New System.Drawing.Point(5, 35)
        Me.aff_d_tete1_6.MaxLength = 0
        Me.aff_d_tete1_6.Name = "aff_d_tete1_6"
        Me.aff_d_tete1_6.ReadOnly = True
        Me.aff_d_tete1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete1_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete1_6.TabIndex = 218
        Me.aff_d_tete1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_d_prim2_6
        '
        Me.aff_d_prim2_6.AcceptsReturn = True
        Me.aff_d_prim2_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim2_6.Location = New System.Drawing.Point(105, 5)
        Me.aff_d_prim2_6.MaxLength = 0
        Me.aff_d_prim2_6.Name = "aff_d_prim2_6"
        Me.aff_d_prim2_6.ReadOnly = True
        Me.aff_d_prim2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim2_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim2_6.TabIndex = 219
        Me.aff_d_prim2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_d_tete2_6
        '
        Me.aff_d_tete2_6.AcceptsReturn = True
        Me.aff_d_tete2_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete2_6.Location = New System.Drawing.Point(105, 35)
        Me.aff_d_tete2_6.MaxLength = 0
        Me.aff_d_tete2_6.Name = "aff_d_tete2_6"
        Me.aff_d_tete2_6.ReadOnly = True
        Me.aff_d_tete2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete2_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete2_6.TabIndex = 220
        Me.aff_d_tete2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_rendement_6
        '
        Me.aff_rendement_6.BackColor = System.Drawing.Color.White
        Me.aff_rendement_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_6.ForeColor = System.Drawing.Color.Blue
        Me.aff_rendement_6.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1"})
        Me.aff_rendement_6.Location = New System.Drawing.Point(60, 400)
        Me.aff_rendement_6.Name = "aff_rendement_6"
        Me.aff_rendement_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_6.Size = New System.Drawing.Size(90, 25)
        Me.aff_rendement_6.TabIndex = 265
        Me.aff_rendement_6.Text = "1"
        '
        'aff_w2_6
        '
        Me.aff_w2_6.AcceptsReturn = True
        Me.aff_w2_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w2_6.ForeColor = System.Drawing.Color.Black
        Me.aff_w2_6.Location = New System.Drawing.Point(110, 340)
        Me.aff_w2_6.MaxLength = 0
        Me.aff_w2_6.Name = "aff_w2_6"
        Me.aff_w2_6.ReadOnly = True
        Me.aff_w2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w2_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_w2_6.TabIndex = 224
        Me.aff_w2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_w1_6
        '
        Me.aff_w1_6.AcceptsReturn = True
        Me.aff_w1_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w1_6.ForeColor = System.Drawing.Color.Black
        Me.aff_w1_6.Location = New System.Drawing.Point(10, 340)
        Me.aff_w1_6.MaxLength = 0
        Me.aff_w1_6.Name = "aff_w1_6"
        Me.aff_w1_6.ReadOnly = True
        Me.aff_w1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w1_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_w1_6.TabIndex = 223
        Me.aff_w1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox6.Location = New System.Drawing.Point(80, 60)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 222
        Me.PictureBox6.TabStop = False
        '
        'aff_C1_6
        '
        Me.aff_C1_6.AcceptsReturn = True
        Me.aff_C1_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_6.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_6.Location = New System.Drawing.Point(10, 370)
        Me.aff_C1_6.MaxLength = 0
        Me.aff_C1_6.Name = "aff_C1_6"
        Me.aff_C1_6.ReadOnly = True
        Me.aff_C1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_C1_6.TabIndex = 221
        Me.aff_C1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r6_P100_2
        '
        Me.aff_r6_P100_2.AcceptsReturn = True
        Me.aff_r6_P100_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r6_P100_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r6_P100_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r6_P100_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r6_P100_2.Location = New System.Drawing.Point(110, 211)
        Me.aff_r6_P100_2.MaxLength = 0
        Me.aff_r6_P100_2.Name = "aff_r6_P100_2"
        Me.aff_r6_P100_2.ReadOnly = True
        Me.aff_r6_P100_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r6_P100_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_r6_P100_2.TabIndex = 216
        Me.aff_r6_P100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r6o
        '
        Me.aff_r6o.AcceptsReturn = True
        Me.aff_r6o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r6o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r6o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r6o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r6o.Location = New System.Drawing.Point(60, 200)
        Me.aff_r6o.MaxLength = 0
        Me.aff_r6o.Name = "aff_r6o"
        Me.aff_r6o.ReadOnly = True
        Me.aff_r6o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r6o.Size = New System.Drawing.Size(90, 23)
        Me.aff_r6o.TabIndex = 206
        Me.aff_r6o.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_a6o
        '
        Me.aff_a6o.AcceptsReturn = True
        Me.aff_a6o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_a6o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a6o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a6o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_a6o.Location = New System.Drawing.Point(60, 300)
        Me.aff_a6o.MaxLength = 0
        Me.aff_a6o.Name = "aff_a6o"
        Me.aff_a6o.ReadOnly = True
        Me.aff_a6o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a6o.Size = New System.Drawing.Size(90, 23)
        Me.aff_a6o.TabIndex = 205
        Me.aff_a6o.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_a6s
        '
        Me.aff_a6s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a6s.ForeColor = System.Drawing.Color.Blue
        Me.aff_a6s.Location = New System.Drawing.Point(60, 270)
        Me.aff_a6s.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.aff_a6s.Name = "aff_a6s"
        Me.aff_a6s.Size = New System.Drawing.Size(90, 23)
        Me.aff_a6s.TabIndex = 213
        Me.aff_a6s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a6s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_a6s.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'aff_m6s
        '
        Me.aff_m6s.DecimalPlaces = 2
        Me.aff_m6s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_m6s.ForeColor = System.Drawing.Color.Blue
        Me.aff_m6s.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_m6s.Location = New System.Drawing.Point(60, 240)
        Me.aff_m6s.Name = "aff_m6s"
        Me.aff_m6s.Size = New System.Drawing.Size(90, 23)
        Me.aff_m6s.TabIndex = 214
        Me.aff_m6s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_m6s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_m6s.Value = New Decimal(New Integer() {13, 0, 0, 65536})
        '
        'aff_C2_6
        '
        Me.aff_C2_6.AcceptsReturn = True
        Me.aff_C2_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_6.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_6.Location = New System.Drawing.Point(110, 370)
        Me.aff_C2_6.MaxLength = 0
        Me.aff_C2_6.Name = "aff_C2_6"
        Me.aff_C2_6.ReadOnly = True
        Me.aff_C2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_C2_6.TabIndex = 212
        Me.aff_C2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r6_P100
        '
        Me.aff_r6_P100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r6_P100.ForeColor = System.Drawing.Color.Blue
        Me.aff_r6_P100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.aff_r6_P100.Location = New System.Drawing.Point(60, 170)
        Me.aff_r6_P100.Name = "aff_r6_P100"
        Me.aff_r6_P100.Size = New System.Drawing.Size(90, 23)
        Me.aff_r6_P100.TabIndex = 215
        Me.aff_r6_P100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_r6_P100.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_r6_P100.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'affichage_texte_1_6
        '
        Me.affichage_texte_1_6.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_6.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_1_6.Location = New System.Drawing.Point(10, 120)
        Me.affichage_texte_1_6.Name = "affichage_texte_1_6"
        Me.affichage_texte_1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_6.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_1_6.TabIndex = 192
        Me.affichage_texte_1_6.Text = "1216 pignon"
        Me.affichage_texte_1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_2_6
        '
        Me.affichage_texte_2_6.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_6.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2_6.Location = New System.Drawing.Point(110, 120)
        Me.affichage_texte_2_6.Name = "affichage_texte_2_6"
        Me.affichage_texte_2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_6.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_2_6.TabIndex = 191
        Me.affichage_texte_2_6.Text = "1221 roue"
        Me.affichage_texte_2_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_Z1_6
        '
        Me.aff_Z1_6.AcceptsReturn = True
        Me.aff_Z1_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z1_6.Location = New System.Drawing.Point(10, 140)
        Me.aff_Z1_6.MaxLength = 0
        Me.aff_Z1_6.Name = "aff_Z1_6"
        Me.aff_Z1_6.ReadOnly = True
        Me.aff_Z1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z1_6.TabIndex = 203
        Me.aff_Z1_6.Text = "16"
        Me.aff_Z1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_Z2_6
        '
        Me.aff_Z2_6.AcceptsReturn = True
        Me.aff_Z2_6.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z2_6.Location = New System.Drawing.Point(110, 140)
        Me.aff_Z2_6.MaxLength = 0
        Me.aff_Z2_6.Name = "aff_Z2_6"
        Me.aff_Z2_6.ReadOnly = True
        Me.aff_Z2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_6.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z2_6.TabIndex = 204
        Me.aff_Z2_6.Text = "96"
        Me.aff_Z2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_etage5
        '
        Me.GroupBox_etage5.AutoSize = True
        Me.GroupBox_etage5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage5.BackColor = System.Drawing.Color.Pink
        Me.GroupBox_etage5.Controls.Add(Me.ToolStrip500)
        Me.GroupBox_etage5.Controls.Add(Me.Panel_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_rendement_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_w2_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_w1_5)
        Me.GroupBox_etage5.Controls.Add(Me.PictureBox5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_C1_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_r5_P100_2)
        Me.GroupBox_etage5.Controls.Add(Me.aff_r5o)
        Me.GroupBox_etage5.Controls.Add(Me.aff_a5o)
        Me.GroupBox_etage5.Controls.Add(Me.aff_a5s)
        Me.GroupBox_etage5.Controls.Add(Me.aff_m5s)
        Me.GroupBox_etage5.Controls.Add(Me.aff_C2_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_r5_P100)
        Me.GroupBox_etage5.Controls.Add(Me.affichage_texte_1_5)
        Me.GroupBox_etage5.Controls.Add(Me.affichage_texte_2_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_Z1_5)
        Me.GroupBox_etage5.Controls.Add(Me.aff_Z2_5)
        Me.GroupBox_etage5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_etage5.Location = New System.Drawing.Point(1100, 250)
        Me.GroupBox_etage5.Name = "GroupBox_etage5"
        Me.GroupBox_etage5.Size = New System.Drawing.Size(208, 533)
        Me.GroupBox_etage5.TabIndex = 209
        Me.GroupBox_etage5.TabStop = False
        Me.GroupBox_etage5.Text = " 1915etage5"
        Me.GroupBox_etage5.Visible = False
        '
        'ToolStrip500
        '
        Me.ToolStrip500.AutoSize = False
        Me.ToolStrip500.BackColor = System.Drawing.Color.White
        Me.ToolStrip500.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStrip500.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip500.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip500.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip500.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip500.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton500})
        Me.ToolStrip500.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip500.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip500.Name = "ToolStrip500"
        Me.ToolStrip500.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip500.Size = New System.Drawing.Size(200, 30)
        Me.ToolStrip500.TabIndex = 51
        '
        'ToolStripDropDownButton500
        '
        Me.ToolStripDropDownButton500.AutoSize = False
        Me.ToolStripDropDownButton500.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem501, Me.ToolStripMenuItem502, Me.ToolStripMenuItem503, Me.ToolStripMenuItem504, Me.ToolStripMenuItem505, Me.ToolStripMenuItem506})
        Me.ToolStripDropDownButton500.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton500.Image = CType(resources.GetObject("ToolStripDropDownButton500.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton500.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButton500.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton500.Name = "ToolStripDropDownButton500"
        Me.ToolStripDropDownButton500.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripDropDownButton500.Text = "Types d'engrenages"
        Me.ToolStripDropDownButton500.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuItem501
        '
        Me.ToolStripMenuItem501.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem501.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem501.Name = "ToolStripMenuItem501"
        Me.ToolStripMenuItem501.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem501.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem502
        '
        Me.ToolStripMenuItem502.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem502.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem502.Name = "ToolStripMenuItem502"
        Me.ToolStripMenuItem502.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem502.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem503
        '
        Me.ToolStripMenuItem503.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem503.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem503.Name = "ToolStripMenuItem503"
        Me.ToolStripMenuItem503.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem503.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem504
        '
        Me.ToolStripMenuItem504.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem504.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem504.Name = "ToolStripMenuItem504"
        Me.ToolStripMenuItem504.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem504.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem505
        '
        Me.ToolStripMenuItem505.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem505.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem505.Name = "ToolStripMenuItem505"
        Me.ToolStripMenuItem505.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem505.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem506
        '
        Me.ToolStripMenuItem506.Enabled = False
        Me.ToolStripMenuItem506.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem506.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem506.Name = "ToolStripMenuItem506"
        Me.ToolStripMenuItem506.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem506.Text = "Engrenages pignon - crémaillère"
        '
        'Panel_5
        '
        Me.Panel_5.Controls.Add(Me.aff_d_prim1_5)
        Me.Panel_5.Controls.Add(Me.aff_d_tete1_5)
        Me.Panel_5.Controls.Add(Me.aff_d_prim2_5)
        Me.Panel_5.Controls.Add(Me.aff_d_tete2_5)
        Me.Panel_5.Location = New System.Drawing.Point(5, 455)
        Me.Panel_5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_5.Name = "Panel_5"
        Me.Panel_5.Size = New System.Drawing.Size(200, 60)
        Me.Panel_5.TabIndex = 268
        '
        'aff_d_prim1_5
        '
        Me.aff_d_prim1_5.AcceptsReturn = True
        Me.aff_d_prim1_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim1_5.Location = New System.Drawing.Point(5, 5)
        Me.aff_d_prim1_5.MaxLength = 0
        Me.aff_d_prim1_5.Name = "aff_d_prim1_5"
        Me.aff_d_prim1_5.ReadOnly = True
        Me.aff_d_prim1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim1_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim1_5.TabIndex = 215
        Me.aff_d_prim1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_d_tete1_5
        '
        Me.aff_d_tete1_5.AcceptsReturn = True
        Me.aff_d_tete1_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete1_5.Location = New System.Drawing.Point(5, 35)
        Me.aff_d_tete1_5.MaxLength = 0
        Me.aff_d_tete1_5.Name = "aff_d_tete1_5"
        Me.aff_d_tete1_5.ReadOnly = True
        Me.aff_d_tete1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete1_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete1_5.TabIndex = 216
        Me.aff_d_tete1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_d_prim2_5
        '
        Me.aff_d_prim2_5.AcceptsReturn = True
        Me.aff_d_prim2_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim2_5.Location = New System.Drawing.Point(105, 5)
        Me.aff_d_prim2_5.MaxLength = 0
        Me.aff_d_prim2_5.Name = "aff_d_prim2_5"
        Me.aff_d_prim2_5.ReadOnly = True
        Me.aff_d_prim2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim2_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim2_5.TabIndex = 217
        Me.aff_d_prim2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_d_tete2_5
        '
        Me.aff_d_tete2_5.AcceptsReturn = True
        Me.aff_d_tete2_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete2_5.Location = New System.Drawing.Point(105, 35)
        Me.aff_d_tete2_5.MaxLength = 0
        Me.aff_d_tete2_5.Name = "aff_d_tete2_5"
        Me.aff_d_tete2_5.ReadOnly = True
        Me.aff_d_tete2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete2_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete2_5.TabIndex = 218
        Me.aff_d_tete2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_rendement_5
        '
        Me.aff_rendement_5.BackColor = System.Drawing.Color.White
        Me.aff_rendement_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_5.ForeColor = System.Drawing.Color.Blue
        Me.aff_rendement_5.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1"})
        Me.aff_rendement_5.Location = New System.Drawing.Point(60, 400)
        Me.aff_rendement_5.Name = "aff_rendement_5"
        Me.aff_rendement_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_5.Size = New System.Drawing.Size(90, 25)
        Me.aff_rendement_5.TabIndex = 265
        Me.aff_rendement_5.Text = "1"
        '
        'aff_w2_5
        '
        Me.aff_w2_5.AcceptsReturn = True
        Me.aff_w2_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w2_5.ForeColor = System.Drawing.Color.Black
        Me.aff_w2_5.Location = New System.Drawing.Point(110, 340)
        Me.aff_w2_5.MaxLength = 0
        Me.aff_w2_5.Name = "aff_w2_5"
        Me.aff_w2_5.ReadOnly = True
        Me.aff_w2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w2_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_w2_5.TabIndex = 222
        Me.aff_w2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_w1_5
        '
        Me.aff_w1_5.AcceptsReturn = True
        Me.aff_w1_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w1_5.ForeColor = System.Drawing.Color.Black
        Me.aff_w1_5.Location = New System.Drawing.Point(10, 340)
        Me.aff_w1_5.MaxLength = 0
        Me.aff_w1_5.Name = "aff_w1_5"
        Me.aff_w1_5.ReadOnly = True
        Me.aff_w1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w1_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_w1_5.TabIndex = 221
        Me.aff_w1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox5.Location = New System.Drawing.Point(80, 60)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 220
        Me.PictureBox5.TabStop = False
        '
        'aff_C1_5
        '
        Me.aff_C1_5.AcceptsReturn = True
        Me.aff_C1_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_5.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_5.Location = New System.Drawing.Point(10, 370)
        Me.aff_C1_5.MaxLength = 0
        Me.aff_C1_5.Name = "aff_C1_5"
        Me.aff_C1_5.ReadOnly = True
        Me.aff_C1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_C1_5.TabIndex = 219
        Me.aff_C1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r5_P100_2
        '
        Me.aff_r5_P100_2.AcceptsReturn = True
        Me.aff_r5_P100_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r5_P100_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r5_P100_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r5_P100_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r5_P100_2.Location = New System.Drawing.Point(110, 211)
        Me.aff_r5_P100_2.MaxLength = 0
        Me.aff_r5_P100_2.Name = "aff_r5_P100_2"
        Me.aff_r5_P100_2.ReadOnly = True
        Me.aff_r5_P100_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r5_P100_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_r5_P100_2.TabIndex = 214
        Me.aff_r5_P100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r5o
        '
        Me.aff_r5o.AcceptsReturn = True
        Me.aff_r5o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r5o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r5o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r5o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r5o.Location = New System.Drawing.Point(60, 200)
        Me.aff_r5o.MaxLength = 0
        Me.aff_r5o.Name = "aff_r5o"
        Me.aff_r5o.ReadOnly = True
        Me.aff_r5o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r5o.Size = New System.Drawing.Size(90, 23)
        Me.aff_r5o.TabIndex = 204
        Me.aff_r5o.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_a5o
        '
        Me.aff_a5o.AcceptsReturn = True
        Me.aff_a5o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_a5o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a5o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a5o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_a5o.Location = New System.Drawing.Point(60, 300)
        Me.aff_a5o.MaxLength = 0
        Me.aff_a5o.Name = "aff_a5o"
        Me.aff_a5o.ReadOnly = True
        Me.aff_a5o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a5o.Size = New System.Drawing.Size(90, 23)
        Me.aff_a5o.TabIndex = 203
        Me.aff_a5o.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_a5s
        '
        Me.aff_a5s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a5s.ForeColor = System.Drawing.Color.Blue
        Me.aff_a5s.Location = New System.Drawing.Point(60, 270)
        Me.aff_a5s.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.aff_a5s.Name = "aff_a5s"
        Me.aff_a5s.Size = New System.Drawing.Size(90, 23)
        Me.aff_a5s.TabIndex = 211
        Me.aff_a5s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a5s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_a5s.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'aff_m5s
        '
        Me.aff_m5s.DecimalPlaces = 2
        Me.aff_m5s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_m5s.ForeColor = System.Drawing.Color.Blue
        Me.aff_m5s.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_m5s.Location = New System.Drawing.Point(60, 240)
        Me.aff_m5s.Name = "aff_m5s"
        Me.aff_m5s.Size = New System.Drawing.Size(90, 23)
        Me.aff_m5s.TabIndex = 212
        Me.aff_m5s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_m5s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_m5s.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'aff_C2_5
        '
        Me.aff_C2_5.AcceptsReturn = True
        Me.aff_C2_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_5.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_5.Location = New System.Drawing.Point(110, 370)
        Me.aff_C2_5.MaxLength = 0
        Me.aff_C2_5.Name = "aff_C2_5"
        Me.aff_C2_5.ReadOnly = True
        Me.aff_C2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_C2_5.TabIndex = 210
        Me.aff_C2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r5_P100
        '
        Me.aff_r5_P100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r5_P100.ForeColor = System.Drawing.Color.Blue
        Me.aff_r5_P100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.aff_r5_P100.Location = New System.Drawing.Point(60, 170)
        Me.aff_r5_P100.Name = "aff_r5_P100"
        Me.aff_r5_P100.Size = New System.Drawing.Size(90, 23)
        Me.aff_r5_P100.TabIndex = 213
        Me.aff_r5_P100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_r5_P100.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_r5_P100.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'affichage_texte_1_5
        '
        Me.affichage_texte_1_5.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_5.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_1_5.Location = New System.Drawing.Point(10, 120)
        Me.affichage_texte_1_5.Name = "affichage_texte_1_5"
        Me.affichage_texte_1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_5.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_1_5.TabIndex = 183
        Me.affichage_texte_1_5.Text = "1216 pignon"
        Me.affichage_texte_1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_2_5
        '
        Me.affichage_texte_2_5.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_5.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2_5.Location = New System.Drawing.Point(110, 120)
        Me.affichage_texte_2_5.Name = "affichage_texte_2_5"
        Me.affichage_texte_2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_5.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_2_5.TabIndex = 184
        Me.affichage_texte_2_5.Text = "1221 roue"
        Me.affichage_texte_2_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_Z1_5
        '
        Me.aff_Z1_5.AcceptsReturn = True
        Me.aff_Z1_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z1_5.Location = New System.Drawing.Point(10, 140)
        Me.aff_Z1_5.MaxLength = 0
        Me.aff_Z1_5.Name = "aff_Z1_5"
        Me.aff_Z1_5.ReadOnly = True
        Me.aff_Z1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z1_5.TabIndex = 201
        Me.aff_Z1_5.Text = "15"
        Me.aff_Z1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_Z2_5
        '
        Me.aff_Z2_5.AcceptsReturn = True
        Me.aff_Z2_5.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z2_5.Location = New System.Drawing.Point(110, 140)
        Me.aff_Z2_5.MaxLength = 0
        Me.aff_Z2_5.Name = "aff_Z2_5"
        Me.aff_Z2_5.ReadOnly = True
        Me.aff_Z2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_5.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z2_5.TabIndex = 202
        Me.aff_Z2_5.Text = "85"
        Me.aff_Z2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_etage4
        '
        Me.GroupBox_etage4.AutoSize = True
        Me.GroupBox_etage4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.GroupBox_etage4.Controls.Add(Me.ToolStrip400)
        Me.GroupBox_etage4.Controls.Add(Me.Panel_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_rendement_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_w2_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_w1_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_C1_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_r4_P100_2)
        Me.GroupBox_etage4.Controls.Add(Me.aff_r4o)
        Me.GroupBox_etage4.Controls.Add(Me.aff_a4o)
        Me.GroupBox_etage4.Controls.Add(Me.aff_a4s)
        Me.GroupBox_etage4.Controls.Add(Me.aff_m4s)
        Me.GroupBox_etage4.Controls.Add(Me.aff_C2_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_r4_P100)
        Me.GroupBox_etage4.Controls.Add(Me.affichage_texte_2_4)
        Me.GroupBox_etage4.Controls.Add(Me.affichage_texte_1_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_Z1_4)
        Me.GroupBox_etage4.Controls.Add(Me.aff_Z2_4)
        Me.GroupBox_etage4.Controls.Add(Me.PictureBox4)
        Me.GroupBox_etage4.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox_etage4.Location = New System.Drawing.Point(880, 250)
        Me.GroupBox_etage4.Name = "GroupBox_etage4"
        Me.GroupBox_etage4.Size = New System.Drawing.Size(208, 533)
        Me.GroupBox_etage4.TabIndex = 208
        Me.GroupBox_etage4.TabStop = False
        Me.GroupBox_etage4.Text = "1914 etage4"
        Me.GroupBox_etage4.Visible = False
        '
        'ToolStrip400
        '
        Me.ToolStrip400.AutoSize = False
        Me.ToolStrip400.BackColor = System.Drawing.Color.White
        Me.ToolStrip400.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStrip400.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip400.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip400.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip400.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip400.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton400})
        Me.ToolStrip400.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip400.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip400.Name = "ToolStrip400"
        Me.ToolStrip400.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip400.Size = New System.Drawing.Size(202, 30)
        Me.ToolStrip400.TabIndex = 51
        '
        'ToolStripDropDownButton400
        '
        Me.ToolStripDropDownButton400.AutoSize = False
        Me.ToolStripDropDownButton400.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem401, Me.ToolStripMenuItem402, Me.ToolStripMenuItem403, Me.ToolStripMenuItem404, Me.ToolStripMenuItem405, Me.ToolStripMenuItem406})
        Me.ToolStripDropDownButton400.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton400.Image = CType(resources.GetObject("ToolStripDropDownButton400.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton400.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButton400.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton400.Name = "ToolStripDropDownButton400"
        Me.ToolStripDropDownButton400.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripDropDownButton400.Text = "Types d'engrenages"
        Me.ToolStripDropDownButton400.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuItem401
        '
        Me.ToolStripMenuItem401.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem401.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem401.Name = "ToolStripMenuItem401"
        Me.ToolStripMenuItem401.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem401.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem402
        '
        Me.ToolStripMenuItem402.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem402.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem402.Name = "ToolStripMenuItem402"
        Me.ToolStripMenuItem402.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem402.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem403
        '
        Me.ToolStripMenuItem403.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem403.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem403.Name = "ToolStripMenuItem403"
        Me.ToolStripMenuItem403.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem403.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem404
        '
        Me.ToolStripMenuItem404.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem404.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem404.Name = "ToolStripMenuItem404"
        Me.ToolStripMenuItem404.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem404.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem405
        '
        Me.ToolStripMenuItem405.Image = My.Resources.Resources.btn_gauche_PetR1
    End Sub

End Class
