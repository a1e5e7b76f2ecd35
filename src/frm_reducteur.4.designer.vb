Partial Class frm_reducteur
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		aff_couple_roue_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_couple_roue_3.ForeColor = System.Drawing.Color.Black
		aff_couple_roue_3.Location = New System.Drawing.Point(130, 180)
		aff_couple_roue_3.MaxLength = 0
		aff_couple_roue_3.Name = "aff_couple_roue_3"
		aff_couple_roue_3.ReadOnly = True
		aff_couple_roue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_couple_roue_3.Size = New System.Drawing.Size(100, 23)
		aff_couple_roue_3.TabIndex = 24
		aff_vitesse_roue_3.AcceptsReturn = True
		aff_vitesse_roue_3.BackColor = System.Drawing.Color.White
		aff_vitesse_roue_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_vitesse_roue_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_vitesse_roue_3.ForeColor = System.Drawing.Color.Black
		aff_vitesse_roue_3.Location = New System.Drawing.Point(130, 150)
		aff_vitesse_roue_3.MaxLength = 0
		aff_vitesse_roue_3.Name = "aff_vitesse_roue_3"
		aff_vitesse_roue_3.ReadOnly = True
		aff_vitesse_roue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_vitesse_roue_3.Size = New System.Drawing.Size(100, 23)
		aff_vitesse_roue_3.TabIndex = 23
		aff_NbCycles_pignon_3.AcceptsReturn = True
		aff_NbCycles_pignon_3.BackColor = System.Drawing.Color.White
		aff_NbCycles_pignon_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_NbCycles_pignon_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_NbCycles_pignon_3.ForeColor = System.Drawing.Color.Black
		aff_NbCycles_pignon_3.Location = New System.Drawing.Point(10, 210)
		aff_NbCycles_pignon_3.MaxLength = 0
		aff_NbCycles_pignon_3.Name = "aff_NbCycles_pignon_3"
		aff_NbCycles_pignon_3.ReadOnly = True
		aff_NbCycles_pignon_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_NbCycles_pignon_3.Size = New System.Drawing.Size(100, 23)
		aff_NbCycles_pignon_3.TabIndex = 22
		aff_couple_pignon_3.AcceptsReturn = True
		aff_couple_pignon_3.BackColor = System.Drawing.Color.White
		aff_couple_pignon_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_couple_pignon_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_couple_pignon_3.ForeColor = System.Drawing.Color.Black
		aff_couple_pignon_3.Location = New System.Drawing.Point(10, 180)
		aff_couple_pignon_3.MaxLength = 0
		aff_couple_pignon_3.Name = "aff_couple_pignon_3"
		aff_couple_pignon_3.ReadOnly = True
		aff_couple_pignon_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_couple_pignon_3.Size = New System.Drawing.Size(100, 23)
		aff_couple_pignon_3.TabIndex = 20
		aff_vitesse_pignon_3.AcceptsReturn = True
		aff_vitesse_pignon_3.BackColor = System.Drawing.Color.White
		aff_vitesse_pignon_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_vitesse_pignon_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_vitesse_pignon_3.ForeColor = System.Drawing.Color.Black
		aff_vitesse_pignon_3.Location = New System.Drawing.Point(10, 150)
		aff_vitesse_pignon_3.MaxLength = 0
		aff_vitesse_pignon_3.Name = "aff_vitesse_pignon_3"
		aff_vitesse_pignon_3.ReadOnly = True
		aff_vitesse_pignon_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_vitesse_pignon_3.Size = New System.Drawing.Size(100, 23)
		aff_vitesse_pignon_3.TabIndex = 18
		aff_rendement_3.AcceptsReturn = True
		aff_rendement_3.BackColor = System.Drawing.Color.White
		aff_rendement_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_rendement_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_rendement_3.ForeColor = System.Drawing.Color.Black
		aff_rendement_3.Location = New System.Drawing.Point(70, 120)
		aff_rendement_3.MaxLength = 0
		aff_rendement_3.Name = "aff_rendement_3"
		aff_rendement_3.ReadOnly = True
		aff_rendement_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_rendement_3.Size = New System.Drawing.Size(100, 23)
		aff_rendement_3.TabIndex = 16
		aff_rapport_3.AcceptsReturn = True
		aff_rapport_3.BackColor = System.Drawing.Color.White
		aff_rapport_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_rapport_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_rapport_3.ForeColor = System.Drawing.Color.Black
		aff_rapport_3.Location = New System.Drawing.Point(70, 90)
		aff_rapport_3.MaxLength = 0
		aff_rapport_3.Name = "aff_rapport_3"
		aff_rapport_3.ReadOnly = True
		aff_rapport_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_rapport_3.Size = New System.Drawing.Size(100, 23)
		aff_rapport_3.TabIndex = 14
		aff_Z2_3.AcceptsReturn = True
		aff_Z2_3.BackColor = System.Drawing.Color.White
		aff_Z2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_Z2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_Z2_3.ForeColor = System.Drawing.Color.Black
		aff_Z2_3.Location = New System.Drawing.Point(130, 60)
		aff_Z2_3.Margin = New System.Windows.Forms.Padding(10)
		aff_Z2_3.MaxLength = 0
		aff_Z2_3.Name = "aff_Z2_3"
		aff_Z2_3.ReadOnly = True
		aff_Z2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_Z2_3.Size = New System.Drawing.Size(100, 23)
		aff_Z2_3.TabIndex = 12
		aff_Z1_3.AcceptsReturn = True
		aff_Z1_3.BackColor = System.Drawing.Color.White
		aff_Z1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_Z1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_Z1_3.ForeColor = System.Drawing.Color.Black
		aff_Z1_3.Location = New System.Drawing.Point(10, 60)
		aff_Z1_3.MaxLength = 0
		aff_Z1_3.Name = "aff_Z1_3"
		aff_Z1_3.ReadOnly = True
		aff_Z1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_Z1_3.Size = New System.Drawing.Size(100, 23)
		aff_Z1_3.TabIndex = 10
		unite_sortie.BackColor = System.Drawing.Color.Transparent
		unite_sortie.Cursor = System.Windows.Forms.Cursors.Default
		unite_sortie.ForeColor = System.Drawing.SystemColors.WindowText
		unite_sortie.Location = New System.Drawing.Point(330, 70)
		unite_sortie.Name = "unite_sortie"
		unite_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
		unite_sortie.Size = New System.Drawing.Size(60, 20)
		unite_sortie.TabIndex = 163
		unite_sortie.Text = "unite"
		unite_sortie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		unite_entree.BackColor = System.Drawing.Color.Transparent
		unite_entree.Cursor = System.Windows.Forms.Cursors.Default
		unite_entree.ForeColor = System.Drawing.SystemColors.WindowText
		unite_entree.Location = New System.Drawing.Point(330, 40)
		unite_entree.Name = "unite_entree"
		unite_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
		unite_entree.Size = New System.Drawing.Size(60, 20)
		unite_entree.TabIndex = 162
		unite_entree.Text = "unite"
		unite_entree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Command12.BackColor = System.Drawing.Color.Transparent
		Command12.Cursor = System.Windows.Forms.Cursors.Default
		Command12.ForeColor = System.Drawing.SystemColors.ControlText
		Command12.Location = New System.Drawing.Point(300, 110)
		Command12.Name = "Command12"
		Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command12.Size = New System.Drawing.Size(100, 30)
		Command12.TabIndex = 126
		Command12.Text = "2020  Annuler"
		Command12.UseVisualStyleBackColor = False
		Command11.BackColor = System.Drawing.Color.Transparent
		Command11.Cursor = System.Windows.Forms.Cursors.Default
		Command11.ForeColor = System.Drawing.SystemColors.ControlText
		Command11.Location = New System.Drawing.Point(140, 110)
		Command11.Name = "Command11"
		Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command11.Size = New System.Drawing.Size(100, 30)
		Command11.TabIndex = 125
		Command11.Text = "2010 OK"
		Command11.UseVisualStyleBackColor = False
		valeur_en_sortie.BackColor = System.Drawing.Color.Transparent
		valeur_en_sortie.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		valeur_en_sortie.Cursor = System.Windows.Forms.Cursors.Help
		valeur_en_sortie.ForeColor = System.Drawing.SystemColors.ControlText
		valeur_en_sortie.Location = New System.Drawing.Point(10, 70)
		valeur_en_sortie.Name = "valeur_en_sortie"
		valeur_en_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
		valeur_en_sortie.Size = New System.Drawing.Size(200, 20)
		valeur_en_sortie.TabIndex = 124
		valeur_en_sortie.TabStop = True
		valeur_en_sortie.Text = "2670 valeur en sortie"
		valeur_en_sortie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		valeur_en_sortie.UseVisualStyleBackColor = False
		aff_valeur_sortie.AcceptsReturn = True
		aff_valeur_sortie.BackColor = System.Drawing.Color.White
		aff_valeur_sortie.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_valeur_sortie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_valeur_sortie.ForeColor = System.Drawing.Color.Blue
		aff_valeur_sortie.Location = New System.Drawing.Point(220, 70)
		aff_valeur_sortie.MaxLength = 0
		aff_valeur_sortie.Name = "aff_valeur_sortie"
		aff_valeur_sortie.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_valeur_sortie.Size = New System.Drawing.Size(100, 23)
		aff_valeur_sortie.TabIndex = 123
		valeur_en_entree.BackColor = System.Drawing.Color.Transparent
		valeur_en_entree.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		valeur_en_entree.Cursor = System.Windows.Forms.Cursors.Help
		valeur_en_entree.ForeColor = System.Drawing.SystemColors.ControlText
		valeur_en_entree.Location = New System.Drawing.Point(10, 40)
		valeur_en_entree.Name = "valeur_en_entree"
		valeur_en_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
		valeur_en_entree.Size = New System.Drawing.Size(200, 20)
		valeur_en_entree.TabIndex = 122
		valeur_en_entree.TabStop = True
		valeur_en_entree.Text = "2660 valeur en entree"
		valeur_en_entree.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		valeur_en_entree.UseVisualStyleBackColor = False
		aff_valeur_entree.AcceptsReturn = True
		aff_valeur_entree.BackColor = System.Drawing.Color.White
		aff_valeur_entree.Cursor = System.Windows.Forms.Cursors.IBeam
		aff_valeur_entree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		aff_valeur_entree.ForeColor = System.Drawing.Color.Blue
		aff_valeur_entree.Location = New System.Drawing.Point(220, 40)
		aff_valeur_entree.MaxLength = 0
		aff_valeur_entree.Name = "aff_valeur_entree"
		aff_valeur_entree.RightToLeft = System.Windows.Forms.RightToLeft.No
		aff_valeur_entree.Size = New System.Drawing.Size(100, 23)
		aff_valeur_entree.TabIndex = 121
		choix_valeurs.BackColor = System.Drawing.Color.Gainsboro
		choix_valeurs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		choix_valeurs.Controls.Add(texte_rubrique)
		choix_valeurs.Controls.Add(Command12)
		choix_valeurs.Controls.Add(unite_sortie)
		choix_valeurs.Controls.Add(Command11)
		choix_valeurs.Controls.Add(aff_valeur_entree)
		choix_valeurs.Controls.Add(unite_entree)
		choix_valeurs.Controls.Add(valeur_en_entree)
		choix_valeurs.Controls.Add(aff_valeur_sortie)
		choix_valeurs.Controls.Add(valeur_en_sortie)
		choix_valeurs.Cursor = System.Windows.Forms.Cursors.SizeAll
		choix_valeurs.Location = New System.Drawing.Point(20, 750)
		choix_valeurs.Name = "choix_valeurs"
		choix_valeurs.Size = New System.Drawing.Size(500, 150)
		choix_valeurs.TabIndex = 120
		choix_valeurs.Visible = False
		texte_rubrique.BackColor = System.Drawing.Color.Transparent
		texte_rubrique.Cursor = System.Windows.Forms.Cursors.Help
		texte_rubrique.ForeColor = System.Drawing.SystemColors.WindowText
		texte_rubrique.Location = New System.Drawing.Point(80, 10)
		texte_rubrique.Name = "texte_rubrique"
		texte_rubrique.RightToLeft = System.Windows.Forms.RightToLeft.No
		texte_rubrique.Size = New System.Drawing.Size(350, 20)
		texte_rubrique.TabIndex = 164
		texte_rubrique.Tag = ""
		texte_rubrique.Text = "texte rubrique"
		texte_rubrique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		AutoScroll = True
		ClientSize = New System.Drawing.Size(1942, 803)
		Me.Controls.Add(choix_valeurs)
		Me.Controls.Add(Panel11)
		Me.Controls.Add(GroupBox_train_global)
		Me.Controls.Add(Panel21)
		FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frm_reducteur"
		Panel21.ResumeLayout(False)
		Panel21.PerformLayout
		GroupBox_etage_6.ResumeLayout(False)
		GroupBox_etage_6.PerformLayout
		Panel_6.ResumeLayout(False)
		Panel_6.PerformLayout
		CType(PictureBox6,System.ComponentModel.ISupportInitialize).EndInit
		Panel22.ResumeLayout(False)
		GroupBox_etage_4.ResumeLayout(False)
		GroupBox_etage_4.PerformLayout
		Panel_4.ResumeLayout(False)
		Panel_4.PerformLayout
		CType(PictureBox4,System.ComponentModel.ISupportInitialize).EndInit
		GroupBox_etage_5.ResumeLayout(False)
		GroupBox_etage_5.PerformLayout
		Panel_5.ResumeLayout(False)
		Panel_5.PerformLayout
		CType(PictureBox5,System.ComponentModel.ISupportInitialize).EndInit
		Panel12.ResumeLayout(False)
		GroupBox_train_global.ResumeLayout(False)
		GroupBox_train_global.PerformLayout
		Panel11.ResumeLayout(False)
		Panel11.PerformLayout
		GroupBox_etage_1.ResumeLayout(False)
		GroupBox_etage_1.PerformLayout
		Panel_1.ResumeLayout(False)
		Panel_1.PerformLayout
		CType(PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
		GroupBox_etage_2.ResumeLayout(False)
		GroupBox_etage_2.PerformLayout
		CType(PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
		Panel_2.ResumeLayout(False)
		Panel_2.PerformLayout
		GroupBox_etage_3.ResumeLayout(False)
		GroupBox_etage_3.PerformLayout
		Panel_3.ResumeLayout(False)
		Panel_3.PerformLayout
		CType(PictureBox3,System.ComponentModel.ISupportInitialize).EndInit
		choix_valeurs.ResumeLayout(False)
		choix_valeurs.PerformLayout
		Me.ResumeLayout(False)
		Me.PerformLayout

	End Sub
#End Region 
End Class
