Partial Class frm_matiere
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame21 = New System.Windows.Forms.GroupBox()
        Me.aff_info2 = New System.Windows.Forms.TextBox()
        Me.valeur_7 = New System.Windows.Forms.Label()
        Me.valeur_8 = New System.Windows.Forms.Label()
        Me.valeur_5 = New System.Windows.Forms.Label()
        Me.aff_commentaire = New System.Windows.Forms.Label()
        Me.valeur_6 = New System.Windows.Forms.Label()
        Me.valeur_3 = New System.Windows.Forms.Label()
        Me.valeur_4 = New System.Windows.Forms.Label()
        Me.valeur_1 = New System.Windows.Forms.Label()
        Me.valeur_2 = New System.Windows.Forms.Label()
        Me.valeur_10 = New System.Windows.Forms.Label()
        Me.valeur_9 = New System.Windows.Forms.Label()
        Me.valeur_12 = New System.Windows.Forms.Label()
        Me.valeur_11 = New System.Windows.Forms.Label()
        Me.valeur_14 = New System.Windows.Forms.Label()
        Me.valeur_13 = New System.Windows.Forms.Label()
        Me.valeur_16 = New System.Windows.Forms.Label()
        Me.valeur_15 = New System.Windows.Forms.Label()
        Me.valeur_17 = New System.Windows.Forms.Label()
        Me.valeur_19 = New System.Windows.Forms.Label()
        Me.aff_source = New System.Windows.Forms.Label()
        Me.aff_norme = New System.Windows.Forms.Label()
        Me.valeur_18 = New System.Windows.Forms.Label()
        Me.aff_unite = New System.Windows.Forms.Label()
        Me.valeur_20 = New System.Windows.Forms.Label()
        Me.valeur_21 = New System.Windows.Forms.Label()
        Me.valeur_22 = New System.Windows.Forms.Label()
        Me.valeur_23 = New System.Windows.Forms.Label()
        Me.barre_20 = New System.Windows.Forms.Label()
        Me.barre_21 = New System.Windows.Forms.Label()
        Me.barre_22 = New System.Windows.Forms.Label()
        Me.barre_23 = New System.Windows.Forms.Label()
        Me.nom_8 = New System.Windows.Forms.Label()
        Me.nom_7 = New System.Windows.Forms.Label()
        Me.nom_6 = New System.Windows.Forms.Label()
        Me.nom_5 = New System.Windows.Forms.Label()
        Me.nom_4 = New System.Windows.Forms.Label()
        Me.nom_3 = New System.Windows.Forms.Label()
        Me.nom_2 = New System.Windows.Forms.Label()
        Me.nom_1 = New System.Windows.Forms.Label()
        Me.nom_9 = New System.Windows.Forms.Label()
        Me.nom_10 = New System.Windows.Forms.Label()
        Me.nom_11 = New System.Windows.Forms.Label()
        Me.nom_12 = New System.Windows.Forms.Label()
        Me.nom_13 = New System.Windows.Forms.Label()
        Me.nom_14 = New System.Windows.Forms.Label()
        Me.nom_15 = New System.Windows.Forms.Label()
        Me.nom_16 = New System.Windows.Forms.Label()
        Me.nom_17 = New System.Windows.Forms.Label()
        Me.nom_18 = New System.Windows.Forms.Label()
        Me.nom_19 = New System.Windows.Forms.Label()
        Me.barre_7 = New System.Windows.Forms.Label()
        Me.barre_8 = New System.Windows.Forms.Label()
        Me.barre_5 = New System.Windows.Forms.Label()
        Me.barre_6 = New System.Windows.Forms.Label()
        Me.barre_3 = New System.Windows.Forms.Label()
        Me.barre_4 = New System.Windows.Forms.Label()
        Me.barre_1 = New System.Windows.Forms.Label()
        Me.barre_2 = New System.Windows.Forms.Label()
        Me.barre_10 = New System.Windows.Forms.Label()
        Me.barre_9 = New System.Windows.Forms.Label()
        Me.barre_12 = New System.Windows.Forms.Label()
        Me.barre_11 = New System.Windows.Forms.Label()
        Me.barre_14 = New System.Windows.Forms.Label()
        Me.barre_13 = New System.Windows.Forms.Label()
        Me.barre_16 = New System.Windows.Forms.Label()
        Me.barre_15 = New System.Windows.Forms.Label()
        Me.barre_17 = New System.Windows.Forms.Label()
        Me.barre_19 = New System.Windows.Forms.Label()
        Me.barre_18 = New System.Windows.Forms.Label()
        Me.ligne0 = New System.Windows.Forms.Label()
        Me.nom_0 = New System.Windows.Forms.Label()
        Me.ligne11 = New System.Windows.Forms.Label()
        Me.ligne6 = New System.Windows.Forms.Label()
        Me.ligne5 = New System.Windows.Forms.Label()
        Me.ligne4 = New System.Windows.Forms.Label()
        Me.ligne8 = New System.Windows.Forms.Label()
        Me.ligne9 = New System.Windows.Forms.Label()
        Me.ligne10 = New System.Windows.Forms.Label()
        Me.ligne7 = New System.Windows.Forms.Label()
        Me.ligne1 = New System.Windows.Forms.Label()
        Me.ligne2 = New System.Windows.Forms.Label()
        Me.ligne3 = New System.Windows.Forms.Label()
        Me.repere_0 = New System.Windows.Forms.Label()
        Me.repere_1 = New System.Windows.Forms.Label()
        Me.repere_2 = New System.Windows.Forms.Label()
        Me.repere_10 = New System.Windows.Forms.Label()
        Me.repere_9 = New System.Windows.Forms.Label()
        Me.repere_3 = New System.Windows.Forms.Label()
        Me.repere_4 = New System.Windows.Forms.Label()
        Me.repere_5 = New System.Windows.Forms.Label()
        Me.repere_6 = New System.Windows.Forms.Label()
        Me.repere_7 = New System.Windows.Forms.Label()
        Me.repere_8 = New System.Windows.Forms.Label()
        Me.nom_20 = New System.Windows.Forms.Label()
        Me.nom_21 = New System.Windows.Forms.Label()
        Me.nom_22 = New System.Windows.Forms.Label()
        Me.nom_23 = New System.Windows.Forms.Label()
        Me.Frame22 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2_13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_12 = New System.Windows.Forms.RadioButton()
        Me.Frame13 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P1 = New System.Windows.Forms.RadioButton()
        Me.Frame12 = New System.Windows.Forms.GroupBox()
        Me.graphique_SigmaH = New System.Windows.Forms.Panel()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.Frame11 = New System.Windows.Forms.GroupBox()
        Me.graphique_SigmaF = New System.Windows.Forms.Panel()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.aff_info1 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RadioButton1_A6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A1 = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RadioButton1_P10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_P0 = New System.Windows.Forms.RadioButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RadioButton1_A14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1_A12 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Frame21.SuspendLayout()
        Me.Frame22.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame12.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame11.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame21
        '
        Me.Frame21.BackColor = System.Drawing.Color.Transparent
        Me.Frame21.Controls.Add(Me.aff_info2)
        Me.Frame21.Controls.Add(Me.valeur_7)
        Me.Frame21.Controls.Add(Me.valeur_8)
        Me.Frame21.Controls.Add(Me.valeur_5)
        Me.Frame21.Controls.Add(Me.aff_commentaire)
        Me.Frame21.Controls.Add(Me.valeur_6)
        Me.Frame21.Controls.Add(Me.valeur_3)
        Me.Frame21.Controls.Add(Me.valeur_4)
        Me.Frame21.Controls.Add(Me.valeur_1)
        Me.Frame21.Controls.Add(Me.valeur_2)
        Me.Frame21.Controls.Add(Me.valeur_10)
        Me.Frame21.Controls.Add(Me.valeur_9)
        Me.Frame21.Controls.Add(Me.valeur_12)
        Me.Frame21.Controls.Add(Me.valeur_11)
        Me.Frame21.Controls.Add(Me.valeur_14)
        Me.Frame21.Controls.Add(Me.valeur_13)
        Me.Frame21.Controls.Add(Me.valeur_16)
        Me.Frame21.Controls.Add(Me.valeur_15)
        Me.Frame21.Controls.Add(Me.valeur_17)
        Me.Frame21.Controls.Add(Me.valeur_19)
        Me.Frame21.Controls.Add(Me.aff_source)
        Me.Frame21.Controls.Add(Me.aff_norme)
        Me.Frame21.Controls.Add(Me.valeur_18)
        Me.Frame21.Controls.Add(Me.aff_unite)
        Me.Frame21.Controls.Add(Me.valeur_20)
        Me.Frame21.Controls.Add(Me.valeur_21)
        Me.Frame21.Controls.Add(Me.valeur_22)
        Me.Frame21.Controls.Add(Me.valeur_23)
        Me.Frame21.Controls.Add(Me.barre_20)
        Me.Frame21.Controls.Add(Me.barre_21)
        Me.Frame21.Controls.Add(Me.barre_22)
        Me.Frame21.Controls.Add(Me.barre_23)
        Me.Frame21.Controls.Add(Me.nom_8)
        Me.Frame21.Controls.Add(Me.nom_7)
        Me.Frame21.Controls.Add(Me.nom_6)
        Me.Frame21.Controls.Add(Me.nom_5)
        Me.Frame21.Controls.Add(Me.nom_4)
        Me.Frame21.Controls.Add(Me.nom_3)
        Me.Frame21.Controls.Add(Me.nom_2)
        Me.Frame21.Controls.Add(Me.nom_1)
        Me.Frame21.Controls.Add(Me.nom_9)
        Me.Frame21.Controls.Add(Me.nom_10)
        Me.Frame21.Controls.Add(Me.nom_11)
        Me.Frame21.Controls.Add(Me.nom_12)
        Me.Frame21.Controls.Add(Me.nom_13)
        Me.Frame21.Controls.Add(Me.nom_14)
        Me.Frame21.Controls.Add(Me.nom_15)
        Me.Frame21.Controls.Add(Me.nom_16)
        Me.Frame21.Controls.Add(Me.nom_17)
        Me.Frame21.Controls.Add(Me.nom_18)
        Me.Frame21.Controls.Add(Me.nom_19)
        Me.Frame21.Controls.Add(Me.barre_7)
        Me.Frame21.Controls.Add(Me.barre_8)
        Me.Frame21.Controls.Add(Me.barre_5)
        Me.Frame21.Controls.Add(Me.barre_6)
        Me.Frame21.Controls.Add(Me.barre_3)
        Me.Frame21.Controls.Add(Me.barre_4)
        Me.Frame21.Controls.Add(Me.barre_1)
        Me.Frame21.Controls.Add(Me.barre_2)
        Me.Frame21.Controls.Add(Me.barre_10)
        Me.Frame21.Controls.Add(Me.barre_9)
        Me.Frame21.Controls.Add(Me.barre_12)
        Me.Frame21.Controls.Add(Me.barre_11)
        Me.Frame21.Controls.Add(Me.barre_14)
        Me.Frame21.Controls.Add(Me.barre_13)
        Me.Frame21.Controls.Add(Me.barre_16)
        Me.Frame21.Controls.Add(Me.barre_15)
        Me.Frame21.Controls.Add(Me.barre_17)
        Me.Frame21.Controls.Add(Me.barre_19)
        Me.Frame21.Controls.Add(Me.barre_18)
        Me.Frame21.Controls.Add(Me.ligne0)
        Me.Frame21.Controls.Add(Me.nom_0)
        Me.Frame21.Controls.Add(Me.ligne11)
        Me.Frame21.Controls.Add(Me.ligne6)
        Me.Frame21.Controls.Add(Me.ligne5)
        Me.Frame21.Controls.Add(Me.ligne4)
        Me.Frame21.Controls.Add(Me.ligne8)
        Me.Frame21.Controls.Add(Me.ligne9)
        Me.Frame21.Controls.Add(Me.ligne10)
        Me.Frame21.Controls.Add(Me.ligne7)
        Me.Frame21.Controls.Add(Me.ligne1)
        Me.Frame21.Controls.Add(Me.ligne2)
        Me.Frame21.Controls.Add(Me.ligne3)
        Me.Frame21.Controls.Add(Me.repere_0)
        Me.Frame21.Controls.Add(Me.repere_1)
        Me.Frame21.Controls.Add(Me.repere_2)
        Me.Frame21.Controls.Add(Me.repere_10)
        Me.Frame21.Controls.Add(Me.repere_9)
        Me.Frame21.Controls.Add(Me.repere_3)
        Me.Frame21.Controls.Add(Me.repere_4)
        Me.Frame21.Controls.Add(Me.repere_5)
        Me.Frame21.Controls.Add(Me.repere_6)
        Me.Frame21.Controls.Add(Me.repere_7)
        Me.Frame21.Controls.Add(Me.repere_8)
        Me.Frame21.Controls.Add(Me.nom_20)
        Me.Frame21.Controls.Add(Me.nom_21)
        Me.Frame21.Controls.Add(Me.nom_22)
        Me.Frame21.Controls.Add(Me.nom_23)
        Me.Frame21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame21.Location = New System.Drawing.Point(10, 20)
        Me.Frame21.Name = "Frame21"
        Me.Frame21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame21.Size = New System.Drawing.Size(750, 650)
        Me.Frame21.TabIndex = 31
        Me.Frame21.TabStop = False
        Me.Frame21.Text = "3206 Comparatif entre les principales familles de matières plastiques"
        '
        'aff_info2
        '
        Me.aff_info2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_info2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.aff_info2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_info2.Location = New System.Drawing.Point(30, 610)
        Me.aff_info2.Multiline = True
        Me.aff_info2.Name = "aff_info2"
        Me.aff_info2.ReadOnly = True
        Me.aff_info2.Size = New System.Drawing.Size(670, 30)
        Me.aff_info2.TabIndex = 185
        Me.aff_info2.Text = "Valeurs pour information seulement - Values for information only"
        Me.aff_info2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'valeur_7
        '
        Me.valeur_7.BackColor = System.Drawing.Color.Transparent
        Me.valeur_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_7.Location = New System.Drawing.Point(660, 190)
        Me.valeur_7.Name = "valeur_7"
        Me.valeur_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_7.Size = New System.Drawing.Size(100, 17)
        Me.valeur_7.TabIndex = 75
        Me.valeur_7.Text = "0"
        '
        'valeur_8
        '
        Me.valeur_8.BackColor = System.Drawing.Color.Transparent
        Me.valeur_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_8.Location = New System.Drawing.Point(660, 210)
        Me.valeur_8.Name = "valeur_8"
        Me.valeur_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_8.Size = New System.Drawing.Size(100, 17)
        Me.valeur_8.TabIndex = 74
        Me.valeur_8.Text = "0"
        '
        'valeur_5
        '
        Me.valeur_5.BackColor = System.Drawing.Color.Transparent
        Me.valeur_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_5.Location = New System.Drawing.Point(660, 150)
        Me.valeur_5.Name = "valeur_5"
        Me.valeur_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_5.Size = New System.Drawing.Size(100, 17)
        Me.valeur_5.TabIndex = 73
        Me.valeur_5.Text = "0"
        '
        'aff_commentaire
        '
        Me.aff_commentaire.BackColor = System.Drawing.Color.Transparent
        Me.aff_commentaire.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_commentaire.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aff_commentaire.Location = New System.Drawing.Point(10, 570)
        Me.aff_commentaire.Name = "aff_commentaire"
        Me.aff_commentaire.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_commentaire.Size = New System.Drawing.Size(750, 20)
        Me.aff_commentaire.TabIndex = 40
        Me.aff_commentaire.Text = "Remarque"
        '
        'valeur_6
        '
        Me.valeur_6.BackColor = System.Drawing.Color.Transparent
        Me.valeur_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_6.Location = New System.Drawing.Point(660, 170)
        Me.valeur_6.Name = "valeur_6"
        Me.valeur_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_6.Size = New System.Drawing.Size(100, 17)
        Me.valeur_6.TabIndex = 72
        Me.valeur_6.Text = "0"
        '
        'valeur_3
        '
        Me.valeur_3.BackColor = System.Drawing.Color.Transparent
        Me.valeur_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_3.Location = New System.Drawing.Point(660, 110)
        Me.valeur_3.Name = "valeur_3"
        Me.valeur_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_3.Size = New System.Drawing.Size(100, 17)
        Me.valeur_3.TabIndex = 71
        Me.valeur_3.Text = "0"
        '
        'valeur_4
        '
        Me.valeur_4.BackColor = System.Drawing.Color.Transparent
        Me.valeur_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_4.Location = New System.Drawing.Point(660, 130)
        Me.valeur_4.Name = "valeur_4"
        Me.valeur_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_4.Size = New System.Drawing.Size(100, 17)
        Me.valeur_4.TabIndex = 70
        Me.valeur_4.Text = "0"
        '
        'valeur_1
        '
        Me.valeur_1.BackColor = System.Drawing.Color.Transparent
        Me.valeur_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_1.Location = New System.Drawing.Point(660, 70)
        Me.valeur_1.Name = "valeur_1"
        Me.valeur_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_1.Size = New System.Drawing.Size(100, 17)
        Me.valeur_1.TabIndex = 69
        Me.valeur_1.Text = "0"
        '
        'valeur_2
        '
        Me.valeur_2.BackColor = System.Drawing.Color.Transparent
        Me.valeur_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_2.Location = New System.Drawing.Point(660, 90)
        Me.valeur_2.Name = "valeur_2"
        Me.valeur_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_2.Size = New System.Drawing.Size(100, 17)
        Me.valeur_2.TabIndex = 68
        Me.valeur_2.Text = "0"
        '
        'valeur_10
        '
        Me.valeur_10.BackColor = System.Drawing.Color.Transparent
        Me.valeur_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_10.Location = New System.Drawing.Point(660, 250)
        Me.valeur_10.Name = "valeur_10"
        Me.valeur_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_10.Size = New System.Drawing.Size(100, 17)
        Me.valeur_10.TabIndex = 66
        Me.valeur_10.Text = "0"
        '
        'valeur_9
        '
        Me.valeur_9.BackColor = System.Drawing.Color.Transparent
        Me.valeur_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_9.Location = New System.Drawing.Point(660, 230)
        Me.valeur_9.Name = "valeur_9"
        Me.valeur_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_9.Size = New System.Drawing.Size(100, 17)
        Me.valeur_9.TabIndex = 65
        Me.valeur_9.Text = "0"
        '
        'valeur_12
        '
        Me.valeur_12.BackColor = System.Drawing.Color.Transparent
        Me.valeur_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_12.Location = New System.Drawing.Point(660, 290)
        Me.valeur_12.Name = "valeur_12"
        Me.valeur_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_12.Size = New System.Drawing.Size(100, 17)
        Me.valeur_12.TabIndex = 64
        Me.valeur_12.Text = "0"
        '
        'valeur_11
        '
        Me.valeur_11.BackColor = System.Drawing.Color.Transparent
        Me.valeur_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_11.Location = New System.Drawing.Point(660, 270)
        Me.valeur_11.Name = "valeur_11"
        Me.valeur_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_11.Size = New System.Drawing.Size(100, 17)
        Me.valeur_11.TabIndex = 63
        Me.valeur_11.Text = "0"
        '
        'valeur_14
        '
        Me.valeur_14.BackColor = System.Drawing.Color.Transparent
        Me.valeur_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_14.Location = New System.Drawing.Point(660, 330)
        Me.valeur_14.Name = "valeur_14"
        Me.valeur_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_14.Size = New System.Drawing.Size(100, 17)
        Me.valeur_14.TabIndex = 62
        Me.valeur_14.Text = "0"
        '
        'valeur_13
        '
        Me.valeur_13.BackColor = System.Drawing.Color.Transparent
        Me.valeur_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_13.Location = New System.Drawing.Point(660, 310)
        Me.valeur_13.Name = "valeur_13"
        Me.valeur_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_13.Size = New System.Drawing.Size(100, 17)
        Me.valeur_13.TabIndex = 61
        Me.valeur_13.Text = "0"
        '
        'valeur_16
        '
        Me.valeur_16.BackColor = System.Drawing.Color.Transparent
        Me.valeur_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_16.Location = New System.Drawing.Point(660, 370)
        Me.valeur_16.Name = "valeur_16"
        Me.valeur_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_16.Size = New System.Drawing.Size(100, 17)
        Me.valeur_16.TabIndex = 60
        Me.valeur_16.Text = "0"
        '
        'valeur_15
        '
        Me.valeur_15.BackColor = System.Drawing.Color.Transparent
        Me.valeur_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_15.Location = New System.Drawing.Point(660, 350)
        Me.valeur_15.Name = "valeur_15"
        Me.valeur_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_15.Size = New System.Drawing.Size(100, 17)
        Me.valeur_15.TabIndex = 59
        Me.valeur_15.Text = "0"
        '
        'valeur_17
        '
        Me.valeur_17.BackColor = System.Drawing.Color.Transparent
        Me.valeur_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_17.Location = New System.Drawing.Point(660, 390)
        Me.valeur_17.Name = "valeur_17"
        Me.valeur_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_17.Size = New System.Drawing.Size(100, 17)
        Me.valeur_17.TabIndex = 58
        Me.valeur_17.Text = "0"
        '
        'valeur_19
        '
        Me.valeur_19.BackColor = System.Drawing.Color.Transparent
        Me.valeur_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_19.Location = New System.Drawing.Point(660, 430)
        Me.valeur_19.Name = "valeur_19"
        Me.valeur_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_19.Size = New System.Drawing.Size(100, 17)
        Me.valeur_19.TabIndex = 57
        Me.valeur_19.Text = "0"
        '
        'aff_source
        '
        Me.aff_source.BackColor = System.Drawing.Color.Transparent
        Me.aff_source.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_source.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aff_source.Location = New System.Drawing.Point(450, 540)
        Me.aff_source.Name = "aff_source"
        Me.aff_source.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_source.Size = New System.Drawing.Size(300, 20)
        Me.aff_source.TabIndex = 53
        Me.aff_source.Text = "Source"
        '
        'aff_norme
        '
        Me.aff_norme.BackColor = System.Drawing.Color.Transparent
        Me.aff_norme.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_norme.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aff_norme.Location = New System.Drawing.Point(10, 540)
        Me.aff_norme.Name = "aff_norme"
        Me.aff_norme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_norme.Size = New System.Drawing.Size(300, 20)
        Me.aff_norme.TabIndex = 54
        Me.aff_norme.Text = "Norme"
        '
        'valeur_18
        '
        Me.valeur_18.BackColor = System.Drawing.Color.Transparent
        Me.valeur_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_18.Location = New System.Drawing.Point(660, 410)
        Me.valeur_18.Name = "valeur_18"
        Me.valeur_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_18.Size = New System.Drawing.Size(100, 17)
        Me.valeur_18.TabIndex = 56
        Me.valeur_18.Text = "0"
        '
        'aff_unite
        '
        Me.aff_unite.BackColor = System.Drawing.Color.Transparent
        Me.aff_unite.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_unite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aff_unite.Location = New System.Drawing.Point(530, 30)
        Me.aff_unite.Name = "aff_unite"
        Me.aff_unite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_unite.Size = New System.Drawing.Size(200, 20)
        Me.aff_unite.TabIndex = 55
        Me.aff_unite.Text = "Unite"
        '
        'valeur_20
        '
        Me.valeur_20.BackColor = System.Drawing.Color.Transparent
        Me.valeur_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_20.Location = New System.Drawing.Point(660, 450)
        Me.valeur_20.Name = "valeur_20"
        Me.valeur_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_20.Size = New System.Drawing.Size(100, 17)
        Me.valeur_20.TabIndex = 39
        Me.valeur_20.Text = "0"
        '
        'valeur_21
        '
        Me.valeur_21.BackColor = System.Drawing.Color.Transparent
        Me.valeur_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_21.Location = New System.Drawing.Point(660, 470)
        Me.valeur_21.Name = "valeur_21"
        Me.valeur_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_21.Size = New System.Drawing.Size(100, 17)
        Me.valeur_21.TabIndex = 37
        Me.valeur_21.Text = "0"
        '
        'valeur_22
        '
        Me.valeur_22.BackColor = System.Drawing.Color.Transparent
        Me.valeur_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_22.Location = New System.Drawing.Point(660, 490)
        Me.valeur_22.Name = "valeur_22"
        Me.valeur_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_22.Size = New System.Drawing.Size(100, 17)
        Me.valeur_22.TabIndex = 35
        Me.valeur_22.Text = "0"
        '
        'valeur_23
        '
        Me.valeur_23.BackColor = System.Drawing.Color.Transparent
        Me.valeur_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valeur_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valeur_23.Location = New System.Drawing.Point(660, 510)
        Me.valeur_23.Name = "valeur_23"
        Me.valeur_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_23.Size = New System.Drawing.Size(100, 17)
        Me.valeur_23.TabIndex = 33
        Me.valeur_23.Text = "0"
        '
        'barre_20
        '
        Me.barre_20.BackColor = System.Drawing.Color.Red
        Me.barre_20.Location = New System.Drawing.Point(240, 450)
        Me.barre_20.Name = "barre_20"
        Me.barre_20.Size = New System.Drawing.Size(80, 15)
        Me.barre_20.TabIndex = 0
        '
        'barre_21
        '
        Me.barre_21.BackColor = System.Drawing.Color.Red
        Me.barre_21.Location = New System.Drawing.Point(240, 470)
        Me.barre_21.Name = "barre_21"
        Me.barre_21.Size = New System.Drawing.Size(80, 15)
        Me.barre_21.TabIndex = 1
        '
        'barre_22
        '
        Me.barre_22.BackColor = System.Drawing.Color.Red
        Me.barre_22.Location = New System.Drawing.Point(240, 490)
        Me.barre_22.Name = "barre_22"
        Me.barre_22.Size = New System.Drawing.Size(80, 15)
        Me.barre_22.TabIndex = 2
        '
        'barre_23
        '
        Me.barre_23.BackColor = System.Drawing.Color.Red
        Me.barre_23.Location = New System.Drawing.Point(240, 510)
        Me.barre_23.Name = "barre_23"
        Me.barre_23.Size = New System.Drawing.Size(80, 15)
        Me.barre_23.TabIndex = 3
        '
        'nom_8
        '
        Me.nom_8.BackColor = System.Drawing.Color.Transparent
        Me.nom_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_8.Location = New System.Drawing.Point(0, 210)
        Me.nom_8.Name = "nom_8"
        Me.nom_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_8.Size = New System.Drawing.Size(230, 17)
        Me.nom_8.TabIndex = 94
        Me.nom_8.Text = "nom"
        Me.nom_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_7
        '
        Me.nom_7.BackColor = System.Drawing.Color.Transparent
        Me.nom_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_7.Location = New System.Drawing.Point(0, 190)
        Me.nom_7.Name = "nom_7"
        Me.nom_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_7.Size = New System.Drawing.Size(230, 17)
        Me.nom_7.TabIndex = 93
        Me.nom_7.Text = "nom"
        Me.nom_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_6
        '
        Me.nom_6.BackColor = System.Drawing.Color.Transparent
        Me.nom_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_6.Location = New System.Drawing.Point(0, 170)
        Me.nom_6.Name = "nom_6"
        Me.nom_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_6.Size = New System.Drawing.Size(230, 17)
        Me.nom_6.TabIndex = 92
        Me.nom_6.Text = "nom"
        Me.nom_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_5
        '
        Me.nom_5.BackColor = System.Drawing.Color.Transparent
        Me.nom_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_5.Location = New System.Drawing.Point(0, 150)
        Me.nom_5.Name = "nom_5"
        Me.nom_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_5.Size = New System.Drawing.Size(230, 17)
        Me.nom_5.TabIndex = 91
        Me.nom_5.Text = "nom"
        Me.nom_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_4
        '
        Me.nom_4.BackColor = System.Drawing.Color.Transparent
        Me.nom_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_4.Location = New System.Drawing.Point(0, 130)
        Me.nom_4.Name = "nom_4"
        Me.nom_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_4.Size = New System.Drawing.Size(230, 17)
        Me.nom_4.TabIndex = 90
        Me.nom_4.Text = "nom"
        Me.nom_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_3
        '
        Me.nom_3.BackColor = System.Drawing.Color.Transparent
        Me.nom_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_3.Location = New System.Drawing.Point(0, 110)
        Me.nom_3.Name = "nom_3"
        Me.nom_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_3.Size = New System.Drawing.Size(230, 17)
        Me.nom_3.TabIndex = 89
        Me.nom_3.Text = "nom"
        Me.nom_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_2
        '
        Me.nom_2.BackColor = System.Drawing.Color.Transparent
        Me.nom_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_2.Location = New System.Drawing.Point(0, 90)
        Me.nom_2.Name = "nom_2"
        Me.nom_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_2.Size = New System.Drawing.Size(230, 17)
        Me.nom_2.TabIndex = 88
        Me.nom_2.Text = "nom"
        Me.nom_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_1
        '
        Me.nom_1.BackColor = System.Drawing.Color.Transparent
        Me.nom_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_1.Location = New System.Drawing.Point(0, 70)
        Me.nom_1.Name = "nom_1"
        Me.nom_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_1.Size = New System.Drawing.Size(230, 17)
        Me.nom_1.TabIndex = 87
        Me.nom_1.Text = "nom"
        Me.nom_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_9
        '
        Me.nom_9.BackColor = System.Drawing.Color.Transparent
        Me.nom_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_9.Location = New System.Drawing.Point(0, 230)
        Me.nom_9.Name = "nom_9"
        Me.nom_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_9.Size = New System.Drawing.Size(230, 17)
        Me.nom_9.TabIndex = 86
        Me.nom_9.Text = "nom"
        Me.nom_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_10
        '
        Me.nom_10.BackColor = System.Drawing.Color.Transparent
        Me.nom_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_10.Location = New System.Drawing.Point(0, 250)
        Me.nom_10.Name = "nom_10"
        Me.nom_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_10.Size = New System.Drawing.Size(230, 17)
        Me.nom_10.TabIndex = 85
        Me.nom_10.Text = "nom"
        Me.nom_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_11
        '
        Me.nom_11.BackColor = System.Drawing.Color.Transparent
        Me.nom_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_11.Location = New System.Drawing.Point(0, 270)
        Me.nom_11.Name = "nom_11"
        Me.nom_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_11.Size = New System.Drawing.Size(230, 17)
        Me.nom_11.TabIndex = 84
        Me.nom_11.Text = "nom"
        Me.nom_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_12
        '
        Me.nom_12.BackColor = System.Drawing.Color.Transparent
        Me.nom_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_12.Location = New System.Drawing.Point(0, 290)
        Me.nom_12.Name = "nom_12"
        Me.nom_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_12.Size = New System.Drawing.Size(230, 17)
        Me.nom_12.TabIndex = 83
        Me.nom_12.Text = "nom"
        Me.nom_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_13
        '
        Me.nom_13.BackColor = System.Drawing.Color.Transparent
        Me.nom_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_13.Location = New System.Drawing.Point(0, 310)
        Me.nom_13.Name = "nom_13"
        Me.nom_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_13.Size = New System.Drawing.Size(230, 17)
        Me.nom_13.TabIndex = 82
        Me.nom_13.Text = "nom"
        Me.nom_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_14
        '
        Me.nom_14.BackColor = System.Drawing.Color.Transparent
        Me.nom_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_14.Location = New System.Drawing.Point(0, 330)
        Me.nom_14.Name = "nom_14"
        Me.nom_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_14.Size = New System.Drawing.Size(230, 17)
        Me.nom_14.TabIndex = 81
        Me.nom_14.Text = "nom"
        Me.nom_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_15
        '
        Me.nom_15.BackColor = System.Drawing.Color.Transparent
        Me.nom_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_15.Location = New System.Drawing.Point(0, 350)
        Me.nom_15.Name = "nom_15"
        Me.nom_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_15.Size = New System.Drawing.Size(230, 17)
        Me.nom_15.TabIndex = 80
        Me.nom_15.Text = "nom"
        Me.nom_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_16
        '
        Me.nom_16.BackColor = System.Drawing.Color.Transparent
        Me.nom_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_16.Location = New System.Drawing.Point(0, 370)
        Me.nom_16.Name = "nom_16"
        Me.nom_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_16.Size = New System.Drawing.Size(230, 17)
        Me.nom_16.TabIndex = 79
        Me.nom_16.Text = "nom"
        Me.nom_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_17
        '
        Me.nom_17.BackColor = System.Drawing.Color.Transparent
        Me.nom_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_17.Location = New System.Drawing.Point(0, 390)
        Me.nom_17.Name = "nom_17"
        Me.nom_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_17.Size = New System.Drawing.Size(230, 17)
        Me.nom_17.TabIndex = 78
        Me.nom_17.Text = "nom"
        Me.nom_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_18
        '
        Me.nom_18.BackColor = System.Drawing.Color.Transparent
        Me.nom_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_18.Location = New System.Drawing.Point(0, 410)
        Me.nom_18.Name = "nom_18"
        Me.nom_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_18.Size = New System.Drawing.Size(230, 17)
        Me.nom_18.TabIndex = 77
        Me.nom_18.Text = "nom"
        Me.nom_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_19
        '
        Me.nom_19.BackColor = System.Drawing.Color.Transparent
        Me.nom_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_19.Location = New System.Drawing.Point(0, 430)
        Me.nom_19.Name = "nom_19"
        Me.nom_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_19.Size = New System.Drawing.Size(230, 17)
        Me.nom_19.TabIndex = 76
        Me.nom_19.Text = "nom"
        Me.nom_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'barre_7
        '
        Me.barre_7.BackColor = System.Drawing.Color.Red
        Me.barre_7.Location = New System.Drawing.Point(240, 190)
        Me.barre_7.Name = "barre_7"
        Me.barre_7.Size = New System.Drawing.Size(80, 15)
        Me.barre_7.TabIndex = 95
        '
        'barre_8
        '
        Me.barre_8.BackColor = System.Drawing.Color.Red
        Me.barre_8.Location = New System.Drawing.Point(240, 210)
        Me.barre_8.Name = "barre_8"
        Me.barre_8.Size = New System.Drawing.Size(80, 15)
        Me.barre_8.TabIndex = 96
        '
        'barre_5
        '
        Me.barre_5.BackColor = System.Drawing.Color.Red
        Me.barre_5.Location = New System.Drawing.Point(240, 150)
        Me.barre_5.Name = "barre_5"
        Me.barre_5.Size = New System.Drawing.Size(80, 15)
        Me.barre_5.TabIndex = 97
        '
        'barre_6
        '
        Me.barre_6.BackColor = System.Drawing.Color.Red
        Me.barre_6.Location = New System.Drawing.Point(240, 170)
        Me.barre_6.Name = "barre_6"
        Me.barre_6.Size = New System.Drawing.Size(80, 15)
        Me.barre_6.TabIndex = 98
        '
        'barre_3
        '
        Me.barre_3.BackColor = System.Drawing.Color.Red
        Me.barre_3.Location = New System.Drawing.Point(240, 110)
        Me.barre_3.Name = "barre_3"
        Me.barre_3.Size = New System.Drawing.Size(80, 15)
        Me.barre_3.TabIndex = 99
        '
        'barre_4
        '
        Me.barre_4.BackColor = System.Drawing.Color.Red
        Me.barre_4.Location = New System.Drawing.Point(240, 130)
        Me.barre_4.Name = "barre_4"
        Me.barre_4.Size = New System.Drawing.Size(80, 15)
        Me.barre_4.TabIndex = 100
        '
        'barre_1
        '
        Me.barre_1.BackColor = System.Drawing.Color.Red
        Me.barre_1.Location = New System.Drawing.Point(240, 70)
        Me.barre_1.Name = "barre_1"
        Me.barre_1.Size = New System.Drawing.Size(80, 15)
        Me.barre_1.TabIndex = 101
        '
        'barre_2
        '
        Me.barre_2.BackColor = System.Drawing.Color.Red
        Me.barre_2.Location = New System.Drawing.Point(240, 90)
        Me.barre_2.Name = "barre_2"
        Me.barre_2.Size = New System.Drawing.Size(80, 15)
        Me.barre_2.TabIndex = 102
        '
        'barre_10
        '
        Me.barre_10.BackColor = System.Drawing.Color.Red
        Me.barre_10.Location = New System.Drawing.Point(240, 250)
        Me.barre_10.Name = "barre_10"
        Me.barre_10.Size = New System.Drawing.Size(80, 15)
        Me.barre_10.TabIndex = 103
        '
        'barre_9
        '
        Me.barre_9.BackColor = System.Drawing.Color.Red
        Me.barre_9.Location = New System.Drawing.Point(240, 230)
        Me.barre_9.Name = "barre_9"
        Me.barre_9.Size = New System.Drawing.Size(80, 15)
        Me.barre_9.TabIndex = 104
        '
        'barre_12
        '
        Me.barre_12.BackColor = System.Drawing.Color.Red
        Me.barre_12.Location = New System.Drawing.Point(240, 290)
        Me.barre_12.Name = "barre_12"
        Me.barre_12.Size = New System.Drawing.Size(80, 15)
        Me.barre_12.TabIndex = 105
        '
        'barre_11
        '
        Me.barre_11.BackColor = System.Drawing.Color.Red
        Me.barre_11.Location = New System.Drawing.Point(240, 270)
        Me.barre_11.Name = "barre_11"
        Me.barre_11.Size = New System.Drawing.Size(80, 15)
        Me.barre_11.TabIndex = 106
        '
        'barre_14
        '
        Me.barre_14.BackColor = System.Drawing.Color.Red
        Me.barre_14.Location = New System.Drawing.Point(240, 330)
        Me.barre_14.Name = "barre_14"
        Me.barre_14.Size = New System.Drawing.Size(80, 15)
        Me.barre_14.TabIndex = 107
        '
        'barre_13
        '
        Me.barre_13.BackColor = System.Drawing.Color.Red
        Me.barre_13.Location = New System.Drawing.Point(240, 310)
        Me.barre_13.Name = "barre_13"
        Me.barre_13.Size = New System.Drawing.Size(80, 15)
        Me.barre_13.TabIndex = 108
        '
        'barre_16
        '
        Me.barre_16.BackColor = System.Drawing.Color.Red
        Me.barre_16.Location = New System.Drawing.Point(240, 370)
        Me.barre_16.Name = "barre_16"
        Me.barre_16.Size = New System.Drawing.Size(80, 15)
        Me.barre_16.TabIndex = 109
        '
        'barre_15
        '
        Me.barre_15.BackColor = System.Drawing.Color.Red
        Me.barre_15.Location = New System.Drawing.Point(240, 350)
        Me.barre_15.Name = "barre_15"
        Me.barre_15.Size = New System.Drawing.Size(80, 15)
        Me.barre_15.TabIndex = 110
        '
        'barre_17
        '
        Me.barre_17.BackColor = System.Drawing.Color.Red
        Me.barre_17.Location = New System.Drawing.Point(240, 390)
        Me.barre_17.Name = "barre_17"
        Me.barre_17.Size = New System.Drawing.Size(80, 15)
        Me.barre_17.TabIndex = 111
        '
        'barre_19
        '
        Me.barre_19.BackColor = System.Drawing.Color.Red
        Me.barre_19.Location = New System.Drawing.Point(240, 430)
        Me.barre_19.Name = "barre_19"
        Me.barre_19.Size = New System.Drawing.Size(80, 15)
        Me.barre_19.TabIndex = 112
        '
        'barre_18
        '
        Me.barre_18.BackColor = System.Drawing.Color.Red
        Me.barre_18.Location = New System.Drawing.Point(240, 410)
        Me.barre_18.Name = "barre_18"
        Me.barre_18.Size = New System.Drawing.Size(80, 15)
        Me.barre_18.TabIndex = 113
        '
        'ligne0
        '
        Me.ligne0.BackColor = System.Drawing.Color.Black
        Me.ligne0.Location = New System.Drawing.Point(240, 70)
        Me.ligne0.Name = "ligne0"
        Me.ligne0.Size = New System.Drawing.Size(1, 450)
        Me.ligne0.TabIndex = 114
        '
        'nom_0
        '
        Me.nom_0.BackColor = System.Drawing.Color.Transparent
        Me.nom_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_0.Location = New System.Drawing.Point(20, 30)
        Me.nom_0.Name = "nom_0"
        Me.nom_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_0.Size = New System.Drawing.Size(150, 20)
        Me.nom_0.TabIndex = 67
        Me.nom_0.Text = "Matière - Material"
        Me.nom_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ligne11
        '
        Me.ligne11.BackColor = System.Drawing.Color.Black
        Me.ligne11.Location = New System.Drawing.Point(240, 70)
        Me.ligne11.Name = "ligne11"
        Me.ligne11.Size = New System.Drawing.Size(400, 1)
        Me.ligne11.TabIndex = 115
        '
        'ligne6
        '
        Me.ligne6.BackColor = System.Drawing.SystemColors.WindowText
        Me.ligne6.Location = New System.Drawing.Point(480, 70)
        Me.ligne6.Name = "ligne6"
        Me.ligne6.Size = New System.Drawing.Size(1, 450)
        Me.ligne6.TabIndex = 116
        '
        'ligne5
        '
        Me.ligne5.BackColor = System.Drawing.SystemColors.WindowText
        Me.ligne5.Location = New System.Drawing.Point(440, 70)
        Me.ligne5.Name = "ligne5"
        Me.ligne5.Size = New System.Drawing.Size(1, 450)
        Me.ligne5.TabIndex = 117
        '
        'ligne4
        '
        Me.ligne4.BackColor = System.Drawing.Color.Black
        Me.ligne4.Location = New System.Drawing.Point(400, 70)
        Me.ligne4.Name = "ligne4"
        Me.ligne4.Size = New System.Drawing.Size(1, 450)
        Me.ligne4.TabIndex = 118
        '
        'ligne8
        '
        Me.ligne8.BackColor = System.Drawing.Color.Black
        Me.ligne8.Location = New System.Drawing.Point(560, 70)
        Me.ligne8.Name = "ligne8"
        Me.ligne8.Size = New System.Drawing.Size(1, 450)
        Me.ligne8.TabIndex = 119
        '
        'ligne9
        '
        Me.ligne9.BackColor = System.Drawing.SystemColors.WindowText
        Me.ligne9.Location = New System.Drawing.Point(600, 70)
        Me.ligne9.Name = "ligne9"
        Me.ligne9.Size = New System.Drawing.Size(1, 450)
        Me.ligne9.TabIndex = 120
        '
        'ligne10
        '
        Me.ligne10.BackColor = System.Drawing.SystemColors.WindowText
        Me.ligne10.Location = New System.Drawing.Point(640, 70)
        Me.ligne10.Name = "ligne10"
        Me.ligne10.Size = New System.Drawing.Size(1, 450)
        Me.ligne10.TabIndex = 121
        '
        'ligne7
        '
        Me.ligne7.BackColor = System.Drawing.SystemColors.WindowText
        Me.ligne7.Location = New System.Drawing.Point(520, 70)
        Me.ligne7.Name = "ligne7"
        Me.ligne7.Size = New System.Drawing.Size(1, 450)
        Me.ligne7.TabIndex = 122
        '
        'ligne1
        '
        Me.ligne1.BackColor = System.Drawing.Color.Black
        Me.ligne1.Location = New System.Drawing.Point(280, 70)
        Me.ligne1.Name = "ligne1"
        Me.ligne1.Size = New System.Drawing.Size(1, 450)
        Me.ligne1.TabIndex = 123
        '
        'ligne2
        '
        Me.ligne2.BackColor = System.Drawing.Color.Black
        Me.ligne2.Location = New System.Drawing.Point(320, 70)
        Me.ligne2.Name = "ligne2"
        Me.ligne2.Size = New System.Drawing.Size(1, 450)
        Me.ligne2.TabIndex = 124
        '
        'ligne3
        '
        Me.ligne3.BackColor = System.Drawing.SystemColors.WindowText
        Me.ligne3.Location = New System.Drawing.Point(360, 70)
        Me.ligne3.Name = "ligne3"
        Me.ligne3.Size = New System.Drawing.Size(1, 450)
        Me.ligne3.TabIndex = 125
        '
        'repere_0
        '
        Me.repere_0.BackColor = System.Drawing.Color.Transparent
        Me.repere_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_0.Location = New System.Drawing.Point(220, 50)
        Me.repere_0.Name = "repere_0"
        Me.repere_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_0.Size = New System.Drawing.Size(40, 20)
        Me.repere_0.TabIndex = 52
        Me.repere_0.Text = "0"
        Me.repere_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_1
        '
        Me.repere_1.BackColor = System.Drawing.Color.Transparent
        Me.repere_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_1.Location = New System.Drawing.Point(260, 50)
        Me.repere_1.Name = "repere_1"
        Me.repere_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_1.Size = New System.Drawing.Size(40, 20)
        Me.repere_1.TabIndex = 51
        Me.repere_1.Text = "00"
        Me.repere_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_2
        '
        Me.repere_2.BackColor = System.Drawing.Color.Transparent
        Me.repere_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_2.Location = New System.Drawing.Point(300, 50)
        Me.repere_2.Name = "repere_2"
        Me.repere_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_2.Size = New System.Drawing.Size(40, 20)
        Me.repere_2.TabIndex = 50
        Me.repere_2.Text = "00"
        Me.repere_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_10
        '
        Me.repere_10.BackColor = System.Drawing.Color.Transparent
        Me.repere_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_10.Location = New System.Drawing.Point(620, 50)
        Me.repere_10.Name = "repere_10"
        Me.repere_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_10.Size = New System.Drawing.Size(40, 20)
        Me.repere_10.TabIndex = 49
        Me.repere_10.Text = "00"
        Me.repere_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_9
        '
        Me.repere_9.BackColor = System.Drawing.Color.Transparent
        Me.repere_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_9.Location = New System.Drawing.Point(580, 50)
        Me.repere_9.Name = "repere_9"
        Me.repere_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_9.Size = New System.Drawing.Size(40, 20)
        Me.repere_9.TabIndex = 48
        Me.repere_9.Text = "00"
        Me.repere_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_3
        '
        Me.repere_3.BackColor = System.Drawing.Color.Transparent
        Me.repere_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_3.Location = New System.Drawing.Point(340, 50)
        Me.repere_3.Name = "repere_3"
        Me.repere_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_3.Size = New System.Drawing.Size(40, 20)
        Me.repere_3.TabIndex = 47
        Me.repere_3.Text = "00"
        Me.repere_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_4
        '
        Me.repere_4.BackColor = System.Drawing.Color.Transparent
        Me.repere_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_4.Location = New System.Drawing.Point(380, 50)
        Me.repere_4.Name = "repere_4"
        Me.repere_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_4.Size = New System.Drawing.Size(40, 20)
        Me.repere_4.TabIndex = 46
        Me.repere_4.Text = "00"
        Me.repere_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_5
        '
        Me.repere_5.BackColor = System.Drawing.Color.Transparent
        Me.repere_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_5.Location = New System.Drawing.Point(420, 50)
        Me.repere_5.Name = "repere_5"
        Me.repere_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_5.Size = New System.Drawing.Size(40, 20)
        Me.repere_5.TabIndex = 45
        Me.repere_5.Text = "00"
        Me.repere_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_6
        '
        Me.repere_6.BackColor = System.Drawing.Color.Transparent
        Me.repere_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_6.Location = New System.Drawing.Point(460, 50)
        Me.repere_6.Name = "repere_6"
        Me.repere_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_6.Size = New System.Drawing.Size(40, 20)
        Me.repere_6.TabIndex = 44
        Me.repere_6.Text = "00"
        Me.repere_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_7
        '
        Me.repere_7.BackColor = System.Drawing.Color.Transparent
        Me.repere_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_7.Location = New System.Drawing.Point(500, 50)
        Me.repere_7.Name = "repere_7"
        Me.repere_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_7.Size = New System.Drawing.Size(40, 20)
        Me.repere_7.TabIndex = 43
        Me.repere_7.Text = "00"
        Me.repere_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'repere_8
        '
        Me.repere_8.BackColor = System.Drawing.Color.Transparent
        Me.repere_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.repere_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repere_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.repere_8.Location = New System.Drawing.Point(540, 50)
        Me.repere_8.Name = "repere_8"
        Me.repere_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.repere_8.Size = New System.Drawing.Size(40, 20)
        Me.repere_8.TabIndex = 42
        Me.repere_8.Text = "00"
        Me.repere_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nom_20
        '
        Me.nom_20.BackColor = System.Drawing.Color.Transparent
        Me.nom_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_20.Location = New System.Drawing.Point(0, 450)
        Me.nom_20.Name = "nom_20"
        Me.nom_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_20.Size = New System.Drawing.Size(230, 17)
        Me.nom_20.TabIndex = 38
        Me.nom_20.Text = "nom"
        Me.nom_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_21
        '
        Me.nom_21.BackColor = System.Drawing.Color.Transparent
        Me.nom_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_21.Location = New System.Drawing.Point(0, 470)
        Me.nom_21.Name = "nom_21"
        Me.nom_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_21.Size = New System.Drawing.Size(230, 17)
        Me.nom_21.TabIndex = 36
        Me.nom_21.Text = "nom"
        Me.nom_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_22
        '
        Me.nom_22.BackColor = System.Drawing.Color.Transparent
        Me.nom_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_22.Location = New System.Drawing.Point(0, 490)
        Me.nom_22.Name = "nom_22"
        Me.nom_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_22.Size = New System.Drawing.Size(230, 17)
        Me.nom_22.TabIndex = 34
        Me.nom_22.Text = "nom"
        Me.nom_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'nom_23
        '
        Me.nom_23.BackColor = System.Drawing.Color.Transparent
        Me.nom_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.nom_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nom_23.Location = New System.Drawing.Point(0, 510)
        Me.nom_23.Name = "nom_23"
        Me.nom_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nom_23.Size = New System.Drawing.Size(230, 17)
        Me.nom_23.TabIndex = 32
        Me.nom_23.Text = "nom"
        Me.nom_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame22
        '
        Me.Frame22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame22.BackColor = System.Drawing.Color.Transparent
        Me.Frame22.Controls.Add(Me.RadioButton2_13)
        Me.Frame22.Controls.Add(Me.RadioButton2_17)
        Me.Frame22.Controls.Add(Me.RadioButton2_19)
        Me.Frame22.Controls.Add(Me.RadioButton2_3)
        Me.Frame22.Controls.Add(Me.RadioButton2_18)
        Me.Frame22.Controls.Add(Me.RadioButton2_2)
        Me.Frame22.Controls.Add(Me.RadioButton2_1)
        Me.Frame22.Controls.Add(Me.RadioButton2_16)
        Me.Frame22.Controls.Add(Me.RadioButton2_4)
        Me.Frame22.Controls.Add(Me.RadioButton2_7)
        Me.Frame22.Controls.Add(Me.RadioButton2_20)
        Me.Frame22.Controls.Add(Me.RadioButton2_8)
        Me.Frame22.Controls.Add(Me.RadioButton2_6)
        Me.Frame22.Controls.Add(Me.RadioButton2_15)
        Me.Frame22.Controls.Add(Me.RadioButton2_9)
        Me.Frame22.Controls.Add(Me.RadioButton2_5)
        Me.Frame22.Controls.Add(Me.RadioButton2_14)
        Me.Frame22.Controls.Add(Me.RadioButton2_10)
        Me.Frame22.Controls.Add(Me.RadioButton2_11)
        Me.Frame22.Controls.Add(Me.RadioButton2_12)
        Me.Frame22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame22.Location = New System.Drawing.Point(770, 20)
        Me.Frame22.Name = "Frame22"
        Me.Frame22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame22.Size = New System.Drawing.Size(605, 650)
        Me.Frame22.TabIndex = 12
        Me.Frame22.TabStop = False
        Me.Frame22.Text = "3208 Choix de caractéristiques"
        '
        'RadioButton2_13
        '
        Me.RadioButton2_13.Location = New System.Drawing.Point(10, 390)
        Me.RadioButton2_13.Name = "RadioButton2_13"
        Me.RadioButton2_13.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_13.TabIndex = 54
        Me.RadioButton2_13.TabStop = True
        Me.RadioButton2_13.Text = "T° fléchissement sous charge - Heat deflection temperature (0.45MPa)"
        Me.RadioButton2_13.UseVisualStyleBackColor = True
        '
        'RadioButton2_17
        '
        Me.RadioButton2_17.Location = New System.Drawing.Point(10, 510)
        Me.RadioButton2_17.Name = "RadioButton2_17"
        Me.RadioButton2_17.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_17.TabIndex = 53
        Me.RadioButton2_17.TabStop = True
        Me.RadioButton2_17.Text = "Absorbsion eau à saturation - Humidity absorption at saturation (23°C)"
        Me.RadioButton2_17.UseVisualStyleBackColor = True
        '
        'RadioButton2_19
        '
        Me.RadioButton2_19.Location = New System.Drawing.Point(10, 570)
        Me.RadioButton2_19.Name = "RadioButton2_19"
        Me.RadioButton2_19.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_19.TabIndex = 52
        Me.RadioButton2_19.TabStop = True
        Me.RadioButton2_19.Text = "Densité - Specific gravity"
        Me.RadioButton2_19.UseVisualStyleBackColor = True
        '
        'RadioButton2_3
        '
        Me.RadioButton2_3.Location = New System.Drawing.Point(10, 90)
        Me.RadioButton2_3.Name = "RadioButton2_3"
        Me.RadioButton2_3.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_3.TabIndex = 34
        Me.RadioButton2_3.TabStop = True
        Me.RadioButton2_3.Text = "Résistance flexion - Flexural strength"
        Me.RadioButton2_3.UseVisualStyleBackColor = True
        '
        'RadioButton2_18
        '
        Me.RadioButton2_18.Location = New System.Drawing.Point(10, 540)
        Me.RadioButton2_18.Name = "RadioButton2_18"
        Me.RadioButton2_18.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_18.TabIndex = 51
        Me.RadioButton2_18.TabStop = True
        Me.RadioButton2_18.Text = "Retrait de moulage - Mould shrinkage"
        Me.RadioButton2_18.UseVisualStyleBackColor = True
        '
        'RadioButton2_2
        '
        Me.RadioButton2_2.Location = New System.Drawing.Point(10, 60)
        Me.RadioButton2_2.Name = "RadioButton2_2"
        Me.RadioButton2_2.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_2.TabIndex = 33
        Me.RadioButton2_2.TabStop = True
        Me.RadioButton2_2.Text = "Allongement traction - Tensile elongation"
        Me.RadioButton2_2.UseVisualStyleBackColor = True
        '
        'RadioButton2_1
        '
        Me.RadioButton2_1.Location = New System.Drawing.Point(10, 30)
        Me.RadioButton2_1.Name = "RadioButton2_1"
        Me.RadioButton2_1.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_1.TabIndex = 32
        Me.RadioButton2_1.TabStop = True
        Me.RadioButton2_1.Text = "Module flexion - Flexural modulus"
        Me.RadioButton2_1.UseVisualStyleBackColor = True
        '
        'RadioButton2_16
        '
        Me.RadioButton2_16.Location = New System.Drawing.Point(10, 480)
        Me.RadioButton2_16.Name = "RadioButton2_16"
        Me.RadioButton2_16.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_16.TabIndex = 50
        Me.RadioButton2_16.TabStop = True
        Me.RadioButton2_16.Text = "Absorbsion eau - Humidity absorption (23°C, RH50)"
        Me.RadioButton2_16.UseVisualStyleBackColor = True
        '
        'RadioButton2_4
        '
        Me.RadioButton2_4.Location = New System.Drawing.Point(10, 120)
        Me.RadioButton2_4.Name = "RadioButton2_4"
        Me.RadioButton2_4.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_4.TabIndex = 38
        Me.RadioButton2_4.TabStop = True
        Me.RadioButton2_4.Text = "Résistance traction - Tensile strength"
        Me.RadioButton2_4.UseVisualStyleBackColor = True
        '
        'RadioButton2_7
        '
        Me.RadioButton2_7.Location = New System.Drawing.Point(10, 210)
        Me.RadioButton2_7.Name = "RadioButton2_7"
        Me.RadioButton2_7.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_7.TabIndex = 41
        Me.RadioButton2_7.TabStop = True
        Me.RadioButton2_7.Text = "Résistance chocs entaillé - Impact strength notched"
        Me.RadioButton2_7.UseVisualStyleBackColor = True
        '
        'RadioButton2_20
        '
        Me.RadioButton2_20.Location = New System.Drawing.Point(10, 600)
        Me.RadioButton2_20.Name = "RadioButton2_20"
        Me.RadioButton2_20.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_20.TabIndex = 49
        Me.RadioButton2_20.TabStop = True
        Me.RadioButton2_20.Text = "Coût comparatif - Comparative cost"
        Me.RadioButton2_20.UseVisualStyleBackColor = True
        '
        'RadioButton2_8
        '
        Me.RadioButton2_8.Location = New System.Drawing.Point(10, 240)
        Me.RadioButton2_8.Name = "RadioButton2_8"
        Me.RadioButton2_8.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_8.TabIndex = 42
        Me.RadioButton2_8.TabStop = True
        Me.RadioButton2_8.Text = "Résistance chocs non-entaillé - Impact strength unnotched"
        Me.RadioButton2_8.UseVisualStyleBackColor = True
        '
        'RadioButton2_6
        '
        Me.RadioButton2_6.Location = New System.Drawing.Point(10, 180)
        Me.RadioButton2_6.Name = "RadioButton2_6"
        Me.RadioButton2_6.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_6.TabIndex = 40
        Me.RadioButton2_6.TabStop = True
        Me.RadioButton2_6.Text = "Résistance cisaillement - Shear strength"
        Me.RadioButton2_6.UseVisualStyleBackColor = True
        '
        'RadioButton2_15
        '
        Me.RadioButton2_15.Location = New System.Drawing.Point(10, 450)
        Me.RadioButton2_15.Name = "RadioButton2_15"
        Me.RadioButton2_15.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_15.TabIndex = 48
        Me.RadioButton2_15.TabStop = True
        Me.RadioButton2_15.Text = "Coef. de dilatation - Coef. of thermal expansion"
        Me.RadioButton2_15.UseVisualStyleBackColor = True
        '
        'RadioButton2_9
        '
        Me.RadioButton2_9.Location = New System.Drawing.Point(10, 270)
        Me.RadioButton2_9.Name = "RadioButton2_9"
        Me.RadioButton2_9.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_9.TabIndex = 43
        Me.RadioButton2_9.TabStop = True
        Me.RadioButton2_9.Text = "Coef. frottement statique - Coef. of friction static"
        Me.RadioButton2_9.UseVisualStyleBackColor = True
        '
        'RadioButton2_5
        '
        Me.RadioButton2_5.Location = New System.Drawing.Point(10, 150)
        Me.RadioButton2_5.Name = "RadioButton2_5"
        Me.RadioButton2_5.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_5.TabIndex = 39
        Me.RadioButton2_5.TabStop = True
        Me.RadioButton2_5.Text = "Résistance compression - Compressive strength"
        Me.RadioButton2_5.UseVisualStyleBackColor = True
        '
        'RadioButton2_14
        '
        Me.RadioButton2_14.Location = New System.Drawing.Point(10, 420)
        Me.RadioButton2_14.Name = "RadioButton2_14"
        Me.RadioButton2_14.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_14.TabIndex = 47
        Me.RadioButton2_14.TabStop = True
        Me.RadioButton2_14.Text = "Conductivité thermique - Thermal conductivity"
        Me.RadioButton2_14.UseVisualStyleBackColor = True
        '
        'RadioButton2_10
        '
        Me.RadioButton2_10.Location = New System.Drawing.Point(10, 300)
        Me.RadioButton2_10.Name = "RadioButton2_10"
        Me.RadioButton2_10.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_10.TabIndex = 44
        Me.RadioButton2_10.TabStop = True
        Me.RadioButton2_10.Text = "Coef. frottement dynamique - Coef. of friction dynamic"
        Me.RadioButton2_10.UseVisualStyleBackColor = True
        '
        'RadioButton2_11
        '
        Me.RadioButton2_11.Location = New System.Drawing.Point(10, 330)
        Me.RadioButton2_11.Name = "RadioButton2_11"
        Me.RadioButton2_11.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_11.TabIndex = 45
        Me.RadioButton2_11.TabStop = True
        Me.RadioButton2_11.Text = "Facteur usure - Wear factor"
        Me.RadioButton2_11.UseVisualStyleBackColor = True
        '
        'RadioButton2_12
        '
        Me.RadioButton2_12.Location = New System.Drawing.Point(10, 360)
        Me.RadioButton2_12.Name = "RadioButton2_12"
        Me.RadioButton2_12.Size = New System.Drawing.Size(480, 20)
        Me.RadioButton2_12.TabIndex = 46
        Me.RadioButton2_12.TabStop = True
        Me.RadioButton2_12.Text = "T° fléchissement sous charge - Heat deflection temperature (1.80MPa)"
        Me.RadioButton2_12.UseVisualStyleBackColor = True
        '
        'Frame13
        '
        Me.Frame13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame13.BackColor = System.Drawing.Color.Transparent
        Me.Frame13.Controls.Add(Me.RadioButton3)
        Me.Frame13.Controls.Add(Me.RadioButton1)
        Me.Frame13.Controls.Add(Me.RadioButton2)
        Me.Frame13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame13.Location = New System.Drawing.Point(890, 20)
        Me.Frame13.Name = "Frame13"
        Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame13.Size = New System.Drawing.Size(463, 340)
        Me.Frame13.TabIndex = 0
        Me.Frame13.TabStop = False
        Me.Frame13.Text = "1631 classe de qualite materiau"
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton3.Location = New System.Drawing.Point(10, 230)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(443, 100)
        Me.RadioButton3.TabIndex = 16
        Me.RadioButton3.Text = "ME: utilisée dans le cas d’exigences devant être satisfaites lorsqu’une grande fi" & _
            "abilité de fonctionnement est requise."
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 30)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(443, 100)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "ML: utilisée pour de faibles exigences concernant la qualité et le traitement the" & _
            "rmique du matériau lors de la fabrication des roues dentées."
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Location = New System.Drawing.Point(10, 130)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(443, 100)
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "MQ: utilisée dans le cas d’exigences pouvant être satisfaites par des fabricants e" & _
            "xpérimentés à un coût modéré."
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1_P9
        '
        Me.RadioButton1_P9.Location = New System.Drawing.Point(650, 30)
        Me.RadioButton1_P9.Name = "RadioButton1_P9"
        Me.RadioButton1_P9.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P9.TabIndex = 20
        Me.RadioButton1_P9.Text = "PPS GF40"
        Me.RadioButton1_P9.UseVisualStyleBackColor = True
        '
        'RadioButton1_P4
        '
        Me.RadioButton1_P4.Location = New System.Drawing.Point(200, 90)
        Me.RadioButton1_P4.Name = "RadioButton1_P4"
        Me.RadioButton1_P4.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P4.TabIndex = 19
        Me.RadioButton1_P4.Text = "PA 6.6 GF50"
        Me.RadioButton1_P4.UseVisualStyleBackColor = True
        '
        'RadioButton1_P6
        '
        Me.RadioButton1_P6.Location = New System.Drawing.Point(350, 60)
        Me.RadioButton1_P6.Name = "RadioButton1_P6"
        Me.RadioButton1_P6.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P6.TabIndex = 18
        Me.RadioButton1_P6.Text = "PPA GF30"
        Me.RadioButton1_P6.UseVisualStyleBackColor = True
        '
        'RadioButton1_P7
        '
        Me.RadioButton1_P7.Location = New System.Drawing.Point(350, 90)
        Me.RadioButton1_P7.Name = "RadioButton1_P7"
        Me.RadioButton1_P7.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P7.TabIndex = 17
        Me.RadioButton1_P7.Text = "PPA GF50"
        Me.RadioButton1_P7.UseVisualStyleBackColor = True
        '
        'RadioButton1_P8
        '
        Me.RadioButton1_P8.Location = New System.Drawing.Point(500, 30)
        Me.RadioButton1_P8.Name = "RadioButton1_P8"
        Me.RadioButton1_P8.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P8.TabIndex = 16
        Me.RadioButton1_P8.Text = "PAA GF50"
        Me.RadioButton1_P8.UseVisualStyleBackColor = True
        '
        'RadioButton1_P3
        '
        Me.RadioButton1_P3.Location = New System.Drawing.Point(200, 60)
        Me.RadioButton1_P3.Name = "RadioButton1_P3"
        Me.RadioButton1_P3.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P3.TabIndex = 15
        Me.RadioButton1_P3.Text = "PA 6.6 GF30"
        Me.RadioButton1_P3.UseVisualStyleBackColor = True
        '
        'RadioButton1_P2
        '
        Me.RadioButton1_P2.Location = New System.Drawing.Point(200, 30)
        Me.RadioButton1_P2.Name = "RadioButton1_P2"
        Me.RadioButton1_P2.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P2.TabIndex = 14
        Me.RadioButton1_P2.Text = "PA 6.6"
        Me.RadioButton1_P2.UseVisualStyleBackColor = True
        '
        'RadioButton1_P1
        '
        Me.RadioButton1_P1.Checked = True
        Me.RadioButton1_P1.Location = New System.Drawing.Point(50, 30)
        Me.RadioButton1_P1.Name = "RadioButton1_P1"
        Me.RadioButton1_P1.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P1.TabIndex = 13
        Me.RadioButton1_P1.TabStop = True
        Me.RadioButton1_P1.Text = "POM"
        Me.RadioButton1_P1.UseVisualStyleBackColor = True
        '
        'Frame12
        '
        Me.Frame12.BackColor = System.Drawing.Color.Transparent
        Me.Frame12.Controls.Add(Me.graphique_SigmaH)
        Me.Frame12.Controls.Add(Me.Picture2)
        Me.Frame12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame12.Location = New System.Drawing.Point(470, 20)
        Me.Frame12.Name = "Frame12"
        Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame12.Size = New System.Drawing.Size(400, 460)
        Me.Frame12.TabIndex = 7
        Me.Frame12.TabStop = False
        Me.Frame12.Text = "3202 Résistance en compression"
        '
        'graphique_SigmaH
        '
        Me.graphique_SigmaH.Location = New System.Drawing.Point(10, 230)
        Me.graphique_SigmaH.Name = "graphique_SigmaH"
        Me.graphique_SigmaH.Size = New System.Drawing.Size(350, 200)
        Me.graphique_SigmaH.TabIndex = 184
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.Color.Transparent
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Location = New System.Drawing.Point(10, 20)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(350, 200)
        Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture2.TabIndex = 8
        Me.Picture2.TabStop = False
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.Color.Transparent
        Me.Frame11.Controls.Add(Me.graphique_SigmaF)
        Me.Frame11.Controls.Add(Me.Picture1)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame11.Location = New System.Drawing.Point(30, 20)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(400, 460)
        Me.Frame11.TabIndex = 5
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "3200 Résistance en flexion"
        '
        'graphique_SigmaF
        '
        Me.graphique_SigmaF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.graphique_SigmaF.Location = New System.Drawing.Point(10, 230)
        Me.graphique_SigmaF.Name = "graphique_SigmaF"
        Me.graphique_SigmaF.Size = New System.Drawing.Size(350, 209)
        Me.graphique_SigmaF.TabIndex = 185
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.Transparent
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(10, 20)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(350, 200)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture1.TabIndex = 6
        Me.Picture1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.aff_info1)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Controls.Add(Me.Frame12)
        Me.Panel1.Controls.Add(Me.Frame11)
        Me.Panel1.Controls.Add(Me.Frame13)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1384, 680)
        Me.Panel1.TabIndex = 32
        '
        'aff_info1
        '
        Me.aff_info1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_info1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.aff_info1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_info1.Location = New System.Drawing.Point(890, 370)
        Me.aff_info1.Multiline = True
        Me.aff_info1.Name = "aff_info1"
        Me.aff_info1.ReadOnly = True
        Me.aff_info1.Size = New System.Drawing.Size(463, 70)
        Me.aff_info1.TabIndex = 184
        Me.aff_info1.Text = "Valeurs pour information seulement" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values for i" & _
            "nformation only"
        Me.aff_info1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(300, 21)
        Me.TabControl1.Location = New System.Drawing.Point(0, 490)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1384, 190)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 183
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RadioButton1_A6)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A11)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A10)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A9)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A8)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A7)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A5)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A4)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A3)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A2)
        Me.TabPage1.Controls.Add(Me.RadioButton1_A1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1376, 161)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1632 aciers"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RadioButton1_A6
        '
        Me.RadioButton1_A6.AutoSize = True
        Me.RadioButton1_A6.Location = New System.Drawing.Point(30, 130)
        Me.RadioButton1_A6.Name = "RadioButton1_A6"
        Me.RadioButton1_A6.Size = New System.Drawing.Size(290, 21)
        Me.RadioButton1_A6.TabIndex = 24
        Me.RadioButton1_A6.Text = "aciers alliés moulés traités dans la masse"
        Me.RadioButton1_A6.UseVisualStyleBackColor = True
        '
        'RadioButton1_A11
        '
        Me.RadioButton1_A11.AutoSize = True
        Me.RadioButton1_A11.Location = New System.Drawing.Point(660, 110)
        Me.RadioButton1_A11.Name = "RadioButton1_A11"
        Me.RadioButton1_A11.Size = New System.Drawing.Size(342, 21)
        Me.RadioButton1_A11.TabIndex = 23
        Me.RadioButton1_A11.Text = "aciers forgés nitro-carburés traités dans la masse"
        Me.RadioButton1_A11.UseVisualStyleBackColor = True
        '
        'RadioButton1_A10
        '
        Me.RadioButton1_A10.AutoSize = True
        Me.RadioButton1_A10.Location = New System.Drawing.Point(660, 90)
        Me.RadioButton1_A10.Name = "RadioButton1_A10"
        Me.RadioButton1_A10.Size = New System.Drawing.Size(257, 21)
        Me.RadioButton1_A10.TabIndex = 22
        Me.RadioButton1_A10.Text = "aciers traités dans la masse nitrurés"
        Me.RadioButton1_A10.UseVisualStyleBackColor = True
        '
        'RadioButton1_A9
        '
        Me.RadioButton1_A9.AutoSize = True
        Me.RadioButton1_A9.Location = New System.Drawing.Point(660, 60)
        Me.RadioButton1_A9.Name = "RadioButton1_A9"
        Me.RadioButton1_A9.Size = New System.Drawing.Size(163, 21)
        Me.RadioButton1_A9.TabIndex = 21
        Me.RadioButton1_A9.Text = "aciers forgés nitrurés"
        Me.RadioButton1_A9.UseVisualStyleBackColor = True
        '
        'RadioButton1_A8
        '
        Me.RadioButton1_A8.AutoSize = True
        Me.RadioButton1_A8.Location = New System.Drawing.Point(660, 40)
        Me.RadioButton1_A8.Name = "RadioButton1_A8"
        Me.RadioButton1_A8.Size = New System.Drawing.Size(442, 21)
        Me.RadioButton1_A8.TabIndex = 20
        Me.RadioButton1_A8.Text = "aciers forgés et aciers moulés durcis à la flamme ou par induction"
        Me.RadioButton1_A8.UseVisualStyleBackColor = True
        '
        'RadioButton1_A7
        '
        Me.RadioButton1_A7.AutoSize = True
        Me.RadioButton1_A7.Location = New System.Drawing.Point(660, 10)
        Me.RadioButton1_A7.Name = "RadioButton1_A7"
        Me.RadioButton1_A7.Size = New System.Drawing.Size(343, 21)
        Me.RadioButton1_A7.TabIndex = 19
        Me.RadioButton1_A7.Text = "aciers forgés cémentés, dureté à cœur >= 30HRC"
        Me.RadioButton1_A7.UseVisualStyleBackColor = True
        '
        'RadioButton1_A5
        '
        Me.RadioButton1_A5.AutoSize = True
        Me.RadioButton1_A5.Location = New System.Drawing.Point(30, 110)
        Me.RadioButton1_A5.Name = "RadioButton1_A5"
        Me.RadioButton1_A5.Size = New System.Drawing.Size(330, 21)
        Me.RadioButton1_A5.TabIndex = 18
        Me.RadioButton1_A5.Text = "aciers au carbone moulés traités dans la masse"
        Me.RadioButton1_A5.UseVisualStyleBackColor = True
        '
        'RadioButton1_A4
        '
        Me.RadioButton1_A4.AutoSize = True
        Me.RadioButton1_A4.Location = New System.Drawing.Point(30, 80)
        Me.RadioButton1_A4.Name = "RadioButton1_A4"
        Me.RadioButton1_A4.Size = New System.Drawing.Size(285, 21)
        Me.RadioButton1_A4.TabIndex = 17
        Me.RadioButton1_A4.Text = "aciers alliés forgés traités dans la masse"
        Me.RadioButton1_A4.UseVisualStyleBackColor = True
        '
        'RadioButton1_A3
        '
        Me.RadioButton1_A3.AutoSize = True
        Me.RadioButton1_A3.Location = New System.Drawing.Point(30, 60)
        Me.RadioButton1_A3.Name = "RadioButton1_A3"
        Me.RadioButton1_A3.Size = New System.Drawing.Size(325, 21)
        Me.RadioButton1_A3.TabIndex = 16
        Me.RadioButton1_A3.Text = "aciers au carbone forgés traités dans la masse"
        Me.RadioButton1_A3.UseVisualStyleBackColor = True
        '
        'RadioButton1_A2
        '
        Me.RadioButton1_A2.AutoSize = True
        Me.RadioButton1_A2.Location = New System.Drawing.Point(30, 30)
        Me.RadioButton1_A2.Name = "RadioButton1_A2"
        Me.RadioButton1_A2.Size = New System.Drawing.Size(116, 21)
        Me.RadioButton1_A2.TabIndex = 15
        Me.RadioButton1_A2.Text = "aciers moulés"
        Me.RadioButton1_A2.UseVisualStyleBackColor = True
        '
        'RadioButton1_A1
        '
        Me.RadioButton1_A1.AutoSize = True
        Me.RadioButton1_A1.Checked = True
        Me.RadioButton1_A1.Location = New System.Drawing.Point(30, 10)
        Me.RadioButton1_A1.Name = "RadioButton1_A1"
        Me.RadioButton1_A1.Size = New System.Drawing.Size(354, 21)
        Me.RadioButton1_A1.TabIndex = 13
        Me.RadioButton1_A1.TabStop = True
        Me.RadioButton1_A1.Text = "aciers à faible teneur en carbone normalisés forgés"
        Me.RadioButton1_A1.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RadioButton1_P10)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P5)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P0)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P6)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P1)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P9)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P2)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P4)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P7)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P3)
        Me.TabPage3.Controls.Add(Me.RadioButton1_P8)
        Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1376, 161)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "1633 plastiques"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RadioButton1_P10
        '
        Me.RadioButton1_P10.Location = New System.Drawing.Point(800, 30)
        Me.RadioButton1_P10.Name = "RadioButton1_P10"
        Me.RadioButton1_P10.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P10.TabIndex = 23
        Me.RadioButton1_P10.Text = "PA9T"
        Me.RadioButton1_P10.UseVisualStyleBackColor = True
        '
        'RadioButton1_P5
        '
        Me.RadioButton1_P5.Location = New System.Drawing.Point(350, 30)
        Me.RadioButton1_P5.Name = "RadioButton1_P5"
        Me.RadioButton1_P5.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P5.TabIndex = 22
        Me.RadioButton1_P5.Text = "PPA"
        Me.RadioButton1_P5.UseVisualStyleBackColor = True
        '
        'RadioButton1_P0
        '
        Me.RadioButton1_P0.Location = New System.Drawing.Point(1100, 30)
        Me.RadioButton1_P0.Name = "RadioButton1_P0"
        Me.RadioButton1_P0.Size = New System.Drawing.Size(130, 20)
        Me.RadioButton1_P0.TabIndex = 21
        Me.RadioButton1_P0.Text = "ACIERS"
        Me.RadioButton1_P0.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RadioButton1_A14)
        Me.TabPage2.Controls.Add(Me.RadioButton1_A13)
        Me.TabPage2.Controls.Add(Me.RadioButton1_A12)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1355, 161)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "1634 autres matieres"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RadioButton1_A14
        '
        Me.RadioButton1_A14.AutoSize = True
        Me.RadioButton1_A14.Location = New System.Drawing.Point(30, 70)
        Me.RadioButton1_A14.Name = "RadioButton1_A14"
        Me.RadioButton1_A14.Size = New System.Drawing.Size(96, 21)
        Me.RadioButton1_A14.TabIndex = 19
        Me.RadioButton1_A14.Text = "fonte grise"
        Me.RadioButton1_A14.UseVisualStyleBackColor = True
        '
        'RadioButton1_A13
        '
        Me.RadioButton1_A13.AutoSize = True
        Me.RadioButton1_A13.Location = New System.Drawing.Point(30, 40)
        Me.RadioButton1_A13.Name = "RadioButton1_A13"
        Me.RadioButton1_A13.Size = New System.Drawing.Size(199, 21)
        Me.RadioButton1_A13.TabIndex = 18
        Me.RadioButton1_A13.Text = "fonte à graphite sphéroidal"
        Me.RadioButton1_A13.UseVisualStyleBackColor = True
        '
        'RadioButton1_A12
        '
        Me.RadioButton1_A12.AutoSize = True
        Me.RadioButton1_A12.Location = New System.Drawing.Point(30, 10)
        Me.RadioButton1_A12.Name = "RadioButton1_A12"
        Me.RadioButton1_A12.Size = New System.Drawing.Size(125, 21)
        Me.RadioButton1_A12.TabIndex = 17
        Me.RadioButton1_A12.Text = "fonte malléable"
        Me.RadioButton1_A12.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Frame21)
        Me.Panel2.Controls.Add(Me.Frame22)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 680)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1384, 680)
        Me.Panel2.TabIndex = 33
        '
        'frm_matiere
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1405, 800)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_matiere"
        Me.Frame21.ResumeLayout(False)
        Me.Frame21.PerformLayout()
        Me.Frame22.ResumeLayout(False)
        Me.Frame13.ResumeLayout(False)
        Me.Frame12.ResumeLayout(False)
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame11.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
