' Recomputes the pinion's geometry when its inputs change and pushes shared values to the two
' wheel forms. entree_donnee_1 reads the tooth count, normal module, normal pressure angle, helix
' angle and, for a rack, pitch diameter into shared variables, and stops if none changed.
' Otherwise it copies module, angle and helix text to frm2_roue and frm3_roue, computes tip and
' root diameters per gear type and shows them. For some triggers it also recomputes wheels 2 and
' 3, then runs analyse_resultat and calcul_engrenage. index_calcul_boucle = 0 gates both entry
' handlers, so setting it to 1 makes them do nothing while it is set.
Imports System.Math

Partial Friend Class frm1_pignon
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads each field through F_ContValNum and compares it with the stored global, so an edit
    ''' that leaves every value the same causes no recalculation.
    ''' </summary>
    Private Sub entree_donnee_1(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_Z1.TextChanged, aff_mn.TextChanged, aff_An.TextChanged, aff_beta.TextChanged, aff_dp1.TextChanged
        If IsInitializing Then Exit Sub

        ' Set to True by any input whose parsed value differs from the stored one.
        Dim Modif As Boolean
        'indique s'il y a eu modification des caractéristiques de l'engrenage

        If index_calcul_boucle = 0 Then
            'controle la valeur du nombre de dent
            Modif = False
            valeur = F_ContValNum(aff_Z1.Text, aff_Z1)
            If valeur <> nbdent1 Then nbdent1 = valeur : Modif = True

            'controle la valeur du module
            valeur = F_ContValNum(aff_mn.Text, aff_mn)
            If valeur <> module_n Then module_n = valeur : Modif = True

            'controle la valeur de l'angle de pression NORMAL
            valeur = F_ContValNum(aff_An.Text, aff_An) * pi / 180
            If valeur <> Alpha_n Then Alpha_n = valeur : Modif = True

            ' For "conique" the helix text is not read, so beta keeps its previous value here.
            Select Case type_engrenage
                Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                    'controle la valeur de l'angle d'hélice en DEGRE
                    valeur = F_ContValNum(aff_beta.Text, aff_beta) * pi / 180
                    If valeur <> beta Then beta = valeur : Modif = True
                ' Crossed-axis gears keep a separate helix angle for the pinion in beta1.
                Case "gauche"
                    'controle la valeur de l'angle d'hélice en DEGRE
                    valeur = F_ContValNum(aff_beta.Text, aff_beta) * pi / 180
                    If valeur <> beta1 Then beta1 = valeur : Modif = True
                Case "conique"

            End Select

            Select Case type_engrenage
                ' The pitch diameter is a direct input only for a rack; other types derive it or
                ' ignore it.
                Case "cremaillere"
                    valeur = F_ContValNum(aff_dp1.Text, aff_dp1)
                    If valeur <> dprimitif1 Then dprimitif1 = valeur : Modif = True
            End Select

            If Modif = False Then Exit Sub

            ' Raised while the text of the other forms is rewritten, so the TextChanged events
            ' those writes fire are ignored by handlers gated on this flag.
            index_calcul_boucle = 1

            'on affiche dans les autres cases...
            frm2_roue.aff_mn.Text = aff_mn.Text
            frm2_roue.aff_An.Text = aff_An.Text

            frm3_roue.aff_mn.Text = aff_mn.Text
            frm3_roue.aff_An.Text = aff_An.Text

            Select Case type_engrenage
                Case "exter", "inter", "roue-vis", "conique", "epicycloidal", "cremaillere"
                    frm2_roue.aff_beta.Text = aff_beta.Text
                    frm3_roue.aff_beta.Text = aff_beta.Text
                ' Crossed-axis gears do not share one helix angle, so their helix text is not
                ' copied.
                Case "gauche"


            End Select


            ' Cleared before the result fields are written, so the analyse_resultat calls fired by
            ' those writes run normally.
            index_calcul_boucle = 0

            ' Addendum and dedendum coefficients come from the option fields of all three forms,
            ' because wheel diameters may be recomputed below.
            ha1 = F_ContValNum(aff_ha_option.Text, aff_ha_option)
            hf1 = F_ContValNum(aff_hf_option.Text, aff_hf_option)
            ha2 = F_ContValNum(frm2_roue.aff_ha_option.Text, frm2_roue.aff_ha_option)
            hf2 = F_ContValNum(frm2_roue.aff_hf_option.Text, frm2_roue.aff_hf_option)
            ha3 = F_ContValNum(frm3_roue.aff_ha_option.Text, frm3_roue.aff_ha_option)
            hf3 = F_ContValNum(frm3_roue.aff_hf_option.Text, frm3_roue.aff_hf_option)

            Select Case type_engrenage
                Case "exter"
                    ' Example: z = 20, mn = 2, beta = 0, deport1 = 0, ha1 = 1, hf1 = 1.25 gives da
                    ' = 2 * (20 + 2) = 44 and df = 2 * (20 - 2.5) = 35.
                    dtete1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 - hf1))

                Case "inter"
                    dtete1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 - hf1))

                Case "roue-vis"
                    ' A zero helix would make Tan(pi/2 - beta) enormous, so the worm falls back to
                    ' 2 degrees.
                    If beta = 0 Then beta = 2 * pi / 180
                    module_t = module_n / Cos(beta)
                    ' Worm pitch diameter is transverse module times threads times the cotangent
                    ' of the helix angle.
                    dprimitif1 = module_t * nbdent1 * Tan(pi / 2 - beta)
                    dtete1 = dprimitif1 + 2 * module_n * ha1
                    dpied1 = dprimitif1 - 2 * module_n * hf1

                Case "cremaillere"
                    ' For a rack, module times ha1 and hf1 is added once rather than doubled.
                    dtete1 = dprimitif1 + module_n * ha1
                    dpied1 = dprimitif1 - module_n * hf1

                Case "gauche"
                    dtete1 = module_n * (nbdent1 / Cos(beta1) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Cos(beta1) + 2 * (deport1 - hf1))

                Case "conique"
                    dprimitif1 = module_n * nbdent1
                    'angle primitif du cône
                    delta_1 = Atan(nbdent1 / nbdent2 * Sin(epsilon) / (1 + nbdent1 / nbdent2 * Cos(epsilon)))
                    dtete1 = dprimitif1 + 2 * module_n * Cos(delta_1) * ha1
                    dpied1 = dprimitif1 - 2 * module_n * Cos(delta_1) * hf1

                Case "epicycloidal"
                    dtete1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 + ha1))
                    dpied1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 - hf1))

            End Select

            'affichage des résultats
            aff_da1.Text = Format(dtete1, "0.000")
            aff_ha1.Text = Format(ha1, "0.000")
            aff_df1.Text = Format(dpied1, "0.000")
            aff_hf1.Text = Format(hf1, "0.000")

            'on calcule tous les paramètres future de la roue
            If sender.name = aff_mn.Name Or sender.name = aff_beta.Name Or (sender.name = aff_Z1.Name And type_engrenage = "conique") Then
                'calcul du diamètre extérieur de la roue 2
                'selon le type d'engrenage
                Select Case type_engrenage
                    Case "exter"
                        dtete2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 + ha2))
                        dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 - hf2))

                    Case "inter"
                        ' The internal ring's tip diameter lies inside its pitch circle, so the
                        ' addendum is subtracted and the dedendum added.
                        dtete2 = module_n * (nbdent2 / Cos(beta) - 2 * (ha2 - deport2))
                        dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 + hf2))

                    Case "roue-vis"
                        dtete2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 + ha2))
                        dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 - hf2))

                    Case "cremaillere"
                        dtete2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 + ha2))
                        dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 - hf2))

                    Case "gauche"
                        dtete2 = module_n * (nbdent2 / Cos(beta2) + 2 * (deport2 + ha2))
                        dpied2 = module_n * (nbdent2 / Cos(beta2) + 2 * (deport2 - hf2))

                    Case "conique"
                        dprimitif2 = module_n * nbdent2
                        'angle primitif du cône
                        delta_2 = Atan(nbdent2 / nbdent1 * Sin(epsilon) / (1 + nbdent2 / nbdent1 * Cos(epsilon)))
                        dtete2 = dprimitif2 + 2 * module_n * Cos(delta_2) * ha2
                        dpied2 = dprimitif2 - 2 * module_n * Cos(delta_2) * hf2

                    Case "epicycloidal"
                        dtete2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 + ha2))
                        dpied2 = module_n * (nbdent2 / Cos(beta) + 2 * (deport2 - hf2))


                        ' In the epicyclic train the third member is an internal ring and uses the
                        ' same sign convention as "inter".
                        dtete3 = module_n * (nbdent3 / Cos(beta) - 2 * (ha3 - deport3))
                        dpied3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 + hf3))


                End Select

                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "conique"
                        frm2_roue.aff_da2.Text = Format(dtete2, "0.000")
                        frm2_roue.aff_ha2.Text = Format(ha2, "0.000")
                        frm2_roue.aff_df2.Text = Format(dpied2, "0.000")
                        frm2_roue.aff_hf2.Text = Format(hf2, "0.000")

                    Case "epicycloidal"
                        frm2_roue.aff_da2.Text = Format(dtete2, "0.000")
                        frm2_roue.aff_ha2.Text = Format(ha2, "0.000")
                        frm2_roue.aff_df2.Text = Format(dpied2, "0.000")
                        frm2_roue.aff_hf2.Text = Format(hf2, "0.000")

                        frm3_roue.aff_da3.Text = Format(dtete3, "0.000")
                        frm3_roue.aff_ha3.Text = Format(ha3, "0.000")
                        frm3_roue.aff_df3.Text = Format(dpied3, "0.000")
                        frm3_roue.aff_hf3.Text = Format(hf3, "0.000")
                End Select
            End If

            ' The ISO 53 display is refreshed only when that option is ticked.
            If aff_ISO53.Checked Then
                affichage_ISO53(Nothing, New System.EventArgs())
            End If

            ' Called directly as well as via TextChanged, since writing an unchanged text may
            ' raise no event.
            analyse_resultat(Nothing, New System.EventArgs())

            If Check0.CheckState = CheckState.Checked Then
                ' The flag is set only for the duration of AfficherBoiteRfMaxi and reset
                ' afterwards.
                index_calcul_rfmax = 1
                AfficherBoiteRfMaxi()
                index_calcul_rfmax = 0
            End If

            ' The full calculation runs last, after every diameter and wheel field has been
            ' updated.
            calcul_engrenage()

        End If
    End Sub

    ''' <summary>
    ''' Other pinion inputs such as face width, tip chamfer and fillet radii need no diameter
    ''' recomputation, so they only rerun calcul_engrenage when no cross-form update is in progress.
    ''' </summary>
    Private Sub entree_donnee_2(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles aff_chTete1.TextChanged, aff_b1.TextChanged, aff_rf1.TextChanged, aff_ra1.TextChanged
        If IsInitializing Then Exit Sub

        If index_calcul_boucle = 0 Then
            calcul_engrenage()
        End If

    End Sub


    ''' <summary>
    ''' Maps the helix-hand text to a constant and colours inconsistent fields. It has no
    ''' IsInitializing or index_calcul_boucle guard, so it runs on every diameter write.
    ''' </summary>
    Private Sub analyse_resultat(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_df1.TextChanged, aff_da1.TextChanged, aff_sens1.TextChanged
        If aff_sens1.Text = texte_objets(3560) Then sensHelice1 = sensHeliceDroite
        If aff_sens1.Text = texte_objets(3562) Then sensHelice1 = sensHeliceGauche
        If aff_sens1.Text = texte_objets(3564) Then sensHelice1 = sensHeliceZero

        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                ' A right or left hand is valid only with a nonzero helix, and "zero" only with
                ' zero helix. Any other combination is shown in coral.
                If (beta <> 0 And (sensHelice1 = sensHeliceGauche Or sensHelice1 = sensHeliceDroite)) Or (beta = 0 And sensHelice1 = sensHeliceZero) Then
                    aff_sens1.BackColor = Color.White
                Else
                    aff_sens1.BackColor = Color.LightCoral
                End If
            Case "gauche"
                If (beta1 <> 0 And (sensHelice1 = sensHeliceGauche Or sensHelice1 = sensHeliceDroite)) Or (beta1 = 0 And sensHelice1 = sensHeliceZero) Then
                    aff_sens1.BackColor = Color.White
                Else
                    aff_sens1.BackColor = Color.LightCoral
                End If

            Case "conique"
                ' Bevel gears are treated as straight here, so the shared helix angle is forced to
                ' zero.
                beta = 0

        End Select

        ' A tip or root diameter of zero or less, e.g. from a large negative shift, is flagged in
        ' coral.
        If dtete1 > 0 Then
            aff_da1.BackColor = Color.White
        Else
            aff_da1.BackColor = Color.LightCoral
        End If

        If dpied1 > 0 Then
            aff_df1.BackColor = Color.White
        Else
            aff_df1.BackColor = Color.LightCoral
        End If

    End Sub

End Class
