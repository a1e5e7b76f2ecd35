' Loads a saved gear-pair calculation from a comma-delimited sequential text file into the
' reference, pinion, wheel, housing, tolerance and mould forms. The single routine reads one field
' at a time into the shared variable valeur with Input and then copies it into a form control or
' simply moves past it. The file layout is positional, so the order of the Input calls is the file
' format: adding, removing or reordering one call shifts every later value into the wrong control.
' The shared file number F and the flag index_calcul_boucle are set here for the duration of the
' load.
Option Strict Off
Option Explicit On
Partial Module fichiers
	
    ''''''''''''''''''''''''''''''''''''''''''''''''
    ' sommaire ouverture d'un fichier de l'arbre de gauche
    ''''''''''''''''''''''''''''''''''''''''''''''''
	
	Public Sub OpenFile_gauche(ByRef FileName As String)
		' Any failure jumps to the handler at the end: a missing file, running out of fields, or a
		' CDate/CDbl conversion that fails. Controls filled before the failure keep their new
		' values.
		On Error GoTo err_OpenFile_gauche
		
		' Set to 1 while fields are being pushed into the forms and reset to 0 only after a
		' complete read.
		index_calcul_boucle = 1
		MDIdenture.ToolStripStatusLabel2.Text = FileName
		' FreeFile returns a file number that is not already in use; F is shared, so the handler
		' closes this same number.
		F = FreeFile
        FileOpen(F, FileName, OpenMode.Input)
		
		' The first three fields are header and info markers that are read only to move past them.
		Input(F, valeur) ' _defs_
		
		Input(F, valeur) ' _info_
		Input(F, valeur)
		
		' From here each field has a fixed position; the trailing remarks name the quantity held
		' at that position.
		Input(F, valeur) ' Reference calcul
        frm_reference.aff_ref_calcul.Text = CStr(valeur)
		Input(F, valeur) ' Projet
        frm_reference.aff_projet.Text = CStr(valeur)
		Input(F, valeur) ' Indice
        frm_reference.aff_indice.Text = CStr(valeur)
		Input(F, valeur) ' Matire pignon
        frm1_pignon.aff_matiere1.Text = CStr(valeur)
		Input(F, valeur) ' Matire roue
        frm2_roue.aff_matiere2.Text = CStr(valeur)
		Input(F, valeur) ' Client
        frm_reference.aff_client.Text = CStr(valeur)
		Input(F, valeur) ' Auteur
        frm_reference.aff_auteur.Text = CStr(valeur)
		Input(F, valeur) ' remarque
        frm_reference.aff_remarque.Text = CStr(valeur)
		Input(F, valeur) ' date
        ' The date field must convert with CDate, otherwise the handler is reached and every later
        ' field stays unread.
        frm_reference.DateTimePicker.Value = CDate(valeur)
		Input(F, valeur) ' W
		Input(F, valeur)
		Input(F, valeur) ' Q
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur) ' Mt
		Input(F, valeur)
		' The single normal module is shown on both the pinion and the wheel forms.
		Input(F, valeur) ' Module normal
        frm1_pignon.aff_mn.Text = CStr(valeur)
        frm2_roue.aff_mn.Text = CStr(valeur)
		Input(F, valeur) ' alpha n
        ' Angles are stored in radians and shown in degrees with four decimals, for example
        ' 0.349066 × 180 / pi gives 20.0000.
        frm1_pignon.aff_An.Text = Format((CDbl(valeur) * 180) / pi, "0.0000")
        Input(F, valeur) ' Beta
        ' One helix angle is written to both gears; the two hand fields that follow are stored
        ' wheel first, then pinion.
        frm2_roue.aff_beta.Text = Format((CDbl(valeur) * 180) / pi, "0.0000")
        frm1_pignon.aff_beta.Text = Format((CDbl(valeur) * 180) / pi, "0.0000")
		Input(F, valeur) ' sens hlice rempli
        frm2_roue.aff_sens2.Text = CStr(valeur)
		Input(F, valeur) ' sens hlice rempli
        frm1_pignon.aff_sens1.Text = CStr(valeur)
		Input(F, valeur) ' Z2
        frm2_roue.aff_Z2.Text = CStr(valeur)
		Input(F, valeur) ' z1
        frm1_pignon.aff_Z1.Text = CStr(valeur)
		Input(F, valeur) ' x2
        frm2_roue.aff_x2.Text = CStr(valeur)
		Input(F, valeur) ' x1
        frm1_pignon.aff_x1.Text = CStr(valeur)
		' Nine fields are skipped; the tenth read is the wheel pitch diameter.
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
        frm2_roue.aff_dp2.Text = CStr(valeur)
		Input(F, valeur) ' dp1
        frm1_pignon.aff_dp1.Text = CStr(valeur)
		' The diameters, heights and radii that follow are stored in pairs, wheel value first and
		' pinion value second.
		Input(F, valeur) ' da2
        frm2_roue.aff_da2.Text = CStr(valeur)
		Input(F, valeur)
        frm1_pignon.aff_da1.Text = CStr(valeur)
		Input(F, valeur) ' df2
        frm2_roue.aff_df2.Text = CStr(valeur)
		Input(F, valeur) ' df1
        frm1_pignon.aff_df1.Text = CStr(valeur)
		Input(F, valeur)
        frm2_roue.aff_ha2.Text = CStr(valeur)
		Input(F, valeur) ' ha1
        frm1_pignon.aff_ha1.Text = CStr(valeur)
		Input(F, valeur) ' hf2
        frm2_roue.aff_hf2.Text = CStr(valeur)
		Input(F, valeur)
        frm1_pignon.aff_hf1.Text = CStr(valeur)
		Input(F, valeur) ' ra2
        frm2_roue.aff_ra2.Text = CStr(valeur)
		Input(F, valeur)
        frm1_pignon.aff_ra1.Text = CStr(valeur)
		Input(F, valeur) 'rf2
        frm2_roue.aff_rf2.Text = CStr(valeur)
		Input(F, valeur)
        frm1_pignon.aff_rf1.Text = CStr(valeur)
		' Four fields are skipped; the fifth is the wheel face width and the next one the pinion
		' face width.
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
        frm2_roue.aff_b2.Text = CStr(valeur)
		Input(F, valeur)
        frm1_pignon.aff_b1.Text = CStr(valeur)
		' One field is skipped before the centre distance shown on the housing form.
		Input(F, valeur)
		Input(F, valeur)
        frm0_carter.aff_aw.Text = CStr(valeur)
		' Eighty fields are skipped; the eighty-first read is the minimum temperature shown on the
		' tolerance form.
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		
        frm_tolerance.aff_temp_min.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_temp_max.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_dilatation_1.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_dilatation_2.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_dilatation_3.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_1_RH50.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_1_RH100.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_2_RH50.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_2_RH100.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_0_RH50.Text = CStr(valeur)
		Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_0_RH100.Text = CStr(valeur)
		
		' Ten mould fields follow, alternating between the controls numbered 1 and 2 for each kind
		' of value.
		Input(F, valeur)
        frm_moule.aff_retraitD1.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_retraitD2.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_retraitE1.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_retraitE2.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_cor_dtete1.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_cor_dtete2.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_cor_dpied1.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_cor_dpied2.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_cor_Wk1.Text = CStr(valeur)
		Input(F, valeur)
        frm_moule.aff_cor_Wk2.Text = CStr(valeur)
		
		' Five fields are skipped; the sixth and the next three fill the four custom reference
		' fields.
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
		Input(F, valeur)
        frm_reference.aff_custom11.Text = CStr(valeur)
		Input(F, valeur)
        frm_reference.aff_custom12.Text = CStr(valeur)
		Input(F, valeur)
        frm_reference.aff_custom21.Text = CStr(valeur)
		Input(F, valeur)
        frm_reference.aff_custom22.Text = CStr(valeur)
		
		' Any fields left after the last custom value are not read.
		FileClose(F)
		index_calcul_boucle = 0
		
		Exit Sub
' Closes the file and reports the failure with message 6220 from texte_objets under the program
' title.
err_OpenFile_gauche: 
		FileClose(F)
		
		message = texte_objets(6220)
		MsgBox(message & " Error " & Erl(), MsgBoxStyle.Exclamation, titre_logiciel)
	End Sub
	
End Module
