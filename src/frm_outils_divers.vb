' Designer-generated partial form that declares four panels and private Double fields for seconds,
' minutes and degree values, with no logic of its own.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_outils_divers
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these panels' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel

    Private IsInitializing As Boolean, KeyAscii As Short
    Private secondes As Double, minutes As Double, angle_degres As Double
    Private valeur_sec, valeur_min, valeur_deg As Double

End Class
