' Declares tool strip and separator fields for a Windows Forms form; each stays Nothing until a
' control is created and assigned to it.
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form


#Region "Objets Designer"


    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses,
    ''' and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Private WithEvents ToolStripAccueilAnalyses As System.Windows.Forms.ToolStrip
    Private WithEvents ToolStripSeparator_14 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripMenuOutilsPredefinitions As System.Windows.Forms.ToolStrip
    Private WithEvents ToolStripSeparator_22 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripMenuOutilsInformations As System.Windows.Forms.ToolStrip

#End Region

End Class
