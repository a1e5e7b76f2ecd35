<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm0_carter
#Region "Code généré par le Concepteur Windows Form "
    Inherits System.Windows.Forms.Form

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents Command8 As System.Windows.Forms.Button
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents aff_jeu_entraxe As System.Windows.Forms.ComboBox
    Public WithEvents aff2_aw As System.Windows.Forms.TextBox
    ' On peut modifier cette procédure à l'aide du Concepteur Windows Form.  
    ' Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm0_carter))
        Me.Command9 = New System.Windows.Forms.Button
        Me.Command8 = New System.Windows.Forms.Button
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.aff_jeu_entraxe = New System.Windows.Forms.ComboBox
        Me.aff2_aw = New System.Windows.Forms.TextBox
        Me.image_icone4 = New System.Windows.Forms.PictureBox
        Me.image_icone3 = New System.Windows.Forms.PictureBox
        Me.aff_a_couronne = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3050 = New System.Windows.Forms.Label
        Me.affichage_texte_3051 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Rbt_1_pignon = New System.Windows.Forms.RadioButton
        Me.Rbt_1_porte_sat = New System.Windows.Forms.RadioButton
        Me.Rbt_1_couronne = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Rbt_2_pignon = New System.Windows.Forms.RadioButton
        Me.Rbt_2_porte_sat = New System.Windows.Forms.RadioButton
        Me.Rbt_2_couronne = New System.Windows.Forms.RadioButton
        Me.image_icone2 = New System.Windows.Forms.PictureBox
        Me.aff_montage_OK = New System.Windows.Forms.TextBox
        Me.affichage_texte_1290 = New System.Windows.Forms.Label
        Me.aff_NbSatellites = New System.Windows.Forms.ComboBox
        Me.affichage_texte_1219 = New System.Windows.Forms.Label
        Me.aff_L = New System.Windows.Forms.TextBox
        Me.affichage_texte1_4450 = New System.Windows.Forms.Label
        Me.affichage_texte_4450 = New System.Windows.Forms.Label
        Me.image_icone = New System.Windows.Forms.PictureBox
        Me.aff_epsilon = New System.Windows.Forms.ComboBox
        Me.aff_Sigma = New System.Windows.Forms.TextBox
        Me.aff_a = New System.Windows.Forms.TextBox
        Me.aff_aw = New System.Windows.Forms.TextBox
        Me.affichage_texte_3123 = New System.Windows.Forms.Label
        Me.affichage_texte1_3124 = New System.Windows.Forms.Label
        Me.affichage_texte1_3052 = New System.Windows.Forms.Label
        Me.affichage_texte1_3050 = New System.Windows.Forms.Label
        Me.affichage_texte_3052 = New System.Windows.Forms.Label
        Me.affichage_texte_3050 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.affichage_texte_3308 = New System.Windows.Forms.Label
        Me.image_entraxe = New System.Windows.Forms.Panel
        Me.aff_matiere0 = New System.Windows.Forms.TextBox
        Me.aff_reversible = New System.Windows.Forms.TextBox
        Me.affichage_texte_3130 = New System.Windows.Forms.Label
        Me.affichage_texte1_3129 = New System.Windows.Forms.Label
        Me.aff_Z2_Z1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3128 = New System.Windows.Forms.Label
        Me.affichage_texte1_3126 = New System.Windows.Forms.Label
        Me.aff_rendement2 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3062 = New System.Windows.Forms.Label
        Me.aff_rendement1 = New System.Windows.Forms.TextBox
        Me.aff_phi_dyn = New System.Windows.Forms.ComboBox
        Me.affichage_texte_3129 = New System.Windows.Forms.Label
        Me.affichage_texte_3062 = New System.Windows.Forms.Label
        Me.affichage_texte_3128 = New System.Windows.Forms.Label
        Me.affichage_texte_3126 = New System.Windows.Forms.Label
        Me.choix_entraxe = New System.Windows.Forms.Panel
        CType(Me.image_icone4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_icone3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.image_icone2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_icone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.choix_entraxe.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.Color.Transparent
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Location = New System.Drawing.Point(340, 130)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(100, 30)
        Me.Command9.TabIndex = 47
        Me.Command9.Text = "2020  Annuler"
        Me.Command9.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.Color.Transparent
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(130, 130)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(100, 30)
        Me.Command8.TabIndex = 46
        Me.Command8.Text = "2010 OK"
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(40, 20)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(350, 20)
        Me.Option1.TabIndex = 10
        Me.Option1.TabStop = True
        Me.Option1.Text = "3082 entraxe particulier"
        Me.Option1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.Color.Transparent
        Me.Option2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(40, 50)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(350, 20)
        Me.Option2.TabIndex = 9
        Me.Option2.TabStop = True
        Me.Option2.Text = "3083 entraxe mini"
        Me.Option2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.Color.Transparent
        Me.Option3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(40, 80)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(350, 20)
        Me.Option3.TabIndex = 8
        Me.Option3.TabStop = True
        Me.Option3.Text = "3088 entraxe mini + jeu"
        Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Option3.UseVisualStyleBackColor = False
        '
        'aff_jeu_entraxe
        '
        Me.aff_jeu_entraxe.BackColor = System.Drawing.Color.White
        Me.aff_jeu_entraxe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_entraxe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_entraxe.ForeColor = System.Drawing.Color.Blue
        Me.aff_jeu_entraxe.Location = New System.Drawing.Point(400, 80)
        Me.aff_jeu_entraxe.Name = "aff_jeu_entraxe"
        Me.aff_jeu_entraxe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_entraxe.Size = New System.Drawing.Size(100, 25)
        Me.aff_jeu_entraxe.TabIndex = 7
        Me.aff_jeu_entraxe.Text = "0.10"
        '
        'aff2_aw
        '
        Me.aff2_aw.AcceptsReturn = True
        Me.aff2_aw.BackColor = System.Drawing.Color.White
        Me.aff2_aw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_aw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff2_aw.ForeColor = System.Drawing.Color.Blue
        Me.aff2_aw.Location = New System.Drawing.Point(400, 20)
        Me.aff2_aw.MaxLength = 0
        Me.aff2_aw.Name = "aff2_aw"
        Me.aff2_aw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_aw.Size = New System.Drawing.Size(100, 23)
        Me.aff2_aw.TabIndex = 6
        '
        'image_icone4
        '
        Me.image_icone4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.image_icone4.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone4.Image = CType(resources.GetObject("image_icone4.Image"), System.Drawing.Image)
        Me.image_icone4.Location = New System.Drawing.Point(560, 110)
        Me.image_icone4.Name = "image_icone4"
        Me.image_icone4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone4.Size = New System.Drawing.Size(40, 40)
        Me.image_icone4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone4.TabIndex = 270
        Me.image_icone4.TabStop = False
        '
        'image_icone3
        '
        Me.image_icone3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.image_icone3.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone3.Image = CType(resources.GetObject("image_icone3.Image"), System.Drawing.Image)
        Me.image_icone3.Location = New System.Drawing.Point(560, 70)
        Me.image_icone3.Name = "image_icone3"
        Me.image_icone3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone3.Size = New System.Drawing.Size(40, 40)
        Me.image_icone3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone3.TabIndex = 269
        Me.image_icone3.TabStop = False
        '
        'aff_a_couronne
        '
        Me.aff_a_couronne.AcceptsReturn = True
        Me.aff_a_couronne.BackColor = System.Drawing.Color.White
        Me.aff_a_couronne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_a_couronne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a_couronne.ForeColor = System.Drawing.Color.Black
        Me.aff_a_couronne.Location = New System.Drawing.Point(450, 120)
        Me.aff_a_couronne.MaxLength = 0
        Me.aff_a_couronne.Name = "aff_a_couronne"
        Me.aff_a_couronne.ReadOnly = True
        Me.aff_a_couronne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a_couronne.Size = New System.Drawing.Size(100, 23)
        Me.aff_a_couronne.TabIndex = 266
        '
        'affichage_texte3_3050
        '
        Me.affichage_texte3_3050.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3050.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3050.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3050.Location = New System.Drawing.Point(380, 120)
        Me.affichage_texte3_3050.Name = "affichage_texte3_3050"
        Me.affichage_texte3_3050.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3050.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3050.TabIndex = 268
        Me.affichage_texte3_3050.Text = "a"
        Me.affichage_texte3_3050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3051
        '
        Me.affichage_texte_3051.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3051.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3051.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3051.Location = New System.Drawing.Point(20, 120)
        Me.affichage_texte_3051.Name = "affichage_texte_3051"
        Me.affichage_texte_3051.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3051.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3051.TabIndex = 267
        Me.affichage_texte_3051.Text = "3051 Entraxe maximum possible"
        Me.affichage_texte_3051.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.image_icone2)
        Me.Panel2.Controls.Add(Me.aff_montage_OK)
        Me.Panel2.Controls.Add(Me.affichage_texte_1290)
        Me.Panel2.Controls.Add(Me.aff_NbSatellites)
        Me.Panel2.Controls.Add(Me.affichage_texte_1219)
        Me.Panel2.Location = New System.Drawing.Point(10, 350)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(580, 240)
        Me.Panel2.TabIndex = 265
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Rbt_1_pignon)
        Me.GroupBox2.Controls.Add(Me.Rbt_1_porte_sat)
        Me.GroupBox2.Controls.Add(Me.Rbt_1_couronne)
        Me.GroupBox2.Location = New System.Drawing.Point(300, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(270, 130)
        Me.GroupBox2.TabIndex = 241
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1283 element fixe dans le train :"
        '
        'Rbt_1_pignon
        '
        Me.Rbt_1_pignon.Location = New System.Drawing.Point(10, 30)
        Me.Rbt_1_pignon.Name = "Rbt_1_pignon"
        Me.Rbt_1_pignon.Size = New System.Drawing.Size(250, 30)
        Me.Rbt_1_pignon.TabIndex = 235
        Me.Rbt_1_pignon.Text = "1216 pignon central"
        Me.Rbt_1_pignon.UseVisualStyleBackColor = True
        '
        'Rbt_1_porte_sat
        '
        Me.Rbt_1_porte_sat.Location = New System.Drawing.Point(10, 60)
        Me.Rbt_1_porte_sat.Name = "Rbt_1_porte_sat"
        Me.Rbt_1_porte_sat.Size = New System.Drawing.Size(250, 30)
        Me.Rbt_1_porte_sat.TabIndex = 236
        Me.Rbt_1_porte_sat.Text = "1218 porte satellite"
        Me.Rbt_1_porte_sat.UseVisualStyleBackColor = True
        '
        'Rbt_1_couronne
        '
        Me.Rbt_1_couronne.Checked = True
        Me.Rbt_1_couronne.Location = New System.Drawing.Point(10, 90)
        Me.Rbt_1_couronne.Name = "Rbt_1_couronne"
        Me.Rbt_1_couronne.Size = New System.Drawing.Size(250, 30)
        Me.Rbt_1_couronne.TabIndex = 237
        Me.Rbt_1_couronne.TabStop = True
        Me.Rbt_1_couronne.Text = "1222 couronne"
        Me.Rbt_1_couronne.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Rbt_2_pignon)
        Me.GroupBox1.Controls.Add(Me.Rbt_2_porte_sat)
        Me.GroupBox1.Controls.Add(Me.Rbt_2_couronne)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 130)
        Me.GroupBox1.TabIndex = 240
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1282 element entree moteur"
        '
        'Rbt_2_pignon
        '
        Me.Rbt_2_pignon.Checked = True
        Me.Rbt_2_pignon.Location = New System.Drawing.Point(10, 30)
        Me.Rbt_2_pignon.Name = "Rbt_2_pignon"
        Me.Rbt_2_pignon.Size = New System.Drawing.Size(250, 30)
        Me.Rbt_2_pignon.TabIndex = 238
        Me.Rbt_2_pignon.TabStop = True
        Me.Rbt_2_pignon.Text = "1216 pignon central"
        Me.Rbt_2_pignon.UseVisualStyleBackColor = True
        '
        'Rbt_2_porte_sat
        '
        Me.Rbt_2_porte_sat.Location = New System.Drawing.Point(10, 60)
        Me.Rbt_2_porte_sat.Name = "Rbt_2_porte_sat"
        Me.Rbt_2_porte_sat.Size = New System.Drawing.Size(250, 30)
        Me.Rbt_2_porte_sat.TabIndex = 239
        Me.Rbt_2_porte_sat.Text = "1218 porte satellite"
        Me.Rbt_2_porte_sat.UseVisualStyleBackColor = True
        '
        'Rbt_2_couronne
        '
        Me.Rbt_2_couronne.Location = New System.Drawing.Point(10, 90)
        Me.Rbt_2_couronne.Name = "Rbt_2_couronne"
        Me.Rbt_2_couronne.Size = New System.Drawing.Size(250, 30)
        Me.Rbt_2_couronne.TabIndex = 240
        Me.Rbt_2_couronne.Text = "1222 couronne"
        Me.Rbt_2_couronne.UseVisualStyleBackColor = True
        '
        'image_icone2
        '
        Me.image_icone2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.image_icone2.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone2.Location = New System.Drawing.Point(0, 20)
        Me.image_icone2.Name = "image_icone2"
        Me.image_icone2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone2.Size = New System.Drawing.Size(60, 60)
        Me.image_icone2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone2.TabIndex = 237
        Me.image_icone2.TabStop = False
        '
        'aff_montage_OK
        '
        Me.aff_montage_OK.AcceptsReturn = True
        Me.aff_montage_OK.BackColor = System.Drawing.Color.White
        Me.aff_montage_OK.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_montage_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_montage_OK.ForeColor = System.Drawing.Color.Black
        Me.aff_montage_OK.Location = New System.Drawing.Point(440, 60)
        Me.aff_montage_OK.MaxLength = 0
        Me.aff_montage_OK.Name = "aff_montage_OK"
        Me.aff_montage_OK.ReadOnly = True
        Me.aff_montage_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_montage_OK.Size = New System.Drawing.Size(100, 23)
        Me.aff_montage_OK.TabIndex = 235
        Me.aff_montage_OK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'affichage_texte_1290
        '
        Me.affichage_texte_1290.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1290.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_1290.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1290.Location = New System.Drawing.Point(80, 60)
        Me.affichage_texte_1290.Name = "affichage_texte_1290"
        Me.affichage_texte_1290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1290.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_1290.TabIndex = 236
        Me.affichage_texte_1290.Text = "1290 montage possible avec angles équidistants"
        Me.affichage_texte_1290.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff_NbSatellites
        '
        Me.aff_NbSatellites.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellites.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellites.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellites.ForeColor = System.Drawing.Color.Blue
        Me.aff_NbSatellites.Location = New System.Drawing.Point(440, 30)
        Me.aff_NbSatellites.Name = "aff_NbSatellites"
        Me.aff_NbSatellites.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellites.Size = New System.Drawing.Size(100, 25)
        Me.aff_NbSatellites.TabIndex = 230
        Me.aff_NbSatellites.Text = "3"
        '
        'affichage_texte_1219
        '
        Me.affichage_texte_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1219.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1219.Location = New System.Drawing.Point(80, 30)
        Me.affichage_texte_1219.Name = "affichage_texte_1219"
        Me.affichage_texte_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1219.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_1219.TabIndex = 229
        Me.affichage_texte_1219.Text = "1219 nombre de satellites"
        Me.affichage_texte_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_L
        '
        Me.aff_L.AcceptsReturn = True
        Me.aff_L.BackColor = System.Drawing.Color.White
        Me.aff_L.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_L.ForeColor = System.Drawing.Color.Black
        Me.aff_L.Location = New System.Drawing.Point(450, 300)
        Me.aff_L.MaxLength = 0
        Me.aff_L.Name = "aff_L"
        Me.aff_L.ReadOnly = True
        Me.aff_L.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_L.Size = New System.Drawing.Size(100, 23)
        Me.aff_L.TabIndex = 264
        '
        'affichage_texte1_4450
        '
        Me.affichage_texte1_4450.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_4450.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_4450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_4450.Location = New System.Drawing.Point(380, 300)
        Me.affichage_texte1_4450.Name = "affichage_texte1_4450"
        Me.affichage_texte1_4450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_4450.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_4450.TabIndex = 263
        Me.affichage_texte1_4450.Text = "l"
        Me.affichage_texte1_4450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_4450
        '
        Me.affichage_texte_4450.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_4450.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_4450.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_4450.Location = New System.Drawing.Point(20, 300)
        Me.affichage_texte_4450.Name = "affichage_texte_4450"
        Me.affichage_texte_4450.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4450.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_4450.TabIndex = 262
        Me.affichage_texte_4450.Text = "4450 Longueur génératrice primitive"
        Me.affichage_texte_4450.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'image_icone
        '
        Me.image_icone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.image_icone.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone.Location = New System.Drawing.Point(10, 10)
        Me.image_icone.Name = "image_icone"
        Me.image_icone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone.Size = New System.Drawing.Size(60, 60)
        Me.image_icone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone.TabIndex = 206
        Me.image_icone.TabStop = False
        '
        'aff_epsilon
        '
        Me.aff_epsilon.BackColor = System.Drawing.Color.White
        Me.aff_epsilon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_epsilon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_epsilon.ForeColor = System.Drawing.Color.Blue
        Me.aff_epsilon.Location = New System.Drawing.Point(450, 260)
        Me.aff_epsilon.Name = "aff_epsilon"
        Me.aff_epsilon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_epsilon.Size = New System.Drawing.Size(100, 25)
        Me.aff_epsilon.TabIndex = 182
        Me.aff_epsilon.Text = "90"
        '
        'aff_Sigma
        '
        Me.aff_Sigma.AcceptsReturn = True
        Me.aff_Sigma.BackColor = System.Drawing.Color.White
        Me.aff_Sigma.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Sigma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Sigma.ForeColor = System.Drawing.Color.Black
        Me.aff_Sigma.Location = New System.Drawing.Point(450, 230)
        Me.aff_Sigma.MaxLength = 0
        Me.aff_Sigma.Name = "aff_Sigma"
        Me.aff_Sigma.ReadOnly = True
        Me.aff_Sigma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Sigma.Size = New System.Drawing.Size(100, 23)
        Me.aff_Sigma.TabIndex = 2
        Me.aff_Sigma.Visible = False
        '
        'aff_a
        '
        Me.aff_a.AcceptsReturn = True
        Me.aff_a.BackColor = System.Drawing.Color.White
        Me.aff_a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a.ForeColor = System.Drawing.Color.Black
        Me.aff_a.Location = New System.Drawing.Point(450, 80)
        Me.aff_a.MaxLength = 0
        Me.aff_a.Name = "aff_a"
        Me.aff_a.ReadOnly = True
        Me.aff_a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a.Size = New System.Drawing.Size(100, 23)
        Me.aff_a.TabIndex = 0
        '
        'aff_aw
        '
        Me.aff_aw.AcceptsReturn = True
        Me.aff_aw.BackColor = System.Drawing.Color.White
        Me.aff_aw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_aw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_aw.ForeColor = System.Drawing.Color.Blue
        Me.aff_aw.Location = New System.Drawing.Point(450, 160)
        Me.aff_aw.MaxLength = 0
        Me.aff_aw.Name = "aff_aw"
        Me.aff_aw.ReadOnly = True
        Me.aff_aw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_aw.Size = New System.Drawing.Size(100, 23)
        Me.aff_aw.TabIndex = 1
        Me.aff_aw.Text = "35.3"
        '
        'affichage_texte_3123
        '
        Me.affichage_texte_3123.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3123.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3123.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3123.Location = New System.Drawing.Point(20, 230)
        Me.affichage_texte_3123.Name = "affichage_texte_3123"
        Me.affichage_texte_3123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3123.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3123.TabIndex = 181
        Me.affichage_texte_3123.Text = "3123 Angle entre les 2 axes"
        Me.affichage_texte_3123.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.affichage_texte_3123.Visible = False
        '
        'affichage_texte1_3124
        '
        Me.affichage_texte1_3124.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3124.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3124.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3124.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3124.Location = New System.Drawing.Point(380, 230)
        Me.affichage_texte1_3124.Name = "affichage_texte1_3124"
        Me.affichage_texte1_3124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3124.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3124.TabIndex = 180
        Me.affichage_texte1_3124.Text = "S"
        Me.affichage_texte1_3124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte1_3124.Visible = False
        '
        'affichage_texte1_3052
        '
        Me.affichage_texte1_3052.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3052.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3052.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3052.Location = New System.Drawing.Point(380, 160)
        Me.affichage_texte1_3052.Name = "affichage_texte1_3052"
        Me.affichage_texte1_3052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3052.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3052.TabIndex = 168
        Me.affichage_texte1_3052.Text = "aw"
        Me.affichage_texte1_3052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3050
        '
        Me.affichage_texte1_3050.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3050.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3050.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3050.Location = New System.Drawing.Point(380, 80)
        Me.affichage_texte1_3050.Name = "affichage_texte1_3050"
        Me.affichage_texte1_3050.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3050.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3050.TabIndex = 167
        Me.affichage_texte1_3050.Text = "a"
        Me.affichage_texte1_3050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3052
        '
        Me.affichage_texte_3052.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3052.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3052.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3052.Location = New System.Drawing.Point(20, 160)
        Me.affichage_texte_3052.Name = "affichage_texte_3052"
        Me.affichage_texte_3052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3052.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3052.TabIndex = 160
        Me.affichage_texte_3052.Text = "3052 Entraxe carter ou porte satellite"
        Me.affichage_texte_3052.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3050
        '
        Me.affichage_texte_3050.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3050.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3050.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3050.Location = New System.Drawing.Point(20, 80)
        Me.affichage_texte_3050.Name = "affichage_texte_3050"
        Me.affichage_texte_3050.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3050.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3050.TabIndex = 159
        Me.affichage_texte_3050.Text = "3050 Entraxe minimum possible"
        Me.affichage_texte_3050.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.affichage_texte_3308)
        Me.Panel1.Controls.Add(Me.image_entraxe)
        Me.Panel1.Controls.Add(Me.image_icone4)
        Me.Panel1.Controls.Add(Me.aff_matiere0)
        Me.Panel1.Controls.Add(Me.aff_reversible)
        Me.Panel1.Controls.Add(Me.image_icone3)
        Me.Panel1.Controls.Add(Me.affichage_texte_3130)
        Me.Panel1.Controls.Add(Me.aff_a_couronne)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3129)
        Me.Panel1.Controls.Add(Me.affichage_texte3_3050)
        Me.Panel1.Controls.Add(Me.aff_Z2_Z1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3128)
        Me.Panel1.Controls.Add(Me.affichage_texte_3051)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3126)
        Me.Panel1.Controls.Add(Me.affichage_texte_3050)
        Me.Panel1.Controls.Add(Me.aff_rendement2)
        Me.Panel1.Controls.Add(Me.aff_L)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3062)
        Me.Panel1.Controls.Add(Me.affichage_texte_3052)
        Me.Panel1.Controls.Add(Me.aff_rendement1)
        Me.Panel1.Controls.Add(Me.affichage_texte1_4450)
        Me.Panel1.Controls.Add(Me.aff_phi_dyn)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3050)
        Me.Panel1.Controls.Add(Me.affichage_texte_3129)
        Me.Panel1.Controls.Add(Me.affichage_texte_4450)
        Me.Panel1.Controls.Add(Me.affichage_texte_3062)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3052)
        Me.Panel1.Controls.Add(Me.affichage_texte_3128)
        Me.Panel1.Controls.Add(Me.affichage_texte_3126)
        Me.Panel1.Controls.Add(Me.affichage_texte1_3124)
        Me.Panel1.Controls.Add(Me.aff_epsilon)
        Me.Panel1.Controls.Add(Me.affichage_texte_3123)
        Me.Panel1.Controls.Add(Me.aff_Sigma)
        Me.Panel1.Controls.Add(Me.aff_aw)
        Me.Panel1.Controls.Add(Me.aff_a)
        Me.Panel1.Controls.Add(Me.image_icone)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1434, 650)
        Me.Panel1.TabIndex = 59
        '
        'affichage_texte_3308
        '
        Me.affichage_texte_3308.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3308.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3308.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3308.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3308.Location = New System.Drawing.Point(875, 10)
        Me.affichage_texte_3308.Name = "affichage_texte_3308"
        Me.affichage_texte_3308.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3308.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3308.TabIndex = 184
        Me.affichage_texte_3308.Text = "3308 Matière:"
        Me.affichage_texte_3308.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'image_entraxe
        '
        Me.image_entraxe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.image_entraxe.BackColor = System.Drawing.Color.White
        Me.image_entraxe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.image_entraxe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.image_entraxe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.image_entraxe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.image_entraxe.Location = New System.Drawing.Point(885, 353)
        Me.image_entraxe.Name = "image_entraxe"
        Me.image_entraxe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_entraxe.Size = New System.Drawing.Size(520, 260)
        Me.image_entraxe.TabIndex = 253
        Me.image_entraxe.TabStop = True
        '
        'aff_matiere0
        '
        Me.aff_matiere0.AcceptsReturn = True
        Me.aff_matiere0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_matiere0.BackColor = System.Drawing.Color.White
        Me.aff_matiere0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_matiere0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_matiere0.ForeColor = System.Drawing.Color.Blue
        Me.aff_matiere0.HideSelection = False
        Me.aff_matiere0.Location = New System.Drawing.Point(1235, 10)
        Me.aff_matiere0.MaxLength = 0
        Me.aff_matiere0.Name = "aff_matiere0"
        Me.aff_matiere0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_matiere0.Size = New System.Drawing.Size(170, 22)
        Me.aff_matiere0.TabIndex = 183
        '
        'aff_reversible
        '
        Me.aff_reversible.AcceptsReturn = True
        Me.aff_reversible.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_reversible.BackColor = System.Drawing.Color.White
        Me.aff_reversible.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_reversible.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_reversible.ForeColor = System.Drawing.Color.Black
        Me.aff_reversible.Location = New System.Drawing.Point(1305, 240)
        Me.aff_reversible.MaxLength = 0
        Me.aff_reversible.Name = "aff_reversible"
        Me.aff_reversible.ReadOnly = True
        Me.aff_reversible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_reversible.Size = New System.Drawing.Size(100, 23)
        Me.aff_reversible.TabIndex = 252
        Me.aff_reversible.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'affichage_texte_3130
        '
        Me.affichage_texte_3130.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3130.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3130.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3130.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3130.Location = New System.Drawing.Point(875, 240)
        Me.affichage_texte_3130.Name = "affichage_texte_3130"
        Me.affichage_texte_3130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3130.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3130.TabIndex = 251
        Me.affichage_texte_3130.Text = "3130 réversibilité des engrenages"
        Me.affichage_texte_3130.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_3129
        '
        Me.affichage_texte1_3129.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte1_3129.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3129.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3129.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3129.Location = New System.Drawing.Point(1235, 210)
        Me.affichage_texte1_3129.Name = "affichage_texte1_3129"
        Me.affichage_texte1_3129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3129.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3129.TabIndex = 247
        Me.affichage_texte1_3129.Text = "h2"
        Me.affichage_texte1_3129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_Z2_Z1
        '
        Me.aff_Z2_Z1.AcceptsReturn = True
        Me.aff_Z2_Z1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_Z2_Z1.BackColor = System.Drawing.Color.White
        Me.aff_Z2_Z1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_Z1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_Z1.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_Z1.Location = New System.Drawing.Point(1305, 80)
        Me.aff_Z2_Z1.MaxLength = 0
        Me.aff_Z2_Z1.Name = "aff_Z2_Z1"
        Me.aff_Z2_Z1.ReadOnly = True
        Me.aff_Z2_Z1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_Z1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_Z1.TabIndex = 205
        '
        'affichage_texte1_3128
        '
        Me.affichage_texte1_3128.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte1_3128.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3128.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3128.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3128.Location = New System.Drawing.Point(1235, 180)
        Me.affichage_texte1_3128.Name = "affichage_texte1_3128"
        Me.affichage_texte1_3128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3128.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3128.TabIndex = 246
        Me.affichage_texte1_3128.Text = "h1"
        Me.affichage_texte1_3128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3126
        '
        Me.affichage_texte1_3126.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte1_3126.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3126.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3126.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte1_3126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3126.Location = New System.Drawing.Point(1235, 150)
        Me.affichage_texte1_3126.Name = "affichage_texte1_3126"
        Me.affichage_texte1_3126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3126.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3126.TabIndex = 245
        Me.affichage_texte1_3126.Text = "j"
        Me.affichage_texte1_3126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_rendement2
        '
        Me.aff_rendement2.AcceptsReturn = True
        Me.aff_rendement2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_rendement2.BackColor = System.Drawing.Color.White
        Me.aff_rendement2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement2.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement2.Location = New System.Drawing.Point(1305, 210)
        Me.aff_rendement2.MaxLength = 0
        Me.aff_rendement2.Name = "aff_rendement2"
        Me.aff_rendement2.ReadOnly = True
        Me.aff_rendement2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement2.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement2.TabIndex = 244
        '
        'affichage_texte1_3062
        '
        Me.affichage_texte1_3062.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte1_3062.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3062.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3062.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3062.Location = New System.Drawing.Point(1235, 80)
        Me.affichage_texte1_3062.Name = "affichage_texte1_3062"
        Me.affichage_texte1_3062.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3062.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3062.TabIndex = 173
        Me.affichage_texte1_3062.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_rendement1
        '
        Me.aff_rendement1.AcceptsReturn = True
        Me.aff_rendement1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_rendement1.BackColor = System.Drawing.Color.White
        Me.aff_rendement1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement1.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement1.Location = New System.Drawing.Point(1305, 180)
        Me.aff_rendement1.MaxLength = 0
        Me.aff_rendement1.Name = "aff_rendement1"
        Me.aff_rendement1.ReadOnly = True
        Me.aff_rendement1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement1.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement1.TabIndex = 243
        '
        'aff_phi_dyn
        '
        Me.aff_phi_dyn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_phi_dyn.BackColor = System.Drawing.Color.White
        Me.aff_phi_dyn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_phi_dyn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_phi_dyn.ForeColor = System.Drawing.Color.Blue
        Me.aff_phi_dyn.Location = New System.Drawing.Point(1305, 150)
        Me.aff_phi_dyn.Name = "aff_phi_dyn"
        Me.aff_phi_dyn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_phi_dyn.Size = New System.Drawing.Size(100, 25)
        Me.aff_phi_dyn.TabIndex = 1
        Me.aff_phi_dyn.Text = "0.15"
        '
        'affichage_texte_3129
        '
        Me.affichage_texte_3129.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3129.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3129.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3129.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3129.Location = New System.Drawing.Point(875, 210)
        Me.affichage_texte_3129.Name = "affichage_texte_3129"
        Me.affichage_texte_3129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3129.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3129.TabIndex = 242
        Me.affichage_texte_3129.Text = "3129 Rendement dentures si roue moteur"
        Me.affichage_texte_3129.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3062
        '
        Me.affichage_texte_3062.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3062.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3062.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3062.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3062.Location = New System.Drawing.Point(875, 80)
        Me.affichage_texte_3062.Name = "affichage_texte_3062"
        Me.affichage_texte_3062.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3062.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3062.TabIndex = 165
        Me.affichage_texte_3062.Text = "3062 Rapport de vitesse"
        Me.affichage_texte_3062.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3128
        '
        Me.affichage_texte_3128.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3128.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3128.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3128.Location = New System.Drawing.Point(875, 180)
        Me.affichage_texte_3128.Name = "affichage_texte_3128"
        Me.affichage_texte_3128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3128.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3128.TabIndex = 241
        Me.affichage_texte_3128.Text = "3128 Rendement dentures si pignon moteur"
        Me.affichage_texte_3128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3126
        '
        Me.affichage_texte_3126.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_3126.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3126.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3126.Location = New System.Drawing.Point(875, 150)
        Me.affichage_texte_3126.Name = "affichage_texte_3126"
        Me.affichage_texte_3126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3126.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3126.TabIndex = 240
        Me.affichage_texte_3126.Text = "3126 Coefficient de frottement dyn"
        Me.affichage_texte_3126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'choix_entraxe
        '
        Me.choix_entraxe.BackColor = System.Drawing.Color.Gainsboro
        Me.choix_entraxe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.choix_entraxe.Controls.Add(Me.Command9)
        Me.choix_entraxe.Controls.Add(Me.aff2_aw)
        Me.choix_entraxe.Controls.Add(Me.Command8)
        Me.choix_entraxe.Controls.Add(Me.aff_jeu_entraxe)
        Me.choix_entraxe.Controls.Add(Me.Option1)
        Me.choix_entraxe.Controls.Add(Me.Option3)
        Me.choix_entraxe.Controls.Add(Me.Option2)
        Me.choix_entraxe.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.choix_entraxe.Location = New System.Drawing.Point(10, 700)
        Me.choix_entraxe.Name = "choix_entraxe"
        Me.choix_entraxe.Size = New System.Drawing.Size(550, 170)
        Me.choix_entraxe.TabIndex = 60
        Me.choix_entraxe.Visible = False
        '
        'frm0_carter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1455, 750)
        Me.Controls.Add(Me.choix_entraxe)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm0_carter"
        CType(Me.image_icone4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_icone3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.image_icone2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image_icone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.choix_entraxe.ResumeLayout(False)
        Me.choix_entraxe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents aff_aw As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3123 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3124 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3052 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3050 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3052 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3050 As System.Windows.Forms.Label
    Public WithEvents aff_Sigma As System.Windows.Forms.TextBox
    Public WithEvents aff_a As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents aff_epsilon As System.Windows.Forms.ComboBox
    Friend WithEvents choix_entraxe As System.Windows.Forms.Panel
    Public WithEvents image_icone As System.Windows.Forms.PictureBox
    Public WithEvents aff_L As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_4450 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4450 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents aff_NbSatellites As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte_1219 As System.Windows.Forms.Label
    Public WithEvents image_icone2 As System.Windows.Forms.PictureBox
    Public WithEvents aff_montage_OK As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_1290 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Rbt_1_pignon As System.Windows.Forms.RadioButton
    Friend WithEvents Rbt_1_porte_sat As System.Windows.Forms.RadioButton
    Friend WithEvents Rbt_1_couronne As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rbt_2_pignon As System.Windows.Forms.RadioButton
    Friend WithEvents Rbt_2_porte_sat As System.Windows.Forms.RadioButton
    Friend WithEvents Rbt_2_couronne As System.Windows.Forms.RadioButton
    Public WithEvents image_icone4 As System.Windows.Forms.PictureBox
    Public WithEvents image_icone3 As System.Windows.Forms.PictureBox
    Public WithEvents aff_a_couronne As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_3050 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3051 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3308 As System.Windows.Forms.Label
    Public WithEvents image_entraxe As System.Windows.Forms.Panel
    Public WithEvents aff_matiere0 As System.Windows.Forms.TextBox
    Public WithEvents aff_reversible As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3130 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3129 As System.Windows.Forms.Label
    Public WithEvents aff_Z2_Z1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_3128 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3126 As System.Windows.Forms.Label
    Public WithEvents aff_rendement2 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_3062 As System.Windows.Forms.Label
    Public WithEvents aff_rendement1 As System.Windows.Forms.TextBox
    Public WithEvents aff_phi_dyn As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte_3129 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3062 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3128 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3126 As System.Windows.Forms.Label
#End Region 
End Class
