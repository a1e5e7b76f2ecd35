Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIdenture))
        Me.Label002.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label002.Image = CType(resources.GetObject("Label002.Image"), System.Drawing.Image)
        Me.Label002.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label002.Location = New System.Drawing.Point(82, 60)
        Me.Label002.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label002.Name = "Label002"
        Me.Label002.Size = New System.Drawing.Size(246, 100)
        Me.Label002.TabIndex = 35
        Me.Label002.Text = "1094Caractéristiques globales du train d'engrenages"
        Me.Label002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label001.AutoSize = True
        Me.Label001.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label001.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label001.Image = CType(resources.GetObject("Label001.Image"), System.Drawing.Image)
        Me.Label001.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label001.Location = New System.Drawing.Point(82, 30)
        Me.Label001.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label001.Name = "Label001"
        Me.Label001.Size = New System.Drawing.Size(246, 30)
        Me.Label001.TabIndex = 35
        Me.Label001.Text = "1092Nb d'étages du train d'engrenages"
        Me.Label001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button000.Location = New System.Drawing.Point(2, 2)
        Me.Button000.Margin = New System.Windows.Forms.Padding(2)
        Me.Button000.Name = "Button000"
        Me.Button000.Size = New System.Drawing.Size(76, 26)
        Me.Button000.TabIndex = 24
        Me.Button000.Text = ">>"
        Me.Button000.UseVisualStyleBackColor = True
        Me.Button400.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Button400.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button400.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button400.Image = CType(resources.GetObject("Button400.Image"), System.Drawing.Image)
        Me.Button400.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button400.Location = New System.Drawing.Point(2, 425)
        Me.Button400.Margin = New System.Windows.Forms.Padding(2)
        Me.Button400.Name = "Button400"
        Me.Button400.Size = New System.Drawing.Size(76, 77)
        Me.Button400.TabIndex = 32
        Me.Button400.Text = "Afficher étage 4"
        Me.Button400.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button400.UseVisualStyleBackColor = False
        Me.NumUpDownNbEtage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumUpDownNbEtage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumUpDownNbEtage.ForeColor = System.Drawing.Color.Blue
        Me.NumUpDownNbEtage.Location = New System.Drawing.Point(2, 32)
        Me.NumUpDownNbEtage.Margin = New System.Windows.Forms.Padding(2)
        Me.NumUpDownNbEtage.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumUpDownNbEtage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUpDownNbEtage.Name = "NumUpDownNbEtage"
        Me.NumUpDownNbEtage.Size = New System.Drawing.Size(76, 24)
        Me.NumUpDownNbEtage.TabIndex = 36
        Me.NumUpDownNbEtage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumUpDownNbEtage.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.NumUpDownNbEtage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label000.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label000.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label000.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label000.Location = New System.Drawing.Point(332, 2)
        Me.Label000.Margin = New System.Windows.Forms.Padding(2)
        Me.Label000.Name = "Label000"
        Me.TableLayoutPanel_001.SetRowSpan(Me.Label000, 11)
        Me.Label000.Size = New System.Drawing.Size(16, 665)
        Me.Label000.TabIndex = 59
        Me.Label000.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zone_information_texte
        '
        Me.zone_information_texte.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.zone_information_texte.BackColor = System.Drawing.Color.White
        Me.zone_information_texte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.zone_information_texte.Cursor = System.Windows.Forms.Cursors.Default
        Me.zone_information_texte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zone_information_texte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zone_information_texte.HorizontalScrollbar = True
        Me.zone_information_texte.ItemHeight = 18
        Me.zone_information_texte.Location = New System.Drawing.Point(10, 2)
        Me.zone_information_texte.Margin = New System.Windows.Forms.Padding(10, 2, 10, 2)
        Me.zone_information_texte.Name = "zone_information_texte"
        Me.zone_information_texte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zone_information_texte.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.zone_information_texte.Size = New System.Drawing.Size(590, 110)
        Me.zone_information_texte.TabIndex = 3
        '
        'zone_information_image
        '
        Me.zone_information_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.zone_information_image.BackColor = System.Drawing.Color.White
        Me.zone_information_image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.zone_information_image.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.zone_information_image.Cursor = System.Windows.Forms.Cursors.Default
        Me.zone_information_image.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zone_information_image.Location = New System.Drawing.Point(620, 2)
        Me.zone_information_image.Margin = New System.Windows.Forms.Padding(10, 2, 10, 20)
        Me.zone_information_image.Name = "zone_information_image"
        Me.zone_information_image.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zone_information_image.Size = New System.Drawing.Size(260, 127)
        Me.zone_information_image.TabIndex = 4
        Me.zone_information_image.TabStop = True
        '
        'zone_information
        '
        Me.zone_information.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.zone_information.ColumnCount = 3
        Me.zone_information.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.zone_information.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.zone_information.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.zone_information.Controls.Add(Me.zone_information_texte, 0, 0)
        Me.zone_information.Controls.Add(Me.zone_information_image, 1, 0)
        Me.zone_information.Controls.Add(Me.Button4, 2, 0)
        Me.zone_information.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.zone_information.Location = New System.Drawing.Point(570, 679)
        Me.zone_information.Margin = New System.Windows.Forms.Padding(2)
        Me.zone_information.Name = "zone_information"
        Me.zone_information.RowCount = 2
        Me.zone_information.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.zone_information.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.zone_information.Size = New System.Drawing.Size(970, 140)
        Me.zone_information.TabIndex = 183
        Me.zone_information.Visible = False
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Location = New System.Drawing.Point(892, 2)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 128)
        Me.Button4.TabIndex = 178
        Me.Button4.Text = "2050 fermer"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip0
        '
        Me.ContextMenuStrip0.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip0.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCtrF1, Me.ToolStripMenuItemCtrF2, Me.ToolStripMenuItemCtrF3, Me.ToolStripSeparator_03, Me.ToolStripMenuItemAltF1, Me.ToolStripMenuItemAltF2, Me.ToolStripMenuItemAltF3})
        Me.ContextMenuStrip0.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip0.Size = New System.Drawing.Size(257, 154)
        '
        'ToolStripMenuItemCtrF1
        '
        Me.ToolStripMenuItemCtrF1.Name = "ToolStripMenuItemCtrF1"
        Me.ToolStripMenuItemCtrF1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemCtrF1.Size = New System.Drawing.Size(256, 24)
        Me.ToolStripMenuItemCtrF1.Text = "pignon"
        '
        'ToolStripMenuItemCtrF2
        '
        Me.ToolStripMenuItemCtrF2.Name = "ToolStripMenuItemCtrF2"
        Me.ToolStripMenuItemCtrF2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemCtrF2.Size = New System.Drawing.Size(256, 24)
        Me.ToolStripMenuItemCtrF2.Text = "roue"
        '
        'ToolStripMenuItemCtrF3
        '
        Me.ToolStripMenuItemCtrF3.Name = "ToolStripMenuItemCtrF3"
        Me.ToolStripMenuItemCtrF3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemCtrF3.Size = New System.Drawing.Size(256, 24)
        Me.ToolStripMenuItemCtrF3.Text = "carter"
        '
        'ToolStripSeparator_03
        '
        Me.ToolStripSeparator_03.Name = "ToolStripSeparator_03"
        Me.ToolStripSeparator_03.Size = New System.Drawing.Size(253, 6)
        '
        'ToolStripMenuItemAltF1
        '
        Me.ToolStripMenuItemAltF1.Name = "ToolStripMenuItemAltF1"
        Me.ToolStripMenuItemAltF1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemAltF1.Size = New System.Drawing.Size(256, 24)
        Me.ToolStripMenuItemAltF1.Text = "trace pignon"
        '
        'ToolStripMenuItemAltF2
        '
        Me.ToolStripMenuItemAltF2.Name = "ToolStripMenuItemAltF2"
        Me.ToolStripMenuItemAltF2.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemAltF2.Size = New System.Drawing.Size(256, 24)
        Me.ToolStripMenuItemAltF2.Text = "trace roue"
        '
        'ToolStripMenuItemAltF3
        '
        Me.ToolStripMenuItemAltF3.Name = "ToolStripMenuItemAltF3"
        Me.ToolStripMenuItemAltF3.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.ToolStripMenuItemAltF3.Size = New System.Drawing.Size(256, 24)
        Me.ToolStripMenuItemAltF3.Text = "trace engrenement"
        '
        'marge_droite_MDI
        '
        Me.marge_droite_MDI.BackColor = System.Drawing.SystemColors.Control
        Me.marge_droite_MDI.Dock = System.Windows.Forms.DockStyle.Right
        Me.marge_droite_MDI.Location = New System.Drawing.Point(1340, 150)
        Me.marge_droite_MDI.Margin = New System.Windows.Forms.Padding(0)
        Me.marge_droite_MDI.Name = "marge_droite_MDI"
        Me.marge_droite_MDI.Size = New System.Drawing.Size(200, 529)
        Me.marge_droite_MDI.TabIndex = 185
        Me.marge_droite_MDI.Visible = False
        '
        'MDIdenture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1540, 845)
        Me.ContextMenuStrip = Me.ContextMenuStrip0
        Me.Controls.Add(Me.marge_droite_MDI)
        Me.Controls.Add(Me.zone_information)
        Me.Controls.Add(Me.TableLayoutPanel_001)
        Me.Controls.Add(Me.TableLayoutPanel_000)
        Me.Controls.Add(Me.TabControlMenu1)
        Me.Controls.Add(Me.test_virgule)
        Me.Controls.Add(Me.StatusStrip0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "MDIdenture"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TransparencyKey = System.Drawing.Color.Transparent
        Me.StatusStrip0.ResumeLayout(False)
        Me.StatusStrip0.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlMenu1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.ToolStripAccueilAide.ResumeLayout(False)
        Me.ToolStripAccueilAide.PerformLayout()
        CType(Me.LogoLogiciel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.ToolStripAccueilOutilsComplements2.ResumeLayout(False)
        Me.ToolStripAccueilOutilsComplements2.PerformLayout()
        Me.ToolStripAccueilOutilsComplements1.ResumeLayout(False)
        Me.ToolStripAccueilOutilsComplements1.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.ToolStripAccueilFichier.ResumeLayout(False)
        Me.ToolStripAccueilFichier.PerformLayout()
        Me.ToolStripAccueilTraces.ResumeLayout(False)
        Me.ToolStripAccueilTraces.PerformLayout()
        Me.ToolStripAccueilAnalyses.ResumeLayout(False)
        Me.ToolStripAccueilAnalyses.PerformLayout()
        Me.ToolStripAccueilComposants.ResumeLayout(False)
        Me.ToolStripAccueilComposants.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        CType(Me.LogoLogiciel21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.ToolStripMenuOutilsFichier.ResumeLayout(False)
        Me.ToolStripMenuOutilsFichier.PerformLayout()
        Me.ToolStripMenuOutilsAide.ResumeLayout(False)
        Me.ToolStripMenuOutilsAide.PerformLayout()
        Me.ToolStripMenuOutilsPredefinitions.ResumeLayout(False)
        Me.ToolStripMenuOutilsPredefinitions.PerformLayout()
        Me.ToolStripMenuOutilsInformations.ResumeLayout(False)
        Me.ToolStripMenuOutilsInformations.PerformLayout()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.ToolStripMenuOutilsOutils.ResumeLayout(False)
        Me.ToolStripMenuOutilsOutils.PerformLayout()
        Me.ToolStripMenuOutilsBasicExpert.ResumeLayout(False)
        Me.ToolStripMenuOutilsBasicExpert.PerformLayout()
        Me.ToolStripMenuOutilsLangue.ResumeLayout(False)
        Me.ToolStripMenuOutilsLangue.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel31.PerformLayout()
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel33.PerformLayout()
        Me.ToolStripMenuRapport6.ResumeLayout(False)
        Me.ToolStripMenuRapport6.PerformLayout()
        CType(Me.LogoLogiciel31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.TableLayoutPanel32.PerformLayout()
        Me.ToolStripMenuRapport1.ResumeLayout(False)
        Me.ToolStripMenuRapport1.PerformLayout()
        Me.ToolStripMenuRapportImprimer.ResumeLayout(False)
        Me.ToolStripMenuRapportImprimer.PerformLayout()
        Me.ToolStripMenuRapportOutils.ResumeLayout(False)
        Me.ToolStripMenuRapportOutils.PerformLayout()
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel34.PerformLayout()
        Me.ToolStripMenuRapport4.ResumeLayout(False)
        Me.ToolStripMenuRapport4.PerformLayout()
        Me.ToolStripMenuRapport3.ResumeLayout(False)
        Me.ToolStripMenuRapport3.PerformLayout()
        Me.ToolStripMenuRapport2.ResumeLayout(False)
        Me.ToolStripMenuRapport2.PerformLayout()
        Me.ToolStripMenuRapport5.ResumeLayout(False)
        Me.ToolStripMenuRapport5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel41.PerformLayout()
        CType(Me.LogoLogiciel41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMenuExportFichier.ResumeLayout(False)
        Me.ToolStripMenuExportFichier.PerformLayout()
        Me.ToolStripMenuExportProfils.ResumeLayout(False)
        Me.ToolStripMenuExportProfils.PerformLayout()
        Me.TableLayoutPanel_000.ResumeLayout(False)
        Me.TableLayoutPanel_000.PerformLayout()
        Me.ToolStripFichier.ResumeLayout(False)
        Me.ToolStripFichier.PerformLayout()
        Me.TableLayoutPanel_001.ResumeLayout(False)
        Me.TableLayoutPanel_001.PerformLayout()
        Me.TableLayoutPanel_600.ResumeLayout(False)
        Me.TableLayoutPanel_600.PerformLayout()
        Me.ToolStrip600.ResumeLayout(False)
        Me.ToolStrip600.PerformLayout()
        Me.TableLayoutPanel_500.ResumeLayout(False)
        Me.TableLayoutPanel_500.PerformLayout()
        Me.ToolStrip500.ResumeLayout(False)
        Me.ToolStrip500.PerformLayout()
        Me.TableLayoutPanel_400.ResumeLayout(False)
        Me.TableLayoutPanel_400.PerformLayout()
        Me.ToolStrip400.ResumeLayout(False)
        Me.ToolStrip400.PerformLayout()
        Me.TableLayoutPanel_300.ResumeLayout(False)
        Me.TableLayoutPanel_300.PerformLayout()
        Me.ToolStrip300.ResumeLayout(False)
        Me.ToolStrip300.PerformLayout()
        Me.TableLayoutPanel_200.ResumeLayout(False)
        Me.TableLayoutPanel_200.PerformLayout()
        Me.ToolStrip200.ResumeLayout(False)
        Me.ToolStrip200.PerformLayout()
        Me.TableLayoutPanel_100.ResumeLayout(False)
        Me.TableLayoutPanel_100.PerformLayout()
        Me.ToolStrip100.ResumeLayout(False)
        Me.ToolStrip100.PerformLayout()
        CType(Me.NumUpDownNbEtage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.zone_information.ResumeLayout(False)
        Me.ContextMenuStrip0.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
