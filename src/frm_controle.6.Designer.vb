Partial Class frm_controle
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.affichage_texte44_2396.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte44_2396.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte44_2396.TabIndex = 150
        Me.affichage_texte44_2396.Text = "2396 Distance au diamètre de tete"
        Me.affichage_texte44_2396.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte44_2398
        '
        Me.affichage_texte44_2398.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte44_2398.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte44_2398.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte44_2398.Location = New System.Drawing.Point(164, 74)
        Me.affichage_texte44_2398.Name = "affichage_texte44_2398"
        Me.affichage_texte44_2398.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte44_2398.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte44_2398.TabIndex = 152
        Me.affichage_texte44_2398.Text = "2398 Distance au diamètre de pied"
        Me.affichage_texte44_2398.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox42
        '
        Me.GroupBox42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox42.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox42.Controls.Add(Me.Label5)
        Me.GroupBox42.Controls.Add(Me.Label6)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_1508)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_1506)
        Me.GroupBox42.Controls.Add(Me.aff4_tol_wk2_max)
        Me.GroupBox42.Controls.Add(Me.aff4_tol_wk2_min)
        Me.GroupBox42.Controls.Add(Me.aff4_st2_etalon)
        Me.GroupBox42.Controls.Add(Me.affichage_texte421_3989)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3989)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3680)
        Me.GroupBox42.Controls.Add(Me.image_icone4_2)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3990)
        Me.GroupBox42.Controls.Add(Me.aff4_Fi2)
        Me.GroupBox42.Controls.Add(Me.aff4_TR2_min)
        Me.GroupBox42.Controls.Add(Me.affichage_texte421_3990)
        Me.GroupBox42.Controls.Add(Me.aff4_TR2_max)
        Me.GroupBox42.Controls.Add(Me.aff4_TR2_moy)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3985)
        Me.GroupBox42.Controls.Add(Me.affichage_texte421_3985)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3981)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3982)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3986)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3984)
        Me.GroupBox42.Controls.Add(Me.aff4_x2_etalon)
        Me.GroupBox42.Controls.Add(Me.affichage_texte421_3984)
        Me.GroupBox42.Controls.Add(Me.affichage_texte42_3983)
        Me.GroupBox42.Controls.Add(Me.aff4_Z2_etalon)
        Me.GroupBox42.Controls.Add(Me.affichage_texte421_3983)
        Me.GroupBox42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox42.Location = New System.Drawing.Point(10, 200)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox42.Size = New System.Drawing.Size(1270, 180)
        Me.GroupBox42.TabIndex = 245
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "1221 roue"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(790, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(60, 20)
        Me.Label5.TabIndex = 278
        Me.Label5.Text = "TR min"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(680, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.TabIndex = 277
        Me.Label6.Text = "TR max"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_1508
        '
        Me.affichage_texte42_1508.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_1508.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte42_1508.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_1508.Location = New System.Drawing.Point(810, 10)
        Me.affichage_texte42_1508.Name = "affichage_texte42_1508"
        Me.affichage_texte42_1508.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_1508.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte42_1508.TabIndex = 276
        Me.affichage_texte42_1508.Text = "1508 etalon de controle"
        Me.affichage_texte42_1508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_1506
        '
        Me.affichage_texte42_1506.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_1506.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte42_1506.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_1506.Location = New System.Drawing.Point(260, 10)
        Me.affichage_texte42_1506.Name = "affichage_texte42_1506"
        Me.affichage_texte42_1506.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_1506.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte42_1506.TabIndex = 275
        Me.affichage_texte42_1506.Text = "1506 tolerance - composant"
        Me.affichage_texte42_1506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff4_tol_wk2_max
        '
        Me.aff4_tol_wk2_max.BackColor = System.Drawing.Color.White
        Me.aff4_tol_wk2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_tol_wk2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_tol_wk2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff4_tol_wk2_max.Location = New System.Drawing.Point(430, 50)
        Me.aff4_tol_wk2_max.Name = "aff4_tol_wk2_max"
        Me.aff4_tol_wk2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_tol_wk2_max.Size = New System.Drawing.Size(100, 25)
        Me.aff4_tol_wk2_max.TabIndex = 6
        Me.aff4_tol_wk2_max.Text = "0"
        '
        'aff4_tol_wk2_min
        '
        Me.aff4_tol_wk2_min.BackColor = System.Drawing.Color.White
        Me.aff4_tol_wk2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_tol_wk2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_tol_wk2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff4_tol_wk2_min.Location = New System.Drawing.Point(550, 50)
        Me.aff4_tol_wk2_min.Name = "aff4_tol_wk2_min"
        Me.aff4_tol_wk2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_tol_wk2_min.Size = New System.Drawing.Size(100, 25)
        Me.aff4_tol_wk2_min.TabIndex = 7
        Me.aff4_tol_wk2_min.Text = "0"
        '
        'aff4_st2_etalon
        '
        Me.aff4_st2_etalon.AcceptsReturn = True
        Me.aff4_st2_etalon.BackColor = System.Drawing.Color.White
        Me.aff4_st2_etalon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff4_st2_etalon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_st2_etalon.ForeColor = System.Drawing.Color.Blue
        Me.aff4_st2_etalon.Location = New System.Drawing.Point(490, 110)
        Me.aff4_st2_etalon.MaxLength = 0
        Me.aff4_st2_etalon.Name = "aff4_st2_etalon"
        Me.aff4_st2_etalon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_st2_etalon.Size = New System.Drawing.Size(100, 23)
        Me.aff4_st2_etalon.TabIndex = 11
        Me.aff4_st2_etalon.TabStop = False
        Me.aff4_st2_etalon.Text = "1"
        '
        'affichage_texte421_3989
        '
        Me.affichage_texte421_3989.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte421_3989.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte421_3989.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte421_3989.Location = New System.Drawing.Point(420, 110)
        Me.affichage_texte421_3989.Name = "affichage_texte421_3989"
        Me.affichage_texte421_3989.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte421_3989.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte421_3989.TabIndex = 274
        Me.affichage_texte421_3989.Text = "st"
        Me.affichage_texte421_3989.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_3989
        '
        Me.affichage_texte42_3989.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3989.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3989.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3989.Location = New System.Drawing.Point(70, 110)
        Me.affichage_texte42_3989.Name = "affichage_texte42_3989"
        Me.affichage_texte42_3989.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3989.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte42_3989.TabIndex = 273
        Me.affichage_texte42_3989.Text = "3989 Epaisseur dent apparente etalon"
        Me.affichage_texte42_3989.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte42_3680
        '
        Me.affichage_texte42_3680.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3680.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3680.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3680.Location = New System.Drawing.Point(860, 110)
        Me.affichage_texte42_3680.Name = "affichage_texte42_3680"
        Me.affichage_texte42_3680.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3680.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte42_3680.TabIndex = 270
        Me.affichage_texte42_3680.Text = "3680 texte pour préciser le type d'engrenage étalon"
        '
        'image_icone4_2
        '
        Me.image_icone4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone4_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone4_2.Location = New System.Drawing.Point(20, 30)
        Me.image_icone4_2.Name = "image_icone4_2"
        Me.image_icone4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone4_2.Size = New System.Drawing.Size(60, 60)
        Me.image_icone4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone4_2.TabIndex = 249
        Me.image_icone4_2.TabStop = False
        '
        'affichage_texte42_3990
        '
        Me.affichage_texte42_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3990.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3990.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3990.Location = New System.Drawing.Point(70, 80)
        Me.affichage_texte42_3990.Name = "affichage_texte42_3990"
        Me.affichage_texte42_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3990.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte42_3990.TabIndex = 268
        Me.affichage_texte42_3990.Text = "3990 écart composé radial  F''i"
        Me.affichage_texte42_3990.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff4_Fi2
        '
        Me.aff4_Fi2.BackColor = System.Drawing.Color.White
        Me.aff4_Fi2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_Fi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_Fi2.ForeColor = System.Drawing.Color.Blue
        Me.aff4_Fi2.Location = New System.Drawing.Point(490, 80)
        Me.aff4_Fi2.Name = "aff4_Fi2"
        Me.aff4_Fi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_Fi2.Size = New System.Drawing.Size(100, 25)
        Me.aff4_Fi2.TabIndex = 8
        Me.aff4_Fi2.Text = "0.10"
        '
        'aff4_TR2_min
        '
        Me.aff4_TR2_min.AcceptsReturn = True
        Me.aff4_TR2_min.BackColor = System.Drawing.Color.White
        Me.aff4_TR2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_TR2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_TR2_min.ForeColor = System.Drawing.Color.Black
        Me.aff4_TR2_min.Location = New System.Drawing.Point(770, 140)
        Me.aff4_TR2_min.MaxLength = 0
        Me.aff4_TR2_min.Name = "aff4_TR2_min"
        Me.aff4_TR2_min.ReadOnly = True
        Me.aff4_TR2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_TR2_min.Size = New System.Drawing.Size(100, 23)
        Me.aff4_TR2_min.TabIndex = 266
        '
        'affichage_texte421_3990
        '
        Me.affichage_texte421_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte421_3990.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte421_3990.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte421_3990.Location = New System.Drawing.Point(420, 80)
        Me.affichage_texte421_3990.Name = "affichage_texte421_3990"
        Me.affichage_texte421_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte421_3990.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte421_3990.TabIndex = 269
        Me.affichage_texte421_3990.Text = "F''i 2"
        Me.affichage_texte421_3990.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff4_TR2_max
        '
        Me.aff4_TR2_max.AcceptsReturn = True
        Me.aff4_TR2_max.BackColor = System.Drawing.Color.White
        Me.aff4_TR2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_TR2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_TR2_max.ForeColor = System.Drawing.Color.Black
        Me.aff4_TR2_max.Location = New System.Drawing.Point(660, 140)
        Me.aff4_TR2_max.MaxLength = 0
        Me.aff4_TR2_max.Name = "aff4_TR2_max"
        Me.aff4_TR2_max.ReadOnly = True
        Me.aff4_TR2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_TR2_max.Size = New System.Drawing.Size(100, 23)
        Me.aff4_TR2_max.TabIndex = 265
        '
        'aff4_TR2_moy
        '
        Me.aff4_TR2_moy.AcceptsReturn = True
        Me.aff4_TR2_moy.BackColor = System.Drawing.Color.White
        Me.aff4_TR2_moy.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_TR2_moy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_TR2_moy.ForeColor = System.Drawing.Color.Black
        Me.aff4_TR2_moy.Location = New System.Drawing.Point(490, 140)
        Me.aff4_TR2_moy.MaxLength = 0
        Me.aff4_TR2_moy.Name = "aff4_TR2_moy"
        Me.aff4_TR2_moy.ReadOnly = True
        Me.aff4_TR2_moy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_TR2_moy.Size = New System.Drawing.Size(100, 23)
        Me.aff4_TR2_moy.TabIndex = 264
        '
        'affichage_texte42_3985
        '
        Me.affichage_texte42_3985.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3985.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3985.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3985.Location = New System.Drawing.Point(70, 140)
        Me.affichage_texte42_3985.Name = "affichage_texte42_3985"
        Me.affichage_texte42_3985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3985.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte42_3985.TabIndex = 262
        Me.affichage_texte42_3985.Text = "3985 testing radius"
        Me.affichage_texte42_3985.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte421_3985
        '
        Me.affichage_texte421_3985.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte421_3985.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte421_3985.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte421_3985.Location = New System.Drawing.Point(420, 140)
        Me.affichage_texte421_3985.Name = "affichage_texte421_3985"
        Me.affichage_texte421_3985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte421_3985.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte421_3985.TabIndex = 263
        Me.affichage_texte421_3985.Text = "TR"
        Me.affichage_texte421_3985.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_3981
        '
        Me.affichage_texte42_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte42_3981.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3981.Location = New System.Drawing.Point(420, 30)
        Me.affichage_texte42_3981.Name = "affichage_texte42_3981"
        Me.affichage_texte42_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3981.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte42_3981.TabIndex = 259
        Me.affichage_texte42_3981.Text = "3981 sup"
        Me.affichage_texte42_3981.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_3982
        '
        Me.affichage_texte42_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte42_3982.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3982.Location = New System.Drawing.Point(540, 30)
        Me.affichage_texte42_3982.Name = "affichage_texte42_3982"
        Me.affichage_texte42_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3982.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte42_3982.TabIndex = 257
        Me.affichage_texte42_3982.Text = "3982 inf"
        Me.affichage_texte42_3982.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_3986
        '
        Me.affichage_texte42_3986.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3986.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3986.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3986.Location = New System.Drawing.Point(70, 50)
        Me.affichage_texte42_3986.Name = "affichage_texte42_3986"
        Me.affichage_texte42_3986.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3986.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte42_3986.TabIndex = 256
        Me.affichage_texte42_3986.Text = "3986/88 tolerance sur Wkn ou sn"
        Me.affichage_texte42_3986.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte42_3984
        '
        Me.affichage_texte42_3984.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3984.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3984.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3984.Location = New System.Drawing.Point(680, 80)
        Me.affichage_texte42_3984.Name = "affichage_texte42_3984"
        Me.affichage_texte42_3984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3984.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte42_3984.TabIndex = 254
        Me.affichage_texte42_3984.Text = "3984 coef deport etalon"
        Me.affichage_texte42_3984.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff4_x2_etalon
        '
        Me.aff4_x2_etalon.BackColor = System.Drawing.Color.White
        Me.aff4_x2_etalon.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_x2_etalon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_x2_etalon.ForeColor = System.Drawing.Color.Blue
        Me.aff4_x2_etalon.Location = New System.Drawing.Point(1100, 80)
        Me.aff4_x2_etalon.Name = "aff4_x2_etalon"
        Me.aff4_x2_etalon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_x2_etalon.Size = New System.Drawing.Size(100, 25)
        Me.aff4_x2_etalon.TabIndex = 10
        Me.aff4_x2_etalon.Text = "0"
        '
        'affichage_texte421_3984
        '
        Me.affichage_texte421_3984.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte421_3984.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte421_3984.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte421_3984.Location = New System.Drawing.Point(1030, 80)
        Me.affichage_texte421_3984.Name = "affichage_texte421_3984"
        Me.affichage_texte421_3984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte421_3984.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte421_3984.TabIndex = 255
        Me.affichage_texte421_3984.Text = "x"
        Me.affichage_texte421_3984.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte42_3983
        '
        Me.affichage_texte42_3983.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte42_3983.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte42_3983.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte42_3983.Location = New System.Drawing.Point(680, 50)
        Me.affichage_texte42_3983.Name = "affichage_texte42_3983"
        Me.affichage_texte42_3983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte42_3983.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte42_3983.TabIndex = 251
        Me.affichage_texte42_3983.Text = "3983 Nombre de dents de l'étalon"
        Me.affichage_texte42_3983.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff4_Z2_etalon
        '
        Me.aff4_Z2_etalon.BackColor = System.Drawing.Color.White
        Me.aff4_Z2_etalon.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_Z2_etalon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_Z2_etalon.ForeColor = System.Drawing.Color.Blue
        Me.aff4_Z2_etalon.Location = New System.Drawing.Point(1100, 50)
        Me.aff4_Z2_etalon.Name = "aff4_Z2_etalon"
        Me.aff4_Z2_etalon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_Z2_etalon.Size = New System.Drawing.Size(100, 25)
        Me.aff4_Z2_etalon.TabIndex = 9
        Me.aff4_Z2_etalon.Text = "6"
        '
        'affichage_texte421_3983
        '
        Me.affichage_texte421_3983.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte421_3983.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte421_3983.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte421_3983.Location = New System.Drawing.Point(1030, 50)
        Me.affichage_texte421_3983.Name = "affichage_texte421_3983"
        Me.affichage_texte421_3983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte421_3983.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte421_3983.TabIndex = 252
        Me.affichage_texte421_3983.Text = "Z"
        Me.affichage_texte421_3983.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox41
        '
        Me.GroupBox41.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox41.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox41.Controls.Add(Me.Label4)
        Me.GroupBox41.Controls.Add(Me.Label3)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_1508)
        Me.GroupBox41.Controls.Add(Me.aff4_tol_wk1_max)
        Me.GroupBox41.Controls.Add(Me.aff4_tol_wk1_min)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3680)
        Me.GroupBox41.Controls.Add(Me.image_icone4_1)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3990)
        Me.GroupBox41.Controls.Add(Me.aff4_Fi1)
        Me.GroupBox41.Controls.Add(Me.aff4_TR1_min)
        Me.GroupBox41.Controls.Add(Me.affichage_texte411_3990)
        Me.GroupBox41.Controls.Add(Me.aff4_TR1_max)
        Me.GroupBox41.Controls.Add(Me.aff4_TR1_moy)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3985)
        Me.GroupBox41.Controls.Add(Me.affichage_texte411_3985)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_1506)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3981)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3982)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3986)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3984)
        Me.GroupBox41.Controls.Add(Me.aff4_x1_etalon)
        Me.GroupBox41.Controls.Add(Me.affichage_texte411_3984)
        Me.GroupBox41.Controls.Add(Me.affichage_texte41_3983)
        Me.GroupBox41.Controls.Add(Me.aff4_Z1_etalon)
        Me.GroupBox41.Controls.Add(Me.affichage_texte411_3983)
        Me.GroupBox41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox41.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox41.Size = New System.Drawing.Size(1270, 180)
        Me.GroupBox41.TabIndex = 150
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "1216 pignon"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(790, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.TabIndex = 254
        Me.Label4.Text = "TR min"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(680, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.TabIndex = 253
        Me.Label3.Text = "TR max"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte41_1508
        '
        Me.affichage_texte41_1508.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_1508.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte41_1508.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_1508.Location = New System.Drawing.Point(810, 10)
        Me.affichage_texte41_1508.Name = "affichage_texte41_1508"
        Me.affichage_texte41_1508.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_1508.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte41_1508.TabIndex = 252
        Me.affichage_texte41_1508.Text = "1508 etalon de controle"
        Me.affichage_texte41_1508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff4_tol_wk1_max
        '
        Me.aff4_tol_wk1_max.BackColor = System.Drawing.Color.White
        Me.aff4_tol_wk1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_tol_wk1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_tol_wk1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff4_tol_wk1_max.Location = New System.Drawing.Point(430, 50)
        Me.aff4_tol_wk1_max.Name = "aff4_tol_wk1_max"
        Me.aff4_tol_wk1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_tol_wk1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff4_tol_wk1_max.TabIndex = 1
        Me.aff4_tol_wk1_max.Text = "0"
        '
        'aff4_tol_wk1_min
        '
        Me.aff4_tol_wk1_min.BackColor = System.Drawing.Color.White
        Me.aff4_tol_wk1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_tol_wk1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_tol_wk1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff4_tol_wk1_min.Location = New System.Drawing.Point(550, 50)
        Me.aff4_tol_wk1_min.Name = "aff4_tol_wk1_min"
        Me.aff4_tol_wk1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_tol_wk1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff4_tol_wk1_min.TabIndex = 2
        Me.aff4_tol_wk1_min.Text = "0"
        '
        'affichage_texte41_3680
        '
        Me.affichage_texte41_3680.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3680.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte41_3680.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3680.Location = New System.Drawing.Point(860, 110)
        Me.affichage_texte41_3680.Name = "affichage_texte41_3680"
        Me.affichage_texte41_3680.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3680.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte41_3680.TabIndex = 250
        Me.affichage_texte41_3680.Text = "3680 texte pour préciser le type d'engrenage étalon"
        '
        'image_icone4_1
        '
        Me.image_icone4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone4_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone4_1.Location = New System.Drawing.Point(20, 30)
        Me.image_icone4_1.Name = "image_icone4_1"
        Me.image_icone4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone4_1.Size = New System.Drawing.Size(60, 60)
        Me.image_icone4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone4_1.TabIndex = 214
        Me.image_icone4_1.TabStop = False
        '
        'affichage_texte41_3990
        '
        Me.affichage_texte41_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3990.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte41_3990.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3990.Location = New System.Drawing.Point(70, 80)
        Me.affichage_texte41_3990.Name = "affichage_texte41_3990"
        Me.affichage_texte41_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3990.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte41_3990.TabIndex = 247
        Me.affichage_texte41_3990.Text = "3990 écart composé radial  F''i"
        Me.affichage_texte41_3990.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff4_Fi1
        '
        Me.aff4_Fi1.BackColor = System.Drawing.Color.White
        Me.aff4_Fi1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_Fi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_Fi1.ForeColor = System.Drawing.Color.Blue
        Me.aff4_Fi1.Location = New System.Drawing.Point(490, 80)
        Me.aff4_Fi1.Name = "aff4_Fi1"
        Me.aff4_Fi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_Fi1.Size = New System.Drawing.Size(100, 25)
        Me.aff4_Fi1.TabIndex = 3
        Me.aff4_Fi1.Text = "0.10"
        '
        'aff4_TR1_min
        '
        Me.aff4_TR1_min.AcceptsReturn = True
        Me.aff4_TR1_min.BackColor = System.Drawing.Color.White
        Me.aff4_TR1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_TR1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_TR1_min.ForeColor = System.Drawing.Color.Black
        Me.aff4_TR1_min.Location = New System.Drawing.Point(770, 140)
        Me.aff4_TR1_min.MaxLength = 0
        Me.aff4_TR1_min.Name = "aff4_TR1_min"
        Me.aff4_TR1_min.ReadOnly = True
        Me.aff4_TR1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_TR1_min.Size = New System.Drawing.Size(100, 23)
        Me.aff4_TR1_min.TabIndex = 245
        '
        'affichage_texte411_3990
        '
        Me.affichage_texte411_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte411_3990.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte411_3990.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte411_3990.Location = New System.Drawing.Point(420, 80)
        Me.affichage_texte411_3990.Name = "affichage_texte411_3990"
        Me.affichage_texte411_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte411_3990.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte411_3990.TabIndex = 248
        Me.affichage_texte411_3990.Text = "F''i 1"
        Me.affichage_texte411_3990.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff4_TR1_max
        '
        Me.aff4_TR1_max.AcceptsReturn = True
        Me.aff4_TR1_max.BackColor = System.Drawing.Color.White
        Me.aff4_TR1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_TR1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_TR1_max.ForeColor = System.Drawing.Color.Black
        Me.aff4_TR1_max.Location = New System.Drawing.Point(660, 140)
        Me.aff4_TR1_max.MaxLength = 0
        Me.aff4_TR1_max.Name = "aff4_TR1_max"
        Me.aff4_TR1_max.ReadOnly = True
        Me.aff4_TR1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_TR1_max.Size = New System.Drawing.Size(100, 23)
        Me.aff4_TR1_max.TabIndex = 244
        '
        'aff4_TR1_moy
        '
        Me.aff4_TR1_moy.AcceptsReturn = True
        Me.aff4_TR1_moy.BackColor = System.Drawing.Color.White
        Me.aff4_TR1_moy.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_TR1_moy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_TR1_moy.ForeColor = System.Drawing.Color.Black
        Me.aff4_TR1_moy.Location = New System.Drawing.Point(490, 140)
        Me.aff4_TR1_moy.MaxLength = 0
        Me.aff4_TR1_moy.Name = "aff4_TR1_moy"
        Me.aff4_TR1_moy.ReadOnly = True
        Me.aff4_TR1_moy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_TR1_moy.Size = New System.Drawing.Size(100, 23)
        Me.aff4_TR1_moy.TabIndex = 243
        '
        'affichage_texte41_3985
        '
        Me.affichage_texte41_3985.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3985.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte41_3985.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3985.Location = New System.Drawing.Point(70, 140)
        Me.affichage_texte41_3985.Name = "affichage_texte41_3985"
        Me.affichage_texte41_3985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3985.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte41_3985.TabIndex = 241
        Me.affichage_texte41_3985.Text = "3985 testing radius"
        Me.affichage_texte41_3985.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte411_3985
        '
        Me.affichage_texte411_3985.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte411_3985.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte411_3985.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte411_3985.Location = New System.Drawing.Point(420, 140)
        Me.affichage_texte411_3985.Name = "affichage_texte411_3985"
        Me.affichage_texte411_3985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte411_3985.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte411_3985.TabIndex = 242
        Me.affichage_texte411_3985.Text = "TR"
        Me.affichage_texte411_3985.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte41_1506
        '
        Me.affichage_texte41_1506.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_1506.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte41_1506.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_1506.Location = New System.Drawing.Point(260, 10)
        Me.affichage_texte41_1506.Name = "affichage_texte41_1506"
        Me.affichage_texte41_1506.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_1506.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte41_1506.TabIndex = 240
        Me.affichage_texte41_1506.Text = "1506 tolerance - composant"
        Me.affichage_texte41_1506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte41_3981
        '
        Me.affichage_texte41_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte41_3981.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3981.Location = New System.Drawing.Point(420, 30)
        Me.affichage_texte41_3981.Name = "affichage_texte41_3981"
        Me.affichage_texte41_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3981.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte41_3981.TabIndex = 238
        Me.affichage_texte41_3981.Text = "3981 sup"
        Me.affichage_texte41_3981.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte41_3982
        '
        Me.affichage_texte41_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte41_3982.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3982.Location = New System.Drawing.Point(540, 30)
        Me.affichage_texte41_3982.Name = "affichage_texte41_3982"
        Me.affichage_texte41_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3982.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte41_3982.TabIndex = 236
        Me.affichage_texte41_3982.Text = "3982 inf"
        Me.affichage_texte41_3982.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte41_3986
        '
        Me.affichage_texte41_3986.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3986.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte41_3986.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3986.Location = New System.Drawing.Point(70, 50)
        Me.affichage_texte41_3986.Name = "affichage_texte41_3986"
        Me.affichage_texte41_3986.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3986.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte41_3986.TabIndex = 235
        Me.affichage_texte41_3986.Text = "3986/88 tolerance sur Wkn ou sn"
        Me.affichage_texte41_3986.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte41_3984
        '
        Me.affichage_texte41_3984.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3984.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte41_3984.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3984.Location = New System.Drawing.Point(680, 80)
        Me.affichage_texte41_3984.Name = "affichage_texte41_3984"
        Me.affichage_texte41_3984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3984.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte41_3984.TabIndex = 219
        Me.affichage_texte41_3984.Text = "3984 coef deport etalon"
        Me.affichage_texte41_3984.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff4_x1_etalon
        '
        Me.aff4_x1_etalon.BackColor = System.Drawing.Color.White
        Me.aff4_x1_etalon.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_x1_etalon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_x1_etalon.ForeColor = System.Drawing.Color.Blue
        Me.aff4_x1_etalon.Location = New System.Drawing.Point(1100, 80)
        Me.aff4_x1_etalon.Name = "aff4_x1_etalon"
        Me.aff4_x1_etalon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_x1_etalon.Size = New System.Drawing.Size(100, 25)
        Me.aff4_x1_etalon.TabIndex = 5
        Me.aff4_x1_etalon.Text = "0"
        '
        'affichage_texte411_3984
        '
        Me.affichage_texte411_3984.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte411_3984.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte411_3984.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte411_3984.Location = New System.Drawing.Point(1030, 80)
        Me.affichage_texte411_3984.Name = "affichage_texte411_3984"
        Me.affichage_texte411_3984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte411_3984.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte411_3984.TabIndex = 220
        Me.affichage_texte411_3984.Text = "x"
        Me.affichage_texte411_3984.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte41_3983
        '
        Me.affichage_texte41_3983.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte41_3983.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte41_3983.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte41_3983.Location = New System.Drawing.Point(680, 50)
        Me.affichage_texte41_3983.Name = "affichage_texte41_3983"
        Me.affichage_texte41_3983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte41_3983.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte41_3983.TabIndex = 216
        Me.affichage_texte41_3983.Text = "3983 Nombre de dents de l'étalon"
        Me.affichage_texte41_3983.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff4_Z1_etalon
        '
        Me.aff4_Z1_etalon.BackColor = System.Drawing.Color.White
        Me.aff4_Z1_etalon.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff4_Z1_etalon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff4_Z1_etalon.ForeColor = System.Drawing.Color.Blue
        Me.aff4_Z1_etalon.Location = New System.Drawing.Point(1100, 50)
        Me.aff4_Z1_etalon.Name = "aff4_Z1_etalon"
        Me.aff4_Z1_etalon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff4_Z1_etalon.Size = New System.Drawing.Size(100, 25)
        Me.aff4_Z1_etalon.TabIndex = 4
        Me.aff4_Z1_etalon.Text = "50"
        '
        'affichage_texte411_3983
        '
        Me.affichage_texte411_3983.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte411_3983.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte411_3983.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte411_3983.Location = New System.Drawing.Point(1030, 50)
        Me.affichage_texte411_3983.Name = "affichage_texte411_3983"
        Me.affichage_texte411_3983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte411_3983.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte411_3983.TabIndex = 217
        Me.affichage_texte411_3983.Text = "Z"
        Me.affichage_texte411_3983.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_controle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1300, 750)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_controle"
        CType(Me.image_icone1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_icone2_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage0.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBox63.ResumeLayout(False)
        Me.GroupBox63.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.image_icone1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.image_icone2_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.image_icone3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_icone3_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.image_icone4_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        CType(Me.image_icone4_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.image_icone4_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
