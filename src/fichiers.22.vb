' Writes, as HTML, the tolerance part of a gear-stage report into the open file number F. Labels
' and displayed values come from the frm_tolerance, frm_analyse and MDIdenture forms, and the
' numbers come from result arrays indexed by a case number. The module-level cell strings
' debut_celN and fin_celN are set first for a four-column table of operating conditions, then
' reset for a six-column results layout, so every row written after the reset uses the new widths.
' type_engrenage chooses which rows appear, and two radio buttons on frm_tolerance choose whether
' humidity rows appear and whether nine or three results tables are written. The code only appends
' to F; opening and closing the file belong to the caller.
Partial Module fichiers
    ''' <summary>
    ''' Emits, in order: a two-line heading, a conditions table, then for the supported gear types a
    ''' results heading, an optional position line and a series of results tables, and finally a
    ''' horizontal rule. Nothing is returned and all output goes through PrintLine on F, so F must
    ''' be a valid output file number when this runs.
    ''' </summary>
    Public Sub HTML_affichage_tolerance2()

        ' Four-column layout for the conditions table: label 45%, unit 15%, value 10% and a filler
        ' 30%, totalling 100%. These module-level strings are overwritten later in the same call
        ' for the listed types, so their values after return depend on which branch ran.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel1 = "</font></td>"
        debut_cel2 = "<td width=""15%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""10%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel3 = "</font></td>"
        debut_cel4 = "<td width=""30%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel4 = "</font></td>"

        ' The first heading joins the stage reference and the gear type as they are currently
        ' shown on MDIdenture.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        ' The second heading is the section title taken from entry 2800 of the texte_objets text
        ' table.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & texte_objets(2800) & "</u></b></font></p>")
        ' This table is opened before the type test so that each branch below, including those
        ' that write no rows, closes it exactly once.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        ' The bevel case writes no table body. A type matching neither case writes only the
        ' table end and the closing rule at the end.
        Select Case type_engrenage
            ' Only these six types get the conditions rows and the results tables. Rows inside the
            ' loop are filtered again by type, so this list and the type tests below must be kept
            ' consistent when a type is added.
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"

                If index_calcul_tolerance_effectue = False Then
                End If
                ' Each conditions row follows the same pattern: the label from the form, a fixed
                ' unit text, the displayed value, and a single-space filler cell that keeps the
                ' fourth column present.
                PrintLine(F, "<tr>")

                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3710.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "°C" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_temp_min.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")

                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3720.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "°C" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_temp_max.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")

                ' The three expansion-coefficient rows are written in the order 1, 2, then 0,
                ' following the label controls affichage_texte1/2/0_3755, all with the unit
                ' mm/mm/°C.
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3755.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mm/mm/°C" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_dilatation_1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")

                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte2_3755.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mm/mm/°C" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_dilatation_2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")

                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte0_3755.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mm/mm/°C" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_dilatation_3.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                ' Humidity rows are written only when RadioButton2_1 is checked, which is the same
                ' switch that later makes the loop write one results table per humidity level.
                ' Each of the three sets (1, 2, 0) contributes an RH50 row and an RH100 row, six
                ' rows in all.
                If frm_tolerance.RadioButton2_1.Checked = True Then
                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3760.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.aff_reprise_humidite_1_RH50.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & " " & fin_cel4)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3790.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.aff_reprise_humidite_1_RH100.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & " " & fin_cel4)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte2_3760.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.aff_reprise_humidite_2_RH50.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & " " & fin_cel4)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte2_3790.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.aff_reprise_humidite_2_RH100.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & " " & fin_cel4)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte0_3760.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.aff_reprise_humidite_0_RH50.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & " " & fin_cel4)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte0_3790.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.aff_reprise_humidite_0_RH100.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & " " & fin_cel4)
                    PrintLine(F, "</tr>")

                End If
                ' The conditions table ends here for every listed type, whether or not the
                ' humidity rows were written.
                PrintLine(F, "</table>")
                PrintLine(F, "<p></p>")
                ' The results heading reuses the caption of TabPage3 on frm_tolerance, so it
                ' matches the text of that tab.
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.TabPage3.Text & "</b></font></p>")
                ' Switches to a six-column layout: a 40% label column plus five 12% value columns,
                ' 40 + 5 × 12 = 100%. Going by the array names in the rows below, the value
                ' columns hold, left to right, the arithmetic minimum, statistical minimum, mean,
                ' statistical maximum and arithmetic maximum.
                debut_cel1 = "<td width=""40%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
                fin_cel1 = "</font></td>"
                debut_cel2 = "<td width=""12%"" align=""center"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
                fin_cel2 = "</font></td>"
                debut_cel3 = "<td width=""12%"" align=""center"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
                fin_cel3 = "</font></td>"
                debut_cel4 = "<td width=""12%"" align=""center"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
                fin_cel4 = "</font></td>"
                debut_cel5 = "<td width=""12%"" align=""center"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
                fin_cel5 = "</font></td>"
                debut_cel6 = "<td width=""12%"" align=""center"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
                fin_cel6 = "</font></td>"

                ' Each position button writes its own line, prefixed by the GroupBox_1 caption,
                ' when it is checked; with neither checked, no position line appears.
                If frm_tolerance.Rbt_position_extreme1.Checked = True Then
                    PrintLine(F, "<p align=""center""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tolerance.GroupBox_1.Text & " : " & "" & frm_tolerance.Rbt_position_extreme1.Text & "</font></p>")
                End If
                If frm_tolerance.Rbt_position_polarisee1.Checked = True Then
                    PrintLine(F, "<p align=""center""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tolerance.GroupBox_1.Text & " : " & "" & frm_tolerance.Rbt_position_polarisee1.Text & "</font></p>")
                End If
                ' i is both the table counter and the index into every result array, so those
                ' arrays must accept indexes 1 to 9. In one mode the body changes i itself, which
                ' changes how many passes write a table.
                For i = 1 To 9 Step 1
                    ' In this mode every pass writes a heading and a table. i 1–3 use label 3955,
                    ' i 4–6 label 3956 and i 7–9 label 3957, each followed in turn by RH0, RH50 or
                    ' RH100, giving nine tables. For example, i = 5 writes the 3956 label with
                    ' RH50 and then a table built from element 5 of each array.
                    If frm_tolerance.RadioButton2_1.Checked = True Then

                        If i = 1 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3955.Text & " RH0" & "</b></font></p>")
                        If i = 2 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3955.Text & " RH50" & "</b></font></p>")
                        If i = 3 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3955.Text & " RH100" & "</b></font></p>")
                        If i = 4 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3956.Text & " RH0" & "</b></font></p>")
                        If i = 5 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3956.Text & " RH50" & "</b></font></p>")
                        If i = 6 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3956.Text & " RH100" & "</b></font></p>")
                        If i = 7 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3957.Text & " RH0" & "</b></font></p>")
                        If i = 8 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3957.Text & " RH50" & "</b></font></p>")
                        If i = 9 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3957.Text & " RH100" & "</b></font></p>")
                    End If


                    ' In this mode i is advanced inside the loop, so only elements 2, 5 and 8 are
                    ' reported, each under its group label without a humidity suffix. Trace: the
                    ' first pass starts at 1, is bumped to 2 and writes the 3955 table; Next gives
                    ' 3, which the following tests push to 4 and then 5 for the 3956 table; Next
                    ' gives 6, pushed to 7 and then 8 for the 3957 table; Next gives 9, which
                    ' leaves the loop.
                    If frm_tolerance.RadioButton2_2.Checked = True Then
                        If i = 1 Then
                            i += 1
                        End If
                        If i = 2 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3955.Text & "</b></font></p>")
                        ' These tests run one after another on the same i, so a value raised by
                        ' one test is seen by the next. That is what carries 3 through 4 to 5, and
                        ' 6 through 7 to 8, within a single pass.
                        If i = 3 Then
                            i += 1
                        End If
                        If i = 4 Then
                            i += 1
                        End If

                        If i = 5 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3956.Text & "</b></font></p>")
                        If i = 6 Then
                            i += 1
                        End If
                        If i = 7 Then
                            i += 1
                        End If
                        If i = 8 Then PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.affichage_texte_3957.Text & "</b></font></p>")
                        ' Reaching 9 here means the three reported tables are done. Without this
                        ' exit, the pass would go on to write a fourth table from element 9.
                        If i = 9 Then
                            Exit For
                        End If
                    End If

                    ' When neither mode button is checked, no heading is written, but the loop
                    ' still produces a table for each i from 1 to 9. Every table repeats the two
                    ' header rows before its data rows.
                    PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
                    PrintLine(F, "<tr>")

                    ' Both header rows leave the label column empty. The first puts label 3995
                    ' over both minimum columns, 3996 over the mean and 3997 over both maximum
                    ' columns. The second row splits each pair with 3998 and 3999, mirrored on the
                    ' maximum side as 3999 then 3998.
                    PrintLine(F, debut_cel1 & "" & fin_cel1)
                    PrintLine(F, debut_cel2 & frm_tolerance.affichage_texte1_3995.Text & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.affichage_texte1_3995.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & frm_tolerance.affichage_texte_3996.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_tolerance.affichage_texte2_3997.Text & fin_cel5)
                    PrintLine(F, debut_cel6 & frm_tolerance.affichage_texte2_3997.Text & fin_cel6)

                    PrintLine(F, "</tr>")
                    PrintLine(F, "<tr>")

                    PrintLine(F, debut_cel1 & "" & fin_cel1)
                    PrintLine(F, debut_cel2 & frm_tolerance.affichage_texte1_3998.Text & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_tolerance.affichage_texte1_3999.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & "" & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_tolerance.affichage_texte2_3999.Text & fin_cel5)
                    PrintLine(F, debut_cel6 & frm_tolerance.affichage_texte2_3998.Text & fin_cel6)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")
                    ' Each data row holds a label followed by element i of five arrays, in the
                    ' same column order as the headers.
                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3055.Text & fin_cel1)
                    ' Interference values are concatenated as they are, with no Format call.
                    ' Unlike the rows below, they appear with whatever string conversion their
                    ' type gives.
                    PrintLine(F, debut_cel2 & interference_arith_min(i) & fin_cel2)
                    PrintLine(F, debut_cel3 & interference_stat_min(i) & fin_cel3)
                    PrintLine(F, debut_cel4 & interference_moy(i) & fin_cel4)
                    PrintLine(F, debut_cel5 & interference_stat_max(i) & fin_cel5)
                    PrintLine(F, debut_cel6 & interference_arith_max(i) & fin_cel6)
                    PrintLine(F, "</tr>")
                    ' Rows by type: this row and the jrap rows appear for exter, inter, roue-vis
                    ' and cremaillere; the epsG row for exter, inter, cremaillere and gauche; the
                    ' gs rows only for exter. An epicycloidal gear therefore gets only the
                    ' interference, jb and two jfd rows.
                    If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3056.Text & fin_cel1)
                        ' Arithmetic limits and the mean use three decimals, and statistical
                        ' limits use two. For instance, 0.12345 prints as 0.123 in the arithmetic
                        ' columns and as 0.12 in the statistical ones, with the decimal separator
                        ' of the current culture.
                        PrintLine(F, debut_cel2 & Format(epsA_arith_min(i), "0.000") & fin_cel2)
                        PrintLine(F, debut_cel3 & Format(epsA_stat_min(i), "0.00") & fin_cel3)
                        PrintLine(F, debut_cel4 & Format(epsA_moy(i), "0.000") & fin_cel4)
                        PrintLine(F, debut_cel5 & Format(epsA_stat_max(i), "0.00") & fin_cel5)
                        PrintLine(F, debut_cel6 & Format(epsA_arith_max(i), "0.000") & fin_cel6)
                        PrintLine(F, "</tr>")
                    End If

                    If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "cremaillere" Or type_engrenage = "gauche" Then
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3060.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & Format(epsG_arith_min(i), "0.000") & fin_cel2)
                        PrintLine(F, debut_cel3 & Format(epsG_stat_min(i), "0.00") & fin_cel3)
                        PrintLine(F, debut_cel4 & Format(epsG_moy(i), "0.000") & fin_cel4)
                        PrintLine(F, debut_cel5 & Format(epsG_stat_max(i), "0.00") & fin_cel5)
                        PrintLine(F, debut_cel6 & Format(epsG_arith_max(i), "0.000") & fin_cel6)
                        PrintLine(F, "</tr>")
                    End If


                    ' The jb row is written for every listed type.
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3066.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & Format(jb_arith_min(i), "0.000") & fin_cel2)
                    PrintLine(F, debut_cel3 & Format(jb_stat_min(i), "0.00") & fin_cel3)
                    PrintLine(F, debut_cel4 & Format(jb_moy(i), "0.000") & fin_cel4)
                    PrintLine(F, debut_cel5 & Format(jb_stat_max(i), "0.00") & fin_cel5)
                    PrintLine(F, debut_cel6 & Format(jb_arith_max(i), "0.000") & fin_cel6)
                    PrintLine(F, "</tr>")

                    ' The two jfd rows form a pair, like the jrap and gs rows further down. Their
                    ' labels add the frm_analyse captions 1216 and 1221 to the base label: the
                    ' first row of each pair reads the arrays ending in 1, and the second reads
                    ' those ending in 2.
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3080.Text & " " & frm_analyse.affichage_texte_1216.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & Format(jfd1_arith_min(i), "0.000") & fin_cel2)
                    PrintLine(F, debut_cel3 & Format(jfd1_stat_min(i), "0.00") & fin_cel3)
                    PrintLine(F, debut_cel4 & Format(jfd1_moy(i), "0.000") & fin_cel4)
                    PrintLine(F, debut_cel5 & Format(jfd1_stat_max(i), "0.00") & fin_cel5)
                    PrintLine(F, debut_cel6 & Format(jfd1_arith_max(i), "0.000") & fin_cel6)
                    PrintLine(F, "</tr>")

                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3080.Text & " " & frm_analyse.affichage_texte_1221.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & Format(jfd2_arith_min(i), "0.000") & fin_cel2)
                    PrintLine(F, debut_cel3 & Format(jfd2_stat_min(i), "0.00") & fin_cel3)
                    PrintLine(F, debut_cel4 & Format(jfd2_moy(i), "0.000") & fin_cel4)
                    PrintLine(F, debut_cel5 & Format(jfd2_stat_max(i), "0.00") & fin_cel5)
                    PrintLine(F, debut_cel6 & Format(jfd2_arith_max(i), "0.000") & fin_cel6)
                    PrintLine(F, "</tr>")

                    If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3078.Text & " " & frm_analyse.affichage_texte_1216.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & Format(jrap1_arith_min(i), "0.000") & fin_cel2)
                        PrintLine(F, debut_cel3 & Format(jrap1_stat_min(i), "0.00") & fin_cel3)
                        PrintLine(F, debut_cel4 & Format(jrap1_moy(i), "0.000") & fin_cel4)
                        PrintLine(F, debut_cel5 & Format(jrap1_stat_max(i), "0.00") & fin_cel5)
                        PrintLine(F, debut_cel6 & Format(jrap1_arith_max(i), "0.000") & fin_cel6)
                        PrintLine(F, "</tr>")

                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3078.Text & " " & frm_analyse.affichage_texte_1221.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & Format(jrap2_arith_min(i), "0.000") & fin_cel2)
                        PrintLine(F, debut_cel3 & Format(jrap2_stat_min(i), "0.00") & fin_cel3)
                        PrintLine(F, debut_cel4 & Format(jrap2_moy(i), "0.000") & fin_cel4)
                        PrintLine(F, debut_cel5 & Format(jrap2_stat_max(i), "0.00") & fin_cel5)
                        PrintLine(F, debut_cel6 & Format(jrap2_arith_max(i), "0.000") & fin_cel6)
                        PrintLine(F, "</tr>")
                    End If

                    If type_engrenage = "exter" Then
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3074.Text & " " & frm_analyse.affichage_texte_1216.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & Format(gs1_arith_min(i), "0.000") & fin_cel2)
                        PrintLine(F, debut_cel3 & Format(gs1_stat_min(i), "0.00") & fin_cel3)
                        PrintLine(F, debut_cel4 & Format(gs1_moy(i), "0.000") & fin_cel4)
                        PrintLine(F, debut_cel5 & Format(gs1_stat_max(i), "0.00") & fin_cel5)
                        PrintLine(F, debut_cel6 & Format(gs1_arith_max(i), "0.000") & fin_cel6)
                        PrintLine(F, "</tr>")

                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte_3074.Text & " " & frm_analyse.affichage_texte_1221.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & Format(gs2_arith_min(i), "0.000") & fin_cel2)
                        PrintLine(F, debut_cel3 & Format(gs2_stat_min(i), "0.00") & fin_cel3)
                        PrintLine(F, debut_cel4 & Format(gs2_moy(i), "0.000") & fin_cel4)
                        PrintLine(F, debut_cel5 & Format(gs2_stat_max(i), "0.00") & fin_cel5)
                        PrintLine(F, debut_cel6 & Format(gs2_arith_max(i), "0.000") & fin_cel6)
                        PrintLine(F, "</tr>")
                    End If

                    ' Each pass closes its own table, then adds a spacer paragraph and a blank
                    ' line. Exit For happens before that pass opens its table, so no table is left
                    ' open when the loop ends early.
                    PrintLine(F, "</table>")
                    PrintLine(F, "<p> </p>")
                    PrintLine(F)
                Next i

            ' For conique, message 6130 is shown in a modal box titled with titre_logiciel.
            ' Writing pauses until the user dismisses it, and the file stays open meanwhile.
            Case "conique"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                PrintLine(F, "</table>")

            Case Else
                PrintLine(F, "</table>")

        End Select

        ' Every branch ends with the same horizontal rule, spacer paragraph and blank line, which
        ' separate this section from whatever the caller writes next.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        PrintLine(F)

    End Sub

End Module
