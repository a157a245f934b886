' Stand-in for iTextSharp 5 (no registry here serves it): only the members that administrador's
' CORTE export calls. It lays the page out itself and writes the PDF through PdfPig.
Namespace iTextSharp.text

    ''' <summary>Something Document.Add can lay out from the document's current height down.</summary>
    Public Interface IElement
        Sub Layout(doc As Document)
    End Interface

    Public Class BaseColor
        Public Shared ReadOnly BLACK As New BaseColor(0, 0, 0)
        Friend ReadOnly R, G, B As Byte
        Public Sub New(red As Integer, green As Integer, blue As Integer)
            R = CByte(red) : G = CByte(green) : B = CByte(blue)
        End Sub
    End Class

    Public Class Font
        Public Enum FontFamily
            TIMES_ROMAN
        End Enum
        Public Const NORMAL As Integer = 0
        Public Const BOLD As Integer = 1
        Friend ReadOnly Size As Single, Style As Integer, Color As BaseColor
        Public Sub New(family As FontFamily, size As Single, style As Integer, color As BaseColor)
            Me.Size = size : Me.Style = style : Me.Color = color
        End Sub
        ''' <summary>Times is the only family called; BOLD picks its face.</summary>
        Friend Function Standard14() As Standard14Font
            Return If((Style And BOLD) <> 0, Standard14Font.TimesBold, Standard14Font.TimesRoman)
        End Function
    End Class

    Public Class Chunk
        Friend ReadOnly Content As String, Font As Font
        Public Sub New(content As String, font As Font)
            Me.Content = content : Me.Font = font
        End Sub
    End Class

    ''' <summary>Holds the one chunk it is given; added to a document it starts at the left margin.</summary>
    Public Class Phrase
        Implements IElement
        Friend ReadOnly Chunk As Chunk
        Public Sub New(chunk As Chunk)
            Me.Chunk = chunk
        End Sub
        Public Sub New(content As String, font As Font)
            Me.New(New Chunk(content, font))
        End Sub
        ''' <summary>One and a half times the font size, as in iTextSharp.</summary>
        Friend Function Leading() As Single
            Return Chunk.Font.Size * 1.5F
        End Function
        Private Sub Layout(doc As Document) Implements IElement.Layout
            Dim lines = doc.Wrap(Chunk, doc.Right - doc.Left)
            doc.DrawLines(lines, Chunk.Font, Leading(), doc.Left, doc.Right - doc.Left, doc.Y, 0)
            doc.Y -= lines.Count * Leading()
        End Sub
    End Class

    Public Class Rectangle
        Friend ReadOnly Width, Height As Single
        Public Sub New(width As Single, height As Single)
            Me.Width = width : Me.Height = height
        End Sub
    End Class

    Public Class PageSize
        Public Shared ReadOnly A4 As New Rectangle(595, 842)
    End Class

    ''' <summary>Lays each element out as it is added; Close writes the PDF to the writer's stream
    ''' and closes that stream.</summary>
    Public Class Document
        Private ReadOnly size As Rectangle, marginTop As Single
        Friend ReadOnly Left, Right, Bottom As Single
        Friend Stream As System.IO.Stream
        Friend Y As Double
        Private builder As PdfDocumentBuilder
        Friend Page As PdfPageBuilder
        Private ReadOnly fonts As New Dictionary(Of Standard14Font, PdfDocumentBuilder.AddedFont)

        Public Sub New(pageSize As Rectangle, marginLeft As Single, marginRight As Single, marginTop As Single, marginBottom As Single)
            size = pageSize : Left = marginLeft : Right = pageSize.Width - marginRight
            Me.marginTop = marginTop : Bottom = marginBottom
        End Sub

        Public Sub Open()
            builder = New PdfDocumentBuilder()
            NewPage()
        End Sub

        Public Function Add(element As IElement) As Boolean
            element.Layout(Me)
            Return True
        End Function

        Public Sub Close()
            Dim bytes = builder.Build()
            Stream.Write(bytes, 0, bytes.Length)
            Stream.Close()
        End Sub

        Friend Sub NewPage()
            Page = builder.AddPage(size.Width, size.Height)
            Y = size.Height - marginTop
        End Sub

        Private Function PdfFont(font As Font) As PdfDocumentBuilder.AddedFont
            If Not fonts.ContainsKey(font.Standard14()) Then fonts(font.Standard14()) = builder.AddStandard14Font(font.Standard14())
            Return fonts(font.Standard14())
        End Function

        Private Function TextWidth(text As String, font As Font) As Double
            Dim letters = Page.MeasureText(text, font.Size, New PdfPoint(0, 0), PdfFont(font))
            Return If(letters.Count = 0, 0, letters.Last().EndBaseLine.X)
        End Function

        ''' <summary>The chunk's text split at its line breaks and between words to fit the width.</summary>
        Friend Function Wrap(chunk As Chunk, width As Double) As List(Of String)
            Dim lines As New List(Of String)
            For Each paragraph In chunk.Content.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
                Dim line = ""
                For Each word In Writable(paragraph).Split(" "c)
                    Dim longer = If(line = "", word, line & " " & word)
                    If line <> "" AndAlso TextWidth(longer, chunk.Font) > width Then
                        lines.Add(line)
                        line = word
                    Else
                        line = longer
                    End If
                Next
                lines.Add(line)
            Next
            Return lines
        End Function

        ''' <summary>PdfPig writes the Standard 14 fonts in StandardEncoding, which has no accented
        ''' letters and other glyphs at Latin-1's upper codes: accents are dropped (Ñ is written N)
        ''' and any other character outside ASCII is written "?".</summary>
        Private Shared Function Writable(text As String) As String
            Return New String(text.Normalize(System.Text.NormalizationForm.FormD).
                Where(Function(c) Char.GetUnicodeCategory(c) <> System.Globalization.UnicodeCategory.NonSpacingMark).
                Select(Function(c) If(c < " "c OrElse c > "~"c, "?"c, c)).ToArray())
        End Function

        ''' <summary>Draws the lines one leading apart from top down, aligned as in iTextSharp
        ''' (0 left, 1 centre, 2 right) within the width.</summary>
        Friend Sub DrawLines(lines As List(Of String), font As Font, leading As Single, x As Double, width As Double, top As Double, alignment As Integer)
            Page.SetTextAndFillColor(font.Color.R, font.Color.G, font.Color.B)
            For Each line In lines
                top -= leading
                Dim w = TextWidth(line, font)
                ' The baseline sits so that capitals are about centred in the line.
                Dim start As New PdfPoint(x + (width - w) * alignment / 2, top + font.Size * 0.4)
                Page.AddText(line, font.Size, start, PdfFont(font))
            Next
            Page.ResetColor()
        End Sub
    End Class
