' Handles the tolerance form's buttons, boxes and combos: it toggles display options, captures the
' drawing area to a bitmap file, reads radial composite tolerance values from a text table, shows
' option tabs and help text, and passes drag events to the MDI parent. Some handlers end by
' calling the shared redraw routines affichage_elements or Affichage_graphique, so the display
' follows each change. The tolerance lookup relies on dprimitif1 to dprimitif3 and module_n being
' set before a quality combo changes.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic 'Utilisation du classe visual Basic
Imports Microsoft.VisualBasic.FileIO 'Utilisation des entr= s/ sorties
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Math 'Utilisation du classe math
Imports VB = Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms

Partial Friend Class frm_tolerance
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Flips the caption between "+" and "-"; any other caption is left as is, but the redraw still
	''' runs.
	''' </summary>
	Private Sub Button34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button34.Click
		Select Case Button34.Text
			Case "+"
				Button34.Text = "-"
			Case "-"
				Button34.Text = "+"
		End Select
		affichage_elements()
	End Sub

	''' <summary>
	''' Typing in either bound box unchecks its paired checkbox before the graph is redrawn; the
	''' sender is matched by Name through late binding.
	''' </summary>
	Private Sub TxtBox_min_max(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBox_min.TextChanged, TxtBox_max.TextChanged

		Select Case sender.Name
			Case TxtBox_min.Name
				ChkBox_min.CheckState = System.Windows.Forms.CheckState.Unchecked
			Case TxtBox_max.Name
				ChkBox_max.CheckState = System.Windows.Forms.CheckState.Unchecked
		End Select
		Affichage_graphique(Nothing, New System.EventArgs())
	End Sub

	Private Sub sauvegarde_image(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button44.Click

		' With Resume Next, any failure (a missing DOCS\print folder, a cancelled or failed copy)
		' is skipped and the following lines still run.
		On Error Resume Next
		' Scales form coordinates to screen pixels, e.g. taille_ecran 2560 over a 1280 wide work
		' area gives 2, so a 400 wide picture becomes an 808 wide capture with the 8 pixel margin.
		echelle_ecran = taille_ecran / System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
		marge_ecran = 8
		With Picture2
			Dim ImageSize As New System.Drawing.Size(CInt((.Width * echelle_ecran) + marge_ecran), CInt((.Height * echelle_ecran) + marge_ecran))
			Dim mybitmap = New Bitmap(CInt((.Width * echelle_ecran) + marge_ecran), CInt((.Height * echelle_ecran) + marge_ecran))
			Dim mygraph = Graphics.FromImage(mybitmap)

			' The screen X of Picture2 is the sum of the left offsets of every container from the
			' MDI parent down, plus the margin, all scaled.
			point1 = (marge_ecran + MDIdenture.Left + MDIdenture.TableLayoutPanel_001.Width + Left + Panel4_3.Left + Picture2.Left) * echelle_ecran
			' The vertical sum also adds the menu and tab header heights, which sit above the
			' client areas.
			point2 = (marge_ecran + MDIdenture.Top + MDIdenture.TabControlMenu1.Height + MDIdenture.TabControlMenu1.ItemSize.Height + Top + TabControl1.ItemSize.Height + Panel4_3.Top + Picture2.Top) * echelle_ecran

			' Copies whatever is visible on screen at that spot, so a window overlapping the
			' picture is captured too.
			mygraph.CopyFromScreen(CInt(point1), CInt(point2), 0, 0, ImageSize)
			' The image is always written to a fixed file first; backslashes are swapped for the
			' platform separator.
			mybitmap.Save(Replace(My.Application.Info.DirectoryPath + "\DOCS\print\image.bmp", "\", System.IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Bmp)

			With MDIdenture.SaveFileDialog0
				.Filter = "Fichiers image(*.bmp)|*.bmp|Tous fichiers (*.*)|*.*"
				.FilterIndex = 1
				If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then

					FileTMP = .FileName
					' The chosen path gets a copy of the fixed file; cancelling the dialog leaves
					' only that file.
					FileCopy(My.Application.Info.DirectoryPath + "\DOCS\print\image.bmp", FileTMP)
				End If

			End With
		End With
	End Sub

	Private Sub ComboBox_qualite(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles _
		aff_qualite_Fi1.SelectedValueChanged, aff_qualite_Fi2.SelectedValueChanged, aff_qualite_Fi3.SelectedValueChanged
		On Error Resume Next
		qualite = F_ContValNum(sender.Text, sender)
		'recherche les valeurs pour le fichier d'entrées
		If sender.name = aff_qualite_Fi1.Name Then dprimitif = dprimitif1
		If sender.name = aff_qualite_Fi2.Name Then dprimitif = dprimitif2
		If sender.name = aff_qualite_Fi3.Name Then dprimitif = dprimitif3

		'ouvre le fichier de donnees
		FileRessource = My.Application.Info.DirectoryPath + "\DOCS\ISO1328-2 GrdFi.txt"
		' File number 3 is fixed; if it is already open, the open fails and the scan runs on
		' whatever is read.
		FileOpen(3, FileRessource, OpenMode.Input)
		' Skips the ten header lines of the table.
		For i = 1 To 10
			texte1 = LineInput(3)
		Next i
		'recherche des valeurs  Fi' et lim Fi'
		While Not EOF(3)
			' A row matches when val1 < dprimitif <= val2 and val3 < module_n <= val4; the fields
			' after these are one value per quality grade, starting at grade 4.
			Input(3, val1)
			If dprimitif > val1 Then
				Input(3, val2)
				If dprimitif <= val2 Then
					Input(3, val3)
					If module_n > val3 Then
						Input(3, val4)
						If module_n <= val4 Then
							' For quality 6 this reads three fields (grades 4, 5, 6), leaving the
							' grade 6 value in val5; below 4 nothing is read and val5 keeps its
							' previous value.
							For i = 4 To qualite
								Input(3, val5)
							Next i
							Exit While
						End If
					End If
				End If
			End If
		End While
		FileClose(3)
		' The table value is divided by 1000 before display, e.g. 45 becomes 0.045.
		If sender.name = aff_qualite_Fi1.Name Then aff_Fi1.Text = val5 / 1000
		If sender.name = aff_qualite_Fi2.Name Then aff_Fi2.Text = val5 / 1000
		If sender.name = aff_qualite_Fi3.Name Then aff_Fi3.Text = val5 / 1000
	End Sub

	Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
		' Opens the matching information page only for these two exact captions.
		Select Case ComboBox3.Text
			Case "ISO 1328-2 Erreur composée radiale F''i"
				MDIdenture.AffichageInformations(MDIdenture.ToolStripMenuOutilsQualiteISOFi, New EventArgs())
			Case "ISO 1328-2 Saut de dent f''i"
				MDIdenture.AffichageInformations(MDIdenture.ToolStripMenuOutilsQualiteISO_fi, New EventArgs())
		End Select
	End Sub

	Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

		' Unchecking does nothing special but still redraws.
		Select Case CheckBox4.Checked
			Case False
			Case True
				' During form setup the handler leaves before redrawing.
				If IsInitializing Then Exit Sub
				' Gear and tolerance calculations run only once, until the flag says they are
				' done.
				If index_calcul_tolerance_effectue = False Then
					calcul_engrenage()
					calcul_tolerances()
				End If
		End Select
		affichage_elements()
	End Sub

	Private Sub Afficher_Options(ByVal sender As Object, ByVal e As System.EventArgs) _
		Handles Button30.Click, Button32.Click, Button31.Click, Button41.Click, Button42.Click, Button40.Click
		TabControl2.Visible = True
		' Each pair of buttons opens the same options tab.
		Select Case sender.name
			Case Button30.Name, Button40.Name
				TabControl2.SelectedIndex = 0
			Case Button31.Name, Button41.Name
				TabControl2.SelectedIndex = 1
			Case Button32.Name, Button42.Name
				TabControl2.SelectedIndex = 2
		End Select
	End Sub

	Private Sub Fermer_Options(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_1.Click, Button_2.Click, Button_3.Click
		TabControl2.Visible = False
	End Sub

	Private Sub Affichage_Info2(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

		MDIdenture.zone_information.Visible = True
		MDIdenture.zone_information_texte.Items.Clear()
		' Text 3901 always shows; each ticked checkbox adds its pair of texts, and four blank
		' lines pad the list.
		MDIdenture.zone_information_texte.Items.Add(texte_objets(3901))
		If CheckBox2.CheckState = CheckState.Checked Then
			MDIdenture.zone_information_texte.Items.Add(texte_objets(3902))
			MDIdenture.zone_information_texte.Items.Add(texte_objets(3903))
		End If
		If CheckBox3.CheckState = CheckState.Checked Then
			MDIdenture.zone_information_texte.Items.Add(texte_objets(3904))
			MDIdenture.zone_information_texte.Items.Add(texte_objets(3905))
		End If
		MDIdenture.zone_information_texte.Items.Add(" ")
		MDIdenture.zone_information_texte.Items.Add(" ")
		MDIdenture.zone_information_texte.Items.Add(" ")
		MDIdenture.zone_information_texte.Items.Add(" ")
	End Sub

	Private Sub KeyReturn(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
		Handles aff_Da2_max.KeyDown, aff_Da2_min.KeyDown, aff_df2_max.KeyDown, aff_df2_min.KeyDown, aff_wk2_max.KeyDown, aff_wk2_min.KeyDown, aff_df1_min.KeyDown, aff_d_axe1.KeyDown, aff_d_axe1_max.KeyDown, aff_d_axe1_min.KeyDown, aff_d_ales1.KeyDown, aff_d_ales1_max.KeyDown, aff_d_ales1_min.KeyDown, aff_d_axe2.KeyDown, aff_d_axe2_max.KeyDown, aff_d_axe2_min.KeyDown, aff_d_ales2.KeyDown, aff_d_ales2_max.KeyDown, aff_d_ales2_min.KeyDown, aff_d_ales3.KeyDown, aff_d_ales3_max.KeyDown, aff_d_ales3_min.KeyDown, aff_d_axe3.KeyDown, aff_d_axe3_max.KeyDown, aff_d_axe3_min.KeyDown, aff_a1_max.KeyDown, aff_a1_min.KeyDown, aff_da1_max.KeyDown, aff_da1_min.KeyDown, aff_wk1_max.KeyDown, aff_wk1_min.KeyDown, aff_df1_max.KeyDown, aff_da3_max.KeyDown, aff_da3_min.KeyDown, aff_df3_max.KeyDown, aff_df3_min.KeyDown, aff_wk3_max.KeyDown, aff_wk3_min.KeyDown, aff_Fi1.KeyDown, aff_Fi2.KeyDown, aff_Fi3.KeyDown
		' Enter moves focus to the next control, as Tab would.
		Select Case eventArgs.KeyCode
			Case Keys.Enter
				SendKeys.Send("{tab}")
		End Select
	End Sub

	''' <summary>
	''' Dragging the options panel is handled by the MDI parent's shared move routines; down, move
	''' and up must all reach it.
	''' </summary>
	Private Sub DeplaceObjet1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl2.MouseDown
		MDIdenture.DeplaceObjet_MouseDown(sender, e)
	End Sub

	Private Sub DeplaceObjet1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl2.MouseMove
		MDIdenture.DeplaceObjet_MouseMove(sender, e)
	End Sub

	Private Sub DeplaceObjet1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl2.MouseUp
		MDIdenture.DeplaceObjet_MouseUp(sender, e)
	End Sub
End Class
