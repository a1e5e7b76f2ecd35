Imports System.Math

' The kernel (calcul_exter_inter_crem_vis and its parts) as the program joins it: the type is
' chosen from the stage menu, the form boxes are typed, calcul_engrenage runs as from the OK
' button, and the results are read from the forms or the globals.
Public Class NoyauTests

    Private Shared ReadOnly an As Double = 20 * PI / 180

    Private Shared Function Fo() As Global.SelleLia.My.MyProject.MyForms
        Return Global.SelleLia.My.MyProject.Forms
    End Function

    Private Shared Function Md() As MDIdenture
        Return Global.SelleLia.My.MyProject.Forms.MDIdenture
    End Function

    ''' <summary>Picks a type for stage 1 from its menu item, runs the work, puts stage 1 back to exter.</summary>
    Private Shared Sub SurType(ByVal item As Func(Of MDIdenture, ToolStripMenuItem), ByVal travail As Action)
        Demarrer()
        SurUI(Sub()
                  Try
                      Md().SelectionEngrenageParEtage(item(Md()), EventArgs.Empty)
                      travail()
                  Finally
                      Md().SelectionEngrenageParEtage(Md().ToolStripMenuItem101, EventArgs.Empty)
                      calcul_engrenage()
                  End Try
              End Sub)
    End Sub

    Private Shared Function Val(ByVal t As TextBox) As Double
        Return Double.Parse(t.Text, Globalization.CultureInfo.InvariantCulture)
    End Function

    <Fact>
    Public Sub Exter_cote_sur_3_dents()
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    ' m=2, z=20/50: span over k=3 teeth = m cos20° (2.5 pi + z inv20°) = 15.321
                    Fo.frm1_pignon.aff_mn.Text = "2"
                    Fo.frm1_pignon.aff_da1.Text = "44" : Fo.frm1_pignon.aff_df1.Text = "35"
                    Fo.frm2_roue.aff_da2.Text = "104" : Fo.frm2_roue.aff_df2.Text = "95"
                    Fo.frm0_carter.aff_aw.Text = "70"
                    calcul_engrenage()
                    Assert.Equal("exter", type_engrenage)
                    Assert.Equal("3", Fo.frm1_pignon.aff_k1.Text)
                    Dim wk = 2 * Cos(an) * (2.5 * PI + 20 * (Tan(an) - an))
                    Assert.Equal(wk, Val(Fo.frm1_pignon.aff_wkn1), 3)
                End Sub)
    End Sub

    <Fact>
    Public Sub Conique_nombre_de_dents_refait_l_autre_roue()
        SurType(Function(m) m.ToolStripMenuItem104,
                Sub()
                    ' Bevel defaults z 20/50, m 1, shafts at 90°, ha 1. z1 25: delta2 = atan(50/25),
                    ' da2 = 50 + 2 cos delta2; then z2 40: delta1 = atan(25/40), da1 = 25 + 2 cos delta1.
                    Fo.frm1_pignon.aff_Z1.Text = "25"
                    Assert.Equal(Format(50 + 2 * Cos(Atan(2)), "0.000"), Fo.frm2_roue.aff_da2.Text)
                    Fo.frm2_roue.aff_Z2.Text = "40"
                    Assert.Equal(Format(25 + 2 * Cos(Atan(25 / 40)), "0.000"), Fo.frm1_pignon.aff_da1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Conique_effort_au_rayon_moyen_et_angle_de_tete()
        SurType(Function(m) m.ToolStripMenuItem104,
                Sub()
                    ' Defaults m 1, z 20/50, shaft angle 90°: delta1 = atan(0.4), delta2 = atan(2.5). The
                    ' widths typed 20 and 20 (each box runs the calculation): Rm2 = 25 - 10 sin(delta2) =
                    ' 15.715 and Ft = C2 / Rm2, not from the mean radius of the 10 mm face.
                    Fo.frm1_pignon.aff_b1.Text = "20" : Fo.frm2_roue.aff_b2.Text = "20"
                    Dim d1 = Atan(0.4), d2 = Atan(2.5)
                    Assert.Equal(couple2 / (25 - 10 * Sin(d2)), forceTang_1_2, 6)
                    ' da1 22.5: ha1 = 2.5 / (2 cos(delta1)) = 1.3463, delta_a1 = delta1 + atan(2 sin(delta1) ha1 / 20).
                    Fo.frm1_pignon.aff_da1.Text = "22.5"
                    calcul_engrenage()
                    Assert.Equal(d1 + Atan(2 * Sin(d1) * 2.5 / (2 * Cos(d1)) / 20), delta_a1, 6)
                End Sub)
    End Sub

    <Fact>
    Public Sub Epicycloidal_porte_satellites_fixe_vitesse_du_satellite()
        SurType(Function(m) m.ToolStripMenuItem107,
                Sub()
                    ' Carrier fixed, ring driving, z 18/18/54 (defaults): the planet turns z3/z2 = 3
                    ' times per ring turn (Willis, carrier speed 0), so 2000 ring turns give 6000.
                    Dim vitesse As Double = vitesse_global_entree
                    Dim tours As Double = NbTours_global_entree
                    Try
                        vitesse_global_entree = 1000
                        NbTours_global_entree = 2000
                        Fo.frm0_carter.Rbt_1_porte_sat.Checked = True
                        Fo.frm0_carter.Rbt_2_couronne.Checked = True
                        calcul_engrenage()
                        Assert.Equal(1000.0, vitesse_entree(1))
                        Assert.Equal(3000.0, VitRotation_2(1), 6)
                        Assert.Equal(6000.0, NbTours_2(1), 6)
                    Finally
                        vitesse_global_entree = vitesse
                        NbTours_global_entree = tours
                        Fo.frm0_carter.Rbt_1_couronne.Checked = True
                        Fo.frm0_carter.Rbt_2_pignon.Checked = True
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub Inter_rapport_de_conduite()
        SurType(Function(m) m.ToolStripMenuItem102,
                Sub()
                    calcul_engrenage()
                    Assert.Equal("inter", type_engrenage)
                    ' Ring da2=48: (sqrt(11² - rb1²) - sqrt(24² - rb2²) + 15 sin20°) / (pi cos20°) = 2.011
                    Dim rb1 = 10 * Cos(an), rb2 = 25 * Cos(an)
                    Dim eps = (Sqrt(121 - rb1 ^ 2) - Sqrt(576 - rb2 ^ 2) + 15 * Sin(an)) / (PI * Cos(an))
                    Assert.Equal(eps, epsilonA, 3)
                    Assert.Equal(Format(eps, "0.000"), Fo.frm_analyse.aff_epsilonA.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Cremaillere_rapport_de_conduite()
        SurType(Function(m) m.ToolStripMenuItem106,
                Sub()
                    ' Rack pitch line at 20, addendum 1 (da1=21); pinion z=44 (da2=46) at 20+22=42.
                    Fo.frm2_roue.aff_Z2.Text = "44" : Fo.frm2_roue.aff_da2.Text = "46" : Fo.frm2_roue.aff_df2.Text = "41.5"
                    Fo.frm0_carter.aff_aw.Text = "42"
                    calcul_engrenage()
                    Assert.Equal("cremaillere", type_engrenage)
                    ' (ha / sin20° + sqrt(23² - rb2²) - 22 sin20°) / (pi cos20°)
                    Dim rb2 = 22 * Cos(an)
                    Dim eps = (1 / Sin(an) + Sqrt(23 ^ 2 - rb2 ^ 2) - 22 * Sin(an)) / (PI * Cos(an))
                    Assert.Equal(eps, epsilonA, 4)
                End Sub)
    End Sub

    <Fact>
    Public Sub RoueVis_diametre_de_la_vis()
        SurType(Function(m) m.ToolStripMenuItem103,
                Sub()
                    ' Two starts, lead angle 8°, mn=1: d1 = mn z1 / sin(gamma) = 14.371
                    Fo.frm1_pignon.aff_Z1.Text = "1"
                    Fo.frm1_pignon.aff_beta.Text = "8"
                    calcul_engrenage()
                    Assert.Equal("roue-vis", type_engrenage)
                    Assert.Equal(1 / Sin(8 * PI / 180), Val(Fo.frm1_pignon.aff_dp1), 3)
                End Sub)
    End Sub

    <Fact>
    Public Sub Epicycloidal_rapport_et_montage_4_ou_3_satellites()
        SurType(Function(m) m.ToolStripMenuItem107,
                Sub()
                    Fo.frm1_pignon.aff_Z1.Text = "14" : Fo.frm1_pignon.aff_da1.Text = "16" : Fo.frm1_pignon.aff_df1.Text = "11.5"
                    Fo.frm2_roue.aff_Z2.Text = "20" : Fo.frm2_roue.aff_da2.Text = "22" : Fo.frm2_roue.aff_df2.Text = "17.5"
                    Fo.frm0_carter.aff_aw.Text = "17"
                    Fo.frm0_carter.Rbt_1_couronne.Checked = True
                    Fo.frm0_carter.Rbt_2_pignon.Checked = True
                    Fo.frm0_carter.aff_NbSatellites.Text = "4"
                    calcul_engrenage()
                    Assert.Equal("epicycloidal", type_engrenage)
                    ' Ring fixed, sun driving the carrier: i = 1 + z3/z1 = 1 + 54/14 = 4.8571
                    Assert.Equal(1 + 54 / 14, GearRatio_u_epic, 6)
                    ' (z1 + z3) / 4 = 17 teeth: equally spaced planets fit
                    Assert.Equal("OK", Fo.frm0_carter.aff_montage_OK.Text)
                    Fo.frm0_carter.aff_NbSatellites.Text = "3"
                    calcul_engrenage()
                    ' 68 / 3 = 22.67: they do not
                    Assert.Equal("Not OK", Fo.frm0_carter.aff_montage_OK.Text)
                    Assert.Equal(1 + 54 / 14, GearRatio_u_epic, 6)
                End Sub)
    End Sub

    <Fact>
    Public Sub Contraintes_pied_et_contact_cas_connu()
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    ' Steel spur pair m=2, z=20/40, x=0, da=44/84, df=35/75, a=60, b=10, trochoid roots
                    ' from a rack with rho_fP=0.76, E=210000 (nu 0.3), C1=10000 N.mm on the pinion.
                    Dim p = Fo.frm1_pignon, r = Fo.frm2_roue, s = Fo.frm_resistance
                    element_moteur = 1
                    p.aff_mn.Text = "2" : r.aff_Z2.Text = "40"
                    p.aff_da1.Text = "44" : p.aff_df1.Text = "35" : r.aff_da2.Text = "84" : r.aff_df2.Text = "75"
                    Fo.frm0_carter.aff_aw.Text = "60"
                    p.aff_formePied1.Text = texte_objets(2284) : r.aff_formePied2.Text = texte_objets(2284)
                    p.aff_rf1.Text = "0.76" : r.aff_rf2.Text = "0.76"
                    s.aff_E1.Text = "210000" : s.aff_E2.Text = "210000" : s.aff_C1.Text = "10000"
                    calcul_engrenage()
                    Assert.Equal("trocoide", FormePied1)
                    Assert.Equal(500.0, forceTang_1_2, 6)                          ' Ft = 2 C1 / d1
                    ' Hand calculation, ISO 6336-3 method B, load at the outer point of single contact
                    ' (epsilon_alpha = 1.63519): theta = 0.80591, sFn = 3.88950, rhoF = 1.14591,
                    ' hFe = 1.98559, alphaFen = 0.31552 -> YF = 1.59335, YS = 1.81597.
                    ' sigmaF0 = Ft / (b m) YF YS = 25 x 1.59335 x 1.81597 = 72.34 (KA, KV, KFbeta,
                    ' KFalpha, Ybeta, YB, YDT taken as 1 by the program).
                    Assert.Equal(72.34, Val(s.aff_sigmaF0_1_ISO), 2)
                    ' ISO 6336-2: ZH = 2.49457, ZE = 191.646, Zeps = sqrt((4 - 1.63519) / 3) = 0.88785,
                    ' sigmaH0 = ZH ZE Zeps sqrt(Ft / (b d1) (u + 1) / u) = 581.21 (KA, KV, KHbeta,
                    ' KHalpha, Zbeta, ZB/ZD taken as 1).
                    Assert.Equal(581.21, Val(s.aff_sigmaH0_NF_ISO), 2)
                End Sub)
    End Sub

    <Fact>
    Public Sub ISO1328_F_alpha_suit_la_qualite()
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    ' m=1 (range 0.5-2, mean 1), d1=20 (range 5-20, mean 10):
                    ' F_alpha = (3.2 + 0.22 sqrt(10) + 0.7) 2^((Q-5)/2) = 4.5957 2^((Q-5)/2)
                    Fo.frm_controle.aff_qualite1.Text = "9"
                    calcul_engrenage()
                    Assert.Equal(18.0, FalphaT1)                    ' 18.38 -> 18 µm
                    Assert.Equal("0.018", Fo.frm_controle.aff_FalphaT1.Text)
                    Fo.frm_controle.aff_qualite1.Text = "6"
                    calcul_engrenage()
                    Assert.Equal(6.5, FalphaT1)                     ' 6.499 -> nearest 0.5 µm
                End Sub)
    End Sub

    <Fact>
    Public Sub Module_nul_pris_a_0_1()
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    ' A zero module is taken as 0.1 (as calcul_gauche does): no error box (6400), d1 = 0.1 * 20.
                    Dim n = BoitesFermees.Count
                    Fo.frm1_pignon.aff_mn.Text = "0"
                    calcul_engrenage()
                    Assert.Equal(n, BoitesFermees.Count)
                    Assert.Equal(0.1, module_n, 9)
                    Assert.Equal("2.000", Fo.frm1_pignon.aff_dp1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Gauche_en_anglais_sens_des_helices_et_angle_des_arbres()
        SurType(Function(m) m.ToolStripMenuItem105,
                Sub()
                    ' The type's defaults: both hands right, beta 30° / 10°: sigma = 30 + 10 = 40°.
                    calcul_engrenage()
                    Assert.Equal("right hand", Fo.frm1_pignon.aff_sens1.Text)
                    Assert.Equal("right hand", Fo.frm2_roue.aff_sens2.Text)
                    Assert.Equal("40.000", Fo.frm0_carter.aff_Sigma.Text)
                    Assert.Equal(Color.White, Fo.frm1_pignon.aff_sens1.BackColor)
                End Sub)
    End Sub

    <Fact>
    Public Sub Cremaillere_et_vis_apercu_du_pignon()
        ' OK with the pinion window in front: its preview shows the rack / worm thread as its Paint
        ' handler does (pitch line at y 100, 30 px per module: root line at 100 - 1.25 x 30 = 62.5,
        ' tip line at 100 + 30 = 130), not a standard tooth (a fan of lines, a one-tooth gear).
        TracesTests.AvecFenetre(Sub()
                                    Try
                                        Fo.frm1_pignon.Activate()
                                        For Each item In {Md().ToolStripMenuItem106, Md().ToolStripMenuItem103}
                                            Md().SelectionEngrenageParEtage(item, EventArgs.Empty)
                                            calcul_engrenage()
                                            Dim bmp As New Bitmap(Fo.frm1_pignon.image_dent1.Width, Fo.frm1_pignon.image_dent1.Height)
                                            Using g = Graphics.FromImage(bmp)
                                                g.Clear(Color.White)
                                                Fo.frm_tracage.dessinBufferred.Render(g)
                                            End Using
                                            Dim traces = Function(y0 As Integer, y1 As Integer) Enumerable.Range(y0, y1 - y0 + 1).Sum(
                                                Function(y) Enumerable.Range(0, bmp.Width).Count(Function(x) bmp.GetPixel(x, y).GetBrightness() < 0.9))
                                            Assert.Equal(0, traces(0, 58))
                                            Assert.True(traces(129, 131) > 20)
                                        Next
                                    Finally
                                        Md().SelectionEngrenageParEtage(Md().ToolStripMenuItem101, EventArgs.Empty)
                                        calcul_engrenage()
                                    End Try
                                End Sub)
    End Sub

    <Fact>
    Public Sub Epicycloidal_entraxe_maxi_satellite_couronne()
        SurType(Function(m) m.ToolStripMenuItem107,
                Sub()
                    ' m 1, z 14/20/54, x sun 0.3, planet 0, ring 0.3: inv(alpha_w) = inv 20° + 2 tan 20°
                    ' x 0.3 / 34 = 0.021327, alpha_w = 22.4373°, a = 17 cos 20° / cos(alpha_w) = 17.2832
                    ' (not 17 + 0.3): at 17.3 the ring mesh has no backlash left (-0.014), refused.
                    Fo.frm1_pignon.aff_Z1.Text = "14" : Fo.frm1_pignon.aff_da1.Text = "16" : Fo.frm1_pignon.aff_df1.Text = "11.5"
                    Fo.frm2_roue.aff_Z2.Text = "20" : Fo.frm2_roue.aff_da2.Text = "22" : Fo.frm2_roue.aff_df2.Text = "17.5"
                    Fo.frm1_pignon.aff_x1.Text = "0.3" : Fo.frm3_roue.aff_x3.Text = "0.3"
                    Fo.frm0_carter.aff_aw.Text = "17.3"
                    calcul_engrenage()
                    Assert.Equal("17.283", Fo.frm0_carter.aff_a_couronne.Text)
                    Assert.Equal(-0.014, jeu_battement_epic, 3)
                    Assert.Equal(Color.LightCoral, Fo.frm0_carter.aff_aw.BackColor)
                End Sub)
    End Sub

    <Fact>
    Public Sub Inter_epaisseur_dent_couronne()
        SurType(Function(m) m.ToolStripMenuItem102,
                Sub()
                    ' mn 1.5, alpha_n 25°, z 16/61, x 0.2/0.35: ring space 1.5 (pi/2 + 2 x 0.35 tan 25°)
                    ' = 2.8458, its tooth 1.5 pi - 2.8458 = 1.8666.
                    Fo.frm1_pignon.aff_mn.Text = "1.5" : Fo.frm1_pignon.aff_An.Text = "25"
                    Fo.frm1_pignon.aff_Z1.Text = "16" : Fo.frm2_roue.aff_Z2.Text = "61"
                    Fo.frm1_pignon.aff_x1.Text = "0.2" : Fo.frm2_roue.aff_x2.Text = "0.35"
                    calcul_engrenage()
                    Assert.Equal("1.867", Fo.frm2_roue.aff_sn2.Text)
                    ' At its tip (da2 88.5, db2 = 91.5 cos 25°): 88.5 (1.8666 / 91.5 - inv 25° + inv 20.447°) = 0.564.
                    Assert.Equal("0.564", Fo.frm2_roue.aff_sta2.Text)
                    ' No backlash at the zero-backlash centre distance.
                    Fo.frm0_carter.aff_aw.Text = Format(entraxe_min, "0.000")
                    calcul_engrenage()
                    Assert.Equal(0, jeu_battement, 3)
                End Sub)
    End Sub

    <Fact>
    Public Sub Deport_en_gardant_les_hauteurs_du_calcul()
        ' The shift pop-ups' "keep addendum/dedendum" (Option5) take ha, hf as the calculation
        ' left them from the typed diameters (m 1, x 0 before, 0.2 or 0.3 after).
        Dim appel = Sub(f As Object, nom As String, s As Object) f.GetType().GetMethod(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {s, EventArgs.Empty})
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    ' z1 20, da1 23, df1 17: ha1 = (23 - 20) / 2 = 1.5, hf1 = 1.5; x1 0.3:
                    ' da1 = 20 + 2 (0.3 + 1.5) = 23.6, df1 = 20 + 2 (0.3 - 1.5) = 17.6.
                    Dim p = Fo.frm1_pignon
                    p.aff_da1.Text = "23" : p.aff_df1.Text = "17"
                    calcul_engrenage()
                    appel(p, "AfficherBoiteDeport", p.aff_x1)
                    p.aff_x.Text = "0.3" : p.Option5.Checked = True
                    appel(p, "CalculerBoiteDeport", p.Command9)
                    Assert.Equal("23.600", p.aff_da1.Text)
                    Assert.Equal("17.600", p.aff_df1.Text)
                End Sub)
        SurType(Function(m) m.ToolStripMenuItem102,
                Sub()
                    ' Ring z2 50, da2 47.6, df2 52.5: ha2 = (50 - 47.6) / 2 = 1.2, hf2 = 1.25; x2 0.2:
                    ' da2 = 50 - 2 (1.2 - 0.2) = 48, df2 = 50 + 2 (1.25 + 0.2) = 52.9.
                    Dim r = Fo.frm2_roue
                    r.aff_da2.Text = "47.6" : r.aff_df2.Text = "52.5"
                    calcul_engrenage()
                    appel(r, "AfficherBoiteDeport", r.aff_x2)
                    r.aff_x.Text = "0.2" : r.Option5.Checked = True
                    appel(r, "CalculerBoiteDeport", r.Command9)
                    Assert.Equal("48.000", r.aff_da2.Text)
                    Assert.Equal("52.900", r.aff_df2.Text)
                End Sub)
        SurType(Function(m) m.ToolStripMenuItem107,
                Sub()
                    ' Epicyclic ring z3 54, da3 51.6, df3 56.5: ha3 = 1.2, hf3 = 1.25; x3 0.2:
                    ' da3 = 54 - 2 (1.2 - 0.2) = 52, df3 = 54 + 2 (1.25 + 0.2) = 56.9.
                    Dim k = Fo.frm3_roue
                    k.aff_da3.Text = "51.6" : k.aff_df3.Text = "56.5"
                    calcul_engrenage()
                    appel(k, "AfficherBoiteDeport", k.aff_x3)
                    k.aff_x.Text = "0.2" : k.Option5.Checked = True
                    appel(k, "CalculerBoiteDeport", k.Command9)
                    Assert.Equal("52.000", k.aff_da3.Text)
                    Assert.Equal("56.900", k.aff_df3.Text)
                End Sub)
        SurType(Function(m) m.ToolStripMenuItem105,
                Sub()
                    ' Crossed gears, x1 0, da1 = d1 + 3, df1 = d1 - 3 (d1 = mn z1 / cos(beta1)): x1 0.3
                    ' with the same heights gives da1 = d1 + 0.6 mn + 3, df1 = d1 + 0.6 mn - 3.
                    Dim p = Fo.frm1_pignon
                    p.aff_x1.Text = "0"
                    calcul_engrenage()
                    Dim d1 As Double = Math.Round(dprimitif1, 3)
                    p.aff_da1.Text = Format(d1 + 3, "0.000") : p.aff_df1.Text = Format(d1 - 3, "0.000")
                    calcul_engrenage()
                    appel(p, "AfficherBoiteDeport", p.aff_x1)
                    p.aff_x.Text = "0.3" : p.Option5.Checked = True
                    appel(p, "CalculerBoiteDeport", p.Command9)
                    Assert.Equal(Format(d1 + 0.6 * module_n + 3, "0.000"), p.aff_da1.Text)
                    Assert.Equal(Format(d1 + 0.6 * module_n - 3, "0.000"), p.aff_df1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Inter_interference_O2T1_voyant_de_l_analyse()
        SurType(Function(m) m.ToolStripMenuItem102,
                Sub()
                    ' Internal defaults z 20/50, m 1, a 15, da2 48: O2T1 = sqrt(rb2² + (IT2 - IT1)²)
                    ' = sqrt((25 cos20°)² + (15 sin20°)²) = 24.046 >= da2 / 2 = 24: interference, red light.
                    Md().mnuAffichEngrenement(Nothing, EventArgs.Empty)
                    Assert.Equal(24.046, valeurO2T1, 3)
                    Assert.Equal("OUI", interference)
                    Assert.Equal(Color.Red, Fo.frm_analyse.index_3055.BackColor)
                End Sub)
    End Sub

End Class
