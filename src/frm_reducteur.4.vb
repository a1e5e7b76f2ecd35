' Fills the visible captions of this form's group boxes, buttons, labels and check box with
' entries of the shared texte_objets table, picked by fixed indices. For each of six stages it
' then reads the caption currently shown on that stage's drop-down button on MDIdenture and
' compares it with the captions of menu items 101 to 107 to choose which entries go into that
' stage's four direction labels. For three of those choices the value of element_moteur_ for the
' stage decides which of two labels gets which entry. The method only reads texte_objets,
' MDIdenture and element_moteur_, so they must be filled before it runs, and calling it again
' after any of them changes refreshes the display.
Partial Public Class frm_reducteur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites every caption on each call, so it can be called again at any time, for example
    ''' after texte_objets is reloaded or after a stage's drop-down choice changes, without leaving
    ''' stale text behind, apart from the cases noted below where a branch leaves a label untouched.
    ''' </summary>
    Public Sub affichage_texte()
        ' Any runtime error in one statement, such as an index outside the bounds of texte_objets
        ' or an object that does not exist yet, skips only that statement and execution continues
        ' with the next one; the failing control keeps its previous caption and nothing is
        ' reported to the caller.
        On Error Resume Next

        'affectation du texte pour les autres variables

        GroupBox_train_global.Text = texte_objets(1900)
        ' The six stage group boxes use consecutive indices, so stage n reads texte_objets(1910 +
        ' n); for example stage 3 reads 1913.
        GroupBox_etage_1.Text = texte_objets(1911)
        GroupBox_etage_2.Text = texte_objets(1912)
        GroupBox_etage_3.Text = texte_objets(1913)
        GroupBox_etage_4.Text = texte_objets(1914)
        GroupBox_etage_5.Text = texte_objets(1915)
        GroupBox_etage_6.Text = texte_objets(1916)
        ' The two command buttons read indices 2010 and 2020.
        Command11.Text = texte_objets(2010)
        Command12.Text = texte_objets(2020)
        ' For these labels the index passed to texte_objets is the same number that appears at the
        ' end of the control's name, so a new label of this kind is normally added with the
        ' matching index.
        affichage_texte0_3063.Text = texte_objets(3063)
        affichage_texte0_3125.Text = texte_objets(3125)
        affichage_texte0_3490.Text = texte_objets(3490)
        affichage_texte0_3491.Text = texte_objets(3491)
        affichage_texte0_3420.Text = texte_objets(3420)
        affichage_texte0_3437.Text = texte_objets(3437)
        affichage_texte0_1902.Text = texte_objets(1902)
        affichage_texte0_1904.Text = texte_objets(1903)
        affichage_texte0_1322.Text = texte_objets(1322)
        ' The check box caption comes from the same table as the labels, so it follows whatever
        ' text set texte_objets holds.
        chk_calcul_avec_rendement.Text = texte_objets(1906)
        ' Each caption here exists twice, with prefix 1 and prefix 2, and both copies read the
        ' same index, so the two copies always show identical text.
        affichage_texte1_3000.Text = texte_objets(3000)
        affichage_texte2_3000.Text = texte_objets(3000)
        affichage_texte1_3062.Text = texte_objets(3062)
        affichage_texte2_3062.Text = texte_objets(3062)
        affichage_texte1_3128.Text = texte_objets(3128)
        affichage_texte2_3128.Text = texte_objets(3128)
        affichage_texte1_3490.Text = texte_objets(3490)
        affichage_texte2_3490.Text = texte_objets(3490)
        affichage_texte1_3420.Text = texte_objets(3420)
        affichage_texte2_3420.Text = texte_objets(3420)
        affichage_texte1_3440.Text = texte_objets(3440)
        affichage_texte2_3440.Text = texte_objets(3440)
        affichage_texte1_3437.Text = texte_objets(3437)
        affichage_texte2_3437.Text = texte_objets(3437)
        ' The six per-stage labels ending in 1219 all read entry 1219, giving every stage the same
        ' heading.
        affichage_texte_1_1219.Text = texte_objets(1219)
        affichage_texte_2_1219.Text = texte_objets(1219)
        affichage_texte_3_1219.Text = texte_objets(1219)
        affichage_texte_4_1219.Text = texte_objets(1219)
        affichage_texte_5_1219.Text = texte_objets(1219)
        affichage_texte_6_1219.Text = texte_objets(1219)
        ' Captions for the input value and output value labels.
        valeur_en_entree.Text = texte_objets(2660)
        valeur_en_sortie.Text = texte_objets(2670)

        ' Each stage has four entry and exit labels: the first two read indices 1902 and 1903 and
        ' the last two are set to an empty string, so any earlier text in columns 3 and 4 is
        ' cleared on every call. The same pattern repeats for stages 2 to 6 below.
        aff_entree_sortie_11.Text = texte_objets(1902)
        aff_entree_sortie_12.Text = texte_objets(1903)
        aff_entree_sortie_13.Text = ""
        aff_entree_sortie_14.Text = ""

        ' Stage 2 entry and exit labels, same indices as stage 1.
        aff_entree_sortie_21.Text = texte_objets(1902)
        aff_entree_sortie_22.Text = texte_objets(1903)
        aff_entree_sortie_23.Text = ""
        aff_entree_sortie_24.Text = ""

        ' Stage 3 entry and exit labels, same indices as stage 1.
        aff_entree_sortie_31.Text = texte_objets(1902)
        aff_entree_sortie_32.Text = texte_objets(1903)
        aff_entree_sortie_33.Text = ""
        aff_entree_sortie_34.Text = ""

        ' Stage 4 entry and exit labels.
        aff_entree_sortie_41.Text = texte_objets(1902)
        aff_entree_sortie_42.Text = texte_objets(1903)
        aff_entree_sortie_43.Text = ""
        aff_entree_sortie_44.Text = ""

        ' Stage 5 entry and exit labels.
        aff_entree_sortie_51.Text = texte_objets(1902)
        aff_entree_sortie_52.Text = texte_objets(1903)
        aff_entree_sortie_53.Text = ""
        aff_entree_sortie_54.Text = ""

        ' Stage 6 entry and exit labels, the last of the fixed captions before the stage-dependent
        ' ones.
        aff_entree_sortie_61.Text = texte_objets(1902)
        aff_entree_sortie_62.Text = texte_objets(1903)
        aff_entree_sortie_63.Text = ""
        aff_entree_sortie_64.Text = ""

        'sens de rotation entree et sortie de tous les etages
        Select Case MDIdenture.ToolStripDropDownButton100.Text
            ' The drop-down button's caption is compared as a string with each menu item caption
            ' in turn and the first equal one wins, so two items with the same caption always take
            ' the earlier branch; if the button shows text that matches none of them, no branch
            ' runs and all four stage 1 direction labels keep their previous text.
            Case MDIdenture.ToolStripMenuItem101.Text
                affichage_texte_1_1216.Text = texte_objets(1216)
                affichage_texte_1_1221.Text = texte_objets(1221)
                affichage_texte_1_1222.Text = ""
                affichage_texte_1_1218.Text = ""
            ' With menu item 102, element_moteur_(1) picks the order of entries 1216 and 1222
            ' across the first two labels: 1 puts 1216 first, 2 puts 1222 first. Any other value
            ' matches neither case, so those two labels keep their old text while the last two are
            ' still cleared below.
            Case MDIdenture.ToolStripMenuItem102.Text
                Select Case element_moteur_(1)
                    Case 1
                        affichage_texte_1_1216.Text = texte_objets(1216)
                        affichage_texte_1_1221.Text = texte_objets(1222)
                    Case 2
                        affichage_texte_1_1216.Text = texte_objets(1222)
                        affichage_texte_1_1221.Text = texte_objets(1216)
                End Select
                ' The two extra labels are cleared in every branch except the one for menu item
                ' 107, so they only show text for that choice.
                affichage_texte_1_1222.Text = ""
                affichage_texte_1_1218.Text = ""
            ' Menu item 103 pairs entries 1227 and 1221; for example with element_moteur_(1) equal
            ' to 2 the label ending 1216 shows entry 1221 and the label ending 1221 shows entry
            ' 1227.
            Case MDIdenture.ToolStripMenuItem103.Text
                Select Case element_moteur_(1)
                    Case 1
                        affichage_texte_1_1216.Text = texte_objets(1227)
                        affichage_texte_1_1221.Text = texte_objets(1221)
                    Case 2
                        affichage_texte_1_1216.Text = texte_objets(1221)
                        affichage_texte_1_1221.Text = texte_objets(1227)
                End Select
                affichage_texte_1_1222.Text = ""
                affichage_texte_1_1218.Text = ""
            ' Menu items 104 and 105 give exactly the same result as item 101 and do not look at
            ' element_moteur_.
            Case MDIdenture.ToolStripMenuItem104.Text
                affichage_texte_1_1216.Text = texte_objets(1216)
                affichage_texte_1_1221.Text = texte_objets(1221)
                affichage_texte_1_1222.Text = ""
                affichage_texte_1_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem105.Text
                affichage_texte_1_1216.Text = texte_objets(1216)
                affichage_texte_1_1221.Text = texte_objets(1221)
                affichage_texte_1_1222.Text = ""
                affichage_texte_1_1218.Text = ""
            ' Menu item 106 pairs entries 1225 and 1216, and here value 1 puts the other entry
            ' (1225) first, the reverse of the order used for item 102 where value 1 puts 1216
            ' first.
            Case MDIdenture.ToolStripMenuItem106.Text
                Select Case element_moteur_(1)
                    Case 1
                        affichage_texte_1_1216.Text = texte_objets(1225)
                        affichage_texte_1_1221.Text = texte_objets(1216)
                    Case 2
                        affichage_texte_1_1216.Text = texte_objets(1216)
                        affichage_texte_1_1221.Text = texte_objets(1225)
                End Select
                affichage_texte_1_1222.Text = ""
                affichage_texte_1_1218.Text = ""
            ' Menu item 107 is the only branch that fills all four labels, using entries 1216,
            ' 1217, 1222 and 1218, and it does not depend on element_moteur_.
            Case MDIdenture.ToolStripMenuItem107.Text
                affichage_texte_1_1216.Text = texte_objets(1216)
                affichage_texte_1_1221.Text = texte_objets(1217)
                affichage_texte_1_1222.Text = texte_objets(1222)
                affichage_texte_1_1218.Text = texte_objets(1218)
        End Select

        ' Stage 2 repeats the stage 1 table exactly, but reads ToolStripDropDownButton200 and
        ' element_moteur_(2) and writes the labels with prefix 2; each stage is decided
        ' independently of the others.
        Select Case MDIdenture.ToolStripDropDownButton200.Text
            Case MDIdenture.ToolStripMenuItem101.Text
                affichage_texte_2_1216.Text = texte_objets(1216)
                affichage_texte_2_1221.Text = texte_objets(1221)
                affichage_texte_2_1222.Text = ""
                affichage_texte_2_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem102.Text
                ' As for stage 1, a value of element_moteur_(2) other than 1 or 2 leaves these two
                ' labels unchanged.
                Select Case element_moteur_(2)
                    Case 1
                        affichage_texte_2_1216.Text = texte_objets(1216)
                        affichage_texte_2_1221.Text = texte_objets(1222)
                    Case 2
                        affichage_texte_2_1216.Text = texte_objets(1222)
                        affichage_texte_2_1221.Text = texte_objets(1216)
                End Select
                affichage_texte_2_1222.Text = ""
                affichage_texte_2_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem103.Text
                Select Case element_moteur_(2)
                    Case 1
                        affichage_texte_2_1216.Text = texte_objets(1227)
                        affichage_texte_2_1221.Text = texte_objets(1221)
                    Case 2
                        affichage_texte_2_1216.Text = texte_objets(1221)
                        affichage_texte_2_1221.Text = texte_objets(1227)
                End Select
                affichage_texte_2_1222.Text = ""
                affichage_texte_2_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem104.Text
                affichage_texte_2_1216.Text = texte_objets(1216)
                affichage_texte_2_1221.Text = texte_objets(1221)
                affichage_texte_2_1222.Text = ""
                affichage_texte_2_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem105.Text
                affichage_texte_2_1216.Text = texte_objets(1216)
                affichage_texte_2_1221.Text = texte_objets(1221)
                affichage_texte_2_1222.Text = ""
                affichage_texte_2_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem106.Text
                Select Case element_moteur_(2)
                    Case 1
                        affichage_texte_2_1216.Text = texte_objets(1225)
                        affichage_texte_2_1221.Text = texte_objets(1216)
                    Case 2
                        affichage_texte_2_1216.Text = texte_objets(1216)
                        affichage_texte_2_1221.Text = texte_objets(1225)
                End Select
                affichage_texte_2_1222.Text = ""
                affichage_texte_2_1218.Text = ""
            ' Stage 2 branch for item 107, filling all four labels.
            Case MDIdenture.ToolStripMenuItem107.Text
                affichage_texte_2_1216.Text = texte_objets(1216)
                affichage_texte_2_1221.Text = texte_objets(1217)
                affichage_texte_2_1222.Text = texte_objets(1222)
                affichage_texte_2_1218.Text = texte_objets(1218)
        End Select

        ' Stage 3 uses ToolStripDropDownButton300 and element_moteur_(3) with the same mapping
        ' from menu item to entries.
        Select Case MDIdenture.ToolStripDropDownButton300.Text
            Case MDIdenture.ToolStripMenuItem101.Text
                affichage_texte_3_1216.Text = texte_objets(1216)
                affichage_texte_3_1221.Text = texte_objets(1221)
                affichage_texte_3_1222.Text = ""
                affichage_texte_3_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem102.Text
                Select Case element_moteur_(3)
                    Case 1
                        affichage_texte_3_1216.Text = texte_objets(1216)
                        affichage_texte_3_1221.Text = texte_objets(1222)
                    Case 2
                        affichage_texte_3_1216.Text = texte_objets(1222)
                        affichage_texte_3_1221.Text = texte_objets(1216)
                End Select
                affichage_texte_3_1222.Text = ""
                affichage_texte_3_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem103.Text
                ' Same 1227 and 1221 swap as in stage 1, driven by element_moteur_(3).
                Select Case element_moteur_(3)
                    Case 1
                        affichage_texte_3_1216.Text = texte_objets(1227)
                        affichage_texte_3_1221.Text = texte_objets(1221)
                    Case 2
                        affichage_texte_3_1216.Text = texte_objets(1221)
                        affichage_texte_3_1221.Text = texte_objets(1227)
                End Select
                affichage_texte_3_1222.Text = ""
                affichage_texte_3_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem104.Text
                affichage_texte_3_1216.Text = texte_objets(1216)
                affichage_texte_3_1221.Text = texte_objets(1221)
                affichage_texte_3_1222.Text = ""
                affichage_texte_3_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem105.Text
                affichage_texte_3_1216.Text = texte_objets(1216)
                affichage_texte_3_1221.Text = texte_objets(1221)
                affichage_texte_3_1222.Text = ""
                affichage_texte_3_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem106.Text
                Select Case element_moteur_(3)
                    Case 1
                        affichage_texte_3_1216.Text = texte_objets(1225)
                        affichage_texte_3_1221.Text = texte_objets(1216)
                    Case 2
                        affichage_texte_3_1216.Text = texte_objets(1216)
                        affichage_texte_3_1221.Text = texte_objets(1225)
                End Select
                affichage_texte_3_1222.Text = ""
                affichage_texte_3_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem107.Text
                affichage_texte_3_1216.Text = texte_objets(1216)
                affichage_texte_3_1221.Text = texte_objets(1217)
                affichage_texte_3_1222.Text = texte_objets(1222)
                affichage_texte_3_1218.Text = texte_objets(1218)
        End Select

        ' Stage 4 uses ToolStripDropDownButton400 and element_moteur_(4); a change to the mapping
        ' in one stage has to be repeated in all six blocks to keep the stages consistent.
        Select Case MDIdenture.ToolStripDropDownButton400.Text
            Case MDIdenture.ToolStripMenuItem101.Text
                affichage_texte_4_1216.Text = texte_objets(1216)
                affichage_texte_4_1221.Text = texte_objets(1221)
                affichage_texte_4_1222.Text = ""
                affichage_texte_4_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem102.Text
                Select Case element_moteur_(4)
                    Case 1
                        affichage_texte_4_1216.Text = texte_objets(1216)
                        affichage_texte_4_1221.Text = texte_objets(1222)
                    Case 2
                        affichage_texte_4_1216.Text = texte_objets(1222)
                        affichage_texte_4_1221.Text = texte_objets(1216)
                End Select
                affichage_texte_4_1222.Text = ""
                affichage_texte_4_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem103.Text
                Select Case element_moteur_(4)
                    Case 1
                        affichage_texte_4_1216.Text = texte_objets(1227)
                        affichage_texte_4_1221.Text = texte_objets(1221)
                    Case 2
                        affichage_texte_4_1216.Text = texte_objets(1221)
                        affichage_texte_4_1221.Text = texte_objets(1227)
                End Select
                affichage_texte_4_1222.Text = ""
                affichage_texte_4_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem104.Text
                affichage_texte_4_1216.Text = texte_objets(1216)
                affichage_texte_4_1221.Text = texte_objets(1221)
                affichage_texte_4_1222.Text = ""
                affichage_texte_4_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem105.Text
                affichage_texte_4_1216.Text = texte_objets(1216)
                affichage_texte_4_1221.Text = texte_objets(1221)
                affichage_texte_4_1222.Text = ""
                affichage_texte_4_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem106.Text
                ' Same reversed 1225 and 1216 order as stage 1 item 106.
                Select Case element_moteur_(4)
                    Case 1
                        affichage_texte_4_1216.Text = texte_objets(1225)
                        affichage_texte_4_1221.Text = texte_objets(1216)
                    Case 2
                        affichage_texte_4_1216.Text = texte_objets(1216)
                        affichage_texte_4_1221.Text = texte_objets(1225)
                End Select
                affichage_texte_4_1222.Text = ""
                affichage_texte_4_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem107.Text
                affichage_texte_4_1216.Text = texte_objets(1216)
                affichage_texte_4_1221.Text = texte_objets(1217)
                affichage_texte_4_1222.Text = texte_objets(1222)
                affichage_texte_4_1218.Text = texte_objets(1218)
        End Select

        ' Stage 5 uses ToolStripDropDownButton500 and element_moteur_(5).
        Select Case MDIdenture.ToolStripDropDownButton500.Text
            Case MDIdenture.ToolStripMenuItem101.Text
                affichage_texte_5_1216.Text = texte_objets(1216)
                affichage_texte_5_1221.Text = texte_objets(1221)
                affichage_texte_5_1222.Text = ""
                affichage_texte_5_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem102.Text
                Select Case element_moteur_(5)
                    Case 1
                        affichage_texte_5_1216.Text = texte_objets(1216)
                        affichage_texte_5_1221.Text = texte_objets(1222)
                    Case 2
                        affichage_texte_5_1216.Text = texte_objets(1222)
                        affichage_texte_5_1221.Text = texte_objets(1216)
                End Select
                affichage_texte_5_1222.Text = ""
                affichage_texte_5_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem103.Text
                Select Case element_moteur_(5)
                    Case 1
                        affichage_texte_5_1216.Text = texte_objets(1227)
                        affichage_texte_5_1221.Text = texte_objets(1221)
                    Case 2
                        affichage_texte_5_1216.Text = texte_objets(1221)
                        affichage_texte_5_1221.Text = texte_objets(1227)
                End Select
                affichage_texte_5_1222.Text = ""
                affichage_texte_5_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem104.Text
                affichage_texte_5_1216.Text = texte_objets(1216)
                affichage_texte_5_1221.Text = texte_objets(1221)
                affichage_texte_5_1222.Text = ""
                affichage_texte_5_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem105.Text
                affichage_texte_5_1216.Text = texte_objets(1216)
                affichage_texte_5_1221.Text = texte_objets(1221)
                affichage_texte_5_1222.Text = ""
                affichage_texte_5_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem106.Text
                Select Case element_moteur_(5)
                    Case 1
                        affichage_texte_5_1216.Text = texte_objets(1225)
                        affichage_texte_5_1221.Text = texte_objets(1216)
                    Case 2
                        affichage_texte_5_1216.Text = texte_objets(1216)
                        affichage_texte_5_1221.Text = texte_objets(1225)
                End Select
                affichage_texte_5_1222.Text = ""
                affichage_texte_5_1218.Text = ""
            ' Stage 5 branch for item 107, the only one showing entries 1222 and 1218 in the extra
            ' labels.
            Case MDIdenture.ToolStripMenuItem107.Text
                affichage_texte_5_1216.Text = texte_objets(1216)
                affichage_texte_5_1221.Text = texte_objets(1217)
                affichage_texte_5_1222.Text = texte_objets(1222)
                affichage_texte_5_1218.Text = texte_objets(1218)
        End Select

        ' Stage 6 uses ToolStripDropDownButton600 and element_moteur_(6), the highest stage index
        ' this method reads from element_moteur_.
        Select Case MDIdenture.ToolStripDropDownButton600.Text
            Case MDIdenture.ToolStripMenuItem101.Text
                affichage_texte_6_1216.Text = texte_objets(1216)
                affichage_texte_6_1221.Text = texte_objets(1221)
                affichage_texte_6_1222.Text = ""
                affichage_texte_6_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem102.Text
                Select Case element_moteur_(6)
                    Case 1
                        affichage_texte_6_1216.Text = texte_objets(1216)
                        affichage_texte_6_1221.Text = texte_objets(1222)
                    Case 2
                        affichage_texte_6_1216.Text = texte_objets(1222)
                        affichage_texte_6_1221.Text = texte_objets(1216)
                End Select
                affichage_texte_6_1222.Text = ""
                affichage_texte_6_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem103.Text
                Select Case element_moteur_(6)
                    Case 1
                        affichage_texte_6_1216.Text = texte_objets(1227)
                        affichage_texte_6_1221.Text = texte_objets(1221)
                    Case 2
                        affichage_texte_6_1216.Text = texte_objets(1221)
                        affichage_texte_6_1221.Text = texte_objets(1227)
                End Select
                affichage_texte_6_1222.Text = ""
                affichage_texte_6_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem104.Text
                affichage_texte_6_1216.Text = texte_objets(1216)
                affichage_texte_6_1221.Text = texte_objets(1221)
                affichage_texte_6_1222.Text = ""
                affichage_texte_6_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem105.Text
                affichage_texte_6_1216.Text = texte_objets(1216)
                affichage_texte_6_1221.Text = texte_objets(1221)
                affichage_texte_6_1222.Text = ""
                affichage_texte_6_1218.Text = ""
            Case MDIdenture.ToolStripMenuItem106.Text
                ' Value 1 of element_moteur_(6) shows entry 1225 first and 1216 second; value 2
                ' reverses them.
                Select Case element_moteur_(6)
                    Case 1
                        affichage_texte_6_1216.Text = texte_objets(1225)
                        affichage_texte_6_1221.Text = texte_objets(1216)
                    Case 2
                        affichage_texte_6_1216.Text = texte_objets(1216)
                        affichage_texte_6_1221.Text = texte_objets(1225)
                End Select
                affichage_texte_6_1222.Text = ""
                affichage_texte_6_1218.Text = ""
            ' Last branch: stage 6 with item 107 fills all four labels, after which the method
            ' ends with every fixed caption and each matched stage refreshed.
            Case MDIdenture.ToolStripMenuItem107.Text
                affichage_texte_6_1216.Text = texte_objets(1216)
                affichage_texte_6_1221.Text = texte_objets(1217)
                affichage_texte_6_1222.Text = texte_objets(1222)
                affichage_texte_6_1218.Text = texte_objets(1218)
        End Select
    End Sub
End Class
