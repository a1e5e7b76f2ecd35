Partial Class frm3_roue
    Inherits System.Windows.Forms.Form
#Region "Composants Windows Form Designer"

    Public WithEvents Check0 As System.Windows.Forms.CheckBox
    Public WithEvents Command16 As System.Windows.Forms.Button
    Public WithEvents Command17 As System.Windows.Forms.Button
    Public WithEvents aff_rf3_max As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_3139 As System.Windows.Forms.Label
    Public WithEvents image_icone As System.Windows.Forms.PictureBox
    Public WithEvents affichage_texte1_4400 As System.Windows.Forms.Label
    Public WithEvents aff_delta_3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4400 As System.Windows.Forms.Label
    Public WithEvents aff_Z3 As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte2_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte2_4440 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3002 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3000 As System.Windows.Forms.Label
    Public WithEvents aff_wkn3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_4440 As System.Windows.Forms.Label
    Public WithEvents aff_k3 As System.Windows.Forms.TextBox
    Public WithEvents aff_teta_a3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_4430 As System.Windows.Forms.Label
    Public WithEvents aff_sn3 As System.Windows.Forms.TextBox
    Public WithEvents aff_x3 As System.Windows.Forms.TextBox
    Public WithEvents aff_mn As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte_4410 As System.Windows.Forms.Label
    Public WithEvents aff_An As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte1_3020 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4420 As System.Windows.Forms.Label
    Public WithEvents aff_hf3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_4430 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3018 As System.Windows.Forms.Label
    Public WithEvents aff_teta_f3 As System.Windows.Forms.TextBox
    Public WithEvents aff_ha3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_4420 As System.Windows.Forms.Label
    Public WithEvents aff_df3 As System.Windows.Forms.TextBox
    Public WithEvents aff_sta3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4430 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3014 As System.Windows.Forms.Label
    Public WithEvents aff_delta_a3 As System.Windows.Forms.TextBox
    Public WithEvents aff_da3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_2288 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4420 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3012 As System.Windows.Forms.Label
    Public WithEvents aff_b3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4440 As System.Windows.Forms.Label
    Public WithEvents aff_formePied3 As System.Windows.Forms.ComboBox
    Public WithEvents aff_delta_f3 As System.Windows.Forms.TextBox
    Public WithEvents aff_db3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_4410 As System.Windows.Forms.Label
    Public WithEvents aff_chTete3 As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte1_4410 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2278 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3048 As System.Windows.Forms.Label
#End Region


End Class
