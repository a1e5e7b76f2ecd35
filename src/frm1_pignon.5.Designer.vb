Partial Class frm1_pignon
    Inherits System.Windows.Forms.Form

    Public WithEvents affichage_texte1_4430 As System.Windows.Forms.Label
    Public WithEvents aff_teta_f1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_4420 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4430 As System.Windows.Forms.Label
    Public WithEvents aff_delta_a1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_4420 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4440 As System.Windows.Forms.Label
    Public WithEvents aff_delta_f1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_4410 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4410 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3308 As System.Windows.Forms.Label
    Public WithEvents aff_matiere1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3090 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3089 As System.Windows.Forms.Label
    Public WithEvents aff_hf_option As System.Windows.Forms.TextBox
    Public WithEvents Check0 As System.Windows.Forms.CheckBox
    Public WithEvents aff_ha_option As System.Windows.Forms.TextBox
    Public WithEvents image_dent1 As System.Windows.Forms.Panel
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents affichage_texte1_4490 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4470 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4480 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4460 As System.Windows.Forms.Label
    Public WithEvents aff_Rav1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4490 As System.Windows.Forms.Label
    Public WithEvents aff_Rbv1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4480 As System.Windows.Forms.Label
    Public WithEvents aff_Rpv1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4470 As System.Windows.Forms.Label
    Public WithEvents aff_Z1v As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4460 As System.Windows.Forms.Label
End Class
