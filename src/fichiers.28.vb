' Appends sections to the HTML report rapport.htm in the application's DOCS\print folder.
' HTML_affichage_PrintTXT hides the information zone, opens the report for append on the shared
' file number F and calls a section writer for each ticked option box. It closes F before the
' trace routines run. HTML_affichage_trace_mini sets trace options, renders an image, copies it to
' trace_mini.bmp and appends a heading, a caption and that image.
Option Strict Off
Option Explicit On
Partial Module fichiers
	
	Public Sub HTML_affichage_trace_mini()
		
		' Conical gears leave early, so no image is rendered and nothing is appended.
		If type_engrenage = "conique" Then Exit Sub
		
		' Invokes the tolerance-trace menu handler directly, then forces three trace options so
		' the render below uses them.
		Call MDIdenture.mnuTraceTolerance(MDIdenture.ToolStripMenuAccueilTraceEngrenement, New System.EventArgs())
		frm_tracage.RadioButton32.Checked = True
		frm_tracage.RadioButton34.Checked = True
		frm_tracage.RadioButton37.Checked = True
		
		' The copy below reads image.bmp right after this render; giving the mini trace its own
		' file keeps a later render from replacing the picture the report links to.
		Call HTML_creation_image()
		
		FileCopy(My.Application.Info.DirectoryPath & "\DOCS\print\image.bmp", My.Application.Info.DirectoryPath & "\DOCS\print\trace_mini.bmp")
		FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
		
		F = FreeFile
		
		' Append mode keeps the sections already written by HTML_affichage_PrintTXT.
		FileOpen(F, FileFichier, OpenMode.Append, OpenAccess.Default)
		PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & ">" & "<font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & "><b><u>" & frm_information.CheckBox27.Text & "</u></b></font></p>")
		PrintLine(F, "<p align=" & Chr(34) & "left" & Chr(34) & ">" & "<font face=" & Chr(34) & "Arial,Helvetica,sans-serif" & Chr(34) & " size=" & Chr(34) & "2" & Chr(34) & ">" & frm_tracage.RadioButton34.Text & " - " & frm_tracage.RadioButton37.Text & _
			"</font></p>")
		' The relative source works because trace_mini.bmp sits beside rapport.htm; the height of
		' 200 scales the image.
		PrintLine(F, "<p align=" & Chr(34) & "center" & Chr(34) & ">" & "<IMG SRC=" & Chr(34) & "trace_mini.bmp" & Chr(34) & " height=" & Chr(34) & "200" & Chr(34) & "></p>")
		PrintLine(F, "<hr align=" & Chr(34) & "center" & Chr(34) & " noshade width=" & Chr(34) & "100%" & Chr(34) & " size=" & Chr(34) & "1" & Chr(34) & ">")
		PrintLine(F, "<p> </p>")
		PrintLine(F)

		FileClose(F)
		
	End Sub
	
	Public Sub HTML_affichage_PrintTXT()
		
		MDIdenture.zone_information.Visible = False
		' The toggle runs only when the button reads "<<", so its other state is left as is.
		If MDIdenture.Button000.Text = "<<" Then MDIdenture.Afficher_Cacher_MenuTrain(Nothing, New System.EventArgs())
		
		FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
		
		F = FreeFile
		
		FileOpen(F, FileFichier, OpenMode.Append, OpenAccess.Default)
		
		If frm_information.CheckBox11.CheckState = 1 Then
			Call HTML_affichage_pignon()
		End If
		
		If frm_information.CheckBox12.CheckState = 1 Then
			Call HTML_affichage_roue()
		End If
		
		If frm_information.CheckBox13.CheckState = 1 Then
			' The ring-gear section is written only for epicycloidal gears, even when its box is
			' ticked.
			If type_engrenage = "epicycloidal" Then
				Call HTML_affichage_couronne()
			End If
		End If
		
		If frm_information.CheckBox10.CheckState = 1 Then
			Call HTML_affichage_carter()
		End If
		
		If frm_information.CheckBox15.CheckState = 1 Then
			Call HTML_affichage_rdm()
		End If
		
		If frm_information.CheckBox30.CheckState = 1 Then
			Call HTML_affichage_controle()
		End If
		
		If frm_information.CheckBox51.CheckState = 1 Then
			Call HTML_affichage_moule1()
		End If
		
		If frm_information.CheckBox52.CheckState = 1 Then
			Call HTML_affichage_moule2()
		End If
		
		If frm_information.CheckBox53.CheckState = 1 Then
			If type_engrenage = "epicycloidal" Then
				Call HTML_affichage_moule3()
			End If
		End If
		
		If frm_information.CheckBox21.CheckState = 1 Then
			Call HTML_affichage_tolerance1()
		End If
		
		' Ticking either box produces a single tolerance section.
		If frm_information.CheckBox22.CheckState = 1 Or frm_information.CheckBox23.CheckState = 1 Then
			Call HTML_affichage_tolerance2()
		End If
		
		If frm_information.CheckBox14.CheckState = 1 Or frm_information.CheckBox40.CheckState = 1 Then
			Call HTML_affichage_engrenement()
		End If
		
		' F must be closed here because HTML_affichage_trace_mini takes a new FreeFile number and
		' reopens the report.
		FileClose(F)
		
		' The tolerance traces open and close the report file themselves.
		If frm_information.CheckBox25.CheckState = 1 Then Call HTML_affichage_trace_milieu()
		If frm_information.CheckBox26.CheckState = 1 Then Call HTML_affichage_trace_maxi()
		If frm_information.CheckBox27.CheckState = 1 Then Call HTML_affichage_trace_mini()
		
	End Sub
End Module
