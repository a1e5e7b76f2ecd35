' Copies a multi-stage layout shown on this form into the main window MDIdenture and the forms
' frm1_pignon, frm2_roue and frm0_carter, after the user confirms with a Yes/No box. The stage
' count in NumericUpDown1 is sent to MDIdenture first. Then one block per stage, up to six, runs
' in ascending order: it clicks that stage's button on MDIdenture, replays this form's drop-down
' choice by clicking the same-numbered menu item on MDIdenture, and copies four display texts into
' the other forms. Stage 1 and the trains tool button are selected last, so the run ends on a
' fixed view.
Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    Private Sub Export_valeurs(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Any runtime error is skipped, and execution carries on with the next statement. A text
        ' that fails to convert, or a count outside NumUpDownNbEtage's range, therefore does not
        ' abort the export. The rest of the stages are still attempted.
        On Error Resume Next
        message = texte_objets(6580) 'Pour ajouter cette mise en forme de réducteur ?
        reponse = MsgBox(message, vbYesNo, titre_logiciel)
        ' With vbYesNo only Yes or No can come back. No leaves both MDIdenture and the target
        ' forms untouched.
        If reponse = vbNo Then Exit Sub ' on sort si la réponse est negative
        If reponse = vbYes Then

            ' The Text string is converted to the control's Decimal Value. If the assignment
            ' fails, the earlier stage count stays in place and the error is skipped.
            MDIdenture.NumUpDownNbEtage.Value = NumericUpDown1.Text

            ' The string is compared numerically, so the blocks act as a cumulative threshold. For
            ' example, with "3" the blocks for stages 1, 2 and 3 run in that order and stages 4 to
            ' 6 are skipped. With "0" no stage block runs, but the closing clicks still do.
            If NumericUpDown1.Text >= 1 Then
                ' The stage button is clicked before anything is copied. Each block writes the
                ' same four target controls, so this order makes every stage's copy come after its
                ' own stage button handler has run.
                MDIdenture.Button100.PerformClick()

                ' The drop-down's current Text is matched against each of its six menu item texts,
                ' and the MDIdenture item with the same number is clicked. If the text matches no
                ' item, nothing is clicked. If several items share the text, each match is clicked
                ' in order 101 to 106.
                If ToolStripDropDownButton100.Text = ToolStripMenuItem101.Text Then
                    MDIdenture.ToolStripMenuItem101.PerformClick()
                End If
                If ToolStripDropDownButton100.Text = ToolStripMenuItem102.Text Then
                    MDIdenture.ToolStripMenuItem102.PerformClick()
                End If
                If ToolStripDropDownButton100.Text = ToolStripMenuItem103.Text Then
                    MDIdenture.ToolStripMenuItem103.PerformClick()
                End If
                If ToolStripDropDownButton100.Text = ToolStripMenuItem104.Text Then
                    MDIdenture.ToolStripMenuItem104.PerformClick()
                End If
                If ToolStripDropDownButton100.Text = ToolStripMenuItem105.Text Then
                    MDIdenture.ToolStripMenuItem105.PerformClick()
                End If
                If ToolStripDropDownButton100.Text = ToolStripMenuItem106.Text Then
                    MDIdenture.ToolStripMenuItem106.PerformClick()
                End If

                ' The stage-1 texts are copied as strings, without any conversion. Every later
                ' block overwrites these same four controls with its own stage's values.
                frm1_pignon.aff_Z1.Text = aff_Z1_1.Text
                frm2_roue.aff_Z2.Text = aff_Z2_1.Text
                frm1_pignon.aff_mn.Text = aff_m1s.Text
                frm0_carter.aff_aw.Text = aff_a1o.Text

            End If

            ' This block follows the same pattern as stage 1, using the 2xx controls and the
            ' aff_*2* sources. It runs only when the count is at least 2.
            If NumericUpDown1.Text >= 2 Then
                MDIdenture.Button200.PerformClick()

                If ToolStripDropDownButton200.Text = ToolStripMenuItem201.Text Then
                    MDIdenture.ToolStripMenuItem201.PerformClick()
                End If
                If ToolStripDropDownButton200.Text = ToolStripMenuItem202.Text Then
                    MDIdenture.ToolStripMenuItem202.PerformClick()
                End If
                If ToolStripDropDownButton200.Text = ToolStripMenuItem203.Text Then
                    MDIdenture.ToolStripMenuItem203.PerformClick()
                End If
                If ToolStripDropDownButton200.Text = ToolStripMenuItem204.Text Then
                    MDIdenture.ToolStripMenuItem204.PerformClick()
                End If
                If ToolStripDropDownButton200.Text = ToolStripMenuItem205.Text Then
                    MDIdenture.ToolStripMenuItem205.PerformClick()
                End If
                If ToolStripDropDownButton200.Text = ToolStripMenuItem206.Text Then
                    MDIdenture.ToolStripMenuItem206.PerformClick()
                End If

                frm1_pignon.aff_Z1.Text = aff_Z1_2.Text
                frm2_roue.aff_Z2.Text = aff_Z2_2.Text
                frm1_pignon.aff_mn.Text = aff_m2s.Text
                frm0_carter.aff_aw.Text = aff_a2o.Text

            End If

            ' This block is the stage-3 copy of the pattern. It is reached only when the count is
            ' 3 or more.
            If NumericUpDown1.Text >= 3 Then
                MDIdenture.Button300.PerformClick()

                If ToolStripDropDownButton300.Text = ToolStripMenuItem301.Text Then
                    MDIdenture.ToolStripMenuItem301.PerformClick()
                End If
                If ToolStripDropDownButton300.Text = ToolStripMenuItem302.Text Then
                    MDIdenture.ToolStripMenuItem302.PerformClick()
                End If
                If ToolStripDropDownButton300.Text = ToolStripMenuItem303.Text Then
                    MDIdenture.ToolStripMenuItem303.PerformClick()
                End If
                If ToolStripDropDownButton300.Text = ToolStripMenuItem304.Text Then
                    MDIdenture.ToolStripMenuItem304.PerformClick()
                End If
                If ToolStripDropDownButton300.Text = ToolStripMenuItem305.Text Then
                    MDIdenture.ToolStripMenuItem305.PerformClick()
                End If
                If ToolStripDropDownButton300.Text = ToolStripMenuItem306.Text Then
                    MDIdenture.ToolStripMenuItem306.PerformClick()
                End If

                frm1_pignon.aff_Z1.Text = aff_Z1_3.Text
                frm2_roue.aff_Z2.Text = aff_Z2_3.Text
                frm1_pignon.aff_mn.Text = aff_m3s.Text
                frm0_carter.aff_aw.Text = aff_a3o.Text

            End If

            ' This block is the stage-4 copy of the pattern. It is reached only when the count is
            ' 4 or more.
            If NumericUpDown1.Text >= 4 Then
                MDIdenture.Button400.PerformClick()

                If ToolStripDropDownButton400.Text = ToolStripMenuItem401.Text Then
                    MDIdenture.ToolStripMenuItem401.PerformClick()
                End If
                If ToolStripDropDownButton400.Text = ToolStripMenuItem402.Text Then
                    MDIdenture.ToolStripMenuItem402.PerformClick()
                End If
                If ToolStripDropDownButton400.Text = ToolStripMenuItem403.Text Then
                    MDIdenture.ToolStripMenuItem403.PerformClick()
                End If
                If ToolStripDropDownButton400.Text = ToolStripMenuItem404.Text Then
                    MDIdenture.ToolStripMenuItem404.PerformClick()
                End If
                If ToolStripDropDownButton400.Text = ToolStripMenuItem405.Text Then
                    MDIdenture.ToolStripMenuItem405.PerformClick()
                End If
                If ToolStripDropDownButton400.Text = ToolStripMenuItem406.Text Then
                    MDIdenture.ToolStripMenuItem406.PerformClick()
                End If

                frm1_pignon.aff_Z1.Text = aff_Z1_4.Text
                frm2_roue.aff_Z2.Text = aff_Z2_4.Text
                frm1_pignon.aff_mn.Text = aff_m4s.Text
                frm0_carter.aff_aw.Text = aff_a4o.Text

            End If

            ' This block is the stage-5 copy of the pattern. It is reached only when the count is
            ' 5 or more.
            If NumericUpDown1.Text >= 5 Then
                MDIdenture.Button500.PerformClick()

                If ToolStripDropDownButton500.Text = ToolStripMenuItem501.Text Then
                    MDIdenture.ToolStripMenuItem501.PerformClick()
                End If
                If ToolStripDropDownButton500.Text = ToolStripMenuItem502.Text Then
                    MDIdenture.ToolStripMenuItem502.PerformClick()
                End If
                If ToolStripDropDownButton500.Text = ToolStripMenuItem503.Text Then
                    MDIdenture.ToolStripMenuItem503.PerformClick()
                End If
                If ToolStripDropDownButton500.Text = ToolStripMenuItem504.Text Then
                    MDIdenture.ToolStripMenuItem504.PerformClick()
                End If
                If ToolStripDropDownButton500.Text = ToolStripMenuItem505.Text Then
                    MDIdenture.ToolStripMenuItem505.PerformClick()
                End If
                If ToolStripDropDownButton500.Text = ToolStripMenuItem506.Text Then
                    MDIdenture.ToolStripMenuItem506.PerformClick()
                End If

                frm1_pignon.aff_Z1.Text = aff_Z1_5.Text
                frm2_roue.aff_Z2.Text = aff_Z2_5.Text
                frm1_pignon.aff_mn.Text = aff_m5s.Text
                frm0_carter.aff_aw.Text = aff_a5o.Text

            End If

            ' This is the last stage handled, which caps the export at six stages. Any count above
            ' 6 still runs only these six blocks.
            If NumericUpDown1.Text >= 6 Then
                MDIdenture.Button600.PerformClick()

                If ToolStripDropDownButton600.Text = ToolStripMenuItem601.Text Then
                    MDIdenture.ToolStripMenuItem601.PerformClick()
                End If
                If ToolStripDropDownButton600.Text = ToolStripMenuItem602.Text Then
                    MDIdenture.ToolStripMenuItem602.PerformClick()
                End If
                If ToolStripDropDownButton600.Text = ToolStripMenuItem603.Text Then
                    MDIdenture.ToolStripMenuItem603.PerformClick()
                End If
                If ToolStripDropDownButton600.Text = ToolStripMenuItem604.Text Then
                    MDIdenture.ToolStripMenuItem604.PerformClick()
                End If
                If ToolStripDropDownButton600.Text = ToolStripMenuItem605.Text Then
                    MDIdenture.ToolStripMenuItem605.PerformClick()
                End If
                If ToolStripDropDownButton600.Text = ToolStripMenuItem606.Text Then
                    MDIdenture.ToolStripMenuItem606.PerformClick()
                End If


                ' After this block, the four target controls hold the stage-6 texts, because this
                ' is the last write before the closing clicks.
                frm1_pignon.aff_Z1.Text = aff_Z1_6.Text
                frm2_roue.aff_Z2.Text = aff_Z2_6.Text
                frm1_pignon.aff_mn.Text = aff_m6s.Text
                frm0_carter.aff_aw.Text = aff_a6o.Text

            End If

            ' Stage 1 is selected again after all copies, whatever the stage count was. MDIdenture
            ' therefore returns to the first stage rather than the last one exported.
            MDIdenture.Button100.PerformClick()
            ' The trains tool button is clicked last, so its handler runs only once every stage
            ' has been pushed.
            MDIdenture.ToolStripButtonOutilsTrains.PerformClick()


        End If


    End Sub

End Class
