' Converts between units in groups of linked text boxes: module and pitch, millimetres and inches,
' pound-force and newtons, bar, MPa and psi, horsepower and watts, Celsius, Fahrenheit and Kelvin,
' and rpm and rad/s. Each handler follows the same two steps on every key pressed in its box.
' First it blanks the other boxes of its group. Then, only when the key is Enter, it reads its own
' box through F_ContValNum into the shared field valeur and writes the converted values into those
' boxes. KeyAscii and valeur are class-level variables that every handler overwrites, so each
' handler reads valeur right after setting it.
Partial Public Class frm_outils_divers
    Inherits System.Windows.Forms.Form

    Private Sub modu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles modu.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        ' The pitch box is blanked on every key, Enter included, so a result from earlier text
        ' never sits beside a value still being edited; Enter then fills it again.
        d_pitch.Text = ""
        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(modu.Text, CType(Me.modu, TextBox))
            ' Pitch is 25.4 divided by the module, for example a module of 2 gives 12.700.
            d_pitch.Text = Format(25.4 / valeur, "0.000")


        End If

    End Sub

    Private Sub distance_mm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles distance_mm.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)
        distance_pou.Text = ""

        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(distance_mm.Text, CType(Me.distance_mm, TextBox))
            ' Inches get six decimals, unlike the other outputs, for example 50.8 mm gives
            ' 2.000000.
            distance_pou.Text = Format(valeur / 25.4, "0.000000")


        End If

    End Sub

    Private Sub distance_pou_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles distance_pou.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        distance_mm.Text = ""

        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(distance_pou.Text, CType(Me.distance_pou, TextBox))
            ' Millimetres are inches times 25.4, for example 2 inches gives 50.800.
            distance_mm.Text = Format(valeur * 25.4, "0.000")


        End If

    End Sub

    Private Sub force_lbf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles force_lbf.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        force_N.Text = ""

        If KeyAscii = 13 Then 'si entree


            valeur = F_ContValNum(force_lbf.Text, CType(Me.force_lbf, TextBox))
            ' Pound-force times 4.44822 gives newtons, for example 10 lbf gives 44.482.
            force_N.Text = Format(valeur * 4.44822, "0.000")


        End If

    End Sub

    Private Sub force_N_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles force_N.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)
        force_lbf.Text = ""

        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(force_N.Text, CType(Me.force_N, TextBox))
            ' Newtons divided by the same factor give pound-force, for example 44.4822 N gives
            ' 10.000.
            force_lbf.Text = Format(valeur / 4.44822, "0.000")


        End If

    End Sub

    Private Sub pression_bar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pression_bar.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)
        ' Both other pressure boxes are blanked because one entered value drives two results.
        pression_mpa.Text = ""
        pression_psi.Text = ""

        If KeyAscii = 13 Then 'si entree


            valeur = F_ContValNum(pression_bar.Text, CType(Me.pression_bar, TextBox))
            ' One MPa is 10 bar, so 1 bar gives 0.100 MPa and 14.504 psi.
            pression_mpa.Text = Format(valeur / 10, "0.000")
            pression_psi.Text = Format(valeur * 14.50377, "0.000")

        End If

    End Sub

    Private Sub pression_mpa_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pression_mpa.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)
        pression_bar.Text = ""
        pression_psi.Text = ""

        If KeyAscii = 13 Then 'si entree


            valeur = F_ContValNum(pression_mpa.Text, CType(Me.pression_mpa, TextBox))
            ' The MPa factors are the bar factors times ten, for example 1 MPa gives 10.000 bar
            ' and 145.038 psi.
            pression_bar.Text = Format(valeur * 10, "0.000")
            pression_psi.Text = Format(valeur * 145.0377, "0.000")

        End If

    End Sub

    Private Sub pression_psi_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pression_psi.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        pression_mpa.Text = ""
        pression_bar.Text = ""

        If KeyAscii = 13 Then 'si entree


            valeur = F_ContValNum(pression_psi.Text, CType(Me.pression_psi, TextBox))
            ' Psi is divided by the same factors used in the other two handlers, so 14.50377 psi
            ' gives 1.000 bar and 0.100 MPa.
            pression_mpa.Text = Format(valeur / 145.0377, "0.000")
            pression_bar.Text = Format(valeur / 14.50377, "0.000")

        End If

    End Sub

    Private Sub puissance_hp_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles puissance_hp.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        puissance_W.Text = ""

        If KeyAscii = 13 Then 'si entree


            valeur = F_ContValNum(puissance_hp.Text, CType(Me.puissance_hp, TextBox))
            ' Horsepower times 745.7 gives watts, for example 2 hp gives 1491.400 W.
            puissance_W.Text = Format(valeur * 745.7, "0.000")


        End If

    End Sub

    Private Sub puissance_W_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles puissance_W.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        puissance_hp.Text = ""

        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(puissance_W.Text, CType(Me.puissance_W, TextBox))
            ' Watts divided by 745.7 give horsepower, for example 1491.4 W gives 2.000 hp.
            puissance_hp.Text = Format(valeur / 745.7, "0.000")


        End If

    End Sub

    Private Sub temperature_cel_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles temperature_cel.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        temperature_far.Text = ""
        temperature_kel.Text = ""
        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(temperature_cel.Text, CType(Me.temperature_cel, TextBox))
            ' (9c + 160) / 5 equals 1.8c + 32, so 100 °C gives 212.000 °F and 373.150 K.
            temperature_far.Text = Format((9 * valeur + 160) / 5, "0.000")
            temperature_kel.Text = Format(valeur + 273.15, "0.000")


        End If

    End Sub

    Private Sub temperature_far_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles temperature_far.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        temperature_cel.Text = ""
        temperature_kel.Text = ""

        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(temperature_far.Text, CType(Me.temperature_far, TextBox))
            ' 0.5555555555555556 is 5/9, so 212 °F gives 100.000 °C, and adding 459.67 before
            ' scaling gives Kelvin directly: 212 °F gives 373.150 K.
            temperature_cel.Text = Format(0.5555555555555556 * (valeur - 32), "0.000")
            temperature_kel.Text = Format(0.5555555555555556 * (valeur + 459.67), "0.000")


        End If

    End Sub

    Private Sub temperature_kel_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles temperature_kel.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        temperature_cel.Text = ""
        temperature_far.Text = ""
        If KeyAscii = 13 Then 'si entree
            valeur = F_ContValNum(temperature_kel.Text, CType(Me.temperature_kel, TextBox))
            temperature_cel.Text = Format(valeur - 273.15, "0.000")
            ' Kelvin to Fahrenheit is 1.8K − 459.67, the inverse of the Fahrenheit handler's
            ' Kelvin formula, so 0 K gives -273.150 °C and -459.670 °F.
            temperature_far.Text = Format(1.8 * valeur - 459.67, "0.000")

        End If

    End Sub

    Private Sub vitesse_rpm_KeyPress(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles vitesse_rpm.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        vitesse_rad_s.Text = ""
        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(vitesse_rpm.Text, CType(Me.vitesse_rpm, TextBox))
            ' Revolutions per minute are divided by 60 to get revolutions per second, then
            ' multiplied by 2π, for example 60 rpm gives 6.283 rad/s.
            vitesse_rad_s.Text = Format(valeur / 60 * 6.28318530717958, "0.000")


        End If

    End Sub

    Private Sub vitesse_rad_s_KeyPress(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles vitesse_rad_s.KeyPress

        KeyAscii = Asc(eventArgs.KeyChar)

        vitesse_rpm.Text = ""
        If KeyAscii = 13 Then 'si entree

            valeur = F_ContValNum(vitesse_rad_s.Text, CType(Me.vitesse_rad_s, TextBox))
            ' The inverse multiplies by 60 and divides by 2π, for example 6.28318530717958 rad/s
            ' gives 60.000 rpm.
            vitesse_rpm.Text = Format(valeur * 60 / 6.28318530717958, "0.000")

        End If

    End Sub


End Class
