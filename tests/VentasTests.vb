' The sales screen (ventas) with its payment window (cobro), driven as the cashier drives them.
Public Class VentasTests
    ' A product sold by the piece and one sold by the kilo in the store; and no payment left
    ' waiting from an earlier test.
    Private Sub Productos()
        ' Module1's fields live as long as the test process, so each test clears this flag itself
        ' instead of counting on its initial value.
        Module1.verificacion = False
        ' Each array is one ALMACEN row in column order: 750 sells by the piece at 15.50 with 3 in
        ' stock, and 200 sells by the kilo at 120 with 10 in stock. Every total and stock check in
        ' these tests derives from these numbers.
        For Each p In {({"750", "REFRESCO", "COLA 600ML", "15.50", "3", "PIEZA"}), ({"200", "QUESO", "FRESCO", "120", "10", "KILO"})}
            Ui.Sql("INSERT INTO ALMACEN (CODIGO, PRODUCTO, DESCRIPCION, PRECIO, CANTIDAD, FORMA) VALUES (?,?,?,?,?,?)", p)
        Next
    End Sub

    ' The rows of a query, each as its values joined by "|".
    Private Function Filas(sql As String) As String()
        Dim tabla As New Data.DataTable
        ' The adapter and connection come from Ui.OleDb, so the query reads the same database file
        ' the program writes to.
        Ui.OleDb("OleDbDataAdapter", sql, Ui.OleDb("OleDbConnection", Ui.Base)).Fill(tabla)
        Return tabla.Rows.Cast(Of Data.DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    Private Sub Codigo(frm As ventas, codigo As String)
        frm.tb_codigo.Text = codigo
        ' The code box acts on a KeyPress of Enter (character 13), so the text is set first and
        ' Enter is typed after it.
        Ui.Tecla(frm.tb_codigo, Chr(13))
    End Sub

    ' The ticket as "code xQuantity" per row.
    Private Function Ticket(frm As ventas) As String
        ' CDbl drops trailing zeros from the quantity cell, so two pieces read "x2" and one and
        ' three quarter kilos read "x1.75".
        Return String.Join(", ", frm.dgv_lista_emp.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " x" & CDbl(r.Cells(1).Value)))
    End Function

    ' Pays in the open payment window, each amount in turn.
    Private Sub Pagar(ParamArray pagos() As String)
        ' Single fails the test unless exactly one payment window is open.
        Dim frm = Application.OpenForms.OfType(Of cobro).Single()
        For Each pago In pagos
            frm.tb_pago.Text = pago
            frm.btn_cobrar.PerformClick()
        Next
        ' The wait lets Ui's answering timer and the forms' own timers run before the caller
        ' checks the results.
        Ui.Esperar(600)
    End Sub

    <Fact>
    Public Sub AddsByCodeAndByNameARepeatedCodeToItsRowAndKilosAsAsked()
        ' The database is renewed before Productos inserts its rows, since renewing it afterwards
        ' would delete them.
        Ui.BaseNueva()
        Module1.LicenciaCaducada = False
        Productos()
        Ui.Run(Sub()
                   Dim frm As New ventas
                   frm.Show()
                   Codigo(frm, "750")
                   Codigo(frm, "750")
                   ' Answers for the two kilo prompts, in order: 1.5 when QUESO is picked by name,
                   ' then 0.25 when its code 200 is entered.
                   Ui.Responder("1.5", "0.25")
                   frm.tb_producto.Text = "QUESO"
                   Ui.Pulsar(frm.tb_producto, Keys.Enter)
                   Codigo(frm, "200")
                   ' Repeated codes add to the existing row: 15.50 x 2 + 120 x 1.75 = 31 + 210 =
                   ' 241, and 2 + 1.75 = 3.75 articles.
                   Assert.Equal("750 x2, 200 x1.75", Ticket(frm))
                   Assert.Equal("$241.00", frm.lb_totalA.Text)
                   Assert.Equal("$241.00", frm.lb_total.Text)
                   Assert.Equal("Articulos: 3.75", frm.lb_articulo.Text)
                   ' Input boxes are not message boxes, so their prompts never reach Mensajes.
                   Assert.Empty(Ui.Mensajes)
               End Sub)
    End Sub

    <Fact>
    Public Sub RefusesEmptyOrNonNumericKilosMoreThanTheStockAndUnknownProducts()
        Ui.BaseNueva()
        Module1.LicenciaCaducada = False
        Productos()
        Ui.Run(Sub()
                   Dim frm As New ventas
                   frm.Show()
                   ' The answers are an empty one, a non-numeric one, and 12 kilos against a stock
                   ' of 10. The unknown code 999 and the name PAN show OK boxes, which take no
                   ' answer.
                   Ui.Responder("", "kilo", "12")
                   For Each c In {"200", "200", "200", "999"}
                       Codigo(frm, c)
                   Next
                   frm.tb_producto.Text = "PAN"
                   Ui.Pulsar(frm.tb_producto, Keys.Enter)
                   Assert.Equal({"Ingrese una cantidad", "Por favor ingrese solo numeros", "EN EXISTENCIA SOLO HAY: 10", "El producto no esta registrado", "El producto no esta registrado"}, Ui.Mensajes)
                   Assert.Equal(0, frm.dgv_lista_emp.RowCount)
                   ' The stock counts what the ticket already holds: the fourth of three is refused.
                   For i = 1 To 4
                       Codigo(frm, "750")
                   Next
                   Assert.Equal("EN EXISTENCIA SOLO HAY: 3", Ui.Mensajes.Last())
                   Assert.Equal("750 x3", Ticket(frm))
               End Sub)
    End Sub

    <Fact>
    Public Sub XTakesOneUnitOffAndCancelarEmptiesTheTicket()
        Ui.BaseNueva()
        Module1.LicenciaCaducada = False
        Productos()
        Ui.Run(Sub()
                   Dim frm As New ventas
                   frm.Show()
                   Codigo(frm, "750")
                   Codigo(frm, "750")
                   Ui.Responder("2.5")
                   Codigo(frm, "200")
                   Dim x = Sub(fila As Integer)
                               frm.dgv_lista_emp.CurrentCell = frm.dgv_lista_emp.Rows(fila).Cells(0)
                               Ui.Pulsar(frm.dgv_lista_emp, Keys.X)
                           End Sub
                   x(1)
                   ' X on the kilo row takes one kilo off, so 2.5 becomes 1.5.
                   Assert.Equal("750 x2, 200 x1.5", Ticket(frm))
                   x(0)
                   ' With one piece off the 750 row: 15.50 + 1.5 x 120 = 195.50.
                   Assert.Equal("$195.50", frm.lb_totalA.Text)
                   x(0)
                   ' At one piece, X removes the 750 row.
                   Assert.Equal("200 x1.5", Ticket(frm))
                   Assert.Equal("$180.00", frm.lb_totalA.Text)
                   Assert.Equal("Articulos: 1.5", frm.lb_articulo.Text)
                   ' Under one kilo left, X removes the row.
                   x(0)
                   Assert.Equal("200 x0.5", Ticket(frm))
                   x(0)
                   Assert.Equal(0, frm.dgv_lista_emp.RowCount)
                   Codigo(frm, "750")
                   frm.btn_Cancelar.PerformClick()
                   Assert.Equal(0, frm.dgv_lista_emp.RowCount)
                   Assert.Equal("$00.00", frm.lb_totalA.Text)
                   Assert.Equal("Articulos: 0", frm.lb_articulo.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub XOnTheLastUnitClearsTheTotalsAndOnAnEmptyTicketWarns()
        Ui.BaseNueva()
        Module1.LicenciaCaducada = False
        Productos()
        Ui.Run(Sub()
                   Dim frm As New ventas
                   frm.Show()
                   Codigo(frm, "750")
                   Ui.Pulsar(frm.dgv_lista_emp, Keys.X)
                   Assert.Equal(0, frm.dgv_lista_emp.RowCount)
                   Assert.Equal("0.0", frm.lb_totalA.Text)
                   Assert.Equal("Articulos: 0", frm.lb_articulo.Text)
                   Assert.Empty(Ui.Mensajes)
                   ' A second X finds no rows, so it shows a warning instead of removing anything.
                   Ui.Pulsar(frm.dgv_lista_emp, Keys.X)
                   Assert.Equal({"No hay articulos que eliminar"}, Ui.Mensajes)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChargingSavesTheSaleLowersTheStockAndShowsTheNextFolio()
        Ui.BaseNueva()
        Module1.LicenciaCaducada = False
        Productos()
        Ui.Run(Sub()
                   Dim frm As New ventas
                   frm.Show()
                   Assert.Equal("1", frm.lb_folio_emp.Text)
                   Codigo(frm, "750")
                   Codigo(frm, "750")
                   Ui.Responder("1.5")
                   Codigo(frm, "200")
                   ' Space as the keyboard sends it, key then character: the character stays out of the box.
                   For Each m In {Message.Create(frm.tb_codigo.Handle, &H100, New IntPtr(Keys.Space), IntPtr.Zero), Message.Create(frm.tb_codigo.Handle, &H102, New IntPtr(32), IntPtr.Zero)}
                       ' WndProc is invoked by reflection with WM_KEYDOWN and then WM_CHAR, the
                       ' pair a real Space key produces, so both the key handler and the character
                       ' path run.
                       frm.tb_codigo.GetType().GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.tb_codigo, {m})
                   Next
                   Assert.Equal("", frm.tb_codigo.Text)
                   ' Space opened the payment window with the ticket's folio and total: 15.50 x 2
                   ' + 120 x 1.5 = 211.
                   Dim cobro = Application.OpenForms.OfType(Of cobro).Single()
                   Assert.Equal("1", cobro.lb_folio.Text)
                   Assert.Equal("$211.00", cobro.lb_total.Text)
                   Pagar("200", "250")
                   ' A payment of 200 is under 211 and is refused, while 250 leaves 39.00 in
                   ' change and the sale is saved. Take(3) ignores any message shown later.
                   Assert.Equal({"EL PAGO ES MENOR AL TOTAL", "SU CAMBIO ES: $39.00", "SE GUARDO LA VENTA"}, Ui.Mensajes.Take(3))
                   Dim hoy = Date.Now.ToString("dd/MM/yyyy")
                   ' Each ticket row becomes one ven row, with today's date in dd/MM/yyyy and the
                   ' sale's folio.
                   Assert.Equal({"750|REFRESCO|COLA 600ML|15.50|2|" & hoy & "|1", "200|QUESO|FRESCO|120|1.5|" & hoy & "|1"}, Filas("SELECT codigo, producto, descripcion, precio, cant, FECHA, FOLIO FROM ven ORDER BY id"))
                   ' Stock falls by what was sold: 3 - 2 = 1 piece and 10 - 1.5 = 8.5 kilos.
                   Assert.Equal({"750|1", "200|8.5"}, Filas("SELECT CODIGO, CANTIDAD FROM ALMACEN"))
                   Assert.Equal("2", frm.lb_folio_emp.Text)
                   Assert.Equal(0, frm.dgv_lista_emp.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyTicketSavesNothingAndEachLaterChargeSavesWithTheNextFolio()
        Ui.BaseNueva()
        Module1.LicenciaCaducada = False
        Productos()
        Ui.Run(Sub()
                   Dim frm As New ventas
                   frm.Show()
                   ' Space on an empty ticket still opens the payment window, but paying 0 saves
                   ' no rows.
                   Ui.Pulsar(frm.tb_codigo, Keys.Space)
                   Pagar("0")
                   Assert.Equal({"SU CAMBIO ES: $0.00", "LEYENDO VERIFICACIÓN"}, Ui.Mensajes)
                   Assert.Empty(Filas("SELECT * FROM ven"))
                   Codigo(frm, "750")
                   frm.Button1.PerformClick()
                   Pagar("15.50")
                   Codigo(frm, "750")
                   Ui.Pulsar(frm.tb_codigo, Keys.Space)
                   Pagar("20")
                   Assert.Equal(2, Ui.Mensajes.Where(Function(m) m = "SE GUARDO LA VENTA").Count())
                   ' The empty charge used no folio, so the two sales take folios 1 and 2 and the
                   ' screen shows 3 as the next one.
                   Assert.Equal({"750|1", "750|2"}, Filas("SELECT codigo, FOLIO FROM ven ORDER BY id"))
                   Assert.Equal("3", frm.lb_folio_emp.Text)
               End Sub)
    End Sub
End Class
