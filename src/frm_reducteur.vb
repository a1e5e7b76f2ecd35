' Declares the buttons, panels and numeric fields of a Windows Forms form, with six numbered
' Double values per group and no initial values, so every number starts at zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_reducteur
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents Button_4 As System.Windows.Forms.Button
    Friend WithEvents Panel_5 As System.Windows.Forms.Panel
    Friend WithEvents Button_5 As System.Windows.Forms.Button
    Friend WithEvents Panel_3 As System.Windows.Forms.Panel
    Friend WithEvents Button_3 As System.Windows.Forms.Button

    Dim a1o, a2o, a3o, a4o, a5o, a6o As Double 'distance entrée/sortie réducteur
    ''' <summary>
    ''' Pairs run from suffix _1 to _6, the same count as a1o to a6o.
    ''' </summary>
    Dim d_prim1_1, d_prim2_1 As Double
    Dim d_prim1_2, d_prim2_2 As Double
    Dim d_prim1_3, d_prim2_3 As Double
    Dim d_prim1_4, d_prim2_4 As Double
    Dim d_prim1_5, d_prim2_5 As Double
    Dim d_prim1_6, d_prim2_6 As Double

    Dim d_tete1_1, d_tete2_1 As Double
    Dim d_tete1_2, d_tete2_2 As Double
    Dim d_tete1_3, d_tete2_3 As Double
    Dim d_tete1_4, d_tete2_4 As Double
    Dim d_tete1_5, d_tete2_5 As Double
    Dim d_tete1_6, d_tete2_6 As Double
    ''' <summary>
    ''' Single fields also start at 0 until assigned.
    ''' </summary>
    Dim scrx1_base As Single
    Dim decalageX As Single
    Dim diametre As Single
End Class
