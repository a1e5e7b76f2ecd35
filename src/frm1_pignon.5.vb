' Holds the pinion form's handlers for its pop-up choice panels: tooth-height ratios, the search
' for the largest root fillet, thread thickness, and helix hand. Each "show" routine hides all six
' panels, centres them, then shows one, so only one panel is open at a time. Confirm buttons write
' into shared gear variables such as ha1, hf1, coef_rep_st and the fillet fields, then call
' calcul_engrenage. The height dialog can run the fillet search silently by setting
' index_calcul_rfmax to 1 around the call.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math

Partial Friend Class frm1_pignon
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Resets the radio selection to the first pair each time the panel opens, while ha1 and hf1
	''' keep their previous values until Button1 is pressed.
	''' </summary>
	Public Sub AfficherBoiteHauteurDent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		choix_deport.visible = False
		choix_dtete.visible = False
		choix_dpied.visible = False
        choix_hauteur_dent.visible = False
        choix_rf_max.visible = False
        choix_csx.visible = False

		' Centres horizontally on the MDI parent at a fixed top of 150; with a parent width of
		' 1000 and a panel width of 400, x is 300.
		choix_deport.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_deport.Width)) / 2), 150)
		choix_dpied.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_dpied.Width)) / 2), 150)
		choix_dtete.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_dtete.Width)) / 2), 150)
		choix_hauteur_dent.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_hauteur_dent.Width)) / 2), 150)
        choix_rf_max.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_rf_max.Width)) / 2), 150)
        choix_csx.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_csx.Width)) / 2), 150)
		
		RadioButton_1_00_1_25.Checked = True
		RadioButton_1_05_1_30.Checked = False
		RadioButton_1_10_1_35.Checked = False
		RadioButton_1_15_1_40.Checked = False
		RadioButton_1_20_1_45.Checked = False
		RadioButton_1_25_1_50.Checked = False
				
		choix_hauteur_dent.visible = True
		choix_hauteur_dent.BringToFront()
		
	End Sub

	Private Sub changement_hauteur_dent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' The radio buttons are mutually exclusive, so at most one block applies. If none is
		' checked, ha1 and hf1 keep their earlier values.
		If RadioButton_1_00_1_25.Checked = True Then
			ha1 = 1
			hf1 = 1.25
		End If
		
		If RadioButton_1_05_1_30.Checked = True Then
			ha1 = 1.05
			hf1 = 1.3
		End If
		
		If RadioButton_1_10_1_35.Checked = True Then
			ha1 = 1.1
			hf1 = 1.35
		End If
		
		If RadioButton_1_15_1_40.Checked = True Then
			ha1 = 1.15
			hf1 = 1.4
		End If
		
		If RadioButton_1_20_1_45.Checked = True Then
			ha1 = 1.2
			hf1 = 1.45
		End If
		
		If RadioButton_1_25_1_50.Checked = True Then
			ha1 = 1.25
			hf1 = 1.5
		End If
		
		Select Case type_engrenage
			
			Case "exter", "inter", "epicycloidal"
				' Example: module_n 2, nbdent1 20, beta 0, deport1 0 and hf1 1.25 give dpied1 =
				' 2*(20-2.5) = 35, and ha1 1 gives dtete1 = 2*(20+2) = 44.
				dpied1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 - hf1))
				dtete1 = module_n * (nbdent1 / Cos(beta) + 2 * (deport1 + ha1))
			Case "gauche"
				' The "gauche" case uses beta1 instead of beta; otherwise it is the same formula
				' as above.
				dpied1 = module_n * (nbdent1 / Cos(beta1) + 2 * (deport1 - hf1))
				dtete1 = module_n * (nbdent1 / Cos(beta1) + 2 * (deport1 + ha1))
			Case "roue-vis"
				' Starts from the stored pitch diameter rather than from the tooth count, adding
				' or removing a full addendum or dedendum on each side.
				dpied1 = dprimitif1 - 2 * module_n * hf1
				dtete1 = dprimitif1 + 2 * module_n * ha1
			Case "cremaillere"
				' Only one module times the coefficient is applied, not two as in the other cases.
				dtete1 = dprimitif1 + module_n * ha1
				dpied1 = dprimitif1 - module_n * hf1
			Case "conique"
				'la formule de base est avec angle1 mais l'angle2 est trop faible en pratique donc l'erreur est de 0.1mm alors avec angle 1 l'erreur est de 0.0005 mm
				dtete1 = dprimitif1 + 2 * module_n * Cos(delta_1) * ha1
				dpied1 = dprimitif1 - 2 * module_n * Cos(delta_1) * hf1
		End Select
		
		aff_da1.Text = Format(dtete1, "0.000") 'Dtete
		aff_df1.Text = Format(dpied1, "0.000") 'Dpied
		
		aff_ha1.Text = Format(ha1, "0.000")
		aff_hf1.Text = Format(hf1, "0.000")
		
		choix_hauteur_dent.visible = False
		
		' The flag set to 1 makes AfficherBoiteRfMaxi keep its panel hidden and write into
		' aff_rf1. Resetting it to 0 lets later direct calls show the panel, and the search runs
		' before calcul_engrenage so the recalculation uses the new fillet.
		If Check0.CheckState = System.Windows.Forms.CheckState.Checked Then
			index_calcul_rfmax = 1
			AfficherBoiteRfMaxi()
			index_calcul_rfmax = 0
		End If
		
		Call calcul_engrenage()
		
	End Sub
	
	Private Sub FermerBoiteHauteurDent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		choix_hauteur_dent.visible = False
    End Sub
	
	''' <summary>
	''' Only refreshes the preview labels; no diameter is recomputed here.
	''' </summary>
	Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
		
		If RadioButton_1_00_1_25.Checked = True Then
			ha1 = 1
			hf1 = 1.25
		End If
		
		If RadioButton_1_05_1_30.Checked = True Then
			ha1 = 1.05
			hf1 = 1.3
		End If
		
		If RadioButton_1_10_1_35.Checked = True Then
			ha1 = 1.1
			hf1 = 1.35
		End If
		
		If RadioButton_1_15_1_40.Checked = True Then
			ha1 = 1.15
			hf1 = 1.4
		End If
		
		If RadioButton_1_20_1_45.Checked = True Then
			ha1 = 1.2
			hf1 = 1.45
		End If
		
		If RadioButton_1_25_1_50.Checked = True Then
			ha1 = 1.25
			hf1 = 1.5
		End If
        aff_ha_option.Text = CStr(ha1)
		aff_hf_option.Text = CStr(hf1)

		
	End Sub
	
	''' <summary>
	''' Scans candidate fillet radii i from 0.01 to 3 module_t in steps of 0.01 module_t, stopping
	''' at the first radius whose fillet reaches the limit for the gear type.
	''' </summary>
	Public Sub AfficherBoiteRfMaxi()

        choix_deport.Visible = False
        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        choix_csx.Visible = False

		choix_deport.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_deport.Width)) / 2), 150)
		choix_dpied.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_dpied.Width)) / 2), 150)
		choix_dtete.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_dtete.Width)) / 2), 150)
		choix_hauteur_dent.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_hauteur_dent.Width)) / 2), 150)
		choix_rf_max.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_rf_max.Width)) / 2), 150)
        choix_csx.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_csx.Width)) / 2), 150)
		
		' Any runtime error in the geometry, such as an Asin or Acos argument out of range, jumps
		' to the message at the end.
		On Error GoTo err_conversion
		
		If index_calcul_rfmax = 0 Then
			choix_rf_max.visible = True
			choix_rf_max.BringToFront()
		End If

		
        dbase = dbase1
        Dpied = dpied1
		Nbdent = Nbdent1
		Deport = deport1
		st = st1
		Dprimitif = dprimitif1

		' A zero root diameter leaves at once, before the search; the panel may already be
		' visible.
		If Dpied = 0 Then Exit Sub
		
		Rbase = dbase / 2
		Rpied = Dpied / 2
		' Involute of the transverse pressure angle: for 20° (0.3491 rad), tan is 0.3640 and the
		' involute is about 0.0149.
		invalpha_t = Tan(alpha_t) - alpha_t
		
		' Tooth half-angle on the base circle, from the normal tooth thickness with profile shift
		' plus the involute term.
		anglephib = 1 / Nbdent * (PI / 2 + 2 * Deport * Tan(alpha_n)) + invalpha_t
		
		Select Case type_engrenage
			
			Case "exter", "inter", "gauche", "epicycloidal"
				
				' The tooth axis lies at PI/2, so this is the direction of the middle of the
				' adjacent tooth space. X_df is that midline's x on the root circle.
				betapied = PI / 2 - 2 * PI / Nbdent / 2
				X_df = Rpied * Cos(betapied)
				Y_df = Rpied * Sin(betapied)
				
				' i is not declared locally. If no Exit For fires, it ends one step past
				' 3*module_t, which the check below detects.
				For i = 0.01 * module_t To 3 * module_t Step 0.01 * module_t
					' While the fillet centre stays below the base circle, the flank is treated as
					' radial, and the tangent point is offset by asin(i/longpied).
					If rpied + i < rbase Then
						longpied = rpied + i
						angleteta = PI / 2 - anglephib
						alphapied = Math.Asin(i / longpied)
						tetapied = angleteta - alphapied
						
						X_df_rf = rpied * Cos(tetapied)
						Y_df_rf = rpied * Sin(tetapied)
					End If
					
					' Above the base circle, the contact point is found on the involute, and
					' deltaPhi corrects the angle between the fillet centre and its tangent point.
					If rpied + i >= rbase Then
						
						longpied = rpied + i
						anglePhi2 = Math.Acos(rbase / longpied)
						longa = longpied * Sin(anglePhi2)
						longb = longa - i
						anglePhi1 = Math.Atan(longb / rbase)
						longptdev = longb / Math.Sin(anglePhi1)
						anglePhi = Math.Acos(rbase / longptdev)
						invPhi = Math.Tan(anglePhi) - anglePhi
						angleteta = PI / 2 - anglephib + invPhi
						deltaPhi = anglePhi2 - anglePhi1
						
						X_df_rf = rpied * Cos(angleteta - deltaPhi)
						Y_df_rf = rpied * Sin(angleteta - deltaPhi)
					End If
					
					' Stops once the fillet's root point reaches the space midline, where the
					' fillets from both flanks would meet.
					If X_df_rf >= X_df Then
						Exit For
					End If
				Next i
			Case "roue-vis"
				
				' Adds up the fillet width, the flank run from the root to the pitch line and half
				' the thread thickness, and stops when the sum reaches half the axial pitch.
				For i = 0.01 * module_t To 3 * module_t Step 0.01 * module_t
					valeur1 = i * Cos(alpha_t)
					valeur2 = (dprimitif / 2 - (dpied / 2 + (i - i * Sin(alpha_t)))) * Tan(alpha_t)
					valeur3 = st / 2
					
					If valeur1 + valeur2 + valeur3 >= pasAxial / 2 Then
						Exit For
					End If
				Next i
			Case "cremaillere"
				For i = 0.01 * module_t To 3 * module_t Step 0.01 * module_t
					valeur1 = i * Cos(alpha_t)
					' Same test as the worm case, but with full diameters instead of halves.
					valeur2 = (dprimitif - (dpied + (i - i * Sin(alpha_t)))) * Tan(alpha_t)
					valeur3 = st / 2
					
					If valeur1 + valeur2 + valeur3 >= pasAxial / 2 Then
						Exit For
					End If
				Next i
		End Select
		
		' The flag chooses the target: the dialog field for interactive use, or the main field for
		' the silent call.
		If index_calcul_rfmax = 0 Then
			aff_rf1_max.Text = Format(i, "0.00")
		End If
		If index_calcul_rfmax = 1 Then
			aff_rf1.Text = Format(i, "0.00")
		End If
		
		' Reaching the upper bound means no radius up to 3 module_t met the limit, so a warning is
		' shown.
		If i >= 3 * module_t Then
			message = texte_objets(6430)
			MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
		End If
		
		aff_rf1_max.Focus()
		Exit Sub
err_conversion:
		message = texte_objets(6430)
		MsgBox(message & " error 430", MsgBoxStyle.Exclamation, titre_logiciel)
	End Sub

	''' <summary>
	''' Copies the dialog value into aff_rf1 before recalculating, so calcul_engrenage sees the new
	''' fillet.
	''' </summary>
	Private Sub ValiderBoiteRfMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command16.Click
		aff_rf1.Text = aff_rf1_max.Text
		Call calcul_engrenage()
        choix_rf_max.Visible = False
    End Sub
	
	Private Sub FermerBoiteRfMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command17.Click
		choix_rf_max.Visible = False
    End Sub
	
	''' <summary>
	''' One handler serves four controls, and the sender's name decides which input mode is
	''' selected.
	''' </summary>
	Private Sub AfficherBoiteEpFilet(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sn_vis.Click, aff_Csx.SelectedIndexChanged, aff_Csx1.Click, aff_sn1_vis.Click
		
		choix_deport.Visible = False
		choix_dtete.Visible = False
		choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        choix_csx.Visible = False
		
		
		choix_deport.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_deport.Width)) / 2), 150)
		choix_dpied.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_dpied.Width)) / 2), 150)
		choix_dtete.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_dtete.Width)) / 2), 150)
		choix_hauteur_dent.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_hauteur_dent.Width)) / 2), 150)
        choix_rf_max.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_rf_max.Width)) / 2), 150)
        choix_csx.Location = New System.Drawing.Point(CInt(((MDIdenture.Width) - (choix_csx.Width)) / 2), 150)
		
		choix_csx.Visible = True
		choix_csx.BringToFront()
		
		Dim nom As Object
		
		' Late-bound access to Name, which relies on Option Strict Off.
		nom = sender.Name
		
		' Thickness mode: selects Option72 and clears the coefficient field and its error marker,
		' so only one input is active.
		If nom = aff_sn1_vis.Name OrElse nom = aff_sn_vis.Name Then
			aff_sn_vis.Focus()
			Option72.Checked = True
			aff_Csx.Text = ""
			
			MDIdenture.ErrorProvider.SetError(aff_Csx, "")
			
			
		ElseIf nom = aff_Csx1.Name OrElse nom = aff_Csx.Name Then
			aff_Csx.Focus()
			Option71.Checked = True
			aff_sn_vis.Text = ""
			MDIdenture.ErrorProvider.SetError(aff_sn_vis, "")
		End If
		
	End Sub

	Private Sub CalculerBoiteEpFilet(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command18.Click
		If Option71.Checked Then coef_rep_st = F_ContValNum(aff_Csx.Text, aff_Csx)
		If Option72.Checked Then sn1 = F_ContValNum(aff_sn_vis.Text, aff_sn_vis)
		
		' The coefficient is the thickness over the normal pitch; sn1 3.1416 with module_n 2 gives
		' 0.5.
		If Option72.Checked Then coef_rep_st = sn1 / (module_n * PI)
		
		aff_Csx1.Text = Format(coef_rep_st, "0.0000")
		
		choix_csx.Visible = False
		Call calcul_engrenage()
		
	End Sub
	
	Private Sub FermerBoiteEpFilet(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command19.Click
		choix_csx.Visible = False
	End Sub
	
	''' <summary>
	''' Sets the mating gears' helix hands. External gears and racks take the opposite hand,
	''' internal gears and worms the same hand, and the epicycloidal case sets gears 2 and 3
	''' opposite. "gauche" and "conique" leave gear 2 unchanged unless the hand is zero.
	''' </summary>
	Private Sub aff_sens1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sens1.SelectedIndexChanged
		
		sensHelice1 = aff_sens1.Text
		
		' A zero hand is copied to gear 2 for every gear type before the type-specific rules run.
		If sensHelice1 = sensHeliceZero Then
			sensHelice2 = sensHeliceZero
		End If
		
		Select Case type_engrenage
			
			Case "exter", "cremaillere"
				If sensHelice1 = sensHeliceGauche Then
					sensHelice2 = sensHeliceDroite
				End If
				If sensHelice1 = sensHeliceDroite Then
					sensHelice2 = sensHeliceGauche
				End If
			Case "inter", "roue-vis"
				If sensHelice1 = sensHeliceGauche Then
					sensHelice2 = sensHeliceGauche
				End If
				If sensHelice1 = sensHeliceDroite Then
					sensHelice2 = sensHeliceDroite
				End If
			Case "gauche"
				
			Case "conique"
				
			Case "epicycloidal"
				If sensHelice1 = sensHeliceZero Then
					sensHelice3 = sensHeliceZero
				End If
				If sensHelice1 = sensHeliceGauche Then
					sensHelice2 = sensHeliceDroite
					sensHelice3 = sensHeliceDroite
				End If
				If sensHelice1 = sensHeliceDroite Then
					sensHelice2 = sensHeliceGauche
					sensHelice3 = sensHeliceGauche
				End If
			Case Else
				
		End Select
		
		' Writes the results to the other two forms, then calls entree_donnee_2 directly with a
		' Nothing sender.
		frm2_roue.aff_sens2.Text = sensHelice2
		frm3_roue.aff_sens3.Text = sensHelice3
		entree_donnee_2(Nothing, New System.EventArgs())
		
	End Sub
	
End Class
