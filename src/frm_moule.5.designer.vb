Partial Class frm_moule
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.affichage_texte3_3615.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3615.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3615.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte3_3615.Name = "affichage_texte3_3615"
        Me.affichage_texte3_3615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3615.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3615.TabIndex = 170
        Me.affichage_texte3_3615.Tag = ""
        Me.affichage_texte3_3615.Text = "3615 Correctif sur diamètre de pied"
        Me.affichage_texte3_3615.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitD3
        '
        Me.aff_retraitD3.AcceptsReturn = True
        Me.aff_retraitD3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_retraitD3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraitD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_retraitD3.ForeColor = System.Drawing.Color.Blue
        Me.aff_retraitD3.Location = New System.Drawing.Point(450, 50)
        Me.aff_retraitD3.MaxLength = 0
        Me.aff_retraitD3.Name = "aff_retraitD3"
        Me.aff_retraitD3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_retraitD3.Size = New System.Drawing.Size(100, 23)
        Me.aff_retraitD3.TabIndex = 11
        Me.aff_retraitD3.Text = "1"
        '
        'affichage_texte3_1_3615
        '
        Me.affichage_texte3_1_3615.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3615.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3615.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3615.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3615.Location = New System.Drawing.Point(380, 170)
        Me.affichage_texte3_1_3615.Name = "affichage_texte3_1_3615"
        Me.affichage_texte3_1_3615.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3615.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3615.TabIndex = 169
        Me.affichage_texte3_1_3615.Text = "+ ou -"
        Me.affichage_texte3_1_3615.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3610
        '
        Me.affichage_texte3_3610.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3610.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3610.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3610.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3610.Location = New System.Drawing.Point(10, 140)
        Me.affichage_texte3_3610.Name = "affichage_texte3_3610"
        Me.affichage_texte3_3610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3610.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3610.TabIndex = 168
        Me.affichage_texte3_3610.Tag = ""
        Me.affichage_texte3_3610.Text = "3610 Correctif sur diamètre de tête"
        Me.affichage_texte3_3610.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_dtete3
        '
        Me.aff_cor_dtete3.AcceptsReturn = True
        Me.aff_cor_dtete3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_cor_dtete3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_cor_dtete3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cor_dtete3.ForeColor = System.Drawing.Color.Blue
        Me.aff_cor_dtete3.Location = New System.Drawing.Point(450, 140)
        Me.aff_cor_dtete3.MaxLength = 0
        Me.aff_cor_dtete3.Name = "aff_cor_dtete3"
        Me.aff_cor_dtete3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cor_dtete3.Size = New System.Drawing.Size(100, 23)
        Me.aff_cor_dtete3.TabIndex = 14
        Me.aff_cor_dtete3.Text = "0"
        '
        'affichage_texte3_1_3610
        '
        Me.affichage_texte3_1_3610.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3610.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3610.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3610.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3610.Location = New System.Drawing.Point(380, 140)
        Me.affichage_texte3_1_3610.Name = "affichage_texte3_1_3610"
        Me.affichage_texte3_1_3610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3610.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3610.TabIndex = 167
        Me.affichage_texte3_1_3610.Text = "+ ou -"
        Me.affichage_texte3_1_3610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3605
        '
        Me.affichage_texte3_3605.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3605.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3605.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3605.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3605.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte3_3605.Name = "affichage_texte3_3605"
        Me.affichage_texte3_3605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3605.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3605.TabIndex = 166
        Me.affichage_texte3_3605.Tag = ""
        Me.affichage_texte3_3605.Text = "3605 Retrait appliqué sur l'épaisseur de dent"
        Me.affichage_texte3_3605.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_retraitE3
        '
        Me.aff_retraitE3.AcceptsReturn = True
        Me.aff_retraitE3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_retraitE3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_retraitE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_retraitE3.ForeColor = System.Drawing.Color.Blue
        Me.aff_retraitE3.Location = New System.Drawing.Point(450, 80)
        Me.aff_retraitE3.MaxLength = 0
        Me.aff_retraitE3.Name = "aff_retraitE3"
        Me.aff_retraitE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_retraitE3.Size = New System.Drawing.Size(100, 23)
        Me.aff_retraitE3.TabIndex = 12
        Me.aff_retraitE3.Text = "1"
        '
        'affichage_texte3_1_3605
        '
        Me.affichage_texte3_1_3605.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3605.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3605.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3605.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3605.Location = New System.Drawing.Point(380, 80)
        Me.affichage_texte3_1_3605.Name = "affichage_texte3_1_3605"
        Me.affichage_texte3_1_3605.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3605.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3605.TabIndex = 165
        Me.affichage_texte3_1_3605.Text = "%"
        Me.affichage_texte3_1_3605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3600
        '
        Me.affichage_texte3_3600.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3600.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3600.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3600.Location = New System.Drawing.Point(10, 50)
        Me.affichage_texte3_3600.Name = "affichage_texte3_3600"
        Me.affichage_texte3_3600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3600.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3600.TabIndex = 164
        Me.affichage_texte3_3600.Tag = ""
        Me.affichage_texte3_3600.Text = "3600 Retrait appliqué sur les diamètres"
        Me.affichage_texte3_3600.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_cor_Wk3
        '
        Me.aff_cor_Wk3.AcceptsReturn = True
        Me.aff_cor_Wk3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_cor_Wk3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_cor_Wk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_cor_Wk3.ForeColor = System.Drawing.Color.Blue
        Me.aff_cor_Wk3.Location = New System.Drawing.Point(450, 200)
        Me.aff_cor_Wk3.MaxLength = 0
        Me.aff_cor_Wk3.Name = "aff_cor_Wk3"
        Me.aff_cor_Wk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_cor_Wk3.Size = New System.Drawing.Size(100, 23)
        Me.aff_cor_Wk3.TabIndex = 16
        Me.aff_cor_Wk3.Text = "0"
        '
        'affichage_texte3_1_3600
        '
        Me.affichage_texte3_1_3600.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3600.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3600.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3600.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3600.Location = New System.Drawing.Point(380, 50)
        Me.affichage_texte3_1_3600.Name = "affichage_texte3_1_3600"
        Me.affichage_texte3_1_3600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3600.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3600.TabIndex = 163
        Me.affichage_texte3_1_3600.Text = "%"
        Me.affichage_texte3_1_3600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3309
        '
        Me.affichage_texte3_3309.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3309.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3309.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3309.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3309.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte3_3309.Name = "affichage_texte3_3309"
        Me.affichage_texte3_3309.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3309.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3309.TabIndex = 162
        Me.affichage_texte3_3309.Tag = ""
        Me.affichage_texte3_3309.Text = "3309 Matière roue"
        Me.affichage_texte3_3309.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_matiere3_M
        '
        Me.aff_matiere3_M.AcceptsReturn = True
        Me.aff_matiere3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_matiere3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_matiere3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_matiere3_M.ForeColor = System.Drawing.Color.Blue
        Me.aff_matiere3_M.Location = New System.Drawing.Point(380, 20)
        Me.aff_matiere3_M.MaxLength = 0
        Me.aff_matiere3_M.Name = "aff_matiere3_M"
        Me.aff_matiere3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_matiere3_M.Size = New System.Drawing.Size(170, 23)
        Me.aff_matiere3_M.TabIndex = 10
        '
        'affichage_texte3_1_3008_bis
        '
        Me.affichage_texte3_1_3008_bis.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3008_bis.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3008_bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3008_bis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3008_bis.Location = New System.Drawing.Point(410, 370)
        Me.affichage_texte3_1_3008_bis.Name = "affichage_texte3_1_3008_bis"
        Me.affichage_texte3_1_3008_bis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3008_bis.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte3_1_3008_bis.TabIndex = 160
        Me.affichage_texte3_1_3008_bis.Text = "t"
        Me.affichage_texte3_1_3008_bis.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte3_1_3008
        '
        Me.affichage_texte3_1_3008.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3008.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3008.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte3_1_3008.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3008.Location = New System.Drawing.Point(380, 370)
        Me.affichage_texte3_1_3008.Name = "affichage_texte3_1_3008"
        Me.affichage_texte3_1_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3008.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte3_1_3008.TabIndex = 159
        Me.affichage_texte3_1_3008.Text = "a"
        Me.affichage_texte3_1_3008.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte3_1_3006_bis
        '
        Me.affichage_texte3_1_3006_bis.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3006_bis.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3006_bis.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3006_bis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3006_bis.Location = New System.Drawing.Point(410, 340)
        Me.affichage_texte3_1_3006_bis.Name = "affichage_texte3_1_3006_bis"
        Me.affichage_texte3_1_3006_bis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3006_bis.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte3_1_3006_bis.TabIndex = 158
        Me.affichage_texte3_1_3006_bis.Text = "n"
        Me.affichage_texte3_1_3006_bis.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'affichage_texte3_3002
        '
        Me.affichage_texte3_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3002.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3002.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3002.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte3_3002.Name = "affichage_texte3_3002"
        Me.affichage_texte3_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3002.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3002.TabIndex = 156
        Me.affichage_texte3_3002.Tag = ""
        Me.affichage_texte3_3002.Text = "3002 Module réel"
        Me.affichage_texte3_3002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3004
        '
        Me.affichage_texte3_3004.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3004.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3004.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3004.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3004.Location = New System.Drawing.Point(10, 310)
        Me.affichage_texte3_3004.Name = "affichage_texte3_3004"
        Me.affichage_texte3_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3004.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3004.TabIndex = 155
        Me.affichage_texte3_3004.Tag = ""
        Me.affichage_texte3_3004.Text = "3004 Module apparent"
        Me.affichage_texte3_3004.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3000
        '
        Me.affichage_texte3_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3000.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3000.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3000.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte3_3000.Name = "affichage_texte3_3000"
        Me.affichage_texte3_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3000.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3000.TabIndex = 154
        Me.affichage_texte3_3000.Tag = ""
        Me.affichage_texte3_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte3_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_at3_M
        '
        Me.aff_at3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_at3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_at3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_at3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_at3_M.Location = New System.Drawing.Point(450, 370)
        Me.aff_at3_M.MaxLength = 0
        Me.aff_at3_M.Name = "aff_at3_M"
        Me.aff_at3_M.ReadOnly = True
        Me.aff_at3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_at3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_at3_M.TabIndex = 104
        '
        'aff_an3_M
        '
        Me.aff_an3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_an3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_an3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_an3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_an3_M.Location = New System.Drawing.Point(450, 340)
        Me.aff_an3_M.MaxLength = 0
        Me.aff_an3_M.Name = "aff_an3_M"
        Me.aff_an3_M.ReadOnly = True
        Me.aff_an3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_an3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_an3_M.TabIndex = 103
        '
        'aff_mt3_M
        '
        Me.aff_mt3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_mt3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mt3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mt3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_mt3_M.Location = New System.Drawing.Point(450, 310)
        Me.aff_mt3_M.MaxLength = 0
        Me.aff_mt3_M.Name = "aff_mt3_M"
        Me.aff_mt3_M.ReadOnly = True
        Me.aff_mt3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mt3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_mt3_M.TabIndex = 102
        '
        'aff_beta3_M
        '
        Me.aff_beta3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_beta3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_beta3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_beta3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_beta3_M.Location = New System.Drawing.Point(450, 400)
        Me.aff_beta3_M.MaxLength = 0
        Me.aff_beta3_M.Name = "aff_beta3_M"
        Me.aff_beta3_M.ReadOnly = True
        Me.aff_beta3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_beta3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_beta3_M.TabIndex = 105
        '
        'aff_mn3_M
        '
        Me.aff_mn3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_mn3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_mn3_M.Location = New System.Drawing.Point(450, 280)
        Me.aff_mn3_M.MaxLength = 0
        Me.aff_mn3_M.Name = "aff_mn3_M"
        Me.aff_mn3_M.ReadOnly = True
        Me.aff_mn3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn3_M.TabIndex = 101
        '
        'aff_Z3_M
        '
        Me.aff_Z3_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_Z3_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_M.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_M.Location = New System.Drawing.Point(450, 250)
        Me.aff_Z3_M.MaxLength = 0
        Me.aff_Z3_M.Name = "aff_Z3_M"
        Me.aff_Z3_M.ReadOnly = True
        Me.aff_Z3_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_M.TabIndex = 100
        '
        'affichage_texte3_1_3010
        '
        Me.affichage_texte3_1_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3010.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3010.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte3_1_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3010.Location = New System.Drawing.Point(380, 400)
        Me.affichage_texte3_1_3010.Name = "affichage_texte3_1_3010"
        Me.affichage_texte3_1_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3010.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3010.TabIndex = 140
        Me.affichage_texte3_1_3010.Text = "b"
        Me.affichage_texte3_1_3010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3006
        '
        Me.affichage_texte3_1_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3006.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3006.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte3_1_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3006.Location = New System.Drawing.Point(380, 340)
        Me.affichage_texte3_1_3006.Name = "affichage_texte3_1_3006"
        Me.affichage_texte3_1_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3006.Size = New System.Drawing.Size(30, 20)
        Me.affichage_texte3_1_3006.TabIndex = 138
        Me.affichage_texte3_1_3006.Text = "a"
        Me.affichage_texte3_1_3006.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte3_1_3004
        '
        Me.affichage_texte3_1_3004.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3004.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3004.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3004.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3004.Location = New System.Drawing.Point(380, 310)
        Me.affichage_texte3_1_3004.Name = "affichage_texte3_1_3004"
        Me.affichage_texte3_1_3004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3004.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3004.TabIndex = 137
        Me.affichage_texte3_1_3004.Text = "mt"
        Me.affichage_texte3_1_3004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3002
        '
        Me.affichage_texte3_1_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3002.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3002.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3002.Location = New System.Drawing.Point(380, 280)
        Me.affichage_texte3_1_3002.Name = "affichage_texte3_1_3002"
        Me.affichage_texte3_1_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3002.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3002.TabIndex = 136
        Me.affichage_texte3_1_3002.Text = "mn"
        Me.affichage_texte3_1_3002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1_3000
        '
        Me.affichage_texte3_1_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1_3000.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1_3000.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_1_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1_3000.Location = New System.Drawing.Point(380, 250)
        Me.affichage_texte3_1_3000.Name = "affichage_texte3_1_3000"
        Me.affichage_texte3_1_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1_3000.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_1_3000.TabIndex = 135
        Me.affichage_texte3_1_3000.Text = "Z2"
        Me.affichage_texte3_1_3000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_3006
        '
        Me.affichage_texte3_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3006.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3006.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3006.Location = New System.Drawing.Point(10, 340)
        Me.affichage_texte3_3006.Name = "affichage_texte3_3006"
        Me.affichage_texte3_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3006.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3006.TabIndex = 132
        Me.affichage_texte3_3006.Tag = ""
        Me.affichage_texte3_3006.Text = "3006 Angle de pression réel"
        Me.affichage_texte3_3006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3008
        '
        Me.affichage_texte3_3008.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3008.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3008.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3008.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3008.Location = New System.Drawing.Point(10, 370)
        Me.affichage_texte3_3008.Name = "affichage_texte3_3008"
        Me.affichage_texte3_3008.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3008.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3008.TabIndex = 131
        Me.affichage_texte3_3008.Text = "3008 Angle de pression apparent"
        Me.affichage_texte3_3008.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3010
        '
        Me.affichage_texte3_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3010.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3010.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3010.Location = New System.Drawing.Point(10, 400)
        Me.affichage_texte3_3010.Name = "affichage_texte3_3010"
        Me.affichage_texte3_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3010.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3010.TabIndex = 130
        Me.affichage_texte3_3010.Text = "3010 Angle d'hélice"
        Me.affichage_texte3_3010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm_moule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1371, 800)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.choix_defaut_decoupe)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_moule"
        Me.choix_defaut_decoupe.ResumeLayout(False)
        Me.choix_defaut_decoupe.PerformLayout()
        Me.Panel01.ResumeLayout(False)
        Me.Panel01.PerformLayout()
        Me.Panel03.ResumeLayout(False)
        Me.Panel03.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.image_icone1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.image_icone2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.image_icone3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
