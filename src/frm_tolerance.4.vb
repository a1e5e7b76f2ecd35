' Wires the tolerance form: affichage_texte sets its captions from the texte_objets table, and the
' event handlers react to input, option and tab changes. Edits to dimensions or Fi values, a
' material switch and the reset buttons all clear index_calcul_tolerance_effectue, so earlier
' results count as stale. Showing tab 2 or 3, or toggling an option bound to the same handler,
' sets calcul_tolerance_train_epi from that tab's radio pair and runs calcul_tolerances. It then
' refreshes the elements, the RH50 results and the graph. Export and tracing go through
' MDIdenture, and label clicks pass a four-character code taken from the label name to
' MDIdenture.affichage_information.
Partial Friend Class frm_tolerance
    Inherits System.Windows.Forms.Form

    Public Sub affichage_texte()

        ' With Resume Next, an assignment that throws is skipped and the following captions are
        ' still set, so one bad entry cannot leave the rest of the form untranslated.
        On Error Resume Next
        GroupBox2_1.Text = texte_objets(3700)
        GroupBox2_2.Text = texte_objets(3755)
        GroupBox2_3.Text = texte_objets(3758)

        GroupBox3_0.Text = texte_objets(1505)

        ' GroupBox_3 and TabPage3 share entry 2820, and GroupBox_4 and TabPage4 share 2830, so
        ' changing one of those entries renames both the group and its tab.
        GroupBox_1.Text = texte_objets(3932)
        GroupBox_2.Text = texte_objets(3941)
        GroupBox_3.Text = texte_objets(2820)
        GroupBox_4.Text = texte_objets(2830)

        TabPage1.Text = texte_objets(2800)
        TabPage2.Text = texte_objets(2810)
        TabPage3.Text = texte_objets(2820)
        TabPage4.Text = texte_objets(2830)
        TabPage21.Text = texte_objets(3094)
        TabPage22.Text = texte_objets(2091)
        TabPage23.Text = texte_objets(1800)

        ' The three Button_n controls share one caption, and Button11 to Button13 share another,
        ' because they repeat the same action for gear 1, 2 and 3.
        Button_1.Text = texte_objets(2050)
        Button_2.Text = texte_objets(2050)
        Button_3.Text = texte_objets(2050)

        Button_4.Text = texte_objets(1800)
        Button11.Text = texte_objets(2065)
        Button12.Text = texte_objets(2065)
        Button13.Text = texte_objets(2065)

        Button30.Text = texte_objets(3094)
        Button31.Text = texte_objets(2091)
        Button32.Text = texte_objets(1800)
        Button33.Text = texte_objets(2860)

        Button40.Text = texte_objets(3094)
        Button41.Text = texte_objets(2091)
        Button42.Text = texte_objets(1800)
        Button43.Text = texte_objets(2860)

        CheckBox1.Text = texte_objets(3935)
        CheckBox2.Text = texte_objets(3936)
        CheckBox3.Text = texte_objets(3937)
        CheckBox4.Text = texte_objets(3908)

        Rbt_position_extreme1.Text = texte_objets(3940)
        Rbt_position_polarisee1.Text = texte_objets(3945)

        RadioButton0_1.Text = texte_objets(3942)
        RadioButton0_2.Text = texte_objets(3943)

        RadioButton2_1.Text = texte_objets(3974)
        RadioButton2_2.Text = texte_objets(3975)

        RadioButton3_1.Text = texte_objets(1940)
        RadioButton3_2.Text = texte_objets(1941)
        RadioButton4_1.Text = texte_objets(1940)
        RadioButton4_2.Text = texte_objets(1941)

        RbtGraph_Battement.Text = texte_objets(3066)
        ' Each graph option is built as "<quantity> - <suffix>". Entries 1216 and 1221 are the two
        ' suffixes, paired with quantities 3080, 3078, 3074 and 3400.
        RbtGraph_Jfd1.Text = texte_objets(3080) & " - " & texte_objets(1216)
        RbtGraph_Jfd2.Text = texte_objets(3080) & " - " & texte_objets(1221)
        RbtGraph_Jrap1.Text = texte_objets(3078) & " - " & texte_objets(1216)
        RbtGraph_Jrap2.Text = texte_objets(3078) & " - " & texte_objets(1221)
        RbtGraph_Gs1.Text = texte_objets(3074) & " - " & texte_objets(1216)
        RbtGraph_Gs2.Text = texte_objets(3074) & " - " & texte_objets(1221)
        RbtGraph_SigmaF1.Text = texte_objets(3400) & " - " & texte_objets(1216)
        RbtGraph_SigmaF2.Text = texte_objets(3400) & " - " & texte_objets(1221)

        RbtGraph_Interference.Text = texte_objets(3055)

        ' Label names end in the number of the entry they show. affichage_info depends on that
        ' suffix, so a renamed label must keep its last four characters.
        affichage_texte1_3925.Text = texte_objets(3925)
        affichage_texte2_3925.Text = texte_objets(3925)
        affichage_texte3_3925.Text = texte_objets(3925)
        affichage_texte1_3930.Text = texte_objets(3930)
        affichage_texte2_3930.Text = texte_objets(3930)
        affichage_texte3_3930.Text = texte_objets(3930)

        affichage_texte1_3026.Text = texte_objets(3026)
        affichage_texte2_3026.Text = texte_objets(3026)
        affichage_texte3_3026.Text = texte_objets(3026)

        affichage_texte1_3028.Text = texte_objets(3028)
        affichage_texte2_3028.Text = texte_objets(3028)
        affichage_texte3_3028.Text = texte_objets(3028)

        affichage_texte1_3020.Text = texte_objets(3020)
        affichage_texte2_3020.Text = texte_objets(3020)
        affichage_texte3_3020.Text = texte_objets(3020)

        affichage_texte1_3990.Text = texte_objets(3990)
        affichage_texte2_3990.Text = texte_objets(3990)
        affichage_texte3_3990.Text = texte_objets(3990)

        affichage_texte1_3992.Text = texte_objets(3992)
        affichage_texte2_3992.Text = texte_objets(3992)
        affichage_texte3_3992.Text = texte_objets(3992)

        affichage_texte1_3994.Text = texte_objets(3994)
        affichage_texte2_3994.Text = texte_objets(3994)
        affichage_texte3_3994.Text = texte_objets(3994)

        affichage_texte1_3972.Text = texte_objets(3972)
        affichage_texte2_3972.Text = texte_objets(3972)
        affichage_texte3_3972.Text = texte_objets(3972)

        ' The two-digit prefix (11 to 33) tells apart nine copies of the same caption placed in
        ' different panels.
        affichage_texte11_3981.Text = texte_objets(3981)
        affichage_texte21_3981.Text = texte_objets(3981)
        affichage_texte31_3981.Text = texte_objets(3981)
        affichage_texte12_3981.Text = texte_objets(3981)
        affichage_texte22_3981.Text = texte_objets(3981)
        affichage_texte32_3981.Text = texte_objets(3981)
        affichage_texte13_3981.Text = texte_objets(3981)
        affichage_texte23_3981.Text = texte_objets(3981)
        affichage_texte33_3981.Text = texte_objets(3981)

        affichage_texte11_3982.Text = texte_objets(3982)
        affichage_texte21_3982.Text = texte_objets(3982)
        affichage_texte31_3982.Text = texte_objets(3982)
        affichage_texte12_3982.Text = texte_objets(3982)
        affichage_texte22_3982.Text = texte_objets(3982)
        affichage_texte32_3982.Text = texte_objets(3982)
        affichage_texte13_3982.Text = texte_objets(3982)
        affichage_texte23_3982.Text = texte_objets(3982)
        affichage_texte33_3982.Text = texte_objets(3982)

        affichage_texte0_3052.Text = texte_objets(3052)

        affichage_texte0_3981.Text = texte_objets(3981)
        affichage_texte0_3982.Text = texte_objets(3982)

        affichage_texte_3055.Text = texte_objets(3055)
        affichage_texte_3056.Text = texte_objets(3056)
        affichage_texte_3060.Text = texte_objets(3060)
        affichage_texte_3066.Text = texte_objets(3066)

        affichage_texte_3080.Text = texte_objets(3080)
        affichage_texte_3078.Text = texte_objets(3078)
        affichage_texte_3074.Text = texte_objets(3074)
        affichage_texte_3400.Text = texte_objets(3400)
        affichage_texte_3054.Text = texte_objets(3054)
        affichage_texte1_3995.Text = texte_objets(3995)

        affichage_texte2_3997.Text = texte_objets(3997)
        affichage_texte1_3998.Text = texte_objets(3998)
        affichage_texte2_3998.Text = texte_objets(3998)
        affichage_texte1_3999.Text = texte_objets(3999)
        affichage_texte2_3999.Text = texte_objets(3999)
        affichage_texte_3996.Text = texte_objets(3996)

        affichage_texte_3955.Text = texte_objets(3955)
        affichage_texte_3956.Text = texte_objets(3956)
        affichage_texte_3957.Text = texte_objets(3957)
        affichage_texte_3316.Text = texte_objets(3316)

        affichage_texte_3710.Text = texte_objets(3710)
        affichage_texte_3720.Text = texte_objets(3720)
        affichage_texte_3820.Text = texte_objets(3820)
        affichage_texte_2850.Text = texte_objets(2850)
        affichage_texte_3938.Text = texte_objets(3938)
        affichage_texte_3939.Text = texte_objets(3939)

    End Sub
    Private Sub Export_Resultats(ByVal sender As Object, _
                  ByVal e As System.EventArgs) Handles Button_4.Click

        ' An error anywhere below, including in the save dialog or SaveFile_Fichier_TXT, jumps to
        ' L0 and shows a generic message tagged " error 270".
        On Error GoTo L0
        ' Selecting tab 2 raises TabControl1_SelectedIndexChanged when the tab actually changes,
        ' so the tolerances are recalculated before the export writes them.
        TabControl1.SelectedIndex = 2

        ' Only these two type_version values may export. Any other value shows message 6080 and
        ' returns before a dialog opens.
        If (type_version = 160459 Or type_version = 21158) Then

            MDIdenture.SaveFileDialog0.Filter = "Fichiers texte (*.txt)|*.txt|Tous fichiers (*.*)|*.*"
            MDIdenture.SaveFileDialog0.FilterIndex = 1
            If MDIdenture.SaveFileDialog0.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' FileTXT keeps the chosen path as shared state. Nothing is written when the user
                ' cancels the dialog.
                FileTXT = MDIdenture.SaveFileDialog0.FileName
                SaveFile_Fichier_TXT(FileTXT)
            End If
        Else
            message = texte_objets(6080)
            MsgBox(message, vbInformation, titre_logiciel)
            Exit Sub
        End If

        Exit Sub

