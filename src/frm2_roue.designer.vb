<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm2_roue
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte2_3140 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_3140 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_1_25_1_50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_20_1_45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_15_1_40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_10_1_35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_05_1_30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_00_1_25 As System.Windows.Forms.RadioButton
    Friend WithEvents affichage_texte_2_3139 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_3139 As System.Windows.Forms.Label
    Friend WithEvents choix_rf_max As System.Windows.Forms.Panel
    Friend WithEvents choix_dtete As System.Windows.Forms.Panel
    Friend WithEvents choix_dpied As System.Windows.Forms.Panel
    Friend WithEvents choix_deport As System.Windows.Forms.Panel
    Friend WithEvents choix_hauteur_dent As System.Windows.Forms.Panel
    Friend WithEvents RbtDentureDroit As RadioButton
    Friend WithEvents RbtDentureHelical As RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents aff_type_ISO53 As ComboBox
    Friend WithEvents aff_ISO53 As CheckBox
    Private IsInitializing As Boolean
End Class
