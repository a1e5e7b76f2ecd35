Partial Class frm_tolerance
    Inherits System.Windows.Forms.Form

#Region "Requis par le Concepteur Windows Form "
    ' REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1_0 = New System.Windows.Forms.GroupBox()
        Me.aff_a1_min = New System.Windows.Forms.ComboBox()
        Me.aff_a1_max = New System.Windows.Forms.ComboBox()
        Me.affichage_texte0_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte0_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte0_3052 = New System.Windows.Forms.Label()
        Me.GroupBox1_3 = New System.Windows.Forms.GroupBox()
        Me.Panel1_3 = New System.Windows.Forms.Panel()
        Me.affichage_texte3_3992 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3930 = New System.Windows.Forms.Label()
        Me.aff_d_ales3_max = New System.Windows.Forms.ComboBox()
        Me.aff_d_axe3_max = New System.Windows.Forms.ComboBox()
        Me.aff_d_ales3 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.aff_d_ales3_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte3_3994 = New System.Windows.Forms.Label()
        Me.aff_d_axe3_min = New System.Windows.Forms.ComboBox()
        Me.aff_d_axe3 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3925 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3972 = New System.Windows.Forms.Label()
        Me.aff_wk3_min = New System.Windows.Forms.ComboBox()
        Me.aff_qualite_Fi3 = New System.Windows.Forms.ComboBox()
        Me.aff_wk3_max = New System.Windows.Forms.ComboBox()
        Me.aff_df3_min = New System.Windows.Forms.ComboBox()
        Me.aff_da3_min = New System.Windows.Forms.ComboBox()
        Me.aff_df3_max = New System.Windows.Forms.ComboBox()
        Me.aff_da3_max = New System.Windows.Forms.ComboBox()
        Me.aff_Fi3 = New System.Windows.Forms.ComboBox()
        Me.affichage_texte31_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte31_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte33_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3026 = New System.Windows.Forms.Label()
        Me.affichage_texte33_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3990 = New System.Windows.Forms.Label()
        Me.affichage_texte32_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3028 = New System.Windows.Forms.Label()
        Me.affichage_texte32_3981 = New System.Windows.Forms.Label()
        Me.GroupBox1_1 = New System.Windows.Forms.GroupBox()
        Me.Panel1_1 = New System.Windows.Forms.Panel()
        Me.affichage_texte1_3992 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3930 = New System.Windows.Forms.Label()
        Me.aff_d_ales1_max = New System.Windows.Forms.ComboBox()
        Me.aff_d_axe1_max = New System.Windows.Forms.ComboBox()
        Me.aff_d_ales1 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.aff_d_ales1_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte1_3994 = New System.Windows.Forms.Label()
        Me.aff_d_axe1_min = New System.Windows.Forms.ComboBox()
        Me.aff_d_axe1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3925 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3020 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3972 = New System.Windows.Forms.Label()
        Me.aff_wk1_min = New System.Windows.Forms.ComboBox()
        Me.aff_qualite_Fi1 = New System.Windows.Forms.ComboBox()
        Me.aff_wk1_max = New System.Windows.Forms.ComboBox()
        Me.aff_df1_min = New System.Windows.Forms.ComboBox()
        Me.aff_da1_min = New System.Windows.Forms.ComboBox()
        Me.aff_df1_max = New System.Windows.Forms.ComboBox()
        Me.aff_da1_max = New System.Windows.Forms.ComboBox()
        Me.aff_Fi1 = New System.Windows.Forms.ComboBox()
        Me.affichage_texte11_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte11_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte13_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3026 = New System.Windows.Forms.Label()
        Me.affichage_texte13_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3990 = New System.Windows.Forms.Label()
        Me.affichage_texte12_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3028 = New System.Windows.Forms.Label()
        Me.affichage_texte12_3981 = New System.Windows.Forms.Label()
        Me.GroupBox1_2 = New System.Windows.Forms.GroupBox()
        Me.Panel1_2 = New System.Windows.Forms.Panel()
        Me.affichage_texte2_3930 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3994 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.aff_d_ales2 = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_3992 = New System.Windows.Forms.Label()
        Me.aff_d_ales2_max = New System.Windows.Forms.ComboBox()
        Me.aff_d_axe2 = New System.Windows.Forms.TextBox()
        Me.aff_d_axe2_max = New System.Windows.Forms.ComboBox()
        Me.aff_d_ales2_min = New System.Windows.Forms.ComboBox()
        Me.aff_d_axe2_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte2_3020 = New System.Windows.Forms.Label()
        Me.aff_Fi2 = New System.Windows.Forms.ComboBox()
        Me.affichage_texte2_3972 = New System.Windows.Forms.Label()
        Me.aff_qualite_Fi2 = New System.Windows.Forms.ComboBox()
        Me.aff_da2_max = New System.Windows.Forms.ComboBox()
        Me.aff_df2_max = New System.Windows.Forms.ComboBox()
        Me.aff_da2_min = New System.Windows.Forms.ComboBox()
        Me.aff_df2_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte2_3925 = New System.Windows.Forms.Label()
        Me.aff_wk2_max = New System.Windows.Forms.ComboBox()
        Me.aff_wk2_min = New System.Windows.Forms.ComboBox()
        Me.affichage_texte22_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte22_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte23_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte23_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte21_3981 = New System.Windows.Forms.Label()
        Me.affichage_texte21_3982 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3026 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3990 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3028 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel2_1 = New System.Windows.Forms.Panel()
        Me.RadioButton2_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2_1 = New System.Windows.Forms.GroupBox()
        Me.aff_temp_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3720 = New System.Windows.Forms.Label()
        Me.affichage_texte_3720 = New System.Windows.Forms.Label()
        Me.affichage_texte_3710 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3710 = New System.Windows.Forms.Label()
        Me.aff_temp_max = New System.Windows.Forms.TextBox()
        Me.Panel2_2 = New System.Windows.Forms.Panel()
        Me.GroupBox2_2 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte3_1_3755 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3755 = New System.Windows.Forms.Label()
        Me.aff_dilatation_3 = New System.Windows.Forms.TextBox()
        Me.aff_dilatation_1 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_1_3755 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3755 = New System.Windows.Forms.Label()
        Me.affichage_texte0_1_3755 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3755 = New System.Windows.Forms.Label()
        Me.affichage_texte0_3755 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3755 = New System.Windows.Forms.Label()
        Me.aff_dilatation_0 = New System.Windows.Forms.TextBox()
        Me.aff_dilatation_2 = New System.Windows.Forms.TextBox()
        Me.GroupBox2_3 = New System.Windows.Forms.GroupBox()
        Me.aff_reprise_humidite_3_RH100 = New System.Windows.Forms.TextBox()
        Me.aff_reprise_humidite_3_RH50 = New System.Windows.Forms.TextBox()
        Me.affichage_texte3_3760 = New System.Windows.Forms.Label()
        Me.affichage_texte3_3790 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3760 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1_3790 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3760 = New System.Windows.Forms.Label()
        Me.affichage_texte0_3760 = New System.Windows.Forms.Label()
        Me.aff_reprise_humidite_2_RH100 = New System.Windows.Forms.TextBox()
        Me.affichage_texte0_3790 = New System.Windows.Forms.Label()
        Me.aff_reprise_humidite_0_RH50 = New System.Windows.Forms.TextBox()
        Me.affichage_texte0_1_3760 = New System.Windows.Forms.Label()
        Me.aff_reprise_humidite_2_RH50 = New System.Windows.Forms.TextBox()
        Me.affichage_texte0_1_3790 = New System.Windows.Forms.Label()
        Me.aff_reprise_humidite_0_RH100 = New System.Windows.Forms.TextBox()
        Me.affichage_texte2_3760 = New System.Windows.Forms.Label()
        Me.aff_reprise_humidite_1_RH100 = New System.Windows.Forms.TextBox()
        Me.affichage_texte1_3790 = New System.Windows.Forms.Label()
        Me.aff_reprise_humidite_1_RH50 = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3820 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3790 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3790 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3760 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1_3760 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1_3790 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel3_1 = New System.Windows.Forms.Panel()
        Me.Panel3_2 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.RadioButton3_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3_1 = New System.Windows.Forms.RadioButton()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.GroupBox3_1 = New System.Windows.Forms.GroupBox()
        Me.Rbt_Tmax_RH0 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tmin_RH0 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tmin_RH50 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tmax_RH50 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tmin_RH100 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tmax_RH100 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tamb_RH0 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tamb_RH100 = New System.Windows.Forms.RadioButton()
        Me.Rbt_Tamb_RH50 = New System.Windows.Forms.RadioButton()
        Me.affichage_texte_3957 = New System.Windows.Forms.Label()
        Me.affichage_texte_3956 = New System.Windows.Forms.Label()
        Me.affichage_texte_3955 = New System.Windows.Forms.Label()
        Me.GroupBox3_0 = New System.Windows.Forms.GroupBox()
        Me.affichage_texte1_3999 = New System.Windows.Forms.Label()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.affichage_texte4_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte4_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte_3400 = New System.Windows.Forms.Label()
        Me.aff_sigmaF2_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF1_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF2_moy = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF1_moy = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF2_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_sigmaF1_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_aw_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_a_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_aw_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_a_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_aw_moy = New System.Windows.Forms.TextBox()
        Me.aff_a_moy = New System.Windows.Forms.TextBox()
        Me.aff_aw_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_a_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_aw_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_a_arith_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3054 = New System.Windows.Forms.Label()
        Me.affichage_texte_3050 = New System.Windows.Forms.Label()
        Me.aff_gs2_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_gs1_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_jfd2_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_jfd1_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_jrap2_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_jrap1_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_jb_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_epsG_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_epsA_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_inter_arith_max = New System.Windows.Forms.TextBox()
        Me.aff_gs2_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_gs1_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_jfd2_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_jfd1_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_jrap2_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_jrap1_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_jb_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_epsG_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_epsA_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_inter_stat_max = New System.Windows.Forms.TextBox()
        Me.aff_gs2_moy = New System.Windows.Forms.TextBox()
        Me.aff_gs1_moy = New System.Windows.Forms.TextBox()
        Me.aff_jfd2_moy = New System.Windows.Forms.TextBox()
        Me.aff_jfd1_moy = New System.Windows.Forms.TextBox()
        Me.aff_jrap2_moy = New System.Windows.Forms.TextBox()
        Me.aff_jrap1_moy = New System.Windows.Forms.TextBox()
        Me.aff_jb_moy = New System.Windows.Forms.TextBox()
        Me.aff_epsG_moy = New System.Windows.Forms.TextBox()
        Me.aff_epsA_moy = New System.Windows.Forms.TextBox()
        Me.aff_inter_moy = New System.Windows.Forms.TextBox()
        Me.aff_gs2_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_gs1_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_jfd2_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_jfd1_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_jrap2_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_jrap1_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_jb_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_epsG_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_epsA_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_inter_stat_min = New System.Windows.Forms.TextBox()
        Me.aff_gs2_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_gs1_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_jfd2_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_jfd1_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_jrap2_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_jrap1_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_jb_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_epsG_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_epsA_arith_min = New System.Windows.Forms.TextBox()
        Me.aff_inter_arith_min = New System.Windows.Forms.TextBox()
        Me.affichage_texte_3996 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3997 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3995 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte3_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte1_1216 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3999 = New System.Windows.Forms.Label()
        Me.affichage_texte2_3998 = New System.Windows.Forms.Label()
        Me.affichage_texte1_3998 = New System.Windows.Forms.Label()
        Me.affichage_texte_3056 = New System.Windows.Forms.Label()
        Me.affichage_texte_3060 = New System.Windows.Forms.Label()
        Me.affichage_texte_3066 = New System.Windows.Forms.Label()
        Me.affichage_texte_3055 = New System.Windows.Forms.Label()
        Me.affichage_texte_3078 = New System.Windows.Forms.Label()
        Me.affichage_texte_3080 = New System.Windows.Forms.Label()
        Me.affichage_texte_3074 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1221 = New System.Windows.Forms.Label()
        Me.affichage_texte2_1216 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel4_3 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel4_2 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.RadioButton4_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4_2 = New System.Windows.Forms.RadioButton()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Picture2 = New System.Windows.Forms.Panel()
        Me.Panel4_1 = New System.Windows.Forms.Panel()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.affichage_texte_2850 = New System.Windows.Forms.Label()
        Me.GroupBox4_1 = New System.Windows.Forms.GroupBox()
        Me.Cbo_abcisse = New System.Windows.Forms.ComboBox()
        Me.GroupBox4_2 = New System.Windows.Forms.GroupBox()
        Me.RbtGraph_Conduite = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Interference = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Gs2 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Jrap1 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Battement = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Jfd2 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Gs1 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_SigmaF2 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_SigmaF1 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Jrap2 = New System.Windows.Forms.RadioButton()
        Me.RbtGraph_Jfd1 = New System.Windows.Forms.RadioButton()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.Button_1 = New System.Windows.Forms.Button()
        Me.GroupBox_1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Rbt_position_extreme1 = New System.Windows.Forms.RadioButton()
        Me.Rbt_position_polarisee1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox_2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton0_1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton0_2 = New System.Windows.Forms.RadioButton()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.Button_2 = New System.Windows.Forms.Button()
        Me.GroupBox_3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox_4 = New System.Windows.Forms.GroupBox()
        Me.TxtBox_max = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TxtBox_min = New System.Windows.Forms.TextBox()
        Me.ChkBox_max = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ChkBox_min = New System.Windows.Forms.CheckBox()
        Me.affichage_texte_3938 = New System.Windows.Forms.Label()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.Button_4 = New System.Windows.Forms.Button()
        Me.Button_3 = New System.Windows.Forms.Button()
        Me.affichage_texte_3939 = New System.Windows.Forms.Label()
        Me.Panel0_2 = New System.Windows.Forms.Panel()
        Me.affichage_texte_3316 = New System.Windows.Forms.Label()
        Me.aff_remarque = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1_0.SuspendLayout()
        Me.GroupBox1_3.SuspendLayout()
        Me.Panel1_3.SuspendLayout()
        Me.GroupBox1_1.SuspendLayout()
        Me.Panel1_1.SuspendLayout()
        Me.GroupBox1_2.SuspendLayout()
        Me.Panel1_2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2_1.SuspendLayout()
        Me.GroupBox2_1.SuspendLayout()
        Me.Panel2_2.SuspendLayout()
        Me.GroupBox2_2.SuspendLayout()
        Me.GroupBox2_3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3_1.SuspendLayout()
        Me.Panel3_2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3_1.SuspendLayout()
        Me.GroupBox3_0.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel4_3.SuspendLayout()
        Me.Panel4_2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4_1.SuspendLayout()
        Me.GroupBox4_1.SuspendLayout()
        Me.GroupBox4_2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox_1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_2.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox_3.SuspendLayout()
        Me.GroupBox_4.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.Panel0_2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TabControl1.ItemSize = New System.Drawing.Size(230, 25)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1300, 660)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 79
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.GroupBox1_0)
        Me.TabPage1.Controls.Add(Me.GroupBox1_3)
        Me.TabPage1.Controls.Add(Me.GroupBox1_1)
        Me.TabPage1.Controls.Add(Me.GroupBox1_2)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1292, 627)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "2800 variations dimensions"
        '
        'GroupBox1_0
        '
        Me.GroupBox1_0.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1_0.Controls.Add(Me.aff_a1_min)
        Me.GroupBox1_0.Controls.Add(Me.aff_a1_max)
        Me.GroupBox1_0.Controls.Add(Me.affichage_texte0_3981)
        Me.GroupBox1_0.Controls.Add(Me.affichage_texte0_3982)
        Me.GroupBox1_0.Controls.Add(Me.affichage_texte0_3052)
        Me.GroupBox1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox1_0.Location = New System.Drawing.Point(430, 510)
        Me.GroupBox1_0.Name = "GroupBox1_0"
        Me.GroupBox1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1_0.Size = New System.Drawing.Size(400, 110)
        Me.GroupBox1_0.TabIndex = 39
        Me.GroupBox1_0.TabStop = False
        Me.GroupBox1_0.Text = "3920 tolérances de fabrication de l'entraxe du carter"
        '
        'aff_a1_min
        '
        Me.aff_a1_min.BackColor = System.Drawing.Color.White
        Me.aff_a1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_a1_min.Location = New System.Drawing.Point(280, 70)
        Me.aff_a1_min.Name = "aff_a1_min"
        Me.aff_a1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a1_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_a1_min.TabIndex = 1
        Me.aff_a1_min.Text = "-0.05"
        '
        'aff_a1_max
        '
        Me.aff_a1_max.BackColor = System.Drawing.Color.White
        Me.aff_a1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_a1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_a1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_a1_max.Location = New System.Drawing.Point(280, 40)
        Me.aff_a1_max.Name = "aff_a1_max"
        Me.aff_a1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_a1_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_a1_max.TabIndex = 0
        Me.aff_a1_max.Text = "0.05"
        '
        'affichage_texte0_3981
        '
        Me.affichage_texte0_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte0_3981.Location = New System.Drawing.Point(200, 40)
        Me.affichage_texte0_3981.Name = "affichage_texte0_3981"
        Me.affichage_texte0_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte0_3981.TabIndex = 75
        Me.affichage_texte0_3981.Text = "3981 sup"
        Me.affichage_texte0_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_3982
        '
        Me.affichage_texte0_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte0_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte0_3982.Location = New System.Drawing.Point(200, 70)
        Me.affichage_texte0_3982.Name = "affichage_texte0_3982"
        Me.affichage_texte0_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte0_3982.TabIndex = 74
        Me.affichage_texte0_3982.Text = "3982 inf"
        Me.affichage_texte0_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte0_3052
        '
        Me.affichage_texte0_3052.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte0_3052.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte0_3052.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte0_3052.Location = New System.Drawing.Point(10, 50)
        Me.affichage_texte0_3052.Name = "affichage_texte0_3052"
        Me.affichage_texte0_3052.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte0_3052.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte0_3052.TabIndex = 43
        Me.affichage_texte0_3052.Text = "3052 entraxe"
        Me.affichage_texte0_3052.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1_3
        '
        Me.GroupBox1_3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1_3.Controls.Add(Me.Panel1_3)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte3_3925)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte3_3020)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte3_3972)
        Me.GroupBox1_3.Controls.Add(Me.aff_wk3_min)
        Me.GroupBox1_3.Controls.Add(Me.aff_qualite_Fi3)
        Me.GroupBox1_3.Controls.Add(Me.aff_wk3_max)
        Me.GroupBox1_3.Controls.Add(Me.aff_df3_min)
        Me.GroupBox1_3.Controls.Add(Me.aff_da3_min)
        Me.GroupBox1_3.Controls.Add(Me.aff_df3_max)
        Me.GroupBox1_3.Controls.Add(Me.aff_da3_max)
        Me.GroupBox1_3.Controls.Add(Me.aff_Fi3)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte31_3982)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte31_3981)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte33_3982)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte3_3026)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte33_3981)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte3_3990)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte32_3982)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte3_3028)
        Me.GroupBox1_3.Controls.Add(Me.affichage_texte32_3981)
        Me.GroupBox1_3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1_3.Location = New System.Drawing.Point(850, 10)
        Me.GroupBox1_3.Margin = New System.Windows.Forms.Padding(10)
        Me.GroupBox1_3.Name = "GroupBox1_3"
        Me.GroupBox1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1_3.Size = New System.Drawing.Size(400, 500)
        Me.GroupBox1_3.TabIndex = 45
        Me.GroupBox1_3.TabStop = False
        Me.GroupBox1_3.Text = "xxxx tolérances de couronne"
        '
        'Panel1_3
        '
        Me.Panel1_3.Controls.Add(Me.affichage_texte3_3992)
        Me.Panel1_3.Controls.Add(Me.affichage_texte3_3930)
        Me.Panel1_3.Controls.Add(Me.aff_d_ales3_max)
        Me.Panel1_3.Controls.Add(Me.aff_d_axe3_max)
        Me.Panel1_3.Controls.Add(Me.aff_d_ales3)
        Me.Panel1_3.Controls.Add(Me.Button13)
        Me.Panel1_3.Controls.Add(Me.aff_d_ales3_min)
        Me.Panel1_3.Controls.Add(Me.affichage_texte3_3994)
        Me.Panel1_3.Controls.Add(Me.aff_d_axe3_min)
        Me.Panel1_3.Controls.Add(Me.aff_d_axe3)
        Me.Panel1_3.Location = New System.Drawing.Point(10, 320)
        Me.Panel1_3.Name = "Panel1_3"
        Me.Panel1_3.Size = New System.Drawing.Size(380, 170)
        Me.Panel1_3.TabIndex = 161
        '
        'affichage_texte3_3992
        '
        Me.affichage_texte3_3992.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3992.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3992.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3992.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte3_3992.Name = "affichage_texte3_3992"
        Me.affichage_texte3_3992.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3992.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte3_3992.TabIndex = 33
        Me.affichage_texte3_3992.Text = "3992 diamètre axe"
        Me.affichage_texte3_3992.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3930
        '
        Me.affichage_texte3_3930.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3930.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3930.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3930.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3930.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte3_3930.Name = "affichage_texte3_3930"
        Me.affichage_texte3_3930.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3930.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3930.TabIndex = 150
        Me.affichage_texte3_3930.Text = "3930 tolérances des diamètres de guidage pignon"
        Me.affichage_texte3_3930.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff_d_ales3_max
        '
        Me.aff_d_ales3_max.BackColor = System.Drawing.Color.White
        Me.aff_d_ales3_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_ales3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales3_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales3_max.Location = New System.Drawing.Point(270, 100)
        Me.aff_d_ales3_max.Name = "aff_d_ales3_max"
        Me.aff_d_ales3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales3_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_ales3_max.TabIndex = 4
        Me.aff_d_ales3_max.Text = "0.02"
        '
        'aff_d_axe3_max
        '
        Me.aff_d_axe3_max.BackColor = System.Drawing.Color.White
        Me.aff_d_axe3_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_axe3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe3_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe3_max.Location = New System.Drawing.Point(270, 40)
        Me.aff_d_axe3_max.Name = "aff_d_axe3_max"
        Me.aff_d_axe3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe3_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_axe3_max.TabIndex = 1
        Me.aff_d_axe3_max.Text = "0.02"
        '
        'aff_d_ales3
        '
        Me.aff_d_ales3.AcceptsReturn = True
        Me.aff_d_ales3.BackColor = System.Drawing.Color.White
        Me.aff_d_ales3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.aff_d_ales3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales3.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales3.Location = New System.Drawing.Point(160, 120)
        Me.aff_d_ales3.MaxLength = 0
        Me.aff_d_ales3.Name = "aff_d_ales3"
        Me.aff_d_ales3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales3.Size = New System.Drawing.Size(100, 23)
        Me.aff_d_ales3.TabIndex = 3
        Me.aff_d_ales3.Text = "6.05"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button13.Location = New System.Drawing.Point(10, 130)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button13.Size = New System.Drawing.Size(100, 30)
        Me.Button13.TabIndex = 148
        Me.Button13.Text = "2065 RAZ valeurs"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'aff_d_ales3_min
        '
        Me.aff_d_ales3_min.BackColor = System.Drawing.Color.White
        Me.aff_d_ales3_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_ales3_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_ales3_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_ales3_min.Location = New System.Drawing.Point(270, 130)
        Me.aff_d_ales3_min.Name = "aff_d_ales3_min"
        Me.aff_d_ales3_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_ales3_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_ales3_min.TabIndex = 5
        Me.aff_d_ales3_min.Text = "-0.02"
        '
        'affichage_texte3_3994
        '
        Me.affichage_texte3_3994.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3994.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3994.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3994.Location = New System.Drawing.Point(60, 100)
        Me.affichage_texte3_3994.Name = "affichage_texte3_3994"
        Me.affichage_texte3_3994.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3994.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte3_3994.TabIndex = 34
        Me.affichage_texte3_3994.Text = "3994 diamètre alésage"
        Me.affichage_texte3_3994.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_d_axe3_min
        '
        Me.aff_d_axe3_min.BackColor = System.Drawing.Color.White
        Me.aff_d_axe3_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_d_axe3_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe3_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe3_min.Location = New System.Drawing.Point(270, 70)
        Me.aff_d_axe3_min.Name = "aff_d_axe3_min"
        Me.aff_d_axe3_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe3_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_d_axe3_min.TabIndex = 2
        Me.aff_d_axe3_min.Text = "-0.02"
        '
        'aff_d_axe3
        '
        Me.aff_d_axe3.AcceptsReturn = True
        Me.aff_d_axe3.BackColor = System.Drawing.Color.White
        Me.aff_d_axe3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.aff_d_axe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_d_axe3.ForeColor = System.Drawing.Color.Blue
        Me.aff_d_axe3.Location = New System.Drawing.Point(160, 60)
        Me.aff_d_axe3.MaxLength = 0
        Me.aff_d_axe3.Name = "aff_d_axe3"
        Me.aff_d_axe3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_d_axe3.Size = New System.Drawing.Size(100, 23)
        Me.aff_d_axe3.TabIndex = 0
        Me.aff_d_axe3.Text = "6"
        '
        'affichage_texte3_3925
        '
        Me.affichage_texte3_3925.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3925.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3925.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.affichage_texte3_3925.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3925.Location = New System.Drawing.Point(20, 30)
        Me.affichage_texte3_3925.Name = "affichage_texte3_3925"
        Me.affichage_texte3_3925.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3925.Size = New System.Drawing.Size(350, 20)
        Me.affichage_texte3_3925.TabIndex = 149
        Me.affichage_texte3_3925.Text = "3925 tolérances de fabrication denture"
        Me.affichage_texte3_3925.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'affichage_texte3_3020
        '
        Me.affichage_texte3_3020.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3020.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3020.Location = New System.Drawing.Point(10, 190)
        Me.affichage_texte3_3020.Name = "affichage_texte3_3020"
        Me.affichage_texte3_3020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3020.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte3_3020.TabIndex = 72
        Me.affichage_texte3_3020.Text = "3020 cote K dent"
        Me.affichage_texte3_3020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3972
        '
        Me.affichage_texte3_3972.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3972.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte3_3972.ForeColor = System.Drawing.Color.Black
        Me.affichage_texte3_3972.Location = New System.Drawing.Point(10, 280)
        Me.affichage_texte3_3972.Name = "affichage_texte3_3972"
        Me.affichage_texte3_3972.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3972.Size = New System.Drawing.Size(260, 25)
        Me.affichage_texte3_3972.TabIndex = 160
        Me.affichage_texte3_3972.Text = "F''i - ISO 1328-2  Q="
        Me.affichage_texte3_3972.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_wk3_min
        '
        Me.aff_wk3_min.BackColor = System.Drawing.Color.White
        Me.aff_wk3_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wk3_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wk3_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_wk3_min.Location = New System.Drawing.Point(280, 210)
        Me.aff_wk3_min.Name = "aff_wk3_min"
        Me.aff_wk3_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wk3_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_wk3_min.TabIndex = 5
        Me.aff_wk3_min.Text = "-0.02"
        '
        'aff_qualite_Fi3
        '
        Me.aff_qualite_Fi3.BackColor = System.Drawing.Color.White
        Me.aff_qualite_Fi3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_qualite_Fi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_qualite_Fi3.ForeColor = System.Drawing.Color.Blue
        Me.aff_qualite_Fi3.Items.AddRange(New Object() {"4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.aff_qualite_Fi3.Location = New System.Drawing.Point(280, 280)
        Me.aff_qualite_Fi3.Name = "aff_qualite_Fi3"
        Me.aff_qualite_Fi3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_qualite_Fi3.Size = New System.Drawing.Size(100, 25)
        Me.aff_qualite_Fi3.TabIndex = 158
        '
        'aff_wk3_max
        '
        Me.aff_wk3_max.BackColor = System.Drawing.Color.White
        Me.aff_wk3_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_wk3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_wk3_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_wk3_max.Location = New System.Drawing.Point(280, 180)
        Me.aff_wk3_max.Name = "aff_wk3_max"
        Me.aff_wk3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_wk3_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_wk3_max.TabIndex = 4
        Me.aff_wk3_max.Text = "0.02"
        '
        'aff_df3_min
        '
        Me.aff_df3_min.BackColor = System.Drawing.Color.White
        Me.aff_df3_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_df3_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df3_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_df3_min.Location = New System.Drawing.Point(280, 150)
        Me.aff_df3_min.Name = "aff_df3_min"
        Me.aff_df3_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df3_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_df3_min.TabIndex = 3
        Me.aff_df3_min.Text = "-0.05"
        '
        'aff_da3_min
        '
        Me.aff_da3_min.BackColor = System.Drawing.Color.White
        Me.aff_da3_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_da3_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da3_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_da3_min.Location = New System.Drawing.Point(280, 90)
        Me.aff_da3_min.Name = "aff_da3_min"
        Me.aff_da3_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da3_min.Size = New System.Drawing.Size(100, 25)
        Me.aff_da3_min.TabIndex = 1
        Me.aff_da3_min.Text = "-0.05"
        '
        'aff_df3_max
        '
        Me.aff_df3_max.BackColor = System.Drawing.Color.White
        Me.aff_df3_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_df3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_df3_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_df3_max.Location = New System.Drawing.Point(280, 120)
        Me.aff_df3_max.Name = "aff_df3_max"
        Me.aff_df3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_df3_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_df3_max.TabIndex = 2
        Me.aff_df3_max.Text = "0.05"
        '
        'aff_da3_max
        '
        Me.aff_da3_max.BackColor = System.Drawing.Color.White
        Me.aff_da3_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_da3_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_da3_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_da3_max.Location = New System.Drawing.Point(280, 60)
        Me.aff_da3_max.Name = "aff_da3_max"
        Me.aff_da3_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_da3_max.Size = New System.Drawing.Size(100, 25)
        Me.aff_da3_max.TabIndex = 0
        Me.aff_da3_max.Text = "0.05"
        '
        'aff_Fi3
        '
        Me.aff_Fi3.BackColor = System.Drawing.Color.White
        Me.aff_Fi3.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_Fi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Fi3.ForeColor = System.Drawing.Color.Blue
        Me.aff_Fi3.Location = New System.Drawing.Point(280, 250)
        Me.aff_Fi3.Name = "aff_Fi3"
        Me.aff_Fi3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Fi3.Size = New System.Drawing.Size(100, 25)
        Me.aff_Fi3.TabIndex = 6
        Me.aff_Fi3.Text = "0.10"
        '
        'affichage_texte31_3982
        '
        Me.affichage_texte31_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte31_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte31_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte31_3982.Location = New System.Drawing.Point(200, 90)
        Me.affichage_texte31_3982.Name = "affichage_texte31_3982"
        Me.affichage_texte31_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte31_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte31_3982.TabIndex = 71
        Me.affichage_texte31_3982.Text = "3982 inf"
        Me.affichage_texte31_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte31_3981
        '
        Me.affichage_texte31_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte31_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte31_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte31_3981.Location = New System.Drawing.Point(200, 60)
        Me.affichage_texte31_3981.Name = "affichage_texte31_3981"
        Me.affichage_texte31_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte31_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte31_3981.TabIndex = 70
        Me.affichage_texte31_3981.Text = "3981 sup"
        Me.affichage_texte31_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte33_3982
        '
        Me.affichage_texte33_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte33_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte33_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte33_3982.Location = New System.Drawing.Point(200, 210)
        Me.affichage_texte33_3982.Name = "affichage_texte33_3982"
        Me.affichage_texte33_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte33_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte33_3982.TabIndex = 69
        Me.affichage_texte33_3982.Text = "3982 inf"
        Me.affichage_texte33_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3026
        '
        Me.affichage_texte3_3026.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3026.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3026.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3026.Location = New System.Drawing.Point(10, 70)
        Me.affichage_texte3_3026.Name = "affichage_texte3_3026"
        Me.affichage_texte3_3026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3026.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte3_3026.TabIndex = 38
        Me.affichage_texte3_3026.Text = "3026 diamètre de tête"
        Me.affichage_texte3_3026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte33_3981
        '
        Me.affichage_texte33_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte33_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte33_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte33_3981.Location = New System.Drawing.Point(200, 180)
        Me.affichage_texte33_3981.Name = "affichage_texte33_3981"
        Me.affichage_texte33_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte33_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte33_3981.TabIndex = 68
        Me.affichage_texte33_3981.Text = "3981 sup"
        Me.affichage_texte33_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3990
        '
        Me.affichage_texte3_3990.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3990.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3990.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3990.Location = New System.Drawing.Point(10, 250)
        Me.affichage_texte3_3990.Name = "affichage_texte3_3990"
        Me.affichage_texte3_3990.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3990.Size = New System.Drawing.Size(260, 20)
        Me.affichage_texte3_3990.TabIndex = 36
        Me.affichage_texte3_3990.Text = "3990 écart composé radial  F''i"
        Me.affichage_texte3_3990.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte32_3982
        '
        Me.affichage_texte32_3982.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte32_3982.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte32_3982.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte32_3982.Location = New System.Drawing.Point(200, 150)
        Me.affichage_texte32_3982.Name = "affichage_texte32_3982"
        Me.affichage_texte32_3982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte32_3982.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte32_3982.TabIndex = 67
        Me.affichage_texte32_3982.Text = "3982 inf"
        Me.affichage_texte32_3982.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte3_3028
        '
        Me.affichage_texte3_3028.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte3_3028.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte3_3028.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte3_3028.Location = New System.Drawing.Point(10, 130)
        Me.affichage_texte3_3028.Name = "affichage_texte3_3028"
        Me.affichage_texte3_3028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte3_3028.Size = New System.Drawing.Size(180, 20)
        Me.affichage_texte3_3028.TabIndex = 37
        Me.affichage_texte3_3028.Text = "3028 diamètre de pied"
        Me.affichage_texte3_3028.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte32_3981
        '
        Me.affichage_texte32_3981.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte32_3981.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte32_3981.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte32_3981.Location = New System.Drawing.Point(200, 120)
        Me.affichage_texte32_3981.Name = "affichage_texte32_3981"
        Me.affichage_texte32_3981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte32_3981.Size = New System.Drawing.Size(80, 20)
        Me.affichage_texte32_3981.TabIndex = 66
        Me.affichage_texte32_3981.Text = "3981 sup"
        Me.affichage_texte32_3981.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1_1
        '
        Me.GroupBox1_1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1_1.Controls.Add(Me.Panel1_1)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3925)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3020)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3972)
        Me.GroupBox1_1.Controls.Add(Me.aff_wk1_min)
        Me.GroupBox1_1.Controls.Add(Me.aff_qualite_Fi1)
        Me.GroupBox1_1.Controls.Add(Me.aff_wk1_max)
        Me.GroupBox1_1.Controls.Add(Me.aff_df1_min)
        Me.GroupBox1_1.Controls.Add(Me.aff_da1_min)
        Me.GroupBox1_1.Controls.Add(Me.aff_df1_max)
        Me.GroupBox1_1.Controls.Add(Me.aff_da1_max)
        Me.GroupBox1_1.Controls.Add(Me.aff_Fi1)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte11_3982)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte11_3981)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte13_3982)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3026)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte13_3981)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3990)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte12_3982)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte1_3028)
        Me.GroupBox1_1.Controls.Add(Me.affichage_texte12_3981)
        Me.GroupBox1_1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1_1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1_1.Name = "GroupBox1_1"
        Me.GroupBox1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1_1.Size = New System.Drawing.Size(400, 500)
        Me.GroupBox1_1.TabIndex = 31
        Me.GroupBox1_1.TabStop = False
        Me.GroupBox1_1.Text = "3910 tolérances du pignon"
        '
        'Panel1_1
        '
        Me.Panel1_1.Controls.Add(Me.affichage_texte1_3992)
        Me.Panel1_1.Controls.Add(Me.affichage_texte1_3930)
        Me.Panel1_1.Controls.Add(Me.aff_d_ales1_max)
        Me.Panel1_1.Controls.Add(Me.aff_d_axe1_max)
        Me.Panel1_1.Controls.Add(Me.aff_d_ales1)
        Me.Panel1_1.Controls.Add(Me.Button11)
        Me.Panel1_1.Controls.Add(Me.aff_d_ales1_min)
        Me.Panel1_1.Controls.Add(Me.affichage_texte1_3994)
        Me.Panel1_1.Controls.Add(Me.aff_d_axe1_min)
        Me.Panel1_1.Controls.Add(Me.aff_d_axe1)
        Me.Panel1_1.Location = New System.Drawing.Point(10, 320)
        Me.Panel1_1.Name = "Panel1_1"
        Me.Panel1_1.Size = New System.Drawing.Size(380, 170)
        Me.Panel1_1.TabIndex = 161
        '
        'affichage_texte1_3992
        '
        Me.affichage_texte1_3992.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte1_3992.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte1_3992.ForeColor = System.Drawing.SystemColors.ControlText
        Me.affichage_texte1_3992.Location = New System.Drawing.Point(60, 40)
        Me.affichage_texte1_3992.Name = "affichage_texte1_3992"
        Me.affichage_texte1_3992.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte1_3992.Size = New System.Drawing.Size(200, 20)
        Me.affichage_texte1_3992.TabIndex = 33
        Me.affichage_texte1_3992.Text = "3992 diamètre axe"
        Me.affichage_texte1_3992.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte1_3930
        '
        Me.affichage_texte1_3930.BackColor = System.Drawing.Color.Transparent
        InitializeComponentPart2()

        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
    End Sub
#End Region

End Class
