' Handles user edits on this gear form: switching between straight and helical teeth, and changes
' to tooth count, normal module, pressure angle, helix angle and other inputs. Edited text is
' converted into shared values, with angles turned from degrees to radians. The module, the
' pressure angle and, except for gauche, the helix angle are mirrored to frm1_pignon and
' frm2_roue. Tip and root diameters are then recomputed for the current type_engrenage and written
' back as text before the result analysis and calcul_engrenage run. index_calcul_boucle acts as a
' re-entry guard: while it is nonzero, both TextChanged handlers here skip their work.
Option Strict Off
Option Explicit On

Partial Friend Class frm3_roue
    Inherits System.Windows.Forms.Form
    '13/03/07

    Private Sub affichage_droit_helical(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtDentureHelical.Click, RbtDentureDroit.Click
        ' Both radio buttons share this handler, so the late-bound sender name selects the branch;
        ' gear types not listed below do nothing on the straight branch.
        Select Case sender.name

            Case RbtDentureDroit.Name 'type denture droite
                '--------------------affichage d'un message
                message = texte_objets(6410)
                Select Case type_engrenage
                    Case "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                        If beta <> 0 Then
                            ' A nonzero helix angle does not fit straight teeth, so the user is
                            ' asked. No restores the helical button and focuses the angle field.
                            ' Yes writes "0" into aff_beta, and when the text actually changes
                            ' that raises entree_donnee_1 through aff_beta.TextChanged.
                            reponse = MsgBox(message, MsgBoxStyle.YesNo, titre_logiciel)
                            If reponse = vbNo Then
                                RbtDentureHelical.Checked = True
                                aff_beta.Focus()
                                Exit Sub
                            ElseIf reponse = vbYes Then
                                aff_beta.Text = "0"
                                affichage_elements()
                            End If
                        End If
                        ' Also reached after Yes: if that handler has already set beta to 0,
                        ' affichage_elements runs a second time.
                        If beta = 0 Then affichage_elements()
                    Case "gauche"
                        ' gauche keeps its own helix angle, beta3, but follows the same
                        ' confirm-or-revert steps.
                        If beta3 <> 0 Then
                            reponse = MsgBox(message, MsgBoxStyle.YesNo, titre_logiciel)
                            If reponse = vbNo Then
                                RbtDentureHelical.Checked = True
                                aff_beta.Focus()
                                Exit Sub
                            ElseIf reponse = vbYes Then
                                aff_beta.Text = "0"
                                affichage_elements()
                            End If
                        End If
                        If beta3 = 0 Then affichage_elements()
                End Select

            Case RbtDentureHelical.Name : affichage_elements() 'type denture helicoidale

        End Select
    End Sub
    Private Sub entree_donnee_1(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_Z3.TextChanged, aff_mn.TextChanged, aff_An.TextChanged, aff_beta.TextChanged
        ' Events fired while the form is being filled are ignored.
        If IsInitializing Then Exit Sub
        'quand les données sont modifiées par l'utilisateur
        If index_calcul_boucle = 0 Then
            ' Set to True only when a converted value differs from the stored one.
            Dim copie_donnee_existe As Boolean = False

            'initialisation des valeurs dans un objet
            valeur = F_ContValNum(aff_Z3.Text, aff_Z3)
            If valeur <> nbdent3 Then nbdent3 = valeur : copie_donnee_existe = True
            valeur = F_ContValNum(aff_mn.Text, aff_mn)
            If valeur <> module_n Then module_n = valeur : copie_donnee_existe = True
            ' Degrees are stored as radians: 20 becomes 20*π/180 ≈ 0.3491.
            valeur = F_ContValNum(aff_An.Text, aff_An) * Math.PI / 180
            If valeur <> alpha_n Then alpha_n = valeur : copie_donnee_existe = True

            'si la denture est droite, ce n'est pas beta qui prend la valeur beta dans le pignon; idem pour les roues dentées
            Select Case type_engrenage
                ' For conique, aff_beta is not read, so no helix angle changes.
                Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal"
                    valeur = F_ContValNum(aff_beta.Text, aff_beta) * Math.PI / 180
                    If valeur <> beta Then beta = valeur : copie_donnee_existe = True
                Case "gauche"
                    valeur = F_ContValNum(aff_beta.Text, aff_beta) * Math.PI / 180
                    If valeur <> beta3 Then beta3 = valeur : copie_donnee_existe = True
                Case "conique"
            End Select

            ' Retyping an identical value ends here, with no copy and no recalculation.
            If Not copie_donnee_existe Then Exit Sub

            ' Held at 1 while text is written into the other forms, so these handlers do nothing
            ' if those writes raise them.
            index_calcul_boucle = 1

            frm1_pignon.aff_mn.Text = aff_mn.Text
            frm1_pignon.aff_An.Text = aff_An.Text
            frm2_roue.aff_mn.Text = aff_mn.Text
            frm2_roue.aff_An.Text = aff_An.Text

            'si la denture est droite, l'objet 'beta' prend la valeur de 'aff_beta" (d'où la centralisation des objets sur aff_beta)
            Select Case type_engrenage
                Case "exter", "inter", "roue-vis", "cremaillere", "conique", "epicycloidal"
                    frm1_pignon.aff_beta.Text = aff_beta.Text
                    frm2_roue.aff_beta.Text = aff_beta.Text
                ' For gauche, the helix angle is not copied, and each form keeps its own.
                Case "gauche"
            End Select

            index_calcul_boucle = 0

            'calcul du dtete2 et dpied2
            ha1 = F_ContValNum(frm1_pignon.aff_ha_option.Text, frm1_pignon.aff_ha_option)
            ' Heights are read from all three forms, because the pinion and second wheel diameters
            ' may also be recomputed below.
            hf1 = F_ContValNum(frm1_pignon.aff_hf_option.Text, frm1_pignon.aff_hf_option)
            ha2 = F_ContValNum(frm2_roue.aff_ha_option.Text, frm2_roue.aff_ha_option)
            hf2 = F_ContValNum(frm2_roue.aff_hf_option.Text, frm2_roue.aff_hf_option)
            ha3 = F_ContValNum(aff_ha_option.Text, aff_ha_option)
            hf3 = F_ContValNum(aff_hf_option.Text, aff_hf_option)
            Select Case type_engrenage
                Case "exter"
                    ' With mn=2, z3=40, beta=0, deport3=0, ha3=1 and hf3=1.25, da = 2*(40+2) = 84
                    ' and df = 2*(40-2.5) = 75.
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 - hf3))
                Case "inter"
                    ' For internal teeth the tip lies inside the pitch circle. With the same
                    ' numbers, da = 2*(40-2) = 76 and df = 2*(40+2.5) = 85.
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta) - 2 * (ha3 - deport3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + hf3))
                Case "roue-vis"
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 - hf3))
                Case "cremaillere"
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 - hf3))
                Case "gauche"
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta3) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta3) + 2 * (deport3 - hf3))
                Case "conique"
                    dprimitif3 = module_n * nbdent3
                    ' The cone angle comes from the tooth ratio and the shaft angle epsilon. With
                    ' epsilon = pi/2, z2=20 and z3=40, delta_3 = atan(2), about 63.43 degrees.
                    delta_3 = Math.Atan(nbdent3 / nbdent2 * Math.Sin(epsilon) / (1 + nbdent3 / nbdent2 * Math.Cos(epsilon)))
                    ' Heights are scaled by cos(delta_3). With z3=40, mn=2 and ha3=1 this gives
                    ' d=80, and da ≈ 80 + 4*0.447 ≈ 81.789.
                    dtete3 = dprimitif3 + 2 * module_n * Math.Cos(delta_3) * ha3
                    dpied3 = dprimitif3 - 2 * module_n * Math.Cos(delta_3) * hf3
                Case "epicycloidal"
                    dtete3 = module_n * (nbdent3 / Math.Cos(beta) - 2 * (ha3 - deport3))
                    dpied3 = module_n * (nbdent3 / Math.Cos(beta) + 2 * (deport3 + hf3))
            End Select
            aff_da3.Text = Format(dtete3, "0.000")
            aff_ha3.Text = Format(ha3, "0.000")
            aff_df3.Text = Format(dpied3, "0.000")
            aff_hf3.Text = Format(hf3, "0.000")

            ' Only mn and beta enter the pinion formulas; z3 and the pressure angle do not, so
            ' edits to those fields skip this block.
            If sender.name = aff_mn.Name OrElse sender.name = aff_beta.Name Then 'seulement si mn ou beta est modifié'
                'calcul du dtete1 et dpied1
                Select Case type_engrenage
                    Case "exter"
                        dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                        dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                    Case "inter"
                        dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                        dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                    Case "roue-vis"
                        ' The worm pitch diameter is mt*z1*tan(90°-beta). For example, mn=2 and
                        ' beta=45° give mt ≈ 2.828, and with z1=1 the result is about 2.828.
                        module_t = module_n / Math.Cos(beta)
                        dprimitif1 = module_t * nbdent1 * Math.Tan(Math.PI / 2 - beta)
                        dtete1 = dprimitif1 + 2 * module_n * ha1
                        dpied1 = dprimitif1 - 2 * module_n * hf1
                    Case "cremaillere"
                        dtete1 = dprimitif1 + module_n * ha1
                        dpied1 = dprimitif1 - module_n * hf1
                    Case "gauche"
                        dtete1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 + ha1))
                        dpied1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 - hf1))
                    Case "conique"
                        dprimitif1 = module_n * nbdent1
                        ' Same cone-angle formula as for the wheel above, with nbdent1 in place of
                        ' nbdent3.
                        delta_1 = Math.Atan(nbdent1 / nbdent2 * Math.Sin(epsilon) / (1 + nbdent1 / nbdent2 * Math.Cos(epsilon)))
                        dtete1 = dprimitif1 + 2 * module_n * Math.Cos(delta_1) * ha1
                        dpied1 = dprimitif1 - 2 * module_n * Math.Cos(delta_1) * hf1
                    Case "epicycloidal"
                        dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                        dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
                        ' Only epicycloidal also recomputes the second wheel's diameters, and
                        ' those values are written to frm2_roue further down.
                        dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
                        dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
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
                        frm2_roue.aff_da2.Text = Format(dtete2, "0.000")
                        frm2_roue.aff_ha2.Text = Format(ha2, "0.000")
                        frm2_roue.aff_df2.Text = Format(dpied2, "0.000")
                        frm2_roue.aff_hf2.Text = Format(hf2, "0.000")
                End Select
            End If


            ' These run after every displayed diameter has been updated; the two calls are made
            ' with a null sender.
            If aff_ISO53.Checked = True Then affichage_ISO53(Nothing, New System.EventArgs())
            analyse_resultat(Nothing, New System.EventArgs())

            If Check0.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' index_calcul_rfmax is 1 only while AfficherBoiteRfMaxi runs.
                index_calcul_rfmax = 1
                AfficherBoiteRfMaxi()
                index_calcul_rfmax = 0
            End If
            calcul_engrenage()

        End If
    End Sub

    ''' <summary>
    ''' These inputs do not feed the diameter formulas, so they only trigger calcul_engrenage, and
    ''' only outside the copy guard.
    ''' </summary>
    Private Sub entree_donnee_2(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_b3.TextChanged, aff_chTete3.TextChanged, aff_rf3.TextChanged, aff_ra3.TextChanged
        If IsInitializing Then Exit Sub
        'quand les données sont modifiées par l'utilisateur
        If index_calcul_boucle = 0 Then calcul_engrenage()
    End Sub

End Class
