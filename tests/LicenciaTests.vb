''' <summary>
''' Drives the licence check through the run count file, debug.herg, the prueba setting and the
''' shared Module1.LicenciaCaducada flag. The first test moves prueba into the past while login and
''' ventas are open. It expects the flag set, login hidden, ventas disposed and the licence form
''' shown, and an admin form opened afterwards to be disabled and then closed. The second test
''' checks the licence form's id, its copy button and its refusal of wrong keys.
''' </summary>
Public Class LicenciaTests
    Private ReadOnly debug As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "debug.herg")

    <Fact>
    Public Sub AfterTheTrialAnExpiredLicenceBringsTheLicenceScreenAndClosesTheOthers()
        ' A count of 3 and a trial end already passed are written, so the outcome below turns on
        ' prueba.
        File.WriteAllText("ConteoEjecuciones.herg", "3")
        File.WriteAllText(debug, Date.Now.AddDays(-1).ToString())
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Module1.LicenciaCaducada = False
                   Global.Proyecto_Abarrotes_Recreacion.My.MySettings.Default.prueba = Date.Now.AddDays(1)
                   Dim frm As New login
                   frm.Show()
                   Dim tienda As New ventas
                   tienda.Show()
                   Ui.Esperar(500)
                   Assert.True(frm.Visible)
                   Assert.False(Module1.LicenciaCaducada)
                   ' With all the forms still open, moving prueba one second into the past takes
                   ' effect within half a second.
                   Global.Proyecto_Abarrotes_Recreacion.My.MySettings.Default.prueba = Date.Now.AddSeconds(-1)
                   Ui.Esperar(500)
                   Assert.False(frm.Visible)
                   Assert.True(Module1.LicenciaCaducada)
                   Assert.True(Application.OpenForms.OfType(Of licencia).Single().Visible)
                   Assert.True(tienda.IsDisposed)
                   Dim adm As New administrador
                   adm.Show()
                   ' An admin form opened after expiry has its add button and product box
                   ' disabled, and it closes itself shortly after.
                   Assert.False(adm.btm_agregar_adm_alm.Enabled)
                   Assert.False(adm.tb_producto_ing_alm.Enabled)
                   Ui.Esperar(500)
                   Assert.True(adm.IsDisposed)
               End Sub)
        ' The flag is shared, so it is cleared for the tests that follow.
        Module1.LicenciaCaducada = False
    End Sub

    <Fact>
    Public Sub LicenceScreenShowsTheIdCopiesItAndRefusesWrongKeys()
        File.Delete("claves_guardadas.txt")
        Ui.Run(Sub()
                   Module1.LicenciaCaducada = False
                   Dim fin = Date.Now.AddDays(-2)
                   Global.Proyecto_Abarrotes_Recreacion.My.MySettings.Default.prueba = fin
                   Dim frm As New licencia
                   frm.Show()
                   Dim hexadecimal = Function(texto As String) String.Concat(texto.Select(Function(c) AscW(c).ToString("X2")))
                   ' The expected id writes each character of the machine name's hash-code text as
                   ' two hex digits.
                   Dim id = hexadecimal(My.Computer.Name.GetHashCode().ToString())
                   Assert.Equal(id, frm.lbl_id_unico.Text)
                   Assert.Equal(fin.ToString(), frm.lbl_lic.Text)
                   frm.btn_copiar.PerformClick()
                   Assert.Equal(id, Clipboard.GetText())
                   Dim otraMaquina = hexadecimal("SEPLAC-01/01/2026-01/01/2027-" & hexadecimal("-1234567890"))
                   Assert.Equal(102, otraMaquina.Length)
                   For Each clave In {"XYZ", otraMaquina}
                       frm.txt_serial.Text = clave
                       Ui.Tecla(frm.txt_serial, Chr(13))
                       Assert.Equal("", frm.txt_serial.Text)
                   Next
                   Assert.Equal({"Texto copiado al portapapeles.", "LA CLAVE ES INCORRECTA", "LA CLAVE ES INCORRECTA"}, Ui.Mensajes)
                   ' Refused keys empty the box and leave prueba as it was.
                   Assert.Equal(fin, Global.Proyecto_Abarrotes_Recreacion.My.MySettings.Default.prueba)
                   Ui.Clic(frm.PictureBox1)
                   Assert.True(frm.IsDisposed)
               End Sub)
    End Sub
End Class
