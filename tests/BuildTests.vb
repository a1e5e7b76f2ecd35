Public Class BuildTests
    <Fact>
    Public Sub TheProgramAssemblyLoads()
        Assert.Equal("SelleLia", GetType(SelleLia.MDIdenture).Assembly.GetName().Name)
    End Sub
End Class
