Partial Class frm_tolerance
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tolerance))
        Me.affichage_texte3_1221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_1216
        '
        Me.affichage_texte3_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1216.Location = New System.Drawing.Point(240, 310)
        Me.affichage_texte3_1216.Name = "affichage_texte3_1216"
        Me.affichage_texte3_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1216.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte3_1216.TabIndex = 100
        Me.affichage_texte3_1216.Text = "1216 pignon"
        Me.affichage_texte3_1216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_1221
        '
        Me.affichage_texte1_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1221.Location = New System.Drawing.Point(240, 220)
        Me.affichage_texte1_1221.Name = "affichage_texte1_1221"
        Me.affichage_texte1_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1221.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte1_1221.TabIndex = 97
        Me.affichage_texte1_1221.Text = "1221 roue"
        Me.affichage_texte1_1221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_1216
        '
        Me.affichage_texte1_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1216.Location = New System.Drawing.Point(240, 190)
        Me.affichage_texte1_1216.Name = "affichage_texte1_1216"
        Me.affichage_texte1_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1216.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte1_1216.TabIndex = 96
        Me.affichage_texte1_1216.Text = "1216 pignon"
        Me.affichage_texte1_1216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3999
        '
        Me.affichage_texte2_3999.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3999.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3999.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3999.Location = New System.Drawing.Point(680, 50)
        Me.affichage_texte2_3999.Name = "affichage_texte2_3999"
        Me.affichage_texte2_3999.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3999.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte2_3999.TabIndex = 95
        Me.affichage_texte2_3999.Text = "3999 probable"
        Me.affichage_texte2_3999.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte2_3998
        '
        Me.affichage_texte2_3998.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3998.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3998.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3998.Location = New System.Drawing.Point(790, 50)
        Me.affichage_texte2_3998.Name = "affichage_texte2_3998"
        Me.affichage_texte2_3998.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3998.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte2_3998.TabIndex = 94
        Me.affichage_texte2_3998.Text = "3998 arithm"
        Me.affichage_texte2_3998.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte1_3998
        '
        Me.affichage_texte1_3998.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3998.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3998.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3998.Location = New System.Drawing.Point(330, 50)
        Me.affichage_texte1_3998.Name = "affichage_texte1_3998"
        Me.affichage_texte1_3998.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3998.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3998.TabIndex = 92
        Me.affichage_texte1_3998.Text = "3998 arithm"
        Me.affichage_texte1_3998.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_3056
        '
        Me.affichage_texte_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3056.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3056.Location = New System.Drawing.Point(20, 100)
        Me.affichage_texte_3056.Name = "affichage_texte_3056"
        Me.affichage_texte_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3056.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3056.TabIndex = 85
        Me.affichage_texte_3056.Text = "3056 Rapport de conduite apparent"
        Me.affichage_texte_3056.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3060
        '
        Me.affichage_texte_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3060.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3060.Location = New System.Drawing.Point(20, 130)
        Me.affichage_texte_3060.Name = "affichage_texte_3060"
        Me.affichage_texte_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3060.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3060.TabIndex = 84
        Me.affichage_texte_3060.Text = "3060 Rapport de conduite total"
        Me.affichage_texte_3060.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3066
        '
        Me.affichage_texte_3066.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3066.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3066.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3066.Location = New System.Drawing.Point(20, 160)
        Me.affichage_texte_3066.Name = "affichage_texte_3066"
        Me.affichage_texte_3066.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3066.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3066.TabIndex = 83
        Me.affichage_texte_3066.Text = "3066 Jeu de battement dans le plan apparent"
        Me.affichage_texte_3066.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3055
        '
        Me.affichage_texte_3055.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3055.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3055.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3055.Location = New System.Drawing.Point(20, 70)
        Me.affichage_texte_3055.Name = "affichage_texte_3055"
        Me.affichage_texte_3055.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3055.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3055.TabIndex = 82
        Me.affichage_texte_3055.Text = "3055 Interférence théorique engrènement"
        Me.affichage_texte_3055.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3078
        '
        Me.affichage_texte_3078.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3078.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3078.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3078.Location = New System.Drawing.Point(20, 250)
        Me.affichage_texte_3078.Name = "affichage_texte_3078"
        Me.affichage_texte_3078.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3078.Size = New System.Drawing.Size(220, 50)
        Me.affichage_texte_3078.TabIndex = 81
        Me.affichage_texte_3078.Text = "3078 Jeu au rayon actif de pied"
        Me.affichage_texte_3078.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3080
        '
        Me.affichage_texte_3080.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3080.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3080.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3080.Location = New System.Drawing.Point(20, 200)
        Me.affichage_texte_3080.Name = "affichage_texte_3080"
        Me.affichage_texte_3080.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3080.Size = New System.Drawing.Size(220, 50)
        Me.affichage_texte_3080.TabIndex = 80
        Me.affichage_texte_3080.Text = "3080 Jeu au fond de dent"
        Me.affichage_texte_3080.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3074
        '
        Me.affichage_texte_3074.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3074.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3074.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3074.Location = New System.Drawing.Point(20, 310)
        Me.affichage_texte_3074.Name = "affichage_texte_3074"
        Me.affichage_texte_3074.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3074.Size = New System.Drawing.Size(220, 50)
        Me.affichage_texte_3074.TabIndex = 79
        Me.affichage_texte_3074.Text = "3074 Glissement spécifique maxi"
        Me.affichage_texte_3074.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_1221
        '
        Me.affichage_texte2_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1221.Location = New System.Drawing.Point(240, 280)
        Me.affichage_texte2_1221.Name = "affichage_texte2_1221"
        Me.affichage_texte2_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1221.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte2_1221.TabIndex = 78
        Me.affichage_texte2_1221.Text = "1221 roue"
        Me.affichage_texte2_1221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_1216
        '
        Me.affichage_texte2_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1216.Location = New System.Drawing.Point(240, 250)
        Me.affichage_texte2_1216.Name = "affichage_texte2_1216"
        Me.affichage_texte2_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1216.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte2_1216.TabIndex = 77
        Me.affichage_texte2_1216.Text = "1216 pignon"
        Me.affichage_texte2_1216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.Panel4_3)
        Me.TabPage4.Controls.Add(Me.Panel4_1)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1292, 627)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "2830 analyse graphique"
        '
        'Panel4_3
        '
        Me.Panel4_3.Controls.Add(Me.Button1)
        Me.Panel4_3.Controls.Add(Me.Panel4_2)
        Me.Panel4_3.Controls.Add(Me.Button44)
        Me.Panel4_3.Controls.Add(Me.Picture2)
        Me.Panel4_3.Location = New System.Drawing.Point(10, 10)
        Me.Panel4_3.Name = "Panel4_3"
        Me.Panel4_3.Size = New System.Drawing.Size(620, 500)
        Me.Panel4_3.TabIndex = 178
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button1.Location = New System.Drawing.Point(580, 420)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(28, 28)
        Me.Button1.TabIndex = 169
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel4_2
        '
        Me.Panel4_2.Controls.Add(Me.PictureBox5)
        Me.Panel4_2.Controls.Add(Me.PictureBox6)
        Me.Panel4_2.Controls.Add(Me.RadioButton4_1)
        Me.Panel4_2.Controls.Add(Me.RadioButton4_2)
        Me.Panel4_2.Location = New System.Drawing.Point(10, 420)
        Me.Panel4_2.Name = "Panel4_2"
        Me.Panel4_2.Size = New System.Drawing.Size(540, 69)
        Me.Panel4_2.TabIndex = 4
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(270, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox5.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 274
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 273
        Me.PictureBox6.TabStop = False
        '
        'RadioButton4_1
        '
        Me.RadioButton4_1.Checked = True
        Me.RadioButton4_1.Location = New System.Drawing.Point(64, 3)
        Me.RadioButton4_1.Name = "RadioButton4_1"
        Me.RadioButton4_1.Size = New System.Drawing.Size(200, 50)
        Me.RadioButton4_1.TabIndex = 1
        Me.RadioButton4_1.TabStop = True
        Me.RadioButton4_1.Text = "1940 analyse pignon - satellites"
        Me.RadioButton4_1.UseVisualStyleBackColor = True
        '
        'RadioButton4_2
        '
        Me.RadioButton4_2.Location = New System.Drawing.Point(336, 3)
        Me.RadioButton4_2.Name = "RadioButton4_2"
        Me.RadioButton4_2.Size = New System.Drawing.Size(200, 50)
        Me.RadioButton4_2.TabIndex = 0
        Me.RadioButton4_2.Text = "1941 analyse satellites couronne"
        Me.RadioButton4_2.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.BackgroundImage = CType(resources.GetObject("Button44.BackgroundImage"), System.Drawing.Image)
        Me.Button44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button44.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button44.Location = New System.Drawing.Point(550, 420)
        Me.Button44.Name = "Button44"
        Me.Button44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button44.Size = New System.Drawing.Size(28, 28)
        Me.Button44.TabIndex = 168
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.Color.White
        Me.Picture2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.ForeColor = System.Drawing.Color.Black
        Me.Picture2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Picture2.Location = New System.Drawing.Point(10, 10)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(600, 400)
        Me.Picture2.TabIndex = 3
        '
        'Panel4_1
        '
        Me.Panel4_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4_1.Controls.Add(Me.Button40)
        Me.Panel4_1.Controls.Add(Me.Button43)
        Me.Panel4_1.Controls.Add(Me.Button42)
        Me.Panel4_1.Controls.Add(Me.Button41)
        Me.Panel4_1.Controls.Add(Me.affichage_texte_2850)
        Me.Panel4_1.Controls.Add(Me.GroupBox4_1)
        Me.Panel4_1.Controls.Add(Me.GroupBox4_2)
        Me.Panel4_1.Location = New System.Drawing.Point(830, 10)
        Me.Panel4_1.Name = "Panel4_1"
        Me.Panel4_1.Size = New System.Drawing.Size(450, 500)
        Me.Panel4_1.TabIndex = 177
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Transparent
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.Location = New System.Drawing.Point(120, 430)
        Me.Button40.Name = "Button40"
        Me.Button40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button40.Size = New System.Drawing.Size(160, 30)
        Me.Button40.TabIndex = 273
        Me.Button40.Text = "3094 options calculs"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Transparent
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button43.Location = New System.Drawing.Point(280, 460)
        Me.Button43.Name = "Button43"
        Me.Button43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button43.Size = New System.Drawing.Size(160, 30)
        Me.Button43.TabIndex = 252
        Me.Button43.Text = "2860 tracage dents"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Transparent
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button42.Location = New System.Drawing.Point(280, 430)
        Me.Button42.Name = "Button42"
        Me.Button42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button42.Size = New System.Drawing.Size(160, 30)
        Me.Button42.TabIndex = 270
        Me.Button42.Text = "1800 Export"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(120, 460)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(160, 30)
        Me.Button41.TabIndex = 174
        Me.Button41.Text = "2091 options affichage"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'affichage_texte_2850
        '
        Me.affichage_texte_2850.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2850.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2850.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_2850.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_2850.Name = "affichage_texte_2850"
        Me.affichage_texte_2850.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2850.Size = New System.Drawing.Size(360, 20)
        Me.affichage_texte_2850.TabIndex = 166
        Me.affichage_texte_2850.Text = "2850 Graphique de l'évolution de chaque critère"
        Me.affichage_texte_2850.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox4_1
        '
        Me.GroupBox4_1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4_1.Controls.Add(Me.Cbo_abcisse)
        Me.GroupBox4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4_1.Location = New System.Drawing.Point(10, 40)
        Me.GroupBox4_1.Name = "GroupBox4_1"
        Me.GroupBox4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4_1.Size = New System.Drawing.Size(440, 60)
        Me.GroupBox4_1.TabIndex = 173
        Me.GroupBox4_1.TabStop = False
        Me.GroupBox4_1.Text = "Axe X"
        '
        'Cbo_abcisse
        '
        Me.Cbo_abcisse.FormattingEnabled = True
        Me.Cbo_abcisse.Location = New System.Drawing.Point(20, 20)
        Me.Cbo_abcisse.Name = "Cbo_abcisse"
        Me.Cbo_abcisse.Size = New System.Drawing.Size(410, 24)
        Me.Cbo_abcisse.TabIndex = 6
        '
        'GroupBox4_2
        '
        Me.GroupBox4_2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Conduite)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Interference)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Gs2)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Jrap1)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Battement)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Jfd2)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Gs1)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_SigmaF2)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_SigmaF1)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Jrap2)
        Me.GroupBox4_2.Controls.Add(Me.RbtGraph_Jfd1)
        Me.GroupBox4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4_2.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox4_2.Name = "GroupBox4_2"
        Me.GroupBox4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4_2.Size = New System.Drawing.Size(440, 310)
        Me.GroupBox4_2.TabIndex = 172
        Me.GroupBox4_2.TabStop = False
        Me.GroupBox4_2.Text = "Axe Y"
        '
        'RbtGraph_Conduite
        '
        Me.RbtGraph_Conduite.Checked = True
        Me.RbtGraph_Conduite.Location = New System.Drawing.Point(30, 30)
        Me.RbtGraph_Conduite.Name = "RbtGraph_Conduite"
        Me.RbtGraph_Conduite.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Conduite.TabIndex = 188
        Me.RbtGraph_Conduite.TabStop = True
        Me.RbtGraph_Conduite.Text = "3060 rapport de conduite"
        Me.RbtGraph_Conduite.UseVisualStyleBackColor = True
        '
        'RbtGraph_Interference
        '
        Me.RbtGraph_Interference.Location = New System.Drawing.Point(30, 280)
        Me.RbtGraph_Interference.Name = "RbtGraph_Interference"
        Me.RbtGraph_Interference.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Interference.TabIndex = 187
        Me.RbtGraph_Interference.Text = "3055 interference engrenement"
        Me.RbtGraph_Interference.UseVisualStyleBackColor = True
        '
        'RbtGraph_Gs2
        '
        Me.RbtGraph_Gs2.Location = New System.Drawing.Point(30, 205)
        Me.RbtGraph_Gs2.Name = "RbtGraph_Gs2"
        Me.RbtGraph_Gs2.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Gs2.TabIndex = 184
        Me.RbtGraph_Gs2.Text = "3074 glissement spécifique roue"
        Me.RbtGraph_Gs2.UseVisualStyleBackColor = True
        '
        'RbtGraph_Jrap1
        '
        Me.RbtGraph_Jrap1.Location = New System.Drawing.Point(30, 130)
        Me.RbtGraph_Jrap1.Name = "RbtGraph_Jrap1"
        Me.RbtGraph_Jrap1.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Jrap1.TabIndex = 181
        Me.RbtGraph_Jrap1.Text = "3078 jeu au rayon actif pied pignon"
        Me.RbtGraph_Jrap1.UseVisualStyleBackColor = True
        '
        'RbtGraph_Battement
        '
        Me.RbtGraph_Battement.Location = New System.Drawing.Point(30, 55)
        Me.RbtGraph_Battement.Name = "RbtGraph_Battement"
        Me.RbtGraph_Battement.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Battement.TabIndex = 178
        Me.RbtGraph_Battement.Text = "3066 jeu de battement"
        Me.RbtGraph_Battement.UseVisualStyleBackColor = True
        '
        'RbtGraph_Jfd2
        '
        Me.RbtGraph_Jfd2.Location = New System.Drawing.Point(30, 105)
        Me.RbtGraph_Jfd2.Name = "RbtGraph_Jfd2"
        Me.RbtGraph_Jfd2.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Jfd2.TabIndex = 180
        Me.RbtGraph_Jfd2.Text = "3080 jeu en fond de dent roue"
        Me.RbtGraph_Jfd2.UseVisualStyleBackColor = True
        '
        'RbtGraph_Gs1
        '
        Me.RbtGraph_Gs1.Location = New System.Drawing.Point(30, 180)
        Me.RbtGraph_Gs1.Name = "RbtGraph_Gs1"
        Me.RbtGraph_Gs1.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Gs1.TabIndex = 183
        Me.RbtGraph_Gs1.Text = "3074 glissement spécifique pignon"
        Me.RbtGraph_Gs1.UseVisualStyleBackColor = True
        '
        'RbtGraph_SigmaF2
        '
        Me.RbtGraph_SigmaF2.Location = New System.Drawing.Point(30, 255)
        Me.RbtGraph_SigmaF2.Name = "RbtGraph_SigmaF2"
        Me.RbtGraph_SigmaF2.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_SigmaF2.TabIndex = 186
        Me.RbtGraph_SigmaF2.Text = "3400 contrainte SigmaF0 roue"
        Me.RbtGraph_SigmaF2.UseVisualStyleBackColor = True
        '
        'RbtGraph_SigmaF1
        '
        Me.RbtGraph_SigmaF1.Location = New System.Drawing.Point(30, 230)
        Me.RbtGraph_SigmaF1.Name = "RbtGraph_SigmaF1"
        Me.RbtGraph_SigmaF1.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_SigmaF1.TabIndex = 185
        Me.RbtGraph_SigmaF1.Text = "3400 contrainte SigmaF0 pignon"
        Me.RbtGraph_SigmaF1.UseVisualStyleBackColor = True
        '
        'RbtGraph_Jrap2
        '
        Me.RbtGraph_Jrap2.Location = New System.Drawing.Point(30, 155)
        Me.RbtGraph_Jrap2.Name = "RbtGraph_Jrap2"
        Me.RbtGraph_Jrap2.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Jrap2.TabIndex = 182
        Me.RbtGraph_Jrap2.Text = "3078 jeu au rayon actif pied roue"
        Me.RbtGraph_Jrap2.UseVisualStyleBackColor = True
        '
        'RbtGraph_Jfd1
        '
        Me.RbtGraph_Jfd1.Location = New System.Drawing.Point(30, 80)
        Me.RbtGraph_Jfd1.Name = "RbtGraph_Jfd1"
        Me.RbtGraph_Jfd1.Size = New System.Drawing.Size(400, 25)
        Me.RbtGraph_Jfd1.TabIndex = 179
        Me.RbtGraph_Jfd1.Text = "3080 jeu en fond de dent pignon"
        Me.RbtGraph_Jfd1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Controls.Add(Me.TabPage22)
        Me.TabControl2.Controls.Add(Me.TabPage23)
        Me.TabControl2.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.HotTrack = True
        Me.TabControl2.Location = New System.Drawing.Point(0, 720)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(500, 340)
        Me.TabControl2.TabIndex = 166
        Me.TabControl2.Visible = False
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage21.Controls.Add(Me.Button_1)
        Me.TabPage21.Controls.Add(Me.GroupBox_1)
        Me.TabPage21.Controls.Add(Me.GroupBox_2)
        Me.TabPage21.Location = New System.Drawing.Point(4, 27)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(492, 309)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "3094 options de calculs"
        '
        'Button_1
        '
        Me.Button_1.Location = New System.Drawing.Point(200, 270)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(100, 30)
        Me.Button_1.TabIndex = 254
        Me.Button_1.Text = "2050 fermer"
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'GroupBox_1
        '
        Me.GroupBox_1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_1.Controls.Add(Me.PictureBox2)
        Me.GroupBox_1.Controls.Add(Me.PictureBox1)
        Me.GroupBox_1.Controls.Add(Me.Rbt_position_extreme1)
        Me.GroupBox_1.Controls.Add(Me.Rbt_position_polarisee1)
        Me.GroupBox_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox_1.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox_1.Name = "GroupBox_1"
        Me.GroupBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_1.Size = New System.Drawing.Size(470, 160)
        Me.GroupBox_1.TabIndex = 156
        Me.GroupBox_1.TabStop = False
        Me.GroupBox_1.Text = "3935 Position des axes des engrenages "
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PictureBox2.Location = New System.Drawing.Point(20, 100)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox2.Size = New System.Drawing.Size(100, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 160
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PictureBox1.Location = New System.Drawing.Point(20, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBox1.Size = New System.Drawing.Size(100, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 159
        Me.PictureBox1.TabStop = False
        '
        'Rbt_position_extreme1
        '
        Me.Rbt_position_extreme1.BackColor = System.Drawing.Color.Transparent
        Me.Rbt_position_extreme1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rbt_position_extreme1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rbt_position_extreme1.Location = New System.Drawing.Point(140, 30)
        Me.Rbt_position_extreme1.Name = "Rbt_position_extreme1"
        Me.Rbt_position_extreme1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rbt_position_extreme1.Size = New System.Drawing.Size(320, 60)
        Me.Rbt_position_extreme1.TabIndex = 158
        Me.Rbt_position_extreme1.TabStop = True
        Me.Rbt_position_extreme1.Text = "3940 Aux limites extrêmes"
        Me.Rbt_position_extreme1.UseVisualStyleBackColor = False
        '
        'Rbt_position_polarisee1
        '
        Me.Rbt_position_polarisee1.BackColor = System.Drawing.Color.Transparent
        Me.Rbt_position_polarisee1.Checked = True
        Me.Rbt_position_polarisee1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rbt_position_polarisee1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rbt_position_polarisee1.Location = New System.Drawing.Point(140, 100)
        Me.Rbt_position_polarisee1.Name = "Rbt_position_polarisee1"
        Me.Rbt_position_polarisee1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rbt_position_polarisee1.Size = New System.Drawing.Size(320, 60)
        Me.Rbt_position_polarisee1.TabIndex = 157
        Me.Rbt_position_polarisee1.TabStop = True
        Me.Rbt_position_polarisee1.Text = "3945 Polarisés vers extérieur"
        Me.Rbt_position_polarisee1.UseVisualStyleBackColor = False
        '
        'GroupBox_2
        '
        Me.GroupBox_2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_2.Controls.Add(Me.RadioButton0_1)
        Me.GroupBox_2.Controls.Add(Me.RadioButton0_2)
        Me.GroupBox_2.Enabled = False
        Me.GroupBox_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox_2.Location = New System.Drawing.Point(10, 190)
        Me.GroupBox_2.Name = "GroupBox_2"
        Me.GroupBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_2.Size = New System.Drawing.Size(470, 75)
        Me.GroupBox_2.TabIndex = 164
        Me.GroupBox_2.TabStop = False
        Me.GroupBox_2.Text = "3941 position calculs"
        '
        'RadioButton0_1
        '
        Me.RadioButton0_1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton0_1.Checked = True
        Me.RadioButton0_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton0_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton0_1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton0_1.Name = "RadioButton0_1"
        Me.RadioButton0_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton0_1.Size = New System.Drawing.Size(300, 25)
        Me.RadioButton0_1.TabIndex = 158
        Me.RadioButton0_1.TabStop = True
        Me.RadioButton0_1.Text = "3942 aux diamètres de tete"
        Me.RadioButton0_1.UseVisualStyleBackColor = False
        '
        'RadioButton0_2
        '
        Me.RadioButton0_2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton0_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton0_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton0_2.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton0_2.Name = "RadioButton0_2"
        Me.RadioButton0_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton0_2.Size = New System.Drawing.Size(300, 25)
        Me.RadioButton0_2.TabIndex = 157
        Me.RadioButton0_2.Text = "3943 aux diamètres actifs de tete"
        Me.RadioButton0_2.UseVisualStyleBackColor = False
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage22.Controls.Add(Me.Button_2)
        Me.TabPage22.Controls.Add(Me.GroupBox_3)
        Me.TabPage22.Controls.Add(Me.GroupBox_4)
        Me.TabPage22.Location = New System.Drawing.Point(4, 27)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(492, 309)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "2091 options d'affichage"
        '
        'Button_2
        '
        Me.Button_2.Location = New System.Drawing.Point(200, 270)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(100, 30)
        Me.Button_2.TabIndex = 254
        Me.Button_2.Text = "2050 fermer"
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'GroupBox_3
        '
        Me.GroupBox_3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_3.Controls.Add(Me.CheckBox4)
        Me.GroupBox_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox_3.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox_3.Name = "GroupBox_3"
        Me.GroupBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_3.Size = New System.Drawing.Size(470, 60)
        Me.GroupBox_3.TabIndex = 166
        Me.GroupBox_3.TabStop = False
        Me.GroupBox_3.Text = "2820 analyse globale"
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(10, 30)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(300, 25)
        Me.CheckBox4.TabIndex = 160
        Me.CheckBox4.Text = "3908 afficher calculs statistiques"
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'GroupBox_4
        '
        Me.GroupBox_4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_4.Controls.Add(Me.TxtBox_max)
        Me.GroupBox_4.Controls.Add(Me.CheckBox3)
        Me.GroupBox_4.Controls.Add(Me.TxtBox_min)
        Me.GroupBox_4.Controls.Add(Me.ChkBox_max)
        Me.GroupBox_4.Controls.Add(Me.CheckBox2)
        Me.GroupBox_4.Controls.Add(Me.CheckBox1)
        Me.GroupBox_4.Controls.Add(Me.ChkBox_min)
        Me.GroupBox_4.Controls.Add(Me.affichage_texte_3938)
        Me.GroupBox_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox_4.Location = New System.Drawing.Point(10, 80)
        Me.GroupBox_4.Name = "GroupBox_4"
        Me.GroupBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_4.Size = New System.Drawing.Size(470, 180)
        Me.GroupBox_4.TabIndex = 165
        Me.GroupBox_4.TabStop = False
        Me.GroupBox_4.Text = "2830 analyse graphique"
        '
        'TxtBox_max
        '
        Me.TxtBox_max.AcceptsReturn = True
        Me.TxtBox_max.BackColor = System.Drawing.Color.White
        Me.TxtBox_max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtBox_max.Enabled = False
        Me.TxtBox_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBox_max.ForeColor = System.Drawing.Color.Blue
        Me.TxtBox_max.HideSelection = False
        Me.TxtBox_max.Location = New System.Drawing.Point(340, 140)
        Me.TxtBox_max.MaxLength = 0
        Me.TxtBox_max.Name = "TxtBox_max"
        Me.TxtBox_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtBox_max.Size = New System.Drawing.Size(40, 23)
        Me.TxtBox_max.TabIndex = 171
        Me.TxtBox_max.Text = "2"
        Me.TxtBox_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox3
        '
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(10, 80)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(360, 25)
        Me.CheckBox3.TabIndex = 176
        Me.CheckBox3.Text = "3937 afficher les limites statistiques"
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'TxtBox_min
        '
        Me.TxtBox_min.AcceptsReturn = True
        Me.TxtBox_min.BackColor = System.Drawing.Color.White
        Me.TxtBox_min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtBox_min.Enabled = False
        Me.TxtBox_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBox_min.ForeColor = System.Drawing.Color.Blue
        Me.TxtBox_min.HideSelection = False
        Me.TxtBox_min.Location = New System.Drawing.Point(340, 110)
        Me.TxtBox_min.MaxLength = 0
        Me.TxtBox_min.Name = "TxtBox_min"
        Me.TxtBox_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtBox_min.Size = New System.Drawing.Size(40, 23)
        Me.TxtBox_min.TabIndex = 168
        Me.TxtBox_min.Text = "0"
        Me.TxtBox_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ChkBox_max
        '
        Me.ChkBox_max.BackColor = System.Drawing.Color.Transparent
        Me.ChkBox_max.Checked = True
        Me.ChkBox_max.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBox_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkBox_max.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkBox_max.Location = New System.Drawing.Point(210, 140)
        Me.ChkBox_max.Name = "ChkBox_max"
        Me.ChkBox_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkBox_max.Size = New System.Drawing.Size(130, 25)
        Me.ChkBox_max.TabIndex = 170
        Me.ChkBox_max.Text = "Y max :"
        Me.ChkBox_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkBox_max.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(10, 55)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(360, 25)
        Me.CheckBox2.TabIndex = 175
        Me.CheckBox2.Text = "3936 afficher les limites arithmétiques"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(10, 30)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(360, 25)
        Me.CheckBox1.TabIndex = 172
        Me.CheckBox1.Text = "3935 afficher le quadrillage"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'ChkBox_min
        '
        Me.ChkBox_min.BackColor = System.Drawing.Color.Transparent
        Me.ChkBox_min.Checked = True
        Me.ChkBox_min.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBox_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChkBox_min.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChkBox_min.Location = New System.Drawing.Point(210, 110)
        Me.ChkBox_min.Name = "ChkBox_min"
        Me.ChkBox_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChkBox_min.Size = New System.Drawing.Size(130, 25)
        Me.ChkBox_min.TabIndex = 167
        Me.ChkBox_min.Text = "Y min :"
        Me.ChkBox_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkBox_min.UseVisualStyleBackColor = False
        '
        'affichage_texte_3938
        '
        Me.affichage_texte_3938.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3938.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3938.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_3938.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte_3938.Name = "affichage_texte_3938"
        Me.affichage_texte_3938.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3938.Size = New System.Drawing.Size(190, 25)
        Me.affichage_texte_3938.TabIndex = 169
        Me.affichage_texte_3938.Text = "3938 echelle automatique :"
        Me.affichage_texte_3938.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage23.Controls.Add(Me.Button_4)
        Me.TabPage23.Controls.Add(Me.Button_3)
        Me.TabPage23.Controls.Add(Me.affichage_texte_3939)
        Me.TabPage23.Location = New System.Drawing.Point(4, 27)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(492, 309)
        Me.TabPage23.TabIndex = 2
        Me.TabPage23.Text = "1800 export"
        '
        'Button_4
        '
        Me.Button_4.BackColor = System.Drawing.Color.Transparent
        Me.Button_4.Image = CType(resources.GetObject("Button_4.Image"), System.Drawing.Image)
        Me.Button_4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_4.Location = New System.Drawing.Point(140, 120)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(220, 50)
        Me.Button_4.TabIndex = 254
        Me.Button_4.Text = "1800 Export"
        Me.Button_4.UseVisualStyleBackColor = False
        '
        'Button_3
        '
        Me.Button_3.Location = New System.Drawing.Point(200, 260)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(100, 30)
        Me.Button_3.TabIndex = 253
        Me.Button_3.Text = "2050 fermer"
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'affichage_texte_3939
        '
        Me.affichage_texte_3939.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3939.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3939.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_3939.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte_3939.Name = "affichage_texte_3939"
        Me.affichage_texte_3939.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3939.Size = New System.Drawing.Size(390, 60)
        Me.affichage_texte_3939.TabIndex = 252
        Me.affichage_texte_3939.Text = "3939 exportation uniquement des valeurs des résultats de calculs de tolérance (uti" & _
            "lisation possible sur fichier XL)"
        Me.affichage_texte_3939.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel0_2
        '
        Me.Panel0_2.Controls.Add(Me.affichage_texte_3316)
        Me.Panel0_2.Controls.Add(Me.aff_remarque)
        Me.Panel0_2.Controls.Add(Me.Label4)
        Me.Panel0_2.Controls.Add(Me.ComboBox3)
        Me.Panel0_2.Location = New System.Drawing.Point(854, 720)
        Me.Panel0_2.Name = "Panel0_2"
        Me.Panel0_2.Size = New System.Drawing.Size(400, 250)
        Me.Panel0_2.TabIndex = 165
        Me.Panel0_2.Visible = False
        '
        'affichage_texte_3316
        '
        Me.affichage_texte_3316.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3316.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3316.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3316.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte_3316.Name = "affichage_texte_3316"
        Me.affichage_texte_3316.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3316.Size = New System.Drawing.Size(252, 17)
        Me.affichage_texte_3316.TabIndex = 157
        Me.affichage_texte_3316.Text = "3316 Remarques particulières"
        Me.affichage_texte_3316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff_remarque
        '
        Me.aff_remarque.AcceptsReturn = True
        Me.aff_remarque.BackColor = System.Drawing.Color.White
        Me.aff_remarque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_remarque.ForeColor = System.Drawing.Color.Black
        Me.aff_remarque.Location = New System.Drawing.Point(20, 110)
        Me.aff_remarque.MaxLength = 0
        Me.aff_remarque.Multiline = True
        Me.aff_remarque.Name = "aff_remarque"
        Me.aff_remarque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_remarque.Size = New System.Drawing.Size(360, 120)
        Me.aff_remarque.TabIndex = 156
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(10, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(250, 20)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "tableaux de tolérances engrenages"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.White
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.Items.AddRange(New Object() {"ISO 1328-2 Erreur composée radiale F''i", "ISO 1328-2 Saut de dent f''i"})
        Me.ComboBox3.Location = New System.Drawing.Point(20, 40)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox3.Size = New System.Drawing.Size(360, 25)
        Me.ComboBox3.TabIndex = 162
        '
        'frm_tolerance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1300, 1062)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.Panel0_2)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_tolerance"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1_0.ResumeLayout(False)
        Me.GroupBox1_3.ResumeLayout(False)
        Me.Panel1_3.ResumeLayout(False)
        Me.Panel1_3.PerformLayout()
        Me.GroupBox1_1.ResumeLayout(False)
        Me.Panel1_1.ResumeLayout(False)
        Me.Panel1_1.PerformLayout()
        Me.GroupBox1_2.ResumeLayout(False)
        Me.Panel1_2.ResumeLayout(False)
        Me.Panel1_2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2_1.ResumeLayout(False)
        Me.GroupBox2_1.ResumeLayout(False)
        Me.GroupBox2_1.PerformLayout()
        Me.Panel2_2.ResumeLayout(False)
        Me.GroupBox2_2.ResumeLayout(False)
        Me.GroupBox2_2.PerformLayout()
        Me.GroupBox2_3.ResumeLayout(False)
        Me.GroupBox2_3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3_1.ResumeLayout(False)
        Me.Panel3_2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3_1.ResumeLayout(False)
        Me.GroupBox3_0.ResumeLayout(False)
        Me.GroupBox3_0.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel4_3.ResumeLayout(False)
        Me.Panel4_2.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4_1.ResumeLayout(False)
        Me.GroupBox4_1.ResumeLayout(False)
        Me.GroupBox4_2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox_1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_2.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox_3.ResumeLayout(False)
        Me.GroupBox_4.ResumeLayout(False)
        Me.GroupBox_4.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        Me.Panel0_2.ResumeLayout(False)
        Me.Panel0_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
