''' <summary>
''' Drives the recargas form end to end against a stub service that runs as a separate process under
''' mono. The stub's first line of output is awaited before the form is built. The form's steps run
''' inside Ui.Run, and the stub process is killed afterward whether the steps pass or fail.
''' </summary>
Public Class RecargasTests
    <Fact>
    Public Sub SellsTopUpsToTwoNumbersAndTheBalanceDropsByEachPrice()
        Dim servidor = Process.Start(New ProcessStartInfo("mono", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/TopUpService/bin/Debug/net48/TopUpService.exe"))) With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        Try
            ' Blocks until the stub writes its first line, so the form is not created before the
            ' stub has produced output.
            servidor.StandardOutput.ReadLine()
            Ui.Run(Sub()
                       Dim frm As New recargas
                       frm.Show()
                       ' The balance label carries a currency sign, so it is parsed back with the
                       ' Currency number style.
                       Dim saldo = Function() Decimal.Parse(frm.lbl_saldo.Text, Globalization.NumberStyles.Currency)
                       Assert.Equal(1000D, saldo())
                       Assert.Equal("TELCEL $20   $20.00", frm.lst_productos.Items(0))
                       frm.btn_recargar.PerformClick()
                       Assert.Equal({"INGRESE EL NUMERO TELEFONICO"}, Ui.Mensajes)
                       frm.lst_productos.SelectedIndex = 1
                       frm.txt_numero.Text = "5512345678"
                       frm.btn_recargar.PerformClick()
                       Assert.Equal("FOLIO: 000001" & vbCrLf & "ESTADO: EXITOSA" & vbCrLf & "RECARGA TELCEL 50 PESOS AL NUMERO 5512345678", frm.lbl_transaccion.Text)
                       Assert.Equal(950D, saldo())
                       frm.lst_productos.SelectedIndex = 2
                       frm.txt_numero.Text = "3398765432"
                       frm.btn_recargar.PerformClick()
                       Assert.StartsWith("FOLIO: 000002", frm.lbl_transaccion.Text)
                       Assert.Equal(850D, saldo())
                       frm.txt_numero.Text = "55-1234"
                       frm.btn_recargar.PerformClick()
                       ' A malformed number is refused with the service's message, and the balance
                       ' stays at 850, so nothing is charged.
                       Assert.Equal("02: LA REFERENCIA 55-1234 NO ES VALIDA PARA MOVISTAR $100", Ui.Mensajes.Last())
                       Assert.Equal(850D, saldo())
                   End Sub)
        Finally
            servidor.Kill()
        End Try
    End Sub
End Class
