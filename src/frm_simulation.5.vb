' Draws a scatter chart of simulation results, read from a temporary file, onto the Picture_graph
' box, and redraws it whenever the box repaints, a filter checkbox changes or a zoom slider moves.
' affichage_graphique computes the simulations if they are not yet done, then reads the file field
' by field. It plots positive values of chosen columns between 15 and 29 as coloured squares, then
' adds tick marks, labels and axes. The slider handlers set the shared scales scaX and scaY before
' redrawing. The Paint handler sets depuis_paint around its call so that message boxes are held
' back.
Imports VB = Microsoft.VisualBasic
Partial Friend Class frm_simulation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while Picture_graph_Paint is running affichage_graphique; it suppresses every
    ''' MsgBox in that method so a missing file or an error does not raise a dialog on each repaint.
    ''' </summary>
    Private depuis_paint As Boolean

    ''' <summary>
    ''' Draws with CreateGraphics rather than a Paint event's Graphics, so the picture is not
    ''' retained: the next repaint erases it, and Picture_graph_Paint calls this method again to
    ''' restore it.
    ''' </summary>
    Public Sub affichage_graphique()
        On Error GoTo erreur
        ' Makes sure the results file has been produced before it is read below.
        If Not index_calcul_simulation_effectue Then calcul_simulations()
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\simulation2.tmp"
        ' If there is no results file, the chart is not drawn. The user is warned only when the
        ' call does not come from a paint.
        If Dir(FileFichier) = "" Then
            message = texte_objets(6230)
            If Not depuis_paint Then MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
            Exit Sub
        End If

        ' The origin is offset from the top-left corner by nb_colonne pixels on both axes. The Y
        ' axis grows downward, so larger values sit lower on screen.
        scrx = nb_colonne
        scry = nb_colonne
        ptX = 0
        ptY = 0
        ' Side of each plotted square, in pixels.
        lgW = 5
        ptXmax = 0
        ptYmax = 0
        nb_simulation = nb_combinaison_total
        dessin = Picture_graph.CreateGraphics
        dessin.Clear(Color.White)
        ' Colours the legend swatches with the same colours used by the brushes below. The Shape4
        ' set mirrors the Shape3 set, so it always matches.
        Shape3_1.BackColor = Color.Black
        Shape3_2.BackColor = Color.Chartreuse
        Shape3_31.BackColor = Color.Red
        Shape3_32.BackColor = Color.Blue
        Shape3_41.BackColor = Color.Magenta
        Shape3_42.BackColor = Color.Cyan
        Shape3_5.BackColor = Color.DarkOrange
        Shape3_6.BackColor = Color.Yellow
        Shape3_7.BackColor = Color.Pink
        Shape3_81.BackColor = Color.Brown
        Shape3_82.BackColor = Color.Gray
        Shape3_91.BackColor = Color.Green
        Shape3_92.BackColor = Color.Sienna
        Shape3_101.BackColor = Color.SkyBlue
        Shape3_111.BackColor = Color.Fuchsia
        Shape4_1.BackColor = Shape3_1.BackColor
        Shape4_2.BackColor = Shape3_2.BackColor
        Shape4_31.BackColor = Shape3_31.BackColor
        Shape4_32.BackColor = Shape3_32.BackColor
        Shape4_41.BackColor = Shape3_41.BackColor
        Shape4_42.BackColor = Shape3_42.BackColor
        Shape4_5.BackColor = Shape3_5.BackColor
        Shape4_6.BackColor = Shape3_6.BackColor
        Shape4_7.BackColor = Shape3_7.BackColor
        Shape4_81.BackColor = Shape3_81.BackColor
        Shape4_82.BackColor = Shape3_82.BackColor
        Shape4_91.BackColor = Shape3_91.BackColor
        Shape4_92.BackColor = Shape3_92.BackColor
        Shape4_101.BackColor = Shape3_101.BackColor
        Shape4_111.BackColor = Shape3_111.BackColor

        'Lecture de la base de données
        FileOpen(1, FileFichier, OpenMode.Input)
        ' Input reads one field per call, so each simulation row takes nb_colonne+1 consecutive
        ' fields. Columns that are never plotted are still read so that the next row stays
        ' aligned. At end of file the inner loop exits on its first test for every remaining i, so
        ' a short file ends the drawing without an error.
        For i = 0 To nb_simulation
            For j = 0 To nb_colonne
                If EOF(1) Then Exit For
                Input(1, valeur)
                If Val(valeur) > 0 Then
                    ' Subtracting lgW/2 centres the square on the point. Example with nb_colonne
                    ' 30, scaX 2, i 10: 30 + 20 - 2.5 = 47.5. With scaY 3 and a value of 100, Y is
                    ' 30 + 300 - 2.5 = 327.5.
                    ptX = scrx + i * scaX - lgW / 2
                    ptY = scry + valeur * scaY - lgW / 2
                    If ptX > ptXmax Then
                        ptXmax = ptX
                    End If
                    If ptY > ptYmax Then
                        ptYmax = ptY
                    End If

                    ' Check3_0 acts as "show all" and overrides the individual boxes. Otherwise
                    ' each box enables its own column or pair of columns. Column 21 has no case in
                    ' either branch.
                    If Check3_0.CheckState = CheckState.Checked Then
                        'ici trace rapports
                        If j = 15 Then dessin.FillRectangle(Brushes.Black, ptX, ptY, lgW, lgW)
                        If j = 16 Then dessin.FillRectangle(Brushes.Chartreuse, ptX, ptY, lgW, lgW)
                        If j = 17 Then dessin.FillRectangle(Brushes.Red, ptX, ptY, lgW, lgW)
                        If j = 18 Then dessin.FillRectangle(Brushes.Blue, ptX, ptY, lgW, lgW)
                        If j = 19 Then dessin.FillRectangle(Brushes.Magenta, ptX, ptY, lgW, lgW)
                        If j = 20 Then dessin.FillRectangle(Brushes.Cyan, ptX, ptY, lgW, lgW)
                        If j = 22 Then dessin.FillRectangle(Brushes.Yellow, ptX, ptY, lgW, lgW)
                        If j = 23 Then dessin.FillRectangle(Brushes.Pink, ptX, ptY, lgW, lgW)
                        If j = 24 Then dessin.FillRectangle(Brushes.Brown, ptX, ptY, lgW, lgW)
                        If j = 25 Then dessin.FillRectangle(Brushes.Gray, ptX, ptY, lgW, lgW)
                        If j = 26 Then dessin.FillRectangle(Brushes.Green, ptX, ptY, lgW, lgW)
                        If j = 27 Then dessin.FillRectangle(Brushes.Sienna, ptX, ptY, lgW, lgW)
                        If j = 28 Then dessin.FillRectangle(Brushes.SkyBlue, ptX, ptY, lgW, lgW)
                        If j = 29 Then dessin.FillRectangle(Brushes.Fuchsia, ptX, ptY, lgW, lgW)
                    Else
                        If Check3_1.CheckState = CheckState.Checked And j = 15 Then dessin.FillRectangle(Brushes.Black, ptX, ptY, lgW, lgW)
                        If Check3_2.CheckState = CheckState.Checked And j = 16 Then dessin.FillRectangle(Brushes.Chartreuse, ptX, ptY, lgW, lgW)
                        If Check3_3.CheckState = CheckState.Checked Then
                            If j = 17 Then dessin.FillRectangle(Brushes.Red, ptX, ptY, lgW, lgW)
                            If j = 18 Then dessin.FillRectangle(Brushes.Blue, ptX, ptY, lgW, lgW)
                        End If
                        If Check3_4.CheckState = CheckState.Checked Then
                            If j = 19 Then dessin.FillRectangle(Brushes.Magenta, ptX, ptY, lgW, lgW)
                            If j = 20 Then dessin.FillRectangle(Brushes.Cyan, ptX, ptY, lgW, lgW)
                        End If
                        If Check3_6.CheckState = CheckState.Checked And j = 22 Then dessin.FillRectangle(Brushes.Yellow, ptX, ptY, lgW, lgW)
                        If Check3_7.CheckState = CheckState.Checked And j = 23 Then dessin.FillRectangle(Brushes.Pink, ptX, ptY, lgW, lgW)
                        If Check3_8.CheckState = CheckState.Checked Then
                            If j = 24 Then dessin.FillRectangle(Brushes.Brown, ptX, ptY, lgW, lgW)
                            If j = 25 Then dessin.FillRectangle(Brushes.Gray, ptX, ptY, lgW, lgW)
                        End If
                        If Check3_9.CheckState = CheckState.Checked Then
                            If j = 26 Then dessin.FillRectangle(Brushes.Green, ptX, ptY, lgW, lgW)
                            If j = 27 Then dessin.FillRectangle(Brushes.Sienna, ptX, ptY, lgW, lgW)
                        End If
                        If Check3_10.CheckState = CheckState.Checked Then If j = 28 Then dessin.FillRectangle(Brushes.SkyBlue, ptX, ptY, lgW, lgW)
                        If Check3_11.CheckState = CheckState.Checked Then If j = 29 Then dessin.FillRectangle(Brushes.Fuchsia, ptX, ptY, lgW, lgW)
                    End If
                End If
            Next j
        Next i
        ' Closes file number 1 so that the next redraw can open it again.
        FileClose(1)

        'Quadrillage
        For i = 0 To CInt(nb_simulation)
            dessin.DrawLine(Pens.Black, scrx + i * scaX, scry + 1, scrx + i * scaX, scry - 0)
        Next i
        For i = 0 To CInt(nb_simulation) Step 10
            dessin.DrawLine(Pens.Black, scrx + i * scaX, scry + 5, scrx + i * scaX, scry - 0)

        Next i
        For i = 0 To CInt(nb_simulation) Step 100
            dessin.DrawLine(Pens.Black, scrx + i * scaX, scry + 10, scrx + i * scaX, scry - 0)

        Next i
        ' Ticks along the vertical axis run to a fixed value of 2000, whatever the data holds.
        ' They are 1, 3 and 5 pixels long at steps of 1, 10 and 100.
        For i = 0 To 2000 Step 1
            dessin.DrawLine(Pens.Black, scrx - 1, scry + i * scaY, scrx + 0, scry + i * scaY)
        Next i
        For i = 0 To 2000 Step 10
            dessin.DrawLine(Pens.Black, scrx - 3, scry + i * scaY, scrx + 0, scry + i * scaY)
        Next i
        For i = 0 To 2000 Step 100
            dessin.DrawLine(Pens.Black, scrx - 5, scry + i * scaY, scrx + 0, scry + i * scaY)
        Next i
        Dim ft As Font
        ft = New Font("Arial", 6)
        ' Labels every 10 units on both axes. The X labels sit below the ticks and the Y labels
        ' sit 20 pixels left of the axis.
        For i = 0 To CInt(nb_simulation) Step 10
            dessin.DrawString(i, ft, Brushes.Black, scrx + i * scaX, scry + 10)
        Next i
        For i = 0 To 2000 Step 10
            dessin.DrawString(i, ft, Brushes.Black, scrx - 20, scry + i * scaY)
        Next i

        ' Axis lines through the origin reach 2000 scaled units, which can run past the control's
        ' edge.
        dessin.DrawLine(Pens.Black, scrx - 1 * scaX, scry - 0, scrx + 2000 * scaX, scry - 0)
        dessin.DrawLine(Pens.Black, scrx + 0, scry - 1 * scaY, scrx + 0, scry + 2000 * scaY)
        ft.Dispose()
        dessin.Dispose()

        Exit Sub
' Error path: it warns only outside a paint, then closes the file and frees the font and graphics,
' whichever of them were created.
erreur:
        message = texte_objets(6440)
        If Not depuis_paint Then MsgBox(message & " error 221", MsgBoxStyle.Exclamation, titre_logiciel)
        FileClose(1)
        If ft IsNot Nothing Then ft.Dispose()
        If dessin IsNot Nothing Then dessin.Dispose()
    End Sub

    Private Sub Picture_graph_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Picture_graph.Paint
        ' The flag is set for the length of the call so that this redraw stays silent.
        depuis_paint = True
        affichage_graphique()
        depuis_paint = False
    End Sub

    Private Sub ModifCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4_1.CheckStateChanged, Check4_2.CheckStateChanged, Check4_3.CheckStateChanged, Check4_4.CheckStateChanged, Check4_5.CheckStateChanged, Check4_6.CheckStateChanged, Check4_7.CheckStateChanged, Check4_0.CheckStateChanged, Check4_8.CheckStateChanged, Check4_9.CheckStateChanged, Check4_10.CheckStateChanged, Check4_11.CheckStateChanged, Check4_12.CheckStateChanged, Check3_11.CheckStateChanged, Check3_10.CheckStateChanged, Check3_9.CheckStateChanged, Check3_8.CheckStateChanged, Check3_7.CheckStateChanged, Check3_6.CheckStateChanged, Check3_5.CheckStateChanged, Check3_4.CheckStateChanged, Check3_3.CheckStateChanged, Check3_2.CheckStateChanged, Check3_1.CheckStateChanged, Check3_0.CheckStateChanged, Check3_12.CheckStateChanged
        'Mise à jour automatique des tableaux
        If IsInitializing Then Exit Sub
        affichage_graphique()
        ' The table is refreshed as well as the graph, because both depend on the same checkboxes.
        affichage_tableau()
    End Sub


    Public Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Dividing by 1 only turns the slider's integer into a Double. The slider value is used as
        ' pixels per simulation.
        scaX = TrackBar1.Value / 1
        affichage_graphique()
        ' The box is widened to fit every simulation column from the origin, and is never made
        ' narrower than the tab page minus 50 pixels.
        Picture_graph.Width = scrx + (nb_simulation + 1) * scaX
        If Picture_graph.Width < TabPage4.Width - 50 Then Picture_graph.Width = TabPage4.Width - 50
    End Sub

    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' The slider is inverted, so moving it up shrinks the vertical scale. For example, a value
        ' of 80 gives scaY 20.
        scaY = (100 - TrackBar2.Value) / 1
        affichage_graphique()
    End Sub

End Class
