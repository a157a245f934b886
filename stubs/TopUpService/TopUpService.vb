' Stand-in for the top-up company's SOAP server: serves the PPagosWS contract (balance, catalog,
' sale, status) for one account, with the catalog read from catalogo.txt beside the program, at the
' address of the client endpoint in its config (the program's App.config). Ends on Enter, or when
' killed if it has no standard input.
Module TopUpService
    Sub Main()
        Dim direccion = CType(System.Configuration.ConfigurationManager.GetSection("system.serviceModel/client"), System.ServiceModel.Configuration.ClientSection).Endpoints(0).Address
        Dim host As New System.ServiceModel.ServiceHost(New Servicio)
        host.AddServiceEndpoint(GetType(ProntipagosTopUpServiceEndPoint), New System.ServiceModel.BasicHttpBinding, direccion)
        host.Open()
        Console.WriteLine("Servicio de recargas en " & direccion.ToString)
        If Console.In.ReadLine() Is Nothing Then System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
        host.Close()
    End Sub
End Module

<System.ServiceModel.ServiceBehavior(InstanceContextMode:=System.ServiceModel.InstanceContextMode.Single)>
Public Class Servicio
    Implements ProntipagosTopUpServiceEndPoint

    Private saldo As Decimal = 1000D
    Private transacciones As New Dictionary(Of String, transactionResponseTO)
    Private catalogo As productWsTO() = (From linea In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogo.txt"))
                                          Where Not linea.StartsWith("#") Let c = linea.Split("|"c)
                                          Select New productWsTO With {.sku = c(0), .productName = c(1), .description = c(2),
                                              .price = Decimal.Parse(c(3), Globalization.CultureInfo.InvariantCulture), .priceSpecified = True,
                                              .referencesProductsList = If(c(4) = "", Nothing, {New referencesProductsTO With {.regex = c(4)}})}).ToArray()

    Public Function balanceService(request As balanceServiceRequest) As balanceServiceResponse Implements ProntipagosTopUpServiceEndPoint.balanceService
        Return New balanceServiceResponse With {.return = New balanceTO With {.accountId = 1, .accountIdSpecified = True, .balance = saldo, .balanceSpecified = True}}
    End Function

    Public Function obtainCatalogProducts(request As obtainCatalogProductsRequest) As obtainCatalogProductsResponse Implements ProntipagosTopUpServiceEndPoint.obtainCatalogProducts
        Return New obtainCatalogProductsResponse With {.return = New responseCatalogProductTO With {.products = catalogo}}
    End Function

    Public Function sellService(request As sellServiceRequest) As sellServiceResponse Implements ProntipagosTopUpServiceEndPoint.sellService
        Dim producto = catalogo.FirstOrDefault(Function(p) p.sku = request.sku)
        Dim r As New transactionResponseDto With {.dateTransaction = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")}
        If producto Is Nothing Then
            r.codeTransaction = "01" : r.codeDescription = "EL PRODUCTO " & request.sku & " NO EXISTE"
        ElseIf producto.referencesProductsList IsNot Nothing AndAlso Not Text.RegularExpressions.Regex.IsMatch(If(request.reference, ""), producto.referencesProductsList(0).regex) Then
            r.codeTransaction = "02" : r.codeDescription = "LA REFERENCIA " & request.reference & " NO ES VALIDA PARA " & producto.productName
        ElseIf saldo < producto.price Then
            r.codeTransaction = "03" : r.codeDescription = "SALDO INSUFICIENTE"
        Else
            saldo -= producto.price
            Dim t As New transactionResponseTO With {.codeTransaction = "00", .statusTransaction = "EXITOSA", .codeDescription = "TRANSACCION EXITOSA",
                .dateTransaction = r.dateTransaction, .transactionId = Guid.NewGuid().ToString("N"), .folioTransaction = (transacciones.Count + 1).ToString("D6"),
                .transactionStatusDescription = producto.description & " AL NUMERO " & request.reference}
            transacciones.Add(t.transactionId, t)
            r.codeTransaction = t.codeTransaction : r.codeDescription = t.codeDescription : r.statusTransaction = t.statusTransaction
            r.transactionId = t.transactionId : r.folioTransaction = t.folioTransaction
        End If
        Return New sellServiceResponse With {.return = r}
    End Function

    Public Function checkStatusService(request As checkStatusServiceRequest) As checkStatusServiceResponse Implements ProntipagosTopUpServiceEndPoint.checkStatusService
        Dim t As transactionResponseTO = Nothing
        If Not transacciones.TryGetValue(If(request.transactionId, ""), t) Then
            t = New transactionResponseTO With {.codeTransaction = "04", .codeDescription = "LA TRANSACCION " & request.transactionId & " NO EXISTE"}
        End If
        Return New checkStatusServiceResponse With {.return = t}
    End Function

    Public Function balanceServiceAsync(request As balanceServiceRequest) As Threading.Tasks.Task(Of balanceServiceResponse) Implements ProntipagosTopUpServiceEndPoint.balanceServiceAsync
        Return Threading.Tasks.Task.FromResult(balanceService(request))
    End Function

    Public Function obtainCatalogProductsAsync(request As obtainCatalogProductsRequest) As Threading.Tasks.Task(Of obtainCatalogProductsResponse) Implements ProntipagosTopUpServiceEndPoint.obtainCatalogProductsAsync
        Return Threading.Tasks.Task.FromResult(obtainCatalogProducts(request))
    End Function

    Public Function sellServiceAsync(request As sellServiceRequest) As Threading.Tasks.Task(Of sellServiceResponse) Implements ProntipagosTopUpServiceEndPoint.sellServiceAsync
        Return Threading.Tasks.Task.FromResult(sellService(request))
    End Function

    Public Function checkStatusServiceAsync(request As checkStatusServiceRequest) As Threading.Tasks.Task(Of checkStatusServiceResponse) Implements ProntipagosTopUpServiceEndPoint.checkStatusServiceAsync
        Return Threading.Tasks.Task.FromResult(checkStatusService(request))
    End Function
End Class
