Imports System.Reflection

Public Class DonneesTests

    ' Material curves button, steels: class A4 (through-hardened alloy steel) grade MQ read from
    ' DOCS\matiere\aciers_ISO6336_5.txt by affichage_courbes_aciers. ISO 6336-5 gives HV 200-360 and
    ' sigma_Flim = 0.425 HV + 187 (272 to 340 MPa): the red segment of the bending chart (the last
    ' one drawn in the form's buffer) passes through (280 HV, 306 MPa), and not through the
    ' case-hardened MQ line (700 HV, 461 MPa).
    <Fact>
    Public Sub Matiere_CourbesAciers_A4_MQ()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  F.MDIdenture.mnuInfosMatiere(F.MDIdenture.ToolStripButtonOutilsCourbesMatiere, EventArgs.Empty)
                  Dim m = F.frm_matiere
                  Try
                      m.RadioButton2.Checked = True
                      m.RadioButton1_A4.Checked = True
                      Assert.True(EstRouge(m, 280, 306))
                      Assert.False(EstRouge(m, 700, 461))
                  Finally
                      m.Close()
                  End Try
              End Sub)
    End Sub

    ' Material curves button as it opens (class A1, grade ML, no button changed): the bending chart
    ' is drawn when its own panel paints (under Mono the form under Panel1 gets no paint). ISO 6336-5
    ' gives sigma_Flim = 0.455 HBW + 69 from 110 to 210 HBW: the red segment passes through (160, 142).
    <Fact>
    Public Sub Matiere_CourbesAciers_DesLOuverture()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  F.MDIdenture.mnuInfosMatiere(F.MDIdenture.ToolStripButtonOutilsCourbesMatiere, EventArgs.Empty)
                  Dim m = F.frm_matiere
                  Try
                      m.graphique_SigmaF.DrawToBitmap(New Bitmap(m.graphique_SigmaF.Width, m.graphique_SigmaF.Height), m.graphique_SigmaF.ClientRectangle)
                      Assert.NotNull(GetType(frm_matiere).GetField("dessinBufferred1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m))
                      Assert.True(EstRouge(m, 160, 142))
                  Finally
                      m.Close()
                  End Try
              End Sub)
    End Sub

    ' Steel curves with DOCS\matiere\aciers_ISO6336_5.txt missing: a chart panel's repaint draws
    ' nothing and opens no box (closing it would repaint and open it again); changing the class
    ' still shows message 6230. A redraw disposes the previous buffer and its panel surface.
    <Fact>
    Public Sub Matiere_CourbesAciers_FichierAbsentEtTampons()
        Demarrer()
        SurUI(Sub()
                  Dim F = Global.SelleLia.My.MyProject.Forms
                  F.MDIdenture.mnuInfosMatiere(F.MDIdenture.ToolStripButtonOutilsCourbesMatiere, EventArgs.Empty)
                  Dim m = F.frm_matiere
                  Dim fichier As String = Dossier() & "/DOCS/matiere/aciers_ISO6336_5.txt"
                  Const prive As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                  Dim champ = GetType(frm_matiere).GetField("dessinBufferred1", prive)
                  Try
                      Dim ancien As Object = champ.GetValue(m)
                      m.RadioButton2.Checked = True
                      Assert.Null(GetType(BufferedGraphics).GetField("membmp", prive).GetValue(ancien))
                      Dim surface As Object = GetType(BufferedGraphics).GetField("target", prive).GetValue(champ.GetValue(m))
                      Assert.True(CBool(GetType(Graphics).GetField("disposed", prive).GetValue(surface)))
                      IO.File.Move(fichier, fichier & ".absent")
                      Dim n As Integer = BoitesFermees.Count
                      m.graphique_SigmaF.DrawToBitmap(New Bitmap(m.graphique_SigmaF.Width, m.graphique_SigmaF.Height), m.graphique_SigmaF.ClientRectangle)
                      Assert.Equal(n, BoitesFermees.Count)
                      m.RadioButton1_A2.Checked = True
                      Assert.Contains(texte_objets(6230), String.Join(" ## ", BoitesFermees.Skip(n)))
                  Finally
                      If IO.File.Exists(fichier & ".absent") Then IO.File.Move(fichier & ".absent", fichier)
                      m.Close()
                  End Try
              End Sub)
    End Sub

    ' The chart point (hardness, stress) placed with the reader's scales, read in the chart buffer.
    Private Shared Function EstRouge(m As frm_matiere, durete As Single, sigma As Single) As Boolean
        Const prive As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim tampon As Object = GetType(frm_matiere).GetField("dessinBufferred1", prive).GetValue(m)
        Dim b As Bitmap = CType(GetType(BufferedGraphics).GetField("membmp", prive).GetValue(tampon), Bitmap)
        Dim x As Integer = CInt(durete * m.Frame11.Width / 1300 + m.Frame11.Width / 8)
        Dim y As Integer = CInt(m.Frame11.Height / 1.3 - sigma * m.Frame11.Height / 2300)
        For i As Integer = x - 1 To x + 1
            For j As Integer = y - 1 To y + 1
                Dim c As Color = b.GetPixel(i, j)
                If c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80 Then Return True
            Next
        Next
        Return False
    End Function
End Class
