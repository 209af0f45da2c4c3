''' <summary>
''' Checks that 3 and 4 yield "7" from Calculate, and from EndCalculate given BeginCalculate's
''' result with no callback or state.
''' </summary>
Public Class CalculateServiceTests
    <Fact>
    Public Sub CalculateReturnsTheSum()
        Assert.Equal("7", New CalculateService().Calculate(3, 4))
    End Sub

    <Fact>
    Public Sub EndCalculateReturnsTheSumOfBeginCalculate()
        Dim service As New CalculateService()
        Assert.Equal("7", service.EndCalculate(service.BeginCalculate(3, 4, Nothing, Nothing)))
    End Sub
End Class
