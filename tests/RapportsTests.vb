Imports System.Reflection
Imports SelleLia.My.MyProject

''' <summary>
''' Reports (DOCS\print\rapport.htm), report export and the TXT export, through the toolbar
''' handlers after the start-up steps. The report is built in text mode: the capture mode copies
''' the screen around the MDI window, which the tests never show (Shown runs the licence check).
''' </summary>
Public Class RapportsTests

    Private Shared Function Rapport() As String
        Return System.IO.File.ReadAllText(System.IO.Path.Combine(Dossier(), "DOCS", "print", "rapport.htm"))
    End Function

    ''' <summary>A user's click on a control of a form that is not on screen.</summary>
    Private Shared Sub Clic(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Calls a (private) handler of MDIdenture as its button would.</summary>
    Private Shared Sub Bouton(ByVal handler As String, ByVal sender As Object)
        GetType(MDIdenture).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Forms.MDIdenture, New Object() {sender, EventArgs.Empty})
    End Sub

    ''' <summary>Text report, screen size of this display; runs travail, then puts both back.</summary>
    Private Shared Sub EnModeTexte(ByVal travail As Action)
        Demarrer()
        SurUI(Sub()
                  Dim ecran As Integer = taille_ecran
                  Try
                      taille_ecran = Screen.PrimaryScreen.WorkingArea.Width
                      Clic(Forms.frm_information.RadioButton2)
                      BoitesFermees.Clear()
                      travail()
                  Finally
                      Clic(Forms.frm_information.RadioButton1)
                      taille_ecran = ecran
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub RapportDeSectionTientLesValeursDesFiches()
        EnModeTexte(Sub()
                        With Forms.MDIdenture
                            ' d = z.mn: 20 x 1 and 50 x 1; aw = (z1 + z2).mn / 2 = 35; mould module 1.01.
                            Dim cas As New List(Of Tuple(Of ToolStripButton, String, String)) From {
                                Tuple.Create(.ToolStripButtonRapportPignon, Forms.frm1_pignon.aff_dp1.Text, "20.000"),
                                Tuple.Create(.ToolStripButtonRapportRoue, Forms.frm2_roue.aff_dp2.Text, "50.000"),
                                Tuple.Create(.ToolStripButtonRapportCarter, Forms.frm0_carter.aff_aw.Text, "35.000"),
                                Tuple.Create(.ToolStripButtonRapportEngrenement, Forms.frm_analyse.aff_epsilonA.Text, texte_objets(1231)),
                                Tuple.Create(.ToolStripButtonRapportResistance, Forms.frm_resistance.aff_E1.Text, texte_objets(1260)),
                                Tuple.Create(.ToolStripButtonRapportControle, Forms.frm_controle.aff_wkn1.Text, texte_objets(1235)),
                                Tuple.Create(.ToolStripButtonRapportTolerance, Forms.frm_tolerance.aff_da1_max.Text & " / " & Forms.frm_tolerance.aff_da1_min.Text, texte_objets(2800)),
                                Tuple.Create(.ToolStripButtonRapportMoule1, Forms.frm_moule.aff_dp1_M.Text, "20.200"),
                                Tuple.Create(.ToolStripButtonRapportMoule2, Forms.frm_moule.aff_dp2_M.Text, "50.500")}
                            For Each essai As Tuple(Of ToolStripButton, String, String) In cas
                                .mnuRapportElements(essai.Item1, EventArgs.Empty)
                                Dim r As String = Rapport()
                                Assert.Contains(">" & essai.Item2 & "<", r)
                                Assert.Contains(essai.Item3, r)
                                Assert.Contains("</html>", r)
                            Next
                            Assert.Empty(BoitesFermees)
                        End With
                    End Sub)
    End Sub

    <Fact>
    Public Sub RapportPersonnaliseToutSelectionner()
        EnModeTexte(Sub()
                        Bouton("mnuRapportPersonalise", Forms.MDIdenture.ToolStripButtonRapportPersonalise)
                        Clic(Forms.frm_information.RadioButton5)
                        ' The overall section is a screen capture of the gear train (MDI window off screen here).
                        Forms.frm_information.CheckBox0.Checked = False
                        Clic(Forms.frm_information.Button1)
                        Dim r As String = Rapport()
                        Assert.Empty(BoitesFermees)
                        Assert.Contains(">" & Forms.frm1_pignon.aff_dp1.Text & "<", r)
                        Assert.Contains(">" & Forms.frm_controle.aff_wkn1.Text & "<", r)
                        Assert.Contains("trace_mini.bmp", r)
                        Assert.True(System.IO.File.Exists(System.IO.Path.Combine(Dossier(), "DOCS", "print", "trace_mini.bmp")))
                        Clic(Forms.frm_information.RadioButton6)
                    End Sub)
    End Sub

    <Fact>
    Public Sub EnTeteDuRapportPorteLesReferences()
        EnModeTexte(Sub()
                        Dim entreprise As String = nom_entreprise
                        Dim projet As String = Forms.frm_reference.aff_projet.Text
                        Try
                            nom_entreprise = "Atelier Essai"
                            Forms.frm_reference.aff_projet.Text = "Projet R19"
                            Forms.frm_reference.Check2.Checked = True
                            Bouton("mnuRapportEn_tete", Forms.MDIdenture.ToolStripButtonRapportEn_tete)
                            Forms.MDIdenture.mnuRapportElements(Forms.MDIdenture.ToolStripButtonRapportPignon, EventArgs.Empty)
                            Dim r As String = Rapport()
                            Assert.Contains("<b>Atelier Essai</b>", r)
                            Assert.Contains(Forms.frm_reference.affichage_texte_3302.Text & ": ", r)
                            Assert.Contains(">Projet R19<", r)
                        Finally
                            nom_entreprise = entreprise
                            Forms.frm_reference.aff_projet.Text = projet
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub LangueDuRapportEnFrancaisPuisRetour()
        EnModeTexte(Sub()
                        Forms.MDIdenture.mnuRapportElements(Forms.MDIdenture.ToolStripButtonRapportPignon, EventArgs.Empty)
                        Assert.Contains("calculation references", Rapport())
                        Bouton("mnuRapportChmtLangue", Forms.MDIdenture.ToolStripButtonRapportFrancais)
                        Dim r As String = Rapport()
                        Assert.Contains("références du calcul", r)
                        Assert.Contains(">20.000<", r)
                        Assert.Equal(2000, langue)
                        Assert.Equal("calculation references", texte_objets(1205))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ApercuEtImpressionDerriereLaLicence()
        EnModeTexte(Sub()
                        Forms.MDIdenture.mnuRapportApercu(Nothing, EventArgs.Empty)
                        Assert.Contains(texte_objets(6080), BoitesFermees.Last())
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExportDuRapportParDialog2()
        EnModeTexte(Sub()
                        Forms.MDIdenture.mnuRapportElements(Forms.MDIdenture.ToolStripButtonRapportPignon, EventArgs.Empty)
                        Dim cible As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "rapports_r19")
                        System.IO.Directory.CreateDirectory(cible)
                        Forms.Dialog2.export_rapport(System.IO.Path.Combine(cible, "etude.htm"))
                        Forms.Dialog2.Dispose()
                        Assert.Equal(Rapport(), System.IO.File.ReadAllText(System.IO.Path.Combine(cible, "etude.htm")))
                        Dim images = System.Text.RegularExpressions.Regex.Matches(Rapport(), "src=""([^""]+)""", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                        Assert.True(images.Count >= 2)
                        For Each image As System.Text.RegularExpressions.Match In images
                            Assert.True(System.IO.File.Exists(System.IO.Path.Combine(cible, image.Groups(1).Value)), image.Groups(1).Value)
                        Next
                        Assert.Empty(BoitesFermees)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExportTxtDuCalcul()
        EnModeTexte(Sub()
                        Dim fichier As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "rapports_r19.txt")
                        SaveFile_Fichier_TXT(fichier)
                        Dim t As String = System.IO.File.ReadAllText(fichier)
                        Assert.Empty(BoitesFermees)
                        ' Rows read from the forms; the meshing, strength and tolerance rows are
                        ' written only for controls on screen, which the tests never show.
                        Assert.Contains(Forms.frm1_pignon.affichage_texte_3020.Text & "  ,wkn", t)
                        Assert.Contains(",d            ," & Forms.frm1_pignon.aff_dp1.Text, t)
                        Assert.Contains(",d            ," & Forms.frm2_roue.aff_dp2.Text, t)
                        Assert.Contains(",a1           ," & Forms.frm0_carter.aff_aw.Text, t)
                        For Each titre As String In {Forms.MDIdenture.ToolStripButtonAccueilEngrenement.Text, Forms.MDIdenture.ToolStripButtonAccueilResistance.Text, Forms.frm_tolerance.affichage_texte_3956.Text}
                            Assert.Contains(titre, t)
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub InformationsComplementaires()
        EnModeTexte(Sub()
                        Bouton("AffichageInfoComplementaires", Forms.MDIdenture.ToolStripMenuAccueilOutilsGeometrie)
                        Dim r As String = Rapport()
                        ' Path of contact AI + IB over the base pitch pi.m.cos(alpha): the contact ratio of frm_analyse.
                        Assert.Contains(">" & Format(AI, "0.000") & "<", r)
                        Assert.Contains(">" & Format(IB, "0.000") & "<", r)
                        Assert.Equal(Forms.frm_analyse.aff_epsilonA.Text, Format((AI + IB) / (Math.PI * Math.Cos(20 * Math.PI / 180)), "0.000"))
                        Bouton("AffichageInfoComplementaires", Forms.MDIdenture.ToolStripMenuAccueilOutilsResistance)
                        r = Rapport()
                        Assert.Contains(">" & Format(YF_1_DR, "0.000") & "<", r)
                        Assert.Contains("</html>", r)
                        Assert.Empty(BoitesFermees)
                    End Sub)
    End Sub

    ''' <summary>
    ''' TXT export twice in a session, the centre distance moved from 35 to 35.2 between (MDI window
    ''' shown, so that the tolerance rows are written): the second file's tolerance block is
    ''' recalculated, its root clearances at room temperature, a - (da1 + df2) / 2, are the first
    ''' file's plus 0.2.
    ''' </summary>
    <Fact>
    Public Sub ExportTxtDeuxFoisToleranceRecalculee()
        Dim fichiers = {"rapports_i29_1.txt", "rapports_i29_2.txt"}.Select(Function(n) System.IO.Path.Combine(System.IO.Path.GetTempPath(), n)).ToArray()
        Dim ambiante As String = Nothing, jeu As String = Nothing
        TracesTests.AvecFenetre(Sub()
                                    SaveFile_Fichier_TXT(fichiers(0))
                                    Forms.frm0_carter.aff_aw.Text = "35.2"
                                    calcul_engrenage()
                                    SaveFile_Fichier_TXT(fichiers(1))
                                    ambiante = Forms.frm_tolerance.affichage_texte_3956.Text & ","
                                    jeu = Forms.frm_tolerance.affichage_texte_3080.Text & " " & Forms.frm_tolerance.affichage_texte1_1216.Text & " "
                                End Sub)
        Dim valeurs = fichiers.Select(Function(f) System.IO.File.ReadAllLines(f).SkipWhile(Function(l) Not l.StartsWith(ambiante)).First(Function(l) l.StartsWith(jeu)).Split(","c).Skip(1).Select(Function(v) Val(v)).ToArray()).ToArray()
        For Each c In {0, 2, 4}
            Assert.Equal(valeurs(0)(c) + 0.2, valeurs(1)(c), 3)
        Next
    End Sub

End Class
