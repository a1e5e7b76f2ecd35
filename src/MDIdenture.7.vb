Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MDIdenture
	Inherits System.Windows.Forms.Form

	' *************** AFFICHAGE DES FILS ******************
	' ********* affiche tous les textes selon la langue sélectionnée
	Public Sub affichage_tout_textes()

		'On active la gestion d'erreur
		On Error Resume Next

		Call frm_reference.affichage_texte()
		Call frm_reducteur.affichage_texte()
		Call frm0_carter.affichage_texte()
		Call frm1_pignon.affichage_texte()
		Call frm2_roue.affichage_texte()
		Call frm3_roue.affichage_texte()
		Call frm_resistance.affichage_texte()
		Call frm_tolerance.affichage_texte()
		Call frm_controle.affichage_texte()
		Call frm_tracage.affichage_texte()
		Call frm_moule.affichage_texte()
		Call frm_outils_divers.affichage_texte()
		Call frm_simulation.affichage_texte()
		Call frm_information.affichage_texte()
		Call frm_analyse.affichage_texte()
		Call frm_option.affichage_texte()
		Call frm_matiere.affichage_texte()
		Call frm_aide_definition.affichage_texte()
		Call frm_a_propos.affichage_texte()
		Call frm_tracage.affichage_texte()

	End Sub

    ''' <summary>
    ''' The swatch BackColor on frm_tracage is where the plot colours live. This copies them into
    ''' the globals used for drawing, so it must run after any swatch changes.
    ''' </summary>
    Public Sub affichage_couleurs_tracage()
        CouleurDeveloppante1 = frm_tracage.ColorDev1.BackColor
        CouleurDeveloppante2 = frm_tracage.ColorDev2.BackColor
        CouleurDeveloppante3 = frm_tracage.ColorDev3.BackColor
        CouleurDtete1 = frm_tracage.ColorDtete1.BackColor
        CouleurDtete2 = frm_tracage.ColorDtete2.BackColor
        CouleurDtete3 = frm_tracage.ColorDtete3.BackColor
        CouleurDpied1 = frm_tracage.ColorDpied1.BackColor
        CouleurDpied2 = frm_tracage.ColorDpied2.BackColor
        CouleurDpied3 = frm_tracage.ColorDpied3.BackColor
        CouleurDbase1 = frm_tracage.ColorDbase1.BackColor
        CouleurDbase2 = frm_tracage.ColorDbase2.BackColor
        CouleurDbase3 = frm_tracage.ColorDbase3.BackColor
        CouleurDactifPied1 = frm_tracage.ColorDactifPied1.BackColor
        CouleurDactifPied2 = frm_tracage.ColorDactifPied2.BackColor
        CouleurDactifPied3 = frm_tracage.ColorDactifPied3.BackColor
        CouleurRaccordTete1 = frm_tracage.ColorRaccordTete1.BackColor
        CouleurRaccordTete2 = frm_tracage.ColorRaccordTete2.BackColor
        CouleurRaccordTete3 = frm_tracage.ColorRaccordTete3.BackColor
        CouleurRaccordPied1 = frm_tracage.ColorRaccordPied1.BackColor
        CouleurRaccordPied2 = frm_tracage.ColorRaccordPied2.BackColor
        CouleurRaccordPied3 = frm_tracage.ColorRaccordPied3.BackColor
        CouleurDprimitif1 = frm_tracage.ColorDprimitif1.BackColor
        CouleurDprimitif2 = frm_tracage.ColorDprimitif2.BackColor
        CouleurDprimitif3 = frm_tracage.ColorDprimitif3.BackColor
        CouleurLigneAction = frm_tracage.ColorLigneAction.BackColor
        CouleurOutilTaillage = frm_tracage.ColorOutilTaillage.BackColor
        CouleurCercle1 = frm_tracage.ColorCercle1.BackColor
        CouleurCercle2 = frm_tracage.ColorCercle2.BackColor
    End Sub


    ''' <summary>
    ''' These home menu entries disable the tooth height and root radius buttons. Nothing in this
    ''' class enables them again.
    ''' </summary>
    Private Sub affichage_zone_menu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAccueilTraces.Click, ToolStripAccueilAnalyses.Click, ToolStripDropDownButtonAccueilCompl.Click

        ToolStripButtonAccueilHauteurDent.Enabled = False
        ToolStripButtonAccueilRayon_pied.Enabled = False


	End Sub

	''' <summary>
	''' Tab 0 shows the home panel with a 30-pixel menu strip. Tabs 1 to 4 show the variables panel
	''' at 140 pixels. Every tab hides the help zone.
	''' </summary>
	Private Sub AffichageOngletMenu(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControlMenu1.Selected       'choix page entrée

        'Menu ACCEUIL
        If CObj(sender.SelectedIndex) = 0 Then
            TableLayoutPanel_000.Show()     'AFFICHAGE TABLELAYOUT ACCEUIL
            TabControlMenu1.Height = 30
            TableLayoutPanel_001.Hide()     'CACHE TABLELAYOUT VARIABLES
            zone_information.Visible = False 'cache zone information
            Call mnuFileReference()
            Exit Sub
        End If

        'menu REDUCTEUR ET TRACES
        If CObj(sender.SelectedIndex) = 1 OrElse CObj(sender.SelectedIndex) = 2 Then
            TableLayoutPanel_000.Hide()
            TabControlMenu1.Height = 140
            TableLayoutPanel_001.Show()
            zone_information.Visible = False
            ' Tabs 1, 2 and 4 open the same geometry view; tab 3 opens the custom report.
            Call mnuAffichGeoElement1(Nothing, New System.EventArgs())
            Exit Sub
        End If


        'menu TOLERANCES
        If CObj(sender.SelectedIndex) = 3 Then
            TableLayoutPanel_000.Hide()
            TabControlMenu1.Height = 140
            TableLayoutPanel_001.Show()
            zone_information.Visible = False
            Call mnuRapportPersonalise(ToolStripButtonRapportPersonalise, New System.EventArgs())
            Exit Sub
        End If

        'menu ANALYSES
        If CObj(sender.SelectedIndex) = 4 Then
            TableLayoutPanel_000.Hide()
            TabControlMenu1.Height = 140
            TableLayoutPanel_001.Show()
            zone_information.Visible = False
            Call mnuAffichGeoElement1(Nothing, New System.EventArgs())
            Exit Sub
        End If

	End Sub

	' ********* affiche AIDE A LA CONCEPTION
	' **********************************************
	' ** index_information varaibla nom information   
    Public Sub affichage_information(ByRef index_information As Object)
		' **********************************************
		'On active la gestion d'erreur
        On Error Resume Next

        Dim	valeur_aide, valeur, textimage, textes As Object
        Dim valeur_aide_pas_defini As Boolean = True

        zone_information_texte.Items.Clear()                                         'nettoyage de la LISTBOX
        ' The blank picture is set before the search, so a key that is not found never leaves the
        ' previous topic's image.
        zone_information_image.BackgroundImage = System.Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\AIDE\0000 VIDE.JPG", "\", System.IO.Path.DirectorySeparatorChar))
        zone_information.Visible = True

        FileRessource = My.Application.Info.DirectoryPath & "\DOCS\AIDE\ressource_textes.TXT"
		'---ouverture du fichier de ressource
		FileOpen(2, FileRessource, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

		' File numbers 2 and 3 are fixed in these routines, so neither may be held open elsewhere
		' when they run.
		While FileSystem.EOF(2) = False
			valeur_aide = LineInput(2)

            ' Each help entry starts and ends with its own key line. The entry has the French
            ' title, the English title, an image name (empty means no picture), then blocks headed
            ' "FR", "EN" or "" that run until the key repeats.
            If valeur_aide = index_information Then
                'lecture de la ligne du NOM D'AIDE
                '-------------------------
                textimage = LineInput(2)                                 'lecture de la premiere ligne pour complete le titre d'aide
                ' Both title lines are always read so the file position stays aligned; only the
                ' one for the current language is shown.
                If langue = 1000 Then zone_information_texte.Items.Add(textimage & " :")
                textimage = LineInput(2)
                If langue = 2000 Then zone_information_texte.Items.Add(textimage & " :")
                zone_information_texte.Items.Add(" ")
                '-------------------------
                textimage = LineInput(2)
                If textimage <> "" Then
                    zone_information_image.Visible = True
                    zone_information_image.BackgroundImage = System.Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\AIDE" & textimage, "\", System.IO.Path.DirectorySeparatorChar))
                Else
                    zone_information_image.Visible = False
                End If
                ' *****************************
                Do                                      'recherche langue
                    textes = LineInput(2)
                    '---------- langue ----------------
                    If textes = "FR" Then                               'ACCES A LA LANGUE FRANCAISE
                        Do
                            textes = LineInput(2)
                            ' A French block ends at "EN" or at the closing key. On "EN", control
                            ' falls through to the English block below.
                            If textes = "EN" Or textes = valeur_aide Then Exit Do
                            If langue = 1000 Then zone_information_texte.Items.Add(textes)
                            ' Set on every text line read, whatever the language. An entry with
                            ' only empty blocks keeps it True and shows message 4830.
                            valeur_aide_pas_defini = False
                        Loop
                    End If
                    '---------- langue ----------------
                    If textes = "EN" Then                            'ACCES A LA LANGUE ANGLAISE
                        Do
                            textes = LineInput(2)
                            If textes = valeur_aide Then Exit Do
                            If langue = 2000 Then zone_information_texte.Items.Add(textes)
                            valeur_aide_pas_defini = False
                        Loop
                    End If
                    '---------- AFFICHAGE TEXTES --------------
                    If textes = "" Then                                 'LIGNE VIDE
                        Do
                            textes = LineInput(2)
                            If textes = valeur_aide Then Exit Do
                            zone_information_texte.Items.Add(textes)
                            valeur_aide_pas_defini = False
                        Loop
                    End If
                    '----- fin de texte
                    If textes = valeur_aide Then
                        Exit Do
                    End If
                Loop
            End If
        End While
        '------ fermeture du fichier
        FileClose(2)

		' **** controle si sort aide existe ********

        If valeur_aide_pas_defini Then
            'sortie du message de reference sans fichier
            valeur = texte_objets(4830)
            zone_information_texte.Items.Add(valeur)
            zone_information_image.Visible = False
            zone_information_image.BackgroundImage = System.Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\AIDE\0000 VIDE.JPG", "\", System.IO.Path.DirectorySeparatorChar))
            Exit Sub
        End If

	End Sub


	'*******   Efface la zone d'AIDE DE SAISIE*******
    Public Sub clean_affichage_info(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zone_information_image.DoubleClick, zone_information_texte.DoubleClick, zone_information.DoubleClick, Button4.Click

        'On active la gestion d'erreur
        On Error Resume Next

        ' Closing help also reruns calcul_engrenage, so values edited while help was open are
        ' recalculated.
        zone_information.Visible = False
        zone_information_texte.Items.Clear()                                         'nettoyage de la LISTBOX
        zone_information_image.BackgroundImage = System.Drawing.Image.FromFile(Replace(My.Application.Info.DirectoryPath & "\DOCS\AIDE\0000 VIDE.JPG", "\", System.IO.Path.DirectorySeparatorChar))
        Call calcul_engrenage()

	End Sub


    '*******   FAIT RENTRER 2 VERSIONS DES TEXTE DANS LES VARIABLES    *******
    Public Sub initialise_textes_objets()
        ' **********************************************

        'On active la gestion d'erreur
        On Error Resume Next

        FileRessource = My.Application.Info.DirectoryPath & "\DOCS\AIDE\ressource_textes.TXT"
        '---Ouverture du fichier de ressource
        FileOpen(3, FileRessource, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

        ' langue 1000 is French and 2000 is English. Any other value loads no texts, and
        ' texte_objets keeps what it held.
        Select Case langue
            Case Is = 1000  'FRANCAIS
                While FileSystem.EOF(3) = False
                    valeur = LineInput(3)
                    If valeur = "******" Then
                        valeur = LineInput(3)
                        ' An empty key line stores nothing, so a blank after a marker never writes
                        ' to the array.
                        If valeur <> Nothing Then
                            ' Entries are a "******" marker, a key line used as the index into
                            ' texte_objets, the French line, then the English line. Only the
                            ' French line is read here; the English line is read next by the loop,
                            ' and since it is not "******" it is skipped.
                            texte_objets(valeur) = LineInput(3)
                        End If
                    End If
                End While
                Exit Select
            Case Is = 2000  'ANGLAIS
                While FileSystem.EOF(3) = False
                    valeur = LineInput(3)
                    If valeur = "******" Then
                        valeur = LineInput(3)
                        If valeur <> Nothing Then
                            texte_objets(valeur) = LineInput(3)
                            ' The English text is the second line after the key, so this second
                            ' read overwrites the French line just stored. For example, "******",
                            ' "6080", a French line, an English line leaves the English line in
                            ' texte_objets(6080).
                            texte_objets(valeur) = LineInput(3)
                        End If
                    End If
                End While
                Exit Select
        End Select

        '---Fermeture du fichier de ressource
        FileClose(3)

    End Sub
	
	'UPGRADE_WARNING: Event mnuFileNew.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileNew(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonFichierNouveau.Click

		Dim texte_file_temp As String = ""

		'*****  ouverture fichier startfiel ****
        texte_file_temp = My.Application.Info.DirectoryPath & "\DOCS\startfile.gxp" 'startfile.gxp ou fileopen.txt
		' The new design is loaded from the startfile.gxp template. The label is then cleared so
		' the first Save goes through Save As.
		Call OpenFile_Fichier_complet_V6(texte_file_temp)

		' *****  remise a zero de la zone de texte FILE ACTIF ** 
		ToolStripStatusLabel2.Text = ""

        '*** Affichage ONGLET reducteur ********
        TabControlMenu1.SelectedIndex = 1

	End Sub


    'UPGRADE_WARNING: Event mnuFileOpen.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileOpen(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilOuvrir.Click, ToolStripButtonFichierOuvrir.Click, ToolStripButtonOutilsOuvrir.Click
        ' ************ bouton ouvrir ********************

        'On active la gestion d'erreur
        On Error Resume Next
        Dim texte_file As String


        '------ page ouverture de fichier ---------
        OpenFileDialog0.Filter = "Fichiers engrenage|*.gxp|Anciennes version engrenage|*.ext;*.int;*.rvs;*.gea;*.con;*.cre|Tous fichiers|*.*"


        If OpenFileDialog0.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then   'fenetre d'ouverture format longe de fichier
            texte_file = ""
            texte_file = OpenFileDialog0.FileName                                        'transfert nom fichier complet dans valeur texte
            ' **** ancienne version avant 21158 date 23032005 **
            Call OpenFile_Fichier_complet_V6(texte_file)


            ' Keeps the text after the last backslash (or the platform's separator, "/" under Mono),
            ' for example "C:\a\b.gxp" gives "b.gxp": the backslash is at 5, so Mid(texte_file, 6, 5).
            For i = Len(texte_file) To 1 Step -1
                FileOuvert = Mid(texte_file, i, 1)
                If FileOuvert = "\" Or FileOuvert = System.IO.Path.DirectorySeparatorChar Then
                    FileOuvert = Mid(texte_file, i + 1, Len(texte_file) - i)
                    Exit For
                End If
            Next i

            ' Only a .gxp path is kept in the status label. mnuFileSave writes to whatever that
            ' label holds, so other extensions put FileTMP there instead of the opened file's
            ' path.
            If VB.Right(texte_file, 3) = "gxp" Then
                ToolStripStatusLabel2.Text = texte_file
            Else
                ToolStripStatusLabel2.Text = FileTMP
            End If

            Text = FileOuvert & " - " & titre_logiciel                     'AFFICHAGE DE LA VALEUR DE FileOuvert

        End If


        '*** Affichage ONGLET reducteur ********
        TabControlMenu1.SelectedIndex = 1
        ' These run even when the dialog was cancelled, so the forms are refreshed from the
        ' current data either way.
        Call mnuAffichGeoElement1(Nothing, New System.EventArgs())
        Call frm1_pignon.frm1_pignon_Activated(Nothing, New System.EventArgs())
        Call calcul_engrenage()


	End Sub


    'UPGRADE_WARNING: Event mnuFileClose.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub mnuFileClose(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonFichierFermer.Click

        '******* OPTION FERMER (nouveau denture )******************
        'New fichier.
        Call mnuFileNew(Nothing, New System.EventArgs())
        TabControlMenu1.SelectedIndex = 1

    End Sub


    'UPGRADE_WARNING: Event mnuFileSave.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileSave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonAccueilEnregistrer.Click, ToolStripButtonFichierEnregistrer.Click, ToolStripButtonOutilsEnregistrer.Click
        ' *****  option enregistrer  ********************
        ' ***** sauvegarde du fichier ( avec le nom present en base  *****
        'On active la gestion d'erreur

        On Error Resume Next
        Dim fichier_save As String
        Dim TimeOuVert, timefinVert As Double
        '*** ancienne version avant 21158 **

        If type_version = 160459 Or type_version = 21158 Then
            ' An empty status label means there is no save path yet, as after mnuFileNew, so the
            ' user is asked for one.
            If ToolStripStatusLabel2.Text = "" Then
                Call mnuFileSaveAs(Nothing, New System.EventArgs())      'on active le sous programme save as s'il n'y a pas un nom definit
                Exit Sub
            End If
            fichier_save = ""                                                            'transfert du nom fichier complet dans valeur texte
            fichier_save = ToolStripStatusLabel2.Text
            '   *** ecriture du fichier **
            Call SaveFile_Fichier_complet_V6()
            ' SaveFile_Fichier_complet_V6 is called first; the copy then takes the temp file named
            ' with NoLogicielOuvert and copies it to the chosen path, overwriting any file there.
            FileCopy(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp", fichier_save)
            Dialog5.Show()
            Dialog5.affichage_texte_2055.Visible = False
            Dialog5.BringToFront()
            Dialog5.Refresh()
            TimeOuVert = VB.Timer
            ' Eleven steps (0, 10 … 100) of about 0.1 s each, so the progress window stays for
            ' roughly 1.1 s. This wait is on the UI thread, so Refresh is needed for each
            ' step to paint.
            For i = 0 To 100 Step 10
                TimeOuVert = VB.Timer
                timefinVert = TimeOuVert + 0.1

                Do While VB.Timer < timefinVert And VB.Timer >= TimeOuVert
                    System.Threading.Thread.Sleep(10)
                    '---attente----

                Loop
                Dialog5.ProgressBar1.Value = i
                Dialog5.Refresh()
            Next
            Dialog5.Close()

            '*** Affichage ONGLET reducteur ********
            TabControlMenu1.SelectedIndex = 1
        Else
            'version d'essay sans sauvegarde
            message = texte_objets(6080)
            MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Exit Sub
        End If

	End Sub


    'UPGRADE_WARNING: Event mnuFileSaveAs.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileSaveAs(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonFichierEnregistrerSous.Click
        ' *****  option enregistrer sou  ********************
        'On active la gestion d'erreur
        On Error Resume Next
        Dim texte_file As String

        '*** remise a non des variables ****
        '*** ancienne version avant 21158 **
        If type_version = 160459 Or type_version = 21158 Then
            SaveFileDialog0.Filter = "Fichiers denture (*.gxp)|*.gxp|Tous fichiers (*.*)|*.*"
            If SaveFileDialog0.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                texte_file = ""
                texte_file = SaveFileDialog0.FileName
                '   *** ecriture du fichier  format MDT**
                Call SaveFile_Fichier_complet_V6()
                FileCopy(My.Application.Info.DirectoryPath & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp", texte_file)
                For i = Len(texte_file) To 1 Step -1
                    FileOuvert = Mid(texte_file, i, 1)
                    If FileOuvert = "\" Or FileOuvert = System.IO.Path.DirectorySeparatorChar Then
                        FileOuvert = Mid(texte_file, i + 1, Len(texte_file) - i)
                        Exit For
                    End If
                Next i
                ' From here on, Save writes to this path without asking.
                ToolStripStatusLabel2.Text = texte_file
                Me.Text = FileOuvert & " - " & titre_logiciel
            End If
            '*** Affichage ONGLET reducteur ********
            TabControlMenu1.SelectedIndex = 1
        Else
            'version d'essay sans sauvegarde
            message = texte_objets(6080)
            MsgBox(message, MsgBoxStyle.Information, titre_logiciel)
            Exit Sub

        End If


	End Sub

	'***** met a jour le formulaire    *******
	Public Sub mnuFileReference()
		'----------------------------------------------------------
		frm_reference.Check1.Visible = False
		frm_reference.Check2.Visible = False
		frm_reference.Check3.Visible = False
		frm_reference.Check4.Visible = False
		frm_reference.Check5.Visible = False
		frm_reference.Check6.Visible = False
		frm_reference.Check7.Visible = False
		frm_reference.Check8.Visible = False
		frm_reference.Check9.Visible = False
		frm_reference.Check10.Visible = False
		frm_reference.affichage_texte_0.Visible = False
		frm_reference.company_Name.Visible = False
		frm_reference.company_Logo.Visible = False
		frm_reference.affichage_texte_6282.Visible = False
		frm_reference.affichage_texte_6284.Visible = False
		frm_reference.BringToFront()

	End Sub

	' ******** Ouvre la page PAYS ******************
	'UPGRADE_WARNING: Event mnuFileOptions.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileOptions(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonFichierOptions.Click


        ' Set before its window is made: set in its Load, Mono made the window again and pages 2 to 4
        ' (Panel2 to Panel4) stayed in an earlier one, so they showed blank.
        frm_option.MdiParent = Me
        frm_option.Show()
        frm_option.BringToFront()

	End Sub

	' ******* OPTION A propos de ******************
	'UPGRADE_WARNING: Event mnuFileApropos.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileApropos(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonFichierA_Propos.Click


        frm_a_propos.Show()

	End Sub

	'UPGRADE_WARNING: Event mnuFileExit.Click may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Public Sub mnuFileExit(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButtonFichierQuitter.Click

        '****** quiter le programme *****
        FileOuvert = My.Application.Info.DirectoryPath & "\DOCS\fileopen.txt"

        ' If the counter file is missing, message 6245 is shown but the application still exits.
        If Dir(FileOuvert, 0) = "" Then
            message = texte_objets(6245)
            MsgBox(message, MsgBoxStyle.Critical, titre_logiciel)
        Else
            'attribution d'un numero de fichier 
            F = FreeFile()
            '---Ouverture du fichier de ressource
            FileOpen(F, FileOuvert, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
            ' The first field is read and discarded; only the second holds the open-instance
            ' count.
            Input(F, valeur)
            Input(F, NoLogicielOuvert)
            '---Fermeture du fichier de ressource
            FileClose(F)
            '--- enleve 1 nombre de fichier ouvert ****
            NoLogicielOuvert = NoLogicielOuvert - 1
            ' The count never goes below 0, even if more exits than starts were recorded.
            If NoLogicielOuvert < 0 Then NoLogicielOuvert = 0
            '---Ouverture du fichier 
            FileOpen(F, FileOuvert, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
            ' The header line is written back before the count so the next read finds the count in
            ' the second field again.
            WriteLine(F, "Fichier SelleLia V6 - Ne pas modifier")
            WriteLine(F, NoLogicielOuvert)
            '---Fermeture du fichier de ressource
            FileClose(F)
        End If
        ' This runs on both branches, so leaving never depends on the counter file.
        Application.Exit()

	End Sub

End Class
