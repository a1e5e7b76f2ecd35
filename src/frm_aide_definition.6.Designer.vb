Partial Class frm_aide_definition
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me.aff_d_prim2_1.Location = New System.Drawing.Point(105, 5)
		Me.aff_d_prim2_1.MaxLength = 0
		Me.aff_d_prim2_1.Name = "aff_d_prim2_1"
		Me.aff_d_prim2_1.ReadOnly = True
		Me.aff_d_prim2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_d_prim2_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_d_prim2_1.TabIndex = 198
		Me.aff_d_prim2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.aff_d_prim1_1.AcceptsReturn = True
		Me.aff_d_prim1_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_d_prim1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_d_prim1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_d_prim1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.aff_d_prim1_1.Location = New System.Drawing.Point(5, 5)
		Me.aff_d_prim1_1.MaxLength = 0
		Me.aff_d_prim1_1.Name = "aff_d_prim1_1"
		Me.aff_d_prim1_1.ReadOnly = True
		Me.aff_d_prim1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_d_prim1_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_d_prim1_1.TabIndex = 196
		Me.aff_d_prim1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.aff_d_tete1_1.AcceptsReturn = True
		Me.aff_d_tete1_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_d_tete1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_d_tete1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_d_tete1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.aff_d_tete1_1.Location = New System.Drawing.Point(5, 35)
		Me.aff_d_tete1_1.MaxLength = 0
		Me.aff_d_tete1_1.Name = "aff_d_tete1_1"
		Me.aff_d_tete1_1.ReadOnly = True
		Me.aff_d_tete1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_d_tete1_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_d_tete1_1.TabIndex = 197
		Me.aff_d_tete1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.aff_d_tete2_1.AcceptsReturn = True
		Me.aff_d_tete2_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_d_tete2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_d_tete2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_d_tete2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.aff_d_tete2_1.Location = New System.Drawing.Point(105, 35)
		Me.aff_d_tete2_1.MaxLength = 0
		Me.aff_d_tete2_1.Name = "aff_d_tete2_1"
		Me.aff_d_tete2_1.ReadOnly = True
		Me.aff_d_tete2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_d_tete2_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_d_tete2_1.TabIndex = 199
		Me.aff_d_tete2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.aff_rendement_1.BackColor = System.Drawing.Color.White
		Me.aff_rendement_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.aff_rendement_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_rendement_1.ForeColor = System.Drawing.Color.Blue
		Me.aff_rendement_1.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1"})
		Me.aff_rendement_1.Location = New System.Drawing.Point(60, 400)
		Me.aff_rendement_1.Name = "aff_rendement_1"
		Me.aff_rendement_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_rendement_1.Size = New System.Drawing.Size(90, 25)
		Me.aff_rendement_1.TabIndex = 264
		Me.aff_rendement_1.Text = "1"
		Me.aff_w2_1.AcceptsReturn = True
		Me.aff_w2_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_w2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_w2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_w2_1.ForeColor = System.Drawing.Color.Black
		Me.aff_w2_1.Location = New System.Drawing.Point(110, 340)
		Me.aff_w2_1.MaxLength = 0
		Me.aff_w2_1.Name = "aff_w2_1"
		Me.aff_w2_1.ReadOnly = True
		Me.aff_w2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_w2_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_w2_1.TabIndex = 202
		Me.aff_w2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.aff_w1_1.AcceptsReturn = True
		Me.aff_w1_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_w1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_w1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_w1_1.ForeColor = System.Drawing.Color.Black
		Me.aff_w1_1.Location = New System.Drawing.Point(10, 340)
		Me.aff_w1_1.MaxLength = 0
		Me.aff_w1_1.Name = "aff_w1_1"
		Me.aff_w1_1.ReadOnly = True
		Me.aff_w1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_w1_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_w1_1.TabIndex = 201
		Me.aff_w1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.aff_r1_P100_2.AcceptsReturn = True
		Me.aff_r1_P100_2.BackColor = System.Drawing.SystemColors.Window
		Me.aff_r1_P100_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_r1_P100_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_r1_P100_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.aff_r1_P100_2.Location = New System.Drawing.Point(109, 211)
		Me.aff_r1_P100_2.MaxLength = 0
		Me.aff_r1_P100_2.Name = "aff_r1_P100_2"
		Me.aff_r1_P100_2.ReadOnly = True
		Me.aff_r1_P100_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_r1_P100_2.Size = New System.Drawing.Size(90, 23)
		Me.aff_r1_P100_2.TabIndex = 195
		Me.aff_r1_P100_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.aff_Z2_1.AcceptsReturn = True
		Me.aff_Z2_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_Z2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_Z2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Z2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.aff_Z2_1.Location = New System.Drawing.Point(110, 140)
		Me.aff_Z2_1.MaxLength = 0
		Me.aff_Z2_1.Name = "aff_Z2_1"
		Me.aff_Z2_1.ReadOnly = True
		Me.aff_Z2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Z2_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_Z2_1.TabIndex = 194
		Me.aff_Z2_1.Text = "41"
		Me.aff_Z2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.aff_Z1_1.AcceptsReturn = True
		Me.aff_Z1_1.BackColor = System.Drawing.SystemColors.Window
		Me.aff_Z1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.aff_Z1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aff_Z1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.aff_Z1_1.Location = New System.Drawing.Point(10, 140)
		Me.aff_Z1_1.MaxLength = 0
		Me.aff_Z1_1.Name = "aff_Z1_1"
		Me.aff_Z1_1.ReadOnly = True
		Me.aff_Z1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aff_Z1_1.Size = New System.Drawing.Size(90, 23)
		Me.aff_Z1_1.TabIndex = 193
		Me.aff_Z1_1.Text = "11"
		Me.aff_Z1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.affichage_texte_1_3062.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_1_3062.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_1_3062.ForeColor = System.Drawing.SystemColors.ControlText
		Me.affichage_texte_1_3062.Location = New System.Drawing.Point(0, 450)
		Me.affichage_texte_1_3062.Name = "affichage_texte_1_3062"
		Me.affichage_texte_1_3062.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_1_3062.Size = New System.Drawing.Size(220, 20)
		Me.affichage_texte_1_3062.TabIndex = 177
		Me.affichage_texte_1_3062.Text = "3062 réduction étage"
		Me.affichage_texte_1_3062.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte_1_3364.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_1_3364.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_1_3364.ForeColor = System.Drawing.SystemColors.ControlText
		Me.affichage_texte_1_3364.Location = New System.Drawing.Point(0, 550)
		Me.affichage_texte_1_3364.Name = "affichage_texte_1_3364"
		Me.affichage_texte_1_3364.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_1_3364.Size = New System.Drawing.Size(180, 20)
		Me.affichage_texte_1_3364.TabIndex = 176
		Me.affichage_texte_1_3364.Text = "3364 Entraxe obtenu"
		Me.affichage_texte_1_3364.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte_1_3420.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_1_3420.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_1_3420.ForeColor = System.Drawing.SystemColors.ControlText
		Me.affichage_texte_1_3420.Location = New System.Drawing.Point(0, 620)
		Me.affichage_texte_1_3420.Name = "affichage_texte_1_3420"
		Me.affichage_texte_1_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_1_3420.Size = New System.Drawing.Size(150, 20)
		Me.affichage_texte_1_3420.TabIndex = 174
		Me.affichage_texte_1_3420.Text = "3420 couple"
		Me.affichage_texte_1_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Panel2.Controls.Add(Me.Panel21)
		Me.Panel2.Controls.Add(Me.Picture2)
		Me.Panel2.Location = New System.Drawing.Point(0, 1000)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(1300, 600)
		Me.Panel2.TabIndex = 145
		Me.Panel21.Controls.Add(Me.GroupBox1)
		Me.Panel21.Controls.Add(Me.Check_3)
		Me.Panel21.Controls.Add(Me.Shape1_5)
		Me.Panel21.Controls.Add(Me.Check_5)
		Me.Panel21.Controls.Add(Me.Check_62)
		Me.Panel21.Controls.Add(Me.Shape1_4)
		Me.Panel21.Controls.Add(Me.aff_gs1_max)
		Me.Panel21.Controls.Add(Me.Shape1_3)
		Me.Panel21.Controls.Add(Me.btn_information_2530)
		Me.Panel21.Controls.Add(Me.Label3_3)
		Me.Panel21.Controls.Add(Me.aff_gs2_max)
		Me.Panel21.Controls.Add(Me.Shape1_2)
		Me.Panel21.Controls.Add(Me.btn_information_2540)
		Me.Panel21.Controls.Add(Me.Label3_4)
		Me.Panel21.Controls.Add(Me.Check_1)
		Me.Panel21.Controls.Add(Me.Shape1_1)
		Me.Panel21.Controls.Add(Me.btn_information_2550)
		Me.Panel21.Controls.Add(Me.btn_information_2590)
		Me.Panel21.Controls.Add(Me.Check_4)
		Me.Panel21.Controls.Add(Me.aff_epsilonG_min)
		Me.Panel21.Controls.Add(Me.btn_information_2560)
		Me.Panel21.Controls.Add(Me.btn_information_2580)
		Me.Panel21.Controls.Add(Me.Check_61)
		Me.Panel21.Controls.Add(Me.Check_2)
		Me.Panel21.Controls.Add(Me.btn_information_2570)
		Me.Panel21.Location = New System.Drawing.Point(10, 10)
		Me.Panel21.Name = "Panel21"
		Me.Panel21.Size = New System.Drawing.Size(600, 580)
		Me.Panel21.TabIndex = 164
		Me.Picture2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.Picture2.AutoScroll = True
		Me.Picture2.BackColor = System.Drawing.Color.White
		Me.Picture2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Picture2.Controls.Add(Me.Label2)
		Me.Picture2.Controls.Add(Me.TrackBar21)
		Me.Picture2.Controls.Add(Me.Frame6)
		Me.Picture2.Controls.Add(Me.button21)
		Me.Picture2.Controls.Add(Me.button22)
		Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture2.ForeColor = System.Drawing.Color.Black
		Me.Picture2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Picture2.Location = New System.Drawing.Point(689, 10)
		Me.Picture2.Name = "Picture2"
		Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture2.Size = New System.Drawing.Size(600, 580)
		Me.Picture2.TabIndex = 144
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(7, 477)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(63, 14)
		Me.Label2.TabIndex = 159
		Me.Label2.Text = "Zoom"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.TrackBar21.LargeChange = 1
		Me.TrackBar21.Location = New System.Drawing.Point(10, 510)
		Me.TrackBar21.Maximum = 100
		Me.TrackBar21.Name = "TrackBar21"
		Me.TrackBar21.Size = New System.Drawing.Size(150, 56)
		Me.TrackBar21.TabIndex = 158
		Me.TrackBar21.Value = 50
		Me.Panel3.Controls.Add(Me.Panel32)
		Me.Panel3.Controls.Add(Me.Panel31)
		Me.Panel3.Location = New System.Drawing.Point(0, 1700)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(1300, 600)
		Me.Panel3.TabIndex = 146
		Me.Panel32.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.Panel32.Controls.Add(Me.grille)
		Me.Panel32.Controls.Add(Me.nom_14)
		Me.Panel32.Controls.Add(Me.nom_8)
		Me.Panel32.Controls.Add(Me.nom_7)
		Me.Panel32.Controls.Add(Me.nom_6)
		Me.Panel32.Controls.Add(Me.nom_5)
		Me.Panel32.Controls.Add(Me.nom_4)
		Me.Panel32.Controls.Add(Me.nom_3)
		Me.Panel32.Controls.Add(Me.nom_2)
		Me.Panel32.Controls.Add(Me.nom_9)
		Me.Panel32.Controls.Add(Me.nom_10)
		Me.Panel32.Controls.Add(Me.nom_11)
		Me.Panel32.Controls.Add(Me.nom_12)
		Me.Panel32.Controls.Add(Me.nom_13)
		Me.Panel32.Controls.Add(Me.nom_1)
		Me.Panel32.Controls.Add(Me.Label7)
		Me.Panel32.Controls.Add(Me.Label8)
		Me.Panel32.Controls.Add(Me.TrackBar_echelle)
		Me.Panel32.Controls.Add(Me.barre14)
		Me.Panel32.Controls.Add(Me.barre7)
		Me.Panel32.Controls.Add(Me.barre8)
		Me.Panel32.Controls.Add(Me.barre5)
		Me.Panel32.Controls.Add(Me.barre6)
		Me.Panel32.Controls.Add(Me.barre3)
		Me.Panel32.Controls.Add(Me.barre4)
		Me.Panel32.Controls.Add(Me.barre1)
		Me.Panel32.Controls.Add(Me.barre2)
		Me.Panel32.Controls.Add(Me.barre10)
		Me.Panel32.Controls.Add(Me.barre9)
		Me.Panel32.Controls.Add(Me.barre12)
		Me.Panel32.Controls.Add(Me.barre11)
		Me.Panel32.Controls.Add(Me.barre13)
		Me.Panel32.Controls.Add(Me.ligne_0)
		Me.Panel32.Controls.Add(Me.ligne_9)
		Me.Panel32.Controls.Add(Me.ligne_6)
		Me.Panel32.Controls.Add(Me.ligne_5)
		Me.Panel32.Controls.Add(Me.ligne_4)
		Me.Panel32.Controls.Add(Me.ligne_8)
		Me.Panel32.Controls.Add(Me.ligne_7)
		Me.Panel32.Controls.Add(Me.ligne_1)
		Me.Panel32.Controls.Add(Me.ligne_2)
		Me.Panel32.Controls.Add(Me.ligne_3)
		Me.Panel32.Controls.Add(Me.Label9)
		Me.Panel32.Controls.Add(Me.affichage_texte_20)
		Me.Panel32.Controls.Add(Me.Label10)
		Me.Panel32.Controls.Add(Me.valeur_7)
		Me.Panel32.Controls.Add(Me.valeur_8)
		Me.Panel32.Controls.Add(Me.valeur_5)
		Me.Panel32.Controls.Add(Me.valeur_6)
		Me.Panel32.Controls.Add(Me.valeur_3)
		Me.Panel32.Controls.Add(Me.valeur_4)
		Me.Panel32.Controls.Add(Me.valeur_1)
		Me.Panel32.Controls.Add(Me.valeur_2)
		Me.Panel32.Controls.Add(Me.valeur_10)
		Me.Panel32.Controls.Add(Me.valeur_9)
		Me.Panel32.Controls.Add(Me.valeur_12)
		Me.Panel32.Controls.Add(Me.valeur_11)
		Me.Panel32.Controls.Add(Me.valeur_13)
		Me.Panel32.Controls.Add(Me.valeur_14)
		Me.Panel32.Location = New System.Drawing.Point(688, 10)
		Me.Panel32.Name = "Panel32"
		Me.Panel32.Size = New System.Drawing.Size(600, 580)
		Me.Panel32.TabIndex = 1
		Me.grille.BackgroundColor = System.Drawing.SystemColors.Control
		Me.grille.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.grille.Location = New System.Drawing.Point(10, 10)
		Me.grille.Name = "grille"
		Me.grille.RowHeadersVisible = False
		Me.grille.RowHeadersWidth = 51
		Me.grille.RowTemplate.Height = 24
		Me.grille.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		Me.grille.Size = New System.Drawing.Size(60, 560)
		Me.grille.TabIndex = 48
		Me.grille.Visible = False
		Me.nom_14.BackColor = System.Drawing.Color.Transparent
		Me.nom_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_14.Location = New System.Drawing.Point(10, 420)
		Me.nom_14.Name = "nom_14"
		Me.nom_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_14.Size = New System.Drawing.Size(180, 20)
		Me.nom_14.TabIndex = 192
		Me.nom_14.Text = "** vide **"
		Me.nom_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_14.Visible = False
		Me.nom_8.BackColor = System.Drawing.Color.Transparent
		Me.nom_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_8.Location = New System.Drawing.Point(10, 300)
		Me.nom_8.Name = "nom_8"
		Me.nom_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_8.Size = New System.Drawing.Size(180, 20)
		Me.nom_8.TabIndex = 191
		Me.nom_8.Text = "longueur approche"
		Me.nom_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_7.BackColor = System.Drawing.Color.Transparent
		Me.nom_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_7.Location = New System.Drawing.Point(10, 280)
		Me.nom_7.Name = "nom_7"
		Me.nom_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_7.Size = New System.Drawing.Size(180, 20)
		Me.nom_7.TabIndex = 190
		Me.nom_7.Text = "rayon sommet dent"
		Me.nom_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_6.BackColor = System.Drawing.Color.Transparent
		Me.nom_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_6.Location = New System.Drawing.Point(10, 260)
		Me.nom_6.Name = "nom_6"
		Me.nom_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_6.Size = New System.Drawing.Size(180, 20)
		Me.nom_6.TabIndex = 189
		Me.nom_6.Text = "rayon pied dent"
		Me.nom_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_5.BackColor = System.Drawing.Color.Transparent
		Me.nom_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_5.Location = New System.Drawing.Point(10, 240)
		Me.nom_5.Name = "nom_5"
		Me.nom_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_5.Size = New System.Drawing.Size(180, 20)
		Me.nom_5.TabIndex = 188
		Me.nom_5.Text = "coef. déport"
		Me.nom_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_4.BackColor = System.Drawing.Color.Transparent
		Me.nom_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_4.Location = New System.Drawing.Point(10, 220)
		Me.nom_4.Name = "nom_4"
		Me.nom_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_4.Size = New System.Drawing.Size(180, 20)
		Me.nom_4.TabIndex = 187
		Me.nom_4.Text = "hauteur de dent"
		Me.nom_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_3.BackColor = System.Drawing.Color.Transparent
		Me.nom_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_3.Location = New System.Drawing.Point(10, 200)
		Me.nom_3.Name = "nom_3"
		Me.nom_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_3.Size = New System.Drawing.Size(180, 20)
		Me.nom_3.TabIndex = 186
		Me.nom_3.Text = "angle hélice"
		Me.nom_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_2.BackColor = System.Drawing.Color.Transparent
		Me.nom_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_2.Location = New System.Drawing.Point(10, 180)
		Me.nom_2.Name = "nom_2"
		Me.nom_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_2.Size = New System.Drawing.Size(180, 20)
		Me.nom_2.TabIndex = 185
		Me.nom_2.Text = "angle pression"
		Me.nom_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_9.BackColor = System.Drawing.Color.Transparent
		Me.nom_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_9.Location = New System.Drawing.Point(10, 320)
		Me.nom_9.Name = "nom_9"
		Me.nom_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_9.Size = New System.Drawing.Size(180, 20)
		Me.nom_9.TabIndex = 183
		Me.nom_9.Text = "longueur retraite"
		Me.nom_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_10.BackColor = System.Drawing.Color.Transparent
		Me.nom_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_10.Location = New System.Drawing.Point(10, 340)
		Me.nom_10.Name = "nom_10"
		Me.nom_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_10.Size = New System.Drawing.Size(180, 20)
		Me.nom_10.TabIndex = 182
		Me.nom_10.Text = "jeu de battement"
		Me.nom_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_11.BackColor = System.Drawing.Color.Transparent
		Me.nom_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_11.Location = New System.Drawing.Point(10, 360)
		Me.nom_11.Name = "nom_11"
		Me.nom_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_11.Size = New System.Drawing.Size(180, 20)
		Me.nom_11.TabIndex = 181
		Me.nom_11.Text = "coef. frottement"
		Me.nom_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_12.BackColor = System.Drawing.Color.Transparent
		Me.nom_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_12.Location = New System.Drawing.Point(10, 380)
		Me.nom_12.Name = "nom_12"
		Me.nom_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_12.Size = New System.Drawing.Size(180, 20)
		Me.nom_12.TabIndex = 180
		Me.nom_12.Text = "précision denture"
		Me.nom_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_13.BackColor = System.Drawing.Color.Transparent
		Me.nom_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_13.Location = New System.Drawing.Point(10, 400)
		Me.nom_13.Name = "nom_13"
		Me.nom_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_13.Size = New System.Drawing.Size(180, 20)
		Me.nom_13.TabIndex = 179
		Me.nom_13.Text = "largeur de dent"
		Me.nom_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.nom_1.BackColor = System.Drawing.Color.Transparent
		Me.nom_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.nom_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nom_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nom_1.Location = New System.Drawing.Point(10, 160)
		Me.nom_1.Name = "nom_1"
		Me.nom_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nom_1.Size = New System.Drawing.Size(180, 20)
		Me.nom_1.TabIndex = 184
		Me.nom_1.Text = "module"
		Me.nom_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(120, 50)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(400, 20)
		Me.Label7.TabIndex = 220
		Me.Label7.Text = "Tendance à adopter pour les caractéristiques denture"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(280, 490)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(63, 20)
		Me.Label8.TabIndex = 219
		Me.Label8.Text = "Zoom"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.TrackBar_echelle.BackColor = System.Drawing.SystemColors.Control
		Me.TrackBar_echelle.LargeChange = 1
		Me.TrackBar_echelle.Location = New System.Drawing.Point(220, 520)
		Me.TrackBar_echelle.Maximum = 100
		Me.TrackBar_echelle.Name = "TrackBar_echelle"
		Me.TrackBar_echelle.Size = New System.Drawing.Size(180, 56)
		Me.TrackBar_echelle.TabIndex = 218
		Me.TrackBar_echelle.Value = 50
		Me.barre14.BackColor = System.Drawing.Color.Red
		Me.barre14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre14.Location = New System.Drawing.Point(310, 420)
		Me.barre14.Name = "barre14"
		Me.barre14.Size = New System.Drawing.Size(67, 15)
		Me.barre14.TabIndex = 194
		Me.barre14.Visible = False
		Me.barre7.BackColor = System.Drawing.Color.Red
		Me.barre7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre7.Location = New System.Drawing.Point(310, 280)
		Me.barre7.Name = "barre7"
		Me.barre7.Size = New System.Drawing.Size(67, 15)
		Me.barre7.TabIndex = 195
		Me.barre8.BackColor = System.Drawing.Color.Red
		Me.barre8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre8.Location = New System.Drawing.Point(310, 300)
		Me.barre8.Name = "barre8"
		Me.barre8.Size = New System.Drawing.Size(67, 15)
		Me.barre8.TabIndex = 196
		Me.barre5.BackColor = System.Drawing.Color.Red
		Me.barre5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre5.Location = New System.Drawing.Point(310, 240)
		Me.barre5.Name = "barre5"
		Me.barre5.Size = New System.Drawing.Size(67, 15)
		Me.barre5.TabIndex = 197
		Me.barre6.BackColor = System.Drawing.Color.Red
		Me.barre6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre6.Location = New System.Drawing.Point(310, 260)
		Me.barre6.Name = "barre6"
		Me.barre6.Size = New System.Drawing.Size(67, 15)
		Me.barre6.TabIndex = 198
		Me.barre3.BackColor = System.Drawing.Color.Red
		Me.barre3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre3.Location = New System.Drawing.Point(310, 200)
		Me.barre3.Name = "barre3"
		Me.barre3.Size = New System.Drawing.Size(67, 15)
		Me.barre3.TabIndex = 199
		Me.barre4.BackColor = System.Drawing.Color.Red
		Me.barre4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre4.Location = New System.Drawing.Point(310, 220)
		Me.barre4.Name = "barre4"
		Me.barre4.Size = New System.Drawing.Size(67, 15)
		Me.barre4.TabIndex = 200
		Me.barre1.BackColor = System.Drawing.Color.Red
		Me.barre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre1.Location = New System.Drawing.Point(310, 160)
		Me.barre1.Name = "barre1"
		Me.barre1.Size = New System.Drawing.Size(67, 15)
		Me.barre1.TabIndex = 201
		Me.barre2.BackColor = System.Drawing.Color.Red
		Me.barre2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre2.Location = New System.Drawing.Point(310, 180)
		Me.barre2.Name = "barre2"
		Me.barre2.Size = New System.Drawing.Size(67, 15)
		Me.barre2.TabIndex = 202
		Me.barre10.BackColor = System.Drawing.Color.Red
		Me.barre10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre10.Location = New System.Drawing.Point(310, 340)
		Me.barre10.Name = "barre10"
		Me.barre10.Size = New System.Drawing.Size(67, 15)
		Me.barre10.TabIndex = 203
		Me.barre9.BackColor = System.Drawing.Color.Red
		Me.barre9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre9.Location = New System.Drawing.Point(310, 320)
		Me.barre9.Name = "barre9"
		Me.barre9.Size = New System.Drawing.Size(67, 15)
		Me.barre9.TabIndex = 204
		Me.barre12.BackColor = System.Drawing.Color.Red
		Me.barre12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre12.Location = New System.Drawing.Point(310, 380)
		Me.barre12.Name = "barre12"
		Me.barre12.Size = New System.Drawing.Size(67, 15)
		Me.barre12.TabIndex = 205
		Me.barre11.BackColor = System.Drawing.Color.Red
		Me.barre11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre11.Location = New System.Drawing.Point(310, 360)
		Me.barre11.Name = "barre11"
		Me.barre11.Size = New System.Drawing.Size(67, 15)
		Me.barre11.TabIndex = 206
		Me.barre13.BackColor = System.Drawing.Color.Red
		Me.barre13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.barre13.Location = New System.Drawing.Point(310, 400)
		Me.barre13.Name = "barre13"
		Me.barre13.Size = New System.Drawing.Size(67, 15)
		Me.barre13.TabIndex = 207
		Me.ligne_0.BackColor = System.Drawing.Color.Black
		Me.ligne_0.Location = New System.Drawing.Point(190, 150)
		Me.ligne_0.Name = "ligne_0"
		Me.ligne_0.Size = New System.Drawing.Size(1, 300)
		Me.ligne_0.TabIndex = 208
		Me.ligne_9.BackColor = System.Drawing.SystemColors.WindowText
		Me.ligne_9.Location = New System.Drawing.Point(160, 150)
		Me.ligne_9.Name = "ligne_9"
		Me.ligne_9.Size = New System.Drawing.Size(350, 1)
		Me.ligne_9.TabIndex = 209
		Me.ligne_6.BackColor = System.Drawing.SystemColors.WindowText
		Me.ligne_6.Location = New System.Drawing.Point(370, 150)
		Me.ligne_6.Name = "ligne_6"
		Me.ligne_6.Size = New System.Drawing.Size(1, 300)
		Me.ligne_6.TabIndex = 210
		Me.ligne_5.BackColor = System.Drawing.SystemColors.WindowText
		Me.ligne_5.Location = New System.Drawing.Point(340, 150)
		Me.ligne_5.Name = "ligne_5"
		Me.ligne_5.Size = New System.Drawing.Size(1, 300)
		Me.ligne_5.TabIndex = 211
		Me.ligne_4.BackColor = System.Drawing.Color.Black
		Me.ligne_4.Location = New System.Drawing.Point(310, 150)
		Me.ligne_4.Name = "ligne_4"
		Me.ligne_4.Size = New System.Drawing.Size(1, 300)
		Me.ligne_4.TabIndex = 212
		Me.ligne_8.BackColor = System.Drawing.Color.Black
		Me.ligne_8.Location = New System.Drawing.Point(430, 150)
		Me.ligne_8.Name = "ligne_8"
		Me.ligne_8.Size = New System.Drawing.Size(1, 300)
		Me.ligne_8.TabIndex = 213
		Me.ligne_7.BackColor = System.Drawing.SystemColors.WindowText
		Me.ligne_7.Location = New System.Drawing.Point(400, 150)
		Me.ligne_7.Name = "ligne_7"
		Me.ligne_7.Size = New System.Drawing.Size(1, 300)
		Me.ligne_7.TabIndex = 214
		Me.ligne_1.BackColor = System.Drawing.Color.Black
		Me.ligne_1.Location = New System.Drawing.Point(220, 150)
		Me.ligne_1.Name = "ligne_1"
		Me.ligne_1.Size = New System.Drawing.Size(1, 300)
		Me.ligne_1.TabIndex = 215
		Me.ligne_2.BackColor = System.Drawing.Color.Black
		Me.ligne_2.Location = New System.Drawing.Point(250, 150)
		Me.ligne_2.Name = "ligne_2"
		Me.ligne_2.Size = New System.Drawing.Size(1, 300)
		Me.ligne_2.TabIndex = 216
		Me.ligne_3.BackColor = System.Drawing.SystemColors.WindowText
		Me.ligne_3.Location = New System.Drawing.Point(280, 150)
		Me.ligne_3.Name = "ligne_3"
		Me.ligne_3.Size = New System.Drawing.Size(1, 300)
		Me.ligne_3.TabIndex = 217
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(170, 120)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(110, 20)
		Me.Label9.TabIndex = 165
		Me.Label9.Text = "<- à diminuer"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.affichage_texte_20.BackColor = System.Drawing.Color.Transparent
		Me.affichage_texte_20.Cursor = System.Windows.Forms.Cursors.Default
		Me.affichage_texte_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.affichage_texte_20.Location = New System.Drawing.Point(290, 120)
		Me.affichage_texte_20.Name = "affichage_texte_20"
		Me.affichage_texte_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.affichage_texte_20.Size = New System.Drawing.Size(40, 20)
		Me.affichage_texte_20.TabIndex = 164
		Me.affichage_texte_20.Text = "0"
		Me.affichage_texte_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(340, 120)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(110, 20)
		Me.Label10.TabIndex = 163
		Me.Label10.Text = "à augmenter ->"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.valeur_7.BackColor = System.Drawing.Color.Transparent
		Me.valeur_7.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_7.Enabled = False
		Me.valeur_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_7.Location = New System.Drawing.Point(380, 280)
		Me.valeur_7.Name = "valeur_7"
		Me.valeur_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_7.Size = New System.Drawing.Size(106, 20)
		Me.valeur_7.TabIndex = 178
		Me.valeur_7.Tag = "17"
		Me.valeur_7.Text = "0"
		Me.valeur_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_8.BackColor = System.Drawing.Color.Transparent
		Me.valeur_8.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_8.Enabled = False
		Me.valeur_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_8.Location = New System.Drawing.Point(380, 300)
		Me.valeur_8.Name = "valeur_8"
		Me.valeur_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_8.Size = New System.Drawing.Size(106, 20)
		Me.valeur_8.TabIndex = 177
		Me.valeur_8.Tag = "18"
		Me.valeur_8.Text = "0"
		Me.valeur_8.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_5.BackColor = System.Drawing.Color.Transparent
		Me.valeur_5.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_5.Enabled = False
		Me.valeur_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_5.Location = New System.Drawing.Point(380, 240)
		Me.valeur_5.Name = "valeur_5"
		Me.valeur_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_5.Size = New System.Drawing.Size(106, 20)
		Me.valeur_5.TabIndex = 176
		Me.valeur_5.Tag = "15"
		Me.valeur_5.Text = "0"
		Me.valeur_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_6.BackColor = System.Drawing.Color.Transparent
		Me.valeur_6.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_6.Enabled = False
		Me.valeur_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_6.Location = New System.Drawing.Point(380, 260)
		Me.valeur_6.Name = "valeur_6"
		Me.valeur_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_6.Size = New System.Drawing.Size(106, 20)
		Me.valeur_6.TabIndex = 175
		Me.valeur_6.Tag = "16"
		Me.valeur_6.Text = "0"
		Me.valeur_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_3.BackColor = System.Drawing.Color.Transparent
		Me.valeur_3.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_3.Enabled = False
		Me.valeur_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_3.Location = New System.Drawing.Point(380, 200)
		Me.valeur_3.Name = "valeur_3"
		Me.valeur_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_3.Size = New System.Drawing.Size(106, 20)
		Me.valeur_3.TabIndex = 174
		Me.valeur_3.Tag = "13"
		Me.valeur_3.Text = "0"
		Me.valeur_3.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_4.BackColor = System.Drawing.Color.Transparent
		Me.valeur_4.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_4.Enabled = False
		Me.valeur_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_4.Location = New System.Drawing.Point(380, 220)
		Me.valeur_4.Name = "valeur_4"
		Me.valeur_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_4.Size = New System.Drawing.Size(106, 20)
		Me.valeur_4.TabIndex = 173
		Me.valeur_4.Tag = "14"
		Me.valeur_4.Text = "0"
		Me.valeur_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_1.BackColor = System.Drawing.Color.Transparent
		Me.valeur_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_1.Enabled = False
		Me.valeur_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.valeur_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_1.Location = New System.Drawing.Point(380, 160)
		Me.valeur_1.Name = "valeur_1"
		Me.valeur_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_1.Size = New System.Drawing.Size(106, 20)
		Me.valeur_1.TabIndex = 172
		Me.valeur_1.Tag = "10"
		Me.valeur_1.Text = "0"
		Me.valeur_1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_2.BackColor = System.Drawing.Color.Transparent
		Me.valeur_2.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_2.Enabled = False
		Me.valeur_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_2.Location = New System.Drawing.Point(380, 180)
		Me.valeur_2.Name = "valeur_2"
		Me.valeur_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_2.Size = New System.Drawing.Size(106, 20)
		Me.valeur_2.TabIndex = 171
		Me.valeur_2.Tag = "11"
		Me.valeur_2.Text = "0"
		Me.valeur_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_10.BackColor = System.Drawing.Color.Transparent
		Me.valeur_10.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_10.Enabled = False
		Me.valeur_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_10.Location = New System.Drawing.Point(380, 340)
		Me.valeur_10.Name = "valeur_10"
		Me.valeur_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_10.Size = New System.Drawing.Size(106, 20)
		Me.valeur_10.TabIndex = 170
		Me.valeur_10.Tag = "20"
		Me.valeur_10.Text = "0"
		Me.valeur_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_9.BackColor = System.Drawing.Color.Transparent
		Me.valeur_9.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_9.Enabled = False
		Me.valeur_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_9.Location = New System.Drawing.Point(380, 320)
		Me.valeur_9.Name = "valeur_9"
		Me.valeur_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_9.Size = New System.Drawing.Size(106, 20)
		Me.valeur_9.TabIndex = 169
		Me.valeur_9.Tag = "19"
		Me.valeur_9.Text = "0"
		Me.valeur_9.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_12.BackColor = System.Drawing.Color.Transparent
		Me.valeur_12.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_12.Enabled = False
		Me.valeur_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_12.Location = New System.Drawing.Point(380, 380)
		Me.valeur_12.Name = "valeur_12"
		Me.valeur_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_12.Size = New System.Drawing.Size(106, 20)
		Me.valeur_12.TabIndex = 168
		Me.valeur_12.Tag = "22"
		Me.valeur_12.Text = "0"
		Me.valeur_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_11.BackColor = System.Drawing.Color.Transparent
		Me.valeur_11.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_11.Enabled = False
		Me.valeur_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_11.Location = New System.Drawing.Point(380, 360)
		Me.valeur_11.Name = "valeur_11"
		Me.valeur_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_11.Size = New System.Drawing.Size(106, 20)
		Me.valeur_11.TabIndex = 167
		Me.valeur_11.Tag = "21"
		Me.valeur_11.Text = "0"
		Me.valeur_11.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_13.BackColor = System.Drawing.Color.Transparent
		Me.valeur_13.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_13.Enabled = False
		Me.valeur_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_13.Location = New System.Drawing.Point(380, 400)
		Me.valeur_13.Name = "valeur_13"
		Me.valeur_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_13.Size = New System.Drawing.Size(106, 20)
		Me.valeur_13.TabIndex = 166
		Me.valeur_13.Tag = "23"
		Me.valeur_13.Text = "0"
		Me.valeur_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_14.BackColor = System.Drawing.Color.Transparent
		Me.valeur_14.Cursor = System.Windows.Forms.Cursors.Default
		Me.valeur_14.Enabled = False
		Me.valeur_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valeur_14.Location = New System.Drawing.Point(380, 420)
		Me.valeur_14.Name = "valeur_14"
		Me.valeur_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valeur_14.Size = New System.Drawing.Size(106, 20)
		Me.valeur_14.TabIndex = 193
		Me.valeur_14.Tag = "24"
		Me.valeur_14.Text = "0"
		Me.valeur_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.valeur_14.Visible = False
		Me.Panel31.Controls.Add(Me.Label5)
		Me.Panel31.Controls.Add(Me.TrackBar8)
		Me.Panel31.Controls.Add(Me.TrackBar7)
		Me.Panel31.Controls.Add(Me.Button31)
		Me.Panel31.Controls.Add(Me.TrackBar6)
		Me.Panel31.Controls.Add(Me.TrackBar5)
		Me.Panel31.Controls.Add(Me.Text1)
		Me.Panel31.Controls.Add(Me.Text2)
		Me.Panel31.Controls.Add(Me.Text3)
		Me.Panel31.Controls.Add(Me.Text4)
		Me.Panel31.Controls.Add(Me.Text5)
		Me.Panel31.Controls.Add(Me.Text6)
		Me.Panel31.Controls.Add(Me.Text7)
		Me.Panel31.Controls.Add(Me.Text8)
		Me.Panel31.Controls.Add(Me.affichage_texte_5)
		Me.Panel31.Controls.Add(Me.affichage_texte_8)
		Me.Panel31.Controls.Add(Me.affichage_texte_4)
		Me.Panel31.Controls.Add(Me.affichage_texte_3)
		Me.Panel31.Controls.Add(Me.affichage_texte_2)
		Me.Panel31.Controls.Add(Me.Label6)
		Me.Panel31.Controls.Add(Me.affichage_texte_6)
		Me.Panel31.Controls.Add(Me.affichage_texte_7)
		Me.Panel31.Controls.Add(Me.Label1_0)
		Me.Panel31.Controls.Add(Me.Label1_2)
		Me.Panel31.Controls.Add(Me.TrackBar4)
		Me.Panel31.Controls.Add(Me.TrackBar3)
		Me.Panel31.Controls.Add(Me.TrackBar2)
		Me.Panel31.Controls.Add(Me.TrackBar1)
		Me.Panel31.Location = New System.Drawing.Point(10, 10)
		Me.Panel31.Name = "Panel31"
		Me.Panel31.Size = New System.Drawing.Size(600, 580)
		Me.Panel31.TabIndex = 0
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(100, 50)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(400, 20)
		Me.Label5.TabIndex = 191
		Me.Label5.Text = "Contraintes du cahier des charges"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.TrackBar8.BackColor = System.Drawing.SystemColors.Control
		Me.TrackBar8.LargeChange = 1
		Me.TrackBar8.Location = New System.Drawing.Point(370, 370)
		Me.TrackBar8.Maximum = 5
		Me.TrackBar8.Name = "TrackBar8"
		Me.TrackBar8.Size = New System.Drawing.Size(180, 56)
		Me.TrackBar8.TabIndex = 186
		Me.TrackBar7.BackColor = System.Drawing.SystemColors.Control
		Me.TrackBar7.LargeChange = 1
		Me.TrackBar7.Location = New System.Drawing.Point(370, 340)
		Me.TrackBar7.Maximum = 5
		Me.TrackBar7.Name = "TrackBar7"
		Me.TrackBar7.Size = New System.Drawing.Size(180, 56)
		Me.TrackBar7.TabIndex = 185
		Me.Button31.BackColor = System.Drawing.Color.Transparent
		Me.Button31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button31.Location = New System.Drawing.Point(140, 510)
		Me.Button31.Name = "Button31"
		Me.Button31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button31.Size = New System.Drawing.Size(300, 30)
		Me.Button31.TabIndex = 165
		Me.Button31.Text = "valeurs coefficients d'influence"
		Me.Button31.UseVisualStyleBackColor = False
		Me.Button31.Visible = False
		Me.TrackBar6.BackColor = System.Drawing.SystemColors.Control
		Me.TrackBar6.LargeChange = 1
		Me.TrackBar6.Location = New System.Drawing.Point(370, 310)
		Me.TrackBar6.Maximum = 5
		Me.TrackBar6.Name = "TrackBar6"
		Me.TrackBar6.Size = New System.Drawing.Size(180, 56)
		Me.TrackBar6.TabIndex = 184
		Me.TrackBar6.Value = 5
		Me.TrackBar5.BackColor = System.Drawing.SystemColors.Control
		Me.TrackBar5.LargeChange = 1
		Me.TrackBar5.Location = New System.Drawing.Point(370, 280)
		Me.TrackBar5.Maximum = 5
		Me.TrackBar5.Name = "TrackBar5"
		Me.TrackBar5.Size = New System.Drawing.Size(180, 56)
		Me.TrackBar5.TabIndex = 183
		Me.TrackBar5.Value = 2
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.Color.Yellow
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Location = New System.Drawing.Point(320, 160)
		Me.Text1.MaxLength = 0
		Me.Text1.Name = "Text1"
		Me.Text1.ReadOnly = True
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(40, 22)
		Me.Text1.TabIndex = 164
		Me.Text1.Tag = "1"
		Me.Text1.Text = "4"
		Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text2.AcceptsReturn = True
		Me.Text2.BackColor = System.Drawing.Color.Yellow
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Location = New System.Drawing.Point(320, 190)
		Me.Text2.MaxLength = 0
		Me.Text2.Name = "Text2"
		Me.Text2.ReadOnly = True
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text2.Size = New System.Drawing.Size(40, 22)
		Me.Text2.TabIndex = 166
		Me.Text2.Tag = "2"
		Me.Text2.Text = "1"
		Me.Text2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.Color.Yellow
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.Location = New System.Drawing.Point(320, 220)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.ReadOnly = True
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(40, 22)
		Me.Text3.TabIndex = 167
		Me.Text3.Tag = "3"
		Me.Text3.Text = "2"
		Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text4.AcceptsReturn = True
		Me.Text4.BackColor = System.Drawing.Color.Yellow
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(320, 250)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.ReadOnly = True
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(40, 22)
		Me.Text4.TabIndex = 168
		Me.Text4.Tag = "4"
		Me.Text4.Text = "1"
		Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text5.AcceptsReturn = True
		Me.Text5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
		Me.Text5.BackColor = System.Drawing.Color.Yellow
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(320, 280)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.ReadOnly = True
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(40, 22)
		Me.Text5.TabIndex = 169
		Me.Text5.Tag = "5"
		Me.Text5.Text = "2"
		Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text6.AcceptsReturn = True
		Me.Text6.BackColor = System.Drawing.Color.Yellow
		Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text6.Location = New System.Drawing.Point(320, 310)
		Me.Text6.MaxLength = 0
		Me.Text6.Name = "Text6"
		Me.Text6.ReadOnly = True
		Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text6.Size = New System.Drawing.Size(40, 22)
		Me.Text6.TabIndex = 170
		Me.Text6.Tag = "6"
		Me.Text6.Text = "5"
		Me.Text6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text7.AcceptsReturn = True
		Me.Text7.BackColor = System.Drawing.Color.Yellow
		Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text7.Location = New System.Drawing.Point(320, 340)
		Me.Text7.MaxLength = 0
		Me.Text7.Name = "Text7"
		Me.Text7.ReadOnly = True
		Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text7.Size = New System.Drawing.Size(40, 22)
		Me.Text7.TabIndex = 171
	End Sub
#End Region 
End Class
