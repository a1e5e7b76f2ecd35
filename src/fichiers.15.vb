' Appends the couronne section of an HTML report to the file already open as F. It first clicks a
' toolbar button on MDIdenture, then renders an image with HTML_creation_image and copies
' image.bmp to a file named after No_etage_train. It then writes a title, the picture and a
' three-column table whose rows copy the label, symbol and value text currently shown on
' frm3_roue. The output depends on shared state set elsewhere: F, taille_font, No_etage_train,
' type_engrenage, FormeTete3 and FormePied3.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Partial Module fichiers

    ''' <summary>
    ''' F must already be open for output, because every PrintLine targets it. The six cell strings
    ''' are reassigned on each call, so any earlier values are replaced. The column widths are 45%,
    ''' 15% and 40%, which add up to 100%.
    ''' </summary>
    Public Sub HTML_affichage_couronne()

        ' The font tag is left open after the face attribute, so taille_font must supply the size
        ' attribute and the closing ">" of the tag, or every cell's markup breaks.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel1 = "</font></td>"

        debut_cel2 = "<td width=""15%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel2 = "</font></td>"

        debut_cel3 = "<td width=""40%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel3 = "</font></td>"

        ' This click runs before HTML_creation_image and before the text fields are read below, so
        ' the drawing and the table are built from the same state.
        MDIdenture.ToolStripButtonAccueilTraceElement3.PerformClick() ' avoir des mesures actualisées
        HTML_creation_image()
        ' The image is copied under a stage-specific name; for example, No_etage_train = 2 gives
        ' couronne_2.bmp, so an image from another stage is not overwritten. FileCopy raises an
        ' error if image.bmp is missing, and it replaces an existing target.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\couronne_" & No_etage_train & ".bmp")
        'image même valeurs de parametres que page acceuil        
        'Titre
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        ' The second heading reuses the toolbar button's caption as the section label.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.ToolStripButtonAccueilCouronne.Text & "</u></b></font></p>")
        'dessin
        PrintLine(F, "<p align=""center""><IMG SRC=""couronne_" & No_etage_train & ".bmp"" height=""200""></p>")
        'tableau_1 : param engrenage
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        ' This first row has only the middle cell, which is empty, so it works as a thin spacer.
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")

        'ligne crée pour ne pas avoir de problèmes avec tableau 2
        PrintLine(F, "<tr>")
        ' The dashes keep the outer cells from being empty, so this full three-cell row fixes the
        ' column widths for the rows that follow.
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")
        ' All six listed gear types get the identical set of rows. "conique" and any unlisted
        ' value write no parameter rows, which leaves only the two spacer rows in the table.
        Select Case type_engrenage
            Case "roue-vis", "cremaillere", "exter", "inter", "gauche", "epicycloidal"

                PrintLine(F, "<tr>")
                ' Every parameter row follows the same pattern: the label comes from an
                ' affichage_texte control, the symbol is a literal, and the value is the displayed
                ' text of an aff_ control. That text is inserted as-is, with no HTML escaping.
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_Z3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3002.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_mn.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3004.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_mt.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_dp3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha n" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_An.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3008.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha t" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_At.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3010.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "beta" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_beta.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3042.Text & fin_cel1)
                ' The direction row has no symbol, so the middle cell holds a single space instead
                ' of being empty.
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_sens3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3012.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "x" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_x3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_da3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_df3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3014.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "sn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_sn3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3016.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "st" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_st3.Text & fin_cel3)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3036.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "db" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_db3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3040.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "pz" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_pz3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3018.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "k" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_k3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_wkn3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3022.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_wkt3.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The tip row depends on FormeTete3; if it is neither "rayon" nor "chanfrein", no
                ' tip row is written.
                Select Case FormeTete3
                    Case "rayon"
                        PrintLine(F, "<tr>")
                        ' Both tip cases use the same label control and aff_ra3; only the symbol
                        ' cell and the chamfer suffix differ.
                        PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_2278.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "rayon" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm3_roue.aff_ra3.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                    Case "chanfrein"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_2278.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "chanfrein" & fin_cel2)
                        ' The value cell joins two fields with " x ": if aff_ra3 shows 0.5 and
                        ' aff_chTete3 shows 45, the cell reads "0.5 x 45".
                        PrintLine(F, debut_cel3 & frm3_roue.aff_ra3.Text & " x " & frm3_roue.aff_chTete3.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                End Select

                ' The root row follows the same rule as the tip row: any FormePied3 value other
                ' than "rayon" or "trocoide" omits it.
                Select Case FormePied3
                    Case "rayon"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_2288.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "rayon" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm3_roue.aff_rf3.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                    Case "trocoide"
                        PrintLine(F, "<tr>")
                        ' Both root cases print the same aff_rf3 value under the same label; only
                        ' the symbol text shows which root form applies.
                        PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_2288.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "trocoide" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm3_roue.aff_rf3.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                End Select

                ' The width row comes last inside the branch, after the optional tip and root
                ' rows.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm3_roue.affichage_texte_3048.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "b" & fin_cel2)
                PrintLine(F, debut_cel3 & frm3_roue.aff_b3.Text & fin_cel3)
                PrintLine(F, "</tr>")


            ' This branch is empty, so the table closes with only the spacer rows.
            Case "conique"

        End Select
        ' The table is closed after the Select in every case, including the empty and unmatched
        ' branches.
        PrintLine(F, "</table>")

        ' The rule and the empty paragraph separate this section from whatever the report writes
        ' next.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        ' PrintLine with no output items writes just a line end to F.
        PrintLine(F)

    End Sub


End Module
