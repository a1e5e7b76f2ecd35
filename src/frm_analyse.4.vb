' Shows an explanatory message when the user clicks a coloured indicator or one of the aff_ result
' controls on the analysis form. For an indicator, a message code is chosen from which control was
' clicked and its background colour at click time, and that code is passed to
' MDIdenture.affichage_information. For two indicators, the code also depends on type_engrenage.
' Clicking any of the aff_ controls passes one fixed code. Nothing on the form is changed here;
' the colour is only read back.
Partial Friend Class frm_analyse
    Inherits System.Windows.Forms.Form

    ' le 22/10/09

    Private Sub Selection_index(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles index_3038.Click, index_3046.Click, index_3066.Click, index_3060.Click, index_3055.Click, index_3052.Click, index_3056.Click, index_3078.Click, index_3074.Click, index_3072.Click, index_3080.Click

        ' sender is typed Object, so .Name is resolved at run time by late binding. The result is
        ' compared with each handled control's Name to find which one raised Click, so every
        ' handled control needs a distinct Name or the first matching branch wins.
        Dim Name As Object = sender.Name

        If Name = index_3052.Name Then

            ' The colour tests are separate Ifs, not ElseIf, but a colour can equal at most one of
            ' Red, Orange or Lime, so at most one message is shown. Any other BackColor shows
            ' nothing.
            If (index_3052.BackColor = Color.Red) Then

                ' On Red, the code follows type_engrenage: "inter" gives 4015 and the six listed
                ' types give 4010. Any other value shows no message.
                Select Case type_engrenage
                    Case "inter"
                        MDIdenture.affichage_information("4015")

                    Case "exter", "roue-vis", "gauche", "conique", "cremaillere", "epicycloidal"
                        MDIdenture.affichage_information("4010")
                End Select
            End If

            If (index_3052.BackColor = Color.Orange) Then

                Select Case type_engrenage
                    Case "inter"
                        MDIdenture.affichage_information("4025")


                    Case "exter", "roue-vis", "gauche", "conique", "cremaillere", "epicycloidal"
                        MDIdenture.affichage_information("4020")
                End Select
            End If

            ' Lime ignores type_engrenage and gives 4000, the code most indicators use for Lime.
            If (index_3052.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3055.Name Then

            ' Same scheme as index_3052 with codes raised by 20, for example Red with "inter"
            ' gives 4035 instead of 4015.
            If (index_3055.BackColor = Color.Red) Then

                Select Case type_engrenage
                    Case "inter"
                        MDIdenture.affichage_information("4035")

                    Case "exter", "roue-vis", "gauche", "conique", "cremaillere", "epicycloidal"
                        MDIdenture.affichage_information("4030")
                End Select
            End If

            If (index_3055.BackColor = Color.Orange) Then

                Select Case type_engrenage
                    Case "inter"
                        MDIdenture.affichage_information("4045")

                    Case "exter", "roue-vis", "gauche", "conique", "cremaillere", "epicycloidal"
                        MDIdenture.affichage_information("4040")
                End Select
            End If

            If (index_3055.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3056.Name Then

            ' index_3056 and index_3060 map the three colours to the same codes, 4050, 4060 and
            ' 4070. Lime has its own code here instead of 4000.
            If (index_3056.BackColor = Color.Red) Then

                MDIdenture.affichage_information("4050")

            End If

            If (index_3056.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4060")
            End If

            If (index_3056.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4070")
            End If

        ElseIf Name = index_3060.Name Then

            If (index_3060.BackColor = Color.Red) Then
                MDIdenture.affichage_information("4050")
            End If

            If (index_3060.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4060")
            End If

            If (index_3060.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4070")
            End If

        ElseIf Name = index_3072.Name Then

            ' index_3072 has no Red branch, so clicking it while red shows nothing. Its Lime code
            ' is 4090 rather than 4000.
            If (index_3072.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4080")
            End If

            If (index_3072.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4090")
            End If

        ElseIf Name = index_3074.Name Then

            ' Like index_3072, index_3074 reacts only to Orange and Lime.
            If (index_3074.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4100")
            End If

            If (index_3074.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3066.Name Then

            ' From here on, each indicator has its own Red/Orange pair of codes, 10 apart
            ' (4110/4120, 4130/4140, 4150/4160, 4170/4180, 4190/4200), and Lime falls back to
            ' 4000.
            If (index_3066.BackColor = Color.Red) Then
                MDIdenture.affichage_information("4110")
            End If

            If (index_3066.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4120")
            End If

            If (index_3066.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3080.Name Then

            If (index_3080.BackColor = Color.Red) Then
                MDIdenture.affichage_information("4130")
            End If

            If (index_3080.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4140")
            End If

            If (index_3080.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3078.Name Then

            If (index_3078.BackColor = Color.Red) Then
                MDIdenture.affichage_information("4150")
            End If

            If (index_3078.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4160")
            End If

            If (index_3078.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3046.Name Then

            If (index_3046.BackColor = Color.Red) Then
                MDIdenture.affichage_information("4170")
            End If

            If (index_3046.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4180")
            End If

            If (index_3046.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        ElseIf Name = index_3038.Name Then

            If (index_3038.BackColor = Color.Red) Then
                MDIdenture.affichage_information("4190")
            End If


            If (index_3038.BackColor = Color.Orange) Then
                MDIdenture.affichage_information("4200")
            End If

            If (index_3038.BackColor = Color.Lime) Then
                MDIdenture.affichage_information("4000")
            End If

        End If

    End Sub

    ''' <summary>
    ''' One handler serves all the listed aff_ controls and always passes 4810, whichever control
    ''' was clicked and whatever its colour.
    ''' </summary>
    Private Sub erreurClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_epsilonB.Click, aff_epsilonA.Click, aff_interference.Click, aff_jeu_b.Click, aff_Alphaw.Click, aff_epsilonG.Click, aff_jeu_rap2.Click, aff_jeu_rap1.Click, aff_rap2.Click, aff_rap1.Click, aff_jeu_fd2.Click, aff_jeu_fd1.Click, aff_rat2.Click, aff_rat1.Click, aff_gs2.Click, aff_gs1.Click, aff_IB_p100.Click, aff_AI_p100.Click
        MDIdenture.affichage_information("4810")
    End Sub

End Class
