Partial Class frm2_roue
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public WithEvents Command16 As System.Windows.Forms.Button
    Public WithEvents aff_rf2_max As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_3139 As System.Windows.Forms.Label
    Public WithEvents Command17 As System.Windows.Forms.Button
    Public WithEvents affichage_texte_3308 As System.Windows.Forms.Label
    Public WithEvents aff_matiere2 As System.Windows.Forms.TextBox
    Public WithEvents image_dent2 As System.Windows.Forms.Panel
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents affichage_texte_3090 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3089 As System.Windows.Forms.Label
    Public WithEvents Check0 As System.Windows.Forms.CheckBox
    Public WithEvents affichage_texte1_4490 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4470 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4480 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4460 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4490 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4480 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4470 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4460 As System.Windows.Forms.Label
    Public WithEvents aff_Rav2 As System.Windows.Forms.TextBox
    Public WithEvents aff_Rbv2 As System.Windows.Forms.TextBox
    Public WithEvents aff_Rpv2 As System.Windows.Forms.TextBox
    Public WithEvents aff_Z2v As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_1219 As System.Windows.Forms.Label
    Public WithEvents aff_NbSatellites As System.Windows.Forms.ComboBox
    Public WithEvents aff_element_menant As System.Windows.Forms.ComboBox
#End Region
End Class
