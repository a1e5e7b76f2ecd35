' Saves the program's settings by rewriting DOCS\DENTURE.INI under the application folder. The
' file is a header line, a version value, then pairs of lines: a bracketed tag followed by its
' value. Values come from module variables and from the controls of frm_option. Saving the message
' option also updates MsgChangementEtage for the running session, and any error ends in one
' message box.
Partial Module fichiers

    Sub SaveFile_parametrage()
        On Error GoTo errhand

        ' Enregistre les informations d'initialisation dans le fichier DENTURE.INI

        FileINI = My.Application.Info.DirectoryPath + "\DOCS\DENTURE.INI"
        ' FreeFile returns an unused file number, so this handle cannot collide with another file
        ' the module already has open.
        F = FreeFile()
        ' Output mode creates the file or empties an existing one, so every setting is rewritten
        ' on each save rather than updated in place.
        FileOpen(F, FileINI, OpenMode.Output)
        WriteLine(F, "Fichier de variables utilisées par SelleLia V6 - Ne pas modifier")

        ' The version value has no tag of its own and sits right after the header, so its position
        ' alone identifies it.
        WriteLine(F, type_version)

        WriteLine(F, "[nom entreprise]")
        WriteLine(F, nom_entreprise)

        WriteLine(F, "[langue]")
        WriteLine(F, langue)

        WriteLine(F, "[system]")
        WriteLine(F, type_modele)

        WriteLine(F, "[model]")
        WriteLine(F, nb_utilisation_demo)

        WriteLine(F, "[type]")
        WriteLine(F, date_limite_exploitation)

        WriteLine(F, "[mode]")
        ' A value line is written only for a checked choice. If neither option is checked, the
        ' next tag follows directly; if both are checked, two value lines follow "[mode]".
        If frm_option.OptionAffichageBasic.Checked = True Then
            WriteLine(F, "basic")
        End If
        If frm_option.OptionAffichageExpert.Checked = True Then
            WriteLine(F, "expert")
        End If

        WriteLine(F, "[saillie1]")
        ' CheckState can also be Indeterminate, which matches neither test and leaves "[saillie1]"
        ' without a value line; the same holds for the five blocks below.
        If frm_option.OptionCalculDefautDa1.CheckState = CheckState.Checked Then
            WriteLine(F, "calcul da1 auto")
        End If
        If frm_option.OptionCalculDefautDa1.CheckState = CheckState.Unchecked Then
            WriteLine(F, "calcul da1 manu")
        End If

        WriteLine(F, "[creux1]")
        If frm_option.OptionCalculDefautDf1.CheckState = CheckState.Checked Then
            WriteLine(F, "calcul df1 auto")
        End If
        If frm_option.OptionCalculDefautDf1.CheckState = CheckState.Unchecked Then
            WriteLine(F, "calcul df1 manu")
        End If

        WriteLine(F, "[rayon1]")
        If frm_option.OptionCalculDefautRf1.CheckState = CheckState.Checked Then
            WriteLine(F, "calcul rf1 auto")
        End If
        If frm_option.OptionCalculDefautRf1.CheckState = CheckState.Unchecked Then
            WriteLine(F, "calcul rf1 manu")
        End If

        WriteLine(F, "[saillie2]")
        If frm_option.OptionCalculDefautDa2.CheckState = CheckState.Checked Then
            WriteLine(F, "calcul da2 auto")
        End If
        If frm_option.OptionCalculDefautDa2.CheckState = CheckState.Unchecked Then
            WriteLine(F, "calcul da2 manu")
        End If

        WriteLine(F, "[creux2]")
        If frm_option.OptionCalculDefautDf2.CheckState = CheckState.Checked Then
            WriteLine(F, "calcul df2 auto")
        End If
        If frm_option.OptionCalculDefautDf2.CheckState = CheckState.Unchecked Then
            WriteLine(F, "calcul df2 manu")
        End If

        WriteLine(F, "[rayon2]")
        If frm_option.OptionCalculDefautRf2.CheckState = CheckState.Checked Then
            WriteLine(F, "calcul rf2 auto")
        End If
        If frm_option.OptionCalculDefautRf2.CheckState = CheckState.Unchecked Then
            WriteLine(F, "calcul rf2 manu")
        End If

        WriteLine(F, "[increment base angle]")
        ' The text box contents are written unchecked, so whatever the user typed, even empty
        ' text, becomes the stored value.
        WriteLine(F, frm_option.OptionIncrAngle.Text)

        WriteLine(F, "[echelle initiale]")
        WriteLine(F, frm_option.OptionEchelleInitiale.Text)

        WriteLine(F, "[matiere]")
        If frm_option.OptionCalculMatierePlastique.Checked = True Then
            WriteLine(F, "plastic")
        End If
        If frm_option.OptionCalculMatiereMetal.Checked = True Then
            WriteLine(F, "metal")
        End If

        WriteLine(F, "[fichier logo entreprise]")
        WriteLine(F, fileCompanyLogo)

        WriteLine(F, "[affichage ouverture]")
        If frm_option.OptionAfficherPleinEcran.CheckState = CheckState.Unchecked Then WriteLine(F, "normal")
        If frm_option.OptionAfficherPleinEcran.CheckState = CheckState.Checked Then WriteLine(F, "maximized")

        WriteLine(F, "[message changement etage]")
        If frm_option.OptionMsgChangementEtage.CheckState = CheckState.Unchecked Then
            ' The mapping is inverted: an unchecked box stores "MsgChangementEtageYES" and a
            ' checked box stores "...NO". The global gets the same string so the current session
            ' behaves the same way without reloading the file.
            WriteLine(F, "MsgChangementEtageYES")
            MsgChangementEtage = "MsgChangementEtageYES"
        End If
        If frm_option.OptionMsgChangementEtage.CheckState = CheckState.Checked Then
            WriteLine(F, "MsgChangementEtageNO")
            MsgChangementEtage = "MsgChangementEtageNO"
        End If

        WriteLine(F, "[export DXF - nb dents]")
        If frm_option.OptionExportDxf1Dent.Checked = True Then WriteLine(F, "DXF 1Dent")
        If frm_option.OptionExportDxfToutesDent.Checked = True Then WriteLine(F, "DXF Toutes Dent")

        WriteLine(F, "[export DXF - nb pts developpante]")
        WriteLine(F, frm_option.OptionExportDxfNbPoints.Text)

        WriteLine(F, "[taille ecran]")
        WriteLine(F, frm_option.aff_taille_ecran.Text)

        ' Twenty single-space lines pad the end of the file after the last setting.
        For i = 1 To 20
            WriteLine(F, " ")
        Next i

        FileClose(F)
        Exit Sub
' Any failure above jumps here, so the file may hold only part of the settings when it is closed.
errhand:
        FileClose(F)
        message = texte_objets(6200)
        MsgBox(message + " error 520", MsgBoxStyle.Exclamation, titre_logiciel)
    End Sub


End Module
