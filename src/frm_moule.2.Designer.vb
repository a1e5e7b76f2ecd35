Partial Class frm_moule
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.choix_defaut_decoupe = New System.Windows.Forms.GroupBox
        Me.Panel01 = New System.Windows.Forms.Panel
        Me.affichage_texte0_1216 = New System.Windows.Forms.Label
        Me.aff_delta1_1 = New System.Windows.Forms.TextBox
        Me.aff_delta2_1 = New System.Windows.Forms.TextBox
        Me.aff_delta3_1 = New System.Windows.Forms.TextBox
        Me.aff_delta4_1 = New System.Windows.Forms.TextBox
        Me.aff_teta_1 = New System.Windows.Forms.TextBox
        Me.aff_b_M_1 = New System.Windows.Forms.TextBox
        Me.Panel03 = New System.Windows.Forms.Panel
        Me.affichage_texte0_1222 = New System.Windows.Forms.Label
        Me.aff_b_M_3 = New System.Windows.Forms.TextBox
        Me.aff_teta_3 = New System.Windows.Forms.TextBox
        Me.aff_delta4_3 = New System.Windows.Forms.TextBox
        Me.aff_delta3_3 = New System.Windows.Forms.TextBox
        Me.aff_delta2_3 = New System.Windows.Forms.TextBox
        Me.aff_delta1_3 = New System.Windows.Forms.TextBox
        Me.affichage_texte0_1221 = New System.Windows.Forms.Label
        Me.aff_b_M_2 = New System.Windows.Forms.TextBox
        Me.aff_teta_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte0_1_3635 = New System.Windows.Forms.Label
        Me.aff_delta4_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte0_3635 = New System.Windows.Forms.Label
        Me.aff_delta3_2 = New System.Windows.Forms.TextBox
        Me.aff_delta2_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte0_1_3655 = New System.Windows.Forms.Label
        Me.aff_delta1_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte0_3630 = New System.Windows.Forms.Label
        Me.affichage_texte0_1_3630 = New System.Windows.Forms.Label
        Me.affichage_texte0_3645 = New System.Windows.Forms.Label
        Me.affichage_texte0_3650 = New System.Windows.Forms.Label
        Me.affichage_texte0_3640 = New System.Windows.Forms.Label
        Me.affichage_texte0_1_3650 = New System.Windows.Forms.Label
        Me.affichage_texte0_1_3645 = New System.Windows.Forms.Label
        Me.affichage_texte0_1_3640 = New System.Windows.Forms.Label
        Me.affichage_texte0_3655 = New System.Windows.Forms.Label
        Me.Button0 = New System.Windows.Forms.Button
        Me.Button1_1 = New System.Windows.Forms.Button
        Me.Button1_2 = New System.Windows.Forms.Button
        Me.Button2_1 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.aff_wkt1_M = New System.Windows.Forms.TextBox
        Me.aff_Pz1_M = New System.Windows.Forms.TextBox
        Me.aff_x1_M = New System.Windows.Forms.TextBox
        Me.aff_wkn1_M = New System.Windows.Forms.TextBox
        Me.aff_sens1_M = New System.Windows.Forms.TextBox
        Me.aff_rf1_M = New System.Windows.Forms.TextBox
        Me.aff_k1_M = New System.Windows.Forms.TextBox
        Me.aff_ra1_M = New System.Windows.Forms.TextBox
        Me.aff_df1_M = New System.Windows.Forms.TextBox
        Me.aff_st1_M = New System.Windows.Forms.TextBox
        Me.aff_dp1_M = New System.Windows.Forms.TextBox
        Me.aff_da1_M = New System.Windows.Forms.TextBox
        Me.aff_sn1_M = New System.Windows.Forms.TextBox
        Me.affichage_texte1_3040 = New System.Windows.Forms.Label
        Me.affichage_texte1_3044 = New System.Windows.Forms.Label
        Me.affichage_texte1_3046 = New System.Windows.Forms.Label
        Me.affichage_texte1_3042 = New System.Windows.Forms.Label
        Me.affichage_texte1_3026 = New System.Windows.Forms.Label
        Me.affichage_texte1_3028 = New System.Windows.Forms.Label
        Me.affichage_texte1_3034 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3046 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3044 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3040 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3022 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3034 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3020 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3028 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3018 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3026 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3016 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3042 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3014 = New System.Windows.Forms.Label
        Me.affichage_texte1_3016 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3012 = New System.Windows.Forms.Label
        Me.affichage_texte1_3018 = New System.Windows.Forms.Label
        Me.affichage_texte1_3020 = New System.Windows.Forms.Label
        Me.affichage_texte1_3022 = New System.Windows.Forms.Label
        Me.affichage_texte1_3014 = New System.Windows.Forms.Label
        Me.affichage_texte1_3012 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.image_icone1 = New System.Windows.Forms.PictureBox
        Me.affichage_texte1_3607 = New System.Windows.Forms.Label
        Me.aff_retraitP1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3607 = New System.Windows.Forms.Label
        Me.affichage_texte1_3620 = New System.Windows.Forms.Label
        Me.aff_cor_dpied1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3620 = New System.Windows.Forms.Label
        Me.affichage_texte1_3615 = New System.Windows.Forms.Label
        Me.aff_retraitD1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3615 = New System.Windows.Forms.Label
        Me.affichage_texte1_3610 = New System.Windows.Forms.Label
        Me.aff_cor_dtete1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3610 = New System.Windows.Forms.Label
        Me.affichage_texte1_3605 = New System.Windows.Forms.Label
        Me.aff_retraitE1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3605 = New System.Windows.Forms.Label
        Me.affichage_texte1_3600 = New System.Windows.Forms.Label
        Me.aff_cor_Wk1 = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3600 = New System.Windows.Forms.Label
        Me.affichage_texte1_3308 = New System.Windows.Forms.Label
        Me.aff_matiere1_M = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3008_bis = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3008 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3006_bis = New System.Windows.Forms.Label
        Me.affichage_texte1_3002 = New System.Windows.Forms.Label
        Me.affichage_texte1_3004 = New System.Windows.Forms.Label
        Me.affichage_texte1_3000 = New System.Windows.Forms.Label
        Me.aff_at1_M = New System.Windows.Forms.TextBox
        Me.aff_an1_M = New System.Windows.Forms.TextBox
        Me.aff_mt1_M = New System.Windows.Forms.TextBox
        Me.aff_beta1_M = New System.Windows.Forms.TextBox
        Me.aff_mn1_M = New System.Windows.Forms.TextBox
        Me.aff_Z1_M = New System.Windows.Forms.TextBox
        Me.affichage_texte1_1_3010 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3006 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3004 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3002 = New System.Windows.Forms.Label
        Me.affichage_texte1_1_3000 = New System.Windows.Forms.Label
        Me.affichage_texte1_3006 = New System.Windows.Forms.Label
        Me.affichage_texte1_3008 = New System.Windows.Forms.Label
        Me.affichage_texte1_3010 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Button2_2 = New System.Windows.Forms.Button
        Me.aff_wkt2_M = New System.Windows.Forms.TextBox
        Me.aff_Pz2_M = New System.Windows.Forms.TextBox
        Me.aff_x2_M = New System.Windows.Forms.TextBox
        Me.aff_wkn2_M = New System.Windows.Forms.TextBox
        Me.aff_sens2_M = New System.Windows.Forms.TextBox
        Me.aff_rf2_M = New System.Windows.Forms.TextBox
        Me.aff_k2_M = New System.Windows.Forms.TextBox
        Me.aff_ra2_M = New System.Windows.Forms.TextBox
        Me.aff_df2_M = New System.Windows.Forms.TextBox
        Me.aff_st2_M = New System.Windows.Forms.TextBox
        Me.aff_dp2_M = New System.Windows.Forms.TextBox
        Me.aff_da2_M = New System.Windows.Forms.TextBox
        Me.aff_sn2_M = New System.Windows.Forms.TextBox
        Me.affichage_texte2_3040 = New System.Windows.Forms.Label
        Me.affichage_texte2_3044 = New System.Windows.Forms.Label
        Me.affichage_texte2_3046 = New System.Windows.Forms.Label
        Me.affichage_texte2_3042 = New System.Windows.Forms.Label
        Me.affichage_texte2_3026 = New System.Windows.Forms.Label
        Me.affichage_texte2_3028 = New System.Windows.Forms.Label
        Me.affichage_texte2_3034 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3046 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3044 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3040 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3022 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3034 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3020 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3028 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3018 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3026 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3016 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3042 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3014 = New System.Windows.Forms.Label
        Me.affichage_texte2_3016 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3012 = New System.Windows.Forms.Label
        Me.affichage_texte2_3018 = New System.Windows.Forms.Label
        Me.affichage_texte2_3020 = New System.Windows.Forms.Label
        Me.affichage_texte2_3022 = New System.Windows.Forms.Label
        Me.affichage_texte2_3014 = New System.Windows.Forms.Label
        Me.affichage_texte2_3012 = New System.Windows.Forms.Label
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.image_icone2 = New System.Windows.Forms.PictureBox
        Me.affichage_texte2_3607 = New System.Windows.Forms.Label
        Me.aff_retraitP2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3607 = New System.Windows.Forms.Label
        Me.affichage_texte2_3620 = New System.Windows.Forms.Label
        Me.aff_cor_dpied2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3620 = New System.Windows.Forms.Label
        Me.affichage_texte2_3615 = New System.Windows.Forms.Label
        Me.aff_retraitD2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3615 = New System.Windows.Forms.Label
        Me.affichage_texte2_3610 = New System.Windows.Forms.Label
        Me.aff_cor_dtete2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3610 = New System.Windows.Forms.Label
        Me.affichage_texte2_3605 = New System.Windows.Forms.Label
        Me.aff_retraitE2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3605 = New System.Windows.Forms.Label
        Me.affichage_texte2_3600 = New System.Windows.Forms.Label
        Me.aff_cor_Wk2 = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3600 = New System.Windows.Forms.Label
        Me.affichage_texte2_3309 = New System.Windows.Forms.Label
        Me.aff_matiere2_M = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3008_bis = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3008 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3006_bis = New System.Windows.Forms.Label
        Me.affichage_texte2_3002 = New System.Windows.Forms.Label
        Me.affichage_texte2_3004 = New System.Windows.Forms.Label
        Me.affichage_texte2_3000 = New System.Windows.Forms.Label
        Me.aff_at2_M = New System.Windows.Forms.TextBox
        Me.aff_an2_M = New System.Windows.Forms.TextBox
        Me.aff_mt2_M = New System.Windows.Forms.TextBox
        Me.aff_beta2_M = New System.Windows.Forms.TextBox
        Me.aff_mn2_M = New System.Windows.Forms.TextBox
        Me.aff_Z2_M = New System.Windows.Forms.TextBox
        Me.affichage_texte2_1_3010 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3006 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3004 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3002 = New System.Windows.Forms.Label
        Me.affichage_texte2_1_3000 = New System.Windows.Forms.Label
        Me.affichage_texte2_3006 = New System.Windows.Forms.Label
        Me.affichage_texte2_3008 = New System.Windows.Forms.Label
        Me.affichage_texte2_3010 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Button3_2 = New System.Windows.Forms.Button
        Me.aff_wkt3_M = New System.Windows.Forms.TextBox
        Me.aff_Pz3_M = New System.Windows.Forms.TextBox
        Me.aff_x3_M = New System.Windows.Forms.TextBox
        Me.aff_wkn3_M = New System.Windows.Forms.TextBox
        Me.aff_sens3_M = New System.Windows.Forms.TextBox
        Me.aff_rf3_M = New System.Windows.Forms.TextBox
        Me.aff_k3_M = New System.Windows.Forms.TextBox
        Me.aff_ra3_M = New System.Windows.Forms.TextBox
        Me.aff_df3_M = New System.Windows.Forms.TextBox
        Me.aff_st3_M = New System.Windows.Forms.TextBox
        Me.aff_dp3_M = New System.Windows.Forms.TextBox
        Me.aff_da3_M = New System.Windows.Forms.TextBox
        Me.aff_sn3_M = New System.Windows.Forms.TextBox
        Me.affichage_texte3_3040 = New System.Windows.Forms.Label
        Me.affichage_texte3_3044 = New System.Windows.Forms.Label
        Me.affichage_texte3_3046 = New System.Windows.Forms.Label
        Me.affichage_texte3_3042 = New System.Windows.Forms.Label
        Me.affichage_texte3_3026 = New System.Windows.Forms.Label
        Me.affichage_texte3_3028 = New System.Windows.Forms.Label
        Me.affichage_texte3_3034 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3046 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3044 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3040 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3022 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3034 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3020 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3028 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3018 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3026 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3016 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3042 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3014 = New System.Windows.Forms.Label
        Me.affichage_texte3_3016 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3012 = New System.Windows.Forms.Label
        Me.affichage_texte3_3018 = New System.Windows.Forms.Label
        Me.affichage_texte3_3020 = New System.Windows.Forms.Label
        Me.affichage_texte3_3022 = New System.Windows.Forms.Label
        Me.affichage_texte3_3014 = New System.Windows.Forms.Label
        Me.affichage_texte3_3012 = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.image_icone3 = New System.Windows.Forms.PictureBox
        Me.Button3_1 = New System.Windows.Forms.Button
        Me.affichage_texte3_3607 = New System.Windows.Forms.Label
        Me.aff_retraitP3 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3607 = New System.Windows.Forms.Label
        Me.affichage_texte3_3620 = New System.Windows.Forms.Label
        Me.aff_cor_dpied3 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3620 = New System.Windows.Forms.Label
        Me.affichage_texte3_3615 = New System.Windows.Forms.Label
        Me.aff_retraitD3 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3615 = New System.Windows.Forms.Label
        Me.affichage_texte3_3610 = New System.Windows.Forms.Label
        Me.aff_cor_dtete3 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3610 = New System.Windows.Forms.Label
        Me.affichage_texte3_3605 = New System.Windows.Forms.Label
        Me.aff_retraitE3 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3605 = New System.Windows.Forms.Label
        Me.affichage_texte3_3600 = New System.Windows.Forms.Label
        Me.aff_cor_Wk3 = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3600 = New System.Windows.Forms.Label
        Me.affichage_texte3_3309 = New System.Windows.Forms.Label
        Me.aff_matiere3_M = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3008_bis = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3008 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3006_bis = New System.Windows.Forms.Label
        Me.affichage_texte3_3002 = New System.Windows.Forms.Label
        Me.affichage_texte3_3004 = New System.Windows.Forms.Label
        Me.affichage_texte3_3000 = New System.Windows.Forms.Label
        Me.aff_at3_M = New System.Windows.Forms.TextBox
        Me.aff_an3_M = New System.Windows.Forms.TextBox
        Me.aff_mt3_M = New System.Windows.Forms.TextBox
        Me.aff_beta3_M = New System.Windows.Forms.TextBox
        Me.aff_mn3_M = New System.Windows.Forms.TextBox
        Me.aff_Z3_M = New System.Windows.Forms.TextBox
        Me.affichage_texte3_1_3010 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3006 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3004 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3002 = New System.Windows.Forms.Label
        Me.affichage_texte3_1_3000 = New System.Windows.Forms.Label
        Me.affichage_texte3_3006 = New System.Windows.Forms.Label
        Me.affichage_texte3_3008 = New System.Windows.Forms.Label
        Me.affichage_texte3_3010 = New System.Windows.Forms.Label
        Me.choix_defaut_decoupe.SuspendLayout()
        Me.Panel01.SuspendLayout()
        Me.Panel03.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.image_icone1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.image_icone2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.image_icone3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'choix_defaut_decoupe
        '
        Me.choix_defaut_decoupe.BackColor = System.Drawing.Color.Gainsboro
        Me.choix_defaut_decoupe.Controls.Add(Me.Panel01)
        Me.choix_defaut_decoupe.Controls.Add(Me.Panel03)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1221)
        Me.choix_defaut_decoupe.Controls.Add(Me.aff_b_M_2)
        Me.choix_defaut_decoupe.Controls.Add(Me.aff_teta_2)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1_3635)
        Me.choix_defaut_decoupe.Controls.Add(Me.aff_delta4_2)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_3635)
        Me.choix_defaut_decoupe.Controls.Add(Me.aff_delta3_2)
        Me.choix_defaut_decoupe.Controls.Add(Me.aff_delta2_2)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1_3655)
        Me.choix_defaut_decoupe.Controls.Add(Me.aff_delta1_2)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_3630)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1_3630)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_3645)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_3650)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_3640)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1_3650)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1_3645)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_1_3640)
        Me.choix_defaut_decoupe.Controls.Add(Me.affichage_texte0_3655)
        Me.choix_defaut_decoupe.Controls.Add(Me.Button0)
        Me.choix_defaut_decoupe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.choix_defaut_decoupe.Location = New System.Drawing.Point(10, 650)
        Me.choix_defaut_decoupe.Name = "choix_defaut_decoupe"
        Me.choix_defaut_decoupe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.choix_defaut_decoupe.Size = New System.Drawing.Size(910, 300)
        Me.choix_defaut_decoupe.TabIndex = 56
        Me.choix_defaut_decoupe.TabStop = False
        Me.choix_defaut_decoupe.Text = "3660 Denture ""pseudo-hélicoidale"" découpée avec machine à fil"
        Me.choix_defaut_decoupe.Visible = False
        '
        'Panel01
        '
        Me.Panel01.Controls.Add(Me.affichage_texte0_1216)
        Me.Panel01.Controls.Add(Me.aff_delta1_1)
        Me.Panel01.Controls.Add(Me.aff_delta2_1)
        Me.Panel01.Controls.Add(Me.aff_delta3_1)
        Me.Panel01.Controls.Add(Me.aff_delta4_1)
        Me.Panel01.Controls.Add(Me.aff_teta_1)
        Me.Panel01.Controls.Add(Me.aff_b_M_1)
        Me.Panel01.Location = New System.Drawing.Point(500, 20)
        Me.Panel01.Name = "Panel01"
        Me.Panel01.Size = New System.Drawing.Size(120, 240)
        Me.Panel01.TabIndex = 196
        '
        'affichage_texte0_1216
        '
        Me.affichage_texte0_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1216.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte0_1216.Name = "affichage_texte0_1216"
        Me.affichage_texte0_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1216.TabIndex = 194
        Me.affichage_texte0_1216.Text = "1216pignon"
        Me.affichage_texte0_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_delta1_1
        '
        Me.aff_delta1_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta1_1.ForeColor = System.Drawing.Color.Black
        Me.aff_delta1_1.Location = New System.Drawing.Point(10, 110)
        Me.aff_delta1_1.MaxLength = 0
        Me.aff_delta1_1.Name = "aff_delta1_1"
        Me.aff_delta1_1.ReadOnly = True
        Me.aff_delta1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta1_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta1_1.TabIndex = 82
        '
        'aff_delta2_1
        '
        Me.aff_delta2_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta2_1.ForeColor = System.Drawing.Color.Black
        Me.aff_delta2_1.Location = New System.Drawing.Point(10, 140)
        Me.aff_delta2_1.MaxLength = 0
        Me.aff_delta2_1.Name = "aff_delta2_1"
        Me.aff_delta2_1.ReadOnly = True
        Me.aff_delta2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta2_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta2_1.TabIndex = 83
        '
        'aff_delta3_1
        '
        Me.aff_delta3_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta3_1.ForeColor = System.Drawing.Color.Black
        Me.aff_delta3_1.Location = New System.Drawing.Point(10, 170)
        Me.aff_delta3_1.MaxLength = 0
        Me.aff_delta3_1.Name = "aff_delta3_1"
        Me.aff_delta3_1.ReadOnly = True
        Me.aff_delta3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta3_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta3_1.TabIndex = 84
        '
        'aff_delta4_1
        '
        Me.aff_delta4_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta4_1.ForeColor = System.Drawing.Color.Black
        Me.aff_delta4_1.Location = New System.Drawing.Point(10, 200)
        Me.aff_delta4_1.MaxLength = 0
        Me.aff_delta4_1.Name = "aff_delta4_1"
        Me.aff_delta4_1.ReadOnly = True
        Me.aff_delta4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta4_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta4_1.TabIndex = 85
        '
        'aff_teta_1
        '
        Me.aff_teta_1.AcceptsReturn = True
        Me.aff_teta_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_teta_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_teta_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_teta_1.ForeColor = System.Drawing.Color.Black
        Me.aff_teta_1.Location = New System.Drawing.Point(10, 80)
        Me.aff_teta_1.MaxLength = 0
        Me.aff_teta_1.Name = "aff_teta_1"
        Me.aff_teta_1.ReadOnly = True
        Me.aff_teta_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_teta_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_teta_1.TabIndex = 81
        '
        'aff_b_M_1
        '
        Me.aff_b_M_1.AcceptsReturn = True
        Me.aff_b_M_1.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_b_M_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b_M_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b_M_1.ForeColor = System.Drawing.Color.Blue
        Me.aff_b_M_1.HideSelection = False
        Me.aff_b_M_1.Location = New System.Drawing.Point(10, 30)
        Me.aff_b_M_1.MaxLength = 0
        Me.aff_b_M_1.Name = "aff_b_M_1"
        Me.aff_b_M_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b_M_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_b_M_1.TabIndex = 80
        Me.aff_b_M_1.Text = "0"
        '
        'Panel03
        '
        Me.Panel03.Controls.Add(Me.affichage_texte0_1222)
        Me.Panel03.Controls.Add(Me.aff_b_M_3)
        Me.Panel03.Controls.Add(Me.aff_teta_3)
        Me.Panel03.Controls.Add(Me.aff_delta4_3)
        Me.Panel03.Controls.Add(Me.aff_delta3_3)
        Me.Panel03.Controls.Add(Me.aff_delta2_3)
        Me.Panel03.Controls.Add(Me.aff_delta1_3)
        Me.Panel03.Location = New System.Drawing.Point(780, 20)
        Me.Panel03.Name = "Panel03"
        Me.Panel03.Size = New System.Drawing.Size(120, 240)
        Me.Panel03.TabIndex = 195
        '
        'affichage_texte0_1222
        '
        Me.affichage_texte0_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte0_1222.Name = "affichage_texte0_1222"
        Me.affichage_texte0_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1222.TabIndex = 200
        Me.affichage_texte0_1222.Text = "1222couronne"
        Me.affichage_texte0_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_b_M_3
        '
        Me.aff_b_M_3.AcceptsReturn = True
        Me.aff_b_M_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_b_M_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b_M_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b_M_3.ForeColor = System.Drawing.Color.Blue
        Me.aff_b_M_3.HideSelection = False
        Me.aff_b_M_3.Location = New System.Drawing.Point(10, 30)
        Me.aff_b_M_3.MaxLength = 0
        Me.aff_b_M_3.Name = "aff_b_M_3"
        Me.aff_b_M_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b_M_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_b_M_3.TabIndex = 194
        Me.aff_b_M_3.Text = "0"
        '
        'aff_teta_3
        '
        Me.aff_teta_3.AcceptsReturn = True
        Me.aff_teta_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_teta_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_teta_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_teta_3.ForeColor = System.Drawing.Color.Black
        Me.aff_teta_3.Location = New System.Drawing.Point(10, 80)
        Me.aff_teta_3.MaxLength = 0
        Me.aff_teta_3.Name = "aff_teta_3"
        Me.aff_teta_3.ReadOnly = True
        Me.aff_teta_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_teta_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_teta_3.TabIndex = 195
        '
        'aff_delta4_3
        '
        Me.aff_delta4_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta4_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta4_3.ForeColor = System.Drawing.Color.Black
        Me.aff_delta4_3.Location = New System.Drawing.Point(10, 200)
        Me.aff_delta4_3.MaxLength = 0
        Me.aff_delta4_3.Name = "aff_delta4_3"
        Me.aff_delta4_3.ReadOnly = True
        Me.aff_delta4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta4_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta4_3.TabIndex = 199
        '
        'aff_delta3_3
        '
        Me.aff_delta3_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta3_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta3_3.ForeColor = System.Drawing.Color.Black
        Me.aff_delta3_3.Location = New System.Drawing.Point(10, 170)
        Me.aff_delta3_3.MaxLength = 0
        Me.aff_delta3_3.Name = "aff_delta3_3"
        Me.aff_delta3_3.ReadOnly = True
        Me.aff_delta3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta3_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta3_3.TabIndex = 198
        '
        'aff_delta2_3
        '
        Me.aff_delta2_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta2_3.ForeColor = System.Drawing.Color.Black
        Me.aff_delta2_3.Location = New System.Drawing.Point(10, 140)
        Me.aff_delta2_3.MaxLength = 0
        Me.aff_delta2_3.Name = "aff_delta2_3"
        Me.aff_delta2_3.ReadOnly = True
        Me.aff_delta2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta2_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta2_3.TabIndex = 197
        '
        'aff_delta1_3
        '
        Me.aff_delta1_3.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta1_3.ForeColor = System.Drawing.Color.Black
        Me.aff_delta1_3.Location = New System.Drawing.Point(10, 110)
        Me.aff_delta1_3.MaxLength = 0
        Me.aff_delta1_3.Name = "aff_delta1_3"
        Me.aff_delta1_3.ReadOnly = True
        Me.aff_delta1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta1_3.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta1_3.TabIndex = 196
        '
        'affichage_texte0_1221
        '
        Me.affichage_texte0_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1221.Location = New System.Drawing.Point(650, 30)
        Me.affichage_texte0_1221.Name = "affichage_texte0_1221"
        Me.affichage_texte0_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte0_1221.TabIndex = 193
        Me.affichage_texte0_1221.Text = "1221roue"
        Me.affichage_texte0_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_b_M_2
        '
        Me.aff_b_M_2.AcceptsReturn = True
        Me.aff_b_M_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_b_M_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_b_M_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_b_M_2.ForeColor = System.Drawing.Color.Blue
        Me.aff_b_M_2.HideSelection = False
        Me.aff_b_M_2.Location = New System.Drawing.Point(650, 50)
        Me.aff_b_M_2.MaxLength = 0
        Me.aff_b_M_2.Name = "aff_b_M_2"
        Me.aff_b_M_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_b_M_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_b_M_2.TabIndex = 86
        Me.aff_b_M_2.Text = "0"
        '
        'aff_teta_2
        '
        Me.aff_teta_2.AcceptsReturn = True
        Me.aff_teta_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_teta_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_teta_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_teta_2.ForeColor = System.Drawing.Color.Black
        Me.aff_teta_2.Location = New System.Drawing.Point(650, 100)
        Me.aff_teta_2.MaxLength = 0
        Me.aff_teta_2.Name = "aff_teta_2"
        Me.aff_teta_2.ReadOnly = True
        Me.aff_teta_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_teta_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_teta_2.TabIndex = 87
        '
        'affichage_texte0_1_3635
        '
        Me.affichage_texte0_1_3635.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1_3635.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1_3635.Font = New System.Drawing.Font("Symbol", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.affichage_texte0_1_3635.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1_3635.Location = New System.Drawing.Point(440, 100)
        Me.affichage_texte0_1_3635.Name = "affichage_texte0_1_3635"
        Me.affichage_texte0_1_3635.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1_3635.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_1_3635.TabIndex = 192
        Me.affichage_texte0_1_3635.Text = "q"
        Me.affichage_texte0_1_3635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_delta4_2
        '
        Me.aff_delta4_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta4_2.ForeColor = System.Drawing.Color.Black
        Me.aff_delta4_2.Location = New System.Drawing.Point(650, 220)
        Me.aff_delta4_2.MaxLength = 0
        Me.aff_delta4_2.Name = "aff_delta4_2"
        Me.aff_delta4_2.ReadOnly = True
        Me.aff_delta4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta4_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta4_2.TabIndex = 91
        '
        'affichage_texte0_3635
        '
        Me.affichage_texte0_3635.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3635.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3635.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3635.Location = New System.Drawing.Point(30, 100)
        Me.affichage_texte0_3635.Name = "affichage_texte0_3635"
        Me.affichage_texte0_3635.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3635.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte0_3635.TabIndex = 191
        Me.affichage_texte0_3635.Tag = ""
        Me.affichage_texte0_3635.Text = "3635 Angle de rotation entre les 2 profils haut et bas  (°)"
        Me.affichage_texte0_3635.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_delta3_2
        '
        Me.aff_delta3_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta3_2.ForeColor = System.Drawing.Color.Black
        Me.aff_delta3_2.Location = New System.Drawing.Point(650, 190)
        Me.aff_delta3_2.MaxLength = 0
        Me.aff_delta3_2.Name = "aff_delta3_2"
        Me.aff_delta3_2.ReadOnly = True
        Me.aff_delta3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta3_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta3_2.TabIndex = 90
        '
        'aff_delta2_2
        '
        Me.aff_delta2_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta2_2.ForeColor = System.Drawing.Color.Black
        Me.aff_delta2_2.Location = New System.Drawing.Point(650, 160)
        Me.aff_delta2_2.MaxLength = 0
        Me.aff_delta2_2.Name = "aff_delta2_2"
        Me.aff_delta2_2.ReadOnly = True
        Me.aff_delta2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta2_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta2_2.TabIndex = 89
        '
        'affichage_texte0_1_3655
        '
        Me.affichage_texte0_1_3655.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1_3655.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1_3655.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1_3655.Location = New System.Drawing.Point(440, 220)
        Me.affichage_texte0_1_3655.Name = "affichage_texte0_1_3655"
        Me.affichage_texte0_1_3655.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1_3655.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_1_3655.TabIndex = 190
        Me.affichage_texte0_1_3655.Text = "mm"
        Me.affichage_texte0_1_3655.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_delta1_2
        '
        Me.aff_delta1_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_delta1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_delta1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_delta1_2.ForeColor = System.Drawing.Color.Black
        Me.aff_delta1_2.Location = New System.Drawing.Point(650, 130)
        Me.aff_delta1_2.MaxLength = 0
        Me.aff_delta1_2.Name = "aff_delta1_2"
        Me.aff_delta1_2.ReadOnly = True
        Me.aff_delta1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_delta1_2.Size = New System.Drawing.Size(100, 23)
        Me.aff_delta1_2.TabIndex = 88
        '
        'affichage_texte0_3630
        '
        Me.affichage_texte0_3630.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3630.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3630.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3630.Location = New System.Drawing.Point(30, 50)
        Me.affichage_texte0_3630.Name = "affichage_texte0_3630"
        Me.affichage_texte0_3630.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3630.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte0_3630.TabIndex = 189
        Me.affichage_texte0_3630.Tag = ""
        Me.affichage_texte0_3630.Text = "3630 Hauteur de découpe ( largeur b )"
        Me.affichage_texte0_3630.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_1_3630
        '
        Me.affichage_texte0_1_3630.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1_3630.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1_3630.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1_3630.Location = New System.Drawing.Point(440, 50)
        Me.affichage_texte0_1_3630.Name = "affichage_texte0_1_3630"
        Me.affichage_texte0_1_3630.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1_3630.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_1_3630.TabIndex = 188
        Me.affichage_texte0_1_3630.Text = "b"
        Me.affichage_texte0_1_3630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte0_3645
        '
        Me.affichage_texte0_3645.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3645.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3645.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3645.Location = New System.Drawing.Point(30, 160)
        Me.affichage_texte0_3645.Name = "affichage_texte0_3645"
        Me.affichage_texte0_3645.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3645.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte0_3645.TabIndex = 186
        Me.affichage_texte0_3645.Tag = ""
        Me.affichage_texte0_3645.Text = "3645 Défaut approximatif sur profil vers diametre primitif"
        Me.affichage_texte0_3645.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_3650
        '
        Me.affichage_texte0_3650.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3650.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3650.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3650.Location = New System.Drawing.Point(30, 190)
        Me.affichage_texte0_3650.Name = "affichage_texte0_3650"
        Me.affichage_texte0_3650.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3650.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte0_3650.TabIndex = 185
        Me.affichage_texte0_3650.Tag = ""
        Me.affichage_texte0_3650.Text = "3650 Défaut approximatif sur profil vers diametre de pied"
        Me.affichage_texte0_3650.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_3640
        '
        Me.affichage_texte0_3640.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3640.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3640.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3640.Location = New System.Drawing.Point(30, 130)
        Me.affichage_texte0_3640.Name = "affichage_texte0_3640"
        Me.affichage_texte0_3640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3640.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte0_3640.TabIndex = 184
        Me.affichage_texte0_3640.Tag = ""
        Me.affichage_texte0_3640.Text = "3640 Défaut approximatif sur profil vers diametre de tête"
        Me.affichage_texte0_3640.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_1_3650
        '
        Me.affichage_texte0_1_3650.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1_3650.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1_3650.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1_3650.Location = New System.Drawing.Point(440, 190)
        Me.affichage_texte0_1_3650.Name = "affichage_texte0_1_3650"
        Me.affichage_texte0_1_3650.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1_3650.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_1_3650.TabIndex = 182
        Me.affichage_texte0_1_3650.Text = "mm"
        Me.affichage_texte0_1_3650.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte0_1_3645
        '
        Me.affichage_texte0_1_3645.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1_3645.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1_3645.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1_3645.Location = New System.Drawing.Point(440, 160)
        Me.affichage_texte0_1_3645.Name = "affichage_texte0_1_3645"
        Me.affichage_texte0_1_3645.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1_3645.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_1_3645.TabIndex = 181
        Me.affichage_texte0_1_3645.Text = "mm"
        Me.affichage_texte0_1_3645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte0_1_3640
        '
        Me.affichage_texte0_1_3640.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_1_3640.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_1_3640.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_1_3640.Location = New System.Drawing.Point(440, 130)
        Me.affichage_texte0_1_3640.Name = "affichage_texte0_1_3640"
        Me.affichage_texte0_1_3640.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_1_3640.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte0_1_3640.TabIndex = 180
        Me.affichage_texte0_1_3640.Text = "mm"
        Me.affichage_texte0_1_3640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte0_3655
        '
        Me.affichage_texte0_3655.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3655.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3655.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte0_3655.Location = New System.Drawing.Point(30, 220)
        Me.affichage_texte0_3655.Name = "affichage_texte0_3655"
        Me.affichage_texte0_3655.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3655.Size = New System.Drawing.Size(400, 20)
        Me.affichage_texte0_3655.TabIndex = 179
        Me.affichage_texte0_3655.Tag = ""
        Me.affichage_texte0_3655.Text = "3655 Creux sur diametre de tête à mi-hauteur denture ( valeur au diametre)"
        Me.affichage_texte0_3655.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button0
        '
        Me.Button0.BackColor = System.Drawing.Color.Transparent
        Me.Button0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button0.Location = New System.Drawing.Point(340, 260)
        Me.Button0.Name = "Button0"
        Me.Button0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button0.Size = New System.Drawing.Size(100, 30)
        Me.Button0.TabIndex = 57
        Me.Button0.Text = "2050 Fermer"
        Me.Button0.UseVisualStyleBackColor = False
        '
        'Button1_1
        '
        Me.Button1_1.BackColor = System.Drawing.Color.Transparent
        Me.Button1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1_1.Location = New System.Drawing.Point(120, 460)
        Me.Button1_1.Name = "Button1_1"
        Me.Button1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1_1.Size = New System.Drawing.Size(350, 30)
        Me.Button1_1.TabIndex = 55
        Me.Button1_1.Text = "1346 Profil moule pignon"
        Me.Button1_1.UseVisualStyleBackColor = False
        '
        'Button1_2
        '
        Me.Button1_2.BackColor = System.Drawing.Color.Transparent
        Me.Button1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1_2.Location = New System.Drawing.Point(120, 460)
        Me.Button1_2.Name = "Button1_2"
        Me.Button1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1_2.Size = New System.Drawing.Size(350, 30)
        Me.Button1_2.TabIndex = 54
        Me.Button1_2.Text = "3625 défaut crée par découpe fil pour denture hélicoïdale"
        Me.Button1_2.UseVisualStyleBackColor = False
        '
        'Button2_1
        '
        Me.Button2_1.BackColor = System.Drawing.Color.Transparent
        Me.Button2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2_1.Location = New System.Drawing.Point(120, 460)
        Me.Button2_1.Name = "Button2_1"
        Me.Button2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2_1.Size = New System.Drawing.Size(350, 30)
        Me.Button2_1.TabIndex = 53
        Me.Button2_1.Text = "1348 Profil moule roue"
        Me.Button2_1.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.Controls.Add(Me.Button1_2)
        Me.Panel12.Controls.Add(Me.aff_wkt1_M)
        Me.Panel12.Controls.Add(Me.aff_Pz1_M)
        Me.Panel12.Controls.Add(Me.aff_x1_M)
        Me.Panel12.Controls.Add(Me.aff_wkn1_M)
        Me.Panel12.Controls.Add(Me.aff_sens1_M)
        Me.Panel12.Controls.Add(Me.aff_rf1_M)
        Me.Panel12.Controls.Add(Me.aff_k1_M)
        Me.Panel12.Controls.Add(Me.aff_ra1_M)
        Me.Panel12.Controls.Add(Me.aff_df1_M)
        Me.Panel12.Controls.Add(Me.aff_st1_M)
        Me.Panel12.Controls.Add(Me.aff_dp1_M)
        Me.Panel12.Controls.Add(Me.aff_da1_M)
        Me.Panel12.Controls.Add(Me.aff_sn1_M)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3040)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3044)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3046)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3042)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3026)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3028)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3034)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3046)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3044)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3040)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3022)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3034)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3020)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3028)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3018)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3026)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3016)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3042)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3014)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3016)
        Me.Panel12.Controls.Add(Me.affichage_texte1_1_3012)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3018)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3020)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3022)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3014)
        Me.Panel12.Controls.Add(Me.affichage_texte1_3012)
        Me.Panel12.Location = New System.Drawing.Point(731, 10)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(600, 500)
        Me.Panel12.TabIndex = 116
        '
        'aff_wkt1_M
        '
        Me.aff_wkt1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_wkt1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_wkt1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkt1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_wkt1_M.Location = New System.Drawing.Point(450, 230)
        Me.aff_wkt1_M.MaxLength = 0
        Me.aff_wkt1_M.Name = "aff_wkt1_M"
        Me.aff_wkt1_M.ReadOnly = True
        Me.aff_wkt1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkt1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkt1_M.TabIndex = 113
        '
        'aff_Pz1_M
        '
        Me.aff_Pz1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_Pz1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Pz1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Pz1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_Pz1_M.Location = New System.Drawing.Point(450, 290)
        Me.aff_Pz1_M.MaxLength = 0
        Me.aff_Pz1_M.Name = "aff_Pz1_M"
        Me.aff_Pz1_M.ReadOnly = True
        Me.aff_Pz1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Pz1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_Pz1_M.TabIndex = 115
        '
        'aff_x1_M
        '
        Me.aff_x1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_x1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_x1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_x1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_x1_M.Location = New System.Drawing.Point(450, 80)
        Me.aff_x1_M.MaxLength = 0
        Me.aff_x1_M.Name = "aff_x1_M"
        Me.aff_x1_M.ReadOnly = True
        Me.aff_x1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_x1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_x1_M.TabIndex = 108
        '
        'aff_wkn1_M
        '
        Me.aff_wkn1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_wkn1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_wkn1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkn1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_wkn1_M.Location = New System.Drawing.Point(450, 200)
        Me.aff_wkn1_M.MaxLength = 0
        Me.aff_wkn1_M.Name = "aff_wkn1_M"
        Me.aff_wkn1_M.ReadOnly = True
        Me.aff_wkn1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkn1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkn1_M.TabIndex = 112
        '
        'aff_sens1_M
        '
        Me.aff_sens1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_sens1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_sens1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_sens1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_sens1_M.Location = New System.Drawing.Point(450, 320)
        Me.aff_sens1_M.MaxLength = 0
        Me.aff_sens1_M.Name = "aff_sens1_M"
        Me.aff_sens1_M.ReadOnly = True
        Me.aff_sens1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_sens1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_sens1_M.TabIndex = 116
        '
        'aff_rf1_M
        '
        Me.aff_rf1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_rf1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rf1_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rf1_M.ForeColor = System.Drawing.Color.Black
        Me.aff_rf1_M.Location = New System.Drawing.Point(450, 380)
        Me.aff_rf1_M.MaxLength = 0
        Me.aff_rf1_M.Name = "aff_rf1_M"
        Me.aff_rf1_M.ReadOnly = True
        Me.aff_rf1_M.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rf1_M.Size = New System.Drawing.Size(100, 23)
        Me.aff_rf1_M.TabIndex = 118
        '
        'aff_k1_M
        '
        Me.aff_k1_M.BackColor = System.Drawing.Color.LemonChiffon
        Me.aff_k1_M.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
