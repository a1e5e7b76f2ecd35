Partial Class frm_analyse
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_analyse))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.affichage_texte_3116 = New System.Windows.Forms.Label
        Me.aff_lg_P0_P3_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3076 = New System.Windows.Forms.Label
        Me.aff_lg_P0_P3_1 = New System.Windows.Forms.TextBox
        Me.aff_rat1 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3075 = New System.Windows.Forms.Label
        Me.aff_rat2 = New System.Windows.Forms.TextBox
        Me.aff_rap1 = New System.Windows.Forms.TextBox
        Me.aff_rap2 = New System.Windows.Forms.TextBox
        Me.aff_Alphaw = New System.Windows.Forms.TextBox
        Me.affichage_texte_3064 = New System.Windows.Forms.Label
        Me.affichage_texte1_3064 = New System.Windows.Forms.Label
        Me.affichage_texte2_3064 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.index_4310 = New System.Windows.Forms.Label
        Me.affichage_texte_4300 = New System.Windows.Forms.Label
        Me.affichage_texte_4310 = New System.Windows.Forms.Label
        Me.index_4290 = New System.Windows.Forms.Label
        Me.index_4300 = New System.Windows.Forms.Label
        Me.affichage_texte_4290 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.image_icone = New System.Windows.Forms.PictureBox
        Me.aff_approche = New System.Windows.Forms.Label
        Me.affichage_texte1_3046 = New System.Windows.Forms.Label
        Me.aff_jeu_rap2 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3052 = New System.Windows.Forms.Label
        Me.aff_jeu_rap1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3038 = New System.Windows.Forms.Label
        Me.aff_jeu_fd2 = New System.Windows.Forms.TextBox
        Me.index_3056 = New System.Windows.Forms.Label
        Me.aff_jeu_fd1 = New System.Windows.Forms.TextBox
        Me.aff_interference_second = New System.Windows.Forms.TextBox
        Me.affichage_texte2_3056 = New System.Windows.Forms.Label
        Me.affichage_texte1_3056 = New System.Windows.Forms.Label
        Me.aff_gs2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_4250 = New System.Windows.Forms.Label
        Me.aff_gs1 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3056 = New System.Windows.Forms.Label
        Me.aff_IB_p100 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_3058 = New System.Windows.Forms.Label
        Me.aff_AI_p100 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3058 = New System.Windows.Forms.Label
        Me.affichage_texte1_3058 = New System.Windows.Forms.Label
        Me.affichage_texte_3072 = New System.Windows.Forms.Label
        Me.affichage_texte_1216 = New System.Windows.Forms.Label
        Me.index_3052 = New System.Windows.Forms.Label
        Me.affichage_texte_1221 = New System.Windows.Forms.Label
        Me.affichage_texte_3052 = New System.Windows.Forms.Label
        Me.affichage_texte_3074 = New System.Windows.Forms.Label
        Me.affichage_texte_3080 = New System.Windows.Forms.Label
        Me.affichage_texte_3060 = New System.Windows.Forms.Label
        Me.affichage_texte_3078 = New System.Windows.Forms.Label
        Me.affichage_texte_3046 = New System.Windows.Forms.Label
        Me.aff_retraite = New System.Windows.Forms.Label
        Me.affichage_texte2_3060 = New System.Windows.Forms.Label
        Me.index_3078 = New System.Windows.Forms.Label
        Me.index_3046 = New System.Windows.Forms.Label
        Me.index_3074 = New System.Windows.Forms.Label
        Me.affichage_texte1_3060 = New System.Windows.Forms.Label
        Me.index_3072 = New System.Windows.Forms.Label
        Me.index_3060 = New System.Windows.Forms.Label
        Me.index_3080 = New System.Windows.Forms.Label
        Me.aff_epsilonB = New System.Windows.Forms.TextBox
        Me.index_3055 = New System.Windows.Forms.Label
        Me.aff_epsilonA = New System.Windows.Forms.TextBox
        Me.affichage_texte_3038 = New System.Windows.Forms.Label
        Me.aff_interference = New System.Windows.Forms.TextBox
        Me.affichage_texte_3066 = New System.Windows.Forms.Label
        Me.aff_jeu_b = New System.Windows.Forms.TextBox
        Me.index_3038 = New System.Windows.Forms.Label
        Me.index_3066 = New System.Windows.Forms.Label
        Me.affichage_texte_3055 = New System.Windows.Forms.Label
        Me.affichage_texte1_3055 = New System.Windows.Forms.Label
        Me.aff_epsilonG = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3066 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_icone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.image_icone)
        Me.Panel1.Controls.Add(Me.aff_approche)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3046)
        Me.Panel1.Controls.Add(Me.aff_jeu_rap2)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3052)
        Me.Panel1.Controls.Add(Me.aff_jeu_rap1)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3038)
        Me.Panel1.Controls.Add(Me.aff_jeu_fd2)
        Me.Panel1.Controls.Add(Me.index_3056)
        Me.Panel1.Controls.Add(Me.aff_jeu_fd1)
        Me.Panel1.Controls.Add(Me.aff_interference_second)
        Me.Panel1.Controls.Add(Me.affichage_texte2_3056)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3056)
        Me.Panel1.Controls.Add(Me.aff_gs2)
        Me.Panel1.Controls.Add(Me.affichage_texte_4250)
        Me.Panel1.Controls.Add(Me.aff_gs1)
        Me.Panel1.Controls.Add(Me.affichage_texte_3056)
        Me.Panel1.Controls.Add(Me.aff_IB_p100)
        Me.Panel1.Controls.Add(Me.affichage_texte2_3058)
        Me.Panel1.Controls.Add(Me.aff_AI_p100)
        Me.Panel1.Controls.Add(Me.affichage_texte_3058)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3058)
        Me.Panel1.Controls.Add(Me.affichage_texte_3072)
        Me.Panel1.Controls.Add(Me.affichage_texte_1216)
        Me.Panel1.Controls.Add(Me.index_3052)
        Me.Panel1.Controls.Add(Me.affichage_texte_1221)
        Me.Panel1.Controls.Add(Me.affichage_texte_3052)
        Me.Panel1.Controls.Add(Me.affichage_texte_3074)
        Me.Panel1.Controls.Add(Me.affichage_texte_3080)
        Me.Panel1.Controls.Add(Me.affichage_texte_3060)
        Me.Panel1.Controls.Add(Me.affichage_texte_3078)
        Me.Panel1.Controls.Add(Me.affichage_texte_3046)
        Me.Panel1.Controls.Add(Me.aff_retraite)
        Me.Panel1.Controls.Add(Me.affichage_texte2_3060)
        Me.Panel1.Controls.Add(Me.index_3078)
        Me.Panel1.Controls.Add(Me.index_3046)
        Me.Panel1.Controls.Add(Me.index_3074)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3060)
        Me.Panel1.Controls.Add(Me.index_3072)
        Me.Panel1.Controls.Add(Me.index_3060)
        Me.Panel1.Controls.Add(Me.index_3080)
        Me.Panel1.Controls.Add(Me.aff_epsilonB)
        Me.Panel1.Controls.Add(Me.index_3055)
        Me.Panel1.Controls.Add(Me.aff_epsilonA)
        Me.Panel1.Controls.Add(Me.affichage_texte_3038)
        Me.Panel1.Controls.Add(Me.aff_interference)
        Me.Panel1.Controls.Add(Me.affichage_texte_3066)
        Me.Panel1.Controls.Add(Me.aff_jeu_b)
        Me.Panel1.Controls.Add(Me.index_3038)
        Me.Panel1.Controls.Add(Me.index_3066)
        Me.Panel1.Controls.Add(Me.affichage_texte_3055)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3055)
        Me.Panel1.Controls.Add(Me.aff_epsilonG)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3066)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1300, 690)
        Me.Panel1.TabIndex = 70
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.affichage_texte_3116)
        Me.GroupBox2.Controls.Add(Me.aff_lg_P0_P3_2)
        Me.GroupBox2.Controls.Add(Me.affichage_texte_3076)
        Me.GroupBox2.Controls.Add(Me.aff_lg_P0_P3_1)
        Me.GroupBox2.Controls.Add(Me.aff_rat1)
        Me.GroupBox2.Controls.Add(Me.affichage_texte_3075)
        Me.GroupBox2.Controls.Add(Me.aff_rat2)
        Me.GroupBox2.Controls.Add(Me.aff_rap1)
        Me.GroupBox2.Controls.Add(Me.aff_rap2)
        Me.GroupBox2.Controls.Add(Me.aff_Alphaw)
        Me.GroupBox2.Controls.Add(Me.affichage_texte_3064)
        Me.GroupBox2.Controls.Add(Me.affichage_texte1_3064)
        Me.GroupBox2.Controls.Add(Me.affichage_texte2_3064)
        Me.GroupBox2.Location = New System.Drawing.Point(610, 420)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(660, 170)
        Me.GroupBox2.TabIndex = 271
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "3500 Infos complémentaires"
        '
        'affichage_texte_3116
        '
        Me.affichage_texte_3116.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3116.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3116.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3116.Location = New System.Drawing.Point(70, 30)
        Me.affichage_texte_3116.Name = "affichage_texte_3116"
        Me.affichage_texte_3116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3116.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3116.TabIndex = 241
        Me.affichage_texte_3116.Text = "3116 Rayon actif de tete"
        Me.affichage_texte_3116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff_lg_P0_P3_2
        '
        Me.aff_lg_P0_P3_2.AcceptsReturn = True
        Me.aff_lg_P0_P3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_lg_P0_P3_2.BackColor = System.Drawing.Color.White
        Me.aff_lg_P0_P3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_lg_P0_P3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_lg_P0_P3_2.ForeColor = System.Drawing.Color.Black
        Me.aff_lg_P0_P3_2.Location = New System.Drawing.Point(540, 90)
        Me.aff_lg_P0_P3_2.MaxLength = 0
        Me.aff_lg_P0_P3_2.Name = "aff_lg_P0_P3_2"
        Me.aff_lg_P0_P3_2.ReadOnly = True
        Me.aff_lg_P0_P3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_lg_P0_P3_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_lg_P0_P3_2.TabIndex = 270
        '
        'affichage_texte_3076
        '
        Me.affichage_texte_3076.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3076.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3076.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3076.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3076.Location = New System.Drawing.Point(70, 60)
        Me.affichage_texte_3076.Name = "affichage_texte_3076"
        Me.affichage_texte_3076.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3076.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3076.TabIndex = 234
        Me.affichage_texte_3076.Text = "3076 Rayon actif de pied"
        Me.affichage_texte_3076.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff_lg_P0_P3_1
        '
        Me.aff_lg_P0_P3_1.AcceptsReturn = True
        Me.aff_lg_P0_P3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_lg_P0_P3_1.BackColor = System.Drawing.Color.White
        Me.aff_lg_P0_P3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_lg_P0_P3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_lg_P0_P3_1.ForeColor = System.Drawing.Color.Black
        Me.aff_lg_P0_P3_1.Location = New System.Drawing.Point(430, 90)
        Me.aff_lg_P0_P3_1.MaxLength = 0
        Me.aff_lg_P0_P3_1.Name = "aff_lg_P0_P3_1"
        Me.aff_lg_P0_P3_1.ReadOnly = True
        Me.aff_lg_P0_P3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_lg_P0_P3_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_lg_P0_P3_1.TabIndex = 269
        '
        'aff_rat1
        '
        Me.aff_rat1.AcceptsReturn = True
        Me.aff_rat1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_rat1.BackColor = System.Drawing.Color.White
        Me.aff_rat1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rat1.ForeColor = System.Drawing.Color.Black
        Me.aff_rat1.Location = New System.Drawing.Point(430, 30)
        Me.aff_rat1.MaxLength = 0
        Me.aff_rat1.Name = "aff_rat1"
        Me.aff_rat1.ReadOnly = True
        Me.aff_rat1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rat1.Size = New System.Drawing.Size(100, 23)
        Me.aff_rat1.TabIndex = 248
        '
        'affichage_texte_3075
        '
        Me.affichage_texte_3075.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3075.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3075.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3075.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3075.Location = New System.Drawing.Point(70, 90)
        Me.affichage_texte_3075.Name = "affichage_texte_3075"
        Me.affichage_texte_3075.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3075.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3075.TabIndex = 268
        Me.affichage_texte_3075.Text = "3075 rayon fin forme pied dent/début développante"
        Me.affichage_texte_3075.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff_rat2
        '
        Me.aff_rat2.AcceptsReturn = True
        Me.aff_rat2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_rat2.BackColor = System.Drawing.Color.White
        Me.aff_rat2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rat2.ForeColor = System.Drawing.Color.Black
        Me.aff_rat2.Location = New System.Drawing.Point(540, 30)
        Me.aff_rat2.MaxLength = 0
        Me.aff_rat2.Name = "aff_rat2"
        Me.aff_rat2.ReadOnly = True
        Me.aff_rat2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rat2.Size = New System.Drawing.Size(100, 23)
        Me.aff_rat2.TabIndex = 249
        '
        'aff_rap1
        '
        Me.aff_rap1.AcceptsReturn = True
        Me.aff_rap1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_rap1.BackColor = System.Drawing.Color.White
        Me.aff_rap1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rap1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rap1.ForeColor = System.Drawing.Color.Black
        Me.aff_rap1.Location = New System.Drawing.Point(430, 60)
        Me.aff_rap1.MaxLength = 0
        Me.aff_rap1.Name = "aff_rap1"
        Me.aff_rap1.ReadOnly = True
        Me.aff_rap1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rap1.Size = New System.Drawing.Size(100, 23)
        Me.aff_rap1.TabIndex = 252
        '
        'aff_rap2
        '
        Me.aff_rap2.AcceptsReturn = True
        Me.aff_rap2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_rap2.BackColor = System.Drawing.Color.White
        Me.aff_rap2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rap2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rap2.ForeColor = System.Drawing.Color.Black
        Me.aff_rap2.Location = New System.Drawing.Point(540, 60)
        Me.aff_rap2.MaxLength = 0
        Me.aff_rap2.Name = "aff_rap2"
        Me.aff_rap2.ReadOnly = True
        Me.aff_rap2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rap2.Size = New System.Drawing.Size(100, 23)
        Me.aff_rap2.TabIndex = 253
        '
        'aff_Alphaw
        '
        Me.aff_Alphaw.AcceptsReturn = True
        Me.aff_Alphaw.BackColor = System.Drawing.Color.White
        Me.aff_Alphaw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Alphaw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Alphaw.ForeColor = System.Drawing.Color.Black
        Me.aff_Alphaw.Location = New System.Drawing.Point(484, 120)
        Me.aff_Alphaw.MaxLength = 0
        Me.aff_Alphaw.Name = "aff_Alphaw"
        Me.aff_Alphaw.ReadOnly = True
        Me.aff_Alphaw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Alphaw.Size = New System.Drawing.Size(100, 23)
        Me.aff_Alphaw.TabIndex = 247
        '
        'affichage_texte_3064
        '
        Me.affichage_texte_3064.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3064.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3064.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3064.Location = New System.Drawing.Point(40, 120)
        Me.affichage_texte_3064.Name = "affichage_texte_3064"
        Me.affichage_texte_3064.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3064.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3064.TabIndex = 245
        Me.affichage_texte_3064.Text = "3064 Angle de pression de fonctionnement apparent"
        Me.affichage_texte_3064.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3064
        '
        Me.affichage_texte1_3064.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3064.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3064.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3064.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3064.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.affichage_texte1_3064.Location = New System.Drawing.Point(384, 120)
        Me.affichage_texte1_3064.Name = "affichage_texte1_3064"
        Me.affichage_texte1_3064.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3064.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_3064.TabIndex = 253
        Me.affichage_texte1_3064.Text = "a"
        Me.affichage_texte1_3064.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3064
        '
        Me.affichage_texte2_3064.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3064.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_3064.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte2_3064.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3064.Location = New System.Drawing.Point(414, 120)
        Me.affichage_texte2_3064.Name = "affichage_texte2_3064"
        Me.affichage_texte2_3064.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3064.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte2_3064.TabIndex = 254
        Me.affichage_texte2_3064.Text = "wt"
        Me.affichage_texte2_3064.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.index_4310)
        Me.GroupBox1.Controls.Add(Me.affichage_texte_4300)
        Me.GroupBox1.Controls.Add(Me.affichage_texte_4310)
        Me.GroupBox1.Controls.Add(Me.index_4290)
        Me.GroupBox1.Controls.Add(Me.index_4300)
        Me.GroupBox1.Controls.Add(Me.affichage_texte_4290)
        Me.GroupBox1.Location = New System.Drawing.Point(990, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 145)
        Me.GroupBox1.TabIndex = 267
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "4240 code couleurs:"
        '
        'index_4310
        '
        Me.index_4310.BackColor = System.Drawing.Color.Red
        Me.index_4310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_4310.ForeColor = System.Drawing.Color.Black
        Me.index_4310.Location = New System.Drawing.Point(20, 100)
        Me.index_4310.Name = "index_4310"
        Me.index_4310.Size = New System.Drawing.Size(20, 20)
        Me.index_4310.TabIndex = 18
        '
        'affichage_texte_4300
        '
        Me.affichage_texte_4300.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4300.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_4300.Location = New System.Drawing.Point(50, 70)
        Me.affichage_texte_4300.Name = "affichage_texte_4300"
        Me.affichage_texte_4300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4300.Size = New System.Drawing.Size(150, 20)
        Me.affichage_texte_4300.TabIndex = 16
        Me.affichage_texte_4300.Text = "4300 A améliorer"
        Me.affichage_texte_4300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_4310
        '
        Me.affichage_texte_4310.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4310.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_4310.Location = New System.Drawing.Point(50, 100)
        Me.affichage_texte_4310.Name = "affichage_texte_4310"
        Me.affichage_texte_4310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4310.Size = New System.Drawing.Size(150, 20)
        Me.affichage_texte_4310.TabIndex = 17
        Me.affichage_texte_4310.Text = "4310 Ne fonctionne pas"
        Me.affichage_texte_4310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'index_4290
        '
        Me.index_4290.BackColor = System.Drawing.Color.Lime
        Me.index_4290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_4290.ForeColor = System.Drawing.Color.Black
        Me.index_4290.Location = New System.Drawing.Point(20, 40)
        Me.index_4290.Name = "index_4290"
        Me.index_4290.Size = New System.Drawing.Size(20, 20)
        Me.index_4290.TabIndex = 20
        '
        'index_4300
        '
        Me.index_4300.BackColor = System.Drawing.Color.Orange
        Me.index_4300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_4300.ForeColor = System.Drawing.Color.Black
        Me.index_4300.Location = New System.Drawing.Point(20, 70)
        Me.index_4300.Name = "index_4300"
        Me.index_4300.Size = New System.Drawing.Size(20, 20)
        Me.index_4300.TabIndex = 19
        '
        'affichage_texte_4290
        '
        Me.affichage_texte_4290.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4290.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_4290.Location = New System.Drawing.Point(50, 40)
        Me.affichage_texte_4290.Name = "affichage_texte_4290"
        Me.affichage_texte_4290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4290.Size = New System.Drawing.Size(150, 20)
        Me.affichage_texte_4290.TabIndex = 15
        Me.affichage_texte_4290.Text = "4290 Correct"
        Me.affichage_texte_4290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Location = New System.Drawing.Point(230, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(380, 120)
        Me.Panel3.TabIndex = 266
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 60)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 272
        Me.PictureBox2.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(70, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(280, 60)
        Me.RadioButton2.TabIndex = 271
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "1941 analyse satellites couronne"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 268
        Me.PictureBox1.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(70, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(280, 60)
        Me.RadioButton1.TabIndex = 267
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1940 analyse pignon - satellites"
        Me.RadioButton1.UseVisualStyleBackColor = True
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
        Me.image_icone.TabIndex = 263
        Me.image_icone.TabStop = False
        '
        'aff_approche
        '
        Me.aff_approche.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_approche.BackColor = System.Drawing.Color.Pink
        Me.aff_approche.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aff_approche.Location = New System.Drawing.Point(1040, 380)
        Me.aff_approche.Name = "aff_approche"
        Me.aff_approche.Size = New System.Drawing.Size(20, 10)
        Me.aff_approche.TabIndex = 242
        '
        'affichage_texte1_3046
        '
        Me.affichage_texte1_3046.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3046.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3046.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3046.Location = New System.Drawing.Point(400, 450)
        Me.affichage_texte1_3046.Name = "affichage_texte1_3046"
        Me.affichage_texte1_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3046.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3046.TabIndex = 266
        Me.affichage_texte1_3046.Text = "rf"
        Me.affichage_texte1_3046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_jeu_rap2
        '
        Me.aff_jeu_rap2.AcceptsReturn = True
        Me.aff_jeu_rap2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_jeu_rap2.BackColor = System.Drawing.Color.White
        Me.aff_jeu_rap2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_rap2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_rap2.ForeColor = System.Drawing.Color.Black
        Me.aff_jeu_rap2.Location = New System.Drawing.Point(1150, 270)
        Me.aff_jeu_rap2.MaxLength = 0
        Me.aff_jeu_rap2.Name = "aff_jeu_rap2"
        Me.aff_jeu_rap2.ReadOnly = True
        Me.aff_jeu_rap2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_rap2.Size = New System.Drawing.Size(100, 23)
        Me.aff_jeu_rap2.TabIndex = 255
        '
        'affichage_texte1_3052
        '
        Me.affichage_texte1_3052.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3052.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3052.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3052.Location = New System.Drawing.Point(400, 410)
        Me.affichage_texte1_3052.Name = "affichage_texte1_3052"
        Me.affichage_texte1_3052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3052.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3052.TabIndex = 265
        Me.affichage_texte1_3052.Text = "aw"
        Me.affichage_texte1_3052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_jeu_rap1
        '
        Me.aff_jeu_rap1.AcceptsReturn = True
        Me.aff_jeu_rap1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_jeu_rap1.BackColor = System.Drawing.Color.White
        Me.aff_jeu_rap1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_rap1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_rap1.ForeColor = System.Drawing.Color.Black
        Me.aff_jeu_rap1.Location = New System.Drawing.Point(1040, 270)
        Me.aff_jeu_rap1.MaxLength = 0
        Me.aff_jeu_rap1.Name = "aff_jeu_rap1"
        Me.aff_jeu_rap1.ReadOnly = True
        Me.aff_jeu_rap1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_rap1.Size = New System.Drawing.Size(100, 23)
        Me.aff_jeu_rap1.TabIndex = 254
        '
        'affichage_texte1_3038
        '
        Me.affichage_texte1_3038.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3038.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3038.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3038.Location = New System.Drawing.Point(400, 490)
        Me.affichage_texte1_3038.Name = "affichage_texte1_3038"
        Me.affichage_texte1_3038.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3038.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3038.TabIndex = 264
        Me.affichage_texte1_3038.Text = "sat"
        Me.affichage_texte1_3038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_jeu_fd2
        '
        Me.aff_jeu_fd2.AcceptsReturn = True
        Me.aff_jeu_fd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_jeu_fd2.BackColor = System.Drawing.Color.White
        Me.aff_jeu_fd2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_fd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_fd2.ForeColor = System.Drawing.Color.Black
        Me.aff_jeu_fd2.Location = New System.Drawing.Point(1150, 230)
        Me.aff_jeu_fd2.MaxLength = 0
        Me.aff_jeu_fd2.Name = "aff_jeu_fd2"
        Me.aff_jeu_fd2.ReadOnly = True
        Me.aff_jeu_fd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_fd2.Size = New System.Drawing.Size(100, 23)
        Me.aff_jeu_fd2.TabIndex = 251
        '
        'index_3056
        '
        Me.index_3056.BackColor = System.Drawing.Color.Red
        Me.index_3056.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3056.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3056.ForeColor = System.Drawing.Color.Black
        Me.index_3056.Location = New System.Drawing.Point(470, 270)
        Me.index_3056.Name = "index_3056"
        Me.index_3056.Size = New System.Drawing.Size(23, 23)
        Me.index_3056.TabIndex = 262
        Me.index_3056.Text = "?"
        Me.index_3056.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_jeu_fd1
        '
        Me.aff_jeu_fd1.AcceptsReturn = True
        Me.aff_jeu_fd1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_jeu_fd1.BackColor = System.Drawing.Color.White
        Me.aff_jeu_fd1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_fd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_fd1.ForeColor = System.Drawing.Color.Black
        Me.aff_jeu_fd1.Location = New System.Drawing.Point(1040, 230)
        Me.aff_jeu_fd1.MaxLength = 0
        Me.aff_jeu_fd1.Name = "aff_jeu_fd1"
        Me.aff_jeu_fd1.ReadOnly = True
        Me.aff_jeu_fd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_fd1.Size = New System.Drawing.Size(100, 23)
        Me.aff_jeu_fd1.TabIndex = 250
        '
        'aff_interference_second
        '
        Me.aff_interference_second.AcceptsReturn = True
        Me.aff_interference_second.BackColor = System.Drawing.Color.White
        Me.aff_interference_second.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_interference_second.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_interference_second.ForeColor = System.Drawing.Color.Black
        Me.aff_interference_second.Location = New System.Drawing.Point(500, 490)
        Me.aff_interference_second.MaxLength = 0
        Me.aff_interference_second.Name = "aff_interference_second"
        Me.aff_interference_second.ReadOnly = True
        Me.aff_interference_second.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_interference_second.Size = New System.Drawing.Size(100, 23)
        Me.aff_interference_second.TabIndex = 237
        Me.aff_interference_second.Visible = False
        '
        'affichage_texte2_3056
        '
        Me.affichage_texte2_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3056.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_3056.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte2_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3056.Location = New System.Drawing.Point(430, 270)
        Me.affichage_texte2_3056.Name = "affichage_texte2_3056"
        Me.affichage_texte2_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3056.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte2_3056.TabIndex = 256
        Me.affichage_texte2_3056.Text = "a"
        Me.affichage_texte2_3056.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte1_3056
        '
        Me.affichage_texte1_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3056.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3056.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3056.Location = New System.Drawing.Point(400, 270)
        Me.affichage_texte1_3056.Name = "affichage_texte1_3056"
        Me.affichage_texte1_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3056.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_3056.TabIndex = 255
        Me.affichage_texte1_3056.Text = "e"
        Me.affichage_texte1_3056.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_gs2
        '
        Me.aff_gs2.AcceptsReturn = True
        Me.aff_gs2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_gs2.BackColor = System.Drawing.Color.White
        Me.aff_gs2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_gs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_gs2.ForeColor = System.Drawing.Color.Black
        Me.aff_gs2.Location = New System.Drawing.Point(1150, 310)
        Me.aff_gs2.MaxLength = 0
        Me.aff_gs2.Name = "aff_gs2"
        Me.aff_gs2.ReadOnly = True
        Me.aff_gs2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_gs2.Size = New System.Drawing.Size(100, 23)
        Me.aff_gs2.TabIndex = 247
        '
        'affichage_texte_4250
        '
        Me.affichage_texte_4250.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4250.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4250.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_4250.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4250.Location = New System.Drawing.Point(40, 190)
        Me.affichage_texte_4250.Name = "affichage_texte_4250"
        Me.affichage_texte_4250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4250.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_4250.TabIndex = 256
        Me.affichage_texte_4250.Text = "4250 Analyse aux cotes nominales"
        Me.affichage_texte_4250.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_gs1
        '
        Me.aff_gs1.AcceptsReturn = True
        Me.aff_gs1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_gs1.BackColor = System.Drawing.Color.White
        Me.aff_gs1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_gs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_gs1.ForeColor = System.Drawing.Color.Black
        Me.aff_gs1.Location = New System.Drawing.Point(1040, 310)
        Me.aff_gs1.MaxLength = 0
        Me.aff_gs1.Name = "aff_gs1"
        Me.aff_gs1.ReadOnly = True
        Me.aff_gs1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_gs1.Size = New System.Drawing.Size(100, 23)
        Me.aff_gs1.TabIndex = 246
        '
        'affichage_texte_3056
        '
        Me.affichage_texte_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3056.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3056.Location = New System.Drawing.Point(40, 270)
        Me.affichage_texte_3056.Name = "affichage_texte_3056"
        Me.affichage_texte_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3056.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3056.TabIndex = 238
        Me.affichage_texte_3056.Text = "3056 Rapport de conduite apparent"
        Me.affichage_texte_3056.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_IB_p100
        '
        Me.aff_IB_p100.AcceptsReturn = True
        Me.aff_IB_p100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_IB_p100.BackColor = System.Drawing.Color.White
        Me.aff_IB_p100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_IB_p100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_IB_p100.ForeColor = System.Drawing.Color.Black
        Me.aff_IB_p100.Location = New System.Drawing.Point(1150, 350)
        Me.aff_IB_p100.MaxLength = 0
        Me.aff_IB_p100.Name = "aff_IB_p100"
        Me.aff_IB_p100.ReadOnly = True
        Me.aff_IB_p100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_IB_p100.Size = New System.Drawing.Size(100, 23)
        Me.aff_IB_p100.TabIndex = 245
        '
        'affichage_texte2_3058
        '
        Me.affichage_texte2_3058.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3058.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_3058.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte2_3058.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3058.Location = New System.Drawing.Point(430, 300)
        Me.affichage_texte2_3058.Name = "affichage_texte2_3058"
        Me.affichage_texte2_3058.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3058.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte2_3058.TabIndex = 258
        Me.affichage_texte2_3058.Text = "b"
        Me.affichage_texte2_3058.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'aff_AI_p100
        '
        Me.aff_AI_p100.AcceptsReturn = True
        Me.aff_AI_p100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_AI_p100.BackColor = System.Drawing.Color.White
        Me.aff_AI_p100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_AI_p100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_AI_p100.ForeColor = System.Drawing.Color.Black
        Me.aff_AI_p100.Location = New System.Drawing.Point(1040, 350)
        Me.aff_AI_p100.MaxLength = 0
        Me.aff_AI_p100.Name = "aff_AI_p100"
        Me.aff_AI_p100.ReadOnly = True
        Me.aff_AI_p100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_AI_p100.Size = New System.Drawing.Size(100, 23)
        Me.aff_AI_p100.TabIndex = 244
        '
        'affichage_texte_3058
        '
        Me.affichage_texte_3058.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3058.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3058.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3058.Location = New System.Drawing.Point(40, 300)
        Me.affichage_texte_3058.Name = "affichage_texte_3058"
        Me.affichage_texte_3058.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3058.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3058.TabIndex = 239
        Me.affichage_texte_3058.Text = "3058 Rapport de recouvrement"
        Me.affichage_texte_3058.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3058
        '
        Me.affichage_texte1_3058.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3058.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3058.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3058.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3058.Location = New System.Drawing.Point(400, 300)
        Me.affichage_texte1_3058.Name = "affichage_texte1_3058"
        Me.affichage_texte1_3058.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3058.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_3058.TabIndex = 257
        Me.affichage_texte1_3058.Text = "e"
        Me.affichage_texte1_3058.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3072
        '
        Me.affichage_texte_3072.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3072.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3072.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3072.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3072.Location = New System.Drawing.Point(680, 350)
        Me.affichage_texte_3072.Name = "affichage_texte_3072"
        Me.affichage_texte_3072.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3072.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3072.TabIndex = 240
        Me.affichage_texte_3072.Text = "3072 Pourcentage approche/retraite"
        Me.affichage_texte_3072.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_1216
        '
        Me.affichage_texte_1216.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1216.Location = New System.Drawing.Point(1040, 190)
        Me.affichage_texte_1216.Name = "affichage_texte_1216"
        Me.affichage_texte_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1216.TabIndex = 239
        Me.affichage_texte_1216.Text = "1216pignon"
        Me.affichage_texte_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'index_3052
        '
        Me.index_3052.BackColor = System.Drawing.Color.Red
        Me.index_3052.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3052.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3052.ForeColor = System.Drawing.Color.Black
        Me.index_3052.Location = New System.Drawing.Point(470, 410)
        Me.index_3052.Name = "index_3052"
        Me.index_3052.Size = New System.Drawing.Size(23, 23)
        Me.index_3052.TabIndex = 59
        Me.index_3052.Text = "?"
        Me.index_3052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_1221
        '
        Me.affichage_texte_1221.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1221.Location = New System.Drawing.Point(1150, 190)
        Me.affichage_texte_1221.Name = "affichage_texte_1221"
        Me.affichage_texte_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1221.TabIndex = 238
        Me.affichage_texte_1221.Text = "1221roue"
        Me.affichage_texte_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_3052
        '
        Me.affichage_texte_3052.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3052.Location = New System.Drawing.Point(40, 410)
        Me.affichage_texte_3052.Name = "affichage_texte_3052"
        Me.affichage_texte_3052.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3052.TabIndex = 58
        Me.affichage_texte_3052.Text = "3052 entraxe"
        Me.affichage_texte_3052.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3074
        '
        Me.affichage_texte_3074.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3074.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3074.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3074.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3074.Location = New System.Drawing.Point(680, 310)
        Me.affichage_texte_3074.Name = "affichage_texte_3074"
        Me.affichage_texte_3074.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3074.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3074.TabIndex = 237
        Me.affichage_texte_3074.Text = "3074 Glissement spécifique maxi"
        Me.affichage_texte_3074.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3080
        '
        Me.affichage_texte_3080.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3080.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3080.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3080.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3080.Location = New System.Drawing.Point(680, 230)
        Me.affichage_texte_3080.Name = "affichage_texte_3080"
        Me.affichage_texte_3080.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3080.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3080.TabIndex = 236
        Me.affichage_texte_3080.Text = "3080 Jeu au fond de dent"
        Me.affichage_texte_3080.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3060
        '
        Me.affichage_texte_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3060.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3060.Location = New System.Drawing.Point(40, 330)
        Me.affichage_texte_3060.Name = "affichage_texte_3060"
        Me.affichage_texte_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3060.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3060.TabIndex = 240
        Me.affichage_texte_3060.Text = "3060 Rapport de conduite total"
        Me.affichage_texte_3060.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3078
        '
        Me.affichage_texte_3078.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3078.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3078.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3078.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3078.Location = New System.Drawing.Point(680, 270)
        Me.affichage_texte_3078.Name = "affichage_texte_3078"
        Me.affichage_texte_3078.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3078.Size = New System.Drawing.Size(320, 20)
        Me.affichage_texte_3078.TabIndex = 235
        Me.affichage_texte_3078.Text = "3078 Jeu au rayon actif de pied"
        Me.affichage_texte_3078.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3046
        '
        Me.affichage_texte_3046.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3046.Location = New System.Drawing.Point(40, 450)
        Me.affichage_texte_3046.Name = "affichage_texte_3046"
        Me.affichage_texte_3046.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3046.TabIndex = 82
        Me.affichage_texte_3046.Text = "3046 rayon de pied de dent"
        Me.affichage_texte_3046.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraite
        '
        Me.aff_retraite.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_retraite.BackColor = System.Drawing.Color.Green
        Me.aff_retraite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aff_retraite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraite.Location = New System.Drawing.Point(1040, 380)
        Me.aff_retraite.Name = "aff_retraite"
        Me.aff_retraite.Size = New System.Drawing.Size(210, 10)
        Me.aff_retraite.TabIndex = 243
        '
        'affichage_texte2_3060
        '
        Me.affichage_texte2_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3060.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_3060.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte2_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3060.Location = New System.Drawing.Point(430, 330)
        Me.affichage_texte2_3060.Name = "affichage_texte2_3060"
        Me.affichage_texte2_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3060.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte2_3060.TabIndex = 252
        Me.affichage_texte2_3060.Text = "g"
        Me.affichage_texte2_3060.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'index_3078
        '
        Me.index_3078.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.index_3078.BackColor = System.Drawing.Color.Red
        Me.index_3078.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3078.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3078.ForeColor = System.Drawing.Color.Black
        Me.index_3078.Location = New System.Drawing.Point(1010, 270)
        Me.index_3078.Name = "index_3078"
        Me.index_3078.Size = New System.Drawing.Size(23, 23)
        Me.index_3078.TabIndex = 80
        Me.index_3078.Text = "?"
        Me.index_3078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'index_3046
        '
        Me.index_3046.BackColor = System.Drawing.Color.Red
        Me.index_3046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3046.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3046.ForeColor = System.Drawing.Color.Black
        Me.index_3046.Location = New System.Drawing.Point(470, 450)
        Me.index_3046.Name = "index_3046"
        Me.index_3046.Size = New System.Drawing.Size(23, 23)
        Me.index_3046.TabIndex = 83
        Me.index_3046.Text = "?"
        Me.index_3046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'index_3074
        '
        Me.index_3074.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.index_3074.BackColor = System.Drawing.Color.Red
        Me.index_3074.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3074.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3074.ForeColor = System.Drawing.Color.Black
        Me.index_3074.Location = New System.Drawing.Point(1010, 310)
        Me.index_3074.Name = "index_3074"
        Me.index_3074.Size = New System.Drawing.Size(23, 23)
        Me.index_3074.TabIndex = 71
        Me.index_3074.Text = "?"
        Me.index_3074.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3060
        '
        Me.affichage_texte1_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3060.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3060.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3060.Location = New System.Drawing.Point(400, 330)
        Me.affichage_texte1_3060.Name = "affichage_texte1_3060"
        Me.affichage_texte1_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3060.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_3060.TabIndex = 251
        Me.affichage_texte1_3060.Text = "e"
        Me.affichage_texte1_3060.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'index_3072
        '
        Me.index_3072.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.index_3072.BackColor = System.Drawing.Color.Red
        Me.index_3072.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3072.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3072.ForeColor = System.Drawing.Color.Black
        Me.index_3072.Location = New System.Drawing.Point(1010, 350)
        Me.index_3072.Name = "index_3072"
        Me.index_3072.Size = New System.Drawing.Size(23, 23)
        Me.index_3072.TabIndex = 68
        Me.index_3072.Text = "?"
        Me.index_3072.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'index_3060
        '
        Me.index_3060.BackColor = System.Drawing.Color.Red
        Me.index_3060.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3060.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3060.ForeColor = System.Drawing.Color.Black
        Me.index_3060.Location = New System.Drawing.Point(470, 330)
        Me.index_3060.Name = "index_3060"
        Me.index_3060.Size = New System.Drawing.Size(23, 23)
        Me.index_3060.TabIndex = 65
        Me.index_3060.Text = "?"
        Me.index_3060.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'index_3080
        '
        Me.index_3080.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.index_3080.BackColor = System.Drawing.Color.Red
        Me.index_3080.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3080.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3080.ForeColor = System.Drawing.Color.Black
        Me.index_3080.Location = New System.Drawing.Point(1010, 230)
        Me.index_3080.Name = "index_3080"
        Me.index_3080.Size = New System.Drawing.Size(23, 23)
        Me.index_3080.TabIndex = 77
        Me.index_3080.Text = "?"
        Me.index_3080.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_epsilonB
        '
        Me.aff_epsilonB.AcceptsReturn = True
        Me.aff_epsilonB.BackColor = System.Drawing.Color.White
        Me.aff_epsilonB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_epsilonB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_epsilonB.ForeColor = System.Drawing.Color.Black
        Me.aff_epsilonB.Location = New System.Drawing.Point(500, 300)
        Me.aff_epsilonB.MaxLength = 0
        Me.aff_epsilonB.Name = "aff_epsilonB"
        Me.aff_epsilonB.ReadOnly = True
        Me.aff_epsilonB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_epsilonB.Size = New System.Drawing.Size(100, 23)
        Me.aff_epsilonB.TabIndex = 250
        '
        'index_3055
        '
        Me.index_3055.BackColor = System.Drawing.Color.Red
        Me.index_3055.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3055.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3055.ForeColor = System.Drawing.Color.Black
        Me.index_3055.Location = New System.Drawing.Point(470, 230)
        Me.index_3055.Name = "index_3055"
        Me.index_3055.Size = New System.Drawing.Size(23, 23)
        Me.index_3055.TabIndex = 62
        Me.index_3055.Text = "?"
        Me.index_3055.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_epsilonA
        '
        Me.aff_epsilonA.AcceptsReturn = True
        Me.aff_epsilonA.BackColor = System.Drawing.Color.White
        Me.aff_epsilonA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_epsilonA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_epsilonA.ForeColor = System.Drawing.Color.Black
        Me.aff_epsilonA.Location = New System.Drawing.Point(500, 270)
        Me.aff_epsilonA.MaxLength = 0
        Me.aff_epsilonA.Name = "aff_epsilonA"
        Me.aff_epsilonA.ReadOnly = True
        Me.aff_epsilonA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_epsilonA.Size = New System.Drawing.Size(100, 23)
        Me.aff_epsilonA.TabIndex = 249
        '
        'affichage_texte_3038
        '
        Me.affichage_texte_3038.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3038.Location = New System.Drawing.Point(40, 490)
        Me.affichage_texte_3038.Name = "affichage_texte_3038"
        Me.affichage_texte_3038.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3038.TabIndex = 85
        Me.affichage_texte_3038.Text = "3038 épaisseur sommet dent"
        Me.affichage_texte_3038.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_interference
        '
        Me.aff_interference.AcceptsReturn = True
        Me.aff_interference.BackColor = System.Drawing.Color.White
        Me.aff_interference.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_interference.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_interference.ForeColor = System.Drawing.Color.Black
        Me.aff_interference.Location = New System.Drawing.Point(500, 230)
        Me.aff_interference.MaxLength = 0
        Me.aff_interference.Name = "aff_interference"
        Me.aff_interference.ReadOnly = True
        Me.aff_interference.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_interference.Size = New System.Drawing.Size(100, 23)
        Me.aff_interference.TabIndex = 236
        '
        'affichage_texte_3066
        '
        Me.affichage_texte_3066.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3066.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3066.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3066.Location = New System.Drawing.Point(40, 370)
        Me.affichage_texte_3066.Name = "affichage_texte_3066"
        Me.affichage_texte_3066.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3066.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3066.TabIndex = 241
        Me.affichage_texte_3066.Text = "3066 Jeu de battement dans le plan apparent"
        Me.affichage_texte_3066.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_jeu_b
        '
        Me.aff_jeu_b.AcceptsReturn = True
        Me.aff_jeu_b.BackColor = System.Drawing.Color.White
        Me.aff_jeu_b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_b.ForeColor = System.Drawing.Color.Black
        Me.aff_jeu_b.Location = New System.Drawing.Point(500, 370)
        Me.aff_jeu_b.MaxLength = 0
        Me.aff_jeu_b.Name = "aff_jeu_b"
        Me.aff_jeu_b.ReadOnly = True
        Me.aff_jeu_b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_b.Size = New System.Drawing.Size(100, 23)
        Me.aff_jeu_b.TabIndex = 248
        '
        'index_3038
        '
        Me.index_3038.BackColor = System.Drawing.Color.Red
        Me.index_3038.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3038.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3038.ForeColor = System.Drawing.Color.Black
        Me.index_3038.Location = New System.Drawing.Point(470, 490)
        Me.index_3038.Name = "index_3038"
        Me.index_3038.Size = New System.Drawing.Size(23, 23)
        Me.index_3038.TabIndex = 86
        Me.index_3038.Text = "?"
        Me.index_3038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'index_3066
        '
        Me.index_3066.BackColor = System.Drawing.Color.Red
        Me.index_3066.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.index_3066.Cursor = System.Windows.Forms.Cursors.Help
        Me.index_3066.ForeColor = System.Drawing.Color.Black
        Me.index_3066.Location = New System.Drawing.Point(470, 370)
        Me.index_3066.Name = "index_3066"
        Me.index_3066.Size = New System.Drawing.Size(23, 23)
        Me.index_3066.TabIndex = 74
        Me.index_3066.Text = "?"
        Me.index_3066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3055
        '
        Me.affichage_texte_3055.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3055.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3055.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3055.Location = New System.Drawing.Point(40, 230)
        Me.affichage_texte_3055.Name = "affichage_texte_3055"
        Me.affichage_texte_3055.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3055.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3055.TabIndex = 242
        Me.affichage_texte_3055.Text = "3055 Interférence théorique engrènement"
        Me.affichage_texte_3055.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3055
        '
        Me.affichage_texte1_3055.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3055.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3055.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3055.Location = New System.Drawing.Point(400, 230)
        Me.affichage_texte1_3055.Name = "affichage_texte1_3055"
        Me.affichage_texte1_3055.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3055.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3055.TabIndex = 243
        Me.affichage_texte1_3055.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_epsilonG
        '
        Me.aff_epsilonG.AcceptsReturn = True
        Me.aff_epsilonG.BackColor = System.Drawing.Color.White
        Me.aff_epsilonG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_epsilonG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_epsilonG.ForeColor = System.Drawing.Color.Black
        Me.aff_epsilonG.Location = New System.Drawing.Point(500, 330)
        Me.aff_epsilonG.MaxLength = 0
        Me.aff_epsilonG.Name = "aff_epsilonG"
        Me.aff_epsilonG.ReadOnly = True
        Me.aff_epsilonG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_epsilonG.Size = New System.Drawing.Size(100, 23)
        Me.aff_epsilonG.TabIndex = 246
        '
        'affichage_texte1_3066
        '
        Me.affichage_texte1_3066.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3066.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3066.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3066.Location = New System.Drawing.Point(400, 370)
        Me.affichage_texte1_3066.Name = "affichage_texte1_3066"
        Me.affichage_texte1_3066.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3066.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3066.TabIndex = 244
        Me.affichage_texte1_3066.Text = "Jbt"
        Me.affichage_texte1_3066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_analyse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1300, 700)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_analyse"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_icone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
