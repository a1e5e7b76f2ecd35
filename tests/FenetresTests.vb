Imports System.Reflection

''' <summary>
''' Housing, analysis, tolerance, strength, element pop-up and mould windows: each job run from its
''' button on the start project (exter, z 20/50, m 1, alpha 20, beta 0, x 0).
''' </summary>
Public Class FenetresTests

    ''' <summary>Runs a private handler of a form as its event would.</summary>
    Private Shared Sub Appel(ByVal f As Object, ByVal nom As String, ByVal sender As Object)
        f.GetType().GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {sender, EventArgs.Empty})
    End Sub

    Private Shared Function MDI() As MDIdenture
        Return Global.SelleLia.My.MyProject.Forms.MDIdenture
    End Function

    ''' <summary>Own visibility flag of a control (Visible reads False while the MDI parent is not shown).</summary>
    Friend Shared Function Vu(ByVal c As Control) As Boolean
        Dim mono As PropertyInfo = GetType(Control).GetProperty("VisibleInternal", BindingFlags.NonPublic Or BindingFlags.Instance)
        If mono IsNot Nothing Then Return CBool(mono.GetValue(c, Nothing))
        Return CBool(GetType(Control).GetMethod("GetState", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {2}))
    End Function

    Private Shared Function Boite(ByVal n As Integer) As Boolean
        Return BoitesFermees.Count > n AndAlso BoitesFermees(BoitesFermees.Count - 1).Contains(message)
    End Function

    <Fact>
    Public Sub CarterEntraxeImposeEtControles()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichGeoCarter(Nothing, EventArgs.Empty)
                  Dim c = Global.SelleLia.My.MyProject.Forms.frm0_carter
                  Dim avant As String = c.aff_aw.Text
                  Try
                      ' Minimum plus backlash: a = m (z1 + z2) / 2 = 35, + 0.1.
                      Appel(c, "AfficherBoiteEntraxe", c.aff_aw)
                      c.aff_jeu_entraxe.Text = "0.1"
                      Assert.Equal(Format(35.1, "0.000"), c.aff2_aw.Text)
                      Appel(c, "CalculerBoiteEntraxe", c.Command8)
                      Assert.Equal(35.1, entraxe_w, 6)
                      ' Below the minimum: message 6520, the distance is kept.
                      Dim n As Integer = BoitesFermees.Count
                      c.aff2_aw.Text = "30"
                      Appel(c, "CalculerBoiteEntraxe", c.Command8)
                      Assert.Contains(texte_objets(6520), String.Join(" ## ", BoitesFermees.Skip(n)))
                      Assert.Equal(35.1, entraxe_w, 6)
                  Finally
                      c.aff_aw.Text = avant
                      calcul_engrenage()
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub CarterSatellitesEtElementFixe()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichGeoCarter(Nothing, EventArgs.Empty)
                  Dim c = Global.SelleLia.My.MyProject.Forms.frm0_carter
                  Dim sat As String = c.aff_NbSatellites.Text
                  Try
                      c.aff_NbSatellites.Text = "4"
                      Assert.Equal(4, CInt(NbSatellites))
                      Assert.Equal("4", Global.SelleLia.My.MyProject.Forms.frm2_roue.aff_NbSatellites.Text)
                      ' The sun fixed while it also drives: its twin is disabled.
                      c.Rbt_2_pignon.Checked = True
                      c.Rbt_1_pignon.Checked = True
                      Assert.Equal(1, CInt(element_fixe_epicycloidal))
                      Assert.False(c.Rbt_2_pignon.Enabled)
                  Finally
                      c.Rbt_1_couronne.Checked = True
                      c.aff_NbSatellites.Text = sat
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub AnalyseVoyants()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichEngrenement(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_analyse
                  ' Tip gaps of both sides at least 0.1 m: green light.
                  Assert.True(IT1 - AI >= 0.1 * module_n And IT2 - IB >= 0.1 * module_n)
                  Assert.Equal(Color.Lime, f.index_3055.BackColor)
                  Appel(f, "Selection_index", f.index_3055)
                  Assert.True(MDI.zone_information_texte.Items.Count > 0)
              End Sub)
    End Sub

    ''' <summary>
    ''' Root radii typed 0.03 (pinion, red band: at most 0.05 m) and 0.2 (wheel, orange band) on the
    ''' start project (m 1): the weaker gear decides, so the light is red, not orange.
    ''' </summary>
    <Fact>
    Public Sub AnalyseRayonPiedRougeLEmporteSurOrange()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim fo = Global.SelleLia.My.MyProject.Forms
                  fo.frm1_pignon.aff_rf1.Text = "0.03"
                  fo.frm2_roue.aff_rf2.Text = "0.2"
                  MDI.mnuAffichEngrenement(Nothing, EventArgs.Empty)
                  Assert.Equal(Color.Red, fo.frm_analyse.index_3046.BackColor)
              End Sub)
    End Sub

    <Fact>
    Public Sub ToleranceNeufCasEtQualite()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichTolerance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_tolerance
                  Try
                      f.TabControl1.SelectedIndex = 2
                      f.Rbt_Tamb_RH50.Checked = True
                      ' Ambient RH50 is case 5; the mean backlash is shown with 3 decimals.
                      Assert.True(jb_moy(5) > 0)
                      Assert.Equal(Format(jb_moy(5), "0.000"), f.aff_jb_moy.Text)
                      Assert.True(jb_arith_min(5) < jb_moy(5) And jb_moy(5) < jb_arith_max(5))
                      ' d1 = 20 in (5, 20], m = 1 in (0.8, 1]: grade 8 F''i = 35 µm.
                      f.aff_qualite_Fi1.Text = "8"
                      Assert.Equal(0.035, CDbl(f.aff_Fi1.Text), 6)
                  Finally
                      f.TabControl1.SelectedIndex = 0
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub ResistanceCoupleEnSortie()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichResistance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  Dim avant As String = f.aff_C1.Text
                  Try
                      ' Output torque 500 through z2 / z1 = 2.5 gives 200 on the input.
                      Appel(f, "AfficherBoiteChoixValeurs", f.aff_C2)
                      f.aff_valeur_sortie.Text = "500"
                      Appel(f, "CalculerBoiteChoixValeurs", f.Button_2010)
                      Assert.Equal(200.0, CDbl(f.aff_C1.Text), 6)
                      Assert.Equal(500.0, CDbl(f.aff_C2.Text), 6)
                  Finally
                      Appel(f, "AfficherBoiteChoixValeurs", f.aff_C1)
                      f.aff_valeur_entree.Text = avant
                      Appel(f, "CalculerBoiteChoixValeurs", f.Button_2010)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub ResistanceEpaisseurJante()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichResistance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  Dim coche As CheckState = f.CheckBox2.CheckState
                  Try
                      ' Proposed rim 1.2 x (da1 - df1) / 2 + 0.01 = 1.2 x 2.25 + 0.01 = 2.71.
                      f.CheckBox2.CheckState = CheckState.Unchecked
                      f.CheckBox2.CheckState = CheckState.Checked
                      Assert.Equal("2.71", f.aff_ep_jante1.Text.Replace(",", "."))
                      ' A rim of 1 is below half the tooth height: red.
                      f.CheckBox2.CheckState = CheckState.Unchecked
                      f.aff_ep_jante1.Text = "1"
                      Assert.Equal(Drawing.Color.LightCoral, f.aff_ep_jante1.BackColor)
                      ' 2.699 is 1.1996 tooth heights, under 1.2: orange.
                      f.aff_ep_jante1.Text = "2.699"
                      Assert.Equal(Drawing.Color.Orange, f.aff_ep_jante1.BackColor)
                  Finally
                      f.CheckBox2.CheckState = CheckState.Checked
                      f.CheckBox2.CheckState = coche
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub PignonDeportParEpaisseur()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  Try
                      ' x = (sn - m pi / 2) / (2 m tan 20) = (1.7 - 1.5708) / 0.72794 = 0.1775.
                      Appel(p, "AfficherBoiteDeport", p.aff_sn1)
                      p.aff_sn.Text = "1.7"
                      Appel(p, "CalculerBoiteDeport", p.Command9)
                      Assert.Equal(Format(0.1775, "0.0000"), p.aff_x1.Text)
                      Assert.Equal(0.1775, deport1, 4)
                  Finally
                      Appel(p, "AfficherBoiteDeport", p.aff_x1)
                      p.aff_x.Text = "0"
                      Appel(p, "CalculerBoiteDeport", p.Command9)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub PignonHauteurDent()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  Try
                      ' ha 1.25, hf 1.5: da = 20 + 2.5 = 22.5, df = 20 - 3 = 17.
                      p.AfficherBoiteHauteurDent(Nothing, EventArgs.Empty)
                      p.RadioButton_1_25_1_50.Checked = True
                      Appel(p, "changement_hauteur_dent", p.Button1)
                      Assert.Equal(22.5, dtete1, 6)
                      Assert.Equal(17.0, dpied1, 6)
                  Finally
                      p.AfficherBoiteHauteurDent(Nothing, EventArgs.Empty)
                      Appel(p, "changement_hauteur_dent", p.Button1)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub MouleRetraitEtDecoupeFil()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim m = MDI()
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  m.mnuAffichMoule(m.ToolStripMenuOutilsMoule1, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_moule
                  Dim retrait As String = f.aff_retraitD1.Text
                  Try
                      ' 2 % shrinkage on the 22 mm tip: 22.44 in the mould.
                      f.aff_retraitD1.Text = "2"
                      Assert.Equal(22.44, dtete1_M, 6)
                      ' Helix 15 deg, wire 0.2: theta = 2 b tan(beta) / d_M in degrees.
                      p.aff_beta.Text = "15"
                      f.aff_b_M_1.Text = "0.2"
                      Dim teta As Double = 2 * 0.2 * Math.Tan(beta1_M) / dprimitif1_M * 180 / Math.PI
                      Assert.True(teta > 0.2)
                      Assert.Equal(Format(teta, "0.000"), f.aff_teta_1.Text)
                  Finally
                      p.aff_beta.Text = "0"
                      f.aff_retraitD1.Text = retrait
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub CarterControle6530()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichGeoCarter(Nothing, EventArgs.Empty)
                  Dim c = Global.SelleLia.My.MyProject.Forms.frm0_carter
                  Try
                      ' Tips 22 and 52: beyond (22 + 52) / 2 = 37 the tip circles part, message 6530.
                      Dim n As Integer = BoitesFermees.Count
                      Appel(c, "AfficherBoiteEntraxe", c.aff_aw)
                      c.aff2_aw.Text = "37.5"
                      Appel(c, "CalculerBoiteEntraxe", c.Command8)
                      Assert.Contains(texte_objets(6530), String.Join(" ## ", BoitesFermees.Skip(n)))
                      Assert.Equal(35.0, entraxe_w, 6)
                  Finally
                      calcul_engrenage()
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub CarterEpicycloidalAccepteSonEntraxe()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichGeoCarter(Nothing, EventArgs.Empty)
                  Dim c = Global.SelleLia.My.MyProject.Forms.frm0_carter
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  Dim r = Global.SelleLia.My.MyProject.Forms.frm2_roue
                  Dim k = Global.SelleLia.My.MyProject.Forms.frm3_roue
                  Try
                      ' Helical beta 10, mn 1.5, z 15/18/51, x 0: both limits are 1.5 (15 + 18) / (2 cos 10)
                      ' = 25.13181, shown 25.132; the proposal 25.132 is taken without message 6530.
                      MDI.SelectionEngrenageParEtage(MDI.ToolStripMenuItem107, EventArgs.Empty)
                      p.aff_mn.Text = "1.5" : p.aff_beta.Text = "10" : p.aff_Z1.Text = "15" : r.aff_Z2.Text = "18" : k.aff_Z3.Text = "51"
                      calcul_engrenage()
                      Assert.Equal("25.132", c.aff_a_couronne.Text)
                      Dim n As Integer = BoitesFermees.Count
                      Appel(c, "AfficherBoiteEntraxe", c.aff_aw)
                      c.Option2.Checked = True
                      Assert.Equal("25.132", c.aff2_aw.Text)
                      Appel(c, "CalculerBoiteEntraxe", c.Command8)
                      Assert.DoesNotContain(texte_objets(6530), String.Join(" ## ", BoitesFermees.Skip(n)))
                      Assert.Equal(25.132, entraxe_w, 6)
                      Assert.Equal(Color.White, c.aff_aw.BackColor)
                      ' 25.5 suits sun-planet (up to (da1 + da2) / 2 = 28.13) but not planet-ring, and
                      ' 25.0 the reverse: each is refused and aff_aw keeps 25.132.
                      For Each v As String In New String() {"25.5", "25.0"}
                          Appel(c, "AfficherBoiteEntraxe", c.aff_aw)
                          c.aff2_aw.Text = v
                          Appel(c, "CalculerBoiteEntraxe", c.Command8)
                          Assert.Equal("25.132", c.aff_aw.Text)
                      Next
                  Finally
                      MDI.SelectionEngrenageParEtage(MDI.ToolStripMenuItem101, EventArgs.Empty)
                      MDI.mnuFileNew(Nothing, EventArgs.Empty)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub ResistanceToursParDefaut()
        Demarrage.Demarrer()
        SurUI(Sub()
                  ' File > New sets 2500 turns on the pinion (250 rpm), 1000 on the wheel (z2 / z1 = 2.5).
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  Assert.Equal(2500.0, Nb_Tours_entree, 6)
                  Assert.Equal(Format(1000.0, "0.00E+00"), f.aff_nb_cycles2.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub ResistanceVDI2736()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichResistance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  Dim coche As CheckState = f.CheckBox6.CheckState
                  Try
                      f.CheckBox6.CheckState = CheckState.Checked
                      f.CheckBox6.CheckState = CheckState.Unchecked
                      Assert.False(Vu(f.aff_sigmaH0_VDI))
                      f.CheckBox6.CheckState = CheckState.Checked
                      Assert.True(Vu(f.aff_sigmaH0_VDI))
                      ' The coefficient notes open from DOCS (no 6230 "file not found" box).
                      Dim n As Integer = BoitesFermees.Count
                      Appel(f, "Button3_Click", f.Button3)
                      Assert.EndsWith("Coef_VDI2736.TXT", FileFichier)
                      Assert.Equal(n, BoitesFermees.Count)
                  Finally
                      f.CheckBox6.CheckState = coche
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub MouleSansNaNAvantCalcul()
        Demarrage.Demarrer()
        SurUI(Sub()
                  ' The mould form is first built by calcul_engrenage before the kernel has the mould
                  ' diameters (all 0): the wire-cut boxes must not show NaN.
                  Dim d As Double = dprimitif1_M
                  dprimitif1_M = 0
                  Dim f As New frm_moule()
                  Try
                      Assert.DoesNotContain("NaN", f.aff_teta_1.Text & f.aff_delta1_1.Text)
                  Finally
                      dprimitif1_M = d
                      f.Dispose()
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub RoueEtCouronneDeportDiametres()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim r = Global.SelleLia.My.MyProject.Forms.frm2_roue
                  Dim k = Global.SelleLia.My.MyProject.Forms.frm3_roue
                  Try
                      ' Wheel z 50, m 1, ha 1, hf 1.25; x2 = 0.3 keeping the heights:
                      ' da2 = 50 + 2 (0.3 + 1) = 52.6, df2 = 50 + 2 (0.3 - 1.25) = 48.1.
                      Appel(r, "AfficherBoiteDeport", r.aff_x2)
                      r.aff_x.Text = "0.3"
                      r.Option5.Checked = True
                      Appel(r, "CalculerBoiteDeport", r.Command9)
                      Assert.Equal(0.3, deport2, 6)
                      Assert.Equal(52.6, dtete2, 6)
                      Assert.Equal(48.1, dpied2, 6)
                      ' Tip 53: ha2 = (53 - 50 - 0.6) / 2 = 1.2. Root from hf 1.4: 50 + 2 (0.3 - 1.4) = 47.8.
                      Appel(r, "AfficherBoiteDtete", r.aff_da2)
                      r.aff2_da2.Text = "53"
                      Appel(r, "CalculerBoiteDtete", r.Command11)
                      Assert.Equal("1.200", r.aff_ha2.Text)
                      Appel(r, "AfficherBoiteDpied", r.aff_hf2)
                      r.aff2_hf2.Text = "1.4"
                      Appel(r, "CalculerBoiteDpied", r.Command10)
                      Assert.Equal(47.8, dpied2, 6)
                      ' Ring of the planetary set, z 54: sn 1.4 gives x3 = (pi / 2 - 1.4) / (2 tan 20) = 0.2346;
                      ' internal tip da3 = 54 - 2 (1 - x3) = 52.469, root 54 + 2 (1.25 + x3) = 56.969.
                      MDI.SelectionEngrenageParEtage(MDI.ToolStripMenuItem107, EventArgs.Empty)
                      Appel(k, "AfficherBoiteDeport", k.aff_sn3)
                      k.aff_sn.Text = "1.4"
                      k.Option5.Checked = True
                      Appel(k, "CalculerBoiteDeport", k.Command9)
                      Assert.Equal("0.2346", k.aff_x3.Text)
                      Assert.Equal("52.469", k.aff_da3.Text)
                      Assert.Equal("56.969", k.aff_df3.Text)
                  Finally
                      MDI.SelectionEngrenageParEtage(MDI.ToolStripMenuItem101, EventArgs.Empty)
                      MDI.mnuFileNew(Nothing, EventArgs.Empty)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub VisEpaisseurFiletEtRayonPiedMaxi()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  Try
                      MDI.SelectionEngrenageParEtage(MDI.ToolStripMenuItem103, EventArgs.Empty)
                      ' Thread thickness 1.7 on mn 1: coefficient 1.7 / pi = 0.5411.
                      Appel(p, "AfficherBoiteEpFilet", p.aff_sn1_vis)
                      p.aff_sn_vis.Text = "1.7"
                      Appel(p, "CalculerBoiteEpFilet", p.Command18)
                      Assert.Equal("0.5411", p.aff_Csx1.Text)
                      Assert.Equal(0.5411 * pasAxial, st1, 9)
                      ' Largest root fillet in the thread space: r (1 / cos at - tan at) = p / 2 - s / 2
                      ' - (d1 - df1) / 2 tan at (about 0.382 here), taken up to the next 0.01 mt step.
                      Dim at As Double = alpha_t, h As Double = (dprimitif1 - dpied1) / 2
                      Dim rf As Double = (pasAxial / 2 - st1 / 2 - h * Math.Tan(at)) / (1 / Math.Cos(at) - Math.Tan(at))
                      Dim pas As Double = 0.01 * module_t
                      p.AfficherBoiteRfMaxi()
                      Assert.Equal(Format(Math.Ceiling(rf / pas) * pas, "0.00"), p.aff_rf1_max.Text)
                      Assert.InRange(rf, 0.37, 0.39)
                  Finally
                      MDI.SelectionEngrenageParEtage(MDI.ToolStripMenuItem101, EventArgs.Empty)
                      MDI.mnuFileNew(Nothing, EventArgs.Empty)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub ToleranceImageEtExportRefuse()
        Demarrage.Demarrer()
        SurUI(Sub()
                  MDI.mnuAffichTolerance(Nothing, EventArgs.Empty)
                  Dim f = Global.SelleLia.My.MyProject.Forms.frm_tolerance
                  Dim nom As String = IO.Path.Combine(Dossier(), "DOCS", "print", "image.bmp")
                  If IO.File.Exists(nom) Then IO.File.Delete(nom)
                  Try
                      ' The graph (480 x 320) is written at screen scale 1920 / 1920 plus an 8 px margin.
                      Appel(f, "sauvegarde_image", f.Button44)
                      Using b As New Bitmap(nom)
                          Assert.Equal(New Size(f.Picture2.Width + 8, f.Picture2.Height + 8), b.Size)
                      End Using
                      ' Export: the unlicensed version refuses with 6080 and opens no file dialog.
                      Dim n As Integer = BoitesFermees.Count
                      f.TabControl1.SelectedIndex = 0
                      Appel(f, "Export_Resultats", f.Button_4)
                      Assert.Equal(1, BoitesFermees.Count - n)
                      Assert.Contains(texte_objets(6080), BoitesFermees.Last())
                      Assert.Equal(2, f.TabControl1.SelectedIndex)
                  Finally
                      f.TabControl1.SelectedIndex = 0
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub CarterControle6510()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  MDI.mnuAffichGeoCarter(Nothing, EventArgs.Empty)
                  Dim c = Global.SelleLia.My.MyProject.Forms.frm0_carter
                  Try
                      ' The shift pop-up's "no diameters" option blanks da1: dtete1 = 0, so a valid
                      ' distance of 35.2 is refused with 6510 and aff_aw keeps 35.000.
                      Appel(p, "AfficherBoiteDeport", p.aff_x1)
                      p.aff_x.Text = "0"
                      p.Option6.Checked = True
                      Appel(p, "CalculerBoiteDeport", p.Command9)
                      Assert.Equal(0.0, dtete1)
                      Dim n As Integer = BoitesFermees.Count
                      Appel(c, "AfficherBoiteEntraxe", c.aff_aw)
                      c.aff2_aw.Text = "35.2"
                      Appel(c, "CalculerBoiteEntraxe", c.Command8)
                      Assert.Contains(texte_objets(6510), String.Join(" ## ", BoitesFermees.Skip(n)))
                      Assert.Equal(Format(35.0, "0.000"), c.aff_aw.Text)
                  Finally
                      Appel(p, "AfficherBoiteDeport", p.aff_x1)
                      p.aff_x.Text = "0"
                      p.Option5.Checked = True
                      Appel(p, "CalculerBoiteDeport", p.Command9)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub PignonAngleHeliceDansLaFenetre()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim p = Global.SelleLia.My.MyProject.Forms.frm1_pignon
                  Dim choix = Sub(r As RadioButton)
                                  r.Checked = True
                                  Appel(p, "affichage_droit_helical", r)
                              End Sub
                  Try
                      ' Helix boxes shown while the train menu is closed, hidden (spur) before it opens
                      ' again: the page is 250 narrower while they are hidden. Then the page is shown
                      ' again, as its window is under Mono (the MDI window is never shown here): Mono
                      ' takes the anchors again from where the hidden boxes stand.
                      choix(p.RbtDentureHelical)
                      MDI.Afficher_Cacher_MenuTrain(MDI.Button000, EventArgs.Empty)
                      choix(p.RbtDentureDroit)
                      MDI.Afficher_Cacher_MenuTrain(MDI.Button000, EventArgs.Empty)
                      p.Panel1.Hide()
                      p.Panel1.Show()
                      choix(p.RbtDentureHelical)
                      Assert.True(p.Panel1.ClientRectangle.Contains(p.aff_beta.Bounds), p.aff_beta.Bounds.ToString() & " in " & p.Panel1.ClientRectangle.ToString())
                  Finally
                      choix(p.RbtDentureDroit)
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' Chamfered tip chosen in the pinion and wheel windows: the chamfer box's window lies in the
    ''' window of its container Panel1 (Mono's parent of a handle). With the MDI parent taken in Load,
    ''' Mono made the form's window again and Activated made the box meanwhile in Panel1's first
    ''' window, which is not shown: the box was never painted.
    ''' </summary>
    <Fact>
    Public Sub ChanfreinPignonEtRoue_DansLaFenetreDePanel1()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim f = Global.SelleLia.My.MyProject.Forms
                  Dim parent = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("GetParent", BindingFlags.NonPublic Or BindingFlags.Static)
                  MDI.mnuAffichGeoElement1(Nothing, EventArgs.Empty)
                  MDI.mnuAffichGeoElement2(Nothing, EventArgs.Empty)
                  For Each t In {Tuple.Create(f.frm1_pignon.aff_formeTete1, CType(f.frm1_pignon.aff_chTete1, Control)), Tuple.Create(f.frm2_roue.aff_formeTete2, CType(f.frm2_roue.aff_chTete2, Control))}
                      Dim avant = t.Item1.Text
                      Try
                          t.Item1.Text = texte_objets(2274)
                          Assert.True(Vu(t.Item2))
                          Assert.Equal(t.Item2.Parent.Handle, CType(parent.Invoke(Nothing, New Object() {t.Item2.Handle, False}), IntPtr))
                      Finally
                          t.Item1.Text = avant
                      End Try
                  Next
              End Sub)
    End Sub

    ''' <summary>
    ''' After the start and the windows opened later (materials, simulation, trains, mould), no window
    ''' of the program is registered under a handle that is not its own: with the MDI parent taken in
    ''' Load, Mono made the window again and left the first one registered and standing under the
    ''' others, where it took the mouse after a close (ObjectDisposedException at exit).
    ''' </summary>
    <Fact>
    Public Sub FenetresEnfantsFaitesUneSeuleFois()
        TracesTests.AvecFenetre(Sub()
                                    Dim m = MDI()
                                    For Each b As ToolStripItem In {m.ToolStripButtonOutilsMatiere, m.ToolStripButtonOutilsSimulations, m.ToolStripButtonOutilsTrains, m.ToolStripMenuOutilsMoule1}
                                        b.PerformClick()
                                    Next
                                    Dim fenetres = CType(GetType(NativeWindow).GetField("window_collection", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Hashtable)
                                    Dim doubles As New List(Of String)
                                    For Each e As DictionaryEntry In fenetres
                                        Dim proprietaire = TryCast(e.Value.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(e.Value), Form)
                                        If proprietaire IsNot Nothing AndAlso proprietaire.IsHandleCreated AndAlso proprietaire.Handle <> CType(e.Key, IntPtr) Then doubles.Add(proprietaire.Name)
                                    Next
                                    m.mnuAffichGeoElement1(Nothing, EventArgs.Empty)
                                    Assert.Empty(doubles)
                                End Sub)
    End Sub

End Class
