Partial Class frm_simulation
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()
        IsInitializing = False
    End Sub

    'La méthode substituée Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents affichage_texte_2938 As System.Windows.Forms.Label
    Public WithEvents nb_simul_realise As System.Windows.Forms.Label
    Public WithEvents nb_simul_retenu As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2936 As System.Windows.Forms.Label
    Public WithEvents GroupBox3_1 As System.Windows.Forms.GroupBox
    Public WithEvents aff_limite_conduite_mini As System.Windows.Forms.TextBox
    Public WithEvents Check2_1 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_10 As System.Windows.Forms.CheckBox
    Public WithEvents aff_limite_gs_maxi As System.Windows.Forms.TextBox
    Public WithEvents Check2_2 As System.Windows.Forms.CheckBox
    Public WithEvents aff_limite_ecart_gs As System.Windows.Forms.TextBox
    Public WithEvents Check2_3 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_6 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_9 As System.Windows.Forms.CheckBox
    Public WithEvents aff_limite_sigmaF2_maxi As System.Windows.Forms.TextBox
    Public WithEvents aff_limite_sigmaF1_maxi As System.Windows.Forms.TextBox
    Public WithEvents Check2_8 As System.Windows.Forms.CheckBox
    Public WithEvents Check2_7 As System.Windows.Forms.CheckBox
    Public WithEvents aff_limite_sna_mini As System.Windows.Forms.TextBox
    Public WithEvents Check2_4 As System.Windows.Forms.CheckBox
    Public WithEvents aff_limite_a_mini As System.Windows.Forms.TextBox
    Public WithEvents Check2_5 As System.Windows.Forms.CheckBox
    Public WithEvents aff_limite_a_maxi As System.Windows.Forms.TextBox
    Public WithEvents GroupBox2_1 As System.Windows.Forms.GroupBox
    Public WithEvents mini_1 As System.Windows.Forms.TextBox
    Public WithEvents maxi_1 As System.Windows.Forms.TextBox
    Public WithEvents increment_1 As System.Windows.Forms.TextBox
    Public WithEvents mini_2 As System.Windows.Forms.TextBox
    Public WithEvents maxi_2 As System.Windows.Forms.TextBox
    Public WithEvents increment_2 As System.Windows.Forms.TextBox
    Public WithEvents mini_3 As System.Windows.Forms.TextBox
    Public WithEvents maxi_3 As System.Windows.Forms.TextBox
    Public WithEvents increment_3 As System.Windows.Forms.TextBox
    Public WithEvents Check1_1 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_2 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_3 As System.Windows.Forms.CheckBox
    Public WithEvents Check1_8 As System.Windows.Forms.CheckBox
    Public WithEvents increment_8 As System.Windows.Forms.TextBox
    Public WithEvents maxi_8 As System.Windows.Forms.TextBox
    Public WithEvents mini_8 As System.Windows.Forms.TextBox
    Public WithEvents Check1_9 As System.Windows.Forms.CheckBox
    Public WithEvents increment_9 As System.Windows.Forms.TextBox
    Public WithEvents maxi_9 As System.Windows.Forms.TextBox
    Public WithEvents mini_9 As System.Windows.Forms.TextBox
    Public WithEvents Check1_4 As System.Windows.Forms.CheckBox
    Public WithEvents increment_4 As System.Windows.Forms.TextBox
    Public WithEvents maxi_4 As System.Windows.Forms.TextBox
    Public WithEvents mini_4 As System.Windows.Forms.TextBox
    Public WithEvents Check1_5 As System.Windows.Forms.CheckBox
End Class
