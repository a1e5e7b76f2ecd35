' Writes the second-mould section of an HTML report into the open file number F. It sets up three
' cell templates, makes the program draw mould 2, and saves that drawing as an image named after
' the stage number. It then writes a heading, a spacer table and a table of parameter rows, each
' taken from a caption and a value on frm_moule. It reads F, taille_font, No_etage_train,
' type_engrenage, FormeTete2 and FormePied2 but declares none of them, so F must already be open
' for output and those values set before the call.
Option Strict Off
Option Explicit On
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Module fichiers

    Sub HTML_affichage_moule2()

        ' The opening font tag is left unclosed, so taille_font must supply the rest of the tag,
        ' including its closing bracket. The column widths, 45% + 15% + 40%, add up to the full
        ' table width.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " + taille_font
        fin_cel1 = "</font></td>"
        debut_cel2 = "<td width=""15%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " + taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""40%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel3 = "</font></td>"

        ' sauvegarde d'images pour noms plus corrects dans le html
        MDIdenture.ToolStripMenuAccueilTraceMoule2.PerformClick()
        ' The menu click and the image creation come before the copy because FileCopy takes
        ' whatever image.bmp holds at that moment. If either step were skipped, the report would
        ' show a drawing left over from an earlier step.
        HTML_creation_image()
        ' The copy gets a name per stage, so stage 3 gives moule2_3.bmp. Sections written for
        ' different stages therefore do not share one image file.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\moule2_" & No_etage_train & ".bmp")

        ' The heading joins the stage reference and the gear type from the main window with " - ",
        ' both bold and underlined.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_moule.TabPage2.Text & "</u></b></font></p>")
        ' The relative SRC is resolved against the HTML file's own folder. It finds the copy made
        ' above only if the page is written in DOCS\print.
        PrintLine(F, "<p align=""center""><IMG SRC=""moule2_" & No_etage_train & ".bmp"" height=""200""></p>")

        ' This spacer table has a first row with one empty middle cell and a second row with a
        ' dash on each side. It is written before the gear type is checked, so it appears even
        ' when the section stops early.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")
        PrintLine(F, "</table>")

        ' The six listed types print the full parameter table. "conique" shows a message and
        ' leaves. Any other value prints no table but still gets the closing rule below.
        Select Case type_engrenage

            Case "exter", "inter", "cremaillere", "roue-vis", "gauche", "epicycloidal"

                PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
                PrintLine(F, "<tr>")
                ' Each row uses the same three-cell pattern: the caption from an affichage_texte1
                ' label on the left, a short symbol in the middle, and the matching value field
                ' from frm_moule on the right.
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_Z2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3002.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_mn2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3004.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_mt2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_dp2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha n" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_an2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3008.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha t" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_at2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3010.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "beta" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_beta2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                ' This row has no symbol, so a single space keeps the middle cell from being
                ' empty.
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3042.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_sens2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3012.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "x" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_x2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_da2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_df2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3014.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "sn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_sn2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3016.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "st" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_st2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3040.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "pz" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_Pz2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3018.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "k" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_k2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_wkn2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3022.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_wkt2_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                ' The tip-radius row is written only when FormeTete2 equals "rayon". With any
                ' other value the table is one row shorter, and no placeholder row is written.
                If FormeTete2 = "rayon" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3044.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "ra" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_moule.aff_ra2_M.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If
                ' The root-radius row follows the same rule, based on FormePied2. With both shapes
                ' set to "rayon", two extra rows appear between the wkt row and the percentage
                ' rows.
                If FormePied2 = "rayon" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3046.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "rf" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_moule.aff_rf2_M.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If

                ' The next three rows carry "%" as their symbol and show the three values from the
                ' aff_retrait fields.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3600.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitD2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3605.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitE2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3607.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitP2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                ' The last three rows show the correction values from the aff_cor fields, with a
                ' blank symbol cell like the direction row.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3610.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_dtete2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3615.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_dpied2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3620.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_Wk2.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "</table>")

            Case "conique"
                ' The message text is looked up by index in texte_objets and shown with the
                ' program title.
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                ' Leaving here skips the closing rule and the blank line. A "conique" section
                ' therefore ends right after the spacer table, while its image has already been
                ' copied.
                Exit Sub
        End Select

        ' A thin full-width rule separates this section from whatever is written next into F.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")

        ' Called with only the file number, PrintLine writes an empty line, so the next section
        ' starts on a fresh line.
        PrintLine(F)
    End Sub

End Module
