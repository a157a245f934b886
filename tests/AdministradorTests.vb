' ADMINISTRADOR: the ALMACEN, CORTE and PROVEDORES tabs, driven
' as a user drives them.
Public Class AdministradorTests
    ''' <summary>
    ''' This is today's date in the same dd/MM/yyyy text that the tests write into the FECHA columns
    ''' of ven and COMPRAS, so those rows fall on the day the corte shows on opening.
    ''' </summary>
    Private Shared ReadOnly Hoy As String = Date.Today.ToString("dd/MM/yyyy")

    ' A product as the user adds it: the boxes filled, the expiry picked (a Date), "NA" ticked, or
    ' left alone (Nothing), then AGREGAR.
    Private Shared Sub Agregar(frm As administrador, codigo As String, producto As String, precio As String, cantidad As String, limite As String, caducidad As Object, Optional compra As String = "10", Optional provedor As String = "")
        frm.tb_codigo_ing_alm.Text = codigo
        frm.tb_producto_ing_alm.Text = producto
        frm.tb_precio_ing_alm.Text = precio
        frm.tb_cantidad_ing_alm.Text = cantidad
        frm.txt_limite.Text = limite
        ' When a test leaves them out, compra defaults to "10" and provedor to empty, so the
        ' product is still stored with a cost.
        frm.tb_compra_adm_alm.Text = compra
        frm.tb_Provedor.Text = provedor
        ' Only a real Date moves the picker; any other non-Nothing value ticks NA. The box is
        ' never unticked here, so otherwise it keeps whatever state the form left it in.
        If TypeOf caducidad Is Date Then
            frm.dtp_caducidad.Value = caducidad
        ElseIf caducidad IsNot Nothing Then
            frm.chkbox_na.Checked = True
        End If
        frm.btm_agregar_adm_alm.PerformClick()
    End Sub

    ' A grid's rows as text, cell by cell, trimmed (the add path stores price and cost after a space).
    Private Shared Function Filas(dgv As DataGridView) As List(Of String())
        ' Each row becomes an array in column order, so tests pick columns by index. In ALMACEN,
        ' index 0 is the code, 1 the product, 2 the description, 3 the expiry, 4 the stock, 5 the
        ' unit, 6 the price, 7 the gain and 8 the limit.
        Return dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value).Trim()).ToArray()).ToList()
    End Function

    ' A sale stored as the sales screen stores it: a ven row with the day and a folio.
    Private Shared Sub Vender(codigo As String, producto As String, precio As String, cant As Integer, fecha As String)
        ' The parameters fill the ? marks in order; the description is left empty and the folio is
        ' always 1.
        Ui.Sql("INSERT INTO ven (descripcion, producto, precio, FECHA, FOLIO, codigo, cant) VALUES ('',?,?,?,1,?,?)", producto, precio, fecha, codigo, cant)
    End Sub

    ' ADMINISTRADOR as the admin password opens it.
    Private Shared Function Abrir() As administrador
        ' The shared expired-licence flag is cleared first, because while it is set the form
        ' disables its add controls and closes itself.
        Module1.LicenciaCaducada = False
        Dim frm As New administrador
        ' The form is shown before it is returned, so its grids read the database as it stands
        ' then; this is why tests open a second form to see rows stored later.
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub AddStoresTheProductWithItsGainAndWritesTheDaysPurchase()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   ' Description and unit are set on the form directly rather than through
                   ' Agregar, and they land in columns 2 and 5.
                   frm.tb_descripcion_adm.Text = "LATA"
                   frm.cb_por_ing_alm.Text = "PIEZA"
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", Date.Today.AddMonths(8), "11")
                   Assert.Equal({"PRODUCTO AGREGADO EXITOSAMENTE"}, Ui.Mensajes)
                   Assert.Equal("", frm.tb_codigo_ing_alm.Text)
                   ' The code box is emptied after the add. The gain is price 15 minus cost 11 =
                   ' 4, and the stock and limit are 10 and 5.
                   Assert.Equal({"750", "REFRESCO", "LATA", Date.Today.AddMonths(8).ToString("dd/MM/yyyy"), "10", "PIEZA", "15", "4", "5"}, Filas(frm.dgv_almacen_ing_alm).Single())
                   Dim otra = Abrir()
                   ' Today's purchase appears as product, cost, code and quantity.
                   Assert.Equal({"REFRESCO", "11", "750", "10"}, Filas(otra.DGV_CORTE_COMPRAS).Single())
                   ' The cost is not required: left empty, the gain is the whole price.
                   Agregar(otra, "751", "CHICLE", "2", "50", "10", "NA", "")
                   ' Row 1 is the second product added; columns 0, 1, 6 and 7 give code, product,
                   ' price and gain.
                   Assert.Equal({"751", "CHICLE", "2", "2"}, Filas(otra.dgv_almacen_ing_alm)(1).Where(Function(c, i) {0, 1, 6, 7}.Contains(i)))
               End Sub)
    End Sub

    <Fact>
    Public Sub AddRefusesAMissingFieldOrAStoredCode()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   ' The expiry is left untouched, with neither a date picked nor NA ticked, and
                   ' this is refused like a blank field: it is the first of the six refusals.
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", Nothing)
                   For i = 0 To 4
                       ' Each pass blanks one of code, product, price, quantity and limit, while
                       ' NA is ticked, so only the blank field can cause the refusal.
                       Dim v = {"750", "REFRESCO", "15", "10", "5"}
                       v(i) = ""
                       Agregar(frm, v(0), v(1), v(2), v(3), v(4), "NA")
                   Next
                   Assert.Equal(Enumerable.Repeat("INTRODUZCA TODO LOS ELEMENTOS", 6), Ui.Mensajes)
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", "NA")
                   ' The same code with another product, price and stock is refused with PRODUCTO
                   ' YA AGREGADO.
                   Agregar(frm, "750", "OTRO", "20", "3", "1", "NA")
                   Assert.Equal({"PRODUCTO AGREGADO EXITOSAMENTE", "PRODUCTO YA AGREGADO"}, Ui.Mensajes.Skip(6))
                   Assert.Equal("REFRESCO", Filas(frm.dgv_almacen_ing_alm).Single()(1))
                   ' A fresh form finds a single purchase row, so neither the refusals nor the
                   ' duplicate wrote one.
                   Assert.Single(Filas(Abrir().DGV_CORTE_COMPRAS))
               End Sub)
    End Sub

    <Fact>
    Public Sub LookUpByCodeOrDoubleClickFillsTheBoxesAndCancelarClearsThem()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   frm.cb_por_ing_alm.Text = "PIEZA"
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", "NA", "11", "COCA")
                   Agregar(frm, "751", "GALLETAS", "8", "20", "4", "NA", "6", "BIMBO")
                   ' The boxes are read fresh and trimmed on each call, in the order code,
                   ' product, price, quantity, limit, cost, supplier, unit.
                   Dim cajas = Function() {frm.tb_codigo_ing_alm, frm.tb_producto_ing_alm, frm.tb_precio_ing_alm, frm.tb_cantidad_ing_alm, frm.txt_limite, frm.tb_compra_adm_alm, frm.tb_Provedor, frm.cb_por_ing_alm}.Select(Function(c) c.Text.Trim())
                   frm.tb_codigo_ing_alm.Text = "750"
                   ' Enter in the code box fills every box from the stored row except quantity,
                   ' which stays empty.
                   Ui.Tecla(frm.tb_codigo_ing_alm, Chr(13))
                   Assert.Equal({"750", "REFRESCO", "15", "", "5", "11", "COCA", "PIEZA"}, cajas())
                   ' A double-click on row 1 loads the second product. Its unit comes back empty,
                   ' while the first product, added just after PIEZA was typed, came back with
                   ' PIEZA.
                   Ui.Invocar(frm.dgv_almacen_ing_alm, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 1))
                   Assert.Equal({"751", "GALLETAS", "8", "", "4", "6", "BIMBO", ""}, cajas())
                   frm.btn_cancelar.PerformClick()
                   Assert.All(cajas(), Sub(t) Assert.Equal("", t))
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateAddsTheQuantityToTheStockReplacesTheRestAndRefusesAnUnknownCode()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   ' The product is stored with stock 10 and cost 11, the values the update below
                   ' builds on.
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", "NA", "11")
                   frm.tb_codigo_ing_alm.Text = "999"
                   frm.btm_actualizar_adm_alm.PerformClick()
                   ' That refusal leaves the connection closed: the look-up and update below open it again.
                   frm.tb_codigo_ing_alm.Text = "750"
                   ' The look-up fills cost 11 and limit 5 and leaves quantity empty, so the 5
                   ' typed next is the amount added.
                   Ui.Tecla(frm.tb_codigo_ing_alm, Chr(13))
                   frm.tb_producto_ing_alm.Text = "REFRESCO 600"
                   frm.tb_cantidad_ing_alm.Text = "5"
                   frm.tb_precio_ing_alm.Text = "18"
                   ' The expiry moves from NA to a picked date four months ahead.
                   frm.chkbox_na.Checked = False
                   frm.dtp_caducidad.Value = Date.Today.AddMonths(4)
                   frm.btm_actualizar_adm_alm.PerformClick()
                   Assert.Equal({"PRODUCTO AGREGADO EXITOSAMENTE", "NO EXISTE EL PRODUCTO", "PRODUCTO ACTUALIZADO CON EXITO"}, Ui.Mensajes)
                   ' The stock is 10 + 5 = 15, and the gain is 18 − 11 = 7. Description and unit
                   ' are empty because this test never set them.
                   Assert.Equal({"750", "REFRESCO 600", "", Date.Today.AddMonths(4).ToString("dd/MM/yyyy"), "15", "", "18", "7", "5"}, Filas(frm.dgv_almacen_ing_alm).Single())
                   ' Looked up again and only the price changed, with the cost box emptied: the stock
                   ' stays, and the gain is the whole price.
                   frm.tb_codigo_ing_alm.Text = "750"
                   Ui.Tecla(frm.tb_codigo_ing_alm, Chr(13))
                   frm.tb_precio_ing_alm.Text = "20"
                   frm.tb_compra_adm_alm.Text = ""
                   frm.btm_actualizar_adm_alm.PerformClick()
                   ' Columns 4, 6 and 7 are compared: stock 15 plus an empty quantity stays 15,
                   ' and price 20 minus no cost gives a gain of 20.
                   Assert.Equal({"15", "20", "20"}, Filas(frm.dgv_almacen_ing_alm).Single().Where(Function(c, i) {4, 6, 7}.Contains(i)))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheProductOnlyAfterYes()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", "NA")
                   Agregar(frm, "751", "GALLETAS", "8", "20", "4", "NA")
                   ' Only the code is typed, with no look-up, so the delete goes by the code box
                   ' alone.
                   frm.tb_codigo_ing_alm.Text = "750"
                   Ui.Responder("No", "Yes")
                   frm.btm_aliminar_adm_alm.PerformClick()
                   ' Answered No, the first delete keeps both rows.
                   Assert.Equal(2, frm.dgv_almacen_ing_alm.Rows.Count)
                   frm.btm_aliminar_adm_alm.PerformClick()
                   ' Answered Yes, the second delete removes 750 and leaves only 751.
                   Assert.Equal({"751"}, Filas(frm.dgv_almacen_ing_alm).Select(Function(f) f(0)))
                   ' The two add messages are skipped; the question comes on both clicks, and
                   ' success is reported only after Yes.
                   Assert.Equal({"¿ESTA SEGURO DE ELIMINAR EL PRODUCTO", "¿ESTA SEGURO DE ELIMINAR EL PRODUCTO", "PRODUCTO ELIMINADO CON EXITO"}, Ui.Mensajes.Skip(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub NumberBoxesRefuseALetterAndPassDigitsAndControlKeys()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   For Each caja In {frm.tb_codigo_ing_alm, frm.tb_precio_ing_alm, frm.tb_compra_adm_alm, frm.tb_cantidad_ing_alm}
                       ' Enter is swallowed too: it becomes a Tab to the next box.
                       Dim tragadas = {"a"c, "7"c, ChrW(8), ChrW(13)}.Where(Function(c)
                                                                                ' The handler is raised directly, and e.Handled
                                                                                ' afterwards shows whether the box swallowed the
                                                                                ' key.
                                                                                Dim e As New KeyPressEventArgs(c)
                                                                                Ui.Invocar(caja, "OnKeyPress", e)
                                                                                Return e.Handled
                                                                            End Function).ToArray()
                       ' The digit 7 and Backspace (8) pass through.
                       Assert.Equal({"a"c, ChrW(13)}, tragadas)
                   Next
                   ' There are four messages for four boxes: one per letter and none for Enter.
                   Assert.Equal(Enumerable.Repeat("INGRESAR NUMEROS UNICAMENTE", 4), Ui.Mensajes)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExpiryComesFromThePickerOrNAAndALookUpBringsItBack()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   Dim fecha = Date.Today.AddMonths(7)
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", fecha)
                   Agregar(frm, "751", "JABON", "20", "8", "2", "NA")
                   ' Column 3 shows the picked date as dd/MM/yyyy for 750 and the text NA for 751.
                   Assert.Equal({fecha.ToString("dd/MM/yyyy"), "NA"}, Filas(frm.dgv_almacen_ing_alm).Select(Function(f) f(3)))
                   frm.tb_codigo_ing_alm.Text = "751"
                   Ui.Tecla(frm.tb_codigo_ing_alm, Chr(13))
                   ' Looking up an NA product ticks NA and disables the picker; CANCELAR reverses
                   ' both.
                   Assert.True(frm.chkbox_na.Checked)
                   Assert.False(frm.dtp_caducidad.Enabled)
                   frm.btn_cancelar.PerformClick()
                   Assert.False(frm.chkbox_na.Checked)
                   Assert.True(frm.dtp_caducidad.Enabled)
                   frm.tb_codigo_ing_alm.Text = "750"
                   Ui.Tecla(frm.tb_codigo_ing_alm, Chr(13))
                   ' A dated product brings its date back both into the picker and as text.
                   Assert.Equal(fecha, frm.dtp_caducidad.Value.Date)
                   Assert.Equal(fecha.ToString("dd/MM/yyyy"), frm.tb_caducidad_adm_alm.Text)
                   ' Straight after an NA product, by code or by double-click, a dated one is shown and
                   ' updated with its date.
                   For Each buscar In New Action(Of String)() {
                           Sub(codigo)
                               frm.tb_codigo_ing_alm.Text = codigo
                               Ui.Tecla(frm.tb_codigo_ing_alm, Chr(13))
                           End Sub,
                           Sub(codigo) Ui.Invocar(frm.dgv_almacen_ing_alm, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, If(codigo = "750", 0, 1)))}
                       ' The NA product is shown first, so showing the dated one must untick NA
                       ' and enable the picker again.
                       buscar("751")
                       buscar("750")
                       Assert.False(frm.chkbox_na.Checked)
                       Assert.True(frm.dtp_caducidad.Enabled)
                       frm.btm_actualizar_adm_alm.PerformClick()
                       ' The dated product keeps its date instead of taking NA from the product
                       ' shown before it.
                       Assert.Equal({fecha.ToString("dd/MM/yyyy"), "NA"}, Filas(frm.dgv_almacen_ing_alm).Select(Function(f) f(3)))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TrafficLightsColourRowsByStockAgainstLimitAndByMonthsToExpiry()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   ' Every product has limit 5, so these stocks fall below it, at it, and above it
                   ' and above its double.
                   Dim cantidades = {5, 6, 10, 11, 0, 20, 7, 3}
                   Dim meses = {12, 11, 6, 5, 3, 2, -1}
                   For i = 0 To 7
                       ' CObj makes both branches Object, so the Date arrives as a Date and passes
                       ' Agregar's TypeOf test, while the eighth product gets NA.
                       Agregar(frm, CStr(700 + i), "P" & i, "10", CStr(cantidades(i)), "5", If(i < 7, CObj(Date.Today.AddMonths(meses(i))), "NA"))
                   Next
                   Dim colores = Function() frm.dgv_almacen_ing_alm.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.DefaultCellStyle.BackColor.Name).ToArray()
                   frm.btn_semInventario.PerformClick()
                   ' Stocks 0, 3 and 5 show red, 6, 7 and 10 orange, and 11 and 20 green-yellow,
                   ' so orange reaches up to twice the limit.
                   Assert.Equal({"Red", "Orange", "Orange", "GreenYellow", "Red", "GreenYellow", "Orange", "Red"}, colores())
                   frm.btn_semCaducidad.PerformClick()
                   ' By months ahead, 12 shows green-yellow, 11 and 6 yellow, 5 and 3 orange, 2
                   ' and the passed −1 red, and the NA product light sky blue.
                   Assert.Equal({"GreenYellow", "Yellow", "Yellow", "Orange", "Orange", "Red", "Red", "LightSkyBlue"}, colores())
               End Sub)
    End Sub

    <Fact>
    Public Sub CorteTotalsTheDaysSalesAndPurchasesAndTheCalendarShowsAnotherDays()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Module1.LicenciaCaducada = False
                   ' The form is created but shown only after the rows below are stored, so its
                   ' first load finds them.
                   Dim frm As New administrador
                   Dim ayer = Date.Today.AddDays(-1)
                   ' Today's sales total 12.5 × 3 + 8 × 2 = 53.5, and yesterday's sale is 20 × 1 =
                   ' 20.
                   Vender("750", "REFRESCO", "12.5", 3, Hoy)
                   Vender("751", "GALLETAS", "8", 2, Hoy)
                   Vender("752", "JABON", "20", 1, ayer.ToString("dd/MM/yyyy"))
                   Dim compra = "INSERT INTO COMPRAS (PRODUCTO, PRECIO, FECHA, CODIGO, CANTCOMPRA) VALUES (?,?,?,?,?)"
                   ' Today's purchases total 11 × 10 + 2.5 × 3 = 117.5, and yesterday's purchase
                   ' is 7 × 4 = 28.
                   Ui.Sql(compra, "REFRESCO", "11", Hoy, "750", "10")
                   Ui.Sql(compra, "GALLETAS", "2.5", Hoy, "751", "3")
                   Ui.Sql(compra, "JABON", "7", ayer.ToString("dd/MM/yyyy"), "752", "4")
                   frm.Show()
                   frm.TabControl1.SelectedTab = frm.TabPage2
                   Dim corte = Function() {frm.lb_Ventas.Text, frm.lb_Compras.Text, String.Join(",", Filas(frm.DGV_CORTE_VENTAS).Select(Function(f) f(2))), String.Join(",", Filas(frm.DGV_CORTE_COMPRAS).Select(Function(f) f(0)))}
                   ' The purchase label has a space after the dollar sign, and the sales label
                   ' does not.
                   Assert.Equal({"TOTAL VENDIDO: $53.5", "TOTAL COMPRADO: $ 117.5", "REFRESCO,GALLETAS", "REFRESCO,GALLETAS"}, corte())
                   Dim dia = ayer
                   ' On the day before yesterday nothing is stored, so both labels end empty and
                   ' both grids have no rows.
                   For Each esperado In {New String() {"TOTAL VENDIDO: $20", "TOTAL COMPRADO: $ 28", "JABON", "JABON"}, New String() {"", "", "", ""}}
                       frm.Calendario_Cortes.SetDate(dia)
                       ' The date handler is raised directly with a one-day range.
                       Ui.Invocar(frm.Calendario_Cortes, "OnDateSelected", New DateRangeEventArgs(dia, dia))
                       Assert.Equal(esperado, corte())
                       dia = dia.AddDays(-1)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellingASaleAddsACancelacionRowPutsItsQuantityBackAndRemovesTheSale()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Module1.LicenciaCaducada = False
                   Dim frm As New administrador
                   Vender("750", "REFRESCO", "12.5", 2, Hoy)
                   Vender("751", "GALLETAS", "8", 3, Hoy)
                   frm.Show()
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", "NA")
                   frm.TabControl1.SelectedTab = frm.TabPage2
                   ' Row 0 is the REFRESCO sale, and its product cell is the one clicked below.
                   frm.DGV_CORTE_VENTAS.CurrentCell = frm.DGV_CORTE_VENTAS.Rows(0).Cells(2)
                   Ui.Responder("No", "Yes")
                   Ui.Invocar(frm.DGV_CORTE_VENTAS, "OnCellContentClick", New DataGridViewCellEventArgs(2, 0))
                   ' Answered No, the first click leaves both sales in place; both questions show
                   ' the product name.
                   Assert.Equal(2, frm.DGV_CORTE_VENTAS.Rows.Count)
                   Ui.Invocar(frm.DGV_CORTE_VENTAS, "OnCellContentClick", New DataGridViewCellEventArgs(2, 0))
                   Assert.Equal({"PRODUCTO AGREGADO EXITOSAMENTE", "REFRESCO", "REFRESCO"}, Ui.Mensajes)
                   ' The REFRESCO sale is gone. A new row with id 3, price −12.5, quantity 0 and
                   ' folio 0 follows GALLETAS.
                   Assert.Equal({New String() {"2", "751", "GALLETAS", "8", "3", "1"}, New String() {"3", "750", "REFRESCO", "-12.5", "0", "0"}}, Filas(frm.DGV_CORTE_VENTAS))
                   ' The total is 8 × 3 + (−12.5) × 0 = 24, because the removed sale no longer
                   ' counts.
                   Assert.Equal("TOTAL VENDIDO: $24", frm.lb_Ventas.Text)
                   frm.cargar_almacen()
                   ' The stock is 10 plus the 2 units of the cancelled sale, which gives 12.
                   Assert.Equal("12", Filas(frm.dgv_almacen_ing_alm).Single()(4))
               End Sub)
    End Sub

    <Fact>
    Public Sub PickingASupplierListsItsProducts()
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm = Abrir()
                   Agregar(frm, "750", "REFRESCO", "15", "10", "5", "NA", "11", "COCA")
                   Agregar(frm, "751", "GALLETAS", "8", "20", "4", "NA", "6", "BIMBO")
                   Agregar(frm, "752", "PAN", "30", "5", "2", "NA", "20", "BIMBO")
                   ' A new form loads the supplier list after all three adds.
                   Dim otra = Abrir()
                   otra.TabControl1.SelectedTab = otra.TabPage3
                   ' Each supplier appears once, in the order first added, even though the second
                   ' supplies two products.
                   Assert.Equal({"COCA", "BIMBO"}, otra.cb_Provedor.Items.Cast(Of DataRowView).Select(Function(r) CStr(r(0))))
                   otra.cb_Provedor.SelectedIndex = 1
                   ' The second supplier lists codes 751 and 752, and the first lists only 750.
                   Assert.Equal({"751", "752"}, Filas(otra.dgv_Provedores).Select(Function(f) f(0)))
                   otra.cb_Provedor.SelectedIndex = 0
                   Assert.Equal({"750"}, Filas(otra.dgv_Provedores).Select(Function(f) f(0)))
               End Sub)
    End Sub
End Class
