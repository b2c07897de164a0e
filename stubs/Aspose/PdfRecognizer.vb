' Stand-in for Aspose.Recognition's PDF converter (Aspose is not to be used here): reads the PDF's
' text with the PdfPig package and writes it in the format that the destination's extension names.
Imports System.IO
Imports System.Net
Imports System.Text
Imports UglyToad.PdfPig
Imports UglyToad.PdfPig.DocumentLayoutAnalysis.TextExtractor
Imports <xmlns:w="http://schemas.microsoft.com/office/word/2003/wordml">

Namespace Aspose.Recognition

    Public Enum RecognitionMode
        [Default]
        Flow
    End Enum

    Public Class PdfRecognizer

        ''' <summary>
        ''' Flow joins each page's lines into one paragraph; Default keeps each line as a paragraph.
        ''' .txt is plain text, .html an HTML page in UTF-8, .xml a Word 2003 XML document and .doc a
        ''' Rich Text document, which word processors open as a Word document.
        ''' </summary>
        Public Shared Sub Convert(source As String, destination As String, mode As RecognitionMode)
            Dim paragraphs As New List(Of String)
            Using document = PdfDocument.Open(source)
                For Each page In document.GetPages()
                    Dim lines = ContentOrderTextExtractor.GetText(page).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    If mode = RecognitionMode.Flow Then
                        paragraphs.Add(String.Join(" ", lines))
                    Else
                        paragraphs.AddRange(lines)
                    End If
                Next
            End Using

            Select Case Path.GetExtension(destination).ToLowerInvariant()
                Case ".txt"
                    File.WriteAllLines(destination, paragraphs)
                Case ".html"
                    File.WriteAllText(destination, ToHtml(paragraphs), Encoding.UTF8)
                Case ".xml"
                    Dim document = <?xml version="1.0" encoding="utf-8" standalone="yes"?>
                                   <?mso-application progid="Word.Document"?>
                                   <w:wordDocument>
                                       <w:body><%= From paragraph In paragraphs Select <w:p><w:r><w:t><%= paragraph %></w:t></w:r></w:p> %></w:body>
                                   </w:wordDocument>
                    document.Save(destination)
                Case ".doc"
                    File.WriteAllText(destination, ToRtf(paragraphs), Encoding.ASCII)
                Case Else
                    Throw New NotSupportedException("Cannot write " & destination)
            End Select
        End Sub

        Private Shared Function ToHtml(paragraphs As List(Of String)) As String
            Dim html As New StringBuilder("<!DOCTYPE html>" & vbLf & "<html><head><meta charset=""utf-8""><title>PDF</title></head><body>" & vbLf)
            For Each paragraph In paragraphs
                html.Append("<p>").Append(WebUtility.HtmlEncode(paragraph)).Append("</p>").Append(vbLf)
            Next
            Return html.Append("</body></html>").Append(vbLf).ToString()
        End Function

        Private Shared Function ToRtf(paragraphs As List(Of String)) As String
            Dim rtf As New StringBuilder("{\rtf1\ansi\deff0{\fonttbl{\f0 Times New Roman;}}" & vbCrLf)
            For Each paragraph In paragraphs
                For Each c In paragraph
                    If c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                        rtf.Append("\"c).Append(c)
                    ElseIf AscW(c) > 127 Then
                        rtf.Append("\u").Append(AscW(c) - If(AscW(c) > 32767, 65536, 0)).Append("?"c)
                    Else
                        rtf.Append(c)
                    End If
                Next
                rtf.Append("\par").Append(vbCrLf)
            Next
            Return rtf.Append("}").ToString()
        End Function
    End Class
End Namespace
