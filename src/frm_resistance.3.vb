' Sets the form's captions from the shared texte_objets table, and reacts to user actions on the
' form. Clicking a caption label opens the matching help entry through MDIdenture, and editing any
' of five input fields reruns calcul_engrenage. Each label's number suffix is both its text index
' and its help index, so the control names must keep that pattern for both paths to work.
Partial Class frm_resistance
    Inherits System.Windows.Forms.Form

    Public Sub affichage_texte()
        ' If one assignment raises an error, it is skipped and the remaining captions are still
        ' set, so one bad entry does not leave the rest of the form blank.
        On Error Resume Next
        ' Each control gets the table entry whose index matches the number in its name, so adding
        ' a control means adding a matching line here.
        Button_2640.Text = texte_objets(2640)
        Button_2010.Text = texte_objets(2010)
        Button_2020.Text = texte_objets(2020)

        CheckBox1.Text = texte_objets(3443)
        CheckBox2.Text = texte_objets(3444)
        CheckBox6.Text = texte_objets(3458)

        affichage_texte_3400.Text = texte_objets(3400)
        affichage_texte_3405.Text = texte_objets(3405)
        affichage_texte_3410.Text = texte_objets(3410)
        affichage_texte_3415.Text = texte_objets(3415)
        affichage_texte_3420.Text = texte_objets(3420)
        affichage_texte_3425.Text = texte_objets(3425)
        affichage_texte_3437.Text = texte_objets(3437)
        affichage_texte_3440.Text = texte_objets(3440)
        affichage_texte_3442.Text = texte_objets(3442)
        affichage_texte_3445.Text = texte_objets(3445)
        affichage_texte_3446.Text = texte_objets(3446)
        affichage_texte_3448.Text = texte_objets(3448)
        affichage_texte_3450.Text = texte_objets(3450)
        affichage_texte_3455.Text = texte_objets(3455)
        affichage_texte_3460.Text = texte_objets(3460)
        affichage_texte_3478.Text = texte_objets(3478)
        affichage_texte_3479.Text = texte_objets(3479)
        affichage_texte_3480.Text = texte_objets(3480)
        affichage_texte_3490.Text = texte_objets(3490)
        affichage_texte_3491.Text = texte_objets(3491)
        affichage_texte_3515.Text = texte_objets(3515)
        affichage_texte_3520.Text = texte_objets(3520)
        affichage_texte_3525.Text = texte_objets(3525)
        affichage_texte_3530.Text = texte_objets(3530)
        affichage_texte_3535.Text = texte_objets(3535)
        affichage_texte_3540.Text = texte_objets(3540)
        affichage_texte_3542.Text = texte_objets(3542)
        affichage_texte_3545.Text = texte_objets(3545)
        affichage_texte_3550.Text = texte_objets(3550)
        affichage_texte_3551.Text = texte_objets(3551)
        affichage_texte_4500.Text = texte_objets(4500)
        affichage_texte_4510.Text = texte_objets(4510)
        affichage_texte_4520.Text = texte_objets(4520)
        affichage_texte_4530.Text = texte_objets(4530)
        affichage_texte_4541.Text = texte_objets(4541)
        affichage_texte_4542.Text = texte_objets(4542)
        affichage_texte_4543.Text = texte_objets(4543)
        ' This second label reuses entry 3400, so it always shows the same caption as
        ' affichage_texte_3400.
        affichage_texte3_3400.Text = texte_objets(3400)

        ' The input and output value labels take entries 2660 and 2670, which do not follow the
        ' name-suffix pattern.
        valeur_en_entree.Text = texte_objets(2660)
        valeur_en_sortie.Text = texte_objets(2670)

    End Sub

    Private Sub affichage_info(ByVal sender As Object, ByVal e As System.EventArgs) Handles affichage_texte_3440.Click, Label6.Click, affichage_texte_3540.Click, affichage_texte_3545.Click, affichage_texte_3550.Click, _
                     affichage_texte_3425.Click, affichage_texte_3410.Click, affichage_texte_3490.Click, affichage_texte_3415.Click, affichage_texte_3420.Click, affichage_texte_3405.Click, _
                     affichage_texte_3400.Click, affichage_texte_3450.Click, affichage_texte_3460.Click, affichage_texte_3455.Click, affichage_texte_3445.Click, affichage_texte_3515.Click, _
                     affichage_texte_3535.Click, affichage_texte_3530.Click, affichage_texte_3525.Click, affichage_texte_3520.Click, _
                     affichage_texte_4510.Click, affichage_texte3_3400.Click, affichage_texte_4500.Click, affichage_texte_4530.Click, affichage_texte_4520.Click, affichage_texte_3446.Click, affichage_texte_3448.Click, affichage_texte_3442.Click, _
                     affichage_texte_3480.Click, affichage_texte_3478.Click, affichage_texte_3479.Click, affichage_texte_3542.Click, affichage_texte_3437.Click, affichage_texte_3551.Click, _
                     affichage_texte_4543.Click, affichage_texte_4542.Click, affichage_texte_4541.Click

        ' sender is an Object, so Name is resolved at run time; the last four characters become
        ' the index, e.g. affichage_texte_3440 gives "3440", and affichage_texte3_3400 gives
        ' "3400", the same as affichage_texte_3400.
        index_information = Strings.Right(sender.Name, 4)
        MDIdenture.affichage_information(index_information)

    End Sub

    Private Sub entree_donnee_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_Ft_1_2.TextChanged, aff_E1.TextChanged, aff_E2.TextChanged, aff_E3.TextChanged, aff_kw_VDI.TextChanged
        ' TextChanged can fire while the form is still being built, so the calculation is skipped
        ' until initialization ends.
        If IsInitializing Then Return
        ' The recalculation starts only when index_calcul_boucle is 0, so text changes made while
        ' it is nonzero do not start another calcul_engrenage call.
        If index_calcul_boucle = 0 Then
            calcul_engrenage()
        End If
    End Sub
End Class
