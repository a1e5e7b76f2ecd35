Partial Class frm_tolerance
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
	Dim resources As System.ComponentModel.ComponentResourceManager
		resources = New System.ComponentModel.ComponentResourceManager(GetType(frm_tolerance))
		Me.aff_dilatation_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dilatation_1.Size = New System.Drawing.Size(100, 23)
		Me.aff_dilatation_1.TabIndex = 0
		Me.aff_dilatation_1.Text = "0.00003"
		Me.affichage_texte1_1_3755.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_1_3755.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_1_3755.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_1_3755.Location = New System.Drawing.Point(310, 70)
		Me.affichage_texte1_1_3755.Name = "affichage_texte1_1_3755"
		Me.affichage_texte1_1_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_1_3755.Size = New System.Drawing.Size(100, 20)
		Me.affichage_texte1_1_3755.TabIndex = 217
		Me.affichage_texte1_1_3755.Text = "mm/mm/°C"
		Me.affichage_texte1_1_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte2_1_3755.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_1_3755.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_1_3755.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_1_3755.Location = New System.Drawing.Point(310, 100)
		Me.affichage_texte2_1_3755.Name = "affichage_texte2_1_3755"
		Me.affichage_texte2_1_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_1_3755.Size = New System.Drawing.Size(100, 20)
		Me.affichage_texte2_1_3755.TabIndex = 218
		Me.affichage_texte2_1_3755.Text = "mm/mm/°C"
		Me.affichage_texte2_1_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte0_1_3755.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte0_1_3755.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte0_1_3755.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte0_1_3755.Location = New System.Drawing.Point(310, 40)
		Me.affichage_texte0_1_3755.Name = "affichage_texte0_1_3755"
		Me.affichage_texte0_1_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte0_1_3755.Size = New System.Drawing.Size(100, 20)
		Me.affichage_texte0_1_3755.TabIndex = 219
		Me.affichage_texte0_1_3755.Text = "mm/mm/°C"
		Me.affichage_texte0_1_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte2_3755.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3755.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte2_3755.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3755.Location = New System.Drawing.Point(10, 100)
		Me.affichage_texte2_3755.Name = "affichage_texte2_3755"
		Me.affichage_texte2_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3755.Size = New System.Drawing.Size(300, 20)
		Me.affichage_texte2_3755.TabIndex = 220
		Me.affichage_texte2_3755.Text = "3755 Coefficient dilatation matière roue"
		Me.affichage_texte2_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte0_3755.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte0_3755.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte0_3755.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte0_3755.Location = New System.Drawing.Point(10, 40)
		Me.affichage_texte0_3755.Name = "affichage_texte0_3755"
		Me.affichage_texte0_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte0_3755.Size = New System.Drawing.Size(300, 20)
		Me.affichage_texte0_3755.TabIndex = 221
		Me.affichage_texte0_3755.Text = "3755 Coefficient dilatation matière carter"
		Me.affichage_texte0_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte1_3755.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3755.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte1_3755.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3755.Location = New System.Drawing.Point(10, 70)
		Me.affichage_texte1_3755.Name = "affichage_texte1_3755"
		Me.affichage_texte1_3755.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3755.Size = New System.Drawing.Size(300, 20)
		Me.affichage_texte1_3755.TabIndex = 222
		Me.affichage_texte1_3755.Text = "3755 Coefficient dilatation matière pignon"
		Me.affichage_texte1_3755.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_dilatation_0.AcceptsReturn = True
		Me.aff_dilatation_0.BackColor = System.Drawing.Color.White
		Me.aff_dilatation_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_dilatation_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_dilatation_0.ForeColor = System.Drawing.Color.Blue
		Me.aff_dilatation_0.Location = New System.Drawing.Point(420, 40)
		Me.aff_dilatation_0.MaxLength = 0
		Me.aff_dilatation_0.Name = "aff_dilatation_0"
		Me.aff_dilatation_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dilatation_0.Size = New System.Drawing.Size(100, 23)
		Me.aff_dilatation_0.TabIndex = 2
		Me.aff_dilatation_0.Text = "0.00003"
		Me.aff_dilatation_2.AcceptsReturn = True
		Me.aff_dilatation_2.BackColor = System.Drawing.Color.White
		Me.aff_dilatation_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_dilatation_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_dilatation_2.ForeColor = System.Drawing.Color.Blue
		Me.aff_dilatation_2.Location = New System.Drawing.Point(420, 100)
		Me.aff_dilatation_2.MaxLength = 0
		Me.aff_dilatation_2.Name = "aff_dilatation_2"
		Me.aff_dilatation_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_dilatation_2.Size = New System.Drawing.Size(100, 23)
		Me.aff_dilatation_2.TabIndex = 1
		Me.aff_dilatation_2.Text = "0.00010"
		Me.GroupBox2_3.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_3_RH100)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_3_RH50)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte3_3760)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte3_3790)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte3_1_3760)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte3_1_3790)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte1_3760)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte0_3760)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_2_RH100)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte0_3790)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_0_RH50)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte0_1_3760)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_2_RH50)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte0_1_3790)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_0_RH100)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte2_3760)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_1_RH100)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte1_3790)
		Me.GroupBox2_3.Controls.Add(Me.aff_reprise_humidite_1_RH50)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte_3820)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte1_1_3790)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte2_3790)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte2_1_3760)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte1_1_3760)
		Me.GroupBox2_3.Controls.Add(Me.affichage_texte2_1_3790)
		Me.GroupBox2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GroupBox2_3.Location = New System.Drawing.Point(20, 210)
		Me.GroupBox2_3.Name = "GroupBox2_3"
		Me.GroupBox2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox2_3.Size = New System.Drawing.Size(560, 290)
		Me.GroupBox2_3.TabIndex = 224
		Me.GroupBox2_3.TabStop = False
		Me.GroupBox2_3.Text = "3758 % de reprise d'humidité si matières plastiques"
		Me.aff_reprise_humidite_3_RH100.AcceptsReturn = True
		Me.aff_reprise_humidite_3_RH100.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_3_RH100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_3_RH100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_3_RH100.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_3_RH100.Location = New System.Drawing.Point(420, 240)
		Me.aff_reprise_humidite_3_RH100.MaxLength = 0
		Me.aff_reprise_humidite_3_RH100.Name = "aff_reprise_humidite_3_RH100"
		Me.aff_reprise_humidite_3_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_3_RH100.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_3_RH100.TabIndex = 210
		Me.aff_reprise_humidite_3_RH100.Text = "6"
		Me.aff_reprise_humidite_3_RH50.AcceptsReturn = True
		Me.aff_reprise_humidite_3_RH50.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_3_RH50.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_3_RH50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_3_RH50.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_3_RH50.Location = New System.Drawing.Point(420, 210)
		Me.aff_reprise_humidite_3_RH50.MaxLength = 0
		Me.aff_reprise_humidite_3_RH50.Name = "aff_reprise_humidite_3_RH50"
		Me.aff_reprise_humidite_3_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_3_RH50.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_3_RH50.TabIndex = 209
		Me.aff_reprise_humidite_3_RH50.Text = "1.9"
		Me.affichage_texte3_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3760.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3760.Location = New System.Drawing.Point(10, 210)
		Me.affichage_texte3_3760.Name = "affichage_texte3_3760"
		Me.affichage_texte3_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3760.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3760.TabIndex = 211
		Me.affichage_texte3_3760.Text = "3760 Reprise d'humidité à 50% HR couronne"
		Me.affichage_texte3_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte3_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_3790.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte3_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_3790.Location = New System.Drawing.Point(10, 240)
		Me.affichage_texte3_3790.Name = "affichage_texte3_3790"
		Me.affichage_texte3_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_3790.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte3_3790.TabIndex = 212
		Me.affichage_texte3_3790.Text = "3790 Reprise d'humidité à saturation couronne"
		Me.affichage_texte3_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte3_1_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_1_3760.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte3_1_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_1_3760.Location = New System.Drawing.Point(370, 210)
		Me.affichage_texte3_1_3760.Name = "affichage_texte3_1_3760"
		Me.affichage_texte3_1_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_1_3760.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte3_1_3760.TabIndex = 214
		Me.affichage_texte3_1_3760.Text = "%"
		Me.affichage_texte3_1_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte3_1_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte3_1_3790.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte3_1_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte3_1_3790.Location = New System.Drawing.Point(370, 240)
		Me.affichage_texte3_1_3790.Name = "affichage_texte3_1_3790"
		Me.affichage_texte3_1_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte3_1_3790.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte3_1_3790.TabIndex = 213
		Me.affichage_texte3_1_3790.Text = "%"
		Me.affichage_texte3_1_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte1_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3760.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte1_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3760.Location = New System.Drawing.Point(10, 90)
		Me.affichage_texte1_3760.Name = "affichage_texte1_3760"
		Me.affichage_texte1_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3760.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte1_3760.TabIndex = 196
		Me.affichage_texte1_3760.Text = "3760 Reprise d'humidité à 50% HR pignon"
		Me.affichage_texte1_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte0_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte0_3760.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte0_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte0_3760.Location = New System.Drawing.Point(10, 30)
		Me.affichage_texte0_3760.Name = "affichage_texte0_3760"
		Me.affichage_texte0_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte0_3760.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte0_3760.TabIndex = 201
		Me.affichage_texte0_3760.Text = "3760 Reprise d'humidité à 50% HR carter"
		Me.affichage_texte0_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_reprise_humidite_2_RH100.AcceptsReturn = True
		Me.aff_reprise_humidite_2_RH100.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_2_RH100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_2_RH100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_2_RH100.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_2_RH100.Location = New System.Drawing.Point(420, 180)
		Me.aff_reprise_humidite_2_RH100.MaxLength = 0
		Me.aff_reprise_humidite_2_RH100.Name = "aff_reprise_humidite_2_RH100"
		Me.aff_reprise_humidite_2_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_2_RH100.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_2_RH100.TabIndex = 3
		Me.aff_reprise_humidite_2_RH100.Text = "6"
		Me.affichage_texte0_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte0_3790.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte0_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte0_3790.Location = New System.Drawing.Point(10, 60)
		Me.affichage_texte0_3790.Name = "affichage_texte0_3790"
		Me.affichage_texte0_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte0_3790.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte0_3790.TabIndex = 200
		Me.affichage_texte0_3790.Text = "3790 Reprise d'humidité à saturation carter"
		Me.affichage_texte0_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_reprise_humidite_0_RH50.AcceptsReturn = True
		Me.aff_reprise_humidite_0_RH50.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_0_RH50.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_0_RH50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_0_RH50.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_0_RH50.Location = New System.Drawing.Point(420, 30)
		Me.aff_reprise_humidite_0_RH50.MaxLength = 0
		Me.aff_reprise_humidite_0_RH50.Name = "aff_reprise_humidite_0_RH50"
		Me.aff_reprise_humidite_0_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_0_RH50.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_0_RH50.TabIndex = 4
		Me.aff_reprise_humidite_0_RH50.Text = "0.2"
		Me.affichage_texte0_1_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte0_1_3760.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte0_1_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte0_1_3760.Location = New System.Drawing.Point(370, 30)
		Me.affichage_texte0_1_3760.Name = "affichage_texte0_1_3760"
		Me.affichage_texte0_1_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte0_1_3760.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte0_1_3760.TabIndex = 206
		Me.affichage_texte0_1_3760.Text = "%"
		Me.affichage_texte0_1_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_reprise_humidite_2_RH50.AcceptsReturn = True
		Me.aff_reprise_humidite_2_RH50.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_2_RH50.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_2_RH50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_2_RH50.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_2_RH50.Location = New System.Drawing.Point(420, 150)
		Me.aff_reprise_humidite_2_RH50.MaxLength = 0
		Me.aff_reprise_humidite_2_RH50.Name = "aff_reprise_humidite_2_RH50"
		Me.aff_reprise_humidite_2_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_2_RH50.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_2_RH50.TabIndex = 2
		Me.aff_reprise_humidite_2_RH50.Text = "1.9"
		Me.affichage_texte0_1_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte0_1_3790.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte0_1_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte0_1_3790.Location = New System.Drawing.Point(370, 60)
		Me.affichage_texte0_1_3790.Name = "affichage_texte0_1_3790"
		Me.affichage_texte0_1_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte0_1_3790.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte0_1_3790.TabIndex = 207
		Me.affichage_texte0_1_3790.Text = "%"
		Me.affichage_texte0_1_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_reprise_humidite_0_RH100.AcceptsReturn = True
		Me.aff_reprise_humidite_0_RH100.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_0_RH100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_0_RH100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_0_RH100.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_0_RH100.Location = New System.Drawing.Point(420, 60)
		Me.aff_reprise_humidite_0_RH100.MaxLength = 0
		Me.aff_reprise_humidite_0_RH100.Name = "aff_reprise_humidite_0_RH100"
		Me.aff_reprise_humidite_0_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_0_RH100.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_0_RH100.TabIndex = 5
		Me.aff_reprise_humidite_0_RH100.Text = "0.9"
		Me.affichage_texte2_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3760.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte2_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3760.Location = New System.Drawing.Point(10, 150)
		Me.affichage_texte2_3760.Name = "affichage_texte2_3760"
		Me.affichage_texte2_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3760.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte2_3760.TabIndex = 197
		Me.affichage_texte2_3760.Text = "3760 Reprise d'humidité à 50% HR roue"
		Me.affichage_texte2_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_reprise_humidite_1_RH100.AcceptsReturn = True
		Me.aff_reprise_humidite_1_RH100.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_1_RH100.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_1_RH100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_1_RH100.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_1_RH100.Location = New System.Drawing.Point(420, 120)
		Me.aff_reprise_humidite_1_RH100.MaxLength = 0
		Me.aff_reprise_humidite_1_RH100.Name = "aff_reprise_humidite_1_RH100"
		Me.aff_reprise_humidite_1_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_1_RH100.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_1_RH100.TabIndex = 1
		Me.aff_reprise_humidite_1_RH100.Text = "0.9"
		Me.affichage_texte1_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3790.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte1_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3790.Location = New System.Drawing.Point(10, 120)
		Me.affichage_texte1_3790.Name = "affichage_texte1_3790"
		Me.affichage_texte1_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3790.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte1_3790.TabIndex = 198
		Me.affichage_texte1_3790.Text = "3790 Reprise d'humidité à saturation pignon"
		Me.affichage_texte1_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.aff_reprise_humidite_1_RH50.AcceptsReturn = True
		Me.aff_reprise_humidite_1_RH50.BackColor = System.Drawing.Color.White
		Me.aff_reprise_humidite_1_RH50.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_reprise_humidite_1_RH50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_reprise_humidite_1_RH50.ForeColor = System.Drawing.Color.Blue
		Me.aff_reprise_humidite_1_RH50.Location = New System.Drawing.Point(420, 90)
		Me.aff_reprise_humidite_1_RH50.MaxLength = 0
		Me.aff_reprise_humidite_1_RH50.Name = "aff_reprise_humidite_1_RH50"
		Me.aff_reprise_humidite_1_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_reprise_humidite_1_RH50.Size = New System.Drawing.Size(100, 23)
		Me.aff_reprise_humidite_1_RH50.TabIndex = 0
		Me.aff_reprise_humidite_1_RH50.Text = "0.2"
		Me.affichage_texte_3820.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3820.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_3820.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3820.Location = New System.Drawing.Point(10, 270)
		Me.affichage_texte_3820.Name = "affichage_texte_3820"
		Me.affichage_texte_3820.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3820.Size = New System.Drawing.Size(540, 20)
		Me.affichage_texte_3820.TabIndex = 208
		Me.affichage_texte_3820.Text = "3820 NOTA: Valeurs de reprise d'humidité en poids (data fournisseur)"
		Me.affichage_texte1_1_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_1_3790.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_1_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_1_3790.Location = New System.Drawing.Point(370, 120)
		Me.affichage_texte1_1_3790.Name = "affichage_texte1_1_3790"
		Me.affichage_texte1_1_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_1_3790.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte1_1_3790.TabIndex = 205
		Me.affichage_texte1_1_3790.Text = "%"
		Me.affichage_texte1_1_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte2_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_3790.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte2_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_3790.Location = New System.Drawing.Point(10, 180)
		Me.affichage_texte2_3790.Name = "affichage_texte2_3790"
		Me.affichage_texte2_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_3790.Size = New System.Drawing.Size(350, 20)
		Me.affichage_texte2_3790.TabIndex = 199
		Me.affichage_texte2_3790.Text = "3790 Reprise d'humidité à saturation roue"
		Me.affichage_texte2_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte2_1_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_1_3760.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_1_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_1_3760.Location = New System.Drawing.Point(370, 150)
		Me.affichage_texte2_1_3760.Name = "affichage_texte2_1_3760"
		Me.affichage_texte2_1_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_1_3760.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte2_1_3760.TabIndex = 204
		Me.affichage_texte2_1_3760.Text = "%"
		Me.affichage_texte2_1_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte1_1_3760.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_1_3760.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte1_1_3760.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_1_3760.Location = New System.Drawing.Point(370, 90)
		Me.affichage_texte1_1_3760.Name = "affichage_texte1_1_3760"
		Me.affichage_texte1_1_3760.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_1_3760.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte1_1_3760.TabIndex = 202
		Me.affichage_texte1_1_3760.Text = "%"
		Me.affichage_texte1_1_3760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte2_1_3790.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte2_1_3790.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte2_1_3790.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte2_1_3790.Location = New System.Drawing.Point(370, 180)
		Me.affichage_texte2_1_3790.Name = "affichage_texte2_1_3790"
		Me.affichage_texte2_1_3790.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte2_1_3790.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte2_1_3790.TabIndex = 203
		Me.affichage_texte2_1_3790.Text = "%"
		Me.affichage_texte2_1_3790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
		Me.TabPage3.Controls.Add(Me.Panel3_1)
		Me.TabPage3.Controls.Add(Me.GroupBox3_0)
		Me.TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabPage3.Location = New System.Drawing.Point(4, 29)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(1292, 627)
		Me.TabPage3.TabIndex = 1
		Me.TabPage3.Text = "2820 analyse globale"
		Me.Panel3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Panel3_1.Controls.Add(Me.Panel3_2)
		Me.Panel3_1.Controls.Add(Me.Button30)
		Me.Panel3_1.Controls.Add(Me.Button31)
		Me.Panel3_1.Controls.Add(Me.Button33)
		Me.Panel3_1.Controls.Add(Me.Button32)
		Me.Panel3_1.Controls.Add(Me.GroupBox3_1)
		Me.Panel3_1.Location = New System.Drawing.Point(940, 10)
		Me.Panel3_1.Name = "Panel3_1"
		Me.Panel3_1.Size = New System.Drawing.Size(340, 500)
		Me.Panel3_1.TabIndex = 161
		Me.Panel3_2.Controls.Add(Me.PictureBox3)
		Me.Panel3_2.Controls.Add(Me.PictureBox4)
		Me.Panel3_2.Controls.Add(Me.RadioButton3_2)
		Me.Panel3_2.Controls.Add(Me.RadioButton3_1)
		Me.Panel3_2.Location = New System.Drawing.Point(12, 200)
		Me.Panel3_2.Name = "Panel3_2"
		Me.Panel3_2.Size = New System.Drawing.Size(317, 195)
		Me.Panel3_2.TabIndex = 254
		Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
		Me.PictureBox3.Location = New System.Drawing.Point(3, 100)
		Me.PictureBox3.Name = "PictureBox3"
		Me.PictureBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictureBox3.Size = New System.Drawing.Size(60, 60)
		Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox3.TabIndex = 274
		Me.PictureBox3.TabStop = False
		Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
		Me.PictureBox4.Location = New System.Drawing.Point(3, 10)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictureBox4.Size = New System.Drawing.Size(60, 60)
		Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.PictureBox4.TabIndex = 273
		Me.PictureBox4.TabStop = False
		Me.RadioButton3_2.Location = New System.Drawing.Point(70, 105)
		Me.RadioButton3_2.Name = "RadioButton3_2"
		Me.RadioButton3_2.Size = New System.Drawing.Size(240, 50)
		Me.RadioButton3_2.TabIndex = 2
		Me.RadioButton3_2.Text = "1941 analyse satellites couronne"
		Me.RadioButton3_2.UseVisualStyleBackColor = True
		Me.RadioButton3_1.Checked = True
		Me.RadioButton3_1.Location = New System.Drawing.Point(70, 15)
		Me.RadioButton3_1.Name = "RadioButton3_1"
		Me.RadioButton3_1.Size = New System.Drawing.Size(240, 50)
		Me.RadioButton3_1.TabIndex = 1
		Me.RadioButton3_1.TabStop = True
		Me.RadioButton3_1.Text = "1940 analyse pignon - satellites"
		Me.RadioButton3_1.UseVisualStyleBackColor = True
		Me.Button30.BackColor = System.Drawing.Color.Transparent
		Me.Button30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button30.Location = New System.Drawing.Point(10, 430)
		Me.Button30.Name = "Button30"
		Me.Button30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button30.Size = New System.Drawing.Size(160, 30)
		Me.Button30.TabIndex = 253
		Me.Button30.Text = "3094 options calculs"
		Me.Button30.UseVisualStyleBackColor = False
		Me.Button31.BackColor = System.Drawing.Color.Transparent
		Me.Button31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button31.Location = New System.Drawing.Point(10, 460)
		Me.Button31.Name = "Button31"
		Me.Button31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button31.Size = New System.Drawing.Size(160, 30)
		Me.Button31.TabIndex = 252
		Me.Button31.Text = "2091 options affichage"
		Me.Button31.UseVisualStyleBackColor = False
		Me.Button33.BackColor = System.Drawing.Color.Transparent
		Me.Button33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button33.Location = New System.Drawing.Point(170, 460)
		Me.Button33.Name = "Button33"
		Me.Button33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button33.Size = New System.Drawing.Size(160, 30)
		Me.Button33.TabIndex = 251
		Me.Button33.Text = "2860 tracage dents"
		Me.Button33.UseVisualStyleBackColor = False
		Me.Button32.BackColor = System.Drawing.Color.Transparent
		Me.Button32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
		Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button32.Location = New System.Drawing.Point(170, 430)
		Me.Button32.Name = "Button32"
		Me.Button32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button32.Size = New System.Drawing.Size(160, 30)
		Me.Button32.TabIndex = 250
		Me.Button32.Text = "1800 Export"
		Me.Button32.UseVisualStyleBackColor = False
		Me.GroupBox3_1.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tmax_RH0)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tmin_RH0)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tmin_RH50)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tmax_RH50)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tmin_RH100)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tmax_RH100)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tamb_RH0)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tamb_RH100)
		Me.GroupBox3_1.Controls.Add(Me.Rbt_Tamb_RH50)
		Me.GroupBox3_1.Controls.Add(Me.affichage_texte_3957)
		Me.GroupBox3_1.Controls.Add(Me.affichage_texte_3956)
		Me.GroupBox3_1.Controls.Add(Me.affichage_texte_3955)
		Me.GroupBox3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GroupBox3_1.Location = New System.Drawing.Point(10, 0)
		Me.GroupBox3_1.Name = "GroupBox3_1"
		Me.GroupBox3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox3_1.Size = New System.Drawing.Size(320, 190)
		Me.GroupBox3_1.TabIndex = 160
		Me.GroupBox3_1.TabStop = False
		Me.Rbt_Tmax_RH0.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tmax_RH0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tmax_RH0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
		Me.Rbt_Tmax_RH0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tmax_RH0.Location = New System.Drawing.Point(20, 160)
		Me.Rbt_Tmax_RH0.Name = "Rbt_Tmax_RH0"
		Me.Rbt_Tmax_RH0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tmax_RH0.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tmax_RH0.TabIndex = 170
		Me.Rbt_Tmax_RH0.Text = "RH0"
		Me.Rbt_Tmax_RH0.UseVisualStyleBackColor = False
		Me.Rbt_Tmin_RH0.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tmin_RH0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tmin_RH0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tmin_RH0.Location = New System.Drawing.Point(20, 100)
		Me.Rbt_Tmin_RH0.Name = "Rbt_Tmin_RH0"
		Me.Rbt_Tmin_RH0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tmin_RH0.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tmin_RH0.TabIndex = 169
		Me.Rbt_Tmin_RH0.Text = "RH0"
		Me.Rbt_Tmin_RH0.UseVisualStyleBackColor = False
		Me.Rbt_Tmin_RH50.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tmin_RH50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tmin_RH50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tmin_RH50.Location = New System.Drawing.Point(120, 100)
		Me.Rbt_Tmin_RH50.Name = "Rbt_Tmin_RH50"
		Me.Rbt_Tmin_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tmin_RH50.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tmin_RH50.TabIndex = 168
		Me.Rbt_Tmin_RH50.Text = "RH50"
		Me.Rbt_Tmin_RH50.UseVisualStyleBackColor = False
		Me.Rbt_Tmax_RH50.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tmax_RH50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tmax_RH50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tmax_RH50.Location = New System.Drawing.Point(120, 160)
		Me.Rbt_Tmax_RH50.Name = "Rbt_Tmax_RH50"
		Me.Rbt_Tmax_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tmax_RH50.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tmax_RH50.TabIndex = 167
		Me.Rbt_Tmax_RH50.Text = "RH50"
		Me.Rbt_Tmax_RH50.UseVisualStyleBackColor = False
		Me.Rbt_Tmin_RH100.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tmin_RH100.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tmin_RH100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tmin_RH100.Location = New System.Drawing.Point(220, 100)
		Me.Rbt_Tmin_RH100.Name = "Rbt_Tmin_RH100"
		Me.Rbt_Tmin_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tmin_RH100.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tmin_RH100.TabIndex = 166
		Me.Rbt_Tmin_RH100.Text = "RH100"
		Me.Rbt_Tmin_RH100.UseVisualStyleBackColor = False
		Me.Rbt_Tmax_RH100.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tmax_RH100.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tmax_RH100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tmax_RH100.Location = New System.Drawing.Point(220, 160)
		Me.Rbt_Tmax_RH100.Name = "Rbt_Tmax_RH100"
		Me.Rbt_Tmax_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tmax_RH100.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tmax_RH100.TabIndex = 165
		Me.Rbt_Tmax_RH100.Text = "RH100"
		Me.Rbt_Tmax_RH100.UseVisualStyleBackColor = False
		Me.Rbt_Tamb_RH0.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tamb_RH0.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tamb_RH0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tamb_RH0.Location = New System.Drawing.Point(20, 40)
		Me.Rbt_Tamb_RH0.Name = "Rbt_Tamb_RH0"
		Me.Rbt_Tamb_RH0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tamb_RH0.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tamb_RH0.TabIndex = 164
		Me.Rbt_Tamb_RH0.Text = "RH0"
		Me.Rbt_Tamb_RH0.UseVisualStyleBackColor = False
		Me.Rbt_Tamb_RH100.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tamb_RH100.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tamb_RH100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tamb_RH100.Location = New System.Drawing.Point(220, 40)
		Me.Rbt_Tamb_RH100.Name = "Rbt_Tamb_RH100"
		Me.Rbt_Tamb_RH100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tamb_RH100.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tamb_RH100.TabIndex = 163
		Me.Rbt_Tamb_RH100.Text = "RH100"
		Me.Rbt_Tamb_RH100.UseVisualStyleBackColor = False
		Me.Rbt_Tamb_RH50.BackColor = System.Drawing.Color.Transparent
		Me.Rbt_Tamb_RH50.Checked = True
		Me.Rbt_Tamb_RH50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Rbt_Tamb_RH50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Rbt_Tamb_RH50.Location = New System.Drawing.Point(120, 40)
		Me.Rbt_Tamb_RH50.Name = "Rbt_Tamb_RH50"
		Me.Rbt_Tamb_RH50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rbt_Tamb_RH50.Size = New System.Drawing.Size(80, 20)
		Me.Rbt_Tamb_RH50.TabIndex = 162
		Me.Rbt_Tamb_RH50.TabStop = True
		Me.Rbt_Tamb_RH50.Text = "RH50"
		Me.Rbt_Tamb_RH50.UseVisualStyleBackColor = False
		Me.affichage_texte_3957.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3957.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_3957.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3957.Location = New System.Drawing.Point(10, 140)
		Me.affichage_texte_3957.Name = "affichage_texte_3957"
		Me.affichage_texte_3957.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3957.Size = New System.Drawing.Size(290, 20)
		Me.affichage_texte_3957.TabIndex = 175
		Me.affichage_texte_3957.Text = "3957 Etude à température maxi"
		Me.affichage_texte_3957.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.affichage_texte_3956.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3956.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_3956.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3956.Location = New System.Drawing.Point(10, 20)
		Me.affichage_texte_3956.Name = "affichage_texte_3956"
		Me.affichage_texte_3956.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3956.Size = New System.Drawing.Size(290, 20)
		Me.affichage_texte_3956.TabIndex = 174
		Me.affichage_texte_3956.Text = "3956 Etude à température ambiante"
		Me.affichage_texte_3956.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.affichage_texte_3955.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3955.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_3955.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3955.Location = New System.Drawing.Point(10, 80)
		Me.affichage_texte_3955.Name = "affichage_texte_3955"
		Me.affichage_texte_3955.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3955.Size = New System.Drawing.Size(290, 20)
		Me.affichage_texte_3955.TabIndex = 173
		Me.affichage_texte_3955.Text = "3955 Etude à température mini"
		Me.affichage_texte_3955.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.GroupBox3_0.BackColor = System.Drawing.Color.Transparent
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte1_3999)
		Me.GroupBox3_0.Controls.Add(Me.Button34)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte4_1221)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte4_1216)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3400)
		Me.GroupBox3_0.Controls.Add(Me.aff_sigmaF2_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_sigmaF1_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_sigmaF2_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_sigmaF1_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_sigmaF2_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_sigmaF1_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_aw_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_a_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_aw_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_a_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_aw_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_a_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_aw_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_a_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_aw_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_a_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3054)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3050)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs2_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs1_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd2_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd1_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap2_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap1_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jb_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsG_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsA_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_inter_arith_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs2_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs1_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd2_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd1_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap2_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap1_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_jb_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsG_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsA_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_inter_stat_max)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs2_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs1_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd2_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd1_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap2_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap1_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_jb_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsG_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsA_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_inter_moy)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs2_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs1_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd2_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd1_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap2_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap1_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jb_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsG_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsA_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_inter_stat_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs2_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_gs1_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd2_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jfd1_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap2_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jrap1_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_jb_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsG_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_epsA_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.aff_inter_arith_min)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3996)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte2_3997)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte1_3995)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte3_1221)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte3_1216)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte1_1221)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte1_1216)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte2_3999)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte2_3998)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte1_3998)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3056)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3060)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3066)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3055)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3078)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3080)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte_3074)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte2_1221)
		Me.GroupBox3_0.Controls.Add(Me.affichage_texte2_1216)
		Me.GroupBox3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.GroupBox3_0.Location = New System.Drawing.Point(20, 10)
		Me.GroupBox3_0.Name = "GroupBox3_0"
		Me.GroupBox3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox3_0.Size = New System.Drawing.Size(900, 500)
		Me.GroupBox3_0.TabIndex = 78
		Me.GroupBox3_0.TabStop = False
		Me.GroupBox3_0.Text = "1505 Analyse engrènement en fonction des tolérances"
		Me.affichage_texte1_3999.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte1_3999.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte1_3999.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte1_3999.Location = New System.Drawing.Point(440, 50)
		Me.affichage_texte1_3999.Name = "affichage_texte1_3999"
		Me.affichage_texte1_3999.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte1_3999.Size = New System.Drawing.Size(100, 20)
		Me.affichage_texte1_3999.TabIndex = 93
		Me.affichage_texte1_3999.Text = "3999 probable"
		Me.affichage_texte1_3999.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button34.Location = New System.Drawing.Point(10, 450)
		Me.Button34.Name = "Button34"
		Me.Button34.Size = New System.Drawing.Size(40, 30)
		Me.Button34.TabIndex = 260
		Me.Button34.Text = "+"
		Me.Button34.UseVisualStyleBackColor = True
		Me.affichage_texte4_1221.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte4_1221.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte4_1221.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte4_1221.Location = New System.Drawing.Point(240, 400)
		Me.affichage_texte4_1221.Name = "affichage_texte4_1221"
		Me.affichage_texte4_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte4_1221.Size = New System.Drawing.Size(80, 20)
		Me.affichage_texte4_1221.TabIndex = 259
		Me.affichage_texte4_1221.Text = "1221 roue"
		Me.affichage_texte4_1221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte4_1221.Visible = False
		Me.affichage_texte4_1216.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte4_1216.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte4_1216.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte4_1216.Location = New System.Drawing.Point(240, 370)
		Me.affichage_texte4_1216.Name = "affichage_texte4_1216"
		Me.affichage_texte4_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte4_1216.Size = New System.Drawing.Size(80, 20)
		Me.affichage_texte4_1216.TabIndex = 258
		Me.affichage_texte4_1216.Text = "1216 pignon"
		Me.affichage_texte4_1216.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte4_1216.Visible = False
		Me.affichage_texte_3400.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_3400.Cursor = System.Windows.Forms.Cursors.Help
		Me.affichage_texte_3400.ForeColor = System.Drawing.SystemColors.WindowText
		Me.affichage_texte_3400.Location = New System.Drawing.Point(20, 370)
		Me.affichage_texte_3400.Name = "affichage_texte_3400"
		Me.affichage_texte_3400.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_3400.Size = New System.Drawing.Size(220, 50)
		Me.affichage_texte_3400.TabIndex = 257
		Me.affichage_texte_3400.Text = "3400 Contrainte maxi de flexion au pied  de dent - Sigma F0"
		Me.affichage_texte_3400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte_3400.Visible = False
		Me.aff_sigmaF2_arith_max.AcceptsReturn = True
		Me.aff_sigmaF2_arith_max.BackColor = System.Drawing.Color.White
		Me.aff_sigmaF2_arith_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sigmaF2_arith_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sigmaF2_arith_max.ForeColor = System.Drawing.Color.Black
		Me.aff_sigmaF2_arith_max.Location = New System.Drawing.Point(790, 400)
		Me.aff_sigmaF2_arith_max.MaxLength = 0
		Me.aff_sigmaF2_arith_max.Name = "aff_sigmaF2_arith_max"
		Me.aff_sigmaF2_arith_max.ReadOnly = True
		Me.aff_sigmaF2_arith_max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_sigmaF2_arith_max.Size = New System.Drawing.Size(100, 23)
		Me.aff_sigmaF2_arith_max.TabIndex = 256
		Me.aff_sigmaF2_arith_max.Visible = False
		Me.aff_sigmaF1_arith_max.AcceptsReturn = True
		Me.aff_sigmaF1_arith_max.BackColor = System.Drawing.Color.White
		Me.aff_sigmaF1_arith_max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_sigmaF1_arith_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_sigmaF1_arith_max.ForeColor = System.Drawing.Color.Black
	End Sub
#End Region 
End Class