End Namespace

Namespace iTextSharp.text.pdf

    Public Class PdfWriter
        Public Shared Function GetInstance(document As iTextSharp.text.Document, os As System.IO.Stream) As PdfWriter
            document.Stream = os
            Return New PdfWriter()
        End Function
    End Class

    Public Class PdfPCell
        Public Property HorizontalAlignment As Integer
        Friend ReadOnly Phrase As iTextSharp.text.Phrase
        Public Sub New(phrase As iTextSharp.text.Phrase)
            Me.Phrase = phrase
        End Sub
    End Class

    ''' <summary>Rows of bordered cells across TotalWidth in the relative widths; a row that does not
    ''' fit above the bottom margin goes to a new page.</summary>
    Public Class PdfPTable
        Implements iTextSharp.text.IElement
        Private Const Padding As Single = 2
        Public Property TotalWidth As Single
        Public Property LockedWidth As Boolean
        Public Property HorizontalAlignment As Integer
        Public Property SpacingBefore As Single
        Private widths As Single()
        Private ReadOnly cells As New List(Of PdfPCell)

        Public Sub New(numColumns As Integer)
            widths = Enumerable.Repeat(1.0F, numColumns).ToArray()
        End Sub

        Public Sub SetWidths(relativeWidths As Single())
            widths = relativeWidths
        End Sub

        Public Sub AddCell(cell As PdfPCell)
            cells.Add(cell)
        End Sub

        Private Sub Layout(doc As iTextSharp.text.Document) Implements iTextSharp.text.IElement.Layout
            Dim columns = widths.Select(Function(w) TotalWidth * w / widths.Sum()).ToArray()
            Dim left = doc.Left + (doc.Right - doc.Left - TotalWidth) * HorizontalAlignment / 2
            doc.Y -= SpacingBefore
            For r = 0 To cells.Count \ widths.Length - 1
                Dim row = cells.GetRange(r * widths.Length, widths.Length)
                Dim lines = row.Select(Function(c, i) doc.Wrap(c.Phrase.Chunk, columns(i) - 2 * Padding)).ToArray()
                Dim height = row.Select(Function(c, i) lines(i).Count * c.Phrase.Leading()).Max() + 2 * Padding
                If doc.Y - height < doc.Bottom Then doc.NewPage()
                Dim x = left
                For i = 0 To row.Count - 1
                    doc.Page.DrawRectangle(New PdfPoint(x, doc.Y - height), columns(i), height, 0.5)
                    doc.DrawLines(lines(i), row(i).Phrase.Chunk.Font, row(i).Phrase.Leading(), x + Padding, columns(i) - 2 * Padding, doc.Y - Padding, row(i).HorizontalAlignment)
                    x += columns(i)
                Next
                doc.Y -= height
            Next
        End Sub
    End Class
End Namespace
