' Drives the comparison tab pages of a materials form and draws a horizontal bar chart that
' compares plastics for one chosen property. Changing tabs resets the first radio-button group and
' selects one default entry for the new page. Checking any property button re-reads a text data
' file, finds the block for that property and fills up to 23 name, value and bar rows. Bar widths,
' the axis tick labels and the unit, norm, source and comment labels all come from that single
' block. The handlers share no state beyond the form's controls.
Partial Friend Class frm_matiere
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the selected tab changes and leaves exactly one button of the first group
    ''' checked, chosen by which page is now shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Every button is cleared first, so a choice made on an earlier page never stays checked
        ' beside the new default.
        RadioButton1_A1.Checked = False
        RadioButton1_A2.Checked = False
        RadioButton1_A3.Checked = False
        RadioButton1_A4.Checked = False
        RadioButton1_A5.Checked = False
        RadioButton1_A6.Checked = False
        RadioButton1_A7.Checked = False
        RadioButton1_A8.Checked = False
        RadioButton1_A9.Checked = False
        RadioButton1_A10.Checked = False
        RadioButton1_A11.Checked = False
        RadioButton1_A12.Checked = False
        RadioButton1_A13.Checked = False
        RadioButton1_A14.Checked = False
        RadioButton1_P1.Checked = False
        RadioButton1_P2.Checked = False
        RadioButton1_P3.Checked = False
        RadioButton1_P6.Checked = False
        RadioButton1_P4.Checked = False
        RadioButton1_P8.Checked = False
        RadioButton1_P7.Checked = False
        RadioButton1_P9.Checked = False

        ' Compares page names rather than indexes, so reordering the pages keeps each default tied
        ' to its page. A page not listed here leaves all the buttons cleared.
        Select Case TabControl1.SelectedTab.Name
            Case TabPage1.Name
                Frame13.Visible = True
                RadioButton1_A1.Checked = True
            Case TabPage2.Name
                Frame13.Visible = True
                RadioButton1_A12.Checked = True
            Case TabPage3.Name
                ' The third page hides Frame13 and uses a P button as its default. The first two
                ' pages keep Frame13 shown and default to A1 or A12.
                Frame13.Visible = False
                RadioButton1_P1.Checked = True
        End Select


    End Sub

    ''' <summary>
    ''' Handles CheckedChanged for all twenty property buttons, so it also runs for the button being
    ''' unchecked. Each pass rebuilds the whole chart from the file, whichever button is checked at
    ''' that moment.
    ''' </summary>
    Private Sub affichage_histogramme(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_1.CheckedChanged, RadioButton2_3.CheckedChanged, RadioButton2_2.CheckedChanged, RadioButton2_20.CheckedChanged, RadioButton2_15.CheckedChanged, RadioButton2_14.CheckedChanged, RadioButton2_12.CheckedChanged, RadioButton2_11.CheckedChanged, RadioButton2_10.CheckedChanged, RadioButton2_9.CheckedChanged, RadioButton2_8.CheckedChanged, RadioButton2_7.CheckedChanged, RadioButton2_6.CheckedChanged, RadioButton2_5.CheckedChanged, RadioButton2_4.CheckedChanged, RadioButton2_19.CheckedChanged, RadioButton2_18.CheckedChanged, RadioButton2_16.CheckedChanged, RadioButton2_17.CheckedChanged, RadioButton2_13.CheckedChanged

        ' Any statement that raises an error is skipped and the next one runs. A missing record or
        ' a non-numeric value therefore leaves the affected labels and bars as they were, with no
        ' message shown.
        On Error Resume Next

        Dim Materiau As String = ""
        Dim Titre As String = ""
        Dim Nommateriau(25) As String
        Dim Valeurmateriau(25) As Single
        Dim Unite As String = ""
        Dim Norme As String = ""
        Dim Source As String = ""
        Dim Commentaire As String = ""
        Dim Texte As String = ""


        ' These are independent Ifs, not ElseIf, so if more than one button reads as checked, the
        ' highest-numbered one wins.
        If RadioButton2_1.Checked = True Then Materiau = "P1"
        If RadioButton2_2.Checked = True Then Materiau = "P2"
        If RadioButton2_3.Checked = True Then Materiau = "P3"
        If RadioButton2_4.Checked = True Then Materiau = "P4"
        If RadioButton2_5.Checked = True Then Materiau = "P5"
        If RadioButton2_6.Checked = True Then Materiau = "P6"
        If RadioButton2_7.Checked = True Then Materiau = "P7"
        If RadioButton2_8.Checked = True Then Materiau = "P8"
        If RadioButton2_9.Checked = True Then Materiau = "P9"
        If RadioButton2_10.Checked = True Then Materiau = "P10"
        If RadioButton2_11.Checked = True Then Materiau = "P11"
        If RadioButton2_12.Checked = True Then Materiau = "P12"
        If RadioButton2_13.Checked = True Then Materiau = "P13"
        If RadioButton2_14.Checked = True Then Materiau = "P14"
        If RadioButton2_15.Checked = True Then Materiau = "P15"
        If RadioButton2_16.Checked = True Then Materiau = "P16"
        If RadioButton2_17.Checked = True Then Materiau = "P17"
        If RadioButton2_18.Checked = True Then Materiau = "P18"
        If RadioButton2_19.Checked = True Then Materiau = "P19"
        If RadioButton2_20.Checked = True Then Materiau = "P20"

        ' Falls back to the first property when no button is checked, for example during the
        ' unchecking half of a switch.
        If Materiau = "" Then Materiau = "P1"
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\matiere\comparatif_plastiques.txt"

        ' Dir returns an empty string when the path does not exist. That case only shows a message
        ' and changes nothing on the chart.
        If Dir(FileFichier) = "" Then
            message = texte_objets(6230)
            MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
        Else
            ' FreeFile gives an unused file number for the legacy VB file I/O calls used below.
            F = FreeFile()
            FileOpen(F, FileFichier, OpenMode.Input)
            While Not EOF(F)
                valeur = LineInput(F)
                ' Matching is by whole-line equality, so the code "P1" does not match a line
                ' holding "P10". The scan keeps going after a match, so a later block with the
                ' same code would overwrite this one.
                If valeur = Materiau Then ' materiau trouvé
                    ' Each record is the code line followed by title, unit, norm, source, comment
                    ' and the axis step, then 23 name/value line pairs and one trailing line, 54
                    ' lines in all.
                    Titre = LineInput(F)
                    Unite = LineInput(F)
                    Norme = LineInput(F)
                    Source = LineInput(F)
                    Commentaire = LineInput(F)
                    Texte = LineInput(F)
                    For i = 1 To 23
                        Nommateriau(i) = LineInput(F)
                        ' The line is converted implicitly to Single, so it must parse as a number
                        ' in the current culture.
                        Valeurmateriau(i) = LineInput(F)
                    Next i
                    ' Consumes the line that ends the record, so the next read starts on the
                    ' following record's code line.
                    valeur = LineInput(F)
                End If
            End While
            Dim nounou As Single
            Dim coefficient As Single
            FileClose(F)
            ' The pixel gap between the two guide lines is the on-screen length of one axis step.
            nounou = ligne1.Left - ligne0.Left
            ' Gives pixels per data unit. For example, a gap of 50 pixels and a step of "10" give
            ' 5, so a value of 23 draws a bar 115 pixels wide.
            coefficient = nounou / CSng(Texte)
            Frame21.Text = Titre
            nom_1.Text = Nommateriau(1)
            ' Each value goes through label text and back through CSng, so the bar width matches
            ' the number actually displayed.
            valeur_1.Text = Valeurmateriau(1)
            barre_1.Width = CSng(valeur_1.Text) * coefficient
            nom_2.Text = Nommateriau(2)
            valeur_2.Text = Valeurmateriau(2)
            barre_2.Width = CSng(valeur_2.Text) * coefficient
            nom_3.Text = Nommateriau(3)
            valeur_3.Text = Valeurmateriau(3)
            barre_3.Width = CSng(valeur_3.Text) * coefficient
            nom_4.Text = Nommateriau(4)
            valeur_4.Text = Valeurmateriau(4)
            barre_4.Width = CSng(valeur_4.Text) * coefficient
            nom_5.Text = Nommateriau(5)
            valeur_5.Text = Valeurmateriau(5)
            barre_5.Width = CSng(valeur_5.Text) * coefficient
            nom_6.Text = Nommateriau(6)
            valeur_6.Text = Valeurmateriau(6)
            barre_6.Width = CSng(valeur_6.Text) * coefficient
            nom_7.Text = Nommateriau(7)
            valeur_7.Text = Valeurmateriau(7)
            barre_7.Width = CSng(valeur_7.Text) * coefficient
            nom_8.Text = Nommateriau(8)
            valeur_8.Text = Valeurmateriau(8)
            barre_8.Width = CSng(valeur_8.Text) * coefficient
            nom_9.Text = Nommateriau(9)
            valeur_9.Text = Valeurmateriau(9)
            barre_9.Width = CSng(valeur_9.Text) * coefficient
            nom_10.Text = Nommateriau(10)
            valeur_10.Text = Valeurmateriau(10)
            barre_10.Width = CSng(valeur_10.Text) * coefficient
            nom_11.Text = Nommateriau(11)
            valeur_11.Text = Valeurmateriau(11)
            barre_11.Width = CSng(valeur_11.Text) * coefficient
            nom_12.Text = Nommateriau(12)
            valeur_12.Text = Valeurmateriau(12)
            barre_12.Width = CSng(valeur_12.Text) * coefficient
            nom_13.Text = Nommateriau(13)
            valeur_13.Text = Valeurmateriau(13)
            barre_13.Width = CSng(valeur_13.Text) * coefficient
            nom_14.Text = Nommateriau(14)
            valeur_14.Text = Valeurmateriau(14)
            barre_14.Width = CSng(valeur_14.Text) * coefficient
            nom_15.Text = Nommateriau(15)
            valeur_15.Text = Valeurmateriau(15)
            barre_15.Width = CSng(valeur_15.Text) * coefficient
            nom_16.Text = Nommateriau(16)
            valeur_16.Text = Valeurmateriau(16)
            barre_16.Width = CSng(valeur_16.Text) * coefficient
            nom_17.Text = Nommateriau(17)
            valeur_17.Text = Valeurmateriau(17)
            barre_17.Width = CSng(valeur_17.Text) * coefficient
            nom_18.Text = Nommateriau(18)
            valeur_18.Text = Valeurmateriau(18)
            barre_18.Width = CSng(valeur_18.Text) * coefficient
            nom_19.Text = Nommateriau(19)
            valeur_19.Text = Valeurmateriau(19)
            barre_19.Width = CSng(valeur_19.Text) * coefficient
            nom_20.Text = Nommateriau(20)
            valeur_20.Text = Valeurmateriau(20)
            barre_20.Width = CSng(valeur_20.Text) * coefficient
            nom_21.Text = Nommateriau(21)
            valeur_21.Text = Valeurmateriau(21)
            barre_21.Width = CSng(valeur_21.Text) * coefficient
            nom_22.Text = Nommateriau(22)
            valeur_22.Text = Valeurmateriau(22)
            barre_22.Width = CSng(valeur_22.Text) * coefficient
            nom_23.Text = Nommateriau(23)
            valeur_23.Text = Valeurmateriau(23)
            barre_23.Width = CSng(valeur_23.Text) * coefficient

            aff_unite.Text = Unite
            aff_norme.Text = Norme
            aff_source.Text = Source
            aff_commentaire.Text = Commentaire

            ' The ten tick labels are multiples of the step. A step of 10 labels the axis 10, 20
            ' and so on up to 100, matching the pixel spacing used for the bars.
            repere_1.Text = 1 * Texte
            repere_2.Text = 2 * Texte
            repere_3.Text = 3 * Texte
            repere_4.Text = 4 * Texte
            repere_5.Text = 5 * Texte
            repere_6.Text = 6 * Texte
            repere_7.Text = 7 * Texte
            repere_8.Text = 8 * Texte
            repere_9.Text = 9 * Texte
            repere_10.Text = 10 * Texte

            ' For the seventh and eighth properties, 9999 is shown as "no break" instead of a
            ' number. This runs after the widths are set, so the bars still use the numeric 9999.
            If RadioButton2_7.Checked Or RadioButton2_8.Checked Then
                If valeur_1.Text = "9999" Then valeur_1.Text = "no break"
                If valeur_2.Text = "9999" Then valeur_2.Text = "no break"
                If valeur_3.Text = "9999" Then valeur_3.Text = "no break"
                If valeur_4.Text = "9999" Then valeur_4.Text = "no break"
                If valeur_5.Text = "9999" Then valeur_5.Text = "no break"
                If valeur_6.Text = "9999" Then valeur_6.Text = "no break"
                If valeur_7.Text = "9999" Then valeur_7.Text = "no break"
                If valeur_8.Text = "9999" Then valeur_8.Text = "no break"
                If valeur_9.Text = "9999" Then valeur_9.Text = "no break"
                If valeur_10.Text = "9999" Then valeur_10.Text = "no break"
                If valeur_11.Text = "9999" Then valeur_11.Text = "no break"
                If valeur_12.Text = "9999" Then valeur_12.Text = "no break"
                If valeur_13.Text = "9999" Then valeur_13.Text = "no break"
                If valeur_14.Text = "9999" Then valeur_14.Text = "no break"
                If valeur_15.Text = "9999" Then valeur_15.Text = "no break"
                If valeur_16.Text = "9999" Then valeur_16.Text = "no break"
                If valeur_17.Text = "9999" Then valeur_17.Text = "no break"
                If valeur_18.Text = "9999" Then valeur_18.Text = "no break"
                If valeur_19.Text = "9999" Then valeur_19.Text = "no break"
                If valeur_20.Text = "9999" Then valeur_20.Text = "no break"
                If valeur_21.Text = "9999" Then valeur_21.Text = "no break"
                If valeur_22.Text = "9999" Then valeur_22.Text = "no break"
                If valeur_23.Text = "9999" Then valeur_23.Text = "no break"
            End If
        End If

    End Sub

End Class
