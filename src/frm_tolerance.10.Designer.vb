Partial Class frm_tolerance
    Inherits System.Windows.Forms.Form

    Public WithEvents RadioButton2_1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton2_2 As System.Windows.Forms.RadioButton

    Public WithEvents aff_remarque As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3316 As System.Windows.Forms.Label
    Public WithEvents affichage_texte2_3972 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3972 As System.Windows.Forms.Label
    Private WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label

    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents GroupBox_2 As System.Windows.Forms.GroupBox
    Public WithEvents RadioButton0_1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton0_2 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents affichage_texte2_3930 As System.Windows.Forms.Label
    Public WithEvents affichage_texte2_3925 As System.Windows.Forms.Label
    Friend WithEvents Panel0_2 As System.Windows.Forms.Panel
    Public WithEvents affichage_texte1_3930 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3925 As System.Windows.Forms.Label
    Friend WithEvents Panel2_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel1_2 As System.Windows.Forms.Panel
    Friend WithEvents RbtGraph_Battement As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Interference As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_SigmaF2 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_SigmaF1 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Gs2 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Gs1 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Jrap2 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Jrap1 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Jfd2 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Jfd1 As System.Windows.Forms.RadioButton
    Friend WithEvents RbtGraph_Conduite As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4_3 As System.Windows.Forms.Panel
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Public WithEvents Button44 As System.Windows.Forms.Button
    Public WithEvents Button33 As System.Windows.Forms.Button
    Public WithEvents Button43 As System.Windows.Forms.Button
    Public WithEvents GroupBox1_3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1_3 As System.Windows.Forms.Panel
    Public WithEvents affichage_texte3_3992 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_3930 As System.Windows.Forms.Label
    Public WithEvents aff_d_ales3_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_axe3_max As System.Windows.Forms.ComboBox
    Public WithEvents aff_d_ales3 As System.Windows.Forms.TextBox
    Public WithEvents Button13 As System.Windows.Forms.Button
    Public WithEvents aff_d_ales3_min As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte3_3994 As System.Windows.Forms.Label
End Class
