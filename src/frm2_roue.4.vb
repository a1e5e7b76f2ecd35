' Keeps the wheel form's gear data in step with its inputs. When the module, pressure angle, helix
' angle, tooth count or satellite count changes, entree_donnee_1 parses the values into shared
' fields and copies the text to the pinion, third-wheel and housing forms. It then recomputes tip
' and root diameters for the current gear type and shows them. analyse_resultat colours invalid
' results. calcul_engrenage always runs last. index_calcul_boucle is raised while text is copied
' across forms, so handlers that test it return at once instead of recursing.
Option Strict OFF
Option Explicit On
Imports System.Windows.Forms
Partial Friend Class frm2_roue
	Inherits System.Windows.Forms.Form
#Region "Propriétés"
#End Region

    '*************************************************************************************
    ' Saisie des données
    '*************************************************************************************
    Private Sub entree_donnee_1(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles aff_mn.TextChanged, aff_An.TextChanged, aff_beta.TextChanged, aff_Z2.TextChanged, aff_NbSatellites.TextChanged
        ' Controls raise TextChanged while the form is being built, so nothing is computed until
        ' initialisation ends.
        If IsInitializing Then
            Exit Sub
        End If
        ' A nonzero flag means a cross-form copy is under way; under Option Strict Off the number
        ' is tested as a Boolean.
        If index_calcul_boucle Then Exit Sub

        ' Records whether any parsed value differs from the stored one. If none does, the handler
        ' stops, which ends the echo when another form writes back the same text.
        Dim modifie As Boolean
        modifie = False

        valeur = F_ContValNum(aff_Z2.Text, aff_Z2)
        If valeur <> nbdent2 Then
            nbdent2 = valeur
            modifie = True
        End If

        valeur = F_ContValNum(aff_mn.Text, aff_mn)
        If valeur <> module_n Then
            module_n = valeur
            modifie = True
        End If

        ' The angle is entered in degrees and stored in radians, so 20 becomes about 0.3491.
        valeur = F_ContValNum(aff_An.Text, aff_An) * pi / 180
        If valeur <> alpha_n Then
            alpha_n = valeur
            modifie = True
        End If

        valeur = F_ContValNum(aff_NbSatellites.Text, aff_NbSatellites)
        If valeur <> NbSatellites Then
            NbSatellites = valeur
            modifie = True
        End If

        ' Crossed-axis gears keep a separate wheel helix angle in beta2. For bevel gears the helix
        ' field is not stored, so editing it alone never sets modifie.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"


                valeur = F_ContValNum(aff_beta.Text, aff_beta) * (pi / 180)
                If valeur <> beta Then
                    beta = valeur
                    modifie = True
                End If

            Case "gauche"
                valeur = F_ContValNum(aff_beta.Text, aff_beta) * pi / 180
                If valeur <> beta2 Then
                    beta2 = valeur
                    modifie = True
                End If

            Case "conique"
        End Select

        If modifie = False Then Exit Sub
        ' The flag is set before the other forms' fields are written and cleared right after.
        index_calcul_boucle = 1

        frm1_pignon.aff_mn.Text = aff_mn.Text
        frm1_pignon.aff_An.Text = aff_An.Text
        frm3_roue.aff_mn.Text = aff_mn.Text
        frm3_roue.aff_An.Text = aff_An.Text
        frm0_carter.aff_NbSatellites.Text = aff_NbSatellites.Text

        ' For crossed-axis gears the pinion uses beta1, so the wheel's helix angle is not copied
        ' across.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "conique", "epicycloidal"
                frm1_pignon.aff_beta.Text = aff_beta.Text
                frm3_roue.aff_beta.Text = aff_beta.Text
            Case "gauche"
        End Select
        index_calcul_boucle = 0

        'engrenage total sauf :
        ' dentures
        ' modifications type denture, coeff déport (l'un modifie l'autre et réciproquement)
        ha1 = F_ContValNum(frm1_pignon.aff_ha_option.Text, frm1_pignon.aff_ha_option)
        hf1 = F_ContValNum(frm1_pignon.aff_hf_option.Text, frm1_pignon.aff_hf_option)
        ha2 = F_ContValNum(aff_ha_option.Text, aff_ha_option)
        hf2 = F_ContValNum(aff_hf_option.Text, aff_hf_option)
        ha3 = F_ContValNum(frm3_roue.aff_ha_option.Text, frm3_roue.aff_ha_option)
        hf3 = F_ContValNum(frm3_roue.aff_hf_option.Text, frm3_roue.aff_hf_option)

        ' The addendum and dedendum factors are read from the text of each form, so every diameter
        ' below uses what is currently displayed. For example, with mn=2, z=40, beta=0, x=0, ha=1
        ' and hf=1.25, an external wheel gives da=84 and df=75.
        Select Case type_engrenage
            Case "exter"
                dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
                dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
            ' On an internal wheel the tip lies inside the pitch circle, so the signs swap. The
            ' same inputs give da=76 and df=85.
            Case "inter"
                dtete2 = module_n * (nbdent2 / Math.Cos(beta) - 2 * (ha2 - deport2))
                dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + hf2))
            Case "roue-vis"
                dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
                dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
            Case "cremaillere"
                dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
                dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
            Case "gauche"
                dtete2 = module_n * (nbdent2 / Math.Cos(beta2) + 2 * (deport2 + ha2))
                dpied2 = module_n * (nbdent2 / Math.Cos(beta2) + 2 * (deport2 - hf2))
            Case "conique"
                dprimitif2 = module_n * nbdent2
                ' The cone angle comes from the tooth ratio u=z2/z1 and the shaft angle epsilon:
                ' tan(delta2) = u·sin(epsilon)/(1+u·cos(epsilon)). For epsilon=90°, z1=20 and
                ' z2=40 this is atan(2), about 63.43°, so with mn=2 and ha=1, da = 80 + 4·0.447·1
                ' ≈ 81.789.
                delta_2 = Math.Atan(nbdent2 / nbdent1 * Math.Sin(epsilon) / (1 + nbdent2 / nbdent1 * Math.Cos(epsilon)))
                dtete2 = dprimitif2 + 2 * module_n * Math.Cos(delta_2) * ha2
                dpied2 = dprimitif2 - 2 * module_n * Math.Cos(delta_2) * hf2
            Case "epicycloidal"
                dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
                dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
        End Select


        ' Writing aff_da2 or aff_df2 also raises analyse_resultat through its Handles clause.
        aff_da2.Text = Format(dtete2, "0.000")
        aff_ha2.Text = Format(ha2, "0.000")
        aff_df2.Text = Format(dpied2, "0.000")
        aff_hf2.Text = Format(hf2, "0.000")


        ' Module and helix angle enter the pinion formulas, and for bevel gears the wheel tooth
        ' count also sets the pinion cone angle, so the pinion is recomputed only when one of
        ' these fields raised the event. The name is read late-bound, which relies
        ' on Option Strict Off.
        If (sender.name = aff_mn.Name) OrElse (sender.name = aff_beta.Name) OrElse (type_engrenage = "conique" AndAlso sender.name = aff_Z2.Name) Then
            ' Only the fields named in the test above lead here, since only they enter the pinion
            ' and third-wheel formulas.
            Select Case type_engrenage
                Case "exter"
                    dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                Case "inter"
                    dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                Case "roue-vis"
                    ' The worm uses the transverse module mn/cos(beta), and its pitch diameter
                    ' scales with tan(90° - beta).
                    module_t = module_n / Math.Cos(beta)
                    dprimitif1 = module_t * nbdent1 * Math.Tan(pi / 2 - beta)
                    dtete1 = dprimitif1 + 2 * module_n * ha1
                    dpied1 = dprimitif1 - 2 * module_n * hf1
                Case "cremaillere"
                    ' The rack keeps the dprimitif1 already stored, and the factors are applied
                    ' once rather than doubled.
                    dtete1 = dprimitif1 + module_n * ha1
                    dpied1 = dprimitif1 - module_n * hf1
                Case "gauche"
                    dtete1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 - hf1))
                Case "conique"
                    dprimitif1 = module_n * nbdent1
                    delta_1 = Math.Atan(nbdent1 / nbdent2 * Math.Sin(epsilon) / (1 + nbdent1 / nbdent2 * Math.Cos(epsilon)))
                    dtete1 = dprimitif1 + 2 * module_n * Math.Cos(delta_1) * ha1
                    dpied1 = dprimitif1 - 2 * module_n * Math.Cos(delta_1) * hf1
                Case "epicycloidal"
                    dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))

                    ' On epicycloidal trains the third wheel is the ring and follows the
                    ' internal-gear formula.
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta) - 2 * (ha3 - deport3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + hf3))
            End Select
            Select Case type_engrenage
                Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "conique"
                    frm1_pignon.aff_da1.Text = Format(dtete1, "0.000")
                    frm1_pignon.aff_ha1.Text = Format(ha1, "0.000")
                    frm1_pignon.aff_df1.Text = Format(dpied1, "0.000")
                    frm1_pignon.aff_hf1.Text = Format(hf1, "0.000")
                Case "epicycloidal"
                    frm1_pignon.aff_da1.Text = Format(dtete1, "0.000")
                    frm1_pignon.aff_ha1.Text = Format(ha1, "0.000")
                    frm1_pignon.aff_df1.Text = Format(dpied1, "0.000")
                    frm1_pignon.aff_hf1.Text = Format(hf1, "0.000")
                    frm3_roue.aff_da3.Text = Format(dtete3, "0.000")
                    frm3_roue.aff_ha3.Text = Format(ha3, "0.000")
                    frm3_roue.aff_df3.Text = Format(dpied3, "0.000")
                    frm3_roue.aff_hf3.Text = Format(hf3, "0.000")
            End Select


        End If

        ' The ISO 53 display is refreshed only while its box is ticked.
        If aff_ISO53.Checked = True Then affichage_ISO53(Nothing, New System.EventArgs)

        ' It is called directly because the diameter text may be unchanged, and then no
        ' TextChanged fires to refresh the colours.
        analyse_resultat(Nothing, New System.EventArgs)

        If Check0.CheckState = CheckState.Checked Then
            index_calcul_rfmax = 1 ' pour arrêter le calcul géré par nevent
            AfficherBoiteRfMaxi()
            index_calcul_rfmax = 0
        End If


        ' The full gear calculation runs last, once all diameters and displays are current.
        calcul_engrenage()

    End Sub


    ''' <summary>
    ''' Face width, tip chamfer and fillet radii do not enter the diameter formulas, so these fields
    ''' go straight to the full calculation under the same two guards.
    ''' </summary>
    Private Sub entree_donnee_2(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_b2.TextChanged, aff_chTete2.TextChanged, aff_rf2.TextChanged, aff_ra2.TextChanged
        'modifications toutes dentures
        If IsInitializing Then
            Exit Sub
        End If
        If index_calcul_boucle Then Exit Sub
        calcul_engrenage()
    End Sub

    ''' <summary>
    ''' Colours the helix hand and diameter fields by whether the results make sense. It runs on its
    ''' own text changes and is also called directly.
    ''' </summary>
    Private Sub analyse_resultat(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_df2.TextChanged, aff_da2.TextChanged, aff_sens2.TextChanged
        'analyse des erreurs sur les résultats
        If aff_sens2.Text = texte_objets(3560) Then sensHelice2 = sensHeliceDroite
        If aff_sens2.Text = texte_objets(3562) Then sensHelice2 = sensHeliceGauche
        If aff_sens2.Text = texte_objets(3564) Then sensHelice2 = sensHeliceZero

        ' A nonzero helix angle needs a right or left hand, and a zero angle needs no hand. Any
        ' other pairing, such as beta=0.26 with no hand, turns the field light coral.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                If ((beta <> 0) And ((sensHelice2 = sensHeliceGauche) Or (sensHelice2 = sensHeliceDroite))) _
                Or ((beta = 0) And (sensHelice2 = sensHeliceZero)) Then
                    aff_sens2.BackColor = Color.White
                Else
                    aff_sens2.BackColor = Color.LightCoral
                End If
            Case "gauche"
                If ((beta2 <> 0) And ((sensHelice2 = sensHeliceGauche) Or (sensHelice2 = sensHeliceDroite))) _
                Or ((beta2 = 0) And (sensHelice2 = sensHeliceZero)) Then
                    aff_sens2.BackColor = Color.White
                Else
                    aff_sens2.BackColor = Color.LightCoral
                End If
            Case "conique"
                ' Selecting bevel gears forces the shared beta to zero as a side effect.
                beta = 0
        End Select

        ' A non-positive diameter is flagged. For example, an external wheel with mn=1, z=2, x=0
        ' and hf=1.25 gets df = 2 - 2.5 = -0.5.
        If dtete2 > 0 Then aff_da2.BackColor = Color.White Else aff_da2.BackColor = Color.LightCoral
        If dpied2 > 0 Then aff_df2.BackColor = Color.White Else aff_df2.BackColor = Color.LightCoral

    End Sub

End Class
