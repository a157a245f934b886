' Runs a point-of-sale ticket: products from the ALMACEN table of an Access database are added to
' the grid by code or by name, and each addition refreshes the money total and the item count.
' Space or Button1 hands the folio and total to shared variables, opens the cobro form and starts
' Timer1. Timer1 waits for the shared verificacion flag, then writes the payment and change into
' lb_pago and lb_cambio. A change in lb_cambio saves the sale to ven, subtracts stock and resets
' the form. Every method shares one connection and opens and closes it itself.
Imports System.Data.OleDb
Public Class ventas
    ''' <summary>
    ''' Points at Database2.accdb in the startup folder. OleDbConnection.Open throws if the
    ''' connection is already open, so each method that opens it without checking expects to find it
    ''' closed.
    ''' </summary>
    Public conexion As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" + Application.StartupPath + "\Database2.accdb")
    ''' <summary>
    ''' Used only by descontar_articulos, which clears its parameters on each row.
    ''' </summary>
    Dim comandos As New OleDbCommand
    Dim PAGO As Double = 0
    Dim CAMBIO_VENTA As Double = 0
    ''' <summary>
    ''' The date is written as dd/MM/yyyy because that text becomes the FECHA of every saved row.
    ''' The N3 format shows kilo quantities with three decimals.
    ''' </summary>
    Private Sub ventas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer2.Start()
        LBL_FIN.Text = My.Settings.prueba
        lb_hora_emp.Text = DateTime.Now.ToString("dd/MM/yyyy")
        cargar_folio()
        tb_codigo.Select()
        tb_codigo.Focus()
        tb_producto.AutoCompleteCustomSource = cargar_productos()
        tb_producto.Text = "Buscar"
        tb_producto.ForeColor = Color.Gray
        dgv_lista_emp.Columns.Item(1).DefaultCellStyle.Format = "N3"
    End Sub

    ''' <summary>
    ''' Builds the autocomplete list for tb_producto from the distinct product names. It checks the
    ''' connection state before opening, unlike the other methods.
    ''' </summary>
    Function cargar_productos()
        Dim lista As New AutoCompleteStringCollection
        Dim comando As New OleDbCommand("SELECT DISTINCT PRODUCTO FROM ALMACEN", conexion)
        If conexion.State <> ConnectionState.Open Then
            conexion.Open()
        End If
        Dim dr As OleDb.OleDbDataReader = comando.ExecuteReader()
        While dr.Read()
            lista.AddRange(New String() {dr(0)})
        End While
        dr.Close()
        conexion.Close()
        Return lista
    End Function

    ''' <summary>
    ''' Shows the next folio as the highest folio in ven plus one, so a maximum of 41 gives 42. On
    ''' an empty table Max returns DBNull, the conversion to Integer throws, and the Catch shows 1.
    ''' Any other database error also shows 1.
    ''' </summary>
    Sub cargar_folio()
        Try
            conexion.Open()
            Dim sacar_foilo As New OleDbCommand("SELECT Max(FOLIO) FROM ven", conexion)
            Dim valor_folio As Integer = sacar_foilo.ExecuteScalar()
            conexion.Close()
            lb_folio_emp.Text = valor_folio + 1
        Catch ex As Exception

            lb_folio_emp.Text = 1
        End Try
    End Sub

    Private Sub tb_codigo_KeyDown(sender As Object, e As KeyEventArgs) Handles tb_codigo.KeyDown
        ' SuppressKeyPress keeps the space out of the code box. folio and total are set before
        ' cobro opens, so that form can read them. Timer1 then polls for the payment result.
        If e.KeyCode = Keys.Space Then
            Timer1.Start()
            e.SuppressKeyPress = True
            folio = lb_folio_emp.Text
            total = lb_totalA.Text
            Dim frm_cobro As New cobro
            frm_cobro.Show()
        End If
    End Sub


    Private Sub tb_codigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tb_codigo.KeyPress
        ' Buscar_Producto reads tb_codigo.Text itself and ignores its argument, so the box is
        ' cleared only after the lookup and totals are done.
        If e.KeyChar = ChrW(Keys.Return) Then
            Buscar_Producto(tb_codigo.Text)
            SUMA()
            sumCant()
            tb_codigo.Text = ""
            tb_producto.Text = ""
            tb_codigo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the code. A product whose FORMA is "KILO" asks for its amount through an InputBox;
    ''' any other product uses 1. A blank or non-numeric amount ends the method without changes.
    ''' </summary>
    Sub Buscar_Producto(DATO)
        Dim cantidad As String
        Dim cont As Integer = 0
        Dim cod, forma As String
        Dim esta As Boolean = False

        conexion.Open()
        Dim adaptador_buscar As New OleDb.OleDbDataAdapter("SELECT * FROM ALMACEN WHERE CODIGO = ?", conexion)
        adaptador_buscar.SelectCommand.Parameters.AddWithValue("@codigo", tb_codigo.Text)
        Dim dataset_buscar As New DataSet
        adaptador_buscar.Fill(dataset_buscar, "ALMACEN")
        conexion.Close()

        If dataset_buscar.Tables("ALMACEN").Rows.Count <> 0 Then

            forma = dataset_buscar.Tables("ALMACEN").Rows(0)("FORMA")
            If forma.Equals("KILO") Then
                tb_Cantidad.Text = InputBox("Ingresa la cantidad en kilos")
                If tb_Cantidad.Text = "" Then
                    MsgBox("Ingrese una cantidad", vbInformation)
                    Exit Sub
                End If
                If Not IsNumeric(tb_Cantidad.Text) Then
                    MsgBox("Por favor ingrese solo numeros", vbInformation)
                    Exit Sub
                End If
            Else
                tb_Cantidad.Text = 1
            End If
            ' CANTIDAD is held as a String and converted to a number when compared below. Example:
            ' stock 5 with 4 already on the ticket accepts 1 more but rejects 2.
            cantidad = dataset_buscar.Tables("ALMACEN").Rows(0)("CANTIDAD")

            'Cantidad disponible

            ' The stock must cover what the ticket already holds of this code plus the new amount.
            Dim en_ticket As Double = 0
            For Each fila As DataGridViewRow In dgv_lista_emp.Rows
                If tb_codigo.Text = fila.Cells(0).Value Then en_ticket = en_ticket + CDbl(fila.Cells(1).Value)
            Next
            If CDbl(tb_Cantidad.Text) + en_ticket > cantidad Then
                MsgBox("EN EXISTENCIA SOLO HAY: " + cantidad)
            Else

                ' Adds the amount to every row with the same code instead of adding a new row.
                ' Kilo rows add the entered amount; unit rows add 1.
                For cont = 0 To dgv_lista_emp.Rows.Count - 1
                    cod = dgv_lista_emp.Rows(cont).Cells(0).Value

                    If tb_codigo.Text = cod Then
                        If forma.Equals("KILO") Then
                            dgv_lista_emp.Rows(cont).Cells(1).Value = CDbl(dgv_lista_emp.Rows(cont).Cells(1).Value) + CDbl(tb_Cantidad.Text)
                        Else
                            dgv_lista_emp.Rows(cont).Cells(1).Value = dgv_lista_emp.Rows(cont).Cells(1).Value + 1
                        End If
                        esta = True
                    End If
                Next
                If Not esta Then
                    ' Columns are 0 code, 1 quantity, 2 product, 3 description, 4 price, 5 False,
                    ' 6 code. ingresar_venta reads 0 to 4, and descontar_articulos finds stock
                    ' through column 6.
                    dgv_lista_emp.Rows.Add({tb_codigo.Text, tb_Cantidad.Text, dataset_buscar.Tables("ALMACEN").Rows(0)("PRODUCTO"), dataset_buscar.Tables("ALMACEN").Rows(0)("DESCRIPCION"), dataset_buscar.Tables("ALMACEN").Rows(0)("PRECIO"), False, tb_codigo.Text})
                End If
            End If

        Else
            MsgBox("El producto no esta registrado")
        End If

    End Sub

    Private Function descripcion_productos() As AutoCompleteStringCollection
        Dim lista As New AutoCompleteStringCollection()
        conexion.Open()
        Dim comando As OleDbCommand = New OleDbCommand("SELECT PRODUCTO FROM ALMACEN", conexion)
        Dim dr As OleDb.OleDbDataReader = comando.ExecuteReader()
        While dr.Read()
            lista.AddRange(New String() {dr(0)})
        End While
        dr.Close()
        conexion.Close()

        Return lista
    End Function
    'SUMA LOS PRECIOS TOTAL DE CADA ARTICULO
    Private Sub SUMA()
        ' Multiplies each price (read with Val) by its quantity and adds the results in a Single.
        ' Example: 12.5 × 2 plus 3 × 0.750 = 27.25, shown as "$27.25". lb_totalA is the value
        ' later passed on as total. An empty grid leaves the labels as they are, so callers reset
        ' them.
        Dim suma As Single
        Dim cont As Double
        Dim c As Integer
        If dgv_lista_emp.Rows.Count = 0 Then
        Else
            c = dgv_lista_emp.CurrentCell.ColumnIndex
            For Each row As DataGridViewRow In dgv_lista_emp.Rows
                cont = row.Cells("clm_cantidad").Value
                suma = suma + (Val(row.Cells("PRE").Value) * cont)

            Next
            lb_total.Text = "$" + Format(suma, "#########0.00")
            lb_totalA.Text = "$" + Format(suma, "#########0.00")
        End If
    End Sub

    'SUMA LA CANTIDAD DE ARTICULOS
    Private Sub sumCant()
        ' Kilo fractions are counted too: 2 units plus 0.750 kg shows "Articulos: 2.75".
        Dim cant As Double
        If dgv_lista_emp.Rows.Count = 0 Then
        Else
            For Each row As DataGridViewRow In dgv_lista_emp.Rows
                cant = cant + CDbl(row.Cells("clm_cantidad").Value)
            Next
            lb_articulo.Text = "Articulos: " + cant.ToString
        End If
    End Sub

    Private Sub ingresar_venta()
        conexion.Open()
        ' OleDb binds parameters by position, not by name, so the AddWithValue calls must follow
        ' the column order of the INSERT. One row is written per grid line, all with the same
        ' folio and date.
        Dim INSETA As New OleDbCommand("INSERT INTO ven (descripcion,producto,precio,FECHA,FOLIO,codigo,cant) " &
                                       "VALUES (@descripcion, @producto, @precio, @fecha, @folio, @codigo, @cantidad)", conexion)
        For x As Integer = 0 To dgv_lista_emp.RowCount - 1
            INSETA.Parameters.Clear()
            INSETA.Parameters.AddWithValue("@descripcion", CStr(dgv_lista_emp.Item(3, x).Value))
            INSETA.Parameters.AddWithValue("@producto", CStr(dgv_lista_emp.Item(2, x).Value))
            INSETA.Parameters.AddWithValue("@precio", CStr(dgv_lista_emp.Item(4, x).Value))
            INSETA.Parameters.AddWithValue("@fecha", lb_hora_emp.Text)
            INSETA.Parameters.AddWithValue("@folio", lb_folio_emp.Text)
            INSETA.Parameters.AddWithValue("@codigo", CStr(dgv_lista_emp.Item(0, x).Value))
            ' CDbl then CStr writes the quantity in a uniform number format, whether the cell
            ' holds text or a number.
            INSETA.Parameters.AddWithValue("@cantidad", CStr(CDbl(dgv_lista_emp.Item(1, x).Value)))
            INSETA.ExecuteNonQuery()
        Next
        conexion.Close()
    End Sub

    Private Sub descontar_articulos()
        ' For each line, reads the current stock and writes back the stock minus the ticket
        ' quantity; for example, 10 minus 2.5 is stored as "7.5". The two parameters are added in
        ' the same order as the two ? marks. Rows(0) is safe only because lines reach the grid
        ' after their code was found.
        For i = 0 To dgv_lista_emp.RowCount - 1
            Dim aux As String = ""
            conexion.Open()
            Dim adaptador_buscar As New OleDb.OleDbDataAdapter("SELECT * FROM ALMACEN WHERE CODIGO = ?", conexion)
            adaptador_buscar.SelectCommand.Parameters.AddWithValue("@codigo", CStr(dgv_lista_emp.Item(6, i).Value))
            Dim dataset_buscar As New DataSet
            adaptador_buscar.Fill(dataset_buscar, "ALMACEN")
            aux = dataset_buscar.Tables("ALMACEN").Rows(0)("CANTIDAD")
            comandos.Connection = conexion
            comandos.CommandType = CommandType.Text
            comandos.CommandText = "UPDATE ALMACEN SET CANTIDAD = ? WHERE CODIGO = ?;"
            comandos.Parameters.Clear()
            comandos.Parameters.AddWithValue("@cantidad", CStr(aux - dgv_lista_emp.Item(1, i).Value))
            comandos.Parameters.AddWithValue("@codigo", CStr(dgv_lista_emp.Item(6, i).Value))
            comandos.ExecuteNonQuery()
            conexion.Close()
        Next
    End Sub

    'BOTON PARA CANCELAR LA VENTA Y BORRAR TODO
    Private Sub btn_Cancelar_Click(sender As Object, e As EventArgs) Handles btn_Cancelar.Click
        ' Clears only the screen; nothing was written to the database and the folio stays the
        ' same.
        lb_total.Text = "0.0"
        lb_totalA.Text = "$00.00"
        lb_articulo.Text = "Articulos: 0"
        dgv_lista_emp.Rows.Clear()
        tb_codigo.Focus()
    End Sub

    ''' <summary>
    ''' Removes the gray "Buscar" placeholder when the box gets focus; the Leave handler puts it
    ''' back.
    ''' </summary>
    Private Sub tb_producto_Enter(sender As Object, e As EventArgs) Handles tb_producto.Enter
        tb_producto.Clear()
        tb_producto.ForeColor = Color.Black
    End Sub

    Private Sub tb_producto_KeyDown(sender As Object, e As KeyEventArgs) Handles tb_producto.KeyDown
        ' Finds the product by its exact name, taking the first match, and then follows the same
        ' path as a scanned code. Buscar_Producto sets tb_Cantidad again, so the 1 set here is
        ' replaced.
        If e.KeyCode = Keys.Enter Then
            conexion.Open()
            Dim adaptador_buscar As New OleDb.OleDbDataAdapter("SELECT * FROM ALMACEN WHERE PRODUCTO = ?", conexion)
            adaptador_buscar.SelectCommand.Parameters.AddWithValue("@producto", tb_producto.Text)
            Dim dataset_buscar As New DataSet
            adaptador_buscar.Fill(dataset_buscar, "ALMACEN")
            conexion.Close()
            If dataset_buscar.Tables("ALMACEN").Rows.Count = 0 Then
                MsgBox("El producto no esta registrado")
                Exit Sub
            End If
            tb_codigo.Text = dataset_buscar.Tables("ALMACEN").Rows(0)("CODIGO")
            tb_Cantidad.Text = 1
            Buscar_Producto(tb_codigo.Text)
            SUMA()
            sumCant()
            tb_codigo.Text = ""
            tb_Cantidad.Text = ""
            tb_producto.Text = ""
            tb_codigo.Focus()
        End If
    End Sub

    Private Sub tb_producto_Leave(sender As Object, e As EventArgs) Handles tb_producto.Leave
        tb_producto.Text = "Buscar"
        tb_producto.ForeColor = Color.Gray
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim frm_recargas As New recargas
        frm_recargas.ShowDialog()
    End Sub

    Private Sub dgv_lista_emp_KeyDown(sender As Object, e As KeyEventArgs) Handles dgv_lista_emp.KeyDown
        Dim cantidad As String
        Dim num_fila As Integer
        If e.KeyCode = Keys.X Then
            If dgv_lista_emp.Rows.Count = 0 Then
                MsgBox("No hay articulos que eliminar", vbInformation)
                Exit Sub
            End If
            cantidad = dgv_lista_emp.Item(1, dgv_lista_emp.CurrentRow.Index).Value
            num_fila = dgv_lista_emp.CurrentRow.Index
            ' Each X press removes one unit, and the row is deleted at quantity 1 or less. For kilo
            ' rows it subtracts one kilo.
            If CDbl(cantidad) <= 1 Then
                dgv_lista_emp.Rows.Remove(dgv_lista_emp.CurrentRow)
            Else
                dgv_lista_emp.Rows(num_fila).Cells(1).Value = dgv_lista_emp.Rows(num_fila).Cells(1).Value - 1
            End If
            ' SUMA and sumCant do nothing on an empty grid, so the labels are reset here.
            If dgv_lista_emp.Rows.Count = 0 Then
                lb_total.Text = "0.0"
                lb_totalA.Text = "0.0"
                lb_articulo.Text = "Articulos: 0"
            Else
                SUMA()
                sumCant()
            End If
        End If
    End Sub

    Private Sub lb_cambio_TextChanged(sender As Object, e As EventArgs) Handles lb_cambio.TextChanged
        ' This is what completes a sale. Save, stock subtraction and the new folio run in that
        ' order, and only then is the form cleared. lb_pago is emptied before lb_cambio because
        ' clearing lb_cambio runs this handler again while the grid still has rows. With lb_pago
        ' already empty, that second run saves nothing.
        If Not dgv_lista_emp.RowCount = 0 Then
            If lb_pago.Text <> "" Then
                ingresar_venta()
                descontar_articulos()
                cargar_folio()
                lb_total.Text = "0.0"
                lb_pago.Text = ""
                lb_cambio.Text = ""
                lb_totalA.Text = "$00.0"
                lb_articulo.Text = "Articulos: 0"
                dgv_lista_emp.Rows.Clear()
                MsgBox("SE GUARDO LA VENTA", vbInformation, "ABARROTES")
            End If
        End If
        tb_codigo.Select()
        tb_codigo.Focus()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' lb_pago is set before lb_cambio because setting lb_cambio runs lb_cambio_TextChanged
        ' right away, and that handler saves only when lb_pago is not empty. The shared values are
        ' then cleared so the next charge starts over.
        If verificacion = True Then
            lb_pago.Text = pago2
            lb_cambio.Text = cambio
            verificacion = False
            cambio = ""
            pago2 = ""
            lb_pago.Text = ""
            lb_cambio.Text = ""
            MsgBox("LEYENDO VERIFICACIÓN", verificacion, "ABARROTES")
            Timer1.Stop()
        Else

        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Polls the shared LicenciaCaducada flag and closes the sales form once it becomes True.
        If LicenciaCaducada = True Then
            Me.Close()
            Timer2.Stop()
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Does the same as pressing Space in tb_codigo.
        Timer1.Start()
        folio = lb_folio_emp.Text
        total = lb_totalA.Text
        Dim frm_cobro As New cobro
        frm_cobro.Show()
    End Sub

    Private Sub tb_codigo_TextChanged(sender As Object, e As EventArgs) Handles tb_codigo.TextChanged

    End Sub

End Class
