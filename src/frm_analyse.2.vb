' Shows gear-analysis results in a child window of MDIdenture and keeps them current. Load
' attaches the form to the parent, and each activation calls the parent's clean_affichage_info,
' then reruns analyse_resultat. affichage_elements first makes every result row visible, then
' relabels the two column headers and hides the rows that do not apply to the current
' type_engrenage. affichage_texte fills the captions from texte_objets by number. Clicking a
' caption label sends the last four characters of its name to the parent's information display, so
' those label names double as lookup keys.
Option Strict Off
Option Explicit On
Partial Friend Class frm_analyse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can bind to them; for the affichage_texte_ labels,
    ''' the four-digit suffix of the name is the key that affichage_info forwards, so renaming one
    ''' changes what a click shows.
    ''' </summary>
    Public WithEvents aff_rat1 As System.Windows.Forms.TextBox
    Public WithEvents aff_gs2 As System.Windows.Forms.TextBox
    Public WithEvents aff_gs1 As System.Windows.Forms.TextBox
    Public WithEvents aff_IB_p100 As System.Windows.Forms.TextBox
    Public WithEvents aff_AI_p100 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3116 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3072 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1216 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1221 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3074 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3080 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3078 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3076 As System.Windows.Forms.Label
    Public WithEvents aff_retraite As System.Windows.Forms.Label
    ''' <summary>
    ''' Each index_ label is shown and hidden together with the caption carrying the same number.
    ''' </summary>
    Public WithEvents index_3078 As System.Windows.Forms.Label
    Public WithEvents index_3074 As System.Windows.Forms.Label
    Public WithEvents index_3072 As System.Windows.Forms.Label
    Public WithEvents index_3080 As System.Windows.Forms.Label
    Public WithEvents aff_lg_P0_P3_2 As System.Windows.Forms.TextBox
    Public WithEvents aff_lg_P0_P3_1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3075 As System.Windows.Forms.Label

    ''' <summary>
    ''' Setting MdiParent makes the form a child window inside MDIdenture, copying its BackColor
    ''' keeps the two visually consistent, and docking Panel1 with Fill lets the content follow the
    ''' child window's size.
    ''' </summary>
    Private Sub frm_analyse_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor
        Panel1.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, not only once, so the results are recomputed whenever
    ''' the user comes back to this window.
    ''' </summary>
    Private Sub frm_analyse_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' The parent's handler is called before analyse_resultat; both take handler-style
        ' arguments, so Nothing and a fresh EventArgs are passed.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)
        analyse_resultat(Nothing, New System.EventArgs)
        Panel1.Focus()
    End Sub

    Private Sub frm_analyse_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Works in two passes: every row is first set visible, then the per-type Select hides some.
    ''' The reset is needed because hiding persists between calls: after "gauche" hides aff_rat1, a
    ''' later call for "exter" shows it again only through the assignment in the first pass.
    ''' </summary>
    Sub affichage_elements()

        ' The header icon is copied from the parent's ToolStripButtonAccueilEngrenement button.
        image_icone.Image = MDIdenture.ToolStripButtonAccueilEngrenement.Image
        Panel3.Visible = True

        aff_interference.Visible = True
        affichage_texte_3055.Visible = True : affichage_texte1_3055.Visible = True : index_3055.Visible = True
        aff_epsilonA.Visible = True : affichage_texte_3056.Visible = True : affichage_texte1_3056.Visible = True : affichage_texte2_3056.Visible = True : index_3056.Visible = True
        aff_epsilonB.Visible = True : affichage_texte_3058.Visible = True : affichage_texte1_3058.Visible = True : affichage_texte2_3058.Visible = True
        aff_epsilonG.Visible = True : affichage_texte_3060.Visible = True : affichage_texte1_3060.Visible = True : affichage_texte2_3060.Visible = True : index_3060.Visible = True
        aff_jeu_b.Visible = True
        affichage_texte_3066.Visible = True : affichage_texte1_3066.Visible = True : index_3066.Visible = True
        aff_Alphaw.Visible = True : affichage_texte_3064.Visible = True : affichage_texte1_3064.Visible = True : affichage_texte2_3064.Visible = True
        affichage_texte_3052.Visible = True : affichage_texte1_3052.Visible = True : index_3052.Visible = True
        affichage_texte_3046.Visible = True : affichage_texte1_3046.Visible = True : index_3046.Visible = True
        affichage_texte_3038.Visible = True : affichage_texte1_3038.Visible = True : index_3038.Visible = True
        aff_jeu_rap1.Visible = True : aff_jeu_rap2.Visible = True
        affichage_texte_3078.Visible = True : index_3078.Visible = True
        aff_rat1.Visible = True
        aff_rat2.Visible = True
        affichage_texte_3116.Visible = True
        aff_rap1.Visible = True
        aff_rap2.Visible = True
        affichage_texte_3076.Visible = True
        aff_gs1.Visible = True
        aff_gs2.Visible = True
        affichage_texte_3074.Visible = True : index_3074.Visible = True
        aff_AI_p100.Visible = True
        aff_IB_p100.Visible = True
        affichage_texte_3072.Visible = True
        index_3072.Visible = True
        aff_retraite.Visible = True
        aff_approche.Visible = True

        ' Column headers reuse the parent's toolbar button captions. For "epicycloidal",
        ' RadioButton1 gives Pignon/Roue and RadioButton2 gives Roue/Couronne. If neither is
        ' checked, or type_engrenage matches no case, the headers keep their previous text.
        Select Case type_engrenage

            Case "exter", "inter", "roue-vis", "gauche", "conique", "cremaillere"
                affichage_texte_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                affichage_texte_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text

            Case "epicycloidal"
                If RadioButton1.Checked Then
                    affichage_texte_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                    affichage_texte_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                End If
                If RadioButton2.Checked Then
                    affichage_texte_1216.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte_1221.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text
                End If
        End Select

        ' Hides the rows that do not apply to each gear type. An unmatched type_engrenage hides
        ' nothing, so every row from the first pass stays visible. Panel3 ends up visible only for
        ' "epicycloidal".
        Select Case type_engrenage
            ' "exter" hides the least: only Panel3 and index_3056, so all result rows remain.
            Case "exter"
                Panel3.Visible = False
                index_3056.Visible = False

            ' "inter" keeps the contact-ratio and clearance rows but drops the aff_gs,
            ' aff_AI_p100/aff_IB_p100, 3072 and approach/recess rows.
            Case "inter"
                Panel3.Visible = False
                index_3056.Visible = False
                aff_gs1.Visible = False
                aff_gs2.Visible = False
                affichage_texte_3074.Visible = False
                index_3074.Visible = False
                aff_AI_p100.Visible = False
                aff_IB_p100.Visible = False
                affichage_texte_3072.Visible = False
                index_3072.Visible = False
                aff_retraite.Visible = False
                aff_approche.Visible = False

            ' Same as "inter" plus the aff_Alphaw row with its three captions.
            Case "cremaillere"
                Panel3.Visible = False
                index_3056.Visible = False
                aff_Alphaw.Visible = False : affichage_texte_3064.Visible = False : affichage_texte1_3064.Visible = False : affichage_texte2_3064.Visible = False
                aff_gs1.Visible = False
                aff_gs2.Visible = False
                affichage_texte_3074.Visible = False : index_3074.Visible = False
                aff_AI_p100.Visible = False
                aff_IB_p100.Visible = False
                affichage_texte_3072.Visible = False
                index_3072.Visible = False
                aff_retraite.Visible = False
                aff_approche.Visible = False

            ' "gauche" hides almost everything. Only aff_interference, aff_epsilonG, aff_jeu_b and
            ' the 3055, 3060, 3066, 3052, 3046 and 3038 caption rows stay visible.
            Case "gauche"
                Panel3.Visible = False
                index_3056.Visible = False
                aff_epsilonA.Visible = False : affichage_texte_3056.Visible = False : affichage_texte1_3056.Visible = False : affichage_texte2_3056.Visible = False
                aff_epsilonB.Visible = False : affichage_texte_3058.Visible = False : affichage_texte1_3058.Visible = False : affichage_texte2_3058.Visible = False
                aff_Alphaw.Visible = False : affichage_texte_3064.Visible = False : affichage_texte1_3064.Visible = False : affichage_texte2_3064.Visible = False

                aff_jeu_rap1.Visible = False : aff_jeu_rap2.Visible = False
                affichage_texte_3078.Visible = False : index_3078.Visible = False
                aff_rat1.Visible = False
                aff_rat2.Visible = False
                affichage_texte_3116.Visible = False
                aff_rap1.Visible = False
                aff_rap2.Visible = False
                affichage_texte_3076.Visible = False
                aff_gs1.Visible = False
                aff_gs2.Visible = False
                affichage_texte_3074.Visible = False : index_3074.Visible = False
                aff_AI_p100.Visible = False
                aff_IB_p100.Visible = False
                affichage_texte_3072.Visible = False
                index_3072.Visible = False
                aff_retraite.Visible = False
                aff_approche.Visible = False

            ' Unlike the other types, "roue-vis" leaves index_3056 visible, as "conique" does. It
            ' hides the aff_epsilonB, aff_epsilonG and aff_Alphaw rows, plus the same
            ' gs/percentage/approach rows as "inter".
            Case "roue-vis"
                Panel3.Visible = False
                aff_epsilonB.Visible = False : affichage_texte_3058.Visible = False : affichage_texte1_3058.Visible = False : affichage_texte2_3058.Visible = False
                aff_epsilonG.Visible = False : affichage_texte_3060.Visible = False : affichage_texte1_3060.Visible = False : affichage_texte2_3060.Visible = False : index_3060.Visible = False
                aff_Alphaw.Visible = False : affichage_texte_3064.Visible = False : affichage_texte1_3064.Visible = False : affichage_texte2_3064.Visible = False
                aff_gs1.Visible = False
                aff_gs2.Visible = False
                affichage_texte_3074.Visible = False : index_3074.Visible = False
                aff_AI_p100.Visible = False
                aff_IB_p100.Visible = False
                affichage_texte_3072.Visible = False
                index_3072.Visible = False
                aff_retraite.Visible = False
                aff_approche.Visible = False

            ' "conique" keeps aff_gs1/aff_gs2 and the 3074 caption visible, but hides the 3052,
            ' 3046 and 3038 rows and all the clearance, rat and rap rows.
            Case "conique"
                Panel3.Visible = False
                aff_epsilonB.Visible = False : affichage_texte_3058.Visible = False : affichage_texte1_3058.Visible = False : affichage_texte2_3058.Visible = False
                aff_epsilonG.Visible = False : affichage_texte_3060.Visible = False : affichage_texte1_3060.Visible = False : affichage_texte2_3060.Visible = False : index_3060.Visible = False
                aff_Alphaw.Visible = False : affichage_texte_3064.Visible = False : affichage_texte1_3064.Visible = False : affichage_texte2_3064.Visible = False
                affichage_texte_3052.Visible = False : affichage_texte1_3052.Visible = False : index_3052.Visible = False
                affichage_texte_3046.Visible = False : affichage_texte1_3046.Visible = False : index_3046.Visible = False
                affichage_texte_3038.Visible = False : affichage_texte1_3038.Visible = False : index_3038.Visible = False
                aff_jeu_rap1.Visible = False : aff_jeu_rap2.Visible = False
                affichage_texte_3078.Visible = False : index_3078.Visible = False
                aff_rat1.Visible = False
                aff_rat2.Visible = False
                affichage_texte_3116.Visible = False
                aff_rap1.Visible = False
                aff_rap2.Visible = False
                affichage_texte_3076.Visible = False
                aff_AI_p100.Visible = False
                aff_IB_p100.Visible = False
                affichage_texte_3072.Visible = False
                index_3072.Visible = False
                aff_retraite.Visible = False
                aff_approche.Visible = False

            ' Only here does the result depend on the radio buttons: RadioButton1 shows the aff_gs
            ' row and RadioButton2 hides it. If neither is checked, the row stays visible from the
            ' first pass.
            Case "epicycloidal"
                Panel3.Visible = True
                index_3056.Visible = False
                aff_AI_p100.Visible = False
                aff_IB_p100.Visible = False
                affichage_texte_3072.Visible = False
                index_3072.Visible = False
                aff_retraite.Visible = False
                aff_approche.Visible = False
                If RadioButton1.Checked Then
                    aff_gs1.Visible = True
                    aff_gs2.Visible = True
                    affichage_texte_3074.Visible = True
                    index_3074.Visible = True
                End If
                If RadioButton2.Checked Then
                    aff_gs1.Visible = False
                    aff_gs2.Visible = False
                    affichage_texte_3074.Visible = False
                    index_3074.Visible = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Captions are read from texte_objets by number. For the affichage_texte_ labels, that number
    ''' matches the label's suffix; the radio buttons and group boxes use their own numbers. On
    ''' Error Resume Next makes any failing lookup skip just that assignment, leaving the caption as
    ''' it was, while the rest are still set.
    ''' </summary>
    Sub affichage_texte()
        On Error Resume Next
        RadioButton1.Text = texte_objets(1940)
        RadioButton2.Text = texte_objets(1941)
        GroupBox1.Text = texte_objets(4240)
        GroupBox2.Text = texte_objets(3500)
        affichage_texte_3052.Text = texte_objets(3052)
        affichage_texte_3055.Text = texte_objets(3055)
        affichage_texte_3060.Text = texte_objets(3060)
        affichage_texte_3072.Text = texte_objets(3072)
        affichage_texte_3074.Text = texte_objets(3074)
        affichage_texte_3066.Text = texte_objets(3066)
        affichage_texte_3080.Text = texte_objets(3080)
        affichage_texte_3078.Text = texte_objets(3078)
        affichage_texte_3046.Text = texte_objets(3046)
        affichage_texte_3038.Text = texte_objets(3038)
        affichage_texte_3055.Text = texte_objets(3055)
        affichage_texte_3056.Text = texte_objets(3056)
        affichage_texte_3058.Text = texte_objets(3058)
        affichage_texte_3060.Text = texte_objets(3060)
        affichage_texte_3064.Text = texte_objets(3064)
        affichage_texte_3066.Text = texte_objets(3066)
        affichage_texte_3072.Text = texte_objets(3072)
        affichage_texte_3074.Text = texte_objets(3074)
        affichage_texte_3116.Text = texte_objets(3116)
        affichage_texte_3076.Text = texte_objets(3076)
        affichage_texte_3075.Text = texte_objets(3075)
        affichage_texte_3078.Text = texte_objets(3078)
        affichage_texte_3080.Text = texte_objets(3080)
        affichage_texte_4290.Text = texte_objets(4290)
        affichage_texte_4300.Text = texte_objets(4300)
        affichage_texte_4310.Text = texte_objets(4310)
        affichage_texte_4250.Text = texte_objets(4250)
    End Sub

    ''' <summary>
    ''' One handler serves fifteen caption labels. Right(lab.Name, 4) takes the numeric suffix, so
    ''' clicking affichage_texte_3064 passes "3064" to MDIdenture.affichage_information. The cast to
    ''' Label holds because only Label controls are listed in Handles.
    ''' </summary>
    Private Sub affichage_info(ByVal sender As Object, ByVal e As System.EventArgs) Handles affichage_texte_3116.Click, affichage_texte_3072.Click, affichage_texte_3074.Click, affichage_texte_3080.Click, affichage_texte_3078.Click, affichage_texte_3076.Click, affichage_texte_3038.Click, affichage_texte_3046.Click, affichage_texte_3052.Click, affichage_texte_3064.Click, affichage_texte_3055.Click, affichage_texte_3066.Click, affichage_texte_3060.Click, affichage_texte_3058.Click, affichage_texte_3056.Click
        ' lab is a field, so it keeps the last clicked label after the handler returns.
        lab = CType(sender, Label)
        index_information = Microsoft.VisualBasic.Right(lab.Name, 4)
        MDIdenture.affichage_information(index_information)
    End Sub

End Class
