' Loads a saved calculation from a sequential file into text boxes on frm_reference, frm1_pignon,
' frm2_roue, frm0_carter and frm_resistance, reading every field into valeur in a fixed order.
' Unused fields are still read so later values stay aligned.
Option Strict Off
Option Explicit On

Partial Module fichiers

    Public Sub OpenFile_conique(ByRef FileName As String)

        On Error GoTo err_open

        ' Stays at 1 while loading and is reset to 0 only after a complete read.
        index_calcul_boucle = 1

        MDIdenture.ToolStripStatusLabel2.Text = FileName

        F = FreeFile()

        ' Each Input call below consumes exactly the next field of the file.
        FileOpen(F, FileName, OpenMode.Input)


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
        ' Option Strict Off converts the text to a date implicitly, and an unparsable value jumps
        ' to err_open.
        frm_reference.DateTimePicker.Value = valeur
        Input(F, valeur)
        ' The angle is read in radians and shown in degrees, so 0.5236 becomes 30.000.
        frm0_carter.aff_epsilon.Text = Format(valeur * 180 / pi, "0.000")
        Input(F, valeur)
        frm1_pignon.aff_mn.Text = valeur
        frm2_roue.aff_mn.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_An.Text = Format(valeur * 180 / pi, "0.0000")
        ' These reads only advance the position, and removing them would shift every later field.
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm1_pignon.aff_Z1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_Z2.Text = valeur
        Input(F, valeur)
        Input(F, valeur)
        Input(F, valeur)
        frm_resistance.aff_Ft_1_2.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_b1.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_ha1.Text = valeur
        Input(F, valeur)
        frm1_pignon.aff_hf1.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_ha2.Text = valeur
        Input(F, valeur)
        frm2_roue.aff_hf2.Text = valeur
        Input(F, valeur)
        frm_resistance.aff_w1.Text = valeur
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

        FileClose(F)

        index_calcul_boucle = 0

        Exit Sub
err_open:
        ' The handle is closed here too so a failed load does not leave it open.
        FileClose(F)
        message = texte_objets(6220)
        MsgBox(message & " Error 560", MsgBoxStyle.Exclamation, titre_logiciel)

    End Sub

End Module
