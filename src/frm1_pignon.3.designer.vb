Partial Class frm1_pignon
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm1_pignon))
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.aff_nbkt = New System.Windows.Forms.TextBox()
		Me.Frame11 = New System.Windows.Forms.GroupBox()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Command9 = New System.Windows.Forms.Button()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.aff_wkn = New System.Windows.Forms.TextBox()
		Me.aff_sn = New System.Windows.Forms.TextBox()
		Me.aff_nbkp1 = New System.Windows.Forms.ComboBox()
		Me.aff_x = New System.Windows.Forms.ComboBox()
		Me.affichage_texte2_3049 = New System.Windows.Forms.Label()
		Me.affichage_texte2_3018 = New System.Windows.Forms.Label()
		Me.aff2_da1 = New System.Windows.Forms.TextBox()
		Me.Command7 = New System.Windows.Forms.Button()
		Me.Command11 = New System.Windows.Forms.Button()
		Me.aff2_ha1 = New System.Windows.Forms.ComboBox()
		Me.Option9 = New System.Windows.Forms.RadioButton()
		Me.Option10 = New System.Windows.Forms.RadioButton()
		Me.Option12 = New System.Windows.Forms.RadioButton()
		Me.Option11 = New System.Windows.Forms.RadioButton()
		Me.Command10 = New System.Windows.Forms.Button()
		Me.Command6 = New System.Windows.Forms.Button()
		Me.aff2_df1 = New System.Windows.Forms.TextBox()
		Me.aff2_hf1 = New System.Windows.Forms.ComboBox()
		Me.affichage_texte2_3140 = New System.Windows.Forms.Label()
		Me.affichage_texte_3140 = New System.Windows.Forms.Label()
		Me.RadioButton_1_25_1_50 = New System.Windows.Forms.RadioButton()
		Me.RadioButton_1_20_1_45 = New System.Windows.Forms.RadioButton()
		Me.RadioButton_1_15_1_40 = New System.Windows.Forms.RadioButton()
		Me.RadioButton_1_10_1_35 = New System.Windows.Forms.RadioButton()
		Me.RadioButton_1_05_1_30 = New System.Windows.Forms.RadioButton()
		Me.RadioButton_1_00_1_25 = New System.Windows.Forms.RadioButton()
		Me.Command13 = New System.Windows.Forms.Button()
		Me.affichage_texte_2_3139 = New System.Windows.Forms.Label()
		Me.Command16 = New System.Windows.Forms.Button()
		Me.aff_rf1_max = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3139 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3139 = New System.Windows.Forms.Label()
		Me.Command17 = New System.Windows.Forms.Button()
		Me.Option71 = New System.Windows.Forms.RadioButton()
		Me.Option72 = New System.Windows.Forms.RadioButton()
		Me.Command18 = New System.Windows.Forms.Button()
		Me.Command19 = New System.Windows.Forms.Button()
		Me.aff_sn_vis = New System.Windows.Forms.TextBox()
		Me.aff_Csx = New System.Windows.Forms.ComboBox()
		Me.affichage_texte1_4490 = New System.Windows.Forms.Label()
		Me.aff_sn1_vis = New System.Windows.Forms.TextBox()
		Me.affichage_texte1_4470 = New System.Windows.Forms.Label()
		Me.image_icone = New System.Windows.Forms.PictureBox()
		Me.affichage_texte1_4480 = New System.Windows.Forms.Label()
		Me.aff_Z1 = New System.Windows.Forms.ComboBox()
		Me.affichage_texte1_4460 = New System.Windows.Forms.Label()
		Me.affichage_texte1_4400 = New System.Windows.Forms.Label()
		Me.aff_Rav1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_2288 = New System.Windows.Forms.Label()
		Me.affichage_texte_4490 = New System.Windows.Forms.Label()
		Me.aff_formePied1 = New System.Windows.Forms.ComboBox()
		Me.aff_Rbv1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte2_4440 = New System.Windows.Forms.Label()
		Me.affichage_texte_4480 = New System.Windows.Forms.Label()
		Me.affichage_texte2_3006 = New System.Windows.Forms.Label()
		Me.aff_Rpv1 = New System.Windows.Forms.TextBox()
		Me.aff_delta_1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_4470 = New System.Windows.Forms.Label()
		Me.affichage_texte_3002 = New System.Windows.Forms.Label()
		Me.aff_Z1v = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3000 = New System.Windows.Forms.Label()
		Me.affichage_texte_4460 = New System.Windows.Forms.Label()
		Me.aff_Csx1 = New System.Windows.Forms.TextBox()
		Me.RbtDentureDroit = New System.Windows.Forms.RadioButton()
		Me.aff_wkn1 = New System.Windows.Forms.TextBox()
		Me.RbtDentureHelical = New System.Windows.Forms.RadioButton()
		Me.affichage_texte1_3252 = New System.Windows.Forms.Label()
		Me.image_dent1 = New System.Windows.Forms.Panel()
		Me.aff_chTete1 = New System.Windows.Forms.ComboBox()
		Me.affichage_texte_3308 = New System.Windows.Forms.Label()
		Me.aff_matiere1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3252 = New System.Windows.Forms.Label()
		Me.affichage_texte2_3008 = New System.Windows.Forms.Label()
		Me.affichage_texte_4400 = New System.Windows.Forms.Label()
		Me.affichage_texte_3004 = New System.Windows.Forms.Label()
		Me.affichage_texte1_4440 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3008 = New System.Windows.Forms.Label()
		Me.affichage_texte_2278 = New System.Windows.Forms.Label()
		Me.aff_wkt1 = New System.Windows.Forms.TextBox()
		Me.aff_k1 = New System.Windows.Forms.TextBox()
		Me.aff_Px = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3250 = New System.Windows.Forms.Label()
		Me.aff_beta = New System.Windows.Forms.ComboBox()
		Me.affichage_texte2_4430 = New System.Windows.Forms.Label()
		Me.aff_st1 = New System.Windows.Forms.TextBox()
		Me.aff_teta_a1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte1_3256 = New System.Windows.Forms.Label()
		Me.aff_mn = New System.Windows.Forms.ComboBox()
		Me.affichage_texte_3256 = New System.Windows.Forms.Label()
		Me.affichage_texte1_4430 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3010 = New System.Windows.Forms.Label()
		Me.aff_sn1 = New System.Windows.Forms.TextBox()
		Me.aff_mt = New System.Windows.Forms.TextBox()
		Me.aff_An = New System.Windows.Forms.ComboBox()
		Me.aff_pz1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_4430 = New System.Windows.Forms.Label()
		Me.aff_At = New System.Windows.Forms.TextBox()
		Me.aff_formeTete1 = New System.Windows.Forms.ComboBox()
		Me.affichage_texte1_3022 = New System.Windows.Forms.Label()
		Me.aff_x1 = New System.Windows.Forms.TextBox()
		Me.aff_sens1 = New System.Windows.Forms.ComboBox()
		Me.aff_delta_a1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3040 = New System.Windows.Forms.Label()
		Me.aff_db1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte1_3040 = New System.Windows.Forms.Label()
		Me.affichage_texte_4440 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3016 = New System.Windows.Forms.Label()
		Me.aff_dp1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3022 = New System.Windows.Forms.Label()
		Me.affichage_texte_4410 = New System.Windows.Forms.Label()
		Me.affichage_texte_3008 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3020 = New System.Windows.Forms.Label()
		Me.affichage_texte_3016 = New System.Windows.Forms.Label()
		Me.aff_delta_f1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte1_3042 = New System.Windows.Forms.Label()
		Me.aff_hf1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3010 = New System.Windows.Forms.Label()
		Me.aff_sta1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte1_3004 = New System.Windows.Forms.Label()
		Me.aff_ha1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3042 = New System.Windows.Forms.Label()
		Me.affichage_texte_3018 = New System.Windows.Forms.Label()
		Me.affichage_texte_4420 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3018 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3006 = New System.Windows.Forms.Label()
		Me.affichage_texte_3020 = New System.Windows.Forms.Label()
		Me.aff_b1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3014 = New System.Windows.Forms.Label()
		Me.aff_teta_f1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte_3012 = New System.Windows.Forms.Label()
		Me.aff_rf1 = New System.Windows.Forms.ComboBox()
		Me.affichage_texte1_3012 = New System.Windows.Forms.Label()
		Me.aff_df1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte1_3014 = New System.Windows.Forms.Label()
		Me.affichage_texte_3048 = New System.Windows.Forms.Label()
		Me.aff_da1 = New System.Windows.Forms.TextBox()
		Me.affichage_texte2_4420 = New System.Windows.Forms.Label()
		Me.aff_ra1 = New System.Windows.Forms.ComboBox()
		Me.affichage_texte1_3048 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3002 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3038 = New System.Windows.Forms.Label()
		Me.affichage_texte1_4420 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3000 = New System.Windows.Forms.Label()
		Me.affichage_texte_3038 = New System.Windows.Forms.Label()
		Me.affichage_texte2_4410 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3032 = New System.Windows.Forms.Label()
		Me.affichage_texte_3036 = New System.Windows.Forms.Label()
		Me.affichage_texte_3006 = New System.Windows.Forms.Label()
		Me.affichage_texte1_4410 = New System.Windows.Forms.Label()
		Me.affichage_texte_3034 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3030 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3036 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3034 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3028 = New System.Windows.Forms.Label()
		Me.affichage_texte_3032 = New System.Windows.Forms.Label()
		Me.affichage_texte_3026 = New System.Windows.Forms.Label()
		Me.affichage_texte_3028 = New System.Windows.Forms.Label()
		Me.affichage_texte_3030 = New System.Windows.Forms.Label()
		Me.affichage_texte1_3026 = New System.Windows.Forms.Label()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.aff_element_menant = New System.Windows.Forms.ComboBox()
		Me.aff_type_ISO53 = New System.Windows.Forms.ComboBox()
		Me.aff_ISO53 = New System.Windows.Forms.CheckBox()
		Me.affichage_texte_1314 = New System.Windows.Forms.Label()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.choix_dtete = New System.Windows.Forms.Panel()
		Me.choix_dpied = New System.Windows.Forms.Panel()
		Me.choix_deport = New System.Windows.Forms.Panel()
		Me.choix_hauteur_dent = New System.Windows.Forms.Panel()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.CheckBox1 = New System.Windows.Forms.CheckBox()
		Me.affichage_texte_3090 = New System.Windows.Forms.Label()
		Me.affichage_texte_3089 = New System.Windows.Forms.Label()
		Me.aff_hf_option = New System.Windows.Forms.TextBox()
		Me.aff_ha_option = New System.Windows.Forms.TextBox()
		Me.choix_rf_max = New System.Windows.Forms.Panel()
		Me.Check0 = New System.Windows.Forms.CheckBox()
		Me.choix_csx = New System.Windows.Forms.Panel()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame11.SuspendLayout()
		CType(Me.image_icone, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.choix_dtete.SuspendLayout()
		Me.choix_dpied.SuspendLayout()
		Me.choix_deport.SuspendLayout()
		Me.choix_hauteur_dent.SuspendLayout()
		Me.choix_rf_max.SuspendLayout()
		Me.choix_csx.SuspendLayout()
		Me.SuspendLayout()
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(460, 310)
		Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(70, 50)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox1.TabIndex = 35
		Me.PictureBox1.TabStop = False
		'
		'aff_nbkt
		'
		Me.aff_nbkt.AcceptsReturn = True
		Me.aff_nbkt.BackColor = System.Drawing.Color.White
		Me.aff_nbkt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_nbkt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_nbkt.ForeColor = System.Drawing.Color.Black
		Me.aff_nbkt.Location = New System.Drawing.Point(420, 160)
		Me.aff_nbkt.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_nbkt.MaxLength = 0
		Me.aff_nbkt.Name = "aff_nbkt"
		Me.aff_nbkt.ReadOnly = True
		Me.aff_nbkt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_nbkt.Size = New System.Drawing.Size(100, 23)
		Me.aff_nbkt.TabIndex = 29
		'
		'Frame11
		'
		Me.Frame11.BackColor = System.Drawing.Color.Transparent
		Me.Frame11.Controls.Add(Me.Option5)
		Me.Frame11.Controls.Add(Me.Option6)
		Me.Frame11.Controls.Add(Me.Option4)
		Me.Frame11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame11.Location = New System.Drawing.Point(20, 200)
		Me.Frame11.Margin = New System.Windows.Forms.Padding(2)
		Me.Frame11.Name = "Frame11"
		Me.Frame11.Padding = New System.Windows.Forms.Padding(2)
		Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame11.Size = New System.Drawing.Size(510, 120)
		Me.Frame11.TabIndex = 13
		Me.Frame11.TabStop = False
		Me.Frame11.Text = "3131 Options sur diamètres "
		'
		'Option5
		'
		Me.Option5.BackColor = System.Drawing.Color.Transparent
		Me.Option5.Checked = True
		Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.Location = New System.Drawing.Point(20, 50)
		Me.Option5.Margin = New System.Windows.Forms.Padding(2)
		Me.Option5.Name = "Option5"
		Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option5.Size = New System.Drawing.Size(400, 20)
		Me.Option5.TabIndex = 32
		Me.Option5.TabStop = True
		Me.Option5.Text = "3134 Conserver les coefficient de saillie et de creux"
		Me.Option5.UseVisualStyleBackColor = False
		'
		'Option6
		'
		Me.Option6.BackColor = System.Drawing.Color.Transparent
		Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.Location = New System.Drawing.Point(20, 80)
		Me.Option6.Margin = New System.Windows.Forms.Padding(2)
		Me.Option6.Name = "Option6"
		Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option6.Size = New System.Drawing.Size(400, 20)
		Me.Option6.TabIndex = 30
		Me.Option6.Text = "3136 Remettre à 0 les diamètres de tête et de pied"
		Me.Option6.UseVisualStyleBackColor = False
		'
		'Option4
		'
		Me.Option4.BackColor = System.Drawing.Color.Transparent
		Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4.Location = New System.Drawing.Point(20, 20)
		Me.Option4.Margin = New System.Windows.Forms.Padding(2)
		Me.Option4.Name = "Option4"
		Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4.Size = New System.Drawing.Size(400, 20)
		Me.Option4.TabIndex = 29
		Me.Option4.Text = "3132 Conserver les diamètres de tête et de pied"
		Me.Option4.UseVisualStyleBackColor = False
		'
		'Option3
		'
		Me.Option3.BackColor = System.Drawing.Color.Transparent
		Me.Option3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.Location = New System.Drawing.Point(50, 100)
		Me.Option3.Margin = New System.Windows.Forms.Padding(2)
		Me.Option3.Name = "Option3"
		Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3.Size = New System.Drawing.Size(350, 20)
		Me.Option3.TabIndex = 28
		Me.Option3.TabStop = True
		Me.Option3.Text = "3020 Cote K dent réelle"
		Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option3.UseVisualStyleBackColor = False
		'
		'Option2
		'
		Me.Option2.BackColor = System.Drawing.Color.Transparent
		Me.Option2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(50, 60)
		Me.Option2.Margin = New System.Windows.Forms.Padding(2)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(350, 20)
		Me.Option2.TabIndex = 27
		Me.Option2.TabStop = True
		Me.Option2.Text = "3014 Epaisseur de dent réelle au primitif"
		Me.Option2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option2.UseVisualStyleBackColor = False
		'
		'Option1
		'
		Me.Option1.BackColor = System.Drawing.Color.Transparent
		Me.Option1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option1.Checked = True
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Location = New System.Drawing.Point(50, 20)
		Me.Option1.Margin = New System.Windows.Forms.Padding(2)
		Me.Option1.Name = "Option1"
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Size = New System.Drawing.Size(350, 20)
		Me.Option1.TabIndex = 26
		Me.Option1.TabStop = True
		Me.Option1.Text = "3012 Coefficient de déport"
		Me.Option1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option1.UseVisualStyleBackColor = False
		'
		'Command9
		'
		Me.Command9.BackColor = System.Drawing.Color.Transparent
		Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command9.Location = New System.Drawing.Point(150, 330)
		Me.Command9.Margin = New System.Windows.Forms.Padding(2)
		Me.Command9.Name = "Command9"
		Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command9.Size = New System.Drawing.Size(100, 30)
		Me.Command9.TabIndex = 23
		Me.Command9.Text = "2010 OK"
		Me.Command9.UseVisualStyleBackColor = False
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.Color.Transparent
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(300, 330)
		Me.Command4.Margin = New System.Windows.Forms.Padding(2)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(100, 30)
		Me.Command4.TabIndex = 21
		Me.Command4.Text = "2020  Annuler"
		Me.Command4.UseVisualStyleBackColor = False
		'
		'aff_wkn
		'
		Me.aff_wkn.AcceptsReturn = True
		Me.aff_wkn.BackColor = System.Drawing.Color.White
		Me.aff_wkn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_wkn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_wkn.ForeColor = System.Drawing.Color.Blue
		Me.aff_wkn.Location = New System.Drawing.Point(420, 100)
		Me.aff_wkn.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_wkn.MaxLength = 0
		Me.aff_wkn.Name = "aff_wkn"
		Me.aff_wkn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkn.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkn.TabIndex = 17
		'
		'aff_sn
		'
		Me.aff_sn.AcceptsReturn = True
		Me.aff_sn.BackColor = System.Drawing.Color.White
		Me.aff_sn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sn.ForeColor = System.Drawing.Color.Blue
		Me.aff_sn.Location = New System.Drawing.Point(420, 60)
		Me.aff_sn.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_sn.MaxLength = 0
		Me.aff_sn.Name = "aff_sn"
		Me.aff_sn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sn.Size = New System.Drawing.Size(100, 23)
		Me.aff_sn.TabIndex = 16
		'
		'aff_nbkp1
		'
		Me.aff_nbkp1.BackColor = System.Drawing.Color.White
		Me.aff_nbkp1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_nbkp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_nbkp1.ForeColor = System.Drawing.Color.Blue
		Me.aff_nbkp1.Location = New System.Drawing.Point(420, 130)
		Me.aff_nbkp1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_nbkp1.Name = "aff_nbkp1"
		Me.aff_nbkp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_nbkp1.Size = New System.Drawing.Size(100, 25)
		Me.aff_nbkp1.TabIndex = 15
		'
		'aff_x
		'
		Me.aff_x.BackColor = System.Drawing.Color.White
		Me.aff_x.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_x.ForeColor = System.Drawing.Color.Blue
		Me.aff_x.Location = New System.Drawing.Point(420, 20)
		Me.aff_x.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_x.Name = "aff_x"
		Me.aff_x.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_x.Size = New System.Drawing.Size(100, 25)
		Me.aff_x.TabIndex = 14
		'
		'affichage_texte2_3049
		'
		Me.affichage_texte2_3049.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3049.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3049.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3049.Location = New System.Drawing.Point(50, 160)
		Me.affichage_texte2_3049.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_3049.Name = "affichage_texte2_3049"
		Me.affichage_texte2_3049.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3049.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte2_3049.TabIndex = 19
		Me.affichage_texte2_3049.Text = "3049 Nb dents idéal"
		Me.affichage_texte2_3049.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'affichage_texte2_3018
		'
		Me.affichage_texte2_3018.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3018.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3018.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3018.Location = New System.Drawing.Point(50, 130)
		Me.affichage_texte2_3018.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_3018.Name = "affichage_texte2_3018"
		Me.affichage_texte2_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3018.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte2_3018.TabIndex = 18
		Me.affichage_texte2_3018.Text = "3018 Nombre de dents de controle"
		Me.affichage_texte2_3018.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff2_da1
		'
		Me.aff2_da1.AcceptsReturn = True
		Me.aff2_da1.BackColor = System.Drawing.Color.White
		Me.aff2_da1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff2_da1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff2_da1.ForeColor = System.Drawing.Color.Blue
		Me.aff2_da1.Location = New System.Drawing.Point(420, 30)
		Me.aff2_da1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff2_da1.MaxLength = 0
		Me.aff2_da1.Name = "aff2_da1"
		Me.aff2_da1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff2_da1.Size = New System.Drawing.Size(100, 23)
		Me.aff2_da1.TabIndex = 44
		'
		'Command7
		'
		Me.Command7.BackColor = System.Drawing.Color.Transparent
		Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command7.Location = New System.Drawing.Point(300, 100)
		Me.Command7.Margin = New System.Windows.Forms.Padding(2)
		Me.Command7.Name = "Command7"
		Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command7.Size = New System.Drawing.Size(100, 30)
		Me.Command7.TabIndex = 43
		Me.Command7.Text = "2020  Annuler"
		Me.Command7.UseVisualStyleBackColor = False
		'
		'Command11
		'
		Me.Command11.BackColor = System.Drawing.Color.Transparent
		Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command11.Location = New System.Drawing.Point(150, 100)
		Me.Command11.Margin = New System.Windows.Forms.Padding(2)
		Me.Command11.Name = "Command11"
		Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command11.Size = New System.Drawing.Size(100, 30)
		Me.Command11.TabIndex = 42
		Me.Command11.Text = "2010 OK"
		Me.Command11.UseVisualStyleBackColor = False
		'
		'aff2_ha1
		'
		Me.aff2_ha1.BackColor = System.Drawing.Color.White
		Me.aff2_ha1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff2_ha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff2_ha1.ForeColor = System.Drawing.Color.Blue
		Me.aff2_ha1.Location = New System.Drawing.Point(420, 60)
		Me.aff2_ha1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff2_ha1.Name = "aff2_ha1"
		Me.aff2_ha1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff2_ha1.Size = New System.Drawing.Size(100, 25)
		Me.aff2_ha1.TabIndex = 41
		Me.aff2_ha1.Text = "1"
		'
		'Option9
		'
		Me.Option9.BackColor = System.Drawing.Color.Transparent
		Me.Option9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option9.Checked = True
		Me.Option9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.Location = New System.Drawing.Point(50, 30)
		Me.Option9.Margin = New System.Windows.Forms.Padding(2)
		Me.Option9.Name = "Option9"
		Me.Option9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option9.Size = New System.Drawing.Size(350, 20)
		Me.Option9.TabIndex = 40
		Me.Option9.TabStop = True
		Me.Option9.Text = "3026 Diamètre de tete"
		Me.Option9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option9.UseVisualStyleBackColor = False
		'
		'Option10
		'
		Me.Option10.BackColor = System.Drawing.Color.Transparent
		Me.Option10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option10.Location = New System.Drawing.Point(50, 60)
		Me.Option10.Margin = New System.Windows.Forms.Padding(2)
		Me.Option10.Name = "Option10"
		Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option10.Size = New System.Drawing.Size(350, 20)
		Me.Option10.TabIndex = 39
		Me.Option10.TabStop = True
		Me.Option10.Text = "3030 Coefficient de saillie"
		Me.Option10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option10.UseVisualStyleBackColor = False
		'
		'Option12
		'
		Me.Option12.BackColor = System.Drawing.Color.Transparent
		Me.Option12.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12.Location = New System.Drawing.Point(51, 61)
		Me.Option12.Margin = New System.Windows.Forms.Padding(2)
		Me.Option12.Name = "Option12"
		Me.Option12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12.Size = New System.Drawing.Size(350, 20)
		Me.Option12.TabIndex = 36
		Me.Option12.TabStop = True
		Me.Option12.Text = "3032 Coefficient de creux"
		Me.Option12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option12.UseVisualStyleBackColor = False
		'
		'Option11
		'
		Me.Option11.BackColor = System.Drawing.Color.Transparent
		Me.Option11.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option11.Checked = True
		Me.Option11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option11.Location = New System.Drawing.Point(51, 31)
		Me.Option11.Margin = New System.Windows.Forms.Padding(2)
		Me.Option11.Name = "Option11"
		Me.Option11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option11.Size = New System.Drawing.Size(350, 20)
		Me.Option11.TabIndex = 34
		Me.Option11.TabStop = True
		Me.Option11.Text = "3028 Diamètre de pied"
		Me.Option11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option11.UseVisualStyleBackColor = False
		'
		'Command10
		'
		Me.Command10.BackColor = System.Drawing.Color.Transparent
		Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command10.Location = New System.Drawing.Point(150, 100)
		Me.Command10.Margin = New System.Windows.Forms.Padding(2)
		Me.Command10.Name = "Command10"
		Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command10.Size = New System.Drawing.Size(100, 30)
		Me.Command10.TabIndex = 24
		Me.Command10.Text = "2010 OK"
		Me.Command10.UseVisualStyleBackColor = False
		'
		'Command6
		'
		Me.Command6.BackColor = System.Drawing.Color.Transparent
		Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command6.Location = New System.Drawing.Point(300, 100)
		Me.Command6.Margin = New System.Windows.Forms.Padding(2)
		Me.Command6.Name = "Command6"
		Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command6.Size = New System.Drawing.Size(100, 30)
		Me.Command6.TabIndex = 22
		Me.Command6.Text = "2020  Annuler"
		Me.Command6.UseVisualStyleBackColor = False
		'
		'aff2_df1
		'
		Me.aff2_df1.AcceptsReturn = True
		Me.aff2_df1.BackColor = System.Drawing.Color.White
		Me.aff2_df1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff2_df1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff2_df1.ForeColor = System.Drawing.Color.Blue
		Me.aff2_df1.Location = New System.Drawing.Point(420, 30)
		Me.aff2_df1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff2_df1.MaxLength = 0
		Me.aff2_df1.Name = "aff2_df1"
		Me.aff2_df1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff2_df1.Size = New System.Drawing.Size(100, 23)
		Me.aff2_df1.TabIndex = 11
		'
		'aff2_hf1
		'
		Me.aff2_hf1.BackColor = System.Drawing.Color.White
		Me.aff2_hf1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff2_hf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff2_hf1.ForeColor = System.Drawing.Color.Blue
		Me.aff2_hf1.Location = New System.Drawing.Point(420, 60)
		Me.aff2_hf1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff2_hf1.Name = "aff2_hf1"
		Me.aff2_hf1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff2_hf1.Size = New System.Drawing.Size(100, 25)
		Me.aff2_hf1.TabIndex = 10
		Me.aff2_hf1.Text = "1.25"
		'
		'affichage_texte2_3140
		'
		Me.affichage_texte2_3140.Image = CType(resources.GetObject("affichage_texte2_3140.Image"), System.Drawing.Image)
		Me.affichage_texte2_3140.Location = New System.Drawing.Point(20, 20)
		Me.affichage_texte2_3140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_3140.Name = "affichage_texte2_3140"
		Me.affichage_texte2_3140.Size = New System.Drawing.Size(60, 60)
		Me.affichage_texte2_3140.TabIndex = 33
		'
		'affichage_texte_3140
		'
		Me.affichage_texte_3140.AutoSize = True
		Me.affichage_texte_3140.Location = New System.Drawing.Point(170, 20)
		Me.affichage_texte_3140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3140.Name = "affichage_texte_3140"
		Me.affichage_texte_3140.Size = New System.Drawing.Size(204, 16)
		Me.affichage_texte_3140.TabIndex = 32
		Me.affichage_texte_3140.Text = "3140 hauteur de dent pré-définies"
		'
		'RadioButton_1_25_1_50
		'
		Me.RadioButton_1_25_1_50.AutoSize = True
		Me.RadioButton_1_25_1_50.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButton_1_25_1_50.Location = New System.Drawing.Point(170, 200)
		Me.RadioButton_1_25_1_50.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton_1_25_1_50.Name = "RadioButton_1_25_1_50"
		Me.RadioButton_1_25_1_50.Size = New System.Drawing.Size(186, 20)
		Me.RadioButton_1_25_1_50.TabIndex = 31
		Me.RadioButton_1_25_1_50.Text = "ha = 1.25 x m  \ hf = 1.50 x m"
		Me.RadioButton_1_25_1_50.UseVisualStyleBackColor = True
		'
		'RadioButton_1_20_1_45
		'
		Me.RadioButton_1_20_1_45.AutoSize = True
		Me.RadioButton_1_20_1_45.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButton_1_20_1_45.Location = New System.Drawing.Point(170, 170)
		Me.RadioButton_1_20_1_45.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton_1_20_1_45.Name = "RadioButton_1_20_1_45"
		Me.RadioButton_1_20_1_45.Size = New System.Drawing.Size(186, 20)
		Me.RadioButton_1_20_1_45.TabIndex = 30
		Me.RadioButton_1_20_1_45.Text = "ha = 1.20 x m  \ hf = 1.45 x m"
		Me.RadioButton_1_20_1_45.UseVisualStyleBackColor = True
		'
		'RadioButton_1_15_1_40
		'
		Me.RadioButton_1_15_1_40.AutoSize = True
		Me.RadioButton_1_15_1_40.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButton_1_15_1_40.Location = New System.Drawing.Point(170, 140)
		Me.RadioButton_1_15_1_40.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton_1_15_1_40.Name = "RadioButton_1_15_1_40"
		Me.RadioButton_1_15_1_40.Size = New System.Drawing.Size(186, 20)
		Me.RadioButton_1_15_1_40.TabIndex = 29
		Me.RadioButton_1_15_1_40.Text = "ha = 1.15 x m  \ hf = 1.40 x m"
		Me.RadioButton_1_15_1_40.UseVisualStyleBackColor = True
		'
		'RadioButton_1_10_1_35
		'
		Me.RadioButton_1_10_1_35.AutoSize = True
		Me.RadioButton_1_10_1_35.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButton_1_10_1_35.Location = New System.Drawing.Point(170, 110)
		Me.RadioButton_1_10_1_35.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton_1_10_1_35.Name = "RadioButton_1_10_1_35"
		Me.RadioButton_1_10_1_35.Size = New System.Drawing.Size(186, 20)
		Me.RadioButton_1_10_1_35.TabIndex = 28
		Me.RadioButton_1_10_1_35.Text = "ha = 1.10 x m  \ hf = 1.35 x m"
		Me.RadioButton_1_10_1_35.UseVisualStyleBackColor = True
		'
		'RadioButton_1_05_1_30
		'
		Me.RadioButton_1_05_1_30.AutoSize = True
		Me.RadioButton_1_05_1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButton_1_05_1_30.Location = New System.Drawing.Point(170, 80)
		Me.RadioButton_1_05_1_30.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton_1_05_1_30.Name = "RadioButton_1_05_1_30"
		Me.RadioButton_1_05_1_30.Size = New System.Drawing.Size(186, 20)
		Me.RadioButton_1_05_1_30.TabIndex = 27
		Me.RadioButton_1_05_1_30.Text = "ha = 1.05 x m  \ hf = 1.30 x m"
		Me.RadioButton_1_05_1_30.UseVisualStyleBackColor = True
		'
		'RadioButton_1_00_1_25
		'
		Me.RadioButton_1_00_1_25.AutoSize = True
		Me.RadioButton_1_00_1_25.Checked = True
		Me.RadioButton_1_00_1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButton_1_00_1_25.Location = New System.Drawing.Point(170, 50)
		Me.RadioButton_1_00_1_25.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton_1_00_1_25.Name = "RadioButton_1_00_1_25"
		Me.RadioButton_1_00_1_25.Size = New System.Drawing.Size(186, 20)
		Me.RadioButton_1_00_1_25.TabIndex = 26
		Me.RadioButton_1_00_1_25.TabStop = True
		Me.RadioButton_1_00_1_25.Text = "ha = 1.00 x m  \ hf = 1.25 x m"
		Me.RadioButton_1_00_1_25.UseVisualStyleBackColor = True
		'
		'Command13
		'
		Me.Command13.BackColor = System.Drawing.Color.Transparent
		Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command13.Location = New System.Drawing.Point(300, 330)
		Me.Command13.Margin = New System.Windows.Forms.Padding(2)
		Me.Command13.Name = "Command13"
		Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command13.Size = New System.Drawing.Size(100, 30)
		Me.Command13.TabIndex = 25
		Me.Command13.Text = "2020  Annuler"
		Me.Command13.UseVisualStyleBackColor = False
		'
		'affichage_texte_2_3139
		'
		Me.affichage_texte_2_3139.Image = CType(resources.GetObject("affichage_texte_2_3139.Image"), System.Drawing.Image)
		Me.affichage_texte_2_3139.Location = New System.Drawing.Point(90, 10)
		Me.affichage_texte_2_3139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_2_3139.Name = "affichage_texte_2_3139"
		Me.affichage_texte_2_3139.Size = New System.Drawing.Size(60, 60)
		Me.affichage_texte_2_3139.TabIndex = 183
		'
		'Command16
		'
		Me.Command16.BackColor = System.Drawing.Color.Transparent
		Me.Command16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command16.Location = New System.Drawing.Point(150, 170)
		Me.Command16.Margin = New System.Windows.Forms.Padding(2)
		Me.Command16.Name = "Command16"
		Me.Command16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command16.Size = New System.Drawing.Size(100, 30)
		Me.Command16.TabIndex = 182
		Me.Command16.Text = "2010 OK"
		Me.Command16.UseVisualStyleBackColor = False
		'
		'aff_rf1_max
		'
		Me.aff_rf1_max.AcceptsReturn = True
		Me.aff_rf1_max.BackColor = System.Drawing.Color.White
		Me.aff_rf1_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_rf1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_rf1_max.ForeColor = System.Drawing.Color.Blue
		Me.aff_rf1_max.Location = New System.Drawing.Point(270, 60)
		Me.aff_rf1_max.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_rf1_max.MaxLength = 0
		Me.aff_rf1_max.Name = "aff_rf1_max"
		Me.aff_rf1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_rf1_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_rf1_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_rf1_max.TabIndex = 181
		Me.aff_rf1_max.WordWrap = False
		'
		'affichage_texte_3139
		'
		Me.affichage_texte_3139.AutoSize = True
		Me.affichage_texte_3139.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3139.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3139.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3139.Location = New System.Drawing.Point(170, 30)
		Me.affichage_texte_3139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3139.Name = "affichage_texte_3139"
		Me.affichage_texte_3139.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3139.Size = New System.Drawing.Size(206, 16)
		Me.affichage_texte_3139.TabIndex = 180
		Me.affichage_texte_3139.Text = "3139 Rayon de pied de dent maxi"
		Me.affichage_texte_3139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'affichage_texte1_3139
		'
		Me.affichage_texte1_3139.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3139.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3139.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3139.Location = New System.Drawing.Point(200, 60)
		Me.affichage_texte1_3139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3139.Name = "affichage_texte1_3139"
		Me.affichage_texte1_3139.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3139.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3139.TabIndex = 179
		Me.affichage_texte1_3139.Text = "rf max."
		Me.affichage_texte1_3139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Command17
		'
		Me.Command17.BackColor = System.Drawing.Color.Transparent
		Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command17.Location = New System.Drawing.Point(300, 170)
		Me.Command17.Margin = New System.Windows.Forms.Padding(2)
		Me.Command17.Name = "Command17"
		Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command17.Size = New System.Drawing.Size(100, 30)
		Me.Command17.TabIndex = 25
		Me.Command17.Text = "2020  Annuler"
		Me.Command17.UseVisualStyleBackColor = False
		'
		'Option71
		'
		Me.Option71.BackColor = System.Drawing.Color.Transparent
		Me.Option71.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option71.Checked = True
		Me.Option71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option71.Location = New System.Drawing.Point(50, 30)
		Me.Option71.Margin = New System.Windows.Forms.Padding(2)
		Me.Option71.Name = "Option71"
		Me.Option71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option71.Size = New System.Drawing.Size(350, 20)
		Me.Option71.TabIndex = 25
		Me.Option71.TabStop = True
		Me.Option71.Text = "3252 Coef. de répartion épaisseur des filets"
		Me.Option71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option71.UseVisualStyleBackColor = False
		'
		'Option72
		'
		Me.Option72.BackColor = System.Drawing.Color.Transparent
		Me.Option72.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option72.Location = New System.Drawing.Point(50, 60)
		Me.Option72.Margin = New System.Windows.Forms.Padding(2)
		Me.Option72.Name = "Option72"
		Me.Option72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option72.Size = New System.Drawing.Size(350, 20)
		Me.Option72.TabIndex = 24
		Me.Option72.TabStop = True
		Me.Option72.Text = "3014 Epaisseur de dent réelle au primitif"
		Me.Option72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Option72.UseVisualStyleBackColor = False
		'
		'Command18
		'
		Me.Command18.BackColor = System.Drawing.Color.Transparent
		Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command18.Location = New System.Drawing.Point(150, 100)
		Me.Command18.Margin = New System.Windows.Forms.Padding(2)
		Me.Command18.Name = "Command18"
		Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command18.Size = New System.Drawing.Size(100, 30)
		Me.Command18.TabIndex = 14
		Me.Command18.Text = "2010 OK"
		Me.Command18.UseVisualStyleBackColor = False
		'
		'Command19
		'
		Me.Command19.BackColor = System.Drawing.Color.Transparent
		Me.Command19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command19.Location = New System.Drawing.Point(300, 100)
		Me.Command19.Margin = New System.Windows.Forms.Padding(2)
		Me.Command19.Name = "Command19"
		Me.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command19.Size = New System.Drawing.Size(100, 30)
		Me.Command19.TabIndex = 11
		Me.Command19.Text = "2020 Annuler"
		Me.Command19.UseVisualStyleBackColor = False
		'
		'aff_sn_vis
		'
		Me.aff_sn_vis.AcceptsReturn = True
		Me.aff_sn_vis.BackColor = System.Drawing.Color.White
		Me.aff_sn_vis.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sn_vis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sn_vis.ForeColor = System.Drawing.Color.Blue
		Me.aff_sn_vis.Location = New System.Drawing.Point(420, 60)
		Me.aff_sn_vis.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_sn_vis.MaxLength = 0
		Me.aff_sn_vis.Name = "aff_sn_vis"
		Me.aff_sn_vis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sn_vis.Size = New System.Drawing.Size(100, 23)
		Me.aff_sn_vis.TabIndex = 10
		'
		'aff_Csx
		'
		Me.aff_Csx.BackColor = System.Drawing.Color.White
		Me.aff_Csx.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_Csx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Csx.ForeColor = System.Drawing.Color.Blue
		Me.aff_Csx.Location = New System.Drawing.Point(420, 30)
		Me.aff_Csx.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Csx.Name = "aff_Csx"
		Me.aff_Csx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Csx.Size = New System.Drawing.Size(100, 25)
		Me.aff_Csx.TabIndex = 9
		'
		'affichage_texte1_4490
		'
		Me.affichage_texte1_4490.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_4490.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4490.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4490.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4490.Location = New System.Drawing.Point(1380, 810)
		Me.affichage_texte1_4490.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4490.Name = "affichage_texte1_4490"
		Me.affichage_texte1_4490.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4490.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_4490.TabIndex = 278
		Me.affichage_texte1_4490.Text = "ra1v"
		Me.affichage_texte1_4490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_sn1_vis
		'
		Me.aff_sn1_vis.AcceptsReturn = True
		Me.aff_sn1_vis.BackColor = System.Drawing.Color.White
		Me.aff_sn1_vis.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sn1_vis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sn1_vis.ForeColor = System.Drawing.Color.Blue
		Me.aff_sn1_vis.Location = New System.Drawing.Point(450, 660)
		Me.aff_sn1_vis.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_sn1_vis.MaxLength = 0
		Me.aff_sn1_vis.Name = "aff_sn1_vis"
		Me.aff_sn1_vis.ReadOnly = True
		Me.aff_sn1_vis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sn1_vis.Size = New System.Drawing.Size(100, 23)
		Me.aff_sn1_vis.TabIndex = 226
		'
		'affichage_texte1_4470
		'
		Me.affichage_texte1_4470.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_4470.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4470.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4470.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4470.Location = New System.Drawing.Point(1380, 750)
		Me.affichage_texte1_4470.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4470.Name = "affichage_texte1_4470"
		Me.affichage_texte1_4470.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4470.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_4470.TabIndex = 277
		Me.affichage_texte1_4470.Text = "r1v"
		Me.affichage_texte1_4470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'image_icone
		'
		Me.image_icone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.image_icone.Cursor = System.Windows.Forms.Cursors.Default
		Me.image_icone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.image_icone.Location = New System.Drawing.Point(10, 10)
		Me.image_icone.Margin = New System.Windows.Forms.Padding(2)
		Me.image_icone.Name = "image_icone"
		Me.image_icone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.image_icone.Size = New System.Drawing.Size(60, 60)
		Me.image_icone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.image_icone.TabIndex = 49
		Me.image_icone.TabStop = False
		'
		'affichage_texte1_4480
		'
		Me.affichage_texte1_4480.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_4480.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4480.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4480.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4480.Location = New System.Drawing.Point(1380, 780)
		Me.affichage_texte1_4480.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4480.Name = "affichage_texte1_4480"
		Me.affichage_texte1_4480.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4480.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_4480.TabIndex = 279
		Me.affichage_texte1_4480.Text = "rb1v"
		Me.affichage_texte1_4480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_Z1
		'
		Me.aff_Z1.BackColor = System.Drawing.Color.White
		Me.aff_Z1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Z1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Z1.ForeColor = System.Drawing.Color.Blue
		Me.aff_Z1.Location = New System.Drawing.Point(450, 60)
		Me.aff_Z1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Z1.Name = "aff_Z1"
		Me.aff_Z1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Z1.Size = New System.Drawing.Size(100, 25)
		Me.aff_Z1.TabIndex = 0
		Me.aff_Z1.Text = "20"
		'
		'affichage_texte1_4460
		'
		Me.affichage_texte1_4460.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_4460.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4460.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4460.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4460.Location = New System.Drawing.Point(1380, 720)
		Me.affichage_texte1_4460.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4460.Name = "affichage_texte1_4460"
		Me.affichage_texte1_4460.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4460.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_4460.TabIndex = 276
		Me.affichage_texte1_4460.Text = "Z1v"
		Me.affichage_texte1_4460.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_4400
		'
		Me.affichage_texte1_4400.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4400.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4400.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_4400.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4400.Location = New System.Drawing.Point(360, 0)
		Me.affichage_texte1_4400.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4400.Name = "affichage_texte1_4400"
		Me.affichage_texte1_4400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4400.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_4400.TabIndex = 204
		Me.affichage_texte1_4400.Text = "d"
		Me.affichage_texte1_4400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_Rav1
		'
		Me.aff_Rav1.AcceptsReturn = True
		Me.aff_Rav1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_Rav1.BackColor = System.Drawing.Color.White
		Me.aff_Rav1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Rav1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Rav1.ForeColor = System.Drawing.Color.Black
		Me.aff_Rav1.Location = New System.Drawing.Point(1450, 810)
		Me.aff_Rav1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Rav1.MaxLength = 0
		Me.aff_Rav1.Name = "aff_Rav1"
		Me.aff_Rav1.ReadOnly = True
		Me.aff_Rav1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Rav1.Size = New System.Drawing.Size(100, 23)
		Me.aff_Rav1.TabIndex = 275
		'
		'affichage_texte_2288
		'
		Me.affichage_texte_2288.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_2288.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_2288.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_2288.Location = New System.Drawing.Point(10, 450)
		Me.affichage_texte_2288.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_2288.Name = "affichage_texte_2288"
		Me.affichage_texte_2288.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_2288.Size = New System.Drawing.Size(290, 20)
		Me.affichage_texte_2288.TabIndex = 194
		Me.affichage_texte_2288.Text = "2288 forme en pied de dent"
		Me.affichage_texte_2288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_4490
		'
		Me.affichage_texte_4490.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_4490.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4490.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4490.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4490.Location = New System.Drawing.Point(1020, 810)
		Me.affichage_texte_4490.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4490.Name = "affichage_texte_4490"
		Me.affichage_texte_4490.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4490.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4490.TabIndex = 274
		Me.affichage_texte_4490.Text = "4490 Rayon de tête virtuel"
		Me.affichage_texte_4490.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'aff_formePied1
		'
		Me.aff_formePied1.BackColor = System.Drawing.Color.White
		Me.aff_formePied1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_formePied1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.aff_formePied1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_formePied1.ForeColor = System.Drawing.Color.Blue
		Me.aff_formePied1.Location = New System.Drawing.Point(310, 450)
		Me.aff_formePied1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_formePied1.Name = "aff_formePied1"
		Me.aff_formePied1.Size = New System.Drawing.Size(130, 24)
		Me.aff_formePied1.TabIndex = 24
		'
		'aff_Rbv1
		'
		Me.aff_Rbv1.AcceptsReturn = True
		Me.aff_Rbv1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_Rbv1.BackColor = System.Drawing.Color.White
		Me.aff_Rbv1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Rbv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Rbv1.ForeColor = System.Drawing.Color.Black
		Me.aff_Rbv1.Location = New System.Drawing.Point(1450, 780)
		Me.aff_Rbv1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Rbv1.MaxLength = 0
		Me.aff_Rbv1.Name = "aff_Rbv1"
		Me.aff_Rbv1.ReadOnly = True
		Me.aff_Rbv1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Rbv1.Size = New System.Drawing.Size(100, 23)
		Me.aff_Rbv1.TabIndex = 273
		'
		'affichage_texte2_4440
		'
		Me.affichage_texte2_4440.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_4440.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_4440.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.affichage_texte2_4440.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_4440.Location = New System.Drawing.Point(390, 120)
		Me.affichage_texte2_4440.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_4440.Name = "affichage_texte2_4440"
		Me.affichage_texte2_4440.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_4440.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte2_4440.TabIndex = 225
		Me.affichage_texte2_4440.Text = "f1"
		Me.affichage_texte2_4440.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'affichage_texte_4480
		'
		Me.affichage_texte_4480.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_4480.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4480.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4480.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4480.Location = New System.Drawing.Point(1020, 780)
		Me.affichage_texte_4480.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4480.Name = "affichage_texte_4480"
		Me.affichage_texte_4480.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4480.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4480.TabIndex = 272
		Me.affichage_texte_4480.Text = "4480 Rayon de base virtuel"
		Me.affichage_texte_4480.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'affichage_texte2_3006
		'
		Me.affichage_texte2_3006.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3006.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.affichage_texte2_3006.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3006.Location = New System.Drawing.Point(410, 120)
		Me.affichage_texte2_3006.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_3006.Name = "affichage_texte2_3006"
		Me.affichage_texte2_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3006.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte2_3006.TabIndex = 4
		Me.affichage_texte2_3006.Text = "n"
		Me.affichage_texte2_3006.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'aff_Rpv1
		'
		Me.aff_Rpv1.AcceptsReturn = True
		Me.aff_Rpv1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_Rpv1.BackColor = System.Drawing.Color.White
		Me.aff_Rpv1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Rpv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Rpv1.ForeColor = System.Drawing.Color.Black
		Me.aff_Rpv1.Location = New System.Drawing.Point(1450, 750)
		Me.aff_Rpv1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Rpv1.MaxLength = 0
		Me.aff_Rpv1.Name = "aff_Rpv1"
		Me.aff_Rpv1.ReadOnly = True
		Me.aff_Rpv1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Rpv1.Size = New System.Drawing.Size(100, 23)
		Me.aff_Rpv1.TabIndex = 271
		'
		'aff_delta_1
		'
		Me.aff_delta_1.AcceptsReturn = True
		Me.aff_delta_1.BackColor = System.Drawing.Color.White
		Me.aff_delta_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_delta_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_delta_1.ForeColor = System.Drawing.Color.Black
		Me.aff_delta_1.Location = New System.Drawing.Point(430, 0)
		Me.aff_delta_1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_delta_1.MaxLength = 0
		Me.aff_delta_1.Name = "aff_delta_1"
		Me.aff_delta_1.ReadOnly = True
		Me.aff_delta_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_delta_1.Size = New System.Drawing.Size(100, 23)
		Me.aff_delta_1.TabIndex = 203
		Me.aff_delta_1.TabStop = False
		'
		'affichage_texte_4470
		'
		Me.affichage_texte_4470.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_4470.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4470.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4470.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4470.Location = New System.Drawing.Point(1020, 750)
		Me.affichage_texte_4470.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4470.Name = "affichage_texte_4470"
		Me.affichage_texte_4470.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4470.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4470.TabIndex = 270
		Me.affichage_texte_4470.Text = "4470 Rayon primitif virtuel"
		Me.affichage_texte_4470.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'affichage_texte_3002
		'
		Me.affichage_texte_3002.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3002.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3002.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3002.Location = New System.Drawing.Point(20, 90)
		Me.affichage_texte_3002.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3002.Name = "affichage_texte_3002"
		Me.affichage_texte_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3002.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3002.TabIndex = 156
		Me.affichage_texte_3002.Tag = ""
		Me.affichage_texte_3002.Text = "3002 Module réel"
		Me.affichage_texte_3002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_Z1v
		'
		Me.aff_Z1v.AcceptsReturn = True
		Me.aff_Z1v.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_Z1v.BackColor = System.Drawing.Color.White
		Me.aff_Z1v.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Z1v.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Z1v.ForeColor = System.Drawing.Color.Black
		Me.aff_Z1v.Location = New System.Drawing.Point(1450, 720)
		Me.aff_Z1v.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Z1v.MaxLength = 0
		Me.aff_Z1v.Name = "aff_Z1v"
		Me.aff_Z1v.ReadOnly = True
		Me.aff_Z1v.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Z1v.Size = New System.Drawing.Size(100, 23)
		Me.aff_Z1v.TabIndex = 269
		'
		'affichage_texte_3000
		'
		Me.affichage_texte_3000.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3000.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3000.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3000.Location = New System.Drawing.Point(20, 60)
		Me.affichage_texte_3000.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3000.Name = "affichage_texte_3000"
		Me.affichage_texte_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3000.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3000.TabIndex = 0
		Me.affichage_texte_3000.Tag = ""
		Me.affichage_texte_3000.Text = "3000 Nombre de dents"
		Me.affichage_texte_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_4460
		'
		Me.affichage_texte_4460.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_4460.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4460.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4460.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4460.Location = New System.Drawing.Point(1020, 720)
		Me.affichage_texte_4460.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4460.Name = "affichage_texte_4460"
		Me.affichage_texte_4460.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4460.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4460.TabIndex = 268
		Me.affichage_texte_4460.Text = "4460 Nombre de dents virtuel"
		Me.affichage_texte_4460.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'aff_Csx1
		'
		Me.aff_Csx1.AcceptsReturn = True
		Me.aff_Csx1.BackColor = System.Drawing.Color.White
		Me.aff_Csx1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Csx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Csx1.ForeColor = System.Drawing.Color.Blue
		Me.aff_Csx1.Location = New System.Drawing.Point(450, 630)
		Me.aff_Csx1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Csx1.MaxLength = 0
		Me.aff_Csx1.Name = "aff_Csx1"
		Me.aff_Csx1.ReadOnly = True
		Me.aff_Csx1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Csx1.Size = New System.Drawing.Size(100, 23)
		Me.aff_Csx1.TabIndex = 122
		Me.aff_Csx1.Text = "0.5"
		'
		'RbtDentureDroit
		'
		Me.RbtDentureDroit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RbtDentureDroit.Location = New System.Drawing.Point(1019, 40)
		Me.RbtDentureDroit.Margin = New System.Windows.Forms.Padding(2)
		Me.RbtDentureDroit.Name = "RbtDentureDroit"
		Me.RbtDentureDroit.Size = New System.Drawing.Size(200, 30)
		Me.RbtDentureDroit.TabIndex = 226
		Me.RbtDentureDroit.Text = "3170 engrenage droit"
		Me.RbtDentureDroit.UseVisualStyleBackColor = True
		'
		'aff_wkn1
		'
		Me.aff_wkn1.AcceptsReturn = True
		Me.aff_wkn1.BackColor = System.Drawing.Color.White
		Me.aff_wkn1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_wkn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_wkn1.ForeColor = System.Drawing.Color.Blue
		Me.aff_wkn1.Location = New System.Drawing.Point(450, 380)
		Me.aff_wkn1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_wkn1.MaxLength = 0
		Me.aff_wkn1.Name = "aff_wkn1"
		Me.aff_wkn1.ReadOnly = True
		Me.aff_wkn1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkn1.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkn1.TabIndex = 10
		'
		'RbtDentureHelical
		'
		Me.RbtDentureHelical.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RbtDentureHelical.Checked = True
		Me.RbtDentureHelical.Location = New System.Drawing.Point(1349, 40)
		Me.RbtDentureHelical.Margin = New System.Windows.Forms.Padding(2)
		Me.RbtDentureHelical.Name = "RbtDentureHelical"
		Me.RbtDentureHelical.Size = New System.Drawing.Size(200, 30)
		Me.RbtDentureHelical.TabIndex = 227
		Me.RbtDentureHelical.TabStop = True
		Me.RbtDentureHelical.Text = "3171 engrenage hélicoidal"
		Me.RbtDentureHelical.UseVisualStyleBackColor = True
		'
		'affichage_texte1_3252
		'
		Me.affichage_texte1_3252.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3252.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3252.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3252.Location = New System.Drawing.Point(380, 630)
		Me.affichage_texte1_3252.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3252.Name = "affichage_texte1_3252"
		Me.affichage_texte1_3252.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3252.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3252.TabIndex = 142
		Me.affichage_texte1_3252.Text = "Csx"
		Me.affichage_texte1_3252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'image_dent1
		'
		Me.image_dent1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.image_dent1.BackColor = System.Drawing.Color.White
		Me.image_dent1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.image_dent1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.image_dent1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.image_dent1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.image_dent1.Location = New System.Drawing.Point(1030, 350)
		Me.image_dent1.Margin = New System.Windows.Forms.Padding(2)
		Me.image_dent1.Name = "image_dent1"
		Me.image_dent1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.image_dent1.Size = New System.Drawing.Size(520, 260)
		Me.image_dent1.TabIndex = 116
		Me.image_dent1.TabStop = True
		'
		'aff_chTete1
		'
		Me.aff_chTete1.BackColor = System.Drawing.Color.White
		Me.aff_chTete1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_chTete1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_chTete1.ForeColor = System.Drawing.Color.Blue
		Me.aff_chTete1.Location = New System.Drawing.Point(560, 420)
		Me.aff_chTete1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_chTete1.Name = "aff_chTete1"
		Me.aff_chTete1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_chTete1.Size = New System.Drawing.Size(100, 25)
		Me.aff_chTete1.TabIndex = 10
		Me.aff_chTete1.Text = "0.1"
		'
		'affichage_texte_3308
		'
		Me.affichage_texte_3308.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3308.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3308.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3308.ForeColor = System.Drawing.Color.Black
		Me.affichage_texte_3308.Location = New System.Drawing.Point(1019, 10)
		Me.affichage_texte_3308.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3308.Name = "affichage_texte_3308"
		Me.affichage_texte_3308.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3308.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3308.TabIndex = 117
		Me.affichage_texte_3308.Text = "3308 Matière:"
		Me.affichage_texte_3308.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'aff_matiere1
		'
		Me.aff_matiere1.AcceptsReturn = True
		Me.aff_matiere1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_matiere1.BackColor = System.Drawing.Color.White
		Me.aff_matiere1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_matiere1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_matiere1.ForeColor = System.Drawing.Color.Blue
		Me.aff_matiere1.HideSelection = False
		Me.aff_matiere1.Location = New System.Drawing.Point(1379, 10)
		Me.aff_matiere1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_matiere1.MaxLength = 0
		Me.aff_matiere1.Name = "aff_matiere1"
		Me.aff_matiere1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_matiere1.Size = New System.Drawing.Size(170, 22)
		Me.aff_matiere1.TabIndex = 0
		'
		'affichage_texte_3252
		'
		Me.affichage_texte_3252.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3252.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3252.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3252.Location = New System.Drawing.Point(20, 630)
		Me.affichage_texte_3252.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3252.Name = "affichage_texte_3252"
		Me.affichage_texte_3252.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3252.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3252.TabIndex = 130
		Me.affichage_texte_3252.Text = "3252 Coef. de répartition épaisseur des filets"
		Me.affichage_texte_3252.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte2_3008
		'
		Me.affichage_texte2_3008.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte2_3008.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3008.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.affichage_texte2_3008.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3008.Location = New System.Drawing.Point(1410, 190)
		Me.affichage_texte2_3008.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_3008.Name = "affichage_texte2_3008"
		Me.affichage_texte2_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3008.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte2_3008.TabIndex = 5
		Me.affichage_texte2_3008.Text = "t"
		Me.affichage_texte2_3008.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'affichage_texte_4400
		'
		Me.affichage_texte_4400.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4400.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4400.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4400.Location = New System.Drawing.Point(0, 0)
		Me.affichage_texte_4400.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4400.Name = "affichage_texte_4400"
		Me.affichage_texte_4400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4400.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4400.TabIndex = 202
		Me.affichage_texte_4400.Text = "4400 1/2 angle au sommet du cône primitif"
		Me.affichage_texte_4400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3004
		'
		Me.affichage_texte_3004.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3004.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3004.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3004.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3004.Location = New System.Drawing.Point(1020, 160)
		Me.affichage_texte_3004.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3004.Name = "affichage_texte_3004"
		Me.affichage_texte_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3004.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3004.TabIndex = 155
		Me.affichage_texte_3004.Tag = ""
		Me.affichage_texte_3004.Text = "3004 Module apparent"
		Me.affichage_texte_3004.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_4440
		'
		Me.affichage_texte1_4440.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4440.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4440.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_4440.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4440.Location = New System.Drawing.Point(360, 120)
		Me.affichage_texte1_4440.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4440.Name = "affichage_texte1_4440"
		Me.affichage_texte1_4440.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4440.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte1_4440.TabIndex = 224
		Me.affichage_texte1_4440.Text = "d"
		Me.affichage_texte1_4440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3008
		'
		Me.affichage_texte1_3008.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3008.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3008.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3008.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_3008.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3008.Location = New System.Drawing.Point(1380, 190)
		Me.affichage_texte1_3008.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3008.Name = "affichage_texte1_3008"
		Me.affichage_texte1_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3008.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte1_3008.TabIndex = 159
		Me.affichage_texte1_3008.Text = "a"
		Me.affichage_texte1_3008.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_2278
		'
		Me.affichage_texte_2278.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_2278.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_2278.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_2278.Location = New System.Drawing.Point(10, 420)
		Me.affichage_texte_2278.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_2278.Name = "affichage_texte_2278"
		Me.affichage_texte_2278.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_2278.Size = New System.Drawing.Size(290, 20)
		Me.affichage_texte_2278.TabIndex = 191
		Me.affichage_texte_2278.Text = "2278 forme en tete de dent"
		Me.affichage_texte_2278.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_wkt1
		'
		Me.aff_wkt1.AcceptsReturn = True
		Me.aff_wkt1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_wkt1.BackColor = System.Drawing.Color.White
		Me.aff_wkt1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_wkt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_wkt1.ForeColor = System.Drawing.Color.Black
		Me.aff_wkt1.Location = New System.Drawing.Point(1450, 250)
		Me.aff_wkt1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_wkt1.MaxLength = 0
		Me.aff_wkt1.Name = "aff_wkt1"
		Me.aff_wkt1.ReadOnly = True
		Me.aff_wkt1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkt1.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkt1.TabIndex = 11
		Me.aff_wkt1.TabStop = False
		'
		'aff_k1
		'
		Me.aff_k1.AcceptsReturn = True
		Me.aff_k1.BackColor = System.Drawing.Color.White
		Me.aff_k1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_k1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_k1.ForeColor = System.Drawing.Color.Black
		Me.aff_k1.Location = New System.Drawing.Point(450, 350)
		Me.aff_k1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_k1.MaxLength = 0
		Me.aff_k1.Name = "aff_k1"
		Me.aff_k1.ReadOnly = True
		Me.aff_k1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_k1.Size = New System.Drawing.Size(100, 23)
		Me.aff_k1.TabIndex = 9
		Me.aff_k1.TabStop = False
		'
		'aff_Px
		'
		Me.aff_Px.AcceptsReturn = True
		Me.aff_Px.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_Px.BackColor = System.Drawing.Color.White
		Me.aff_Px.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_Px.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Px.ForeColor = System.Drawing.Color.Black
		Me.aff_Px.Location = New System.Drawing.Point(1450, 310)
		Me.aff_Px.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_Px.MaxLength = 0
		Me.aff_Px.Name = "aff_Px"
		Me.aff_Px.ReadOnly = True
		Me.aff_Px.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Px.Size = New System.Drawing.Size(100, 23)
		Me.aff_Px.TabIndex = 189
		Me.aff_Px.TabStop = False
		'
		'affichage_texte_3250
		'
		Me.affichage_texte_3250.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3250.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3250.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3250.Location = New System.Drawing.Point(20, 660)
		Me.affichage_texte_3250.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3250.Name = "affichage_texte_3250"
		Me.affichage_texte_3250.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3250.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3250.TabIndex = 161
		Me.affichage_texte_3250.Tag = ""
		Me.affichage_texte_3250.Text = "3250 Nombre de filets"
		Me.affichage_texte_3250.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_beta
		'
		Me.aff_beta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_beta.BackColor = System.Drawing.Color.White
		Me.aff_beta.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_beta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_beta.ForeColor = System.Drawing.Color.Blue
		Me.aff_beta.Location = New System.Drawing.Point(1450, 90)
		Me.aff_beta.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_beta.Name = "aff_beta"
		Me.aff_beta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_beta.Size = New System.Drawing.Size(100, 25)
		Me.aff_beta.TabIndex = 1
		Me.aff_beta.Text = "0"
		'
		'affichage_texte2_4430
		'
		Me.affichage_texte2_4430.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_4430.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_4430.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.affichage_texte2_4430.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_4430.Location = New System.Drawing.Point(390, 90)
		Me.affichage_texte2_4430.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_4430.Name = "affichage_texte2_4430"
		Me.affichage_texte2_4430.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_4430.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte2_4430.TabIndex = 223
		Me.affichage_texte2_4430.Text = "a1"
		Me.affichage_texte2_4430.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'aff_st1
		'
		Me.aff_st1.AcceptsReturn = True
		Me.aff_st1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_st1.BackColor = System.Drawing.Color.White
		Me.aff_st1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_st1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_st1.ForeColor = System.Drawing.Color.Black
		Me.aff_st1.Location = New System.Drawing.Point(1450, 220)
		Me.aff_st1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_st1.MaxLength = 0
		Me.aff_st1.Name = "aff_st1"
		Me.aff_st1.ReadOnly = True
		Me.aff_st1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_st1.Size = New System.Drawing.Size(100, 23)
		Me.aff_st1.TabIndex = 8
		Me.aff_st1.TabStop = False
		'
		'aff_teta_a1
		'
		Me.aff_teta_a1.AcceptsReturn = True
		Me.aff_teta_a1.BackColor = System.Drawing.Color.White
		Me.aff_teta_a1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_teta_a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_teta_a1.ForeColor = System.Drawing.Color.Black
		Me.aff_teta_a1.Location = New System.Drawing.Point(430, 30)
		Me.aff_teta_a1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_teta_a1.MaxLength = 0
		Me.aff_teta_a1.Name = "aff_teta_a1"
		Me.aff_teta_a1.ReadOnly = True
		Me.aff_teta_a1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_teta_a1.Size = New System.Drawing.Size(100, 23)
		Me.aff_teta_a1.TabIndex = 211
		Me.aff_teta_a1.TabStop = False
		'
		'affichage_texte1_3256
		'
		Me.affichage_texte1_3256.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3256.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3256.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3256.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3256.Location = New System.Drawing.Point(1380, 310)
		Me.affichage_texte1_3256.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3256.Name = "affichage_texte1_3256"
		Me.affichage_texte1_3256.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3256.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3256.TabIndex = 167
		Me.affichage_texte1_3256.Text = "Px"
		Me.affichage_texte1_3256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_mn
		'
		Me.aff_mn.BackColor = System.Drawing.Color.White
		Me.aff_mn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_mn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_mn.ForeColor = System.Drawing.Color.Blue
		Me.aff_mn.Location = New System.Drawing.Point(450, 90)
		Me.aff_mn.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_mn.Name = "aff_mn"
		Me.aff_mn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_mn.Size = New System.Drawing.Size(100, 25)
		Me.aff_mn.TabIndex = 1
		Me.aff_mn.Text = "1"
		'
		'affichage_texte_3256
		'
		Me.affichage_texte_3256.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3256.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3256.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3256.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3256.Location = New System.Drawing.Point(1020, 310)
		Me.affichage_texte_3256.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3256.Name = "affichage_texte_3256"
		Me.affichage_texte_3256.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3256.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3256.TabIndex = 175
		Me.affichage_texte_3256.Text = "3256 Pas axial"
		Me.affichage_texte_3256.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_4430
		'
		Me.affichage_texte1_4430.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4430.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4430.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_4430.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4430.Location = New System.Drawing.Point(360, 90)
		Me.affichage_texte1_4430.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4430.Name = "affichage_texte1_4430"
		Me.affichage_texte1_4430.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4430.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte1_4430.TabIndex = 222
		Me.affichage_texte1_4430.Text = "d"
		Me.affichage_texte1_4430.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3010
		'
		Me.affichage_texte1_3010.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3010.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3010.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3010.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_3010.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3010.Location = New System.Drawing.Point(1380, 90)
		Me.affichage_texte1_3010.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3010.Name = "affichage_texte1_3010"
		Me.affichage_texte1_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3010.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3010.TabIndex = 140
		Me.affichage_texte1_3010.Text = "b"
		Me.affichage_texte1_3010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_sn1
		'
		Me.aff_sn1.AcceptsReturn = True
		Me.aff_sn1.BackColor = System.Drawing.Color.White
		Me.aff_sn1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sn1.ForeColor = System.Drawing.Color.Blue
		Me.aff_sn1.Location = New System.Drawing.Point(450, 320)
		Me.aff_sn1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_sn1.MaxLength = 0
		Me.aff_sn1.Name = "aff_sn1"
		Me.aff_sn1.ReadOnly = True
		Me.aff_sn1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sn1.Size = New System.Drawing.Size(100, 23)
		Me.aff_sn1.TabIndex = 8
		'
		'aff_mt
		'
		Me.aff_mt.AcceptsReturn = True
		Me.aff_mt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_mt.BackColor = System.Drawing.Color.White
		Me.aff_mt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_mt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_mt.ForeColor = System.Drawing.Color.Black
		Me.aff_mt.Location = New System.Drawing.Point(1450, 160)
		Me.aff_mt.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_mt.MaxLength = 0
		Me.aff_mt.Name = "aff_mt"
		Me.aff_mt.ReadOnly = True
		Me.aff_mt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_mt.Size = New System.Drawing.Size(100, 23)
		Me.aff_mt.TabIndex = 3
		Me.aff_mt.TabStop = False
		'
		'aff_An
		'
		Me.aff_An.BackColor = System.Drawing.Color.White
		Me.aff_An.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_An.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_An.ForeColor = System.Drawing.Color.Blue
		Me.aff_An.Location = New System.Drawing.Point(450, 120)
		Me.aff_An.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_An.Name = "aff_An"
		Me.aff_An.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_An.Size = New System.Drawing.Size(100, 25)
		Me.aff_An.TabIndex = 2
		Me.aff_An.Text = "20"
		'
		'aff_pz1
		'
		Me.aff_pz1.AcceptsReturn = True
		Me.aff_pz1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_pz1.BackColor = System.Drawing.Color.White
		Me.aff_pz1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_pz1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_pz1.ForeColor = System.Drawing.Color.Black
		Me.aff_pz1.Location = New System.Drawing.Point(1450, 280)
		Me.aff_pz1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_pz1.MaxLength = 0
		Me.aff_pz1.Name = "aff_pz1"
		Me.aff_pz1.ReadOnly = True
		Me.aff_pz1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_pz1.Size = New System.Drawing.Size(100, 23)
		Me.aff_pz1.TabIndex = 7
		Me.aff_pz1.TabStop = False
		'
		'affichage_texte_4430
		'
		Me.affichage_texte_4430.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4430.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4430.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4430.Location = New System.Drawing.Point(0, 90)
		Me.affichage_texte_4430.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4430.Name = "affichage_texte_4430"
		Me.affichage_texte_4430.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4430.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4430.TabIndex = 214
		Me.affichage_texte_4430.Text = "4430 1/2 angle de tête"
		Me.affichage_texte_4430.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_At
		'
		Me.aff_At.AcceptsReturn = True
		Me.aff_At.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_At.BackColor = System.Drawing.Color.White
		Me.aff_At.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_At.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_At.ForeColor = System.Drawing.Color.Black
		Me.aff_At.Location = New System.Drawing.Point(1450, 190)
		Me.aff_At.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_At.MaxLength = 0
		Me.aff_At.Name = "aff_At"
		Me.aff_At.ReadOnly = True
		Me.aff_At.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_At.Size = New System.Drawing.Size(100, 23)
		Me.aff_At.TabIndex = 4
		Me.aff_At.TabStop = False
		'
		'aff_formeTete1
		'
		Me.aff_formeTete1.BackColor = System.Drawing.Color.White
		Me.aff_formeTete1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_formeTete1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.aff_formeTete1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_formeTete1.ForeColor = System.Drawing.Color.Blue
		Me.aff_formeTete1.Location = New System.Drawing.Point(310, 420)
		Me.aff_formeTete1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_formeTete1.Name = "aff_formeTete1"
		Me.aff_formeTete1.Size = New System.Drawing.Size(130, 24)
		Me.aff_formeTete1.TabIndex = 23
		'
		'affichage_texte1_3022
		'
		Me.affichage_texte1_3022.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3022.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3022.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3022.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3022.Location = New System.Drawing.Point(1380, 250)
		Me.affichage_texte1_3022.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3022.Name = "affichage_texte1_3022"
		Me.affichage_texte1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3022.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3022.TabIndex = 146
		Me.affichage_texte1_3022.Text = "Wkt1"
		Me.affichage_texte1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_x1
		'
		Me.aff_x1.AcceptsReturn = True
		Me.aff_x1.BackColor = System.Drawing.Color.White
		Me.aff_x1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_x1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_x1.ForeColor = System.Drawing.Color.Blue
		Me.aff_x1.Location = New System.Drawing.Point(450, 290)
		Me.aff_x1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_x1.MaxLength = 0
		Me.aff_x1.Name = "aff_x1"
		Me.aff_x1.ReadOnly = True
		Me.aff_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_x1.Size = New System.Drawing.Size(100, 23)
		Me.aff_x1.TabIndex = 7
		Me.aff_x1.Text = "0"
		'
		'aff_sens1
		'
		Me.aff_sens1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.aff_sens1.BackColor = System.Drawing.Color.White
		Me.aff_sens1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sens1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sens1.ForeColor = System.Drawing.Color.Blue
		Me.aff_sens1.Location = New System.Drawing.Point(1450, 120)
		Me.aff_sens1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_sens1.Name = "aff_sens1"
		Me.aff_sens1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sens1.Size = New System.Drawing.Size(100, 24)
		Me.aff_sens1.TabIndex = 2
		'
		'aff_delta_a1
		'
		Me.aff_delta_a1.AcceptsReturn = True
		Me.aff_delta_a1.BackColor = System.Drawing.Color.White
		Me.aff_delta_a1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_delta_a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_delta_a1.ForeColor = System.Drawing.Color.Black
		Me.aff_delta_a1.Location = New System.Drawing.Point(430, 90)
		Me.aff_delta_a1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_delta_a1.MaxLength = 0
		Me.aff_delta_a1.Name = "aff_delta_a1"
		Me.aff_delta_a1.ReadOnly = True
		Me.aff_delta_a1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_delta_a1.Size = New System.Drawing.Size(100, 23)
		Me.aff_delta_a1.TabIndex = 215
		Me.aff_delta_a1.TabStop = False
		'
		'affichage_texte_3040
		'
		Me.affichage_texte_3040.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3040.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3040.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3040.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3040.Location = New System.Drawing.Point(1020, 280)
		Me.affichage_texte_3040.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3040.Name = "affichage_texte_3040"
		Me.affichage_texte_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3040.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3040.TabIndex = 183
		Me.affichage_texte_3040.Text = "3040 Pas de l'hélice"
		Me.affichage_texte_3040.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_db1
		'
		Me.aff_db1.AcceptsReturn = True
		Me.aff_db1.BackColor = System.Drawing.Color.White
		Me.aff_db1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_db1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_db1.ForeColor = System.Drawing.Color.Black
		Me.aff_db1.Location = New System.Drawing.Point(450, 560)
		Me.aff_db1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_db1.MaxLength = 0
		Me.aff_db1.Name = "aff_db1"
		Me.aff_db1.ReadOnly = True
		Me.aff_db1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_db1.Size = New System.Drawing.Size(100, 23)
		Me.aff_db1.TabIndex = 15
		Me.aff_db1.TabStop = False
		'
		'affichage_texte1_3040
		'
		Me.affichage_texte1_3040.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3040.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3040.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3040.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3040.Location = New System.Drawing.Point(1380, 280)
		Me.affichage_texte1_3040.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3040.Name = "affichage_texte1_3040"
		Me.affichage_texte1_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3040.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3040.TabIndex = 168
		Me.affichage_texte1_3040.Text = "Pz1"
		Me.affichage_texte1_3040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte_4440
		'
		Me.affichage_texte_4440.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4440.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4440.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4440.Location = New System.Drawing.Point(0, 120)
		Me.affichage_texte_4440.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4440.Name = "affichage_texte_4440"
		Me.affichage_texte_4440.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4440.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4440.TabIndex = 216
		Me.affichage_texte_4440.Text = "4440 1/2 angle de pied"
		Me.affichage_texte_4440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3016
		'
		Me.affichage_texte1_3016.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3016.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3016.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3016.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3016.Location = New System.Drawing.Point(1380, 220)
		Me.affichage_texte1_3016.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3016.Name = "affichage_texte1_3016"
		Me.affichage_texte1_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3016.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3016.TabIndex = 143
		Me.affichage_texte1_3016.Text = "st1"
		Me.affichage_texte1_3016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_dp1
		'
		Me.aff_dp1.AcceptsReturn = True
		Me.aff_dp1.BackColor = System.Drawing.Color.White
		Me.aff_dp1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_dp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_dp1.ForeColor = System.Drawing.Color.Black
		Me.aff_dp1.Location = New System.Drawing.Point(450, 530)
		Me.aff_dp1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_dp1.MaxLength = 0
		Me.aff_dp1.Name = "aff_dp1"
		Me.aff_dp1.ReadOnly = True
		Me.aff_dp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dp1.Size = New System.Drawing.Size(100, 23)
		Me.aff_dp1.TabIndex = 14
		Me.aff_dp1.TabStop = False
		'
		'affichage_texte_3022
		'
		Me.affichage_texte_3022.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3022.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3022.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3022.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3022.Location = New System.Drawing.Point(1020, 250)
		Me.affichage_texte_3022.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3022.Name = "affichage_texte_3022"
		Me.affichage_texte_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3022.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3022.TabIndex = 127
		Me.affichage_texte_3022.Text = "3022 Cote K dent apparente"
		Me.affichage_texte_3022.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_4410
		'
		Me.affichage_texte_4410.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4410.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4410.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4410.Location = New System.Drawing.Point(0, 30)
		Me.affichage_texte_4410.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4410.Name = "affichage_texte_4410"
		Me.affichage_texte_4410.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4410.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4410.TabIndex = 210
		Me.affichage_texte_4410.Text = "4410 Angle de saillie"
		Me.affichage_texte_4410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3008
		'
		Me.affichage_texte_3008.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3008.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3008.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3008.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3008.Location = New System.Drawing.Point(1020, 190)
		Me.affichage_texte_3008.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3008.Name = "affichage_texte_3008"
		Me.affichage_texte_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3008.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3008.TabIndex = 131
		Me.affichage_texte_3008.Text = "3008 Angle de pression apparent"
		Me.affichage_texte_3008.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3020
		'
		Me.affichage_texte1_3020.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3020.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3020.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3020.Location = New System.Drawing.Point(380, 380)
		Me.affichage_texte1_3020.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3020.Name = "affichage_texte1_3020"
		Me.affichage_texte1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3020.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3020.TabIndex = 145
		Me.affichage_texte1_3020.Text = "Wkn1"
		Me.affichage_texte1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte_3016
		'
		Me.affichage_texte_3016.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3016.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3016.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3016.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3016.Location = New System.Drawing.Point(1020, 220)
		Me.affichage_texte_3016.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3016.Name = "affichage_texte_3016"
		Me.affichage_texte_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3016.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3016.TabIndex = 124
		Me.affichage_texte_3016.Text = "3016 Epaisseur dent apparente"
		Me.affichage_texte_3016.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_delta_f1
		'
		Me.aff_delta_f1.AcceptsReturn = True
		Me.aff_delta_f1.BackColor = System.Drawing.Color.White
		Me.aff_delta_f1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_delta_f1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_delta_f1.ForeColor = System.Drawing.Color.Black
		Me.aff_delta_f1.Location = New System.Drawing.Point(430, 120)
		Me.aff_delta_f1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_delta_f1.MaxLength = 0
		Me.aff_delta_f1.Name = "aff_delta_f1"
		Me.aff_delta_f1.ReadOnly = True
		Me.aff_delta_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_delta_f1.Size = New System.Drawing.Size(100, 23)
		Me.aff_delta_f1.TabIndex = 217
		Me.aff_delta_f1.TabStop = False
		'
		'affichage_texte1_3042
		'
		Me.affichage_texte1_3042.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3042.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3042.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3042.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3042.Location = New System.Drawing.Point(1380, 120)
		Me.affichage_texte1_3042.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3042.Name = "affichage_texte1_3042"
		Me.affichage_texte1_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3042.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3042.TabIndex = 160
		Me.affichage_texte1_3042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_hf1
		'
		Me.aff_hf1.AcceptsReturn = True
		Me.aff_hf1.BackColor = System.Drawing.Color.White
		Me.aff_hf1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_hf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_hf1.ForeColor = System.Drawing.Color.Blue
		Me.aff_hf1.Location = New System.Drawing.Point(450, 250)
		Me.aff_hf1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_hf1.MaxLength = 0
		Me.aff_hf1.Name = "aff_hf1"
		Me.aff_hf1.ReadOnly = True
		Me.aff_hf1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_hf1.Size = New System.Drawing.Size(100, 23)
		Me.aff_hf1.TabIndex = 6
		'
		'affichage_texte_3010
		'
		Me.affichage_texte_3010.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3010.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3010.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3010.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3010.Location = New System.Drawing.Point(1020, 90)
		Me.affichage_texte_3010.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3010.Name = "affichage_texte_3010"
		Me.affichage_texte_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3010.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3010.TabIndex = 130
		Me.affichage_texte_3010.Text = "3010 Angle d'hélice"
		Me.affichage_texte_3010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_sta1
		'
		Me.aff_sta1.AcceptsReturn = True
		Me.aff_sta1.BackColor = System.Drawing.Color.White
		Me.aff_sta1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sta1.ForeColor = System.Drawing.Color.Black
		Me.aff_sta1.Location = New System.Drawing.Point(450, 590)
		Me.aff_sta1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_sta1.MaxLength = 0
		Me.aff_sta1.Name = "aff_sta1"
		Me.aff_sta1.ReadOnly = True
		Me.aff_sta1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sta1.Size = New System.Drawing.Size(100, 23)
		Me.aff_sta1.TabIndex = 1
		Me.aff_sta1.TabStop = False
		'
		'affichage_texte1_3004
		'
		Me.affichage_texte1_3004.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte1_3004.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3004.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3004.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3004.Location = New System.Drawing.Point(1380, 160)
		Me.affichage_texte1_3004.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3004.Name = "affichage_texte1_3004"
		Me.affichage_texte1_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3004.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3004.TabIndex = 137
		Me.affichage_texte1_3004.Text = "mt"
		Me.affichage_texte1_3004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_ha1
		'
		Me.aff_ha1.AcceptsReturn = True
		Me.aff_ha1.BackColor = System.Drawing.Color.White
		Me.aff_ha1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_ha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_ha1.ForeColor = System.Drawing.Color.Blue
		Me.aff_ha1.Location = New System.Drawing.Point(450, 220)
		Me.aff_ha1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_ha1.MaxLength = 0
		Me.aff_ha1.Name = "aff_ha1"
		Me.aff_ha1.ReadOnly = True
		Me.aff_ha1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_ha1.Size = New System.Drawing.Size(100, 23)
		Me.aff_ha1.TabIndex = 5
		'
		'affichage_texte_3042
		'
		Me.affichage_texte_3042.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.affichage_texte_3042.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3042.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3042.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3042.Location = New System.Drawing.Point(1020, 120)
		Me.affichage_texte_3042.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3042.Name = "affichage_texte_3042"
		Me.affichage_texte_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3042.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3042.TabIndex = 177
		Me.affichage_texte_3042.Text = "3042 Sens d'hélice"
		Me.affichage_texte_3042.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3018
		'
		Me.affichage_texte_3018.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3018.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3018.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3018.Location = New System.Drawing.Point(20, 350)
		Me.affichage_texte_3018.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3018.Name = "affichage_texte_3018"
		Me.affichage_texte_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3018.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3018.TabIndex = 125
		Me.affichage_texte_3018.Text = "3018 Nombre de dents de controle"
		Me.affichage_texte_3018.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_4420
		'
		Me.affichage_texte_4420.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_4420.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_4420.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_4420.Location = New System.Drawing.Point(0, 60)
		Me.affichage_texte_4420.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_4420.Name = "affichage_texte_4420"
		Me.affichage_texte_4420.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_4420.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_4420.TabIndex = 212
		Me.affichage_texte_4420.Text = "4420 Angle de creux"
		Me.affichage_texte_4420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3018
		'
		Me.affichage_texte1_3018.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3018.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3018.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3018.Location = New System.Drawing.Point(380, 350)
		Me.affichage_texte1_3018.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3018.Name = "affichage_texte1_3018"
		Me.affichage_texte1_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3018.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3018.TabIndex = 144
		Me.affichage_texte1_3018.Text = "k1"
		Me.affichage_texte1_3018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_3006
		'
		Me.affichage_texte1_3006.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3006.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3006.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_3006.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3006.Location = New System.Drawing.Point(380, 120)
		Me.affichage_texte1_3006.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3006.Name = "affichage_texte1_3006"
		Me.affichage_texte1_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3006.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte1_3006.TabIndex = 138
		Me.affichage_texte1_3006.Text = "a"
		Me.affichage_texte1_3006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3020
		'
		Me.affichage_texte_3020.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3020.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3020.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3020.Location = New System.Drawing.Point(20, 380)
		Me.affichage_texte_3020.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3020.Name = "affichage_texte_3020"
		Me.affichage_texte_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3020.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3020.TabIndex = 126
		Me.affichage_texte_3020.Text = "3020 Cote K dent réelle"
		Me.affichage_texte_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_b1
		'
		Me.aff_b1.AcceptsReturn = True
		Me.aff_b1.BackColor = System.Drawing.Color.White
		Me.aff_b1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_b1.ForeColor = System.Drawing.Color.Blue
		Me.aff_b1.Location = New System.Drawing.Point(450, 490)
		Me.aff_b1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_b1.MaxLength = 0
		Me.aff_b1.Name = "aff_b1"
		Me.aff_b1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_b1.Size = New System.Drawing.Size(100, 23)
		Me.aff_b1.TabIndex = 13
		Me.aff_b1.Text = "10"
		Me.aff_b1.WordWrap = False
		'
		'affichage_texte_3014
		'
		Me.affichage_texte_3014.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3014.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3014.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3014.Location = New System.Drawing.Point(20, 320)
		Me.affichage_texte_3014.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3014.Name = "affichage_texte_3014"
		Me.affichage_texte_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3014.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3014.TabIndex = 128
		Me.affichage_texte_3014.Text = "3014 Epaisseur de dent réelle au primitif"
		Me.affichage_texte_3014.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_teta_f1
		'
		Me.aff_teta_f1.AcceptsReturn = True
		Me.aff_teta_f1.BackColor = System.Drawing.Color.White
		Me.aff_teta_f1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_teta_f1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_teta_f1.ForeColor = System.Drawing.Color.Black
		Me.aff_teta_f1.Location = New System.Drawing.Point(430, 60)
		Me.aff_teta_f1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_teta_f1.MaxLength = 0
		Me.aff_teta_f1.Name = "aff_teta_f1"
		Me.aff_teta_f1.ReadOnly = True
		Me.aff_teta_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_teta_f1.Size = New System.Drawing.Size(100, 23)
		Me.aff_teta_f1.TabIndex = 213
		Me.aff_teta_f1.TabStop = False
		'
		'affichage_texte_3012
		'
		Me.affichage_texte_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3012.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3012.Location = New System.Drawing.Point(20, 290)
		Me.affichage_texte_3012.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3012.Name = "affichage_texte_3012"
		Me.affichage_texte_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3012.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3012.TabIndex = 129
		Me.affichage_texte_3012.Text = "3012 Coefficient de déport"
		Me.affichage_texte_3012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_rf1
		'
		Me.aff_rf1.BackColor = System.Drawing.Color.White
		Me.aff_rf1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_rf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_rf1.ForeColor = System.Drawing.Color.Blue
		Me.aff_rf1.Location = New System.Drawing.Point(450, 450)
		Me.aff_rf1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_rf1.Name = "aff_rf1"
		Me.aff_rf1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_rf1.Size = New System.Drawing.Size(100, 25)
		Me.aff_rf1.TabIndex = 12
		Me.aff_rf1.Text = "0.3"
		'
		'affichage_texte1_3012
		'
		Me.affichage_texte1_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3012.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3012.Location = New System.Drawing.Point(380, 290)
		Me.affichage_texte1_3012.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3012.Name = "affichage_texte1_3012"
		Me.affichage_texte1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3012.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3012.TabIndex = 141
		Me.affichage_texte1_3012.Text = "x1"
		Me.affichage_texte1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'aff_df1
		'
		Me.aff_df1.AcceptsReturn = True
		Me.aff_df1.BackColor = System.Drawing.Color.White
		Me.aff_df1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_df1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_df1.ForeColor = System.Drawing.Color.Blue
		Me.aff_df1.Location = New System.Drawing.Point(450, 190)
		Me.aff_df1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_df1.MaxLength = 0
		Me.aff_df1.Name = "aff_df1"
		Me.aff_df1.ReadOnly = True
		Me.aff_df1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_df1.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_df1.Size = New System.Drawing.Size(100, 23)
		Me.aff_df1.TabIndex = 4
		Me.aff_df1.WordWrap = False
		'
		'affichage_texte1_3014
		'
		Me.affichage_texte1_3014.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3014.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3014.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3014.Location = New System.Drawing.Point(380, 320)
		Me.affichage_texte1_3014.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3014.Name = "affichage_texte1_3014"
		Me.affichage_texte1_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3014.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3014.TabIndex = 142
		Me.affichage_texte1_3014.Text = "sn1"
		Me.affichage_texte1_3014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte_3048
		'
		Me.affichage_texte_3048.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3048.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3048.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3048.Location = New System.Drawing.Point(20, 490)
		Me.affichage_texte_3048.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3048.Name = "affichage_texte_3048"
		Me.affichage_texte_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3048.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3048.TabIndex = 172
		Me.affichage_texte_3048.Text = "3048 Largeur de dent"
		Me.affichage_texte_3048.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_da1
		'
		Me.aff_da1.AcceptsReturn = True
		Me.aff_da1.BackColor = System.Drawing.Color.White
		Me.aff_da1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_da1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_da1.ForeColor = System.Drawing.Color.Blue
		Me.aff_da1.Location = New System.Drawing.Point(450, 160)
		Me.aff_da1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_da1.MaxLength = 0
		Me.aff_da1.Name = "aff_da1"
		Me.aff_da1.ReadOnly = True
		Me.aff_da1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_da1.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_da1.Size = New System.Drawing.Size(100, 23)
		Me.aff_da1.TabIndex = 3
		Me.aff_da1.WordWrap = False
		'
		'affichage_texte2_4420
		'
		Me.affichage_texte2_4420.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_4420.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_4420.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.affichage_texte2_4420.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_4420.Location = New System.Drawing.Point(390, 60)
		Me.affichage_texte2_4420.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_4420.Name = "affichage_texte2_4420"
		Me.affichage_texte2_4420.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_4420.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte2_4420.TabIndex = 221
		Me.affichage_texte2_4420.Text = "f1"
		Me.affichage_texte2_4420.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'aff_ra1
		'
		Me.aff_ra1.BackColor = System.Drawing.Color.White
		Me.aff_ra1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_ra1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_ra1.ForeColor = System.Drawing.Color.Blue
		Me.aff_ra1.Location = New System.Drawing.Point(450, 420)
		Me.aff_ra1.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_ra1.Name = "aff_ra1"
		Me.aff_ra1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_ra1.Size = New System.Drawing.Size(100, 25)
		Me.aff_ra1.TabIndex = 11
		Me.aff_ra1.Text = "0.1"
		'
		'affichage_texte1_3048
		'
		Me.affichage_texte1_3048.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3048.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3048.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3048.Location = New System.Drawing.Point(380, 490)
		Me.affichage_texte1_3048.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3048.Name = "affichage_texte1_3048"
		Me.affichage_texte1_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3048.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3048.TabIndex = 171
		Me.affichage_texte1_3048.Text = "b1"
		Me.affichage_texte1_3048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_3002
		'
		Me.affichage_texte1_3002.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3002.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3002.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3002.Location = New System.Drawing.Point(380, 90)
		Me.affichage_texte1_3002.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3002.Name = "affichage_texte1_3002"
		Me.affichage_texte1_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3002.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3002.TabIndex = 136
		Me.affichage_texte1_3002.Text = "mn"
		Me.affichage_texte1_3002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_3038
		'
		Me.affichage_texte1_3038.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3038.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3038.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3038.Location = New System.Drawing.Point(380, 590)
		Me.affichage_texte1_3038.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3038.Name = "affichage_texte1_3038"
		Me.affichage_texte1_3038.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3038.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3038.TabIndex = 167
		Me.affichage_texte1_3038.Text = "sat1"
		Me.affichage_texte1_3038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_4420
		'
		Me.affichage_texte1_4420.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4420.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4420.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_4420.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4420.Location = New System.Drawing.Point(360, 60)
		Me.affichage_texte1_4420.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4420.Name = "affichage_texte1_4420"
		Me.affichage_texte1_4420.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4420.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte1_4420.TabIndex = 220
		Me.affichage_texte1_4420.Text = "q"
		Me.affichage_texte1_4420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3000
		'
		Me.affichage_texte1_3000.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3000.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3000.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3000.Location = New System.Drawing.Point(380, 60)
		Me.affichage_texte1_3000.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3000.Name = "affichage_texte1_3000"
		Me.affichage_texte1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3000.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3000.TabIndex = 135
		Me.affichage_texte1_3000.Text = "Z1"
		Me.affichage_texte1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte_3038
		'
		Me.affichage_texte_3038.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3038.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3038.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3038.Location = New System.Drawing.Point(20, 590)
		Me.affichage_texte_3038.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3038.Name = "affichage_texte_3038"
		Me.affichage_texte_3038.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3038.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3038.TabIndex = 182
		Me.affichage_texte_3038.Text = "3038 Epaisseur au sommet de dent"
		Me.affichage_texte_3038.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte2_4410
		'
		Me.affichage_texte2_4410.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_4410.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_4410.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.affichage_texte2_4410.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_4410.Location = New System.Drawing.Point(390, 30)
		Me.affichage_texte2_4410.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte2_4410.Name = "affichage_texte2_4410"
		Me.affichage_texte2_4410.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_4410.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte2_4410.TabIndex = 219
		Me.affichage_texte2_4410.Text = "a1"
		Me.affichage_texte2_4410.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'affichage_texte1_3032
		'
		Me.affichage_texte1_3032.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3032.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3032.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3032.Location = New System.Drawing.Point(380, 250)
		Me.affichage_texte1_3032.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3032.Name = "affichage_texte1_3032"
		Me.affichage_texte1_3032.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3032.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3032.TabIndex = 164
		Me.affichage_texte1_3032.Text = "hf1"
		Me.affichage_texte1_3032.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte_3036
		'
		Me.affichage_texte_3036.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3036.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3036.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3036.Location = New System.Drawing.Point(20, 560)
		Me.affichage_texte_3036.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3036.Name = "affichage_texte_3036"
		Me.affichage_texte_3036.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3036.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3036.TabIndex = 174
		Me.affichage_texte_3036.Text = "3036 Diamètre de base"
		Me.affichage_texte_3036.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3006
		'
		Me.affichage_texte_3006.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3006.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3006.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3006.Location = New System.Drawing.Point(20, 120)
		Me.affichage_texte_3006.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3006.Name = "affichage_texte_3006"
		Me.affichage_texte_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3006.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3006.TabIndex = 132
		Me.affichage_texte_3006.Tag = ""
		Me.affichage_texte_3006.Text = "3006 Angle de pression réel"
		Me.affichage_texte_3006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_4410
		'
		Me.affichage_texte1_4410.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_4410.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_4410.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.affichage_texte1_4410.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_4410.Location = New System.Drawing.Point(360, 30)
		Me.affichage_texte1_4410.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_4410.Name = "affichage_texte1_4410"
		Me.affichage_texte1_4410.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_4410.Size = New System.Drawing.Size(30, 20)
		Me.affichage_texte1_4410.TabIndex = 218
		Me.affichage_texte1_4410.Text = "q"
		Me.affichage_texte1_4410.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3034
		'
		Me.affichage_texte_3034.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3034.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3034.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3034.Location = New System.Drawing.Point(20, 530)
		Me.affichage_texte_3034.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3034.Name = "affichage_texte_3034"
		Me.affichage_texte_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3034.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3034.TabIndex = 173
		Me.affichage_texte_3034.Text = "3034 Diamètre primitif"
		Me.affichage_texte_3034.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3030
		'
		Me.affichage_texte1_3030.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3030.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3030.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3030.Location = New System.Drawing.Point(380, 220)
		Me.affichage_texte1_3030.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3030.Name = "affichage_texte1_3030"
		Me.affichage_texte1_3030.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3030.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3030.TabIndex = 163
		Me.affichage_texte1_3030.Text = "ha1"
		Me.affichage_texte1_3030.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_3036
		'
		Me.affichage_texte1_3036.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3036.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3036.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3036.Location = New System.Drawing.Point(380, 560)
		Me.affichage_texte1_3036.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3036.Name = "affichage_texte1_3036"
		Me.affichage_texte1_3036.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3036.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3036.TabIndex = 166
		Me.affichage_texte1_3036.Text = "db1"
		Me.affichage_texte1_3036.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_3034
		'
		Me.affichage_texte1_3034.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3034.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3034.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3034.Location = New System.Drawing.Point(380, 530)
		Me.affichage_texte1_3034.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3034.Name = "affichage_texte1_3034"
		Me.affichage_texte1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3034.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3034.TabIndex = 165
		Me.affichage_texte1_3034.Text = "d1"
		Me.affichage_texte1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte1_3028
		'
		Me.affichage_texte1_3028.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3028.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3028.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3028.Location = New System.Drawing.Point(380, 190)
		Me.affichage_texte1_3028.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3028.Name = "affichage_texte1_3028"
		Me.affichage_texte1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3028.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3028.TabIndex = 162
		Me.affichage_texte1_3028.Text = "df1"
		Me.affichage_texte1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'affichage_texte_3032
		'
		Me.affichage_texte_3032.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3032.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3032.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3032.Location = New System.Drawing.Point(20, 250)
		Me.affichage_texte_3032.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3032.Name = "affichage_texte_3032"
		Me.affichage_texte_3032.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3032.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3032.TabIndex = 180
		Me.affichage_texte_3032.Text = "3032 Coefficient de creux"
		Me.affichage_texte_3032.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3026
		'
		Me.affichage_texte_3026.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3026.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3026.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3026.Location = New System.Drawing.Point(20, 160)
		Me.affichage_texte_3026.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3026.Name = "affichage_texte_3026"
		Me.affichage_texte_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3026.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3026.TabIndex = 176
		Me.affichage_texte_3026.Tag = ""
		Me.affichage_texte_3026.Text = "3026 Diamètre de tete"
		Me.affichage_texte_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3028
		'
		Me.affichage_texte_3028.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3028.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3028.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3028.Location = New System.Drawing.Point(20, 190)
		Me.affichage_texte_3028.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3028.Name = "affichage_texte_3028"
		Me.affichage_texte_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3028.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3028.TabIndex = 175
		Me.affichage_texte_3028.Text = "3028 Diamètre de pied"
		Me.affichage_texte_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3030
		'
		Me.affichage_texte_3030.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3030.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3030.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3030.Location = New System.Drawing.Point(20, 220)
		Me.affichage_texte_3030.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3030.Name = "affichage_texte_3030"
		Me.affichage_texte_3030.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3030.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_3030.TabIndex = 181
		Me.affichage_texte_3030.Text = "3030 Coefficient de saillie"
		Me.affichage_texte_3030.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte1_3026
		'
		Me.affichage_texte1_3026.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3026.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_3026.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3026.Location = New System.Drawing.Point(380, 160)
		Me.affichage_texte1_3026.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte1_3026.Name = "affichage_texte1_3026"
		Me.affichage_texte1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3026.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_3026.TabIndex = 161
		Me.affichage_texte1_3026.Text = "da1"
		Me.affichage_texte1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.aff_element_menant)
		Me.Panel1.Controls.Add(Me.aff_type_ISO53)
		Me.Panel1.Controls.Add(Me.aff_ISO53)
		Me.Panel1.Controls.Add(Me.affichage_texte_1314)
		Me.Panel1.Controls.Add(Me.Panel2)
		Me.Panel1.Controls.Add(Me.image_icone)
		Me.Panel1.Controls.Add(Me.affichage_texte1_4490)
		Me.Panel1.Controls.Add(Me.aff_sn1_vis)
		Me.Panel1.Controls.Add(Me.affichage_texte1_4470)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3026)
		Me.Panel1.Controls.Add(Me.affichage_texte_3030)
		Me.Panel1.Controls.Add(Me.affichage_texte1_4480)
		Me.Panel1.Controls.Add(Me.affichage_texte_3028)
		Me.Panel1.Controls.Add(Me.aff_Z1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3026)
		Me.Panel1.Controls.Add(Me.affichage_texte1_4460)
		Me.Panel1.Controls.Add(Me.affichage_texte_3032)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3028)
		Me.Panel1.Controls.Add(Me.aff_Rav1)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3034)
		Me.Panel1.Controls.Add(Me.affichage_texte_2288)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3036)
		Me.Panel1.Controls.Add(Me.affichage_texte_4490)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3030)
		Me.Panel1.Controls.Add(Me.aff_formePied1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3034)
		Me.Panel1.Controls.Add(Me.aff_Rbv1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3006)
		Me.Panel1.Controls.Add(Me.affichage_texte_4480)
		Me.Panel1.Controls.Add(Me.affichage_texte_3036)
		Me.Panel1.Controls.Add(Me.affichage_texte2_3006)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3032)
		Me.Panel1.Controls.Add(Me.aff_Rpv1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3038)
		Me.Panel1.Controls.Add(Me.affichage_texte_4470)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3000)
		Me.Panel1.Controls.Add(Me.affichage_texte_3002)
		Me.Panel1.Controls.Add(Me.aff_Z1v)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3038)
		Me.Panel1.Controls.Add(Me.affichage_texte_3000)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3002)
		Me.Panel1.Controls.Add(Me.affichage_texte_4460)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3048)
		Me.Panel1.Controls.Add(Me.aff_Csx1)
		Me.Panel1.Controls.Add(Me.aff_ra1)
		Me.Panel1.Controls.Add(Me.RbtDentureDroit)
		Me.Panel1.Controls.Add(Me.aff_wkn1)
		Me.Panel1.Controls.Add(Me.aff_da1)
		Me.Panel1.Controls.Add(Me.RbtDentureHelical)
		Me.Panel1.Controls.Add(Me.affichage_texte_3048)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3252)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3014)
		Me.Panel1.Controls.Add(Me.aff_df1)
		Me.Panel1.Controls.Add(Me.aff_chTete1)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3012)
		Me.Panel1.Controls.Add(Me.affichage_texte_3308)
		Me.Panel1.Controls.Add(Me.aff_rf1)
		Me.Panel1.Controls.Add(Me.aff_matiere1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3012)
		Me.Panel1.Controls.Add(Me.affichage_texte_3252)
		Me.Panel1.Controls.Add(Me.affichage_texte2_3008)
		Me.Panel1.Controls.Add(Me.affichage_texte_3014)
		Me.Panel1.Controls.Add(Me.aff_b1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3004)
		Me.Panel1.Controls.Add(Me.affichage_texte_3020)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3006)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3008)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3018)
		Me.Panel1.Controls.Add(Me.affichage_texte_2278)
		Me.Panel1.Controls.Add(Me.aff_wkt1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3018)
		Me.Panel1.Controls.Add(Me.aff_k1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3042)
		Me.Panel1.Controls.Add(Me.aff_Px)
		Me.Panel1.Controls.Add(Me.aff_ha1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3250)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3004)
		Me.Panel1.Controls.Add(Me.aff_beta)
		Me.Panel1.Controls.Add(Me.aff_sta1)
		Me.Panel1.Controls.Add(Me.affichage_texte_3010)
		Me.Panel1.Controls.Add(Me.aff_st1)
		Me.Panel1.Controls.Add(Me.aff_hf1)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3042)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3256)
		Me.Panel1.Controls.Add(Me.affichage_texte_3016)
		Me.Panel1.Controls.Add(Me.aff_mn)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3020)
		Me.Panel1.Controls.Add(Me.affichage_texte_3256)
		Me.Panel1.Controls.Add(Me.affichage_texte_3008)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3010)
		Me.Panel1.Controls.Add(Me.affichage_texte_3022)
		Me.Panel1.Controls.Add(Me.aff_sn1)
		Me.Panel1.Controls.Add(Me.aff_dp1)
		Me.Panel1.Controls.Add(Me.aff_mt)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3016)
		Me.Panel1.Controls.Add(Me.aff_An)
		Me.Panel1.Controls.Add(Me.aff_pz1)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3040)
		Me.Panel1.Controls.Add(Me.aff_db1)
		Me.Panel1.Controls.Add(Me.aff_At)
		Me.Panel1.Controls.Add(Me.affichage_texte_3040)
		Me.Panel1.Controls.Add(Me.aff_formeTete1)
		Me.Panel1.Controls.Add(Me.affichage_texte1_3022)
		Me.Panel1.Controls.Add(Me.aff_sens1)
		Me.Panel1.Controls.Add(Me.aff_x1)
		Me.Panel1.Controls.Add(Me.image_dent1)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(1579, 850)
		Me.Panel1.TabIndex = 179
		'
		'aff_element_menant
		'
		Me.aff_element_menant.BackColor = System.Drawing.Color.White
		Me.aff_element_menant.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_element_menant.DropDownHeight = 150
		Me.aff_element_menant.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_element_menant.ForeColor = System.Drawing.Color.Blue
		Me.aff_element_menant.IntegralHeight = False
		Me.aff_element_menant.Location = New System.Drawing.Point(10, 80)
		Me.aff_element_menant.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_element_menant.Name = "aff_element_menant"
		Me.aff_element_menant.Size = New System.Drawing.Size(180, 24)
		Me.aff_element_menant.TabIndex = 288
		'
		'aff_type_ISO53
		'
		Me.aff_type_ISO53.BackColor = System.Drawing.Color.White
		Me.aff_type_ISO53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_type_ISO53.ForeColor = System.Drawing.Color.Blue
		Me.aff_type_ISO53.FormattingEnabled = True
		Me.aff_type_ISO53.Items.AddRange(New Object() {"type A", "type B", "type C", "type D"})
		Me.aff_type_ISO53.Location = New System.Drawing.Point(450, 10)
		Me.aff_type_ISO53.Name = "aff_type_ISO53"
		Me.aff_type_ISO53.Size = New System.Drawing.Size(100, 24)
		Me.aff_type_ISO53.TabIndex = 284
		Me.aff_type_ISO53.Text = "type A"
		Me.aff_type_ISO53.Visible = False
		'
		'aff_ISO53
		'
		Me.aff_ISO53.BackColor = System.Drawing.Color.Transparent
		Me.aff_ISO53.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_ISO53.Location = New System.Drawing.Point(100, 10)
		Me.aff_ISO53.Name = "aff_ISO53"
		Me.aff_ISO53.Size = New System.Drawing.Size(330, 25)
		Me.aff_ISO53.TabIndex = 283
		Me.aff_ISO53.Text = "trace de reference suivant ISO 53"
		Me.aff_ISO53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_ISO53.UseVisualStyleBackColor = False
		'
		'affichage_texte_1314
		'
		Me.affichage_texte_1314.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_1314.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_1314.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_1314.Location = New System.Drawing.Point(600, 10)
		Me.affichage_texte_1314.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_1314.Name = "affichage_texte_1314"
		Me.affichage_texte_1314.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_1314.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte_1314.TabIndex = 282
		Me.affichage_texte_1314.Tag = ""
		Me.affichage_texte_1314.Text = "1314 profil vis: ZA"
		Me.affichage_texte_1314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.affichage_texte_4400)
		Me.Panel2.Controls.Add(Me.aff_delta_a1)
		Me.Panel2.Controls.Add(Me.affichage_texte_4430)
		Me.Panel2.Controls.Add(Me.affichage_texte_4440)
		Me.Panel2.Controls.Add(Me.aff_delta_f1)
		Me.Panel2.Controls.Add(Me.affichage_texte_4410)
		Me.Panel2.Controls.Add(Me.affichage_texte1_4430)
		Me.Panel2.Controls.Add(Me.aff_teta_a1)
		Me.Panel2.Controls.Add(Me.affichage_texte2_4430)
		Me.Panel2.Controls.Add(Me.affichage_texte_4420)
		Me.Panel2.Controls.Add(Me.affichage_texte1_4440)
		Me.Panel2.Controls.Add(Me.aff_teta_f1)
		Me.Panel2.Controls.Add(Me.affichage_texte2_4420)
		Me.Panel2.Controls.Add(Me.affichage_texte1_4420)
		Me.Panel2.Controls.Add(Me.aff_delta_1)
		Me.Panel2.Controls.Add(Me.affichage_texte1_4400)
		Me.Panel2.Controls.Add(Me.affichage_texte2_4410)
		Me.Panel2.Controls.Add(Me.affichage_texte2_4440)
		Me.Panel2.Controls.Add(Me.affichage_texte1_4410)
		Me.Panel2.Location = New System.Drawing.Point(20, 700)
		Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(600, 150)
		Me.Panel2.TabIndex = 280
		'
		'choix_dtete
		'
		Me.choix_dtete.BackColor = System.Drawing.Color.Gainsboro
		Me.choix_dtete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.choix_dtete.Controls.Add(Me.aff2_da1)
		Me.choix_dtete.Controls.Add(Me.Option9)
		Me.choix_dtete.Controls.Add(Me.Command7)
		Me.choix_dtete.Controls.Add(Me.Option10)
		Me.choix_dtete.Controls.Add(Me.Command11)
		Me.choix_dtete.Controls.Add(Me.aff2_ha1)
		Me.choix_dtete.Cursor = System.Windows.Forms.Cursors.SizeAll
		Me.choix_dtete.Location = New System.Drawing.Point(10, 1380)
		Me.choix_dtete.Margin = New System.Windows.Forms.Padding(2)
		Me.choix_dtete.Name = "choix_dtete"
		Me.choix_dtete.Size = New System.Drawing.Size(550, 150)
		Me.choix_dtete.TabIndex = 180
		Me.choix_dtete.Visible = False
		'
		'choix_dpied
		'
		Me.choix_dpied.BackColor = System.Drawing.Color.Gainsboro
		Me.choix_dpied.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.choix_dpied.Controls.Add(Me.Option12)
		Me.choix_dpied.Controls.Add(Me.Option11)
		Me.choix_dpied.Controls.Add(Me.aff2_hf1)
		Me.choix_dpied.Controls.Add(Me.Command10)
		Me.choix_dpied.Controls.Add(Me.aff2_df1)
		Me.choix_dpied.Controls.Add(Me.Command6)
		Me.choix_dpied.Cursor = System.Windows.Forms.Cursors.SizeAll
		Me.choix_dpied.Location = New System.Drawing.Point(600, 1380)
		Me.choix_dpied.Margin = New System.Windows.Forms.Padding(2)
		Me.choix_dpied.Name = "choix_dpied"
		Me.choix_dpied.Size = New System.Drawing.Size(550, 150)
		Me.choix_dpied.TabIndex = 181
		Me.choix_dpied.Visible = False
		'
		'choix_deport
		'
		Me.choix_deport.BackColor = System.Drawing.Color.Gainsboro
		Me.choix_deport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.choix_deport.Controls.Add(Me.PictureBox1)
		Me.choix_deport.Controls.Add(Me.Option1)
		Me.choix_deport.Controls.Add(Me.aff_nbkt)
		Me.choix_deport.Controls.Add(Me.affichage_texte2_3018)
		Me.choix_deport.Controls.Add(Me.Frame11)
		Me.choix_deport.Controls.Add(Me.affichage_texte2_3049)
		Me.choix_deport.Controls.Add(Me.Option3)
		Me.choix_deport.Controls.Add(Me.aff_x)
		Me.choix_deport.Controls.Add(Me.Option2)
		Me.choix_deport.Controls.Add(Me.aff_nbkp1)
		Me.choix_deport.Controls.Add(Me.aff_sn)
		Me.choix_deport.Controls.Add(Me.Command9)
		Me.choix_deport.Controls.Add(Me.aff_wkn)
		Me.choix_deport.Controls.Add(Me.Command4)
		Me.choix_deport.Cursor = System.Windows.Forms.Cursors.SizeAll
		Me.choix_deport.Location = New System.Drawing.Point(10, 980)
		Me.choix_deport.Margin = New System.Windows.Forms.Padding(2)
		Me.choix_deport.Name = "choix_deport"
		Me.choix_deport.Size = New System.Drawing.Size(550, 380)
		Me.choix_deport.TabIndex = 182
		Me.choix_deport.Visible = False
		'
		'choix_hauteur_dent
		'
		Me.choix_hauteur_dent.BackColor = System.Drawing.Color.Gainsboro
		Me.choix_hauteur_dent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.choix_hauteur_dent.Controls.Add(Me.Button1)
		Me.choix_hauteur_dent.Controls.Add(Me.CheckBox1)
		Me.choix_hauteur_dent.Controls.Add(Me.affichage_texte_3090)
		Me.choix_hauteur_dent.Controls.Add(Me.affichage_texte2_3140)
		Me.choix_hauteur_dent.Controls.Add(Me.affichage_texte_3140)
		Me.choix_hauteur_dent.Controls.Add(Me.affichage_texte_3089)
		Me.choix_hauteur_dent.Controls.Add(Me.Command13)
		Me.choix_hauteur_dent.Controls.Add(Me.aff_hf_option)
		Me.choix_hauteur_dent.Controls.Add(Me.RadioButton_1_25_1_50)
		Me.choix_hauteur_dent.Controls.Add(Me.RadioButton_1_00_1_25)
		Me.choix_hauteur_dent.Controls.Add(Me.aff_ha_option)
		Me.choix_hauteur_dent.Controls.Add(Me.RadioButton_1_20_1_45)
		Me.choix_hauteur_dent.Controls.Add(Me.RadioButton_1_05_1_30)
		Me.choix_hauteur_dent.Controls.Add(Me.RadioButton_1_15_1_40)
		Me.choix_hauteur_dent.Controls.Add(Me.RadioButton_1_10_1_35)
		Me.choix_hauteur_dent.Cursor = System.Windows.Forms.Cursors.SizeAll
		Me.choix_hauteur_dent.Location = New System.Drawing.Point(600, 980)
		Me.choix_hauteur_dent.Margin = New System.Windows.Forms.Padding(2)
		Me.choix_hauteur_dent.Name = "choix_hauteur_dent"
		Me.choix_hauteur_dent.Size = New System.Drawing.Size(550, 380)
		Me.choix_hauteur_dent.TabIndex = 183
		Me.choix_hauteur_dent.Visible = False
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.Transparent
		Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button1.Location = New System.Drawing.Point(150, 330)
		Me.Button1.Margin = New System.Windows.Forms.Padding(2)
		Me.Button1.Name = "Button1"
		Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button1.Size = New System.Drawing.Size(100, 30)
		Me.Button1.TabIndex = 220
		Me.Button1.Text = "2010 OK"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'CheckBox1
		'
		Me.CheckBox1.Location = New System.Drawing.Point(170, 230)
		Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(370, 30)
		Me.CheckBox1.TabIndex = 219
		Me.CheckBox1.Text = "3137 utiliser ces valeurs prédefinies par defaut"
		Me.CheckBox1.UseVisualStyleBackColor = True
		'
		'affichage_texte_3090
		'
		Me.affichage_texte_3090.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3090.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3090.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3090.Location = New System.Drawing.Point(40, 300)
		Me.affichage_texte_3090.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3090.Name = "affichage_texte_3090"
		Me.affichage_texte_3090.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3090.Size = New System.Drawing.Size(370, 20)
		Me.affichage_texte_3090.TabIndex = 218
		Me.affichage_texte_3090.Text = "3090 creux par defaut"
		Me.affichage_texte_3090.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'affichage_texte_3089
		'
		Me.affichage_texte_3089.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3089.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3089.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3089.Location = New System.Drawing.Point(40, 270)
		Me.affichage_texte_3089.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.affichage_texte_3089.Name = "affichage_texte_3089"
		Me.affichage_texte_3089.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3089.Size = New System.Drawing.Size(370, 20)
		Me.affichage_texte_3089.TabIndex = 217
		Me.affichage_texte_3089.Text = "3089 saillie par defaut"
		Me.affichage_texte_3089.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'aff_hf_option
		'
		Me.aff_hf_option.AcceptsReturn = True
		Me.aff_hf_option.BackColor = System.Drawing.Color.White
		Me.aff_hf_option.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_hf_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_hf_option.ForeColor = System.Drawing.Color.Blue
		Me.aff_hf_option.Location = New System.Drawing.Point(420, 300)
		Me.aff_hf_option.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_hf_option.MaxLength = 0
		Me.aff_hf_option.Name = "aff_hf_option"
		Me.aff_hf_option.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_hf_option.Size = New System.Drawing.Size(100, 23)
		Me.aff_hf_option.TabIndex = 68
		Me.aff_hf_option.Text = "1.25" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.aff_hf_option.WordWrap = False
		'
		'aff_ha_option
		'
		Me.aff_ha_option.AcceptsReturn = True
		Me.aff_ha_option.BackColor = System.Drawing.Color.White
		Me.aff_ha_option.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_ha_option.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_ha_option.ForeColor = System.Drawing.Color.Blue
		Me.aff_ha_option.Location = New System.Drawing.Point(420, 270)
		Me.aff_ha_option.Margin = New System.Windows.Forms.Padding(2)
		Me.aff_ha_option.MaxLength = 0
		Me.aff_ha_option.Name = "aff_ha_option"
		Me.aff_ha_option.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_ha_option.Size = New System.Drawing.Size(100, 23)
		Me.aff_ha_option.TabIndex = 69
		Me.aff_ha_option.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		Me.aff_ha_option.WordWrap = False
		'
		'choix_rf_max
		'
		Me.choix_rf_max.BackColor = System.Drawing.Color.Gainsboro
		Me.choix_rf_max.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.choix_rf_max.Controls.Add(Me.affichage_texte_2_3139)
		Me.choix_rf_max.Controls.Add(Me.Check0)
		Me.choix_rf_max.Controls.Add(Me.affichage_texte_3139)
		Me.choix_rf_max.Controls.Add(Me.Command16)
		Me.choix_rf_max.Controls.Add(Me.Command17)
		Me.choix_rf_max.Controls.Add(Me.aff_rf1_max)
		Me.choix_rf_max.Controls.Add(Me.affichage_texte1_3139)
		Me.choix_rf_max.Cursor = System.Windows.Forms.Cursors.SizeAll
		Me.choix_rf_max.Location = New System.Drawing.Point(600, 1550)
		Me.choix_rf_max.Margin = New System.Windows.Forms.Padding(2)
		Me.choix_rf_max.Name = "choix_rf_max"
		Me.choix_rf_max.Size = New System.Drawing.Size(550, 220)
		Me.choix_rf_max.TabIndex = 184
		Me.choix_rf_max.Visible = False
		'
		'Check0
		'
		Me.Check0.BackColor = System.Drawing.Color.Transparent
		Me.Check0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Check0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Check0.Location = New System.Drawing.Point(150, 120)
		Me.Check0.Margin = New System.Windows.Forms.Padding(2)
		Me.Check0.Name = "Check0"
		Me.Check0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Check0.Size = New System.Drawing.Size(350, 20)
		Me.Check0.TabIndex = 73
		Me.Check0.Text = "3091 utiliser rf max par defaut"
		Me.Check0.UseVisualStyleBackColor = False
		'
		'choix_csx
		'
		Me.choix_csx.BackColor = System.Drawing.Color.Gainsboro
		Me.choix_csx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.choix_csx.Controls.Add(Me.Option71)
		Me.choix_csx.Controls.Add(Me.Option72)
		Me.choix_csx.Controls.Add(Me.aff_Csx)
		Me.choix_csx.Controls.Add(Me.Command18)
		Me.choix_csx.Controls.Add(Me.aff_sn_vis)
		Me.choix_csx.Controls.Add(Me.Command19)
		Me.choix_csx.Cursor = System.Windows.Forms.Cursors.SizeAll
		Me.choix_csx.Location = New System.Drawing.Point(10, 1550)
		Me.choix_csx.Margin = New System.Windows.Forms.Padding(2)
		Me.choix_csx.Name = "choix_csx"
		Me.choix_csx.Size = New System.Drawing.Size(550, 150)
		Me.choix_csx.TabIndex = 185
		Me.choix_csx.Visible = False
		'
		'frm1_pignon
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1600, 800)
		Me.Controls.Add(Me.choix_csx)
		Me.Controls.Add(Me.choix_rf_max)
		Me.Controls.Add(Me.choix_hauteur_dent)
		Me.Controls.Add(Me.choix_deport)
		Me.Controls.Add(Me.choix_dpied)
		Me.Controls.Add(Me.choix_dtete)
		Me.Controls.Add(Me.Panel1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Margin = New System.Windows.Forms.Padding(2)
		Me.Name = "frm1_pignon"
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame11.ResumeLayout(False)
		CType(Me.image_icone, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.choix_dtete.ResumeLayout(False)
		Me.choix_dtete.PerformLayout()
		Me.choix_dpied.ResumeLayout(False)
		Me.choix_dpied.PerformLayout()
		Me.choix_deport.ResumeLayout(False)
		Me.choix_deport.PerformLayout()
		Me.choix_hauteur_dent.ResumeLayout(False)
		Me.choix_hauteur_dent.PerformLayout()
		Me.choix_rf_max.ResumeLayout(False)
		Me.choix_rf_max.PerformLayout()
		Me.choix_csx.ResumeLayout(False)
		Me.choix_csx.PerformLayout()
		Me.ResumeLayout(False)

    End Sub
End Class
