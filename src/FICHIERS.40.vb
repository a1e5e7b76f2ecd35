' Reads a saved calculation back from a sequential text file and writes each stored value into
' text boxes and a date picker on the reference, pinion, wheel, housing, strength, tolerance and
' mould forms. The file has no field names, so position alone decides where each value goes, and
' the long run of Input calls is the file layout. Some values are read only to move past them. Any
' runtime error jumps to one handler that closes the file and shows a critical message.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Imaging
Imports System
Imports System.Runtime.CompilerServices
Partial Module fichiers
	''' <summary>
	''' FileName is shown in the status bar and opened for input. Nothing is assigned back to it,
	''' even though it is passed ByRef.
	''' </summary>
	Public Sub OpenFile_vsf(ByRef FileName As String)
		
		On Error GoTo L0
		
		' The flag is set to 1 while loading and put back to 0 only after the file closes without
		' error.
		index_calcul_boucle = 1
		
		'Affichage du nom du fichier en barre basse du formulaire_reference
		MDIdenture.ToolStripStatusLabel2.Text = FileName
		
		' FreeFile returns a file number not yet in use, so this file does not clash with other
		' open handles.
		F = FreeFile
		FileOpen(F, FileName, OpenMode.Input)
		
		'Informations sur FORM_REFERENCE'
		Input(F, Valeur)
		frm_reference.aff_ref_calcul.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_projet.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_indice.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_matiere1.Text = CStr(Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		frm2_roue.aff_matiere2.Text = CStr(Valeur)
		
		'Informations sur FORM_REFERENCE'
		Input(F, Valeur)
		frm_reference.aff_client.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_auteur.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_remarque.Text = CStr(Valeur)
		Input(F, Valeur)
		' CDate needs date text here. If the text cannot be read as a date, control jumps to L0
		' and every later control keeps its old value.
		frm_reference.DateTimePicker.Value = CDate(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		' One stored value fills the mn box on both the pinion and wheel forms.
		frm1_pignon.aff_mn.Text = CStr(Valeur) : frm2_roue.aff_mn.Text = CStr(Valeur)
		Input(F, Valeur)
		' The angle is stored in radians and shown in degrees to four decimals. For example,
		' 0.349066 × 180 / pi gives 20.0000.
		frm1_pignon.aff_An.Text = Format(CDbl(Valeur) * 180 / pi, "0.0000")
		Input(F, Valeur)
		' The same converted angle is shown on both the pinion and wheel forms.
		frm1_pignon.aff_beta.Text = Format(CDbl(Valeur) * 180 / pi, "0.0000")
		frm2_roue.aff_beta.Text = Format(CDbl(Valeur) * 180 / pi, "0.0000")
		Input(F, Valeur)
		frm2_roue.aff_sens2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm1_pignon.aff_sens1.Text = CStr(Valeur)
		Input(F, Valeur)
		frm2_roue.aff_Z2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm1_pignon.aff_Z1.Text = CStr(Valeur)
		Input(F, Valeur)
		frm2_roue.aff_x2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm1_pignon.aff_Csx1.Text = CStr(Valeur)
		' These nine values are read and discarded so that the next read lands on the wheel's da2
		' field.
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		' From here to rf1, wheel and pinion values alternate in pairs, with the wheel value
		' first.
		frm2_roue.aff_da2.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_da1.Text = CStr(Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		frm2_roue.aff_df2.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_df1.Text = CStr(Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		frm2_roue.aff_ha2.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_ha1.Text = CStr(Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		frm2_roue.aff_hf2.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_hf1.Text = CStr(Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		frm2_roue.aff_ra2.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_ra1.Text = CStr(Valeur)
		
		'Informations sur FORM2_ROUE'
		Input(F, Valeur)
		frm2_roue.aff_rf2.Text = CStr(Valeur)
		
		'Informations sur FORM1_PIGNON'
		Input(F, Valeur)
		frm1_pignon.aff_rf1.Text = CStr(Valeur)
		
		' These eight values are read and discarded, which places the read position on the housing
		' aw field.
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		
		'Informations sur FORM0_CARTER'
		Input(F, Valeur)
		frm0_carter.aff_aw.Text = CStr(Valeur)
		' Twenty values are discarded, and the twenty-first read goes into aff_phi_dyn.
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		frm0_carter.aff_phi_dyn.Text = CStr(Valeur)
		
		Input(F, Valeur)
		frm_resistance.aff_Ft_1_2.Text = CStr(Valeur)
		
		Input(F, Valeur)
		frm_resistance.aff_w1.Text = CStr(Valeur)
		' Two values are discarded before the tolerance block starts.
		Input(F, Valeur)
		Input(F, Valeur)
		
		'Informations sur FORM_TOLERANCE'
		Input(F, Valeur)
		frm_tolerance.aff_wk1_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_wk1_max.Text = CStr(Valeur)
		' Five values are discarded here, and the sixth read fills aff_wk2_min.
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_wk2_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_wk2_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_da1_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_da1_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_da2_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_da2_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_df1_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_df1_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_df2_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_df2_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_Fi1.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_Fi2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_a1_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_a1_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_axe1.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_axe1_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_axe1_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_ales1.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_ales1_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_ales1_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_axe2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_axe2_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_axe2_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_ales2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_ales2_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_d_ales2_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_temp_min.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_temp_max.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_dilatation_1.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_dilatation_2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_dilatation_3.Text = CStr(Valeur)
		Input(F, Valeur)
		' Moisture uptake values come in RH50/RH100 pairs in the order 1, 2, then 0.
		frm_tolerance.aff_reprise_humidite_1_RH50.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_reprise_humidite_1_RH100.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_reprise_humidite_2_RH50.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_reprise_humidite_2_RH100.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_reprise_humidite_0_RH50.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_tolerance.aff_reprise_humidite_0_RH100.Text = CStr(Valeur)
		
		'Informations sur FORM_REFERENCE'
		Input(F, Valeur)
		frm_reference.aff_custom11.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_custom12.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_custom21.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_reference.aff_custom22.Text = CStr(Valeur)
		'Informations sur FORM_MOULE'
		Input(F, Valeur)
		' The last five fields go to the mould form. Any data after aff_cor_Wk2 is never read.
		frm_moule.aff_retraitD2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_moule.aff_retraitE2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_moule.aff_cor_dtete2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_moule.aff_cor_dpied2.Text = CStr(Valeur)
		Input(F, Valeur)
		frm_moule.aff_cor_Wk2.Text = CStr(Valeur)
		
		FileClose(F)
		
		index_calcul_boucle = 0
		Exit Sub
' The handler is reached on any runtime error, for example hitting end of file early or a failed
' conversion. Controls filled before the error keep their new text. The message joins the text
' from texte_objets(6220) with Err.Number.
L0: 
		FileClose(F)
		message = texte_objets(6220)
		MsgBox(message + " Error " + Str(Err.Number), MsgBoxStyle.Critical, titre_logiciel)
	End Sub
End Module
