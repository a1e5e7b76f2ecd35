' Options dialog that shows one of four stacked panels at a time, chosen from a toolbar, and fills
' every caption from the texte_objets text table. On load it calls OpenFile_parametrage before the
' captions are set. Each activation refreshes the company name and logo from the globals
' nom_entreprise and fileCompanyLogo. The OK button copies control values into globals and into
' controls on frm1_pignon, frm2_roue, frm_tracage and frm_tolerance, then calls
' SaveFile_parametrage and closes. Another button resets the controls to defaults after the user
' confirms.
Option Strict Off
Option Explicit On

Partial Friend Class frm_option
	Inherits System.Windows.Forms.Form

    Private Sub frm_config_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.Icon = MDIdenture.Icon

        Me.StartPosition = FormStartPosition.CenterScreen

        ' All four panels sit at Panel1's position, so only their Visible flags decide which page
        ' is showing.
        Me.Panel2.Left = Me.Panel1.Left
        Me.Panel3.Left = Me.Panel1.Left
        Me.Panel4.Left = Me.Panel1.Left

        Me.Panel2.Top = Me.Panel1.Top
        Me.Panel3.Top = Me.Panel1.Top
        Me.Panel4.Top = Me.Panel1.Top

        Me.Panel1.Visible = True
        Me.Panel2.Visible = False
        Me.Panel3.Visible = False
        Me.Panel4.Visible = False

        ' Orange marks the active page's button; choix_option keeps the same convention when the
        ' page changes.
        Me.ToolStripButton1.BackColor = Color.Orange

        OpenFile_parametrage()

        affichage_texte()

    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, so name and logo are reloaded from the globals every
    ''' time; On Error Resume Next means an unreadable or missing image leaves the previous picture
    ''' without any message.
    ''' </summary>
    Private Sub frm_config_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        On Error Resume Next

        MDIdenture.clean_affichage_info(Nothing, New System.EventArgs())

        company_Name.Text = nom_entreprise
        ' An empty path falls back to the blank bitmap in the DOCS folder beside the executable;
        ' the global itself is overwritten, so the fallback then persists.
        If fileCompanyLogo = "" Then
            fileCompanyLogo = My.Application.Info.DirectoryPath & "\DOCS\company_logo_vide.bmp"
        End If

        '   Logo entreprise :
        company_Logo.Image = Image.FromFile(Replace(fileCompanyLogo, "\", System.IO.Path.DirectorySeparatorChar))
        company_logo_file.Text = fileCompanyLogo

    End Sub

    ''' <summary>
    ''' Each label is named after the texte_objets index it shows; under On Error Resume Next a
    ''' missing entry skips only that one assignment.
    ''' </summary>
    Public Sub affichage_texte()
        On Error Resume Next

        Me.Text = texte_objets(1610)

        ToolStripButton1.Text = texte_objets(4890)
        ToolStripButton2.Text = texte_objets(3094)
        ToolStripButton3.Text = texte_objets(2090)
        ToolStripButton4.Text = texte_objets(1806)
        ToolStripButton5.Text = texte_objets(2066)

        Button1.Text = texte_objets(2010)
        Button2.Text = texte_objets(2020)
        Button3.Text = texte_objets(1064)
        Button4.Text = texte_objets(2067)

        affichage_texte_4890.Text = texte_objets(4890)
        affichage_texte_4880.Text = texte_objets(4880)
        affichage_texte_6282.Text = texte_objets(6282)
        affichage_texte_6284.Text = texte_objets(6284)
        affichage_texte_1714.Text = texte_objets(1714)
        affichage_texte_1200.Text = texte_objets(1200)
        affichage_texte_1066.Text = texte_objets(1066)
        affichage_texte_1870.Text = texte_objets(1870)

        affichage_texte_3094.Text = texte_objets(3094)
        affichage_texte_4910.Text = texte_objets(4910)
        affichage_texte_1216.Text = texte_objets(1216)
        affichage_texte_1221.Text = texte_objets(1221)
        affichage_texte_4900.Text = texte_objets(4900)

        affichage_texte_2090.Text = texte_objets(2090)
        affichage_texte_2120.Text = texte_objets(2120)
        affichage_texte_2150.Text = texte_objets(2150)
        affichage_texte_2140.Text = texte_objets(2140)
        affichage_texte_2170.Text = texte_objets(2170)

        affichage_texte_1806.Text = texte_objets(1806)
        affichage_texte_1805.Text = texte_objets(1805)
        affichage_texte_1835.Text = texte_objets(1835)


        OptionAffichageExpert.Text = texte_objets(2261)
        OptionAffichageBasic.Text = texte_objets(2260)
        OptionAfficherPleinEcran.Text = texte_objets(4870)
        OptionMsgChangementEtage.Text = texte_objets(4860)

        OptionCalculDefautDa1.Text = texte_objets(3089)
        OptionCalculDefautDf1.Text = texte_objets(3090)
        OptionCalculDefautRf1.Text = texte_objets(3091)

        ' The wheel checkboxes reuse the pinion captions 3089 to 3091, so both groups read the
        ' same.
        OptionCalculDefautDa2.Text = texte_objets(3089)
        OptionCalculDefautDf2.Text = texte_objets(3090)
        OptionCalculDefautRf2.Text = texte_objets(3091)

        OptionCalculMatierePlastique.Text = texte_objets(3974)
        OptionCalculMatiereMetal.Text = texte_objets(3975)

        OptionExportDxf1Dent.Text = texte_objets(1833)
        OptionExportDxfToutesDent.Text = texte_objets(1834)

    End Sub


    ''' <summary>
    ''' Shared by ToolStripButton1 to 4 only: it hides every panel and clears every highlight, then
    ''' matches the late-bound sender.name, for example ToolStripButton3 shows Panel3 and colours
    ''' that button orange.
    ''' </summary>
    Private Sub choix_option(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click, ToolStripButton2.Click, ToolStripButton3.Click, ToolStripButton4.Click

        Me.Panel1.Visible = False
        Me.Panel2.Visible = False
        Me.Panel3.Visible = False
        Me.Panel4.Visible = False

        ToolStripButton1.BackColor = Color.Transparent
        ToolStripButton2.BackColor = Color.Transparent
        ToolStripButton3.BackColor = Color.Transparent
        ToolStripButton4.BackColor = Color.Transparent

        Dim button_selected = sender.name

        If button_selected = ToolStripButton1.Name Then
            Me.Panel1.Visible = True
            ToolStripButton1.BackColor = Color.Orange

        ElseIf button_selected = ToolStripButton2.Name Then
            Me.Panel2.Visible = True
            ToolStripButton2.BackColor = Color.Orange

        ElseIf button_selected = ToolStripButton3.Name Then
            Me.Panel3.Visible = True
            ToolStripButton3.BackColor = Color.Orange

        ElseIf button_selected = ToolStripButton4.Name Then
            Me.Panel4.Visible = True
            ToolStripButton4.BackColor = Color.Orange

        End If

    End Sub

    ''' <summary>
    ''' Each radio pair only writes its global when one of its buttons is checked; if neither is
    ''' checked, the earlier value of langue or basic_expert is kept.
    ''' </summary>
    Public Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click

        nom_entreprise = Me.company_Name.Text

        If Me.OptionLangueFrancais.Checked = True Then
            langue = 1000
        End If
        If Me.OptionLangueAnglais.Checked = True Then
            langue = 2000
        End If

        If Me.OptionAffichageExpert.Checked = True Then
            basic_expert = True
        End If
        If Me.OptionAffichageBasic.Checked = True Then
            basic_expert = False
        End If


        ' Only the Rf checkboxes are pushed to the other forms, as a CheckState copied unchanged.
        frm1_pignon.Check0.CheckState = Me.OptionCalculDefautRf1.CheckState
        frm2_roue.Check0.CheckState = Me.OptionCalculDefautRf2.CheckState

        ' The text is passed through as typed, with no numeric check at this point.
        frm_tracage.increment_base_angle.Text = Me.OptionIncrAngle.Text
        frm_tracage.echelle_initiale.Text = Me.OptionEchelleInitiale.Text

        If Me.OptionCalculMatierePlastique.Checked = True Then
            frm_tolerance.RadioButton2_1.Checked = True
        End If

        If Me.OptionCalculMatiereMetal.Checked = True Then
            frm_tolerance.RadioButton2_2.Checked = True
        End If

        ' NbDentsTraceDXF holds a string, either "1" or "all", not a count.
        If OptionExportDxf1Dent.Checked = True Then
            NbDentsTraceDXF = "1"
        End If
        If OptionExportDxfToutesDent.Checked = True Then
            NbDentsTraceDXF = "all"
        End If
        ' Val reads the leading number with '.' as the decimal separator whatever the culture, so
        ' "24" gives 24, "24pts" gives 24 and "abc" gives 0.
        NbPointsTraceDXF = Val(OptionExportDxfNbPoints.Text)

        ' Saving comes after every global has been set, so the file holds the values just applied.
        SaveFile_parametrage()

        Me.Close()

    End Sub
	
	''' <summary>
	''' Closes without touching any global and without calling SaveFile_parametrage.
	''' </summary>
	Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
        Me.Close()
	End Sub

    ''' <summary>
    ''' Reset handler for ToolStripButton5; a reply of 7 (No) leaves everything as it was.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        On Error Resume Next

        Message = texte_objets(6270)
        reponse = MsgBox(Message, MsgBoxStyle.YesNo, titre_logiciel)
        If reponse = 7 Then Exit Sub

        ' Apart from the logo, only controls change here; the defaults reach the globals and the
        ' file only if OK is pressed afterwards.
        Me.company_Name.Text = "votre nom et adresse de l'entreprise - your company name and address"

        Me.OptionLangueFrancais.Checked = True
        Me.OptionAffichageExpert.Checked = True
        Me.OptionCalculMatiereMetal.Checked = True

        Me.OptionCalculDefautDa1.CheckState = CheckState.Checked
        Me.OptionCalculDefautDf1.CheckState = CheckState.Checked
        Me.OptionCalculDefautRf1.CheckState = CheckState.Unchecked
        Me.OptionCalculDefautDa2.CheckState = CheckState.Checked
        Me.OptionCalculDefautDf2.CheckState = CheckState.Checked
        Me.OptionCalculDefautRf2.CheckState = CheckState.Unchecked

        Me.OptionIncrAngle.Text = "0.5"
        Me.OptionEchelleInitiale.Text = "20"
        Me.OptionExportDxfNbPoints.Text = "24"

        ' Unlike the other defaults, the fileCompanyLogo global changes at once, so closing with
        ' Cancel afterwards still keeps the blank logo path.
        fileCompanyLogo = My.Application.Info.DirectoryPath & "\DOCS\company_logo_vide.bmp"
        Me.company_logo_file.Text = fileCompanyLogo
        company_Logo.Image = Image.FromFile(Replace(fileCompanyLogo, "\", System.IO.Path.DirectorySeparatorChar))

        OptionAfficherPleinEcran.CheckState = CheckState.Checked
        OptionMsgChangementEtage.CheckState = CheckState.Unchecked

    End Sub

    ''' <summary>
    ''' Opens the text file virgule.txt from DOCS in frm_information through the shared FileFichier
    ''' global.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        FileFichier = My.Application.Info.DirectoryPath & "\DOCS\virgule.txt"
        frm_information.affichage_fichier(FileFichier, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Borrows MDIdenture's file dialog and limits it to .bmp files; if the dialog is cancelled,
    ''' nothing changes.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next

        MDIdenture.OpenFileDialog0.Filter = "Fichiers denture (*.bmp)|*.bmp"
        MDIdenture.OpenFileDialog0.FilterIndex = 1
        If (MDIdenture.OpenFileDialog0.ShowDialog(Me) = DialogResult.OK) Then
            ' The global and the text box are set before the image loads, so a file that fails to
            ' load still keeps its path while the old picture stays.
            fileCompanyLogo = MDIdenture.OpenFileDialog0.FileName

            '   Logo entreprise :
            company_logo_file.Text = fileCompanyLogo
            ' Backslashes become the platform separator, which changes nothing on Windows.
            company_Logo.Image = Image.FromFile(Replace(fileCompanyLogo, "\", System.IO.Path.DirectorySeparatorChar))

        End If
    End Sub
End Class
