Partial Class frm_resistance
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.affichage_texte1_3551 = New System.Windows.Forms.Label()
        Me.affichage_texte_3551 = New System.Windows.Forms.Label()
        Me.aff_Vt1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1216 = New System.Windows.Forms.Label()
        Me.aff_Vgs_VDI = New System.Windows.Forms.TextBox()
        Me.aff_sigmaHm_VDI = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3542 = New System.Windows.Forms.Label()
        Me.affichage_texte_3542 = New System.Windows.Forms.Label()
        Me.aff_contrainteC_VDI = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3550 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3545 = New System.Windows.Forms.Label()
        Me.affichage_texte_3550 = New System.Windows.Forms.Label()
        Me.affichage_texte_3545 = New System.Windows.Forms.Label()
        Me.aff_Vg_DR = New System.Windows.Forms.TextBox()
        Me.aff_Vt2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3540 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3530 = New System.Windows.Forms.Label()
        Me.affichage_texte_3540 = New System.Windows.Forms.Label()
        Me.affichage_texte_3530 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3525 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3520 = New System.Windows.Forms.Label()
        Me.affichage_texte_3525 = New System.Windows.Forms.Label()
        Me.affichage_texte_3520 = New System.Windows.Forms.Label()
        Me.aff_t = New System.Windows.Forms.TextBox()
        Me.aff_contrainte_tho_F_DR = New System.Windows.Forms.TextBox()
        Me.aff_contrainte_tho_F_VDI = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3535 = New System.Windows.Forms.Label()
        Me.affichage_texte_3515 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.affichage_texte1_4543 = New System.Windows.Forms.Label()
        Me.affichage_texte1_4542 = New System.Windows.Forms.Label()
        Me.affichage_texte_4541 = New System.Windows.Forms.Label()
        Me.affichage_texte_4543 = New System.Windows.Forms.Label()
        Me.aff_sigmaH0_NF_ISO_conique = New System.Windows.Forms.TextBox()
        Me.affichage_texte_4542 = New System.Windows.Forms.Label()
        Me.aff_sigmaF0_2_DR_conique = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_1_DR_conique = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_4530 = New System.Windows.Forms.Label()
        Me.affichage_texte_4530 = New System.Windows.Forms.Label()
        Me.affichage_texte1_4520 = New System.Windows.Forms.Label()
        Me.affichage_texte_4520 = New System.Windows.Forms.Label()
        Me.aff_Fl2 = New System.Windows.Forms.TextBox()
        Me.aff_Fl1 = New System.Windows.Forms.TextBox()
        Me.aff_Fa2 = New System.Windows.Forms.TextBox()
        Me.aff_Fa1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_4500 = New System.Windows.Forms.Label()
        Me.aff_Rm2 = New System.Windows.Forms.TextBox()
        Me.aff_Rm1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_4500 = New System.Windows.Forms.Label()
        Me.affichage_texte1_4510 = New System.Windows.Forms.Label()
        Me.affichage_texte1_4541 = New System.Windows.Forms.Label()
        Me.aff_sigmaF0_2_ISO_conique = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_1_ISO_conique = New System.Windows.Forms.TextBox()
        Me.aff_Mmoyen = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte_4510 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3400 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.aff_sigmaH0_NF_ISO_epi = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.aff_sigmaF0_3epi_DR = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_3epi_ISO = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_3epi_NF = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_2epi_DR = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_2epi_ISO = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_2epi_NF = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1222 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1217 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.aff_kw_VDI = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3479 = New System.Windows.Forms.Label()
        Me.aff_usure2_VDI = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3478 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3478 = New System.Windows.Forms.Label()
        Me.aff_usure1_VDI = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3480 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3480 = New System.Windows.Forms.Label()
        Me.aff_lambda_VDI = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Button_2640 = New System.Windows.Forms.Button()
        Me.affichage_texte_3450 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3448 = New System.Windows.Forms.Label()
        Me.aff_sigmaF0_2_DR = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_1_DR = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3448 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3446 = New System.Windows.Forms.Label()
        Me.aff_sigmaF0_2_ISO = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_1_ISO = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3446 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3460 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3450 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3455 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3445 = New System.Windows.Forms.Label()
        Me.aff_sigmaH0_VDI = New System.Windows.Forms.TextBox()
        Me.aff_sigmaH0_NF_ISO = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_2_VDI = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_1_VDI = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_2_NF = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF0_1_NF = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte_3405 = New System.Windows.Forms.Label()
        Me.affichage_texte_3400 = New System.Windows.Forms.Label()
        Me.affichage_texte_3460 = New System.Windows.Forms.Label()
        Me.affichage_texte_3455 = New System.Windows.Forms.Label()
        Me.affichage_texte_3445 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.aff_NbTours2 = New System.Windows.Forms.TextBox()
        Me.aff_NbTours1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3437 = New System.Windows.Forms.Label()
        Me.aff_entree_sortie_2 = New System.Windows.Forms.Label()
        Me.aff_entree_sortie_1 = New System.Windows.Forms.Label()
        Me.aff_ep_jante3 = New System.Windows.Forms.TextBox()
        Me.image_icone = New System.Windows.Forms.PictureBox()
        Me.aff_Ft_2_3 = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.aff_NbTours4 = New System.Windows.Forms.TextBox()
        Me.aff_NbTours3 = New System.Windows.Forms.TextBox()
        Me.aff_entree_sortie_4 = New System.Windows.Forms.Label()
        Me.aff_nb_cycles4 = New System.Windows.Forms.TextBox()
        Me.aff_entree_sortie_3 = New System.Windows.Forms.Label()
        Me.aff_E3 = New System.Windows.Forms.TextBox()
        Me.aff_nb_cycles3 = New System.Windows.Forms.TextBox()
        Me.aff_C4 = New System.Windows.Forms.TextBox()
        Me.aff_C3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_1222 = New System.Windows.Forms.Label()
        Me.affichage_texte_1218 = New System.Windows.Forms.Label()
        Me.aff_w3 = New System.Windows.Forms.TextBox()
        Me.aff_w4 = New System.Windows.Forms.TextBox()
        Me.information1 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.affichage_texte1_3442 = New System.Windows.Forms.Label()
        Me.aff_ep_jante2 = New System.Windows.Forms.TextBox()
        Me.aff_ep_jante1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3442 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3425 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3420 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3415 = New System.Windows.Forms.Label()
        Me.affichage_texte_3491 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3410 = New System.Windows.Forms.Label()
        Me.aff_nb_cycles2 = New System.Windows.Forms.TextBox()
        Me.aff_nb_cycles1 = New System.Windows.Forms.TextBox()
        Me.aff_puissance = New System.Windows.Forms.TextBox()
        Me.aff_C2 = New System.Windows.Forms.TextBox()
        Me.aff_C1 = New System.Windows.Forms.TextBox()
        Me.aff_w2 = New System.Windows.Forms.TextBox()
        Me.aff_Ft_1_2 = New System.Windows.Forms.TextBox()
        Me.aff_w1 = New System.Windows.Forms.TextBox()
        Me.aff_E1 = New System.Windows.Forms.TextBox()
        Me.aff_E2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3440 = New System.Windows.Forms.Label()
        Me.affichage_texte_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte_3425 = New System.Windows.Forms.Label()
        Me.affichage_texte_3410 = New System.Windows.Forms.Label()
        Me.affichage_texte_3490 = New System.Windows.Forms.Label()
        Me.affichage_texte_3415 = New System.Windows.Forms.Label()
        Me.affichage_texte_3420 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.choix_valeurs = New System.Windows.Forms.Panel()
        Me.texte_rubrique = New System.Windows.Forms.Label()
        Me.Button_2020 = New System.Windows.Forms.Button()
        Me.unite_sortie = New System.Windows.Forms.Label()
        Me.Button_2010 = New System.Windows.Forms.Button()
        Me.aff_valeur_entree = New System.Windows.Forms.TextBox()
        Me.unite_entree = New System.Windows.Forms.Label()
        Me.valeur_en_entree = New System.Windows.Forms.RadioButton()
        Me.aff_valeur_sortie = New System.Windows.Forms.TextBox()
        Me.valeur_en_sortie = New System.Windows.Forms.RadioButton()
        Me.Panel40.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.image_icone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.choix_valeurs.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel40
        '
        Me.Panel40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3551)
        Me.Panel40.Controls.Add(Me.affichage_texte_3551)
        Me.Panel40.Controls.Add(Me.aff_Vt1)
        Me.Panel40.Controls.Add(Me.affichage_texte2_1221)
        Me.Panel40.Controls.Add(Me.affichage_texte2_1216)
        Me.Panel40.Controls.Add(Me.aff_Vgs_VDI)
        Me.Panel40.Controls.Add(Me.aff_sigmaHm_VDI)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3542)
        Me.Panel40.Controls.Add(Me.affichage_texte_3542)
        Me.Panel40.Controls.Add(Me.aff_contrainteC_VDI)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3550)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3545)
        Me.Panel40.Controls.Add(Me.affichage_texte_3550)
        Me.Panel40.Controls.Add(Me.affichage_texte_3545)
        Me.Panel40.Controls.Add(Me.aff_Vg_DR)
        Me.Panel40.Controls.Add(Me.aff_Vt2)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3540)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3530)
        Me.Panel40.Controls.Add(Me.affichage_texte_3540)
        Me.Panel40.Controls.Add(Me.affichage_texte_3530)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3525)
        Me.Panel40.Controls.Add(Me.affichage_texte1_3520)
        Me.Panel40.Controls.Add(Me.affichage_texte_3525)
        Me.Panel40.Controls.Add(Me.affichage_texte_3520)
        Me.Panel40.Controls.Add(Me.aff_t)
        Me.Panel40.Controls.Add(Me.aff_contrainte_tho_F_DR)
        Me.Panel40.Controls.Add(Me.aff_contrainte_tho_F_VDI)
        Me.Panel40.Controls.Add(Me.affichage_texte_3535)
        Me.Panel40.Controls.Add(Me.affichage_texte_3515)
        Me.Panel40.Location = New System.Drawing.Point(10, 800)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1384, 380)
        Me.Panel40.TabIndex = 122
        Me.Panel40.Visible = False
        '
        'affichage_texte1_3551
        '
        Me.affichage_texte1_3551.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3551.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3551.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3551.Location = New System.Drawing.Point(560, 340)
        Me.affichage_texte1_3551.Name = "affichage_texte1_3551"
        Me.affichage_texte1_3551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3551.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3551.TabIndex = 240
        Me.affichage_texte1_3551.Text = "m/s"
        Me.affichage_texte1_3551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3551
        '
        Me.affichage_texte_3551.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3551.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3551.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3551.Location = New System.Drawing.Point(60, 340)
        Me.affichage_texte_3551.Name = "affichage_texte_3551"
        Me.affichage_texte_3551.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3551.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3551.TabIndex = 239
        Me.affichage_texte_3551.Text = "3551  Vitesse de glissement flancs de dents svt VDI 2736"
        Me.affichage_texte_3551.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_Vt1
        '
        Me.aff_Vt1.AcceptsReturn = True
        Me.aff_Vt1.BackColor = System.Drawing.Color.White
        Me.aff_Vt1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Vt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Vt1.ForeColor = System.Drawing.Color.Black
        Me.aff_Vt1.Location = New System.Drawing.Point(650, 280)
        Me.aff_Vt1.MaxLength = 0
        Me.aff_Vt1.Name = "aff_Vt1"
        Me.aff_Vt1.ReadOnly = True
        Me.aff_Vt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Vt1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Vt1.TabIndex = 238
        '
        'affichage_texte2_1221
        '
        Me.affichage_texte2_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1221.Location = New System.Drawing.Point(760, 10)
        Me.affichage_texte2_1221.Name = "affichage_texte2_1221"
        Me.affichage_texte2_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte2_1221.TabIndex = 237
        Me.affichage_texte2_1221.Text = "1221 roue"
        Me.affichage_texte2_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte2_1216
        '
        Me.affichage_texte2_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1216.Location = New System.Drawing.Point(650, 10)
        Me.affichage_texte2_1216.Name = "affichage_texte2_1216"
        Me.affichage_texte2_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte2_1216.TabIndex = 236
        Me.affichage_texte2_1216.Text = "1216 pignon"
        Me.affichage_texte2_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_Vgs_VDI
        '
        Me.aff_Vgs_VDI.AcceptsReturn = True
        Me.aff_Vgs_VDI.BackColor = System.Drawing.Color.White
        Me.aff_Vgs_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Vgs_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Vgs_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_Vgs_VDI.Location = New System.Drawing.Point(705, 340)
        Me.aff_Vgs_VDI.MaxLength = 0
        Me.aff_Vgs_VDI.Name = "aff_Vgs_VDI"
        Me.aff_Vgs_VDI.ReadOnly = True
        Me.aff_Vgs_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Vgs_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_Vgs_VDI.TabIndex = 235
        '
        'aff_sigmaHm_VDI
        '
        Me.aff_sigmaHm_VDI.AcceptsReturn = True
        Me.aff_sigmaHm_VDI.BackColor = System.Drawing.Color.White
        Me.aff_sigmaHm_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaHm_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaHm_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaHm_VDI.Location = New System.Drawing.Point(705, 180)
        Me.aff_sigmaHm_VDI.MaxLength = 0
        Me.aff_sigmaHm_VDI.Name = "aff_sigmaHm_VDI"
        Me.aff_sigmaHm_VDI.ReadOnly = True
        Me.aff_sigmaHm_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaHm_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaHm_VDI.TabIndex = 234
        '
        'affichage_texte1_3542
        '
        Me.affichage_texte1_3542.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3542.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3542.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3542.Location = New System.Drawing.Point(560, 250)
        Me.affichage_texte1_3542.Name = "affichage_texte1_3542"
        Me.affichage_texte1_3542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3542.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3542.TabIndex = 233
        Me.affichage_texte1_3542.Text = "MPa"
        Me.affichage_texte1_3542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3542
        '
        Me.affichage_texte_3542.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3542.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3542.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3542.Location = New System.Drawing.Point(60, 250)
        Me.affichage_texte_3542.Name = "affichage_texte_3542"
        Me.affichage_texte_3542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3542.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3542.TabIndex = 232
        Me.affichage_texte_3542.Text = "3542 capacité de charge C svt VDI2736"
        Me.affichage_texte_3542.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_contrainteC_VDI
        '
        Me.aff_contrainteC_VDI.AcceptsReturn = True
        Me.aff_contrainteC_VDI.BackColor = System.Drawing.Color.White
        Me.aff_contrainteC_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_contrainteC_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_contrainteC_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_contrainteC_VDI.Location = New System.Drawing.Point(705, 250)
        Me.aff_contrainteC_VDI.MaxLength = 0
        Me.aff_contrainteC_VDI.Name = "aff_contrainteC_VDI"
        Me.aff_contrainteC_VDI.ReadOnly = True
        Me.aff_contrainteC_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_contrainteC_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_contrainteC_VDI.TabIndex = 231
        '
        'affichage_texte1_3550
        '
        Me.affichage_texte1_3550.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3550.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3550.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3550.Location = New System.Drawing.Point(560, 310)
        Me.affichage_texte1_3550.Name = "affichage_texte1_3550"
        Me.affichage_texte1_3550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3550.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3550.TabIndex = 230
        Me.affichage_texte1_3550.Text = "m/s"
        Me.affichage_texte1_3550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3545
        '
        Me.affichage_texte1_3545.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3545.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3545.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3545.Location = New System.Drawing.Point(560, 280)
        Me.affichage_texte1_3545.Name = "affichage_texte1_3545"
        Me.affichage_texte1_3545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3545.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3545.TabIndex = 229
        Me.affichage_texte1_3545.Text = "m/s"
        Me.affichage_texte1_3545.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3550
        '
        Me.affichage_texte_3550.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3550.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3550.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3550.Location = New System.Drawing.Point(60, 310)
        Me.affichage_texte_3550.Name = "affichage_texte_3550"
        Me.affichage_texte_3550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3550.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3550.TabIndex = 228
        Me.affichage_texte_3550.Text = "3550  Vitesse de glissement flancs de dents"
        Me.affichage_texte_3550.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3545
        '
        Me.affichage_texte_3545.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3545.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3545.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3545.Location = New System.Drawing.Point(60, 280)
        Me.affichage_texte_3545.Name = "affichage_texte_3545"
        Me.affichage_texte_3545.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3545.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3545.TabIndex = 227
        Me.affichage_texte_3545.Text = "3545 Vitesse tangentielle au primitif de fonctionnement"
        Me.affichage_texte_3545.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_Vg_DR
        '
        Me.aff_Vg_DR.AcceptsReturn = True
        Me.aff_Vg_DR.BackColor = System.Drawing.Color.White
        Me.aff_Vg_DR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Vg_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Vg_DR.ForeColor = System.Drawing.Color.Black
        Me.aff_Vg_DR.Location = New System.Drawing.Point(705, 310)
        Me.aff_Vg_DR.MaxLength = 0
        Me.aff_Vg_DR.Name = "aff_Vg_DR"
        Me.aff_Vg_DR.ReadOnly = True
        Me.aff_Vg_DR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Vg_DR.Size = New System.Drawing.Size(100, 23)
        Me.aff_Vg_DR.TabIndex = 226
        '
        'aff_Vt2
        '
        Me.aff_Vt2.AcceptsReturn = True
        Me.aff_Vt2.BackColor = System.Drawing.Color.White
        Me.aff_Vt2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Vt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Vt2.ForeColor = System.Drawing.Color.Black
        Me.aff_Vt2.Location = New System.Drawing.Point(760, 280)
        Me.aff_Vt2.MaxLength = 0
        Me.aff_Vt2.Name = "aff_Vt2"
        Me.aff_Vt2.ReadOnly = True
        Me.aff_Vt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Vt2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Vt2.TabIndex = 225
        '
        'affichage_texte1_3540
        '
        Me.affichage_texte1_3540.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3540.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3540.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3540.Location = New System.Drawing.Point(560, 180)
        Me.affichage_texte1_3540.Name = "affichage_texte1_3540"
        Me.affichage_texte1_3540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3540.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3540.TabIndex = 224
        Me.affichage_texte1_3540.Text = "MPa"
        Me.affichage_texte1_3540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3530
        '
        Me.affichage_texte1_3530.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3530.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3530.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3530.Location = New System.Drawing.Point(560, 70)
        Me.affichage_texte1_3530.Name = "affichage_texte1_3530"
        Me.affichage_texte1_3530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3530.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3530.TabIndex = 223
        Me.affichage_texte1_3530.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3540
        '
        Me.affichage_texte_3540.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3540.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3540.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3540.Location = New System.Drawing.Point(60, 180)
        Me.affichage_texte_3540.Name = "affichage_texte_3540"
        Me.affichage_texte_3540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3540.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3540.TabIndex = 222
        Me.affichage_texte_3540.Text = "3540 contrainte de pression svt VDI2736"
        Me.affichage_texte_3540.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3530
        '
        Me.affichage_texte_3530.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3530.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3530.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3530.Location = New System.Drawing.Point(60, 70)
        Me.affichage_texte_3530.Name = "affichage_texte_3530"
        Me.affichage_texte_3530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3530.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3530.TabIndex = 221
        Me.affichage_texte_3530.Text = "3530 Nombre maxi de dents cisaillées (environ)"
        Me.affichage_texte_3530.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3525
        '
        Me.affichage_texte1_3525.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3525.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3525.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3525.Location = New System.Drawing.Point(560, 40)
        Me.affichage_texte1_3525.Name = "affichage_texte1_3525"
        Me.affichage_texte1_3525.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3525.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3525.TabIndex = 220
        Me.affichage_texte1_3525.Text = "MPa"
        Me.affichage_texte1_3525.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3520
        '
        Me.affichage_texte1_3520.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3520.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3520.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3520.Location = New System.Drawing.Point(560, 100)
        Me.affichage_texte1_3520.Name = "affichage_texte1_3520"
        Me.affichage_texte1_3520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3520.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3520.TabIndex = 219
        Me.affichage_texte1_3520.Text = "MPa"
        Me.affichage_texte1_3520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3525
        '
        Me.affichage_texte_3525.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3525.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3525.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3525.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte_3525.Name = "affichage_texte_3525"
        Me.affichage_texte_3525.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3525.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3525.TabIndex = 218
        Me.affichage_texte_3525.Text = "3525 cisaillement dents roue svt VDI2736"
        Me.affichage_texte_3525.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3520
        '
        Me.affichage_texte_3520.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3520.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3520.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3520.Location = New System.Drawing.Point(60, 100)
        Me.affichage_texte_3520.Name = "affichage_texte_3520"
        Me.affichage_texte_3520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3520.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3520.TabIndex = 217
        Me.affichage_texte_3520.Text = "3520 Cisaillement maxi"
        Me.affichage_texte_3520.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_t
        '
        Me.aff_t.AcceptsReturn = True
        Me.aff_t.BackColor = System.Drawing.Color.White
        Me.aff_t.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_t.ForeColor = System.Drawing.Color.Black
        Me.aff_t.Location = New System.Drawing.Point(760, 70)
        Me.aff_t.MaxLength = 0
        Me.aff_t.Name = "aff_t"
        Me.aff_t.ReadOnly = True
        Me.aff_t.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_t.Size = New System.Drawing.Size(100, 23)
        Me.aff_t.TabIndex = 215
        '
        'aff_contrainte_tho_F_DR
        '
        Me.aff_contrainte_tho_F_DR.AcceptsReturn = True
        Me.aff_contrainte_tho_F_DR.BackColor = System.Drawing.Color.White
        Me.aff_contrainte_tho_F_DR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_contrainte_tho_F_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_contrainte_tho_F_DR.ForeColor = System.Drawing.Color.Black
        Me.aff_contrainte_tho_F_DR.Location = New System.Drawing.Point(760, 100)
        Me.aff_contrainte_tho_F_DR.MaxLength = 0
        Me.aff_contrainte_tho_F_DR.Name = "aff_contrainte_tho_F_DR"
        Me.aff_contrainte_tho_F_DR.ReadOnly = True
        Me.aff_contrainte_tho_F_DR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_contrainte_tho_F_DR.Size = New System.Drawing.Size(100, 23)
        Me.aff_contrainte_tho_F_DR.TabIndex = 214
        '
        'aff_contrainte_tho_F_VDI
        '
        Me.aff_contrainte_tho_F_VDI.AcceptsReturn = True
        Me.aff_contrainte_tho_F_VDI.BackColor = System.Drawing.Color.White
        Me.aff_contrainte_tho_F_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_contrainte_tho_F_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_contrainte_tho_F_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_contrainte_tho_F_VDI.Location = New System.Drawing.Point(760, 40)
        Me.aff_contrainte_tho_F_VDI.MaxLength = 0
        Me.aff_contrainte_tho_F_VDI.Name = "aff_contrainte_tho_F_VDI"
        Me.aff_contrainte_tho_F_VDI.ReadOnly = True
        Me.aff_contrainte_tho_F_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_contrainte_tho_F_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_contrainte_tho_F_VDI.TabIndex = 213
        '
        'affichage_texte_3535
        '
        Me.affichage_texte_3535.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3535.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3535.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_3535.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3535.Location = New System.Drawing.Point(10, 150)
        Me.affichage_texte_3535.Name = "affichage_texte_3535"
        Me.affichage_texte_3535.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3535.Size = New System.Drawing.Size(600, 20)
        Me.affichage_texte_3535.TabIndex = 212
        Me.affichage_texte_3535.Text = "3535 Contrainte de pression superficielle roue"
        Me.affichage_texte_3535.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3515
        '
        Me.affichage_texte_3515.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3515.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_3515.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3515.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_3515.Name = "affichage_texte_3515"
        Me.affichage_texte_3515.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3515.Size = New System.Drawing.Size(600, 20)
        Me.affichage_texte_3515.TabIndex = 211
        Me.affichage_texte_3515.Text = "3515 Contrainte de cisaillement maxi au pied dent roue"
        Me.affichage_texte_3515.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel50
        '
        Me.Panel50.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel50.Controls.Add(Me.Label6)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4543)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4542)
        Me.Panel50.Controls.Add(Me.affichage_texte_4541)
        Me.Panel50.Controls.Add(Me.affichage_texte_4543)
        Me.Panel50.Controls.Add(Me.aff_sigmaH0_NF_ISO_conique)
        Me.Panel50.Controls.Add(Me.affichage_texte_4542)
        Me.Panel50.Controls.Add(Me.aff_sigmaF0_2_DR_conique)
        Me.Panel50.Controls.Add(Me.aff_sigmaF0_1_DR_conique)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4530)
        Me.Panel50.Controls.Add(Me.affichage_texte_4530)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4520)
        Me.Panel50.Controls.Add(Me.affichage_texte_4520)
        Me.Panel50.Controls.Add(Me.aff_Fl2)
        Me.Panel50.Controls.Add(Me.aff_Fl1)
        Me.Panel50.Controls.Add(Me.aff_Fa2)
        Me.Panel50.Controls.Add(Me.aff_Fa1)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4500)
        Me.Panel50.Controls.Add(Me.aff_Rm2)
        Me.Panel50.Controls.Add(Me.aff_Rm1)
        Me.Panel50.Controls.Add(Me.affichage_texte_4500)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4510)
        Me.Panel50.Controls.Add(Me.affichage_texte1_4541)
        Me.Panel50.Controls.Add(Me.aff_sigmaF0_2_ISO_conique)
        Me.Panel50.Controls.Add(Me.aff_sigmaF0_1_ISO_conique)
        Me.Panel50.Controls.Add(Me.aff_Mmoyen)
        Me.Panel50.Controls.Add(Me.affichage_texte3_1221)
        Me.Panel50.Controls.Add(Me.affichage_texte3_1216)
        Me.Panel50.Controls.Add(Me.affichage_texte_4510)
        Me.Panel50.Controls.Add(Me.affichage_texte3_3400)
        Me.Panel50.Location = New System.Drawing.Point(10, 1200)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(1384, 380)
        Me.Panel50.TabIndex = 123
        Me.Panel50.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(10, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(600, 20)
        Me.Label6.TabIndex = 242
        Me.Label6.Text = "3405 Contrainte maxi de pression superficielle - Sigma H0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_4543
        '
        Me.affichage_texte1_4543.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4543.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4543.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4543.Location = New System.Drawing.Point(560, 160)
        Me.affichage_texte1_4543.Name = "affichage_texte1_4543"
        Me.affichage_texte1_4543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4543.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4543.TabIndex = 241
        Me.affichage_texte1_4543.Text = "MPa"
        Me.affichage_texte1_4543.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_4542
        '
        Me.affichage_texte1_4542.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4542.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4542.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4542.Location = New System.Drawing.Point(560, 70)
        Me.affichage_texte1_4542.Name = "affichage_texte1_4542"
        Me.affichage_texte1_4542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4542.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4542.TabIndex = 240
        Me.affichage_texte1_4542.Text = "MPa"
        Me.affichage_texte1_4542.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_4541
        '
        Me.affichage_texte_4541.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4541.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4541.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4541.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte_4541.Name = "affichage_texte_4541"
        Me.affichage_texte_4541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4541.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_4541.TabIndex = 239
        Me.affichage_texte_4541.Text = "4541 Contrainte max flexion extrapolée de ISO 6336"
        Me.affichage_texte_4541.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_4543
        '
        Me.affichage_texte_4543.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4543.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4543.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4543.Location = New System.Drawing.Point(50, 160)
        Me.affichage_texte_4543.Name = "affichage_texte_4543"
        Me.affichage_texte_4543.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4543.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_4543.TabIndex = 236
        Me.affichage_texte_4543.Text = "4543 Contrainte max pression extrapolee de ISO 6336"
        Me.affichage_texte_4543.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_sigmaH0_NF_ISO_conique
        '
        Me.aff_sigmaH0_NF_ISO_conique.AcceptsReturn = True
        Me.aff_sigmaH0_NF_ISO_conique.BackColor = System.Drawing.Color.White
        Me.aff_sigmaH0_NF_ISO_conique.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaH0_NF_ISO_conique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaH0_NF_ISO_conique.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaH0_NF_ISO_conique.Location = New System.Drawing.Point(700, 160)
        Me.aff_sigmaH0_NF_ISO_conique.MaxLength = 0
        Me.aff_sigmaH0_NF_ISO_conique.Name = "aff_sigmaH0_NF_ISO_conique"
        Me.aff_sigmaH0_NF_ISO_conique.ReadOnly = True
        Me.aff_sigmaH0_NF_ISO_conique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaH0_NF_ISO_conique.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaH0_NF_ISO_conique.TabIndex = 235
        '
        'affichage_texte_4542
        '
        Me.affichage_texte_4542.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4542.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4542.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4542.Location = New System.Drawing.Point(10, 60)
        Me.affichage_texte_4542.Name = "affichage_texte_4542"
        Me.affichage_texte_4542.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4542.Size = New System.Drawing.Size(550, 40)
        Me.affichage_texte_4542.TabIndex = 234
        Me.affichage_texte_4542.Text = "4542 Contrainte maxi de flexion extrapolee de ISO 6336 mais calculé avec forme en" & _
    " pied de dent = rayon raccord"
        Me.affichage_texte_4542.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_sigmaF0_2_DR_conique
        '
        Me.aff_sigmaF0_2_DR_conique.AcceptsReturn = True
        Me.aff_sigmaF0_2_DR_conique.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2_DR_conique.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2_DR_conique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2_DR_conique.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2_DR_conique.Location = New System.Drawing.Point(760, 70)
        Me.aff_sigmaF0_2_DR_conique.MaxLength = 0
        Me.aff_sigmaF0_2_DR_conique.Name = "aff_sigmaF0_2_DR_conique"
        Me.aff_sigmaF0_2_DR_conique.ReadOnly = True
        Me.aff_sigmaF0_2_DR_conique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2_DR_conique.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2_DR_conique.TabIndex = 233
        '
        'aff_sigmaF0_1_DR_conique
        '
        Me.aff_sigmaF0_1_DR_conique.AcceptsReturn = True
        Me.aff_sigmaF0_1_DR_conique.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_1_DR_conique.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_1_DR_conique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_1_DR_conique.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_1_DR_conique.Location = New System.Drawing.Point(650, 70)
        Me.aff_sigmaF0_1_DR_conique.MaxLength = 0
        Me.aff_sigmaF0_1_DR_conique.Name = "aff_sigmaF0_1_DR_conique"
        Me.aff_sigmaF0_1_DR_conique.ReadOnly = True
        Me.aff_sigmaF0_1_DR_conique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_1_DR_conique.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_1_DR_conique.TabIndex = 232
        '
        'affichage_texte1_4530
        '
        Me.affichage_texte1_4530.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4530.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4530.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4530.Location = New System.Drawing.Point(560, 342)
        Me.affichage_texte1_4530.Name = "affichage_texte1_4530"
        Me.affichage_texte1_4530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4530.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4530.TabIndex = 231
        Me.affichage_texte1_4530.Text = "N"
        Me.affichage_texte1_4530.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_4530
        '
        Me.affichage_texte_4530.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4530.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4530.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4530.Location = New System.Drawing.Point(60, 342)
        Me.affichage_texte_4530.Name = "affichage_texte_4530"
        Me.affichage_texte_4530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4530.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_4530.TabIndex = 230
        Me.affichage_texte_4530.Text = "4530 Force axiale"
        Me.affichage_texte_4530.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_4520
        '
        Me.affichage_texte1_4520.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4520.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4520.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4520.Location = New System.Drawing.Point(560, 312)
        Me.affichage_texte1_4520.Name = "affichage_texte1_4520"
        Me.affichage_texte1_4520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4520.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4520.TabIndex = 229
        Me.affichage_texte1_4520.Text = "N"
        Me.affichage_texte1_4520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_4520
        '
        Me.affichage_texte_4520.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4520.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4520.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4520.Location = New System.Drawing.Point(60, 312)
        Me.affichage_texte_4520.Name = "affichage_texte_4520"
        Me.affichage_texte_4520.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4520.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_4520.TabIndex = 228
        Me.affichage_texte_4520.Text = "4520 Force latérale"
        Me.affichage_texte_4520.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_Fl2
        '
        Me.aff_Fl2.AcceptsReturn = True
        Me.aff_Fl2.BackColor = System.Drawing.Color.White
        Me.aff_Fl2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fl2.ForeColor = System.Drawing.Color.Black
        Me.aff_Fl2.Location = New System.Drawing.Point(760, 312)
        Me.aff_Fl2.MaxLength = 0
        Me.aff_Fl2.Name = "aff_Fl2"
        Me.aff_Fl2.ReadOnly = True
        Me.aff_Fl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fl2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fl2.TabIndex = 227
        '
        'aff_Fl1
        '
        Me.aff_Fl1.AcceptsReturn = True
        Me.aff_Fl1.BackColor = System.Drawing.Color.White
        Me.aff_Fl1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fl1.ForeColor = System.Drawing.Color.Black
        Me.aff_Fl1.Location = New System.Drawing.Point(650, 312)
        Me.aff_Fl1.MaxLength = 0
        Me.aff_Fl1.Name = "aff_Fl1"
        Me.aff_Fl1.ReadOnly = True
        Me.aff_Fl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fl1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fl1.TabIndex = 226
        '
        'aff_Fa2
        '
        Me.aff_Fa2.AcceptsReturn = True
        Me.aff_Fa2.BackColor = System.Drawing.Color.White
        Me.aff_Fa2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fa2.ForeColor = System.Drawing.Color.Black
        Me.aff_Fa2.Location = New System.Drawing.Point(760, 342)
        Me.aff_Fa2.MaxLength = 0
        Me.aff_Fa2.Name = "aff_Fa2"
        Me.aff_Fa2.ReadOnly = True
        Me.aff_Fa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fa2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fa2.TabIndex = 225
        '
        'aff_Fa1
        '
        Me.aff_Fa1.AcceptsReturn = True
        Me.aff_Fa1.BackColor = System.Drawing.Color.White
        Me.aff_Fa1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fa1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fa1.ForeColor = System.Drawing.Color.Black
        Me.aff_Fa1.Location = New System.Drawing.Point(650, 342)
        Me.aff_Fa1.MaxLength = 0
        Me.aff_Fa1.Name = "aff_Fa1"
        Me.aff_Fa1.ReadOnly = True
        Me.aff_Fa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fa1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fa1.TabIndex = 224
        '
        'affichage_texte1_4500
        '
        Me.affichage_texte1_4500.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4500.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4500.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4500.Location = New System.Drawing.Point(560, 231)
        Me.affichage_texte1_4500.Name = "affichage_texte1_4500"
        Me.affichage_texte1_4500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4500.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4500.TabIndex = 217
        Me.affichage_texte1_4500.Text = "mm"
        Me.affichage_texte1_4500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_Rm2
        '
        Me.aff_Rm2.AcceptsReturn = True
        Me.aff_Rm2.BackColor = System.Drawing.Color.White
        Me.aff_Rm2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Rm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Rm2.ForeColor = System.Drawing.Color.Black
        Me.aff_Rm2.Location = New System.Drawing.Point(760, 231)
        Me.aff_Rm2.MaxLength = 0
        Me.aff_Rm2.Name = "aff_Rm2"
        Me.aff_Rm2.ReadOnly = True
        Me.aff_Rm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Rm2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Rm2.TabIndex = 216
        '
        'aff_Rm1
        '
        Me.aff_Rm1.AcceptsReturn = True
        Me.aff_Rm1.BackColor = System.Drawing.Color.White
        Me.aff_Rm1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Rm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Rm1.ForeColor = System.Drawing.Color.Black
        Me.aff_Rm1.Location = New System.Drawing.Point(650, 231)
        Me.aff_Rm1.MaxLength = 0
        Me.aff_Rm1.Name = "aff_Rm1"
        Me.aff_Rm1.ReadOnly = True
        Me.aff_Rm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Rm1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Rm1.TabIndex = 215
        '
        'affichage_texte_4500
        '
        Me.affichage_texte_4500.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4500.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4500.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4500.Location = New System.Drawing.Point(60, 231)
        Me.affichage_texte_4500.Name = "affichage_texte_4500"
        Me.affichage_texte_4500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4500.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_4500.TabIndex = 214
        Me.affichage_texte_4500.Text = "4500 Rayon moyen d'action"
        Me.affichage_texte_4500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_4510
        '
        Me.affichage_texte1_4510.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4510.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4510.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4510.Location = New System.Drawing.Point(560, 261)
        Me.affichage_texte1_4510.Name = "affichage_texte1_4510"
        Me.affichage_texte1_4510.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4510.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4510.TabIndex = 201
        Me.affichage_texte1_4510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_4541
        '
        Me.affichage_texte1_4541.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4541.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4541.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4541.Location = New System.Drawing.Point(560, 40)
        Me.affichage_texte1_4541.Name = "affichage_texte1_4541"
        Me.affichage_texte1_4541.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4541.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4541.TabIndex = 197
        Me.affichage_texte1_4541.Text = "MPa"
        Me.affichage_texte1_4541.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_sigmaF0_2_ISO_conique
        '
        Me.aff_sigmaF0_2_ISO_conique.AcceptsReturn = True
        Me.aff_sigmaF0_2_ISO_conique.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2_ISO_conique.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2_ISO_conique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2_ISO_conique.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2_ISO_conique.Location = New System.Drawing.Point(760, 40)
        Me.aff_sigmaF0_2_ISO_conique.MaxLength = 0
        Me.aff_sigmaF0_2_ISO_conique.Name = "aff_sigmaF0_2_ISO_conique"
        Me.aff_sigmaF0_2_ISO_conique.ReadOnly = True
        Me.aff_sigmaF0_2_ISO_conique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2_ISO_conique.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2_ISO_conique.TabIndex = 186
        '
        'aff_sigmaF0_1_ISO_conique
        '
        Me.aff_sigmaF0_1_ISO_conique.AcceptsReturn = True
        Me.aff_sigmaF0_1_ISO_conique.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_1_ISO_conique.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_1_ISO_conique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_1_ISO_conique.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_1_ISO_conique.Location = New System.Drawing.Point(650, 40)
        Me.aff_sigmaF0_1_ISO_conique.MaxLength = 0
        Me.aff_sigmaF0_1_ISO_conique.Name = "aff_sigmaF0_1_ISO_conique"
        Me.aff_sigmaF0_1_ISO_conique.ReadOnly = True
        Me.aff_sigmaF0_1_ISO_conique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_1_ISO_conique.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_1_ISO_conique.TabIndex = 185
        '
        'aff_Mmoyen
        '
        Me.aff_Mmoyen.AcceptsReturn = True
        Me.aff_Mmoyen.BackColor = System.Drawing.Color.White
        Me.aff_Mmoyen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Mmoyen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Mmoyen.ForeColor = System.Drawing.Color.Black
        Me.aff_Mmoyen.Location = New System.Drawing.Point(700, 261)
        Me.aff_Mmoyen.MaxLength = 0
        Me.aff_Mmoyen.Name = "aff_Mmoyen"
        Me.aff_Mmoyen.ReadOnly = True
        Me.aff_Mmoyen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Mmoyen.Size = New System.Drawing.Size(100, 23)
        Me.aff_Mmoyen.TabIndex = 171
        '
        'affichage_texte3_1221
        '
        Me.affichage_texte3_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1221.Location = New System.Drawing.Point(760, 10)
        Me.affichage_texte3_1221.Name = "affichage_texte3_1221"
        Me.affichage_texte3_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte3_1221.TabIndex = 183
        Me.affichage_texte3_1221.Text = "1221 roue"
        Me.affichage_texte3_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte3_1216
        '
        Me.affichage_texte3_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1216.Location = New System.Drawing.Point(650, 10)
        Me.affichage_texte3_1216.Name = "affichage_texte3_1216"
        Me.affichage_texte3_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte3_1216.TabIndex = 182
        Me.affichage_texte3_1216.Text = "1216 pignon"
        Me.affichage_texte3_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_4510
        '
        Me.affichage_texte_4510.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4510.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4510.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4510.Location = New System.Drawing.Point(60, 261)
        Me.affichage_texte_4510.Name = "affichage_texte_4510"
        Me.affichage_texte_4510.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4510.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_4510.TabIndex = 178
        Me.affichage_texte_4510.Text = "4510 Module moyen"
        Me.affichage_texte_4510.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3400
        '
        Me.affichage_texte3_3400.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3400.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3400.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3400.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte3_3400.Name = "affichage_texte3_3400"
        Me.affichage_texte3_3400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3400.Size = New System.Drawing.Size(600, 20)
        Me.affichage_texte3_3400.TabIndex = 176
        Me.affichage_texte3_3400.Text = "3400 Contrainte maxi de flexion au pied  de dent - Sigma F"
        Me.affichage_texte3_3400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel30
        '
        Me.Panel30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel30.Controls.Add(Me.aff_sigmaH0_NF_ISO_epi)
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Controls.Add(Me.Button3)
        Me.Panel30.Controls.Add(Me.aff_kw_VDI)
        Me.Panel30.Controls.Add(Me.affichage_texte_3479)
        Me.Panel30.Controls.Add(Me.aff_usure2_VDI)
        Me.Panel30.Controls.Add(Me.affichage_texte_3478)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3478)
        Me.Panel30.Controls.Add(Me.aff_usure1_VDI)
        Me.Panel30.Controls.Add(Me.affichage_texte_3480)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3480)
        Me.Panel30.Controls.Add(Me.aff_lambda_VDI)
        Me.Panel30.Controls.Add(Me.CheckBox6)
        Me.Panel30.Controls.Add(Me.Button_2640)
        Me.Panel30.Controls.Add(Me.affichage_texte_3450)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3448)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_2_DR)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_1_DR)
        Me.Panel30.Controls.Add(Me.affichage_texte_3448)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3446)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_2_ISO)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_1_ISO)
        Me.Panel30.Controls.Add(Me.affichage_texte_3446)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3460)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3450)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3455)
        Me.Panel30.Controls.Add(Me.affichage_texte1_3445)
        Me.Panel30.Controls.Add(Me.aff_sigmaH0_VDI)
        Me.Panel30.Controls.Add(Me.aff_sigmaH0_NF_ISO)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_2_VDI)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_1_VDI)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_2_NF)
        Me.Panel30.Controls.Add(Me.aff_sigmaF0_1_NF)
        Me.Panel30.Controls.Add(Me.affichage_texte1_1221)
        Me.Panel30.Controls.Add(Me.affichage_texte1_1216)
        Me.Panel30.Controls.Add(Me.affichage_texte_3405)
        Me.Panel30.Controls.Add(Me.affichage_texte_3400)
        Me.Panel30.Controls.Add(Me.affichage_texte_3460)
        Me.Panel30.Controls.Add(Me.affichage_texte_3455)
        Me.Panel30.Controls.Add(Me.affichage_texte_3445)
        Me.Panel30.Location = New System.Drawing.Point(10, 370)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1384, 380)
        Me.Panel30.TabIndex = 120
        Me.Panel30.Visible = False
        '
        'aff_sigmaH0_NF_ISO_epi
        '
        Me.aff_sigmaH0_NF_ISO_epi.AcceptsReturn = True
        Me.aff_sigmaH0_NF_ISO_epi.BackColor = System.Drawing.Color.White
        Me.aff_sigmaH0_NF_ISO_epi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaH0_NF_ISO_epi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaH0_NF_ISO_epi.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaH0_NF_ISO_epi.Location = New System.Drawing.Point(925, 200)
        Me.aff_sigmaH0_NF_ISO_epi.MaxLength = 0
        Me.aff_sigmaH0_NF_ISO_epi.Name = "aff_sigmaH0_NF_ISO_epi"
        Me.aff_sigmaH0_NF_ISO_epi.ReadOnly = True
        Me.aff_sigmaH0_NF_ISO_epi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaH0_NF_ISO_epi.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaH0_NF_ISO_epi.TabIndex = 262
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.aff_sigmaF0_3epi_DR)
        Me.Panel31.Controls.Add(Me.aff_sigmaF0_3epi_ISO)
        Me.Panel31.Controls.Add(Me.aff_sigmaF0_3epi_NF)
        Me.Panel31.Controls.Add(Me.aff_sigmaF0_2epi_DR)
        Me.Panel31.Controls.Add(Me.aff_sigmaF0_2epi_ISO)
        Me.Panel31.Controls.Add(Me.aff_sigmaF0_2epi_NF)
        Me.Panel31.Controls.Add(Me.affichage_texte1_1222)
        Me.Panel31.Controls.Add(Me.affichage_texte1_1217)
        Me.Panel31.Location = New System.Drawing.Point(870, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(220, 170)
        Me.Panel31.TabIndex = 261
        '
        'aff_sigmaF0_3epi_DR
        '
        Me.aff_sigmaF0_3epi_DR.AcceptsReturn = True
        Me.aff_sigmaF0_3epi_DR.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_3epi_DR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_3epi_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_3epi_DR.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_3epi_DR.Location = New System.Drawing.Point(110, 100)
        Me.aff_sigmaF0_3epi_DR.MaxLength = 0
        Me.aff_sigmaF0_3epi_DR.Name = "aff_sigmaF0_3epi_DR"
        Me.aff_sigmaF0_3epi_DR.ReadOnly = True
        Me.aff_sigmaF0_3epi_DR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_3epi_DR.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_3epi_DR.TabIndex = 258
        '
        'aff_sigmaF0_3epi_ISO
        '
        Me.aff_sigmaF0_3epi_ISO.AcceptsReturn = True
        Me.aff_sigmaF0_3epi_ISO.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_3epi_ISO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_3epi_ISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_3epi_ISO.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_3epi_ISO.Location = New System.Drawing.Point(110, 40)
        Me.aff_sigmaF0_3epi_ISO.MaxLength = 0
        Me.aff_sigmaF0_3epi_ISO.Name = "aff_sigmaF0_3epi_ISO"
        Me.aff_sigmaF0_3epi_ISO.ReadOnly = True
        Me.aff_sigmaF0_3epi_ISO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_3epi_ISO.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_3epi_ISO.TabIndex = 257
        '
        'aff_sigmaF0_3epi_NF
        '
        Me.aff_sigmaF0_3epi_NF.AcceptsReturn = True
        Me.aff_sigmaF0_3epi_NF.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_3epi_NF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_3epi_NF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_3epi_NF.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_3epi_NF.Location = New System.Drawing.Point(110, 70)
        Me.aff_sigmaF0_3epi_NF.MaxLength = 0
        Me.aff_sigmaF0_3epi_NF.Name = "aff_sigmaF0_3epi_NF"
        Me.aff_sigmaF0_3epi_NF.ReadOnly = True
        Me.aff_sigmaF0_3epi_NF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_3epi_NF.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_3epi_NF.TabIndex = 256
        '
        'aff_sigmaF0_2epi_DR
        '
        Me.aff_sigmaF0_2epi_DR.AcceptsReturn = True
        Me.aff_sigmaF0_2epi_DR.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2epi_DR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2epi_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2epi_DR.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2epi_DR.Location = New System.Drawing.Point(0, 100)
        Me.aff_sigmaF0_2epi_DR.MaxLength = 0
        Me.aff_sigmaF0_2epi_DR.Name = "aff_sigmaF0_2epi_DR"
        Me.aff_sigmaF0_2epi_DR.ReadOnly = True
        Me.aff_sigmaF0_2epi_DR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2epi_DR.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2epi_DR.TabIndex = 255
        '
        'aff_sigmaF0_2epi_ISO
        '
        Me.aff_sigmaF0_2epi_ISO.AcceptsReturn = True
        Me.aff_sigmaF0_2epi_ISO.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2epi_ISO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2epi_ISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2epi_ISO.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2epi_ISO.Location = New System.Drawing.Point(0, 40)
        Me.aff_sigmaF0_2epi_ISO.MaxLength = 0
        Me.aff_sigmaF0_2epi_ISO.Name = "aff_sigmaF0_2epi_ISO"
        Me.aff_sigmaF0_2epi_ISO.ReadOnly = True
        Me.aff_sigmaF0_2epi_ISO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2epi_ISO.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2epi_ISO.TabIndex = 253
        '
        'aff_sigmaF0_2epi_NF
        '
        Me.aff_sigmaF0_2epi_NF.AcceptsReturn = True
        Me.aff_sigmaF0_2epi_NF.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2epi_NF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2epi_NF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2epi_NF.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2epi_NF.Location = New System.Drawing.Point(0, 70)
        Me.aff_sigmaF0_2epi_NF.MaxLength = 0
        Me.aff_sigmaF0_2epi_NF.Name = "aff_sigmaF0_2epi_NF"
        Me.aff_sigmaF0_2epi_NF.ReadOnly = True
        Me.aff_sigmaF0_2epi_NF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2epi_NF.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2epi_NF.TabIndex = 249
        '
        'affichage_texte1_1222
        '
        Me.affichage_texte1_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1222.Location = New System.Drawing.Point(110, 10)
        Me.affichage_texte1_1222.Name = "affichage_texte1_1222"
        Me.affichage_texte1_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_1222.TabIndex = 247
        Me.affichage_texte1_1222.Text = "1222couronne"
        Me.affichage_texte1_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte1_1217
        '
        Me.affichage_texte1_1217.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1217.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1217.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1217.Location = New System.Drawing.Point(0, 10)
        Me.affichage_texte1_1217.Name = "affichage_texte1_1217"
        Me.affichage_texte1_1217.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_1217.TabIndex = 248
        Me.affichage_texte1_1217.Text = "1217 satellite"
        Me.affichage_texte1_1217.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(820, 350)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(40, 25)
        Me.Button3.TabIndex = 260
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'aff_kw_VDI
        '
        Me.aff_kw_VDI.AcceptsReturn = True
        Me.aff_kw_VDI.BackColor = System.Drawing.Color.White
        Me.aff_kw_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_kw_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_kw_VDI.ForeColor = System.Drawing.Color.Blue
        Me.aff_kw_VDI.Location = New System.Drawing.Point(705, 350)
        Me.aff_kw_VDI.MaxLength = 0
        Me.aff_kw_VDI.Name = "aff_kw_VDI"
        Me.aff_kw_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_kw_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_kw_VDI.TabIndex = 258
        Me.aff_kw_VDI.Text = "3.4"
        '
        'affichage_texte_3479
        '
        Me.affichage_texte_3479.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3479.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3479.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3479.Location = New System.Drawing.Point(60, 350)
        Me.affichage_texte_3479.Name = "affichage_texte_3479"
        Me.affichage_texte_3479.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3479.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3479.TabIndex = 259
        Me.affichage_texte_3479.Text = "3479 Coefficient d'usure suivant VDI 2736 (10^-6 mm³/(N.m))"
        Me.affichage_texte_3479.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_usure2_VDI
        '
        Me.aff_usure2_VDI.AcceptsReturn = True
        Me.aff_usure2_VDI.BackColor = System.Drawing.Color.White
        Me.aff_usure2_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_usure2_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_usure2_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_usure2_VDI.Location = New System.Drawing.Point(760, 320)
        Me.aff_usure2_VDI.MaxLength = 0
        Me.aff_usure2_VDI.Name = "aff_usure2_VDI"
        Me.aff_usure2_VDI.ReadOnly = True
        Me.aff_usure2_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_usure2_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_usure2_VDI.TabIndex = 226
        '
        'affichage_texte_3478
        '
        Me.affichage_texte_3478.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3478.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3478.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3478.Location = New System.Drawing.Point(60, 320)
        Me.affichage_texte_3478.Name = "affichage_texte_3478"
        Me.affichage_texte_3478.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3478.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3478.TabIndex = 223
        Me.affichage_texte_3478.Text = "3478 Usure moyenne dents svt VDI 2736"
        Me.affichage_texte_3478.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3478
        '
        Me.affichage_texte1_3478.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3478.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3478.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3478.Location = New System.Drawing.Point(560, 320)
        Me.affichage_texte1_3478.Name = "affichage_texte1_3478"
        Me.affichage_texte1_3478.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3478.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3478.TabIndex = 225
        Me.affichage_texte1_3478.Text = "mm"
        Me.affichage_texte1_3478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_usure1_VDI
        '
        Me.aff_usure1_VDI.AcceptsReturn = True
        Me.aff_usure1_VDI.BackColor = System.Drawing.Color.White
        Me.aff_usure1_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_usure1_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_usure1_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_usure1_VDI.Location = New System.Drawing.Point(650, 320)
        Me.aff_usure1_VDI.MaxLength = 0
        Me.aff_usure1_VDI.Name = "aff_usure1_VDI"
        Me.aff_usure1_VDI.ReadOnly = True
        Me.aff_usure1_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_usure1_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_usure1_VDI.TabIndex = 224
        '
        'affichage_texte_3480
        '
        Me.affichage_texte_3480.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3480.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3480.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3480.Location = New System.Drawing.Point(60, 290)
        Me.affichage_texte_3480.Name = "affichage_texte_3480"
        Me.affichage_texte_3480.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3480.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3480.TabIndex = 220
        Me.affichage_texte_3480.Text = "3480 Déformation max dents svt VDI 2736"
        Me.affichage_texte_3480.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3480
        '
        Me.affichage_texte1_3480.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3480.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3480.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3480.Location = New System.Drawing.Point(560, 290)
        Me.affichage_texte1_3480.Name = "affichage_texte1_3480"
        Me.affichage_texte1_3480.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3480.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3480.TabIndex = 222
        Me.affichage_texte1_3480.Text = "mm"
        Me.affichage_texte1_3480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_lambda_VDI
        '
        Me.aff_lambda_VDI.AcceptsReturn = True
        Me.aff_lambda_VDI.BackColor = System.Drawing.Color.White
        Me.aff_lambda_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_lambda_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_lambda_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_lambda_VDI.Location = New System.Drawing.Point(705, 290)
        Me.aff_lambda_VDI.MaxLength = 0
        Me.aff_lambda_VDI.Name = "aff_lambda_VDI"
        Me.aff_lambda_VDI.ReadOnly = True
        Me.aff_lambda_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_lambda_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_lambda_VDI.TabIndex = 221
        '
        'CheckBox6
        '
        Me.CheckBox6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(30, 260)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(600, 30)
        Me.CheckBox6.TabIndex = 215
        Me.CheckBox6.Text = "3458 Calculs suivant VDI 2736"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'Button_2640
        '
        Me.Button_2640.BackColor = System.Drawing.Color.Transparent
        Me.Button_2640.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_2640.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_2640.Location = New System.Drawing.Point(870, 320)
        Me.Button_2640.Name = "Button_2640"
        Me.Button_2640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_2640.Size = New System.Drawing.Size(220, 50)
        Me.Button_2640.TabIndex = 214
        Me.Button_2640.Text = "2640 calculs température flancs dents VDI2736"
        Me.Button_2640.UseVisualStyleBackColor = False
        Me.Button_2640.Visible = False
        '
        'affichage_texte_3450
        '
        Me.affichage_texte_3450.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3450.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3450.Location = New System.Drawing.Point(60, 200)
        Me.affichage_texte_3450.Name = "affichage_texte_3450"
        Me.affichage_texte_3450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3450.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3450.TabIndex = 175
        Me.affichage_texte_3450.Text = "3450 Contrainte max pression NF 23-015 et ISO 6336"
        Me.affichage_texte_3450.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3448
        '
        Me.affichage_texte1_3448.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3448.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3448.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3448.Location = New System.Drawing.Point(560, 100)
        Me.affichage_texte1_3448.Name = "affichage_texte1_3448"
        Me.affichage_texte1_3448.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3448.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3448.TabIndex = 212
        Me.affichage_texte1_3448.Text = "MPa"
        Me.affichage_texte1_3448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_sigmaF0_2_DR
        '
        Me.aff_sigmaF0_2_DR.AcceptsReturn = True
        Me.aff_sigmaF0_2_DR.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2_DR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2_DR.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2_DR.Location = New System.Drawing.Point(760, 100)
        Me.aff_sigmaF0_2_DR.MaxLength = 0
        Me.aff_sigmaF0_2_DR.Name = "aff_sigmaF0_2_DR"
        Me.aff_sigmaF0_2_DR.ReadOnly = True
        Me.aff_sigmaF0_2_DR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2_DR.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2_DR.TabIndex = 211
        '
        'aff_sigmaF0_1_DR
        '
        Me.aff_sigmaF0_1_DR.AcceptsReturn = True
        Me.aff_sigmaF0_1_DR.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_1_DR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_1_DR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_1_DR.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_1_DR.Location = New System.Drawing.Point(650, 100)
        Me.aff_sigmaF0_1_DR.MaxLength = 0
        Me.aff_sigmaF0_1_DR.Name = "aff_sigmaF0_1_DR"
        Me.aff_sigmaF0_1_DR.ReadOnly = True
        Me.aff_sigmaF0_1_DR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_1_DR.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_1_DR.TabIndex = 210
        '
        'affichage_texte_3448
        '
        Me.affichage_texte_3448.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3448.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3448.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3448.Location = New System.Drawing.Point(10, 90)
        Me.affichage_texte_3448.Name = "affichage_texte_3448"
        Me.affichage_texte_3448.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3448.Size = New System.Drawing.Size(550, 40)
        Me.affichage_texte_3448.TabIndex = 209
        Me.affichage_texte_3448.Text = "3448 Contrainte maxi de flexion basée sur ISO 6336 mais calculé avec forme en pie" & _
    "d de dent = rayon raccord"
        Me.affichage_texte_3448.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3446
        '
        Me.affichage_texte1_3446.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3446.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3446.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3446.Location = New System.Drawing.Point(560, 40)
        Me.affichage_texte1_3446.Name = "affichage_texte1_3446"
        Me.affichage_texte1_3446.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3446.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3446.TabIndex = 208
        Me.affichage_texte1_3446.Text = "MPa"
        Me.affichage_texte1_3446.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_sigmaF0_2_ISO
        '
        Me.aff_sigmaF0_2_ISO.AcceptsReturn = True
        Me.aff_sigmaF0_2_ISO.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2_ISO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2_ISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2_ISO.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2_ISO.Location = New System.Drawing.Point(760, 40)
        Me.aff_sigmaF0_2_ISO.MaxLength = 0
        Me.aff_sigmaF0_2_ISO.Name = "aff_sigmaF0_2_ISO"
        Me.aff_sigmaF0_2_ISO.ReadOnly = True
        Me.aff_sigmaF0_2_ISO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2_ISO.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2_ISO.TabIndex = 207
        '
        'aff_sigmaF0_1_ISO
        '
        Me.aff_sigmaF0_1_ISO.AcceptsReturn = True
        Me.aff_sigmaF0_1_ISO.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_1_ISO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_1_ISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_1_ISO.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_1_ISO.Location = New System.Drawing.Point(650, 40)
        Me.aff_sigmaF0_1_ISO.MaxLength = 0
        Me.aff_sigmaF0_1_ISO.Name = "aff_sigmaF0_1_ISO"
        Me.aff_sigmaF0_1_ISO.ReadOnly = True
        Me.aff_sigmaF0_1_ISO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_1_ISO.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_1_ISO.TabIndex = 206
        '
        'affichage_texte_3446
        '
        Me.affichage_texte_3446.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3446.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3446.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3446.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte_3446.Name = "affichage_texte_3446"
        Me.affichage_texte_3446.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3446.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3446.TabIndex = 205
        Me.affichage_texte_3446.Text = "3446 Contrainte max flexion ISO 6336"
        Me.affichage_texte_3446.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3460
        '
        Me.affichage_texte1_3460.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3460.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3460.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3460.Location = New System.Drawing.Point(560, 230)
        Me.affichage_texte1_3460.Name = "affichage_texte1_3460"
        Me.affichage_texte1_3460.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3460.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3460.TabIndex = 200
        Me.affichage_texte1_3460.Text = "MPa"
        Me.affichage_texte1_3460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3450
        '
        Me.affichage_texte1_3450.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3450.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3450.Location = New System.Drawing.Point(560, 200)
        Me.affichage_texte1_3450.Name = "affichage_texte1_3450"
        Me.affichage_texte1_3450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3450.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3450.TabIndex = 199
        Me.affichage_texte1_3450.Text = "MPa"
        Me.affichage_texte1_3450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3455
        '
        Me.affichage_texte1_3455.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3455.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3455.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3455.Location = New System.Drawing.Point(560, 130)
        Me.affichage_texte1_3455.Name = "affichage_texte1_3455"
        Me.affichage_texte1_3455.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3455.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3455.TabIndex = 198
        Me.affichage_texte1_3455.Text = "MPa"
        Me.affichage_texte1_3455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3445
        '
        Me.affichage_texte1_3445.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3445.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3445.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3445.Location = New System.Drawing.Point(560, 70)
        Me.affichage_texte1_3445.Name = "affichage_texte1_3445"
        Me.affichage_texte1_3445.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3445.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3445.TabIndex = 197
        Me.affichage_texte1_3445.Text = "MPa"
        Me.affichage_texte1_3445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_sigmaH0_VDI
        '
        Me.aff_sigmaH0_VDI.AcceptsReturn = True
        Me.aff_sigmaH0_VDI.BackColor = System.Drawing.Color.White
        Me.aff_sigmaH0_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaH0_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaH0_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaH0_VDI.Location = New System.Drawing.Point(705, 230)
        Me.aff_sigmaH0_VDI.MaxLength = 0
        Me.aff_sigmaH0_VDI.Name = "aff_sigmaH0_VDI"
        Me.aff_sigmaH0_VDI.ReadOnly = True
        Me.aff_sigmaH0_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaH0_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaH0_VDI.TabIndex = 191
        '
        'aff_sigmaH0_NF_ISO
        '
        Me.aff_sigmaH0_NF_ISO.AcceptsReturn = True
        Me.aff_sigmaH0_NF_ISO.BackColor = System.Drawing.Color.White
        Me.aff_sigmaH0_NF_ISO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaH0_NF_ISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaH0_NF_ISO.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaH0_NF_ISO.Location = New System.Drawing.Point(705, 200)
        Me.aff_sigmaH0_NF_ISO.MaxLength = 0
        Me.aff_sigmaH0_NF_ISO.Name = "aff_sigmaH0_NF_ISO"
        Me.aff_sigmaH0_NF_ISO.ReadOnly = True
        Me.aff_sigmaH0_NF_ISO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaH0_NF_ISO.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaH0_NF_ISO.TabIndex = 189
        '
        'aff_sigmaF0_2_VDI
        '
        Me.aff_sigmaF0_2_VDI.AcceptsReturn = True
        Me.aff_sigmaF0_2_VDI.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2_VDI.Location = New System.Drawing.Point(760, 130)
        Me.aff_sigmaF0_2_VDI.MaxLength = 0
        Me.aff_sigmaF0_2_VDI.Name = "aff_sigmaF0_2_VDI"
        Me.aff_sigmaF0_2_VDI.ReadOnly = True
        Me.aff_sigmaF0_2_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2_VDI.TabIndex = 188
        '
        'aff_sigmaF0_1_VDI
        '
        Me.aff_sigmaF0_1_VDI.AcceptsReturn = True
        Me.aff_sigmaF0_1_VDI.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_1_VDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_1_VDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_1_VDI.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_1_VDI.Location = New System.Drawing.Point(650, 130)
        Me.aff_sigmaF0_1_VDI.MaxLength = 0
        Me.aff_sigmaF0_1_VDI.Name = "aff_sigmaF0_1_VDI"
        Me.aff_sigmaF0_1_VDI.ReadOnly = True
        Me.aff_sigmaF0_1_VDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_1_VDI.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_1_VDI.TabIndex = 187
        '
        'aff_sigmaF0_2_NF
        '
        Me.aff_sigmaF0_2_NF.AcceptsReturn = True
        Me.aff_sigmaF0_2_NF.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_2_NF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_2_NF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_2_NF.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_2_NF.Location = New System.Drawing.Point(760, 70)
        Me.aff_sigmaF0_2_NF.MaxLength = 0
        Me.aff_sigmaF0_2_NF.Name = "aff_sigmaF0_2_NF"
        Me.aff_sigmaF0_2_NF.ReadOnly = True
        Me.aff_sigmaF0_2_NF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_2_NF.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_2_NF.TabIndex = 186
        '
        'aff_sigmaF0_1_NF
        '
        Me.aff_sigmaF0_1_NF.AcceptsReturn = True
        Me.aff_sigmaF0_1_NF.BackColor = System.Drawing.Color.White
        Me.aff_sigmaF0_1_NF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sigmaF0_1_NF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sigmaF0_1_NF.ForeColor = System.Drawing.Color.Black
        Me.aff_sigmaF0_1_NF.Location = New System.Drawing.Point(650, 70)
        Me.aff_sigmaF0_1_NF.MaxLength = 0
        Me.aff_sigmaF0_1_NF.Name = "aff_sigmaF0_1_NF"
        Me.aff_sigmaF0_1_NF.ReadOnly = True
        Me.aff_sigmaF0_1_NF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sigmaF0_1_NF.Size = New System.Drawing.Size(100, 23)
        Me.aff_sigmaF0_1_NF.TabIndex = 185
        '
        'affichage_texte1_1221
        '
        Me.affichage_texte1_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1221.Location = New System.Drawing.Point(760, 10)
        Me.affichage_texte1_1221.Name = "affichage_texte1_1221"
        Me.affichage_texte1_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_1221.TabIndex = 183
        Me.affichage_texte1_1221.Text = "1221 roue"
        Me.affichage_texte1_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte1_1216
        '
        Me.affichage_texte1_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1216.Location = New System.Drawing.Point(650, 10)
        Me.affichage_texte1_1216.Name = "affichage_texte1_1216"
        Me.affichage_texte1_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_1216.TabIndex = 182
        Me.affichage_texte1_1216.Text = "1216 pignon"
        Me.affichage_texte1_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_3405
        '
        Me.affichage_texte_3405.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3405.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3405.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_3405.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3405.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte_3405.Name = "affichage_texte_3405"
        Me.affichage_texte_3405.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3405.Size = New System.Drawing.Size(600, 20)
        Me.affichage_texte_3405.TabIndex = 177
        Me.affichage_texte_3405.Text = "3405 Contrainte maxi de pression superficielle - Sigma H0"
        Me.affichage_texte_3405.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3400
        '
        Me.affichage_texte_3400.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3400.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3400.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_3400.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3400.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_3400.Name = "affichage_texte_3400"
        Me.affichage_texte_3400.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3400.Size = New System.Drawing.Size(600, 20)
        Me.affichage_texte_3400.TabIndex = 176
        Me.affichage_texte_3400.Text = "3400 Contrainte maxi de flexion au pied  de dent - Sigma F0"
        Me.affichage_texte_3400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3460
        '
        Me.affichage_texte_3460.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3460.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3460.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3460.Location = New System.Drawing.Point(60, 230)
        Me.affichage_texte_3460.Name = "affichage_texte_3460"
        Me.affichage_texte_3460.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3460.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3460.TabIndex = 174
        Me.affichage_texte_3460.Text = "3460 Contrainte max pression VDI 2736"
        Me.affichage_texte_3460.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3455
        '
        Me.affichage_texte_3455.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3455.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3455.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3455.Location = New System.Drawing.Point(60, 130)
        Me.affichage_texte_3455.Name = "affichage_texte_3455"
        Me.affichage_texte_3455.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3455.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3455.TabIndex = 173
        Me.affichage_texte_3455.Text = "3455 Contrainte max flexion VDI 2736"
        Me.affichage_texte_3455.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3445
        '
        Me.affichage_texte_3445.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3445.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3445.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3445.Location = New System.Drawing.Point(60, 70)
        Me.affichage_texte_3445.Name = "affichage_texte_3445"
        Me.affichage_texte_3445.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3445.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3445.TabIndex = 172
        Me.affichage_texte_3445.Text = "3445 Contrainte max flexion NF 23-015"
        Me.affichage_texte_3445.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.Controls.Add(Me.aff_NbTours2)
        Me.Panel20.Controls.Add(Me.aff_NbTours1)
        Me.Panel20.Controls.Add(Me.affichage_texte_3437)
        Me.Panel20.Controls.Add(Me.aff_entree_sortie_2)
        Me.Panel20.Controls.Add(Me.aff_entree_sortie_1)
        Me.Panel20.Controls.Add(Me.aff_ep_jante3)
        Me.Panel20.Controls.Add(Me.image_icone)
        Me.Panel20.Controls.Add(Me.aff_Ft_2_3)
        Me.Panel20.Controls.Add(Me.Panel21)
        Me.Panel20.Controls.Add(Me.information1)
        Me.Panel20.Controls.Add(Me.CheckBox5)
        Me.Panel20.Controls.Add(Me.CheckBox4)
        Me.Panel20.Controls.Add(Me.CheckBox2)
        Me.Panel20.Controls.Add(Me.CheckBox3)
        Me.Panel20.Controls.Add(Me.CheckBox1)
        Me.Panel20.Controls.Add(Me.affichage_texte1_3442)
        Me.Panel20.Controls.Add(Me.aff_ep_jante2)
        Me.Panel20.Controls.Add(Me.aff_ep_jante1)
        Me.Panel20.Controls.Add(Me.affichage_texte_3442)
        Me.Panel20.Controls.Add(Me.affichage_texte1_3425)
        Me.Panel20.Controls.Add(Me.affichage_texte1_3420)
        Me.Panel20.Controls.Add(Me.affichage_texte1_3415)
        Me.Panel20.Controls.Add(Me.affichage_texte_3491)
        Me.Panel20.Controls.Add(Me.affichage_texte1_3410)
        Me.Panel20.Controls.Add(Me.aff_nb_cycles2)
        Me.Panel20.Controls.Add(Me.aff_nb_cycles1)
        Me.Panel20.Controls.Add(Me.aff_puissance)
        Me.Panel20.Controls.Add(Me.aff_C2)
        Me.Panel20.Controls.Add(Me.aff_C1)
        Me.Panel20.Controls.Add(Me.aff_w2)
        Me.Panel20.Controls.Add(Me.aff_Ft_1_2)
        Me.Panel20.Controls.Add(Me.aff_w1)
        Me.Panel20.Controls.Add(Me.aff_E1)
        Me.Panel20.Controls.Add(Me.aff_E2)
        Me.Panel20.Controls.Add(Me.affichage_texte_3440)
        Me.Panel20.Controls.Add(Me.affichage_texte_1221)
        Me.Panel20.Controls.Add(Me.affichage_texte_1216)
        Me.Panel20.Controls.Add(Me.affichage_texte_3425)
        Me.Panel20.Controls.Add(Me.affichage_texte_3410)
        Me.Panel20.Controls.Add(Me.affichage_texte_3490)
        Me.Panel20.Controls.Add(Me.affichage_texte_3415)
        Me.Panel20.Controls.Add(Me.affichage_texte_3420)
        Me.Panel20.Location = New System.Drawing.Point(10, 10)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1384, 350)
        Me.Panel20.TabIndex = 119
        '
        'aff_NbTours2
        '
        Me.aff_NbTours2.BackColor = System.Drawing.Color.White
        Me.aff_NbTours2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours2.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbTours2.Location = New System.Drawing.Point(760, 160)
        Me.aff_NbTours2.MaxLength = 0
        Me.aff_NbTours2.Name = "aff_NbTours2"
        Me.aff_NbTours2.ReadOnly = True
        Me.aff_NbTours2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours2.TabIndex = 254
        Me.aff_NbTours2.Text = "0"
        '
        'aff_NbTours1
        '
        Me.aff_NbTours1.BackColor = System.Drawing.Color.White
        Me.aff_NbTours1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours1.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbTours1.Location = New System.Drawing.Point(650, 160)
        Me.aff_NbTours1.MaxLength = 0
        Me.aff_NbTours1.Name = "aff_NbTours1"
        Me.aff_NbTours1.ReadOnly = True
        Me.aff_NbTours1.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours1.TabIndex = 253
        Me.aff_NbTours1.Text = "10000"
        '
        'affichage_texte_3437
        '
        Me.affichage_texte_3437.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3437.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3437.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3437.Location = New System.Drawing.Point(60, 160)
        Me.affichage_texte_3437.Name = "affichage_texte_3437"
        Me.affichage_texte_3437.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3437.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3437.TabIndex = 255
        Me.affichage_texte_3437.Tag = ""
        Me.affichage_texte_3437.Text = "3437 Nombre de tours de rotation"
        Me.affichage_texte_3437.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_entree_sortie_2
        '
        Me.aff_entree_sortie_2.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_2.Location = New System.Drawing.Point(760, 40)
        Me.aff_entree_sortie_2.Name = "aff_entree_sortie_2"
        Me.aff_entree_sortie_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_2.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_2.TabIndex = 252
        Me.aff_entree_sortie_2.Text = "in/out/fix"
        Me.aff_entree_sortie_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_1
        '
        Me.aff_entree_sortie_1.AutoEllipsis = True
        Me.aff_entree_sortie_1.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_1.Location = New System.Drawing.Point(650, 40)
        Me.aff_entree_sortie_1.Name = "aff_entree_sortie_1"
        Me.aff_entree_sortie_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_1.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_1.TabIndex = 251
        Me.aff_entree_sortie_1.Text = "in/out/fix"
        Me.aff_entree_sortie_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_ep_jante3
        '
        Me.aff_ep_jante3.AcceptsReturn = True
        Me.aff_ep_jante3.BackColor = System.Drawing.Color.White
        Me.aff_ep_jante3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ep_jante3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ep_jante3.ForeColor = System.Drawing.Color.Blue
        Me.aff_ep_jante3.Location = New System.Drawing.Point(870, 250)
        Me.aff_ep_jante3.MaxLength = 0
        Me.aff_ep_jante3.Name = "aff_ep_jante3"
        Me.aff_ep_jante3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ep_jante3.Size = New System.Drawing.Size(100, 23)
        Me.aff_ep_jante3.TabIndex = 253
        Me.aff_ep_jante3.Text = "3"
        '
        'image_icone
        '
        Me.image_icone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone.Location = New System.Drawing.Point(10, 10)
        Me.image_icone.Name = "image_icone"
        Me.image_icone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone.Size = New System.Drawing.Size(60, 60)
        Me.image_icone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone.TabIndex = 244
        Me.image_icone.TabStop = False
        '
        'aff_Ft_2_3
        '
        Me.aff_Ft_2_3.AcceptsReturn = True
        Me.aff_Ft_2_3.BackColor = System.Drawing.Color.White
        Me.aff_Ft_2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Ft_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Ft_2_3.ForeColor = System.Drawing.Color.Black
        Me.aff_Ft_2_3.Location = New System.Drawing.Point(815, 190)
        Me.aff_Ft_2_3.MaxLength = 0
        Me.aff_Ft_2_3.Name = "aff_Ft_2_3"
        Me.aff_Ft_2_3.ReadOnly = True
        Me.aff_Ft_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Ft_2_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Ft_2_3.TabIndex = 250
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.aff_NbTours4)
        Me.Panel21.Controls.Add(Me.aff_NbTours3)
        Me.Panel21.Controls.Add(Me.aff_entree_sortie_4)
        Me.Panel21.Controls.Add(Me.aff_nb_cycles4)
        Me.Panel21.Controls.Add(Me.aff_entree_sortie_3)
        Me.Panel21.Controls.Add(Me.aff_E3)
        Me.Panel21.Controls.Add(Me.aff_nb_cycles3)
        Me.Panel21.Controls.Add(Me.aff_C4)
        Me.Panel21.Controls.Add(Me.aff_C3)
        Me.Panel21.Controls.Add(Me.affichage_texte_1222)
        Me.Panel21.Controls.Add(Me.affichage_texte_1218)
        Me.Panel21.Controls.Add(Me.aff_w3)
        Me.Panel21.Controls.Add(Me.aff_w4)
        Me.Panel21.Location = New System.Drawing.Point(870, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(220, 250)
        Me.Panel21.TabIndex = 249
        '
        'aff_NbTours4
        '
        Me.aff_NbTours4.BackColor = System.Drawing.Color.White
        Me.aff_NbTours4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours4.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbTours4.Location = New System.Drawing.Point(110, 160)
        Me.aff_NbTours4.MaxLength = 0
        Me.aff_NbTours4.Name = "aff_NbTours4"
        Me.aff_NbTours4.ReadOnly = True
        Me.aff_NbTours4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours4.TabIndex = 256
        Me.aff_NbTours4.Text = "0"
        '
        'aff_NbTours3
        '
        Me.aff_NbTours3.BackColor = System.Drawing.Color.White
        Me.aff_NbTours3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours3.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbTours3.Location = New System.Drawing.Point(0, 160)
        Me.aff_NbTours3.MaxLength = 0
        Me.aff_NbTours3.Name = "aff_NbTours3"
        Me.aff_NbTours3.ReadOnly = True
        Me.aff_NbTours3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours3.TabIndex = 255
        Me.aff_NbTours3.Text = "0"
        '
        'aff_entree_sortie_4
        '
        Me.aff_entree_sortie_4.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_4.Location = New System.Drawing.Point(110, 40)
        Me.aff_entree_sortie_4.Name = "aff_entree_sortie_4"
        Me.aff_entree_sortie_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_4.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_4.TabIndex = 254
        Me.aff_entree_sortie_4.Text = "in/out/fix"
        Me.aff_entree_sortie_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_nb_cycles4
        '
        Me.aff_nb_cycles4.AcceptsReturn = True
        Me.aff_nb_cycles4.BackColor = System.Drawing.Color.White
        Me.aff_nb_cycles4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_nb_cycles4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nb_cycles4.ForeColor = System.Drawing.Color.Black
        Me.aff_nb_cycles4.Location = New System.Drawing.Point(110, 130)
        Me.aff_nb_cycles4.MaxLength = 0
        Me.aff_nb_cycles4.Name = "aff_nb_cycles4"
        Me.aff_nb_cycles4.ReadOnly = True
        Me.aff_nb_cycles4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nb_cycles4.Size = New System.Drawing.Size(100, 23)
        Me.aff_nb_cycles4.TabIndex = 254
        Me.aff_nb_cycles4.Text = "1"
        '
        'aff_entree_sortie_3
        '
        Me.aff_entree_sortie_3.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_3.Location = New System.Drawing.Point(0, 40)
        Me.aff_entree_sortie_3.Name = "aff_entree_sortie_3"
        Me.aff_entree_sortie_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_3.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_3.TabIndex = 253
        Me.aff_entree_sortie_3.Text = "in/out/fix"
        Me.aff_entree_sortie_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_E3
        '
        Me.aff_E3.AcceptsReturn = True
        Me.aff_E3.BackColor = System.Drawing.Color.White
        Me.aff_E3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_E3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_E3.ForeColor = System.Drawing.Color.Blue
        Me.aff_E3.Location = New System.Drawing.Point(0, 220)
        Me.aff_E3.MaxLength = 0
        Me.aff_E3.Name = "aff_E3"
        Me.aff_E3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_E3.Size = New System.Drawing.Size(100, 23)
        Me.aff_E3.TabIndex = 252
        Me.aff_E3.Text = "2500"
        '
        'aff_nb_cycles3
        '
        Me.aff_nb_cycles3.AcceptsReturn = True
        Me.aff_nb_cycles3.BackColor = System.Drawing.Color.White
        Me.aff_nb_cycles3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_nb_cycles3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nb_cycles3.ForeColor = System.Drawing.Color.Black
        Me.aff_nb_cycles3.Location = New System.Drawing.Point(0, 130)
        Me.aff_nb_cycles3.MaxLength = 0
        Me.aff_nb_cycles3.Name = "aff_nb_cycles3"
        Me.aff_nb_cycles3.ReadOnly = True
        Me.aff_nb_cycles3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nb_cycles3.Size = New System.Drawing.Size(100, 23)
        Me.aff_nb_cycles3.TabIndex = 251
        Me.aff_nb_cycles3.Text = "1"
        '
        'aff_C4
        '
        Me.aff_C4.AcceptsReturn = True
        Me.aff_C4.BackColor = System.Drawing.Color.White
        Me.aff_C4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_C4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C4.ForeColor = System.Drawing.Color.Blue
        Me.aff_C4.Location = New System.Drawing.Point(110, 100)
        Me.aff_C4.MaxLength = 0
        Me.aff_C4.Name = "aff_C4"
        Me.aff_C4.ReadOnly = True
        Me.aff_C4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C4.Size = New System.Drawing.Size(100, 23)
        Me.aff_C4.TabIndex = 250
        Me.aff_C4.Text = "1"
        '
        'aff_C3
        '
        Me.aff_C3.AcceptsReturn = True
        Me.aff_C3.BackColor = System.Drawing.Color.White
        Me.aff_C3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_C3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C3.ForeColor = System.Drawing.Color.Blue
        Me.aff_C3.Location = New System.Drawing.Point(0, 100)
        Me.aff_C3.MaxLength = 0
        Me.aff_C3.Name = "aff_C3"
        Me.aff_C3.ReadOnly = True
        Me.aff_C3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C3.Size = New System.Drawing.Size(100, 23)
        Me.aff_C3.TabIndex = 249
        Me.aff_C3.Text = "1"
        '
        'affichage_texte_1222
        '
        Me.affichage_texte_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1222.Location = New System.Drawing.Point(0, 10)
        Me.affichage_texte_1222.Name = "affichage_texte_1222"
        Me.affichage_texte_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1222.TabIndex = 247
        Me.affichage_texte_1222.Text = "1222couronne"
        Me.affichage_texte_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_1218
        '
        Me.affichage_texte_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1218.Location = New System.Drawing.Point(100, 10)
        Me.affichage_texte_1218.Name = "affichage_texte_1218"
        Me.affichage_texte_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_1218.TabIndex = 248
        Me.affichage_texte_1218.Text = "1218 porte sat"
        Me.affichage_texte_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_w3
        '
        Me.aff_w3.AcceptsReturn = True
        Me.aff_w3.BackColor = System.Drawing.Color.White
        Me.aff_w3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_w3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w3.ForeColor = System.Drawing.Color.Blue
        Me.aff_w3.Location = New System.Drawing.Point(0, 70)
        Me.aff_w3.MaxLength = 0
        Me.aff_w3.Name = "aff_w3"
        Me.aff_w3.ReadOnly = True
        Me.aff_w3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w3.Size = New System.Drawing.Size(100, 23)
        Me.aff_w3.TabIndex = 245
        Me.aff_w3.Text = "100"
        '
        'aff_w4
        '
        Me.aff_w4.AcceptsReturn = True
        Me.aff_w4.BackColor = System.Drawing.Color.White
        Me.aff_w4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_w4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w4.ForeColor = System.Drawing.Color.Blue
        Me.aff_w4.Location = New System.Drawing.Point(110, 70)
        Me.aff_w4.MaxLength = 0
        Me.aff_w4.Name = "aff_w4"
        Me.aff_w4.ReadOnly = True
        Me.aff_w4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w4.Size = New System.Drawing.Size(100, 23)
        Me.aff_w4.TabIndex = 246
        Me.aff_w4.Text = "100"
        '
        'information1
        '
        Me.information1.BackColor = System.Drawing.Color.LimeGreen
        Me.information1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.information1.ForeColor = System.Drawing.Color.Black
        Me.information1.Location = New System.Drawing.Point(620, 250)
        Me.information1.Name = "information1"
        Me.information1.Size = New System.Drawing.Size(23, 23)
        Me.information1.TabIndex = 243
        Me.information1.Text = "?"
        Me.information1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox5
        '
        Me.CheckBox5.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBox5.Location = New System.Drawing.Point(620, 130)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox5.TabIndex = 176
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBox4.Location = New System.Drawing.Point(620, 100)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox4.TabIndex = 175
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(980, 250)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(630, 22)
        Me.CheckBox2.TabIndex = 173
        Me.CheckBox2.Text = "3444 calcul automatique épaisseur optimale jante"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.CheckBox3.Location = New System.Drawing.Point(620, 70)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(20, 20)
        Me.CheckBox3.TabIndex = 174
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Location = New System.Drawing.Point(10, 40)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(630, 20)
        Me.CheckBox1.TabIndex = 172
        Me.CheckBox1.Text = "3443 utiliser les valeurs de couple, vitesse et nb de cycles du réducteur complet"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'affichage_texte1_3442
        '
        Me.affichage_texte1_3442.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3442.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3442.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3442.Location = New System.Drawing.Point(560, 250)
        Me.affichage_texte1_3442.Name = "affichage_texte1_3442"
        Me.affichage_texte1_3442.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3442.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3442.TabIndex = 168
        Me.affichage_texte1_3442.Text = "mm"
        Me.affichage_texte1_3442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_ep_jante2
        '
        Me.aff_ep_jante2.AcceptsReturn = True
        Me.aff_ep_jante2.BackColor = System.Drawing.Color.White
        Me.aff_ep_jante2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ep_jante2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ep_jante2.ForeColor = System.Drawing.Color.Blue
        Me.aff_ep_jante2.Location = New System.Drawing.Point(760, 250)
        Me.aff_ep_jante2.MaxLength = 0
        Me.aff_ep_jante2.Name = "aff_ep_jante2"
        Me.aff_ep_jante2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ep_jante2.Size = New System.Drawing.Size(100, 23)
        Me.aff_ep_jante2.TabIndex = 161
        Me.aff_ep_jante2.Text = "3"
        '
        'aff_ep_jante1
        '
        Me.aff_ep_jante1.AcceptsReturn = True
        Me.aff_ep_jante1.BackColor = System.Drawing.Color.White
        Me.aff_ep_jante1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ep_jante1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ep_jante1.ForeColor = System.Drawing.Color.Blue
        Me.aff_ep_jante1.Location = New System.Drawing.Point(650, 250)
        Me.aff_ep_jante1.MaxLength = 0
        Me.aff_ep_jante1.Name = "aff_ep_jante1"
        Me.aff_ep_jante1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ep_jante1.Size = New System.Drawing.Size(100, 23)
        Me.aff_ep_jante1.TabIndex = 160
        Me.aff_ep_jante1.Text = "3"
        '
        'affichage_texte_3442
        '
        Me.affichage_texte_3442.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3442.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3442.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3442.Location = New System.Drawing.Point(60, 250)
        Me.affichage_texte_3442.Name = "affichage_texte_3442"
        Me.affichage_texte_3442.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3442.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3442.TabIndex = 159
        Me.affichage_texte_3442.Text = "3442 épaisseur de jante"
        Me.affichage_texte_3442.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3425
        '
        Me.affichage_texte1_3425.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3425.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3425.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3425.Location = New System.Drawing.Point(560, 310)
        Me.affichage_texte1_3425.Name = "affichage_texte1_3425"
        Me.affichage_texte1_3425.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3425.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3425.TabIndex = 164
        Me.affichage_texte1_3425.Text = "W"
        Me.affichage_texte1_3425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3420
        '
        Me.affichage_texte1_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3420.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3420.Location = New System.Drawing.Point(560, 100)
        Me.affichage_texte1_3420.Name = "affichage_texte1_3420"
        Me.affichage_texte1_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3420.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3420.TabIndex = 163
        Me.affichage_texte1_3420.Text = "N.mm"
        Me.affichage_texte1_3420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3415
        '
        Me.affichage_texte1_3415.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3415.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3415.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3415.Location = New System.Drawing.Point(560, 190)
        Me.affichage_texte1_3415.Name = "affichage_texte1_3415"
        Me.affichage_texte1_3415.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3415.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3415.TabIndex = 162
        Me.affichage_texte1_3415.Text = "N"
        Me.affichage_texte1_3415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3491
        '
        Me.affichage_texte_3491.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3491.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3491.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3491.Location = New System.Drawing.Point(560, 70)
        Me.affichage_texte_3491.Name = "affichage_texte_3491"
        Me.affichage_texte_3491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3491.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte_3491.TabIndex = 161
        Me.affichage_texte_3491.Text = "tr/min"
        Me.affichage_texte_3491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3410
        '
        Me.affichage_texte1_3410.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3410.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3410.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3410.Location = New System.Drawing.Point(560, 220)
        Me.affichage_texte1_3410.Name = "affichage_texte1_3410"
        Me.affichage_texte1_3410.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3410.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3410.TabIndex = 160
        Me.affichage_texte1_3410.Text = "MPa"
        Me.affichage_texte1_3410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_nb_cycles2
        '
        Me.aff_nb_cycles2.AcceptsReturn = True
        Me.aff_nb_cycles2.BackColor = System.Drawing.Color.White
        Me.aff_nb_cycles2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_nb_cycles2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nb_cycles2.ForeColor = System.Drawing.Color.Black
        Me.aff_nb_cycles2.Location = New System.Drawing.Point(760, 130)
        Me.aff_nb_cycles2.MaxLength = 0
        Me.aff_nb_cycles2.Name = "aff_nb_cycles2"
        Me.aff_nb_cycles2.ReadOnly = True
        Me.aff_nb_cycles2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nb_cycles2.Size = New System.Drawing.Size(100, 23)
        Me.aff_nb_cycles2.TabIndex = 158
        Me.aff_nb_cycles2.Text = "1"
        '
        'aff_nb_cycles1
        '
        Me.aff_nb_cycles1.AcceptsReturn = True
        Me.aff_nb_cycles1.BackColor = System.Drawing.Color.White
        Me.aff_nb_cycles1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_nb_cycles1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nb_cycles1.ForeColor = System.Drawing.Color.Black
        Me.aff_nb_cycles1.Location = New System.Drawing.Point(650, 130)
        Me.aff_nb_cycles1.MaxLength = 0
        Me.aff_nb_cycles1.Name = "aff_nb_cycles1"
        Me.aff_nb_cycles1.ReadOnly = True
        Me.aff_nb_cycles1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nb_cycles1.Size = New System.Drawing.Size(100, 23)
        Me.aff_nb_cycles1.TabIndex = 157
        Me.aff_nb_cycles1.Text = "1"
        '
        'aff_puissance
        '
        Me.aff_puissance.AcceptsReturn = True
        Me.aff_puissance.BackColor = System.Drawing.Color.White
        Me.aff_puissance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_puissance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_puissance.ForeColor = System.Drawing.Color.Black
        Me.aff_puissance.Location = New System.Drawing.Point(705, 310)
        Me.aff_puissance.MaxLength = 0
        Me.aff_puissance.Name = "aff_puissance"
        Me.aff_puissance.ReadOnly = True
        Me.aff_puissance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_puissance.Size = New System.Drawing.Size(100, 23)
        Me.aff_puissance.TabIndex = 156
        '
        'aff_C2
        '
        Me.aff_C2.AcceptsReturn = True
        Me.aff_C2.BackColor = System.Drawing.Color.White
        Me.aff_C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2.ForeColor = System.Drawing.Color.Blue
        Me.aff_C2.Location = New System.Drawing.Point(760, 100)
        Me.aff_C2.MaxLength = 0
        Me.aff_C2.Name = "aff_C2"
        Me.aff_C2.ReadOnly = True
        Me.aff_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2.Size = New System.Drawing.Size(100, 23)
        Me.aff_C2.TabIndex = 155
        Me.aff_C2.Text = "1"
        '
        'aff_C1
        '
        Me.aff_C1.AcceptsReturn = True
        Me.aff_C1.BackColor = System.Drawing.Color.White
        Me.aff_C1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_C1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1.ForeColor = System.Drawing.Color.Blue
        Me.aff_C1.Location = New System.Drawing.Point(650, 100)
        Me.aff_C1.MaxLength = 0
        Me.aff_C1.Name = "aff_C1"
        Me.aff_C1.ReadOnly = True
        Me.aff_C1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C1.TabIndex = 154
        Me.aff_C1.Text = "1"
        '
        'aff_w2
        '
        Me.aff_w2.AcceptsReturn = True
        Me.aff_w2.BackColor = System.Drawing.Color.White
        Me.aff_w2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_w2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w2.ForeColor = System.Drawing.Color.Blue
        Me.aff_w2.Location = New System.Drawing.Point(760, 70)
        Me.aff_w2.MaxLength = 0
        Me.aff_w2.Name = "aff_w2"
        Me.aff_w2.ReadOnly = True
        Me.aff_w2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w2.Size = New System.Drawing.Size(100, 23)
        Me.aff_w2.TabIndex = 153
        Me.aff_w2.Text = "100"
        '
        'aff_Ft_1_2
        '
        Me.aff_Ft_1_2.AcceptsReturn = True
        Me.aff_Ft_1_2.BackColor = System.Drawing.Color.White
        Me.aff_Ft_1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Ft_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Ft_1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_Ft_1_2.Location = New System.Drawing.Point(705, 190)
        Me.aff_Ft_1_2.MaxLength = 0
        Me.aff_Ft_1_2.Name = "aff_Ft_1_2"
        Me.aff_Ft_1_2.ReadOnly = True
        Me.aff_Ft_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Ft_1_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Ft_1_2.TabIndex = 135
        '
        'aff_w1
        '
        Me.aff_w1.AcceptsReturn = True
        Me.aff_w1.BackColor = System.Drawing.Color.White
        Me.aff_w1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_w1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w1.ForeColor = System.Drawing.Color.Blue
        Me.aff_w1.Location = New System.Drawing.Point(650, 70)
        Me.aff_w1.MaxLength = 0
        Me.aff_w1.Name = "aff_w1"
        Me.aff_w1.ReadOnly = True
        Me.aff_w1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w1.Size = New System.Drawing.Size(100, 23)
        Me.aff_w1.TabIndex = 134
        Me.aff_w1.Text = "100"
        '
        'aff_E1
        '
        Me.aff_E1.AcceptsReturn = True
        Me.aff_E1.BackColor = System.Drawing.Color.White
        Me.aff_E1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_E1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_E1.ForeColor = System.Drawing.Color.Blue
        Me.aff_E1.Location = New System.Drawing.Point(650, 220)
        Me.aff_E1.MaxLength = 0
        Me.aff_E1.Name = "aff_E1"
        Me.aff_E1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_E1.Size = New System.Drawing.Size(100, 23)
        Me.aff_E1.TabIndex = 133
        Me.aff_E1.Text = "2500"
        '
        'aff_E2
        '
        Me.aff_E2.AcceptsReturn = True
        Me.aff_E2.BackColor = System.Drawing.Color.White
        Me.aff_E2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_E2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_E2.ForeColor = System.Drawing.Color.Blue
        Me.aff_E2.Location = New System.Drawing.Point(760, 220)
        Me.aff_E2.MaxLength = 0
        Me.aff_E2.Name = "aff_E2"
        Me.aff_E2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_E2.Size = New System.Drawing.Size(100, 23)
        Me.aff_E2.TabIndex = 132
        Me.aff_E2.Text = "2500"
        '
        'affichage_texte_3440
        '
        Me.affichage_texte_3440.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3440.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3440.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3440.Location = New System.Drawing.Point(60, 130)
        Me.affichage_texte_3440.Name = "affichage_texte_3440"
        Me.affichage_texte_3440.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3440.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3440.TabIndex = 151
        Me.affichage_texte_3440.Text = "3440 Nombre de cycles de flexion par dent"
        Me.affichage_texte_3440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1221
        '
        Me.affichage_texte_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1221.Location = New System.Drawing.Point(760, 10)
        Me.affichage_texte_1221.Name = "affichage_texte_1221"
        Me.affichage_texte_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1221.TabIndex = 149
        Me.affichage_texte_1221.Text = "1221 roue"
        Me.affichage_texte_1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_1216
        '
        Me.affichage_texte_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1216.Location = New System.Drawing.Point(650, 10)
        Me.affichage_texte_1216.Name = "affichage_texte_1216"
        Me.affichage_texte_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1216.TabIndex = 148
        Me.affichage_texte_1216.Text = "1216 pignon"
        Me.affichage_texte_1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3425
        '
        Me.affichage_texte_3425.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3425.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3425.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3425.Location = New System.Drawing.Point(60, 310)
        Me.affichage_texte_3425.Name = "affichage_texte_3425"
        Me.affichage_texte_3425.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3425.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3425.TabIndex = 144
        Me.affichage_texte_3425.Text = "3425 Puissance transmise en sortie"
        Me.affichage_texte_3425.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3410
        '
        Me.affichage_texte_3410.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3410.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3410.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3410.Location = New System.Drawing.Point(60, 220)
        Me.affichage_texte_3410.Name = "affichage_texte_3410"
        Me.affichage_texte_3410.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3410.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3410.TabIndex = 143
        Me.affichage_texte_3410.Text = "3410 Module d'élasticité  E"
        Me.affichage_texte_3410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3490
        '
        Me.affichage_texte_3490.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3490.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3490.Location = New System.Drawing.Point(60, 70)
        Me.affichage_texte_3490.Name = "affichage_texte_3490"
        Me.affichage_texte_3490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3490.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3490.TabIndex = 142
        Me.affichage_texte_3490.Text = "3490 Vitesse de rotation"
        Me.affichage_texte_3490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3415
        '
        Me.affichage_texte_3415.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3415.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3415.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3415.Location = New System.Drawing.Point(60, 190)
        Me.affichage_texte_3415.Name = "affichage_texte_3415"
        Me.affichage_texte_3415.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3415.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3415.TabIndex = 141
        Me.affichage_texte_3415.Text = "3415 Force tangentielle au primitif"
        Me.affichage_texte_3415.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3420
        '
        Me.affichage_texte_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3420.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3420.Location = New System.Drawing.Point(60, 100)
        Me.affichage_texte_3420.Name = "affichage_texte_3420"
        Me.affichage_texte_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3420.Size = New System.Drawing.Size(500, 20)
        Me.affichage_texte_3420.TabIndex = 140
        Me.affichage_texte_3420.Text = "3420 Couple de rotation"
        Me.affichage_texte_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.choix_valeurs)
        Me.Panel1.Controls.Add(Me.Panel50)
        Me.Panel1.Controls.Add(Me.Panel40)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel30)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1442, 1800)
        Me.Panel1.TabIndex = 121
        '
        'choix_valeurs
        '
        Me.choix_valeurs.BackColor = System.Drawing.Color.Gainsboro
        Me.choix_valeurs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choix_valeurs.Controls.Add(Me.texte_rubrique)
        Me.choix_valeurs.Controls.Add(Me.Button_2020)
        Me.choix_valeurs.Controls.Add(Me.unite_sortie)
        Me.choix_valeurs.Controls.Add(Me.Button_2010)
        Me.choix_valeurs.Controls.Add(Me.aff_valeur_entree)
        Me.choix_valeurs.Controls.Add(Me.unite_entree)
        Me.choix_valeurs.Controls.Add(Me.valeur_en_entree)
        Me.choix_valeurs.Controls.Add(Me.aff_valeur_sortie)
        Me.choix_valeurs.Controls.Add(Me.valeur_en_sortie)
        Me.choix_valeurs.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.choix_valeurs.Location = New System.Drawing.Point(10, 1600)
        Me.choix_valeurs.Name = "choix_valeurs"
        Me.choix_valeurs.Size = New System.Drawing.Size(500, 150)
        Me.choix_valeurs.TabIndex = 124
        Me.choix_valeurs.Visible = False
        '
        'texte_rubrique
        '
        Me.texte_rubrique.BackColor = System.Drawing.Color.Transparent
        Me.texte_rubrique.Cursor = System.Windows.Forms.Cursors.Help
        Me.texte_rubrique.ForeColor = System.Drawing.SystemColors.WindowText
        Me.texte_rubrique.Location = New System.Drawing.Point(80, 10)
        Me.texte_rubrique.Name = "texte_rubrique"
        Me.texte_rubrique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_rubrique.Size = New System.Drawing.Size(350, 20)
        Me.texte_rubrique.TabIndex = 164
        Me.texte_rubrique.Tag = ""
        Me.texte_rubrique.Text = "texte rubrique"
        Me.texte_rubrique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_2020
        '
        Me.Button_2020.BackColor = System.Drawing.Color.Transparent
        Me.Button_2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_2020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_2020.Location = New System.Drawing.Point(300, 110)
        Me.Button_2020.Name = "Button_2020"
        Me.Button_2020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_2020.Size = New System.Drawing.Size(100, 30)
        Me.Button_2020.TabIndex = 126
        Me.Button_2020.Text = "2020  Annuler"
        Me.Button_2020.UseVisualStyleBackColor = False
        '
        'unite_sortie
        '
        Me.unite_sortie.BackColor = System.Drawing.Color.Transparent
        Me.unite_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.unite_sortie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.unite_sortie.Location = New System.Drawing.Point(330, 70)
        Me.unite_sortie.Name = "unite_sortie"
        Me.unite_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unite_sortie.Size = New System.Drawing.Size(60, 20)
        Me.unite_sortie.TabIndex = 163
        Me.unite_sortie.Text = "unite"
        Me.unite_sortie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_2010
        '
        Me.Button_2010.BackColor = System.Drawing.Color.Transparent
        Me.Button_2010.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_2010.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_2010.Location = New System.Drawing.Point(140, 110)
        Me.Button_2010.Name = "Button_2010"
        Me.Button_2010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_2010.Size = New System.Drawing.Size(100, 30)
        Me.Button_2010.TabIndex = 125
        Me.Button_2010.Text = "2010 OK"
        Me.Button_2010.UseVisualStyleBackColor = False
        '
        'aff_valeur_entree
        '
        Me.aff_valeur_entree.AcceptsReturn = True
        Me.aff_valeur_entree.BackColor = System.Drawing.Color.White
        Me.aff_valeur_entree.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_valeur_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_valeur_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_valeur_entree.Location = New System.Drawing.Point(220, 40)
        Me.aff_valeur_entree.MaxLength = 0
        Me.aff_valeur_entree.Name = "aff_valeur_entree"
        Me.aff_valeur_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_valeur_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_valeur_entree.TabIndex = 121
        '
        'unite_entree
        '
        Me.unite_entree.BackColor = System.Drawing.Color.Transparent
        Me.unite_entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.unite_entree.ForeColor = System.Drawing.SystemColors.WindowText
        Me.unite_entree.Location = New System.Drawing.Point(330, 40)
        Me.unite_entree.Name = "unite_entree"
        Me.unite_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unite_entree.Size = New System.Drawing.Size(60, 20)
        Me.unite_entree.TabIndex = 162
        Me.unite_entree.Text = "unite"
        Me.unite_entree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valeur_en_entree
        '
        Me.valeur_en_entree.BackColor = System.Drawing.Color.Transparent
        Me.valeur_en_entree.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.valeur_en_entree.Cursor = System.Windows.Forms.Cursors.Help
        Me.valeur_en_entree.ForeColor = System.Drawing.Color.Red
        Me.valeur_en_entree.Location = New System.Drawing.Point(10, 40)
        Me.valeur_en_entree.Name = "valeur_en_entree"
        Me.valeur_en_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_en_entree.Size = New System.Drawing.Size(200, 20)
        Me.valeur_en_entree.TabIndex = 122
        Me.valeur_en_entree.TabStop = True
        Me.valeur_en_entree.Text = "2660 valeur en entrée"
        Me.valeur_en_entree.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.valeur_en_entree.UseVisualStyleBackColor = False
        '
        'aff_valeur_sortie
        '
        Me.aff_valeur_sortie.AcceptsReturn = True
        Me.aff_valeur_sortie.BackColor = System.Drawing.Color.White
        Me.aff_valeur_sortie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_valeur_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_valeur_sortie.ForeColor = System.Drawing.Color.Blue
        Me.aff_valeur_sortie.Location = New System.Drawing.Point(220, 70)
        Me.aff_valeur_sortie.MaxLength = 0
        Me.aff_valeur_sortie.Name = "aff_valeur_sortie"
        Me.aff_valeur_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_valeur_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_valeur_sortie.TabIndex = 123
        '
        'valeur_en_sortie
        '
        Me.valeur_en_sortie.BackColor = System.Drawing.Color.Transparent
        Me.valeur_en_sortie.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.valeur_en_sortie.Cursor = System.Windows.Forms.Cursors.Help
        Me.valeur_en_sortie.ForeColor = System.Drawing.Color.Blue
        Me.valeur_en_sortie.Location = New System.Drawing.Point(10, 70)
        Me.valeur_en_sortie.Name = "valeur_en_sortie"
        Me.valeur_en_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_en_sortie.Size = New System.Drawing.Size(200, 20)
        Me.valeur_en_sortie.TabIndex = 124
        Me.valeur_en_sortie.TabStop = True
        Me.valeur_en_sortie.Text = "2670 valeur en sortie"
        Me.valeur_en_sortie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.valeur_en_sortie.UseVisualStyleBackColor = False
        '
        'frm_resistance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1463, 800)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_resistance"
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.image_icone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.choix_valeurs.ResumeLayout(False)
        Me.choix_valeurs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
