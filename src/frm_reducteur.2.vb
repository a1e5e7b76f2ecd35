Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing


Partial Public Class frm_reducteur
    Inherits System.Windows.Forms.Form

#Region " Code g√©n√©r√© par le Concepteur Windows Form "
    'REMARQUE: la proc√©dure suivante est requise par le Concepteur Windows Form
    'Elle peut √™tre modifi√©e √† l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas √† l'aide de l'√©diteur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        'GroupBox_etage_4
        '
        Me.GroupBox_etage_4.Controls.Add(aff_vitesse_roue_4)
        Me.GroupBox_etage_4.Controls.Add(aff_NbCycles_pignon_4)
        Me.GroupBox_etage_4.Controls.Add(aff_couple_pignon_4)
        Me.GroupBox_etage_4.Controls.Add(aff_vitesse_pignon_4)
        Me.GroupBox_etage_4.Controls.Add(aff_rendement_4)
        Me.GroupBox_etage_4.Controls.Add(aff_rapport_4)
        Me.GroupBox_etage_4.Controls.Add(aff_Z2_4)
        Me.GroupBox_etage_4.Controls.Add(aff_Z1_4)
        Me.GroupBox_etage_4.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.GroupBox_etage_4.Location = New System.Drawing.Point(320, 0)
        Me.GroupBox_etage_4.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_4.Name = "GroupBox_etage_4"
        Me.GroupBox_etage_4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_4.Size = New System.Drawing.Size(480, 281)
        Me.GroupBox_etage_4.TabIndex = 3
        Me.GroupBox_etage_4.TabStop = False
        Me.GroupBox_etage_4.Text = "1914 etage 4"
        '
        'aff_entree_sortie_4_2
        '
        Me.aff_entree_sortie_42.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_42.Location = New System.Drawing.Point(130, 40)
        Me.aff_entree_sortie_42.Margin = New System.Windows.Forms.Padding(0)
        Me.aff_entree_sortie_42.Name = "aff_entree_sortie_42"
        Me.aff_entree_sortie_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_42.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_42.TabIndex = 195
        Me.aff_entree_sortie_42.Text = "in/out/fix"
        Me.aff_entree_sortie_42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_4_1
        '
        Me.aff_entree_sortie_41.AutoEllipsis = True
        Me.aff_entree_sortie_41.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_41.Location = New System.Drawing.Point(10, 40)
        Me.aff_entree_sortie_41.Name = "aff_entree_sortie_41"
        Me.aff_entree_sortie_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_41.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_41.TabIndex = 194
        Me.aff_entree_sortie_41.Text = "in/out/fix"
        Me.aff_entree_sortie_41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_roue_4
        '
        Me.aff_NbTours_roue_4.AcceptsReturn = True
        Me.aff_NbTours_roue_4.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_roue_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_roue_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_roue_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_roue_4.Location = New System.Drawing.Point(130, 240)
        Me.aff_NbTours_roue_4.MaxLength = 0
        Me.aff_NbTours_roue_4.Name = "aff_NbTours_roue_4"
        Me.aff_NbTours_roue_4.ReadOnly = True
        Me.aff_NbTours_roue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_roue_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_roue_4.TabIndex = 193
        '
        'aff_NbTours_pignon_4
        '
        Me.aff_NbTours_pignon_4.AcceptsReturn = True
        Me.aff_NbTours_pignon_4.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_pignon_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_pignon_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_pignon_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_pignon_4.Location = New System.Drawing.Point(10, 240)
        Me.aff_NbTours_pignon_4.MaxLength = 0
        Me.aff_NbTours_pignon_4.Name = "aff_NbTours_pignon_4"
        Me.aff_NbTours_pignon_4.ReadOnly = True
        Me.aff_NbTours_pignon_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_pignon_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_pignon_4.TabIndex = 192
        '
        'Panel_4
        '
        Me.Panel_4.Controls.Add(Me.affichage_texte_4_1222)
        Me.Panel_4.Controls.Add(Me.aff_NbTours_porte_sat_4)
        Me.Panel_4.Controls.Add(Me.aff_Z3_4)
        Me.Panel_4.Controls.Add(Me.aff_NbTours_couronne_4)
        Me.Panel_4.Controls.Add(Me.aff_vitesse_couronne_4)
        Me.Panel_4.Controls.Add(Me.Button_4)
        Me.Panel_4.Controls.Add(Me.aff_couple_couronne_4)
        Me.Panel_4.Controls.Add(Me.aff_NbCycles_couronne_4)
        Me.Panel_4.Controls.Add(Me.aff_entree_sortie_44)
        Me.Panel_4.Controls.Add(Me.aff_vitesse_porte_sat_4)
        Me.Panel_4.Controls.Add(Me.aff_entree_sortie_43)
        Me.Panel_4.Controls.Add(Me.affichage_texte_4_1218)
        Me.Panel_4.Controls.Add(Me.aff_couple_porte_sat_4)
        Me.Panel_4.Controls.Add(Me.aff_NbSatellite_4)
        Me.Panel_4.Controls.Add(Me.aff_NbCycles_porte_sat_4)
        Me.Panel_4.Controls.Add(Me.affichage_texte_4_1219)
        Me.Panel_4.Location = New System.Drawing.Point(240, 10)
        Me.Panel_4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_4.Name = "Panel_4"
        Me.Panel_4.Size = New System.Drawing.Size(240, 255)
        Me.Panel_4.TabIndex = 191
        '
        'affichage_texte_4_1222
        '
        Me.affichage_texte_4_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_4_1222.Name = "affichage_texte_4_1222"
        Me.affichage_texte_4_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_4_1222.TabIndex = 172
        Me.affichage_texte_4_1222.Text = "1222couronne"
        Me.affichage_texte_4_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_porte_sat_4
        '
        Me.aff_NbTours_porte_sat_4.AcceptsReturn = True
        Me.aff_NbTours_porte_sat_4.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_porte_sat_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_porte_sat_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_porte_sat_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_porte_sat_4.Location = New System.Drawing.Point(130, 230)
        Me.aff_NbTours_porte_sat_4.MaxLength = 0
        Me.aff_NbTours_porte_sat_4.Name = "aff_NbTours_porte_sat_4"
        Me.aff_NbTours_porte_sat_4.ReadOnly = True
        Me.aff_NbTours_porte_sat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_porte_sat_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_porte_sat_4.TabIndex = 189
        '
        'aff_Z3_4
        '
        Me.aff_Z3_4.AcceptsReturn = True
        Me.aff_Z3_4.BackColor = System.Drawing.Color.White
        Me.aff_Z3_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_4.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_4.Location = New System.Drawing.Point(10, 50)
        Me.aff_Z3_4.MaxLength = 0
        Me.aff_Z3_4.Name = "aff_Z3_4"
        Me.aff_Z3_4.ReadOnly = True
        Me.aff_Z3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_4.TabIndex = 169
        '
        'aff_NbTours_couronne_4
        '
        Me.aff_NbTours_couronne_4.AcceptsReturn = True
        Me.aff_NbTours_couronne_4.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_couronne_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_couronne_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_couronne_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_couronne_4.Location = New System.Drawing.Point(10, 230)
        Me.aff_NbTours_couronne_4.MaxLength = 0
        Me.aff_NbTours_couronne_4.Name = "aff_NbTours_couronne_4"
        Me.aff_NbTours_couronne_4.ReadOnly = True
        Me.aff_NbTours_couronne_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_couronne_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_couronne_4.TabIndex = 188
        '
        'aff_vitesse_couronne_4
        '
        Me.aff_vitesse_couronne_4.AcceptsReturn = True
        Me.aff_vitesse_couronne_4.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_couronne_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_couronne_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_couronne_4.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_couronne_4.Location = New System.Drawing.Point(10, 140)
        Me.aff_vitesse_couronne_4.MaxLength = 0
        Me.aff_vitesse_couronne_4.Name = "aff_vitesse_couronne_4"
        Me.aff_vitesse_couronne_4.ReadOnly = True
        Me.aff_vitesse_couronne_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_couronne_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_couronne_4.TabIndex = 170
        '
        'Button_4
        '
        Me.Button_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_4.ForeColor = System.Drawing.Color.Black
        Me.Button_4.Location = New System.Drawing.Point(200, 80)
        Me.Button_4.Name = "Button_4"
        Me.Button_4.Size = New System.Drawing.Size(30, 50)
        Me.Button_4.TabIndex = 168
        Me.Button_4.Text = "<"
        Me.Button_4.UseVisualStyleBackColor = True
        '
        'aff_couple_couronne_4
        '
        Me.aff_couple_couronne_4.AcceptsReturn = True
        Me.aff_couple_couronne_4.BackColor = System.Drawing.Color.White
        Me.aff_couple_couronne_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_couronne_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_couronne_4.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_couronne_4.Location = New System.Drawing.Point(10, 170)
        Me.aff_couple_couronne_4.MaxLength = 0
        Me.aff_couple_couronne_4.Name = "aff_couple_couronne_4"
        Me.aff_couple_couronne_4.ReadOnly = True
        Me.aff_couple_couronne_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_couronne_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_couronne_4.TabIndex = 171
        '
        'aff_NbCycles_couronne_4
        '
        Me.aff_NbCycles_couronne_4.AcceptsReturn = True
        Me.aff_NbCycles_couronne_4.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_couronne_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_couronne_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_couronne_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_couronne_4.Location = New System.Drawing.Point(10, 200)
        Me.aff_NbCycles_couronne_4.MaxLength = 0
        Me.aff_NbCycles_couronne_4.Name = "aff_NbCycles_couronne_4"
        Me.aff_NbCycles_couronne_4.ReadOnly = True
        Me.aff_NbCycles_couronne_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_couronne_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_couronne_4.TabIndex = 173
        '
        'aff_entree_sortie_44
        '
        Me.aff_entree_sortie_44.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_44.Location = New System.Drawing.Point(130, 30)
        Me.aff_entree_sortie_44.Name = "aff_entree_sortie_44"
        Me.aff_entree_sortie_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_44.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_44.TabIndex = 185
        Me.aff_entree_sortie_44.Text = "in/out/fix"
        Me.aff_entree_sortie_44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_vitesse_porte_sat_4
        '
        Me.aff_vitesse_porte_sat_4.AcceptsReturn = True
        Me.aff_vitesse_porte_sat_4.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_porte_sat_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_porte_sat_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_porte_sat_4.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_porte_sat_4.Location = New System.Drawing.Point(130, 140)
        Me.aff_vitesse_porte_sat_4.MaxLength = 0
        Me.aff_vitesse_porte_sat_4.Name = "aff_vitesse_porte_sat_4"
        Me.aff_vitesse_porte_sat_4.ReadOnly = True
        Me.aff_vitesse_porte_sat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_porte_sat_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_porte_sat_4.TabIndex = 175
        '
        'aff_entree_sortie_43
        '
        Me.aff_entree_sortie_43.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_43.Location = New System.Drawing.Point(10, 30)
        Me.aff_entree_sortie_43.Name = "aff_entree_sortie_43"
        Me.aff_entree_sortie_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_43.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_43.TabIndex = 183
        Me.aff_entree_sortie_43.Text = "in/out/fix"
        Me.aff_entree_sortie_43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_4_1218
        '
        Me.affichage_texte_4_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4_1218.Location = New System.Drawing.Point(120, 10)
        Me.affichage_texte_4_1218.Name = "affichage_texte_4_1218"
        Me.affichage_texte_4_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_4_1218.TabIndex = 177
        Me.affichage_texte_4_1218.Text = "1218 porte sat"
        Me.affichage_texte_4_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_porte_sat_4
        '
        Me.aff_couple_porte_sat_4.AcceptsReturn = True
        Me.aff_couple_porte_sat_4.BackColor = System.Drawing.Color.White
        Me.aff_couple_porte_sat_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_porte_sat_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_porte_sat_4.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_porte_sat_4.Location = New System.Drawing.Point(130, 170)
        Me.aff_couple_porte_sat_4.MaxLength = 0
        Me.aff_couple_porte_sat_4.Name = "aff_couple_porte_sat_4"
        Me.aff_couple_porte_sat_4.ReadOnly = True
        Me.aff_couple_porte_sat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_porte_sat_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_porte_sat_4.TabIndex = 176
        '
        'aff_NbSatellite_4
        '
        Me.aff_NbSatellite_4.AcceptsReturn = True
        Me.aff_NbSatellite_4.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellite_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellite_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellite_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbSatellite_4.Location = New System.Drawing.Point(130, 100)
        Me.aff_NbSatellite_4.MaxLength = 0
        Me.aff_NbSatellite_4.Name = "aff_NbSatellite_4"
        Me.aff_NbSatellite_4.ReadOnly = True
        Me.aff_NbSatellite_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellite_4.Size = New System.Drawing.Size(40, 23)
        Me.aff_NbSatellite_4.TabIndex = 178
        Me.aff_NbSatellite_4.Text = "3"
        '
        'aff_NbCycles_porte_sat_4
        '
        Me.aff_NbCycles_porte_sat_4.AcceptsReturn = True
        Me.aff_NbCycles_porte_sat_4.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_porte_sat_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_porte_sat_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_porte_sat_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_porte_sat_4.Location = New System.Drawing.Point(130, 200)
        Me.aff_NbCycles_porte_sat_4.MaxLength = 0
        Me.aff_NbCycles_porte_sat_4.Name = "aff_NbCycles_porte_sat_4"
        Me.aff_NbCycles_porte_sat_4.ReadOnly = True
        Me.aff_NbCycles_porte_sat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_porte_sat_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_porte_sat_4.TabIndex = 180
        '
        'affichage_texte_4_1219
        '
        Me.affichage_texte_4_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4_1219.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4_1219.Location = New System.Drawing.Point(10, 100)
        Me.affichage_texte_4_1219.Name = "affichage_texte_4_1219"
        Me.affichage_texte_4_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4_1219.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_4_1219.TabIndex = 179
        Me.affichage_texte_4_1219.Text = "1919 Nb satellites"
        Me.affichage_texte_4_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_NbCycles_roue_4
        '
        Me.aff_NbCycles_roue_4.AcceptsReturn = True
        Me.aff_NbCycles_roue_4.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_roue_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_roue_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_roue_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_roue_4.Location = New System.Drawing.Point(130, 210)
        Me.aff_NbCycles_roue_4.MaxLength = 0
        Me.aff_NbCycles_roue_4.Name = "aff_NbCycles_roue_4"
        Me.aff_NbCycles_roue_4.ReadOnly = True
        Me.aff_NbCycles_roue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_roue_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_roue_4.TabIndex = 170
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.PictureBox4.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox4.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 169
        Me.PictureBox4.TabStop = False
        '
        'affichage_texte_4_1216
        '
        Me.affichage_texte_4_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4_1216.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte_4_1216.Name = "affichage_texte_4_1216"
        Me.affichage_texte_4_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_4_1216.TabIndex = 168
        Me.affichage_texte_4_1216.Text = "1216pignon"
        Me.affichage_texte_4_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_4_1221
        '
        Me.affichage_texte_4_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4_1221.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte_4_1221.Name = "affichage_texte_4_1221"
        Me.affichage_texte_4_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_4_1221.TabIndex = 167
        Me.affichage_texte_4_1221.Text = "1221roue"
        Me.affichage_texte_4_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_roue_4
        '
        Me.aff_couple_roue_4.AcceptsReturn = True
        Me.aff_couple_roue_4.BackColor = System.Drawing.Color.White
        Me.aff_couple_roue_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_roue_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_roue_4.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_roue_4.Location = New System.Drawing.Point(130, 180)
        Me.aff_couple_roue_4.MaxLength = 0
        Me.aff_couple_roue_4.Name = "aff_couple_roue_4"
        Me.aff_couple_roue_4.ReadOnly = True
        Me.aff_couple_roue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_roue_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_roue_4.TabIndex = 24
        '
        'aff_vitesse_roue_4
        '
        Me.aff_vitesse_roue_4.AcceptsReturn = True
        Me.aff_vitesse_roue_4.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_roue_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_roue_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_roue_4.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_roue_4.Location = New System.Drawing.Point(130, 150)
        Me.aff_vitesse_roue_4.MaxLength = 0
        Me.aff_vitesse_roue_4.Name = "aff_vitesse_roue_4"
        Me.aff_vitesse_roue_4.ReadOnly = True
        Me.aff_vitesse_roue_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_roue_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_roue_4.TabIndex = 23
        '
        'aff_NbCycles_pignon_4
        '
        Me.aff_NbCycles_pignon_4.AcceptsReturn = True
        Me.aff_NbCycles_pignon_4.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_pignon_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_pignon_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_pignon_4.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_pignon_4.Location = New System.Drawing.Point(10, 210)
        Me.aff_NbCycles_pignon_4.MaxLength = 0
        Me.aff_NbCycles_pignon_4.Name = "aff_NbCycles_pignon_4"
        Me.aff_NbCycles_pignon_4.ReadOnly = True
        Me.aff_NbCycles_pignon_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_pignon_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_pignon_4.TabIndex = 22
        '
        'aff_couple_pignon_4
        '
        Me.aff_couple_pignon_4.AcceptsReturn = True
        Me.aff_couple_pignon_4.BackColor = System.Drawing.Color.White
        Me.aff_couple_pignon_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_pignon_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_pignon_4.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_pignon_4.Location = New System.Drawing.Point(10, 180)
        Me.aff_couple_pignon_4.MaxLength = 0
        Me.aff_couple_pignon_4.Name = "aff_couple_pignon_4"
        Me.aff_couple_pignon_4.ReadOnly = True
        Me.aff_couple_pignon_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_pignon_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_pignon_4.TabIndex = 20
        '
        'aff_vitesse_pignon_4
        '
        Me.aff_vitesse_pignon_4.AcceptsReturn = True
        Me.aff_vitesse_pignon_4.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_pignon_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_pignon_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_pignon_4.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_pignon_4.Location = New System.Drawing.Point(10, 150)
        Me.aff_vitesse_pignon_4.MaxLength = 0
        Me.aff_vitesse_pignon_4.Name = "aff_vitesse_pignon_4"
        Me.aff_vitesse_pignon_4.ReadOnly = True
        Me.aff_vitesse_pignon_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_pignon_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_pignon_4.TabIndex = 18
        '
        'aff_rendement_4
        '
        Me.aff_rendement_4.AcceptsReturn = True
        Me.aff_rendement_4.BackColor = System.Drawing.Color.White
        Me.aff_rendement_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_4.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_4.Location = New System.Drawing.Point(70, 120)
        Me.aff_rendement_4.MaxLength = 0
        Me.aff_rendement_4.Name = "aff_rendement_4"
        Me.aff_rendement_4.ReadOnly = True
        Me.aff_rendement_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_4.TabIndex = 16
        '
        'aff_rapport_4
        '
        Me.aff_rapport_4.AcceptsReturn = True
        Me.aff_rapport_4.BackColor = System.Drawing.Color.White
        Me.aff_rapport_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rapport_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rapport_4.ForeColor = System.Drawing.Color.Black
        Me.aff_rapport_4.Location = New System.Drawing.Point(70, 90)
        Me.aff_rapport_4.MaxLength = 0
        Me.aff_rapport_4.Name = "aff_rapport_4"
        Me.aff_rapport_4.ReadOnly = True
        Me.aff_rapport_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rapport_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_rapport_4.TabIndex = 14
        '
        'aff_Z2_4
        '
        Me.aff_Z2_4.AcceptsReturn = True
        Me.aff_Z2_4.BackColor = System.Drawing.Color.White
        Me.aff_Z2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_4.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_4.Location = New System.Drawing.Point(130, 60)
        Me.aff_Z2_4.Margin = New System.Windows.Forms.Padding(10)
        Me.aff_Z2_4.MaxLength = 0
        Me.aff_Z2_4.Name = "aff_Z2_4"
        Me.aff_Z2_4.ReadOnly = True
        Me.aff_Z2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_4.TabIndex = 12
        '
        'aff_Z1_4
        '
        Me.aff_Z1_4.AcceptsReturn = True
        Me.aff_Z1_4.BackColor = System.Drawing.Color.White
        Me.aff_Z1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_4.ForeColor = System.Drawing.Color.Black
        Me.aff_Z1_4.Location = New System.Drawing.Point(10, 60)
        Me.aff_Z1_4.MaxLength = 0
        Me.aff_Z1_4.Name = "aff_Z1_4"
        Me.aff_Z1_4.ReadOnly = True
        Me.aff_Z1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_4.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1_4.TabIndex = 10
        '
        'GroupBox_etage_5
        '
        Me.GroupBox_etage_5.AutoSize = True
        Me.GroupBox_etage_5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage_5.BackColor = System.Drawing.Color.Pink
        Me.GroupBox_etage_5.Controls.Add(Me.aff_entree_sortie_52)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_entree_sortie_51)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_NbTours_roue_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_NbTours_pignon_5)
        Me.GroupBox_etage_5.Controls.Add(Me.Panel_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_NbCycles_roue_5)
        Me.GroupBox_etage_5.Controls.Add(Me.PictureBox5)
        Me.GroupBox_etage_5.Controls.Add(Me.affichage_texte_5_1216)
        Me.GroupBox_etage_5.Controls.Add(Me.affichage_texte_5_1221)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_couple_roue_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_vitesse_roue_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_NbCycles_pignon_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_couple_pignon_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_vitesse_pignon_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_rendement_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_rapport_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_Z2_5)
        Me.GroupBox_etage_5.Controls.Add(Me.aff_Z1_5)
        Me.GroupBox_etage_5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_etage_5.Location = New System.Drawing.Point(820, 0)
        Me.GroupBox_etage_5.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_5.Name = "GroupBox_etage_5"
        Me.GroupBox_etage_5.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_5.Size = New System.Drawing.Size(480, 281)
        Me.GroupBox_etage_5.TabIndex = 4
        Me.GroupBox_etage_5.TabStop = False
        Me.GroupBox_etage_5.Text = "1915 etage 5"
        '
        'aff_entree_sortie_5_2
        '
        Me.aff_entree_sortie_52.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_52.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_52.Location = New System.Drawing.Point(130, 40)
        Me.aff_entree_sortie_52.Margin = New System.Windows.Forms.Padding(0)
        Me.aff_entree_sortie_52.Name = "aff_entree_sortie_52"
        Me.aff_entree_sortie_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_52.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_52.TabIndex = 195
        Me.aff_entree_sortie_52.Text = "in/out/fix"
        Me.aff_entree_sortie_52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_5_1
        '
        Me.aff_entree_sortie_51.AutoEllipsis = True
        Me.aff_entree_sortie_51.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_51.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_51.Location = New System.Drawing.Point(10, 40)
        Me.aff_entree_sortie_51.Name = "aff_entree_sortie_51"
        Me.aff_entree_sortie_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_51.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_51.TabIndex = 194
        Me.aff_entree_sortie_51.Text = "in/out/fix"
        Me.aff_entree_sortie_51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_roue_5
        '
        Me.aff_NbTours_roue_5.AcceptsReturn = True
        Me.aff_NbTours_roue_5.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_roue_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_roue_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_roue_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_roue_5.Location = New System.Drawing.Point(130, 240)
        Me.aff_NbTours_roue_5.MaxLength = 0
        Me.aff_NbTours_roue_5.Name = "aff_NbTours_roue_5"
        Me.aff_NbTours_roue_5.ReadOnly = True
        Me.aff_NbTours_roue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_roue_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_roue_5.TabIndex = 193
        '
        'aff_NbTours_pignon_5
        '
        Me.aff_NbTours_pignon_5.AcceptsReturn = True
        Me.aff_NbTours_pignon_5.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_pignon_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_pignon_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_pignon_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_pignon_5.Location = New System.Drawing.Point(10, 240)
        Me.aff_NbTours_pignon_5.MaxLength = 0
        Me.aff_NbTours_pignon_5.Name = "aff_NbTours_pignon_5"
        Me.aff_NbTours_pignon_5.ReadOnly = True
        Me.aff_NbTours_pignon_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_pignon_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_pignon_5.TabIndex = 192
        '
        'Panel_5
        '
        Me.Panel_5.Controls.Add(Me.affichage_texte_5_1222)
        Me.Panel_5.Controls.Add(Me.aff_NbTours_porte_sat_5)
        Me.Panel_5.Controls.Add(Me.aff_Z3_5)
        Me.Panel_5.Controls.Add(Me.aff_NbTours_couronne_5)
        Me.Panel_5.Controls.Add(Me.aff_vitesse_couronne_5)
        Me.Panel_5.Controls.Add(Me.Button_5)
        Me.Panel_5.Controls.Add(Me.aff_couple_couronne_5)
        Me.Panel_5.Controls.Add(Me.aff_NbCycles_couronne_5)
        Me.Panel_5.Controls.Add(Me.aff_entree_sortie_54)
        Me.Panel_5.Controls.Add(Me.aff_vitesse_porte_sat_5)
        Me.Panel_5.Controls.Add(Me.aff_entree_sortie_53)
        Me.Panel_5.Controls.Add(Me.affichage_texte_5_1218)
        Me.Panel_5.Controls.Add(Me.aff_couple_porte_sat_5)
        Me.Panel_5.Controls.Add(Me.aff_NbSatellite_5)
        Me.Panel_5.Controls.Add(Me.aff_NbCycles_porte_sat_5)
        Me.Panel_5.Controls.Add(Me.affichage_texte_5_1219)
        Me.Panel_5.Location = New System.Drawing.Point(240, 10)
        Me.Panel_5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_5.Name = "Panel_5"
        Me.Panel_5.Size = New System.Drawing.Size(240, 255)
        Me.Panel_5.TabIndex = 191
        '
        'affichage_texte_5_1222
        '
        Me.affichage_texte_5_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_5_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_5_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_5_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_5_1222.Name = "affichage_texte_5_1222"
        Me.affichage_texte_5_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_5_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_5_1222.TabIndex = 172
        Me.affichage_texte_5_1222.Text = "1222couronne"
        Me.affichage_texte_5_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_porte_sat_5
        '
        Me.aff_NbTours_porte_sat_5.AcceptsReturn = True
        Me.aff_NbTours_porte_sat_5.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_porte_sat_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_porte_sat_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_porte_sat_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_porte_sat_5.Location = New System.Drawing.Point(130, 230)
        Me.aff_NbTours_porte_sat_5.MaxLength = 0
        Me.aff_NbTours_porte_sat_5.Name = "aff_NbTours_porte_sat_5"
        Me.aff_NbTours_porte_sat_5.ReadOnly = True
        Me.aff_NbTours_porte_sat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_porte_sat_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_porte_sat_5.TabIndex = 189
        '
        'aff_Z3_5
        '
        Me.aff_Z3_5.AcceptsReturn = True
        Me.aff_Z3_5.BackColor = System.Drawing.Color.White
        Me.aff_Z3_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_5.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_5.Location = New System.Drawing.Point(10, 50)
        Me.aff_Z3_5.MaxLength = 0
        Me.aff_Z3_5.Name = "aff_Z3_5"
        Me.aff_Z3_5.ReadOnly = True
        Me.aff_Z3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_5.TabIndex = 169
        '
        'aff_NbTours_couronne_5
        '
        Me.aff_NbTours_couronne_5.AcceptsReturn = True
        Me.aff_NbTours_couronne_5.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_couronne_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_couronne_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_couronne_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_couronne_5.Location = New System.Drawing.Point(10, 230)
        Me.aff_NbTours_couronne_5.MaxLength = 0
        Me.aff_NbTours_couronne_5.Name = "aff_NbTours_couronne_5"
        Me.aff_NbTours_couronne_5.ReadOnly = True
        Me.aff_NbTours_couronne_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_couronne_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_couronne_5.TabIndex = 188
        '
        'aff_vitesse_couronne_5
        '
        Me.aff_vitesse_couronne_5.AcceptsReturn = True
        Me.aff_vitesse_couronne_5.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_couronne_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_couronne_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_couronne_5.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_couronne_5.Location = New System.Drawing.Point(10, 140)
        Me.aff_vitesse_couronne_5.MaxLength = 0
        Me.aff_vitesse_couronne_5.Name = "aff_vitesse_couronne_5"
        Me.aff_vitesse_couronne_5.ReadOnly = True
        Me.aff_vitesse_couronne_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_couronne_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_couronne_5.TabIndex = 170
        '
        'Button_5
        '
        Me.Button_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_5.ForeColor = System.Drawing.Color.Black
        Me.Button_5.Location = New System.Drawing.Point(200, 80)
        Me.Button_5.Name = "Button_5"
        Me.Button_5.Size = New System.Drawing.Size(30, 50)
        Me.Button_5.TabIndex = 168
        Me.Button_5.Text = "<"
        Me.Button_5.UseVisualStyleBackColor = True
        '
        'aff_couple_couronne_5
        '
        Me.aff_couple_couronne_5.AcceptsReturn = True
        Me.aff_couple_couronne_5.BackColor = System.Drawing.Color.White
        Me.aff_couple_couronne_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_couronne_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_couronne_5.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_couronne_5.Location = New System.Drawing.Point(10, 170)
        Me.aff_couple_couronne_5.MaxLength = 0
        Me.aff_couple_couronne_5.Name = "aff_couple_couronne_5"
        Me.aff_couple_couronne_5.ReadOnly = True
        Me.aff_couple_couronne_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_couronne_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_couronne_5.TabIndex = 171
        '
        'aff_NbCycles_couronne_5
        '
        Me.aff_NbCycles_couronne_5.AcceptsReturn = True
        Me.aff_NbCycles_couronne_5.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_couronne_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_couronne_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_couronne_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_couronne_5.Location = New System.Drawing.Point(10, 200)
        Me.aff_NbCycles_couronne_5.MaxLength = 0
        Me.aff_NbCycles_couronne_5.Name = "aff_NbCycles_couronne_5"
        Me.aff_NbCycles_couronne_5.ReadOnly = True
        Me.aff_NbCycles_couronne_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_couronne_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_couronne_5.TabIndex = 173
        '
        'aff_entree_sortie_54
        '
        Me.aff_entree_sortie_54.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_54.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_54.Location = New System.Drawing.Point(130, 30)
        Me.aff_entree_sortie_54.Name = "aff_entree_sortie_54"
        Me.aff_entree_sortie_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_54.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_54.TabIndex = 185
        Me.aff_entree_sortie_54.Text = "in/out/fix"
        Me.aff_entree_sortie_54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_vitesse_porte_sat_5
        '
        Me.aff_vitesse_porte_sat_5.AcceptsReturn = True
        Me.aff_vitesse_porte_sat_5.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_porte_sat_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_porte_sat_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_porte_sat_5.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_porte_sat_5.Location = New System.Drawing.Point(130, 140)
        Me.aff_vitesse_porte_sat_5.MaxLength = 0
        Me.aff_vitesse_porte_sat_5.Name = "aff_vitesse_porte_sat_5"
        Me.aff_vitesse_porte_sat_5.ReadOnly = True
        Me.aff_vitesse_porte_sat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_porte_sat_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_porte_sat_5.TabIndex = 175
        '
        'aff_entree_sortie_53
        '
        Me.aff_entree_sortie_53.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_53.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_53.Location = New System.Drawing.Point(10, 30)
        Me.aff_entree_sortie_53.Name = "aff_entree_sortie_53"
        Me.aff_entree_sortie_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_53.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_53.TabIndex = 183
        Me.aff_entree_sortie_53.Text = "in/out/fix"
        Me.aff_entree_sortie_53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_5_1218
        '
        Me.affichage_texte_5_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_5_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_5_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_5_1218.Location = New System.Drawing.Point(120, 10)
        Me.affichage_texte_5_1218.Name = "affichage_texte_5_1218"
        Me.affichage_texte_5_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_5_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_5_1218.TabIndex = 177
        Me.affichage_texte_5_1218.Text = "1218 porte sat"
        Me.affichage_texte_5_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_porte_sat_5
        '
        Me.aff_couple_porte_sat_5.AcceptsReturn = True
        Me.aff_couple_porte_sat_5.BackColor = System.Drawing.Color.White
        Me.aff_couple_porte_sat_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_porte_sat_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_porte_sat_5.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_porte_sat_5.Location = New System.Drawing.Point(130, 170)
        Me.aff_couple_porte_sat_5.MaxLength = 0
        Me.aff_couple_porte_sat_5.Name = "aff_couple_porte_sat_5"
        Me.aff_couple_porte_sat_5.ReadOnly = True
        Me.aff_couple_porte_sat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_porte_sat_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_porte_sat_5.TabIndex = 176
        '
        'aff_NbSatellite_5
        '
        Me.aff_NbSatellite_5.AcceptsReturn = True
        Me.aff_NbSatellite_5.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellite_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellite_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellite_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbSatellite_5.Location = New System.Drawing.Point(130, 100)
        Me.aff_NbSatellite_5.MaxLength = 0
        Me.aff_NbSatellite_5.Name = "aff_NbSatellite_5"
        Me.aff_NbSatellite_5.ReadOnly = True
        Me.aff_NbSatellite_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellite_5.Size = New System.Drawing.Size(40, 23)
        Me.aff_NbSatellite_5.TabIndex = 178
        Me.aff_NbSatellite_5.Text = "3"
        '
        'aff_NbCycles_porte_sat_5
        '
        Me.aff_NbCycles_porte_sat_5.AcceptsReturn = True
        Me.aff_NbCycles_porte_sat_5.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_porte_sat_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_porte_sat_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_porte_sat_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_porte_sat_5.Location = New System.Drawing.Point(130, 200)
        Me.aff_NbCycles_porte_sat_5.MaxLength = 0
        Me.aff_NbCycles_porte_sat_5.Name = "aff_NbCycles_porte_sat_5"
        Me.aff_NbCycles_porte_sat_5.ReadOnly = True
        Me.aff_NbCycles_porte_sat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_porte_sat_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_porte_sat_5.TabIndex = 180
        '
        'affichage_texte_5_1219
        '
        Me.affichage_texte_5_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_5_1219.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_5_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_5_1219.Location = New System.Drawing.Point(10, 100)
        Me.affichage_texte_5_1219.Name = "affichage_texte_5_1219"
        Me.affichage_texte_5_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_5_1219.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_5_1219.TabIndex = 179
        Me.affichage_texte_5_1219.Text = "1919 Nb satellites"
        Me.affichage_texte_5_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_NbCycles_roue_5
        '
        Me.aff_NbCycles_roue_5.AcceptsReturn = True
        Me.aff_NbCycles_roue_5.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_roue_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_roue_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_roue_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_roue_5.Location = New System.Drawing.Point(130, 210)
        Me.aff_NbCycles_roue_5.MaxLength = 0
        Me.aff_NbCycles_roue_5.Name = "aff_NbCycles_roue_5"
        Me.aff_NbCycles_roue_5.ReadOnly = True
        Me.aff_NbCycles_roue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_roue_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_roue_5.TabIndex = 170
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Pink
        Me.PictureBox5.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox5.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 169
        Me.PictureBox5.TabStop = False
        '
        'affichage_texte_5_1216
        '
        Me.affichage_texte_5_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_5_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_5_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_5_1216.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte_5_1216.Name = "affichage_texte_5_1216"
        Me.affichage_texte_5_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_5_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_5_1216.TabIndex = 168
        Me.affichage_texte_5_1216.Text = "1216pignon"
        Me.affichage_texte_5_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_5_1221
        '
        Me.affichage_texte_5_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_5_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_5_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_5_1221.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte_5_1221.Name = "affichage_texte_5_1221"
        Me.affichage_texte_5_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_5_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_5_1221.TabIndex = 167
        Me.affichage_texte_5_1221.Text = "1221roue"
        Me.affichage_texte_5_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_roue_5
        '
        Me.aff_couple_roue_5.AcceptsReturn = True
        Me.aff_couple_roue_5.BackColor = System.Drawing.Color.White
        Me.aff_couple_roue_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_roue_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_roue_5.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_roue_5.Location = New System.Drawing.Point(130, 180)
        Me.aff_couple_roue_5.MaxLength = 0
        Me.aff_couple_roue_5.Name = "aff_couple_roue_5"
        Me.aff_couple_roue_5.ReadOnly = True
        Me.aff_couple_roue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_roue_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_roue_5.TabIndex = 24
        '
        'aff_vitesse_roue_5
        '
        Me.aff_vitesse_roue_5.AcceptsReturn = True
        Me.aff_vitesse_roue_5.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_roue_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_roue_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_roue_5.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_roue_5.Location = New System.Drawing.Point(130, 150)
        Me.aff_vitesse_roue_5.MaxLength = 0
        Me.aff_vitesse_roue_5.Name = "aff_vitesse_roue_5"
        Me.aff_vitesse_roue_5.ReadOnly = True
        Me.aff_vitesse_roue_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_roue_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_roue_5.TabIndex = 23
        '
        'aff_NbCycles_pignon_5
        '
        Me.aff_NbCycles_pignon_5.AcceptsReturn = True
        Me.aff_NbCycles_pignon_5.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_pignon_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_pignon_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_pignon_5.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_pignon_5.Location = New System.Drawing.Point(10, 210)
        Me.aff_NbCycles_pignon_5.MaxLength = 0
        Me.aff_NbCycles_pignon_5.Name = "aff_NbCycles_pignon_5"
        Me.aff_NbCycles_pignon_5.ReadOnly = True
        Me.aff_NbCycles_pignon_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_pignon_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_pignon_5.TabIndex = 22
        '
        'aff_couple_pignon_5
        '
        Me.aff_couple_pignon_5.AcceptsReturn = True
        Me.aff_couple_pignon_5.BackColor = System.Drawing.Color.White
        Me.aff_couple_pignon_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_pignon_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_pignon_5.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_pignon_5.Location = New System.Drawing.Point(10, 180)
        Me.aff_couple_pignon_5.MaxLength = 0
        Me.aff_couple_pignon_5.Name = "aff_couple_pignon_5"
        Me.aff_couple_pignon_5.ReadOnly = True
        Me.aff_couple_pignon_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_pignon_5.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_pignon_5.TabIndex = 20
        '
        'aff_vitesse_pignon_5
        '
        Me.aff_vitesse_pignon_5.AcceptsReturn = True
        Me.aff_vitesse_pignon_5.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_pignon_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_pignon_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_pignon_5.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_pignon_5.Location = New System.Drawing.Point(10, 150)
        Me.aff_vitesse_pignon_5.MaxLength = 0
        Me.aff_vitesse_pignon_5.Name = "aff_vitesse_pignon_5"
        Me.aff_vitesse_pignon_5.ReadOnly = True
    End Sub
#End Region

End Class
