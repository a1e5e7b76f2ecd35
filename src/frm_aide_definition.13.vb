Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form

#Region "Affichage des éléments du train"
    ''' <summary>
    ''' Applies the display state of the trains panel: the mode (RadioButton1 = tooth counts typed,
    ''' ratios derived; RadioButton2 = total ratio, shares and centre distances typed, tooth counts
    ''' derived), the number of stages shown, the diameter rows folded by Button32, then
    ''' recomputes the train and redraws it.
    ''' </summary>
    Public Sub affichage_elements(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, NumericUpDown1.ValueChanged, NumericUpDown1.Click

        On Error Resume Next
        ' Checked values set by the designer would otherwise run this before every control exists.
        If IsInitializing Then Exit Sub

        Dim k As Integer
        Dim mode_nb_dents As Boolean = RadioButton1.Checked
        Dim affiche_diametres As Boolean = (Button32.Text = "-")
        Dim nb_etages As Integer = CInt(NumericUpDown1.Value)

        Dim etages() As GroupBox = {GroupBox_etage1, GroupBox_etage2, GroupBox_etage3, GroupBox_etage4, GroupBox_etage5, GroupBox_etage6}
        Dim Z1() As TextBox = {aff_Z1_1, aff_Z1_2, aff_Z1_3, aff_Z1_4, aff_Z1_5, aff_Z1_6}
        Dim Z2() As TextBox = {aff_Z2_1, aff_Z2_2, aff_Z2_3, aff_Z2_4, aff_Z2_5, aff_Z2_6}
        Dim r_P100() As NumericUpDown = {aff_r1_P100, aff_r2_P100, aff_r3_P100, aff_r4_P100, aff_r5_P100, aff_r6_P100}
        Dim r_P100_2() As TextBox = {aff_r1_P100_2, aff_r2_P100_2, aff_r3_P100_2, aff_r4_P100_2, aff_r5_P100_2, aff_r6_P100_2}
        Dim a_s() As NumericUpDown = {aff_a1s, aff_a2s, aff_a3s, aff_a4s, aff_a5s, aff_a6s}
        Dim diametres() As Panel = {Panel_1, Panel_2, Panel_3, Panel_4, Panel_5, Panel_6}

        For k = 0 To 5
            ' Only the stages of the train are shown.
            etages(k).Visible = (k < nb_etages)
            ' Tooth-count mode: the tooth counts are typed, the shares are results shown in the
            ' text boxes laid over the spinners. Ratio mode: the shares and centre distances are
            ' typed and the tooth counts are results.
            Z1(k).ReadOnly = Not mode_nb_dents
            Z2(k).ReadOnly = Not mode_nb_dents
            r_P100(k).Visible = Not mode_nb_dents
            r_P100_2(k).Visible = mode_nb_dents
            a_s(k).Enabled = Not mode_nb_dents
            diametres(k).Visible = affiche_diametres
        Next k

        ' The total ratio wanted is read in ratio mode only; there the stage-1 torque box is the
        ' input torque (Calculs_reduction reads aff_C1_1 in that mode).
        aff_rts.Enabled = Not mode_nb_dents
        aff_C1_1.ReadOnly = mode_nb_dents

        affichage_texte_1_3034.Visible = affiche_diametres
        affichage_texte_1_3026.Visible = affiche_diametres
        affichage_texte_2_3026.Visible = affiche_diametres

        Calculs_reduction(Nothing, New System.EventArgs())
        Trace_train()

    End Sub

    ''' <summary>
    ''' "-" shows the pitch and tip diameter rows of every stage, "+" folds them.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' Only the "+" and "-" texts toggle, but the display is refreshed in every case.
        Select Case Button32.Text
            Case "+"
                Button32.Text = "-"
            Case "-"
                Button32.Text = "+"
        End Select
        affichage_elements(sender, e)
    End Sub
#End Region

#Region "Choix du type d'engrenage par étage"
    ''' <summary>
    ''' A gear-type menu item of a stage puts its text on the stage's drop-down button (the
    ''' calculations compare these texts) and its picture in the stage's picture box.
    ''' </summary>
    Private Sub SelectionEngrenageParEtage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem101.Click, ToolStripMenuItem102.Click, ToolStripMenuItem103.Click, ToolStripMenuItem104.Click, ToolStripMenuItem105.Click, ToolStripMenuItem106.Click, ToolStripMenuItem201.Click, ToolStripMenuItem202.Click, ToolStripMenuItem203.Click, ToolStripMenuItem204.Click, ToolStripMenuItem205.Click, ToolStripMenuItem206.Click, ToolStripMenuItem301.Click, ToolStripMenuItem302.Click, ToolStripMenuItem303.Click, ToolStripMenuItem304.Click, ToolStripMenuItem305.Click, ToolStripMenuItem306.Click, ToolStripMenuItem401.Click, ToolStripMenuItem402.Click, ToolStripMenuItem403.Click, ToolStripMenuItem404.Click, ToolStripMenuItem405.Click, ToolStripMenuItem406.Click, ToolStripMenuItem501.Click, ToolStripMenuItem502.Click, ToolStripMenuItem503.Click, ToolStripMenuItem504.Click, ToolStripMenuItem505.Click, ToolStripMenuItem506.Click, ToolStripMenuItem601.Click, ToolStripMenuItem602.Click, ToolStripMenuItem603.Click, ToolStripMenuItem604.Click, ToolStripMenuItem605.Click, ToolStripMenuItem606.Click

        Select Case sender.name
            Case ToolStripMenuItem101.Name, ToolStripMenuItem102.Name, ToolStripMenuItem103.Name, ToolStripMenuItem104.Name, ToolStripMenuItem105.Name, ToolStripMenuItem106.Name
                ToolStripDropDownButton100.Text = sender.Text
                PictureBox1.Image = sender.Image
            Case ToolStripMenuItem201.Name, ToolStripMenuItem202.Name, ToolStripMenuItem203.Name, ToolStripMenuItem204.Name, ToolStripMenuItem205.Name, ToolStripMenuItem206.Name
                ToolStripDropDownButton200.Text = sender.Text
                PictureBox2.Image = sender.Image
            Case ToolStripMenuItem301.Name, ToolStripMenuItem302.Name, ToolStripMenuItem303.Name, ToolStripMenuItem304.Name, ToolStripMenuItem305.Name, ToolStripMenuItem306.Name
                ToolStripDropDownButton300.Text = sender.Text
                PictureBox3.Image = sender.Image
            Case ToolStripMenuItem401.Name, ToolStripMenuItem402.Name, ToolStripMenuItem403.Name, ToolStripMenuItem404.Name, ToolStripMenuItem405.Name, ToolStripMenuItem406.Name
                ToolStripDropDownButton400.Text = sender.Text
                PictureBox4.Image = sender.Image
            Case ToolStripMenuItem501.Name, ToolStripMenuItem502.Name, ToolStripMenuItem503.Name, ToolStripMenuItem504.Name, ToolStripMenuItem505.Name, ToolStripMenuItem506.Name
                ToolStripDropDownButton500.Text = sender.Text
                PictureBox5.Image = sender.Image
            Case ToolStripMenuItem601.Name, ToolStripMenuItem602.Name, ToolStripMenuItem603.Name, ToolStripMenuItem604.Name, ToolStripMenuItem605.Name, ToolStripMenuItem606.Name
                ToolStripDropDownButton600.Text = sender.Text
                PictureBox6.Image = sender.Image
        End Select

        ' The centre distances depend on the type, so the train is recomputed and redrawn.
        Calculs_reduction(Nothing, New System.EventArgs())
        Trace_train()
    End Sub
#End Region

#Region "Schéma du train"
    ''' <summary>
    ''' Shows or hides the train drawing over the stage columns.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Picture1.Visible = True Then
            Picture1.Visible = False
        Else
            Picture1.Visible = True
            Picture1.BringToFront()
            ' Sets scale and origin for the current modules, then draws.
            RAZ_graphique(Nothing, New System.EventArgs())
        End If
    End Sub

    ''' <summary>
    ''' The bar is the horizontal origin as a percentage of the picture width (as RAZ_graphique
    ''' sets it), e.g. 20 on a 1000 wide picture puts the first pinion at x = 200.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        scrx1 = CSng(HScrollBar1.Value / 100 * Picture1.Width)
        Trace_train()
    End Sub

    ''' <summary>
    ''' Draws the train on Picture1, stage after stage from left to right: the pinion of stage n
    ''' sits on the axis of the wheel of stage n-1, the wheel one centre distance further right.
    ''' sca1 is pixels per mm, (scrx1, scry1) the axis of the first pinion. Pitch circles are
    ''' always drawn; RadioButton4 adds the tip circles (dashed).
    ''' </summary>
    Public Sub Trace_train()

        On Error Resume Next
        If IsInitializing Then Exit Sub
        If Picture1.Visible = False Then Exit Sub

        Dim Dessin1 As Graphics = Picture1.CreateGraphics
        Dessin1.Clear(Color.White)
        Dessin1.SmoothingMode = SmoothingMode.AntiAlias

        Dim k As Integer
        Dim nb_etages As Integer = CInt(NumericUpDown1.Value)
        Dim entraxe() As Double = {a1o, a2o, a3o, a4o, a5o, a6o}
        Dim dp1() As Double = {d_prim1_1, d_prim1_2, d_prim1_3, d_prim1_4, d_prim1_5, d_prim1_6}
        Dim dp2() As Double = {d_prim2_1, d_prim2_2, d_prim2_3, d_prim2_4, d_prim2_5, d_prim2_6}
        Dim dt1() As Double = {d_tete1_1, d_tete1_2, d_tete1_3, d_tete1_4, d_tete1_5, d_tete1_6}
        Dim dt2() As Double = {d_tete2_1, d_tete2_2, d_tete2_3, d_tete2_4, d_tete2_5, d_tete2_6}
        Dim rapports() As Double = {r1o, r2o, r3o, r4o, r5o, r6o}
        ' Same stage colours as the full-train drawing of frm_tracage.
        Dim couleurs() As Color = {Color.Chocolate, Color.Green, Color.Olive, Color.LightSeaGreen, Color.Red, Color.Blue}
        Dim police As New Font("Arial", 9)
        Dim x1, x2, y, r_max As Single

        x1 = scrx1
        y = scry1
        For k = 0 To nb_etages - 1
            Dim stylo As New Pen(couleurs(k), 2)
            Dim stylo_tete As New Pen(couleurs(k), 1)
            stylo_tete.DashStyle = DashStyle.Dash
            Dim brosse As New SolidBrush(couleurs(k))

            x2 = CSng(x1 + entraxe(k) * sca1)

            ' pignon (élément 1) et roue (élément 2) : cercles primitifs
            Dessin1.DrawEllipse(stylo, CSng(x1 - dp1(k) / 2 * sca1), CSng(y - dp1(k) / 2 * sca1), CSng(dp1(k) * sca1), CSng(dp1(k) * sca1))
            Dessin1.DrawEllipse(stylo, CSng(x2 - dp2(k) / 2 * sca1), CSng(y - dp2(k) / 2 * sca1), CSng(dp2(k) * sca1), CSng(dp2(k) * sca1))
            ' cercles de tête
            If RadioButton4.Checked = True Then
                Dessin1.DrawEllipse(stylo_tete, CSng(x1 - dt1(k) / 2 * sca1), CSng(y - dt1(k) / 2 * sca1), CSng(dt1(k) * sca1), CSng(dt1(k) * sca1))
                Dessin1.DrawEllipse(stylo_tete, CSng(x2 - dt2(k) / 2 * sca1), CSng(y - dt2(k) / 2 * sca1), CSng(dt2(k) * sca1), CSng(dt2(k) * sca1))
            End If

            ' axes des arbres
            Dessin1.DrawLine(Pens.Black, x1 - 5, y, x1 + 5, y)
            Dessin1.DrawLine(Pens.Black, x1, y - 5, x1, y + 5)
            Dessin1.DrawLine(Pens.Black, x2 - 5, y, x2 + 5, y)
            Dessin1.DrawLine(Pens.Black, x2, y - 5, x2, y + 5)

            ' numéro d'étage et rapport, au-dessus du plus grand des deux cercles
            r_max = CSng(Max(dp1(k), dp2(k)) / 2 * sca1)
            If RadioButton4.Checked = True Then r_max = CSng(Max(dt1(k), dt2(k)) / 2 * sca1)
            Dessin1.DrawString(CStr(k + 1) & " : " & Format(rapports(k), "0.00"), police, brosse, (x1 + x2) / 2 - 20, y - r_max - 20 - 15 * k)

            stylo.Dispose()
            stylo_tete.Dispose()
            brosse.Dispose()
            x1 = x2
        Next k

        ' rapport total obtenu
        Dessin1.DrawString("i = " & Format(rto, "0.00"), police, Brushes.Black, 10, Picture1.Height - 50)
        Dessin1.Dispose()

    End Sub
#End Region

#Region "Boite de saisie des valeurs d'entrée / sortie"
    ''' <summary>
    ''' A click in an input/output speed or torque box opens the entry box with that quantity,
    ''' the side clicked pre-filled.
    ''' </summary>
    Private Sub AfficherBoiteChoixValeurs(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) _
        Handles aff_valeur_sortie.Click, _
        aff_valeur_entree.Click, _
        aff_vitesse_sortie.Click, _
        aff_vitesse_entree.Click, _
        aff_couple_sortie.Click, _
        aff_couple_entree.Click, _
        aff_vitesse_sortie.Enter, _
        aff_vitesse_entree.Enter, _
        aff_couple_sortie.Enter, _
        aff_couple_entree.Enter

        Dim Index As Object = sender.name

        'Vitesse entrée/Sortie
        If Index = aff_vitesse_sortie.Name OrElse Index = aff_vitesse_entree.Name Then
            texte_rubrique.Text = affichage_texte0_3490.Text
            unite_entree.Text = affichage_texte0_3491.Text
            unite_sortie.Text = affichage_texte0_3491.Text
            GoTo affich
        End If

        'Couple entrée/Sortie
        If Index = aff_couple_sortie.Name OrElse Index = aff_couple_entree.Name Then
            texte_rubrique.Text = affichage_texte0_3420.Text
            unite_entree.Text = affichage_texte00_3420.Text
            unite_sortie.Text = affichage_texte00_3420.Text
            GoTo affich
        End If

affich:

        choix_valeurs.Visible = True
        choix_valeurs.BringToFront()

        If sender.Name = aff_valeur_entree.Name _
            OrElse sender.Name = aff_vitesse_entree.Name _
            OrElse sender.Name = aff_couple_entree.Name Then
            aff_valeur_entree.Text = sender.text
            aff_valeur_entree.Focus()
            valeur_en_entree.Checked = True
            aff_valeur_sortie.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_valeur_sortie, "")
            GoTo suite
        End If

        If sender.Name = aff_valeur_sortie.Name _
            OrElse sender.Name = aff_vitesse_sortie.Name _
            OrElse sender.Name = aff_couple_sortie.Name Then
            aff_valeur_sortie.Text = sender.text
            aff_valeur_sortie.Focus()
            valeur_en_sortie.Checked = True
            aff_valeur_entree.Text = ""
            MDIdenture.ErrorProvider.SetError(aff_valeur_entree, "")
            GoTo suite
        End If

suite:

    End Sub

    ''' <summary>
    ''' OK of the entry box: the side typed gives the other one through the total ratio obtained
    ''' (speed divided, torque multiplied), then the train is recomputed from the input values.
    ''' </summary>
    Public Sub CalculerBoiteChoixValeurs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
        Handles Command11.Click

        Dim switchON_1 As String = texte_rubrique.Text
        Select Case switchON_1

            Case affichage_texte0_3490.Text ''Vitesse
                If valeur_en_entree.Checked = True Then
                    vitesse_entree = F_ContValNum(aff_valeur_entree.Text, aff_valeur_entree)
                    vitesse_sortie = vitesse_entree / rto
                End If
                If valeur_en_sortie.Checked = True Then
                    vitesse_sortie = F_ContValNum(aff_valeur_sortie.Text, aff_valeur_sortie)
                    vitesse_entree = vitesse_sortie * rto
                End If

                aff_vitesse_entree.Text = Format(vitesse_entree, "0.00")
                aff_vitesse_sortie.Text = Format(vitesse_sortie, "0.00")

            Case affichage_texte0_3420.Text ''Couple
                If valeur_en_entree.Checked = True Then
                    couple_entree = F_ContValNum(aff_valeur_entree.Text, aff_valeur_entree)
                    couple_sortie = couple_entree * rto
                    rbt_couple_global_entree.Checked = True
                End If
                If valeur_en_sortie.Checked = True Then
                    couple_sortie = F_ContValNum(aff_valeur_sortie.Text, aff_valeur_sortie)
                    couple_entree = couple_sortie / rto
                    rbt_couple_global_sortie.Checked = True
                End If

                aff_couple_entree.Text = Format(couple_entree, "0.00")
                aff_couple_sortie.Text = Format(couple_sortie, "0.00")
                ' In ratio mode Calculs_reduction takes the input torque from the stage-1 box.
                aff_C1_1.Text = Format(couple_entree, "0.00")
        End Select
        choix_valeurs.Visible = False
        Calculs_reduction(Nothing, New System.EventArgs())
    End Sub

    Private Sub FermerBoiteChoixValeurs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
        choix_valeurs.Visible = False
    End Sub

    Private Sub KeyReturn(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
        Handles aff_valeur_entree.KeyDown, _
        aff_valeur_sortie.KeyDown
        ' Enter behaves like the confirm button and Escape like the cancel button.
        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Enter
                CalculerBoiteChoixValeurs(Command11, New System.EventArgs())
            Case System.Windows.Forms.Keys.Escape
                FermerBoiteChoixValeurs(Command12, New System.EventArgs())
        End Select
    End Sub
#End Region

End Class
