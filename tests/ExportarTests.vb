''' <summary>
''' Stores two of today's sales under folio 4, opens the admin form and clicks its PDF picture three
''' times, expecting cancel, save and cancel to be reported in that order. PdfPig then reads the
''' file, and the words on its first page must give, in order, the title, today's date, the total 25
''' × 2 + 30 × 1.5 = 95, the column header and both rows numbered 1 and 2.
''' </summary>
Public Class ExportarTests
    <Fact>
    Public Sub ExportsTheDaysSalesAsAPdfTable()
        Ui.BaseNueva()
        Dim archivo = Path.Combine(Path.GetTempPath(), "corte_prueba.pdf")
        ' The file is removed first, so a PDF left from an earlier run cannot satisfy the check.
        File.Delete(archivo)
        Ui.Run(Sub()
                   Module1.LicenciaCaducada = False
                   Dim adm As New administrador
                   For Each fila In {({"LECHE", "25", "7501", "2"}), ({"ARROZ", "30", "7502", "1.5"})}
                       Ui.Sql("INSERT INTO ven (producto, precio, FECHA, FOLIO, codigo, cant) VALUES (?, ?, ?, 4, ?, ?)", fila(0), fila(1), Date.Now.ToString("dd/MM/yyyy"), fila(2), fila(3))
                   Next
                   adm.Show()
                   ' Cancelled, saved, then cancelled again: the last name is not saved again.
                   Ui.Responder("", archivo, "")
                   Ui.Clic(adm.PictureBox1)
                   Ui.Clic(adm.PictureBox1)
                   Ui.Clic(adm.PictureBox1)
                   Assert.Equal({"SE CANCELO LA OPERACIÓN", "SE GUARDO CORRECTAMENTE", "SE CANCELO LA OPERACIÓN"}, Ui.Mensajes)
               End Sub)
        Using pdf = UglyToad.PdfPig.PdfDocument.Open(archivo)
            Dim texto = String.Join(" ", pdf.GetPage(1).GetWords().Select(Function(w) w.Text))
            Assert.Equal("CORTE DE CAJA FECHA: " & Date.Now.ToString("dd/MM/yyyy") & " TOTAL VENDIDO: $95 ID CODIGO PRODUCTO PRECIO CANT. FOLIO 1 7501 LECHE 25 2 4 2 7502 ARROZ 30 1.5 4", texto)
        End Using
    End Sub
End Class
