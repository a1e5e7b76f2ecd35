Imports System.Math
Imports System.Reflection

' Kernel part 1 (calcul_exter_inter_crem_vis): one known case per gear type, inputs set as
' calcul_engrenage sets them, results checked against hand calculations. The modules are Friend
' and the build writes no InternalsVisibleTo (GenerateAssemblyInfo is off), so the globals are
' reached by reflection.
Public Class NoyauGeometrieTests

    Private Shared ReadOnly Prog As Assembly = GetType(SelleLia.MDIdenture).Assembly
    Private Shared ReadOnly Vars As Type = Prog.GetType("SelleLia.mod_variables")

    Private Shared Sub S(nom As String, valeur As Object)
        Dim f = Vars.GetField(nom)
        f.SetValue(Nothing, Convert.ChangeType(valeur, f.FieldType))
    End Sub

    Private Shared Function G(nom As String) As Double
        Return Convert.ToDouble(Vars.GetField(nom).GetValue(Nothing))
    End Function

    ' The kernel writes frm0_carter.aff_reversible (as its siblings do). Where a form cannot be
    ' made (its .resx not yet in the build), a bare instance holding only the box the kernel
    ' uses stands in, so that no error message box waits in the test.
    Private Shared Sub Formulaire(nom As String, champ As String, boite As Control)
        Dim mf = Prog.GetType("SelleLia.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Try
            mf.GetType().GetProperty(nom).GetValue(mf)
        Catch
            Dim t = Prog.GetType("SelleLia." & nom)
            Dim f = Runtime.Serialization.FormatterServices.GetUninitializedObject(t)
            t.GetField("_" & champ, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, boite)
            mf.GetType().GetField("m_" & nom, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(mf, f)
        End Try
    End Sub

    Private Shared Sub Noyau()
        Formulaire("frm0_carter", "aff_reversible", New TextBox())
        Formulaire("frm_reducteur", "chk_calcul_avec_rendement", New CheckBox())
        Prog.GetType("SelleLia.calculs").GetMethod("calcul_exter_inter_crem_vis").Invoke(Nothing, Nothing)
    End Sub

    Private Shared ReadOnly an As Double = 20 * PI / 180

    Private Shared Sub Paire(type As String, z1 As Integer, z2 As Integer, da1 As Double, df1 As Double,
                             da2 As Double, df2 As Double, aw As Double)
        S("type_engrenage", type) : S("module_n", 1) : S("alpha_n", an) : S("beta", 0)
        S("nbdent1", z1) : S("nbdent2", z2) : S("deport1", 0) : S("deport2", 0) : S("coef_rep_st", 0.5)
        S("dtete1", da1) : S("dpied1", df1) : S("dtete2", da2) : S("dpied2", df2)
        S("FormeTete1", "vif") : S("FormeTete2", "vif") : S("FormePied1", "rayon") : S("FormePied2", "rayon")
        S("ra1", 0) : S("ra2", 0) : S("rf1", 0.3) : S("rf2", 0.3)
        S("largdent1", 10) : S("largdent2", 10) : S("entraxe_w", aw)
        S("element_moteur", 1) : S("W_entree", 250) : S("C_entree", 100) : S("Nb_Tours_entree", 2500)
        S("phi_dyn", 0.1)
    End Sub

    <Fact>
    Public Sub Exter_20_50_geometrie_de_reference()
        Paire("exter", 20, 50, 22, 17.5, 52, 47.5, 35)
        Noyau()
        Assert.Equal(20, G("dprimitif1"), 6)
        Assert.Equal(18.794, G("dbase1"), 3)        ' 20 cos 20°
        Assert.Equal(35, G("entraxe_min"), 3)       ' (20 + 50) / 2
        Assert.Equal(3, G("k1_t"))
        Assert.Equal(7.66, G("wkn1"), 3)            ' cos20° (2.5 pi + 20 inv20°)
        ' (sqrt(11² - rb1²) + sqrt(26² - rb2²) - 35 sin20°) / (pi cos20°) = 1.655
        Dim rb1 = 10 * Cos(an), rb2 = 25 * Cos(an)
        Dim eps = (Sqrt(121 - rb1 ^ 2) + Sqrt(676 - rb2 ^ 2) - 35 * Sin(an)) / (PI * Cos(an))
        Assert.Equal(eps, G("epsilonA"), 3)
        Assert.InRange(G("epsilonA"), 1.65, 1.66)
    End Sub

    <Fact>
    Public Sub Inter_20_50_rapport_de_conduite_interieur()
        Paire("inter", 20, 50, 22, 17.5, 48, 52.5, 15)
        Noyau()
        Assert.Equal(15, G("entraxe_min"), 3)
        ' Internal pair: (sqrt(ra1² - rb1²) - sqrt(ra2² - rb2²) + a sin20°) / (pi cos20°) = 2.0115
        Dim rb1 = 10 * Cos(an), rb2 = 25 * Cos(an)
        Dim eps = (Sqrt(121 - rb1 ^ 2) - Sqrt(576 - rb2 ^ 2) + 15 * Sin(an)) / (PI * Cos(an))
        Assert.Equal(eps, G("epsilonA"), 3)
        ' The ring tip (r=24) lies below sqrt(rb2² + (a sin20°)²) = 24.046: involute interference.
        Assert.Equal("OUI", CStr(Vars.GetField("interference").GetValue(Nothing)))
    End Sub

    <Fact>
    Public Sub Cremaillere_pignon_50_rapport_de_conduite()
        ' Rack = element 1, pitch line at 20, addendum 1; pinion z=50 at 45 from the rack base.
        Paire("cremaillere", 20, 50, 21, 18.75, 52, 47.5, 45)
        S("dprimitif1", 20)
        Noyau()
        Assert.Equal(45, G("entraxe_min"), 6)
        Assert.Equal(0, G("jeu_battement"), 6)
        ' (ha / sin20° + sqrt(26² - rb2²) - 25 sin20°) / (pi cos20°) = 1.8676
        Dim rb2 = 25 * Cos(an)
        Dim eps = (1 / Sin(an) + Sqrt(676 - rb2 ^ 2) - 25 * Sin(an)) / (PI * Cos(an))
        Assert.Equal(eps, G("epsilonA"), 6)
    End Sub

    <Fact>
    Public Sub RoueVis_un_filet_diametre_et_rendement()
        Paire("roue-vis", 1, 50, 13.474, 8.974, 52, 47.5, 31)
        Dim gamma = 5 * PI / 180
        S("beta", gamma)
        Noyau()
        Assert.Equal(11.474, G("dprimitif1"), 3)    ' mn / (cos5° tan5°)
        ' Worm driving: tan(gamma) / tan(gamma + atan(mu / cos alpha_n)) = 0.447
        Dim eta = Tan(gamma) / Tan(gamma + Atan(0.1 / Cos(an)))
        Assert.Equal(eta, G("rendement1"), 6)
    End Sub

End Class
