Partial Class frm_reducteur
    Inherits System.Windows.Forms.Form


    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent() 
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.GroupBox_etage_6 = New System.Windows.Forms.GroupBox
        Me.aff_entree_sortie_62 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_61 = New System.Windows.Forms.Label
        Me.aff_NbTours_roue_6 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_pignon_6 = New System.Windows.Forms.TextBox
        Me.Panel_6 = New System.Windows.Forms.Panel
        Me.affichage_texte_6_1222 = New System.Windows.Forms.Label
        Me.aff_NbTours_porte_sat_6 = New System.Windows.Forms.TextBox
        Me.aff_Z3_6 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_couronne_6 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_couronne_6 = New System.Windows.Forms.TextBox
        Me.Button_6 = New System.Windows.Forms.Button
        Me.aff_couple_couronne_6 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_couronne_6 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_64 = New System.Windows.Forms.Label
        Me.aff_vitesse_porte_sat_6 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_63 = New System.Windows.Forms.Label
        Me.affichage_texte_6_1218 = New System.Windows.Forms.Label
        Me.aff_couple_porte_sat_6 = New System.Windows.Forms.TextBox
        Me.aff_NbSatellite_6 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_porte_sat_6 = New System.Windows.Forms.TextBox
        Me.affichage_texte_6_1219 = New System.Windows.Forms.Label
        Me.aff_NbCycles_roue_6 = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_6_1216 = New System.Windows.Forms.Label
        Me.affichage_texte_6_1221 = New System.Windows.Forms.Label
        Me.aff_couple_roue_6 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_roue_6 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_pignon_6 = New System.Windows.Forms.TextBox
        Me.aff_couple_pignon_6 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_pignon_6 = New System.Windows.Forms.TextBox
        Me.aff_rendement_6 = New System.Windows.Forms.TextBox
        Me.aff_rapport_6 = New System.Windows.Forms.TextBox
        Me.aff_Z2_6 = New System.Windows.Forms.TextBox
        Me.aff_Z1_6 = New System.Windows.Forms.TextBox
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.affichage_texte2_3437 = New System.Windows.Forms.Label
        Me.affichage_texte2_3440 = New System.Windows.Forms.Label
        Me.affichage_texte2_3420 = New System.Windows.Forms.Label
        Me.affichage_texte2_3490 = New System.Windows.Forms.Label
        Me.affichage_texte2_3128 = New System.Windows.Forms.Label
        Me.affichage_texte2_3062 = New System.Windows.Forms.Label
        Me.affichage_texte2_3000 = New System.Windows.Forms.Label
        Me.GroupBox_etage_4 = New System.Windows.Forms.GroupBox
        Me.aff_entree_sortie_42 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_41 = New System.Windows.Forms.Label
        Me.aff_NbTours_roue_4 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_pignon_4 = New System.Windows.Forms.TextBox
        Me.Panel_4 = New System.Windows.Forms.Panel
        Me.affichage_texte_4_1222 = New System.Windows.Forms.Label
        Me.aff_NbTours_porte_sat_4 = New System.Windows.Forms.TextBox
        Me.aff_Z3_4 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_couronne_4 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_couronne_4 = New System.Windows.Forms.TextBox
        Me.Button_4 = New System.Windows.Forms.Button
        Me.aff_couple_couronne_4 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_couronne_4 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_44 = New System.Windows.Forms.Label
        Me.aff_vitesse_porte_sat_4 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_43 = New System.Windows.Forms.Label
        Me.affichage_texte_4_1218 = New System.Windows.Forms.Label
        Me.aff_couple_porte_sat_4 = New System.Windows.Forms.TextBox
        Me.aff_NbSatellite_4 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_porte_sat_4 = New System.Windows.Forms.TextBox
        Me.affichage_texte_4_1219 = New System.Windows.Forms.Label
        Me.aff_NbCycles_roue_4 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_4_1216 = New System.Windows.Forms.Label
        Me.affichage_texte_4_1221 = New System.Windows.Forms.Label
        Me.aff_couple_roue_4 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_roue_4 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_pignon_4 = New System.Windows.Forms.TextBox
        Me.aff_couple_pignon_4 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_pignon_4 = New System.Windows.Forms.TextBox
        Me.aff_rendement_4 = New System.Windows.Forms.TextBox
        Me.aff_rapport_4 = New System.Windows.Forms.TextBox
        Me.aff_Z2_4 = New System.Windows.Forms.TextBox
        Me.aff_Z1_4 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage_5 = New System.Windows.Forms.GroupBox
        Me.aff_entree_sortie_52 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_51 = New System.Windows.Forms.Label
        Me.aff_NbTours_roue_5 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_pignon_5 = New System.Windows.Forms.TextBox
        Me.Panel_5 = New System.Windows.Forms.Panel
        Me.affichage_texte_5_1222 = New System.Windows.Forms.Label
        Me.aff_NbTours_porte_sat_5 = New System.Windows.Forms.TextBox
        Me.aff_Z3_5 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_couronne_5 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_couronne_5 = New System.Windows.Forms.TextBox
        Me.Button_5 = New System.Windows.Forms.Button
        Me.aff_couple_couronne_5 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_couronne_5 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_54 = New System.Windows.Forms.Label
        Me.aff_vitesse_porte_sat_5 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_53 = New System.Windows.Forms.Label
        Me.affichage_texte_5_1218 = New System.Windows.Forms.Label
        Me.aff_couple_porte_sat_5 = New System.Windows.Forms.TextBox
        Me.aff_NbSatellite_5 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_porte_sat_5 = New System.Windows.Forms.TextBox
        Me.affichage_texte_5_1219 = New System.Windows.Forms.Label
        Me.aff_NbCycles_roue_5 = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_5_1216 = New System.Windows.Forms.Label
        Me.affichage_texte_5_1221 = New System.Windows.Forms.Label
        Me.aff_couple_roue_5 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_roue_5 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_pignon_5 = New System.Windows.Forms.TextBox
        Me.aff_couple_pignon_5 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_pignon_5 = New System.Windows.Forms.TextBox
        Me.aff_rendement_5 = New System.Windows.Forms.TextBox
        Me.aff_rapport_5 = New System.Windows.Forms.TextBox
        Me.aff_Z2_5 = New System.Windows.Forms.TextBox
        Me.aff_Z1_5 = New System.Windows.Forms.TextBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.affichage_texte1_3437 = New System.Windows.Forms.Label
        Me.affichage_texte1_3440 = New System.Windows.Forms.Label
        Me.affichage_texte1_3420 = New System.Windows.Forms.Label
        Me.affichage_texte1_3490 = New System.Windows.Forms.Label
        Me.affichage_texte1_3128 = New System.Windows.Forms.Label
        Me.affichage_texte1_3062 = New System.Windows.Forms.Label
        Me.affichage_texte1_3000 = New System.Windows.Forms.Label
        Me.GroupBox_train_global = New System.Windows.Forms.GroupBox
        Me.affichage_texte0_1322 = New System.Windows.Forms.Label
        Me.Button_0 = New System.Windows.Forms.Button
        Me.affichage_texte0_3491 = New System.Windows.Forms.Label
        Me.affichage_texte00_3420 = New System.Windows.Forms.Label
        Me.rbt_couple_global_sortie = New System.Windows.Forms.RadioButton
        Me.chk_calcul_avec_rendement = New System.Windows.Forms.CheckBox
        Me.rbt_couple_global_entree = New System.Windows.Forms.RadioButton
        Me.aff_NbTours_global_sortie = New System.Windows.Forms.TextBox
        Me.aff_couple_global_sortie = New System.Windows.Forms.TextBox
        Me.aff_vitesse_global_sortie = New System.Windows.Forms.TextBox
        Me.aff_NbTours_global_entree = New System.Windows.Forms.TextBox
        Me.aff_couple_global_entree = New System.Windows.Forms.TextBox
        Me.aff_vitesse_global_entree = New System.Windows.Forms.TextBox
        Me.affichage_texte0_1902 = New System.Windows.Forms.Label
        Me.affichage_texte0_1904 = New System.Windows.Forms.Label
        Me.affichage_texte0_3437 = New System.Windows.Forms.Label
        Me.affichage_texte0_3420 = New System.Windows.Forms.Label
        Me.affichage_texte0_3490 = New System.Windows.Forms.Label
        Me.aff_rendement_global = New System.Windows.Forms.TextBox
        Me.affichage_texte0_3125 = New System.Windows.Forms.Label
        Me.aff_rapport_global = New System.Windows.Forms.TextBox
        Me.affichage_texte0_3063 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.GroupBox_etage_1 = New System.Windows.Forms.GroupBox
        Me.Panel_1 = New System.Windows.Forms.Panel
        Me.affichage_texte_1_1222 = New System.Windows.Forms.Label
        Me.aff_NbTours_porte_sat_1 = New System.Windows.Forms.TextBox
        Me.aff_Z3_1 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_couronne_1 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_couronne_1 = New System.Windows.Forms.TextBox
        Me.Button_1 = New System.Windows.Forms.Button
        Me.aff_couple_couronne_1 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_couronne_1 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_14 = New System.Windows.Forms.Label
        Me.aff_vitesse_porte_sat_1 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_13 = New System.Windows.Forms.Label
        Me.affichage_texte_1_1218 = New System.Windows.Forms.Label
        Me.aff_couple_porte_sat_1 = New System.Windows.Forms.TextBox
        Me.aff_NbSatellite_1 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_porte_sat_1 = New System.Windows.Forms.TextBox
        Me.affichage_texte_1_1219 = New System.Windows.Forms.Label
        Me.aff_NbTours_roue_1 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_pignon_1 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_12 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_11 = New System.Windows.Forms.Label
        Me.aff_NbCycles_roue_1 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_1_1216 = New System.Windows.Forms.Label
        Me.aff_couple_roue_1 = New System.Windows.Forms.TextBox
        Me.affichage_texte_1_1221 = New System.Windows.Forms.Label
        Me.aff_vitesse_roue_1 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_pignon_1 = New System.Windows.Forms.TextBox
        Me.aff_couple_pignon_1 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_pignon_1 = New System.Windows.Forms.TextBox
        Me.aff_rendement_1 = New System.Windows.Forms.TextBox
        Me.aff_rapport_1 = New System.Windows.Forms.TextBox
        Me.aff_Z2_1 = New System.Windows.Forms.TextBox
        Me.aff_Z1_1 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage_2 = New System.Windows.Forms.GroupBox
        Me.aff_NbTours_roue_2 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_pignon_2 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_22 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_21 = New System.Windows.Forms.Label
        Me.aff_NbCycles_roue_2 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_2_1216 = New System.Windows.Forms.Label
        Me.affichage_texte_2_1221 = New System.Windows.Forms.Label
        Me.aff_couple_roue_2 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_roue_2 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_pignon_2 = New System.Windows.Forms.TextBox
        Me.aff_couple_pignon_2 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_pignon_2 = New System.Windows.Forms.TextBox
        Me.aff_rendement_2 = New System.Windows.Forms.TextBox
        Me.aff_rapport_2 = New System.Windows.Forms.TextBox
        Me.aff_Z2_2 = New System.Windows.Forms.TextBox
        Me.aff_Z1_2 = New System.Windows.Forms.TextBox
        Me.Panel_2 = New System.Windows.Forms.Panel
        Me.aff_NbTours_porte_sat_2 = New System.Windows.Forms.TextBox
        Me.Button_2 = New System.Windows.Forms.Button
        Me.aff_NbTours_couronne_2 = New System.Windows.Forms.TextBox
        Me.aff_Z3_2 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_couronne_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_2_1222 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_24 = New System.Windows.Forms.Label
        Me.aff_couple_couronne_2 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_23 = New System.Windows.Forms.Label
        Me.aff_NbCycles_couronne_2 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_porte_sat_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_2_1218 = New System.Windows.Forms.Label
        Me.aff_NbCycles_porte_sat_2 = New System.Windows.Forms.TextBox
        Me.aff_couple_porte_sat_2 = New System.Windows.Forms.TextBox
        Me.affichage_texte_2_1219 = New System.Windows.Forms.Label
        Me.aff_NbSatellite_2 = New System.Windows.Forms.TextBox
        Me.GroupBox_etage_3 = New System.Windows.Forms.GroupBox
        Me.aff_entree_sortie_32 = New System.Windows.Forms.Label
        Me.aff_entree_sortie_31 = New System.Windows.Forms.Label
        Me.aff_NbTours_roue_3 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_pignon_3 = New System.Windows.Forms.TextBox
        Me.Panel_3 = New System.Windows.Forms.Panel
        Me.affichage_texte_3_1222 = New System.Windows.Forms.Label
        Me.aff_NbTours_porte_sat_3 = New System.Windows.Forms.TextBox
        Me.aff_Z3_3 = New System.Windows.Forms.TextBox
        Me.aff_NbTours_couronne_3 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_couronne_3 = New System.Windows.Forms.TextBox
        Me.Button_3 = New System.Windows.Forms.Button
        Me.aff_couple_couronne_3 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_couronne_3 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_34 = New System.Windows.Forms.Label
        Me.aff_vitesse_porte_sat_3 = New System.Windows.Forms.TextBox
        Me.aff_entree_sortie_33 = New System.Windows.Forms.Label
        Me.affichage_texte_3_1218 = New System.Windows.Forms.Label
        Me.aff_couple_porte_sat_3 = New System.Windows.Forms.TextBox
        Me.aff_NbSatellite_3 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_porte_sat_3 = New System.Windows.Forms.TextBox
        Me.affichage_texte_3_1219 = New System.Windows.Forms.Label
        Me.aff_NbCycles_roue_3 = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.affichage_texte_3_1216 = New System.Windows.Forms.Label
        Me.affichage_texte_3_1221 = New System.Windows.Forms.Label
        Me.aff_couple_roue_3 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_roue_3 = New System.Windows.Forms.TextBox
        Me.aff_NbCycles_pignon_3 = New System.Windows.Forms.TextBox
        Me.aff_couple_pignon_3 = New System.Windows.Forms.TextBox
        Me.aff_vitesse_pignon_3 = New System.Windows.Forms.TextBox
        Me.aff_rendement_3 = New System.Windows.Forms.TextBox
        Me.aff_rapport_3 = New System.Windows.Forms.TextBox
        Me.aff_Z2_3 = New System.Windows.Forms.TextBox
        Me.aff_Z1_3 = New System.Windows.Forms.TextBox
        Me.unite_sortie = New System.Windows.Forms.Label
        Me.unite_entree = New System.Windows.Forms.Label
        Me.Command12 = New System.Windows.Forms.Button
        Me.Command11 = New System.Windows.Forms.Button
        Me.valeur_en_sortie = New System.Windows.Forms.RadioButton
        Me.aff_valeur_sortie = New System.Windows.Forms.TextBox
        Me.valeur_en_entree = New System.Windows.Forms.RadioButton
        Me.aff_valeur_entree = New System.Windows.Forms.TextBox
        Me.choix_valeurs = New System.Windows.Forms.Panel
        Me.texte_rubrique = New System.Windows.Forms.Label
        Me.Panel21.SuspendLayout()
        Me.GroupBox_etage_6.SuspendLayout()
        Me.Panel_6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        Me.GroupBox_etage_4.SuspendLayout()
        Me.Panel_4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage_5.SuspendLayout()
        Me.Panel_5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.GroupBox_train_global.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.GroupBox_etage_1.SuspendLayout()
        Me.Panel_1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_etage_2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_2.SuspendLayout()
        Me.GroupBox_etage_3.SuspendLayout()
        Me.Panel_3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.choix_valeurs.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel21
        '
        Me.Panel21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel21.AutoSize = True
        Me.Panel21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel21.Controls.Add(Me.GroupBox_etage_6)
        Me.Panel21.Controls.Add(Me.Panel22)
        Me.Panel21.Controls.Add(Me.GroupBox_etage_4)
        Me.Panel21.Controls.Add(Me.GroupBox_etage_5)
        Me.Panel21.Location = New System.Drawing.Point(0, 440)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1800, 281)
        Me.Panel21.TabIndex = 0
        '
        'GroupBox_etage_6
        '
        Me.GroupBox_etage_6.AutoSize = True
        Me.GroupBox_etage_6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage_6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox_etage_6.Controls.Add(Me.aff_entree_sortie_62)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_entree_sortie_61)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_NbTours_roue_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_NbTours_pignon_6)
        Me.GroupBox_etage_6.Controls.Add(Me.Panel_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_NbCycles_roue_6)
        Me.GroupBox_etage_6.Controls.Add(Me.PictureBox6)
        Me.GroupBox_etage_6.Controls.Add(Me.affichage_texte_6_1216)
        Me.GroupBox_etage_6.Controls.Add(Me.affichage_texte_6_1221)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_couple_roue_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_vitesse_roue_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_NbCycles_pignon_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_couple_pignon_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_vitesse_pignon_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_rendement_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_rapport_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_Z2_6)
        Me.GroupBox_etage_6.Controls.Add(Me.aff_Z1_6)
        Me.GroupBox_etage_6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_etage_6.Location = New System.Drawing.Point(1320, 0)
        Me.GroupBox_etage_6.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_6.Name = "GroupBox_etage_6"
        Me.GroupBox_etage_6.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_etage_6.Size = New System.Drawing.Size(480, 281)
        Me.GroupBox_etage_6.TabIndex = 5
        Me.GroupBox_etage_6.TabStop = False
        Me.GroupBox_etage_6.Text = "1916 etage 6"
        '
        'aff_entree_sortie_62
        '
        Me.aff_entree_sortie_62.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_62.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_62.Location = New System.Drawing.Point(130, 40)
        Me.aff_entree_sortie_62.Margin = New System.Windows.Forms.Padding(0)
        Me.aff_entree_sortie_62.Name = "aff_entree_sortie_62"
        Me.aff_entree_sortie_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_62.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_62.TabIndex = 195
        Me.aff_entree_sortie_62.Text = "in/out/fix"
        Me.aff_entree_sortie_62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_entree_sortie_61
        '
        Me.aff_entree_sortie_61.AutoEllipsis = True
        Me.aff_entree_sortie_61.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_61.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_61.Location = New System.Drawing.Point(10, 40)
        Me.aff_entree_sortie_61.Name = "aff_entree_sortie_61"
        Me.aff_entree_sortie_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_61.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_61.TabIndex = 194
        Me.aff_entree_sortie_61.Text = "in/out/fix"
        Me.aff_entree_sortie_61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_roue_6
        '
        Me.aff_NbTours_roue_6.AcceptsReturn = True
        Me.aff_NbTours_roue_6.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_roue_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_roue_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_roue_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_roue_6.Location = New System.Drawing.Point(130, 240)
        Me.aff_NbTours_roue_6.MaxLength = 0
        Me.aff_NbTours_roue_6.Name = "aff_NbTours_roue_6"
        Me.aff_NbTours_roue_6.ReadOnly = True
        Me.aff_NbTours_roue_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_roue_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_roue_6.TabIndex = 193
        '
        'aff_NbTours_pignon_6
        '
        Me.aff_NbTours_pignon_6.AcceptsReturn = True
        Me.aff_NbTours_pignon_6.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_pignon_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_pignon_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_pignon_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_pignon_6.Location = New System.Drawing.Point(10, 240)
        Me.aff_NbTours_pignon_6.MaxLength = 0
        Me.aff_NbTours_pignon_6.Name = "aff_NbTours_pignon_6"
        Me.aff_NbTours_pignon_6.ReadOnly = True
        Me.aff_NbTours_pignon_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_pignon_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_pignon_6.TabIndex = 192
        '
        'Panel_6
        '
        Me.Panel_6.Controls.Add(Me.affichage_texte_6_1222)
        Me.Panel_6.Controls.Add(Me.aff_NbTours_porte_sat_6)
        Me.Panel_6.Controls.Add(Me.aff_Z3_6)
        Me.Panel_6.Controls.Add(Me.aff_NbTours_couronne_6)
        Me.Panel_6.Controls.Add(Me.aff_vitesse_couronne_6)
        Me.Panel_6.Controls.Add(Me.Button_6)
        Me.Panel_6.Controls.Add(Me.aff_couple_couronne_6)
        Me.Panel_6.Controls.Add(Me.aff_NbCycles_couronne_6)
        Me.Panel_6.Controls.Add(Me.aff_entree_sortie_64)
        Me.Panel_6.Controls.Add(Me.aff_vitesse_porte_sat_6)
        Me.Panel_6.Controls.Add(Me.aff_entree_sortie_63)
        Me.Panel_6.Controls.Add(Me.affichage_texte_6_1218)
        Me.Panel_6.Controls.Add(Me.aff_couple_porte_sat_6)
        Me.Panel_6.Controls.Add(Me.aff_NbSatellite_6)
        Me.Panel_6.Controls.Add(Me.aff_NbCycles_porte_sat_6)
        Me.Panel_6.Controls.Add(Me.affichage_texte_6_1219)
        Me.Panel_6.Location = New System.Drawing.Point(240, 10)
        Me.Panel_6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_6.Name = "Panel_6"
        Me.Panel_6.Size = New System.Drawing.Size(240, 255)
        Me.Panel_6.TabIndex = 191
        '
        'affichage_texte_6_1222
        '
        Me.affichage_texte_6_1222.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6_1222.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_6_1222.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_6_1222.Location = New System.Drawing.Point(10, 10)
        Me.affichage_texte_6_1222.Name = "affichage_texte_6_1222"
        Me.affichage_texte_6_1222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_6_1222.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_6_1222.TabIndex = 172
        Me.affichage_texte_6_1222.Text = "1222couronne"
        Me.affichage_texte_6_1222.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_NbTours_porte_sat_6
        '
        Me.aff_NbTours_porte_sat_6.AcceptsReturn = True
        Me.aff_NbTours_porte_sat_6.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_porte_sat_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_porte_sat_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_porte_sat_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_porte_sat_6.Location = New System.Drawing.Point(130, 230)
        Me.aff_NbTours_porte_sat_6.MaxLength = 0
        Me.aff_NbTours_porte_sat_6.Name = "aff_NbTours_porte_sat_6"
        Me.aff_NbTours_porte_sat_6.ReadOnly = True
        Me.aff_NbTours_porte_sat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_porte_sat_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_porte_sat_6.TabIndex = 189
        '
        'aff_Z3_6
        '
        Me.aff_Z3_6.AcceptsReturn = True
        Me.aff_Z3_6.BackColor = System.Drawing.Color.White
        Me.aff_Z3_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z3_6.ForeColor = System.Drawing.Color.Black
        Me.aff_Z3_6.Location = New System.Drawing.Point(10, 50)
        Me.aff_Z3_6.MaxLength = 0
        Me.aff_Z3_6.Name = "aff_Z3_6"
        Me.aff_Z3_6.ReadOnly = True
        Me.aff_Z3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z3_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z3_6.TabIndex = 169
        '
        'aff_NbTours_couronne_6
        '
        Me.aff_NbTours_couronne_6.AcceptsReturn = True
        Me.aff_NbTours_couronne_6.BackColor = System.Drawing.Color.White
        Me.aff_NbTours_couronne_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbTours_couronne_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbTours_couronne_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbTours_couronne_6.Location = New System.Drawing.Point(10, 230)
        Me.aff_NbTours_couronne_6.MaxLength = 0
        Me.aff_NbTours_couronne_6.Name = "aff_NbTours_couronne_6"
        Me.aff_NbTours_couronne_6.ReadOnly = True
        Me.aff_NbTours_couronne_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbTours_couronne_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbTours_couronne_6.TabIndex = 188
        '
        'aff_vitesse_couronne_6
        '
        Me.aff_vitesse_couronne_6.AcceptsReturn = True
        Me.aff_vitesse_couronne_6.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_couronne_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_couronne_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_couronne_6.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_couronne_6.Location = New System.Drawing.Point(10, 140)
        Me.aff_vitesse_couronne_6.MaxLength = 0
        Me.aff_vitesse_couronne_6.Name = "aff_vitesse_couronne_6"
        Me.aff_vitesse_couronne_6.ReadOnly = True
        Me.aff_vitesse_couronne_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_couronne_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_couronne_6.TabIndex = 170
        '
        'Button_6
        '
        Me.Button_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_6.ForeColor = System.Drawing.Color.Black
        Me.Button_6.Location = New System.Drawing.Point(200, 80)
        Me.Button_6.Name = "Button_6"
        Me.Button_6.Size = New System.Drawing.Size(30, 50)
        Me.Button_6.TabIndex = 168
        Me.Button_6.Text = "<"
        Me.Button_6.UseVisualStyleBackColor = True
        '
        'aff_couple_couronne_6
        '
        Me.aff_couple_couronne_6.AcceptsReturn = True
        Me.aff_couple_couronne_6.BackColor = System.Drawing.Color.White
        Me.aff_couple_couronne_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_couronne_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_couronne_6.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_couronne_6.Location = New System.Drawing.Point(10, 170)
        Me.aff_couple_couronne_6.MaxLength = 0
        Me.aff_couple_couronne_6.Name = "aff_couple_couronne_6"
        Me.aff_couple_couronne_6.ReadOnly = True
        Me.aff_couple_couronne_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_couronne_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_couronne_6.TabIndex = 171
        '
        'aff_NbCycles_couronne_6
        '
        Me.aff_NbCycles_couronne_6.AcceptsReturn = True
        Me.aff_NbCycles_couronne_6.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_couronne_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_couronne_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_couronne_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_couronne_6.Location = New System.Drawing.Point(10, 200)
        Me.aff_NbCycles_couronne_6.MaxLength = 0
        Me.aff_NbCycles_couronne_6.Name = "aff_NbCycles_couronne_6"
        Me.aff_NbCycles_couronne_6.ReadOnly = True
        Me.aff_NbCycles_couronne_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_couronne_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_couronne_6.TabIndex = 173
        '
        'aff_entree_sortie_64
        '
        Me.aff_entree_sortie_64.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_64.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_64.Location = New System.Drawing.Point(130, 30)
        Me.aff_entree_sortie_64.Name = "aff_entree_sortie_64"
        Me.aff_entree_sortie_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_64.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_64.TabIndex = 185
        Me.aff_entree_sortie_64.Text = "in/out/fix"
        Me.aff_entree_sortie_64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_vitesse_porte_sat_6
        '
        Me.aff_vitesse_porte_sat_6.AcceptsReturn = True
        Me.aff_vitesse_porte_sat_6.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_porte_sat_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_porte_sat_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_porte_sat_6.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_porte_sat_6.Location = New System.Drawing.Point(130, 140)
        Me.aff_vitesse_porte_sat_6.MaxLength = 0
        Me.aff_vitesse_porte_sat_6.Name = "aff_vitesse_porte_sat_6"
        Me.aff_vitesse_porte_sat_6.ReadOnly = True
        Me.aff_vitesse_porte_sat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_porte_sat_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_porte_sat_6.TabIndex = 175
        '
        'aff_entree_sortie_63
        '
        Me.aff_entree_sortie_63.BackColor = System.Drawing.Color.Transparent
        Me.aff_entree_sortie_63.Cursor = System.Windows.Forms.Cursors.Default
        Me.aff_entree_sortie_63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_entree_sortie_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.aff_entree_sortie_63.Location = New System.Drawing.Point(10, 30)
        Me.aff_entree_sortie_63.Name = "aff_entree_sortie_63"
        Me.aff_entree_sortie_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_entree_sortie_63.Size = New System.Drawing.Size(100, 20)
        Me.aff_entree_sortie_63.TabIndex = 183
        Me.aff_entree_sortie_63.Text = "in/out/fix"
        Me.aff_entree_sortie_63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_6_1218
        '
        Me.affichage_texte_6_1218.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6_1218.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_6_1218.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_6_1218.Location = New System.Drawing.Point(120, 10)
        Me.affichage_texte_6_1218.Name = "affichage_texte_6_1218"
        Me.affichage_texte_6_1218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_6_1218.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_6_1218.TabIndex = 177
        Me.affichage_texte_6_1218.Text = "1218 porte sat"
        Me.affichage_texte_6_1218.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_porte_sat_6
        '
        Me.aff_couple_porte_sat_6.AcceptsReturn = True
        Me.aff_couple_porte_sat_6.BackColor = System.Drawing.Color.White
        Me.aff_couple_porte_sat_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_porte_sat_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_porte_sat_6.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_porte_sat_6.Location = New System.Drawing.Point(130, 170)
        Me.aff_couple_porte_sat_6.MaxLength = 0
        Me.aff_couple_porte_sat_6.Name = "aff_couple_porte_sat_6"
        Me.aff_couple_porte_sat_6.ReadOnly = True
        Me.aff_couple_porte_sat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_porte_sat_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_porte_sat_6.TabIndex = 176
        '
        'aff_NbSatellite_6
        '
        Me.aff_NbSatellite_6.AcceptsReturn = True
        Me.aff_NbSatellite_6.BackColor = System.Drawing.Color.White
        Me.aff_NbSatellite_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbSatellite_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbSatellite_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbSatellite_6.Location = New System.Drawing.Point(130, 100)
        Me.aff_NbSatellite_6.MaxLength = 0
        Me.aff_NbSatellite_6.Name = "aff_NbSatellite_6"
        Me.aff_NbSatellite_6.ReadOnly = True
        Me.aff_NbSatellite_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbSatellite_6.Size = New System.Drawing.Size(40, 23)
        Me.aff_NbSatellite_6.TabIndex = 178
        Me.aff_NbSatellite_6.Text = "3"
        '
        'aff_NbCycles_porte_sat_6
        '
        Me.aff_NbCycles_porte_sat_6.AcceptsReturn = True
        Me.aff_NbCycles_porte_sat_6.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_porte_sat_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_porte_sat_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_porte_sat_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_porte_sat_6.Location = New System.Drawing.Point(130, 200)
        Me.aff_NbCycles_porte_sat_6.MaxLength = 0
        Me.aff_NbCycles_porte_sat_6.Name = "aff_NbCycles_porte_sat_6"
        Me.aff_NbCycles_porte_sat_6.ReadOnly = True
        Me.aff_NbCycles_porte_sat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_porte_sat_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_porte_sat_6.TabIndex = 180
        '
        'affichage_texte_6_1219
        '
        Me.affichage_texte_6_1219.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6_1219.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_6_1219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_6_1219.Location = New System.Drawing.Point(10, 100)
        Me.affichage_texte_6_1219.Name = "affichage_texte_6_1219"
        Me.affichage_texte_6_1219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_6_1219.Size = New System.Drawing.Size(120, 20)
        Me.affichage_texte_6_1219.TabIndex = 179
        Me.affichage_texte_6_1219.Text = "1919 Nb satellites"
        Me.affichage_texte_6_1219.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aff_NbCycles_roue_6
        '
        Me.aff_NbCycles_roue_6.AcceptsReturn = True
        Me.aff_NbCycles_roue_6.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_roue_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_roue_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_roue_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_roue_6.Location = New System.Drawing.Point(130, 210)
        Me.aff_NbCycles_roue_6.MaxLength = 0
        Me.aff_NbCycles_roue_6.Name = "aff_NbCycles_roue_6"
        Me.aff_NbCycles_roue_6.ReadOnly = True
        Me.aff_NbCycles_roue_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_roue_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_roue_6.TabIndex = 170
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox6.Image = My.Resources.Resources.btn_exter_PetR1
        Me.PictureBox6.Location = New System.Drawing.Point(10, 90)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 169
        Me.PictureBox6.TabStop = False
        '
        'affichage_texte_6_1216
        '
        Me.affichage_texte_6_1216.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6_1216.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_6_1216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_6_1216.Location = New System.Drawing.Point(10, 20)
        Me.affichage_texte_6_1216.Name = "affichage_texte_6_1216"
        Me.affichage_texte_6_1216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_6_1216.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_6_1216.TabIndex = 168
        Me.affichage_texte_6_1216.Text = "1216pignon"
        Me.affichage_texte_6_1216.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'affichage_texte_6_1221
        '
        Me.affichage_texte_6_1221.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte_6_1221.Cursor = System.Windows.Forms.Cursors.Default
        Me.affichage_texte_6_1221.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte_6_1221.Location = New System.Drawing.Point(130, 20)
        Me.affichage_texte_6_1221.Name = "affichage_texte_6_1221"
        Me.affichage_texte_6_1221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte_6_1221.Size = New System.Drawing.Size(100, 20)
        Me.affichage_texte_6_1221.TabIndex = 167
        Me.affichage_texte_6_1221.Text = "1221roue"
        Me.affichage_texte_6_1221.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'aff_couple_roue_6
        '
        Me.aff_couple_roue_6.AcceptsReturn = True
        Me.aff_couple_roue_6.BackColor = System.Drawing.Color.White
        Me.aff_couple_roue_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_roue_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_roue_6.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_roue_6.Location = New System.Drawing.Point(130, 180)
        Me.aff_couple_roue_6.MaxLength = 0
        Me.aff_couple_roue_6.Name = "aff_couple_roue_6"
        Me.aff_couple_roue_6.ReadOnly = True
        Me.aff_couple_roue_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_roue_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_roue_6.TabIndex = 24
        '
        'aff_vitesse_roue_6
        '
        Me.aff_vitesse_roue_6.AcceptsReturn = True
        Me.aff_vitesse_roue_6.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_roue_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_roue_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_roue_6.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_roue_6.Location = New System.Drawing.Point(130, 150)
        Me.aff_vitesse_roue_6.MaxLength = 0
        Me.aff_vitesse_roue_6.Name = "aff_vitesse_roue_6"
        Me.aff_vitesse_roue_6.ReadOnly = True
        Me.aff_vitesse_roue_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_roue_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_roue_6.TabIndex = 23
        '
        'aff_NbCycles_pignon_6
        '
        Me.aff_NbCycles_pignon_6.AcceptsReturn = True
        Me.aff_NbCycles_pignon_6.BackColor = System.Drawing.Color.White
        Me.aff_NbCycles_pignon_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_NbCycles_pignon_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_NbCycles_pignon_6.ForeColor = System.Drawing.Color.Black
        Me.aff_NbCycles_pignon_6.Location = New System.Drawing.Point(10, 210)
        Me.aff_NbCycles_pignon_6.MaxLength = 0
        Me.aff_NbCycles_pignon_6.Name = "aff_NbCycles_pignon_6"
        Me.aff_NbCycles_pignon_6.ReadOnly = True
        Me.aff_NbCycles_pignon_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_NbCycles_pignon_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_NbCycles_pignon_6.TabIndex = 22
        '
        'aff_couple_pignon_6
        '
        Me.aff_couple_pignon_6.AcceptsReturn = True
        Me.aff_couple_pignon_6.BackColor = System.Drawing.Color.White
        Me.aff_couple_pignon_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_couple_pignon_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_couple_pignon_6.ForeColor = System.Drawing.Color.Black
        Me.aff_couple_pignon_6.Location = New System.Drawing.Point(10, 180)
        Me.aff_couple_pignon_6.MaxLength = 0
        Me.aff_couple_pignon_6.Name = "aff_couple_pignon_6"
        Me.aff_couple_pignon_6.ReadOnly = True
        Me.aff_couple_pignon_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_couple_pignon_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_couple_pignon_6.TabIndex = 20
        '
        'aff_vitesse_pignon_6
        '
        Me.aff_vitesse_pignon_6.AcceptsReturn = True
        Me.aff_vitesse_pignon_6.BackColor = System.Drawing.Color.White
        Me.aff_vitesse_pignon_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_vitesse_pignon_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_vitesse_pignon_6.ForeColor = System.Drawing.Color.Black
        Me.aff_vitesse_pignon_6.Location = New System.Drawing.Point(10, 150)
        Me.aff_vitesse_pignon_6.MaxLength = 0
        Me.aff_vitesse_pignon_6.Name = "aff_vitesse_pignon_6"
        Me.aff_vitesse_pignon_6.ReadOnly = True
        Me.aff_vitesse_pignon_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_vitesse_pignon_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_vitesse_pignon_6.TabIndex = 18
        '
        'aff_rendement_6
        '
        Me.aff_rendement_6.AcceptsReturn = True
        Me.aff_rendement_6.BackColor = System.Drawing.Color.White
        Me.aff_rendement_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rendement_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rendement_6.ForeColor = System.Drawing.Color.Black
        Me.aff_rendement_6.Location = New System.Drawing.Point(70, 120)
        Me.aff_rendement_6.MaxLength = 0
        Me.aff_rendement_6.Name = "aff_rendement_6"
        Me.aff_rendement_6.ReadOnly = True
        Me.aff_rendement_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rendement_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_rendement_6.TabIndex = 16
        '
        'aff_rapport_6
        '
        Me.aff_rapport_6.AcceptsReturn = True
        Me.aff_rapport_6.BackColor = System.Drawing.Color.White
        Me.aff_rapport_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_rapport_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_rapport_6.ForeColor = System.Drawing.Color.Black
        Me.aff_rapport_6.Location = New System.Drawing.Point(70, 90)
        Me.aff_rapport_6.MaxLength = 0
        Me.aff_rapport_6.Name = "aff_rapport_6"
        Me.aff_rapport_6.ReadOnly = True
        Me.aff_rapport_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_rapport_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_rapport_6.TabIndex = 14
        '
        'aff_Z2_6
        '
        Me.aff_Z2_6.AcceptsReturn = True
        Me.aff_Z2_6.BackColor = System.Drawing.Color.White
        Me.aff_Z2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z2_6.ForeColor = System.Drawing.Color.Black
        Me.aff_Z2_6.Location = New System.Drawing.Point(130, 60)
        Me.aff_Z2_6.Margin = New System.Windows.Forms.Padding(10)
        Me.aff_Z2_6.MaxLength = 0
        Me.aff_Z2_6.Name = "aff_Z2_6"
        Me.aff_Z2_6.ReadOnly = True
        Me.aff_Z2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z2_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z2_6.TabIndex = 12
        '
        'aff_Z1_6
        '
        Me.aff_Z1_6.AcceptsReturn = True
        Me.aff_Z1_6.BackColor = System.Drawing.Color.White
        Me.aff_Z1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.aff_Z1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aff_Z1_6.ForeColor = System.Drawing.Color.Black
        Me.aff_Z1_6.Location = New System.Drawing.Point(10, 60)
        Me.aff_Z1_6.MaxLength = 0
        Me.aff_Z1_6.Name = "aff_Z1_6"
        Me.aff_Z1_6.ReadOnly = True
        Me.aff_Z1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aff_Z1_6.Size = New System.Drawing.Size(100, 23)
        Me.aff_Z1_6.TabIndex = 10
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.affichage_texte2_3437)
        Me.Panel22.Controls.Add(Me.affichage_texte2_3440)
        Me.Panel22.Controls.Add(Me.affichage_texte2_3420)
        Me.Panel22.Controls.Add(Me.affichage_texte2_3490)
        Me.Panel22.Controls.Add(Me.affichage_texte2_3128)
        Me.Panel22.Controls.Add(Me.affichage_texte2_3062)
        Me.Panel22.Controls.Add(Me.affichage_texte2_3000)
        Me.Panel22.Location = New System.Drawing.Point(10, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(300, 270)
        Me.Panel22.TabIndex = 1
        '
        'affichage_texte2_3437
        '
        Me.affichage_texte2_3437.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3437.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3437.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3437.Location = New System.Drawing.Point(10, 242)
        Me.affichage_texte2_3437.Name = "affichage_texte2_3437"
        Me.affichage_texte2_3437.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3437.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3437.TabIndex = 28
        Me.affichage_texte2_3437.Tag = ""
        Me.affichage_texte2_3437.Text = "3437 Nombre de cycles de flexion par dent"
        Me.affichage_texte2_3437.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3440
        '
        Me.affichage_texte2_3440.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3440.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3440.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3440.Location = New System.Drawing.Point(10, 212)
        Me.affichage_texte2_3440.Name = "affichage_texte2_3440"
        Me.affichage_texte2_3440.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3440.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3440.TabIndex = 27
        Me.affichage_texte2_3440.Tag = ""
        Me.affichage_texte2_3440.Text = "3440 Nombre de cycles de flexion par dent"
        Me.affichage_texte2_3440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3420
        '
        Me.affichage_texte2_3420.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3420.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3420.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3420.Location = New System.Drawing.Point(10, 182)
        Me.affichage_texte2_3420.Name = "affichage_texte2_3420"
        Me.affichage_texte2_3420.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3420.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3420.TabIndex = 26
        Me.affichage_texte2_3420.Tag = ""
        Me.affichage_texte2_3420.Text = "3420 Couple de rotation"
        Me.affichage_texte2_3420.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3490
        '
        Me.affichage_texte2_3490.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3490.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3490.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3490.Location = New System.Drawing.Point(10, 152)
        Me.affichage_texte2_3490.Name = "affichage_texte2_3490"
        Me.affichage_texte2_3490.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3490.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3490.TabIndex = 25
        Me.affichage_texte2_3490.Tag = ""
        Me.affichage_texte2_3490.Text = "3490 Vitesse de rotation"
        Me.affichage_texte2_3490.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3128
        '
        Me.affichage_texte2_3128.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3128.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3128.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3128.Location = New System.Drawing.Point(10, 122)
        Me.affichage_texte2_3128.Name = "affichage_texte2_3128"
        Me.affichage_texte2_3128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3128.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3128.TabIndex = 24
        Me.affichage_texte2_3128.Tag = ""
        Me.affichage_texte2_3128.Text = "3128 Rendement dentures si pignon moteur"
        Me.affichage_texte2_3128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3062
        '
        Me.affichage_texte2_3062.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3062.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3062.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3062.Location = New System.Drawing.Point(10, 92)
        Me.affichage_texte2_3062.Name = "affichage_texte2_3062"
        Me.affichage_texte2_3062.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3062.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3062.TabIndex = 23
        Me.affichage_texte2_3062.Tag = ""
        Me.affichage_texte2_3062.Text = "3062 Rapport de vitesse"
        Me.affichage_texte2_3062.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'affichage_texte2_3000
        '
        Me.affichage_texte2_3000.BackColor = System.Drawing.Color.Transparent
        Me.affichage_texte2_3000.Cursor = System.Windows.Forms.Cursors.Help
        Me.affichage_texte2_3000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.affichage_texte2_3000.Location = New System.Drawing.Point(10, 62)
        Me.affichage_texte2_3000.Name = "affichage_texte2_3000"
        Me.affichage_texte2_3000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.affichage_texte2_3000.Size = New System.Drawing.Size(280, 20)
        Me.affichage_texte2_3000.TabIndex = 22
        Me.affichage_texte2_3000.Tag = ""
        Me.affichage_texte2_3000.Text = "3000 Nombre de dents"
        Me.affichage_texte2_3000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_etage_4
        '
        Me.GroupBox_etage_4.AutoSize = True
        Me.GroupBox_etage_4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox_etage_4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.GroupBox_etage_4.Controls.Add(Me.aff_entree_sortie_42)
        Me.GroupBox_etage_4.Controls.Add(Me.aff_entree_sortie_41)
        Me.GroupBox_etage_4.Controls.Add(Me.aff_NbTours_roue_4)
        Me.GroupBox_etage_4.Controls.Add(Me.aff_NbTours_pignon_4)
        Me.GroupBox_etage_4.Controls.Add(Me.Panel_4)
        Me.GroupBox_etage_4.Controls.Add(Me.aff_NbCycles_roue_4)
        Me.GroupBox_etage_4.Controls.Add(Me.PictureBox4)
        Me.GroupBox_etage_4.Controls.Add(Me.affichage_texte_4_1216)
        Me.GroupBox_etage_4.Controls.Add(Me.affichage_texte_4_1221)
        Me.GroupBox_etage_4.Controls.Add(Me.aff_couple_roue_4)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
