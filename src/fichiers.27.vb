' Writes sections of an HTML report by putting the application's forms into a chosen state,
' capturing what they display as bitmaps, saving those under DOCS\print, and appending headings
' and IMG tags that point to them. The tolerance-graph routine writes through the file number
' already held in F. The three trace routines open rapport.htm in append mode themselves and close
' it when done. Each trace routine relies on HTML_creation_image leaving its capture in image.bmp,
' and copies it to its own name right away because the next capture reuses image.bmp. Images are
' referenced by bare file name, so the report only finds them while it stays in the same
' DOCS\print folder.
Imports VB = Microsoft.VisualBasic
Imports System.Math

Partial Module fichiers


#Region "  Impression rapport HTML "

    '*********************************
    '*     EXPORT EN HTML            *
    '*********************************

#Region "  tolérances "


    ''' <summary>
    ''' Captures one screenshot for each checked child option of each of the first 11 nodes of
    ''' frm_information.TreeView1, and writes a heading and an image tag for each into F, which must
    ''' already be open for output. The tree must hold at least 11 top-level nodes, each with at
    ''' least 6 children, or the indexing throws. A first pass runs with RadioButton4_1 clicked. A
    ''' second pass with RadioButton4_2 runs only when type_engrenage is "epicycloidal".
    ''' </summary>
    Public Sub HTML_affichage_graphiques_tolerances()


        ' Declared as Object so the radio button picked below can be read and set through late
        ' binding. The empty string only fills it until a checked node replaces it.
        Dim clic As Object

        ' Ratio between taille_ecran and the width of the primary screen's working area. It turns
        ' form sizes and positions into the pixel values CopyFromScreen uses. For example, 1920
        ' over 1280 gives 1.5.
        echelle_ecran = taille_ecran / Screen.PrimaryScreen.WorkingArea.Width
        marge_ecran = 15

        '--- Cela correspond a la zone graphique du dessin
        With frm_tolerance
            ' With echelle_ecran at 1.5 and a form of 1000 by 800, this gives 1485 by 1085: the 15
            ' margin comes off both dimensions and 100 more comes off the height. The bitmap below
            ' uses the same values, so each capture fills it completely and leaves nothing from
            ' the previous image.
            Dim taille As New Size(.Width * echelle_ecran - marge_ecran, .Height * echelle_ecran - marge_ecran - 100)

            Dim Bmp As New Bitmap(CInt(.Width * echelle_ecran - marge_ecran), CInt(.Height * echelle_ecran - marge_ecran - 100))
            Dim g As Graphics = Graphics.FromImage(Bmp)


            ' Screen position of the capture's top-left corner: right of TableLayoutPanel_001 and
            ' below the tab strip of TabControlMenu1, both offset by the margin and scaled. It is
            ' read from the MDI window's current position, so moving that window during the export
            ' shifts what is captured.
            point1 = (marge_ecran + MDIdenture.Left + MDIdenture.TableLayoutPanel_001.Width) * echelle_ecran
            point2 = (marge_ecran + MDIdenture.Top + MDIdenture.TabControlMenu1.Height + MDIdenture.TabControlMenu1.ItemSize.Height) * echelle_ecran
            '--- affiche la fenêtre des graphiques des tolérances
            MDIdenture.mnuAffichTolerance(Nothing, New System.EventArgs)

            '   choix de l'onglet cylindrique 
            frm_tolerance.TabControl1.SelectedIndex = 3
            ' Gives the captured area a white background in the saved images.
            frm_tolerance.TabControl1.TabPages(3).BackColor = Color.White

            ' The heading is the selected tab's caption, followed by five explanatory lines from
            ' texte_objets inside a blockquote.
            PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.TabControl1.TabPages(3).Text & "</b></font></p>"))
            PrintLine(F, ("<p align=""left""><font face=""Arial, Helvetica, sans-serif"" size=""1""><blockquote>"))
            PrintLine(F, texte_objets(3901) & "<br>")
            PrintLine(F, texte_objets(3902) & "<br>")
            PrintLine(F, texte_objets(3903) & "<br>")
            PrintLine(F, texte_objets(3904) & "<br>")
            PrintLine(F, texte_objets(3905) & "<br>")
            PrintLine(F, "</font></p></blockquote>")

            clic = ""
            ' Selects the first of the two modes, whose captures are named with _641. The second
            ' pass uses _642, so its files do not overwrite these.
            frm_tolerance.RadioButton4_1.PerformClick()

            ' pour chaque écart individuel choisi dans les options de l'arbre
            For NoItem = 0 To 10

                ' The top-level node NoItem decides whether a graph is exported at all. Its
                ' children 0 to 5 decide which abscissa settings are captured for it.
                If frm_information.TreeView1.Nodes(NoItem).Checked = True Then
                    ' The eleven cases cover every value of NoItem, so clic always holds a radio
                    ' button when it is used below.
                    Select Case NoItem
                        Case 0
                            clic = .RbtGraph_Conduite
                        Case 1
                            clic = .RbtGraph_Battement
                        Case 2
                            clic = .RbtGraph_Jfd1
                        Case 3
                            clic = .RbtGraph_Jfd2
                        Case 4
                            clic = .RbtGraph_Jrap1
                        Case 5
                            clic = .RbtGraph_Jrap2
                        Case 6
                            clic = .RbtGraph_Gs1
                        Case 7
                            clic = .RbtGraph_Gs2
                        Case 8
                            clic = .RbtGraph_SigmaF1
                        Case 9
                            clic = .RbtGraph_SigmaF2
                        Case 10
                            clic = .RbtGraph_Interference
                    End Select

                    ' Checking the button chooses which graph the window shows. Its caption then
                    ' becomes the section heading.
                    clic.Checked = True


                    PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & clic.Text & "</b></font></p>"))
                    ' Repaints the active MDI child before any capture, so the screenshot shows
                    ' the newly selected graph.
                    MDIdenture.ActiveMdiChild.Refresh()

                    If frm_information.TreeView1.Nodes(NoItem).Nodes(0).Checked = True Then
                        ' Each child block sets the abscissa selection, copies the screen region
                        ' into Bmp and saves it. The file name joins page_, No_etage_train, _641,
                        ' NoItem and the child index: stage 2, NoItem 3, child 0 gives
                        ' page_2_64130.bmp. Backslashes are replaced by the platform separator
                        ' before saving.
                        frm_tolerance.Cbo_abcisse.Text = "température (RH0)"

                        ' CopyFromScreen reads whatever is on screen at that spot, so the
                        ' tolerance window must be visible and uncovered at this moment.
                        g.CopyFromScreen(point1, point2, 0, 0, taille)
                        Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_641" & NoItem & "0.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                        ' The tag's source matches the saved file name. Width 820 fixes the
                        ' displayed size in the report whatever the bitmap's pixel size.
                        PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_641" & NoItem & "0.bmp"" width=""820""></p>"))
                    End If

                    If frm_information.TreeView1.Nodes(NoItem).Nodes(1).Checked = True Then
                        frm_tolerance.Cbo_abcisse.Text = "température (RH50)"

                        g.CopyFromScreen(point1, point2, 0, 0, taille)
                        Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_641" & NoItem & "1.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                        PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_641" & NoItem & "1.bmp"" width=""820""></p>"))
                    End If

                    If frm_information.TreeView1.Nodes(NoItem).Nodes(2).Checked = True Then
                        frm_tolerance.Cbo_abcisse.Text = "température (RH100)"

                        g.CopyFromScreen(point1, point2, 0, 0, taille)
                        Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_641" & NoItem & "2.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                        PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_641" & NoItem & "2.bmp"" width=""820""></p>"))
                    End If

                    If frm_information.TreeView1.Nodes(NoItem).Nodes(3).Checked = True Then
                        frm_tolerance.Cbo_abcisse.Text = "humidité (T min)"

                        g.CopyFromScreen(point1, point2, 0, 0, taille)
                        Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_641" & NoItem & "3.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                        PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_641" & NoItem & "3.bmp"" width=""820""></p>"))
                    End If

                    If frm_information.TreeView1.Nodes(NoItem).Nodes(4).Checked = True Then
                        frm_tolerance.Cbo_abcisse.Text = "humidité (T 20)"

                        g.CopyFromScreen(point1, point2, 0, 0, taille)
                        Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_641" & NoItem & "4.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                        PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_641" & NoItem & "4.bmp"" width=""820""></p>"))
                    End If

                    If frm_information.TreeView1.Nodes(NoItem).Nodes(5).Checked = True Then
                        frm_tolerance.Cbo_abcisse.Text = "humidité (T max)"

                        g.CopyFromScreen(point1, point2, 0, 0, taille)
                        Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_641" & NoItem & "5.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                        PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_641" & NoItem & "5.bmp"" width=""820""></p>"))
                    End If

                    ' A horizontal rule closes each exported graph's section, whether or not any
                    ' of its children produced an image.
                    PrintLine(F, ("<hr align=""center"" noshade width=""100%"" size=""1"">"))

                End If

            Next NoItem

            '   choix du bouton radio épicycloidal
            If type_engrenage = "epicycloidal" Then
                ' Second pass in the other mode. The graph and child logic are the same as above,
                ' but the names use _642.
                frm_tolerance.RadioButton4_2.PerformClick()

                ' pour chaque écart individuel choisi dans les options de l'arbre
                For NoItem = 0 To 10

                    If frm_information.TreeView1.Nodes(NoItem).Checked = True Then
                        Select Case NoItem
                            Case 0
                                clic = .RbtGraph_Conduite
                            Case 1
                                clic = .RbtGraph_Battement
                            Case 2
                                clic = .RbtGraph_Jfd1
                            Case 3
                                clic = .RbtGraph_Jfd2
                            Case 4
                                clic = .RbtGraph_Jrap1
                            Case 5
                                clic = .RbtGraph_Jrap2
                            Case 6
                                clic = .RbtGraph_Gs1
                            Case 7
                                clic = .RbtGraph_Gs2
                            Case 8
                                clic = .RbtGraph_SigmaF1
                            Case 9
                                clic = .RbtGraph_SigmaF2
                            Case 10
                                clic = .RbtGraph_Interference
                        End Select

                        clic.Checked = True

                        PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & clic.Text & "</b></font></p>"))
                        MDIdenture.ActiveMdiChild.Refresh()

                        If frm_information.TreeView1.Nodes(NoItem).Nodes(0).Checked = True Then
                            frm_tolerance.Cbo_abcisse.Text = "température (RH0)"

                            g.CopyFromScreen(point1, point2, 0, 0, taille)
                            ' Same naming as the first pass but with _642: stage 2, NoItem 3,
                            ' child 0 gives page_2_64230.bmp.
                            Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_642" & NoItem & "0.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                            PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_642" & NoItem & "0.bmp"" width=""820""></p>"))
                        End If

                        If frm_information.TreeView1.Nodes(NoItem).Nodes(1).Checked = True Then
                            frm_tolerance.Cbo_abcisse.Text = "température (RH50)"

                            g.CopyFromScreen(point1, point2, 0, 0, taille)
                            Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_642" & NoItem & "1.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                            PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_642" & NoItem & "1.bmp"" width=""820""></p>"))
                        End If

                        If frm_information.TreeView1.Nodes(NoItem).Nodes(2).Checked = True Then
                            frm_tolerance.Cbo_abcisse.Text = "température (RH100)"

                            g.CopyFromScreen(point1, point2, 0, 0, taille)
                            Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_642" & NoItem & "2.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                            PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_642" & NoItem & "2.bmp"" width=""820""></p>"))
                        End If

                        If frm_information.TreeView1.Nodes(NoItem).Nodes(3).Checked = True Then
                            frm_tolerance.Cbo_abcisse.Text = "humidité (T min)"

                            g.CopyFromScreen(point1, point2, 0, 0, taille)
                            Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_642" & NoItem & "3.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                            PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_642" & NoItem & "3.bmp"" width=""820""></p>"))
                        End If

                        If frm_information.TreeView1.Nodes(NoItem).Nodes(4).Checked = True Then
                            frm_tolerance.Cbo_abcisse.Text = "humidité (T 20)"

                            g.CopyFromScreen(point1, point2, 0, 0, taille)
                            Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_642" & NoItem & "4.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                            PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_642" & NoItem & "4.bmp"" width=""820""></p>"))
                        End If

                        If frm_information.TreeView1.Nodes(NoItem).Nodes(5).Checked = True Then
                            frm_tolerance.Cbo_abcisse.Text = "humidité (T max)"

                            g.CopyFromScreen(point1, point2, 0, 0, taille)
                            Bmp.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_642" & NoItem & "5.bmp", "\", System.IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Bmp)
                            PrintLine(F, ("<p align=""center""><IMG SRC=""page_" & No_etage_train & "_642" & NoItem & "5.bmp"" width=""820""></p>"))
                        End If

                        PrintLine(F, ("<hr align=""center"" noshade width=""100%"" size=""1"">"))

                    End If

                Next NoItem
            End If
            ' The graphics object and bitmap were reused for every capture and are released only
            ' after both passes.
            g.Dispose()
            Bmp.Dispose()
        End With

    End Sub


#End Region

#Region "  Trace engrenement"


    ''' <summary>
    ''' Shows the meshing trace through the menu handler, captures it, and appends its name and
    ''' picture to rapport.htm.
    ''' </summary>
    Public Sub HTML_affichage_trace_engrenement()

        '---------------------------------------------------------------------------------------
        ' impression de la trace de la géométrie avec les choix actuels de tolérances
        '---------------------------------------------------------------------------------------

        MDIdenture.mnuTraceElement(MDIdenture.ToolStripButtonAccueilTraceEngrenement, New System.EventArgs)

        ' appel du sub créant une image .bmp de la fenêtre frm_tracage dans DOCS\print\image.bmp
        Call HTML_creation_image()
        ' Copied under its own name because each later capture rewrites image.bmp, while the
        ' report keeps pointing to engren.bmp.
        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\engren.bmp")

        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
        ' FreeFile returns an unused file number and stores it in the shared F, the same variable
        ' the tolerance-graph routine writes through.
        F = FreeFile()
        ' Append mode keeps the sections already in rapport.htm and adds this one at the end.
        FileOpen(F, FileFichier, OpenMode.Append)

        PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_tracage.nom_epure.Text & "</u></b></font></p>"))
        ' Height 200 fixes the displayed size, and the width follows the image's proportions.
        PrintLine(F, ("<p align=""center""><IMG SRC=""engren.bmp"" height=""200""></p>"))
        PrintLine(F, ("<hr align=""center"" noshade width=""100%"" size=""1"">"))
        PrintLine(F, ("<p> </p>"))
        ' PrintLine with only the file number writes an empty line.
        PrintLine(F)

        ' Closing here flushes the section, so the next routine can reopen the file in append
        ' mode.
        FileClose(F)


    End Sub
#End Region

#Region "  Trace tolérance milieu et maxi"

    ''' <summary>
    ''' Does nothing for conical gears. Otherwise it loads the tolerance trace, selects
    ''' RadioButton31, 34 and 37, captures the trace as trace_milieu.bmp and appends its section to
    ''' rapport.htm.
    ''' </summary>
    Public Sub HTML_affichage_trace_milieu()

        '--- pas de trace pour les engrenages coniques
        If type_engrenage <> "conique" Then

            '--- Charge la table de tolérance sans l'afficher
            Call MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New System.EventArgs)

            '   Onglet milieu de tolérance
            frm_tracage.RadioButton31.Checked = True
            ' RadioButton34 and RadioButton37 are set in both the mid and the maximum trace, and
            ' their captions are printed under the heading, so both images use the same display
            ' choices.
            frm_tracage.RadioButton34.Checked = True
            frm_tracage.RadioButton37.Checked = True

            '----- creation image de la trace 
            Call HTML_creation_image()

            ' Copied before the report file is reopened, since every capture shares image.bmp.
            FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\trace_milieu.bmp")

            FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
            F = FreeFile()
            FileOpen(F, FileFichier, OpenMode.Append)

            ' The heading comes from CheckBox25 on frm_information. The second line gives the
            ' captions of the two radio buttons set above.
            PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox25.Text & "</u></b></font></p>"))
            PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>"))
            PrintLine(F, ("<p align=""center""><IMG SRC=""trace_milieu.bmp"" height=""200""></p>"))

            PrintLine(F, ("<hr align=""center"" noshade width=""100%"" size=""1"">"))
            PrintLine(F, ("<p> </p>"))
            PrintLine(F)

            FileClose(F)
        End If

    End Sub

    ''' <summary>
    ''' Same as HTML_affichage_trace_milieu, except that RadioButton33 replaces RadioButton31, the
    ''' image is kept as trace_maxi.bmp and the heading comes from CheckBox26.
    ''' </summary>
    Public Sub HTML_affichage_trace_maxi()

        '--- pas de trace pour les engrenages coniques
        If type_engrenage <> "conique" Then

            '--- Charge la table de tolérance sans l'afficher
            Call MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New System.EventArgs)

            '   Onglet maxi de tolérance
            frm_tracage.RadioButton33.Checked = True
            frm_tracage.RadioButton34.Checked = True
            frm_tracage.RadioButton37.Checked = True
            Call HTML_creation_image()

            ' Kept under its own name because the next capture overwrites image.bmp.
            FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\trace_maxi.bmp")

            FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
            F = FreeFile()
            FileOpen(F, FileFichier, OpenMode.Append)

            PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox26.Text & "</u></b></font></p>"))
            PrintLine(F, ("<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>"))
            PrintLine(F, ("<p align=""center""><IMG SRC=""trace_maxi.bmp"" height=""200""></p>"))

            PrintLine(F, ("<hr align=""center"" noshade width=""100%"" size=""1"">"))
            PrintLine(F, ("<p> </p>"))
            PrintLine(F)

            ' Closed so later report sections can reopen rapport.htm in append mode.
            FileClose(F)

        End If

    End Sub

#End Region


#End Region

End Module
