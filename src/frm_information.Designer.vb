<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_information
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox00 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Public WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_information))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox0 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox00 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.CheckBox_6 = New System.Windows.Forms.CheckBox
        Me.CheckBox_5 = New System.Windows.Forms.CheckBox
        Me.CheckBox_4 = New System.Windows.Forms.CheckBox
        Me.CheckBox_3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_1 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBox31)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox34)
        Me.GroupBox2.Controls.Add(Me.CheckBox53)
        Me.GroupBox2.Controls.Add(Me.CheckBox0)
        Me.GroupBox2.Controls.Add(Me.CheckBox22)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox35)
        Me.GroupBox2.Controls.Add(Me.CheckBox33)
        Me.GroupBox2.Controls.Add(Me.CheckBox32)
        Me.GroupBox2.Controls.Add(Me.CheckBox40)
        Me.GroupBox2.Controls.Add(Me.CheckBox21)
        Me.GroupBox2.Controls.Add(Me.CheckBox27)
        Me.GroupBox2.Controls.Add(Me.CheckBox26)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.TreeView1)
        Me.GroupBox2.Controls.Add(Me.CheckBox25)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.CheckBox24)
        Me.GroupBox2.Controls.Add(Me.CheckBox23)
        Me.GroupBox2.Controls.Add(Me.CheckBox30)
        Me.GroupBox2.Controls.Add(Me.CheckBox00)
        Me.GroupBox2.Controls.Add(Me.CheckBox52)
        Me.GroupBox2.Controls.Add(Me.CheckBox51)
        Me.GroupBox2.Controls.Add(Me.CheckBox20)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(310, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(900, 650)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "1869 Rapport avec ces elements"
        '
        'CheckBox31
        '
        Me.CheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox31.Location = New System.Drawing.Point(70, 440)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox31.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox31.TabIndex = 161
        Me.CheckBox31.Text = "ISO 1328"
        Me.CheckBox31.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox13.Location = New System.Drawing.Point(40, 130)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox13.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox13.TabIndex = 160
        Me.CheckBox13.Text = "1220 caractéristiques élèment 3"
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'CheckBox34
        '
        Me.CheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox34.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox34.Location = New System.Drawing.Point(70, 500)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox34.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox34.TabIndex = 159
        Me.CheckBox34.Text = "1220 caractéristiques élèment 3"
        Me.CheckBox34.UseVisualStyleBackColor = False
        '
        'CheckBox53
        '
        Me.CheckBox53.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox53.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox53.Location = New System.Drawing.Point(40, 617)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox53.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox53.TabIndex = 158
        Me.CheckBox53.Text = "1250 caractéristiques moule élèment 3"
        Me.CheckBox53.UseVisualStyleBackColor = False
        '
        'CheckBox0
        '
        Me.CheckBox0.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox0.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox0.Location = New System.Drawing.Point(40, 60)
        Me.CheckBox0.Name = "CheckBox0"
        Me.CheckBox0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox0.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox0.TabIndex = 157
        Me.CheckBox0.Text = "3850 Caractéristiques globales du train d'engrenages"
        Me.CheckBox0.UseVisualStyleBackColor = False
        '
        'CheckBox22
        '
        Me.CheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox22.Location = New System.Drawing.Point(70, 290)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox22.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox22.TabIndex = 156
        Me.CheckBox22.Text = "2810 variations environement"
        Me.CheckBox22.UseVisualStyleBackColor = False
        '
        'CheckBox10
        '
        Me.CheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox10.Location = New System.Drawing.Point(40, 160)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox10.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox10.TabIndex = 155
        Me.CheckBox10.Text = "1223 carter"
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'CheckBox35
        '
        Me.CheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox35.Location = New System.Drawing.Point(70, 520)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox35.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox35.TabIndex = 154
        Me.CheckBox35.Text = "3977 calculs divers"
        Me.CheckBox35.UseVisualStyleBackColor = False
        '
        'CheckBox33
        '
        Me.CheckBox33.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox33.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox33.Location = New System.Drawing.Point(70, 480)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox33.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox33.TabIndex = 153
        Me.CheckBox33.Text = "1220 caractéristiques élèment 2"
        Me.CheckBox33.UseVisualStyleBackColor = False
        '
        'CheckBox32
        '
        Me.CheckBox32.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox32.Location = New System.Drawing.Point(70, 460)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox32.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox32.TabIndex = 152
        Me.CheckBox32.Text = "1215 caractéristiques élèment 1"
        Me.CheckBox32.UseVisualStyleBackColor = False
        '
        'CheckBox40
        '
        Me.CheckBox40.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox40.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox40.Location = New System.Drawing.Point(40, 547)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox40.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox40.TabIndex = 151
        Me.CheckBox40.Text = "1315 Epure d'engrènement"
        Me.CheckBox40.UseVisualStyleBackColor = False
        '
        'CheckBox21
        '
        Me.CheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox21.Location = New System.Drawing.Point(70, 270)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox21.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox21.TabIndex = 150
        Me.CheckBox21.Text = "2800 variations dimensions"
        Me.CheckBox21.UseVisualStyleBackColor = False
        '
        'CheckBox27
        '
        Me.CheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox27.Location = New System.Drawing.Point(70, 390)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox27.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox27.TabIndex = 23
        Me.CheckBox27.Text = "1882 profils des dents au jeu mini"
        Me.CheckBox27.UseVisualStyleBackColor = False
        '
        'CheckBox26
        '
        Me.CheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox26.Location = New System.Drawing.Point(70, 370)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox26.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox26.TabIndex = 22
        Me.CheckBox26.Text = "1880 profils des dents au jeu maxi"
        Me.CheckBox26.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton5.Location = New System.Drawing.Point(600, 560)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton5.Size = New System.Drawing.Size(240, 21)
        Me.RadioButton5.TabIndex = 13
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "2700 tout sélectionner"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(600, 590)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton6.Size = New System.Drawing.Size(240, 21)
        Me.RadioButton6.TabIndex = 14
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "2710 tout désélectionner"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.CheckBoxes = True
        Me.TreeView1.Location = New System.Drawing.Point(580, 21)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(300, 500)
        Me.TreeView1.TabIndex = 20
        Me.TreeView1.Visible = False
        '
        'CheckBox25
        '
        Me.CheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox25.Location = New System.Drawing.Point(70, 350)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox25.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox25.TabIndex = 21
        Me.CheckBox25.Text = "1878 profils des dents au milieu de tolérances"
        Me.CheckBox25.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox14.Location = New System.Drawing.Point(40, 190)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox14.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox14.TabIndex = 16
        Me.CheckBox14.Text = "1230 caractéristiques engrènement"
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox15.Location = New System.Drawing.Point(40, 220)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox15.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox15.TabIndex = 6
        Me.CheckBox15.Text = "1255 Analyse résistance mécanique "
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'CheckBox24
        '
        Me.CheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox24.Location = New System.Drawing.Point(70, 330)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox24.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox24.TabIndex = 10
        Me.CheckBox24.Text = "2830 analyse graphique"
        Me.CheckBox24.UseVisualStyleBackColor = False
        '
        'CheckBox23
        '
        Me.CheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox23.Location = New System.Drawing.Point(70, 310)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox23.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox23.TabIndex = 9
        Me.CheckBox23.Text = "2820 analyse globale"
        Me.CheckBox23.UseVisualStyleBackColor = False
        '
        'CheckBox30
        '
        Me.CheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox30.Location = New System.Drawing.Point(40, 420)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox30.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox30.TabIndex = 4
        Me.CheckBox30.Text = "1235 cotes de controle"
        Me.CheckBox30.UseVisualStyleBackColor = False
        '
        'CheckBox00
        '
        Me.CheckBox00.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox00.Checked = True
        Me.CheckBox00.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox00.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox00.Location = New System.Drawing.Point(40, 30)
        Me.CheckBox00.Name = "CheckBox00"
        Me.CheckBox00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox00.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox00.TabIndex = 0
        Me.CheckBox00.Text = "1205 références du calcul"
        Me.CheckBox00.UseVisualStyleBackColor = False
        '
        'CheckBox52
        '
        Me.CheckBox52.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox52.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox52.Location = New System.Drawing.Point(40, 597)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox52.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox52.TabIndex = 12
        Me.CheckBox52.Text = "1250 caractéristiques moule élèment 2"
        Me.CheckBox52.UseVisualStyleBackColor = False
        '
        'CheckBox51
        '
        Me.CheckBox51.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox51.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox51.Location = New System.Drawing.Point(40, 577)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox51.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox51.TabIndex = 11
        Me.CheckBox51.Text = "1245 caractéristiques moule élèment 1"
        Me.CheckBox51.UseVisualStyleBackColor = False
        '
        'CheckBox20
        '
        Me.CheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox20.Location = New System.Drawing.Point(40, 250)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox20.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox20.TabIndex = 8
        Me.CheckBox20.Text = "1505 analyse tolérance"
        Me.CheckBox20.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox11.Location = New System.Drawing.Point(40, 90)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox11.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox11.TabIndex = 1
        Me.CheckBox11.Text = "1215 caractéristiques élèment 1"
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'CheckBox12
        '
        Me.CheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox12.Location = New System.Drawing.Point(40, 110)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox12.Size = New System.Drawing.Size(500, 21)
        Me.CheckBox12.TabIndex = 2
        Me.CheckBox12.Text = "1220 caractéristiques élèment 2"
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(20, 410)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(270, 100)
        Me.GroupBox4.TabIndex = 149
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "1872 Taille des caractères"
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(20, 60)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton4.Size = New System.Drawing.Size(240, 25)
        Me.RadioButton4.TabIndex = 16
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "1876 grande"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(20, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton3.Size = New System.Drawing.Size(240, 25)
        Me.RadioButton3.TabIndex = 15
        Me.RadioButton3.Text = "1874 petite"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'CheckBox_6
        '
        Me.CheckBox_6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_6.Location = New System.Drawing.Point(40, 180)
        Me.CheckBox_6.Name = "CheckBox_6"
        Me.CheckBox_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_6.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_6.TabIndex = 158
        Me.CheckBox_6.Text = "1106 etage 6"
        Me.CheckBox_6.UseVisualStyleBackColor = False
        '
        'CheckBox_5
        '
        Me.CheckBox_5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_5.Location = New System.Drawing.Point(40, 150)
        Me.CheckBox_5.Name = "CheckBox_5"
        Me.CheckBox_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_5.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_5.TabIndex = 157
        Me.CheckBox_5.Text = "1105 etage 5"
        Me.CheckBox_5.UseVisualStyleBackColor = False
        '
        'CheckBox_4
        '
        Me.CheckBox_4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_4.Location = New System.Drawing.Point(40, 120)
        Me.CheckBox_4.Name = "CheckBox_4"
        Me.CheckBox_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_4.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_4.TabIndex = 156
        Me.CheckBox_4.Text = "1104 etage 4"
        Me.CheckBox_4.UseVisualStyleBackColor = False
        '
        'CheckBox_3
        '
        Me.CheckBox_3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_3.Location = New System.Drawing.Point(40, 90)
        Me.CheckBox_3.Name = "CheckBox_3"
        Me.CheckBox_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_3.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_3.TabIndex = 155
        Me.CheckBox_3.Text = "1103 etage 3"
        Me.CheckBox_3.UseVisualStyleBackColor = False
        '
        'CheckBox_2
        '
        Me.CheckBox_2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_2.Location = New System.Drawing.Point(40, 60)
        Me.CheckBox_2.Name = "CheckBox_2"
        Me.CheckBox_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_2.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_2.TabIndex = 154
        Me.CheckBox_2.Text = "1102 etage 2"
        Me.CheckBox_2.UseVisualStyleBackColor = False
        '
        'CheckBox_1
        '
        Me.CheckBox_1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_1.Checked = True
        Me.CheckBox_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_1.Location = New System.Drawing.Point(40, 30)
        Me.CheckBox_1.Name = "CheckBox_1"
        Me.CheckBox_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox_1.Size = New System.Drawing.Size(200, 21)
        Me.CheckBox_1.TabIndex = 153
        Me.CheckBox_1.Text = "1101 etage 1"
        Me.CheckBox_1.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(20, 520)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(270, 50)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "1865 Créer et afficher rapport"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Location = New System.Drawing.Point(10, 140)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1230, 700)
        Me.Panel1.TabIndex = 20
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(20, 300)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(270, 100)
        Me.GroupBox3.TabIndex = 155
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "1871 type de rapport"
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(20, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(250, 40)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.Text = "1862 rapport en version texte"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(20, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(250, 40)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1864 rapport en version copies d'écrans"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(20, 580)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(270, 50)
        Me.Button2.TabIndex = 154
        Me.Button2.Text = "1866 Afficher le dernier rapport crée"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox_6)
        Me.GroupBox1.Controls.Add(Me.CheckBox_1)
        Me.GroupBox1.Controls.Add(Me.CheckBox_5)
        Me.GroupBox1.Controls.Add(Me.CheckBox_2)
        Me.GroupBox1.Controls.Add(Me.CheckBox_4)
        Me.GroupBox1.Controls.Add(Me.CheckBox_3)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 270)
        Me.GroupBox1.TabIndex = 153
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1868 Rapport avec ces trains"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(10, 10)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1230, 190)
        Me.WebBrowser1.TabIndex = 15
        '
        'frm_information
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1250, 850)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_information"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Public WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Public WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_6 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_5 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents CheckBox0 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Public WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
