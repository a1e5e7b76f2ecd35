' Keeps the stage percentages on this help form consistent and fills its per-stage fields from the
' other windows. Calculs_pourcentage_rapports reacts to any of the six percentage controls and
' rewrites one neighbouring control so that the active ones total 100, then calls
' Calculs_reduction. Insere_valeurs reads the stage count from MDIdenture into NumericUpDown1.
' That text is shared state: it also decides how many controls the percentage handler balances.
' Insere_valeurs then walks the stages in order, clicking each stage's button on MDIdenture before
' copying the module and tooth counts from frm1_pignon and frm_reducteur. Both methods use On
' Error Resume Next, so a failing step is skipped and the following steps still run.
Imports System.IO.Directory
Imports System.Math


Partial Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on a click or a value change of any of the six percentage controls. Only the first N
    ''' controls take part, where N is NumericUpDown1's text. The control after the sender gets 100
    ''' minus the other N-1 values, so the N values add up to 100 again.
    ''' </summary>
    Private Sub Calculs_pourcentage_rapports(sender As Object, e As System.EventArgs) Handles aff_r1_P100.Click, aff_r1_P100.ValueChanged, aff_r2_P100.Click, aff_r2_P100.ValueChanged, aff_r3_P100.Click, aff_r3_P100.ValueChanged, aff_r4_P100.Click, aff_r4_P100.ValueChanged, aff_r5_P100.Click, aff_r5_P100.ValueChanged, aff_r6_P100.Click, aff_r6_P100.ValueChanged
        ' If a target control refuses an assignment, for example a result below its minimum when
        ' the others already exceed 100, the assignment is skipped and the sum stays off.
        On Error Resume Next
        'toutes ces modif uniquement à la main, pas par valeurs d'indentures.
        valeur = sender
        ' The count is matched as text, so a count of 1, or any text other than 2 to 6, changes no
        ' control; only the recalculation at the end runs.
        Select Case NumericUpDown1.Text
            Case "2"

                ' With two stages each control is the complement of the other: setting r1 to 65
                ' sets r2 to 35.
                If sender.name = aff_r1_P100.Name Then aff_r2_P100.Value = 100 - aff_r1_P100.Value
                If sender.name = aff_r2_P100.Name Then aff_r1_P100.Value = 100 - aff_r2_P100.Value
            Case "3"
                ' Example with three stages, r1 = 50 and r3 = 20: setting r1 gives r2 = 100 - 50 -
                ' 20 = 30. If that assignment raises ValueChanged, this handler runs again with r2
                ' as sender and recomputes r3 = 100 - 50 - 30 = 20. That equals r3's current
                ' value, so the three values now agree.
                If sender.name = aff_r1_P100.Name Then aff_r2_P100.Value = 100 - aff_r1_P100.Value - aff_r3_P100.Value
                If sender.name = aff_r2_P100.Name Then aff_r3_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value
                If sender.name = aff_r3_P100.Name Then aff_r1_P100.Value = 100 - aff_r2_P100.Value - aff_r3_P100.Value
            Case "4"
                If sender.name = aff_r1_P100.Name Then aff_r2_P100.Value = 100 - aff_r1_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value
                If sender.name = aff_r2_P100.Name Then aff_r3_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r4_P100.Value
                If sender.name = aff_r3_P100.Name Then aff_r4_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r3_P100.Value
                If sender.name = aff_r4_P100.Name Then aff_r1_P100.Value = 100 - aff_r2_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value
            Case "5"
                If sender.name = aff_r1_P100.Name Then aff_r2_P100.Value = 100 - aff_r1_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value
                If sender.name = aff_r2_P100.Name Then aff_r3_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value
                If sender.name = aff_r3_P100.Name Then aff_r4_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r3_P100.Value - aff_r5_P100.Value
                If sender.name = aff_r4_P100.Name Then aff_r5_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value
                If sender.name = aff_r5_P100.Name Then aff_r1_P100.Value = 100 - aff_r2_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value
            Case "6"
                If sender.name = aff_r1_P100.Name Then aff_r2_P100.Value = 100 - aff_r1_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value - aff_r6_P100.Value
                If sender.name = aff_r2_P100.Name Then aff_r3_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value - aff_r6_P100.Value
                If sender.name = aff_r3_P100.Name Then aff_r4_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r3_P100.Value - aff_r5_P100.Value - aff_r6_P100.Value
                If sender.name = aff_r4_P100.Name Then aff_r5_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value - aff_r6_P100.Value
                If sender.name = aff_r5_P100.Name Then aff_r6_P100.Value = 100 - aff_r1_P100.Value - aff_r2_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value
                ' The last active control wraps round to the first. A change therefore always
                ' lands on a different control and never overwrites the value the user just set.
                If sender.name = aff_r6_P100.Name Then aff_r1_P100.Value = 100 - aff_r2_P100.Value - aff_r3_P100.Value - aff_r4_P100.Value - aff_r5_P100.Value - aff_r6_P100.Value
        End Select

        ' Runs on every call, including the nested calls triggered by the assignments above, and
        ' also when no control was changed.
        Calculs_reduction(Nothing, New System.EventArgs)

    End Sub



    ''' <summary>
    ''' Copies the stage count and, for each stage up to that count, the chosen option, the module
    ''' and the tooth counts from the other windows into this form.
    ''' </summary>
    Private Sub Insere_valeurs(sender As Object, e As System.EventArgs) Handles Button12.Click
        On Error Resume Next

        ' This text is also read by Calculs_pourcentage_rapports, so setting it here decides how
        ' many percentage controls that handler balances.
        NumericUpDown1.Text = MDIdenture.NumUpDownNbEtage.Value

        'Insertion du nombre de dents 1s, 2s (et 3s...)
        If CDbl(NumericUpDown1.Text) >= 1 Then
            ' The stage blocks are cumulative: a count of 3 runs the blocks for stages 1, 2 and 3,
            ' in that order. Each block first clicks that stage's button on MDIdenture, so the
            ' values read afterwards are whatever that click leaves on the other windows.
            MDIdenture.Button100.PerformClick()

            ' Finds which menu item's text MDIdenture's drop-down currently shows and clicks this
            ' form's item with the same number, so both windows show the same choice. If no text
            ' matches, nothing is clicked.
            If MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem101.Text Then ToolStripMenuItem101.PerformClick()
            If MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem102.Text Then ToolStripMenuItem102.PerformClick()
            If MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem103.Text Then ToolStripMenuItem103.PerformClick()
            If MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem104.Text Then ToolStripMenuItem104.PerformClick()
            If MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem105.Text Then ToolStripMenuItem105.PerformClick()
            If MDIdenture.ToolStripDropDownButton100.Text = MDIdenture.ToolStripMenuItem106.Text Then ToolStripMenuItem101.PerformClick()

            ' The same frm1_pignon.aff_mt field feeds aff_m1s through aff_m6s. Each stage's module
            ' therefore depends on reading it inside its own block, after that stage's button
            ' click and before the next block clicks another stage's button.
            aff_m1s.Text = frm1_pignon.aff_mt.Text
            ' The tooth counts come from separate per-stage fields on frm_reducteur, whose names
            ' match the fields on this form.
            aff_Z1_1.Text = frm_reducteur.aff_Z1_1.Text
            aff_Z2_1.Text = frm_reducteur.aff_Z2_1.Text
        End If

        ' Same steps as stage 1, using the 200-numbered controls on MDIdenture and on this form.
        If CDbl(NumericUpDown1.Text) >= 2 Then
            MDIdenture.Button200.PerformClick()

            If MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem201.Text Then ToolStripMenuItem201.PerformClick()
            If MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem202.Text Then ToolStripMenuItem202.PerformClick()
            If MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem203.Text Then ToolStripMenuItem203.PerformClick()
            If MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem204.Text Then ToolStripMenuItem204.PerformClick()
            If MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem205.Text Then ToolStripMenuItem205.PerformClick()
            If MDIdenture.ToolStripDropDownButton200.Text = MDIdenture.ToolStripMenuItem206.Text Then ToolStripMenuItem201.PerformClick()

            aff_m2s.Text = frm1_pignon.aff_mt.Text
            aff_Z1_2.Text = frm_reducteur.aff_Z1_2.Text
            aff_Z2_2.Text = frm_reducteur.aff_Z2_2.Text
        End If

        If CDbl(NumericUpDown1.Text) >= 3 Then
            MDIdenture.Button300.PerformClick()

            If MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem301.Text Then ToolStripMenuItem301.PerformClick()
            If MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem302.Text Then ToolStripMenuItem302.PerformClick()
            If MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem303.Text Then ToolStripMenuItem303.PerformClick()
            If MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem304.Text Then ToolStripMenuItem304.PerformClick()
            If MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem305.Text Then ToolStripMenuItem305.PerformClick()
            If MDIdenture.ToolStripDropDownButton300.Text = MDIdenture.ToolStripMenuItem306.Text Then ToolStripMenuItem301.PerformClick()

            aff_m3s.Text = frm1_pignon.aff_mt.Text
            aff_Z1_3.Text = frm_reducteur.aff_Z1_3.Text
            aff_Z2_3.Text = frm_reducteur.aff_Z2_3.Text
        End If

        If CDbl(NumericUpDown1.Text) >= 4 Then
            MDIdenture.Button400.PerformClick()

            If MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem401.Text Then ToolStripMenuItem401.PerformClick()
            If MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem402.Text Then ToolStripMenuItem402.PerformClick()
            If MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem403.Text Then ToolStripMenuItem403.PerformClick()
            If MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem404.Text Then ToolStripMenuItem404.PerformClick()
            If MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem405.Text Then ToolStripMenuItem405.PerformClick()
            If MDIdenture.ToolStripDropDownButton400.Text = MDIdenture.ToolStripMenuItem406.Text Then ToolStripMenuItem401.PerformClick()

            aff_m4s.Text = frm1_pignon.aff_mt.Text
            aff_Z1_4.Text = frm_reducteur.aff_Z1_4.Text
            aff_Z2_4.Text = frm_reducteur.aff_Z2_4.Text
        End If

        If CDbl(NumericUpDown1.Text) >= 5 Then
            MDIdenture.Button500.PerformClick()

            If MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem501.Text Then ToolStripMenuItem501.PerformClick()
            If MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem502.Text Then ToolStripMenuItem502.PerformClick()
            If MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem503.Text Then ToolStripMenuItem503.PerformClick()
            If MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem504.Text Then ToolStripMenuItem504.PerformClick()
            If MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem505.Text Then ToolStripMenuItem505.PerformClick()
            If MDIdenture.ToolStripDropDownButton500.Text = MDIdenture.ToolStripMenuItem506.Text Then ToolStripMenuItem501.PerformClick()

            aff_m5s.Text = frm1_pignon.aff_mt.Text
            aff_Z1_5.Text = frm_reducteur.aff_Z1_5.Text
            aff_Z2_5.Text = frm_reducteur.aff_Z2_5.Text
        End If

        If CDbl(NumericUpDown1.Text) >= 6 Then
            MDIdenture.Button600.PerformClick()

            If MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem601.Text Then ToolStripMenuItem601.PerformClick()
            If MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem602.Text Then ToolStripMenuItem602.PerformClick()
            If MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem603.Text Then ToolStripMenuItem603.PerformClick()
            If MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem604.Text Then ToolStripMenuItem604.PerformClick()
            If MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem605.Text Then ToolStripMenuItem605.PerformClick()
            If MDIdenture.ToolStripDropDownButton600.Text = MDIdenture.ToolStripMenuItem606.Text Then ToolStripMenuItem601.PerformClick()

            aff_m6s.Text = frm1_pignon.aff_mt.Text
            aff_Z1_6.Text = frm_reducteur.aff_Z1_6.Text
            aff_Z2_6.Text = frm_reducteur.aff_Z2_6.Text

        End If


        ' After the loop, MDIdenture was last clicked on the highest stage's button. Clicking
        ' Button100 again leaves it as it was after stage 1's click; ToolStripButtonOutilsTrains
        ' is then clicked. Both clicks also run when the count is 0 or unreadable.
        MDIdenture.Button100.PerformClick()
        MDIdenture.ToolStripButtonOutilsTrains.PerformClick()
    End Sub

End Class
