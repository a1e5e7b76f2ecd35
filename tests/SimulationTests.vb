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

End Class
