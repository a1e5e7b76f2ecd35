' Handles the tracing form's button, picture and mouse events. Each handler first changes what the
' form shows, such as the settings tab panel, the side panel's width or which of three picture
' options is selected. It then calls Tracage_Reinitialisation or retracage_dessin so the drawing
' follows. Panel dragging is passed to MDIdenture, with a redraw when the mouse is released.
Partial Friend Class frm_tracage
    Inherits System.Windows.Forms.Form

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Although named Button11, this handler only handles Button4. It sets the drawing name
        ' from entry 5650 of texte_objets before reinitialising the drawing.
        nom_epure.Text = texte_objets(5650)
        Call Tracage_Reinitialisation(Nothing, New System.EventArgs)
    End Sub

    Private Sub Affichage_Fenetre_Configuration_2D_3D(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click, Button21.Click, Button22.Click, Button25.Click, Button5.Click
        ' The sender is matched by its Name through late binding, so the listed buttons need
        ' distinct names. Button5 shows the panel but keeps whichever tab was last selected.
        Select Case sender.name
            Case Button24.Name ' Paramètres généraux de l'épure
                TabControl2.Visible = True
                TabControl2.SelectedIndex = 0
            Case Button25.Name ' Configuration du trait
                TabControl2.Visible = True
                TabControl2.SelectedIndex = 1
            Case Button5.Name
                TabControl2.Visible = True
            Case Button21.Name, Button22.Name ' Actualisation de l'épure
                TabControl2.Visible = False
        End Select
        Call retracage_dessin(Nothing, New System.EventArgs)
    End Sub

    Private Sub Button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_1.Click
        ' The caption is the only record of the panel state. With "<", the panel narrows to the
        ' picture width plus 10 pixels. Otherwise it returns to 380 pixels, and the caption flips.
        If Button_1.Text = "<" Then
            Panel20.Width = PictureBox1.Width + 10
            Button_1.Text = ">"
        Else
            Panel20.Width = 380
            Button_1.Text = "<"
        End If
        retracage_dessin(Nothing, New System.EventArgs)
    End Sub

    Private Sub tracage_epicycloidal(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click, PictureBox2.Click, PictureBox1.Click, RadioButton01.Click, RadioButton02.Click, RadioButton03.Click
        ' Clicks do nothing unless type_engrenage is "epicycloidal". A picture and its radio
        ' button share a case, so either one checks the button and gives only that picture a 3D
        ' border.
        Select Case type_engrenage
            Case Is = "epicycloidal"
                Select Case sender.name
                    Case PictureBox1.Name, RadioButton01.Name
                        RadioButton01.Checked = True
                        PictureBox1.BorderStyle = BorderStyle.Fixed3D
                        PictureBox2.BorderStyle = BorderStyle.None
                        PictureBox3.BorderStyle = BorderStyle.None

                    Case PictureBox2.Name, RadioButton02.Name
                        RadioButton02.Checked = True
                        PictureBox1.BorderStyle = BorderStyle.None
                        PictureBox2.BorderStyle = BorderStyle.Fixed3D
                        PictureBox3.BorderStyle = BorderStyle.None

                    Case PictureBox3.Name, RadioButton03.Name
                        RadioButton03.Checked = True
                        PictureBox1.BorderStyle = BorderStyle.None
                        PictureBox2.BorderStyle = BorderStyle.None
                        PictureBox3.BorderStyle = BorderStyle.Fixed3D
                End Select
                ' Runs for any of the six senders, even when the option already selected is
                ' clicked again.
                Tracage_Reinitialisation(Nothing, New System.EventArgs)
        End Select
    End Sub

    Private Sub DeplaceObjet1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel20.MouseDown, TabControl2.MouseDown, Panel7.MouseDown
        MDIdenture.DeplaceObjet_MouseDown(sender, e)
    End Sub

    Private Sub DeplaceObjet1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel20.MouseMove, TabControl2.MouseMove, Panel7.MouseMove
        MDIdenture.DeplaceObjet_MouseMove(sender, e)
    End Sub

    Private Sub DeplaceObjet1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel20.MouseUp, TabControl2.MouseUp, Panel7.MouseUp
        MDIdenture.DeplaceObjet_MouseUp(sender, e)
        ' Only mouse-up redraws, so a drag redraws once instead of on every move.
        Call retracage_dessin(Nothing, New System.EventArgs)
    End Sub


End Class
