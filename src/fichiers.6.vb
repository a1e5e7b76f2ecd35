' Saves one gear-train stage to a sequential text file by calling WriteLine once per record. The
' values come from the carter, pinion, wheel, tolerance, resistance, mould and control forms, plus
' module-level choices such as the stage name, gear type and tip and root shapes. The layout is
' purely positional: a record's meaning comes only from its place in the sequence. Empty-string
' records fill the slots this save does not populate, so later fields keep their positions.
' Several records are chosen by Select Case on module state, and an unmatched value writes
' nothing, shifting every following record. Errors are caught here: the file is closed and a
' message box is shown.
Option Strict Off
Option Explicit On
Partial Module fichiers
	
	
	Public Sub SaveFile_Fichier_etage_V6(ByRef FileName1 As String)
		' Any runtime error from here on jumps to Err_CANCEL, so the caller never sees an
		' exception; records already written stay in the file, which is then shorter than a
		' complete save.
		On Error GoTo Err_CANCEL
		
		' valeur is set to an empty string and written for every placeholder slot below; nothing
		' in this routine changes it afterwards, so all filler records are identical.
		valeur = ""
		' F is not declared in this routine, so the file number lives at module level; the error
		' handler reuses it to close the file.
		F = FreeFile
		' OpenMode.Output creates the file or truncates an existing one, so a save that fails
		' part-way leaves nothing of the previous contents.
		FileOpen(F, FileName1, OpenMode.Output)
		' The stage name and gear type are written first; the same two variables later decide
		' which records are written, so they describe the layout of the rest of the file.
		WriteLine(F, No_etage_train)
		WriteLine(F, type_engrenage)
		WriteLine(F, valeur) '10
		WriteLine(F, valeur)
		WriteLine(F, frm0_carter.aff_matiere0.Text)
		WriteLine(F, frm1_pignon.aff_matiere1.Text)
		WriteLine(F, frm2_roue.aff_matiere2.Text)
		WriteLine(F, frm3_roue.aff_matiere3.Text)
		
		' Writes the motor element matching the stage, e.g. "etage_3" writes element_moteur_(3); a
		' stage name outside "etage_1" to "etage_6" writes no record here.
		Select Case No_etage_train
			Case "etage_1"
				WriteLine(F, element_moteur_(1)) '20
			Case "etage_2"
				WriteLine(F, element_moteur_(2))
			Case "etage_3"
				WriteLine(F, element_moteur_(3))
			Case "etage_4"
				WriteLine(F, element_moteur_(4))
			Case "etage_5"
				WriteLine(F, element_moteur_(5))
			Case "etage_6"
				WriteLine(F, element_moteur_(6))
		End Select
		WriteLine(F, valeur)
		WriteLine(F, valeur) '22
		WriteLine(F, valeur)
		
		
		'Ouverture de la fenetre pignon
		WriteLine(F, frm1_pignon.aff_mn.Text) '22
		WriteLine(F, frm1_pignon.aff_An.Text)
		WriteLine(F, frm1_pignon.aff_beta.Text)
		
		'Ouverture de l'option ISO53
		'verification de l'existence du champs ISO53
		If frm1_pignon.aff_ISO53.Visible = True Then
			
			' A visible ISO53 box is saved as the literal "true" or "false"; Checked is Boolean,
			' so exactly one of the two tests writes a record. A hidden box writes an empty record
			' instead, keeping the slot count fixed.
			If frm1_pignon.aff_ISO53.Checked = False Then
				WriteLine(F, "false")
			End If
			
			If frm1_pignon.aff_ISO53.Checked = True Then
				WriteLine(F, "true")
			End If
			
		Else
			WriteLine(F, valeur)
		End If
		' The ISO53 type text is written whether or not the checkbox is visible.
		WriteLine(F, frm1_pignon.aff_type_ISO53.Text)
		
		'Sauvegarde des nouveau paramètres Hélicoidaux
		'27
		WriteLine(F, valeur) 'valeur = aff_Rat cel calcul
		' These four empty slots, repeated for the first wheel, reserve places for helical
		' parameters; no form values are read for them.
		WriteLine(F, valeur) 'Aw
		WriteLine(F, valeur) 'phi dyn
		WriteLine(F, valeur) 'epsilon
		
		WriteLine(F, frm1_pignon.aff_Z1.Text) '32
		' Types "exter", "inter", "gauche", "conique" and "epicycloidal" store aff_x1, while
		' "roue-vis" and "cremaillere" store aff_Csx1 in the same slot; any other gear type writes
		' nothing, shifting every later record by one.
		Select Case type_engrenage
			Case "exter", "inter", "gauche", "conique", "epicycloidal"

				WriteLine(F, frm1_pignon.aff_x1.Text) '33
			Case "roue-vis", "cremaillere"

				WriteLine(F, frm1_pignon.aff_Csx1.Text) '34
		End Select
		WriteLine(F, frm1_pignon.aff_sens1.Text)
		WriteLine(F, frm1_pignon.aff_dp1.Text)
		WriteLine(F, frm1_pignon.aff_da1.Text) '37
		WriteLine(F, frm1_pignon.aff_df1.Text)
		WriteLine(F, frm1_pignon.aff_ha1.Text)
		WriteLine(F, frm1_pignon.aff_hf1.Text)
		WriteLine(F, frm1_pignon.aff_ra1.Text)
		WriteLine(F, frm1_pignon.aff_rf1.Text)
		WriteLine(F, frm1_pignon.aff_b1.Text) '43
		
		'Ecriture du type de tete
		Select Case FormeTete1
			' The tip shape is written as one of "rayon", "chanfrein" or "vif"; if FormeTete1
			' holds anything else, no record is written and the chTete text below moves into the
			' shape's position.
			Case "rayon"
				WriteLine(F, "rayon")
			Case "chanfrein" 'chanfrein
				WriteLine(F, "chanfrein")
			Case "vif" 'vif
				WriteLine(F, "vif")
		End Select
		WriteLine(F, frm1_pignon.aff_chTete1.Text)
		
		'Ecriture du type de pied
		Select Case FormePied1
			' The root shape follows the same rule with "rayon", "trocoide" or "vif".
			Case "rayon"
				WriteLine(F, "rayon")
			Case "trocoide"
				WriteLine(F, "trocoide")
			Case "vif"
				WriteLine(F, "vif")
		End Select
		WriteLine(F, valeur) '48
		WriteLine(F, valeur) '49
		
		'Ouverture de la fenetre roue '4
		WriteLine(F, frm2_roue.aff_mn.Text) '50
		WriteLine(F, frm2_roue.aff_An.Text)
		WriteLine(F, frm2_roue.aff_beta.Text)
		
		'Ouverture de l'option ISO53
		'verification de l'existence du champs ISO53
		If frm2_roue.aff_ISO53.Visible = True Then
			
			If frm2_roue.aff_ISO53.Checked = False Then
				WriteLine(F, "false")
			End If
			
			If frm2_roue.aff_ISO53.Checked = True Then
				WriteLine(F, "true")
			End If
			
		Else
			WriteLine(F, valeur)
		End If
		WriteLine(F, frm2_roue.aff_type_ISO53.Text)
		
		'Sauvegarde des nouveau paramètres Hélicoidaux
		WriteLine(F, valeur) 'valeur = aff_Rat cel calcul
		WriteLine(F, valeur) 'Aw
		WriteLine(F, valeur) 'phi dyn
		WriteLine(F, valeur) 'epsilon
		
		WriteLine(F, frm2_roue.aff_Z2.Text)
		' Unlike the pinion, the first wheel always writes aff_x2, whatever the gear type.
		WriteLine(F, frm2_roue.aff_x2.Text)
		WriteLine(F, frm2_roue.aff_sens2.Text)
		WriteLine(F, frm2_roue.aff_dp2.Text)
		WriteLine(F, frm2_roue.aff_da2.Text)
		WriteLine(F, frm2_roue.aff_df2.Text)
		WriteLine(F, frm2_roue.aff_ha2.Text)
		WriteLine(F, frm2_roue.aff_hf2.Text)
		WriteLine(F, frm2_roue.aff_ra2.Text)
		WriteLine(F, frm2_roue.aff_rf2.Text)
		WriteLine(F, frm2_roue.aff_b2.Text)
		
		'Ecriture du type de tete
		Select Case FormeTete2
			Case "rayon"
				WriteLine(F, "rayon")
			Case "chanfrein" 'chanfrein
				WriteLine(F, "chanfrein")
			Case "vif" 'vif
				WriteLine(F, "vif")
		End Select
		WriteLine(F, frm2_roue.aff_chTete2.Text)
		
		'Ecriture du type de pied
		Select Case FormePied2
			Case "rayon"
				WriteLine(F, "rayon")
			Case "trocoide"
				WriteLine(F, "trocoide")
			Case "vif" 'vif
				WriteLine(F, "vif")
		End Select
		WriteLine(F, valeur) '76
		WriteLine(F, valeur) '77
		
		' The aw, phi_dyn, epsilon and rendement values from the carter form are stored once per
		' stage, between the first wheel block and the third wheel's ISO53 flag.
		WriteLine(F, frm0_carter.aff_aw.Text) 'aw
		WriteLine(F, valeur) 'aw standard
		WriteLine(F, frm0_carter.aff_phi_dyn.Text)
		
		Select Case type_engrenage
			Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
				WriteLine(F, valeur) 'epsilon '81
			' Only "conique" saves the epsilon text from the carter form; the other listed types
			' write an empty slot, and an unlisted type writes none.
			Case "conique"
				WriteLine(F, frm0_carter.aff_epsilon.Text)
		End Select
		WriteLine(F, frm0_carter.aff_rendement1.Text)
		
		'Ouverture de l'option ISO53
		'verification de l'existence du champs ISO53
		If frm3_roue.aff_ISO53.Visible = True Then
			
			' The third wheel's ISO53 flag follows the same visible/checked rule as the pinion and
			' first wheel, but is stored here, well before the rest of that wheel's data.
			If frm3_roue.aff_ISO53.Checked = False Then
				WriteLine(F, "false")
			End If
			
			If frm3_roue.aff_ISO53.Checked = True Then
				WriteLine(F, "true")
			End If
			
		Else
			WriteLine(F, valeur)
		End If
		WriteLine(F, frm3_roue.aff_type_ISO53.Text)
		
		'Tolerance pignon
		WriteLine(F, valeur) 'var da1 min
		' The pinion tolerance block opens with one empty slot, then da, df and wk min/max pairs,
		' Fi, and axle and bore values each with their min and max.
		WriteLine(F, frm_tolerance.aff_da1_min.Text)
		WriteLine(F, frm_tolerance.aff_da1_max.Text)
		
		WriteLine(F, frm_tolerance.aff_df1_min.Text)
		WriteLine(F, frm_tolerance.aff_df1_max.Text)
		WriteLine(F, frm_tolerance.aff_wk1_min.Text)
		WriteLine(F, frm_tolerance.aff_wk1_max.Text) '90
		WriteLine(F, frm_tolerance.aff_Fi1.Text)
		WriteLine(F, frm_tolerance.aff_d_axe1.Text)
		WriteLine(F, frm_tolerance.aff_d_axe1_min.Text)
		WriteLine(F, frm_tolerance.aff_d_axe1_max.Text)
		WriteLine(F, frm_tolerance.aff_d_ales1.Text)
		WriteLine(F, frm_tolerance.aff_d_ales1_min.Text) '96
		WriteLine(F, frm_tolerance.aff_d_ales1_max.Text)
		
		'Tolerance roue
		WriteLine(F, valeur) 'l2_pas_min
		WriteLine(F, valeur) '93
		WriteLine(F, valeur) '94
		WriteLine(F, valeur) '95
		WriteLine(F, valeur) '96
		' Five empty slots precede the first wheel's tolerance values, which follow the same field
		' order as the pinion block.
		WriteLine(F, frm_tolerance.aff_da2_min.Text) '101
		WriteLine(F, frm_tolerance.aff_da2_max.Text)
		
		WriteLine(F, frm_tolerance.aff_df2_min.Text)
		WriteLine(F, frm_tolerance.aff_df2_max.Text)
		WriteLine(F, frm_tolerance.aff_wk2_min.Text)
		WriteLine(F, frm_tolerance.aff_wk2_max.Text) '105
		WriteLine(F, frm_tolerance.aff_Fi2.Text)
		WriteLine(F, frm_tolerance.aff_d_axe2.Text)
		WriteLine(F, frm_tolerance.aff_d_axe2_min.Text)
		WriteLine(F, frm_tolerance.aff_d_axe2_max.Text)
		WriteLine(F, frm_tolerance.aff_d_ales2.Text)
		WriteLine(F, frm_tolerance.aff_d_ales2_min.Text) '111
		WriteLine(F, frm_tolerance.aff_d_ales2_max.Text)
		
		'a1
		WriteLine(F, valeur) 'd_ales1_req
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur) '116
		WriteLine(F, frm_tolerance.aff_a1_min.Text)
		WriteLine(F, frm_tolerance.aff_a1_max.Text)
		
		' The remark is saved as a single record; WriteLine encloses strings in quotes, so commas
		' typed in it stay inside one field.
		WriteLine(F, frm_tolerance.aff_remarque.Text) '119
		
		'calcul resistance
		WriteLine(F, valeur) 'debut 120 poids
		WriteLine(F, valeur) 'debut 121
		' Resistance values for the pinion and first wheel follow two empty slots; an empty slot
		' stands where epsilon_alfa would go.
		WriteLine(F, frm_resistance.aff_C1.Text)
		WriteLine(F, frm_resistance.aff_C2.Text)
		WriteLine(F, frm_resistance.aff_Ft_1_2.Text)
		WriteLine(F, frm_resistance.aff_E1.Text)
		WriteLine(F, frm_resistance.aff_E2.Text)
		WriteLine(F, frm_resistance.aff_w1.Text) '127
		WriteLine(F, frm_resistance.aff_w2.Text)
		WriteLine(F, valeur) 'epsilon_alfa '129
		WriteLine(F, frm_resistance.aff_nb_cycles1.Text)
		WriteLine(F, frm_resistance.aff_nb_cycles2.Text)
		WriteLine(F, frm_resistance.aff_ep_jante1.Text)
		WriteLine(F, frm_resistance.aff_ep_jante2.Text)
		
		'Tolerance
		WriteLine(F, valeur) 'debut 134
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		' The temperature bounds come before the dilatation and reprise_humidite fields, which are
		' saved in the order 1, 2, 0.
		WriteLine(F, frm_tolerance.aff_temp_min.Text)
		WriteLine(F, frm_tolerance.aff_temp_max.Text) '138
		
		WriteLine(F, frm_tolerance.aff_dilatation_1.Text)
		WriteLine(F, frm_tolerance.aff_dilatation_2.Text)
		WriteLine(F, frm_tolerance.aff_dilatation_3.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_1_RH50.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_1_RH100.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_2_RH50.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_2_RH100.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_0_RH50.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_0_RH100.Text) '147
		
		'Tolerance moule
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur) '152
		' The pinion's mould values follow five empty slots, and the first wheel's mould values
		' follow four.
		WriteLine(F, frm_moule.aff_retraitD1.Text)
		WriteLine(F, frm_moule.aff_retraitE1.Text)
		WriteLine(F, frm_moule.aff_cor_dtete1.Text)
		WriteLine(F, frm_moule.aff_cor_dpied1.Text)
		WriteLine(F, frm_moule.aff_cor_Wk1.Text)
		WriteLine(F, frm_moule.aff_retraitP1.Text) '158
		
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, frm_moule.aff_retraitD2.Text) '163
		WriteLine(F, frm_moule.aff_retraitE2.Text)
		WriteLine(F, frm_moule.aff_cor_dtete2.Text)
		WriteLine(F, frm_moule.aff_cor_dpied2.Text)
		WriteLine(F, frm_moule.aff_cor_Wk2.Text)
		WriteLine(F, frm_moule.aff_retraitP2.Text) '169
		
		'NOUVEL ETAGE DE TRAIN
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		
		'Ouverture de la fenetre roue '5 (second)
		WriteLine(F, frm3_roue.aff_mn.Text) '173
		WriteLine(F, frm3_roue.aff_An.Text)
		WriteLine(F, frm3_roue.aff_beta.Text)
		
		WriteLine(F, frm3_roue.aff_Z3.Text)
		WriteLine(F, frm3_roue.aff_x3.Text)
		WriteLine(F, frm3_roue.aff_sens3.Text)
		WriteLine(F, frm3_roue.aff_dp3.Text)
		WriteLine(F, frm3_roue.aff_da3.Text)
		WriteLine(F, frm3_roue.aff_df3.Text)
		WriteLine(F, frm3_roue.aff_ha3.Text)
		WriteLine(F, frm3_roue.aff_hf3.Text)
		WriteLine(F, frm3_roue.aff_ra3.Text)
		WriteLine(F, frm3_roue.aff_rf3.Text)
		WriteLine(F, frm3_roue.aff_b3.Text) '185
		
		'Ecriture du type de tete
		Select Case FormeTete3
			Case "rayon"
				WriteLine(F, "rayon")
			Case "chanfrein"
				WriteLine(F, "chanfrein")
			Case "vif"
				WriteLine(F, "vif")
		End Select
		WriteLine(F, frm3_roue.aff_chTete3.Text)
		
		'Ecriture du type de pied
		Select Case FormePied3
			Case "rayon"
				WriteLine(F, "rayon")
			Case "trocoide"
				WriteLine(F, "trocoide")
			Case "vif" 'vif
				WriteLine(F, "vif")
		End Select
		WriteLine(F, valeur) '190
		WriteLine(F, valeur)
		WriteLine(F, valeur)
		
		
		WriteLine(F, frm_tolerance.aff_da3_min.Text) '193
		WriteLine(F, frm_tolerance.aff_da3_max.Text)
		WriteLine(F, frm_tolerance.aff_df3_min.Text)
		WriteLine(F, frm_tolerance.aff_df3_max.Text)
		WriteLine(F, frm_tolerance.aff_wk3_min.Text)
		WriteLine(F, frm_tolerance.aff_wk3_max.Text) '199
		WriteLine(F, frm_tolerance.aff_Fi3.Text)
		WriteLine(F, frm_tolerance.aff_d_axe3.Text)
		WriteLine(F, frm_tolerance.aff_d_axe3_min.Text)
		WriteLine(F, frm_tolerance.aff_d_axe3_max.Text)
		WriteLine(F, frm_tolerance.aff_d_ales3.Text)
		WriteLine(F, frm_tolerance.aff_d_ales3_min.Text)
		WriteLine(F, frm_tolerance.aff_d_ales3_max.Text) '206
		
		
		WriteLine(F, valeur)
		
		WriteLine(F, frm_resistance.aff_C3.Text)
		WriteLine(F, frm_resistance.aff_Ft_2_3.Text)
		WriteLine(F, frm_resistance.aff_E3.Text)
		WriteLine(F, frm_resistance.aff_w3.Text) '211
		WriteLine(F, frm_resistance.aff_nb_cycles3.Text)
		WriteLine(F, frm_resistance.aff_ep_jante3.Text)
		WriteLine(F, valeur) 'epsilon_alfa
		
		' aff_dilatation_3 is also written in the earlier tolerance block, so both positions hold
		' the same field.
		WriteLine(F, frm_tolerance.aff_dilatation_3.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_3_RH50.Text)
		WriteLine(F, frm_tolerance.aff_reprise_humidite_3_RH100.Text) '218
		
		WriteLine(F, valeur)
		
		WriteLine(F, frm_moule.aff_retraitD3.Text)
		WriteLine(F, frm_moule.aff_retraitE3.Text)
		WriteLine(F, frm_moule.aff_cor_dtete3.Text)
		WriteLine(F, frm_moule.aff_cor_dpied3.Text)
		WriteLine(F, frm_moule.aff_cor_Wk3.Text)
		WriteLine(F, frm_moule.aff_retraitP3.Text) '224
		WriteLine(F, valeur)
		
		'epicycloidal
		WriteLine(F, frm0_carter.aff_NbSatellites.Text)
		' The fixed and motor elements of the epicycloidal train are saved as the text "1", "2" or
		' "3"; any other value, including 0, writes no record.
		Select Case element_fixe_epicycloidal
			Case 1
				WriteLine(F, "1")
			Case 2
				WriteLine(F, "2")
			Case 3
				WriteLine(F, "3")
		End Select
		Select Case element_moteur_epicycloidal
			Case 1
				WriteLine(F, "1")
			Case 2
				WriteLine(F, "2")
			Case 3
				WriteLine(F, "3")
		End Select
		
		'frm Controle
		WriteLine(F, frm_controle.aff4_Z1_etalon.Text)
		WriteLine(F, frm_controle.aff4_Z2_etalon.Text)
		WriteLine(F, frm_controle.aff4_Z3_etalon.Text)
		WriteLine(F, frm_controle.aff4_x1_etalon.Text)
		WriteLine(F, frm_controle.aff4_x2_etalon.Text)
		WriteLine(F, frm_controle.aff4_x3_etalon.Text)
		WriteLine(F, frm_controle.aff_qualite1.Text)
		WriteLine(F, frm_controle.aff_qualite2.Text)
		WriteLine(F, frm_controle.aff_qualite3.Text)
		
		' Thirty empty trailing records close the file after the control data.
		For i = 1 To 30
			WriteLine(F, valeur)
		Next 
		
		
		' Exit Sub keeps a successful save from falling into the handler, which would otherwise
		' show the error message every time.
		FileClose(F)
		Exit Sub
Err_CANCEL: 
		FileClose(F)
		' The message joins texte_objets entry 6200 with the fixed suffix " error 540", and
		' titre_logiciel is used as the dialog title.
		message = texte_objets(6200)
		MsgBox(message & " error 540", MsgBoxStyle.Exclamation, titre_logiciel)
		
	End Sub
	
End Module
