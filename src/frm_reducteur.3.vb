' Displays a reducer calculation form whose many public text boxes and labels are filled by code
' elsewhere in the partial class. On load the form becomes an MDI child of MDIdenture and takes
' its back color. Each activation clears MDIdenture's info display, re-runs the layout logic and
' focuses GroupBox_train_global. The layout places GroupBox_etage_2 and 3 after GroupBox_etage_1,
' places 5 and 6 after GroupBox_etage_4, and centers choix_valeurs horizontally.
Partial Public Class frm_reducteur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are public, so code outside the form can read or write them directly.
    ''' WithEvents lets handlers in any part of this partial class bind to their events with Handles
    ''' clauses.
    ''' </summary>
    Public WithEvents aff_vitesse_couronne_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_couple_couronne_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbCycles_couronne_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_44 As System.Windows.Forms.Label
    Public WithEvents aff_vitesse_porte_sat_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_43 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_4_1218 As System.Windows.Forms.Label
    Public WithEvents aff_couple_porte_sat_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbSatellite_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbCycles_porte_sat_4 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_4_1219 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_5_1222 As System.Windows.Forms.Label
    Public WithEvents aff_NbTours_porte_sat_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_Z3_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_couronne_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_vitesse_couronne_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_couple_couronne_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbCycles_couronne_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_54 As System.Windows.Forms.Label
    Public WithEvents aff_vitesse_porte_sat_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_53 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_5_1218 As System.Windows.Forms.Label
    Public WithEvents aff_couple_porte_sat_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbSatellite_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbCycles_porte_sat_5 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_5_1219 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3_1222 As System.Windows.Forms.Label
    Public WithEvents aff_NbTours_porte_sat_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_Z3_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_couronne_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_vitesse_couronne_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_couple_couronne_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbCycles_couronne_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_34 As System.Windows.Forms.Label
    Public WithEvents aff_vitesse_porte_sat_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_33 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3_1218 As System.Windows.Forms.Label
    Public WithEvents aff_couple_porte_sat_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbSatellite_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbCycles_porte_sat_3 As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_3_1219 As System.Windows.Forms.Label
    Public WithEvents aff_NbTours_roue_6 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_pignon_6 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_roue_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_pignon_4 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_roue_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_pignon_5 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_roue_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_NbTours_pignon_3 As System.Windows.Forms.TextBox
    Public WithEvents aff_entree_sortie_62 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_61 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_42 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_41 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_52 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_51 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_32 As System.Windows.Forms.Label
    Public WithEvents aff_entree_sortie_31 As System.Windows.Forms.Label
    Public WithEvents Button_0 As System.Windows.Forms.Button
    Public WithEvents affichage_texte0_1322 As System.Windows.Forms.Label

    ''' <summary>
    ''' MDIdenture must be an MDI container form, because WinForms throws when MdiParent is set to a
    ''' form that is not one. Copying its BackColor makes the child blend with the parent
    ''' background.
    ''' </summary>
    Private Sub frm_reducteur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor

    End Sub

    Private Sub frm_reducteur_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The handler is called directly with a Nothing sender and empty EventArgs, so it must not
        ' depend on either argument.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())


        ' Layout is recomputed on every activation, not only on real resizes, so positions stay
        ' correct if group box widths changed while the form was inactive. The Resize handler
        ' ignores its sender, so passing Nothing is harmless.
        frm_reducteur_Resize(Nothing, New System.EventArgs())
        ' Focus goes to the global group box so that no field keeps the caret when the form is
        ' reactivated.
        Me.GroupBox_train_global.Focus()

    End Sub

    Private Sub frm_reducteur_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Each box is positioned from the box before it, so these lines must run in this order.
        ' GroupBox_etage_1 and GroupBox_etage_4 are never moved and act as anchors. For example,
        ' if etage_1 has Left 10 and Width 300, etage_2 lands at 330.
        GroupBox_etage_2.Left = GroupBox_etage_1.Left + GroupBox_etage_1.Width + 20
        GroupBox_etage_3.Left = GroupBox_etage_2.Left + GroupBox_etage_2.Width + 20
        GroupBox_etage_5.Left = GroupBox_etage_4.Left + GroupBox_etage_4.Width + 20
        GroupBox_etage_6.Left = GroupBox_etage_5.Left + GroupBox_etage_5.Width + 20
        ' Me.Width is the outer width including borders, so the centering is relative to the
        ' window frame, not the client area. For example, Width 1001 with a 400-wide panel gives
        ' 300.5, which CInt rounds to the even value 300. The vertical position is always 200.
        choix_valeurs.Location = New Point(CInt((Me.Width - choix_valeurs.Width) / 2), 200)
    End Sub


End Class
