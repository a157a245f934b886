''' <summary>
''' Checks the login form's first start and its passwords, using the run count file and debug.herg.
''' A first start reports the trial end ten days ahead, writes that date to debug.herg and sets the
''' count to 1. A second start raises the count to 2 without a new message or a new date. The
''' passwords admin and ventas open their forms; any other password is refused and cleared.
''' </summary>
Public Class LoginTests
    Private ReadOnly debug As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "debug.herg")

    <Fact>
    Public Sub FirstStartSaysWhenTheTrialEndsAndWritesDebugHerg()
        ' Both files are removed so that the form sees a first start.
        File.Delete("ConteoEjecuciones.herg")
        File.Delete(debug)
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm As New login
                   frm.Show()
                   Dim fin = Date.Now.AddDays(10)
                   ' Only the first 46 characters are compared: 36 of fixed text plus the 10 of
                   ' the dd/MM/yyyy date.
                   Assert.Equal("LA PRUEBA GRATUITA FINALIZA EL DÍA: " & fin.ToString("dd/MM/yyyy"), Ui.Mensajes.Single().Substring(0, 46))
                   Assert.Equal(fin.Date, CDate(File.ReadAllText(debug)).Date)
                   Assert.Equal("1", File.ReadAllText("ConteoEjecuciones.herg"))
                   frm.Close()
                   Dim otra As New login
                   otra.Show()
                   Assert.Equal("2", File.ReadAllText("ConteoEjecuciones.herg"))
                   Assert.Single(Ui.Mensajes)
                   Assert.Equal(fin.Date, CDate(File.ReadAllText(debug)).Date)
               End Sub)
    End Sub

    <Fact>
    Public Sub PasswordsOpenTheirScreensAndOthersAreRefused()
        File.WriteAllText("ConteoEjecuciones.herg", "1")
        File.WriteAllText(debug, Date.Now.AddDays(5).ToString())
        Ui.BaseNueva()
        Ui.Run(Sub()
                   Dim frm As New login
                   frm.Show()
                   Dim abiertas = Function() Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.Name).ToList()
                   ' An empty password opens nothing and reports nothing.
                   frm.btn_entrar.PerformClick()
                   Assert.Equal({"login"}, abiertas())
                   Assert.Empty(Ui.Mensajes)
                   frm.txb_contra.Text = "clave"
                   frm.btn_entrar.PerformClick()
                   Assert.Equal({"Por favor ingrese un clave valida"}, Ui.Mensajes)
                   Assert.Equal("", frm.txb_contra.Text)
                   frm.txb_contra.Text = "admin"
                   frm.btn_entrar.PerformClick()
                   Assert.Contains("administrador", abiertas())
                   frm.txb_contra.Text = "ventas"
                   Ui.Tecla(frm.txb_contra, Chr(13))
                   Assert.Contains("ventas", abiertas())
                   Assert.Equal("", frm.txb_contra.Text)
               End Sub)
    End Sub
End Class
