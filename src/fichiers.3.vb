' Loads a saved gear-train project into the forms and the shared globals, and accepts two kinds of
' input file. If the first item read is the marker "Fichier", the header (stage count, reference
' fields, torque and speed mode, global speeds, torques and turns) is read and the file is closed.
' Stages 6 down to 1 are then each read, copied to a per-stage temp file under DOCS, given their
' toolbar icon and ratio label, and computed, and the whole train is computed at the end. Any
' other first item marks a single-stage file: the startfile.gxp template is loaded by a nested
' call to this same routine, the file is read as stage 1, and a .gxp copy is written beside it.
' Every step works through module-level state (F, valeur, No_etage_train, type_engrenage,
' FileTMP), so the order of the calls matters.
Partial Module fichiers

    '***********************************************************************************************************************
    '*                               OUVRIR ET ENREGISTRER LES FICHIERS (SUITE 3)                                          *
    '***********************************************************************************************************************
    Public Sub OpenFile_Fichier_complet_V6(ByRef FileName As String)

        ' Runtime errors in this routine, and in the routines it calls that do not trap their own,
        ' jump to err_open, which closes F and shows the message.
        On Error GoTo err_open
        'ouvre le fichier et affiche chaque ligne dans la form
        FileOpen(F, FileName, OpenMode.Input)   ' Ouvre le fichier en mode lecture
        ' Input reads a single comma- or newline-delimited item into the global valeur, and that
        ' item alone decides which branch below runs.
        Input(F, valeur)                        ' affecte une ligne du fichier à la variable "valeur"
        FileClose(F)                            ' Ferme le fichier

        ' Only the exact, case-sensitive text "Fichier" selects the multi-stage layout; any other
        ' first item goes to Case Else.
        Select Case (valeur)
            Case ("Fichier")

                index_calcul_boucle = 1
                Dim Etage_train_entier As String

                '=========================
                '     ENTETE DU FICHIER 
                '=========================

                F = FreeFile() ' pour permettre l'ouverture dans une autre séance
                ' The file is reopened from its start, so the first Input below reads the
                ' "Fichier" marker again and the value is thrown away.
                Etage_train_entier = ""

                '------------------------------------Ouvre le fichier et affiche chaque ligne dans la form
                FileOpen(F, FileName, OpenMode.Input) ' pour permettre l'ouverture dans une autre séance
                ' Etage_train_entier serves as a scratch variable for every header item that is
                ' skipped or only compared.
                Input(F, Etage_train_entier)


                ' The stage count is read straight into the spinner, and the item after it is read
                ' and dropped.
                Input(F, MDIdenture.NumUpDownNbEtage.Value)
                Input(F, Etage_train_entier)

                ' The reference fields go straight into the controls, with no intermediate
                ' variables. The writer puts them unquoted, one per line, so each is read as a
                ' whole line: a comma in a remark stays in it.
                frm_reference.aff_ref_calcul.Text = LineInput(F)
                frm_reference.aff_projet.Text = LineInput(F)
                frm_reference.aff_indice.Text = LineInput(F)
                frm_reference.aff_client.Text = LineInput(F)
                frm_reference.aff_auteur.Text = LineInput(F)
                frm_reference.aff_remarque.Text = LineInput(F)
                ' The date uses delimited Input rather than LineInput, so it is parsed as a date
                ' value instead of being taken as raw text.
                Input(F, frm_reference.DateTimePicker.Value)
                frm_reference.aff_custom11.Text = LineInput(F)
                frm_reference.aff_custom12.Text = LineInput(F)
                frm_reference.aff_custom21.Text = LineInput(F)
                frm_reference.aff_custom22.Text = LineInput(F)
                ' The next whole line becomes the status bar text, after the four custom reference
                ' fields.
                MDIdenture.ToolStripStatusLabel2.Text = LineInput(F)

                ' Six items are read here, and only the sixth is kept in Etage_train_entier for
                ' the torque-mode test below.
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)

                ' If the item matches neither keyword, both radio buttons stay as they were before
                ' loading.
                If (Etage_train_entier = "calcul_entree") Then
                    frm_reducteur.rbt_couple_global_entree.Checked = True
                End If
                ' The second test is independent, so "calcul_sortie" selects the output-torque
                ' radio button.
                If (Etage_train_entier = "calcul_sortie") Then
                    frm_reducteur.rbt_couple_global_sortie.Checked = True
                End If

                Input(F, Etage_train_entier)
                ' Any text other than the two efficiency keywords leaves the efficiency checkbox
                ' in its current state.
                If (Etage_train_entier = "calcul_avec_rendement") Then
                    frm_reducteur.chk_calcul_avec_rendement.Checked = True
                End If
                If (Etage_train_entier = "calcul_sans_rendement") Then
                    frm_reducteur.chk_calcul_avec_rendement.Checked = False
                End If

                ' Each global speed, torque and turn count is stored in its global first, then
                ' copied as text into the reducer form, in the order input then output.
                Input(F, vitesse_global_entree)
                frm_reducteur.aff_vitesse_global_entree.Text = vitesse_global_entree
                Input(F, vitesse_global_sortie)
                frm_reducteur.aff_vitesse_global_sortie.Text = vitesse_global_sortie

                Input(F, couple_global_entree)
                frm_reducteur.aff_couple_global_entree.Text = couple_global_entree
                Input(F, couple_global_sortie)
                frm_reducteur.aff_couple_global_sortie.Text = couple_global_sortie

                Input(F, NbTours_global_entree)
                frm_reducteur.aff_NbTours_global_entree.Text = NbTours_global_entree
                Input(F, NbTours_global_sortie)
                frm_reducteur.aff_NbTours_global_sortie.Text = NbTours_global_sortie

                Input(F, Etage_train_entier)
                ' Unlike the tests above, every value other than "calcul_couple_global" clears
                ' this checkbox.
                If (Etage_train_entier = "calcul_couple_global") Then frm_resistance.CheckBox1.Checked = True Else frm_resistance.CheckBox1.Checked = False

                ' The last five header items are read and discarded before the handle is closed.
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)
                Input(F, Etage_train_entier)

                ' The handle is released here because each stage routine below is given the file
                ' name, not the open handle.
                FileClose(F)


                '--------------------------------------
                '     ETAGE 6
                '--------------------------------------

                No_etage_train = "etage_6"
                ' All six stage calls receive the same FileName, and only No_etage_train, set just
                ' above, differs between them, so it must be set before each call.
                OpenFile_Fichier_etage_V6(FileName)     ' ouvre le fichier etages selon la mise en page de la V6
                ' The loaded stage is written to a temp file named after the stage and
                ' NoLogicielOuvert, for example DOCS\etage6_2.tmp when NoLogicielOuvert is 2.
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp") ' sauvegarde le fichier etage selon la mise en page de la V7

                ' The menu items 601 to 607 follow the order of these cases (601 for exter through
                ' 607 for epicycloidal), and a type that matches none of them leaves the stage 6
                ' button unchanged.
                Select Case (type_engrenage)

                    Case ("exter")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem601.Image ' change l'icone de l'étage
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem601.Text

                    Case ("inter")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem602.Image
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem602.Text

                    Case ("roue-vis")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem603.Image
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem603.Text

                    Case ("conique")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem604.Image
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem604.Text

                    Case ("gauche")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem605.Image
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem605.Text

                    Case ("cremaillere")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem606.Image
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem606.Text

                    Case ("epicycloidal")
                        MDIdenture.Button600.Image = MDIdenture.ToolStripMenuItem607.Image
                        MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem607.Text

                End Select

                ' The ratio label shows the two tooth counts of the stage, for example
                ' nb_dent1(6)=20 and nb_dent2(6)=60 give "i6 = 20 / 60"; a rack stage gets no
                ' ratio text.
                If type_engrenage = "cremaillere" Then
                    MDIdenture.Label600.Text = ""
                Else
                    MDIdenture.Label600.Text = "i6 = " & nb_dent1(6) & " / " & nb_dent2(6)
                End If

                ' The stage is computed and shown while the globals still hold its data, before
                ' the next stage read overwrites them.
                calcul_engrenage()
                frm_reducteur.affichage_elements()

                '--------------------------------------
                '     ETAGE 5
                '--------------------------------------

                No_etage_train = "etage_5"
                ' Stage 5 repeats the stage 6 sequence: set the stage name, read, save the temp
                ' file, set the icon and ratio label, then compute.
                OpenFile_Fichier_etage_V6(FileName)
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                ' The menu items 501 to 507 map to the gear types in the same order as for stage
                ' 6.
                Select Case (type_engrenage)

                    Case ("exter")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem501.Image ' change l'icone de l'étage
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem501.Text

                    Case ("inter")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem502.Image
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem502.Text

                    Case ("roue-vis")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem503.Image
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem503.Text

                    Case ("conique")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem504.Image
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem504.Text

                    Case ("gauche")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem505.Image
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem505.Text

                    Case ("cremaillere")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem506.Image
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem506.Text

                    Case ("epicycloidal")
                        MDIdenture.Button500.Image = MDIdenture.ToolStripMenuItem507.Image
                        MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem507.Text

                End Select

                ' Same as stage 6: tooth counts at index 5, with the label blanked for a rack.
                If type_engrenage = "cremaillere" Then MDIdenture.Label500.Text = "" Else MDIdenture.Label500.Text = "i5 = " & nb_dent1(5) & " / " & nb_dent2(5)

                ' The computation must run before No_etage_train moves on to stage 4.
                calcul_engrenage()
                frm_reducteur.affichage_elements()

                '--------------------------------------
                '     ETAGE 4
                '--------------------------------------

                No_etage_train = "etage_4"
                ' Stage 4 is read from the same file, using the stage name set just above.
                OpenFile_Fichier_etage_V6(FileName)

                ' The temp file for stage 4 is etage4_ followed by NoLogicielOuvert.
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                ' The menu items 401 to 407 map to the gear types in the same order as the other
                ' stages.
                Select Case (type_engrenage)

                    Case ("exter")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem401.Image ' change l'icone de l'étage
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem401.Text

                    Case ("inter")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem402.Image
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem402.Text

                    Case ("roue-vis")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem403.Image
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem403.Text

                    Case ("conique")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem404.Image
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem404.Text

                    Case ("gauche")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem405.Image
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem405.Text

                    Case ("cremaillere")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem406.Image
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem406.Text

                    Case ("epicycloidal")
                        MDIdenture.Button400.Image = MDIdenture.ToolStripMenuItem407.Image
                        MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem407.Text

                End Select

                ' The ratio text reads the arrays at index 4, matching the stage number.
                If type_engrenage = "cremaillere" Then MDIdenture.Label400.Text = "" Else MDIdenture.Label400.Text = "i4 = " & nb_dent1(4) & " / " & nb_dent2(4)

                ' Stage 4 is computed and displayed before its globals are replaced by stage 3.
                calcul_engrenage()
                frm_reducteur.affichage_elements()

                '--------------------------------------
                '     ETAGE 3
                '--------------------------------------

                No_etage_train = "etage_3"
                ' Stage 3 follows the same read, save and display sequence.
                OpenFile_Fichier_etage_V6(FileName)

                ' The temp file for stage 3 is etage3_ followed by NoLogicielOuvert.
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")

                ' The menu items 301 to 307 are mapped to the gear types in the same order.
                Select Case (type_engrenage)
                    Case ("exter")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem301.Image ' change l'icone de l'étage
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem301.Text

                    Case ("inter")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem302.Image
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem302.Text

                    Case ("roue-vis")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem303.Image
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem303.Text

                    Case ("conique")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem304.Image
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem304.Text

                    Case ("gauche")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem305.Image
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem305.Text

                    Case ("cremaillere")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem306.Image
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem306.Text

                    Case ("epicycloidal")
                        MDIdenture.Button300.Image = MDIdenture.ToolStripMenuItem307.Image
                        MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem307.Text

                End Select

                ' The ratio text for stage 3 uses index 3 of the tooth-count arrays.
                If type_engrenage = "cremaillere" Then MDIdenture.Label300.Text = "" Else MDIdenture.Label300.Text = "i3 = " & nb_dent1(3) & " / " & nb_dent2(3)

                ' Stage 3 is computed while its data is still in the globals.
                calcul_engrenage()
                frm_reducteur.affichage_elements()

                '--------------------------------------
                '     ETAGE 2
                '--------------------------------------

                No_etage_train = "etage_2"
                ' Stage 2 is read from the same file with the stage name set just above.
                OpenFile_Fichier_etage_V6(FileName)

                ' The temp file for stage 2 is etage2_ followed by NoLogicielOuvert.
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")

                ' The menu items 201 to 207 are mapped to the gear types in the same order.
                Select Case (type_engrenage)

                    Case ("exter")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem201.Image ' change l'icone de l'étage
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem201.Text

                    Case ("inter")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem202.Image
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem202.Text

                    Case ("roue-vis")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem203.Image
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem203.Text

                    Case ("conique")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem204.Image
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem204.Text

                    Case ("gauche")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem205.Image
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem205.Text

                    Case ("cremaillere")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem206.Image
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem206.Text

                    Case ("epicycloidal")
                        MDIdenture.Button200.Image = MDIdenture.ToolStripMenuItem207.Image
                        MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem207.Text

                End Select

                ' The ratio text for stage 2 uses index 2 of the tooth-count arrays.
                If type_engrenage = "cremaillere" Then MDIdenture.Label200.Text = "" Else MDIdenture.Label200.Text = "i2 = " & nb_dent1(2) & " / " & nb_dent2(2)

                ' Stage 2 is computed and displayed before stage 1 is read.
                calcul_engrenage()
                frm_reducteur.affichage_elements()

                '  ---------------------------------------
                '    ETAGE 1
                '   ---------------------------------------

                No_etage_train = "etage_1"

                ' Stage 1 is read last, so the globals filled by the stage reads are left holding
                ' its values when loading ends.
                OpenFile_Fichier_etage_V6(FileName)

                ' The temp file for stage 1 is etage1_ followed by NoLogicielOuvert.
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp")

                ' The menu items 101 to 107 are mapped to the gear types in the same order.
                Select Case (type_engrenage)

                    Case ("exter")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem101.Image ' change l'icone de l'étage
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem101.Text

                    Case ("inter")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem102.Image
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem102.Text

                    Case ("roue-vis")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem103.Image
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem103.Text

                    Case ("conique")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem104.Image
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem104.Text

                    Case ("gauche")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem105.Image
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem105.Text

                    Case ("cremaillere")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem106.Image
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem106.Text

                    Case ("epicycloidal")
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem107.Image
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem107.Text

                End Select

                ' The ratio text for stage 1 uses index 1 of the tooth-count arrays.
                If type_engrenage = "cremaillere" Then MDIdenture.Label100.Text = "" Else MDIdenture.Label100.Text = "i1 = " & nb_dent1(1) & " / " & nb_dent2(1)

                ' Stage 1 is computed like the others, and then the whole train is computed below.
                calcul_engrenage()
                frm_reducteur.affichage_elements()
                ' The whole train is computed only after all six stages have been read and
                ' computed one by one.
                calcul_train_complet()
                ' The stage buttons are refreshed once, after the whole train is loaded.
                MDIdenture.affichage_boutons()

            ' Any first item other than "Fichier" brings the file here, and it is handled as a
            ' one-stage file that becomes stage 1.
            Case Else '<------- lorsque le fichier .gxp est vide sauf lors de la création d'un nouveau fichier

                Dim FileTMP_bis As String = ""
                FileTMP_bis = My.Application.Info.DirectoryPath & "\DOCS\startfile.gxp"
                ' The template goes through this same routine first, so its contents fill the
                ' forms before the single-stage file is read on top of them.
                Call OpenFile_Fichier_complet_V6(FileTMP_bis)
                ' valeur is the global that the nested call has just set, and it is copied into
                ' type_engrenage before OpenFile_Fichier reads the real file.
                type_engrenage = valeur

                ' Stage 1 is the target both for the single-stage read and for the temp file saved
                ' next.
                No_etage_train = "etage_1"

                '------------------------------------ouvre le fichier et affiche chaque ligne dans la form

                OpenFile_Fichier(FileName) ' pour lecture du type engrenage

                '------------------------------------sauvegarde l'étage

                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp")

                '------------------------------------sauvegarde du fichier complet

                Select Case Right(FileName, 3)

                    ' The .gxp name is built by swapping the old extension, for example
                    ' C:\p\boite.ext becomes C:\p\boite.gxp. The match is case-sensitive, and any
                    ' other extension leaves FileTMP empty, so the copy below fails into err_open.
                    Case ("ext")
                        ' Replace swaps every match of the extension text in the path, not only
                        ' the one at the end.
                        FileTMP = Replace(FileName, ".ext", ".gxp")
                    Case ("int")
                        FileTMP = Replace(FileName, ".int", ".gxp")
                    Case ("gea")
                        FileTMP = Replace(FileName, ".gea", ".gxp")
                    Case ("rvs")
                        FileTMP = Replace(FileName, ".rvs", ".gxp")
                    Case ("cre")
                        FileTMP = Replace(FileName, ".cre", ".gxp")
                    Case ("con")
                        FileTMP = Replace(FileName, ".con", ".gxp")
                    Case Else
                        FileTMP = ""

                End Select

                ' The complete save runs before the copy below, because the copy reads the
                ' etage_all_ temp file named after NoLogicielOuvert and writes it to FileTMP.
                SaveFile_Fichier_complet_V6()

                '------------------------------------cree un fichier .gxp à partir du .ext

                FileCopy(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp", FileTMP)

                '------------------------------------

                MDIdenture.NumUpDownNbEtage.Value = 1

                ' After the stage count is forced to 1, only the stage 1 button text and icon are
                ' set, from the same menu items 101 to 107.
                Select Case (type_engrenage)

                    Case ("exter")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem101.Text ' change le texte de l'étage
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem101.Image 'change l'icone de l'étage

                    Case ("inter")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem102.Text
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem102.Image

                    Case ("roue-vis")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem103.Text
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem103.Image

                    Case ("conique")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem104.Text
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem104.Image

                    Case ("gauche")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem105.Text
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem105.Image

                    Case ("cremaillere")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem106.Text
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem106.Image

                    Case ("epicycloidal")
                        MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem107.Text
                        MDIdenture.Button100.Image = MDIdenture.ToolStripMenuItem107.Image

                End Select

                ' The buttons are refreshed after the stage count and the stage 1 icon have been
                ' set.
                MDIdenture.affichage_boutons()

                ' The current stage is set to 1 again, because the nested template load and the
                ' save steps in between work through the same global.
                No_etage_train = "etage_1"

                ' Both display panels and the status bar copy the text and icon just put on the
                ' stage 1 button, so they must come after the Select above.
                MDIdenture.aff1_reference_etage.Text = "étage 1"
                MDIdenture.aff1_type_engrenage.Text = MDIdenture.ToolStripDropDownButton100.Text
                MDIdenture.aff1_icone_type_engrenage.Image = MDIdenture.Button100.Image
                MDIdenture.aff2_icone_type_engrenage.Image = MDIdenture.Button100.Image
                MDIdenture.aff2_type_engrenage.Text = MDIdenture.aff1_type_engrenage.Text
                MDIdenture.aff2_reference_etage.Text = MDIdenture.aff1_reference_etage.Text
                MDIdenture.ToolStripStatusLabel1.Image = MDIdenture.Button100.Image
                MDIdenture.ToolStripStatusLabel1.Text = MDIdenture.aff1_type_engrenage.Text

                ' The menu handler is called directly with no sender, to show the stage 1 geometry
                ' as if the menu item had been clicked.
                MDIdenture.mnuAffichGeoElement1(Nothing, New EventArgs())

        End Select
        ' Exit Sub stops a successful load from falling through into the error handler below.
        Exit Sub

' The handle F is closed here whether or not it was open when the error occurred.
err_open:
        'si une erreur survient lors de l'ouverture du fichier, afficher un msg d'erreur
        FileClose(F)
        ' The message text comes from the application's text table at entry 6220.
        message = texte_objets(6220)
        ' The fixed suffix " error 532" is added to the message, which is shown with an
        ' exclamation icon under the application title.
        MsgBox(message & " error 532", MsgBoxStyle.Exclamation, titre_logiciel)
    End Sub

End Module
