' Drives three pop-up panels on the pinion form, for profile shift, tip diameter and root
' diameter. Each opening handler hides every panel and recentres all six horizontally on
' MDIdenture at a height of 150. It then shows its own panel, ticks the option matching the
' control that raised the event, and blanks the competing inputs and their error marks. Each
' validation handler reads the ticked input through calculs.F_ContValNum and derives the paired
' quantity from shared values such as module_n, nbdent1, deport1 and the helix angle. It writes
' the results back to the main fields, hides the panel and calls calculs.calcul_engrenage; the
' closing handlers only hide their panel. Option Strict Off is what lets the handlers read
' sender.Name late-bound on a plain Object.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class frm1_pignon
	Inherits System.Windows.Forms.Form
#Region "Suite du code généré par le Concepteur Windows Form "
#End Region 
#Region "Ouverture boite de dialogue Déport"
	''' <summary>
	''' Wired to six controls, so clicking any shift-related field opens the same panel, and
	''' sender.Name decides which input mode is preselected.
	''' </summary>
	Private Sub AfficherBoiteDeport(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_wkn.Click, aff_sn.Click, aff_x.SelectedIndexChanged, aff_wkn1.Click, aff_sn1.Click, aff_x1.Click
		
		choix_dtete.Visible = False
		choix_dpied.Visible = False
		choix_hauteur_dent.Visible = False
		choix_rf_max.Visible = False
		choix_csx.Visible = False
		' The width difference divided by 2 is a Double that is narrowed to Integer implicitly.
		' All six panels are placed even though only one is shown, so whichever opens next is
		' already centred.
		choix_deport.Location = New System.Drawing.Point(((MDIdenture.Width - choix_deport.Width) / 2), 150)
		choix_dpied.Location = New System.Drawing.Point(((MDIdenture.Width - choix_dpied.Width) / 2), 150)
		choix_dtete.Location = New System.Drawing.Point(((MDIdenture.Width - choix_dtete.Width) / 2), 150)
		choix_hauteur_dent.Location = New System.Drawing.Point(((MDIdenture.Width - choix_hauteur_dent.Width) / 2), 150)
		choix_rf_max.Location = New System.Drawing.Point(((MDIdenture.Width - choix_rf_max.Width) / 2), 150)
		choix_csx.Location = New System.Drawing.Point(((MDIdenture.Width - choix_csx.Width) / 2), 150)
		choix_deport.Visible = True
		choix_deport.BringToFront()
		
		' Only one of x, sn and Wkn is used at a time, so the other two boxes are emptied and
		' their error marks cleared, which keeps stale errors from an earlier attempt from
		' showing.
		If (CStr(sender.Name) = aff_x1.Name) Or (CStr(sender.Name) = aff_x.Name) Then
			aff_x.Focus()
			Option1.Checked = True
			aff_sn.Text = ""
			aff_wkn.Text = ""
			MDIdenture.ErrorProvider.SetError(aff_sn, "")
			MDIdenture.ErrorProvider.SetError(aff_wkn, "")
		ElseIf (CStr(sender.Name) = aff_sn1.Name) Or (CStr(sender.Name) = aff_sn.Name) Then 
			aff_sn.Focus()
			Option2.Checked = True
			aff_x.Text = ""
			aff_wkn.Text = ""
			MDIdenture.ErrorProvider.SetError(aff_x, "")
			MDIdenture.ErrorProvider.SetError(aff_wkn, "")
		ElseIf (CStr(sender.Name) = aff_wkn1.Name) Or (CStr(sender.Name) = aff_wkn.Name) Or (CStr(sender.Name) = aff_nbkp1.Name) Then 
			aff_wkn.Focus()
			Option3.Checked = True
			' Prefills the span tooth count with the current aff_k1 value, and the control count when
			' the panel opens from Wkn1, so a count typed in the panel stays.
			aff_nbkt.Text = aff_k1.Text
			If CStr(sender.Name) = aff_wkn1.Name Then aff_nbkp1.Text = aff_k1.Text
			aff_x.Text = ""
			aff_sn.Text = ""
			MDIdenture.ErrorProvider.SetError(aff_x, "")
			MDIdenture.ErrorProvider.SetError(aff_sn, "")
		End If
	End Sub
#End Region 
#Region "Validation boite dialogue Déport"
	''' <summary>
	''' Turns whichever of the three inputs is ticked into deport1. If none is ticked, deport1 keeps
	''' its previous value and the rest still runs.
	''' </summary>
	Private Sub CalculerBoiteDeport(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		
		If Option1.Checked = True Then
			deport1 = calculs.F_ContValNum(aff_x.Text, aff_x)
		End If 
		If Option2.Checked = True Then
			sn = calculs.F_ContValNum(aff_sn.Text, aff_sn)
			' Solves sn = m(π/2 + 2x·tan αn) for x. For example, sn = 3.5, module_n = 2 and tan αn
			' = 0.364 give (3.5 − 3.1416) / 1.456 ≈ 0.246.
			deport1 = (sn - (module_n * 1.570796326794895)) / (2 * module_n * Math.Tan(alpha_n))
		End If 
		
		If Option3.Checked = True Then
			wkn = calculs.F_ContValNum(aff_wkn.Text, aff_wkn)
			k_p = calculs.F_ContValNum(aff_nbkp1.Text, aff_nbkp1)
			' A span over fewer than two teeth is refused. The method returns before touching
			' deport1 or the display, and the panel stays open for correction.
			If k_p < 2 Then
				message = texte_objets(6490)
				MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
				Exit Sub
			End If 
			
			' The "gauche" type reads invalpha_t1 and beta1 where every other type reads
			' invalpha_t and beta; the same split recurs through the rest of the file.
			If type_engrenage = "gauche" Then
				' Solves Wkn = m·cos αn·((k − 0.5)π + z·inv αt) + 2x·m·sin αn for x.
				deport1 = (wkn - (((k_p - 0.5) * pi + nbdent1 * invalpha_t1) * module_n * Math.Cos(alpha_n))) / (2 * module_n * Math.Sin(alpha_n))
			Else
				deport1 = (wkn - (((k_p - 0.5) * pi + nbdent1 * invalpha_t) * module_n * Math.Cos(alpha_n))) / (2 * module_n * Math.Sin(alpha_n))
			End If 
		End If 
		
        ' "conique" is not listed, so for that type Option4 and Option5 leave heights and
        ' diameters unchanged.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal", "gauche"

                ' Option4 keeps the current diameters and recomputes both heights from the new
                ' shift. A diameter of zero or less leaves its height as it was, but both heights
                ' are still redisplayed.
                If Option4.Checked = True Then
                    If dtete1 > 0 Then
                        If type_engrenage = "gauche" Then
                            ' Example: module_n = 2, nbdent1 = 20, beta = 0, deport1 = 0 and
                            ' dtete1 = 44 give ha1 = (22 − 20) / 2 = 1.
                            ha1 = ((dtete1) / module_n - ((nbdent1 / Math.Cos(beta1) + 2 * deport1))) / 2
                        Else
                            ha1 = ((dtete1) / module_n - ((nbdent1 / Math.Cos(beta) + 2 * deport1))) / 2
                        End If
                    End If
                    If dpied1 > 0 Then
                        If type_engrenage = "gauche" Then
                            hf1 = ((nbdent1 / Math.Cos(beta1) - (dpied1) / module_n + 2 * deport1)) / 2
                        Else
                            hf1 = ((nbdent1 / Math.Cos(beta) - (dpied1) / module_n + 2 * deport1)) / 2
                        End If
                    End If
                    aff_ha1.Text = Format(ha1, "0.000")
                    aff_hf1.Text = Format(hf1, "0.000")
                End If
                ' Option5 keeps the heights and moves both diameters instead. With module_n = 2,
                ' nbdent1 = 20, beta = 0, deport1 = 0.5 and ha1 = 1, dtete1 becomes 2·(20 + 3) =
                ' 46.
                If Option5.Checked = True Then
                    If type_engrenage = "gauche" Then
                        dtete1 = module_n * ((nbdent1 / Math.Cos(beta1) + 2 * (deport1 + ha1)))
                        dpied1 = module_n * ((nbdent1 / Math.Cos(beta1) + 2 * (deport1 - hf1)))
                    Else
                        dtete1 = module_n * ((nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1)))
                        dpied1 = module_n * ((nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1)))
                    End If
                    aff_da1.Text = Format(dtete1, "0.000")
                    aff_df1.Text = Format(dpied1, "0.000")
                End If
        End Select

        ' Sits outside the Select, so for every gear type it blanks the four display fields
        ' without altering the stored values.
        If Option6.Checked = True Then
            aff_da1.Text = ""
            aff_df1.Text = ""
            aff_ha1.Text = ""
            aff_hf1.Text = ""
        End If
        ' The shift is shown to four decimals, while diameters and heights use three.
        aff_x1.Text = Format(deport1, "0.0000")
        choix_deport.Visible = False
        ' Runs last, once every shared value above is set, because it recalculates the gear from
        ' them.
        calculs.calcul_engrenage()

    End Sub

    Private Sub FermerBoiteDeport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        choix_deport.Visible = False
    End Sub
