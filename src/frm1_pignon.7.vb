' When an ISO 53 profile type is chosen, sets the pressure angle and the addendum and dedendum
' coefficients for gear 1. It then recomputes gear 1's tip and root diameters with the formula for
' the current gear type, writes the results into the display fields and the other two forms'
' pressure-angle fields, and reruns the full gear calculation. A second handler shows a warning
' when the user tries to use a field that ISO 53 fixes.
Partial Class frm1_pignon
    Inherits System.Windows.Forms.Form

    Public Sub selection_ISO53(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_type_ISO53.SelectedIndexChanged
        If IsInitializing Then Exit Sub
        ' Any other text leaves the previous values in place. All four types use 20 degrees in
        ' radians; they differ only in the fillet radius factor and, for type D, the dedendum. For
        ' example, type A with module_n = 2 gives rf1 = 0.76.
        Select Case aff_type_ISO53.Text
            Case "type A"
                alpha_n = 0.34906585039886556
                ha1 = 1
                hf1 = 1.25
                rf1 = 0.38 * module_n
            Case "type B"
                alpha_n = 0.34906585039886556
                ha1 = 1
                hf1 = 1.25
                rf1 = 0.3 * module_n
            Case "type C"
                alpha_n = 0.34906585039886556
                ha1 = 1
                hf1 = 1.25
                rf1 = 0.25 * module_n
            Case "type D"
                alpha_n = 0.34906585039886556
                ha1 = 1
                hf1 = 1.4
                rf1 = 0.39 * module_n
        End Select
        Select Case type_engrenage
            Case "exter"
                ' With beta = 0, nbdent1 = 20, deport1 = 0 and module_n = 2, this gives 2 * (20 +
                ' 2) = 44, and the root below gives 2 * (20 - 2.5) = 35.
                dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
            Case "inter"
                dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
            Case "roue-vis"
                ' Tan(pi/2 - beta) grows without bound as beta nears 0, so a zero helix angle is
                ' replaced by 2 degrees before the pitch diameter is computed.
                If beta = 0 Then beta = 0.034906585039886556
                module_t = module_n / Math.Cos(beta)
                dprimitif1 = module_t * nbdent1 * Math.Tan(1.570796326794895 - beta)
                dtete1 = dprimitif1 + 2 * module_n * ha1
                dpied1 = dprimitif1 - 2 * module_n * hf1
            Case "cremaillere"
                ' Only one addendum or dedendum is added to dprimitif1 here, not two.
                dtete1 = dprimitif1 + module_n * ha1
                dpied1 = dprimitif1 - module_n * hf1
            Case "gauche"
                dtete1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 + ha1))
                dpied1 = module_n * (nbdent1 / Math.Cos(beta1) + 2 * (deport1 - hf1))
            Case "conique"
                dprimitif1 = module_n * nbdent1
                ' Pitch cone angle from the tooth ratio and shaft angle epsilon. For example, 20
                ' and 40 teeth at epsilon = pi/2 give Atan(0.5), about 26.57 degrees.
                delta_1 = Math.Atan(nbdent1 / nbdent2 * Math.Sin(epsilon) / (1 + nbdent1 / nbdent2 * Math.Cos(epsilon)))
                dtete1 = dprimitif1 + 2 * module_n * Math.Cos(delta_1) * ha1
                dpied1 = dprimitif1 - 2 * module_n * Math.Cos(delta_1) * hf1
            Case "epicycloidal"
                dtete1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 + ha1))
                dpied1 = module_n * (nbdent1 / Math.Cos(beta) + 2 * (deport1 - hf1))
        End Select
        ' The display fields are rewritten while this is 1, and it is reset to 0 before the full
        ' calculation runs.
        index_calcul_boucle = 1
        aff_da1.Text = Format(dtete1, "0.000")
        aff_df1.Text = Format(dpied1, "0.000")
        aff_ha1.Text = Format(ha1, "0.000")
        aff_hf1.Text = Format(hf1, "0.000")
        aff_ha_option.Text = Format(ha1, "0.000")
        aff_hf_option.Text = Format(hf1, "0.000")
        aff_rf1.Text = CStr(rf1)
        FormeTete1 = "vif"
        aff_formeTete1.Text = texte_objets(2276)
        If type_engrenage = "roue-vis" Or type_engrenage = "cremaillere" Or type_engrenage = "conique" Then
            FormePied1 = "rayon"
            aff_formePied1.Text = texte_objets(2282)
        Else
            FormePied1 = "trocoide"
            aff_formePied1.Text = texte_objets(2284)
        End If
        ' Divides by pi/180 to show the angle in degrees.
        aff_An.Text = CStr(alpha_n / 0.017453292519943278)
        My.Forms.frm2_roue.aff_An.Text = aff_An.Text
        My.Forms.frm3_roue.aff_An.Text = aff_An.Text
        index_calcul_boucle = 0
        calculs.calcul_engrenage()
    End Sub

    Private Sub utilisation_ISO53(ByVal sender As Object, ByVal e As EventArgs) Handles aff_An.MouseCaptureChanged, aff_formePied1.MouseCaptureChanged, aff_formeTete1.MouseCaptureChanged, aff_rf1.MouseCaptureChanged
        ' These three fields only warn while ISO 53 is checked, and the handler then returns
        ' without checking the pressure-angle field.
        If (sender.name = aff_rf1.Name) OrElse (sender.name = aff_formePied1.Name) OrElse (sender.name = aff_formeTete1.Name) Then
            If aff_ISO53.Checked Then
                MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
                aff_ISO53.Select()
            End If
            Exit Sub
        End If
        If sender.name = aff_An.Name Then
            ' For the pressure-angle field, a black fore colour alone triggers the warning,
            ' whatever the state of the check box.
            If aff_An.ForeColor = Color.Black Then
                MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
                aff_ISO53.Select()
            End If
        End If
    End Sub

End Class
