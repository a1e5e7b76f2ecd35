Partial Class frm1_pignon
    Inherits System.Windows.Forms.Form

    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option6 As System.Windows.Forms.RadioButton
    Public WithEvents Option4 As System.Windows.Forms.RadioButton
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox
    Public WithEvents Option3 As System.Windows.Forms.RadioButton
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Command9 As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents aff_wkn As System.Windows.Forms.TextBox
    Public WithEvents aff_sn As System.Windows.Forms.TextBox
    Public WithEvents aff_nbkp1 As System.Windows.Forms.ComboBox
    Public WithEvents aff_x As System.Windows.Forms.ComboBox
    Public WithEvents affichage_texte2_3049 As System.Windows.Forms.Label
    Public WithEvents affichage_texte2_3018 As System.Windows.Forms.Label
    Public WithEvents aff2_da1 As System.Windows.Forms.TextBox
    Public WithEvents Command7 As System.Windows.Forms.Button
    Public WithEvents Command11 As System.Windows.Forms.Button
    Public WithEvents aff2_ha1 As System.Windows.Forms.ComboBox
    Public WithEvents Option9 As System.Windows.Forms.RadioButton
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Option12 As System.Windows.Forms.RadioButton
    Public WithEvents Option11 As System.Windows.Forms.RadioButton
    Public WithEvents Command10 As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents aff2_df1 As System.Windows.Forms.TextBox
    Public WithEvents aff2_hf1 As System.Windows.Forms.ComboBox
    Public WithEvents Command13 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        IsInitializing = True
        InitializeComponent()
        IsInitializing = False
        ' Ties the form to the MDI parent before its window is made: set in Load, Mono made the window
        ' again, and the chamfer box that Activated showed meanwhile stayed in the first one, never painted.
        MdiParent = MDIdenture
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
End Class
