Partial Class frm3_roue
    Inherits System.Windows.Forms.Form

    Public WithEvents affichage_texte_3090 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3089 As System.Windows.Forms.Label
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Command13 As System.Windows.Forms.Button
    Public WithEvents aff_hf_option As System.Windows.Forms.TextBox
    Public WithEvents aff_ha_option As System.Windows.Forms.TextBox
    Public WithEvents aff_nbkt As System.Windows.Forms.TextBox
    Public WithEvents aff_x As System.Windows.Forms.ComboBox
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents affichage_texte2_3018 As System.Windows.Forms.Label
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents affichage_texte2_3049 As System.Windows.Forms.Label
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents aff_nbkp3 As System.Windows.Forms.ComboBox
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents aff_sn As System.Windows.Forms.TextBox
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents aff_wkn As System.Windows.Forms.TextBox
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Option12 As System.Windows.Forms.RadioButton
    Public WithEvents Option11 As System.Windows.Forms.RadioButton
    Public WithEvents aff2_hf3 As System.Windows.Forms.ComboBox
    Public WithEvents Command10 As System.Windows.Forms.Button
    Public WithEvents aff2_df3 As System.Windows.Forms.TextBox
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents aff2_da3 As System.Windows.Forms.TextBox
    Public WithEvents Command7 As System.Windows.Forms.Button
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Command11 As System.Windows.Forms.Button
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents aff2_ha3 As System.Windows.Forms.ComboBox
End Class
