' Stand-in for the Calculate web service that src/CalculateService.vb calls.
<WebService(Namespace:="http://tempuri.org/")>
Public Class CalculateService
    Inherits WebService

    <WebMethod()>
    Public Function Calculate(ByVal x As Integer, ByVal y As Integer) As String
        Return (x + y).ToString()
    End Function
End Class
