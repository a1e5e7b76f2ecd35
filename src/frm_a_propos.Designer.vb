<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_a_propos
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents e_mail As System.Windows.Forms.Label
	Public WithEvents avertissement As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_a_propos))
        Me.Image1_8 = New System.Windows.Forms.PictureBox
        Me.Image_icone2 = New System.Windows.Forms.PictureBox
        Me.Image1_6 = New System.Windows.Forms.PictureBox
        Me.Image1_5 = New System.Windows.Forms.PictureBox
        Me.Image1_4 = New System.Windows.Forms.PictureBox
        Me.Image1_3 = New System.Windows.Forms.PictureBox
        Me.Image1_2 = New System.Windows.Forms.PictureBox
        Me.Image_icone1 = New System.Windows.Forms.PictureBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.affichage_texte_1150 = New System.Windows.Forms.Label
        Me.e_mail = New System.Windows.Forms.Label
        Me.avertissement = New System.Windows.Forms.Label
        Me.affichage_texte_1170 = New System.Windows.Forms.Label
        Me.affichage_texte_1140 = New System.Windows.Forms.Label
        Me.affichage_texte_1160 = New System.Windows.Forms.Label
        Me.affichage_texte_1130 = New System.Windows.Forms.Label
        Me.affichage_texte_1120 = New System.Windows.Forms.Label
        Me.affichage_texte_1110 = New System.Windows.Forms.Label
        Me.Image1_1 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_4 = New System.Windows.Forms.Label
        Me.affichage_texte_1 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.affichage_texte_2 = New System.Windows.Forms.Label
        Me.affichage_texte_0 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.Image1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_icone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_icone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        'Image1_8
        Me.Image1_8.BackgroundImage = My.Resources.Resources.btn_epicy_PetR1
        Me.Image1_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_8.ErrorImage = Nothing
        Me.Image1_8.InitialImage = Nothing
        Me.Image1_8.Location = New System.Drawing.Point(40, 420)
        Me.Image1_8.Name = "Image1_8"
        Me.Image1_8.Size = New System.Drawing.Size(40, 40)
        Me.Image1_8.TabIndex = 17
        Me.Image1_8.TabStop = False
        'Image_icone2
        Me.Image_icone2.BackColor = System.Drawing.Color.Transparent
        Me.Image_icone2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image_icone2.ErrorImage = Nothing
        Me.Image_icone2.Image = My.Resources.Resources.logo102
        Me.Image_icone2.InitialImage = Nothing
        Me.Image_icone2.Location = New System.Drawing.Point(40, 55)
        Me.Image_icone2.Name = "Image_icone2"
        Me.Image_icone2.Size = New System.Drawing.Size(40, 40)
        Me.Image_icone2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image_icone2.TabIndex = 18
        Me.Image_icone2.TabStop = False
        Me.Image_icone2.Visible = False
        'Image1_6
        Me.Image1_6.BackgroundImage = My.Resources.Resources.btn_gauche_PetR1
        Me.Image1_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_6.ErrorImage = Nothing
        Me.Image1_6.InitialImage = Nothing
        Me.Image1_6.Location = New System.Drawing.Point(40, 370)
        Me.Image1_6.Name = "Image1_6"
        Me.Image1_6.Size = New System.Drawing.Size(40, 40)
        Me.Image1_6.TabIndex = 19
        Me.Image1_6.TabStop = False
        'Image1_5
        Me.Image1_5.BackgroundImage = My.Resources.Resources.btn_crem_PetR1
        Me.Image1_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_5.ErrorImage = Nothing
        Me.Image1_5.InitialImage = Nothing
        Me.Image1_5.Location = New System.Drawing.Point(40, 270)
        Me.Image1_5.Name = "Image1_5"
        Me.Image1_5.Size = New System.Drawing.Size(40, 40)
        Me.Image1_5.TabIndex = 20
        Me.Image1_5.TabStop = False
        'Image1_4
        Me.Image1_4.BackgroundImage = My.Resources.Resources.btn_rouevis_PetR1
        Me.Image1_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_4.ErrorImage = Nothing
        Me.Image1_4.InitialImage = Nothing
        Me.Image1_4.Location = New System.Drawing.Point(40, 320)
        Me.Image1_4.Name = "Image1_4"
        Me.Image1_4.Size = New System.Drawing.Size(40, 40)
        Me.Image1_4.TabIndex = 21
        Me.Image1_4.TabStop = False
        'Image1_3
        Me.Image1_3.BackgroundImage = My.Resources.Resources.btn_conique_PetR1
        Me.Image1_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_3.ErrorImage = Nothing
        Me.Image1_3.InitialImage = Nothing
        Me.Image1_3.Location = New System.Drawing.Point(40, 220)
        Me.Image1_3.Name = "Image1_3"
        Me.Image1_3.Size = New System.Drawing.Size(40, 40)
        Me.Image1_3.TabIndex = 22
        Me.Image1_3.TabStop = False
        'Image1_2
        Me.Image1_2.BackgroundImage = My.Resources.Resources.btn_inter_PetR1
        Me.Image1_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_2.ErrorImage = Nothing
        Me.Image1_2.InitialImage = Nothing
        Me.Image1_2.Location = New System.Drawing.Point(40, 170)
        Me.Image1_2.Name = "Image1_2"
        Me.Image1_2.Size = New System.Drawing.Size(40, 40)
        Me.Image1_2.TabIndex = 23
        Me.Image1_2.TabStop = False
        'Image_icone1
        Me.Image_icone1.BackColor = System.Drawing.Color.White
        Me.Image_icone1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image_icone1.ErrorImage = Nothing
        Me.Image_icone1.Image = My.Resources.Resources.logo101
        Me.Image_icone1.InitialImage = Nothing
        Me.Image_icone1.Location = New System.Drawing.Point(40, 20)
        Me.Image_icone1.Name = "Image_icone1"
        Me.Image_icone1.Size = New System.Drawing.Size(40, 40)
        Me.Image_icone1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Image_icone1.TabIndex = 25
        Me.Image_icone1.TabStop = False
        Me.Image_icone1.Visible = False
        'Command1
        Me.Command1.BackColor = System.Drawing.Color.Transparent
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(160, 610)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(130, 30)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = False
        'affichage_texte_1150
        Me.affichage_texte_1150.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1150.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1150.Location = New System.Drawing.Point(90, 430)
        Me.affichage_texte_1150.Name = "affichage_texte_1150"
        Me.affichage_texte_1150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1150.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1150.TabIndex = 15
        Me.affichage_texte_1150.Text = "1150 engrenages train épicycoïdaux"
        'e_mail
        Me.e_mail.BackColor = System.Drawing.Color.Transparent
        Me.e_mail.Cursor = System.Windows.Forms.Cursors.Default
        Me.e_mail.ForeColor = System.Drawing.Color.Blue
        Me.e_mail.Location = New System.Drawing.Point(100, 485)
        Me.e_mail.Name = "e_mail"
        Me.e_mail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.e_mail.Size = New System.Drawing.Size(300, 20)
        Me.e_mail.TabIndex = 13
        Me.e_mail.Text = "www.gearsoftware.example"
        Me.e_mail.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.e_mail.Visible = False
        'avertissement
        Me.avertissement.BackColor = System.Drawing.Color.Transparent
        Me.avertissement.Cursor = System.Windows.Forms.Cursors.Default
        Me.avertissement.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.avertissement.ForeColor = System.Drawing.SystemColors.ControlText
        Me.avertissement.Location = New System.Drawing.Point(20, 510)
        Me.avertissement.Name = "avertissement"
        Me.avertissement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.avertissement.Size = New System.Drawing.Size(440, 90)
        Me.avertissement.TabIndex = 12
        Me.avertissement.Text = resources.GetString("avertissement.Text")
        Me.avertissement.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.avertissement.Visible = False
        'affichage_texte_1170
        Me.affichage_texte_1170.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1170.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1170.Location = New System.Drawing.Point(90, 380)
        Me.affichage_texte_1170.Name = "affichage_texte_1170"
        Me.affichage_texte_1170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1170.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1170.TabIndex = 11
        Me.affichage_texte_1170.Text = "1170 engrenages gauches"
        'affichage_texte_1140
        Me.affichage_texte_1140.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1140.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1140.Location = New System.Drawing.Point(90, 280)
        Me.affichage_texte_1140.Name = "affichage_texte_1140"
        Me.affichage_texte_1140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1140.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1140.TabIndex = 10
        Me.affichage_texte_1140.Text = "1140 engrenages pignon / crémaillère"
        'affichage_texte_1160
        Me.affichage_texte_1160.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1160.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1160.Location = New System.Drawing.Point(90, 330)
        Me.affichage_texte_1160.Name = "affichage_texte_1160"
        Me.affichage_texte_1160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1160.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1160.TabIndex = 8
        Me.affichage_texte_1160.Text = "1160 engrenages roue/vis sans fin"
        'affichage_texte_1130
        Me.affichage_texte_1130.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1130.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1130.Location = New System.Drawing.Point(90, 230)
        Me.affichage_texte_1130.Name = "affichage_texte_1130"
        Me.affichage_texte_1130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1130.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1130.TabIndex = 7
        Me.affichage_texte_1130.Text = "1130 engrenages coniques"
        'affichage_texte_1120
        Me.affichage_texte_1120.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1120.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1120.Location = New System.Drawing.Point(90, 180)
        Me.affichage_texte_1120.Name = "affichage_texte_1120"
        Me.affichage_texte_1120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1120.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1120.TabIndex = 6
        Me.affichage_texte_1120.Text = "1120 engrenages intérieurs"
        'affichage_texte_1110
        Me.affichage_texte_1110.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1110.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1110.Location = New System.Drawing.Point(90, 130)
        Me.affichage_texte_1110.Name = "affichage_texte_1110"
        Me.affichage_texte_1110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1110.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1110.TabIndex = 5
        Me.affichage_texte_1110.Text = "1110 engrenages extérieurs"
        'Image1_1
        Me.Image1_1.BackgroundImage = My.Resources.Resources.btn_exter_PetR1
        Me.Image1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Image1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Image1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1_1.ErrorImage = Nothing
        Me.Image1_1.Location = New System.Drawing.Point(40, 120)
        Me.Image1_1.Name = "Image1_1"
        Me.Image1_1.Size = New System.Drawing.Size(40, 40)
        Me.Image1_1.TabIndex = 24
        Me.Image1_1.TabStop = False
        'affichage_texte_4
        Me.affichage_texte_4.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_4.Location = New System.Drawing.Point(100, 460)
        Me.affichage_texte_4.Name = "affichage_texte_4"
        Me.affichage_texte_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_4.TabIndex = 4
        Me.affichage_texte_4.Text = "No de version"
        Me.affichage_texte_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'affichage_texte_1
        Me.affichage_texte_1.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.affichage_texte_1.Location = New System.Drawing.Point(100, 45)
        Me.affichage_texte_1.Name = "affichage_texte_1"
        Me.affichage_texte_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_1.TabIndex = 3
        Me.affichage_texte_1.Text = " version XX pour Windows"
        Me.affichage_texte_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.affichage_texte_1.Visible = False
        'Line1
        Me.Line1.BackColor = System.Drawing.Color.Blue
        Me.Line1.Location = New System.Drawing.Point(60, 106)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(350, 1)
        Me.Line1.TabIndex = 26
        'affichage_texte_2
        Me.affichage_texte_2.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2.Font = New System.Drawing.Font("Comic Sans MS", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_2.ForeColor = System.Drawing.Color.Red
        Me.affichage_texte_2.Location = New System.Drawing.Point(100, 70)
        Me.affichage_texte_2.Name = "affichage_texte_2"
        Me.affichage_texte_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2.Size = New System.Drawing.Size(300, 30)
        Me.affichage_texte_2.TabIndex = 2
        Me.affichage_texte_2.Text = "Création Paul MARTIN"
        Me.affichage_texte_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.affichage_texte_2.Visible = False
        'affichage_texte_0
        Me.affichage_texte_0.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.affichage_texte_0.Location = New System.Drawing.Point(100, 10)
        Me.affichage_texte_0.Name = "affichage_texte_0"
        Me.affichage_texte_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_0.Size = New System.Drawing.Size(300, 30)
        Me.affichage_texte_0.TabIndex = 1
        Me.affichage_texte_0.Text = "Logiciel de calculs d'engrenages"
        Me.affichage_texte_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Panel1
        Me.Panel1.Controls.Add(Me.affichage_texte_0)
        Me.Panel1.Controls.Add(Me.Command1)
        Me.Panel1.Controls.Add(Me.affichage_texte_2)
        Me.Panel1.Controls.Add(Me.Image1_8)
        Me.Panel1.Controls.Add(Me.Line1)
        Me.Panel1.Controls.Add(Me.affichage_texte_1150)
        Me.Panel1.Controls.Add(Me.Image_icone1)
        Me.Panel1.Controls.Add(Me.e_mail)
        Me.Panel1.Controls.Add(Me.affichage_texte_1)
        Me.Panel1.Controls.Add(Me.avertissement)
        Me.Panel1.Controls.Add(Me.affichage_texte_4)
        Me.Panel1.Controls.Add(Me.Image_icone2)
        Me.Panel1.Controls.Add(Me.Image1_1)
        Me.Panel1.Controls.Add(Me.affichage_texte_1170)
        Me.Panel1.Controls.Add(Me.Image1_2)
        Me.Panel1.Controls.Add(Me.Image1_6)
        Me.Panel1.Controls.Add(Me.Image1_3)
        Me.Panel1.Controls.Add(Me.Image1_5)
        Me.Panel1.Controls.Add(Me.Image1_4)
        Me.Panel1.Controls.Add(Me.affichage_texte_1140)
        Me.Panel1.Controls.Add(Me.affichage_texte_1110)
        Me.Panel1.Controls.Add(Me.affichage_texte_1160)
        Me.Panel1.Controls.Add(Me.affichage_texte_1120)
        Me.Panel1.Controls.Add(Me.affichage_texte_1130)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(469, 656)
        Me.Panel1.TabIndex = 27
        'frm_a_propos
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(469, 656)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_a_propos"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "A propos du logiciel d'engrenage"
        Me.TopMost = True
        CType(Me.Image1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_icone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_icone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents affichage_texte_1 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_2 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_0 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_4 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1110 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1120 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1130 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1140 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1160 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1170 As System.Windows.Forms.Label
	Friend WithEvents affichage_texte_1150 As System.Windows.Forms.Label
	Friend WithEvents Image_icone1 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_1 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_8 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_6 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_5 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_4 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_3 As System.Windows.Forms.PictureBox
	Friend WithEvents Image1_2 As System.Windows.Forms.PictureBox
	Friend WithEvents Image_icone2 As System.Windows.Forms.PictureBox
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
#End Region 
End Class
