Partial Class frm_matiere
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Public WithEvents ligne0 As System.Windows.Forms.Label
    Public WithEvents nom_0 As System.Windows.Forms.Label
    Public WithEvents ligne11 As System.Windows.Forms.Label
    Public WithEvents ligne6 As System.Windows.Forms.Label
    Public WithEvents ligne5 As System.Windows.Forms.Label
    Public WithEvents ligne4 As System.Windows.Forms.Label
    Public WithEvents aff_unite As System.Windows.Forms.Label
    Public WithEvents aff_norme As System.Windows.Forms.Label
    Public WithEvents aff_source As System.Windows.Forms.Label
    Public WithEvents ligne8 As System.Windows.Forms.Label
    Public WithEvents ligne9 As System.Windows.Forms.Label
    Public WithEvents ligne10 As System.Windows.Forms.Label
    Public WithEvents ligne7 As System.Windows.Forms.Label
    Public WithEvents ligne1 As System.Windows.Forms.Label
    Public WithEvents ligne2 As System.Windows.Forms.Label
    Public WithEvents ligne3 As System.Windows.Forms.Label
    Public WithEvents repere_0 As System.Windows.Forms.Label
    Public WithEvents repere_1 As System.Windows.Forms.Label
    Public WithEvents repere_2 As System.Windows.Forms.Label
    Public WithEvents repere_10 As System.Windows.Forms.Label
    Public WithEvents repere_9 As System.Windows.Forms.Label
    Public WithEvents repere_3 As System.Windows.Forms.Label
    Public WithEvents repere_4 As System.Windows.Forms.Label
    Public WithEvents repere_5 As System.Windows.Forms.Label
    Public WithEvents repere_6 As System.Windows.Forms.Label
    Public WithEvents repere_7 As System.Windows.Forms.Label
    Public WithEvents repere_8 As System.Windows.Forms.Label
    Public WithEvents aff_commentaire As System.Windows.Forms.Label
    Public WithEvents Frame21 As System.Windows.Forms.GroupBox
    Public WithEvents Frame22 As System.Windows.Forms.GroupBox
    Public WithEvents Frame13 As System.Windows.Forms.GroupBox
    Public WithEvents Picture2 As System.Windows.Forms.PictureBox
    Public WithEvents Frame12 As System.Windows.Forms.GroupBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Frame11 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
End Class
