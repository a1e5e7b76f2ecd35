' Routes a click on any per-element value label (aff_w, aff_C and aff_NbTours for elements 1 to
' 4), or on either value box, into the value-entry panel choix_valeurs. The handler first rejects
' senders drawn in black and quantities locked by CheckBox3, CheckBox4 or CheckBox5. It then sets
' the panel heading and units for the clicked quantity, shows the panel, and copies the clicked
' text into either the entry box or the exit box. Which box receives it depends on type_engrenage,
' element_moteur, element_fixe_epicycloidal and element_moteur_epicycloidal, which must already be
' set when the click arrives. Option Strict Off lets sender, typed Object, be read through
' late-bound Name, Text and ForeColor.
Option Strict Off
Option Explicit On

Imports System.Math
Imports System.EventArgs
Imports System.String
Imports System.Convert
Partial Friend Class frm_resistance
    Inherits System.Windows.Forms.Form

#Region "Affichage des sous-menus"

    ''''''''''''''''''''
    ' Choix des valeurs
    ''''''''''''''''''''

    Private Sub AfficherBoiteChoixValeurs(ByVal sender As Object, ByVal eventArgs As EventArgs) Handles aff_w1.Click, aff_C1.Click, aff_NbTours1.Click, aff_w2.Click, aff_C2.Click, aff_NbTours2.Click, aff_w3.Click, aff_C3.Click, aff_NbTours3.Click, aff_w4.Click, aff_C4.Click, aff_NbTours4.Click, aff_valeur_entree.Click, aff_valeur_sortie.Click

        ' The warning text is loaded once here and reused by the three locked-quantity branches
        ' below. It is only displayed if one of CheckBox3, CheckBox4 or CheckBox5 blocks the
        ' click.
        message = texte_objets(6460)
        'Pas de douille
        If sender.forecolor = Color.Black Then
            ' A sender whose ForeColor is Black only gets information message 4810. The panel
            ' stays hidden and neither value box changes. Because sender is Object, ForeColor,
            ' Name and Text are resolved at run time, so every control in the Handles list must
            ' expose them.
            MDIdenture.affichage_information("4810")
            Exit Sub
        End If
        'Choix de l'intitulé et des unités
        If sender.name = aff_w1.Name Or sender.name = aff_w2.Name Or sender.name = aff_w3.Name Or sender.name = aff_w4.Name Then
            ' Speed labels: CheckState 1 is Checked, so with CheckBox3 ticked the click only shows
            ' the warning and the panel never opens. Otherwise the heading and both unit captions
            ' are copied from the affichage_texte labels, with entry and exit sharing one unit.
            If CheckBox3.CheckState = 1 Then
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                Exit Sub
            Else
                texte_rubrique.Text = affichage_texte_3490.Text
                unite_entree.Text = affichage_texte_3491.Text
                unite_sortie.Text = affichage_texte_3491.Text
            End If
        ElseIf sender.name = aff_C1.Name Or sender.name = aff_C2.Name Or sender.name = aff_C3.Name Or sender.name = aff_C4.Name Then
            ' Torque labels follow the same pattern, gated by CheckBox4, with both units taken
            ' from affichage_texte1_3420.
            If CheckBox4.CheckState = 1 Then
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                Exit Sub
            Else
                texte_rubrique.Text = affichage_texte_3420.Text
                unite_entree.Text = affichage_texte1_3420.Text
                unite_sortie.Text = affichage_texte1_3420.Text
            End If
        ElseIf sender.name = aff_NbTours1.Name Or sender.name = aff_NbTours2.Name Or sender.name = aff_NbTours3.Name Or sender.name = aff_NbTours4.Name Then
            ' Turn-count labels are gated by CheckBox5, and their unit is the literal word
            ' rotations rather than a label text. A click on aff_valeur_entree or
            ' aff_valeur_sortie matches none of the three groups, so the heading and units keep
            ' whatever an earlier click set.
            If CheckBox5.CheckState = 1 Then
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                Exit Sub
            Else
                texte_rubrique.Text = affichage_texte_3437.Text
                unite_entree.Text = "rotations"
                unite_sortie.Text = "rotations"
            End If
        End If
        'Puis : 
        choix_valeurs.Visible = True
        ' Reached only when no check above exited. The panel is shown before the routing below, so
        ' it opens even when the routing matches no branch, for example an element-2 label while
        ' type_engrenage is epicycloidal.
        choix_valeurs.BringToFront()

        ' Each branch puts the clicked text into one box, gives that box focus and checks its
        ' matching option. It then empties the other box and clears its ErrorProvider message, so
        ' only one of the two values is pending at a time. A type_engrenage value not listed here
        ' leaves both boxes as they were.
        Select Case type_engrenage
            'Dans le cas où ce n'est pas un engrenage à réseau épicycloïdal
            Case "exter", "conique"
                ' For "exter" and "conique", element_moteur is not read. Element-1 labels always
                ' feed the entry box and element-2 labels the exit box, and clicking either value
                ' box simply keeps its own text there.
                If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                    aff_valeur_entree.Text = sender.text
                    aff_valeur_entree.Focus()
                    valeur_en_entree.Checked = True
                    aff_valeur_sortie.Text = ""
                    ' Clearing the error on the emptied box removes any validation message left
                    ' from an earlier value typed into it.
                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                ElseIf sender.Name = aff_w2.Name Or sender.Name = aff_C2.Name Or sender.Name = aff_NbTours2.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                    aff_valeur_sortie.Text = sender.text
                    aff_valeur_sortie.Focus()
                    valeur_en_sortie.Checked = True
                    aff_valeur_entree.Text = ""
                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                End If

            ' For "inter" and "roue-vis", the driving element's labels feed the entry box. With
            ' element_moteur 1 the mapping is direct, and with 2 it is swapped. Any other
            ' element_moteur value leaves both boxes unchanged.
            Case "inter", "roue-vis"
                Select Case element_moteur
                    Case 1
                        If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                            aff_valeur_entree.Text = sender.text
                            aff_valeur_entree.Focus()
                            valeur_en_entree.Checked = True
                            aff_valeur_sortie.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                        ElseIf sender.Name = aff_w2.Name Or sender.Name = aff_C2.Name Or sender.Name = aff_NbTours2.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                            aff_valeur_sortie.Text = sender.text
                            aff_valeur_sortie.Focus()
                            valeur_en_sortie.Checked = True
                            aff_valeur_entree.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                        End If
                    Case 2
                        ' Swapped case: clicking aff_w1 puts its text in aff_valeur_sortie and
                        ' empties aff_valeur_entree. Clicking aff_valeur_entree itself also falls
                        ' in this first branch, so its text moves to the exit box and the entry
                        ' box is cleared.
                        If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                            aff_valeur_sortie.Text = sender.text
                            aff_valeur_sortie.Focus()
                            valeur_en_sortie.Checked = True
                            aff_valeur_entree.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                        ElseIf sender.Name = aff_w2.Name Or sender.Name = aff_C2.Name Or sender.Name = aff_NbTours2.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                            aff_valeur_entree.Text = sender.text
                            aff_valeur_entree.Focus()
                            valeur_en_entree.Checked = True
                            aff_valeur_sortie.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                        End If
                End Select
            ' "cremaillere" uses exactly the same element_moteur 1/2 mapping as "inter" and
            ' "roue-vis", including the swap when element 2 drives.
            Case "cremaillere"
                Select Case element_moteur
                    Case 1
                        If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                            aff_valeur_entree.Text = sender.text
                            aff_valeur_entree.Focus()
                            valeur_en_entree.Checked = True
                            aff_valeur_sortie.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                        ElseIf sender.Name = aff_w2.Name Or sender.Name = aff_C2.Name Or sender.Name = aff_NbTours2.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                            aff_valeur_sortie.Text = sender.text
                            aff_valeur_sortie.Focus()
                            valeur_en_sortie.Checked = True
                            aff_valeur_entree.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                        End If
                    Case 2
                        If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                            aff_valeur_sortie.Text = sender.text
                            aff_valeur_sortie.Focus()
                            valeur_en_sortie.Checked = True
                            aff_valeur_entree.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                        ElseIf sender.Name = aff_w2.Name Or sender.Name = aff_C2.Name Or sender.Name = aff_NbTours2.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                            aff_valeur_entree.Text = sender.text
                            aff_valeur_entree.Focus()
                            valeur_en_entree.Checked = True
                            aff_valeur_sortie.Text = ""
                            MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                        End If
                End Select

            ' The code pairs element numbers with labels as follows: element 1 with label 1,
            ' element 2 with label 4, and element 3 with label 3. Whichever element drives feeds
            ' the entry box, the remaining free one feeds the exit box, and the fixed element's
            ' labels are not routed. Element-2 labels (aff_w2, aff_C2, aff_NbTours2) are never
            ' routed in this case.
            Case "epicycloidal"
                ' A pair where the fixed and driving elements are equal, or a value outside 1 to
                ' 3, matches no Case and leaves both boxes unchanged.
                Select Case element_fixe_epicycloidal
                    Case 1
                        Select Case element_moteur_epicycloidal
                            Case 2
                                ' Element 1 fixed with element 2 driving: clicking aff_C4 puts its
                                ' text in the entry box and empties the exit box, while clicking
                                ' aff_C3 does the reverse.
                                If sender.Name = aff_w4.Name Or sender.Name = aff_C4.Name Or sender.Name = aff_NbTours4.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                                    aff_valeur_entree.Text = sender.text
                                    aff_valeur_entree.Focus()
                                    valeur_en_entree.Checked = True
                                    aff_valeur_sortie.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                                ElseIf sender.Name = aff_w3.Name Or sender.Name = aff_C3.Name Or sender.Name = aff_NbTours3.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                                    aff_valeur_sortie.Text = sender.text
                                    aff_valeur_sortie.Focus()
                                    valeur_en_sortie.Checked = True
                                    aff_valeur_entree.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                                End If
                            Case 3
                                ' Element 3 driving reverses the previous mapping: label-4 values
                                ' go to the exit box and label-3 values to the entry box.
                                If sender.Name = aff_w4.Name Or sender.Name = aff_C4.Name Or sender.Name = aff_NbTours4.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                                    aff_valeur_sortie.Text = sender.text
                                    aff_valeur_sortie.Focus()
                                    valeur_en_sortie.Checked = True
                                    aff_valeur_entree.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                                ElseIf sender.Name = aff_w3.Name Or sender.Name = aff_C3.Name Or sender.Name = aff_NbTours3.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                                    aff_valeur_entree.Text = sender.text
                                    aff_valeur_entree.Focus()
                                    valeur_en_entree.Checked = True
                                    aff_valeur_sortie.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                                End If
                        End Select
                    ' Element 2 fixed: labels 1 and 3 are the free pair. Element 1 driving sends
                    ' label 1 to entry, and element 3 driving sends label 3 to entry.
                    Case 2
                        Select Case element_moteur_epicycloidal
                            Case 1
                                If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                                    aff_valeur_entree.Text = sender.text
                                    aff_valeur_entree.Focus()
                                    valeur_en_entree.Checked = True
                                    aff_valeur_sortie.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                                ElseIf sender.Name = aff_w3.Name Or sender.Name = aff_C3.Name Or sender.Name = aff_NbTours3.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                                    aff_valeur_sortie.Text = sender.text
                                    aff_valeur_sortie.Focus()
                                    valeur_en_sortie.Checked = True
                                    aff_valeur_entree.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                                End If
                            Case 3
                                If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                                    aff_valeur_sortie.Text = sender.text
                                    aff_valeur_sortie.Focus()
                                    valeur_en_sortie.Checked = True
                                    aff_valeur_entree.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                                ElseIf sender.Name = aff_w3.Name Or sender.Name = aff_C3.Name Or sender.Name = aff_NbTours3.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                                    aff_valeur_entree.Text = sender.text
                                    aff_valeur_entree.Focus()
                                    valeur_en_entree.Checked = True
                                    aff_valeur_sortie.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                                End If
                        End Select
                    ' Element 3 fixed: labels 1 and 4 are the free pair, routed the same way as
                    ' above.
                    Case 3
                        Select Case element_moteur_epicycloidal
                            Case 1
                                If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                                    aff_valeur_entree.Text = sender.text
                                    aff_valeur_entree.Focus()
                                    valeur_en_entree.Checked = True
                                    aff_valeur_sortie.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                                ElseIf sender.Name = aff_valeur_sortie.Name Or sender.Name = aff_w4.Name Or sender.Name = aff_C4.Name Or sender.Name = aff_NbTours4.Name Or sender.Name = valeur_en_sortie.Name Then
                                    aff_valeur_sortie.Text = sender.text
                                    aff_valeur_sortie.Focus()
                                    valeur_en_sortie.Checked = True
                                    aff_valeur_entree.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                                End If
                            Case 2
                                ' Element 2 driving: label-1 values now go to the exit box, and
                                ' label-4 values, or the exit box itself, go to the entry box.
                                If sender.Name = aff_w1.Name Or sender.Name = aff_C1.Name Or sender.Name = aff_NbTours1.Name Or sender.Name = aff_valeur_entree.Name Or sender.Name = valeur_en_entree.Name Then
                                    aff_valeur_sortie.Text = sender.text
                                    aff_valeur_sortie.Focus()
                                    valeur_en_sortie.Checked = True
                                    aff_valeur_entree.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
                                ElseIf sender.Name = aff_w4.Name Or sender.Name = aff_C4.Name Or sender.Name = aff_NbTours4.Name Or sender.Name = aff_valeur_sortie.Name Or sender.Name = valeur_en_sortie.Name Then
                                    aff_valeur_entree.Text = sender.text
                                    aff_valeur_entree.Focus()
                                    valeur_en_entree.Checked = True
                                    aff_valeur_sortie.Text = ""
                                    MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
                                End If
                        End Select
                End Select
        End Select

    End Sub

#End Region

End Class
