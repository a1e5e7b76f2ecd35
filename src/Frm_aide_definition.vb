' Declares the designer half of a partial Windows Forms class: the form's label, track bar, data
' grid and panels held in WithEvents fields, plus a boolean flag and many Single and Double fields
' open to every member of the class; being Friend, it is visible only within its assembly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_aide_definition
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Label7 As System.Windows.Forms.Label
	''' <summary>
	''' WithEvents lets methods in either half of the partial class handle this control's events
	''' through Handles clauses.
	''' </summary>
	Friend WithEvents TrackBar_echelle As System.Windows.Forms.TrackBar
	Friend WithEvents grille As System.Windows.Forms.DataGridView
	Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_6 As System.Windows.Forms.Panel
    Friend WithEvents Panel_5 As System.Windows.Forms.Panel
    Friend WithEvents Panel_4 As System.Windows.Forms.Panel
    Friend WithEvents Panel_3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
#End Region 
	
	''' <summary>
	''' Dim at class level makes this a Private field, False until code sets it.
	''' </summary>
	Dim IsInitializing As Boolean
	

	Dim scrx1_base As Single
    ''' <summary>
    ''' Names ending in 1 to 6 form six parallel sets; each Double field starts at zero.
    ''' </summary>
    Dim Z1_1, Z2_1, Z1_2, Z2_2, Z1_3, Z2_3, Z1_4, Z2_4, Z1_5, Z2_5, Z1_6, Z2_6, rts, rto, r1o, r2o, r3o, r4o, r5o, r6o, m1s, m2s, m3s, m4s, m5s, m6s, rendement1s, rendement2s, rendement3s, rendement4s, rendement5s, rendement6s As Double
    Dim rendement_global, a1o, a2o, a3o, a4o, a5o, a6o, d_prim1_1, d_prim2_1, d_prim1_2, d_prim2_2, d_prim1_3, d_prim2_3, d_prim1_4, d_prim2_4, d_prim1_5 As Double
    Dim d_prim2_5, d_prim1_6, d_prim2_6, d_tete1_1, d_tete2_1, d_tete1_2, d_tete2_2, d_tete1_3, d_tete2_3, d_tete1_4, d_tete2_4, d_tete1_5, d_tete2_5 As Double
    Dim d_tete1_6, d_tete2_6, C1_1, C2_1, C1_2, C2_2, C1_3, C2_3, C1_4, C2_4, C1_5, C2_5, C1_6, C2_6, couple_entree, couple_sortie As Double
    Dim w1_1, w2_1, w1_2, w2_2, w1_3, w2_3, w1_4, w2_4, w1_5, w2_5, w1_6, w2_6, vitesse_entree As Double
    Dim vitesse_sortie, ft_6, ft_5, ft_4, ft_3, ft_2, ft_1, r1_P100, r2_P100, r3_P100, r4_P100, r5_P100 As Double
    Dim r6_P100, r1s, r2s, r3s, r4s, r5s, r6s, a1s, a2s, a3s, a4s, a5s, a6s As Double


End Class