' This is reached only through the On Error jump. The normal path leaves at the Exit Sub above.
L0:
        message = texte_objets(6200)
        MsgBox(message & " error 270", vbExclamation, titre_logiciel)

    End Sub
    Private Sub affichage_info(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            affichage_texte1_3020.Click, affichage_texte1_3026.Click, _
            affichage_texte1_3028.Click, affichage_texte1_3990.Click, _
            affichage_texte1_3994.Click, affichage_texte1_3992.Click, _
            affichage_texte0_3052.Click, _
            affichage_texte2_3994.Click, affichage_texte2_3992.Click, affichage_texte2_3020.Click, _
            affichage_texte2_3990.Click, affichage_texte2_3028.Click, _
            affichage_texte2_3026.Click, affichage_texte1_3760.Click, affichage_texte0_3760.Click, _
            affichage_texte0_3790.Click, affichage_texte2_3760.Click, affichage_texte1_3790.Click, _
            affichage_texte2_3790.Click, affichage_texte2_3755.Click, affichage_texte0_3755.Click, _
            affichage_texte1_3755.Click, affichage_texte_3720.Click, affichage_texte_3710.Click, _
            affichage_texte_3054.Click, affichage_texte_3050.Click, affichage_texte_3056.Click, _
            affichage_texte_3060.Click, affichage_texte_3066.Click, affichage_texte_3055.Click, _
            affichage_texte_3078.Click, affichage_texte_3080.Click, affichage_texte_3074.Click, _
            affichage_texte_3400.Click, affichage_texte3_3992.Click, affichage_texte3_3994.Click, affichage_texte3_3020.Click, affichage_texte3_3026.Click, affichage_texte3_3990.Click, affichage_texte3_3028.Click, affichage_texte3_3755.Click, affichage_texte3_3760.Click, affichage_texte3_3790.Click

        ' The sender is taken as the clicked label. Its last four name characters become the
        ' information code, for example "affichage_texte1_3020" gives "3020".
        lab = sender
        index_information = Microsoft.VisualBasic.Right(lab.Name, 4)

        ' Code 3050 may be swapped for 3051 depending on the gear type. For "inter" it is always
        ' swapped. For "epicycloidal" it is swapped only when calcul_tolerance_train_epi is 2, and
        ' with 1 it stays 3050.
        Select Case type_engrenage

            Case "inter"
                If CDbl(index_information) = 3050 Then index_information = 3051

            Case "epicycloidal"

                ' calcul_tolerance_train_epi is set by TabControl1_SelectedIndexChanged, so the
                ' code chosen here depends on the radio pair read during the last visit to tab 2
                ' or 3.
                If calcul_tolerance_train_epi = 1 Then
                    If CDbl(index_information) = 3050 Then index_information = 3050
                End If

                If calcul_tolerance_train_epi = 2 Then
                    If CDbl(index_information) = 3050 Then index_information = 3051
                End If

        End Select

        ' Other gear types and codes pass through unchanged.
        Call MDIdenture.affichage_information(index_information)

    End Sub
    Private Sub image_dent_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Picture2.Paint

        ' The graph is redrawn on every repaint of Picture2, so it survives resizing and
        ' overlapping windows. Nothing is passed as the sender.
        Call Affichage_graphique(Nothing, New System.EventArgs)

    End Sub
    Private Sub entree_donnee_1(ByVal sender As Object, _
            ByVal eventArgs As System.EventArgs) Handles _
            aff_wk1_min.TextChanged, aff_wk1_max.TextChanged, aff_df1_min.TextChanged, aff_da1_min.TextChanged, _
            aff_df1_max.TextChanged, aff_da1_max.TextChanged, aff_d_axe1.TextChanged, aff_d_axe1_min.TextChanged, _
            aff_d_ales1_min.TextChanged, aff_d_axe1_max.TextChanged, aff_d_ales1_max.TextChanged, _
            aff_d_ales1.TextChanged, aff_a1_min.TextChanged, aff_a1_max.TextChanged, aff_d_axe2_min.TextChanged, _
            aff_d_ales2_min.TextChanged, aff_d_axe2_max.TextChanged, aff_d_ales2_max.TextChanged, _
            aff_d_ales2.TextChanged, aff_d_axe2.TextChanged, aff_da2_max.TextChanged, aff_df2_max.TextChanged, _
            aff_da2_min.TextChanged, aff_df2_min.TextChanged, aff_wk2_max.TextChanged, aff_wk2_min.TextChanged, _
            aff_reprise_humidite_2_RH100.TextChanged, aff_reprise_humidite_0_RH50.TextChanged, _
            aff_reprise_humidite_2_RH50.TextChanged, aff_reprise_humidite_0_RH100.TextChanged, _
            aff_reprise_humidite_1_RH100.TextChanged, aff_reprise_humidite_1_RH50.TextChanged, _
            aff_dilatation_1.TextChanged, aff_dilatation_0.TextChanged, aff_dilatation_2.TextChanged, _
            aff_temp_min.TextChanged, aff_temp_max.TextChanged, aff_d_ales3_max.TextChanged, _
            aff_d_axe3_max.TextChanged, aff_d_ales3.TextChanged, aff_d_ales3_min.TextChanged, _
            aff_d_axe3_min.TextChanged, aff_d_axe3.TextChanged, aff_wk3_min.TextChanged, _
            aff_wk3_max.TextChanged, aff_df3_min.TextChanged, aff_da3_min.TextChanged, _
            aff_df3_max.TextChanged, aff_da3_max.TextChanged, aff_dilatation_3.TextChanged, _
            aff_reprise_humidite_3_RH100.TextChanged, aff_reprise_humidite_3_RH50.TextChanged

        ' The edited box and its text go to F_ContValNum, and the result is kept in the shared
        ' valeur.
        valeur = F_ContValNum(sender.Text, sender)

        ' Results are marked out of date so they are not reused until calcul_tolerances runs
        ' again.
        index_calcul_tolerance_effectue = False

    End Sub
    Private Sub aff_Fi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles aff_Fi1.TextChanged, aff_Fi2.TextChanged, aff_Fi3.TextChanged

        ' The sender is matched by control name. The Fi quality label for the same gear is set to
        ' a single space, so it no longer shows the quality found for the old value.
        Select Case sender.name

            Case aff_Fi1.Name : aff_qualite_Fi1.Text = " "
            Case aff_Fi2.Name : aff_qualite_Fi2.Text = " "
            Case aff_Fi3.Name : aff_qualite_Fi3.Text = " "

        End Select

        index_calcul_tolerance_effectue = False

    End Sub
    Private Sub ChangementMatiere(ByVal sender As Object, _
                    ByVal e As System.EventArgs) Handles RadioButton2_1.Click, RadioButton2_2.Click

        ' The flag is cleared on every click, even when the option already selected is clicked
        ' again.
        index_calcul_tolerance_effectue = False

        ' With RadioButton2_1 the RH0 and RH100 options become visible for each temperature, and
        ' RH50 gets its caption back. The axis list offers three temperature and three humidity
        ' choices, and "température (RH50)" is preselected.
        If RadioButton2_1.Checked = True Then
            GroupBox2_3.Visible = True

            Rbt_Tamb_RH0.Visible = True
            Rbt_Tamb_RH50.Text = "RH50"
            Rbt_Tamb_RH100.Visible = True

            Rbt_Tmin_RH0.Visible = True
            Rbt_Tmin_RH50.Text = "RH50"
            Rbt_Tmin_RH100.Visible = True

            Rbt_Tmax_RH0.Visible = True
            Rbt_Tmax_RH50.Text = "RH50"
            Rbt_Tmax_RH100.Visible = True

            Cbo_abcisse.Items.Clear()
            Cbo_abcisse.Items.Add("température (RH0)")
            Cbo_abcisse.Items.Add("température (RH50)")
            Cbo_abcisse.Items.Add("température (RH100)")
            Cbo_abcisse.Items.Add("humidité (T min)")
            Cbo_abcisse.Items.Add("humidité (T 20)")
            Cbo_abcisse.Items.Add("humidité (T max)")
            Cbo_abcisse.Text = "température (RH50)"

            ' The same switch shows or hides GroupBox4 on frm_tracage, keeping the tracing form in
            ' step with this choice.
            frm_tracage.GroupBox4.Visible = True

        End If

        ' With RadioButton2_2 the RH0 and RH100 options are hidden. The RH50 buttons stay visible
        ' with a blank caption, so one button per temperature remains selectable. The axis list is
        ' reduced to the single temperature entry.
        If RadioButton2_2.Checked = True Then
            GroupBox2_3.Visible = False

            Rbt_Tamb_RH0.Visible = False
            Rbt_Tamb_RH50.Text = " "
            Rbt_Tamb_RH100.Visible = False

            Rbt_Tmin_RH0.Visible = False
            Rbt_Tmin_RH50.Text = " "
            Rbt_Tmin_RH100.Visible = False

            Rbt_Tmax_RH0.Visible = False
            Rbt_Tmax_RH50.Text = " "
            Rbt_Tmax_RH100.Visible = False

            Cbo_abcisse.Items.Clear()
            Cbo_abcisse.Items.Add("température")
            Cbo_abcisse.Text = "température"

            frm_tracage.GroupBox4.Visible = False

        End If

    End Sub
    Private Sub RAZ1_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) _
                         Handles Button11.Click, Button12.Click, Button13.Click

        ' Each box written below is also handled by entree_donnee_1, so every "0" runs through
        ' F_ContValNum and clears the flag again.
        index_calcul_tolerance_effectue = False

        ' The button's Name selects which gear's six axe and ales fields (nominal, max and min for
        ' each) are set to "0". The other gears are left as they are.
        Select Case sender.Name

            Case Button11.Name
                aff_d_axe1.Text = "0"
                aff_d_axe1_max.Text = "0"
                aff_d_axe1_min.Text = "0"

                aff_d_ales1.Text = "0"
                aff_d_ales1_max.Text = "0"
                aff_d_ales1_min.Text = "0"

            Case Button12.Name
                aff_d_axe2.Text = "0"
                aff_d_axe2_max.Text = "0"
                aff_d_axe2_min.Text = "0"

                aff_d_ales2.Text = "0"
                aff_d_ales2_max.Text = "0"
                aff_d_ales2_min.Text = "0"

            Case Button13.Name
                aff_d_axe3.Text = "0"
                aff_d_axe3_max.Text = "0"
                aff_d_axe3_min.Text = "0"

                aff_d_ales3.Text = "0"
                aff_d_ales3_max.Text = "0"
                aff_d_ales3_min.Text = "0"

        End Select

    End Sub
    Public Sub CommandeTracageDentures(ByVal sender As Object, _
                                       ByVal e As System.EventArgs) Handles Button33.Click, Button43.Click

        ' The tolerances are computed first, so the tracing started next works on fresh results.
        ' The menu handler is called directly, with the menu item as sender.
        Call calcul_tolerances()
        MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New System.EventArgs)

    End Sub
    Public Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
          Handles TabControl1.SelectedIndexChanged, Rbt_position_polarisee1.CheckedChanged, _
          RadioButton4_1.CheckedChanged, RadioButton3_1.CheckedChanged

        ' IsInitializing stops this handler while the form is being built, when the tab and
        ' radio-button events fire before the data is ready.
        If IsInitializing Then Return

        ' The handler also runs for the radio buttons. CheckedChanged fires both when
        ' RadioButton3_1 or RadioButton4_1 is checked and when it is cleared, so choosing the _2
        ' button also lands here. Any of these events recalculates while tab 2 or 3 is selected.
        Select Case TabControl1.SelectedIndex

            Case 0, 1

                ' Tabs 0 and 1 show input only, so the information panel is cleared and nothing is
                ' calculated.
                MDIdenture.clean_affichage_info(Nothing, New System.EventArgs)

            Case 2

                ' When neither button of the pair is checked, calcul_tolerance_train_epi keeps its
                ' previous value.
                If RadioButton3_1.Checked = True Then calcul_tolerance_train_epi = 1
                If RadioButton3_2.Checked = True Then calcul_tolerance_train_epi = 2

                Call calcul_tolerances()
                affichage_elements()

                ' RH50 at ambient temperature is selected, and Affichage_resultats_tolerance is
                ' called directly with that button as sender, so results are shown even when the
                ' button was already checked.
                Rbt_Tamb_RH50.Checked = True
                Affichage_resultats_tolerance(Rbt_Tamb_RH50, New System.EventArgs)
                Affichage_graphique(Nothing, New System.EventArgs)

            Case 3

                ' Tab 3 repeats the tab 2 sequence, but reads the RadioButton4 pair instead of the
                ' RadioButton3 pair.
                If RadioButton4_1.Checked = True Then calcul_tolerance_train_epi = 1
                If RadioButton4_2.Checked = True Then calcul_tolerance_train_epi = 2

                Call calcul_tolerances()
                affichage_elements()

                Rbt_Tamb_RH50.Checked = True
                Affichage_resultats_tolerance(Rbt_Tamb_RH50, New System.EventArgs)
                Affichage_graphique(Nothing, New System.EventArgs)

        End Select

    End Sub

End Class
