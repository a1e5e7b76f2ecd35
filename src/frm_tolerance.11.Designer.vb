Partial Class frm_tolerance
    Inherits System.Windows.Forms.Form

    Public WithEvents aff_d_axe3_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_axe3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_3925 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3020 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3972 As System.Windows.Forms.Label
    Public WithEvents aff_wk3_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_wk3_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_df3_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_da3_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_df3_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_da3_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_Fi3 As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte31_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte31_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte33_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3026 As System.Windows.Forms.Label
    Public WithEvents affichage_texte33_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3990 As System.Windows.Forms.Label
    Public WithEvents affichage_texte32_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3028 As System.Windows.Forms.Label
    Public WithEvents affichage_texte32_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3755 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3755 As System.Windows.Forms.Label
    Public WithEvents aff_dilatation_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_reprise_humidite_3_RH100 As System.Windows.Forms.TextBox
    Public WithEvents aff_reprise_humidite_3_RH50 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_3760 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3790 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3760 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1_3790 As System.Windows.Forms.Label
    Public WithEvents Button30 As System.Windows.Forms.Button
    Public WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage23 As System.Windows.Forms.TabPage
    Public WithEvents Button40 As System.Windows.Forms.Button
    Public WithEvents Button42 As System.Windows.Forms.Button
    Public WithEvents GroupBox_4 As System.Windows.Forms.GroupBox
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents GroupBox_3 As System.Windows.Forms.GroupBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button_3 As System.Windows.Forms.Button
    Public WithEvents affichage_texte_3939 As System.Windows.Forms.Label
    Friend WithEvents Button_1 As System.Windows.Forms.Button
    Friend WithEvents Button_2 As System.Windows.Forms.Button
    Friend WithEvents Button_4 As System.Windows.Forms.Button

    Friend WithEvents Panel3_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4_2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4_2 As System.Windows.Forms.RadioButton
    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
