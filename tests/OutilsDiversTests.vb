Imports System.Globalization
Imports System.Reflection
Imports System.Threading

Public Class OutilsDiversTests

    ' Raises KeyPress on a box as a typed key does, so the form's own Handles clause runs.
    Private Shared Sub Taper(ByVal boite As TextBox, ByVal touche As Char)
        Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic)
        onKeyPress.Invoke(boite, New Object() {New KeyPressEventArgs(touche)})
    End Sub

    ' The program's globals (Friend module mod_variables), set as the gear forms set them.
    Private Shared Sub Globale(ByVal nom As String, ByVal valeur As Object)
        Dim champ As FieldInfo = GetType(frm_outils_divers).Assembly.GetType("SelleLia.mod_variables").GetField(nom)
        champ.SetValue(Nothing, Convert.ChangeType(valeur, champ.FieldType))
    End Sub

    <Fact>
    Public Sub ConversionUnites_PouceEnMillimetres()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim f As New frm_outils_divers()
        f.load_conversion_unites()
        f.distance_pou.Text = "2"
        Taper(f.distance_pou, ChrW(13))
        ' 2 in x 25.4 = 50.8 mm
        Assert.Equal("50.800", f.distance_mm.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CalculsParticuliers_DeportDepuisDiametreDeTete()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Globale("type_engrenage", "exter")
        Globale("module_n", 2.0) : Globale("nbdent1", 20) : Globale("nbdent2", 40) : Globale("beta", 0.0)
        Dim f As New frm_outils_divers()
        f.aff2_ha1.Text = "1"
        f.aff2_da1.Text = "44.8"
        ' x1 = (da1 - mn.z1/cos(beta)) / (2.mn) - ha1 = (44.8 - 40) / 4 - 1 = 0.2
        Assert.Equal("0.2000", f.aff2_x1.Text)
        ' Worm, mn 1, z1 1, ha1 1: da1 = 1 / sin(gamma) + 2 = 13.4737 gives the angle gamma = 5 deg.
        Globale("type_engrenage", "roue-vis") : Globale("module_n", 1.0) : Globale("nbdent1", 1)
        Try
            f.aff2_da1.Text = "13.4737"
            Assert.Equal(5.0, Double.Parse(f.aff2_x1.Text, CultureInfo.InvariantCulture), 3)
        Finally
            Globale("type_engrenage", "exter")
        End Try
        f.Dispose()
    End Sub

    Private Const bf As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>
    ''' Equal specific sliding from its toolbar button on the start project (exter, z 20 / 50,
    ''' module 1, x1 = x2 = 0: gs1 4.37, gs2 1.29). Button11 writes the shifts found back to the
    ''' forms; the kernel then keeps x1 + x2 = 0 and aw = 35 and gives gs1 = gs2 within 0.02.
    ''' </summary>
    <Fact>
    Public Sub EgalisationGlissement_Button11_Gs1EgalGs2()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  Assert.True(gs1 - gs2 > 3)
                  GetType(MDIdenture).GetMethod("AffichageOptimisation_gs", bf).Invoke(fo.MDIdenture, New Object() {Nothing, EventArgs.Empty})
                  Dim o = fo.frm_outils_divers
                  Dim x1 As String = o.aff1_x1.Text
                  gs1 = 0 : gs2 = 0
                  GetType(frm_outils_divers).GetMethod("Command7_Click", bf).Invoke(o, New Object() {o.Button11, EventArgs.Empty})
                  Assert.Equal(x1, fo.frm1_pignon.aff_x1.Text)
                  Assert.Equal(0.288, deport1, 6)
                  Assert.Equal(0.0, deport1 + deport2, 9)
                  Assert.Equal(35.0, entraxe_w, 9)
                  Assert.True(Math.Abs(gs1 - gs2) < 0.02, gs1 & " / " & gs2)
              End Sub)
    End Sub

    ''' <summary>
    ''' Flank temperature (VDI 2736) from frm_resistance Button_2640 on the start project
    ''' (P = Ft.v, z 20 / 50, b 10, m 1, teta_0 20, mu 0.04, ED 1) with k_teta,Fla 2.4, housing
    ''' 500000 mm² and R_lambda_G 0.1 typed: teta_Fla1 = teta_0 + P[kW].mu.136.(u+1)/(z2+5u).ED^0.64
    ''' .(k.9000/(b.z1.(v.m)^0.75) + 6.3.R/A[m²]); reopened, the housing shows as typed.
    ''' </summary>
    <Fact>
    Public Sub TemperatureFlancs_VDI2736_ValeursTapees()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  Dim ouvrir = Sub() GetType(frm_resistance).GetMethod("AffichageCalculsParticuliers1", bf).Invoke(fo.frm_resistance, New Object() {Nothing, EventArgs.Empty})
                  ouvrir()
                  Dim o = fo.frm_outils_divers
                  Try
                      o.aff_VDI_kteta_Fla.Text = "2.4"
                      o.aff_VDI_Ag.Text = "500000"
                      o.aff_VDI_RlambdaG.Text = "0.1"
                      Dim u As Double = 50 / 20, vm As Double = Math.Abs(vitTangentielle) * 1
                      Dim attendu As Double = 20 + Math.Abs(puissance) / 1000 * 0.04 * 136 * (u + 1) / (50 + 5 * u) * (2.4 * 9000 / (10 * 20 * vm ^ 0.75) + 6.3 * 0.1 / 0.5)
                      Assert.True(attendu > 20.1)
                      Assert.Equal(attendu, VDI_teta_Fla1, 9)
                      Assert.Equal(Format(attendu, "0.0"), o.aff_VDI_teta_Fla1.Text)
                      ouvrir()
                      o = fo.frm_outils_divers
                      Assert.Equal("500000", o.aff_VDI_Ag.Text)
                  Finally
                      o.aff_VDI_kteta_Fla.Text = "" : o.aff_VDI_Ag.Text = "" : o.aff_VDI_RlambdaG.Text = "0"
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' Special calculations from its toolbar button on z 23 / 57, mn 2, x 0: tip diameters 51.2 and
    ''' 117.2 with addendum 1 give x1 = (51.2 - 46) / 4 - 1 = 0.3, x2 = (117.2 - 114) / 4 - 1 = -0.2;
    ''' Confirm (Button22) sends df = mn (z + 2 (x - 1.25)): 2 (23 - 1.9) = 42.2, 2 (57 - 2.9) = 108.2.
    ''' </summary>
    <Fact>
    Public Sub CalculsParticuliers_Valider_DiametresDePiedDesNouveauxDeports()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes(), p = fo.frm1_pignon, r = fo.frm2_roue
                  p.aff_mn.Text = "2" : p.aff_Z1.Text = "23" : r.aff_Z2.Text = "57"
                  p.aff_da1.Text = "50" : p.aff_df1.Text = "41" : r.aff_da2.Text = "118" : r.aff_df2.Text = "109"
                  fo.frm0_carter.aff_aw.Text = "80"
                  calcul_engrenage()
                  GetType(MDIdenture).GetMethod("AffichageCalculsParticuliers", bf).Invoke(fo.MDIdenture, New Object() {Nothing, EventArgs.Empty})
                  Dim o = fo.frm_outils_divers
                  o.aff2_ha1.Text = "1" : o.aff2_ha2.Text = "1" : o.aff2_da1.Text = "51.2" : o.aff2_da2.Text = "117.2"
                  GetType(frm_outils_divers).GetMethod("Valider_Calculs_Deport", bf).Invoke(o, New Object() {o.Button22, EventArgs.Empty})
                  Assert.Equal("0.3000", p.aff_x1.Text)
                  Assert.Equal("42.200", p.aff_df1.Text)
                  Assert.Equal("108.200", r.aff_df2.Text)
              End Sub)
    End Sub

    ''' <summary>
    ''' Both element windows activated once (each calls its own Activated, as the stage change does),
    ''' the wheel window brought to front by its button, special calculations, Confirm with da1 22.6
    ''' and da2 51.4 (x1 0.3, x2 -0.3): the wheel window comes back to front when the tool window
    ''' closes and its Activated recalculates. Under Mono its focus (Panel1) was set before it was
    ''' activated, so Activated was not raised and the wheel kept x2 = 0 until clicked.
    ''' </summary>
    <Fact>
    Public Sub CalculsParticuliers_Valider_RecalculDeLaFenetreRevenueDevant()
        TracesTests.AvecFenetre(Sub()
                                    Dim fo = Formes(), m = fo.MDIdenture
                                    Try
                                        m.ToolStripButtonAccueilRoue.PerformClick()
                                        fo.frm2_roue.frm2_roue_Activated(Nothing, EventArgs.Empty)
                                        m.ToolStripButtonAccueilPignon.PerformClick()
                                        fo.frm1_pignon.frm1_pignon_Activated(Nothing, EventArgs.Empty)
                                        m.ToolStripButtonAccueilRoue.PerformClick()
                                        m.ToolStripButtonAccueilCalculsPartic.PerformClick()
                                        Dim o = fo.frm_outils_divers
                                        ' Pitch, then module, typed key by key: the other box follows (25.4 / 0.5
                                        ' = 50.8, 25.4 / 0.8 = 31.75) and the typed text stays as typed.
                                        o.aff2_d_pitch.Focus() : o.aff2_d_pitch.Text = "." : o.aff2_d_pitch.Text = ".5"
                                        Assert.Equal(".5|50.8", o.aff2_d_pitch.Text & "|" & o.aff2_mn.Text)
                                        o.aff2_mn.Focus() : o.aff2_mn.Text = "." : o.aff2_mn.Text = ".8"
                                        Assert.Equal("31.75|.8", o.aff2_d_pitch.Text & "|" & o.aff2_mn.Text)
                                        o.aff2_da1.Text = "22.6" : o.aff2_da2.Text = "51.4"
                                        o.Button22.PerformClick()
                                        Assert.Same(fo.frm2_roue, m.ActiveMdiChild)
                                        Assert.Equal(-0.3, deport2, 6)
                                        Assert.Equal("1.352", fo.frm2_roue.aff_sn2.Text)
                                    Finally
                                        m.mnuFileNew(Nothing, EventArgs.Empty)
                                    End Try
                                End Sub)
    End Sub

    ''' <summary>
    ''' Special calculations on the crossed helical defaults (z 20 at 30 deg, z 50 at 10 deg, mn 1): each
    ''' gear's own helix angle, x1 = (25.494 - 20 / cos 30) / 2 - 1 = 0.200, x2 = (52.571 - 50 / cos 10) / 2
    ''' - 1 = -0.100; Confirm (Button22) writes x1 into the pinion window.
    ''' </summary>
    <Fact>
    Public Sub CalculsParticuliers_Gauche_AngleDHeliceDeChaqueRoue()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  Try
                      fo.MDIdenture.SelectionEngrenageParEtage(fo.MDIdenture.ToolStripMenuItem105, EventArgs.Empty)
                      calcul_engrenage()
                      GetType(MDIdenture).GetMethod("AffichageCalculsParticuliers", bf).Invoke(fo.MDIdenture, New Object() {Nothing, EventArgs.Empty})
                      Dim o = fo.frm_outils_divers
                      o.aff2_ha1.Text = "1" : o.aff2_ha2.Text = "1" : o.aff2_da1.Text = "25.494" : o.aff2_da2.Text = "52.571"
                      Assert.Equal(-0.1, Double.Parse(o.aff2_x2.Text, CultureInfo.InvariantCulture), 3)
                      GetType(frm_outils_divers).GetMethod("Valider_Calculs_Deport", bf).Invoke(o, New Object() {o.Button22, EventArgs.Empty})
                      Assert.Equal("0.2000", fo.frm1_pignon.aff_x1.Text)
                  Finally
                      fo.MDIdenture.SelectionEngrenageParEtage(fo.MDIdenture.ToolStripMenuItem101, EventArgs.Empty)
                      calcul_engrenage()
                  End Try
              End Sub)
    End Sub

End Class
