' On load, the form copies the main window's background colour, stacks Panel40 and Panel50 at
' Panel30's position and makes Panel1 fill the form. Each activation clears the main window's info
' display, runs calculEpJante, refreshes elements and text, then focuses Panel1. Resizing
' recentres choix_valeurs.
Imports System.Math

Partial Friend Class frm_resistance
    Inherits System.Windows.Forms.Form

    Public WithEvents affichage_texte_3551 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4543 As System.Windows.Forms.Label
    Public WithEvents aff_sigmaH0_NF_ISO_conique As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4542 As System.Windows.Forms.Label
    Public WithEvents aff_sigmaF0_2_DR_conique As System.Windows.Forms.TextBox
    Public WithEvents aff_sigmaF0_1_DR_conique As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4541 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4543 As System.Windows.Forms.Label
    Public WithEvents affichage_texte1_4542 As System.Windows.Forms.Label

    Private Sub frm_resistance_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.BackColor = MDIdenture.BackColor


        'initialisation
        'positionnement des menus

        Panel40.Location = Panel30.Location

        ' Panel40 and Panel50 take Panel30's location, so all three occupy the same spot.
        Panel50.Location = Panel30.Location

        ' Fill docking keeps Panel1 sized to the form as it resizes.
        Panel1.Dock = DockStyle.Fill

    End Sub

    Public Sub frm_resistance_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        ' Handlers are called directly, so Nothing and empty EventArgs stand in for the sender and
        ' arguments.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())

        'Edge (j ante , uniquement pour le moment afficher epjante et maj du type jante)
        calculEpJante(Nothing, New System.EventArgs())

        affichage_elements()
        affichage_texte()

        Panel1.Focus()

    End Sub

    Private Sub frm_resistance_resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Centres against MDIdenture's width, not this form's: widths 1001 and 300 give (701)/2 =
        ' 350.5, rounded to 350, at height 200.
        choix_valeurs.Location = New Point((MDIdenture.Width - choix_valeurs.Width) / 2, 200)
    End Sub
End Class
