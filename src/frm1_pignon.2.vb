' Fills the gear form's captions from texte_objets and handles several of its interactions, all
' keyed on the shared type_engrenage value. affichage_texte sets every label, option and button
' text, rebuilds the aff_sens1 list, then calls parametrage_formes_dents. affichage_info turns a
' clicked label's name into a text index and passes it to MDIdenture.affichage_information. The
' paint handler redraws the tooth preview through frm_tracage, but only while this form is the
' active MDI child. The RbtDentureDroit/RbtDentureHelical handler asks for confirmation before
' zeroing a nonzero beta (beta1 for "gauche"), then refreshes through affichage_elements.
Partial Friend Class frm1_pignon
    Inherits System.Windows.Forms.Form

    Public Sub affichage_texte()
        ' With On Error Resume Next, a failing lookup or assignment is skipped and the remaining
        ' captions are still set, so one bad entry does not leave the rest of the form unlabelled.
        On Error Resume Next
        Frame11.Text = texte_objets(3131)
        Option1.Text = texte_objets(3012)
        Option2.Text = texte_objets(3014)
        Option3.Text = texte_objets(3020)
        Option4.Text = texte_objets(3132)
        Option5.Text = texte_objets(3134)
        Option6.Text = texte_objets(3136)

        Option71.Text = texte_objets(3252)
        Option72.Text = texte_objets(3014)
        Option9.Text = texte_objets(3026)
        Option10.Text = texte_objets(3030)
        Option11.Text = texte_objets(3028)
        Option12.Text = texte_objets(3032)

        Command4.Text = texte_objets(2020)
        Command6.Text = texte_objets(2020)

        Command7.Text = texte_objets(2020)

        Command9.Text = texte_objets(2010)
        Command10.Text = texte_objets(2010)
        Command11.Text = texte_objets(2010)
        Button1.Text = texte_objets(2010)

        Command13.Text = texte_objets(2020)
        Command16.Text = texte_objets(2010)
        Command17.Text = texte_objets(2020)
        Command18.Text = texte_objets(2010)
        Command19.Text = texte_objets(2020)

        RbtDentureDroit.Text = texte_objets(3170)
        RbtDentureHelical.Text = texte_objets(3171)

        CheckBox1.Text = texte_objets(3137)

        Check0.Text = texte_objets(3091)
        aff_ISO53.Text = texte_objets(3290)

        affichage_texte_3000.Text = texte_objets(3000)
        affichage_texte_3002.Text = texte_objets(3002)
        affichage_texte_3004.Text = texte_objets(3004)
        affichage_texte_3006.Text = texte_objets(3006)
        affichage_texte_3008.Text = texte_objets(3008)
        affichage_texte_3010.Text = texte_objets(3010)
        affichage_texte_3012.Text = texte_objets(3012)
        affichage_texte_3014.Text = texte_objets(3014)
        affichage_texte_3016.Text = texte_objets(3016)
        affichage_texte_3018.Text = texte_objets(3018)
        affichage_texte_3020.Text = texte_objets(3020)
        affichage_texte_3022.Text = texte_objets(3022)

        affichage_texte_3252.Text = texte_objets(3252)
        affichage_texte_3250.Text = texte_objets(3250)
        affichage_texte_4400.Text = texte_objets(4400)
        affichage_texte_1314.Text = texte_objets(1314)
        affichage_texte_3026.Text = texte_objets(3026)
        affichage_texte_3028.Text = texte_objets(3028)
        affichage_texte_3030.Text = texte_objets(3030)
        affichage_texte_3032.Text = texte_objets(3032)
        affichage_texte_3034.Text = texte_objets(3034)
        affichage_texte_3036.Text = texte_objets(3036)
        affichage_texte_3038.Text = texte_objets(3038)
        affichage_texte_3040.Text = texte_objets(3040)
        affichage_texte_3042.Text = texte_objets(3042)
        affichage_texte_2278.Text = texte_objets(2278)
        affichage_texte_2288.Text = texte_objets(2288)
        affichage_texte_3048.Text = texte_objets(3048)

        affichage_texte_3256.Text = texte_objets(3256)
        affichage_texte_4410.Text = texte_objets(4410)
        affichage_texte_4420.Text = texte_objets(4420)
        affichage_texte_4430.Text = texte_objets(4430)
        affichage_texte_4440.Text = texte_objets(4440)

        affichage_texte_3140.Text = texte_objets(3140)
        affichage_texte_3089.Text = texte_objets(3089)
        affichage_texte_3090.Text = texte_objets(3090)
        affichage_texte_3139.Text = texte_objets(3139)

        affichage_texte_4460.Text = texte_objets(4460)
        affichage_texte_4470.Text = texte_objets(4470)
        affichage_texte_4480.Text = texte_objets(4480)
        affichage_texte_4490.Text = texte_objets(4490)

        affichage_texte2_3049.Text = texte_objets(3049)
        affichage_texte2_3018.Text = texte_objets(3018)
        Check0.Text = texte_objets(3091)

        ' The list is cleared before refilling so that repeated calls do not stack duplicate
        ' entries. The three texts go in the fixed order sensHeliceDroite, sensHeliceGauche,
        ' sensHeliceZero, and the stored sensHelice1 is then shown as the current text.
        aff_sens1.Items.Clear()
        sensHeliceDroite = texte_objets(3560)
        sensHeliceGauche = texte_objets(3562)
        sensHeliceZero = texte_objets(3564)
        aff_sens1.Items.Add(sensHeliceDroite)
        aff_sens1.Items.Add(sensHeliceGauche)
        aff_sens1.Items.Add(sensHeliceZero)
        aff_sens1.Text = sensHelice1

        parametrage_formes_dents()

        ' These three captions are assigned again after parametrage_formes_dents, so they end with
        ' these texts whatever that call set in between.
        affichage_texte_3250.Text = texte_objets(3250)
        affichage_texte_3252.Text = texte_objets(3252)
        affichage_texte_3256.Text = texte_objets(3256)
    End Sub

    Private Sub affichage_info(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles affichage_texte_3252.Click, affichage_texte_3250.Click, affichage_texte_3002.Click, affichage_texte_3004.Click, affichage_texte_3000.Click, affichage_texte_3006.Click, affichage_texte_3008.Click, affichage_texte_3010.Click, affichage_texte_3012.Click, affichage_texte_3014.Click, affichage_texte_3022.Click, affichage_texte_3020.Click, affichage_texte_3018.Click, affichage_texte_3016.Click, affichage_texte_2288.Click, affichage_texte_2278.Click, affichage_texte_3256.Click, affichage_texte_3040.Click, affichage_texte_3038.Click, affichage_texte_3030.Click, affichage_texte_3032.Click, affichage_texte_3042.Click, affichage_texte_3026.Click, affichage_texte_3028.Click, affichage_texte_3036.Click, affichage_texte_3034.Click, affichage_texte_3048.Click, affichage_texte_4400.Click, affichage_texte_4410.Click, affichage_texte_4420.Click, affichage_texte_4430.Click, affichage_texte_4440.Click, affichage_texte_3308.Click, affichage_texte_4490.Click, affichage_texte_4480.Click, affichage_texte_4470.Click, affichage_texte_4460.Click
        ' The default index is the last four characters of the clicked control's name, for example
        ' "affichage_texte_3026" gives "3026". The Select below may replace it for some gear
        ' types.
        index_information = Strings.Right(sender.Name, 4)
        ' Only three labels (3026, 3028, 3034) get type-specific indexes, plus 3048 for "conique".
        ' For example, clicking affichage_texte_3026 gives "3024" for "roue-vis", "3025" for
        ' "cremaillere", "4560" for "conique", and stays "3026" for any other type.
        Select Case type_engrenage
            Case Is = "roue-vis"
                Select Case sender.Name
                    Case Is = affichage_texte_3026.Name
                        index_information = CStr(3024)
                    Case Is = affichage_texte_3028.Name
                        index_information = CStr(3027)
                    Case Is = affichage_texte_3034.Name
                        index_information = CStr(3033)
                End Select
            Case Is = "cremaillere"
                Select Case sender.Name
                    Case Is = affichage_texte_3026.Name
                        index_information = CStr(3025)
                    Case Is = affichage_texte_3028.Name
                        index_information = CStr(3029)
                    Case Is = affichage_texte_3034.Name
                        index_information = CStr(3035)
                End Select
            Case Is = "conique"
                Select Case sender.Name
                    Case Is = affichage_texte_3026.Name
                        index_information = CStr(4560)
                    Case Is = affichage_texte_3028.Name
                        index_information = CStr(4570)
                    Case Is = affichage_texte_3034.Name
                        index_information = CStr(4550)
                    Case Is = affichage_texte_3048.Name
                        index_information = CStr(4580)
                End Select
        End Select
        ' The same handler serves every listed label, so the index resolved above is the only
        ' thing that varies from one label to another.
        MDIdenture.affichage_information(index_information)
    End Sub

    Friend Sub image_dent1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles image_dent1.Paint
        ' Painting is skipped unless MDIdenture's active child has this form's Name. This stops
        ' the preview from being drawn while another child form is in front or no child is active.
        If MDIdenture.ActiveMdiChild Is Nothing OrElse Not MDIdenture.ActiveMdiChild.Name = Me.Name Then Exit Sub
        ' Each group of types uses a different drawing routine. A type_engrenage value not listed
        ' here draws nothing.
        Select Case type_engrenage
            Case Is = "exter", "inter", "gauche", "conique", "epicycloidal"
                frm_tracage.tracage_profil_denture()
            Case Is = "roue-vis" : frm_tracage.tracage_profil_vis()
            Case Is = "cremaillere" : frm_tracage.tracage_profil_cremaillere()
        End Select
    End Sub

    Private Sub affichage_droit_helical(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbtDentureHelical.Click, RbtDentureDroit.Click
        ' The Droit button only prompts when the current beta is nonzero. The Helical button
        ' always just refreshes through affichage_elements.
        If sender.name = RbtDentureDroit.Name Then
            message = texte_objets(6410)
            Select Case type_engrenage
                Case Is = "exter", "inter", "cremaillere", "roue-vis", "conique", "epicycloidal"
                    If Not beta = 0 Then
                        reponse = CStr(MsgBox(message, MsgBoxStyle.YesNo, titre_logiciel))
                        ' MsgBox returns 7 for No. The helical option is then re-checked and focus
                        ' moves to aff_beta, keeping the existing value, and the sub exits before
                        ' any refresh.
                        If CDbl(reponse) = 7 Then
                            RbtDentureHelical.Checked = True
                            aff_beta.Focus()
                            Exit Sub
                        ElseIf CDbl(reponse) = 6 Then
                            aff_beta.Text = "0"
                            affichage_elements()
                        End If
                    End If
                    ' When beta was already zero, no prompt is shown and the display is refreshed
                    ' directly.
                    If beta = 0 Then affichage_elements()
                ' "gauche" follows the same confirm-and-reset steps, but it tests beta1 instead of
                ' beta. It still writes the zero into aff_beta.
                Case Is = "gauche"
                    If Not beta1 = 0 Then
                        reponse = CStr(MsgBox(message, MsgBoxStyle.YesNo, titre_logiciel))
                        If CDbl(reponse) = 7 Then
                            RbtDentureHelical.Checked = True
                            aff_beta.Focus()
                            Exit Sub
                        ElseIf CDbl(reponse) = 6 Then
                            aff_beta.Text = "0"
                            affichage_elements()
                        End If
                    End If
                    If beta1 = 0 Then affichage_elements()
            End Select
        ElseIf sender.name = RbtDentureHelical.Name Then
            affichage_elements()
        End If
    End Sub

End Class
