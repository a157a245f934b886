Module Module1
    Public LicenciaCaducada As Boolean
    Public folio As String
    Public total As String
    Public pago2 As String
    Public cambio As String
    Public verificacion As Boolean

    'ARRANCA EL RELOJ QUE REVISA LA LICENCIA EN LOGIN
    Sub licencia(reloj As Timer, inicio As Label, fin As Label)
        inicio.Text = DateTime.Now
        fin.Text = My.Settings.prueba
        reloj.Start()
    End Sub
End Module
