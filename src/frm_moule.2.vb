Partial Class frm_moule
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'aff_k1_M
        '
        Me.aff_k1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_k1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_k1_M.Location = New System.Drawing.Point(450, 170)
        Me.aff_k1_M.MaxLength = 0
        Me.aff_k1_M.Name = "aff_k1_M"
        Me.aff_k1_M.ReadOnly = True
        Me.aff_k1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_k1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_k1_M.TabIndex = 111
        '
        'aff_ra1_M
        '
        Me.aff_ra1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_ra1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ra1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ra1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_ra1_M.Location = New System.Drawing.Point(450, 350)
        Me.aff_ra1_M.MaxLength = 0
        Me.aff_ra1_M.Name = "aff_ra1_M"
        Me.aff_ra1_M.ReadOnly = True
        Me.aff_ra1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ra1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_ra1_M.TabIndex = 117
        '
        'aff_df1_M
        '
        Me.aff_df1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_df1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_df1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_df1_M.Location = New System.Drawing.Point(450, 50)
        Me.aff_df1_M.MaxLength = 0
        Me.aff_df1_M.Name = "aff_df1_M"
        Me.aff_df1_M.ReadOnly = True
        Me.aff_df1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_df1_M.TabIndex = 107
        '
        'aff_st1_M
        '
        Me.aff_st1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_st1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_st1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_st1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_st1_M.Location = New System.Drawing.Point(450, 140)
        Me.aff_st1_M.MaxLength = 0
        Me.aff_st1_M.Name = "aff_st1_M"
        Me.aff_st1_M.ReadOnly = True
        Me.aff_st1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_st1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_st1_M.TabIndex = 110
        '
        'aff_dp1_M
        '
        Me.aff_dp1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_dp1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dp1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dp1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_dp1_M.Location = New System.Drawing.Point(450, 260)
        Me.aff_dp1_M.MaxLength = 0
        Me.aff_dp1_M.Name = "aff_dp1_M"
        Me.aff_dp1_M.ReadOnly = True
        Me.aff_dp1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dp1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_dp1_M.TabIndex = 114
        '
        'aff_da1_M
        '
        Me.aff_da1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_da1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_da1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_da1_M.Location = New System.Drawing.Point(450, 20)
        Me.aff_da1_M.MaxLength = 0
        Me.aff_da1_M.Name = "aff_da1_M"
        Me.aff_da1_M.ReadOnly = True
        Me.aff_da1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_da1_M.TabIndex = 106
        '
        'aff_sn1_M
        '
        Me.aff_sn1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_sn1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sn1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sn1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_sn1_M.Location = New System.Drawing.Point(450, 110)
        Me.aff_sn1_M.MaxLength = 0
        Me.aff_sn1_M.Name = "aff_sn1_M"
        Me.aff_sn1_M.ReadOnly = True
        Me.aff_sn1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sn1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_sn1_M.TabIndex = 109
        '
        'affichage_texte1_3040
        '
        Me.affichage_texte1_3040.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3040.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3040.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3040.Location = New System.Drawing.Point(10, 290)
        Me.affichage_texte1_3040.Name = "affichage_texte1_3040"
        Me.affichage_texte1_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3040.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3040.TabIndex = 183
        Me.affichage_texte1_3040.Text = "3040 Pas de l'hélice"
        Me.affichage_texte1_3040.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3044
        '
        Me.affichage_texte1_3044.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3044.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3044.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3044.Location = New System.Drawing.Point(10, 350)
        Me.affichage_texte1_3044.Name = "affichage_texte1_3044"
        Me.affichage_texte1_3044.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3044.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3044.TabIndex = 179
        Me.affichage_texte1_3044.Text = "3044 Rayon de sommet de dent"
        Me.affichage_texte1_3044.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3046
        '
        Me.affichage_texte1_3046.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3046.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3046.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3046.Location = New System.Drawing.Point(10, 380)
        Me.affichage_texte1_3046.Name = "affichage_texte1_3046"
        Me.affichage_texte1_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3046.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3046.TabIndex = 178
        Me.affichage_texte1_3046.Text = "3046 Rayon de pied de dent"
        Me.affichage_texte1_3046.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3042
        '
        Me.affichage_texte1_3042.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3042.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3042.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3042.Location = New System.Drawing.Point(10, 320)
        Me.affichage_texte1_3042.Name = "affichage_texte1_3042"
        Me.affichage_texte1_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3042.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3042.TabIndex = 177
        Me.affichage_texte1_3042.Text = "3042 Sens d'hélice"
        Me.affichage_texte1_3042.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3026
        '
        Me.affichage_texte1_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3026.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3026.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte1_3026.Name = "affichage_texte1_3026"
        Me.affichage_texte1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3026.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3026.TabIndex = 176
        Me.affichage_texte1_3026.Tag = ""
        Me.affichage_texte1_3026.Text = "3026 Diamètre de tete"
        Me.affichage_texte1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3028
        '
        Me.affichage_texte1_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3028.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3028.Location = New System.Drawing.Point(10, 50)
        Me.affichage_texte1_3028.Name = "affichage_texte1_3028"
        Me.affichage_texte1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3028.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3028.TabIndex = 175
        Me.affichage_texte1_3028.Text = "3028 Diamètre de pied"
        Me.affichage_texte1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3034
        '
        Me.affichage_texte1_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3034.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3034.Location = New System.Drawing.Point(10, 260)
        Me.affichage_texte1_3034.Name = "affichage_texte1_3034"
        Me.affichage_texte1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3034.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3034.TabIndex = 173
        Me.affichage_texte1_3034.Text = "3034 Diamètre primitif"
        Me.affichage_texte1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_1_3046
        '
        Me.affichage_texte1_1_3046.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3046.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3046.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3046.Location = New System.Drawing.Point(380, 380)
        Me.affichage_texte1_1_3046.Name = "affichage_texte1_1_3046"
        Me.affichage_texte1_1_3046.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3046.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3046.TabIndex = 170
        Me.affichage_texte1_1_3046.Text = "rf1"
        Me.affichage_texte1_1_3046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3044
        '
        Me.affichage_texte1_1_3044.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3044.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3044.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3044.Location = New System.Drawing.Point(380, 350)
        Me.affichage_texte1_1_3044.Name = "affichage_texte1_1_3044"
        Me.affichage_texte1_1_3044.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3044.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3044.TabIndex = 169
        Me.affichage_texte1_1_3044.Text = "ra1"
        Me.affichage_texte1_1_3044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3040
        '
        Me.affichage_texte1_1_3040.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3040.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3040.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3040.Location = New System.Drawing.Point(380, 290)
        Me.affichage_texte1_1_3040.Name = "affichage_texte1_1_3040"
        Me.affichage_texte1_1_3040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3040.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3040.TabIndex = 168
        Me.affichage_texte1_1_3040.Text = "Pz1"
        Me.affichage_texte1_1_3040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3022
        '
        Me.affichage_texte1_1_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3022.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3022.Location = New System.Drawing.Point(380, 230)
        Me.affichage_texte1_1_3022.Name = "affichage_texte1_1_3022"
        Me.affichage_texte1_1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3022.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3022.TabIndex = 146
        Me.affichage_texte1_1_3022.Text = "Wkt1"
        Me.affichage_texte1_1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3034
        '
        Me.affichage_texte1_1_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3034.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3034.Location = New System.Drawing.Point(380, 260)
        Me.affichage_texte1_1_3034.Name = "affichage_texte1_1_3034"
        Me.affichage_texte1_1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3034.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3034.TabIndex = 165
        Me.affichage_texte1_1_3034.Text = "d1"
        Me.affichage_texte1_1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3020
        '
        Me.affichage_texte1_1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3020.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3020.Location = New System.Drawing.Point(380, 200)
        Me.affichage_texte1_1_3020.Name = "affichage_texte1_1_3020"
        Me.affichage_texte1_1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3020.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3020.TabIndex = 145
        Me.affichage_texte1_1_3020.Text = "Wkn1"
        Me.affichage_texte1_1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3028
        '
        Me.affichage_texte1_1_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3028.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3028.Location = New System.Drawing.Point(380, 50)
        Me.affichage_texte1_1_3028.Name = "affichage_texte1_1_3028"
        Me.affichage_texte1_1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3028.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3028.TabIndex = 162
        Me.affichage_texte1_1_3028.Text = "df1"
        Me.affichage_texte1_1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3018
        '
        Me.affichage_texte1_1_3018.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3018.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3018.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3018.Location = New System.Drawing.Point(380, 170)
        Me.affichage_texte1_1_3018.Name = "affichage_texte1_1_3018"
        Me.affichage_texte1_1_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3018.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3018.TabIndex = 144
        Me.affichage_texte1_1_3018.Text = "K1"
        Me.affichage_texte1_1_3018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3026
        '
        Me.affichage_texte1_1_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3026.Location = New System.Drawing.Point(380, 20)
        Me.affichage_texte1_1_3026.Name = "affichage_texte1_1_3026"
        Me.affichage_texte1_1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3026.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3026.TabIndex = 161
        Me.affichage_texte1_1_3026.Text = "da1"
        Me.affichage_texte1_1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3016
        '
        Me.affichage_texte1_1_3016.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3016.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3016.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3016.Location = New System.Drawing.Point(380, 140)
        Me.affichage_texte1_1_3016.Name = "affichage_texte1_1_3016"
        Me.affichage_texte1_1_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3016.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3016.TabIndex = 143
        Me.affichage_texte1_1_3016.Text = "st1"
        Me.affichage_texte1_1_3016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3042
        '
        Me.affichage_texte1_1_3042.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3042.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3042.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3042.Location = New System.Drawing.Point(370, 320)
        Me.affichage_texte1_1_3042.Name = "affichage_texte1_1_3042"
        Me.affichage_texte1_1_3042.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3042.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3042.TabIndex = 160
        Me.affichage_texte1_1_3042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3014
        '
        Me.affichage_texte1_1_3014.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3014.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3014.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3014.Location = New System.Drawing.Point(380, 110)
        Me.affichage_texte1_1_3014.Name = "affichage_texte1_1_3014"
        Me.affichage_texte1_1_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3014.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3014.TabIndex = 142
        Me.affichage_texte1_1_3014.Text = "sn1"
        Me.affichage_texte1_1_3014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3016
        '
        Me.affichage_texte1_3016.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3016.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3016.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3016.Location = New System.Drawing.Point(10, 140)
        Me.affichage_texte1_3016.Name = "affichage_texte1_3016"
        Me.affichage_texte1_3016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3016.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3016.TabIndex = 124
        Me.affichage_texte1_3016.Text = "3016 Epaisseur dent apparente"
        Me.affichage_texte1_3016.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_1_3012
        '
        Me.affichage_texte1_1_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3012.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3012.Location = New System.Drawing.Point(380, 80)
        Me.affichage_texte1_1_3012.Name = "affichage_texte1_1_3012"
        Me.affichage_texte1_1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3012.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3012.TabIndex = 141
        Me.affichage_texte1_1_3012.Text = "x1"
        Me.affichage_texte1_1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3018
        '
        Me.affichage_texte1_3018.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3018.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3018.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3018.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte1_3018.Name = "affichage_texte1_3018"
        Me.affichage_texte1_3018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3018.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3018.TabIndex = 125
        Me.affichage_texte1_3018.Text = "3018 Nombre de dents de controle"
        Me.affichage_texte1_3018.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3020
        '
        Me.affichage_texte1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3020.Location = New System.Drawing.Point(10, 200)
        Me.affichage_texte1_3020.Name = "affichage_texte1_3020"
        Me.affichage_texte1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3020.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3020.TabIndex = 126
        Me.affichage_texte1_3020.Text = "3020 Cote K dent réelle"
        Me.affichage_texte1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3022
        '
        Me.affichage_texte1_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3022.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3022.Location = New System.Drawing.Point(10, 230)
        Me.affichage_texte1_3022.Name = "affichage_texte1_3022"
        Me.affichage_texte1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3022.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3022.TabIndex = 127
        Me.affichage_texte1_3022.Text = "3022 Cote K dent apparente"
        Me.affichage_texte1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3014
        '
        Me.affichage_texte1_3014.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3014.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3014.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3014.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte1_3014.Name = "affichage_texte1_3014"
        Me.affichage_texte1_3014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3014.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3014.TabIndex = 128
        Me.affichage_texte1_3014.Text = "3014 Epaisseur de dent réelle au primitif"
        Me.affichage_texte1_3014.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3012
        '
        Me.affichage_texte1_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3012.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3012.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte1_3012.Name = "affichage_texte1_3012"
        Me.affichage_texte1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3012.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3012.TabIndex = 129
        Me.affichage_texte1_3012.Text = "3012 Coefficient de déport"
        Me.affichage_texte1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.image_icone1)
        Me.Panel11.Controls.Add(Me.Button1_1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3607)
        Me.Panel11.Controls.Add(Me.aff_retraitP1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3607)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3620)
        Me.Panel11.Controls.Add(Me.aff_cor_dpied1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3620)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3615)
        Me.Panel11.Controls.Add(Me.aff_retraitD1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3615)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3610)
        Me.Panel11.Controls.Add(Me.aff_cor_dtete1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3610)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3605)
        Me.Panel11.Controls.Add(Me.aff_retraitE1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3605)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3600)
        Me.Panel11.Controls.Add(Me.aff_cor_Wk1)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3600)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3308)
        Me.Panel11.Controls.Add(Me.aff_matiere1_M)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3008_bis)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3008)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3006_bis)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3002)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3004)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3000)
        Me.Panel11.Controls.Add(Me.aff_at1_M)
        Me.Panel11.Controls.Add(Me.aff_an1_M)
        Me.Panel11.Controls.Add(Me.aff_mt1_M)
        Me.Panel11.Controls.Add(Me.aff_beta1_M)
        Me.Panel11.Controls.Add(Me.aff_mn1_M)
        Me.Panel11.Controls.Add(Me.aff_Z1_M)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3010)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3006)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3004)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3002)
        Me.Panel11.Controls.Add(Me.affichage_texte1_1_3000)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3006)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3008)
        Me.Panel11.Controls.Add(Me.affichage_texte1_3010)
        Me.Panel11.Location = New System.Drawing.Point(10, 10)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(600, 500)
        Me.Panel11.TabIndex = 117
        '
        'image_icone1
        '
        Me.image_icone1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.image_icone1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone1.Location = New System.Drawing.Point(10, 10)
        Me.image_icone1.Name = "image_icone1"
        Me.image_icone1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone1.Size = New System.Drawing.Size(60, 60)
        Me.image_icone1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone1.TabIndex = 176
        Me.image_icone1.TabStop = False
        '
        'affichage_texte1_3607
        '
        Me.affichage_texte1_3607.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3607.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3607.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3607.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte1_3607.Name = "affichage_texte1_3607"
        Me.affichage_texte1_3607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3607.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3607.TabIndex = 175
        Me.affichage_texte1_3607.Tag = ""
        Me.affichage_texte1_3607.Text = "3607 Retrait appliqué sur le pas de l'hélice"
        Me.affichage_texte1_3607.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitP1
        '
        Me.aff_retraitP1.AcceptsReturn = True
        Me.aff_retraitP1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_retraitP1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraitP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_retraitP1.ForeColor = System.Drawing.Color.Blue
        Me.aff_retraitP1.Location = New System.Drawing.Point(450, 110)
        Me.aff_retraitP1.MaxLength = 0
        Me.aff_retraitP1.Name = "aff_retraitP1"
        Me.aff_retraitP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_retraitP1.Size = New System.Drawing.Size(100, 23)
        Me.aff_retraitP1.TabIndex = 3
        Me.aff_retraitP1.Text = "1"
        '
        'affichage_texte1_1_3607
        '
        Me.affichage_texte1_1_3607.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3607.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3607.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3607.Location = New System.Drawing.Point(380, 110)
        Me.affichage_texte1_1_3607.Name = "affichage_texte1_1_3607"
        Me.affichage_texte1_1_3607.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3607.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3607.TabIndex = 174
        Me.affichage_texte1_1_3607.Text = "%"
        Me.affichage_texte1_1_3607.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3620
        '
        Me.affichage_texte1_3620.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3620.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3620.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3620.Location = New System.Drawing.Point(10, 200)
        Me.affichage_texte1_3620.Name = "affichage_texte1_3620"
        Me.affichage_texte1_3620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3620.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3620.TabIndex = 172
        Me.affichage_texte1_3620.Tag = ""
        Me.affichage_texte1_3620.Text = "3620 Correctif sur épaisseur de dent"
        Me.affichage_texte1_3620.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_dpied1
        '
        Me.aff_cor_dpied1.AcceptsReturn = True
        Me.aff_cor_dpied1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_cor_dpied1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_cor_dpied1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cor_dpied1.ForeColor = System.Drawing.Color.Blue
        Me.aff_cor_dpied1.Location = New System.Drawing.Point(450, 170)
        Me.aff_cor_dpied1.MaxLength = 0
        Me.aff_cor_dpied1.Name = "aff_cor_dpied1"
        Me.aff_cor_dpied1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cor_dpied1.Size = New System.Drawing.Size(100, 23)
        Me.aff_cor_dpied1.TabIndex = 5
        Me.aff_cor_dpied1.Text = "0"
        '
        'affichage_texte1_1_3620
        '
        Me.affichage_texte1_1_3620.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3620.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3620.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3620.Location = New System.Drawing.Point(380, 200)
        Me.affichage_texte1_1_3620.Name = "affichage_texte1_1_3620"
        Me.affichage_texte1_1_3620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3620.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3620.TabIndex = 171
        Me.affichage_texte1_1_3620.Text = "+ ou -"
        Me.affichage_texte1_1_3620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3615
        '
        Me.affichage_texte1_3615.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3615.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3615.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3615.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte1_3615.Name = "affichage_texte1_3615"
        Me.affichage_texte1_3615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3615.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3615.TabIndex = 170
        Me.affichage_texte1_3615.Tag = ""
        Me.affichage_texte1_3615.Text = "3615 Correctif sur diamètre de pied"
        Me.affichage_texte1_3615.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitD1
        '
        Me.aff_retraitD1.AcceptsReturn = True
        Me.aff_retraitD1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_retraitD1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraitD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_retraitD1.ForeColor = System.Drawing.Color.Blue
        Me.aff_retraitD1.Location = New System.Drawing.Point(450, 50)
        Me.aff_retraitD1.MaxLength = 0
        Me.aff_retraitD1.Name = "aff_retraitD1"
        Me.aff_retraitD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_retraitD1.Size = New System.Drawing.Size(100, 23)
        Me.aff_retraitD1.TabIndex = 1
        Me.aff_retraitD1.Text = "1"
        '
        'affichage_texte1_1_3615
        '
        Me.affichage_texte1_1_3615.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3615.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3615.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3615.Location = New System.Drawing.Point(380, 170)
        Me.affichage_texte1_1_3615.Name = "affichage_texte1_1_3615"
        Me.affichage_texte1_1_3615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3615.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3615.TabIndex = 169
        Me.affichage_texte1_1_3615.Text = "+ ou -"
        Me.affichage_texte1_1_3615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3610
        '
        Me.affichage_texte1_3610.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3610.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3610.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3610.Location = New System.Drawing.Point(10, 140)
        Me.affichage_texte1_3610.Name = "affichage_texte1_3610"
        Me.affichage_texte1_3610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3610.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3610.TabIndex = 168
        Me.affichage_texte1_3610.Tag = ""
        Me.affichage_texte1_3610.Text = "3610 Correctif sur diamètre de tête"
        Me.affichage_texte1_3610.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_dtete1
        '
        Me.aff_cor_dtete1.AcceptsReturn = True
        Me.aff_cor_dtete1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_cor_dtete1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_cor_dtete1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cor_dtete1.ForeColor = System.Drawing.Color.Blue
        Me.aff_cor_dtete1.Location = New System.Drawing.Point(450, 140)
        Me.aff_cor_dtete1.MaxLength = 0
        Me.aff_cor_dtete1.Name = "aff_cor_dtete1"
        Me.aff_cor_dtete1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cor_dtete1.Size = New System.Drawing.Size(100, 23)
        Me.aff_cor_dtete1.TabIndex = 4
        Me.aff_cor_dtete1.Text = "0"
        '
        'affichage_texte1_1_3610
        '
        Me.affichage_texte1_1_3610.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3610.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3610.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3610.Location = New System.Drawing.Point(380, 140)
        Me.affichage_texte1_1_3610.Name = "affichage_texte1_1_3610"
        Me.affichage_texte1_1_3610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3610.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3610.TabIndex = 167
        Me.affichage_texte1_1_3610.Text = "+ ou -"
        Me.affichage_texte1_1_3610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3605
        '
        Me.affichage_texte1_3605.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3605.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3605.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3605.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte1_3605.Name = "affichage_texte1_3605"
        Me.affichage_texte1_3605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3605.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3605.TabIndex = 166
        Me.affichage_texte1_3605.Tag = ""
        Me.affichage_texte1_3605.Text = "3605 Retrait appliqué sur l'épaisseur de dent"
        Me.affichage_texte1_3605.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitE1
        '
        Me.aff_retraitE1.AcceptsReturn = True
        Me.aff_retraitE1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_retraitE1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraitE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_retraitE1.ForeColor = System.Drawing.Color.Blue
        Me.aff_retraitE1.Location = New System.Drawing.Point(450, 80)
        Me.aff_retraitE1.MaxLength = 0
        Me.aff_retraitE1.Name = "aff_retraitE1"
        Me.aff_retraitE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_retraitE1.Size = New System.Drawing.Size(100, 23)
        Me.aff_retraitE1.TabIndex = 2
        Me.aff_retraitE1.Text = "1"
        '
        'affichage_texte1_1_3605
        '
        Me.affichage_texte1_1_3605.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3605.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3605.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3605.Location = New System.Drawing.Point(380, 80)
        Me.affichage_texte1_1_3605.Name = "affichage_texte1_1_3605"
        Me.affichage_texte1_1_3605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3605.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3605.TabIndex = 165
        Me.affichage_texte1_1_3605.Text = "%"
        Me.affichage_texte1_1_3605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3600
        '
        Me.affichage_texte1_3600.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3600.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3600.Location = New System.Drawing.Point(10, 50)
        Me.affichage_texte1_3600.Name = "affichage_texte1_3600"
        Me.affichage_texte1_3600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3600.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3600.TabIndex = 164
        Me.affichage_texte1_3600.Tag = ""
        Me.affichage_texte1_3600.Text = "3600 Retrait appliqué sur les diamètres"
        Me.affichage_texte1_3600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_Wk1
        '
        Me.aff_cor_Wk1.AcceptsReturn = True
        Me.aff_cor_Wk1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_cor_Wk1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_cor_Wk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cor_Wk1.ForeColor = System.Drawing.Color.Blue
        Me.aff_cor_Wk1.Location = New System.Drawing.Point(450, 200)
        Me.aff_cor_Wk1.MaxLength = 0
        Me.aff_cor_Wk1.Name = "aff_cor_Wk1"
        Me.aff_cor_Wk1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cor_Wk1.Size = New System.Drawing.Size(100, 23)
        Me.aff_cor_Wk1.TabIndex = 6
        Me.aff_cor_Wk1.Text = "0"
        '
        'affichage_texte1_1_3600
        '
        Me.affichage_texte1_1_3600.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3600.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3600.Location = New System.Drawing.Point(380, 50)
        Me.affichage_texte1_1_3600.Name = "affichage_texte1_1_3600"
        Me.affichage_texte1_1_3600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3600.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3600.TabIndex = 163
        Me.affichage_texte1_1_3600.Text = "%"
        Me.affichage_texte1_1_3600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3308
        '
        Me.affichage_texte1_3308.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3308.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3308.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3308.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte1_3308.Name = "affichage_texte1_3308"
        Me.affichage_texte1_3308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3308.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3308.TabIndex = 162
        Me.affichage_texte1_3308.Tag = ""
        Me.affichage_texte1_3308.Text = "3308 Matière pignon"
        Me.affichage_texte1_3308.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_matiere1_M
        '
        Me.aff_matiere1_M.AcceptsReturn = True
        Me.aff_matiere1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_matiere1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_matiere1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_matiere1_M.ForeColor = System.Drawing.Color.Blue
        Me.aff_matiere1_M.Location = New System.Drawing.Point(380, 20)
        Me.aff_matiere1_M.MaxLength = 0
        Me.aff_matiere1_M.Name = "aff_matiere1_M"
        Me.aff_matiere1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_matiere1_M.Size = New System.Drawing.Size(170, 23)
        Me.aff_matiere1_M.TabIndex = 0
        '
        'affichage_texte1_1_3008_bis
        '
        Me.affichage_texte1_1_3008_bis.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3008_bis.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3008_bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte1_1_3008_bis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3008_bis.Location = New System.Drawing.Point(410, 370)
        Me.affichage_texte1_1_3008_bis.Name = "affichage_texte1_1_3008_bis"
        Me.affichage_texte1_1_3008_bis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3008_bis.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_1_3008_bis.TabIndex = 160
        Me.affichage_texte1_1_3008_bis.Text = "t"
        Me.affichage_texte1_1_3008_bis.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte1_1_3008
        '
        Me.affichage_texte1_1_3008.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3008.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3008.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_1_3008.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3008.Location = New System.Drawing.Point(380, 370)
        Me.affichage_texte1_1_3008.Name = "affichage_texte1_1_3008"
        Me.affichage_texte1_1_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3008.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_1_3008.TabIndex = 159
        Me.affichage_texte1_1_3008.Text = "a"
        Me.affichage_texte1_1_3008.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_1_3006_bis
        '
        Me.affichage_texte1_1_3006_bis.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3006_bis.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3006_bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte1_1_3006_bis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3006_bis.Location = New System.Drawing.Point(410, 340)
        Me.affichage_texte1_1_3006_bis.Name = "affichage_texte1_1_3006_bis"
        Me.affichage_texte1_1_3006_bis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3006_bis.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_1_3006_bis.TabIndex = 158
        Me.affichage_texte1_1_3006_bis.Text = "n"
        Me.affichage_texte1_1_3006_bis.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte1_3002
        '
        Me.affichage_texte1_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3002.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3002.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte1_3002.Name = "affichage_texte1_3002"
        Me.affichage_texte1_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3002.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3002.TabIndex = 156
        Me.affichage_texte1_3002.Tag = ""
        Me.affichage_texte1_3002.Text = "3002 Module réel"
        Me.affichage_texte1_3002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3004
        '
        Me.affichage_texte1_3004.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3004.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3004.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3004.Location = New System.Drawing.Point(10, 310)
        Me.affichage_texte1_3004.Name = "affichage_texte1_3004"
        Me.affichage_texte1_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3004.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3004.TabIndex = 155
        Me.affichage_texte1_3004.Tag = ""
        Me.affichage_texte1_3004.Text = "3004 Module apparent"
        Me.affichage_texte1_3004.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3000
        '
        Me.affichage_texte1_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3000.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3000.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte1_3000.Name = "affichage_texte1_3000"
        Me.affichage_texte1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3000.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3000.TabIndex = 154
        Me.affichage_texte1_3000.Tag = ""
        Me.affichage_texte1_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_at1_M
        '
        Me.aff_at1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_at1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_at1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_at1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_at1_M.Location = New System.Drawing.Point(450, 370)
        Me.aff_at1_M.MaxLength = 0
        Me.aff_at1_M.Name = "aff_at1_M"
        Me.aff_at1_M.ReadOnly = True
        Me.aff_at1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_at1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_at1_M.TabIndex = 104
        '
        'aff_an1_M
        '
        Me.aff_an1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_an1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_an1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_an1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_an1_M.Location = New System.Drawing.Point(450, 340)
        Me.aff_an1_M.MaxLength = 0
        Me.aff_an1_M.Name = "aff_an1_M"
        Me.aff_an1_M.ReadOnly = True
        Me.aff_an1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_an1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_an1_M.TabIndex = 103
        '
        'aff_mt1_M
        '
        Me.aff_mt1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_mt1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mt1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mt1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_mt1_M.Location = New System.Drawing.Point(450, 310)
        Me.aff_mt1_M.MaxLength = 0
        Me.aff_mt1_M.Name = "aff_mt1_M"
        Me.aff_mt1_M.ReadOnly = True
        Me.aff_mt1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mt1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_mt1_M.TabIndex = 102
        '
        'aff_beta1_M
        '
        Me.aff_beta1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_beta1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_beta1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_beta1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_beta1_M.Location = New System.Drawing.Point(450, 400)
        Me.aff_beta1_M.MaxLength = 0
        Me.aff_beta1_M.Name = "aff_beta1_M"
        Me.aff_beta1_M.ReadOnly = True
        Me.aff_beta1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_beta1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_beta1_M.TabIndex = 105
        '
        'aff_mn1_M
        '
        Me.aff_mn1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_mn1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_mn1_M.Location = New System.Drawing.Point(450, 280)
        Me.aff_mn1_M.MaxLength = 0
        Me.aff_mn1_M.Name = "aff_mn1_M"
        Me.aff_mn1_M.ReadOnly = True
        Me.aff_mn1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn1_M.TabIndex = 101
        '
        'aff_Z1_M
        '
        Me.aff_Z1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_Z1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_Z1_M.Location = New System.Drawing.Point(450, 250)
        Me.aff_Z1_M.MaxLength = 0
        Me.aff_Z1_M.Name = "aff_Z1_M"
        Me.aff_Z1_M.ReadOnly = True
        Me.aff_Z1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1_M.TabIndex = 100
        '
        'affichage_texte1_1_3010
        '
        Me.affichage_texte1_1_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3010.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3010.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_1_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3010.Location = New System.Drawing.Point(380, 400)
        Me.affichage_texte1_1_3010.Name = "affichage_texte1_1_3010"
        Me.affichage_texte1_1_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3010.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3010.TabIndex = 140
        Me.affichage_texte1_1_3010.Text = "b"
        Me.affichage_texte1_1_3010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3006
        '
        Me.affichage_texte1_1_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3006.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3006.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_1_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3006.Location = New System.Drawing.Point(380, 340)
        Me.affichage_texte1_1_3006.Name = "affichage_texte1_1_3006"
        Me.affichage_texte1_1_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3006.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte1_1_3006.TabIndex = 138
        Me.affichage_texte1_1_3006.Text = "a"
        Me.affichage_texte1_1_3006.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_1_3004
        '
        Me.affichage_texte1_1_3004.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3004.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3004.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3004.Location = New System.Drawing.Point(380, 310)
        Me.affichage_texte1_1_3004.Name = "affichage_texte1_1_3004"
        Me.affichage_texte1_1_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3004.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3004.TabIndex = 137
        Me.affichage_texte1_1_3004.Text = "mt"
        Me.affichage_texte1_1_3004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3002
        '
        Me.affichage_texte1_1_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3002.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3002.Location = New System.Drawing.Point(380, 280)
        Me.affichage_texte1_1_3002.Name = "affichage_texte1_1_3002"
        Me.affichage_texte1_1_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3002.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3002.TabIndex = 136
        Me.affichage_texte1_1_3002.Text = "mn"
        Me.affichage_texte1_1_3002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3000
        '
        Me.affichage_texte1_1_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3000.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3000.Location = New System.Drawing.Point(380, 250)
        Me.affichage_texte1_1_3000.Name = "affichage_texte1_1_3000"
        Me.affichage_texte1_1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3000.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3000.TabIndex = 135
        Me.affichage_texte1_1_3000.Text = "Z1"
        Me.affichage_texte1_1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3006
        '
        Me.affichage_texte1_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3006.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3006.Location = New System.Drawing.Point(10, 340)
        Me.affichage_texte1_3006.Name = "affichage_texte1_3006"
        Me.affichage_texte1_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3006.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3006.TabIndex = 132
        Me.affichage_texte1_3006.Tag = ""
        Me.affichage_texte1_3006.Text = "3006 Angle de pression réel"
        Me.affichage_texte1_3006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3008
        '
        Me.affichage_texte1_3008.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3008.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3008.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3008.Location = New System.Drawing.Point(10, 370)
        Me.affichage_texte1_3008.Name = "affichage_texte1_3008"
        Me.affichage_texte1_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3008.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3008.TabIndex = 131
        Me.affichage_texte1_3008.Text = "3008 Angle de pression apparent"
        Me.affichage_texte1_3008.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3010
        '
        Me.affichage_texte1_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3010.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3010.Location = New System.Drawing.Point(10, 400)
        Me.affichage_texte1_3010.Name = "affichage_texte1_3010"
        Me.affichage_texte1_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3010.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3010.TabIndex = 130
        Me.affichage_texte1_3010.Text = "3010 Angle d'hélice"
    End Sub

End Class
