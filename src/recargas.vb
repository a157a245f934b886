''' <summary>
''' Sells phone top-ups through the PPagosWS service. Loading opens a channel, shows the balance and
''' lists the catalog, whose items keep the same indexes as productos. A sale sends the selected
''' product's sku and price with the typed number, then queries the status by the returned
''' transaction id and shows the folio, the status and the balance read again.
''' </summary>
Public Class recargas
    Dim servicio As PPagosWS.ProntipagosTopUpServiceEndPoint
    Dim productos As PPagosWS.productWsTO()

    Private Sub recargas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Under the window's SynchronizationContext, Mono's WCF client at times waits on itself until
        ' the call times out; the service is called without it.
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        ' "*" takes the first endpoint in the config that fits the contract.
        servicio = New ServiceModel.ChannelFactory(Of PPagosWS.ProntipagosTopUpServiceEndPoint)("*").CreateChannel()
        lbl_saldo.Text = servicio.balanceService(New PPagosWS.balanceServiceRequest).return.balance.ToString("C")
        Dim catalogo = servicio.obtainCatalogProducts(New PPagosWS.obtainCatalogProductsRequest).return
        ' On a catalog error, productos stays Nothing and the list stays empty.
        If catalogo.errorResponseTO IsNot Nothing Then
            MsgBox(catalogo.errorResponseTO.errorCode & ": " & catalogo.errorResponseTO.errorDesc, vbCritical)
            Return
        End If
        productos = catalogo.products
        For Each producto In productos
            lst_productos.Items.Add(producto.productName & "   " & producto.price.ToString("C"))
        Next
        lst_productos.SelectedIndex = 0
    End Sub

    Private Sub btn_recargar_Click(sender As Object, e As EventArgs) Handles btn_recargar.Click
        If txt_numero.Text = "" Then
            MsgBox("INGRESE EL NUMERO TELEFONICO", vbExclamation)
            Return
        End If
        ' Cleared again before this click's calls, for the reason given in recargas_Load.
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Dim producto = productos(lst_productos.SelectedIndex)
        ' The amount is the catalog price, and the reference is the number exactly as typed.
        Dim venta = servicio.sellService(New PPagosWS.sellServiceRequest With {.sku = producto.sku, .reference = txt_numero.Text, .amount = producto.price}).return
        ' In VB a Nothing string equals "", so a missing id also counts as a failed sale.
        If venta.transactionId = "" Then
            MsgBox(venta.codeTransaction & ": " & venta.codeDescription, vbCritical)
            Return
        End If
        Dim estado = servicio.checkStatusService(New PPagosWS.checkStatusServiceRequest With {.transactionId = venta.transactionId}).return
        If estado.transactionId = "" Then
            MsgBox(estado.codeTransaction & ": " & estado.codeDescription, vbCritical)
            Return
        End If
        lbl_transaccion.Text = "FOLIO: " & estado.folioTransaction & vbCrLf & "ESTADO: " & estado.statusTransaction & vbCrLf & estado.transactionStatusDescription
        lbl_saldo.Text = servicio.balanceService(New PPagosWS.balanceServiceRequest).return.balance.ToString("C")
    End Sub

    Private Sub btn_salir_Click(sender As Object, e As EventArgs) Handles btn_salir.Click
        Close()
    End Sub
End Class
