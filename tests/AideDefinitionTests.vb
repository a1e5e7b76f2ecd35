Imports System.Globalization
Imports System.Reflection

Public Class AideDefinitionTests
    ''' <summary>
    ''' Train splitting (Calculs_reduction), tooth-count mode: three external stages 20/60, 18/54,
    ''' 16/48 typed in the stage boxes give stage ratios 3, 3, 3 whose product is the total ratio
    ''' 27; the centre distance of stage 1 is m (z1 + z2) / 2 = 0.8 x 80 / 2 = 32.
    ''' </summary>
    <Fact>
    Public Sub CalculsReduction_StageRatiosMultiplyToTotalRatio()
        SurUI(Sub()
                  Dim f As New frm_aide_definition()
                  Try
                      f.NumericUpDown1.Value = 3
                      f.RadioButton1.Checked = True
                      f.ToolStripMenuItem101.PerformClick()
                      f.ToolStripMenuItem201.PerformClick()
                      f.ToolStripMenuItem301.PerformClick()
                      f.aff_Z1_1.Text = "20" : f.aff_Z2_1.Text = "60"
                      f.aff_Z1_2.Text = "18" : f.aff_Z2_2.Text = "54"
                      f.aff_Z1_3.Text = "16" : f.aff_Z2_3.Text = "48"

                      Dim c As CultureInfo = CultureInfo.CurrentCulture
                      Dim r1 As Double = Double.Parse(f.aff_r1o.Text, c)
                      Dim r2 As Double = Double.Parse(f.aff_r2o.Text, c)
                      Dim r3 As Double = Double.Parse(f.aff_r3o.Text, c)
                      Dim rt As Double = Double.Parse(f.aff_rto.Text, c)
                      Assert.Equal(3.0, r1, 2)
                      Assert.Equal(3.0, r2, 2)
                      Assert.Equal(3.0, r3, 2)
                      Assert.Equal(27.0, rt, 2)
                      Assert.Equal(r1 * r2 * r3, rt, 2)
                      Assert.Equal(32.0, Double.Parse(f.aff_a1o.Text, c), 2)
                  Finally
                      f.Dispose()
                  End Try
              End Sub)
    End Sub

    Private Const bf As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>
    ''' Pre-definition from the tools menu (exter): sliders loads 5, wear 2, compact size 3, low
    ''' noise 1, efficiency 4, the others 0. The module column of the shipped COEF_CDC_EXTER.TXT
    ''' holds 1, 1, 0.3, 0, -1, -0.5, -0.3, -0.5, so trend 1 = 5 + 0.6 - 3 - 0.5 - 1.2 = 0.9.
    ''' </summary>
    <Fact>
    Public Sub PreDefinition_TendanceModule()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  fo.MDIdenture.mnuOutilsPreDefinition(Nothing, EventArgs.Empty)
                  Dim a = fo.frm_aide_definition
                  Dim curseurs = {a.TrackBar1, a.TrackBar2, a.TrackBar3, a.TrackBar4, a.TrackBar5, a.TrackBar6, a.TrackBar7, a.TrackBar8}
                  Dim valeurs = {5, 0, 2, 0, 3, 1, 4, 0}
                  For k = 0 To 7 : curseurs(k).Value = valeurs(k) : Next
                  GetType(frm_aide_definition).GetMethod("TrackBar_Scroll", bf).Invoke(a, New Object() {a.TrackBar1, EventArgs.Empty})
                  Assert.Equal(0.9, Double.Parse(a.valeur_1.Text, CultureInfo.CurrentCulture), 9)
              End Sub)
    End Sub

    ''' <summary>Shift optimisation: a step below 0.04 typed in the range panel is refused with 6500.</summary>
    <Fact>
    Public Sub OptimisationDeports_PasTropFin_6500()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  fo.MDIdenture.mnuOutilDeports(Nothing, EventArgs.Empty)
                  Dim a = fo.frm_aide_definition
                  Dim n As Integer = BoitesFermees.Count
                  a.aff_increment_X.Text = "0.02"
                  Try
                      GetType(frm_aide_definition).GetMethod("button23_Click", bf).Invoke(a, New Object() {a.button23, EventArgs.Empty})
                  Finally
                      a.aff_increment_X.Text = "0.05"
                  End Try
                  Assert.Equal(n + 1, BoitesFermees.Count)
                  Assert.EndsWith(texte_objets(6500), BoitesFermees(n))
              End Sub)
    End Sub

    ''' <summary>
    ''' Shift optimisation chart on the single point x1 = 0.2, x2 = -0.2 of the start project, no
    ''' centre-distance clearance typed: the
    ''' specific sliding gs2 the chart finds there, (Vr1 - Vr2) / Vr2, is that of calcul_engrenage
    ''' with those shifts and the tip diameters m (z + 2 (x + 1)) = 22.4 and 51.6 typed in the
    ''' pinion and wheel (aw stays 35).
    ''' </summary>
    <Fact>
    Public Sub OptimisationDeports_PointDuGraphiqueCommeLeNoyau()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  fo.MDIdenture.mnuOutilDeports(Nothing, EventArgs.Empty)
                  Dim a = fo.frm_aide_definition
                  Dim jeu As String = a.aff_jeu_entraxe.Text
                  a.aff_X1_min.Text = "0.2" : a.aff_X1_max.Text = "0.2" : a.aff_X2_min.Text = "-0.2" : a.aff_X2_max.Text = "-0.2"
                  ' The chart takes the addendum coefficients the pinion and wheel boxes set (1 here).
                  Dim ha As Double() = {ha1, ha2}
                  ha1 = 1 : ha2 = 1
                  Try
                      a.aff_jeu_entraxe.Text = "0"
                      a.calcul_x1_x2(Nothing, EventArgs.Empty)
                      Dim gs2Graphique As Double = (Vr1 - Vr2) / Vr2
                      Assert.InRange(valeur1 / valeur2, 1.5, 1.8) ' the chart's contact ratio there (teeth mesh)
                      fo.frm1_pignon.aff_x1.Text = "0.2" : fo.frm1_pignon.aff_da1.Text = "22.4"
                      fo.frm2_roue.aff_x2.Text = "-0.2" : fo.frm2_roue.aff_da2.Text = "51.6"
                      calcul_engrenage()
                      Assert.Equal(0.2, deport1, 9)
                      Assert.Equal(35.0, entraxe_w, 9)
                      Assert.True(Math.Abs(gs2 - gs2Graphique) < 0.001, gs2 & " / " & gs2Graphique) ' the chart inverts the involute numerically (F_involute)
                      ' A 3 mm clearance puts the centres 38 apart, beyond (22.4 + 51.6) / 2 = 37: the tips no
                      ' longer meet and the point has no contact ratio (valeur2 0).
                      a.aff_jeu_entraxe.Text = "3"
                      Assert.Equal(0.0, valeur2)
                  Finally
                      a.aff_X1_min.Text = "-1" : a.aff_X1_max.Text = "1" : a.aff_X2_min.Text = "-1" : a.aff_X2_max.Text = "1"
                      ha1 = ha(0) : ha2 = ha(1) : a.aff_jeu_entraxe.Text = jeu
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' Shift optimisation with the step left empty: OK (button23) refuses it with 6500, once, and the
    ''' chart's repaint (calcul_x1_x2) then draws nothing rather than loop For ... Step 0 for ever
    ''' (a 20 s guard aborts such a loop, which then ends in error 110 and fails the test).
    ''' </summary>
    <Fact>
    Public Sub OptimisationDeports_PasVide_6500UneFois()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  fo.MDIdenture.mnuOutilDeports(Nothing, EventArgs.Empty)
                  Dim a = fo.frm_aide_definition
                  Dim n As Integer = BoitesFermees.Count
                  Dim ui = Threading.Thread.CurrentThread
                  a.aff_increment_X.Text = ""
                  Dim garde As New Threading.Timer(Sub() ui.Abort(), Nothing, 20000, Threading.Timeout.Infinite)
                  Try
                      GetType(frm_aide_definition).GetMethod("button23_Click", bf).Invoke(a, New Object() {a.button23, EventArgs.Empty})
                      a.calcul_x1_x2(Nothing, EventArgs.Empty)
                      garde.Dispose()
                  Catch ex As Threading.ThreadAbortException
                      Threading.Thread.ResetAbort()
                      Assert.Fail("calcul_x1_x2 still running after 20 s")
                  Finally
                      garde.Dispose()
                      a.aff_increment_X.Text = "0.05"
                  End Try
                  Assert.EndsWith(texte_objets(6500), BoitesFermees.Last())
                  Assert.Equal(n + 1, BoitesFermees.Count)
              End Sub)
    End Sub
End Class
