' Builds an HTML report of the gear design. For each view ticked on frm_information, it switches
' the main MDI window to that view, captures the view's screen area into a bitmap file and appends
' an HTML section for that picture to DOCS\print\rapport.htm. One bitmap and one Graphics object
' are sized once from frm1_pignon and reused for every screen capture. The tracing views are
' different: HTML_creation_image draws them, and the result is copied out of DOCS\print\image.bmp.
' The file number F stays open from FileOpen to the FileClose at the very end, so every section is
' written between those two calls. Every image name carries No_etage_train and a section code, and
' the "epicycloidal" gear type gets extra pictures and sections that the other types never get.
Imports System.Drawing.Imaging

Partial Module fichiers

    ''' <summary>
    ''' Runs the check-box sections in a fixed order: CheckBox11, 12, 13, 10, 14, 15, 30, 51, 52,
    ''' 53, 20 and then 40, so the report lists the pictures in that order whatever order they were
    ''' ticked in. A section whose box is not ticked changes nothing on screen. Each section that
    ''' turns a background white sets it back to MDIdenture.BackColor before the next section
    ''' starts.
    ''' </summary>
    Public Sub HTML_affichage_PrintForm()

        ' The information zone is hidden once for the whole run. Only the CheckBox23 captures hide
        ' it again, after each radio change, so those pictures are taken with it hidden.
        MDIdenture.zone_information.Visible = False

        'dernier onglet reference
        If MDIdenture.Button000.Text = "<<" Then
            ' The menu-train handler is called directly with no sender, and only when Button000's
            ' caption is "<<". The capture origin below reads TableLayoutPanel_001.Width, so any
            ' layout change this call makes must happen before that line runs.
            Call MDIdenture.Afficher_Cacher_MenuTrain(Nothing, New EventArgs())
        End If

        ' Scale factor that turns form and window measures into screen pixels. For example,
        ' taille_ecran = 1920 with a working area 1600 pixels wide gives 1920 / 1600 = 1.2. When
        ' the two values are equal the scale is 1 and no scaling takes place.
        echelle_ecran = taille_ecran / Screen.PrimaryScreen.WorkingArea.Width
        ' Margin in pixels, used in two ways. It is subtracted after scaling from the capture
        ' size, but added before scaling to the capture origin. With scale 1.2 the origin
        ' therefore moves by 15 × 1.2 = 18 pixels, while the size shrinks by only 15.
        marge_ecran = 15

        With frm1_pignon
            ' Capture size passed to every CopyFromScreen call. With frm1_pignon 1000 × 700 and
            ' scale 1.2, it is 1000 × 1.2 − 15 = 1185 by 700 × 1.2 − 15 = 825. Because it equals
            ' the bitmap size, each capture overwrites the whole bitmap, and no pixels from an
            ' earlier view remain.
            Dim ClientSize As New Size(.Width * echelle_ecran - marge_ecran, .Height * echelle_ecran - marge_ecran)
            ' Built from the same expressions as the capture size, and both round the values to
            ' integers the same way, so the bitmap and the copied area match. A width or height
            ' that comes out as zero or below makes the Bitmap constructor throw before the report
            ' file is opened.
            Dim bm As New Bitmap(CInt(.Width * echelle_ecran - marge_ecran), CInt(.Height * echelle_ecran - marge_ecran))
            Dim g As Graphics = Graphics.FromImage(bm)
            ' Screen X of the capture origin: the left edge of MDIdenture plus the width of
            ' TableLayoutPanel_001 plus the margin, all scaled. For example, Left = 0, panel width
            ' = 200, margin 15 and scale 1.2 give (15 + 0 + 200) × 1.2 = 258.
            point1 = (marge_ecran + MDIdenture.Left + MDIdenture.TableLayoutPanel_001.Width) * echelle_ecran
            ' Screen Y of the capture origin. It skips the tab control height and its tab item
            ' height below the top of MDIdenture, so the tab strip is left out of the pictures.
            ' Example: Top 0, control height 60, item height 20, margin 15 and scale 1 give 95.
            point2 = (marge_ecran + MDIdenture.Top + MDIdenture.TabControlMenu1.Height + MDIdenture.TabControlMenu1.ItemSize.Height) * echelle_ecran

            ' The report and every image are written to the same DOCS\print folder. The IMG tags
            ' use bare file names, so the HTML finds the pictures only while they stay beside
            ' rapport.htm.
            FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
            ' FreeFile returns the next unused file number, which is kept in F. F is still used
            ' after the With block ends, in the CheckBox40 section, and is released only by
            ' FileClose. Append mode places each call's sections after whatever the report already
            ' holds, and the stage number in the image names keeps the pictures of different
            ' stages apart.
            F = FreeFile()
            'Ouverture du fichier or creation si inexistant
            FileOpen(F, FileFichier, OpenMode.Append)


            ' Pattern shared by most sections below: show the view, whiten its background,
            ' repaint, capture, save the numbered bitmap, then write a title line, a subtitle
            ' line, the image and a horizontal rule. Last, the background is set back. The title
            ' is always the stage reference and gear type taken from MDIdenture's labels.
            If frm_information.CheckBox11.CheckState = CheckState.Checked Then

                ' The lines that follow act on ActiveMdiChild. They rely on this handler, called
                ' with no sender, having made the requested view the active child.
                Call MDIdenture.mnuAffichGeoElement1(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White
                ' Refresh paints the white background and the new contents before CopyFromScreen
                ' copies the screen pixels. Without it, the previous screen may be captured. Under
                ' Mono Refresh paints only the form itself: DoEvents lets its controls paint too.
                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                ' Copies the rectangle at (point1, point2) of size ClientSize from the screen into
                ' the bitmap at (0, 0). These are screen pixels, so any window lying over that
                ' area at this moment ends up in the picture.
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                ' Section code 11 gives a file such as page_2_11.bmp for stage 2. The backslashes
                ' are replaced by the platform's separator character, and the file is saved in BMP
                ' format. A file of the same name from an earlier run is overwritten, while the
                ' HTML keeps appending new references to it.
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_11.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilPignon.Text & "</b></font></p>")
                ' The IMG width of 820 only scales the display in the browser; the saved bitmap
                ' keeps its captured size.
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_11.bmp"" width=""820""></p>")
                ' A thin full-width rule closes each picture block so that consecutive sections
                ' stay visually apart in the report.
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                ' The background is set to MDIdenture's own BackColor rather than to a value saved
                ' before it was whitened.
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor
            End If

            ' Section code 12 follows the same steps as code 11, with ToolStripButtonAccueilRoue's
            ' text as the subtitle.
            If frm_information.CheckBox12.CheckState = CheckState.Checked Then

                Call MDIdenture.mnuAffichGeoElement2(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_12.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilRoue.Text & "</b></font></p>")
                PrintLine(F, " <p align=""center""><IMG SRC=""page_" & No_etage_train & "_12.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor
            End If

            If frm_information.CheckBox13.CheckState = CheckState.Checked Then
                ' Code 13 is produced only for the "epicycloidal" type. With any other type,
                ' ticking CheckBox13 adds nothing to the report.
                If type_engrenage = "epicycloidal" Then
                    Call MDIdenture.mnuAffichGeoElement3(Nothing, New EventArgs())
                    MDIdenture.ActiveMdiChild.BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_13.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                    'ouverture
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                    'reference
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilCouronne.Text & "</b></font></p>")
                    PrintLine(F, " <p align=""center""><IMG SRC=""page_" & No_etage_train & "_13.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                    MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor
                End If
            End If

            ' Code 10 is written after codes 11 to 13, so this picture follows them in the report
            ' even though its number is lower.
            If frm_information.CheckBox10.CheckState = CheckState.Checked Then

                Call MDIdenture.mnuAffichGeoCarter(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_10.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilCarter.Text & "</b></font></p>")
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_10.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor
            End If


            If frm_information.CheckBox14.CheckState = CheckState.Checked Then

                ' This section can yield two pictures under the same subtitle: _141 after
                ' RadioButton1 and, for "epicycloidal" only, _142 after RadioButton2.
                Call MDIdenture.mnuAffichEngrenement(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                ' PerformClick raises the radio button's Click as a user click would. The view
                ' must be drawn in this mode before the Refresh and capture below, so the click
                ' has to come first.
                frm_analyse.RadioButton1.PerformClick()

                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_141.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilEngrenement.Text & "</b></font></p>")
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_141.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                ' The second meshing picture reuses the white background set above. That
                ' background is restored only after this block, so both captures share it.
                If type_engrenage = "epicycloidal" Then

                    ' Switches frm_analyse to its second mode, and the repaint and capture that
                    ' follow take the view in that state. The picture is saved as _142.
                    frm_analyse.RadioButton2.PerformClick()

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_142.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                    'ouverture
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                    'reference
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilEngrenement.Text & "</b></font></p>")
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_142.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                End If

                ' One restore covers both meshing pictures, whether one or two were taken.
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor
            End If

            ' Code 15 follows the same pattern as code 11, with ToolStripButtonAccueilResistance's
            ' text as the subtitle.
            If frm_information.CheckBox15.CheckState = CheckState.Checked Then

                Call MDIdenture.mnuAffichResistance(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_15.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilResistance.Text & "</b></font></p>")
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_15.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor
            End If

            ' The control section writes its title and subtitle only once. The sub-pictures 31 to
            ' 35 that follow add just an image and a rule each, with no heading of their own. If
            ' none of CheckBox31 to 35 is ticked, the report gets a heading with no picture under
            ' it.
            If frm_information.CheckBox30.CheckState = CheckState.Checked Then

                Call MDIdenture.mnuAffichGeoControle(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilControle.Text & "</b></font></p>")

                If frm_information.CheckBox31.CheckState = CheckState.Checked Then
                    ' Selecting the tab brings that page to the front. The tab page has its own
                    ' BackColor, so it is whitened too in addition to the child form.
                    frm_controle.TabControl1.SelectedIndex = 0
                    frm_controle.TabControl1.TabPages(0).BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_31.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_31.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                End If

                ' Tab index 1 gives picture _32; the steps are the same as for tab 0.
                If frm_information.CheckBox32.CheckState = CheckState.Checked Then
                    frm_controle.TabControl1.SelectedIndex = 1
                    frm_controle.TabControl1.TabPages(1).BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_32.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_32.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                End If

                ' Tab index 2 gives picture _33.
                If frm_information.CheckBox33.CheckState = CheckState.Checked Then
                    frm_controle.TabControl1.SelectedIndex = 2
                    frm_controle.TabControl1.TabPages(2).BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_33.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_33.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                End If

                If frm_information.CheckBox34.CheckState = CheckState.Checked Then
                    ' Tab index 3 serves CheckBox34 only for "epicycloidal". For the other types
                    ' CheckBox35 uses that same index below, and the epicycloidal CheckBox35
                    ' picture comes from tab 4.
                    If type_engrenage = "epicycloidal" Then
                        frm_controle.TabControl1.SelectedIndex = 3
                        frm_controle.TabControl1.TabPages(3).BackColor = Color.White

                        MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                        g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                        bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_34.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_34.bmp"" width=""820""></p>")
                        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                    End If

                End If

                If frm_information.CheckBox35.CheckState = CheckState.Checked Then
                    ' Maps the gear type to the tab for picture _35: "exter", "inter", "roue-vis",
                    ' "cremaillere" and "gauche" use tab 3, and "epicycloidal" uses tab 4. For any
                    ' other value no tab is selected and nothing is whitened, so the capture shows
                    ' whichever tab is current.
                    Select Case type_engrenage
                        Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                            frm_controle.TabControl1.SelectedIndex = 3
                            frm_controle.TabControl1.TabPages(3).BackColor = Color.White

                        Case "epicycloidal"
                            frm_controle.TabControl1.SelectedIndex = 4
                            frm_controle.TabControl1.TabPages(4).BackColor = Color.White
                    End Select

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_35.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_35.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                End If

                ' Tab pages 0 to 3 are set back even if their boxes were not ticked. Page 4 is
                ' touched only for "epicycloidal", the only case in which it was whitened above.
                frm_controle.TabControl1.TabPages(0).BackColor = MDIdenture.BackColor
                frm_controle.TabControl1.TabPages(1).BackColor = MDIdenture.BackColor
                frm_controle.TabControl1.TabPages(2).BackColor = MDIdenture.BackColor
                frm_controle.TabControl1.TabPages(3).BackColor = MDIdenture.BackColor
                If type_engrenage = "epicycloidal" Then frm_controle.TabControl1.TabPages(4).BackColor = MDIdenture.BackColor
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor

            End If

            If frm_information.CheckBox51.CheckState = CheckState.Checked Then

                ' The mould handler receives the menu item as its sender, unlike the other view
                ' handlers, which get Nothing. The same item's Text becomes this section's
                ' subtitle. Codes 51, 52 and 53 pass Moule1, Moule2 and Moule3 and select tabs 0,
                ' 1 and 2.
                Call MDIdenture.mnuAffichMoule(MDIdenture.ToolStripMenuOutilsMoule1, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                ' The tab is selected and whitened after the mould view is shown, so these
                ' settings apply to the frm_moule shown by the handler call just above.
                frm_moule.TabControl1.SelectedIndex = 0
                frm_moule.TabControl1.TabPages(0).BackColor = Color.White

                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_51.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripMenuOutilsMoule1.Text & "</b></font></p>")
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_51.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                ' The tab page is restored before the form, matching the order in which both were
                ' whitened.
                frm_moule.TabControl1.TabPages(0).BackColor = MDIdenture.BackColor
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor


            End If

            If frm_information.CheckBox52.CheckState = CheckState.Checked Then

                ' Same steps as code 51, with ToolStripMenuOutilsMoule2 and tab 1; the picture is
                ' saved as _52.
                Call MDIdenture.mnuAffichMoule(MDIdenture.ToolStripMenuOutilsMoule2, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White

                frm_moule.TabControl1.SelectedIndex = 1
                frm_moule.TabControl1.TabPages(1).BackColor = Color.White

                MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_52.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripMenuOutilsMoule2.Text & "</b></font></p>")
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_52.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                frm_moule.TabControl1.TabPages(1).BackColor = MDIdenture.BackColor
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor

            End If

            If frm_information.CheckBox53.CheckState = CheckState.Checked Then
                ' Code 53 is produced only for "epicycloidal"; otherwise CheckBox53 is ignored.
                If type_engrenage = "epicycloidal" Then

                    Call MDIdenture.mnuAffichMoule(MDIdenture.ToolStripMenuOutilsMoule3, New EventArgs())
                    MDIdenture.ActiveMdiChild.BackColor = Color.White

                    frm_moule.TabControl1.SelectedIndex = 2
                    frm_moule.TabControl1.TabPages(2).BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_53.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                    'ouverture
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                    'reference
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripMenuOutilsMoule3.Text & "</b></font></p>")
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_53.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                    frm_moule.TabControl1.TabPages(2).BackColor = MDIdenture.BackColor
                    MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor

                End If
            End If


            If frm_information.CheckBox20.CheckState = CheckState.Checked Then

                ' The tolerance form is set to its first mode before the view is shown, and the
                ' later CheckBox23 pictures of this mode end in 1. This Refresh has no DoEvents
                ' and comes before the handler call; the captures below repaint again before
                ' copying.
                frm_tolerance.RadioButton3_1.PerformClick()

                MDIdenture.ActiveMdiChild.Refresh()
                Call MDIdenture.mnuAffichTolerance(Nothing, New EventArgs())
                MDIdenture.ActiveMdiChild.BackColor = Color.White
                'ouverture
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilTolerance.Text & "</b></font></p>")

                ' For the tolerance tabs, the subtitle is the tab page's own text, written after
                ' the picture is saved. Picture _21 comes from tab 0 and _22 from tab 1.
                If frm_information.CheckBox21.CheckState = CheckState.Checked Then
                    frm_tolerance.TabControl1.SelectedIndex = 0
                    frm_tolerance.TabControl1.TabPages(0).BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_21.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.TabControl1.TabPages(0).Text & "</b></font></p>")
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_21.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
                End If

                If frm_information.CheckBox22.CheckState = CheckState.Checked Then
                    frm_tolerance.TabControl1.SelectedIndex = 1
                    frm_tolerance.TabControl1.TabPages(1).BackColor = Color.White

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_22.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.TabControl1.TabPages(1).Text & "</b></font></p>")
                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_22.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                End If

                If frm_information.CheckBox23.CheckState = CheckState.Checked Then
                    frm_tolerance.TabControl1.SelectedIndex = 2
                    frm_tolerance.TabControl1.TabPages(2).BackColor = Color.White

                    ' Here the tab text is written before the pictures. Three images follow it,
                    ' and the rule comes only after the third, so the three temperature variants
                    ' appear as one block.
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.TabControl1.TabPages(2).Text & "</b></font></p>")

                    ' Each radio change is followed by hiding the information zone, so every
                    ' capture is taken with the zone hidden whatever the change did to it.
                    frm_tolerance.Rbt_Tamb_RH50.Checked = True
                    MDIdenture.zone_information.Visible = False

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    ' Name pattern 23, then the temperature choice (1 Tamb, 2 Tmin, 3 Tmax), then
                    ' the mode (1 RadioButton3_1, 2 RadioButton3_2). For example, _2321 is Tmin in
                    ' the first mode.
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_2311.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_2311.bmp"" width=""820""></p>")

                    frm_tolerance.Rbt_Tmin_RH50.Checked = True
                    MDIdenture.zone_information.Visible = False

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_2321.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_2321.bmp"" width=""820""></p>")

                    frm_tolerance.Rbt_Tmax_RH50.Checked = True
                    MDIdenture.zone_information.Visible = False

                    MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                    g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                    bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_2331.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_2331.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")


                    ' For "epicycloidal" the same three temperature pictures are taken again in
                    ' the second mode. This adds a second heading and the files _2312, _2322 and
                    ' _2332.
                    If type_engrenage = "epicycloidal" Then

                        ' Switching the mode may change which tab is current, so tab 2 is selected
                        ' and whitened again before its text is written.
                        frm_tolerance.RadioButton3_2.PerformClick()
                        MDIdenture.ActiveMdiChild.Refresh()

                        frm_tolerance.TabControl1.SelectedIndex = 2
                        frm_tolerance.TabControl1.TabPages(2).BackColor = Color.White

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & frm_tolerance.TabControl1.TabPages(2).Text & "</b></font></p>")

                        frm_tolerance.Rbt_Tamb_RH50.Checked = True
                        MDIdenture.zone_information.Visible = False

                        MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                        g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                        bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_2312.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_2312.bmp"" width=""820""></p>")

                        frm_tolerance.Rbt_Tmin_RH50.Checked = True
                        MDIdenture.zone_information.Visible = False

                        MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                        g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                        bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_2322.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_2322.bmp"" width=""820""></p>")

                        frm_tolerance.Rbt_Tmax_RH50.Checked = True
                        MDIdenture.zone_information.Visible = False

                        MDIdenture.ActiveMdiChild.Refresh() : Application.DoEvents()
                        g.CopyFromScreen(point1, point2, 0, 0, ClientSize)
                        bm.Save(Replace(My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_2332.bmp", "\", System.IO.Path.DirectorySeparatorChar), ImageFormat.Bmp)

                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_2332.bmp"" width=""820""></p>")
                        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                    End If

                End If

                If frm_information.CheckBox24.CheckState = CheckState.Checked Then
                    ' Runs with the report file still open and the tolerance backgrounds still
                    ' white. The restores below happen only after it returns.
                    HTML_affichage_graphiques_tolerances()
                End If

                ' All four tolerance tab pages and the child form are restored before the tracing
                ' sections, which do not capture the screen.
                frm_tolerance.TabControl1.TabPages(0).BackColor = MDIdenture.BackColor
                frm_tolerance.TabControl1.TabPages(1).BackColor = MDIdenture.BackColor
                frm_tolerance.TabControl1.TabPages(2).BackColor = MDIdenture.BackColor
                frm_tolerance.TabControl1.TabPages(3).BackColor = MDIdenture.BackColor
                MDIdenture.ActiveMdiChild.BackColor = MDIdenture.BackColor

                If frm_information.CheckBox25.CheckState = CheckState.Checked Then
                    ' The three tracing sections, CheckBox25, 26 and 27, differ only in the first
                    ' radio button they set: RadioButton31, RadioButton33 or RadioButton32. Each
                    ' opens the trace view through this handler, with the menu item as sender. The
                    ' codes are 251/252, 261/262 and 271/272.
                    Call MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New EventArgs())

                    frm_tracage.RadioButton31.Checked = True
                    frm_tracage.RadioButton34.Checked = True
                    frm_tracage.RadioButton37.Checked = True
                    ' The radio options are set before the click on RadioButton01. The click then
                    ' produces the first trace picture under those options.
                    frm_tracage.RadioButton01.PerformClick()

                    MDIdenture.ActiveMdiChild.Refresh()

                    ' These pictures are not taken with CopyFromScreen. HTML_creation_image leaves
                    ' its result in DOCS\print\image.bmp, and each later call reuses that name, so
                    ' the file is copied at once to its own page_<stage>_251.bmp. This path keeps
                    ' its backslashes, unlike the captured files.
                    Call HTML_creation_image()
                    FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_251.bmp")

                    ' In the tracing sections the title is the check box's own text, and the
                    ' subtitle joins the texts of RadioButton34 and RadioButton37, the options set
                    ' above.
                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox25.Text & "</u></b></font></p>")

                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>")

                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_251.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")


                    If type_engrenage = "epicycloidal" Then

                        ' The second trace picture is made after a click on RadioButton02, keeping
                        ' the same three options, and is copied as _252.
                        frm_tracage.RadioButton02.PerformClick()

                        MDIdenture.ActiveMdiChild.Refresh()

                        Call HTML_creation_image()
                        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_252.bmp")

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox25.Text & "</u></b></font></p>")

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>")

                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_252.bmp"" width=""820""></p>")
                        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                    End If
                End If

                If frm_information.CheckBox26.CheckState = CheckState.Checked Then
                    Call MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New EventArgs())

                    ' RadioButton33 replaces RadioButton31 here; all other steps match the
                    ' CheckBox25 section, with codes 261 and 262.
                    frm_tracage.RadioButton33.Checked = True
                    frm_tracage.RadioButton34.Checked = True
                    frm_tracage.RadioButton37.Checked = True
                    frm_tracage.RadioButton01.PerformClick()

                    MDIdenture.ActiveMdiChild.Refresh()

                    Call HTML_creation_image()
                    FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_261.bmp")

                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox26.Text & "</u></b></font></p>")

                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>")

                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_261.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                    If type_engrenage = "epicycloidal" Then

                        frm_tracage.RadioButton02.PerformClick()

                        MDIdenture.ActiveMdiChild.Refresh()

                        Call HTML_creation_image()
                        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_262.bmp")

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox26.Text & "</u></b></font></p>")

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>")

                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_262.bmp"" width=""820""></p>")
                        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                    End If
                End If

                If frm_information.CheckBox27.CheckState = CheckState.Checked Then
                    Call MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New EventArgs())

                    ' RadioButton32 is the option set here; the codes are 271 and 272.
                    frm_tracage.RadioButton32.Checked = True
                    frm_tracage.RadioButton34.Checked = True
                    frm_tracage.RadioButton37.Checked = True
                    frm_tracage.RadioButton01.PerformClick()

                    MDIdenture.ActiveMdiChild.Refresh()

                    Call HTML_creation_image()
                    FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_271.bmp")

                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox27.Text & "</u></b></font></p>")

                    PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>")

                    PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_271.bmp"" width=""820""></p>")
                    PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

                    If type_engrenage = "epicycloidal" Then
                        frm_tracage.RadioButton02.PerformClick()

                        MDIdenture.ActiveMdiChild.Refresh()

                        Call HTML_creation_image()
                        FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_272.bmp")

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & frm_information.CheckBox27.Text & "</u></b></font></p>")

                        PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2"">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & "</font></p>")

                        PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_272.bmp"" width=""820""></p>")
                        PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")


                    End If
                End If

            End If

            ' The bitmap and Graphics are released here. The CheckBox40 section below relies only
            ' on HTML_creation_image and needs neither.
            g.Dispose()
            bm.Dispose()
        End With

        If frm_information.CheckBox40.CheckState = CheckState.Checked Then
            ' The element-tracing section uses mnuTraceElement with the toolbar button as sender,
            ' and takes its first picture after RadioButton01. Its subtitle reuses
            ' ToolStripButtonAccueilEngrenement's text, as the meshing section does.
            Call MDIdenture.mnuTraceElement(MDIdenture.ToolStripButtonAccueilTraceEngrenement, New EventArgs())

            frm_tracage.RadioButton01.PerformClick()

            MDIdenture.ActiveMdiChild.Refresh()

            ' The same image.bmp hand-off as in the tracing sections: the picture is copied to
            ' _401, or to _402 in the epicycloidal block below, before any later call can replace
            ' it.
            Call HTML_creation_image()
            FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_401.bmp")

            'reference
            PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
            PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilEngrenement.Text & "</b></font></p>")
            PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_401.bmp"" width=""820""></p>")
            PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")
            ' Only "epicycloidal" gets the second element-tracing picture, taken after
            ' RadioButton02 and copied as _402.
            If type_engrenage = "epicycloidal" Then

                frm_tracage.RadioButton02.PerformClick()

                MDIdenture.ActiveMdiChild.Refresh()

                Call HTML_creation_image()
                FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\page_" & No_etage_train & "_402.bmp")

                'reference
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b><u>" & MDIdenture.aff1_reference_etage.Text & " - " & MDIdenture.aff1_type_engrenage.Text & "</u></b></font></p>")
                PrintLine(F, "<p align=""left""><font face=""Arial,Helvetica,sans-serif"" size=""2""><b>" & MDIdenture.ToolStripButtonAccueilEngrenement.Text & "</b></font></p>")
                PrintLine(F, "<p align=""center""><IMG SRC=""page_" & No_etage_train & "_402.bmp"" width=""820""></p>")
                PrintLine(F, "<hr align=""center"" noshade width=""100%"" size=""1"">")

            End If
        End If

        ' Closing F writes out every line appended above. Before this call, rapport.htm may not
        ' yet hold all the lines written during this run.
        FileClose(F)

    End Sub

End Module
