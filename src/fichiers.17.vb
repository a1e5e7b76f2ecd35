' Writes the gear-mesh section of an HTML report to the file channel F, which must already be
' open, and saves that section's picture beside it. It first fills the shared cell templates
' debut_cel1..5 and fin_cel1..5. It then triggers the mesh toolbar button, captures an image with
' HTML_creation_image and copies it to a bitmap named after No_etage_train. Next it writes a
' heading, the image and a five-column table. The rows depend on type_engrenage, and each row
' pairs a label control's text with a value control's text read from other forms, so those forms
' must already show the results being reported.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ApplicationServices
Imports System

Partial Module fichiers

    ''' <summary>
    ''' Leaves the table closed and F still open, so the caller can keep appending later sections to
    ''' the same document.
    ''' </summary>
    Friend Sub HTML_affichage_engrenement()
        ' Column widths add up to 100 percent (45 + 10 + 10 + 10 + 25). Column 1 holds the
        ' right-aligned label and column 2 the centred symbol. Column 4 holds single-value
        ' results, while columns 3 and 5 hold per-gear values. taille_font is appended directly
        ' after the face attribute, so each cell's text follows whatever that string holds.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " & taille_font
        fin_cel1 = "</font></td>"

        ' Only this centred symbol column differs in markup from the others, besides width and
        ' alignment.
        debut_cel2 = "<td width=""10%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans - serif"" " & taille_font
        fin_cel2 = "</font></td>"

        debut_cel3 = "<td width=""10%"" align=""left"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " & taille_font
        fin_cel3 = "</font></td>"

        ' Columns 3 and 4 share the same width and alignment. They are kept as separate variables
        ' so callers and rows can address them independently.
        debut_cel4 = "<td width=""10%"" align=""left"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " & taille_font
        fin_cel4 = "</font></td>"

        debut_cel5 = "<td width=""25%"" align=""left"" valign=""middle""><font face=""Arial, Helvetica, sans - serif"" " & taille_font
        fin_cel5 = "</font></td>"

        ' Runs the click handler of the mesh toolbar button before the capture, so
        ' HTML_creation_image works on whatever that handler displays.
        MDIdenture.ToolStripButtonAccueilTraceEngrenement.PerformClick()
        HTML_creation_image()
        ' Copies the generic image.bmp to a stage-specific name, so each stage keeps its own
        ' picture. For example, No_etage_train = 2 gives engren_2.bmp, and a later stage's capture
        ' into image.bmp does not replace it.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\engren_" & No_etage_train & ".bmp")
        ' The section heading reuses the toolbar button's caption, so it follows whatever text
        ' that button carries.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.ToolStripButtonAccueilTraceEngrenement.Text & "</u></b></font></p>")
        ' The image path is relative, so the browser resolves it against the HTML file's folder.
        ' It is found only when the report sits in DOCS\print next to the copied bitmap.
        PrintLine(F, "<p align=""center""><IMG SRC=""engren_" & No_etage_train & ".bmp"" height=""200""></p>")

        ' The table is opened here but closed inside each Case branch.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">") ' On affiche tous les engrenages !

        ' Every branch writes its own closing table tag, including the branches that add no rows,
        ' so the markup opened above is always closed.
        Select Case type_engrenage
            ' These five types share one row list, and the inner conditions drop the rows that do
            ' not apply. Tracing "gauche": interference, epsilon G, Z1/Z2, jb, the heading row,
            ' the % row and the last row are written. Epsilon A, epsilon B, alpha wt and the gs,
            ' rat, rap and jeu_rap rows are skipped. "exter" passes every condition and gets all
            ' rows.
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                ' The interference row has no condition in this branch, and its single value goes
                ' in column 4.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3055.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_analyse.aff_interference.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                ' Epsilon A is written for every type in this branch except "gauche".
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3056.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "epsilon A" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm_analyse.aff_epsilonA.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' Epsilon B is limited to "exter", "inter" and "cremaillere".
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "cremaillere" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3058.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "epsilon B" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm_analyse.aff_epsilonB.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' Epsilon G is written for every type here except "roue-vis".
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "cremaillere" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3060.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "epsilon G" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm_analyse.aff_epsilonG.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' The ratio row excludes "cremaillere". Its label and value come from frm0_carter
                ' rather than frm_analyse.
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Or type_engrenage = "roue-vis" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3062.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "Z1/Z2" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm0_carter.aff_Z2_Z1.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' Alpha wt appears only for the "exter" and "inter" types.
                If type_engrenage = "exter" Or type_engrenage = "inter" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3064.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "alpha wt" & fin_cel2)
                    PrintLine(F, debut_cel3 & "" & fin_cel3)
                    PrintLine(F, debut_cel4 & frm_analyse.aff_Alphaw.Text & fin_cel4)
                    PrintLine(F, debut_cel5 & "" & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' The jb row is unconditional within this branch.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3066.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "jb" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_analyse.aff_jeu_b.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

                ' Heading row: columns 3 and 5 carry underlined captions, and the rows after it
                ' place one gear's value in column 3 and the other's in column 5.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & "" & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "<u>" & frm_analyse.affichage_texte_1216.Text & "</u>" & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & "<u>" & frm_analyse.affichage_texte_1221.Text & "</u>" & fin_cel5)
                PrintLine(F, "</tr>")

                ' The percentage row excludes only "inter", and its two values use columns 3 and
                ' 5.
                If type_engrenage = "exter" Or type_engrenage = "gauche" Or type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3072.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "%" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_analyse.aff_AI_p100.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & "" & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_analyse.aff_IB_p100.Text & fin_cel5)
                    PrintLine(F, "</tr>")
                End If

                ' The gs row and the next rat row apply only to "exter".
                If type_engrenage = "exter" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3074.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_analyse.aff_gs1.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & "" & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_analyse.aff_gs2.Text & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                If type_engrenage = "exter" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3116.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_analyse.aff_rat1.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & "" & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_analyse.aff_rat2.Text & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' The rap row and the jeu_rap row below it exclude only "gauche".
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3076.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_analyse.aff_rap1.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & "" & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_analyse.aff_rap2.Text & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "cremaillere" Or type_engrenage = "roue-vis" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3078.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_analyse.aff_jeu_rap1.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & "" & fin_cel4)
                    PrintLine(F, debut_cel5 & frm_analyse.aff_jeu_rap2.Text & fin_cel5)
                    PrintLine(F, "</tr>")
                End If
                ' The jeu_fd row is unconditional and is the last row for these five types.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3080.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_analyse.aff_jeu_fd1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_analyse.aff_jeu_fd2.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "</table>")

            ' No rows are written for this type, so the output is an empty table between the image
            ' and the rule.
            Case "epicycloidal"
                PrintLine(F, "</table>")
            ' This type has its own fixed set of rows with no conditions. The single-value rows
            ' come first, followed by the same heading row and per-gear rows in columns 3 and 5.
            Case "conique"

                PrintLine(F, "<tr>")
                ' The Sigma row's label and value are read from frm0_carter.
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

                ' This repeats the epsilon A and Z1/Z2 rows of the first branch with the same
                ' controls.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3056.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "epsilon A" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_analyse.aff_epsilonA.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3062.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z1/Z2" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm0_carter.aff_Z2_Z1.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & "" & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "<u>" & frm_analyse.affichage_texte_1216.Text & "</u>" & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & "<u>" & frm_analyse.affichage_texte_1221.Text & "</u>" & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_analyse.affichage_texte_3080.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_analyse.aff_jeu_fd1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_analyse.aff_jeu_fd2.Text & fin_cel5)
                PrintLine(F, "</tr>")

                ' From here, column 3 is read from frm1_pignon and column 5 from frm2_roue. The
                ' two values of a row therefore come from separate forms, and both must be
                ' populated.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4460.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_Z1v.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm2_roue.aff_Z2v.Text & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4470.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_Rpv1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm2_roue.aff_Rpv2.Text & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4480.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_Rbv1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm2_roue.aff_Rbv2.Text & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4490.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_Rav1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm2_roue.aff_Rav2.Text & fin_cel5)
                PrintLine(F, "</tr>")
                PrintLine(F, "</table>")

            ' Any other type value, including an empty string, adds no rows and only closes the
            ' table.
            Case Else
                PrintLine(F, "</table>")

        End Select

        ' The horizontal rule and empty paragraph separate this section from whatever is written
        ' to F next.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        ' PrintLine with only the file number writes an empty line to F.
        PrintLine(F)

    End Sub

End Module
