' Handles the wheel form's entry panels for profile shift, tip diameter and root diameter. Each
' Afficher handler hides the sibling panels, centres all of them across MDIdenture at height 150,
' shows its own panel and ticks the radio option that matches the clicked control, blanking the
' other inputs. Each Calculer handler reads the ticked input and derives the paired quantities
' into shared fields such as deport3, dtete3, dpied3, ha3 and hf3, choosing formulas by
' type_engrenage. It then writes them back to the form, hides the panel and calls
' calcul_engrenage. The Fermer handlers only hide their panel, and analyse_resultat recolours the
' helix and diameter boxes whenever their text changes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Friend Class frm3_roue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The diameter colours come from the dtete3 and dpied3 fields rather than from the box text,
    ''' so they reflect the last calculated values. If the helix text matches none of the three
    ''' strings, sensHelice3 keeps its previous value.
    ''' </summary>
    Private Sub analyse_resultat(ByVal sender As Object, ByVal e As System.EventArgs) Handles aff_sens3.TextChanged, aff_df3.TextChanged, aff_da3.TextChanged
        'Sens d'inclinaison des dents
        If aff_sens3.Text = texte_objets(3560) Then sensHelice3 = sensHeliceDroite
        If aff_sens3.Text = texte_objets(3562) Then sensHelice3 = sensHeliceGauche
        If aff_sens3.Text = texte_objets(3564) Then sensHelice3 = sensHeliceZero
        ' The helix box stays white only when the direction agrees with beta: a nonzero angle
        ' needs left or right, and a zero angle needs the zero direction.
        If (beta <> 0 And (sensHelice3 = sensHeliceGauche Or sensHelice3 = sensHeliceDroite)) Or (beta = 0 And sensHelice3 = sensHeliceZero) Then aff_sens3.BackColor = System.Drawing.Color.White Else aff_sens3.BackColor = System.Drawing.Color.LightCoral

        'Diamètre de tête/pied
        If dtete3 > 0 Then aff_da3.BackColor = System.Drawing.Color.White Else aff_da3.BackColor = System.Drawing.Color.LightCoral
        If dpied3 > 0 Then aff_df3.BackColor = System.Drawing.Color.White Else aff_df3.BackColor = System.Drawing.Color.LightCoral
    End Sub
    Private Sub AfficherBoiteDeport(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles aff_x.SelectedIndexChanged, aff_sn.Click, aff_wkn.Click, aff_wkn3.Click, aff_sn3.Click, aff_x3.Click
        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        ' Centres each panel horizontally over MDIdenture at y = 150; for example, a 1000-wide
        ' window and a 400-wide panel give x = 300, with the Double quotient converted to Integer
        ' implicitly under Option Strict Off.
        choix_deport.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_deport.Width) / 2, 150)
        choix_dtete.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_dtete.Width) / 2, 150)
        choix_dpied.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_dpied.Width) / 2, 150)
        choix_hauteur_dent.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_hauteur_dent.Width) / 2, 150)
        choix_rf_max.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_rf_max.Width) / 2, 150)
        choix_deport.Visible = True
        choix_deport.BringToFront()
        ' sender is late bound, so the match is by control Name: x selects Option1, sn selects
        ' Option2 and Wkn selects Option3. In each case the other two inputs and their error
        ' markers are cleared, so only one source feeds CalculerBoiteDeport.
        If sender.Name = aff_x3.Name OrElse sender.Name = aff_x.Name Then
            aff_x.Focus()
            Option1.Checked = True
            aff_sn.Text = ""
            aff_wkn.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_sn, "")
            MDIdenture.ErrorProvider.SetError(aff_wkn, "")
        ElseIf sender.Name = aff_sn3.Name OrElse sender.Name = aff_sn.Name Then
            aff_sn.Focus()
            Option2.Checked = True
            aff_x.Text = ""
            aff_wkn.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_x, "")
            MDIdenture.ErrorProvider.SetError(aff_wkn, "")
        ElseIf sender.Name = aff_wkn3.Name OrElse sender.Name = aff_wkn.Name OrElse sender.Name = aff_nbkp3.Name Then
            aff_wkn.Focus()
            Option3.Checked = True
            ' Pre-fills the tooth count from the current k value, and the control count when the
            ' panel opens from Wkn3, so a count typed in the panel stays.
            aff_nbkt.Text = aff_k3.Text
            If sender.Name = aff_wkn3.Name Then aff_nbkp3.Text = aff_k3.Text
            aff_x.Text = ""
            aff_sn.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_x, "")
            MDIdenture.ErrorProvider.SetError(aff_sn, "")
        End If
    End Sub
    ''' <summary>
    ''' Derives the profile-shift coefficient deport3 from the ticked source. It then refits ha3/hf3
    ''' to the existing diameters (Option4), refits the diameters to the existing ha3/hf3 (Option5)
    ''' or blanks them (Option6), and finally recalculates the gear.
    ''' </summary>
    Private Sub CalculerBoiteDeport(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        If Option1.Checked Then deport3 = F_ContValNum(aff_x.Text, aff_x)
        If Option2.Checked Then
            sn = F_ContValNum(aff_sn.Text, aff_sn)
            Select Case type_engrenage
                ' Inverts sn = m(π/2 + 2x·tan αn); for example, m = 2, αn = 20° (tan 0.36397) and
                ' sn = 3.5 give x = (3.5 − 3.14159)/1.45588 ≈ 0.2462. Internal gears use the
                ' opposite sign.
                Case "exter", "roue-vis", "cremaillere", "gauche" : deport3 = (sn - (module_n * 1.570796326794895)) / (2 * module_n * Tan(alpha_n))
                Case "inter", "epicycloidal" : deport3 = ((module_n * 1.570796326794895) - sn) / (2 * module_n * Tan(alpha_n))
            End Select
        End If
        If Option3.Checked Then
            wkn = F_ContValNum(aff_wkn.Text, aff_wkn)
            k_p = F_ContValNum(aff_nbkp3.Text, aff_nbkp3)
            ' A count below two is rejected: the sub returns with the panel still open, without
            ' recomputing diameters or calling calcul_engrenage.
            If k_p < 2 Then
                message = texte_objets(6490) ' Le nombre de dents ne peut pas être inférieur à 2.
                ' Cette méthode de calcul ne peut pas être utilisée.
                VB.MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                Exit Sub
            End If
            ' Solves the span measurement Wk = m·cos αn·((k − 0.5)π + z·inv αt) + 2x·m·sin αn for
            ' x, using nbdent3 and invalpha_t as already held in the shared fields.
            deport3 = (wkn - ((((k_p - 0.5) * pi) + (nbdent3 * invalpha_t)) * module_n * Cos(alpha_n))) / (2 * module_n * Sin(alpha_n))
        End If
        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere"
                If Option4.Checked Then
                    ' Heights are refitted only from a positive diameter; a zero or negative
                    ' diameter leaves ha3 or hf3 unchanged, but the value is still displayed.
                    If dtete3 > 0 Then ha3 = ((dtete3 / module_n) - ((nbdent3 / Cos(beta)) + (2 * deport3))) / 2
                    If dpied3 > 0 Then hf3 = ((nbdent3 / Cos(beta)) - (dpied3 / module_n) + (2 * deport3)) / 2
                    aff_ha3.Text = Format(ha3, "0.000")
                    aff_hf3.Text = Format(hf3, "0.000")
                End If
                If Option5.Checked Then
                    ' External diameters follow da = m(z/cos β + 2(x + ha)) and df = m(z/cos β +
                    ' 2(x − hf)); for example, m = 2, z = 20, β = 0, x = 0.25, ha = 1 and hf =
                    ' 1.25 give da = 45 and df = 36.
                    dtete3 = module_n * ((nbdent3 / Cos(beta)) + (2 * (deport3 + ha3)))
                    dpied3 = module_n * ((nbdent3 / Cos(beta)) + (2 * (deport3 - hf3)))
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_df3.Text = Format(dpied3, "0.000")
                End If
            Case "inter", "epicycloidal"
                If Option4.Checked Then
                    ' On internal teeth the tip lies inside the pitch diameter and the root
                    ' outside it, so da = d − 2m(ha − x) and df = d + 2m(hf + x), with d = m·z/cos
                    ' β.
                    dprimitif3 = (module_n * nbdent3) / Cos(beta)
                    If dtete3 > 0 Then ha3 = ((dprimitif3 - dtete3) + (2 * deport3 * module_n)) / (2 * module_n)
                    If dpied3 > 0 Then hf3 = ((dpied3 - dprimitif3) - (2 * module_n * deport3)) / (2 * module_n)
                    aff_ha3.Text = Format(ha3, "0.000")
                    aff_hf3.Text = Format(hf3, "0.000")
                End If
                If Option5.Checked Then
                    dprimitif3 = (module_n * nbdent3) / Cos(beta)
                    dtete3 = dprimitif3 - (2 * module_n * (ha3 - deport3))
                    dpied3 = dprimitif3 + (2 * module_n * (hf3 + deport3))
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_df3.Text = Format(dpied3, "0.000")
                End If
            ' Uses the same formulas as the external case, but with beta3 in place of beta.
            Case "gauche"
                If Option4.Checked Then
                    If dtete3 > 0 Then ha3 = ((dtete3 / module_n) - ((nbdent3 / Cos(beta3)) + (2 * deport3))) / 2
                    If dpied3 > 0 Then hf3 = ((nbdent3 / Cos(beta3)) - (dpied3 / module_n) + (2 * deport3)) / 2
                    aff_ha3.Text = Format(ha3, "0.000")
                    aff_hf3.Text = Format(hf3, "0.000")
                End If
                If Option5.Checked Then
                    dtete3 = module_n * ((nbdent3 / Cos(beta3)) + (2 * (deport3 + ha3)))
                    dpied3 = module_n * ((nbdent3 / Cos(beta3)) + (2 * (deport3 - hf3)))
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_df3.Text = Format(dpied3, "0.000")
                End If
        End Select
        ' Clears only the displayed diameters and heights; the fields dtete3, dpied3, ha3 and hf3
        ' keep their values.
        If Option6.Checked Then
            aff_da3.Text = ""
            aff_df3.Text = ""
            aff_ha3.Text = ""
            aff_hf3.Text = ""
        End If
        ' Shows x with four decimals, then closes the panel and recalculates from the updated
        ' shared values.
        aff_x3.Text = Format(deport3, "0.0000")
        choix_deport.Visible = False
        calcul_engrenage()
    End Sub

    ''' <summary>
    ''' Closes without reading any input, so every shared value stays as it was.
    ''' </summary>
    Private Sub FermerBoiteDeport(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command4.Click
        choix_deport.Visible = False
    End Sub
    'ý¦µ Bôte de dialogue : Diamètre de tête ¦ý

    Private Sub AfficherBoiteDtete(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles aff_da3.Click, aff_ha3.Click, aff2_da3.Click, aff2_ha3.SelectedIndexChanged, Option9.Click, Option10.Click
        ' While aff_ISO53 is checked, a warning is shown instead and the tip panel is not opened.
        If aff_ISO53.Checked Then VB.MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel) : Exit Sub
        choix_deport.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        choix_deport.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_deport.Width) / 2, 150)
        choix_dtete.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_dtete.Width) / 2, 150)
        choix_dpied.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_dpied.Width) / 2, 150)
        choix_hauteur_dent.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_hauteur_dent.Width) / 2, 150)
        choix_rf_max.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_rf_max.Width) / 2, 150)
        choix_dtete.Visible = True
        choix_dtete.BringToFront()
        ' Option9 means the tip diameter is entered and Option10 the addendum coefficient; the
        ' input not in use is blanked along with its error marker.
        If sender.Name = aff_da3.Name OrElse sender.Name = aff2_da3.Name OrElse sender.Name = Option9.Name Then
            aff2_da3.Focus()
            Option9.Checked = True
            aff2_ha3.Text = ""
            MDIdenture.ErrorProvider.SetError(aff2_ha3, "")
        ElseIf sender.Name = aff_ha3.Name OrElse sender.Name = aff2_ha3.Name OrElse sender.Name = Option10.Name Then
            aff2_ha3.Focus()
            Option10.Checked = True
            aff2_da3.Text = ""
            MDIdenture.ErrorProvider.SetError(aff2_da3, "")
        End If
    End Sub

    ''' <summary>
    ''' Reads either da or ha3 and derives the other for the current gear type, with a non-positive
    ''' da setting ha3 to zero. The formatting after the Select displays both values for every type,
    ''' including the internal and bevel branches that do not format inside.
    ''' </summary>
    Private Sub CalculerBoiteDtete(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        If Option9.Checked Then dtete3 = F_ContValNum(aff2_da3.Text, aff2_da3)
        If Option10.Checked Then ha3 = F_ContValNum(aff2_ha3.Text, aff2_ha3)
        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere"
                If Option9.Checked Then
                    If dtete3 <= 0 Then ha3 = 0 Else ha3 = ((dtete3 / module_n) - ((nbdent3 / Cos(beta)) + (2 * deport3))) / 2
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_ha3.Text = Format(ha3, "0.000")
                End If
                If Option10.Checked Then
                    dtete3 = module_n * ((nbdent3 / Cos(beta)) + (2 * (deport3 + ha3)))
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_ha3.Text = Format(ha3, "0.000")
                End If
            Case "inter", "epicycloidal"
                If Option9.Checked Then
                    If dtete3 <= 0 Then
                        ha3 = 0
                    Else
                        dprimitif3 = (module_n * nbdent3) / Cos(beta)
                        ha3 = ((dprimitif3 - dtete3) + (2 * deport3 * module_n)) / (2 * module_n)
                    End If
                End If
                If Option10.Checked Then
                    dprimitif3 = (module_n * nbdent3) / Cos(beta)
                    dtete3 = dprimitif3 - (2 * module_n * (ha3 - deport3))
                End If
            Case "gauche"
                If Option9.Checked Then
                    If dtete3 <= 0 Then ha3 = 0 Else ha3 = ((dtete3 / module_n) - ((nbdent3 / Cos(beta3)) + (2 * deport3))) / 2
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_ha3.Text = Format(ha3, "0.000")
                End If
                If Option10.Checked Then
                    dtete3 = module_n * ((nbdent3 / Cos(beta3)) + (2 * (deport3 + ha3)))
                    aff_da3.Text = Format(dtete3, "0.000")
                    aff_ha3.Text = Format(ha3, "0.000")
                End If
            ' For a bevel gear, da = d + 2m·cos δ·ha, using dprimitif3 as already stored; for
            ' example, d = 40, m = 2, δ = 0 and da = 44 give ha3 = 1.
            Case "conique"
                If Option9.Checked Then
                    If dtete3 <= 0 Then ha3 = 0 Else ha3 = (dtete3 - dprimitif3) / (2 * module_n * Cos(delta_3))
                End If
                If Option10.Checked Then
                    dtete3 = dprimitif3 + (2 * module_n * Cos(delta_3) * ha3)
                End If
        End Select
        aff_da3.Text = Format(dtete3, "0.000")
        aff_ha3.Text = Format(ha3, "0.000")
        choix_dtete.Visible = False
        calcul_engrenage()
    End Sub

    ''' <summary>
    ''' Closes the tip panel without changing any value.
    ''' </summary>
    Private Sub FermerBoiteDtete(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        choix_dtete.Visible = False
    End Sub

    ''' <summary>
    ''' Works like AfficherBoiteDtete but for the root: it is blocked while aff_ISO53 is checked,
    ''' Option11 takes a root diameter and Option12 a dedendum coefficient.
    ''' </summary>
    Private Sub AfficherBoiteDpied(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles aff_hf3.Click, aff2_hf3.SelectedIndexChanged, aff_df3.Click, Option11.Click, Option12.Click, aff2_df3.Click
        If aff_ISO53.Checked Then VB.MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel) : Exit Sub
        choix_deport.Visible = False
        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        choix_deport.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_deport.Width) / 2, 150)
        choix_dtete.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_dtete.Width) / 2, 150)
        choix_dpied.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_dpied.Width) / 2, 150)
        choix_hauteur_dent.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_hauteur_dent.Width) / 2, 150)
        choix_rf_max.Location = New System.Drawing.Point(((MDIdenture.Width) - choix_rf_max.Width) / 2, 150)
        choix_dpied.Visible = True
        choix_dpied.BringToFront()
        ' The clicked control's Name picks the option, and the other input is blanked so
        ' CalculerBoiteDpied reads only one source.
        If sender.Name = aff_df3.Name OrElse sender.Name = aff2_df3.Name OrElse sender.Name = Option11.Name Then
            aff2_df3.Focus()
            Option11.Checked = True
            aff2_hf3.Text = ""
            MDIdenture.ErrorProvider.SetError(aff2_hf3, "")
        ElseIf sender.Name = aff_hf3.Name OrElse sender.Name = aff2_hf3.Name OrElse sender.Name = Option12.Name Then
            aff2_hf3.Focus()
            Option12.Checked = True
            aff2_df3.Text = ""
            MDIdenture.ErrorProvider.SetError(aff2_df3, "")
        End If
    End Sub

End Class
