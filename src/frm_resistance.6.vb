' Copies the rotation speed, torque, revolution-count and cycle-count texts for one stage of the
' train from frm_reducteur into this form's labels, choosing the stage by the shared string
' No_etage_train, and then reruns calcul_engrenage. It also shows or hides one group of VDI-named
' result controls, together with the two buttons that open more tools or a text file. The two
' value-entry boxes are checked on each edit, and Enter or Escape in them drives the choice-box
' confirm or close handlers. Clicks on result labels, the information indicator and drags of the
' choix_valeurs box are handed to MDIdenture helpers.
Partial Class frm_resistance
	Inherits System.Windows.Forms.Form

''' <summary>
''' One handler serves CheckBox3, 4 and 5, so a change to any of them re-runs all three blocks. Each
''' block copies only while its own box is checked; unchecking a box does not clear its labels,
''' which keep their last text. The Text values are copied as strings with no parsing, so an empty
''' or non-numeric source label passes through unchanged. If No_etage_train matches none of
''' "etage_1" to "etage_6", no label is touched, but calcul_engrenage still runs.
''' </summary>
Sub AffichageCoupleVitesseNbcycles(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles CheckBox5.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged
    ' Speed block: aff_w1 to aff_w4 receive the pignon, roue, couronne and porte_sat speed labels
    ' of the chosen stage, in that fixed order.
    If CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked Then
        ' The stage number is encoded in both the case string and the source control's suffix. For
        ' example, No_etage_train = "etage_3" makes aff_w1 take
        ' frm_reducteur.aff_vitesse_pignon_3.Text and aff_w4 take aff_vitesse_porte_sat_3.Text.
        Select Case No_etage_train
            Case "etage_1"
                aff_w1.Text = frm_reducteur.aff_vitesse_pignon_1.Text
                aff_w2.Text = frm_reducteur.aff_vitesse_roue_1.Text
                aff_w3.Text = frm_reducteur.aff_vitesse_couronne_1.Text
                aff_w4.Text = frm_reducteur.aff_vitesse_porte_sat_1.Text
            Case "etage_2"
                aff_w1.Text = frm_reducteur.aff_vitesse_pignon_2.Text
                aff_w2.Text = frm_reducteur.aff_vitesse_roue_2.Text
                aff_w3.Text = frm_reducteur.aff_vitesse_couronne_2.Text
                aff_w4.Text = frm_reducteur.aff_vitesse_porte_sat_2.Text
            Case "etage_3"
                aff_w1.Text = frm_reducteur.aff_vitesse_pignon_3.Text
                aff_w2.Text = frm_reducteur.aff_vitesse_roue_3.Text
                aff_w3.Text = frm_reducteur.aff_vitesse_couronne_3.Text
                aff_w4.Text = frm_reducteur.aff_vitesse_porte_sat_3.Text
            Case "etage_4"
                aff_w1.Text = frm_reducteur.aff_vitesse_pignon_4.Text
                aff_w2.Text = frm_reducteur.aff_vitesse_roue_4.Text
                aff_w3.Text = frm_reducteur.aff_vitesse_couronne_4.Text
                aff_w4.Text = frm_reducteur.aff_vitesse_porte_sat_4.Text
            Case "etage_5"
                aff_w1.Text = frm_reducteur.aff_vitesse_pignon_5.Text
                aff_w2.Text = frm_reducteur.aff_vitesse_roue_5.Text
                aff_w3.Text = frm_reducteur.aff_vitesse_couronne_5.Text
                aff_w4.Text = frm_reducteur.aff_vitesse_porte_sat_5.Text
            Case "etage_6"
                aff_w1.Text = frm_reducteur.aff_vitesse_pignon_6.Text
                aff_w2.Text = frm_reducteur.aff_vitesse_roue_6.Text
                aff_w3.Text = frm_reducteur.aff_vitesse_couronne_6.Text
                aff_w4.Text = frm_reducteur.aff_vitesse_porte_sat_6.Text
        End Select
    End If

    ' Torque block, using the same stage selection and the same pignon, roue, couronne, porte_sat
    ' order, this time into aff_C1 to aff_C4.
    If CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked Then
        Select Case No_etage_train
            Case "etage_1"
                aff_C1.Text = frm_reducteur.aff_couple_pignon_1.Text
                aff_C2.Text = frm_reducteur.aff_couple_roue_1.Text
                aff_C3.Text = frm_reducteur.aff_couple_couronne_1.Text
                aff_C4.Text = frm_reducteur.aff_couple_porte_sat_1.Text
            Case "etage_2"
                aff_C1.Text = frm_reducteur.aff_couple_pignon_2.Text
                aff_C2.Text = frm_reducteur.aff_couple_roue_2.Text
                aff_C3.Text = frm_reducteur.aff_couple_couronne_2.Text
                aff_C4.Text = frm_reducteur.aff_couple_porte_sat_2.Text
            Case "etage_3"
                aff_C1.Text = frm_reducteur.aff_couple_pignon_3.Text
                aff_C2.Text = frm_reducteur.aff_couple_roue_3.Text
                aff_C3.Text = frm_reducteur.aff_couple_couronne_3.Text
                aff_C4.Text = frm_reducteur.aff_couple_porte_sat_3.Text
            Case "etage_4"
                aff_C1.Text = frm_reducteur.aff_couple_pignon_4.Text
                aff_C2.Text = frm_reducteur.aff_couple_roue_4.Text
                aff_C3.Text = frm_reducteur.aff_couple_couronne_4.Text
                aff_C4.Text = frm_reducteur.aff_couple_porte_sat_4.Text
            Case "etage_5"
                aff_C1.Text = frm_reducteur.aff_couple_pignon_5.Text
                aff_C2.Text = frm_reducteur.aff_couple_roue_5.Text
                aff_C3.Text = frm_reducteur.aff_couple_couronne_5.Text
                aff_C4.Text = frm_reducteur.aff_couple_porte_sat_5.Text
            Case "etage_6"
                aff_C1.Text = frm_reducteur.aff_couple_pignon_6.Text
                aff_C2.Text = frm_reducteur.aff_couple_roue_6.Text
                aff_C3.Text = frm_reducteur.aff_couple_couronne_6.Text
                aff_C4.Text = frm_reducteur.aff_couple_porte_sat_6.Text
        End Select
    End If

    ' Unlike the other two blocks, this one fills eight labels from one checkbox: the four NbTours
    ' values and the four NbCycles values for the same stage.
    If CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked Then
        Select Case No_etage_train
            Case "etage_1"
                aff_NbTours1.Text = frm_reducteur.aff_NbTours_pignon_1.Text
                aff_NbTours2.Text = frm_reducteur.aff_NbTours_roue_1.Text
                aff_NbTours3.Text = frm_reducteur.aff_NbTours_couronne_1.Text
                aff_NbTours4.Text = frm_reducteur.aff_NbTours_porte_sat_1.Text
                aff_nb_cycles1.Text = frm_reducteur.aff_NbCycles_pignon_1.Text
                aff_nb_cycles2.Text = frm_reducteur.aff_NbCycles_roue_1.Text
                aff_nb_cycles3.Text = frm_reducteur.aff_NbCycles_couronne_1.Text
                aff_nb_cycles4.Text = frm_reducteur.aff_NbCycles_porte_sat_1.Text
            Case "etage_2"
                aff_NbTours1.Text = frm_reducteur.aff_NbTours_pignon_2.Text
                aff_NbTours2.Text = frm_reducteur.aff_NbTours_roue_2.Text
                aff_NbTours3.Text = frm_reducteur.aff_NbTours_couronne_2.Text
                aff_NbTours4.Text = frm_reducteur.aff_NbTours_porte_sat_2.Text
                aff_nb_cycles1.Text = frm_reducteur.aff_NbCycles_pignon_2.Text
                aff_nb_cycles2.Text = frm_reducteur.aff_NbCycles_roue_2.Text
                aff_nb_cycles3.Text = frm_reducteur.aff_NbCycles_couronne_2.Text
                aff_nb_cycles4.Text = frm_reducteur.aff_NbCycles_porte_sat_2.Text
            Case "etage_3"
                aff_NbTours1.Text = frm_reducteur.aff_NbTours_pignon_3.Text
                aff_NbTours2.Text = frm_reducteur.aff_NbTours_roue_3.Text
                aff_NbTours3.Text = frm_reducteur.aff_NbTours_couronne_3.Text
                aff_NbTours4.Text = frm_reducteur.aff_NbTours_porte_sat_3.Text
                aff_nb_cycles1.Text = frm_reducteur.aff_NbCycles_pignon_3.Text
                aff_nb_cycles2.Text = frm_reducteur.aff_NbCycles_roue_3.Text
                aff_nb_cycles3.Text = frm_reducteur.aff_NbCycles_couronne_3.Text
                aff_nb_cycles4.Text = frm_reducteur.aff_NbCycles_porte_sat_3.Text
            Case "etage_4"
                aff_NbTours1.Text = frm_reducteur.aff_NbTours_pignon_4.Text
                aff_NbTours2.Text = frm_reducteur.aff_NbTours_roue_4.Text
                aff_NbTours3.Text = frm_reducteur.aff_NbTours_couronne_4.Text
                aff_NbTours4.Text = frm_reducteur.aff_NbTours_porte_sat_4.Text
                aff_nb_cycles1.Text = frm_reducteur.aff_NbCycles_pignon_4.Text
                aff_nb_cycles2.Text = frm_reducteur.aff_NbCycles_roue_4.Text
                aff_nb_cycles3.Text = frm_reducteur.aff_NbCycles_couronne_4.Text
                aff_nb_cycles4.Text = frm_reducteur.aff_NbCycles_porte_sat_4.Text
            Case "etage_5"
                aff_NbTours1.Text = frm_reducteur.aff_NbTours_pignon_5.Text
                aff_NbTours2.Text = frm_reducteur.aff_NbTours_roue_5.Text
                aff_NbTours3.Text = frm_reducteur.aff_NbTours_couronne_5.Text
                aff_NbTours4.Text = frm_reducteur.aff_NbTours_porte_sat_5.Text
                aff_nb_cycles1.Text = frm_reducteur.aff_NbCycles_pignon_5.Text
                aff_nb_cycles2.Text = frm_reducteur.aff_NbCycles_roue_5.Text
                aff_nb_cycles3.Text = frm_reducteur.aff_NbCycles_couronne_5.Text
                aff_nb_cycles4.Text = frm_reducteur.aff_NbCycles_porte_sat_5.Text
            Case "etage_6"
                aff_NbTours1.Text = frm_reducteur.aff_NbTours_pignon_6.Text
                aff_NbTours2.Text = frm_reducteur.aff_NbTours_roue_6.Text
                aff_NbTours3.Text = frm_reducteur.aff_NbTours_couronne_6.Text
                aff_NbTours4.Text = frm_reducteur.aff_NbTours_porte_sat_6.Text
                aff_nb_cycles1.Text = frm_reducteur.aff_NbCycles_pignon_6.Text
                aff_nb_cycles2.Text = frm_reducteur.aff_NbCycles_roue_6.Text
                aff_nb_cycles3.Text = frm_reducteur.aff_NbCycles_couronne_6.Text
                aff_nb_cycles4.Text = frm_reducteur.aff_NbCycles_porte_sat_6.Text
        End Select
    End If
    ' Runs after all the copies, whichever box changed and whether it was checked or unchecked, so
    ' even clearing a box triggers a recalculation.
    calcul_engrenage()
End Sub

''' <summary>
''' Closing first discards any open default instance of frm_outils_divers, so the load and Show
''' below act on a newly created one. The close also happens for gear types that only get a message.
''' "exter" and "inter" both load the flank temperature data and bring the form to the front. The
''' other five listed types show the same texte_objets(6130) message. Any other type_engrenage does
''' nothing beyond the close.
''' </summary>
Private Sub AffichageCalculsParticuliers1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_2640.Click
frm_outils_divers.Close()
        Select Case type_engrenage
            Case "exter"
                Call frm_outils_divers.load_temperature_flancs()
                frm_outils_divers.Show()
                frm_outils_divers.BringToFront()
            Case "inter"
                Call frm_outils_divers.load_temperature_flancs()
                frm_outils_divers.Show()
                frm_outils_divers.BringToFront()
            Case "conique"
                ' message is a shared variable, so this overwrites whatever text another handler
                ' left in it.
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Case "roue-vis"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Case "cremaillere"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Case "gauche"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Case "epicycloidal"
                message = texte_objets(6130)
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Case Else
        End Select
