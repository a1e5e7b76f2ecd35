' Sets up a gear-parameter form: on load it fills each combo box with its allowed values, takes
' the helix-direction labels from texte_objets and aligns several controls row by row. Each time
' the form is activated, it clears the info display and picks the straight or helical option from
' the helix angle of the current gear type. It then runs the ISO53 display when checked, followed
' by analyse_resultat and affichage_elements.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frm2_roue
    Inherits System.Windows.Forms.Form

    Private Sub frm2_roue_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.BackColor = MDIdenture.BackColor

        For i = 1 To 150 'remplissage de la combo Z variable
            aff_Z2.Items.Add((i))
        Next i

        For i = 0.1 To 5 Step 0.1
            aff_mn.Items.Add((i))
        Next i
        ' Adds 13 values: 5, 7.5, 10 and so on up to 35.
        For i = 5 To 35 Step 2.5
            aff_An.Items.Add((i))
        Next i

        ' Two loops give 27 angles: every unit from 0 to 19, then 20 to 50 in steps of 5.
        For i = 0 To 19
            aff_beta.Items.Add((i))
        Next i
        For i = 20 To 50 Step 5
            aff_beta.Items.Add((i))
        Next i

        For i = 0.1 To 3.15 Step 0.1
            aff_ra2.Items.Add((i))
            aff_rf2.Items.Add((i))
            aff_chTete2.Items.Add((i))
        Next i

        For i = 0.5 To 2.025 Step 0.05
            aff2_ha2.Items.Add((i))
            aff2_hf2.Items.Add((i))
        Next i

        For i = 1 To 20
            aff_nbkp2.Items.Add((i))
        Next i

        For i = 1 To -1 Step -0.1
            ' Stepping down by 0.1 from 1 leaves a tiny residue near the middle instead of exact
            ' 0, so that value is snapped to 0 before it is listed.
            If i < 0.0001 And i > -0.0001 Then i = 0
            aff_x.Items.Add((i))
        Next i
        For i = 1 To 15
            aff_NbSatellites.Items.Add((i))
        Next i

        aff_sens2.Items.Clear()
        ' The three labels are added in this order, so index 0 is sensHeliceDroite, 1 is
        ' sensHeliceGauche and 2 is sensHeliceZero.
        sensHeliceDroite = texte_objets(3560)
        sensHeliceGauche = texte_objets(3562)
        sensHeliceZero = texte_objets(3564)
        aff_sens2.Items.Add(sensHeliceDroite)
        aff_sens2.Items.Add(sensHeliceGauche)
        aff_sens2.Items.Add(sensHeliceZero)


        'donne la taille du conteneur panel par rapport à la form parent et le positionne

        Panel1.Dock = DockStyle.Fill
        Panel2.Location = affichage_texte_3036.Location

        ' Each group moves to the same Top as an existing control, so both share a row.
        aff_Z2v.Top = aff_mt.Top
        affichage_texte_4460.Top = aff_Z2v.Top
        affichage_texte1_4460.Top = aff_Z2v.Top

        aff_Rpv2.Top = aff_At.Top
        affichage_texte_4470.Top = aff_Rpv2.Top
        affichage_texte1_4470.Top = aff_Rpv2.Top

        aff_Rbv2.Top = aff_st2.Top
        affichage_texte_4480.Top = aff_Rbv2.Top
        affichage_texte1_4480.Top = aff_Rbv2.Top

        aff_Rav2.Top = aff_wkt2.Top
        affichage_texte_4490.Top = aff_Rav2.Top
        affichage_texte1_4490.Top = aff_Rav2.Top

        aff_NbSatellites.Top = 10
        affichage_texte_1219.Top = 10

    End Sub

    Public Sub frm2_roue_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)


        Select Case type_engrenage
            ' Exactly one radio button gets checked here; any other type leaves both unchanged.
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                If beta = 0 Then
                    RbtDentureDroit.Checked = True
                End If
                If Not beta = 0 Then
                    RbtDentureHelical.Checked = True
                End If
            ' The "gauche" type reads beta2 instead of beta.
            Case "gauche"
                If beta2 = 0 Then
                    RbtDentureDroit.Checked = True
                End If
                If Not beta2 = 0 Then
                    RbtDentureHelical.Checked = True
                End If
        End Select


        If aff_ISO53.Checked = True Then
            affichage_ISO53(Nothing, New System.EventArgs)
        End If
        analyse_resultat(Nothing, New System.EventArgs)
        affichage_elements()
        Panel1.Focus()


    End Sub


End Class
