' Drives three of the form's overlay panels, which set the second wheel's profile shift, tip data
' and root data. Each Afficher handler hides the other panels and centres all five horizontally on
' the MDI parent at a fixed top of 150. It then shows its own panel and checks the option that
' matches the clicked control. The Calculer handlers read the checked option's input and convert
' it with formulas chosen by type_engrenage. They write the results into the display fields and
' then call calcul_engrenage. The panels share module-level values such as deport2, ha2, hf2,
' dtete2, dpied2, module_n and nbdent2, so each calculation starts from whatever the previous
' entry left in them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.math


Partial Friend Class frm2_roue
    Inherits System.Windows.Forms.Form

#Region "Values"
#End Region

    ''' <summary>
    ''' Opens the profile-shift panel from the shift, tooth-thickness or span fields, and also on
    ''' any selection change in aff_x. Each matched sender checks one of Option1 to Option3. The
    ''' other two input boxes are emptied and their error marks cleared, so a value typed for
    ''' another input mode does not linger in the panel.
    ''' </summary>
    Private Sub AfficherBoiteDeport(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles aff_x.SelectedIndexChanged, aff_sn.Click, aff_wkn.Click, aff_x2.Click, aff_sn2.Click, aff_wkn2.Click
        Dim OngletCourant As Object

        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False

        ' The / operator yields a Double, which Option Strict Off lets Point take after rounding.
        ' For example, a parent width of 1000 and a panel width of 401 give 299.5, which rounds to
        ' 300.
        choix_deport.Location = New System.Drawing.Point((MDIdenture.Width - choix_deport.Width) / 2, 150)
        choix_dtete.Location = New System.Drawing.Point((MDIdenture.Width - choix_dtete.Width) / 2, 150)
        choix_dpied.Location = New System.Drawing.Point((MDIdenture.Width - choix_dpied.Width) / 2, 150)
        choix_hauteur_dent.Location = New System.Drawing.Point((MDIdenture.Width - choix_hauteur_dent.Width) / 2, 150)
        choix_rf_max.Location = New System.Drawing.Point((MDIdenture.Width - choix_rf_max.Width) / 2, 150)
        choix_deport.Visible = True
        choix_deport.BringToFront()


        ' sender is Object, so Name is resolved late-bound. The match is by control name, which is
        ' why the field and its twin in the panel lead to the same input mode.
        OngletCourant = sender.Name

        Select Case OngletCourant
            Case aff_x2.Name, aff_x.Name
                aff_x.Focus()
                Option1.Checked = True
                aff_sn.Text = ""
                aff_wkn.Text = ""
                MDIdenture.ErrorProvider.SetError(aff_sn, "")
                MDIdenture.ErrorProvider.SetError(aff_wkn, "")
            Case aff_sn2.Name, aff_sn.Name
                aff_sn.Focus()
                Option2.Checked = True
                aff_x.Text = ""
                aff_wkn.Text = ""
                MDIdenture.ErrorProvider.SetError(aff_x, "")
                MDIdenture.ErrorProvider.SetError(aff_wkn, "")
            Case aff_wkn2.Name, aff_wkn.Name, aff_nbkp2.Name
                aff_wkn.Focus()
                Option3.Checked = True
                ' Starts the span entry from the tooth count currently shown in aff_k2, and the control
                ' count when the panel opens from Wkn2, so a count typed in the panel stays.
                aff_nbkt.Text = aff_k2.Text
                If sender.Name = aff_wkn2.Name Then aff_nbkp2.Text = aff_k2.Text
                aff_x.Text = ""
                aff_sn.Text = ""
                MDIdenture.ErrorProvider.SetError(aff_x, "")
                MDIdenture.ErrorProvider.SetError(aff_sn, "")
        End Select

    End Sub


    ''' <summary>
    ''' Turns the checked input mode into the shift coefficient deport2; if no mode is checked, the
    ''' previous deport2 is kept. Option4 then rederives heights from stored diameters, Option5
    ''' rederives diameters from stored heights, and Option6 blanks all four. After that the handler
    ''' shows the shift and recomputes the gear.
    ''' </summary>
    Private Sub CalculerBoiteDeport(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        'deport en mm
        If Option1.Checked Then
            deport2 = F_ContValNum(aff_x.Text, aff_x)
        End If

        'Saisie de l'epaisseur de dent sur la circonference primitif
        If Option2.Checked Then
            sn = F_ContValNum(aff_sn.Text, aff_sn)

            Select Case type_engrenage
                Case "exter", "roue-vis", "cremaillere", "gauche", "epicycloidal"
                    ' Solves sn = m(π/2 + 2x·tanα) for x, where the constant is π/2. With m = 2, α
                    ' = 20° and sn = 3.5, this gives (3.5 − 3.1416) / (4 × 0.36397) ≈ 0.246.
                    deport2 = (sn - module_n * 1.570796326794895) / (2 * module_n * Tan(alpha_n))
                Case "inter"
                    ' For an internal wheel the numerator is reversed, so the same thickness
                    ' yields a shift of the opposite sign.
                    deport2 = (module_n * 1.570796326794895 - sn) / (2 * module_n * Tan(alpha_n))
            End Select
        End If
        'Saisie d'une cote de mesure par-dessus dents 
        If Option3.Checked Then
            wkn = F_ContValNum(aff_wkn.Text, aff_wkn)
            k_p = F_ContValNum(aff_nbkp2.Text, aff_nbkp2)
            ' A span over fewer than two teeth is refused. The jump to Quit leaves deport2, the
            ' displayed fields and the gear calculation untouched, although wkn and k_p have
            ' already been overwritten.
            If k_p < 2 Then
                message = (texte_objets(6490))
                MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                GoTo Quit
            End If
            ' Solves Wk = m·cosα[(k − 0.5)π + z·invαt] + 2xm·sinα for x, so invalpha_t and nbdent2
            ' must already be current. With m = 2, z = 30, k = 4, α = 20° and invalpha_t taken as
            ' 0.014904, the span without shift is about 21.505. A span of 21.8 then gives 0.295 /
            ' 1.368 ≈ 0.216.
            deport2 = (wkn - ((k_p - 0.5) * pi + nbdent2 * invalpha_t) * module_n * Cos(alpha_n)) / (2 * module_n * Sin(alpha_n))
        End If

        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere", "epicycloidal"
                'Saisie du diametre de tete
                If Option4.Checked Then
                    ' A tip diameter of zero or less is treated as absent, and ha2 keeps its
                    ' previous value.
                    If dtete2 > 0 Then
                        ' Solves da = m(z/cosβ + 2x + 2ha) for ha. With m = 2, z = 30, β = 0, x =
                        ' 0.25 and da = 65, this gives (32.5 − 30.5) / 2 = 1.0.
                        ha2 = (dtete2 / module_n - (nbdent2 / Cos(beta) + 2 * deport2)) / 2
                    End If

                    'Saisie du diametre de pied
                    If dpied2 > 0 Then
                        ' Solves df = m(z/cosβ + 2x − 2hf) for hf, which keeps hf positive when
                        ' the root lies inside the pitch circle.
                        hf2 = (nbdent2 / Cos(beta) - dpied2 / module_n + 2 * deport2) / 2
                    End If

                    aff_ha2.Text = Format(ha2, "0.000")
                    aff_hf2.Text = Format(hf2, "0.000")
                End If

                'Saisie  de la hauteur de saillie
                If Option5.Checked Then
                    'calcul du diametre de tete
                    dtete2 = module_n * ((nbdent2 / Cos(beta)) + 2 * (deport2 + ha2))

                    'calcul du diametre de pied
                    dpied2 = module_n * ((nbdent2 / Cos(beta)) + 2 * (deport2 - hf2))

                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_df2.Text = Format(dpied2, "0.000")
                End If

            Case "inter"
                'Saisie du diametre de tete
                If Option4.Checked Then
                    ' On an internal wheel the tip lies inside the pitch circle, so da = d − 2m(ha
                    ' − x) and df = d + 2m(hf + x), with the signs flipped from the external case.
                    dprimitif2 = module_n * nbdent2 / Cos(beta)
                    If dtete2 > 0 Then
                        ' For example, m = 2, z = 60, x = 0 and da = 116 give (120 − 116) / 4 = 1.
                        ha2 = (dprimitif2 - dtete2 + 2 * deport2 * module_n) / (2 * module_n)
                    End If

                    'Saisie du diametre de pied
                    If dpied2 > 0 Then
                        hf2 = (dpied2 - dprimitif2 - 2 * module_n * deport2) / (2 * module_n)
                    End If

                    aff_ha2.Text = Format(ha2, "0.000")
                    aff_hf2.Text = Format(hf2, "0.000")
                End If

                'Saisie  de la hauteur de saillie
                If Option5.Checked Then
                    dprimitif2 = module_n * nbdent2 / Cos(beta)
                    dtete2 = dprimitif2 - 2 * module_n * (ha2 - deport2)
                    dpied2 = dprimitif2 + 2 * module_n * (hf2 + deport2)

                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_df2.Text = Format(dpied2, "0.000")
                End If
            ' Uses the same formulas as the external case, but with the wheel's own helix angle
            ' beta2 in place of beta.
            Case "gauche"
                'Saisie du diametre de tete
                If Option4.Checked Then
                    If dtete2 > 0 Then
                        ha2 = (dtete2 / module_n - (nbdent2 / Cos(beta2) + 2 * deport2)) / 2
                    End If

                    'saisie du diametre de pied
                    If dpied2 > 0 Then
                        hf2 = (nbdent2 / Cos(beta2) - dpied2 / module_n + 2 * deport2) / 2
                    End If

                    aff_ha2.Text = Format(ha2, "0.000")
                    aff_hf2.Text = Format(hf2, "0.000")
                End If

                'Saisie  de la hauteur de saillie
                If Option5.Checked Then
                    'calcul du diametre de tete
                    dtete2 = module_n * (nbdent2 / Cos(beta2) + 2 * (deport2 + ha2))

                    ' calcul du diametre de pied
                    dpied2 = module_n * (nbdent2 / Cos(beta2) + 2 * (deport2 - hf2))

                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_df2.Text = Format(dpied2, "0.000")
                End If
        End Select


        'On teste le type de saisie utilise
        If Option6.Checked Then
            aff_da2.Text = ""
            aff_df2.Text = ""
            aff_ha2.Text = ""
            aff_hf2.Text = ""
        End If

        ' The shift is shown to four decimals, while diameters and heights use three.
        aff_x2.Text = Format(deport2, "0.0000")
        choix_deport.Visible = False
        ' Hides the panel before recomputing, so calcul_engrenage sees the new deport2 together
        ' with any heights or diameters refreshed above.
        Call calcul_engrenage()
Quit:
    End Sub

    Private Sub FermerBoiteDeport(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command4.Click
        choix_deport.Visible = False
    End Sub

    ''' <summary>
    ''' Refused while aff_ISO53 is checked; in that case the panel stays closed and nothing is
    ''' reset.
    ''' </summary>
    Private Sub AfficherBoiteDtete(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Option9.Click, Option10.Click, aff2_da2.Click, aff2_ha2.SelectedIndexChanged, aff_da2.Click, aff_ha2.Click
        If aff_ISO53.Checked Then
            MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
            Exit Sub
        End If

        choix_deport.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False

        choix_deport.Location = New System.Drawing.Point((MDIdenture.Width - choix_deport.Width) / 2, 150)
        choix_dtete.Location = New System.Drawing.Point((MDIdenture.Width - choix_dtete.Width) / 2, 150)
        choix_dpied.Location = New System.Drawing.Point((MDIdenture.Width - choix_dpied.Width) / 2, 150)
        choix_hauteur_dent.Location = New System.Drawing.Point((MDIdenture.Width - choix_hauteur_dent.Width) / 2, 150)
        choix_rf_max.Location = New System.Drawing.Point((MDIdenture.Width - choix_rf_max.Width) / 2, 150)

        choix_dtete.Visible = True
        choix_dtete.BringToFront()

        ' Option9 selects tip-diameter entry and Option10 selects addendum entry. The box of the
        ' unselected mode is cleared.
        Select Case sender.Name
            Case aff_da2.Name, aff2_da2.Name, Option9.Name
                aff2_da2.Focus()
                Option9.Checked = True
                aff2_ha2.Text = ""
                MDIdenture.ErrorProvider.SetError(aff2_ha2, "")
            Case aff_ha2.Name, aff2_ha2.Name, Option10.Name
                aff2_ha2.Focus()
                Option10.Checked = True
                aff2_da2.Text = ""
                MDIdenture.ErrorProvider.SetError(aff2_da2, "")
        End Select
    End Sub
    ''' <summary>
    ''' Reads either the tip diameter or the addendum and derives the other from deport2, nbdent2
    ''' and module_n, using the formula for the current gear type.
    ''' </summary>
    Private Sub CalculerBoiteDtete(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        'Saisie du diametre de tete

        'DIAMETRE DE TETE
        If Option9.Checked Then
            dtete2 = F_ContValNum(aff2_da2.Text, aff2_da2)
        End If


        'HAUTEUR DE SAILLIE SUR L'OUTIL GENERATEUR
        If Option10.Checked Then
            ha2 = F_ContValNum(aff2_ha2.Text, aff2_ha2)
        End If

        Select Case type_engrenage
            Case "exter", "roue-vis", "cremaillere", "epicycloidal"
                'calcul du diametre de tete
                If Option9.Checked Then

                    ' Unlike the shift panel, a missing tip diameter here forces ha2 to zero.
                    If dtete2 <= 0 Then
                        ha2 = 0
                    Else
                        ha2 = (dtete2 / module_n - (nbdent2 / Cos(beta) + 2 * deport2)) / 2
                    End If

                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_ha2.Text = Format(ha2, "0.000")
                End If

                'calcul de la hauteur de saillie
                If Option10.Checked Then
                    'calcul du diametre de tete
                    dtete2 = module_n * ((nbdent2 / Cos(beta)) + 2 * (deport2 + ha2))
                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_ha2.Text = Format(ha2, "0.000")
                End If

            Case "inter"
                'calcul du diametre de tete
                If Option9.Checked Then
                    ' These branches set no text fields; the display lines after End Select show
                    ' the results.
                    If dtete2 <= 0 Then
                        ha2 = 0
                    Else
                        dprimitif2 = module_n * nbdent2 / Cos(beta)
                        ha2 = (dprimitif2 - dtete2 + 2 * deport2 * module_n) / (2 * module_n)
                    End If
                End If

                'calcul de la hauteur de saillie
                If Option10.Checked Then
                    dprimitif2 = module_n * nbdent2 / Cos(beta)
                    dtete2 = dprimitif2 - 2 * module_n * (ha2 - deport2)
                End If

            Case "gauche"
                'calcul du diametre de tete
                If Option9.Checked Then
                    If dtete2 <= 0 Then
                        ha2 = 0
                    Else
                        ha2 = (dtete2 / module_n - (nbdent2 / Cos(beta2) + 2 * deport2)) / 2
                    End If

                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_ha2.Text = Format(ha2, "0.000")
                End If

                'calcul de la hauteur de saillie
                If Option10.Checked Then
                    'calcul du diametre de tete
                    dtete2 = module_n * (nbdent2 / Cos(beta2) + 2 * (deport2 + ha2))

                    aff_da2.Text = Format(dtete2, "0.000")
                    aff_ha2.Text = Format(ha2, "0.000")
                End If

            ' Uses dprimitif2 and delta_2 as they are stored, so both must already be computed.
            ' With d = 100, m = 2, δ = 45° and ha = 1, the tip diameter is 100 + 4 × 0.7071 ≈
            ' 102.83.
            Case "conique"
                If Option9.Checked Then
                    If dtete2 <= 0 Then
                        ha2 = 0
                    Else
                        'diametre de tete
                        ha2 = (dtete2 - dprimitif2) / (2 * module_n * Cos(delta_2))
                    End If
                End If

                If Option10.Checked Then
                    ' diametre de tete
                    dtete2 = dprimitif2 + 2 * module_n * Cos(delta_2) * ha2
                End If
        End Select

        ' Runs for every gear type, so the internal and bevel branches are displayed here as well.
        ' For a type not listed above, the stored values are shown unchanged.
        aff_da2.Text = Format(dtete2, "0.000")
        aff_ha2.Text = Format(ha2, "0.000")
        choix_dtete.Visible = False

        ' Recomputes after the panel is hidden, so the new tip data feeds the gear calculation.
        Call calcul_engrenage()
    End Sub
    ''' <summary>
    ''' Closes without calculating, which leaves every shared value as it was.
    ''' </summary>
    Private Sub FermerBoiteDtete(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        choix_dtete.Visible = False
    End Sub

    ''' <summary>
    ''' Works like the tip panel, but for the root: Option11 selects root-diameter entry and
    ''' Option12 selects dedendum entry. It hides all five panels, including its own, before showing
    ''' this one again in front.
    ''' </summary>
    Private Sub AfficherBoiteDpied(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Option11.Click, Option12.Click, aff2_df2.Click, aff2_hf2.SelectedIndexChanged, aff_df2.Click, aff_hf2.Click
        If aff_ISO53.Checked Then
            MsgBox(texte_objets(6680), MsgBoxStyle.Exclamation, titre_logiciel)
            Exit Sub
        End If

        choix_deport.Visible = False
        choix_dtete.Visible = False
        choix_dpied.Visible = False
        choix_hauteur_dent.Visible = False
        choix_rf_max.Visible = False
        
        choix_deport.Location = New System.Drawing.Point((MDIdenture.Width - choix_deport.Width) / 2, 150)
        choix_dtete.Location = New System.Drawing.Point((MDIdenture.Width - choix_dtete.Width) / 2, 150)
        choix_dpied.Location = New System.Drawing.Point((MDIdenture.Width - choix_dpied.Width) / 2, 150)
        choix_hauteur_dent.Location = New System.Drawing.Point((MDIdenture.Width - choix_hauteur_dent.Width) / 2, 150)
        choix_rf_max.Location = New System.Drawing.Point((MDIdenture.Width - choix_rf_max.Width) / 2, 150)

        choix_dpied.Visible = True
        choix_dpied.BringToFront()

        ' Clears the box of the mode not chosen, along with its error mark, so only one root input
        ' stays filled.
        Select Case sender.Name
            Case aff_df2.Name, aff2_df2.Name, Option11.Name
                aff2_df2.Focus()
                Option11.Checked = True
                aff2_hf2.Text = ""
                MDIdenture.ErrorProvider.SetError(aff2_hf2, "")
            Case aff_hf2.Name, aff2_hf2.Name, Option12.Name
                aff2_hf2.Focus()
                Option12.Checked = True
                aff2_df2.Text = ""
                MDIdenture.ErrorProvider.SetError(aff2_df2, "")
        End Select
    End Sub
End Class