#End Region 
#Region "Ouverture boite de dialogue Du1"
	''' <summary>
	''' Also fires on the panel's own option buttons and on aff2_ha1, so switching mode inside the
	''' open panel reruns this set-up. When aff_ISO53 is ticked, a message is shown and no panel
	''' opens.
	''' </summary>
	Private Sub AfficherBoiteDtete(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff2_da1.Click, aff2_ha1.SelectedIndexChanged, Option9.Click, Option10.Click, aff_ha1.Click, aff_da1.Click
		
		If aff_ISO53.Checked = True Then
			MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
		Else
			choix_deport.Visible = False
			choix_dtete.Visible = False
			choix_dpied.Visible = False
			choix_hauteur_dent.Visible = False
			choix_rf_max.Visible = False
			choix_csx.Visible = False
			choix_deport.Location = New System.Drawing.Point(((MDIdenture.Width - choix_deport.Width) / 2), 150)
			choix_dpied.Location = New System.Drawing.Point(((MDIdenture.Width - choix_dpied.Width) / 2), 150)
			choix_dtete.Location = New System.Drawing.Point(((MDIdenture.Width - choix_dtete.Width) / 2), 150)
			choix_hauteur_dent.Location = New System.Drawing.Point(((MDIdenture.Width - choix_hauteur_dent.Width) / 2), 150)
			choix_rf_max.Location = New System.Drawing.Point(((MDIdenture.Width - choix_rf_max.Width) / 2), 150)
			choix_csx.Location = New System.Drawing.Point(((MDIdenture.Width - choix_csx.Width) / 2), 150)
			choix_dtete.Visible = True
			choix_dtete.BringToFront()
			
			' A diameter-side sender preselects diameter entry and clears the height box; a
			' height-side sender does the reverse.
			If (CStr(sender.Name) = aff_da1.Name) Or (CStr(sender.Name) = aff2_da1.Name) Or (CStr(sender.Name) = Option9.Name) Then 
				aff2_da1.Focus()
				Option9.Checked = True
				aff2_ha1.Text = ""
				MDIdenture.ErrorProvider.SetError(aff2_ha1, "")
			ElseIf (CStr(sender.Name) = aff_ha1.Name) Or (CStr(sender.Name) = aff2_ha1.Name) Or (CStr(sender.Name) = Option10.Name) Then 
				aff2_ha1.Focus()
				Option10.Checked = True
				aff2_da1.Text = ""
				MDIdenture.ErrorProvider.SetError(aff2_da1, "")
			End If
		End If
	End Sub
#End Region 
#Region "Validation boite dialogue Du1"
	''' <summary>
	''' Option9 takes a tip diameter and derives ha1, while Option10 takes ha1 and derives the
	''' diameter, with one formula pair per gear type.
	''' </summary>
	Private Sub CalculerBoiteDtete(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
		
		If Option9.Checked = True Then
			dtete1 = calculs.F_ContValNum(aff2_da1.Text, aff2_da1)
		End If 
		If Option10.Checked = True Then
			ha1 = calculs.F_ContValNum(aff2_ha1.Text, aff2_ha1)
		End If 
		
		Select Case type_engrenage
			Case "exter", "inter", "epicycloidal"
				If Option9.Checked = True Then
					' A zero or negative diameter sets ha1 to 0 rather than yielding a negative
					' height.
					If dtete1 <= 0 Then
						ha1 = 0
					Else
						' Example: module_n = 2, nbdent1 = 20, beta = 0, deport1 = 0.5 and dtete1
						' = 46 give ha1 = (23 − 21) / 2 = 1.
						ha1 = (dtete1 / module_n - (nbdent1 / Math.Cos(beta) + 2 * deport1)) / 2
					End If
				End If
				If Option10.Checked = True Then
					dtete1 = module_n * ((nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1)))
				End If
			Case "roue-vis"
				If Option9.Checked = True Then
					If dtete1 <= 0 Then
						ha1 = 0
					Else
						' Works from dprimitif1 rather than tooth count: half the radial excess
						' over the module. For example, dtete1 − dprimitif1 = 2 with module_n = 2
						' gives 0.5.
						ha1 = (dtete1 - dprimitif1) / (2 * module_n)
					End If
				End If
				If Option10.Checked = True Then
					dtete1 = dprimitif1 + 2 * module_n * ha1
				End If
			Case "cremaillere"
				If Option9.Checked = True Then
					If dtete1 <= 0 Then
						ha1 = 0
					Else
						' There is no factor 2 here, so the same excess of 2 with module_n = 2
						' gives ha1 = 1.
						ha1 = (dtete1 - dprimitif1) / module_n
					End If
				End If
				If Option10.Checked = True Then
					dtete1 = dprimitif1 + module_n * ha1
				End If
			Case "gauche"
				If Option9.Checked = True Then
					If dtete1 <= 0 Then
						ha1 = 0
					Else
						ha1 = (dtete1 / module_n - (nbdent1 / Math.Cos(beta1) + 2 * deport1)) / 2
					End If
				End If
				If Option10.Checked = True Then
					dtete1 = module_n * ((nbdent1 / Math.Cos(beta1) + 2 * (deport1 + ha1)))
				End If
			Case "conique"
				If Option9.Checked = True Then
					If dtete1 <= 0 Then
						ha1 = 0
					Else
						' Divides by cos(delta_1), so the height is measured along the cone rather
						' than radially.
						ha1 = (dtete1 - dprimitif1) / (2 * module_n * Math.Cos(delta_1))
					End If
				End If
				If Option10.Checked = True Then
					dtete1 = dprimitif1 + 2 * module_n * Math.Cos(delta_1) * ha1
				End If
		End Select
		
		' Both fields are rewritten in either mode, so the main form always shows a matching
		' diameter and height pair.
		aff_da1.Text = Format(dtete1, "0.000")
		aff_ha1.Text = Format(ha1, "0.000")
		
		choix_dtete.Visible = False
		calculs.calcul_engrenage()
	End Sub
	
	Private Sub FermerBoiteDtete(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		choix_dtete.Visible = False
	End Sub
#End Region 
#Region "Ouverture boite de dialogue Df1"
	''' <summary>
	''' Mirrors the tip-diameter opener for the root diameter and height, including the refusal when
	''' aff_ISO53 is ticked.
	''' </summary>
	Private Sub AfficherBoiteDpied(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option12.Click, Option11.Click, aff2_df1.Click, aff2_hf1.SelectedIndexChanged, aff_hf1.Click, aff_df1.Click
		
		If aff_ISO53.Checked = True Then
			MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
		Else
			choix_deport.Visible = False
			choix_dtete.Visible = False
			choix_dpied.Visible = False
			choix_hauteur_dent.Visible = False
			choix_rf_max.Visible = False
			choix_csx.Visible = False
			choix_deport.Location = New System.Drawing.Point(((MDIdenture.Width - choix_deport.Width) / 2), 150)
			choix_dpied.Location = New System.Drawing.Point(((MDIdenture.Width - choix_dpied.Width) / 2), 150)
			choix_dtete.Location = New System.Drawing.Point(((MDIdenture.Width - choix_dtete.Width) / 2), 150)
			choix_hauteur_dent.Location = New System.Drawing.Point(((MDIdenture.Width - choix_hauteur_dent.Width) / 2), 150)
			choix_rf_max.Location = New System.Drawing.Point(((MDIdenture.Width - choix_rf_max.Width) / 2), 150)
			choix_csx.Location = New System.Drawing.Point(((MDIdenture.Width - choix_csx.Width) / 2), 150)
			choix_dpied.Visible = True
			choix_dpied.BringToFront()
			
			If (CStr(sender.Name) = aff_df1.Name) Or (CStr(sender.Name) = aff2_df1.Name) Or (CStr(sender.Name) = Option11.Name) Then 
				aff2_df1.Focus()
				Option11.Checked = True
				aff2_hf1.Text = ""
				MDIdenture.ErrorProvider.SetError(aff2_hf1, "")
			ElseIf (CStr(sender.Name) = aff_hf1.Name) Or (CStr(sender.Name) = aff2_hf1.Name) Or (CStr(sender.Name) = Option12.Name) Then 
				aff2_hf1.Focus()
				Option12.Checked = True
				aff2_df1.Text = ""
				MDIdenture.ErrorProvider.SetError(aff2_df1, "")
			End If
		End If
	End Sub
#End Region 
#Region "Validation boite dialogue Df1"
	''' <summary>
	''' Option11 takes a root diameter and derives hf1, while Option12 takes hf1 and derives the
	''' diameter.
	''' </summary>
	Private Sub CalculerBoiteDpied(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
		
		If Option11.Checked = True Then
			dpied1 = calculs.F_ContValNum(aff2_df1.Text, aff2_df1)
		End If 
		If Option12.Checked = True Then
			hf1 = calculs.F_ContValNum(aff2_hf1.Text, aff2_hf1)
		End If 
		
		Select Case type_engrenage
			Case "exter", "inter", "epicycloidal"
				If Option11.Checked = True Then
					' A zero or negative root diameter sets hf1 to 0.
					If dpied1 <= 0 Then
						hf1 = 0
					Else
						' Example: module_n = 2, nbdent1 = 20, beta = 0, deport1 = 0 and dpied1 =
						' 35 give hf1 = (20 − 17.5) / 2 = 1.25.
						hf1 = ((nbdent1 / Math.Cos(beta) - (dpied1) / module_n + 2 * deport1)) / 2
					End If
				End If
				If Option12.Checked = True Then
					dpied1 = module_n * ((nbdent1 / Math.Cos(beta) + 2 * ((deport1 - hf1))))
				End If
			Case "roue-vis"
				If Option11.Checked = True Then
					If dpied1 <= 0 Then
						hf1 = 0
					Else
						' Root height is measured below dprimitif1, so the difference is reversed
						' compared with the tip case.
						hf1 = (dprimitif1 - dpied1) / (2 * module_n)
					End If
				End If
				If Option12.Checked = True Then
					dpied1 = dprimitif1 - 2 * module_n * hf1
				End If
			Case "cremaillere"
				If Option11.Checked = True Then
					If dpied1 <= 0 Then
						hf1 = 0
					Else
						' As for the tip, there is no factor 2, unlike "roue-vis".
						hf1 = (dprimitif1 - dpied1) / module_n
					End If
				End If
				If Option12.Checked = True Then
					dpied1 = dprimitif1 - module_n * hf1
				End If
			Case "gauche"
				If Option11.Checked = True Then
					If dpied1 <= 0 Then
						hf1 = 0
					Else
						hf1 = ((nbdent1 / Math.Cos(beta1) - (dpied1) / module_n + 2 * deport1)) / 2
					End If
				End If
				If Option12.Checked = True Then
					dpied1 = module_n * ((nbdent1 / Math.Cos(beta1) + 2 * ((deport1 - hf1))))
				End If
			Case "conique"
				If Option11.Checked = True Then
					If dpied1 <= 0 Then
						hf1 = 0
					Else
						' As on the tip side, the difference is divided by cos(delta_1).
						hf1 = (dprimitif1 - dpied1) / (2 * module_n * Math.Cos(delta_1))
					End If
				End If
				If Option12.Checked = True Then
					dpied1 = dprimitif1 - 2 * module_n * Math.Cos(delta_1) * hf1
				End If
		End Select
		
		' Both root fields are redisplayed before the panel hides and the gear is recomputed.
		aff_df1.Text = Format(dpied1, "0.000")
		aff_hf1.Text = Format(hf1, "0.000")
		
		choix_dpied.Visible = False
		calculs.calcul_engrenage()
	End Sub
	
	Private Sub FermerBoiteDpied(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		choix_dpied.Visible = False
	End Sub
#End Region
End Class
