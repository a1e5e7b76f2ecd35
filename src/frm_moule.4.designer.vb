Partial Class frm_moule
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.affichage_texte2_3000.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte2_3000.Name = "affichage_texte2_3000"
        Me.affichage_texte2_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3000.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3000.TabIndex = 154
        Me.affichage_texte2_3000.Tag = ""
        Me.affichage_texte2_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte2_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_at2_M
        '
        Me.aff_at2_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_at2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_at2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_at2_M.ForeColor = System.Drawing.Color.Black
        Me.aff_at2_M.Location = New System.Drawing.Point(450, 370)
        Me.aff_at2_M.MaxLength = 0
        Me.aff_at2_M.Name = "aff_at2_M"
        Me.aff_at2_M.ReadOnly = True
        Me.aff_at2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_at2_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_at2_M.TabIndex = 104
        '
        'aff_an2_M
        '
        Me.aff_an2_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_an2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_an2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_an2_M.ForeColor = System.Drawing.Color.Black
        Me.aff_an2_M.Location = New System.Drawing.Point(450, 340)
        Me.aff_an2_M.MaxLength = 0
        Me.aff_an2_M.Name = "aff_an2_M"
        Me.aff_an2_M.ReadOnly = True
        Me.aff_an2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_an2_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_an2_M.TabIndex = 103
        '
        'aff_mt2_M
        '
        Me.aff_mt2_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_mt2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mt2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mt2_M.ForeColor = System.Drawing.Color.Black
        Me.aff_mt2_M.Location = New System.Drawing.Point(450, 310)
        Me.aff_mt2_M.MaxLength = 0
        Me.aff_mt2_M.Name = "aff_mt2_M"
        Me.aff_mt2_M.ReadOnly = True
        Me.aff_mt2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mt2_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_mt2_M.TabIndex = 102
        '
        'aff_beta2_M
        '
        Me.aff_beta2_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_beta2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_beta2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_beta2_M.ForeColor = System.Drawing.Color.Black
        Me.aff_beta2_M.Location = New System.Drawing.Point(450, 400)
        Me.aff_beta2_M.MaxLength = 0
        Me.aff_beta2_M.Name = "aff_beta2_M"
        Me.aff_beta2_M.ReadOnly = True
        Me.aff_beta2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_beta2_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_beta2_M.TabIndex = 105
        '
        'aff_mn2_M
        '
        Me.aff_mn2_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_mn2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn2_M.ForeColor = System.Drawing.Color.Black
        Me.aff_mn2_M.Location = New System.Drawing.Point(450, 280)
        Me.aff_mn2_M.MaxLength = 0
        Me.aff_mn2_M.Name = "aff_mn2_M"
        Me.aff_mn2_M.ReadOnly = True
        Me.aff_mn2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn2_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn2_M.TabIndex = 101
        '
        'aff_Z2_M
        '
        Me.aff_Z2_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_Z2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_M.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_M.Location = New System.Drawing.Point(450, 250)
        Me.aff_Z2_M.MaxLength = 0
        Me.aff_Z2_M.Name = "aff_Z2_M"
        Me.aff_Z2_M.ReadOnly = True
        Me.aff_Z2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_M.TabIndex = 100
        '
        'affichage_texte2_1_3010
        '
        Me.affichage_texte2_1_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3010.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3010.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte2_1_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3010.Location = New System.Drawing.Point(380, 400)
        Me.affichage_texte2_1_3010.Name = "affichage_texte2_1_3010"
        Me.affichage_texte2_1_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3010.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3010.TabIndex = 140
        Me.affichage_texte2_1_3010.Text = "b"
        Me.affichage_texte2_1_3010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3006
        '
        Me.affichage_texte2_1_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3006.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3006.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte2_1_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3006.Location = New System.Drawing.Point(380, 340)
        Me.affichage_texte2_1_3006.Name = "affichage_texte2_1_3006"
        Me.affichage_texte2_1_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3006.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte2_1_3006.TabIndex = 138
        Me.affichage_texte2_1_3006.Text = "a"
        Me.affichage_texte2_1_3006.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_1_3004
        '
        Me.affichage_texte2_1_3004.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3004.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3004.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3004.Location = New System.Drawing.Point(380, 310)
        Me.affichage_texte2_1_3004.Name = "affichage_texte2_1_3004"
        Me.affichage_texte2_1_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3004.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3004.TabIndex = 137
        Me.affichage_texte2_1_3004.Text = "mt"
        Me.affichage_texte2_1_3004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3002
        '
        Me.affichage_texte2_1_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3002.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3002.Location = New System.Drawing.Point(380, 280)
        Me.affichage_texte2_1_3002.Name = "affichage_texte2_1_3002"
        Me.affichage_texte2_1_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3002.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3002.TabIndex = 136
        Me.affichage_texte2_1_3002.Text = "mn"
        Me.affichage_texte2_1_3002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3000
        '
        Me.affichage_texte2_1_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1_3000.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1_3000.Location = New System.Drawing.Point(380, 250)
        Me.affichage_texte2_1_3000.Name = "affichage_texte2_1_3000"
        Me.affichage_texte2_1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1_3000.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte2_1_3000.TabIndex = 135
        Me.affichage_texte2_1_3000.Text = "Z2"
        Me.affichage_texte2_1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3006
        '
        Me.affichage_texte2_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3006.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3006.Location = New System.Drawing.Point(10, 340)
        Me.affichage_texte2_3006.Name = "affichage_texte2_3006"
        Me.affichage_texte2_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3006.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3006.TabIndex = 132
        Me.affichage_texte2_3006.Tag = ""
        Me.affichage_texte2_3006.Text = "3006 Angle de pression réel"
        Me.affichage_texte2_3006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3008
        '
        Me.affichage_texte2_3008.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3008.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3008.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3008.Location = New System.Drawing.Point(10, 370)
        Me.affichage_texte2_3008.Name = "affichage_texte2_3008"
        Me.affichage_texte2_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3008.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3008.TabIndex = 131
        Me.affichage_texte2_3008.Text = "3008 Angle de pression apparent"
        Me.affichage_texte2_3008.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3010
        '
        Me.affichage_texte2_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3010.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3010.Location = New System.Drawing.Point(10, 400)
        Me.affichage_texte2_3010.Name = "affichage_texte2_3010"
        Me.affichage_texte2_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3010.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3010.TabIndex = 130
        Me.affichage_texte2_3010.Text = "3010 Angle d'hélice"
        Me.affichage_texte2_3010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel32)
        Me.TabPage3.Controls.Add(Me.Panel31)
        Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1321, 567)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "1250 Cotes du moule de la couronne"
        '
        'Panel32
        '
        Me.Panel32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel32.Controls.Add(Me.Button3_2)
        Me.Panel32.Controls.Add(Me.aff_wkt3_M)
        Me.Panel32.Controls.Add(Me.aff_Pz3_M)
        Me.Panel32.Controls.Add(Me.aff_x3_M)
        Me.Panel32.Controls.Add(Me.aff_wkn3_M)
        Me.Panel32.Controls.Add(Me.aff_sens3_M)
        Me.Panel32.Controls.Add(Me.aff_rf3_M)
        Me.Panel32.Controls.Add(Me.aff_k3_M)
        Me.Panel32.Controls.Add(Me.aff_ra3_M)
        Me.Panel32.Controls.Add(Me.aff_df3_M)
        Me.Panel32.Controls.Add(Me.aff_st3_M)
        Me.Panel32.Controls.Add(Me.aff_dp3_M)
        Me.Panel32.Controls.Add(Me.aff_da3_M)
        Me.Panel32.Controls.Add(Me.aff_sn3_M)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3040)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3044)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3046)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3042)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3026)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3028)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3034)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3046)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3044)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3040)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3022)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3034)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3020)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3028)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3018)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3026)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3016)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3042)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3014)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3016)
        Me.Panel32.Controls.Add(Me.affichage_texte3_1_3012)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3018)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3020)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3022)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3014)
        Me.Panel32.Controls.Add(Me.affichage_texte3_3012)
        Me.Panel32.Location = New System.Drawing.Point(710, 10)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(600, 500)
        Me.Panel32.TabIndex = 121
        '
        'Button3_2
        '
        Me.Button3_2.BackColor = System.Drawing.Color.Transparent
        Me.Button3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3_2.Location = New System.Drawing.Point(120, 460)
        Me.Button3_2.Name = "Button3_2"
        Me.Button3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3_2.Size = New System.Drawing.Size(350, 30)
        Me.Button3_2.TabIndex = 184
        Me.Button3_2.Text = "3625 défaut crée par découpe fil pour denture hélicoïdale"
        Me.Button3_2.UseVisualStyleBackColor = False
        '
        'aff_wkt3_M
        '
        Me.aff_wkt3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_wkt3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_wkt3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkt3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_wkt3_M.Location = New System.Drawing.Point(450, 230)
        Me.aff_wkt3_M.MaxLength = 0
        Me.aff_wkt3_M.Name = "aff_wkt3_M"
        Me.aff_wkt3_M.ReadOnly = True
        Me.aff_wkt3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkt3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkt3_M.TabIndex = 113
        '
        'aff_Pz3_M
        '
        Me.aff_Pz3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_Pz3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pz3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pz3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_Pz3_M.Location = New System.Drawing.Point(450, 290)
        Me.aff_Pz3_M.MaxLength = 0
        Me.aff_Pz3_M.Name = "aff_Pz3_M"
        Me.aff_Pz3_M.ReadOnly = True
        Me.aff_Pz3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pz3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pz3_M.TabIndex = 115
        '
        'aff_x3_M
        '
        Me.aff_x3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_x3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_x3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_x3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_x3_M.Location = New System.Drawing.Point(450, 80)
        Me.aff_x3_M.MaxLength = 0
        Me.aff_x3_M.Name = "aff_x3_M"
        Me.aff_x3_M.ReadOnly = True
        Me.aff_x3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_x3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_x3_M.TabIndex = 108
        '
        'aff_wkn3_M
        '
        Me.aff_wkn3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_wkn3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_wkn3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkn3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_wkn3_M.Location = New System.Drawing.Point(450, 200)
        Me.aff_wkn3_M.MaxLength = 0
        Me.aff_wkn3_M.Name = "aff_wkn3_M"
        Me.aff_wkn3_M.ReadOnly = True
        Me.aff_wkn3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkn3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkn3_M.TabIndex = 112
        '
        'aff_sens3_M
        '
        Me.aff_sens3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_sens3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sens3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sens3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_sens3_M.Location = New System.Drawing.Point(450, 320)
        Me.aff_sens3_M.MaxLength = 0
        Me.aff_sens3_M.Name = "aff_sens3_M"
        Me.aff_sens3_M.ReadOnly = True
        Me.aff_sens3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sens3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_sens3_M.TabIndex = 116
        '
        'aff_rf3_M
        '
        Me.aff_rf3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_rf3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rf3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rf3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_rf3_M.Location = New System.Drawing.Point(450, 380)
        Me.aff_rf3_M.MaxLength = 0
        Me.aff_rf3_M.Name = "aff_rf3_M"
        Me.aff_rf3_M.ReadOnly = True
        Me.aff_rf3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rf3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_rf3_M.TabIndex = 118
        '
        'aff_k3_M
        '
        Me.aff_k3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_k3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_k3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_k3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_k3_M.Location = New System.Drawing.Point(450, 170)
        Me.aff_k3_M.MaxLength = 0
        Me.aff_k3_M.Name = "aff_k3_M"
        Me.aff_k3_M.ReadOnly = True
        Me.aff_k3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_k3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_k3_M.TabIndex = 111
        '
        'aff_ra3_M
        '
        Me.aff_ra3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_ra3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ra3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ra3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_ra3_M.Location = New System.Drawing.Point(450, 350)
        Me.aff_ra3_M.MaxLength = 0
        Me.aff_ra3_M.Name = "aff_ra3_M"
        Me.aff_ra3_M.ReadOnly = True
        Me.aff_ra3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ra3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_ra3_M.TabIndex = 117
        '
        'aff_df3_M
        '
        Me.aff_df3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_df3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_df3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_df3_M.Location = New System.Drawing.Point(450, 50)
        Me.aff_df3_M.MaxLength = 0
        Me.aff_df3_M.Name = "aff_df3_M"
        Me.aff_df3_M.ReadOnly = True
        Me.aff_df3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_df3_M.TabIndex = 107
        '
        'aff_st3_M
        '
        Me.aff_st3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_st3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_st3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_st3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_st3_M.Location = New System.Drawing.Point(450, 140)
        Me.aff_st3_M.MaxLength = 0
        Me.aff_st3_M.Name = "aff_st3_M"
        Me.aff_st3_M.ReadOnly = True
        Me.aff_st3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_st3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_st3_M.TabIndex = 110
        '
        'aff_dp3_M
        '
        Me.aff_dp3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_dp3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dp3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dp3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_dp3_M.Location = New System.Drawing.Point(450, 260)
        Me.aff_dp3_M.MaxLength = 0
        Me.aff_dp3_M.Name = "aff_dp3_M"
        Me.aff_dp3_M.ReadOnly = True
        Me.aff_dp3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dp3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_dp3_M.TabIndex = 114
        '
        'aff_da3_M
        '
        Me.aff_da3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_da3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_da3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_da3_M.Location = New System.Drawing.Point(450, 20)
        Me.aff_da3_M.MaxLength = 0
        Me.aff_da3_M.Name = "aff_da3_M"
        Me.aff_da3_M.ReadOnly = True
        Me.aff_da3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_da3_M.TabIndex = 106
        '
        'aff_sn3_M
        '
        Me.aff_sn3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_sn3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sn3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sn3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_sn3_M.Location = New System.Drawing.Point(450, 110)
        Me.aff_sn3_M.MaxLength = 0
        Me.aff_sn3_M.Name = "aff_sn3_M"
        Me.aff_sn3_M.ReadOnly = True
        Me.aff_sn3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sn3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_sn3_M.TabIndex = 109
        '
        'affichage_texte3_3040
        '
        Me.affichage_texte3_3040.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3040.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3040.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3040.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3040.Location = New System.Drawing.Point(10, 290)
        Me.affichage_texte3_3040.Name = "affichage_texte3_3040"
        Me.affichage_texte3_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3040.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3040.TabIndex = 183
        Me.affichage_texte3_3040.Text = "3040 Pas de l'hélice"
        Me.affichage_texte3_3040.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3044
        '
        Me.affichage_texte3_3044.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3044.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3044.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3044.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3044.Location = New System.Drawing.Point(10, 350)
        Me.affichage_texte3_3044.Name = "affichage_texte3_3044"
        Me.affichage_texte3_3044.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3044.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3044.TabIndex = 179
        Me.affichage_texte3_3044.Text = "3044 Rayon de sommet de dent"
        Me.affichage_texte3_3044.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3046
        '
        Me.affichage_texte3_3046.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3046.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3046.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3046.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3046.Location = New System.Drawing.Point(10, 380)
        Me.affichage_texte3_3046.Name = "affichage_texte3_3046"
        Me.affichage_texte3_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3046.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3046.TabIndex = 178
        Me.affichage_texte3_3046.Text = "3046 Rayon de pied de dent"
        Me.affichage_texte3_3046.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3042
        '
        Me.affichage_texte3_3042.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3042.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3042.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3042.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3042.Location = New System.Drawing.Point(10, 320)
        Me.affichage_texte3_3042.Name = "affichage_texte3_3042"
        Me.affichage_texte3_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3042.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3042.TabIndex = 177
        Me.affichage_texte3_3042.Text = "3042 Sens d'hélice"
        Me.affichage_texte3_3042.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3026
        '
        Me.affichage_texte3_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3026.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3026.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3026.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte3_3026.Name = "affichage_texte3_3026"
        Me.affichage_texte3_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3026.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3026.TabIndex = 176
        Me.affichage_texte3_3026.Tag = ""
        Me.affichage_texte3_3026.Text = "3026 Diamètre de tete"
        Me.affichage_texte3_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3028
        '
        Me.affichage_texte3_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3028.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3028.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3028.Location = New System.Drawing.Point(10, 50)
        Me.affichage_texte3_3028.Name = "affichage_texte3_3028"
        Me.affichage_texte3_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3028.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3028.TabIndex = 175
        Me.affichage_texte3_3028.Text = "3028 Diamètre de pied"
        Me.affichage_texte3_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3034
        '
        Me.affichage_texte3_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3034.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3034.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3034.Location = New System.Drawing.Point(10, 260)
        Me.affichage_texte3_3034.Name = "affichage_texte3_3034"
        Me.affichage_texte3_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3034.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3034.TabIndex = 173
        Me.affichage_texte3_3034.Text = "3034 Diamètre primitif"
        Me.affichage_texte3_3034.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_1_3046
        '
        Me.affichage_texte3_1_3046.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3046.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3046.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3046.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3046.Location = New System.Drawing.Point(380, 380)
        Me.affichage_texte3_1_3046.Name = "affichage_texte3_1_3046"
        Me.affichage_texte3_1_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3046.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3046.TabIndex = 170
        Me.affichage_texte3_1_3046.Text = "rf3"
        Me.affichage_texte3_1_3046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3044
        '
        Me.affichage_texte3_1_3044.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3044.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3044.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3044.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3044.Location = New System.Drawing.Point(380, 350)
        Me.affichage_texte3_1_3044.Name = "affichage_texte3_1_3044"
        Me.affichage_texte3_1_3044.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3044.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3044.TabIndex = 169
        Me.affichage_texte3_1_3044.Text = "ra3"
        Me.affichage_texte3_1_3044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3040
        '
        Me.affichage_texte3_1_3040.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3040.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3040.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3040.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3040.Location = New System.Drawing.Point(380, 290)
        Me.affichage_texte3_1_3040.Name = "affichage_texte3_1_3040"
        Me.affichage_texte3_1_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3040.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3040.TabIndex = 168
        Me.affichage_texte3_1_3040.Text = "Pz3"
        Me.affichage_texte3_1_3040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3022
        '
        Me.affichage_texte3_1_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3022.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3022.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3022.Location = New System.Drawing.Point(380, 230)
        Me.affichage_texte3_1_3022.Name = "affichage_texte3_1_3022"
        Me.affichage_texte3_1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3022.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3022.TabIndex = 146
        Me.affichage_texte3_1_3022.Text = "Wkt3"
        Me.affichage_texte3_1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3034
        '
        Me.affichage_texte3_1_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3034.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3034.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3034.Location = New System.Drawing.Point(380, 260)
        Me.affichage_texte3_1_3034.Name = "affichage_texte3_1_3034"
        Me.affichage_texte3_1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3034.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3034.TabIndex = 165
        Me.affichage_texte3_1_3034.Text = "d3"
        Me.affichage_texte3_1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3020
        '
        Me.affichage_texte3_1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3020.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3020.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3020.Location = New System.Drawing.Point(380, 200)
        Me.affichage_texte3_1_3020.Name = "affichage_texte3_1_3020"
        Me.affichage_texte3_1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3020.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3020.TabIndex = 145
        Me.affichage_texte3_1_3020.Text = "Wkn3"
        Me.affichage_texte3_1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3028
        '
        Me.affichage_texte3_1_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3028.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3028.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3028.Location = New System.Drawing.Point(380, 50)
        Me.affichage_texte3_1_3028.Name = "affichage_texte3_1_3028"
        Me.affichage_texte3_1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3028.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3028.TabIndex = 162
        Me.affichage_texte3_1_3028.Text = "df3"
        Me.affichage_texte3_1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3018
        '
        Me.affichage_texte3_1_3018.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3018.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3018.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3018.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3018.Location = New System.Drawing.Point(380, 170)
        Me.affichage_texte3_1_3018.Name = "affichage_texte3_1_3018"
        Me.affichage_texte3_1_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3018.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3018.TabIndex = 144
        Me.affichage_texte3_1_3018.Text = "K3"
        Me.affichage_texte3_1_3018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3026
        '
        Me.affichage_texte3_1_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3026.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3026.Location = New System.Drawing.Point(380, 20)
        Me.affichage_texte3_1_3026.Name = "affichage_texte3_1_3026"
        Me.affichage_texte3_1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3026.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3026.TabIndex = 161
        Me.affichage_texte3_1_3026.Text = "da3"
        Me.affichage_texte3_1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3016
        '
        Me.affichage_texte3_1_3016.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3016.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3016.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3016.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3016.Location = New System.Drawing.Point(380, 140)
        Me.affichage_texte3_1_3016.Name = "affichage_texte3_1_3016"
        Me.affichage_texte3_1_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3016.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3016.TabIndex = 143
        Me.affichage_texte3_1_3016.Text = "st3"
        Me.affichage_texte3_1_3016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3042
        '
        Me.affichage_texte3_1_3042.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3042.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3042.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3042.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3042.Location = New System.Drawing.Point(380, 320)
        Me.affichage_texte3_1_3042.Name = "affichage_texte3_1_3042"
        Me.affichage_texte3_1_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3042.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3042.TabIndex = 160
        Me.affichage_texte3_1_3042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3014
        '
        Me.affichage_texte3_1_3014.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3014.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3014.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3014.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3014.Location = New System.Drawing.Point(380, 110)
        Me.affichage_texte3_1_3014.Name = "affichage_texte3_1_3014"
        Me.affichage_texte3_1_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3014.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3014.TabIndex = 142
        Me.affichage_texte3_1_3014.Text = "sn3"
        Me.affichage_texte3_1_3014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3016
        '
        Me.affichage_texte3_3016.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3016.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3016.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3016.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3016.Location = New System.Drawing.Point(10, 140)
        Me.affichage_texte3_3016.Name = "affichage_texte3_3016"
        Me.affichage_texte3_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3016.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3016.TabIndex = 124
        Me.affichage_texte3_3016.Text = "3016 Epaisseur dent apparente"
        Me.affichage_texte3_3016.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_1_3012
        '
        Me.affichage_texte3_1_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3012.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3012.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3012.Location = New System.Drawing.Point(380, 80)
        Me.affichage_texte3_1_3012.Name = "affichage_texte3_1_3012"
        Me.affichage_texte3_1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3012.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3012.TabIndex = 141
        Me.affichage_texte3_1_3012.Text = "x3"
        Me.affichage_texte3_1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3018
        '
        Me.affichage_texte3_3018.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3018.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3018.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3018.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3018.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte3_3018.Name = "affichage_texte3_3018"
        Me.affichage_texte3_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3018.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3018.TabIndex = 125
        Me.affichage_texte3_3018.Text = "3018 Nombre de dents de controle"
        Me.affichage_texte3_3018.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3020
        '
        Me.affichage_texte3_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3020.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3020.Location = New System.Drawing.Point(10, 200)
        Me.affichage_texte3_3020.Name = "affichage_texte3_3020"
        Me.affichage_texte3_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3020.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3020.TabIndex = 126
        Me.affichage_texte3_3020.Text = "3020 Cote K dent réelle"
        Me.affichage_texte3_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3022
        '
        Me.affichage_texte3_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3022.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3022.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3022.Location = New System.Drawing.Point(10, 230)
        Me.affichage_texte3_3022.Name = "affichage_texte3_3022"
        Me.affichage_texte3_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3022.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3022.TabIndex = 127
        Me.affichage_texte3_3022.Text = "3022 Cote K dent apparente"
        Me.affichage_texte3_3022.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3014
        '
        Me.affichage_texte3_3014.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3014.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3014.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3014.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3014.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte3_3014.Name = "affichage_texte3_3014"
        Me.affichage_texte3_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3014.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3014.TabIndex = 128
        Me.affichage_texte3_3014.Text = "3014 Epaisseur de dent réelle au primitif"
        Me.affichage_texte3_3014.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3012
        '
        Me.affichage_texte3_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3012.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3012.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3012.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte3_3012.Name = "affichage_texte3_3012"
        Me.affichage_texte3_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3012.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3012.TabIndex = 129
        Me.affichage_texte3_3012.Text = "3012 Coefficient de déport"
        Me.affichage_texte3_3012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.image_icone3)
        Me.Panel31.Controls.Add(Me.Button3_1)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3607)
        Me.Panel31.Controls.Add(Me.aff_retraitP3)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3607)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3620)
        Me.Panel31.Controls.Add(Me.aff_cor_dpied3)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3620)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3615)
        Me.Panel31.Controls.Add(Me.aff_retraitD3)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3615)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3610)
        Me.Panel31.Controls.Add(Me.aff_cor_dtete3)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3610)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3605)
        Me.Panel31.Controls.Add(Me.aff_retraitE3)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3605)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3600)
        Me.Panel31.Controls.Add(Me.aff_cor_Wk3)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3600)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3309)
        Me.Panel31.Controls.Add(Me.aff_matiere3_M)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3008_bis)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3008)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3006_bis)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3002)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3004)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3000)
        Me.Panel31.Controls.Add(Me.aff_at3_M)
        Me.Panel31.Controls.Add(Me.aff_an3_M)
        Me.Panel31.Controls.Add(Me.aff_mt3_M)
        Me.Panel31.Controls.Add(Me.aff_beta3_M)
        Me.Panel31.Controls.Add(Me.aff_mn3_M)
        Me.Panel31.Controls.Add(Me.aff_Z3_M)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3010)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3006)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3004)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3002)
        Me.Panel31.Controls.Add(Me.affichage_texte3_1_3000)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3006)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3008)
        Me.Panel31.Controls.Add(Me.affichage_texte3_3010)
        Me.Panel31.Location = New System.Drawing.Point(10, 10)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(600, 500)
        Me.Panel31.TabIndex = 120
        '
        'image_icone3
        '
        Me.image_icone3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.image_icone3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone3.Location = New System.Drawing.Point(10, 10)
        Me.image_icone3.Name = "image_icone3"
        Me.image_icone3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone3.Size = New System.Drawing.Size(60, 60)
        Me.image_icone3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone3.TabIndex = 176
        Me.image_icone3.TabStop = False
        '
        'Button3_1
        '
        Me.Button3_1.BackColor = System.Drawing.Color.Transparent
        Me.Button3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3_1.Location = New System.Drawing.Point(120, 460)
        Me.Button3_1.Name = "Button3_1"
        Me.Button3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3_1.Size = New System.Drawing.Size(350, 30)
        Me.Button3_1.TabIndex = 53
        Me.Button3_1.Text = "1352 Profil moule couronne"
        Me.Button3_1.UseVisualStyleBackColor = False
        '
        'affichage_texte3_3607
        '
        Me.affichage_texte3_3607.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3607.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3607.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3607.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3607.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte3_3607.Name = "affichage_texte3_3607"
        Me.affichage_texte3_3607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3607.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3607.TabIndex = 175
        Me.affichage_texte3_3607.Tag = ""
        Me.affichage_texte3_3607.Text = "3607 Retrait appliqué sur le pas de l'hélice"
        Me.affichage_texte3_3607.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitP3
        '
        Me.aff_retraitP3.AcceptsReturn = True
        Me.aff_retraitP3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_retraitP3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraitP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_retraitP3.ForeColor = System.Drawing.Color.Blue
        Me.aff_retraitP3.Location = New System.Drawing.Point(450, 110)
        Me.aff_retraitP3.MaxLength = 0
        Me.aff_retraitP3.Name = "aff_retraitP3"
        Me.aff_retraitP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_retraitP3.Size = New System.Drawing.Size(100, 23)
        Me.aff_retraitP3.TabIndex = 13
        Me.aff_retraitP3.Text = "1"
        '
        'affichage_texte3_1_3607
        '
        Me.affichage_texte3_1_3607.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3607.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3607.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3607.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3607.Location = New System.Drawing.Point(380, 110)
        Me.affichage_texte3_1_3607.Name = "affichage_texte3_1_3607"
        Me.affichage_texte3_1_3607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3607.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3607.TabIndex = 174
        Me.affichage_texte3_1_3607.Text = "%"
        Me.affichage_texte3_1_3607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3620
        '
        Me.affichage_texte3_3620.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3620.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3620.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3620.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3620.Location = New System.Drawing.Point(10, 200)
        Me.affichage_texte3_3620.Name = "affichage_texte3_3620"
        Me.affichage_texte3_3620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3620.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3620.TabIndex = 172
        Me.affichage_texte3_3620.Tag = ""
        Me.affichage_texte3_3620.Text = "3620 Correctif sur épaisseur de dent"
        Me.affichage_texte3_3620.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_dpied3
        '
        Me.aff_cor_dpied3.AcceptsReturn = True
        Me.aff_cor_dpied3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_cor_dpied3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_cor_dpied3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cor_dpied3.ForeColor = System.Drawing.Color.Blue
        Me.aff_cor_dpied3.Location = New System.Drawing.Point(450, 170)
        Me.aff_cor_dpied3.MaxLength = 0
        Me.aff_cor_dpied3.Name = "aff_cor_dpied3"
        Me.aff_cor_dpied3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cor_dpied3.Size = New System.Drawing.Size(100, 23)
        Me.aff_cor_dpied3.TabIndex = 15
        Me.aff_cor_dpied3.Text = "0"
        '
        'affichage_texte3_1_3620
        '
        Me.affichage_texte3_1_3620.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3620.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3620.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3620.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3620.Location = New System.Drawing.Point(380, 200)
        Me.affichage_texte3_1_3620.Name = "affichage_texte3_1_3620"
        Me.affichage_texte3_1_3620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3620.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3620.TabIndex = 171
        Me.affichage_texte3_1_3620.Text = "+ ou -"
        Me.affichage_texte3_1_3620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3615
        '
        Me.affichage_texte3_3615.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3615.Cursor = System.Windows.Forms.Cursors.Help
    End Sub

End Class
