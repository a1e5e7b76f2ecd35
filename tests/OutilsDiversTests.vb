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
        f.Dispose()
    End Sub

End Class
