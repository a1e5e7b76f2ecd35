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

End Class
