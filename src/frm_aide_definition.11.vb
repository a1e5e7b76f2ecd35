' Part of a form that combines eight slider-driven inputs into fourteen output values, using
' coefficient tables read from text files in the application's DOCS folder. Moving any input
' slider copies all eight values into text boxes and calls calcul_tendance, which forms a weighted
' sum for each output and draws it as a horizontal bar around a fixed baseline. The scale slider
' changes only how long the bars are drawn. A button shown by double-clicking a panel displays the
' raw coefficient table in a grid, and a separate panel collects a range and step before calling
' calcul_x1_x2. Both file readers share file number 1 and the same layout: eight blocks, each a
' header line followed by fourteen label/value line pairs.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic.FileIO

Partial Friend Class frm_aide_definition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the range panel on top. button23 validates the panel and runs the calculation, and
    ''' button24 dismisses it.
    ''' </summary>
    Private Sub button22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles button22.Click
        Frame6.Visible = True
        frame6.Bringtofront()
    End Sub

    Private Sub button23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles button23.Click
                ' F_ContValNum receives both the text and its control, and its results are stored
                ' in form-level fields before calcul_x1_x2 runs.
                X1_min = F_ContValNum(aff_X1_min.Text, aff_X1_min)
                X1_max = F_ContValNum(aff_X1_max.Text, aff_X1_max)
                X2_min = F_ContValNum(aff_X2_min.Text, aff_X2_min)
                X2_max = F_ContValNum(aff_X2_max.Text, aff_X2_max)
                increment_X = F_ContValNum(aff_increment_X.Text, aff_increment_X)

                ' Each bound must lie within -1..1 and the step must be at least 0.04, so X1_max =
                ' 1.2 or an increment of 0.02 is rejected. On failure the panel stays visible for
                ' correction.
                If X1_min < -1 Or X1_max > 1 Or X2_min < -1 Or X2_max > 1 Or increment_X < 0.04 Then
                    message = texte_objets(6500)
                    MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
                    Exit Sub
                End If

                Frame6.Visible = False
                ' The panel is hidden first, then calcul_x1_x2 is invoked directly like an event
                ' handler, with Nothing as the sender.
                calcul_x1_x2(Nothing, New System.EventArgs)
    End Sub

    Private Sub button24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles button24.Click
        Frame6.Visible = False
    End Sub

    ''' <summary>
    ''' Recomputes the fourteen outputs from Text1..Text8 and the coefficient file for the current
    ''' type_engrenage, then redraws the bars. It runs on every slider move, so the file is re-read
    ''' each time.
    ''' </summary>
    Sub calcul_tendance()

        On Error GoTo error_handler

        Dim dimin As Integer
        Dim dimax As Integer
        Dim i As Integer
        Dim j As Integer
        Dim d_debut = ligne_4.Location.X
        Dim elements As ArrayList
        Dim result As ArrayList

        ' Only "exter" and "inter" select a file. Any other value leaves FileFichier as last set,
        ' which can be the file button31 opened.
        Select Case type_engrenage
            Case "exter"
                FileFichier = My.Application.Info.DirectoryPath & "\DOCS\COEF_CDC_EXTER.TXT"
            Case "inter"
                FileFichier = My.Application.Info.DirectoryPath & "\DOCS\COEF_CDC_INTER.TXT"
        End Select

        ' Dir$ returns an empty string when the path does not exist. A missing table therefore
        ' shows a message and leaves the previous values and bars untouched.
        If Dir$(FileFichier) = "" Then
            message = texte_objets(6230)
            MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
            Exit Sub
        End If

        elements = New ArrayList
        result = New ArrayList
        dimin = 0
        dimax = 15

        ' Index 0 is a placeholder, so elements(i) lines up with Text i and with block i of the
        ' file.
        elements.Add("0")
        elements.Add(Text1.Text)
        elements.Add(Text2.Text)
        elements.Add(Text3.Text)
        elements.Add(Text4.Text)
        elements.Add(Text5.Text)
        elements.Add(Text6.Text)
        elements.Add(Text7.Text)
        elements.Add(Text8.Text)

        ' Creates 21 zeros, though only indexes 1..14 are filled, so that index j matches output j
        ' directly.
        For j = 0 To dimax + 5
            result.Add("0")
        Next
        FileOpen(1, FileFichier, OpenMode.Input)

        ' dimin + 8 gives eight blocks. Each block is one header line then fourteen label/value
        ' pairs, which is 29 lines per block.
        For i = 1 To dimin + 8

            valeur = LineInput(1) 'lecture en tete du caractere
            For j = 1 To dimax - 1
                valeur = LineInput(1) 'lecture en tete du caractere
                valeur = LineInput(1) 'lecture de la valeur
                ' A non-numeric value line does not reset coef, so the previous coefficient is
                ' reused for that term.
                If IsNumeric(valeur) Then
                    coef = CDbl(valeur)
                End If
                ' Late binding turns the string "0" and the text-box strings into numbers, so
                ' result(j) accumulates the sum over i of coef(i,j) times input i. Example: Text1
                ' = 10 and Text2 = 4, with coefficients 0.5 and -2 for output j and all others
                ' zero, gives 10*0.5 + 4*(-2) = -3. A non-numeric text box raises an error that
                ' goes to the handler.
                result(j) = result(j) + coef * elements(i)
            Next j
        Next i

        FileClose(1)

        valeur_1.Text = result(1)
        valeur_2.Text = result(2)
        valeur_3.Text = result(3)
        valeur_4.Text = result(4)
        valeur_5.Text = result(5)
        valeur_6.Text = result(6)
        valeur_7.Text = result(7)
        valeur_8.Text = result(8)
        valeur_9.Text = result(9)
        valeur_10.Text = result(10)
        valeur_11.Text = result(11)
        valeur_12.Text = result(12)
        valeur_13.Text = result(13)
        valeur_14.Text = result(14)

        ' All bars share the baseline d_debut, ligne_4's X. A positive value starts there and
        ' grows right, with ">" at its right end. A negative value starts left of the baseline by
        ' |value| * echelle, with "<" at its left end, so the bar ends on the baseline. Example:
        ' result -3 with echelle 2 gives Left = d_debut - 6 and Width 6.
        If result(1) >= 0 Then barre1.Left = d_debut : barre1.Text = ">" : barre1.TextAlign = ContentAlignment.TopRight
        If result(1) < 0 Then barre1.Left = d_debut + (result(1) * echelle) : barre1.Text = "<" : barre1.TextAlign = ContentAlignment.TopLeft
        ' Width is an integer property, so the scaled length is rounded when assigned.
        barre1.Width = Abs(result(1) * echelle)

        If result(2) >= 0 Then barre2.Left = d_debut : barre2.Text = ">" : barre2.TextAlign = ContentAlignment.TopRight
        If result(2) < 0 Then barre2.Left = d_debut + (result(2) * echelle) : barre2.Text = "<" : barre2.TextAlign = ContentAlignment.TopLeft
        barre2.Width = Abs(result(2) * echelle)

        If result(3) >= 0 Then barre3.Left = d_debut : barre3.Text = ">" : barre3.TextAlign = ContentAlignment.TopRight
        If result(3) < 0 Then barre3.Left = d_debut + (result(3) * echelle) : barre3.Text = "<" : barre3.TextAlign = ContentAlignment.TopLeft
        barre3.Width = Abs(result(3) * echelle)

        If result(4) >= 0 Then barre4.Left = d_debut : barre4.Text = ">" : barre4.TextAlign = ContentAlignment.TopRight
        If result(4) < 0 Then barre4.Left = d_debut + (result(4) * echelle) : barre4.Text = "<" : barre4.TextAlign = ContentAlignment.TopLeft
        barre4.Width = Abs(result(4) * echelle)

        If result(5) >= 0 Then barre5.Left = d_debut : barre5.Text = ">" : barre5.TextAlign = ContentAlignment.TopRight
        If result(5) < 0 Then barre5.Left = d_debut + (result(5) * echelle) : barre5.Text = "<" : barre5.TextAlign = ContentAlignment.TopLeft
        barre5.Width = Abs(result(5) * echelle)

        If result(6) >= 0 Then barre6.Left = d_debut : barre6.Text = ">" : barre6.TextAlign = ContentAlignment.TopRight
        If result(6) < 0 Then barre6.Left = d_debut + (result(6) * echelle) : barre6.Text = "<" : barre6.TextAlign = ContentAlignment.TopLeft
        barre6.Width = Abs(result(6) * echelle)

        If result(7) >= 0 Then barre7.Left = d_debut : barre7.Text = ">" : barre7.TextAlign = ContentAlignment.TopRight
        If result(7) < 0 Then barre7.Left = d_debut + (result(7) * echelle) : barre7.Text = "<" : barre7.TextAlign = ContentAlignment.TopLeft
        barre7.Width = Abs(result(7) * echelle)

        If result(8) >= 0 Then barre8.Left = d_debut : barre8.Text = ">" : barre8.TextAlign = ContentAlignment.TopRight
        If result(8) < 0 Then barre8.Left = d_debut + (result(8) * echelle) : barre8.Text = "<" : barre8.TextAlign = ContentAlignment.TopLeft
        barre8.Width = Abs(result(8) * echelle)

        If result(9) >= 0 Then barre9.Left = d_debut : barre9.Text = ">" : barre9.TextAlign = ContentAlignment.TopRight
        If result(9) < 0 Then barre9.Left = d_debut + (result(9) * echelle) : barre9.Text = "<" : barre9.TextAlign = ContentAlignment.TopLeft
        barre9.Width = Abs(result(9) * echelle)

        If result(10) >= 0 Then barre10.Left = d_debut : barre10.Text = ">" : barre10.TextAlign = ContentAlignment.TopRight
        If result(10) < 0 Then barre10.Left = d_debut + (result(10) * echelle) : barre10.Text = "<" : barre10.TextAlign = ContentAlignment.TopLeft
        barre10.Width = Abs(result(10) * echelle)

        If result(11) >= 0 Then barre11.Left = d_debut : barre11.Text = ">" : barre11.TextAlign = ContentAlignment.TopRight
        If result(11) < 0 Then barre11.Left = d_debut + (result(11) * echelle) : barre11.Text = "<" : barre11.TextAlign = ContentAlignment.TopLeft
        barre11.Width = Abs(result(11) * echelle)

        If result(12) >= 0 Then barre12.Left = d_debut : barre12.Text = ">" : barre12.TextAlign = ContentAlignment.TopRight
        If result(12) < 0 Then barre12.Left = d_debut + (result(12) * echelle) : barre12.Text = "<" : barre12.TextAlign = ContentAlignment.TopLeft
        barre12.Width = Abs(result(12) * echelle)

        If result(13) >= 0 Then barre13.Left = d_debut : barre13.Text = ">" : barre13.TextAlign = ContentAlignment.TopRight
        If result(13) < 0 Then barre13.Left = d_debut + (result(13) * echelle) : barre13.Text = "<" : barre13.TextAlign = ContentAlignment.TopLeft
        barre13.Width = Abs(result(13) * echelle)

        If result(14) >= 0 Then barre14.Left = d_debut : barre14.Text = ">" : barre14.TextAlign = ContentAlignment.TopRight
        If result(14) < 0 Then barre14.Left = d_debut + (result(14) * echelle) : barre14.Text = "<" : barre14.TextAlign = ContentAlignment.TopLeft
        barre14.Width = Abs(result(14) * echelle)

        Exit Sub

' Reached on any error, including a file with fewer lines than the loops read. Closing file 1
' frees that number for the next reader.
error_handler:
        message = texte_objets(6440)
        MsgBox(message & " error 410", MsgBoxStyle.Exclamation, titre_logiciel)
        FileClose(1)
    End Sub

    Private Sub TrackBar_echelle_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_echelle.Scroll
        ' Maps the slider position to pixels per unit, so a value of 100 gives echelle 2.
        echelle = TrackBar_echelle.Value / 50
        calcul_tendance()
    End Sub


    ''' <summary>
    ''' One handler serves all eight sliders and copies every value, not just the moved one. This
    ''' keeps the text boxes that calcul_tendance reads in step with the sliders.
    ''' </summary>
    Private Sub TrackBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll, TrackBar2.Scroll, TrackBar3.Scroll, TrackBar4.Scroll, TrackBar5.Scroll, TrackBar6.Scroll, TrackBar7.Scroll, TrackBar8.Scroll
        Text1.Text = TrackBar1.Value
        Text2.Text = TrackBar2.Value
        Text3.Text = TrackBar3.Value
        Text4.Text = TrackBar4.Value
        Text5.Text = TrackBar5.Value
        Text6.Text = TrackBar6.Value
        Text7.Text = TrackBar7.Value
        Text8.Text = TrackBar8.Value
        calcul_tendance()
    End Sub

    ''' <summary>
    ''' Switches on the button's own caption. The long caption opens and fills the grid, "Fermer"
    ''' closes it, and any other caption does nothing.
    ''' </summary>
    Private Sub button31_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles Button31.Click

        On Error GoTo error_handler

        Dim dimin As Integer
        Dim dimax As Integer
        Dim i As Integer
        Dim j As Integer

        Select Case sender.text
            Case "valeurs coefficients d'influence"

                ' The caption and grid change before the file check, so if the file is missing the
                ' grid stays shown and the next click closes it.
                Button31.Text = "Fermer"

                grille.Dock = DockStyle.Top
                grille.Visible = True
                grille.BringtoFront()


                ' Always reads the external table, whatever type_engrenage holds.
                FileFichier = My.Application.Info.DirectoryPath & "\DOCS\COEF_CDC_EXTER.TXT"

                If Dir$(FileFichier) = "" Then
                    message = texte_objets(6230)
                    MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
                    Exit Sub
                End If

                ' Column 0 holds the block headers, and columns 1..14 hold the fourteen
                ' coefficients of each block.
                grille.rows.clear()
                grille.rowcount = 9
                grille.columncount = 15

                grille.columns(0).width = 250

                For i = 1 To 14
                    grille.columns(i).width = 80
                Next i

                grille.columnheadersdefaultcellstyle.alignment = DataGridViewContentAlignment.TopCenter
                grille.columns(1).Name = "module"
                grille.columns(2).Name = "alpha"
                grille.columns(3).Name = "beta"
                grille.columns(4).Name = "hauteur dent"
                grille.columns(5).Name = "coef deport"
                grille.columns(6).Name = "rayon pied dent"
                grille.columns(7).Name = "rayon sommet dent"
                grille.columns(8).Name = "longueur approche"
                grille.columns(9).Name = "longueur retraite"
                grille.columns(10).Name = "jeu de battement"
                grille.columns(11).Name = "coef de frottement"
                grille.columns(12).Name = "precision denture"
                grille.columns(13).Name = "largeur de dent"

                dimin = 0
                dimax = 15
                FileOpen(1, FileFichier, OpenMode.Input)

                ' Row i receives block i. The header goes to column 0, label lines are discarded,
                ' and value lines go to columns 1..14, matching the layout calcul_tendance reads.
                For i = 0 To dimin + 7

                    valeur = LineInput(1) 'lecture en tete du caractere

                    grille.Item(0, i).Value = valeur

                    For j = 1 To dimax - 1

                        ' Stops a block early at end of file. The next header read then fails and
                        ' lands in the handler.
                        If EOF(1) Then Exit For
                        valeur = LineInput(1) 'lecture en tete du caractere
                        valeur = LineInput(1) 'lecture de la valeur
                        grille.Item(j, i).Value = valeur
                    Next j

                Next i

                FileClose(1)

            Case "Fermer"
                Button31.Text = "valeurs coefficients d'influence"
                grille.Dock = DockStyle.None
                grille.Visible = False
        End Select

        Exit Sub

error_handler:
        message = texte_objets(6440)
        MsgBox(message & " error 400", MsgBoxStyle.Exclamation, titre_logiciel)
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Double-clicking the panel shows or hides Button31, the grid's open/close button.
    ''' </summary>
    Private Sub Panel31_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel31.DoubleClick
        Select Case Button31.Visible
            Case False
                Button31.Visible = True
            Case True
                Button31.Visible = False
        End Select
    End Sub

End Class
