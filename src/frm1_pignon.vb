' Sets up the pinion data-entry form. On load it fills the drop-down lists with fixed numeric
' ranges, moves alternative controls onto the rows of existing ones, and presets some fields for
' the rack and worm-wheel gear types. Each time the form is activated it clears the info display
' through MDIdenture, picks straight or helical teeth from the current helix angle, and refreshes
' the displayed elements and the result analysis. Both handlers read the shared type_engrenage
' value.
Imports System.Math
Partial Friend Class frm1_pignon
    Inherits System.Windows.Forms.Form

    Public WithEvents aff_sn1_vis As System.Windows.Forms.TextBox
    Public WithEvents affichage_texte_1314 As System.Windows.Forms.Label
    Public WithEvents aff_element_menant As System.Windows.Forms.ComboBox

    Private Sub frm1_pignon_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Copies the MDI parent's background colour.
        BackColor = MDIdenture.BackColor

        '--- remplissage des listes déroulantes ------------------------------
        For i = 1 To 150 Step 1
            aff_Z1.Items.Add((i))
        Next i

        For i = 0.1 To 5 Step 0.1
            aff_mn.Items.Add((i))
        Next i

        ' Gives 5, 7.5, 10 and so on up to 35, thirteen entries.
        For i = 5 To 35 Step 2.5
            aff_An.Items.Add((i))
        Next i


        ' Helix angles run in steps of one from 0 to 19, then in steps of five from 20 to 50.
        For i = 0 To 19
            aff_beta.Items.Add((i))
        Next i
        For i = 20 To 50 Step 5
            aff_beta.Items.Add((i))
        Next i

        ' The end bound 3.15 lies half a step past 3.1, so 3.1 is still added if rounding drift
        ' carries the counter slightly above it.
        For i = 0.1 To 3.15 Step 0.1
            aff_ra1.Items.Add((i))
            aff_rf1.Items.Add((i))
            aff_chTete1.Items.Add((i))
        Next i
        ' The end bound 2.025 lies half a step past 2.0, so 2.0 is still added despite rounding
        ' drift.
        For i = 0.5 To 2.025 Step 0.05
            aff2_ha1.Items.Add((i))
            aff2_hf1.Items.Add((i))

        Next i
        For i = 1 To 20 Step 1
            aff_nbkp1.Items.Add((i))
        Next i
        For i = 1 To -1 Step -0.1
            ' Counting down from 1 in steps of -0.1 reaches a tiny non-zero value after ten steps
            ' instead of exactly 0, so this snaps it to 0 before it is listed.
            If i < 0.0001 And i > -0.0001 Then i = 0
            aff_x.Items.Add((i))
        Next i

        For i = 0.2 To 0.8 Step 0.1
            aff_Csx.Items.Add((i))
        Next i

        aff_sens1.Items.Clear()
        ' The three helix-hand entries come from texte_objets and are also kept in shared
        ' variables.
        sensHeliceDroite = texte_objets(3560)
        sensHeliceGauche = texte_objets(3562)
        sensHeliceZero = texte_objets(3564)
        aff_sens1.Items.Add(sensHeliceDroite)
        aff_sens1.Items.Add(sensHeliceGauche)
        aff_sens1.Items.Add(sensHeliceZero)

        Panel1.Dock = DockStyle.Fill

        ' Moves these controls and their labels onto the rows of existing controls so that they
        ' line up with them.
        affichage_texte_3250.Top = affichage_texte_3000.Top
        aff_Csx1.Top = aff_x1.Top
        affichage_texte_3252.Top = aff_Csx1.Top
        affichage_texte1_3252.Top = aff_Csx1.Top

        aff_sn1_vis.Top = aff_sn1.Top


        Panel2.Location = affichage_texte_3036.Location

        aff_Z1v.Top = aff_mt.Top
        affichage_texte_4460.Top = aff_Z1v.Top
        affichage_texte1_4460.Top = aff_Z1v.Top

        aff_Rpv1.Top = aff_At.Top
        affichage_texte_4470.Top = aff_Rpv1.Top
        affichage_texte1_4470.Top = aff_Rpv1.Top

        aff_Rbv1.Top = aff_st1.Top
        affichage_texte_4480.Top = aff_Rbv1.Top
        affichage_texte1_4480.Top = aff_Rbv1.Top

        aff_Rav1.Top = aff_wkt1.Top
        affichage_texte_4490.Top = aff_Rav1.Top
        affichage_texte1_4490.Top = aff_Rav1.Top


        ' Worm-wheel defaults are one tooth, a helix angle of 4 and right hand.
        If type_engrenage = "roue-vis" Then
            aff_Z1.Text = "1"
            aff_beta.Text = "4"
            aff_Csx1.Text = "0.5"
            aff_sens1.Text = "à droite"
        End If
        ' Rack defaults have a zero helix angle and "/" as the hand.
        If type_engrenage = "cremaillere" Then
            aff_dp1.Text = "20"
            aff_beta.Text = "0"
            aff_Csx1.Text = "0.5"
            aff_sens1.Text = "/"
        End If


    End Sub
    Public Sub frm1_pignon_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)


        ' The "gauche" type reads beta1 instead of beta, and any other type leaves the radio
        ' buttons unchanged.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                If beta = 0 Then RbtDentureDroit.Checked = True
                If beta <> 0 Then RbtDentureHelical.Checked = True
            Case "gauche"
                If beta1 = 0 Then RbtDentureDroit.Checked = True
                If beta1 <> 0 Then RbtDentureHelical.Checked = True
        End Select

        ' Reapplies the ISO53 display only when that box is checked.
        If aff_ISO53.Checked Then affichage_ISO53(Nothing, New System.EventArgs)

        affichage_elements()
        ' Results are analysed only after the elements have been displayed.
        analyse_resultat(Nothing, New System.EventArgs)
        Panel1.Focus()

    End Sub

End Class
