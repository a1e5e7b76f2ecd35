' Writes the control-measurement section of an HTML report to the already-open file number F,
' reading every label and value as the text currently shown on the MDIdenture and frm_controle
' forms. It first builds the shared cell prefixes and suffixes, then writes two heading
' paragraphs, and then, for the six gear types in the Select Case, two three-column tables, one
' for each tab page. It ends with a rule and spacing that are written for any gear type. F must be
' open for output before the call, and taille_font must be set, because every cell prefix depends
' on it.
Option Strict Off
Option Explicit On
Partial Module fichiers
    Public Sub HTML_affichage_controle()
        ' The cell strings are module-level state rebuilt on each call, so a change to taille_font
        ' takes effect the next time this runs. Each prefix stops after the face attribute and
        ' appends taille_font directly, which leaves the opening font tag for taille_font to
        ' complete. Column 1 is a right-aligned label taking 45% of the width.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel1 = "</font></td>"
        ' Column 2 is the narrow, centred symbol column (10%) that sits between the label and the
        ' value.
        debut_cel2 = "<td width=""10%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel2 = "</font></td>"
        ' Column 3 is the left-aligned value column; the three widths add up to 100% of the table.
        debut_cel3 = "<td width=""45%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel3 = "</font></td>"
        ' The heading joins the stage reference and the gear-type caption exactly as the user sees
        ' them, separated by a dash.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & texte_objets(1235) & "</u></b></font></p>")
        ' Only these six gear types produce tables; any other value of type_engrenage writes only
        ' the two headings and the closing rule below.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "conique", "epicycloidal"
                PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
                PrintLine(F, "<tr>")
                ' The section title row takes its text from the first tab page's caption, leaves
                ' the symbol cell empty and writes no value cell, so the row has two cells instead
                ' of three.
                PrintLine(F, debut_cel1 & frm_controle.TabPage1.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                ' A row of dashes separates the title from the data rows.
                PrintLine(F, debut_cel1 & "-" & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & "-" & fin_cel3)
                PrintLine(F, "</tr>")
                ' Inside this Case, the k', wkn and wkt rows of the first table are written only
                ' when the gear type is "exter" or "inter". For the other four types in the list,
                ' the first table skips those three rows.
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3148.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "k'" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_nbkp1.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3020.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_wkn1.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3022.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_wkt1.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If
                PrintLine(F, "<tr>")
                ' The d' and L rows are written for every type that reaches this table. They come
                ' from the controls with suffix 1, while the second table uses the controls with
                ' suffix 2.
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3152.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d'" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_dpigep1.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3153.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "L" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_L1_1.Text & fin_cel3)
                PrintLine(F, "</tr>")
                ' The row tags are written unconditionally, but the cells depend on the type.
                ' "exter" and "inter" use label 3154 and "roue-vis" and "cremaillere" use label
                ' 3162, and both show the same aff_C1_1 value. For "conique" and "epicycloidal"
                ' neither branch runs, so an empty row is written.
                PrintLine(F, "<tr>")
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3154.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "C1" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_C1_1.Text & fin_cel3)
                ElseIf type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Then
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3162.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "C1" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_C1_1.Text & fin_cel3)
                End If
                PrintLine(F, "</tr>")
                ' C2 and C4 follow the same restriction as k', wkn and wkt. They appear in the
                ' first table only for "exter" and "inter".
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3156.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "C2" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_C2_1.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3158.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "C4" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_controle.aff_C4_1.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If
                PrintLine(F, "<tr>")
                ' The q row closes the first table for every type and reads its value from
                ' aff_dc_1.
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte1_3160.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "q" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_dc_1.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "</table>")
                ' The empty paragraph puts vertical space between the two tables.
                PrintLine(F, "<p> </p>")
                PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
                PrintLine(F, "<tr>")
                ' The second table repeats the same title and separator layout using the second
                ' tab page's caption. Unlike the first table, it writes every symbol row (k', wkn,
                ' wkt, d', L, C1, C2, C4, q) for all six gear types, with no type tests.
                PrintLine(F, debut_cel1 & frm_controle.TabPage2.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & "-" & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & "-" & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3148.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "k'" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_nbkp2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_wkn2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3022.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_wkt2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3152.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d'" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_dpigep2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3153.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "L" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_L1_2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                ' The second table always uses label 3154 for C1, even for "roue-vis" and
                ' "cremaillere", where the first table uses label 3162.
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3154.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "C1" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_C1_2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3156.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "C2" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_C2_2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3158.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "C4" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_C4_2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_controle.affichage_texte2_3160.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "q" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_controle.aff_dc_2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "</table>")
        End Select
        ' The rule, the spacing paragraph and the bare PrintLine, which writes an empty line, are
        ' written whatever the gear type, so the section always ends with the same separator.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        PrintLine(F)
    End Sub
End Module
