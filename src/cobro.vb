''' <summary>
''' Takes the payment for a sale whose folio and total come from shared variables. A payment that
''' covers the total shows the change, stores payment, change and verificacion in shared variables
''' and closes the form; any other entry is refused and cleared.
''' </summary>
Public Class cobro

    Private Sub cobro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lb_folio.Text = folio
        lb_total.Text = total
        tb_pago.Select()
    End Sub

    'REVISA EL PAGO, DA EL CAMBIO Y AVISA A VENTAS (Timer1 espera verificacion)
    Private Sub cobrar()
        ' Strips the "$" before Val reads the number, so "$125.50" gives 125.5.
        Dim importe As Double = Val(Replace(total, "$", ""))
        If tb_pago.Text = "" Or Not IsNumeric(tb_pago.Text) Then
            MsgBox("INGRESE UN PAGO VALIDO", MsgBoxStyle.Exclamation, "ABARROTES")
        ElseIf CDbl(tb_pago.Text) < importe Then
            MsgBox("EL PAGO ES MENOR AL TOTAL", MsgBoxStyle.Exclamation, "ABARROTES")
        Else
            ' Paying 200 on 125.5 gives "74.50".
            Dim cambio_venta As String = Format(CDbl(tb_pago.Text) - importe, "0.00")
            MsgBox("SU CAMBIO ES: $" & cambio_venta, MsgBoxStyle.Information, "ABARROTES")
            pago2 = tb_pago.Text
            cambio = cambio_venta
            ' Set only after pago2 and cambio hold their values.
            verificacion = True
            Me.Close()
            Exit Sub
        End If
        tb_pago.Text = ""
    End Sub

    Private Sub btn_cobrar_Click(sender As Object, e As EventArgs) Handles btn_cobrar.Click
        cobrar()
    End Sub

    Private Sub tb_pago_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tb_pago.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            cobrar()
        End If
    End Sub
End Class
