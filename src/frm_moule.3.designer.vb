Partial Class frm_moule
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        affichage_texte1_3010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabControl1.ItemSize = New System.Drawing.Size(300, 25)
        TabControl1.Location = New System.Drawing.Point(0, 0)
        TabControl1.Multiline = True
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(1350, 600)
        TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        TabControl1.TabIndex = 70
        '
        'TabPage1
        '
        TabPage1.BackColor = System.Drawing.SystemColors.Control
        TabPage1.Controls.Add(Panel12)
        TabPage1.Controls.Add(Panel11)
        TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage1.ForeColor = System.Drawing.SystemColors.WindowText
        TabPage1.Location = New System.Drawing.Point(4, 29)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(1342, 567)
        TabPage1.TabIndex = 0
        TabPage1.Text = "1246 Cotes du moule du pignon"
        '
        'TabPage2
        '
        TabPage2.BackColor = System.Drawing.SystemColors.Control
        TabPage2.Controls.Add(Panel22)
        TabPage2.Controls.Add(Panel21)
        TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage2.Location = New System.Drawing.Point(4, 29)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3)
        TabPage2.Size = New System.Drawing.Size(1321, 567)
        TabPage2.TabIndex = 1
        TabPage2.Text = "1248 Cotes du moule de la roue"
        '
        'Panel22
        '
        Panel22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel22.Controls.Add(Button2_2)
        Panel22.Controls.Add(aff_wkt2_M)
        Panel22.Controls.Add(aff_Pz2_M)
        Panel22.Controls.Add(aff_x2_M)
        Panel22.Controls.Add(aff_wkn2_M)
        Panel22.Controls.Add(aff_sens2_M)
        Panel22.Controls.Add(aff_rf2_M)
        Panel22.Controls.Add(aff_k2_M)
        Panel22.Controls.Add(aff_ra2_M)
        Panel22.Controls.Add(aff_df2_M)
        Panel22.Controls.Add(aff_st2_M)
        Panel22.Controls.Add(aff_dp2_M)
        Panel22.Controls.Add(aff_da2_M)
        Panel22.Controls.Add(aff_sn2_M)
        Panel22.Controls.Add(affichage_texte2_3040)
        Panel22.Controls.Add(affichage_texte2_3044)
        Panel22.Controls.Add(affichage_texte2_3046)
        Panel22.Controls.Add(affichage_texte2_3042)
        Panel22.Controls.Add(affichage_texte2_3026)
        Panel22.Controls.Add(affichage_texte2_3028)
        Panel22.Controls.Add(affichage_texte2_3034)
        Panel22.Controls.Add(affichage_texte2_1_3046)
        Panel22.Controls.Add(affichage_texte2_1_3044)
        Panel22.Controls.Add(affichage_texte2_1_3040)
        Panel22.Controls.Add(affichage_texte2_1_3022)
        Panel22.Controls.Add(affichage_texte2_1_3034)
        Panel22.Controls.Add(affichage_texte2_1_3020)
        Panel22.Controls.Add(affichage_texte2_1_3028)
        Panel22.Controls.Add(affichage_texte2_1_3018)
        Panel22.Controls.Add(affichage_texte2_1_3026)
        Panel22.Controls.Add(affichage_texte2_1_3016)
        Panel22.Controls.Add(affichage_texte2_1_3042)
        Panel22.Controls.Add(affichage_texte2_1_3014)
        Panel22.Controls.Add(affichage_texte2_3016)
        Panel22.Controls.Add(affichage_texte2_1_3012)
        Panel22.Controls.Add(affichage_texte2_3018)
        Panel22.Controls.Add(affichage_texte2_3020)
        Panel22.Controls.Add(affichage_texte2_3022)
        Panel22.Controls.Add(affichage_texte2_3014)
        Panel22.Controls.Add(affichage_texte2_3012)
        Panel22.Location = New System.Drawing.Point(710, 10)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(600, 500)
        Panel22.TabIndex = 119
        '
        'Button2_2
        '
        Button2_2.BackColor = System.Drawing.Color.Transparent
        Button2_2.Cursor = System.Windows.Forms.Cursors.Default
        Button2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Button2_2.Location = New System.Drawing.Point(120, 460)
        Button2_2.Name = "Button2_2"
        Button2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Button2_2.Size = New System.Drawing.Size(350, 30)
        Button2_2.TabIndex = 184
        Button2_2.Text = "3625 défaut crée par découpe fil pour denture hélicoïdale"
        Button2_2.UseVisualStyleBackColor = False
        '
        'aff_wkt2_M
        '
        aff_wkt2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_wkt2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_wkt2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_wkt2_M.ForeColor = System.Drawing.Color.Black
        aff_wkt2_M.Location = New System.Drawing.Point(450, 230)
        aff_wkt2_M.MaxLength = 0
        aff_wkt2_M.Name = "aff_wkt2_M"
        aff_wkt2_M.ReadOnly = True
        aff_wkt2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_wkt2_M.Size = New System.Drawing.Size(100, 23)
        aff_wkt2_M.TabIndex = 113
        '
        'aff_Pz2_M
        '
        aff_Pz2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_Pz2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_Pz2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_Pz2_M.ForeColor = System.Drawing.Color.Black
        aff_Pz2_M.Location = New System.Drawing.Point(450, 290)
        aff_Pz2_M.MaxLength = 0
        aff_Pz2_M.Name = "aff_Pz2_M"
        aff_Pz2_M.ReadOnly = True
        aff_Pz2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_Pz2_M.Size = New System.Drawing.Size(100, 23)
        aff_Pz2_M.TabIndex = 115
        '
        'aff_x2_M
        '
        aff_x2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_x2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_x2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_x2_M.ForeColor = System.Drawing.Color.Black
        aff_x2_M.Location = New System.Drawing.Point(450, 80)
        aff_x2_M.MaxLength = 0
        aff_x2_M.Name = "aff_x2_M"
        aff_x2_M.ReadOnly = True
        aff_x2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_x2_M.Size = New System.Drawing.Size(100, 23)
        aff_x2_M.TabIndex = 108
        '
        'aff_wkn2_M
        '
        aff_wkn2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_wkn2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_wkn2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_wkn2_M.ForeColor = System.Drawing.Color.Black
        aff_wkn2_M.Location = New System.Drawing.Point(450, 200)
        aff_wkn2_M.MaxLength = 0
        aff_wkn2_M.Name = "aff_wkn2_M"
        aff_wkn2_M.ReadOnly = True
        aff_wkn2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_wkn2_M.Size = New System.Drawing.Size(100, 23)
        aff_wkn2_M.TabIndex = 112
        '
        'aff_sens2_M
        '
        aff_sens2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_sens2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_sens2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_sens2_M.ForeColor = System.Drawing.Color.Black
        aff_sens2_M.Location = New System.Drawing.Point(450, 320)
        aff_sens2_M.MaxLength = 0
        aff_sens2_M.Name = "aff_sens2_M"
        aff_sens2_M.ReadOnly = True
        aff_sens2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_sens2_M.Size = New System.Drawing.Size(100, 23)
        aff_sens2_M.TabIndex = 116
        '
        'aff_rf2_M
        '
        aff_rf2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_rf2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_rf2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_rf2_M.ForeColor = System.Drawing.Color.Black
        aff_rf2_M.Location = New System.Drawing.Point(450, 380)
        aff_rf2_M.MaxLength = 0
        aff_rf2_M.Name = "aff_rf2_M"
        aff_rf2_M.ReadOnly = True
        aff_rf2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_rf2_M.Size = New System.Drawing.Size(100, 23)
        aff_rf2_M.TabIndex = 118
        '
        'aff_k2_M
        '
        aff_k2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_k2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_k2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_k2_M.ForeColor = System.Drawing.Color.Black
        aff_k2_M.Location = New System.Drawing.Point(450, 170)
        aff_k2_M.MaxLength = 0
        aff_k2_M.Name = "aff_k2_M"
        aff_k2_M.ReadOnly = True
        aff_k2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_k2_M.Size = New System.Drawing.Size(100, 23)
        aff_k2_M.TabIndex = 111
        '
        'aff_ra2_M
        '
        aff_ra2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_ra2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_ra2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_ra2_M.ForeColor = System.Drawing.Color.Black
        aff_ra2_M.Location = New System.Drawing.Point(450, 350)
        aff_ra2_M.MaxLength = 0
        aff_ra2_M.Name = "aff_ra2_M"
        aff_ra2_M.ReadOnly = True
        aff_ra2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_ra2_M.Size = New System.Drawing.Size(100, 23)
        aff_ra2_M.TabIndex = 117
        '
        'aff_df2_M
        '
        aff_df2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_df2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_df2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_df2_M.ForeColor = System.Drawing.Color.Black
        aff_df2_M.Location = New System.Drawing.Point(450, 50)
        aff_df2_M.MaxLength = 0
        aff_df2_M.Name = "aff_df2_M"
        aff_df2_M.ReadOnly = True
        aff_df2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_df2_M.Size = New System.Drawing.Size(100, 23)
        aff_df2_M.TabIndex = 107
        '
        'aff_st2_M
        '
        aff_st2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_st2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_st2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_st2_M.ForeColor = System.Drawing.Color.Black
        aff_st2_M.Location = New System.Drawing.Point(450, 140)
        aff_st2_M.MaxLength = 0
        aff_st2_M.Name = "aff_st2_M"
        aff_st2_M.ReadOnly = True
        aff_st2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_st2_M.Size = New System.Drawing.Size(100, 23)
        aff_st2_M.TabIndex = 110
        '
        'aff_dp2_M
        '
        aff_dp2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_dp2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_dp2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_dp2_M.ForeColor = System.Drawing.Color.Black
        aff_dp2_M.Location = New System.Drawing.Point(450, 260)
        aff_dp2_M.MaxLength = 0
        aff_dp2_M.Name = "aff_dp2_M"
        aff_dp2_M.ReadOnly = True
        aff_dp2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_dp2_M.Size = New System.Drawing.Size(100, 23)
        aff_dp2_M.TabIndex = 114
        '
        'aff_da2_M
        '
        aff_da2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_da2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_da2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_da2_M.ForeColor = System.Drawing.Color.Black
        aff_da2_M.Location = New System.Drawing.Point(450, 20)
        aff_da2_M.MaxLength = 0
        aff_da2_M.Name = "aff_da2_M"
        aff_da2_M.ReadOnly = True
        aff_da2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_da2_M.Size = New System.Drawing.Size(100, 23)
        aff_da2_M.TabIndex = 106
        '
        'aff_sn2_M
        '
        aff_sn2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_sn2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_sn2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_sn2_M.ForeColor = System.Drawing.Color.Black
        aff_sn2_M.Location = New System.Drawing.Point(450, 110)
        aff_sn2_M.MaxLength = 0
        aff_sn2_M.Name = "aff_sn2_M"
        aff_sn2_M.ReadOnly = True
        aff_sn2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_sn2_M.Size = New System.Drawing.Size(100, 23)
        aff_sn2_M.TabIndex = 109
        '
        'affichage_texte2_3040
        '
        affichage_texte2_3040.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3040.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3040.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3040.Location = New System.Drawing.Point(10, 290)
        affichage_texte2_3040.Name = "affichage_texte2_3040"
        affichage_texte2_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3040.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3040.TabIndex = 183
        affichage_texte2_3040.Text = "3040 Pas de l'hélice"
        affichage_texte2_3040.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3044
        '
        affichage_texte2_3044.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3044.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3044.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3044.Location = New System.Drawing.Point(10, 350)
        affichage_texte2_3044.Name = "affichage_texte2_3044"
        affichage_texte2_3044.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3044.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3044.TabIndex = 179
        affichage_texte2_3044.Text = "3044 Rayon de sommet de dent"
        affichage_texte2_3044.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3046
        '
        affichage_texte2_3046.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3046.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3046.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3046.Location = New System.Drawing.Point(10, 380)
        affichage_texte2_3046.Name = "affichage_texte2_3046"
        affichage_texte2_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3046.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3046.TabIndex = 178
        affichage_texte2_3046.Text = "3046 Rayon de pied de dent"
        affichage_texte2_3046.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3042
        '
        affichage_texte2_3042.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3042.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3042.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3042.Location = New System.Drawing.Point(10, 320)
        affichage_texte2_3042.Name = "affichage_texte2_3042"
        affichage_texte2_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3042.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3042.TabIndex = 177
        affichage_texte2_3042.Text = "3042 Sens d'hélice"
        affichage_texte2_3042.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3026
        '
        affichage_texte2_3026.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3026.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3026.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3026.Location = New System.Drawing.Point(10, 20)
        affichage_texte2_3026.Name = "affichage_texte2_3026"
        affichage_texte2_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3026.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3026.TabIndex = 176
        affichage_texte2_3026.Tag = ""
        affichage_texte2_3026.Text = "3026 Diamètre de tete"
        affichage_texte2_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3028
        '
        affichage_texte2_3028.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3028.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3028.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3028.Location = New System.Drawing.Point(10, 50)
        affichage_texte2_3028.Name = "affichage_texte2_3028"
        affichage_texte2_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3028.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3028.TabIndex = 175
        affichage_texte2_3028.Text = "3028 Diamètre de pied"
        affichage_texte2_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3034
        '
        affichage_texte2_3034.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3034.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3034.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3034.Location = New System.Drawing.Point(10, 260)
        affichage_texte2_3034.Name = "affichage_texte2_3034"
        affichage_texte2_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3034.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3034.TabIndex = 173
        affichage_texte2_3034.Text = "3034 Diamètre primitif"
        affichage_texte2_3034.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_1_3046
        '
        affichage_texte2_1_3046.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3046.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3046.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3046.Location = New System.Drawing.Point(380, 380)
        affichage_texte2_1_3046.Name = "affichage_texte2_1_3046"
        affichage_texte2_1_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3046.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3046.TabIndex = 170
        affichage_texte2_1_3046.Text = "rf2"
        affichage_texte2_1_3046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3044
        '
        affichage_texte2_1_3044.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3044.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3044.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3044.Location = New System.Drawing.Point(380, 350)
        affichage_texte2_1_3044.Name = "affichage_texte2_1_3044"
        affichage_texte2_1_3044.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3044.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3044.TabIndex = 169
        affichage_texte2_1_3044.Text = "ra2"
        affichage_texte2_1_3044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3040
        '
        affichage_texte2_1_3040.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3040.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3040.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3040.Location = New System.Drawing.Point(380, 290)
        affichage_texte2_1_3040.Name = "affichage_texte2_1_3040"
        affichage_texte2_1_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3040.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3040.TabIndex = 168
        affichage_texte2_1_3040.Text = "Pz2"
        affichage_texte2_1_3040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3022
        '
        affichage_texte2_1_3022.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3022.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3022.Location = New System.Drawing.Point(380, 230)
        affichage_texte2_1_3022.Name = "affichage_texte2_1_3022"
        affichage_texte2_1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3022.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3022.TabIndex = 146
        affichage_texte2_1_3022.Text = "Wkt2"
        affichage_texte2_1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3034
        '
        affichage_texte2_1_3034.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3034.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3034.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3034.Location = New System.Drawing.Point(380, 260)
        affichage_texte2_1_3034.Name = "affichage_texte2_1_3034"
        affichage_texte2_1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3034.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3034.TabIndex = 165
        affichage_texte2_1_3034.Text = "d2"
        affichage_texte2_1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3020
        '
        affichage_texte2_1_3020.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3020.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3020.Location = New System.Drawing.Point(380, 200)
        affichage_texte2_1_3020.Name = "affichage_texte2_1_3020"
        affichage_texte2_1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3020.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3020.TabIndex = 145
        affichage_texte2_1_3020.Text = "Wkn2"
        affichage_texte2_1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3028
        '
        affichage_texte2_1_3028.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3028.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3028.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3028.Location = New System.Drawing.Point(380, 50)
        affichage_texte2_1_3028.Name = "affichage_texte2_1_3028"
        affichage_texte2_1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3028.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3028.TabIndex = 162
        affichage_texte2_1_3028.Text = "df2"
        affichage_texte2_1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3018
        '
        affichage_texte2_1_3018.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3018.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3018.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3018.Location = New System.Drawing.Point(380, 170)
        affichage_texte2_1_3018.Name = "affichage_texte2_1_3018"
        affichage_texte2_1_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3018.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3018.TabIndex = 144
        affichage_texte2_1_3018.Text = "K2"
        affichage_texte2_1_3018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3026
        '
        affichage_texte2_1_3026.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3026.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3026.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3026.Location = New System.Drawing.Point(380, 20)
        affichage_texte2_1_3026.Name = "affichage_texte2_1_3026"
        affichage_texte2_1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3026.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3026.TabIndex = 161
        affichage_texte2_1_3026.Text = "da2"
        affichage_texte2_1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3016
        '
        affichage_texte2_1_3016.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3016.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3016.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3016.Location = New System.Drawing.Point(380, 140)
        affichage_texte2_1_3016.Name = "affichage_texte2_1_3016"
        affichage_texte2_1_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3016.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3016.TabIndex = 143
        affichage_texte2_1_3016.Text = "st2"
        affichage_texte2_1_3016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3042
        '
        affichage_texte2_1_3042.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3042.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3042.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3042.Location = New System.Drawing.Point(380, 320)
        affichage_texte2_1_3042.Name = "affichage_texte2_1_3042"
        affichage_texte2_1_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3042.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3042.TabIndex = 160
        affichage_texte2_1_3042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1_3014
        '
        affichage_texte2_1_3014.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3014.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3014.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3014.Location = New System.Drawing.Point(380, 110)
        affichage_texte2_1_3014.Name = "affichage_texte2_1_3014"
        affichage_texte2_1_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3014.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3014.TabIndex = 142
        affichage_texte2_1_3014.Text = "sn2"
        affichage_texte2_1_3014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3016
        '
        affichage_texte2_3016.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3016.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3016.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3016.Location = New System.Drawing.Point(10, 140)
        affichage_texte2_3016.Name = "affichage_texte2_3016"
        affichage_texte2_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3016.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3016.TabIndex = 124
        affichage_texte2_3016.Text = "3016 Epaisseur dent apparente"
        affichage_texte2_3016.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_1_3012
        '
        affichage_texte2_1_3012.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3012.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3012.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3012.Location = New System.Drawing.Point(380, 80)
        affichage_texte2_1_3012.Name = "affichage_texte2_1_3012"
        affichage_texte2_1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3012.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3012.TabIndex = 141
        affichage_texte2_1_3012.Text = "x2"
        affichage_texte2_1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3018
        '
        affichage_texte2_3018.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3018.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3018.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3018.Location = New System.Drawing.Point(10, 170)
        affichage_texte2_3018.Name = "affichage_texte2_3018"
        affichage_texte2_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3018.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3018.TabIndex = 125
        affichage_texte2_3018.Text = "3018 Nombre de dents de controle"
        affichage_texte2_3018.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3020
        '
        affichage_texte2_3020.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3020.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3020.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3020.Location = New System.Drawing.Point(10, 200)
        affichage_texte2_3020.Name = "affichage_texte2_3020"
        affichage_texte2_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3020.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3020.TabIndex = 126
        affichage_texte2_3020.Text = "3020 Cote K dent réelle"
        affichage_texte2_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3022
        '
        affichage_texte2_3022.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3022.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3022.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3022.Location = New System.Drawing.Point(10, 230)
        affichage_texte2_3022.Name = "affichage_texte2_3022"
        affichage_texte2_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3022.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3022.TabIndex = 127
        affichage_texte2_3022.Text = "3022 Cote K dent apparente"
        affichage_texte2_3022.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3014
        '
        affichage_texte2_3014.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3014.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3014.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3014.Location = New System.Drawing.Point(10, 110)
        affichage_texte2_3014.Name = "affichage_texte2_3014"
        affichage_texte2_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3014.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3014.TabIndex = 128
        affichage_texte2_3014.Text = "3014 Epaisseur de dent réelle au primitif"
        affichage_texte2_3014.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3012
        '
        affichage_texte2_3012.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3012.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3012.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3012.Location = New System.Drawing.Point(10, 80)
        affichage_texte2_3012.Name = "affichage_texte2_3012"
        affichage_texte2_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3012.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3012.TabIndex = 129
        affichage_texte2_3012.Text = "3012 Coefficient de déport"
        affichage_texte2_3012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel21
        '
        Panel21.Controls.Add(image_icone2)
        Panel21.Controls.Add(Button2_1)
        Panel21.Controls.Add(affichage_texte2_3607)
        Panel21.Controls.Add(aff_retraitP2)
        Panel21.Controls.Add(affichage_texte2_1_3607)
        Panel21.Controls.Add(affichage_texte2_3620)
        Panel21.Controls.Add(aff_cor_dpied2)
        Panel21.Controls.Add(affichage_texte2_1_3620)
        Panel21.Controls.Add(affichage_texte2_3615)
        Panel21.Controls.Add(aff_retraitD2)
        Panel21.Controls.Add(affichage_texte2_1_3615)
        Panel21.Controls.Add(affichage_texte2_3610)
        Panel21.Controls.Add(aff_cor_dtete2)
        Panel21.Controls.Add(affichage_texte2_1_3610)
        Panel21.Controls.Add(affichage_texte2_3605)
        Panel21.Controls.Add(aff_retraitE2)
        Panel21.Controls.Add(affichage_texte2_1_3605)
        Panel21.Controls.Add(affichage_texte2_3600)
        Panel21.Controls.Add(aff_cor_Wk2)
        Panel21.Controls.Add(affichage_texte2_1_3600)
        Panel21.Controls.Add(affichage_texte2_3309)
        Panel21.Controls.Add(aff_matiere2_M)
        Panel21.Controls.Add(affichage_texte2_1_3008_bis)
        Panel21.Controls.Add(affichage_texte2_1_3008)
        Panel21.Controls.Add(affichage_texte2_1_3006_bis)
        Panel21.Controls.Add(affichage_texte2_3002)
        Panel21.Controls.Add(affichage_texte2_3004)
        Panel21.Controls.Add(affichage_texte2_3000)
        Panel21.Controls.Add(aff_at2_M)
        Panel21.Controls.Add(aff_an2_M)
        Panel21.Controls.Add(aff_mt2_M)
        Panel21.Controls.Add(aff_beta2_M)
        Panel21.Controls.Add(aff_mn2_M)
        Panel21.Controls.Add(aff_Z2_M)
        Panel21.Controls.Add(affichage_texte2_1_3010)
        Panel21.Controls.Add(affichage_texte2_1_3006)
        Panel21.Controls.Add(affichage_texte2_1_3004)
        Panel21.Controls.Add(affichage_texte2_1_3002)
        Panel21.Controls.Add(affichage_texte2_1_3000)
        Panel21.Controls.Add(affichage_texte2_3006)
        Panel21.Controls.Add(affichage_texte2_3008)
        Panel21.Controls.Add(affichage_texte2_3010)
        Panel21.Location = New System.Drawing.Point(10, 10)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(600, 500)
        Panel21.TabIndex = 118
        '
        'image_icone2
        '
        image_icone2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        image_icone2.Cursor = System.Windows.Forms.Cursors.Hand
        image_icone2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        image_icone2.Location = New System.Drawing.Point(10, 10)
        image_icone2.Name = "image_icone2"
        image_icone2.RightToLeft = System.Windows.Forms.RightToLeft.No
        image_icone2.Size = New System.Drawing.Size(60, 60)
        image_icone2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        image_icone2.TabIndex = 176
        image_icone2.TabStop = False
        '
        'affichage_texte2_3607
        '
        affichage_texte2_3607.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3607.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3607.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3607.Location = New System.Drawing.Point(10, 110)
        affichage_texte2_3607.Name = "affichage_texte2_3607"
        affichage_texte2_3607.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3607.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3607.TabIndex = 175
        affichage_texte2_3607.Tag = ""
        affichage_texte2_3607.Text = "3607 Retrait appliqué sur le pas de l'hélice"
        affichage_texte2_3607.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitP2
        '
        aff_retraitP2.AcceptsReturn = True
        aff_retraitP2.BackColor = System.Drawing.Color.LemonChiffon
        aff_retraitP2.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_retraitP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_retraitP2.ForeColor = System.Drawing.Color.Blue
        aff_retraitP2.Location = New System.Drawing.Point(450, 110)
        aff_retraitP2.MaxLength = 0
        aff_retraitP2.Name = "aff_retraitP2"
        aff_retraitP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_retraitP2.Size = New System.Drawing.Size(100, 23)
        aff_retraitP2.TabIndex = 13
        aff_retraitP2.Text = "1"
        '
        'affichage_texte2_1_3607
        '
        affichage_texte2_1_3607.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3607.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3607.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3607.Location = New System.Drawing.Point(380, 110)
        affichage_texte2_1_3607.Name = "affichage_texte2_1_3607"
        affichage_texte2_1_3607.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3607.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3607.TabIndex = 174
        affichage_texte2_1_3607.Text = "%"
        affichage_texte2_1_3607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3620
        '
        affichage_texte2_3620.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3620.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3620.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3620.Location = New System.Drawing.Point(10, 200)
        affichage_texte2_3620.Name = "affichage_texte2_3620"
        affichage_texte2_3620.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3620.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3620.TabIndex = 172
        affichage_texte2_3620.Tag = ""
        affichage_texte2_3620.Text = "3620 Correctif sur épaisseur de dent"
        affichage_texte2_3620.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_dpied2
        '
        aff_cor_dpied2.AcceptsReturn = True
        aff_cor_dpied2.BackColor = System.Drawing.Color.LemonChiffon
        aff_cor_dpied2.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_cor_dpied2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_cor_dpied2.ForeColor = System.Drawing.Color.Blue
        aff_cor_dpied2.Location = New System.Drawing.Point(450, 170)
        aff_cor_dpied2.MaxLength = 0
        aff_cor_dpied2.Name = "aff_cor_dpied2"
        aff_cor_dpied2.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_cor_dpied2.Size = New System.Drawing.Size(100, 23)
        aff_cor_dpied2.TabIndex = 15
        aff_cor_dpied2.Text = "0"
        '
        'affichage_texte2_1_3620
        '
        affichage_texte2_1_3620.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3620.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3620.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3620.Location = New System.Drawing.Point(380, 200)
        affichage_texte2_1_3620.Name = "affichage_texte2_1_3620"
        affichage_texte2_1_3620.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3620.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3620.TabIndex = 171
        affichage_texte2_1_3620.Text = "+ ou -"
        affichage_texte2_1_3620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3615
        '
        affichage_texte2_3615.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3615.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3615.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3615.Location = New System.Drawing.Point(10, 170)
        affichage_texte2_3615.Name = "affichage_texte2_3615"
        affichage_texte2_3615.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3615.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3615.TabIndex = 170
        affichage_texte2_3615.Tag = ""
        affichage_texte2_3615.Text = "3615 Correctif sur diamètre de pied"
        affichage_texte2_3615.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitD2
        '
        aff_retraitD2.AcceptsReturn = True
        aff_retraitD2.BackColor = System.Drawing.Color.LemonChiffon
        aff_retraitD2.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_retraitD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_retraitD2.ForeColor = System.Drawing.Color.Blue
        aff_retraitD2.Location = New System.Drawing.Point(450, 50)
        aff_retraitD2.MaxLength = 0
        aff_retraitD2.Name = "aff_retraitD2"
        aff_retraitD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_retraitD2.Size = New System.Drawing.Size(100, 23)
        aff_retraitD2.TabIndex = 11
        aff_retraitD2.Text = "1"
        '
        'affichage_texte2_1_3615
        '
        affichage_texte2_1_3615.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3615.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3615.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3615.Location = New System.Drawing.Point(380, 170)
        affichage_texte2_1_3615.Name = "affichage_texte2_1_3615"
        affichage_texte2_1_3615.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3615.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3615.TabIndex = 169
        affichage_texte2_1_3615.Text = "+ ou -"
        affichage_texte2_1_3615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3610
        '
        affichage_texte2_3610.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3610.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3610.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3610.Location = New System.Drawing.Point(10, 140)
        affichage_texte2_3610.Name = "affichage_texte2_3610"
        affichage_texte2_3610.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3610.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3610.TabIndex = 168
        affichage_texte2_3610.Tag = ""
        affichage_texte2_3610.Text = "3610 Correctif sur diamètre de tête"
        affichage_texte2_3610.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_dtete2
        '
        aff_cor_dtete2.AcceptsReturn = True
        aff_cor_dtete2.BackColor = System.Drawing.Color.LemonChiffon
        aff_cor_dtete2.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_cor_dtete2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_cor_dtete2.ForeColor = System.Drawing.Color.Blue
        aff_cor_dtete2.Location = New System.Drawing.Point(450, 140)
        aff_cor_dtete2.MaxLength = 0
        aff_cor_dtete2.Name = "aff_cor_dtete2"
        aff_cor_dtete2.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_cor_dtete2.Size = New System.Drawing.Size(100, 23)
        aff_cor_dtete2.TabIndex = 14
        aff_cor_dtete2.Text = "0"
        '
        'affichage_texte2_1_3610
        '
        affichage_texte2_1_3610.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3610.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3610.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3610.Location = New System.Drawing.Point(380, 140)
        affichage_texte2_1_3610.Name = "affichage_texte2_1_3610"
        affichage_texte2_1_3610.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3610.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3610.TabIndex = 167
        affichage_texte2_1_3610.Text = "+ ou -"
        affichage_texte2_1_3610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3605
        '
        affichage_texte2_3605.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3605.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3605.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3605.Location = New System.Drawing.Point(10, 80)
        affichage_texte2_3605.Name = "affichage_texte2_3605"
        affichage_texte2_3605.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3605.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3605.TabIndex = 166
        affichage_texte2_3605.Tag = ""
        affichage_texte2_3605.Text = "3605 Retrait appliqué sur l'épaisseur de dent"
        affichage_texte2_3605.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitE2
        '
        aff_retraitE2.AcceptsReturn = True
        aff_retraitE2.BackColor = System.Drawing.Color.LemonChiffon
        aff_retraitE2.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_retraitE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_retraitE2.ForeColor = System.Drawing.Color.Blue
        aff_retraitE2.Location = New System.Drawing.Point(450, 80)
        aff_retraitE2.MaxLength = 0
        aff_retraitE2.Name = "aff_retraitE2"
        aff_retraitE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_retraitE2.Size = New System.Drawing.Size(100, 23)
        aff_retraitE2.TabIndex = 12
        aff_retraitE2.Text = "1"
        '
        'affichage_texte2_1_3605
        '
        affichage_texte2_1_3605.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3605.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3605.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3605.Location = New System.Drawing.Point(380, 80)
        affichage_texte2_1_3605.Name = "affichage_texte2_1_3605"
        affichage_texte2_1_3605.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3605.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3605.TabIndex = 165
        affichage_texte2_1_3605.Text = "%"
        affichage_texte2_1_3605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3600
        '
        affichage_texte2_3600.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3600.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3600.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3600.Location = New System.Drawing.Point(10, 50)
        affichage_texte2_3600.Name = "affichage_texte2_3600"
        affichage_texte2_3600.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3600.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3600.TabIndex = 164
        affichage_texte2_3600.Tag = ""
        affichage_texte2_3600.Text = "3600 Retrait appliqué sur les diamètres"
        affichage_texte2_3600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_Wk2
        '
        aff_cor_Wk2.AcceptsReturn = True
        aff_cor_Wk2.BackColor = System.Drawing.Color.LemonChiffon
        aff_cor_Wk2.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_cor_Wk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_cor_Wk2.ForeColor = System.Drawing.Color.Blue
        aff_cor_Wk2.Location = New System.Drawing.Point(450, 200)
        aff_cor_Wk2.MaxLength = 0
        aff_cor_Wk2.Name = "aff_cor_Wk2"
        aff_cor_Wk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_cor_Wk2.Size = New System.Drawing.Size(100, 23)
        aff_cor_Wk2.TabIndex = 16
        aff_cor_Wk2.Text = "0"
        '
        'affichage_texte2_1_3600
        '
        affichage_texte2_1_3600.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3600.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3600.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3600.Location = New System.Drawing.Point(380, 50)
        affichage_texte2_1_3600.Name = "affichage_texte2_1_3600"
        affichage_texte2_1_3600.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3600.Size = New System.Drawing.Size(60, 20)
        affichage_texte2_1_3600.TabIndex = 163
        affichage_texte2_1_3600.Text = "%"
        affichage_texte2_1_3600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_3309
        '
        affichage_texte2_3309.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3309.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3309.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3309.Location = New System.Drawing.Point(10, 20)
        affichage_texte2_3309.Name = "affichage_texte2_3309"
        affichage_texte2_3309.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3309.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3309.TabIndex = 162
        affichage_texte2_3309.Tag = ""
        affichage_texte2_3309.Text = "3309 Matière roue"
        affichage_texte2_3309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_matiere2_M
        '
        aff_matiere2_M.AcceptsReturn = True
        aff_matiere2_M.BackColor = System.Drawing.Color.LemonChiffon
        aff_matiere2_M.Cursor = System.Windows.Forms.Cursors.IBeam
        aff_matiere2_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        aff_matiere2_M.ForeColor = System.Drawing.Color.Blue
        aff_matiere2_M.Location = New System.Drawing.Point(380, 20)
        aff_matiere2_M.MaxLength = 0
        aff_matiere2_M.Name = "aff_matiere2_M"
        aff_matiere2_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        aff_matiere2_M.Size = New System.Drawing.Size(170, 23)
        aff_matiere2_M.TabIndex = 10
        '
        'affichage_texte2_1_3008_bis
        '
        affichage_texte2_1_3008_bis.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3008_bis.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3008_bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        affichage_texte2_1_3008_bis.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3008_bis.Location = New System.Drawing.Point(410, 370)
        affichage_texte2_1_3008_bis.Name = "affichage_texte2_1_3008_bis"
        affichage_texte2_1_3008_bis.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3008_bis.Size = New System.Drawing.Size(30, 20)
        affichage_texte2_1_3008_bis.TabIndex = 160
        affichage_texte2_1_3008_bis.Text = "t"
        affichage_texte2_1_3008_bis.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte2_1_3008
        '
        affichage_texte2_1_3008.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3008.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3008.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        affichage_texte2_1_3008.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3008.Location = New System.Drawing.Point(380, 370)
        affichage_texte2_1_3008.Name = "affichage_texte2_1_3008"
        affichage_texte2_1_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3008.Size = New System.Drawing.Size(30, 20)
        affichage_texte2_1_3008.TabIndex = 159
        affichage_texte2_1_3008.Text = "a"
        affichage_texte2_1_3008.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte2_1_3006_bis
        '
        affichage_texte2_1_3006_bis.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_1_3006_bis.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte2_1_3006_bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        affichage_texte2_1_3006_bis.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_1_3006_bis.Location = New System.Drawing.Point(410, 340)
        affichage_texte2_1_3006_bis.Name = "affichage_texte2_1_3006_bis"
        affichage_texte2_1_3006_bis.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_1_3006_bis.Size = New System.Drawing.Size(30, 20)
        affichage_texte2_1_3006_bis.TabIndex = 158
        affichage_texte2_1_3006_bis.Text = "n"
        affichage_texte2_1_3006_bis.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte2_3002
        '
        affichage_texte2_3002.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3002.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3002.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3002.Location = New System.Drawing.Point(10, 280)
        affichage_texte2_3002.Name = "affichage_texte2_3002"
        affichage_texte2_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3002.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3002.TabIndex = 156
        affichage_texte2_3002.Tag = ""
        affichage_texte2_3002.Text = "3002 Module réel"
        affichage_texte2_3002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3004
        '
        affichage_texte2_3004.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3004.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3004.ForeColor = System.Drawing.SystemColors.WindowText
        affichage_texte2_3004.Location = New System.Drawing.Point(10, 310)
        affichage_texte2_3004.Name = "affichage_texte2_3004"
        affichage_texte2_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte2_3004.Size = New System.Drawing.Size(350, 20)
        affichage_texte2_3004.TabIndex = 155
        affichage_texte2_3004.Tag = ""
        affichage_texte2_3004.Text = "3004 Module apparent"
        affichage_texte2_3004.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3000
        '
        affichage_texte2_3000.BackColor = System.Drawing.Color.Transparent
        affichage_texte2_3000.Cursor = System.Windows.Forms.Cursors.Help
        affichage_texte2_3000.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
#End Region
End Class
