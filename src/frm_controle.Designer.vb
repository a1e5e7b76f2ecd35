Partial Class frm_controle
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.image_icone1_2 = New System.Windows.Forms.PictureBox()
        Me.affichage_texte1_3980 = New System.Windows.Forms.Label()
        Me.aff_wkn1_max = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3981 = New System.Windows.Forms.Label()
        Me.aff_C2max_1 = New System.Windows.Forms.TextBox()
        Me.aff_C4max_1 = New System.Windows.Forms.TextBox()
        Me.aff_L1max_1 = New System.Windows.Forms.TextBox()
        Me.aff_C1max_1 = New System.Windows.Forms.TextBox()
        Me.aff_wkt1_max = New System.Windows.Forms.TextBox()
        Me.aff_dcmax_1 = New System.Windows.Forms.TextBox()
        Me.aff_tol_wk1_max = New System.Windows.Forms.ComboBox()
        Me.aff_wkn1_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3986 = New System.Windows.Forms.Label()
        Me.aff_C2min_1 = New System.Windows.Forms.TextBox()
        Me.aff_C4min_1 = New System.Windows.Forms.TextBox()
        Me.aff_L1min_1 = New System.Windows.Forms.TextBox()
        Me.aff_C1min_1 = New System.Windows.Forms.TextBox()
        Me.aff_wkt1_min = New System.Windows.Forms.TextBox()
        Me.aff_dcmin_1 = New System.Windows.Forms.TextBox()
        Me.aff_tol_wk1_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte1_3162 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3160 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3158 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3156 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3154 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3153 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3152 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3150 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3022 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3148 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3146 = New System.Windows.Forms.Label()
        Me.aff_C2_1 = New System.Windows.Forms.TextBox()
        Me.aff_C4_1 = New System.Windows.Forms.TextBox()
        Me.aff_L1_1 = New System.Windows.Forms.TextBox()
        Me.aff_C1_1 = New System.Windows.Forms.TextBox()
        Me.aff_dpigep1 = New System.Windows.Forms.TextBox()
        Me.aff_dpiget1 = New System.Windows.Forms.TextBox()
        Me.aff_wkt1 = New System.Windows.Forms.TextBox()
        Me.aff_wkn1 = New System.Windows.Forms.TextBox()
        Me.aff_dc_1 = New System.Windows.Forms.TextBox()
        Me.aff_nbkt1 = New System.Windows.Forms.TextBox()
        Me.aff_nbkp1 = New System.Windows.Forms.ComboBox()
        Me.affichage_texte1_3158 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3146 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3148 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3022 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3150 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3152 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3153 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3154 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3156 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3160 = New System.Windows.Forms.Label()
        Me.image_icone2_2 = New System.Windows.Forms.PictureBox()
        Me.aff_C2_2 = New System.Windows.Forms.TextBox()
        Me.aff_C4_2 = New System.Windows.Forms.TextBox()
        Me.aff_L1_2 = New System.Windows.Forms.TextBox()
        Me.aff_C1_2 = New System.Windows.Forms.TextBox()
        Me.aff_dpigep2 = New System.Windows.Forms.TextBox()
        Me.aff_dpiget2 = New System.Windows.Forms.TextBox()
        Me.aff_wkt2 = New System.Windows.Forms.TextBox()
        Me.aff_wkn2 = New System.Windows.Forms.TextBox()
        Me.aff_dc_2 = New System.Windows.Forms.TextBox()
        Me.aff_nbkt2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_1_3160 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3158 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3156 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3154 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3153 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3152 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3150 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3022 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3148 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3146 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3158 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3146 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3148 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3022 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3150 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3152 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3153 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3154 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3156 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3160 = New System.Windows.Forms.Label()
        Me.aff_nbkp2 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage0 = New System.Windows.Forms.TabPage()
        Me.GroupBox61 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1216 = New System.Windows.Forms.Label()
        Me.aff_qualite1 = New System.Windows.Forms.ComboBox()
        Me.aff_d1 = New System.Windows.Forms.TextBox()
        Me.aff_mn1 = New System.Windows.Forms.TextBox()
        Me.aff_b1 = New System.Windows.Forms.TextBox()
        Me.aff_Pt_fpT1 = New System.Windows.Forms.TextBox()
        Me.aff_Gd_FpT1 = New System.Windows.Forms.TextBox()
        Me.aff_fHalphaT1 = New System.Windows.Forms.TextBox()
        Me.aff_ffalphaT1 = New System.Windows.Forms.TextBox()
        Me.aff_Fr1 = New System.Windows.Forms.TextBox()
        Me.aff_FalphaT1 = New System.Windows.Forms.TextBox()
        Me.aff_fHbetaT1 = New System.Windows.Forms.TextBox()
        Me.aff_ffbetaT1 = New System.Windows.Forms.TextBox()
        Me.aff_Pt_fi1 = New System.Windows.Forms.TextBox()
        Me.aff_FbetaT1 = New System.Windows.Forms.TextBox()
        Me.aff_Gd_Fi1 = New System.Windows.Forms.TextBox()
        Me.GroupBox62 = New System.Windows.Forms.Panel()
        Me.affichage_texte51_1221 = New System.Windows.Forms.Label()
        Me.aff_qualite2 = New System.Windows.Forms.ComboBox()
        Me.aff_d2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte51_2_3966 = New System.Windows.Forms.Label()
        Me.aff_mn2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte51_2_3963 = New System.Windows.Forms.Label()
        Me.aff_b2 = New System.Windows.Forms.TextBox()
        Me.aff_Pt_fpT2 = New System.Windows.Forms.TextBox()
        Me.aff_Fr2 = New System.Windows.Forms.TextBox()
        Me.aff_Gd_FpT2 = New System.Windows.Forms.TextBox()
        Me.aff_Pt_fi2 = New System.Windows.Forms.TextBox()
        Me.aff_fHalphaT2 = New System.Windows.Forms.TextBox()
        Me.aff_Gd_Fi2 = New System.Windows.Forms.TextBox()
        Me.aff_ffalphaT2 = New System.Windows.Forms.TextBox()
        Me.aff_FalphaT2 = New System.Windows.Forms.TextBox()
        Me.aff_fHbetaT2 = New System.Windows.Forms.TextBox()
        Me.aff_ffbetaT2 = New System.Windows.Forms.TextBox()
        Me.aff_FbetaT2 = New System.Windows.Forms.TextBox()
        Me.Button_4 = New System.Windows.Forms.Button()
        Me.affichage_texte51_3959 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3969 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3969 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3971 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3971 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3970 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3970 = New System.Windows.Forms.Label()
        Me.GroupBox63 = New System.Windows.Forms.Panel()
        Me.affichage_texte51_3_3966 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3_3963 = New System.Windows.Forms.Label()
        Me.aff_Fr3 = New System.Windows.Forms.TextBox()
        Me.aff_Pt_fi3 = New System.Windows.Forms.TextBox()
        Me.aff_Gd_Fi3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte51_1222 = New System.Windows.Forms.Label()
        Me.aff_qualite3 = New System.Windows.Forms.ComboBox()
        Me.aff_d3 = New System.Windows.Forms.TextBox()
        Me.aff_mn3 = New System.Windows.Forms.TextBox()
        Me.aff_FbetaT3 = New System.Windows.Forms.TextBox()
        Me.aff_b3 = New System.Windows.Forms.TextBox()
        Me.aff_ffbetaT3 = New System.Windows.Forms.TextBox()
        Me.aff_Pt_fpT3 = New System.Windows.Forms.TextBox()
        Me.aff_fHbetaT3 = New System.Windows.Forms.TextBox()
        Me.aff_Gd_FpT3 = New System.Windows.Forms.TextBox()
        Me.aff_FalphaT3 = New System.Windows.Forms.TextBox()
        Me.aff_fHalphaT3 = New System.Windows.Forms.TextBox()
        Me.aff_ffalphaT3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte51_3968 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3968 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3967 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3967 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3966 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3966 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3965 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3965 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3964 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3964 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3963 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3963 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3962 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3962 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3961 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3961 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3048 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3048 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3002 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3002 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3034 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3034 = New System.Windows.Forms.Label()
        Me.affichage_texte51_3960 = New System.Windows.Forms.Label()
        Me.affichage_texte51_1_3960 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.image_icone1_1 = New System.Windows.Forms.PictureBox()
        Me.information1 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3012 = New System.Windows.Forms.Label()
        Me.aff_C_deport1_max = New System.Windows.Forms.TextBox()
        Me.aff_C_deport1 = New System.Windows.Forms.TextBox()
        Me.aff_C_deport1_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1_3012 = New System.Windows.Forms.Label()
        Me.chk_utilisation_tol_Wk1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.image_icone2_1 = New System.Windows.Forms.PictureBox()
        Me.information2 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3012 = New System.Windows.Forms.Label()
        Me.aff_C_deport2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_1_3012 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3980 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3986 = New System.Windows.Forms.Label()
        Me.aff_C_deport2_max = New System.Windows.Forms.TextBox()
        Me.aff_C_deport2_min = New System.Windows.Forms.TextBox()
        Me.chk_utilisation_tol_Wk2 = New System.Windows.Forms.CheckBox()
        Me.aff_wkn2_max = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_3981 = New System.Windows.Forms.Label()
        Me.aff_C2max_2 = New System.Windows.Forms.TextBox()
        Me.aff_C4max_2 = New System.Windows.Forms.TextBox()
        Me.aff_L1max_2 = New System.Windows.Forms.TextBox()
        Me.aff_C1max_2 = New System.Windows.Forms.TextBox()
        Me.aff_wkt2_max = New System.Windows.Forms.TextBox()
        Me.aff_dcmax_2 = New System.Windows.Forms.TextBox()
        Me.aff_tol_wk2_max = New System.Windows.Forms.ComboBox()
        Me.aff_wkn2_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_3982 = New System.Windows.Forms.Label()
        Me.aff_C2min_2 = New System.Windows.Forms.TextBox()
        Me.aff_C4min_2 = New System.Windows.Forms.TextBox()
        Me.aff_L1min_2 = New System.Windows.Forms.TextBox()
        Me.aff_C1min_2 = New System.Windows.Forms.TextBox()
        Me.aff_wkt2_min = New System.Windows.Forms.TextBox()
        Me.aff_dcmin_2 = New System.Windows.Forms.TextBox()
        Me.aff_tol_wk2_min = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.image_icone3_1 = New System.Windows.Forms.PictureBox()
        Me.information3 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3012 = New System.Windows.Forms.Label()
        Me.aff_C_deport3_max = New System.Windows.Forms.TextBox()
        Me.aff_C_deport3 = New System.Windows.Forms.TextBox()
        Me.aff_C_deport3_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1_3012 = New System.Windows.Forms.Label()
        Me.chk_utilisation_tol_Wk3 = New System.Windows.Forms.CheckBox()
        Me.image_icone3_2 = New System.Windows.Forms.PictureBox()
        Me.affichage_texte3_3980 = New System.Windows.Forms.Label()
        Me.aff_wkn3_max = New System.Windows.Forms.TextBox()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.affichage_texte3_3981 = New System.Windows.Forms.Label()
        Me.aff_C2max_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3160 = New System.Windows.Forms.Label()
        Me.aff_C4max_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3156 = New System.Windows.Forms.Label()
        Me.aff_L1max_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3154 = New System.Windows.Forms.Label()
        Me.aff_C1max_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3153 = New System.Windows.Forms.Label()
        Me.aff_wkt3_max = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3152 = New System.Windows.Forms.Label()
        Me.aff_dcmax_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3150 = New System.Windows.Forms.Label()
        Me.aff_tol_wk3_max = New System.Windows.Forms.ComboBox()
        Me.affichage_texte3_3020 = New System.Windows.Forms.Label()
        Me.aff_wkn3_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3022 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3148 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3986 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3146 = New System.Windows.Forms.Label()
        Me.aff_C2min_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3158 = New System.Windows.Forms.Label()
        Me.aff_C4min_3 = New System.Windows.Forms.TextBox()
        Me.aff_nbkp3 = New System.Windows.Forms.ComboBox()
        Me.aff_L1min_3 = New System.Windows.Forms.TextBox()
        Me.aff_nbkt3 = New System.Windows.Forms.TextBox()
        Me.aff_C1min_3 = New System.Windows.Forms.TextBox()
        Me.aff_dc_3 = New System.Windows.Forms.TextBox()
        Me.aff_wkt3_min = New System.Windows.Forms.TextBox()
        Me.aff_wkn3 = New System.Windows.Forms.TextBox()
        Me.aff_dcmin_3 = New System.Windows.Forms.TextBox()
        Me.aff_wkt3 = New System.Windows.Forms.TextBox()
        Me.aff_tol_wk3_min = New System.Windows.Forms.ComboBox()
        Me.aff_dpiget3 = New System.Windows.Forms.TextBox()
        Me.aff_dpigep3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1_3160 = New System.Windows.Forms.Label()
        Me.aff_C1_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1_3158 = New System.Windows.Forms.Label()
        Me.aff_L1_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1_3156 = New System.Windows.Forms.Label()
        Me.aff_C4_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1_3154 = New System.Windows.Forms.Label()
        Me.aff_C2_3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_1_3153 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3146 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3152 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3148 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3150 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3022 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.affichage_texte43_1508 = New System.Windows.Forms.Label()
        Me.affichage_texte43_1506 = New System.Windows.Forms.Label()
        Me.aff4_tol_wk3_max = New System.Windows.Forms.ComboBox()
        Me.aff4_tol_wk3_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte43_3680 = New System.Windows.Forms.Label()
        Me.image_icone4_3 = New System.Windows.Forms.PictureBox()
        Me.affichage_texte43_3990 = New System.Windows.Forms.Label()
        Me.aff4_Fi3 = New System.Windows.Forms.ComboBox()
        Me.aff4_TR3_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte431_3990 = New System.Windows.Forms.Label()
        Me.aff4_TR3_max = New System.Windows.Forms.TextBox()
        Me.aff4_TR3_moy = New System.Windows.Forms.TextBox()
        Me.affichage_texte43_3985 = New System.Windows.Forms.Label()
        Me.affichage_texte431_3985 = New System.Windows.Forms.Label()
        Me.affichage_texte43_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte43_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte43_3986 = New System.Windows.Forms.Label()
        Me.affichage_texte43_3984 = New System.Windows.Forms.Label()
        Me.aff4_x3_etalon = New System.Windows.Forms.ComboBox()
        Me.affichage_texte431_3984 = New System.Windows.Forms.Label()
        Me.affichage_texte43_3983 = New System.Windows.Forms.Label()
        Me.aff4_Z3_etalon = New System.Windows.Forms.ComboBox()
        Me.affichage_texte431_3983 = New System.Windows.Forms.Label()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte44_1221 = New System.Windows.Forms.Label()
        Me.aff4_distance_tete2 = New System.Windows.Forms.TextBox()
        Me.aff4_distance_pied2 = New System.Windows.Forms.TextBox()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte44_1216 = New System.Windows.Forms.Label()
        Me.aff4_distance_pied1 = New System.Windows.Forms.TextBox()
        Me.aff4_distance_tete1 = New System.Windows.Forms.TextBox()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte44_1222 = New System.Windows.Forms.Label()
        Me.aff4_distance_pied3 = New System.Windows.Forms.TextBox()
        Me.aff4_distance_tete3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte44_2396 = New System.Windows.Forms.Label()
        Me.affichage_texte44_2398 = New System.Windows.Forms.Label()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.affichage_texte42_1508 = New System.Windows.Forms.Label()
        Me.affichage_texte42_1506 = New System.Windows.Forms.Label()
        Me.aff4_tol_wk2_max = New System.Windows.Forms.ComboBox()
        Me.aff4_tol_wk2_min = New System.Windows.Forms.ComboBox()
        Me.aff4_st2_etalon = New System.Windows.Forms.TextBox()
        Me.affichage_texte421_3989 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3989 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3680 = New System.Windows.Forms.Label()
        Me.image_icone4_2 = New System.Windows.Forms.PictureBox()
        Me.affichage_texte42_3990 = New System.Windows.Forms.Label()
        Me.aff4_Fi2 = New System.Windows.Forms.ComboBox()
        Me.aff4_TR2_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte421_3990 = New System.Windows.Forms.Label()
        Me.aff4_TR2_max = New System.Windows.Forms.TextBox()
        Me.aff4_TR2_moy = New System.Windows.Forms.TextBox()
        Me.affichage_texte42_3985 = New System.Windows.Forms.Label()
        Me.affichage_texte421_3985 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3986 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3984 = New System.Windows.Forms.Label()
        Me.aff4_x2_etalon = New System.Windows.Forms.ComboBox()
        Me.affichage_texte421_3984 = New System.Windows.Forms.Label()
        Me.affichage_texte42_3983 = New System.Windows.Forms.Label()
        Me.aff4_Z2_etalon = New System.Windows.Forms.ComboBox()
        Me.affichage_texte421_3983 = New System.Windows.Forms.Label()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.affichage_texte41_1508 = New System.Windows.Forms.Label()
        Me.aff4_tol_wk1_max = New System.Windows.Forms.ComboBox()
        Me.aff4_tol_wk1_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte41_3680 = New System.Windows.Forms.Label()
        Me.image_icone4_1 = New System.Windows.Forms.PictureBox()
        Me.affichage_texte41_3990 = New System.Windows.Forms.Label()
        Me.aff4_Fi1 = New System.Windows.Forms.ComboBox()
        Me.aff4_TR1_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte411_3990 = New System.Windows.Forms.Label()
        Me.aff4_TR1_max = New System.Windows.Forms.TextBox()
        Me.aff4_TR1_moy = New System.Windows.Forms.TextBox()
        Me.affichage_texte41_3985 = New System.Windows.Forms.Label()
        Me.affichage_texte411_3985 = New System.Windows.Forms.Label()
        Me.affichage_texte41_1506 = New System.Windows.Forms.Label()
        Me.affichage_texte41_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte41_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte41_3986 = New System.Windows.Forms.Label()
        Me.affichage_texte41_3984 = New System.Windows.Forms.Label()
        Me.aff4_x1_etalon = New System.Windows.Forms.ComboBox()
        Me.affichage_texte411_3984 = New System.Windows.Forms.Label()
        Me.affichage_texte41_3983 = New System.Windows.Forms.Label()
        Me.aff4_Z1_etalon = New System.Windows.Forms.ComboBox()
        Me.affichage_texte411_3983 = New System.Windows.Forms.Label()
        CType(Me.image_icone1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_icone2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.image_icone1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.image_icone2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.image_icone3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image_icone3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        CType(Me.image_icone4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        CType(Me.image_icone4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox41.SuspendLayout()
        CType(Me.image_icone4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.Transparent
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(560, 470)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(300, 30)
        Me.Command1.TabIndex = 33
        Me.Command1.Text = "2350 Affichage pige sur profil pignon"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.Transparent
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(560, 470)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(300, 30)
        Me.Command2.TabIndex = 35
        Me.Command2.Text = "2360 Affichage pige sur profil roue"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'image_icone1_2
        '
        Me.image_icone1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.image_icone1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.image_icone1_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.image_icone1_2.Location = New System.Drawing.Point(20, 100)
        Me.image_icone1_2.Name = "image_icone1_2"
        Me.image_icone1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.image_icone1_2.Size = New System.Drawing.Size(60, 60)
        Me.image_icone1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.image_icone1_2.TabIndex = 213
        Me.image_icone1_2.TabStop = False
        '
        'affichage_texte1_3980
        '
        Me.affichage_texte1_3980.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3980.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3980.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3980.Location = New System.Drawing.Point(500, 80)
        Me.affichage_texte1_3980.Name = "affichage_texte1_3980"
        Me.affichage_texte1_3980.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3980.Size = New System.Drawing.Size(140, 20)
        Me.affichage_texte1_3980.TabIndex = 234
        Me.affichage_texte1_3980.Text = "3980cote nominale"
        Me.affichage_texte1_3980.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_wkn1_max
        '
        Me.aff_wkn1_max.AcceptsReturn = True
        Me.aff_wkn1_max.BackColor = System.Drawing.Color.White
        Me.aff_wkn1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkn1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkn1_max.ForeColor = System.Drawing.Color.Black
        Me.aff_wkn1_max.Location = New System.Drawing.Point(690, 130)
        Me.aff_wkn1_max.MaxLength = 0
        Me.aff_wkn1_max.Name = "aff_wkn1_max"
        Me.aff_wkn1_max.ReadOnly = True
        Me.aff_wkn1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkn1_max.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkn1_max.TabIndex = 233
        '
        'affichage_texte1_3981
        '
        Me.affichage_texte1_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3981.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3981.Location = New System.Drawing.Point(680, 80)
        Me.affichage_texte1_3981.Name = "affichage_texte1_3981"
        Me.affichage_texte1_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3981.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte1_3981.TabIndex = 232
        Me.affichage_texte1_3981.Text = "3981 sup"
        Me.affichage_texte1_3981.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_C2max_1
        '
        Me.aff_C2max_1.AcceptsReturn = True
        Me.aff_C2max_1.BackColor = System.Drawing.Color.White
        Me.aff_C2max_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2max_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2max_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C2max_1.Location = New System.Drawing.Point(690, 290)
        Me.aff_C2max_1.MaxLength = 0
        Me.aff_C2max_1.Name = "aff_C2max_1"
        Me.aff_C2max_1.ReadOnly = True
        Me.aff_C2max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2max_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C2max_1.TabIndex = 231
        '
        'aff_C4max_1
        '
        Me.aff_C4max_1.AcceptsReturn = True
        Me.aff_C4max_1.BackColor = System.Drawing.Color.White
        Me.aff_C4max_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C4max_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C4max_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C4max_1.Location = New System.Drawing.Point(690, 320)
        Me.aff_C4max_1.MaxLength = 0
        Me.aff_C4max_1.Name = "aff_C4max_1"
        Me.aff_C4max_1.ReadOnly = True
        Me.aff_C4max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C4max_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C4max_1.TabIndex = 230
        '
        'aff_L1max_1
        '
        Me.aff_L1max_1.AcceptsReturn = True
        Me.aff_L1max_1.BackColor = System.Drawing.Color.White
        Me.aff_L1max_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_L1max_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_L1max_1.ForeColor = System.Drawing.Color.Black
        Me.aff_L1max_1.Location = New System.Drawing.Point(690, 350)
        Me.aff_L1max_1.MaxLength = 0
        Me.aff_L1max_1.Name = "aff_L1max_1"
        Me.aff_L1max_1.ReadOnly = True
        Me.aff_L1max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_L1max_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_L1max_1.TabIndex = 229
        '
        'aff_C1max_1
        '
        Me.aff_C1max_1.AcceptsReturn = True
        Me.aff_C1max_1.BackColor = System.Drawing.Color.White
        Me.aff_C1max_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1max_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1max_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C1max_1.Location = New System.Drawing.Point(690, 260)
        Me.aff_C1max_1.MaxLength = 0
        Me.aff_C1max_1.Name = "aff_C1max_1"
        Me.aff_C1max_1.ReadOnly = True
        Me.aff_C1max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1max_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C1max_1.TabIndex = 228
        '
        'aff_wkt1_max
        '
        Me.aff_wkt1_max.AcceptsReturn = True
        Me.aff_wkt1_max.BackColor = System.Drawing.Color.White
        Me.aff_wkt1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkt1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkt1_max.ForeColor = System.Drawing.Color.Black
        Me.aff_wkt1_max.Location = New System.Drawing.Point(690, 160)
        Me.aff_wkt1_max.MaxLength = 0
        Me.aff_wkt1_max.Name = "aff_wkt1_max"
        Me.aff_wkt1_max.ReadOnly = True
        Me.aff_wkt1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkt1_max.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkt1_max.TabIndex = 227
        '
        'aff_dcmax_1
        '
        Me.aff_dcmax_1.AcceptsReturn = True
        Me.aff_dcmax_1.BackColor = System.Drawing.Color.White
        Me.aff_dcmax_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dcmax_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dcmax_1.ForeColor = System.Drawing.Color.Black
        Me.aff_dcmax_1.Location = New System.Drawing.Point(690, 380)
        Me.aff_dcmax_1.MaxLength = 0
        Me.aff_dcmax_1.Name = "aff_dcmax_1"
        Me.aff_dcmax_1.ReadOnly = True
        Me.aff_dcmax_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dcmax_1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_dcmax_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_dcmax_1.TabIndex = 226
        Me.aff_dcmax_1.Visible = False
        Me.aff_dcmax_1.WordWrap = False
        '
        'aff_tol_wk1_max
        '
        Me.aff_tol_wk1_max.BackColor = System.Drawing.Color.White
        Me.aff_tol_wk1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_tol_wk1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_tol_wk1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_tol_wk1_max.Location = New System.Drawing.Point(690, 100)
        Me.aff_tol_wk1_max.Name = "aff_tol_wk1_max"
        Me.aff_tol_wk1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_tol_wk1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_tol_wk1_max.TabIndex = 225
        Me.aff_tol_wk1_max.Text = "0"
        '
        'aff_wkn1_min
        '
        Me.aff_wkn1_min.AcceptsReturn = True
        Me.aff_wkn1_min.BackColor = System.Drawing.Color.White
        Me.aff_wkn1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkn1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkn1_min.ForeColor = System.Drawing.Color.Black
        Me.aff_wkn1_min.Location = New System.Drawing.Point(810, 130)
        Me.aff_wkn1_min.MaxLength = 0
        Me.aff_wkn1_min.Name = "aff_wkn1_min"
        Me.aff_wkn1_min.ReadOnly = True
        Me.aff_wkn1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkn1_min.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkn1_min.TabIndex = 224
        '
        'affichage_texte1_3982
        '
        Me.affichage_texte1_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_3982.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3982.Location = New System.Drawing.Point(800, 80)
        Me.affichage_texte1_3982.Name = "affichage_texte1_3982"
        Me.affichage_texte1_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3982.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte1_3982.TabIndex = 223
        Me.affichage_texte1_3982.Text = "3982 inf"
        Me.affichage_texte1_3982.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_3986
        '
        Me.affichage_texte1_3986.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3986.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3986.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3986.Location = New System.Drawing.Point(90, 100)
        Me.affichage_texte1_3986.Name = "affichage_texte1_3986"
        Me.affichage_texte1_3986.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3986.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3986.TabIndex = 222
        Me.affichage_texte1_3986.Text = "3986/88 tolerance sur Wkn ou sn"
        Me.affichage_texte1_3986.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aff_C2min_1
        '
        Me.aff_C2min_1.AcceptsReturn = True
        Me.aff_C2min_1.BackColor = System.Drawing.Color.White
        Me.aff_C2min_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2min_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2min_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C2min_1.Location = New System.Drawing.Point(810, 290)
        Me.aff_C2min_1.MaxLength = 0
        Me.aff_C2min_1.Name = "aff_C2min_1"
        Me.aff_C2min_1.ReadOnly = True
        Me.aff_C2min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2min_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C2min_1.TabIndex = 221
        '
        'aff_C4min_1
        '
        Me.aff_C4min_1.AcceptsReturn = True
        Me.aff_C4min_1.BackColor = System.Drawing.Color.White
        Me.aff_C4min_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C4min_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C4min_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C4min_1.Location = New System.Drawing.Point(810, 320)
        Me.aff_C4min_1.MaxLength = 0
        Me.aff_C4min_1.Name = "aff_C4min_1"
        Me.aff_C4min_1.ReadOnly = True
        Me.aff_C4min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C4min_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C4min_1.TabIndex = 220
        '
        'aff_L1min_1
        '
        Me.aff_L1min_1.AcceptsReturn = True
        Me.aff_L1min_1.BackColor = System.Drawing.Color.White
        Me.aff_L1min_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_L1min_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_L1min_1.ForeColor = System.Drawing.Color.Black
        Me.aff_L1min_1.Location = New System.Drawing.Point(810, 350)
        Me.aff_L1min_1.MaxLength = 0
        Me.aff_L1min_1.Name = "aff_L1min_1"
        Me.aff_L1min_1.ReadOnly = True
        Me.aff_L1min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_L1min_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_L1min_1.TabIndex = 219
        '
        'aff_C1min_1
        '
        Me.aff_C1min_1.AcceptsReturn = True
        Me.aff_C1min_1.BackColor = System.Drawing.Color.White
        Me.aff_C1min_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1min_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1min_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C1min_1.Location = New System.Drawing.Point(810, 260)
        Me.aff_C1min_1.MaxLength = 0
        Me.aff_C1min_1.Name = "aff_C1min_1"
        Me.aff_C1min_1.ReadOnly = True
        Me.aff_C1min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1min_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C1min_1.TabIndex = 218
        '
        'aff_wkt1_min
        '
        Me.aff_wkt1_min.AcceptsReturn = True
        Me.aff_wkt1_min.BackColor = System.Drawing.Color.White
        Me.aff_wkt1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkt1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkt1_min.ForeColor = System.Drawing.Color.Black
        Me.aff_wkt1_min.Location = New System.Drawing.Point(810, 160)
        Me.aff_wkt1_min.MaxLength = 0
        Me.aff_wkt1_min.Name = "aff_wkt1_min"
        Me.aff_wkt1_min.ReadOnly = True
        Me.aff_wkt1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkt1_min.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkt1_min.TabIndex = 217
        '
        'aff_dcmin_1
        '
        Me.aff_dcmin_1.AcceptsReturn = True
        Me.aff_dcmin_1.BackColor = System.Drawing.Color.White
        Me.aff_dcmin_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dcmin_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dcmin_1.ForeColor = System.Drawing.Color.Black
        Me.aff_dcmin_1.Location = New System.Drawing.Point(810, 380)
        Me.aff_dcmin_1.MaxLength = 0
        Me.aff_dcmin_1.Name = "aff_dcmin_1"
        Me.aff_dcmin_1.ReadOnly = True
        Me.aff_dcmin_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dcmin_1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_dcmin_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_dcmin_1.TabIndex = 216
        Me.aff_dcmin_1.Visible = False
        Me.aff_dcmin_1.WordWrap = False
        '
        'aff_tol_wk1_min
        '
        Me.aff_tol_wk1_min.BackColor = System.Drawing.Color.White
        Me.aff_tol_wk1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_tol_wk1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_tol_wk1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_tol_wk1_min.Location = New System.Drawing.Point(810, 100)
        Me.aff_tol_wk1_min.Name = "aff_tol_wk1_min"
        Me.aff_tol_wk1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_tol_wk1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_tol_wk1_min.TabIndex = 215
        Me.aff_tol_wk1_min.Text = "0"
        '
        'affichage_texte1_3162
        '
        Me.affichage_texte1_3162.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3162.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3162.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_3162.Location = New System.Drawing.Point(90, 480)
        Me.affichage_texte1_3162.Name = "affichage_texte1_3162"
        Me.affichage_texte1_3162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3162.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte1_3162.TabIndex = 212
        Me.affichage_texte1_3162.Text = "3162 Cote sur  pige"
        Me.affichage_texte1_3162.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'affichage_texte1_1_3160
        '
        Me.affichage_texte1_1_3160.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3160.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3160.Location = New System.Drawing.Point(450, 380)
        Me.affichage_texte1_1_3160.Name = "affichage_texte1_1_3160"
        Me.affichage_texte1_1_3160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3160.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3160.TabIndex = 211
        Me.affichage_texte1_1_3160.Text = "q"
        Me.affichage_texte1_1_3160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.affichage_texte1_1_3160.Visible = False
        '
        'affichage_texte1_1_3158
        '
        Me.affichage_texte1_1_3158.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3158.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3158.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3158.Location = New System.Drawing.Point(450, 320)
        Me.affichage_texte1_1_3158.Name = "affichage_texte1_1_3158"
        Me.affichage_texte1_1_3158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3158.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3158.TabIndex = 209
        Me.affichage_texte1_1_3158.Text = "C4"
        Me.affichage_texte1_1_3158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3156
        '
        Me.affichage_texte1_1_3156.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3156.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3156.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3156.Location = New System.Drawing.Point(450, 290)
        Me.affichage_texte1_1_3156.Name = "affichage_texte1_1_3156"
        Me.affichage_texte1_1_3156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3156.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3156.TabIndex = 208
        Me.affichage_texte1_1_3156.Text = "C2"
        Me.affichage_texte1_1_3156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3154
        '
        Me.affichage_texte1_1_3154.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3154.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3154.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3154.Location = New System.Drawing.Point(450, 260)
        Me.affichage_texte1_1_3154.Name = "affichage_texte1_1_3154"
        Me.affichage_texte1_1_3154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3154.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3154.TabIndex = 207
        Me.affichage_texte1_1_3154.Text = "C1"
        Me.affichage_texte1_1_3154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3153
        '
        Me.affichage_texte1_1_3153.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3153.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3153.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3153.Location = New System.Drawing.Point(450, 350)
        Me.affichage_texte1_1_3153.Name = "affichage_texte1_1_3153"
        Me.affichage_texte1_1_3153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3153.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3153.TabIndex = 206
        Me.affichage_texte1_1_3153.Text = "L"
        Me.affichage_texte1_1_3153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3152
        '
        Me.affichage_texte1_1_3152.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3152.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3152.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3152.Location = New System.Drawing.Point(450, 230)
        Me.affichage_texte1_1_3152.Name = "affichage_texte1_1_3152"
        Me.affichage_texte1_1_3152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3152.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3152.TabIndex = 205
        Me.affichage_texte1_1_3152.Text = "d'"
        Me.affichage_texte1_1_3152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3150
        '
        Me.affichage_texte1_1_3150.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3150.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3150.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3150.Location = New System.Drawing.Point(450, 200)
        Me.affichage_texte1_1_3150.Name = "affichage_texte1_1_3150"
        Me.affichage_texte1_1_3150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3150.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3150.TabIndex = 204
        Me.affichage_texte1_1_3150.Text = "d"
        Me.affichage_texte1_1_3150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3022
        '
        Me.affichage_texte1_1_3022.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3022.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3022.Location = New System.Drawing.Point(450, 160)
        Me.affichage_texte1_1_3022.Name = "affichage_texte1_1_3022"
        Me.affichage_texte1_1_3022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3022.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3022.TabIndex = 203
        Me.affichage_texte1_1_3022.Text = "Wkt"
        Me.affichage_texte1_1_3022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3020
        '
        Me.affichage_texte1_1_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3020.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3020.Location = New System.Drawing.Point(450, 130)
        Me.affichage_texte1_1_3020.Name = "affichage_texte1_1_3020"
        Me.affichage_texte1_1_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3020.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3020.TabIndex = 202
        Me.affichage_texte1_1_3020.Text = "Wkn"
        Me.affichage_texte1_1_3020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3148
        '
        Me.affichage_texte1_1_3148.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3148.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3148.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3148.Location = New System.Drawing.Point(450, 50)
        Me.affichage_texte1_1_3148.Name = "affichage_texte1_1_3148"
        Me.affichage_texte1_1_3148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3148.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3148.TabIndex = 201
        Me.affichage_texte1_1_3148.Text = "k'"
        Me.affichage_texte1_1_3148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'affichage_texte1_1_3146
        '
        Me.affichage_texte1_1_3146.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_1_3146.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte1_1_3146.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte1_1_3146.Location = New System.Drawing.Point(450, 20)
        Me.affichage_texte1_1_3146.Name = "affichage_texte1_1_3146"
        Me.affichage_texte1_1_3146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_1_3146.Size = New System.Drawing.Size(60, 20)
        Me.affichage_texte1_1_3146.TabIndex = 200
        Me.affichage_texte1_1_3146.Text = "k"
        Me.affichage_texte1_1_3146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'aff_C2_1
        '
        Me.aff_C2_1.AcceptsReturn = True
        Me.aff_C2_1.BackColor = System.Drawing.Color.White
        Me.aff_C2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C2_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C2_1.Location = New System.Drawing.Point(520, 290)
        Me.aff_C2_1.MaxLength = 0
        Me.aff_C2_1.Name = "aff_C2_1"
        Me.aff_C2_1.ReadOnly = True
        Me.aff_C2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C2_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C2_1.TabIndex = 199
        '
        'aff_C4_1
        '
        Me.aff_C4_1.AcceptsReturn = True
        Me.aff_C4_1.BackColor = System.Drawing.Color.White
        Me.aff_C4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C4_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C4_1.Location = New System.Drawing.Point(520, 320)
        Me.aff_C4_1.MaxLength = 0
        Me.aff_C4_1.Name = "aff_C4_1"
        Me.aff_C4_1.ReadOnly = True
        Me.aff_C4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C4_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C4_1.TabIndex = 198
        '
        'aff_L1_1
        '
        Me.aff_L1_1.AcceptsReturn = True
        Me.aff_L1_1.BackColor = System.Drawing.Color.White
        Me.aff_L1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_L1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_L1_1.ForeColor = System.Drawing.Color.Black
        Me.aff_L1_1.Location = New System.Drawing.Point(520, 350)
        Me.aff_L1_1.MaxLength = 0
        Me.aff_L1_1.Name = "aff_L1_1"
        Me.aff_L1_1.ReadOnly = True
        Me.aff_L1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_L1_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_L1_1.TabIndex = 197
        '
        'aff_C1_1
        '
        Me.aff_C1_1.AcceptsReturn = True
        Me.aff_C1_1.BackColor = System.Drawing.Color.White
        Me.aff_C1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_C1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_C1_1.ForeColor = System.Drawing.Color.Black
        Me.aff_C1_1.Location = New System.Drawing.Point(520, 260)
        Me.aff_C1_1.MaxLength = 0
        Me.aff_C1_1.Name = "aff_C1_1"
        Me.aff_C1_1.ReadOnly = True
        Me.aff_C1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_C1_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_C1_1.TabIndex = 196
        '
        'aff_dpigep1
        '
        Me.aff_dpigep1.AcceptsReturn = True
        Me.aff_dpigep1.BackColor = System.Drawing.Color.White
        Me.aff_dpigep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_dpigep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dpigep1.ForeColor = System.Drawing.Color.Blue
        Me.aff_dpigep1.Location = New System.Drawing.Point(520, 230)
        Me.aff_dpigep1.MaxLength = 0
        Me.aff_dpigep1.Name = "aff_dpigep1"
        Me.aff_dpigep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dpigep1.Size = New System.Drawing.Size(100, 23)
        Me.aff_dpigep1.TabIndex = 195
        Me.aff_dpigep1.Text = "2"
        '
        'aff_dpiget1
        '
        Me.aff_dpiget1.AcceptsReturn = True
        Me.aff_dpiget1.BackColor = System.Drawing.Color.White
        Me.aff_dpiget1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_dpiget1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dpiget1.ForeColor = System.Drawing.Color.Black
        Me.aff_dpiget1.Location = New System.Drawing.Point(520, 200)
        Me.aff_dpiget1.MaxLength = 0
        Me.aff_dpiget1.Name = "aff_dpiget1"
        Me.aff_dpiget1.ReadOnly = True
        Me.aff_dpiget1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dpiget1.Size = New System.Drawing.Size(100, 23)
        Me.aff_dpiget1.TabIndex = 194
        '
        'aff_wkt1
        '
        Me.aff_wkt1.AcceptsReturn = True
        Me.aff_wkt1.BackColor = System.Drawing.Color.White
        Me.aff_wkt1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkt1.ForeColor = System.Drawing.Color.Black
        Me.aff_wkt1.Location = New System.Drawing.Point(520, 160)
        Me.aff_wkt1.MaxLength = 0
        Me.aff_wkt1.Name = "aff_wkt1"
        Me.aff_wkt1.ReadOnly = True
        Me.aff_wkt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkt1.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkt1.TabIndex = 193
        '
        'aff_wkn1
        '
        Me.aff_wkn1.AcceptsReturn = True
        Me.aff_wkn1.BackColor = System.Drawing.Color.White
        Me.aff_wkn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wkn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wkn1.ForeColor = System.Drawing.Color.Black
        Me.aff_wkn1.Location = New System.Drawing.Point(520, 130)
        Me.aff_wkn1.MaxLength = 0
        Me.aff_wkn1.Name = "aff_wkn1"
        Me.aff_wkn1.ReadOnly = True
        Me.aff_wkn1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wkn1.Size = New System.Drawing.Size(100, 23)
        Me.aff_wkn1.TabIndex = 192
        '
        'aff_dc_1
        '
        Me.aff_dc_1.AcceptsReturn = True
        Me.aff_dc_1.BackColor = System.Drawing.Color.White
        Me.aff_dc_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_dc_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_dc_1.ForeColor = System.Drawing.Color.Black
        Me.aff_dc_1.Location = New System.Drawing.Point(520, 380)
        Me.aff_dc_1.MaxLength = 0
        Me.aff_dc_1.Name = "aff_dc_1"
        Me.aff_dc_1.ReadOnly = True
        Me.aff_dc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_dc_1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.aff_dc_1.Size = New System.Drawing.Size(100, 23)
        Me.aff_dc_1.TabIndex = 191
        Me.aff_dc_1.Visible = False
        Me.aff_dc_1.WordWrap = False
        '
        'aff_nbkt1
        '
        Me.aff_nbkt1.AcceptsReturn = True
        Me.aff_nbkt1.BackColor = System.Drawing.Color.White
        Me.aff_nbkt1.Cursor = System.Windows.Forms.Cursors.IBeam
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
