' Test helper: runs a test's steps on one STA thread with a message loop, as the program runs, and
' answers the modal windows (MsgBox, InputBox, the file dialog) that the steps open.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    Private ReadOnly respuestas As New Queue(Of String)
    ' The texts of the message boxes shown, in order.
    Public ReadOnly Mensajes As New List(Of String)

    ' Next answers, in order: "Yes"/"No" for a Yes/No message box (OK boxes take none), the text
    ' typed in an input box, or the file name for a file dialog ("" cancels it).
    Public Sub Responder(ParamArray textos() As String)
        For Each t In textos
            respuestas.Enqueue(t)
        Next
    End Sub

    Public Sub Run(pasos As Action)
        Dim fallo As Exception = Nothing
        Mensajes.Clear()
        respuestas.Clear()
        Dim hilo As New Threading.Thread(
            Sub()
                Dim reloj As New Timer With {.Interval = 50}
                AddHandler reloj.Tick, AddressOf Contestar
                reloj.Start()
                Try
                    pasos()
                Catch ex As Exception
                    fallo = ex
                End Try
                reloj.Stop()
                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            End Sub)
        hilo.SetApartmentState(Threading.ApartmentState.STA)
        hilo.Start()
        hilo.Join()
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message & " | " & String.Join(" | ", Mensajes), fallo)
    End Sub

    ' A fresh database where the program looks for it (beside the running executable): the
    ' Access engine's stand-in makes it again from Database2.sql.
    Public Sub BaseNueva()
        Dim carpeta = Application.StartupPath
        File.Delete(Path.Combine(carpeta, "Database2.accdb"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database2.sql"), Path.Combine(carpeta, "Database2.sql"), True)
    End Sub

    ' The program's own OleDb classes (the Access engine's stand-in, whose names System.Data's share)
    ' on the database beside the program, and SQL run through them with "?" values.
    Public ReadOnly Base As String = "Provider=Microsoft.ACE.OLEDB.12.0; Data Source=" & Application.StartupPath & "\Database2.accdb"

    Public Function OleDb(clase As String, ParamArray argumentos() As Object) As Object
        Return Activator.CreateInstance(GetType(ventas).Assembly.GetType("System.Data.OleDb." & clase), argumentos)
    End Function

    Public Sub Sql(texto As String, ParamArray valores() As Object)
        Dim conexion = OleDb("OleDbConnection", Base)
        Dim comando = OleDb("OleDbCommand", texto, conexion)
        For Each valor In valores
            comando.Parameters.AddWithValue("?", valor)
        Next
        conexion.Open()
        comando.ExecuteNonQuery()
        conexion.Close()
    End Sub

    ' A key typed into a box (KeyPress), a key pressed (KeyDown), a click, or any other event (its
    ' On... method), as the user makes them.
    Public Sub Tecla(control As Control, tecla As Char)
        Invocar(control, "OnKeyPress", New KeyPressEventArgs(tecla))
    End Sub

    Public Sub Pulsar(control As Control, tecla As Keys)
        Invocar(control, "OnKeyDown", New KeyEventArgs(tecla))
    End Sub

    Public Sub Clic(control As Control)
        Invocar(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Invocar(control As Control, metodo As String, e As EventArgs)
        control.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ' Lets the form's timers and events run for a while.
    Public Sub Esperar(ms As Integer)
        Dim fin = Date.Now.AddMilliseconds(ms)
        While Date.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Private Sub Contestar(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible).ToList()
            Dim botones = f.Controls.OfType(Of Button)().ToList()
            Dim boton = Function(texto As String) botones.First(Function(b) b.Text = texto)
            If f.GetType().Name = "MessageBoxForm" Then
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                If botones.Any(Function(b) b.Text = "Yes") Then
                    boton(respuestas.Dequeue()).PerformClick()
                Else
                    f.DialogResult = DialogResult.OK
                End If
            ElseIf f.GetType().Name = "DialogForm" Then
                Dim archivo = respuestas.Dequeue()
                If archivo = "" Then
                    boton("Cancel").PerformClick()
                Else
                    f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = archivo
                    boton("Save").PerformClick()
                End If
            ElseIf botones.Any(Function(b) b.Text = "OK") Then
                f.Controls.OfType(Of TextBox)().First().Text = respuestas.Dequeue()
                boton("OK").PerformClick()
            End If
        Next
    End Sub
End Module
