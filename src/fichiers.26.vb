' Appends a table of extra gear-meshing results to an HTML report file, taking every value from
' variables not declared in this routine. It opens file number F on FileFichier in append mode and
' builds six reusable cell prefix and suffix strings. It then writes a different set of rows
' depending on the exact text held in type_engrenage. Most rows share one six-column layout: a
' label, a name and value for the first gear, a middle column for single results, and a name and
' value for the second gear. F is closed on both the normal path and the error path, so the file
' number is free again afterwards.
Partial Module fichiers

   ''' <summary>
   ''' Writes only this one section: a heading paragraph, the table, a rule and a blank paragraph.
   ''' It writes no html, head or body tags, so the output is well-formed only inside a larger
   ''' document already held in FileFichier.
   ''' </summary>
   Public Sub HTML_affichage_engrenement_complementaire()

      ' Any runtime error from the open or from any write jumps to Erreur_Ecriture. The error is
      ' reported to the user there and not raised to the caller, so the caller cannot tell from
      ' this Sub that the section is missing or incomplete.
      On Error GoTo Erreur_Ecriture

      ' Append mode keeps what is already in FileFichier and adds this section at the end. The
      ' file is created if it does not exist. If file number F is already open, FileOpen raises an
      ' error and control goes straight to the handler.
      FileOpen(F, FileFichier, OpenMode.Append)


      ' The prefixes end with taille_font and contain no closing ">" of their own. So taille_font
      ' must supply the rest of the font attributes and close the tag, or every cell's markup
      ' breaks. The widths add up to 100%: 65 for the label plus five columns of 7.
      debut_cel1 = "<td width=""65%"" align=""right"" valign=""middle""><font face=""Arial, Helvetica, sans-serif"" " & taille_font
      fin_cel1 = "</font></td>"
      ' Name columns 2 and 5 are right-aligned and value columns 3 and 6 are left-aligned, so a
      ' name such as "IT1=" sits directly against its number. Column 4 is left-aligned and holds
      ' the single-value results.
      debut_cel2 = "<td width=""7%"" align=""right"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
      fin_cel2 = "</font></td>"
      debut_cel3 = "<td width=""7%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
      fin_cel3 = "</font></td>"
      debut_cel4 = "<td width=""7%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
      fin_cel4 = "</font></td>"
      debut_cel5 = "<td width=""7%"" align=""right"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
      fin_cel5 = "</font></td>"
      debut_cel6 = "<td width=""7%"" align=""left"" valign=""middle""><font face=""Arial,Helvetica,sans-serif"" " & taille_font
      fin_cel6 = "</font></td>"

      ' affichage tableau donnée de l'engrenement complementaire

      PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & """Informations complémentaires du fonctionnement des engrenages""" & "</u></b></font></p>")

      ' This opening tag is matched by the single "</table>" written after all the branches. Each
      ' branch therefore writes only rows and never closes the table itself.
      PrintLine(F, "<table width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""0"" align=""center"" bordercolor=""#000000"">")

      ' The five branches are separate If blocks tested against exact strings, and the strings
      ' differ, so at most one of them writes rows. Any other value of type_engrenage leaves an
      ' empty table, just the opening and closing tags.
      If type_engrenage = "exter" Then
         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur IT1 - IT2" & fin_cel1)
         PrintLine(F, debut_cel2 & "IT1=" & fin_cel2)
            ' Format with "0.000" rounds to three decimals and uses the current culture's decimal
            ' separator. For example, 12.34567 becomes "12.346", or "12,346" under a French
            ' culture.
            PrintLine(F, debut_cel3 & Format(IT1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "IT2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(IT2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur approche/retraite AI IB" & fin_cel1)
         PrintLine(F, debut_cel2 & "AI=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(AI, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "IB=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(IB, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "vitesse de glissement en tete de dent (m/s)" & fin_cel1)
         PrintLine(F, debut_cel2 & "Vga1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(Vga1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "Vga2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(Vga2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "interférence théorique d'engrènement en tenant compte des rayons en tete des dents" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            ' interference_exact is concatenated without Format, so it appears exactly as its own
            ' string conversion, unlike the numeric rows around it.
            PrintLine(F, debut_cel4 & interference_exact & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rapport de conduite total en tenant compte des rayons en tete des dents" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            ' A single result such as this total contact ratio goes in the middle column 4, with
            ' columns 2, 3, 5 and 6 left empty.
            PrintLine(F, debut_cel4 & Format(epsilonG_exact, "0.000") & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         ' Separator row for the external branch: a "-" label followed by five empty cells, which
         ' keeps the six-column grid.
         PrintLine(F, debut_cel1 & "-" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "diamètres des cercles primitifs de fonctionnement" & fin_cel1)
         PrintLine(F, debut_cel2 & "d1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(dPrimFonct1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "d2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(dPrimFonct2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rayon du plus haut point de contact unique" & fin_cel1)
         PrintLine(F, debut_cel2 & "r1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(Rcontact_unique1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "r2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(Rcontact_unique2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "jeu angulaire (°)" & fin_cel1)
         PrintLine(F, debut_cel2 & "j1=" & fin_cel2)
            ' angle_battement1 is converted from radians to degrees before formatting. For
            ' example, 0.0100 / π × 180 gives 0.573.
            PrintLine(F, debut_cel3 & Format(angle_battement1 / pi * 180, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "j2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(angle_battement2 / pi * 180, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

      End If

      ' The internal-gear branch has no AI/IB, interference or contact-ratio rows. Its first row
      ' puts the O2-T1 length beside half of the second gear's tip diameter so the two can be
      ' compared.
      If type_engrenage = "inter" Then
         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur O2-T1  et  da2/2" & fin_cel1)
         PrintLine(F, debut_cel2 & "O2-T1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(valeurO2T1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "da2/2=" & fin_cel5)
            ' The half tip diameter is computed here and not stored. For example, dtete2 = 120.5
            ' gives "60.250".
            PrintLine(F, debut_cel6 & Format(dtete2 / 2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "vitesse de glissement en tete de dent (m/s)" & fin_cel1)
         PrintLine(F, debut_cel2 & "Vga1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(Vga1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "Vga2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(Vga2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "diamètres des cercles primitifs de fonctionnement" & fin_cel1)
         PrintLine(F, debut_cel2 & "d1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(dPrimFonct1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "d2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(dPrimFonct2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rayon du plus haut point de contact unique" & fin_cel1)
         PrintLine(F, debut_cel2 & "r1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(Rcontact_unique1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "r2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(Rcontact_unique2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "jeu angulaire (°)" & fin_cel1)
         PrintLine(F, debut_cel2 & "j1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(angle_battement1 / pi * 180, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "j2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(angle_battement2 / pi * 180, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")


      End If

      ' Worm-and-wheel branch. It shows IT2 alone and, further down, only j2 for backlash. It adds
      ' rows for minimum thread length, minimum wheel width and the efficiencies with each member
      ' driving.
      If type_engrenage = "roue-vis" Then
         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur IT2" & fin_cel1)
         PrintLine(F, debut_cel2 & "IT2=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(IT2, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur approche/retraite AI IB" & fin_cel1)
         PrintLine(F, debut_cel2 & "AI=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(AI, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "IB=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(IB, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur de filet taillé mini" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(LgTailleeMinVis, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "largeur roue mini pour engrèner totalement avec la vis (roue hélicoidale cylindrique)" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            ' b_max_VDI is shown under the label for the minimum wheel width needed for full
            ' engagement with the worm, in value column 3.
            PrintLine(F, debut_cel3 & Format(b_max_VDI, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         ' This separator row has a single cell rather than the six used by the other rows of the
         ' table.
         PrintLine(F, debut_cel1 & "-" & fin_cel1)
         PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         ' Underlined sub-heading row with five empty cells. It groups the next two efficiency
         ' rows, which use the rendement1_ values, under the case where the worm drives.
         PrintLine(F, debut_cel1 & "<u>" & "rendement vis menante:" & "</u>" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         ' Each driving case gets two rows: contact at the worm tip diameter and contact at the
         ' worm active root diameter. The rendement1_ values belong to the worm-driving group and
         ' the rendement2_ values to the wheel-driving group.
         PrintLine(F, debut_cel1 & "rendement avec contact au diamètre de tete vis" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(rendement1_DteteVis, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rendement avec contact au diamètre actif de pied vis" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(rendement1_DactifpiedVis, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "<u>" & "rendement avec roue menante:" & "</u>" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rendement avec contact au diamètre de tete vis" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(rendement2_DteteVis, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rendement avec contact au diamètre actif de pied vis" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(rendement2_DactifpiedVis, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "-" & fin_cel1)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "diamètres des cercles primitifs de fonctionnement" & fin_cel1)
         PrintLine(F, debut_cel2 & "d1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(dPrimFonct1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "d2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(dPrimFonct2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rayon du plus haut point de contact unique" & fin_cel1)
         PrintLine(F, debut_cel2 & "r1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(Rcontact_unique1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "r2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(Rcontact_unique2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "jeu angulaire (°)" & fin_cel1)
         PrintLine(F, debut_cel2 & "" & fin_cel2)
            PrintLine(F, debut_cel3 & "" & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            ' Only the second gear's backlash is printed in this branch; columns 2 to 4 stay
            ' empty, and angle_battement1 is not used.
            PrintLine(F, debut_cel5 & "j2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(angle_battement2 / pi * 180, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")
      End If

      ' The rack branch writes the same IT2 and AI/IB rows as the worm branch, but has no
      ' thread-length, width or efficiency rows. Unlike the worm branch, it shows both j1 and j2.
      If type_engrenage = "cremaillere" Then
         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur IT2" & fin_cel1)
         PrintLine(F, debut_cel2 & "IT2=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(IT2, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "longueur approche/retraite AI IB" & fin_cel1)
         PrintLine(F, debut_cel2 & "AI=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(AI, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "IB=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(IB, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         ' One-cell separator row, as in the worm branch.
         PrintLine(F, debut_cel1 & "-" & fin_cel1)
         PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "diamètres des cercles primitifs de fonctionnement" & fin_cel1)
         PrintLine(F, debut_cel2 & "d1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(dPrimFonct1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "d2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(dPrimFonct2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "rayon du plus haut point de contact unique" & fin_cel1)
         PrintLine(F, debut_cel2 & "r1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(Rcontact_unique1, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "r2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(Rcontact_unique2, "0.000") & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "jeu angulaire (°)" & fin_cel1)
         PrintLine(F, debut_cel2 & "j1=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(angle_battement1 / pi * 180, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "j2=" & fin_cel5)
            PrintLine(F, debut_cel6 & Format(angle_battement2 / pi * 180, "0.000") & fin_cel6)
         PrintLine(F, "</tr>")

      End If

      ' The crossed-axis branch writes only the two minimum face widths. It has no pitch-diameter,
      ' contact-radius or backlash rows.
      If type_engrenage = "gauche" Then
         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "largeur dent mini pignon" & fin_cel1)
         PrintLine(F, debut_cel2 & "b1 min=" & fin_cel2)
            ' The minimum width of each member goes in value column 3, each on its own row.
            PrintLine(F, debut_cel3 & Format(largdent1_min, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")

         PrintLine(F, "<tr>")
         PrintLine(F, debut_cel1 & "largeur dent mini roue" & fin_cel1)
         PrintLine(F, debut_cel2 & "b2 min=" & fin_cel2)
            PrintLine(F, debut_cel3 & Format(largdent2_min, "0.000") & fin_cel3)
            PrintLine(F, debut_cel4 & "" & fin_cel4)
            PrintLine(F, debut_cel5 & "" & fin_cel5)
            PrintLine(F, debut_cel6 & "" & fin_cel6)
            PrintLine(F, "</tr>")
      End If

      ' Closing shared by all branches, so the table is closed even when no branch wrote any rows.
      PrintLine(F, "</table>")
      PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
      PrintLine(F, "<p> </p>")
      ' PrintLine with no data writes only a line terminator, which separates this section from
      ' whatever is appended next.
      PrintLine(F)
      ' Releases F on the normal path. The Exit Sub that follows stops control from falling into
      ' the error handler.
      FileClose(F)

      Exit Sub
Erreur_Ecriture:
      ' Closing here stops F from staying open after a failed write. Anything already written,
      ' such as a half-finished table, stays in the file.
      FileClose(F)
      message = texte_objets(6200)
      ' The message text is looked up in texte_objets, and the fixed " error 592" suffix
      ' identifies this routine's failure. titre_logiciel is used as the dialog caption with an
      ' exclamation icon.
      MsgBox(message & " error 592", MsgBoxStyle.Exclamation, titre_logiciel)


   End Sub

End Module
