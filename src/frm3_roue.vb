' Sets up a gear-wheel data entry form shown as an MDI child of SelleLia.MDIdenture. On load it
' fills the combo boxes with fixed numeric choice lists and three helix-direction texts, then
' lines up the second column of fields and labels with the first. Each time the form is activated
' it clears the parent's info display and picks straight or helical toothing from beta or beta3,
' depending on type_engrenage. It then refreshes the ISO53 display if that box is checked, runs
' analyse_resultat and redraws through affichage_elements.
Partial Friend Class frm3_roue
    Inherits System.Windows.Forms.Form

    Public WithEvents affichage_texte_3016 As System.Windows.Forms.Label
    Public WithEvents affichage_texte_3022 As System.Windows.Forms.Label

    Private Sub frm3_roue_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load



        ' The form adopts the parent's background colour so it blends with it.
        MdiParent = SelleLia.MDIdenture
        BackColor = SelleLia.MDIdenture.BackColor


        For i = 1 To 150
            Me.aff_Z3.Items.Add(i)
        Next


        For i = 0.1 To 5 Step 0.1
            Me.aff_mn.Items.Add(i)
        Next
        ' Gives 13 choices, from 5 to 35 in steps of 2.5.
        For i = 5 To 35 Step 2.5
            Me.aff_An.Items.Add(i)
        Next
        ' Together with the next loop this gives 27 choices: 0 to 19 one by one, then 20, 25, and
        ' so on up to 50.
        For i = 0 To 19 Step 1
            Me.aff_beta.Items.Add(i)
        Next
        For i = 20 To 50 Step 5
            Me.aff_beta.Items.Add(i)
        Next
        ' The same list, about 0.1 up to 3.1, goes into all three combos, since 3.2 exceeds the
        ' 3.15 bound.
        For i = 0.1 To 3.15 Step 0.1
            Me.aff_ra3.Items.Add(i)
            Me.aff_rf3.Items.Add(i)
            Me.aff_chTete3.Items.Add(i)
        Next
        ' This gives about 0.5, 0.55 and so on up to 2.0, since 2.05 is past the 2.025 bound.
        For i = 0.5 To 2.025 Step 0.05
            Me.aff2_ha3.Items.Add(i)
            Me.aff2_hf3.Items.Add(i)
        Next
        For i = 1 To 20
            Me.aff_nbkp3.Items.Add(i)
        Next
        ' Repeatedly subtracting 0.1 leaves a tiny non-zero value where 0 is expected, so it is
        ' snapped to exact 0 before it is added.
        For i = 1 To -1 Step -0.1
            If i < 0.0001 And i > -0.0001 Then
                i = 0
            End If
            Me.aff_x.Items.Add(i)
        Next
        ' The list ends up as right, left, zero, in that order, with the texts also kept in the
        ' sensHelice variables.
        aff_sens3.Items.Clear()
        sensHeliceDroite = texte_objets(3560)
        sensHeliceGauche = texte_objets(3562)
        sensHeliceZero = texte_objets(3564)
        aff_sens3.Items.Add(sensHeliceDroite)
        aff_sens3.Items.Add(sensHeliceGauche)
        aff_sens3.Items.Add(sensHeliceZero)


        Panel1.Dock = DockStyle.Fill


        ' Each right-hand field and its labels take the Top of a left-hand field, so the rows line
        ' up.
        aff_teta_a3.Top = aff_x3.Top
        affichage_texte_4410.Top = aff_teta_a3.Top
        affichage_texte1_4410.Top = aff_teta_a3.Top
        affichage_texte2_4410.Top = aff_teta_a3.Top

        aff_teta_f3.Top = aff_sn3.Top
        affichage_texte_4420.Top = aff_teta_f3.Top
        affichage_texte1_4420.Top = aff_teta_f3.Top
        affichage_texte2_4420.Top = aff_teta_f3.Top

        aff_delta_a3.Top = aff_k3.Top
        affichage_texte_4430.Top = aff_delta_a3.Top
        affichage_texte1_4430.Top = aff_delta_a3.Top
        affichage_texte2_4430.Top = aff_delta_a3.Top

        aff_delta_f3.Top = aff_wkn3.Top
        affichage_texte_4440.Top = aff_delta_f3.Top
        affichage_texte1_4440.Top = aff_delta_f3.Top
        affichage_texte2_4440.Top = aff_delta_f3.Top

        aff_delta_3.Top = aff_db3.Top
        affichage_texte_4400.Top = aff_delta_3.Top
        affichage_texte1_4400.Top = aff_delta_3.Top

        aff_Z3v.Top = aff_mt.Top
        affichage_texte_4460.Top = aff_Z3v.Top
        affichage_texte1_4460.Top = aff_Z3v.Top

        aff_Rpv3.Top = aff_At.Top
        affichage_texte_4470.Top = aff_Rpv3.Top
        affichage_texte1_4470.Top = aff_Rpv3.Top

        aff_Rbv3.Top = aff_st3.Top
        affichage_texte_4480.Top = aff_Rbv3.Top
        affichage_texte1_4480.Top = aff_Rbv3.Top

        aff_Rav3.Top = aff_wkt3.Top
        affichage_texte_4490.Top = aff_Rav3.Top
        affichage_texte1_4490.Top = aff_Rav3.Top


    End Sub

    Public Sub frm3_roue_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SelleLia.MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)
        ' Any other type_engrenage leaves the radio buttons as they were.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                If beta = 0 Then
                    Me.RbtDentureDroit.Checked = True
                End If
                If beta <> 0 Then
                    Me.RbtDentureHelical.Checked = True
                End If

            Case "gauche"
                If beta3 = 0 Then
                    Me.RbtDentureDroit.Checked = True
                End If
                If beta3 <> 0 Then
                    Me.RbtDentureHelical.Checked = True
                End If


        End Select


        If Me.aff_ISO53.Checked = True Then
            affichage_ISO53(Nothing, New System.EventArgs)
        End If


        ' Results are analysed before affichage_elements redraws the form.
        analyse_resultat(Nothing, New System.EventArgs)

        affichage_elements()
        Me.Panel1.Focus()
    End Sub

End Class
