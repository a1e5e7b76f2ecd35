' Saves a copy of the temporary simulation file under a name the user picks, but only for certain
' version values; any error is reported in a message box.
Option Strict Off
Option Explicit On
Partial Friend Class frm_simulation
	Inherits System.Windows.Forms.Form
	
	
	'----------------------- Enregistrer le fichier --------------------------------------
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button3_3.Click
		
		On Error GoTo ERR_Renamed
		
		' Only these two type_version values allow saving; any other value shows message 6080 and
		' returns.
		If type_version = 160459 Or type_version = 21158 Then
			
			With MDIdenture.SaveFileDialog0
				.Filter = "Fichiers texte (*.txt)|*.txt|Tous fichiers (*.*)|*.*"
				.FilterIndex = 1
				
				'Display the File Save dialog
				If .ShowDialog() = Windows.Forms.DialogResult.OK Then
					FileTXT = .FileName
					' The temporary file is copied, so it stays in place; a cancelled dialog
					' copies nothing.
					FileCopy(My.Application.Info.DirectoryPath & "\DOCS\simulation3.tmp", FileTXT)
				End If
			End With
		Else
			
			'--------- Votre version n'autorise pas cette manipulation -------------------------------
			
			message = texte_objets(6080)
			MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
			
			Exit Sub
			
		End If
		
		Exit Sub
		
ERR_Renamed: 
        ' Any runtime error in this handler lands here, such as a missing simulation3.tmp; the
        ' appended "error 460" is fixed text, not the actual error number.
        message = texte_objets(6200)
        MsgBox(message & " error 460", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, titre_logiciel)
		
	End Sub

End Class
