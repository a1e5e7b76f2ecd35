Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_aide_definition))
        
        Me.ToolStripMenuItem405.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem405.Name = "ToolStripMenuItem405"
        Me.ToolStripMenuItem405.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem405.Text = "Engrenages gauches"
        Me.ToolStripMenuItem406.Enabled = False
        Me.ToolStripMenuItem406.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem406.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem406.Name = "ToolStripMenuItem406"
        Me.ToolStripMenuItem406.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem406.Text = "Engrenages pignon - crémaillère"
        Me.Panel_4.Controls.Add(Me.aff_d_prim1_4)
        Me.Panel_4.Controls.Add(Me.aff_d_tete1_4)
        Me.Panel_4.Controls.Add(Me.aff_d_prim2_4)
        Me.Panel_4.Controls.Add(Me.aff_d_tete2_4)
        Me.Panel_4.Location = New System.Drawing.Point(5, 455)
        Me.Panel_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_4.Name = "Panel_4"
        Me.Panel_4.Size = New System.Drawing.Size(200, 60)
        Me.Panel_4.TabIndex = 268
        Me.aff_d_prim1_4.AcceptsReturn = True
        Me.aff_d_prim1_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim1_4.Location = New System.Drawing.Point(5, 5)
        Me.aff_d_prim1_4.MaxLength = 0
        Me.aff_d_prim1_4.Name = "aff_d_prim1_4"
        Me.aff_d_prim1_4.ReadOnly = True
        Me.aff_d_prim1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim1_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim1_4.TabIndex = 213
        Me.aff_d_prim1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_tete1_4.AcceptsReturn = True
        Me.aff_d_tete1_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete1_4.Location = New System.Drawing.Point(5, 35)
        Me.aff_d_tete1_4.MaxLength = 0
        Me.aff_d_tete1_4.Name = "aff_d_tete1_4"
        Me.aff_d_tete1_4.ReadOnly = True
        Me.aff_d_tete1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete1_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete1_4.TabIndex = 214
        Me.aff_d_tete1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_prim2_4.AcceptsReturn = True
        Me.aff_d_prim2_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim2_4.Location = New System.Drawing.Point(105, 5)
        Me.aff_d_prim2_4.MaxLength = 0
        Me.aff_d_prim2_4.Name = "aff_d_prim2_4"
        Me.aff_d_prim2_4.ReadOnly = True
        Me.aff_d_prim2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim2_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim2_4.TabIndex = 215
        Me.aff_d_prim2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_tete2_4.AcceptsReturn = True
        Me.aff_d_tete2_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete2_4.Location = New System.Drawing.Point(105, 35)
        Me.aff_d_tete2_4.MaxLength = 0
        Me.aff_d_tete2_4.Name = "aff_d_tete2_4"
        Me.aff_d_tete2_4.ReadOnly = True
        Me.aff_d_tete2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete2_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete2_4.TabIndex = 216
        Me.aff_d_tete2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_rendement_4.BackColor = System.Drawing.Color.White
        Me.aff_rendement_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_4.ForeColor = System.Drawing.Color.Blue
        Me.aff_rendement_4.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1"})
        Me.aff_rendement_4.Location = New System.Drawing.Point(60, 400)
        Me.aff_rendement_4.Name = "aff_rendement_4"
        Me.aff_rendement_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_4.Size = New System.Drawing.Size(90, 25)
        Me.aff_rendement_4.TabIndex = 265
        Me.aff_rendement_4.Text = "1"
        Me.aff_w2_4.AcceptsReturn = True
        Me.aff_w2_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w2_4.ForeColor = System.Drawing.Color.Black
        Me.aff_w2_4.Location = New System.Drawing.Point(110, 340)
        Me.aff_w2_4.MaxLength = 0
        Me.aff_w2_4.Name = "aff_w2_4"
        Me.aff_w2_4.ReadOnly = True
        Me.aff_w2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w2_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_w2_4.TabIndex = 220
        Me.aff_w2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_w1_4.AcceptsReturn = True
        Me.aff_w1_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w1_4.ForeColor = System.Drawing.Color.Black
        Me.aff_w1_4.Location = New System.Drawing.Point(10, 340)
        Me.aff_w1_4.MaxLength = 0
        Me.aff_w1_4.Name = "aff_w1_4"
        Me.aff_w1_4.ReadOnly = True
        Me.aff_w1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w1_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_w1_4.TabIndex = 219
        Me.aff_w1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_C1_4.AcceptsReturn = True
        Me.aff_C1_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_4.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_4.Location = New System.Drawing.Point(10, 370)
        Me.aff_C1_4.MaxLength = 0
        Me.aff_C1_4.Name = "aff_C1_4"
        Me.aff_C1_4.ReadOnly = True
        Me.aff_C1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_C1_4.TabIndex = 217
        Me.aff_C1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_r4_P100_2.AcceptsReturn = True
        Me.aff_r4_P100_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r4_P100_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r4_P100_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r4_P100_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r4_P100_2.Location = New System.Drawing.Point(110, 211)
        Me.aff_r4_P100_2.MaxLength = 0
        Me.aff_r4_P100_2.Name = "aff_r4_P100_2"
        Me.aff_r4_P100_2.ReadOnly = True
        Me.aff_r4_P100_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r4_P100_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_r4_P100_2.TabIndex = 212
        Me.aff_r4_P100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_r4o.AcceptsReturn = True
        Me.aff_r4o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r4o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r4o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r4o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r4o.Location = New System.Drawing.Point(60, 200)
        Me.aff_r4o.MaxLength = 0
        Me.aff_r4o.Name = "aff_r4o"
        Me.aff_r4o.ReadOnly = True
        Me.aff_r4o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r4o.Size = New System.Drawing.Size(90, 23)
        Me.aff_r4o.TabIndex = 202
        Me.aff_r4o.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_a4o.AcceptsReturn = True
        Me.aff_a4o.BackColor = System.Drawing.SystemColors.Window
        Me.aff_a4o.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a4o.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a4o.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_a4o.Location = New System.Drawing.Point(60, 300)
        Me.aff_a4o.MaxLength = 0
        Me.aff_a4o.Name = "aff_a4o"
        Me.aff_a4o.ReadOnly = True
        Me.aff_a4o.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a4o.Size = New System.Drawing.Size(90, 23)
        Me.aff_a4o.TabIndex = 201
        Me.aff_a4o.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a4s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a4s.ForeColor = System.Drawing.Color.Blue
        Me.aff_a4s.Location = New System.Drawing.Point(60, 270)
        Me.aff_a4s.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.aff_a4s.Name = "aff_a4s"
        Me.aff_a4s.Size = New System.Drawing.Size(90, 23)
        Me.aff_a4s.TabIndex = 209
        Me.aff_a4s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_a4s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_a4s.Value = New Decimal(New Integer() {35, 0, 0, 0})
        Me.aff_m4s.DecimalPlaces = 2
        Me.aff_m4s.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_m4s.ForeColor = System.Drawing.Color.Blue
        Me.aff_m4s.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.aff_m4s.Location = New System.Drawing.Point(60, 240)
        Me.aff_m4s.Name = "aff_m4s"
        Me.aff_m4s.Size = New System.Drawing.Size(90, 23)
        Me.aff_m4s.TabIndex = 210
        Me.aff_m4s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_m4s.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_m4s.Value = New Decimal(New Integer() {11, 0, 0, 65536})
        Me.aff_C2_4.AcceptsReturn = True
        Me.aff_C2_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_4.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_4.Location = New System.Drawing.Point(110, 370)
        Me.aff_C2_4.MaxLength = 0
        Me.aff_C2_4.Name = "aff_C2_4"
        Me.aff_C2_4.ReadOnly = True
        Me.aff_C2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_C2_4.TabIndex = 208
        Me.aff_C2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_r4_P100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r4_P100.ForeColor = System.Drawing.Color.Blue
        Me.aff_r4_P100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.aff_r4_P100.Location = New System.Drawing.Point(60, 170)
        Me.aff_r4_P100.Name = "aff_r4_P100"
        Me.aff_r4_P100.Size = New System.Drawing.Size(90, 23)
        Me.aff_r4_P100.TabIndex = 211
        Me.aff_r4_P100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_r4_P100.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.aff_r4_P100.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.affichage_texte_2_4.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_4.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2_4.Location = New System.Drawing.Point(110, 120)
        Me.affichage_texte_2_4.Name = "affichage_texte_2_4"
        Me.affichage_texte_2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_4.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_2_4.TabIndex = 182
        Me.affichage_texte_2_4.Text = "1221 roue"
        Me.affichage_texte_2_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.affichage_texte_1_4.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1_4.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_1_4.Location = New System.Drawing.Point(10, 120)
        Me.affichage_texte_1_4.Name = "affichage_texte_1_4"
        Me.affichage_texte_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1_4.Size = New System.Drawing.Size(90, 20)
        Me.affichage_texte_1_4.TabIndex = 181
        Me.affichage_texte_1_4.Text = "1216 pignon"
        Me.affichage_texte_1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.aff_Z1_4.AcceptsReturn = True
        Me.aff_Z1_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z1_4.Location = New System.Drawing.Point(10, 140)
        Me.aff_Z1_4.MaxLength = 0
        Me.aff_Z1_4.Name = "aff_Z1_4"
        Me.aff_Z1_4.ReadOnly = True
        Me.aff_Z1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z1_4.TabIndex = 199
        Me.aff_Z1_4.Text = "14"
        Me.aff_Z1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_Z2_4.AcceptsReturn = True
        Me.aff_Z2_4.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z2_4.Location = New System.Drawing.Point(110, 140)
        Me.aff_Z2_4.MaxLength = 0
        Me.aff_Z2_4.Name = "aff_Z2_4"
        Me.aff_Z2_4.ReadOnly = True
        Me.aff_Z2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_4.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z2_4.TabIndex = 200
        Me.aff_Z2_4.Text = "74"
        Me.aff_Z2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox4.Location = New System.Drawing.Point(80, 60)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 218
        Me.PictureBox4.TabStop = False
        Me.GroupBox_etage3.AutoSize = True
        Me.GroupBox_etage3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage3.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox_etage3.Controls.Add(Me.ToolStrip300)
        Me.GroupBox_etage3.Controls.Add(Me.Panel_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_rendement_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_w2_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_w1_3)
        Me.GroupBox_etage3.Controls.Add(Me.PictureBox3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_C1_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_r3_P100_2)
        Me.GroupBox_etage3.Controls.Add(Me.affichage_texte_1_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_a3o)
        Me.GroupBox_etage3.Controls.Add(Me.aff_r3o)
        Me.GroupBox_etage3.Controls.Add(Me.aff_a3s)
        Me.GroupBox_etage3.Controls.Add(Me.affichage_texte_2_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_m3s)
        Me.GroupBox_etage3.Controls.Add(Me.aff_C2_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_Z2_3)
        Me.GroupBox_etage3.Controls.Add(Me.aff_r3_P100)
        Me.GroupBox_etage3.Controls.Add(Me.aff_Z1_3)
        Me.GroupBox_etage3.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox_etage3.Location = New System.Drawing.Point(660, 250)
        Me.GroupBox_etage3.Name = "GroupBox_etage3"
        Me.GroupBox_etage3.Size = New System.Drawing.Size(208, 533)
        Me.GroupBox_etage3.TabIndex = 207
        Me.GroupBox_etage3.TabStop = False
        Me.GroupBox_etage3.Text = "1913 etage3"
        Me.GroupBox_etage3.Visible = False
        Me.ToolStrip300.AutoSize = False
        Me.ToolStrip300.BackColor = System.Drawing.Color.White
        Me.ToolStrip300.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStrip300.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip300.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip300.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip300.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip300.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton300})
        Me.ToolStrip300.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip300.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip300.Name = "ToolStrip300"
        Me.ToolStrip300.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip300.Size = New System.Drawing.Size(200, 30)
        Me.ToolStrip300.TabIndex = 51
        Me.ToolStripDropDownButton300.AutoSize = False
        Me.ToolStripDropDownButton300.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem301, Me.ToolStripMenuItem302, Me.ToolStripMenuItem303, Me.ToolStripMenuItem304, Me.ToolStripMenuItem305, Me.ToolStripMenuItem306})
        Me.ToolStripDropDownButton300.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton300.Image = CType(resources.GetObject("ToolStripDropDownButton300.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton300.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButton300.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton300.Name = "ToolStripDropDownButton300"
        Me.ToolStripDropDownButton300.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripDropDownButton300.Text = "Types d'engrenages"
        Me.ToolStripDropDownButton300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem301.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem301.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem301.Name = "ToolStripMenuItem301"
        Me.ToolStripMenuItem301.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem301.Text = "Engrenages extérieurs"
        Me.ToolStripMenuItem302.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem302.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem302.Name = "ToolStripMenuItem302"
        Me.ToolStripMenuItem302.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem302.Text = "Engrenages intérieurs"
        Me.ToolStripMenuItem303.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem303.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem303.Name = "ToolStripMenuItem303"
        Me.ToolStripMenuItem303.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem303.Text = "Engrenages roue - vis sans fin"
        Me.ToolStripMenuItem304.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem304.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem304.Name = "ToolStripMenuItem304"
        Me.ToolStripMenuItem304.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem304.Text = "Engrenages coniques"
        Me.ToolStripMenuItem305.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem305.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem305.Name = "ToolStripMenuItem305"
        Me.ToolStripMenuItem305.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem305.Text = "Engrenages gauches"
        Me.ToolStripMenuItem306.Enabled = False
        Me.ToolStripMenuItem306.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem306.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem306.Name = "ToolStripMenuItem306"
        Me.ToolStripMenuItem306.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem306.Text = "Engrenages pignon - crémaillère"
        Me.Panel_3.Controls.Add(Me.aff_d_prim1_3)
        Me.Panel_3.Controls.Add(Me.aff_d_tete1_3)
        Me.Panel_3.Controls.Add(Me.aff_d_prim2_3)
        Me.Panel_3.Controls.Add(Me.aff_d_tete2_3)
        Me.Panel_3.Location = New System.Drawing.Point(5, 455)
        Me.Panel_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_3.Name = "Panel_3"
        Me.Panel_3.Size = New System.Drawing.Size(200, 60)
        Me.Panel_3.TabIndex = 268
        Me.aff_d_prim1_3.AcceptsReturn = True
        Me.aff_d_prim1_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim1_3.Location = New System.Drawing.Point(5, 5)
        Me.aff_d_prim1_3.MaxLength = 0
        Me.aff_d_prim1_3.Name = "aff_d_prim1_3"
        Me.aff_d_prim1_3.ReadOnly = True
        Me.aff_d_prim1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim1_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim1_3.TabIndex = 200
        Me.aff_d_prim1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_tete1_3.AcceptsReturn = True
        Me.aff_d_tete1_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete1_3.Location = New System.Drawing.Point(5, 35)
        Me.aff_d_tete1_3.MaxLength = 0
        Me.aff_d_tete1_3.Name = "aff_d_tete1_3"
        Me.aff_d_tete1_3.ReadOnly = True
        Me.aff_d_tete1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete1_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete1_3.TabIndex = 201
        Me.aff_d_tete1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_prim2_3.AcceptsReturn = True
        Me.aff_d_prim2_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim2_3.Location = New System.Drawing.Point(105, 5)
        Me.aff_d_prim2_3.MaxLength = 0
        Me.aff_d_prim2_3.Name = "aff_d_prim2_3"
        Me.aff_d_prim2_3.ReadOnly = True
        Me.aff_d_prim2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim2_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim2_3.TabIndex = 202
        Me.aff_d_prim2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_tete2_3.AcceptsReturn = True
        Me.aff_d_tete2_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete2_3.Location = New System.Drawing.Point(105, 35)
        Me.aff_d_tete2_3.MaxLength = 0
        Me.aff_d_tete2_3.Name = "aff_d_tete2_3"
        Me.aff_d_tete2_3.ReadOnly = True
        Me.aff_d_tete2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete2_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete2_3.TabIndex = 203
        Me.aff_d_tete2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_rendement_3.BackColor = System.Drawing.Color.White
        Me.aff_rendement_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_3.ForeColor = System.Drawing.Color.Blue
        Me.aff_rendement_3.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1"})
        Me.aff_rendement_3.Location = New System.Drawing.Point(60, 400)
        Me.aff_rendement_3.Name = "aff_rendement_3"
        Me.aff_rendement_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_3.Size = New System.Drawing.Size(90, 25)
        Me.aff_rendement_3.TabIndex = 265
        Me.aff_rendement_3.Text = "1"
        Me.aff_w2_3.AcceptsReturn = True
        Me.aff_w2_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w2_3.ForeColor = System.Drawing.Color.Black
        Me.aff_w2_3.Location = New System.Drawing.Point(110, 340)
        Me.aff_w2_3.MaxLength = 0
        Me.aff_w2_3.Name = "aff_w2_3"
        Me.aff_w2_3.ReadOnly = True
        Me.aff_w2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w2_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_w2_3.TabIndex = 207
        Me.aff_w2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_w1_3.AcceptsReturn = True
        Me.aff_w1_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w1_3.ForeColor = System.Drawing.Color.Black
        Me.aff_w1_3.Location = New System.Drawing.Point(10, 340)
        Me.aff_w1_3.MaxLength = 0
        Me.aff_w1_3.Name = "aff_w1_3"
        Me.aff_w1_3.ReadOnly = True
        Me.aff_w1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w1_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_w1_3.TabIndex = 206
        Me.aff_w1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox3.Location = New System.Drawing.Point(80, 60)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 205
        Me.PictureBox3.TabStop = False
        Me.aff_C1_3.AcceptsReturn = True
        Me.aff_C1_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_3.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_3.Location = New System.Drawing.Point(10, 370)
        Me.aff_C1_3.MaxLength = 0
        Me.aff_C1_3.Name = "aff_C1_3"
        Me.aff_C1_3.ReadOnly = True
        Me.aff_C1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_C1_3.TabIndex = 204
        Me.aff_C1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_r3_P100_2.AcceptsReturn = True
        Me.aff_r3_P100_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r3_P100_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r3_P100_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r3_P100_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r3_P100_2.Location = New System.Drawing.Point(110, 211)
        Me.aff_r3_P100_2.MaxLength = 0
        Me.aff_r3_P100_2.Name = "aff_r3_P100_2"
        Me.aff_r3_P100_2.ReadOnly = True
        Me.aff_r3_P100_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r3_P100_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_r3_P100_2.TabIndex = 199
        Me.aff_r3_P100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_Z2_3.AcceptsReturn = True
        Me.aff_Z2_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z2_3.Location = New System.Drawing.Point(110, 140)
        Me.aff_Z2_3.MaxLength = 0
        Me.aff_Z2_3.Name = "aff_Z2_3"
        Me.aff_Z2_3.ReadOnly = True
        Me.aff_Z2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z2_3.TabIndex = 198
        Me.aff_Z2_3.Text = "63"
        Me.aff_Z2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_Z1_3.AcceptsReturn = True
        Me.aff_Z1_3.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z1_3.Location = New System.Drawing.Point(10, 140)
        Me.aff_Z1_3.MaxLength = 0
        Me.aff_Z1_3.Name = "aff_Z1_3"
        Me.aff_Z1_3.ReadOnly = True
        Me.aff_Z1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_3.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z1_3.TabIndex = 197
        Me.aff_Z1_3.Text = "13"
        Me.aff_Z1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox_etage2.AutoSize = True
        Me.GroupBox_etage2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage2.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox_etage2.Controls.Add(Me.ToolStrip200)
        Me.GroupBox_etage2.Controls.Add(Me.Panel_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_rendement_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_w2_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_w1_2)
        Me.GroupBox_etage2.Controls.Add(Me.PictureBox2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_C1_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_r2_P100_2)
        Me.GroupBox_etage2.Controls.Add(Me.affichage_texte_1_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_r2o)
        Me.GroupBox_etage2.Controls.Add(Me.affichage_texte_2_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_a2o)
        Me.GroupBox_etage2.Controls.Add(Me.aff_a2s)
        Me.GroupBox_etage2.Controls.Add(Me.aff_m2s)
        Me.GroupBox_etage2.Controls.Add(Me.aff_Z2_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_r2_P100)
        Me.GroupBox_etage2.Controls.Add(Me.aff_C2_2)
        Me.GroupBox_etage2.Controls.Add(Me.aff_Z1_2)
        Me.GroupBox_etage2.ForeColor = System.Drawing.Color.Green
        Me.GroupBox_etage2.Location = New System.Drawing.Point(440, 250)
        Me.GroupBox_etage2.Name = "GroupBox_etage2"
        Me.GroupBox_etage2.Size = New System.Drawing.Size(208, 533)
        Me.GroupBox_etage2.TabIndex = 206
        Me.GroupBox_etage2.TabStop = False
        Me.GroupBox_etage2.Text = "1912 etage2"
        Me.GroupBox_etage2.Visible = False
        Me.ToolStrip200.AutoSize = False
        Me.ToolStrip200.BackColor = System.Drawing.Color.White
        Me.ToolStrip200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStrip200.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip200.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip200.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip200.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip200.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton200})
        Me.ToolStrip200.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip200.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip200.Name = "ToolStrip200"
        Me.ToolStrip200.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip200.Size = New System.Drawing.Size(200, 35)
        Me.ToolStrip200.TabIndex = 51
        Me.ToolStripDropDownButton200.AutoSize = False
        Me.ToolStripDropDownButton200.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem201, Me.ToolStripMenuItem202, Me.ToolStripMenuItem203, Me.ToolStripMenuItem204, Me.ToolStripMenuItem205, Me.ToolStripMenuItem206})
        Me.ToolStripDropDownButton200.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton200.Image = CType(resources.GetObject("ToolStripDropDownButton200.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton200.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButton200.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton200.Name = "ToolStripDropDownButton200"
        Me.ToolStripDropDownButton200.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripDropDownButton200.Text = "Types d'engrenages"
        Me.ToolStripDropDownButton200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem201.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem201.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem201.Name = "ToolStripMenuItem201"
        Me.ToolStripMenuItem201.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem201.Text = "Engrenages extérieurs"
        Me.ToolStripMenuItem202.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem202.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem202.Name = "ToolStripMenuItem202"
        Me.ToolStripMenuItem202.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem202.Text = "Engrenages intérieurs"
        Me.ToolStripMenuItem203.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem203.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem203.Name = "ToolStripMenuItem203"
        Me.ToolStripMenuItem203.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem203.Text = "Engrenages roue - vis sans fin"
        Me.ToolStripMenuItem204.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem204.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem204.Name = "ToolStripMenuItem204"
        Me.ToolStripMenuItem204.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem204.Text = "Engrenages coniques"
        Me.ToolStripMenuItem205.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem205.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem205.Name = "ToolStripMenuItem205"
        Me.ToolStripMenuItem205.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem205.Text = "Engrenages gauches"
        Me.ToolStripMenuItem206.Enabled = False
        Me.ToolStripMenuItem206.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem206.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem206.Name = "ToolStripMenuItem206"
        Me.ToolStripMenuItem206.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem206.Text = "Engrenages pignon - crémaillère"
        Me.Panel_2.Controls.Add(Me.aff_d_prim1_2)
        Me.Panel_2.Controls.Add(Me.aff_d_tete1_2)
        Me.Panel_2.Controls.Add(Me.aff_d_prim2_2)
        Me.Panel_2.Controls.Add(Me.aff_d_tete2_2)
        Me.Panel_2.Location = New System.Drawing.Point(5, 455)
        Me.Panel_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_2.Name = "Panel_2"
        Me.Panel_2.Size = New System.Drawing.Size(200, 60)
        Me.Panel_2.TabIndex = 267
        Me.aff_d_prim1_2.AcceptsReturn = True
        Me.aff_d_prim1_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim1_2.Location = New System.Drawing.Point(5, 5)
        Me.aff_d_prim1_2.MaxLength = 0
        Me.aff_d_prim1_2.Name = "aff_d_prim1_2"
        Me.aff_d_prim1_2.ReadOnly = True
        Me.aff_d_prim1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim1_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim1_2.TabIndex = 200
        Me.aff_d_prim1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_tete1_2.AcceptsReturn = True
        Me.aff_d_tete1_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete1_2.Location = New System.Drawing.Point(5, 35)
        Me.aff_d_tete1_2.MaxLength = 0
        Me.aff_d_tete1_2.Name = "aff_d_tete1_2"
        Me.aff_d_tete1_2.ReadOnly = True
        Me.aff_d_tete1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete1_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete1_2.TabIndex = 201
        Me.aff_d_tete1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_prim2_2.AcceptsReturn = True
        Me.aff_d_prim2_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_prim2_2.Location = New System.Drawing.Point(105, 5)
        Me.aff_d_prim2_2.MaxLength = 0
        Me.aff_d_prim2_2.Name = "aff_d_prim2_2"
        Me.aff_d_prim2_2.ReadOnly = True
        Me.aff_d_prim2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_prim2_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_prim2_2.TabIndex = 202
        Me.aff_d_prim2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_d_tete2_2.AcceptsReturn = True
        Me.aff_d_tete2_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_tete2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_tete2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_tete2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_d_tete2_2.Location = New System.Drawing.Point(105, 35)
        Me.aff_d_tete2_2.MaxLength = 0
        Me.aff_d_tete2_2.Name = "aff_d_tete2_2"
        Me.aff_d_tete2_2.ReadOnly = True
        Me.aff_d_tete2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_tete2_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_d_tete2_2.TabIndex = 203
        Me.aff_d_tete2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.aff_rendement_2.BackColor = System.Drawing.Color.White
        Me.aff_rendement_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_2.ForeColor = System.Drawing.Color.Blue
        Me.aff_rendement_2.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1"})
        Me.aff_rendement_2.Location = New System.Drawing.Point(60, 400)
        Me.aff_rendement_2.Name = "aff_rendement_2"
        Me.aff_rendement_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_2.Size = New System.Drawing.Size(90, 25)
        Me.aff_rendement_2.TabIndex = 265
        Me.aff_rendement_2.Text = "1"
        Me.aff_w2_2.AcceptsReturn = True
        Me.aff_w2_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w2_2.ForeColor = System.Drawing.Color.Black
        Me.aff_w2_2.Location = New System.Drawing.Point(110, 340)
        Me.aff_w2_2.MaxLength = 0
        Me.aff_w2_2.Name = "aff_w2_2"
        Me.aff_w2_2.ReadOnly = True
        Me.aff_w2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w2_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_w2_2.TabIndex = 207
        Me.aff_w2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_w1_2.AcceptsReturn = True
        Me.aff_w1_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_w1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_w1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_w1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_w1_2.Location = New System.Drawing.Point(10, 340)
        Me.aff_w1_2.MaxLength = 0
        Me.aff_w1_2.Name = "aff_w1_2"
        Me.aff_w1_2.ReadOnly = True
        Me.aff_w1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_w1_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_w1_2.TabIndex = 206
        Me.aff_w1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox2.Location = New System.Drawing.Point(80, 60)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 205
        Me.PictureBox2.TabStop = False
        Me.aff_C1_2.AcceptsReturn = True
        Me.aff_C1_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_C1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_2.Location = New System.Drawing.Point(10, 370)
        Me.aff_C1_2.MaxLength = 0
        Me.aff_C1_2.Name = "aff_C1_2"
        Me.aff_C1_2.ReadOnly = True
        Me.aff_C1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_C1_2.TabIndex = 204
        Me.aff_C1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_r2_P100_2.AcceptsReturn = True
        Me.aff_r2_P100_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_r2_P100_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_r2_P100_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_r2_P100_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_r2_P100_2.Location = New System.Drawing.Point(110, 211)
        Me.aff_r2_P100_2.MaxLength = 0
        Me.aff_r2_P100_2.Name = "aff_r2_P100_2"
        Me.aff_r2_P100_2.ReadOnly = True
        Me.aff_r2_P100_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_r2_P100_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_r2_P100_2.TabIndex = 197
        Me.aff_r2_P100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_Z2_2.AcceptsReturn = True
        Me.aff_Z2_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z2_2.Location = New System.Drawing.Point(110, 140)
        Me.aff_Z2_2.MaxLength = 0
        Me.aff_Z2_2.Name = "aff_Z2_2"
        Me.aff_Z2_2.ReadOnly = True
        Me.aff_Z2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z2_2.TabIndex = 196
        Me.aff_Z2_2.Text = "52"
        Me.aff_Z2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.aff_Z1_2.AcceptsReturn = True
        Me.aff_Z1_2.BackColor = System.Drawing.SystemColors.Window
        Me.aff_Z1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Z1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_Z1_2.Location = New System.Drawing.Point(10, 140)
        Me.aff_Z1_2.MaxLength = 0
        Me.aff_Z1_2.Name = "aff_Z1_2"
        Me.aff_Z1_2.ReadOnly = True
        Me.aff_Z1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_2.Size = New System.Drawing.Size(90, 23)
        Me.aff_Z1_2.TabIndex = 195
        Me.aff_Z1_2.Text = "12"
        Me.aff_Z1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox_etage1.AutoSize = True
        Me.GroupBox_etage1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage1.BackColor = System.Drawing.Color.Bisque
        Me.GroupBox_etage1.Controls.Add(Me.ToolStrip100)
        Me.GroupBox_etage1.Controls.Add(Me.PictureBox1)
        Me.GroupBox_etage1.Controls.Add(Me.Panel_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_rendement_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_w2_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_w1_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_r1_P100_2)
        Me.GroupBox_etage1.Controls.Add(Me.affichage_texte_1_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_r1o)
        Me.GroupBox_etage1.Controls.Add(Me.aff_a1o)
        Me.GroupBox_etage1.Controls.Add(Me.aff_a1s)
        Me.GroupBox_etage1.Controls.Add(Me.affichage_texte_2_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_m1s)
        Me.GroupBox_etage1.Controls.Add(Me.aff_C1_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_C2_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_r1_P100)
        Me.GroupBox_etage1.Controls.Add(Me.aff_Z2_1)
        Me.GroupBox_etage1.Controls.Add(Me.aff_Z1_1)
        Me.GroupBox_etage1.ForeColor = System.Drawing.Color.Chocolate
        Me.GroupBox_etage1.Location = New System.Drawing.Point(220, 250)
        Me.GroupBox_etage1.Name = "GroupBox_etage1"
        Me.GroupBox_etage1.Size = New System.Drawing.Size(210, 533)
        Me.GroupBox_etage1.TabIndex = 205
        Me.GroupBox_etage1.TabStop = False
        Me.GroupBox_etage1.Text = "1911 etage1"
        Me.ToolStrip100.AutoSize = False
        Me.ToolStrip100.BackColor = System.Drawing.Color.White
        Me.ToolStrip100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStrip100.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip100.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip100.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip100.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip100.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip100.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton100})
        Me.ToolStrip100.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip100.Location = New System.Drawing.Point(2, 20)
        Me.ToolStrip100.Name = "ToolStrip100"
        Me.ToolStrip100.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip100.Size = New System.Drawing.Size(205, 35)
        Me.ToolStrip100.TabIndex = 51
        Me.ToolStripDropDownButton100.AutoSize = False
        Me.ToolStripDropDownButton100.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106})
        Me.ToolStripDropDownButton100.ForeColor = System.Drawing.Color.Black
        Me.ToolStripDropDownButton100.Image = CType(resources.GetObject("ToolStripDropDownButton100.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButton100.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton100.Name = "ToolStripDropDownButton100"
        Me.ToolStripDropDownButton100.Size = New System.Drawing.Size(205, 30)
        Me.ToolStripDropDownButton100.Text = "Types d'engrenages"
        Me.ToolStripDropDownButton100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem101.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem101.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem101.Text = "Engrenages extérieurs"
        Me.ToolStripMenuItem102.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem102.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem102.Text = "Engrenages intérieurs"
        Me.ToolStripMenuItem103.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem103.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem103.Text = "Engrenages roue - vis sans fin"
        Me.ToolStripMenuItem104.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem104.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem104.Text = "Engrenages coniques"
        Me.ToolStripMenuItem105.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem105.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem105.Text = "Engrenages gauches"
        Me.ToolStripMenuItem106.Enabled = False
        Me.ToolStripMenuItem106.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem106.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem106.Text = "Engrenages pignon - crémaillère"
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox1.Location = New System.Drawing.Point(80, 60)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 200
        Me.PictureBox1.TabStop = False
        Me.Panel_1.Controls.Add(Me.aff_d_prim2_1)
        Me.Panel_1.Controls.Add(Me.aff_d_prim1_1)
        Me.Panel_1.Controls.Add(Me.aff_d_tete1_1)
        Me.Panel_1.Controls.Add(Me.aff_d_tete2_1)
        Me.Panel_1.Location = New System.Drawing.Point(5, 455)
        Me.Panel_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_1.Name = "Panel_1"
        Me.Panel_1.Size = New System.Drawing.Size(200, 60)
        Me.Panel_1.TabIndex = 266
        Me.aff_d_prim2_1.AcceptsReturn = True
        Me.aff_d_prim2_1.BackColor = System.Drawing.SystemColors.Window
        Me.aff_d_prim2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_prim2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_prim2_1.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
#End Region
End Class
