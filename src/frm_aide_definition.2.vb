Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		
		'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        Text7.Tag = "7"
        Text7.Text = "0"
        Text7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text8.AcceptsReturn = True
        Text8.BackColor = System.Drawing.Color.Yellow
        Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Text8.Location = New System.Drawing.Point(320, 370)
        Text8.MaxLength = 0
        Text8.Name = "Text8"
        Text8.ReadOnly = True
        Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Text8.Size = New System.Drawing.Size(40, 22)
        Text8.TabIndex = 172
        Text8.Tag = "8"
        Text8.Text = "0"
        Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        affichage_texte_5.BackColor = System.Drawing.Color.Transparent
        affichage_texte_5.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_5.ForeColor = System.Drawing.Color.Black
        affichage_texte_5.Location = New System.Drawing.Point(10, 280)
        affichage_texte_5.Name = "affichage_texte_5"
        affichage_texte_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_5.Size = New System.Drawing.Size(300, 20)
        affichage_texte_5.TabIndex = 182
        affichage_texte_5.Text = "Encombrement"
        affichage_texte_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        affichage_texte_8.BackColor = System.Drawing.Color.Transparent
        affichage_texte_8.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_8.ForeColor = System.Drawing.Color.Black
        affichage_texte_8.Location = New System.Drawing.Point(10, 370)
        affichage_texte_8.Name = "affichage_texte_8"
        affichage_texte_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_8.Size = New System.Drawing.Size(300, 20)
        affichage_texte_8.TabIndex = 181
        affichage_texte_8.Text = "Précision dans la rotation"
        affichage_texte_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        affichage_texte_4.BackColor = System.Drawing.Color.Transparent
        affichage_texte_4.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_4.ForeColor = System.Drawing.Color.Black
        affichage_texte_4.Location = New System.Drawing.Point(10, 250)
        affichage_texte_4.Name = "affichage_texte_4"
        affichage_texte_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_4.Size = New System.Drawing.Size(300, 20)
        affichage_texte_4.TabIndex = 180
        affichage_texte_4.Text = "Température de fonctionnement"
        affichage_texte_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        affichage_texte_3.BackColor = System.Drawing.Color.Transparent
        affichage_texte_3.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_3.ForeColor = System.Drawing.Color.Black
        affichage_texte_3.Location = New System.Drawing.Point(10, 220)
        affichage_texte_3.Name = "affichage_texte_3"
        affichage_texte_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_3.Size = New System.Drawing.Size(300, 20)
        affichage_texte_3.TabIndex = 179
        affichage_texte_3.Text = "Usure des dents"
        affichage_texte_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        affichage_texte_2.BackColor = System.Drawing.Color.Transparent
        affichage_texte_2.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_2.ForeColor = System.Drawing.Color.Black
        affichage_texte_2.Location = New System.Drawing.Point(10, 190)
        affichage_texte_2.Name = "affichage_texte_2"
        affichage_texte_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_2.Size = New System.Drawing.Size(300, 20)
        affichage_texte_2.TabIndex = 178
        affichage_texte_2.Text = "Tenue aux chocs"
        affichage_texte_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(10, 160)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(300, 20)
        Label6.TabIndex = 177
        Label6.Text = "Efforts à transmettre"
        Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        affichage_texte_6.BackColor = System.Drawing.Color.Transparent
        affichage_texte_6.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_6.ForeColor = System.Drawing.Color.Black
        affichage_texte_6.Location = New System.Drawing.Point(10, 310)
        affichage_texte_6.Name = "affichage_texte_6"
        affichage_texte_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_6.Size = New System.Drawing.Size(300, 20)
        affichage_texte_6.TabIndex = 176
        affichage_texte_6.Text = "Bruit de fonctionnement"
        affichage_texte_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        affichage_texte_7.BackColor = System.Drawing.Color.Transparent
        affichage_texte_7.Cursor = System.Windows.Forms.Cursors.Default
        affichage_texte_7.ForeColor = System.Drawing.Color.Black
        affichage_texte_7.Location = New System.Drawing.Point(10, 340)
        affichage_texte_7.Name = "affichage_texte_7"
        affichage_texte_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        affichage_texte_7.Size = New System.Drawing.Size(300, 20)
        affichage_texte_7.TabIndex = 175
		affichage_texte_7.Text = "Rendement du réducteur"
        affichage_texte_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label1_0.BackColor = System.Drawing.Color.Transparent
        Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Label1_0.Location = New System.Drawing.Point(280, 100)
        Label1_0.Name = "Label1_0"
        Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1_0.Size = New System.Drawing.Size(300, 20)
        Label1_0.TabIndex = 174
        Label1_0.Text = "Coefficient d'importance"
        Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label1_2.BackColor = System.Drawing.Color.Transparent
        Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Label1_2.Location = New System.Drawing.Point(280, 120)
        Label1_2.Name = "Label1_2"
        Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1_2.Size = New System.Drawing.Size(300, 20)
        Label1_2.TabIndex = 173
        Label1_2.Text = "faible = 0   -    forte = 5"
        Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        TrackBar4.BackColor = System.Drawing.SystemColors.Control
        TrackBar4.LargeChange = 1
        TrackBar4.Location = New System.Drawing.Point(370, 250)
        TrackBar4.Maximum = 5
        TrackBar4.Name = "TrackBar4"
        TrackBar4.Size = New System.Drawing.Size(180, 56)
        TrackBar4.TabIndex = 190
        TrackBar4.Value = 1
        TrackBar3.BackColor = System.Drawing.SystemColors.Control
        TrackBar3.LargeChange = 1
        TrackBar3.Location = New System.Drawing.Point(370, 220)
        TrackBar3.Maximum = 5
        TrackBar3.Name = "TrackBar3"
        TrackBar3.Size = New System.Drawing.Size(180, 56)
        TrackBar3.TabIndex = 189
        TrackBar3.Value = 2
        TrackBar2.BackColor = System.Drawing.SystemColors.Control
        TrackBar2.LargeChange = 1
        TrackBar2.Location = New System.Drawing.Point(370, 190)
        TrackBar2.Maximum = 5
        TrackBar2.Name = "TrackBar2"
        TrackBar2.Size = New System.Drawing.Size(180, 56)
        TrackBar2.TabIndex = 188
        TrackBar2.Value = 1
        TrackBar1.BackColor = System.Drawing.SystemColors.Control
        TrackBar1.LargeChange = 1
        TrackBar1.Location = New System.Drawing.Point(370, 160)
        TrackBar1.Maximum = 5
        TrackBar1.Name = "TrackBar1"
        TrackBar1.Size = New System.Drawing.Size(180, 56)
        TrackBar1.TabIndex = 187
        TrackBar1.Value = 4
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1505, 821)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(Panel3)
        Me.Controls.Add(Panel2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_aide_definition"
        Frame6.ResumeLayout(False)
        Frame6.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_rts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_r3_P100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_r2_P100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_r1_P100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_m3s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_m2s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_m1s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_a3s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_a2s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_a1s, System.ComponentModel.ISupportInitialize).EndInit()
        Picture1.ResumeLayout(False)
        Picture1.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        choix_valeurs.ResumeLayout(False)
        choix_valeurs.PerformLayout()
        GroupBox_train_global.ResumeLayout(False)
        GroupBox_train_global.PerformLayout()
        CType(PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Panel4.ResumeLayout(False)
        CType(NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_etage6.ResumeLayout(False)
        GroupBox_etage6.PerformLayout()
        ToolStrip600.ResumeLayout(False)
        ToolStrip600.PerformLayout()
        Panel_6.ResumeLayout(False)
        Panel_6.PerformLayout()
        CType(PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_a6s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_m6s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_r6_P100, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_etage5.ResumeLayout(False)
        GroupBox_etage5.PerformLayout()
        ToolStrip500.ResumeLayout(False)
        ToolStrip500.PerformLayout()
        Panel_5.ResumeLayout(False)
        Panel_5.PerformLayout()
        CType(PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_a5s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_m5s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_r5_P100, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_etage4.ResumeLayout(False)
        GroupBox_etage4.PerformLayout()
        ToolStrip400.ResumeLayout(False)
        ToolStrip400.PerformLayout()
        Panel_4.ResumeLayout(False)
        Panel_4.PerformLayout()
        CType(aff_a4s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_m4s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(aff_r4_P100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_etage3.ResumeLayout(False)
        GroupBox_etage3.PerformLayout()
        ToolStrip300.ResumeLayout(False)
        ToolStrip300.PerformLayout()
        Panel_3.ResumeLayout(False)
        Panel_3.PerformLayout()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_etage2.ResumeLayout(False)
        GroupBox_etage2.PerformLayout()
        ToolStrip200.ResumeLayout(False)
        ToolStrip200.PerformLayout()
        Panel_2.ResumeLayout(False)
        Panel_2.PerformLayout()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox_etage1.ResumeLayout(False)
        GroupBox_etage1.PerformLayout()
        ToolStrip100.ResumeLayout(False)
        ToolStrip100.PerformLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel_1.ResumeLayout(False)
        Panel_1.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Picture2.ResumeLayout(False)
        Picture2.PerformLayout()
        CType(TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        Panel3.ResumeLayout(False)
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        CType(grille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar_echelle, System.ComponentModel.ISupportInitialize).EndInit()
        Panel31.ResumeLayout(False)
        Panel31.PerformLayout()
        CType(TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
