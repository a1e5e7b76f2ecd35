' Writes a plain-text file meant for spreadsheet import: a bilingual block of import instructions,
' the gear-train stage number, then one row of quoted, comma-separated column labels for a
' simulation table. The module-level gear type and the tip and root shapes of each of the two
' members decide which labels appear and how many, so the row's layout changes with the
' configuration. Only labels are written here; no values follow them. The file number comes from
' FreeFile, is kept in the shared F1, and is closed both on success and in the error handler.
Option Strict Off
Option Explicit On

Imports System.IO
Imports VB = Microsoft.VisualBasic
Partial Module fichiers
    ''' <summary>
    ''' Output mode creates the file or empties an existing one, so each call replaces the previous
    ''' content. FileName is only read, even though it is passed ByRef.
    ''' </summary>
    Public Sub SaveFile_Simulation_TXT1(ByRef FileName As String)
        On Error GoTo Error_Renamed

        ' FreeFile returns the next unused file number, narrowed to Short to fit F1. Every Write
        ' and PrintLine below goes through this number.
        F1 = CShort(FreeFile())

        FileOpen(F1, FileName, OpenMode.Output)
        ' The French lines and the English lines after them carry the same instructions. PrintLine
        ' with no text writes the blank separator lines.
        PrintLine(F1, "Fichier importable dans un tableur Excel")
        PrintLine(F1)
        PrintLine(F1, "Procédure d'importation:")
        PrintLine(F1, "Cliquez sur 'Fichier' > 'Ouvrir' puis sur 'Type de fichiers' > 'Tous les fichiers'")
        PrintLine(F1, "Sélectionner votre fichier")
        PrintLine(F1, "Dans l'assistant d'importation de texte cliquez sur 'Délimité' puis 'Suivant'")
        PrintLine(F1, "Choisissez le délimiteur 'Virgule' puis 'Terminer'")
        PrintLine(F1)
        PrintLine(F1, "File can be imported into an Excel sheet")
        PrintLine(F1)
        PrintLine(F1, "Import procedure: ")
        PrintLine(F1, "Click on 'File' > 'Open' Then on 'Type of files' > 'All files'")
        PrintLine(F1, "Select your file")
        PrintLine(F1, "In the text import wizard click on 'Delimited' then 'Next'")
        PrintLine(F1, "Choose 'Comma' delimiter then 'OK'")

        'données du train
        PrintLine(F1)
        ' Passing the label and No_etage_train as two arguments prints them in consecutive print
        ' zones on one line.
        PrintLine(F1, "étage train: ", No_etage_train)
        PrintLine(F1)

        ' Write puts each label in double quotes and separates fields with commas without ending
        ' the line. Every label from here to the final PrintLine therefore lands on a single
        ' comma-delimited row. These first five columns appear for every gear type.
        Write(F1, "Z1/Z2")
        Write(F1, "phi dynamique")
        Write(F1, "rendement 1")
        Write(F1, "rendement 2")
        Write(F1, "réversibilité")
        ' First-member block. For "exter", "inter" or "gauche" with a chamfered tip and a trochoid
        ' root, it writes 11 basic labels, 6 thickness labels, 2 chamfer labels, 1 trochoid label
        ' and 5 closing labels, 25 columns in all. A gear type not named in any Case adds no
        ' member columns at all.
        Select Case type_engrenage
            Case "exter", "inter", "gauche"
                Write(F1, "Z1")
                Write(F1, "mn")
                Write(F1, "mt")
                Write(F1, "alpha n")
                Write(F1, "alpha t")
                Write(F1, "beta")
                Write(F1, "sens hélice")
                Write(F1, "da1")
                Write(F1, "df1")
                Write(F1, "ha1")
                Write(F1, "hf1")

                Write(F1, "x1")
                Write(F1, "sn1")
                Write(F1, "st1")
                Write(F1, "k1")
                Write(F1, "wkn1")
                Write(F1, "wkt1")
                ' A chamfered tip takes two columns ("ch." and "x "), a rounded or sharp tip takes
                ' one, and any other value takes none, which shifts every later column.
                Select Case FormeTete1
                    Case "rayon"
                        Write(F1, "ra1")
                    Case "chanfrein"
                        Write(F1, "ch.")
                        Write(F1, "x ")
                    Case "vif"
                        Write(F1, "ra1")
                End Select
                ' Root shape likewise adds one column for rayon, trochoid or sharp, and nothing
                ' for any other value.
                Select Case FormePied1
                    Case "rayon"
                        Write(F1, "rf1")
                    Case "trocoide"
                        Write(F1, "trocoide Rtool")
                    Case "vif"
                        Write(F1, "rf1")
                End Select
                Write(F1, "b1")
                Write(F1, "d1")
                Write(F1, "db1")
                Write(F1, "sta1")
                Write(F1, "pz1")
            ' Worm-wheel and rack share one block that replaces x1 with csx1, leaves out k1, wkn1,
            ' wkt1 and db1, and ignores the chamfer and trochoid shapes. The two differ only in
            ' Z1, written for the worm case, and b1, written for the rack.
            Case "roue-vis", "cremaillere"
                If type_engrenage = "roue-vis" Then
                    Write(F1, "Z1")
                End If
                Write(F1, "mn")
                Write(F1, "mt")
                Write(F1, "alpha n")
                Write(F1, "alpha t")
                Write(F1, "beta")
                Write(F1, "sens hélice")
                Write(F1, "da1")
                Write(F1, "df1")
                Write(F1, "ha1")
                Write(F1, "hf1")

                Write(F1, "csx1")
                Write(F1, "sn1")
                Write(F1, "st1")
                Select Case FormeTete1
                    Case "rayon"
                        Write(F1, "ra1")
                    Case "vif"
                        Write(F1, "ra1")
                End Select
                Select Case FormePied1
                    Case "rayon"
                        Write(F1, "rf1")
                    Case "vif"
                        Write(F1, "rf1")
                End Select
                If type_engrenage = "cremaillere" Then
                    Write(F1, "b1")
                End If
                Write(F1, "d1")
                Write(F1, "sta1")
                Write(F1, "pz1")
            ' The bevel block has no thickness columns. After d1 it ends instead with cone-angle
            ' and virtual-gear labels.
            Case "conique"
                Write(F1, "Z1")
                Write(F1, "mn")
                Write(F1, "mt")
                Write(F1, "alpha n")
                Write(F1, "alpha t")
                Write(F1, "beta")
                Write(F1, "sens hélice")
                Write(F1, "da1")
                Write(F1, "df1")
                Write(F1, "ha1")
                Write(F1, "hf1")
                Select Case FormeTete1
                    Case "rayon"
                        Write(F1, "ra1")
                    Case "vif"
                        Write(F1, "ra1")
                End Select
                Select Case FormePied1
                    Case "rayon"
                        Write(F1, "rf1")
                    Case "vif"
                        Write(F1, "rf1")
                End Select
                Write(F1, "b1")
                Write(F1, "d1")
                Write(F1, "teta a1")
                Write(F1, "teta f1")
                Write(F1, "delta a1")
                Write(F1, "delta f1")
                Write(F1, "delta1")
                Write(F1, "Zv1")
                Write(F1, "r1v")
                Write(F1, "rb1v")
                Write(F1, "ra1v")
        End Select

        ' Second member: worm-wheel and rack use the full spur/helical set here, including x2
        ' through wkt2 and the chamfer and trochoid options, unlike their first-member block.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                Write(F1, "Z2")
                Write(F1, "mn")
                Write(F1, "mt")
                Write(F1, "alpha n")
                Write(F1, "alpha t")
                Write(F1, "beta")
                Write(F1, "sens hélice")
                Write(F1, "da2")
                Write(F1, "df2")
                Write(F1, "ha2")
                Write(F1, "hf2")

                Write(F1, "x2")
                Write(F1, "sn2")
                Write(F1, "st2")
                Write(F1, "k2")
                Write(F1, "wkn2")
                Write(F1, "wkt2")
                Select Case FormeTete2
                    Case "rayon"
                        Write(F1, "ra2")
                    Case "chanfrein"
                        Write(F1, "ch.")
                        Write(F1, "x ")
                    Case "vif"
                        Write(F1, "ra2")
                End Select

                Select Case FormePied2
                    Case "rayon"
                        Write(F1, "rf2")
                    Case "trocoide"
                        Write(F1, "trocoide Rtool")
                    Case "vif"
                        Write(F1, "rf2")
                End Select
                Write(F1, "b2")
                Write(F1, "d2")
                Write(F1, "db2")
                Write(F1, "sta2")
                Write(F1, "pz2")
            ' The bevel second member mirrors its first-member block with index 2.
            Case "conique"
                Write(F1, "Z2")
                Write(F1, "mn")
                Write(F1, "mt")
                Write(F1, "alpha n")
                Write(F1, "alpha t")
                Write(F1, "beta")
                Write(F1, "sens hélice")
                Write(F1, "da2")
                Write(F1, "df2")
                Write(F1, "ha2")
                Write(F1, "hf2")
                Select Case FormeTete2
                    Case "rayon"
                        Write(F1, "ra2")
                    Case "vif"
                        Write(F1, "ra2")
                End Select
                Select Case FormePied2
                    Case "rayon"
                        Write(F1, "rf2")
                    Case "vif"
                        Write(F1, "rf2")
                End Select
                Write(F1, "b2")
                Write(F1, "d2")
                Write(F1, "teta a2")
                Write(F1, "teta f2")
                Write(F1, "delta a2")
                Write(F1, "delta f2")
                Write(F1, "delta2")
                Write(F1, "Zv2")
                Write(F1, "r2v")
                Write(F1, "rb2v")
                Write(F1, "ra2v")
        End Select
        ' The labels a and a1 are written for every gear type, even one that matched no Case
        ' above.
        Write(F1, "a")
        Write(F1, "a1")

        ' Both branches write the same label, so sigma appears for the five named types and bevel,
        ' and is left out only for an unrecognised type.
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
                Write(F1, "sigma")
            Case "conique"
                Write(F1, "sigma")
        End Select

        ' Meshing-quality columns: external, internal and rack get the full set of contact ratios
        ' and clearances. Worm-wheel drops epsilon B and G, crossed gears keep only five labels,
        ' and bevel writes its own six.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere"
                Write(F1, "interférence")
                Write(F1, "epsilon A")
                Write(F1, "epsilon B")
                Write(F1, "epsilon G")
                Write(F1, "jb")
                Write(F1, "jfd1")
                Write(F1, "jfd2")
                Write(F1, "jrap1")
                Write(F1, "jrap2")
                Write(F1, "rat1")
                Write(F1, "rat2")
                Write(F1, "rap1")
                Write(F1, "rap2")
                ' gs1 and gs2 are written for external and internal gears but not for the rack,
                ' even though it shares this branch.
                If type_engrenage <> "cremaillere" Then
                    Write(F1, "gs1")
                    Write(F1, "gs2")
                End If

            Case "roue-vis"
                Write(F1, "interférence")
                Write(F1, "epsilon A")
                Write(F1, "jb")
                Write(F1, "jfd1")
                Write(F1, "jfd2")
                Write(F1, "jrap1")
                Write(F1, "jrap2")
                Write(F1, "rat1")
                Write(F1, "rat2")
                Write(F1, "rap1")
                Write(F1, "rap2")
            Case "gauche"
                Write(F1, "interférence")
                Write(F1, "epsilon G")
                Write(F1, "jb")
                Write(F1, "jfd1")
                Write(F1, "jfd2")
            Case "conique"
                Write(F1, "interférence")
                Write(F1, "epsilon A")
                Write(F1, "jfd1")
                Write(F1, "jfd2")
                Write(F1, "gs1")
                Write(F1, "gs2")
        End Select
        ' For the rack, the first-member speed, torque and cycle-count labels are skipped, while
        ' the second-member ones are always written.
        If type_engrenage <> "cremaillere" Then
            Write(F1, "w1")
        End If
        Write(F1, "w2")
        If type_engrenage <> "cremaillere" Then
            Write(F1, "C1")
        End If
        Write(F1, "C2")
        If type_engrenage <> "cremaillere" Then
            Write(F1, "nb cycle 1")
        End If
        Write(F1, "nb cycle 2")
        Write(F1, "E1")
        Write(F1, "E2")
        Write(F1, "Ft")
        Write(F1, "puissance")
        ' Strength columns depend on gear type. "gauche" writes none here, and neither does an
        ' unrecognised type.
        Select Case type_engrenage
            Case "exter", "inter", "cremaillere"
                If type_engrenage <> "cremaillere" Then
                    Write(F1, "ep. jante1")
                End If
                If type_engrenage <> "cremaillere" Then
                    Write(F1, "ep. jante2")
                End If
                ' Root shape sets how many bending-stress labels follow: one for rayon, two for
                ' trochoid (one per standard), and none for a sharp root.
                Select Case FormePied1
                    Case "rayon"
                        Write(F1, "sigmaF0 ISO6336 1")
                    Case "trocoide"
                        Write(F1, "sigmaF0 NF23-015 1")
                        Write(F1, "sigmaF0 ISO6336 1")
                    Case "vif"
                End Select
                Select Case FormePied2
                    Case "rayon"
                        Write(F1, "sigmaF0 ISO6336 2")
                    Case "trocoide"
                        Write(F1, "sigmaF0 NF23-015 2")
                        Write(F1, "sigmaF0 ISO6336 2")
                    Case "vif"
                End Select
                If FormeTete2 = "trocoide" Then
                    Write(F1, "sigmaF0 NF23-015 2")
                    Write(F1, "sigmaF0 ISO6336 2")
                End If
            ' Worm-wheel replaces the bending-stress columns with shear, contact-pressure and wear
            ' labels.
            Case "roue-vis"
                Write(F1, "cisaillement")
                Write(F1, "Nb dents cisaillées")
                Write(F1, "sigma H")
                Write(F1, "w tangentielle")
                Write(F1, "w flancs")
            ' Bevel ends with its bending stresses, mean radii and module, and the lateral and
            ' axial force labels.
            Case "conique"
                Write(F1, "sigmaF1")
                Write(F1, "sigmaF2")
                Write(F1, "R1 moy")
                Write(F1, "R2 moy")
                Write(F1, "m moy")
                Write(F1, "F1 latérale")
                Write(F1, "F2 latérale")
                Write(F1, "F1 axiale")
                Write(F1, "F2 axiale")
            Case "gauche"
        End Select
        ' The bare PrintLine ends the header row. FileClose then releases the number so FreeFile
        ' can hand it out again.
        PrintLine(F1)
        FileClose(F1)
        Exit Sub
' Any runtime error after On Error lands here. The file number is closed, the text at index 6201
' of texte_objets is shown with the code 585 under the program title, and the Sub returns without
' raising anything to the caller.
Error_Renamed:
        FileClose(F1)
        message = texte_objets(6201)
        MsgBox(message & " error 585", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, titre_logiciel)
    End Sub

End Module
