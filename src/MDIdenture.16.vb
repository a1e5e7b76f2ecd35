' Two handlers on the main MDI form keep the stage count, the form layout and the per-stage
' temporary files in step. ChangeNbEtages runs when the stage-count spinner changes or is clicked.
' It gives each active stage one row, copies the count into nb_etage, refreshes frm_reducteur,
' recomputes the train and may redraw the tracing child. SupprimerEtage removes one stage by
' moving every later stage's temp file down one slot, then lowers the spinner, which re-enters
' ChangeNbEtages. Both handlers share No_etage_train and the DOCS temp files named with
' NoLogicielOuvert.
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Click as well as ValueChanged, so clicking the spinner without changing its value
    ''' still re-runs the layout, the recalculation and the redraw.
    ''' </summary>
    Private Sub ChangeNbEtages(sender As Object, e As EventArgs) Handles NumUpDownNbEtage.ValueChanged, NumUpDownNbEtage.Click
        ' sender.Value is late-bound, so this needs Option Strict Off. A value outside 1–6 matches
        ' no case: the row heights stay as they were, but nb_etage and the recalculation below
        ' still update.
        Select Case sender.Value
            ' Rows 4–9 hold one stage each, and a shown stage gets 15. Row 10 takes the leftover
            ' space and shrinks as stages are added: 50, 35, 20, 10, then 0 from five stages up.
            ' With 2 stages, rows 4 and 5 are 15 each and row 10 is 35.
            Case 1
                TableLayoutPanel_001.RowStyles(4).Height = 15
                TableLayoutPanel_001.RowStyles(5).Height = 0
                TableLayoutPanel_001.RowStyles(6).Height = 0
                TableLayoutPanel_001.RowStyles(7).Height = 0
                TableLayoutPanel_001.RowStyles(8).Height = 0
                TableLayoutPanel_001.RowStyles(9).Height = 0
                TableLayoutPanel_001.RowStyles(10).Height = 50
            Case 2
                TableLayoutPanel_001.RowStyles(4).Height = 15
                TableLayoutPanel_001.RowStyles(5).Height = 15
                TableLayoutPanel_001.RowStyles(6).Height = 0
                TableLayoutPanel_001.RowStyles(7).Height = 0
                TableLayoutPanel_001.RowStyles(8).Height = 0
                TableLayoutPanel_001.RowStyles(9).Height = 0
                TableLayoutPanel_001.RowStyles(10).Height = 35
            Case 3
                TableLayoutPanel_001.RowStyles(4).Height = 15
                TableLayoutPanel_001.RowStyles(5).Height = 15
                TableLayoutPanel_001.RowStyles(6).Height = 15
                TableLayoutPanel_001.RowStyles(7).Height = 0
                TableLayoutPanel_001.RowStyles(8).Height = 0
                TableLayoutPanel_001.RowStyles(9).Height = 0
                TableLayoutPanel_001.RowStyles(10).Height = 20
            Case 4
                TableLayoutPanel_001.RowStyles(4).Height = 15
                TableLayoutPanel_001.RowStyles(5).Height = 15
                TableLayoutPanel_001.RowStyles(6).Height = 15
                TableLayoutPanel_001.RowStyles(7).Height = 15
                TableLayoutPanel_001.RowStyles(8).Height = 0
                TableLayoutPanel_001.RowStyles(9).Height = 0
                TableLayoutPanel_001.RowStyles(10).Height = 10
            Case 5
                TableLayoutPanel_001.RowStyles(4).Height = 15
                TableLayoutPanel_001.RowStyles(5).Height = 15
                TableLayoutPanel_001.RowStyles(6).Height = 15
                TableLayoutPanel_001.RowStyles(7).Height = 15
                TableLayoutPanel_001.RowStyles(8).Height = 15
                TableLayoutPanel_001.RowStyles(9).Height = 0
                TableLayoutPanel_001.RowStyles(10).Height = 0
            Case 6
                TableLayoutPanel_001.RowStyles(4).Height = 15
                TableLayoutPanel_001.RowStyles(5).Height = 15
                TableLayoutPanel_001.RowStyles(6).Height = 15
                TableLayoutPanel_001.RowStyles(7).Height = 15
                TableLayoutPanel_001.RowStyles(8).Height = 15
                TableLayoutPanel_001.RowStyles(9).Height = 15
                TableLayoutPanel_001.RowStyles(10).Height = 0
        End Select
        ' The count is read from the control rather than from sender. CInt turns the spinner's
        ' Decimal into the Integer stage count used by the later calls.
        nb_etage = CInt(NumUpDownNbEtage.Value)
        ' The element display and the full-train calculation run before the initialization check,
        ' so they also run while the form is still being set up.
        frm_reducteur.affichage_elements()
        calcul_train_complet()

        ' During initialization only the redraw is skipped, since the tracing child may not be
        ' ready yet.
        If IsInitializing = True Then Exit Sub

        ' ActiveMdiChild is Nothing when no child window is open, and reading its Name would then
        ' throw.
        If ActiveMdiChild Is Nothing Then Exit Sub
        Select Case ActiveMdiChild.Name
            ' The active child is matched by its Name, not by reference. Only the tracing form is
            ' redrawn after a stage-count change.
            Case frm_tracage.Name
                ' The redraw handler is called directly with a Nothing sender and an empty
                ' EventArgs.
                frm_tracage.retracage_dessin(Nothing, New EventArgs())
        End Select
    End Sub
    ''' <summary>
    ''' Menu item N10 removes stage N. Each step names the source stage in No_etage_train and opens
    ''' that stage's temp file. It then names the target stage and saves to the target's file, so
    ''' stage k+1's data is written as stage k. The steps run in ascending order, so each file is
    ''' overwritten only after its own contents have moved down.
    ''' </summary>
    Private Sub SupprimerEtage(sender As Object, e As EventArgs) Handles ToolStripMenuItem110.Click, ToolStripMenuItem210.Click, ToolStripMenuItem610.Click, ToolStripMenuItem510.Click, ToolStripMenuItem410.Click, ToolStripMenuItem310.Click
        ' The full state is saved before any per-stage file is read or rewritten.
        SaveFile_Fichier_complet_V6()
        ' sender.name is late-bound, and the case is chosen by comparing it with each menu item's
        ' Name.
        Select Case sender.name
            Case ToolStripMenuItem110.Name
                ' For stage 1: 2→1, 3→2, 4→3, 5→4, 6→5.
                No_etage_train = "etage_2"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_1"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage1_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_3"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_2"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_4"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_3"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_5"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_4"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_5"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                ' The last step reads etage6 and writes it back under the same name, so file 6 is
                ' not emptied here. Lowering the spinner below hides that last row.
                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_6"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
            Case ToolStripMenuItem210.Name

                ' For stage 2, file 1 is left alone and stages 3 to 6 each move down one slot.
                No_etage_train = "etage_3"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_2"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage2_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_4"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_3"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_5"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_4"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_5"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_6"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
            Case ToolStripMenuItem310.Name

                ' For stage 3, files 1 and 2 stay, and stages 4 to 6 move down one slot.
                No_etage_train = "etage_4"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_3"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage3_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_5"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_4"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_5"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_6"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
            Case ToolStripMenuItem410.Name

                ' For stage 4, stages 5 and 6 move down into slots 4 and 5.
                No_etage_train = "etage_5"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_4"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage4_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_5"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_6"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
            Case ToolStripMenuItem510.Name

                ' For stage 5, only stage 6 moves, into slot 5.
                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_5"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage5_" & NoLogicielOuvert & ".tmp")

                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_6"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
            Case ToolStripMenuItem610.Name

                ' For stage 6 nothing shifts. The stage disappears only through the count
                ' decrement below.
                No_etage_train = "etage_6"
                OpenFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
                No_etage_train = "etage_6"
                SaveFile_Fichier_etage_V6(My.Application.Info.DirectoryPath & "\DOCS\etage6_" & NoLogicielOuvert & ".tmp")
        End Select
        ' The guard keeps at least one stage. At 1, the files are still shifted but the count does
        ' not drop. Assigning Value raises ValueChanged, so ChangeNbEtages re-runs the layout,
        ' nb_etage, the recalculation and the redraw before the lines below.
        If NumUpDownNbEtage.Value >= 2 Then NumUpDownNbEtage.Value -= 1
        ' The full state is saved again after the count change. It is then reloaded from the
        ' etage_all_ temp file for the same NoLogicielOuvert, so the form shows that file's
        ' contents.
        SaveFile_Fichier_complet_V6()
        OpenFile_Fichier_complet_V6(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp")
    End Sub

End Class
