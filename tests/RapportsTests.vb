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

    ''' <summary>True when each td of r sits in a tr, each tr in a table, each table at the top or in a cell, and all are closed.</summary>
    Private Shared Function TablesBienFormees(ByVal r As String) As Boolean
        Dim pile As New Stack(Of String)
        For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(r, "<(/?)(table|tr|td)\b", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim balise As String = m.Groups(2).Value.ToLower()
            Dim parent As String = If(pile.Count = 0, "", pile.Peek())
            If m.Groups(1).Value = "/" Then
                If parent <> balise Then Return False
                pile.Pop()
            Else
                If Not If(balise = "td", {"tr"}, If(balise = "tr", {"table"}, {"", "td"})).Contains(parent) Then Return False
                pile.Push(balise)
            End If
        Next
        Return pile.Count = 0
    End Function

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
                                Assert.True(TablesBienFormees(r), essai.Item1.Name)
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

    ''' <summary>Values of the report's cells that follow the cell holding etiquette (empty cells skipped).</summary>
    Private Shared Function Valeurs(ByVal r As String, ByVal etiquette As String) As String()
        Return System.Text.RegularExpressions.Regex.Matches(r, System.Text.RegularExpressions.Regex.Escape(etiquette) & "</font></td>(?:\s*<td[^>]*><font[^>]*></font></td>)*\s*<td[^>]*><font[^>]*>([^<]+)</font>").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    <Fact>
    Public Sub InformationsComplementairesCalculees()
        EnModeTexte(Sub()
                        Dim M = Forms.MDIdenture
                        Try
                            ' Start project: m 1, z 20/50, da 22/52, a 35, tip radii 0.2, 250/100 rpm.
                            ' AI = 2.59001, IB = 2.29800, IT1 = 3.42020, IT2 = 8.55050, pbt = pi cos 20 = 2.95213.
                            Bouton("AffichageInfoComplementaires", M.ToolStripMenuAccueilOutilsGeometrie)
                            Dim r As String = Rapport()
                            ' Sliding at the tips (350 rpm = 36.652 rad/s) x IB, x AI: 0.084, 0.095 m/s.
                            Assert.Equal({"0.084"}, Valeurs(r, "Vga1="))
                            Assert.Equal({"0.095"}, Valeurs(r, "Vga2="))
                            ' Tips ending where the 0.2 radii meet the involute: roll lengths
                            ' sqrt(10.8^2 - 9.39693^2) + 0.2 = 5.52333 and sqrt(25.8^2 - 23.49232^2) + 0.2
                            ' = 10.86530, so (5.52333 - 3.42020 + 10.86530 - 8.55050) / 2.95213 = 1.497, no interference.
                            Assert.Equal({"NON"}, Valeurs(r, "interférence théorique d'engrènement en tenant compte des rayons en tete des dents"))
                            Assert.Equal({"1.497"}, Valeurs(r, "rapport de conduite total en tenant compte des rayons en tete des dents"))
                            ' Highest single contact: sqrt(9.39693^2 + (3.42020 - 2.59001 + 2.95213)^2) = 10.130,
                            ' sqrt(23.49232^2 + (8.55050 - 2.29800 + 2.95213)^2) = 25.231.
                            Assert.Equal({"10.130"}, Valeurs(r, "r1="))
                            Assert.Equal({"25.231"}, Valeurs(r, "r2="))

                            ' Worm z1 1, lead angle 5 deg, d1 = 11.47371, da1 13.474; wheel z2 50, da2 52; a 31.
                            M.SelectionEngrenageParEtage(M.ToolStripMenuItem103, EventArgs.Empty)
                            calcul_engrenage()
                            Bouton("AffichageInfoComplementaires", M.ToolStripMenuAccueilOutilsGeometrie)
                            r = Rapport()
                            ' Chords of the tip circles: 2 sqrt(26^2 - (31 - 6.737)^2) = 18.688,
                            ' 2 sqrt(6.737^2 - (31 - 26)^2) = 9.030.
                            Assert.Equal({"18.688"}, Valeurs(r, "longueur de filet taillé mini"))
                            Assert.Equal({"9.030"}, Valeurs(r, "(roue hélicoidale cylindrique)"))
                            ' tan(rho') = 0.15 / cos 20 = 0.159627; at the tip tan(g) = tan 5 x 11.47371 / 13.474
                            ' = 0.074500, at the active root (r 4.92701) 0.101869. Worm driving tan g (1 - tan rho'
                            ' tan g) / (tan g + tan rho') = 0.314, 0.383; wheel driving (tan g - tan rho') / (tan g
                            ' (1 + tan rho' tan g)) = -1.129, -0.558 (self-locking).
                            Assert.Equal({"0.314", "-1.129"}, Valeurs(r, "rendement avec contact au diamètre de tete vis"))
                            Assert.Equal({"0.383", "-0.558"}, Valeurs(r, "rendement avec contact au diamètre actif de pied vis"))
                            Assert.Empty(BoitesFermees)

                            ' Crossed helical gears, beta 30 and 10 deg: 2 AI sin(beta_b1) = 2 x 2.60152 x sin 28.02
                            ' = 2.445 and 2 IB sin(beta_b2) = 2 x 2.45553 x sin 9.392 = 0.801.
                            M.SelectionEngrenageParEtage(M.ToolStripMenuItem105, EventArgs.Empty)
                            calcul_engrenage()
                            Bouton("AffichageInfoComplementaires", M.ToolStripMenuAccueilOutilsGeometrie)
                            r = Rapport()
                            Assert.Equal({"2.445"}, Valeurs(r, "b1 min="))
                            Assert.Equal({"0.801"}, Valeurs(r, "b2 min="))
                        Finally
                            M.SelectionEngrenageParEtage(M.ToolStripMenuItem101, EventArgs.Empty)
                            M.mnuFileNew(Nothing, EventArgs.Empty)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub RayonsDePiedDuRapportDeResistance()
        EnModeTexte(Sub()
                        Dim p = Forms.frm1_pignon, w = Forms.frm2_roue
                        Try
                            ' Radius roots (the start project's): the rhoF rows give the root radius the
                            ' radius-root calculation takes as the generating rack's tip radius.
                            p.aff_rf1.Text = "0.38" : w.aff_rf2.Text = "0.33"
                            calcul_engrenage()
                            Assert.Equal("rayon", FormePied1)
                            Bouton("AffichageInfoComplementaires", Forms.MDIdenture.ToolStripMenuAccueilOutilsResistance)
                            Dim r As String = Rapport()
                            Assert.Equal({"0.380"}, Valeurs(r, "rhoF1="))
                            Assert.Equal({"0.330"}, Valeurs(r, "rhoF2="))
                        Finally
                            Forms.MDIdenture.mnuFileNew(Nothing, EventArgs.Empty)
                        End Try
                    End Sub)
    End Sub

End Class
