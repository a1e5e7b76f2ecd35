' Refreshes the gear-mould form's captions and computes the defects a cutting wire leaves on each
' of up to three gear elements. affichage_texte fills every caption from the texte_objets text
' table and labels the trace buttons according to type_engrenage. Clicking a caption passes the
' last four characters of its name to MDIdenture.affichage_information. Editing a correction or
' shrink box re-runs calcul_engrenage, unless the form is initializing or index_calcul_boucle is
' nonzero. The wire-defect panel reads the *_M gear dimensions and the ra/rf/beta values held
' outside this class, and is hidden again by Button0 or by deactivating the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frm_moule
    Inherits System.Windows.Forms.Form

	Sub affichage_texte()
	' With Resume Next, a failing assignment is skipped and the rest of the captions are still
	' filled.
	On Error Resume Next
	
  ' These three captions copy the text of the main window's home toolbar buttons, so they always
  ' match it.
  affichage_texte0_1216.Text = MDIdenture.ToolStripButtonAccueilPignon.Text
  affichage_texte0_1221.Text = MDIdenture.ToolStripButtonAccueilRoue.Text
  affichage_texte0_1222.Text = MDIdenture.ToolStripButtonAccueilCouronne.Text

  
	' For a type_engrenage value outside these cases, the three trace buttons keep whatever text
	' they already had.
	Select Case type_engrenage
	
    Case "exter", "inter", "gauche", "conique"
      Button1_1.Text = texte_objets(1346)
      Button2_1.Text = texte_objets(1348)
      ' Only the epicycloidal case gives a third element a caption; every other type blanks
      ' Button3_1.
      Button3_1.Text = ""

    Case "roue-vis"
      Button1_1.Text = texte_objets(1354)
      Button2_1.Text = texte_objets(1348)
      Button3_1.Text = ""

    Case "cremaillere"
      Button1_1.Text = texte_objets(1356)
      Button2_1.Text = texte_objets(1348)
      Button3_1.Text = ""

    Case "epicycloidal"
      Button1_1.Text = texte_objets(1346)
      Button2_1.Text = texte_objets(1350)
      Button3_1.Text = texte_objets(1352)

	End Select


  choix_defaut_decoupe.Text = texte_objets(3660)

  Button0.Text = texte_objets(2050)

  Button1_2.Text = texte_objets(3625)
  Button2_2.Text = texte_objets(3625)
  Button3_2.Text = texte_objets(3625)


  affichage_texte0_3630.Text = texte_objets(3630)
  affichage_texte0_3635.Text = texte_objets(3635)
  affichage_texte0_3640.Text = texte_objets(3640)
  affichage_texte0_3645.Text = texte_objets(3645)
  affichage_texte0_3650.Text = texte_objets(3650)
  affichage_texte0_3655.Text = texte_objets(3655)

  ' Most captions take the texte_objets entry whose index equals the numeric suffix of the control
  ' name, which affichage_info depends on.
  affichage_texte1_3308.Text = texte_objets(3308)

	affichage_texte1_3600.Text =	texte_objets(3600)
	affichage_texte1_3605.Text =	texte_objets(3605)
	affichage_texte1_3607.Text =	texte_objets(3607)
	affichage_texte1_3610.Text =	texte_objets(3610)
	affichage_texte1_3615.Text =	texte_objets(3615)
	affichage_texte1_3620.Text =	texte_objets(3620)

	affichage_texte1_3000.Text =	texte_objets(3000)
	affichage_texte1_3002.Text =	texte_objets(3002)
	affichage_texte1_3004.Text =	texte_objets(3004)
	affichage_texte1_3006.Text =	texte_objets(3006)
	affichage_texte1_3008.Text =	texte_objets(3008)
	affichage_texte1_3010.Text =	texte_objets(3010)
	affichage_texte1_3012.Text =	texte_objets(3012)
	affichage_texte1_3014.Text =	texte_objets(3014)
	affichage_texte1_3016.Text =	texte_objets(3016)
	affichage_texte1_3018.Text =	texte_objets(3018)
	affichage_texte1_3020.Text =	texte_objets(3020)
	affichage_texte1_3022.Text =	texte_objets(3022)
	affichage_texte1_3026.Text =	texte_objets(3026)
	affichage_texte1_3028.Text =	texte_objets(3028)
	affichage_texte1_3034.Text =	texte_objets(3034)

	affichage_texte1_3040.Text =	texte_objets(3040)
	affichage_texte1_3042.Text =	texte_objets(3042)
	affichage_texte1_3044.Text =	texte_objets(3044)
	affichage_texte1_3046.Text =	texte_objets(3046)


  ' This label ends in 3309 but shows entry 3308, so clicking it sends "3309" to
  ' affichage_information, not "3308".
  affichage_texte2_3309.Text = texte_objets(3308)

	affichage_texte2_3600.Text =	texte_objets(3600)
	affichage_texte2_3605.Text =	texte_objets(3605)
	affichage_texte2_3607.Text =	texte_objets(3607)
	affichage_texte2_3610.Text =	texte_objets(3610)
	affichage_texte2_3615.Text =	texte_objets(3615)
	affichage_texte2_3620.Text =	texte_objets(3620)

	affichage_texte2_3000.Text =	texte_objets(3000)
	affichage_texte2_3002.Text =	texte_objets(3002)
	affichage_texte2_3004.Text =	texte_objets(3004)
	affichage_texte2_3006.Text =	texte_objets(3006)
	affichage_texte2_3008.Text =	texte_objets(3008)
	affichage_texte2_3010.Text =	texte_objets(3010)
	affichage_texte2_3012.Text =	texte_objets(3012)
	affichage_texte2_3014.Text =	texte_objets(3014)
	affichage_texte2_3016.Text =	texte_objets(3016)
	affichage_texte2_3018.Text =	texte_objets(3018)
	affichage_texte2_3020.Text =	texte_objets(3020)
	affichage_texte2_3022.Text =	texte_objets(3022)
	affichage_texte2_3026.Text =	texte_objets(3026)
	affichage_texte2_3028.Text =	texte_objets(3028)
	affichage_texte2_3034.Text =	texte_objets(3034)

	affichage_texte2_3040.Text =	texte_objets(3040)
	affichage_texte2_3042.Text =	texte_objets(3042)
	affichage_texte2_3044.Text =	texte_objets(3044)
	affichage_texte2_3046.Text =	texte_objets(3046)

  affichage_texte3_3309.Text = texte_objets(3308)

	affichage_texte3_3600.Text =	texte_objets(3600)
	affichage_texte3_3605.Text =	texte_objets(3605)
	affichage_texte3_3607.Text =	texte_objets(3607)
	affichage_texte3_3610.Text =	texte_objets(3610)
	affichage_texte3_3615.Text =	texte_objets(3615)
	affichage_texte3_3620.Text =	texte_objets(3620)

	affichage_texte3_3000.Text =	texte_objets(3000)
	affichage_texte3_3002.Text =	texte_objets(3002)
	affichage_texte3_3004.Text =	texte_objets(3004)
	affichage_texte3_3006.Text =	texte_objets(3006)
	affichage_texte3_3008.Text =	texte_objets(3008)
	affichage_texte3_3010.Text =	texte_objets(3010)
	affichage_texte3_3012.Text =	texte_objets(3012)
	affichage_texte3_3014.Text =	texte_objets(3014)
	affichage_texte3_3016.Text =	texte_objets(3016)
	affichage_texte3_3018.Text =	texte_objets(3018)
	affichage_texte3_3020.Text =	texte_objets(3020)
	affichage_texte3_3022.Text =	texte_objets(3022)
	affichage_texte3_3026.Text =	texte_objets(3026)
	affichage_texte3_3028.Text =	texte_objets(3028)
	affichage_texte3_3034.Text =	texte_objets(3034)

	affichage_texte3_3040.Text =	texte_objets(3040)
	affichage_texte3_3042.Text =	texte_objets(3042)
	affichage_texte3_3044.Text =	texte_objets(3044)
	affichage_texte3_3046.Text =	texte_objets(3046)

  End Sub

	''' <summary>
	''' One handler serves every caption label; the label's own name carries the index of the
	''' information to show.
	''' </summary>
	Private Sub affichage_info(ByVal sender As Object, ByVal e As EventArgs) _
    Handles affichage_texte0_3630.Click, affichage_texte0_3635.Click, affichage_texte0_3640.Click, affichage_texte0_3645.Click, affichage_texte0_3650.Click, affichage_texte0_3655.Click, _
