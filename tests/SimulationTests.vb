Imports System.Reflection

Public Class SimulationTests

    Private Shared Sub Appeler(ByVal f As Object, ByVal nom As String)
        GetType(frm_simulation).GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Sweep of the start project over module 1 to 1.1 (step 0.1) and x1 0 to 0.2 (step 0.1), no
    ''' limits: 6 combinations, one grid row and one plotted record each, the design put back
    ''' afterwards, the results file written. The row module 1.1 / x1 0.1 is checked against
    ''' calcul_engrenage run on that combination from the design forms.
    ''' </summary>
    <Fact>
    Public Sub BalayageDeuxParametres()
        Demarrer()
        SurUI(Sub()
                  Dim Fo = Global.SelleLia.My.MyProject.Forms
                  Dim f = Fo.frm_simulation
                  Dim p = Fo.frm1_pignon
                  Dim r = Fo.frm2_roue
                  Dim etat = Function() String.Join(" ", {p.aff_mn.Text, p.aff_x1.Text, p.aff_da1.Text, p.aff_df1.Text, r.aff_x2.Text, r.aff_da2.Text, Fo.frm0_carter.aff_aw.Text, CStr(module_n), CStr(deport1), CStr(entraxe_w), CStr(epsilonA), CStr(sigmaF0_1_DR)})
                  Dim avant As String = etat()
                  Dim boites As Integer = BoitesFermees.Count

                  ' Button1_1: copy the current design, then tick the two parameters and no limit.
                  Appeler(f, "InitValeursFeuilles")
                  f.mini_1.Text = "1" : f.maxi_1.Text = "1.1" : f.increment_1.Text = "0.1"
                  f.mini_4.Text = "0" : f.maxi_4.Text = "0.2" : f.increment_4.Text = "0.1"
                  f.Check1_1.CheckState = CheckState.Checked
                  f.Check1_2.CheckState = CheckState.Unchecked
                  f.Check1_4.CheckState = CheckState.Checked
                  For Each cb As CheckBox In {f.Check2_1, f.Check2_2, f.Check2_3, f.Check2_4, f.Check2_5, f.Check2_6, f.Check2_7, f.Check2_8, f.Check2_9, f.Check2_10}
                      cb.CheckState = CheckState.Unchecked
                  Next
                  f.Check3_0.CheckState = CheckState.Checked
                  Assert.Equal("6", f.nb_total_simulations.Text)

                  ' Entering the results tab runs the sweep, the grid and the graph.
                  Appeler(f, "TabPage_3_4")
                  Assert.Equal(boites, BoitesFermees.Count)
                  Assert.Equal(avant, etat())
                  ' Row 0 holds the column titles, rows 1 to 6 the combinations.
                  Assert.Equal(7, f.grille1.RowCount)
                  Assert.Equal("6", f.grille1.Rows(6).Cells(0).Value)
                  ' The graph plotted records 0 to 6: the last one at scrx + 6 * scaX.
                  Assert.Equal(CDbl(scrx + 6 * scaX - lgW / 2), CDbl(ptXmax), 3)
                  Dim ligne As DataGridViewRow = f.grille1.Rows(5)
                  Assert.Equal("1.100", ligne.Cells(3).Value)
                  Assert.Equal("0.100", ligne.Cells(6).Value)

                  ' Results file: Button3_3 copies it after the licence gate (message 6080 here).
                  Appeler(f, "Command2_Click")
                  Assert.Contains(texte_objets(6080), BoitesFermees.Last())
                  Dim copie As String = IO.Path.Combine(IO.Path.GetTempPath(), "simulation_resultats.txt")
                  FileCopy(Dossier() & "\DOCS\simulation3.tmp", copie)
                  Dim lignes = IO.File.ReadAllLines(copie)
                  Assert.Equal(6, lignes.Length - Array.FindIndex(lignes, Function(l) l.StartsWith("""Z1/Z2""")) - 1)

                  ' Direct calculation of module 1.1, x1 0.1 (ha 1, hf 1.25, z 20/50, x2 0).
                  Dim textes = {p.aff_mn.Text, p.aff_x1.Text, p.aff_da1.Text, p.aff_df1.Text, p.aff_rf1.Text, r.aff_da2.Text, r.aff_df2.Text, r.aff_rf2.Text, Fo.frm0_carter.aff_aw.Text}
                  Try
                      p.aff_mn.Text = "1.1" : p.aff_x1.Text = "0.1"
                      p.aff_da1.Text = "24.42" : p.aff_df1.Text = "19.47" : p.aff_rf1.Text = "0.33"
                      r.aff_da2.Text = "57.2" : r.aff_df2.Text = "52.25" : r.aff_rf2.Text = "0.33"
                      calcul_engrenage()
                      ' No centre distance play: a fixed is the kernel's a mini.
                      Fo.frm0_carter.aff_aw.Text = CStr(entraxe_min)
                      calcul_engrenage()
                      Assert.Equal(CDbl(ligne.Cells(22).Value), entraxe_min, 2)
                      Assert.Equal(CDbl(ligne.Cells(15).Value), epsilonA, 3)
                      Assert.Equal(CDbl(ligne.Cells(26).Value), sigmaF0_1_DR, 2)
                      Assert.Equal(CDbl(ligne.Cells(28).Value), sigmaH0_NF_ISO, 2)
                  Finally
                      p.aff_mn.Text = textes(0) : p.aff_x1.Text = textes(1) : p.aff_da1.Text = textes(2)
                      p.aff_df1.Text = textes(3) : p.aff_rf1.Text = textes(4) : r.aff_da2.Text = textes(5)
                      r.aff_df2.Text = textes(6) : r.aff_rf2.Text = textes(7) : Fo.frm0_carter.aff_aw.Text = textes(8)
                      calcul_engrenage()
                  End Try
                  Assert.Equal(avant, etat())
              End Sub)
    End Sub

    ''' <summary>
    ''' One line of the simulation results file for the current design: column title -> value, and
    ''' its last field under "(fin)" (the bevel row does not follow its titles' columns).
    ''' </summary>
    Private Shared Function LigneResultats() As Dictionary(Of String, String)
        Dim fichier As String = IO.Path.Combine(IO.Path.GetTempPath(), "simulation_i26.txt")
        SaveFile_Simulation_TXT1(fichier)
        SaveFile_Simulation_TXT2(fichier)
        Dim lignes = IO.File.ReadAllLines(fichier)
        Dim titres = lignes.First(Function(l) l.StartsWith("""Z1/Z2""")).Split(","c)
        Dim valeurs = lignes.Last().Split(","c)
        Dim d As New Dictionary(Of String, String) From {{"(fin)", valeurs.Last(Function(v) v <> "").Trim(""""c)}}
        For i = 0 To Math.Min(titres.Length, valeurs.Length) - 1
            If Not d.ContainsKey(titres(i).Trim(""""c)) Then d.Add(titres(i).Trim(""""c), valeurs(i).Trim(""""c))
        Next
        Return d
    End Function

    <Fact>
    Public Sub ResultatsVisConiqueEtTrain()
        Demarrer()
        SurUI(Sub()
                  Dim Fo = Global.SelleLia.My.MyProject.Forms
                  Dim M = Fo.MDIdenture
                  Try
                      ' Tip 23, root 17 on z1 20, m 1: ha1 = hf1 = 1.5; 3 teeth spanned (as the box).
                      Fo.frm1_pignon.aff_da1.Text = "23" : Fo.frm1_pignon.aff_df1.Text = "17"
                      calcul_engrenage()
                      Dim l = LigneResultats()
                      Assert.Equal("1.50", l("ha1"))
                      Assert.Equal("1.500", l("hf1"))
                      Assert.Equal("3.00", l("k1"))
                      Assert.Equal(Fo.frm2_roue.aff_k2.Text & ".00", l("k2"))

                      ' Worm pair of the start project (z1 1, lead 5 deg, z2 50, b2 10, E 2500, Ft2 19.924):
                      ' the wheel teeth sheared, ceil(epsilon_alpha 1.616) = 2, and the VDI 2736 mean
                      ' pressure pi/4 sqrt(Fn E* / (pi L rho)) with Fn = 19.924 / (cos 20 cos 4.698) = 21.274,
                      ' E* = 2500 / (2 x 0.91) = 1373.63, L = 10 / cos 4.698 = 10.034, rho = 25.0955 sin 20.0695
                      ' / cos 4.698 = 8.641: 0.7854 sqrt(29222.6 / 272.37) = 8.14.
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem103, EventArgs.Empty)
                      calcul_engrenage()
                      l = LigneResultats()
                      Assert.Equal("2.00", l("Nb dents cisaillées"))
                      Assert.Equal("8.14", l("sigma H"))

                      ' Bevel pair z 20/50, m 1, b 10, shafts at 90 deg: mean module 2 Rm1 / z1 with
                      ' Rm1 = 10 - 5 sin(atan 0.4) = 8.14305, i.e. 0.814 (= m (Re - b/2) / Re, Re = 26.926).
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem104, EventArgs.Empty)
                      calcul_engrenage()
                      Assert.Equal("0.814", Fo.frm_resistance.aff_Mmoyen.Text)
                      Assert.Equal("0.81", LigneResultats()("(fin)"))

                      ' Epicyclic train z 18/18/54, m 1, a 18, ring da3 52: O3T1 = sqrt(25.37170^2 + (18 sin 20)^2)
                      ' = 26.108 > 26, the ring tip passes the planet's tangency point: red light.
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem107, EventArgs.Empty)
                      M.mnuAffichEngrenement(Nothing, EventArgs.Empty)
                      Fo.frm_analyse.RadioButton2.Checked = True
                      Assert.Equal(Color.Red, Fo.frm_analyse.index_3055.BackColor)
                      ' Ring shift 0.1: its space gains 2 x 0.1 tan 20 = 0.072794 of backlash, i.e. 0.072794 / 27
                      ' = 0.0026961 rad on the ring; mould base diameter 54 x 1.01 x cos 20 = 51.2508.
                      Fo.frm3_roue.aff_x3.Text = "0.1"
                      calcul_engrenage()
                      Assert.Equal(0.0026961, angle_battement3, 7)
                      Assert.Equal(51.2508, dbase3_M, 4)
                  Finally
                      Fo.frm_analyse.RadioButton1.Checked = True
                      M.SelectionEngrenageParEtage(M.ToolStripMenuItem101, EventArgs.Empty)
                      M.mnuFileNew(Nothing, EventArgs.Empty)
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' Module 1 to 1.1 (step 0.1) and x1 0 to 0.2 with its step left empty (flagged 6030): the empty step
    ''' counts as no step, 2 combinations, and the sweep (ticking Check3_0 or entering the results tab
    ''' runs it) takes x1 once at the design value: 2 rows, no error box. A guard on the record counter
    ''' stops a sweep that runs past its count (For ... Step 0 never ends) with error 200.
    ''' </summary>
    <Fact>
    Public Sub BalayagePasVide_UnSeulPassage()
        Demarrer()
        SurUI(Sub()
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_simulation
                  Dim boites As Integer = BoitesFermees.Count
                  Dim garde As EventHandler = Sub() If CInt(f.nb_simul_realise.Text) > 2 Then Throw New InvalidOperationException("sweep past its count")
                  AddHandler f.nb_simul_realise.TextChanged, garde
                  Try
                      Appeler(f, "InitValeursFeuilles")
                      f.mini_1.Text = "1" : f.maxi_1.Text = "1.1" : f.increment_1.Text = "0.1"
                      f.mini_4.Text = "0" : f.maxi_4.Text = "0.2" : f.increment_4.Text = ""
                      f.Check1_1.CheckState = CheckState.Checked
                      f.Check1_2.CheckState = CheckState.Unchecked
                      f.Check1_4.CheckState = CheckState.Checked
                      For Each cb As CheckBox In {f.Check2_1, f.Check2_2, f.Check2_3, f.Check2_4, f.Check2_5, f.Check2_6, f.Check2_7, f.Check2_8, f.Check2_9, f.Check2_10}
                          cb.CheckState = CheckState.Unchecked
                      Next
                      Assert.Equal("2", f.nb_total_simulations.Text)
                      f.Check3_0.CheckState = CheckState.Checked
                      Appeler(f, "TabPage_3_4")
                  Finally
                      RemoveHandler f.nb_simul_realise.TextChanged, garde
                  End Try
                  Assert.Equal(boites, BoitesFermees.Count)
                  Assert.Equal(3, f.grille1.RowCount)
                  Assert.Equal("1.100", f.grille1.Rows(2).Cells(3).Value)
                  Assert.Equal("0.000", f.grille1.Rows(2).Cells(6).Value)
              End Sub)
    End Sub

    ''' <summary>
    ''' x1 from 0 by 0.1 to 0.25 runs 0, 0.1 and 0.2: 3 combinations, not 3.5 shown as 4; 0 by 0.05 to 1
    ''' runs 21 (the sweep takes its end within a tenth of a step).
    ''' </summary>
    <Fact>
    Public Sub BalayageNombreDeCombinaisons()
        Demarrer()
        SurUI(Sub()
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_simulation
                  For Each cas In {({"0.25", "0.1", "3"}), ({"1", "0.05", "21"})}
                      Appeler(f, "InitValeursFeuilles")
                      f.Check1_1.CheckState = CheckState.Unchecked
                      f.Check1_2.CheckState = CheckState.Unchecked
                      f.Check1_4.CheckState = CheckState.Checked
                      f.mini_4.Text = "0" : f.maxi_4.Text = cas(0) : f.increment_4.Text = cas(1)
                      Assert.Equal(cas(2), f.nb_total_simulations.Text)
                  Next
              End Sub)
    End Sub

End Class
