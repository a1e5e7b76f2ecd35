' Shows material strength charts in an MDI child form. For steels, it reads limit values from a
' text data file and draws two hardness–stress charts into double-buffered panels. For plastics,
' it loads prepared bitmaps into two picture boxes. The steel radio buttons and every Paint of the
' form or of a chart panel lead to affichage_courbes_aciers, which hides the picture boxes. The
' plastic buttons lead to affichage_courbes_plastiques, which hides the chart panels. So the
' Visible flags set last decide whether bitmaps or drawn charts are seen. Captions come from the
' texte_objets table through affichage_texte.
Option Strict Off
Option Explicit On
Partial Friend Class frm_matiere
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Attaches the form to its MDI parent and docks both panels, both picture boxes and both chart
	''' panels to Fill. The chart scale is later taken from Frame11's size at drawing time, not from
	''' these panels.
	''' </summary>
	Private Sub frm_matiere_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		

		Me.MdiParent = MDIdenture
		Me.BackColor = MDIdenture.BackColor
		Panel1.Dock = System.Windows.Forms.DockStyle.Fill
		Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Picture1.Dock = System.Windows.Forms.DockStyle.Fill
        Picture2.Dock = System.Windows.Forms.DockStyle.Fill
        graphique_SigmaF.Dock = System.Windows.Forms.DockStyle.Fill
        graphique_SigmaH.Dock = System.Windows.Forms.DockStyle.Fill
		
	End Sub
	
	''' <summary>
	''' Each time the form becomes active, the parent's info display is reset by calling its handler
	''' directly with no sender.
	''' </summary>
	Private Sub frm_matiere_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
		MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
				
	End Sub
	
	''' <summary>
	''' With On Error Resume Next, a caption whose text lookup fails is skipped and the remaining
	''' captions are still set.
	''' </summary>
	Sub affichage_texte()
		On Error Resume Next
		Frame11.Text = texte_objets(3200)
		Frame12.Text = texte_objets(3202)
		Frame13.Text = texte_objets(1631)
		
		Frame21.Text = texte_objets(3206)
		Frame22.Text = texte_objets(3208)
		
		TabPage1.Text = texte_objets(1632)
		TabPage2.Text = texte_objets(1634)
		TabPage3.Text = texte_objets(1633)
		
	End Sub
	
	Private Sub frm_matiere_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles Me.Paint, graphique_SigmaF.Paint, graphique_SigmaH.Paint
		' Tabs 0 and 2 redraw the steel charts on every repaint of the form or of a chart panel (under
		' Mono the form, covered by Panel1, is not repainted, or before the panels paint over). Tab 1
		' needs nothing because the plastic images stay in their PictureBoxes.
		Select Case TabControl1.SelectedIndex
			Case 0
				affichage_courbes_aciers(Nothing, New System.EventArgs())
			Case 1
				
			Case 2
				affichage_courbes_aciers(Nothing, New System.EventArgs())
		End Select
	End Sub
	
	''' <summary>
	''' Loads a flexural image into Picture1 and a compression image into Picture2 for the button
	''' that raised the event, matched by control name through late binding. RadioButton1_P1 also
	''' answers CheckedChanged, so checking it from code loads its images without a click.
	''' </summary>
	Private Sub affichage_courbes_plastiques(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1_P5.Click, RadioButton1_P4.Click, RadioButton1_P3.Click, RadioButton1_P2.Click, RadioButton1_P10.Click, RadioButton1_P1.Click, RadioButton1_P1.CheckedChanged, RadioButton1_P9.Click, RadioButton1_P8.Click, RadioButton1_P7.Click, RadioButton1_P6.Click, RadioButton1_P0.Click
		
		

        ' The charts are hidden so the bitmaps show; affichage_courbes_aciers sets these four
        ' flags the other way.
        Picture1.Visible = True
        Picture2.Visible = True
		graphique_SigmaF.Visible = False
		graphique_SigmaH.Visible = False
		
		' For P3 through P10 the compression picture is comp_vide.bmp; only P0, P1 and P2 have
		' their own. Each path is built with backslashes and then passed through Replace, which
		' swaps them for the platform's separator. This method has no error trap, so a missing
		' bitmap makes Image.FromFile throw.
		Select Case eventSender.Name
			Case RadioButton1_P0.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_acier.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_acier.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P1.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_pom.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_pom.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P2.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PA.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_PA.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P3.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PA66GF30.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P4.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PA66GF50.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P5.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PPA.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P6.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PPAGF30.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P7.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PPAGF50.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P8.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PAAGF50.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P9.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PPSGF40.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
			Case RadioButton1_P10.Name
				Picture1.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\flex_PA9T.bmp", "\", System.IO.Path.DirectorySeparatorChar))
				Picture2.Image = Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\matiere\comp_vide.bmp", "\", System.IO.Path.DirectorySeparatorChar))
		End Select
		
	End Sub
	
	
	''' <summary>
	''' Redraws both steel charts for the selected steel: data blocks 1–3 go into graphique_SigmaH
	''' and blocks 4–6 into graphique_SigmaF. RadioButton1, 2 or 3 picks one block within each half.
	''' On Error Resume Next skips any failing statement, so a bad number in the file leaves that
	''' variable at its previous value, which is zero on first use.
	''' </summary>
	Private Sub affichage_courbes_aciers(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1_A1.CheckedChanged, RadioButton3.CheckedChanged, RadioButton2.CheckedChanged, RadioButton1.CheckedChanged, RadioButton1_A2.CheckedChanged, RadioButton1_A6.CheckedChanged, RadioButton1_A11.CheckedChanged, RadioButton1_A10.CheckedChanged, RadioButton1_A9.CheckedChanged, RadioButton1_A8.CheckedChanged, RadioButton1_A7.CheckedChanged, RadioButton1_A5.CheckedChanged, RadioButton1_A4.CheckedChanged, RadioButton1_A3.CheckedChanged, RadioButton1_A14.CheckedChanged, RadioButton1_A13.CheckedChanged, RadioButton1_A12.CheckedChanged
		On Error Resume Next
		Dim Acier As String = ""
		Dim cle1, cle2 As Single
		Dim cle3 As String = ""
		Dim Hu1, HL1, Su1, SL1 As Single
		Dim cle4, cle5 As Single
		Dim cle6 As String = ""
		Dim Hu2, HL2, Su2, SL2 As Single
		Dim cle7, cle8 As Single
		Dim cle9 As String = ""
		Dim Hu3, HL3, Su3, SL3 As Single
		Dim cle10, cle11 As Single
		Dim cle12 As String = ""
		Dim Hu4, HL4, Su4, SL4 As Single
		Dim cle13, cle14 As Single
		Dim cle15 As String = ""
		Dim Hu5, HL5, Su5, SL5 As Single
		Dim cle16, cle17 As Single
		Dim cle18 As String = ""
		Dim Hu6, HL6, Su6, SL6 As Single
		
		' The checks run in order, so if several buttons were checked the last one would win. With
		' none checked, Acier stays empty and falls back to A1 below.
		If RadioButton1_A1.Checked = True Then Acier = "A1"
		If RadioButton1_A2.Checked = True Then Acier = "A2"
		If RadioButton1_A3.Checked = True Then Acier = "A3"
		If RadioButton1_A4.Checked = True Then Acier = "A4"
		If RadioButton1_A5.Checked = True Then Acier = "A5"
		If RadioButton1_A6.Checked = True Then Acier = "A6"
		If RadioButton1_A7.Checked = True Then Acier = "A7"
		If RadioButton1_A8.Checked = True Then Acier = "A8"
		If RadioButton1_A9.Checked = True Then Acier = "A9"
		If RadioButton1_A10.Checked = True Then Acier = "A10"
		If RadioButton1_A11.Checked = True Then Acier = "A11"
		If RadioButton1_A12.Checked = True Then Acier = "A12"
		If RadioButton1_A13.Checked = True Then Acier = "A13"
		If RadioButton1_A14.Checked = True Then Acier = "A14"
		
		If Acier = "" Then
			Acier = "A1"
		End If
		
		FileFichier = My.Application.Info.DirectoryPath & "\DOCS\matiere\aciers_ISO6336_5.txt"
		' Without the data file, neither chart is redrawn. The message is shown on a button change
		' only, not from Paint (no sender): closing it would repaint the form and open it again.
		If Dir(FileFichier) = "" Then
			message = texte_objets(6230)
			If eventSender IsNot Nothing Then MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
			Exit Sub
		End If
		' FreeFile gives an unused file number, which FileClose below releases.
		F = FreeFile
		FileOpen(F, FileFichier, OpenMode.Input)
		
		' The whole file is scanned. A record starts with a line equal to the steel code, followed
		' by six blocks of ten lines and one trailing line. Each block holds three skipped lines,
		' two numbers, a unit string, then Hu, HL, Su and SL. Scanning goes on after a match, so
		' if a code appears twice the later record wins. If the code never appears, all values
		' stay zero.
		Do Until EOF(F)
			valeur = LineInput(F)
			If valeur = Acier Then
				
				valeur = LineInput(F)
				valeur = LineInput(F)
				valeur = LineInput(F)
				cle1 = LineInput(F)
				cle2 = LineInput(F)
				' Of the block keys, only cle3 is drawn later, as the unit in the hardness axis
				' label. It comes from the first block and labels both charts.
				cle3 = LineInput(F)
				' Hu and Su give the x and y of the red segment's first end; HL and SL give its
				' second end.
				Hu1 = LineInput(F)
				HL1 = LineInput(F)
				Su1 = LineInput(F)
				SL1 = LineInput(F)
				
				valeur = LineInput(F)
				valeur = LineInput(F)
				valeur = LineInput(F)
				cle4 = LineInput(F)
				cle5 = LineInput(F)
				cle6 = LineInput(F)
				Hu2 = LineInput(F)
				HL2 = LineInput(F)
				Su2 = LineInput(F)
				SL2 = LineInput(F)
				
				valeur = LineInput(F)
				valeur = LineInput(F)
				valeur = LineInput(F)
				cle7 = LineInput(F)
				cle8 = LineInput(F)
				cle9 = LineInput(F)
				Hu3 = LineInput(F)
				HL3 = LineInput(F)
				Su3 = LineInput(F)
				SL3 = LineInput(F)
				
				valeur = LineInput(F)
				valeur = LineInput(F)
				valeur = LineInput(F)
				cle10 = LineInput(F)
				cle11 = LineInput(F)
				cle12 = LineInput(F)
				Hu4 = LineInput(F)
				HL4 = LineInput(F)
				Su4 = LineInput(F)
				SL4 = LineInput(F)
				
				valeur = LineInput(F)
				valeur = LineInput(F)
				valeur = LineInput(F)
				cle13 = LineInput(F)
				cle14 = LineInput(F)
				cle15 = LineInput(F)
				Hu5 = LineInput(F)
				HL5 = LineInput(F)
				Su5 = LineInput(F)
				SL5 = LineInput(F)
				
				valeur = LineInput(F)
				valeur = LineInput(F)
				valeur = LineInput(F)
				cle16 = LineInput(F)
				cle17 = LineInput(F)
				cle18 = LineInput(F)
				Hu6 = LineInput(F)
				HL6 = LineInput(F)
				Su6 = LineInput(F)
				SL6 = LineInput(F)
				' Consumes the record's closing line so the next LineInput starts on a code line.
				valeur = LineInput(F)
				
			End If
			
		Loop 
		
		FileClose(F)
		
		
		Dim j As Integer
		Dim pcrayonnoir, pcrayongris, pcrayonrouge As System.Drawing.Pen
		Dim pstypo, pstypo2 As System.Drawing.Font
		Dim xx1, xx2, yy1, yy2 As Single
		Dim graphique_panneau As System.Drawing.Graphics
		
		' Pass 1 draws into graphique_SigmaH using blocks 1–3; pass 2 draws into graphique_SigmaF
		' using blocks 4–6.
		For j = 1 To 2
			
			currentContext1 = BufferedGraphicsManager.Current
			
			' The buffer of the previous pass or redraw is disposed before a new one is allocated;
			' the panel surface is disposed once the buffer has been rendered on it.
			If dessinBufferred1 IsNot Nothing Then dessinBufferred1.Dispose()
			If j = 1 Then
				graphique_panneau = graphique_SigmaH.CreateGraphics
				dessinBufferred1 = currentContext1.Allocate(graphique_panneau, graphique_SigmaH.DisplayRectangle)
			End If
			If j = 2 Then
				graphique_panneau = graphique_SigmaF.CreateGraphics
				dessinBufferred1 = currentContext1.Allocate(graphique_panneau, graphique_SigmaH.DisplayRectangle)
			End If
			Picture1.Visible = False
			Picture2.Visible = False
			graphique_SigmaF.Visible = True
			graphique_SigmaH.Visible = True
			' Clearing to white erases the previous drawing, so everything below is redrawn on
			' each pass.
			dessinBufferred1.Graphics.Clear(Color.White)
			
			' Chart values map to pixels as x = value·scaX + scrx and y = scry − value·scaY. With
			' Frame11 at 650×460, scaX = 0.5 and scaY = 0.2, and the origin sits at (81.25,
			' 353.8). The 900-unit x axis then spans 450 px and the 1500 MPa y axis spans 300 px.
			scaX = Frame11.Width / 1300
			scaY = Frame11.Height / 2300
			scrx = Frame11.Width / 8
			scry = Frame11.Height / 1.3
			pcrayonnoir = New System.Drawing.Pen(System.Drawing.Color.Black)
			pcrayonnoir.Width = 1
			
			pcrayongris = New System.Drawing.Pen(System.Drawing.Color.LightGray)
			pcrayongris.Width = 1
			
			pcrayonrouge = New System.Drawing.Pen(System.Drawing.Color.Red)
			pcrayonrouge.Width = 5
			pstypo = New System.Drawing.Font("Arial", 6)
			pstypo2 = New System.Drawing.Font("Arial", 10)
			
			'X
			dessinBufferred1.Graphics.DrawLine(pcrayonnoir, 0 + scrx, 0 + scry, 900 * scaX + scrx, 0 + scry)
			' A tick, a grey grid line and a label every 100 units from 100 to 900; each grid line
			' reaches the 1500 top of the y axis.
			For i = 100 To 900 Step 100
				dessinBufferred1.Graphics.DrawLine(pcrayonnoir, i * scaX + scrx, 1 + scry, i * scaX + scrx, -1 + scry)
				dessinBufferred1.Graphics.DrawLine(pcrayongris, i * scaX + scrx, 1 + scry, i * scaX + scrx, -1500 * scaY + scry)
				dessinBufferred1.Graphics.DrawString(Format((i), "0"), pstypo, Brushes.Black, i * scaX + scrx, 10 + scry)
			Next 
			
			
			'Y
			
			dessinBufferred1.Graphics.DrawLine(pcrayonnoir, 0 + scrx, 0 + scry, 0 + scrx, -1500 * scaY + scry)
			' Same for y every 100 up to 1500. Subtracting from scry makes larger stresses go up,
			' and labels sit 30 px left of the axis.
			For i = 100 To 1500 Step 100
				dessinBufferred1.Graphics.DrawLine(pcrayonnoir, 1 + scrx, scry - i * scaY, -1 + scrx, scry - i * scaY)
				dessinBufferred1.Graphics.DrawLine(pcrayongris, 1 + scrx, scry - i * scaY, 900 * scaX + scrx, scry - i * scaY)
				dessinBufferred1.Graphics.DrawString(Format((i), "0"), pstypo, Brushes.Black, -30 + scrx, scry - i * scaY)
			Next 
			
			
			'trace de textes
			dessinBufferred1.Graphics.DrawString("Dureté - Hardness (" & cle3 & ")", pstypo2, Brushes.Black, 100, scry + 40)
			dessinBufferred1.Graphics.DrawString("Sigma lim. (MPa)", pstypo2, Brushes.Black, scrx - 30, 10)
			
			' Stresses are negated so that adding them to scry moves up the screen; for example,
			' Su = 1000 with scaY = 0.2 plots at scry − 200. If none of RadioButton1–3 is checked,
			' xx1, yy1, xx2 and yy2 keep the previous pass's values, or zero on the first pass.
			If j = 1 Then
				If RadioButton1.Checked = True Then
					xx1 = Hu1
					yy1 = -Su1
					xx2 = HL1
					yy2 = -SL1
				End If
				If RadioButton2.Checked = True Then
					xx1 = Hu2
					yy1 = -Su2
					xx2 = HL2
					yy2 = -SL2
				End If
				If RadioButton3.Checked = True Then
					xx1 = Hu3
					yy1 = -Su3
					xx2 = HL3
					yy2 = -SL3
				End If
				
			End If
			
			If j = 2 Then
				If RadioButton1.Checked = True Then
					xx1 = Hu4
					yy1 = -Su4
					xx2 = HL4
					yy2 = -SL4
				End If
				If RadioButton2.Checked = True Then
					xx1 = Hu5
					yy1 = -Su5
					xx2 = HL5
					yy2 = -SL5
				End If
				If RadioButton3.Checked = True Then
					xx1 = Hu6
					yy1 = -Su6
					xx2 = HL6
					yy2 = -SL6
				End If
				
			End If
			
			' The 5 px red line joins the two points. The four black lines run from each point
			' across to the y axis and down to the x axis, marking its coordinates.
			dessinBufferred1.Graphics.DrawLine(pcrayonrouge, xx1 * scaX + scrx, yy1 * scaY + scry, xx2 * scaX + scrx, yy2 * scaY + scry)
			dessinBufferred1.Graphics.DrawLine(pcrayonnoir, 0 + scrx, yy1 * scaY + scry, xx1 * scaX + scrx, yy1 * scaY + scry)
			dessinBufferred1.Graphics.DrawLine(pcrayonnoir, 0 + scrx, yy2 * scaY + scry, xx2 * scaX + scrx, yy2 * scaY + scry)
			dessinBufferred1.Graphics.DrawLine(pcrayonnoir, xx1 * scaX + scrx, 0 + scry, xx1 * scaX + scrx, yy1 * scaY + scry)
			dessinBufferred1.Graphics.DrawLine(pcrayonnoir, xx2 * scaX + scrx, 0 + scry, xx2 * scaX + scrx, yy2 * scaY + scry)
			
			' Render copies the finished buffer onto the panel in one step, so the partial drawing
			' is never shown. The panel's Graphics is disposed right after, while the buffer stays
			' in dessinBufferred1 until the next pass or redraw disposes it.
			dessinBufferred1.Render()
			graphique_panneau.Dispose()
			
		Next 
		
	End Sub
End Class
