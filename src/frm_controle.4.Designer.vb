Partial Class frm_controle
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code " 
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me.TabPage1.Location = New System.Drawing.Point(4, 29)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(1292, 717)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "1216 pignon"
		Me.image_icone1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.image_icone1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.image_icone1_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.image_icone1_1.Location = New System.Drawing.Point(20, 20)
		Me.image_icone1_1.Name = "image_icone1_1"
		Me.image_icone1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.image_icone1_1.Size = New System.Drawing.Size(60, 60)
		Me.image_icone1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.image_icone1_1.TabIndex = 243
		Me.image_icone1_1.TabStop = false
		Me.information1.BackColor = System.Drawing.Color.LimeGreen
		Me.information1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.information1.ForeColor = System.Drawing.Color.Black
		Me.information1.Location = New System.Drawing.Point(630, 230)
		Me.information1.Name = "information1"
		Me.information1.Size = New System.Drawing.Size(23, 23)
		Me.information1.TabIndex = 242
		Me.information1.Text = "?"
		Me.information1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.affichage_texte1_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3012.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte1_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3012.Location = New System.Drawing.Point(90, 430)
		Me.affichage_texte1_3012.Name = "affichage_texte1_3012"
		Me.affichage_texte1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3012.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte1_3012.TabIndex = 237
		Me.affichage_texte1_3012.Text = "3012 coef déport"
		Me.affichage_texte1_3012.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_C_deport1_max.AcceptsReturn = true
		Me.aff_C_deport1_max.BackColor = System.Drawing.Color.White
		Me.aff_C_deport1_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport1_max.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport1_max.Location = New System.Drawing.Point(690, 430)
		Me.aff_C_deport1_max.MaxLength = 0
		Me.aff_C_deport1_max.Name = "aff_C_deport1_max"
		Me.aff_C_deport1_max.ReadOnly = true
		Me.aff_C_deport1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport1_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport1_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport1_max.TabIndex = 241
		Me.aff_C_deport1_max.WordWrap = false
		Me.aff_C_deport1.AcceptsReturn = true
		Me.aff_C_deport1.BackColor = System.Drawing.Color.White
		Me.aff_C_deport1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport1.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport1.Location = New System.Drawing.Point(520, 430)
		Me.aff_C_deport1.MaxLength = 0
		Me.aff_C_deport1.Name = "aff_C_deport1"
		Me.aff_C_deport1.ReadOnly = true
		Me.aff_C_deport1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport1.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport1.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport1.TabIndex = 238
		Me.aff_C_deport1.WordWrap = false
		Me.aff_C_deport1_min.AcceptsReturn = true
		Me.aff_C_deport1_min.BackColor = System.Drawing.Color.White
		Me.aff_C_deport1_min.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport1_min.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport1_min.Location = New System.Drawing.Point(810, 430)
		Me.aff_C_deport1_min.MaxLength = 0
		Me.aff_C_deport1_min.Name = "aff_C_deport1_min"
		Me.aff_C_deport1_min.ReadOnly = true
		Me.aff_C_deport1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport1_min.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport1_min.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport1_min.TabIndex = 240
		Me.aff_C_deport1_min.WordWrap = false
		Me.affichage_texte1_1_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_1_3012.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_1_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_1_3012.Location = New System.Drawing.Point(450, 430)
		Me.affichage_texte1_1_3012.Name = "affichage_texte1_1_3012"
		Me.affichage_texte1_1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_1_3012.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte1_1_3012.TabIndex = 239
		Me.affichage_texte1_1_3012.Text = "x"
		Me.affichage_texte1_1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chk_utilisation_tol_Wk1.BackColor = System.Drawing.Color.Transparent
		Me.chk_utilisation_tol_Wk1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chk_utilisation_tol_Wk1.Location = New System.Drawing.Point(920, 70)
		Me.chk_utilisation_tol_Wk1.Name = "chk_utilisation_tol_Wk1"
		Me.chk_utilisation_tol_Wk1.Size = New System.Drawing.Size(210, 80)
		Me.chk_utilisation_tol_Wk1.TabIndex = 235
		Me.chk_utilisation_tol_Wk1.Text = "3976 Utilisation des valeurs de la feuille Tolérances"
		Me.chk_utilisation_tol_Wk1.UseVisualStyleBackColor = false
		Me.TabPage2.BackColor = System.Drawing.Color.Transparent
		Me.TabPage2.Controls.Add(Me.image_icone2_1)
		Me.TabPage2.Controls.Add(Me.information2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3012)
		Me.TabPage2.Controls.Add(Me.aff_C_deport2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3012)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3980)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3986)
		Me.TabPage2.Controls.Add(Me.aff_C_deport2_max)
		Me.TabPage2.Controls.Add(Me.aff_C_deport2_min)
		Me.TabPage2.Controls.Add(Me.chk_utilisation_tol_Wk2)
		Me.TabPage2.Controls.Add(Me.aff_wkn2_max)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3981)
		Me.TabPage2.Controls.Add(Me.aff_C2max_2)
		Me.TabPage2.Controls.Add(Me.aff_C4max_2)
		Me.TabPage2.Controls.Add(Me.aff_L1max_2)
		Me.TabPage2.Controls.Add(Me.aff_C1max_2)
		Me.TabPage2.Controls.Add(Me.aff_wkt2_max)
		Me.TabPage2.Controls.Add(Me.aff_dcmax_2)
		Me.TabPage2.Controls.Add(Me.aff_tol_wk2_max)
		Me.TabPage2.Controls.Add(Me.aff_wkn2_min)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3982)
		Me.TabPage2.Controls.Add(Me.aff_C2min_2)
		Me.TabPage2.Controls.Add(Me.aff_C4min_2)
		Me.TabPage2.Controls.Add(Me.aff_L1min_2)
		Me.TabPage2.Controls.Add(Me.aff_C1min_2)
		Me.TabPage2.Controls.Add(Me.aff_wkt2_min)
		Me.TabPage2.Controls.Add(Me.aff_dcmin_2)
		Me.TabPage2.Controls.Add(Me.aff_tol_wk2_min)
		Me.TabPage2.Controls.Add(Me.image_icone2_2)
		Me.TabPage2.Controls.Add(Me.aff_C2_2)
		Me.TabPage2.Controls.Add(Me.aff_C4_2)
		Me.TabPage2.Controls.Add(Me.aff_L1_2)
		Me.TabPage2.Controls.Add(Me.Command2)
		Me.TabPage2.Controls.Add(Me.aff_C1_2)
		Me.TabPage2.Controls.Add(Me.aff_nbkp2)
		Me.TabPage2.Controls.Add(Me.aff_dpigep2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3160)
		Me.TabPage2.Controls.Add(Me.aff_dpiget2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3156)
		Me.TabPage2.Controls.Add(Me.aff_wkt2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3154)
		Me.TabPage2.Controls.Add(Me.aff_wkn2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3153)
		Me.TabPage2.Controls.Add(Me.aff_dc_2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3152)
		Me.TabPage2.Controls.Add(Me.aff_nbkt2)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3150)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3160)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3020)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3158)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3022)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3156)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3148)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3154)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3146)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3153)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_3158)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3152)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3146)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3150)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3148)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3022)
		Me.TabPage2.Controls.Add(Me.affichage_texte2_1_3020)
		Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.TabPage2.Location = New System.Drawing.Point(4, 29)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(1292, 717)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "1221 roue"
		Me.image_icone2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.image_icone2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.image_icone2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.image_icone2_1.Location = New System.Drawing.Point(20, 20)
		Me.image_icone2_1.Name = "image_icone2_1"
		Me.image_icone2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.image_icone2_1.Size = New System.Drawing.Size(60, 60)
		Me.image_icone2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.image_icone2_1.TabIndex = 273
		Me.image_icone2_1.TabStop = false
		Me.information2.BackColor = System.Drawing.Color.LimeGreen
		Me.information2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.information2.ForeColor = System.Drawing.Color.Black
		Me.information2.Location = New System.Drawing.Point(630, 230)
		Me.information2.Name = "information2"
		Me.information2.Size = New System.Drawing.Size(23, 23)
		Me.information2.TabIndex = 272
		Me.information2.Text = "?"
		Me.information2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.affichage_texte2_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3012.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte2_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3012.Location = New System.Drawing.Point(90, 430)
		Me.affichage_texte2_3012.Name = "affichage_texte2_3012"
		Me.affichage_texte2_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3012.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte2_3012.TabIndex = 269
		Me.affichage_texte2_3012.Text = "3012 coef déport"
		Me.affichage_texte2_3012.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_C_deport2.AcceptsReturn = true
		Me.aff_C_deport2.BackColor = System.Drawing.Color.White
		Me.aff_C_deport2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport2.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport2.Location = New System.Drawing.Point(520, 430)
		Me.aff_C_deport2.MaxLength = 0
		Me.aff_C_deport2.Name = "aff_C_deport2"
		Me.aff_C_deport2.ReadOnly = true
		Me.aff_C_deport2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport2.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport2.TabIndex = 270
		Me.aff_C_deport2.WordWrap = false
		Me.affichage_texte2_1_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_1_3012.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_1_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_1_3012.Location = New System.Drawing.Point(450, 430)
		Me.affichage_texte2_1_3012.Name = "affichage_texte2_1_3012"
		Me.affichage_texte2_1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_1_3012.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte2_1_3012.TabIndex = 271
		Me.affichage_texte2_1_3012.Text = "x"
		Me.affichage_texte2_1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.affichage_texte2_3980.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3980.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3980.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3980.Location = New System.Drawing.Point(500, 80)
		Me.affichage_texte2_3980.Name = "affichage_texte2_3980"
		Me.affichage_texte2_3980.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3980.Size = New System.Drawing.Size(140, 20)
		Me.affichage_texte2_3980.TabIndex = 268
		Me.affichage_texte2_3980.Text = "3980 cote nominale"
		Me.affichage_texte2_3980.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.affichage_texte2_3986.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3986.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte2_3986.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3986.Location = New System.Drawing.Point(90, 100)
		Me.affichage_texte2_3986.Name = "affichage_texte2_3986"
		Me.affichage_texte2_3986.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3986.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte2_3986.TabIndex = 267
		Me.affichage_texte2_3986.Text = "3986/88 tolerance sur Wkn ou sn"
		Me.affichage_texte2_3986.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_C_deport2_max.AcceptsReturn = true
		Me.aff_C_deport2_max.BackColor = System.Drawing.Color.White
		Me.aff_C_deport2_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport2_max.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport2_max.Location = New System.Drawing.Point(690, 430)
		Me.aff_C_deport2_max.MaxLength = 0
		Me.aff_C_deport2_max.Name = "aff_C_deport2_max"
		Me.aff_C_deport2_max.ReadOnly = true
		Me.aff_C_deport2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport2_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport2_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport2_max.TabIndex = 266
		Me.aff_C_deport2_max.WordWrap = false
		Me.aff_C_deport2_min.AcceptsReturn = true
		Me.aff_C_deport2_min.BackColor = System.Drawing.Color.White
		Me.aff_C_deport2_min.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport2_min.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport2_min.Location = New System.Drawing.Point(810, 430)
		Me.aff_C_deport2_min.MaxLength = 0
		Me.aff_C_deport2_min.Name = "aff_C_deport2_min"
		Me.aff_C_deport2_min.ReadOnly = true
		Me.aff_C_deport2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport2_min.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport2_min.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport2_min.TabIndex = 265
		Me.aff_C_deport2_min.WordWrap = false
		Me.chk_utilisation_tol_Wk2.BackColor = System.Drawing.Color.Transparent
		Me.chk_utilisation_tol_Wk2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chk_utilisation_tol_Wk2.Location = New System.Drawing.Point(920, 70)
		Me.chk_utilisation_tol_Wk2.Name = "chk_utilisation_tol_Wk2"
		Me.chk_utilisation_tol_Wk2.Size = New System.Drawing.Size(210, 80)
		Me.chk_utilisation_tol_Wk2.TabIndex = 264
		Me.chk_utilisation_tol_Wk2.Text = "3976 Utilisation des valeurs de la feuille Tolérances"
		Me.chk_utilisation_tol_Wk2.UseVisualStyleBackColor = false
		Me.aff_wkn2_max.AcceptsReturn = true
		Me.aff_wkn2_max.BackColor = System.Drawing.Color.White
		Me.aff_wkn2_max.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_wkn2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_wkn2_max.ForeColor = System.Drawing.Color.Black
		Me.aff_wkn2_max.Location = New System.Drawing.Point(690, 130)
		Me.aff_wkn2_max.MaxLength = 0
		Me.aff_wkn2_max.Name = "aff_wkn2_max"
		Me.aff_wkn2_max.ReadOnly = true
		Me.aff_wkn2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkn2_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkn2_max.TabIndex = 263
		Me.affichage_texte2_3981.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3981.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3981.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3981.Location = New System.Drawing.Point(680, 80)
		Me.affichage_texte2_3981.Name = "affichage_texte2_3981"
		Me.affichage_texte2_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3981.Size = New System.Drawing.Size(120, 20)
		Me.affichage_texte2_3981.TabIndex = 262
		Me.affichage_texte2_3981.Text = "3981 sup"
		Me.affichage_texte2_3981.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.aff_C2max_2.AcceptsReturn = true
		Me.aff_C2max_2.BackColor = System.Drawing.Color.White
		Me.aff_C2max_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C2max_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C2max_2.ForeColor = System.Drawing.Color.Black
		Me.aff_C2max_2.Location = New System.Drawing.Point(690, 290)
		Me.aff_C2max_2.MaxLength = 0
		Me.aff_C2max_2.Name = "aff_C2max_2"
		Me.aff_C2max_2.ReadOnly = true
		Me.aff_C2max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C2max_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C2max_2.TabIndex = 261
		Me.aff_C4max_2.AcceptsReturn = true
		Me.aff_C4max_2.BackColor = System.Drawing.Color.White
		Me.aff_C4max_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C4max_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C4max_2.ForeColor = System.Drawing.Color.Black
		Me.aff_C4max_2.Location = New System.Drawing.Point(690, 320)
		Me.aff_C4max_2.MaxLength = 0
		Me.aff_C4max_2.Name = "aff_C4max_2"
		Me.aff_C4max_2.ReadOnly = true
		Me.aff_C4max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C4max_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C4max_2.TabIndex = 260
		Me.aff_L1max_2.AcceptsReturn = true
		Me.aff_L1max_2.BackColor = System.Drawing.Color.White
		Me.aff_L1max_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_L1max_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_L1max_2.ForeColor = System.Drawing.Color.Black
		Me.aff_L1max_2.Location = New System.Drawing.Point(690, 350)
		Me.aff_L1max_2.MaxLength = 0
		Me.aff_L1max_2.Name = "aff_L1max_2"
		Me.aff_L1max_2.ReadOnly = true
		Me.aff_L1max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_L1max_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_L1max_2.TabIndex = 259
		Me.aff_C1max_2.AcceptsReturn = true
		Me.aff_C1max_2.BackColor = System.Drawing.Color.White
		Me.aff_C1max_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C1max_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C1max_2.ForeColor = System.Drawing.Color.Black
		Me.aff_C1max_2.Location = New System.Drawing.Point(690, 260)
		Me.aff_C1max_2.MaxLength = 0
		Me.aff_C1max_2.Name = "aff_C1max_2"
		Me.aff_C1max_2.ReadOnly = true
		Me.aff_C1max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C1max_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C1max_2.TabIndex = 258
		Me.aff_wkt2_max.AcceptsReturn = true
		Me.aff_wkt2_max.BackColor = System.Drawing.Color.White
		Me.aff_wkt2_max.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_wkt2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_wkt2_max.ForeColor = System.Drawing.Color.Black
		Me.aff_wkt2_max.Location = New System.Drawing.Point(690, 160)
		Me.aff_wkt2_max.MaxLength = 0
		Me.aff_wkt2_max.Name = "aff_wkt2_max"
		Me.aff_wkt2_max.ReadOnly = true
		Me.aff_wkt2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkt2_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkt2_max.TabIndex = 257
		Me.aff_dcmax_2.AcceptsReturn = true
		Me.aff_dcmax_2.BackColor = System.Drawing.Color.White
		Me.aff_dcmax_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_dcmax_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_dcmax_2.ForeColor = System.Drawing.Color.Black
		Me.aff_dcmax_2.Location = New System.Drawing.Point(690, 380)
		Me.aff_dcmax_2.MaxLength = 0
		Me.aff_dcmax_2.Name = "aff_dcmax_2"
		Me.aff_dcmax_2.ReadOnly = true
		Me.aff_dcmax_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dcmax_2.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_dcmax_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_dcmax_2.TabIndex = 256
		Me.aff_dcmax_2.Visible = false
		Me.aff_dcmax_2.WordWrap = false
		Me.aff_tol_wk2_max.BackColor = System.Drawing.Color.White
		Me.aff_tol_wk2_max.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_tol_wk2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_tol_wk2_max.ForeColor = System.Drawing.Color.Blue
		Me.aff_tol_wk2_max.Location = New System.Drawing.Point(690, 100)
		Me.aff_tol_wk2_max.Name = "aff_tol_wk2_max"
		Me.aff_tol_wk2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_tol_wk2_max.Size = New System.Drawing.Size(100, 25)
		Me.aff_tol_wk2_max.TabIndex = 255
		Me.aff_tol_wk2_max.Text = "0"
		Me.aff_wkn2_min.AcceptsReturn = true
		Me.aff_wkn2_min.BackColor = System.Drawing.Color.White
		Me.aff_wkn2_min.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_wkn2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_wkn2_min.ForeColor = System.Drawing.Color.Black
		Me.aff_wkn2_min.Location = New System.Drawing.Point(810, 130)
		Me.aff_wkn2_min.MaxLength = 0
		Me.aff_wkn2_min.Name = "aff_wkn2_min"
		Me.aff_wkn2_min.ReadOnly = true
		Me.aff_wkn2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkn2_min.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkn2_min.TabIndex = 254
		Me.affichage_texte2_3982.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3982.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_3982.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3982.Location = New System.Drawing.Point(800, 80)
		Me.affichage_texte2_3982.Name = "affichage_texte2_3982"
		Me.affichage_texte2_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3982.Size = New System.Drawing.Size(120, 20)
		Me.affichage_texte2_3982.TabIndex = 253
		Me.affichage_texte2_3982.Text = "3982 inf"
		Me.affichage_texte2_3982.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.aff_C2min_2.AcceptsReturn = true
		Me.aff_C2min_2.BackColor = System.Drawing.Color.White
		Me.aff_C2min_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C2min_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C2min_2.ForeColor = System.Drawing.Color.Black
		Me.aff_C2min_2.Location = New System.Drawing.Point(810, 290)
		Me.aff_C2min_2.MaxLength = 0
		Me.aff_C2min_2.Name = "aff_C2min_2"
		Me.aff_C2min_2.ReadOnly = true
		Me.aff_C2min_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C2min_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C2min_2.TabIndex = 252
		Me.aff_C4min_2.AcceptsReturn = true
		Me.aff_C4min_2.BackColor = System.Drawing.Color.White
		Me.aff_C4min_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C4min_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C4min_2.ForeColor = System.Drawing.Color.Black
		Me.aff_C4min_2.Location = New System.Drawing.Point(810, 320)
		Me.aff_C4min_2.MaxLength = 0
		Me.aff_C4min_2.Name = "aff_C4min_2"
		Me.aff_C4min_2.ReadOnly = true
		Me.aff_C4min_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C4min_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C4min_2.TabIndex = 251
		Me.aff_L1min_2.AcceptsReturn = true
		Me.aff_L1min_2.BackColor = System.Drawing.Color.White
		Me.aff_L1min_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_L1min_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_L1min_2.ForeColor = System.Drawing.Color.Black
		Me.aff_L1min_2.Location = New System.Drawing.Point(810, 350)
		Me.aff_L1min_2.MaxLength = 0
		Me.aff_L1min_2.Name = "aff_L1min_2"
		Me.aff_L1min_2.ReadOnly = true
		Me.aff_L1min_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_L1min_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_L1min_2.TabIndex = 250
		Me.aff_C1min_2.AcceptsReturn = true
		Me.aff_C1min_2.BackColor = System.Drawing.Color.White
		Me.aff_C1min_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C1min_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C1min_2.ForeColor = System.Drawing.Color.Black
		Me.aff_C1min_2.Location = New System.Drawing.Point(810, 260)
		Me.aff_C1min_2.MaxLength = 0
		Me.aff_C1min_2.Name = "aff_C1min_2"
		Me.aff_C1min_2.ReadOnly = true
		Me.aff_C1min_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C1min_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_C1min_2.TabIndex = 249
		Me.aff_wkt2_min.AcceptsReturn = true
		Me.aff_wkt2_min.BackColor = System.Drawing.Color.White
		Me.aff_wkt2_min.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_wkt2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_wkt2_min.ForeColor = System.Drawing.Color.Black
		Me.aff_wkt2_min.Location = New System.Drawing.Point(810, 160)
		Me.aff_wkt2_min.MaxLength = 0
		Me.aff_wkt2_min.Name = "aff_wkt2_min"
		Me.aff_wkt2_min.ReadOnly = true
		Me.aff_wkt2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkt2_min.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkt2_min.TabIndex = 248
		Me.aff_dcmin_2.AcceptsReturn = true
		Me.aff_dcmin_2.BackColor = System.Drawing.Color.White
		Me.aff_dcmin_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_dcmin_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_dcmin_2.ForeColor = System.Drawing.Color.Black
		Me.aff_dcmin_2.Location = New System.Drawing.Point(810, 380)
		Me.aff_dcmin_2.MaxLength = 0
		Me.aff_dcmin_2.Name = "aff_dcmin_2"
		Me.aff_dcmin_2.ReadOnly = true
		Me.aff_dcmin_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dcmin_2.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_dcmin_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_dcmin_2.TabIndex = 247
		Me.aff_dcmin_2.Visible = false
		Me.aff_dcmin_2.WordWrap = false
		Me.aff_tol_wk2_min.BackColor = System.Drawing.Color.White
		Me.aff_tol_wk2_min.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_tol_wk2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_tol_wk2_min.ForeColor = System.Drawing.Color.Blue
		Me.aff_tol_wk2_min.Location = New System.Drawing.Point(810, 100)
		Me.aff_tol_wk2_min.Name = "aff_tol_wk2_min"
		Me.aff_tol_wk2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_tol_wk2_min.Size = New System.Drawing.Size(100, 25)
		Me.aff_tol_wk2_min.TabIndex = 246
		Me.aff_tol_wk2_min.Text = "0"
		Me.TabPage3.BackColor = System.Drawing.Color.Transparent
		Me.TabPage3.Controls.Add(Me.image_icone3_1)
		Me.TabPage3.Controls.Add(Me.information3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3012)
		Me.TabPage3.Controls.Add(Me.aff_C_deport3_max)
		Me.TabPage3.Controls.Add(Me.aff_C_deport3)
		Me.TabPage3.Controls.Add(Me.aff_C_deport3_min)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3012)
		Me.TabPage3.Controls.Add(Me.chk_utilisation_tol_Wk3)
		Me.TabPage3.Controls.Add(Me.image_icone3_2)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3980)
		Me.TabPage3.Controls.Add(Me.aff_wkn3_max)
		Me.TabPage3.Controls.Add(Me.Command3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3981)
		Me.TabPage3.Controls.Add(Me.aff_C2max_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3160)
		Me.TabPage3.Controls.Add(Me.aff_C4max_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3156)
		Me.TabPage3.Controls.Add(Me.aff_L1max_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3154)
		Me.TabPage3.Controls.Add(Me.aff_C1max_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3153)
		Me.TabPage3.Controls.Add(Me.aff_wkt3_max)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3152)
		Me.TabPage3.Controls.Add(Me.aff_dcmax_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3150)
		Me.TabPage3.Controls.Add(Me.aff_tol_wk3_max)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3020)
		Me.TabPage3.Controls.Add(Me.aff_wkn3_min)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3022)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3982)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3148)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3986)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3146)
		Me.TabPage3.Controls.Add(Me.aff_C2min_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_3158)
		Me.TabPage3.Controls.Add(Me.aff_C4min_3)
		Me.TabPage3.Controls.Add(Me.aff_nbkp3)
		Me.TabPage3.Controls.Add(Me.aff_L1min_3)
		Me.TabPage3.Controls.Add(Me.aff_nbkt3)
		Me.TabPage3.Controls.Add(Me.aff_C1min_3)
		Me.TabPage3.Controls.Add(Me.aff_dc_3)
		Me.TabPage3.Controls.Add(Me.aff_wkt3_min)
		Me.TabPage3.Controls.Add(Me.aff_wkn3)
		Me.TabPage3.Controls.Add(Me.aff_dcmin_3)
		Me.TabPage3.Controls.Add(Me.aff_wkt3)
		Me.TabPage3.Controls.Add(Me.aff_tol_wk3_min)
		Me.TabPage3.Controls.Add(Me.aff_dpiget3)
		Me.TabPage3.Controls.Add(Me.aff_dpigep3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3160)
		Me.TabPage3.Controls.Add(Me.aff_C1_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3158)
		Me.TabPage3.Controls.Add(Me.aff_L1_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3156)
		Me.TabPage3.Controls.Add(Me.aff_C4_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3154)
		Me.TabPage3.Controls.Add(Me.aff_C2_3)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3153)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3146)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3152)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3148)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3150)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3020)
		Me.TabPage3.Controls.Add(Me.affichage_texte3_1_3022)
		Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.TabPage3.Location = New System.Drawing.Point(4, 29)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(1292, 717)
		Me.TabPage3.TabIndex = 3
		Me.TabPage3.Text = "1222 couronne"
		Me.image_icone3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.image_icone3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.image_icone3_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.image_icone3_1.Location = New System.Drawing.Point(20, 20)
		Me.image_icone3_1.Name = "image_icone3_1"
		Me.image_icone3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.image_icone3_1.Size = New System.Drawing.Size(60, 60)
		Me.image_icone3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.image_icone3_1.TabIndex = 307
		Me.image_icone3_1.TabStop = false
		Me.information3.BackColor = System.Drawing.Color.LimeGreen
		Me.information3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.information3.ForeColor = System.Drawing.Color.Black
		Me.information3.Location = New System.Drawing.Point(630, 230)
		Me.information3.Name = "information3"
		Me.information3.Size = New System.Drawing.Size(23, 23)
		Me.information3.TabIndex = 306
		Me.information3.Text = "?"
		Me.information3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.affichage_texte3_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3012.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3012.Location = New System.Drawing.Point(90, 430)
		Me.affichage_texte3_3012.Name = "affichage_texte3_3012"
		Me.affichage_texte3_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3012.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3012.TabIndex = 301
		Me.affichage_texte3_3012.Text = "3012 coef déport"
		Me.affichage_texte3_3012.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_C_deport3_max.AcceptsReturn = true
		Me.aff_C_deport3_max.BackColor = System.Drawing.Color.White
		Me.aff_C_deport3_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport3_max.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport3_max.Location = New System.Drawing.Point(690, 430)
		Me.aff_C_deport3_max.MaxLength = 0
		Me.aff_C_deport3_max.Name = "aff_C_deport3_max"
		Me.aff_C_deport3_max.ReadOnly = true
		Me.aff_C_deport3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport3_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport3_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport3_max.TabIndex = 305
		Me.aff_C_deport3_max.WordWrap = false
		Me.aff_C_deport3.AcceptsReturn = true
		Me.aff_C_deport3.BackColor = System.Drawing.Color.White
		Me.aff_C_deport3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport3.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport3.Location = New System.Drawing.Point(520, 430)
		Me.aff_C_deport3.MaxLength = 0
		Me.aff_C_deport3.Name = "aff_C_deport3"
		Me.aff_C_deport3.ReadOnly = true
		Me.aff_C_deport3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport3.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport3.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport3.TabIndex = 302
		Me.aff_C_deport3.WordWrap = false
		Me.aff_C_deport3_min.AcceptsReturn = true
		Me.aff_C_deport3_min.BackColor = System.Drawing.Color.White
		Me.aff_C_deport3_min.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_C_deport3_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C_deport3_min.ForeColor = System.Drawing.Color.Black
		Me.aff_C_deport3_min.Location = New System.Drawing.Point(810, 430)
		Me.aff_C_deport3_min.MaxLength = 0
		Me.aff_C_deport3_min.Name = "aff_C_deport3_min"
		Me.aff_C_deport3_min.ReadOnly = true
		Me.aff_C_deport3_min.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C_deport3_min.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_C_deport3_min.Size = New System.Drawing.Size(100, 23)
		Me.aff_C_deport3_min.TabIndex = 304
		Me.aff_C_deport3_min.WordWrap = false
		Me.affichage_texte3_1_3012.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_1_3012.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte3_1_3012.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_1_3012.Location = New System.Drawing.Point(450, 430)
		Me.affichage_texte3_1_3012.Name = "affichage_texte3_1_3012"
		Me.affichage_texte3_1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_1_3012.Size = New System.Drawing.Size(60, 20)
		Me.affichage_texte3_1_3012.TabIndex = 303
		Me.affichage_texte3_1_3012.Text = "x"
		Me.affichage_texte3_1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.chk_utilisation_tol_Wk3.BackColor = System.Drawing.Color.Transparent
		Me.chk_utilisation_tol_Wk3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chk_utilisation_tol_Wk3.Location = New System.Drawing.Point(920, 70)
		Me.chk_utilisation_tol_Wk3.Name = "chk_utilisation_tol_Wk3"
		Me.chk_utilisation_tol_Wk3.Size = New System.Drawing.Size(210, 80)
		Me.chk_utilisation_tol_Wk3.TabIndex = 300
		Me.chk_utilisation_tol_Wk3.Text = "3976 Utilisation des valeurs de la feuille Tolérances"
		Me.chk_utilisation_tol_Wk3.UseVisualStyleBackColor = false
		Me.image_icone3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
		Me.image_icone3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.image_icone3_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.image_icone3_2.Location = New System.Drawing.Point(20, 100)
		Me.image_icone3_2.Name = "image_icone3_2"
		Me.image_icone3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.image_icone3_2.Size = New System.Drawing.Size(60, 60)
		Me.image_icone3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.image_icone3_2.TabIndex = 279
		Me.image_icone3_2.TabStop = false
		Me.affichage_texte3_3980.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3980.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte3_3980.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3980.Location = New System.Drawing.Point(500, 80)
		Me.affichage_texte3_3980.Name = "affichage_texte3_3980"
		Me.affichage_texte3_3980.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3980.Size = New System.Drawing.Size(140, 20)
		Me.affichage_texte3_3980.TabIndex = 299
		Me.affichage_texte3_3980.Text = "3980cote nominale"
		Me.affichage_texte3_3980.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.aff_wkn3_max.AcceptsReturn = true
		Me.aff_wkn3_max.BackColor = System.Drawing.Color.White
		Me.aff_wkn3_max.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_wkn3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_wkn3_max.ForeColor = System.Drawing.Color.Black
		Me.aff_wkn3_max.Location = New System.Drawing.Point(690, 130)
		Me.aff_wkn3_max.MaxLength = 0
		Me.aff_wkn3_max.Name = "aff_wkn3_max"
		Me.aff_wkn3_max.ReadOnly = true
		Me.aff_wkn3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkn3_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkn3_max.TabIndex = 298
		Me.Command3.BackColor = System.Drawing.Color.Transparent
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(560, 470)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(300, 30)
		Me.Command3.TabIndex = 256
		Me.Command3.Text = "2350 Affichage pige sur profil pignon"
		Me.Command3.UseVisualStyleBackColor = false
		Me.affichage_texte3_3981.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3981.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte3_3981.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3981.Location = New System.Drawing.Point(680, 80)
		Me.affichage_texte3_3981.Name = "affichage_texte3_3981"
		Me.affichage_texte3_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3981.Size = New System.Drawing.Size(120, 20)
		Me.affichage_texte3_3981.TabIndex = 297
		Me.affichage_texte3_3981.Text = "3981 sup"
		Me.affichage_texte3_3981.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.aff_C2max_3.AcceptsReturn = true
		Me.aff_C2max_3.BackColor = System.Drawing.Color.White
		Me.aff_C2max_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C2max_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C2max_3.ForeColor = System.Drawing.Color.Black
		Me.aff_C2max_3.Location = New System.Drawing.Point(690, 290)
		Me.aff_C2max_3.MaxLength = 0
		Me.aff_C2max_3.Name = "aff_C2max_3"
		Me.aff_C2max_3.ReadOnly = true
		Me.aff_C2max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C2max_3.Size = New System.Drawing.Size(100, 23)
		Me.aff_C2max_3.TabIndex = 296
		Me.affichage_texte3_3160.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3160.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3160.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3160.Location = New System.Drawing.Point(90, 380)
		Me.affichage_texte3_3160.Name = "affichage_texte3_3160"
		Me.affichage_texte3_3160.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3160.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3160.TabIndex = 245
		Me.affichage_texte3_3160.Text = "3160 Diamètre de contact pige/developpante"
		Me.affichage_texte3_3160.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.affichage_texte3_3160.Visible = false
		Me.aff_C4max_3.AcceptsReturn = true
		Me.aff_C4max_3.BackColor = System.Drawing.Color.White
		Me.aff_C4max_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C4max_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C4max_3.ForeColor = System.Drawing.Color.Black
		Me.aff_C4max_3.Location = New System.Drawing.Point(690, 320)
		Me.aff_C4max_3.MaxLength = 0
		Me.aff_C4max_3.Name = "aff_C4max_3"
		Me.aff_C4max_3.ReadOnly = true
		Me.aff_C4max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C4max_3.Size = New System.Drawing.Size(100, 23)
		Me.aff_C4max_3.TabIndex = 295
		Me.affichage_texte3_3156.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3156.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3156.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3156.Location = New System.Drawing.Point(90, 290)
		Me.affichage_texte3_3156.Name = "affichage_texte3_3156"
		Me.affichage_texte3_3156.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3156.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3156.TabIndex = 246
		Me.affichage_texte3_3156.Text = "3156 Cote sur 2 piges ( Z impair )"
		Me.affichage_texte3_3156.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_L1max_3.AcceptsReturn = true
		Me.aff_L1max_3.BackColor = System.Drawing.Color.White
		Me.aff_L1max_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_L1max_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_L1max_3.ForeColor = System.Drawing.Color.Black
		Me.aff_L1max_3.Location = New System.Drawing.Point(690, 350)
		Me.aff_L1max_3.MaxLength = 0
		Me.aff_L1max_3.Name = "aff_L1max_3"
		Me.aff_L1max_3.ReadOnly = true
		Me.aff_L1max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_L1max_3.Size = New System.Drawing.Size(100, 23)
		Me.aff_L1max_3.TabIndex = 294
		Me.affichage_texte3_3154.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3154.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3154.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3154.Location = New System.Drawing.Point(90, 260)
		Me.affichage_texte3_3154.Name = "affichage_texte3_3154"
		Me.affichage_texte3_3154.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3154.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3154.TabIndex = 247
		Me.affichage_texte3_3154.Text = "3154 Cote sur 2 piges ( Z pair )"
		Me.affichage_texte3_3154.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_C1max_3.AcceptsReturn = true
		Me.aff_C1max_3.BackColor = System.Drawing.Color.White
		Me.aff_C1max_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_C1max_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_C1max_3.ForeColor = System.Drawing.Color.Black
		Me.aff_C1max_3.Location = New System.Drawing.Point(690, 260)
		Me.aff_C1max_3.MaxLength = 0
		Me.aff_C1max_3.Name = "aff_C1max_3"
		Me.aff_C1max_3.ReadOnly = true
		Me.aff_C1max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_C1max_3.Size = New System.Drawing.Size(100, 23)
		Me.aff_C1max_3.TabIndex = 293
		Me.affichage_texte3_3153.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3153.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3153.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3153.Location = New System.Drawing.Point(90, 350)
		Me.affichage_texte3_3153.Name = "affichage_texte3_3153"
		Me.affichage_texte3_3153.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3153.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3153.TabIndex = 248
		Me.affichage_texte3_3153.Text = "3153 Longueur axe pignon à axe pige"
		Me.affichage_texte3_3153.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_wkt3_max.AcceptsReturn = true
		Me.aff_wkt3_max.BackColor = System.Drawing.Color.White
		Me.aff_wkt3_max.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_wkt3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_wkt3_max.ForeColor = System.Drawing.Color.Black
		Me.aff_wkt3_max.Location = New System.Drawing.Point(690, 160)
		Me.aff_wkt3_max.MaxLength = 0
		Me.aff_wkt3_max.Name = "aff_wkt3_max"
		Me.aff_wkt3_max.ReadOnly = true
		Me.aff_wkt3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_wkt3_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_wkt3_max.TabIndex = 292
		Me.affichage_texte3_3152.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3152.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3152.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3152.Location = New System.Drawing.Point(90, 230)
		Me.affichage_texte3_3152.Name = "affichage_texte3_3152"
		Me.affichage_texte3_3152.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3152.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3152.TabIndex = 249
		Me.affichage_texte3_3152.Text = "3152 Diamètre de la pige choisi"
		Me.affichage_texte3_3152.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_dcmax_3.AcceptsReturn = true
		Me.aff_dcmax_3.BackColor = System.Drawing.Color.White
		Me.aff_dcmax_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_dcmax_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_dcmax_3.ForeColor = System.Drawing.Color.Black
		Me.aff_dcmax_3.Location = New System.Drawing.Point(690, 380)
		Me.aff_dcmax_3.MaxLength = 0
		Me.aff_dcmax_3.Name = "aff_dcmax_3"
		Me.aff_dcmax_3.ReadOnly = true
		Me.aff_dcmax_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dcmax_3.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.aff_dcmax_3.Size = New System.Drawing.Size(100, 23)
		Me.aff_dcmax_3.TabIndex = 291
		Me.aff_dcmax_3.Visible = false
		Me.aff_dcmax_3.WordWrap = false
		Me.affichage_texte3_3150.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3150.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3150.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3150.Location = New System.Drawing.Point(90, 200)
		Me.affichage_texte3_3150.Name = "affichage_texte3_3150"
		Me.affichage_texte3_3150.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3150.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3150.TabIndex = 250
		Me.affichage_texte3_3150.Text = "3150 Diamètre de la pige théorique"
		Me.affichage_texte3_3150.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.aff_tol_wk3_max.BackColor = System.Drawing.Color.White
		Me.aff_tol_wk3_max.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_tol_wk3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.aff_tol_wk3_max.ForeColor = System.Drawing.Color.Blue
		Me.aff_tol_wk3_max.Location = New System.Drawing.Point(690, 100)
		Me.aff_tol_wk3_max.Name = "aff_tol_wk3_max"
		Me.aff_tol_wk3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_tol_wk3_max.Size = New System.Drawing.Size(100, 25)
		Me.aff_tol_wk3_max.TabIndex = 290
		Me.aff_tol_wk3_max.Text = "0"
		Me.affichage_texte3_3020.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3020.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3020.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3020.Location = New System.Drawing.Point(90, 130)
		Me.affichage_texte3_3020.Name = "affichage_texte3_3020"
	End Sub
#End Region 
End Class
