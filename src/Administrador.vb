' An inventory and daily cash-report form over an Access database. It adds, updates and deletes
' products in ALMACEN, records each new product's opening stock in COMPRAS, and shows one day's
' rows from ven and COMPRAS with their totals. All queries share conexion, and most bind OleDb
' positional ? parameters. After each write the form reloads the stock grid, or for a sale
' cancellation the sales grid. The product fields are filled by typing a code or by
' double-clicking the stock grid, while the date picker and the NA check box keep the hidden
' expiry box tb_caducidad_adm_alm in step. Two colour passes tint the stock grid by quantity or by
' months to expiry, and the loaded sales grid can be exported as a PDF table with iTextSharp.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Math
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class administrador
    ''' <summary>
    ''' Points the ACE OLEDB 12.0 provider at Database2.accdb in the application's startup folder.
    ''' Every method here opens and closes this one connection. OleDbConnection.Open throws if the
    ''' connection is already open, so each handler that opens it closes it again before the next
    ''' handler runs.
    ''' </summary>
    Public conexion As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & Application.StartupPath & "\Database2.accdb")
    ''' <summary>
    ''' This command and comandos1 are reused across handlers, so each use calls Parameters.Clear
    ''' first. OleDb ignores parameter names and binds by position, so the order of the AddWithValue
    ''' calls must match the order of the ? marks in CommandText.
    ''' </summary>
    Dim comandos As New OleDbCommand
    Dim comandos1 As New OleDbCommand
    ''' <summary>
    ''' Holds the expiry text the update handler writes. semaforo_caducidad declares a local with
    ''' the same name, which hides this field.
    ''' </summary>
    Dim caducidad As String
    Public info_sdt As String = ""

    ''' <summary>
    ''' The order matters. Each grid is loaded before its sum is taken, because sumar_ventas and
    ''' sumar_compras read the grid rows rather than the database. lb_Fecha must be set before the
    ''' loads, because they filter on its dd/MM/yyyy text.
    ''' </summary>
    Private Sub ADM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lb_finCad.Text = My.Settings.prueba

        Timer1.Start()

        lb_Fecha.Text = Date.Now.ToString("dd/MM/yyyy")

        cargar_almacen()
        cargar_ventas(lb_Fecha.Text)
        cargar_compras(lb_Fecha.Text)
        sumar_ventas()
        sumar_compras()
        cargar_provedores()

        tb_codigo_ing_alm.Focus()

        dtp_caducidad.CustomFormat = "dd/MM/yyyy"
        dtp_caducidad.Format = DateTimePickerFormat.Custom

        tb_codigo_ing_alm.Select()
        tb_codigo_ing_alm.Focus()

        ' When LicenciaCaducada is true, the entry boxes and the add, update, delete, cancel and
        ' colour buttons are disabled. The grids and the date reports stay usable.
        If LicenciaCaducada Then
            tb_caducidad_adm_alm.Enabled = False
            tb_producto_ing_alm.Enabled = False
            tb_cantidad_ing_alm.Enabled = False
            dtp_caducidad.Enabled = False
            tb_descripcion_adm.Enabled = False
            cb_por_ing_alm.Enabled = False
            tb_Provedor.Enabled = False
            tb_precio_ing_alm.Enabled = False
            tb_compra_adm_alm.Enabled = False
            txt_limite.Enabled = False


            btm_agregar_adm_alm.Enabled = False
            btm_actualizar_adm_alm.Enabled = False
            btm_aliminar_adm_alm.Enabled = False

            btn_cancelar.Enabled = False

            btn_semInventario.Enabled = False
            btn_semCaducidad.Enabled = False



        End If



    End Sub

    ''' <summary>
    ''' Looks up the clicked value and copies the stored product into the edit boxes. The quantity
    ''' box is left empty, so a following update adds only what is typed there.
    ''' </summary>
    Private Sub dgv_almacen_ing_alm_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_almacen_ing_alm.CellDoubleClick

        ' RowIndex -1 is the header row. Columns 0 and 1 are CODIGO and PRODUCTO in the column
        ' order that cargar_almacen selects, so only those two columns start a lookup.
        If e.RowIndex >= 0 And e.ColumnIndex <= 1 Then
            Dim codigo = dgv_almacen_ing_alm.Rows(e.RowIndex).Cells(e.ColumnIndex).Value

            conexion.Open()
            ' The same value is bound to both ? marks, so it can match either a code or a product
            ' name. When several rows match, only Rows(0) is used.
            Dim adaptador As New OleDbDataAdapter("SELECT * FROM ALMACEN WHERE CODIGO = ? OR PRODUCTO = ?", conexion)
            adaptador.SelectCommand.Parameters.AddWithValue("@codigo", codigo)
            adaptador.SelectCommand.Parameters.AddWithValue("@producto", codigo)
            Dim tabla As New DataSet
            adaptador.Fill(tabla, "ALMACEN")
            conexion.Close()

            If tabla.Tables("ALMACEN").Rows.Count <> 0 Then
                tb_codigo_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("CODIGO")
                tb_precio_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("PRECIO")
                tb_producto_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("PRODUCTO")
                tb_descripcion_adm.Text = tabla.Tables("ALMACEN").Rows(0).Item("DESCRIPCION")
                tb_cantidad_ing_alm.Text = ""

                ' CADUCIDAD holds either the text NA or a date string. Setting chkbox_na raises
                ' its CheckedChanged handler, which also updates the hidden expiry box.
                If tabla.Tables("ALMACEN").Rows(0).Item("CADUCIDAD") = "NA" Then
                    chkbox_na.Checked = True
                    dtp_caducidad.Enabled = False
                Else
                    chkbox_na.Checked = False
                    dtp_caducidad.Value = tabla.Tables("ALMACEN").Rows(0).Item("CADUCIDAD")
                End If

                cb_por_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("FORMA")
                tb_compra_adm_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("COMPRA")
                txt_limite.Text = tabla.Tables("ALMACEN").Rows(0).Item("LIMITE")
                tb_Provedor.Text = tabla.Tables("ALMACEN").Rows(0).Item("PROVEDOR")

            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' DataAdapter.Fill opens a closed connection itself and closes it afterwards, so no explicit
    ''' Open is needed here. Later code reads cells by index in this column order: 3 is CADUCIDAD, 4
    ''' is CANTIDAD and 8 is LIMITE.
    ''' </summary>
    Sub cargar_almacen()
        Dim tabla As New DataSet
        Dim adaptador As New OleDbDataAdapter("SELECT CODIGO, PRODUCTO, DESCRIPCION, CADUCIDAD, CANTIDAD, FORMA, PRECIO, GANANCIA, LIMITE FROM ALMACEN", conexion)

        adaptador.Fill(tabla)
        dgv_almacen_ing_alm.DataSource = tabla.Tables(0)

    End Sub

    ''' <summary>
    ''' Reloads the stock grid and then colours each row by comparing CANTIDAD with LIMITE.
    ''' </summary>
    Sub semaforo_inventario()
        Dim tabla As New DataSet
        Dim adaptador As New OleDbDataAdapter("SELECT CODIGO, PRODUCTO, DESCRIPCION, CADUCIDAD, CANTIDAD, FORMA, PRECIO, GANANCIA, LIMITE FROM ALMACEN", conexion)

        adaptador.Fill(tabla)
        dgv_almacen_ing_alm.DataSource = tabla.Tables(0)

        Dim limite As Integer
        Dim cantidad As Integer

        For i As Integer = 0 To dgv_almacen_ing_alm.Rows.Count - 1
            limite = dgv_almacen_ing_alm.Rows(i).Cells(8).Value
            cantidad = dgv_almacen_ing_alm.Rows(i).Cells(4).Value

            ' With LIMITE 5, a quantity of 5 or less gives red. Quantities from 6 to 10 give
            ' orange, and 11 or more give green-yellow.
            If cantidad <= limite Then
                dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.Red
            ElseIf cantidad > limite And cantidad <= (limite * 2) Then
                dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.Orange
            ElseIf cantidad > (limite * 2) Then
                dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reloads the stock grid and colours each row by the number of calendar months left until
    ''' CADUCIDAD. Rows marked NA get light blue.
    ''' </summary>
    Sub semaforo_caducidad()
        Dim tabla As New DataSet
        Dim adaptador As New OleDbDataAdapter("SELECT CODIGO, PRODUCTO, DESCRIPCION, CADUCIDAD, CANTIDAD, FORMA, PRECIO, GANANCIA, LIMITE FROM ALMACEN", conexion)

        adaptador.Fill(tabla)
        dgv_almacen_ing_alm.DataSource = tabla.Tables(0)

        Dim fecha As DateTime
        Dim fechaintervalo As Long
        ' Round-tripping through the dd/MM/yyyy text drops the time of day, leaving today's date
        ' at midnight.
        Dim fechainicio As Date = Date.Now.ToString("dd/MM/yyyy")
        Dim caducidad As String

        For i As Integer = 0 To dgv_almacen_ing_alm.Rows.Count - 1
            caducidad = dgv_almacen_ing_alm.Rows(i).Cells(3).Value

            If caducidad = "NA" Then
                dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.LightSkyBlue
            Else
                ' The implicit String-to-DateTime conversion parses with the current culture. It
                ' relies on the text being in the form the date picker wrote.
                fecha = caducidad
                ' DateDiff by month counts month boundaries crossed, not full months. For example,
                ' the last day of one month to the first day of the next gives 1.
                fechaintervalo = DateDiff(DateInterval.Month, fechainicio, fecha)

                ' An expiry in the current month or the next two months gives 0 to 2, which is
                ' red. Three to five months gives orange, six to eleven gives yellow, and twelve
                ' or more gives green-yellow.
                If fechaintervalo >= 12 Then
                    dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.GreenYellow
                ElseIf fechaintervalo >= 6 And fechaintervalo < 12 Then
                    dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                ElseIf fechaintervalo >= 3 And fechaintervalo < 6 Then
                    dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.Orange
                ElseIf fechaintervalo < 3 Then
                    dgv_almacen_ing_alm.Rows(i).DefaultCellStyle.BackColor = Color.Red

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only digits and control keys reach the box, so a decimal point or minus sign is refused with
    ''' a message.
    ''' </summary>
    Private Sub tb_compra_adm_alm_key(sender As Object, e As KeyPressEventArgs) Handles tb_compra_adm_alm.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("INGRESAR NUMEROS UNICAMENTE", MsgBoxStyle.Exclamation, "ABARROTES")
        End If

        ' Enter is a control character and passes the first check. It is then swallowed here and
        ' turned into a Tab, which moves focus to the next control in tab order.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Loads one day's sales from ven. The FECHA parameter is the dd/MM/yyyy text that the inserts
    ''' in this form store.
    ''' </summary>
    Sub cargar_ventas(fecha As String)

        Dim tabla As New DataSet
        Dim adaptador As New OleDbDataAdapter("SELECT id, codigo, producto ,precio, cant ,FOLIO FROM ven where FECHA = ?", conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@fecha", fecha)

        adaptador.Fill(tabla)
        DGV_CORTE_VENTAS.DataSource = tabla.Tables(0)


    End Sub
    ''' <summary>
    ''' Loads one day's purchases. The PRECIO shown here is the cost price that the add handler
    ''' writes.
    ''' </summary>
    Sub cargar_compras(fecha As String)

        Dim tabla As New DataSet
        Dim adaptador As New OleDbDataAdapter("SELECT PRODUCTO, PRECIO, CODIGO, CANTCOMPRA FROM COMPRAS where FECHA = ?", conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@fecha", fecha)

        adaptador.Fill(tabla)
        DGV_CORTE_COMPRAS.DataSource = tabla.Tables(0)


    End Sub

    ''' <summary>
    ''' Fills the supplier list with each distinct PROVEDOR value in ALMACEN.
    ''' </summary>
    Sub cargar_provedores()
        conexion.Open()
        Dim dt As New DataTable

        Dim adaptador As New OleDbDataAdapter("SELECT DISTINCT PROVEDOR FROM ALMACEN", conexion)
        adaptador.Fill(dt)
        cb_Provedor.DataSource = dt
        cb_Provedor.DisplayMember = "PROVEDOR"
        ' Clears the displayed text after binding, so the box shows no supplier until the user
        ' picks one.
        cb_Provedor.ResetText()

        conexion.Close()

    End Sub
    ''' <summary>
    ''' Adds price times quantity over every row of the sales grid. For example, rows of 12.5 x 2
    ''' and 3 x 4 give TOTAL VENDIDO: $37. An empty grid leaves the label blank.
    ''' </summary>
    Sub sumar_ventas()
        lb_Ventas.Text = ""

        If DGV_CORTE_VENTAS.Rows.Count <> 0 Then
            Dim sum As Single
            For Each row As DataGridViewRow In DGV_CORTE_VENTAS.Rows

                sum = sum + Val(row.Cells("PRECIO").Value) * Val(row.Cells("cant").Value)

            Next
            lb_Ventas.Text = "TOTAL VENDIDO: $" & Round(sum, 2).ToString

        End If
    End Sub

    ''' <summary>
    ''' Uses the same method as sumar_ventas, with cost price times CANTCOMPRA. An entry of cost 10
    ''' with 5 units adds 50.
    ''' </summary>
    Sub sumar_compras()
        lb_Compras.Text = ""
        If DGV_CORTE_COMPRAS.Rows.Count <> 0 Then
            Dim sum As Single
            For Each row As DataGridViewRow In DGV_CORTE_COMPRAS.Rows


                sum = sum + Val(row.Cells("PRECIO").Value) * Val(row.Cells("CANTCOMPRA").Value)

            Next
            lb_Compras.Text = "TOTAL COMPRADO: $ " & Round(sum, 2).ToString
        End If


    End Sub
    ''' <summary>
    ''' Empties every edit box and the hidden expiry box, re-enables the picker and moves it back to
    ''' lb_Fecha's date.
    ''' </summary>
    Sub LIMPIAR()

        tb_caducidad_adm_alm.Text = ""
        tb_codigo_ing_alm.Text = ""
        tb_producto_ing_alm.Text = ""
        tb_precio_ing_alm.Text = ""
        tb_cantidad_ing_alm.Text = ""
        tb_descripcion_adm.Text = ""
        cb_por_ing_alm.Text = ""
        tb_compra_adm_alm.Text = ""
        tb_Provedor.Text = ""
        txt_limite.Text = ""

        chkbox_na.Checked = False
        dtp_caducidad.Enabled = True

        ' Changing the picker's value raises dtp_caducidad_ValueChanged, which can refill the
        ' hidden expiry box that was just cleared.
        dtp_caducidad.Value = CDate(lb_Fecha.Text)
        tb_codigo_ing_alm.Focus()
    End Sub
    ''' <summary>
    ''' Runs on every key in the code box, alongside the digit filter tb_codigo_ing_alm_key.
    ''' KeyPress fires before the key is applied, so the query uses the text as it stood before this
    ''' key. A full code is therefore matched on the next key, such as the Enter that moves focus
    ''' on.
    ''' </summary>
    Private Sub tb_codigo_ing_alm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tb_codigo_ing_alm.KeyPress
        conexion.Open()
        Dim adaptador As New OleDbDataAdapter("SELECT * FROM ALMACEN WHERE CODIGO = ?", conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@codigo", tb_codigo_ing_alm.Text)
        Dim tabla As New DataSet
        adaptador.Fill(tabla, "ALMACEN")
        conexion.Close()

        If tabla.Tables("ALMACEN").Rows.Count <> 0 Then
            tb_precio_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("PRECIO")
            tb_producto_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("PRODUCTO")
            tb_descripcion_adm.Text = tabla.Tables("ALMACEN").Rows(0).Item("DESCRIPCION")
            tb_cantidad_ing_alm.Text = ""
            If tabla.Tables("ALMACEN").Rows(0).Item("CADUCIDAD") = "NA" Then
                chkbox_na.Checked = True
                dtp_caducidad.Enabled = False
            Else
                chkbox_na.Checked = False
                dtp_caducidad.Value = tabla.Tables("ALMACEN").Rows(0).Item("CADUCIDAD")
            End If

            cb_por_ing_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("FORMA")
            tb_compra_adm_alm.Text = tabla.Tables("ALMACEN").Rows(0).Item("COMPRA")
            txt_limite.Text = tabla.Tables("ALMACEN").Rows(0).Item("LIMITE")
            tb_Provedor.Text = tabla.Tables("ALMACEN").Rows(0).Item("PROVEDOR")


        Else

        End If
    End Sub

    ''' <summary>
    ''' The quantity box is an amount to add, not a new total. For example, stock 10 plus 5 typed
    ''' gives 15. The look-ups leave it empty, and an empty box adds nothing. Only the add path
    ''' writes to COMPRAS, so restocks made here do not appear in the day's purchases.
    ''' </summary>
    Private Sub btm_actualizar_adm_alm_Click(sender As Object, e As EventArgs) Handles btm_actualizar_adm_alm.Click
        ' No code means no row to update, so the handler returns silently.
        If tb_codigo_ing_alm.Text = "" Then

            Exit Sub

        End If

        Dim cantidad_existencia As String = ""

        ' Reads the stored CANTIDAD so the typed quantity can be added to it. The connection is
        ' closed again before the UPDATE opens it anew.
        conexion.Open()
        Dim adaptador As New OleDbDataAdapter("SELECT * FROM ALMACEN WHERE CODIGO = ?", conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@codigo", tb_codigo_ing_alm.Text)
        Dim tabla As New DataSet
        adaptador.Fill(tabla, "ALMACEN")

        If tabla.Tables("ALMACEN").Rows.Count <> 0 Then
            cantidad_existencia = CStr(tabla.Tables("ALMACEN").Rows(0).Item("CANTIDAD"))
        Else
            MsgBox("NO EXISTE EL PRODUCTO")
            conexion.Close()
            Exit Sub
        End If
        conexion.Close()

        ' A ticked NA box writes NA. Otherwise the hidden box's date text, set by the picker, is
        ' written.
        If chkbox_na.Checked Then
            caducidad = "NA"
        Else
            caducidad = tb_caducidad_adm_alm.Text
        End If


        conexion.Open()
        comandos.Connection = conexion
        comandos.CommandType = CommandType.Text
        comandos.Parameters.Clear()
        comandos.CommandText = "UPDATE ALMACEN SET PRODUCTO = ?, CANTIDAD = ?, DESCRIPCION = ?, PRECIO = ?, CADUCIDAD = ?, FORMA = ?, COMPRA = ?, GANANCIA = ?, PROVEDOR = ?, LIMITE = ? WHERE CODIGO = ?;"
        comandos.Parameters.AddWithValue("@producto", tb_producto_ing_alm.Text)
        comandos.Parameters.AddWithValue("@cantidad", CStr(Val(tb_cantidad_ing_alm.Text) + Val(cantidad_existencia)))
        comandos.Parameters.AddWithValue("@descripcion", tb_descripcion_adm.Text)
        comandos.Parameters.AddWithValue("@precio", tb_precio_ing_alm.Text)
        comandos.Parameters.AddWithValue("@caducidad", caducidad)
        comandos.Parameters.AddWithValue("@forma", cb_por_ing_alm.Text)
        comandos.Parameters.AddWithValue("@compra", tb_compra_adm_alm.Text)
        ' GANANCIA is sale price minus cost, through Val. For example, 15 minus 10 is stored as 5.
        comandos.Parameters.AddWithValue("@ganancia", CStr(Val(tb_precio_ing_alm.Text) - Val(tb_compra_adm_alm.Text)))
        comandos.Parameters.AddWithValue("@provedor", tb_Provedor.Text)
        comandos.Parameters.AddWithValue("@limite", txt_limite.Text)
        comandos.Parameters.AddWithValue("@codigo", tb_codigo_ing_alm.Text)
        comandos.ExecuteNonQuery()
        conexion.Close()

        LIMPIAR()
        cargar_almacen()

        MsgBox("PRODUCTO ACTUALIZADO CON EXITO", MsgBoxStyle.OkOnly, "ABARROTES")
    End Sub

    Private Sub btm_agregar_adm_alm_Click(sender As Object, e As EventArgs) Handles btm_agregar_adm_alm.Click
        ' Every listed box must be non-empty. The hidden expiry box is filled only by
        ' dtp_caducidad_ValueChanged and chkbox_na_CheckedChanged, so an add is refused until one
        ' of them has set it.
        If tb_producto_ing_alm.Text = "" Or tb_precio_ing_alm.Text = "" Or tb_codigo_ing_alm.Text = "" Or tb_cantidad_ing_alm.Text = "" Or tb_caducidad_adm_alm.Text = "" Or txt_limite.Text = "" Then
            MsgBox("INTRODUZCA TODO LOS ELEMENTOS", MsgBoxStyle.OkOnly, "ALERTA")
        Else
            Dim cod As String
            cod = tb_codigo_ing_alm.Text

            Dim comando As New OleDbCommand
            Dim insertar As Integer
            conexion.Open()
            comando.Connection = conexion
            comando.CommandType = CommandType.Text
            ' Counts the rows with this code. Any existing row stops the insert, which keeps
            ' CODIGO unique among the products added through this form.
            comando.CommandText = "SELECT COUNT(*) FROM ALMACEN WHERE CODIGO = ?"
            comando.Parameters.AddWithValue("@codigo", cod)
            comando.ExecuteNonQuery()
            insertar = Convert.ToInt32(comando.ExecuteScalar())
            conexion.Close()

            If insertar > 0 Then
                MessageBox.Show("PRODUCTO YA AGREGADO", "AVISO", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            Else
                conexion.Open()
                comandos.Connection = conexion
                comandos.CommandType = CommandType.Text
                comandos.Parameters.Clear()
                comandos.CommandText = "INSERT INTO ALMACEN (PRODUCTO, DESCRIPCION, PRECIO, FECHA, CADUCIDAD, CANTIDAD, CODIGO, FORMA, COMPRA, GANANCIA, PROVEDOR, LIMITE) VALUES (?,?,?,?,?,?,?,?,?,?,?,?)"
                comandos.Parameters.AddWithValue("@producto", tb_producto_ing_alm.Text)
                ' Some values are stored with a leading or trailing space. Val skips leading
                ' spaces, so the cost and price still read as numbers.
                comandos.Parameters.AddWithValue("@descripcion", tb_descripcion_adm.Text & " ")
                comandos.Parameters.AddWithValue("@precio", " " & tb_precio_ing_alm.Text)
                comandos.Parameters.AddWithValue("@fecha", lb_Fecha.Text)
                comandos.Parameters.AddWithValue("@caducidad", tb_caducidad_adm_alm.Text)
                comandos.Parameters.AddWithValue("@cantidad", tb_cantidad_ing_alm.Text)
                comandos.Parameters.AddWithValue("@codigo", tb_codigo_ing_alm.Text)
                comandos.Parameters.AddWithValue("@forma", cb_por_ing_alm.Text & " ")
                comandos.Parameters.AddWithValue("@compra", " " & tb_compra_adm_alm.Text)
                ' Margin per unit, computed in the same way as in the update handler.
                comandos.Parameters.AddWithValue("@ganancia", CStr(Val(tb_precio_ing_alm.Text) - Val(tb_compra_adm_alm.Text)))
                comandos.Parameters.AddWithValue("@provedor", tb_Provedor.Text)
                comandos.Parameters.AddWithValue("@limite", txt_limite.Text)
                comandos.ExecuteNonQuery()
                conexion.Close()

                ' Records the opening stock as a purchase, in a separate command after the ALMACEN
                ' insert. The stock grid is reloaded afterwards, but the purchases grid and its
                ' total are not.
                conexion.Open()
                comandos1.Connection = conexion
                comandos1.CommandType = CommandType.Text
                comandos1.Parameters.Clear()
                comandos1.CommandText = "INSERT INTO COMPRAS (PRODUCTO, PRECIO, FECHA, CODIGO, CANTCOMPRA) VALUES (?,?,?,?,?)"
                comandos1.Parameters.AddWithValue("@producto", tb_producto_ing_alm.Text)
                ' The purchase row stores the cost price, not the sale price, so sumar_compras
                ' totals cost.
                comandos1.Parameters.AddWithValue("@precio", tb_compra_adm_alm.Text)
                comandos1.Parameters.AddWithValue("@fecha", lb_Fecha.Text)
                comandos1.Parameters.AddWithValue("@codigo", tb_codigo_ing_alm.Text)
                comandos1.Parameters.AddWithValue("@cantcompra", tb_cantidad_ing_alm.Text)
                comandos1.ExecuteNonQuery()
                conexion.Close()

                LIMPIAR()
                cargar_almacen()

                conexion.Close()

                MsgBox("PRODUCTO AGREGADO EXITOSAMENTE", MsgBoxStyle.OkOnly, "ABARROTES")
            End If
        End If

    End Sub

    Private Sub btm_aliminar_adm_alm_Click(sender As Object, e As EventArgs) Handles btm_aliminar_adm_alm.Click
        If tb_codigo_ing_alm.Text = "" Then

            Exit Sub

        End If

        ' Nothing is deleted unless the user answers Yes.
        Dim respuesta As Integer
        respuesta = MsgBox("¿ESTA SEGURO DE ELIMINAR EL PRODUCTO", MsgBoxStyle.YesNo, "ABARROTES")

        ' The delete leaves the ven and COMPRAS history untouched.
        If respuesta = MsgBoxResult.Yes Then

            conexion.Open()
            comandos.Connection = conexion
            comandos.CommandType = CommandType.Text
            comandos.Parameters.Clear()
            ' DELETE * is accepted by the Access engine. The row is matched on the code in the
            ' edit box, not on a grid selection.
            comandos.CommandText = "DELETE * FROM ALMACEN where CODIGO = ?"
            comandos.Parameters.AddWithValue("@codigo", tb_codigo_ing_alm.Text)
            comandos.ExecuteNonQuery()
            conexion.Close()

            LIMPIAR()
            cargar_almacen()

            MsgBox("PRODUCTO ELIMINADO CON EXITO", MsgBoxStyle.OkOnly, "ABARROTES")
        Else


        End If
    End Sub

    ''' <summary>
    ''' Clicking any cell's content asks to cancel that sale. The steps are: insert a CANCELACION
    ''' row with a negative price and FOLIO 0, put the row's cant back into ALMACEN, then delete the
    ''' original ven row by id. All three steps read CurrentRow, which stays valid because the grid
    ''' is only reloaded at the end.
    ''' </summary>
    Private Sub DGV_CORTE_VENTAS_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_CORTE_VENTAS.CellContentClick
        ' The clicked cell's value is shown as the message and the question as the title. Any
        ' click on cell content, in any column, starts a cancellation.
        If MsgBox(DGV_CORTE_VENTAS.CurrentCell.Value, MsgBoxStyle.YesNo, "DESEA ELIMINAR EL ARTICULO: ") = MsgBoxResult.Yes Then
            conexion.Open()
            comandos.Connection = conexion
            comandos.CommandType = CommandType.Text
            comandos.Parameters.Clear()
            comandos.CommandText = "INSERT INTO ven (producto,descripcion,precio,FECHA,FOLIO,codigo) VALUES (?,'CANCELACION',?,?,0,?)"
            comandos.Parameters.AddWithValue("@producto", DGV_CORTE_VENTAS.CurrentRow.Cells(2).Value)
            ' The sign is added as text, so a price of 12.5 is stored as -12.5. The CANCELACION
            ' row is given no cant.
            comandos.Parameters.AddWithValue("@precio", "-" & DGV_CORTE_VENTAS.CurrentRow.Cells(3).Value)
            comandos.Parameters.AddWithValue("@fecha", lb_Fecha.Text)
            comandos.Parameters.AddWithValue("@codigo", DGV_CORTE_VENTAS.CurrentRow.Cells(1).Value)
            comandos.ExecuteNonQuery()

            'Obtener datos de Almacen 
            Dim adaptador As New OleDbDataAdapter("SELECT * FROM ALMACEN WHERE CODIGO = ?", conexion)
            adaptador.SelectCommand.Parameters.AddWithValue("@codigo", DGV_CORTE_VENTAS.CurrentRow.Cells(1).Value)
            Dim tabla As New DataSet
            ' Fill leaves an already open connection open, so the UPDATE and DELETE that follow
            ' can run on it.
            adaptador.Fill(tabla, "ALMACEN")
            comandos.Parameters.Clear()
            comandos.CommandText = "UPDATE ALMACEN SET CANTIDAD = ? WHERE CODIGO = ?;"
            ' Stock goes back up by the cant of the cancelled row.
            comandos.Parameters.AddWithValue("@cantidad", CStr(tabla.Tables("ALMACEN").Rows(0).Item("CANTIDAD") + DGV_CORTE_VENTAS.CurrentRow.Cells(4).Value))
            comandos.Parameters.AddWithValue("@codigo", DGV_CORTE_VENTAS.CurrentRow.Cells(1).Value)
            comandos.ExecuteNonQuery()

            comandos.Parameters.Clear()
            ' The row is removed by its id from column 0. This takes the original sale off the
            ' day's list, while the CANCELACION row stays on it.
            comandos.CommandText = "Delete * From ven where Id = ?"
            comandos.Parameters.AddWithValue("@id", DGV_CORTE_VENTAS.CurrentRow.Cells(0).Value)
            comandos.ExecuteNonQuery()
            conexion.Close()

            ' Reloads the sales grid for lb_Fecha's day, even if the calendar had shown another
            ' day, and then recomputes the total.
            cargar_ventas(lb_Fecha.Text)
            sumar_ventas()

        Else

        End If

    End Sub

    ''' <summary>
    ''' Shows every product whose PROVEDOR equals the chosen supplier's text.
    ''' </summary>
    Private Sub cb_Provedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_Provedor.SelectedIndexChanged

        Dim tabla As New DataSet
        Dim adaptador As New OleDbDataAdapter("SELECT CODIGO, PRODUCTO, DESCRIPCION, CADUCIDAD, CANTIDAD, FORMA, PRECIO, GANANCIA FROM ALMACEN WHERE PROVEDOR = ?", conexion)
        adaptador.SelectCommand.Parameters.AddWithValue("@provedor", cb_Provedor.Text)
        adaptador.Fill(tabla)
        dgv_Provedores.DataSource = tabla.Tables(0)

    End Sub

    ''' <summary>
    ''' Shows the sales, purchases and both totals for the picked day. The stock grid is left
    ''' unchanged.
    ''' </summary>
    Private Sub MonthCalendar_DateSelected(sender As Object, e As DateRangeEventArgs) Handles Calendario_Cortes.DateSelected

        Dim fecha_seleccionado As String
        ' Formats the date as lb_Fecha does, so the FECHA parameter matches the text the inserts
        ' store.
        fecha_seleccionado = Calendario_Cortes.SelectionStart.ToString("dd/MM/yyyy")

        cargar_ventas(fecha_seleccionado)
        sumar_ventas()
        cargar_compras(fecha_seleccionado)
        sumar_compras()
    End Sub

    ''' <summary>
    ''' For each sales row, this fetches that product's GANANCIA. It adds the value when the price
    ''' is positive and subtracts it when the price is negative, as in CANCELACION rows. It opens
    ''' and closes the connection once per row.
    ''' </summary>
    Sub sumar_ganacias()
        If DGV_CORTE_VENTAS.Rows.Count <> 0 Then
            Dim ganacias As Integer = 0

            For Each row As DataGridViewRow In DGV_CORTE_VENTAS.Rows
                conexion.Open()
                Dim cmd As New OleDbCommand("SELECT GANANCIA FROM ALMACEN WHERE CODIGO = '" & CStr(Val(row.Cells("codigo").Value)) & "'", conexion)
                Dim costo As Integer

                costo = cmd.ExecuteScalar

                ' The sign test reads the text of Val's result. For example, -12.5 contains a
                ' minus sign, so the row counts against the total.
                If Val(row.Cells("PRECIO").Value).ToString.Contains("-") Then
                    ganacias = ganacias - costo
                Else
                    ganacias = ganacias + costo
                End If

                conexion.Close()

            Next

            lb_Ganancias.Text = "GANACIAS TOTALES: $" & Round(ganacias, 2).ToString
        End If

    End Sub

    Private Sub btn_pdfVentas_Click(sender As Object, e As EventArgs)

        SaveFileDialog1.Filter = "PDF Documents|*.pdf"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()

        If SaveFileDialog1.FileName = "" Then
            MsgBox("ESCRIBE EL NOMBRE")
        Else
            ExportDataToPDFTable()
            MsgBox("SE GUARDO CORRECTAMENTE")
        End If
    End Sub

    ''' <summary>
    ''' Copies the six sales-grid columns into a new table of strings, keyed by each column's header
    ''' text, for the PDF export.
    ''' </summary>
    Private Function GetDataTable() As DataTable

        Dim dt As New DataTable("MyDataTable")

        Dim idCol As New DataColumn(DGV_CORTE_VENTAS.Columns(0).HeaderText, GetType(String))
        dt.Columns.Add(idCol)

        Dim codigo As New DataColumn(DGV_CORTE_VENTAS.Columns(1).HeaderText, GetType(String))
        dt.Columns.Add(codigo)

        Dim producto As New DataColumn(DGV_CORTE_VENTAS.Columns(2).HeaderText, GetType(String))
        dt.Columns.Add(producto)

        Dim precio As New DataColumn(DGV_CORTE_VENTAS.Columns(3).HeaderText, GetType(String))
        dt.Columns.Add(precio)

        Dim cant As New DataColumn(DGV_CORTE_VENTAS.Columns(4).HeaderText, GetType(String))
        dt.Columns.Add(cant)

        Dim folio As New DataColumn(DGV_CORTE_VENTAS.Columns(5).HeaderText, GetType(String))
        dt.Columns.Add(folio)

        Dim row As DataRow

        For i As Integer = 0 To DGV_CORTE_VENTAS.Rows.Count - 1
            row = dt.NewRow()
            row(DGV_CORTE_VENTAS.Columns(0).HeaderText) = DGV_CORTE_VENTAS.Rows(i).Cells(0).Value.ToString()
            row(DGV_CORTE_VENTAS.Columns(1).HeaderText) = DGV_CORTE_VENTAS.Rows(i).Cells(1).Value.ToString()
            row(DGV_CORTE_VENTAS.Columns(2).HeaderText) = DGV_CORTE_VENTAS.Rows(i).Cells(2).Value.ToString()
            row(DGV_CORTE_VENTAS.Columns(3).HeaderText) = DGV_CORTE_VENTAS.Rows(i).Cells(3).Value.ToString()
            row(DGV_CORTE_VENTAS.Columns(4).HeaderText) = DGV_CORTE_VENTAS.Rows(i).Cells(4).Value.ToString()
            row(DGV_CORTE_VENTAS.Columns(5).HeaderText) = DGV_CORTE_VENTAS.Rows(i).Cells(5).Value.ToString()
            dt.Rows.Add(row)

        Next
        dt.AcceptChanges()

        Return dt

    End Function

    ''' <summary>
    ''' Writes the sales grid to the file chosen in SaveFileDialog1. The output is a heading
    ''' followed by a six-column table with one line per row.
    ''' </summary>
    Private Sub ExportDataToPDFTable()

        Dim doc As Document = New Document(PageSize.A4, 40, 40, 40, 10)
        ' FileMode.Create overwrites an existing file. The margins are 40 points on the left,
        ' right and top and 10 points at the bottom.
        PdfWriter.GetInstance(doc, New FileStream(SaveFileDialog1.FileName, FileMode.Create))

        doc.Open()

        Dim fuente_negrita As iTextSharp.text.Font = New iTextSharp.text.Font(iTextSharp.text.Font.FontFamily.TIMES_ROMAN, 12.0F, iTextSharp.text.Font.BOLD, iTextSharp.text.BaseColor.BLACK)
        Dim fuente_normal As iTextSharp.text.Font = New iTextSharp.text.Font(iTextSharp.text.Font.FontFamily.TIMES_ROMAN, 12.0F, iTextSharp.text.Font.NORMAL, iTextSharp.text.BaseColor.BLACK)

        ' The heading takes its date from lb_Fecha and its total from lb_Ventas. lb_Ventas
        ' reflects whichever day the sales grid currently shows.
        Dim phrase As New Phrase(New Chunk("CORTE DE CAJA " & vbNewLine & "FECHA: " & Me.lb_Fecha.Text & vbNewLine & lb_Ventas.Text, fuente_normal))

        doc.Add(phrase)

        Dim table As New PdfPTable(6)
        table.TotalWidth = 490.0F
        table.LockedWidth = True

        ' The widths are relative and sum to 9. With the locked total of 490 points, the PRODUCTO
        ' column gets 3/9, about 163 points, and each one-part column gets about 54 points.
        Dim widths = New Single() {1.0F, 2.0F, 3.0F, 1.0F, 1.0F, 1.0F}
        table.SetWidths(widths)
        table.HorizontalAlignment = 1
        table.SpacingBefore = 2.0F

        Dim Celda As PdfPCell = Nothing

        ' Alignment 1 centres the bold header cells. The body cells below use 0, which aligns
        ' left.
        Celda = New PdfPCell(New Phrase(New Chunk("ID", fuente_negrita)))
        Celda.HorizontalAlignment = 1
        table.AddCell(Celda)

        Celda = New PdfPCell(New Phrase(New Chunk("CODIGO", fuente_negrita)))
        Celda.HorizontalAlignment = 1
        table.AddCell(Celda)

        Celda = New PdfPCell(New Phrase(New Chunk("PRODUCTO", fuente_negrita)))
        Celda.HorizontalAlignment = 1
        table.AddCell(Celda)

        Celda = New PdfPCell(New Phrase(New Chunk("PRECIO", fuente_negrita)))
        Celda.HorizontalAlignment = 1
        table.AddCell(Celda)

        Celda = New PdfPCell(New Phrase(New Chunk("CANT.", fuente_negrita)))
        Celda.HorizontalAlignment = 1
        table.AddCell(Celda)

        Celda = New PdfPCell(New Phrase(New Chunk("FOLIO", fuente_negrita)))
        Celda.HorizontalAlignment = 1
        table.AddCell(Celda)

        Dim dt As DataTable = GetDataTable()

        ' The cells are added row by row. PdfPTable wraps to a new row after each group of six
        ' cells.
        If dt IsNot Nothing Then
            For i As Integer = 0 To dt.Rows.Count - 1
                For j As Integer = 0 To dt.Columns.Count - 1
                    Celda = New PdfPCell(New Phrase(dt.Rows(i)(j).ToString(), fuente_normal))
                    If j = 0 Or j = 1 Then
                        Celda.HorizontalAlignment = 0
                    Else
                        Celda.HorizontalAlignment = 0
                    End If

                    table.AddCell(Celda)
                Next
            Next
            doc.Add(table)
        End If

        ' Closing the document finishes writing the PDF to the file.
        doc.Close()

    End Sub

    Private Sub cb_por_ing_alm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_por_ing_alm.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The code box accepts digits only. Because tb_codigo_ing_alm_KeyPress also handles this
    ''' event, a rejected key still triggers a lookup.
    ''' </summary>
    Private Sub tb_codigo_ing_alm_key(sender As Object, e As KeyPressEventArgs) Handles tb_codigo_ing_alm.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("INGRESAR NUMEROS UNICAMENTE", MsgBoxStyle.Exclamation)
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the cost box. Prices are whole numbers because a decimal point is refused.
    ''' </summary>
    Private Sub tb_precio_ing_alm_key(sender As Object, e As KeyPressEventArgs) Handles tb_precio_ing_alm.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("INGRESAR NUMEROS UNICAMENTE", MsgBoxStyle.Exclamation, "ABARROTES")
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' The quantity typed here is added to the stored stock on update, or becomes the opening stock
    ''' on add.
    ''' </summary>
    Private Sub tb_cantidad_ing_alm_key(sender As Object, e As KeyPressEventArgs) Handles tb_cantidad_ing_alm.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
            MsgBox("INGRESAR NUMEROS UNICAMENTE", MsgBoxStyle.Exclamation, "ABARROTES")
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' An empty FileName after the dialog is treated as a cancelled save. Otherwise the export runs
    ''' and a success message is shown.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        SaveFileDialog1.Filter = "PDF Documents|*.pdf"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()

        If SaveFileDialog1.FileName = "" Then
            MsgBox("SE CANCELO LA OPERACIÓN", MsgBoxStyle.OkOnly, "ABARROTES")
        Else
            ExportDataToPDFTable()
            MsgBox("SE GUARDO CORRECTAMENTE", MsgBoxStyle.OkOnly, "ABARROTES")
        End If
    End Sub

    Private Sub btn_cancelar_Click(sender As Object, e As EventArgs) Handles btn_cancelar.Click
        LIMPIAR()
    End Sub

    Private Sub tb_codigo_ing_alm_TextChanged(sender As Object, e As EventArgs) Handles tb_codigo_ing_alm.TextChanged

    End Sub

    ''' <summary>
    ''' Copies the picker's displayed text, in dd/MM/yyyy, into the hidden box that add and update
    ''' store as CADUCIDAD.
    ''' </summary>
    Private Sub dtp_caducidad_ValueChanged(sender As Object, e As EventArgs) Handles dtp_caducidad.ValueChanged
        tb_caducidad_adm_alm.Text = dtp_caducidad.Text
    End Sub

    ''' <summary>
    ''' Unchecking re-enables the picker and takes its date back into the hidden box.
    ''' </summary>
    Private Sub chkbox_na_CheckedChanged(sender As Object, e As EventArgs) Handles chkbox_na.CheckedChanged
        If Not chkbox_na.Checked Then
            dtp_caducidad.Enabled = True
            tb_caducidad_adm_alm.Text = dtp_caducidad.Text
        Else
            ' Checking the box disables the picker and stores the literal NA, which the lookups
            ' and semaforo_caducidad test for.
            dtp_caducidad.Enabled = False
            tb_caducidad_adm_alm.Text = "NA"
        End If

    End Sub

    ''' <summary>
    ''' The colouring lasts only until the stock grid is next reloaded, for example after an add,
    ''' update or delete.
    ''' </summary>
    Private Sub btn_semInventario_Click(sender As Object, e As EventArgs) Handles btn_semInventario.Click
        semaforo_inventario()
    End Sub

    Private Sub btn_semCaducidad_Click(sender As Object, e As EventArgs) Handles btn_semCaducidad.Click
        semaforo_caducidad()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs)
        Dim licencia As New licencia
        licencia.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each tick checks LicenciaCaducada and, once it is true, closes the form and stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If LicenciaCaducada Then
            Me.Close()
            Timer1.Stop()
        End If
    End Sub

    Private Sub Calendario_Cortes_DateChanged(sender As Object, e As DateRangeEventArgs) Handles Calendario_Cortes.DateChanged

    End Sub

    Private Sub PictureBox4_Click_1(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim licencia As New licencia
        licencia.ShowDialog()
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click

    End Sub

    Private Sub lb_Ventas_Click(sender As Object, e As EventArgs) Handles lb_Ventas.Click

    End Sub
End Class
