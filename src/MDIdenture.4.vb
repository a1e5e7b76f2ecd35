Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Threading
Imports System.Globalization

Partial Public Class MDIdenture
#Disable Warning BC42105 ' Function does not return a value on all code paths
#Disable Warning BC42105 ' Function does not return a value on all code paths
#Disable Warning BC42105 ' Function does not return a value on all code paths
#Disable Warning BC42105 ' Function does not return a value on all code paths
        Inherits System.Windows.Forms.Form

    ''--------------------------------------------------------------------------------------------------------------
    ''--------------------------------------------------------------------------------------------------------------
    Public Sub MDIdenture_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ok As Boolean = True

        ' Number-to-text conversions use this culture, so they produce a '.' that Val can read
        ' back. The separator check further down relies on this.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")

        '-----------------------------------------------------------
        ' ouverture du fichier des paramètres du logiciel
        '-----------------------------------------------------------
        Me.MinimumSize = New System.Drawing.Size(1400, 850)

        OpenFile_parametrage()

        ' A language of 0 means none is stored yet, so the dialog asks for one. If it is still 0
        ' after the dialog, 2000 is used. The company name is then set to its placeholder.
        If langue = 0 Then
            Dialog1.ShowDialog()
            Dialog1.Dispose()
            If langue = 0 Then langue = 2000
            nom_entreprise = "votre nom d'entreprise - your company name"
            fileCompanyLogo = My.Application.Info.DirectoryPath & "\DOCS\company_logo_vide.bmp"
            frm_option.company_logo_file.Text = ""
            fileCompanyLogo = ""
        End If

        ' Only 1000 and 2000 are handled. Any other value leaves the language menu checks as
        ' designed.
        Select Case langue

            Case 1000
                ToolStripDropDownButtonOutilLangueFR.Checked = True
                ToolStripDropDownButtonOutilLangueEN.Checked = False
                frm_option.OptionLangueFrancais.Checked = True

            Case 2000
                ToolStripDropDownButtonOutilLangueFR.Checked = False
                ToolStripDropDownButtonOutilLangueEN.Checked = True
                frm_option.OptionLangueAnglais.Checked = True
        End Select

        Select Case basic_expert
            Case False
                ToolStripSplitButton1.Image = My.Resources.BTN_BASIC
                ToolStripMenuItem1.Checked = True
                ToolStripMenuItem2.Checked = False
                frm_option.OptionAffichageBasic.Checked = True

            Case True
                ToolStripSplitButton1.Image = My.Resources.BTN_EXPERT
                ToolStripMenuItem1.Checked = False
                ToolStripMenuItem2.Checked = True
                frm_option.OptionAffichageExpert.Checked = True

        End Select

        frm1_pignon.Check0.CheckState = frm_option.OptionCalculDefautRf1.CheckState
        frm2_roue.Check0.CheckState = frm_option.OptionCalculDefautRf2.CheckState
        '---------------------------------------------------------------------------------------------------
        ' Ajout du 02/09/2021
        frm_tracage.increment_base_angle.Text = frm_option.OptionIncrAngle.Text
        frm_tracage.echelle_initiale.Text = frm_option.OptionEchelleInitiale.Text
        '---------------------------------------------------------------------------------------------------
        ' forcage de la taille de la fenetre principal affichée
        '---------------------------------------------------------------------------------------------------

        Select Case type_modele

            ' Only SM6 and GE6 get a title, icon and about background here. Any other model keeps
            ' the designer values until the validity check on Shown ends the program.
            Case "SM6"
                Select Case langue

                    Case 1000
                        titre_logiciel = My.Resources.titre11
                    Case 2000
                        titre_logiciel = My.Resources.titre12

                End Select

                Me.Text = titre_logiciel

                Me.Icon = My.Resources.ico101
                frm_a_propos.BackgroundImage = My.Resources.FOND1
                frm_a_propos.Image_icone1.Visible = True
                frm_a_propos.affichage_texte_2.Text = "Création Paul Martin"

            Case "GE6"
                Select Case langue

                    Case 1000
                        titre_logiciel = My.Resources.titre21
                    Case 2000
                        titre_logiciel = My.Resources.titre22

                End Select

                Me.Text = titre_logiciel
                Me.Icon = My.Resources.ico102
                frm_a_propos.BackgroundImage = My.Resources.FOND2
                frm_information.CheckBox51.Visible = False
                frm_information.CheckBox52.Visible = False
                frm_information.CheckBox53.Visible = False

                ' The GE6 edition hides every mould entry in the menus, the reports and the DXF
                ' export.
                ToolStripSeparator_07.Visible = False
                ToolStripMenuAccueilTraceMoule1.Visible = False
                ToolStripMenuAccueilTraceMoule2.Visible = False
                ToolStripMenuAccueilTraceMoule3.Visible = False
                ToolStripMenuOutilsMoule.Visible = False

                ToolStripMenuRapport5.Visible = False
                ToolStripMenuExportMouleDXF.Visible = False

                LogoLogiciel11.BackgroundImage = My.Resources.logo_logiciel
                LogoLogiciel21.BackgroundImage = LogoLogiciel11.BackgroundImage
                LogoLogiciel31.BackgroundImage = LogoLogiciel11.BackgroundImage
                LogoLogiciel41.BackgroundImage = LogoLogiciel11.BackgroundImage
        End Select

        ' Saving here stores the language chosen on a first run before anything else can fail.
        SaveFile_parametrage()

        ' Val always reads '.' as the decimal separator, while assigning the Double back to Text
        ' uses the current culture. The check passes only when the box's text reads as 10.4,
        ' giving 2.6. If a comma culture were in effect, "2,6" would read back as 2 and message
        ' 6050 would show.
        test_virgule.Text = Val(test_virgule.Text) / 4
        If Val(test_virgule.Text) <> 2.6 Then
            message = texte_objets(6050)
            MsgBox(message, MsgBoxStyle.Critical, titre_logiciel)
        End If

        ' lecture de l'ouverture/fermeture
        index_calcul_boucle = 2
        ' Launch counter file: the first value is read and not used, and the second is the count.
        ' The file is rewritten with a header line and the count plus one, for example 41 becomes
        ' 42. A missing file only shows a warning, and start-up continues.
        FileOuvert = My.Application.Info.DirectoryPath & "\DOCS\fileopen.txt"
        If Dir$(FileOuvert) = "" Then
            message = texte_objets(6245)
            MsgBox(message, MsgBoxStyle.Critical, titre_logiciel)
        Else
            F = FreeFile()
            ' Ouvre le fichier en mode Entrée.
            FileOpen(F, FileOuvert, OpenMode.Input)
            Input(F, valeur)
            Input(F, NoLogicielOuvert)
            ' Ferme le fichier.
            FileClose(F)

            NoLogicielOuvert = NoLogicielOuvert + 1
            ' ouverture du fichier.
            FileOpen(F, FileOuvert, OpenMode.Output)

            WriteLine(F, "Fichier SelleLia V6 - Ne pas modifier")
            WriteLine(F, NoLogicielOuvert)

            ' Ferme le fichier.
            FileClose(F)
        End If

        ' The about window serves as a borderless splash, without its panel, while loading. Its
        ' border and panel are restored once loading ends.
        frm_a_propos.Panel1.Visible = False
        frm_a_propos.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        frm_a_propos.Show()

        ' Kept minimized while the project loads and the forms are built. The final state is
        ' chosen from the options later.
        Me.WindowState = FormWindowState.Minimized

        Dim fichier As String = ""

        fichier = My.Application.Info.DirectoryPath & "\DOCS\startfile.gxp"
        ' The default project is loaded before the texts, colours, menus and buttons are set, so
        ' those routines see its data.
        OpenFile_Fichier_complet_V6(fichier)

        initialise_textes_objets()

        affichage_couleurs_tracage()
        affichage_menu()
        affichage_boutons()
        affichage_tout_textes()

        ' Mono lays out only the visible children of a panel, and takes each child's distance to the
        ' right edge again from where it stands whenever the panel's window is shown: a box anchored
        ' to the right and hidden while its window was resized stayed there (the helix angle beyond
        ' the window's edge). Each such box of the element windows is put back, when shown, at the
        ' designer's distance from the right edge, measured here before the windows are resized.
        For Each fenetre As Form In {frm1_pignon, frm2_roue, frm3_roue}
            For Each c As Control In fenetre.Controls("Panel1").Controls
                Dim marge As Integer = c.Parent.ClientSize.Width - c.Right
                If c.Anchor = (AnchorStyles.Top Or AnchorStyles.Right) Then AddHandler c.VisibleChanged, Sub() c.Left = c.Parent.ClientSize.Width - marge - c.Width
            Next
        Next

        ' Each window takes its MDI parent before its window is made: set in its Load, Mono made the
        ' window again and left the first one registered to the form and standing under the others;
        ' after a close it received the mouse and raised ObjectDisposedException.
        For Each fenetre As Form In {frm_reducteur, frm0_carter, frm3_roue, frm_tolerance, frm_tracage, frm_information, frm_controle, frm_analyse, frm_reference}
            fenetre.MdiParent = Me
        Next

        ' afichage des formulaires, apres remplissage des données
        frm_reducteur.Show()
        frm_reducteur.Dock = DockStyle.Fill

        frm0_carter.Show()
        frm0_carter.Dock = DockStyle.Fill
        frm1_pignon.Show()
        frm1_pignon.Dock = DockStyle.Fill
        frm2_roue.Show()
        frm2_roue.Dock = DockStyle.Fill
        frm3_roue.Show()
        frm3_roue.Dock = DockStyle.Fill

        frm_tolerance.Show()
        frm_tolerance.Dock = DockStyle.Fill
        frm_resistance.Show()
        frm_resistance.Dock = DockStyle.Fill
        frm_tracage.Show()
        frm_tracage.Dock = DockStyle.Fill
        frm_information.Show()
        frm_information.Dock = DockStyle.Fill

        frm_controle.Show()
        frm_controle.Dock = DockStyle.Fill

        frm_analyse.Show()
        frm_analyse.Dock = DockStyle.Fill
        frm_reference.Show()
        frm_reference.Dock = DockStyle.Fill

        ' Show then Hide runs the form's Load without leaving it visible.
        frm_outils_divers.Show()
        frm_outils_divers.Hide()

        ' Under Mono a child's window is only made when it first paints, after Load, and each one
        ' made is activated, so the last shown would end in front. Making them here, in the order
        ' shown, leaves the front to the window that the stage selection below brings forward.
        For Each enfant As Form In Me.MdiChildren
            Dim fenetre_enfant As IntPtr = enfant.Handle
        Next
        ' The windows shown later take their MDI parent here, after that loop, so that their window is
        ' not made now, hidden, and is not made twice when they are shown (see above).
        For Each fenetre As Form In {frm_aide_definition, frm_matiere, frm_moule, frm_simulation}
            fenetre.MdiParent = Me
        Next


        TabControlMenu1.SelectedIndex = 1 ' fenetre par défaut

        ToolStripStatusLabel2.Text = ""

        Me.Text = titre_logiciel

        ' 80 + 250 + 20 = 350, matching the panel width that the resize margin calculation uses.
        TableLayoutPanel_001.Width = 350
        TableLayoutPanel_001.ColumnStyles(0).Width = 80
        TableLayoutPanel_001.ColumnStyles(1).Width = 250
        TableLayoutPanel_001.ColumnStyles(2).Width = 20

        Button000.Text = "<<"
        Label000.Image = My.Resources.fleche_gauche

        Button100.Image = Nothing
        Button200.Image = Nothing
        Button300.Image = Nothing
        Button400.Image = Nothing
        Button500.Image = Nothing
        Button600.Image = Nothing

        ' Every stage is selected once, then stage 1 again, so stage 1 ends as the current one.
        SelectionEngrenageParEtage(ToolStripMenuItem101, New System.EventArgs)
        SelectionEngrenageParEtage(ToolStripMenuItem201, New System.EventArgs)
        SelectionEngrenageParEtage(ToolStripMenuItem301, New System.EventArgs)
        SelectionEngrenageParEtage(ToolStripMenuItem401, New System.EventArgs)
        SelectionEngrenageParEtage(ToolStripMenuItem501, New System.EventArgs)
        SelectionEngrenageParEtage(ToolStripMenuItem601, New System.EventArgs)

        SelectionEngrenageParEtage(ToolStripMenuItem101, New System.EventArgs)

        ' Reset from 2, the value held during the file load and form set-up, before the gear is
        ' computed.
        index_calcul_boucle = 0
        calcul_engrenage()

        frm_tracage.data_element1()
        frm_tracage.data_element2()
        frm_tracage.tracage_profil_denture()

        If frm_option.OptionAfficherPleinEcran.CheckState = CheckState.Checked Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

        frm_a_propos.Close()
        frm_a_propos.Panel1.Visible = True
        frm_a_propos.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        ' Clearing the background means the edition image appears only on the splash, not when the
        ' about window is reopened.
        frm_a_propos.BackgroundImage = Nothing

        clean_affichage_info(Nothing, New EventArgs)

        ' Setting TopMost and then clearing it brings the window in front of others once without
        ' keeping it always on top.
        Me.ShowInTaskbar = True
        Me.TopMost = True

        Me.BringToFront()
        Me.Refresh()

        Me.TopMost = False

    End Sub
    ''' <summary>
    ''' The licence check runs only after Load has finished and the window is shown. Any End inside
    ''' it stops the process at once.
    ''' </summary>
    Private Sub MDIdenture_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ControleValiditeLogiciel()

    End Sub
    ''' <summary>
    ''' Closing the window goes through the same exit routine as the menu.
    ''' </summary>
    Private Sub MDIdenture_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        mnuFileExit(Nothing, New EventArgs)

    End Sub

    ''' <summary>
    ''' The right margin takes the width beyond 1400 plus the menu panel, capped at 100. With a 350
    ''' menu, a width of 1800 gives 50, and 1900 gives 100. Below 1750 the margin is hidden, and its
    ''' last width is kept.
    ''' </summary>
    Public Sub MDIdenture_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        Dim taille_minimum As Integer = 1400
        Dim largeur As Integer
        Dim largeur_menu As Integer = TableLayoutPanel_001.Width

        If Me.Width >= (taille_minimum + largeur_menu) Then
            largeur = Me.Width - (taille_minimum + largeur_menu)
            If largeur > 100 Then
                largeur = 100
            End If
            marge_droite_MDI.Width = largeur
            marge_droite_MDI.Visible = True
        End If

        If Me.Width < (taille_minimum + largeur_menu) Then
            marge_droite_MDI.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Ends the program unless the model and version allow use. Each refusal shows a message first.
    ''' Under Mono the message's box stays undisposed and owned by this window, so it is disposed before
    ''' End; finalized after End it lays this window out past the X connection (ObjectDisposedException).
    ''' </summary>
    Private Sub ControleValiditeLogiciel()
        '-----------------------------------------------------------------------
        ' test de validité de gestion de l'utilisateur
        '-----------------------------------------------------------------------

        Select Case type_modele
            Case "SM6"

                ' Whole days from now to the limit. A result of 0, on the limit day, already
                ' counts as expired.
                date_limite_utilisation = DateDiff(DateInterval.Day, Now(), date_limite_exploitation)

                If date_limite_utilisation <= 0 Then
                    message = "Vous avez un excellent logiciel, mais son droit d'exploitation n'est plus valide. Veuillez consulter Paul Martin  -  Bureau d'étude"
                    MsgBox(message, MsgBoxStyle.Critical, titre_logiciel)
                    ' The stored limit is replaced by a past date and saved, so later launches
                    ' stay expired.
                    date_limite_exploitation = #1/1/2000#
                    SaveFile_parametrage()
                    For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                    End
                End If

            Case "GE6"

                ' Version 160459 runs with no check, 21158 is limited by date, and any other value
                ' uses the launch counter.
                Select Case type_version
                    Case 160459

                    Case 21158

                        message = texte_objets(6120)
                        MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)

                        ' choix du titre du development
                        Select Case langue

                            Case 1000
                                titre_logiciel = My.Resources.titre21
                            Case 2000
                                titre_logiciel = My.Resources.titre22

                        End Select
                        ' affichage du titre dans la barre de menu
                        Me.Text = titre_logiciel & texte_objets(6025)

                        date_limite_utilisation = DateDiff(DateInterval.Day, Now(), date_limite_exploitation)

                        If date_limite_utilisation <= 0 Then
                            message = texte_objets(6100)
                            MsgBox(message, MsgBoxStyle.Critical, titre_logiciel)
                            ' initialisation du compte a une date échue
                            date_limite_exploitation = #1/1/2000#
                            SaveFile_parametrage()
                            For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                            End
                        End If

                    Case Else
                        ' choix du titre du development
                        Select Case langue

                            Case 1000
                                titre_logiciel = My.Resources.titre21
                            Case 2000
                                titre_logiciel = My.Resources.titre22

                        End Select
                        ' affichage du titre dans la barre de menu
                        Me.Text = titre_logiciel & texte_objets(6020)

                        ' The counter is lowered and saved before it is tested, so each launch
                        ' costs one. A stored 1 becomes 0 and the program ends.
                        nb_utilisation_demo = nb_utilisation_demo - 1
                        SaveFile_parametrage()

                        If nb_utilisation_demo <= 0 Then
                            message = texte_objets(6100)
                            MsgBox(message, MsgBoxStyle.Critical, titre_logiciel)
                            For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                            End
                        End If

                        message = texte_objets(6090)
                        MsgBox(message, MsgBoxStyle.Exclamation, titre_logiciel)

                End Select

            ' These models are refused outright, and each has its own error number in the message.
            Case "12345"
                message = texte_objets(6060)
                MsgBox(message & " error 94", MsgBoxStyle.Critical, titre_logiciel)
                For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                End

            Case "GE5"
                message = texte_objets(6060)
                MsgBox(message & " error 95", MsgBoxStyle.Critical, titre_logiciel)
                For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                End

            Case "SM5"
                message = texte_objets(6060)
                MsgBox(message & " error 96", MsgBoxStyle.Critical, titre_logiciel)
                For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                End

            Case Else
                message = texte_objets(6070)
                MsgBox(message & " error 97", MsgBoxStyle.Critical, titre_logiciel)
                For Each fenetre As Form In OwnedForms : fenetre.Dispose() : Next
                End

        End Select

    End Sub 'ControleValiditeLogiciel


End Class
