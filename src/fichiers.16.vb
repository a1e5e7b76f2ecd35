' Writes a section of an HTML report to the open file number F, with every shown value read
' straight from the Text of controls on MDIdenture, frm0_carter and frm_analyse. Each call
' rebuilds the cell templates from taille_font, then writes a heading and opens a table. The
' module-level type_engrenage then picks which rows are written. F must already be open for
' output, and the section ends with a horizontal rule and blank lines so that whatever is written
' next starts apart.
Imports System.Math

Partial Module fichiers

    Public Sub HTML_affichage_carter()

        ' The five templates are module-level fields and are reassigned on every call, so a change
        ' to taille_font shows in the next report. A full row is label (45%), symbol (10%,
        ' centered), an empty spacer (10%), value (10%) and an empty note cell (25%), which sum to
        ' 100%.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " + taille_font
        fin_cel1 = "</font></td>"
        debut_cel2 = "<td width=""10%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans - serif"" " + taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""10%"" align=""left"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " + taille_font
        fin_cel3 = "</font></td>"
        debut_cel4 = "<td width=""10%"" align=""left"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " + taille_font
        fin_cel4 = "</font></td>"
        debut_cel5 = "<td width=""25%"" align=""left"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " + taille_font
        fin_cel5 = "</font></td>"

        ' The first heading joins the stage reference and the gear type shown on MDIdenture with "
        ' - ". The second heading takes the caption of the casing toolbar button.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" + MDIdenture.aff1_reference_etage.Text + " - " + MDIdenture.aff1_type_engrenage.Text + "</u></b></font></p>")
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" + MDIdenture.ToolStripButtonAccueilCarter.Text + "</u></b></font></p>")
        ' The table is opened here, but it is closed inside each gear-type branch of the Select
        ' Case below rather than after it.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")

        ' This separator row holds only three cells: a dash in the label column, a blank symbol
        ' and a dash in the spacer column.
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")
        ' The first branch covers the gear types that share the centre distance rows a and a1;
        ' conique has its own shorter set of rows.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3050.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "a" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_a.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3052.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "a1" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_aw.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                ' The shaft angle row sigma is written only for "gauche", between a1 and Z1/Z2.
                If type_engrenage = "gauche" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3123.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "sigma" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm0_carter.aff_Sigma.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' The "cremaillere" case is left empty, so a rack gets no Z1/Z2 row while the
                ' other five types in this branch do.
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "gauche", "epicycloidal"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3062.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "Z1/Z2" & fin_cel2)
                        PrintLine(F, debut_cel3 & "" & fin_cel3)
                        PrintLine(F, debut_cel4 & frm0_carter.aff_Z2_Z1.Text & fin_cel4)
                        PrintLine(F, debut_cel5 & "" & fin_cel5)
                        PrintLine(F, "</tr>")
                    Case "cremaillere"
                End Select
                ' This sub-header puts underlined captions from frm_analyse over the spacer column
                ' (cel3) and the note column (cel5), while the label, symbol and value cells stay
                ' blank.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & "" & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "<u>" & frm_analyse.affichage_texte_1216.Text & "</u>" & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & "<u>" & frm_analyse.affichage_texte_1221.Text & "</u>" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3126.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "phi dyn" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_phi_dyn.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                ' The two efficiency rows have no symbol, only a label and a value.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3128.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_rendement1.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3129.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_rendement2.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                ' The reversibility row is added only for "roue-vis", after both efficiency rows.
                If type_engrenage = "roue-vis" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3130.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm0_carter.aff_reversible.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                PrintLine(F, "</table>")
            ' For "conique" the row labelled Sigma takes its value from aff_epsilon, not from
            ' aff_Sigma. This branch writes no a, a1, sub-header, phi dyn or efficiency rows.
            Case "conique"
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3123.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Sigma" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_epsilon.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_4450.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "L" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_L.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3062.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z1/Z2" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_Z2_Z1.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "</table>")
        End Select

        ' The rule and the empty paragraph set this section apart from whatever is written to F
        ' next.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        ' With no output list, PrintLine writes only a line terminator, which leaves a blank line
        ' in the file.
        PrintLine(F)

    End Sub

End Module
