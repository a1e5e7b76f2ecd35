Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form


    Friend WithEvents aff_a1s As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_rts As System.Windows.Forms.NumericUpDown

    Friend WithEvents aff_r3_P100 As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_r2_P100 As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_r1_P100 As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_m3s As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_m2s As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_m1s As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_a3s As System.Windows.Forms.NumericUpDown
    Friend WithEvents aff_a2s As System.Windows.Forms.NumericUpDown

    Friend WithEvents TrackBar11 As System.Windows.Forms.TrackBar
    Public WithEvents Label3_5 As System.Windows.Forms.Label
    Public WithEvents Shape1_5 As System.Windows.Forms.Label
    Public WithEvents Shape1_4 As System.Windows.Forms.Label
    Public WithEvents Shape1_3 As System.Windows.Forms.Label
    Public WithEvents Shape1_2 As System.Windows.Forms.Label
    Public WithEvents Shape1_1 As System.Windows.Forms.Label
    Public WithEvents button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Picture2 As System.Windows.Forms.Panel
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TrackBar21 As System.Windows.Forms.TrackBar
    Public WithEvents affichage_texte_1_3420 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TrackBar8 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar7 As System.Windows.Forms.TrackBar
    Public WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar


    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents Text6 As System.Windows.Forms.TextBox
    Public WithEvents Text7 As System.Windows.Forms.TextBox
    Public WithEvents Text8 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_5 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_8 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_6 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_7 As System.Windows.Forms.Label
    Public WithEvents Label1_0 As System.Windows.Forms.Label
    Public WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Public WithEvents nom_14 As System.Windows.Forms.Label
    Public WithEvents nom_8 As System.Windows.Forms.Label
    Public WithEvents nom_7 As System.Windows.Forms.Label
    Public WithEvents nom_6 As System.Windows.Forms.Label
    Public WithEvents nom_5 As System.Windows.Forms.Label
    Public WithEvents nom_4 As System.Windows.Forms.Label

End Class
