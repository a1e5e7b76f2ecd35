Partial Module fichiers
    Dim F1 As Short
    Dim debut_cel1, fin_cel1 As Object
    Dim debut_cel2, fin_cel2 As Object
    Dim debut_cel3, fin_cel3 As Object
    Dim debut_cel4, fin_cel4 As Object
    Dim debut_cel5, fin_cel5 As Object
    Dim debut_cel6, fin_cel6 As Object
    Dim NoItem As Integer

    ''' <summary>
    ''' Loads the settings saved in DOCS\DENTURE.INI next to the executable into global variables
    ''' and into controls on frm_option, frm_tolerance and MDIdenture. The file is read strictly in
    ''' sequence as label/value pairs. A label field goes into valeur and is ignored, then the value
    ''' field is read. Any missing or extra field shifts every later read, so the Input calls must
    ''' keep the exact order of the file.
    ''' </summary>
    Public Sub OpenFile_parametrage()
        ' Any runtime error during reading or conversion jumps to erreur. That handler closes the
        ' file and shows a warning.
        On Error GoTo erreur
        FileINI = My.Application.Info.DirectoryPath & "\DOCS\DENTURE.INI"
        ' Dir returns an empty string when the file is absent. The text at index 6240 is then
        ' shown and nothing is loaded, so every setting keeps its current value.
        If Dir(FileINI) = "" Then
            message = texte_objets(6240)
            MsgBox(message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, titre_logiciel)
            Exit Sub
        End If
        ' FreeFile supplies an unused file number. F is shared by the later Input, FileClose and
        ' error-handler lines.
        F = FreeFile()
        FileOpen(F, FileINI, OpenMode.Input)
        ' Each label field is read into valeur only to advance past it. The next Input reads the
        ' real value.
        Input(F, valeur) ' type version
        Input(F, type_version)
        Input(F, valeur) ' entreprise
        Input(F, nom_entreprise)
        Input(F, valeur) ' langue
        Input(F, langue)
        Input(F, valeur) ' type modele
        Input(F, type_modele)
        Input(F, valeur) ' compteur demo
        Input(F, nb_utilisation_demo)
        Input(F, valeur) ' date limite demo
        Input(F, date_limite_exploitation)
        Input(F, valeur) ' basic / expert
        Input(F, valeur)
        ' A value matching neither keyword leaves basic_expert unchanged.
        If valeur = "basic" Then basic_expert = False
        If valeur = "expert" Then basic_expert = True
        Input(F, valeur) ' calcul default
        Input(F, valeur)
        ' Each default-calculation checkbox uses an "auto" or "manu" keyword. Any other text
        ' leaves the box as it was.
        If valeur = "calcul da1 auto" Then frm_option.OptionCalculDefautDa1.CheckState = CheckState.Checked
        If valeur = "calcul da1 manu" Then frm_option.OptionCalculDefautDa1.CheckState = CheckState.Unchecked
        ' Label field for the df1 default, skipped like the other labels.
        Input(F, valeur)
        Input(F, valeur)
        If valeur = "calcul df1 auto" Then frm_option.OptionCalculDefautDf1.CheckState = CheckState.Checked
        If valeur = "calcul df1 manu" Then frm_option.OptionCalculDefautDf1.CheckState = CheckState.Unchecked
        Input(F, valeur)
        Input(F, valeur)
        If valeur = "calcul rf1 auto" Then frm_option.OptionCalculDefautRf1.CheckState = CheckState.Checked
        If valeur = "calcul rf1 manu" Then frm_option.OptionCalculDefautRf1.CheckState = CheckState.Unchecked
        Input(F, valeur)
        Input(F, valeur)
        If valeur = "calcul da2 auto" Then frm_option.OptionCalculDefautDa2.CheckState = CheckState.Checked
        If valeur = "calcul da2 manu" Then frm_option.OptionCalculDefautDa2.CheckState = CheckState.Unchecked
        Input(F, valeur)
        Input(F, valeur)
        If valeur = "calcul df2 auto" Then frm_option.OptionCalculDefautDf2.CheckState = CheckState.Checked
        If valeur = "calcul df2 manu" Then frm_option.OptionCalculDefautDf2.CheckState = CheckState.Unchecked
        Input(F, valeur)
        Input(F, valeur)
        If valeur = "calcul rf2 auto" Then frm_option.OptionCalculDefautRf2.CheckState = CheckState.Checked
        If valeur = "calcul rf2 manu" Then frm_option.OptionCalculDefautRf2.CheckState = CheckState.Unchecked
        Input(F, valeur) ' increment
        Input(F, valeur)
        ' Increment and scale are copied as raw text into the option fields, without checking.
        frm_option.OptionIncrAngle.Text = valeur
        Input(F, valeur) ' echelle
        Input(F, valeur)
        frm_option.OptionEchelleInitiale.Text = valeur
        Input(F, valeur) ' criteres matiere
        Input(F, valeur)
        ' The material choice sets a radio button on both the option form and the tolerance form,
        ' so the two forms agree.
        If valeur = "plastic" Then
            frm_option.OptionCalculMatierePlastique.Checked = True
            frm_tolerance.RadioButton2_1.Checked = True
        End If
        If valeur = "metal" Then
            frm_option.OptionCalculMatiereMetal.Checked = True
            frm_tolerance.RadioButton2_2.Checked = True
        End If
        Input(F, valeur)
        ' The logo path is stored exactly as written in the file.
        Input(F, fileCompanyLogo)

        Input(F, valeur)
        Input(F, valeur)
        If valeur = "normal" Then frm_option.OptionAfficherPleinEcran.CheckState = CheckState.Unchecked
        If valeur = "maximized" Then frm_option.OptionAfficherPleinEcran.CheckState = CheckState.Checked
        Input(F, valeur)
        Input(F, valeur)
        ' The mapping is inverted: "YES" unchecks the box and "NO" checks it. The keyword itself
        ' is also stored in MsgChangementEtage.
        If valeur = "MsgChangementEtageYES" Then
            frm_option.OptionMsgChangementEtage.CheckState = CheckState.Unchecked
            MsgChangementEtage = "MsgChangementEtageYES"
        End If
        If valeur = "MsgChangementEtageNO" Then
            frm_option.OptionMsgChangementEtage.CheckState = CheckState.Checked
            MsgChangementEtage = "MsgChangementEtageNO"
        End If
        Input(F, valeur)
        Input(F, valeur)
        ' NbDentsTraceDXF becomes "1" or "all". Any other keyword leaves both the radio button and
        ' the variable unchanged.
        If valeur = "DXF 1Dent" Then
            frm_option.OptionExportDxf1Dent.Checked = True
            NbDentsTraceDXF = "1"
        End If
        If valeur = "DXF Toutes Dent" Then
            frm_option.OptionExportDxfToutesDent.Checked = True
            NbDentsTraceDXF = "all"
        End If
        Input(F, valeur)
        Input(F, valeur)
        frm_option.OptionExportDxfNbPoints.Text = valeur
        ' Val reads the leading number of the text box, so "200" gives 200 and non-numeric text
        ' gives 0.
        NbPointsTraceDXF = Val(frm_option.OptionExportDxfNbPoints.Text)
        ' taille ecran
        Input(F, valeur)
        Input(F, valeur)
        frm_option.aff_taille_ecran.Text = valeur
        MDIdenture.ToolStripComboBox_TailleEcran.Text = valeur
        ' Only the width part of the resolution is kept. For example, "2560 x 1440" gives 2560. An
        ' unlisted string such as "1600 x 1200" falls to Case Else and gives 1920.
        Select Case valeur
            Case "7680 x 4320" : taille_ecran = 7680
            Case "5120 x 2880" : taille_ecran = 5120
            Case "3840 x 2160" : taille_ecran = 3840

            Case "3440 x 1440" : taille_ecran = 3440
            Case "2560 x 1600" : taille_ecran = 2560
            Case "2560 x 1080" : taille_ecran = 2560
            Case "2560 x 1440" : taille_ecran = 2560
            Case "1920 x 1080" : taille_ecran = 1920
            Case "1920 x 1200" : taille_ecran = 1920
            Case "1680 x 1050" : taille_ecran = 1680
            Case "1600 x 900" : taille_ecran = 1600
            Case "1440 x 900" : taille_ecran = 1440
            Case "1400 x 1050" : taille_ecran = 1400
            Case "1366 x 768" : taille_ecran = 1366
            Case "1360 x 768" : taille_ecran = 1360
            Case "1280 x 1024" : taille_ecran = 1280
            Case "1280 x 960" : taille_ecran = 1280
            Case "1280 x 800" : taille_ecran = 1280
            Case "1280 x 768" : taille_ecran = 1280
            Case "1280 x 720" : taille_ecran = 1280
            Case "1280 x 600" : taille_ecran = 1280
            Case "1152 x 864" : taille_ecran = 1152
            Case "1024 x 768" : taille_ecran = 1024
            Case Else : taille_ecran = 1920
        End Select
        ' The file is closed on success, and Exit Sub stops execution from falling into the
        ' handler below.
        FileClose(F)
        Exit Sub
erreur:
        ' The handler releases the file number and shows the text at index 6200 with the fixed
        ' suffix " error 510". Settings read before the error stay applied.
        FileClose(F)
        message = texte_objets(6200)
        MsgBox(message & " error 510", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, titre_logiciel)
    End Sub

End Module
