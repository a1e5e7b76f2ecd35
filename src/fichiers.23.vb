' Writes the strength-calculation results for the current gear stage as an HTML section appended
' to the file open under number F, so that file must already be open for output. Its single method
' first rebuilds ten cell-prefix and cell-suffix strings declared outside it (debut_cel1..5,
' fin_cel1..5) and then uses them in every row. It then prints two headings and a table whose rows
' are picked by type_engrenage in three successive Select blocks. Every value is read from the
' Text of controls on MDIdenture, frm_resistance, frm1_pignon and frm2_roue, so those forms must
' already show the results when this runs.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module fichiers
#Region "Déclaration des fonctions de la classe module"
	
    ''' <summary>
    ''' Each table row has five cells. Column 1 (45%, right) holds the label, column 2 (10%,
    ''' centred) the unit, columns 3 and 5 (10% and 25%) the pinion and wheel values, and column 4
    ''' (10%) any single value. The widths add up to 100%. For example, "exter" yields 12 rows from
    ''' the first Select plus 6 from the second, so 18 rows. "roue-vis" yields 12 plus 5, so 17.
    ''' </summary>
    Public Sub HTML_affichage_rdm()
        ' affichage des résultats du rdm au format HTML


        '-------------



        debut_cel1 = "<td width=" & Chr(34) & "45%" & Chr(34) & " align=" & Chr(34) & "right" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & ">"
        ' The <font tag is not closed in this string; the text of taille_font follows directly and
        ' is the last thing written before the cell content.
        debut_cel1 = debut_cel1 & "<font face=" & Chr(34) & "Arial, Helvetica, sans-serif" & Chr(34) & " " & taille_font
        fin_cel1 = "</font></td>"

        ' The unit column, centred.
        debut_cel2 = "<td width=" & Chr(34) & "10%" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><i/>"
        debut_cel2 = debut_cel2 & "<font face=" & Chr(34) & "Arial, Helvetica, sans-serif" & Chr(34) & " " & taille_font
        fin_cel2 = "</font></td>"

        debut_cel3 = "<td width=" & Chr(34) & "10%" & Chr(34) & " align=" & Chr(34) & "left" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & ">"
        debut_cel3 = debut_cel3 & "<font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " " & taille_font
        fin_cel3 = "</font></td>"

        ' Column 4 has the same format as column 3. It carries the values that have no separate
        ' pinion and wheel figure.
        debut_cel4 = "<td width=" & Chr(34) & "10%" & Chr(34) & " align=" & Chr(34) & "left" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & ">"
        debut_cel4 = debut_cel4 & "<font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " " & taille_font
        fin_cel4 = "</font></td>"

        ' Column 5 takes the remaining 25% and holds the wheel values.
        debut_cel5 = "<td width=" & Chr(34) & "25%" & Chr(34) & " align=" & Chr(34) & "left" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & ">"
        debut_cel5 = debut_cel5 & "<font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " " & taille_font
        fin_cel5 = "</font></td>"

        '----------------


        '-------------

        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
        ' The first heading (just above) joins the stage reference and the gear type from
        ' MDIdenture. This second heading is the entry at index 1260 of texte_objets.
        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & texte_objets(1260) & "</u></b></font></p>")


        ' The table opened here is closed after the last Select, whatever type_engrenage holds.
        PrintLine(F, "<table width=" & Chr(34) & "100%" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " cellspacing=" & Chr(34) & "0" & Chr(34) & " cellpadding=" & Chr(34) & "0" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " bordercolor=" & Chr(34) & "#000000" & Chr(34) & ">")


        ' The rows in this block are written for all six gear types. They cover material, modulus,
        ' force, torque, speed, power and cycles, with spacer rows between the groups.
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "conique", "epicycloidal"
                PrintLine(F, "<tr>")

                ' This heading row leaves the label and unit cells empty and puts the two column
                ' headings over columns 3 and 5.
                PrintLine(F, debut_cel1 & "" & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "<u>" & frm_resistance.affichage_texte_1216.Text & "</u>" & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & "<u>" & frm_resistance.affichage_texte_1221.Text & "</u>" & fin_cel5)

                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")

                ' The label joins the 3308 captions of the pinion form and the wheel form. Columns
                ' 3 and 5 hold each gear's material from its own form.
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3308.Text & " - " & frm2_roue.affichage_texte_3308.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_matiere1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm2_roue.aff_matiere2.Text & fin_cel5)

                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3410.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_E1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_E2.Text & fin_cel5)

                PrintLine(F, "</tr>")

                ' This is a spacer row: blank cells, with a "." in the unit column. The same
                ' pattern is repeated at each group break below.
                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & " " & fin_cel1)
                PrintLine(F, debut_cel2 & "." & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, debut_cel5 & " " & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3415.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "N" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                ' The tangential force is a single value. It goes in column 4, and the pinion and
                ' wheel columns are left blank.
                PrintLine(F, debut_cel4 & frm_resistance.aff_Ft_1_2.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3420.Text & fin_cel1)
                ' Torque in N.mm, pinion in column 3 and wheel in column 5.
                PrintLine(F, debut_cel2 & "N.mm" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_C1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_C2.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & " " & fin_cel1)
                PrintLine(F, debut_cel2 & "." & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, debut_cel5 & " " & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3490.Text & fin_cel1)
                ' Rotation speeds in tr/min for pinion and wheel.
                PrintLine(F, debut_cel2 & "tr/min" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_w1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_w2.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3425.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "W" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                ' Power in W, again a single value in column 4.
                PrintLine(F, debut_cel4 & frm_resistance.aff_puissance.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & " " & fin_cel1)
                PrintLine(F, debut_cel2 & "." & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, debut_cel5 & " " & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3440.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                ' Number of cycles for each gear; this row has no unit.
                PrintLine(F, debut_cel3 & frm_resistance.aff_nb_cycles1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_nb_cycles2.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & " " & fin_cel1)
                PrintLine(F, debut_cel2 & "." & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, debut_cel5 & " " & fin_cel5)
                PrintLine(F, "</tr>")


        End Select


        ' Only the cylindrical types reach this block; "roue-vis" and "conique" skip it. It adds
        ' four tooth-root stress rows, labelled 3445, 3446, 3455 and 3448. The matching controls
        ' carry the suffixes NF, ISO, VDI and DR. A spacer and one contact-stress row follow.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere", "epicycloidal"
                ' engrenage cylindrique

                PrintLine(F, "<tr>")
                ' Each stress row shows the pinion value in column 3 and the wheel value in column
                ' 5, in MPa.
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3445.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_sigmaF0_1_NF.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_sigmaF0_2_NF.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3446.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_sigmaF0_1_ISO.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_sigmaF0_2_ISO.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3455.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_sigmaF0_1_VDI.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_sigmaF0_2_VDI.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3448.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_resistance.aff_sigmaF0_1_DR.Text & fin_cel3)
                PrintLine(F, debut_cel4 & "" & fin_cel4)
                PrintLine(F, debut_cel5 & frm_resistance.aff_sigmaF0_2_DR.Text & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & " " & fin_cel1)
                PrintLine(F, debut_cel2 & "." & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, debut_cel5 & " " & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                ' Only one contact-stress value is shown (aff_sigmaH0_NF_ISO), in column 4 with
                ' the outer value columns blank.
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3450.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_resistance.aff_sigmaH0_NF_ISO.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

        End Select


        ' This block is reached only for "roue-vis". Its five rows each show one value in column
        ' 4, read from frm_resistance.
        Select Case type_engrenage
            Case "roue-vis"

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3520.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "MPa" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_resistance.aff_contrainte_tho_F_VDI.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3530.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                ' The rows labelled 3530 and 3540 print an empty unit cell.
                PrintLine(F, debut_cel4 & frm_resistance.aff_t.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3540.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_resistance.aff_sigmaHm_VDI.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3545.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mm/s" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                ' Both speeds in this block (aff_Vt2 and aff_Vg_DR) are printed in mm/s.
                PrintLine(F, debut_cel4 & frm_resistance.aff_Vt2.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_resistance.affichage_texte_3550.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "mm/s" & fin_cel2)
                PrintLine(F, debut_cel3 & "" & fin_cel3)
                PrintLine(F, debut_cel4 & frm_resistance.aff_Vg_DR.Text & fin_cel4)
                PrintLine(F, debut_cel5 & "" & fin_cel5)
                PrintLine(F, "</tr>")

        End Select

        Select Case type_engrenage
            Case "conique"

        End Select


        ' This line runs for every type_engrenage. For "conique" the table holds only the 12 rows
        ' of the first Select. For a value that no Case matches, the table has no rows at all.
        PrintLine(F, "</table>")
        ' A full-width, one-pixel rule ends this results section.
        PrintLine(F, "<hr align=" & Chr(34) & "center" & Chr(34) & " noshade width=" & Chr(34) & "100%" & Chr(34) & " size=" & Chr(34) & "1" & Chr(34) & ">")



        ' An empty paragraph and a bare PrintLine(F) leave a gap and a line break before whatever
        ' is written to F next.
        PrintLine(F, "<p> </p>")
        '--------------

        PrintLine(F)

    End Sub
#End Region

End Module
