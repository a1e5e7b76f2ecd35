Imports System.Reflection

Public Class ResistanceTests

    ''' <summary>
    ''' Own visibility of a control and of its containers up to the form: Visible itself reads
    ''' False while the MDI parent is not on screen (the tests never show it).
    ''' </summary>
    Private Shared Function Affiche(ByVal c As Control) As Boolean
        Dim mono As PropertyInfo = GetType(Control).GetProperty("VisibleInternal", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim net As MethodInfo = GetType(Control).GetMethod("GetState", BindingFlags.NonPublic Or BindingFlags.Instance)
        While c IsNot Nothing AndAlso Not TypeOf c Is Form
            Dim vu As Boolean
            If mono IsNot Nothing Then vu = CBool(mono.GetValue(c, Nothing)) Else vu = CBool(net.Invoke(c, New Object() {2}))
            If Not vu Then Return False
            c = c.Parent
        End While
        Return True
    End Function

    <Fact>
    Public Sub AffichageElementsSuitLeTypeEngrenage()
        SurUI(Sub()
                  Dim type_avant As String = type_engrenage
                  Dim boucle_avant As Integer = index_calcul_boucle
                  ' A form of its own, built while a calculation loop is "running", so that the
                  ' designer's TextChanged events start no gear calculation.
                  index_calcul_boucle = 1
                  Dim f As New frm_resistance()
                  Try
                      ' Epicyclic train: third and fourth elements and the planet / ring stresses.
                      type_engrenage = "epicycloidal"
                      f.affichage_elements()
                      Assert.True(Affiche(f.aff_w3))
                      Assert.True(Affiche(f.aff_sigmaF0_3epi_ISO))
                      Assert.True(Affiche(f.aff_sigmaF0_1_ISO))
                      Assert.False(Affiche(f.aff_Rm1))

                      ' Bevel gears: the bevel panel only, no third gear, no rim.
                      type_engrenage = "conique"
                      f.affichage_elements()
                      Assert.False(Affiche(f.aff_w3))
                      Assert.False(Affiche(f.aff_sigmaF0_3epi_ISO))
                      Assert.False(Affiche(f.aff_sigmaF0_1_ISO))
                      Assert.True(Affiche(f.aff_sigmaF0_1_ISO_conique))
                      Assert.False(Affiche(f.aff_ep_jante1))
                  Finally
                      type_engrenage = type_avant
                      index_calcul_boucle = boucle_avant
                      f.Dispose()
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub Usure_VDI2736_coefficient_en_1e_6()
        Demarrer()
        SurUI(Sub()
                  Dim r = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  ' Start project (m 1, z 20/50, b 10, C1 100 N.mm): T2 = 0.25 N.m, Hv = 0.158314,
                  ' lFl = 1.58658 / 1.68062 mm. kw 3.4 in 10^-6 mm³/(N.m) and 2.5e7 pinion turns
                  ' (NL2 = 1e7): Wm1 = 0.25 x 2pi x 1e7 x 0.158314 x 3.4e-6 / (10 x 20 x 1.58658) = 0.0266 mm,
                  ' Wm2 = ... / (10 x 50 x 1.68062) = 0.0101 mm.
                  Assert.EndsWith("(10^-6 mm³/(N.m))", r.affichage_texte_3479.Text)
                  r.aff_kw_VDI.Text = "3.4" : r.aff_NbTours1.Text = "25000000"
                  calcul_engrenage()
                  Assert.Equal(0.026646, usure_Wm1_VDI, 6)
                  Assert.Equal("0.010", r.aff_usure2_VDI.Text)
              End Sub)
    End Sub

    ''' <summary>
    ''' Flank temperature (Button_2640) with the help zone open (the light's "?"): the tool window is
    ''' closed and made again with its temperature frame, and the messages that follow reach no closed
    ''' window. Under Mono a frm_outils_divers that took its MDI parent in Load kept its first window,
    ''' painted after the form was closed: ObjectDisposedException.
    ''' </summary>
    <Fact>
    Public Sub TemperatureFlancs_ZoneAideOuverte_SansFenetreFermee()
        Demarrer()
        SurUI(Sub()
                  Dim fo = Formes()
                  Dim r = fo.frm_resistance
                  Dim bf = BindingFlags.NonPublic Or BindingFlags.Instance
                  GetType(frm_resistance).GetMethod("information1_Click", bf).Invoke(r, New Object() {r.information1, EventArgs.Empty})
                  GetType(frm_resistance).GetMethod("AffichageCalculsParticuliers1", bf).Invoke(r, New Object() {r.Button_2640, EventArgs.Empty})
                  Dim erreurs As New List(Of Exception)
                  Dim h As Threading.ThreadExceptionEventHandler = Sub(o, ev) erreurs.Add(ev.Exception)
                  AddHandler Application.ThreadException, h
                  Application.DoEvents()
                  RemoveHandler Application.ThreadException, h
                  Assert.Empty(erreurs.OfType(Of ObjectDisposedException)())
                  Assert.True(Affiche(fo.frm_outils_divers.frame_calculs_temperature_flancs))
                  Assert.False(fo.MDIdenture.IsDisposed)
              End Sub)
    End Sub

    ''' <summary>
    ''' Worm and bevel gears from the toolbar: the results panel's window lies in the window of its
    ''' container Panel1 (Mono's parent of a handle). With the MDI parent taken in Load, Mono made the
    ''' form's window again and Activated made Panel40 and Panel50 meanwhile in Panel1's first window,
    ''' which is not shown: the panels were never painted.
    ''' </summary>
    <Fact>
    Public Sub PanneauxVisEtConique_DansLaFenetreDePanel1()
        Demarrer()
        SurUI(Sub()
                  Dim m = Formes().MDIdenture, r = Formes().frm_resistance
                  Dim parent = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("GetParent", BindingFlags.NonPublic Or BindingFlags.Static)
                  Try
                      For Each t In {Tuple.Create(m.ToolStripMenuItem103, "Panel40"), Tuple.Create(m.ToolStripMenuItem104, "Panel50")}
                          m.SelectionEngrenageParEtage(t.Item1, EventArgs.Empty)
                          m.mnuAffichResistance(Nothing, EventArgs.Empty)
                          Dim p = r.Panel1.Controls(t.Item2)
                          Assert.True(Affiche(p))
                          Assert.Equal(r.Panel1.Handle, CType(parent.Invoke(Nothing, New Object() {p.Handle, False}), IntPtr))
                      Next
                  Finally
                      m.SelectionEngrenageParEtage(m.ToolStripMenuItem101, EventArgs.Empty)
                  End Try
              End Sub)
    End Sub

End Class
