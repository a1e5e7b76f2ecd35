' Event handlers for the second wheel's form. They fill and react to the tip and root shape lists,
' check numeric input, and route Enter and Escape keys to the pop-up boxes. They also forward
' drags to MDIdenture, record the driving element of the current train stage, and apply ISO 53
' presets. They read and write shared values such as FormeTete2, FormePied2, module_n, ha2, hf2
' and rf2, and copy the pressure angle into frm1_pignon and frm3_roue. parametrage_formes_dents
' must fill the lists first, because the shape handlers only react to text matching a list item.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic ' Compte tenu du fait que nous avons défini un espace de nommage dans le projet

Partial Friend Class frm2_roue
	Inherits System.Windows.Forms.Form

	Private Sub parametrage_formes_dents()
		
		' Both lists are rebuilt from scratch, so calling this again for another gear type does
		' not leave stale or duplicate items.
		aff_formeTete2.Items.Clear()
		aff_formePied2.Items.Clear()
		
		Select Case type_engrenage
			Case "exter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
				
				aff_formeTete2.Items.Add((texte_objets(2272)))
				aff_formeTete2.Items.Add((texte_objets(2274)))
				aff_formeTete2.Items.Add((texte_objets(2276)))
				
				aff_formePied2.Items.Add((texte_objets(2282)))
				aff_formePied2.Items.Add((texte_objets(2284)))
				aff_formePied2.Items.Add((texte_objets(2286)))
				
			' Internal and bevel gears offer no chamfer tip or trochoid root, so a stored shape of
			' that kind falls back to rayon to match an item in the shorter lists.
			Case "inter", "conique"
				
				If FormeTete2 = "chanfrein" Then FormeTete2 = "rayon"
				If FormePied2 = "trocoide" Then FormePied2 = "rayon"
				
				aff_formeTete2.Items.Add((texte_objets(2272)))
				aff_formeTete2.Items.Add((texte_objets(2276)))
				
				aff_formePied2.Items.Add((texte_objets(2282)))
				aff_formePied2.Items.Add((texte_objets(2286)))
				
		End Select
		
		' An unset tip shape defaults to rayon; an unknown value leaves the combo text unchanged.
		Select Case FormeTete2
			Case vbNullString
				FormeTete2 = "rayon"
				aff_formeTete2.Text = (texte_objets(2272))
			Case "rayon"
				aff_formeTete2.Text = (texte_objets(2272))
			Case "chanfrein"
				aff_formeTete2.Text = (texte_objets(2274))
			Case "vif"
				aff_formeTete2.Text = (texte_objets(2276))
		End Select
		
		Select Case FormePied2
			Case vbNullString
				FormePied2 = "rayon"
				aff_formePied2.Text = (texte_objets(2282))
			Case "rayon"
				aff_formePied2.Text = (texte_objets(2282))
			Case "trocoide"
				aff_formePied2.Text = (texte_objets(2284))
			Case "vif"
				aff_formePied2.Text = (texte_objets(2286))
		End Select
		
	End Sub

	
	
	''' <summary>
	''' Maps the chosen label back to its shape code and shows only the boxes that shape uses: the
	''' tip radius for rayon and chanfrein, and the chamfer box only for chanfrein. It always ends
	''' by calling entree_donnee_2 to recompute, even when the text matches no label.
	''' </summary>
	Private Sub affichage_formeTete2(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_formeTete2.SelectedIndexChanged
		
		Select Case aff_formeTete2.Text
			Case texte_objets(2272)
				FormeTete2 = "rayon"
				aff_ra2.Visible = True
				
				aff_chTete2.Visible = False
			Case texte_objets(2274)
				FormeTete2 = "chanfrein"
				aff_ra2.Visible = True
				aff_chTete2.Visible = True
			Case texte_objets(2276)
				FormeTete2 = "vif"
				aff_ra2.Visible = False
				aff_chTete2.Visible = False
		End Select
		
		entree_donnee_2(Nothing, New System.EventArgs())
		
	End Sub

	
	

	''' <summary>
	''' Same pattern as the tip handler: the root radius box stays visible for rayon and trocoide
	''' and hides only for a sharp root, then entree_donnee_2 recomputes.
	''' </summary>
	Private Sub affichage_formePied2(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_formePied2.SelectedIndexChanged
		
		Select Case aff_formePied2.Text
			Case texte_objets(2282)
				FormePied2 = "rayon"
				aff_rf2.Visible = True
			Case texte_objets(2284)
				FormePied2 = "trocoide"
				aff_rf2.Visible = True
			Case texte_objets(2286)
				FormePied2 = "vif"
				aff_rf2.Visible = False
		End Select
		
		entree_donnee_2(Nothing, New System.EventArgs())
		
	End Sub

	
	
	''' <summary>
	''' Late-bound sender.Text relies on Option Strict Off; the checked result goes into the shared
	''' valeur rather than being returned.
	''' </summary>
	Private Sub ControleValeurNumerique(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_wkn.TextChanged, aff_sn.TextChanged, aff_x.TextChanged, aff2_da2.TextChanged, aff2_ha2.TextChanged, aff2_df2.TextChanged, aff2_hf2.TextChanged, aff_ha_option.TextChanged, aff_hf_option.TextChanged, aff_rf2_max.TextChanged
		valeur = F_ContValNum(sender.Text, sender)
	End Sub

	
	
	Private Sub aff_sta2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sta2.TextChanged
		' Reads the stored sta2, not the box text. With module_n = 2 the limit is 0.4: sta2 = 0.4
		' turns coral, 0.41 turns white.
		If sta2 <= 0.2 * module_n Then
			aff_sta2.BackColor = System.Drawing.Color.LightCoral
		End If
		If sta2 > 0.2 * module_n Then
			aff_sta2.BackColor = System.Drawing.Color.White
		End If
	End Sub
	
	
	
	Private Sub erreurClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_wkt2.Click, _
aff_k2.Click, aff_st2.Click, aff_At.Click, aff_mt.Click, _
aff_sta2.Click, aff_pz2.Click, aff_db2.Click, aff_dp2.Click, aff_delta_2.Click, _
aff_teta_a2.Click, aff_teta_f2.Click, aff_delta_a2.Click, aff_delta_f2.Click, _
aff_Rav2.Click, aff_Rbv2.Click, aff_Rpv2.Click, aff_Z2v.Click
		' Every listed field shows the same information entry, 4810, through MDIdenture.
		MDIdenture.affichage_information("4810")
	End Sub

	
	
	Private Sub KeyReturn(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles aff_wkn.KeyDown, aff_sn.KeyDown, aff_nbkp2.KeyDown, _
aff_x.KeyDown, aff2_da2.KeyDown, aff2_ha2.KeyDown, aff2_df2.KeyDown, aff2_hf2.KeyDown, aff_mn.KeyDown, _
aff_An.KeyDown, aff_beta.KeyDown, aff_b2.KeyDown, aff_nbkt.KeyDown, _
aff_Z2.KeyDown, aff_chTete2.KeyDown, aff_rf2.KeyDown, aff_ra2.KeyDown, aff_rf2_max.KeyDown
		
		' Enter in a pop-up box field runs that box's calculation, Enter in an ordinary field
		' moves focus with Tab, and Escape closes the box. Any other key, or Escape in an ordinary
		' field, does nothing.
		Select Case eventArgs.KeyCode
			Case System.Windows.Forms.Keys.Return
				Select Case sender.Name
					Case aff_x.Name, aff_sn.Name, aff_wkn.Name
						CalculerBoiteDeport(Nothing, New System.EventArgs())
					Case aff2_da2.Name, aff2_ha2.Name
						CalculerBoiteDtete(Nothing, New System.EventArgs())
					Case aff2_df2.Name, aff2_hf2.Name
						CalculerBoiteDpied(Nothing, New System.EventArgs())
					Case aff_rf2_max.Name
						ValiderBoiteRfMaxi(Nothing, New System.EventArgs())
					Case aff_Z2.Name, aff_mn.Name, aff_An.Name, aff_beta.Name, aff_ra2.Name, aff_rf2.Name, aff_b2.Name, aff_chTete2.Name, aff_nbkp2.Name, aff_nbkt.Name
						System.Windows.Forms.SendKeys.Send("{tab}")
				End Select
			Case System.Windows.Forms.Keys.Escape
				Select Case sender.Name
					Case aff_x.Name, aff_sn.Name, aff_wkn.Name
						FermerBoiteDeport(Nothing, New System.EventArgs())
					Case aff2_da2.Name, aff2_ha2.Name
						FermerBoiteDtete(Nothing, New System.EventArgs())
					Case aff2_df2.Name, aff2_hf2.Name
						FermerBoiteDpied(Nothing, New System.EventArgs())
				End Select
		End Select
		
	End Sub

	''' <summary>
	''' Dragging of the pop-up boxes is handled by MDIdenture; this form only forwards the mouse
	''' events.
	''' </summary>
	Private Sub DeplaceObjet1__MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_rf_max.MouseDown, choix_dtete.MouseDown, choix_dpied.MouseDown, choix_deport.MouseDown, choix_hauteur_dent.MouseDown
		MDIdenture.DeplaceObjet_MouseDown(sender, e)
	End Sub
	Private Sub DeplaceObjet1__MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_rf_max.MouseMove, choix_dtete.MouseMove, choix_dpied.MouseMove, choix_deport.MouseMove, choix_hauteur_dent.MouseMove
		MDIdenture.DeplaceObjet_MouseMove(sender, e)
	End Sub

	Private Sub DeplaceObjet1__MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_rf_max.MouseUp, choix_dtete.MouseUp, choix_dpied.MouseUp, choix_deport.MouseUp, choix_hauteur_dent.MouseUp
		MDIdenture.DeplaceObjet_MouseUp(sender, e)
	End Sub
	
	Private Sub image_dent2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles image_dent2.DoubleClick
		MDIdenture.mnuTraceElement(MDIdenture.ToolStripButtonAccueilTraceElement2, New System.EventArgs())
	End Sub

	Private Sub Element_Menant(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_element_menant.SelectedIndexChanged
		' Stores 1 or 2 for the current stage in element_moteur_. A stage name outside etage_1 to
		' etage_6, or a text matching neither label, changes nothing.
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
	
	Private Sub affichage_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_ISO53.CheckedChanged
		
		' Checking ISO 53 locks the choices the preset overrides. It blacks out the driven fields,
		' forces Option5, clears Check0, and applies the selected type at once.
		Select Case aff_ISO53.Checked
			Case True
				aff_type_ISO53.Visible = True
				Option4.Enabled = False
				Option6.Enabled = False
				MDIdenture.ToolStripButtonAccueilHauteurDent.Enabled = False
				MDIdenture.ToolStripButtonAccueilRayon_pied.Enabled = False
				
				frm1_pignon.aff_An.ForeColor = System.Drawing.Color.Black
				aff_An.ForeColor = System.Drawing.Color.Black
				frm3_roue.aff_An.ForeColor = System.Drawing.Color.Black
				
				aff_da2.ForeColor = System.Drawing.Color.Black
				aff_ha2.ForeColor = System.Drawing.Color.Black
				aff_df2.ForeColor = System.Drawing.Color.Black
				aff_hf2.ForeColor = System.Drawing.Color.Black
				aff_rf2.ForeColor = System.Drawing.Color.Black
				Option5.Checked = True
				Check0.Checked = False
				selection_ISO53(Nothing, New System.EventArgs())
				
			Case False
				aff_type_ISO53.Visible = False
				Option4.Enabled = True
				Option6.Enabled = True
				MDIdenture.ToolStripButtonAccueilHauteurDent.Enabled = True
				MDIdenture.ToolStripButtonAccueilRayon_pied.Enabled = True
				
				aff_da2.ForeColor = System.Drawing.Color.Blue
				aff_ha2.ForeColor = System.Drawing.Color.Blue
				aff_df2.ForeColor = System.Drawing.Color.Blue
				aff_hf2.ForeColor = System.Drawing.Color.Blue
				aff_rf2.ForeColor = System.Drawing.Color.Blue
				
				' The pressure angle is shared by the three forms, so it turns back to blue only
				' when none of them still has ISO 53 checked.
				If frm1_pignon.aff_ISO53.Checked = False And aff_ISO53.Checked = False And _
frm3_roue.aff_ISO53.Checked = False Then
					
					frm1_pignon.aff_An.ForeColor = System.Drawing.Color.Blue
					aff_An.ForeColor = System.Drawing.Color.Blue
					frm3_roue.aff_An.ForeColor = System.Drawing.Color.Blue
					
				End If
		End Select
		
	End Sub
	Public Sub selection_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_type_ISO53.SelectedIndexChanged 'Sélection d'un type d'engrenage
		' Skipped while the form is initializing, because the fields it writes may not exist yet
		' and calcul_engrenage would run on partial data.
		If IsInitializing Then Exit Sub
		
		' The text is compared as shown, so an unlisted type keeps the current alpha_n, ha2, hf2
		' and rf2. The root radius scales with the module: type A with module_n = 2 gives rf2 =
		' 0.76.
		Select Case aff_type_ISO53.Text
			Case "type A"
				'**********Type d'engrenage A**********
				alpha_n = 0.34906585039886556 'angle de pression en RADIAN
				ha2 = 1 'coef. de saillie de la dent
				hf2 = 1.25 'coef. de creux de la dent
				rf2 = 0.38 * module_n 'rayon de pied de dent
				'**************************************
			Case "type B"
				'**********Type d'engrenage B**********
				alpha_n = 0.34906585039886556 'angle de pression en RADIAN
				ha2 = 1 'coef. de saillie de la dent
				hf2 = 1.25 'coef. de creux de la dent
				rf2 = 0.3 * module_n 'rayon de pied de dent
				'**************************************
			Case "type C"
				'**********Type d'engrenage C**********
				alpha_n = 0.34906585039886556 'angle de pression en RADIAN
				ha2 = 1 'coef. de saillie de la dent
				hf2 = 1.25 'coef. de creux de la dent
				rf2 = 0.25 * module_n 'rayon de pied de dent
				'**************************************
			Case "type D"
				'**********Type d'engrenage D**********
				alpha_n = 0.34906585039886556 'angle de pression en RADIAN
				ha2 = 1 'coef. de saillie de la dent
				hf2 = 1.4 'coef. de creux de la dent
				rf2 = 0.39 * module_n 'rayon de pied de dent
				'**************************************
		End Select
		
		' Diameters use the module and the tooth count divided by the cosine of the helix angle,
		' plus the shift and the addendum or dedendum. For exter with module_n = 2, nbdent2 = 40,
		' beta = 0 and deport2 = 0, type A gives dtete2 = 84 and dpied2 = 75.
		Select Case type_engrenage
			Case "exter"
				dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
				dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
			' For internal teeth tip and root swap sides: the same numbers give dtete2 = 76 and
			' dpied2 = 85.
			Case "inter"
				dtete2 = module_n * (nbdent2 / Math.Cos(beta) - 2 * (ha2 - deport2))
				dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + hf2))
			Case "roue-vis" 'ok
				dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
				dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
			Case "cremaillere" 'ok
				dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
				dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
			Case "gauche"
				' Only this case uses beta2 instead of beta.
				dtete2 = module_n * (nbdent2 / Math.Cos(beta2) + 2 * (deport2 + ha2))
				dpied2 = module_n * (nbdent2 / Math.Cos(beta2) + 2 * (deport2 - hf2))
			Case "conique" 'ok
				dprimitif2 = module_n * nbdent2
				' Cone angle from the tooth ratio and shaft angle epsilon. With epsilon at a right
				' angle, nbdent2 = 40 and nbdent1 = 20, delta_2 = atan(2), about 63.4°. With
				' module_n = 2, dtete2 = 80 + 4·0.447 ≈ 81.79.
				delta_2 = Math.Atan(nbdent2 / nbdent1 * Math.Sin(epsilon) / (1 + nbdent2 / nbdent1 * Math.Cos(epsilon))) 'angle de chaque cone
				dtete2 = dprimitif2 + 2 * module_n * Math.Cos(delta_2) * ha2
				dpied2 = dprimitif2 - 2 * module_n * Math.Cos(delta_2) * hf2
			Case "epicycloidal"
				dtete2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 + ha2))
				dpied2 = module_n * (nbdent2 / Math.Cos(beta) + 2 * (deport2 - hf2))
		End Select
		
		index_calcul_boucle = 1 'utliser pour eviter d'entrer dans une boucle infini lors
		'la transformation des données dans le programme
		aff_da2.Text = Format(dtete2, "0.000")
		aff_df2.Text = Format(dpied2, "0.000")
		aff_ha2.Text = Format(ha2, "0.000")
		aff_hf2.Text = Format(hf2, "0.000")
		
		aff_ha_option.Text = Format(ha2, "0.000")
		aff_hf_option.Text = Format(hf2, "0.000")
		
		' Written unformatted, unlike the other fields.
		aff_rf2.Text = CStr(rf2)
		
		' Every ISO 53 type forces a sharp tip and a trochoid root, or a radius root for internal
		' and bevel gears, which do not list trochoid. Setting the text also selects
		' the matching list item, which runs the shape handlers while index_calcul_boucle is still
		' 1.
		FormeTete2 = "vif"
		aff_formeTete2.Text = texte_objets(2276)
		
		If type_engrenage = "inter" Or type_engrenage = "conique" Then
			FormePied2 = "rayon"
			aff_formePied2.Text = texte_objets(2282)
		Else
			FormePied2 = "trocoide"
			aff_formePied2.Text = texte_objets(2284)
		End If
		
		' Dividing by pi/180 converts radians to degrees, so the preset angle shows as 20. The
		' same text is then copied into the pinion form and frm3_roue.
		aff_An.Text = CStr(alpha_n / 0.017453292519943278)
		frm1_pignon.aff_An.Text = aff_An.Text
		frm3_roue.aff_An.Text = aff_An.Text
		
		' Cleared only after every field is written, so the full calculation runs once on the
		' complete preset.
		index_calcul_boucle = 0
		calcul_engrenage()
		
	End Sub
End Class
