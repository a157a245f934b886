' Stand-in for iTextSharp 5 (no registry here serves it): only the members that administrador's
' CORTE export calls. SKELETON: compiles, writes nothing yet.
Namespace iTextSharp.text

    Public Interface IElement
    End Interface

    Public Class BaseColor
        Public Shared ReadOnly RED As New BaseColor()
        Public Shared ReadOnly BLACK As New BaseColor()
    End Class

    Public Class Font
        Public Enum FontFamily
            TIMES_ROMAN
        End Enum
        Public Const NORMAL As Integer = 0
        Public Const BOLD As Integer = 1
        Public Const ITALIC As Integer = 2
        Public Const UNDERLINE As Integer = 4
        Public Sub New(family As FontFamily, size As Single, style As Integer, color As BaseColor)
        End Sub
    End Class

    Public Class Chunk
        Public Sub New(content As String, font As Font)
        End Sub
    End Class

    Public Class Phrase
        Implements IElement
        Public Sub New()
        End Sub
        Public Sub New(chunk As Chunk)
        End Sub
        Public Sub New(content As String, font As Font)
        End Sub
    End Class

    Public Class Paragraph
        Inherits Phrase
    End Class

    Public Class Rectangle
        Public Sub New(width As Single, height As Single)
        End Sub
    End Class

    Public Class PageSize
        Public Shared ReadOnly A4 As New Rectangle(595, 842)
    End Class

    Public Class Document
        Public Sub New(pageSize As Rectangle, marginLeft As Single, marginRight As Single, marginTop As Single, marginBottom As Single)
        End Sub
        Public Sub Open()
        End Sub
        Public Function Add(element As IElement) As Boolean
            Return True
        End Function
        Public Sub Close()
        End Sub
    End Class
End Namespace

Namespace iTextSharp.text.pdf

    Public Class PdfWriter
        Public Shared Function GetInstance(document As iTextSharp.text.Document, os As System.IO.Stream) As PdfWriter
            Return New PdfWriter()
        End Function
    End Class

    Public Class PdfPCell
        Public Property HorizontalAlignment As Integer
        Public Sub New(phrase As iTextSharp.text.Phrase)
        End Sub
    End Class

    Public Class PdfPTable
        Implements iTextSharp.text.IElement
        Public Property TotalWidth As Single
        Public Property LockedWidth As Boolean
        Public Property HorizontalAlignment As Integer
        Public Property SpacingBefore As Single
        Public Sub New(numColumns As Integer)
        End Sub
        Public Sub SetWidths(relativeWidths As Single())
        End Sub
        Public Sub AddCell(cell As PdfPCell)
        End Sub
    End Class
End Namespace
