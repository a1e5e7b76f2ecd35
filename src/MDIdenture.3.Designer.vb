Partial Class MDIdenture
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIdenture))
        Me.TableLayoutPanel_001.Controls.Add(Me.Button500, 0, 8)
        Me.TableLayoutPanel_001.Controls.Add(Me.TableLayoutPanel_300, 1, 6)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button300, 0, 6)
        Me.TableLayoutPanel_001.Controls.Add(Me.TableLayoutPanel_200, 1, 5)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button200, 0, 5)
        Me.TableLayoutPanel_001.Controls.Add(Me.TableLayoutPanel_100, 1, 4)
        Me.TableLayoutPanel_001.Controls.Add(Me.Label003, 1, 3)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button100, 0, 4)
        Me.TableLayoutPanel_001.Controls.Add(Me.Label002, 1, 2)
        Me.TableLayoutPanel_001.Controls.Add(Me.Label001, 1, 1)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button000, 0, 0)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button400, 0, 7)
        Me.TableLayoutPanel_001.Controls.Add(Me.NumUpDownNbEtage, 0, 1)
        Me.TableLayoutPanel_001.Controls.Add(Me.Label000, 2, 0)
        Me.TableLayoutPanel_001.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel_001.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel_001.Location = New System.Drawing.Point(220, 150)
        Me.TableLayoutPanel_001.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_001.Name = "TableLayoutPanel_001"
        Me.TableLayoutPanel_001.RowCount = 11
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel_001.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel_001.Size = New System.Drawing.Size(350, 669)
        Me.TableLayoutPanel_001.TabIndex = 54
        '
        'TableLayoutPanel_600
        '
        Me.TableLayoutPanel_600.ColumnCount = 1
        Me.TableLayoutPanel_600.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_600.Controls.Add(Me.ToolStrip600, 0, 0)
        Me.TableLayoutPanel_600.Controls.Add(Me.Label600, 0, 1)
        Me.TableLayoutPanel_600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_600.Location = New System.Drawing.Point(82, 587)
        Me.TableLayoutPanel_600.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_600.Name = "TableLayoutPanel_600"
        Me.TableLayoutPanel_600.RowCount = 2
        Me.TableLayoutPanel_600.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_600.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_600.Size = New System.Drawing.Size(246, 77)
        Me.TableLayoutPanel_600.TabIndex = 58
        '
        'ToolStrip600
        '
        Me.ToolStrip600.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip600.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip600.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip600.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip600.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip600.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton600})
        Me.ToolStrip600.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip600.Name = "ToolStrip600"
        Me.ToolStrip600.Size = New System.Drawing.Size(162, 27)
        Me.ToolStrip600.Stretch = True
        Me.ToolStrip600.TabIndex = 57
        '
        'ToolStripDropDownButton600
        '
        Me.ToolStripDropDownButton600.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem601, Me.ToolStripMenuItem602, Me.ToolStripMenuItem603, Me.ToolStripMenuItem604, Me.ToolStripMenuItem605, Me.ToolStripMenuItem606, Me.ToolStripMenuItem607, Me.ToolStripMenuItem610, Me.ToolStripMenuItem611})
        Me.ToolStripDropDownButton600.Image = CType(resources.GetObject("ToolStripDropDownButton600.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton600.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton600.Name = "ToolStripDropDownButton600"
        Me.ToolStripDropDownButton600.Size = New System.Drawing.Size(159, 24)
        Me.ToolStripDropDownButton600.Text = "Types d'engrenages"
        '
        'ToolStripMenuItem601
        '
        Me.ToolStripMenuItem601.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem601.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem601.Name = "ToolStripMenuItem601"
        Me.ToolStripMenuItem601.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem601.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem602
        '
        Me.ToolStripMenuItem602.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem602.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem602.Name = "ToolStripMenuItem602"
        Me.ToolStripMenuItem602.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem602.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem603
        '
        Me.ToolStripMenuItem603.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem603.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem603.Name = "ToolStripMenuItem603"
        Me.ToolStripMenuItem603.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem603.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem604
        '
        Me.ToolStripMenuItem604.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem604.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem604.Name = "ToolStripMenuItem604"
        Me.ToolStripMenuItem604.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem604.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem605
        '
        Me.ToolStripMenuItem605.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem605.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem605.Name = "ToolStripMenuItem605"
        Me.ToolStripMenuItem605.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem605.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem606
        '
        Me.ToolStripMenuItem606.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem606.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem606.Name = "ToolStripMenuItem606"
        Me.ToolStripMenuItem606.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem606.Text = "Engrenages pignon - crémaillère"
        '
        'ToolStripMenuItem607
        '
        Me.ToolStripMenuItem607.Image = My.Resources.Resources.btn_epicy_PetR1
        Me.ToolStripMenuItem607.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem607.Name = "ToolStripMenuItem607"
        Me.ToolStripMenuItem607.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem607.Text = "1150 train epicycloidal"
        '
        'ToolStripMenuItem610
        '
        Me.ToolStripMenuItem610.Image = CType(resources.GetObject("ToolStripMenuItem610.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem610.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem610.Name = "ToolStripMenuItem610"
        Me.ToolStripMenuItem610.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem610.Text = "1097 supprimer cet etage"
        '
        'ToolStripMenuItem611
        '
        Me.ToolStripMenuItem611.Image = CType(resources.GetObject("ToolStripMenuItem611.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem611.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem611.Name = "ToolStripMenuItem611"
        Me.ToolStripMenuItem611.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem611.Text = "1098 inserer un etage"
        '
        'Label600
        '
        Me.Label600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label600.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(2, 30)
        Me.Label600.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(242, 47)
        Me.Label600.TabIndex = 0
        Me.Label600.Text = "reduction i6"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button002
        '
        Me.Button002.BackColor = System.Drawing.Color.Transparent
        Me.Button002.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button002.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button002.ForeColor = System.Drawing.Color.Red
        Me.Button002.Image = CType(resources.GetObject("Button002.Image"), System.Drawing.Image)
        Me.Button002.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button002.Location = New System.Drawing.Point(2, 62)
        Me.Button002.Margin = New System.Windows.Forms.Padding(2)
        Me.Button002.Name = "Button002"
        Me.Button002.Size = New System.Drawing.Size(76, 96)
        Me.Button002.TabIndex = 34
        Me.Button002.Text = "Afficher train"
        Me.Button002.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button002.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel_500
        '
        Me.TableLayoutPanel_500.ColumnCount = 1
        Me.TableLayoutPanel_500.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_500.Controls.Add(Me.Label500, 0, 1)
        Me.TableLayoutPanel_500.Controls.Add(Me.ToolStrip500, 0, 0)
        Me.TableLayoutPanel_500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_500.Location = New System.Drawing.Point(82, 506)
        Me.TableLayoutPanel_500.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_500.Name = "TableLayoutPanel_500"
        Me.TableLayoutPanel_500.RowCount = 2
        Me.TableLayoutPanel_500.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_500.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_500.Size = New System.Drawing.Size(246, 77)
        Me.TableLayoutPanel_500.TabIndex = 58
        '
        'Label500
        '
        Me.Label500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(2, 30)
        Me.Label500.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(242, 47)
        Me.Label500.TabIndex = 60
        Me.Label500.Text = "reduction i5"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip500
        '
        Me.ToolStrip500.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip500.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip500.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip500.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip500.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip500.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton500})
        Me.ToolStrip500.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip500.Name = "ToolStrip500"
        Me.ToolStrip500.Size = New System.Drawing.Size(162, 27)
        Me.ToolStrip500.Stretch = True
        Me.ToolStrip500.TabIndex = 59
        '
        'ToolStripDropDownButton500
        '
        Me.ToolStripDropDownButton500.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem501, Me.ToolStripMenuItem502, Me.ToolStripMenuItem503, Me.ToolStripMenuItem504, Me.ToolStripMenuItem505, Me.ToolStripMenuItem506, Me.ToolStripMenuItem507, Me.ToolStripMenuItem510, Me.ToolStripMenuItem511})
        Me.ToolStripDropDownButton500.Image = CType(resources.GetObject("ToolStripDropDownButton500.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton500.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton500.Name = "ToolStripDropDownButton500"
        Me.ToolStripDropDownButton500.Size = New System.Drawing.Size(159, 24)
        Me.ToolStripDropDownButton500.Text = "Types d'engrenages"
        '
        'ToolStripMenuItem501
        '
        Me.ToolStripMenuItem501.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem501.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem501.Name = "ToolStripMenuItem501"
        Me.ToolStripMenuItem501.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem501.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem502
        '
        Me.ToolStripMenuItem502.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem502.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem502.Name = "ToolStripMenuItem502"
        Me.ToolStripMenuItem502.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem502.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem503
        '
        Me.ToolStripMenuItem503.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem503.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem503.Name = "ToolStripMenuItem503"
        Me.ToolStripMenuItem503.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem503.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem504
        '
        Me.ToolStripMenuItem504.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem504.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem504.Name = "ToolStripMenuItem504"
        Me.ToolStripMenuItem504.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem504.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem505
        '
        Me.ToolStripMenuItem505.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem505.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem505.Name = "ToolStripMenuItem505"
        Me.ToolStripMenuItem505.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem505.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem506
        '
        Me.ToolStripMenuItem506.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem506.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem506.Name = "ToolStripMenuItem506"
        Me.ToolStripMenuItem506.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem506.Text = "Engrenages pignon - crémaillère"
        '
        'ToolStripMenuItem507
        '
        Me.ToolStripMenuItem507.Image = My.Resources.Resources.btn_epicy_PetR1
        Me.ToolStripMenuItem507.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem507.Name = "ToolStripMenuItem507"
        Me.ToolStripMenuItem507.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem507.Text = "1150 train epicycloidal"
        '
        'ToolStripMenuItem510
        '
        Me.ToolStripMenuItem510.Image = CType(resources.GetObject("ToolStripMenuItem510.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem510.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem510.Name = "ToolStripMenuItem510"
        Me.ToolStripMenuItem510.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem510.Text = "1097 supprimer cet etage"
        '
        'ToolStripMenuItem511
        '
        Me.ToolStripMenuItem511.Image = CType(resources.GetObject("ToolStripMenuItem511.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem511.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem511.Name = "ToolStripMenuItem511"
        Me.ToolStripMenuItem511.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem511.Text = "1098 inserer un etage"
        '
        'Button600
        '
        Me.Button600.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button600.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button600.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button600.Image = CType(resources.GetObject("Button600.Image"), System.Drawing.Image)
        Me.Button600.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button600.Location = New System.Drawing.Point(2, 587)
        Me.Button600.Margin = New System.Windows.Forms.Padding(2)
        Me.Button600.Name = "Button600"
        Me.Button600.Size = New System.Drawing.Size(76, 77)
        Me.Button600.TabIndex = 34
        Me.Button600.Text = "Afficher étage 6"
        Me.Button600.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button600.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel_400
        '
        Me.TableLayoutPanel_400.ColumnCount = 1
        Me.TableLayoutPanel_400.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_400.Controls.Add(Me.ToolStrip400, 0, 0)
        Me.TableLayoutPanel_400.Controls.Add(Me.Label400, 0, 1)
        Me.TableLayoutPanel_400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_400.Location = New System.Drawing.Point(82, 425)
        Me.TableLayoutPanel_400.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_400.Name = "TableLayoutPanel_400"
        Me.TableLayoutPanel_400.RowCount = 2
        Me.TableLayoutPanel_400.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_400.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_400.Size = New System.Drawing.Size(246, 77)
        Me.TableLayoutPanel_400.TabIndex = 58
        '
        'ToolStrip400
        '
        Me.ToolStrip400.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip400.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip400.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip400.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip400.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip400.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton400})
        Me.ToolStrip400.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip400.Name = "ToolStrip400"
        Me.ToolStrip400.Size = New System.Drawing.Size(162, 27)
        Me.ToolStrip400.Stretch = True
        Me.ToolStrip400.TabIndex = 57
        '
        'ToolStripDropDownButton400
        '
        Me.ToolStripDropDownButton400.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem401, Me.ToolStripMenuItem402, Me.ToolStripMenuItem403, Me.ToolStripMenuItem404, Me.ToolStripMenuItem405, Me.ToolStripMenuItem406, Me.ToolStripMenuItem407, Me.ToolStripMenuItem410, Me.ToolStripMenuItem411})
        Me.ToolStripDropDownButton400.Image = CType(resources.GetObject("ToolStripDropDownButton400.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton400.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton400.Name = "ToolStripDropDownButton400"
        Me.ToolStripDropDownButton400.Size = New System.Drawing.Size(159, 24)
        Me.ToolStripDropDownButton400.Text = "Types d'engrenages"
        '
        'ToolStripMenuItem401
        '
        Me.ToolStripMenuItem401.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem401.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem401.Name = "ToolStripMenuItem401"
        Me.ToolStripMenuItem401.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem401.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem402
        '
        Me.ToolStripMenuItem402.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem402.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem402.Name = "ToolStripMenuItem402"
        Me.ToolStripMenuItem402.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem402.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem403
        '
        Me.ToolStripMenuItem403.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem403.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem403.Name = "ToolStripMenuItem403"
        Me.ToolStripMenuItem403.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem403.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem404
        '
        Me.ToolStripMenuItem404.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem404.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem404.Name = "ToolStripMenuItem404"
        Me.ToolStripMenuItem404.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem404.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem405
        '
        Me.ToolStripMenuItem405.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem405.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem405.Name = "ToolStripMenuItem405"
        Me.ToolStripMenuItem405.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem405.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem406
        '
        Me.ToolStripMenuItem406.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem406.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem406.Name = "ToolStripMenuItem406"
        Me.ToolStripMenuItem406.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem406.Text = "Engrenages pignon - crémaillère"
        '
        'ToolStripMenuItem407
        '
        Me.ToolStripMenuItem407.Image = My.Resources.Resources.btn_epicy_PetR1
        Me.ToolStripMenuItem407.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem407.Name = "ToolStripMenuItem407"
        Me.ToolStripMenuItem407.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem407.Text = "1150 train epicycloidal"
        '
        'ToolStripMenuItem410
        '
        Me.ToolStripMenuItem410.Image = CType(resources.GetObject("ToolStripMenuItem410.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem410.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem410.Name = "ToolStripMenuItem410"
        Me.ToolStripMenuItem410.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem410.Text = "1097 supprimer cet etage"
        '
        'ToolStripMenuItem411
        '
        Me.ToolStripMenuItem411.Image = CType(resources.GetObject("ToolStripMenuItem411.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem411.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem411.Name = "ToolStripMenuItem411"
        Me.ToolStripMenuItem411.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem411.Text = "1098 inserer un etage"
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label400.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(2, 30)
        Me.Label400.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(242, 47)
        Me.Label400.TabIndex = 0
        Me.Label400.Text = "reduction i4"
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button500
        '
        Me.Button500.BackColor = System.Drawing.Color.Pink
        Me.Button500.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button500.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button500.Image = CType(resources.GetObject("Button500.Image"), System.Drawing.Image)
        Me.Button500.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button500.Location = New System.Drawing.Point(2, 506)
        Me.Button500.Margin = New System.Windows.Forms.Padding(2)
        Me.Button500.Name = "Button500"
        Me.Button500.Size = New System.Drawing.Size(76, 77)
        Me.Button500.TabIndex = 34
        Me.Button500.Text = "Afficher étage 5"
        Me.Button500.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button500.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel_300
        '
        Me.TableLayoutPanel_300.ColumnCount = 1
        Me.TableLayoutPanel_300.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_300.Controls.Add(Me.ToolStrip300, 0, 0)
        Me.TableLayoutPanel_300.Controls.Add(Me.Label300, 0, 1)
        Me.TableLayoutPanel_300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_300.Location = New System.Drawing.Point(82, 344)
        Me.TableLayoutPanel_300.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_300.Name = "TableLayoutPanel_300"
        Me.TableLayoutPanel_300.RowCount = 2
        Me.TableLayoutPanel_300.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_300.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_300.Size = New System.Drawing.Size(246, 77)
        Me.TableLayoutPanel_300.TabIndex = 58
        '
        'ToolStrip300
        '
        Me.ToolStrip300.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip300.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip300.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip300.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip300.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip300.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton300})
        Me.ToolStrip300.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip300.Name = "ToolStrip300"
        Me.ToolStrip300.Size = New System.Drawing.Size(162, 27)
        Me.ToolStrip300.Stretch = True
        Me.ToolStrip300.TabIndex = 57
        '
        'ToolStripDropDownButton300
        '
        Me.ToolStripDropDownButton300.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem301, Me.ToolStripMenuItem302, Me.ToolStripMenuItem303, Me.ToolStripMenuItem304, Me.ToolStripMenuItem305, Me.ToolStripMenuItem306, Me.ToolStripMenuItem307, Me.ToolStripMenuItem308, Me.ToolStripMenuItem310, Me.ToolStripMenuItem311})
        Me.ToolStripDropDownButton300.Image = CType(resources.GetObject("ToolStripDropDownButton300.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton300.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton300.Name = "ToolStripDropDownButton300"
        Me.ToolStripDropDownButton300.Size = New System.Drawing.Size(159, 24)
        Me.ToolStripDropDownButton300.Text = "Types d'engrenages"
        '
        'ToolStripMenuItem301
        '
        Me.ToolStripMenuItem301.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem301.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem301.Name = "ToolStripMenuItem301"
        Me.ToolStripMenuItem301.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem301.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem302
        '
        Me.ToolStripMenuItem302.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem302.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem302.Name = "ToolStripMenuItem302"
        Me.ToolStripMenuItem302.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem302.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem303
        '
        Me.ToolStripMenuItem303.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem303.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem303.Name = "ToolStripMenuItem303"
        Me.ToolStripMenuItem303.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem303.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem304
        '
        Me.ToolStripMenuItem304.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem304.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem304.Name = "ToolStripMenuItem304"
        Me.ToolStripMenuItem304.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem304.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem305
        '
        Me.ToolStripMenuItem305.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem305.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem305.Name = "ToolStripMenuItem305"
        Me.ToolStripMenuItem305.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem305.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem306
        '
        Me.ToolStripMenuItem306.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem306.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem306.Name = "ToolStripMenuItem306"
        Me.ToolStripMenuItem306.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem306.Text = "Engrenages pignon - crémaillère"
        '
        'ToolStripMenuItem307
        '
        Me.ToolStripMenuItem307.Image = My.Resources.Resources.btn_epicy_PetR1
        Me.ToolStripMenuItem307.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem307.Name = "ToolStripMenuItem307"
        Me.ToolStripMenuItem307.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem307.Text = "1150 train epicycloidal"
        '
        'ToolStripMenuItem308
        '
        Me.ToolStripMenuItem308.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem36, Me.ToolStripMenuItem34})
        Me.ToolStripMenuItem308.Image = CType(resources.GetObject("ToolStripMenuItem308.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem308.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem308.Name = "ToolStripMenuItem308"
        Me.ToolStripMenuItem308.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem308.Text = "1100 definition engrenage seul"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Image = My.Resources.Resources.btn_exter_pignon1
        Me.ToolStripMenuItem31.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem31.Text = "1228 denture exter"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Image = My.Resources.Resources.btn_epicy_roue1
        Me.ToolStripMenuItem32.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem32.Text = "1222 denture inter"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Image = My.Resources.Resources.btn_rouevis_pignon1
        Me.ToolStripMenuItem33.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem33.Text = "1227 vis"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Image = My.Resources.Resources.btn_crem_pignon1
        Me.ToolStripMenuItem36.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem36.Text = "1225 cremaillere"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Enabled = False
        Me.ToolStripMenuItem34.Image = My.Resources.Resources.btn_conique_pignon1
        Me.ToolStripMenuItem34.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem34.Text = "1229 pignon conique"
        '
        'ToolStripMenuItem310
        '
        Me.ToolStripMenuItem310.Image = CType(resources.GetObject("ToolStripMenuItem310.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem310.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem310.Name = "ToolStripMenuItem310"
        Me.ToolStripMenuItem310.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem310.Text = "1097 supprimer cet etage"
        '
        'ToolStripMenuItem311
        '
        Me.ToolStripMenuItem311.Image = CType(resources.GetObject("ToolStripMenuItem311.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem311.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem311.Name = "ToolStripMenuItem311"
        Me.ToolStripMenuItem311.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem311.Text = "1098 inserer un etage"
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(2, 30)
        Me.Label300.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(242, 47)
        Me.Label300.TabIndex = 0
        Me.Label300.Text = "reduction i3"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button300
        '
        Me.Button300.BackColor = System.Drawing.Color.Khaki
        Me.Button300.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button300.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button300.Image = CType(resources.GetObject("Button300.Image"), System.Drawing.Image)
        Me.Button300.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button300.Location = New System.Drawing.Point(2, 344)
        Me.Button300.Margin = New System.Windows.Forms.Padding(2)
        Me.Button300.Name = "Button300"
        Me.Button300.Size = New System.Drawing.Size(76, 77)
        Me.Button300.TabIndex = 34
        Me.Button300.Text = "Afficher étage 3"
        Me.Button300.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button300.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel_200
        '
        Me.TableLayoutPanel_200.ColumnCount = 1
        Me.TableLayoutPanel_200.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_200.Controls.Add(Me.ToolStrip200, 0, 0)
        Me.TableLayoutPanel_200.Controls.Add(Me.Label200, 0, 1)
        Me.TableLayoutPanel_200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_200.Location = New System.Drawing.Point(82, 263)
        Me.TableLayoutPanel_200.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_200.Name = "TableLayoutPanel_200"
        Me.TableLayoutPanel_200.RowCount = 2
        Me.TableLayoutPanel_200.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_200.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_200.Size = New System.Drawing.Size(246, 77)
        Me.TableLayoutPanel_200.TabIndex = 58
        '
        'ToolStrip200
        '
        Me.ToolStrip200.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip200.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip200.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip200.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip200.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip200.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton200})
        Me.ToolStrip200.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip200.Name = "ToolStrip200"
        Me.ToolStrip200.Size = New System.Drawing.Size(162, 27)
        Me.ToolStrip200.Stretch = True
        Me.ToolStrip200.TabIndex = 51
        '
        'ToolStripDropDownButton200
        '
        Me.ToolStripDropDownButton200.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem201, Me.ToolStripMenuItem202, Me.ToolStripMenuItem203, Me.ToolStripMenuItem204, Me.ToolStripMenuItem205, Me.ToolStripMenuItem206, Me.ToolStripMenuItem207, Me.ToolStripMenuItem208, Me.ToolStripMenuItem210, Me.ToolStripMenuItem211})
        Me.ToolStripDropDownButton200.Image = CType(resources.GetObject("ToolStripDropDownButton200.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton200.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton200.Name = "ToolStripDropDownButton200"
        Me.ToolStripDropDownButton200.Size = New System.Drawing.Size(159, 24)
        Me.ToolStripDropDownButton200.Text = "Types d'engrenages"
        '
        'ToolStripMenuItem201
        '
        Me.ToolStripMenuItem201.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem201.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem201.Name = "ToolStripMenuItem201"
        Me.ToolStripMenuItem201.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem201.Text = "Engrenages extérieurs"
        '
        'ToolStripMenuItem202
        '
        Me.ToolStripMenuItem202.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem202.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem202.Name = "ToolStripMenuItem202"
        Me.ToolStripMenuItem202.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem202.Text = "Engrenages intérieurs"
        '
        'ToolStripMenuItem203
        '
        Me.ToolStripMenuItem203.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem203.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem203.Name = "ToolStripMenuItem203"
        Me.ToolStripMenuItem203.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem203.Text = "Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem204
        '
        Me.ToolStripMenuItem204.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem204.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem204.Name = "ToolStripMenuItem204"
        Me.ToolStripMenuItem204.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem204.Text = "Engrenages coniques"
        '
        'ToolStripMenuItem205
        '
        Me.ToolStripMenuItem205.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem205.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem205.Name = "ToolStripMenuItem205"
        Me.ToolStripMenuItem205.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem205.Text = "Engrenages gauches"
        '
        'ToolStripMenuItem206
        '
        Me.ToolStripMenuItem206.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem206.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem206.Name = "ToolStripMenuItem206"
        Me.ToolStripMenuItem206.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem206.Text = "Engrenages pignon - crémaillère"
        '
        'ToolStripMenuItem207
        '
        Me.ToolStripMenuItem207.Image = My.Resources.Resources.btn_epicy_PetR1
        Me.ToolStripMenuItem207.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem207.Name = "ToolStripMenuItem207"
        Me.ToolStripMenuItem207.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem207.Text = "1150 train epicycloidal"
        '
        'ToolStripMenuItem208
        '
        Me.ToolStripMenuItem208.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem26, Me.ToolStripMenuItem24})
        Me.ToolStripMenuItem208.Image = CType(resources.GetObject("ToolStripMenuItem208.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem208.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem208.Name = "ToolStripMenuItem208"
        Me.ToolStripMenuItem208.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem208.Text = "1100 definition engrenage seul"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = My.Resources.Resources.btn_exter_pignon1
        Me.ToolStripMenuItem21.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(229, 70)
        Me.ToolStripMenuItem21.Text = "denture exter"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = My.Resources.Resources.btn_epicy_roue1
        Me.ToolStripMenuItem22.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(229, 70)
        Me.ToolStripMenuItem22.Text = "denture inter"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = My.Resources.Resources.btn_rouevis_pignon1
        Me.ToolStripMenuItem23.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(229, 70)
        Me.ToolStripMenuItem23.Text = "vis"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Image = My.Resources.Resources.btn_crem_pignon1
        Me.ToolStripMenuItem26.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(229, 70)
        Me.ToolStripMenuItem26.Text = "cremaillère"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Enabled = False
        Me.ToolStripMenuItem24.Image = My.Resources.Resources.btn_conique_pignon1
        Me.ToolStripMenuItem24.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(229, 70)
        Me.ToolStripMenuItem24.Text = "denture conique"
        '
        'ToolStripMenuItem210
        '
        Me.ToolStripMenuItem210.Image = CType(resources.GetObject("ToolStripMenuItem210.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem210.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem210.Name = "ToolStripMenuItem210"
        Me.ToolStripMenuItem210.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem210.Text = "1097 supprimer cet etage"
        '
        'ToolStripMenuItem211
        '
        Me.ToolStripMenuItem211.Image = CType(resources.GetObject("ToolStripMenuItem211.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem211.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem211.Name = "ToolStripMenuItem211"
        Me.ToolStripMenuItem211.Size = New System.Drawing.Size(325, 70)
        Me.ToolStripMenuItem211.Text = "1098 inserer un etage"
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(2, 30)
        Me.Label200.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(242, 47)
        Me.Label200.TabIndex = 0
        Me.Label200.Text = "reduction i2"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.Color.PaleGreen
        Me.Button200.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button200.Image = CType(resources.GetObject("Button200.Image"), System.Drawing.Image)
        Me.Button200.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button200.Location = New System.Drawing.Point(2, 263)
        Me.Button200.Margin = New System.Windows.Forms.Padding(2)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(76, 77)
        Me.Button200.TabIndex = 34
        Me.Button200.Text = "Afficher étage 2"
        Me.Button200.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button200.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel_100
        '
        Me.TableLayoutPanel_100.ColumnCount = 1
        Me.TableLayoutPanel_100.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_100.Controls.Add(Me.Label100, 0, 1)
        Me.TableLayoutPanel_100.Controls.Add(Me.ToolStrip100, 0, 0)
        Me.TableLayoutPanel_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_100.Location = New System.Drawing.Point(82, 182)
        Me.TableLayoutPanel_100.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_100.Name = "TableLayoutPanel_100"
        Me.TableLayoutPanel_100.RowCount = 2
        Me.TableLayoutPanel_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel_100.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel_100.Size = New System.Drawing.Size(246, 77)
        Me.TableLayoutPanel_100.TabIndex = 56
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(2, 30)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(242, 47)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "reduction i1"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip100
        '
        Me.ToolStrip100.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip100.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip100.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip100.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip100.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip100.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton100})
        Me.ToolStrip100.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip100.Name = "ToolStrip100"
        Me.ToolStrip100.Size = New System.Drawing.Size(162, 27)
        Me.ToolStrip100.Stretch = True
        Me.ToolStrip100.TabIndex = 39
        '
        'ToolStripDropDownButton100
        '
        Me.ToolStripDropDownButton100.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106, Me.ToolStripMenuItem107, Me.ToolStripMenuItem108, Me.ToolStripMenuItem110, Me.ToolStripMenuItem111})
        Me.ToolStripDropDownButton100.Image = CType(resources.GetObject("ToolStripDropDownButton100.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton100.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton100.Name = "ToolStripDropDownButton100"
        Me.ToolStripDropDownButton100.Size = New System.Drawing.Size(159, 24)
        Me.ToolStripDropDownButton100.Text = "Types d'engrenages"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.Image = My.Resources.Resources.btn_exter_PetR1
        Me.ToolStripMenuItem101.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem101.Text = "1110 Engrenages extérieurs"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.Image = My.Resources.Resources.btn_inter_PetR1
        Me.ToolStripMenuItem102.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem102.Text = "1120 Engrenages intérieurs"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.Image = My.Resources.Resources.btn_rouevis_PetR1
        Me.ToolStripMenuItem103.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem103.Text = "1160 Engrenages roue - vis sans fin"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.Image = My.Resources.Resources.btn_conique_PetR1
        Me.ToolStripMenuItem104.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem104.Text = "1130 Engrenages coniques"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.Image = My.Resources.Resources.btn_gauche_PetR1
        Me.ToolStripMenuItem105.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem105.Text = "1170 Engrenages gauches"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.Image = My.Resources.Resources.btn_crem_PetR1
        Me.ToolStripMenuItem106.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem106.Text = "1140 Engrenages pignon - crémaillère"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.Image = My.Resources.Resources.btn_epicy_PetR1
        Me.ToolStripMenuItem107.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem107.Text = "1150 train epicycloidal"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem16, Me.ToolStripMenuItem14})
        Me.ToolStripMenuItem108.Image = CType(resources.GetObject("ToolStripMenuItem108.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem108.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem108.Text = "1100 definition engrenage seul"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.btn_exter_pignon1
        Me.ToolStripMenuItem11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem11.Text = "1228 denture exter"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = My.Resources.Resources.btn_epicy_roue1
        Me.ToolStripMenuItem12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem12.Text = "1222 denture inter"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.btn_rouevis_pignon1
        Me.ToolStripMenuItem13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem13.Text = "1227 vis"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = My.Resources.Resources.btn_crem_pignon1
        Me.ToolStripMenuItem16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem16.Text = "1225 cremaillere"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Enabled = False
        Me.ToolStripMenuItem14.Image = My.Resources.Resources.btn_conique_pignon1
        Me.ToolStripMenuItem14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(257, 70)
        Me.ToolStripMenuItem14.Text = "1229 pignon conique"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.Image = CType(resources.GetObject("ToolStripMenuItem110.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem110.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem110.Text = "1097 supprimer cet etage"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.Image = CType(resources.GetObject("ToolStripMenuItem111.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem111.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(357, 70)
        Me.ToolStripMenuItem111.Text = "1098 inserer un etage"
        '
        'Label003
        '
        Me.Label003.AutoSize = True
        Me.Label003.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label003.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label003.Image = CType(resources.GetObject("Label003.Image"), System.Drawing.Image)
        Me.Label003.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label003.Location = New System.Drawing.Point(82, 160)
        Me.Label003.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label003.Name = "Label003"
        Me.Label003.Size = New System.Drawing.Size(246, 20)
        Me.Label003.TabIndex = 55
        Me.Label003.Text = "1096Structure du train"
        Me.Label003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Bisque
        Me.Button100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button100.Image = CType(resources.GetObject("Button100.Image"), System.Drawing.Image)
        Me.Button100.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button100.Location = New System.Drawing.Point(2, 182)
        Me.Button100.Margin = New System.Windows.Forms.Padding(2)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(76, 77)
        Me.Button100.TabIndex = 34
        Me.Button100.Text = "Afficher étage 1"
        Me.Button100.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button100.UseVisualStyleBackColor = False
        '
        'Label002
        '
        Me.Label002.AutoSize = True
        Me.Label002.BackColor = System.Drawing.Color.Gainsboro
        Me.Label002.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub
End Class
