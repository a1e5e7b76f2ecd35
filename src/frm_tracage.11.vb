' Draws the meshing elements of a gear set on the form, choosing the variant from type_engrenage
' and the checked option buttons. tracage_engrenement loads the first element's data, sets its
' vertical position and draws it. It then loads the next element, derives that element's angle
' decal_rot from the first one's through the tooth-count ratio, and draws it. In the planetary
' assembly view it also places each planet on a circle and draws the outer element at the centre.
' The drawing routines take no arguments, so hauteur, largeur and decal_rot must be set before
' each call.
Option Strict Off
Option Explicit On
Partial Friend Class frm_tracage
	Inherits System.Windows.Forms.Form
	
	Public Sub tracage_engrenement()
		' Counts the planets from 1 to NbSatellites in the assembly loops.
		Dim essai As Integer

		' Saves the incoming angle so later ratio formulas can use it after decal_rot has changed,
		' and so it can be put back at the end.
		decal_rot_base = decal_rot
		
		' First pass: picks the loader for the first element by comparing nom_epure.Text with
		' texte_objets entries; when neither matches, no loader runs and the data already in the
		' shared fields is used.
		Select Case type_engrenage
			
			Case "exter", "inter"
				
				If nom_epure.Text = texte_objets(5610) Then Call data_element1()
				If nom_epure.Text = texte_objets(5640) Then Call data_element1_tolerance()
				
				' Half of angle_battement2 becomes the angular shift, and RadioButton22 flips its
				' sign: 0.02 rad gives +0.01 or -0.01.
				delta_jeu_angle = angle_battement2 / 2
				If RadioButton21.Checked = True Then delta_jeu_angle = delta_jeu_angle
				If RadioButton22.Checked = True Then delta_jeu_angle = -delta_jeu_angle
				
				' Vertical position of the first element: scr_base_Y plus module_n / cos(beta) *
				' nbdent2 / 2 minus the centre distance, both scaled by echelle. With module_n =
				' 2, beta = 0, nbdent2 = 40, entraxe_w = 60 and echelle = 1, this gives scr_base_Y
				' + 40 - 60 = scr_base_Y - 20.
				hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle - entraxe_w * echelle
				
			Case "roue-vis"
				
				If nom_epure.Text = texte_objets(5620) Then Call data_element1_vsf()
				If nom_epure.Text = texte_objets(5640) Then Call data_element1_tolerance()
				
				delta_jeu_angle = angle_battement2 / 2
				If RadioButton21.Checked = True Then delta_jeu_angle = delta_jeu_angle
				If RadioButton22.Checked = True Then delta_jeu_angle = -delta_jeu_angle
				
				' Same as the exter/inter formula, except that half of dprimitif1 is taken off the
				' centre distance before scaling.
				hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle - (entraxe_w - dprimitif1 / 2) * echelle
				
			Case "cremaillere"
				
				If nom_epure.Text = texte_objets(5610) Then Call data_element1_crem()
				If nom_epure.Text = texte_objets(5640) Then Call data_element1_tolerance()
				
				delta_jeu_angle = angle_battement2 / 2
				If RadioButton21.Checked = True Then delta_jeu_angle = delta_jeu_angle
				If RadioButton22.Checked = True Then delta_jeu_angle = -delta_jeu_angle
				
				' Uses module_t with no cos(beta) factor and takes off the whole of dprimitif1,
				' not half of it.
				hauteur_base = scr_base_Y + module_t * nbdent2 / 2 * echelle - (entraxe_w - dprimitif1) * echelle
				
			Case "conique"
				
				If nom_epure.Text = texte_objets(5630) Then Call data_element1_conique()
				
				' Adds half a turn to the first element's angle. The second pass computes
				' -decal_rot + π, which cancels it: -(d + π) + π = -d.
				decal_rot = decal_rot + Math.PI
				
				delta_jeu_angle = angle_battement2 / 2
				If RadioButton21.Checked = True Then delta_jeu_angle = delta_jeu_angle
				If RadioButton22.Checked = True Then delta_jeu_angle = -delta_jeu_angle
				
				hauteur_base = scr_base_Y + (dprimitif2_V / 2 * echelle - entraxe_min_V * echelle)
				
			Case "epicycloidal"
				
				' The three buttons are tested separately and pick element 1 with 2, element 2
				' with 3, or the full assembly of elements 1, 2 and 3.
				If RadioButton01.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then Call data_element1()
					If nom_epure.Text = texte_objets(5640) Then Call data_element1_tolerance()
					
					delta_jeu_angle = angle_battement2 / 2
					If RadioButton21.Checked = True Then delta_jeu_angle = delta_jeu_angle
					If RadioButton22.Checked = True Then delta_jeu_angle = -delta_jeu_angle
					
					hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle - entraxe_w * echelle
				End If
				
				If RadioButton02.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then Call data_element2()
					If nom_epure.Text = texte_objets(5640) Then Call data_element2_tolerance()
					
					' Uses angle_battement3 and nbdent3 in place of the element-2 values.
					delta_jeu_angle = angle_battement3 / 2
					If RadioButton21.Checked = True Then delta_jeu_angle = delta_jeu_angle
					If RadioButton22.Checked = True Then delta_jeu_angle = -delta_jeu_angle
					
					hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent3 / 2 * echelle - entraxe_w * echelle
				End If
				
				
				' Full assembly: the first element sits at scr_base_Y. With the texte_objets(5640)
				' caption, the method returns before any drawing.
				If RadioButton03.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then Call data_element1()
					If nom_epure.Text = texte_objets(5640) Then Exit Sub
					hauteur_base = scr_base_Y
					
					' Only the value 1 zeroes the first element's angle; the values 2 and 3 keep
					' it.
					Select Case element_fixe_epicycloidal
						Case 1
							decal_rot = 0
						Case 2
						Case 3
					End Select
				End If
				
		End Select
		
        ' VScroll1 shifts in tenths: a value of 50 moves the drawing 5 units. largeur is not set
        ' here.
        hauteur = CSng(hauteur_base + CDbl(VScroll1.Value) / 10.0#)
		
		Select Case type_engrenage
			
			Case "exter", "inter", "conique", "epicycloidal"
				Call tracage_profil_denture()
			Case "roue-vis"
				Call tracage_profil_vis()
			Case "cremaillere"
				Call tracage_profil_cremaillere()
				
		End Select
		
		' Second pass: loads the mating element and turns it relative to the first.
		Select Case type_engrenage
			
			Case "exter"
				
				If nom_epure.Text = texte_objets(5610) Then
					Call data_element2()
					' An even nbdent1 leaves no fraction in nbdent1 / 2 and adds π / nbdent2,
					' which is half of the second element's tooth pitch. Example: decal_rot = 0.3,
					' nbdent1 = 20, nbdent2 = 40 and a shift of 0.01 give -0.15 - 0.01 + 0.0785 =
					' -0.0815 rad.
					If nbdent1 / 2 - Int(nbdent1 / 2) = 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2) - delta_jeu_angle + (Math.PI / nbdent2)
					If nbdent1 / 2 - Int(nbdent1 / 2) <> 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2) - delta_jeu_angle
				End If
				If nom_epure.Text = texte_objets(5640) Then
					Call data_element2_tolerance()
					' The 5640 caption uses the same formulas without the angular shift.
					If nbdent1 / 2 - Int(nbdent1 / 2) = 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2) + (Math.PI / nbdent2)
					If nbdent1 / 2 - Int(nbdent1 / 2) <> 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2)
				End If
				hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle
				
			Case "inter"
				
				If nom_epure.Text = texte_objets(5610) Then
					Call data_element2()
					' Unlike exter, this keeps the sign of decal_rot_base and adds the shift.
					decal_rot = decal_rot_base * (nbdent1 / nbdent2) + delta_jeu_angle
				End If
				If nom_epure.Text = texte_objets(5640) Then
					Call data_element2_tolerance()
					decal_rot = decal_rot_base * (nbdent1 / nbdent2)
				End If
				hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle
				
			Case "roue-vis"
				
				If nom_epure.Text = texte_objets(5620) Then
					Call data_element2()
					decal_rot = decal_rot * (nbdent1 / nbdent2) - delta_jeu_angle
				End If
				If nom_epure.Text = texte_objets(5640) Then
					Call data_element2_tolerance()
					decal_rot = decal_rot * (nbdent1 / nbdent2)
				End If
				hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle
				
			Case "cremaillere"
				
				If nom_epure.Text = texte_objets(5610) Then
					Call data_element2()
					' Scales by 1 / nbdent2 alone, with no nbdent1 factor.
					decal_rot = decal_rot * (1 / nbdent2) - delta_jeu_angle
				End If
				If nom_epure.Text = texte_objets(5640) Then
					Call data_element2_tolerance()
					decal_rot = decal_rot * (1 / nbdent2)
				End If
				hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle
				
			Case "conique"
				
				If nom_epure.Text = texte_objets(5630) Then
					Call data_element2_conique()
					
					' Always adds π / nbdent2_V, with no parity test.
					decal_rot = (-decal_rot + Math.PI) * (nbdent1_V / nbdent2_V) + (Math.PI / nbdent2_V) - delta_jeu_angle
                End If
                ' In a single-line If, both statements depend on the condition. With the 5640
                ' caption, the method restores the angle and returns, so it draws neither the
                ' second element nor the options.
                If nom_epure.Text = texte_objets(5640) Then decal_rot = decal_rot_base : Exit Sub
                hauteur_base = scr_base_Y + dprimitif2_V / 2 * echelle
				
			Case "epicycloidal"
				
				If RadioButton01.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then
						Call data_element2()
						If nbdent1 / 2 - Int(nbdent1 / 2) = 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2) - delta_jeu_angle + (Math.PI / nbdent2)
						If nbdent1 / 2 - Int(nbdent1 / 2) <> 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2) - delta_jeu_angle
					End If
					If nom_epure.Text = texte_objets(5640) Then
						Call data_element2_tolerance()
						If nbdent1 / 2 - Int(nbdent1 / 2) = 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2) + (Math.PI / nbdent2)
						If nbdent1 / 2 - Int(nbdent1 / 2) <> 0 Then decal_rot = -decal_rot * (nbdent1 / nbdent2)
					End If
					hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent2 / 2 * echelle
				End If
				
				If RadioButton02.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then
						Call data_element3()
						' Element 3 follows element 2 through the ratio nbdent2 / nbdent3 and
						' keeps the sign of the shift.
						decal_rot = decal_rot_base * (nbdent2 / nbdent3) + delta_jeu_angle
					End If
					If nom_epure.Text = texte_objets(5640) Then
						Call data_element3_tolerance()
						decal_rot = decal_rot_base * (nbdent2 / nbdent3)
					End If
					hauteur_base = scr_base_Y + module_n / Math.Cos(beta) * nbdent3 / 2 * echelle
				End If
				
				If RadioButton03.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then Call data_element2()
					If nom_epure.Text = texte_objets(5640) Then Exit Sub
					
					Select Case element_fixe_epicycloidal
						Case 1
							' Carrier angle: with nbdent1 = 20 and nbdent3 = 60 the divisor is 1 +
							' 3 = 4, so the carrier turns a quarter of decal_rot_base with the
							' opposite sign.
							decal_rot_porte_sat = -decal_rot_base / (1 + nbdent3 / nbdent1)
							' Each planet is drawn inside the loop, with its own angle and centre.
							For essai = 1 To NbSatellites
								' Each planet's angle adds a term proportional to its index, and
								' an even nbdent2 adds π / nbdent2.
								If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot = -decal_rot_porte_sat * ((nbdent3 / nbdent2) * (1 + nbdent1 / nbdent3) + (1 - nbdent3 / nbdent2)) - 2 * Math.PI * (essai - 1) * ((nbdent3 / nbdent2) * (1 + nbdent1 / nbdent3) + (1 - nbdent3 / nbdent2)) / NbSatellites + Math.PI / nbdent2
								If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot = -decal_rot_porte_sat * ((nbdent3 / nbdent2) * (1 + nbdent1 / nbdent3) + (1 - nbdent3 / nbdent2)) - 2 * Math.PI * (essai - 1) * ((nbdent3 / nbdent2) * (1 + nbdent1 / nbdent3) + (1 - nbdent3 / nbdent2)) / NbSatellites
                                ' Puts the planet centre on a circle of radius entraxe_w * echelle
                                ' around (scr_base_X, scr_base_Y), starting at -π/2. With three
                                ' planets and a carrier angle of 0, the angles are -90°, 30° and
                                ' 150°.
                                hauteur_base = CSng(scr_base_Y + entraxe_w * Math.Sin(2 * Math.PI * (essai - 1) / NbSatellites + decal_rot_porte_sat - Math.PI / 2) * echelle)
                                largeur_base = CSng(scr_base_X + entraxe_w * Math.Cos(2 * Math.PI * (essai - 1) / NbSatellites + decal_rot_porte_sat - Math.PI / 2) * echelle)
                                ' HScroll1 shifts in whole units, while VScroll1 shifts in tenths.
                                largeur = CSng(largeur_base + CDbl(HScroll1.Value) / 1.0#)
                                hauteur = CSng(hauteur_base + CDbl(VScroll1.Value) / 10.0#)
                                Call tracage_profil_denture()
                            Next essai
                        Case 2
                            ' The carrier stays at 0, and the planet spacing term uses only (1 -
                            ' nbdent3 / nbdent2).
                            decal_rot_porte_sat = 0
                            For essai = 1 To NbSatellites
                                If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot = -decal_rot_base * (nbdent1 / nbdent2) - 2 * Math.PI * (essai - 1) * (1 - nbdent3 / nbdent2) / NbSatellites + Math.PI / nbdent2
                                If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot = -decal_rot_base * (nbdent1 / nbdent2) - 2 * Math.PI * (essai - 1) * (1 - nbdent3 / nbdent2) / NbSatellites
                                hauteur_base = CSng(scr_base_Y + entraxe_w * Math.Sin(2 * Math.PI * (essai - 1) / NbSatellites + decal_rot_porte_sat - Math.PI / 2) * echelle)
                                largeur_base = CSng(scr_base_X + entraxe_w * Math.Cos(2 * Math.PI * (essai - 1) / NbSatellites + decal_rot_porte_sat - Math.PI / 2) * echelle)
                                largeur = CSng(largeur_base + CDbl(HScroll1.Value) / 1.0#)
                                hauteur = CSng(hauteur_base + CDbl(VScroll1.Value) / 10.0#)
                                Call tracage_profil_denture()
                            Next essai
                        Case 3
                            decal_rot_porte_sat = -decal_rot / (1 + nbdent3 / nbdent1)
                            For essai = 1 To NbSatellites
                                If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot = -decal_rot_porte_sat * (1 - nbdent3 / nbdent2) - 2 * Math.PI * (essai - 1) * (1 - nbdent3 / nbdent2) / NbSatellites + Math.PI / nbdent2
                                If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot = -decal_rot_porte_sat * (1 - nbdent3 / nbdent2) - 2 * Math.PI * (essai - 1) * (1 - nbdent3 / nbdent2) / NbSatellites
                                hauteur_base = CSng(scr_base_Y + entraxe_w * Math.Sin(2 * Math.PI * (essai - 1) / NbSatellites + decal_rot_porte_sat - Math.PI / 2) * echelle)
                                largeur_base = CSng(scr_base_X + entraxe_w * Math.Cos(2 * Math.PI * (essai - 1) / NbSatellites + decal_rot_porte_sat - Math.PI / 2) * echelle)
                                largeur = CSng(largeur_base + CDbl(HScroll1.Value) / 1.0#)
                                hauteur = CSng(hauteur_base + CDbl(VScroll1.Value) / 10.0#)
                                Call tracage_profil_denture()
                            Next essai
                    End Select
                End If
                
        End Select
		
        ' Only the vertical position is recomputed. largeur keeps its earlier value, which after a
        ' planet loop is the last planet's centre.
        hauteur = CSng(hauteur_base + CDbl(VScroll1.Value) / 10.0#)
        Call tracage_profil_denture()
		
		Select Case type_engrenage
			
			Case "epicycloidal"
				
				' Third pass of the full assembly: element 3 is drawn at the centre point.
				If RadioButton03.Checked = True Then
					If nom_epure.Text = texte_objets(5610) Then Call data_element3()
					If nom_epure.Text = texte_objets(5640) Then Exit Sub
					
					Select Case element_fixe_epicycloidal
						Case 1
							If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot = -decal_rot_porte_sat * (1 + nbdent1 / nbdent3) + Math.PI / nbdent3
							If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot = -decal_rot_porte_sat * (1 + nbdent1 / nbdent3)
						Case 2
							If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot = -decal_rot_base * (nbdent1 / nbdent3) + Math.PI / nbdent3
							If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot = -decal_rot_base * (nbdent1 / nbdent3)
						Case 3
							' The angle depends only on the parity of nbdent2: π / nbdent3 when it
							' is even, 0 when it is odd.
							If nbdent2 / 2 - Int(nbdent2 / 2) = 0 Then decal_rot = Math.PI / nbdent3
							If nbdent2 / 2 - Int(nbdent2 / 2) <> 0 Then decal_rot = 0
					End Select
					hauteur_base = scr_base_Y
					largeur_base = scr_base_X
					largeur = CSng(largeur_base + CDbl(HScroll1.Value) / 1.0#)
					hauteur = CSng(hauteur_base + CDbl(VScroll1.Value) / 10.0#)
					Call tracage_profil_denture()
				End If
				
		End Select
		
		' Draws the options for each listed type, and for the planetary case only when
		' RadioButton01 or RadioButton02 is checked.
		Select Case type_engrenage
			Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"
				Call tracage_engrenement_options()
			Case "epicycloidal"
				If RadioButton01.Checked = True Then Call tracage_engrenement_options()
				If RadioButton02.Checked = True Then Call tracage_engrenement_options()
		End Select
		
		' Restores the saved angle so that repeated calls start from the same value instead of
		' building on the last result.
		decal_rot = decal_rot_base
		
	End Sub
	
	''' <summary>
	''' Button6 click handler; it passes the request to MDIdenture.mnuTracage3D.
	''' </summary>
	Public Sub Tracage3D(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
		'Ouverture de la fenêtre de dialogue de visualisation 3D
		MDIdenture.mnuTracage3D()
	End Sub
End Class
