Option Strict Off
Option Explicit On
Partial Public Class frm_outils_divers
#Region "Code généré par le Concepteur Windows Form "
    Inherits System.Windows.Forms.Form

    ' Type of gearing for the equal specific sliding search: read by SelectedIndex,
    ' 1 = external, 2 = internal (index 0 is the empty entry).
    Public WithEvents types As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
        ' Makes this window a child of the main MDI window so it opens inside it. Set before its
        ' window is made: set in Load, Mono made the window again and left the first one registered
        ' to the form, which was painted after a Close (ObjectDisposedException).
        MdiParent = MDIdenture
    End Sub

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

    ' On peut modifier cette procédure à l'aide du Concepteur Windows Form.
    ' Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frame_optimisation_gs_max = New System.Windows.Forms.GroupBox
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.types = New System.Windows.Forms.ComboBox
        Me.affichage_texte1_1216 = New System.Windows.Forms.Label
        Me.affichage_texte1_1221 = New System.Windows.Forms.Label
        Me.affichage_texte1_3085 = New System.Windows.Forms.Label
        Me.aff1_ha1 = New System.Windows.Forms.ComboBox
        Me.aff1_ha2 = New System.Windows.Forms.ComboBox
        Me.affichage_texte3_3085 = New System.Windows.Forms.Label
        Me.affichage_texte1_3086 = New System.Windows.Forms.Label
        Me.aff1_hf1 = New System.Windows.Forms.ComboBox
        Me.aff1_hf2 = New System.Windows.Forms.ComboBox
        Me.affichage_texte3_3086 = New System.Windows.Forms.Label
        Me.affichage_texte1_3087 = New System.Windows.Forms.Label
        Me.aff1_somme_X = New System.Windows.Forms.ComboBox
        Me.affichage_texte3_3087 = New System.Windows.Forms.Label
        Me.affichage_texte1_3088 = New System.Windows.Forms.Label
        Me.aff1_jeu_entraxe = New System.Windows.Forms.ComboBox
        Me.affichage_texte3_3088 = New System.Windows.Forms.Label
        Me.affichage_texte1_3092 = New System.Windows.Forms.Label
        Me.aff1_ecart_gs = New System.Windows.Forms.ComboBox
        Me.affichage_texte3_3092 = New System.Windows.Forms.Label
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me.affichage_texte1_3012 = New System.Windows.Forms.Label
        Me.aff1_x1 = New System.Windows.Forms.TextBox
        Me.aff1_x2 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3012 = New System.Windows.Forms.Label
        Me.affichage_texte1_3026 = New System.Windows.Forms.Label
        Me.aff1_da1 = New System.Windows.Forms.TextBox
        Me.aff1_da2 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3026 = New System.Windows.Forms.Label
        Me.affichage_texte1_3028 = New System.Windows.Forms.Label
        Me.aff1_df1 = New System.Windows.Forms.TextBox
        Me.aff1_df2 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3028 = New System.Windows.Forms.Label
        Me.affichage_texte1_3074 = New System.Windows.Forms.Label
        Me.aff1_gs1 = New System.Windows.Forms.TextBox
        Me.aff1_gs2 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3074 = New System.Windows.Forms.Label
        Me.affichage_texte1_3055 = New System.Windows.Forms.Label
        Me.aff1_interference = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3056 = New System.Windows.Forms.Label
        Me.aff1_epsilonA = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3056 = New System.Windows.Forms.Label
        Me.affichage_texte1_3060 = New System.Windows.Forms.Label
        Me.aff1_epsilonG = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3060 = New System.Windows.Forms.Label
        Me.affichage_texte1_3052 = New System.Windows.Forms.Label
        Me.aff1_new_a1 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3052 = New System.Windows.Forms.Label
        Me.affichage_texte4_3056 = New System.Windows.Forms.Label
        Me.affichage_texte4_3060 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.frame_calculs_particuliers = New System.Windows.Forms.GroupBox
        Me.Frame21 = New System.Windows.Forms.GroupBox
        Me.affichage_texte2_3118 = New System.Windows.Forms.Label
        Me.aff2_d_pitch = New System.Windows.Forms.TextBox
        Me.affichage_texte2_3002 = New System.Windows.Forms.Label
        Me.aff2_mn = New System.Windows.Forms.TextBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.Frame22 = New System.Windows.Forms.GroupBox
        Me.affichage_texte2_1216 = New System.Windows.Forms.Label
        Me.affichage_texte2_1221 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.aff2_da1 = New System.Windows.Forms.TextBox
        Me.aff2_ha1 = New System.Windows.Forms.ComboBox
        Me.aff2_x1 = New System.Windows.Forms.TextBox
        Me.aff2_da2 = New System.Windows.Forms.TextBox
        Me.aff2_ha2 = New System.Windows.Forms.ComboBox
        Me.aff2_x2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_3026 = New System.Windows.Forms.Label
        Me.affichage_texte2_3030 = New System.Windows.Forms.Label
        Me.affichage_texte2_3012 = New System.Windows.Forms.Label
        Me.affichage_texte2_3010 = New System.Windows.Forms.Label
        Me.affichage_texte4_3026 = New System.Windows.Forms.Label
        Me.affichage_texte4_3030 = New System.Windows.Forms.Label
        Me.affichage_texte4_3012 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Frame23 = New System.Windows.Forms.GroupBox
        Me.affichage_texte3_1216 = New System.Windows.Forms.Label
        Me.affichage_texte3_1221 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.affichage_texte_3630 = New System.Windows.Forms.Label
        Me.affichage_texte1_3630 = New System.Windows.Forms.Label
        Me.aff2_b_decoupe1 = New System.Windows.Forms.TextBox
        Me.aff2_b_decoupe2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3635 = New System.Windows.Forms.Label
        Me.affichage_texte1_3635 = New System.Windows.Forms.Label
        Me.aff2_teta1 = New System.Windows.Forms.TextBox
        Me.aff2_teta2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3640 = New System.Windows.Forms.Label
        Me.affichage_texte1_3640 = New System.Windows.Forms.Label
        Me.aff2_delta1_1 = New System.Windows.Forms.TextBox
        Me.aff2_delta1_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3645 = New System.Windows.Forms.Label
        Me.affichage_texte1_3645 = New System.Windows.Forms.Label
        Me.aff2_delta2_1 = New System.Windows.Forms.TextBox
        Me.aff2_delta2_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3650 = New System.Windows.Forms.Label
        Me.affichage_texte1_3650 = New System.Windows.Forms.Label
        Me.aff2_delta3_1 = New System.Windows.Forms.TextBox
        Me.aff2_delta3_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3655 = New System.Windows.Forms.Label
        Me.affichage_texte1_3655 = New System.Windows.Forms.Label
        Me.aff2_delta4_1 = New System.Windows.Forms.TextBox
        Me.aff2_delta4_2 = New System.Windows.Forms.TextBox
        Me.Button23 = New System.Windows.Forms.Button
        Me.frame_conversion_unites = New System.Windows.Forms.GroupBox
        Me.affichage_texte_45 = New System.Windows.Forms.Label
        Me.affichage_texte_12 = New System.Windows.Forms.Label
        Me.angle_dec = New System.Windows.Forms.TextBox
        Me.affichage_texte_13 = New System.Windows.Forms.Label
        Me.angle_rad = New System.Windows.Forms.TextBox
        Me.affichage_texte_17 = New System.Windows.Forms.Label
        Me.affichage_texte_46 = New System.Windows.Forms.Label
        Me.angle_deg = New System.Windows.Forms.TextBox
        Me.affichage_texte_14 = New System.Windows.Forms.Label
        Me.angle_min = New System.Windows.Forms.TextBox
        Me.affichage_texte_15 = New System.Windows.Forms.Label
        Me.angle_sec = New System.Windows.Forms.TextBox
        Me.affichage_texte_16 = New System.Windows.Forms.Label
        Me.affichage_texte_18 = New System.Windows.Forms.Label
        Me.couple_Nmm = New System.Windows.Forms.TextBox
        Me.affichage_texte_19 = New System.Windows.Forms.Label
        Me.couple_J = New System.Windows.Forms.TextBox
        Me.affichage_texte_20 = New System.Windows.Forms.Label
        Me.couple_lbfpo = New System.Windows.Forms.TextBox
        Me.affichage_texte_21 = New System.Windows.Forms.Label
        Me.affichage_texte_22 = New System.Windows.Forms.Label
        Me.modu = New System.Windows.Forms.TextBox
        Me.affichage_texte_26 = New System.Windows.Forms.Label
        Me.d_pitch = New System.Windows.Forms.TextBox
        Me.affichage_texte_27 = New System.Windows.Forms.Label
        Me.affichage_texte_28 = New System.Windows.Forms.Label
        Me.distance_mm = New System.Windows.Forms.TextBox
        Me.affichage_texte_29 = New System.Windows.Forms.Label
        Me.distance_pou = New System.Windows.Forms.TextBox
        Me.affichage_texte_30 = New System.Windows.Forms.Label
        Me.affichage_texte_31 = New System.Windows.Forms.Label
        Me.force_N = New System.Windows.Forms.TextBox
        Me.affichage_texte_32 = New System.Windows.Forms.Label
        Me.force_lbf = New System.Windows.Forms.TextBox
        Me.affichage_texte_33 = New System.Windows.Forms.Label
        Me.affichage_texte_34 = New System.Windows.Forms.Label
        Me.pression_mpa = New System.Windows.Forms.TextBox
        Me.affichage_texte_35 = New System.Windows.Forms.Label
        Me.pression_bar = New System.Windows.Forms.TextBox
        Me.affichage_texte_36 = New System.Windows.Forms.Label
        Me.pression_psi = New System.Windows.Forms.TextBox
        Me.affichage_texte_37 = New System.Windows.Forms.Label
        Me.affichage_texte_38 = New System.Windows.Forms.Label
        Me.puissance_W = New System.Windows.Forms.TextBox
        Me.affichage_texte_39 = New System.Windows.Forms.Label
        Me.puissance_hp = New System.Windows.Forms.TextBox
        Me.affichage_texte_40 = New System.Windows.Forms.Label
        Me.affichage_texte_41 = New System.Windows.Forms.Label
        Me.temperature_cel = New System.Windows.Forms.TextBox
        Me.affichage_texte_42 = New System.Windows.Forms.Label
        Me.temperature_far = New System.Windows.Forms.TextBox
        Me.affichage_texte_43 = New System.Windows.Forms.Label
        Me.temperature_kel = New System.Windows.Forms.TextBox
        Me.affichage_texte_44 = New System.Windows.Forms.Label
        Me.affichage_texte_49 = New System.Windows.Forms.Label
        Me.vitesse_rpm = New System.Windows.Forms.TextBox
        Me.affichage_texte_47 = New System.Windows.Forms.Label
        Me.vitesse_rad_s = New System.Windows.Forms.TextBox
        Me.affichage_texte_48 = New System.Windows.Forms.Label
        Me.Button31 = New System.Windows.Forms.Button
        Me.frame_calculs_temperature_flancs = New System.Windows.Forms.GroupBox
        Me.GroupBox71 = New System.Windows.Forms.GroupBox
        Me.affichage_texte_3425 = New System.Windows.Forms.Label
        Me.aff_VDI_P = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3425 = New System.Windows.Forms.Label
        Me.affichage_texte_3415 = New System.Windows.Forms.Label
        Me.aff_VDI_Ft = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3415 = New System.Windows.Forms.Label
        Me.affichage_texte_3882 = New System.Windows.Forms.Label
        Me.aff_VDI_vt = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3882 = New System.Windows.Forms.Label
        Me.affichage_texte_3893 = New System.Windows.Forms.Label
        Me.aff_VDI_w1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3893 = New System.Windows.Forms.Label
        Me.affichage_texte_3883 = New System.Windows.Forms.Label
        Me.aff_VDI_w2 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3883 = New System.Windows.Forms.Label
        Me.affichage_texte_3048 = New System.Windows.Forms.Label
        Me.aff_VDI_b = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3048 = New System.Windows.Forms.Label
        Me.affichage_texte_3895 = New System.Windows.Forms.Label
        Me.aff_VDI_Hv = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3895 = New System.Windows.Forms.Label
        Me.affichage_texte_3891 = New System.Windows.Forms.Label
        Me.aff_VDI_teta_0 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3891 = New System.Windows.Forms.Label
        Me.affichage_texte_3126 = New System.Windows.Forms.Label
        Me.aff_VDI_phi_dyn = New System.Windows.Forms.TextBox
        Me.affichage_texte_3892 = New System.Windows.Forms.Label
        Me.aff_VDI_Ag = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3892 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.affichage_texte_3896 = New System.Windows.Forms.Label
        Me.aff_VDI_kteta_FuB = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3896 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.affichage_texte_3897 = New System.Windows.Forms.Label
        Me.aff_VDI_kteta_Fla = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3897 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.affichage_texte_3898 = New System.Windows.Forms.Label
        Me.aff_VDI_RlambdaG = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3898 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.affichage_texte_3899 = New System.Windows.Forms.Label
        Me.aff_VDI_ED = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3899 = New System.Windows.Forms.Label
        Me.affichage_texte_1216 = New System.Windows.Forms.Label
        Me.affichage_texte_1221 = New System.Windows.Forms.Label
        Me.affichage_texte_3880 = New System.Windows.Forms.Label
        Me.aff_VDI_teta_FuB1 = New System.Windows.Forms.TextBox
        Me.aff_VDI_teta_FuB2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3890 = New System.Windows.Forms.Label
        Me.aff_VDI_teta_Fla1 = New System.Windows.Forms.TextBox
        Me.aff_VDI_teta_Fla2 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3880 = New System.Windows.Forms.Label
        Me.affichage_texte1_3890 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button42 = New System.Windows.Forms.Button
        Me.frame_optimisation_gs_max.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.frame_calculs_particuliers.SuspendLayout()
        Me.Frame21.SuspendLayout()
        Me.Frame22.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Frame23.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.frame_conversion_unites.SuspendLayout()
        Me.frame_calculs_temperature_flancs.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.SuspendLayout()
        '
        'frame_optimisation_gs_max
        '
        Me.frame_optimisation_gs_max.BackColor = System.Drawing.Color.Transparent
        Me.frame_optimisation_gs_max.Controls.Add(Me.Frame11)
        Me.frame_optimisation_gs_max.Controls.Add(Me.Frame12)
        Me.frame_optimisation_gs_max.Controls.Add(Me.Button11)
        Me.frame_optimisation_gs_max.Controls.Add(Me.Button12)
        Me.frame_optimisation_gs_max.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frame_optimisation_gs_max.Location = New System.Drawing.Point(0, 0)
        Me.frame_optimisation_gs_max.Name = "frame_optimisation_gs_max"
        Me.frame_optimisation_gs_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_optimisation_gs_max.Size = New System.Drawing.Size(640, 600)
        Me.frame_optimisation_gs_max.TabIndex = 0
        Me.frame_optimisation_gs_max.TabStop = False
        Me.frame_optimisation_gs_max.Text = ""
        '
        'Frame11
        '
        Me.Frame11.BackColor = System.Drawing.Color.Transparent
        Me.Frame11.Controls.Add(Me.types)
        Me.Frame11.Controls.Add(Me.affichage_texte1_1216)
        Me.Frame11.Controls.Add(Me.affichage_texte1_1221)
        Me.Frame11.Controls.Add(Me.affichage_texte1_3085)
        Me.Frame11.Controls.Add(Me.aff1_ha1)
        Me.Frame11.Controls.Add(Me.aff1_ha2)
        Me.Frame11.Controls.Add(Me.affichage_texte3_3085)
        Me.Frame11.Controls.Add(Me.affichage_texte1_3086)
        Me.Frame11.Controls.Add(Me.aff1_hf1)
        Me.Frame11.Controls.Add(Me.aff1_hf2)
        Me.Frame11.Controls.Add(Me.affichage_texte3_3086)
        Me.Frame11.Controls.Add(Me.affichage_texte1_3087)
        Me.Frame11.Controls.Add(Me.aff1_somme_X)
        Me.Frame11.Controls.Add(Me.affichage_texte3_3087)
        Me.Frame11.Controls.Add(Me.affichage_texte1_3088)
        Me.Frame11.Controls.Add(Me.aff1_jeu_entraxe)
        Me.Frame11.Controls.Add(Me.affichage_texte3_3088)
        Me.Frame11.Controls.Add(Me.affichage_texte1_3092)
        Me.Frame11.Controls.Add(Me.aff1_ecart_gs)
        Me.Frame11.Controls.Add(Me.affichage_texte3_3092)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame11.Location = New System.Drawing.Point(10, 10)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(620, 230)
        Me.Frame11.TabIndex = 1
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "3096 Données"
        '
        'types
        '
        Me.types.BackColor = System.Drawing.Color.White
        Me.types.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.types.ForeColor = System.Drawing.Color.Blue
        Me.types.Items.AddRange(New Object() {"", "exter", "inter"})
        Me.types.Location = New System.Drawing.Point(300, 22)
        Me.types.Name = "types"
        Me.types.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.types.Size = New System.Drawing.Size(250, 25)
        Me.types.TabIndex = 2
        '
        'affichage_texte1_1216
        '
        Me.affichage_texte1_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1216.Location = New System.Drawing.Point(300, 55)
        Me.affichage_texte1_1216.Name = "affichage_texte1_1216"
        Me.affichage_texte1_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_1216.TabIndex = 3
        Me.affichage_texte1_1216.Text = "1216 Pignon"
        Me.affichage_texte1_1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1221
        '
        Me.affichage_texte1_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1221.Location = New System.Drawing.Point(450, 55)
        Me.affichage_texte1_1221.Name = "affichage_texte1_1221"
        Me.affichage_texte1_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_1221.TabIndex = 4
        Me.affichage_texte1_1221.Text = "1221 Roue"
        Me.affichage_texte1_1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3085
        '
        Me.affichage_texte1_3085.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3085.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3085.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3085.Location = New System.Drawing.Point(10, 80)
        Me.affichage_texte1_3085.Name = "affichage_texte1_3085"
        Me.affichage_texte1_3085.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3085.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3085.TabIndex = 5
        Me.affichage_texte1_3085.Text = "3085 Coefficient de saillie"
        Me.affichage_texte1_3085.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_ha1
        '
        Me.aff1_ha1.BackColor = System.Drawing.Color.White
        Me.aff1_ha1.ForeColor = System.Drawing.Color.Blue
        Me.aff1_ha1.Location = New System.Drawing.Point(300, 80)
        Me.aff1_ha1.Name = "aff1_ha1"
        Me.aff1_ha1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_ha1.Size = New System.Drawing.Size(100, 25)
        Me.aff1_ha1.TabIndex = 6
        Me.aff1_ha1.Text = "1"
        '
        'aff1_ha2
        '
        Me.aff1_ha2.BackColor = System.Drawing.Color.White
        Me.aff1_ha2.ForeColor = System.Drawing.Color.Blue
        Me.aff1_ha2.Location = New System.Drawing.Point(450, 80)
        Me.aff1_ha2.Name = "aff1_ha2"
        Me.aff1_ha2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_ha2.Size = New System.Drawing.Size(100, 25)
        Me.aff1_ha2.TabIndex = 7
        Me.aff1_ha2.Text = "1"
        '
        'affichage_texte3_3085
        '
        Me.affichage_texte3_3085.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3085.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3085.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3085.Location = New System.Drawing.Point(555, 80)
        Me.affichage_texte3_3085.Name = "affichage_texte3_3085"
        Me.affichage_texte3_3085.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3085.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3085.TabIndex = 8
        Me.affichage_texte3_3085.Text = "ha*"
        Me.affichage_texte3_3085.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3086
        '
        Me.affichage_texte1_3086.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3086.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3086.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3086.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte1_3086.Name = "affichage_texte1_3086"
        Me.affichage_texte1_3086.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3086.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3086.TabIndex = 9
        Me.affichage_texte1_3086.Text = "3086 Coefficient de creux"
        Me.affichage_texte1_3086.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_hf1
        '
        Me.aff1_hf1.BackColor = System.Drawing.Color.White
        Me.aff1_hf1.ForeColor = System.Drawing.Color.Blue
        Me.aff1_hf1.Location = New System.Drawing.Point(300, 110)
        Me.aff1_hf1.Name = "aff1_hf1"
        Me.aff1_hf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_hf1.Size = New System.Drawing.Size(100, 25)
        Me.aff1_hf1.TabIndex = 10
        Me.aff1_hf1.Text = "1.25"
        '
        'aff1_hf2
        '
        Me.aff1_hf2.BackColor = System.Drawing.Color.White
        Me.aff1_hf2.ForeColor = System.Drawing.Color.Blue
        Me.aff1_hf2.Location = New System.Drawing.Point(450, 110)
        Me.aff1_hf2.Name = "aff1_hf2"
        Me.aff1_hf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_hf2.Size = New System.Drawing.Size(100, 25)
        Me.aff1_hf2.TabIndex = 11
        Me.aff1_hf2.Text = "1.25"
        '
        'affichage_texte3_3086
        '
        Me.affichage_texte3_3086.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3086.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3086.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3086.Location = New System.Drawing.Point(555, 110)
        Me.affichage_texte3_3086.Name = "affichage_texte3_3086"
        Me.affichage_texte3_3086.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3086.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3086.TabIndex = 12
        Me.affichage_texte3_3086.Text = "hf*"
        Me.affichage_texte3_3086.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3087
        '
        Me.affichage_texte1_3087.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3087.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3087.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3087.Location = New System.Drawing.Point(10, 140)
        Me.affichage_texte1_3087.Name = "affichage_texte1_3087"
        Me.affichage_texte1_3087.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3087.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3087.TabIndex = 13
        Me.affichage_texte1_3087.Text = "3087 Somme des coefficients de déport"
        Me.affichage_texte1_3087.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_somme_X
        '
        Me.aff1_somme_X.BackColor = System.Drawing.Color.White
        Me.aff1_somme_X.ForeColor = System.Drawing.Color.Blue
        Me.aff1_somme_X.Location = New System.Drawing.Point(300, 140)
        Me.aff1_somme_X.Name = "aff1_somme_X"
        Me.aff1_somme_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_somme_X.Size = New System.Drawing.Size(100, 25)
        Me.aff1_somme_X.TabIndex = 14
        Me.aff1_somme_X.Text = "0"
        '
        'affichage_texte3_3087
        '
        Me.affichage_texte3_3087.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3087.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3087.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3087.Location = New System.Drawing.Point(555, 140)
        Me.affichage_texte3_3087.Name = "affichage_texte3_3087"
        Me.affichage_texte3_3087.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3087.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3087.TabIndex = 15
        Me.affichage_texte3_3087.Text = "x1+x2"
        Me.affichage_texte3_3087.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3088
        '
        Me.affichage_texte1_3088.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3088.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3088.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3088.Location = New System.Drawing.Point(10, 170)
        Me.affichage_texte1_3088.Name = "affichage_texte1_3088"
        Me.affichage_texte1_3088.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3088.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3088.TabIndex = 16
        Me.affichage_texte1_3088.Text = "3088 Entraxe mini + jeu"
        Me.affichage_texte1_3088.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_jeu_entraxe
        '
        Me.aff1_jeu_entraxe.BackColor = System.Drawing.Color.White
        Me.aff1_jeu_entraxe.ForeColor = System.Drawing.Color.Blue
        Me.aff1_jeu_entraxe.Location = New System.Drawing.Point(300, 170)
        Me.aff1_jeu_entraxe.Name = "aff1_jeu_entraxe"
        Me.aff1_jeu_entraxe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_jeu_entraxe.Size = New System.Drawing.Size(100, 25)
        Me.aff1_jeu_entraxe.TabIndex = 17
        Me.aff1_jeu_entraxe.Text = "0"
        '
        'affichage_texte3_3088
        '
        Me.affichage_texte3_3088.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3088.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3088.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3088.Location = New System.Drawing.Point(555, 170)
        Me.affichage_texte3_3088.Name = "affichage_texte3_3088"
        Me.affichage_texte3_3088.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3088.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3088.TabIndex = 18
        Me.affichage_texte3_3088.Text = "mm"
        Me.affichage_texte3_3088.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3092
        '
        Me.affichage_texte1_3092.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3092.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3092.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3092.Location = New System.Drawing.Point(10, 200)
        Me.affichage_texte1_3092.Name = "affichage_texte1_3092"
        Me.affichage_texte1_3092.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3092.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3092.TabIndex = 19
        Me.affichage_texte1_3092.Text = "3092 Ecart de glissement spécifique admis"
        Me.affichage_texte1_3092.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_ecart_gs
        '
        Me.aff1_ecart_gs.BackColor = System.Drawing.Color.White
        Me.aff1_ecart_gs.ForeColor = System.Drawing.Color.Blue
        Me.aff1_ecart_gs.Location = New System.Drawing.Point(300, 200)
        Me.aff1_ecart_gs.Name = "aff1_ecart_gs"
        Me.aff1_ecart_gs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_ecart_gs.Size = New System.Drawing.Size(100, 25)
        Me.aff1_ecart_gs.TabIndex = 20
        Me.aff1_ecart_gs.Text = "0.02"
        '
        'affichage_texte3_3092
        '
        Me.affichage_texte3_3092.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3092.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3092.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3092.Location = New System.Drawing.Point(555, 200)
        Me.affichage_texte3_3092.Name = "affichage_texte3_3092"
        Me.affichage_texte3_3092.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3092.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3092.TabIndex = 21
        Me.affichage_texte3_3092.Text = "gs"
        Me.affichage_texte3_3092.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frame12
        '
        Me.Frame12.BackColor = System.Drawing.Color.Transparent
        Me.Frame12.Controls.Add(Me.affichage_texte1_3012)
        Me.Frame12.Controls.Add(Me.aff1_x1)
        Me.Frame12.Controls.Add(Me.aff1_x2)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3012)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3026)
        Me.Frame12.Controls.Add(Me.aff1_da1)
        Me.Frame12.Controls.Add(Me.aff1_da2)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3026)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3028)
        Me.Frame12.Controls.Add(Me.aff1_df1)
        Me.Frame12.Controls.Add(Me.aff1_df2)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3028)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3074)
        Me.Frame12.Controls.Add(Me.aff1_gs1)
        Me.Frame12.Controls.Add(Me.aff1_gs2)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3074)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3055)
        Me.Frame12.Controls.Add(Me.aff1_interference)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3056)
        Me.Frame12.Controls.Add(Me.aff1_epsilonA)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3056)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3060)
        Me.Frame12.Controls.Add(Me.aff1_epsilonG)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3060)
        Me.Frame12.Controls.Add(Me.affichage_texte1_3052)
        Me.Frame12.Controls.Add(Me.aff1_new_a1)
        Me.Frame12.Controls.Add(Me.affichage_texte3_3052)
        Me.Frame12.Controls.Add(Me.affichage_texte4_3056)
        Me.Frame12.Controls.Add(Me.affichage_texte4_3060)
        Me.Frame12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame12.Location = New System.Drawing.Point(10, 245)
        Me.Frame12.Name = "Frame12"
        Me.Frame12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame12.Size = New System.Drawing.Size(620, 305)
        Me.Frame12.TabIndex = 22
        Me.Frame12.TabStop = False
        Me.Frame12.Text = "3098 Résultats"
        '
        'affichage_texte1_3012
        '
        Me.affichage_texte1_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3012.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3012.Location = New System.Drawing.Point(10, 25)
        Me.affichage_texte1_3012.Name = "affichage_texte1_3012"
        Me.affichage_texte1_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3012.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3012.TabIndex = 23
        Me.affichage_texte1_3012.Text = "3012 Coefficient de déport"
        Me.affichage_texte1_3012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_x1
        '
        Me.aff1_x1.AcceptsReturn = True
        Me.aff1_x1.BackColor = System.Drawing.Color.White
        Me.aff1_x1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_x1.ForeColor = System.Drawing.Color.Black
        Me.aff1_x1.Location = New System.Drawing.Point(300, 25)
        Me.aff1_x1.MaxLength = 0
        Me.aff1_x1.Name = "aff1_x1"
        Me.aff1_x1.ReadOnly = True
        Me.aff1_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_x1.Size = New System.Drawing.Size(100, 23)
        Me.aff1_x1.TabIndex = 24
        Me.aff1_x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff1_x2
        '
        Me.aff1_x2.AcceptsReturn = True
        Me.aff1_x2.BackColor = System.Drawing.Color.White
        Me.aff1_x2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_x2.ForeColor = System.Drawing.Color.Black
        Me.aff1_x2.Location = New System.Drawing.Point(450, 25)
        Me.aff1_x2.MaxLength = 0
        Me.aff1_x2.Name = "aff1_x2"
        Me.aff1_x2.ReadOnly = True
        Me.aff1_x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_x2.Size = New System.Drawing.Size(100, 23)
        Me.aff1_x2.TabIndex = 25
        Me.aff1_x2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3012
        '
        Me.affichage_texte3_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3012.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3012.Location = New System.Drawing.Point(555, 25)
        Me.affichage_texte3_3012.Name = "affichage_texte3_3012"
        Me.affichage_texte3_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3012.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3012.TabIndex = 26
        Me.affichage_texte3_3012.Text = "x"
        Me.affichage_texte3_3012.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3026
        '
        Me.affichage_texte1_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3026.Location = New System.Drawing.Point(10, 58)
        Me.affichage_texte1_3026.Name = "affichage_texte1_3026"
        Me.affichage_texte1_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3026.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3026.TabIndex = 27
        Me.affichage_texte1_3026.Text = "3026 Diamètre de tete"
        Me.affichage_texte1_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_da1
        '
        Me.aff1_da1.AcceptsReturn = True
        Me.aff1_da1.BackColor = System.Drawing.Color.White
        Me.aff1_da1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_da1.ForeColor = System.Drawing.Color.Black
        Me.aff1_da1.Location = New System.Drawing.Point(300, 58)
        Me.aff1_da1.MaxLength = 0
        Me.aff1_da1.Name = "aff1_da1"
        Me.aff1_da1.ReadOnly = True
        Me.aff1_da1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_da1.Size = New System.Drawing.Size(100, 23)
        Me.aff1_da1.TabIndex = 28
        Me.aff1_da1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff1_da2
        '
        Me.aff1_da2.AcceptsReturn = True
        Me.aff1_da2.BackColor = System.Drawing.Color.White
        Me.aff1_da2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_da2.ForeColor = System.Drawing.Color.Black
        Me.aff1_da2.Location = New System.Drawing.Point(450, 58)
        Me.aff1_da2.MaxLength = 0
        Me.aff1_da2.Name = "aff1_da2"
        Me.aff1_da2.ReadOnly = True
        Me.aff1_da2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_da2.Size = New System.Drawing.Size(100, 23)
        Me.aff1_da2.TabIndex = 29
        Me.aff1_da2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3026
        '
        Me.affichage_texte3_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3026.Location = New System.Drawing.Point(555, 58)
        Me.affichage_texte3_3026.Name = "affichage_texte3_3026"
        Me.affichage_texte3_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3026.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3026.TabIndex = 30
        Me.affichage_texte3_3026.Text = "mm"
        Me.affichage_texte3_3026.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3028
        '
        Me.affichage_texte1_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3028.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3028.Location = New System.Drawing.Point(10, 91)
        Me.affichage_texte1_3028.Name = "affichage_texte1_3028"
        Me.affichage_texte1_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3028.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3028.TabIndex = 31
        Me.affichage_texte1_3028.Text = "3028 Diamètre de pied"
        Me.affichage_texte1_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_df1
        '
        Me.aff1_df1.AcceptsReturn = True
        Me.aff1_df1.BackColor = System.Drawing.Color.White
        Me.aff1_df1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_df1.ForeColor = System.Drawing.Color.Black
        Me.aff1_df1.Location = New System.Drawing.Point(300, 91)
        Me.aff1_df1.MaxLength = 0
        Me.aff1_df1.Name = "aff1_df1"
        Me.aff1_df1.ReadOnly = True
        Me.aff1_df1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_df1.Size = New System.Drawing.Size(100, 23)
        Me.aff1_df1.TabIndex = 32
        Me.aff1_df1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff1_df2
        '
        Me.aff1_df2.AcceptsReturn = True
        Me.aff1_df2.BackColor = System.Drawing.Color.White
        Me.aff1_df2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_df2.ForeColor = System.Drawing.Color.Black
        Me.aff1_df2.Location = New System.Drawing.Point(450, 91)
        Me.aff1_df2.MaxLength = 0
        Me.aff1_df2.Name = "aff1_df2"
        Me.aff1_df2.ReadOnly = True
        Me.aff1_df2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_df2.Size = New System.Drawing.Size(100, 23)
        Me.aff1_df2.TabIndex = 33
        Me.aff1_df2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3028
        '
        Me.affichage_texte3_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3028.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3028.Location = New System.Drawing.Point(555, 91)
        Me.affichage_texte3_3028.Name = "affichage_texte3_3028"
        Me.affichage_texte3_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3028.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3028.TabIndex = 34
        Me.affichage_texte3_3028.Text = "mm"
        Me.affichage_texte3_3028.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3074
        '
        Me.affichage_texte1_3074.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3074.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3074.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3074.Location = New System.Drawing.Point(10, 124)
        Me.affichage_texte1_3074.Name = "affichage_texte1_3074"
        Me.affichage_texte1_3074.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3074.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3074.TabIndex = 35
        Me.affichage_texte1_3074.Text = "3074 Glissement spécifique maxi"
        Me.affichage_texte1_3074.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_gs1
        '
        Me.aff1_gs1.AcceptsReturn = True
        Me.aff1_gs1.BackColor = System.Drawing.Color.White
        Me.aff1_gs1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_gs1.ForeColor = System.Drawing.Color.Black
        Me.aff1_gs1.Location = New System.Drawing.Point(300, 124)
        Me.aff1_gs1.MaxLength = 0
        Me.aff1_gs1.Name = "aff1_gs1"
        Me.aff1_gs1.ReadOnly = True
        Me.aff1_gs1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_gs1.Size = New System.Drawing.Size(100, 23)
        Me.aff1_gs1.TabIndex = 36
        Me.aff1_gs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff1_gs2
        '
        Me.aff1_gs2.AcceptsReturn = True
        Me.aff1_gs2.BackColor = System.Drawing.Color.White
        Me.aff1_gs2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_gs2.ForeColor = System.Drawing.Color.Black
        Me.aff1_gs2.Location = New System.Drawing.Point(450, 124)
        Me.aff1_gs2.MaxLength = 0
        Me.aff1_gs2.Name = "aff1_gs2"
        Me.aff1_gs2.ReadOnly = True
        Me.aff1_gs2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_gs2.Size = New System.Drawing.Size(100, 23)
        Me.aff1_gs2.TabIndex = 37
        Me.aff1_gs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3074
        '
        Me.affichage_texte3_3074.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3074.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3074.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3074.Location = New System.Drawing.Point(555, 124)
        Me.affichage_texte3_3074.Name = "affichage_texte3_3074"
        Me.affichage_texte3_3074.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3074.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3074.TabIndex = 38
        Me.affichage_texte3_3074.Text = "gs"
        Me.affichage_texte3_3074.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3055
        '
        Me.affichage_texte1_3055.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3055.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3055.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3055.Location = New System.Drawing.Point(10, 157)
        Me.affichage_texte1_3055.Name = "affichage_texte1_3055"
        Me.affichage_texte1_3055.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3055.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3055.TabIndex = 39
        Me.affichage_texte1_3055.Text = "3055 Interférence théorique engrènement"
        Me.affichage_texte1_3055.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_interference
        '
        Me.aff1_interference.AcceptsReturn = True
        Me.aff1_interference.BackColor = System.Drawing.Color.White
        Me.aff1_interference.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_interference.ForeColor = System.Drawing.Color.Black
        Me.aff1_interference.Location = New System.Drawing.Point(300, 157)
        Me.aff1_interference.MaxLength = 0
        Me.aff1_interference.Name = "aff1_interference"
        Me.aff1_interference.ReadOnly = True
        Me.aff1_interference.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_interference.Size = New System.Drawing.Size(100, 23)
        Me.aff1_interference.TabIndex = 40
        Me.aff1_interference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3056
        '
        Me.affichage_texte1_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3056.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3056.Location = New System.Drawing.Point(10, 190)
        Me.affichage_texte1_3056.Name = "affichage_texte1_3056"
        Me.affichage_texte1_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3056.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3056.TabIndex = 41
        Me.affichage_texte1_3056.Text = "3056 Rapport de conduite apparent"
        Me.affichage_texte1_3056.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_epsilonA
        '
        Me.aff1_epsilonA.AcceptsReturn = True
        Me.aff1_epsilonA.BackColor = System.Drawing.Color.White
        Me.aff1_epsilonA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_epsilonA.ForeColor = System.Drawing.Color.Black
        Me.aff1_epsilonA.Location = New System.Drawing.Point(300, 190)
        Me.aff1_epsilonA.MaxLength = 0
        Me.aff1_epsilonA.Name = "aff1_epsilonA"
        Me.aff1_epsilonA.ReadOnly = True
        Me.aff1_epsilonA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_epsilonA.Size = New System.Drawing.Size(100, 23)
        Me.aff1_epsilonA.TabIndex = 42
        Me.aff1_epsilonA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3056
        '
        Me.affichage_texte3_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3056.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3056.Location = New System.Drawing.Point(555, 190)
        Me.affichage_texte3_3056.Name = "affichage_texte3_3056"
        Me.affichage_texte3_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3056.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3056.TabIndex = 43
        Me.affichage_texte3_3056.Text = "-"
        Me.affichage_texte3_3056.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3060
        '
        Me.affichage_texte1_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3060.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3060.Location = New System.Drawing.Point(10, 223)
        Me.affichage_texte1_3060.Name = "affichage_texte1_3060"
        Me.affichage_texte1_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3060.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3060.TabIndex = 44
        Me.affichage_texte1_3060.Text = "3060 Rapport de conduite total"
        Me.affichage_texte1_3060.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_epsilonG
        '
        Me.aff1_epsilonG.AcceptsReturn = True
        Me.aff1_epsilonG.BackColor = System.Drawing.Color.White
        Me.aff1_epsilonG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_epsilonG.ForeColor = System.Drawing.Color.Black
        Me.aff1_epsilonG.Location = New System.Drawing.Point(300, 223)
        Me.aff1_epsilonG.MaxLength = 0
        Me.aff1_epsilonG.Name = "aff1_epsilonG"
        Me.aff1_epsilonG.ReadOnly = True
        Me.aff1_epsilonG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_epsilonG.Size = New System.Drawing.Size(100, 23)
        Me.aff1_epsilonG.TabIndex = 45
        Me.aff1_epsilonG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3060
        '
        Me.affichage_texte3_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3060.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3060.Location = New System.Drawing.Point(555, 223)
        Me.affichage_texte3_3060.Name = "affichage_texte3_3060"
        Me.affichage_texte3_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3060.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3060.TabIndex = 46
        Me.affichage_texte3_3060.Text = "-"
        Me.affichage_texte3_3060.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3052
        '
        Me.affichage_texte1_3052.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3052.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3052.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3052.Location = New System.Drawing.Point(10, 256)
        Me.affichage_texte1_3052.Name = "affichage_texte1_3052"
        Me.affichage_texte1_3052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3052.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte1_3052.TabIndex = 47
        Me.affichage_texte1_3052.Text = "3052 Entraxe"
        Me.affichage_texte1_3052.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff1_new_a1
        '
        Me.aff1_new_a1.AcceptsReturn = True
        Me.aff1_new_a1.BackColor = System.Drawing.Color.White
        Me.aff1_new_a1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff1_new_a1.ForeColor = System.Drawing.Color.Black
        Me.aff1_new_a1.Location = New System.Drawing.Point(300, 256)
        Me.aff1_new_a1.MaxLength = 0
        Me.aff1_new_a1.Name = "aff1_new_a1"
        Me.aff1_new_a1.ReadOnly = True
        Me.aff1_new_a1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff1_new_a1.Size = New System.Drawing.Size(100, 23)
        Me.aff1_new_a1.TabIndex = 48
        Me.aff1_new_a1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte3_3052
        '
        Me.affichage_texte3_3052.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3052.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3052.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_3052.Location = New System.Drawing.Point(555, 256)
        Me.affichage_texte3_3052.Name = "affichage_texte3_3052"
        Me.affichage_texte3_3052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3052.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte3_3052.TabIndex = 49
        Me.affichage_texte3_3052.Text = "mm"
        Me.affichage_texte3_3052.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte4_3056
        '
        Me.affichage_texte4_3056.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte4_3056.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte4_3056.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte4_3056.Location = New System.Drawing.Point(405, 190)
        Me.affichage_texte4_3056.Name = "affichage_texte4_3056"
        Me.affichage_texte4_3056.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte4_3056.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte4_3056.TabIndex = 50
        Me.affichage_texte4_3056.Text = "εα"
        Me.affichage_texte4_3056.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte4_3060
        '
        Me.affichage_texte4_3060.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte4_3060.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte4_3060.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte4_3060.Location = New System.Drawing.Point(405, 223)
        Me.affichage_texte4_3060.Name = "affichage_texte4_3060"
        Me.affichage_texte4_3060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte4_3060.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte4_3060.TabIndex = 51
        Me.affichage_texte4_3060.Text = "εγ"
        Me.affichage_texte4_3060.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.Location = New System.Drawing.Point(10, 560)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button11.Size = New System.Drawing.Size(120, 30)
        Me.Button11.TabIndex = 52
        Me.Button11.Text = "2040 Valider"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.Location = New System.Drawing.Point(510, 560)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(120, 30)
        Me.Button12.TabIndex = 53
        Me.Button12.Text = "2050 Fermer"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'frame_calculs_particuliers
        '
        Me.frame_calculs_particuliers.BackColor = System.Drawing.Color.Transparent
        Me.frame_calculs_particuliers.Controls.Add(Me.Frame21)
        Me.frame_calculs_particuliers.Controls.Add(Me.Frame22)
        Me.frame_calculs_particuliers.Controls.Add(Me.Frame23)
        Me.frame_calculs_particuliers.Controls.Add(Me.Button23)
        Me.frame_calculs_particuliers.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frame_calculs_particuliers.Location = New System.Drawing.Point(0, 0)
        Me.frame_calculs_particuliers.Name = "frame_calculs_particuliers"
        Me.frame_calculs_particuliers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_calculs_particuliers.Size = New System.Drawing.Size(640, 590)
        Me.frame_calculs_particuliers.TabIndex = 54
        Me.frame_calculs_particuliers.TabStop = False
        Me.frame_calculs_particuliers.Text = ""
        '
        'Frame21
        '
        Me.Frame21.BackColor = System.Drawing.Color.Transparent
        Me.Frame21.Controls.Add(Me.affichage_texte2_3118)
        Me.Frame21.Controls.Add(Me.aff2_d_pitch)
        Me.Frame21.Controls.Add(Me.affichage_texte2_3002)
        Me.Frame21.Controls.Add(Me.aff2_mn)
        Me.Frame21.Controls.Add(Me.Button21)
        Me.Frame21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame21.Location = New System.Drawing.Point(10, 10)
        Me.Frame21.Name = "Frame21"
        Me.Frame21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame21.Size = New System.Drawing.Size(620, 100)
        Me.Frame21.TabIndex = 55
        Me.Frame21.TabStop = False
        Me.Frame21.Text = "2390 Diametral pitch / module"
        '
        'affichage_texte2_3118
        '
        Me.affichage_texte2_3118.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3118.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3118.Location = New System.Drawing.Point(10, 25)
        Me.affichage_texte2_3118.Name = "affichage_texte2_3118"
        Me.affichage_texte2_3118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3118.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte2_3118.TabIndex = 56
        Me.affichage_texte2_3118.Text = "3118 Diametral pitch"
        Me.affichage_texte2_3118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff2_d_pitch
        '
        Me.aff2_d_pitch.AcceptsReturn = True
        Me.aff2_d_pitch.BackColor = System.Drawing.Color.White
        Me.aff2_d_pitch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_d_pitch.ForeColor = System.Drawing.Color.Blue
        Me.aff2_d_pitch.Location = New System.Drawing.Point(300, 25)
        Me.aff2_d_pitch.MaxLength = 0
        Me.aff2_d_pitch.Name = "aff2_d_pitch"
        Me.aff2_d_pitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_d_pitch.Size = New System.Drawing.Size(100, 23)
        Me.aff2_d_pitch.TabIndex = 57
        Me.aff2_d_pitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte2_3002
        '
        Me.affichage_texte2_3002.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3002.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3002.Location = New System.Drawing.Point(10, 58)
        Me.affichage_texte2_3002.Name = "affichage_texte2_3002"
        Me.affichage_texte2_3002.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3002.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte2_3002.TabIndex = 58
        Me.affichage_texte2_3002.Text = "3002 Module réel"
        Me.affichage_texte2_3002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff2_mn
        '
        Me.aff2_mn.AcceptsReturn = True
        Me.aff2_mn.BackColor = System.Drawing.Color.White
        Me.aff2_mn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_mn.ForeColor = System.Drawing.Color.Blue
        Me.aff2_mn.Location = New System.Drawing.Point(300, 58)
        Me.aff2_mn.MaxLength = 0
        Me.aff2_mn.Name = "aff2_mn"
        Me.aff2_mn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_mn.Size = New System.Drawing.Size(100, 23)
        Me.aff2_mn.TabIndex = 59
        Me.aff2_mn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button21.Location = New System.Drawing.Point(480, 40)
        Me.Button21.Name = "Button21"
        Me.Button21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button21.Size = New System.Drawing.Size(120, 30)
        Me.Button21.TabIndex = 60
        Me.Button21.Text = "2040 Valider"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Frame22
        '
        Me.Frame22.BackColor = System.Drawing.Color.Transparent
        Me.Frame22.Controls.Add(Me.affichage_texte2_1216)
        Me.Frame22.Controls.Add(Me.affichage_texte2_1221)
        Me.Frame22.Controls.Add(Me.Panel12)
        Me.Frame22.Controls.Add(Me.Panel22)
        Me.Frame22.Controls.Add(Me.affichage_texte2_3026)
        Me.Frame22.Controls.Add(Me.affichage_texte2_3030)
        Me.Frame22.Controls.Add(Me.affichage_texte2_3012)
        Me.Frame22.Controls.Add(Me.affichage_texte2_3010)
        Me.Frame22.Controls.Add(Me.affichage_texte4_3026)
        Me.Frame22.Controls.Add(Me.affichage_texte4_3030)
        Me.Frame22.Controls.Add(Me.affichage_texte4_3012)
        Me.Frame22.Controls.Add(Me.Button22)
        Me.Frame22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame22.Location = New System.Drawing.Point(10, 115)
        Me.Frame22.Name = "Frame22"
        Me.Frame22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame22.Size = New System.Drawing.Size(620, 170)
        Me.Frame22.TabIndex = 61
        Me.Frame22.TabStop = False
        Me.Frame22.Text = "2392 Déports d'après les diamètres de tete"
        '
        'affichage_texte2_1216
        '
        Me.affichage_texte2_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1216.Location = New System.Drawing.Point(300, 20)
        Me.affichage_texte2_1216.Name = "affichage_texte2_1216"
        Me.affichage_texte2_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1216.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte2_1216.TabIndex = 62
        Me.affichage_texte2_1216.Text = "1216 Pignon"
        Me.affichage_texte2_1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte2_1221
        '
        Me.affichage_texte2_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte2_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_1221.Location = New System.Drawing.Point(440, 20)
        Me.affichage_texte2_1221.Name = "affichage_texte2_1221"
        Me.affichage_texte2_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_1221.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte2_1221.TabIndex = 63
        Me.affichage_texte2_1221.Text = "1221 Roue"
        Me.affichage_texte2_1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.aff2_da1)
        Me.Panel12.Controls.Add(Me.aff2_ha1)
        Me.Panel12.Controls.Add(Me.aff2_x1)
        Me.Panel12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel12.Location = New System.Drawing.Point(300, 42)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel12.Size = New System.Drawing.Size(120, 90)
        Me.Panel12.TabIndex = 64
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.aff2_da2)
        Me.Panel22.Controls.Add(Me.aff2_ha2)
        Me.Panel22.Controls.Add(Me.aff2_x2)
        Me.Panel22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel22.Location = New System.Drawing.Point(440, 42)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel22.Size = New System.Drawing.Size(120, 90)
        Me.Panel22.TabIndex = 65
        '
        'aff2_da1
        '
        Me.aff2_da1.AcceptsReturn = True
        Me.aff2_da1.BackColor = System.Drawing.Color.White
        Me.aff2_da1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_da1.ForeColor = System.Drawing.Color.Blue
        Me.aff2_da1.Location = New System.Drawing.Point(10, 0)
        Me.aff2_da1.MaxLength = 0
        Me.aff2_da1.Name = "aff2_da1"
        Me.aff2_da1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_da1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_da1.TabIndex = 66
        Me.aff2_da1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_ha1
        '
        Me.aff2_ha1.BackColor = System.Drawing.Color.White
        Me.aff2_ha1.ForeColor = System.Drawing.Color.Blue
        Me.aff2_ha1.Location = New System.Drawing.Point(10, 30)
        Me.aff2_ha1.Name = "aff2_ha1"
        Me.aff2_ha1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_ha1.Size = New System.Drawing.Size(100, 25)
        Me.aff2_ha1.TabIndex = 67
        Me.aff2_ha1.Text = "1"
        '
        'aff2_x1
        '
        Me.aff2_x1.AcceptsReturn = True
        Me.aff2_x1.BackColor = System.Drawing.Color.White
        Me.aff2_x1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_x1.ForeColor = System.Drawing.Color.Black
        Me.aff2_x1.Location = New System.Drawing.Point(10, 62)
        Me.aff2_x1.MaxLength = 0
        Me.aff2_x1.Name = "aff2_x1"
        Me.aff2_x1.ReadOnly = True
        Me.aff2_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_x1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_x1.TabIndex = 68
        Me.aff2_x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_da2
        '
        Me.aff2_da2.AcceptsReturn = True
        Me.aff2_da2.BackColor = System.Drawing.Color.White
        Me.aff2_da2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_da2.ForeColor = System.Drawing.Color.Blue
        Me.aff2_da2.Location = New System.Drawing.Point(10, 0)
        Me.aff2_da2.MaxLength = 0
        Me.aff2_da2.Name = "aff2_da2"
        Me.aff2_da2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_da2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_da2.TabIndex = 69
        Me.aff2_da2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_ha2
        '
        Me.aff2_ha2.BackColor = System.Drawing.Color.White
        Me.aff2_ha2.ForeColor = System.Drawing.Color.Blue
        Me.aff2_ha2.Location = New System.Drawing.Point(10, 30)
        Me.aff2_ha2.Name = "aff2_ha2"
        Me.aff2_ha2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_ha2.Size = New System.Drawing.Size(100, 25)
        Me.aff2_ha2.TabIndex = 70
        Me.aff2_ha2.Text = "1"
        '
        'aff2_x2
        '
        Me.aff2_x2.AcceptsReturn = True
        Me.aff2_x2.BackColor = System.Drawing.Color.White
        Me.aff2_x2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_x2.ForeColor = System.Drawing.Color.Black
        Me.aff2_x2.Location = New System.Drawing.Point(10, 62)
        Me.aff2_x2.MaxLength = 0
        Me.aff2_x2.Name = "aff2_x2"
        Me.aff2_x2.ReadOnly = True
        Me.aff2_x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_x2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_x2.TabIndex = 71
        Me.aff2_x2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte2_3026
        '
        Me.affichage_texte2_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3026.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3026.Location = New System.Drawing.Point(10, 42)
        Me.affichage_texte2_3026.Name = "affichage_texte2_3026"
        Me.affichage_texte2_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3026.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte2_3026.TabIndex = 72
        Me.affichage_texte2_3026.Text = "3026 Diamètre de tete"
        Me.affichage_texte2_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3030
        '
        Me.affichage_texte2_3030.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3030.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3030.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3030.Location = New System.Drawing.Point(10, 72)
        Me.affichage_texte2_3030.Name = "affichage_texte2_3030"
        Me.affichage_texte2_3030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3030.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte2_3030.TabIndex = 73
        Me.affichage_texte2_3030.Text = "3030 Coefficient de saillie"
        Me.affichage_texte2_3030.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3012
        '
        Me.affichage_texte2_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3012.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3012.Location = New System.Drawing.Point(10, 104)
        Me.affichage_texte2_3012.Name = "affichage_texte2_3012"
        Me.affichage_texte2_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3012.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte2_3012.TabIndex = 74
        Me.affichage_texte2_3012.Text = "3012 Coefficient de déport"
        Me.affichage_texte2_3012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3010
        '
        Me.affichage_texte2_3010.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3010.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3010.Location = New System.Drawing.Point(10, 104)
        Me.affichage_texte2_3010.Name = "affichage_texte2_3010"
        Me.affichage_texte2_3010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3010.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte2_3010.TabIndex = 75
        Me.affichage_texte2_3010.Text = "3010 Angle d'hélice"
        Me.affichage_texte2_3010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte4_3026
        '
        Me.affichage_texte4_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte4_3026.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte4_3026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte4_3026.Location = New System.Drawing.Point(565, 42)
        Me.affichage_texte4_3026.Name = "affichage_texte4_3026"
        Me.affichage_texte4_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte4_3026.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte4_3026.TabIndex = 76
        Me.affichage_texte4_3026.Text = "mm"
        Me.affichage_texte4_3026.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte4_3030
        '
        Me.affichage_texte4_3030.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte4_3030.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte4_3030.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte4_3030.Location = New System.Drawing.Point(565, 72)
        Me.affichage_texte4_3030.Name = "affichage_texte4_3030"
        Me.affichage_texte4_3030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte4_3030.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte4_3030.TabIndex = 77
        Me.affichage_texte4_3030.Text = "ha*"
        Me.affichage_texte4_3030.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte4_3012
        '
        Me.affichage_texte4_3012.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte4_3012.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte4_3012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte4_3012.Location = New System.Drawing.Point(565, 104)
        Me.affichage_texte4_3012.Name = "affichage_texte4_3012"
        Me.affichage_texte4_3012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte4_3012.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte4_3012.TabIndex = 78
        Me.affichage_texte4_3012.Text = "x"
        Me.affichage_texte4_3012.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button22.Location = New System.Drawing.Point(480, 134)
        Me.Button22.Name = "Button22"
        Me.Button22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button22.Size = New System.Drawing.Size(120, 30)
        Me.Button22.TabIndex = 79
        Me.Button22.Text = "2040 Valider"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Frame23
        '
        Me.Frame23.BackColor = System.Drawing.Color.Transparent
        Me.Frame23.Controls.Add(Me.affichage_texte3_1216)
        Me.Frame23.Controls.Add(Me.affichage_texte3_1221)
        Me.Frame23.Controls.Add(Me.Panel11)
        Me.Frame23.Controls.Add(Me.Panel21)
        Me.Frame23.Controls.Add(Me.affichage_texte_3630)
        Me.Frame23.Controls.Add(Me.affichage_texte1_3630)
        Me.Frame23.Controls.Add(Me.affichage_texte_3635)
        Me.Frame23.Controls.Add(Me.affichage_texte1_3635)
        Me.Frame23.Controls.Add(Me.affichage_texte_3640)
        Me.Frame23.Controls.Add(Me.affichage_texte1_3640)
        Me.Frame23.Controls.Add(Me.affichage_texte_3645)
        Me.Frame23.Controls.Add(Me.affichage_texte1_3645)
        Me.Frame23.Controls.Add(Me.affichage_texte_3650)
        Me.Frame23.Controls.Add(Me.affichage_texte1_3650)
        Me.Frame23.Controls.Add(Me.affichage_texte_3655)
        Me.Frame23.Controls.Add(Me.affichage_texte1_3655)
        Me.Frame23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame23.Location = New System.Drawing.Point(10, 290)
        Me.Frame23.Name = "Frame23"
        Me.Frame23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame23.Size = New System.Drawing.Size(620, 250)
        Me.Frame23.TabIndex = 80
        Me.Frame23.TabStop = False
        Me.Frame23.Text = "3660 Denture ""pseudo-hélicoidale"" découpée avec machine à fil"
        '
        'affichage_texte3_1216
        '
        Me.affichage_texte3_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1216.Location = New System.Drawing.Point(300, 20)
        Me.affichage_texte3_1216.Name = "affichage_texte3_1216"
        Me.affichage_texte3_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1216.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte3_1216.TabIndex = 81
        Me.affichage_texte3_1216.Text = "1216 Pignon"
        Me.affichage_texte3_1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte3_1221
        '
        Me.affichage_texte3_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte3_1221.Location = New System.Drawing.Point(440, 20)
        Me.affichage_texte3_1221.Name = "affichage_texte3_1221"
        Me.affichage_texte3_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_1221.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte3_1221.TabIndex = 82
        Me.affichage_texte3_1221.Text = "1221 Roue"
        Me.affichage_texte3_1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.aff2_b_decoupe1)
        Me.Panel11.Controls.Add(Me.aff2_teta1)
        Me.Panel11.Controls.Add(Me.aff2_delta1_1)
        Me.Panel11.Controls.Add(Me.aff2_delta2_1)
        Me.Panel11.Controls.Add(Me.aff2_delta3_1)
        Me.Panel11.Controls.Add(Me.aff2_delta4_1)
        Me.Panel11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel11.Location = New System.Drawing.Point(300, 42)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel11.Size = New System.Drawing.Size(120, 200)
        Me.Panel11.TabIndex = 83
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.aff2_b_decoupe2)
        Me.Panel21.Controls.Add(Me.aff2_teta2)
        Me.Panel21.Controls.Add(Me.aff2_delta1_2)
        Me.Panel21.Controls.Add(Me.aff2_delta2_2)
        Me.Panel21.Controls.Add(Me.aff2_delta3_2)
        Me.Panel21.Controls.Add(Me.aff2_delta4_2)
        Me.Panel21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Panel21.Location = New System.Drawing.Point(440, 42)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel21.Size = New System.Drawing.Size(120, 200)
        Me.Panel21.TabIndex = 84
        '
        'affichage_texte_3630
        '
        Me.affichage_texte_3630.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3630.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3630.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3630.Location = New System.Drawing.Point(10, 42)
        Me.affichage_texte_3630.Name = "affichage_texte_3630"
        Me.affichage_texte_3630.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3630.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte_3630.TabIndex = 85
        Me.affichage_texte_3630.Text = "3630 Hauteur de découpe ( largeur b )"
        Me.affichage_texte_3630.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3630
        '
        Me.affichage_texte1_3630.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3630.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3630.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3630.Location = New System.Drawing.Point(565, 42)
        Me.affichage_texte1_3630.Name = "affichage_texte1_3630"
        Me.affichage_texte1_3630.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3630.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte1_3630.TabIndex = 86
        Me.affichage_texte1_3630.Text = "mm"
        Me.affichage_texte1_3630.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff2_b_decoupe1
        '
        Me.aff2_b_decoupe1.AcceptsReturn = True
        Me.aff2_b_decoupe1.BackColor = System.Drawing.Color.White
        Me.aff2_b_decoupe1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_b_decoupe1.ForeColor = System.Drawing.Color.Blue
        Me.aff2_b_decoupe1.Location = New System.Drawing.Point(10, 0)
        Me.aff2_b_decoupe1.MaxLength = 0
        Me.aff2_b_decoupe1.Name = "aff2_b_decoupe1"
        Me.aff2_b_decoupe1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_b_decoupe1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_b_decoupe1.TabIndex = 87
        Me.aff2_b_decoupe1.Text = "0"
        Me.aff2_b_decoupe1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_b_decoupe2
        '
        Me.aff2_b_decoupe2.AcceptsReturn = True
        Me.aff2_b_decoupe2.BackColor = System.Drawing.Color.White
        Me.aff2_b_decoupe2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_b_decoupe2.ForeColor = System.Drawing.Color.Blue
        Me.aff2_b_decoupe2.Location = New System.Drawing.Point(10, 0)
        Me.aff2_b_decoupe2.MaxLength = 0
        Me.aff2_b_decoupe2.Name = "aff2_b_decoupe2"
        Me.aff2_b_decoupe2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_b_decoupe2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_b_decoupe2.TabIndex = 88
        Me.aff2_b_decoupe2.Text = "0"
        Me.aff2_b_decoupe2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3635
        '
        Me.affichage_texte_3635.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3635.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3635.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3635.Location = New System.Drawing.Point(10, 75)
        Me.affichage_texte_3635.Name = "affichage_texte_3635"
        Me.affichage_texte_3635.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3635.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte_3635.TabIndex = 89
        Me.affichage_texte_3635.Text = "3635 Angle entre profils haut et bas"
        Me.affichage_texte_3635.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3635
        '
        Me.affichage_texte1_3635.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3635.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3635.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3635.Location = New System.Drawing.Point(565, 75)
        Me.affichage_texte1_3635.Name = "affichage_texte1_3635"
        Me.affichage_texte1_3635.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3635.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte1_3635.TabIndex = 90
        Me.affichage_texte1_3635.Text = "°"
        Me.affichage_texte1_3635.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff2_teta1
        '
        Me.aff2_teta1.AcceptsReturn = True
        Me.aff2_teta1.BackColor = System.Drawing.Color.White
        Me.aff2_teta1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_teta1.ForeColor = System.Drawing.Color.Black
        Me.aff2_teta1.Location = New System.Drawing.Point(10, 33)
        Me.aff2_teta1.MaxLength = 0
        Me.aff2_teta1.Name = "aff2_teta1"
        Me.aff2_teta1.ReadOnly = True
        Me.aff2_teta1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_teta1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_teta1.TabIndex = 91
        Me.aff2_teta1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_teta2
        '
        Me.aff2_teta2.AcceptsReturn = True
        Me.aff2_teta2.BackColor = System.Drawing.Color.White
        Me.aff2_teta2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_teta2.ForeColor = System.Drawing.Color.Black
        Me.aff2_teta2.Location = New System.Drawing.Point(10, 33)
        Me.aff2_teta2.MaxLength = 0
        Me.aff2_teta2.Name = "aff2_teta2"
        Me.aff2_teta2.ReadOnly = True
        Me.aff2_teta2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_teta2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_teta2.TabIndex = 92
        Me.aff2_teta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3640
        '
        Me.affichage_texte_3640.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3640.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3640.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3640.Location = New System.Drawing.Point(10, 108)
        Me.affichage_texte_3640.Name = "affichage_texte_3640"
        Me.affichage_texte_3640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3640.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte_3640.TabIndex = 93
        Me.affichage_texte_3640.Text = "3640 Défaut vers diamètre de tête"
        Me.affichage_texte_3640.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3640
        '
        Me.affichage_texte1_3640.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3640.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3640.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3640.Location = New System.Drawing.Point(565, 108)
        Me.affichage_texte1_3640.Name = "affichage_texte1_3640"
        Me.affichage_texte1_3640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3640.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte1_3640.TabIndex = 94
        Me.affichage_texte1_3640.Text = "mm"
        Me.affichage_texte1_3640.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff2_delta1_1
        '
        Me.aff2_delta1_1.AcceptsReturn = True
        Me.aff2_delta1_1.BackColor = System.Drawing.Color.White
        Me.aff2_delta1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta1_1.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta1_1.Location = New System.Drawing.Point(10, 66)
        Me.aff2_delta1_1.MaxLength = 0
        Me.aff2_delta1_1.Name = "aff2_delta1_1"
        Me.aff2_delta1_1.ReadOnly = True
        Me.aff2_delta1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta1_1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta1_1.TabIndex = 95
        Me.aff2_delta1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_delta1_2
        '
        Me.aff2_delta1_2.AcceptsReturn = True
        Me.aff2_delta1_2.BackColor = System.Drawing.Color.White
        Me.aff2_delta1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta1_2.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta1_2.Location = New System.Drawing.Point(10, 66)
        Me.aff2_delta1_2.MaxLength = 0
        Me.aff2_delta1_2.Name = "aff2_delta1_2"
        Me.aff2_delta1_2.ReadOnly = True
        Me.aff2_delta1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta1_2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta1_2.TabIndex = 96
        Me.aff2_delta1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3645
        '
        Me.affichage_texte_3645.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3645.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3645.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3645.Location = New System.Drawing.Point(10, 141)
        Me.affichage_texte_3645.Name = "affichage_texte_3645"
        Me.affichage_texte_3645.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3645.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte_3645.TabIndex = 97
        Me.affichage_texte_3645.Text = "3645 Défaut vers diamètre primitif"
        Me.affichage_texte_3645.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3645
        '
        Me.affichage_texte1_3645.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3645.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3645.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3645.Location = New System.Drawing.Point(565, 141)
        Me.affichage_texte1_3645.Name = "affichage_texte1_3645"
        Me.affichage_texte1_3645.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3645.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte1_3645.TabIndex = 98
        Me.affichage_texte1_3645.Text = "mm"
        Me.affichage_texte1_3645.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff2_delta2_1
        '
        Me.aff2_delta2_1.AcceptsReturn = True
        Me.aff2_delta2_1.BackColor = System.Drawing.Color.White
        Me.aff2_delta2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta2_1.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta2_1.Location = New System.Drawing.Point(10, 99)
        Me.aff2_delta2_1.MaxLength = 0
        Me.aff2_delta2_1.Name = "aff2_delta2_1"
        Me.aff2_delta2_1.ReadOnly = True
        Me.aff2_delta2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta2_1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta2_1.TabIndex = 99
        Me.aff2_delta2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_delta2_2
        '
        Me.aff2_delta2_2.AcceptsReturn = True
        Me.aff2_delta2_2.BackColor = System.Drawing.Color.White
        Me.aff2_delta2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta2_2.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta2_2.Location = New System.Drawing.Point(10, 99)
        Me.aff2_delta2_2.MaxLength = 0
        Me.aff2_delta2_2.Name = "aff2_delta2_2"
        Me.aff2_delta2_2.ReadOnly = True
        Me.aff2_delta2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta2_2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta2_2.TabIndex = 100
        Me.aff2_delta2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3650
        '
        Me.affichage_texte_3650.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3650.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3650.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3650.Location = New System.Drawing.Point(10, 174)
        Me.affichage_texte_3650.Name = "affichage_texte_3650"
        Me.affichage_texte_3650.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3650.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte_3650.TabIndex = 101
        Me.affichage_texte_3650.Text = "3650 Défaut vers diamètre de pied"
        Me.affichage_texte_3650.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3650
        '
        Me.affichage_texte1_3650.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3650.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3650.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3650.Location = New System.Drawing.Point(565, 174)
        Me.affichage_texte1_3650.Name = "affichage_texte1_3650"
        Me.affichage_texte1_3650.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3650.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte1_3650.TabIndex = 102
        Me.affichage_texte1_3650.Text = "mm"
        Me.affichage_texte1_3650.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff2_delta3_1
        '
        Me.aff2_delta3_1.AcceptsReturn = True
        Me.aff2_delta3_1.BackColor = System.Drawing.Color.White
        Me.aff2_delta3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta3_1.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta3_1.Location = New System.Drawing.Point(10, 132)
        Me.aff2_delta3_1.MaxLength = 0
        Me.aff2_delta3_1.Name = "aff2_delta3_1"
        Me.aff2_delta3_1.ReadOnly = True
        Me.aff2_delta3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta3_1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta3_1.TabIndex = 103
        Me.aff2_delta3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_delta3_2
        '
        Me.aff2_delta3_2.AcceptsReturn = True
        Me.aff2_delta3_2.BackColor = System.Drawing.Color.White
        Me.aff2_delta3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta3_2.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta3_2.Location = New System.Drawing.Point(10, 132)
        Me.aff2_delta3_2.MaxLength = 0
        Me.aff2_delta3_2.Name = "aff2_delta3_2"
        Me.aff2_delta3_2.ReadOnly = True
        Me.aff2_delta3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta3_2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta3_2.TabIndex = 104
        Me.aff2_delta3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3655
        '
        Me.affichage_texte_3655.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3655.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3655.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3655.Location = New System.Drawing.Point(10, 207)
        Me.affichage_texte_3655.Name = "affichage_texte_3655"
        Me.affichage_texte_3655.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3655.Size = New System.Drawing.Size(285, 20)
        Me.affichage_texte_3655.TabIndex = 105
        Me.affichage_texte_3655.Text = "3655 Creux sur diamètre de tête"
        Me.affichage_texte_3655.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3655
        '
        Me.affichage_texte1_3655.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3655.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3655.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3655.Location = New System.Drawing.Point(565, 207)
        Me.affichage_texte1_3655.Name = "affichage_texte1_3655"
        Me.affichage_texte1_3655.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3655.Size = New System.Drawing.Size(50, 20)
        Me.affichage_texte1_3655.TabIndex = 106
        Me.affichage_texte1_3655.Text = "mm"
        Me.affichage_texte1_3655.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff2_delta4_1
        '
        Me.aff2_delta4_1.AcceptsReturn = True
        Me.aff2_delta4_1.BackColor = System.Drawing.Color.White
        Me.aff2_delta4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta4_1.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta4_1.Location = New System.Drawing.Point(10, 165)
        Me.aff2_delta4_1.MaxLength = 0
        Me.aff2_delta4_1.Name = "aff2_delta4_1"
        Me.aff2_delta4_1.ReadOnly = True
        Me.aff2_delta4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta4_1.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta4_1.TabIndex = 107
        Me.aff2_delta4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff2_delta4_2
        '
        Me.aff2_delta4_2.AcceptsReturn = True
        Me.aff2_delta4_2.BackColor = System.Drawing.Color.White
        Me.aff2_delta4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff2_delta4_2.ForeColor = System.Drawing.Color.Black
        Me.aff2_delta4_2.Location = New System.Drawing.Point(10, 165)
        Me.aff2_delta4_2.MaxLength = 0
        Me.aff2_delta4_2.Name = "aff2_delta4_2"
        Me.aff2_delta4_2.ReadOnly = True
        Me.aff2_delta4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff2_delta4_2.Size = New System.Drawing.Size(100, 23)
        Me.aff2_delta4_2.TabIndex = 108
        Me.aff2_delta4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button23.Location = New System.Drawing.Point(510, 550)
        Me.Button23.Name = "Button23"
        Me.Button23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button23.Size = New System.Drawing.Size(120, 30)
        Me.Button23.TabIndex = 109
        Me.Button23.Text = "2050 Fermer"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'frame_conversion_unites
        '
        Me.frame_conversion_unites.BackColor = System.Drawing.Color.Transparent
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_45)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_12)
        Me.frame_conversion_unites.Controls.Add(Me.angle_dec)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_13)
        Me.frame_conversion_unites.Controls.Add(Me.angle_rad)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_17)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_46)
        Me.frame_conversion_unites.Controls.Add(Me.angle_deg)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_14)
        Me.frame_conversion_unites.Controls.Add(Me.angle_min)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_15)
        Me.frame_conversion_unites.Controls.Add(Me.angle_sec)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_16)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_18)
        Me.frame_conversion_unites.Controls.Add(Me.couple_Nmm)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_19)
        Me.frame_conversion_unites.Controls.Add(Me.couple_J)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_20)
        Me.frame_conversion_unites.Controls.Add(Me.couple_lbfpo)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_21)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_22)
        Me.frame_conversion_unites.Controls.Add(Me.modu)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_26)
        Me.frame_conversion_unites.Controls.Add(Me.d_pitch)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_27)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_28)
        Me.frame_conversion_unites.Controls.Add(Me.distance_mm)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_29)
        Me.frame_conversion_unites.Controls.Add(Me.distance_pou)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_30)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_31)
        Me.frame_conversion_unites.Controls.Add(Me.force_N)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_32)
        Me.frame_conversion_unites.Controls.Add(Me.force_lbf)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_33)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_34)
        Me.frame_conversion_unites.Controls.Add(Me.pression_mpa)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_35)
        Me.frame_conversion_unites.Controls.Add(Me.pression_bar)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_36)
        Me.frame_conversion_unites.Controls.Add(Me.pression_psi)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_37)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_38)
        Me.frame_conversion_unites.Controls.Add(Me.puissance_W)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_39)
        Me.frame_conversion_unites.Controls.Add(Me.puissance_hp)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_40)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_41)
        Me.frame_conversion_unites.Controls.Add(Me.temperature_cel)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_42)
        Me.frame_conversion_unites.Controls.Add(Me.temperature_far)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_43)
        Me.frame_conversion_unites.Controls.Add(Me.temperature_kel)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_44)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_49)
        Me.frame_conversion_unites.Controls.Add(Me.vitesse_rpm)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_47)
        Me.frame_conversion_unites.Controls.Add(Me.vitesse_rad_s)
        Me.frame_conversion_unites.Controls.Add(Me.affichage_texte_48)
        Me.frame_conversion_unites.Controls.Add(Me.Button31)
        Me.frame_conversion_unites.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frame_conversion_unites.Location = New System.Drawing.Point(0, 0)
        Me.frame_conversion_unites.Name = "frame_conversion_unites"
        Me.frame_conversion_unites.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_conversion_unites.Size = New System.Drawing.Size(680, 480)
        Me.frame_conversion_unites.TabIndex = 110
        Me.frame_conversion_unites.TabStop = False
        Me.frame_conversion_unites.Text = ""
        '
        'affichage_texte_45
        '
        Me.affichage_texte_45.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_45.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_45.Location = New System.Drawing.Point(10, 15)
        Me.affichage_texte_45.Name = "affichage_texte_45"
        Me.affichage_texte_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_45.Size = New System.Drawing.Size(660, 20)
        Me.affichage_texte_45.TabIndex = 111
        Me.affichage_texte_45.Text = "Saisir une valeur puis appuyer sur Entrée"
        Me.affichage_texte_45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_12
        '
        Me.affichage_texte_12.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_12.Location = New System.Drawing.Point(10, 45)
        Me.affichage_texte_12.Name = "affichage_texte_12"
        Me.affichage_texte_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_12.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_12.TabIndex = 112
        Me.affichage_texte_12.Text = "Angle"
        Me.affichage_texte_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'angle_dec
        '
        Me.angle_dec.AcceptsReturn = True
        Me.angle_dec.BackColor = System.Drawing.Color.White
        Me.angle_dec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angle_dec.ForeColor = System.Drawing.Color.Blue
        Me.angle_dec.Location = New System.Drawing.Point(190, 45)
        Me.angle_dec.MaxLength = 0
        Me.angle_dec.Name = "angle_dec"
        Me.angle_dec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angle_dec.Size = New System.Drawing.Size(90, 23)
        Me.angle_dec.TabIndex = 113
        Me.angle_dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_13
        '
        Me.affichage_texte_13.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_13.Location = New System.Drawing.Point(283, 45)
        Me.affichage_texte_13.Name = "affichage_texte_13"
        Me.affichage_texte_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_13.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_13.TabIndex = 114
        Me.affichage_texte_13.Text = "° déc."
        Me.affichage_texte_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'angle_rad
        '
        Me.angle_rad.AcceptsReturn = True
        Me.angle_rad.BackColor = System.Drawing.Color.White
        Me.angle_rad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angle_rad.ForeColor = System.Drawing.Color.Blue
        Me.angle_rad.Location = New System.Drawing.Point(345, 45)
        Me.angle_rad.MaxLength = 0
        Me.angle_rad.Name = "angle_rad"
        Me.angle_rad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angle_rad.Size = New System.Drawing.Size(90, 23)
        Me.angle_rad.TabIndex = 115
        Me.angle_rad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_17
        '
        Me.affichage_texte_17.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_17.Location = New System.Drawing.Point(438, 45)
        Me.affichage_texte_17.Name = "affichage_texte_17"
        Me.affichage_texte_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_17.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_17.TabIndex = 116
        Me.affichage_texte_17.Text = "rad"
        Me.affichage_texte_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_46
        '
        Me.affichage_texte_46.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_46.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_46.Location = New System.Drawing.Point(10, 75)
        Me.affichage_texte_46.Name = "affichage_texte_46"
        Me.affichage_texte_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_46.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_46.TabIndex = 117
        Me.affichage_texte_46.Text = "°  '  ''"
        Me.affichage_texte_46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'angle_deg
        '
        Me.angle_deg.AcceptsReturn = True
        Me.angle_deg.BackColor = System.Drawing.Color.White
        Me.angle_deg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angle_deg.ForeColor = System.Drawing.Color.Blue
        Me.angle_deg.Location = New System.Drawing.Point(190, 75)
        Me.angle_deg.MaxLength = 0
        Me.angle_deg.Name = "angle_deg"
        Me.angle_deg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angle_deg.Size = New System.Drawing.Size(90, 23)
        Me.angle_deg.TabIndex = 118
        Me.angle_deg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_14
        '
        Me.affichage_texte_14.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_14.Location = New System.Drawing.Point(283, 75)
        Me.affichage_texte_14.Name = "affichage_texte_14"
        Me.affichage_texte_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_14.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_14.TabIndex = 119
        Me.affichage_texte_14.Text = "°"
        Me.affichage_texte_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'angle_min
        '
        Me.angle_min.AcceptsReturn = True
        Me.angle_min.BackColor = System.Drawing.Color.White
        Me.angle_min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angle_min.ForeColor = System.Drawing.Color.Blue
        Me.angle_min.Location = New System.Drawing.Point(345, 75)
        Me.angle_min.MaxLength = 0
        Me.angle_min.Name = "angle_min"
        Me.angle_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angle_min.Size = New System.Drawing.Size(90, 23)
        Me.angle_min.TabIndex = 120
        Me.angle_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_15
        '
        Me.affichage_texte_15.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_15.Location = New System.Drawing.Point(438, 75)
        Me.affichage_texte_15.Name = "affichage_texte_15"
        Me.affichage_texte_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_15.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_15.TabIndex = 121
        Me.affichage_texte_15.Text = "'"
        Me.affichage_texte_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'angle_sec
        '
        Me.angle_sec.AcceptsReturn = True
        Me.angle_sec.BackColor = System.Drawing.Color.White
        Me.angle_sec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.angle_sec.ForeColor = System.Drawing.Color.Blue
        Me.angle_sec.Location = New System.Drawing.Point(500, 75)
        Me.angle_sec.MaxLength = 0
        Me.angle_sec.Name = "angle_sec"
        Me.angle_sec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.angle_sec.Size = New System.Drawing.Size(90, 23)
        Me.angle_sec.TabIndex = 122
        Me.angle_sec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_16
        '
        Me.affichage_texte_16.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_16.Location = New System.Drawing.Point(593, 75)
        Me.affichage_texte_16.Name = "affichage_texte_16"
        Me.affichage_texte_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_16.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_16.TabIndex = 123
        Me.affichage_texte_16.Text = "''"
        Me.affichage_texte_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_18
        '
        Me.affichage_texte_18.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_18.Location = New System.Drawing.Point(10, 110)
        Me.affichage_texte_18.Name = "affichage_texte_18"
        Me.affichage_texte_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_18.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_18.TabIndex = 124
        Me.affichage_texte_18.Text = "Couple"
        Me.affichage_texte_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'couple_Nmm
        '
        Me.couple_Nmm.AcceptsReturn = True
        Me.couple_Nmm.BackColor = System.Drawing.Color.White
        Me.couple_Nmm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.couple_Nmm.ForeColor = System.Drawing.Color.Blue
        Me.couple_Nmm.Location = New System.Drawing.Point(190, 110)
        Me.couple_Nmm.MaxLength = 0
        Me.couple_Nmm.Name = "couple_Nmm"
        Me.couple_Nmm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.couple_Nmm.Size = New System.Drawing.Size(90, 23)
        Me.couple_Nmm.TabIndex = 125
        Me.couple_Nmm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_19
        '
        Me.affichage_texte_19.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_19.Location = New System.Drawing.Point(283, 110)
        Me.affichage_texte_19.Name = "affichage_texte_19"
        Me.affichage_texte_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_19.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_19.TabIndex = 126
        Me.affichage_texte_19.Text = "N.mm"
        Me.affichage_texte_19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'couple_J
        '
        Me.couple_J.AcceptsReturn = True
        Me.couple_J.BackColor = System.Drawing.Color.White
        Me.couple_J.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.couple_J.ForeColor = System.Drawing.Color.Blue
        Me.couple_J.Location = New System.Drawing.Point(345, 110)
        Me.couple_J.MaxLength = 0
        Me.couple_J.Name = "couple_J"
        Me.couple_J.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.couple_J.Size = New System.Drawing.Size(90, 23)
        Me.couple_J.TabIndex = 127
        Me.couple_J.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_20
        '
        Me.affichage_texte_20.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_20.Location = New System.Drawing.Point(438, 110)
        Me.affichage_texte_20.Name = "affichage_texte_20"
        Me.affichage_texte_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_20.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_20.TabIndex = 128
        Me.affichage_texte_20.Text = "N.m"
        Me.affichage_texte_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'couple_lbfpo
        '
        Me.couple_lbfpo.AcceptsReturn = True
        Me.couple_lbfpo.BackColor = System.Drawing.Color.White
        Me.couple_lbfpo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.couple_lbfpo.ForeColor = System.Drawing.Color.Blue
        Me.couple_lbfpo.Location = New System.Drawing.Point(500, 110)
        Me.couple_lbfpo.MaxLength = 0
        Me.couple_lbfpo.Name = "couple_lbfpo"
        Me.couple_lbfpo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.couple_lbfpo.Size = New System.Drawing.Size(90, 23)
        Me.couple_lbfpo.TabIndex = 129
        Me.couple_lbfpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_21
        '
        Me.affichage_texte_21.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_21.Location = New System.Drawing.Point(593, 110)
        Me.affichage_texte_21.Name = "affichage_texte_21"
        Me.affichage_texte_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_21.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_21.TabIndex = 130
        Me.affichage_texte_21.Text = "lbf.in"
        Me.affichage_texte_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_22
        '
        Me.affichage_texte_22.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_22.Location = New System.Drawing.Point(10, 145)
        Me.affichage_texte_22.Name = "affichage_texte_22"
        Me.affichage_texte_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_22.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_22.TabIndex = 131
        Me.affichage_texte_22.Text = "Module / Diametral pitch"
        Me.affichage_texte_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'modu
        '
        Me.modu.AcceptsReturn = True
        Me.modu.BackColor = System.Drawing.Color.White
        Me.modu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modu.ForeColor = System.Drawing.Color.Blue
        Me.modu.Location = New System.Drawing.Point(190, 145)
        Me.modu.MaxLength = 0
        Me.modu.Name = "modu"
        Me.modu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modu.Size = New System.Drawing.Size(90, 23)
        Me.modu.TabIndex = 132
        Me.modu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_26
        '
        Me.affichage_texte_26.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_26.Location = New System.Drawing.Point(283, 145)
        Me.affichage_texte_26.Name = "affichage_texte_26"
        Me.affichage_texte_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_26.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_26.TabIndex = 133
        Me.affichage_texte_26.Text = "mm"
        Me.affichage_texte_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'd_pitch
        '
        Me.d_pitch.AcceptsReturn = True
        Me.d_pitch.BackColor = System.Drawing.Color.White
        Me.d_pitch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.d_pitch.ForeColor = System.Drawing.Color.Blue
        Me.d_pitch.Location = New System.Drawing.Point(345, 145)
        Me.d_pitch.MaxLength = 0
        Me.d_pitch.Name = "d_pitch"
        Me.d_pitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.d_pitch.Size = New System.Drawing.Size(90, 23)
        Me.d_pitch.TabIndex = 134
        Me.d_pitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_27
        '
        Me.affichage_texte_27.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_27.Location = New System.Drawing.Point(438, 145)
        Me.affichage_texte_27.Name = "affichage_texte_27"
        Me.affichage_texte_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_27.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_27.TabIndex = 135
        Me.affichage_texte_27.Text = "1/in"
        Me.affichage_texte_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_28
        '
        Me.affichage_texte_28.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_28.Location = New System.Drawing.Point(10, 180)
        Me.affichage_texte_28.Name = "affichage_texte_28"
        Me.affichage_texte_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_28.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_28.TabIndex = 136
        Me.affichage_texte_28.Text = "Distance"
        Me.affichage_texte_28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'distance_mm
        '
        Me.distance_mm.AcceptsReturn = True
        Me.distance_mm.BackColor = System.Drawing.Color.White
        Me.distance_mm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.distance_mm.ForeColor = System.Drawing.Color.Blue
        Me.distance_mm.Location = New System.Drawing.Point(190, 180)
        Me.distance_mm.MaxLength = 0
        Me.distance_mm.Name = "distance_mm"
        Me.distance_mm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.distance_mm.Size = New System.Drawing.Size(90, 23)
        Me.distance_mm.TabIndex = 137
        Me.distance_mm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_29
        '
        Me.affichage_texte_29.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_29.Location = New System.Drawing.Point(283, 180)
        Me.affichage_texte_29.Name = "affichage_texte_29"
        Me.affichage_texte_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_29.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_29.TabIndex = 138
        Me.affichage_texte_29.Text = "mm"
        Me.affichage_texte_29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'distance_pou
        '
        Me.distance_pou.AcceptsReturn = True
        Me.distance_pou.BackColor = System.Drawing.Color.White
        Me.distance_pou.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.distance_pou.ForeColor = System.Drawing.Color.Blue
        Me.distance_pou.Location = New System.Drawing.Point(345, 180)
        Me.distance_pou.MaxLength = 0
        Me.distance_pou.Name = "distance_pou"
        Me.distance_pou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.distance_pou.Size = New System.Drawing.Size(90, 23)
        Me.distance_pou.TabIndex = 139
        Me.distance_pou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_30
        '
        Me.affichage_texte_30.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_30.Location = New System.Drawing.Point(438, 180)
        Me.affichage_texte_30.Name = "affichage_texte_30"
        Me.affichage_texte_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_30.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_30.TabIndex = 140
        Me.affichage_texte_30.Text = "in"
        Me.affichage_texte_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_31
        '
        Me.affichage_texte_31.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_31.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_31.Location = New System.Drawing.Point(10, 215)
        Me.affichage_texte_31.Name = "affichage_texte_31"
        Me.affichage_texte_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_31.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_31.TabIndex = 141
        Me.affichage_texte_31.Text = "Force"
        Me.affichage_texte_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'force_N
        '
        Me.force_N.AcceptsReturn = True
        Me.force_N.BackColor = System.Drawing.Color.White
        Me.force_N.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.force_N.ForeColor = System.Drawing.Color.Blue
        Me.force_N.Location = New System.Drawing.Point(190, 215)
        Me.force_N.MaxLength = 0
        Me.force_N.Name = "force_N"
        Me.force_N.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.force_N.Size = New System.Drawing.Size(90, 23)
        Me.force_N.TabIndex = 142
        Me.force_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_32
        '
        Me.affichage_texte_32.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_32.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_32.Location = New System.Drawing.Point(283, 215)
        Me.affichage_texte_32.Name = "affichage_texte_32"
        Me.affichage_texte_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_32.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_32.TabIndex = 143
        Me.affichage_texte_32.Text = "N"
        Me.affichage_texte_32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'force_lbf
        '
        Me.force_lbf.AcceptsReturn = True
        Me.force_lbf.BackColor = System.Drawing.Color.White
        Me.force_lbf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.force_lbf.ForeColor = System.Drawing.Color.Blue
        Me.force_lbf.Location = New System.Drawing.Point(345, 215)
        Me.force_lbf.MaxLength = 0
        Me.force_lbf.Name = "force_lbf"
        Me.force_lbf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.force_lbf.Size = New System.Drawing.Size(90, 23)
        Me.force_lbf.TabIndex = 144
        Me.force_lbf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_33
        '
        Me.affichage_texte_33.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_33.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_33.Location = New System.Drawing.Point(438, 215)
        Me.affichage_texte_33.Name = "affichage_texte_33"
        Me.affichage_texte_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_33.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_33.TabIndex = 145
        Me.affichage_texte_33.Text = "lbf"
        Me.affichage_texte_33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_34
        '
        Me.affichage_texte_34.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_34.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_34.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte_34.Name = "affichage_texte_34"
        Me.affichage_texte_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_34.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_34.TabIndex = 146
        Me.affichage_texte_34.Text = "Pression"
        Me.affichage_texte_34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pression_mpa
        '
        Me.pression_mpa.AcceptsReturn = True
        Me.pression_mpa.BackColor = System.Drawing.Color.White
        Me.pression_mpa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pression_mpa.ForeColor = System.Drawing.Color.Blue
        Me.pression_mpa.Location = New System.Drawing.Point(190, 250)
        Me.pression_mpa.MaxLength = 0
        Me.pression_mpa.Name = "pression_mpa"
        Me.pression_mpa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pression_mpa.Size = New System.Drawing.Size(90, 23)
        Me.pression_mpa.TabIndex = 147
        Me.pression_mpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_35
        '
        Me.affichage_texte_35.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_35.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_35.Location = New System.Drawing.Point(283, 250)
        Me.affichage_texte_35.Name = "affichage_texte_35"
        Me.affichage_texte_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_35.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_35.TabIndex = 148
        Me.affichage_texte_35.Text = "MPa"
        Me.affichage_texte_35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pression_bar
        '
        Me.pression_bar.AcceptsReturn = True
        Me.pression_bar.BackColor = System.Drawing.Color.White
        Me.pression_bar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pression_bar.ForeColor = System.Drawing.Color.Blue
        Me.pression_bar.Location = New System.Drawing.Point(345, 250)
        Me.pression_bar.MaxLength = 0
        Me.pression_bar.Name = "pression_bar"
        Me.pression_bar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pression_bar.Size = New System.Drawing.Size(90, 23)
        Me.pression_bar.TabIndex = 149
        Me.pression_bar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_36
        '
        Me.affichage_texte_36.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_36.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_36.Location = New System.Drawing.Point(438, 250)
        Me.affichage_texte_36.Name = "affichage_texte_36"
        Me.affichage_texte_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_36.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_36.TabIndex = 150
        Me.affichage_texte_36.Text = "bar"
        Me.affichage_texte_36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pression_psi
        '
        Me.pression_psi.AcceptsReturn = True
        Me.pression_psi.BackColor = System.Drawing.Color.White
        Me.pression_psi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pression_psi.ForeColor = System.Drawing.Color.Blue
        Me.pression_psi.Location = New System.Drawing.Point(500, 250)
        Me.pression_psi.MaxLength = 0
        Me.pression_psi.Name = "pression_psi"
        Me.pression_psi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pression_psi.Size = New System.Drawing.Size(90, 23)
        Me.pression_psi.TabIndex = 151
        Me.pression_psi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_37
        '
        Me.affichage_texte_37.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_37.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_37.Location = New System.Drawing.Point(593, 250)
        Me.affichage_texte_37.Name = "affichage_texte_37"
        Me.affichage_texte_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_37.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_37.TabIndex = 152
        Me.affichage_texte_37.Text = "psi"
        Me.affichage_texte_37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_38
        '
        Me.affichage_texte_38.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_38.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_38.Location = New System.Drawing.Point(10, 285)
        Me.affichage_texte_38.Name = "affichage_texte_38"
        Me.affichage_texte_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_38.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_38.TabIndex = 153
        Me.affichage_texte_38.Text = "Puissance"
        Me.affichage_texte_38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'puissance_W
        '
        Me.puissance_W.AcceptsReturn = True
        Me.puissance_W.BackColor = System.Drawing.Color.White
        Me.puissance_W.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.puissance_W.ForeColor = System.Drawing.Color.Blue
        Me.puissance_W.Location = New System.Drawing.Point(190, 285)
        Me.puissance_W.MaxLength = 0
        Me.puissance_W.Name = "puissance_W"
        Me.puissance_W.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.puissance_W.Size = New System.Drawing.Size(90, 23)
        Me.puissance_W.TabIndex = 154
        Me.puissance_W.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_39
        '
        Me.affichage_texte_39.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_39.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_39.Location = New System.Drawing.Point(283, 285)
        Me.affichage_texte_39.Name = "affichage_texte_39"
        Me.affichage_texte_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_39.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_39.TabIndex = 155
        Me.affichage_texte_39.Text = "W"
        Me.affichage_texte_39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'puissance_hp
        '
        Me.puissance_hp.AcceptsReturn = True
        Me.puissance_hp.BackColor = System.Drawing.Color.White
        Me.puissance_hp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.puissance_hp.ForeColor = System.Drawing.Color.Blue
        Me.puissance_hp.Location = New System.Drawing.Point(345, 285)
        Me.puissance_hp.MaxLength = 0
        Me.puissance_hp.Name = "puissance_hp"
        Me.puissance_hp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.puissance_hp.Size = New System.Drawing.Size(90, 23)
        Me.puissance_hp.TabIndex = 156
        Me.puissance_hp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_40
        '
        Me.affichage_texte_40.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_40.Location = New System.Drawing.Point(438, 285)
        Me.affichage_texte_40.Name = "affichage_texte_40"
        Me.affichage_texte_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_40.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_40.TabIndex = 157
        Me.affichage_texte_40.Text = "hp"
        Me.affichage_texte_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_41
        '
        Me.affichage_texte_41.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_41.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_41.Location = New System.Drawing.Point(10, 320)
        Me.affichage_texte_41.Name = "affichage_texte_41"
        Me.affichage_texte_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_41.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_41.TabIndex = 158
        Me.affichage_texte_41.Text = "Température"
        Me.affichage_texte_41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'temperature_cel
        '
        Me.temperature_cel.AcceptsReturn = True
        Me.temperature_cel.BackColor = System.Drawing.Color.White
        Me.temperature_cel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.temperature_cel.ForeColor = System.Drawing.Color.Blue
        Me.temperature_cel.Location = New System.Drawing.Point(190, 320)
        Me.temperature_cel.MaxLength = 0
        Me.temperature_cel.Name = "temperature_cel"
        Me.temperature_cel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temperature_cel.Size = New System.Drawing.Size(90, 23)
        Me.temperature_cel.TabIndex = 159
        Me.temperature_cel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_42
        '
        Me.affichage_texte_42.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_42.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_42.Location = New System.Drawing.Point(283, 320)
        Me.affichage_texte_42.Name = "affichage_texte_42"
        Me.affichage_texte_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_42.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_42.TabIndex = 160
        Me.affichage_texte_42.Text = "°C"
        Me.affichage_texte_42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'temperature_far
        '
        Me.temperature_far.AcceptsReturn = True
        Me.temperature_far.BackColor = System.Drawing.Color.White
        Me.temperature_far.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.temperature_far.ForeColor = System.Drawing.Color.Blue
        Me.temperature_far.Location = New System.Drawing.Point(345, 320)
        Me.temperature_far.MaxLength = 0
        Me.temperature_far.Name = "temperature_far"
        Me.temperature_far.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temperature_far.Size = New System.Drawing.Size(90, 23)
        Me.temperature_far.TabIndex = 161
        Me.temperature_far.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_43
        '
        Me.affichage_texte_43.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_43.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_43.Location = New System.Drawing.Point(438, 320)
        Me.affichage_texte_43.Name = "affichage_texte_43"
        Me.affichage_texte_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_43.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_43.TabIndex = 162
        Me.affichage_texte_43.Text = "°F"
        Me.affichage_texte_43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'temperature_kel
        '
        Me.temperature_kel.AcceptsReturn = True
        Me.temperature_kel.BackColor = System.Drawing.Color.White
        Me.temperature_kel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.temperature_kel.ForeColor = System.Drawing.Color.Blue
        Me.temperature_kel.Location = New System.Drawing.Point(500, 320)
        Me.temperature_kel.MaxLength = 0
        Me.temperature_kel.Name = "temperature_kel"
        Me.temperature_kel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.temperature_kel.Size = New System.Drawing.Size(90, 23)
        Me.temperature_kel.TabIndex = 163
        Me.temperature_kel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_44
        '
        Me.affichage_texte_44.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_44.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_44.Location = New System.Drawing.Point(593, 320)
        Me.affichage_texte_44.Name = "affichage_texte_44"
        Me.affichage_texte_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_44.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_44.TabIndex = 164
        Me.affichage_texte_44.Text = "K"
        Me.affichage_texte_44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_49
        '
        Me.affichage_texte_49.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_49.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_49.Location = New System.Drawing.Point(10, 355)
        Me.affichage_texte_49.Name = "affichage_texte_49"
        Me.affichage_texte_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_49.Size = New System.Drawing.Size(175, 20)
        Me.affichage_texte_49.TabIndex = 165
        Me.affichage_texte_49.Text = "Vitesse de rotation"
        Me.affichage_texte_49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'vitesse_rpm
        '
        Me.vitesse_rpm.AcceptsReturn = True
        Me.vitesse_rpm.BackColor = System.Drawing.Color.White
        Me.vitesse_rpm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vitesse_rpm.ForeColor = System.Drawing.Color.Blue
        Me.vitesse_rpm.Location = New System.Drawing.Point(190, 355)
        Me.vitesse_rpm.MaxLength = 0
        Me.vitesse_rpm.Name = "vitesse_rpm"
        Me.vitesse_rpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vitesse_rpm.Size = New System.Drawing.Size(90, 23)
        Me.vitesse_rpm.TabIndex = 166
        Me.vitesse_rpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_47
        '
        Me.affichage_texte_47.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_47.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_47.Location = New System.Drawing.Point(283, 355)
        Me.affichage_texte_47.Name = "affichage_texte_47"
        Me.affichage_texte_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_47.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_47.TabIndex = 167
        Me.affichage_texte_47.Text = "tr/min"
        Me.affichage_texte_47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'vitesse_rad_s
        '
        Me.vitesse_rad_s.AcceptsReturn = True
        Me.vitesse_rad_s.BackColor = System.Drawing.Color.White
        Me.vitesse_rad_s.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vitesse_rad_s.ForeColor = System.Drawing.Color.Blue
        Me.vitesse_rad_s.Location = New System.Drawing.Point(345, 355)
        Me.vitesse_rad_s.MaxLength = 0
        Me.vitesse_rad_s.Name = "vitesse_rad_s"
        Me.vitesse_rad_s.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vitesse_rad_s.Size = New System.Drawing.Size(90, 23)
        Me.vitesse_rad_s.TabIndex = 168
        Me.vitesse_rad_s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_48
        '
        Me.affichage_texte_48.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_48.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_48.Location = New System.Drawing.Point(438, 355)
        Me.affichage_texte_48.Name = "affichage_texte_48"
        Me.affichage_texte_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_48.Size = New System.Drawing.Size(58, 20)
        Me.affichage_texte_48.TabIndex = 169
        Me.affichage_texte_48.Text = "rad/s"
        Me.affichage_texte_48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.SystemColors.Control
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button31.Location = New System.Drawing.Point(550, 400)
        Me.Button31.Name = "Button31"
        Me.Button31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button31.Size = New System.Drawing.Size(120, 30)
        Me.Button31.TabIndex = 170
        Me.Button31.Text = "2050 Fermer"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'frame_calculs_temperature_flancs
        '
        Me.frame_calculs_temperature_flancs.BackColor = System.Drawing.Color.Transparent
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.GroupBox71)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3891)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_teta_0)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3891)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3126)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_phi_dyn)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3892)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_Ag)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3892)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.Button1)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3896)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_kteta_FuB)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3896)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.Button2)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3897)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_kteta_Fla)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3897)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.Button3)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3898)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_RlambdaG)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3898)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.Button4)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3899)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_ED)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3899)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_1216)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_1221)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3880)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_teta_FuB1)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_teta_FuB2)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte_3890)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_teta_Fla1)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.aff_VDI_teta_Fla2)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3880)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.affichage_texte1_3890)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.Label1)
        Me.frame_calculs_temperature_flancs.Controls.Add(Me.Button42)
        Me.frame_calculs_temperature_flancs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.frame_calculs_temperature_flancs.Location = New System.Drawing.Point(0, 0)
        Me.frame_calculs_temperature_flancs.Name = "frame_calculs_temperature_flancs"
        Me.frame_calculs_temperature_flancs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frame_calculs_temperature_flancs.Size = New System.Drawing.Size(640, 620)
        Me.frame_calculs_temperature_flancs.TabIndex = 171
        Me.frame_calculs_temperature_flancs.TabStop = False
        Me.frame_calculs_temperature_flancs.Text = ""
        '
        'GroupBox71
        '
        Me.GroupBox71.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3425)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_P)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3425)
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3415)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_Ft)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3415)
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3882)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_vt)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3882)
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3893)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_w1)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3893)
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3883)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_w2)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3883)
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3048)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_b)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3048)
        Me.GroupBox71.Controls.Add(Me.affichage_texte_3895)
        Me.GroupBox71.Controls.Add(Me.aff_VDI_Hv)
        Me.GroupBox71.Controls.Add(Me.affichage_texte1_3895)
        Me.GroupBox71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox71.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox71.Size = New System.Drawing.Size(620, 255)
        Me.GroupBox71.TabIndex = 172
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "3850 Caractéristiques globales"
        '
        'affichage_texte_3425
        '
        Me.affichage_texte_3425.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3425.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3425.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3425.Location = New System.Drawing.Point(10, 22)
        Me.affichage_texte_3425.Name = "affichage_texte_3425"
        Me.affichage_texte_3425.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3425.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3425.TabIndex = 173
        Me.affichage_texte_3425.Text = "3425 Puissance transmise"
        Me.affichage_texte_3425.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_P
        '
        Me.aff_VDI_P.AcceptsReturn = True
        Me.aff_VDI_P.BackColor = System.Drawing.Color.White
        Me.aff_VDI_P.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_P.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_P.Location = New System.Drawing.Point(400, 22)
        Me.aff_VDI_P.MaxLength = 0
        Me.aff_VDI_P.Name = "aff_VDI_P"
        Me.aff_VDI_P.ReadOnly = True
        Me.aff_VDI_P.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_P.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_P.TabIndex = 174
        Me.aff_VDI_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3425
        '
        Me.affichage_texte1_3425.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3425.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3425.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3425.Location = New System.Drawing.Point(505, 22)
        Me.affichage_texte1_3425.Name = "affichage_texte1_3425"
        Me.affichage_texte1_3425.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3425.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3425.TabIndex = 175
        Me.affichage_texte1_3425.Text = "W"
        Me.affichage_texte1_3425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3415
        '
        Me.affichage_texte_3415.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3415.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3415.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3415.Location = New System.Drawing.Point(10, 54)
        Me.affichage_texte_3415.Name = "affichage_texte_3415"
        Me.affichage_texte_3415.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3415.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3415.TabIndex = 176
        Me.affichage_texte_3415.Text = "3415 Force tangentielle au primitif"
        Me.affichage_texte_3415.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_Ft
        '
        Me.aff_VDI_Ft.AcceptsReturn = True
        Me.aff_VDI_Ft.BackColor = System.Drawing.Color.White
        Me.aff_VDI_Ft.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_Ft.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_Ft.Location = New System.Drawing.Point(400, 54)
        Me.aff_VDI_Ft.MaxLength = 0
        Me.aff_VDI_Ft.Name = "aff_VDI_Ft"
        Me.aff_VDI_Ft.ReadOnly = True
        Me.aff_VDI_Ft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_Ft.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_Ft.TabIndex = 177
        Me.aff_VDI_Ft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3415
        '
        Me.affichage_texte1_3415.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3415.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3415.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3415.Location = New System.Drawing.Point(505, 54)
        Me.affichage_texte1_3415.Name = "affichage_texte1_3415"
        Me.affichage_texte1_3415.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3415.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3415.TabIndex = 178
        Me.affichage_texte1_3415.Text = "N"
        Me.affichage_texte1_3415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3882
        '
        Me.affichage_texte_3882.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3882.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3882.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3882.Location = New System.Drawing.Point(10, 86)
        Me.affichage_texte_3882.Name = "affichage_texte_3882"
        Me.affichage_texte_3882.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3882.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3882.TabIndex = 179
        Me.affichage_texte_3882.Text = "3882 Vitesse tangentielle"
        Me.affichage_texte_3882.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_vt
        '
        Me.aff_VDI_vt.AcceptsReturn = True
        Me.aff_VDI_vt.BackColor = System.Drawing.Color.White
        Me.aff_VDI_vt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_vt.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_vt.Location = New System.Drawing.Point(400, 86)
        Me.aff_VDI_vt.MaxLength = 0
        Me.aff_VDI_vt.Name = "aff_VDI_vt"
        Me.aff_VDI_vt.ReadOnly = True
        Me.aff_VDI_vt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_vt.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_vt.TabIndex = 180
        Me.aff_VDI_vt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3882
        '
        Me.affichage_texte1_3882.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3882.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3882.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3882.Location = New System.Drawing.Point(505, 86)
        Me.affichage_texte1_3882.Name = "affichage_texte1_3882"
        Me.affichage_texte1_3882.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3882.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3882.TabIndex = 181
        Me.affichage_texte1_3882.Text = "m/s"
        Me.affichage_texte1_3882.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3893
        '
        Me.affichage_texte_3893.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3893.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3893.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3893.Location = New System.Drawing.Point(10, 118)
        Me.affichage_texte_3893.Name = "affichage_texte_3893"
        Me.affichage_texte_3893.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3893.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3893.TabIndex = 182
        Me.affichage_texte_3893.Text = "3893 Vitesse de rotation pignon"
        Me.affichage_texte_3893.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_w1
        '
        Me.aff_VDI_w1.AcceptsReturn = True
        Me.aff_VDI_w1.BackColor = System.Drawing.Color.White
        Me.aff_VDI_w1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_w1.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_w1.Location = New System.Drawing.Point(400, 118)
        Me.aff_VDI_w1.MaxLength = 0
        Me.aff_VDI_w1.Name = "aff_VDI_w1"
        Me.aff_VDI_w1.ReadOnly = True
        Me.aff_VDI_w1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_w1.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_w1.TabIndex = 183
        Me.aff_VDI_w1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3893
        '
        Me.affichage_texte1_3893.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3893.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3893.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3893.Location = New System.Drawing.Point(505, 118)
        Me.affichage_texte1_3893.Name = "affichage_texte1_3893"
        Me.affichage_texte1_3893.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3893.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3893.TabIndex = 184
        Me.affichage_texte1_3893.Text = "tr/min"
        Me.affichage_texte1_3893.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3883
        '
        Me.affichage_texte_3883.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3883.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3883.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3883.Location = New System.Drawing.Point(10, 150)
        Me.affichage_texte_3883.Name = "affichage_texte_3883"
        Me.affichage_texte_3883.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3883.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3883.TabIndex = 185
        Me.affichage_texte_3883.Text = "3883 Vitesse de rotation roue"
        Me.affichage_texte_3883.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_w2
        '
        Me.aff_VDI_w2.AcceptsReturn = True
        Me.aff_VDI_w2.BackColor = System.Drawing.Color.White
        Me.aff_VDI_w2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_w2.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_w2.Location = New System.Drawing.Point(400, 150)
        Me.aff_VDI_w2.MaxLength = 0
        Me.aff_VDI_w2.Name = "aff_VDI_w2"
        Me.aff_VDI_w2.ReadOnly = True
        Me.aff_VDI_w2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_w2.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_w2.TabIndex = 186
        Me.aff_VDI_w2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3883
        '
        Me.affichage_texte1_3883.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3883.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3883.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3883.Location = New System.Drawing.Point(505, 150)
        Me.affichage_texte1_3883.Name = "affichage_texte1_3883"
        Me.affichage_texte1_3883.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3883.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3883.TabIndex = 187
        Me.affichage_texte1_3883.Text = "tr/min"
        Me.affichage_texte1_3883.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3048
        '
        Me.affichage_texte_3048.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3048.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3048.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3048.Location = New System.Drawing.Point(10, 182)
        Me.affichage_texte_3048.Name = "affichage_texte_3048"
        Me.affichage_texte_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3048.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3048.TabIndex = 188
        Me.affichage_texte_3048.Text = "3048 Largeur de dent"
        Me.affichage_texte_3048.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_b
        '
        Me.aff_VDI_b.AcceptsReturn = True
        Me.aff_VDI_b.BackColor = System.Drawing.Color.White
        Me.aff_VDI_b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_b.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_b.Location = New System.Drawing.Point(400, 182)
        Me.aff_VDI_b.MaxLength = 0
        Me.aff_VDI_b.Name = "aff_VDI_b"
        Me.aff_VDI_b.ReadOnly = True
        Me.aff_VDI_b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_b.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_b.TabIndex = 189
        Me.aff_VDI_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3048
        '
        Me.affichage_texte1_3048.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3048.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3048.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3048.Location = New System.Drawing.Point(505, 182)
        Me.affichage_texte1_3048.Name = "affichage_texte1_3048"
        Me.affichage_texte1_3048.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3048.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3048.TabIndex = 190
        Me.affichage_texte1_3048.Text = "mm"
        Me.affichage_texte1_3048.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3895
        '
        Me.affichage_texte_3895.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3895.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3895.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3895.Location = New System.Drawing.Point(10, 214)
        Me.affichage_texte_3895.Name = "affichage_texte_3895"
        Me.affichage_texte_3895.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3895.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3895.TabIndex = 191
        Me.affichage_texte_3895.Text = "3895 Facteur de perte Hv"
        Me.affichage_texte_3895.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_Hv
        '
        Me.aff_VDI_Hv.AcceptsReturn = True
        Me.aff_VDI_Hv.BackColor = System.Drawing.Color.White
        Me.aff_VDI_Hv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_Hv.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_Hv.Location = New System.Drawing.Point(400, 214)
        Me.aff_VDI_Hv.MaxLength = 0
        Me.aff_VDI_Hv.Name = "aff_VDI_Hv"
        Me.aff_VDI_Hv.ReadOnly = True
        Me.aff_VDI_Hv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_Hv.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_Hv.TabIndex = 192
        Me.aff_VDI_Hv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3895
        '
        Me.affichage_texte1_3895.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3895.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3895.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3895.Location = New System.Drawing.Point(505, 214)
        Me.affichage_texte1_3895.Name = "affichage_texte1_3895"
        Me.affichage_texte1_3895.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3895.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte1_3895.TabIndex = 193
        Me.affichage_texte1_3895.Text = "-"
        Me.affichage_texte1_3895.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3891
        '
        Me.affichage_texte_3891.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3891.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3891.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3891.Location = New System.Drawing.Point(20, 275)
        Me.affichage_texte_3891.Name = "affichage_texte_3891"
        Me.affichage_texte_3891.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3891.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3891.TabIndex = 194
        Me.affichage_texte_3891.Text = "3891 Température ambiante"
        Me.affichage_texte_3891.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_teta_0
        '
        Me.aff_VDI_teta_0.AcceptsReturn = True
        Me.aff_VDI_teta_0.BackColor = System.Drawing.Color.White
        Me.aff_VDI_teta_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_teta_0.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_teta_0.Location = New System.Drawing.Point(410, 275)
        Me.aff_VDI_teta_0.MaxLength = 0
        Me.aff_VDI_teta_0.Name = "aff_VDI_teta_0"
        Me.aff_VDI_teta_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_teta_0.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_teta_0.TabIndex = 195
        Me.aff_VDI_teta_0.Text = "20"
        Me.aff_VDI_teta_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3891
        '
        Me.affichage_texte1_3891.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3891.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3891.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3891.Location = New System.Drawing.Point(515, 275)
        Me.affichage_texte1_3891.Name = "affichage_texte1_3891"
        Me.affichage_texte1_3891.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3891.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte1_3891.TabIndex = 196
        Me.affichage_texte1_3891.Text = "°C"
        Me.affichage_texte1_3891.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_3126
        '
        Me.affichage_texte_3126.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3126.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3126.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3126.Location = New System.Drawing.Point(20, 307)
        Me.affichage_texte_3126.Name = "affichage_texte_3126"
        Me.affichage_texte_3126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3126.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3126.TabIndex = 197
        Me.affichage_texte_3126.Text = "3126 Coefficient de frottement dyn"
        Me.affichage_texte_3126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_phi_dyn
        '
        Me.aff_VDI_phi_dyn.AcceptsReturn = True
        Me.aff_VDI_phi_dyn.BackColor = System.Drawing.Color.White
        Me.aff_VDI_phi_dyn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_phi_dyn.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_phi_dyn.Location = New System.Drawing.Point(410, 307)
        Me.aff_VDI_phi_dyn.MaxLength = 0
        Me.aff_VDI_phi_dyn.Name = "aff_VDI_phi_dyn"
        Me.aff_VDI_phi_dyn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_phi_dyn.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_phi_dyn.TabIndex = 198
        Me.aff_VDI_phi_dyn.Text = "0.04"
        Me.aff_VDI_phi_dyn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3892
        '
        Me.affichage_texte_3892.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3892.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3892.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3892.Location = New System.Drawing.Point(20, 339)
        Me.affichage_texte_3892.Name = "affichage_texte_3892"
        Me.affichage_texte_3892.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3892.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3892.TabIndex = 199
        Me.affichage_texte_3892.Text = "3892 Surface du carter Ag"
        Me.affichage_texte_3892.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_Ag
        '
        Me.aff_VDI_Ag.AcceptsReturn = True
        Me.aff_VDI_Ag.BackColor = System.Drawing.Color.White
        Me.aff_VDI_Ag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_Ag.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_Ag.Location = New System.Drawing.Point(410, 339)
        Me.aff_VDI_Ag.MaxLength = 0
        Me.aff_VDI_Ag.Name = "aff_VDI_Ag"
        Me.aff_VDI_Ag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_Ag.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_Ag.TabIndex = 200
        Me.aff_VDI_Ag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3892
        '
        Me.affichage_texte1_3892.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3892.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3892.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3892.Location = New System.Drawing.Point(515, 339)
        Me.affichage_texte1_3892.Name = "affichage_texte1_3892"
        Me.affichage_texte1_3892.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3892.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte1_3892.TabIndex = 201
        Me.affichage_texte1_3892.Text = "mm²"
        Me.affichage_texte1_3892.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(590, 337)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(40, 27)
        Me.Button1.TabIndex = 202
        Me.Button1.Text = "?"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'affichage_texte_3896
        '
        Me.affichage_texte_3896.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3896.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3896.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3896.Location = New System.Drawing.Point(20, 371)
        Me.affichage_texte_3896.Name = "affichage_texte_3896"
        Me.affichage_texte_3896.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3896.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3896.TabIndex = 203
        Me.affichage_texte_3896.Text = "3896 Coefficient kϑ,Fuß"
        Me.affichage_texte_3896.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_kteta_FuB
        '
        Me.aff_VDI_kteta_FuB.AcceptsReturn = True
        Me.aff_VDI_kteta_FuB.BackColor = System.Drawing.Color.White
        Me.aff_VDI_kteta_FuB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_kteta_FuB.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_kteta_FuB.Location = New System.Drawing.Point(410, 371)
        Me.aff_VDI_kteta_FuB.MaxLength = 0
        Me.aff_VDI_kteta_FuB.Name = "aff_VDI_kteta_FuB"
        Me.aff_VDI_kteta_FuB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_kteta_FuB.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_kteta_FuB.TabIndex = 204
        Me.aff_VDI_kteta_FuB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3896
        '
        Me.affichage_texte1_3896.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3896.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3896.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3896.Location = New System.Drawing.Point(515, 371)
        Me.affichage_texte1_3896.Name = "affichage_texte1_3896"
        Me.affichage_texte1_3896.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3896.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte1_3896.TabIndex = 205
        Me.affichage_texte1_3896.Text = "-"
        Me.affichage_texte1_3896.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(590, 369)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(40, 27)
        Me.Button2.TabIndex = 206
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'affichage_texte_3897
        '
        Me.affichage_texte_3897.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3897.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3897.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3897.Location = New System.Drawing.Point(20, 403)
        Me.affichage_texte_3897.Name = "affichage_texte_3897"
        Me.affichage_texte_3897.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3897.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3897.TabIndex = 207
        Me.affichage_texte_3897.Text = "3897 Coefficient kϑ,Fla"
        Me.affichage_texte_3897.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_kteta_Fla
        '
        Me.aff_VDI_kteta_Fla.AcceptsReturn = True
        Me.aff_VDI_kteta_Fla.BackColor = System.Drawing.Color.White
        Me.aff_VDI_kteta_Fla.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_kteta_Fla.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_kteta_Fla.Location = New System.Drawing.Point(410, 403)
        Me.aff_VDI_kteta_Fla.MaxLength = 0
        Me.aff_VDI_kteta_Fla.Name = "aff_VDI_kteta_Fla"
        Me.aff_VDI_kteta_Fla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_kteta_Fla.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_kteta_Fla.TabIndex = 208
        Me.aff_VDI_kteta_Fla.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3897
        '
        Me.affichage_texte1_3897.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3897.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3897.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3897.Location = New System.Drawing.Point(515, 403)
        Me.affichage_texte1_3897.Name = "affichage_texte1_3897"
        Me.affichage_texte1_3897.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3897.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte1_3897.TabIndex = 209
        Me.affichage_texte1_3897.Text = "-"
        Me.affichage_texte1_3897.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(590, 401)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(40, 27)
        Me.Button3.TabIndex = 210
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'affichage_texte_3898
        '
        Me.affichage_texte_3898.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3898.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3898.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3898.Location = New System.Drawing.Point(20, 435)
        Me.affichage_texte_3898.Name = "affichage_texte_3898"
        Me.affichage_texte_3898.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3898.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3898.TabIndex = 211
        Me.affichage_texte_3898.Text = "3898 Résistance thermique du carter RλG"
        Me.affichage_texte_3898.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_RlambdaG
        '
        Me.aff_VDI_RlambdaG.AcceptsReturn = True
        Me.aff_VDI_RlambdaG.BackColor = System.Drawing.Color.White
        Me.aff_VDI_RlambdaG.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_RlambdaG.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_RlambdaG.Location = New System.Drawing.Point(410, 435)
        Me.aff_VDI_RlambdaG.MaxLength = 0
        Me.aff_VDI_RlambdaG.Name = "aff_VDI_RlambdaG"
        Me.aff_VDI_RlambdaG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_RlambdaG.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_RlambdaG.TabIndex = 212
        Me.aff_VDI_RlambdaG.Text = "0"
        Me.aff_VDI_RlambdaG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3898
        '
        Me.affichage_texte1_3898.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3898.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3898.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3898.Location = New System.Drawing.Point(515, 435)
        Me.affichage_texte1_3898.Name = "affichage_texte1_3898"
        Me.affichage_texte1_3898.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3898.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte1_3898.TabIndex = 213
        Me.affichage_texte1_3898.Text = "m².K/W"
        Me.affichage_texte1_3898.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(590, 433)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(40, 27)
        Me.Button4.TabIndex = 214
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'affichage_texte_3899
        '
        Me.affichage_texte_3899.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3899.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3899.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3899.Location = New System.Drawing.Point(20, 467)
        Me.affichage_texte_3899.Name = "affichage_texte_3899"
        Me.affichage_texte_3899.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3899.Size = New System.Drawing.Size(375, 20)
        Me.affichage_texte_3899.TabIndex = 215
        Me.affichage_texte_3899.Text = "3899 Durée relative d'enclenchement ED"
        Me.affichage_texte_3899.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_ED
        '
        Me.aff_VDI_ED.AcceptsReturn = True
        Me.aff_VDI_ED.BackColor = System.Drawing.Color.White
        Me.aff_VDI_ED.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_ED.ForeColor = System.Drawing.Color.Blue
        Me.aff_VDI_ED.Location = New System.Drawing.Point(410, 467)
        Me.aff_VDI_ED.MaxLength = 0
        Me.aff_VDI_ED.Name = "aff_VDI_ED"
        Me.aff_VDI_ED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_ED.Size = New System.Drawing.Size(100, 23)
        Me.aff_VDI_ED.TabIndex = 216
        Me.aff_VDI_ED.Text = "1"
        Me.aff_VDI_ED.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3899
        '
        Me.affichage_texte1_3899.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3899.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3899.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3899.Location = New System.Drawing.Point(515, 467)
        Me.affichage_texte1_3899.Name = "affichage_texte1_3899"
        Me.affichage_texte1_3899.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3899.Size = New System.Drawing.Size(70, 20)
        Me.affichage_texte1_3899.TabIndex = 217
        Me.affichage_texte1_3899.Text = "-"
        Me.affichage_texte1_3899.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte_1216
        '
        Me.affichage_texte_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1216.Location = New System.Drawing.Point(400, 500)
        Me.affichage_texte_1216.Name = "affichage_texte_1216"
        Me.affichage_texte_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1216.TabIndex = 218
        Me.affichage_texte_1216.Text = "1216 Pignon"
        Me.affichage_texte_1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_1221
        '
        Me.affichage_texte_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_1221.Location = New System.Drawing.Point(495, 500)
        Me.affichage_texte_1221.Name = "affichage_texte_1221"
        Me.affichage_texte_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_1221.TabIndex = 219
        Me.affichage_texte_1221.Text = "1221 Roue"
        Me.affichage_texte_1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte_3880
        '
        Me.affichage_texte_3880.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3880.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3880.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3880.Location = New System.Drawing.Point(20, 525)
        Me.affichage_texte_3880.Name = "affichage_texte_3880"
        Me.affichage_texte_3880.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3880.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3880.TabIndex = 220
        Me.affichage_texte_3880.Text = "3880 Température en pied de dent"
        Me.affichage_texte_3880.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_teta_FuB1
        '
        Me.aff_VDI_teta_FuB1.AcceptsReturn = True
        Me.aff_VDI_teta_FuB1.BackColor = System.Drawing.Color.White
        Me.aff_VDI_teta_FuB1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_teta_FuB1.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_teta_FuB1.Location = New System.Drawing.Point(405, 525)
        Me.aff_VDI_teta_FuB1.MaxLength = 0
        Me.aff_VDI_teta_FuB1.Name = "aff_VDI_teta_FuB1"
        Me.aff_VDI_teta_FuB1.ReadOnly = True
        Me.aff_VDI_teta_FuB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_teta_FuB1.Size = New System.Drawing.Size(90, 23)
        Me.aff_VDI_teta_FuB1.TabIndex = 221
        Me.aff_VDI_teta_FuB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_VDI_teta_FuB2
        '
        Me.aff_VDI_teta_FuB2.AcceptsReturn = True
        Me.aff_VDI_teta_FuB2.BackColor = System.Drawing.Color.White
        Me.aff_VDI_teta_FuB2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_teta_FuB2.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_teta_FuB2.Location = New System.Drawing.Point(500, 525)
        Me.aff_VDI_teta_FuB2.MaxLength = 0
        Me.aff_VDI_teta_FuB2.Name = "aff_VDI_teta_FuB2"
        Me.aff_VDI_teta_FuB2.ReadOnly = True
        Me.aff_VDI_teta_FuB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_teta_FuB2.Size = New System.Drawing.Size(90, 23)
        Me.aff_VDI_teta_FuB2.TabIndex = 222
        Me.aff_VDI_teta_FuB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte_3890
        '
        Me.affichage_texte_3890.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_3890.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte_3890.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_3890.Location = New System.Drawing.Point(20, 557)
        Me.affichage_texte_3890.Name = "affichage_texte_3890"
        Me.affichage_texte_3890.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_3890.Size = New System.Drawing.Size(385, 20)
        Me.affichage_texte_3890.TabIndex = 223
        Me.affichage_texte_3890.Text = "3890 Température de flanc"
        Me.affichage_texte_3890.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_VDI_teta_Fla1
        '
        Me.aff_VDI_teta_Fla1.AcceptsReturn = True
        Me.aff_VDI_teta_Fla1.BackColor = System.Drawing.Color.White
        Me.aff_VDI_teta_Fla1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_teta_Fla1.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_teta_Fla1.Location = New System.Drawing.Point(405, 557)
        Me.aff_VDI_teta_Fla1.MaxLength = 0
        Me.aff_VDI_teta_Fla1.Name = "aff_VDI_teta_Fla1"
        Me.aff_VDI_teta_Fla1.ReadOnly = True
        Me.aff_VDI_teta_Fla1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_teta_Fla1.Size = New System.Drawing.Size(90, 23)
        Me.aff_VDI_teta_Fla1.TabIndex = 224
        Me.aff_VDI_teta_Fla1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'aff_VDI_teta_Fla2
        '
        Me.aff_VDI_teta_Fla2.AcceptsReturn = True
        Me.aff_VDI_teta_Fla2.BackColor = System.Drawing.Color.White
        Me.aff_VDI_teta_Fla2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_VDI_teta_Fla2.ForeColor = System.Drawing.Color.Black
        Me.aff_VDI_teta_Fla2.Location = New System.Drawing.Point(500, 557)
        Me.aff_VDI_teta_Fla2.MaxLength = 0
        Me.aff_VDI_teta_Fla2.Name = "aff_VDI_teta_Fla2"
        Me.aff_VDI_teta_Fla2.ReadOnly = True
        Me.aff_VDI_teta_Fla2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_VDI_teta_Fla2.Size = New System.Drawing.Size(90, 23)
        Me.aff_VDI_teta_Fla2.TabIndex = 225
        Me.aff_VDI_teta_Fla2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'affichage_texte1_3880
        '
        Me.affichage_texte1_3880.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3880.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3880.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3880.Location = New System.Drawing.Point(595, 525)
        Me.affichage_texte1_3880.Name = "affichage_texte1_3880"
        Me.affichage_texte1_3880.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3880.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte1_3880.TabIndex = 226
        Me.affichage_texte1_3880.Text = "°C"
        Me.affichage_texte1_3880.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte1_3890
        '
        Me.affichage_texte1_3890.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3890.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3890.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3890.Location = New System.Drawing.Point(595, 557)
        Me.affichage_texte1_3890.Name = "affichage_texte1_3890"
        Me.affichage_texte1_3890.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3890.Size = New System.Drawing.Size(40, 20)
        Me.affichage_texte1_3890.TabIndex = 227
        Me.affichage_texte1_3890.Text = "°C"
        Me.affichage_texte1_3890.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(20, 590)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(385, 20)
        Me.Label1.TabIndex = 228
        Me.Label1.Text = "VDI 2736"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.SystemColors.Control
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button42.Location = New System.Drawing.Point(510, 585)
        Me.Button42.Name = "Button42"
        Me.Button42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button42.Size = New System.Drawing.Size(120, 30)
        Me.Button42.TabIndex = 229
        Me.Button42.Text = "2050 Fermer"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'frm_outils_divers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(680, 640)
        Me.Controls.Add(Me.frame_optimisation_gs_max)
        Me.Controls.Add(Me.frame_calculs_particuliers)
        Me.Controls.Add(Me.frame_conversion_unites)
        Me.Controls.Add(Me.frame_calculs_temperature_flancs)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_outils_divers"
        Me.ShowInTaskbar = False
        Me.Text = ""
        Me.types.SelectedIndex = 1
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox71.PerformLayout()
        Me.frame_calculs_temperature_flancs.ResumeLayout(False)
        Me.frame_calculs_temperature_flancs.PerformLayout()
        Me.frame_conversion_unites.ResumeLayout(False)
        Me.frame_conversion_unites.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Frame23.ResumeLayout(False)
        Me.Frame23.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Frame22.ResumeLayout(False)
        Me.Frame22.PerformLayout()
        Me.Frame21.ResumeLayout(False)
        Me.Frame21.PerformLayout()
        Me.frame_calculs_particuliers.ResumeLayout(False)
        Me.frame_calculs_particuliers.PerformLayout()
        Me.Frame12.ResumeLayout(False)
        Me.Frame12.PerformLayout()
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        Me.frame_optimisation_gs_max.ResumeLayout(False)
        Me.frame_optimisation_gs_max.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
