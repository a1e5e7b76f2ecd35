' Sets up a tool window that groups several calculation panels within one form. On load, it stacks
' the panels at the form's top-left corner. It then shows or hides labels and panels according to
' the shared gear type value, fills the dropdown lists with numeric steps, and copies the two tip
' diameters into their text boxes. Only after that does it refresh the displayed text. Each time
' the form is activated, it asks the parent window to refresh its tooltips.
Option Strict Off
Option Explicit On
Partial Public Class frm_outils_divers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents declarations let handlers in this class attach to these controls through
    ''' Handles clauses.
    ''' </summary>
    Public WithEvents affichage_texte_1221 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_1216 As System.Windows.Forms.Label
    Public WithEvents aff_VDI_teta_FuB2 As System.Windows.Forms.TextBox
    Public WithEvents aff_VDI_teta_Fla2 As System.Windows.Forms.TextBox
    Public WithEvents aff_VDI_ED As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3899 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3899 As System.Windows.Forms.Label
    Public WithEvents aff_VDI_RlambdaG As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3898 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3898 As System.Windows.Forms.Label
    Public WithEvents aff_VDI_kteta_FuB As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3896 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3896 As System.Windows.Forms.Label
    Public WithEvents aff_VDI_b As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3048 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3048 As System.Windows.Forms.Label
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents aff_VDI_kteta_Fla As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3897 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3897 As System.Windows.Forms.Label
    Public WithEvents aff_VDI_w2 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3883 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_3883 As System.Windows.Forms.Label
    Public WithEvents affichage_texte2_1221 As System.Windows.Forms.Label
    Public WithEvents aff2_da2 As System.Windows.Forms.TextBox
    Public WithEvents aff2_ha2 As System.Windows.Forms.ComboBox
    Public WithEvents aff2_x2 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte2_1216 As System.Windows.Forms.Label
    Public WithEvents aff2_da1 As System.Windows.Forms.TextBox
    Public WithEvents aff2_ha1 As System.Windows.Forms.ComboBox
    Public WithEvents aff2_x1 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte3_1216 As System.Windows.Forms.Label
    Public WithEvents affichage_texte3_1221 As System.Windows.Forms.Label
    Public WithEvents aff2_b_decoupe2 As System.Windows.Forms.TextBox
    Public WithEvents aff2_teta2 As System.Windows.Forms.TextBox
    Public WithEvents aff2_delta4_2 As System.Windows.Forms.TextBox
    Public WithEvents aff2_delta3_2 As System.Windows.Forms.TextBox
    Public WithEvents aff2_delta2_2 As System.Windows.Forms.TextBox
    Public WithEvents aff2_delta1_2 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label

#Region "Evènements"

    Private Sub frm_outils_divers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'on place les panneaux dans le coin supérieur gauche de la forme
        Me.frame_calculs_particuliers.Top = 0
        Me.frame_calculs_particuliers.Left = 0
        Me.frame_optimisation_gs_max.Top = 0
        Me.frame_optimisation_gs_max.Left = 0
        Me.frame_conversion_unites.Top = 0
        Me.frame_conversion_unites.Left = 0
        Me.frame_calculs_temperature_flancs.Top = 0
        Me.frame_calculs_temperature_flancs.Left = 0

        ' Both labels take the same vertical position, so whichever one the gear type selects
        ' appears in the same place.
        Me.affichage_texte2_3010.Top = Me.affichage_texte2_3012.Top

        ' If the gear type matches none of these cases, the visibility of the labels and panels is
        ' left as it already was.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "conique"
                affichage_texte2_3012.Visible = True
                affichage_texte2_3010.Visible = False
                Panel11.Visible = True
                Panel21.Visible = True
            Case "cremaillere"
                affichage_texte2_3012.Visible = True
                affichage_texte2_3010.Visible = False
                Panel11.Visible = False
                Panel21.Visible = False
            Case "roue-vis"
                affichage_texte2_3012.Visible = False
                affichage_texte2_3010.Visible = True
                Panel11.Visible = False
                Panel21.Visible = False
        End Select

        'remplissage des menus déroulants
        For i = 0 To 1.025 Step 0.05
            ' The limit sits half a step above 1 because adding 0.05 repeatedly can drift slightly
            ' past 1, and the margin keeps the value 1 in the list: 0, 0.05, … 1, for 21 items.
            aff1_jeu_entraxe.Items.Add(i)
        Next i
        For i = 0.8 To 1.525 Step 0.05
            ' All four lists receive the same 15 values, 0.8 through 1.5.
            aff1_ha1.Items.Add(i)
            aff1_ha2.Items.Add(i)
            aff1_hf1.Items.Add(i)
            aff1_hf2.Items.Add(i)
        Next i
        For i = 1 To -1 Step -0.1
            ' Subtracting 0.1 repeatedly leaves a tiny residue near zero rather than an exact 0.
            ' Snapping it to 0 shows a clean zero, and because the loop counter is reset as well,
            ' the later values continue from exactly 0.
            If i < 0.0001 And i > -0.0001 Then i = 0
            aff1_somme_X.Items.Add(i)
        Next i
        For i = 0.5 To 2.025 Step 0.05
            ' Both lists hold 31 values, 0.5 through 2.0.
            aff2_ha1.Items.Add(i)
            aff2_ha2.Items.Add(i)
        Next

        ' These steps are added as fixed strings, so their formatting, such as "0.10", appears
        ' exactly as written.
        aff1_ecart_gs.Items.Add("0.02")
        aff1_ecart_gs.Items.Add("0.05")
        aff1_ecart_gs.Items.Add("0.10")
        aff1_ecart_gs.Items.Add("0.20")
        aff1_ecart_gs.Items.Add("0.50")
        aff1_ecart_gs.Items.Add("1")
        aff1_ecart_gs.Items.Add("2")
        aff1_ecart_gs.Items.Add("5")
        aff1_ecart_gs.Items.Add("10")


        'récup du diamètre du têtes du couple 1 dans la page diam ext
        aff2_da1.Text = dtete1
        ' With Option Strict Off, the diameter values are converted to text implicitly.
        aff2_da2.Text = dtete2

        ' This runs after the lists and diameters are filled, so it sees their final contents.
        affichage_texte()

        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub frm_outils_divers_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        'rafraichissement de l'affichage des infobulles
        MDIdenture.clean_affichage_info(Nothing, New EventArgs)
    End Sub

#End Region

End Class
