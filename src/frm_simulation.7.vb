' Works out how many simulation runs a parameter sweep gives and shows the counts on the form.
' LectureValeurs runs first, then each of ten checkbox-controlled parameters gets a value count
' from its start, end and step fields. The counts are multiplied into a total, and the total and
' each count are written to their labels. Each end field valeurX2 is raised by one step in place,
' so it keeps that raised value after the call. Any runtime error jumps to one handler that shows
' a message box.
Option Strict Off
Option Explicit On
Partial Friend Class frm_simulation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every count is rebuilt from scratch on each call, so nothing from an earlier call carries
    ''' into the total.
    ''' </summary>
    Public Sub calcul_nb_combinaisons()
        On Error GoTo erreur
        ' Each count starts at 1, the neutral factor, so an unchecked parameter or one with a step
        ' of zero or less leaves the total unchanged.
        nb_combinaison1 = 1
        nb_combinaison2 = 1
        nb_combinaison3 = 1
        nb_combinaison4 = 1
        nb_combinaison5 = 1
        nb_combinaison6 = 1
        nb_combinaison7 = 1
        nb_combinaison8 = 1
        nb_combinaison9 = 1
        nb_combinaison10 = 1
        ' Runs before any start, end or step field below is read or changed.
        LectureValeurs()
        If Check1_1.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Adding one step makes the division count values rather than gaps: start 0, end 1,
            ' step 0.25 gives (1.25 - 0) / 0.25 + 0.1 = 5.1, truncated to 5 values 0, 0.25, 0.5,
            ' 0.75, 1.
            valeur12 = valeur12 + increment10
            ' A zero step would divide by zero, so the count stays 1 here.
            If increment10 > 0 Then
                ' Fix drops a part step; + 0.1 keeps an end that the sweep reaches within a tenth of a step.
                nb_combinaison1 = Fix((valeur12 - valeur11) / increment10 + 0.1)
            End If
        End If
        ' Parameters 2 to 10 repeat the first block, each with its own checkbox, fields and count.
        If Check1_2.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur22 = valeur22 + increment20
            If increment20 > 0 Then
                nb_combinaison2 = Fix((valeur22 - valeur21) / increment20 + 0.1)
            End If
        End If
        If Check1_3.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur32 = valeur32 + increment30
            If increment30 > 0 Then
                nb_combinaison3 = Fix((valeur32 - valeur31) / increment30 + 0.1)
            End If
        End If
        If Check1_4.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur42 = valeur42 + increment40
            If increment40 > 0 Then
                nb_combinaison4 = Fix((valeur42 - valeur41) / increment40 + 0.1)
            End If
        End If
        If Check1_5.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur52 = valeur52 + increment50
            If increment50 > 0 Then
                nb_combinaison5 = Fix((valeur52 - valeur51) / increment50 + 0.1)
            End If
        End If
        If Check1_6.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur62 = valeur62 + increment60
            If increment60 > 0 Then
                nb_combinaison6 = Fix((valeur62 - valeur61) / increment60 + 0.1)
            End If
        End If
        If Check1_7.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur72 = valeur72 + increment70
            If increment70 > 0 Then
                nb_combinaison7 = Fix((valeur72 - valeur71) / increment70 + 0.1)
            End If
        End If
        If Check1_8.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur82 = valeur82 + increment80
            If increment80 > 0 Then
                nb_combinaison8 = Fix((valeur82 - valeur81) / increment80 + 0.1)
            End If
        End If
        If Check1_9.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur92 = valeur92 + increment90
            If increment90 > 0 Then
                nb_combinaison9 = Fix((valeur92 - valeur91) / increment90 + 0.1)
            End If
        End If
        If Check1_10.CheckState = System.Windows.Forms.CheckState.Checked Then
            valeur102 = valeur102 + increment100
            If increment100 > 0 Then
                nb_combinaison10 = Fix((valeur102 - valeur101) / increment100 + 0.1)
            End If
        End If
        ' Multiplying gives one run per combination, so counts of 5 and 3 with eight 1s give 15.
        ' An end below the start can truncate a count to 0: start 5, end 3 and step 1 give
        ' Fix(-0.9) = 0, which makes the total 0.
        nb_combinaison_total = nb_combinaison1 * nb_combinaison2 * nb_combinaison3 _
        * nb_combinaison4 * nb_combinaison5 * nb_combinaison6 * nb_combinaison7 * nb_combinaison8 _
        * nb_combinaison9 * nb_combinaison10
        ' The "0" format shows the total as a whole number with no separators.
        nb_total_simulations.Text = Format(nb_combinaison_total, "0")
        ' A count of 1 is shown as 0 whether the parameter is unchecked, has no positive step, or
        ' covers a single value.
        If nb_combinaison1 = 1 Then
            nb_simulation_1.Text = "0"
        Else
            nb_simulation_1.Text = Format(nb_combinaison1, "0")
        End If
        If nb_combinaison2 = 1 Then
            nb_simulation_2.Text = "0"
        Else
            nb_simulation_2.Text = Format(nb_combinaison2, "0")
        End If
        If nb_combinaison3 = 1 Then
            nb_simulation_3.Text = "0"
        Else
            nb_simulation_3.Text = Format(nb_combinaison3, "0")
        End If
        If nb_combinaison4 = 1 Then
            nb_simulation_4.Text = "0"
        Else
            nb_simulation_4.Text = Format(nb_combinaison4, "0")
        End If
        If nb_combinaison5 = 1 Then
            nb_simulation_5.Text = "0"
        Else
            nb_simulation_5.Text = Format(nb_combinaison5, "0")
        End If
        If nb_combinaison6 = 1 Then
            nb_simulation_6.Text = "0"
        Else
            nb_simulation_6.Text = Format(nb_combinaison6, "0")
        End If
        If nb_combinaison7 = 1 Then
            nb_simulation_7.Text = "0"
        Else
            nb_simulation_7.Text = Format(nb_combinaison7, "0")
        End If
        If nb_combinaison8 = 1 Then
            nb_simulation_8.Text = "0"
        Else
            nb_simulation_8.Text = Format(nb_combinaison8, "0")
        End If
        If nb_combinaison9 = 1 Then
            nb_simulation_9.Text = "0"
        Else
            nb_simulation_9.Text = Format(nb_combinaison9, "0")
        End If
        If nb_combinaison10 = 1 Then
            nb_simulation_10.Text = "0"
        Else
            nb_simulation_10.Text = Format(nb_combinaison10, "0")
        End If
        Exit Sub
' Reached from any error above, and labels written before the error keep their new text.
erreur:
        ' The box text comes from the texte_objets table, with " error 210" appended.
        message = texte_objets(6440)
        MsgBox(message & " error 210", MsgBoxStyle.Exclamation, titre_logiciel)
    End Sub
End Class
