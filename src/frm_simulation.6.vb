' Turns the simulation form's mouse, double-click, checkbox and button events into display
' actions, and loads the user's inputs into shared variables for the gear calculation. A click on
' the graph is converted to a simulation index, and the matching stored record is read back from a
' temporary file into the grid grille2. Check3_n and Check4_n boxes are kept in step in pairs. The
' two option panels are shown or hidden together, and dragging of the panels and grid is passed on
' to MDIdenture. LectureValeurs fills the calculation variables from the text boxes, choosing some
' of them by type_engrenage.
Partial Class frm_simulation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows in column 1 of grille2 every stored value of the simulation under the mouse, next to
    ''' the labels in column 0.
    ''' </summary>
    Private Sub Picture_graph_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture_graph.MouseDown


        ptX = eventArgs.X
        ptY = eventArgs.Y

        ' The click's X position is mapped back to a simulation index with the graph's origin scrx
        ' and scale scaX, for example scrx = 50, scaX = 10 and a click at X = 83 give 3.3, which
        ' becomes simulation 3.
        no_simulation = (ptX - scrx) / scaX
        ' Math.Round uses banker's rounding by default, so an exact half such as 2.5 becomes 2
        ' while 3.5 becomes 4.
        no_simulation = Math.Round(no_simulation)


        ' The index is compared only against no_simulation_retenue, the upper bound of the records
        ' read below.
        If no_simulation > no_simulation_retenue Then Exit Sub

        ' The grid is rebuilt on every click, so old values never stay behind, and it gets one row
        ' per stored value, nb_colonne + 1 rows.
        grille2.Rows.Clear()
        grille2.RowCount = nb_colonne + 1
        grille2.ColumnCount = 2
        grille2.Columns(0).Width = 100
        grille2.Columns(1).Width = 80

        ' Row labels come from TexteTableau and row 30 is left blank, so these writes need at
        ' least 31 rows, which means nb_colonne must be at least 30.
        grille2.Item(0, 0).Value = TexteTableau(0)
        grille2.Item(0, 1).Value = TexteTableau(1)
        grille2.Item(0, 2).Value = TexteTableau(2)
        grille2.Item(0, 3).Value = TexteTableau(3)
        grille2.Item(0, 4).Value = TexteTableau(4)
        grille2.Item(0, 5).Value = TexteTableau(5)
        grille2.Item(0, 6).Value = TexteTableau(6)
        grille2.Item(0, 7).Value = TexteTableau(7)
        grille2.Item(0, 8).Value = TexteTableau(8)
        grille2.Item(0, 9).Value = TexteTableau(9)
        grille2.Item(0, 10).Value = TexteTableau(10)
        grille2.Item(0, 11).Value = TexteTableau(11)
        grille2.Item(0, 12).Value = TexteTableau(12)
        grille2.Item(0, 13).Value = TexteTableau(13)
        grille2.Item(0, 14).Value = TexteTableau(14)
        grille2.Item(0, 15).Value = TexteTableau(15)
        grille2.Item(0, 16).Value = TexteTableau(16)
        grille2.Item(0, 17).Value = TexteTableau(17)
        grille2.Item(0, 18).Value = TexteTableau(18)
        grille2.Item(0, 19).Value = TexteTableau(19)
        grille2.Item(0, 20).Value = TexteTableau(20)
        grille2.Item(0, 21).Value = TexteTableau(21)
        grille2.Item(0, 22).Value = TexteTableau(22)
        grille2.Item(0, 23).Value = TexteTableau(23)
        grille2.Item(0, 24).Value = TexteTableau(24)
        grille2.Item(0, 25).Value = TexteTableau(25)
        grille2.Item(0, 26).Value = TexteTableau(26)
        grille2.Item(0, 27).Value = TexteTableau(27)
        grille2.Item(0, 28).Value = TexteTableau(28)
        grille2.Item(0, 29).Value = TexteTableau(29)
        grille2.Item(0, 30).Value = " "

        ' The results file lives in the DOCS folder beside the executable, and file number 1 must
        ' not already be open when this runs.
        FileFichier = My.Application.Info.DirectoryPath + "\DOCS\simulation2.tmp"
        FileOpen(1, FileFichier, OpenMode.Input)


        ' The file is read in order, with nb_colonne + 1 values per simulation, so every record
        ' before the wanted one is read and thrown away. For example, no_simulation = 2 reads
        ' three records and keeps only the third.
        For i = 0 To no_simulation

            For j = 0 To nb_colonne

                ' EOF leaves only the inner loop, so later outer passes stop at once, and any
                ' cells not reached keep the empty value they got when the rows were recreated.
                If EOF(1) Then
                    Exit For
                End If

                Input(1, valeur)

                ' Only the record of the clicked simulation is written; j selects the grid row
                ' that the value goes into.
                If i = no_simulation Then

                    grille2.Item(1, j).Value = valeur

                End If

            Next
        Next

        ' The file is closed before the grid is shown, which frees file number 1 for the next
        ' click.
        FileClose(1)
        grille2.Visible = True

    End Sub
    ''' <summary>
    ''' Double-clicking the grid or Panel2 hides that same control; sender.name is resolved at run
    ''' time, which works only with late binding allowed.
    ''' </summary>
    Private Sub EffaceFenetres(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.DoubleClick, grille2.DoubleClick

        Select Case sender.name

            Case grille2.Name
                grille2.Visible = False

            Case Panel2.Name
                Panel2.Visible = False
        End Select

    End Sub
    ''' <summary>
    ''' Each Check3_n box and its Check4_n partner show the same state. Setting the partner raises
    ''' its own CheckedChanged, which copies the now equal state back. Because nothing changes on
    ''' that second copy, no further event fires, and the echo stops after one round.
    ''' </summary>
    Private Sub Modif_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check3_0.CheckedChanged, Check4_0.CheckedChanged, Check3_1.CheckedChanged, Check4_1.CheckedChanged, Check3_2.CheckedChanged, Check4_2.CheckedChanged, Check3_3.CheckedChanged, Check4_3.CheckedChanged, Check3_4.CheckedChanged, Check4_4.CheckedChanged, Check3_5.CheckedChanged, Check4_5.CheckedChanged, Check3_6.CheckedChanged, Check4_6.CheckedChanged, Check3_7.CheckedChanged, Check4_7.CheckedChanged, Check3_8.CheckedChanged, Check4_8.CheckedChanged, Check3_9.CheckedChanged, Check4_9.CheckedChanged, Check3_10.CheckedChanged, Check4_10.CheckedChanged, Check3_11.CheckedChanged, Check4_11.CheckedChanged, Check3_12.CheckedChanged, Check4_12.CheckedChanged

        Select Case sender.name

            Case Check3_0.Name
                Check4_0.CheckState = Check3_0.CheckState

            Case Check4_0.Name
                Check3_0.CheckState = Check4_0.CheckState

            Case Check3_1.Name
                Check4_1.CheckState = Check3_1.CheckState

            Case Check4_1.Name
                Check3_1.CheckState = Check4_1.CheckState

            Case Check3_2.Name
                Check4_2.CheckState = Check3_2.CheckState

            Case Check4_2.Name
                Check3_2.CheckState = Check4_2.CheckState

            Case Check3_3.Name
                Check4_3.CheckState = Check3_3.CheckState

            Case Check4_3.Name
                Check3_3.CheckState = Check4_3.CheckState

            Case Check3_4.Name
                Check4_4.CheckState = Check3_4.CheckState

            Case Check4_4.Name
                Check3_4.CheckState = Check4_4.CheckState

            Case Check3_5.Name
                Check4_5.CheckState = Check3_5.CheckState

            Case Check4_5.Name
                Check3_5.CheckState = Check4_5.CheckState

            Case Check3_6.Name
                Check4_6.CheckState = Check3_6.CheckState

            Case Check4_6.Name
                Check3_6.CheckState = Check4_6.CheckState

            Case Check3_7.Name
                Check4_7.CheckState = Check3_7.CheckState

            Case Check4_7.Name
                Check3_7.CheckState = Check4_7.CheckState

            Case Check3_8.Name
                Check4_8.CheckState = Check3_8.CheckState

            Case Check4_8.Name
                Check3_8.CheckState = Check4_8.CheckState

            Case Check3_9.Name
                Check4_9.CheckState = Check3_9.CheckState

            Case Check4_9.Name
                Check3_9.CheckState = Check4_9.CheckState

            Case Check3_10.Name
                Check4_10.CheckState = Check3_10.CheckState

            Case Check4_10.Name
                Check3_10.CheckState = Check4_10.CheckState

            Case Check3_11.Name
                Check4_11.CheckState = Check3_11.CheckState

            Case Check4_11.Name
                Check3_11.CheckState = Check4_11.CheckState

            Case Check3_12.Name
                Check4_12.CheckState = Check3_12.CheckState

            Case Check4_12.Name
                Check3_12.CheckState = Check4_12.CheckState
        End Select


    End Sub

    ''' <summary>
    ''' Both panels are placed at the same spot, 100 from the top and 400 from the left. Panel2 is
    ''' brought to the front last, so it ends up on top of Panel1.
    ''' </summary>
    Private Sub ResetChoixAffichage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3_2.Click, Button4_2.Click
        Panel1.Visible = True
        Panel1.Top = 100
        Panel1.Left = 400
        Panel1.BringToFront()

        Panel2.Visible = True
        Panel2.Top = 100
        Panel2.Left = 400
        Panel2.BringToFront()
    End Sub

    ''' <summary>
    ''' Either button hides both option panels together, undoing ResetChoixAffichage.
    ''' </summary>
    Private Sub EffaceChoixAffichage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3_1.Click, Button4_1.Click
        Panel1.Visible = False
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Mouse down, move and up for both panels and the grid are all passed to MDIdenture with the
    ''' sender. Those routines therefore see the whole press, drag and release sequence and move
    ''' whichever control was grabbed.
    ''' </summary>
    Private Sub DeplaceObjet1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown, Panel2.MouseDown, grille2.MouseDown
        MDIdenture.DeplaceObjet_MouseDown(sender, e)
    End Sub

    Private Sub DeplaceObjet1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove, Panel2.MouseMove, grille2.MouseMove
        MDIdenture.DeplaceObjet_MouseMove(sender, e)
    End Sub

    Private Sub DeplaceObjet1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp, Panel2.MouseUp, grille2.MouseUp
        MDIdenture.DeplaceObjet_MouseUp(sender, e)
    End Sub


    ''' <summary>
    ''' Each entry is read through F_ContValNum, which is given both the text and its control, and
    ''' the result is stored in the shared variables that the calculation uses.
    ''' </summary>
    Sub LectureValeurs() '"défini les variables pour le calcul a partir des saisies utilisateur

        nbdent1 = F_ContValNum(aff_Z1.Text, aff_Z1)
        nbdent2 = F_ContValNum(aff_Z2.Text, aff_Z2)
        module_n = F_ContValNum(aff_mn.Text, aff_mn)
        ' Angles are typed in degrees and kept in radians, so a pressure angle of 20 becomes 20 ×
        ' pi / 180 ≈ 0.3491.
        alpha_n = F_ContValNum(aff_alphan.Text, aff_alphan) * pi / 180
        beta = F_ContValNum(aff_beta.Text, aff_beta) * pi / 180

        '***********************
        Select Case type_engrenage

            ' The single box aff_x1 feeds a different variable depending on type_engrenage. For
            ' "exter", "inter" and "gauche" it goes to deport1, and for "roue-vis" and
            ' "cremaillere" it goes to coef_rep_st. For "conique" neither variable is read, so
            ' each keeps its earlier value.
            Case "exter", "inter", "gauche"
                deport1 = F_ContValNum(aff_x1.Text, aff_x1)

            Case "roue-vis", "cremaillere"
                coef_rep_st = F_ContValNum(aff_x1.Text, aff_x1)

            Case "conique"

        End Select
        '***********************

        deport2 = F_ContValNum(aff_x2.Text, aff_x2)
        ha = F_ContValNum(aff_ha.Text, aff_ha)
        hf = F_ContValNum(aff_hf.Text, aff_hf)
        coef_rf = F_ContValNum(aff_C_rf.Text, aff_C_rf)
        largdent1 = F_ContValNum(aff_b1.Text, aff_b1)
        largdent2 = F_ContValNum(aff_b2.Text, aff_b2)
        jeu_entraxe = F_ContValNum(aff_jeu_entraxe.Text, aff_jeu_entraxe)
        couple2 = F_ContValNum(aff_C2.Text, aff_C2)

        '**************
        Select Case type_engrenage
            Case "exter", "inter", "gauche", "roue-vis", "conique" 'definit la variable uniquement pour les engrenages 
                'cylindriques pour éviter erreur 
            Case "cremaillere"
                ' For a rack, dprimitif1 is taken from the box on the form frm1_pignon, not from
                ' this form.
                dprimitif1 = F_ContValNum(frm1_pignon.aff_dp1.Text, frm1_pignon.aff_dp1)
        End Select

        ' One step size is read for each of the ten varied parameters, numbered 1 to 10 to match
        ' the mini_N and maxi_N boxes.
        increment10 = F_ContValNum(increment_1.Text, increment_1)
        increment20 = F_ContValNum(increment_2.Text, increment_2)
        increment30 = F_ContValNum(increment_3.Text, increment_3)

        increment40 = F_ContValNum(increment_4.Text, increment_4)
        increment50 = F_ContValNum(increment_5.Text, increment_5)
        increment60 = F_ContValNum(increment_6.Text, increment_6)

        increment70 = F_ContValNum(increment_7.Text, increment_7)
        increment80 = F_ContValNum(increment_8.Text, increment_8)
        increment90 = F_ContValNum(increment_9.Text, increment_9)
        increment100 = F_ContValNum(increment_10.Text, increment_10)

        ' For each parameter N, valeurN1 holds its lower bound from mini_N and valeurN2 its upper
        ' bound from maxi_N, for example valeur31 from mini_3 and valeur32 from maxi_3.
        valeur11 = F_ContValNum(mini_1.Text, mini_1)
        valeur12 = F_ContValNum(maxi_1.Text, maxi_1)
        valeur21 = F_ContValNum(mini_2.Text, mini_2)
        valeur22 = F_ContValNum(maxi_2.Text, maxi_2)
        valeur31 = F_ContValNum(mini_3.Text, mini_3)
        valeur32 = F_ContValNum(maxi_3.Text, maxi_3)
        valeur41 = F_ContValNum(mini_4.Text, mini_4)
        valeur42 = F_ContValNum(maxi_4.Text, maxi_4)
        valeur51 = F_ContValNum(mini_5.Text, mini_5)
        valeur52 = F_ContValNum(maxi_5.Text, maxi_5)
        valeur61 = F_ContValNum(mini_6.Text, mini_6)
        valeur62 = F_ContValNum(maxi_6.Text, maxi_6)
        valeur71 = F_ContValNum(mini_7.Text, mini_7)
        valeur72 = F_ContValNum(maxi_7.Text, maxi_7)
        valeur81 = F_ContValNum(mini_8.Text, mini_8)
        valeur82 = F_ContValNum(maxi_8.Text, maxi_8)
        valeur91 = F_ContValNum(mini_9.Text, mini_9)
        valeur92 = F_ContValNum(maxi_9.Text, maxi_9)
        valeur101 = F_ContValNum(mini_10.Text, mini_10)
        valeur102 = F_ContValNum(maxi_10.Text, maxi_10)

        ' The acceptance limits are read last; each one is a single minimum or maximum bound taken
        ' from its own box.
        limite_a_mini = F_ContValNum(aff_limite_a_mini.Text, aff_limite_a_mini)
        limite_a_maxi = F_ContValNum(aff_limite_a_maxi.Text, aff_limite_a_maxi)
        limite_conduite_mini = F_ContValNum(aff_limite_conduite_mini.Text, aff_limite_conduite_mini)
        limite_gs_maxi = F_ContValNum(aff_limite_gs_maxi.Text, aff_limite_gs_maxi)
        limite_ecart_gs = F_ContValNum(aff_limite_ecart_gs.Text, aff_limite_ecart_gs)
        limite_rap_mini = F_ContValNum(aff_limite_rap_mini.Text, aff_limite_rap_mini)
        limite_sna_mini = F_ContValNum(aff_limite_sna_mini.Text, aff_limite_sna_mini)
        limite_sigmaF1_maxi = F_ContValNum(aff_limite_sigmaF1_maxi.Text, aff_limite_sigmaF1_maxi)
        limite_sigmaF2_maxi = F_ContValNum(aff_limite_sigmaF2_maxi.Text, aff_limite_sigmaF2_maxi)


    End Sub

End Class
