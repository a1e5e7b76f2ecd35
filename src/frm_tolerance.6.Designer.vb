Partial Class frm_tolerance
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox1_1 As System.Windows.Forms.GroupBox
    Public WithEvents affichage_texte1_3020 As System.Windows.Forms.Label
    Public WithEvents aff_wk1_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_wk1_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_df1_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_da1_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_df1_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_da1_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_Fi1 As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte11_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte11_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte13_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte13_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte12_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte12_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3026 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3028 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3990 As System.Windows.Forms.Label
    Public WithEvents Button11 As System.Windows.Forms.Button
    Public WithEvents aff_d_axe1 As System.Windows.Forms.TextBox
    Public WithEvents aff_d_axe1_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales1_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_axe1_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales1_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte1_3994 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3992 As System.Windows.Forms.Label
    Public WithEvents GroupBox1_0 As System.Windows.Forms.GroupBox
    Public WithEvents aff_a1_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_a1_max As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte0_3981 As System.Windows.Forms.Label
    Public WithEvents affichage_texte0_3982 As System.Windows.Forms.Label
    Public WithEvents affichage_texte0_3052 As System.Windows.Forms.Label
    Public WithEvents GroupBox1_2 As System.Windows.Forms.GroupBox
    Public WithEvents Button12 As System.Windows.Forms.Button
    Public WithEvents aff_d_axe2_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales2_min As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_axe2_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales2_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales2 As System.Windows.Forms.TextBox
    Public WithEvents aff_d_axe2 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_3994 As System.Windows.Forms.Label
End Class
