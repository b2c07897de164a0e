' Stand-in for O2S PDF4NET's PDFDocument (not served by any registry here): opens the PDF with the
' PdfPig package and keeps its page count.

Namespace O2S.Components.PDF4NET

    Public Class PDFDocument
        Public ReadOnly Property Pages As PDFPageCollection

        Public Sub New(fileName As String)
            Using document = UglyToad.PdfPig.PdfDocument.Open(fileName)
                Pages = New PDFPageCollection(document.NumberOfPages)
            End Using
        End Sub
    End Class

    Public Class PDFPageCollection
        Public ReadOnly Property Count As Integer

        Friend Sub New(count As Integer)
            Me.Count = count
        End Sub
    End Class
End Namespace
