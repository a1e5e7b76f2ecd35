Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.button24 = New System.Windows.Forms.Button
        Me.aff_increment_X = New System.Windows.Forms.TextBox
        Me.aff_X2_min = New System.Windows.Forms.TextBox
        Me.aff_X2_max = New System.Windows.Forms.TextBox
        Me.aff_X1_min = New System.Windows.Forms.TextBox
        Me.aff_X1_max = New System.Windows.Forms.TextBox
        Me.button23 = New System.Windows.Forms.Button
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.aff_jeu_entraxe = New System.Windows.Forms.TextBox
        Me.Shape1_5 = New System.Windows.Forms.Label
        Me.Shape1_4 = New System.Windows.Forms.Label
        Me.Shape1_3 = New System.Windows.Forms.Label
        Me.Shape1_2 = New System.Windows.Forms.Label
        Me.Shape1_1 = New System.Windows.Forms.Label
        Me.btn_information_2590 = New System.Windows.Forms.Button
        Me.btn_information_2580 = New System.Windows.Forms.Button
        Me.btn_information_2570 = New System.Windows.Forms.Button
        Me.btn_information_2560 = New System.Windows.Forms.Button
        Me.btn_information_2550 = New System.Windows.Forms.Button
        Me.btn_information_2540 = New System.Windows.Forms.Button
        Me.btn_information_2530 = New System.Windows.Forms.Button
        Me.button22 = New System.Windows.Forms.Button
        Me.Check_5 = New System.Windows.Forms.CheckBox
        Me.Check_3 = New System.Windows.Forms.CheckBox
        Me.Check_62 = New System.Windows.Forms.CheckBox
        Me.aff_gs1_max = New System.Windows.Forms.TextBox
        Me.aff_gs2_max = New System.Windows.Forms.TextBox
        Me.Check_1 = New System.Windows.Forms.CheckBox
        Me.Check_4 = New System.Windows.Forms.CheckBox
        Me.Check_61 = New System.Windows.Forms.CheckBox
        Me.Check_2 = New System.Windows.Forms.CheckBox
        Me.aff_epsilonG_min = New System.Windows.Forms.TextBox
        Me.button21 = New System.Windows.Forms.Button
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.TrackBar11 = New System.Windows.Forms.TrackBar
        Me.button14 = New System.Windows.Forms.Button
        Me.aff_rts = New System.Windows.Forms.NumericUpDown
        Me.aff_r3_P100 = New System.Windows.Forms.NumericUpDown
        Me.aff_r2_P100 = New System.Windows.Forms.NumericUpDown
        Me.aff_r1_P100 = New System.Windows.Forms.NumericUpDown
        Me.aff_m3s = New System.Windows.Forms.NumericUpDown
        Me.aff_m2s = New System.Windows.Forms.NumericUpDown
        Me.aff_m1s = New System.Windows.Forms.NumericUpDown
        Me.aff_a3s = New System.Windows.Forms.NumericUpDown
        Me.aff_a2s = New System.Windows.Forms.NumericUpDown
        Me.aff_a1s = New System.Windows.Forms.NumericUpDown
        Me.aff_r3o = New System.Windows.Forms.TextBox
        Me.aff_a3o = New System.Windows.Forms.TextBox
        Me.aff_r1o = New System.Windows.Forms.TextBox
        Me.aff_r2o = New System.Windows.Forms.TextBox
        Me.aff_a2o = New System.Windows.Forms.TextBox
        Me.aff_a1o = New System.Windows.Forms.TextBox
        Me.aff_rto = New System.Windows.Forms.TextBox
        Me.affichage_texte_1_1092 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3 = New System.Windows.Forms.Label
        Me.affichage_texte_2_3 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3360 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3026 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3034 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3000 = New System.Windows.Forms.Label
        Me.affichage_texte_2_2 = New System.Windows.Forms.Label
        Me.affichage_texte_1_2 = New System.Windows.Forms.Label
        Me.affichage_texte_2_1 = New System.Windows.Forms.Label
        Me.affichage_texte_1_1 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3362 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3004 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3366 = New System.Windows.Forms.Label
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.aff_C2_2 = New System.Windows.Forms.TextBox
        Me.aff_C2_3 = New System.Windows.Forms.TextBox
        Me.aff_C2_1 = New System.Windows.Forms.TextBox
        Me.aff_C1_1 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.affichage_texte_2_3364 = New System.Windows.Forms.Label
        Me.affichage_texte_1_1100 = New System.Windows.Forms.Label
        Me.choix_valeurs = New System.Windows.Forms.Panel
        Me.texte_rubrique = New System.Windows.Forms.Label
        Me.Command12 = New System.Windows.Forms.Button
        Me.unite_sortie = New System.Windows.Forms.Label
        Me.Command11 = New System.Windows.Forms.Button
        Me.aff_valeur_entree = New System.Windows.Forms.TextBox
        Me.unite_entree = New System.Windows.Forms.Label
        Me.valeur_en_entree = New System.Windows.Forms.RadioButton
        Me.aff_valeur_sortie = New System.Windows.Forms.TextBox
        Me.valeur_en_sortie = New System.Windows.Forms.RadioButton
        Me.Button32 = New System.Windows.Forms.Button
        Me.affichage_texte_1_3124 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3491 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3490 = New System.Windows.Forms.Label
        Me.GroupBox_train_global = New System.Windows.Forms.GroupBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.affichage_texte0_3491 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.affichage_texte_1_1531 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.rbt_couple_global_sortie = New System.Windows.Forms.RadioButton
        Me.chk_calcul_avec_rendement = New System.Windows.Forms.CheckBox
        Me.affichage_texte_1_3368 = New System.Windows.Forms.Label
        Me.rbt_couple_global_entree = New System.Windows.Forms.RadioButton
        Me.aff_couple_sortie = New System.Windows.Forms.TextBox
        Me.aff_vitesse_sortie = New System.Windows.Forms.TextBox
        Me.aff_couple_entree = New System.Windows.Forms.TextBox
        Me.aff_vitesse_entree = New System.Windows.Forms.TextBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.affichage_texte0_1902 = New System.Windows.Forms.Label
        Me.affichage_texte0_1904 = New System.Windows.Forms.Label
        Me.affichage_texte0_3420 = New System.Windows.Forms.Label
        Me.affichage_texte0_3490 = New System.Windows.Forms.Label
        Me.aff_rendement_global = New System.Windows.Forms.TextBox
        Me.affichage_texte0_3125 = New System.Windows.Forms.Label
        Me.affichage_texte_2_3026 = New System.Windows.Forms.Label
        Me.affichage_texte00_3420 = New System.Windows.Forms.Label
        Me.GroupBox_etage6 = New System.Windows.Forms.GroupBox
        Me.ToolStrip600 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton600 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem601 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem602 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem603 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem604 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem605 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem606 = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel_6 = New System.Windows.Forms.Panel
        Me.aff_d_prim1_6 = New System.Windows.Forms.TextBox
        Me.aff_d_tete1_6 = New System.Windows.Forms.TextBox
        Me.aff_d_prim2_6 = New System.Windows.Forms.TextBox
        Me.aff_d_tete2_6 = New System.Windows.Forms.TextBox
        Me.aff_rendement_6 = New System.Windows.Forms.ComboBox
        Me.aff_w2_6 = New System.Windows.Forms.TextBox
        Me.aff_w1_6 = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.aff_C1_6 = New System.Windows.Forms.TextBox
        Me.aff_r6_P100_2 = New System.Windows.Forms.TextBox
        Me.aff_r6o = New System.Windows.Forms.TextBox
        Me.aff_a6o = New System.Windows.Forms.TextBox
        Me.aff_a6s = New System.Windows.Forms.NumericUpDown
        Me.aff_m6s = New System.Windows.Forms.NumericUpDown
        Me.aff_C2_6 = New System.Windows.Forms.TextBox
        Me.aff_r6_P100 = New System.Windows.Forms.NumericUpDown
        Me.affichage_texte_1_6 = New System.Windows.Forms.Label
        Me.affichage_texte_2_6 = New System.Windows.Forms.Label
        Me.aff_Z1_6 = New System.Windows.Forms.TextBox
        Me.aff_Z2_6 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage5 = New System.Windows.Forms.GroupBox
        Me.ToolStrip500 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton500 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem501 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem502 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem503 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem504 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem505 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem506 = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel_5 = New System.Windows.Forms.Panel
        Me.aff_d_prim1_5 = New System.Windows.Forms.TextBox
        Me.aff_d_tete1_5 = New System.Windows.Forms.TextBox
        Me.aff_d_prim2_5 = New System.Windows.Forms.TextBox
        Me.aff_d_tete2_5 = New System.Windows.Forms.TextBox
        Me.aff_rendement_5 = New System.Windows.Forms.ComboBox
        Me.aff_w2_5 = New System.Windows.Forms.TextBox
        Me.aff_w1_5 = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.aff_C1_5 = New System.Windows.Forms.TextBox
        Me.aff_r5_P100_2 = New System.Windows.Forms.TextBox
        Me.aff_r5o = New System.Windows.Forms.TextBox
        Me.aff_a5o = New System.Windows.Forms.TextBox
        Me.aff_a5s = New System.Windows.Forms.NumericUpDown
        Me.aff_m5s = New System.Windows.Forms.NumericUpDown
        Me.aff_C2_5 = New System.Windows.Forms.TextBox
        Me.aff_r5_P100 = New System.Windows.Forms.NumericUpDown
        Me.affichage_texte_1_5 = New System.Windows.Forms.Label
        Me.affichage_texte_2_5 = New System.Windows.Forms.Label
        Me.aff_Z1_5 = New System.Windows.Forms.TextBox
        Me.aff_Z2_5 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage4 = New System.Windows.Forms.GroupBox
        Me.ToolStrip400 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton400 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem401 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem402 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem403 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem404 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem405 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem406 = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel_4 = New System.Windows.Forms.Panel
        Me.aff_d_prim1_4 = New System.Windows.Forms.TextBox
        Me.aff_d_tete1_4 = New System.Windows.Forms.TextBox
        Me.aff_d_prim2_4 = New System.Windows.Forms.TextBox
        Me.aff_d_tete2_4 = New System.Windows.Forms.TextBox
        Me.aff_rendement_4 = New System.Windows.Forms.ComboBox
        Me.aff_w2_4 = New System.Windows.Forms.TextBox
        Me.aff_w1_4 = New System.Windows.Forms.TextBox
        Me.aff_C1_4 = New System.Windows.Forms.TextBox
        Me.aff_r4_P100_2 = New System.Windows.Forms.TextBox
        Me.aff_r4o = New System.Windows.Forms.TextBox
        Me.aff_a4o = New System.Windows.Forms.TextBox
        Me.aff_a4s = New System.Windows.Forms.NumericUpDown
        Me.aff_m4s = New System.Windows.Forms.NumericUpDown
        Me.aff_C2_4 = New System.Windows.Forms.TextBox
        Me.aff_r4_P100 = New System.Windows.Forms.NumericUpDown
        Me.affichage_texte_2_4 = New System.Windows.Forms.Label
        Me.affichage_texte_1_4 = New System.Windows.Forms.Label
        Me.aff_Z1_4 = New System.Windows.Forms.TextBox
        Me.aff_Z2_4 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.GroupBox_etage3 = New System.Windows.Forms.GroupBox
        Me.ToolStrip300 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton300 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem301 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem302 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem303 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem304 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem305 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem306 = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel_3 = New System.Windows.Forms.Panel
        Me.aff_d_prim1_3 = New System.Windows.Forms.TextBox
        Me.aff_d_tete1_3 = New System.Windows.Forms.TextBox
        Me.aff_d_prim2_3 = New System.Windows.Forms.TextBox
        Me.aff_d_tete2_3 = New System.Windows.Forms.TextBox
        Me.aff_rendement_3 = New System.Windows.Forms.ComboBox
        Me.aff_w2_3 = New System.Windows.Forms.TextBox
        Me.aff_w1_3 = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.aff_C1_3 = New System.Windows.Forms.TextBox
        Me.aff_r3_P100_2 = New System.Windows.Forms.TextBox
        Me.aff_Z2_3 = New System.Windows.Forms.TextBox
        Me.aff_Z1_3 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage2 = New System.Windows.Forms.GroupBox
        Me.ToolStrip200 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton200 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem201 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem202 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem203 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem204 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem205 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem206 = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel_2 = New System.Windows.Forms.Panel
        Me.aff_d_prim1_2 = New System.Windows.Forms.TextBox
        Me.aff_d_tete1_2 = New System.Windows.Forms.TextBox
        Me.aff_d_prim2_2 = New System.Windows.Forms.TextBox
        Me.aff_d_tete2_2 = New System.Windows.Forms.TextBox
        Me.aff_rendement_2 = New System.Windows.Forms.ComboBox
        Me.aff_w2_2 = New System.Windows.Forms.TextBox
        Me.aff_w1_2 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.aff_C1_2 = New System.Windows.Forms.TextBox
        Me.aff_r2_P100_2 = New System.Windows.Forms.TextBox
        Me.aff_Z2_2 = New System.Windows.Forms.TextBox
        Me.aff_Z1_2 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage1 = New System.Windows.Forms.GroupBox
        Me.ToolStrip100 = New System.Windows.Forms.ToolStrip
        Me.ToolStripDropDownButton100 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel_1 = New System.Windows.Forms.Panel
        Me.aff_d_prim2_1 = New System.Windows.Forms.TextBox
        Me.aff_d_prim1_1 = New System.Windows.Forms.TextBox
        Me.aff_d_tete1_1 = New System.Windows.Forms.TextBox
        Me.aff_d_tete2_1 = New System.Windows.Forms.TextBox
        Me.aff_rendement_1 = New System.Windows.Forms.ComboBox
        Me.aff_w2_1 = New System.Windows.Forms.TextBox
        Me.aff_w1_1 = New System.Windows.Forms.TextBox
        Me.aff_r1_P100_2 = New System.Windows.Forms.TextBox
        Me.aff_Z2_1 = New System.Windows.Forms.TextBox
        Me.aff_Z1_1 = New System.Windows.Forms.TextBox
        Me.affichage_texte_1_3062 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3364 = New System.Windows.Forms.Label
        Me.affichage_texte_1_3420 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Picture2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.TrackBar21 = New System.Windows.Forms.TrackBar
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.grille = New System.Windows.Forms.DataGridView
        Me.nom_14 = New System.Windows.Forms.Label
        Me.nom_8 = New System.Windows.Forms.Label
        Me.nom_7 = New System.Windows.Forms.Label
        Me.nom_6 = New System.Windows.Forms.Label
        Me.nom_5 = New System.Windows.Forms.Label
        Me.nom_4 = New System.Windows.Forms.Label
        Me.nom_3 = New System.Windows.Forms.Label
        Me.nom_2 = New System.Windows.Forms.Label
        Me.nom_9 = New System.Windows.Forms.Label
        Me.nom_10 = New System.Windows.Forms.Label
        Me.nom_11 = New System.Windows.Forms.Label
        Me.nom_12 = New System.Windows.Forms.Label
        Me.nom_13 = New System.Windows.Forms.Label
        Me.nom_1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TrackBar_echelle = New System.Windows.Forms.TrackBar
        Me.barre14 = New System.Windows.Forms.Label
        Me.barre7 = New System.Windows.Forms.Label
        Me.barre8 = New System.Windows.Forms.Label
        Me.barre5 = New System.Windows.Forms.Label
        Me.barre6 = New System.Windows.Forms.Label
        Me.barre3 = New System.Windows.Forms.Label
        Me.barre4 = New System.Windows.Forms.Label
        Me.barre1 = New System.Windows.Forms.Label
        Me.barre2 = New System.Windows.Forms.Label
        Me.barre10 = New System.Windows.Forms.Label
        Me.barre9 = New System.Windows.Forms.Label
        Me.barre12 = New System.Windows.Forms.Label
        Me.barre11 = New System.Windows.Forms.Label
        Me.barre13 = New System.Windows.Forms.Label
        Me.ligne_0 = New System.Windows.Forms.Label
        Me.ligne_9 = New System.Windows.Forms.Label
        Me.ligne_6 = New System.Windows.Forms.Label
        Me.ligne_5 = New System.Windows.Forms.Label
        Me.ligne_4 = New System.Windows.Forms.Label
        Me.ligne_8 = New System.Windows.Forms.Label
        Me.ligne_7 = New System.Windows.Forms.Label
        Me.ligne_1 = New System.Windows.Forms.Label
        Me.ligne_2 = New System.Windows.Forms.Label
        Me.ligne_3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.affichage_texte_20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.valeur_7 = New System.Windows.Forms.Label
        Me.valeur_8 = New System.Windows.Forms.Label
        Me.valeur_5 = New System.Windows.Forms.Label
        Me.valeur_6 = New System.Windows.Forms.Label
        Me.valeur_3 = New System.Windows.Forms.Label
        Me.valeur_4 = New System.Windows.Forms.Label
        Me.valeur_1 = New System.Windows.Forms.Label
        Me.valeur_2 = New System.Windows.Forms.Label
        Me.valeur_10 = New System.Windows.Forms.Label
        Me.valeur_9 = New System.Windows.Forms.Label
        Me.valeur_12 = New System.Windows.Forms.Label
        Me.valeur_11 = New System.Windows.Forms.Label
        Me.valeur_13 = New System.Windows.Forms.Label
        Me.valeur_14 = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.TrackBar8 = New System.Windows.Forms.TrackBar
        Me.TrackBar7 = New System.Windows.Forms.TrackBar
        Me.Button31 = New System.Windows.Forms.Button
        Me.TrackBar6 = New System.Windows.Forms.TrackBar
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.affichage_texte_5 = New System.Windows.Forms.Label
        Me.affichage_texte_8 = New System.Windows.Forms.Label
        Me.affichage_texte_4 = New System.Windows.Forms.Label
        Me.affichage_texte_3 = New System.Windows.Forms.Label
        Me.affichage_texte_2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.affichage_texte_6 = New System.Windows.Forms.Label
        Me.affichage_texte_7 = New System.Windows.Forms.Label
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Frame6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_rts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_r3_P100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_r2_P100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_r1_P100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_m3s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_m2s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_m1s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_a3s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_a2s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_a1s, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Picture1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.choix_valeurs.SuspendLayout()
        Me.GroupBox_train_global.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage6.SuspendLayout()
        Me.ToolStrip600.SuspendLayout()
        Me.Panel_6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_a6s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_m6s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_r6_P100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage5.SuspendLayout()
        Me.ToolStrip500.SuspendLayout()
        Me.Panel_5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_a5s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_m5s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_r5_P100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage4.SuspendLayout()
        Me.ToolStrip400.SuspendLayout()
        Me.Panel_4.SuspendLayout()
        CType(Me.aff_a4s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_m4s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aff_r4_P100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage3.SuspendLayout()
        Me.ToolStrip300.SuspendLayout()
        Me.Panel_3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage2.SuspendLayout()
        Me.ToolStrip200.SuspendLayout()
        Me.Panel_2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage1.SuspendLayout()
        Me.ToolStrip100.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Picture2.SuspendLayout()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.grille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_echelle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel31.SuspendLayout()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.Color.Gainsboro
        Me.Frame6.Controls.Add(Me.Option2)
        Me.Frame6.Controls.Add(Me.Option1)
        Me.Frame6.Controls.Add(Me.button24)
        Me.Frame6.Controls.Add(Me.aff_increment_X)
        Me.Frame6.Controls.Add(Me.aff_X2_min)
        Me.Frame6.Controls.Add(Me.aff_X2_max)
        Me.Frame6.Controls.Add(Me.aff_X1_min)
        Me.Frame6.Controls.Add(Me.aff_X1_max)
        Me.Frame6.Controls.Add(Me.button23)
        Me.Frame6.Controls.Add(Me.Label3_9)
        Me.Frame6.Controls.Add(Me.Label3_8)
        Me.Frame6.Controls.Add(Me.Label3_7)
        Me.Frame6.Controls.Add(Me.Label3_6)
        Me.Frame6.Controls.Add(Me.Label3_11)
        Me.Frame6.Controls.Add(Me.Label3_10)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame6.Location = New System.Drawing.Point(20, 20)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(400, 300)
        Me.Frame6.TabIndex = 143
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Options"
        Me.Frame6.Visible = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.Color.Transparent
        Me.Option2.Checked = True
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(220, 220)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(100, 20)
        Me.Option2.TabIndex = 159
        Me.Option2.TabStop = True
        Me.Option2.Text = "cercles"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(90, 220)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(100, 20)
        Me.Option1.TabIndex = 158
        Me.Option1.TabStop = True
        Me.Option1.Text = "carrés"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'button24
        '
        Me.button24.BackColor = System.Drawing.Color.Transparent
        Me.button24.Cursor = System.Windows.Forms.Cursors.Default
        Me.button24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.button24.Location = New System.Drawing.Point(230, 260)
        Me.button24.Name = "button24"
        Me.button24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.button24.Size = New System.Drawing.Size(100, 30)
        Me.button24.TabIndex = 150
        Me.button24.Text = "Annuler"
        Me.button24.UseVisualStyleBackColor = False
        '
        'aff_increment_X
        '
        Me.aff_increment_X.AcceptsReturn = True
        Me.aff_increment_X.BackColor = System.Drawing.SystemColors.Window
        Me.aff_increment_X.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_increment_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_increment_X.ForeColor = System.Drawing.Color.Blue
        Me.aff_increment_X.Location = New System.Drawing.Point(270, 150)
        Me.aff_increment_X.MaxLength = 0
        Me.aff_increment_X.Name = "aff_increment_X"
        Me.aff_increment_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_increment_X.Size = New System.Drawing.Size(80, 23)
        Me.aff_increment_X.TabIndex = 105
        Me.aff_increment_X.Text = "0.05"
        Me.aff_increment_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_X2_min
        '
        Me.aff_X2_min.AcceptsReturn = True
        Me.aff_X2_min.BackColor = System.Drawing.SystemColors.Window
        Me.aff_X2_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_X2_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_X2_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_X2_min.Location = New System.Drawing.Point(270, 90)
        Me.aff_X2_min.MaxLength = 0
        Me.aff_X2_min.Name = "aff_X2_min"
        Me.aff_X2_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_X2_min.Size = New System.Drawing.Size(80, 23)
        Me.aff_X2_min.TabIndex = 103
        Me.aff_X2_min.Text = "-1"
        Me.aff_X2_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_X2_max
        '
        Me.aff_X2_max.AcceptsReturn = True
        Me.aff_X2_max.BackColor = System.Drawing.SystemColors.Window
        Me.aff_X2_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_X2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_X2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_X2_max.Location = New System.Drawing.Point(270, 120)
        Me.aff_X2_max.MaxLength = 0
        Me.aff_X2_max.Name = "aff_X2_max"
        Me.aff_X2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_X2_max.Size = New System.Drawing.Size(80, 23)
        Me.aff_X2_max.TabIndex = 104
        Me.aff_X2_max.Text = "1"
        Me.aff_X2_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_X1_min
        '
        Me.aff_X1_min.AcceptsReturn = True
        Me.aff_X1_min.BackColor = System.Drawing.SystemColors.Window
        Me.aff_X1_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_X1_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_X1_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_X1_min.Location = New System.Drawing.Point(270, 30)
        Me.aff_X1_min.MaxLength = 0
        Me.aff_X1_min.Name = "aff_X1_min"
        Me.aff_X1_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_X1_min.Size = New System.Drawing.Size(80, 23)
        Me.aff_X1_min.TabIndex = 101
        Me.aff_X1_min.Text = "-1"
        Me.aff_X1_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_X1_max
        '
        Me.aff_X1_max.AcceptsReturn = True
        Me.aff_X1_max.BackColor = System.Drawing.SystemColors.Window
        Me.aff_X1_max.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_X1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_X1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_X1_max.Location = New System.Drawing.Point(270, 60)
        Me.aff_X1_max.MaxLength = 0
        Me.aff_X1_max.Name = "aff_X1_max"
        Me.aff_X1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_X1_max.Size = New System.Drawing.Size(80, 23)
        Me.aff_X1_max.TabIndex = 102
        Me.aff_X1_max.Text = "1"
        Me.aff_X1_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'button23
        '
        Me.button23.BackColor = System.Drawing.Color.Transparent
        Me.button23.Cursor = System.Windows.Forms.Cursors.Default
        Me.button23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.button23.Location = New System.Drawing.Point(90, 260)
        Me.button23.Name = "button23"
        Me.button23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.button23.Size = New System.Drawing.Size(100, 30)
        Me.button23.TabIndex = 144
        Me.button23.Text = "OK"
        Me.button23.UseVisualStyleBackColor = False
        '
        'Label3_9
        '
        Me.Label3_9.BackColor = System.Drawing.Color.Transparent
        Me.Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_9.Location = New System.Drawing.Point(60, 200)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_9.Size = New System.Drawing.Size(290, 20)
        Me.Label3_9.TabIndex = 160
        Me.Label3_9.Text = "affichage rapport de conduite"
        Me.Label3_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3_8
        '
        Me.Label3_8.BackColor = System.Drawing.Color.Transparent
        Me.Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_8.Location = New System.Drawing.Point(60, 150)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_8.Size = New System.Drawing.Size(200, 20)
        Me.Label3_8.TabIndex = 149
        Me.Label3_8.Text = "incrément de calcul"
        Me.Label3_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3_7
        '
        Me.Label3_7.BackColor = System.Drawing.Color.Transparent
        Me.Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_7.Location = New System.Drawing.Point(60, 90)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_7.Size = New System.Drawing.Size(200, 20)
        Me.Label3_7.TabIndex = 148
        Me.Label3_7.Text = "coefficient de déport Roue mini"
        Me.Label3_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3_6
        '
        Me.Label3_6.BackColor = System.Drawing.Color.Transparent
        Me.Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_6.Location = New System.Drawing.Point(60, 120)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_6.Size = New System.Drawing.Size(200, 20)
        Me.Label3_6.TabIndex = 147
        Me.Label3_6.Text = "coefficient de déport Roue maxi"
        Me.Label3_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3_11
        '
        Me.Label3_11.BackColor = System.Drawing.Color.Transparent
        Me.Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_11.Location = New System.Drawing.Point(60, 30)
        Me.Label3_11.Name = "Label3_11"
        Me.Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_11.Size = New System.Drawing.Size(200, 20)
        Me.Label3_11.TabIndex = 146
        Me.Label3_11.Text = "coefficient de déport Pignon mini"
        Me.Label3_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3_10
        '
        Me.Label3_10.BackColor = System.Drawing.Color.Transparent
        Me.Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_10.Location = New System.Drawing.Point(60, 60)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_10.Size = New System.Drawing.Size(200, 20)
        Me.Label3_10.TabIndex = 145
        Me.Label3_10.Text = "coefficient de déport Pignon maxi"
        Me.Label3_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3_2)
        Me.GroupBox1.Controls.Add(Me.aff_jeu_entraxe)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 110)
        Me.GroupBox1.TabIndex = 163
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "caractéristiques dentures utilisées :"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(474, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "- nombre des dents, angle de pression, angle d'hélice, coefficients de saillie et " & _
            "creux identiques aux valeurs indiquées dans les pages du pignon et de la roue"
        '
        'Label3_2
        '
        Me.Label3_2.BackColor = System.Drawing.Color.Transparent
        Me.Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_2.Location = New System.Drawing.Point(10, 80)
        Me.Label3_2.Name = "Label3_2"
        Me.Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_2.Size = New System.Drawing.Size(200, 20)
        Me.Label3_2.TabIndex = 117
        Me.Label3_2.Text = "- entraxe = entraxe mini + "
        Me.Label3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'aff_jeu_entraxe
        '
        Me.aff_jeu_entraxe.AcceptsReturn = True
        Me.aff_jeu_entraxe.BackColor = System.Drawing.SystemColors.Window
        Me.aff_jeu_entraxe.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_jeu_entraxe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_jeu_entraxe.ForeColor = System.Drawing.Color.Blue
        Me.aff_jeu_entraxe.Location = New System.Drawing.Point(210, 80)
        Me.aff_jeu_entraxe.MaxLength = 0
        Me.aff_jeu_entraxe.Name = "aff_jeu_entraxe"
        Me.aff_jeu_entraxe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_jeu_entraxe.Size = New System.Drawing.Size(80, 23)
        Me.aff_jeu_entraxe.TabIndex = 116
        Me.aff_jeu_entraxe.Text = "0.1"
        Me.aff_jeu_entraxe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Shape1_5
        '
        Me.Shape1_5.BackColor = System.Drawing.Color.Magenta
        Me.Shape1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1_5.Location = New System.Drawing.Point(60, 370)
        Me.Shape1_5.Name = "Shape1_5"
        Me.Shape1_5.Size = New System.Drawing.Size(16, 16)
        Me.Shape1_5.TabIndex = 162
        '
        'Shape1_4
        '
        Me.Shape1_4.BackColor = System.Drawing.Color.Green
        Me.Shape1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1_4.Location = New System.Drawing.Point(60, 340)
        Me.Shape1_4.Name = "Shape1_4"
        Me.Shape1_4.Size = New System.Drawing.Size(16, 16)
        Me.Shape1_4.TabIndex = 161
        '
        'Shape1_3
        '
        Me.Shape1_3.BackColor = System.Drawing.Color.Black
        Me.Shape1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1_3.Location = New System.Drawing.Point(60, 310)
        Me.Shape1_3.Name = "Shape1_3"
        Me.Shape1_3.Size = New System.Drawing.Size(16, 16)
        Me.Shape1_3.TabIndex = 160
        '
        'Shape1_2
        '
        Me.Shape1_2.BackColor = System.Drawing.Color.Red
        Me.Shape1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1_2.Location = New System.Drawing.Point(60, 280)
        Me.Shape1_2.Name = "Shape1_2"
        Me.Shape1_2.Size = New System.Drawing.Size(16, 16)
        Me.Shape1_2.TabIndex = 159
        '
        'Shape1_1
        '
        Me.Shape1_1.BackColor = System.Drawing.Color.Yellow
        Me.Shape1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1_1.Location = New System.Drawing.Point(60, 250)
        Me.Shape1_1.Name = "Shape1_1"
        Me.Shape1_1.Size = New System.Drawing.Size(16, 16)
        Me.Shape1_1.TabIndex = 158
        '
        'btn_information_2590
        '
        Me.btn_information_2590.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2590.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2590.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2590.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2590.Location = New System.Drawing.Point(10, 460)
        Me.btn_information_2590.Name = "btn_information_2590"
        Me.btn_information_2590.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2590.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2590.TabIndex = 157
        Me.btn_information_2590.Text = "?"
        Me.btn_information_2590.UseVisualStyleBackColor = False
        '
        'btn_information_2580
        '
        Me.btn_information_2580.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2580.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2580.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2580.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2580.Location = New System.Drawing.Point(10, 400)
        Me.btn_information_2580.Name = "btn_information_2580"
        Me.btn_information_2580.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2580.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2580.TabIndex = 156
        Me.btn_information_2580.Text = "?"
        Me.btn_information_2580.UseVisualStyleBackColor = False
        '
        'btn_information_2570
        '
        Me.btn_information_2570.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2570.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2570.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2570.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2570.Location = New System.Drawing.Point(10, 370)
        Me.btn_information_2570.Name = "btn_information_2570"
        Me.btn_information_2570.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2570.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2570.TabIndex = 155
        Me.btn_information_2570.Text = "?"
        Me.btn_information_2570.UseVisualStyleBackColor = False
        '
        'btn_information_2560
        '
        Me.btn_information_2560.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2560.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2560.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2560.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2560.Location = New System.Drawing.Point(10, 340)
        Me.btn_information_2560.Name = "btn_information_2560"
        Me.btn_information_2560.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2560.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2560.TabIndex = 154
        Me.btn_information_2560.Text = "?"
        Me.btn_information_2560.UseVisualStyleBackColor = False
        '
        'btn_information_2550
        '
        Me.btn_information_2550.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2550.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2550.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2550.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2550.Location = New System.Drawing.Point(10, 310)
        Me.btn_information_2550.Name = "btn_information_2550"
        Me.btn_information_2550.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2550.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2550.TabIndex = 153
        Me.btn_information_2550.Text = "?"
        Me.btn_information_2550.UseVisualStyleBackColor = False
        '
        'btn_information_2540
        '
        Me.btn_information_2540.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2540.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2540.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2540.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2540.Location = New System.Drawing.Point(10, 280)
        Me.btn_information_2540.Name = "btn_information_2540"
        Me.btn_information_2540.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2540.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2540.TabIndex = 152
        Me.btn_information_2540.Text = "?"
        Me.btn_information_2540.UseVisualStyleBackColor = False
        '
        'btn_information_2530
        '
        Me.btn_information_2530.BackColor = System.Drawing.Color.Transparent
        Me.btn_information_2530.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_information_2530.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_information_2530.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn_information_2530.Location = New System.Drawing.Point(10, 250)
        Me.btn_information_2530.Name = "btn_information_2530"
        Me.btn_information_2530.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btn_information_2530.Size = New System.Drawing.Size(30, 25)
        Me.btn_information_2530.TabIndex = 151
        Me.btn_information_2530.Text = "?"
        Me.btn_information_2530.UseVisualStyleBackColor = False
        '
        'button22
        '
        Me.button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button22.BackColor = System.Drawing.Color.Transparent
        Me.button22.Cursor = System.Windows.Forms.Cursors.Default
        Me.button22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.button22.Location = New System.Drawing.Point(330, 540)
        Me.button22.Name = "button22"
        Me.button22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.button22.Size = New System.Drawing.Size(120, 30)
        Me.button22.TabIndex = 142
        Me.button22.Text = "Options..."
        Me.button22.UseVisualStyleBackColor = False
        '
        'Check_5
        '
        Me.Check_5.BackColor = System.Drawing.Color.Transparent
        Me.Check_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_5.Location = New System.Drawing.Point(90, 370)
        Me.Check_5.Name = "Check_5"
        Me.Check_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_5.Size = New System.Drawing.Size(400, 20)
        Me.Check_5.TabIndex = 128
        Me.Check_5.Text = "5- affichage de la limite de l'interférence de taillage"
        Me.Check_5.UseVisualStyleBackColor = False
        '
        'Check_3
        '
        Me.Check_3.BackColor = System.Drawing.Color.Transparent
        Me.Check_3.Checked = True
        Me.Check_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_3.Location = New System.Drawing.Point(90, 310)
        Me.Check_3.Name = "Check_3"
        Me.Check_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_3.Size = New System.Drawing.Size(400, 20)
        Me.Check_3.TabIndex = 127
        Me.Check_3.Text = "3- affichage zone d'égalisation des glissements spécifiques"
        Me.Check_3.UseVisualStyleBackColor = False
        '
        'Check_62
        '
        Me.Check_62.BackColor = System.Drawing.Color.Transparent
        Me.Check_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_62.Location = New System.Drawing.Point(90, 460)
        Me.Check_62.Name = "Check_62"
        Me.Check_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_62.Size = New System.Drawing.Size(400, 20)
        Me.Check_62.TabIndex = 126
        Me.Check_62.Text = "6.2- affichage zone du glissement spécifique Roue"
        Me.Check_62.UseVisualStyleBackColor = False
        '
        'aff_gs1_max
        '
        Me.aff_gs1_max.AcceptsReturn = True
        Me.aff_gs1_max.BackColor = System.Drawing.SystemColors.Window
        Me.aff_gs1_max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_gs1_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_gs1_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_gs1_max.Location = New System.Drawing.Point(490, 430)
        Me.aff_gs1_max.MaxLength = 0
        Me.aff_gs1_max.Name = "aff_gs1_max"
        Me.aff_gs1_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_gs1_max.Size = New System.Drawing.Size(80, 23)
        Me.aff_gs1_max.TabIndex = 123
        Me.aff_gs1_max.Text = "3"
        Me.aff_gs1_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'aff_gs2_max
        '
        Me.aff_gs2_max.AcceptsReturn = True
        Me.aff_gs2_max.BackColor = System.Drawing.SystemColors.Window
        Me.aff_gs2_max.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_gs2_max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_gs2_max.ForeColor = System.Drawing.Color.Blue
        Me.aff_gs2_max.Location = New System.Drawing.Point(490, 490)
        Me.aff_gs2_max.MaxLength = 0
        Me.aff_gs2_max.Name = "aff_gs2_max"
        Me.aff_gs2_max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_gs2_max.Size = New System.Drawing.Size(80, 23)
        Me.aff_gs2_max.TabIndex = 122
        Me.aff_gs2_max.Text = "3"
        Me.aff_gs2_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check_1
        '
        Me.Check_1.BackColor = System.Drawing.Color.Transparent
        Me.Check_1.Checked = True
        Me.Check_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_1.Location = New System.Drawing.Point(90, 250)
        Me.Check_1.Name = "Check_1"
        Me.Check_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_1.Size = New System.Drawing.Size(400, 20)
        Me.Check_1.TabIndex = 121
        Me.Check_1.Text = "1- affichage zone sans interférence engrènement"
        Me.Check_1.UseVisualStyleBackColor = False
        '
        'Check_4
        '
        Me.Check_4.BackColor = System.Drawing.Color.Transparent
        Me.Check_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_4.Location = New System.Drawing.Point(90, 340)
        Me.Check_4.Name = "Check_4"
        Me.Check_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_4.Size = New System.Drawing.Size(400, 20)
        Me.Check_4.TabIndex = 120
        Me.Check_4.Text = "4- affichage de la limite avec épaisseur sommet dents >0"
        Me.Check_4.UseVisualStyleBackColor = False
        '
        'Check_61
        '
        Me.Check_61.BackColor = System.Drawing.Color.Transparent
        Me.Check_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_61.Location = New System.Drawing.Point(90, 400)
        Me.Check_61.Name = "Check_61"
        Me.Check_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_61.Size = New System.Drawing.Size(400, 20)
        Me.Check_61.TabIndex = 119
        Me.Check_61.Text = "6.1- affichage zone du glissement spécifique Pignon"
        Me.Check_61.UseVisualStyleBackColor = False
        '
        'Check_2
        '
        Me.Check_2.BackColor = System.Drawing.Color.Transparent
        Me.Check_2.Checked = True
        Me.Check_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_2.Location = New System.Drawing.Point(90, 280)
        Me.Check_2.Name = "Check_2"
        Me.Check_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_2.Size = New System.Drawing.Size(400, 20)
        Me.Check_2.TabIndex = 118
        Me.Check_2.Text = "2- affichage zone avec rapport de conduite > à"
        Me.Check_2.UseVisualStyleBackColor = False
        '
        'aff_epsilonG_min
        '
        Me.aff_epsilonG_min.AcceptsReturn = True
        Me.aff_epsilonG_min.BackColor = System.Drawing.SystemColors.Window
        Me.aff_epsilonG_min.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_epsilonG_min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_epsilonG_min.ForeColor = System.Drawing.Color.Blue
        Me.aff_epsilonG_min.Location = New System.Drawing.Point(490, 280)
        Me.aff_epsilonG_min.MaxLength = 0
        Me.aff_epsilonG_min.Name = "aff_epsilonG_min"
        Me.aff_epsilonG_min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_epsilonG_min.Size = New System.Drawing.Size(80, 23)
        Me.aff_epsilonG_min.TabIndex = 5
        Me.aff_epsilonG_min.Text = "1.4"
        Me.aff_epsilonG_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'button21
        '
        Me.button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button21.BackColor = System.Drawing.Color.Transparent
        Me.button21.Cursor = System.Windows.Forms.Cursors.Default
        Me.button21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.button21.Location = New System.Drawing.Point(470, 540)
        Me.button21.Name = "button21"
        Me.button21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.button21.Size = New System.Drawing.Size(120, 30)
        Me.button21.TabIndex = 4
        Me.button21.Text = "RAZ graphique"
        Me.button21.UseVisualStyleBackColor = False
        '
        'Label3_4
        '
        Me.Label3_4.BackColor = System.Drawing.Color.Transparent
        Me.Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_4.Location = New System.Drawing.Point(90, 430)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_4.Size = New System.Drawing.Size(400, 20)
        Me.Label3_4.TabIndex = 125
        Me.Label3_4.Text = "avec glissement spécifique maxi pignon < à"
        Me.Label3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3_3
        '
        Me.Label3_3.BackColor = System.Drawing.Color.Transparent
        Me.Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_3.Location = New System.Drawing.Point(90, 490)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

#End Region
End Class
