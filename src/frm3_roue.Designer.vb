<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm3_roue
     Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents choix_hauteur_dent As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents affichage_texte2_3140 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_3140 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_1_25_1_50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_00_1_25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_20_1_45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_05_1_30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_15_1_40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_1_10_1_35 As System.Windows.Forms.RadioButton
    Friend WithEvents choix_deport As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents choix_dpied As System.Windows.Forms.Panel
    Friend WithEvents choix_dtete As System.Windows.Forms.Panel
    Friend WithEvents choix_rf_max As System.Windows.Forms.Panel
    Friend WithEvents affichage_texte_2_3139 As System.Windows.Forms.Label
    Friend WithEvents affichage_texte_3139 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RbtDentureHelical As System.Windows.Forms.RadioButton
    Friend WithEvents RbtDentureDroit As System.Windows.Forms.RadioButton
    Friend WithEvents aff_type_ISO53 As Windows.Forms.ComboBox
    Friend WithEvents aff_ISO53 As Windows.Forms.CheckBox
    Private IsInitializing As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub
End Class
