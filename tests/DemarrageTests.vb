Public Class DemarrageTests
    <Fact>
    Public Sub LeProjetDeDemarrageEstCalcule()
        Demarrage.Demarrer()
        SurUI(Sub()
                  Assert.True(entraxe_w > 0)
              End Sub)
    End Sub
End Class
