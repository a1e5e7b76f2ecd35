Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class MDIdenture
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Left and Top resolve at run time on sender, so a sender without them fails.
	''' </summary>
	Public Sub DeplaceObjet_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		' e.X is relative to the dragged control, so shifting it by e.X minus the grab point keeps
		' that point under the pointer: grabbed at 10, e.X 15 moves it 5 right.
		If mod_variables.DeplaceObjet = True Then
			
			'UPGRADE_WARNING: Couldn't resolve default property of object sender.Left. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			sender.Left = sender.Left + (e.X - mod_variables.PointEcranX)
			'UPGRADE_WARNING: Couldn't resolve default property of object sender.Top. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			sender.Top = sender.Top + (e.Y - mod_variables.PointEcranY)
		End If
	End Sub

	Public Sub DeplaceObjet_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		mod_variables.DeplaceObjet = False
	End Sub
End Class
