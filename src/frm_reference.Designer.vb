<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_reference
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form reemplaza a Dispose para limpiar la lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer
    Public WithEvents company_Name As System.Windows.Forms.TextBox
    Public WithEvents company_Logo As System.Windows.Forms.PictureBox
	Public WithEvents aff_remarque As System.Windows.Forms.TextBox
	Public WithEvents aff_custom21 As System.Windows.Forms.TextBox
	Public WithEvents aff_custom22 As System.Windows.Forms.TextBox
	Public WithEvents aff_custom11 As System.Windows.Forms.TextBox
	Public WithEvents aff_custom12 As System.Windows.Forms.TextBox
	Public WithEvents Check10 As System.Windows.Forms.CheckBox
	Public WithEvents Check9 As System.Windows.Forms.CheckBox
	Public WithEvents Check8 As System.Windows.Forms.CheckBox
	Public WithEvents Check7 As System.Windows.Forms.CheckBox
	Public WithEvents Check6 As System.Windows.Forms.CheckBox
	Public WithEvents Check5 As System.Windows.Forms.CheckBox
	Public WithEvents Check4 As System.Windows.Forms.CheckBox
	Public WithEvents Check3 As System.Windows.Forms.CheckBox
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents aff_ref_calcul As System.Windows.Forms.TextBox
	Public WithEvents aff_auteur As System.Windows.Forms.TextBox
	Public WithEvents aff_projet As System.Windows.Forms.TextBox
	Public WithEvents aff_indice As System.Windows.Forms.TextBox
	Public WithEvents aff_client As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_0 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3314 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3312 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3300 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3302 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3304 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3306 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3310 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3316 As System.Windows.Forms.Label
	'REMARQUE: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.company_Logo = New System.Windows.Forms.PictureBox()
        Me.company_Name = New System.Windows.Forms.TextBox()
        Me.DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.aff_fichier = New System.Windows.Forms.TextBox()
        Me.aff_remarque = New System.Windows.Forms.TextBox()
        Me.aff_custom21 = New System.Windows.Forms.TextBox()
        Me.aff_custom22 = New System.Windows.Forms.TextBox()
        Me.aff_custom11 = New System.Windows.Forms.TextBox()
        Me.aff_custom12 = New System.Windows.Forms.TextBox()
        Me.Check10 = New System.Windows.Forms.CheckBox()
        Me.Check9 = New System.Windows.Forms.CheckBox()
        Me.Check8 = New System.Windows.Forms.CheckBox()
        Me.Check7 = New System.Windows.Forms.CheckBox()
        Me.Check6 = New System.Windows.Forms.CheckBox()
        Me.Check5 = New System.Windows.Forms.CheckBox()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.aff_ref_calcul = New System.Windows.Forms.TextBox()
        Me.aff_auteur = New System.Windows.Forms.TextBox()
        Me.aff_projet = New System.Windows.Forms.TextBox()
        Me.aff_indice = New System.Windows.Forms.TextBox()
        Me.aff_client = New System.Windows.Forms.TextBox()
        Me.affichage_texte_0 = New System.Windows.Forms.Label()
        Me.affichage_texte_3314 = New System.Windows.Forms.Label()
        Me.affichage_texte_3312 = New System.Windows.Forms.Label()
        Me.affichage_texte_3300 = New System.Windows.Forms.Label()
        Me.affichage_texte_3302 = New System.Windows.Forms.Label()
        Me.affichage_texte_3304 = New System.Windows.Forms.Label()
        Me.affichage_texte_3306 = New System.Windows.Forms.Label()
        Me.affichage_texte_3310 = New System.Windows.Forms.Label()
        Me.affichage_texte_3316 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.affichage_texte_6282 = New System.Windows.Forms.Label()
        Me.affichage_texte_6284 = New System.Windows.Forms.Label()
        CType(Me.company_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'company_Logo
        '
        Me.company_Logo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.company_Logo.BackColor = System.Drawing.Color.Transparent
        Me.company_Logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.company_Logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.company_Logo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.company_Logo.Location = New System.Drawing.Point(440, 540)
        Me.company_Logo.Name = "company_Logo"
        Me.company_Logo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.company_Logo.Size = New System.Drawing.Size(200, 60)
        Me.company_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.company_Logo.TabIndex = 43
        Me.company_Logo.TabStop = False
        '
        'company_Name
        '
        Me.company_Name.AcceptsReturn = True
        Me.company_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.company_Name.BackColor = System.Drawing.SystemColors.Window
        Me.company_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.company_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.company_Name.Location = New System.Drawing.Point(310, 610)
        Me.company_Name.MaxLength = 0
        Me.company_Name.Name = "company_Name"
        Me.company_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.company_Name.Size = New System.Drawing.Size(428, 22)
        Me.company_Name.TabIndex = 44
        Me.company_Name.Text = "Nom et adresse de l'entreprise"
        Me.company_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker
        '
        Me.DateTimePicker.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker.Location = New System.Drawing.Point(440, 250)
        Me.DateTimePicker.Name = "DateTimePicker"
        Me.DateTimePicker.Size = New System.Drawing.Size(700, 22)
        Me.DateTimePicker.TabIndex = 42
        Me.DateTimePicker.Value = New Date(2017, 8, 23, 0, 0, 0, 0)
        '
        'aff_fichier
        '
        Me.aff_fichier.AcceptsReturn = True
        Me.aff_fichier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_fichier.BackColor = System.Drawing.Color.White
        Me.aff_fichier.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_fichier.ForeColor = System.Drawing.Color.Black
        Me.aff_fichier.HideSelection = False
        Me.aff_fichier.Location = New System.Drawing.Point(440, 280)
        Me.aff_fichier.MaxLength = 0
        Me.aff_fichier.Name = "aff_fichier"
        Me.aff_fichier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_fichier.Size = New System.Drawing.Size(700, 22)
        Me.aff_fichier.TabIndex = 8
        '
        'aff_remarque
        '
        Me.aff_remarque.AcceptsReturn = True
        Me.aff_remarque.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_remarque.BackColor = System.Drawing.Color.White
        Me.aff_remarque.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_remarque.ForeColor = System.Drawing.Color.Black
        Me.aff_remarque.Location = New System.Drawing.Point(440, 310)
        Me.aff_remarque.MaxLength = 0
        Me.aff_remarque.Name = "aff_remarque"
        Me.aff_remarque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_remarque.Size = New System.Drawing.Size(700, 22)
        Me.aff_remarque.TabIndex = 9
        '
        'aff_custom21
        '
        Me.aff_custom21.AcceptsReturn = True
        Me.aff_custom21.BackColor = System.Drawing.Color.White
        Me.aff_custom21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_custom21.ForeColor = System.Drawing.Color.Black
        Me.aff_custom21.HideSelection = False
        Me.aff_custom21.Location = New System.Drawing.Point(100, 370)
        Me.aff_custom21.MaxLength = 0
        Me.aff_custom21.Name = "aff_custom21"
        Me.aff_custom21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_custom21.Size = New System.Drawing.Size(300, 22)
        Me.aff_custom21.TabIndex = 13
        Me.aff_custom21.Text = "note 2"
        Me.aff_custom21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_custom22
        '
        Me.aff_custom22.AcceptsReturn = True
        Me.aff_custom22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_custom22.BackColor = System.Drawing.Color.White
        Me.aff_custom22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_custom22.ForeColor = System.Drawing.Color.Black
        Me.aff_custom22.HideSelection = False
        Me.aff_custom22.Location = New System.Drawing.Point(440, 370)
        Me.aff_custom22.MaxLength = 0
        Me.aff_custom22.Name = "aff_custom22"
        Me.aff_custom22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_custom22.Size = New System.Drawing.Size(700, 22)
        Me.aff_custom22.TabIndex = 11
        '
        'aff_custom11
        '
        Me.aff_custom11.AcceptsReturn = True
        Me.aff_custom11.BackColor = System.Drawing.Color.White
        Me.aff_custom11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_custom11.ForeColor = System.Drawing.Color.Black
        Me.aff_custom11.HideSelection = False
        Me.aff_custom11.Location = New System.Drawing.Point(100, 340)
        Me.aff_custom11.MaxLength = 0
        Me.aff_custom11.Name = "aff_custom11"
        Me.aff_custom11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_custom11.Size = New System.Drawing.Size(300, 22)
        Me.aff_custom11.TabIndex = 12
        Me.aff_custom11.Text = "note 1"
        Me.aff_custom11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_custom12
        '
        Me.aff_custom12.AcceptsReturn = True
        Me.aff_custom12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_custom12.BackColor = System.Drawing.Color.White
        Me.aff_custom12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_custom12.ForeColor = System.Drawing.Color.Black
        Me.aff_custom12.HideSelection = False
        Me.aff_custom12.Location = New System.Drawing.Point(440, 340)
        Me.aff_custom12.MaxLength = 0
        Me.aff_custom12.Name = "aff_custom12"
        Me.aff_custom12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_custom12.Size = New System.Drawing.Size(700, 22)
        Me.aff_custom12.TabIndex = 10
        '
        'Check10
        '
        Me.Check10.BackColor = System.Drawing.Color.Transparent
        Me.Check10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check10.Location = New System.Drawing.Point(410, 370)
        Me.Check10.Name = "Check10"
        Me.Check10.Padding = New System.Windows.Forms.Padding(2)
        Me.Check10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check10.Size = New System.Drawing.Size(20, 20)
        Me.Check10.TabIndex = 41
        Me.Check10.UseVisualStyleBackColor = False
        '
        'Check9
        '
        Me.Check9.BackColor = System.Drawing.Color.Transparent
        Me.Check9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check9.Location = New System.Drawing.Point(410, 340)
        Me.Check9.Name = "Check9"
        Me.Check9.Padding = New System.Windows.Forms.Padding(2)
        Me.Check9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check9.Size = New System.Drawing.Size(20, 20)
        Me.Check9.TabIndex = 40
        Me.Check9.UseVisualStyleBackColor = False
        '
        'Check8
        '
        Me.Check8.BackColor = System.Drawing.Color.Transparent
        Me.Check8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check8.Location = New System.Drawing.Point(410, 310)
        Me.Check8.Name = "Check8"
        Me.Check8.Padding = New System.Windows.Forms.Padding(2)
        Me.Check8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check8.Size = New System.Drawing.Size(20, 20)
        Me.Check8.TabIndex = 38
        Me.Check8.UseVisualStyleBackColor = False
        '
        'Check7
        '
        Me.Check7.BackColor = System.Drawing.Color.Transparent
        Me.Check7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check7.Location = New System.Drawing.Point(410, 280)
        Me.Check7.Name = "Check7"
        Me.Check7.Padding = New System.Windows.Forms.Padding(2)
        Me.Check7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check7.Size = New System.Drawing.Size(20, 20)
        Me.Check7.TabIndex = 37
        Me.Check7.UseVisualStyleBackColor = False
        '
        'Check6
        '
        Me.Check6.BackColor = System.Drawing.Color.Transparent
        Me.Check6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6.Location = New System.Drawing.Point(410, 250)
        Me.Check6.Name = "Check6"
        Me.Check6.Padding = New System.Windows.Forms.Padding(2)
        Me.Check6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check6.Size = New System.Drawing.Size(20, 20)
        Me.Check6.TabIndex = 36
        Me.Check6.UseVisualStyleBackColor = False
        '
        'Check5
        '
        Me.Check5.BackColor = System.Drawing.Color.Transparent
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(410, 220)
        Me.Check5.Name = "Check5"
        Me.Check5.Padding = New System.Windows.Forms.Padding(2)
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(20, 20)
        Me.Check5.TabIndex = 35
        Me.Check5.UseVisualStyleBackColor = False
        '
        'Check4
        '
        Me.Check4.BackColor = System.Drawing.Color.Transparent
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(410, 190)
        Me.Check4.Name = "Check4"
        Me.Check4.Padding = New System.Windows.Forms.Padding(2)
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(20, 20)
        Me.Check4.TabIndex = 32
        Me.Check4.UseVisualStyleBackColor = False
        '
        'Check3
        '
        Me.Check3.BackColor = System.Drawing.Color.Transparent
        Me.Check3.Checked = True
        Me.Check3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(410, 160)
        Me.Check3.Name = "Check3"
        Me.Check3.Padding = New System.Windows.Forms.Padding(2)
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(20, 20)
        Me.Check3.TabIndex = 31
        Me.Check3.UseVisualStyleBackColor = False
        '
        'Check2
        '
        Me.Check2.BackColor = System.Drawing.Color.Transparent
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(410, 130)
        Me.Check2.Name = "Check2"
        Me.Check2.Padding = New System.Windows.Forms.Padding(2)
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(20, 20)
        Me.Check2.TabIndex = 30
        Me.Check2.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.Color.Transparent
        Me.Check1.Checked = True
        Me.Check1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(410, 100)
        Me.Check1.Name = "Check1"
        Me.Check1.Padding = New System.Windows.Forms.Padding(2)
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(20, 20)
        Me.Check1.TabIndex = 29
        Me.Check1.UseVisualStyleBackColor = False
        '
        'aff_ref_calcul
        '
        Me.aff_ref_calcul.AcceptsReturn = True
        Me.aff_ref_calcul.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_ref_calcul.BackColor = System.Drawing.Color.White
        Me.aff_ref_calcul.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ref_calcul.ForeColor = System.Drawing.Color.Black
        Me.aff_ref_calcul.Location = New System.Drawing.Point(440, 100)
        Me.aff_ref_calcul.MaxLength = 0
        Me.aff_ref_calcul.Name = "aff_ref_calcul"
        Me.aff_ref_calcul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ref_calcul.Size = New System.Drawing.Size(700, 22)
        Me.aff_ref_calcul.TabIndex = 1
        '
        'aff_auteur
        '
        Me.aff_auteur.AcceptsReturn = True
        Me.aff_auteur.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_auteur.BackColor = System.Drawing.Color.White
        Me.aff_auteur.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_auteur.ForeColor = System.Drawing.Color.Black
        Me.aff_auteur.Location = New System.Drawing.Point(440, 220)
        Me.aff_auteur.MaxLength = 0
        Me.aff_auteur.Name = "aff_auteur"
        Me.aff_auteur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_auteur.Size = New System.Drawing.Size(700, 22)
        Me.aff_auteur.TabIndex = 7
        '
        'aff_projet
        '
        Me.aff_projet.AcceptsReturn = True
        Me.aff_projet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_projet.BackColor = System.Drawing.Color.White
        Me.aff_projet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_projet.ForeColor = System.Drawing.Color.Black
        Me.aff_projet.Location = New System.Drawing.Point(440, 130)
        Me.aff_projet.MaxLength = 0
        Me.aff_projet.Name = "aff_projet"
        Me.aff_projet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_projet.Size = New System.Drawing.Size(700, 22)
        Me.aff_projet.TabIndex = 2
        '
        'aff_indice
        '
        Me.aff_indice.AcceptsReturn = True
        Me.aff_indice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_indice.BackColor = System.Drawing.Color.White
        Me.aff_indice.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_indice.ForeColor = System.Drawing.Color.Black
        Me.aff_indice.Location = New System.Drawing.Point(440, 160)
        Me.aff_indice.MaxLength = 0
        Me.aff_indice.Name = "aff_indice"
        Me.aff_indice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_indice.Size = New System.Drawing.Size(700, 22)
        Me.aff_indice.TabIndex = 3
        Me.aff_indice.Text = "0"
        '
        'aff_client
        '
        Me.aff_client.AcceptsReturn = True
        Me.aff_client.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aff_client.BackColor = System.Drawing.Color.White
        Me.aff_client.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_client.ForeColor = System.Drawing.Color.Black
        Me.aff_client.Location = New System.Drawing.Point(440, 190)
        Me.aff_client.MaxLength = 0
        Me.aff_client.Name = "aff_client"
        Me.aff_client.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_client.Size = New System.Drawing.Size(700, 22)
        Me.aff_client.TabIndex = 4
        '
        'affichage_texte_0
        '
        Me.affichage_texte_0.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_0.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_0.Location = New System.Drawing.Point(10, 410)
        Me.affichage_texte_0.Name = "affichage_texte_0"
        Me.affichage_texte_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_0.Size = New System.Drawing.Size(420, 20)
        Me.affichage_texte_0.TabIndex = 39
        Me.affichage_texte_0.Text = "Les rubriques cochées seront affichées sur le rapport"
        Me.affichage_texte_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_3314
        '
        Me.affichage_texte_3314.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3314.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3314.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3314.Location = New System.Drawing.Point(100, 280)
        Me.affichage_texte_3314.Name = "affichage_texte_3314"
        Me.affichage_texte_3314.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3314.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3314.TabIndex = 23
        Me.affichage_texte_3314.Text = "3314 Nom fichier sauvegarde"
        Me.affichage_texte_3314.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3312
        '
        Me.affichage_texte_3312.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3312.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3312.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3312.Location = New System.Drawing.Point(100, 250)
        Me.affichage_texte_3312.Name = "affichage_texte_3312"
        Me.affichage_texte_3312.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3312.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3312.TabIndex = 22
        Me.affichage_texte_3312.Text = "3312 Date étude"
        Me.affichage_texte_3312.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3300
        '
        Me.affichage_texte_3300.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3300.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3300.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3300.Location = New System.Drawing.Point(100, 100)
        Me.affichage_texte_3300.Name = "affichage_texte_3300"
        Me.affichage_texte_3300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3300.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3300.TabIndex = 21
        Me.affichage_texte_3300.Text = "3300 Titre de l'étude"
        Me.affichage_texte_3300.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3302
        '
        Me.affichage_texte_3302.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3302.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3302.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3302.Location = New System.Drawing.Point(100, 130)
        Me.affichage_texte_3302.Name = "affichage_texte_3302"
        Me.affichage_texte_3302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3302.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3302.TabIndex = 20
        Me.affichage_texte_3302.Text = "3302 No d'étude"
        Me.affichage_texte_3302.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3304
        '
        Me.affichage_texte_3304.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3304.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3304.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3304.Location = New System.Drawing.Point(100, 160)
        Me.affichage_texte_3304.Name = "affichage_texte_3304"
        Me.affichage_texte_3304.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3304.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3304.TabIndex = 19
        Me.affichage_texte_3304.Text = "3304 No indice"
        Me.affichage_texte_3304.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3306
        '
        Me.affichage_texte_3306.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3306.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3306.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3306.Location = New System.Drawing.Point(100, 190)
        Me.affichage_texte_3306.Name = "affichage_texte_3306"
        Me.affichage_texte_3306.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3306.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3306.TabIndex = 16
        Me.affichage_texte_3306.Text = "3306 Référence client"
        Me.affichage_texte_3306.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3310
        '
        Me.affichage_texte_3310.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3310.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3310.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3310.Location = New System.Drawing.Point(100, 220)
        Me.affichage_texte_3310.Name = "affichage_texte_3310"
        Me.affichage_texte_3310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3310.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3310.TabIndex = 15
        Me.affichage_texte_3310.Text = "3310 Auteur étude"
        Me.affichage_texte_3310.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte_3316
        '
        Me.affichage_texte_3316.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3316.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3316.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_3316.Location = New System.Drawing.Point(100, 310)
        Me.affichage_texte_3316.Name = "affichage_texte_3316"
        Me.affichage_texte_3316.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3316.Size = New System.Drawing.Size(300, 20)
        Me.affichage_texte_3316.TabIndex = 14
        Me.affichage_texte_3316.Text = "3316 Remarques particulières"
        Me.affichage_texte_3316.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.affichage_texte_6282)
        Me.Panel1.Controls.Add(Me.affichage_texte_6284)
        Me.Panel1.Controls.Add(Me.company_Logo)
        Me.Panel1.Controls.Add(Me.aff_ref_calcul)
        Me.Panel1.Controls.Add(Me.DateTimePicker)
        Me.Panel1.Controls.Add(Me.affichage_texte_3316)
        Me.Panel1.Controls.Add(Me.company_Name)
        Me.Panel1.Controls.Add(Me.affichage_texte_3310)
        Me.Panel1.Controls.Add(Me.aff_fichier)
        Me.Panel1.Controls.Add(Me.affichage_texte_3306)
        Me.Panel1.Controls.Add(Me.aff_remarque)
        Me.Panel1.Controls.Add(Me.aff_custom21)
        Me.Panel1.Controls.Add(Me.aff_custom22)
        Me.Panel1.Controls.Add(Me.affichage_texte_3304)
        Me.Panel1.Controls.Add(Me.aff_custom11)
        Me.Panel1.Controls.Add(Me.affichage_texte_3302)
        Me.Panel1.Controls.Add(Me.aff_custom12)
        Me.Panel1.Controls.Add(Me.affichage_texte_3300)
        Me.Panel1.Controls.Add(Me.Check10)
        Me.Panel1.Controls.Add(Me.affichage_texte_3312)
        Me.Panel1.Controls.Add(Me.Check9)
        Me.Panel1.Controls.Add(Me.affichage_texte_3314)
        Me.Panel1.Controls.Add(Me.Check8)
        Me.Panel1.Controls.Add(Me.affichage_texte_0)
        Me.Panel1.Controls.Add(Me.Check7)
        Me.Panel1.Controls.Add(Me.Check6)
        Me.Panel1.Controls.Add(Me.aff_client)
        Me.Panel1.Controls.Add(Me.Check5)
        Me.Panel1.Controls.Add(Me.aff_indice)
        Me.Panel1.Controls.Add(Me.aff_projet)
        Me.Panel1.Controls.Add(Me.aff_auteur)
        Me.Panel1.Controls.Add(Me.Check4)
        Me.Panel1.Controls.Add(Me.Check3)
        Me.Panel1.Controls.Add(Me.Check1)
        Me.Panel1.Controls.Add(Me.Check2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1300, 662)
        Me.Panel1.TabIndex = 1
        '
        'affichage_texte_6282
        '
        Me.affichage_texte_6282.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_6282.AutoSize = True
        Me.affichage_texte_6282.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6282.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_6282.Location = New System.Drawing.Point(760, 610)
        Me.affichage_texte_6282.Name = "affichage_texte_6282"
        Me.affichage_texte_6282.Size = New System.Drawing.Size(234, 17)
        Me.affichage_texte_6282.TabIndex = 86
        Me.affichage_texte_6282.Text = "6282 Vos references de l'entreprise"
        Me.affichage_texte_6282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_6284
        '
        Me.affichage_texte_6284.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_6284.AutoSize = True
        Me.affichage_texte_6284.Location = New System.Drawing.Point(660, 540)
        Me.affichage_texte_6284.Name = "affichage_texte_6284"
        Me.affichage_texte_6284.Size = New System.Drawing.Size(441, 17)
        Me.affichage_texte_6284.TabIndex = 85
        Me.affichage_texte_6284.Text = "6284 votre logo (fichier format .BMP ; dimension conseillée 200 x 60)"
        Me.affichage_texte_6284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_reference
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1300, 662)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_reference"
        CType(Me.company_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents aff_fichier As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_6282 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_6284 As System.Windows.Forms.Label
#End Region
End Class
