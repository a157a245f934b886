Imports System.IO

''' <summary>
''' Activates the application from a serial typed into txt_serial and confirmed with Enter, storing
''' the resulting expiry time in My.Settings.prueba. A 102-character entry is treated as a
''' hex-encoded key: Desencriptar turns it into text, GetDatesFromInput splits it into four fields,
''' and Main checks the prefix and machine ID, then turns the two dates into a day count. Main2
''' keeps every accepted key in a text file so that a key works only once. The machine ID shown on
''' load comes from gethash, which hex-encodes the computer name's hash code. Three fixed serials
''' from settings give 30 seconds, 15 days or one year instead.
''' </summary>
Public Class licencia
    Dim lic As String
    Dim diferenciaDias2 As Integer
    Dim clavevalida As Boolean
    Dim rutaArchivo As String = "claves_guardadas.txt"
    ''' <summary>
    ''' Replaced wholesale by CargarClavesDesdeArchivo, so it only reflects the file after that
    ''' call.
    ''' </summary>
    Dim clavesUtilizadas As New HashSet(Of String)()

    ''' <summary>
    ''' Reloads the file before checking, so keys used in earlier runs are rejected too. A new key
    ''' is added and the whole set is rewritten at once.
    ''' </summary>
    Public Function Main2() As Boolean
        CargarClavesDesdeArchivo()
        Dim claveActual As String = lic
        If clavesUtilizadas.Contains(claveActual) Then
            MsgBox("Clave ya utilizada")
            Return False
        Else
            clavesUtilizadas.Add(claveActual)
            GuardarClavesEnArchivo()
            Return True
        End If
    End Function

    Public Sub CargarClavesDesdeArchivo()
        If File.Exists(rutaArchivo) Then
            Dim lineas As String() = File.ReadAllLines(rutaArchivo)
            clavesUtilizadas = New HashSet(Of String)(lineas)
        End If
    End Sub

    Public Sub GuardarClavesEnArchivo()
        File.WriteAllLines(rutaArchivo, clavesUtilizadas)
    End Sub
    Public Function Main()


        Try
            Dim decodedString As String = Desencriptar(lic)
            Dim datesArray() As String = GetDatesFromInput(decodedString)
            ' VB's And does not short-circuit, so Main2 runs and records the key even when the
            ' prefix or ID check fails.
            If datesArray(0) = "SEPLAC" And datesArray(3) = lbl_id_unico.Text And Main2() Then
                clavevalida = True
            Else clavevalida = False
            End If
            Dim formato As String = "dd/MM/yyyy"
            Dim fechaInicio As DateTime = DateTime.ParseExact(datesArray(1), formato, Nothing)
            Dim fechaFin As DateTime = DateTime.ParseExact(datesArray(2), formato, Nothing)
            ' The day count is end minus start. An end date ten days after the start gives 10,
            ' which is later added to the current date.
            Dim diferenciaDias As TimeSpan = fechaFin - fechaInicio

            Dim d As Integer = diferenciaDias.Days

            diferenciaDias2 = d
        Catch ex As Exception

            MsgBox("LA CLAVE ES INCORRECTA", MsgBoxStyle.Critical, "ABARROTES")
            txt_serial.Text = ""

        End Try
    End Function
    ''' <summary>
    ''' Needs at least four dash-separated parts. With fewer, the index throws, the message is shown
    ''' and Nothing is returned, so Main's indexing fails into its own catch as well.
    ''' </summary>
    Public Function GetDatesFromInput(ByVal input As String) As String()
        Try
            Dim datesArray As String() = input.Split("-"c)
            Dim SERIAL As String = datesArray(0)
            Dim FECHA_INICIO As String = datesArray(1)
            Dim FECHA_FIN As String = datesArray(2)

            Dim ID As String = datesArray(3)

            Return {SERIAL, FECHA_INICIO, FECHA_FIN, ID}
        Catch ex As Exception

            MsgBox("LA CLAVE ES INCORRECTA", MsgBoxStyle.Critical, "ABARROTES")
            txt_serial.Text = ""

        End Try
    End Function
    ''' <summary>
    ''' Reads the input two characters at a time and turns each pair into one character, so 102 hex
    ''' digits yield 51 characters.
    ''' </summary>
    Public Function Desencriptar(ByVal DataValue)
        'CONVIERTE VALORES HEXADECIMALES EN CARACTERES ASCII
        Dim I As Long, ValueString As String
        Desencriptar = ""
        For I = 1 To Len(DataValue) Step 2
            ValueString = Mid(DataValue, I, 2)
            Desencriptar = Desencriptar + Chr(ConvToInt(ValueString))
        Next
    End Function

    Public Function ConvToInt(ByVal x As String) As Integer
        'Conversor rapido de datos hexadecimal a numerico
        '--Empleo---------------------------------------------------------
        ' Pruebas= ConvToInt("00")       ' da = 0
        ' Pruebas= ConvToInt("1A")       ' da = 26
        Dim X1 As String, X2 As String

        X1 = Mid(x, 1, 1)
        X2 = Mid(x, 2, 1)

        ' Digits go through Int. Letters use Asc minus 55, so only uppercase A to F map to 10 to
        ' 15. For example, "4F" gives 4*16 plus 15, which is 79.
        If IsNumeric(X1) Then
            ConvToInt = 16 * Int(X1)
        Else
            ConvToInt = (Asc(X1) - 55) * 16
        End If

        If IsNumeric(X2) Then
            ConvToInt = ConvToInt + Int(X2)
        Else
            ConvToInt = ConvToInt + (Asc(X2) - 55)
        End If

    End Function
    Public Function CalcularLongitudCadena(ByVal input As String) As Integer
        Return input.Length
    End Function

    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_serial.KeyPress
        Dim obj As New login
        If e.KeyChar = Chr(13) Then

            Dim longitud As Integer = CalcularLongitudCadena(txt_serial.Text)

            ' lic changes only for 102-character input. Shorter text leaves the previous value, so
            ' the lic branch below can only match a full-length key.
            If longitud = 102 Then
                lic = txt_serial.Text
            End If


            ' Branches are tried in this order. Each success saves a new expiry in prueba, closes
            ' this form and opens login modally.
            If txt_serial.Text.Equals(My.Settings.serial) Then
                MsgBox("LA CLAVE ES CORRECTA", MsgBoxStyle.Information, "ABARROTES")
                My.Settings.prueba = Date.Now.AddSeconds(30)

                My.Settings.Save()
                Me.Close()
                obj.ShowDialog()
                Me.Close()
            ElseIf txt_serial.Text.Equals(lic) Then
                Main()
                If clavevalida Then
                    MsgBox("LA CLAVE ES CORRECTA", MsgBoxStyle.Information, "ABARROTES")
                    My.Settings.prueba = Date.Now.AddDays(diferenciaDias2)

                    My.Settings.Save()
                    Me.Close()
                    obj.ShowDialog()
                    Me.Close()
                Else
                    MsgBox("LA CLAVE ES INCORRECTA", MsgBoxStyle.Critical, "ABARROTES")
                    txt_serial.Text = ""
                End If
            ElseIf txt_serial.Text.Equals(My.Settings.serial2) Then
                MsgBox("LA CLAVE ES CORRECTA", MsgBoxStyle.Information, "ABARROTES")
                My.Settings.prueba = Date.Now.AddDays(15)

                My.Settings.Save()
                Me.Close()
                obj.ShowDialog()
                Me.Close()
            ElseIf txt_serial.Text.Equals(My.Settings.serial3) Then
                MsgBox("LA CLAVE ES CORRECTA", MsgBoxStyle.Information, "ABARROTES")
                My.Settings.prueba = Date.Now.AddYears(1)

                My.Settings.Save()
                Me.Close()
                obj.ShowDialog()
                Me.Close()
            Else
                MsgBox("LA CLAVE ES INCORRECTA", MsgBoxStyle.Critical, "ABARROTES")
                txt_serial.Text = ""
            End If


        End If

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' When the licence has not expired, closing just dismisses the form. Otherwise End
        ' terminates the whole application.
        If Module1.LicenciaCaducada = False Then
            Me.Close()

        Else
            Dim obj As New Proyecto_Abarrotes_Recreacion.administrador
            obj.Close()
            End
        End If

    End Sub

    Private Sub PictureBox1_MouseHover(sender As Object, e As EventArgs) Handles PictureBox1.MouseHover
        PictureBox1.BackColor = Color.FromArgb(255, 26, 38)
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackColor = Color.FromArgb(254, 180, 62)
    End Sub

    Private Sub licencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_lic.Text = My.Settings.prueba
        ' This ID must equal the fourth field of a decoded key for Main to accept it.
        lbl_id_unico.Text = gethash()
    End Sub

    Public Function gethash() As String
        Dim id As String = My.Computer.Name
        Dim computernamehash As String = get_code(id)
        Dim hash As String = Encriptar(computernamehash)
        Return hash
    End Function
    Public Function get_code(ByVal Operand As String) As String
        Dim OperandHash As Integer

        ' The integer hash is converted to its decimal text when assigned to the String return
        ' value, so a sign may be included.
        OperandHash = Operand.GetHashCode

        get_code = OperandHash

    End Function
    Public Function Encriptar(ByVal DataValue)
        'CONVIERTE EN VALORES ASCII Y HEXADECIMALES
        Dim I As Long, V As Integer, P As String, I2 As String
        Encriptar = ""
        For I = 1 To Len(DataValue) Step +1
            I2 = Mid(DataValue, I, 1)

            ' V is the high hex digit. The low digit is the remainder, or "0" when the remainder
            ' is zero. For example, '5' (53) gives "35" and '0' (48) gives "30".
            V = Int(Asc(I2) / 16)
            If (V * 16) < Asc(I2) Then
                P = ConvToHex(Asc(I2) - (V * 16))
                Encriptar = Encriptar & ConvToHex(V) & P
            Else
                Encriptar = Encriptar & ConvToHex(V) & "0"
            End If
        Next
    End Function
    Public Function ConvToHex(ByVal x As Integer) As String
        'Conversor rapido de datos numericos a hexadecimal
        If (x > 9) Then
            ' Adding 55 maps 10 to 15 onto 'A' to 'F', mirroring ConvToInt. Values up to 9 become
            ' their digit text through implicit conversion.
            ConvToHex = Chr(x + 55)
        Else
            ConvToHex = x
        End If

    End Function

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub txt_serial_TextChanged(sender As Object, e As EventArgs) Handles txt_serial.TextChanged

    End Sub

    Private Sub lbl_lic_Click(sender As Object, e As EventArgs) Handles lbl_lic.Click

    End Sub

    Private Sub btn_copiar_Click(sender As Object, e As EventArgs) Handles btn_copiar.Click

        ' Puts the machine ID on the clipboard so it can be passed on when a key is requested.
        Clipboard.SetText(lbl_id_unico.Text)

        ' Mostrar mensaje de confirmación
        MessageBox.Show("Texto copiado al portapapeles.")
    End Sub
End Class
