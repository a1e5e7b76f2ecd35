Partial Class frm1_pignon
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    Public WithEvents Command17 As System.Windows.Forms.Button
    Public WithEvents Command16 As System.Windows.Forms.Button
	Public WithEvents aff_rf1_max As System.Windows.Forms.TextBox
	Public WithEvents affichage_texte1_3139 As System.Windows.Forms.Label
	Public WithEvents Option71 As System.Windows.Forms.RadioButton
	Public WithEvents Option72 As System.Windows.Forms.RadioButton
	Public WithEvents Command18 As System.Windows.Forms.Button
    Public WithEvents Command19 As System.Windows.Forms.Button
	Public WithEvents aff_sn_vis As System.Windows.Forms.TextBox
	Public WithEvents aff_Csx As System.Windows.Forms.ComboBox
	Public WithEvents aff_nbkt As System.Windows.Forms.TextBox
	Public WithEvents aff_Z1 As System.Windows.Forms.ComboBox
	Public WithEvents aff_Csx1 As System.Windows.Forms.TextBox
	Public WithEvents affichage_texte1_3252 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3252 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3250 As System.Windows.Forms.Label
	Public WithEvents affichage_texte2_3008 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3008 As System.Windows.Forms.Label
	Public WithEvents affichage_texte2_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3002 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3004 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3000 As System.Windows.Forms.Label
    Public WithEvents aff_wkt1 As System.Windows.Forms.TextBox
    Public WithEvents aff_wkn1 As System.Windows.Forms.TextBox
    Public WithEvents aff_k1 As System.Windows.Forms.TextBox
    Public WithEvents aff_st1 As System.Windows.Forms.TextBox
	Public WithEvents aff_sn1 As System.Windows.Forms.TextBox
    Public WithEvents aff_At As System.Windows.Forms.TextBox
	Public WithEvents aff_mt As System.Windows.Forms.TextBox
	Public WithEvents aff_x1 As System.Windows.Forms.TextBox
	Public WithEvents aff_mn As System.Windows.Forms.ComboBox
	Public WithEvents aff_An As System.Windows.Forms.ComboBox
	Public WithEvents aff_beta As System.Windows.Forms.ComboBox
	Public WithEvents affichage_texte1_3022 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3020 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3018 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3016 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3014 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3012 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3010 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3006 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3004 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3002 As System.Windows.Forms.Label
	Public WithEvents affichage_texte1_3000 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3006 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3008 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3010 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3012 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3014 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3022 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3020 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3018 As System.Windows.Forms.Label
#End Region 
End Class
