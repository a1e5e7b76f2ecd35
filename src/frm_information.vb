' Lets the user choose which sections and which of up to six numbered parts go into an HTML
' document, then builds that document and shows it in an embedded browser inside the MDIdenture
' window. On load, the form docks its panel and browser to fill the form and builds a fixed
' two-level tree. On each activation, it matches the enabled and visible check boxes to the state
' of frm_reducteur and the global gear-type array. Button1 writes the header, the chosen sections
' and the footer through shared HTML_ routines and shared globals. It then opens
' DOCS\print\rapport.htm through affichage_fichier, which Button2 can also call to reopen the last
' file without rebuilding it.
Option Strict Off
Option Explicit On
Friend Class frm_information
	Inherits System.Windows.Forms.Form


    Private Sub frm_information_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens as a child of MDIdenture and takes its background colour, so it blends
        ' into the main window.
        MdiParent = MDIdenture
        Me.BackColor = MDIdenture.BackColor
        ' The browser and Panel1 both fill the whole form, so only one should be visible at a
        ' time; affichage_fichier hides the panel when it shows the browser.
        WebBrowser1.Dock = DockStyle.Fill
        Panel1.Dock = DockStyle.Fill
        ' Eleven root nodes are added here, at indexes 0 to 10, and both loops below rely on that
        ' count; adding or removing a root without changing the loop bounds would skip nodes or
        ' raise an index error.
        TreeView1.Nodes.Add(texte_objets(3060))
        TreeView1.Nodes.Add(texte_objets(3066))
        TreeView1.Nodes.Add(texte_objets(3080) & "  " & texte_objets(1216))
        TreeView1.Nodes.Add(texte_objets(3080) & "  " & texte_objets(1221))
        TreeView1.Nodes.Add(texte_objets(3078) & "  " & texte_objets(1216))
        TreeView1.Nodes.Add(texte_objets(3078) & "  " & texte_objets(1221))
        TreeView1.Nodes.Add(texte_objets(3074) & "  " & texte_objets(1216))
        TreeView1.Nodes.Add(texte_objets(3074) & "  " & texte_objets(1221))
        TreeView1.Nodes.Add(texte_objets(3200) & "  " & texte_objets(1216))
        TreeView1.Nodes.Add(texte_objets(3200) & "  " & texte_objets(1221))
        TreeView1.Nodes.Add(texte_objets(3055))
        ' Every root gets the same six child captions, in the same order.
        For i = 0 To 10
            TreeView1.Nodes.Item(i).Nodes.Add(texte_objets(3841))
            TreeView1.Nodes.Item(i).Nodes.Add(texte_objets(3842))
            TreeView1.Nodes.Item(i).Nodes.Add(texte_objets(3843))
            TreeView1.Nodes.Item(i).Nodes.Add(texte_objets(3844))
            TreeView1.Nodes.Item(i).Nodes.Add(texte_objets(3845))
            TreeView1.Nodes.Item(i).Nodes.Add(texte_objets(3846))
        Next
        ' The second child (index 1) of every root starts checked, so each root has one default
        ' selection.
        For i = 0 To 10
            TreeView1.Nodes.Item(i).Nodes.Item(1).Checked = True
        Next
    End Sub

    Private Sub frm_information_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The info display on the main window is cleared before the controls are refreshed, each
        ' time this form gains focus.
        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())
        ' This runs on every activation, not only at load, so changes made on frm_reducteur while
        ' this form was in the background are picked up.
        affichage_elements()
    End Sub

    ''' <summary>
    ''' Sets the state of the six numbered boxes and the three optional boxes from external state;
    ''' it reads frm_reducteur and the globals type_engrenage_par_etage and type_modele but changes
    ''' none of them.
    ''' </summary>
    Sub affichage_elements()
        ' All six boxes are disabled first and then re-enabled one by one, so a box whose group
        ' box has been hidden since the last activation ends up disabled rather than staying
        ' enabled.
        CheckBox_1.Enabled = False
        CheckBox_2.Enabled = False
        CheckBox_3.Enabled = False
        CheckBox_4.Enabled = False
        CheckBox_5.Enabled = False
        CheckBox_6.Enabled = False
        ' Box N is enabled only while GroupBox_etage_N on frm_reducteur is visible; box 1 follows
        ' the same rule as the others.
        If frm_reducteur.GroupBox_etage_1.Visible Then CheckBox_1.Enabled = True
        If frm_reducteur.GroupBox_etage_2.Visible Then CheckBox_2.Enabled = True
        If frm_reducteur.GroupBox_etage_3.Visible Then CheckBox_3.Enabled = True
        If frm_reducteur.GroupBox_etage_4.Visible Then CheckBox_4.Enabled = True
        If frm_reducteur.GroupBox_etage_5.Visible Then CheckBox_5.Enabled = True
        If frm_reducteur.GroupBox_etage_6.Visible Then CheckBox_6.Enabled = True
        ' These three boxes are hidden by default and shown only when the loop finds a match, so
        ' with no match they stay hidden.
        CheckBox13.Visible = False
        CheckBox34.Visible = False
        CheckBox53.Visible = False
        ' The array is read from index 1 to 6. One matching entry is enough: if only entry 3
        ' equals "epicycloidal", boxes 13 and 34 are shown, and box 53 is shown as well only when
        ' type_modele is "SM6".
        For i = 1 To 6
            If type_engrenage_par_etage(i) = "epicycloidal" Then
                CheckBox13.Visible = True
                CheckBox34.Visible = True
                If type_modele = "SM6" Then CheckBox53.Visible = True
            End If
        Next i
    End Sub
	
	
	''' <summary>
	''' Sets the caption of every group box, radio button, button and check box from the shared text
	''' table texte_objets.
	''' </summary>
	Sub  affichage_texte()
		
		
		' If a text lookup or an assignment fails, execution moves to the next line, so the
		' remaining captions are still set.
		On Error Resume Next
		
		GroupBox1.Text = texte_objets(1868)
		GroupBox2.Text = texte_objets(1869)
		GroupBox3.Text = texte_objets(1871)
		GroupBox4.Text = texte_objets(1872)
		
		RadioButton3.Text = texte_objets(1874)
		RadioButton4.Text = texte_objets(1876)
		RadioButton5.Text = texte_objets(2700)
		RadioButton6.Text = texte_objets(2710)
		RadioButton2.Text = texte_objets(1862)
		RadioButton1.Text = texte_objets(1864)
		
		Button1.Text = texte_objets(1865)
		Button2.Text = texte_objets(1866)
		
		CheckBox00.Text = texte_objets(1205)
		CheckBox0.Text = texte_objets(3850)
		CheckBox10.Text = texte_objets(1223)
		
		' The three boxes in this group get the same first text joined to a different second text,
		' and 32 to 34 repeat this pattern.
		CheckBox11.Text = texte_objets(1214) & " " & texte_objets(1211)
		CheckBox12.Text = texte_objets(1214) & " " & texte_objets(1212)
		CheckBox13.Text = texte_objets(1214) & " " & texte_objets(1213)
		CheckBox14.Text = texte_objets(1230)
		CheckBox15.Text = texte_objets(1260)
		CheckBox20.Text = texte_objets(1505)
		CheckBox21.Text = texte_objets(2800)
		CheckBox22.Text = texte_objets(2810)
		CheckBox23.Text = texte_objets(2820)
		CheckBox24.Text = texte_objets(2830)
		
		CheckBox25.Text = texte_objets(1878)
		CheckBox26.Text = texte_objets(1880)
		CheckBox27.Text = texte_objets(1882)
		CheckBox30.Text = texte_objets(1235)
		
		CheckBox32.Text = texte_objets(1214) & " " & texte_objets(1211)
		CheckBox33.Text = texte_objets(1214) & " " & texte_objets(1212)
		CheckBox34.Text = texte_objets(1214) & " " & texte_objets(1213)
		
		CheckBox35.Text = texte_objets(3977)
		
		CheckBox40.Text = texte_objets(1315)
		
		' Boxes 51 to 53 follow the same pattern as 11 to 13, with a different first text.
		CheckBox51.Text = texte_objets(1245) & " " & texte_objets(1211)
		CheckBox52.Text = texte_objets(1245) & " " & texte_objets(1212)
		CheckBox53.Text = texte_objets(1245) & " " & texte_objets(1213)
		
		CheckBox_1.Text = texte_objets(1101)
		CheckBox_2.Text = texte_objets(1102)
		CheckBox_3.Text = texte_objets(1103)
		CheckBox_4.Text = texte_objets(1104)
		CheckBox_5.Text = texte_objets(1105)
		CheckBox_6.Text = texte_objets(1106)
		
		
		
	End Sub
	
	
	''' <summary>
	''' Builds the HTML file in a fixed order: font size, the type_rapport value, the header, the
	''' two optional sections, the numbered parts in order 1 to 6, and the footer. It then displays
	''' the result.
	''' </summary>
	Public Sub affichage_rapport_HTML_Custom(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		
		' Any error jumps to L0 and shows a message, so Panel1 stays visible and no file is
		' displayed.
		On Error GoTo L0
		
        ' Button2 is enabled before the build starts, so it stays enabled even if the build then
        ' fails.
        Button2.Enabled = True
		
		' taille_font is changed only when one of these two buttons is checked; if neither is
		' checked, it keeps whatever value it had before.
		If RadioButton3.Checked Then
			taille_font = "size=""1"">"
		End If
		If RadioButton4.Checked Then
			taille_font = "size=""2"">"
		End If
		' type_rapport is assigned before any HTML_ routine runs in this handler.
		type_rapport = "personnalise"
		HTML_en_tete_document()
        If CheckBox00.CheckState = System.Windows.Forms.CheckState.Checked Then HTML_affichage_reference()
        If CheckBox0.CheckState = System.Windows.Forms.CheckState.Checked Then HTML_affichage_reducteur()
		' In this mode, each selected part is handled as a pair of calls: AffichageEtage with that
		' part's ButtonN00 as the sender, then HTML_affichage_PrintTXT. The pairs must stay in
		' this order.
		If RadioButton2.Checked Then
            If CheckBox_1.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button100, New System.EventArgs())
                HTML_affichage_PrintTXT()
            End If
            ' Part 1 is not checked against nb_etage; parts 2 to 6 also need nb_etage to be at
            ' least N. Example: with nb_etage = 3 and all six boxes checked, only three pairs run.
            If nb_etage >= 2 And CheckBox_2.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button200, New System.EventArgs())
                HTML_affichage_PrintTXT()
            End If
            If nb_etage >= 3 And CheckBox_3.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button300, New System.EventArgs())
                HTML_affichage_PrintTXT()
            End If
            If nb_etage >= 4 And CheckBox_4.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button400, New System.EventArgs())
                HTML_affichage_PrintTXT()
            End If
            If nb_etage >= 5 And CheckBox_5.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button500, New System.EventArgs())
                HTML_affichage_PrintTXT()
            End If
            If nb_etage >= 6 And CheckBox_6.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button600, New System.EventArgs())
                HTML_affichage_PrintTXT()
            End If
        End If
        ' This block has the same structure as the one above but ends each pair with
        ' HTML_affichage_PrintForm. If neither radio button is checked, the file holds only the
        ' header, the optional sections and the footer.
        If RadioButton1.Checked Then
            If CheckBox_1.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button100, New System.EventArgs())
                HTML_affichage_PrintForm()
            End If
            If nb_etage >= 2 And CheckBox_2.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button200, New System.EventArgs())
                HTML_affichage_PrintForm()
            End If
            If nb_etage >= 3 And CheckBox_3.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button300, New System.EventArgs())
                HTML_affichage_PrintForm()
            End If
            If nb_etage >= 4 And CheckBox_4.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button400, New System.EventArgs())
                HTML_affichage_PrintForm()
            End If
            If nb_etage >= 5 And CheckBox_5.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button500, New System.EventArgs())
                HTML_affichage_PrintForm()
            End If
            If nb_etage >= 6 And CheckBox_6.CheckState = System.Windows.Forms.CheckState.Checked Then
                MDIdenture.AffichageEtage(MDIdenture.Button600, New System.EventArgs())
                HTML_affichage_PrintForm()
            End If
        End If
		HTML_fin_document()
		' The output path is fixed and relative to the application folder, so each build
		' overwrites the previous file, and Button2 reopens that same file.
		FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
		affichage_fichier(FileFichier, New System.EventArgs())
		
        ' Panel1 is hidden here as well as in affichage_fichier. If the file is missing,
        ' affichage_fichier returns without hiding it, and this line still hides it.
        Panel1.Visible = False
        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub

