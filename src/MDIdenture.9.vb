' Handles the many toolbar and menu commands that open the drawing window, routed through one
' shared handler. Each click first runs calcul_engrenage. It then picks the drawing title from the
' texte_objets table, based on which control was clicked and on type_engrenage, and stops with a
' message box for combinations it rejects. If the click is not rejected and does not take the 3D
' path, frm_tracage has tabs 3 to 5 removed and is brought forward. It then shows its elements and
' is either reinitialised or redrawn, depending on the current scale and on whether the train
' title was chosen.
Imports System.Math
Partial Public Class MDIdenture
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Alt F1, Alt F2 and Alt F3 items share branches with Element1, Element2 and Engrenement.
    ''' Options3D shares the Element1 branch and differs only in the final step that shows
    ''' TabControl2.
    ''' </summary>
    Sub mnuTraceElement(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilTraceElement1.Click,
                                                                                                   ToolStripButtonAccueilTraceElement2.Click,
                                                                                                   ToolStripButtonAccueilTraceEngrenement.Click,
                                                                                                   ToolStripMenuAccueilTracePige1.Click,
                                                                                                   ToolStripMenuAccueilTracePige2.Click,
                                                                                                   ToolStripMenuAccueilTraceMoule1.Click,
                                                                                                   ToolStripMenuAccueilTraceMoule2.Click,
                                                                                                   ToolStripMenuItemAltF1.Click,
                                                                                                   ToolStripMenuItemAltF2.Click,
                                                                                                   ToolStripMenuItemAltF3.Click,
                                                                                                   ToolStripButtonAccueilTraceElement3.Click,
                                                                                                   ToolStripMenuAccueilTracePige3.Click,
                                                                                                   ToolStripMenuAccueilTraceMoule3.Click,
                                                                                                   ToolStripMenuAccueilTraceTrain.Click,
                                                                                                   ToolStripButtonAccueilTrace3D.Click,
                                                                                                   ToolStripMenuAccueilTraceOptions3D.Click

        ' Runs before any branching, so it happens on every click, including clicks that end in a
        ' warning or take the 3D path.
        calcul_engrenage()

        ' Dispatch is by the clicked control's Name, and the first matching Case wins. If
        ' type_engrenage matches none of the inner cases, the title keeps its previous text and
        ' the drawing steps below still run.
        Select Case sender.name
            Case ToolStripMenuAccueilTraceTrain.Name

                frm_tracage.nom_epure.Text = texte_objets(5650)

            ' Element1 titles differ for rack, worm-wheel and bevel types. External, internal,
            ' "gauche" and epicycloidal types all share entry 5010.
            Case ToolStripButtonAccueilTraceElement1.Name, ToolStripMenuItemAltF1.Name, ToolStripMenuAccueilTraceOptions3D.Name

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5010)
                    Case "cremaillere"
                        frm_tracage.nom_epure.Text = texte_objets(5050)
                    Case "roue-vis"
                        frm_tracage.nom_epure.Text = texte_objets(5040)
                    Case "conique"
                        frm_tracage.nom_epure.Text = texte_objets(5060)

                End Select

            ' Element2 gives every non-bevel type the same title, 5020; only "conique" gets its
            ' own entry.
            Case ToolStripButtonAccueilTraceElement2.Name, ToolStripMenuItemAltF2.Name

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "cremaillere", "roue-vis", "epicycloidal"

                        frm_tracage.nom_epure.Text = texte_objets(5020)

                    Case "conique"
                        frm_tracage.nom_epure.Text = texte_objets(5070)
                End Select

            Case ToolStripButtonAccueilTraceElement3.Name

                ' Only the epicycloidal type has a third element. Any other type shows a warning
                ' and exits.
                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                        message = texte_objets(6130)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                    Case "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5030)
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            ' Engrenement has three titles: the worm-wheel and bevel types each get their own
            ' entry, and every other listed type shares 5610.
            Case ToolStripButtonAccueilTraceEngrenement.Name, ToolStripMenuItemAltF3.Name

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "cremaillere", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5610)
                    Case "conique"
                        frm_tracage.nom_epure.Text = texte_objets(5630)
                    Case "roue-vis"
                        frm_tracage.nom_epure.Text = texte_objets(5620)
                End Select

            ' Only the bevel type is refused here, with message 6140. Every other listed type gets
            ' a title.
            Case ToolStripMenuAccueilTracePige1.Name

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5210) 'Enveloppe externe
                    Case "cremaillere"
                        frm_tracage.nom_epure.Text = texte_objets(5250) 'Cremaillere
                    Case "roue-vis"
                        frm_tracage.nom_epure.Text = texte_objets(5240) 'Vis enveloppe
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            ' Pige2 accepts every non-bevel type and gives them one shared title.
            Case ToolStripMenuAccueilTracePige2.Name

                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5220) 'Enveloppe interne
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            ' Non-epicycloidal types reuse the Pige2 title (5220). Only the epicycloidal type has
            ' a third title, 5230.
            Case ToolStripMenuAccueilTracePige3.Name

                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                        frm_tracage.nom_epure.Text = texte_objets(5220) 'Enveloppe interne
                    Case "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5230)
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            ' Unlike Moule2, Moule1 refuses rack and worm-wheel types with message 6130. Bevel
            ' types are refused with 6140, as in every Pige and Moule branch.
            Case ToolStripMenuAccueilTraceMoule1.Name

                Select Case type_engrenage
                    Case "exter", "inter", "gauche", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5360) 'conjuguee externe
                    Case "cremaillere", "roue-vis"
                        message = texte_objets(6130)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            Case ToolStripMenuAccueilTraceMoule2.Name

                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5370) 'conjuguee interne
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            ' This follows the same pattern as Element3: only the epicycloidal type gets a title,
            ' and every other type is refused with a message.
            Case ToolStripMenuAccueilTraceMoule3.Name

                Select Case type_engrenage
                    Case "exter", "inter", "roue-vis", "cremaillere", "gauche"
                        message = texte_objets(6130)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                    Case "epicycloidal"
                        frm_tracage.nom_epure.Text = texte_objets(5380) 'conjuguee epicy
                    Case "conique"
                        message = texte_objets(6140)
                        MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                        Exit Sub
                End Select

            ' Hands off to mnuTracage3D and returns, so none of the tab setup or tracing below
            ' applies to this button.
            Case ToolStripButtonAccueilTrace3D.Name

                mnuTracage3D()

                Exit Sub

        End Select

        ' Tabs 3 to 5 are removed on every pass that reaches this point, and the first tab is then
        ' selected. The drawing therefore always opens on the remaining first page.
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage3)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage4)
        frm_tracage.TabControl1.Controls.Remove(frm_tracage.TabPage5)
        frm_tracage.TabControl1.SelectedIndex = 0

        frm_tracage.BringToFront()

        ' Runs after the title is set and before any retrace, so the retrace sees the elements for
        ' the chosen title.
        frm_tracage.affichage_elements()

        ' The title just set decides the path. Entry 5650 is set only by the Train branch, so this
        ' test separates train drawings from all the others.
        If frm_tracage.nom_epure.Text <> texte_objets(5650) Then

            ' For non-train drawings, a scale equal to echelle_base3 triggers a full
            ' reinitialisation. Any other scale is redrawn at the current scale.
            If echelle = echelle_base3 Then
                frm_tracage.Tracage_Reinitialisation(Nothing, New EventArgs)
            Else
                frm_tracage.retracage_dessin(Nothing, New EventArgs)
            End If

        Else

            ' For the train drawing, a reinitialisation happens only when the scale equals
            ' echelle_base1. At any other scale, no retrace is requested here.
            If echelle = echelle_base1 Then
                frm_tracage.Tracage_Reinitialisation(Nothing, New EventArgs)
            End If

        End If

        ' Only the Options3D item reveals TabControl2, after the same Element1 title and tracing
        ' steps have run.
        If sender.name = ToolStripMenuAccueilTraceOptions3D.Name Then

            frm_tracage.TabControl2.Visible = True

        End If

    End Sub

End Class
