''' <summary>
''' Sets the shared total, folio and verificacion fields before opening the payment form, which
''' shows that folio and total. An empty or non-numeric payment is refused as invalid, and 20 is
''' refused as less than 25.50; both leave verificacion False. A payment of 30 sets verificacion
''' True, stores the payment and the change 30 − 25.50 = 4.50, reports the change and closes the
''' form.
''' </summary>
Public Class CobroTests
    <Fact>
    Public Sub RefusesAWrongOrShortPaymentThenGivesTheChange()
        Ui.Run(Sub()
                   Module1.total = "$25.50"
                   Module1.folio = "7"
                   Module1.verificacion = False
                   Dim frm As New cobro
                   frm.Show()
                   Assert.Equal("7", frm.lb_folio.Text)
                   Assert.Equal("$25.50", frm.lb_total.Text)
                   For Each pago In {"", "abc", "20"}
                       frm.tb_pago.Text = pago
                       frm.btn_cobrar.PerformClick()
                       Ui.Esperar(200)
                   Next
                   Assert.Equal({"INGRESE UN PAGO VALIDO", "INGRESE UN PAGO VALIDO", "EL PAGO ES MENOR AL TOTAL"}, Ui.Mensajes)
                   Assert.False(Module1.verificacion)
                   frm.tb_pago.Text = "30"
                   frm.btn_cobrar.PerformClick()
                   Assert.True(Module1.verificacion)
                   Assert.Equal("30", Module1.pago2)
                   Assert.Equal("4.50", Module1.cambio)
                   Assert.Equal("SU CAMBIO ES: $4.50", Ui.Mensajes.Last())
                   Assert.True(frm.IsDisposed)
               End Sub)
    End Sub
End Class
