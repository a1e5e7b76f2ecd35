' Declares the designer-managed part of a Windows form with two progress bars, a data grid, a
' label and four buttons, plus untyped working variables and a public constant of 30.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_simulation
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Stays Nothing until designer code assigns it.
	''' </summary>
	Private components As System.ComponentModel.IContainer

#Region "Windows Form Designer generated code "
	Friend WithEvents affichage_texte2_2952 As System.Windows.Forms.Label
	Friend WithEvents Button4_2 As System.Windows.Forms.Button
	Friend WithEvents grille2 As System.Windows.Forms.DataGridView
	Friend WithEvents Button4_1 As System.Windows.Forms.Button
	Friend WithEvents Button3_2 As System.Windows.Forms.Button
	Friend WithEvents Button3_1 As System.Windows.Forms.Button
	Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
	Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
#End Region

	Dim IsInitializing As Boolean

	''' <summary>
	''' Typed As Object, so operations on i, j and w are late-bound and resolved at run time.
	''' </summary>
	Dim i, j, w As Object
	Dim F As Short

	'Onglets 3. Présentation en point 0,0 du tableau et dimensionnement de la première colonne
	Public Const nb_colonne As Single = 30
End Class
