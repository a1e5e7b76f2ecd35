''' <summary>
''' View handling of the drawing window (frm_tracage) and the DXF export menu, on the start
''' project (exter, z 20 / 50, module 1, no shift).
''' </summary>
Public Class TracesVueTests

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
    ''' The pinion drawing, then scale 5 typed in the scale box and a custom diameter of 30 in
    ''' TextBox14: the pitch circle (r = m z / 2 = 10 mm) is drawn at 10 x 5 x 3.4 = 170 px and the
    ''' custom circle at 15 x 5 x 3.4 = 255 px around the pinion centre.
    ''' </summary>
    <Fact>
    Public Sub ZoomEtCercleCustom()
        TracesTests.AvecFenetre(Sub()
                                    M.mnuTraceElement(M.ToolStripButtonAccueilTraceElement1, EventArgs.Empty)
                                    Try
                                        T.combo_echelle.Text = "5"
                                        T.TextBox14.Text = "30"
                                        Dim b = TracesTests.Dessin()
                                        Dim cx = largeur * 3.4, cy = hauteur * 3.4, s = 5 * 3.4
                                        Assert.True(TracesTests.SurCercle(b, cx, cy, 10 * s) > 0.6, "pitch circle")
                                        Assert.True(TracesTests.SurCercle(b, cx, cy, 10.5 * s) < 0.3, "0.5 mm outside")
                                        Assert.True(TracesTests.SurCercle(b, cx, cy, 15 * s) > 0.6, "custom circle")
                                    Finally
                                        T.CheckBox211.Checked = False
                                        T.Tracage_Reinitialisation(Nothing, EventArgs.Empty)
                                    End Try
                                End Sub)
    End Sub

    ''' <summary>
    ''' DXF export of the pinion from its menu without a licence: message 6080, no file dialog
    ''' and no file written.
    ''' </summary>
    <Fact>
    Public Sub ExportDXFRefuseSansLicence()
        Dim nom = IO.Path.Combine(IO.Path.GetTempPath(), "sellelia_refus.dxf")
        If IO.File.Exists(nom) Then IO.File.Delete(nom)
        Dim n As Integer
        Demarrage.Demarrer()
        SurUI(Sub()
                  FileDXF = nom
                  n = BoitesFermees.Count
                  M.mnuExportDXF(M.ToolStripMenuExportDxf1, EventArgs.Empty)
                  Dim boites = BoitesFermees.Skip(n).ToList()
                  Assert.Single(boites)
                  Assert.Contains(texte_objets(6080), boites(0))
              End Sub)
        Assert.False(IO.File.Exists(nom))
    End Sub

    ''' <summary>
    ''' Reset (Button1) after the initial scale box was emptied: no exception; the box gets the
    ''' input-error mark, as every numeric box does.
    ''' </summary>
    <Fact>
    Public Sub ReinitialisationEchelleInitialeVide()
        TracesTests.AvecFenetre(Sub()
                                    M.mnuTraceElement(M.ToolStripButtonAccueilTraceElement1, EventArgs.Empty)
                                    Dim avant = T.echelle_initiale.Text
                                    Try
                                        T.echelle_initiale.Text = ""
                                        T.Tracage_Reinitialisation(Nothing, EventArgs.Empty)
                                        Assert.NotEqual("", M.ErrorProvider.GetError(T.echelle_initiale))
                                    Finally
                                        T.echelle_initiale.Text = avant
                                        T.Tracage_Reinitialisation(Nothing, EventArgs.Empty)
                                    End Try
                                End Sub)
    End Sub

End Class
