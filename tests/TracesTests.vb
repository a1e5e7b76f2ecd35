Imports System.Reflection
Imports System.Reflection.Emit

''' <summary>
''' Drawings (frm_tracage) and drawing exports on the start project (exter, z 20 / 50, module 1,
''' no shift): each job from its menu handler, checked on the drawing buffer or the written file.
''' </summary>
Public Class TracesTests

    Private Shared ReadOnly Property M As MDIdenture
        Get
            Return Global.SelleLia.My.MyProject.Forms.MDIdenture
        End Get
    End Property
    Private Shared ReadOnly Property T As frm_tracage
        Get
            Return Global.SelleLia.My.MyProject.Forms.frm_tracage
        End Get
    End Property

    ''' <summary>
    ''' The drawing routines ask MDIdenture.ActiveMdiChild which window they draw on; Mono answers
    ''' only while the parent is shown. The parent is shown with Load and Shown marked as already
    ''' raised (Demarrer ran the start-up steps), and hidden again afterwards.
    ''' </summary>
    Friend Shared Sub AvecFenetre(ByVal travail As Action)
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim bf = BindingFlags.NonPublic Or BindingFlags.Instance
                  GetType(Form).GetField("is_loaded", bf).SetValue(M, True)
                  GetType(Form).GetField("shown_raised", bf).SetValue(M, True)
                  M.Show()
                  Try
                      travail()
                  Finally
                      M.Hide()
                  End Try
              End Sub)
    End Sub

    ''' <summary>The drawing buffer as it is rendered on image_dent.</summary>
    Friend Shared Function Dessin() As Bitmap
        Dim bmp As New Bitmap(T.image_dent.Width, T.image_dent.Height)
        Using g = Graphics.FromImage(bmp)
            T.dessinBufferred.Render(g)
        End Using
        If Environment.GetEnvironmentVariable("TRACES_PNG") <> "" Then bmp.Save(Environment.GetEnvironmentVariable("TRACES_PNG") & "/" & T.nom_epure.Text & ".png", Imaging.ImageFormat.Png)
        Return bmp
    End Function

    ''' <summary>
    ''' Share of the points of a circle (radius r mm around the element centre cx, cy in pixels)
    ''' lying in the picture (r in pixels) that have a drawn pixel within 2 px of them.
    ''' </summary>
    Friend Shared Function SurCercle(ByVal bmp As Bitmap, ByVal cx As Double, ByVal cy As Double, ByVal r As Double) As Double
        Dim vus, touches As Integer
        For a = 0 To 3599
            Dim x = cx + r * Math.Cos(a * Math.PI / 1800), y = cy - r * Math.Sin(a * Math.PI / 1800)
            If x < 3 Or y < 3 Or x > bmp.Width - 4 Or y > bmp.Height - 4 Then Continue For
            vus += 1
            For d = -2 To 2
                Dim px = bmp.GetPixel(CInt(x + d * Math.Cos(a * Math.PI / 1800)), CInt(y - d * Math.Sin(a * Math.PI / 1800)))
                If px.R < 250 Or px.G < 250 Or px.B < 250 Then touches += 1 : Exit For
            Next
        Next
        Return If(vus = 0, 0, touches / vus)
    End Function

    ''' <summary>
    ''' Runs a drawing job from its menu, then the reset button (Button1, which puts back the
    ''' initial scale and origin, as a user does after the full train changed them) and returns
    ''' the share of drawn points on the circle of radius r mm and on the circle 0.5 mm outside it,
    ''' around the element centre (largeur, hauteur in units of 3.4 px, as the routines place it).
    ''' </summary>
    Private Shared Function Trace(ByVal job As Action, ByVal r As Double) As Double()
        Dim res As Double() = Nothing
        AvecFenetre(Sub()
                        job()
                        T.Tracage_Reinitialisation(Nothing, EventArgs.Empty)
                        Dim b = Dessin()
                        Dim cx = largeur * 3.4, cy = hauteur * 3.4, s = echelle * 3.4
                        res = {SurCercle(b, cx, cy, r * s), SurCercle(b, cx, cy, (r + 0.5) * s)}
                    End Sub)
        Return res
    End Function

    ' Pitch radii by hand: m z / 2 = 1 x 20 / 2 = 10 mm (pinion), 1 x 50 / 2 = 25 mm (wheel).
    Private Shared Sub PasPrimitif(ByVal r As Double())
        Assert.True(r(0) > 0.6, "pitch circle " & r(0))
        Assert.True(r(1) < 0.3, "0.5 mm outside " & r(1))
    End Sub

    <Fact>
    Public Sub ProfilDuPignon()
        PasPrimitif(Trace(Sub() M.mnuTraceElement(M.ToolStripButtonAccueilTraceElement1, EventArgs.Empty), 10))
    End Sub

    <Fact>
    Public Sub Engrenement()
        ' The meshing drawing is placed on the wheel's centre.
        PasPrimitif(Trace(Sub() M.mnuTraceElement(M.ToolStripButtonAccueilTraceEngrenement, EventArgs.Empty), 25))
    End Sub

    <Fact>
    Public Sub EnveloppePige()
        PasPrimitif(Trace(Sub() M.mnuTraceElement(M.ToolStripMenuAccueilTracePige1, EventArgs.Empty), 10))
    End Sub

    <Fact>
    Public Sub Moule()
        ' The mould outline runs outside the part profile, so 0.5 mm inside the pitch circle too.
        Dim r = Trace(Sub() M.mnuTraceElement(M.ToolStripMenuAccueilTraceMoule1, EventArgs.Empty), 9.5)
        Assert.True(r(0) > 0.6, "mould outline " & r(0))
    End Sub

    <Fact>
    Public Sub GenerationParOutil()
        PasPrimitif(Trace(Sub() M.mnuTraceGeneration(M.ToolStripMenuAccueilTraceGeneration1, EventArgs.Empty), 10))
    End Sub

    <Fact>
    Public Sub ToleranceMiniMaxi()
        PasPrimitif(Trace(Sub() M.mnuTraceTolerance(M.ToolStripMenuAccueilTraceTolerance1, EventArgs.Empty), 10))
    End Sub

    <Fact>
    Public Sub EngrenementAvecTolerances()
        PasPrimitif(Trace(Sub() M.mnuTraceTolerance(M.ToolStripMenuAccueilTraceEngrenement, EventArgs.Empty), 25))
    End Sub

    <Fact>
    Public Sub TrainComplet()
        AvecFenetre(Sub()
                        M.mnuTraceElement(M.ToolStripMenuAccueilTraceTrain, EventArgs.Empty)
                        Dim b = Dessin()
                        ' Pinion centre at (largeur, hauteur) in pixels, wheel one centre distance
                        ' (35 mm) to the right, echelle x 3.4 px per mm.
                        Dim s = echelle * 3.4
                        Assert.True(SurCercle(b, largeur, hauteur, 10 * s) > 0.5, "pinion")
                        Assert.True(SurCercle(b, largeur + 35 * s, hauteur, 25 * s) > 0.5, "wheel")
                    End Sub)
    End Sub

    ''' <summary>
    ''' Point contour export of the pinion from its menu: export_N.tmp holds the flank points from
    ''' the root to the tip, each at a radius between rpied and rtete = 11 mm.
    ''' </summary>
    <Fact>
    Public Sub ExportPoints()
        Dim nom As String = Nothing
        AvecFenetre(Sub()
                        M.mnuExportCerclesPoints(M.ToolStripMenuExportDev_point1, EventArgs.Empty)
                        nom = Replace(FileTMP, "\", IO.Path.DirectorySeparatorChar)
                    End Sub)
        Dim l = IO.File.ReadAllLines(nom)
        Assert.StartsWith("coordonnées des points", l(0))
        Dim rayons = l.Skip(2).Where(Function(x) x.Trim() <> "").Select(Function(x) x.Split({" "c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) Double.Parse(v, Globalization.CultureInfo.InvariantCulture)).ToArray()).Select(Function(p) Math.Sqrt(p(0) ^ 2 + p(1) ^ 2)).ToList()
        Assert.True(rayons.Count >= 9)
        Assert.True(rayons.Max() <= 11.001 And rayons.Max() > 10.5, "tip " & rayons.Max())
    End Sub

    ''' <summary>
    ''' 3D page from its button: DOCS\X3D\dessin3D.xhtml is written with an X3D scene. Each tooth
    ''' has the 602 points its face indices count on, also for an internal gear whose pinion root
    ''' is a trochoid and whose wheel root is one too (as an imported V4 .int file leaves it),
    ''' which the wheel's tooth has as its tip.
    ''' </summary>
    <Fact>
    Public Sub Page3D()
        Dim nom = IO.Path.Combine(Demarrage.Dossier(), "DOCS", "X3D", "dessin3D.xhtml")
        If IO.File.Exists(nom) Then IO.File.Delete(nom)
        AvecFenetre(Sub() M.mnuTraceElement(M.ToolStripButtonAccueilTrace3D, EventArgs.Empty))
        Dim texte = IO.File.ReadAllText(nom)
        Assert.Contains("<x3d", texte.ToLower())
        Assert.Contains("</html>", texte.ToLower())
        AvecFenetre(Sub()
                        M.SelectionEngrenageParEtage(M.ToolStripMenuItem102, EventArgs.Empty)
                        FormePied1 = "trocoide" : FormePied2 = "trocoide"
                        M.mnuTraceElement(M.ToolStripButtonAccueilTrace3D, EventArgs.Empty)
                    End Sub)
        Dim dents = Text.RegularExpressions.Regex.Matches(IO.File.ReadAllText(nom), "<Coordinate point ='([^']*)'")
        Assert.Equal(2, dents.Count)
        For Each dent As Text.RegularExpressions.Match In dents
            Assert.Equal(602 * 3, dent.Groups(1).Value.Split({" "c, vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries).Length)
        Next
    End Sub

    ''' <summary>Save as BMP (Button3): the drawing is captured to DOCS\print\image.bmp before the dialog.</summary>
    <Fact>
    Public Sub SauvegardeBMP()
        Dim nom = IO.Path.Combine(Demarrage.Dossier(), "DOCS", "print", "image.bmp")
        If IO.File.Exists(nom) Then IO.File.Delete(nom)
        AvecFenetre(Sub()
                        M.mnuTraceElement(M.ToolStripButtonAccueilTraceElement1, EventArgs.Empty)
                        HTML_creation_image()
                    End Sub)
        Using b As New Bitmap(nom)
            Assert.True(b.Width > 100 And b.Height > 100)
        End Using
    End Sub

    ''' <summary>
    ''' The pinion drawing from its menu lays each of its 20 teeth once: i from -10 to 9, the tooth
    ''' at +10 would lie on the one at -10. The DXF export of all teeth runs the same teeth.
    ''' </summary>
    <Fact>
    Public Sub DentsTraceesUneFoisChacune()
        AvecFenetre(Sub()
                        M.mnuTraceElement(M.ToolStripButtonAccueilTraceElement1, EventArgs.Empty)
                        Assert.Equal(20.0F, nb_dent_gauche + nb_dent_droite + 1)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Meshing drawing at tolerances, minimum side: each redraw loads the wheel, then the pinion;
    ''' the pinion takes its own pitch diameter (m z = 20 mm), not the wheel's 50 mm.
    ''' </summary>
    <Fact>
    Public Sub EngrenementToleranceMiniPrimitifDuPignon()
        AvecFenetre(Sub()
                        T.RadioButton32.Checked = True
                        Try
                            T.data_element2_tolerance()
                            T.data_element1_tolerance()
                            Assert.Equal(20.0, dprimitif, 6)
                        Finally
                            T.RadioButton31.Checked = True
                        End Try
                    End Sub)
    End Sub

End Class
