Partial Class frm_controle
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_controle))
        Me.aff_d2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_d2.Size = New System.Drawing.Size(100, 23)
        Me.aff_d2.TabIndex = 278
        Me.aff_d2.WordWrap = False
        Me.affichage_texte51_2_3966.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_2_3966.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_2_3966.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_2_3966.Location = New System.Drawing.Point(10, 370)
        Me.affichage_texte51_2_3966.Name = "affichage_texte51_2_3966"
        Me.affichage_texte51_2_3966.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_2_3966.Size = New System.Drawing.Size(20, 20)
        Me.affichage_texte51_2_3966.TabIndex = 321
        Me.affichage_texte51_2_3966.Text = "±"
        Me.affichage_texte51_2_3966.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.aff_mn2.AcceptsReturn = True
        Me.aff_mn2.BackColor = System.Drawing.Color.White
        Me.aff_mn2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn2.ForeColor = System.Drawing.Color.Black
        Me.aff_mn2.Location = New System.Drawing.Point(35, 110)
        Me.aff_mn2.MaxLength = 0
        Me.aff_mn2.Name = "aff_mn2"
        Me.aff_mn2.ReadOnly = True
        Me.aff_mn2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_mn2.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn2.TabIndex = 279
        Me.aff_mn2.WordWrap = False
        Me.affichage_texte51_2_3963.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_2_3963.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_2_3963.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_2_3963.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte51_2_3963.Name = "affichage_texte51_2_3963"
        Me.affichage_texte51_2_3963.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_2_3963.Size = New System.Drawing.Size(20, 20)
        Me.affichage_texte51_2_3963.TabIndex = 320
        Me.affichage_texte51_2_3963.Text = "±"
        Me.affichage_texte51_2_3963.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.aff_b2.AcceptsReturn = True
        Me.aff_b2.BackColor = System.Drawing.Color.White
        Me.aff_b2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b2.ForeColor = System.Drawing.Color.Black
        Me.aff_b2.Location = New System.Drawing.Point(35, 140)
        Me.aff_b2.MaxLength = 0
        Me.aff_b2.Name = "aff_b2"
        Me.aff_b2.ReadOnly = True
        Me.aff_b2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_b2.Size = New System.Drawing.Size(100, 23)
        Me.aff_b2.TabIndex = 280
        Me.aff_b2.WordWrap = False
        Me.aff_Pt_fpT2.AcceptsReturn = True
        Me.aff_Pt_fpT2.BackColor = System.Drawing.Color.White
        Me.aff_Pt_fpT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pt_fpT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pt_fpT2.ForeColor = System.Drawing.Color.Black
        Me.aff_Pt_fpT2.Location = New System.Drawing.Point(35, 220)
        Me.aff_Pt_fpT2.MaxLength = 0
        Me.aff_Pt_fpT2.Name = "aff_Pt_fpT2"
        Me.aff_Pt_fpT2.ReadOnly = True
        Me.aff_Pt_fpT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pt_fpT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Pt_fpT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pt_fpT2.TabIndex = 282
        Me.aff_Pt_fpT2.WordWrap = False
        Me.aff_Fr2.AcceptsReturn = True
        Me.aff_Fr2.BackColor = System.Drawing.Color.White
        Me.aff_Fr2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fr2.ForeColor = System.Drawing.Color.Black
        Me.aff_Fr2.Location = New System.Drawing.Point(35, 460)
        Me.aff_Fr2.MaxLength = 0
        Me.aff_Fr2.Name = "aff_Fr2"
        Me.aff_Fr2.ReadOnly = True
        Me.aff_Fr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fr2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Fr2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fr2.TabIndex = 318
        Me.aff_Fr2.WordWrap = False
        Me.aff_Gd_FpT2.AcceptsReturn = True
        Me.aff_Gd_FpT2.BackColor = System.Drawing.Color.White
        Me.aff_Gd_FpT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Gd_FpT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Gd_FpT2.ForeColor = System.Drawing.Color.Black
        Me.aff_Gd_FpT2.Location = New System.Drawing.Point(35, 250)
        Me.aff_Gd_FpT2.MaxLength = 0
        Me.aff_Gd_FpT2.Name = "aff_Gd_FpT2"
        Me.aff_Gd_FpT2.ReadOnly = True
        Me.aff_Gd_FpT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Gd_FpT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Gd_FpT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Gd_FpT2.TabIndex = 283
        Me.aff_Gd_FpT2.WordWrap = False
        Me.aff_Pt_fi2.AcceptsReturn = True
        Me.aff_Pt_fi2.BackColor = System.Drawing.Color.White
        Me.aff_Pt_fi2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pt_fi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pt_fi2.ForeColor = System.Drawing.Color.Black
        Me.aff_Pt_fi2.Location = New System.Drawing.Point(35, 530)
        Me.aff_Pt_fi2.MaxLength = 0
        Me.aff_Pt_fi2.Name = "aff_Pt_fi2"
        Me.aff_Pt_fi2.ReadOnly = True
        Me.aff_Pt_fi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pt_fi2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Pt_fi2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pt_fi2.TabIndex = 317
        Me.aff_Pt_fi2.WordWrap = False
        Me.aff_fHalphaT2.AcceptsReturn = True
        Me.aff_fHalphaT2.BackColor = System.Drawing.Color.White
        Me.aff_fHalphaT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fHalphaT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_fHalphaT2.ForeColor = System.Drawing.Color.Black
        Me.aff_fHalphaT2.Location = New System.Drawing.Point(35, 280)
        Me.aff_fHalphaT2.MaxLength = 0
        Me.aff_fHalphaT2.Name = "aff_fHalphaT2"
        Me.aff_fHalphaT2.ReadOnly = True
        Me.aff_fHalphaT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fHalphaT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_fHalphaT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_fHalphaT2.TabIndex = 284
        Me.aff_fHalphaT2.WordWrap = False
        Me.aff_Gd_Fi2.AcceptsReturn = True
        Me.aff_Gd_Fi2.BackColor = System.Drawing.Color.White
        Me.aff_Gd_Fi2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Gd_Fi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Gd_Fi2.ForeColor = System.Drawing.Color.Black
        Me.aff_Gd_Fi2.Location = New System.Drawing.Point(35, 500)
        Me.aff_Gd_Fi2.MaxLength = 0
        Me.aff_Gd_Fi2.Name = "aff_Gd_Fi2"
        Me.aff_Gd_Fi2.ReadOnly = True
        Me.aff_Gd_Fi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Gd_Fi2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Gd_Fi2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Gd_Fi2.TabIndex = 316
        Me.aff_Gd_Fi2.WordWrap = False
        Me.aff_ffalphaT2.AcceptsReturn = True
        Me.aff_ffalphaT2.BackColor = System.Drawing.Color.White
        Me.aff_ffalphaT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ffalphaT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ffalphaT2.ForeColor = System.Drawing.Color.Black
        Me.aff_ffalphaT2.Location = New System.Drawing.Point(35, 310)
        Me.aff_ffalphaT2.MaxLength = 0
        Me.aff_ffalphaT2.Name = "aff_ffalphaT2"
        Me.aff_ffalphaT2.ReadOnly = True
        Me.aff_ffalphaT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ffalphaT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_ffalphaT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_ffalphaT2.TabIndex = 285
        Me.aff_ffalphaT2.WordWrap = False
        Me.aff_FalphaT2.AcceptsReturn = True
        Me.aff_FalphaT2.BackColor = System.Drawing.Color.White
        Me.aff_FalphaT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_FalphaT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_FalphaT2.ForeColor = System.Drawing.Color.Black
        Me.aff_FalphaT2.Location = New System.Drawing.Point(35, 340)
        Me.aff_FalphaT2.MaxLength = 0
        Me.aff_FalphaT2.Name = "aff_FalphaT2"
        Me.aff_FalphaT2.ReadOnly = True
        Me.aff_FalphaT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_FalphaT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_FalphaT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_FalphaT2.TabIndex = 286
        Me.aff_FalphaT2.WordWrap = False
        Me.aff_fHbetaT2.AcceptsReturn = True
        Me.aff_fHbetaT2.BackColor = System.Drawing.Color.White
        Me.aff_fHbetaT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fHbetaT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_fHbetaT2.ForeColor = System.Drawing.Color.Black
        Me.aff_fHbetaT2.Location = New System.Drawing.Point(35, 370)
        Me.aff_fHbetaT2.MaxLength = 0
        Me.aff_fHbetaT2.Name = "aff_fHbetaT2"
        Me.aff_fHbetaT2.ReadOnly = True
        Me.aff_fHbetaT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fHbetaT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_fHbetaT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_fHbetaT2.TabIndex = 287
        Me.aff_fHbetaT2.WordWrap = False
        Me.aff_ffbetaT2.AcceptsReturn = True
        Me.aff_ffbetaT2.BackColor = System.Drawing.Color.White
        Me.aff_ffbetaT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ffbetaT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ffbetaT2.ForeColor = System.Drawing.Color.Black
        Me.aff_ffbetaT2.Location = New System.Drawing.Point(35, 400)
        Me.aff_ffbetaT2.MaxLength = 0
        Me.aff_ffbetaT2.Name = "aff_ffbetaT2"
        Me.aff_ffbetaT2.ReadOnly = True
        Me.aff_ffbetaT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ffbetaT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_ffbetaT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_ffbetaT2.TabIndex = 288
        Me.aff_ffbetaT2.WordWrap = False
        Me.aff_FbetaT2.AcceptsReturn = True
        Me.aff_FbetaT2.BackColor = System.Drawing.Color.White
        Me.aff_FbetaT2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_FbetaT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_FbetaT2.ForeColor = System.Drawing.Color.Black
        Me.aff_FbetaT2.Location = New System.Drawing.Point(35, 430)
        Me.aff_FbetaT2.MaxLength = 0
        Me.aff_FbetaT2.Name = "aff_FbetaT2"
        Me.aff_FbetaT2.ReadOnly = True
        Me.aff_FbetaT2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_FbetaT2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_FbetaT2.Size = New System.Drawing.Size(100, 23)
        Me.aff_FbetaT2.TabIndex = 289
        Me.aff_FbetaT2.WordWrap = False
        Me.Button_4.BackColor = System.Drawing.Color.Transparent
        Me.Button_4.Image = CType(resources.GetObject("Button_4.Image"), System.Drawing.Image)
        Me.Button_4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_4.Location = New System.Drawing.Point(43, 630)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(220, 50)
        Me.Button_4.TabIndex = 323
        Me.Button_4.Text = "1800 Export"
        Me.Button_4.UseVisualStyleBackColor = False
        Me.affichage_texte51_3959.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3959.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3959.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3959.Location = New System.Drawing.Point(40, 20)
        Me.affichage_texte51_3959.Name = "affichage_texte51_3959"
        Me.affichage_texte51_3959.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3959.Size = New System.Drawing.Size(800, 20)
        Me.affichage_texte51_3959.TabIndex = 319
        Me.affichage_texte51_3959.Text = "3959 Tolérances sur flancs de dents suivant ISO 1328-1 (2013) et ISO 1328-2 (1997" & _
            ") - Valeurs en microns"
        Me.affichage_texte51_3959.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_3969.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3969.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3969.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3969.Location = New System.Drawing.Point(40, 510)
        Me.affichage_texte51_3969.Name = "affichage_texte51_3969"
        Me.affichage_texte51_3969.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3969.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3969.TabIndex = 313
        Me.affichage_texte51_3969.Text = "3969 Faux rond"
        Me.affichage_texte51_3969.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3969.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3969.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3969.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3969.Location = New System.Drawing.Point(450, 510)
        Me.affichage_texte51_1_3969.Name = "affichage_texte51_1_3969"
        Me.affichage_texte51_1_3969.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3969.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3969.TabIndex = 314
        Me.affichage_texte51_1_3969.Text = "FrT"
        Me.affichage_texte51_1_3969.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3971.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3971.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3971.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3971.Location = New System.Drawing.Point(40, 580)
        Me.affichage_texte51_3971.Name = "affichage_texte51_3971"
        Me.affichage_texte51_3971.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3971.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3971.TabIndex = 310
        Me.affichage_texte51_3971.Text = "3971 Ecart de saut de dent radial"
        Me.affichage_texte51_3971.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3971.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3971.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3971.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3971.Location = New System.Drawing.Point(450, 580)
        Me.affichage_texte51_1_3971.Name = "affichage_texte51_1_3971"
        Me.affichage_texte51_1_3971.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3971.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3971.TabIndex = 311
        Me.affichage_texte51_1_3971.Text = "f''i"
        Me.affichage_texte51_1_3971.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3970.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3970.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3970.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3970.Location = New System.Drawing.Point(40, 550)
        Me.affichage_texte51_3970.Name = "affichage_texte51_3970"
        Me.affichage_texte51_3970.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3970.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3970.TabIndex = 307
        Me.affichage_texte51_3970.Text = "3970 Ecart compose radial"
        Me.affichage_texte51_3970.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3970.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3970.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3970.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3970.Location = New System.Drawing.Point(450, 550)
        Me.affichage_texte51_1_3970.Name = "affichage_texte51_1_3970"
        Me.affichage_texte51_1_3970.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3970.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3970.TabIndex = 308
        Me.affichage_texte51_1_3970.Text = "F''i"
        Me.affichage_texte51_1_3970.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GroupBox63.Controls.Add(Me.affichage_texte51_3_3966)
        Me.GroupBox63.Controls.Add(Me.affichage_texte51_3_3963)
        Me.GroupBox63.Controls.Add(Me.aff_Fr3)
        Me.GroupBox63.Controls.Add(Me.aff_Pt_fi3)
        Me.GroupBox63.Controls.Add(Me.aff_Gd_Fi3)
        Me.GroupBox63.Controls.Add(Me.affichage_texte51_1222)
        Me.GroupBox63.Controls.Add(Me.aff_qualite3)
        Me.GroupBox63.Controls.Add(Me.aff_d3)
        Me.GroupBox63.Controls.Add(Me.aff_mn3)
        Me.GroupBox63.Controls.Add(Me.aff_FbetaT3)
        Me.GroupBox63.Controls.Add(Me.aff_b3)
        Me.GroupBox63.Controls.Add(Me.aff_ffbetaT3)
        Me.GroupBox63.Controls.Add(Me.aff_Pt_fpT3)
        Me.GroupBox63.Controls.Add(Me.aff_fHbetaT3)
        Me.GroupBox63.Controls.Add(Me.aff_Gd_FpT3)
        Me.GroupBox63.Controls.Add(Me.aff_FalphaT3)
        Me.GroupBox63.Controls.Add(Me.aff_fHalphaT3)
        Me.GroupBox63.Controls.Add(Me.aff_ffalphaT3)
        Me.GroupBox63.Location = New System.Drawing.Point(890, 50)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(158, 630)
        Me.GroupBox63.TabIndex = 305
        Me.affichage_texte51_3_3966.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3_3966.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_3_3966.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3_3966.Location = New System.Drawing.Point(10, 370)
        Me.affichage_texte51_3_3966.Name = "affichage_texte51_3_3966"
        Me.affichage_texte51_3_3966.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3_3966.Size = New System.Drawing.Size(20, 20)
        Me.affichage_texte51_3_3966.TabIndex = 323
        Me.affichage_texte51_3_3966.Text = "±"
        Me.affichage_texte51_3_3966.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.affichage_texte51_3_3963.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3_3963.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_3_3963.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3_3963.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte51_3_3963.Name = "affichage_texte51_3_3963"
        Me.affichage_texte51_3_3963.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3_3963.Size = New System.Drawing.Size(20, 20)
        Me.affichage_texte51_3_3963.TabIndex = 322
        Me.affichage_texte51_3_3963.Text = "±"
        Me.affichage_texte51_3_3963.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.aff_Fr3.AcceptsReturn = True
        Me.aff_Fr3.BackColor = System.Drawing.Color.White
        Me.aff_Fr3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Fr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fr3.ForeColor = System.Drawing.Color.Black
        Me.aff_Fr3.Location = New System.Drawing.Point(35, 460)
        Me.aff_Fr3.MaxLength = 0
        Me.aff_Fr3.Name = "aff_Fr3"
        Me.aff_Fr3.ReadOnly = True
        Me.aff_Fr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fr3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Fr3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Fr3.TabIndex = 307
        Me.aff_Fr3.WordWrap = False
        Me.aff_Pt_fi3.AcceptsReturn = True
        Me.aff_Pt_fi3.BackColor = System.Drawing.Color.White
        Me.aff_Pt_fi3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pt_fi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pt_fi3.ForeColor = System.Drawing.Color.Black
        Me.aff_Pt_fi3.Location = New System.Drawing.Point(35, 530)
        Me.aff_Pt_fi3.MaxLength = 0
        Me.aff_Pt_fi3.Name = "aff_Pt_fi3"
        Me.aff_Pt_fi3.ReadOnly = True
        Me.aff_Pt_fi3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pt_fi3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Pt_fi3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pt_fi3.TabIndex = 306
        Me.aff_Pt_fi3.WordWrap = False
        Me.aff_Gd_Fi3.AcceptsReturn = True
        Me.aff_Gd_Fi3.BackColor = System.Drawing.Color.White
        Me.aff_Gd_Fi3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Gd_Fi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Gd_Fi3.ForeColor = System.Drawing.Color.Black
        Me.aff_Gd_Fi3.Location = New System.Drawing.Point(35, 500)
        Me.aff_Gd_Fi3.MaxLength = 0
        Me.aff_Gd_Fi3.Name = "aff_Gd_Fi3"
        Me.aff_Gd_Fi3.ReadOnly = True
        Me.aff_Gd_Fi3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Gd_Fi3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Gd_Fi3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Gd_Fi3.TabIndex = 305
        Me.aff_Gd_Fi3.WordWrap = False
        Me.affichage_texte51_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1222.Location = New System.Drawing.Point(15, 20)
        Me.affichage_texte51_1222.Name = "affichage_texte51_1222"
        Me.affichage_texte51_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1222.Size = New System.Drawing.Size(140, 20)
        Me.affichage_texte51_1222.TabIndex = 304
        Me.affichage_texte51_1222.Text = "1222 couronne"
        Me.affichage_texte51_1222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.aff_qualite3.BackColor = System.Drawing.Color.White
        Me.aff_qualite3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_qualite3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_qualite3.ForeColor = System.Drawing.Color.Blue
        Me.aff_qualite3.Location = New System.Drawing.Point(35, 50)
        Me.aff_qualite3.Name = "aff_qualite3"
        Me.aff_qualite3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_qualite3.Size = New System.Drawing.Size(100, 25)
        Me.aff_qualite3.TabIndex = 290
        Me.aff_qualite3.Text = "9"
        Me.aff_d3.AcceptsReturn = True
        Me.aff_d3.BackColor = System.Drawing.Color.White
        Me.aff_d3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_d3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d3.ForeColor = System.Drawing.Color.Black
        Me.aff_d3.Location = New System.Drawing.Point(35, 80)
        Me.aff_d3.MaxLength = 0
        Me.aff_d3.Name = "aff_d3"
        Me.aff_d3.ReadOnly = True
        Me.aff_d3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_d3.Size = New System.Drawing.Size(100, 23)
        Me.aff_d3.TabIndex = 291
        Me.aff_d3.WordWrap = False
        Me.aff_mn3.AcceptsReturn = True
        Me.aff_mn3.BackColor = System.Drawing.Color.White
        Me.aff_mn3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn3.ForeColor = System.Drawing.Color.Black
        Me.aff_mn3.Location = New System.Drawing.Point(35, 110)
        Me.aff_mn3.MaxLength = 0
        Me.aff_mn3.Name = "aff_mn3"
        Me.aff_mn3.ReadOnly = True
        Me.aff_mn3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_mn3.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn3.TabIndex = 292
        Me.aff_mn3.WordWrap = False
        Me.aff_FbetaT3.AcceptsReturn = True
        Me.aff_FbetaT3.BackColor = System.Drawing.Color.White
        Me.aff_FbetaT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_FbetaT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_FbetaT3.ForeColor = System.Drawing.Color.Black
        Me.aff_FbetaT3.Location = New System.Drawing.Point(35, 430)
        Me.aff_FbetaT3.MaxLength = 0
        Me.aff_FbetaT3.Name = "aff_FbetaT3"
        Me.aff_FbetaT3.ReadOnly = True
        Me.aff_FbetaT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_FbetaT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_FbetaT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_FbetaT3.TabIndex = 302
        Me.aff_FbetaT3.WordWrap = False
        Me.aff_b3.AcceptsReturn = True
        Me.aff_b3.BackColor = System.Drawing.Color.White
        Me.aff_b3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b3.ForeColor = System.Drawing.Color.Black
        Me.aff_b3.Location = New System.Drawing.Point(35, 140)
        Me.aff_b3.MaxLength = 0
        Me.aff_b3.Name = "aff_b3"
        Me.aff_b3.ReadOnly = True
        Me.aff_b3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_b3.Size = New System.Drawing.Size(100, 23)
        Me.aff_b3.TabIndex = 293
        Me.aff_b3.WordWrap = False
        Me.aff_ffbetaT3.AcceptsReturn = True
        Me.aff_ffbetaT3.BackColor = System.Drawing.Color.White
        Me.aff_ffbetaT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ffbetaT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ffbetaT3.ForeColor = System.Drawing.Color.Black
        Me.aff_ffbetaT3.Location = New System.Drawing.Point(35, 400)
        Me.aff_ffbetaT3.MaxLength = 0
        Me.aff_ffbetaT3.Name = "aff_ffbetaT3"
        Me.aff_ffbetaT3.ReadOnly = True
        Me.aff_ffbetaT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ffbetaT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_ffbetaT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_ffbetaT3.TabIndex = 301
        Me.aff_ffbetaT3.WordWrap = False
        Me.aff_Pt_fpT3.AcceptsReturn = True
        Me.aff_Pt_fpT3.BackColor = System.Drawing.Color.White
        Me.aff_Pt_fpT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pt_fpT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pt_fpT3.ForeColor = System.Drawing.Color.Black
        Me.aff_Pt_fpT3.Location = New System.Drawing.Point(35, 220)
        Me.aff_Pt_fpT3.MaxLength = 0
        Me.aff_Pt_fpT3.Name = "aff_Pt_fpT3"
        Me.aff_Pt_fpT3.ReadOnly = True
        Me.aff_Pt_fpT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pt_fpT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Pt_fpT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pt_fpT3.TabIndex = 295
        Me.aff_Pt_fpT3.WordWrap = False
        Me.aff_fHbetaT3.AcceptsReturn = True
        Me.aff_fHbetaT3.BackColor = System.Drawing.Color.White
        Me.aff_fHbetaT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fHbetaT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_fHbetaT3.ForeColor = System.Drawing.Color.Black
        Me.aff_fHbetaT3.Location = New System.Drawing.Point(35, 370)
        Me.aff_fHbetaT3.MaxLength = 0
        Me.aff_fHbetaT3.Name = "aff_fHbetaT3"
        Me.aff_fHbetaT3.ReadOnly = True
        Me.aff_fHbetaT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fHbetaT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_fHbetaT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_fHbetaT3.TabIndex = 300
        Me.aff_fHbetaT3.WordWrap = False
        Me.aff_Gd_FpT3.AcceptsReturn = True
        Me.aff_Gd_FpT3.BackColor = System.Drawing.Color.White
        Me.aff_Gd_FpT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Gd_FpT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Gd_FpT3.ForeColor = System.Drawing.Color.Black
        Me.aff_Gd_FpT3.Location = New System.Drawing.Point(35, 250)
        Me.aff_Gd_FpT3.MaxLength = 0
        Me.aff_Gd_FpT3.Name = "aff_Gd_FpT3"
        Me.aff_Gd_FpT3.ReadOnly = True
        Me.aff_Gd_FpT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Gd_FpT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_Gd_FpT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Gd_FpT3.TabIndex = 296
        Me.aff_Gd_FpT3.WordWrap = False
        Me.aff_FalphaT3.AcceptsReturn = True
        Me.aff_FalphaT3.BackColor = System.Drawing.Color.White
        Me.aff_FalphaT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_FalphaT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_FalphaT3.ForeColor = System.Drawing.Color.Black
        Me.aff_FalphaT3.Location = New System.Drawing.Point(35, 340)
        Me.aff_FalphaT3.MaxLength = 0
        Me.aff_FalphaT3.Name = "aff_FalphaT3"
        Me.aff_FalphaT3.ReadOnly = True
        Me.aff_FalphaT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_FalphaT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_FalphaT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_FalphaT3.TabIndex = 299
        Me.aff_FalphaT3.WordWrap = False
        Me.aff_fHalphaT3.AcceptsReturn = True
        Me.aff_fHalphaT3.BackColor = System.Drawing.Color.White
        Me.aff_fHalphaT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fHalphaT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_fHalphaT3.ForeColor = System.Drawing.Color.Black
        Me.aff_fHalphaT3.Location = New System.Drawing.Point(35, 280)
        Me.aff_fHalphaT3.MaxLength = 0
        Me.aff_fHalphaT3.Name = "aff_fHalphaT3"
        Me.aff_fHalphaT3.ReadOnly = True
        Me.aff_fHalphaT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fHalphaT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_fHalphaT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_fHalphaT3.TabIndex = 297
        Me.aff_fHalphaT3.WordWrap = False
        Me.aff_ffalphaT3.AcceptsReturn = True
        Me.aff_ffalphaT3.BackColor = System.Drawing.Color.White
        Me.aff_ffalphaT3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ffalphaT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ffalphaT3.ForeColor = System.Drawing.Color.Black
        Me.aff_ffalphaT3.Location = New System.Drawing.Point(35, 310)
        Me.aff_ffalphaT3.MaxLength = 0
        Me.aff_ffalphaT3.Name = "aff_ffalphaT3"
        Me.aff_ffalphaT3.ReadOnly = True
        Me.aff_ffalphaT3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ffalphaT3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_ffalphaT3.Size = New System.Drawing.Size(100, 23)
        Me.aff_ffalphaT3.TabIndex = 298
        Me.aff_ffalphaT3.WordWrap = False
        Me.affichage_texte51_3968.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3968.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3968.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3968.Location = New System.Drawing.Point(40, 480)
        Me.affichage_texte51_3968.Name = "affichage_texte51_3968"
        Me.affichage_texte51_3968.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3968.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3968.TabIndex = 274
        Me.affichage_texte51_3968.Text = "3968 Tolérance sur l’écart total d’hélice"
        Me.affichage_texte51_3968.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3968.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3968.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3968.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3968.Location = New System.Drawing.Point(450, 480)
        Me.affichage_texte51_1_3968.Name = "affichage_texte51_1_3968"
        Me.affichage_texte51_1_3968.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3968.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3968.TabIndex = 275
        Me.affichage_texte51_1_3968.Text = "FβT"
        Me.affichage_texte51_1_3968.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3967.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3967.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3967.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3967.Location = New System.Drawing.Point(40, 450)
        Me.affichage_texte51_3967.Name = "affichage_texte51_3967"
        Me.affichage_texte51_3967.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3967.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3967.TabIndex = 271
        Me.affichage_texte51_3967.Text = "3967 Tolérance sur l’écart de forme d’hélice"
        Me.affichage_texte51_3967.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3967.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3967.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3967.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3967.Location = New System.Drawing.Point(450, 450)
        Me.affichage_texte51_1_3967.Name = "affichage_texte51_1_3967"
        Me.affichage_texte51_1_3967.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3967.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3967.TabIndex = 272
        Me.affichage_texte51_1_3967.Text = "ffβT"
        Me.affichage_texte51_1_3967.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3966.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3966.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3966.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3966.Location = New System.Drawing.Point(40, 420)
        Me.affichage_texte51_3966.Name = "affichage_texte51_3966"
        Me.affichage_texte51_3966.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3966.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3966.TabIndex = 268
        Me.affichage_texte51_3966.Text = "3966 Tolérance sur l’écart d’inclinaison de l’hélice"
        Me.affichage_texte51_3966.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3966.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3966.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3966.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3966.Location = New System.Drawing.Point(450, 420)
        Me.affichage_texte51_1_3966.Name = "affichage_texte51_1_3966"
        Me.affichage_texte51_1_3966.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3966.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3966.TabIndex = 269
        Me.affichage_texte51_1_3966.Text = "fHβT"
        Me.affichage_texte51_1_3966.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3965.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3965.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3965.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3965.Location = New System.Drawing.Point(40, 390)
        Me.affichage_texte51_3965.Name = "affichage_texte51_3965"
        Me.affichage_texte51_3965.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3965.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3965.TabIndex = 265
        Me.affichage_texte51_3965.Text = "3965 Tolérance sur l’écart total du profil"
        Me.affichage_texte51_3965.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3965.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3965.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3965.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3965.Location = New System.Drawing.Point(450, 390)
        Me.affichage_texte51_1_3965.Name = "affichage_texte51_1_3965"
        Me.affichage_texte51_1_3965.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3965.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3965.TabIndex = 266
        Me.affichage_texte51_1_3965.Text = "FαT"
        Me.affichage_texte51_1_3965.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3964.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3964.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3964.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3964.Location = New System.Drawing.Point(40, 360)
        Me.affichage_texte51_3964.Name = "affichage_texte51_3964"
        Me.affichage_texte51_3964.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3964.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3964.TabIndex = 260
        Me.affichage_texte51_3964.Text = "3964 Tolérance sur l’écart de forme du profil"
        Me.affichage_texte51_3964.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3964.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3964.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3964.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3964.Location = New System.Drawing.Point(450, 360)
        Me.affichage_texte51_1_3964.Name = "affichage_texte51_1_3964"
        Me.affichage_texte51_1_3964.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3964.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3964.TabIndex = 261
        Me.affichage_texte51_1_3964.Text = "ffαT"
        Me.affichage_texte51_1_3964.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3963.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3963.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3963.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3963.Location = New System.Drawing.Point(40, 330)
        Me.affichage_texte51_3963.Name = "affichage_texte51_3963"
        Me.affichage_texte51_3963.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3963.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3963.TabIndex = 257
        Me.affichage_texte51_3963.Text = "3963 Tolérance sur l’écart d’inclinaison du profil"
        Me.affichage_texte51_3963.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3963.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3963.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3963.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3963.Location = New System.Drawing.Point(450, 330)
        Me.affichage_texte51_1_3963.Name = "affichage_texte51_1_3963"
        Me.affichage_texte51_1_3963.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3963.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3963.TabIndex = 258
        Me.affichage_texte51_1_3963.Text = "fHαT"
        Me.affichage_texte51_1_3963.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3962.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3962.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3962.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3962.Location = New System.Drawing.Point(40, 300)
        Me.affichage_texte51_3962.Name = "affichage_texte51_3962"
        Me.affichage_texte51_3962.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3962.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3962.TabIndex = 254
        Me.affichage_texte51_3962.Text = "3962 Tolérance sur l’écart cumulé de pas total (division)"
        Me.affichage_texte51_3962.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3962.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3962.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3962.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3962.Location = New System.Drawing.Point(450, 300)
        Me.affichage_texte51_1_3962.Name = "affichage_texte51_1_3962"
        Me.affichage_texte51_1_3962.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3962.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3962.TabIndex = 255
        Me.affichage_texte51_1_3962.Text = "FpT"
        Me.affichage_texte51_1_3962.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3961.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3961.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3961.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3961.Location = New System.Drawing.Point(40, 270)
        Me.affichage_texte51_3961.Name = "affichage_texte51_3961"
        Me.affichage_texte51_3961.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3961.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3961.TabIndex = 251
        Me.affichage_texte51_3961.Text = "3961 Tolérance sur l’écart individuel de pas"
        Me.affichage_texte51_3961.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3961.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3961.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3961.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3961.Location = New System.Drawing.Point(450, 270)
        Me.affichage_texte51_1_3961.Name = "affichage_texte51_1_3961"
        Me.affichage_texte51_1_3961.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3961.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3961.TabIndex = 252
        Me.affichage_texte51_1_3961.Text = "fpT"
        Me.affichage_texte51_1_3961.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3048.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3048.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3048.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3048.Location = New System.Drawing.Point(40, 190)
        Me.affichage_texte51_3048.Name = "affichage_texte51_3048"
        Me.affichage_texte51_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3048.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3048.TabIndex = 245
        Me.affichage_texte51_3048.Text = "3048 Largeur de dent"
        Me.affichage_texte51_3048.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3048.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3048.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3048.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3048.Location = New System.Drawing.Point(450, 190)
        Me.affichage_texte51_1_3048.Name = "affichage_texte51_1_3048"
        Me.affichage_texte51_1_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3048.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3048.TabIndex = 246
        Me.affichage_texte51_1_3048.Text = "b"
        Me.affichage_texte51_1_3048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3002.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3002.Location = New System.Drawing.Point(40, 160)
        Me.affichage_texte51_3002.Name = "affichage_texte51_3002"
        Me.affichage_texte51_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3002.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3002.TabIndex = 242
        Me.affichage_texte51_3002.Text = "3002 Module réel"
        Me.affichage_texte51_3002.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3002.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3002.Location = New System.Drawing.Point(450, 160)
        Me.affichage_texte51_1_3002.Name = "affichage_texte51_1_3002"
        Me.affichage_texte51_1_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3002.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3002.TabIndex = 243
        Me.affichage_texte51_1_3002.Text = "mn"
        Me.affichage_texte51_1_3002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3034.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3034.Location = New System.Drawing.Point(40, 130)
        Me.affichage_texte51_3034.Name = "affichage_texte51_3034"
        Me.affichage_texte51_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3034.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3034.TabIndex = 239
        Me.affichage_texte51_3034.Text = "3034 Diamètre primitif"
        Me.affichage_texte51_3034.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3034.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3034.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3034.Location = New System.Drawing.Point(450, 130)
        Me.affichage_texte51_1_3034.Name = "affichage_texte51_1_3034"
        Me.affichage_texte51_1_3034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3034.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3034.TabIndex = 240
        Me.affichage_texte51_1_3034.Text = "d"
        Me.affichage_texte51_1_3034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte51_3960.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_3960.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte51_3960.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_3960.Location = New System.Drawing.Point(40, 100)
        Me.affichage_texte51_3960.Name = "affichage_texte51_3960"
        Me.affichage_texte51_3960.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_3960.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte51_3960.TabIndex = 236
        Me.affichage_texte51_3960.Text = "3960 qualite suivant ISO 1328"
        Me.affichage_texte51_3960.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte51_1_3960.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte51_1_3960.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte51_1_3960.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte51_1_3960.Location = New System.Drawing.Point(450, 100)
        Me.affichage_texte51_1_3960.Name = "affichage_texte51_1_3960"
        Me.affichage_texte51_1_3960.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte51_1_3960.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte51_1_3960.TabIndex = 237
        Me.affichage_texte51_1_3960.Text = "A"
        Me.affichage_texte51_1_3960.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.image_icone1_1)
        Me.TabPage1.Controls.Add(Me.information1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3012)
        Me.TabPage1.Controls.Add(Me.aff_C_deport1_max)
        Me.TabPage1.Controls.Add(Me.aff_C_deport1)
        Me.TabPage1.Controls.Add(Me.aff_C_deport1_min)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3012)
        Me.TabPage1.Controls.Add(Me.chk_utilisation_tol_Wk1)
        Me.TabPage1.Controls.Add(Me.image_icone1_2)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3980)
        Me.TabPage1.Controls.Add(Me.aff_wkn1_max)
        Me.TabPage1.Controls.Add(Me.Command1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3981)
        Me.TabPage1.Controls.Add(Me.aff_C2max_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3160)
        Me.TabPage1.Controls.Add(Me.aff_C4max_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3156)
        Me.TabPage1.Controls.Add(Me.aff_L1max_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3154)
        Me.TabPage1.Controls.Add(Me.aff_C1max_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3153)
        Me.TabPage1.Controls.Add(Me.aff_wkt1_max)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3152)
        Me.TabPage1.Controls.Add(Me.aff_dcmax_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3150)
        Me.TabPage1.Controls.Add(Me.aff_tol_wk1_max)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3020)
        Me.TabPage1.Controls.Add(Me.aff_wkn1_min)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3022)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3982)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3148)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3986)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3146)
        Me.TabPage1.Controls.Add(Me.aff_C2min_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3158)
        Me.TabPage1.Controls.Add(Me.aff_C4min_1)
        Me.TabPage1.Controls.Add(Me.aff_nbkp1)
        Me.TabPage1.Controls.Add(Me.aff_L1min_1)
        Me.TabPage1.Controls.Add(Me.aff_nbkt1)
        Me.TabPage1.Controls.Add(Me.aff_C1min_1)
        Me.TabPage1.Controls.Add(Me.aff_dc_1)
        Me.TabPage1.Controls.Add(Me.aff_wkt1_min)
        Me.TabPage1.Controls.Add(Me.aff_wkn1)
        Me.TabPage1.Controls.Add(Me.aff_dcmin_1)
        Me.TabPage1.Controls.Add(Me.aff_wkt1)
        Me.TabPage1.Controls.Add(Me.aff_tol_wk1_min)
        Me.TabPage1.Controls.Add(Me.aff_dpiget1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_3162)
        Me.TabPage1.Controls.Add(Me.aff_dpigep1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3160)
        Me.TabPage1.Controls.Add(Me.aff_C1_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3158)
        Me.TabPage1.Controls.Add(Me.aff_L1_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3156)
        Me.TabPage1.Controls.Add(Me.aff_C4_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3154)
        Me.TabPage1.Controls.Add(Me.aff_C2_1)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3153)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3146)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3152)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3148)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3150)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3020)
        Me.TabPage1.Controls.Add(Me.affichage_texte1_1_3022)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub
#End Region
End Class
