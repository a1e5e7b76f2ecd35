Partial Class frm_reducteur
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.aff_vitesse_pignon_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_pignon_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_pignon_5.TabIndex = 18
        'aff_rendement_5
        Me.aff_rendement_5.AcceptsReturn = True
        Me.aff_rendement_5.BackColor = System.Drawing.Color.White
        Me.aff_rendement_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_5.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_5.Location = New System.Drawing.Point(70, 120)
        Me.aff_rendement_5.MaxLength = 0
        Me.aff_rendement_5.Name = "aff_rendement_5"
        Me.aff_rendement_5.ReadOnly = True
        Me.aff_rendement_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_5.TabIndex = 16
        'aff_rapport_5
        Me.aff_rapport_5.AcceptsReturn = True
        Me.aff_rapport_5.BackColor = System.Drawing.Color.White
        Me.aff_rapport_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rapport_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rapport_5.ForeColor = System.Drawing.Color.Black
        Me.aff_rapport_5.Location = New System.Drawing.Point(70, 90)
        Me.aff_rapport_5.MaxLength = 0
        Me.aff_rapport_5.Name = "aff_rapport_5"
        Me.aff_rapport_5.ReadOnly = True
        Me.aff_rapport_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rapport_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_rapport_5.TabIndex = 14
        'aff_Z2_5
        Me.aff_Z2_5.AcceptsReturn = True
        Me.aff_Z2_5.BackColor = System.Drawing.Color.White
        Me.aff_Z2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_5.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_5.Location = New System.Drawing.Point(130, 60)
        Me.aff_Z2_5.Margin = New System.Windows.Forms.Padding(10)
        Me.aff_Z2_5.MaxLength = 0
        Me.aff_Z2_5.Name = "aff_Z2_5"
        Me.aff_Z2_5.ReadOnly = True
        Me.aff_Z2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_5.TabIndex = 12
        'aff_Z1_5
        Me.aff_Z1_5.AcceptsReturn = True
        Me.aff_Z1_5.BackColor = System.Drawing.Color.White
        Me.aff_Z1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_5.ForeColor = System.Drawing.Color.Black
        Me.aff_Z1_5.Location = New System.Drawing.Point(10, 60)
        Me.aff_Z1_5.MaxLength = 0
        Me.aff_Z1_5.Name = "aff_Z1_5"
        Me.aff_Z1_5.ReadOnly = True
        Me.aff_Z1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1_5.TabIndex = 10
        'Panel12
        Me.Panel12.Controls.Add(Me.affichage_texte1_3437)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3440)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3420)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3490)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3128)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3062)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3000)
        Me.Panel12.Location = New System.Drawing.Point(10, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(300, 270)
        Me.Panel12.TabIndex = 2
        'affichage_texte1_3437
        Me.affichage_texte1_3437.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3437.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3437.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3437.Location = New System.Drawing.Point(10, 242)
        Me.affichage_texte1_3437.Name = "affichage_texte1_3437"
        Me.affichage_texte1_3437.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3437.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3437.TabIndex = 28
        Me.affichage_texte1_3437.Tag = ""
        Me.affichage_texte1_3437.Text = "3437 Nombre de tours de rotation"
        Me.affichage_texte1_3437.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte1_3440
        Me.affichage_texte1_3440.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3440.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3440.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3440.Location = New System.Drawing.Point(10, 212)
        Me.affichage_texte1_3440.Name = "affichage_texte1_3440"
        Me.affichage_texte1_3440.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3440.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3440.TabIndex = 27
        Me.affichage_texte1_3440.Tag = ""
        Me.affichage_texte1_3440.Text = "3440 Nombre de cycles de flexion par dent"
        Me.affichage_texte1_3440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte1_3420
        Me.affichage_texte1_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3420.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3420.Location = New System.Drawing.Point(10, 182)
        Me.affichage_texte1_3420.Name = "affichage_texte1_3420"
        Me.affichage_texte1_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3420.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3420.TabIndex = 26
        Me.affichage_texte1_3420.Tag = ""
        Me.affichage_texte1_3420.Text = "3420 Couple de rotation"
        Me.affichage_texte1_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte1_3490
        Me.affichage_texte1_3490.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3490.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3490.Location = New System.Drawing.Point(10, 152)
        Me.affichage_texte1_3490.Name = "affichage_texte1_3490"
        Me.affichage_texte1_3490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3490.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3490.TabIndex = 25
        Me.affichage_texte1_3490.Tag = ""
        Me.affichage_texte1_3490.Text = "3490 Vitesse de rotation"
        Me.affichage_texte1_3490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte1_3128
        Me.affichage_texte1_3128.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3128.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3128.Location = New System.Drawing.Point(10, 122)
        Me.affichage_texte1_3128.Name = "affichage_texte1_3128"
        Me.affichage_texte1_3128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3128.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3128.TabIndex = 24
        Me.affichage_texte1_3128.Tag = ""
        Me.affichage_texte1_3128.Text = "3128 Rendement dentures si pignon moteur"
        Me.affichage_texte1_3128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte1_3062
        Me.affichage_texte1_3062.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3062.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3062.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3062.Location = New System.Drawing.Point(10, 92)
        Me.affichage_texte1_3062.Name = "affichage_texte1_3062"
        Me.affichage_texte1_3062.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3062.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3062.TabIndex = 23
        Me.affichage_texte1_3062.Tag = ""
        Me.affichage_texte1_3062.Text = "3062 Rapport de vitesse"
        Me.affichage_texte1_3062.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte1_3000
        Me.affichage_texte1_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3000.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3000.Location = New System.Drawing.Point(10, 62)
        Me.affichage_texte1_3000.Name = "affichage_texte1_3000"
        Me.affichage_texte1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3000.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte1_3000.TabIndex = 22
        Me.affichage_texte1_3000.Tag = ""
        Me.affichage_texte1_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'GroupBox_train_global
        Me.GroupBox_train_global.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_1322)
        Me.GroupBox_train_global.Controls.Add(Me.Button_0)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3491)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte00_3420)
        Me.GroupBox_train_global.Controls.Add(Me.rbt_couple_global_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.chk_calcul_avec_rendement)
        Me.GroupBox_train_global.Controls.Add(Me.rbt_couple_global_entree)
        Me.GroupBox_train_global.Controls.Add(Me.aff_NbTours_global_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.aff_couple_global_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.aff_vitesse_global_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.aff_NbTours_global_entree)
        Me.GroupBox_train_global.Controls.Add(Me.aff_couple_global_entree)
        Me.GroupBox_train_global.Controls.Add(Me.aff_vitesse_global_entree)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_1902)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_1904)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3437)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3420)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3490)
        Me.GroupBox_train_global.Controls.Add(Me.aff_rendement_global)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3125)
        Me.GroupBox_train_global.Controls.Add(Me.aff_rapport_global)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3063)
        Me.GroupBox_train_global.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox_train_global.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_train_global.Name = "GroupBox_train_global"
        Me.GroupBox_train_global.Size = New System.Drawing.Size(1921, 140)
        Me.GroupBox_train_global.TabIndex = 1
        Me.GroupBox_train_global.TabStop = False
        Me.GroupBox_train_global.Text = "1900 reducteur complet"
        'affichage_texte0_1322
        Me.affichage_texte0_1322.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1322.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_1322.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1322.Location = New System.Drawing.Point(4, 111)
        Me.affichage_texte0_1322.Name = "affichage_texte0_1322"
        Me.affichage_texte0_1322.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1322.Size = New System.Drawing.Size(340, 20)
        Me.affichage_texte0_1322.TabIndex = 271
        Me.affichage_texte0_1322.Tag = ""
        Me.affichage_texte0_1322.Text = "1322 trace train complet"
        Me.affichage_texte0_1322.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Button_0
        Me.Button_0.BackColor = System.Drawing.Color.Silver
        Me.Button_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_0.Image = My.Resources.Resources.btn_reducteurA2
        Me.Button_0.Location = New System.Drawing.Point(350, 110)
        Me.Button_0.Name = "Button_0"
        Me.Button_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_0.Size = New System.Drawing.Size(100, 25)
        Me.Button_0.TabIndex = 270
        Me.Button_0.UseVisualStyleBackColor = False
        'affichage_texte0_3491
        Me.affichage_texte0_3491.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3491.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_3491.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3491.Location = New System.Drawing.Point(840, 51)
        Me.affichage_texte0_3491.Name = "affichage_texte0_3491"
        Me.affichage_texte0_3491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3491.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_3491.TabIndex = 183
        Me.affichage_texte0_3491.Text = "tr/min"
        Me.affichage_texte0_3491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'affichage_texte00_3420
        Me.affichage_texte00_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte00_3420.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte00_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte00_3420.Location = New System.Drawing.Point(840, 81)
        Me.affichage_texte00_3420.Name = "affichage_texte00_3420"
        Me.affichage_texte00_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte00_3420.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte00_3420.TabIndex = 182
        Me.affichage_texte00_3420.Text = "N.mm"
        Me.affichage_texte00_3420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'rbt_couple_global_sortie
        Me.rbt_couple_global_sortie.BackColor = System.Drawing.Color.Transparent
        Me.rbt_couple_global_sortie.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbt_couple_global_sortie.Location = New System.Drawing.Point(1080, 81)
        Me.rbt_couple_global_sortie.Name = "rbt_couple_global_sortie"
        Me.rbt_couple_global_sortie.Size = New System.Drawing.Size(20, 20)
        Me.rbt_couple_global_sortie.TabIndex = 181
        Me.rbt_couple_global_sortie.UseVisualStyleBackColor = False
        'chk_calcul_avec_rendement
        Me.chk_calcul_avec_rendement.BackColor = System.Drawing.Color.Transparent
        Me.chk_calcul_avec_rendement.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chk_calcul_avec_rendement.Location = New System.Drawing.Point(1210, 81)
        Me.chk_calcul_avec_rendement.Name = "chk_calcul_avec_rendement"
        Me.chk_calcul_avec_rendement.Size = New System.Drawing.Size(420, 20)
        Me.chk_calcul_avec_rendement.TabIndex = 180
        Me.chk_calcul_avec_rendement.Text = "1906 calculs en tenant compte du rendement"
        Me.chk_calcul_avec_rendement.UseVisualStyleBackColor = False
        'rbt_couple_global_entree
        Me.rbt_couple_global_entree.BackColor = System.Drawing.Color.Transparent
        Me.rbt_couple_global_entree.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbt_couple_global_entree.Location = New System.Drawing.Point(920, 81)
        Me.rbt_couple_global_entree.Name = "rbt_couple_global_entree"
        Me.rbt_couple_global_entree.Size = New System.Drawing.Size(20, 20)
        Me.rbt_couple_global_entree.TabIndex = 179
        Me.rbt_couple_global_entree.UseVisualStyleBackColor = False
        'aff_NbTours_global_sortie
        Me.aff_NbTours_global_sortie.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_global_sortie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_global_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_global_sortie.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbTours_global_sortie.Location = New System.Drawing.Point(1100, 111)
        Me.aff_NbTours_global_sortie.MaxLength = 0
        Me.aff_NbTours_global_sortie.Name = "aff_NbTours_global_sortie"
        Me.aff_NbTours_global_sortie.ReadOnly = True
        Me.aff_NbTours_global_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_global_sortie.TabIndex = 8
        Me.aff_NbTours_global_sortie.Text = "0"
        'aff_couple_global_sortie
        Me.aff_couple_global_sortie.BackColor = System.Drawing.Color.White
        Me.aff_couple_global_sortie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_global_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_global_sortie.ForeColor = System.Drawing.Color.Blue
        Me.aff_couple_global_sortie.Location = New System.Drawing.Point(1100, 81)
        Me.aff_couple_global_sortie.MaxLength = 0
        Me.aff_couple_global_sortie.Name = "aff_couple_global_sortie"
        Me.aff_couple_global_sortie.ReadOnly = True
        Me.aff_couple_global_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_global_sortie.TabIndex = 7
        Me.aff_couple_global_sortie.Text = "0"
        'aff_vitesse_global_sortie
        Me.aff_vitesse_global_sortie.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_global_sortie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_global_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_global_sortie.ForeColor = System.Drawing.Color.Blue
        Me.aff_vitesse_global_sortie.Location = New System.Drawing.Point(1100, 51)
        Me.aff_vitesse_global_sortie.MaxLength = 0
        Me.aff_vitesse_global_sortie.Name = "aff_vitesse_global_sortie"
        Me.aff_vitesse_global_sortie.ReadOnly = True
        Me.aff_vitesse_global_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_global_sortie.TabIndex = 6
        Me.aff_vitesse_global_sortie.Text = "0"
        'aff_NbTours_global_entree
        Me.aff_NbTours_global_entree.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_global_entree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_global_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_global_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbTours_global_entree.Location = New System.Drawing.Point(940, 111)
        Me.aff_NbTours_global_entree.MaxLength = 0
        Me.aff_NbTours_global_entree.Name = "aff_NbTours_global_entree"
        Me.aff_NbTours_global_entree.ReadOnly = True
        Me.aff_NbTours_global_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_global_entree.TabIndex = 5
        Me.aff_NbTours_global_entree.Text = "0"
        'aff_couple_global_entree
        Me.aff_couple_global_entree.BackColor = System.Drawing.Color.White
        Me.aff_couple_global_entree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_global_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_global_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_couple_global_entree.Location = New System.Drawing.Point(940, 81)
        Me.aff_couple_global_entree.MaxLength = 0
        Me.aff_couple_global_entree.Name = "aff_couple_global_entree"
        Me.aff_couple_global_entree.ReadOnly = True
        Me.aff_couple_global_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_global_entree.TabIndex = 4
        Me.aff_couple_global_entree.Text = "0"
        'aff_vitesse_global_entree
        Me.aff_vitesse_global_entree.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_global_entree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_global_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_global_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_vitesse_global_entree.Location = New System.Drawing.Point(940, 51)
        Me.aff_vitesse_global_entree.MaxLength = 0
        Me.aff_vitesse_global_entree.Name = "aff_vitesse_global_entree"
        Me.aff_vitesse_global_entree.ReadOnly = True
        Me.aff_vitesse_global_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_global_entree.TabIndex = 3
        Me.aff_vitesse_global_entree.Text = "0"
        'affichage_texte0_1902
        Me.affichage_texte0_1902.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1902.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1902.ForeColor = System.Drawing.Color.Red
        Me.affichage_texte0_1902.Location = New System.Drawing.Point(940, 31)
        Me.affichage_texte0_1902.Name = "affichage_texte0_1902"
        Me.affichage_texte0_1902.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1902.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1902.TabIndex = 168
        Me.affichage_texte0_1902.Text = "1902 entree"
        Me.affichage_texte0_1902.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'affichage_texte0_1904
        Me.affichage_texte0_1904.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1904.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1904.ForeColor = System.Drawing.Color.Blue
        Me.affichage_texte0_1904.Location = New System.Drawing.Point(1100, 31)
        Me.affichage_texte0_1904.Name = "affichage_texte0_1904"
        Me.affichage_texte0_1904.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1904.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1904.TabIndex = 167
        Me.affichage_texte0_1904.Text = "1904 sortie"
        Me.affichage_texte0_1904.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'affichage_texte0_3437
        Me.affichage_texte0_3437.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3437.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3437.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3437.Location = New System.Drawing.Point(480, 111)
        Me.affichage_texte0_3437.Name = "affichage_texte0_3437"
        Me.affichage_texte0_3437.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3437.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte0_3437.TabIndex = 21
        Me.affichage_texte0_3437.Tag = ""
        Me.affichage_texte0_3437.Text = "3437 Nombre de tours de rotation"
        Me.affichage_texte0_3437.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte0_3420
        Me.affichage_texte0_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3420.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3420.Location = New System.Drawing.Point(480, 81)
        Me.affichage_texte0_3420.Name = "affichage_texte0_3420"
        Me.affichage_texte0_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3420.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte0_3420.TabIndex = 19
        Me.affichage_texte0_3420.Tag = ""
        Me.affichage_texte0_3420.Text = "3420 Couple de rotation"
        Me.affichage_texte0_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'affichage_texte0_3490
        Me.affichage_texte0_3490.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3490.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3490.Location = New System.Drawing.Point(480, 51)
        Me.affichage_texte0_3490.Name = "affichage_texte0_3490"
        Me.affichage_texte0_3490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3490.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte0_3490.TabIndex = 17
        Me.affichage_texte0_3490.Tag = ""
        Me.affichage_texte0_3490.Text = "3490 Vitesse de rotation"
        Me.affichage_texte0_3490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'aff_rendement_global
        Me.aff_rendement_global.AcceptsReturn = True
        Me.aff_rendement_global.BackColor = System.Drawing.Color.White
        Me.aff_rendement_global.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_global.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_global.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_global.Location = New System.Drawing.Point(350, 80)
        Me.aff_rendement_global.MaxLength = 0
        Me.aff_rendement_global.Name = "aff_rendement_global"
        Me.aff_rendement_global.ReadOnly = True
        Me.aff_rendement_global.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_global.TabIndex = 2
        'affichage_texte0_3125
        Me.affichage_texte0_3125.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3125.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3125.Location = New System.Drawing.Point(4, 81)
        Me.affichage_texte0_3125.Name = "affichage_texte0_3125"
        Me.affichage_texte0_3125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3125.Size = New System.Drawing.Size(340, 20)
        Me.affichage_texte0_3125.TabIndex = 15
        Me.affichage_texte0_3125.Tag = ""
        Me.affichage_texte0_3125.Text = "3125 rendement total"
        Me.affichage_texte0_3125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'aff_rapport_global
        Me.aff_rapport_global.BackColor = System.Drawing.Color.White
        Me.aff_rapport_global.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rapport_global.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rapport_global.ForeColor = System.Drawing.Color.Black
        Me.aff_rapport_global.Location = New System.Drawing.Point(350, 50)
        Me.aff_rapport_global.MaxLength = 0
        Me.aff_rapport_global.Name = "aff_rapport_global"
        Me.aff_rapport_global.ReadOnly = True
        Me.aff_rapport_global.Size = New System.Drawing.Size(100, 23)
        Me.aff_rapport_global.TabIndex = 1
        'affichage_texte0_3063
        Me.affichage_texte0_3063.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3063.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3063.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3063.Location = New System.Drawing.Point(4, 51)
        Me.affichage_texte0_3063.Name = "affichage_texte0_3063"
        Me.affichage_texte0_3063.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3063.Size = New System.Drawing.Size(340, 20)
        Me.affichage_texte0_3063.TabIndex = 13
        Me.affichage_texte0_3063.Tag = ""
        Me.affichage_texte0_3063.Text = "3063 rapport de reduction total"
        Me.affichage_texte0_3063.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel11
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.AutoSize = True
        Me.Panel11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel11.Controls.Add(Me.GroupBox_etage_1)
        Me.Panel11.Controls.Add(Me.GroupBox_etage_2)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.GroupBox_etage_3)
        Me.Panel11.Location = New System.Drawing.Point(0, 150)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1800, 281)
        Me.Panel11.TabIndex = 2
        'GroupBox_etage_1
        Me.GroupBox_etage_1.AutoSize = True
        Me.GroupBox_etage_1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage_1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox_etage_1.Controls.Add(Me.Panel_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_NbTours_roue_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_NbTours_pignon_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_entree_sortie_12)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_entree_sortie_11)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_NbCycles_roue_1)
        Me.GroupBox_etage_1.Controls.Add(Me.PictureBox1)
        Me.GroupBox_etage_1.Controls.Add(Me.affichage_texte_1_1216)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_couple_roue_1)
        Me.GroupBox_etage_1.Controls.Add(Me.affichage_texte_1_1221)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_vitesse_roue_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_NbCycles_pignon_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_couple_pignon_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_vitesse_pignon_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_rendement_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_rapport_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_Z2_1)
        Me.GroupBox_etage_1.Controls.Add(Me.aff_Z1_1)
        Me.GroupBox_etage_1.ForeColor = System.Drawing.Color.Chocolate
        Me.GroupBox_etage_1.Location = New System.Drawing.Point(320, 0)
        Me.GroupBox_etage_1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_1.Name = "GroupBox_etage_1"
        Me.GroupBox_etage_1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_1.Size = New System.Drawing.Size(480, 281)
        Me.GroupBox_etage_1.TabIndex = 0
        Me.GroupBox_etage_1.TabStop = False
        Me.GroupBox_etage_1.Text = "1911 etage 1"
        'Panel_1
        Me.Panel_1.Controls.Add(Me.affichage_texte_1_1222)
        Me.Panel_1.Controls.Add(Me.aff_NbTours_porte_sat_1)
        Me.Panel_1.Controls.Add(Me.aff_Z3_1)
        Me.Panel_1.Controls.Add(Me.aff_NbTours_couronne_1)
        Me.Panel_1.Controls.Add(Me.aff_vitesse_couronne_1)
        Me.Panel_1.Controls.Add(Me.Button_1)
        Me.Panel_1.Controls.Add(Me.aff_couple_couronne_1)
        Me.Panel_1.Controls.Add(Me.aff_NbCycles_couronne_1)
        Me.Panel_1.Controls.Add(Me.aff_entree_sortie_14)
        Me.Panel_1.Controls.Add(Me.aff_vitesse_porte_sat_1)
        Me.Panel_1.Controls.Add(Me.aff_entree_sortie_13)
        Me.Panel_1.Controls.Add(Me.affichage_texte_1_1218)
        Me.Panel_1.Controls.Add(Me.aff_couple_porte_sat_1)
        Me.Panel_1.Controls.Add(Me.aff_NbSatellite_1)
        Me.Panel_1.Controls.Add(Me.aff_NbCycles_porte_sat_1)
        Me.Panel_1.Controls.Add(Me.affichage_texte_1_1219)
        Me.Panel_1.Location = New System.Drawing.Point(240, 10)
        Me.Panel_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_1.Name = "Panel_1"
        Me.Panel_1.Size = New System.Drawing.Size(240, 255)
        Me.Panel_1.TabIndex = 190
        'affichage_texte_1_1222
        Me.affichage_texte_1_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_1_1222.Name = "affichage_texte_1_1222"
        Me.affichage_texte_1_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1_1222.TabIndex = 172
        Me.affichage_texte_1_1222.Text = "1222couronne"
        Me.affichage_texte_1_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_NbTours_porte_sat_1
        Me.aff_NbTours_porte_sat_1.AcceptsReturn = True
        Me.aff_NbTours_porte_sat_1.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_porte_sat_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_porte_sat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_porte_sat_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_porte_sat_1.Location = New System.Drawing.Point(130, 230)
        Me.aff_NbTours_porte_sat_1.MaxLength = 0
        Me.aff_NbTours_porte_sat_1.Name = "aff_NbTours_porte_sat_1"
        Me.aff_NbTours_porte_sat_1.ReadOnly = True
        Me.aff_NbTours_porte_sat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_porte_sat_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_porte_sat_1.TabIndex = 189
        'aff_Z3_1
        Me.aff_Z3_1.AcceptsReturn = True
        Me.aff_Z3_1.BackColor = System.Drawing.Color.White
        Me.aff_Z3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_1.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_1.Location = New System.Drawing.Point(10, 50)
        Me.aff_Z3_1.MaxLength = 0
        Me.aff_Z3_1.Name = "aff_Z3_1"
        Me.aff_Z3_1.ReadOnly = True
        Me.aff_Z3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_1.TabIndex = 169
        'aff_NbTours_couronne_1
        Me.aff_NbTours_couronne_1.AcceptsReturn = True
        Me.aff_NbTours_couronne_1.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_couronne_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_couronne_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_couronne_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_couronne_1.Location = New System.Drawing.Point(10, 230)
        Me.aff_NbTours_couronne_1.MaxLength = 0
        Me.aff_NbTours_couronne_1.Name = "aff_NbTours_couronne_1"
        Me.aff_NbTours_couronne_1.ReadOnly = True
        Me.aff_NbTours_couronne_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_couronne_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_couronne_1.TabIndex = 188
        'aff_vitesse_couronne_1
        Me.aff_vitesse_couronne_1.AcceptsReturn = True
        Me.aff_vitesse_couronne_1.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_couronne_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_couronne_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_couronne_1.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_couronne_1.Location = New System.Drawing.Point(10, 140)
        Me.aff_vitesse_couronne_1.MaxLength = 0
        Me.aff_vitesse_couronne_1.Name = "aff_vitesse_couronne_1"
        Me.aff_vitesse_couronne_1.ReadOnly = True
        Me.aff_vitesse_couronne_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_couronne_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_couronne_1.TabIndex = 170
        'Button_1
        Me.Button_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_1.ForeColor = System.Drawing.Color.Black
        Me.Button_1.Location = New System.Drawing.Point(200, 80)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(30, 50)
        Me.Button_1.TabIndex = 168
        Me.Button_1.Text = "<"
        Me.Button_1.UseVisualStyleBackColor = True
        'aff_couple_couronne_1
        Me.aff_couple_couronne_1.AcceptsReturn = True
        Me.aff_couple_couronne_1.BackColor = System.Drawing.Color.White
        Me.aff_couple_couronne_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_couronne_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_couronne_1.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_couronne_1.Location = New System.Drawing.Point(10, 170)
        Me.aff_couple_couronne_1.MaxLength = 0
        Me.aff_couple_couronne_1.Name = "aff_couple_couronne_1"
        Me.aff_couple_couronne_1.ReadOnly = True
        Me.aff_couple_couronne_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_couronne_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_couronne_1.TabIndex = 171
        'aff_NbCycles_couronne_1
        Me.aff_NbCycles_couronne_1.AcceptsReturn = True
        Me.aff_NbCycles_couronne_1.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_couronne_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_couronne_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_couronne_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_couronne_1.Location = New System.Drawing.Point(10, 200)
        Me.aff_NbCycles_couronne_1.MaxLength = 0
        Me.aff_NbCycles_couronne_1.Name = "aff_NbCycles_couronne_1"
        Me.aff_NbCycles_couronne_1.ReadOnly = True
        Me.aff_NbCycles_couronne_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_couronne_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_couronne_1.TabIndex = 173
        'aff_entree_sortie_14
        Me.aff_entree_sortie_14.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_14.Location = New System.Drawing.Point(130, 30)
        Me.aff_entree_sortie_14.Name = "aff_entree_sortie_14"
        Me.aff_entree_sortie_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_14.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_14.TabIndex = 185
        Me.aff_entree_sortie_14.Text = "in/out/fix"
        Me.aff_entree_sortie_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_vitesse_porte_sat_1
        Me.aff_vitesse_porte_sat_1.AcceptsReturn = True
        Me.aff_vitesse_porte_sat_1.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_porte_sat_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_porte_sat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_porte_sat_1.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_porte_sat_1.Location = New System.Drawing.Point(130, 140)
        Me.aff_vitesse_porte_sat_1.MaxLength = 0
        Me.aff_vitesse_porte_sat_1.Name = "aff_vitesse_porte_sat_1"
        Me.aff_vitesse_porte_sat_1.ReadOnly = True
        Me.aff_vitesse_porte_sat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_porte_sat_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_porte_sat_1.TabIndex = 175
        'aff_entree_sortie_13
        Me.aff_entree_sortie_13.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_13.Location = New System.Drawing.Point(10, 30)
        Me.aff_entree_sortie_13.Name = "aff_entree_sortie_13"
        Me.aff_entree_sortie_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_13.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_13.TabIndex = 183
        Me.aff_entree_sortie_13.Text = "in/out/fix"
        Me.aff_entree_sortie_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'affichage_texte_1_1218
        Me.affichage_texte_1_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1_1218.Location = New System.Drawing.Point(120, 10)
        Me.affichage_texte_1_1218.Name = "affichage_texte_1_1218"
        Me.affichage_texte_1_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_1_1218.TabIndex = 177
        Me.affichage_texte_1_1218.Text = "1218 porte sat"
        Me.affichage_texte_1_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_couple_porte_sat_1
        Me.aff_couple_porte_sat_1.AcceptsReturn = True
        Me.aff_couple_porte_sat_1.BackColor = System.Drawing.Color.White
        Me.aff_couple_porte_sat_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_porte_sat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_porte_sat_1.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_porte_sat_1.Location = New System.Drawing.Point(130, 170)
        Me.aff_couple_porte_sat_1.MaxLength = 0
        Me.aff_couple_porte_sat_1.Name = "aff_couple_porte_sat_1"
        Me.aff_couple_porte_sat_1.ReadOnly = True
        Me.aff_couple_porte_sat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_porte_sat_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_porte_sat_1.TabIndex = 176
        'aff_NbSatellite_1
        Me.aff_NbSatellite_1.AcceptsReturn = True
        Me.aff_NbSatellite_1.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellite_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellite_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellite_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbSatellite_1.Location = New System.Drawing.Point(130, 100)
        Me.aff_NbSatellite_1.MaxLength = 0
        Me.aff_NbSatellite_1.Name = "aff_NbSatellite_1"
        Me.aff_NbSatellite_1.ReadOnly = True
        Me.aff_NbSatellite_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellite_1.Size = New System.Drawing.Size(40, 23)
        Me.aff_NbSatellite_1.TabIndex = 178
        Me.aff_NbSatellite_1.Text = "3"
        'aff_NbCycles_porte_sat_1
        Me.aff_NbCycles_porte_sat_1.AcceptsReturn = True
        Me.aff_NbCycles_porte_sat_1.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_porte_sat_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_porte_sat_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_porte_sat_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_porte_sat_1.Location = New System.Drawing.Point(130, 200)
        Me.aff_NbCycles_porte_sat_1.MaxLength = 0
        Me.aff_NbCycles_porte_sat_1.Name = "aff_NbCycles_porte_sat_1"
        Me.aff_NbCycles_porte_sat_1.ReadOnly = True
        Me.aff_NbCycles_porte_sat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_porte_sat_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_porte_sat_1.TabIndex = 180
        'affichage_texte_1_1219
        Me.affichage_texte_1_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1219.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1_1219.Location = New System.Drawing.Point(10, 100)
        Me.affichage_texte_1_1219.Name = "affichage_texte_1_1219"
        Me.affichage_texte_1_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1219.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_1_1219.TabIndex = 179
        Me.affichage_texte_1_1219.Text = "1219 Nb satellites"
        Me.affichage_texte_1_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'aff_NbTours_roue_1
        Me.aff_NbTours_roue_1.AcceptsReturn = True
        Me.aff_NbTours_roue_1.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_roue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_roue_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_roue_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_roue_1.Location = New System.Drawing.Point(130, 240)
        Me.aff_NbTours_roue_1.MaxLength = 0
        Me.aff_NbTours_roue_1.Name = "aff_NbTours_roue_1"
        Me.aff_NbTours_roue_1.ReadOnly = True
        Me.aff_NbTours_roue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_roue_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_roue_1.TabIndex = 187
        'aff_NbTours_pignon_1
        Me.aff_NbTours_pignon_1.AcceptsReturn = True
        Me.aff_NbTours_pignon_1.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_pignon_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_pignon_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_pignon_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_pignon_1.Location = New System.Drawing.Point(10, 240)
        Me.aff_NbTours_pignon_1.MaxLength = 0
        Me.aff_NbTours_pignon_1.Name = "aff_NbTours_pignon_1"
        Me.aff_NbTours_pignon_1.ReadOnly = True
        Me.aff_NbTours_pignon_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_pignon_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_pignon_1.TabIndex = 186
        'aff_entree_sortie_12
        Me.aff_entree_sortie_12.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_12.Location = New System.Drawing.Point(130, 40)
        Me.aff_entree_sortie_12.Margin = New System.Windows.Forms.Padding(0)
        Me.aff_entree_sortie_12.Name = "aff_entree_sortie_12"
        Me.aff_entree_sortie_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_12.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_12.TabIndex = 182
        Me.aff_entree_sortie_12.Text = "in/out/fix"
        Me.aff_entree_sortie_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_entree_sortie_11
        Me.aff_entree_sortie_11.AutoEllipsis = True
        Me.aff_entree_sortie_11.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_11.Location = New System.Drawing.Point(10, 40)
        Me.aff_entree_sortie_11.Name = "aff_entree_sortie_11"
        Me.aff_entree_sortie_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_11.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_11.TabIndex = 181
        Me.aff_entree_sortie_11.Text = "in/out/fix"
        Me.aff_entree_sortie_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_NbCycles_roue_1
        Me.aff_NbCycles_roue_1.AcceptsReturn = True
        Me.aff_NbCycles_roue_1.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_roue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_roue_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_roue_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_roue_1.Location = New System.Drawing.Point(130, 210)
        Me.aff_NbCycles_roue_1.MaxLength = 0
        Me.aff_NbCycles_roue_1.Name = "aff_NbCycles_roue_1"
        Me.aff_NbCycles_roue_1.ReadOnly = True
        Me.aff_NbCycles_roue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_roue_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_roue_1.TabIndex = 167
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.Bisque
        Me.PictureBox1.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox1.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 166
        Me.PictureBox1.TabStop = False
        'affichage_texte_1_1216
        Me.affichage_texte_1_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1_1216.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte_1_1216.Name = "affichage_texte_1_1216"
        Me.affichage_texte_1_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1_1216.TabIndex = 164
        Me.affichage_texte_1_1216.Text = "1216pignon"
        Me.affichage_texte_1_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_couple_roue_1
        Me.aff_couple_roue_1.AcceptsReturn = True
        Me.aff_couple_roue_1.BackColor = System.Drawing.Color.White
        Me.aff_couple_roue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_roue_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_roue_1.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_roue_1.Location = New System.Drawing.Point(130, 180)
        Me.aff_couple_roue_1.MaxLength = 0
        Me.aff_couple_roue_1.Name = "aff_couple_roue_1"
        Me.aff_couple_roue_1.ReadOnly = True
        Me.aff_couple_roue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_roue_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_roue_1.TabIndex = 24
        'affichage_texte_1_1221
        Me.affichage_texte_1_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1_1221.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte_1_1221.Margin = New System.Windows.Forms.Padding(0)
        Me.affichage_texte_1_1221.Name = "affichage_texte_1_1221"
        Me.affichage_texte_1_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1_1221.TabIndex = 163
        Me.affichage_texte_1_1221.Text = "1221roue"
        Me.affichage_texte_1_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'aff_vitesse_roue_1
        Me.aff_vitesse_roue_1.AcceptsReturn = True
        Me.aff_vitesse_roue_1.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_roue_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_roue_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_roue_1.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_roue_1.Location = New System.Drawing.Point(130, 150)
        Me.aff_vitesse_roue_1.MaxLength = 0
        Me.aff_vitesse_roue_1.Name = "aff_vitesse_roue_1"
        Me.aff_vitesse_roue_1.ReadOnly = True
        Me.aff_vitesse_roue_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_roue_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_roue_1.TabIndex = 23
        'aff_NbCycles_pignon_1
        Me.aff_NbCycles_pignon_1.AcceptsReturn = True
        Me.aff_NbCycles_pignon_1.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_pignon_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_pignon_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_pignon_1.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_pignon_1.Location = New System.Drawing.Point(10, 210)
        Me.aff_NbCycles_pignon_1.MaxLength = 0
        Me.aff_NbCycles_pignon_1.Name = "aff_NbCycles_pignon_1"
        Me.aff_NbCycles_pignon_1.ReadOnly = True
        Me.aff_NbCycles_pignon_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_pignon_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_pignon_1.TabIndex = 22
        'aff_couple_pignon_1
        Me.aff_couple_pignon_1.AcceptsReturn = True
        Me.aff_couple_pignon_1.BackColor = System.Drawing.Color.White
        Me.aff_couple_pignon_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_pignon_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_pignon_1.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_pignon_1.Location = New System.Drawing.Point(10, 180)
        Me.aff_couple_pignon_1.MaxLength = 0
        Me.aff_couple_pignon_1.Name = "aff_couple_pignon_1"
        Me.aff_couple_pignon_1.ReadOnly = True
        Me.aff_couple_pignon_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_pignon_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_pignon_1.TabIndex = 20
        'aff_vitesse_pignon_1
        Me.aff_vitesse_pignon_1.AcceptsReturn = True
        Me.aff_vitesse_pignon_1.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_pignon_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_pignon_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_pignon_1.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_pignon_1.Location = New System.Drawing.Point(10, 150)
        Me.aff_vitesse_pignon_1.MaxLength = 0
        Me.aff_vitesse_pignon_1.Name = "aff_vitesse_pignon_1"
        Me.aff_vitesse_pignon_1.ReadOnly = True
        Me.aff_vitesse_pignon_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_pignon_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_pignon_1.TabIndex = 18
        'aff_rendement_1
        Me.aff_rendement_1.AcceptsReturn = True
        Me.aff_rendement_1.BackColor = System.Drawing.Color.White
        Me.aff_rendement_1.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub

End Class
