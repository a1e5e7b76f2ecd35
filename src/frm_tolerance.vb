' A partly designer-generated Windows Forms form whose shown part only declares private
' per-instance state: Single values, strings, integer indexes and untyped values, each starting at
' its default (0 or Nothing).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frm_tolerance
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    Private i1_A As Single
    Private i2_A As Single
    Private i3_A As Single
    ''' <summary>
    ''' Only indexes 4 to 6 have an _M field, while 1 to 3 and 7 to 9 each have both _A and _S
    ''' fields.
    ''' </summary>
    Private i4_M As Single
    Private i5_M As Single
    Private i6_M As Single
    Private i7_A As Single
    Private i8_A As Single
    Private i9_A As Single
    Private i1_S As Single
    Private i2_S As Single
    Private i3_S As Single
    Private i7_S As Single
    Private i8_S As Single
    Private i9_S As Single

    Private texte1 As String
    Private texte2 As String
    Private texte3 As String
    Private texte4 As String
    Private texte5 As String
    Private texte_org1 As String
    Private texte_org2 As String
    Private texte_ordonnee As String
    Private index1 As Integer
    Private index2 As Integer
    Private index3 As Integer
    ''' <summary>
    ''' Declared As Object, so these hold any type, and value types stored here are boxed.
    ''' </summary>
    Private val1 As Object
    Private val2 As Object
    Private val3 As Object
    Private val4 As Object
    Private val5 As Object
End Class
