' Writes one report section into the HTML file already open as file number F, from values shown on
' the frm_moule and MDIdenture forms. It first fills the shared debut_cel1..3 and fin_cel1..3
' strings that wrap the three columns of every table row. It then clicks a menu item, builds an
' image and copies it under a name unique to the current stage. Next it writes the headings, the
' picture and a data table chosen by type_engrenage. F must be open for output before the call,
' and the closing rule is skipped when the conique branch exits early.
Partial Module fichiers

    ''' <summary>
    ''' Output order inside the page is fixed: headings, image, spacer table, data table, then the
    ''' horizontal rule and blank lines that separate this section from the next one.
    ''' </summary>
    Public Sub HTML_affichage_moule3()
        ' The three column widths add up to 100% (45 + 15 + 40). The font tag has no closing '>'
        ' of its own, so whatever taille_font holds is placed inside that tag.
        debut_cel1 = "<td width=""45%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel1 = "</font></td>"

        ' Middle column, centred, holds the short symbol of each row such as Z, mn or beta.
        debut_cel2 = "<td width=""15%"" align=""center"" valign=""middle""><i/><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel2 = "</font></td>"

        ' Right column, left-aligned, holds the value text copied from the form.
        debut_cel3 = "<td width=""40%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel3 = "</font></td>"


        ' PerformClick runs that menu item's Click handler synchronously. It sits before
        ' HTML_creation_image so that whatever the handler changes is already in place when the
        ' image is created.
        MDIdenture.ToolStripMenuAccueilTraceMoule3.PerformClick()

        HTML_creation_image()
        ' Copying to a name that includes No_etage_train keeps one picture per stage. For example,
        ' stage 2 gives moule3_2.bmp, so a later stage written into the same report does not
        ' overwrite the picture of an earlier one.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\moule3_" & No_etage_train & ".bmp")

        ' The first heading joins the stage reference and the gear type shown on the main form,
        ' separated by " - ".
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")

        ' The second heading reuses the caption of the form's third tab, so it follows whatever
        ' language the form displays.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_moule.TabPage3.Text & "</u></b></font></p>")

        ' The SRC is relative, so it only resolves when the HTML page sits in the same DOCS\print
        ' folder the bitmap was copied to. The height is fixed at 200 pixels and the width scales
        ' with it.
        PrintLine(F, "<p align=""center""><IMG SRC=""moule3_" & No_etage_train & ".bmp"" height=""200""></p>")

        ' This small table only adds spacing. One row has a single empty middle cell, and the next
        ' row has a dash in the outer columns.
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


        ' Only the listed gear types produce the data table. "conique" stops the method. Any other
        ' value writes no table and goes straight to the closing rule.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "roue-vis", "gauche", "epicycloidal"

                ' Every row follows the same pattern: label from an affichage_texte1_* control, a
                ' literal symbol, then the matching aff_*_M value.
                PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_Z3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3002.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_mn3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3004.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_mt3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_dp3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha n" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_an3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3008.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha t" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_at3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3010.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "beta" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_beta3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3042.Text & fin_cel1)
                ' This row has no symbol, so its middle cell holds a single space and stays the
                ' same height as the others.
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_sens3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3012.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "x" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_x3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_da3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_df3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3014.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "sn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_sn3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3016.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "st" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_st3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3040.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "pz" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_Pz3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3018.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "k" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_k3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_wkn3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3022.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_wkt3_M.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The tip-radius row is written only when FormeTete3 is exactly "rayon". For any
                ' other value the table goes straight to the next optional row.
                If FormeTete3 = "rayon" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3044.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "ra" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_moule.aff_ra3_M.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If

                ' In the same way, the root-radius row appears only when FormePied3 is "rayon".
                ' Either row, both or neither can be present.
                If FormePied3 = "rayon" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3046.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "rf" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_moule.aff_rf3_M.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If

                ' These three rows take the % symbol and show the values of aff_retraitD3,
                ' aff_retraitE3 and aff_retraitP3.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3600.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitD3.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3605.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitE3.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3607.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitP3.Text & fin_cel3)
                PrintLine(F, "</tr>")
                ' The correction rows that follow have no symbol, so their middle cell is a blank
                ' space.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3610.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_dtete3.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3615.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_dpied3.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3620.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_Wk3.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "</table>")

            ' Leaving here skips the rule and blank lines below. The headings, picture and spacer
            ' table were already written to F, so the section stays open-ended in the file.
            Case "conique"
                ' The message text comes from entry 6130 of texte_objets and is shown with the
                ' application title.
                message = texte_objets(6130)
                MsgBox(message, vbInformation, titre_logiciel)
                Exit Sub
        End Select
        ' A full-width one-pixel rule marks the end of this section in the report.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        ' PrintLine with only the file number writes an empty line, so the next section starts on
        ' a fresh line of the file.
        PrintLine(F)                                                          'Pour revenir à la ligne
    End Sub

End Module
