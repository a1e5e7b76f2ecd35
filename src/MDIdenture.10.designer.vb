Imports VB = Microsoft.VisualBasic
Partial Class MDIdenture
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuOutilsMoule3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTracePige3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTraceGeneration3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTraceTolerance3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTraceMoule3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem607 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem507 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem407 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem307 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem207 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuExportDev_cercle3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuExportDxf3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuExportMouleDxf3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuExportDev_point3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel33 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStripMenuRapport6 As System.Windows.Forms.ToolStrip
    Friend WithEvents LabelRapportRapports3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox_TailleEcran As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripMenuRapport5 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonRapportMoule1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRapportMoule2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRapportMoule3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRapportTolerance As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuOutilsGeneralNbPremiers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuAccueilTraceTrain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator_04 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem208 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem308 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonAccueilTrace3D As ToolStripButton
End Class
