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
        Demarrage.Demarrer()
        SurUI(Sub()
                  Dim f As frm_resistance = Global.SelleLia.My.MyProject.Forms.frm_resistance
                  Dim type_avant As String = type_engrenage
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
                  End Try
              End Sub)
    End Sub

End Class
