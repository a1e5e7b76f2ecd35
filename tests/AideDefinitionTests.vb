Imports System.Globalization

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
End Class
