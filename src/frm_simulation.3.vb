' Drives the simulation form. It first shows every parameter control and then hides the ones that
' do not apply to the current type_engrenage. It fills the captions from texte_objets and copies
' starting values from frm1_pignon, frm2_roue and frm_resistance. Each edit of a numeric field or
' parameter checkbox clears index_calcul_simulation_effectue and calls calcul_nb_combinaisons, so
' the combination count stays current while the results are marked stale. Entering TabPage3 or
' TabPage4 runs the simulation only while that flag is False, then refreshes the table and the
' chart. The shared IsInitializing flag keeps the change handlers quiet while the form is being
' built.
Imports System.Data.OleDb
Partial Friend Class frm_simulation
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every control that any Case below hides is first set visible here, so calling this again
    ''' after type_engrenage changes restores the controls hidden for the previous type. A type not
    ''' listed in the Select keeps everything visible. Visibility is set without looking at the
    ''' Check1_x states that recalcul2 uses, so for example aff_beta is shown even when Check1_3 is
    ''' checked.
    ''' </summary>
    Public Sub affichage_elements()
        ' affichage des elements composants la feuille: dimensions ....

        aff_Z1.Visible = True
        affichage_texte_3010.Visible = True
        aff_beta.Visible = True

        affichage_texte_3048.Visible = True
        aff_b1.Visible = True
        aff_b2.Visible = True

        Check1_3.Visible = True             'beta
        mini_3.Visible = True
        maxi_3.Visible = True
        increment_3.Visible = True
        nb_simulation_3.Visible = True

        Check1_8.Visible = True             'b1
        mini_8.Visible = True
        maxi_8.Visible = True
        increment_8.Visible = True
        nb_simulation_8.Visible = True

        Check1_9.Visible = True             'b2
        mini_9.Visible = True
        maxi_9.Visible = True
        increment_9.Visible = True
        nb_simulation_9.Visible = True

        Check2_2.Visible = True
        aff_limite_gs_maxi.Visible = True
        Label2_2.Visible = True

        Check2_3.Visible = True
        aff_limite_ecart_gs.Visible = True
        Label2_3.Visible = True

        Check2_8.Visible = True
        aff_limite_sigmaF1_maxi.Visible = True
        Label2_8.Visible = True
        Label2_81.Visible = True

        ' Label2_81 and affichage_texte_1216 are also written by affichage_texte, so whichever of
        ' the two methods runs last decides their caption.
        affichage_texte_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        Label2_81.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        Label2_91.Text = MDIdenture.ToolStripButtonAccueilRoue.Text

        ' INHIBER QUELQUES ELEMENTS SELON LE TYPE D'ENGRENAGE
        Select Case type_engrenage


            ' These three types hide nothing and keep the full layout.
            Case "exter", "inter", "conique"
                ' pas d'inhibition
            Case "roue-vis"

                ' For roue-vis the b1/b2 field and both of its simulation rows are hidden,
                ' together with the limit rows of Check2_2, Check2_3 and Check2_8.
                affichage_texte_3048.Visible = False
                aff_b1.Visible = False
                aff_b2.Visible = False

                Check1_8.Visible = False
                mini_8.Visible = False
                maxi_8.Visible = False
                increment_8.Visible = False
                nb_simulation_8.Visible = False

                Check1_9.Visible = False
                mini_9.Visible = False
                maxi_9.Visible = False
                increment_9.Visible = False
                nb_simulation_9.Visible = False

                Check2_2.Visible = False
                aff_limite_gs_maxi.Visible = False
                Label2_2.Visible = False

                Check2_3.Visible = False
                aff_limite_ecart_gs.Visible = False
                Label2_3.Visible = False

                Check2_8.Visible = False
                aff_limite_sigmaF1_maxi.Visible = False
                Label2_8.Visible = False
                Label2_81.Visible = False

            ' Only the value field aff_Z1 is hidden; its caption and simulation row stay as set
            ' above.
            Case "cremaillere"
                ' inhibition de Z1
                Me.aff_Z1.Visible = False

            ' For gauche the beta value, its caption and the whole beta simulation row (checkbox,
            ' mini, maxi, increment, count) are hidden.
            Case "gauche"

                affichage_texte_3010.Visible = False
                aff_beta.Visible = False

                Me.Check1_3.Visible = False             'beta
                Me.mini_3.Visible = False
                Me.maxi_3.Visible = False
                Me.increment_3.Visible = False
                Me.nb_simulation_3.Visible = False


        End Select

    End Sub
    ''' <summary>
    ''' Captions come from the shared texte_objets table by fixed index. With On Error Resume Next,
    ''' any assignment that raises is skipped and that control keeps its previous text.
    ''' </summary>
    Public Sub affichage_texte()
        ' affiche les textes relatifs à l'engrenage traité

        On Error Resume Next

        ' traduction des mots clés de l'objet

        Button1_1.Text = texte_objets(2932)
        ' Button3_1 and Button4_1 read the same entry, so both tabs show an identical button
        ' caption.
        Button3_1.Text = texte_objets(2062)
        Button3_3.Text = texte_objets(1800)
        Button4_1.Text = texte_objets(2062)

        TabPage1.Text = texte_objets(2920)
        TabPage2.Text = texte_objets(2922)
        TabPage3.Text = texte_objets(2924)
        TabPage4.Text = texte_objets(2926)

        GroupBox1_1.Text = texte_objets(2930)
        GroupBox1_2.Text = texte_objets(2921)
        GroupBox2_1.Text = texte_objets(2923)
        GroupBox3_1.Text = texte_objets(2925)

        affichage_texte_3000.Text = texte_objets(3000)
        affichage_texte_3002.Text = texte_objets(3002)
        affichage_texte_3006.Text = texte_objets(3006)
        affichage_texte_3010.Text = texte_objets(3010)
        affichage_texte_3012.Text = texte_objets(3012)
        affichage_texte_3030.Text = texte_objets(3030)
        affichage_texte_3032.Text = texte_objets(3032)
        affichage_texte_3047.Text = texte_objets(3047)
        affichage_texte_3048.Text = texte_objets(3048)
        affichage_texte_3088.Text = texte_objets(3088)
        affichage_texte_3420.Text = texte_objets(3420)
        affichage_texte_2934.Text = texte_objets(2934)
        affichage_texte_2936.Text = texte_objets(2936)
        affichage_texte_2938.Text = texte_objets(2938)
        affichage_texte_2940.Text = texte_objets(2940)
        affichage_texte_2942.Text = texte_objets(2942)
        affichage_texte_2944.Text = texte_objets(2944)
        affichage_texte_2946.Text = texte_objets(2946)
        affichage_texte_2948.Text = texte_objets(2948)
        affichage_texte_2950.Text = texte_objets(2950)
        affichage_texte1_2952.Text = texte_objets(2952)
        affichage_texte2_2952.Text = texte_objets(2952)

        ' The checkboxes reuse the same indexes as the field captions above, so each variation
        ' checkbox reads like the fixed-value label it replaces.
        Check1_1.Text = texte_objets(3002)
        Check1_2.Text = texte_objets(3006)
        Check1_3.Text = texte_objets(3010)
        ' The pinion and wheel rows share one base text and differ only by the suffix after " - ",
        ' giving "<3012 text> - <1216 text>" and "<3012 text> - <1221 text>".
        Check1_4.Text = texte_objets(3012) & " - " & texte_objets(1216)
        Check1_5.Text = texte_objets(3012) & " - " & texte_objets(1221)
        Check1_6.Text = texte_objets(3030) & " (ha1 ha2)"
        Check1_7.Text = texte_objets(3047)
        Check1_8.Text = texte_objets(3048) & " - " & texte_objets(1216)
        Check1_9.Text = texte_objets(3048) & " - " & texte_objets(1221)
        Check1_10.Text = texte_objets(3088)

        Check2_1.Text = texte_objets(3060)
        Check2_2.Text = texte_objets(3074)
        Check2_3.Text = texte_objets(3075)
        Check2_4.Text = texte_objets(3083)
        Check2_5.Text = texte_objets(3083)
        Check2_6.Text = texte_objets(3078)
        Check2_7.Text = texte_objets(3038)
        Check2_8.Text = texte_objets(3451)
        Check2_9.Text = texte_objets(3451)
        Check2_10.Text = texte_objets(3055)

        Check3_0.Text = texte_objets(2928)
        Check3_1.Text = texte_objets(3056)
        Check3_2.Text = texte_objets(3060)
        Check3_3.Text = texte_objets(3074)
        Check3_4.Text = texte_objets(3070)
        Check3_5.Text = texte_objets(3055)
        Check3_6.Text = texte_objets(3050)
        Check3_7.Text = texte_objets(3066)
        Check3_8.Text = texte_objets(3080)
        Check3_9.Text = texte_objets(3400)
        Check3_10.Text = texte_objets(3405)
        Check3_11.Text = texte_objets(3128)

        Check4_0.Text = texte_objets(2928)
        Check4_1.Text = texte_objets(3056)
        Check4_2.Text = texte_objets(3060)
        Check4_3.Text = texte_objets(3074)
        Check4_4.Text = texte_objets(3070)
        Check4_5.Text = texte_objets(3055)
        Check4_6.Text = texte_objets(3050)
        Check4_7.Text = texte_objets(3066)
        Check4_8.Text = texte_objets(3080)
        Check4_9.Text = texte_objets(3400)
        Check4_10.Text = texte_objets(3405)
        Check4_11.Text = texte_objets(3128)

        ' This block must stay after the generic assignments, because it overwrites Check1_4,
        ' Check2_1, Check2_9, Check3_9 and Check4_9 with type-specific text.
        Select Case type_engrenage

            Case "exter", "inter", "conique"

                affichage_texte_1216.Text = texte_objets(1216)
                affichage_texte_3012.Text = texte_objets(3012)
                Check1_4.Text = texte_objets(3012) & " - " & texte_objets(1216)
                ' Setting mini_4 and maxi_4 here also raises TextChanged, which runs recalcul1
                ' unless IsInitializing is True. The default range is -0.3 to 0.3 here and for
                ' gauche, and 0.2 to 0.7 for roue-vis and cremaillere.
                mini_4.Text = "-0.3"
                maxi_4.Text = "0.3"
                Label2_81.Text = texte_objets(1216)

                Check2_1.Text = texte_objets(3060)
                Check2_9.Text = texte_objets(3451)
                Check3_9.Text = texte_objets(3400)
                Check4_9.Text = texte_objets(3400)

            Case "roue-vis"

                ' roue-vis uses entry 1227 instead of 1216 and prefixes the 3012 caption with
                ' entry 3252.
                affichage_texte_1216.Text = texte_objets(1227)
                affichage_texte_3012.Text = texte_objets(3252) & " - " & texte_objets(3012)
                Check1_4.Text = texte_objets(3252) & " - " & texte_objets(1227)
                mini_4.Text = "0.2"
                maxi_4.Text = "0.7"
                Label2_81.Text = texte_objets(1227)

                Check2_1.Text = texte_objets(3056)
                Check2_9.Text = texte_objets(3520)
                Check3_9.Text = texte_objets(3520)
                Check4_9.Text = texte_objets(3520)

            Case "cremaillere"

                ' cremaillere uses entry 1225. Its checkbox Check1_4 is built from entry 3110,
                ' while the field caption uses 3252.
                affichage_texte_1216.Text = texte_objets(1225)
                affichage_texte_3012.Text = texte_objets(3252) & " - " & texte_objets(3012)
                Check1_4.Text = texte_objets(3110) & " - " & texte_objets(1225)
                mini_4.Text = "0.2"
                maxi_4.Text = "0.7"
                Label2_81.Text = texte_objets(1225)

                Check2_1.Text = texte_objets(3060)
                Check2_9.Text = texte_objets(3451)
                Check3_9.Text = texte_objets(3400)
                Check4_9.Text = texte_objets(3400)

            Case "gauche"

                affichage_texte_1216.Text = texte_objets(1216)
                affichage_texte_3012.Text = texte_objets(3012)
                Check1_4.Text = texte_objets(3012) & " - " & texte_objets(1216)
                mini_4.Text = "-0.3"
                maxi_4.Text = "0.3"
                Label2_81.Text = texte_objets(1216)

                Check2_1.Text = texte_objets(3060)
                Check2_9.Text = texte_objets(3451)
                Check3_9.Text = texte_objets(3400)
                Check4_9.Text = texte_objets(3400)

        End Select

    End Sub
    ''' <summary>
    ''' Runs for every numeric input on the form. It returns immediately while IsInitializing is
    ''' set, so assignments made during setup trigger neither validation nor recounting.
    ''' </summary>
    Private Sub recalcul1(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles aff_limite_conduite_mini.TextChanged, _
        aff_limite_gs_maxi.TextChanged, aff_limite_ecart_gs.TextChanged, aff_limite_sigmaF2_maxi.TextChanged, _
        aff_limite_sigmaF1_maxi.TextChanged, aff_limite_sna_mini.TextChanged, aff_limite_a_mini.TextChanged, _
        aff_limite_a_maxi.TextChanged, mini_1.TextChanged, maxi_1.TextChanged, increment_1.TextChanged, _
        mini_2.TextChanged, maxi_2.TextChanged, increment_2.TextChanged, mini_3.TextChanged, maxi_3.TextChanged, _
        increment_3.TextChanged, increment_8.TextChanged, maxi_8.TextChanged, mini_8.TextChanged, _
        increment_9.TextChanged, maxi_9.TextChanged, mini_9.TextChanged, increment_4.TextChanged, _
        maxi_4.TextChanged, mini_4.TextChanged, increment_5.TextChanged, maxi_5.TextChanged, mini_5.TextChanged, _
        increment_6.TextChanged, maxi_6.TextChanged, mini_6.TextChanged, increment_7.TextChanged, _
        maxi_7.TextChanged, mini_7.TextChanged, mini_10.TextChanged, maxi_10.TextChanged, increment_10.TextChanged, _
        aff_Z2.TextChanged, aff_Z1.TextChanged, aff_C2.TextChanged, aff_jeu_entraxe.TextChanged, _
        aff_beta.TextChanged, aff_alphan.TextChanged, aff_mn.TextChanged, aff_b2.TextChanged, aff_b1.TextChanged, _
        aff_C_rf.TextChanged, aff_hf.TextChanged, aff_ha.TextChanged, aff_x2.TextChanged, aff_x1.TextChanged, _
        aff_limite_rap_mini.TextChanged

        ' saisie d'une valeur numérique: test si la valeur est compatible avec les limites selon le texte de la reponse
        ' ***************************************************************************************************************

        If IsInitializing Then Return
        ' Clearing the flag makes the next entry into TabPage3 or TabPage4 rerun the simulation
        ' instead of reusing the old results.
        index_calcul_simulation_effectue = False

        ' sender is declared As Object, so sender.Text is resolved late at run time. The control
        ' itself is passed so F_ContValNum can act on the field that changed, and its result goes
        ' into the shared variable valeur.
        valeur = F_ContValNum(CStr(sender.Text), sender)

        calcul_nb_combinaisons()

    End Sub
    ''' <summary>
    ''' Button1_1 copies the current design values into the fixed-value fields. Each Text assignment
    ''' that changes a value fires recalcul1. An assignment that leaves the text unchanged does not
    ''' fire, so the explicit recount at the end still runs.
    ''' </summary>
    Private Sub InitValeursFeuilles(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1_1.Click

        aff_Z1.Text = frm1_pignon.aff_Z1.Text
        aff_Z2.Text = frm2_roue.aff_Z2.Text
        aff_mn.Text = frm1_pignon.aff_mn.Text
        aff_alphan.Text = frm1_pignon.aff_An.Text
        aff_beta.Text = frm1_pignon.aff_beta.Text

        Select Case type_engrenage

            ' Types that are not listed, and conique, whose Case is empty, leave aff_x1 with its
            ' previous content.
            Case "exter", "inter", "gauche"
                aff_x1.Text = frm1_pignon.aff_x1.Text
            ' For these two types the x1 field takes frm1_pignon.aff_Csx1, matching the "Csx1"
            ' column header chosen in initialisation_entete.
            Case "roue-vis", "cremaillere"
                aff_x1.Text = frm1_pignon.aff_Csx1.Text
            Case "conique"

        End Select

        aff_x2.Text = frm2_roue.aff_x2.Text
        ' Both ha and hf come only from the pinion form fields aff_ha1 and aff_hf1; there is no
        ' wheel-side source.
        aff_ha.Text = frm1_pignon.aff_ha1.Text
        aff_hf.Text = frm1_pignon.aff_hf1.Text
        aff_b1.Text = frm1_pignon.aff_b1.Text
        aff_b2.Text = frm2_roue.aff_b2.Text

        ' For example, entraxe_w = 100.25 and entraxe_min = 100.10 give "0.15". The value is
        ' negative when entraxe_w is below entraxe_min, and the decimal separator follows the
        ' current culture.
        aff_jeu_entraxe.Text = Format(entraxe_w - entraxe_min, "0.00")

        aff_C2.Text = frm_resistance.aff_C2.Text
        index_calcul_simulation_effectue = False
        calcul_nb_combinaisons()

    End Sub
    ''' <summary>
    ''' A checked Check1_x means that parameter is varied, so its single-value field and caption are
    ''' hidden; unchecking shows them again. Check2_x boxes match no Case and only reach the stale
    ''' flag and recount at the end.
    ''' </summary>
    Private Sub recalcul2(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles Check2_1.CheckStateChanged, _
        Check2_10.CheckStateChanged, Check2_2.CheckStateChanged, Check2_3.CheckStateChanged, _
        Check2_6.CheckStateChanged, Check2_9.CheckStateChanged, Check2_8.CheckStateChanged, _
        Check2_7.CheckStateChanged, Check2_4.CheckStateChanged, Check2_5.CheckStateChanged, _
        Check1_1.CheckStateChanged, Check1_2.CheckStateChanged, Check1_3.CheckStateChanged, _
        Check1_8.CheckStateChanged, Check1_9.CheckStateChanged, Check1_4.CheckStateChanged, _
        Check1_5.CheckStateChanged, Check1_6.CheckStateChanged, Check1_7.CheckStateChanged, _
        Check1_10.CheckStateChanged

        ' click sur la boite à cocher: affichage ou non du texte et de la valeur
        ' ***********************************************************************

        If IsInitializing Then Return

        ' The match is done on control Name through late binding, so renaming a checkbox in the
        ' designer keeps this working because both sides read the same Name property.
        Select Case sender.Name

            Case Check1_1.Name
                If Check1_1.Checked Then
                    Me.aff_mn.Visible = False
                    Me.affichage_texte_3002.Visible = False

                End If
                If Not Check1_1.Checked Then
                    Me.aff_mn.Visible = True
                    Me.affichage_texte_3002.Visible = True

                End If
            Case Check1_2.Name
                If Check1_2.Checked Then
                    Me.aff_alphan.Visible = False
                    Me.affichage_texte_3006.Visible = False

                End If
                If Not Check1_2.Checked Then
                    Me.aff_alphan.Visible = True
                    Me.affichage_texte_3006.Visible = True

                End If
            Case Check1_3.Name
                If Check1_3.Checked Then
                    Me.aff_beta.Visible = False
                    Me.affichage_texte_3010.Visible = False


                End If
                If Not Check1_3.Checked Then
                    Me.aff_beta.Visible = True
                    Me.affichage_texte_3010.Visible = True

                End If
            ' aff_x1 and aff_x2 share the caption affichage_texte_3012, which is hidden only when
            ' both fields are hidden. For example, checking Check1_4 while aff_x2 is shown keeps
            ' the caption; checking Check1_5 afterwards hides it; unchecking either one shows it
            ' again.
            Case Check1_4.Name
                If Check1_4.Checked Then
                    aff_x1.Visible = False
                    If Not aff_x2.Visible Then
                        affichage_texte_3012.Visible = False
                    End If
                End If
                If Not Check1_4.Checked Then
                    aff_x1.Visible = True
                    affichage_texte_3012.Visible = True
                End If
            Case Check1_5.Name
                If Check1_5.Checked Then
                    aff_x2.Visible = False
                    If Not aff_x1.Visible Then
                        affichage_texte_3012.Visible = False
                    End If

                End If
                If Not Check1_5.Checked Then
                    aff_x2.Visible = True
                    affichage_texte_3012.Visible = True
                End If
            Case Check1_6.Name
                If Check1_6.Checked Then
                    aff_ha.Visible = False
                    aff_hf.Visible = False
                    affichage_texte_3030.Visible = False
                    affichage_texte_3032.Visible = False

                End If
                If Not Check1_6.Checked Then
                    aff_ha.Visible = True
                    aff_hf.Visible = True
                    affichage_texte_3030.Visible = True
                    affichage_texte_3032.Visible = True

                End If
            Case Check1_7.Name
                If Check1_7.Checked Then
                    aff_C_rf.Visible = False
                    affichage_texte_3047.Visible = False

                End If
                If Not Check1_7.Checked Then
                    aff_C_rf.Visible = True
                    affichage_texte_3047.Visible = True

                End If
            ' Same rule as x1/x2: affichage_texte_3048 is shared by b1 and b2 and disappears only
            ' when neither field is visible.
            Case Check1_8.Name
                If Check1_8.Checked Then
                    aff_b1.Visible = False
                    If Not aff_b2.Visible Then
                        affichage_texte_3048.Visible = False
                    End If
                End If
                If Not Check1_8.Checked Then
                    aff_b1.Visible = True
                    affichage_texte_3048.Visible = True
                End If

            Case Check1_9.Name
                If Check1_9.Checked Then
                    aff_b2.Visible = False
                    If Not aff_b1.Visible Then
                        affichage_texte_3048.Visible = False
                    End If
                End If
                If Not Check1_9.Checked Then
                    aff_b2.Visible = True
                    affichage_texte_3048.Visible = True
                End If

            Case Check1_10.Name
                If Check1_10.Checked Then
                    aff_jeu_entraxe.Visible = False
                    affichage_texte_3088.Visible = False

                End If
                If Not Check1_10.Checked Then
                    aff_jeu_entraxe.Visible = True
                    affichage_texte_3088.Visible = True

                End If

        End Select
        ' Reached for every sender, including the Check2_x boxes, so any checkbox change
        ' invalidates the results and recounts.
        index_calcul_simulation_effectue = False
        calcul_nb_combinaisons()

    End Sub
    ''' <summary>
    ''' Entering either results tab starts the simulation, unless the results are still current.
    ''' </summary>
    Private Sub TabPage_3_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter, TabPage4.Enter
        ' déclenchement de l'effectif des simulations

        If index_calcul_simulation_effectue Then Exit Sub

        ' The confirmation appears only above 1000 combinations; exactly 1000 runs without asking.
        ' Answering No leaves index_calcul_simulation_effectue False, so the question comes back
        ' on the next tab entry.
        If nb_combinaison_total > 1000 Then
            message = texte_objets(6500)  ' message:  le nombre total de combinaison depasse 1000, voulez vous continuer?
            reponse = MsgBox(message, vbYesNo, titre_logiciel)
            If reponse = vbNo Then
                Exit Sub
            End If
        End If

        ' The table and the chart are refreshed only after calcul_simulations has run, in that
        ' order.
        calcul_simulations()
        'mise jour du tableau de résultat

        affichage_tableau()
        affichage_graphique()

    End Sub

    ''' <summary>
    ''' Fills TexteTableau indexes 0 to 29 with column headers. A column that does not apply to the
    ''' current type gets a single space rather than being removed, so every index keeps the same
    ''' meaning across types.
    ''' </summary>
    Public Sub initialisation_entete()
        TexteTableau(0) = "No simulation"
        ' For cremaillere column 1 is blanked, consistent with aff_Z1 being hidden for that type.
        If type_engrenage = "cremaillere" Then
            TexteTableau(1) = " "
        Else
            TexteTableau(1) = "Nb dent1"
        End If
        TexteTableau(2) = "Nb dent2"
        TexteTableau(3) = "module"
        TexteTableau(4) = "alpha"
        TexteTableau(5) = "beta"

        ' roue-vis and cremaillere label column 6 "Csx1", matching the aff_Csx1 source copied in
        ' InitValeursFeuilles.
        If type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then
            TexteTableau(6) = "Csx1"
        Else
            TexteTableau(6) = "x1"
        End If
        TexteTableau(7) = "x2"
        TexteTableau(8) = "ha1 et ha2"
        TexteTableau(9) = "hf1 et hf2"
        TexteTableau(10) = "rf1 et rf2"
        TexteTableau(11) = "b1"
        TexteTableau(12) = "b2"
        TexteTableau(13) = "a fixé"
        TexteTableau(14) = "force tangentielle"
        TexteTableau(15) = "epsilon A"

        ' For roue-vis columns 16 to 18 are blanked; all other types name them epsilon G, gs1 and
        ' gs2.
        If type_engrenage = "roue-vis" Then
            TexteTableau(16) = " "
            TexteTableau(17) = " "
            TexteTableau(18) = " "
        Else
            TexteTableau(16) = "epsilon G"
            TexteTableau(17) = "gs1"
            TexteTableau(18) = "gs2"
        End If
        TexteTableau(19) = "AI"
        TexteTableau(20) = "IB"
        TexteTableau(21) = "interference"
        TexteTableau(22) = "a mini"
        TexteTableau(23) = "jb1"
        TexteTableau(24) = "jfd1"
        TexteTableau(25) = "jfd2"
        ' For roue-vis column 26 is blanked and columns 27 and 28 get their own names; the other
        ' types use the three sigma headers below.
        If type_engrenage = "roue-vis" Then
            TexteTableau(26) = " "
            TexteTableau(27) = "sigmaC2"
            TexteTableau(28) = "sigmaHO"
        Else
            TexteTableau(26) = "sigmaF0 1"
            TexteTableau(27) = "sigmaF0 2"
            TexteTableau(28) = "sigmaH0"

        End If
        TexteTableau(29) = "rendement"

    End Sub
End Class
