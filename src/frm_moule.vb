Partial Friend Class frm_moule
    Inherits System.Windows.Forms.Form

    Public WithEvents Button0 As System.Windows.Forms.Button
    Public WithEvents choix_defaut_decoupe As System.Windows.Forms.GroupBox
    Public WithEvents Button1_1 As System.Windows.Forms.Button
    Public WithEvents Button1_2 As System.Windows.Forms.Button
    Public WithEvents Button2_1 As System.Windows.Forms.Button
    Public WithEvents aff_cor_dpied1 As System.Windows.Forms.TextBox
    Public WithEvents aff_retraitD1 As System.Windows.Forms.TextBox
    Public WithEvents aff_cor_dtete1 As System.Windows.Forms.TextBox
    Public WithEvents aff_retraitE1 As System.Windows.Forms.TextBox
    Public WithEvents aff_cor_Wk1 As System.Windows.Forms.TextBox
    Public WithEvents aff_matiere1_M As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' True only while InitializeComponent runs, so event code fired during that setup can tell
        ' it apart from user changes.
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' components can still be Nothing when no designer component needed a container, so it
            ' is checked before disposing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whatever Disposing is, so the base form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

End Class
