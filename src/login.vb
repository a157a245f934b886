Imports System.IO

Partial Public Class login
    Inherits System.Windows.Forms.Form

    'licencia
    Dim frm As New licencia
    Dim frmadmin As New administrador
    Dim frmventas As New ventas


    ''' <summary>
    ''' End stops the whole program after this form closes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles btn_salir.Click
        Me.Close()
        End
    End Sub


    ''' <summary>
    ''' Checks the admin key before the sales key, so text equal to both opens administrador. Empty
    ''' text does nothing, and any other text shows an error and is cleared.
    ''' </summary>
    Private Sub buscar_usuario(dato As String)
        If txb_contra.Text = "" Then
            Exit Sub

        ElseIf txb_contra.Text = My.Settings.claveadmin Then
            ' This local hides the frm field, and each valid entry opens a new window.
            Dim frm As New administrador
            frm.Show()
            txb_contra.Text = ""

        ElseIf txb_contra.Text = My.Settings.claveventas Then
            Dim frm As New ventas
            frm.Show()
            txb_contra.Text = ""

        Else
            MsgBox("Por favor ingrese un clave valida", vbOKOnly, "ERROR")
            txb_contra.Text = ""

        End If

    End Sub

    Dim fechaNueva As Date
    Private CONTENIDO2 As String
    Private FILEPATH2 As String

    Private Sub login_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With no count file this reads 0, then saves 1 before the check below.
        Dim ejecuciones As Integer = ObtenerConteoEjecuciones()
        ejecuciones += 1
        GuardarConteoEjecuciones(ejecuciones)

        Dim fechaActual As Date = DateTime.Now

        Dim contenidoLeido As String

        ' Only the first counted run sets a trial end date; later runs keep the stored one.
        If ejecuciones > 1 Then

        Else
            fechaNueva = fechaActual.AddDays(10)
            MsgBox("LA PRUEBA GRATUITA FINALIZA EL DÍA: " & fechaNueva, vbOKOnly, "ABARROTES")

            Dim rutaArchivo As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "debug.herg")
            ' Written in the form Date.ToString gives it, and read back on every run.
            File.WriteAllText(rutaArchivo, fechaNueva.ToString())
            FILEPATH2 = rutaArchivo

        End If

        ' If debug.herg is missing, ReadAllText throws.
        contenidoLeido = System.IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "debug.herg"))

        If fechaActual < contenidoLeido Then

        Else
            Module1.licencia(Timer1, LB_INICIO, LB_FIN)
        End If


        txb_contra.Select()
        txb_contra.Focus()

    End Sub

    Function ObtenerConteoEjecuciones() As Integer
        ' A relative path, so it is resolved against the current directory rather than
        ' BaseDirectory, which debug.herg uses.
        Dim filePath As String = "ConteoEjecuciones.herg"

        ' Verificar si el archivo de conteo existe
        If Not File.Exists(filePath) Then
            Return 0 ' Si no existe, considerar el conteo como 0
        End If

        ' Leer el conteo del archivo
        Dim conteoStr As String = File.ReadAllText(filePath)

        ' Intentar convertir el conteo a entero
        Dim conteo As Integer
        ' Empty or non-numeric content counts as 0, so the next run is taken as the first and
        ' writes a new end date.
        If Integer.TryParse(conteoStr, conteo) Then
            Return conteo
        Else
            ' Si no se puede convertir, considerar el conteo como 0
            Return 0
        End If
    End Function

    Sub GuardarConteoEjecuciones(ejecuciones As Integer)
        Dim filePath As String = "ConteoEjecuciones.herg"

        ' Convertir el conteo a cadena y escribir en el archivo
        File.WriteAllText(filePath, ejecuciones.ToString())
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btn_entrar.Click
        buscar_usuario(txb_contra.Text)

    End Sub

    Private Sub txb_contra_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txb_contra.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            buscar_usuario(txb_contra.Text)

        End If

    End Sub

    ''' <summary>
    ''' Each tick refreshes the clock label and checks My.Settings.prueba, not the date in
    ''' debug.herg. Once that date has passed, this form and the two field forms are hidden,
    ''' licencia is shown and the timer stops, so LicenciaCaducada stays True.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        hora()

        If DateTime.Now > My.Settings.prueba Then
            Me.Hide()
            frmadmin.Hide()
            frmventas.Hide()
            frm.Show()
            Timer1.Stop()
            LicenciaCaducada = True
        Else
            LicenciaCaducada = False
        End If


    End Sub

    Private Sub hora()
        LB_INICIO.Text = DateTime.Now
    End Sub

End Class
