Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.IsInitializing = True
        Me.InitializeComponent()
        Me.IsInitializing = False
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents button24 As System.Windows.Forms.Button
    Public WithEvents aff_increment_X As System.Windows.Forms.TextBox
    Public WithEvents aff_X2_min As System.Windows.Forms.TextBox
    Public WithEvents aff_X2_max As System.Windows.Forms.TextBox
    Public WithEvents aff_X1_min As System.Windows.Forms.TextBox
    Public WithEvents aff_X1_max As System.Windows.Forms.TextBox
    Public WithEvents button23 As System.Windows.Forms.Button
    Public WithEvents Label3_9 As System.Windows.Forms.Label
    Public WithEvents Label3_8 As System.Windows.Forms.Label
    Public WithEvents Label3_7 As System.Windows.Forms.Label
    Public WithEvents Label3_6 As System.Windows.Forms.Label
    Public WithEvents Label3_11 As System.Windows.Forms.Label
    Public WithEvents Label3_10 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents btn_information_2590 As System.Windows.Forms.Button
    Public WithEvents btn_information_2580 As System.Windows.Forms.Button
    Public WithEvents btn_information_2570 As System.Windows.Forms.Button
    Public WithEvents btn_information_2560 As System.Windows.Forms.Button
    Public WithEvents btn_information_2550 As System.Windows.Forms.Button
    Public WithEvents btn_information_2540 As System.Windows.Forms.Button
    Public WithEvents btn_information_2530 As System.Windows.Forms.Button
    Public WithEvents button22 As System.Windows.Forms.Button
    Public WithEvents Check_5 As System.Windows.Forms.CheckBox
    Public WithEvents Check_3 As System.Windows.Forms.CheckBox
    Public WithEvents Check_62 As System.Windows.Forms.CheckBox
    Public WithEvents aff_gs1_max As System.Windows.Forms.TextBox
    Public WithEvents aff_gs2_max As System.Windows.Forms.TextBox
    Public WithEvents Check_1 As System.Windows.Forms.CheckBox
    Public WithEvents Check_4 As System.Windows.Forms.CheckBox
    Public WithEvents Check_61 As System.Windows.Forms.CheckBox
    Public WithEvents Check_2 As System.Windows.Forms.CheckBox
    Public WithEvents aff_jeu_entraxe As System.Windows.Forms.TextBox
    Public WithEvents aff_epsilonG_min As System.Windows.Forms.TextBox
    Public WithEvents button21 As System.Windows.Forms.Button
    Public WithEvents Label3_4 As System.Windows.Forms.Label
    Public WithEvents Label3_3 As System.Windows.Forms.Label
    Public WithEvents Label3_2 As System.Windows.Forms.Label
    Public WithEvents aff_r3o As System.Windows.Forms.TextBox
    Public WithEvents aff_a3o As System.Windows.Forms.TextBox
    Public WithEvents aff_r1o As System.Windows.Forms.TextBox
    Public WithEvents aff_r2o As System.Windows.Forms.TextBox
    Public WithEvents aff_a2o As System.Windows.Forms.TextBox
    Public WithEvents aff_a1o As System.Windows.Forms.TextBox
    Public WithEvents aff_rto As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_1_1092 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2_3 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3360 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3026 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3034 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3000 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2_2 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_2 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2_1 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_1 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3362 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3004 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1_3366 As System.Windows.Forms.Label
    Public WithEvents aff_C2_2 As System.Windows.Forms.TextBox

End Class
