Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem102 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem105 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip600 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton600 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem601 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem602 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem603 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem604 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem605 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem606 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip500 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton500 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem501 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem502 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem503 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem504 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem505 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem506 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip400 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton400 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem401 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem402 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem403 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem404 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem405 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem406 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip300 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton300 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem301 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem302 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem303 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem304 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem305 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem306 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip200 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton200 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem201 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem202 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem203 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem204 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem205 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem206 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents affichage_texte_1_1100 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_2_3364 As System.Windows.Forms.Label

End Class
