' Converts a value typed in the choice box from one side of the gear train to the other and writes
' it into the form's display fields. It also checks the rim thicknesses and colours their boxes,
' and it copies one checkbox's state onto three others. The picker's handler works in three steps.
' It picks a branch from type_engrenage and from whichever label text matches texte_rubrique. It
' sets the shared W_, C_ or Nb_Tours_ variables. Then it hides choix_valeurs and reruns
' calcul_engrenage. calculEpJante also runs calcul_engrenage before reading dtete/dpied and
' module_n, so its colour checks use freshly computed geometry.
Partial Friend Class frm_resistance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each quantity is chosen by comparing texte_rubrique.Text with a label's text, so the picker
    ''' must be titled with exactly that label's text. If no label matches, or type_engrenage is
    ''' some other value, nothing is converted, but the box is still hidden and calcul_engrenage
    ''' still runs.
    ''' </summary>
    Private Sub CalculerBoiteChoixValeurs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_2010.Click
#Disable Warning BC42016 ' Conversion de « Object » en « Double ».

        ' In every branch the output-side block comes after the input-side block. If both check
        ' boxes are checked, the converted output value overwrites the typed input. If neither is
        ' checked, the previous value of the shared variable is shown again.
        Select Case type_engrenage
            Case "exter", "roue-vis", "conique"
                Select Case Me.texte_rubrique.Text
                    Case Me.affichage_texte_3490.Text   'w1-------------------------
                        If Me.valeur_en_entree.Checked = True Then
                            W_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End If
                        If Me.valeur_en_sortie.Checked = True Then
                            W_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            ' VB's / operator never truncates, so tooth counts 20 and 40 give a
                            ' ratio of 2.0. With W_sortie = 100 this gives W_entree = 200.
                            W_entree = W_sortie * (nbdent2 / nbdent1)
                        End If
                        aff_w1.Text = W_entree
                    Case Me.affichage_texte_3420.Text  'C1-------------------------------
                        If Me.valeur_en_entree.Checked = True Then
                            C_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End If
                        If Me.valeur_en_sortie.Checked = True Then
                            C_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            ' Only the C value is divided by the efficiency. For example, C_sortie
                            ' = 50 with 20/40 teeth and rendement1 = 0.95 gives 50 / 2 / 0.95 ≈
                            ' 26.32, or exactly 25 when the box is unchecked.
                            If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Unchecked Then
                                C_entree = C_sortie / (nbdent2 / nbdent1) / 1.0
                            End If
                            If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then
                                C_entree = C_sortie / (nbdent2 / nbdent1) / rendement1
                            End If
                        End If
                        aff_C1.Text = C_entree
                    Case Me.affichage_texte_3437.Text  'Nb_Tours-------------------------------------
                        If Me.valeur_en_entree.Checked = True Then
                            Nb_Tours_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End If
                        If Me.valeur_en_sortie.Checked = True Then
                            Nb_Tours_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            Nb_Tours_entree = Nb_Tours_sortie * (nbdent2 / nbdent1)
                        End If
                        aff_NbTours1.Text = Nb_Tours_entree
                End Select
            ' For this type, element_moteur picks the direction and the target field. Case 1
            ' applies the ratio as for an external pair and fills the first wheel's fields. Case 2
            ' applies the inverse ratio and fills the second wheel's fields. Any other
            ' element_moteur value changes nothing.
            Case "inter"
                Select Case Me.texte_rubrique.Text
                    Case Me.affichage_texte_3490.Text   'w1-------------------------
                        Select Case element_moteur
                            Case 1
                                If Me.valeur_en_entree.Checked = True Then
                                    W_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                                End If
                                If Me.valeur_en_sortie.Checked = True Then
                                    W_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                                    W_entree = W_sortie * (nbdent2 / nbdent1)
                                End If
                                aff_w1.Text = W_entree
                            Case 2
                                If Me.valeur_en_entree.Checked = True Then
                                    W_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                                End If
                                If Me.valeur_en_sortie.Checked = True Then
                                    W_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                                    ' This is the inverse of case 1: W_sortie = 100 with 20/40
                                    ' teeth gives 100 / 2 = 50.
                                    W_entree = W_sortie / (nbdent2 / nbdent1)
                                End If
                                aff_w2.Text = W_entree
                        End Select
                    Case Me.affichage_texte_3420.Text  'C1-------------------------------
                        Select Case element_moteur
                            Case 1
                                If Me.valeur_en_entree.Checked = True Then
                                    C_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                                End If
                                If Me.valeur_en_sortie.Checked = True Then
                                    C_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                                    If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Unchecked Then
                                        C_entree = C_sortie / (nbdent2 / nbdent1) / 1.0
                                    End If
                                    If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then
                                        C_entree = C_sortie / (nbdent2 / nbdent1) / rendement1
                                    End If
                                End If
                                aff_C1.Text = C_entree
                            Case 2
                                If Me.valeur_en_entree.Checked = True Then
                                    C_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                                End If
                                If Me.valeur_en_sortie.Checked = True Then
                                    C_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                                    If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Unchecked Then
                                        ' For this direction C is multiplied by the ratio before
                                        ' the efficiency division, the mirror of the division used
                                        ' for case 1.
                                        C_entree = C_sortie * (nbdent2 / nbdent1) / 1.0
                                    End If
                                    If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then
                                        C_entree = C_sortie * (nbdent2 / nbdent1) / rendement1
                                    End If
                                End If
                                aff_C2.Text = C_entree
                        End Select
                    Case Me.affichage_texte_3437.Text  'Nb_Tours--------------------------------------------
                        Select Case element_moteur
                            Case 1
                                If Me.valeur_en_entree.Checked = True Then
                                    Nb_Tours_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                                End If
                                If Me.valeur_en_sortie.Checked = True Then
                                    Nb_Tours_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                                    Nb_Tours_entree = Nb_Tours_sortie * (nbdent2 / nbdent1)

                                End If
                                aff_NbTours1.Text = Nb_Tours_entree

                            Case 2
                                If Me.valeur_en_entree.Checked = True Then
                                    Nb_Tours_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                                End If
                                If Me.valeur_en_sortie.Checked = True Then
                                    Nb_Tours_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                                    Nb_Tours_entree = Nb_Tours_sortie / (nbdent2 / nbdent1)

                                End If
                                aff_NbTours2.Text = Nb_Tours_entree
                        End Select

                End Select
            ' No ratio is applied here; the value passes through unchanged. element_moteur only
            ' decides which text box is read, whatever the input/output check boxes say. The
            ' result always goes to the second element's fields.
            Case "cremaillere"
                Select Case Me.texte_rubrique.Text
                    Case Me.affichage_texte_3490.Text
                        Select Case element_moteur
                            Case 1
                                W_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            Case 2
                                W_sortie = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End Select
                        ' If element_moteur is neither 1 nor 2, W_sortie keeps its earlier value
                        ' and that value is shown.
                        W_entree = W_sortie
                        aff_w2.Text = W_entree
                    Case Me.affichage_texte_3420.Text
                        Select Case element_moteur
                            Case 1
                                C_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            Case 2
                                C_sortie = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End Select
                        C_entree = C_sortie
                        aff_C2.Text = C_entree
                    Case Me.affichage_texte_3437.Text
                        Select Case element_moteur
                            Case 1
                                Nb_Tours_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            Case 2
                                Nb_Tours_sortie = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End Select
                        Nb_Tours_entree = Nb_Tours_sortie
                        aff_NbTours2.Text = Nb_Tours_entree
                End Select
            ' The single factor GearRatio_u_epic replaces the tooth ratio. W and Nb_Tours are
            ' multiplied by it, and C is divided by it and optionally by rendement1.
            Case "epicycloidal"
                Select Case Me.texte_rubrique.Text
                    Case Me.affichage_texte_3490.Text
                        If Me.valeur_en_entree.Checked = True Then
                            W_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End If
                        If Me.valeur_en_sortie.Checked = True Then
                            W_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            W_entree = W_sortie * GearRatio_u_epic
                        End If
                        ' The target field depends on element_moteur_epicycloidal. Case 2 writes
                        ' to the fourth element's fields and case 3 to the third's, so the case
                        ' numbers do not follow the field numbers.
                        Select Case element_moteur_epicycloidal
                            Case 1
                                aff_w1.Text = W_entree
                            Case 2
                                aff_w4.Text = W_entree
                            Case 3
                                aff_w3.Text = W_entree
                        End Select

                    Case Me.affichage_texte_3420.Text

                        If Me.valeur_en_entree.Checked = True Then
                            C_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End If
                        If Me.valeur_en_sortie.Checked = True Then
                            C_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)

                            If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Unchecked Then
                                ' For example, C_sortie = 60 with GearRatio_u_epic = 4 gives 15,
                                ' or about 15.79 when divided by rendement1 = 0.95.
                                C_entree = C_sortie / GearRatio_u_epic / 1.0
                            End If
                            If frm_reducteur.chk_calcul_avec_rendement.CheckState = CheckState.Checked Then
                                C_entree = C_sortie / GearRatio_u_epic / rendement1
                            End If
                        End If
                        Select Case element_moteur_epicycloidal
                            Case 1
                                aff_C1.Text = C_entree
                            Case 2
                                aff_C4.Text = C_entree
                            Case 3

                                aff_C3.Text = C_entree

                        End Select
                    Case Me.affichage_texte_3437.Text
                        If Me.valeur_en_entree.Checked = True Then
                            Nb_Tours_entree = F_ContValNum(aff_valeur_entree.Text, Me.aff_valeur_entree)
                        End If
                        If Me.valeur_en_sortie.Checked = True Then
                            Nb_Tours_sortie = F_ContValNum(aff_valeur_sortie.Text, Me.aff_valeur_sortie)
                            Nb_Tours_entree = Nb_Tours_sortie * GearRatio_u_epic

                        End If
                        Select Case element_moteur_epicycloidal
                            Case 1
                                aff_NbTours1.Text = Nb_Tours_entree
                            Case 2
                                aff_NbTours4.Text = Nb_Tours_entree
                            Case 3
                                aff_NbTours3.Text = Nb_Tours_entree
                        End Select

                End Select
        End Select
        ' The box is hidden before recomputing, so calcul_engrenage runs with the newly shown
        ' value already in its field.
        choix_valeurs.Visible = False
        calcul_engrenage()

    End Sub

    '=== FERMER  LA FENETRE CHOIX element ===============================================================
    Private Sub FermerBoiteChoixValeurs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_2020.Click
        ' Closes the box without touching any shared variable, so whatever was typed is dropped.
        choix_valeurs.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on every edit of a rim-thickness box and when CheckBox2 is toggled. It first reads the
    ''' three thicknesses, or replaces them with automatic values when CheckBox2 is checked. It then
    ''' colours each box and sets information1 to the worst colour.
    ''' </summary>
    Private Sub calculEpJante(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_ep_jante1.TextChanged, aff_ep_jante2.TextChanged, aff_ep_jante3.TextChanged, CheckBox2.CheckedChanged
        ' Skipped while the form is initializing.
        If Me.IsInitializing Then
            Return
        End If
        ' Skipped while index_calcul_boucle is non-zero. Otherwise calcul_engrenage runs first, so
        ' the dtete, dpied and module_n values used in the ratios below are current.
        If index_calcul_boucle = 0 Then
            'si pas  en boucle
            calcul_engrenage()
            ep_jante1 = F_ContValNum(aff_ep_jante1.Text, Me.aff_ep_jante1)
            ep_jante2 = F_ContValNum(aff_ep_jante2.Text, Me.aff_ep_jante2)
            ep_jante3 = F_ContValNum(aff_ep_jante3.Text, Me.aff_ep_jante3)
            ' Automatic mode. The typed values just read are overwritten.
            If Me.CheckBox2.CheckState = CheckState.Checked Then

                Select Case type_engrenage
                    Case "exter", "cremaillere"
                        ' The thickness is 1.2 times the tooth height (dtete - dpied) / 2, plus
                        ' 0.01. That puts the ratio tested below just above 1.2, and two-decimal
                        ' rounding (at most 0.005) keeps it there. Example: dtete1 = 54 and dpied1
                        ' = 47.5 give a height of 3.25, so 3.9 + 0.01 = 3.91, which is a ratio of
                        ' about 1.203 and shows White.
                        ep_jante1 = (dtete1 - dpied1) / 2 * 1.2 + 0.01
                        ep_jante2 = (dtete2 - dpied2) / 2 * 1.2 + 0.01
                        ep_jante3 = 0
                    Case "inter"
                        ep_jante1 = (dtete1 - dpied1) / 2 * 1.2 + 0.01
                        ' For an internal gear the second wheel is sized from the module instead:
                        ' 3.5 × module_n + 0.01. This clears the 3.5 white threshold used below;
                        ' with module_n = 2 it gives 7.01.
                        ep_jante2 = 3.5 * module_n + 0.01
                        ep_jante3 = 0
                    Case "epicycloidal"
                        ep_jante1 = (dtete1 - dpied1) / 2 * 1.2 + 0.01
                        ep_jante2 = (dtete2 - dpied2) / 2 * 1.2 + 0.01
                        ep_jante3 = 3.5 * module_n + 0.01
                End Select

                ' Writing formatted text into these boxes raises their TextChanged event, which
                ' runs this handler again with the same inputs.
                aff_ep_jante1.Text = Format$(ep_jante1, "0.00")
                aff_ep_jante2.Text = Format$(ep_jante2, "0.00")
                aff_ep_jante3.Text = Format$(ep_jante3, "0.00")
            End If
            'plv/dpied
            If (ep_jante1) / ((dtete1 - dpied1) / 2) <= 0.5 Then aff_ep_jante1.BackColor = Drawing.Color.LightCoral
            ' The thickness is compared with the tooth height. A ratio of 0.5 or less gives
            ' LightCoral, a ratio strictly between 0.5 and 1.2 gives Orange, and 1.2 or more gives
            ' White. The three tests do not overlap, so exactly one applies to any real ratio.
            If (ep_jante1) / ((dtete1 - dpied1) / 2) > 0.5 And (ep_jante1) / ((dtete1 - dpied1) / 2) < 1.2 Then aff_ep_jante1.BackColor = Drawing.Color.Orange
            If (ep_jante1) / ((dtete1 - dpied1) / 2) >= 1.2 Then aff_ep_jante1.BackColor = Drawing.Color.White
            Select Case type_engrenage
                Case "exter", "cremaillere", "epicycloidal"
                    If (ep_jante2) / ((dtete2 - dpied2) / 2) <= 0.5 Then aff_ep_jante2.BackColor = Drawing.Color.LightCoral
                    If (ep_jante2) / ((dtete2 - dpied2) / 2) > 0.5 And (ep_jante2) / ((dtete2 - dpied2) / 2) < 1.2 Then aff_ep_jante2.BackColor = Drawing.Color.Orange
                    If (ep_jante2) / ((dtete2 - dpied2) / 2) >= 1.2 Then aff_ep_jante2.BackColor = Drawing.Color.White
                ' For an internal gear the second thickness is measured in modules instead of
                ' tooth heights. A ratio of 1.75 or less gives LightCoral, below 3.5 gives Orange,
                ' and 3.5 or more gives White. For example, 5 / 2 = 2.5 gives Orange.
                Case "inter"
                    If (ep_jante2) / (module_n) <= 1.75 Then aff_ep_jante2.BackColor = Drawing.Color.LightCoral
                    If (ep_jante2) / (module_n) > 1.75 And (ep_jante2) / (module_n) < 3.5 Then aff_ep_jante2.BackColor = Drawing.Color.Orange
                    If (ep_jante2) / (module_n) >= 3.5 Then aff_ep_jante2.BackColor = Drawing.Color.White

            End Select
            ' The third thickness is only checked for the epicyclic type; for every other type its
            ' box is forced to White.
            Select Case type_engrenage
                Case "exter", "cremaillere", "inter"
                    aff_ep_jante3.BackColor = Drawing.Color.White
                Case "epicycloidal"
                    If (ep_jante3) / (module_n) <= 1.75 Then aff_ep_jante3.BackColor = Drawing.Color.LightCoral
                    If (ep_jante3) / (module_n) > 1.75 And (ep_jante3) / (module_n) < 3.5 Then aff_ep_jante3.BackColor = Drawing.Color.Orange
                    If (ep_jante3) / (module_n) >= 3.5 Then aff_ep_jante3.BackColor = Drawing.Color.White
            End Select
            ' The three tests run in order White, Orange, LightCoral, so a later match overrides
            ' an earlier one and information1 takes the worst colour present. For example, White
            ' plus Orange gives Orange, and Orange plus LightCoral gives LightCoral. Only the
            ' first two boxes count here, and information1 is left unchanged for any other type.
            Select Case type_engrenage
                Case "exter", "cremaillere", "inter"
                    If aff_ep_jante1.BackColor = Drawing.Color.White And aff_ep_jante2.BackColor = Drawing.Color.White Then information1.BackColor = Drawing.Color.White
                    If aff_ep_jante1.BackColor = Drawing.Color.Orange Or aff_ep_jante2.BackColor = Drawing.Color.Orange Then information1.BackColor = Drawing.Color.Orange
                    If aff_ep_jante1.BackColor = Drawing.Color.LightCoral Or aff_ep_jante2.BackColor = Drawing.Color.LightCoral Then information1.BackColor = Drawing.Color.LightCoral
                Case "epicycloidal"
                    If aff_ep_jante1.BackColor = Drawing.Color.White And aff_ep_jante2.BackColor = Drawing.Color.White And aff_ep_jante3.BackColor = Drawing.Color.White Then information1.BackColor = Drawing.Color.White
                    If aff_ep_jante1.BackColor = Drawing.Color.Orange Or aff_ep_jante2.BackColor = Drawing.Color.Orange Or aff_ep_jante3.BackColor = Drawing.Color.Orange Then information1.BackColor = Drawing.Color.Orange
                    If aff_ep_jante1.BackColor = Drawing.Color.LightCoral Or aff_ep_jante2.BackColor = Drawing.Color.LightCoral Or aff_ep_jante3.BackColor = Drawing.Color.LightCoral Then information1.BackColor = Drawing.Color.LightCoral

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Makes CheckBox1 a master switch for CheckBox3, CheckBox4 and CheckBox5.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Only the fully Checked state checks the three others. Unchecked and Indeterminate both
        ' clear them.
        If Me.CheckBox1.CheckState = CheckState.Checked Then
            Me.CheckBox3.CheckState = CheckState.Checked
            Me.CheckBox4.CheckState = CheckState.Checked
            Me.CheckBox5.CheckState = CheckState.Checked
        Else
            Me.CheckBox3.CheckState = CheckState.Unchecked
            Me.CheckBox4.CheckState = CheckState.Unchecked
            Me.CheckBox5.CheckState = CheckState.Unchecked
        End If

    End Sub

End Class
