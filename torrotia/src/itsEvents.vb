' Handles iTextSharp page events for a PDF writer. At the start of each page it adds an empty
' chunk to the document. At the end of each page it writes a fixed 6-point Helvetica footer
' through the writer's direct content.
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class itsEvents
    Inherits PdfPageEventHelper

    Public Overrides Sub OnStartPage(ByVal writer As PdfWriter, ByVal document As Document)
        Dim fuente As Font = FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
        Dim cabecera As New Chunk()
        document.Add(cabecera)
    End Sub

    Public Overrides Sub OnEndPage(ByVal writer As PdfWriter, ByVal document As Document)
        Dim bf As BaseFont = BaseFont.CreateFont(BaseFont.HELVETICA, BaseFont.CP1252, BaseFont.NOT_EMBEDDED)
        'Content byte object
        Dim cb As PdfContentByte = writer.DirectContent
        'Text begins here
        cb.BeginText()
        cb.SetFontAndSize(bf, 6)
        ' PDF coordinates start at the bottom-left corner, so the footer starts 50 points from the
        ' left and 10 points above the bottom edge.
        cb.SetTextMatrix(50, 10)
        cb.ShowText("TorroTia [Sistema de Gestión de Expedientes Judiciales y Extrajudiciales] // www.gestion-expedientes.example")
        cb.EndText()
    End Sub

End Class
