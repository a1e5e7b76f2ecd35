' Loads a saved gear-pair calculation file into the open forms: pinion, wheel, housing, reference,
' mould, strength and tolerance. OpenFile_inter reads the file field by field, strictly in the
' order it was written. Each value goes into a display control, and some fields are read only to
' skip past them. The shared index_calcul_boucle flag is raised while the controls are being
' filled. Any read or conversion error jumps to one handler, which closes the file and shows a
' localized message.
Partial Module fichiers

    ''' <summary>
    ''' FileName is taken ByRef but is only read. It is shown in the status bar before the open is
    ''' tried, so it appears there even when loading fails.
    ''' </summary>
    Public Sub OpenFile_inter(ByRef FileName As String)
        ' Any failure from here on goes to erreur_ouverture: a missing file, a file with too few
        ' fields, or a value that cannot be converted for its control. None of the control
        ' assignments are rolled back, so the forms may be left partly filled.
        On Error GoTo erreur_ouverture
        ' The shared flag is 1 while the controls are filled and goes back to 0 only after the
        ' last field is read.
        index_calcul_boucle = 1
        MDIdenture.ToolStripStatusLabel2.Text = FileName

        ' FreeFile supplies an unused file number. F is also used by the error handler to close
        ' the file.
        F = FreeFile()
        FileOpen(F, FileName, OpenMode.Input)
        ' Input reads the next delimited field into valeur, so the position in the file is set
        ' only by how many Input calls came before. This first field is read and discarded. Adding
        ' or removing any Input call shifts every later field onto the wrong control.
        Input(F, valeur)
        ' The second field is the module. The pinion and the wheel share it, so it is copied to
        ' both forms.
        Input(F, valeur)
        frm1_pignon.aff_mn.Text = valeur
        frm2_roue.aff_mn.Text = valeur
        Input(F, valeur)
        ' The pressure angle is stored in radians and shown in degrees with four decimals. For
        ' example, 0.349066 × 180 / pi gives 20.0000.
        frm1_pignon.aff_An.Text = Format(valeur * 180 / pi, "0.0000")
        Input(F, valeur)
        ' The helix angle uses the same radian-to-degree conversion and, like the module, is shown
        ' on both the pinion and the wheel forms.
        frm1_pignon.aff_beta.Text = Format(valeur * 180 / pi, "0.0000")
        frm2_roue.aff_beta.Text = Format(valeur * 180 / pi, "0.0000")
        Input(F, valeur)
        frm1_pignon.aff_sens1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_sens2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_Z1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_Z2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_x1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_x2.Text = valeur
        ' Eight fields are skipped here; the ninth Input in this run is the pinion tip diameter.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm1_pignon.aff_da1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_da2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_df1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_df2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_ha1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_ha2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_hf1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_hf2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_ra1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_ra2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_rf1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_rf2.Text = valeur
        ' Four fields are skipped; the fifth Input here is the pinion face width.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm1_pignon.aff_b1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_b2.Text = valeur
        ' One field is skipped before the centre distance shown on the housing form.
        Input(F, valeur)
        Input(F, valeur)
        frm0_carter.aff_aw.Text = valeur
        ' Nineteen fields are skipped; the twentieth Input in this run is the pinion material.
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
        frm1_pignon.aff_matiere1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_matiere2.Text = valeur
        Input(F, valeur)
        frm_reference.aff_projet.Text = valeur
        Input(F, valeur)
        frm_reference.aff_ref_calcul.Text = valeur
        Input(F, valeur)
        frm_reference.aff_indice.Text = valeur
        Input(F, valeur)
        frm_reference.aff_remarque.Text = valeur
        Input(F, valeur)
        frm_reference.aff_client.Text = valeur
        Input(F, valeur)
        frm_reference.aff_auteur.Text = valeur
        Input(F, valeur)
        ' The date field is put straight into the picker's Value. A field that cannot be converted
        ' to a date raises an error and ends loading in the handler.
        frm_reference.DateTimePicker.Value = valeur
        Input(F, valeur)
        frm_moule.aff_retraitD1.Text = valeur
        Input(F, valeur)
        frm_moule.aff_retraitD2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_retraitE1.Text = valeur
        Input(F, valeur)
        frm_moule.aff_retraitE2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_dtete1.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_dtete2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_dpied1.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_dpied2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_Wk1.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_Wk2.Text = valeur
        ' One field is skipped before the strength values.
        Input(F, valeur)
        Input(F, valeur)
        frm_resistance.aff_Ft_1_2.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_E1.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_E2.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_w1.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_w2.Text = valeur
        ' Four fields are skipped before the tolerance values, which start with the wheel span
        ' limits.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm_tolerance.aff_wk1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_wk1_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_wk2_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_wk2_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_da1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_da1_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_da2_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_da2_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_df1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_df1_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_df2_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_df2_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_Fi1.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_Fi2.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_a1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_a1_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_axe1.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_axe1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_axe1_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_ales1.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_ales1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_ales1_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_axe2.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_axe2_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_axe2_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_ales2.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_ales2_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_d_ales2_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_temp_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_temp_max.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_dilatation_1.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_dilatation_2.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_dilatation_3.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_1_RH50.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_1_RH100.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_2_RH50.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_2_RH100.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_0_RH50.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_reprise_humidite_0_RH100.Text = valeur

        ' The four custom reference fields are the last fields the method reads. Any data after
        ' them in the file is ignored.
        Input(F, valeur)
        frm_reference.aff_custom11.Text = valeur
        Input(F, valeur)
        frm_reference.aff_custom12.Text = valeur
        Input(F, valeur)
        frm_reference.aff_custom21.Text = valeur
        Input(F, valeur)
        frm_reference.aff_custom22.Text = valeur
        ' The file is closed and the flag cleared only on this success path, before the early exit
        ' that keeps execution out of the handler.
        FileClose(F)
        index_calcul_boucle = 0
        Exit Sub

erreur_ouverture:
        ' The handler closes F whether the failure came from the open or from a later read.
        FileClose(F)
        ' The message text comes from the localized text table and gets a fixed error code added.
        ' The dialog is titled with the application name.
        message = texte_objets(6220)
        MsgBox(message & " Error 570", MsgBoxStyle.Exclamation, titre_logiciel)

    End Sub

End Module
