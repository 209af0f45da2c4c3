''' <summary>
''' Prints the service's result for the first two arguments, both directly and through
''' BeginCalculate/EndCalculate; a third argument replaces Url.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim service As New CalculateService()
        If args.Length > 2 Then service.Url = args(2)
        Console.WriteLine(service.Calculate(args(0), args(1)))
        Console.WriteLine(service.EndCalculate(service.BeginCalculate(args(0), args(1), Nothing, Nothing)))
    End Sub
End Module
