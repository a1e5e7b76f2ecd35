' Saves the current gear calculation to a sequential text file by copying the text of controls on
' frm_reference, frm1_pignon, frm2_roue, frm0_carter, frm_tolerance, frm_resistance and frm_moule,
' with one WriteLine entry per value. The file has no field names, so each value is known only by
' its position. Filler entries written from valeur keep unused positions occupied. The gear type
' is written first and decides which pinion and wheel layout follows. It also decides what goes in
' one slot of the housing block.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module fichiers
    ''' <summary>
    ''' Depends on module-level state set elsewhere: type_engrenage and the FormeTete1/2 and
    ''' FormePied1/2 shape words. Each call overwrites valeur and F.
    ''' </summary>
    Sub SaveFile_Fichier(ByRef FileName As String)

        ' Any failure while opening or writing jumps to Erreur, which closes F and shows a
        ' message. The caller gets no return value or exception, so it cannot tell a failed save
        ' from a good one.
        On Error GoTo Erreur

        ' valeur is cleared before any write, so every filler slot below writes the same content.
        valeur = ""
        ' F is kept at module level so the Erreur handler can close the same file number.
        F = FreeFile()
        ' OpenMode.Output creates the file or truncates an existing one. If an error happens
        ' partway through, only the entries written before it remain.
        FileOpen(F, FileName, OpenMode.Output)
        ' WriteLine wraps each string in quotes and ends the line. The gear type must stay first
        ' because it selects the later block layout.
        WriteLine(F, type_engrenage)
        WriteLine(F, valeur)
        WriteLine(F, frm_reference.aff_ref_calcul.Text)
        WriteLine(F, frm_reference.aff_projet.Text)
        WriteLine(F, frm_reference.aff_indice.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)

        WriteLine(F, frm_reference.aff_client.Text)
        WriteLine(F, frm_reference.aff_auteur.Text)
        WriteLine(F, frm_reference.aff_remarque.Text)
        ' A Date value, so WriteLine delimits it with # characters, not quotes.
        WriteLine(F, frm_reference.DateTimePicker.Value)
        WriteLine(F, frm_reference.aff_custom11.Text)
        WriteLine(F, frm_reference.aff_custom12.Text)
        WriteLine(F, frm_reference.aff_custom21.Text)
        WriteLine(F, frm_reference.aff_custom22.Text)
        WriteLine(F, MDIdenture.ToolStripStatusLabel2.Text)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' Cylindrical pinion block: 3 values, 6 fillers, 11 values, head shape, chTete1, foot
        ' shape. With both shapes set this gives 3+6+11+1+1+1 = 23 lines, the same count as the
        ' conique block.
        If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
            WriteLine(F, frm1_pignon.aff_mn.Text)
            WriteLine(F, frm1_pignon.aff_An.Text)
            WriteLine(F, frm1_pignon.aff_beta.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm1_pignon.aff_Z1.Text)
            WriteLine(F, frm1_pignon.aff_x1.Text)
            WriteLine(F, frm1_pignon.aff_sens1.Text)
            WriteLine(F, frm1_pignon.aff_dp1.Text)
            WriteLine(F, frm1_pignon.aff_da1.Text)
            WriteLine(F, frm1_pignon.aff_df1.Text)
            WriteLine(F, frm1_pignon.aff_ha1.Text)
            WriteLine(F, frm1_pignon.aff_hf1.Text)
            WriteLine(F, frm1_pignon.aff_ra1.Text)
            WriteLine(F, frm1_pignon.aff_rf1.Text)
            WriteLine(F, frm1_pignon.aff_b1.Text)
            ' Each shape is written as one of a fixed set of words. A FormeTete1 value outside
            ' rayon, chanfrein and vif writes nothing here, so the line count then depends on that
            ' value.
            If FormeTete1 = "rayon" Then
                WriteLine(F, "rayon")
            End If
            If FormeTete1 = "chanfrein" Then
                WriteLine(F, "chanfrein")
            End If
            If FormeTete1 = "vif" Then
                WriteLine(F, "vif")
            End If
            WriteLine(F, frm1_pignon.aff_chTete1.Text)
            If FormePied1 = "rayon" Then
                WriteLine(F, "rayon")
            End If
            If FormePied1 = "trocoide" Then
                WriteLine(F, "trocoide")
            End If
            If FormePied1 = "vif" Then
                WriteLine(F, "vif")
            End If
        End If

        ' Same layout as the branch above, except that aff_Csx1 takes the slot that aff_x1 holds
        ' there.
        If type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then
            WriteLine(F, frm1_pignon.aff_mn.Text)
            WriteLine(F, frm1_pignon.aff_An.Text)
            WriteLine(F, frm1_pignon.aff_beta.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm1_pignon.aff_Z1.Text)
            WriteLine(F, frm1_pignon.aff_Csx1.Text)
            WriteLine(F, frm1_pignon.aff_sens1.Text)
            WriteLine(F, frm1_pignon.aff_dp1.Text)
            WriteLine(F, frm1_pignon.aff_da1.Text)
            WriteLine(F, frm1_pignon.aff_df1.Text)
            WriteLine(F, frm1_pignon.aff_ha1.Text)
            WriteLine(F, frm1_pignon.aff_hf1.Text)
            WriteLine(F, frm1_pignon.aff_ra1.Text)
            WriteLine(F, frm1_pignon.aff_rf1.Text)
            WriteLine(F, frm1_pignon.aff_b1.Text)
            If FormeTete1 = "rayon" Then
                WriteLine(F, "rayon")
            End If
            If FormeTete1 = "chanfrein" Then
                WriteLine(F, "chanfrein")
            End If
            If FormeTete1 = "vif" Then
                WriteLine(F, "vif")
            End If
            WriteLine(F, frm1_pignon.aff_chTete1.Text)
            If FormePied1 = "rayon" Then
                WriteLine(F, "rayon")
            End If
            If FormePied1 = "trocoide" Then
                WriteLine(F, "trocoide")
            End If
            If FormePied1 = "vif" Then
                WriteLine(F, "vif")
            End If
        End If

        ' Conical pinion block: mn, An, 7 fillers, Z1, 2 fillers in place of the x and sens1
        ' slots, 8 dimensions from dp1 to b1, then 3 fillers in place of the shape entries. That
        ' is 2+7+1+2+8+3 = 23 lines, matching the cylindrical block when both shapes are set. If
        ' type_engrenage matches no branch, no pinion block is written.
        If type_engrenage = "conique" Then
            WriteLine(F, frm1_pignon.aff_mn.Text)
            WriteLine(F, frm1_pignon.aff_An.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm1_pignon.aff_Z1.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm1_pignon.aff_dp1.Text)
            WriteLine(F, frm1_pignon.aff_da1.Text)
            WriteLine(F, frm1_pignon.aff_df1.Text)
            WriteLine(F, frm1_pignon.aff_ha1.Text)
            WriteLine(F, frm1_pignon.aff_hf1.Text)
            WriteLine(F, frm1_pignon.aff_ra1.Text)
            WriteLine(F, frm1_pignon.aff_rf1.Text)
            WriteLine(F, frm1_pignon.aff_b1.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
        End If

        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' The wheel block has the same layout as the pinion block. Here roue-vis and cremaillere
        ' store aff_x2, not a Csx value.
        If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" _
            Or type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then

            WriteLine(F, frm2_roue.aff_mn.Text)
            WriteLine(F, frm2_roue.aff_An.Text)
            WriteLine(F, frm2_roue.aff_beta.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm2_roue.aff_Z2.Text)
            WriteLine(F, frm2_roue.aff_x2.Text)
            WriteLine(F, frm2_roue.aff_sens2.Text)
            WriteLine(F, frm2_roue.aff_dp2.Text)
            WriteLine(F, frm2_roue.aff_da2.Text)
            WriteLine(F, frm2_roue.aff_df2.Text)
            WriteLine(F, frm2_roue.aff_ha2.Text)
            WriteLine(F, frm2_roue.aff_hf2.Text)
            WriteLine(F, frm2_roue.aff_ra2.Text)
            WriteLine(F, frm2_roue.aff_rf2.Text)
            WriteLine(F, frm2_roue.aff_b2.Text)
            ' FormeTete2 and FormePied2 follow the same one-word rule as the pinion shapes.
            If FormeTete2 = "rayon" Then
                WriteLine(F, "rayon")
            End If
            If FormeTete2 = "chanfrein" Then
                WriteLine(F, "chanfrein")
            End If
            If FormeTete2 = "vif" Then
                WriteLine(F, "vif")
            End If
            WriteLine(F, frm2_roue.aff_chTete2.Text)
            If FormePied2 = "rayon" Then
                WriteLine(F, "rayon")
            End If
            If FormePied2 = "trocoide" Then
                WriteLine(F, "trocoide")
            End If
            If FormePied2 = "vif" Then
                WriteLine(F, "vif")
            End If
        End If

        ' Conical wheel block: the same 23-line pattern as the conical pinion block, filled from
        ' frm2_roue.
        If type_engrenage = "conique" Then
            WriteLine(F, frm2_roue.aff_mn.Text)
            WriteLine(F, frm2_roue.aff_An.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm2_roue.aff_Z2.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, frm2_roue.aff_dp2.Text)
            WriteLine(F, frm2_roue.aff_da2.Text)
            WriteLine(F, frm2_roue.aff_df2.Text)
            WriteLine(F, frm2_roue.aff_ha2.Text)
            WriteLine(F, frm2_roue.aff_hf2.Text)
            WriteLine(F, frm2_roue.aff_ra2.Text)
            WriteLine(F, frm2_roue.aff_rf2.Text)
            WriteLine(F, frm2_roue.aff_b2.Text)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
            WriteLine(F, valeur)
        End If

        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' Housing block: aw, a filler, phi_dyn, then one type-dependent slot.
        WriteLine(F, frm0_carter.aff_aw.Text)
        WriteLine(F, valeur)
        WriteLine(F, frm0_carter.aff_phi_dyn.Text)

        ' This slot holds a filler for the cylindrical, worm and rack types. For conique it holds
        ' aff_epsilon instead, so the block has the same length for every listed type.
        If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" _
            Or type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then

            WriteLine(F, valeur)
        End If

        If type_engrenage = "conique" Then
            WriteLine(F, frm0_carter.aff_epsilon.Text)
        End If

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur) 'rien
        WriteLine(F, valeur) 'rien

        ' Pinion tolerances, 13 values: tip and root diameter limits, wk limits, Fi1, then the
        ' shaft and bore diameters, each as nominal, min and max.
        WriteLine(F, frm_tolerance.aff_da1_min.Text)
        WriteLine(F, frm_tolerance.aff_da1_max.Text)
        WriteLine(F, frm_tolerance.aff_df1_min.Text)
        WriteLine(F, frm_tolerance.aff_df1_max.Text)
        WriteLine(F, frm_tolerance.aff_wk1_min.Text)
        WriteLine(F, frm_tolerance.aff_wk1_max.Text)
        WriteLine(F, frm_tolerance.aff_Fi1.Text)
        WriteLine(F, frm_tolerance.aff_d_axe1.Text)
        WriteLine(F, frm_tolerance.aff_d_axe1_min.Text)
        WriteLine(F, frm_tolerance.aff_d_axe1_max.Text)
        WriteLine(F, frm_tolerance.aff_d_ales1.Text)
        WriteLine(F, frm_tolerance.aff_d_ales1_min.Text)
        WriteLine(F, frm_tolerance.aff_d_ales1_max.Text)

        ' Five fillers follow each tolerance group. This gives 13+5 = 18 lines for the pinion and
        ' for the wheel, so the wheel group sits at a fixed distance from the pinion group.
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)


        ' Wheel tolerances, in the same order as the pinion group above.
        WriteLine(F, frm_tolerance.aff_da2_min.Text)
        WriteLine(F, frm_tolerance.aff_da2_max.Text)
        WriteLine(F, frm_tolerance.aff_df2_min.Text)
        WriteLine(F, frm_tolerance.aff_df2_max.Text)
        WriteLine(F, frm_tolerance.aff_wk2_min.Text)
        WriteLine(F, frm_tolerance.aff_wk2_max.Text)
        WriteLine(F, frm_tolerance.aff_Fi2.Text)
        WriteLine(F, frm_tolerance.aff_d_axe2.Text)
        WriteLine(F, frm_tolerance.aff_d_axe2_min.Text)
        WriteLine(F, frm_tolerance.aff_d_axe2_max.Text)
        WriteLine(F, frm_tolerance.aff_d_ales2.Text)
        WriteLine(F, frm_tolerance.aff_d_ales2_min.Text)
        WriteLine(F, frm_tolerance.aff_d_ales2_max.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' Centre-distance limits and the tolerance remark close the tolerance section.
        WriteLine(F, frm_tolerance.aff_a1_min.Text)
        WriteLine(F, frm_tolerance.aff_a1_max.Text)

        WriteLine(F, frm_tolerance.aff_remarque.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' frm_resistance values: Ft_1_2, then E and w for gear 1 and gear 2 in pairs.
        WriteLine(F, frm_resistance.aff_Ft_1_2.Text)
        WriteLine(F, frm_resistance.aff_E1.Text)
        WriteLine(F, frm_resistance.aff_E2.Text)
        WriteLine(F, frm_resistance.aff_w1.Text)
        WriteLine(F, frm_resistance.aff_w2.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' The two rim thicknesses sit between filler groups of three.
        WriteLine(F, frm_resistance.aff_ep_jante1.Text)
        WriteLine(F, frm_resistance.aff_ep_jante2.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' Temperature range, followed by three dilatation values numbered 1, 2 and 3.
        WriteLine(F, frm_tolerance.aff_temp_min.Text)
        WriteLine(F, frm_tolerance.aff_temp_max.Text)
        WriteLine(F, frm_tolerance.aff_dilatation_1.Text)
        WriteLine(F, frm_tolerance.aff_dilatation_2.Text)
        WriteLine(F, frm_tolerance.aff_dilatation_3.Text)

        ' Moisture uptake in the order gear 1, gear 2, then index 0. Each has its RH50 value
        ' before its RH100 value, so swapping lines would mix up materials silently.
        WriteLine(F, frm_tolerance.aff_reprise_humidite_1_RH50.Text)
        WriteLine(F, frm_tolerance.aff_reprise_humidite_1_RH100.Text)
        WriteLine(F, frm_tolerance.aff_reprise_humidite_2_RH50.Text)
        WriteLine(F, frm_tolerance.aff_reprise_humidite_2_RH100.Text)
        WriteLine(F, frm_tolerance.aff_reprise_humidite_0_RH50.Text)
        WriteLine(F, frm_tolerance.aff_reprise_humidite_0_RH100.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        WriteLine(F, valeur)

        ' Six frm_moule values for gear 1, followed by four fillers. Gear 2 repeats the same
        ' six-plus-four pattern.
        WriteLine(F, frm_moule.aff_retraitD1.Text)
        WriteLine(F, frm_moule.aff_retraitE1.Text)
        WriteLine(F, frm_moule.aff_cor_dtete1.Text)
        WriteLine(F, frm_moule.aff_cor_dpied1.Text)
        WriteLine(F, frm_moule.aff_cor_Wk1.Text)
        WriteLine(F, frm_moule.aff_retraitP1.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        WriteLine(F, frm_moule.aff_retraitD2.Text)
        WriteLine(F, frm_moule.aff_retraitE2.Text)
        WriteLine(F, frm_moule.aff_cor_dtete2.Text)
        WriteLine(F, frm_moule.aff_cor_dpied2.Text)
        WriteLine(F, frm_moule.aff_cor_Wk2.Text)
        WriteLine(F, frm_moule.aff_retraitP2.Text)

        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)
        WriteLine(F, valeur)

        ' Thirty trailing fillers end the file.
        For i = 1 To 30
            WriteLine(F, valeur)
        Next i

        ' Closing the file flushes the written entries. This happens only on the success path; the
        ' handler below closes F separately.
        FileClose(F)

        Exit Sub
Erreur:
        ' Closes the file that was open when the error occurred, so the file number does not stay
        ' held.
        FileClose(F)
        message = texte_objets(6200)
        ' MsgBox style 48 shows the exclamation icon. The text comes from texte_objets(6200) with
        ' " error 540" appended, and the title from titre_logiciel.
        MsgBox(message & " error 540", 48, titre_logiciel)
    End Sub
End Module
