' Handles the main window's clicks for DXF export, the helper tools, the reference documents,
' language and basic/expert mode. Most handlers tell apart the several items wired to them by
' comparing the sender's name with each control's Name. Many also branch on the shared gear-type
' string type_engrenage, and refuse unsupported types by showing text 6130 in a message box. Tool
' handlers set up an MDI child form, show it docked to fill and bring it to the front. Language
' and mode changes store a shared flag and then rerun the display routines so the interface
' matches it.
Partial Class MDIdenture
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Each export item chooses which frm_tracage data function is handed as a delegate to the save
	''' routine: items 1 to 3 are the gear elements and the Moule items their mould variants. A gear
	''' type with no case under the clicked item exports nothing yet still reaches the recalculation
	''' at the end.
	''' </summary>
	Public Sub mnuExportDXF(ByVal Sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripMenuExportDxf1.Click, ToolStripMenuExportMouleDxf1.Click, ToolStripMenuExportDxf2.Click, ToolStripMenuExportMouleDxf2.Click, ToolStripMenuExportDxf3.Click, ToolStripMenuExportMouleDxf3.Click
		Select Case Sender.name
			Case ToolStripMenuExportDxf1.Name
				Select Case type_engrenage
					Case "exter", "inter", "gauche"
						' Worm and rack types use the separate vis_crem save routine only for
						' element 1; their element 2 goes through the ordinary routine.
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element1)
					Case "roue-vis", "cremaillere"
						Call fichiers.SaveFile_Fichier_DXF_vis_crem(AddressOf frm_tracage.data_element1)
					Case "epicycloidal"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element1)
					Case "conique"
						' A bevel pair is refused here, and Exit Sub skips the closing
						' calcul_engrenage call.
						message = texte_objets(6130)
						MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
						Exit Sub
				End Select
			Case ToolStripMenuExportDxf2.Name
				Select Case type_engrenage
					Case "exter", "inter", "gauche"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element2)
					Case "roue-vis", "cremaillere"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element2)
					Case "epicycloidal"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element2)
					Case "conique"
						message = texte_objets(6130)
						MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
						Exit Sub
				End Select
			' Element 3 exists only for the epicycloidal type; every other type except bevel falls
			' through with no file written.
			Case ToolStripMenuExportDxf3.Name
				Select Case type_engrenage
					Case "epicycloidal"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element3)
					Case "conique"
						message = texte_objets(6130)
						MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
						Exit Sub
				End Select
			Case ToolStripMenuExportMouleDxf1.Name
				Select Case type_engrenage
					Case "exter", "inter", "gauche"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element1_moule)
					Case "epicycloidal"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element1_moule)
					' Mould export of element 1 is refused for worm and rack as well as bevel,
					' unlike the mould export of element 2 below.
					Case "roue-vis", "cremaillere", "conique"
						message = texte_objets(6130)
						MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
						Exit Sub
				End Select
			Case ToolStripMenuExportMouleDxf2.Name
				Select Case type_engrenage
					Case "exter", "inter", "gauche"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element2_moule)
					Case "roue-vis", "cremaillere"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element2_moule)
					Case "epicycloidal"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element2_moule)
					Case "conique"
						message = texte_objets(6130)
						MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
						Exit Sub
				End Select
			Case ToolStripMenuExportMouleDxf3.Name
				Select Case type_engrenage
					Case "epicycloidal"
						Call fichiers.SaveFile_Fichier_DXF(AddressOf frm_tracage.data_element3_moule)
					Case "conique"
						message = texte_objets(6130)
						MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
						Exit Sub
				End Select
		End Select
		' Runs after every export path that does not exit early, including paths where no case
		' matched.
		Call calculs.calcul_engrenage()
	End Sub
	''' <summary>
	''' Opens the DXF parameter dialog modally and, on OK, copies the shared DXF settings into the
	''' options form before persisting them.
	''' </summary>
	Private Sub mnuExportDXF_parametres(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButtonParamDxf.Click
		Dialog3.ShowDialog()
		' The choices are kept in DENTURE.INI through the options form's boxes, which SaveFile_parametrage writes.
		If Dialog3.DialogResult = DialogResult.OK Then
			' NbDentsTraceDXF is compared with "1" and "all". Any other value leaves both option
			' boxes unchecked.
			frm_option.OptionExportDxf1Dent.Checked = (NbDentsTraceDXF = "1")
			frm_option.OptionExportDxfToutesDent.Checked = (NbDentsTraceDXF = "all")
			frm_option.OptionExportDxfNbPoints.Text = NbPointsTraceDXF
			SaveFile_parametrage()
		End If
		' Dispose runs whether the dialog was confirmed or cancelled.
		Dialog3.Dispose()
	End Sub
	
	
	
	''' <summary>
	''' Shows the predefinition panel (Panel3) of the definition helper, only for external and
	''' internal gears.
	''' </summary>
	Public Sub mnuOutilsPreDefinition(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsPreDefinition.Click
		
		frm_aide_definition.Panel1.Visible = False
		frm_aide_definition.Panel2.Visible = False
		frm_aide_definition.Panel3.Visible = True
		
		' The graph is reset before the gear type is checked, so a refused type still has its
		' graph cleared.
		Call frm_aide_definition.RAZ_graphique(Nothing, New System.EventArgs())
		
		Select Case type_engrenage
			Case "exter", "inter"
				frm_aide_definition.Show()
				
				frm_aide_definition.Dock = System.Windows.Forms.DockStyle.Fill
				
				frm_aide_definition.BringToFront()
				
				' The trend calculation runs after the form is shown and docked.
				Call frm_aide_definition.calcul_tendance()
				
			' Exit Sub skips the focus call below. An epicycloidal type matches no case, so the
			' form is not shown but the focus call still runs.
			Case "gauche", "roue-vis", "cremaillere", "conique"
				message = texte_objets(6130)
				MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
				Exit Sub
		End Select
		
		frm_aide_definition.Panel3.Focus()
	End Sub
	
	''' <summary>
	''' Shows the Panel2 view of the definition helper. Only the external gear type opens the form;
	''' an epicycloidal type matches no case and gets neither the form nor a message.
	''' </summary>
	Public Sub mnuOutilDeports(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsDeports.Click
		
		frm_aide_definition.Panel1.Visible = False
		frm_aide_definition.Panel2.Visible = True
		frm_aide_definition.Panel3.Visible = False
		
		Call frm_aide_definition.RAZ_graphique(Nothing, New System.EventArgs())
		
		Select Case type_engrenage
			Case "exter"
				frm_aide_definition.Show()
				
				frm_aide_definition.Dock = System.Windows.Forms.DockStyle.Fill
				
				frm_aide_definition.BringToFront()
				
			Case "inter", "gauche", "roue-vis", "cremaillere", "conique"
				message = texte_objets(6130)
				MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
		End Select
	End Sub
	
	''' <summary>
	''' Shows the Panel1 view of the definition helper with no gear-type check, so it opens for
	''' every type.
	''' </summary>
	Public Sub mnuOutilsTrains(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsTrains.Click
		
		frm_aide_definition.Panel1.Visible = True
		frm_aide_definition.Panel2.Visible = False
		frm_aide_definition.Panel3.Visible = False
		
		Call frm_aide_definition.RAZ_graphique(Nothing, New System.EventArgs())
		
		frm_aide_definition.Show()
		
		frm_aide_definition.Dock = System.Windows.Forms.DockStyle.Fill
		
		frm_aide_definition.BringToFront()
		
	End Sub
	
	Public Sub mnuOutilsSimulations(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsSimulations.Click
		
		Select Case type_engrenage
			' There is no sweep for an epicycloidal set: it gets the same notice as a bevel pair.
			Case "exter", "inter", "gauche", "roue-vis", "cremaillere"
				frm_simulation.Show()
				frm_simulation.Dock = System.Windows.Forms.DockStyle.Fill
				frm_simulation.BringToFront()
			Case "conique", "epicycloidal"
				message = texte_objets(6130)
				MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
		End Select
		
	End Sub
	
	''' <summary>
	''' The calculator is brought forward but not docked, unlike the other tool forms.
	''' </summary>
	Public Sub mnuOutilCalculatrice(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsCalculatrice.Click
		
		frm_calculatrice.Show()
		frm_calculatrice.BringToFront()
	End Sub
	
	''' <summary>
	''' Both buttons open the material form on a different panel and reset that panel's radio
	''' selection each time, so a previous choice is not kept.
	''' </summary>
	Public Sub mnuInfosMatiere(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonOutilsCourbesMatiere.Click, ToolStripButtonOutilsMatiere.Click
		
		Select Case sender.name
			Case ToolStripButtonOutilsCourbesMatiere.Name
				frm_matiere.Panel1.Visible = True
				frm_matiere.Panel2.Visible = False
				frm_matiere.RadioButton1_A1.Checked = True
				
			Case ToolStripButtonOutilsMatiere.Name
				frm_matiere.Panel1.Visible = False
				frm_matiere.Panel2.Visible = True
				frm_matiere.RadioButton2_1.Checked = True
				
		End Select
		
		frm_matiere.Show()
		
		frm_matiere.Dock = System.Windows.Forms.DockStyle.Fill
		
		frm_matiere.BringToFront()
	End Sub
	
	''' <summary>
	''' Maps each information item to a file path under the DOCS folder beside the executable, then
	''' hands that path to the information form.
	''' </summary>
	Public Sub AffichageInformations(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonOutilsLexique.Click, ToolStripMenuOutilsQualiteISOFi.Click, ToolStripMenuOutilsQualiteISO_fi.Click, ToolStripMenuOutilsGeneralInfo0.Click, ToolStripMenuOutilsGeneralInfo1.Click, ToolStripMenuOutilsGeneralInfo2.Click, ToolStripMenuOutilsGeneralInfo3.Click, ToolStripMenuOutilsGeneralInfo4.Click, ToolStripMenuOutilsGeneralReducteurs.Click, ToolStripMenuOutilsGeneralCdc.Click, ToolStripMenuOutilsGeneralUnites.Click, ToolStripMenuOutilsGeneralNbPremiers.Click, ToolStripButtonOutilsLogicielPresentation.Click, ToolStripButtonOutilsLogicielUtilisation.Click, ToolStripButtonAccueilAide.Click
		
		Select Case sender.name
			Case ToolStripButtonOutilsLexique.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\lexique15.htm"
				
			Case ToolStripMenuOutilsQualiteISOFi.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\ISO1328-2 GrdFi.txt"
				
			Case ToolStripMenuOutilsQualiteISO_fi.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\ISO1328-2 PtFi.txt"
				
			Case ToolStripMenuOutilsGeneralInfo0.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\lexique15.htm"
				
			Case ToolStripMenuOutilsGeneralInfo1.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\lexique11.htm"
				
			Case ToolStripMenuOutilsGeneralInfo2.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\lexique12.htm"
				
			Case ToolStripMenuOutilsGeneralInfo3.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\lexique13.htm"
				
			Case ToolStripMenuOutilsGeneralInfo4.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\lexique14.htm"
				
			Case ToolStripMenuOutilsGeneralReducteurs.Name
				' Only language codes 1000 (French) and 2000 (English) set a path. Any other code
				' leaves FileFichier holding whatever path was set before.
				If langue = 1000 Then
					FileFichier = My.Application.Info.DirectoryPath & "\DOCS\info_reducteur_FR.pdf"
				End If
				
				If langue = 2000 Then
					FileFichier = My.Application.Info.DirectoryPath & "\DOCS\info_reducteur_EN.pdf"
				End If
				
			Case ToolStripMenuOutilsGeneralCdc.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\specification_reducteur.pdf"
				
			Case ToolStripMenuOutilsGeneralUnites.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\UNITES.TXT"
				
			Case ToolStripMenuOutilsGeneralNbPremiers.Name
				FileFichier = My.Application.Info.DirectoryPath & "\DOCS\NB_PREMIER.TXT"
				
			Case ToolStripButtonOutilsLogicielPresentation.Name
				If langue = 1000 Then
					FileFichier = My.Application.Info.DirectoryPath & "\DOCS\logiciel_presentation_FR.txt"
				End If
				
				If langue = 2000 Then
					FileFichier = My.Application.Info.DirectoryPath & "\DOCS\logiciel_presentation_EN.txt"
				End If
				
			Case ToolStripButtonAccueilAide.Name, ToolStripButtonOutilsLogicielUtilisation.Name
				If langue = 1000 Then
					FileFichier = My.Application.Info.DirectoryPath & "\DOCS\logiciel_utilisation_FR.pdf"
				End If
				
				If langue = 2000 Then
					FileFichier = My.Application.Info.DirectoryPath & "\DOCS\logiciel_utilisation_EN.pdf"
				End If
				
		End Select
		
		' The information form receives the path directly; the same call is used for .htm, .txt
		' and .pdf files.
		frm_information.affichage_fichier(FileFichier, New System.EventArgs())
		
	End Sub
	
	
	''' <summary>
	''' Sets the shared language code (1000 French, 2000 English) and ticks the matching item.
	''' </summary>
	Public Sub MenuOutilsLangue(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripDropDownButtonOutilLangueFR.Click, ToolStripDropDownButtonOutilLangueEN.Click
		
		Select Case sender.name
			Case ToolStripDropDownButtonOutilLangueFR.Name
				langue = 1000
				ToolStripDropDownButtonOutilLangueFR.Checked = True
				ToolStripDropDownButtonOutilLangueEN.Checked = False
				
			Case ToolStripDropDownButtonOutilLangueEN.Name
				langue = 2000
				ToolStripDropDownButtonOutilLangueFR.Checked = False
				ToolStripDropDownButtonOutilLangueEN.Checked = True
				
		End Select
		
		' Text initialisation is called before the three display routines, which then redraw the
		' menu, buttons and all texts in that order.
		Call initialise_textes_objets()
		Call affichage_menu()
		Call affichage_boutons()
		Call affichage_tout_textes()
	End Sub
	
	''' <summary>
	''' ToolStripMenuItem1 selects basic mode (basic_expert False) and ToolStripMenuItem2 expert
	''' mode (True). The split button's image and the check marks follow the choice.
	''' </summary>
	Private Sub Commande_Basic_Expert(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, ToolStripMenuItem2.Click
		
		With sender
			Select Case .name
				Case ToolStripMenuItem1.Name
					basic_expert = False
					ToolStripSplitButton1.Image = My.Resources.BTN_BASIC
					
					ToolStripMenuItem1.Checked = True
					ToolStripMenuItem2.Checked = False
					
				Case ToolStripMenuItem2.Name
					basic_expert = True
					ToolStripSplitButton1.Image = My.Resources.BTN_EXPERT
					
					ToolStripMenuItem1.Checked = False
					ToolStripMenuItem2.Checked = True
					
			End Select
		End With
		
		' Buttons are refreshed even when no child window is open.
		Call affichage_boutons()
		
		' With no active MDI child there is no form to refresh, and the name comparisons below
		' would fail on Nothing.
		If ActiveMdiChild Is Nothing Then
			Exit Sub
		End If
		
		' Only these five forms are refreshed, each matched by name against the active child; any
		' other active child is left unchanged.
		If ActiveMdiChild.Name = frm0_carter.Name Then
			Call frm0_carter.affichage_elements()
		End If
		If ActiveMdiChild.Name = frm1_pignon.Name Then
			Call frm1_pignon.affichage_elements()
		End If
		If ActiveMdiChild.Name = frm2_roue.Name Then
			Call frm2_roue.affichage_elements()
		End If
		If ActiveMdiChild.Name = frm3_roue.Name Then
			Call frm3_roue.affichage_elements()
		End If
		If ActiveMdiChild.Name = frm_resistance.Name Then
			Call frm_resistance.affichage_elements()
		End If
	End Sub
	
	''' <summary>
	''' Clicking the split button itself toggles the mode by calling the handler with the opposite
	''' item as sender. This works because the handler dispatches on the sender's name. If neither
	''' item is checked, nothing happens.
	''' </summary>
	Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
		If ToolStripMenuItem1.Checked = True Then
			Commande_Basic_Expert(ToolStripMenuItem2, New System.EventArgs())
		Else
			If ToolStripMenuItem2.Checked = True Then
				Commande_Basic_Expert(ToolStripMenuItem1, New System.EventArgs())
			Else
				Exit Sub
			End If
		End If
	End Sub
#End Region 
End Class
