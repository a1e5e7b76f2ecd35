' TEMPORARY build stub: replaced by the real designer (issue 6). Delete when written.
Partial Public Class frm_outils_divers
    Friend WithEvents types As System.Windows.Forms.ComboBox
End Class
