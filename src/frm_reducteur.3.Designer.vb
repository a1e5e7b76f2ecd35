Partial Class frm_reducteur
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.aff_rendement_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_1.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_1.Location = New System.Drawing.Point(70, 120)
        Me.aff_rendement_1.MaxLength = 0
        Me.aff_rendement_1.Name = "aff_rendement_1"
        Me.aff_rendement_1.ReadOnly = True
        Me.aff_rendement_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_1.TabIndex = 16
        '
        'aff_rapport_1
        '
        Me.aff_rapport_1.AcceptsReturn = True
        Me.aff_rapport_1.BackColor = System.Drawing.Color.White
        Me.aff_rapport_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rapport_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rapport_1.ForeColor = System.Drawing.Color.Black
        Me.aff_rapport_1.Location = New System.Drawing.Point(70, 90)
        Me.aff_rapport_1.MaxLength = 0
        Me.aff_rapport_1.Name = "aff_rapport_1"
        Me.aff_rapport_1.ReadOnly = True
        Me.aff_rapport_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rapport_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_rapport_1.TabIndex = 14
        '
        'aff_Z2_1
        '
        Me.aff_Z2_1.AcceptsReturn = True
        Me.aff_Z2_1.BackColor = System.Drawing.Color.White
        Me.aff_Z2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_1.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_1.Location = New System.Drawing.Point(130, 60)
        Me.aff_Z2_1.Margin = New System.Windows.Forms.Padding(10)
        Me.aff_Z2_1.MaxLength = 0
        Me.aff_Z2_1.Name = "aff_Z2_1"
        Me.aff_Z2_1.ReadOnly = True
        Me.aff_Z2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_1.TabIndex = 12
        '
        'aff_Z1_1
        '
        Me.aff_Z1_1.AcceptsReturn = True
        Me.aff_Z1_1.BackColor = System.Drawing.Color.White
        Me.aff_Z1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_1.ForeColor = System.Drawing.Color.Black
        Me.aff_Z1_1.Location = New System.Drawing.Point(10, 60)
        Me.aff_Z1_1.MaxLength = 0
        Me.aff_Z1_1.Name = "aff_Z1_1"
        Me.aff_Z1_1.ReadOnly = True
        Me.aff_Z1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1_1.TabIndex = 10
        '
        'GroupBox_etage_2
        '
        Me.GroupBox_etage_2.AutoSize = True
        Me.GroupBox_etage_2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage_2.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox_etage_2.Controls.Add(Me.aff_NbTours_roue_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_NbTours_pignon_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_entree_sortie_22)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_entree_sortie_21)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_NbCycles_roue_2)
        Me.GroupBox_etage_2.Controls.Add(Me.PictureBox2)
        Me.GroupBox_etage_2.Controls.Add(Me.affichage_texte_2_1216)
        Me.GroupBox_etage_2.Controls.Add(Me.affichage_texte_2_1221)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_couple_roue_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_vitesse_roue_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_NbCycles_pignon_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_couple_pignon_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_vitesse_pignon_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_rendement_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_rapport_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_Z2_2)
        Me.GroupBox_etage_2.Controls.Add(Me.aff_Z1_2)
        Me.GroupBox_etage_2.Controls.Add(Me.Panel_2)
        Me.GroupBox_etage_2.ForeColor = System.Drawing.Color.Green
        Me.GroupBox_etage_2.Location = New System.Drawing.Point(820, 0)
        Me.GroupBox_etage_2.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_2.Name = "GroupBox_etage_2"
        Me.GroupBox_etage_2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_2.Size = New System.Drawing.Size(480, 281)
        Me.GroupBox_etage_2.TabIndex = 1
        Me.GroupBox_etage_2.TabStop = False
        Me.GroupBox_etage_2.Text = "1912 etage 2"
        '
        'aff_NbTours_roue_2
        '
        Me.aff_NbTours_roue_2.AcceptsReturn = True
        Me.aff_NbTours_roue_2.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_roue_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_roue_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_roue_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_roue_2.Location = New System.Drawing.Point(130, 240)
        Me.aff_NbTours_roue_2.MaxLength = 0
        Me.aff_NbTours_roue_2.Name = "aff_NbTours_roue_2"
        Me.aff_NbTours_roue_2.ReadOnly = True
        Me.aff_NbTours_roue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_roue_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_roue_2.TabIndex = 196
        '
        'aff_NbTours_pignon_2
        '
        Me.aff_NbTours_pignon_2.AcceptsReturn = True
        Me.aff_NbTours_pignon_2.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_pignon_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_pignon_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_pignon_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_pignon_2.Location = New System.Drawing.Point(10, 240)
        Me.aff_NbTours_pignon_2.MaxLength = 0
        Me.aff_NbTours_pignon_2.Name = "aff_NbTours_pignon_2"
        Me.aff_NbTours_pignon_2.ReadOnly = True
        Me.aff_NbTours_pignon_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_pignon_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_pignon_2.TabIndex = 195
        '
        'aff_entree_sortie_22
        '
        Me.aff_entree_sortie_22.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_22.Location = New System.Drawing.Point(130, 40)
        Me.aff_entree_sortie_22.Name = "aff_entree_sortie_22"
        Me.aff_entree_sortie_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_22.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_22.TabIndex = 192
        Me.aff_entree_sortie_22.Text = "in/out/fix"
        Me.aff_entree_sortie_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_21
        '
        Me.aff_entree_sortie_21.AutoEllipsis = True
        Me.aff_entree_sortie_21.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_21.Location = New System.Drawing.Point(10, 40)
        Me.aff_entree_sortie_21.Name = "aff_entree_sortie_21"
        Me.aff_entree_sortie_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_21.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_21.TabIndex = 191
        Me.aff_entree_sortie_21.Text = "in/out/fix"
        Me.aff_entree_sortie_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbCycles_roue_2
        '
        Me.aff_NbCycles_roue_2.AcceptsReturn = True
        Me.aff_NbCycles_roue_2.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_roue_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_roue_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_roue_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_roue_2.Location = New System.Drawing.Point(130, 210)
        Me.aff_NbCycles_roue_2.MaxLength = 0
        Me.aff_NbCycles_roue_2.Name = "aff_NbCycles_roue_2"
        Me.aff_NbCycles_roue_2.ReadOnly = True
        Me.aff_NbCycles_roue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_roue_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_roue_2.TabIndex = 168
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.PaleGreen
        Me.PictureBox2.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox2.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 167
        Me.PictureBox2.TabStop = False
        '
        'affichage_texte_2_1216
        '
        Me.affichage_texte_2_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2_1216.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte_2_1216.Name = "affichage_texte_2_1216"
        Me.affichage_texte_2_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_2_1216.TabIndex = 166
        Me.affichage_texte_2_1216.Text = "1216pignon"
        Me.affichage_texte_2_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_2_1221
        '
        Me.affichage_texte_2_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2_1221.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte_2_1221.Name = "affichage_texte_2_1221"
        Me.affichage_texte_2_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_2_1221.TabIndex = 165
        Me.affichage_texte_2_1221.Text = "1221roue"
        Me.affichage_texte_2_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_roue_2
        '
        Me.aff_couple_roue_2.AcceptsReturn = True
        Me.aff_couple_roue_2.BackColor = System.Drawing.Color.White
        Me.aff_couple_roue_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_roue_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_roue_2.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_roue_2.Location = New System.Drawing.Point(130, 180)
        Me.aff_couple_roue_2.MaxLength = 0
        Me.aff_couple_roue_2.Name = "aff_couple_roue_2"
        Me.aff_couple_roue_2.ReadOnly = True
        Me.aff_couple_roue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_roue_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_roue_2.TabIndex = 24
        '
        'aff_vitesse_roue_2
        '
        Me.aff_vitesse_roue_2.AcceptsReturn = True
        Me.aff_vitesse_roue_2.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_roue_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_roue_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_roue_2.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_roue_2.Location = New System.Drawing.Point(130, 150)
        Me.aff_vitesse_roue_2.MaxLength = 0
        Me.aff_vitesse_roue_2.Name = "aff_vitesse_roue_2"
        Me.aff_vitesse_roue_2.ReadOnly = True
        Me.aff_vitesse_roue_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_roue_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_roue_2.TabIndex = 23
        '
        'aff_NbCycles_pignon_2
        '
        Me.aff_NbCycles_pignon_2.AcceptsReturn = True
        Me.aff_NbCycles_pignon_2.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_pignon_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_pignon_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_pignon_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_pignon_2.Location = New System.Drawing.Point(10, 210)
        Me.aff_NbCycles_pignon_2.MaxLength = 0
        Me.aff_NbCycles_pignon_2.Name = "aff_NbCycles_pignon_2"
        Me.aff_NbCycles_pignon_2.ReadOnly = True
        Me.aff_NbCycles_pignon_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_pignon_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_pignon_2.TabIndex = 22
        '
        'aff_couple_pignon_2
        '
        Me.aff_couple_pignon_2.AcceptsReturn = True
        Me.aff_couple_pignon_2.BackColor = System.Drawing.Color.White
        Me.aff_couple_pignon_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_pignon_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_pignon_2.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_pignon_2.Location = New System.Drawing.Point(10, 180)
        Me.aff_couple_pignon_2.MaxLength = 0
        Me.aff_couple_pignon_2.Name = "aff_couple_pignon_2"
        Me.aff_couple_pignon_2.ReadOnly = True
        Me.aff_couple_pignon_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_pignon_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_pignon_2.TabIndex = 20
        '
        'aff_vitesse_pignon_2
        '
        Me.aff_vitesse_pignon_2.AcceptsReturn = True
        Me.aff_vitesse_pignon_2.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_pignon_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_pignon_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_pignon_2.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_pignon_2.Location = New System.Drawing.Point(10, 150)
        Me.aff_vitesse_pignon_2.MaxLength = 0
        Me.aff_vitesse_pignon_2.Name = "aff_vitesse_pignon_2"
        Me.aff_vitesse_pignon_2.ReadOnly = True
        Me.aff_vitesse_pignon_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_pignon_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_pignon_2.TabIndex = 18
        '
        'aff_rendement_2
        '
        Me.aff_rendement_2.AcceptsReturn = True
        Me.aff_rendement_2.BackColor = System.Drawing.Color.White
        Me.aff_rendement_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_2.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_2.Location = New System.Drawing.Point(70, 120)
        Me.aff_rendement_2.MaxLength = 0
        Me.aff_rendement_2.Name = "aff_rendement_2"
        Me.aff_rendement_2.ReadOnly = True
        Me.aff_rendement_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_2.TabIndex = 16
        '
        'aff_rapport_2
        '
        Me.aff_rapport_2.AcceptsReturn = True
        Me.aff_rapport_2.BackColor = System.Drawing.Color.White
        Me.aff_rapport_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rapport_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rapport_2.ForeColor = System.Drawing.Color.Black
        Me.aff_rapport_2.Location = New System.Drawing.Point(70, 90)
        Me.aff_rapport_2.MaxLength = 0
        Me.aff_rapport_2.Name = "aff_rapport_2"
        Me.aff_rapport_2.ReadOnly = True
        Me.aff_rapport_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rapport_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_rapport_2.TabIndex = 14
        '
        'aff_Z2_2
        '
        Me.aff_Z2_2.AcceptsReturn = True
        Me.aff_Z2_2.BackColor = System.Drawing.Color.White
        Me.aff_Z2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_2.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_2.Location = New System.Drawing.Point(130, 60)
        Me.aff_Z2_2.Margin = New System.Windows.Forms.Padding(10)
        Me.aff_Z2_2.MaxLength = 0
        Me.aff_Z2_2.Name = "aff_Z2_2"
        Me.aff_Z2_2.ReadOnly = True
        Me.aff_Z2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_2.TabIndex = 12
        '
        'aff_Z1_2
        '
        Me.aff_Z1_2.AcceptsReturn = True
        Me.aff_Z1_2.BackColor = System.Drawing.Color.White
        Me.aff_Z1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_Z1_2.Location = New System.Drawing.Point(10, 60)
        Me.aff_Z1_2.MaxLength = 0
        Me.aff_Z1_2.Name = "aff_Z1_2"
        Me.aff_Z1_2.ReadOnly = True
        Me.aff_Z1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1_2.TabIndex = 10
        '
        'Panel_2
        '
        Me.Panel_2.Controls.Add(Me.aff_NbTours_porte_sat_2)
        Me.Panel_2.Controls.Add(Me.Button_2)
        Me.Panel_2.Controls.Add(Me.aff_NbTours_couronne_2)
        Me.Panel_2.Controls.Add(Me.aff_Z3_2)
        Me.Panel_2.Controls.Add(Me.aff_vitesse_couronne_2)
        Me.Panel_2.Controls.Add(Me.affichage_texte_2_1222)
        Me.Panel_2.Controls.Add(Me.aff_entree_sortie_24)
        Me.Panel_2.Controls.Add(Me.aff_couple_couronne_2)
        Me.Panel_2.Controls.Add(Me.aff_entree_sortie_23)
        Me.Panel_2.Controls.Add(Me.aff_NbCycles_couronne_2)
        Me.Panel_2.Controls.Add(Me.aff_vitesse_porte_sat_2)
        Me.Panel_2.Controls.Add(Me.affichage_texte_2_1218)
        Me.Panel_2.Controls.Add(Me.aff_NbCycles_porte_sat_2)
        Me.Panel_2.Controls.Add(Me.aff_couple_porte_sat_2)
        Me.Panel_2.Controls.Add(Me.affichage_texte_2_1219)
        Me.Panel_2.Controls.Add(Me.aff_NbSatellite_2)
        Me.Panel_2.Location = New System.Drawing.Point(240, 10)
        Me.Panel_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_2.Name = "Panel_2"
        Me.Panel_2.Size = New System.Drawing.Size(240, 255)
        Me.Panel_2.TabIndex = 199
        '
        'aff_NbTours_porte_sat_2
        '
        Me.aff_NbTours_porte_sat_2.AcceptsReturn = True
        Me.aff_NbTours_porte_sat_2.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_porte_sat_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_porte_sat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_porte_sat_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_porte_sat_2.Location = New System.Drawing.Point(130, 228)
        Me.aff_NbTours_porte_sat_2.MaxLength = 0
        Me.aff_NbTours_porte_sat_2.Name = "aff_NbTours_porte_sat_2"
        Me.aff_NbTours_porte_sat_2.ReadOnly = True
        Me.aff_NbTours_porte_sat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_porte_sat_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_porte_sat_2.TabIndex = 198
        '
        'Button_2
        '
        Me.Button_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_2.ForeColor = System.Drawing.Color.Black
        Me.Button_2.Location = New System.Drawing.Point(200, 80)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(30, 50)
        Me.Button_2.TabIndex = 169
        Me.Button_2.Text = "<"
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'aff_NbTours_couronne_2
        '
        Me.aff_NbTours_couronne_2.AcceptsReturn = True
        Me.aff_NbTours_couronne_2.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_couronne_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_couronne_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_couronne_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_couronne_2.Location = New System.Drawing.Point(10, 228)
        Me.aff_NbTours_couronne_2.MaxLength = 0
        Me.aff_NbTours_couronne_2.Name = "aff_NbTours_couronne_2"
        Me.aff_NbTours_couronne_2.ReadOnly = True
        Me.aff_NbTours_couronne_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_couronne_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_couronne_2.TabIndex = 197
        '
        'aff_Z3_2
        '
        Me.aff_Z3_2.AcceptsReturn = True
        Me.aff_Z3_2.BackColor = System.Drawing.Color.White
        Me.aff_Z3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_2.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_2.Location = New System.Drawing.Point(10, 50)
        Me.aff_Z3_2.MaxLength = 0
        Me.aff_Z3_2.Name = "aff_Z3_2"
        Me.aff_Z3_2.ReadOnly = True
        Me.aff_Z3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_2.TabIndex = 180
        '
        'aff_vitesse_couronne_2
        '
        Me.aff_vitesse_couronne_2.AcceptsReturn = True
        Me.aff_vitesse_couronne_2.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_couronne_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_couronne_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_couronne_2.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_couronne_2.Location = New System.Drawing.Point(10, 138)
        Me.aff_vitesse_couronne_2.MaxLength = 0
        Me.aff_vitesse_couronne_2.Name = "aff_vitesse_couronne_2"
        Me.aff_vitesse_couronne_2.ReadOnly = True
        Me.aff_vitesse_couronne_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_couronne_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_couronne_2.TabIndex = 181
        '
        'affichage_texte_2_1222
        '
        Me.affichage_texte_2_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_2_1222.Name = "affichage_texte_2_1222"
        Me.affichage_texte_2_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_2_1222.TabIndex = 183
        Me.affichage_texte_2_1222.Text = "1222couronne"
        Me.affichage_texte_2_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_24
        '
        Me.aff_entree_sortie_24.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_24.Location = New System.Drawing.Point(130, 30)
        Me.aff_entree_sortie_24.Name = "aff_entree_sortie_24"
        Me.aff_entree_sortie_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_24.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_24.TabIndex = 194
        Me.aff_entree_sortie_24.Text = "in/out/fix"
        Me.aff_entree_sortie_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_couronne_2
        '
        Me.aff_couple_couronne_2.AcceptsReturn = True
        Me.aff_couple_couronne_2.BackColor = System.Drawing.Color.White
        Me.aff_couple_couronne_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_couronne_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_couronne_2.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_couronne_2.Location = New System.Drawing.Point(10, 168)
        Me.aff_couple_couronne_2.MaxLength = 0
        Me.aff_couple_couronne_2.Name = "aff_couple_couronne_2"
        Me.aff_couple_couronne_2.ReadOnly = True
        Me.aff_couple_couronne_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_couronne_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_couronne_2.TabIndex = 182
        '
        'aff_entree_sortie_23
        '
        Me.aff_entree_sortie_23.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_23.Location = New System.Drawing.Point(10, 30)
        Me.aff_entree_sortie_23.Name = "aff_entree_sortie_23"
        Me.aff_entree_sortie_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_23.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_23.TabIndex = 193
        Me.aff_entree_sortie_23.Text = "in/out/fix"
        Me.aff_entree_sortie_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbCycles_couronne_2
        '
        Me.aff_NbCycles_couronne_2.AcceptsReturn = True
        Me.aff_NbCycles_couronne_2.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_couronne_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_couronne_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_couronne_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_couronne_2.Location = New System.Drawing.Point(10, 198)
        Me.aff_NbCycles_couronne_2.MaxLength = 0
        Me.aff_NbCycles_couronne_2.Name = "aff_NbCycles_couronne_2"
        Me.aff_NbCycles_couronne_2.ReadOnly = True
        Me.aff_NbCycles_couronne_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_couronne_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_couronne_2.TabIndex = 184
        '
        'aff_vitesse_porte_sat_2
        '
        Me.aff_vitesse_porte_sat_2.AcceptsReturn = True
        Me.aff_vitesse_porte_sat_2.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_porte_sat_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_porte_sat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_porte_sat_2.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_porte_sat_2.Location = New System.Drawing.Point(130, 138)
        Me.aff_vitesse_porte_sat_2.MaxLength = 0
        Me.aff_vitesse_porte_sat_2.Name = "aff_vitesse_porte_sat_2"
        Me.aff_vitesse_porte_sat_2.ReadOnly = True
        Me.aff_vitesse_porte_sat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_porte_sat_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_porte_sat_2.TabIndex = 185
        '
        'affichage_texte_2_1218
        '
        Me.affichage_texte_2_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2_1218.Location = New System.Drawing.Point(120, 10)
        Me.affichage_texte_2_1218.Name = "affichage_texte_2_1218"
        Me.affichage_texte_2_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_2_1218.TabIndex = 187
        Me.affichage_texte_2_1218.Text = "1218porte sat"
        Me.affichage_texte_2_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbCycles_porte_sat_2
        '
        Me.aff_NbCycles_porte_sat_2.AcceptsReturn = True
        Me.aff_NbCycles_porte_sat_2.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_porte_sat_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_porte_sat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_porte_sat_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_porte_sat_2.Location = New System.Drawing.Point(130, 198)
        Me.aff_NbCycles_porte_sat_2.MaxLength = 0
        Me.aff_NbCycles_porte_sat_2.Name = "aff_NbCycles_porte_sat_2"
        Me.aff_NbCycles_porte_sat_2.ReadOnly = True
        Me.aff_NbCycles_porte_sat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_porte_sat_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_porte_sat_2.TabIndex = 190
        '
        'aff_couple_porte_sat_2
        '
        Me.aff_couple_porte_sat_2.AcceptsReturn = True
        Me.aff_couple_porte_sat_2.BackColor = System.Drawing.Color.White
        Me.aff_couple_porte_sat_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_porte_sat_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_porte_sat_2.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_porte_sat_2.Location = New System.Drawing.Point(130, 168)
        Me.aff_couple_porte_sat_2.MaxLength = 0
        Me.aff_couple_porte_sat_2.Name = "aff_couple_porte_sat_2"
        Me.aff_couple_porte_sat_2.ReadOnly = True
        Me.aff_couple_porte_sat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_porte_sat_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_porte_sat_2.TabIndex = 186
        '
        'affichage_texte_2_1219
        '
        Me.affichage_texte_2_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2_1219.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2_1219.Location = New System.Drawing.Point(10, 100)
        Me.affichage_texte_2_1219.Name = "affichage_texte_2_1219"
        Me.affichage_texte_2_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2_1219.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_2_1219.TabIndex = 189
        Me.affichage_texte_2_1219.Text = "1919 Nb satellites"
        Me.affichage_texte_2_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_NbSatellite_2
        '
        Me.aff_NbSatellite_2.AcceptsReturn = True
        Me.aff_NbSatellite_2.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellite_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellite_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellite_2.ForeColor = System.Drawing.Color.Black
        Me.aff_NbSatellite_2.Location = New System.Drawing.Point(130, 100)
        Me.aff_NbSatellite_2.MaxLength = 0
        Me.aff_NbSatellite_2.Name = "aff_NbSatellite_2"
        Me.aff_NbSatellite_2.ReadOnly = True
        Me.aff_NbSatellite_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellite_2.Size = New System.Drawing.Size(40, 23)
        Me.aff_NbSatellite_2.TabIndex = 188
        Me.aff_NbSatellite_2.Text = "3"
        '
        'GroupBox_etage_3
        '
        Me.GroupBox_etage_3.AutoSize = True
        Me.GroupBox_etage_3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage_3.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox_etage_3.Controls.Add(Me.aff_entree_sortie_32)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_entree_sortie_31)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_NbTours_roue_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_NbTours_pignon_3)
        Me.GroupBox_etage_3.Controls.Add(Me.Panel_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_NbCycles_roue_3)
        Me.GroupBox_etage_3.Controls.Add(Me.PictureBox3)
        Me.GroupBox_etage_3.Controls.Add(Me.affichage_texte_3_1216)
        Me.GroupBox_etage_3.Controls.Add(Me.affichage_texte_3_1221)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_couple_roue_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_vitesse_roue_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_NbCycles_pignon_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_couple_pignon_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_vitesse_pignon_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_rendement_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_rapport_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_Z2_3)
        Me.GroupBox_etage_3.Controls.Add(Me.aff_Z1_3)
        Me.GroupBox_etage_3.ForeColor = System.Drawing.Color.Olive
        Me.GroupBox_etage_3.Location = New System.Drawing.Point(1320, 0)
        Me.GroupBox_etage_3.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_3.Name = "GroupBox_etage_3"
        Me.GroupBox_etage_3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_3.Size = New System.Drawing.Size(480, 281)
        Me.GroupBox_etage_3.TabIndex = 2
        Me.GroupBox_etage_3.TabStop = False
        Me.GroupBox_etage_3.Text = "1913 etage 3"
        '
        'aff_entree_sortie_32
        '
        Me.aff_entree_sortie_32.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_32.Location = New System.Drawing.Point(130, 40)
        Me.aff_entree_sortie_32.Margin = New System.Windows.Forms.Padding(0)
        Me.aff_entree_sortie_32.Name = "aff_entree_sortie_32"
        Me.aff_entree_sortie_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_32.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_32.TabIndex = 195
        Me.aff_entree_sortie_32.Text = "in/out/fix"
        Me.aff_entree_sortie_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_31
        '
        Me.aff_entree_sortie_31.AutoEllipsis = True
        Me.aff_entree_sortie_31.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_31.Location = New System.Drawing.Point(10, 40)
        Me.aff_entree_sortie_31.Name = "aff_entree_sortie_31"
        Me.aff_entree_sortie_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_31.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_31.TabIndex = 194
        Me.aff_entree_sortie_31.Text = "in/out/fix"
        Me.aff_entree_sortie_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_roue_3
        '
        Me.aff_NbTours_roue_3.AcceptsReturn = True
        Me.aff_NbTours_roue_3.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_roue_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_roue_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_roue_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_roue_3.Location = New System.Drawing.Point(130, 240)
        Me.aff_NbTours_roue_3.MaxLength = 0
        Me.aff_NbTours_roue_3.Name = "aff_NbTours_roue_3"
        Me.aff_NbTours_roue_3.ReadOnly = True
        Me.aff_NbTours_roue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_roue_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_roue_3.TabIndex = 193
        '
        'aff_NbTours_pignon_3
        '
        Me.aff_NbTours_pignon_3.AcceptsReturn = True
        Me.aff_NbTours_pignon_3.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_pignon_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_pignon_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_pignon_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_pignon_3.Location = New System.Drawing.Point(10, 240)
        Me.aff_NbTours_pignon_3.MaxLength = 0
        Me.aff_NbTours_pignon_3.Name = "aff_NbTours_pignon_3"
        Me.aff_NbTours_pignon_3.ReadOnly = True
        Me.aff_NbTours_pignon_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_pignon_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_pignon_3.TabIndex = 192
        '
        'Panel_3
        '
        Me.Panel_3.Controls.Add(Me.affichage_texte_3_1222)
        Me.Panel_3.Controls.Add(Me.aff_NbTours_porte_sat_3)
        Me.Panel_3.Controls.Add(Me.aff_Z3_3)
        Me.Panel_3.Controls.Add(Me.aff_NbTours_couronne_3)
        Me.Panel_3.Controls.Add(Me.aff_vitesse_couronne_3)
        Me.Panel_3.Controls.Add(Me.Button_3)
        Me.Panel_3.Controls.Add(Me.aff_couple_couronne_3)
        Me.Panel_3.Controls.Add(Me.aff_NbCycles_couronne_3)
        Me.Panel_3.Controls.Add(Me.aff_entree_sortie_34)
        Me.Panel_3.Controls.Add(Me.aff_vitesse_porte_sat_3)
        Me.Panel_3.Controls.Add(Me.aff_entree_sortie_33)
        Me.Panel_3.Controls.Add(Me.affichage_texte_3_1218)
        Me.Panel_3.Controls.Add(Me.aff_couple_porte_sat_3)
        Me.Panel_3.Controls.Add(Me.aff_NbSatellite_3)
        Me.Panel_3.Controls.Add(Me.aff_NbCycles_porte_sat_3)
        Me.Panel_3.Controls.Add(Me.affichage_texte_3_1219)
        Me.Panel_3.Location = New System.Drawing.Point(240, 10)
        Me.Panel_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_3.Name = "Panel_3"
        Me.Panel_3.Size = New System.Drawing.Size(240, 255)
        Me.Panel_3.TabIndex = 191
        '
        'affichage_texte_3_1222
        '
        Me.affichage_texte_3_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_3_1222.Name = "affichage_texte_3_1222"
        Me.affichage_texte_3_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_3_1222.TabIndex = 172
        Me.affichage_texte_3_1222.Text = "1222couronne"
        Me.affichage_texte_3_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_porte_sat_3
        '
        Me.aff_NbTours_porte_sat_3.AcceptsReturn = True
        Me.aff_NbTours_porte_sat_3.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_porte_sat_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_porte_sat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_porte_sat_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_porte_sat_3.Location = New System.Drawing.Point(130, 230)
        Me.aff_NbTours_porte_sat_3.MaxLength = 0
        Me.aff_NbTours_porte_sat_3.Name = "aff_NbTours_porte_sat_3"
        Me.aff_NbTours_porte_sat_3.ReadOnly = True
        Me.aff_NbTours_porte_sat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_porte_sat_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_porte_sat_3.TabIndex = 189
        '
        'aff_Z3_3
        '
        Me.aff_Z3_3.AcceptsReturn = True
        Me.aff_Z3_3.BackColor = System.Drawing.Color.White
        Me.aff_Z3_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_3.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_3.Location = New System.Drawing.Point(10, 50)
        Me.aff_Z3_3.MaxLength = 0
        Me.aff_Z3_3.Name = "aff_Z3_3"
        Me.aff_Z3_3.ReadOnly = True
        Me.aff_Z3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_3.TabIndex = 169
        '
        'aff_NbTours_couronne_3
        '
        Me.aff_NbTours_couronne_3.AcceptsReturn = True
        Me.aff_NbTours_couronne_3.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_couronne_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_couronne_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_couronne_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_couronne_3.Location = New System.Drawing.Point(10, 230)
        Me.aff_NbTours_couronne_3.MaxLength = 0
        Me.aff_NbTours_couronne_3.Name = "aff_NbTours_couronne_3"
        Me.aff_NbTours_couronne_3.ReadOnly = True
        Me.aff_NbTours_couronne_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_couronne_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_couronne_3.TabIndex = 188
        '
        'aff_vitesse_couronne_3
        '
        Me.aff_vitesse_couronne_3.AcceptsReturn = True
        Me.aff_vitesse_couronne_3.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_couronne_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_couronne_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_couronne_3.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_couronne_3.Location = New System.Drawing.Point(10, 140)
        Me.aff_vitesse_couronne_3.MaxLength = 0
        Me.aff_vitesse_couronne_3.Name = "aff_vitesse_couronne_3"
        Me.aff_vitesse_couronne_3.ReadOnly = True
        Me.aff_vitesse_couronne_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_couronne_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_couronne_3.TabIndex = 170
        '
        'Button_3
        '
        Me.Button_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_3.ForeColor = System.Drawing.Color.Black
        Me.Button_3.Location = New System.Drawing.Point(200, 80)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(30, 50)
        Me.Button_3.TabIndex = 168
        Me.Button_3.Text = "<"
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'aff_couple_couronne_3
        '
        Me.aff_couple_couronne_3.AcceptsReturn = True
        Me.aff_couple_couronne_3.BackColor = System.Drawing.Color.White
        Me.aff_couple_couronne_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_couronne_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_couronne_3.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_couronne_3.Location = New System.Drawing.Point(10, 170)
        Me.aff_couple_couronne_3.MaxLength = 0
        Me.aff_couple_couronne_3.Name = "aff_couple_couronne_3"
        Me.aff_couple_couronne_3.ReadOnly = True
        Me.aff_couple_couronne_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_couronne_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_couronne_3.TabIndex = 171
        '
        'aff_NbCycles_couronne_3
        '
        Me.aff_NbCycles_couronne_3.AcceptsReturn = True
        Me.aff_NbCycles_couronne_3.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_couronne_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_couronne_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_couronne_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_couronne_3.Location = New System.Drawing.Point(10, 200)
        Me.aff_NbCycles_couronne_3.MaxLength = 0
        Me.aff_NbCycles_couronne_3.Name = "aff_NbCycles_couronne_3"
        Me.aff_NbCycles_couronne_3.ReadOnly = True
        Me.aff_NbCycles_couronne_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_couronne_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_couronne_3.TabIndex = 173
        '
        'aff_entree_sortie_34
        '
        Me.aff_entree_sortie_34.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_34.Location = New System.Drawing.Point(130, 30)
        Me.aff_entree_sortie_34.Name = "aff_entree_sortie_34"
        Me.aff_entree_sortie_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_34.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_34.TabIndex = 185
        Me.aff_entree_sortie_34.Text = "in/out/fix"
        Me.aff_entree_sortie_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_vitesse_porte_sat_3
        '
        Me.aff_vitesse_porte_sat_3.AcceptsReturn = True
        Me.aff_vitesse_porte_sat_3.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_porte_sat_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_porte_sat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_porte_sat_3.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_porte_sat_3.Location = New System.Drawing.Point(130, 140)
        Me.aff_vitesse_porte_sat_3.MaxLength = 0
        Me.aff_vitesse_porte_sat_3.Name = "aff_vitesse_porte_sat_3"
        Me.aff_vitesse_porte_sat_3.ReadOnly = True
        Me.aff_vitesse_porte_sat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_porte_sat_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_porte_sat_3.TabIndex = 175
        '
        'aff_entree_sortie_33
        '
        Me.aff_entree_sortie_33.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_33.Location = New System.Drawing.Point(10, 30)
        Me.aff_entree_sortie_33.Name = "aff_entree_sortie_33"
        Me.aff_entree_sortie_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_33.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_33.TabIndex = 183
        Me.aff_entree_sortie_33.Text = "in/out/fix"
        Me.aff_entree_sortie_33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_3_1218
        '
        Me.affichage_texte_3_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3_1218.Location = New System.Drawing.Point(120, 10)
        Me.affichage_texte_3_1218.Name = "affichage_texte_3_1218"
        Me.affichage_texte_3_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_3_1218.TabIndex = 177
        Me.affichage_texte_3_1218.Text = "1218 porte sat"
        Me.affichage_texte_3_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_porte_sat_3
        '
        Me.aff_couple_porte_sat_3.AcceptsReturn = True
        Me.aff_couple_porte_sat_3.BackColor = System.Drawing.Color.White
        Me.aff_couple_porte_sat_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_porte_sat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_porte_sat_3.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_porte_sat_3.Location = New System.Drawing.Point(130, 170)
        Me.aff_couple_porte_sat_3.MaxLength = 0
        Me.aff_couple_porte_sat_3.Name = "aff_couple_porte_sat_3"
        Me.aff_couple_porte_sat_3.ReadOnly = True
        Me.aff_couple_porte_sat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_porte_sat_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_porte_sat_3.TabIndex = 176
        '
        'aff_NbSatellite_3
        '
        Me.aff_NbSatellite_3.AcceptsReturn = True
        Me.aff_NbSatellite_3.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellite_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellite_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellite_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbSatellite_3.Location = New System.Drawing.Point(130, 100)
        Me.aff_NbSatellite_3.MaxLength = 0
        Me.aff_NbSatellite_3.Name = "aff_NbSatellite_3"
        Me.aff_NbSatellite_3.ReadOnly = True
        Me.aff_NbSatellite_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellite_3.Size = New System.Drawing.Size(40, 23)
        Me.aff_NbSatellite_3.TabIndex = 178
        Me.aff_NbSatellite_3.Text = "3"
        '
        'aff_NbCycles_porte_sat_3
        '
        Me.aff_NbCycles_porte_sat_3.AcceptsReturn = True
        Me.aff_NbCycles_porte_sat_3.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_porte_sat_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_porte_sat_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_porte_sat_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_porte_sat_3.Location = New System.Drawing.Point(130, 200)
        Me.aff_NbCycles_porte_sat_3.MaxLength = 0
        Me.aff_NbCycles_porte_sat_3.Name = "aff_NbCycles_porte_sat_3"
        Me.aff_NbCycles_porte_sat_3.ReadOnly = True
        Me.aff_NbCycles_porte_sat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_porte_sat_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_porte_sat_3.TabIndex = 180
        '
        'affichage_texte_3_1219
        '
        Me.affichage_texte_3_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3_1219.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3_1219.Location = New System.Drawing.Point(10, 100)
        Me.affichage_texte_3_1219.Name = "affichage_texte_3_1219"
        Me.affichage_texte_3_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3_1219.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_3_1219.TabIndex = 179
        Me.affichage_texte_3_1219.Text = "1919 Nb satellites"
        Me.affichage_texte_3_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_NbCycles_roue_3
        '
        Me.aff_NbCycles_roue_3.AcceptsReturn = True
        Me.aff_NbCycles_roue_3.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_roue_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_roue_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_roue_3.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_roue_3.Location = New System.Drawing.Point(130, 210)
        Me.aff_NbCycles_roue_3.MaxLength = 0
        Me.aff_NbCycles_roue_3.Name = "aff_NbCycles_roue_3"
        Me.aff_NbCycles_roue_3.ReadOnly = True
        Me.aff_NbCycles_roue_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_roue_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_roue_3.TabIndex = 170
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Khaki
        Me.PictureBox3.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox3.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 169
        Me.PictureBox3.TabStop = False
        '
        'affichage_texte_3_1216
        '
        Me.affichage_texte_3_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3_1216.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte_3_1216.Name = "affichage_texte_3_1216"
        Me.affichage_texte_3_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_3_1216.TabIndex = 168
        Me.affichage_texte_3_1216.Text = "1216pignon"
        Me.affichage_texte_3_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_3_1221
        '
        Me.affichage_texte_3_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3_1221.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte_3_1221.Name = "affichage_texte_3_1221"
        Me.affichage_texte_3_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_3_1221.TabIndex = 167
        Me.affichage_texte_3_1221.Text = "1221roue"
        Me.affichage_texte_3_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_roue_3
        '
        Me.aff_couple_roue_3.AcceptsReturn = True
        Me.aff_couple_roue_3.BackColor = System.Drawing.Color.White
        Me.aff_couple_roue_3.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub

End Class
