' Event handlers for the second gear's form. They let the user enter a root diameter or a
' dedendum, pick an addendum/dedendum pair, find the largest root fillet radius, and set the helix
' hand of the other gears. Each handler reads a control, computes by gear kind (type_engrenage) on
' shared module-level values (module_n, nbdent2, deport2, beta, ha2, hf2, dpied2, dtete2,
' dprimitif2), writes three-decimal text, hides its panel and calls calcul_engrenage. The fillet
' search runs either from the user (index_calcul_rfmax = 0, shows choix_rf_max) or silently after
' a height change (flag 1, writes aff_rf2), and the flag must go back to 0 afterwards.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frm2_roue
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 
	''' <summary>
	''' Option11 takes the typed root diameter and derives the dedendum coefficient hf2; Option12
	''' takes hf2 and derives the root diameter. Example for "exter" with module_n = 2, nbdent2 =
	''' 20, beta = 0, deport2 = 0 and hf2 = 1.25: dpied2 = 2·(20 + 2·(0 − 1.25)) = 35, and entering
	''' 35 gives back hf2 = (20 − 17.5)/2 = 1.25.
	''' </summary>
	Private Sub CalculerBoiteDpied(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
		If Option11.Checked = True Then
			dpied2 = calculs.F_ContValNum(aff2_df2.Text, aff2_df2)
		End If
		If Option12.Checked = True Then
			hf2 = calculs.F_ContValNum(aff2_hf2.Text, aff2_hf2)
		End If
		
		Select Case type_engrenage
			Case "exter", "roue-vis", "cremaillere", "epicycloidal"
				If Option11.Checked = True Then
					' A zero or negative diameter sets hf2 to 0 rather than giving a negative or
					' meaningless coefficient.
					If dpied2 <= 0# Then
						hf2 = 0#
					Else 
						hf2 = ((nbdent2 / System.Math.Cos(beta)) - (dpied2 / module_n) + (2 * deport2)) / 2
					End If
				End If
				If Option12.Checked = True Then
					dpied2 = module_n * (nbdent2 / System.Math.Cos(beta) + (2 * (deport2 - hf2)))
				End If
				
			' Internal teeth: the root circle lies outside the pitch circle, so the signs flip.
			' With module 2, 40 teeth, beta 0, no shift and hf2 1.25: pitch 80 and root 80 +
			' 2·2·1.25 = 85. dprimitif2 is overwritten here.
			Case "inter"
				If Option11.Checked = True Then
					If dpied2 <= 0# Then
						hf2 = 0#
					Else 
						dprimitif2 = (module_n * nbdent2) / System.Math.Cos(beta)
						hf2 = (dpied2 - dprimitif2 - (2 * module_n * deport2)) / (2 * module_n)
					End If
				End If
				If Option12.Checked = True Then
					dprimitif2 = (module_n * nbdent2) / System.Math.Cos(beta)
					dpied2 = dprimitif2 + (2 * module_n * (deport2 + hf2))
				End If
				
			' Same formulas as the external case, but with beta2 instead of beta.
			Case "gauche"
				If Option11.Checked = True Then
					If dpied2 <= 0# Then
						hf2 = 0#
					Else 
						hf2 = ((nbdent2 / System.Math.Cos(beta2)) - (dpied2 / module_n) + (2 * deport2)) / 2
					End If
				End If
				If Option12.Checked = True Then
					dpied2 = module_n * (nbdent2 / System.Math.Cos(beta2) + (2 * (deport2 - hf2)))
				End If
				
			' Uses dprimitif2 as it already stands and the cone angle delta_2, so the pitch
			' diameter must be set before this runs.
			Case "conique"
				If Option11.Checked = True Then
					If dpied2 <= 0# Then
						hf2 = 0#
					Else 
						hf2 = (dprimitif2 - dpied2) / (2 * module_n * System.Math.Cos(delta_2))
					End If
				End If
				If Option12.Checked = True Then
					dpied2 = dprimitif2 - (2 * module_n * System.Math.Cos(delta_2) * hf2)
				End If
		End Select
		aff_df2.Text = VB.Format(dpied2, "0.000")
		aff_hf2.Text = VB.Format(hf2, "0.000")
		choix_dpied.Visible = False
		calcul_engrenage()
	End Sub
	Private Sub FermerBoiteDpied(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		choix_dpied.Visible = False
	End Sub
	''' <summary>
	''' Hides all five choice panels, centres each on MDIdenture at y = 150, and resets the choice
	''' to the 1.00/1.25 pair before showing the tooth-height panel.
	''' </summary>
	Public Sub AfficherBoiteHauteurDent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		choix_deport.Visible = False
		choix_dtete.Visible = False
		choix_dpied.Visible = False
		choix_hauteur_dent.Visible = False
		choix_rf_max.Visible = False
		' Horizontal centring: a 1000-wide window and a 400-wide panel give x = 300.
		choix_deport.Location = New System.Drawing.Point((MDIdenture.Width - choix_deport.Width) / 2, 150)
		choix_dtete.Location = New System.Drawing.Point((MDIdenture.Width - choix_dtete.Width) / 2, 150)
		choix_dpied.Location = New System.Drawing.Point((MDIdenture.Width - choix_dpied.Width) / 2, 150)
		choix_hauteur_dent.Location = New System.Drawing.Point((MDIdenture.Width - choix_hauteur_dent.Width) / 2, 150)
		choix_rf_max.Location = New System.Drawing.Point((MDIdenture.Width - choix_rf_max.Width) / 2, 150)
		RadioButton_1_00_1_25.Checked = True
		RadioButton_1_05_1_30.Checked = False
		RadioButton_1_10_1_35.Checked = False
		RadioButton_1_15_1_40.Checked = False
		RadioButton_1_20_1_45.Checked = False
		RadioButton_1_25_1_50.Checked = False
		choix_hauteur_dent.Visible = True
		choix_hauteur_dent.BringToFront()
	End Sub
	''' <summary>
	''' The radio buttons exclude each other, so only one If block sets ha2/hf2. The tip and root
	''' diameters are then both recomputed from the pair.
	''' </summary>
	Private Sub changement_hauteur_dent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		If RadioButton_1_00_1_25.Checked = True Then
			ha2 = 1#
			hf2 = 1.25
		End If
		If RadioButton_1_05_1_30.Checked = True Then
			ha2 = 1.05
			hf2 = 1.3
		End If
		If RadioButton_1_10_1_35.Checked = True Then
			ha2 = 1.1
			hf2 = 1.35
		End If
		If RadioButton_1_15_1_40.Checked = True Then
			ha2 = 1.15
			hf2 = 1.4
		End If
		If RadioButton_1_20_1_45.Checked = True Then
			ha2 = 1.2
			hf2 = 1.45
		End If
		If RadioButton_1_25_1_50.Checked = True Then
			ha2 = 1.25
			hf2 = 1.5
		End If
		Select Case type_engrenage
			Case "exter", "roue-vis", "cremaillere", "epicycloidal"
				' Example with module 2, 20 teeth, beta 0, no shift and the 1.00/1.25 pair: tip
				' 2·(20+2) = 44, root 2·(20−2.5) = 35.
				dpied2 = module_n * (nbdent2 / System.Math.Cos(beta) + (2 * (deport2 - hf2)))
				dtete2 = module_n * (nbdent2 / System.Math.Cos(beta) + (2 * (deport2 + ha2)))
			Case "inter"
				' Internal gear: the tip is inside and the root outside, so ha2 and hf2 swap
				' signs.
				dpied2 = module_n * (nbdent2 / System.Math.Cos(beta) + (2 * (deport2 + hf2)))
				dtete2 = module_n * (nbdent2 / System.Math.Cos(beta) + (2 * (deport2 - ha2)))
			Case "gauche"
				dpied2 = module_n * (nbdent2 / System.Math.Cos(beta2) + (2 * (deport2 - hf2)))
				dtete2 = module_n * (nbdent2 / System.Math.Cos(beta2) + (2 * (deport2 + ha2)))
			Case "conique"
				' Bevel: the addendum and dedendum are scaled by cos(delta_2) around the existing
				' pitch diameter.
				dtete2 = dprimitif2 + (2 * module_n * System.Math.Cos(delta_2) * ha2)
				dpied2 = dprimitif2 - (2 * module_n * System.Math.Cos(delta_2) * hf2)
		End Select
		aff_da2.Text = VB.Format(dtete2, "0.000")
		aff_df2.Text = VB.Format(dpied2, "0.000")
		aff_ha2.Text = VB.Format(ha2, "0.000")
		aff_hf2.Text = VB.Format(hf2, "0.000")
		choix_hauteur_dent.Visible = False
		' When Check0 is ticked, the fillet radius is recomputed straight into aff_rf2 with the
		' flag at 1 so no panel opens. The flag is reset so later button calls show the panel
		' again.
		If Check0.CheckState = CheckState.Checked Then
			index_calcul_rfmax = 1
			AfficherBoiteRfMaxi()
			index_calcul_rfmax = 0
		End If
		calcul_engrenage()
	End Sub
	Private Sub FermerBoiteHauteurDent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		choix_hauteur_dent.Visible = False
	End Sub
	''' <summary>
	''' Runs when CheckBox1 changes. It only previews the selected pair in the two option labels and
	''' leaves the diameters alone.
	''' </summary>
	Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
		If RadioButton_1_00_1_25.Checked = True Then
			ha2 = 1#
			hf2 = 1.25
		End If
		If RadioButton_1_05_1_30.Checked = True Then
			ha2 = 1.05
			hf2 = 1.3
		End If
		If RadioButton_1_10_1_35.Checked = True Then
			ha2 = 1.1
			hf2 = 1.35
		End If
		If RadioButton_1_15_1_40.Checked = True Then
			ha2 = 1.15
			hf2 = 1.4
		End If
		If RadioButton_1_20_1_45.Checked = True Then
			ha2 = 1.2
			hf2 = 1.45
		End If
		If RadioButton_1_25_1_50.Checked = True Then
			ha2 = 1.25
			hf2 = 1.5
		End If
		aff_ha_option.Text = ha2
		aff_hf_option.Text = hf2
	End Sub
	''' <summary>
	''' Copies the wheel values into the shared generic variables, then grows a trial fillet radius
	''' i from 0.01 to 3 times module_t in steps of 0.01·module_t. The last i tried is the largest
	''' radius shown.
	''' </summary>
	Public Sub AfficherBoiteRfMaxi()
		' Any error raised in the routine jumps to the message at the end, tagged "error 430".
		On Error GoTo err_affichercadrerfmaxi
		choix_deport.Visible = False
		choix_dtete.Visible = False
		choix_dpied.Visible = False
		choix_hauteur_dent.Visible = False
		choix_rf_max.Visible = False
		choix_deport.Location = New System.Drawing.Point((MDIdenture.Width - choix_deport.Width) / 2, 150)
		choix_dtete.Location = New System.Drawing.Point((MDIdenture.Width - choix_dtete.Width) / 2, 150)
		choix_dpied.Location = New System.Drawing.Point((MDIdenture.Width - choix_dpied.Width) / 2, 150)
		choix_hauteur_dent.Location = New System.Drawing.Point((MDIdenture.Width - choix_hauteur_dent.Width) / 2, 150)
		choix_rf_max.Location = New System.Drawing.Point((MDIdenture.Width - choix_rf_max.Width) / 2, 150)
		' The panel opens only for a user request (flag 0). With flag 1 the result is written
		' silently.
		If index_calcul_rfmax = 0 Then
			choix_rf_max.Visible = True
			choix_rf_max.BringToFront()
		End If
		dbase = dbase2
		dpied = dpied2
		nbdent = nbdent2
		deport = deport2
		st = st2
		dprimitif = dprimitif2
		' Stops at a zero root diameter, before any division by nbdent or radius. A panel opened
		' just above stays without a result.
		If dpied = 0 Then
			Exit Sub
		End If
		rbase = dbase / 2
		rpied = dpied / 2
		' Involute function tan α − α of the transverse pressure angle.
		invalpha_t = System.Math.Tan(alpha_t) - alpha_t
		' Angular half tooth thickness at the base circle: (π/2 + 2x·tan αn)/z + inv αt.
		anglephib = 1 / nbdent * ((pi / 2) + (2 * deport * System.Math.Tan(alpha_n))) + invalpha_t
		Select Case type_engrenage
			Case "exter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
				' Angle of the middle of the tooth space, half an angular pitch from the tooth
				' axis. X_df is where that line cuts the root circle.
				betapied = pi / 2 - ((2 * pi) / nbdent) / 2
				X_df = rpied * System.Math.Cos(betapied)
				Y_df = rpied * System.Math.Sin(betapied)
				For i = (0.01 * module_t) To (3 * module_t) Step (0.01 * module_t)
					' While the fillet centre circle is still inside the base circle, the flank is
					' taken as radial. From the base circle outward, the involute angles below are
					' used.
					If rpied + i < rbase Then
						longpied = rpied + i
						angleteta = pi / 2 - anglephib
						alphapied = System.Math.Asin(i / longpied)
						tetapied = angleteta - alphapied
						X_df_rf = rpied * System.Math.Cos(tetapied)
						Y_df_rf = rpied * System.Math.Sin(tetapied)
					End If
					If rpied + i >= rbase Then
						longpied = rpied + i
						anglePhi2 = System.Math.Acos(rbase / longpied)
						longa = longpied * System.Math.Sin(anglePhi2)
						longb = longa - i
						anglePhi1 = System.Math.Atan(longb / rbase)
						longptdev = longb / System.Math.Sin(anglePhi1)
						anglePhi = System.Math.Acos(rbase / longptdev)
						invPhi = System.Math.Tan(anglePhi) - anglePhi
						angleteta = pi / 2 - anglephib + invPhi
						deltaPhi = anglePhi2 - anglePhi1
						X_df_rf = rpied * System.Math.Cos(angleteta - deltaPhi)
						Y_df_rf = rpied * System.Math.Sin(angleteta - deltaPhi)
					End If
					' Stops once the fillet's contact point on the root circle reaches the middle
					' of the space. A larger radius would cross the neighbouring tooth's fillet.
					If (X_df_rf >= X_df) Then
						Exit For
					End If
				Next 
				
			Case "inter"
				' Internal teeth: the fillet centre moves inward (rpied − i), and the search stops
				' when the contact point comes within 0.01·module_t of the space centre line.
				For i = (0.01 * module_t) To (3 * module_t) Step (0.01 * module_t)
					longcenrt = rpied - i
					anglePhi1 = System.Math.Acos(rbase / longcenrt)
					invPhi1 = System.Math.Tan(anglePhi1) - anglePhi1
					longb = longcenrt * System.Math.Sin(anglePhi1)
					longa = longb + i
					anglePhi2 = System.Math.Atan(longa / rbase)
					longptdev = rbase / System.Math.Cos(anglePhi2)
					anglePhi = System.Math.Acos(rbase / longptdev)
					invPhi = System.Math.Tan(anglePhi) - anglePhi
					angleteta = pi / 2 - anglephib + invPhi
					deltaPhi = anglePhi2 - anglePhi1
					X_df_rf = rpied * System.Math.Cos(angleteta + deltaPhi)
					If (X_df_rf <= 0.01 * module_t) Then
						Exit For
					End If
				Next 
				
		End Select
		If index_calcul_rfmax = 0 Then
			aff_rf2_max.Text = VB.Format(i, "0.00")
		End If
		If index_calcul_rfmax = 1 Then
			aff_rf2.Text = VB.Format(i, "0.00")
		End If
		' If no step met the stop test, i has run out to 3·module_t or beyond, and the warning
		' text is shown.
		If i >= 3 * module_t Then
			message = texte_objets(6430)
			MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
		End If
		aff_rf2_max.Focus()
		Exit Sub
err_affichercadrerfmaxi: 
		message = texte_objets(6430)
		MsgBox(message & " error 430", MsgBoxStyle.Exclamation, titre_logiciel)
	End Sub
	''' <summary>
	''' Accepts the computed maximum as the fillet radius and recomputes the gear.
	''' </summary>
	Private Sub ValiderBoiteRfMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command16.Click
		aff_rf2.Text = aff_rf2_max.Text
		calcul_engrenage()
		choix_rf_max.Visible = False
	End Sub
	Private Sub FermerBoiteRfMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command17.Click
		choix_rf_max.Visible = False
	End Sub
	''' <summary>
	''' Copies the wheel's helix hand to its mates. External and rack pairs take the opposite hand;
	''' internal and worm pairs take the same hand. In the epicyclic case the pinion takes the
	''' opposite hand and the third gear the same hand. "gauche" and "conique" leave the others as
	''' they are.
	''' </summary>
	Private Sub aff_sens2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sens2.SelectedIndexChanged
		sensHelice2 = aff_sens2.Text
		If sensHelice2 = sensHeliceZero Then
			sensHelice1 = sensHeliceZero
		End If
		Select Case type_engrenage
			Case "exter", "cremaillere" 
				If sensHelice2 = sensHeliceGauche Then
					sensHelice1 = sensHeliceDroite
				End If
				If sensHelice2 = sensHeliceDroite Then
					sensHelice1 = sensHeliceGauche
				End If
			Case "inter", "roue-vis" 
				If sensHelice2 = sensHeliceGauche Then
					sensHelice1 = sensHeliceGauche
				End If
				If sensHelice2 = sensHeliceDroite Then
					sensHelice1 = sensHeliceDroite
				End If
			Case "gauche" 
				
			Case "conique" 
				
			Case "epicycloidal" 
				If sensHelice2 = sensHeliceZero Then
					sensHelice3 = sensHeliceZero
				End If
				If sensHelice2 = sensHeliceGauche Then
					sensHelice1 = sensHeliceDroite
					sensHelice3 = sensHeliceGauche
				End If
				If sensHelice2 = sensHeliceDroite Then
					sensHelice1 = sensHeliceGauche
					sensHelice3 = sensHeliceDroite
				End If
		End Select
		' Both other forms are written even when their hand did not change. entree_donnee_2 then
		' reruns the data entry with a Nothing sender.
		frm1_pignon.aff_sens1.Text = sensHelice1
		frm3_roue.aff_sens3.Text = sensHelice3
		entree_donnee_2(Nothing, New System.EventArgs())
	End Sub
End Class
