Partial Class MDIdenture
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIdenture))
        Me.ToolStripButtonOutilsLexique.Name = "ToolStripButtonOutilsLexique"
        Me.ToolStripButtonOutilsLexique.Size = New System.Drawing.Size(29, 24)
        Me.ToolStripButtonOutilsLexique.Text = "Lexique"
        Me.ToolStripButtonOutilsLexique.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuOutilsBasicExpert
        '
        Me.ToolStripMenuOutilsBasicExpert.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuOutilsBasicExpert.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuOutilsBasicExpert.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1})
        Me.ToolStripMenuOutilsBasicExpert.Location = New System.Drawing.Point(0, 30)
        Me.ToolStripMenuOutilsBasicExpert.Name = "ToolStripMenuOutilsBasicExpert"
        Me.ToolStripMenuOutilsBasicExpert.Size = New System.Drawing.Size(90, 33)
        Me.ToolStripMenuOutilsBasicExpert.TabIndex = 3
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.AutoSize = False
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ToolStripSplitButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(70, 30)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(134, 26)
        Me.ToolStripMenuItem1.Text = "Basic"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(134, 26)
        Me.ToolStripMenuItem2.Text = "Expert"
        '
        'ToolStripMenuOutilsLangue
        '
        Me.ToolStripMenuOutilsLangue.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuOutilsLangue.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuOutilsLangue.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButtonOutilLangue})
        Me.ToolStripMenuOutilsLangue.Location = New System.Drawing.Point(0, 63)
        Me.ToolStripMenuOutilsLangue.Name = "ToolStripMenuOutilsLangue"
        Me.ToolStripMenuOutilsLangue.Size = New System.Drawing.Size(90, 30)
        Me.ToolStripMenuOutilsLangue.TabIndex = 4
        '
        'ToolStripDropDownButtonOutilLangue
        '
        Me.ToolStripDropDownButtonOutilLangue.AutoSize = False
        Me.ToolStripDropDownButtonOutilLangue.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButtonOutilLangue.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButtonOutilLangueFR, Me.ToolStripDropDownButtonOutilLangueEN})
        Me.ToolStripDropDownButtonOutilLangue.Image = CType(resources.GetObject("ToolStripDropDownButtonOutilLangue.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonOutilLangue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripDropDownButtonOutilLangue.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButtonOutilLangue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonOutilLangue.Name = "ToolStripDropDownButtonOutilLangue"
        Me.ToolStripDropDownButtonOutilLangue.Size = New System.Drawing.Size(70, 27)
        Me.ToolStripDropDownButtonOutilLangue.Text = "ToolStripDropDownButton1"
        '
        'ToolStripDropDownButtonOutilLangueFR
        '
        Me.ToolStripDropDownButtonOutilLangueFR.Image = CType(resources.GetObject("ToolStripDropDownButtonOutilLangueFR.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonOutilLangueFR.Name = "ToolStripDropDownButtonOutilLangueFR"
        Me.ToolStripDropDownButtonOutilLangueFR.Size = New System.Drawing.Size(267, 26)
        Me.ToolStripDropDownButtonOutilLangueFR.Text = "1715 Affichage en francais"
        '
        'ToolStripDropDownButtonOutilLangueEN
        '
        Me.ToolStripDropDownButtonOutilLangueEN.Image = CType(resources.GetObject("ToolStripDropDownButtonOutilLangueEN.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonOutilLangueEN.Name = "ToolStripDropDownButtonOutilLangueEN"
        Me.ToolStripDropDownButtonOutilLangueEN.Size = New System.Drawing.Size(267, 26)
        Me.ToolStripDropDownButtonOutilLangueEN.Text = "1720 Affichage en anglais"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel31)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1532, 117)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Rapport"
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel31.ColumnCount = 6
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel33, 3, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelRapportRapports2, 5, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.LogoLogiciel31, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel32, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelRapportImprimer, 1, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.ToolStripMenuRapportImprimer, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.ToolStripMenuRapportOutils, 3, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.LabelRapportRapports1, 4, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel34, 4, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 2
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(1532, 117)
        Me.TableLayoutPanel31.TabIndex = 2
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.AutoSize = True
        Me.TableLayoutPanel33.ColumnCount = 1
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.ToolStripMenuRapport6, 0, 0)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(471, 2)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(141, 93)
        Me.TableLayoutPanel33.TabIndex = 63
        '
        'ToolStripMenuRapport6
        '
        Me.ToolStripMenuRapport6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapport6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripMenuRapport6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapport6.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapport6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LabelRapportRapports3, Me.ToolStripComboBox_TailleEcran})
        Me.ToolStripMenuRapport6.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripMenuRapport6.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMenuRapport6.Name = "ToolStripMenuRapport6"
        Me.ToolStripMenuRapport6.Size = New System.Drawing.Size(141, 53)
        Me.ToolStripMenuRapport6.TabIndex = 2
        '
        'LabelRapportRapports3
        '
        Me.LabelRapportRapports3.Name = "LabelRapportRapports3"
        Me.LabelRapportRapports3.Size = New System.Drawing.Size(139, 20)
        Me.LabelRapportRapports3.Text = "1870 format ecran"
        '
        'ToolStripComboBox_TailleEcran
        '
        Me.ToolStripComboBox_TailleEcran.Items.AddRange(New Object() {"7680 x 4320", "5120 x 2880", "3840 x 2160", "3440 x 1440", "2560 x 1600", "2560 x 1080", "2560 x 1440", "1920 x 1200", "1920 x 1080", "1680 x 1050", "1600 x 900", "1440 x 900", "1400 x 1050", "1366 x 768", "1360 x 768", "1280 x 1024", "1280 x 960", "1280 x 800", "1280 x 768", "1280 x 720", "1280 x 600", "1152 x 864", "1024 x 768"})
        Me.ToolStripComboBox_TailleEcran.Name = "ToolStripComboBox_TailleEcran"
        Me.ToolStripComboBox_TailleEcran.Size = New System.Drawing.Size(137, 28)
        '
        'LabelRapportRapports2
        '
        Me.LabelRapportRapports2.AutoSize = True
        Me.LabelRapportRapports2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRapportRapports2.ForeColor = System.Drawing.Color.Gray
        Me.LabelRapportRapports2.Location = New System.Drawing.Point(826, 97)
        Me.LabelRapportRapports2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRapportRapports2.Name = "LabelRapportRapports2"
        Me.LabelRapportRapports2.Size = New System.Drawing.Size(704, 20)
        Me.LabelRapportRapports2.TabIndex = 62
        Me.LabelRapportRapports2.Text = "1402 rapports predefinis"
        Me.LabelRapportRapports2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LogoLogiciel31
        '
        Me.LogoLogiciel31.BackColor = System.Drawing.Color.Transparent
        Me.LogoLogiciel31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LogoLogiciel31.Location = New System.Drawing.Point(0, 0)
        Me.LogoLogiciel31.Margin = New System.Windows.Forms.Padding(0)
        Me.LogoLogiciel31.Name = "LogoLogiciel31"
        Me.LogoLogiciel31.Size = New System.Drawing.Size(60, 89)
        Me.LogoLogiciel31.TabIndex = 60
        Me.LogoLogiciel31.TabStop = False
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.AutoSize = True
        Me.TableLayoutPanel32.ColumnCount = 1
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.ToolStripMenuRapport1, 0, 0)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(387, 2)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 1
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(80, 93)
        Me.TableLayoutPanel32.TabIndex = 59
        '
        'ToolStripMenuRapport1
        '
        Me.ToolStripMenuRapport1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapport1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripMenuRapport1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapport1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapport1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRapportFrancais, Me.ToolStripButtonRapportAnglais})
        Me.ToolStripMenuRapport1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripMenuRapport1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMenuRapport1.Name = "ToolStripMenuRapport1"
        Me.ToolStripMenuRapport1.Size = New System.Drawing.Size(80, 56)
        Me.ToolStripMenuRapport1.TabIndex = 2
        '
        'ToolStripButtonRapportFrancais
        '
        Me.ToolStripButtonRapportFrancais.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRapportFrancais.Image = CType(resources.GetObject("ToolStripButtonRapportFrancais.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportFrancais.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportFrancais.Name = "ToolStripButtonRapportFrancais"
        Me.ToolStripButtonRapportFrancais.Size = New System.Drawing.Size(78, 24)
        Me.ToolStripButtonRapportFrancais.Text = "Francais"
        Me.ToolStripButtonRapportFrancais.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ToolStripButtonRapportAnglais
        '
        Me.ToolStripButtonRapportAnglais.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRapportAnglais.Image = CType(resources.GetObject("ToolStripButtonRapportAnglais.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportAnglais.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportAnglais.Name = "ToolStripButtonRapportAnglais"
        Me.ToolStripButtonRapportAnglais.Size = New System.Drawing.Size(78, 24)
        Me.ToolStripButtonRapportAnglais.Text = "Anglais"
        '
        'LabelRapportImprimer
        '
        Me.LabelRapportImprimer.AutoSize = True
        Me.LabelRapportImprimer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRapportImprimer.ForeColor = System.Drawing.Color.Gray
        Me.LabelRapportImprimer.Location = New System.Drawing.Point(82, 97)
        Me.LabelRapportImprimer.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRapportImprimer.Name = "LabelRapportImprimer"
        Me.LabelRapportImprimer.Size = New System.Drawing.Size(301, 20)
        Me.LabelRapportImprimer.TabIndex = 14
        Me.LabelRapportImprimer.Text = "1050 imprimer"
        Me.LabelRapportImprimer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStripMenuRapportImprimer
        '
        Me.ToolStripMenuRapportImprimer.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapportImprimer.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuRapportImprimer.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapportImprimer.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapportImprimer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRapportMise_page, Me.ToolStripButtonRapportApercu, Me.ToolStripButtonRapportImprimer, Me.ToolStripButtonRapportExport, Me.ToolStripSeparator_31})
        Me.ToolStripMenuRapportImprimer.Location = New System.Drawing.Point(80, 0)
        Me.ToolStripMenuRapportImprimer.Name = "ToolStripMenuRapportImprimer"
        Me.ToolStripMenuRapportImprimer.Size = New System.Drawing.Size(305, 88)
        Me.ToolStripMenuRapportImprimer.TabIndex = 13
        '
        'ToolStripButtonRapportMise_page
        '
        Me.ToolStripButtonRapportMise_page.Image = CType(resources.GetObject("ToolStripButtonRapportMise_page.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportMise_page.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRapportMise_page.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportMise_page.Name = "ToolStripButtonRapportMise_page"
        Me.ToolStripButtonRapportMise_page.Size = New System.Drawing.Size(92, 85)
        Me.ToolStripButtonRapportMise_page.Text = "Mise en page"
        Me.ToolStripButtonRapportMise_page.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonRapportApercu
        '
        Me.ToolStripButtonRapportApercu.Image = CType(resources.GetObject("ToolStripButtonRapportApercu.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportApercu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRapportApercu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportApercu.Name = "ToolStripButtonRapportApercu"
        Me.ToolStripButtonRapportApercu.Size = New System.Drawing.Size(68, 85)
        Me.ToolStripButtonRapportApercu.Text = "Apercu"
        Me.ToolStripButtonRapportApercu.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonRapportImprimer
        '
        Me.ToolStripButtonRapportImprimer.Image = CType(resources.GetObject("ToolStripButtonRapportImprimer.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportImprimer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRapportImprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportImprimer.Name = "ToolStripButtonRapportImprimer"
        Me.ToolStripButtonRapportImprimer.Size = New System.Drawing.Size(68, 85)
        Me.ToolStripButtonRapportImprimer.Text = "Imprimer"
        Me.ToolStripButtonRapportImprimer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonRapportExport
        '
        Me.ToolStripButtonRapportExport.Image = CType(resources.GetObject("ToolStripButtonRapportExport.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportExport.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRapportExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportExport.Name = "ToolStripButtonRapportExport"
        Me.ToolStripButtonRapportExport.Size = New System.Drawing.Size(68, 85)
        Me.ToolStripButtonRapportExport.Text = "Exporter"
        Me.ToolStripButtonRapportExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator_31
        '
        Me.ToolStripSeparator_31.Name = "ToolStripSeparator_31"
        Me.ToolStripSeparator_31.Size = New System.Drawing.Size(6, 88)
        '
        'ToolStripMenuRapportOutils
        '
        Me.ToolStripMenuRapportOutils.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapportOutils.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuRapportOutils.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapportOutils.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapportOutils.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator_32, Me.ToolStripButtonRapportEn_tete, Me.ToolStripButtonRapportPersonalise, Me.ToolStripSeparator_33})
        Me.ToolStripMenuRapportOutils.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMenuRapportOutils.Location = New System.Drawing.Point(614, 0)
        Me.ToolStripMenuRapportOutils.Name = "ToolStripMenuRapportOutils"
        Me.ToolStripMenuRapportOutils.Size = New System.Drawing.Size(210, 88)
        Me.ToolStripMenuRapportOutils.TabIndex = 12
        '
        'ToolStripSeparator_32
        '
        Me.ToolStripSeparator_32.Name = "ToolStripSeparator_32"
        Me.ToolStripSeparator_32.Size = New System.Drawing.Size(6, 88)
        '
        'ToolStripButtonRapportEn_tete
        '
        Me.ToolStripButtonRapportEn_tete.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRapportEn_tete.Image = CType(resources.GetObject("ToolStripButtonRapportEn_tete.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportEn_tete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRapportEn_tete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportEn_tete.Name = "ToolStripButtonRapportEn_tete"
        Me.ToolStripButtonRapportEn_tete.Size = New System.Drawing.Size(68, 85)
        Me.ToolStripButtonRapportEn_tete.Text = "En tete"
        Me.ToolStripButtonRapportEn_tete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonRapportPersonalise
        '
        Me.ToolStripButtonRapportPersonalise.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRapportPersonalise.Image = CType(resources.GetObject("ToolStripButtonRapportPersonalise.Image"), System.Drawing.Image)
        Me.ToolStripButtonRapportPersonalise.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonRapportPersonalise.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportPersonalise.Name = "ToolStripButtonRapportPersonalise"
        Me.ToolStripButtonRapportPersonalise.Size = New System.Drawing.Size(78, 85)
        Me.ToolStripButtonRapportPersonalise.Text = "Personalisé"
        Me.ToolStripButtonRapportPersonalise.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator_33
        '
        Me.ToolStripSeparator_33.Name = "ToolStripSeparator_33"
        Me.ToolStripSeparator_33.Size = New System.Drawing.Size(6, 88)
        '
        'LabelRapportRapports1
        '
        Me.LabelRapportRapports1.AutoSize = True
        Me.LabelRapportRapports1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelRapportRapports1.ForeColor = System.Drawing.Color.Gray
        Me.LabelRapportRapports1.Location = New System.Drawing.Point(616, 97)
        Me.LabelRapportRapports1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelRapportRapports1.Name = "LabelRapportRapports1"
        Me.LabelRapportRapports1.Size = New System.Drawing.Size(206, 20)
        Me.LabelRapportRapports1.TabIndex = 10
        Me.LabelRapportRapports1.Text = "1401 personalisation rapports"
        Me.LabelRapportRapports1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel34.ColumnCount = 4
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.ToolStripMenuRapport4, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.ToolStripMenuRapport3, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.ToolStripMenuRapport2, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.ToolStripMenuRapport5, 3, 0)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(826, 2)
        Me.TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 1
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(704, 93)
        Me.TableLayoutPanel34.TabIndex = 13
        '
        'ToolStripMenuRapport4
        '
        Me.ToolStripMenuRapport4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapport4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripMenuRapport4.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuRapport4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapport4.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapport4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRapportControle, Me.ToolStripButtonRapportTolerance})
        Me.ToolStripMenuRapport4.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripMenuRapport4.Location = New System.Drawing.Point(352, 0)
        Me.ToolStripMenuRapport4.Name = "ToolStripMenuRapport4"
        Me.ToolStripMenuRapport4.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripMenuRapport4.Size = New System.Drawing.Size(176, 93)
        Me.ToolStripMenuRapport4.TabIndex = 13
        '
        'ToolStripButtonRapportControle
        '
        Me.ToolStripButtonRapportControle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportControle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportControle.Name = "ToolStripButtonRapportControle"
        Me.ToolStripButtonRapportControle.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportControle.Text = "controle"
        Me.ToolStripButtonRapportControle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportTolerance
        '
        Me.ToolStripButtonRapportTolerance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportTolerance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportTolerance.Name = "ToolStripButtonRapportTolerance"
        Me.ToolStripButtonRapportTolerance.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportTolerance.Text = "tolerance"
        Me.ToolStripButtonRapportTolerance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuRapport3
        '
        Me.ToolStripMenuRapport3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapport3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripMenuRapport3.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuRapport3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapport3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapport3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRapportCarter, Me.ToolStripButtonRapportEngrenement, Me.ToolStripButtonRapportResistance})
        Me.ToolStripMenuRapport3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripMenuRapport3.Location = New System.Drawing.Point(176, 0)
        Me.ToolStripMenuRapport3.Name = "ToolStripMenuRapport3"
        Me.ToolStripMenuRapport3.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripMenuRapport3.Size = New System.Drawing.Size(176, 93)
        Me.ToolStripMenuRapport3.TabIndex = 12
        '
        'ToolStripButtonRapportCarter
        '
        Me.ToolStripButtonRapportCarter.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonRapportCarter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportCarter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportCarter.Name = "ToolStripButtonRapportCarter"
        Me.ToolStripButtonRapportCarter.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportCarter.Text = "carter"
        Me.ToolStripButtonRapportCarter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportEngrenement
        '
        Me.ToolStripButtonRapportEngrenement.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportEngrenement.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportEngrenement.Name = "ToolStripButtonRapportEngrenement"
        Me.ToolStripButtonRapportEngrenement.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportEngrenement.Text = "engrenement"
        Me.ToolStripButtonRapportEngrenement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportResistance
        '
        Me.ToolStripButtonRapportResistance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportResistance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportResistance.Name = "ToolStripButtonRapportResistance"
        Me.ToolStripButtonRapportResistance.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportResistance.Text = "resistance"
        Me.ToolStripButtonRapportResistance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuRapport2
        '
        Me.ToolStripMenuRapport2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuRapport2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripMenuRapport2.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuRapport2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapport2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapport2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRapportPignon, Me.ToolStripButtonRapportRoue, Me.ToolStripButtonRapportCouronne})
        Me.ToolStripMenuRapport2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripMenuRapport2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMenuRapport2.Name = "ToolStripMenuRapport2"
        Me.ToolStripMenuRapport2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripMenuRapport2.Size = New System.Drawing.Size(176, 93)
        Me.ToolStripMenuRapport2.TabIndex = 11
        '
        'ToolStripButtonRapportPignon
        '
        Me.ToolStripButtonRapportPignon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportPignon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportPignon.Name = "ToolStripButtonRapportPignon"
        Me.ToolStripButtonRapportPignon.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportPignon.Text = "pignon"
        Me.ToolStripButtonRapportPignon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportRoue
        '
        Me.ToolStripButtonRapportRoue.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonRapportRoue.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ToolStripButtonRapportRoue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportRoue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportRoue.Name = "ToolStripButtonRapportRoue"
        Me.ToolStripButtonRapportRoue.Size = New System.Drawing.Size(174, 23)
        Me.ToolStripButtonRapportRoue.Text = "roue"
        Me.ToolStripButtonRapportRoue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportCouronne
        '
        Me.ToolStripButtonRapportCouronne.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ToolStripButtonRapportCouronne.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportCouronne.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportCouronne.Name = "ToolStripButtonRapportCouronne"
        Me.ToolStripButtonRapportCouronne.Size = New System.Drawing.Size(174, 23)
        Me.ToolStripButtonRapportCouronne.Text = "couronne"
        Me.ToolStripButtonRapportCouronne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuRapport5
        '
        Me.ToolStripMenuRapport5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripMenuRapport5.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuRapport5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuRapport5.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuRapport5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRapportMoule1, Me.ToolStripButtonRapportMoule2, Me.ToolStripButtonRapportMoule3})
        Me.ToolStripMenuRapport5.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripMenuRapport5.Location = New System.Drawing.Point(528, 0)
        Me.ToolStripMenuRapport5.Name = "ToolStripMenuRapport5"
        Me.ToolStripMenuRapport5.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStripMenuRapport5.Size = New System.Drawing.Size(176, 93)
        Me.ToolStripMenuRapport5.TabIndex = 14
        '
        'ToolStripButtonRapportMoule1
        '
        Me.ToolStripButtonRapportMoule1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportMoule1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportMoule1.Name = "ToolStripButtonRapportMoule1"
        Me.ToolStripButtonRapportMoule1.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportMoule1.Text = "moule1"
        Me.ToolStripButtonRapportMoule1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportMoule2
        '
        Me.ToolStripButtonRapportMoule2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportMoule2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportMoule2.Name = "ToolStripButtonRapportMoule2"
        Me.ToolStripButtonRapportMoule2.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportMoule2.Text = "moule2"
        Me.ToolStripButtonRapportMoule2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRapportMoule3
        '
        Me.ToolStripButtonRapportMoule3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButtonRapportMoule3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRapportMoule3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRapportMoule3.Name = "ToolStripButtonRapportMoule3"
        Me.ToolStripButtonRapportMoule3.Size = New System.Drawing.Size(174, 21)
        Me.ToolStripButtonRapportMoule3.Text = "moule3"
        Me.ToolStripButtonRapportMoule3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel41)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1532, 117)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Export"
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel41.ColumnCount = 6
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.LogoLogiciel41, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.ToolStripMenuExportFichier, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelExportRapports, 1, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.LabelExportGeometrie, 2, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.ToolStripMenuExportProfils, 2, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel41.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 2
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(1532, 117)
        Me.TableLayoutPanel41.TabIndex = 3
        '
        'LogoLogiciel41
        '
        Me.LogoLogiciel41.BackColor = System.Drawing.Color.Transparent
        Me.LogoLogiciel41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LogoLogiciel41.Location = New System.Drawing.Point(0, 0)
        Me.LogoLogiciel41.Margin = New System.Windows.Forms.Padding(0)
        Me.LogoLogiciel41.Name = "LogoLogiciel41"
        Me.LogoLogiciel41.Size = New System.Drawing.Size(60, 89)
        Me.LogoLogiciel41.TabIndex = 58
        Me.LogoLogiciel41.TabStop = False
        '
        'ToolStripMenuExportFichier
        '
        Me.ToolStripMenuExportFichier.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuExportFichier.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuExportFichier.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuExportFichier.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonExportTxt})
        Me.ToolStripMenuExportFichier.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMenuExportFichier.Location = New System.Drawing.Point(80, 0)
        Me.ToolStripMenuExportFichier.Name = "ToolStripMenuExportFichier"
        Me.ToolStripMenuExportFichier.Size = New System.Drawing.Size(105, 88)
        Me.ToolStripMenuExportFichier.TabIndex = 57
        '
        'ToolStripButtonExportTxt
        '
        Me.ToolStripButtonExportTxt.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonExportTxt.Image = CType(resources.GetObject("ToolStripButtonExportTxt.Image"), System.Drawing.Image)
        Me.ToolStripButtonExportTxt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonExportTxt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExportTxt.Name = "ToolStripButtonExportTxt"
        Me.ToolStripButtonExportTxt.Size = New System.Drawing.Size(77, 85)
        Me.ToolStripButtonExportTxt.Text = "format TXT"
        Me.ToolStripButtonExportTxt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'LabelExportRapports
        '
        Me.LabelExportRapports.AutoSize = True
        Me.LabelExportRapports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelExportRapports.ForeColor = System.Drawing.Color.Gray
        Me.LabelExportRapports.Location = New System.Drawing.Point(82, 97)
        Me.LabelExportRapports.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelExportRapports.Name = "LabelExportRapports"
        Me.LabelExportRapports.Size = New System.Drawing.Size(101, 20)
        Me.LabelExportRapports.TabIndex = 14
        Me.LabelExportRapports.Text = "1400 rapports"
        Me.LabelExportRapports.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelExportGeometrie
        '
        Me.LabelExportGeometrie.AutoSize = True
        Me.LabelExportGeometrie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelExportGeometrie.ForeColor = System.Drawing.Color.Gray
        Me.LabelExportGeometrie.Location = New System.Drawing.Point(187, 97)
        Me.LabelExportGeometrie.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelExportGeometrie.Name = "LabelExportGeometrie"
        Me.LabelExportGeometrie.Size = New System.Drawing.Size(469, 20)
        Me.LabelExportGeometrie.TabIndex = 0
        Me.LabelExportGeometrie.Text = "1420Profil dents"
        Me.LabelExportGeometrie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStripMenuExportProfils
        '
        Me.ToolStripMenuExportProfils.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuExportProfils.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMenuExportProfils.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripMenuExportProfils.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator_41, Me.ToolStripDropDownButtonParamDxf, Me.ToolStripDropDownButtonExportDxf, Me.ToolStripSeparator_42, Me.ToolStripDropDownButtonExportDev_point, Me.ToolStripDropDownButtonExportDev_cercle, Me.ToolStripSeparator_43})
        Me.ToolStripMenuExportProfils.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMenuExportProfils.Location = New System.Drawing.Point(185, 0)
        Me.ToolStripMenuExportProfils.Name = "ToolStripMenuExportProfils"
        Me.ToolStripMenuExportProfils.Size = New System.Drawing.Size(473, 88)
        Me.ToolStripMenuExportProfils.TabIndex = 17
        '
        'ToolStripSeparator_41
        '
        Me.ToolStripSeparator_41.Name = "ToolStripSeparator_41"
        Me.ToolStripSeparator_41.Size = New System.Drawing.Size(6, 88)
        '
        'ToolStripDropDownButtonParamDxf
        '
        Me.ToolStripDropDownButtonParamDxf.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButtonParamDxf.Image = CType(resources.GetObject("ToolStripDropDownButtonParamDxf.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonParamDxf.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripDropDownButtonParamDxf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButtonParamDxf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonParamDxf.Name = "ToolStripDropDownButtonParamDxf"
        Me.ToolStripDropDownButtonParamDxf.Size = New System.Drawing.Size(85, 85)
        Me.ToolStripDropDownButtonParamDxf.Text = "Options DXF"
        Me.ToolStripDropDownButtonParamDxf.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripDropDownButtonParamDxf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButtonExportDxf
        '
        Me.ToolStripDropDownButtonExportDxf.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuExportDxf1, Me.ToolStripMenuExportDxf2, Me.ToolStripMenuExportDxf3, Me.ToolStripMenuExportMouleDXF})
        Me.ToolStripDropDownButtonExportDxf.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButtonExportDxf.Image = CType(resources.GetObject("ToolStripDropDownButtonExportDxf.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonExportDxf.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButtonExportDxf.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonExportDxf.Name = "ToolStripDropDownButtonExportDxf"
        Me.ToolStripDropDownButtonExportDxf.Size = New System.Drawing.Size(88, 85)
        Me.ToolStripDropDownButtonExportDxf.Text = "format DXF"
        Me.ToolStripDropDownButtonExportDxf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuExportDxf1
        '
        Me.ToolStripMenuExportDxf1.Name = "ToolStripMenuExportDxf1"
        Me.ToolStripMenuExportDxf1.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDxf1.Text = "Pignon"
        '
        'ToolStripMenuExportDxf2
        '
        Me.ToolStripMenuExportDxf2.Name = "ToolStripMenuExportDxf2"
        Me.ToolStripMenuExportDxf2.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDxf2.Text = "Roue"
        '
        'ToolStripMenuExportDxf3
        '
        Me.ToolStripMenuExportDxf3.Name = "ToolStripMenuExportDxf3"
        Me.ToolStripMenuExportDxf3.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDxf3.Text = "Couronne"
        '
        'ToolStripMenuExportMouleDXF
        '
        Me.ToolStripMenuExportMouleDXF.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuExportMouleDxf1, Me.ToolStripMenuExportMouleDxf2, Me.ToolStripMenuExportMouleDxf3})
        Me.ToolStripMenuExportMouleDXF.Name = "ToolStripMenuExportMouleDXF"
        Me.ToolStripMenuExportMouleDXF.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportMouleDXF.Text = "Moule"
        '
        'ToolStripMenuExportMouleDxf1
        '
        Me.ToolStripMenuExportMouleDxf1.Name = "ToolStripMenuExportMouleDxf1"
        Me.ToolStripMenuExportMouleDxf1.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportMouleDxf1.Text = "Pignon"
        '
        'ToolStripMenuExportMouleDxf2
        '
        Me.ToolStripMenuExportMouleDxf2.Name = "ToolStripMenuExportMouleDxf2"
        Me.ToolStripMenuExportMouleDxf2.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportMouleDxf2.Text = "Roue"
        '
        'ToolStripMenuExportMouleDxf3
        '
        Me.ToolStripMenuExportMouleDxf3.Name = "ToolStripMenuExportMouleDxf3"
        Me.ToolStripMenuExportMouleDxf3.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportMouleDxf3.Text = "Couronne"
        '
        'ToolStripSeparator_42
        '
        Me.ToolStripSeparator_42.Name = "ToolStripSeparator_42"
        Me.ToolStripSeparator_42.Size = New System.Drawing.Size(6, 88)
        '
        'ToolStripDropDownButtonExportDev_point
        '
        Me.ToolStripDropDownButtonExportDev_point.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuExportDev_point1, Me.ToolStripMenuExportDev_point2, Me.ToolStripMenuExportDev_point3})
        Me.ToolStripDropDownButtonExportDev_point.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButtonExportDev_point.Image = CType(resources.GetObject("ToolStripDropDownButtonExportDev_point.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonExportDev_point.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButtonExportDev_point.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonExportDev_point.Name = "ToolStripDropDownButtonExportDev_point"
        Me.ToolStripDropDownButtonExportDev_point.Size = New System.Drawing.Size(136, 85)
        Me.ToolStripDropDownButtonExportDev_point.Text = "Points devellopante"
        Me.ToolStripDropDownButtonExportDev_point.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuExportDev_point1
        '
        Me.ToolStripMenuExportDev_point1.Name = "ToolStripMenuExportDev_point1"
        Me.ToolStripMenuExportDev_point1.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDev_point1.Text = "Pignon"
        '
        'ToolStripMenuExportDev_point2
        '
        Me.ToolStripMenuExportDev_point2.Name = "ToolStripMenuExportDev_point2"
        Me.ToolStripMenuExportDev_point2.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDev_point2.Text = "Roue"
        '
        'ToolStripMenuExportDev_point3
        '
        Me.ToolStripMenuExportDev_point3.Name = "ToolStripMenuExportDev_point3"
        Me.ToolStripMenuExportDev_point3.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDev_point3.Text = "Couronne"
        '
        'ToolStripDropDownButtonExportDev_cercle
        '
        Me.ToolStripDropDownButtonExportDev_cercle.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuExportDev_cercle1, Me.ToolStripMenuExportDev_cercle2, Me.ToolStripMenuExportDev_cercle3})
        Me.ToolStripDropDownButtonExportDev_cercle.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButtonExportDev_cercle.Image = CType(resources.GetObject("ToolStripDropDownButtonExportDev_cercle.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonExportDev_cercle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButtonExportDev_cercle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonExportDev_cercle.Name = "ToolStripDropDownButtonExportDev_cercle"
        Me.ToolStripDropDownButtonExportDev_cercle.Size = New System.Drawing.Size(143, 85)
        Me.ToolStripDropDownButtonExportDev_cercle.Text = "Cercles dévellopante"
        Me.ToolStripDropDownButtonExportDev_cercle.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuExportDev_cercle1
        '
        Me.ToolStripMenuExportDev_cercle1.Name = "ToolStripMenuExportDev_cercle1"
        Me.ToolStripMenuExportDev_cercle1.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDev_cercle1.Text = "Pignon"
        '
        'ToolStripMenuExportDev_cercle2
        '
        Me.ToolStripMenuExportDev_cercle2.Name = "ToolStripMenuExportDev_cercle2"
        Me.ToolStripMenuExportDev_cercle2.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDev_cercle2.Text = "Roue"
        '
        'ToolStripMenuExportDev_cercle3
        '
        Me.ToolStripMenuExportDev_cercle3.Name = "ToolStripMenuExportDev_cercle3"
        Me.ToolStripMenuExportDev_cercle3.Size = New System.Drawing.Size(147, 26)
        Me.ToolStripMenuExportDev_cercle3.Text = "Couronne"
        '
        'ToolStripSeparator_43
        '
        Me.ToolStripSeparator_43.Name = "ToolStripSeparator_43"
        Me.ToolStripSeparator_43.Size = New System.Drawing.Size(6, 88)
        '
        'TableLayoutPanel_000
        '
        Me.TableLayoutPanel_000.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel_000.ColumnCount = 1
        Me.TableLayoutPanel_000.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_000.Controls.Add(Me.ToolStripFichier, 0, 0)
        Me.TableLayoutPanel_000.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel_000.Location = New System.Drawing.Point(0, 150)
        Me.TableLayoutPanel_000.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel_000.Name = "TableLayoutPanel_000"
        Me.TableLayoutPanel_000.RowCount = 2
        Me.TableLayoutPanel_000.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel_000.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel_000.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_000.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_000.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_000.Size = New System.Drawing.Size(220, 669)
        Me.TableLayoutPanel_000.TabIndex = 17
        '
        'ToolStripFichier
        '
        Me.ToolStripFichier.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripFichier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripFichier.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripFichier.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStripFichier.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonFichierNouveau, Me.ToolStripButtonFichierOuvrir, Me.ToolStripButtonFichierFermer, Me.ToolStripButtonFichierEnregistrer, Me.ToolStripButtonFichierEnregistrerSous, Me.ToolStripSeparator_01, Me.ToolStripButtonFichierOptions, Me.ToolStripButtonFichierA_Propos, Me.ToolStripSeparator_02, Me.ToolStripButtonFichierQuitter})
        Me.ToolStripFichier.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripFichier.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripFichier.Name = "ToolStripFichier"
        Me.ToolStripFichier.Size = New System.Drawing.Size(220, 326)
        Me.ToolStripFichier.TabIndex = 17
        '
        'ToolStripButtonFichierNouveau
        '
        Me.ToolStripButtonFichierNouveau.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonFichierNouveau.Image = CType(resources.GetObject("ToolStripButtonFichierNouveau.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierNouveau.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierNouveau.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierNouveau.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierNouveau.Name = "ToolStripButtonFichierNouveau"
        Me.ToolStripButtonFichierNouveau.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierNouveau.Text = "1010 Nouveau"
        '
        'ToolStripButtonFichierOuvrir
        '
        Me.ToolStripButtonFichierOuvrir.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonFichierOuvrir.Image = CType(resources.GetObject("ToolStripButtonFichierOuvrir.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierOuvrir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierOuvrir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierOuvrir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierOuvrir.Name = "ToolStripButtonFichierOuvrir"
        Me.ToolStripButtonFichierOuvrir.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierOuvrir.Text = "1020 Ouvrir"
        '
        'ToolStripButtonFichierFermer
        '
        Me.ToolStripButtonFichierFermer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonFichierFermer.Image = CType(resources.GetObject("ToolStripButtonFichierFermer.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierFermer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierFermer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierFermer.Name = "ToolStripButtonFichierFermer"
        Me.ToolStripButtonFichierFermer.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierFermer.Text = "1025 Fermer"
        Me.ToolStripButtonFichierFermer.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripButtonFichierEnregistrer
        '
        Me.ToolStripButtonFichierEnregistrer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonFichierEnregistrer.Image = CType(resources.GetObject("ToolStripButtonFichierEnregistrer.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierEnregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierEnregistrer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierEnregistrer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierEnregistrer.Name = "ToolStripButtonFichierEnregistrer"
        Me.ToolStripButtonFichierEnregistrer.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierEnregistrer.Text = "1030 Enregistrer"
        '
        'ToolStripButtonFichierEnregistrerSous
        '
        Me.ToolStripButtonFichierEnregistrerSous.Image = CType(resources.GetObject("ToolStripButtonFichierEnregistrerSous.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierEnregistrerSous.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierEnregistrerSous.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierEnregistrerSous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierEnregistrerSous.Name = "ToolStripButtonFichierEnregistrerSous"
        Me.ToolStripButtonFichierEnregistrerSous.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierEnregistrerSous.Text = "1040 Enregistrer sous..."
        '
        'ToolStripSeparator_01
        '
        Me.ToolStripSeparator_01.Name = "ToolStripSeparator_01"
        Me.ToolStripSeparator_01.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripButtonFichierOptions
        '
        Me.ToolStripButtonFichierOptions.Image = CType(resources.GetObject("ToolStripButtonFichierOptions.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierOptions.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierOptions.Name = "ToolStripButtonFichierOptions"
        Me.ToolStripButtonFichierOptions.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierOptions.Text = "1610 Options ..."
        '
        'ToolStripButtonFichierA_Propos
        '
        Me.ToolStripButtonFichierA_Propos.Image = CType(resources.GetObject("ToolStripButtonFichierA_Propos.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierA_Propos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierA_Propos.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierA_Propos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierA_Propos.Name = "ToolStripButtonFichierA_Propos"
        Me.ToolStripButtonFichierA_Propos.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierA_Propos.Text = "1710 A propos"
        '
        'ToolStripSeparator_02
        '
        Me.ToolStripSeparator_02.Name = "ToolStripSeparator_02"
        Me.ToolStripSeparator_02.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripButtonFichierQuitter
        '
        Me.ToolStripButtonFichierQuitter.Image = CType(resources.GetObject("ToolStripButtonFichierQuitter.Image"), System.Drawing.Image)
        Me.ToolStripButtonFichierQuitter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonFichierQuitter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonFichierQuitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFichierQuitter.Name = "ToolStripButtonFichierQuitter"
        Me.ToolStripButtonFichierQuitter.Size = New System.Drawing.Size(218, 36)
        Me.ToolStripButtonFichierQuitter.Text = "1070 Quitter"
        '
        'TableLayoutPanel_001
        '
        Me.TableLayoutPanel_001.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel_001.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel_001.ColumnCount = 3
        Me.TableLayoutPanel_001.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel_001.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel_001.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel_001.Controls.Add(Me.TableLayoutPanel_600, 1, 9)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button002, 0, 2)
        Me.TableLayoutPanel_001.Controls.Add(Me.TableLayoutPanel_500, 1, 8)
        Me.TableLayoutPanel_001.Controls.Add(Me.Button600, 0, 9)
        Me.TableLayoutPanel_001.Controls.Add(Me.TableLayoutPanel_400, 1, 7)
    End Sub
End Class
