' Client proxy that sends two integers to a SOAP web service's Calculate operation and returns its
' string reply, either by blocking on Calculate or by pairing BeginCalculate with EndCalculate.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.Web.Services.WebServiceBindingAttribute(Name:="CalculateServiceSoap", [Namespace]:="http://tempuri.org/"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CalculateService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    Public Sub New()
        MyBase.New
        ' Default endpoint; callers can assign Url before a call to reach another server.
        Me.Url = "http://localhost/CalculateService/calculate.asmx"
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Calculate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function Calculate(ByVal x As Integer, ByVal y As Integer) As String
        ' The order of the argument array must match the service's parameters, x then y.
        Dim results() As Object = Me.Invoke("Calculate", New Object() {x, y})
        ' Element 0 holds the operation's return value, cast to String.
        Return CType(results(0), String)
    End Function

    Public Function BeginCalculate(ByVal x As Integer, ByVal y As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Calculate", New Object() {x, y}, callback, asyncState)
    End Function

    Public Function EndCalculate(ByVal asyncResult As System.IAsyncResult) As String
        ' The asyncResult must be the one that BeginCalculate returned for this call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function
End Class
