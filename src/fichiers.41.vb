' Reads a saved calculation file field by field and pushes each value into text boxes spread over
' the reference, pinion, wheel, housing, resistance, tolerance and mould forms. Fields are
' consumed strictly in sequence through the module-level file number F and the shared variable
' valeur, so the position of each Input call decides which field lands in which control. Many
' reads only skip fields. Any read or conversion failure diverts to a single handler that closes
' the file and shows a message.
Option Strict Off
Option Explicit On
Partial Module fichiers


    ''' <summary>
    ''' Every Input call advances one field, discarded reads included, so inserting or removing a
    ''' single call shifts every later assignment onto the wrong control without raising an error,
    ''' as long as the file still has enough fields.
    ''' </summary>
    Public Sub OpenFile_cremaillere(ByRef FileName As String)

        ' A missing file, a file shorter than the read sequence, or a field that cannot be
        ' converted for its target all jump here, leaving controls filled up to the failing field
        ' with the newly read values.
        On Error GoTo erreur_ouverture

        ' The flag is set back to 0 only on the normal path, after the last field has been read
        ' and the file closed.
        index_calcul_boucle = 1  ' on met à 1 tant que l'init n'a pas déclenché Calcul
        ' The name is shown in the status bar before the open is attempted, so it appears even
        ' when the open fails.
        MDIdenture.ToolStripStatusLabel2.Text = FileName

        ' F is module-level rather than local, which lets the error handler close the same file
        ' number.
        F = FreeFile()
        FileOpen(F, FileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default) 'Open for input.

        Input(F, valeur)
        frm_reference.aff_ref_calcul.Text = valeur
        Input(F, valeur)
        frm_reference.aff_projet.Text = valeur
        Input(F, valeur)
        frm_reference.aff_indice.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_matiere1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_matiere2.Text = valeur
        Input(F, valeur)
        frm_reference.aff_client.Text = valeur
        Input(F, valeur)
        frm_reference.aff_auteur.Text = valeur
        Input(F, valeur)
        frm_reference.aff_remarque.Text = valeur
        Input(F, valeur)
        ' With Option Strict Off the field is converted implicitly to a date; text that does not
        ' parse raises an error and ends the load through the handler.
        frm_reference.DateTimePicker.Value = valeur
        Input(F, valeur)
        ' The module value is shared, so one field fills the same box on both the pinion and the
        ' wheel forms.
        frm1_pignon.aff_mn.Text = valeur
        frm2_roue.aff_mn.Text = valeur
        Input(F, valeur)
        ' Angles are read in radians and displayed in degrees with four decimals, for example
        ' 0.349066 * 180 / π gives 20.0000.
        frm1_pignon.aff_An.Text = Format(valeur * 180 / Math.PI, "0.0000")
        Input(F, valeur)
        frm1_pignon.aff_beta.Text = Format(valeur * 180 / Math.PI, "0.0000")
        frm2_roue.aff_beta.Text = Format(valeur * 180 / Math.PI, "0.0000")
        Input(F, valeur)
        frm2_roue.aff_sens2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_sens1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_Z2.Text = valeur
        ' The field following Z2 is read and dropped.
        Input(F, valeur)
        Input(F, valeur)
        frm2_roue.aff_x2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_Csx1.Text = valeur
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm1_pignon.aff_dp1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_da2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_da1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_df2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_df1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_ha2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_ha1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_hf2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_hf1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_ra2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_ra1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_rf2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_rf1.Text = valeur
        ' Five fields are skipped, and the sixth becomes the face width of the pinion.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm1_pignon.aff_b1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_b2.Text = valeur
        Input(F, valeur)
        Input(F, valeur)
        frm0_carter.aff_aw.Text = valeur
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
        frm0_carter.aff_phi_dyn.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_Ft_1_2.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_E1.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_E2.Text = valeur
        ' One field is skipped before the value written to aff_w2.
        Input(F, valeur)
        Input(F, valeur)
        frm_resistance.aff_w2.Text = valeur
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm_tolerance.aff_wk1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_wk1_max.Text = valeur
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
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
        Input(F, valeur)
        frm_tolerance.aff_Fi2.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_a1_min.Text = valeur
        Input(F, valeur)
        frm_tolerance.aff_a1_max.Text = valeur
        ' Six fields are skipped before the shaft diameter of the wheel.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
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

        ' Of these six reads, only the last value reaches aff_custom11.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)

        frm_reference.aff_custom11.Text = valeur
        Input(F, valeur)
        frm_reference.aff_custom12.Text = valeur
        Input(F, valeur)
        frm_reference.aff_custom21.Text = valeur
        Input(F, valeur)
        frm_reference.aff_custom22.Text = valeur
        Input(F, valeur)
        frm_moule.aff_retraitD2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_retraitE2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_dtete2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_dpied2.Text = valeur
        Input(F, valeur)
        frm_moule.aff_cor_Wk2.Text = valeur


        FileClose(F)

        ' The flag returns to 0 only when the whole sequence has succeeded.
        index_calcul_boucle = 0

        Exit Sub

erreur_ouverture:
        ' The handler closes F before reporting, so a failed load does not keep the file number
        ' open. The message text is looked up from texte_objets and suffixed with a fixed code
        ' under the program title.
        FileClose(F)
        message = (texte_objets(6220))
        MsgBox(message & " Error 590", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, titre_logiciel)
        Exit Sub
    End Sub

End Module
