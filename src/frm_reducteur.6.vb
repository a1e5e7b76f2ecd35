' Drives the reducer form's interactive parts: clicking an information label shows a help text,
' and a pop-up entry box lets the user type a global speed, torque or turn count for either the
' input or the output side. AfficherBoiteChoixValeurs fills and shows the box and marks which side
' is being typed. CalculerBoiteChoixValeurs reads that side, derives the other through
' rapport_global (and through rendement1_global for torque when efficiency is ticked), writes both
' display fields and hides the box. Enter and Escape in the entry fields lead to the compute and
' close handlers. The handlers share form-level values such as rapport_global and the couple,
' vitesse and NbTours fields, and several finish by calling calcul_engrenage or the resize handler
' so the rest of the form is refreshed.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Math
#End Region

Partial Public Class frm_reducteur
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "
#End Region

#Region "Affichage des messages d'information"
    ''' <summary>
    ''' One handler serves every information label and picks the message from the control's name
    ''' rather than from its text.
    ''' </summary>
    Private Sub affichage_info(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles affichage_texte1_3440.Click, _
        affichage_texte1_3420.Click, _
        affichage_texte1_3490.Click, _
        affichage_texte1_3128.Click, _
        affichage_texte1_3062.Click, _
        affichage_texte1_3000.Click, _
        affichage_texte2_3440.Click, _
        affichage_texte2_3420.Click, _
        affichage_texte2_3490.Click, _
        affichage_texte2_3128.Click, _
        affichage_texte2_3062.Click, _
        affichage_texte2_3000.Click, _
        affichage_texte0_3437.Click, _
        affichage_texte0_3420.Click, _
        affichage_texte0_3490.Click, _
        affichage_texte0_3125.Click, _
        affichage_texte0_3063.Click
        ' The key is the last four characters of the late-bound name, so affichage_texte1_3440 and
        ' affichage_texte2_3440 both show message "3440". Each handled label's name must therefore
        ' end in its four-character message key.
        index_information = VB.Right(sender.Name, 4)
        MDIdenture.affichage_information(index_information)
    End Sub
#End Region

#Region "Entree valeur par RadioButton"
    ''' <summary>
    ''' Recomputes the torque on the side that is not selected whenever either radio button or the
    ''' efficiency tick changes. Example with input torque 10, rapport_global 3 and
    ''' rendement1_global 0.95: the output is 10 × 3 × 0.95 = 28.5, shown as "28.500". Solving from
    ''' the output side divides by both factors instead.
    ''' </summary>
    Private Sub entree_valeurs(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt_couple_global_entree.CheckedChanged, rbt_couple_global_sortie.CheckedChanged, chk_calcul_avec_rendement.CheckedChanged
        'Calcul avec rendement
        If chk_calcul_avec_rendement.Checked = True Then
            If rbt_couple_global_entree.Checked = True Then
                couple_global_sortie = couple_global_entree * rapport_global * rendement1_global
                aff_couple_global_sortie.Text = Format(couple_global_sortie, "0.000")
            End If
            If rbt_couple_global_sortie.Checked = True Then
                couple_global_entree = couple_global_sortie / rapport_global / rendement1_global
                aff_couple_global_entree.Text = Format(couple_global_entree, "0.000")
            End If
        End If

        'Calcul sans rendement
        If chk_calcul_avec_rendement.Checked = False Then
            If rbt_couple_global_entree.Checked = True Then
                couple_global_sortie = couple_global_entree * rapport_global
                aff_couple_global_sortie.Text = Format(couple_global_sortie, "0.000")
            End If
            If rbt_couple_global_sortie.Checked = True Then
                couple_global_entree = couple_global_sortie / rapport_global
                aff_couple_global_entree.Text = Format(couple_global_entree, "0.000")
            End If
        End If
        ' The gear calculation runs after either branch, so the rest of the form follows the new
        ' torque.
        Call calcul_engrenage()
    End Sub
#End Region

#Region "Affiche la boite de saisie des valeurs"
    Private Sub AfficherBoiteChoixValeurs(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) _
        Handles aff_valeur_sortie.Click, _
        aff_valeur_entree.Click, _
        aff_vitesse_global_sortie.Click, _
        aff_vitesse_global_entree.Click, _
        aff_NbTours_global_sortie.Click, _
        aff_NbTours_global_entree.Click, _
        aff_couple_global_sortie.Click, _
        aff_couple_global_entree.Click, _
        aff_vitesse_global_sortie.Enter, _
        aff_vitesse_global_entree.Enter, _
        aff_NbTours_global_sortie.Enter, _
        aff_NbTours_global_entree.Enter, _
        aff_couple_global_sortie.Enter, _
        aff_couple_global_entree.Enter

        ' The name is read late-bound and compared as a string against each display field's name.
        Dim Index As Object = sender.name

        'Vitesse globale entrée/Sortie
        If Index = aff_vitesse_global_sortie.Name OrElse Index = aff_vitesse_global_entree.Name Then
            texte_rubrique.Text = affichage_texte0_3490.Text
            unite_entree.Text = affichage_texte0_3491.Text
            unite_sortie.Text = affichage_texte0_3491.Text
            GoTo affich
        End If

        'Couple global entrée/Sortie
        If Index = aff_couple_global_sortie.Name OrElse Index = aff_couple_global_entree.Name Then
            texte_rubrique.Text = affichage_texte0_3420.Text
            unite_entree.Text = affichage_texte00_3420.Text
            unite_sortie.Text = affichage_texte00_3420.Text
            GoTo affich
        End If

        'Nombre de tours global entrée/Sortie
        If Index = aff_NbTours_global_sortie.Name OrElse Index = aff_NbTours_global_entree.Name Then
            texte_rubrique.Text = affichage_texte0_3437.Text
            ' Turn counts have no unit label on the form, so the unit is a literal string.
            unite_entree.Text = "rotations"
            unite_sortie.Text = "rotations"
            GoTo affich
        End If

' Clicks on aff_valeur_entree or aff_valeur_sortie match none of the three groups and arrive here
' directly, so the previous heading and units are kept.
affich:

        choix_valeurs.Visible = True
        choix_valeurs.BringToFront()

        ' The clicked side's text is copied into that side's entry field and its radio button is
        ' checked. The other field is emptied, so CalculerBoiteChoixValeurs reads only one value.
        If sender.Name = aff_valeur_entree.Name _
            OrElse sender.Name = aff_vitesse_global_entree.Name _
            OrElse sender.Name = aff_couple_global_entree.Name _
            OrElse sender.Name = aff_NbTours_global_entree.Name _
            OrElse sender.Name = valeur_en_entree.Name Then
            aff_valeur_entree.Text = sender.text
            aff_valeur_entree.Focus()
            valeur_en_entree.Checked = True
            ' Emptying the field raises its TextChanged check first. The error mark is cleared
            ' afterwards, so any mark that check leaves on the empty field is removed.
            aff_valeur_sortie.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
            GoTo suite
        End If

        If sender.Name = aff_valeur_sortie.Name _
            OrElse sender.Name = aff_vitesse_global_sortie.Name _
            OrElse sender.Name = aff_couple_global_sortie.Name _
            OrElse sender.Name = aff_NbTours_global_sortie.Name _
            OrElse sender.Name = valeur_en_sortie.Name Then
            aff_valeur_sortie.Text = sender.text
            aff_valeur_sortie.Focus()
            valeur_en_sortie.Checked = True
            aff_valeur_entree.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
            GoTo suite
        End If

suite:

    End Sub
#End Region

#Region "Calcule les valeurs saisie dans la boite de saisie et les retournent dans la boite de valeurs"
    ''' <summary>
    ''' Commits the entry box. The case is chosen by comparing the heading text with the label
    ''' texts. Speed example: input 1500 with rapport_global 3 gives output 1500 / 3 = 500, shown as
    ''' "1500.00" and "500.00". If the heading matches no case, nothing is computed, but the box
    ''' still closes and calcul_engrenage still runs.
    ''' </summary>
    Public Sub CalculerBoiteChoixValeurs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
        Handles Command11.Click
        Dim switchON_1 As String = texte_rubrique.Text
        Select Case switchON_1

            Case affichage_texte0_3490.Text ''Vitesse
                If valeur_en_entree.Checked = True Then
                    vitesse_global_entree = F_ContValNum(aff_valeur_entree.Text, aff_valeur_entree)
                    vitesse_global_sortie = vitesse_global_entree / rapport_global
                End If
                If valeur_en_sortie.Checked = True Then
                    vitesse_global_sortie = F_ContValNum(aff_valeur_sortie.Text, aff_valeur_sortie)
                    vitesse_global_entree = vitesse_global_sortie * rapport_global
                End If

                aff_vitesse_global_entree.Text = Format(vitesse_global_entree, "0.00")
                aff_vitesse_global_sortie.Text = Format(vitesse_global_sortie, "0.00")

            Case affichage_texte0_3420.Text ''Couple global
                If valeur_en_entree.Checked = True Then
                    couple_global_entree = F_ContValNum(aff_valeur_entree.Text, aff_valeur_entree)
                    ' Efficiency is applied here when that box is ticked, as in entree_valeurs.
                    couple_global_sortie = couple_global_entree * rapport_global
                    If chk_calcul_avec_rendement.Checked = True Then couple_global_sortie = couple_global_sortie * rendement1_global
                    ' Checking the radio button raises entree_valeurs when its state changes. That
                    ' handler recomputes the same torque and writes it with three decimals.
                    rbt_couple_global_entree.Checked = True
                End If
                If valeur_en_sortie.Checked = True Then
                    couple_global_sortie = F_ContValNum(aff_valeur_sortie.Text, aff_valeur_sortie)
                    couple_global_entree = couple_global_sortie / rapport_global
                    If chk_calcul_avec_rendement.Checked = True Then couple_global_entree = couple_global_entree / rendement1_global
                    rbt_couple_global_sortie.Checked = True
                End If

                ' These two-decimal texts overwrite the three-decimal ones written by
                ' entree_valeurs during the radio change above.
                aff_couple_global_entree.Text = Format(couple_global_entree, "0.00")
                aff_couple_global_sortie.Text = Format(couple_global_sortie, "0.00")

            Case affichage_texte0_3437.Text ''Nombre de tours global
                If valeur_en_entree.Checked = True Then
                    NbTours_global_entree = F_ContValNum(aff_valeur_entree.Text, aff_valeur_entree)
                    NbTours_global_sortie = NbTours_global_entree / rapport_global
                End If
                If valeur_en_sortie.Checked = True Then
                    NbTours_global_sortie = F_ContValNum(aff_valeur_sortie.Text, aff_valeur_sortie)
                    NbTours_global_entree = NbTours_global_sortie * rapport_global
                End If

                ' The named format "Scientific" shows large counts compactly; for example, 12345
                ' becomes "1.23E+04".
                aff_NbTours_global_entree.Text = Format(NbTours_global_entree, "Scientific")
                aff_NbTours_global_sortie.Text = Format(NbTours_global_sortie, "Scientific")
        End Select
        ' The box is hidden before the gear recalculation, so the refreshed form is not covered by
        ' it.
        choix_valeurs.Visible = False
        calcul_engrenage()
    End Sub
#End Region

#Region "Ferme la boite de saisie des valeurs"
    ''' <summary>
    ''' Closing only hides the box. Typed text stays in the entry fields and no shared value is
    ''' changed.
    ''' </summary>
    Private Sub FermerBoiteChoixValeurs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
        choix_valeurs.Visible = False
    End Sub
#End Region

#Region "Contrôle de la valeur numérique"
    Private Sub ControleValeurNumerique(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles aff_valeur_sortie.TextChanged, aff_valeur_entree.TextChanged
        ' Runs on every keystroke in either entry field and keeps the checked number in the shared
        ' valeur.
        valeur = F_ContValNum(sender.Text, sender)
    End Sub
#End Region

#Region "Déplace la boite de saisie des valeurs"
    Private Sub DeplaceObjet1__MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_valeurs.MouseDown
        ' Dragging is done by the main window's handlers; the down, move and up events must all be
        ' forwarded for the move to work.
        MDIdenture.DeplaceObjet_MouseDown(sender, e)
    End Sub
    Private Sub DeplaceObjet1__MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_valeurs.MouseMove
        MDIdenture.DeplaceObjet_MouseMove(sender, e)
    End Sub
    Private Sub DeplaceObjet1__MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_valeurs.MouseUp
        MDIdenture.DeplaceObjet_MouseUp(sender, e)
    End Sub
#End Region

#Region "Action sur la touche Entrée de la boite de saisie des valeurs"
    Private Sub KeyReturn(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
        Handles aff_valeur_entree.KeyDown, _
        aff_valeur_sortie.KeyDown
        ' Enter behaves like the Command11 button and Escape like Command12. The name test always
        ' passes, because only these two fields are handled here.
        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Enter
                If sender.Name = aff_valeur_sortie.Name OrElse sender.Name = aff_valeur_entree.Name Then
                    CalculerBoiteChoixValeurs(Command11, New System.EventArgs())
                End If
            Case System.Windows.Forms.Keys.Escape
                If sender.Name = aff_valeur_sortie.Name OrElse sender.Name = aff_valeur_entree.Name Then
                    FermerBoiteChoixValeurs(Command12, New System.EventArgs())
                End If
        End Select
    End Sub
#End Region

#Region "Affichage des parties cachées de l'application avancée"

    ''' <summary>
    ''' Each button collapses or expands its own panel. "&lt;" marks the expanded state, and
    ''' clicking divides the width by 4 and shows "&gt;"; clicking again multiplies by 4. Width is
    ''' an integer, so the quarter is rounded: 400 becomes 100 and then 400 again, but 402 gives
    ''' 100.5, which rounds to even as 100, and expanding returns 400.
    ''' </summary>
    Private Sub Afficher_Cacher_Epicycloidal(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_1.Click, _
        Button_3.Click, _
        Button_2.Click, _
        Button_4.Click, _
        Button_5.Click, _
        Button_6.Click
        Dim Index As Object = sender.name
        If Index = Button_1.Name Then
            If Button_1.Text = "<" Then
                Panel_1.Width = Panel_1.Width / 4
                Button_1.Text = ">"
            Else
                Panel_1.Width = Panel_1.Width * 4
                Button_1.Text = "<"
            End If
            GoTo redimension
        End If
        If Index = Button_2.Name Then
            If Button_2.Text = "<" Then
                Panel_2.Width = Panel_2.Width / 4
                Button_2.Text = ">"
            Else
                Panel_2.Width = Panel_2.Width * 4
                Button_2.Text = "<"
            End If
            GoTo redimension
        End If
        If Index = Button_3.Name Then
            If Button_3.Text = "<" Then
                Panel_3.Width = Panel_3.Width / 4
                Button_3.Text = ">"
            Else
                Panel_3.Width = Panel_3.Width * 4
                Button_3.Text = "<"
            End If
            GoTo redimension
        End If
        If Index = Button_4.Name Then
            If Button_4.Text = "<" Then
                Panel_4.Width = Panel_4.Width / 4
                Button_4.Text = ">"
            Else
                Panel_4.Width = Panel_4.Width * 4
                Button_4.Text = "<"
            End If
            GoTo redimension
        End If
        If Index = Button_5.Name Then
            If Button_5.Text = "<" Then
                Panel_5.Width = Panel_5.Width / 4
                Button_5.Text = ">"
            Else
                Panel_5.Width = Panel_5.Width * 4
                Button_5.Text = "<"
            End If
            GoTo redimension
        End If
        If Index = Button_6.Name Then
            If Button_6.Text = "<" Then
                Panel_6.Width = Panel_6.Width / 4
                Button_6.Text = ">"
            Else
                Panel_6.Width = Panel_6.Width * 4
                Button_6.Text = "<"
            End If
        End If
' Every branch ends here, so the form's layout is recomputed by calling its resize handler
' directly with no sender.
redimension:
        frm_reducteur_Resize(Nothing, New System.EventArgs())

    End Sub

    Private Sub Afficher_Train_Complet(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_0.Click
        ' Clicking the main window's menu item opens the full train trace by the same path the
        ' menu uses.
        MDIdenture.ToolStripMenuAccueilTraceTrain.PerformClick()
        Exit Sub
    End Sub

#End Region


End Class
