Imports System.IO

''' <summary>
''' Project files (.gxp): save, close, open again; a corrupt file and a cancelled Open; import of
''' the V4 files (.ext .int .gea .rvs .cre .con), each written here in the order its reader takes.
''' Save and Open run the routines their handlers call after the licence gate and the file dialog.
''' </summary>
Public Class ProjetsTests

    Private Shared ReadOnly Dossier_tmp As String = Path.Combine(Path.GetTempPath(), "selleLia_projets")

    ''' <summary>The save chain behind the 6080 gate of mnuFileSave/mnuFileSaveAs.</summary>
    Private Shared Sub Enregistrer(ByVal fichier As String)
        SaveFile_Fichier_complet_V6()
        FileCopy(Dossier() & "\DOCS\etage_all_" & NoLogicielOuvert & ".tmp", fichier)
    End Sub

    <Fact>
    Public Sub ProjetModifieEnregistreFermeRouvert()
        Demarrage.Demarrer()
        Directory.CreateDirectory(Dossier_tmp)
        Dim f1 As String = Path.Combine(Dossier_tmp, "boite.gxp")
        Dim f2 As String = Path.Combine(Dossier_tmp, "boite2.gxp")
        SurUI(Sub()
                  Dim fo = Global.SelleLia.My.MyProject.Forms
                  fo.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
                  Dim z_depart As String = fo.frm1_pignon.aff_Z1.Text
                  fo.frm1_pignon.aff_Z1.Text = "23"
                  fo.frm1_pignon.aff_mn.Text = "1.5"
                  fo.frm_reference.aff_ref_calcul.Text = "REF 16, b"      ' a comma stays in the header field
                  fo.frm_reference.DateTimePicker.Value = New Date(2024, 3, 5)
                  Assert.True(fo.frm_reference.Check1.Checked)     ' CheckChange ticks the report header line
                  Dim dp1 As String = fo.frm1_pignon.aff_dp1.Text
                  Dim da1 As String = fo.frm1_pignon.aff_da1.Text
                  Dim x1 As String = fo.frm1_pignon.aff_x1.Text
                  Dim aw As Double = entraxe_w
                  Assert.Equal("34.500", dp1)                       ' 23 x 1.5, spur
                  Enregistrer(f1)

                  fo.MDIdenture.ToolStripButtonFichierFermer.PerformClick()
                  Assert.Equal(z_depart, fo.frm1_pignon.aff_Z1.Text)
                  Assert.Equal("", fo.frm_reference.aff_ref_calcul.Text)
                  Assert.Equal("", fo.MDIdenture.ToolStripStatusLabel2.Text)

                  OpenFile_Fichier_complet_V6(f1)
                  Assert.Equal("23", fo.frm1_pignon.aff_Z1.Text)
                  Assert.Equal("1.5", fo.frm1_pignon.aff_mn.Text)
                  Assert.Equal("REF 16, b", fo.frm_reference.aff_ref_calcul.Text)
                  Assert.Equal(New Date(2024, 3, 5), fo.frm_reference.DateTimePicker.Value)
                  Assert.Equal(dp1, fo.frm1_pignon.aff_dp1.Text)
                  Assert.Equal(da1, fo.frm1_pignon.aff_da1.Text)
                  Assert.Equal(x1, fo.frm1_pignon.aff_x1.Text)
                  Assert.Equal(aw, entraxe_w)
                  ' Saved again, the reopened project gives the same file.
                  Enregistrer(f2)
                  Assert.Equal(File.ReadAllText(f1), File.ReadAllText(f2))

                  ' Save itself stays behind the licence gate (6080) and writes nothing.
                  BoitesFermees.Clear()
                  fo.MDIdenture.mnuFileSave(Nothing, EventArgs.Empty)
                  Assert.EndsWith(texte_objets(6080), BoitesFermees.Single())

                  ' A cancelled Open dialog leaves the project as it was.
                  fo.MDIdenture.mnuFileOpen(Nothing, EventArgs.Empty)
                  Assert.StartsWith("Open", BoitesFermees.Last())
                  Assert.Equal("23", fo.frm1_pignon.aff_Z1.Text)
                  Assert.Equal("REF 16, b", fo.frm_reference.aff_ref_calcul.Text)

                  fo.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
              End Sub)
    End Sub

    <Fact>
    Public Sub FichierCorrompuDonneErreur532()
        Demarrage.Demarrer()
        Directory.CreateDirectory(Dossier_tmp)
        Dim f As String = Path.Combine(Dossier_tmp, "coupe.gxp")
        File.WriteAllText(f, "Fichier de sauvegarde des données SelleLia - Version 6" & vbCrLf & "1" & vbCrLf)
        SurUI(Sub()
                  BoitesFermees.Clear()
                  OpenFile_Fichier_complet_V6(f)
                  Assert.Equal(texte_objets(6220), message)
                  Assert.Equal(1, BoitesFermees.Count)
                  Assert.EndsWith(texte_objets(6220), BoitesFermees(0))
                  Global.SelleLia.My.MyProject.Forms.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
              End Sub)
    End Sub

    ''' <summary>
    ''' A file without the multi-stage marker and with no legacy extension: the open ends on 6220,
    ''' and neither that file nor the file FileTMP named last (a profile export) is written over.
    ''' </summary>
    <Fact>
    Public Sub FichierSansMarqueurNEcraseRien()
        Demarrage.Demarrer()
        Directory.CreateDirectory(Dossier_tmp)
        Dim f As String = Path.Combine(Dossier_tmp, "sans_marqueur.gxp")
        Dim autre As String = Path.Combine(Dossier_tmp, "profil.txt")
        File.WriteAllText(f, "x" & vbCrLf)
        File.WriteAllText(autre, "profil" & vbCrLf)
        SurUI(Sub()
                  BoitesFermees.Clear()
                  FileTMP = autre
                  OpenFile_Fichier_complet_V6(f)
                  Assert.EndsWith(texte_objets(6220), BoitesFermees.Last())
                  Global.SelleLia.My.MyProject.Forms.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
              End Sub)
        Assert.Equal("x" & vbCrLf, File.ReadAllText(f))
        Assert.Equal("profil" & vbCrLf, File.ReadAllText(autre))
    End Sub

    ''' <summary>
    ''' Writes a V4 file of n fields ("0" unless given; field 1 empty, which marks the V4 layout),
    ''' imports it through OpenFile_Fichier_complet_V6 and computes it, as the Open handler does.
    ''' The wheel's pitch diameter is then Z2 x mn / cos(beta).
    ''' </summary>
    Private Shared Sub Importer(ByVal ext As String, ByVal type As String, ByVal n As Integer,
                                ByVal champs As Dictionary(Of Integer, String), ByVal z_lu As Func(Of String),
                                ByVal z_attendu As String, ByVal dp2_attendu As String)
        Dim fo = Global.SelleLia.My.MyProject.Forms
        Dim source As String = Path.Combine(Dossier_tmp, "ancien." & ext)
        Dim gxp As String = Path.Combine(Dossier_tmp, "ancien.gxp")
        If File.Exists(gxp) Then File.Delete(gxp)
        Dim lignes As New List(Of String)
        For i = 1 To n
            If i = 1 Then
                lignes.Add("""""")
            ElseIf champs.ContainsKey(i) Then
                lignes.Add("""" & champs(i) & """")
            Else
                lignes.Add("""0""")
            End If
        Next
        File.WriteAllLines(source, lignes)
        BoitesFermees.Clear()
        OpenFile_Fichier_complet_V6(source)
        ' Only the V4 notice was shown, no read error (6220).
        Assert.Equal(texte_objets(6260) & " - Version V4", BoitesFermees.Single().Split("|"c).Last().Trim())
        Assert.Equal(type, type_engrenage)
        Assert.Equal(z_attendu, z_lu())
        Assert.Equal("1.25", fo.frm1_pignon.aff_mn.Text)
        Assert.Equal("20.0000", fo.frm1_pignon.aff_An.Text)
        Assert.Equal(New Date(2009, 6, 1), fo.frm_reference.DateTimePicker.Value)
        ' The converted project is written next to the source, with this type on stage 1.
        Dim texte As String = File.ReadAllText(gxp)
        Assert.StartsWith("Fichier de sauvegarde", texte)
        Assert.Contains("""etage_1""" & vbCrLf & """" & type & """", texte)
        ' Then as mnuFileOpen goes on: the stage shown and computed.
        fo.MDIdenture.mnuAffichGeoElement1(Nothing, EventArgs.Empty)
        fo.frm1_pignon.frm1_pignon_Activated(Nothing, EventArgs.Empty)
        calcul_engrenage()
        Assert.Equal(dp2_attendu, fo.frm2_roue.aff_dp2.Text)
        Assert.Empty(BoitesFermees.Skip(1))
    End Sub

    <Fact>
    Public Sub AnciensFormatsImportes()
        Demarrage.Demarrer()
        Directory.CreateDirectory(Dossier_tmp)
        SurUI(Sub()
                  Dim fo = Global.SelleLia.My.MyProject.Forms
                  fo.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
                  Dim m1 As String = fo.frm1_pignon.aff_matiere1.Text
                  Dim m2 As String = fo.frm2_roue.aff_matiere2.Text
                  Dim an As String = CStr(20 * Math.PI / 180)
                  Dim z1 As Func(Of String) = Function() fo.frm1_pignon.aff_Z1.Text
                  Dim z2 As Func(Of String) = Function() fo.frm2_roue.aff_Z2.Text
                  Dim date4 As String = "2009-06-01"
                  ' .ext and .int (OpenFile_inter): mn 2, An 3, beta 4, hands 5-6, Z 7-8, b 35-36, aw 38,
                  ' materials 58-59, date 66. dp2 = 41 x 1.25 = 51.25
                  Dim pair As New Dictionary(Of Integer, String) From {{2, "1.25"}, {3, an}, {5, "/"}, {6, "/"}, {7, "19"}, {8, "41"},
                      {35, "8"}, {36, "8"}, {38, "37.5"}, {58, m1}, {59, m2}, {66, date4}}
                  Importer("ext", "exter", 129, pair, z1, "19", "51.250")
                  Importer("int", "inter", 129, pair, z1, "19", "51.250")
                  ' .gea (OpenFile_gauche): materials 7-8, date 12, mn 20, An 21, beta 22, hands 23-24, Z2 25, Z1 26,
                  ' b 56-57. dp2 = 30 x 1.25 / cos 45° = 53.033
                  Importer("gea", "gauche", 169, New Dictionary(Of Integer, String) From {{7, m1}, {8, m2}, {12, date4}, {20, "1.25"},
                      {21, an}, {22, CStr(Math.PI / 4)}, {23, "right hand"}, {24, "right hand"}, {25, "30"}, {26, "21"}, {56, "8"}, {57, "8"}},
                      z1, "21", "53.033")
                  ' .rvs (OpenFile_vsf), .cre (OpenFile_cremaillere): materials 4-5, date 9, mn 10, An 11, beta 12,
                  ' hands 13-14, Z2 15 (Z1 16 for the worm). dp2 = 33 x 1.25 / cos 10° = 41.886; 27 x 1.25 = 33.75
                  Importer("rvs", "roue-vis", 126, New Dictionary(Of Integer, String) From {{4, m1}, {5, m2}, {9, date4}, {10, "1.25"},
                      {11, an}, {12, CStr(Math.PI / 18)}, {13, "right hand"}, {14, "right hand"}, {15, "33"}, {16, "1"}}, z2, "33", "41.886")
                  Importer("cre", "cremaillere", 140, New Dictionary(Of Integer, String) From {{4, m1}, {5, m2}, {9, date4}, {10, "1.25"},
                      {11, an}, {13, "/"}, {14, "/"}, {15, "27"}, {44, "8"}, {45, "8"}}, z2, "27", "33.750")
                  ' .con (OpenFile_conique): shaft angle 10, mn 11, An 12, Z 15-16, b1 20. dp2 = 34 x 1.25 = 42.5
                  Importer("con", "conique", 33, New Dictionary(Of Integer, String) From {{4, m1}, {5, m2}, {9, date4}, {10, CStr(Math.PI / 2)},
                      {11, "1.25"}, {12, an}, {15, "17"}, {16, "34"}, {20, "8"}}, z1, "17", "42.500")
                  fo.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
              End Sub)
    End Sub

    <Fact>
    Public Sub OuvrirMetLeNomDuFichierDansLeTitre()
        Demarrage.Demarrer()
        Directory.CreateDirectory(Dossier_tmp)
        Dim f As String = Path.Combine(Dossier_tmp, "titre.gxp")
        SurUI(Sub()
                  Dim m = Global.SelleLia.My.MyProject.Forms.MDIdenture
                  Enregistrer(f)
                  ' The user picks the file in the Open dialog and answers Open.
                  m.OpenFileDialog0.FileName = f
                  Demarrage.Valider = True
                  m.mnuFileOpen(Nothing, EventArgs.Empty)
                  Assert.Equal("titre.gxp - " & titre_logiciel, m.Text)
                  m.mnuFileNew(Nothing, EventArgs.Empty)
              End Sub)
    End Sub

End Class
