' Code-behind for one gear-wheel form: it fills the tooth tip and root shape lists, reacts to
' shape choices, and switches ISO 53 basic-rack presets on and off. Shape choices write FormeTete3
' and FormePied3, then recompute through entree_donnee_2. An ISO 53 selection writes alpha_n, ha3,
' hf3, rf3 and the diameters, pushes the results into the boxes, and finishes with
' calculs.calcul_engrenage. While ISO 53 is checked, utilisation_ISO53 blocks edits to the shape,
' root radius and pressure angle boxes. Mouse, key and label clicks are passed to shared helpers
' on MDIdenture or to the form's own box routines.
Imports System.Math
Partial Friend Class frm3_roue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Should run after type_engrenage is set, because the item lists depend on it. Any gear kind
    ''' outside the two Case lists leaves both lists empty.
    ''' </summary>
    Private Sub parametrage_formes_dents()
        aff_formeTete3.Items.Clear()
        aff_formePied3.Items.Clear()
        Select Case type_engrenage
            Case "exter", "gauche", "roue-vis", "cremaillere"
                aff_formeTete3.Items.Add(texte_objets(2272))
                aff_formeTete3.Items.Add(texte_objets(2274))
                aff_formeTete3.Items.Add(texte_objets(2276))
                aff_formePied3.Items.Add(texte_objets(2282))
                aff_formePied3.Items.Add(texte_objets(2284))
                aff_formePied3.Items.Add(texte_objets(2286))
            ' These kinds get no chamfer tip and no trochoid root item. A stored choice of either
            ' is changed to "rayon" first, so the combo text set below always matches an item in
            ' the list.
            Case "inter", "conique", "epicycloidal"
                If FormeTete3 = "chanfrein" Then FormeTete3 = "rayon"
                If FormePied3 = "trocoide" Then FormePied3 = "rayon"
                aff_formeTete3.Items.Add(texte_objets(2272))
                aff_formeTete3.Items.Add(texte_objets(2276))
                aff_formePied3.Items.Add(texte_objets(2282))
                aff_formePied3.Items.Add(texte_objets(2286))
        End Select
        Select Case FormeTete3
            ' In VB a string compared with Nothing also equals "", so an empty shape is defaulted
            ' to "rayon" here as well. Any other unknown value leaves the combo text unchanged.
            Case Is = Nothing
                FormeTete3 = "rayon"
                aff_formeTete3.Text = texte_objets(2272)
            Case Is = "rayon"
                aff_formeTete3.Text = texte_objets(2272)
            Case Is = "chanfrein"
                aff_formeTete3.Text = texte_objets(2274)
            Case Is = "vif"
                aff_formeTete3.Text = texte_objets(2276)
        End Select
        Select Case FormePied3
            Case Is = Nothing
                FormePied3 = "rayon"
                aff_formePied3.Text = texte_objets(2282)
            Case Is = "rayon"
                aff_formePied3.Text = texte_objets(2282)
            Case Is = "trocoide"
                aff_formePied3.Text = texte_objets(2284)
            Case Is = "vif"
                aff_formePied3.Text = texte_objets(2286)
        End Select
    End Sub

    ''' <summary>
    ''' A radius tip shows only the tip radius box, a chamfer shows both the radius and chamfer
    ''' boxes, and a sharp tip hides both. Text that matches no item still triggers the recompute
    ''' with FormeTete3 unchanged.
    ''' </summary>
    Private Sub affichage_formeTete3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_formeTete3.SelectedIndexChanged
        Select Case aff_formeTete3.Text
            Case Is = texte_objets(2272)
                FormeTete3 = "rayon"
                aff_ra3.Visible = True
                aff_chTete3.Visible = False
            Case Is = texte_objets(2274)
                FormeTete3 = "chanfrein"
                aff_ra3.Visible = True
                aff_chTete3.Visible = True
            Case Is = texte_objets(2276)
                FormeTete3 = "vif"
                aff_ra3.Visible = False
                aff_chTete3.Visible = False
        End Select
        ' Recomputes with the new shape, so the displayed results follow the combo at once.
        entree_donnee_2(Nothing, New System.EventArgs)
    End Sub

    ''' <summary>
    ''' The root radius box stays visible for both radius and trochoid roots and is hidden only for
    ''' a sharp root.
    ''' </summary>
    Private Sub affichage_formePied3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_formePied3.SelectedIndexChanged
        Select Case aff_formePied3.Text
            Case Is = texte_objets(2282)
                FormePied3 = "rayon"
                aff_rf3.Visible = True
            Case Is = texte_objets(2284)
                FormePied3 = "trocoide"
                aff_rf3.Visible = True
            Case Is = texte_objets(2286)
                FormePied3 = "vif"
                aff_rf3.Visible = False
        End Select
        entree_donnee_2(Nothing, New System.EventArgs)
    End Sub

    Private Sub ControleValeurNumerique(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_x.TextChanged, aff_hf_option.TextChanged, aff_sn.TextChanged, aff_wkn.TextChanged, aff2_hf3.TextChanged, aff2_df3.TextChanged, aff2_da3.TextChanged, aff2_ha3.TextChanged, aff_rf3_max.TextChanged, aff_ha_option.TextChanged
        ' All listed boxes share this handler, and its result goes into the shared valeur field.
        valeur = F_ContValNum(sender.Text, sender)
    End Sub


    Private Sub aff_sta3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_sta3.TextChanged
        ' The threshold scales with the module: for module_n = 2 it is 0.4, so sta3 = 0.4 turns
        ' coral and 0.41 turns white.
        If sta3 <= 0.2 * module_n Then aff_sta3.BackColor = System.Drawing.Color.LightCoral
        If sta3 > 0.2 * module_n Then aff_sta3.BackColor = System.Drawing.Color.White
    End Sub

    'affichage des messages d'erreur en cliquant sur l'étiquette
    Private Sub erreurClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aff_Rav3.Click, aff_Rpv3.Click, aff_Rbv3.Click, aff_Z3v.Click, aff_db3.Click, aff_dp3.Click, aff_wkt3.Click, aff_st3.Click, aff_delta_3.Click, aff_k3.Click, aff_sta3.Click, aff_At.Click, aff_mt.Click, aff_pz3.Click, aff_delta_f3.Click, aff_delta_a3.Click, aff_teta_f3.Click, aff_teta_a3.Click
        Dim Identity As Object
        Identity = "4810"

        MDIdenture.affichage_information(Identity)
    End Sub

    ''' <summary>
    ''' Enter in a box that belongs to a dialog (profile shift, tip, root, maximum root radius) runs
    ''' that dialog's compute or validate routine. Enter in a plain data box sends Tab to move focus
    ''' to the next control. Escape closes only the three compute dialogs. Other keys do nothing.
    ''' </summary>
    Private Sub KeyReturn(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles aff_nbkp3.KeyDown, aff_nbkt.KeyDown, aff_rf3_max.KeyDown, aff2_hf3.KeyDown, aff2_df3.KeyDown, aff2_ha3.KeyDown, aff2_da3.KeyDown, aff_ra3.KeyDown, aff_rf3.KeyDown, aff_b3.KeyDown, aff_chTete3.KeyDown, aff_An.KeyDown, aff_Z3.KeyDown, aff_mn.KeyDown, aff_x.KeyDown, aff_sn.KeyDown, aff_wkn.KeyDown, aff_beta.KeyDown
        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Return
                Select Case sender.Name
                    Case aff_x.Name, aff_sn.Name, aff_wkn.Name
                        CalculerBoiteDeport(Nothing, New System.EventArgs())
                    Case aff2_da3.Name, aff2_ha3.Name
                        CalculerBoiteDtete(Nothing, New System.EventArgs())
                    Case aff2_df3.Name, aff2_hf3.Name
                        CalculerBoiteDpied(Nothing, New System.EventArgs())
                    Case aff_rf3_max.Name
                        ValiderBoiteRfMaxi(Nothing, New System.EventArgs())
                    Case aff_Z3.Name, aff_mn.Name, aff_An.Name, aff_beta.Name, aff_ra3.Name, aff_rf3.Name, aff_b3.Name, aff_chTete3.Name, aff_nbkp3.Name, aff_nbkt.Name
                        SendKeys.Send("{tab}")
                End Select
            Case System.Windows.Forms.Keys.Escape
                Select Case sender.Name
                    Case aff_x.Name, aff_sn.Name, aff_wkn.Name
                        FermerBoiteDeport(Nothing, New System.EventArgs())
                    Case aff2_da3.Name, aff2_ha3.Name
                        FermerBoiteDtete(Nothing, New System.EventArgs())
                    Case aff2_df3.Name, aff2_hf3.Name
                        FermerBoiteDpied(Nothing, New System.EventArgs())
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' The five choice panels are dragged by the MDIdenture helpers, so the down, move and up
    ''' handlers must stay wired to the same set of controls.
    ''' </summary>
    Private Sub DeplaceObjet1__MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_deport.MouseDown, choix_dpied.MouseDown, choix_dtete.MouseDown, choix_hauteur_dent.MouseDown, choix_rf_max.MouseDown
        MDIdenture.DeplaceObjet_MouseDown(sender, e)
    End Sub

    Private Sub DeplaceObjet1__MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_deport.MouseMove, choix_dpied.MouseMove, choix_dtete.MouseMove, choix_hauteur_dent.MouseMove, choix_rf_max.MouseMove
        MDIdenture.DeplaceObjet_MouseMove(sender, e)
    End Sub

    Private Sub DeplaceObjet1__MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix_deport.MouseUp, choix_dpied.MouseUp, choix_dtete.MouseUp, choix_hauteur_dent.MouseUp, choix_rf_max.MouseUp
        MDIdenture.DeplaceObjet_MouseUp(sender, e)
    End Sub

    Private Sub image_dent3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles image_dent3.DoubleClick
        ' Raises the main form's trace menu handler as if its toolbar button had been pressed.
        MDIdenture.mnuTraceElement(MDIdenture.ToolStripButtonAccueilTraceElement3, New EventArgs)
    End Sub

    Private Sub affichage_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_ISO53.CheckedChanged
        Select Case aff_ISO53.Checked
            Case True
                ' While ISO 53 is on, the preset fixes the profile, so the other height and root
                ' options and the matching toolbar buttons are disabled.
                aff_type_ISO53.Visible = True
                Option4.Enabled = False
                Option6.Enabled = False
                MDIdenture.ToolStripButtonAccueilHauteurDent.Enabled = False
                MDIdenture.ToolStripButtonAccueilRayon_pied.Enabled = False
                ' Black on the pressure angle boxes of all three forms marks that some form uses
                ' ISO 53. utilisation_ISO53 reads this color to block edits.
                frm1_pignon.aff_An.ForeColor = System.Drawing.Color.Black
                frm2_roue.aff_An.ForeColor = System.Drawing.Color.Black
                aff_An.ForeColor = System.Drawing.Color.Black
                aff_da3.ForeColor = System.Drawing.Color.Black
                aff_ha3.ForeColor = System.Drawing.Color.Black
                aff_df3.ForeColor = System.Drawing.Color.Black
                aff_hf3.ForeColor = System.Drawing.Color.Black
                aff_rf3.ForeColor = System.Drawing.Color.Black

                ' Forces option 5 and clears Check0 before applying the currently selected ISO
                ' type.
                Option5.Checked = True
                Check0.Checked = False
                selection_ISO53(Nothing, New System.EventArgs)
            Case False
                aff_type_ISO53.Visible = False
                Option4.Enabled = True
                Option6.Enabled = True
                MDIdenture.ToolStripButtonAccueilHauteurDent.Enabled = True
                MDIdenture.ToolStripButtonAccueilRayon_pied.Enabled = True
                aff_da3.ForeColor = System.Drawing.Color.Blue
                aff_ha3.ForeColor = System.Drawing.Color.Blue
                aff_df3.ForeColor = System.Drawing.Color.Blue
                aff_hf3.ForeColor = System.Drawing.Color.Blue
                aff_rf3.ForeColor = System.Drawing.Color.Blue
                ' In this branch aff_ISO53 is already unchecked, so the angle boxes turn blue
                ' again only when neither frm1_pignon nor frm2_roue still has ISO 53 checked.
                If Not frm1_pignon.aff_ISO53.Checked And Not frm2_roue.aff_ISO53.Checked And Not aff_ISO53.Checked Then
                    frm1_pignon.aff_An.ForeColor = System.Drawing.Color.Blue
                    frm2_roue.aff_An.ForeColor = System.Drawing.Color.Blue
                    aff_An.ForeColor = System.Drawing.Color.Blue
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Skipped while IsInitializing is set. Text that matches no type keeps the current alpha_n,
    ''' heights and rf3, but the diameters are still recomputed and shown.
    ''' </summary>
    Public Sub selection_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_type_ISO53.SelectedIndexChanged
        If IsInitializing = False Then
            Select Case aff_type_ISO53.Text
                Case "type A"
                    alpha_n = 0.34906585039886556
                    ha3 = 1
                    hf3 = 1.25
                    rf3 = 0.38 * module_n
                Case "type B"
                    alpha_n = 0.34906585039886556
                    ha3 = 1
                    hf3 = 1.25
                    rf3 = 0.3 * module_n
                Case "type C"
                    alpha_n = 0.34906585039886556
                    ha3 = 1
                    hf3 = 1.25
                    rf3 = 0.25 * module_n
                Case "type D"
                    alpha_n = 0.34906585039886556
                    ha3 = 1
                    hf3 = 1.4
                    rf3 = 0.39 * module_n
            End Select
            ' External kinds add the tip height outward and take the root depth inward. For
            ' module_n = 2, nbdent3 = 30, beta = 0, deport3 = 0 and type A, this gives dtete3 = 64
            ' and dpied3 = 55. The internal forms reverse the signs: with the same numbers "inter"
            ' gives dtete3 = 56 and dpied3 = 65.
            Select Case type_engrenage
                Case "exter"
                    dtete3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 - hf3))
                Case "inter"
                    dtete3 = module_n * (nbdent3 / Cos(beta) - 2 * (ha3 - deport3))
                    dpied3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 + hf3))
                Case "roue-vis"
                    dtete3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 - hf3))
                Case "cremaillere"
                    dtete3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 - hf3))
                Case "gauche"
                    ' This kind uses its own helix angle beta3 instead of the shared beta.
                    dtete3 = module_n * (nbdent3 / Cos(beta3) + 2 * (deport3 + ha3))
                    dpied3 = module_n * (nbdent3 / Cos(beta3) + 2 * (deport3 - hf3))
                Case "conique"
                    dprimitif3 = module_n * nbdent3
                    ' The cone angle comes from the tooth ratio nbdent3/nbdent2 and the shaft
                    ' angle epsilon. The tip and root heights are then projected with
                    ' Cos(delta_3), and no profile shift is applied.
                    delta_3 = Atan(nbdent3 / nbdent2 * Sin(epsilon) / (1 + nbdent3 / nbdent2 * Cos(epsilon)))
                    dtete3 = dprimitif3 + 2 * module_n * Cos(delta_3) * ha3
                    dpied3 = dprimitif3 - 2 * module_n * Cos(delta_3) * hf3
                Case "epicycloidal"
                    dtete3 = module_n * (nbdent3 / Cos(beta) - 2 * (ha3 - deport3))
                    dpied3 = module_n * (nbdent3 / Cos(beta) + 2 * (deport3 + hf3))
            End Select
            ' index_calcul_boucle is 1 only while the boxes below are rewritten, and it is back to
            ' 0 before the single calcul_engrenage call. New box writes belong inside this span.
            index_calcul_boucle = 1
            aff_da3.Text = Format(dtete3, "0.000")
            aff_df3.Text = Format(dpied3, "0.000")
            aff_ha3.Text = Format(ha3, "0.000")
            aff_hf3.Text = Format(hf3, "0.000")
            aff_ha_option.Text = Format(ha3, "0.000")
            aff_hf_option.Text = Format(hf3, "0.000")
            ' rf3 is written unformatted, unlike the other values, which are shown with three
            ' decimals.
            aff_rf3.Text = CStr(rf3)
            ' The preset always sets a sharp tip. For the root it picks trochoid only on kinds
            ' whose list offers it, as built in parametrage_formes_dents, and radius on the
            ' internal, conical and epicycloidal kinds.
            FormeTete3 = "vif"
            aff_formeTete3.Text = texte_objets(2276)
            If type_engrenage = "inter" Or type_engrenage = "conique" Or type_engrenage = "epicycloidal" Then
                FormePied3 = "rayon"
                aff_formePied3.Text = texte_objets(2282)
            Else
                FormePied3 = "trocoide"
                aff_formePied3.Text = texte_objets(2284)
            End If
            ' Converts the radian angle back to degrees and copies it to the pinion and wheel
            ' forms, so all three show the same pressure angle.
            aff_An.Text = CStr(alpha_n / 0.017453292519943278)
            frm1_pignon.aff_An.Text = aff_An.Text
            frm2_roue.aff_An.Text = CStr(alpha_n / 0.017453292519943278)
            index_calcul_boucle = 0
            Call calculs.calcul_engrenage()
        End If
    End Sub

    ''' <summary>
    ''' Fires when one of these controls takes or loses mouse capture. For the shape and root radius
    ''' controls the block depends on this form's ISO 53 box. For the pressure angle it depends on
    ''' the black color set by any form, because the angle is shared between forms. Focus returns to
    ''' the ISO 53 checkbox after the message.
    ''' </summary>
    Private Sub utilisation_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_An.MouseCaptureChanged, aff_rf3.MouseCaptureChanged, aff_formePied3.MouseCaptureChanged, aff_formeTete3.MouseCaptureChanged
        Select Case sender.name
            Case aff_rf3.Name, aff_formePied3.Name, aff_formeTete3.Name
                If aff_ISO53.Checked = True Then
                    MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
                    aff_ISO53.Select()
                    Exit Sub
                End If
            Case aff_An.Name
                If aff_An.ForeColor = System.Drawing.Color.Black Then
                    MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
                    aff_ISO53.Select()
                    Exit Sub
                End If
        End Select

    End Sub
End Class
