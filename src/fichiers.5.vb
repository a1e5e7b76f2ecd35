' Saves a whole project into one file. The current stage is first written to its own temporary
' file. All six stage files are then read back and joined into a combined file, after
' fixed-position header fields taken from the reference, reducer and resistance forms. Finally the
' second value of each stage file is read into mod_variables.type_engrenage_par_etage. The stage
' files sit under DOCS in the application folder and are keyed by NoLogicielOuvert.
Partial Module fichiers


#Region "Gestion des fichiers de sauvegarde des données"


    Public Sub SaveFile_Fichier_complet_V6()

        Dim nom_fichier As String = ""

        ' Only the values "etage_1" to "etage_6" give a path; the file name uses the stage digit,
        ' so "etage_3" gives DOCS\etage3_<NoLogicielOuvert>.tmp.
        Select Case No_etage_train
            Case "etage_1"
                nom_fichier = My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp"
            Case "etage_2"
                nom_fichier = My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp"
            Case "etage_3"
                nom_fichier = My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp"
            Case "etage_4"
                nom_fichier = My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp"
            Case "etage_5"
                nom_fichier = My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp"
            Case "etage_6"
                nom_fichier = My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp"
        End Select

        ' This runs before the six reads below, so the current stage's file holds the form's
        ' latest values when it is copied into the combined file.
        SaveFile_Fichier_etage_V6(nom_fichier) 'enregistre les données de l'étage en cours

        Dim fcontenu_variable_etage1 As String = ""
        Dim fcontenu_variable_etage2 As String = ""
        Dim fcontenu_variable_etage3 As String = ""
        Dim fcontenu_variable_etage4 As String = ""
        Dim fcontenu_variable_etage5 As String = ""
        Dim fcontenu_variable_etage6 As String = ""

        ' ReadAllText throws if a file is missing, so all six stage files must already exist
        ' before saving.
        fcontenu_variable_etage1 = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp", System.Text.Encoding.Default) 'étage 1
        fcontenu_variable_etage2 = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp", System.Text.Encoding.Default) 'étage 2
        fcontenu_variable_etage3 = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp", System.Text.Encoding.Default) 'étage 3
        fcontenu_variable_etage4 = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp", System.Text.Encoding.Default) 'étage 4
        fcontenu_variable_etage5 = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp", System.Text.Encoding.Default) 'étage 5
        fcontenu_variable_etage6 = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp", System.Text.Encoding.Default) 'étage 6

        ' Empties the combined file first, because the writer below opens it in append mode.
        My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp", "", False, New System.Text.UTF8Encoding(False))

        Dim objWrite As System.IO.StreamWriter 'déclare le fichier
        ' UTF8Encoding(False) writes UTF-8 without a byte order mark.
        objWrite = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp", True, New System.Text.UTF8Encoding(False)) 'ouvre le fichier

        ' The N° tags give the order in which a reader expects each field, so no line may be
        ' added, removed or moved.
        objWrite.WriteLine("Fichier de sauvegarde des données SelleLia - Version 6") 'N°3

        objWrite.WriteLine(MDIdenture.NumUpDownNbEtage.Value) 'N°4

        ' Blank lines are written so that later fields keep their positions.
        objWrite.WriteLine() 'N°5 variable réservée pour des évolutions futures

        'sauvegarde des données de la référence du projet
        objWrite.WriteLine(frm_reference.aff_ref_calcul.Text) 'N°6
        objWrite.WriteLine(frm_reference.aff_projet.Text) 'N°7
        objWrite.WriteLine(frm_reference.aff_indice.Text) 'N°8
        objWrite.WriteLine(frm_reference.aff_client.Text) 'N°9
        objWrite.WriteLine(frm_reference.aff_auteur.Text) 'N°10
        objWrite.WriteLine(frm_reference.aff_remarque.Text) 'N°11
        objWrite.WriteLine(frm_reference.DateTimePicker.Value) 'N°12
        objWrite.WriteLine(frm_reference.aff_custom11.Text) 'N°13
        objWrite.WriteLine(frm_reference.aff_custom12.Text) 'N°14
        objWrite.WriteLine(frm_reference.aff_custom21.Text) 'N°15
        objWrite.WriteLine(frm_reference.aff_custom22.Text) 'N°16


        objWrite.WriteLine(MDIdenture.ToolStripStatusLabel2.Text) 'N°17

        objWrite.WriteLine() 'N°18
        objWrite.WriteLine() 'N°19
        objWrite.WriteLine() 'N°20
        objWrite.WriteLine() 'N°21
        objWrite.WriteLine() 'N°22

        ' Each button writes its own keyword on line N°23. No line is written when neither is
        ' checked.
        If frm_reducteur.rbt_couple_global_entree.Checked Then objWrite.WriteLine("calcul_entree") ' N°23
        If frm_reducteur.rbt_couple_global_sortie.Checked Then objWrite.WriteLine("calcul_sortie") ' N°23

        ' The two tests are opposites, so exactly one of the two keywords is written on line N°24.
        If frm_reducteur.chk_calcul_avec_rendement.Checked Then objWrite.WriteLine("calcul_avec_rendement") ' N°24
        If Not frm_reducteur.chk_calcul_avec_rendement.Checked Then objWrite.WriteLine("calcul_sans_rendement") ' N°24

        objWrite.WriteLine(frm_reducteur.aff_vitesse_global_entree.Text) 'N°25
        objWrite.WriteLine(frm_reducteur.aff_vitesse_global_sortie.Text) 'N°26
        objWrite.WriteLine(frm_reducteur.aff_couple_global_entree.Text) 'N°27
        objWrite.WriteLine(frm_reducteur.aff_couple_global_sortie.Text) 'N°28

        objWrite.WriteLine(frm_reducteur.aff_NbTours_global_entree.Text) 'N°29
        objWrite.WriteLine(frm_reducteur.aff_NbTours_global_sortie.Text) 'N°30

        ' The Else writes a blank line, so line N°31 exists whether or not the box is checked.
        If frm_resistance.CheckBox1.Checked Then objWrite.WriteLine("calcul_couple_global") Else objWrite.WriteLine() ' N°31

        objWrite.WriteLine() 'N°32
        objWrite.WriteLine() 'N°33
        objWrite.WriteLine() 'N°34
        objWrite.WriteLine() 'N°35
        objWrite.WriteLine() 'N°36


        ' Each stage file's full text is written as one block. A stage file with several lines
        ' takes several physical lines, so N°37 to N°42 give the order of the blocks, not fixed
        ' line numbers.
        objWrite.WriteLine(fcontenu_variable_etage1) ' N°37
        objWrite.WriteLine(fcontenu_variable_etage2) ' N°38
        objWrite.WriteLine(fcontenu_variable_etage3) ' N°39
        objWrite.WriteLine(fcontenu_variable_etage4) ' N°40
        objWrite.WriteLine(fcontenu_variable_etage5) ' N°41
        objWrite.WriteLine(fcontenu_variable_etage6) ' N°42


        ' Closing flushes the writer and releases the combined file.
        objWrite.Close() 'ferme le fichier

        'type d'engrenage de chaque étage
        For i = 1 To 6

            ' FileFichier, F and valeur are shared variables declared outside this method, and
            ' they are overwritten on each pass.
            FileFichier = My.Application.Info.DirectoryPath & "\DOCS\etage" & i & "_" & NoLogicielOuvert & ".tmp"
            FileOpen(F, FileFichier, OpenMode.Input)

            ' Input reads one delimited field per call. The first field is skipped and the second
            ' is kept, so for i = 2 the type comes from the second field of
            ' etage2_<NoLogicielOuvert>.tmp.
            Input(F, valeur)
            Input(F, valeur)

            mod_variables.type_engrenage_par_etage(i) = valeur

            ' Closing the file frees file number F, so the next pass can reopen it on another
            ' file.
            FileClose(F)
        Next i

    End Sub

#End Region


End Module
