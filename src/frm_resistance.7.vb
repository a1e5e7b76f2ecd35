Option Strict Off
Option Explicit On

Partial Friend Class frm_resistance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the strength window in passes, as the element forms do: icon and column headings,
    ''' then every field shown, then the result panel and the fields of the gear type, then the
    ''' input/output roles of the elements, and basic or expert mode last. The result panels 30
    ''' (cylindrical), 40 (worm) and 50 (bevel) share one position (see Load), so exactly one of
    ''' them is shown. The VDI 2736 fields of Panel30 belong to CheckBox6 and are never set here.
    ''' </summary>
    Public Sub affichage_elements()

        'Affichage de l'icône
        image_icone.Image = MDIdenture.ToolStripButtonAccueilResistance.Image

        'Intitulés des colonnes : les noms des éléments sont ceux des boutons de l'accueil, qui
        'suivent le type d'engrenage (crémaillère, vis, satellite, couronne, porte-satellites)
        affichage_texte_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte1_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte1_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte2_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte2_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte3_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
        affichage_texte3_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        ' Third and fourth columns of the epicyclic train: ring and planet carrier (the housing
        ' button carries the planet carrier's name in epicyclic mode); the second mesh is planet /
        ' ring.
        affichage_texte_1222.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text
        affichage_texte_1218.Text = MDIdenture.ToolStripButtonAccueilCarter.Text
        affichage_texte1_1217.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
        affichage_texte1_1222.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

        'Affichage des données générales
        Panel20.Visible = True
        Panel21.Visible = True
        aff_entree_sortie_1.Visible = True
        aff_entree_sortie_2.Visible = True
        aff_w1.Visible = True
        aff_w2.Visible = True
        aff_C1.Visible = True
        aff_C2.Visible = True
        aff_nb_cycles1.Visible = True
        aff_nb_cycles2.Visible = True
        aff_NbTours1.Visible = True
        aff_NbTours2.Visible = True
        aff_Ft_1_2.Visible = True
        aff_Ft_2_3.Visible = True
        aff_E1.Visible = True
        aff_E2.Visible = True
        aff_puissance.Visible = True

        'Epaisseur de jante
        affichage_texte_3442.Visible = True
        affichage_texte1_3442.Visible = True
        aff_ep_jante1.Visible = True
        aff_ep_jante2.Visible = True
        aff_ep_jante3.Visible = True
        information1.Visible = True
        CheckBox2.Visible = True

        'Contraintes des engrenages cylindriques (hors champs VDI 2736, tenus par CheckBox6)
        Panel30.Visible = True
        Panel31.Visible = True
        aff_sigmaH0_NF_ISO_epi.Visible = True
        affichage_texte_3448.Visible = True
        affichage_texte1_3448.Visible = True
        aff_sigmaF0_1_DR.Visible = True
        aff_sigmaF0_2_DR.Visible = True
        aff_sigmaF0_2epi_DR.Visible = True
        aff_sigmaF0_3epi_DR.Visible = True

        'Contraintes de la roue et vis
        Panel40.Visible = True
        affichage_texte_3520.Visible = True
        affichage_texte1_3520.Visible = True
        aff_contrainte_tho_F_DR.Visible = True
        affichage_texte_3530.Visible = True
        affichage_texte1_3530.Visible = True
        aff_t.Visible = True

        'Contraintes des engrenages coniques
        Panel50.Visible = True
        affichage_texte_4542.Visible = True
        affichage_texte1_4542.Visible = True
        aff_sigmaF0_1_DR_conique.Visible = True
        aff_sigmaF0_2_DR_conique.Visible = True
        affichage_texte_4500.Visible = True
        affichage_texte1_4500.Visible = True
        aff_Rm1.Visible = True
        aff_Rm2.Visible = True
        affichage_texte_4510.Visible = True
        affichage_texte1_4510.Visible = True
        aff_Mmoyen.Visible = True

        ' One result panel per type, as calcul_engrenage fills them: Panel30 from the cylindrical
        ' kernel, Panel40 with the worm wheel results, Panel50 from calcul_conique. calcul_gauche
        ' computes no stress, so crossed helical gears keep only the general data.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "epicycloidal"
                Panel40.Visible = False
                Panel50.Visible = False
            Case "roue-vis"
                Panel30.Visible = False
                Panel50.Visible = False
            Case "conique"
                Panel30.Visible = False
                Panel40.Visible = False
            Case "gauche"
                Panel30.Visible = False
                Panel40.Visible = False
                Panel50.Visible = False
        End Select

        ' The third and fourth elements (ring and planet carrier), the second mesh force, the
        ' ring's rim and the planet / ring stresses exist only in an epicyclic train.
        If type_engrenage <> "epicycloidal" Then
            Panel21.Visible = False
            aff_Ft_2_3.Visible = False
            aff_ep_jante3.Visible = False
            Panel31.Visible = False
            aff_sigmaH0_NF_ISO_epi.Visible = False
        End If

        ' The rim thickness is judged and proposed by calculEpJante only for these types; the
        ' bevel calculation takes no rim factor and the worm and crossed types have none.
        Select Case type_engrenage
            Case "roue-vis", "conique", "gauche"
                affichage_texte_3442.Visible = False
                affichage_texte1_3442.Visible = False
                aff_ep_jante1.Visible = False
                aff_ep_jante2.Visible = False
                aff_ep_jante3.Visible = False
                information1.Visible = False
                CheckBox2.Visible = False
        End Select

        'Eléments menant, mené et fixe
        ' Same texts and colours as the reducer window: 1902 input in red, 1903 output in blue,
        ' 1904 fixed in black. A box drawn in black opens no value panel (AfficherBoiteChoixValeurs),
        ' so the fixed element and the planet, whose values cannot be imposed, are drawn in black.
        aff_w1.ForeColor = Color.Blue : aff_C1.ForeColor = Color.Blue : aff_NbTours1.ForeColor = Color.Blue
        aff_w2.ForeColor = Color.Blue : aff_C2.ForeColor = Color.Blue : aff_NbTours2.ForeColor = Color.Blue
        aff_w3.ForeColor = Color.Blue : aff_C3.ForeColor = Color.Blue : aff_NbTours3.ForeColor = Color.Blue
        aff_w4.ForeColor = Color.Blue : aff_C4.ForeColor = Color.Blue : aff_NbTours4.ForeColor = Color.Blue

        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "conique", "gauche"
                Select Case element_moteur
                    Case 1
                        aff_entree_sortie_1.Text = texte_objets(1902)
                        aff_entree_sortie_2.Text = texte_objets(1903)
                    Case 2
                        aff_entree_sortie_1.Text = texte_objets(1903)
                        aff_entree_sortie_2.Text = texte_objets(1902)
                End Select
                aff_entree_sortie_3.Text = ""
                aff_entree_sortie_4.Text = ""

            Case "epicycloidal"
                ' Element codes: 1 sun pinion (column 1), 2 planet carrier (column 4), 3 ring
                ' (column 3). The planet (column 2) is neither input, output nor fixed.
                aff_entree_sortie_2.Text = ""
                aff_w2.ForeColor = Color.Black : aff_C2.ForeColor = Color.Black : aff_NbTours2.ForeColor = Color.Black
                Select Case element_fixe_epicycloidal
                    Case 1
                        aff_entree_sortie_1.Text = texte_objets(1904)
                        aff_w1.ForeColor = Color.Black : aff_C1.ForeColor = Color.Black : aff_NbTours1.ForeColor = Color.Black
                        Select Case element_moteur_epicycloidal
                            Case 2
                                aff_entree_sortie_3.Text = texte_objets(1903)
                                aff_entree_sortie_4.Text = texte_objets(1902)
                            Case 3
                                aff_entree_sortie_3.Text = texte_objets(1902)
                                aff_entree_sortie_4.Text = texte_objets(1903)
                        End Select
                    Case 2
                        aff_entree_sortie_4.Text = texte_objets(1904)
                        aff_w4.ForeColor = Color.Black : aff_C4.ForeColor = Color.Black : aff_NbTours4.ForeColor = Color.Black
                        Select Case element_moteur_epicycloidal
                            Case 1
                                aff_entree_sortie_1.Text = texte_objets(1902)
                                aff_entree_sortie_3.Text = texte_objets(1903)
                            Case 3
                                aff_entree_sortie_1.Text = texte_objets(1903)
                                aff_entree_sortie_3.Text = texte_objets(1902)
                        End Select
                    Case 3
                        aff_entree_sortie_3.Text = texte_objets(1904)
                        aff_w3.ForeColor = Color.Black : aff_C3.ForeColor = Color.Black : aff_NbTours3.ForeColor = Color.Black
                        Select Case element_moteur_epicycloidal
                            Case 1
                                aff_entree_sortie_1.Text = texte_objets(1902)
                                aff_entree_sortie_4.Text = texte_objets(1903)
                            Case 2
                                aff_entree_sortie_1.Text = texte_objets(1903)
                                aff_entree_sortie_4.Text = texte_objets(1902)
                        End Select
                End Select
        End Select

        For Each etiquette As Label In New Label() {aff_entree_sortie_1, aff_entree_sortie_2, aff_entree_sortie_3, aff_entree_sortie_4}
            Select Case etiquette.Text
                Case texte_objets(1902)
                    etiquette.ForeColor = Color.Red
                Case texte_objets(1903)
                    etiquette.ForeColor = Color.Blue
                Case texte_objets(1904)
                    etiquette.ForeColor = Color.Black
            End Select
        Next

        ' Runs last so that mode has the final say. Expert mode adds the stresses computed with
        ' the real root form (DR) and, as the element forms do for the virtual bevel gear, the
        ' intermediate values: bevel mean radius and mean module, number of worm wheel teeth in
        ' shear. Fields already hidden with their panel stay out of sight either way.
        affichage_texte_3448.Visible = basic_expert
        affichage_texte1_3448.Visible = basic_expert
        aff_sigmaF0_1_DR.Visible = basic_expert
        aff_sigmaF0_2_DR.Visible = basic_expert
        aff_sigmaF0_2epi_DR.Visible = basic_expert
        aff_sigmaF0_3epi_DR.Visible = basic_expert

        affichage_texte_3520.Visible = basic_expert
        affichage_texte1_3520.Visible = basic_expert
        aff_contrainte_tho_F_DR.Visible = basic_expert
        affichage_texte_3530.Visible = basic_expert
        affichage_texte1_3530.Visible = basic_expert
        aff_t.Visible = basic_expert

        affichage_texte_4542.Visible = basic_expert
        affichage_texte1_4542.Visible = basic_expert
        aff_sigmaF0_1_DR_conique.Visible = basic_expert
        aff_sigmaF0_2_DR_conique.Visible = basic_expert
        affichage_texte_4500.Visible = basic_expert
        affichage_texte1_4500.Visible = basic_expert
        aff_Rm1.Visible = basic_expert
        aff_Rm2.Visible = basic_expert
        affichage_texte_4510.Visible = basic_expert
        affichage_texte1_4510.Visible = basic_expert
        aff_Mmoyen.Visible = basic_expert

    End Sub

End Class
