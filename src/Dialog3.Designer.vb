<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog3
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.affichage_texte_1806 = New System.Windows.Forms.Label
        Me.OptionExportDxfToutesDent = New System.Windows.Forms.RadioButton
        Me.affichage_texte_1835 = New System.Windows.Forms.Label
        Me.OptionExportDxf1Dent = New System.Windows.Forms.RadioButton
        Me.OptionExportDxfNbPoints = New System.Windows.Forms.TextBox
        Me.OptionExportDxfNbCercles = New System.Windows.Forms.ComboBox
        Me.affichage_texte_1830 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OptionExportDxfPoints = New System.Windows.Forms.RadioButton
        Me.OptionExportDxfCercles = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(371, 402)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(195, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "2010 OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(101, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(89, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "2020Annuler"
        '
        'affichage_texte_1806
        '
        Me.affichage_texte_1806.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1806.Location = New System.Drawing.Point(20, 30)
        Me.affichage_texte_1806.Name = "affichage_texte_1806"
        Me.affichage_texte_1806.Size = New System.Drawing.Size(540, 30)
        Me.affichage_texte_1806.TabIndex = 81
        Me.affichage_texte_1806.Text = "1806 Options d'exportation fichier DXF pour CAO"
        Me.affichage_texte_1806.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptionExportDxfToutesDent
        '
        Me.OptionExportDxfToutesDent.BackColor = System.Drawing.Color.Transparent
        Me.OptionExportDxfToutesDent.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxfToutesDent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionExportDxfToutesDent.Location = New System.Drawing.Point(50, 130)
        Me.OptionExportDxfToutesDent.Name = "OptionExportDxfToutesDent"
        Me.OptionExportDxfToutesDent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfToutesDent.Size = New System.Drawing.Size(300, 25)
        Me.OptionExportDxfToutesDent.TabIndex = 79
        Me.OptionExportDxfToutesDent.Text = "1834 Fichier avec toute les dents"
        Me.OptionExportDxfToutesDent.UseVisualStyleBackColor = False
        '
        'affichage_texte_1835
        '
        Me.affichage_texte_1835.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1835.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1835.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1835.Location = New System.Drawing.Point(90, 60)
        Me.affichage_texte_1835.Name = "affichage_texte_1835"
        Me.affichage_texte_1835.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1835.Size = New System.Drawing.Size(420, 25)
        Me.affichage_texte_1835.TabIndex = 77
        Me.affichage_texte_1835.Text = "1835 Nombre de points pour définir la développante"
        Me.affichage_texte_1835.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionExportDxf1Dent
        '
        Me.OptionExportDxf1Dent.BackColor = System.Drawing.Color.Transparent
        Me.OptionExportDxf1Dent.Checked = True
        Me.OptionExportDxf1Dent.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxf1Dent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionExportDxf1Dent.Location = New System.Drawing.Point(50, 90)
        Me.OptionExportDxf1Dent.Name = "OptionExportDxf1Dent"
        Me.OptionExportDxf1Dent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxf1Dent.Size = New System.Drawing.Size(300, 25)
        Me.OptionExportDxf1Dent.TabIndex = 78
        Me.OptionExportDxf1Dent.TabStop = True
        Me.OptionExportDxf1Dent.Text = "1833 Fichier avec 1 seule dent"
        Me.OptionExportDxf1Dent.UseVisualStyleBackColor = False
        '
        'OptionExportDxfNbPoints
        '
        Me.OptionExportDxfNbPoints.AcceptsReturn = True
        Me.OptionExportDxfNbPoints.BackColor = System.Drawing.SystemColors.Window
        Me.OptionExportDxfNbPoints.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OptionExportDxfNbPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionExportDxfNbPoints.ForeColor = System.Drawing.Color.Blue
        Me.OptionExportDxfNbPoints.Location = New System.Drawing.Point(20, 60)
        Me.OptionExportDxfNbPoints.MaxLength = 0
        Me.OptionExportDxfNbPoints.Multiline = True
        Me.OptionExportDxfNbPoints.Name = "OptionExportDxfNbPoints"
        Me.OptionExportDxfNbPoints.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfNbPoints.Size = New System.Drawing.Size(60, 22)
        Me.OptionExportDxfNbPoints.TabIndex = 76
        Me.OptionExportDxfNbPoints.Text = "24"
        Me.OptionExportDxfNbPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OptionExportDxfNbCercles
        '
        Me.OptionExportDxfNbCercles.BackColor = System.Drawing.SystemColors.Window
        Me.OptionExportDxfNbCercles.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxfNbCercles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.OptionExportDxfNbCercles.ForeColor = System.Drawing.Color.Red
        Me.OptionExportDxfNbCercles.Location = New System.Drawing.Point(20, 130)
        Me.OptionExportDxfNbCercles.Name = "OptionExportDxfNbCercles"
        Me.OptionExportDxfNbCercles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfNbCercles.Size = New System.Drawing.Size(60, 24)
        Me.OptionExportDxfNbCercles.TabIndex = 83
        '
        'affichage_texte_1830
        '
        Me.affichage_texte_1830.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1830.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1830.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1830.Location = New System.Drawing.Point(90, 130)
        Me.affichage_texte_1830.Name = "affichage_texte_1830"
        Me.affichage_texte_1830.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1830.Size = New System.Drawing.Size(420, 25)
        Me.affichage_texte_1830.TabIndex = 82
        Me.affichage_texte_1830.Text = "1830 Nombre cercles pour approximer la développante"
        Me.affichage_texte_1830.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OptionExportDxfCercles)
        Me.GroupBox1.Controls.Add(Me.OptionExportDxfPoints)
        Me.GroupBox1.Controls.Add(Me.affichage_texte_1835)
        Me.GroupBox1.Controls.Add(Me.affichage_texte_1830)
        Me.GroupBox1.Controls.Add(Me.OptionExportDxfNbCercles)
        Me.GroupBox1.Controls.Add(Me.OptionExportDxfNbPoints)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 170)
        Me.GroupBox1.TabIndex = 84
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1836 exportation du profil de la developpante de cercle"
        '
        'OptionExportDxfPoints
        '
        Me.OptionExportDxfPoints.BackColor = System.Drawing.Color.Transparent
        Me.OptionExportDxfPoints.Checked = True
        Me.OptionExportDxfPoints.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxfPoints.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionExportDxfPoints.Location = New System.Drawing.Point(20, 30)
        Me.OptionExportDxfPoints.Name = "OptionExportDxfPoints"
        Me.OptionExportDxfPoints.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfPoints.Size = New System.Drawing.Size(450, 25)
        Me.OptionExportDxfPoints.TabIndex = 84
        Me.OptionExportDxfPoints.TabStop = True
        Me.OptionExportDxfPoints.Text = "1837 exportation en courbe polygonale"
        Me.OptionExportDxfPoints.UseVisualStyleBackColor = False
        '
        'OptionExportDxfCercles
        '
        Me.OptionExportDxfCercles.BackColor = System.Drawing.Color.Transparent
        Me.OptionExportDxfCercles.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxfCercles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionExportDxfCercles.Location = New System.Drawing.Point(20, 100)
        Me.OptionExportDxfCercles.Name = "OptionExportDxfCercles"
        Me.OptionExportDxfCercles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfCercles.Size = New System.Drawing.Size(450, 25)
        Me.OptionExportDxfCercles.TabIndex = 85
        Me.OptionExportDxfCercles.Text = "1838 exportation par des cercles"
        Me.OptionExportDxfCercles.UseVisualStyleBackColor = False
        '
        'Dialog3
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(582, 453)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.affichage_texte_1806)
        Me.Controls.Add(Me.OptionExportDxfToutesDent)
        Me.Controls.Add(Me.OptionExportDxf1Dent)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog3"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents affichage_texte_1806 As System.Windows.Forms.Label
    Public WithEvents OptionExportDxfToutesDent As System.Windows.Forms.RadioButton
    Public WithEvents affichage_texte_1835 As System.Windows.Forms.Label
    Public WithEvents OptionExportDxf1Dent As System.Windows.Forms.RadioButton
    Public WithEvents OptionExportDxfNbPoints As System.Windows.Forms.TextBox
    Public WithEvents OptionExportDxfNbCercles As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte_1830 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents OptionExportDxfPoints As System.Windows.Forms.RadioButton
    Public WithEvents OptionExportDxfCercles As System.Windows.Forms.RadioButton
End Class
