' Writes one block of an HTML report for the first mold of the current gear stage into the already
' open file number F, so the caller must open F for output beforehand and close it afterwards. It
' first has the main window draw the mold, turns that drawing into an image file and copies it
' under a stage-numbered name. It then writes two headings, the picture and a small spacer table,
' followed by a three-column table of label, symbol and value read from frm_moule, and closes with
' a horizontal rule. The shared cell strings, taille_font, No_etage_train, type_engrenage and the
' two profile-shape flags are module-level state that must already hold the current stage's
' values.
Partial Module fichiers

    Public Sub HTML_affichage_moule1()

        ' Each row is built as label, symbol and value cells whose widths of 45%, 15% and 40% add
        ' up to the full table width; taille_font is appended inside the still-open font tag, so
        ' it is the only thing that finishes that tag before the cell text.
        debut_cel1 = "<td width=" & Chr(34) & "45%" & Chr(34) & " align=" & Chr(34) & "right" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><font face=" & Chr(34) & "Arial, Helvetica, sans-serif" & Chr(34) & " " & taille_font
        fin_cel1 = "</font></td>"
        debut_cel2 = "<td width=" & Chr(34) & "15%" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><i/><font face=" & Chr(34) & "Arial, Helvetica, sans-serif" & Chr(34) & " " & taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=" & Chr(34) & "40%" & Chr(34) & " align=" & Chr(34) & "left" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " " & taille_font
        fin_cel3 = "</font></td>"

        ' The drawing must be produced before the image step below, since the copy that follows
        ' relies on an image.bmp being present in DOCS\print.
        MDIdenture.ToolStripMenuAccueilTraceMoule1.PerformClick()    'impression du moule en cours dans le dossier DOCS\Print 
        HTML_creation_image()
        ' The stage number keeps the copies of successive stages apart, so stage 2 yields
        ' moule1_2.bmp and is not overwritten by the next image.bmp built for another stage.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\moule1_" & No_etage_train & ".bmp")
        ' The first heading joins the stage reference and the gear type from the main window with
        ' a dash, and the second reuses the first tab's caption of the mold form.
        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & frm_moule.TabPage1.Text & "</u></b></font></p>")
        ' The image source is a bare file name, which a browser resolves against the HTML file's
        ' own folder, so the picture shows only when the document is written in DOCS\print beside
        ' the copy; the height is fixed at 200 and the width scales with it.
        PrintLine(F, "<p align=" & Chr(34) & "center" & Chr(34) & "><IMG SRC=" & Chr(34) & "moule1_" & No_etage_train & ".bmp" & Chr(34) & " height=" & Chr(34) & "200" & Chr(34) & "></p>")

        ' This table only adds spacing: one row with an empty middle cell, then a row whose outer
        ' cells hold a dash.
        PrintLine(F, "<table width=" & Chr(34) & "100%" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " cellspacing=" & Chr(34) & "0" & Chr(34) & " cellpadding=" & Chr(34) & "0" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " bordercolor=" & Chr(34) & "#000000" & Chr(34) & ">")
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")
        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")
        PrintLine(F, "</table>")

        ' Only these four gear types get the data table, and the three listed after them stop with
        ' a message; any other value matches neither case and falls through to the closing rule
        ' with no table at all.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "epicycloidal"
                PrintLine(F, "<table width=" & Chr(34) & "100%" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " cellspacing=" & Chr(34) & "0" & Chr(34) & " cellpadding=" & Chr(34) & "0" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " bordercolor=" & Chr(34) & "#000000" & Chr(34) & ">")
                PrintLine(F, "<tr>")
                ' Every row takes its label from a text control of the mold form and its value
                ' from the matching display control, so the values appear exactly as the form
                ' currently shows them.
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3000.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "Z" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_Z1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3002.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_mn1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3004.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_mt1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3034.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "d" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_dp1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")


                ' These rows cover the pressure angles, the helix angle and a row with a blank
                ' symbol whose value comes from the direction display.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3006.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha n" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_an1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3008.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "alpha t" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_at1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3010.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "beta" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_beta1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3042.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_sens1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The rows for x, da and df follow the same pattern, with the symbol written as
                ' literal text in the middle cell.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3012.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "x" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_x1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_da1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_df1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The tooth thickness rows and the pz row come next, then the k, wkn and wkt rows
                ' below.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3014.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "sn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_sn1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3016.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "st" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_st1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3040.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "pz" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_Pz1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3018.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "k" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_k1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_wkn1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3022.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkt" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_wkt1_M.Text & fin_cel3)
                PrintLine(F, "</tr>")

                ' The ra row is written only when the tip shape flag equals exactly "rayon"; any
                ' other value leaves the row out and the table simply becomes one row shorter.
                If FormeTete1 = "rayon" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3044.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "ra" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_moule.aff_ra1_M.Text & fin_cel3)
                    PrintLine(F, "</tr>")

                End If
                ' The rf row depends on the root shape flag in the same way and is independent of
                ' the tip test above, so zero, one or both radius rows can appear.
                If FormePied1 = "rayon" Then
                    PrintLine(F, "<tr>")
                    PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3046.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "rf" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm_moule.aff_rf1_M.Text & fin_cel3)
                    PrintLine(F, "</tr>")
                End If

                ' These three rows share the % symbol and show the three retrait values of the
                ' first mold.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3600.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitD1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3605.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitE1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3607.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "%" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_retraitP1.Text & fin_cel3)
                PrintLine(F, "</tr>")
                ' The last three rows carry correction values and use a blank symbol cell, so
                ' their middle column stays empty.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3610.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_dtete1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3615.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_dpied1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_moule.affichage_texte1_3620.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_moule.aff_cor_Wk1.Text & fin_cel3)
                PrintLine(F, "</tr>")

                PrintLine(F, "</table>")
            Case "roue-vis", "cremaillere", "conique"
                ' For these types a message taken from the shared text table is shown and the
                ' routine ends at once; by then the headings, the picture and the spacer table
                ' have already been written and the image copy made, but the closing rule below is
                ' not.
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                Exit Sub
        End Select

        ' The rule separates this block from whatever the caller writes next in the same file.
        PrintLine(F, "<hr align=" & Chr(34) & "center" & Chr(34) & " noshade width=" & Chr(34) & "100%" & Chr(34) & " size=" & Chr(34) & "1" & Chr(34) & ">")
        PrintLine(F, "<p> </p>")
        ' PrintLine called with no items writes only an end of line, giving one blank line after
        ' the empty paragraph.
        PrintLine(F)

    End Sub


End Module
