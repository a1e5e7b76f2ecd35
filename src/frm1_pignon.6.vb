' Keeps the pinion form's tooth-shape choices, field checks and pop-up boxes in step with shared
' gear data. The tip and root shapes live in the shared codes FormeTete1 and FormePied1, and the
' lists show them as texts from texte_objets. parametrage_formes_dents must fill the lists before
' it sets their text. Each change of selection writes the code back, shows or hides the related
' inputs, and reruns entree_donnee_2. Other handlers route Enter and Escape to box routines, hand
' dragging to MDIdenture, record the driving element per stage, and switch the ISO 53 mode.
Option Strict Off
Option Explicit On
Partial Friend Class frm1_pignon
	Inherits System.Windows.Forms.Form
	
#Region "Fenêtres Windows Form Designer generated code "
#End Region 
	
	''' <summary>
	''' Rebuilds both shape lists for the current type_engrenage and then shows the stored shape
	''' code as its list text.
	''' </summary>
	Private Sub parametrage_formes_dents()
		'Choix des formes de dents
		aff_formeTete1.Items.Clear()
		aff_formePied1.Items.Clear()
		Select Case type_engrenage
			Case "exter", "inter", "gauche", "epicycloidal"
				aff_formeTete1.Items.Add((texte_objets(2272)))
				aff_formeTete1.Items.Add((texte_objets(2274)))
				aff_formeTete1.Items.Add((texte_objets(2276)))
				aff_formePied1.Items.Add((texte_objets(2282)))
				aff_formePied1.Items.Add((texte_objets(2284)))
				aff_formePied1.Items.Add((texte_objets(2286)))
			Case "roue-vis", "cremaillere", "conique"
				' The worm wheel, rack and bevel types offer only two shapes. A stored chanfrein
				' or trocoide is folded back to rayon so the text set below matches a listed item.
				If FormeTete1 = "chanfrein" Then FormeTete1 = "rayon"
				If FormePied1 = "trocoide" Then FormePied1 = "rayon"
				aff_formeTete1.Items.Add((texte_objets(2272)))
				aff_formeTete1.Items.Add((texte_objets(2276)))
				aff_formePied1.Items.Add((texte_objets(2282)))
				aff_formePied1.Items.Add((texte_objets(2286)))
		End Select
		'Affichage du choix des formes de dents
		Select Case FormeTete1
			' For a String, comparing with Nothing also matches an empty string. An unset tip
			' shape therefore becomes rayon.
			Case Is = Nothing
				FormeTete1 = "rayon"
				aff_formeTete1.Text = (texte_objets(2272))
			Case "rayon"
				aff_formeTete1.Text = (texte_objets(2272))
			Case "chanfrein"
				aff_formeTete1.Text = (texte_objets(2274))
			Case "vif"
				aff_formeTete1.Text = (texte_objets(2276))
		End Select
		' The root shape follows the same pattern: an unset or empty code defaults to rayon.
		Select Case FormePied1
			Case Is = Nothing
				FormePied1 = "rayon"
				aff_formePied1.Text = (texte_objets(2282))
			Case "rayon"
				aff_formePied1.Text = (texte_objets(2282))
			Case "trocoide"
				aff_formePied1.Text = (texte_objets(2284))
			Case "vif"
				aff_formePied1.Text = (texte_objets(2286))
		End Select
	End Sub
	''' <summary>
	''' Turns the chosen text back into a shape code. The tip radius box shows for rayon and
	''' chanfrein, the chamfer box only for chanfrein, and neither for vif.
	''' </summary>
	Private Sub affichage_formeTete1(ByVal sender As Object, ByVal e As EventArgs) Handles aff_formeTete1.SelectedIndexChanged
		Select Case aff_formeTete1.Text
			Case (texte_objets(2272))
				FormeTete1 = "rayon"
				aff_ra1.Visible = True
				aff_chTete1.Visible = False
			Case (texte_objets(2274))
				FormeTete1 = "chanfrein"
				aff_ra1.Visible = True
				aff_chTete1.Visible = True
			Case (texte_objets(2276))
				FormeTete1 = "vif"
				aff_ra1.Visible = False
				aff_chTete1.Visible = False
		End Select
		' Recomputes with the new shape so that the dependent results never show values from the
		' old one.
		entree_donnee_2(Nothing, New System.EventArgs())
	End Sub
	''' <summary>
	''' The root radius input is hidden only for a sharp root, vif. Rayon and trocoide both need it.
	''' </summary>
	Private Sub affichage_formePied1(ByVal sender As Object, ByVal e As EventArgs) Handles aff_formePied1.SelectedIndexChanged
		Select Case aff_formePied1.Text
			Case (texte_objets(2282))
				FormePied1 = "rayon"
				aff_rf1.Visible = True
			Case (texte_objets(2284))
				FormePied1 = "trocoide"
				aff_rf1.Visible = True
			Case (texte_objets(2286))
				FormePied1 = "vif"
				aff_rf1.Visible = False
		End Select
		entree_donnee_2(Nothing, New System.EventArgs())
	End Sub
	Private Sub ControleValeurNumerique(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff2_hf1.TextChanged, aff_hf_option.TextChanged, aff2_df1.TextChanged, aff2_ha1.TextChanged, aff2_da1.TextChanged, aff_x.TextChanged, aff_sn.TextChanged, aff_wkn.TextChanged, aff_Csx.TextChanged, aff_ha_option.TextChanged, aff_rf1_max.TextChanged, aff_sn_vis.TextChanged
		' Checks each listed box on every keystroke through F_ContValNum and keeps the result in
		' the shared valeur.
		valeur = calculs.F_ContValNum(sender.Text, sender)
	End Sub
	Private Sub aff_sta1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sta1.TextChanged
		' Reads the variable sta1, not the box text. For example, with module_n = 2 the limit is
		' 0.4, so 0.4 turns the box red and 0.41 turns it white.
		If sta1 <= 0.2 * module_n Then aff_sta1.BackColor = System.Drawing.Color.LightCoral
		If sta1 > 0.2 * module_n Then aff_sta1.BackColor = System.Drawing.Color.White
	End Sub
	''' <summary>
	''' Clicking any of these result boxes brings up message 4810.
	''' </summary>
	Private Sub erreurClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_At.Click, aff_db1.Click, aff_delta_1.Click, aff_delta_a1.Click, aff_delta_f1.Click, aff_k1.Click, aff_mt.Click, aff_pz1.Click, aff_Px.Click, aff_Rav1.Click, aff_Rbv1.Click, aff_Rpv1.Click, aff_sta1.Click, aff_Z1v.Click, aff_st1.Click, aff_teta_a1.Click, aff_teta_f1.Click, aff_wkt1.Click
		If sender.Name = aff_dp1.Name Then
			If type_engrenage = "cremaillere" Then
				Exit Sub
			Else
				MDIdenture.affichage_information("4810")
			End If
		Else
			MDIdenture.affichage_information("4810")
		End If
	End Sub
	''' <summary>
	''' Enter accepts a pop-up box and Escape closes it. The routine chosen is the one for the box
	''' that owns the focused field.
	''' </summary>
	Private Sub KeyReturn(ByVal sender As Object, ByVal eventArgs As KeyEventArgs) Handles aff_wkn.KeyDown, aff_sn_vis.KeyDown, aff_sn.KeyDown, aff_rf1_max.KeyDown, aff_rf1.KeyDown, aff_ra1.KeyDown, aff_nbkt.KeyDown, aff_nbkp1.KeyDown, aff_mn.KeyDown, aff_An.KeyDown, aff_Z1.KeyDown, aff_x.KeyDown, aff_b1.KeyDown, aff_beta.KeyDown, aff_Csx.KeyDown, aff2_hf1.KeyDown, aff2_ha1.KeyDown, aff2_df1.KeyDown, aff2_da1.KeyDown
		' Boxes that have no case here ignore both keys.
		Select Case eventArgs.KeyCode
			' Simple fields move on with a simulated Tab. Grouped fields run the Calculer or
			' Valider routine of their box.
			Case System.Windows.Forms.Keys.Enter
				'Valide la boite si les données sont correctes
				Select Case sender.Name
					Case aff_x.Name, aff_sn.Name, aff_wkn.Name
						CalculerBoiteDeport(Nothing, New System.EventArgs())
					Case aff_Csx.Name, aff_sn_vis.Name
						CalculerBoiteEpFilet(Nothing, New System.EventArgs())
					Case aff2_da1.Name, aff2_ha1.Name
						CalculerBoiteDtete(Nothing, New System.EventArgs())
					Case aff2_df1.Name, aff2_hf1.Name
						CalculerBoiteDpied(Nothing, New System.EventArgs())
					Case aff_rf1_max.Name
						ValiderBoiteRfMaxi(Nothing, New System.EventArgs())
					Case aff_Z1.Name, aff_mn.Name, aff_An.Name, aff_beta.Name, aff_ra1.Name, aff_rf1.Name, aff_b1.Name, aff_chTete1.Name, aff_nbkp1.Name, aff_nbkt.Name
						SendKeys.Send("{tab}")
				End Select
			' aff_rf1_max has no Escape case, so Escape leaves that box open.
			Case System.Windows.Forms.Keys.Escape
				'Ferme la boite si les données sont correctes
				Select Case sender.Name
					Case aff_x.Name, aff_sn.Name, aff_wkn.Name
						FermerBoiteDeport(Nothing, New System.EventArgs())
					Case aff_Csx.Name, aff_sn_vis.Name
						FermerBoiteEpFilet(Nothing, New System.EventArgs())
					Case aff2_da1.Name, aff2_ha1.Name
						FermerBoiteDtete(Nothing, New System.EventArgs())
					Case aff2_df1.Name, aff2_hf1.Name
						FermerBoiteDpied(Nothing, New System.EventArgs())
				End Select
		End Select
	End Sub
	''' <summary>
	''' Dragging for the six boxes goes to MDIdenture's shared routines, so every box moves the same
	''' way.
	''' </summary>
	Private Sub DeplaceObjet1__MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_hauteur_dent.MouseDown, choix_dtete.MouseDown, choix_dpied.MouseDown, choix_deport.MouseDown, choix_csx.MouseDown, choix_rf_max.MouseDown
		MDIdenture.DeplaceObjet_MouseDown(sender, e)
	End Sub
	Private Sub DeplaceObjet1__MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_hauteur_dent.MouseMove, choix_dtete.MouseMove, choix_dpied.MouseMove, choix_deport.MouseMove, choix_csx.MouseMove, choix_rf_max.MouseMove
		MDIdenture.DeplaceObjet_MouseMove(sender, e)
	End Sub
	Private Sub DeplaceObjet1__MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_hauteur_dent.MouseUp, choix_dtete.MouseUp, choix_dpied.MouseUp, choix_deport.MouseUp, choix_csx.MouseUp, choix_rf_max.MouseUp
		MDIdenture.DeplaceObjet_MouseUp(sender, e)
	End Sub
	''' <summary>
	''' A double-click on the tooth image acts like pressing the toolbar's trace element button.
	''' </summary>
	Private Sub image_dent1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles image_dent1.DoubleClick
		MDIdenture.mnuTraceElement(MDIdenture.ToolStripButtonAccueilTraceElement1, New System.EventArgs())
	End Sub
	''' <summary>
	''' Stores 1 or 2 in element_moteur_ for the stage named by No_etage_train. For example,
	''' "etage_3" with the second element chosen sets element_moteur_(3) = 2. A stage name outside
	''' etage_1 to etage_6 leaves the array unchanged.
	''' </summary>
	Private Sub Element_Menant(ByVal sender As Object, ByVal e As EventArgs) Handles aff_element_menant.SelectedIndexChanged
		Select Case aff_element_menant.Text
			Case element_1_menant
				Select Case No_etage_train
					Case "etage_1"
						element_moteur_(1) = 1
					Case "etage_2"
						element_moteur_(2) = 1
					Case "etage_3"
						element_moteur_(3) = 1
					Case "etage_4"
						element_moteur_(4) = 1
					Case "etage_5"
						element_moteur_(5) = 1
					Case "etage_6"
						element_moteur_(6) = 1
				End Select
			Case element_2_menant
				Select Case No_etage_train
					Case "etage_1"
						element_moteur_(1) = 2
					Case "etage_2"
						element_moteur_(2) = 2
					Case "etage_3"
						element_moteur_(3) = 2
					Case "etage_4"
						element_moteur_(4) = 2
					Case "etage_5"
						element_moteur_(5) = 2
					Case "etage_6"
						element_moteur_(6) = 2
				End Select
		End Select
	End Sub
	''' <summary>
	''' Switches the form between ISO 53 mode and free entry. ISO 53 mode disables options 4 and 6
	''' and two toolbar buttons and turns the dimension fields black.
	''' </summary>
	Private Sub affichage_ISO53(sender As Object, e As EventArgs) Handles aff_ISO53.CheckedChanged
		Select Case aff_ISO53.Checked
			Case True
				aff_type_ISO53.Visible = True
				Option4.Enabled = False
				Option6.Enabled = False
				MDIdenture.ToolStripButtonAccueilHauteurDent.Enabled = False
				MDIdenture.ToolStripButtonAccueilRayon_pied.Enabled = False
				aff_An.ForeColor = Color.Black
				frm2_roue.aff_An.ForeColor = Color.Black
				frm3_roue.aff_An.ForeColor = Color.Black
				aff_da1.ForeColor = Color.Black
				aff_ha1.ForeColor = Color.Black
				aff_df1.ForeColor = Color.Black
				aff_hf1.ForeColor = Color.Black
				aff_rf1.ForeColor = Color.Black
				' Option5 is forced and Check0 cleared before selection_ISO53 runs, so that
				' routine starts from the ISO 53 settings.
				Option5.Checked = True
				Check0.Checked = False
				selection_ISO53(Nothing, New System.EventArgs())
			Case False
				aff_type_ISO53.Visible = False
				Option4.Enabled = True
				Option6.Enabled = True
				MDIdenture.ToolStripButtonAccueilHauteurDent.Enabled = True
				MDIdenture.ToolStripButtonAccueilRayon_pied.Enabled = True
				aff_da1.ForeColor = Color.Blue
				aff_ha1.ForeColor = Color.Blue
				aff_df1.ForeColor = Color.Blue
				aff_hf1.ForeColor = Color.Blue
				aff_rf1.ForeColor = Color.Blue
				' The aff_An colour is shared by the three forms, and checking ISO 53 on any one
				' of them turns all three black. They go back to blue only when none of the three
				' is still checked.
				If aff_ISO53.Checked = False And frm2_roue.aff_ISO53.Checked = False And frm3_roue.aff_ISO53.Checked = False Then
					aff_An.ForeColor = Color.Blue
					frm2_roue.aff_An.ForeColor = Color.Blue
					frm3_roue.aff_An.ForeColor = Color.Blue
				End If
		End Select
	End Sub
End Class
