' Partial form declaring a radio button and form-level buffered-graphics state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_matiere
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Friend WithEvents RadioButton1_P5 As System.Windows.Forms.RadioButton
#End Region
	Dim F As Short
	Dim currentContext1 As System.Drawing.BufferedGraphicsContext
	''' <summary>
	''' A BufferedGraphics buffer comes from a context's Allocate call and appears on screen only
	''' after Render.
	''' </summary>
	Dim dessinBufferred1 As System.Drawing.BufferedGraphics
End Class
