Partial Class frm_simulation
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_simulation))
        Me.Picture_graph = New System.Windows.Forms.Panel()
        Me.grille2 = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Shape4_111 = New System.Windows.Forms.Label()
        Me.Button4_1 = New System.Windows.Forms.Button()
        Me.affichage_texte2_2952 = New System.Windows.Forms.Label()
        Me.Check4_8 = New System.Windows.Forms.CheckBox()
        Me.Shape4_82 = New System.Windows.Forms.Label()
        Me.Shape4_1 = New System.Windows.Forms.Label()
        Me.Shape4_81 = New System.Windows.Forms.Label()
        Me.Check4_5 = New System.Windows.Forms.CheckBox()
        Me.Check4_11 = New System.Windows.Forms.CheckBox()
        Me.Shape4_2 = New System.Windows.Forms.Label()
        Me.Shape4_92 = New System.Windows.Forms.Label()
        Me.Shape4_5 = New System.Windows.Forms.Label()
        Me.Check4_10 = New System.Windows.Forms.CheckBox()
        Me.Shape4_31 = New System.Windows.Forms.Label()
        Me.Shape4_91 = New System.Windows.Forms.Label()
        Me.Check4_0 = New System.Windows.Forms.CheckBox()
        Me.Check4_9 = New System.Windows.Forms.CheckBox()
        Me.Check4_4 = New System.Windows.Forms.CheckBox()
        Me.Shape4_101 = New System.Windows.Forms.Label()
        Me.Shape4_7 = New System.Windows.Forms.Label()
        Me.Shape4_41 = New System.Windows.Forms.Label()
        Me.Check4_12 = New System.Windows.Forms.CheckBox()
        Me.Check4_3 = New System.Windows.Forms.CheckBox()
        Me.Shape4_6 = New System.Windows.Forms.Label()
        Me.Shape4_32 = New System.Windows.Forms.Label()
        Me.Check4_7 = New System.Windows.Forms.CheckBox()
        Me.Check4_2 = New System.Windows.Forms.CheckBox()
        Me.Check4_6 = New System.Windows.Forms.CheckBox()
        Me.Shape4_42 = New System.Windows.Forms.Label()
        Me.Check4_1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.affichage_texte_2940 = New System.Windows.Forms.Label()
        Me.affichage_texte_2942 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.GroupBox3_1 = New System.Windows.Forms.GroupBox()
        Me.Button3_2 = New System.Windows.Forms.Button()
        Me.Button3_3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Shape3_111 = New System.Windows.Forms.Label()
        Me.Button3_1 = New System.Windows.Forms.Button()
        Me.affichage_texte1_2952 = New System.Windows.Forms.Label()
        Me.Check3_8 = New System.Windows.Forms.CheckBox()
        Me.Shape3_82 = New System.Windows.Forms.Label()
        Me.Shape3_1 = New System.Windows.Forms.Label()
        Me.Shape3_81 = New System.Windows.Forms.Label()
        Me.Check3_5 = New System.Windows.Forms.CheckBox()
        Me.Check3_11 = New System.Windows.Forms.CheckBox()
        Me.Shape3_2 = New System.Windows.Forms.Label()
        Me.Shape3_92 = New System.Windows.Forms.Label()
        Me.Shape3_5 = New System.Windows.Forms.Label()
        Me.Check3_10 = New System.Windows.Forms.CheckBox()
        Me.Shape3_31 = New System.Windows.Forms.Label()
        Me.Shape3_91 = New System.Windows.Forms.Label()
        Me.Check3_0 = New System.Windows.Forms.CheckBox()
        Me.Check3_9 = New System.Windows.Forms.CheckBox()
        Me.Check3_4 = New System.Windows.Forms.CheckBox()
        Me.Shape3_101 = New System.Windows.Forms.Label()
        Me.Shape3_7 = New System.Windows.Forms.Label()
        Me.Shape3_41 = New System.Windows.Forms.Label()
        Me.Check3_12 = New System.Windows.Forms.CheckBox()
        Me.Check3_3 = New System.Windows.Forms.CheckBox()
        Me.Shape3_6 = New System.Windows.Forms.Label()
        Me.Shape3_32 = New System.Windows.Forms.Label()
        Me.Check3_7 = New System.Windows.Forms.CheckBox()
        Me.Check3_2 = New System.Windows.Forms.CheckBox()
        Me.Check3_6 = New System.Windows.Forms.CheckBox()
        Me.Shape3_42 = New System.Windows.Forms.Label()
        Me.Check3_1 = New System.Windows.Forms.CheckBox()
        Me.grille1 = New System.Windows.Forms.DataGridView()
        Me.affichage_texte_2938 = New System.Windows.Forms.Label()
        Me.nb_simul_realise = New System.Windows.Forms.Label()
        Me.nb_simul_retenu = New System.Windows.Forms.Label()
        Me.affichage_texte_2936 = New System.Windows.Forms.Label()
        Me.affichage_texte_2934 = New System.Windows.Forms.Label()
        Me.GroupBox2_1 = New System.Windows.Forms.GroupBox()
        Me.Label2_9 = New System.Windows.Forms.Label()
        Me.Label2_8 = New System.Windows.Forms.Label()
        Me.Label2_81 = New System.Windows.Forms.Label()
        Me.Label2_91 = New System.Windows.Forms.Label()
        Me.aff_limite_interference = New System.Windows.Forms.TextBox()
        Me.Label2_71 = New System.Windows.Forms.Label()
        Me.Label2_7 = New System.Windows.Forms.Label()
        Me.Label2_6 = New System.Windows.Forms.Label()
        Me.Label2_3 = New System.Windows.Forms.Label()
        Me.Label2_2 = New System.Windows.Forms.Label()
        Me.Label2_1 = New System.Windows.Forms.Label()
        Me.Label2_5 = New System.Windows.Forms.Label()
        Me.Label2_4 = New System.Windows.Forms.Label()
        Me.aff_limite_conduite_mini = New System.Windows.Forms.TextBox()
        Me.Check2_1 = New System.Windows.Forms.CheckBox()
        Me.Check2_10 = New System.Windows.Forms.CheckBox()
        Me.aff_limite_gs_maxi = New System.Windows.Forms.TextBox()
        Me.Check2_2 = New System.Windows.Forms.CheckBox()
        Me.aff_limite_rap_mini = New System.Windows.Forms.TextBox()
        Me.aff_limite_ecart_gs = New System.Windows.Forms.TextBox()
        Me.Check2_3 = New System.Windows.Forms.CheckBox()
        Me.Check2_6 = New System.Windows.Forms.CheckBox()
        Me.Check2_9 = New System.Windows.Forms.CheckBox()
        Me.aff_limite_sigmaF2_maxi = New System.Windows.Forms.TextBox()
        Me.aff_limite_sigmaF1_maxi = New System.Windows.Forms.TextBox()
        Me.Check2_8 = New System.Windows.Forms.CheckBox()
        Me.Check2_7 = New System.Windows.Forms.CheckBox()
        Me.aff_limite_sna_mini = New System.Windows.Forms.TextBox()
        Me.Check2_4 = New System.Windows.Forms.CheckBox()
        Me.aff_limite_a_mini = New System.Windows.Forms.TextBox()
        Me.Check2_5 = New System.Windows.Forms.CheckBox()
        Me.aff_limite_a_maxi = New System.Windows.Forms.TextBox()
        Me.GroupBox1_2 = New System.Windows.Forms.GroupBox()
        Me.nb_total_simulations = New System.Windows.Forms.TextBox()
        Me.nb_simulation_10 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_9 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_8 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_7 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_6 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_5 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_4 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_3 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_2 = New System.Windows.Forms.TextBox()
        Me.nb_simulation_1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_2950 = New System.Windows.Forms.Label()
        Me.mini_1 = New System.Windows.Forms.TextBox()
        Me.maxi_1 = New System.Windows.Forms.TextBox()
        Me.increment_1 = New System.Windows.Forms.TextBox()
        Me.mini_2 = New System.Windows.Forms.TextBox()
        Me.maxi_2 = New System.Windows.Forms.TextBox()
        Me.increment_2 = New System.Windows.Forms.TextBox()
        Me.mini_3 = New System.Windows.Forms.TextBox()
        Me.maxi_3 = New System.Windows.Forms.TextBox()
        Me.increment_3 = New System.Windows.Forms.TextBox()
        Me.Check1_1 = New System.Windows.Forms.CheckBox()
        Me.Check1_2 = New System.Windows.Forms.CheckBox()
        Me.Check1_3 = New System.Windows.Forms.CheckBox()
        Me.Check1_8 = New System.Windows.Forms.CheckBox()
        Me.increment_8 = New System.Windows.Forms.TextBox()
        Me.maxi_8 = New System.Windows.Forms.TextBox()
        Me.mini_8 = New System.Windows.Forms.TextBox()
        Me.Check1_9 = New System.Windows.Forms.CheckBox()
        Me.increment_9 = New System.Windows.Forms.TextBox()
        Me.maxi_9 = New System.Windows.Forms.TextBox()
        Me.mini_9 = New System.Windows.Forms.TextBox()
        Me.Check1_4 = New System.Windows.Forms.CheckBox()
        Me.increment_4 = New System.Windows.Forms.TextBox()
        Me.maxi_4 = New System.Windows.Forms.TextBox()
        Me.mini_4 = New System.Windows.Forms.TextBox()
        Me.Check1_5 = New System.Windows.Forms.CheckBox()
        Me.increment_5 = New System.Windows.Forms.TextBox()
        Me.maxi_5 = New System.Windows.Forms.TextBox()
        Me.mini_5 = New System.Windows.Forms.TextBox()
        Me.Check1_6 = New System.Windows.Forms.CheckBox()
        Me.increment_6 = New System.Windows.Forms.TextBox()
        Me.maxi_6 = New System.Windows.Forms.TextBox()
        Me.mini_6 = New System.Windows.Forms.TextBox()
        Me.Check1_7 = New System.Windows.Forms.CheckBox()
        Me.increment_7 = New System.Windows.Forms.TextBox()
        Me.maxi_7 = New System.Windows.Forms.TextBox()
        Me.mini_7 = New System.Windows.Forms.TextBox()
        Me.mini_10 = New System.Windows.Forms.TextBox()
        Me.maxi_10 = New System.Windows.Forms.TextBox()
        Me.increment_10 = New System.Windows.Forms.TextBox()
        Me.Check1_10 = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_2944 = New System.Windows.Forms.Label()
        Me.affichage_texte_2946 = New System.Windows.Forms.Label()
        Me.affichage_texte_2948 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1_1 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte1_3420 = New System.Windows.Forms.Label()
        Me.aff_C2 = New System.Windows.Forms.TextBox()
        Me.aff_jeu_entraxe = New System.Windows.Forms.TextBox()
        Me.aff_beta = New System.Windows.Forms.TextBox()
        Me.aff_alphan = New System.Windows.Forms.TextBox()
        Me.aff_mn = New System.Windows.Forms.TextBox()
        Me.aff_b2 = New System.Windows.Forms.TextBox()
        Me.aff_b1 = New System.Windows.Forms.TextBox()
        Me.aff_C_rf = New System.Windows.Forms.TextBox()
        Me.aff_hf = New System.Windows.Forms.TextBox()
        Me.aff_ha = New System.Windows.Forms.TextBox()
        Me.aff_x2 = New System.Windows.Forms.TextBox()
        Me.aff_x1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3088 = New System.Windows.Forms.Label()
        Me.affichage_texte_3420 = New System.Windows.Forms.Label()
        Me.affichage_texte_3030 = New System.Windows.Forms.Label()
        Me.affichage_texte_3032 = New System.Windows.Forms.Label()
        Me.affichage_texte_3002 = New System.Windows.Forms.Label()
        Me.affichage_texte_3047 = New System.Windows.Forms.Label()
        Me.affichage_texte_3006 = New System.Windows.Forms.Label()
        Me.affichage_texte_3048 = New System.Windows.Forms.Label()
        Me.affichage_texte_3010 = New System.Windows.Forms.Label()
        Me.affichage_texte_3012 = New System.Windows.Forms.Label()
        Me.aff_Z2 = New System.Windows.Forms.TextBox()
        Me.aff_Z1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte_1221 = New System.Windows.Forms.Label()
        Me.Button1_1 = New System.Windows.Forms.Button()
        Me.affichage_texte_3000 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button4_2 = New System.Windows.Forms.Button()
        Me.Picture_graph.SuspendLayout()
        CType(Me.grille2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3_1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grille1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2_1.SuspendLayout()
        Me.GroupBox1_2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1_1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Picture_graph
        '
        Me.Picture_graph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.Picture_graph.AutoScroll = True
        Me.Picture_graph.BackColor = System.Drawing.Color.White
        Me.Picture_graph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture_graph.Controls.Add(Me.grille2)
        Me.Picture_graph.Controls.Add(Me.Panel2)
        Me.Picture_graph.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Picture_graph.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture_graph.Location = New System.Drawing.Point(70, 10)
        Me.Picture_graph.Name = "Picture_graph"
        Me.Picture_graph.Size = New System.Drawing.Size(1210, 520)
        Me.Picture_graph.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.Picture_graph, "Cliquez sur un point pour voir ses résultats")
        '
        'grille2
        '
        Me.grille2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grille2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grille2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grille2.Cursor = System.Windows.Forms.Cursors.SizeAll
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grille2.DefaultCellStyle = DataGridViewCellStyle14
        Me.grille2.GridColor = System.Drawing.Color.Black
        Me.grille2.Location = New System.Drawing.Point(700, 80)
        Me.grille2.MultiSelect = False
        Me.grille2.Name = "grille2"
        Me.grille2.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grille2.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grille2.RowHeadersVisible = False
        Me.grille2.RowHeadersWidth = 51
        Me.grille2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grille2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grille2.Size = New System.Drawing.Size(200, 300)
        Me.grille2.TabIndex = 256
        Me.ToolTip1.SetToolTip(Me.grille2, "To erase: Double click ")
        Me.grille2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Shape4_111)
        Me.Panel2.Controls.Add(Me.Button4_1)
        Me.Panel2.Controls.Add(Me.affichage_texte2_2952)
        Me.Panel2.Controls.Add(Me.Check4_8)
        Me.Panel2.Controls.Add(Me.Shape4_82)
        Me.Panel2.Controls.Add(Me.Shape4_1)
        Me.Panel2.Controls.Add(Me.Shape4_81)
        Me.Panel2.Controls.Add(Me.Check4_5)
        Me.Panel2.Controls.Add(Me.Check4_11)
        Me.Panel2.Controls.Add(Me.Shape4_2)
        Me.Panel2.Controls.Add(Me.Shape4_92)
        Me.Panel2.Controls.Add(Me.Shape4_5)
        Me.Panel2.Controls.Add(Me.Check4_10)
        Me.Panel2.Controls.Add(Me.Shape4_31)
        Me.Panel2.Controls.Add(Me.Shape4_91)
        Me.Panel2.Controls.Add(Me.Check4_0)
        Me.Panel2.Controls.Add(Me.Check4_9)
        Me.Panel2.Controls.Add(Me.Check4_4)
        Me.Panel2.Controls.Add(Me.Shape4_101)
        Me.Panel2.Controls.Add(Me.Shape4_7)
        Me.Panel2.Controls.Add(Me.Shape4_41)
        Me.Panel2.Controls.Add(Me.Check4_12)
        Me.Panel2.Controls.Add(Me.Check4_3)
        Me.Panel2.Controls.Add(Me.Shape4_6)
        Me.Panel2.Controls.Add(Me.Shape4_32)
        Me.Panel2.Controls.Add(Me.Check4_7)
        Me.Panel2.Controls.Add(Me.Check4_2)
        Me.Panel2.Controls.Add(Me.Check4_6)
        Me.Panel2.Controls.Add(Me.Shape4_42)
        Me.Panel2.Controls.Add(Me.Check4_1)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel2.Location = New System.Drawing.Point(19, 149)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(430, 350)
        Me.Panel2.TabIndex = 253
        Me.ToolTip1.SetToolTip(Me.Panel2, "To erase: Double click ")
        '
        'Shape4_111
        '
        Me.Shape4_111.BackColor = System.Drawing.Color.Red
        Me.Shape4_111.Location = New System.Drawing.Point(40, 250)
        Me.Shape4_111.Name = "Shape4_111"
        Me.Shape4_111.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_111.TabIndex = 33
        '
        'Button4_1
        '
        Me.Button4_1.Location = New System.Drawing.Point(160, 310)
        Me.Button4_1.Name = "Button4_1"
        Me.Button4_1.Size = New System.Drawing.Size(100, 30)
        Me.Button4_1.TabIndex = 32
        Me.Button4_1.Text = "2062 effacer"
        Me.Button4_1.UseVisualStyleBackColor = True
        '
        'affichage_texte2_2952
        '
        Me.affichage_texte2_2952.AutoSize = True
        Me.affichage_texte2_2952.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte2_2952.Name = "affichage_texte2_2952"
        Me.affichage_texte2_2952.Size = New System.Drawing.Size(160, 16)
        Me.affichage_texte2_2952.TabIndex = 31
        Me.affichage_texte2_2952.Text = "2952 Résultats à analyser"
        '
        'Check4_8
        '
        Me.Check4_8.BackColor = System.Drawing.Color.Transparent
        Me.Check4_8.Checked = True
        Me.Check4_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_8.Location = New System.Drawing.Point(70, 190)
        Me.Check4_8.Name = "Check4_8"
        Me.Check4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_8.Size = New System.Drawing.Size(350, 20)
        Me.Check4_8.TabIndex = 10
        Me.Check4_8.Text = "3080 Jeu de fond de dent (jf1 - jf2)"
        Me.Check4_8.UseVisualStyleBackColor = False
        '
        'Shape4_82
        '
        Me.Shape4_82.BackColor = System.Drawing.Color.Red
        Me.Shape4_82.Location = New System.Drawing.Point(50, 190)
        Me.Shape4_82.Name = "Shape4_82"
        Me.Shape4_82.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_82.TabIndex = 20
        '
        'Shape4_1
        '
        Me.Shape4_1.BackColor = System.Drawing.Color.Red
        Me.Shape4_1.Location = New System.Drawing.Point(40, 50)
        Me.Shape4_1.Name = "Shape4_1"
        Me.Shape4_1.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_1.TabIndex = 29
        '
        'Shape4_81
        '
        Me.Shape4_81.BackColor = System.Drawing.Color.Red
        Me.Shape4_81.Location = New System.Drawing.Point(30, 190)
        Me.Shape4_81.Name = "Shape4_81"
        Me.Shape4_81.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_81.TabIndex = 19
        '
        'Check4_5
        '
        Me.Check4_5.BackColor = System.Drawing.Color.Transparent
        Me.Check4_5.Checked = True
        Me.Check4_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_5.Location = New System.Drawing.Point(70, 130)
        Me.Check4_5.Name = "Check4_5"
        Me.Check4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_5.Size = New System.Drawing.Size(350, 20)
        Me.Check4_5.TabIndex = 7
        Me.Check4_5.Text = "3055 Interférence"
        Me.Check4_5.UseVisualStyleBackColor = False
        '
        'Check4_11
        '
        Me.Check4_11.BackColor = System.Drawing.Color.Transparent
        Me.Check4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_11.Location = New System.Drawing.Point(70, 250)
        Me.Check4_11.Name = "Check4_11"
        Me.Check4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_11.Size = New System.Drawing.Size(350, 20)
        Me.Check4_11.TabIndex = 13
        Me.Check4_11.Text = "3128 Rendement dentures si pignon moteur"
        Me.Check4_11.UseVisualStyleBackColor = False
        '
        'Shape4_2
        '
        Me.Shape4_2.BackColor = System.Drawing.Color.Red
        Me.Shape4_2.Location = New System.Drawing.Point(40, 70)
        Me.Shape4_2.Name = "Shape4_2"
        Me.Shape4_2.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_2.TabIndex = 28
        '
        'Shape4_92
        '
        Me.Shape4_92.BackColor = System.Drawing.Color.Red
        Me.Shape4_92.Location = New System.Drawing.Point(50, 210)
        Me.Shape4_92.Name = "Shape4_92"
        Me.Shape4_92.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_92.TabIndex = 18
        '
        'Shape4_5
        '
        Me.Shape4_5.BackColor = System.Drawing.Color.Red
        Me.Shape4_5.Location = New System.Drawing.Point(40, 130)
        Me.Shape4_5.Name = "Shape4_5"
        Me.Shape4_5.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_5.TabIndex = 23
        '
        'Check4_10
        '
        Me.Check4_10.BackColor = System.Drawing.Color.Transparent
        Me.Check4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_10.Location = New System.Drawing.Point(70, 230)
        Me.Check4_10.Name = "Check4_10"
        Me.Check4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_10.Size = New System.Drawing.Size(350, 20)
        Me.Check4_10.TabIndex = 12
        Me.Check4_10.Text = "3405 Contrainte pression superf. (Sigma H0)"
        Me.Check4_10.UseVisualStyleBackColor = False
        '
        'Shape4_31
        '
        Me.Shape4_31.BackColor = System.Drawing.Color.Red
        Me.Shape4_31.Location = New System.Drawing.Point(30, 90)
        Me.Shape4_31.Name = "Shape4_31"
        Me.Shape4_31.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_31.TabIndex = 27
        '
        'Shape4_91
        '
        Me.Shape4_91.BackColor = System.Drawing.Color.Red
        Me.Shape4_91.Location = New System.Drawing.Point(30, 210)
        Me.Shape4_91.Name = "Shape4_91"
        Me.Shape4_91.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_91.TabIndex = 17
        '
        'Check4_0
        '
        Me.Check4_0.BackColor = System.Drawing.Color.Transparent
        Me.Check4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_0.Location = New System.Drawing.Point(70, 290)
        Me.Check4_0.Name = "Check4_0"
        Me.Check4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_0.Size = New System.Drawing.Size(350, 20)
        Me.Check4_0.TabIndex = 30
        Me.Check4_0.Text = "2928 Afficher l'ensemble des critères"
        Me.Check4_0.UseVisualStyleBackColor = False
        '
        'Check4_9
        '
        Me.Check4_9.BackColor = System.Drawing.Color.Transparent
        Me.Check4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_9.Location = New System.Drawing.Point(70, 210)
        Me.Check4_9.Name = "Check4_9"
        Me.Check4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_9.Size = New System.Drawing.Size(350, 20)
        Me.Check4_9.TabIndex = 11
        Me.Check4_9.Text = "3400 Contrainte flexion (SigmaF0 1 - SigmaF0 2)"
        Me.Check4_9.UseVisualStyleBackColor = False
        '
        'Check4_4
        '
        Me.Check4_4.BackColor = System.Drawing.Color.Transparent
        Me.Check4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_4.Location = New System.Drawing.Point(70, 110)
        Me.Check4_4.Name = "Check4_4"
        Me.Check4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_4.Size = New System.Drawing.Size(350, 20)
        Me.Check4_4.TabIndex = 6
        Me.Check4_4.Text = "3070 Longueur approche et retraite (AI - IB)"
        Me.Check4_4.UseVisualStyleBackColor = False
        '
        'Shape4_101
        '
        Me.Shape4_101.BackColor = System.Drawing.Color.Red
        Me.Shape4_101.Location = New System.Drawing.Point(40, 230)
        Me.Shape4_101.Name = "Shape4_101"
        Me.Shape4_101.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_101.TabIndex = 15
        '
        'Shape4_7
        '
        Me.Shape4_7.BackColor = System.Drawing.Color.Red
        Me.Shape4_7.Location = New System.Drawing.Point(40, 170)
        Me.Shape4_7.Name = "Shape4_7"
        Me.Shape4_7.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_7.TabIndex = 22
        '
        'Shape4_41
        '
        Me.Shape4_41.BackColor = System.Drawing.Color.Red
        Me.Shape4_41.Location = New System.Drawing.Point(30, 110)
        Me.Shape4_41.Name = "Shape4_41"
        Me.Shape4_41.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_41.TabIndex = 26
        '
        'Check4_12
        '
        Me.Check4_12.BackColor = System.Drawing.Color.Transparent
        Me.Check4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_12.Enabled = False
        Me.Check4_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_12.Location = New System.Drawing.Point(70, 270)
        Me.Check4_12.Name = "Check4_12"
        Me.Check4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_12.Size = New System.Drawing.Size(350, 20)
        Me.Check4_12.TabIndex = 14
        Me.Check4_12.UseVisualStyleBackColor = False
        Me.Check4_12.Visible = False
        '
        'Check4_3
        '
        Me.Check4_3.BackColor = System.Drawing.Color.Transparent
        Me.Check4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_3.Location = New System.Drawing.Point(70, 90)
        Me.Check4_3.Name = "Check4_3"
        Me.Check4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_3.Size = New System.Drawing.Size(350, 20)
        Me.Check4_3.TabIndex = 5
        Me.Check4_3.Text = "3074 Glissement spécifique maxi (gs1 - gs2)"
        Me.Check4_3.UseVisualStyleBackColor = False
        '
        'Shape4_6
        '
        Me.Shape4_6.BackColor = System.Drawing.Color.Red
        Me.Shape4_6.Location = New System.Drawing.Point(40, 150)
        Me.Shape4_6.Name = "Shape4_6"
        Me.Shape4_6.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_6.TabIndex = 21
        '
        'Shape4_32
        '
        Me.Shape4_32.BackColor = System.Drawing.Color.Red
        Me.Shape4_32.Location = New System.Drawing.Point(50, 90)
        Me.Shape4_32.Name = "Shape4_32"
        Me.Shape4_32.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_32.TabIndex = 25
        '
        'Check4_7
        '
        Me.Check4_7.BackColor = System.Drawing.Color.Transparent
        Me.Check4_7.Checked = True
        Me.Check4_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_7.Location = New System.Drawing.Point(70, 170)
        Me.Check4_7.Name = "Check4_7"
        Me.Check4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_7.Size = New System.Drawing.Size(350, 20)
        Me.Check4_7.TabIndex = 9
        Me.Check4_7.Text = "3066 Jeu de battement"
        Me.Check4_7.UseVisualStyleBackColor = False
        '
        'Check4_2
        '
        Me.Check4_2.BackColor = System.Drawing.Color.Transparent
        Me.Check4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_2.Location = New System.Drawing.Point(70, 70)
        Me.Check4_2.Name = "Check4_2"
        Me.Check4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_2.Size = New System.Drawing.Size(350, 20)
        Me.Check4_2.TabIndex = 4
        Me.Check4_2.Text = "3060 Rapport de conduite total"
        Me.Check4_2.UseVisualStyleBackColor = False
        '
        'Check4_6
        '
        Me.Check4_6.BackColor = System.Drawing.Color.Transparent
        Me.Check4_6.Checked = True
        Me.Check4_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_6.Location = New System.Drawing.Point(70, 150)
        Me.Check4_6.Name = "Check4_6"
        Me.Check4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_6.Size = New System.Drawing.Size(350, 20)
        Me.Check4_6.TabIndex = 8
        Me.Check4_6.Text = "3050 Entraxe minimum possible"
        Me.Check4_6.UseVisualStyleBackColor = False
        '
        'Shape4_42
        '
        Me.Shape4_42.BackColor = System.Drawing.Color.Red
        Me.Shape4_42.Location = New System.Drawing.Point(50, 110)
        Me.Shape4_42.Name = "Shape4_42"
        Me.Shape4_42.Size = New System.Drawing.Size(13, 13)
        Me.Shape4_42.TabIndex = 24
        '
        'Check4_1
        '
        Me.Check4_1.BackColor = System.Drawing.Color.Transparent
        Me.Check4_1.Checked = True
        Me.Check4_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4_1.Location = New System.Drawing.Point(70, 50)
        Me.Check4_1.Name = "Check4_1"
        Me.Check4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4_1.Size = New System.Drawing.Size(350, 20)
        Me.Check4_1.TabIndex = 3
        Me.Check4_1.Text = "3056 Rapport de conduite apparent"
        Me.Check4_1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(50, 550)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Zoom XY :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_2940
        '
        Me.affichage_texte_2940.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_2940.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2940.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2940.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2940.Image = CType(resources.GetObject("affichage_texte_2940.Image"), System.Drawing.Image)
        Me.affichage_texte_2940.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.affichage_texte_2940.Location = New System.Drawing.Point(10, 570)
        Me.affichage_texte_2940.Name = "affichage_texte_2940"
        Me.affichage_texte_2940.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2940.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte_2940.TabIndex = 116
        Me.affichage_texte_2940.Text = "2940 Y -  Valeurs calculées pour chaque simulation"
        Me.affichage_texte_2940.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_2942
        '
        Me.affichage_texte_2942.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_2942.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2942.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2942.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte_2942.Image = CType(resources.GetObject("affichage_texte_2942.Image"), System.Drawing.Image)
        Me.affichage_texte_2942.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.affichage_texte_2942.Location = New System.Drawing.Point(10, 590)
        Me.affichage_texte_2942.Name = "affichage_texte_2942"
        Me.affichage_texte_2942.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2942.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte_2942.TabIndex = 115
        Me.affichage_texte_2942.Text = "2942 No de repère pour chaque simulation"
        Me.affichage_texte_2942.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(70, 530)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(1209, 56)
        Me.TrackBar1.TabIndex = 119
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 10
        '
        'TrackBar2
        '
        Me.TrackBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TrackBar2.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(10, 10)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBar2.RightToLeftLayout = True
        Me.TrackBar2.Size = New System.Drawing.Size(56, 520)
        Me.TrackBar2.TabIndex = 120
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar2.Value = 90
        '
        'GroupBox3_1
        '
        Me.GroupBox3_1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3_1.Controls.Add(Me.Button3_2)
        Me.GroupBox3_1.Controls.Add(Me.Button3_3)
        Me.GroupBox3_1.Controls.Add(Me.Panel1)
        Me.GroupBox3_1.Controls.Add(Me.grille1)
        Me.GroupBox3_1.Controls.Add(Me.affichage_texte_2938)
        Me.GroupBox3_1.Controls.Add(Me.nb_simul_realise)
        Me.GroupBox3_1.Controls.Add(Me.nb_simul_retenu)
        Me.GroupBox3_1.Controls.Add(Me.affichage_texte_2936)
        Me.GroupBox3_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3_1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3_1.Name = "GroupBox3_1"
        Me.GroupBox3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3_1.Size = New System.Drawing.Size(1286, 611)
        Me.GroupBox3_1.TabIndex = 1
        Me.GroupBox3_1.TabStop = False
        Me.GroupBox3_1.Text = "2925 Résultat des simulations"
        '
        'Button3_2
        '
        Me.Button3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3_2.Image = CType(resources.GetObject("Button3_2.Image"), System.Drawing.Image)
        Me.Button3_2.Location = New System.Drawing.Point(1040, 560)
        Me.Button3_2.Name = "Button3_2"
        Me.Button3_2.Size = New System.Drawing.Size(40, 40)
        Me.Button3_2.TabIndex = 255
        Me.Button3_2.UseVisualStyleBackColor = True
        '
        'Button3_3
        '
        Me.Button3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3_3.BackColor = System.Drawing.Color.Transparent
        Me.Button3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3_3.Image = CType(resources.GetObject("Button3_3.Image"), System.Drawing.Image)
        Me.Button3_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3_3.Location = New System.Drawing.Point(1120, 566)
        Me.Button3_3.Name = "Button3_3"
        Me.Button3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3_3.Size = New System.Drawing.Size(150, 30)
        Me.Button3_3.TabIndex = 251
        Me.Button3_3.Text = "1800 Export"
        Me.ToolTip1.SetToolTip(Me.Button3_3, "Exporter toutes les valeurs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pour une utilisation sur tableur.")
        Me.Button3_3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Shape3_111)
        Me.Panel1.Controls.Add(Me.Button3_1)
        Me.Panel1.Controls.Add(Me.affichage_texte1_2952)
        Me.Panel1.Controls.Add(Me.Check3_8)
        Me.Panel1.Controls.Add(Me.Shape3_82)
        Me.Panel1.Controls.Add(Me.Shape3_1)
        Me.Panel1.Controls.Add(Me.Shape3_81)
        Me.Panel1.Controls.Add(Me.Check3_5)
        Me.Panel1.Controls.Add(Me.Check3_11)
        Me.Panel1.Controls.Add(Me.Shape3_2)
        Me.Panel1.Controls.Add(Me.Shape3_92)
        Me.Panel1.Controls.Add(Me.Shape3_5)
        Me.Panel1.Controls.Add(Me.Check3_10)
        Me.Panel1.Controls.Add(Me.Shape3_31)
        Me.Panel1.Controls.Add(Me.Shape3_91)
        Me.Panel1.Controls.Add(Me.Check3_0)
        Me.Panel1.Controls.Add(Me.Check3_9)
        Me.Panel1.Controls.Add(Me.Check3_4)
        Me.Panel1.Controls.Add(Me.Shape3_101)
        Me.Panel1.Controls.Add(Me.Shape3_7)
        Me.Panel1.Controls.Add(Me.Shape3_41)
        Me.Panel1.Controls.Add(Me.Check3_12)
        Me.Panel1.Controls.Add(Me.Check3_3)
        Me.Panel1.Controls.Add(Me.Shape3_6)
        Me.Panel1.Controls.Add(Me.Shape3_32)
        Me.Panel1.Controls.Add(Me.Check3_7)
        Me.Panel1.Controls.Add(Me.Check3_2)
        Me.Panel1.Controls.Add(Me.Check3_6)
        Me.Panel1.Controls.Add(Me.Shape3_42)
        Me.Panel1.Controls.Add(Me.Check3_1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel1.Location = New System.Drawing.Point(750, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 350)
        Me.Panel1.TabIndex = 32
        '
        'Shape3_111
        '
        Me.Shape3_111.BackColor = System.Drawing.Color.Red
        Me.Shape3_111.Location = New System.Drawing.Point(40, 250)
        Me.Shape3_111.Name = "Shape3_111"
        Me.Shape3_111.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_111.TabIndex = 34
        '
        'Button3_1
        '
        Me.Button3_1.Location = New System.Drawing.Point(170, 310)
        Me.Button3_1.Name = "Button3_1"
        Me.Button3_1.Size = New System.Drawing.Size(100, 30)
        Me.Button3_1.TabIndex = 33
        Me.Button3_1.Text = "2062 effacer"
        Me.Button3_1.UseVisualStyleBackColor = True
        '
        'affichage_texte1_2952
        '
        Me.affichage_texte1_2952.AutoSize = True
        Me.affichage_texte1_2952.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte1_2952.Name = "affichage_texte1_2952"
        Me.affichage_texte1_2952.Size = New System.Drawing.Size(160, 16)
        Me.affichage_texte1_2952.TabIndex = 31
        Me.affichage_texte1_2952.Text = "2952 Résultats à analyser"
        '
        'Check3_8
        '
        Me.Check3_8.BackColor = System.Drawing.Color.Transparent
        Me.Check3_8.Checked = True
        Me.Check3_8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_8.Location = New System.Drawing.Point(70, 190)
        Me.Check3_8.Name = "Check3_8"
        Me.Check3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_8.Size = New System.Drawing.Size(350, 20)
        Me.Check3_8.TabIndex = 10
        Me.Check3_8.Text = "3080 Jeu de fond de dent (jf1 - jf2)"
        Me.Check3_8.UseVisualStyleBackColor = False
        '
        'Shape3_82
        '
        Me.Shape3_82.BackColor = System.Drawing.Color.Red
        Me.Shape3_82.Location = New System.Drawing.Point(50, 190)
        Me.Shape3_82.Name = "Shape3_82"
        Me.Shape3_82.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_82.TabIndex = 20
        '
        'Shape3_1
        '
        Me.Shape3_1.BackColor = System.Drawing.Color.Red
        Me.Shape3_1.Location = New System.Drawing.Point(40, 50)
        Me.Shape3_1.Name = "Shape3_1"
        Me.Shape3_1.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_1.TabIndex = 29
        '
        'Shape3_81
        '
        Me.Shape3_81.BackColor = System.Drawing.Color.Red
        Me.Shape3_81.Location = New System.Drawing.Point(30, 190)
        Me.Shape3_81.Name = "Shape3_81"
        Me.Shape3_81.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_81.TabIndex = 19
        '
        'Check3_5
        '
        Me.Check3_5.BackColor = System.Drawing.Color.Transparent
        Me.Check3_5.Checked = True
        Me.Check3_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_5.Location = New System.Drawing.Point(70, 130)
        Me.Check3_5.Name = "Check3_5"
        Me.Check3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_5.Size = New System.Drawing.Size(350, 20)
        Me.Check3_5.TabIndex = 7
        Me.Check3_5.Text = "3055 Interférence"
        Me.Check3_5.UseVisualStyleBackColor = False
        '
        'Check3_11
        '
        Me.Check3_11.BackColor = System.Drawing.Color.Transparent
        Me.Check3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_11.Location = New System.Drawing.Point(70, 250)
        Me.Check3_11.Name = "Check3_11"
        Me.Check3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_11.Size = New System.Drawing.Size(350, 20)
        Me.Check3_11.TabIndex = 13
        Me.Check3_11.Text = "3128 Rendement dentures si pignon moteur"
        Me.Check3_11.UseVisualStyleBackColor = False
        '
        'Shape3_2
        '
        Me.Shape3_2.BackColor = System.Drawing.Color.Red
        Me.Shape3_2.Location = New System.Drawing.Point(40, 70)
        Me.Shape3_2.Name = "Shape3_2"
        Me.Shape3_2.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_2.TabIndex = 28
        '
        'Shape3_92
        '
        Me.Shape3_92.BackColor = System.Drawing.Color.Red
        Me.Shape3_92.Location = New System.Drawing.Point(50, 210)
        Me.Shape3_92.Name = "Shape3_92"
        Me.Shape3_92.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_92.TabIndex = 18
        '
        'Shape3_5
        '
        Me.Shape3_5.BackColor = System.Drawing.Color.Red
        Me.Shape3_5.Location = New System.Drawing.Point(40, 130)
        Me.Shape3_5.Name = "Shape3_5"
        Me.Shape3_5.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_5.TabIndex = 23
        '
        'Check3_10
        '
        Me.Check3_10.BackColor = System.Drawing.Color.Transparent
        Me.Check3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_10.Location = New System.Drawing.Point(70, 230)
        Me.Check3_10.Name = "Check3_10"
        Me.Check3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_10.Size = New System.Drawing.Size(350, 20)
        Me.Check3_10.TabIndex = 12
        Me.Check3_10.Text = "3405 Contrainte pression superf. (Sigma H0)"
        Me.Check3_10.UseVisualStyleBackColor = False
        '
        'Shape3_31
        '
        Me.Shape3_31.BackColor = System.Drawing.Color.Red
        Me.Shape3_31.Location = New System.Drawing.Point(30, 90)
        Me.Shape3_31.Name = "Shape3_31"
        Me.Shape3_31.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_31.TabIndex = 27
        '
        'Shape3_91
        '
        Me.Shape3_91.BackColor = System.Drawing.Color.Red
        Me.Shape3_91.Location = New System.Drawing.Point(30, 210)
        Me.Shape3_91.Name = "Shape3_91"
        Me.Shape3_91.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_91.TabIndex = 17
        '
        'Check3_0
        '
        Me.Check3_0.BackColor = System.Drawing.Color.Transparent
        Me.Check3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_0.Location = New System.Drawing.Point(70, 290)
        Me.Check3_0.Name = "Check3_0"
        Me.Check3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_0.Size = New System.Drawing.Size(350, 20)
        Me.Check3_0.TabIndex = 30
        Me.Check3_0.Text = "2928 Afficher l'ensemble des critères"
        Me.Check3_0.UseVisualStyleBackColor = False
        '
        'Check3_9
        '
        Me.Check3_9.BackColor = System.Drawing.Color.Transparent
        Me.Check3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_9.Location = New System.Drawing.Point(70, 210)
        Me.Check3_9.Name = "Check3_9"
        Me.Check3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_9.Size = New System.Drawing.Size(350, 20)
        Me.Check3_9.TabIndex = 11
        Me.Check3_9.Text = "3400 Contrainte flexion (SigmaF0 1 - SigmaF0 2)"
        Me.Check3_9.UseVisualStyleBackColor = False
        '
        'Check3_4
        '
        Me.Check3_4.BackColor = System.Drawing.Color.Transparent
        Me.Check3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_4.Location = New System.Drawing.Point(70, 110)
        Me.Check3_4.Name = "Check3_4"
        Me.Check3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_4.Size = New System.Drawing.Size(350, 20)
        Me.Check3_4.TabIndex = 6
        Me.Check3_4.Text = "3070 Longueur approche et retraite (AI - IB)"
        Me.Check3_4.UseVisualStyleBackColor = False
        '
        'Shape3_101
        '
        Me.Shape3_101.BackColor = System.Drawing.Color.Red
        Me.Shape3_101.Location = New System.Drawing.Point(40, 230)
        Me.Shape3_101.Name = "Shape3_101"
        Me.Shape3_101.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_101.TabIndex = 15
        '
        'Shape3_7
        '
        Me.Shape3_7.BackColor = System.Drawing.Color.Red
        Me.Shape3_7.Location = New System.Drawing.Point(40, 170)
        Me.Shape3_7.Name = "Shape3_7"
        Me.Shape3_7.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_7.TabIndex = 22
        '
        'Shape3_41
        '
        Me.Shape3_41.BackColor = System.Drawing.Color.Red
        Me.Shape3_41.Location = New System.Drawing.Point(30, 110)
        Me.Shape3_41.Name = "Shape3_41"
        Me.Shape3_41.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_41.TabIndex = 26
        '
        'Check3_12
        '
        Me.Check3_12.BackColor = System.Drawing.Color.Transparent
        Me.Check3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_12.Enabled = False
        Me.Check3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_12.Location = New System.Drawing.Point(70, 270)
        Me.Check3_12.Name = "Check3_12"
        Me.Check3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_12.Size = New System.Drawing.Size(350, 20)
        Me.Check3_12.TabIndex = 14
        Me.Check3_12.UseVisualStyleBackColor = False
        Me.Check3_12.Visible = False
        '
        'Check3_3
        '
        Me.Check3_3.BackColor = System.Drawing.Color.Transparent
        Me.Check3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_3.Location = New System.Drawing.Point(70, 90)
        Me.Check3_3.Name = "Check3_3"
        Me.Check3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_3.Size = New System.Drawing.Size(350, 20)
        Me.Check3_3.TabIndex = 5
        Me.Check3_3.Text = "3074 Glissement spécifique maxi (gs1 - gs2)"
        Me.Check3_3.UseVisualStyleBackColor = False
        '
        'Shape3_6
        '
        Me.Shape3_6.BackColor = System.Drawing.Color.Red
        Me.Shape3_6.Location = New System.Drawing.Point(40, 150)
        Me.Shape3_6.Name = "Shape3_6"
        Me.Shape3_6.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_6.TabIndex = 21
        '
        'Shape3_32
        '
        Me.Shape3_32.BackColor = System.Drawing.Color.Red
        Me.Shape3_32.Location = New System.Drawing.Point(50, 90)
        Me.Shape3_32.Name = "Shape3_32"
        Me.Shape3_32.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_32.TabIndex = 25
        '
        'Check3_7
        '
        Me.Check3_7.BackColor = System.Drawing.Color.Transparent
        Me.Check3_7.Checked = True
        Me.Check3_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_7.Location = New System.Drawing.Point(70, 170)
        Me.Check3_7.Name = "Check3_7"
        Me.Check3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_7.Size = New System.Drawing.Size(350, 20)
        Me.Check3_7.TabIndex = 9
        Me.Check3_7.Text = "3066 Jeu de battement"
        Me.Check3_7.UseVisualStyleBackColor = False
        '
        'Check3_2
        '
        Me.Check3_2.BackColor = System.Drawing.Color.Transparent
        Me.Check3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_2.Location = New System.Drawing.Point(70, 70)
        Me.Check3_2.Name = "Check3_2"
        Me.Check3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_2.Size = New System.Drawing.Size(350, 20)
        Me.Check3_2.TabIndex = 4
        Me.Check3_2.Text = "3060 Rapport de conduite total"
        Me.Check3_2.UseVisualStyleBackColor = False
        '
        'Check3_6
        '
        Me.Check3_6.BackColor = System.Drawing.Color.Transparent
        Me.Check3_6.Checked = True
        Me.Check3_6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_6.Location = New System.Drawing.Point(70, 150)
        Me.Check3_6.Name = "Check3_6"
        Me.Check3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_6.Size = New System.Drawing.Size(350, 20)
        Me.Check3_6.TabIndex = 8
        Me.Check3_6.Text = "3050 Entraxe minimum possible"
        Me.Check3_6.UseVisualStyleBackColor = False
        '
        'Shape3_42
        '
        Me.Shape3_42.BackColor = System.Drawing.Color.Red
        Me.Shape3_42.Location = New System.Drawing.Point(50, 110)
        Me.Shape3_42.Name = "Shape3_42"
        Me.Shape3_42.Size = New System.Drawing.Size(13, 13)
        Me.Shape3_42.TabIndex = 24
        '
        'Check3_1
        '
        Me.Check3_1.BackColor = System.Drawing.Color.Transparent
        Me.Check3_1.Checked = True
        Me.Check3_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3_1.Location = New System.Drawing.Point(70, 50)
        Me.Check3_1.Name = "Check3_1"
        Me.Check3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3_1.Size = New System.Drawing.Size(350, 20)
        Me.Check3_1.TabIndex = 3
        Me.Check3_1.Text = "3056 Rapport de conduite apparent"
        Me.Check3_1.UseVisualStyleBackColor = False
        '
        'grille1
        '
        Me.grille1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grille1.AllowUserToAddRows = False
        Me.grille1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grille1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grille1.Location = New System.Drawing.Point(3, 18)
        Me.grille1.Name = "grille1"
        Me.grille1.RowHeadersWidth = 51
        Me.grille1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grille1.Size = New System.Drawing.Size(1280, 526)
        Me.grille1.TabIndex = 48
        '
        'affichage_texte_2938
        '
        Me.affichage_texte_2938.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_2938.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2938.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2938.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2938.Location = New System.Drawing.Point(580, 566)
        Me.affichage_texte_2938.Name = "affichage_texte_2938"
        Me.affichage_texte_2938.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2938.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_2938.TabIndex = 17
        Me.affichage_texte_2938.Text = "2938 Nombre de simulations retenues"
        Me.affichage_texte_2938.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nb_simul_realise
        '
        Me.nb_simul_realise.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.nb_simul_realise.BackColor = System.Drawing.Color.White
        Me.nb_simul_realise.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nb_simul_realise.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simul_realise.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simul_realise.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nb_simul_realise.Location = New System.Drawing.Point(360, 566)
        Me.nb_simul_realise.Name = "nb_simul_realise"
        Me.nb_simul_realise.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simul_realise.Size = New System.Drawing.Size(100, 20)
        Me.nb_simul_realise.TabIndex = 16
        Me.nb_simul_realise.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nb_simul_retenu
        '
        Me.nb_simul_retenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nb_simul_retenu.BackColor = System.Drawing.Color.White
        Me.nb_simul_retenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nb_simul_retenu.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simul_retenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simul_retenu.ForeColor = System.Drawing.Color.Red
        Me.nb_simul_retenu.Location = New System.Drawing.Point(930, 566)
        Me.nb_simul_retenu.Name = "nb_simul_retenu"
        Me.nb_simul_retenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simul_retenu.Size = New System.Drawing.Size(100, 20)
        Me.nb_simul_retenu.TabIndex = 15
        Me.nb_simul_retenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_2936
        '
        Me.affichage_texte_2936.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.affichage_texte_2936.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2936.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2936.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2936.Location = New System.Drawing.Point(10, 566)
        Me.affichage_texte_2936.Name = "affichage_texte_2936"
        Me.affichage_texte_2936.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2936.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_2936.TabIndex = 2
        Me.affichage_texte_2936.Text = "2936 Nombre total de simulations réalisées"
        Me.affichage_texte_2936.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_2934
        '
        Me.affichage_texte_2934.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2934.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2934.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2934.Location = New System.Drawing.Point(130, 420)
        Me.affichage_texte_2934.Name = "affichage_texte_2934"
        Me.affichage_texte_2934.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2934.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_2934.TabIndex = 114
        Me.affichage_texte_2934.Text = "2934 Nombre total de simulations à analyser"
        Me.affichage_texte_2934.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2_1
        '
        Me.GroupBox2_1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2_1.Controls.Add(Me.Label2_9)
        Me.GroupBox2_1.Controls.Add(Me.Label2_8)
        Me.GroupBox2_1.Controls.Add(Me.Label2_81)
        Me.GroupBox2_1.Controls.Add(Me.Label2_91)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_interference)
        Me.GroupBox2_1.Controls.Add(Me.Label2_71)
        Me.GroupBox2_1.Controls.Add(Me.Label2_7)
        Me.GroupBox2_1.Controls.Add(Me.Label2_6)
        Me.GroupBox2_1.Controls.Add(Me.Label2_3)
        Me.GroupBox2_1.Controls.Add(Me.Label2_2)
        Me.GroupBox2_1.Controls.Add(Me.Label2_1)
        Me.GroupBox2_1.Controls.Add(Me.Label2_5)
        Me.GroupBox2_1.Controls.Add(Me.Label2_4)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_conduite_mini)
        Me.GroupBox2_1.Controls.Add(Me.Check2_1)
        Me.GroupBox2_1.Controls.Add(Me.Check2_10)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_gs_maxi)
        Me.GroupBox2_1.Controls.Add(Me.Check2_2)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_rap_mini)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_ecart_gs)
        Me.GroupBox2_1.Controls.Add(Me.Check2_3)
        Me.GroupBox2_1.Controls.Add(Me.Check2_6)
        Me.GroupBox2_1.Controls.Add(Me.Check2_9)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_sigmaF2_maxi)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_sigmaF1_maxi)
        Me.GroupBox2_1.Controls.Add(Me.Check2_8)
        Me.GroupBox2_1.Controls.Add(Me.Check2_7)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_sna_mini)
        Me.GroupBox2_1.Controls.Add(Me.Check2_4)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_a_mini)
        Me.GroupBox2_1.Controls.Add(Me.Check2_5)
        Me.GroupBox2_1.Controls.Add(Me.aff_limite_a_maxi)
        Me.GroupBox2_1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2_1.Location = New System.Drawing.Point(310, 10)
        Me.GroupBox2_1.Name = "GroupBox2_1"
        Me.GroupBox2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2_1.Size = New System.Drawing.Size(690, 500)
        Me.GroupBox2_1.TabIndex = 85
        Me.GroupBox2_1.TabStop = False
        Me.GroupBox2_1.Text = "2923 Définition des limitations des résultats"
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.Color.Transparent
        Me.Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_9.Location = New System.Drawing.Point(380, 290)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_9.Size = New System.Drawing.Size(20, 20)
        Me.Label2_9.TabIndex = 258
        Me.Label2_9.Text = "≤"
        Me.Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.Color.Transparent
        Me.Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_8.Location = New System.Drawing.Point(380, 260)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_8.Size = New System.Drawing.Size(20, 20)
        Me.Label2_8.TabIndex = 257
        Me.Label2_8.Text = "≤"
        Me.Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_81
        '
        Me.Label2_81.BackColor = System.Drawing.Color.Transparent
        Me.Label2_81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_81.Location = New System.Drawing.Point(510, 260)
        Me.Label2_81.Name = "Label2_81"
        Me.Label2_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_81.Size = New System.Drawing.Size(100, 20)
        Me.Label2_81.TabIndex = 256
        Me.Label2_81.Text = "1216 pignon"
        Me.Label2_81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2_91
        '
        Me.Label2_91.BackColor = System.Drawing.Color.Transparent
        Me.Label2_91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_91.Location = New System.Drawing.Point(510, 290)
        Me.Label2_91.Name = "Label2_91"
        Me.Label2_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_91.Size = New System.Drawing.Size(100, 20)
        Me.Label2_91.TabIndex = 255
        Me.Label2_91.Text = "1221 roue"
        Me.Label2_91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff_limite_interference
        '
        Me.aff_limite_interference.AcceptsReturn = True
        Me.aff_limite_interference.BackColor = System.Drawing.Color.White
        Me.aff_limite_interference.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_interference.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_interference.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_interference.HideSelection = False
        Me.aff_limite_interference.Location = New System.Drawing.Point(400, 320)
        Me.aff_limite_interference.MaxLength = 0
        Me.aff_limite_interference.Name = "aff_limite_interference"
        Me.aff_limite_interference.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_interference.Size = New System.Drawing.Size(130, 23)
        Me.aff_limite_interference.TabIndex = 254
        Me.aff_limite_interference.Text = "sans / without"
        Me.aff_limite_interference.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2_71
        '
        Me.Label2_71.BackColor = System.Drawing.Color.Transparent
        Me.Label2_71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_71.Location = New System.Drawing.Point(510, 230)
        Me.Label2_71.Name = "Label2_71"
        Me.Label2_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_71.Size = New System.Drawing.Size(100, 20)
        Me.Label2_71.TabIndex = 253
        Me.Label2_71.Text = "x  mn"
        Me.Label2_71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.Color.Transparent
        Me.Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_7.Location = New System.Drawing.Point(380, 230)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_7.Size = New System.Drawing.Size(20, 20)
        Me.Label2_7.TabIndex = 252
        Me.Label2_7.Text = "≥"
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.Color.Transparent
        Me.Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_6.Location = New System.Drawing.Point(380, 200)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_6.Size = New System.Drawing.Size(20, 20)
        Me.Label2_6.TabIndex = 249
        Me.Label2_6.Text = "≥"
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.Color.Transparent
        Me.Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_3.Location = New System.Drawing.Point(380, 110)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_3.Size = New System.Drawing.Size(20, 20)
        Me.Label2_3.TabIndex = 248
        Me.Label2_3.Text = "<"
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.Color.Transparent
        Me.Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_2.Location = New System.Drawing.Point(380, 80)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_2.Size = New System.Drawing.Size(20, 20)
        Me.Label2_2.TabIndex = 247
        Me.Label2_2.Text = "<"
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.Color.Transparent
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_1.Location = New System.Drawing.Point(380, 50)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_1.Size = New System.Drawing.Size(20, 20)
        Me.Label2_1.TabIndex = 246
        Me.Label2_1.Text = "≥"
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.Color.Transparent
        Me.Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_5.Location = New System.Drawing.Point(380, 170)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_5.Size = New System.Drawing.Size(20, 20)
        Me.Label2_5.TabIndex = 245
        Me.Label2_5.Text = "≤"
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.Color.Transparent
        Me.Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2_4.Location = New System.Drawing.Point(380, 140)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_4.Size = New System.Drawing.Size(20, 20)
        Me.Label2_4.TabIndex = 244
        Me.Label2_4.Text = "≥"
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_limite_conduite_mini
        '
        Me.aff_limite_conduite_mini.AcceptsReturn = True
        Me.aff_limite_conduite_mini.BackColor = System.Drawing.Color.White
        Me.aff_limite_conduite_mini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_conduite_mini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_conduite_mini.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_conduite_mini.HideSelection = False
        Me.aff_limite_conduite_mini.Location = New System.Drawing.Point(400, 50)
        Me.aff_limite_conduite_mini.MaxLength = 0
        Me.aff_limite_conduite_mini.Name = "aff_limite_conduite_mini"
        Me.aff_limite_conduite_mini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_conduite_mini.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_conduite_mini.TabIndex = 106
        Me.aff_limite_conduite_mini.Text = "1.3"
        Me.aff_limite_conduite_mini.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2_1
        '
        Me.Check2_1.BackColor = System.Drawing.Color.Transparent
        Me.Check2_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_1.Checked = True
        Me.Check2_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_1.Location = New System.Drawing.Point(20, 50)
        Me.Check2_1.Name = "Check2_1"
        Me.Check2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_1.Size = New System.Drawing.Size(350, 20)
        Me.Check2_1.TabIndex = 105
        Me.Check2_1.Text = "3060 Rapport de conduite total"
        Me.Check2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_1.UseVisualStyleBackColor = False
        '
        'Check2_10
        '
        Me.Check2_10.BackColor = System.Drawing.Color.Transparent
        Me.Check2_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_10.Checked = True
        Me.Check2_10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_10.Location = New System.Drawing.Point(20, 320)
        Me.Check2_10.Name = "Check2_10"
        Me.Check2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_10.Size = New System.Drawing.Size(350, 20)
        Me.Check2_10.TabIndex = 104
        Me.Check2_10.Text = "3055 Interférence théorique engrènement"
        Me.Check2_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_10.UseVisualStyleBackColor = False
        '
        'aff_limite_gs_maxi
        '
        Me.aff_limite_gs_maxi.AcceptsReturn = True
        Me.aff_limite_gs_maxi.BackColor = System.Drawing.Color.White
        Me.aff_limite_gs_maxi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_gs_maxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_gs_maxi.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_gs_maxi.HideSelection = False
        Me.aff_limite_gs_maxi.Location = New System.Drawing.Point(400, 80)
        Me.aff_limite_gs_maxi.MaxLength = 0
        Me.aff_limite_gs_maxi.Name = "aff_limite_gs_maxi"
        Me.aff_limite_gs_maxi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_gs_maxi.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_gs_maxi.TabIndex = 103
        Me.aff_limite_gs_maxi.Text = "3"
        Me.aff_limite_gs_maxi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2_2
        '
        Me.Check2_2.BackColor = System.Drawing.Color.Transparent
        Me.Check2_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_2.Checked = True
        Me.Check2_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_2.Location = New System.Drawing.Point(20, 80)
        Me.Check2_2.Name = "Check2_2"
        Me.Check2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_2.Size = New System.Drawing.Size(350, 20)
        Me.Check2_2.TabIndex = 102
        Me.Check2_2.Text = "3074 Glissement spécifique maxi"
        Me.Check2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_2.UseVisualStyleBackColor = False
        '
        'aff_limite_rap_mini
        '
        Me.aff_limite_rap_mini.AcceptsReturn = True
        Me.aff_limite_rap_mini.BackColor = System.Drawing.Color.White
        Me.aff_limite_rap_mini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_rap_mini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_rap_mini.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_rap_mini.HideSelection = False
        Me.aff_limite_rap_mini.Location = New System.Drawing.Point(400, 200)
        Me.aff_limite_rap_mini.MaxLength = 0
        Me.aff_limite_rap_mini.Name = "aff_limite_rap_mini"
        Me.aff_limite_rap_mini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_rap_mini.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_rap_mini.TabIndex = 101
        Me.aff_limite_rap_mini.Text = "0.1"
        Me.aff_limite_rap_mini.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_limite_ecart_gs
        '
        Me.aff_limite_ecart_gs.AcceptsReturn = True
        Me.aff_limite_ecart_gs.BackColor = System.Drawing.Color.White
        Me.aff_limite_ecart_gs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_ecart_gs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_ecart_gs.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_ecart_gs.HideSelection = False
        Me.aff_limite_ecart_gs.Location = New System.Drawing.Point(400, 110)
        Me.aff_limite_ecart_gs.MaxLength = 0
        Me.aff_limite_ecart_gs.Name = "aff_limite_ecart_gs"
        Me.aff_limite_ecart_gs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_ecart_gs.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_ecart_gs.TabIndex = 100
        Me.aff_limite_ecart_gs.Text = "10"
        Me.aff_limite_ecart_gs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2_3
        '
        Me.Check2_3.BackColor = System.Drawing.Color.Transparent
        Me.Check2_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_3.Location = New System.Drawing.Point(20, 110)
        Me.Check2_3.Name = "Check2_3"
        Me.Check2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_3.Size = New System.Drawing.Size(350, 20)
        Me.Check2_3.TabIndex = 99
        Me.Check2_3.Text = "3075 Ecart entre glissement spécifique maxi"
        Me.Check2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_3.UseVisualStyleBackColor = False
        '
        'Check2_6
        '
        Me.Check2_6.BackColor = System.Drawing.Color.Transparent
        Me.Check2_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_6.Location = New System.Drawing.Point(20, 200)
        Me.Check2_6.Name = "Check2_6"
        Me.Check2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_6.Size = New System.Drawing.Size(350, 20)
        Me.Check2_6.TabIndex = 98
        Me.Check2_6.Text = "3078 Jeu au rayon actif de pied"
        Me.Check2_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_6.UseVisualStyleBackColor = False
        '
        'Check2_9
        '
        Me.Check2_9.BackColor = System.Drawing.Color.Transparent
        Me.Check2_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_9.Location = New System.Drawing.Point(20, 290)
        Me.Check2_9.Name = "Check2_9"
        Me.Check2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_9.Size = New System.Drawing.Size(350, 20)
        Me.Check2_9.TabIndex = 97
        Me.Check2_9.Text = "3451 Contrainte max flexion"
        Me.Check2_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_9.UseVisualStyleBackColor = False
        '
        'aff_limite_sigmaF2_maxi
        '
        Me.aff_limite_sigmaF2_maxi.AcceptsReturn = True
        Me.aff_limite_sigmaF2_maxi.BackColor = System.Drawing.Color.White
        Me.aff_limite_sigmaF2_maxi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_sigmaF2_maxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_sigmaF2_maxi.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_sigmaF2_maxi.HideSelection = False
        Me.aff_limite_sigmaF2_maxi.Location = New System.Drawing.Point(400, 290)
        Me.aff_limite_sigmaF2_maxi.MaxLength = 0
        Me.aff_limite_sigmaF2_maxi.Name = "aff_limite_sigmaF2_maxi"
        Me.aff_limite_sigmaF2_maxi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_sigmaF2_maxi.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_sigmaF2_maxi.TabIndex = 96
        Me.aff_limite_sigmaF2_maxi.Text = "30"
        Me.aff_limite_sigmaF2_maxi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_limite_sigmaF1_maxi
        '
        Me.aff_limite_sigmaF1_maxi.AcceptsReturn = True
        Me.aff_limite_sigmaF1_maxi.BackColor = System.Drawing.Color.White
        Me.aff_limite_sigmaF1_maxi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_sigmaF1_maxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_sigmaF1_maxi.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_sigmaF1_maxi.HideSelection = False
        Me.aff_limite_sigmaF1_maxi.Location = New System.Drawing.Point(400, 260)
        Me.aff_limite_sigmaF1_maxi.MaxLength = 0
        Me.aff_limite_sigmaF1_maxi.Name = "aff_limite_sigmaF1_maxi"
        Me.aff_limite_sigmaF1_maxi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_sigmaF1_maxi.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_sigmaF1_maxi.TabIndex = 95
        Me.aff_limite_sigmaF1_maxi.Text = "30"
        Me.aff_limite_sigmaF1_maxi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2_8
        '
        Me.Check2_8.BackColor = System.Drawing.Color.Transparent
        Me.Check2_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_8.Location = New System.Drawing.Point(20, 260)
        Me.Check2_8.Name = "Check2_8"
        Me.Check2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_8.Size = New System.Drawing.Size(350, 20)
        Me.Check2_8.TabIndex = 94
        Me.Check2_8.Text = "3451 Contrainte max flexion"
        Me.Check2_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_8.UseVisualStyleBackColor = False
        '
        'Check2_7
        '
        Me.Check2_7.BackColor = System.Drawing.Color.Transparent
        Me.Check2_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_7.Location = New System.Drawing.Point(20, 230)
        Me.Check2_7.Name = "Check2_7"
        Me.Check2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_7.Size = New System.Drawing.Size(350, 20)
        Me.Check2_7.TabIndex = 91
        Me.Check2_7.Text = "3038 Epaisseur au sommet de dent"
        Me.Check2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_7.UseVisualStyleBackColor = False
        '
        'aff_limite_sna_mini
        '
        Me.aff_limite_sna_mini.AcceptsReturn = True
        Me.aff_limite_sna_mini.BackColor = System.Drawing.Color.White
        Me.aff_limite_sna_mini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_sna_mini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_sna_mini.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_sna_mini.HideSelection = False
        Me.aff_limite_sna_mini.Location = New System.Drawing.Point(400, 230)
        Me.aff_limite_sna_mini.MaxLength = 0
        Me.aff_limite_sna_mini.Name = "aff_limite_sna_mini"
        Me.aff_limite_sna_mini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_sna_mini.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_sna_mini.TabIndex = 90
        Me.aff_limite_sna_mini.Text = "0.1"
        Me.aff_limite_sna_mini.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2_4
        '
        Me.Check2_4.BackColor = System.Drawing.Color.Transparent
        Me.Check2_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_4.Location = New System.Drawing.Point(20, 140)
        Me.Check2_4.Name = "Check2_4"
        Me.Check2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_4.Size = New System.Drawing.Size(350, 20)
        Me.Check2_4.TabIndex = 89
        Me.Check2_4.Text = "3083 entraxe mini"
        Me.Check2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_4.UseVisualStyleBackColor = False
        '
        'aff_limite_a_mini
        '
        Me.aff_limite_a_mini.AcceptsReturn = True
        Me.aff_limite_a_mini.BackColor = System.Drawing.Color.White
        Me.aff_limite_a_mini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_a_mini.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_a_mini.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_a_mini.HideSelection = False
        Me.aff_limite_a_mini.Location = New System.Drawing.Point(400, 140)
        Me.aff_limite_a_mini.MaxLength = 0
        Me.aff_limite_a_mini.Name = "aff_limite_a_mini"
        Me.aff_limite_a_mini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_a_mini.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_a_mini.TabIndex = 88
        Me.aff_limite_a_mini.Text = "10"
        Me.aff_limite_a_mini.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check2_5
        '
        Me.Check2_5.BackColor = System.Drawing.Color.Transparent
        Me.Check2_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2_5.Location = New System.Drawing.Point(20, 170)
        Me.Check2_5.Name = "Check2_5"
        Me.Check2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2_5.Size = New System.Drawing.Size(350, 20)
        Me.Check2_5.TabIndex = 87
        Me.Check2_5.Text = "3083 entraxe mini"
        Me.Check2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check2_5.UseVisualStyleBackColor = False
        '
        'aff_limite_a_maxi
        '
        Me.aff_limite_a_maxi.AcceptsReturn = True
        Me.aff_limite_a_maxi.BackColor = System.Drawing.Color.White
        Me.aff_limite_a_maxi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_limite_a_maxi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_limite_a_maxi.ForeColor = System.Drawing.Color.Blue
        Me.aff_limite_a_maxi.HideSelection = False
        Me.aff_limite_a_maxi.Location = New System.Drawing.Point(400, 170)
        Me.aff_limite_a_maxi.MaxLength = 0
        Me.aff_limite_a_maxi.Name = "aff_limite_a_maxi"
        Me.aff_limite_a_maxi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_limite_a_maxi.Size = New System.Drawing.Size(100, 23)
        Me.aff_limite_a_maxi.TabIndex = 86
        Me.aff_limite_a_maxi.Text = "100"
        Me.aff_limite_a_maxi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1_2
        '
        Me.GroupBox1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1_2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1_2.Controls.Add(Me.nb_total_simulations)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_10)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_9)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_8)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_7)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_6)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_5)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_4)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_3)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_2)
        Me.GroupBox1_2.Controls.Add(Me.nb_simulation_1)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte_2950)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte_2934)
        Me.GroupBox1_2.Controls.Add(Me.mini_1)
        Me.GroupBox1_2.Controls.Add(Me.maxi_1)
        Me.GroupBox1_2.Controls.Add(Me.increment_1)
        Me.GroupBox1_2.Controls.Add(Me.mini_2)
        Me.GroupBox1_2.Controls.Add(Me.maxi_2)
        Me.GroupBox1_2.Controls.Add(Me.increment_2)
        Me.GroupBox1_2.Controls.Add(Me.mini_3)
        Me.GroupBox1_2.Controls.Add(Me.maxi_3)
        Me.GroupBox1_2.Controls.Add(Me.increment_3)
        Me.GroupBox1_2.Controls.Add(Me.Check1_1)
        Me.GroupBox1_2.Controls.Add(Me.Check1_2)
        Me.GroupBox1_2.Controls.Add(Me.Check1_3)
        Me.GroupBox1_2.Controls.Add(Me.Check1_8)
        Me.GroupBox1_2.Controls.Add(Me.increment_8)
        Me.GroupBox1_2.Controls.Add(Me.maxi_8)
        Me.GroupBox1_2.Controls.Add(Me.mini_8)
        Me.GroupBox1_2.Controls.Add(Me.Check1_9)
        Me.GroupBox1_2.Controls.Add(Me.increment_9)
        Me.GroupBox1_2.Controls.Add(Me.maxi_9)
        Me.GroupBox1_2.Controls.Add(Me.mini_9)
        Me.GroupBox1_2.Controls.Add(Me.Check1_4)
        Me.GroupBox1_2.Controls.Add(Me.increment_4)
        Me.GroupBox1_2.Controls.Add(Me.maxi_4)
        Me.GroupBox1_2.Controls.Add(Me.mini_4)
        Me.GroupBox1_2.Controls.Add(Me.Check1_5)
        Me.GroupBox1_2.Controls.Add(Me.increment_5)
        Me.GroupBox1_2.Controls.Add(Me.maxi_5)
        Me.GroupBox1_2.Controls.Add(Me.mini_5)
        Me.GroupBox1_2.Controls.Add(Me.Check1_6)
        Me.GroupBox1_2.Controls.Add(Me.increment_6)
        Me.GroupBox1_2.Controls.Add(Me.maxi_6)
        Me.GroupBox1_2.Controls.Add(Me.mini_6)
        Me.GroupBox1_2.Controls.Add(Me.Check1_7)
        Me.GroupBox1_2.Controls.Add(Me.increment_7)
        Me.GroupBox1_2.Controls.Add(Me.maxi_7)
        Me.GroupBox1_2.Controls.Add(Me.mini_7)
        Me.GroupBox1_2.Controls.Add(Me.mini_10)
        Me.GroupBox1_2.Controls.Add(Me.maxi_10)
        Me.GroupBox1_2.Controls.Add(Me.increment_10)
        Me.GroupBox1_2.Controls.Add(Me.Check1_10)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte_2944)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte_2946)
        Me.GroupBox1_2.Controls.Add(Me.affichage_texte_2948)
        Me.GroupBox1_2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1_2.Location = New System.Drawing.Point(680, 10)
        Me.GroupBox1_2.Name = "GroupBox1_2"
        Me.GroupBox1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1_2.Size = New System.Drawing.Size(600, 500)
        Me.GroupBox1_2.TabIndex = 33
        Me.GroupBox1_2.TabStop = False
        Me.GroupBox1_2.Text = "2921 Paramètres à faire varier "
        '
        'nb_total_simulations
        '
        Me.nb_total_simulations.AcceptsReturn = True
        Me.nb_total_simulations.BackColor = System.Drawing.Color.White
        Me.nb_total_simulations.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_total_simulations.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_total_simulations.ForeColor = System.Drawing.Color.Black
        Me.nb_total_simulations.Location = New System.Drawing.Point(490, 420)
        Me.nb_total_simulations.MaxLength = 0
        Me.nb_total_simulations.Name = "nb_total_simulations"
        Me.nb_total_simulations.ReadOnly = True
        Me.nb_total_simulations.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_total_simulations.Size = New System.Drawing.Size(100, 22)
        Me.nb_total_simulations.TabIndex = 139
        Me.nb_total_simulations.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_10
        '
        Me.nb_simulation_10.AcceptsReturn = True
        Me.nb_simulation_10.BackColor = System.Drawing.Color.White
        Me.nb_simulation_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_10.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_10.Location = New System.Drawing.Point(540, 350)
        Me.nb_simulation_10.MaxLength = 0
        Me.nb_simulation_10.Name = "nb_simulation_10"
        Me.nb_simulation_10.ReadOnly = True
        Me.nb_simulation_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_10.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_10.TabIndex = 137
        Me.nb_simulation_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_9
        '
        Me.nb_simulation_9.AcceptsReturn = True
        Me.nb_simulation_9.BackColor = System.Drawing.Color.White
        Me.nb_simulation_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_9.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_9.Location = New System.Drawing.Point(540, 320)
        Me.nb_simulation_9.MaxLength = 0
        Me.nb_simulation_9.Name = "nb_simulation_9"
        Me.nb_simulation_9.ReadOnly = True
        Me.nb_simulation_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_9.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_9.TabIndex = 136
        Me.nb_simulation_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_8
        '
        Me.nb_simulation_8.AcceptsReturn = True
        Me.nb_simulation_8.BackColor = System.Drawing.Color.White
        Me.nb_simulation_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_8.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_8.Location = New System.Drawing.Point(540, 290)
        Me.nb_simulation_8.MaxLength = 0
        Me.nb_simulation_8.Name = "nb_simulation_8"
        Me.nb_simulation_8.ReadOnly = True
        Me.nb_simulation_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_8.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_8.TabIndex = 135
        Me.nb_simulation_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_7
        '
        Me.nb_simulation_7.AcceptsReturn = True
        Me.nb_simulation_7.BackColor = System.Drawing.Color.White
        Me.nb_simulation_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_7.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_7.Location = New System.Drawing.Point(540, 260)
        Me.nb_simulation_7.MaxLength = 0
        Me.nb_simulation_7.Name = "nb_simulation_7"
        Me.nb_simulation_7.ReadOnly = True
        Me.nb_simulation_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_7.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_7.TabIndex = 134
        Me.nb_simulation_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_6
        '
        Me.nb_simulation_6.AcceptsReturn = True
        Me.nb_simulation_6.BackColor = System.Drawing.Color.White
        Me.nb_simulation_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_6.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_6.Location = New System.Drawing.Point(540, 230)
        Me.nb_simulation_6.MaxLength = 0
        Me.nb_simulation_6.Name = "nb_simulation_6"
        Me.nb_simulation_6.ReadOnly = True
        Me.nb_simulation_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_6.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_6.TabIndex = 133
        Me.nb_simulation_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_5
        '
        Me.nb_simulation_5.AcceptsReturn = True
        Me.nb_simulation_5.BackColor = System.Drawing.Color.White
        Me.nb_simulation_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_5.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_5.Location = New System.Drawing.Point(540, 200)
        Me.nb_simulation_5.MaxLength = 0
        Me.nb_simulation_5.Name = "nb_simulation_5"
        Me.nb_simulation_5.ReadOnly = True
        Me.nb_simulation_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_5.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_5.TabIndex = 132
        Me.nb_simulation_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_4
        '
        Me.nb_simulation_4.AcceptsReturn = True
        Me.nb_simulation_4.BackColor = System.Drawing.Color.White
        Me.nb_simulation_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_4.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_4.Location = New System.Drawing.Point(540, 170)
        Me.nb_simulation_4.MaxLength = 0
        Me.nb_simulation_4.Name = "nb_simulation_4"
        Me.nb_simulation_4.ReadOnly = True
        Me.nb_simulation_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_4.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_4.TabIndex = 131
        Me.nb_simulation_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_3
        '
        Me.nb_simulation_3.AcceptsReturn = True
        Me.nb_simulation_3.BackColor = System.Drawing.Color.White
        Me.nb_simulation_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_3.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_3.Location = New System.Drawing.Point(540, 140)
        Me.nb_simulation_3.MaxLength = 0
        Me.nb_simulation_3.Name = "nb_simulation_3"
        Me.nb_simulation_3.ReadOnly = True
        Me.nb_simulation_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_3.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_3.TabIndex = 130
        Me.nb_simulation_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_2
        '
        Me.nb_simulation_2.AcceptsReturn = True
        Me.nb_simulation_2.BackColor = System.Drawing.Color.White
        Me.nb_simulation_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_2.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_2.Location = New System.Drawing.Point(540, 110)
        Me.nb_simulation_2.MaxLength = 0
        Me.nb_simulation_2.Name = "nb_simulation_2"
        Me.nb_simulation_2.ReadOnly = True
        Me.nb_simulation_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_2.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_2.TabIndex = 129
        Me.nb_simulation_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nb_simulation_1
        '
        Me.nb_simulation_1.AcceptsReturn = True
        Me.nb_simulation_1.BackColor = System.Drawing.Color.White
        Me.nb_simulation_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.nb_simulation_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_simulation_1.ForeColor = System.Drawing.Color.Black
        Me.nb_simulation_1.Location = New System.Drawing.Point(540, 80)
        Me.nb_simulation_1.MaxLength = 0
        Me.nb_simulation_1.Name = "nb_simulation_1"
        Me.nb_simulation_1.ReadOnly = True
        Me.nb_simulation_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nb_simulation_1.Size = New System.Drawing.Size(50, 23)
        Me.nb_simulation_1.TabIndex = 128
        Me.nb_simulation_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'affichage_texte_2950
        '
        Me.affichage_texte_2950.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2950.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2950.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2950.Location = New System.Drawing.Point(530, 40)
        Me.affichage_texte_2950.Name = "affichage_texte_2950"
        Me.affichage_texte_2950.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2950.Size = New System.Drawing.Size(70, 40)
        Me.affichage_texte_2950.TabIndex = 85
        Me.affichage_texte_2950.Text = "2950 nb de variations"
        Me.affichage_texte_2950.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'mini_1
        '
        Me.mini_1.AcceptsReturn = True
        Me.mini_1.BackColor = System.Drawing.Color.White
        Me.mini_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_1.ForeColor = System.Drawing.Color.Blue
        Me.mini_1.HideSelection = False
        Me.mini_1.Location = New System.Drawing.Point(320, 80)
        Me.mini_1.MaxLength = 0
        Me.mini_1.Name = "mini_1"
        Me.mini_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_1.Size = New System.Drawing.Size(50, 23)
        Me.mini_1.TabIndex = 81
        Me.mini_1.Text = "0.9"
        Me.mini_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_1
        '
        Me.maxi_1.AcceptsReturn = True
        Me.maxi_1.BackColor = System.Drawing.Color.White
        Me.maxi_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_1.ForeColor = System.Drawing.Color.Blue
        Me.maxi_1.HideSelection = False
        Me.maxi_1.Location = New System.Drawing.Point(390, 80)
        Me.maxi_1.MaxLength = 0
        Me.maxi_1.Name = "maxi_1"
        Me.maxi_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_1.Size = New System.Drawing.Size(50, 23)
        Me.maxi_1.TabIndex = 80
        Me.maxi_1.Text = "1.2"
        Me.maxi_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'increment_1
        '
        Me.increment_1.AcceptsReturn = True
        Me.increment_1.BackColor = System.Drawing.Color.White
        Me.increment_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_1.ForeColor = System.Drawing.Color.Blue
        Me.increment_1.HideSelection = False
        Me.increment_1.Location = New System.Drawing.Point(470, 80)
        Me.increment_1.MaxLength = 0
        Me.increment_1.Name = "increment_1"
        Me.increment_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_1.Size = New System.Drawing.Size(50, 23)
        Me.increment_1.TabIndex = 79
        Me.increment_1.Text = "0.1"
        Me.increment_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_2
        '
        Me.mini_2.AcceptsReturn = True
        Me.mini_2.BackColor = System.Drawing.Color.White
        Me.mini_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_2.ForeColor = System.Drawing.Color.Blue
        Me.mini_2.HideSelection = False
        Me.mini_2.Location = New System.Drawing.Point(320, 110)
        Me.mini_2.MaxLength = 0
        Me.mini_2.Name = "mini_2"
        Me.mini_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_2.Size = New System.Drawing.Size(50, 23)
        Me.mini_2.TabIndex = 78
        Me.mini_2.Text = "17"
        Me.mini_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_2
        '
        Me.maxi_2.AcceptsReturn = True
        Me.maxi_2.BackColor = System.Drawing.Color.White
        Me.maxi_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_2.ForeColor = System.Drawing.Color.Blue
        Me.maxi_2.HideSelection = False
        Me.maxi_2.Location = New System.Drawing.Point(390, 110)
        Me.maxi_2.MaxLength = 0
        Me.maxi_2.Name = "maxi_2"
        Me.maxi_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_2.Size = New System.Drawing.Size(50, 23)
        Me.maxi_2.TabIndex = 77
        Me.maxi_2.Text = "23"
        Me.maxi_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'increment_2
        '
        Me.increment_2.AcceptsReturn = True
        Me.increment_2.BackColor = System.Drawing.Color.White
        Me.increment_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_2.ForeColor = System.Drawing.Color.Blue
        Me.increment_2.HideSelection = False
        Me.increment_2.Location = New System.Drawing.Point(470, 110)
        Me.increment_2.MaxLength = 0
        Me.increment_2.Name = "increment_2"
        Me.increment_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_2.Size = New System.Drawing.Size(50, 23)
        Me.increment_2.TabIndex = 76
        Me.increment_2.Text = "1"
        Me.increment_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_3
        '
        Me.mini_3.AcceptsReturn = True
        Me.mini_3.BackColor = System.Drawing.Color.White
        Me.mini_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_3.ForeColor = System.Drawing.Color.Blue
        Me.mini_3.HideSelection = False
        Me.mini_3.Location = New System.Drawing.Point(320, 140)
        Me.mini_3.MaxLength = 0
        Me.mini_3.Name = "mini_3"
        Me.mini_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_3.Size = New System.Drawing.Size(50, 23)
        Me.mini_3.TabIndex = 75
        Me.mini_3.Text = "5"
        Me.mini_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_3
        '
        Me.maxi_3.AcceptsReturn = True
        Me.maxi_3.BackColor = System.Drawing.Color.White
        Me.maxi_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_3.ForeColor = System.Drawing.Color.Blue
        Me.maxi_3.HideSelection = False
        Me.maxi_3.Location = New System.Drawing.Point(390, 140)
        Me.maxi_3.MaxLength = 0
        Me.maxi_3.Name = "maxi_3"
        Me.maxi_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_3.Size = New System.Drawing.Size(50, 23)
        Me.maxi_3.TabIndex = 74
        Me.maxi_3.Text = "10"
        Me.maxi_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'increment_3
        '
        Me.increment_3.AcceptsReturn = True
        Me.increment_3.BackColor = System.Drawing.Color.White
        Me.increment_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_3.ForeColor = System.Drawing.Color.Blue
        Me.increment_3.HideSelection = False
        Me.increment_3.Location = New System.Drawing.Point(470, 140)
        Me.increment_3.MaxLength = 0
        Me.increment_3.Name = "increment_3"
        Me.increment_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_3.Size = New System.Drawing.Size(50, 23)
        Me.increment_3.TabIndex = 73
        Me.increment_3.Text = "5"
        Me.increment_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_1
        '
        Me.Check1_1.BackColor = System.Drawing.Color.Transparent
        Me.Check1_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_1.Checked = True
        Me.Check1_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_1.Location = New System.Drawing.Point(10, 80)
        Me.Check1_1.Name = "Check1_1"
        Me.Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_1.Size = New System.Drawing.Size(300, 20)
        Me.Check1_1.TabIndex = 72
        Me.Check1_1.Text = "3002 module réel"
        Me.Check1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_1.UseVisualStyleBackColor = False
        '
        'Check1_2
        '
        Me.Check1_2.BackColor = System.Drawing.Color.Transparent
        Me.Check1_2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_2.Checked = True
        Me.Check1_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_2.Location = New System.Drawing.Point(10, 110)
        Me.Check1_2.Name = "Check1_2"
        Me.Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_2.Size = New System.Drawing.Size(300, 20)
        Me.Check1_2.TabIndex = 71
        Me.Check1_2.Text = "3006 angle de pression réel"
        Me.Check1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_2.UseVisualStyleBackColor = False
        '
        'Check1_3
        '
        Me.Check1_3.BackColor = System.Drawing.Color.Transparent
        Me.Check1_3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_3.Location = New System.Drawing.Point(10, 140)
        Me.Check1_3.Name = "Check1_3"
        Me.Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_3.Size = New System.Drawing.Size(300, 20)
        Me.Check1_3.TabIndex = 70
        Me.Check1_3.Text = "3010 angle d'hélice"
        Me.Check1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_3.UseVisualStyleBackColor = False
        '
        'Check1_8
        '
        Me.Check1_8.BackColor = System.Drawing.Color.Transparent
        Me.Check1_8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_8.Location = New System.Drawing.Point(10, 290)
        Me.Check1_8.Name = "Check1_8"
        Me.Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_8.Size = New System.Drawing.Size(300, 20)
        Me.Check1_8.TabIndex = 69
        Me.Check1_8.Text = "3048 largeur de dent élèment 1"
        Me.Check1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_8.UseVisualStyleBackColor = False
        '
        'increment_8
        '
        Me.increment_8.AcceptsReturn = True
        Me.increment_8.BackColor = System.Drawing.Color.White
        Me.increment_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_8.ForeColor = System.Drawing.Color.Blue
        Me.increment_8.HideSelection = False
        Me.increment_8.Location = New System.Drawing.Point(470, 290)
        Me.increment_8.MaxLength = 0
        Me.increment_8.Name = "increment_8"
        Me.increment_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_8.Size = New System.Drawing.Size(50, 23)
        Me.increment_8.TabIndex = 68
        Me.increment_8.Text = "1"
        Me.increment_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_8
        '
        Me.maxi_8.AcceptsReturn = True
        Me.maxi_8.BackColor = System.Drawing.Color.White
        Me.maxi_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_8.ForeColor = System.Drawing.Color.Blue
        Me.maxi_8.HideSelection = False
        Me.maxi_8.Location = New System.Drawing.Point(390, 290)
        Me.maxi_8.MaxLength = 0
        Me.maxi_8.Name = "maxi_8"
        Me.maxi_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_8.Size = New System.Drawing.Size(50, 23)
        Me.maxi_8.TabIndex = 67
        Me.maxi_8.Text = "8"
        Me.maxi_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_8
        '
        Me.mini_8.AcceptsReturn = True
        Me.mini_8.BackColor = System.Drawing.Color.White
        Me.mini_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_8.ForeColor = System.Drawing.Color.Blue
        Me.mini_8.HideSelection = False
        Me.mini_8.Location = New System.Drawing.Point(320, 290)
        Me.mini_8.MaxLength = 0
        Me.mini_8.Name = "mini_8"
        Me.mini_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_8.Size = New System.Drawing.Size(50, 23)
        Me.mini_8.TabIndex = 66
        Me.mini_8.Text = "5"
        Me.mini_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_9
        '
        Me.Check1_9.BackColor = System.Drawing.Color.Transparent
        Me.Check1_9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_9.Location = New System.Drawing.Point(10, 320)
        Me.Check1_9.Name = "Check1_9"
        Me.Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_9.Size = New System.Drawing.Size(300, 20)
        Me.Check1_9.TabIndex = 65
        Me.Check1_9.Text = "3048 largeur de dent élèment 2"
        Me.Check1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_9.UseVisualStyleBackColor = False
        '
        'increment_9
        '
        Me.increment_9.AcceptsReturn = True
        Me.increment_9.BackColor = System.Drawing.Color.White
        Me.increment_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_9.ForeColor = System.Drawing.Color.Blue
        Me.increment_9.HideSelection = False
        Me.increment_9.Location = New System.Drawing.Point(470, 320)
        Me.increment_9.MaxLength = 0
        Me.increment_9.Name = "increment_9"
        Me.increment_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_9.Size = New System.Drawing.Size(50, 23)
        Me.increment_9.TabIndex = 64
        Me.increment_9.Text = "1"
        Me.increment_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_9
        '
        Me.maxi_9.AcceptsReturn = True
        Me.maxi_9.BackColor = System.Drawing.Color.White
        Me.maxi_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_9.ForeColor = System.Drawing.Color.Blue
        Me.maxi_9.HideSelection = False
        Me.maxi_9.Location = New System.Drawing.Point(390, 320)
        Me.maxi_9.MaxLength = 0
        Me.maxi_9.Name = "maxi_9"
        Me.maxi_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_9.Size = New System.Drawing.Size(50, 23)
        Me.maxi_9.TabIndex = 63
        Me.maxi_9.Text = "9"
        Me.maxi_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_9
        '
        Me.mini_9.AcceptsReturn = True
        Me.mini_9.BackColor = System.Drawing.Color.White
        Me.mini_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_9.ForeColor = System.Drawing.Color.Blue
        Me.mini_9.HideSelection = False
        Me.mini_9.Location = New System.Drawing.Point(320, 320)
        Me.mini_9.MaxLength = 0
        Me.mini_9.Name = "mini_9"
        Me.mini_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_9.Size = New System.Drawing.Size(50, 23)
        Me.mini_9.TabIndex = 62
        Me.mini_9.Text = "6"
        Me.mini_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_4
        '
        Me.Check1_4.BackColor = System.Drawing.Color.Transparent
        Me.Check1_4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_4.Location = New System.Drawing.Point(10, 170)
        Me.Check1_4.Name = "Check1_4"
        Me.Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_4.Size = New System.Drawing.Size(300, 20)
        Me.Check1_4.TabIndex = 61
        Me.Check1_4.Text = "3012 coefficient de déport élèment 1"
        Me.Check1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_4.UseVisualStyleBackColor = False
        '
        'increment_4
        '
        Me.increment_4.AcceptsReturn = True
        Me.increment_4.BackColor = System.Drawing.Color.White
        Me.increment_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_4.ForeColor = System.Drawing.Color.Blue
        Me.increment_4.HideSelection = False
        Me.increment_4.Location = New System.Drawing.Point(470, 170)
        Me.increment_4.MaxLength = 0
        Me.increment_4.Name = "increment_4"
        Me.increment_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_4.Size = New System.Drawing.Size(50, 23)
        Me.increment_4.TabIndex = 60
        Me.increment_4.Text = "0.1"
        Me.increment_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_4
        '
        Me.maxi_4.AcceptsReturn = True
        Me.maxi_4.BackColor = System.Drawing.Color.White
        Me.maxi_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_4.ForeColor = System.Drawing.Color.Blue
        Me.maxi_4.HideSelection = False
        Me.maxi_4.Location = New System.Drawing.Point(390, 170)
        Me.maxi_4.MaxLength = 0
        Me.maxi_4.Name = "maxi_4"
        Me.maxi_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_4.Size = New System.Drawing.Size(50, 23)
        Me.maxi_4.TabIndex = 59
        Me.maxi_4.Text = "0.3"
        Me.maxi_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_4
        '
        Me.mini_4.AcceptsReturn = True
        Me.mini_4.BackColor = System.Drawing.Color.White
        Me.mini_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_4.ForeColor = System.Drawing.Color.Blue
        Me.mini_4.HideSelection = False
        Me.mini_4.Location = New System.Drawing.Point(320, 170)
        Me.mini_4.MaxLength = 0
        Me.mini_4.Name = "mini_4"
        Me.mini_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_4.Size = New System.Drawing.Size(50, 23)
        Me.mini_4.TabIndex = 58
        Me.mini_4.Text = "-0.3"
        Me.mini_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_5
        '
        Me.Check1_5.BackColor = System.Drawing.Color.Transparent
        Me.Check1_5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_5.Location = New System.Drawing.Point(10, 200)
        Me.Check1_5.Name = "Check1_5"
        Me.Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_5.Size = New System.Drawing.Size(300, 20)
        Me.Check1_5.TabIndex = 57
        Me.Check1_5.Text = "3012 coefficient de déport élèment 2"
        Me.Check1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_5.UseVisualStyleBackColor = False
        '
        'increment_5
        '
        Me.increment_5.AcceptsReturn = True
        Me.increment_5.BackColor = System.Drawing.Color.White
        Me.increment_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_5.ForeColor = System.Drawing.Color.Blue
        Me.increment_5.HideSelection = False
        Me.increment_5.Location = New System.Drawing.Point(470, 200)
        Me.increment_5.MaxLength = 0
        Me.increment_5.Name = "increment_5"
        Me.increment_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_5.Size = New System.Drawing.Size(50, 23)
        Me.increment_5.TabIndex = 56
        Me.increment_5.Text = "0.1"
        Me.increment_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_5
        '
        Me.maxi_5.AcceptsReturn = True
        Me.maxi_5.BackColor = System.Drawing.Color.White
        Me.maxi_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_5.ForeColor = System.Drawing.Color.Blue
        Me.maxi_5.HideSelection = False
        Me.maxi_5.Location = New System.Drawing.Point(390, 200)
        Me.maxi_5.MaxLength = 0
        Me.maxi_5.Name = "maxi_5"
        Me.maxi_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_5.Size = New System.Drawing.Size(50, 23)
        Me.maxi_5.TabIndex = 55
        Me.maxi_5.Text = "0.3"
        Me.maxi_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_5
        '
        Me.mini_5.AcceptsReturn = True
        Me.mini_5.BackColor = System.Drawing.Color.White
        Me.mini_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_5.ForeColor = System.Drawing.Color.Blue
        Me.mini_5.HideSelection = False
        Me.mini_5.Location = New System.Drawing.Point(320, 200)
        Me.mini_5.MaxLength = 0
        Me.mini_5.Name = "mini_5"
        Me.mini_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_5.Size = New System.Drawing.Size(50, 23)
        Me.mini_5.TabIndex = 54
        Me.mini_5.Text = "-0.3"
        Me.mini_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_6
        '
        Me.Check1_6.BackColor = System.Drawing.Color.Transparent
        Me.Check1_6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_6.Location = New System.Drawing.Point(10, 230)
        Me.Check1_6.Name = "Check1_6"
        Me.Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_6.Size = New System.Drawing.Size(300, 20)
        Me.Check1_6.TabIndex = 53
        Me.Check1_6.Text = "3030 ha1 et ha2 (jeu fond dent = 0.25m )"
        Me.Check1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_6.UseVisualStyleBackColor = False
        '
        'increment_6
        '
        Me.increment_6.AcceptsReturn = True
        Me.increment_6.BackColor = System.Drawing.Color.White
        Me.increment_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_6.ForeColor = System.Drawing.Color.Blue
        Me.increment_6.HideSelection = False
        Me.increment_6.Location = New System.Drawing.Point(470, 230)
        Me.increment_6.MaxLength = 0
        Me.increment_6.Name = "increment_6"
        Me.increment_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_6.Size = New System.Drawing.Size(50, 23)
        Me.increment_6.TabIndex = 52
        Me.increment_6.Text = "0.1"
        Me.increment_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_6
        '
        Me.maxi_6.AcceptsReturn = True
        Me.maxi_6.BackColor = System.Drawing.Color.White
        Me.maxi_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_6.ForeColor = System.Drawing.Color.Blue
        Me.maxi_6.HideSelection = False
        Me.maxi_6.Location = New System.Drawing.Point(390, 230)
        Me.maxi_6.MaxLength = 0
        Me.maxi_6.Name = "maxi_6"
        Me.maxi_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_6.Size = New System.Drawing.Size(50, 23)
        Me.maxi_6.TabIndex = 51
        Me.maxi_6.Text = "1.2"
        Me.maxi_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_6
        '
        Me.mini_6.AcceptsReturn = True
        Me.mini_6.BackColor = System.Drawing.Color.White
        Me.mini_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_6.ForeColor = System.Drawing.Color.Blue
        Me.mini_6.HideSelection = False
        Me.mini_6.Location = New System.Drawing.Point(320, 230)
        Me.mini_6.MaxLength = 0
        Me.mini_6.Name = "mini_6"
        Me.mini_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_6.Size = New System.Drawing.Size(50, 23)
        Me.mini_6.TabIndex = 50
        Me.mini_6.Text = "1"
        Me.mini_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_7
        '
        Me.Check1_7.BackColor = System.Drawing.Color.Transparent
        Me.Check1_7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_7.Location = New System.Drawing.Point(10, 260)
        Me.Check1_7.Name = "Check1_7"
        Me.Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_7.Size = New System.Drawing.Size(300, 20)
        Me.Check1_7.TabIndex = 49
        Me.Check1_7.Text = "3047 Coefficient de rayon pied de dent ( module x "
        Me.Check1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_7.UseVisualStyleBackColor = False
        '
        'increment_7
        '
        Me.increment_7.AcceptsReturn = True
        Me.increment_7.BackColor = System.Drawing.Color.White
        Me.increment_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_7.ForeColor = System.Drawing.Color.Blue
        Me.increment_7.HideSelection = False
        Me.increment_7.Location = New System.Drawing.Point(470, 260)
        Me.increment_7.MaxLength = 0
        Me.increment_7.Name = "increment_7"
        Me.increment_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_7.Size = New System.Drawing.Size(50, 23)
        Me.increment_7.TabIndex = 48
        Me.increment_7.Text = "0.1"
        Me.increment_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_7
        '
        Me.maxi_7.AcceptsReturn = True
        Me.maxi_7.BackColor = System.Drawing.Color.White
        Me.maxi_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_7.ForeColor = System.Drawing.Color.Blue
        Me.maxi_7.HideSelection = False
        Me.maxi_7.Location = New System.Drawing.Point(390, 260)
        Me.maxi_7.MaxLength = 0
        Me.maxi_7.Name = "maxi_7"
        Me.maxi_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_7.Size = New System.Drawing.Size(50, 23)
        Me.maxi_7.TabIndex = 47
        Me.maxi_7.Text = "0.5"
        Me.maxi_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_7
        '
        Me.mini_7.AcceptsReturn = True
        Me.mini_7.BackColor = System.Drawing.Color.White
        Me.mini_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_7.ForeColor = System.Drawing.Color.Blue
        Me.mini_7.HideSelection = False
        Me.mini_7.Location = New System.Drawing.Point(320, 260)
        Me.mini_7.MaxLength = 0
        Me.mini_7.Name = "mini_7"
        Me.mini_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_7.Size = New System.Drawing.Size(50, 23)
        Me.mini_7.TabIndex = 46
        Me.mini_7.Text = "0.2"
        Me.mini_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'mini_10
        '
        Me.mini_10.AcceptsReturn = True
        Me.mini_10.BackColor = System.Drawing.Color.White
        Me.mini_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mini_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mini_10.ForeColor = System.Drawing.Color.Blue
        Me.mini_10.HideSelection = False
        Me.mini_10.Location = New System.Drawing.Point(320, 350)
        Me.mini_10.MaxLength = 0
        Me.mini_10.Name = "mini_10"
        Me.mini_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mini_10.Size = New System.Drawing.Size(50, 23)
        Me.mini_10.TabIndex = 41
        Me.mini_10.Text = "0"
        Me.mini_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maxi_10
        '
        Me.maxi_10.AcceptsReturn = True
        Me.maxi_10.BackColor = System.Drawing.Color.White
        Me.maxi_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.maxi_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxi_10.ForeColor = System.Drawing.Color.Blue
        Me.maxi_10.HideSelection = False
        Me.maxi_10.Location = New System.Drawing.Point(390, 350)
        Me.maxi_10.MaxLength = 0
        Me.maxi_10.Name = "maxi_10"
        Me.maxi_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.maxi_10.Size = New System.Drawing.Size(50, 23)
        Me.maxi_10.TabIndex = 40
        Me.maxi_10.Text = "0.3"
        Me.maxi_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'increment_10
        '
        Me.increment_10.AcceptsReturn = True
        Me.increment_10.BackColor = System.Drawing.Color.White
        Me.increment_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.increment_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.increment_10.ForeColor = System.Drawing.Color.Blue
        Me.increment_10.HideSelection = False
        Me.increment_10.Location = New System.Drawing.Point(470, 350)
        Me.increment_10.MaxLength = 0
        Me.increment_10.Name = "increment_10"
        Me.increment_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.increment_10.Size = New System.Drawing.Size(50, 23)
        Me.increment_10.TabIndex = 39
        Me.increment_10.Text = "0.1"
        Me.increment_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check1_10
        '
        Me.Check1_10.BackColor = System.Drawing.Color.Transparent
        Me.Check1_10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1_10.Location = New System.Drawing.Point(10, 350)
        Me.Check1_10.Name = "Check1_10"
        Me.Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1_10.Size = New System.Drawing.Size(300, 20)
        Me.Check1_10.TabIndex = 38
        Me.Check1_10.Text = "3088 entraxe mini + jeu"
        Me.Check1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1_10.UseVisualStyleBackColor = False
        '
        'affichage_texte_2944
        '
        Me.affichage_texte_2944.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2944.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2944.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2944.Location = New System.Drawing.Point(300, 40)
        Me.affichage_texte_2944.Name = "affichage_texte_2944"
        Me.affichage_texte_2944.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2944.Size = New System.Drawing.Size(80, 40)
        Me.affichage_texte_2944.TabIndex = 84
        Me.affichage_texte_2944.Text = "2944 valeur mini"
        Me.affichage_texte_2944.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'affichage_texte_2946
        '
        Me.affichage_texte_2946.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2946.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2946.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2946.Location = New System.Drawing.Point(380, 40)
        Me.affichage_texte_2946.Name = "affichage_texte_2946"
        Me.affichage_texte_2946.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2946.Size = New System.Drawing.Size(80, 40)
        Me.affichage_texte_2946.TabIndex = 83
        Me.affichage_texte_2946.Text = "2946 valeur maxi"
        Me.affichage_texte_2946.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'affichage_texte_2948
        '
        Me.affichage_texte_2948.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_2948.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_2948.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_2948.Location = New System.Drawing.Point(460, 40)
        Me.affichage_texte_2948.Name = "affichage_texte_2948"
        Me.affichage_texte_2948.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_2948.Size = New System.Drawing.Size(70, 40)
        Me.affichage_texte_2948.TabIndex = 82
        Me.affichage_texte_2948.Text = "2948 incrément"
        Me.affichage_texte_2948.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(250, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1300, 650)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 33
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.GroupBox1_1)
        Me.TabPage1.Controls.Add(Me.GroupBox1_2)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1292, 617)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "2920 1- Paramètres à faire varier "
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(100, 590)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1100, 20)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 34
        Me.ProgressBar1.Visible = False
        '
        'GroupBox1_1
        '
        Me.GroupBox1_1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3420)
        Me.GroupBox1_1.Controls.Add(Me.aff_C2)
        Me.GroupBox1_1.Controls.Add(Me.aff_jeu_entraxe)
        Me.GroupBox1_1.Controls.Add(Me.aff_beta)
        Me.GroupBox1_1.Controls.Add(Me.aff_alphan)
        Me.GroupBox1_1.Controls.Add(Me.aff_mn)
        Me.GroupBox1_1.Controls.Add(Me.aff_b2)
        Me.GroupBox1_1.Controls.Add(Me.aff_b1)
        Me.GroupBox1_1.Controls.Add(Me.aff_C_rf)
        Me.GroupBox1_1.Controls.Add(Me.aff_hf)
        Me.GroupBox1_1.Controls.Add(Me.aff_ha)
        Me.GroupBox1_1.Controls.Add(Me.aff_x2)
        Me.GroupBox1_1.Controls.Add(Me.aff_x1)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3088)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3420)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3030)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3032)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3002)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3047)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3006)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3048)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3010)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3012)
        Me.GroupBox1_1.Controls.Add(Me.aff_Z2)
        Me.GroupBox1_1.Controls.Add(Me.aff_Z1)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_1216)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_1221)
        Me.GroupBox1_1.Controls.Add(Me.Button1_1)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte_3000)
        Me.GroupBox1_1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1_1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1_1.Name = "GroupBox1_1"
        Me.GroupBox1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1_1.Size = New System.Drawing.Size(600, 500)
        Me.GroupBox1_1.TabIndex = 157
        Me.GroupBox1_1.TabStop = False
        Me.GroupBox1_1.Text = "2930 Paramètres fixés"
        '
        'affichage_texte1_3420
        '
        Me.affichage_texte1_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3420.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3420.Location = New System.Drawing.Point(360, 350)
        Me.affichage_texte1_3420.Name = "affichage_texte1_3420"
        Me.affichage_texte1_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3420.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_3420.TabIndex = 261
        Me.affichage_texte1_3420.Text = "N.mm"
        Me.affichage_texte1_3420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_C2
        '
        Me.aff_C2.AcceptsReturn = True
        Me.aff_C2.BackColor = System.Drawing.Color.White
        Me.aff_C2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_C2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2.ForeColor = System.Drawing.Color.Blue
        Me.aff_C2.Location = New System.Drawing.Point(490, 350)
        Me.aff_C2.MaxLength = 0
        Me.aff_C2.Name = "aff_C2"
        Me.aff_C2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2.Size = New System.Drawing.Size(100, 23)
        Me.aff_C2.TabIndex = 260
        '
        'aff_jeu_entraxe
        '
        Me.aff_jeu_entraxe.AcceptsReturn = True
        Me.aff_jeu_entraxe.BackColor = System.Drawing.Color.White
        Me.aff_jeu_entraxe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_jeu_entraxe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_entraxe.ForeColor = System.Drawing.Color.Blue
        Me.aff_jeu_entraxe.Location = New System.Drawing.Point(430, 320)
        Me.aff_jeu_entraxe.MaxLength = 0
        Me.aff_jeu_entraxe.Name = "aff_jeu_entraxe"
        Me.aff_jeu_entraxe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_entraxe.Size = New System.Drawing.Size(100, 23)
        Me.aff_jeu_entraxe.TabIndex = 259
        Me.aff_jeu_entraxe.Text = "0"
        '
        'aff_beta
        '
        Me.aff_beta.AcceptsReturn = True
        Me.aff_beta.BackColor = System.Drawing.Color.White
        Me.aff_beta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_beta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_beta.ForeColor = System.Drawing.Color.Blue
        Me.aff_beta.Location = New System.Drawing.Point(430, 140)
        Me.aff_beta.MaxLength = 0
        Me.aff_beta.Name = "aff_beta"
        Me.aff_beta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_beta.Size = New System.Drawing.Size(100, 23)
        Me.aff_beta.TabIndex = 258
        '
        'aff_alphan
        '
        Me.aff_alphan.AcceptsReturn = True
        Me.aff_alphan.BackColor = System.Drawing.Color.White
        Me.aff_alphan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_alphan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_alphan.ForeColor = System.Drawing.Color.Blue
        Me.aff_alphan.Location = New System.Drawing.Point(430, 110)
        Me.aff_alphan.MaxLength = 0
        Me.aff_alphan.Name = "aff_alphan"
        Me.aff_alphan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_alphan.Size = New System.Drawing.Size(100, 23)
        Me.aff_alphan.TabIndex = 257
        '
        'aff_mn
        '
        Me.aff_mn.AcceptsReturn = True
        Me.aff_mn.BackColor = System.Drawing.Color.White
        Me.aff_mn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_mn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_mn.ForeColor = System.Drawing.Color.Blue
        Me.aff_mn.Location = New System.Drawing.Point(430, 80)
        Me.aff_mn.MaxLength = 0
        Me.aff_mn.Name = "aff_mn"
        Me.aff_mn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_mn.Size = New System.Drawing.Size(100, 23)
        Me.aff_mn.TabIndex = 256
        '
        'aff_b2
        '
        Me.aff_b2.AcceptsReturn = True
        Me.aff_b2.BackColor = System.Drawing.Color.White
        Me.aff_b2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b2.ForeColor = System.Drawing.Color.Blue
        Me.aff_b2.Location = New System.Drawing.Point(490, 290)
        Me.aff_b2.MaxLength = 0
        Me.aff_b2.Name = "aff_b2"
        Me.aff_b2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b2.Size = New System.Drawing.Size(100, 23)
        Me.aff_b2.TabIndex = 255
        '
        'aff_b1
        '
        Me.aff_b1.AcceptsReturn = True
        Me.aff_b1.BackColor = System.Drawing.Color.White
        Me.aff_b1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b1.ForeColor = System.Drawing.Color.Blue
        Me.aff_b1.Location = New System.Drawing.Point(370, 290)
        Me.aff_b1.MaxLength = 0
        Me.aff_b1.Name = "aff_b1"
        Me.aff_b1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b1.Size = New System.Drawing.Size(100, 23)
        Me.aff_b1.TabIndex = 254
        '
        'aff_C_rf
        '
        Me.aff_C_rf.AcceptsReturn = True
        Me.aff_C_rf.BackColor = System.Drawing.Color.White
        Me.aff_C_rf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_C_rf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C_rf.ForeColor = System.Drawing.Color.Blue
        Me.aff_C_rf.Location = New System.Drawing.Point(430, 260)
        Me.aff_C_rf.MaxLength = 0
        Me.aff_C_rf.Name = "aff_C_rf"
        Me.aff_C_rf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C_rf.Size = New System.Drawing.Size(100, 23)
        Me.aff_C_rf.TabIndex = 252
        Me.aff_C_rf.Text = "0.3"
        '
        'aff_hf
        '
        Me.aff_hf.AcceptsReturn = True
        Me.aff_hf.BackColor = System.Drawing.Color.White
        Me.aff_hf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_hf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_hf.ForeColor = System.Drawing.Color.Blue
        Me.aff_hf.Location = New System.Drawing.Point(430, 230)
        Me.aff_hf.MaxLength = 0
        Me.aff_hf.Name = "aff_hf"
        Me.aff_hf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_hf.Size = New System.Drawing.Size(100, 23)
        Me.aff_hf.TabIndex = 250
        '
        'aff_ha
        '
        Me.aff_ha.AcceptsReturn = True
        Me.aff_ha.BackColor = System.Drawing.Color.White
        Me.aff_ha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_ha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_ha.ForeColor = System.Drawing.Color.Blue
        Me.aff_ha.Location = New System.Drawing.Point(430, 200)
        Me.aff_ha.MaxLength = 0
        Me.aff_ha.Name = "aff_ha"
        Me.aff_ha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_ha.Size = New System.Drawing.Size(100, 23)
        Me.aff_ha.TabIndex = 248
        '
        'aff_x2
        '
        Me.aff_x2.AcceptsReturn = True
        Me.aff_x2.BackColor = System.Drawing.Color.White
        Me.aff_x2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_x2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_x2.ForeColor = System.Drawing.Color.Blue
        Me.aff_x2.Location = New System.Drawing.Point(490, 170)
        Me.aff_x2.MaxLength = 0
        Me.aff_x2.Name = "aff_x2"
        Me.aff_x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_x2.Size = New System.Drawing.Size(100, 23)
        Me.aff_x2.TabIndex = 247
        '
        'aff_x1
        '
        Me.aff_x1.AcceptsReturn = True
        Me.aff_x1.BackColor = System.Drawing.Color.White
        Me.aff_x1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_x1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_x1.ForeColor = System.Drawing.Color.Blue
        Me.aff_x1.Location = New System.Drawing.Point(370, 170)
        Me.aff_x1.MaxLength = 0
        Me.aff_x1.Name = "aff_x1"
        Me.aff_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_x1.Size = New System.Drawing.Size(100, 23)
        Me.aff_x1.TabIndex = 246
        '
        'affichage_texte_3088
        '
        Me.affichage_texte_3088.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3088.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3088.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3088.Location = New System.Drawing.Point(10, 320)
        Me.affichage_texte_3088.Name = "affichage_texte_3088"
        Me.affichage_texte_3088.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3088.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3088.TabIndex = 245
        Me.affichage_texte_3088.Text = "3088 entraxe mini + jeu"
        Me.affichage_texte_3088.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3420
        '
        Me.affichage_texte_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3420.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3420.Location = New System.Drawing.Point(10, 350)
        Me.affichage_texte_3420.Name = "affichage_texte_3420"
        Me.affichage_texte_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3420.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3420.TabIndex = 243
        Me.affichage_texte_3420.Text = "3420 Couple de rotation"
        Me.affichage_texte_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3030
        '
        Me.affichage_texte_3030.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3030.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3030.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3030.Location = New System.Drawing.Point(10, 200)
        Me.affichage_texte_3030.Name = "affichage_texte_3030"
        Me.affichage_texte_3030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3030.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3030.TabIndex = 242
        Me.affichage_texte_3030.Text = "3030 Coefficient de saillie"
        Me.affichage_texte_3030.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3032
        '
        Me.affichage_texte_3032.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3032.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3032.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3032.Location = New System.Drawing.Point(10, 230)
        Me.affichage_texte_3032.Name = "affichage_texte_3032"
        Me.affichage_texte_3032.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3032.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3032.TabIndex = 241
        Me.affichage_texte_3032.Text = "3032 Coefficient de creux"
        Me.affichage_texte_3032.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3002
        '
        Me.affichage_texte_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3002.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3002.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte_3002.Name = "affichage_texte_3002"
        Me.affichage_texte_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3002.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3002.TabIndex = 237
        Me.affichage_texte_3002.Tag = ""
        Me.affichage_texte_3002.Text = "3002 Module réel"
        Me.affichage_texte_3002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3047
        '
        Me.affichage_texte_3047.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3047.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3047.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3047.Location = New System.Drawing.Point(10, 260)
        Me.affichage_texte_3047.Name = "affichage_texte_3047"
        Me.affichage_texte_3047.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3047.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3047.TabIndex = 239
        Me.affichage_texte_3047.Text = "3047 Coefficient de rayon pied de dent ( module x "
        Me.affichage_texte_3047.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3006
        '
        Me.affichage_texte_3006.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3006.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3006.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte_3006.Name = "affichage_texte_3006"
        Me.affichage_texte_3006.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3006.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3006.TabIndex = 236
        Me.affichage_texte_3006.Tag = ""
        Me.affichage_texte_3006.Text = "3006 Angle de pression réel"
        Me.affichage_texte_3006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3048
        '
        Me.affichage_texte_3048.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3048.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3048.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3048.Location = New System.Drawing.Point(10, 290)
        Me.affichage_texte_3048.Name = "affichage_texte_3048"
        Me.affichage_texte_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3048.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3048.TabIndex = 238
        Me.affichage_texte_3048.Text = "3048 Largeur de dent"
        Me.affichage_texte_3048.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3010
        '
        Me.affichage_texte_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3010.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3010.Location = New System.Drawing.Point(10, 140)
        Me.affichage_texte_3010.Name = "affichage_texte_3010"
        Me.affichage_texte_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3010.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3010.TabIndex = 235
        Me.affichage_texte_3010.Text = "3010 Angle d'hélice"
        Me.affichage_texte_3010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte_3012
        '
        Me.affichage_texte_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3012.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3012.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte_3012.Name = "affichage_texte_3012"
        Me.affichage_texte_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3012.Size = New System.Drawing.Size(350, 40)
        Me.affichage_texte_3012.TabIndex = 234
        Me.affichage_texte_3012.Text = "3012 Coefficient de déport"
        Me.affichage_texte_3012.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff_Z2
        '
        Me.aff_Z2.AcceptsReturn = True
        Me.aff_Z2.BackColor = System.Drawing.Color.White
        Me.aff_Z2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2.ForeColor = System.Drawing.Color.Blue
        Me.aff_Z2.Location = New System.Drawing.Point(490, 50)
        Me.aff_Z2.MaxLength = 0
        Me.aff_Z2.Name = "aff_Z2"
        Me.aff_Z2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2.TabIndex = 233
        '
        'aff_Z1
        '
        Me.aff_Z1.AcceptsReturn = True
        Me.aff_Z1.BackColor = System.Drawing.Color.White
        Me.aff_Z1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1.ForeColor = System.Drawing.Color.Blue
        Me.aff_Z1.Location = New System.Drawing.Point(370, 50)
        Me.aff_Z1.MaxLength = 0
        Me.aff_Z1.Name = "aff_Z1"
        Me.aff_Z1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1.TabIndex = 232
        '
        'affichage_texte_1216
        '
        Me.affichage_texte_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1216.Location = New System.Drawing.Point(370, 30)
        Me.affichage_texte_1216.Name = "affichage_texte_1216"
        Me.affichage_texte_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1216.TabIndex = 231
        Me.affichage_texte_1216.Text = "1216 pignon"
        Me.affichage_texte_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_1221
        '
        Me.affichage_texte_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1221.Location = New System.Drawing.Point(490, 30)
        Me.affichage_texte_1221.Name = "affichage_texte_1221"
        Me.affichage_texte_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1221.TabIndex = 230
        Me.affichage_texte_1221.Text = "1221 roue"
        Me.affichage_texte_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1_1
        '
        Me.Button1_1.BackColor = System.Drawing.Color.Transparent
        Me.Button1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1_1.Location = New System.Drawing.Point(160, 410)
        Me.Button1_1.Name = "Button1_1"
        Me.Button1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1_1.Size = New System.Drawing.Size(300, 30)
        Me.Button1_1.TabIndex = 157
        Me.Button1_1.Text = "2932 utiliser les valeurs nominales"
        Me.Button1_1.UseVisualStyleBackColor = False
        '
        'affichage_texte_3000
        '
        Me.affichage_texte_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3000.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3000.Location = New System.Drawing.Point(10, 50)
        Me.affichage_texte_3000.Name = "affichage_texte_3000"
        Me.affichage_texte_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3000.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte_3000.TabIndex = 156
        Me.affichage_texte_3000.Tag = ""
        Me.affichage_texte_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.ProgressBar2)
        Me.TabPage2.Controls.Add(Me.GroupBox2_1)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1292, 617)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2922 2- Limitation des résultats  "
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar2.Location = New System.Drawing.Point(60, 590)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(1150, 20)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.TabIndex = 86
        Me.ProgressBar2.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3_1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1292, 617)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "2924 3- Résultat des simulations"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.affichage_texte_2940)
        Me.TabPage4.Controls.Add(Me.Button4_2)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.affichage_texte_2942)
        Me.TabPage4.Controls.Add(Me.Picture_graph)
        Me.TabPage4.Controls.Add(Me.TrackBar2)
        Me.TabPage4.Controls.Add(Me.TrackBar1)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1292, 617)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "2926 4- Affichage graphique     "
        '
        'Button4_2
        '
        Me.Button4_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4_2.Image = CType(resources.GetObject("Button4_2.Image"), System.Drawing.Image)
        Me.Button4_2.Location = New System.Drawing.Point(720, 570)
        Me.Button4_2.Name = "Button4_2"
        Me.Button4_2.Size = New System.Drawing.Size(40, 40)
        Me.Button4_2.TabIndex = 254
        Me.Button4_2.UseVisualStyleBackColor = True
        '
        'frm_simulation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1300, 650)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_simulation"
        Me.Picture_graph.ResumeLayout(False)
        CType(Me.grille2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3_1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grille1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2_1.ResumeLayout(False)
        Me.GroupBox2_1.PerformLayout()
        Me.GroupBox1_2.ResumeLayout(False)
        Me.GroupBox1_2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1_1.ResumeLayout(False)
        Me.GroupBox1_1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
