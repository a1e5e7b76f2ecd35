' Writes the wheel section of an HTML report for the current train stage into file number F, which
' must already be open for output. It first clicks the wheel-trace toolbar button, then calls
' HTML_creation_image and copies the resulting bitmap to a per-stage file that the page then
' references. The body is a three-column table (label, symbol, value) whose cells come from the
' module-level debut_cel/fin_cel strings built at the top. Its rows are read from label and value
' controls on frm2_roue. Which rows appear depends on type_engrenage, and for the non-conical
' types also on FormeTete2 and FormePied2.
Option Explicit On

Partial Module fichiers


    '------de création d'une page html------
    Sub HTML_affichage_roue()

        ' The cell prefixes are rebuilt on every call so they pick up the current taille_font.
        ' Cell text is appended right after taille_font, so it has to supply the rest of the
        ' opening font tag, including its closing bracket. The three widths (45, 15 and 40
        ' percent) add up to the full table width.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel1 = "</font></td>"
        ' Middle cell holds the short symbol of each row and is centred between the right-aligned
        ' label and the left-aligned value.
        debut_cel2 = "<td width=""15%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""40%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel3 = "</font></td>"

        'impression calcul l'image au format bmp
        My.Forms.MDIdenture.ToolStripButtonAccueilTraceElement2.PerformClick()
        ' The button click comes first so that the image captured here follows it. The next line
        ' copies DOCS\print\image.bmp, so if that file does not exist afterwards, FileCopy raises
        ' an error and nothing below is written.
        HTML_creation_image()
        ' Copying to a stage-numbered name keeps one image per stage, so a later call for another
        ' stage does not replace the image this page points to. For example, No_etage_train = 2
        ' gives roue_2.bmp. FileCopy overwrites a destination that already exists.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\roue_" & No_etage_train & ".bmp")

        ' Heading joins the stage reference and the gear type currently displayed on the main
        ' form, separated by " - ". Both are written into the markup exactly as displayed.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & My.Forms.MDIdenture.aff1_reference_etage.Text & " - " & My.Forms.MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        ' Second heading reuses the caption of the wheel button, so the section title follows
        ' whatever text that button shows.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & My.Forms.MDIdenture.ToolStripButtonAccueilRoue.Text & "</u></b></font></p>")
        ' The image source is relative, so the browser resolves it against the folder of the HTML
        ' file. Only the height is fixed at 200, and the width scales to keep the proportions.
        PrintLine(F, "<p align=""center""><IMG SRC=""roue_" & No_etage_train & ".bmp"" height=""200""></p>")

        ' The table is opened here but closed inside each Case branch below. If type_engrenage
        ' matches none of the listed values, no parameter rows and no closing table tag are
        ' written.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")


        ' Spacer row containing only the middle cell, with empty text.
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")


        ' Row of dashes in the label and value columns, with a blank symbol, placed above the
        ' parameter rows.
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")

        ' These type values share one layout of normal and transverse parameters. "conique" gets
        ' its own shorter layout with cone angles.
        Select Case type_engrenage

            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"

                ' Every row follows the same pattern: the caption from an affichage_texte label, a
                ' fixed symbol, then the text of the matching aff_ control. The values are copied
                ' as displayed, so the form must already show the computed results.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_Z2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3002.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mn" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_mn.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3004.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mt" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_mt.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_dp2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha n" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_An.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3008.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha t" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_At.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3010.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "beta" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_beta.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The symbol cell is left blank for this row, and only the label and aff_sens2
                ' text appear.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3042.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_sens2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3012.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "x" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_x2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_da2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_df2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3014.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "sn" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_sn2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3016.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "st" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_st2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3036.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "db" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_db2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3040.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "pz" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_pz2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3018.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "k" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_k2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_wkn2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3022.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_wkt2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' An extra tip row is written only for "rayon" or "chanfrein". Any other
                ' FormeTete2 value adds no row.
                Select Case FormeTete2
                    Case "rayon"
                        PrintLine(F, "<tr>")
                        ' Both tip cases reuse the same caption label and differ only in the
                        ' symbol and value cells.
                        PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_2278.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "rayon" & fin_cel2)
                        PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_ra2.Text & fin_cel3)
                        PrintLine(F, "</tr>")

                    Case "chanfrein"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_2278.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "chanfrein" & fin_cel2)
                        ' The chamfer value combines two controls. If aff_ra2 shows "0.5" and
                        ' aff_chTete2 shows "45", the cell reads "0.5 x 45".
                        PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_ra2.Text & " x " & My.Forms.frm2_roue.aff_chTete2.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                End Select

                ' A root row is written only for "rayon" or "trocoide", and any other FormePied2
                ' value adds none. Both cases show aff_rf2 under the same caption, so only the
                ' symbol text tells them apart.
                Select Case FormePied2
                    Case "rayon"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_2288.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "rayon" & fin_cel2)
                        PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_rf2.Text & fin_cel3)
                        PrintLine(F, "</tr>")

                    Case "trocoide"
                        PrintLine(F, "<tr>")
                        PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_2288.Text & fin_cel1)
                        PrintLine(F, debut_cel2 & "trocoide" & fin_cel2)
                        PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_rf2.Text & fin_cel3)
                        PrintLine(F, "</tr>")
                End Select

                ' Width row comes last in this layout, after the optional tip and root rows.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3048.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "b" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_b2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                ' Closes the table opened before the Select, for this branch only.
                PrintLine(F, "</table>")

            ' The conical layout has no transverse values, helix, thickness or tip/root shape
            ' rows. Instead it adds heights and the cone angles delta, teta a, teta f, delta a and
            ' delta f.
            Case "conique"

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_Z2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3002.Text & fin_cel1)
                ' Reads the same aff_mn control as the other layout but labels it "m" instead of
                ' "mn".
                PrintLine(F, debut_cel2 & "m" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_mn.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3006.Text & fin_cel1)
                ' Likewise reuses aff_An with the plain symbol "alpha".
                PrintLine(F, debut_cel2 & "alpha" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_An.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_dp2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_4400.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "delta" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_delta_2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                ' Here the width row comes right after the cone angle delta, not at the end of the
                ' table as in the other layout.
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3048.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "b" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_b2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_da2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_df2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3030.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "ha" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_ha2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_3032.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "hf" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_hf2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_4410.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "teta a" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_teta_a2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_4420.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "teta f" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_teta_f2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_4430.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "delta a" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_delta_a2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & My.Forms.frm2_roue.affichage_texte_4440.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "delta f" & fin_cel2)
                PrintLine(F, debut_cel3 & My.Forms.frm2_roue.aff_delta_f2.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' Closing tag for the conical branch. Each branch writes its own, which is why
                ' none is written after the End Select.
                PrintLine(F, "</table>")

        End Select

        ' The rule and empty paragraph are written whatever the gear type, to separate this wheel
        ' section from whatever is printed after it in the same file.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")

        ' PrintLine with only the file number writes just a line terminator, leaving a blank line
        ' in the output.
        PrintLine(F)

    End Sub
End Module