L0:		
		message = texte_objets(6210)
        MsgBox(message & " error 395", MsgBoxStyle.Exclamation, titre_logiciel)
		
		
	End Sub
	
	
    ''' <summary>
    ''' Reopens the file that was last built, without rebuilding it; if the file does not exist,
    ''' affichage_fichier shows its not-found message.
    ''' </summary>
    Private Sub affichage_rapport_HTML(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		FileFichier = My.Application.Info.DirectoryPath & "\DOCS\print\rapport.htm"
		affichage_fichier(FileFichier, New System.EventArgs())
	End Sub
	
	''' <summary>
	''' RadioButton5 checks every section box and RadioButton6 clears them all. The tree is shown
	''' with the first and hidden with the second.
	''' </summary>
	Sub Selection1(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton5.Click, RadioButton6.Click
        ' Option Strict Off lets sender.name resolve at run time on the Object parameter, and the
        ' clicked button's name chooses the branch.
        Select Case sender.name
            Case RadioButton5.Name()
                ' Setting CheckState in code does not raise Click, so the parent and child links
                ' in Check_rapport_personalise do not run for these changes.
                CheckBox00.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox0.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
                CheckBox40.CheckState = System.Windows.Forms.CheckState.Checked
                ' When checking, boxes 51 to 53 are changed only if they are visible; the clear
                ' branch below unchecks them whether or not they are visible.
                If CheckBox51.Visible Then CheckBox51.CheckState = System.Windows.Forms.CheckState.Checked
                If CheckBox52.Visible Then CheckBox52.CheckState = System.Windows.Forms.CheckState.Checked
                If CheckBox53.Visible Then CheckBox53.CheckState = System.Windows.Forms.CheckState.Checked
                TreeView1.Visible = True
            Case RadioButton6.Name()
                CheckBox00.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox0.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox10.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox11.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox12.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox13.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox14.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox15.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox20.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox21.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox22.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox23.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox24.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox25.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox26.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox27.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox30.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox32.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox33.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox34.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox35.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox31.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox40.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox51.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox52.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox53.CheckState = System.Windows.Forms.CheckState.Unchecked
                TreeView1.Visible = False
        End Select
    End Sub
	
    ''' <summary>
    ''' The value tested is the clicked button's Checked state, and each Case compares it with one
    ''' button's state. So the first Case whose button is checked wins, and that is the button that
    ''' was just clicked.
    ''' </summary>
    Private Sub affichage_rubriques(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click
        Select Case sender.checked
            Case RadioButton1.Checked
                ' This mode enables every section box and disables GroupBox4.
                CheckBox0.Enabled = True
                CheckBox00.Enabled = True
                CheckBox10.Enabled = True
                CheckBox11.Enabled = True
                CheckBox12.Enabled = True
                CheckBox13.Enabled = True
                CheckBox14.Enabled = True
                CheckBox15.Enabled = True
                CheckBox20.Enabled = True
                CheckBox21.Enabled = True
                CheckBox22.Enabled = True
                CheckBox23.Enabled = True
                CheckBox24.Enabled = True
                CheckBox25.Enabled = True
                CheckBox26.Enabled = True
                CheckBox27.Enabled = True
                CheckBox30.Enabled = True
                CheckBox32.Enabled = True
                CheckBox33.Enabled = True
                CheckBox34.Enabled = True
                CheckBox35.Enabled = True
                CheckBox31.Enabled = True
                CheckBox40.Enabled = True
                CheckBox51.Enabled = True
                CheckBox52.Enabled = True
                CheckBox53.Enabled = True
                GroupBox4.Enabled = False
            Case RadioButton2.Checked
                ' This mode leaves only boxes 00, 10 to 13 and 51 to 53 enabled and enables
                ' GroupBox4. Because CheckBox0 is disabled and cleared here, Button1 then never
                ' writes the section that depends on it.
                CheckBox0.Enabled = False
                CheckBox00.Enabled = True
                CheckBox10.Enabled = True
                CheckBox11.Enabled = True
                CheckBox12.Enabled = True
                CheckBox13.Enabled = True
                CheckBox14.Enabled = False
                CheckBox15.Enabled = False
                CheckBox20.Enabled = False
                CheckBox21.Enabled = False
                CheckBox22.Enabled = False
                CheckBox23.Enabled = False
                CheckBox24.Enabled = False
                CheckBox25.Enabled = False
                CheckBox26.Enabled = False
                CheckBox27.Enabled = False
                CheckBox30.Enabled = False
                CheckBox32.Enabled = False
                CheckBox33.Enabled = False
                CheckBox34.Enabled = False
                CheckBox35.Enabled = False
                CheckBox31.Enabled = False
                CheckBox40.Enabled = False
                CheckBox51.Enabled = True
                CheckBox52.Enabled = True
                CheckBox53.Enabled = True
                GroupBox4.Enabled = True
                ' Every box is cleared, including the ones that stay enabled, so no selection from
                ' the other mode carries over.
                CheckBox00.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox0.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox10.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox11.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox12.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox13.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox14.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox15.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox20.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox21.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox22.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox23.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox24.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox25.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox26.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox27.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox30.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox32.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox33.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox34.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox35.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox31.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox40.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox51.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox52.CheckState = System.Windows.Forms.CheckState.Unchecked
                CheckBox53.CheckState = System.Windows.Forms.CheckState.Unchecked
        End Select
    End Sub

    ''' <summary>
    ''' Keeps two groups of section boxes consistent: box 20 controls 21 to 27, and box 30 controls
    ''' 31 to 35. Boxes that match no Case, such as 00, 0, 10 to 15, 40 and 51 to 53, cause no other
    ''' change.
    ''' </summary>
    Sub Check_rapport_personalise(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox22.Click, CheckBox00.Click, CheckBox0.Click, CheckBox10.Click, CheckBox11.Click, CheckBox12.Click, CheckBox13.Click, CheckBox14.Click, CheckBox15.Click, CheckBox20.Click, CheckBox21.Click, CheckBox23.Click, CheckBox24.Click, CheckBox25.Click, CheckBox26.Click, CheckBox27.Click, CheckBox30.Click, CheckBox32.Click, CheckBox33.Click, CheckBox34.Click, CheckBox35.Click, CheckBox52.Click, CheckBox51.Click, CheckBox53.Click, CheckBox40.Click, CheckBox31.Click
        Select Case sender.Name
            Case CheckBox20.Name
                ' Checking box 20 checks only 21 to 23, while unchecking it clears all of 21 to
                ' 27, so 24 to 27 have to be chosen one by one.
                If CheckBox20.Checked Then
                    CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
                    CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
                    CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
                Else
                    CheckBox21.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox22.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox23.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox24.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox25.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox26.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox27.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            Case CheckBox30.Name
                ' In the same way, checking box 30 checks only 32 and 33, while unchecking it
                ' clears 31 to 35.
                If CheckBox30.Checked Then
                    CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
                    CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
                Else
                    CheckBox32.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox33.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox34.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox35.CheckState = System.Windows.Forms.CheckState.Unchecked
                    CheckBox31.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            ' A click on a child sets its parent checked, whichever way the child changed:
            ' unchecking 33 still leaves 30 checked.
            Case CheckBox32.Name, CheckBox33.Name, CheckBox34.Name, CheckBox35.Name, CheckBox31.Name
                CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
            Case CheckBox21.Name, CheckBox22.Name, CheckBox23.Name, CheckBox25.Name, CheckBox26.Name, CheckBox27.Name
                CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
            ' Box 24 also sets its parent, and it shows the tree as well.
            Case CheckBox24.Name
                CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
                TreeView1.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Shows a file or address in the embedded browser. The eventArgs parameter is not read, and
    ''' one fixed web address skips the existence check.
    ''' </summary>
    Public Sub affichage_fichier(ByVal FileName As String, ByVal eventArgs As System.EventArgs)
        If FileName <> "http://logiciel-reducteur.example" Then
            ' Dir returns an empty string when no matching file is found. In that case a message
            ' is shown and the method returns early, leaving Panel1 and the browser as they were.
            If Dir(FileName, FileAttribute.Normal) = "" Then
                message = texte_objets(6230)
                MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)
                Exit Sub
            End If
        End If
        ' Because both controls fill the form, hiding the panel and showing the browser switches
        ' the whole view to the document; BringToFront then raises this child above the other MDI
        ' windows.
        Panel1.Visible = False
        WebBrowser1.Visible = True
        WebBrowser1.Navigate(FileName)
        Me.BringToFront()
    End Sub
End Class
