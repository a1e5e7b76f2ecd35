' Handles the main MDI form's menu and toolbar clicks that change file setup or open helper
' windows. Inserting a stage first does a full save, then copies per-stage temp files one slot up,
' from the highest slot down. It then raises the stage counter, saves again and reloads the
' combined temp file. The other handlers read the shared type_engrenage to pick between opening a
' panel of frm_outils_divers, forwarding to whichever of frm1_pignon, frm2_roue or frm3_roue is
' the active child, or showing message 6130. The report handler writes the opening HTML tags,
' calls a section helper and then appends the closing tags.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

#Region "ACTIONS DIVERSES DE CONFIGURATION DES FICHIERS"

#Region "AGRANDISSEMENT NOMBRE ETAGE"
    ''' <summary>
    ''' The six menu items choose where the new stage goes: item 111 copies 5→6, 4→5, 3→4, 2→3 and
    ''' 1→2, and item 211 stops at 2→3. Each later item stops one step earlier, and item 611 copies
    ''' nothing. Copying from the top slot down means each file is read before it is overwritten.
    ''' The chosen slot's own file is not cleared, so it keeps its previous contents.
    ''' </summary>
    Private Sub InsererEtage(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem111.Click, ToolStripMenuItem211.Click, ToolStripMenuItem311.Click, _
        ToolStripMenuItem411.Click, ToolStripMenuItem511.Click, ToolStripMenuItem611.Click
        ' Six stages is the ceiling, so a full train gets only the information message, and no
        ' file is saved or copied.
        If nb_etage >= 6 Then
            message = texte_objets(6290)
            MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
        Else
            ' The full save runs before any stage file is read, so the copies below see whatever
            ' this save wrote.
            Call SaveFile_Fichier_complet_V6()

            ' sender.name is resolved at run time, which Option Strict Off allows, and it is
            ' matched against each menu item's Name.
            Select Case sender.name
                Case ToolStripMenuItem111.Name
                    ' Each copy sets No_etage_train to the source stage before loading and to the
                    ' next stage before saving, so the loaded data is written under the higher
                    ' slot's label and file name.
                    No_etage_train = "etage_5"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_6"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_4"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_5"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_3"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_4"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_2"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_3"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_1"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_2"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")

                ' Stage 1 is left in place here; the shift starts at stage 2.
                Case ToolStripMenuItem211.Name
                    No_etage_train = "etage_5"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_6"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_4"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_5"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_3"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_4"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_2"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_3"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")

                Case ToolStripMenuItem311.Name
                    No_etage_train = "etage_5"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_6"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_4"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_5"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_3"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_4"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                Case ToolStripMenuItem411.Name
                    No_etage_train = "etage_5"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_6"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")

                    No_etage_train = "etage_4"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_5"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                Case ToolStripMenuItem511.Name
                    No_etage_train = "etage_5"
                    Call OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                    No_etage_train = "etage_6"
                    Call SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")

                ' Inserting at position 6 moves no files. Only the counter and the save/reload
                ' below run.
                Case ToolStripMenuItem611.Name
            End Select
            ' The guard above checks nb_etage, while this control is capped on its own, so a value
            ' already at 6 is never pushed to 7.
            If NumUpDownNbEtage.Value < 6 Then
                NumUpDownNbEtage.Value = NumUpDownNbEtage.Value + 1
            End If

            ' A second full save and a reload from the etage_all temp file for the open program
            ' NoLogicielOuvert follow the renumbering.
            Call SaveFile_Fichier_complet_V6()
            Call OpenFile_Fichier_complet_V6(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp")

        End If
    End Sub
#End Region

    ''' <summary>
    ''' Hover feedback: the label turns orange with a hand cursor while the mouse is over it, and
    ''' MouseLeave restores NavajoWhite and the default cursor.
    ''' </summary>
    Private Sub Label000_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label000.MouseMove
        Label000.BackColor = Color.Orange
        Label000.Cursor = Cursors.Hand
    End Sub

    Private Sub Label000_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label000.MouseLeave
        Label000.BackColor = Color.NavajoWhite
        Label000.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The click goes only to the child form that is currently active; if none of the three forms
    ''' is active, nothing happens.
    ''' </summary>
    Private Sub ModificationHauteurDent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAccueilHauteurDent.Click

        If Me.ActiveMdiChild Is frm1_pignon Then frm1_pignon.AfficherBoiteHauteurDent(Nothing, New System.EventArgs())
        If Me.ActiveMdiChild Is frm2_roue Then frm2_roue.AfficherBoiteHauteurDent(Nothing, New System.EventArgs())
        If Me.ActiveMdiChild Is frm3_roue Then frm3_roue.AfficherBoiteHauteurDent(Nothing, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Closing frm_outils_divers first means the panel is loaded again before it is shown. Conical
    ''' and epicyclic gears get message 6130, and any type_engrenage not listed does nothing after
    ''' the close.
    ''' </summary>
    Private Sub AffichageCalculsParticuliers(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAccueilCalculsPartic.Click
        Call frm_outils_divers.Close()

        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                Call frm_outils_divers.load_calculs_particuliers()
                Call frm_outils_divers.Show()
                Call frm_outils_divers.BringToFront()

            Case "conique", "epicycloidal"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)

        End Select
    End Sub
    ''' <summary>
    ''' Every listed type except conique forwards the request to the active child form, and conique
    ''' shows message 6130 instead.
    ''' </summary>
    Private Sub AffichageRayonPiedMaxi(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAccueilRayon_pied.Click

        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                If Me.ActiveMdiChild Is frm1_pignon Then frm1_pignon.AfficherBoiteRfMaxi()
                If Me.ActiveMdiChild Is frm2_roue Then frm2_roue.AfficherBoiteRfMaxi()
                If Me.ActiveMdiChild Is frm3_roue Then frm3_roue.AfficherBoiteRfMaxi()

            Case "conique"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)

        End Select

    End Sub
    ''' <summary>
    ''' Only external and internal gears load the gs optimisation panel, and the other listed types
    ''' show message 6130.
    ''' </summary>
    Private Sub AffichageOptimisation_gs(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonAccueilOptionOpti_gs.Click
        Call frm_outils_divers.Close()

        Select Case type_engrenage
            Case "exter", "inter"
                Call frm_outils_divers.load_optimisation_gs_max()
                Call frm_outils_divers.Show()
                Call frm_outils_divers.BringToFront()

            Case "conique", "gauche", "roue-vis", "cremaillere", "epicycloidal"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
        End Select
        ' This focus call runs after every branch, including the message branch, where the window
        ' was closed just above.
        Call frm_outils_divers.frame_optimisation_gs_max.Focus()
    End Sub

    ''' <summary>
    ''' The body matches AffichageCalculsParticuliers, but there is no Handles clause, so it runs
    ''' only if it is attached or called elsewhere.
    ''' </summary>
    Private Sub AffichageCalculsParticuliers2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call frm_outils_divers.Close()

        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                Call frm_outils_divers.load_calculs_particuliers()
                Call frm_outils_divers.Show()
                Call frm_outils_divers.BringToFront()

            Case "conique", "epicycloidal"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)

        End Select
    End Sub

    ''' <summary>
    ''' Builds rapport.htm in three steps around a section helper, then shows it through
    ''' frm_information. Conical and epicyclic gears get message 6130 and no file is touched.
    ''' </summary>
    Private Sub AffichageInfoComplementaires(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuAccueilOutilsGeometrie.Click, _
        ToolStripMenuAccueilOutilsResistance.Click
        Dim MoreFic As Short
        Select Case type_engrenage
            Case "exter", "inter", "roue-vis", "cremaillere", "gauche"

                ' OpenMode.Output creates or truncates the report, so each click starts a new
                ' document holding only the header and the opening body tag.
                FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
                MoreFic = FreeFile()
                FileOpen(MoreFic, FileFichier, OpenMode.Output)
                PrintLine(MoreFic, "<html>")
                PrintLine(MoreFic, "<head>")
                PrintLine(MoreFic, "<title>rapport d'étude engrenage</title>")
                PrintLine(MoreFic, "</head>")
                PrintLine(MoreFic, "<body bgcolor=" & Chr(34) & "#FFFFFF" & Chr(34) & " Text=" & Chr(34) & "#000000" & Chr(34) & " > ")
                ' The file is closed before the helper is called, so the helper runs while this
                ' handle is not open.
                FileClose(MoreFic)

                ' The clicked item picks the section: geometry for every listed type, resistance
                ' only for the types in the inner Select.
                Select Case sender.name

                    Case ToolStripMenuAccueilOutilsGeometrie.Name
                        Call HTML_affichage_engrenement_complementaire()

                    Case ToolStripMenuAccueilOutilsResistance.Name
                        Select Case type_engrenage
                            Case "exter", "inter", "cremaillere", "gauche"
                                Call HTML_affichage_resistance_complementaire()
                            ' For worm gears the resistance item adds no section, so the report
                            ' holds only the header and footer.
                            Case "roue-vis"

                        End Select

                End Select
                ' Reopening in Append mode keeps whatever the file holds and adds the closing tags
                ' after it, reusing the file number taken from FreeFile earlier.
                FileOpen(MoreFic, FileFichier, OpenMode.Append)
                PrintLine(MoreFic, " ")
                PrintLine(MoreFic, "<!-- AFFICHAGE FIN DOCUMENT -->")
                PrintLine(MoreFic, "</body>")
                PrintLine(MoreFic, "</html>")
                FileClose(MoreFic)
                ' The finished file path goes to frm_information for display, and a new EventArgs
                ' is passed because no real event occurred.
                Call frm_information.affichage_fichier(FileFichier, New System.EventArgs())


            Case "conique", "epicycloidal"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
        End Select

    End Sub


    ''' <summary>
    ''' The same close, load, show and bring-to-front order as the other tool panels, with no
    ''' gear-type check, so unit conversion opens for any gear type.
    ''' </summary>
    Sub AffichageUnites(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsConversion.Click
        frm_outils_divers.Close()
        Call frm_outils_divers.load_conversion_unites()
        frm_outils_divers.Show()
        Call frm_outils_divers.BringToFront()
    End Sub


    ''' <summary>
    ''' Public and without a Handles clause, so it is attached to controls elsewhere. It records the
    ''' press position in the pressed control's coordinates and raises DeplaceObjet for other code
    ''' to read.
    ''' </summary>
    Public Sub DeplaceObjet_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        PointEcranX = e.X
        PointEcranY = e.Y
        DeplaceObjet = True
    End Sub

#End Region

End Class
