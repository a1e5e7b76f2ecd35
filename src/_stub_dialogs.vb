' TEMPORARY build stub: replaced by the real dialogs (issue 4). Delete when written.
Public Class Dialog1
    Inherits System.Windows.Forms.Form
End Class
Public Class Dialog2
    Inherits System.Windows.Forms.Form
End Class
Public Class Dialog4
    Inherits System.Windows.Forms.Form
End Class
Public Class Dialog5
    Inherits System.Windows.Forms.Form
    Friend WithEvents ProgressBar1 As New System.Windows.Forms.ProgressBar
    Friend WithEvents affichage_texte_2055 As New System.Windows.Forms.Label
End Class
