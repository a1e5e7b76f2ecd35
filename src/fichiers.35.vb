' Writes gear geometry to a DXF text file as a single ENTITIES section made of LINE, ARC and
' CIRCLE entities. Each save routine asks for a file name, loads the element through the passed
' delegate, and refuses to write if dtete or dpied is zero. It then writes the section header and
' runs a tracing routine of frm_tracage with trace_DXF set to True. Finally it adds reference
' lines and closes with ENDSEC and EOF. The F_DXF_ writers print to the shared file number F, so
' they only work while a save routine holds that file open.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32
Imports System.Drawing.Printing

Module fichiers
	''' <summary>
	''' File number taken from FreeFile by a save routine and used by every entity writer; it refers
	''' to an open file only between that routine's FileOpen and FileClose.
	''' </summary>
	Dim F As Short
	
	''' <summary>
	''' Writes one LINE entity as group-code/value line pairs on layer 0, with both Z values fixed
	''' at 0.0. The final 0 is the code that must precede the next entity or ENDSEC, so callers
	''' never write that separator themselves.
	''' </summary>
	Public Sub F_DXF_line(ByVal FileNameDXF As String, ByVal X1_DXF As Single, ByVal Y1_DXF As Single, ByVal X2_DXF As Single, ByVal Y2_DXF As Single)
		PrintLine(F, "LINE")
		PrintLine(F, 8) 'tag 8 cad CalcMaPi
		PrintLine(F, "0") 'valeur 8
		PrintLine(F, 10) 'tag 10
		PrintLine(F, X1_DXF) 'valeur 10
		PrintLine(F, 20) 'tag 20
		PrintLine(F, Y1_DXF) 'valeur 20
		PrintLine(F, 30) 'tag 30
		PrintLine(F, "0.0") 'valeur 30
		PrintLine(F, 11) 'tag 11
		PrintLine(F, X2_DXF) 'valeur 11
		PrintLine(F, 21) 'tag 21
		PrintLine(F, Y2_DXF) 'valeur 21
		PrintLine(F, 31) 'tag 31
		PrintLine(F, "0.0") 'valeur 31
		PrintLine(F, 0) 'valeur 0
	End Sub
	''' <summary>
	''' Angles arrive in radians and are written in degrees, e.g. pi/2 becomes 90. Like F_DXF_line,
	''' it ends with the 0 separator.
	''' </summary>
	Public Sub F_DXF_arc(ByVal FileNameDXF As String, ByVal X1_DXF As Single, ByVal Y1_DXF As Single, ByVal R_DXF As Single, ByVal AngDepart_DXF As Single, ByVal AngFin_DXF As Single)
		PrintLine(F, "ARC")
		PrintLine(F, 8) 'tag 8 cad CalcMaPi
		PrintLine(F, "0") 'valeur 8
		PrintLine(F, 10) 'tag 10
		PrintLine(F, X1_DXF) 'valeur 10
		PrintLine(F, 20) 'tag 20
		PrintLine(F, Y1_DXF) 'valeur 20
		PrintLine(F, 40) 'tag 40
		PrintLine(F, R_DXF) 'valeur 40
		PrintLine(F, 50) 'tag 50
		PrintLine(F, AngDepart_DXF * 180 / pi) 'valeur 50
		PrintLine(F, 51) 'tag 51
		PrintLine(F, AngFin_DXF * 180 / pi) 'valeur 51
		PrintLine(F, 0) 'valeur 0
	End Sub
	''' <summary>
	''' Centre and radius only; no Z codes are written.
	''' </summary>
	Public Sub F_DXF_circle(ByVal FileNameDXF As String, ByVal X1_DXF As Single, ByVal Y1_DXF As Single, ByVal R_DXF As Single)
		PrintLine(F, "CIRCLE")
		PrintLine(F, 8) 'tag 8 cad CalcMaPi
		PrintLine(F, "0") 'valeur 8
		PrintLine(F, 10) 'tag 10
		PrintLine(F, X1_DXF) 'valeur 10
		PrintLine(F, 20) 'tag 20
		PrintLine(F, Y1_DXF) 'valeur 20
		PrintLine(F, 40) 'tag 40
		PrintLine(F, R_DXF) 'valeur 40
		PrintLine(F, 0) 'valeur 0
	End Sub
	Public Sub SaveFile_Fichier_DXF(ByVal data_element As Action)
		On Error GoTo erreur_enregis
		' Export runs only for two values of type_version; any other value shows an information
		' message and writes nothing.
		If type_version = 160459 Or type_version = 21158 Then
			With MDIdenture.SaveFileDialog0
				.Filter = "Fichiers CAO (*.dxf)|*.dxf|Tous fichiers (*.*)|*.*"
				.FilterIndex = 1
				If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
					FileDXF = .FileName
				Else
					Exit Sub
				End If
			End With
		Else
			message = texte_objets(6080)
			MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
			Exit Sub
		End If
		' The chosen element is loaded once the file is named: a repaint behind the dialog
		' loads the element of the window in front.
		data_element()
		
		' This check comes before any file is created, so a rejected element leaves the chosen
		' file untouched.
		If dtete = 0 Or dpied = 0 Then
			message = texte_objets(6420)
			MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
			Exit Sub
		End If
		
		' Opening for Output and closing at once truncates an existing file, so the Append below
		' starts from an empty file.
		F = FreeFile()
		FileOpen(F, FileDXF, OpenMode.Output)
		FileClose(F)
		
		FileOpen(F, FileDXF, OpenMode.Append)
		PrintLine(F, 0) 'initialisation du DXF
		PrintLine(F, "SECTION")
		PrintLine(F, 2) 'tag 2
		PrintLine(F, "ENTITIES") 'rubrique2 du DXF
		PrintLine(F, 0) 'tag 0
		
		''boucle de traçage des lignes dxf
		
		trace_DXF = True
		frm_tracage.tracage_profil_denture()
		trace_DXF = False
		
		' The axis lines end at absolute points, not points offset from (X0, Y0): with rtete 20
		' and module_t 2 they end at (22,0), (-22,0), (0,22) and (0,-22).
		F_DXF_line(FileDXF, X0, Y0, rtete + module_t, 0)
		F_DXF_line(FileDXF, X0, Y0, -(rtete + module_t), 0)
		F_DXF_line(FileDXF, X0, Y0, 0, rtete + module_t)
		F_DXF_line(FileDXF, X0, Y0, 0, -(rtete + module_t))
		
		' Pitch circle of radius rprimitif around (X0, Y0).
		F_DXF_circle(FileDXF, X0, Y0, rprimitif)
		
		' The previous entity already wrote the 0 that precedes ENDSEC.
		PrintLine(F, "ENDSEC")
		PrintLine(F, 0)
		PrintLine(F, "EOF")
		FileClose(F)
		Exit Sub
		erreur_enregis: 
		FileClose(F)
		message = texte_objets(6200)
		MsgBox(message & " Error 500", MsgBoxStyle.Exclamation, titre_logiciel)
	End Sub
	Public Sub SaveFile_Fichier_DXF_vis_crem(ByVal data_element As Action)
		
		On Error GoTo erreur_enregis_2
		If type_version = 160459 Or type_version = 21158 Then
			With MDIdenture.SaveFileDialog0
				.Filter = "Fichiers CAO (*.dxf)|*.dxf|Tous fichiers (*.*)|*.*"
				.FilterIndex = 1
				If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
					FileDXF = .FileName
				Else
					Exit Sub
				End If
			End With
		Else
			message = texte_objets(6080)
			MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
			Exit Sub
		End If
		data_element()
		
		If dtete = 0 Or dpied = 0 Then
			message = texte_objets(6420)
			MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
			Exit Sub
		End If
		
		F = FreeFile()
		FileOpen(F, FileDXF, OpenMode.Output)
		FileClose(F)
		
		FileOpen(F, FileDXF, OpenMode.Append)
		PrintLine(F, 0) 'initialisation du DXF
		PrintLine(F, "SECTION")
		PrintLine(F, 2) 'tag 2
		PrintLine(F, "ENTITIES") 'rubrique2 du DXF
		PrintLine(F, 0) 'tag 0
		
		''boucle de traçage des lignes dxf
		
		trace_DXF = True
		' Any type_engrenage other than these two traces no profile, leaving only the reference
		' lines.
		Select Case type_engrenage
			Case "roue-vis" 
				frm_tracage.tracage_profil_vis()
			Case "cremaillere" 
				frm_tracage.tracage_profil_cremaillere()
		End Select
		trace_DXF = False
		' With pasAxial 5, the axis and pitch lines span x from -10 to 10. The vertical line rises
		' from the origin to rtete.
		F_DXF_line(FileDXF, -2 * pasAxial, 0, 2 * pasAxial, 0)
		F_DXF_line(FileDXF, 0, 0, 0, rtete)
		F_DXF_line(FileDXF, -2 * pasAxial, rprimitif, 2 * pasAxial, rprimitif)
		
		PrintLine(F, "ENDSEC")
		PrintLine(F, 0)
		PrintLine(F, "EOF")
		FileClose(F)
		Exit Sub
		' Same recovery as the gear export, reported as code 505.
		erreur_enregis_2: 
		FileClose(F)
		message = texte_objets(6200)
		MsgBox(message & " Error 505", MsgBoxStyle.Exclamation, titre_logiciel)
	End Sub
End Module
