Public Class SmokeTests
    <Fact>
    Public Sub GlobalConstantsHoldTheCompanyName()
        Assert.Equal("Meldalor", DALVIVIO.GlobalConstants.gloAName)
    End Sub
End Class
