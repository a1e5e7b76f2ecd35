Partial Friend Class frm2_roue
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		IsInitializing = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		IsInitializing = False
		' Set before its window is made: set in Load, Mono made the window again, and the chamfer box
		' that Activated showed meanwhile stayed in the first one, never painted.
		MdiParent = MDIdenture
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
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
	Public WithEvents aff_nbkp2 As System.Windows.Forms.ComboBox
	Public WithEvents aff_x As System.Windows.Forms.ComboBox
	Public WithEvents affichage_texte2_3049 As System.Windows.Forms.Label
	Public WithEvents affichage_texte2_3018 As System.Windows.Forms.Label
	Public WithEvents aff2_da2 As System.Windows.Forms.TextBox
	Public WithEvents Command7 As System.Windows.Forms.Button
	Public WithEvents Command11 As System.Windows.Forms.Button
	Public WithEvents aff2_ha2 As System.Windows.Forms.ComboBox
	Public WithEvents Option9 As System.Windows.Forms.RadioButton
	Public WithEvents Option10 As System.Windows.Forms.RadioButton
	Public WithEvents Option12 As System.Windows.Forms.RadioButton
	Public WithEvents Option11 As System.Windows.Forms.RadioButton
	Public WithEvents Command10 As System.Windows.Forms.Button
	Public WithEvents Command6 As System.Windows.Forms.Button
	Public WithEvents aff2_df2 As System.Windows.Forms.TextBox
	Public WithEvents aff2_hf2 As System.Windows.Forms.ComboBox
	Public WithEvents aff_ha_option As System.Windows.Forms.TextBox
	Public WithEvents aff_hf_option As System.Windows.Forms.TextBox
#End Region 
End Class