End Sub

    ''' <summary>
    ''' Button_2640 and Button3 are in this group, so their handlers can only be reached while
    ''' CheckBox6 is checked. Only Checked and Unchecked are handled; an Indeterminate state leaves
    ''' every control's visibility as it was. affichage_elements runs in all three states, after the
    ''' visibility changes.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CheckBox6.CheckedChanged
        Select Case CheckBox6.CheckState
            Case CheckState.Checked
                Button_2640.Visible = True
                affichage_texte_3455.Visible = True
                affichage_texte1_3455.Visible = True
                aff_sigmaF0_1_VDI.Visible = True
                aff_sigmaF0_2_VDI.Visible = True
                affichage_texte_3460.Visible = True
                affichage_texte1_3460.Visible = True
                aff_sigmaH0_VDI.Visible = True
                affichage_texte_3480.Visible = True
                affichage_texte1_3480.Visible = True
                aff_lambda_VDI.Visible = True
                affichage_texte_3478.Visible = True
                affichage_texte1_3478.Visible = True
                aff_usure1_VDI.Visible = True
                aff_usure2_VDI.Visible = True
                affichage_texte_3479.Visible = True
                aff_kw_VDI.Visible = True
                Button3.Visible = True
            Case CheckState.Unchecked
                Button_2640.Visible = False
                affichage_texte_3455.Visible = False
                affichage_texte1_3455.Visible = False
                aff_sigmaF0_1_VDI.Visible = False
                aff_sigmaF0_2_VDI.Visible = False
                affichage_texte_3460.Visible = False
                affichage_texte1_3460.Visible = False
                aff_sigmaH0_VDI.Visible = False
                affichage_texte_3480.Visible = False
                affichage_texte1_3480.Visible = False
                aff_lambda_VDI.Visible = False
                affichage_texte_3478.Visible = False
                affichage_texte1_3478.Visible = False
                aff_usure1_VDI.Visible = False
                aff_usure2_VDI.Visible = False
                affichage_texte_3479.Visible = False
                aff_kw_VDI.Visible = False
                Button3.Visible = False
        End Select
        affichage_elements()
    End Sub

    ''' <summary>
    ''' The path is the application directory joined to a fixed relative DOCS path. It is stored in
    ''' the shared FileFichier before being passed, with a fresh EventArgs, to
    ''' frm_information.affichage_fichier.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FileFichier = My.Application.Info.DirectoryPath + "\DOCS\Coef_VDI2736.TXT"
        frm_information.affichage_fichier(FileFichier, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Both entry boxes are checked on every keystroke-level text change. The result goes to the
    ''' shared valeur, so valeur always reflects the most recent edit of whichever box changed last.
    ''' sender.Text is a late-bound call on an Object.
    ''' </summary>
    Private Sub ControleValeurNumerique(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles aff_valeur_entree.TextChanged, aff_valeur_sortie.TextChanged
        valeur = F_ContValNum(sender.Text, sender)
    End Sub

    ''' <summary>
    ''' Enter acts like a click on Button_2010 by calling CalculerBoiteChoixValeurs with that button
    ''' as sender. Escape calls FermerBoiteChoixValeurs with Button_2020. All other keys are
    ''' ignored. Because only these two boxes are wired here, the inner name checks always match.
    ''' They matter only if more controls are later added to the Handles list.
    ''' </summary>
    Private Sub KeyReturn(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
    Handles aff_valeur_entree.KeyDown, aff_valeur_sortie.KeyDown
        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Return
                Select Case sender.Name
                    Case aff_valeur_sortie.Name, aff_valeur_entree.Name
                        Call CalculerBoiteChoixValeurs(Button_2010, New System.EventArgs())
                End Select
            Case System.Windows.Forms.Keys.Escape
                Select Case sender.Name
                    Case aff_valeur_sortie.Name, aff_valeur_entree.Name
                        Call FermerBoiteChoixValeurs(Button_2020, New System.EventArgs())
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' All of these result labels share one handler and show the same information entry, "4810",
    ''' whichever label was clicked.
    ''' </summary>
    Private Sub erreurClick(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles aff_nb_cycles2.Click, aff_nb_cycles1.Click, aff_puissance.Click, aff_sigmaH0_VDI.Click, _
            aff_sigmaH0_NF_ISO.Click, aff_sigmaF0_2_VDI.Click, aff_sigmaF0_1_VDI.Click, aff_sigmaF0_2_NF.Click, _
            aff_sigmaF0_1_NF.Click, aff_t.Click, aff_contrainte_tho_F_DR.Click, aff_contrainte_tho_F_VDI.Click, _
            aff_Vg_DR.Click, aff_Vt2.Click, aff_sigmaF0_2_ISO_conique.Click, aff_sigmaF0_1_ISO_conique.Click, _
            aff_Mmoyen.Click, aff_Rm2.Click, aff_Rm1.Click, aff_Fl2.Click, aff_Fl1.Click, aff_Fa2.Click, _
            aff_Fa1.Click, aff_nb_cycles3.Click, aff_nb_cycles4.Click
        MDIdenture.affichage_information("4810")
    End Sub

    ''' <summary>
    ''' Dragging the choix_valeurs box is split across these three handlers. MouseDown, MouseMove
    ''' and MouseUp must all stay wired to the same control so the MDIdenture helpers receive a full
    ''' down–move–up sequence.
    ''' </summary>
    Private Sub DeplaceObjet1__MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles choix_valeurs.MouseDown
        MDIdenture.DeplaceObjet_MouseDown(sender, e)
    End Sub

    Private Sub DeplaceObjet1__MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles choix_valeurs.MouseMove
        MDIdenture.DeplaceObjet_MouseMove(sender, e)
    End Sub

    Private Sub DeplaceObjet1__MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles choix_valeurs.MouseUp
        MDIdenture.DeplaceObjet_MouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' The indicator's background colour selects which information entry to show. For example, a
    ''' White indicator gives "2407". The three tests are separate Ifs, not an If/ElseIf chain. If
    ''' the colour is none of the three, index_information keeps whatever value it last held, and
    ''' that older entry is the one displayed.
    ''' </summary>
    Private Sub information1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles information1.Click
        If (information1.BackColor = Color.LightCoral) Then index_information = "2405" ' calcul impossible ou mal conditionné
        If (information1.BackColor = Color.Orange) Then index_information = "2406" ' il peut y avoir un risque --> des données sont extrapolées
        If (information1.BackColor = Color.White) Then index_information = "2407"
        MDIdenture.affichage_information(index_information)
    End Sub
End Class
