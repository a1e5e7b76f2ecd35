Partial Friend Class frm_tolerance
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Me.affichage_texte1_3930.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3930.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte1_3930.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3930.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte1_3930.Name = "affichage_texte1_3930"
        Me.affichage_texte1_3930.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3930.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3930.TabIndex = 150
        Me.affichage_texte1_3930.Text = "3930 tolérances des diamètres de guidage pignon"
        Me.affichage_texte1_3930.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff_d_ales1_max
        '
        Me.aff_d_ales1_max.BackColor = System.Drawing.Color.White
        Me.aff_d_ales1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_ales1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales1_max.Location = New System.Drawing.Point(270, 100)
        Me.aff_d_ales1_max.Name = "aff_d_ales1_max"
        Me.aff_d_ales1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_ales1_max.TabIndex = 4
        Me.aff_d_ales1_max.Text = "0.02"
        '
        'aff_d_axe1_max
        '
        Me.aff_d_axe1_max.BackColor = System.Drawing.Color.White
        Me.aff_d_axe1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_axe1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe1_max.Location = New System.Drawing.Point(270, 40)
        Me.aff_d_axe1_max.Name = "aff_d_axe1_max"
        Me.aff_d_axe1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_axe1_max.TabIndex = 1
        Me.aff_d_axe1_max.Text = "0.02"
        '
        'aff_d_ales1
        '
        Me.aff_d_ales1.AcceptsReturn = True
        Me.aff_d_ales1.BackColor = System.Drawing.Color.White
        Me.aff_d_ales1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.aff_d_ales1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales1.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales1.Location = New System.Drawing.Point(160, 120)
        Me.aff_d_ales1.MaxLength = 0
        Me.aff_d_ales1.Name = "aff_d_ales1"
        Me.aff_d_ales1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales1.Size = New System.Drawing.Size(100, 23)
        Me.aff_d_ales1.TabIndex = 3
        Me.aff_d_ales1.Text = "6.05"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.Location = New System.Drawing.Point(10, 130)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button11.Size = New System.Drawing.Size(100, 30)
        Me.Button11.TabIndex = 148
        Me.Button11.Text = "2065 RAZ valeurs"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'aff_d_ales1_min
        '
        Me.aff_d_ales1_min.BackColor = System.Drawing.Color.White
        Me.aff_d_ales1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_ales1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales1_min.Location = New System.Drawing.Point(270, 130)
        Me.aff_d_ales1_min.Name = "aff_d_ales1_min"
        Me.aff_d_ales1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_ales1_min.TabIndex = 5
        Me.aff_d_ales1_min.Text = "-0.02"
        '
        'affichage_texte1_3994
        '
        Me.affichage_texte1_3994.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3994.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3994.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3994.Location = New System.Drawing.Point(60, 100)
        Me.affichage_texte1_3994.Name = "affichage_texte1_3994"
        Me.affichage_texte1_3994.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3994.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte1_3994.TabIndex = 34
        Me.affichage_texte1_3994.Text = "3994 diamètre alésage"
        Me.affichage_texte1_3994.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_d_axe1_min
        '
        Me.aff_d_axe1_min.BackColor = System.Drawing.Color.White
        Me.aff_d_axe1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_axe1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe1_min.Location = New System.Drawing.Point(270, 70)
        Me.aff_d_axe1_min.Name = "aff_d_axe1_min"
        Me.aff_d_axe1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_axe1_min.TabIndex = 2
        Me.aff_d_axe1_min.Text = "-0.02"
        '
        'aff_d_axe1
        '
        Me.aff_d_axe1.AcceptsReturn = True
        Me.aff_d_axe1.BackColor = System.Drawing.Color.White
        Me.aff_d_axe1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.aff_d_axe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe1.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe1.Location = New System.Drawing.Point(160, 60)
        Me.aff_d_axe1.MaxLength = 0
        Me.aff_d_axe1.Name = "aff_d_axe1"
        Me.aff_d_axe1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe1.Size = New System.Drawing.Size(100, 23)
        Me.aff_d_axe1.TabIndex = 0
        Me.aff_d_axe1.Text = "6"
        '
        'affichage_texte1_3925
        '
        Me.affichage_texte1_3925.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3925.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3925.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte1_3925.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3925.Location = New System.Drawing.Point(20, 30)
        Me.affichage_texte1_3925.Name = "affichage_texte1_3925"
        Me.affichage_texte1_3925.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3925.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3925.TabIndex = 149
        Me.affichage_texte1_3925.Text = "3925 tolérances de fabrication denture"
        Me.affichage_texte1_3925.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3020
        '
        Me.affichage_texte1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3020.Location = New System.Drawing.Point(10, 190)
        Me.affichage_texte1_3020.Name = "affichage_texte1_3020"
        Me.affichage_texte1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3020.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte1_3020.TabIndex = 72
        Me.affichage_texte1_3020.Text = "3020 cote K dent"
        Me.affichage_texte1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3972
        '
        Me.affichage_texte1_3972.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3972.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3972.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte1_3972.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte1_3972.Name = "affichage_texte1_3972"
        Me.affichage_texte1_3972.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3972.Size = New System.Drawing.Size(260, 25)
        Me.affichage_texte1_3972.TabIndex = 160
        Me.affichage_texte1_3972.Text = "F''i - ISO 1328-2  Q="
        Me.affichage_texte1_3972.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_wk1_min
        '
        Me.aff_wk1_min.BackColor = System.Drawing.Color.White
        Me.aff_wk1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wk1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wk1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_wk1_min.Location = New System.Drawing.Point(280, 210)
        Me.aff_wk1_min.Name = "aff_wk1_min"
        Me.aff_wk1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wk1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_wk1_min.TabIndex = 5
        Me.aff_wk1_min.Text = "-0.02"
        '
        'aff_qualite_Fi1
        '
        Me.aff_qualite_Fi1.BackColor = System.Drawing.Color.White
        Me.aff_qualite_Fi1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_qualite_Fi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_qualite_Fi1.ForeColor = System.Drawing.Color.Blue
        Me.aff_qualite_Fi1.Items.AddRange(New Object() {"4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.aff_qualite_Fi1.Location = New System.Drawing.Point(280, 280)
        Me.aff_qualite_Fi1.Name = "aff_qualite_Fi1"
        Me.aff_qualite_Fi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_qualite_Fi1.Size = New System.Drawing.Size(100, 25)
        Me.aff_qualite_Fi1.TabIndex = 158
        '
        'aff_wk1_max
        '
        Me.aff_wk1_max.BackColor = System.Drawing.Color.White
        Me.aff_wk1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wk1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wk1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_wk1_max.Location = New System.Drawing.Point(280, 180)
        Me.aff_wk1_max.Name = "aff_wk1_max"
        Me.aff_wk1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wk1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_wk1_max.TabIndex = 4
        Me.aff_wk1_max.Text = "0.02"
        '
        'aff_df1_min
        '
        Me.aff_df1_min.BackColor = System.Drawing.Color.White
        Me.aff_df1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_df1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_df1_min.Location = New System.Drawing.Point(280, 150)
        Me.aff_df1_min.Name = "aff_df1_min"
        Me.aff_df1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_df1_min.TabIndex = 3
        Me.aff_df1_min.Text = "-0.05"
        '
        'aff_da1_min
        '
        Me.aff_da1_min.BackColor = System.Drawing.Color.White
        Me.aff_da1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_da1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_da1_min.Location = New System.Drawing.Point(280, 90)
        Me.aff_da1_min.Name = "aff_da1_min"
        Me.aff_da1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_da1_min.TabIndex = 1
        Me.aff_da1_min.Text = "-0.05"
        '
        'aff_df1_max
        '
        Me.aff_df1_max.BackColor = System.Drawing.Color.White
        Me.aff_df1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_df1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_df1_max.Location = New System.Drawing.Point(280, 120)
        Me.aff_df1_max.Name = "aff_df1_max"
        Me.aff_df1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_df1_max.TabIndex = 2
        Me.aff_df1_max.Text = "0.05"
        '
        'aff_da1_max
        '
        Me.aff_da1_max.BackColor = System.Drawing.Color.White
        Me.aff_da1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_da1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_da1_max.Location = New System.Drawing.Point(280, 60)
        Me.aff_da1_max.Name = "aff_da1_max"
        Me.aff_da1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_da1_max.TabIndex = 0
        Me.aff_da1_max.Text = "0.05"
        '
        'aff_Fi1
        '
        Me.aff_Fi1.BackColor = System.Drawing.Color.White
        Me.aff_Fi1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Fi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fi1.ForeColor = System.Drawing.Color.Blue
        Me.aff_Fi1.Location = New System.Drawing.Point(280, 250)
        Me.aff_Fi1.Name = "aff_Fi1"
        Me.aff_Fi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fi1.Size = New System.Drawing.Size(100, 25)
        Me.aff_Fi1.TabIndex = 6
        Me.aff_Fi1.Text = "0.10"
        '
        'affichage_texte11_3982
        '
        Me.affichage_texte11_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte11_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte11_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte11_3982.Location = New System.Drawing.Point(200, 90)
        Me.affichage_texte11_3982.Name = "affichage_texte11_3982"
        Me.affichage_texte11_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte11_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte11_3982.TabIndex = 71
        Me.affichage_texte11_3982.Text = "3982 inf"
        Me.affichage_texte11_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte11_3981
        '
        Me.affichage_texte11_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte11_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte11_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte11_3981.Location = New System.Drawing.Point(200, 60)
        Me.affichage_texte11_3981.Name = "affichage_texte11_3981"
        Me.affichage_texte11_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte11_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte11_3981.TabIndex = 70
        Me.affichage_texte11_3981.Text = "3981 sup"
        Me.affichage_texte11_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte13_3982
        '
        Me.affichage_texte13_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte13_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte13_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte13_3982.Location = New System.Drawing.Point(200, 210)
        Me.affichage_texte13_3982.Name = "affichage_texte13_3982"
        Me.affichage_texte13_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte13_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte13_3982.TabIndex = 69
        Me.affichage_texte13_3982.Text = "3982 inf"
        Me.affichage_texte13_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3026
        '
        Me.affichage_texte1_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3026.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3026.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3026.Location = New System.Drawing.Point(10, 70)
        Me.affichage_texte1_3026.Name = "affichage_texte1_3026"
        Me.affichage_texte1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3026.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte1_3026.TabIndex = 38
        Me.affichage_texte1_3026.Text = "3026 diamètre de tête"
        Me.affichage_texte1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte13_3981
        '
        Me.affichage_texte13_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte13_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte13_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte13_3981.Location = New System.Drawing.Point(200, 180)
        Me.affichage_texte13_3981.Name = "affichage_texte13_3981"
        Me.affichage_texte13_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte13_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte13_3981.TabIndex = 68
        Me.affichage_texte13_3981.Text = "3981 sup"
        Me.affichage_texte13_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3990
        '
        Me.affichage_texte1_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3990.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3990.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3990.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte1_3990.Name = "affichage_texte1_3990"
        Me.affichage_texte1_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3990.Size = New System.Drawing.Size(260, 20)
        Me.affichage_texte1_3990.TabIndex = 36
        Me.affichage_texte1_3990.Text = "3990 écart composé radial  F''i"
        Me.affichage_texte1_3990.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte12_3982
        '
        Me.affichage_texte12_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte12_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte12_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte12_3982.Location = New System.Drawing.Point(200, 150)
        Me.affichage_texte12_3982.Name = "affichage_texte12_3982"
        Me.affichage_texte12_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte12_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte12_3982.TabIndex = 67
        Me.affichage_texte12_3982.Text = "3982 inf"
        Me.affichage_texte12_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3028
        '
        Me.affichage_texte1_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3028.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3028.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3028.Location = New System.Drawing.Point(10, 130)
        Me.affichage_texte1_3028.Name = "affichage_texte1_3028"
        Me.affichage_texte1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3028.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte1_3028.TabIndex = 37
        Me.affichage_texte1_3028.Text = "3028 diamètre de pied"
        Me.affichage_texte1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte12_3981
        '
        Me.affichage_texte12_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte12_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte12_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte12_3981.Location = New System.Drawing.Point(200, 120)
        Me.affichage_texte12_3981.Name = "affichage_texte12_3981"
        Me.affichage_texte12_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte12_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte12_3981.TabIndex = 66
        Me.affichage_texte12_3981.Text = "3981 sup"
        Me.affichage_texte12_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1_2
        '
        Me.GroupBox1_2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1_2.Controls.Add(Me.Panel1_2)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte2_3020)
        Me.GroupBox1_2.Controls.Add(Me.aff_Fi2)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte2_3972)
        Me.GroupBox1_2.Controls.Add(Me.aff_qualite_Fi2)
        Me.GroupBox1_2.Controls.Add(Me.aff_da2_max)
        Me.GroupBox1_2.Controls.Add(Me.aff_df2_max)
        Me.GroupBox1_2.Controls.Add(Me.aff_da2_min)
        Me.GroupBox1_2.Controls.Add(Me.aff_df2_min)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte2_3925)
        Me.GroupBox1_2.Controls.Add(Me.aff_wk2_max)
        Me.GroupBox1_2.Controls.Add(Me.aff_wk2_min)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte22_3981)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte22_3982)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte23_3981)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte23_3982)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte21_3981)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte21_3982)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte2_3026)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte2_3990)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte2_3028)
        Me.GroupBox1_2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1_2.Location = New System.Drawing.Point(430, 10)
        Me.GroupBox1_2.Margin = New System.Windows.Forms.Padding(10)
        Me.GroupBox1_2.Name = "GroupBox1_2"
        Me.GroupBox1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1_2.Size = New System.Drawing.Size(400, 500)
        Me.GroupBox1_2.TabIndex = 44
        Me.GroupBox1_2.TabStop = False
        Me.GroupBox1_2.Text = "3915 tolérances de la roue"
        '
        'Panel1_2
        '
        Me.Panel1_2.Controls.Add(Me.affichage_texte2_3930)
        Me.Panel1_2.Controls.Add(Me.affichage_texte2_3994)
        Me.Panel1_2.Controls.Add(Me.Button12)
        Me.Panel1_2.Controls.Add(Me.aff_d_ales2)
        Me.Panel1_2.Controls.Add(Me.affichage_texte2_3992)
        Me.Panel1_2.Controls.Add(Me.aff_d_ales2_max)
        Me.Panel1_2.Controls.Add(Me.aff_d_axe2)
        Me.Panel1_2.Controls.Add(Me.aff_d_axe2_max)
        Me.Panel1_2.Controls.Add(Me.aff_d_ales2_min)
        Me.Panel1_2.Controls.Add(Me.aff_d_axe2_min)
        Me.Panel1_2.Location = New System.Drawing.Point(10, 320)
        Me.Panel1_2.Name = "Panel1_2"
        Me.Panel1_2.Size = New System.Drawing.Size(380, 170)
        Me.Panel1_2.TabIndex = 162
        '
        'affichage_texte2_3930
        '
        Me.affichage_texte2_3930.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3930.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3930.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte2_3930.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3930.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte2_3930.Name = "affichage_texte2_3930"
        Me.affichage_texte2_3930.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3930.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3930.TabIndex = 54
        Me.affichage_texte2_3930.Text = "3930 tolérances des diamètres de guidage roue"
        Me.affichage_texte2_3930.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte2_3994
        '
        Me.affichage_texte2_3994.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3994.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3994.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3994.Location = New System.Drawing.Point(60, 90)
        Me.affichage_texte2_3994.Name = "affichage_texte2_3994"
        Me.affichage_texte2_3994.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3994.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte2_3994.TabIndex = 54
        Me.affichage_texte2_3994.Text = "3994 diamètre alésage"
        Me.affichage_texte2_3994.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(10, 130)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(100, 30)
        Me.Button12.TabIndex = 149
        Me.Button12.Text = "2065 RAZ valeurs"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'aff_d_ales2
        '
        Me.aff_d_ales2.AcceptsReturn = True
        Me.aff_d_ales2.BackColor = System.Drawing.Color.White
        Me.aff_d_ales2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.aff_d_ales2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales2.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales2.Location = New System.Drawing.Point(160, 110)
        Me.aff_d_ales2.MaxLength = 0
        Me.aff_d_ales2.Name = "aff_d_ales2"
        Me.aff_d_ales2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales2.Size = New System.Drawing.Size(100, 23)
        Me.aff_d_ales2.TabIndex = 3
        Me.aff_d_ales2.Text = "10.05"
        '
        'affichage_texte2_3992
        '
        Me.affichage_texte2_3992.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3992.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3992.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3992.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte2_3992.Name = "affichage_texte2_3992"
        Me.affichage_texte2_3992.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3992.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte2_3992.TabIndex = 53
        Me.affichage_texte2_3992.Text = "3992 diamètre axe"
        Me.affichage_texte2_3992.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_d_ales2_max
        '
        Me.aff_d_ales2_max.BackColor = System.Drawing.Color.White
        Me.aff_d_ales2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_ales2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales2_max.Location = New System.Drawing.Point(270, 100)
        Me.aff_d_ales2_max.Name = "aff_d_ales2_max"
        Me.aff_d_ales2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales2_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_ales2_max.TabIndex = 4
        Me.aff_d_ales2_max.Text = "0.02"
        '
        'aff_d_axe2
        '
        Me.aff_d_axe2.AcceptsReturn = True
        Me.aff_d_axe2.BackColor = System.Drawing.Color.White
        Me.aff_d_axe2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.aff_d_axe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe2.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe2.Location = New System.Drawing.Point(160, 60)
        Me.aff_d_axe2.MaxLength = 0
        Me.aff_d_axe2.Name = "aff_d_axe2"
        Me.aff_d_axe2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe2.Size = New System.Drawing.Size(100, 23)
        Me.aff_d_axe2.TabIndex = 0
        Me.aff_d_axe2.Text = "10"
        '
        'aff_d_axe2_max
        '
        Me.aff_d_axe2_max.BackColor = System.Drawing.Color.White
        Me.aff_d_axe2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_axe2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe2_max.Location = New System.Drawing.Point(270, 40)
        Me.aff_d_axe2_max.Name = "aff_d_axe2_max"
        Me.aff_d_axe2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe2_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_axe2_max.TabIndex = 1
        Me.aff_d_axe2_max.Text = "0.02"
        '
        'aff_d_ales2_min
        '
        Me.aff_d_ales2_min.BackColor = System.Drawing.Color.White
        Me.aff_d_ales2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_ales2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales2_min.Location = New System.Drawing.Point(270, 130)
        Me.aff_d_ales2_min.Name = "aff_d_ales2_min"
        Me.aff_d_ales2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales2_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_ales2_min.TabIndex = 5
        Me.aff_d_ales2_min.Text = "-0.02"
        '
        'aff_d_axe2_min
        '
        Me.aff_d_axe2_min.BackColor = System.Drawing.Color.White
        Me.aff_d_axe2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_axe2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe2_min.Location = New System.Drawing.Point(270, 70)
        Me.aff_d_axe2_min.Name = "aff_d_axe2_min"
        Me.aff_d_axe2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe2_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_axe2_min.TabIndex = 2
        Me.aff_d_axe2_min.Text = "-0.02"
        '
        'affichage_texte2_3020
        '
        Me.affichage_texte2_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3020.Location = New System.Drawing.Point(10, 190)
        Me.affichage_texte2_3020.Name = "affichage_texte2_3020"
        Me.affichage_texte2_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3020.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte2_3020.TabIndex = 73
        Me.affichage_texte2_3020.Text = "3020 cote K dent"
        Me.affichage_texte2_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_Fi2
        '
        Me.aff_Fi2.BackColor = System.Drawing.Color.White
        Me.aff_Fi2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Fi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fi2.ForeColor = System.Drawing.Color.Blue
        Me.aff_Fi2.Location = New System.Drawing.Point(280, 250)
        Me.aff_Fi2.Name = "aff_Fi2"
        Me.aff_Fi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fi2.Size = New System.Drawing.Size(100, 25)
        Me.aff_Fi2.TabIndex = 6
        Me.aff_Fi2.Text = "0.10"
        '
        'affichage_texte2_3972
        '
        Me.affichage_texte2_3972.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3972.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_3972.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte2_3972.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte2_3972.Name = "affichage_texte2_3972"
        Me.affichage_texte2_3972.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3972.Size = New System.Drawing.Size(260, 25)
        Me.affichage_texte2_3972.TabIndex = 161
        Me.affichage_texte2_3972.Text = "F''i - ISO 1328-2  Q="
        Me.affichage_texte2_3972.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_qualite_Fi2
        '
        Me.aff_qualite_Fi2.BackColor = System.Drawing.Color.White
        Me.aff_qualite_Fi2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_qualite_Fi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_qualite_Fi2.ForeColor = System.Drawing.Color.Blue
        Me.aff_qualite_Fi2.Items.AddRange(New Object() {"4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.aff_qualite_Fi2.Location = New System.Drawing.Point(280, 280)
        Me.aff_qualite_Fi2.Name = "aff_qualite_Fi2"
        Me.aff_qualite_Fi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_qualite_Fi2.Size = New System.Drawing.Size(100, 25)
        Me.aff_qualite_Fi2.TabIndex = 159
        '
        'aff_da2_max
        '
        Me.aff_da2_max.BackColor = System.Drawing.Color.White
        Me.aff_da2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_da2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_da2_max.Location = New System.Drawing.Point(280, 60)
        Me.aff_da2_max.Name = "aff_da2_max"
        Me.aff_da2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da2_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_da2_max.TabIndex = 0
        Me.aff_da2_max.Text = "0.05"
        '
        'aff_df2_max
        '
        Me.aff_df2_max.BackColor = System.Drawing.Color.White
        Me.aff_df2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_df2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_df2_max.Location = New System.Drawing.Point(280, 120)
        Me.aff_df2_max.Name = "aff_df2_max"
        Me.aff_df2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df2_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_df2_max.TabIndex = 2
        Me.aff_df2_max.Text = "0.05"
        '
        'aff_da2_min
        '
        Me.aff_da2_min.BackColor = System.Drawing.Color.White
        Me.aff_da2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_da2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_da2_min.Location = New System.Drawing.Point(280, 90)
        Me.aff_da2_min.Name = "aff_da2_min"
        Me.aff_da2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da2_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_da2_min.TabIndex = 1
        Me.aff_da2_min.Text = "-0.05"
        '
        'aff_df2_min
        '
        Me.aff_df2_min.BackColor = System.Drawing.Color.White
        Me.aff_df2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_df2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_df2_min.Location = New System.Drawing.Point(280, 150)
        Me.aff_df2_min.Name = "aff_df2_min"
        Me.aff_df2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df2_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_df2_min.TabIndex = 3
        Me.aff_df2_min.Text = "-0.05"
        '
        'affichage_texte2_3925
        '
        Me.affichage_texte2_3925.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3925.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3925.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte2_3925.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3925.Location = New System.Drawing.Point(20, 30)
        Me.affichage_texte2_3925.Name = "affichage_texte2_3925"
        Me.affichage_texte2_3925.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3925.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte2_3925.TabIndex = 53
        Me.affichage_texte2_3925.Text = "3925 tolérances de fabrication denture"
        Me.affichage_texte2_3925.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff_wk2_max
        '
        Me.aff_wk2_max.BackColor = System.Drawing.Color.White
        Me.aff_wk2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wk2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wk2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_wk2_max.Location = New System.Drawing.Point(280, 180)
        Me.aff_wk2_max.Name = "aff_wk2_max"
        Me.aff_wk2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wk2_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_wk2_max.TabIndex = 4
        Me.aff_wk2_max.Text = "0.02"
        '
        'aff_wk2_min
        '
        Me.aff_wk2_min.BackColor = System.Drawing.Color.White
        Me.aff_wk2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wk2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wk2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_wk2_min.Location = New System.Drawing.Point(280, 210)
        Me.aff_wk2_min.Name = "aff_wk2_min"
        Me.aff_wk2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wk2_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_wk2_min.TabIndex = 5
        Me.aff_wk2_min.Text = "-0.02"
        '
        'affichage_texte22_3981
        '
        Me.affichage_texte22_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte22_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte22_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte22_3981.Location = New System.Drawing.Point(200, 120)
        Me.affichage_texte22_3981.Name = "affichage_texte22_3981"
        Me.affichage_texte22_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte22_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte22_3981.TabIndex = 64
        Me.affichage_texte22_3981.Text = "3981 sup"
        Me.affichage_texte22_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte22_3982
        '
        Me.affichage_texte22_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte22_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte22_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte22_3982.Location = New System.Drawing.Point(200, 150)
        Me.affichage_texte22_3982.Name = "affichage_texte22_3982"
        Me.affichage_texte22_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte22_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte22_3982.TabIndex = 63
        Me.affichage_texte22_3982.Text = "3982 inf"
        Me.affichage_texte22_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte23_3981
        '
        Me.affichage_texte23_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte23_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte23_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte23_3981.Location = New System.Drawing.Point(200, 180)
        Me.affichage_texte23_3981.Name = "affichage_texte23_3981"
        Me.affichage_texte23_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte23_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte23_3981.TabIndex = 62
        Me.affichage_texte23_3981.Text = "3981 sup"
        Me.affichage_texte23_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte23_3982
        '
        Me.affichage_texte23_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte23_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte23_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte23_3982.Location = New System.Drawing.Point(200, 210)
        Me.affichage_texte23_3982.Name = "affichage_texte23_3982"
        Me.affichage_texte23_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte23_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte23_3982.TabIndex = 61
        Me.affichage_texte23_3982.Text = "3982 inf"
        Me.affichage_texte23_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte21_3981
        '
        Me.affichage_texte21_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte21_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte21_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte21_3981.Location = New System.Drawing.Point(200, 60)
        Me.affichage_texte21_3981.Name = "affichage_texte21_3981"
        Me.affichage_texte21_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte21_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte21_3981.TabIndex = 60
        Me.affichage_texte21_3981.Text = "3981 sup"
        Me.affichage_texte21_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte21_3982
        '
        Me.affichage_texte21_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte21_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte21_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte21_3982.Location = New System.Drawing.Point(200, 90)
        Me.affichage_texte21_3982.Name = "affichage_texte21_3982"
        Me.affichage_texte21_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte21_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte21_3982.TabIndex = 59
        Me.affichage_texte21_3982.Text = "3982 inf"
        Me.affichage_texte21_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3026
        '
        Me.affichage_texte2_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3026.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3026.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3026.Location = New System.Drawing.Point(10, 70)
        Me.affichage_texte2_3026.Name = "affichage_texte2_3026"
        Me.affichage_texte2_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3026.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte2_3026.TabIndex = 48
        Me.affichage_texte2_3026.Text = "3026 diamètre de tête"
        Me.affichage_texte2_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3990
        '
        Me.affichage_texte2_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3990.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3990.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3990.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte2_3990.Name = "affichage_texte2_3990"
        Me.affichage_texte2_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3990.Size = New System.Drawing.Size(260, 20)
        Me.affichage_texte2_3990.TabIndex = 51
        Me.affichage_texte2_3990.Text = "3990 écart composé radial  F''i"
        Me.affichage_texte2_3990.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3028
        '
        Me.affichage_texte2_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3028.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3028.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte2_3028.Location = New System.Drawing.Point(10, 130)
        Me.affichage_texte2_3028.Name = "affichage_texte2_3028"
        Me.affichage_texte2_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3028.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte2_3028.TabIndex = 50
        Me.affichage_texte2_3028.Text = "3028 diamètre de pied"
        Me.affichage_texte2_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Panel2_1)
        Me.TabPage2.Controls.Add(Me.Panel2_2)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1292, 627)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "2810 variations environnement"
        '
        'Panel2_1
        '
        Me.Panel2_1.Controls.Add(Me.RadioButton2_2)
        Me.Panel2_1.Controls.Add(Me.RadioButton2_1)
        Me.Panel2_1.Controls.Add(Me.GroupBox2_1)
        Me.Panel2_1.Location = New System.Drawing.Point(10, 10)
        Me.Panel2_1.Name = "Panel2_1"
        Me.Panel2_1.Size = New System.Drawing.Size(600, 520)
        Me.Panel2_1.TabIndex = 254
        '
        'RadioButton2_2
        '
        Me.RadioButton2_2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_2.Checked = True
        Me.RadioButton2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2_2.Location = New System.Drawing.Point(70, 250)
        Me.RadioButton2_2.Name = "RadioButton2_2"
        Me.RadioButton2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2_2.Size = New System.Drawing.Size(450, 25)
        Me.RadioButton2_2.TabIndex = 251
        Me.RadioButton2_2.TabStop = True
        Me.RadioButton2_2.Text = "3975 engrenages métal"
        Me.RadioButton2_2.UseVisualStyleBackColor = False
        '
        'RadioButton2_1
        '
        Me.RadioButton2_1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2_1.Location = New System.Drawing.Point(70, 220)
        Me.RadioButton2_1.Name = "RadioButton2_1"
        Me.RadioButton2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2_1.Size = New System.Drawing.Size(450, 25)
        Me.RadioButton2_1.TabIndex = 252
        Me.RadioButton2_1.TabStop = True
        Me.RadioButton2_1.Text = "3970 engrenages  plastiques"
        Me.RadioButton2_1.UseVisualStyleBackColor = False
        '
        'GroupBox2_1
        '
        Me.GroupBox2_1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2_1.Controls.Add(Me.aff_temp_min)
        Me.GroupBox2_1.Controls.Add(Me.affichage_texte1_3720)
        Me.GroupBox2_1.Controls.Add(Me.affichage_texte_3720)
        Me.GroupBox2_1.Controls.Add(Me.affichage_texte_3710)
        Me.GroupBox2_1.Controls.Add(Me.affichage_texte1_3710)
        Me.GroupBox2_1.Controls.Add(Me.aff_temp_max)
        Me.GroupBox2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2_1.Location = New System.Drawing.Point(20, 30)
        Me.GroupBox2_1.Name = "GroupBox2_1"
        Me.GroupBox2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2_1.Size = New System.Drawing.Size(560, 160)
        Me.GroupBox2_1.TabIndex = 222
        Me.GroupBox2_1.TabStop = False
        Me.GroupBox2_1.Text = "3700 Limites de température"
        '
        'aff_temp_min
        '
        Me.aff_temp_min.AcceptsReturn = True
        Me.aff_temp_min.BackColor = System.Drawing.Color.White
        Me.aff_temp_min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_temp_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_temp_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_temp_min.Location = New System.Drawing.Point(430, 40)
        Me.aff_temp_min.MaxLength = 0
        Me.aff_temp_min.Name = "aff_temp_min"
        Me.aff_temp_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_temp_min.Size = New System.Drawing.Size(100, 23)
        Me.aff_temp_min.TabIndex = 0
        Me.aff_temp_min.Text = "-40"
        '
        'affichage_texte1_3720
        '
        Me.affichage_texte1_3720.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3720.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3720.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3720.Location = New System.Drawing.Point(380, 70)
        Me.affichage_texte1_3720.Name = "affichage_texte1_3720"
        Me.affichage_texte1_3720.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3720.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte1_3720.TabIndex = 210
        Me.affichage_texte1_3720.Text = "°C"
        Me.affichage_texte1_3720.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3720
        '
        Me.affichage_texte_3720.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3720.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3720.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3720.Location = New System.Drawing.Point(30, 70)
        Me.affichage_texte_3720.Name = "affichage_texte_3720"
        Me.affichage_texte_3720.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3720.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3720.TabIndex = 214
        Me.affichage_texte_3720.Text = "3720 Température maxi de fonctionnement"
        Me.affichage_texte_3720.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3710
        '
        Me.affichage_texte_3710.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3710.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3710.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3710.Location = New System.Drawing.Point(30, 40)
        Me.affichage_texte_3710.Name = "affichage_texte_3710"
        Me.affichage_texte_3710.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3710.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3710.TabIndex = 215
        Me.affichage_texte_3710.Text = "3710 Température mini de fonctionnement"
        Me.affichage_texte_3710.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3710
        '
        Me.affichage_texte1_3710.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3710.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3710.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3710.Location = New System.Drawing.Point(380, 40)
        Me.affichage_texte1_3710.Name = "affichage_texte1_3710"
        Me.affichage_texte1_3710.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3710.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte1_3710.TabIndex = 216
        Me.affichage_texte1_3710.Text = "°C"
        Me.affichage_texte1_3710.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_temp_max
        '
        Me.aff_temp_max.AcceptsReturn = True
        Me.aff_temp_max.BackColor = System.Drawing.Color.White
        Me.aff_temp_max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_temp_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_temp_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_temp_max.Location = New System.Drawing.Point(430, 70)
        Me.aff_temp_max.MaxLength = 0
        Me.aff_temp_max.Name = "aff_temp_max"
        Me.aff_temp_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_temp_max.Size = New System.Drawing.Size(100, 23)
        Me.aff_temp_max.TabIndex = 1
        Me.aff_temp_max.Text = "80"
        '
        'Panel2_2
        '
        Me.Panel2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2_2.Controls.Add(Me.GroupBox2_2)
        Me.Panel2_2.Controls.Add(Me.GroupBox2_3)
        Me.Panel2_2.Location = New System.Drawing.Point(693, 10)
        Me.Panel2_2.Name = "Panel2_2"
        Me.Panel2_2.Size = New System.Drawing.Size(600, 520)
        Me.Panel2_2.TabIndex = 253
        '
        'GroupBox2_2
        '
        Me.GroupBox2_2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte3_1_3755)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte3_3755)
        Me.GroupBox2_2.Controls.Add(Me.aff_dilatation_3)
        Me.GroupBox2_2.Controls.Add(Me.aff_dilatation_1)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte1_1_3755)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte2_1_3755)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte0_1_3755)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte2_3755)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte0_3755)
        Me.GroupBox2_2.Controls.Add(Me.affichage_texte1_3755)
        Me.GroupBox2_2.Controls.Add(Me.aff_dilatation_0)
        Me.GroupBox2_2.Controls.Add(Me.aff_dilatation_2)
        Me.GroupBox2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2_2.Location = New System.Drawing.Point(20, 30)
        Me.GroupBox2_2.Name = "GroupBox2_2"
        Me.GroupBox2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2_2.Size = New System.Drawing.Size(560, 160)
        Me.GroupBox2_2.TabIndex = 223
        Me.GroupBox2_2.TabStop = False
        Me.GroupBox2_2.Text = "3755 Coefficients de dilatation"
        '
        'affichage_texte3_1_3755
        '
        Me.affichage_texte3_1_3755.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3755.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3755.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3755.Location = New System.Drawing.Point(310, 130)
        Me.affichage_texte3_1_3755.Name = "affichage_texte3_1_3755"
        Me.affichage_texte3_1_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3755.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte3_1_3755.TabIndex = 224
        Me.affichage_texte3_1_3755.Text = "mm/mm/°C"
        Me.affichage_texte3_1_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3755
        '
        Me.affichage_texte3_3755.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3755.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3755.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3755.Location = New System.Drawing.Point(10, 130)
        Me.affichage_texte3_3755.Name = "affichage_texte3_3755"
        Me.affichage_texte3_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3755.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte3_3755.TabIndex = 225
        Me.affichage_texte3_3755.Text = "3755 Coefficient dilatation matière couronne"
        Me.affichage_texte3_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_dilatation_3
        '
        Me.aff_dilatation_3.AcceptsReturn = True
        Me.aff_dilatation_3.BackColor = System.Drawing.Color.White
        Me.aff_dilatation_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dilatation_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dilatation_3.ForeColor = System.Drawing.Color.Blue
        Me.aff_dilatation_3.Location = New System.Drawing.Point(420, 130)
        Me.aff_dilatation_3.MaxLength = 0
        Me.aff_dilatation_3.Name = "aff_dilatation_3"
        Me.aff_dilatation_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dilatation_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_dilatation_3.TabIndex = 223
        Me.aff_dilatation_3.Text = "0.00010"
        '
        'aff_dilatation_1
        '
        Me.aff_dilatation_1.AcceptsReturn = True
        Me.aff_dilatation_1.BackColor = System.Drawing.Color.White
        Me.aff_dilatation_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dilatation_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dilatation_1.ForeColor = System.Drawing.Color.Blue
        Me.aff_dilatation_1.Location = New System.Drawing.Point(420, 70)
        Me.aff_dilatation_1.MaxLength = 0
        Me.aff_dilatation_1.Name = "aff_dilatation_1"
    End Sub

End Class
