' Fills the simulation results grid on this form from a comma-delimited temporary file in the
' application's DOCS folder. It first makes sure the simulations have been computed, then rebuilds
' grille1 with one row per combination and 31 columns. Each record in the file is read as 31
' fields, and field k (0 to 29) is labelled by TexteTableau(k). When Check3_0 is ticked, fields 0
' to 29 are all shown; otherwise field 0 and only the fields whose checkbox is ticked are shown,
' packed to the left. The header pass and the read pass must test the same checkboxes in the same
' order, or values land under the wrong headers.
Option Strict Off
Option Explicit On
Partial Friend Class frm_simulation
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds grille1 from scratch on each call, so it can be re-run after the checkbox choices
	''' change without leftover columns or rows.
	''' </summary>
	Sub affichage_tableau()
		
		Dim i As Integer
		Dim j As Integer
		' Any runtime error from here on jumps to erreur. That includes a CInt overflow, a missing
		' column index, or reading past the end of the file partway through a record.
		On Error GoTo erreur
		
		' The grid only reads the file, so the simulations are computed on demand when the shared
		' flag says they have not been run yet.
		If index_calcul_simulation_effectue = False Then calcul_simulations()
		
		
		FileFichier = My.Application.Info.DirectoryPath & "\DOCS\simulation2.tmp"
		' Dir returns an empty string when the file is absent, so the user is warned and the grid
		' is left untouched.
		If Dir(FileFichier) = "" Then
			message = texte_objets(6230)
			MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
			Exit Sub
		End If
		
		' Both rows and columns are cleared before resizing so that names and styles from an
		' earlier display do not survive.
		grille1.Rows.Clear()
		grille1.Columns.Clear()
		
		nb_simulation = nb_combinaison_total
		' One more row than nb_simulation, matching the read loop below, which runs i from 0 to
		' nb_simulation inclusive.
		grille1.RowCount = CInt((nb_simulation + 1))
		
		' Fixed at 31 columns in both modes. In filtered mode, columns after the trailing
		' blank-named one stay empty.
		grille1.ColumnCount = 31
		
		grille1.Columns(0).Width = 100
		For j = 1 To 30
			grille1.Columns(j).Width = 60
		Next 
		grille1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter
		' CheckState value 1 is Checked, so an indeterminate checkbox counts as unticked here and
		' in every test below.
		If Check3_0.CheckState = 1 Then
			
			' Only the first fifteen columns (0 to 14) get the blue-on-beige style. Columns 15 to
			' 29 keep the default style.
			For j = 0 To 14
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
			Next 
			
			' Columns 0 to 29 are named in order from TexteTableau(0) to TexteTableau(29), so
			' column index equals field index in this mode.
			j = 0
			
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			grille1.Columns(j).Name = TexteTableau(j)
			j = j + 1
			' Column 30 gets a blank name and is never filled by the read loop.
			grille1.Columns(j).Name = " "
			
			' File number 1 is fixed, so the error handler can close it without knowing which
			' branch opened it.
			FileOpen(1, FileFichier, OpenMode.Input)
			
			For i = 0 To nb_simulation
				j = 0
				' The end of the file is checked only at the start of a record. A file shorter
				' than nb_simulation + 1 records leaves trailing rows empty.
				If EOF(1) = True Then Exit For
				' Input reads the next comma-delimited field into the shared variable valeur, and
				' each field is stored at once before the next read overwrites it.
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				' The 31st field of each record is read only to move the file position to the
				' start of the next record. It is not displayed.
				Input(1, valeur)
			Next 
			FileClose(1)
			
		Else
			
			' Column 0 always shows field 0, whatever the checkboxes say. Fields 1 and 2 have no
			' checkbox and are never shown in this mode.
			j = 0
			grille1.Columns(j).Name = TexteTableau(0)
			grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
			grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
			j = j + 1
			' Each ticked box claims the next free column and increments j, so positions depend on
			' which earlier boxes are ticked. Example: with only Check1_1 and Check3_2 ticked,
			' column 1 is TexteTableau(3), column 2 is TexteTableau(16), and column 3 gets the
			' blank name.
			If Check1_1.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(3)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_2.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(4)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_3.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(5)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			
			If Check1_4.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(6)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_5.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(7)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_6.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(8)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			' Check1_6 controls two adjacent fields, 8 and 9, so ticking it adds two columns.
			If Check1_6.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(9)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_7.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(10)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_8.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(11)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_9.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(12)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			If Check1_10.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(13)
				grille1.Columns(j).DefaultCellStyle.ForeColor = System.Drawing.Color.Blue
				grille1.Columns(j).DefaultCellStyle.BackColor = System.Drawing.Color.Beige
				j = j + 1
			End If
			' Columns from the Check3 group are named but keep the default colours, unlike the
			' Check1 group above.
			If Check3_1.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(15)
				j = j + 1
			End If
			
			If Check3_2.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(16)
				j = j + 1
			End If
			If Check3_3.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(17)
				j = j + 1
			End If
			' Check3_3, Check3_4, Check3_8 and Check3_9 each add two columns, matching the paired
			' reads in the loop below.
			If Check3_3.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(18)
				j = j + 1
			End If
			If Check3_4.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(19)
				j = j + 1
			End If
			If Check3_4.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(20)
				j = j + 1
			End If
			If Check3_5.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(21)
				j = j + 1
			End If
			If Check3_6.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(22)
				j = j + 1
			End If
			If Check3_7.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(23)
				j = j + 1
			End If
			If Check3_8.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(24)
				j = j + 1
			End If
			If Check3_8.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(25)
				j = j + 1
			End If
			If Check3_9.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(26)
				j = j + 1
			End If
			If Check3_9.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(27)
				j = j + 1
			End If
			If Check3_10.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(28)
				j = j + 1
			End If
			If Check3_11.CheckState = 1 Then
				grille1.Columns(j).Name = TexteTableau(29)
				j = j + 1
			End If
			' The blank-named column marks the end of the selected columns. With all boxes ticked,
			' j reaches 28 here, inside the 31 available columns.
			grille1.Columns(j).Name = " "
			FileOpen(1, FileFichier, OpenMode.Input)
			For i = 0 To nb_simulation
				j = 0
				
				If EOF(1) = True Then Exit For
				Input(1, valeur)
				grille1(j, i).Value = valeur
				j = j + 1
				' Fields 1 and 2 are read and dropped. The third read leaves field 3 in valeur,
				' which is the value Check1_1 governs.
				Input(1, valeur)
				Input(1, valeur)
				Input(1, valeur)
				
				' Every field is read whether or not its box is ticked, so the file position stays
				' aligned with the field numbering. Only the storing and the column advance depend
				' on the checkbox.
				If Check1_1.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_2.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_3.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_4.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_5.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_6.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				' Second field governed by Check1_6 (field 9), matching the second header that
				' Check1_6 added.
				If Check1_6.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_7.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_8.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_9.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check1_10.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				' Field 14 is read and dropped in this mode. The next read brings field 15, which
				' goes with Check3_1 and TexteTableau(15).
				Input(1, valeur)
				Input(1, valeur)
				If Check3_1.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_2.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_3.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_3.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_4.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				
				Input(1, valeur)
				If Check3_4.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_5.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_6.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_7.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_8.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_8.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_9.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_9.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_10.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				Input(1, valeur)
				If Check3_11.CheckState = 1 Then
					grille1(j, i).Value = valeur
					j = j + 1
				End If
				' Field 30 is consumed so that the next iteration starts on field 0 of the next
				' record.
				Input(1, valeur)
			Next 
			FileClose(1)
		End If
		Exit Sub
		
' On any error, the user sees a generic message tagged " error 220" and file 1 is closed so that a
' later call can reopen it. The grid keeps whatever was filled before the failure.
erreur: 
		message = texte_objets(6440)
		MsgBox(message & " error 220", MsgBoxStyle.Exclamation, titre_logiciel)
		FileClose(1)
		
	End Sub
End Class
