' Writes the pinion section of an HTML report into the file whose number is held in F, and that
' file must already be open for output when HTML_affichage_pignon is called. The routine first
' sets the shared cell prefix and suffix strings. It then clicks a toolbar button, calls
' HTML_creation_image and copies DOCS\print\image.bmp to a per-stage file that the HTML points to.
' Next it writes a heading, the image and a three-column table in which each row pairs a label
' from frm1_pignon, a short symbol and the value shown on that form. Which rows appear depends on
' the module-level values type_engrenage, FormeTete1 and FormePied1.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.FileSystem
Imports System.Windows.Forms

Partial Module fichiers
	
    ''' <summary>
    ''' Every table row is built as a label cell, a symbol cell and a value cell from debut_cel1..3
    ''' and fin_cel1..3. These six strings are reassigned here, so the three cells share the table
    ''' width as 45%, 15% and 40%, which adds up to 100%.
    ''' </summary>
    Sub HTML_affichage_pignon()

        ' The opening font tag is left open after the face attribute and taille_font is appended
        ' to it. The text written right after this prefix therefore shows as text only if
        ' taille_font supplies the rest of the tag, including its closing bracket.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " + taille_font
        fin_cel1 = "</font></td>"
        debut_cel2 = "<td width=""15%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " + taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""40%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel3 = "</font></td>"

        ' PerformClick raises the button's Click event synchronously, so its handler has finished
        ' before HTML_creation_image runs on the next line.
        MDIdenture.ToolStripButtonAccueilTraceElement1.PerformClick()

        ' FileCopy needs DOCS\print\image.bmp to exist at this point. If the copy raises an error,
        ' none of the PrintLine calls below run, so this section is never written to F.
        HTML_creation_image()
        ' The target name contains No_etage_train, so stage 2 gives DOCS\print\pignon_2.bmp. Each
        ' stage keeps its own picture, while every call copies from the same image.bmp.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\pignon_" & No_etage_train & ".bmp") 'copie de l'image du reducteur (image.bmp) sous le nom pignon_i.bmp qui sera dans le fichier resultat.htm

        ' The headings reproduce, word for word, whatever text the stage reference, gear type and
        ' pinion button on MDIdenture show at that moment.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.ToolStripButtonAccueilPignon.Text & "</u></b></font></p>")
        ' The SRC is relative and must match the name built in the FileCopy above. It resolves
        ' only when the HTML file sits in the same DOCS\print folder as the copied image. Only the
        ' height is fixed, at 200, so the browser keeps the picture's proportions.
        PrintLine(F, "<p align=""center""><IMG SRC=""pignon_" & No_etage_train & ".bmp"" height=""200""></p>")

        ' The table opened here is closed inside each branch of the type_engrenage selection
        ' below, not after it.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")

        ' A row with a single empty cell and then a row with a dash in the outer cells come before
        ' the data rows for every gear type, including the cone branch.
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")

        ' There are two layouts. The first group shares one long sequence of rows with a few
        ' per-type substitutions, and "conique" has its own list. A value matching neither gets no
        ' data rows, only the closing rule and the empty paragraph at the end.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                PrintLine(F, "<tr>")
                ' For the tooth count, "roue-vis" uses the label affichage_texte_3250 instead of
                ' affichage_texte_3000. "cremaillere" writes a row of three empty cells, so the
                ' row is still there but shows no Z value.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3000.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_Z1.Text & fin_cel3)

                    Case "roue-vis"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3250.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_Z1.Text & fin_cel3)

                    Case "cremaillere"
                        PrintLine(F, debut_cel1 & "" & fin_cel1)
                        PrintLine(F, debut_cel2 & "" & fin_cel2)
                        PrintLine(F, debut_cel3 & "" & fin_cel3)
                End Select
                PrintLine(F, "</tr>")

                ' The rows for mn, mt, d, alpha n, alpha t, beta and the beta direction are
                ' written for every type in this group, with no substitution.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3002.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_mn.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3004.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_mt.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_dp1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                'Note Etape 2.1
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha n" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_An.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3008.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha t" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_At.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3010.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "beta" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_beta.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3042.Text & fin_cel1) 'Sens angle beta
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_sens1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The first four types show x from aff_x1 in this row. "roue-vis" and
                ' "cremaillere" show Csx from aff_Csx1 in the same row position instead.
                PrintLine(F, "<tr>")
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3012.Text & fin_cel1) 'deport x
                        PrintLine(F, debut_cel2 & "x" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_x1.Text & fin_cel3)

                    Case "roue-vis", "cremaillere"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3252.Text & fin_cel1) 'Csx
                        PrintLine(F, debut_cel2 & "Csx" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_Csx1.Text & fin_cel3)

                End Select

                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_da1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_df1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3014.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "sn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_sn1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3016.Text & fin_cel1) 'st ou mes
                PrintLine(F, debut_cel2 & "st" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_st1.Text & fin_cel3)
                PrintLine(F, "</tr>")


                'ici affichage de db 
                PrintLine(F, "<tr>")
                ' The same pattern applies here: db for the first four types, px from aff_Px for
                ' "roue-vis", and three empty cells for "cremaillere", so the row still exists.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3036.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "db" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_db1.Text & fin_cel3)
                    Case "roue-vis" 'valeur de px
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3256.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "px" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_Px.Text & fin_cel3)
                    Case "cremaillere"
                        PrintLine(F, debut_cel1 & "" & fin_cel1)
                        PrintLine(F, debut_cel2 & "" & fin_cel2)
                        PrintLine(F, debut_cel3 & "" & fin_cel3)
                End Select

                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3040.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "pz" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_pz1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                'ici affichage de k
                PrintLine(F, "<tr>")
                ' The k, wkn and wkt rows are filled only for the first four types. "roue-vis" and
                ' "cremaillere" still get each of these three rows, but with empty cells.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3018.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "k" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_k1.Text & fin_cel3)
                    Case "roue-vis", "cremaillere"
                        PrintLine(F, debut_cel1 & "" & fin_cel1)
                        PrintLine(F, debut_cel2 & "" & fin_cel2)
                        PrintLine(F, debut_cel3 & "" & fin_cel3)
                End Select
                PrintLine(F, "</tr>")

                'ici affichage de wkn
                PrintLine(F, "<tr>")
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3020.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_wkn1.Text & fin_cel3)
                    Case "roue-vis", "cremaillere"
                        PrintLine(F, debut_cel1 & "" & fin_cel1)
                        PrintLine(F, debut_cel2 & "" & fin_cel2)
                        PrintLine(F, debut_cel3 & "" & fin_cel3)
                End Select
                PrintLine(F, "</tr>")

                'ici affichage de wkt
                PrintLine(F, "<tr>")
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3022.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_wkt1.Text & fin_cel3)
                    Case "roue-vis", "cremaillere"
                        PrintLine(F, debut_cel1 & "" & fin_cel1)
                        PrintLine(F, debut_cel2 & "" & fin_cel2)
                        PrintLine(F, debut_cel3 & "" & fin_cel3)
                End Select
                PrintLine(F, "</tr>")

                ' The tip row appears only when FormeTete1 matches "rayon" or "chanfrein". Any
                ' other value, including an empty string, adds no row.
                Select Case FormeTete1
                    Case "rayon"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_2278.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "rayon" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_ra1.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                    Case "chanfrein"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_2278.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "chanfrein" & fin_cel2)
                        ' For a chamfer the value cell joins two fields: aff_ra1 "0.5" and
                        ' aff_chTete1 "45" give "0.5 x 45". The label is the same as in the
                        ' "rayon" case.
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_ra1.Text & " x " & frm1_pignon.aff_chTete1.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                End Select

                ' Both root forms use the same label and the aff_rf1 value. Only the symbol cell,
                ' "rayon" or "trocoide", tells them apart, and any other FormePied1 value adds no
                ' row.
                Select Case FormePied1
                    Case "rayon"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_2288.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "rayon" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_rf1.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                    Case "trocoide"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_2288.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "trocoide" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_rf1.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                End Select

                ' The b row is written for every type of this group except "roue-vis". Its Case is
                ' empty, so that table ends after the root row.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "cremaillere", "epicycloidal"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3048.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "b" & fin_cel2)
                        PrintLine(F, debut_cel3 & frm1_pignon.aff_b1.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                    Case "roue-vis"

                End Select

                ' Closes the table opened before the Select Case, for the first group of types.
                PrintLine(F, "</table>")

            ' The cone branch reuses some fields from the group above under other symbols: aff_mn
            ' is printed as "m" and aff_An as "alpha". They sit next to the delta, ha, hf and teta
            ' fields, which only this branch writes.
            Case "conique"
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_Z1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3002.Text & fin_cel1)
                ' The label is the same affichage_texte_3002 used for mn above; only the symbol
                ' cell differs.
                PrintLine(F, debut_cel2 & "m" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_mn.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_An.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_dp1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4400.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "delta" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_delta_1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3048.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "b" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_b1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_da1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_df1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3030.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "ha" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_ha1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3032.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "hf" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_hf1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4410.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "teta a" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_teta_a1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4420.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "teta f" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_teta_f1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4430.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "delta a" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_delta_a1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_4440.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "delta f" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_delta_f1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' Closes the table for the cone branch.
                PrintLine(F, "</table>")
        End Select

        ' Written for every type_engrenage after the table. A thin full-width rule and an empty
        ' paragraph separate this section from whatever is written to F next.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        ' PrintLine with only the file number writes an empty line to F.
        PrintLine(F)


    End Sub


End Module
