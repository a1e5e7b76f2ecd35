' Builds the HTML report rapport.htm in the DOCS\print folder under the application directory, in
' three stages that must run in order. HTML_en_tete_document creates or overwrites the file,
' copies the logos next to it and writes the head and header table. HTML_affichage_reference
' appends a table of reference rows read from frm_reference. HTML_fin_document appends the version
' footer and closes the body and html tags. Each stage reopens the file by path and closes it
' again, sharing only the module-level FileFichier and F variables and the file on disk.
Partial Module fichiers
    Public Sub HTML_en_tete_document()
        ' An empty logo path is replaced by a default bitmap so FileCopy always has a source; the
        ' global itself is changed, so later calls keep this default.
        If fileCompanyLogo = "" Then fileCompanyLogo = My.Application.Info.DirectoryPath & "\DOCS\company_logo_vide.bmp"
        ' The image tags use relative sources, so each logo must sit beside rapport.htm; a missing
        ' source makes FileCopy throw before the report is started.
        FileCopy(fileCompanyLogo, My.Application.Info.DirectoryPath & "\DOCS\print\company_logo.bmp")
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\AIDE\logo_logiciel.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\logo_logiciel.bmp")
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
        F = FreeFile()
        ' Output mode truncates any previous report, so this stage must come first and the other
        ' two only append.
        FileOpen(F, FileFichier, OpenMode.Output)
        PrintLine(F, "<html>")
        PrintLine(F, "<head>")
        PrintLine(F, "<title>" & rapport_etude & "</title>")
        PrintLine(F, "</head>")
        PrintLine(F, "<body bgcolor=""#FFFFFF"" Text=""#000000"" > ")
        PrintLine(F, " ")
        PrintLine(F, "<!-- AFFICHAGE EN-TETE DOCUMENT -->")
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        PrintLine(F, "<tr>")
        ' For the "SM6" model the left cell stays empty, so the software logo is dropped while the
        ' column keeps its 50% width.
        If type_modele = "SM6" Then
            PrintLine(F, "<td width=""50%"" align=""left"" valign=""bottom""></td>")
        Else
            PrintLine(F, "<td width=""50%"" align=""left"" valign=""bottom""><img src=""logo_logiciel.bmp"" height=""65""></td>")
        End If
        ' FileFichier is reused here for the logo path; writing is unaffected because output goes
        ' through handle F, not the path.
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\company_logo.bmp"
        If Dir(FileFichier) = "\DOCS\print\company_logo.bmp" Then
        Else
            ' The right cell points at the copy made at the start of this method.
            PrintLine(F, "<td width=""50%"" align=""right"" valign=""bottom""><img src=""company_logo.bmp""></td>")
        End If
        PrintLine(F, "</tr>")
        PrintLine(F, "<tr>")
        PrintLine(F, "<td width=""50%"" align=""left"" valign=""bottom""><font face=""Arial,Helvetica,sans-serif""><i/><b>" & rapport_etude & "</b></font></td>")
        PrintLine(F, "<td width=""50%"" align=""right"" valign=""bottom""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & nom_entreprise & "</b></font></td>")
        PrintLine(F, "</tr>")
        PrintLine(F, "</table>")
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        PrintLine(F)
        ' Closing releases handle F so the following stages can reopen the same file in Append
        ' mode.
        FileClose(F)
    End Sub
    Public Sub HTML_affichage_reference()
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
        F = FreeFile()
        ' Append adds after whatever is already on disk, so the header stage must have run first
        ' for the report to be well formed.
        FileOpen(F, FileFichier, OpenMode.Append)
        'ON CHARGE LA FORM POUR FAIRE UN RAFFRAICHISSEMENT DES CONTENUS 
        frm_reference.frm_reference_Activated(Nothing, New System.EventArgs())
        PrintLine(F, " ")
        PrintLine(F, "<!-- AFFICHAGE REFERENCES CALCUL -->")
        ' The section title comes from the texte_objets table.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & texte_objets(1205) & "</u></b></font></p>")
        ' The four cell prefixes give widths of 20 + 3 + 75 + 2 = 100%; taille_font is appended
        ' inside the open font tag, so it has to finish that tag before the cell content.
        debut_cel1 = "<td width=""20%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
        fin_cel1 = "</font></td>"
        debut_cel2 = "<td width=""3%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""75%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel3 = "</font></td>"
        debut_cel4 = "<td width=""2%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
        fin_cel4 = "</font></td>"
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        ' Each checkbox gates exactly one row, and unchecked rows are skipped, so the table is
        ' empty when no box is checked. Every row has the same shape: the label followed by ": "
        ' in the right-aligned column, an empty spacer, the value, then empty padding.
        If frm_reference.Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3300.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            ' User text is HTML-encoded so markup characters show literally; for example, "A&B" is
            ' written as "A&amp;B".
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_ref_calcul.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3302.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_projet.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check3.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3304.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_indice.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3306.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_client.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3310.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_auteur.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check6.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3312.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            ' The date row writes the picker's formatted text as it stands, without encoding.
            PrintLine(F, debut_cel3 & frm_reference.DateTimePicker.Text & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check7.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3314.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_fichier.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check8.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & frm_reference.affichage_texte_3316.Text & ": " & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_remarque.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check9.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            ' For the two custom rows, both the label and the value come from user text boxes, so
            ' both are encoded and no ": " separator is added.
            PrintLine(F, debut_cel1 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_custom11.Text) & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_custom12.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        If frm_reference.Check10.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_custom21.Text) & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & System.Net.WebUtility.HtmlEncode(frm_reference.aff_custom22.Text) & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, "</tr>")
        End If
        PrintLine(F, "</table>")
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
        PrintLine(F, "<p> </p>")
        ' PrintLine with only the handle writes an empty line, which separates this block from the
        ' next stage's output.
        PrintLine(F)
        FileClose(F)
    End Sub
    Public Sub HTML_fin_document()
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
        F = FreeFile()
        FileOpen(F, FileFichier, OpenMode.Append)
        PrintLine(F, "<p align=""right""><font face=""Arial, Helvetica, sans-serif"" size=""1"">Logiciel version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "</font></p>")
        PrintLine(F, " ")
        PrintLine(F, "<!-- AFFICHAGE FIN DOCUMENT -->")
        PrintLine(F, "</body>")
        ' The closing tags make this the last stage; anything appended afterwards would land
        ' outside the html element.
        PrintLine(F, "</html>")
        FileClose(F)
    End Sub
End Module
