Imports System.Reflection

' Pinion, strength and control windows as the user opens them (toolbar handlers of MDIdenture),
' for two gear types; the basic/expert switch; typing a value recalculates; control window
' inputs, pin buttons and the ISO 1328 export.
Public Class ElementsControleTests

    Private Shared Function Fo() As Global.SelleLia.My.MyProject.MyForms
        Return Global.SelleLia.My.MyProject.Forms
    End Function

    ''' <summary>Own visibility of a control and its containers up to the form, or up to jusqua (never shown in tests).</summary>
    Private Shared Function Affiche(ByVal c As Control, Optional ByVal jusqua As Control = Nothing) As Boolean
        Dim mono As PropertyInfo = GetType(Control).GetProperty("VisibleInternal", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim net As MethodInfo = GetType(Control).GetMethod("GetState", BindingFlags.NonPublic Or BindingFlags.Instance)
        While c IsNot Nothing AndAlso Not TypeOf c Is Form AndAlso c IsNot jusqua
            Dim vu As Boolean
            If mono IsNot Nothing Then vu = CBool(mono.GetValue(c, Nothing)) Else vu = CBool(net.Invoke(c, New Object() {2}))
            If Not vu Then Return False
            c = c.Parent
        End While
        Return True
    End Function

    Private Shared Sub Appel(ByVal cible As Object, ByVal nom As String, ByVal sender As Object)
        cible.GetType().GetMethod(nom, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(cible, New Object() {sender, EventArgs.Empty})
    End Sub

    ''' <summary>Basic (False) or expert (True) from the main form's menu items.</summary>
    Private Shared Sub Mode(ByVal expert As Boolean)
        Dim md = Fo.MDIdenture
        Appel(md, "Commande_Basic_Expert", If(expert, md.ToolStripMenuItem2, md.ToolStripMenuItem1))
    End Sub

    ''' <summary>Stage 1 of the given type, work, then stage 1 back to exter and expert mode as before.</summary>
    Private Shared Sub SurType(ByVal item As Func(Of MDIdenture, ToolStripMenuItem), ByVal travail As Action)
        Demarrer()
        SurUI(Sub()
                  Dim expert_avant = basic_expert
                  Try
                      Fo.MDIdenture.SelectionEngrenageParEtage(item(Fo.MDIdenture), EventArgs.Empty)
                      travail()
                  Finally
                      Mode(expert_avant)
                      Fo.MDIdenture.SelectionEngrenageParEtage(Fo.MDIdenture.ToolStripMenuItem101, EventArgs.Empty)
                      calcul_engrenage()
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub Pignon_exter_et_vis()
        SurType(Function(m) m.ToolStripMenuItem103,
                Sub()
                    Dim p = Fo.frm1_pignon
                    Fo.MDIdenture.mnuAffichGeoElement1(Nothing, EventArgs.Empty)
                    ' Worm: thread factor Csx1 and worm thickness instead of the shift
                    Assert.True(Affiche(p.aff_Csx1)) : Assert.True(Affiche(p.aff_sn1_vis))
                    Assert.False(Affiche(p.aff_x1))
                    Fo.MDIdenture.SelectionEngrenageParEtage(Fo.MDIdenture.ToolStripMenuItem101, EventArgs.Empty)
                    Fo.MDIdenture.mnuAffichGeoElement1(Nothing, EventArgs.Empty)
                    Assert.True(Affiche(p.aff_x1)) : Assert.False(Affiche(p.aff_Csx1))
                    ' Span over k teeth only in expert mode
                    Mode(False) : p.affichage_elements()
                    Assert.False(Affiche(p.aff_wkn1))
                    Mode(True) : p.affichage_elements()
                    Assert.True(Affiche(p.aff_wkn1))
                    ' Typing the tooth count recalculates: d1 = 1 * 18
                    p.aff_Z1.Text = "18"
                    Assert.Equal("18.000", p.aff_dp1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Resistance_exter_et_vis()
        SurType(Function(m) m.ToolStripMenuItem103,
                Sub()
                    Dim r = Fo.frm_resistance
                    Fo.MDIdenture.mnuAffichResistance(Nothing, EventArgs.Empty)
                    ' Worm wheel panel only
                    Assert.True(Affiche(r.aff_sigmaHm_VDI)) : Assert.False(Affiche(r.aff_sigmaF0_1_ISO))
                    Fo.MDIdenture.SelectionEngrenageParEtage(Fo.MDIdenture.ToolStripMenuItem101, EventArgs.Empty)
                    Fo.MDIdenture.mnuAffichResistance(Nothing, EventArgs.Empty)
                    Assert.True(Affiche(r.aff_sigmaF0_1_ISO)) : Assert.False(Affiche(r.aff_sigmaHm_VDI))
                    ' Radius-root (DR) stresses only in expert mode
                    Mode(False) : r.affichage_elements()
                    Assert.False(Affiche(r.aff_sigmaF0_1_DR))
                    Mode(True) : r.affichage_elements()
                    Assert.True(Affiche(r.aff_sigmaF0_1_DR))
                    ' Typing E1 = E2 four times larger recalculates: ZE, so sigmaH, doubles
                    r.aff_E1.Text = "2000" : r.aff_E2.Text = "2000"
                    Dim s1 = sigmaH0_NF_ISO
                    r.aff_E1.Text = "8000" : r.aff_E2.Text = "8000"
                    Assert.Equal(2 * s1, sigmaH0_NF_ISO, 6)
                    Assert.Equal(Format(2 * s1, "0.00"), r.aff_sigmaH0_NF_ISO.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Controle_exter_et_epicycloidal_saisies()
        SurType(Function(m) m.ToolStripMenuItem107,
                Sub()
                    Dim c = Fo.frm_controle
                    Fo.MDIdenture.mnuAffichGeoControle(Nothing, EventArgs.Empty)
                    ' Ring tab and the ring's group on the ISO tab (a page not selected is hidden itself)
                    Assert.True(c.TabControl1.TabPages.Contains(c.TabPage3))
                    Assert.True(Affiche(c.GroupBox43, c.GroupBox43.Parent))
                    Assert.Equal(texte_objets(1800), c.Button_4.Text)
                    Fo.MDIdenture.SelectionEngrenageParEtage(Fo.MDIdenture.ToolStripMenuItem101, EventArgs.Empty)
                    Fo.MDIdenture.mnuAffichGeoControle(Nothing, EventArgs.Empty)
                    Assert.False(c.TabControl1.TabPages.Contains(c.TabPage3))
                    Assert.False(Affiche(c.GroupBox43, c.GroupBox43.Parent))
                    ' Each input recalculates
                    c.aff_nbkp1.Text = "4"
                    Assert.Equal(Format(Math.Cos(Math.PI / 9) * (3.5 * Math.PI + 20 * (Math.Tan(Math.PI / 9) - Math.PI / 9)), "0.000"), c.aff_wkn1.Text)
                    c.aff_dpigep1.Text = "1.9"
                    Assert.Equal(1.9, Dpige1_p) : Assert.Equal(Format(L1_1, "0.000"), c.aff_L1_1.Text)
                    c.aff_qualite1.Text = "9"
                    Assert.Equal("0.018", c.aff_FalphaT1.Text)
                    c.aff4_Z1_etalon.Text = "40"
                    Assert.Equal(40.0, nbdent1_Etalon)
                    Assert.Equal(Format(TR1_moy, "0.000"), c.aff4_TR1_moy.Text)
                    Assert.InRange(TR1_moy, 29.9, 30.1)    ' (20 + 40) / 2 with x = 0
                End Sub)
    End Sub

    <Fact>
    Public Sub Controle_bouton_pige_dessine()
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    Dim c = Fo.frm_controle
                    Appel(c, "Affichage_pige_profil", c.Command1)
                    Dim t = Fo.frm_tracage
                    Assert.Equal(texte_objets(5210), t.nom_epure.Text)
                    Using b As New Bitmap(t.image_dent.Width, t.image_dent.Height)
                        ' The drawing goes to the window's off-screen buffer, shown on Paint.
                        Assert.NotNull(t.dessinBufferred)
                        Using g = Graphics.FromImage(b)
                            t.dessinBufferred.Render(g)
                        End Using
                        Dim couleurs As New HashSet(Of Integer)
                        For x = 0 To b.Width - 1 Step 7
                            For y = 0 To b.Height - 1 Step 7
                                couleurs.Add(b.GetPixel(x, y).ToArgb())
                            Next
                        Next
                        Assert.True(couleurs.Count > 1)
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub Controle_export_ISO1328()
        SurType(Function(m) m.ToolStripMenuItem101,
                Sub()
                    Fo.frm_controle.aff_qualite1.Text = "9"
                    Dim fichier As String = IO.Path.Combine(IO.Path.GetTempPath(), "verif_iso1328.txt")
                    If IO.File.Exists(fichier) Then IO.File.Delete(fichier)
                    SaveFile_Tolerance_ISO1328_TXT(fichier)
                    Dim texte = IO.File.ReadAllText(fichier)
                    Assert.Contains("Excel", texte)
                    Assert.Contains(Fo.frm_controle.aff_FalphaT1.Text, texte)
                End Sub)
    End Sub

End Class
