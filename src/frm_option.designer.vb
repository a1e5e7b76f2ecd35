<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_option
#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
    End Sub
    'La méthode substitue Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_option))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.company_Logo = New System.Windows.Forms.PictureBox()
        Me.company_Name = New System.Windows.Forms.TextBox()
        Me.OptionAffichageBasic = New System.Windows.Forms.RadioButton()
        Me.OptionAffichageExpert = New System.Windows.Forms.RadioButton()
        Me.OptionLangueAnglais = New System.Windows.Forms.RadioButton()
        Me.OptionLangueFrancais = New System.Windows.Forms.RadioButton()
        Me.OptionCalculMatiereMetal = New System.Windows.Forms.RadioButton()
        Me.OptionCalculMatierePlastique = New System.Windows.Forms.RadioButton()
        Me.OptionCalculDefautRf2 = New System.Windows.Forms.CheckBox()
        Me.OptionCalculDefautDf2 = New System.Windows.Forms.CheckBox()
        Me.OptionCalculDefautDa2 = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte_1221 = New System.Windows.Forms.Label()
        Me.OptionCalculDefautRf1 = New System.Windows.Forms.CheckBox()
        Me.OptionCalculDefautDf1 = New System.Windows.Forms.CheckBox()
        Me.OptionCalculDefautDa1 = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_4910 = New System.Windows.Forms.Label()
        Me.OptionEchelleInitiale = New System.Windows.Forms.TextBox()
        Me.OptionIncrAngle = New System.Windows.Forms.TextBox()
        Me.affichage_texte_2170 = New System.Windows.Forms.Label()
        Me.affichage_texte_2150 = New System.Windows.Forms.Label()
        Me.affichage_texte_2140 = New System.Windows.Forms.Label()
        Me.affichage_texte_2120 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.affichage_texte_1870 = New System.Windows.Forms.Label()
        Me.aff_taille_ecran = New System.Windows.Forms.ComboBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.OptionMsgChangementEtage = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_1066 = New System.Windows.Forms.Label()
        Me.affichage_texte_6282 = New System.Windows.Forms.Label()
        Me.company_logo_file = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.OptionAfficherPleinEcran = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.affichage_texte_1200 = New System.Windows.Forms.Label()
        Me.affichage_texte_1714 = New System.Windows.Forms.Label()
        Me.affichage_texte_6284 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.affichage_texte_4890 = New System.Windows.Forms.Label()
        Me.affichage_texte_4880 = New System.Windows.Forms.Label()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.affichage_texte_4900 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.affichage_texte_3094 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.affichage_texte_2090 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.affichage_texte_1806 = New System.Windows.Forms.Label()
        Me.OptionExportDxfToutesDent = New System.Windows.Forms.RadioButton()
        Me.affichage_texte_1835 = New System.Windows.Forms.Label()
        Me.OptionExportDxf1Dent = New System.Windows.Forms.RadioButton()
        Me.OptionExportDxfNbPoints = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.affichage_texte_1805 = New System.Windows.Forms.Label()
        CType(Me.company_Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(10, 623)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "2010 OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(160, 623)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(100, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "2020  Annuler"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(480, 560)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(200, 30)
        Me.Button4.TabIndex = 72
        Me.Button4.Text = "2067 Modification signe décimal"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'company_Logo
        '
        Me.company_Logo.BackColor = System.Drawing.Color.Transparent
        Me.company_Logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.company_Logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.company_Logo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.company_Logo.Image = My.Resources.Resources.company_logo_vide
        Me.company_Logo.Location = New System.Drawing.Point(20, 220)
        Me.company_Logo.Name = "company_Logo"
        Me.company_Logo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.company_Logo.Size = New System.Drawing.Size(200, 60)
        Me.company_Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.company_Logo.TabIndex = 11
        Me.company_Logo.TabStop = False
        '
        'company_Name
        '
        Me.company_Name.AcceptsReturn = True
        Me.company_Name.BackColor = System.Drawing.SystemColors.Window
        Me.company_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.company_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.company_Name.Location = New System.Drawing.Point(20, 130)
        Me.company_Name.MaxLength = 0
        Me.company_Name.Name = "company_Name"
        Me.company_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.company_Name.Size = New System.Drawing.Size(650, 22)
        Me.company_Name.TabIndex = 0
        Me.company_Name.Text = "Nom et adresse de l'entreprise"
        Me.company_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptionAffichageBasic
        '
        Me.OptionAffichageBasic.BackColor = System.Drawing.Color.Transparent
        Me.OptionAffichageBasic.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionAffichageBasic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionAffichageBasic.Location = New System.Drawing.Point(400, 10)
        Me.OptionAffichageBasic.Name = "OptionAffichageBasic"
        Me.OptionAffichageBasic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionAffichageBasic.Size = New System.Drawing.Size(180, 24)
        Me.OptionAffichageBasic.TabIndex = 10
        Me.OptionAffichageBasic.Text = "2260 mode basic"
        Me.OptionAffichageBasic.UseVisualStyleBackColor = False
        '
        'OptionAffichageExpert
        '
        Me.OptionAffichageExpert.BackColor = System.Drawing.Color.Transparent
        Me.OptionAffichageExpert.Checked = True
        Me.OptionAffichageExpert.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionAffichageExpert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionAffichageExpert.Location = New System.Drawing.Point(10, 10)
        Me.OptionAffichageExpert.Name = "OptionAffichageExpert"
        Me.OptionAffichageExpert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionAffichageExpert.Size = New System.Drawing.Size(180, 24)
        Me.OptionAffichageExpert.TabIndex = 9
        Me.OptionAffichageExpert.TabStop = True
        Me.OptionAffichageExpert.Text = "2261 mode expert"
        Me.OptionAffichageExpert.UseVisualStyleBackColor = False
        '
        'OptionLangueAnglais
        '
        Me.OptionLangueAnglais.BackColor = System.Drawing.Color.Transparent
        Me.OptionLangueAnglais.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLangueAnglais.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLangueAnglais.Location = New System.Drawing.Point(400, 10)
        Me.OptionLangueAnglais.Name = "OptionLangueAnglais"
        Me.OptionLangueAnglais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLangueAnglais.Size = New System.Drawing.Size(180, 24)
        Me.OptionLangueAnglais.TabIndex = 7
        Me.OptionLangueAnglais.TabStop = True
        Me.OptionLangueAnglais.Text = "Anglais / English"
        Me.OptionLangueAnglais.UseVisualStyleBackColor = False
        '
        'OptionLangueFrancais
        '
        Me.OptionLangueFrancais.BackColor = System.Drawing.Color.Transparent
        Me.OptionLangueFrancais.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLangueFrancais.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLangueFrancais.Location = New System.Drawing.Point(10, 10)
        Me.OptionLangueFrancais.Name = "OptionLangueFrancais"
        Me.OptionLangueFrancais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLangueFrancais.Size = New System.Drawing.Size(180, 24)
        Me.OptionLangueFrancais.TabIndex = 6
        Me.OptionLangueFrancais.TabStop = True
        Me.OptionLangueFrancais.Text = "Français / French"
        Me.OptionLangueFrancais.UseVisualStyleBackColor = False
        '
        'OptionCalculMatiereMetal
        '
        Me.OptionCalculMatiereMetal.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculMatiereMetal.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculMatiereMetal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculMatiereMetal.Location = New System.Drawing.Point(20, 40)
        Me.OptionCalculMatiereMetal.Name = "OptionCalculMatiereMetal"
        Me.OptionCalculMatiereMetal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculMatiereMetal.Size = New System.Drawing.Size(300, 24)
        Me.OptionCalculMatiereMetal.TabIndex = 10
        Me.OptionCalculMatiereMetal.Text = "3975 métalliques"
        Me.OptionCalculMatiereMetal.UseVisualStyleBackColor = False
        '
        'OptionCalculMatierePlastique
        '
        Me.OptionCalculMatierePlastique.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculMatierePlastique.Checked = True
        Me.OptionCalculMatierePlastique.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculMatierePlastique.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculMatierePlastique.Location = New System.Drawing.Point(20, 10)
        Me.OptionCalculMatierePlastique.Name = "OptionCalculMatierePlastique"
        Me.OptionCalculMatierePlastique.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculMatierePlastique.Size = New System.Drawing.Size(300, 24)
        Me.OptionCalculMatierePlastique.TabIndex = 9
        Me.OptionCalculMatierePlastique.TabStop = True
        Me.OptionCalculMatierePlastique.Text = "3970 plastiques"
        Me.OptionCalculMatierePlastique.UseVisualStyleBackColor = False
        '
        'OptionCalculDefautRf2
        '
        Me.OptionCalculDefautRf2.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculDefautRf2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.OptionCalculDefautRf2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculDefautRf2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculDefautRf2.Location = New System.Drawing.Point(30, 390)
        Me.OptionCalculDefautRf2.Name = "OptionCalculDefautRf2"
        Me.OptionCalculDefautRf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculDefautRf2.Size = New System.Drawing.Size(660, 24)
        Me.OptionCalculDefautRf2.TabIndex = 167
        Me.OptionCalculDefautRf2.Text = "3091 recalculer le rayon de pied rf maxi tangent aux flancs des dents et au diamèt" & _
    "re de pied"
        Me.OptionCalculDefautRf2.UseVisualStyleBackColor = False
        '
        'OptionCalculDefautDf2
        '
        Me.OptionCalculDefautDf2.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculDefautDf2.Checked = True
        Me.OptionCalculDefautDf2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionCalculDefautDf2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculDefautDf2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculDefautDf2.Location = New System.Drawing.Point(30, 360)
        Me.OptionCalculDefautDf2.Name = "OptionCalculDefautDf2"
        Me.OptionCalculDefautDf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculDefautDf2.Size = New System.Drawing.Size(660, 24)
        Me.OptionCalculDefautDf2.TabIndex = 166
        Me.OptionCalculDefautDf2.Text = "3090 recalculer le diamètre de pied avec ce coefficient de creux"
        Me.OptionCalculDefautDf2.UseVisualStyleBackColor = False
        '
        'OptionCalculDefautDa2
        '
        Me.OptionCalculDefautDa2.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculDefautDa2.Checked = True
        Me.OptionCalculDefautDa2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionCalculDefautDa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculDefautDa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculDefautDa2.Location = New System.Drawing.Point(30, 330)
        Me.OptionCalculDefautDa2.Name = "OptionCalculDefautDa2"
        Me.OptionCalculDefautDa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculDefautDa2.Size = New System.Drawing.Size(660, 24)
        Me.OptionCalculDefautDa2.TabIndex = 165
        Me.OptionCalculDefautDa2.Text = "3089 recalculer le diamètre de tête avec ce coefficient de saillie"
        Me.OptionCalculDefautDa2.UseVisualStyleBackColor = False
        '
        'affichage_texte_1216
        '
        Me.affichage_texte_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1216.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1216.Location = New System.Drawing.Point(30, 150)
        Me.affichage_texte_1216.Name = "affichage_texte_1216"
        Me.affichage_texte_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1216.Size = New System.Drawing.Size(100, 24)
        Me.affichage_texte_1216.TabIndex = 164
        Me.affichage_texte_1216.Text = "1216 pignon"
        Me.affichage_texte_1216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1221
        '
        Me.affichage_texte_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1221.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1221.Location = New System.Drawing.Point(30, 300)
        Me.affichage_texte_1221.Name = "affichage_texte_1221"
        Me.affichage_texte_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1221.Size = New System.Drawing.Size(100, 24)
        Me.affichage_texte_1221.TabIndex = 163
        Me.affichage_texte_1221.Text = "1221 roue"
        Me.affichage_texte_1221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionCalculDefautRf1
        '
        Me.OptionCalculDefautRf1.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculDefautRf1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.OptionCalculDefautRf1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculDefautRf1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculDefautRf1.Location = New System.Drawing.Point(30, 240)
        Me.OptionCalculDefautRf1.Name = "OptionCalculDefautRf1"
        Me.OptionCalculDefautRf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculDefautRf1.Size = New System.Drawing.Size(660, 24)
        Me.OptionCalculDefautRf1.TabIndex = 73
        Me.OptionCalculDefautRf1.Text = "3091 recalculer le rayon de pied rf maxi tangent aux flancs des dents et au diamèt" & _
    "re de pied"
        Me.OptionCalculDefautRf1.UseVisualStyleBackColor = False
        '
        'OptionCalculDefautDf1
        '
        Me.OptionCalculDefautDf1.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculDefautDf1.Checked = True
        Me.OptionCalculDefautDf1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionCalculDefautDf1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculDefautDf1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculDefautDf1.Location = New System.Drawing.Point(30, 210)
        Me.OptionCalculDefautDf1.Name = "OptionCalculDefautDf1"
        Me.OptionCalculDefautDf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculDefautDf1.Size = New System.Drawing.Size(660, 24)
        Me.OptionCalculDefautDf1.TabIndex = 72
        Me.OptionCalculDefautDf1.Text = "3090 recalculer le diamètre de pied avec ce coefficient de creux"
        Me.OptionCalculDefautDf1.UseVisualStyleBackColor = False
        '
        'OptionCalculDefautDa1
        '
        Me.OptionCalculDefautDa1.BackColor = System.Drawing.Color.Transparent
        Me.OptionCalculDefautDa1.Checked = True
        Me.OptionCalculDefautDa1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OptionCalculDefautDa1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCalculDefautDa1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCalculDefautDa1.Location = New System.Drawing.Point(30, 180)
        Me.OptionCalculDefautDa1.Name = "OptionCalculDefautDa1"
        Me.OptionCalculDefautDa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCalculDefautDa1.Size = New System.Drawing.Size(660, 24)
        Me.OptionCalculDefautDa1.TabIndex = 71
        Me.OptionCalculDefautDa1.Text = "3089 recalculer le diamètre de tête avec ce coefficient de saillie"
        Me.OptionCalculDefautDa1.UseVisualStyleBackColor = False
        '
        'affichage_texte_4910
        '
        Me.affichage_texte_4910.BackColor = System.Drawing.Color.LightGray
        Me.affichage_texte_4910.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_4910.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_4910.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_4910.Location = New System.Drawing.Point(20, 120)
        Me.affichage_texte_4910.Name = "affichage_texte_4910"
        Me.affichage_texte_4910.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_4910.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_4910.TabIndex = 70
        Me.affichage_texte_4910.Text = "4910 Si changement de valeur pour : nombre de dents, module ou angle d'hélice"
        Me.affichage_texte_4910.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionEchelleInitiale
        '
        Me.OptionEchelleInitiale.AcceptsReturn = True
        Me.OptionEchelleInitiale.BackColor = System.Drawing.SystemColors.Window
        Me.OptionEchelleInitiale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OptionEchelleInitiale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OptionEchelleInitiale.Location = New System.Drawing.Point(20, 240)
        Me.OptionEchelleInitiale.MaxLength = 0
        Me.OptionEchelleInitiale.Multiline = True
        Me.OptionEchelleInitiale.Name = "OptionEchelleInitiale"
        Me.OptionEchelleInitiale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionEchelleInitiale.Size = New System.Drawing.Size(50, 22)
        Me.OptionEchelleInitiale.TabIndex = 23
        Me.OptionEchelleInitiale.Text = "20"
        Me.OptionEchelleInitiale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OptionIncrAngle
        '
        Me.OptionIncrAngle.AcceptsReturn = True
        Me.OptionIncrAngle.BackColor = System.Drawing.SystemColors.Window
        Me.OptionIncrAngle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OptionIncrAngle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OptionIncrAngle.Location = New System.Drawing.Point(20, 120)
        Me.OptionIncrAngle.MaxLength = 0
        Me.OptionIncrAngle.Multiline = True
        Me.OptionIncrAngle.Name = "OptionIncrAngle"
        Me.OptionIncrAngle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionIncrAngle.Size = New System.Drawing.Size(50, 22)
        Me.OptionIncrAngle.TabIndex = 21
        Me.OptionIncrAngle.Text = "0.5"
        Me.OptionIncrAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_2170
        '
        Me.affichage_texte_2170.AutoSize = True
        Me.affichage_texte_2170.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2170.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_2170.Location = New System.Drawing.Point(80, 240)
        Me.affichage_texte_2170.Name = "affichage_texte_2170"
        Me.affichage_texte_2170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2170.Size = New System.Drawing.Size(109, 16)
        Me.affichage_texte_2170.TabIndex = 30
        Me.affichage_texte_2170.Text = "2170 x   1/module"
        Me.affichage_texte_2170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_2150
        '
        Me.affichage_texte_2150.AutoSize = True
        Me.affichage_texte_2150.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2150.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_2150.Location = New System.Drawing.Point(80, 120)
        Me.affichage_texte_2150.Name = "affichage_texte_2150"
        Me.affichage_texte_2150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2150.Size = New System.Drawing.Size(81, 16)
        Me.affichage_texte_2150.TabIndex = 28
        Me.affichage_texte_2150.Text = "2150 degres"
        Me.affichage_texte_2150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_2140
        '
        Me.affichage_texte_2140.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_2140.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2140.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_2140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_2140.Location = New System.Drawing.Point(20, 210)
        Me.affichage_texte_2140.Name = "affichage_texte_2140"
        Me.affichage_texte_2140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2140.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_2140.TabIndex = 27
        Me.affichage_texte_2140.Text = "2140 Echelle initiale"
        Me.affichage_texte_2140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_2120
        '
        Me.affichage_texte_2120.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_2120.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_2120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_2120.Location = New System.Drawing.Point(20, 90)
        Me.affichage_texte_2120.Name = "affichage_texte_2120"
        Me.affichage_texte_2120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2120.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_2120.TabIndex = 25
        Me.affichage_texte_2120.Text = "2120 Incrément de rotation"
        Me.affichage_texte_2120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripButton5})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(10)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.Size = New System.Drawing.Size(250, 600)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(249, 21)
        Me.ToolStripButton1.Text = "4890 Option generale d'utilisation"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(249, 21)
        Me.ToolStripButton2.Text = "3094 Options de calculs"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(249, 21)
        Me.ToolStripButton3.Text = "2090 Options de dessins"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(249, 21)
        Me.ToolStripButton4.Text = "1806 Options d'exportation fichier DXF pour CAO"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(249, 6)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(249, 21)
        Me.ToolStripButton5.Text = "2066 Configuration de base"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.affichage_texte_1870)
        Me.Panel1.Controls.Add(Me.aff_taille_ecran)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.affichage_texte_1066)
        Me.Panel1.Controls.Add(Me.affichage_texte_6282)
        Me.Panel1.Controls.Add(Me.company_logo_file)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.affichage_texte_1200)
        Me.Panel1.Controls.Add(Me.affichage_texte_1714)
        Me.Panel1.Controls.Add(Me.affichage_texte_6284)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.affichage_texte_4890)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.affichage_texte_4880)
        Me.Panel1.Controls.Add(Me.company_Name)
        Me.Panel1.Controls.Add(Me.company_Logo)
        Me.Panel1.Location = New System.Drawing.Point(280, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 600)
        Me.Panel1.TabIndex = 2
        '
        'affichage_texte_1870
        '
        Me.affichage_texte_1870.Location = New System.Drawing.Point(250, 230)
        Me.affichage_texte_1870.Name = "affichage_texte_1870"
        Me.affichage_texte_1870.Size = New System.Drawing.Size(150, 24)
        Me.affichage_texte_1870.TabIndex = 88
        Me.affichage_texte_1870.Text = "1870 format ecran"
        Me.affichage_texte_1870.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_taille_ecran
        '
        Me.aff_taille_ecran.FormattingEnabled = True
        Me.aff_taille_ecran.Items.AddRange(New Object() {"7680 x 4320", "5120 x 2880", "3840 x 2160", "3440 x 1440", "2560 x 1600", "2560 x 1080", "2560 x 1440", "1920 x 1200", "1920 x 1080", "1680 x 1050", "1600 x 900", "1440 x 900", "1400 x 1050", "1366 x 768", "1360 x 768", "1280 x 1024", "1280 x 960", "1280 x 800", "1280 x 768", "1280 x 720", "1280 x 600", "1152 x 864", "1024 x 768"})
        Me.aff_taille_ecran.Location = New System.Drawing.Point(250, 256)
        Me.aff_taille_ecran.Name = "aff_taille_ecran"
        Me.aff_taille_ecran.Size = New System.Drawing.Size(150, 24)
        Me.aff_taille_ecran.TabIndex = 87
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.OptionMsgChangementEtage)
        Me.Panel8.Location = New System.Drawing.Point(20, 490)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(660, 60)
        Me.Panel8.TabIndex = 86
        '
        'OptionMsgChangementEtage
        '
        Me.OptionMsgChangementEtage.Location = New System.Drawing.Point(10, 10)
        Me.OptionMsgChangementEtage.Name = "OptionMsgChangementEtage"
        Me.OptionMsgChangementEtage.Size = New System.Drawing.Size(640, 24)
        Me.OptionMsgChangementEtage.TabIndex = 0
        Me.OptionMsgChangementEtage.Text = "4860 ne pas afficher un message à chaque demande de changement d'étage"
        Me.OptionMsgChangementEtage.UseVisualStyleBackColor = True
        '
        'affichage_texte_1066
        '
        Me.affichage_texte_1066.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_1066.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1066.Location = New System.Drawing.Point(20, 470)
        Me.affichage_texte_1066.Name = "affichage_texte_1066"
        Me.affichage_texte_1066.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_1066.TabIndex = 85
        Me.affichage_texte_1066.Text = "1066 Messages"
        '
        'affichage_texte_6282
        '
        Me.affichage_texte_6282.AutoSize = True
        Me.affichage_texte_6282.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6282.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_6282.Location = New System.Drawing.Point(30, 110)
        Me.affichage_texte_6282.Name = "affichage_texte_6282"
        Me.affichage_texte_6282.Size = New System.Drawing.Size(217, 16)
        Me.affichage_texte_6282.TabIndex = 84
        Me.affichage_texte_6282.Text = "6282 Vos references de l'entreprise"
        Me.affichage_texte_6282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'company_logo_file
        '
        Me.company_logo_file.AcceptsReturn = True
        Me.company_logo_file.BackColor = System.Drawing.SystemColors.Window
        Me.company_logo_file.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.company_logo_file.ForeColor = System.Drawing.SystemColors.WindowText
        Me.company_logo_file.Location = New System.Drawing.Point(20, 190)
        Me.company_logo_file.MaxLength = 0
        Me.company_logo_file.Name = "company_logo_file"
        Me.company_logo_file.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.company_logo_file.Size = New System.Drawing.Size(660, 22)
        Me.company_logo_file.TabIndex = 83
        Me.company_logo_file.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(480, 220)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(200, 30)
        Me.Button3.TabIndex = 80
        Me.Button3.Text = "1064 parcourir..."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.OptionAfficherPleinEcran)
        Me.Panel6.Controls.Add(Me.OptionAffichageExpert)
        Me.Panel6.Controls.Add(Me.OptionAffichageBasic)
        Me.Panel6.Location = New System.Drawing.Point(20, 390)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(660, 70)
        Me.Panel6.TabIndex = 79
        '
        'OptionAfficherPleinEcran
        '
        Me.OptionAfficherPleinEcran.Location = New System.Drawing.Point(10, 40)
        Me.OptionAfficherPleinEcran.Name = "OptionAfficherPleinEcran"
        Me.OptionAfficherPleinEcran.Size = New System.Drawing.Size(640, 24)
        Me.OptionAfficherPleinEcran.TabIndex = 11
        Me.OptionAfficherPleinEcran.Text = "4870 afficher en plein ecran à l'ouverture"
        Me.OptionAfficherPleinEcran.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.OptionLangueFrancais)
        Me.Panel5.Controls.Add(Me.OptionLangueAnglais)
        Me.Panel5.Location = New System.Drawing.Point(20, 320)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(660, 40)
        Me.Panel5.TabIndex = 78
        '
        'affichage_texte_1200
        '
        Me.affichage_texte_1200.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_1200.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1200.Location = New System.Drawing.Point(20, 370)
        Me.affichage_texte_1200.Name = "affichage_texte_1200"
        Me.affichage_texte_1200.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_1200.TabIndex = 77
        Me.affichage_texte_1200.Text = "1200 Affichage"
        '
        'affichage_texte_1714
        '
        Me.affichage_texte_1714.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_1714.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1714.Location = New System.Drawing.Point(20, 300)
        Me.affichage_texte_1714.Name = "affichage_texte_1714"
        Me.affichage_texte_1714.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_1714.TabIndex = 76
        Me.affichage_texte_1714.Text = "1714 Language interface utilisateur"
        '
        'affichage_texte_6284
        '
        Me.affichage_texte_6284.AutoSize = True
        Me.affichage_texte_6284.Location = New System.Drawing.Point(30, 170)
        Me.affichage_texte_6284.Name = "affichage_texte_6284"
        Me.affichage_texte_6284.Size = New System.Drawing.Size(405, 16)
        Me.affichage_texte_6284.TabIndex = 75
        Me.affichage_texte_6284.Text = "6284 votre logo (fichier format .BMP ; dimension conseillée 200 x 60)"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(10, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 60)
        Me.Label7.TabIndex = 74
        '
        'affichage_texte_4890
        '
        Me.affichage_texte_4890.AutoSize = True
        Me.affichage_texte_4890.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_4890.Location = New System.Drawing.Point(80, 20)
        Me.affichage_texte_4890.Name = "affichage_texte_4890"
        Me.affichage_texte_4890.Size = New System.Drawing.Size(277, 22)
        Me.affichage_texte_4890.TabIndex = 73
        Me.affichage_texte_4890.Text = "4890 Option generale d'utilisation"
        '
        'affichage_texte_4880
        '
        Me.affichage_texte_4880.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_4880.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_4880.Location = New System.Drawing.Point(20, 80)
        Me.affichage_texte_4880.Name = "affichage_texte_4880"
        Me.affichage_texte_4880.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_4880.TabIndex = 13
        Me.affichage_texte_4880.Text = "4880 Références notées sur les rapports:"
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.ToolStrip1)
        Me.Panel0.Location = New System.Drawing.Point(10, 10)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(250, 600)
        Me.Panel0.TabIndex = 74
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.affichage_texte_4900)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.affichage_texte_3094)
        Me.Panel2.Controls.Add(Me.OptionCalculDefautRf2)
        Me.Panel2.Controls.Add(Me.affichage_texte_4910)
        Me.Panel2.Controls.Add(Me.OptionCalculDefautDf2)
        Me.Panel2.Controls.Add(Me.OptionCalculDefautDa1)
        Me.Panel2.Controls.Add(Me.OptionCalculDefautDa2)
        Me.Panel2.Controls.Add(Me.OptionCalculDefautDf1)
        Me.Panel2.Controls.Add(Me.affichage_texte_1216)
        Me.Panel2.Controls.Add(Me.OptionCalculDefautRf1)
        Me.Panel2.Controls.Add(Me.affichage_texte_1221)
        Me.Panel2.Location = New System.Drawing.Point(280, 900)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(700, 600)
        Me.Panel2.TabIndex = 75
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 60)
        Me.Label14.TabIndex = 173
        '
        'affichage_texte_4900
        '
        Me.affichage_texte_4900.BackColor = System.Drawing.Color.Gainsboro
        Me.affichage_texte_4900.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_4900.Location = New System.Drawing.Point(20, 490)
        Me.affichage_texte_4900.Name = "affichage_texte_4900"
        Me.affichage_texte_4900.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_4900.TabIndex = 172
        Me.affichage_texte_4900.Text = "4900 Matières par défaut"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.OptionCalculMatiereMetal)
        Me.Panel7.Controls.Add(Me.OptionCalculMatierePlastique)
        Me.Panel7.Location = New System.Drawing.Point(10, 510)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(460, 70)
        Me.Panel7.TabIndex = 171
        '
        'affichage_texte_3094
        '
        Me.affichage_texte_3094.AutoSize = True
        Me.affichage_texte_3094.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_3094.Location = New System.Drawing.Point(80, 20)
        Me.affichage_texte_3094.Name = "affichage_texte_3094"
        Me.affichage_texte_3094.Size = New System.Drawing.Size(202, 22)
        Me.affichage_texte_3094.TabIndex = 169
        Me.affichage_texte_3094.Text = "3094 Options de calculs"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.affichage_texte_2090)
        Me.Panel3.Controls.Add(Me.OptionEchelleInitiale)
        Me.Panel3.Controls.Add(Me.affichage_texte_2120)
        Me.Panel3.Controls.Add(Me.OptionIncrAngle)
        Me.Panel3.Controls.Add(Me.affichage_texte_2140)
        Me.Panel3.Controls.Add(Me.affichage_texte_2170)
        Me.Panel3.Controls.Add(Me.affichage_texte_2150)
        Me.Panel3.Location = New System.Drawing.Point(280, 1520)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(700, 600)
        Me.Panel3.TabIndex = 76
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.Location = New System.Drawing.Point(10, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 60)
        Me.Label11.TabIndex = 75
        '
        'affichage_texte_2090
        '
        Me.affichage_texte_2090.AutoSize = True
        Me.affichage_texte_2090.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_2090.Location = New System.Drawing.Point(80, 20)
        Me.affichage_texte_2090.Name = "affichage_texte_2090"
        Me.affichage_texte_2090.Size = New System.Drawing.Size(208, 22)
        Me.affichage_texte_2090.TabIndex = 31
        Me.affichage_texte_2090.Text = "2090 Options de dessins"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.affichage_texte_1806)
        Me.Panel4.Controls.Add(Me.OptionExportDxfToutesDent)
        Me.Panel4.Controls.Add(Me.affichage_texte_1835)
        Me.Panel4.Controls.Add(Me.OptionExportDxf1Dent)
        Me.Panel4.Controls.Add(Me.OptionExportDxfNbPoints)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.affichage_texte_1805)
        Me.Panel4.Location = New System.Drawing.Point(280, 2140)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(700, 600)
        Me.Panel4.TabIndex = 77
        '
        'affichage_texte_1806
        '
        Me.affichage_texte_1806.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1806.Location = New System.Drawing.Point(80, 20)
        Me.affichage_texte_1806.Name = "affichage_texte_1806"
        Me.affichage_texte_1806.Size = New System.Drawing.Size(540, 24)
        Me.affichage_texte_1806.TabIndex = 84
        Me.affichage_texte_1806.Text = "1806 Options d'exportation fichier DXF pour CAO"
        '
        'OptionExportDxfToutesDent
        '
        Me.OptionExportDxfToutesDent.BackColor = System.Drawing.Color.Transparent
        Me.OptionExportDxfToutesDent.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxfToutesDent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionExportDxfToutesDent.Location = New System.Drawing.Point(80, 200)
        Me.OptionExportDxfToutesDent.Name = "OptionExportDxfToutesDent"
        Me.OptionExportDxfToutesDent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfToutesDent.Size = New System.Drawing.Size(400, 20)
        Me.OptionExportDxfToutesDent.TabIndex = 83
        Me.OptionExportDxfToutesDent.Text = "1834 Fichier avec toute les dents"
        Me.OptionExportDxfToutesDent.UseVisualStyleBackColor = False
        '
        'affichage_texte_1835
        '
        Me.affichage_texte_1835.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1835.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1835.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte_1835.Location = New System.Drawing.Point(120, 230)
        Me.affichage_texte_1835.Name = "affichage_texte_1835"
        Me.affichage_texte_1835.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1835.Size = New System.Drawing.Size(550, 20)
        Me.affichage_texte_1835.TabIndex = 81
        Me.affichage_texte_1835.Text = "1835 Nombre de points pour définir la développante"
        Me.affichage_texte_1835.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OptionExportDxf1Dent
        '
        Me.OptionExportDxf1Dent.BackColor = System.Drawing.Color.Transparent
        Me.OptionExportDxf1Dent.Checked = True
        Me.OptionExportDxf1Dent.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionExportDxf1Dent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionExportDxf1Dent.Location = New System.Drawing.Point(80, 170)
        Me.OptionExportDxf1Dent.Name = "OptionExportDxf1Dent"
        Me.OptionExportDxf1Dent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxf1Dent.Size = New System.Drawing.Size(400, 20)
        Me.OptionExportDxf1Dent.TabIndex = 82
        Me.OptionExportDxf1Dent.TabStop = True
        Me.OptionExportDxf1Dent.Text = "1833 Fichier avec 1 seule dent"
        Me.OptionExportDxf1Dent.UseVisualStyleBackColor = False
        '
        'OptionExportDxfNbPoints
        '
        Me.OptionExportDxfNbPoints.AcceptsReturn = True
        Me.OptionExportDxfNbPoints.BackColor = System.Drawing.SystemColors.Window
        Me.OptionExportDxfNbPoints.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OptionExportDxfNbPoints.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OptionExportDxfNbPoints.Location = New System.Drawing.Point(60, 230)
        Me.OptionExportDxfNbPoints.MaxLength = 0
        Me.OptionExportDxfNbPoints.Multiline = True
        Me.OptionExportDxfNbPoints.Name = "OptionExportDxfNbPoints"
        Me.OptionExportDxfNbPoints.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionExportDxfNbPoints.Size = New System.Drawing.Size(50, 22)
        Me.OptionExportDxfNbPoints.TabIndex = 80
        Me.OptionExportDxfNbPoints.Text = "24"
        Me.OptionExportDxfNbPoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.Location = New System.Drawing.Point(10, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 60)
        Me.Label12.TabIndex = 76
        '
        'affichage_texte_1805
        '
        Me.affichage_texte_1805.BackColor = System.Drawing.Color.LightGray
        Me.affichage_texte_1805.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte_1805.Location = New System.Drawing.Point(20, 130)
        Me.affichage_texte_1805.Name = "affichage_texte_1805"
        Me.affichage_texte_1805.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_1805.TabIndex = 28
        Me.affichage_texte_1805.Text = "1805 Fichier format .DXF pour CAO"
        '
        'frm_option
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1022, 1045)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel0)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_option"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "1610 Options"
        CType(Me.company_Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel0.ResumeLayout(False)
        Me.Panel0.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents OptionLangueAnglais As System.Windows.Forms.RadioButton
    Public WithEvents OptionLangueFrancais As System.Windows.Forms.RadioButton
    Public WithEvents OptionCalculDefautRf1 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCalculDefautDf1 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCalculDefautDa1 As System.Windows.Forms.CheckBox
    Public WithEvents affichage_texte_4910 As System.Windows.Forms.Label
    Public WithEvents company_Logo As System.Windows.Forms.PictureBox
    Public WithEvents company_Name As System.Windows.Forms.TextBox
    Public WithEvents OptionAffichageBasic As System.Windows.Forms.RadioButton
    Public WithEvents OptionAffichageExpert As System.Windows.Forms.RadioButton
    Public WithEvents OptionEchelleInitiale As System.Windows.Forms.TextBox
    Public WithEvents OptionIncrAngle As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_2170 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2150 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2140 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2120 As System.Windows.Forms.Label
    Public WithEvents OptionCalculDefautRf2 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCalculDefautDf2 As System.Windows.Forms.CheckBox
    Public WithEvents OptionCalculDefautDa2 As System.Windows.Forms.CheckBox
    Public WithEvents affichage_texte_1216 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1221 As System.Windows.Forms.Label
    Public WithEvents OptionCalculMatiereMetal As System.Windows.Forms.RadioButton
    Public WithEvents OptionCalculMatierePlastique As System.Windows.Forms.RadioButton
    Public WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_4880 As System.Windows.Forms.Label
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_2090 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_1805 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_1200 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_1714 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_6284 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_4890 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_4900 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_3094 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents company_logo_file As System.Windows.Forms.TextBox
    Friend WithEvents affichage_texte_6282 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_1066 As System.Windows.Forms.Label
    Friend WithEvents OptionMsgChangementEtage As System.Windows.Forms.CheckBox
    Friend WithEvents OptionAfficherPleinEcran As System.Windows.Forms.CheckBox
    Public WithEvents OptionExportDxfToutesDent As System.Windows.Forms.RadioButton
    Public WithEvents affichage_texte_1835 As System.Windows.Forms.Label
    Public WithEvents OptionExportDxf1Dent As System.Windows.Forms.RadioButton
    Public WithEvents OptionExportDxfNbPoints As System.Windows.Forms.TextBox
    Friend WithEvents affichage_texte_1806 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_1870 As System.Windows.Forms.Label
    Friend WithEvents aff_taille_ecran As System.Windows.Forms.ComboBox
#End Region
End Class
