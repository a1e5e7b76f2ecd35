' Appends the supplementary strength-results section of an HTML report to the file named by
' FileFichier, using file number F. It first sets six shared cell-prefix strings, then writes
' three tables: root bending for the pinion, root bending for the wheel, and surface pressure for
' the pair. Most data rows follow one pattern: a label cell, a symbol cell, a value cell and three
' empty cells. FormePied1 and FormePied2 choose the bending rows for each gear: "trocoide" gives
' an ISO 6336 block followed by an NF E 23-015 block, "rayon" gives a radius-based block, and any
' other value leaves only the gear's header row. Every printed value is read from module-level
' variables that must already hold results when the routine is called, because this routine only
' formats them, and the file is closed on both the normal path and the error path.
Partial Module fichiers


    '##########################################
    '######## AFFICHAGE COMPLEMENTAIRE RESISTANCE HTML
    '#########################################

    Public Sub HTML_affichage_resistance_complementaire()

        ' From here on, any runtime error jumps to ERREUR_TRAITEMENT instead of reaching the
        ' caller as an exception. That includes a failure to open the file, a failing PrintLine or
        ' a failing Format call. The handler closes F and shows a message box.
        On Error GoTo ERREUR_TRAITEMENT

        ' Append mode keeps whatever earlier report sections wrote and places this section after
        ' it. If the file does not exist yet, it is created. File number F must not already be
        ' open when this runs, because FileOpen raises an error for a number in use, and that
        ' error goes straight to the handler.
        FileOpen(F, FileFichier, OpenMode.Append)

        ' The label column takes 65% and each of the five other columns takes 7%, so 65 + 5 × 7 =
        ' 100% of the table width. The prefix ends after the face attribute with the font tag
        ' still open, so taille_font must supply any remaining attributes and the closing '>' for
        ' the cell to be well formed. These variables are assigned here without being declared, so
        ' they are shared state and keep these values after the routine returns.
        debut_cel1 = "<td width=""65%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " + taille_font
        fin_cel1 = "</font></td>"
        ' Column 2 holds the symbol, such as "YF1=", and is right-aligned. Column 3 holds the
        ' value and is left-aligned. As a result, the symbol and its number meet at the boundary
        ' between the two cells.
        debut_cel2 = "<td width=""7%"" align=""right"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel2 = "</font></td>"
        debut_cel3 = "<td width=""7%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel3 = "</font></td>"
        ' In this routine, columns 4 to 6 only ever receive empty strings. Every full row still
        ' emits all six cells, so each row keeps the same column structure as the first row of the
        ' table.
        debut_cel4 = "<td width=""7%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel4 = "</font></td>"
        debut_cel5 = "<td width=""7%"" align=""right"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel5 = "</font></td>"
        debut_cel6 = "<td width=""7%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " + taille_font
        fin_cel6 = "</font></td>"



        ' The section title sits in a paragraph above the first table. It uses a fixed size="2"
        ' rather than taille_font, so it does not follow the font size chosen for the cells.
        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>Résultats et informations complémentaires des calculs de résistance</u></b></font></p>")
        ' This opens the pinion bending table, which also holds the section heading row. The table
        ' is closed only after both FormePied1 branches have been tested.
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        PrintLine(F, "<tr>")
        '######################################
        PrintLine(F, debut_cel1 & "<b><u>" & "CALCULS DE LA RESISTANCE A LA FLEXION EN PIED DE DENT" & "</u></b>" & fin_cel1)
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, debut_cel3 & "" & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)

        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        ' This spacer row has a single "-" cell instead of six. Browsers leave the missing columns
        ' blank, which gives a visual gap without adding data.
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, "</tr>")


        '################### PIGNON   PIGNON  ####################
        PrintLine(F, "<tr>")
        ' The gear header row is written before the root-shape test. It therefore appears even
        ' when FormePied1 matches neither "trocoide" nor "rayon", and in that case it is the only
        ' pinion row.
        PrintLine(F, debut_cel1 & "<b>" & "PIGNON" & "</b>" & fin_cel1)
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, debut_cel3 & "" & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)

        PrintLine(F, "</tr>")

        ' The two If blocks compare the same variable with different literals, so at most one of
        ' them runs. This trochoid branch prints two blocks in a row: ISO 6336 factors and then NF
        ' E 23-015 factors.
        If FormePied1 = "trocoide" Then



            PrintLine(F, "<tr>")
            ' This sub-heading row is underlined but not bold, which sets it apart from the bold
            ' gear header above it.
            PrintLine(F, debut_cel1 & "<u>" & "Calculs suivant norme ISO 6336:2006 Méthode B" & "</u>" & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de forme svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YF1=" & fin_cel2)
            ' Format with "0.000" rounds to three decimals, so 2.34567 becomes "2.346". The
            ' decimal separator comes from the current culture, so a French locale writes "2,346".
            PrintLine(F, debut_cel3 & Format(YF_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de concentration svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YS1=" & fin_cel2)
            ' YS_1_ISO is formatted like the form factor above. Only the pinion-indexed ISO
            ' variables are read in this block.
            PrintLine(F, debut_cel3 & Format(YS_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'inclinaison svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "Y Beta=" & fin_cel2)
            ' Ybeta_ISO carries no gear index. The same variable is printed for the pinion and the
            ' wheel, in both the trochoid and radius branches.
            PrintLine(F, debut_cel3 & Format(Ybeta_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'épaisseur de jante svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YB1=" & fin_cel2)
            ' YB_1_ISO is the pinion rim value. The wheel uses YB_2_ISO, and both radius branches
            ' reuse these same ISO rim values.
            PrintLine(F, debut_cel3 & Format(YB_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de profondeur de dent svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YDT=" & fin_cel2)
            ' YDT_ISO, like Ybeta_ISO, has no gear index. The same number appears in all four
            ' bending blocks that print it.
            PrintLine(F, debut_cel3 & Format(YDT_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "angle incidence de la charge au plus haut contact unique dans plan normal svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "A Fen1=" & fin_cel2)
            ' The angle is stored in radians and converted for display. For example, 0.5 × 180 /
            ' pi gives 28.6479, which prints as "28.648". Accuracy depends on the value held in
            ' the shared variable pi.
            PrintLine(F, debut_cel3 & Format(alpha_Fen1_ISO * 180 / pi, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "corde réelle en pied de dent svt ISO 6336" & fin_cel1)

            PrintLine(F, debut_cel2 & "SFn1=" & fin_cel2)
            ' SFn_1_ISO is printed without any unit conversion, so the report shows it in whatever
            ' unit the calculation stored.
            PrintLine(F, debut_cel3 & Format(SFn_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "bras de levier du moment de flexion svt ISO 6336" & fin_cel1)

            PrintLine(F, debut_cel2 & "hFe1=" & fin_cel2)
            ' hFe_1_ISO is printed from its stored value with three decimals. It comes from the
            ' same ISO result set as SFn_1_ISO just above.
            PrintLine(F, debut_cel3 & Format(hFe_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "rayon du profil de raccordement en pied de dent svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "rhoF1=" & fin_cel2)
            ' rhoF_1_ISO is the fillet radius from the ISO calculation. The radius branch prints a
            ' different variable, rhoF_1, under the same rhoF1 symbol.
            PrintLine(F, debut_cel3 & Format(rhoF_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            ' This spacer separates the ISO rows from the NF E 23-015 rows within the same pinion
            ' table.
            PrintLine(F, debut_cel1 & "-" & fin_cel1)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            ' The NF block sits inside the same trochoid branch, so a trochoid pinion always shows
            ' both standards one after the other. A radius pinion shows neither of them.
            PrintLine(F, debut_cel1 & "<u>" & "Calculs suivant norme NF E 23-015:1982" & "</u>" & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de forme svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "YFa1=" & fin_cel2)
            ' YFa_1_NF and the other NF variables are separate from the ISO ones. This lets the
            ' two standards show different values for the same quantity.
            PrintLine(F, debut_cel3 & Format(YFa_1_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de concentration svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "YSa1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(YSa_1_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de conduite svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "Yepsilon=" & fin_cel2)
            ' Yepsilon_NF has no gear index. The wheel's NF block prints the same value.
            PrintLine(F, debut_cel3 & Format(Yepsilon_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'inclinaison svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "Ybeta=" & fin_cel2)
            ' Ybeta_NF is the NF counterpart of Ybeta_ISO and is likewise shared between pinion
            ' and wheel.
            PrintLine(F, debut_cel3 & Format(Ybeta_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "angle incidence de la charge en sommet denture dans plan normal svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "A an1=" & fin_cel2)
            ' alpha_F1_NF is also held in radians and goes through the same 180 / pi conversion.
            ' For example, 0.35 rad prints as "20.054".
            PrintLine(F, debut_cel3 & Format(alpha_F1_NF * 180 / pi, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "corde réelle en pied de dent svt NF E 23-015" & fin_cel1)

            PrintLine(F, debut_cel2 & "SFn1=" & fin_cel2)
            ' SFn_1_NF is printed next to SFn_1_ISO above, which lets a reader compare the two
            ' standards' root chords.
            PrintLine(F, debut_cel3 & Format(SFn_1_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "bras de levier du moment de flexion svt NF E 23-015" & fin_cel1)

            PrintLine(F, debut_cel2 & "hFa1=" & fin_cel2)
            ' The NF lever arm is read from hFa_1_NF, while the ISO block reads hFe_1_ISO.
            PrintLine(F, debut_cel3 & Format(hFa_1_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

        End If

        ' This radius branch mixes two kinds of values. The form factor, concentration factor,
        ' chord, lever arm and radius come from _DR or radius-specific variables. The helix, rim,
        ' depth and load-angle rows reuse the ISO variables from the trochoid branch. Those ISO
        ' values therefore need to be valid even when only this branch is printed.
        If FormePied1 = "rayon" Then

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "<u>" & "Calculs basés sur ISO 6336 mais calculé avec forme en pied de dent = rayon raccord" & "</u>" & fin_cel1)
            ' In this header, the gear name goes in column 2, beside the sub-heading, rather than
            ' in a row of its own.
            PrintLine(F, debut_cel2 & "PIGNON" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de forme" & fin_cel1)
            PrintLine(F, debut_cel2 & "YFa1=" & fin_cel2)
            ' YF_1_DR must be set whenever FormePied1 is "rayon". Otherwise the report prints
            ' whatever value the variable last held.
            PrintLine(F, debut_cel3 & Format(YF_1_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de concentration" & fin_cel1)
            PrintLine(F, debut_cel2 & "YSa1=" & fin_cel2)
            ' YSa_1_DR is the radius-root counterpart of YS_1_ISO. It is formatted the same way,
            ' with three decimals.
            PrintLine(F, debut_cel3 & Format(YSa_1_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'inclinaison svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "Ybeta=" & fin_cel2)
            ' This is the same Ybeta_ISO value printed in the trochoid block. The radius
            ' calculation has no helix factor of its own here.
            PrintLine(F, debut_cel3 & Format(Ybeta_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'épaisseur de jante svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YB1=" & fin_cel2)
            ' The pinion rim value is reused unchanged from the ISO results.
            PrintLine(F, debut_cel3 & Format(YB_1_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de profondeur de dent svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YDT=" & fin_cel2)
            ' The tooth depth value is reused from the ISO results.
            PrintLine(F, debut_cel3 & Format(YDT_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "angle incidence de la charge au plus haut contact unique dans plan normal svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "A Fen1=" & fin_cel2)
            ' This is the same alpha_Fen1_ISO angle as in the trochoid branch, converted from
            ' radians to degrees.
            PrintLine(F, debut_cel3 & Format(alpha_Fen1_ISO * 180 / pi, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "corde réelle en pied de dent avec un pied dent engrenage = rayon" & fin_cel1)

            PrintLine(F, debut_cel2 & "SFn1=" & fin_cel2)
            ' SFn_1_DR holds the root chord computed for the radius root shape.
            PrintLine(F, debut_cel3 & Format(SFn_1_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "bras de levier du moment de flexion avec un pied dent engrenage = rayon" & fin_cel1)

            PrintLine(F, debut_cel2 & "hFe1=" & fin_cel2)
            ' hFe_1_DR is the lever arm computed for the radius root shape. It matches the hFe1
            ' row in the trochoid block.
            PrintLine(F, debut_cel3 & Format(hFe_1_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "rayon approximatif en sommet de dent crémaillère avec un pied dent engrenage = rayon" & fin_cel1)
            PrintLine(F, debut_cel2 & "rhoF1=" & fin_cel2)
            ' The value shown as rhoF1 is rhoF_1, the radius the radius-root calculation uses (rf1,
            ' taken as the tip radius of the generating rack), and not rhoF_1_ISO.
            PrintLine(F, debut_cel3 & Format(rhoF_1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


        End If


        ' Both pinion branches end before this point, so the table is closed whatever FormePied1
        ' held.
        PrintLine(F, "</table>")

        ' Three line breaks put vertical space between the pinion table and the wheel table.
        PrintLine(F, "<br>")
        PrintLine(F, "<br>")
        PrintLine(F, "<br>")
        '################### ROUE####################
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        PrintLine(F, "<tr>")
        ' As with the pinion, this header row is unconditional and is the only wheel row when
        ' FormePied2 matches neither literal.
        PrintLine(F, debut_cel1 & "<b>" & "ROUE" & "</b>" & fin_cel1)
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, debut_cel3 & "" & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)

        PrintLine(F, "</tr>")

        ' FormePied2 is tested on its own, independently of FormePied1. The two gears can
        ' therefore show different blocks, for example a trochoid pinion with a radius wheel.
        If FormePied2 = "trocoide" Then

            PrintLine(F, "<tr>")
            ' This wheel block mirrors the pinion trochoid block row for row, but reads the
            ' variables indexed 2.
            PrintLine(F, debut_cel1 & "<u>" & "Calculs suivant norme ISO 6336:2006 Méthode B" & "</u>" & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de forme svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YF2=" & fin_cel2)
            ' YF_2_ISO is the wheel's ISO form factor and is formatted with three decimals, like
            ' YF_1_ISO.
            PrintLine(F, debut_cel3 & Format(YF_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de concentration svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YS2=" & fin_cel2)
            ' YS_2_ISO is the wheel's ISO concentration factor.
            PrintLine(F, debut_cel3 & Format(YS_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'inclinaison svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "Ybeta=" & fin_cel2)
            ' This is the shared helix factor, so the same number as in the pinion table appears
            ' here.
            PrintLine(F, debut_cel3 & Format(Ybeta_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'épaisseur de jante svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YB2=" & fin_cel2)
            ' YB_2_ISO is the wheel rim factor. The wheel radius branch reads it too.
            PrintLine(F, debut_cel3 & Format(YB_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de profondeur de dent svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YDT=" & fin_cel2)
            ' This is the shared depth factor, identical to the pinion row.
            PrintLine(F, debut_cel3 & Format(YDT_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "angle incidence de la charge au plus haut contact unique dans plan normal svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "A Fen2=" & fin_cel2)
            ' alpha_Fen2_ISO is converted from radians to degrees. The wheel radius branch reuses
            ' it unchanged.
            PrintLine(F, debut_cel3 & Format(alpha_Fen2_ISO * 180 / pi, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "corde réelle en pied de dent svt ISO 6336" & fin_cel1)

            PrintLine(F, debut_cel2 & "SFn2=" & fin_cel2)
            ' SFn_2_ISO is printed as stored, with three decimals.
            PrintLine(F, debut_cel3 & Format(SFn_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "bras de levier du moment de flexion svt ISO 6336" & fin_cel1)

            PrintLine(F, debut_cel2 & "hFe2=" & fin_cel2)
            ' hFe_2_ISO holds the wheel's ISO lever arm.
            PrintLine(F, debut_cel3 & Format(hFe_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "rayon du profil de raccordement en pied de dent svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "rhoF2=" & fin_cel2)
            ' rhoF_2_ISO is the wheel fillet radius from ISO. The radius branch prints rhoF_2
            ' instead.
            PrintLine(F, debut_cel3 & Format(rhoF_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            ' This row has no cells at all. It adds no visible column content before the spacer
            ' row that follows.
            PrintLine(F, "<tr>")
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "-" & fin_cel1)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            ' The NF E 23-015 rows for the wheel follow in the same trochoid branch, as they do
            ' for the pinion.
            PrintLine(F, debut_cel1 & "<u>" & "Calculs suivant norme NF E 23-015:1982" & "</u>" & fin_cel1)
            PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de forme svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "YFa2=" & fin_cel2)
            ' YFa_2_NF is the wheel's NF form factor.
            PrintLine(F, debut_cel3 & Format(YFa_2_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de concentration svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "YSa2=" & fin_cel2)
            ' YSa_2_NF is the wheel's NF concentration factor.
            PrintLine(F, debut_cel3 & Format(YSa_2_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de conduite svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "Yepsilon=" & fin_cel2)
            ' This is the same Yepsilon_NF value shown in the pinion NF block.
            PrintLine(F, debut_cel3 & Format(Yepsilon_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'inclinaison svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "Ybeta=" & fin_cel2)
            ' This is the same Ybeta_NF value shown for the pinion.
            PrintLine(F, debut_cel3 & Format(Ybeta_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "angle incidence de la charge en sommet denture dans plan normal svt NF E 23-015" & fin_cel1)
            PrintLine(F, debut_cel2 & "A an2=" & fin_cel2)
            ' alpha_F2_NF is converted from radians to degrees with the same 180 / pi factor.
            PrintLine(F, debut_cel3 & Format(alpha_F2_NF * 180 / pi, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "corde réelle en pied de dent svt NF E 23-015" & fin_cel1)

            PrintLine(F, debut_cel2 & "SFn2=" & fin_cel2)
            ' SFn_2_NF holds the wheel's NF root chord.
            PrintLine(F, debut_cel3 & Format(SFn_2_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "bras de levier du moment de flexion svt NF E 23-015" & fin_cel1)

            PrintLine(F, debut_cel2 & "hFa2=" & fin_cel2)
            ' hFa_2_NF holds the wheel's NF lever arm.
            PrintLine(F, debut_cel3 & Format(hFa_2_NF, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            ' An empty row ends the wheel trochoid branch.
            PrintLine(F, "<tr>")
            PrintLine(F, "</tr>")
        End If

        ' This mirrors the pinion radius block. YF_2_DR, YSa_2_DR, SFn_2_DR, hFe_2_DR and rhoF_2
        ' must hold the wheel results, and the ISO values noted above are reused.
        If FormePied2 = "rayon" Then

            ' The header matches the pinion radius header, with "ROUE" in column 2.
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "<u>" & "Calculs basés sur ISO 6336 mais calculé avec forme en pied de dent = rayon raccord" & "</u>" & fin_cel1)
            PrintLine(F, debut_cel2 & "ROUE" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)

            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de forme" & fin_cel1)
            PrintLine(F, debut_cel2 & "YFa2=" & fin_cel2)
            ' YF_2_DR must hold the wheel result whenever FormePied2 is "rayon".
            PrintLine(F, debut_cel3 & Format(YF_2_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de concentration" & fin_cel1)
            PrintLine(F, debut_cel2 & "YSa2=" & fin_cel2)
            ' YSa_2_DR is the wheel's radius-root concentration factor.
            PrintLine(F, debut_cel3 & Format(YSa_2_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'inclinaison svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "Ybeta=" & fin_cel2)
            ' The shared helix factor is reused here as well.
            PrintLine(F, debut_cel3 & Format(Ybeta_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur d'épaisseur de jante svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YB2=" & fin_cel2)
            ' The wheel rim value comes from the ISO results.
            PrintLine(F, debut_cel3 & Format(YB_2_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "facteur de profondeur de dent svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "YDT=" & fin_cel2)
            ' The shared depth factor is reused.
            PrintLine(F, debut_cel3 & Format(YDT_ISO, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "angle incidence de la charge au plus haut contact unique dans plan normal svt ISO 6336" & fin_cel1)
            PrintLine(F, debut_cel2 & "A Fen2=" & fin_cel2)
            ' This is the wheel's ISO load angle, the same variable the trochoid branch prints.
            PrintLine(F, debut_cel3 & Format(alpha_Fen2_ISO * 180 / pi, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "corde réelle en pied de dent avec un pied dent engrenage = rayon" & fin_cel1)

            PrintLine(F, debut_cel2 & "SFn2=" & fin_cel2)
            ' SFn_2_DR holds the wheel root chord for the radius root shape.
            PrintLine(F, debut_cel3 & Format(SFn_2_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "bras de levier du moment de flexion avec un pied dent engrenage = rayon" & fin_cel1)

            PrintLine(F, debut_cel2 & "hFe2=" & fin_cel2)
            ' hFe_2_DR holds the wheel lever arm for the radius root shape.
            PrintLine(F, debut_cel3 & Format(hFe_2_DR, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

            PrintLine(F, "<tr>")
            PrintLine(F, debut_cel1 & "rayon approximatif en sommet de dent crémaillère avec un pied dent engrenage = rayon" & fin_cel1)
            PrintLine(F, debut_cel2 & "rhoF2=" & fin_cel2)
            ' rhoF2 is read from rhoF_2, just as rhoF1 is read from rhoF_1 for the pinion.
            PrintLine(F, debut_cel3 & Format(rhoF_2, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")


        End If


        ' This closes the wheel table whichever FormePied2 branch ran, or none. Four line breaks
        ' then separate it from the pressure table.
        PrintLine(F, "</table>")

        PrintLine(F, "<br>")
        PrintLine(F, "<br>")
        PrintLine(F, "<br>")
        PrintLine(F, "<br>")

        '######################################
        PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")
        PrintLine(F, "<tr>")
        ' The heading uses the same bold and underlined form as the bending heading, in the first
        ' column.
        PrintLine(F, debut_cel1 & "<b><u>" & "CALCULS DE LA RESISTANCE A LA PRESSION SUPERFICIELLE" & "</u></b>" & fin_cel1)
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, debut_cel3 & "" & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)

        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        ' This is a single-cell spacer, as in the bending table.
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, "</tr>")


        '################### PIGNON + ROUE  ####################
        PrintLine(F, "<tr>")
        ' Uppercase <B> behaves the same as <b> in HTML. One header covers both gears because
        ' these factors are not split by gear.
        PrintLine(F, debut_cel1 & "<B>" & "PIGNON & ROUE" & "</B>" & fin_cel1)

        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, debut_cel3 & "" & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)

        PrintLine(F, "</tr>")


        PrintLine(F, "<tr>")
        ' A single sub-heading names both standards because the rows below print one value each,
        ' with no separate ISO and NF variants.
        PrintLine(F, debut_cel1 & "Calculs suivant norme ISO 6336:2006 Méthode B" & " et NFE 23-015:1982 " & fin_cel1)

        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, debut_cel3 & "" & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)

        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "facteur geometrique" & fin_cel1)
        PrintLine(F, debut_cel2 & "ZH=" & fin_cel2)
        ' ZH, ZE, Zepsilon and Zbeta carry no gear index or standard suffix. Each one is printed
        ' once for the pair.
        PrintLine(F, debut_cel3 & Format(ZH, "0.000") & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)
        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "facteur élasticité" & fin_cel1)
        PrintLine(F, debut_cel2 & "ZE= " & fin_cel2)
        ' The symbol cell "ZE= " ends with a space, like the other Z rows. Cell alignment shifts
        ' it slightly away from the value.
        PrintLine(F, debut_cel3 & Format(ZE, "0.000") & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)
        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "facteur de conduite" & fin_cel1)
        PrintLine(F, debut_cel2 & "Zepsilon= " & fin_cel2)
        ' Zepsilon is formatted with three decimals, like the other factors.
        PrintLine(F, debut_cel3 & Format(Zepsilon, "0.000") & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)
        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "facteur d'inclinaison" & fin_cel1)
        PrintLine(F, debut_cel2 & "Zbeta= " & fin_cel2)
        ' Zbeta is the last factor row before the face width.
        PrintLine(F, debut_cel3 & Format(Zbeta, "0.000") & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)
        PrintLine(F, "</tr>")

        PrintLine(F, "<tr>")
        PrintLine(F, debut_cel1 & "largeur de dent la plus petite des 2 engrenages utilisée pour le calcul" & fin_cel1)
        PrintLine(F, debut_cel2 & "b= " & fin_cel2)
        ' Only the width uses two decimals, so 24.5 prints as "24.50". The value is read from
        ' largdent_min as stored, and no minimum is taken here.
        PrintLine(F, debut_cel3 & Format(largdent_min, "0.00") & fin_cel3)
        PrintLine(F, debut_cel4 & "" & fin_cel4)
        PrintLine(F, debut_cel5 & "" & fin_cel5)
        PrintLine(F, debut_cel6 & "" & fin_cel6)
        PrintLine(F, "</tr>")


        PrintLine(F, "<tr>")
        ' This trailing spacer row closes the last table before the rule.
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, "</tr>")

        PrintLine(F, "</table>")
        ' A thin full-width rule marks the end of this report section.
        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

        ' This paragraph contains only a space, which adds a blank gap after the rule.
        PrintLine(F, "<p> </p>")

        ' PrintLine with only a file number writes just a line terminator.
        PrintLine(F)

        ' Closing here releases F, so a later routine can reuse the same number or reopen the
        ' file.
        FileClose(F)

        ' This exit stops the normal path from falling through into the error handler below.
        Exit Sub

' The handler closes the file first. Any rows already written stay in it, so the report can end
' partway through a table.
ERREUR_TRAITEMENT:
        '-----------

        FileClose(F)

        ' The message text is looked up in texte_objets by a fixed index. A fixed error tag is
        ' then appended in the next call.
        message = texte_objets(6200)
        ' The routine then returns normally, so the caller gets no error signal beyond this
        ' message box.
        MsgBox(message + " error 591", MsgBoxStyle.Exclamation, titre_logiciel)
        Exit Sub

    End Sub


End Module
