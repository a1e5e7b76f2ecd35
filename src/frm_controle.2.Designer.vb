Partial Class frm_controle
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.aff_nbkt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nbkt1.ForeColor = System.Drawing.Color.Black
        Me.aff_nbkt1.Location = New System.Drawing.Point(520, 20)
        Me.aff_nbkt1.MaxLength = 0
        Me.aff_nbkt1.Name = "aff_nbkt1"
        Me.aff_nbkt1.ReadOnly = True
        Me.aff_nbkt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nbkt1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_nbkt1.Size = New System.Drawing.Size(100, 23)
        Me.aff_nbkt1.TabIndex = 190
        Me.aff_nbkt1.WordWrap = False
        '
        'aff_nbkp1
        '
        Me.aff_nbkp1.BackColor = System.Drawing.Color.White
        Me.aff_nbkp1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_nbkp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nbkp1.ForeColor = System.Drawing.Color.Blue
        Me.aff_nbkp1.Location = New System.Drawing.Point(520, 50)
        Me.aff_nbkp1.Name = "aff_nbkp1"
        Me.aff_nbkp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nbkp1.Size = New System.Drawing.Size(100, 25)
        Me.aff_nbkp1.TabIndex = 8
        Me.aff_nbkp1.Text = "0"
        '
        'affichage_texte1_3158
        '
        Me.affichage_texte1_3158.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3158.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3158.Location = New System.Drawing.Point(90, 320)
        Me.affichage_texte1_3158.Name = "affichage_texte1_3158"
        Me.affichage_texte1_3158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3158.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3158.TabIndex = 26
        Me.affichage_texte1_3158.Text = "3158 Cote sur 3 piges ( Z impair )"
        Me.affichage_texte1_3158.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3146
        '
        Me.affichage_texte1_3146.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3146.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3146.Location = New System.Drawing.Point(90, 20)
        Me.affichage_texte1_3146.Name = "affichage_texte1_3146"
        Me.affichage_texte1_3146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3146.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3146.TabIndex = 25
        Me.affichage_texte1_3146.Text = "3146 Nombre de dents de contrôle théorique"
        Me.affichage_texte1_3146.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3148
        '
        Me.affichage_texte1_3148.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3148.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3148.Location = New System.Drawing.Point(90, 50)
        Me.affichage_texte1_3148.Name = "affichage_texte1_3148"
        Me.affichage_texte1_3148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3148.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3148.TabIndex = 23
        Me.affichage_texte1_3148.Text = "3148 Nombre de dents de contrôle choisi"
        Me.affichage_texte1_3148.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3022
        '
        Me.affichage_texte1_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3022.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3022.Location = New System.Drawing.Point(90, 160)
        Me.affichage_texte1_3022.Name = "affichage_texte1_3022"
        Me.affichage_texte1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3022.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3022.TabIndex = 22
        Me.affichage_texte1_3022.Text = "3022 Cote K dent apparente"
        Me.affichage_texte1_3022.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3020
        '
        Me.affichage_texte1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3020.Location = New System.Drawing.Point(90, 130)
        Me.affichage_texte1_3020.Name = "affichage_texte1_3020"
        Me.affichage_texte1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3020.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3020.TabIndex = 21
        Me.affichage_texte1_3020.Text = "3020 Cote K dent réelle"
        Me.affichage_texte1_3020.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3150
        '
        Me.affichage_texte1_3150.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3150.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3150.Location = New System.Drawing.Point(90, 200)
        Me.affichage_texte1_3150.Name = "affichage_texte1_3150"
        Me.affichage_texte1_3150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3150.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3150.TabIndex = 19
        Me.affichage_texte1_3150.Text = "3150 Diamètre de la pige théorique"
        Me.affichage_texte1_3150.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3152
        '
        Me.affichage_texte1_3152.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3152.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3152.Location = New System.Drawing.Point(90, 230)
        Me.affichage_texte1_3152.Name = "affichage_texte1_3152"
        Me.affichage_texte1_3152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3152.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3152.TabIndex = 18
        Me.affichage_texte1_3152.Text = "3152 Diamètre de la pige choisi"
        Me.affichage_texte1_3152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3153
        '
        Me.affichage_texte1_3153.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3153.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3153.Location = New System.Drawing.Point(90, 350)
        Me.affichage_texte1_3153.Name = "affichage_texte1_3153"
        Me.affichage_texte1_3153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3153.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3153.TabIndex = 16
        Me.affichage_texte1_3153.Text = "3153 Longueur axe pignon à axe pige"
        Me.affichage_texte1_3153.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3154
        '
        Me.affichage_texte1_3154.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3154.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3154.Location = New System.Drawing.Point(90, 260)
        Me.affichage_texte1_3154.Name = "affichage_texte1_3154"
        Me.affichage_texte1_3154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3154.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3154.TabIndex = 14
        Me.affichage_texte1_3154.Text = "3154 Cote sur 2 piges ( Z pair )"
        Me.affichage_texte1_3154.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3156
        '
        Me.affichage_texte1_3156.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3156.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3156.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3156.Location = New System.Drawing.Point(90, 290)
        Me.affichage_texte1_3156.Name = "affichage_texte1_3156"
        Me.affichage_texte1_3156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3156.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3156.TabIndex = 12
        Me.affichage_texte1_3156.Text = "3156 Cote sur 2 piges ( Z impair )"
        Me.affichage_texte1_3156.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3160
        '
        Me.affichage_texte1_3160.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3160.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3160.Location = New System.Drawing.Point(90, 380)
        Me.affichage_texte1_3160.Name = "affichage_texte1_3160"
        Me.affichage_texte1_3160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3160.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3160.TabIndex = 9
        Me.affichage_texte1_3160.Text = "3160 Diamètre de contact pige/developpante"
        Me.affichage_texte1_3160.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte1_3160.Visible = False
        '
        'image_icone2_2
        '
        Me.image_icone2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone2_2.Location = New System.Drawing.Point(20, 100)
        Me.image_icone2_2.Name = "image_icone2_2"
        Me.image_icone2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone2_2.Size = New System.Drawing.Size(60, 60)
        Me.image_icone2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone2_2.TabIndex = 245
        Me.image_icone2_2.TabStop = False
        '
        'aff_C2_2
        '
        Me.aff_C2_2.AcceptsReturn = True
        Me.aff_C2_2.BackColor = System.Drawing.Color.White
        Me.aff_C2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_2.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_2.Location = New System.Drawing.Point(520, 290)
        Me.aff_C2_2.MaxLength = 0
        Me.aff_C2_2.Name = "aff_C2_2"
        Me.aff_C2_2.ReadOnly = True
        Me.aff_C2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_C2_2.TabIndex = 243
        '
        'aff_C4_2
        '
        Me.aff_C4_2.AcceptsReturn = True
        Me.aff_C4_2.BackColor = System.Drawing.Color.White
        Me.aff_C4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C4_2.ForeColor = System.Drawing.Color.Black
        Me.aff_C4_2.Location = New System.Drawing.Point(520, 320)
        Me.aff_C4_2.MaxLength = 0
        Me.aff_C4_2.Name = "aff_C4_2"
        Me.aff_C4_2.ReadOnly = True
        Me.aff_C4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C4_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_C4_2.TabIndex = 242
        '
        'aff_L1_2
        '
        Me.aff_L1_2.AcceptsReturn = True
        Me.aff_L1_2.BackColor = System.Drawing.Color.White
        Me.aff_L1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_L1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_L1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_L1_2.Location = New System.Drawing.Point(520, 350)
        Me.aff_L1_2.MaxLength = 0
        Me.aff_L1_2.Name = "aff_L1_2"
        Me.aff_L1_2.ReadOnly = True
        Me.aff_L1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_L1_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_L1_2.TabIndex = 241
        '
        'aff_C1_2
        '
        Me.aff_C1_2.AcceptsReturn = True
        Me.aff_C1_2.BackColor = System.Drawing.Color.White
        Me.aff_C1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_2.Location = New System.Drawing.Point(520, 260)
        Me.aff_C1_2.MaxLength = 0
        Me.aff_C1_2.Name = "aff_C1_2"
        Me.aff_C1_2.ReadOnly = True
        Me.aff_C1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_C1_2.TabIndex = 240
        '
        'aff_dpigep2
        '
        Me.aff_dpigep2.AcceptsReturn = True
        Me.aff_dpigep2.BackColor = System.Drawing.Color.White
        Me.aff_dpigep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_dpigep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dpigep2.ForeColor = System.Drawing.Color.Blue
        Me.aff_dpigep2.Location = New System.Drawing.Point(520, 230)
        Me.aff_dpigep2.MaxLength = 0
        Me.aff_dpigep2.Name = "aff_dpigep2"
        Me.aff_dpigep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dpigep2.Size = New System.Drawing.Size(100, 23)
        Me.aff_dpigep2.TabIndex = 239
        Me.aff_dpigep2.Text = "2"
        '
        'aff_dpiget2
        '
        Me.aff_dpiget2.AcceptsReturn = True
        Me.aff_dpiget2.BackColor = System.Drawing.Color.White
        Me.aff_dpiget2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_dpiget2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dpiget2.ForeColor = System.Drawing.Color.Black
        Me.aff_dpiget2.Location = New System.Drawing.Point(520, 200)
        Me.aff_dpiget2.MaxLength = 0
        Me.aff_dpiget2.Name = "aff_dpiget2"
        Me.aff_dpiget2.ReadOnly = True
        Me.aff_dpiget2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dpiget2.Size = New System.Drawing.Size(100, 23)
        Me.aff_dpiget2.TabIndex = 238
        '
        'aff_wkt2
        '
        Me.aff_wkt2.AcceptsReturn = True
        Me.aff_wkt2.BackColor = System.Drawing.Color.White
        Me.aff_wkt2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkt2.ForeColor = System.Drawing.Color.Black
        Me.aff_wkt2.Location = New System.Drawing.Point(520, 160)
        Me.aff_wkt2.MaxLength = 0
        Me.aff_wkt2.Name = "aff_wkt2"
        Me.aff_wkt2.ReadOnly = True
        Me.aff_wkt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkt2.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkt2.TabIndex = 237
        '
        'aff_wkn2
        '
        Me.aff_wkn2.AcceptsReturn = True
        Me.aff_wkn2.BackColor = System.Drawing.Color.White
        Me.aff_wkn2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkn2.ForeColor = System.Drawing.Color.Black
        Me.aff_wkn2.Location = New System.Drawing.Point(520, 130)
        Me.aff_wkn2.MaxLength = 0
        Me.aff_wkn2.Name = "aff_wkn2"
        Me.aff_wkn2.ReadOnly = True
        Me.aff_wkn2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkn2.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkn2.TabIndex = 236
        '
        'aff_dc_2
        '
        Me.aff_dc_2.AcceptsReturn = True
        Me.aff_dc_2.BackColor = System.Drawing.Color.White
        Me.aff_dc_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dc_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dc_2.ForeColor = System.Drawing.Color.Black
        Me.aff_dc_2.Location = New System.Drawing.Point(520, 380)
        Me.aff_dc_2.MaxLength = 0
        Me.aff_dc_2.Name = "aff_dc_2"
        Me.aff_dc_2.ReadOnly = True
        Me.aff_dc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dc_2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_dc_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_dc_2.TabIndex = 235
        Me.aff_dc_2.Visible = False
        Me.aff_dc_2.WordWrap = False
        '
        'aff_nbkt2
        '
        Me.aff_nbkt2.AcceptsReturn = True
        Me.aff_nbkt2.BackColor = System.Drawing.Color.White
        Me.aff_nbkt2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_nbkt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nbkt2.ForeColor = System.Drawing.Color.Black
        Me.aff_nbkt2.Location = New System.Drawing.Point(520, 20)
        Me.aff_nbkt2.MaxLength = 0
        Me.aff_nbkt2.Name = "aff_nbkt2"
        Me.aff_nbkt2.ReadOnly = True
        Me.aff_nbkt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nbkt2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_nbkt2.Size = New System.Drawing.Size(100, 23)
        Me.aff_nbkt2.TabIndex = 234
        Me.aff_nbkt2.WordWrap = False
        '
        'affichage_texte2_1_3160
        '
        Me.affichage_texte2_1_3160.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3160.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3160.Location = New System.Drawing.Point(450, 380)
        Me.affichage_texte2_1_3160.Name = "affichage_texte2_1_3160"
        Me.affichage_texte2_1_3160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3160.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3160.TabIndex = 233
        Me.affichage_texte2_1_3160.Text = "q"
        Me.affichage_texte2_1_3160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte2_1_3160.Visible = False
        '
        'affichage_texte2_1_3158
        '
        Me.affichage_texte2_1_3158.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3158.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3158.Location = New System.Drawing.Point(450, 320)
        Me.affichage_texte2_1_3158.Name = "affichage_texte2_1_3158"
        Me.affichage_texte2_1_3158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3158.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3158.TabIndex = 232
        Me.affichage_texte2_1_3158.Text = "C4"
        Me.affichage_texte2_1_3158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3156
        '
        Me.affichage_texte2_1_3156.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3156.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3156.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3156.Location = New System.Drawing.Point(450, 290)
        Me.affichage_texte2_1_3156.Name = "affichage_texte2_1_3156"
        Me.affichage_texte2_1_3156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3156.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3156.TabIndex = 231
        Me.affichage_texte2_1_3156.Text = "C2"
        Me.affichage_texte2_1_3156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3154
        '
        Me.affichage_texte2_1_3154.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3154.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3154.Location = New System.Drawing.Point(450, 260)
        Me.affichage_texte2_1_3154.Name = "affichage_texte2_1_3154"
        Me.affichage_texte2_1_3154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3154.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3154.TabIndex = 230
        Me.affichage_texte2_1_3154.Text = "C1"
        Me.affichage_texte2_1_3154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3153
        '
        Me.affichage_texte2_1_3153.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3153.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3153.Location = New System.Drawing.Point(450, 350)
        Me.affichage_texte2_1_3153.Name = "affichage_texte2_1_3153"
        Me.affichage_texte2_1_3153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3153.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3153.TabIndex = 229
        Me.affichage_texte2_1_3153.Text = "L"
        Me.affichage_texte2_1_3153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3152
        '
        Me.affichage_texte2_1_3152.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3152.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3152.Location = New System.Drawing.Point(450, 230)
        Me.affichage_texte2_1_3152.Name = "affichage_texte2_1_3152"
        Me.affichage_texte2_1_3152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3152.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3152.TabIndex = 228
        Me.affichage_texte2_1_3152.Text = "d'"
        Me.affichage_texte2_1_3152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3150
        '
        Me.affichage_texte2_1_3150.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3150.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3150.Location = New System.Drawing.Point(450, 200)
        Me.affichage_texte2_1_3150.Name = "affichage_texte2_1_3150"
        Me.affichage_texte2_1_3150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3150.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3150.TabIndex = 227
        Me.affichage_texte2_1_3150.Text = "d"
        Me.affichage_texte2_1_3150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3022
        '
        Me.affichage_texte2_1_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3022.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3022.Location = New System.Drawing.Point(450, 160)
        Me.affichage_texte2_1_3022.Name = "affichage_texte2_1_3022"
        Me.affichage_texte2_1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3022.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3022.TabIndex = 226
        Me.affichage_texte2_1_3022.Text = "Wkt"
        Me.affichage_texte2_1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3020
        '
        Me.affichage_texte2_1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3020.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3020.Location = New System.Drawing.Point(450, 130)
        Me.affichage_texte2_1_3020.Name = "affichage_texte2_1_3020"
        Me.affichage_texte2_1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3020.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3020.TabIndex = 225
        Me.affichage_texte2_1_3020.Text = "Wkn"
        Me.affichage_texte2_1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3148
        '
        Me.affichage_texte2_1_3148.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3148.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3148.Location = New System.Drawing.Point(450, 50)
        Me.affichage_texte2_1_3148.Name = "affichage_texte2_1_3148"
        Me.affichage_texte2_1_3148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3148.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3148.TabIndex = 224
        Me.affichage_texte2_1_3148.Text = "k'"
        Me.affichage_texte2_1_3148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3146
        '
        Me.affichage_texte2_1_3146.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3146.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3146.Location = New System.Drawing.Point(450, 20)
        Me.affichage_texte2_1_3146.Name = "affichage_texte2_1_3146"
        Me.affichage_texte2_1_3146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3146.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3146.TabIndex = 223
        Me.affichage_texte2_1_3146.Text = "k"
        Me.affichage_texte2_1_3146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3158
        '
        Me.affichage_texte2_3158.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3158.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3158.Location = New System.Drawing.Point(90, 320)
        Me.affichage_texte2_3158.Name = "affichage_texte2_3158"
        Me.affichage_texte2_3158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3158.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3158.TabIndex = 222
        Me.affichage_texte2_3158.Text = "3158 Cote sur 3 piges ( Z impair )"
        Me.affichage_texte2_3158.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3146
        '
        Me.affichage_texte2_3146.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3146.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3146.Location = New System.Drawing.Point(90, 20)
        Me.affichage_texte2_3146.Name = "affichage_texte2_3146"
        Me.affichage_texte2_3146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3146.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3146.TabIndex = 221
        Me.affichage_texte2_3146.Text = "3146 Nombre de dents de contrôle théorique"
        Me.affichage_texte2_3146.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3148
        '
        Me.affichage_texte2_3148.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3148.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3148.Location = New System.Drawing.Point(90, 50)
        Me.affichage_texte2_3148.Name = "affichage_texte2_3148"
        Me.affichage_texte2_3148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3148.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3148.TabIndex = 220
        Me.affichage_texte2_3148.Text = "3148 Nombre de dents de contrôle choisi"
        Me.affichage_texte2_3148.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3022
        '
        Me.affichage_texte2_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3022.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3022.Location = New System.Drawing.Point(90, 160)
        Me.affichage_texte2_3022.Name = "affichage_texte2_3022"
        Me.affichage_texte2_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3022.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3022.TabIndex = 219
        Me.affichage_texte2_3022.Text = "3022 Cote K dent apparente  wkt"
        Me.affichage_texte2_3022.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3020
        '
        Me.affichage_texte2_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3020.Location = New System.Drawing.Point(90, 130)
        Me.affichage_texte2_3020.Name = "affichage_texte2_3020"
        Me.affichage_texte2_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3020.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3020.TabIndex = 218
        Me.affichage_texte2_3020.Text = "3020 Cote K dent réelle  wkn"
        Me.affichage_texte2_3020.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3150
        '
        Me.affichage_texte2_3150.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3150.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3150.Location = New System.Drawing.Point(90, 200)
        Me.affichage_texte2_3150.Name = "affichage_texte2_3150"
        Me.affichage_texte2_3150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3150.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3150.TabIndex = 217
        Me.affichage_texte2_3150.Text = "3150 Diamètre de la pige théorique"
        Me.affichage_texte2_3150.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3152
        '
        Me.affichage_texte2_3152.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3152.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3152.Location = New System.Drawing.Point(90, 230)
        Me.affichage_texte2_3152.Name = "affichage_texte2_3152"
        Me.affichage_texte2_3152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3152.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3152.TabIndex = 216
        Me.affichage_texte2_3152.Text = "3152 Diamètre de la pige choisi"
        Me.affichage_texte2_3152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3153
        '
        Me.affichage_texte2_3153.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3153.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3153.Location = New System.Drawing.Point(90, 350)
        Me.affichage_texte2_3153.Name = "affichage_texte2_3153"
        Me.affichage_texte2_3153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3153.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3153.TabIndex = 215
        Me.affichage_texte2_3153.Text = "3153 Longueur axe pignon à axe pige"
        Me.affichage_texte2_3153.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3154
        '
        Me.affichage_texte2_3154.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3154.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3154.Location = New System.Drawing.Point(90, 260)
        Me.affichage_texte2_3154.Name = "affichage_texte2_3154"
        Me.affichage_texte2_3154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3154.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3154.TabIndex = 214
        Me.affichage_texte2_3154.Text = "3154 Cote sur 2 piges ( Z pair )"
        Me.affichage_texte2_3154.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3156
        '
        Me.affichage_texte2_3156.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3156.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3156.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3156.Location = New System.Drawing.Point(90, 290)
        Me.affichage_texte2_3156.Name = "affichage_texte2_3156"
        Me.affichage_texte2_3156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3156.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3156.TabIndex = 213
        Me.affichage_texte2_3156.Text = "3156 Cote sur 2 piges ( Z impair )"
        Me.affichage_texte2_3156.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_3160
        '
        Me.affichage_texte2_3160.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3160.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3160.Location = New System.Drawing.Point(90, 380)
        Me.affichage_texte2_3160.Name = "affichage_texte2_3160"
        Me.affichage_texte2_3160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3160.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3160.TabIndex = 212
        Me.affichage_texte2_3160.Text = "3160 Diamètre de contact pige/developpante"
        Me.affichage_texte2_3160.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte2_3160.Visible = False
        '
        'aff_nbkp2
        '
        Me.aff_nbkp2.BackColor = System.Drawing.Color.White
        Me.aff_nbkp2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_nbkp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_nbkp2.ForeColor = System.Drawing.Color.Blue
        Me.aff_nbkp2.Location = New System.Drawing.Point(520, 50)
        Me.aff_nbkp2.Name = "aff_nbkp2"
        Me.aff_nbkp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_nbkp2.Size = New System.Drawing.Size(100, 25)
        Me.aff_nbkp2.TabIndex = 42
        Me.aff_nbkp2.Text = "0"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage0)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(200, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1300, 750)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 71
        '
        'TabPage0
        '
        Me.TabPage0.BackColor = System.Drawing.Color.Transparent
        Me.TabPage0.Controls.Add(Me.GroupBox61)
        Me.TabPage0.Controls.Add(Me.GroupBox62)
        Me.TabPage0.Controls.Add(Me.Button_4)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3959)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3969)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3969)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3971)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3971)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3970)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3970)
        Me.TabPage0.Controls.Add(Me.GroupBox63)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3968)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3968)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3967)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3967)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3966)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3966)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3965)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3965)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3964)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3964)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3963)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3963)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3962)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3962)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3961)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3961)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3048)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3048)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3002)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3002)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3034)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3034)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_3960)
        Me.TabPage0.Controls.Add(Me.affichage_texte51_1_3960)
        Me.TabPage0.Location = New System.Drawing.Point(4, 29)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage0.Size = New System.Drawing.Size(1292, 717)
        Me.TabPage0.TabIndex = 4
        Me.TabPage0.Text = "ISO 1328-1 & 2"
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.Label1)
        Me.GroupBox61.Controls.Add(Me.Label2)
        Me.GroupBox61.Controls.Add(Me.affichage_texte51_1216)
        Me.GroupBox61.Controls.Add(Me.aff_qualite1)
        Me.GroupBox61.Controls.Add(Me.aff_d1)
        Me.GroupBox61.Controls.Add(Me.aff_mn1)
        Me.GroupBox61.Controls.Add(Me.aff_b1)
        Me.GroupBox61.Controls.Add(Me.aff_Pt_fpT1)
        Me.GroupBox61.Controls.Add(Me.aff_Gd_FpT1)
        Me.GroupBox61.Controls.Add(Me.aff_fHalphaT1)
        Me.GroupBox61.Controls.Add(Me.aff_ffalphaT1)
        Me.GroupBox61.Controls.Add(Me.aff_Fr1)
        Me.GroupBox61.Controls.Add(Me.aff_FalphaT1)
        Me.GroupBox61.Controls.Add(Me.aff_fHbetaT1)
        Me.GroupBox61.Controls.Add(Me.aff_ffbetaT1)
        Me.GroupBox61.Controls.Add(Me.aff_Pt_fi1)
        Me.GroupBox61.Controls.Add(Me.aff_FbetaT1)
        Me.GroupBox61.Controls.Add(Me.aff_Gd_Fi1)
        Me.GroupBox61.Location = New System.Drawing.Point(530, 50)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(158, 630)
        Me.GroupBox61.TabIndex = 325
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(10, 370)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 323
        Me.Label1.Text = "±"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(10, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(20, 20)
        Me.Label2.TabIndex = 322
        Me.Label2.Text = "±"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte51_1216
        '
        Me.affichage_texte51_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1216.Location = New System.Drawing.Point(15, 20)
        Me.affichage_texte51_1216.Name = "affichage_texte51_1216"
        Me.affichage_texte51_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1216.Size = New System.Drawing.Size(140, 20)
        Me.affichage_texte51_1216.TabIndex = 238
        Me.affichage_texte51_1216.Text = "1216 pignon"
        Me.affichage_texte51_1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_qualite1
        '
        Me.aff_qualite1.BackColor = System.Drawing.Color.White
        Me.aff_qualite1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_qualite1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_qualite1.ForeColor = System.Drawing.Color.Blue
        Me.aff_qualite1.Location = New System.Drawing.Point(35, 50)
        Me.aff_qualite1.Name = "aff_qualite1"
        Me.aff_qualite1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_qualite1.Size = New System.Drawing.Size(100, 25)
        Me.aff_qualite1.TabIndex = 235
        Me.aff_qualite1.Text = "9"
        '
        'aff_d1
        '
        Me.aff_d1.AcceptsReturn = True
        Me.aff_d1.BackColor = System.Drawing.Color.White
        Me.aff_d1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_d1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d1.ForeColor = System.Drawing.Color.Black
        Me.aff_d1.Location = New System.Drawing.Point(35, 80)
        Me.aff_d1.MaxLength = 0
        Me.aff_d1.Name = "aff_d1"
        Me.aff_d1.ReadOnly = True
        Me.aff_d1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_d1.Size = New System.Drawing.Size(100, 23)
        Me.aff_d1.TabIndex = 241
        Me.aff_d1.WordWrap = False
        '
        'aff_mn1
        '
        Me.aff_mn1.AcceptsReturn = True
        Me.aff_mn1.BackColor = System.Drawing.Color.White
        Me.aff_mn1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn1.ForeColor = System.Drawing.Color.Black
        Me.aff_mn1.Location = New System.Drawing.Point(35, 110)
        Me.aff_mn1.MaxLength = 0
        Me.aff_mn1.Name = "aff_mn1"
        Me.aff_mn1.ReadOnly = True
        Me.aff_mn1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_mn1.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn1.TabIndex = 244
        Me.aff_mn1.WordWrap = False
        '
        'aff_b1
        '
        Me.aff_b1.AcceptsReturn = True
        Me.aff_b1.BackColor = System.Drawing.Color.White
        Me.aff_b1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b1.ForeColor = System.Drawing.Color.Black
        Me.aff_b1.Location = New System.Drawing.Point(35, 140)
        Me.aff_b1.MaxLength = 0
        Me.aff_b1.Name = "aff_b1"
        Me.aff_b1.ReadOnly = True
        Me.aff_b1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_b1.Size = New System.Drawing.Size(100, 23)
        Me.aff_b1.TabIndex = 247
        Me.aff_b1.WordWrap = False
        '
        'aff_Pt_fpT1
        '
        Me.aff_Pt_fpT1.AcceptsReturn = True
        Me.aff_Pt_fpT1.BackColor = System.Drawing.Color.White
        Me.aff_Pt_fpT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pt_fpT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pt_fpT1.ForeColor = System.Drawing.Color.Black
        Me.aff_Pt_fpT1.Location = New System.Drawing.Point(35, 220)
        Me.aff_Pt_fpT1.MaxLength = 0
        Me.aff_Pt_fpT1.Name = "aff_Pt_fpT1"
        Me.aff_Pt_fpT1.ReadOnly = True
        Me.aff_Pt_fpT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pt_fpT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Pt_fpT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pt_fpT1.TabIndex = 253
        Me.aff_Pt_fpT1.WordWrap = False
        '
        'aff_Gd_FpT1
        '
        Me.aff_Gd_FpT1.AcceptsReturn = True
        Me.aff_Gd_FpT1.BackColor = System.Drawing.Color.White
        Me.aff_Gd_FpT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Gd_FpT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Gd_FpT1.ForeColor = System.Drawing.Color.Black
        Me.aff_Gd_FpT1.Location = New System.Drawing.Point(35, 250)
        Me.aff_Gd_FpT1.MaxLength = 0
        Me.aff_Gd_FpT1.Name = "aff_Gd_FpT1"
        Me.aff_Gd_FpT1.ReadOnly = True
        Me.aff_Gd_FpT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Gd_FpT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Gd_FpT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Gd_FpT1.TabIndex = 256
        Me.aff_Gd_FpT1.WordWrap = False
        '
        'aff_fHalphaT1
        '
        Me.aff_fHalphaT1.AcceptsReturn = True
        Me.aff_fHalphaT1.BackColor = System.Drawing.Color.White
        Me.aff_fHalphaT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fHalphaT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_fHalphaT1.ForeColor = System.Drawing.Color.Black
        Me.aff_fHalphaT1.Location = New System.Drawing.Point(35, 280)
        Me.aff_fHalphaT1.MaxLength = 0
        Me.aff_fHalphaT1.Name = "aff_fHalphaT1"
        Me.aff_fHalphaT1.ReadOnly = True
        Me.aff_fHalphaT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fHalphaT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_fHalphaT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_fHalphaT1.TabIndex = 259
        Me.aff_fHalphaT1.WordWrap = False
        '
        'aff_ffalphaT1
        '
        Me.aff_ffalphaT1.AcceptsReturn = True
        Me.aff_ffalphaT1.BackColor = System.Drawing.Color.White
        Me.aff_ffalphaT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ffalphaT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ffalphaT1.ForeColor = System.Drawing.Color.Black
        Me.aff_ffalphaT1.Location = New System.Drawing.Point(35, 310)
        Me.aff_ffalphaT1.MaxLength = 0
        Me.aff_ffalphaT1.Name = "aff_ffalphaT1"
        Me.aff_ffalphaT1.ReadOnly = True
        Me.aff_ffalphaT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ffalphaT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_ffalphaT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_ffalphaT1.TabIndex = 262
        Me.aff_ffalphaT1.WordWrap = False
        '
        'aff_Fr1
        '
        Me.aff_Fr1.AcceptsReturn = True
        Me.aff_Fr1.BackColor = System.Drawing.Color.White
        Me.aff_Fr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fr1.ForeColor = System.Drawing.Color.Black
        Me.aff_Fr1.Location = New System.Drawing.Point(35, 460)
        Me.aff_Fr1.MaxLength = 0
        Me.aff_Fr1.Name = "aff_Fr1"
        Me.aff_Fr1.ReadOnly = True
        Me.aff_Fr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fr1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Fr1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fr1.TabIndex = 315
        Me.aff_Fr1.WordWrap = False
        '
        'aff_FalphaT1
        '
        Me.aff_FalphaT1.AcceptsReturn = True
        Me.aff_FalphaT1.BackColor = System.Drawing.Color.White
        Me.aff_FalphaT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_FalphaT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_FalphaT1.ForeColor = System.Drawing.Color.Black
        Me.aff_FalphaT1.Location = New System.Drawing.Point(35, 340)
        Me.aff_FalphaT1.MaxLength = 0
        Me.aff_FalphaT1.Name = "aff_FalphaT1"
        Me.aff_FalphaT1.ReadOnly = True
        Me.aff_FalphaT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_FalphaT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_FalphaT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_FalphaT1.TabIndex = 267
        Me.aff_FalphaT1.WordWrap = False
        '
        'aff_fHbetaT1
        '
        Me.aff_fHbetaT1.AcceptsReturn = True
        Me.aff_fHbetaT1.BackColor = System.Drawing.Color.White
        Me.aff_fHbetaT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fHbetaT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_fHbetaT1.ForeColor = System.Drawing.Color.Black
        Me.aff_fHbetaT1.Location = New System.Drawing.Point(35, 370)
        Me.aff_fHbetaT1.MaxLength = 0
        Me.aff_fHbetaT1.Name = "aff_fHbetaT1"
        Me.aff_fHbetaT1.ReadOnly = True
        Me.aff_fHbetaT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fHbetaT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_fHbetaT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_fHbetaT1.TabIndex = 270
        Me.aff_fHbetaT1.WordWrap = False
        '
        'aff_ffbetaT1
        '
        Me.aff_ffbetaT1.AcceptsReturn = True
        Me.aff_ffbetaT1.BackColor = System.Drawing.Color.White
        Me.aff_ffbetaT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ffbetaT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ffbetaT1.ForeColor = System.Drawing.Color.Black
        Me.aff_ffbetaT1.Location = New System.Drawing.Point(35, 400)
        Me.aff_ffbetaT1.MaxLength = 0
        Me.aff_ffbetaT1.Name = "aff_ffbetaT1"
        Me.aff_ffbetaT1.ReadOnly = True
        Me.aff_ffbetaT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ffbetaT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_ffbetaT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_ffbetaT1.TabIndex = 273
        Me.aff_ffbetaT1.WordWrap = False
        '
        'aff_Pt_fi1
        '
        Me.aff_Pt_fi1.AcceptsReturn = True
        Me.aff_Pt_fi1.BackColor = System.Drawing.Color.White
        Me.aff_Pt_fi1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pt_fi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pt_fi1.ForeColor = System.Drawing.Color.Black
        Me.aff_Pt_fi1.Location = New System.Drawing.Point(35, 530)
        Me.aff_Pt_fi1.MaxLength = 0
        Me.aff_Pt_fi1.Name = "aff_Pt_fi1"
        Me.aff_Pt_fi1.ReadOnly = True
        Me.aff_Pt_fi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pt_fi1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Pt_fi1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pt_fi1.TabIndex = 312
        Me.aff_Pt_fi1.WordWrap = False
        '
        'aff_FbetaT1
        '
        Me.aff_FbetaT1.AcceptsReturn = True
        Me.aff_FbetaT1.BackColor = System.Drawing.Color.White
        Me.aff_FbetaT1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_FbetaT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_FbetaT1.ForeColor = System.Drawing.Color.Black
        Me.aff_FbetaT1.Location = New System.Drawing.Point(35, 430)
        Me.aff_FbetaT1.MaxLength = 0
        Me.aff_FbetaT1.Name = "aff_FbetaT1"
        Me.aff_FbetaT1.ReadOnly = True
        Me.aff_FbetaT1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_FbetaT1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_FbetaT1.Size = New System.Drawing.Size(100, 23)
        Me.aff_FbetaT1.TabIndex = 276
        Me.aff_FbetaT1.WordWrap = False
        '
        'aff_Gd_Fi1
        '
        Me.aff_Gd_Fi1.AcceptsReturn = True
        Me.aff_Gd_Fi1.BackColor = System.Drawing.Color.White
        Me.aff_Gd_Fi1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Gd_Fi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Gd_Fi1.ForeColor = System.Drawing.Color.Black
        Me.aff_Gd_Fi1.Location = New System.Drawing.Point(35, 500)
        Me.aff_Gd_Fi1.MaxLength = 0
        Me.aff_Gd_Fi1.Name = "aff_Gd_Fi1"
        Me.aff_Gd_Fi1.ReadOnly = True
        Me.aff_Gd_Fi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Gd_Fi1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Gd_Fi1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Gd_Fi1.TabIndex = 309
        Me.aff_Gd_Fi1.WordWrap = False
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.affichage_texte51_1221)
        Me.GroupBox62.Controls.Add(Me.aff_qualite2)
        Me.GroupBox62.Controls.Add(Me.aff_d2)
        Me.GroupBox62.Controls.Add(Me.affichage_texte51_2_3966)
        Me.GroupBox62.Controls.Add(Me.aff_mn2)
        Me.GroupBox62.Controls.Add(Me.affichage_texte51_2_3963)
        Me.GroupBox62.Controls.Add(Me.aff_b2)
        Me.GroupBox62.Controls.Add(Me.aff_Pt_fpT2)
        Me.GroupBox62.Controls.Add(Me.aff_Fr2)
        Me.GroupBox62.Controls.Add(Me.aff_Gd_FpT2)
        Me.GroupBox62.Controls.Add(Me.aff_Pt_fi2)
        Me.GroupBox62.Controls.Add(Me.aff_fHalphaT2)
        Me.GroupBox62.Controls.Add(Me.aff_Gd_Fi2)
        Me.GroupBox62.Controls.Add(Me.aff_ffalphaT2)
        Me.GroupBox62.Controls.Add(Me.aff_FalphaT2)
        Me.GroupBox62.Controls.Add(Me.aff_fHbetaT2)
        Me.GroupBox62.Controls.Add(Me.aff_ffbetaT2)
        Me.GroupBox62.Controls.Add(Me.aff_FbetaT2)
        Me.GroupBox62.Location = New System.Drawing.Point(710, 50)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(158, 630)
        Me.GroupBox62.TabIndex = 324
        '
        'affichage_texte51_1221
        '
        Me.affichage_texte51_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1221.Location = New System.Drawing.Point(15, 20)
        Me.affichage_texte51_1221.Name = "affichage_texte51_1221"
        Me.affichage_texte51_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1221.Size = New System.Drawing.Size(140, 20)
        Me.affichage_texte51_1221.TabIndex = 303
        Me.affichage_texte51_1221.Text = "1221 roue"
        Me.affichage_texte51_1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_qualite2
        '
        Me.aff_qualite2.BackColor = System.Drawing.Color.White
        Me.aff_qualite2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_qualite2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_qualite2.ForeColor = System.Drawing.Color.Blue
        Me.aff_qualite2.Location = New System.Drawing.Point(35, 50)
        Me.aff_qualite2.Name = "aff_qualite2"
        Me.aff_qualite2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_qualite2.Size = New System.Drawing.Size(100, 25)
        Me.aff_qualite2.TabIndex = 277
        Me.aff_qualite2.Text = "9"
        '
        'aff_d2
        '
        Me.aff_d2.AcceptsReturn = True
        Me.aff_d2.BackColor = System.Drawing.Color.White
        Me.aff_d2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_d2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d2.ForeColor = System.Drawing.Color.Black
        Me.aff_d2.Location = New System.Drawing.Point(35, 80)
        Me.aff_d2.MaxLength = 0
        Me.aff_d2.Name = "aff_d2"
        Me.aff_d2.ReadOnly = True
        Me.aff_d2.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
