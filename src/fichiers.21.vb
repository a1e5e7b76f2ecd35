' Writes a tolerance section of an HTML report into the file opened under number F. It first fills
' the shared cell prefixes debut_cel1 to debut_cel4 using taille_font, then prints two headings
' and a small placeholder table. For the six listed gear types it then prints a table of pinion,
' wheel and casing values, read from the text of several forms. For conique it shows a message box
' instead of that table. File F must already be open for output when the method is called, and the
' method leaves it open.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Module fichiers
    Public Sub HTML_affichage_tolerance1()


        ' The four prefixes are module-level state, so any later routine that prints cells with
        ' them gets the widths and font set here; the widths 45, 15, 10 and 30 percent add to 100.
        ' Each prefix ends inside an open font tag and taille_font is appended as is, so its
        ' content must complete that tag for the cell text to render.
        debut_cel1 = "<td width=" & Chr(34) & "45%" & Chr(34) & " align=" & Chr(34) & "right" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><font face=" & Chr(34) & "Arial, Helvetica, sans - serif" & Chr(34) & " " & taille_font

        ' All four closing strings are the same text; each closes the font and cell opened by its
        ' matching prefix.
        fin_cel1 = "</font></td>"


        debut_cel2 = "<td width=" & Chr(34) & "15%" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><i/><font face=" & Chr(34) & "Arial, Helvetica, sans - serif" & Chr(34) & " " & taille_font

        fin_cel2 = "</font></td>"

        debut_cel3 = "<td width=" & Chr(34) & "10%" & Chr(34) & " align=" & Chr(34) & "left" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><font face=" & Chr(34) & "Arial, Helvetica, sans - serif" & Chr(34) & " " & taille_font

        fin_cel3 = "</font></td>"

        debut_cel4 = "<td width=" & Chr(34) & "30%" & Chr(34) & " align=" & Chr(34) & "left" & Chr(34) & " valign=" & Chr(34) & "middle" & Chr(34) & "><font face=" & Chr(34) & "Arial, Helvetica, sans - serif" & Chr(34) & " " & taille_font

        fin_cel4 = "</font></td>"


        ' The first heading joins the reference and gear-type text boxes of MDIdenture with a
        ' dash; its fixed size 2 does not use taille_font.
        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " " & "size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")

        ' The second heading's wording is whatever entry 2800 of texte_objets holds.
        PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & "><font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " " & "size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & texte_objets(2800) & "</u></b></font></p>")

        ' First table. This opening row and the placeholder row below are written for every gear
        ' type.
        PrintLine(F, "<table width=" & Chr(34) & "100%" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " cellspacing=" & Chr(34) & "0" & Chr(34) & " cellpadding=" & Chr(34) & "0" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " bordercolor=" & Chr(34) & "#000000" & Chr(34) & ">")
        PrintLine(F, "<tr>")
        ' This row has a single 15 percent cell with empty text.
        PrintLine(F, debut_cel2 & "" & fin_cel2)
        PrintLine(F, "</tr>")


        PrintLine(F, "<tr>")
        ' The placeholder row has dashes in the label and value columns and a blank symbol: three
        ' cells totalling 70 percent, with no fourth column.
        PrintLine(F, debut_cel1 & "-" & fin_cel1)
        PrintLine(F, debut_cel2 & " " & fin_cel2)
        PrintLine(F, debut_cel3 & "-" & fin_cel3)
        PrintLine(F, "</tr>")
        PrintLine(F, "</table>")


        ' Only the six listed types and conique are handled. Any other value of type_engrenage
        ' goes straight to the rule below, so the section holds only the headings and the
        ' placeholder table.
        Select Case type_engrenage

            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"

                ' Value table with four columns: label, symbol, nominal value, then the limits as
                ' "max / min".
                PrintLine(F, "<table width=" & Chr(34) & "100%" & Chr(34) & " border=" & Chr(34) & "0" & Chr(34) & " cellspacing=" & Chr(34) & "0" & Chr(34) & " cellpadding=" & Chr(34) & "0" & Chr(34) & " align=" & Chr(34) & "center" & Chr(34) & " bordercolor=" & Chr(34) & "#000000" & Chr(34) & ">")

                PrintLine(F, "<tr>")
                ' The pinion section header is underlined and taken from a frm_analyse label. The
                ' fourth column holds the literal word tolerance rather than a text from
                ' texte_objets.
                PrintLine(F, debut_cel1 & "<u>" & frm_analyse.affichage_texte_1216.Text & "</u>" & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & "tolerance" & fin_cel4)
                PrintLine(F, "</tr>")

                ' The pinion's wkn row is written only for these three types, so roue-vis,
                ' cremaillere and epicycloidal start the pinion block at da1. Counting rows, exter
                ' gives 1 + 6 + 1 + 6 + 1 = 15 rows in this table, while roue-vis gives 14.
                If type_engrenage = "exter" Or type_engrenage = "inter" Or type_engrenage = "gauche" Then

                    PrintLine(F, "<tr>")
                    ' The label and nominal value come from frm1_pignon, while the limits come
                    ' from frm_tolerance.
                    PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3020.Text & fin_cel1)
                    PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                    PrintLine(F, debut_cel3 & frm1_pignon.aff_wkn1.Text & fin_cel3)
                    PrintLine(F, debut_cel4 & frm_tolerance.aff_wk1_max.Text & " / " & frm_tolerance.aff_wk1_min.Text & fin_cel4)
                    PrintLine(F, "</tr>")

                End If

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da1" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_da1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_da1_max.Text & " / " & frm_tolerance.aff_da1_min.Text & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm1_pignon.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df1" & fin_cel2)
                PrintLine(F, debut_cel3 & frm1_pignon.aff_df1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_df1_max.Text & " / " & frm_tolerance.aff_df1_min.Text & fin_cel4)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3990.Text & fin_cel1)
                ' The F''i row has no limits; its tolerance cell is a single space so the column
                ' still renders.
                PrintLine(F, debut_cel2 & "F''i1" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_Fi1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                ' The axis and bore rows leave the symbol cell blank and take their label, value
                ' and limits all from frm_tolerance.
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3992.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_d_axe1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_d_axe1_max.Text & " / " & frm_tolerance.aff_d_axe1_min.Text & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3994.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_d_ales1.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_d_ales1_max.Text & " / " & frm_tolerance.aff_d_ales1_min.Text & fin_cel4)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                ' This is the wheel section header; unlike the pinion, the wheel's wkn row below
                ' is written for all six types.
                PrintLine(F, debut_cel1 & "<u>" & frm_analyse.affichage_texte_1221.Text & "</u>" & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & " " & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm2_roue.affichage_texte_3020.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "wkn" & fin_cel2)
                PrintLine(F, debut_cel3 & frm2_roue.aff_wkn2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_wk2_max.Text & " / " & frm_tolerance.aff_wk2_min.Text & fin_cel4)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm2_roue.affichage_texte_3026.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "da2" & fin_cel2)
                PrintLine(F, debut_cel3 & frm2_roue.aff_da2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_da2_max.Text & " / " & frm_tolerance.aff_da2_min.Text & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm2_roue.affichage_texte_3028.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "df2" & fin_cel2)
                PrintLine(F, debut_cel3 & frm2_roue.aff_df2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_df2_max.Text & " / " & frm_tolerance.aff_df2_min.Text & fin_cel4)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                ' The wheel rows reuse the same frm_tolerance labels as the pinion rows and differ
                ' only in the controls and symbols ending in 2.
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3990.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "F''i2" & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_Fi2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & " " & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3992.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_d_axe2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_d_axe2_max.Text & " / " & frm_tolerance.aff_d_axe2_min.Text & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "<tr>")
                PrintLine(F, debut_cel1 & frm_tolerance.affichage_texte1_3994.Text & fin_cel1)
                PrintLine(F, debut_cel2 & " " & fin_cel2)
                PrintLine(F, debut_cel3 & frm_tolerance.aff_d_ales2.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_d_ales2_max.Text & " / " & frm_tolerance.aff_d_ales2_min.Text & fin_cel4)
                PrintLine(F, "</tr>")


                PrintLine(F, "<tr>")
                ' In the last row the value comes from frm0_carter.aff_aw, while the symbol
                ' printed is a1 and the limits are read from the aff_a1 controls.
                PrintLine(F, debut_cel1 & frm0_carter.affichage_texte_3052.Text & fin_cel1)
                PrintLine(F, debut_cel2 & "a1" & fin_cel2)
                PrintLine(F, debut_cel3 & frm0_carter.aff_aw.Text & fin_cel3)
                PrintLine(F, debut_cel4 & frm_tolerance.aff_a1_max.Text & " / " & frm_tolerance.aff_a1_min.Text & fin_cel4)
                PrintLine(F, "</tr>")

                PrintLine(F, "</table>")
                ' An empty paragraph separates the table from the rule that follows.
                PrintLine(F, "<p></p>")

            Case "conique"

                ' For conique nothing is written here. The user sees text 6130 in a modal box,
                ' which blocks until dismissed while file F stays open, and the shared message
                ' variable keeps that text afterwards.
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)


        End Select


        ' The rule and spacer are written for every type, including conique and unlisted ones, so
        ' the section always ends the same way.
        PrintLine(F, "<hr align=" & Chr(34) & "center" & Chr(34) & " noshade width=" & Chr(34) & "100%" & Chr(34) & " size=" & Chr(34) & "1" & Chr(34) & ">")
        PrintLine(F, "<p> </p>")

        ' PrintLine with only the file number writes a bare line terminator.
        PrintLine(F)

    End Sub

End Module
