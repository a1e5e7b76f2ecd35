' Sets which rows of the tolerance result grid are shown, the captions of its group boxes and
' column headers, and where the group boxes sit, based on the current gear type and display
' options. The method runs in a fixed order where each later step overrides an earlier one. First
' it makes the base rows visible. Then it applies CheckBox4 to the statistical min/max cells and
' Button34's caption to the sigmaF, a and aw rows. Next it copies the member names from
' MDIdenture's toolbar buttons into captions, and the type_engrenage and
' calcul_tolerance_train_epi branches hide rows and move the group boxes. It reads type_engrenage,
' calcul_tolerance_train_epi, texte_objets and MDIdenture, and writes affiche_element1, which is
' not local to it.
Partial Friend Class frm_tolerance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The base rows are switched on first so that rows hidden by an earlier call for another gear
    ''' type appear again. The later Select Case blocks then hide only what the current
    ''' configuration does not use. If type_engrenage matches none of the cases, only the visibility
    ''' steps before the first Select Case and the header texts take effect. All other captions,
    ''' images and positions keep their previous values.
    ''' </summary>
    Sub affichage_elements()


        affichage_texte1_3990.Visible = True
        aff_Fi1.Visible = True

        affichage_texte1_3972.Visible = True
        aff_qualite_Fi1.Visible = True

        ' Panel1_2 has no gear-type exception below, so it stays visible for every configuration.
        Panel1_2.Visible = True

        aff_inter_stat_min.Visible = True
        aff_inter_stat_max.Visible = True

        ' Each quantity row has a title label and up to five cells: arithmetic min, statistical
        ' min, mean, statistical max and arithmetic max. The statistical cells set visible here
        ' are reset by the CheckBox4 step just after.
        affichage_texte_3056.Visible = True
        aff_epsA_arith_min.Visible = True
        aff_epsA_stat_min.Visible = True
        aff_epsA_moy.Visible = True
        aff_epsA_stat_max.Visible = True
        aff_epsA_arith_max.Visible = True

        affichage_texte_3060.Visible = True
        aff_epsG_arith_min.Visible = True
        aff_epsG_stat_min.Visible = True
        aff_epsG_moy.Visible = True
        aff_epsG_stat_max.Visible = True
        aff_epsG_arith_max.Visible = True

        affichage_texte_3074.Visible = True
        affichage_texte3_1216.Visible = True
        affichage_texte3_1221.Visible = True

        ' The gs rows have separate cells for members 1 and 2, under the column titles
        ' affichage_texte3_1216 and affichage_texte3_1221.
        aff_gs1_arith_min.Visible = True
        aff_gs2_arith_min.Visible = True
        aff_gs1_stat_min.Visible = True
        aff_gs2_stat_min.Visible = True
        aff_gs1_moy.Visible = True
        aff_gs2_moy.Visible = True
        aff_gs1_arith_max.Visible = True
        aff_gs2_arith_max.Visible = True
        aff_gs1_stat_max.Visible = True
        aff_gs2_stat_max.Visible = True

        affichage_texte_3078.Visible = True
        affichage_texte2_1216.Visible = True
        affichage_texte2_1221.Visible = True

        ' The jrap rows have no statistical cells, so CheckBox4 does not affect them.
        aff_jrap1_arith_min.Visible = True
        aff_jrap2_arith_min.Visible = True

        aff_jrap1_moy.Visible = True
        aff_jrap2_moy.Visible = True

        aff_jrap1_arith_max.Visible = True
        aff_jrap2_arith_max.Visible = True


        ' CheckBox4 drives the statistical min/max columns. The gear-type branch below can still
        ' hide some of these cells, whatever this box says.
        If CheckBox4.Checked = False Then affiche_element1 = False
        If CheckBox4.Checked = True Then affiche_element1 = True
        ' At this point affiche_element1 equals CheckBox4.Checked. The same member is reused below
        ' for Button34, and that later value is what remains after the method returns.
        affichage_texte1_3999.Visible = affiche_element1
        affichage_texte2_3999.Visible = affiche_element1

        ' The jfd1, jfd2 and jb statistical cells are not switched on in the base block above, so
        ' their visibility comes only from this checkbox step.
        aff_epsA_stat_min.Visible = affiche_element1
        aff_epsG_stat_min.Visible = affiche_element1
        aff_jfd1_stat_min.Visible = affiche_element1
        aff_jfd2_stat_min.Visible = affiche_element1
        aff_jb_stat_min.Visible = affiche_element1
        aff_gs1_stat_min.Visible = affiche_element1
        aff_gs2_stat_min.Visible = affiche_element1
        aff_inter_stat_min.Visible = affiche_element1
        aff_inter_stat_min.Visible = affiche_element1


        aff_epsA_stat_max.Visible = affiche_element1
        aff_epsG_stat_max.Visible = affiche_element1
        aff_jfd1_stat_max.Visible = affiche_element1
        aff_jfd2_stat_max.Visible = affiche_element1
        aff_jb_stat_max.Visible = affiche_element1
        aff_gs1_stat_max.Visible = affiche_element1
        aff_gs2_stat_max.Visible = affiche_element1
        aff_inter_stat_max.Visible = affiche_element1
        aff_inter_stat_max.Visible = affiche_element1

        ' Button34's caption works as a collapse toggle: "-" shows the sigmaF, a and aw rows, and
        ' "+" hides them. Any other caption leaves affiche_element1 at the CheckBox4 value, so
        ' these rows would then follow the checkbox.
        If Button34.Text = "+" Then affiche_element1 = False
        If Button34.Text = "-" Then affiche_element1 = True

        affichage_texte_3400.Visible = affiche_element1
        affichage_texte4_1216.Visible = affiche_element1
        affichage_texte4_1221.Visible = affiche_element1

        ' sigmaF, a and aw rows have only arithmetic min, mean and arithmetic max cells, so
        ' Button34 alone controls them.
        aff_sigmaF1_arith_min.Visible = affiche_element1
        aff_sigmaF1_moy.Visible = affiche_element1
        aff_sigmaF1_arith_max.Visible = affiche_element1

        aff_sigmaF2_arith_min.Visible = affiche_element1
        aff_sigmaF2_moy.Visible = affiche_element1
        aff_sigmaF2_arith_max.Visible = affiche_element1

        affichage_texte_3050.Visible = affiche_element1

        aff_a_arith_min.Visible = affiche_element1
        aff_a_moy.Visible = affiche_element1
        aff_a_arith_max.Visible = affiche_element1

        affichage_texte_3054.Visible = affiche_element1

        aff_aw_arith_min.Visible = affiche_element1
        aff_aw_moy.Visible = affiche_element1
        aff_aw_arith_max.Visible = affiche_element1


        ' The group box titles mirror the main window's toolbar button captions, so renaming those
        ' buttons renames these boxes too. Index 0 takes Carter, 1 Pignon, 2 Roue and 3 Couronne.
        GroupBox1_0.Text = MDIdenture.ToolStripButtonAccueilCarter.Text
        GroupBox1_1.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        GroupBox1_2.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        GroupBox1_3.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        'partie jeu
        affichage_texte0_3755.Text = texte_objets(3755) & " - " & MDIdenture.ToolStripButtonAccueilCarter.Text
        ' Each caption is the texte_objets entry followed by " - " and a member name, with one
        ' label per member index 0 to 3. For example, if texte_objets(3755) is "J" and the Pignon
        ' button reads "P", this label reads "J - P".
        affichage_texte1_3755.Text = texte_objets(3755) & " - " & MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte2_3755.Text = texte_objets(3755) & " - " & MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte3_3755.Text = texte_objets(3755) & " - " & MDIdenture.ToolStripButtonAccueilCouronne.Text

        'partie reprise
        affichage_texte0_3760.Text = texte_objets(3760) & " - " & MDIdenture.ToolStripButtonAccueilCarter.Text
        affichage_texte1_3760.Text = texte_objets(3760) & " - " & MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte2_3760.Text = texte_objets(3760) & " - " & MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte3_3760.Text = texte_objets(3760) & " - " & MDIdenture.ToolStripButtonAccueilCouronne.Text

        'partie rh100
        affichage_texte0_3790.Text = texte_objets(3790) & " - " & MDIdenture.ToolStripButtonAccueilCarter.Text
        affichage_texte1_3790.Text = texte_objets(3790) & " - " & MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte2_3790.Text = texte_objets(3790) & " - " & MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte3_3790.Text = texte_objets(3790) & " - " & MDIdenture.ToolStripButtonAccueilCouronne.Text

        ' The 1216 and 1221 labels title the member-1 and member-2 columns of rows 1 to 4. Every
        ' non-epicycloidal type names them after the Pignon and Roue buttons.
        Select Case type_engrenage

            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"
                affichage_texte1_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                affichage_texte2_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                affichage_texte3_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                affichage_texte4_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text

                affichage_texte1_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                affichage_texte2_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                affichage_texte3_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                affichage_texte4_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text

            Case "epicycloidal"
                ' For an epicycloidal train, mode 1 titles the columns Pignon/Roue and mode 2
                ' titles them Roue/Couronne. Any other mode value leaves the previous titles in
                ' place.
                If calcul_tolerance_train_epi = 1 Then
                    affichage_texte1_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                    affichage_texte2_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                    affichage_texte3_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
                    affichage_texte4_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text

                    affichage_texte1_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte2_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte3_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte4_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                End If

                If calcul_tolerance_train_epi = 2 Then
                    affichage_texte1_1216.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte2_1216.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte3_1216.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
                    affichage_texte4_1216.Text = MDIdenture.ToolStripButtonAccueilRoue.Text

                    affichage_texte1_1221.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text
                    affichage_texte2_1221.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text
                    affichage_texte3_1221.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text
                    affichage_texte4_1221.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text
                End If

        End Select


        ' Picks the diagram images and graph caption for each type, hides the index-3 (Couronne)
        ' entries of the jeu, reprise and rh100 blocks, and lays out the group boxes. It then
        ' hides the result rows that the type does not produce, which overrides the earlier
        ' CheckBox4 and Button34 steps.
        Select Case type_engrenage

            Case "exter", "conique"
                ' exter and conique share the EXTER diagrams and keep every result row from the
                ' earlier steps. They differ from gauche only in that gauche also hides rows.
                PictureBox1.Image = My.Resources.POSITION_EXTREME_EXTER
                PictureBox2.Image = My.Resources.POSITION_POLARISE_EXTER

                RbtGraph_Conduite.Text = texte_objets(3060)
                affichage_texte1_3020.Text = texte_objets(3020)

                affichage_texte3_3755.Visible = False
                affichage_texte3_1_3755.Visible = False
                aff_dilatation_3.Visible = False

                affichage_texte3_3760.Visible = False
                affichage_texte3_1_3760.Visible = False
                aff_reprise_humidite_3_RH50.Visible = False

                affichage_texte3_3790.Visible = False
                affichage_texte3_1_3790.Visible = False
                aff_reprise_humidite_3_RH100.Visible = False


                ' With no fourth box, GroupBox1_0 goes to the top centred in the tab control and
                ' GroupBox1_2 is right-aligned with a 10-pixel margin. For example, with
                ' TabControl1.Width 800, GroupBox1_0.Width 200 and GroupBox1_2.Width 250, the
                ' Lefts are 400 − 100 = 300 and 800 − 260 = 540. The "/" yields a Double that VB
                ' rounds to an Integer for Left, with halves going to the even neighbour.
                GroupBox1_0.Top = 10
                GroupBox1_0.Left = (TabControl1.Width / 2) - (GroupBox1_0.Width / 2)
                GroupBox1_2.Left = TabControl1.Width - (GroupBox1_2.Width + 10)


                ' GroupBox1_3, Panel3_2 and Panel4_2 are only switched back on in the epicycloidal
                ' case. A later call with another type therefore keeps them hidden.
                GroupBox1_3.Visible = False
                Panel3_2.Visible = False
                Panel4_2.Visible = False

            ' inter keeps the standard layout but also hides the inter statistical cells and the
            ' whole gs row, even when CheckBox4 is ticked.
            Case "inter"


                PictureBox1.Image = My.Resources.POSITION_EXTREME_INTER
                PictureBox2.Image = My.Resources.POSITION_POLARISE_INTER
                RbtGraph_Conduite.Text = texte_objets(3060)
                affichage_texte1_3020.Text = texte_objets(3020)

                affichage_texte3_3755.Visible = False
                affichage_texte3_1_3755.Visible = False
                aff_dilatation_3.Visible = False

                affichage_texte3_3760.Visible = False
                affichage_texte3_1_3760.Visible = False
                aff_reprise_humidite_3_RH50.Visible = False

                affichage_texte3_3790.Visible = False
                affichage_texte3_1_3790.Visible = False
                aff_reprise_humidite_3_RH100.Visible = False

                GroupBox1_0.Top = 10
                GroupBox1_0.Left = (TabControl1.Width / 2) - (GroupBox1_0.Width / 2)
                GroupBox1_2.Left = TabControl1.Width - (GroupBox1_2.Width + 10)

                GroupBox1_3.Visible = False

                Panel3_2.Visible = False
                Panel4_2.Visible = False

                aff_inter_stat_min.Visible = False
                aff_inter_stat_max.Visible = False
                affichage_texte_3074.Visible = False
                affichage_texte3_1216.Visible = False
                affichage_texte3_1221.Visible = False

                aff_gs1_arith_min.Visible = False
                aff_gs2_arith_min.Visible = False
                aff_gs1_stat_min.Visible = False
                aff_gs2_stat_min.Visible = False
                aff_gs1_moy.Visible = False
                aff_gs2_moy.Visible = False
                aff_gs1_arith_max.Visible = False
                aff_gs2_arith_max.Visible = False
                aff_gs1_stat_max.Visible = False
                aff_gs2_stat_max.Visible = False

            ' cremaillere titles the 3020 label with texte_objets(3014) instead of 3020. It hides
            ' the gs row but, unlike inter, leaves the inter statistical cells under CheckBox4's
            ' control.
            Case "cremaillere"
                PictureBox1.Image = My.Resources.POSITION_EXTREME_CREM
                PictureBox2.Image = My.Resources.POSITION_POLARISE_CREM


                RbtGraph_Conduite.Text = texte_objets(3060)
                affichage_texte1_3020.Text = texte_objets(3014)

                affichage_texte3_3755.Visible = False
                affichage_texte3_1_3755.Visible = False
                aff_dilatation_3.Visible = False

                affichage_texte3_3760.Visible = False
                affichage_texte3_1_3760.Visible = False
                aff_reprise_humidite_3_RH50.Visible = False

                affichage_texte3_3790.Visible = False
                affichage_texte3_1_3790.Visible = False
                aff_reprise_humidite_3_RH100.Visible = False

                GroupBox1_0.Top = 10
                GroupBox1_0.Left = (TabControl1.Width / 2) - (GroupBox1_0.Width / 2)
                GroupBox1_2.Left = TabControl1.Width - (GroupBox1_2.Width + 10)

                GroupBox1_3.Visible = False
                Panel3_2.Visible = False
                Panel4_2.Visible = False

                affichage_texte_3074.Visible = False
                affichage_texte3_1216.Visible = False
                affichage_texte3_1221.Visible = False

                aff_gs1_arith_min.Visible = False
                aff_gs2_arith_min.Visible = False
                aff_gs1_stat_min.Visible = False
                aff_gs2_stat_min.Visible = False
                aff_gs1_moy.Visible = False
                aff_gs2_moy.Visible = False
                aff_gs1_arith_max.Visible = False
                aff_gs2_arith_max.Visible = False
                aff_gs1_stat_max.Visible = False
                aff_gs2_stat_max.Visible = False

            ' roue-vis is the only case that changes the graph option caption, to
            ' texte_objets(3056). It hides the epsG, gs and sigmaF rows.
            Case "roue-vis"
                PictureBox1.Image = My.Resources.POSITION_EXTREME_VSF
                PictureBox2.Image = My.Resources.POSITION_POLARISE_VSF
                RbtGraph_Conduite.Text = texte_objets(3056)
                affichage_texte1_3020.Text = texte_objets(3014)
                affichage_texte3_3755.Visible = False
                affichage_texte3_1_3755.Visible = False
                aff_dilatation_3.Visible = False

                affichage_texte3_3760.Visible = False
                affichage_texte3_1_3760.Visible = False
                aff_reprise_humidite_3_RH50.Visible = False

                affichage_texte3_3790.Visible = False
                affichage_texte3_1_3790.Visible = False
                aff_reprise_humidite_3_RH100.Visible = False

                GroupBox1_0.Top = 10
                GroupBox1_0.Left = (TabControl1.Width / 2) - (GroupBox1_0.Width / 2)
                GroupBox1_2.Left = TabControl1.Width - (GroupBox1_2.Width + 10)

                GroupBox1_3.Visible = False

                Panel3_2.Visible = False
                Panel4_2.Visible = False

                affichage_texte_3074.Visible = False

                affichage_texte_3060.Visible = False
                aff_epsG_arith_min.Visible = False
                aff_epsG_stat_min.Visible = False
                aff_epsG_moy.Visible = False
                aff_epsG_stat_max.Visible = False
                aff_epsG_arith_max.Visible = False


                affichage_texte3_1216.Visible = False
                affichage_texte3_1221.Visible = False

                aff_gs1_arith_min.Visible = False
                aff_gs2_arith_min.Visible = False
                aff_gs1_stat_min.Visible = False
                aff_gs2_stat_min.Visible = False
                aff_gs1_moy.Visible = False
                aff_gs2_moy.Visible = False
                aff_gs1_arith_max.Visible = False
                aff_gs2_arith_max.Visible = False
                aff_gs1_stat_max.Visible = False
                aff_gs2_stat_max.Visible = False

                ' Hiding the sigmaF rows here overrides Button34, so they stay hidden for roue-vis
                ' even when the button shows "-". The a and aw rows still follow Button34.
                affichage_texte_3400.Visible = False

                affichage_texte4_1216.Visible = False
                affichage_texte4_1221.Visible = False

                aff_sigmaF1_arith_min.Visible = False
                aff_sigmaF2_arith_min.Visible = False
                aff_sigmaF1_moy.Visible = False
                aff_sigmaF2_moy.Visible = False
                aff_sigmaF1_arith_max.Visible = False
                aff_sigmaF2_arith_max.Visible = False

                affichage_texte_3400.Visible = False
                affichage_texte4_1216.Visible = False
                affichage_texte4_1221.Visible = False

                aff_sigmaF1_arith_min.Visible = False
                aff_sigmaF1_moy.Visible = False
                aff_sigmaF1_arith_max.Visible = False

                aff_sigmaF2_arith_min.Visible = False
                aff_sigmaF2_moy.Visible = False
                aff_sigmaF2_arith_max.Visible = False
            ' gauche uses the EXTER diagrams and captions but hides the epsA, gs and jrap rows.
            ' The epsG row keeps its earlier visibility.
            Case "gauche"

                PictureBox1.Image = My.Resources.POSITION_EXTREME_EXTER
                PictureBox2.Image = My.Resources.POSITION_POLARISE_EXTER
                RbtGraph_Conduite.Text = texte_objets(3060)
                affichage_texte1_3020.Text = texte_objets(3020)
                affichage_texte3_3755.Visible = False
                affichage_texte3_1_3755.Visible = False
                aff_dilatation_3.Visible = False

                affichage_texte3_3760.Visible = False
                affichage_texte3_1_3760.Visible = False
                aff_reprise_humidite_3_RH50.Visible = False


                affichage_texte3_3790.Visible = False
                affichage_texte3_1_3790.Visible = False
                aff_reprise_humidite_3_RH100.Visible = False

                GroupBox1_0.Top = 10
                GroupBox1_0.Left = (TabControl1.Width / 2) - (GroupBox1_0.Width / 2)
                GroupBox1_2.Left = TabControl1.Width - (GroupBox1_2.Width + 10)

                GroupBox1_3.Visible = False

                Panel3_2.Visible = False
                Panel4_2.Visible = False

                affichage_texte_3056.Visible = False
                aff_epsA_arith_min.Visible = False
                aff_epsA_stat_min.Visible = False
                aff_epsA_moy.Visible = False
                aff_epsA_stat_max.Visible = False
                aff_epsA_arith_max.Visible = False

                affichage_texte_3074.Visible = False
                affichage_texte3_1216.Visible = False
                affichage_texte3_1221.Visible = False

                aff_gs1_arith_min.Visible = False
                aff_gs2_arith_min.Visible = False
                aff_gs1_stat_min.Visible = False
                aff_gs2_stat_min.Visible = False
                aff_gs1_moy.Visible = False
                aff_gs2_moy.Visible = False
                aff_gs1_arith_max.Visible = False
                aff_gs2_arith_max.Visible = False
                aff_gs1_stat_max.Visible = False
                aff_gs2_stat_max.Visible = False

                affichage_texte_3078.Visible = False
                affichage_texte2_1216.Visible = False
                affichage_texte2_1221.Visible = False

                aff_jrap1_arith_min.Visible = False
                aff_jrap2_arith_min.Visible = False

                aff_jrap1_moy.Visible = False
                aff_jrap2_moy.Visible = False

                aff_jrap1_arith_max.Visible = False
                aff_jrap2_arith_max.Visible = False


            ' The epicycloidal case is the only one that shows the Couronne entries and the fourth
            ' group box. It puts back the index-3 rows that other types hide, so switching to this
            ' type restores them.
            Case "epicycloidal"
                PictureBox1.Image = My.Resources.POSITION_EXTREME_EXTER
                PictureBox2.Image = My.Resources.POSITION_POLARISE_EXTER
                RbtGraph_Conduite.Text = texte_objets(3060)
                affichage_texte1_3020.Text = texte_objets(3020)

                affichage_texte3_3755.Visible = True
                affichage_texte3_1_3755.Visible = True
                aff_dilatation_3.Visible = True

                affichage_texte3_3760.Visible = True
                affichage_texte3_1_3760.Visible = True
                aff_reprise_humidite_3_RH50.Visible = True

                affichage_texte3_3790.Visible = True
                affichage_texte3_1_3790.Visible = True
                aff_reprise_humidite_3_RH100.Visible = True


                ' GroupBox1_0 is stacked directly below GroupBox1_2 with no gap, using
                ' GroupBox1_2's current Top and Height, which this method never sets. For example,
                ' a Top of 10 and a Height of 180 put GroupBox1_0 at 190. GroupBox1_2 is centred,
                ' and GroupBox1_3 takes the right-aligned slot with the same 10-pixel margin.
                GroupBox1_0.Top = GroupBox1_2.Top + GroupBox1_2.Height + 0
                GroupBox1_0.Left = (TabControl1.Width / 2) - (GroupBox1_0.Width / 2)
                GroupBox1_2.Left = (TabControl1.Width / 2) - (GroupBox1_2.Width / 2)
                GroupBox1_3.Left = TabControl1.Width - (GroupBox1_3.Width + 10)

                GroupBox1_3.Visible = True
                Panel3_2.Visible = True
                Panel4_2.Visible = True

                ' Mode 1 shows the third-block rows, with the statistical min/max cells following
                ' CheckBox4. Mode 2 hides them all. Any other value leaves them as
                ' the earlier steps set them.
                If calcul_tolerance_train_epi = 1 Then
                    ' Mode 1 applies CheckBox4 directly instead of going through affiche_element1,
                    ' which by now holds the Button34 result.
                    aff_inter_stat_min.Visible = CheckBox4.Checked
                    aff_inter_stat_max.Visible = CheckBox4.Checked
                    affichage_texte_3074.Visible = True
                    affichage_texte3_1216.Visible = True
                    affichage_texte3_1221.Visible = True

                    aff_gs1_arith_min.Visible = True
                    aff_gs2_arith_min.Visible = True
                    aff_gs1_stat_min.Visible = CheckBox4.Checked
                    aff_gs2_stat_min.Visible = CheckBox4.Checked
                    aff_gs1_moy.Visible = True
                    aff_gs2_moy.Visible = True
                    aff_gs1_arith_max.Visible = True
                    aff_gs2_arith_max.Visible = True
                    aff_gs1_stat_max.Visible = CheckBox4.Checked
                    aff_gs2_stat_max.Visible = CheckBox4.Checked
                End If

                ' Mode 2 hides the whole gs row and the inter statistical cells whatever CheckBox4
                ' says.
                If calcul_tolerance_train_epi = 2 Then
                    aff_inter_stat_min.Visible = False
                    aff_inter_stat_max.Visible = False
                    affichage_texte_3074.Visible = False
                    affichage_texte3_1216.Visible = False
                    affichage_texte3_1221.Visible = False

                    aff_gs1_arith_min.Visible = False
                    aff_gs2_arith_min.Visible = False
                    aff_gs1_stat_min.Visible = False
                    aff_gs2_stat_min.Visible = False
                    aff_gs1_moy.Visible = False
                    aff_gs2_moy.Visible = False
                    aff_gs1_arith_max.Visible = False
                    aff_gs2_arith_max.Visible = False
                    aff_gs1_stat_max.Visible = False
                    aff_gs2_stat_max.Visible = False
                End If

        End Select

        ' Only the caption of the 3050 row title changes here, because its visibility was already
        ' set from Button34. inter and epicycloidal mode 2 use texte_objets(3051), while the other
        ' listed types and mode 1 use texte_objets(3050).
        Select Case type_engrenage

            Case "exter", "gauche", "roue-vis", "cremaillere", "conique"
                affichage_texte_3050.Text = texte_objets(3050)
            Case "inter"
                affichage_texte_3050.Text = texte_objets(3051)
            Case "epicycloidal"

                If calcul_tolerance_train_epi = 1 Then
                    affichage_texte_3050.Text = texte_objets(3050)
                End If

                ' Any mode other than 1 or 2 leaves the caption from the previous call unchanged.
                If calcul_tolerance_train_epi = 2 Then
                    affichage_texte_3050.Text = texte_objets(3051)
                End If

        End Select

    End Sub
End Class
