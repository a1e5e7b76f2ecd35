' TEMPORARY build stub: replaced by the real InitializeComponent (issue 5). Delete when written.
Partial Class frm_tracage
    Private Sub InitializeComponent()
    End Sub
End Class