affichage_texte1_3308.Click, affichage_texte1_3600.Click, affichage_texte1_3605.Click, affichage_texte1_3607.Click, affichage_texte1_3610.Click, affichage_texte1_3615.Click, affichage_texte1_3620.Click, _
affichage_texte1_3000.Click, affichage_texte1_3002.Click, affichage_texte1_3004.Click, affichage_texte1_3006.Click, affichage_texte1_3008.Click, affichage_texte1_3010.Click, affichage_texte1_3012.Click, affichage_texte1_3014.Click, affichage_texte1_3016.Click, affichage_texte1_3018.Click, affichage_texte1_3020.Click, affichage_texte1_3022.Click, affichage_texte1_3026.Click, affichage_texte1_3028.Click, affichage_texte1_3034.Click, _
affichage_texte1_3040.Click, affichage_texte1_3042.Click, affichage_texte1_3044.Click, affichage_texte1_3046.Click, _
affichage_texte2_3309.Click, affichage_texte2_3600.Click, affichage_texte2_3605.Click, affichage_texte2_3607.Click, affichage_texte2_3610.Click, affichage_texte2_3615.Click, affichage_texte2_3620.Click, _
affichage_texte2_3000.Click, affichage_texte2_3002.Click, affichage_texte2_3004.Click, affichage_texte2_3006.Click, affichage_texte2_3008.Click, affichage_texte2_3010.Click, affichage_texte2_3012.Click, affichage_texte2_3014.Click, affichage_texte2_3016.Click, affichage_texte2_3018.Click, affichage_texte2_3020.Click, affichage_texte2_3022.Click, affichage_texte2_3026.Click, affichage_texte2_3028.Click, affichage_texte2_3034.Click, _
affichage_texte2_3040.Click, affichage_texte2_3042.Click, affichage_texte2_3044.Click, affichage_texte2_3046.Click, _
affichage_texte3_3309.Click, affichage_texte3_3600.Click, affichage_texte3_3605.Click, affichage_texte3_3607.Click, affichage_texte3_3610.Click, affichage_texte3_3615.Click, affichage_texte3_3620.Click, _
affichage_texte3_3000.Click, affichage_texte3_3002.Click, affichage_texte3_3004.Click, affichage_texte3_3006.Click, affichage_texte3_3008.Click, affichage_texte3_3010.Click, affichage_texte3_3012.Click, affichage_texte3_3014.Click, affichage_texte3_3016.Click, affichage_texte3_3018.Click, affichage_texte3_3020.Click, affichage_texte3_3022.Click, affichage_texte3_3026.Click, affichage_texte3_3028.Click, affichage_texte3_3034.Click, _
affichage_texte3_3040.Click, affichage_texte3_3042.Click, affichage_texte3_3044.Click, affichage_texte3_3046.Click
        ' Right takes the last four characters, e.g. "affichage_texte1_3600" gives "3600"; sender
        ' is late-bound because Option Strict is off.
        index_information = VB.Right(sender.Name, 4)
        MDIdenture.affichage_information(index_information)

	End Sub

  ''' <summary>
  ''' Every correction and shrink box of the three elements triggers a full gear recalculation.
  ''' </summary>
  Private Sub entree_donnees1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
    Handles aff_cor_dpied1.TextChanged, aff_retraitD1.TextChanged, aff_cor_dtete1.TextChanged, aff_retraitE1.TextChanged, aff_cor_Wk1.TextChanged, _
            aff_cor_dpied2.TextChanged, aff_retraitD2.TextChanged, aff_cor_dtete2.TextChanged, aff_retraitE2.TextChanged, aff_cor_Wk2.TextChanged, _
            aff_retraitP1.TextChanged, aff_retraitP2.TextChanged, aff_retraitP3.TextChanged, _
            aff_cor_dpied3.TextChanged, aff_retraitD3.TextChanged, aff_cor_dtete3.TextChanged, aff_retraitE3.TextChanged, aff_cor_Wk3.TextChanged
    ' Text set while the form is being built must not start a calculation.
    If Me.IsInitializing = True Then Exit Sub
    ' Recalculation runs only when index_calcul_boucle is zero; with any other value the edit is
    ' taken without recomputing.
    If index_calcul_boucle = 0 Then calcul_engrenage()
  End Sub
  ''' <summary>
  ''' Whichever box changed, all three materials are copied to the pignon and the two wheel forms,
  ''' keeping those forms in step with this one.
  ''' </summary>
  Private Sub matiere_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
    Handles aff_matiere1_M.TextChanged, aff_matiere2_M.TextChanged, aff_matiere3_M.TextChanged
    frm1_pignon.aff_matiere1.Text = aff_matiere1_M.Text
    frm2_roue.aff_matiere2.Text = aff_matiere2_M.Text
    frm3_roue.aff_matiere3.Text = aff_matiere3_M.Text
  End Sub

  ''' <summary>
  ''' Runs on each "compute" button and on every edit of a wire diameter box, and always recomputes
  ''' all three elements.
  ''' </summary>
  Private Sub CalculerBoiteDefautDecoupe(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
  Handles Button1_2.Click, Button2_2.Click, Button3_2.Click, aff_b_M_1.TextChanged, aff_b_M_2.TextChanged, aff_b_M_3.TextChanged
    If Me.IsInitializing = True Then Exit Sub
    ' A runtime error anywhere below jumps to erreur and stops the remaining elements.
    On Error GoTo erreur

    ' BringToFront keeps the panel above the other controls while it is shown.
    choix_defaut_decoupe.Visible = True
    choix_defaut_decoupe.BringToFront()

    ' defauts engendrés par le fil de decoupe:
    b_decoupe_fil1 = F_ContValNum(aff_b_M_1.Text, aff_b_M_1) 'diamètre du fil en mm
    ' Angle in radians between the top and bottom cut profiles: 2·b·tan(beta)/dprimitif. For
    ' example, b = 0.2 mm, tan(beta) = 0.5 and dprimitif = 40 give 0.005 rad, shown as 0.286°. A
    ' zero beta gives a zero angle, and then every defect below is zero.
    angle_entre_profils_haut_bas1 = 2 * b_decoupe_fil1 * Math.Tan(beta1_M) / dprimitif1_M
    ' Pressure angle at the tip circle reduced by ra; a ratio above 1 gives NaN from Math.Acos,
    ' not an error.
    alpha_defaut_da1 = Math.Acos((dbase1_M / 2) / ((dtete1_M) / 2 - ra1))
    ' At or inside the base circle the root angle is forced to 0, so the root defect below becomes
    ' zero instead of NaN.
    If (dbase1_M / 2) / ((dpied1_M / 2 + rf1)) >= 1 Then alpha_defaut_df1 = 0
    If (dbase1_M / 2) / ((dpied1_M / 2 + rf1)) < 1 Then alpha_defaut_df1 = Math.Acos((dbase1_M / 2) / ((dpied1_M) / 2 + rf1))

    ' Each tangential defect is radius·(1−cos(θ/2))·sin(α) at tip, pitch and root. With θ = 0.005
    ' rad, 1−cos(0.0025) ≈ 3.1e-6, so these stay in the thousandths of a millimetre or below.
    defaut_tangentiel_da1 = (((dtete1_M) / 2 - ra1) * (1 - Math.Cos(angle_entre_profils_haut_bas1 / 2)) * Math.Sin(alpha_defaut_da1))
    ' The pitch-circle defect uses the shared alpha_t, not an angle specific to this element.
    defaut_tangentiel_d1 = ((dprimitif1_M / 2) * (1 - Math.Cos(angle_entre_profils_haut_bas1 / 2)) * Math.Sin(alpha_t))
    defaut_tangentiel_df1 = (((dpied1_M / 2) + rf1) * (1 - Math.Cos(angle_entre_profils_haut_bas1 / 2)) * Math.Sin(alpha_defaut_df1))
    ' Radial defect is dtete·(1−cos(θ/2)); for dtete = 44 mm and θ = 0.005 rad that is about
    ' 0.00014 mm, displayed as "-0.000".
    defaut_rayon1 = (2 * ((dtete1_M) / 2) * (1.0# - Math.Cos(angle_entre_profils_haut_bas1 / 2)))
    ' The angle is shown in degrees and the defects are shown negated, all to three decimals.
    aff_teta_1.Text = VB.Format(angle_entre_profils_haut_bas1 * 180 / pi, "0.000")
    aff_delta1_1.Text = VB.Format(-defaut_tangentiel_da1, "0.000")
    aff_delta2_1.Text = VB.Format(-defaut_tangentiel_d1, "0.000")
    aff_delta3_1.Text = VB.Format(-defaut_tangentiel_df1, "0.000")
    aff_delta4_1.Text = VB.Format(-defaut_rayon1, "0.000")

    ' Second element, with the same formulas on the index-2 dimensions and the same shared
    ' alpha_t.
    b_decoupe_fil2 = F_ContValNum(aff_b_M_2.Text, aff_b_M_2) 'diamètre du fil en mm
    angle_entre_profils_haut_bas2 = 2 * b_decoupe_fil2 * Math.Tan(beta2_M) / dprimitif2_M
    alpha_defaut_da2 = Math.Acos((dbase2_M / 2) / ((dtete2_M) / 2 - ra2))
    If (dbase2_M / 2) / ((dpied2_M / 2 + rf2)) >= 1 Then alpha_defaut_df2 = 0
    If (dbase2_M / 2) / ((dpied2_M / 2 + rf2)) < 1 Then alpha_defaut_df2 = Math.Acos((dbase2_M / 2) / ((dpied2_M) / 2 + rf2))

    defaut_tangentiel_da2 = (((dtete2_M) / 2 - ra2) * (1 - Math.Cos(angle_entre_profils_haut_bas2 / 2)) * Math.Sin(alpha_defaut_da2))
    defaut_tangentiel_d2 = ((dprimitif2_M / 2) * (1 - Math.Cos(angle_entre_profils_haut_bas2 / 2)) * Math.Sin(alpha_t))
    defaut_tangentiel_df2 = (((dpied2_M / 2) + rf2) * (1 - Math.Cos(angle_entre_profils_haut_bas2 / 2)) * Math.Sin(alpha_defaut_df2))
    defaut_rayon2 = (2 * ((dtete2_M) / 2) * (1.0# - Math.Cos(angle_entre_profils_haut_bas2 / 2)))
    aff_teta_2.Text = VB.Format(angle_entre_profils_haut_bas2 * 180 / pi, "0.000")
    aff_delta1_2.Text = VB.Format(-defaut_tangentiel_da2, "0.000")
    aff_delta2_2.Text = VB.Format(-defaut_tangentiel_d2, "0.000")
    aff_delta3_2.Text = VB.Format(-defaut_tangentiel_df2, "0.000")
    aff_delta4_2.Text = VB.Format(-defaut_rayon2, "0.000")

    ' Third element, computed and shown even when the gear type has no third element.
    b_decoupe_fil3 = F_ContValNum(aff_b_M_3.Text, aff_b_M_3) 'diamètre du fil en mm
    angle_entre_profils_haut_bas3 = 2 * b_decoupe_fil3 * Math.Tan(beta3_M) / dprimitif3_M
    alpha_defaut_da3 = Math.Acos((dbase3_M / 2) / ((dtete3_M) / 2 - ra3))
    If (dbase3_M / 2) / ((dpied3_M / 2 + rf3)) >= 1 Then alpha_defaut_df3 = 0
    If (dbase3_M / 2) / ((dpied3_M / 2 + rf3)) < 1 Then alpha_defaut_df3 = Math.Acos((dbase3_M / 2) / ((dpied3_M) / 2 + rf3))

    defaut_tangentiel_da3 = (((dtete3_M) / 2 - ra3) * (1 - Math.Cos(angle_entre_profils_haut_bas3 / 2)) * Math.Sin(alpha_defaut_da3))
    defaut_tangentiel_d3 = ((dprimitif3_M / 2) * (1 - Math.Cos(angle_entre_profils_haut_bas3 / 2)) * Math.Sin(alpha_t))
    defaut_tangentiel_df3 = (((dpied3_M / 2) + rf3) * (1 - Math.Cos(angle_entre_profils_haut_bas3 / 2)) * Math.Sin(alpha_defaut_df3))
    defaut_rayon3 = (2 * ((dtete3_M) / 2) * (1.0# - Math.Cos(angle_entre_profils_haut_bas3 / 2)))
    aff_teta_3.Text = VB.Format(angle_entre_profils_haut_bas3 * 180 / pi, "0.000")
    aff_delta1_3.Text = VB.Format(-defaut_tangentiel_da3, "0.000")
    aff_delta2_3.Text = VB.Format(-defaut_tangentiel_d3, "0.000")
    aff_delta3_3.Text = VB.Format(-defaut_tangentiel_df3, "0.000")
    aff_delta4_3.Text = VB.Format(-defaut_rayon3, "0.000")

    ' Exit Sub keeps the normal path from falling into the error message.
    Exit Sub
erreur:
   ' The message comes from the text table, with a fixed code appended so this handler can be
   ' identified.
   message = texte_objets(6400)
    MsgBox(message & " error 231", MsgBoxStyle.Critical, titre_logiciel)
    Exit Sub

  End Sub

  ''' <summary>
  ''' The panel closes on its own button and also whenever the form loses activation.
  ''' </summary>
  Private Sub FermerBoiteDefautDecoupe(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
  Handles Button0.Click, Me.Deactivate
    choix_defaut_decoupe.Visible = False
  End Sub

  Private Sub TraceProfilMoule(ByVal sender As Object, ByVal eventArgs As EventArgs) _
  Handles Button1_1.Click, Button2_1.Click, Button3_1.Click

    ' Dispatch is by control name; each button forwards the matching "trace mould" menu item as
    ' sender, so the shared menu handler acts as if that item had been clicked.
    Select Case sender.name
      Case Button1_1.Name
        MDIdenture.mnuTraceElement(MDIdenture.ToolStripMenuAccueilTraceMoule1, New System.EventArgs)
      Case Button2_1.Name
        MDIdenture.mnuTraceElement(MDIdenture.ToolStripMenuAccueilTraceMoule2, New System.EventArgs)
      Case Button3_1.Name
        MDIdenture.mnuTraceElement(MDIdenture.ToolStripMenuAccueilTraceMoule3, New System.EventArgs)
    End Select

  End Sub

  Private Sub image_icone_Click(ByVal sender As Object, ByVal e As EventArgs) Handles image_icone1.Click, image_icone2.Click, image_icone3.Click

    ' Each icon opens the geometry view of its element through the main window's menu handler,
    ' passing Nothing as sender.
    Select Case sender.name
      Case image_icone1.Name
        MDIdenture.mnuAffichGeoElement1(Nothing, New System.EventArgs)
      Case image_icone2.Name
        MDIdenture.mnuAffichGeoElement2(Nothing, New System.EventArgs)
      Case image_icone3.Name
        MDIdenture.mnuAffichGeoElement3(Nothing, New System.EventArgs)
    End Select

  End Sub

  ''' <summary>
  ''' Enter in any input box, material boxes included, sends Tab so that focus moves to the next
  ''' control in tab order.
  ''' </summary>
  Private Sub KeyReturn(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles aff_cor_dpied1.KeyDown, aff_retraitD1.KeyDown, aff_cor_dtete1.KeyDown, aff_retraitE1.KeyDown, aff_cor_Wk1.KeyDown, aff_matiere1_M.KeyDown, aff_cor_dpied2.KeyDown, aff_retraitD2.KeyDown, aff_cor_dtete2.KeyDown, aff_retraitE2.KeyDown, aff_cor_Wk2.KeyDown, aff_matiere2_M.KeyDown, aff_retraitP1.KeyDown, aff_retraitP2.KeyDown, aff_retraitP3.KeyDown, aff_cor_dpied3.KeyDown, aff_retraitD3.KeyDown, aff_cor_dtete3.KeyDown, aff_retraitE3.KeyDown, aff_cor_Wk3.KeyDown, aff_matiere3_M.KeyDown
    Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
    Select Case KeyCode
      Case System.Windows.Forms.Keys.Return
        System.Windows.Forms.SendKeys.Send("{tab}")
    End Select
  End Sub
End Class
