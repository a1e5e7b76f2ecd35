Imports System.Math
Imports System.Reflection

' Kernel part 3 (master gear test), called directly after setting the globals part 1 leaves behind. The
' modules are Friend and the build writes no InternalsVisibleTo, so they are reached by reflection.
Public Class NoyauResistanceToleranceTests

    Private Shared ReadOnly Prog As Assembly = GetType(SelleLia.MDIdenture).Assembly
    Private Shared ReadOnly Vars As Type = Prog.GetType("SelleLia.mod_variables")

    Private Shared Sub S(ParamArray noms_valeurs() As Object)
        For i = 0 To noms_valeurs.Length - 1 Step 2
            Dim f = Vars.GetField(CStr(noms_valeurs(i)))
            f.SetValue(Nothing, Convert.ChangeType(noms_valeurs(i + 1), f.FieldType))
        Next
    End Sub

    Private Shared Function G(nom As String) As Double
        Return Convert.ToDouble(Vars.GetField(nom).GetValue(Nothing))
    End Function

    Private Shared Sub Appel(nom As String)
        Prog.GetType("SelleLia.calculs").GetMethod(nom).Invoke(Nothing, Nothing)
    End Sub

    ' External spur pair m=2, z=20/40, x=0, alpha_n=20°, da=44/84, df=35/75, rf=0.76, b=10, with
    ' the geometry part 1 leaves behind (path of contact AI=5.0586, IB=4.5960, epsilonA=1.63519).
    Private Shared Sub PaireConnue()
        Dim an As Double = 20 * PI / 180
        S("type_engrenage", "exter", "module_n", 2, "alpha_n", an, "beta", 0, "nbdent1", 20, "nbdent2", 40,
          "deport1", 0, "deport2", 0, "dtete1", 44, "dtete2", 84, "dpied1", 35, "dpied2", 75, "rf1", 0.76, "rf2", 0.76,
          "FormePied1", "trocoide", "FormePied2", "trocoide", "largdent1", 10, "largdent2", 10, "largdent_min", 10,
          "alpha_t", an, "alpha_wt1", an, "beta_b", 0, "module_t", 2, "invalpha_n", Tan(an) - an, "invalpha_t", Tan(an) - an,
          "Zvirtuel1", 20, "Zvirtuel2", 40, "dprimitif1", 40, "dprimitif2", 80, "dbase1", 40 * Cos(an), "dbase2", 80 * Cos(an),
          "AI", 5.058576474, "IB", 4.595991293, "epsilonA", 1.635185964, "epsilonB", 0, "epsilonG", 1.635185964,
          "GearRatio_u", 2, "sn1", PI, "sn2", PI)
    End Sub

    <Fact>
    Public Sub EntraxeSurRoueEtalon()
        PaireConnue()
        S("qualite1", 7, "qualite2", 7, "k1_p", 3, "k2_p", 5, "nbdent1_Etalon", 30, "deport1_Etalon", 0.5,
          "tol_wk_min_TR1", -0.1, "tol_wk_max_TR1", -0.05, "Fi_TR1", 0.04)
        Appel("calcul_iso1328_controle_exter_inter_crem_vis")
        ' Master z=30, x=0.5; mean span tolerance -0.075 gives x = -0.075/(2*2*sin 20°) = -0.05482,
        ' inv(aw) = inv(20°) + 2 tan(20°)(0.5 - 0.05482)/50, aw = 22.457°, a = 50*cos 20°/cos(aw) = 50.83997.
        Assert.InRange(G("TR1_moy"), 50.8395, 50.8405)
        ' Lower limit: x = -0.1/(4 sin 20°) gives 50.80718, less Fi/2 = 0.02.
        Assert.InRange(G("TR1_min"), 50.7867, 50.7877)
    End Sub

    <Fact>
    Public Sub LimitesStatistiquesDesContraintesEnPied()
        Demarrer()
        SurUI(Sub()
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_tolerance
                  Dim stat As Boolean = f.CheckBox4.Checked
                  Global.SelleLia.My.MyProject.Forms.MDIdenture.mnuAffichTolerance(Nothing, EventArgs.Empty)
                  Try
                      f.CheckBox4.Checked = True
                      f.TabControl1.SelectedIndex = 0
                      f.TabControl1.SelectedIndex = 2
                      ' Start project, case T 20 / RH 50, polarised position. sigmaF1 (radius root, mean
                      ' 4.49097) moves by -0.06410 (x1 + 0.0292), -0.04399 (da2 + 0.05) and -0.07926
                      ' (df1 + 0.05), and by +0.11159 for a + 0.05 (K_a1 = 2.23171), which also stands for
                      ' the runouts 0.1, 0.1 and the shafts and bores 0.04: ITJ = 1.2 sqrt(4 x 0.0123262
                      ' + 2.23171^2 x 0.0316) = 0.54556. Limits 4.49097 +/- 0.27278, the lower one on the
                      ' tight side (arithmetic minimum 3.926, lower stress there).
                      Assert.Equal(4.764, sigmaF1_stat_max(5), 3)
                      Assert.Equal(4.218, sigmaF1_stat_min(5), 3)
                      ' sigmaF2 (mean 3.63670): moves -0.04475 (x2), -0.03058 (da1), -0.02907 (df2) and
                      ' K_a1 = 1.84457: ITJ / 2 = 0.6 sqrt(4 x 0.0037827 + 1.84457^2 x 0.0316) = 0.21013.
                      Assert.Equal(3.847, sigmaF2_stat_max(5), 3)
                      Assert.Equal(3.427, sigmaF2_stat_min(5), 3)
                      ' The graph of sigmaF1 takes them as its statistical curves.
                      f.RbtGraph_SigmaF1.Checked = True
                      Dim champ = Function(nom As String) CSng(GetType(frm_tolerance).GetField(nom, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                      Assert.Equal(CSng(sigmaF1_stat_max(5)), champ("i2_S"))
                      Assert.Equal(CSng(sigmaF1_stat_min(5)), champ("i8_S"))
                  Finally
                      f.TabControl1.SelectedIndex = 0
                      f.CheckBox4.Checked = stat
                  End Try
              End Sub)
    End Sub

End Class
