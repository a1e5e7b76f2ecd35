Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    'Suite de InitializeComponent : fin de Label3_3, puis le panneau des trains (Panel1).
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label3_3.Size = New System.Drawing.Size(400, 20)
        Me.Label3_3.TabIndex = 124
        Me.Label3_3.Text = "avec glissement spécifique maxi roue < à"
        Me.Label3_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TrackBar11
        '
        Me.TrackBar11.LargeChange = 1
        Me.TrackBar11.Location = New System.Drawing.Point(10, 40)
        Me.TrackBar11.Maximum = 100
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(150, 56)
        Me.TrackBar11.TabIndex = 158
        Me.TrackBar11.Value = 50
        '
        'button14
        '
        Me.button14.BackColor = System.Drawing.Color.Transparent
        Me.button14.Cursor = System.Windows.Forms.Cursors.Default
        Me.button14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.button14.Location = New System.Drawing.Point(170, 40)
        Me.button14.Name = "button14"
        Me.button14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.button14.Size = New System.Drawing.Size(180, 30)
        Me.button14.TabIndex = 4
        Me.button14.Text = "3376 RAZ graphique"
        Me.button14.UseVisualStyleBackColor = False
        '
        'aff_rts
        '
        Me.aff_rts.DecimalPlaces = 2
        Me.aff_rts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rts.ForeColor = System.Drawing.Color.Blue
        Me.aff_rts.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_rts.Location = New System.Drawing.Point(250, 80)
        Me.aff_rts.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.aff_rts.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.aff_rts.Name = "aff_rts"
        Me.aff_rts.Size = New System.Drawing.Size(100, 23)
        Me.aff_rts.TabIndex = 5
        Me.aff_rts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_rts.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_rts.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'aff_r3_P100
        '
        Me.aff_r3_P100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r3_P100.ForeColor = System.Drawing.Color.Blue
        Me.aff_r3_P100.Location = New System.Drawing.Point(60, 170)
        Me.aff_r3_P100.Name = "aff_r3_P100"
        Me.aff_r3_P100.Size = New System.Drawing.Size(90, 23)
        Me.aff_r3_P100.TabIndex = 211
        Me.aff_r3_P100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_r3_P100.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_r3_P100.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.aff_r3_P100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        '
        'aff_r2_P100
        '
        Me.aff_r2_P100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r2_P100.ForeColor = System.Drawing.Color.Blue
        Me.aff_r2_P100.Location = New System.Drawing.Point(60, 170)
        Me.aff_r2_P100.Name = "aff_r2_P100"
        Me.aff_r2_P100.Size = New System.Drawing.Size(90, 23)
        Me.aff_r2_P100.TabIndex = 211
        Me.aff_r2_P100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_r2_P100.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_r2_P100.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.aff_r2_P100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        '
        'aff_r1_P100
        '
        Me.aff_r1_P100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r1_P100.ForeColor = System.Drawing.Color.Blue
        Me.aff_r1_P100.Location = New System.Drawing.Point(60, 170)
        Me.aff_r1_P100.Name = "aff_r1_P100"
        Me.aff_r1_P100.Size = New System.Drawing.Size(90, 23)
        Me.aff_r1_P100.TabIndex = 211
        Me.aff_r1_P100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_r1_P100.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_r1_P100.Value = New Decimal(New Integer() {40, 0, 0, 0})
        Me.aff_r1_P100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        '
        'aff_m3s
        '
        Me.aff_m3s.DecimalPlaces = 2
        Me.aff_m3s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_m3s.ForeColor = System.Drawing.Color.Blue
        Me.aff_m3s.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_m3s.Location = New System.Drawing.Point(60, 240)
        Me.aff_m3s.Name = "aff_m3s"
        Me.aff_m3s.Size = New System.Drawing.Size(90, 23)
        Me.aff_m3s.TabIndex = 210
        Me.aff_m3s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_m3s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_m3s.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'aff_m2s
        '
        Me.aff_m2s.DecimalPlaces = 2
        Me.aff_m2s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_m2s.ForeColor = System.Drawing.Color.Blue
        Me.aff_m2s.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_m2s.Location = New System.Drawing.Point(60, 240)
        Me.aff_m2s.Name = "aff_m2s"
        Me.aff_m2s.Size = New System.Drawing.Size(90, 23)
        Me.aff_m2s.TabIndex = 210
        Me.aff_m2s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_m2s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_m2s.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        '
        'aff_m1s
        '
        Me.aff_m1s.DecimalPlaces = 2
        Me.aff_m1s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_m1s.ForeColor = System.Drawing.Color.Blue
        Me.aff_m1s.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_m1s.Location = New System.Drawing.Point(60, 240)
        Me.aff_m1s.Name = "aff_m1s"
        Me.aff_m1s.Size = New System.Drawing.Size(90, 23)
        Me.aff_m1s.TabIndex = 210
        Me.aff_m1s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_m1s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_m1s.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'aff_a3s
        '
        Me.aff_a3s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a3s.ForeColor = System.Drawing.Color.Blue
        Me.aff_a3s.Location = New System.Drawing.Point(60, 270)
        Me.aff_a3s.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.aff_a3s.Name = "aff_a3s"
        Me.aff_a3s.Size = New System.Drawing.Size(90, 23)
        Me.aff_a3s.TabIndex = 209
        Me.aff_a3s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a3s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_a3s.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'aff_a2s
        '
        Me.aff_a2s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a2s.ForeColor = System.Drawing.Color.Blue
        Me.aff_a2s.Location = New System.Drawing.Point(60, 270)
        Me.aff_a2s.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.aff_a2s.Name = "aff_a2s"
        Me.aff_a2s.Size = New System.Drawing.Size(90, 23)
        Me.aff_a2s.TabIndex = 209
        Me.aff_a2s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a2s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_a2s.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'aff_a1s
        '
        Me.aff_a1s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a1s.ForeColor = System.Drawing.Color.Blue
        Me.aff_a1s.Location = New System.Drawing.Point(60, 270)
        Me.aff_a1s.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.aff_a1s.Name = "aff_a1s"
        Me.aff_a1s.Size = New System.Drawing.Size(90, 23)
        Me.aff_a1s.TabIndex = 209
        Me.aff_a1s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a1s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_a1s.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'aff_r3o
        '
        Me.aff_r3o.AcceptsReturn = True
        Me.aff_r3o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r3o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r3o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r3o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r3o.Location = New System.Drawing.Point(60, 200)
        Me.aff_r3o.MaxLength = 0
        Me.aff_r3o.Name = "aff_r3o"
        Me.aff_r3o.ReadOnly = True
        Me.aff_r3o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r3o.Size = New System.Drawing.Size(90, 23)
        Me.aff_r3o.TabIndex = 202
        Me.aff_r3o.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_a3o
        '
        Me.aff_a3o.AcceptsReturn = True
        Me.aff_a3o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_a3o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a3o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a3o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_a3o.Location = New System.Drawing.Point(60, 300)
        Me.aff_a3o.MaxLength = 0
        Me.aff_a3o.Name = "aff_a3o"
        Me.aff_a3o.ReadOnly = True
        Me.aff_a3o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a3o.Size = New System.Drawing.Size(90, 23)
        Me.aff_a3o.TabIndex = 201
        Me.aff_a3o.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_r1o
        '
        Me.aff_r1o.AcceptsReturn = True
        Me.aff_r1o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r1o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r1o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r1o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r1o.Location = New System.Drawing.Point(60, 200)
        Me.aff_r1o.MaxLength = 0
        Me.aff_r1o.Name = "aff_r1o"
        Me.aff_r1o.ReadOnly = True
        Me.aff_r1o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r1o.Size = New System.Drawing.Size(90, 23)
        Me.aff_r1o.TabIndex = 202
        Me.aff_r1o.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_r2o
        '
        Me.aff_r2o.AcceptsReturn = True
        Me.aff_r2o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r2o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r2o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r2o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r2o.Location = New System.Drawing.Point(60, 200)
        Me.aff_r2o.MaxLength = 0
        Me.aff_r2o.Name = "aff_r2o"
        Me.aff_r2o.ReadOnly = True
        Me.aff_r2o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r2o.Size = New System.Drawing.Size(90, 23)
        Me.aff_r2o.TabIndex = 202
        Me.aff_r2o.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_a2o
        '
        Me.aff_a2o.AcceptsReturn = True
        Me.aff_a2o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_a2o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a2o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a2o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_a2o.Location = New System.Drawing.Point(60, 300)
        Me.aff_a2o.MaxLength = 0
        Me.aff_a2o.Name = "aff_a2o"
        Me.aff_a2o.ReadOnly = True
        Me.aff_a2o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a2o.Size = New System.Drawing.Size(90, 23)
        Me.aff_a2o.TabIndex = 201
        Me.aff_a2o.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_a1o
        '
        Me.aff_a1o.AcceptsReturn = True
        Me.aff_a1o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_a1o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a1o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a1o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_a1o.Location = New System.Drawing.Point(60, 300)
        Me.aff_a1o.MaxLength = 0
        Me.aff_a1o.Name = "aff_a1o"
        Me.aff_a1o.ReadOnly = True
        Me.aff_a1o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a1o.Size = New System.Drawing.Size(90, 23)
        Me.aff_a1o.TabIndex = 201
        Me.aff_a1o.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_rto
        '
        Me.aff_rto.AcceptsReturn = True
        Me.aff_rto.BackColor = System.Drawing.SystemColors.Window
        Me.aff_rto.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_rto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rto.ForeColor = System.Drawing.Color.Black
        Me.aff_rto.Location = New System.Drawing.Point(250, 110)
        Me.aff_rto.MaxLength = 0
        Me.aff_rto.Name = "aff_rto"
        Me.aff_rto.ReadOnly = True
        Me.aff_rto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rto.Size = New System.Drawing.Size(100, 23)
        Me.aff_rto.TabIndex = 6
        Me.aff_rto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'affichage_texte_1_1092
        '
        Me.affichage_texte_1_1092.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1092.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1092.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_1092.Location = New System.Drawing.Point(0, 25)
        Me.affichage_texte_1_1092.Name = "affichage_texte_1_1092"
        Me.affichage_texte_1_1092.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1092.Size = New System.Drawing.Size(240, 20)
        Me.affichage_texte_1_1092.TabIndex = 7
        Me.affichage_texte_1_1092.Text = "1092 Nb d'étages du train d'engrenages"
        Me.affichage_texte_1_1092.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3
        '
        Me.affichage_texte_1_3.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_1_3.Location = New System.Drawing.Point(10, 120)
        Me.affichage_texte_1_3.Name = "affichage_texte_1_3"
        Me.affichage_texte_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_1_3.TabIndex = 181
        Me.affichage_texte_1_3.Text = "1216 pignon"
        Me.affichage_texte_1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_2_3
        '
        Me.affichage_texte_2_3.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_3.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2_3.Location = New System.Drawing.Point(110, 120)
        Me.affichage_texte_2_3.Name = "affichage_texte_2_3"
        Me.affichage_texte_2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_3.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_2_3.TabIndex = 182
        Me.affichage_texte_2_3.Text = "1221 roue"
        Me.affichage_texte_2_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_1_3360
        '
        Me.affichage_texte_1_3360.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3360.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3360.Location = New System.Drawing.Point(0, 420)
        Me.affichage_texte_1_3360.Name = "affichage_texte_1_3360"
        Me.affichage_texte_1_3360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3360.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_3360.TabIndex = 178
        Me.affichage_texte_1_3360.Text = "3360 répartition du rapport total (%)"
        Me.affichage_texte_1_3360.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3026
        '
        Me.affichage_texte_1_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3026.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3026.Location = New System.Drawing.Point(0, 740)
        Me.affichage_texte_1_3026.Name = "affichage_texte_1_3026"
        Me.affichage_texte_1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3026.Size = New System.Drawing.Size(190, 20)
        Me.affichage_texte_1_3026.TabIndex = 172
        Me.affichage_texte_1_3026.Text = "3026 diamètre de tête"
        Me.affichage_texte_1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3034
        '
        Me.affichage_texte_1_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3034.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3034.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3034.Location = New System.Drawing.Point(0, 710)
        Me.affichage_texte_1_3034.Name = "affichage_texte_1_3034"
        Me.affichage_texte_1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3034.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_3034.TabIndex = 173
        Me.affichage_texte_1_3034.Text = "3034 Diamètre primitif"
        Me.affichage_texte_1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3000
        '
        Me.affichage_texte_1_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3000.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3000.Location = New System.Drawing.Point(0, 390)
        Me.affichage_texte_1_3000.Name = "affichage_texte_1_3000"
        Me.affichage_texte_1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3000.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_3000.TabIndex = 179
        Me.affichage_texte_1_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte_1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_2_2
        '
        Me.affichage_texte_2_2.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_2.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2_2.Location = New System.Drawing.Point(110, 120)
        Me.affichage_texte_2_2.Name = "affichage_texte_2_2"
        Me.affichage_texte_2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_2.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_2_2.TabIndex = 182
        Me.affichage_texte_2_2.Text = "1221 roue"
        Me.affichage_texte_2_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_1_2
        '
        Me.affichage_texte_1_2.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_2.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_1_2.Location = New System.Drawing.Point(10, 120)
        Me.affichage_texte_1_2.Name = "affichage_texte_1_2"
        Me.affichage_texte_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_2.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_1_2.TabIndex = 181
        Me.affichage_texte_1_2.Text = "1216 pignon"
        Me.affichage_texte_1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_2_1
        '
        Me.affichage_texte_2_1.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_1.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2_1.Location = New System.Drawing.Point(110, 120)
        Me.affichage_texte_2_1.Name = "affichage_texte_2_1"
        Me.affichage_texte_2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_1.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_2_1.TabIndex = 182
        Me.affichage_texte_2_1.Text = "1221 roue"
        Me.affichage_texte_2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_1_1
        '
        Me.affichage_texte_1_1.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_1_1.Location = New System.Drawing.Point(10, 120)
        Me.affichage_texte_1_1.Name = "affichage_texte_1_1"
        Me.affichage_texte_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_1_1.TabIndex = 181
        Me.affichage_texte_1_1.Text = "1216 pignon"
        Me.affichage_texte_1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_1_3362
        '
        Me.affichage_texte_1_3362.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3362.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3362.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3362.Location = New System.Drawing.Point(0, 520)
        Me.affichage_texte_1_3362.Name = "affichage_texte_1_3362"
        Me.affichage_texte_1_3362.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3362.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_3362.TabIndex = 175
        Me.affichage_texte_1_3362.Text = "3362 Entraxe souhaité"
        Me.affichage_texte_1_3362.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3004
        '
        Me.affichage_texte_1_3004.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3004.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3004.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3004.Location = New System.Drawing.Point(0, 490)
        Me.affichage_texte_1_3004.Name = "affichage_texte_1_3004"
        Me.affichage_texte_1_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3004.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_3004.TabIndex = 176
        Me.affichage_texte_1_3004.Text = "3004 Module"
        Me.affichage_texte_1_3004.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3366
        '
        Me.affichage_texte_1_3366.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3366.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3366.Location = New System.Drawing.Point(0, 80)
        Me.affichage_texte_1_3366.Name = "affichage_texte_1_3366"
        Me.affichage_texte_1_3366.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3366.Size = New System.Drawing.Size(240, 20)
        Me.affichage_texte_1_3366.TabIndex = 8
        Me.affichage_texte_1_3366.Text = "3366 rapport total souhaité"
        Me.affichage_texte_1_3366.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.White
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture1.Controls.Add(Me.Label3_5)
        Me.Picture1.Controls.Add(Me.TrackBar11)
        Me.Picture1.Controls.Add(Me.button14)
        Me.Picture1.Controls.Add(Me.RadioButton3)
        Me.Picture1.Controls.Add(Me.RadioButton4)
        Me.Picture1.Controls.Add(Me.HScrollBar1)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.Color.Black
        Me.Picture1.Location = New System.Drawing.Point(0, 250)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(1300, 600)
        Me.Picture1.TabIndex = 1
        Me.Picture1.Visible = False
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(0, 577)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(1298, 21)
        Me.HScrollBar1.TabIndex = 161
        Me.HScrollBar1.Value = 30
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(370, 70)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton4.Size = New System.Drawing.Size(450, 20)
        Me.RadioButton4.TabIndex = 163
        Me.RadioButton4.Text = "3382 cercles primitifs et cercles de tête"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(370, 45)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton3.Size = New System.Drawing.Size(450, 20)
        Me.RadioButton3.TabIndex = 162
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3380 cercles primitifs"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'Label3_5
        '
        Me.Label3_5.BackColor = System.Drawing.Color.Transparent
        Me.Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_5.Location = New System.Drawing.Point(10, 20)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_5.Size = New System.Drawing.Size(150, 20)
        Me.Label3_5.TabIndex = 160
        Me.Label3_5.Text = "Zoom"
        Me.Label3_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_C2_2
        '
        Me.aff_C2_2.AcceptsReturn = True
        Me.aff_C2_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_2.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_2.Location = New System.Drawing.Point(110, 370)
        Me.aff_C2_2.MaxLength = 0
        Me.aff_C2_2.Name = "aff_C2_2"
        Me.aff_C2_2.ReadOnly = True
        Me.aff_C2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_C2_2.TabIndex = 208
        Me.aff_C2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_C2_3
        '
        Me.aff_C2_3.AcceptsReturn = True
        Me.aff_C2_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_3.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_3.Location = New System.Drawing.Point(110, 370)
        Me.aff_C2_3.MaxLength = 0
        Me.aff_C2_3.Name = "aff_C2_3"
        Me.aff_C2_3.ReadOnly = True
        Me.aff_C2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_C2_3.TabIndex = 208
        Me.aff_C2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_C2_1
        '
        Me.aff_C2_1.AcceptsReturn = True
        Me.aff_C2_1.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_1.Location = New System.Drawing.Point(110, 370)
        Me.aff_C2_1.MaxLength = 0
        Me.aff_C2_1.Name = "aff_C2_1"
        Me.aff_C2_1.ReadOnly = True
        Me.aff_C2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_1.Size = New System.Drawing.Size(90, 23)
        Me.aff_C2_1.TabIndex = 208
        Me.aff_C2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_C1_1
        '
        Me.aff_C1_1.AcceptsReturn = True
        Me.aff_C1_1.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_1.Location = New System.Drawing.Point(10, 370)
        Me.aff_C1_1.MaxLength = 0
        Me.aff_C1_1.Name = "aff_C1_1"
        Me.aff_C1_1.ReadOnly = True
        Me.aff_C1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_1.Size = New System.Drawing.Size(90, 23)
        Me.aff_C1_1.TabIndex = 217
        Me.aff_C1_1.Text = "1000"
        Me.aff_C1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.choix_valeurs)
        Me.Panel1.Controls.Add(Me.Picture1)
        Me.Panel1.Controls.Add(Me.GroupBox_train_global)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.GroupBox_etage1)
        Me.Panel1.Controls.Add(Me.GroupBox_etage2)
        Me.Panel1.Controls.Add(Me.GroupBox_etage3)
        Me.Panel1.Controls.Add(Me.GroupBox_etage4)
        Me.Panel1.Controls.Add(Me.GroupBox_etage5)
        Me.Panel1.Controls.Add(Me.GroupBox_etage6)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_1100)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3000)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3360)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3062)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3004)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3362)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3364)
        Me.Panel1.Controls.Add(Me.affichage_texte_2_3364)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3490)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3491)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3420)
        Me.Panel1.Controls.Add(Me.affichage_texte00_3420)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3124)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3034)
        Me.Panel1.Controls.Add(Me.affichage_texte_1_3026)
        Me.Panel1.Controls.Add(Me.affichage_texte_2_3026)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1505, 950)
        Me.Panel1.TabIndex = 146
        '
        'affichage_texte_2_3364
        '
        Me.affichage_texte_2_3364.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_3364.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_3364.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_2_3364.Location = New System.Drawing.Point(180, 550)
        Me.affichage_texte_2_3364.Name = "affichage_texte_2_3364"
        Me.affichage_texte_2_3364.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_3364.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte_2_3364.TabIndex = 171
        Me.affichage_texte_2_3364.Text = "mm"
        Me.affichage_texte_2_3364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_1_1100
        '
        Me.affichage_texte_1_1100.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1100.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_1100.Location = New System.Drawing.Point(0, 275)
        Me.affichage_texte_1_1100.Name = "affichage_texte_1_1100"
        Me.affichage_texte_1_1100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1100.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_1100.TabIndex = 180
        Me.affichage_texte_1_1100.Text = "1100 type d'engrenages"
        Me.affichage_texte_1_1100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'choix_valeurs
        '
        Me.choix_valeurs.BackColor = System.Drawing.Color.Gainsboro
        Me.choix_valeurs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choix_valeurs.Controls.Add(Me.texte_rubrique)
        Me.choix_valeurs.Controls.Add(Me.Command12)
        Me.choix_valeurs.Controls.Add(Me.unite_sortie)
        Me.choix_valeurs.Controls.Add(Me.Command11)
        Me.choix_valeurs.Controls.Add(Me.aff_valeur_entree)
        Me.choix_valeurs.Controls.Add(Me.unite_entree)
        Me.choix_valeurs.Controls.Add(Me.valeur_en_entree)
        Me.choix_valeurs.Controls.Add(Me.aff_valeur_sortie)
        Me.choix_valeurs.Controls.Add(Me.valeur_en_sortie)
        Me.choix_valeurs.Location = New System.Drawing.Point(500, 200)
        Me.choix_valeurs.Name = "choix_valeurs"
        Me.choix_valeurs.Size = New System.Drawing.Size(500, 150)
        Me.choix_valeurs.TabIndex = 200
        Me.choix_valeurs.Visible = False
        '
        'texte_rubrique
        '
        Me.texte_rubrique.BackColor = System.Drawing.Color.Transparent
        Me.texte_rubrique.Cursor = System.Windows.Forms.Cursors.Default
        Me.texte_rubrique.ForeColor = System.Drawing.SystemColors.WindowText
        Me.texte_rubrique.Location = New System.Drawing.Point(80, 10)
        Me.texte_rubrique.Name = "texte_rubrique"
        Me.texte_rubrique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.texte_rubrique.Size = New System.Drawing.Size(350, 20)
        Me.texte_rubrique.TabIndex = 0
        Me.texte_rubrique.Text = "texte rubrique"
        Me.texte_rubrique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.Color.Transparent
        Me.Command12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.Location = New System.Drawing.Point(260, 105)
        Me.Command12.Name = "Command12"
        Me.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command12.Size = New System.Drawing.Size(120, 30)
        Me.Command12.TabIndex = 6
        Me.Command12.Text = "2020 Annuler"
        Me.Command12.UseVisualStyleBackColor = False
        '
        'unite_sortie
        '
        Me.unite_sortie.BackColor = System.Drawing.Color.Transparent
        Me.unite_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.unite_sortie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.unite_sortie.Location = New System.Drawing.Point(330, 70)
        Me.unite_sortie.Name = "unite_sortie"
        Me.unite_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unite_sortie.Size = New System.Drawing.Size(60, 20)
        Me.unite_sortie.TabIndex = 4
        Me.unite_sortie.Text = "unite"
        Me.unite_sortie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.Color.Transparent
        Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command11.Location = New System.Drawing.Point(110, 105)
        Me.Command11.Name = "Command11"
        Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command11.Size = New System.Drawing.Size(120, 30)
        Me.Command11.TabIndex = 5
        Me.Command11.Text = "2010 OK"
        Me.Command11.UseVisualStyleBackColor = False
        '
        'aff_valeur_entree
        '
        Me.aff_valeur_entree.AcceptsReturn = True
        Me.aff_valeur_entree.BackColor = System.Drawing.SystemColors.Window
        Me.aff_valeur_entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_valeur_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_valeur_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_valeur_entree.Location = New System.Drawing.Point(220, 40)
        Me.aff_valeur_entree.MaxLength = 0
        Me.aff_valeur_entree.Name = "aff_valeur_entree"
        Me.aff_valeur_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_valeur_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_valeur_entree.TabIndex = 1
        Me.aff_valeur_entree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'unite_entree
        '
        Me.unite_entree.BackColor = System.Drawing.Color.Transparent
        Me.unite_entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.unite_entree.ForeColor = System.Drawing.SystemColors.WindowText
        Me.unite_entree.Location = New System.Drawing.Point(330, 40)
        Me.unite_entree.Name = "unite_entree"
        Me.unite_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.unite_entree.Size = New System.Drawing.Size(60, 20)
        Me.unite_entree.TabIndex = 2
        Me.unite_entree.Text = "unite"
        Me.unite_entree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valeur_en_entree
        '
        Me.valeur_en_entree.BackColor = System.Drawing.Color.Transparent
        Me.valeur_en_entree.Checked = True
        Me.valeur_en_entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_en_entree.ForeColor = System.Drawing.Color.Red
        Me.valeur_en_entree.Location = New System.Drawing.Point(10, 40)
        Me.valeur_en_entree.Name = "valeur_en_entree"
        Me.valeur_en_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_en_entree.Size = New System.Drawing.Size(200, 20)
        Me.valeur_en_entree.TabIndex = 7
        Me.valeur_en_entree.TabStop = True
        Me.valeur_en_entree.Text = "2660 valeur en entrée"
        Me.valeur_en_entree.UseVisualStyleBackColor = False
        Me.valeur_en_entree.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_valeur_sortie
        '
        Me.aff_valeur_sortie.AcceptsReturn = True
        Me.aff_valeur_sortie.BackColor = System.Drawing.SystemColors.Window
        Me.aff_valeur_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_valeur_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_valeur_sortie.ForeColor = System.Drawing.Color.Blue
        Me.aff_valeur_sortie.Location = New System.Drawing.Point(220, 70)
        Me.aff_valeur_sortie.MaxLength = 0
        Me.aff_valeur_sortie.Name = "aff_valeur_sortie"
        Me.aff_valeur_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_valeur_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_valeur_sortie.TabIndex = 3
        Me.aff_valeur_sortie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'valeur_en_sortie
        '
        Me.valeur_en_sortie.BackColor = System.Drawing.Color.Transparent
        Me.valeur_en_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.valeur_en_sortie.ForeColor = System.Drawing.Color.Blue
        Me.valeur_en_sortie.Location = New System.Drawing.Point(10, 70)
        Me.valeur_en_sortie.Name = "valeur_en_sortie"
        Me.valeur_en_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valeur_en_sortie.Size = New System.Drawing.Size(200, 20)
        Me.valeur_en_sortie.TabIndex = 8
        Me.valeur_en_sortie.Text = "2670 valeur en sortie"
        Me.valeur_en_sortie.UseVisualStyleBackColor = False
        Me.valeur_en_sortie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Transparent
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button32.Location = New System.Drawing.Point(0, 675)
        Me.Button32.Name = "Button32"
        Me.Button32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button32.Size = New System.Drawing.Size(40, 30)
        Me.Button32.TabIndex = 181
        Me.Button32.Text = "-"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'affichage_texte_1_3124
        '
        Me.affichage_texte_1_3124.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3124.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3124.Location = New System.Drawing.Point(0, 650)
        Me.affichage_texte_1_3124.Name = "affichage_texte_1_3124"
        Me.affichage_texte_1_3124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3124.Size = New System.Drawing.Size(220, 20)
        Me.affichage_texte_1_3124.TabIndex = 170
        Me.affichage_texte_1_3124.Text = "3124 rendement"
        Me.affichage_texte_1_3124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_1_3491
        '
        Me.affichage_texte_1_3491.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3491.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3491.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3491.Location = New System.Drawing.Point(150, 590)
        Me.affichage_texte_1_3491.Name = "affichage_texte_1_3491"
        Me.affichage_texte_1_3491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3491.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte_1_3491.TabIndex = 169
        Me.affichage_texte_1_3491.Text = "tr/min"
        Me.affichage_texte_1_3491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_1_3490
        '
        Me.affichage_texte_1_3490.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3490.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3490.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3490.Location = New System.Drawing.Point(0, 590)
        Me.affichage_texte_1_3490.Name = "affichage_texte_1_3490"
        Me.affichage_texte_1_3490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3490.Size = New System.Drawing.Size(150, 20)
        Me.affichage_texte_1_3490.TabIndex = 168
        Me.affichage_texte_1_3490.Text = "3490 vitesse"
        Me.affichage_texte_1_3490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_train_global
        '
        Me.GroupBox_train_global.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox_train_global.Controls.Add(Me.PictureBox7)
        Me.GroupBox_train_global.Controls.Add(Me.Panel4)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte_1_1531)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte_1_1092)
        Me.GroupBox_train_global.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte_1_3366)
        Me.GroupBox_train_global.Controls.Add(Me.aff_rts)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte_1_3368)
        Me.GroupBox_train_global.Controls.Add(Me.aff_rto)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_1902)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_1904)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3490)
        Me.GroupBox_train_global.Controls.Add(Me.aff_vitesse_entree)
        Me.GroupBox_train_global.Controls.Add(Me.aff_vitesse_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3491)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3420)
        Me.GroupBox_train_global.Controls.Add(Me.rbt_couple_global_entree)
        Me.GroupBox_train_global.Controls.Add(Me.aff_couple_entree)
        Me.GroupBox_train_global.Controls.Add(Me.rbt_couple_global_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.aff_couple_sortie)
        Me.GroupBox_train_global.Controls.Add(Me.Label4)
        Me.GroupBox_train_global.Controls.Add(Me.affichage_texte0_3125)
        Me.GroupBox_train_global.Controls.Add(Me.aff_rendement_global)
        Me.GroupBox_train_global.Controls.Add(Me.chk_calcul_avec_rendement)
        Me.GroupBox_train_global.Controls.Add(Me.Button12)
        Me.GroupBox_train_global.Controls.Add(Me.Button13)
        Me.GroupBox_train_global.Controls.Add(Me.Button11)
        Me.GroupBox_train_global.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_train_global.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_train_global.Name = "GroupBox_train_global"
        Me.GroupBox_train_global.Size = New System.Drawing.Size(1505, 240)
        Me.GroupBox_train_global.TabIndex = 0
        Me.GroupBox_train_global.TabStop = False
        Me.GroupBox_train_global.Text = "1900 reducteur complet"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Location = New System.Drawing.Point(1290, 25)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 20
        Me.PictureBox7.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.RadioButton2)
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Location = New System.Drawing.Point(600, 45)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(300, 60)
        Me.Panel4.TabIndex = 10
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(5, 32)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(290, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "3372 définition par le rapport total"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(5, 5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(290, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "3370 définition par les nombres de dents"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'affichage_texte0_3491
        '
        Me.affichage_texte0_3491.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3491.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_3491.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3491.Location = New System.Drawing.Point(670, 140)
        Me.affichage_texte0_3491.Name = "affichage_texte0_3491"
        Me.affichage_texte0_3491.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3491.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte0_3491.TabIndex = 18
        Me.affichage_texte0_3491.Text = "tr/min"
        Me.affichage_texte0_3491.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Location = New System.Drawing.Point(920, 100)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button13.Size = New System.Drawing.Size(350, 50)
        Me.Button13.TabIndex = 182
        Me.Button13.Text = "3386 exporter vers la fenêtre principale"
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1_1531
        '
        Me.affichage_texte_1_1531.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_1531.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_1531.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_1531.Location = New System.Drawing.Point(600, 20)
        Me.affichage_texte_1_1531.Name = "affichage_texte_1_1531"
        Me.affichage_texte_1_1531.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_1531.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1_1531.TabIndex = 9
        Me.affichage_texte_1_1531.Text = "1531 mode de définition"
        Me.affichage_texte_1_1531.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Transparent
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(920, 25)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(350, 50)
        Me.Button12.TabIndex = 181
        Me.Button12.Text = "3384 importer de la fenêtre principale"
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown1.Location = New System.Drawing.Point(250, 25)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 23)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(670, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "N.mm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbt_couple_global_sortie
        '
        Me.rbt_couple_global_sortie.BackColor = System.Drawing.Color.Transparent
        Me.rbt_couple_global_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbt_couple_global_sortie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbt_couple_global_sortie.Location = New System.Drawing.Point(540, 170)
        Me.rbt_couple_global_sortie.Name = "rbt_couple_global_sortie"
        Me.rbt_couple_global_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rbt_couple_global_sortie.Size = New System.Drawing.Size(20, 20)
        Me.rbt_couple_global_sortie.TabIndex = 13
        Me.rbt_couple_global_sortie.Text = ""
        Me.rbt_couple_global_sortie.UseVisualStyleBackColor = False
        '
        'chk_calcul_avec_rendement
        '
        Me.chk_calcul_avec_rendement.BackColor = System.Drawing.Color.Transparent
        Me.chk_calcul_avec_rendement.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_calcul_avec_rendement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_calcul_avec_rendement.Location = New System.Drawing.Point(560, 200)
        Me.chk_calcul_avec_rendement.Name = "chk_calcul_avec_rendement"
        Me.chk_calcul_avec_rendement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_calcul_avec_rendement.Size = New System.Drawing.Size(355, 20)
        Me.chk_calcul_avec_rendement.TabIndex = 14
        Me.chk_calcul_avec_rendement.Text = "1906 calculs en tenant compte du rendement"
        Me.chk_calcul_avec_rendement.UseVisualStyleBackColor = False
        '
        'affichage_texte_1_3368
        '
        Me.affichage_texte_1_3368.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_3368.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_3368.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1_3368.Location = New System.Drawing.Point(0, 110)
        Me.affichage_texte_1_3368.Name = "affichage_texte_1_3368"
        Me.affichage_texte_1_3368.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_3368.Size = New System.Drawing.Size(240, 20)
        Me.affichage_texte_1_3368.TabIndex = 11
        Me.affichage_texte_1_3368.Text = "3368 rapport total obtenu"
        Me.affichage_texte_1_3368.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rbt_couple_global_entree
        '
        Me.rbt_couple_global_entree.BackColor = System.Drawing.Color.Transparent
        Me.rbt_couple_global_entree.Checked = True
        Me.rbt_couple_global_entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.rbt_couple_global_entree.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbt_couple_global_entree.Location = New System.Drawing.Point(410, 170)
        Me.rbt_couple_global_entree.Name = "rbt_couple_global_entree"
        Me.rbt_couple_global_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rbt_couple_global_entree.Size = New System.Drawing.Size(20, 20)
        Me.rbt_couple_global_entree.TabIndex = 12
        Me.rbt_couple_global_entree.TabStop = True
        Me.rbt_couple_global_entree.Text = ""
        Me.rbt_couple_global_entree.UseVisualStyleBackColor = False
        '
        'aff_couple_sortie
        '
        Me.aff_couple_sortie.AcceptsReturn = True
        Me.aff_couple_sortie.BackColor = System.Drawing.SystemColors.Window
        Me.aff_couple_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_couple_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_sortie.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_sortie.Location = New System.Drawing.Point(560, 170)
        Me.aff_couple_sortie.MaxLength = 0
        Me.aff_couple_sortie.Name = "aff_couple_sortie"
        Me.aff_couple_sortie.ReadOnly = True
        Me.aff_couple_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_sortie.TabIndex = 4
        Me.aff_couple_sortie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'aff_vitesse_sortie
        '
        Me.aff_vitesse_sortie.AcceptsReturn = True
        Me.aff_vitesse_sortie.BackColor = System.Drawing.SystemColors.Window
        Me.aff_vitesse_sortie.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_vitesse_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_sortie.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_sortie.Location = New System.Drawing.Point(560, 140)
        Me.aff_vitesse_sortie.MaxLength = 0
        Me.aff_vitesse_sortie.Name = "aff_vitesse_sortie"
        Me.aff_vitesse_sortie.ReadOnly = True
        Me.aff_vitesse_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_sortie.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_sortie.TabIndex = 5
        Me.aff_vitesse_sortie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'aff_couple_entree
        '
        Me.aff_couple_entree.AcceptsReturn = True
        Me.aff_couple_entree.BackColor = System.Drawing.SystemColors.Window
        Me.aff_couple_entree.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_couple_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_entree.ForeColor = System.Drawing.Color.Blue
        Me.aff_couple_entree.Location = New System.Drawing.Point(430, 170)
        Me.aff_couple_entree.MaxLength = 0
        Me.aff_couple_entree.Name = "aff_couple_entree"
        Me.aff_couple_entree.ReadOnly = True
        Me.aff_couple_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_entree.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_entree.TabIndex = 6
        Me.aff_couple_entree.Text = "1000"
        Me.aff_couple_entree.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
    End Sub
End Class
