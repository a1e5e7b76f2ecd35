Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    Public WithEvents aff_C2_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_C2_1 As System.Windows.Forms.TextBox
    Public WithEvents aff_C1_1 As System.Windows.Forms.TextBox
End Class
