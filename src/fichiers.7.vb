' Writes the values shown on the calculation forms to a text file laid out as comma-separated rows
' for import into a spreadsheet. A single procedure opens a file number, writes bilingual import
' instructions, then walks the sections in a fixed order: frm_reference, frm1_pignon, frm2_roue,
' frm3_roue, frm0_carter, frm_analyse, frm_resistance and frm_tolerance. It reads only control
' Text, so the forms must already hold results. The shared type_engrenage string and the shape
' flags FormeTete1 and FormePied1 decide which rows are written, and hidden fields are skipped.
' Before a section is read, a toolbar button or option is clicked so its Click handler runs first.
' Any runtime error closes the file and shows a message.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module fichiers


    ''' <summary>
    ''' Builds the whole file in one pass through the open file number F. Rows are either a single
    ''' text line or label, comma, symbol, comma, value, with the value written by PrintLine so that
    ''' it ends the row. FileName is only passed to FileOpen and is never changed, even though it is
    ''' ByRef. Several sections call PerformClick on toolbar buttons and radio buttons, so saving
    ''' also leaves the application showing the last section and options it clicked: the tolerance
    ''' view and its last condition option.
    ''' </summary>
    Public Sub SaveFile_Fichier_TXT(ByRef FileName As String)

        ' Reused three times: as the mesh count for the frm_analyse loop, then as the pass count
        ' for the tolerance loop, and finally as the loop variable of the temperature and humidity
        ' cases inside that loop. It starts at 0 because it is a local Integer.
        Dim tooth As Integer
        ' Counts the tolerance passes, one for each mesh. It runs from 1 to 2 for "epicycloidal"
        ' and from 1 to 1 for the other listed types.
        Dim moti10 As Integer ' boucle pour fichier
        ' Start (ma1), end (ma2) and step (mi1) of the loop over the nine temperature and humidity
        ' cases. Only the RadioButton2_1 and RadioButton2_2 tests set them, and the values carry
        ' over from one moti10 pass to the next.
        Dim ma1, mi1, ma2 As Integer

        ' sauvegarde des engrenages dans un fichier
        '
        On Error GoTo L109


        ' F is not a local of this procedure, so the file number is kept in shared state. FreeFile
        ' hands back the next file number not in use, and every Print and PrintLine below writes
        ' through it until FileClose.
        F = FreeFile()

        ' OpenMode.Output creates the file or empties an existing one, so an earlier export to the
        ' same path is replaced. If the open fails, control goes to L109 before anything is
        ' written.
        FileSystem.FileOpen(F, FileName, OpenMode.Output)


        ' The first lines are plain instructions, not data: open the file as all file types,
        ' choose Delimited, then the comma. The rows below rely on the comma as their only column
        ' separator. PrintLine(F) with no output writes an empty line.
        FileSystem.PrintLine(F, "Fichier importable dans un tableur Excel") : PrintLine(F)
        FileSystem.PrintLine(F, "Procédure d'importation:")
        FileSystem.PrintLine(F, "Cliquez sur 'Fichier' > 'Ouvrir' puis sur 'Type de fichiers' > 'Tous les fichiers'")
        FileSystem.PrintLine(F, "Sélectionner votre fichier")
        FileSystem.PrintLine(F, "Dans l'assistant d'importation de texte cliquez sur 'Délimité' puis 'Suivant'")
        FileSystem.PrintLine(F, "Choisissez le délimiteur 'Virgule' puis 'Terminer'") : PrintLine(F)
        ' English copy of the same instructions. The blank lines after each block keep the
        ' instructions apart from the first data row.
        FileSystem.PrintLine(F, "File can be imported into an Excel sheet") : PrintLine(F)
        FileSystem.PrintLine(F, "Import procedure: ")
        FileSystem.PrintLine(F, "Click on 'File' > 'Open' Then on 'Type of files' > 'All files'")
        FileSystem.PrintLine(F, "Select your file")
        FileSystem.PrintLine(F, "In the text import wizard click on 'Delimited' then 'Next'")
        FileSystem.PrintLine(F, "Choose 'Comma' delimiter then 'OK'") : PrintLine(F)


        'infos à copier pour ouverture dans tableur excel:


        '**************************** remplissage fichier
        '
        FileSystem.Print(F, frm_reference.affichage_texte_3300.Text, ",") : PrintLine(F, frm_reference.aff_ref_calcul.Text)
        ' Each reference row is the caption of a display label, a comma, then the matching value,
        ' so a spreadsheet shows caption and value in two columns. Unlike the technical rows
        ' further on, these rows have no symbol column.
        FileSystem.Print(F, frm_reference.affichage_texte_3302.Text, ",") : PrintLine(F, frm_reference.aff_projet.Text)
        FileSystem.Print(F, frm_reference.affichage_texte_3304.Text, ",") : PrintLine(F, frm_reference.aff_indice.Text)
        FileSystem.Print(F, frm_reference.affichage_texte_3306.Text, ",") : PrintLine(F, frm_reference.aff_client.Text)
        FileSystem.Print(F, frm_reference.affichage_texte_3310.Text, ",") : PrintLine(F, frm_reference.aff_auteur.Text)

        ' The date is the picker's displayed text, so its format follows the picker's display
        ' settings rather than a fixed layout.
        FileSystem.Print(F, frm_reference.affichage_texte_3312.Text, ",") : PrintLine(F, frm_reference.DateTimePicker.Text)
        ' The remark and the two custom fields are written only when their check boxes are ticked.
        ' They are whole lines without a caption, so the row count of this block varies from one
        ' file to the next.
        If frm_reference.Check8.Checked Then PrintLine(F, frm_reference.aff_remarque.Text)
        If frm_reference.Check9.Checked Then PrintLine(F, frm_reference.aff_custom12.Text)
        If frm_reference.Check10.Checked Then PrintLine(F, frm_reference.aff_custom22.Text)
        ' Blank line that closes the reference block.
        PrintLine(F)


        ' Section heading made of the stage reference and the displayed gear type, joined with " -
        ' ", followed by a blank line.
        FileSystem.PrintLine(F, MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text) : PrintLine(F)
        ' Raises the toolbar button's Click event before any frm1_pignon field is read, so the
        ' values written below are whatever that handler leaves on display. The button's own text
        ' then serves as the section heading.
        MDIdenture.ToolStripButtonAccueilPignon.PerformClick() '2000
        FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilPignon.Text) '2000
        ' The material is written on its own line, without a caption column.
        FileSystem.PrintLine(F, frm1_pignon.aff_matiere1.Text)


        '
        Select Case type_engrenage
            ' Six types share this first branch and "conique" has its own branch. For any other
            ' value of type_engrenage neither branch runs, and the section holds only its heading,
            ' the material and a blank line.
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                Select Case type_engrenage
                    ' The tooth-count row uses caption 3000 for the four cylindrical types and
                    ' caption 3250 for "roue-vis". "cremaillere" matches an empty Case, so no Z
                    ' row is written for it.
                    Case "exter", "inter", "gauche", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3000.Text, ",") : FileSystem.Print(F, "Z", ",") : PrintLine(F, frm1_pignon.aff_Z1.Text) 'nbre de dents370000
                    Case "roue-vis" '3200
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3250.Text, ",") : FileSystem.Print(F, "Z", ",") : PrintLine(F, frm1_pignon.aff_Z1.Text) '3405
                    Case "cremaillere"
                End Select
                '
                FileSystem.Print(F, frm1_pignon.affichage_texte_3002.Text, ",") : FileSystem.Print(F, "mn", ",") : PrintLine(F, frm1_pignon.aff_mn.Text) ' module 390850
                ' These rows are written for all six types of the branch: normal and transverse
                ' module, pitch diameter, normal and transverse pressure angle, helix angle and
                ' hand. Caption 3002 and aff_mn come just before this row.
                FileSystem.Print(F, frm1_pignon.affichage_texte_3004.Text, ",") : FileSystem.Print(F, "mt", ",") : PrintLine(F, frm1_pignon.aff_mt.Text) ' module 3420
                FileSystem.Print(F, frm1_pignon.affichage_texte_3034.Text, ",") : FileSystem.Print(F, "d", ",") : PrintLine(F, frm1_pignon.aff_dp1.Text) ' dia primitif '3630
                FileSystem.Print(F, frm1_pignon.affichage_texte_3006.Text, ",") : FileSystem.Print(F, "alpha n", ",") : PrintLine(F, frm1_pignon.aff_An.Text) ' angle de pression3870
                FileSystem.Print(F, frm1_pignon.affichage_texte_3008.Text, ",") : FileSystem.Print(F, "alpha t", ",") : PrintLine(F, frm1_pignon.aff_At.Text) ' angle de pression3880

                FileSystem.Print(F, frm1_pignon.affichage_texte_3010.Text, ",") : FileSystem.Print(F, "beta", ",") : PrintLine(F, frm1_pignon.aff_beta.Text) 'helice
                ' The symbol column holds a single space here, which keeps the hand value in the
                ' third column like the other rows.
                FileSystem.Print(F, frm1_pignon.affichage_texte_3042.Text, ",") : FileSystem.Print(F, " ", ",") : PrintLine(F, frm1_pignon.aff_sens1.Text) 'droite/gauche

                ' DENTURE  -------------------------------------------------------------------------
                '
                Select Case type_engrenage
                    ' Profile shift is written as x for the four cylindrical types. "roue-vis" and
                    ' "cremaillere" get the Csx row with caption 3252 instead.
                    Case "exter", "inter", "gauche", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3012.Text, ",") : FileSystem.Print(F, "x", ",") : PrintLine(F, frm1_pignon.aff_x1.Text) ' déport 3900
                    Case "roue-vis", "cremaillere" '3200
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3252.Text, ",") : FileSystem.Print(F, "Csx", ",") : PrintLine(F, frm1_pignon.aff_Csx1.Text) '3405
                End Select
                '
                'denture
                FileSystem.Print(F, frm1_pignon.affichage_texte_3026.Text, ",") : FileSystem.Print(F, "da", ",") : PrintLine(F, frm1_pignon.aff_da1.Text) '    28000
                ' The da row above and the df, sn and st rows here are written for every type of
                ' this branch, whatever the nested Selects chose.
                FileSystem.Print(F, frm1_pignon.affichage_texte_3028.Text, ",") : FileSystem.Print(F, "df", ",") : PrintLine(F, frm1_pignon.aff_df1.Text) '         30000
                FileSystem.Print(F, frm1_pignon.affichage_texte_3014.Text, ",") : FileSystem.Print(F, "sn", ",") : PrintLine(F, frm1_pignon.aff_sn1.Text) '         4010
                FileSystem.Print(F, frm1_pignon.affichage_texte_3016.Text, ",") : FileSystem.Print(F, "st", ",") : PrintLine(F, frm1_pignon.aff_st1.Text) '     4025

                ' The third Select on the same type: the db row for the four cylindrical types,
                ' the px row for "roue-vis", and nothing for "cremaillere" or any other value.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3036.Text, ",") : FileSystem.Print(F, "db", ",") : PrintLine(F, frm1_pignon.aff_db1.Text) '        32300
                    Case "roue-vis" '3200
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3256.Text, ",") : FileSystem.Print(F, "px", ",") : PrintLine(F, frm1_pignon.aff_Px.Text) '3405
                    Case "cremaillere"
                    Case Else
                End Select
                '
                FileSystem.Print(F, frm1_pignon.affichage_texte_3040.Text, ",") : FileSystem.Print(F, "pz", ",") : PrintLine(F, frm1_pignon.aff_pz1.Text) '         34090
                ' The k, wkn and wkt rows are each behind their own Select with the same four
                ' types, so "roue-vis" and "cremaillere" skip all three. The pz row just above is
                ' written for every type of the branch.
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3018.Text, ",") : FileSystem.Print(F, "k", ",") : PrintLine(F, frm1_pignon.aff_k1.Text) 'intensité     3100
                End Select
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3020.Text, ",") : FileSystem.Print(F, "wkn", ",") : PrintLine(F, frm1_pignon.aff_wkn1.Text) '         31200
                End Select
                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3022.Text, ",") : FileSystem.Print(F, "wkt", ",") : PrintLine(F, frm1_pignon.aff_wkt1.Text) '         31400
                End Select
                ' The head-shape row depends on the shared FormeTete1 value. "rayon" writes
                ' aff_ra1 alone, "chanfrein" writes the chamfer pair, and any other value writes
                ' no row.
                Select Case FormeTete1
                    Case "rayon" '4800  rayon
                        FileSystem.Print(F, frm1_pignon.affichage_texte_2278.Text, ",") : FileSystem.Print(F, "rayon", ",") : PrintLine(F, frm1_pignon.aff_ra1.Text) 'rayon de tete
                    Case "chanfrein"  '4705   chanfrein
                        ' Both parts are strings, so + joins them as text. For example, aff_ra1
                        ' showing "0.2" and aff_chTete1 showing "45" give the single cell "0.2 x
                        ' 45".
                        FileSystem.Print(F, frm1_pignon.affichage_texte_2278.Text, ",") : FileSystem.Print(F, "chanfrein", ",") : PrintLine(F, frm1_pignon.aff_ra1.Text + " x " + frm1_pignon.aff_chTete1.Text) 'chanfrein tete
                End Select
                'profil
                'denture
                Select Case FormePied1
                    ' The root-shape row follows FormePied1. "rayon" and "trocoide" both write
                    ' aff_rf1 under caption 2288, and only the symbol column tells them apart.
                    Case "rayon"   '4800  rayon
                        FileSystem.Print(F, frm1_pignon.affichage_texte_2288.Text, ",") : FileSystem.Print(F, "rayon", ",") : PrintLine(F, frm1_pignon.aff_rf1.Text) 'rayon de pied
                    Case "trocoide" '4800  trocoide
                        FileSystem.Print(F, frm1_pignon.affichage_texte_2288.Text, ",") : FileSystem.Print(F, "trocoide", ",") : PrintLine(F, frm1_pignon.aff_rf1.Text) 'rayon de pied
                End Select
                '
                Select Case type_engrenage
                    ' Face width b is written for every type of the branch except "roue-vis",
                    ' which matches an empty Case.
                    Case "exter", "inter", "gauche", "cremaillere", "epicycloidal"
                        FileSystem.Print(F, frm1_pignon.affichage_texte_3048.Text, ",") : FileSystem.Print(F, "b", ",") : PrintLine(F, frm1_pignon.aff_b1.Text)
                    Case "roue-vis" '3200
                    Case Else
                End Select

            ' le reste (sinon)
            Case "conique"
                ' "conique" has its own fixed list of rows. The module row carries the symbol "m"
                ' and the pressure angle row "alpha", with no normal/transverse pair, helix or
                ' hand rows.
                FileSystem.Print(F, frm1_pignon.affichage_texte_3000.Text, ",") : FileSystem.Print(F, "Z", ",") : PrintLine(F, frm1_pignon.aff_Z1.Text) 'nbre de dents37000
                FileSystem.Print(F, frm1_pignon.affichage_texte_3002.Text, ",") : FileSystem.Print(F, "m", ",") : PrintLine(F, frm1_pignon.aff_mn.Text) ' module 37100
                FileSystem.Print(F, frm1_pignon.affichage_texte_3006.Text, ",") : FileSystem.Print(F, "alpha", ",") : PrintLine(F, frm1_pignon.aff_An.Text) ' angle de pression38200
                FileSystem.Print(F, frm1_pignon.affichage_texte_3034.Text, ",") : FileSystem.Print(F, "d", ",") : PrintLine(F, frm1_pignon.aff_dp1.Text) '38300 dia primitif
                ' Cone angle delta. The rows from here on (delta, b, da, df, ha, hf, teta a, teta
                ' f, delta a, delta f) are written only for "conique".
                FileSystem.Print(F, frm1_pignon.affichage_texte_4400.Text, ",") : FileSystem.Print(F, "delta", ",") : PrintLine(F, frm1_pignon.aff_delta_1.Text)
                FileSystem.Print(F, frm1_pignon.affichage_texte_3048.Text, ",") : FileSystem.Print(F, "b", ",") : PrintLine(F, frm1_pignon.aff_b1.Text) ' epaisseur de denture
                FileSystem.Print(F, frm1_pignon.affichage_texte_3026.Text, ",") : FileSystem.Print(F, "da", ",") : PrintLine(F, frm1_pignon.aff_da1.Text) '    28000
                FileSystem.Print(F, frm1_pignon.affichage_texte_3028.Text, ",") : FileSystem.Print(F, "df", ",") : PrintLine(F, frm1_pignon.aff_df1.Text) '         30000
                ' Addendum and dedendum (ha, hf) appear only in the conique branch. The
                ' cylindrical branch writes da and df without them.
                FileSystem.Print(F, frm1_pignon.affichage_texte_3030.Text, ",") : FileSystem.Print(F, "ha", ",") : PrintLine(F, frm1_pignon.aff_ha1.Text) '         32000
                FileSystem.Print(F, frm1_pignon.affichage_texte_3032.Text, ",") : FileSystem.Print(F, "hf", ",") : PrintLine(F, frm1_pignon.aff_hf1.Text) '         33000
                FileSystem.Print(F, frm1_pignon.affichage_texte_4410.Text, ",") : FileSystem.Print(F, "teta a", ",") : PrintLine(F, frm1_pignon.aff_teta_a1.Text) '         33000
                FileSystem.Print(F, frm1_pignon.affichage_texte_4420.Text, ",") : FileSystem.Print(F, "teta f", ",") : PrintLine(F, frm1_pignon.aff_teta_f1.Text) '         33000
                FileSystem.Print(F, frm1_pignon.affichage_texte_4430.Text, ",") : FileSystem.Print(F, "delta a", ",") : PrintLine(F, frm1_pignon.aff_delta_a1.Text) '         33000
                FileSystem.Print(F, frm1_pignon.affichage_texte_4440.Text, ",") : FileSystem.Print(F, "delta f", ",") : PrintLine(F, frm1_pignon.aff_delta_f1.Text)
        End Select
        ' Blank line that ends the frm1_pignon section, written for every type.
        PrintLine(F)

        ' Same pattern for frm2_roue: its toolbar button is clicked first, then its text becomes
        ' the heading and the material line follows.
        MDIdenture.ToolStripButtonAccueilRoue.PerformClick() '4500
        FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilRoue.Text) '2000
        FileSystem.PrintLine(F, frm2_roue.aff_matiere2.Text)


        Select Case type_engrenage
            ' DENTURE  -------------------------------------------------------------------------
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                ' Unlike the frm1_pignon section, the frm2_roue rows are the same for all six
                ' types of this branch. "roue-vis" and "cremaillere" therefore also get Z, x, db,
                ' k, wkn, wkt and b rows here.
                FileSystem.Print(F, frm2_roue.affichage_texte_3000.Text, ",") : FileSystem.Print(F, "Z", ",") : PrintLine(F, frm2_roue.aff_Z2.Text) 'nbre de dents37000
                FileSystem.Print(F, frm2_roue.affichage_texte_3002.Text, ",") : FileSystem.Print(F, "mn", ",") : PrintLine(F, frm2_roue.aff_mn.Text)
                FileSystem.Print(F, frm2_roue.affichage_texte_3004.Text, ",") : FileSystem.Print(F, "mt", ",") : PrintLine(F, frm2_roue.aff_mt.Text) ' module 38860
                FileSystem.Print(F, frm2_roue.affichage_texte_3034.Text, ",") : FileSystem.Print(F, "d", ",") : PrintLine(F, frm2_roue.aff_dp2.Text) ' dia primitif 0
                FileSystem.Print(F, frm2_roue.affichage_texte_3006.Text, ",") : FileSystem.Print(F, "alpha n", ",") : PrintLine(F, frm2_roue.aff_An.Text) ' angle de pression38700
                FileSystem.Print(F, frm2_roue.affichage_texte_3008.Text, ",") : FileSystem.Print(F, "alpha t", ",") : PrintLine(F, frm2_roue.aff_At.Text) ' angle de pression0

                FileSystem.Print(F, frm2_roue.affichage_texte_3010.Text, ",") : FileSystem.Print(F, "beta", ",") : PrintLine(F, frm2_roue.aff_beta.Text) 'helice
                FileSystem.Print(F, frm2_roue.affichage_texte_3042.Text, ",") : FileSystem.Print(F, " ", ",") : PrintLine(F, frm2_roue.aff_sens2.Text) 'droite/gauche

                ' Profile shift row for frm2_roue, using the x symbol for every type of the
                ' branch.
                FileSystem.Print(F, frm2_roue.affichage_texte_3012.Text, ",") : FileSystem.Print(F, "x", ",") : PrintLine(F, frm2_roue.aff_x2.Text) ' déport 3900
                'denture
                FileSystem.Print(F, frm2_roue.affichage_texte_3026.Text, ",") : FileSystem.Print(F, "da", ",") : PrintLine(F, frm2_roue.aff_da2.Text) ' den 4200
                FileSystem.Print(F, frm2_roue.affichage_texte_3028.Text, ",") : FileSystem.Print(F, "df", ",") : PrintLine(F, frm2_roue.aff_df2.Text) ' denture 0
                FileSystem.Print(F, frm2_roue.affichage_texte_3014.Text, ",") : FileSystem.Print(F, "sn", ",") : PrintLine(F, frm2_roue.aff_sn2.Text) '         4010
                FileSystem.Print(F, frm2_roue.affichage_texte_3016.Text, ",") : FileSystem.Print(F, "st", ",") : PrintLine(F, frm2_roue.aff_st2.Text) '32500

                ' db, pz, k, wkn and wkt follow with no type test, unlike the matching frm1_pignon
                ' rows.
                FileSystem.Print(F, frm2_roue.affichage_texte_3036.Text, ",") : FileSystem.Print(F, "db", ",") : PrintLine(F, frm2_roue.aff_db2.Text) '        32300

                FileSystem.Print(F, frm2_roue.affichage_texte_3040.Text, ",") : FileSystem.Print(F, "pz", ",") : PrintLine(F, frm2_roue.aff_pz2.Text) '         34090
                FileSystem.Print(F, frm2_roue.affichage_texte_3018.Text, ",") : FileSystem.Print(F, "k", ",") : PrintLine(F, frm2_roue.aff_k2.Text) 'intensité     3100
                FileSystem.Print(F, frm2_roue.affichage_texte_3020.Text, ",") : FileSystem.Print(F, "wkn", ",") : PrintLine(F, frm2_roue.aff_wkn2.Text) '         31200
                FileSystem.Print(F, frm2_roue.affichage_texte_3022.Text, ",") : FileSystem.Print(F, "wkt", ",") : PrintLine(F, frm2_roue.aff_wkt2.Text) '         31400

                ' The head-shape row for frm2_roue is chosen by FormeTete1, the same flag as for
                ' frm1_pignon, while its values come from aff_ra2 and aff_chTete2.
                Select Case FormeTete1
                    Case "rayon" '4800  rayon
                        FileSystem.Print(F, frm2_roue.affichage_texte_2278.Text, ",") : FileSystem.Print(F, "rayon", ",") : PrintLine(F, frm2_roue.aff_ra2.Text) 'rayon de tete
                    Case "chanfrein"  '4705   chanfrein
                        FileSystem.Print(F, frm2_roue.affichage_texte_2278.Text, ",") : FileSystem.Print(F, "chanfrein", ",") : PrintLine(F, frm2_roue.aff_ra2.Text + " x " + frm2_roue.aff_chTete2.Text) 'chanfrein tete2
                End Select
                'profil
                'denture
                Select Case FormePied1
                    ' The root shape is likewise chosen by FormePied1, with values from aff_rf2.
                    Case "rayon"   '4800  rayon
                        FileSystem.Print(F, frm2_roue.affichage_texte_2288.Text, ",") : FileSystem.Print(F, "rayon", ",") : PrintLine(F, frm2_roue.aff_rf2.Text) 'rayon de pied
                    Case "trocoide" '4800  trocoide
                        FileSystem.Print(F, frm2_roue.affichage_texte_2288.Text, ",") : FileSystem.Print(F, "trocoide", ",") : PrintLine(F, frm2_roue.aff_rf2.Text) 'rayon de pied
                End Select
                '
                FileSystem.Print(F, frm2_roue.affichage_texte_3048.Text, ",") : FileSystem.Print(F, "b", ",") : PrintLine(F, frm2_roue.aff_b2.Text) ' b epaisseur de denture
            ' Conique rows for frm2_roue mirror the frm1_pignon conique list row for row, with the
            ' "2" fields.
            Case "conique"
                FileSystem.Print(F, frm2_roue.affichage_texte_3000.Text, ",") : FileSystem.Print(F, "Z", ",") : PrintLine(F, frm2_roue.aff_Z2.Text) 'nbre de dents37000
                FileSystem.Print(F, frm2_roue.affichage_texte_3002.Text, ",") : FileSystem.Print(F, "m", ",") : PrintLine(F, frm2_roue.aff_mn.Text) ' module 37100
                FileSystem.Print(F, frm2_roue.affichage_texte_3006.Text, ",") : FileSystem.Print(F, "alpha", ",") : PrintLine(F, frm2_roue.aff_An.Text) ' angle de pression38200
                FileSystem.Print(F, frm2_roue.affichage_texte_3034.Text, ",") : FileSystem.Print(F, "d", ",") : PrintLine(F, frm2_roue.aff_dp2.Text) ' dia primitif 0
                FileSystem.Print(F, frm2_roue.affichage_texte_4400.Text, ",") : FileSystem.Print(F, "delta", ",") : PrintLine(F, frm2_roue.aff_delta_2.Text)
                FileSystem.Print(F, frm2_roue.affichage_texte_3048.Text, ",") : FileSystem.Print(F, "b", ",") : PrintLine(F, frm2_roue.aff_b2.Text) ' epaisseur de denture
                FileSystem.Print(F, frm2_roue.affichage_texte_3026.Text, ",") : FileSystem.Print(F, "da", ",") : PrintLine(F, frm2_roue.aff_da2.Text) '    28000
                FileSystem.Print(F, frm2_roue.affichage_texte_3028.Text, ",") : FileSystem.Print(F, "df", ",") : PrintLine(F, frm2_roue.aff_df2.Text) '         30000
                FileSystem.Print(F, frm2_roue.affichage_texte_3030.Text, ",") : FileSystem.Print(F, "ha", ",") : PrintLine(F, frm2_roue.aff_ha2.Text) '         32000
                FileSystem.Print(F, frm2_roue.affichage_texte_3032.Text, ",") : FileSystem.Print(F, "hf", ",") : PrintLine(F, frm2_roue.aff_hf2.Text) '         33000
                FileSystem.Print(F, frm2_roue.affichage_texte_4410.Text, ",") : FileSystem.Print(F, "teta a", ",") : PrintLine(F, frm2_roue.aff_teta_a2.Text) '         33000
                FileSystem.Print(F, frm2_roue.affichage_texte_4420.Text, ",") : FileSystem.Print(F, "teta f", ",") : PrintLine(F, frm2_roue.aff_teta_f2.Text) '         33000
                FileSystem.Print(F, frm2_roue.affichage_texte_4430.Text, ",") : FileSystem.Print(F, "delta a", ",") : PrintLine(F, frm2_roue.aff_delta_a2.Text) '         33000
                FileSystem.Print(F, frm2_roue.affichage_texte_4440.Text, ",") : FileSystem.Print(F, "delta f", ",") : PrintLine(F, frm2_roue.aff_delta_f2.Text)
        End Select
        ' Blank line that ends the frm2_roue section.
        PrintLine(F)

        Select Case type_engrenage
            ' The frm3_roue section is written only for "epicycloidal". For every other type
            ' nothing is written between this blank line and the next.
            Case "epicycloidal"

                ' Clicks the third toolbar button so its handler runs before frm3_roue is read.
                ' Only this type clicks it.
                MDIdenture.ToolStripButtonAccueilCouronne.PerformClick() '4500
                FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilCouronne.Text) '2000
                FileSystem.PrintLine(F, frm3_roue.aff_matiere3.Text)

                ' DENTURE  -------------------------------------------------------------------------

                FileSystem.Print(F, frm3_roue.affichage_texte_3000.Text, ",") : FileSystem.Print(F, "Z", ",") : PrintLine(F, frm3_roue.aff_Z3.Text) 'nbre de dents37000
                ' Same row set as the cylindrical frm2_roue rows, read from frm3_roue and its "3"
                ' fields.
                FileSystem.Print(F, frm3_roue.affichage_texte_3002.Text, ",") : FileSystem.Print(F, "mn", ",") : PrintLine(F, frm3_roue.aff_mn.Text) 'module 37100
                FileSystem.Print(F, frm3_roue.affichage_texte_3004.Text, ",") : FileSystem.Print(F, "mt", ",") : PrintLine(F, frm3_roue.aff_mt.Text) ' module 38860
                FileSystem.Print(F, frm3_roue.affichage_texte_3034.Text, ",") : FileSystem.Print(F, "d", ",") : PrintLine(F, frm3_roue.aff_dp3.Text) ' dia primitif 0
                FileSystem.Print(F, frm3_roue.affichage_texte_3006.Text, ",") : FileSystem.Print(F, "alpha n", ",") : PrintLine(F, frm3_roue.aff_An.Text) ' angle de pression38200
                FileSystem.Print(F, frm3_roue.affichage_texte_3008.Text, ",") : FileSystem.Print(F, "alpha t", ",") : PrintLine(F, frm3_roue.aff_At.Text) ' angle de pression38700

                FileSystem.Print(F, frm3_roue.affichage_texte_3010.Text, ",") : FileSystem.Print(F, "beta", ",") : PrintLine(F, frm3_roue.aff_beta.Text) ' 38800 helice
                FileSystem.Print(F, frm3_roue.affichage_texte_3042.Text, ",") : FileSystem.Print(F, " ", ",") : PrintLine(F, frm3_roue.aff_sens3.Text) 'droite/gauche

                FileSystem.Print(F, frm3_roue.affichage_texte_3012.Text, ",") : FileSystem.Print(F, "x", ",") : PrintLine(F, frm3_roue.aff_x3.Text) ' déport 3900
                FileSystem.Print(F, frm3_roue.affichage_texte_3026.Text, ",") : FileSystem.Print(F, "da", ",") : PrintLine(F, frm3_roue.aff_da3.Text) '    28000
                FileSystem.Print(F, frm3_roue.affichage_texte_3028.Text, ",") : FileSystem.Print(F, "df", ",") : PrintLine(F, frm3_roue.aff_df3.Text) '         30000
                FileSystem.Print(F, frm3_roue.affichage_texte_3014.Text, ",") : FileSystem.Print(F, "sn", ",") : PrintLine(F, frm3_roue.aff_sn3.Text) '         4010
                FileSystem.Print(F, frm3_roue.affichage_texte_3016.Text, ",") : FileSystem.Print(F, "st", ",") : PrintLine(F, frm3_roue.aff_st3.Text) '         4025
                FileSystem.Print(F, frm3_roue.affichage_texte_3036.Text, ",") : FileSystem.Print(F, "db", ",") : PrintLine(F, frm3_roue.aff_db3.Text) '         4025

                FileSystem.Print(F, frm3_roue.affichage_texte_3040.Text, ",") : FileSystem.Print(F, "pz", ",") : PrintLine(F, frm3_roue.aff_pz3.Text) '         34090
                FileSystem.Print(F, frm3_roue.affichage_texte_3018.Text, ",") : FileSystem.Print(F, "k", ",") : PrintLine(F, frm3_roue.aff_k3.Text) 'intensité     3100
                FileSystem.Print(F, frm3_roue.affichage_texte_3020.Text, ",") : FileSystem.Print(F, "wkn", ",") : PrintLine(F, frm3_roue.aff_wkn3.Text) '         31200
                FileSystem.Print(F, frm3_roue.affichage_texte_3022.Text, ",") : FileSystem.Print(F, "wkt", ",") : PrintLine(F, frm3_roue.aff_wkt3.Text) '         31400

                ' Head and root shapes for frm3_roue are again chosen by FormeTete1 and
                ' FormePied1.
                Select Case FormeTete1
                    Case "rayon" '4800  rayon
                        FileSystem.Print(F, frm3_roue.affichage_texte_2278.Text, ",") : FileSystem.Print(F, "rayon", ",") : PrintLine(F, frm3_roue.aff_ra3.Text) 'rayon de tete
                    Case "chanfrein"  '4705   chanfrein
                        FileSystem.Print(F, frm3_roue.affichage_texte_2278.Text, ",") : FileSystem.Print(F, "chanfrein", ",") : PrintLine(F, frm3_roue.aff_ra3.Text + " x " + frm3_roue.aff_chTete3.Text) 'chanfrein tete3
                End Select
                'profil
                'denture
                Select Case FormePied1
                    Case "rayon"   '4800  rayon
                        FileSystem.Print(F, frm3_roue.affichage_texte_2288.Text, ",") : FileSystem.Print(F, "rayon", ",") : PrintLine(F, frm3_roue.aff_rf3.Text) 'rayon de pied
                    Case "trocoide" '4800  trocoide
                        FileSystem.Print(F, frm3_roue.affichage_texte_2288.Text, ",") : FileSystem.Print(F, "trocoide", ",") : PrintLine(F, frm3_roue.aff_rf3.Text) 'rayon de pied
                End Select
                ' Face width b closes the frm3_roue rows.
                FileSystem.Print(F, frm3_roue.affichage_texte_3048.Text, ",") : FileSystem.Print(F, "b", ",") : PrintLine(F, frm3_roue.aff_b3.Text) ' epaisseur de denture

        End Select
        ' Written for every type. When the frm3_roue section is skipped, this gives two blank
        ' lines in a row in the file.
        PrintLine(F)

        ' The frm0_carter section starts the same way: click, heading from the button text, then
        ' the material line.
        MDIdenture.ToolStripButtonAccueilCarter.PerformClick() '4500
        FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilCarter.Text) '2000
        FileSystem.PrintLine(F, frm0_carter.aff_matiere0.Text)

        ' carter   --------------------------------------------------
        '
        Select Case type_engrenage
            ' "conique" is not in either list, so it gets no centre-distance row here, and no a1
            ' row below.
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                FileSystem.Print(F, frm0_carter.affichage_texte_3050.Text, ",") : FileSystem.Print(F, "a", ",") : PrintLine(F, frm0_carter.aff_a.Text) 'distance entre axes 4530
            Case "epicycloidal"
                ' "epicycloidal" writes two centre-distance rows, from aff_a and aff_a_couronne.
                ' Both carry the symbol "a", so only their captions (3050 and 3051) tell them
                ' apart.
                FileSystem.Print(F, frm0_carter.affichage_texte_3050.Text, ",") : FileSystem.Print(F, "a", ",") : PrintLine(F, frm0_carter.aff_a.Text) 'distance entre axes 4540
                FileSystem.Print(F, frm0_carter.affichage_texte_3051.Text, ",") : FileSystem.Print(F, "a", ",") : PrintLine(F, frm0_carter.aff_a_couronne.Text) '         30001
            Case Else
        End Select
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                ' a1 row from aff_aw for the six non-conique types.
                FileSystem.Print(F, frm0_carter.affichage_texte_3052.Text, ",") : FileSystem.Print(F, "a1", ",") : PrintLine(F, frm0_carter.aff_aw.Text) 'distance effective w3020 4540
        End Select
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                ' The sigma row uses caption 3123 for every known type, but its value comes from
                ' aff_Sigma for the six others and from aff_epsilon for "conique".
                FileSystem.Print(F, frm0_carter.affichage_texte_3123.Text, ",") : FileSystem.Print(F, "sigma", ",") : PrintLine(F, frm0_carter.aff_Sigma.Text) '    44200
            Case "conique"
                FileSystem.Print(F, frm0_carter.affichage_texte_3123.Text, ",") : FileSystem.Print(F, "sigma", ",") : PrintLine(F, frm0_carter.aff_epsilon.Text)
            Case Else
        End Select
        ' Blank line between the axis rows and the rows that follow.
        PrintLine(F)

        Select Case type_engrenage
            ' Empty Case: these types add nothing here.
            Case "exter", "inter", "gauche", "cremaillere", "roue-vis", "conique"

            Case "epicycloidal"
                ' Number of satellites, written only for "epicycloidal".
                FileSystem.Print(F, frm0_carter.affichage_texte_1219.Text, ",") : FileSystem.Print(F, "n", ",") : PrintLine(F, frm0_carter.aff_NbSatellites.Text) '    44200
                ' Each group-box row writes the group caption and a comma, then ends with the text
                ' of whichever of its three options is checked. The Rbt_2_* options feed this row
                ' and the Rbt_1_* options the next.
                FileSystem.Print(F, frm0_carter.GroupBox1.Text, ",") : If frm0_carter.Rbt_2_pignon.Checked Then PrintLine(F, frm0_carter.Rbt_2_pignon.Text)
                If frm0_carter.Rbt_2_porte_sat.Checked Then _
                    PrintLine(F, frm0_carter.Rbt_2_porte_sat.Text)
                If frm0_carter.Rbt_2_couronne.Checked Then _
                    PrintLine(F, frm0_carter.Rbt_2_couronne.Text)
                ' Second option group, the same pattern with the Rbt_1_* options.
                FileSystem.Print(F, frm0_carter.GroupBox2.Text, ",") : If frm0_carter.Rbt_1_pignon.Checked Then PrintLine(F, frm0_carter.Rbt_1_pignon.Text)
                If frm0_carter.Rbt_1_porte_sat.Checked Then _
                    PrintLine(F, frm0_carter.Rbt_1_porte_sat.Text)
                If frm0_carter.Rbt_1_couronne.Checked Then _
                    PrintLine(F, frm0_carter.Rbt_1_couronne.Text)
                ' Extra blank line that closes the epicycloidal-only rows.
                PrintLine(F)

            Case Else
        End Select
        ' Ratio, phi, the two efficiencies and the reversibility text are written for every type,
        ' with no Select around them.
        FileSystem.Print(F, frm0_carter.affichage_texte_3062.Text, ",") : FileSystem.Print(F, "Z2/Z1", ",") : PrintLine(F, frm0_carter.aff_Z2_Z1.Text) '    f0003700
        FileSystem.Print(F, frm0_carter.affichage_texte_3126.Text, ",") : FileSystem.Print(F, "phi", ",") : PrintLine(F, frm0_carter.aff_phi_dyn.Text) '    f0005200
        FileSystem.Print(F, frm0_carter.affichage_texte_3128.Text, ",") : FileSystem.Print(F, "n1", ",") : PrintLine(F, frm0_carter.aff_rendement1.Text) '      5400
        FileSystem.Print(F, frm0_carter.affichage_texte_3129.Text, ",") : FileSystem.Print(F, "n2", ",") : PrintLine(F, frm0_carter.aff_rendement2.Text) '    5410
        FileSystem.Print(F, frm0_carter.affichage_texte_3130.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm0_carter.aff_reversible.Text) '   56900
        ' Blank line that ends the frm0_carter section.
        PrintLine(F)

        ' Clicks the meshing button, so the frm_analyse values are current, and uses its text as
        ' the heading.
        MDIdenture.ToolStripButtonAccueilEngrenement.PerformClick() '4500
        FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilEngrenement.Text)

        ' 5200

        Select Case type_engrenage
            ' Sets how many meshes frm_analyse reports: one for the six single-mesh types and two
            ' for "epicycloidal". For an unlisted type tooth keeps its initial 0, so the loop
            ' below runs no pass and only the heading is written.
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere", "conique"
                tooth = 1
            Case "epicycloidal"
                tooth = 2
        End Select

        ' The counter i is not a local of this procedure, so this loop also leaves its last value
        ' in that shared variable.
        For i = 1 To tooth 'On combine alors les 2 transmissions
            Select Case type_engrenage
                ' imprimer data---5200----(uniquement pour epicycloidal double denture)
                Case "epicycloidal"
                    ' premier engrenage
                    If i = 1 Then
                        ' For "epicycloidal" each pass first raises the Click of the matching
                        ' frm_analyse radio button, so the fields read next belong to that mesh,
                        ' then writes the button text as a sub-heading.
                        frm_analyse.RadioButton1.PerformClick()
                        FileSystem.PrintLine(F, frm_analyse.RadioButton1.Text)
                    End If
                    ' deuxieme engrenage
                    If i = 2 Then
                        frm_analyse.RadioButton2.PerformClick()
                        FileSystem.PrintLine(F, frm_analyse.RadioButton2.Text)
                    End If
            End Select

            ' Every frm_analyse row depends on the value control's Visible flag, so hidden results
            ' leave no row at all. The If ... Then : ... : End If form puts all three writes
            ' inside the test, so a row is never half written.
            If frm_analyse.aff_interference.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3055.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm_analyse.aff_interference.Text) : End If
            If frm_analyse.aff_epsilonA.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3056.Text, ",") : FileSystem.Print(F, "epsilon A", ",") : PrintLine(F, frm_analyse.aff_epsilonA.Text) : End If
            If frm_analyse.aff_epsilonB.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3058.Text, ",") : FileSystem.Print(F, "epsilon B", ",") : PrintLine(F, frm_analyse.aff_epsilonB.Text) : End If
            If frm_analyse.aff_epsilonG.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3060.Text, ",") : FileSystem.Print(F, "epsilon G", ",") : PrintLine(F, frm_analyse.aff_epsilonG.Text) : End If
            If frm_analyse.aff_jeu_b.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3066.Text, ",") : FileSystem.Print(F, "jb", ",") : PrintLine(F, frm_analyse.aff_jeu_b.Text) : End If
            'jeu pied de dent
            If frm_analyse.aff_Alphaw.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3064.Text, ",") : FileSystem.Print(F, "alpha w", ",") : PrintLine(F, frm_analyse.aff_Alphaw.Text) : End If
            ' Both root-clearance rows share caption 3080, and only the jfd1 and jfd2 symbols tell
            ' them apart. The same holds for the jrap, rat, rap and gs pairs below.
            If frm_analyse.aff_jeu_fd1.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3080.Text, ",") : FileSystem.Print(F, "jfd1", ",") : PrintLine(F, frm_analyse.aff_jeu_fd1.Text) : End If
            If frm_analyse.aff_jeu_fd2.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3080.Text, ",") : FileSystem.Print(F, "jfd2", ",") : PrintLine(F, frm_analyse.aff_jeu_fd2.Text) : End If
            If frm_analyse.aff_jeu_rap1.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3078.Text, ",") : FileSystem.Print(F, "jrap1", ",") : PrintLine(F, frm_analyse.aff_jeu_rap1.Text) : End If
            If frm_analyse.aff_jeu_rap2.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3078.Text, ",") : FileSystem.Print(F, "jrap2", ",") : PrintLine(F, frm_analyse.aff_jeu_rap2.Text) : End If
            If frm_analyse.aff_rat1.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3116.Text, ",") : FileSystem.Print(F, "rat1", ",") : PrintLine(F, frm_analyse.aff_rat1.Text) : End If
            If frm_analyse.aff_rat2.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3116.Text, ",") : FileSystem.Print(F, "rat2", ",") : PrintLine(F, frm_analyse.aff_rat2.Text) : End If
            If frm_analyse.aff_rap1.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3076.Text, ",") : FileSystem.Print(F, "rap1", ",") : PrintLine(F, frm_analyse.aff_rap1.Text) : End If
            If frm_analyse.aff_rap2.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3076.Text, ",") : FileSystem.Print(F, "rap2", ",") : PrintLine(F, frm_analyse.aff_rap2.Text) : End If
            If frm_analyse.aff_gs1.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3074.Text, ",") : FileSystem.Print(F, "gs1", ",") : PrintLine(F, frm_analyse.aff_gs1.Text) : End If
            If frm_analyse.aff_gs2.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3074.Text, ",") : FileSystem.Print(F, "gs2", ",") : PrintLine(F, frm_analyse.aff_gs2.Text) : End If
            ' The AI_p100 and IB_p100 rows share caption 3072 and the "-" symbol, so the two rows
            ' differ only in their values.
            If frm_analyse.aff_AI_p100.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3072.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm_analyse.aff_AI_p100.Text) : End If
            If frm_analyse.aff_IB_p100.Visible = True Then : FileSystem.Print(F, frm_analyse.affichage_texte_3072.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm_analyse.aff_IB_p100.Text) : End If
            ' A blank line follows each mesh, so "epicycloidal" gets two blocks separated this
            ' way.
            PrintLine(F)

        Next  ' fin boucle sur engrenages


        Select Case type_engrenage
            ' "gauche" is not among these types, so it gets no frm_resistance section. The same
            ' holds for the tolerance section further down.
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal", "conique"
                ' The button click runs first so that frm_resistance shows current values before
                ' the Visible tests below.
                MDIdenture.ToolStripButtonAccueilResistance.PerformClick() '5400
                FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilResistance.Text) '5400

                ' Single-line If: every statement after Then joined by colons belongs to the If,
                ' so the whole row is skipped when the value is hidden. The second column is a
                ' member caption (1216, 1221, 1222 or 1218), and it separates the rows that share
                ' caption 3490.
                If frm_resistance.aff_w1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3490.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1216.Text, ",") : PrintLine(F, frm_resistance.aff_w1.Text)
                If frm_resistance.aff_w2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3490.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1221.Text, ",") : PrintLine(F, frm_resistance.aff_w2.Text)
                If frm_resistance.aff_w3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3490.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1222.Text, ",") : PrintLine(F, frm_resistance.aff_w3.Text)
                If frm_resistance.aff_w4.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3490.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1218.Text, ",") : PrintLine(F, frm_resistance.aff_w4.Text)
                '
                If frm_resistance.aff_C1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3420.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1216.Text, ",") : PrintLine(F, frm_resistance.aff_C1.Text)
                '
                If frm_resistance.aff_C2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3420.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1221.Text, ",") : PrintLine(F, frm_resistance.aff_C2.Text)
                ' Torque rows C2 to C4 follow the same pattern under caption 3420, with the member
                ' caption in the second column.
                If frm_resistance.aff_C3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3420.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1222.Text, ",") : PrintLine(F, frm_resistance.aff_C3.Text)
                If frm_resistance.aff_C4.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3420.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1218.Text, ",") : PrintLine(F, frm_resistance.aff_C4.Text)
                ' The cycle-count rows (3440) and the NbTours rows (3437) each cover members 1 to
                ' 4 with the same four captions.
                If frm_resistance.aff_nb_cycles1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3440.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1216.Text, ",") : PrintLine(F, frm_resistance.aff_nb_cycles1.Text)
                If frm_resistance.aff_nb_cycles2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3440.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1221.Text, ",") : PrintLine(F, frm_resistance.aff_nb_cycles2.Text)
                If frm_resistance.aff_nb_cycles3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3440.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1222.Text, ",") : PrintLine(F, frm_resistance.aff_nb_cycles3.Text)
                If frm_resistance.aff_nb_cycles4.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3440.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1218.Text, ",") : PrintLine(F, frm_resistance.aff_nb_cycles4.Text)
                If frm_resistance.aff_NbTours1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3437.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1216.Text, ",") : PrintLine(F, frm_resistance.aff_NbTours1.Text)
                If frm_resistance.aff_NbTours2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3437.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1221.Text, ",") : PrintLine(F, frm_resistance.aff_NbTours2.Text)
                If frm_resistance.aff_NbTours3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3437.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1222.Text, ",") : PrintLine(F, frm_resistance.aff_NbTours3.Text)
                If frm_resistance.aff_NbTours4.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3437.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1218.Text, ",") : PrintLine(F, frm_resistance.aff_NbTours4.Text)
                ' Both force rows carry the literal symbol "Ft" under caption 3415, so only their
                ' order (aff_Ft_1_2, then aff_Ft_2_3) tells them apart.
                If frm_resistance.aff_Ft_1_2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3415.Text, ",") : FileSystem.Print(F, "Ft", ",") : PrintLine(F, frm_resistance.aff_Ft_1_2.Text)
                If frm_resistance.aff_Ft_2_3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3415.Text, ",") : FileSystem.Print(F, "Ft", ",") : PrintLine(F, frm_resistance.aff_Ft_2_3.Text)
                ' The E rows and the rim-thickness rows cover three members, with captions 1216,
                ' 1221 and 1222.
                If frm_resistance.aff_E1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3410.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1216.Text, ",") : PrintLine(F, frm_resistance.aff_E1.Text)
                If frm_resistance.aff_E2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3410.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1221.Text, ",") : PrintLine(F, frm_resistance.aff_E2.Text)

                If frm_resistance.aff_E3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3410.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1222.Text, ",") : PrintLine(F, frm_resistance.aff_E3.Text)
                If frm_resistance.aff_ep_jante1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3442.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1216.Text, ",") : PrintLine(F, frm_resistance.aff_ep_jante1.Text)
                If frm_resistance.aff_ep_jante2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3442.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1221.Text, ",") : PrintLine(F, frm_resistance.aff_ep_jante2.Text)
                If frm_resistance.aff_ep_jante3.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3442.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte_1222.Text, ",") : PrintLine(F, frm_resistance.aff_ep_jante3.Text)
                ' From here on the second column comes from the affichage_texte1_* captions, a
                ' different set of controls from the affichage_texte_* captions used above.
                If frm_resistance.aff_sigmaF0_1_ISO.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3446.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1216.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_1_ISO.Text)
                If frm_resistance.aff_sigmaF0_2_ISO.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3446.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1221.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2_ISO.Text)

                ' The epi variants add caption 1217 in the second column. Whether they appear
                ' depends on the visibility the frm_resistance form gives them.
                If frm_resistance.aff_sigmaF0_2epi_ISO.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3446.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1217.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2epi_ISO.Text)
                If frm_resistance.aff_sigmaF0_3epi_ISO.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3446.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1222.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_3epi_ISO.Text)
                '
                If frm_resistance.aff_sigmaF0_1_NF.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3445.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1216.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_1_NF.Text)
                If frm_resistance.aff_sigmaF0_2_NF.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3445.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1221.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2_NF.Text)
                '
                If frm_resistance.aff_sigmaF0_2epi_NF.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3445.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1217.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2epi_NF.Text)
                '
                If frm_resistance.aff_sigmaF0_3epi_NF.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3445.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1222.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_3epi_NF.Text)

                ' The DR rows repeat the ISO and NF layout under caption 3448.
                If frm_resistance.aff_sigmaF0_1_DR.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3448.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1216.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_1_DR.Text)
                If frm_resistance.aff_sigmaF0_2_DR.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3448.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1221.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2_DR.Text)
                '
                If frm_resistance.aff_sigmaF0_2epi_DR.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3448.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1217.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2epi_DR.Text)
                '
                If frm_resistance.aff_sigmaF0_3epi_DR.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3448.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte1_1222.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_3epi_DR.Text)
                '
                If frm_resistance.aff_sigmaH0_NF_ISO.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3450.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm_resistance.aff_sigmaH0_NF_ISO.Text)
                '
                If frm_resistance.aff_sigmaH0_VDI.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3460.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm_resistance.aff_sigmaH0_VDI.Text)
                '
                If frm_resistance.aff_contrainte_tho_F_VDI.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3525.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte2_1221.Text, ",") : PrintLine(F, frm_resistance.aff_contrainte_tho_F_VDI.Text)

                ' The VDI and DR rows from here draw their second column from the
                ' affichage_texte2_* captions. The rows with the "-" symbol (3450, 3460, 3542)
                ' have no member caption.
                If frm_resistance.aff_t.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3530.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte2_1221.Text, ",") : PrintLine(F, frm_resistance.aff_t.Text)

                If frm_resistance.aff_contrainte_tho_F_DR.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3520.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte2_1221.Text, ",") : PrintLine(F, frm_resistance.aff_contrainte_tho_F_DR.Text)
                '
                If frm_resistance.aff_sigmaHm_VDI.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3540.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte2_1221.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaHm_VDI.Text)
                '
                If frm_resistance.aff_contrainteC_VDI.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3542.Text, ",") : FileSystem.Print(F, "-", ",") : PrintLine(F, frm_resistance.aff_contrainteC_VDI.Text)
                '
                If frm_resistance.aff_Vt1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3545.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte2_1216.Text, ",") : PrintLine(F, frm_resistance.aff_Vt1.Text)
                ' Speed rows Vt1 and Vt2 end the cylindrical strength rows.
                If frm_resistance.aff_Vt2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_3545.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte2_1221.Text, ",") : PrintLine(F, frm_resistance.aff_Vt2.Text)
                ' do conique
                If frm_resistance.aff_sigmaF0_1_ISO_conique.visible = True Then : FileSystem.Print(F, frm_resistance.affichage_texte_4541.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1216.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_1_ISO_conique.text) : End If
                If frm_resistance.aff_sigmaF0_2_ISO_conique.visible = True Then : FileSystem.Print(F, frm_resistance.affichage_texte_4541.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1221.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2_ISO_conique.text) : End If

                If frm_resistance.aff_sigmaF0_1_DR_conique.visible = True Then : FileSystem.Print(F, frm_resistance.affichage_texte_4542.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1216.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_1_DR_conique.text) : End If
                If frm_resistance.aff_sigmaF0_2_DR_conique.visible = True Then : FileSystem.Print(F, frm_resistance.affichage_texte_4542.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1221.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaF0_2_DR_conique.text) : End If

                If frm_resistance.aff_sigmaH0_NF_ISO_conique.visible = True Then : FileSystem.Print(F, frm_resistance.affichage_texte_4543.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1216.Text, ",") : PrintLine(F, frm_resistance.aff_sigmaH0_NF_ISO_conique.text) : End If
                ' Force rows Fl and Fa for two members, again written only when visible.
                If frm_resistance.aff_Fl1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_4520.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1216.Text, ",") : PrintLine(F, frm_resistance.aff_Fl1.Text)
                If frm_resistance.aff_Fl2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_4520.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1221.Text, ",") : PrintLine(F, frm_resistance.aff_Fl2.Text)

                If frm_resistance.aff_Fa1.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_4530.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1216.Text, ",") : PrintLine(F, frm_resistance.aff_Fa1.Text)
                If frm_resistance.aff_Fa2.Visible = True Then FileSystem.Print(F, frm_resistance.affichage_texte_4530.Text, ",") : FileSystem.Print(F, frm_resistance.affichage_texte3_1221.Text, ",") : PrintLine(F, frm_resistance.aff_Fa2.Text)

                ' Blank line that ends the frm_resistance section.
                PrintLine(F)

            Case Else
        End Select


        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal", "conique"
                ' "gauche" again falls through to Case Else, so no tolerance section is written
                ' for it.
                MDIdenture.ToolStripButtonAccueilTolerance.PerformClick() '2100
                ' The third tab (index 2) is selected, and so recalculated, before any tolerance field
                ' is read; the tab change alone recalculates only when another tab was selected.
                If frm_tolerance.TabControl1.SelectedIndex = 2 Then frm_tolerance.TabControl1_SelectedIndexChanged(Nothing, New System.EventArgs())
                frm_tolerance.TabControl1.SelectedIndex = 2
                ' Section heading, then the text of the checked position option. If neither option
                ' is checked, no option line is written.
                FileSystem.PrintLine(F, MDIdenture.ToolStripButtonAccueilTolerance.Text)
                If frm_tolerance.Rbt_position_polarisee1.Checked Then FileSystem.PrintLine(F, frm_tolerance.Rbt_position_polarisee1.Text)
                If frm_tolerance.Rbt_position_extreme1.Checked Then FileSystem.PrintLine(F, frm_tolerance.Rbt_position_extreme1.Text)
                ' Blank line before the per-mesh tolerance tables.
                PrintLine(F)
            Case Else
        End Select

        '

        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "epicycloidal", "conique"
                ' tooth now means the number of tolerance passes: 2 for "epicycloidal", 1 for the
                ' other listed types.
                Select Case type_engrenage
                    Case "epicycloidal" 'pour engrenage extérieur et engrenage intérieur
                        tooth = 2
                    Case Else
                        tooth = 1 'si 1 engrenage
                End Select
                ' Visual Basic evaluates a For loop's limit once, on entry. Reusing tooth as the
                ' inner loop variable therefore does not change the number of moti10 passes,
                ' although tooth itself ends up at 10 or 11.
                For moti10 = 1 To tooth
                    '
                    Select Case type_engrenage
                        ' For "epicycloidal" each pass raises the Click of one of the two mesh
                        ' options so the tolerance values follow that mesh, and writes the option
                        ' text as a sub-heading.
                        Case "epicycloidal"
                            '
                            'Les résultats des 2 transmissions sont calculés et affichés
                            'ATTENTION: si on a coché "Epicycloidal" mais que l'engrenement ne concerne en fait que la
                            'transmission "couronne-satellites", ca se passe de la même manière (c'est lui qui est le
                            'moins sensible). L'engrenement "planetaire-satellites" n'est pas calculé de la même
                            'manière (hors check-box "Epicycloidal")
                            '
                            If moti10 = 1 Then
                                frm_tolerance.RadioButton3_1.PerformClick()
                                FileSystem.PrintLine(F, frm_tolerance.RadioButton3_1.Text)
                            End If
                            If moti10 = 2 Then
                                frm_tolerance.RadioButton3_2.PerformClick()
                                FileSystem.PrintLine(F, frm_tolerance.RadioButton3_2.Text)
                            End If
                        Case Else
                    End Select


                    ' Two header rows for the five value columns written below. The leading comma
                    ' leaves the first column for row captions, and the captions are placed to
                    ' match the order arith min, stat min, mean, stat max, arith max taken from
                    ' the field names.
                    Print(F, ",") : Print(F, frm_tolerance.affichage_texte1_3995.Text, ",") : Print(F, frm_tolerance.affichage_texte1_3995.Text, ",") : Print(F, frm_tolerance.affichage_texte_3996.Text, ",") : Print(F, frm_tolerance.affichage_texte2_3997.Text, ",") : PrintLine(F, frm_tolerance.affichage_texte2_3997.Text)
                    ' The second header row: an empty cell under the middle column, and captions
                    ' 3999 and 3998 repeated in mirror order on either side of it.
                    Print(F, ",") : Print(F, frm_tolerance.affichage_texte1_3998.Text, ",") : Print(F, frm_tolerance.affichage_texte1_3999.Text, ",") : Print(F, ",") : Print(F, frm_tolerance.affichage_texte1_3999.Text, ",") : PrintLine(F, frm_tolerance.affichage_texte1_3998.Text)

                    ' With RadioButton2_1 the inner loop runs from 1 to 9 with step 1, so all nine
                    ' temperature and humidity cases are written.
                    If frm_tolerance.RadioButton2_1.Checked = True Then
                        ma1 = 1 : ma2 = 9 : mi1 = 1
                    End If
                    ' With RadioButton2_2 the loop starts at 2 with step 3, so tooth takes 2, 5
                    ' and 8: the RH50 case at Tmin, Tamb and Tmax. If both options were checked,
                    ' this second test would win because it runs last.
                    If frm_tolerance.RadioButton2_2.Checked = True Then
                        ma1 = 2 : ma2 = 9 : mi1 = 3
                    End If
                    '
                    For tooth = ma1 To ma2 Step mi1
                        '
                        If tooth = 1 Then
                            ' Each case raises the matching option's Click so the tolerance fields
                            ' follow it, then writes one line: a temperature caption, a comma, and
                            ' the option text. Cases 1 to 3 use caption 3955, cases 4 to 6 use
                            ' 3956 and cases 7 to 9 use 3957, each with RH0, RH50 and RH100.
                            frm_tolerance.Rbt_Tmin_RH0.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3955.Text & "," & frm_tolerance.Rbt_Tmin_RH0.Text)
                        End If
                        '
                        If tooth = 2 Then
                            frm_tolerance.Rbt_Tmin_RH50.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3955.Text & "," & frm_tolerance.Rbt_Tmin_RH50.Text)
                        End If
                        '
                        If tooth = 3 Then
                            frm_tolerance.Rbt_Tmin_RH100.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3955.Text & "," & frm_tolerance.Rbt_Tmin_RH100.Text)
                        End If
                        '
                        If tooth = 4 Then
                            ' Ambient-temperature group, cases 4 to 6, written under caption 3956.
                            frm_tolerance.Rbt_Tamb_RH0.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3956.Text & "," & frm_tolerance.Rbt_Tamb_RH0.Text)
                        End If
                        '
                        If tooth = 5 Then
                            frm_tolerance.Rbt_Tamb_RH50.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3956.Text & "," & frm_tolerance.Rbt_Tamb_RH50.Text)
                        End If
                        '
                        If tooth = 6 Then
                            frm_tolerance.Rbt_Tamb_RH100.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3956.Text & "," & frm_tolerance.Rbt_Tamb_RH100.Text)
                        End If
                        '
                        If tooth = 7 Then
                            ' Maximum-temperature group, cases 7 to 9, written under caption 3957.
                            frm_tolerance.Rbt_Tmax_RH0.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3957.Text & "," & frm_tolerance.Rbt_Tmax_RH0.Text)
                        End If
                        '
                        If tooth = 8 Then
                            frm_tolerance.Rbt_Tmax_RH50.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3957.Text & "," & frm_tolerance.Rbt_Tmax_RH50.Text)
                        End If
                        '
                        If tooth = 9 Then
                            frm_tolerance.Rbt_Tmax_RH100.PerformClick()
                            FileSystem.PrintLine(F, frm_tolerance.affichage_texte_3957.Text & "," & frm_tolerance.Rbt_Tmax_RH100.Text)
                        End If

                        ' Each tolerance row is its caption followed by five values in header
                        ' order. Here visibility is tested on the caption control, not on a value
                        ' control as in the earlier sections.
                        If frm_tolerance.affichage_texte_3055.Visible = True Then Print(F, frm_tolerance.affichage_texte_3055.Text, ",") : Print(F, frm_tolerance.aff_inter_arith_min.Text, ",") : Print(F, frm_tolerance.aff_inter_stat_min.Text, ",") : Print(F, frm_tolerance.aff_inter_moy.Text, ",") : Print(F, frm_tolerance.aff_inter_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_inter_arith_max.Text)
                        If frm_tolerance.affichage_texte_3056.Visible = True Then Print(F, frm_tolerance.affichage_texte_3056.Text, ",") : Print(F, frm_tolerance.aff_epsA_arith_min.Text, ",") : Print(F, frm_tolerance.aff_epsA_stat_min.Text, ",") : Print(F, frm_tolerance.aff_epsA_moy.Text, ",") : Print(F, frm_tolerance.aff_epsA_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_epsA_arith_max.Text)
                        If frm_tolerance.affichage_texte_3060.Visible = True Then Print(F, frm_tolerance.affichage_texte_3060.Text, ",") : Print(F, frm_tolerance.aff_epsG_arith_min.Text, ",") : Print(F, frm_tolerance.aff_epsG_stat_min.Text, ",") : Print(F, frm_tolerance.aff_epsG_moy.Text, ",") : Print(F, frm_tolerance.aff_epsG_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_epsG_arith_max.Text)
                        If frm_tolerance.affichage_texte_3066.Visible = True Then Print(F, frm_tolerance.affichage_texte_3066.Text, ",") : Print(F, frm_tolerance.aff_jb_arith_min.Text, ",") : Print(F, frm_tolerance.aff_jb_stat_min.Text, ",") : Print(F, frm_tolerance.aff_jb_moy.Text, ",") : Print(F, frm_tolerance.aff_jb_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_jb_arith_max.Text)
                        ' Single-line If holding two rows, so both are written or neither. The
                        ' first row joins the caption with member caption 1216 and reads the "1"
                        ' fields, and the second joins it with 1221 and reads the "2" fields. The
                        ' jrap and gs lines below follow the same pattern.
                        If frm_tolerance.affichage_texte_3080.Visible = True Then Print(F, frm_tolerance.affichage_texte_3080.Text & " " & frm_tolerance.affichage_texte1_1216.Text, ",") : Print(F, frm_tolerance.aff_jfd1_arith_min.Text, ",") : Print(F, frm_tolerance.aff_jfd1_stat_min.Text, ",") : Print(F, frm_tolerance.aff_jfd1_moy.Text, ",") : Print(F, frm_tolerance.aff_jfd1_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_jfd1_arith_max.Text) : Print(F, frm_tolerance.affichage_texte_3080.Text & " " & frm_tolerance.affichage_texte1_1221.Text, ",") : Print(F, frm_tolerance.aff_jfd2_arith_min.Text, ",") : Print(F, frm_tolerance.aff_jfd2_stat_min.Text, ",") : Print(F, frm_tolerance.aff_jfd2_moy.Text, ",") : Print(F, frm_tolerance.aff_jfd2_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_jfd2_arith_max.Text)
                        If frm_tolerance.affichage_texte_3078.Visible = True Then Print(F, frm_tolerance.affichage_texte_3078.Text & " " & frm_tolerance.affichage_texte1_1216.Text, ",") : Print(F, frm_tolerance.aff_jrap1_arith_min.Text, ",") : Print(F, frm_tolerance.aff_jrap1_stat_min.Text, ",") : Print(F, frm_tolerance.aff_jrap1_moy.Text, ",") : Print(F, frm_tolerance.aff_jrap1_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_jrap1_arith_max.Text) : Print(F, frm_tolerance.affichage_texte_3078.Text & " " & frm_tolerance.affichage_texte1_1221.Text, ",") : Print(F, frm_tolerance.aff_jrap2_arith_min.Text, ",") : Print(F, frm_tolerance.aff_jrap2_stat_min.Text, ",") : Print(F, frm_tolerance.aff_jrap2_moy.Text, ",") : Print(F, frm_tolerance.aff_jrap2_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_jrap2_arith_max.Text)
                        If frm_tolerance.affichage_texte_3074.Visible = True Then Print(F, frm_tolerance.affichage_texte_3074.Text & " " & frm_tolerance.affichage_texte1_1216.Text, ",") : Print(F, frm_tolerance.aff_gs1_arith_min.Text, ",") : Print(F, frm_tolerance.aff_gs1_stat_min.Text, ",") : Print(F, frm_tolerance.aff_gs1_moy.Text, ",") : Print(F, frm_tolerance.aff_gs1_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_gs1_arith_max.Text) : Print(F, frm_tolerance.affichage_texte_3074.Text & " " & frm_tolerance.affichage_texte1_1221.Text, ",") : Print(F, frm_tolerance.aff_gs2_arith_min.Text, ",") : Print(F, frm_tolerance.aff_gs2_stat_min.Text, ",") : Print(F, frm_tolerance.aff_gs2_moy.Text, ",") : Print(F, frm_tolerance.aff_gs2_stat_max.Text, ",") : PrintLine(F, frm_tolerance.aff_gs2_arith_max.Text)
                        ' The sigmaF, a and aw rows have no statistical values, so Print(F, ",")
                        ' writes empty cells in the stat min and stat max columns. This keeps the
                        ' mean and arith max under their headers.
                        If frm_tolerance.affichage_texte_3400.Visible = True Then Print(F, frm_tolerance.affichage_texte_3400.Text & " " & frm_tolerance.affichage_texte1_1216.Text, ",") : Print(F, frm_tolerance.aff_sigmaF1_arith_min.Text, ",") : Print(F, ",") : Print(F, frm_tolerance.aff_sigmaF1_moy.Text, ",") : Print(F, ",") : PrintLine(F, frm_tolerance.aff_sigmaF1_arith_max.Text) : Print(F, frm_tolerance.affichage_texte_3400.Text & " " & frm_tolerance.affichage_texte1_1221.Text, ",") : Print(F, frm_tolerance.aff_sigmaF2_arith_min.Text, ",") : Print(F, ",") : Print(F, frm_tolerance.aff_sigmaF2_moy.Text, ",") : Print(F, ",") : PrintLine(F, frm_tolerance.aff_sigmaF2_arith_max.Text)
                        ' Centre-distance row with the same empty statistical columns.
                        If frm_tolerance.affichage_texte_3050.Visible = True Then Print(F, frm_tolerance.affichage_texte_3050.Text, ",") : Print(F, frm_tolerance.aff_a_arith_min.Text, ",") : Print(F, ",") : Print(F, frm_tolerance.aff_a_moy.Text, ",") : Print(F, ",") : PrintLine(F, frm_tolerance.aff_a_arith_max.Text)
                        If frm_tolerance.affichage_texte_3054.Visible = True Then Print(F, frm_tolerance.affichage_texte_3054.Text, ",") : Print(F, frm_tolerance.aff_aw_arith_min.Text, ",") : Print(F, ",") : Print(F, frm_tolerance.aff_aw_moy.Text, ",") : Print(F, ",") : PrintLine(F, frm_tolerance.aff_aw_arith_max.Text)
                        ' Two blank lines after each temperature and humidity case separate the
                        ' blocks in the spreadsheet.
                        PrintLine(F)
                        PrintLine(F)
                    Next tooth
                Next moti10  ' fin boucle calcul tolerance

            Case Else
        End Select


        ' Two blank lines at the end of the file, written for every type.
        PrintLine(F)
        PrintLine(F)


        ' Closing F flushes and frees the file number. It runs only on the normal path; the error
        ' path closes the file itself.
        FileClose(F)

        ' Leaves before the L109 label so that a successful save does not show the error message.
        Exit Sub

' Any runtime error after On Error GoTo jumps here, whichever section was being written. Rows
' written before the failure stay in the file.
L109:


        ' The file is closed first, then the message is built from texte_objets(6200) with " error
        ' 585" appended and shown with the titre_logiciel caption.
        FileClose(F)
        message = texte_objets(6200) : MsgBox(message & " error 585", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, titre_logiciel)

    End Sub

End Module
