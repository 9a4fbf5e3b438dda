' Builds PDF files with iTextSharp from DataTables, DataSets, a ZedGraph chart, a rich text box or
' fixed blank forms, and merges existing PDFs into one file. Most export methods run the same
' sequence: open a FileStream and PdfWriter, optionally set encryption from the connected user's
' PDF password, attach the shared page event handler, open the document, then add the owner
' header, the timestamp, the user name and the body. They finish by adding metadata, closing the
' document, disposing the stream and passing the path to pdmEjecutarArchivo. The owner row read in
' New feeds the header and author of most reports, and fcnCargarTablas turns a DataTable plus a
' list of field names into the body tables of several of them. Option Compare Text makes the
' string = and Select Case comparisons in this file case-insensitive, so lower-case field lists
' match column captions in any case.
Option Compare Text

Imports NetComponentes

''' <summary>
''' Each instance reads the owner row in New, so it can only be created after
''' tblTablasInternas.dsetParametros holds PROPIETARIO_BSQ data; the fields below are shared by
''' every export run on the same instance.
''' </summary>
Public Class cseExportarPDF
    ''' <summary>
    ''' Owner row set in New; its NOMBRE, TELEFONO and MAIL feed fcnEncabezado, and NOMBRE also
    ''' becomes the author metadata.
    ''' </summary>
    Private oRow As DataRow
    ''' <summary>
    ''' Holds the header text from the most recent fcnEncabezado call; each call overwrites it.
    ''' </summary>
    Private oEncabezado As String
    ''' <summary>
    ''' Supplies pdmEjecutarArchivo, which receives each finished file's path once its stream has
    ''' been disposed.
    ''' </summary>
    Private objFunciones As New NetFunciones
    ''' <summary>
    ''' One handler object is attached to every writer this instance creates, so anything it keeps
    ''' between pages also carries over from one export to the next.
    ''' </summary>
    Private ev As New itsEvents
    ''' <summary>
    ''' Bold 10-point font for the yellow header cells built by fcnCargarTablas.
    ''' </summary>
    Private fuenteEncabezado As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Helvetica-Bold", 10, iTextSharp.text.Font.NORMAL)
    ''' <summary>
    ''' 8-point font for the data cells built by fcnCargarTablas.
    ''' </summary>
    Dim fuenteDatos As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)
    ''' <summary>
    ''' Its FORMULARIOVISITA table is refilled by subtblCargarFechas and printed as the blank grids
    ''' of the visit form.
    ''' </summary>
    Private dsetExportarPDF As New dsExportarPDF

    ''' <summary>
    ''' Prints every column and row of odatatable as a table under the standard header and title.
    ''' Column captions become the headings, and each value is printed with ToString, so DBNull
    ''' prints as empty text and dates appear in the current culture's format.
    ''' </summary>
    Protected Friend Sub pdmExportarPDF(ByVal oTituloReporte As String, ByVal oNombreArchivo As String _
        , ByVal odatatable As DataTable)


        Dim writer As iTextSharp.text.pdf.PdfWriter
        ' A4 page with 10-point margins on all four sides.
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 10, 10, 10, 10)
        Dim fontChunk As iTextSharp.text.Chunk
        ' A Chunk that wraps a LineSeparator is added later as a horizontal rule across the text
        ' width.
        Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
        fontChunk = New iTextSharp.text.Chunk(_line)

        ' FileMode.Create overwrites any existing file with this name; the stream stays open until
        ' the Dispose call that follows document.Close.
        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        ' GetInstance binds the writer to the document, so every later document.Add is written
        ' into fs.
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Dim frmCaracteres As New frmDialogo

        'PDF con clave

        Dim oPDFconClave As Boolean



        Try

            ' Only an OK result from the modal dialog counts as a yes; any other result leaves the
            ' file without a password.
            oPDFconClave = frmCaracteres.Mostrar("Torrotia - Información", "Atención..!", _
                                                  "¿Desea generar el archivo .PDF con clave?", _
                                                  "Si selecciona Aceptar el archivo .PDF se generará con su clave de usuario, en caso contrario no se pondrá clave y el archivo será accesible a cualquiera que quiera abrirlo. ", _
                                                  frmDialogo.Identificador.iInformacion) = Windows.Forms.DialogResult.OK

            If oPDFconClave = True Then
                ' User and owner passwords get the same value, so anyone who can open the file
                ' also holds the owner password.
                Dim oUD As String = tblTablasInternas.oPasswordConectado_pdf
                Dim oUP As String = tblTablasInternas.oPasswordConectado_pdf
                ' Encoding.ASCII replaces each character outside the ASCII range with '?' before
                ' the bytes reach the writer.
                Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
                Dim user As Byte() = encoding.GetBytes(oUD)
                Dim owner As Byte() = encoding.GetBytes(oUP)
                ' Encryption must be set before document.Open. The permissions value and the
                ' 128-bit flag are passed to iTextSharp unchanged.
                writer.SetEncryption(user, owner, 255, True)
            End If

            ' Attached before Open so the handler also receives the events of the first page.
            writer.PageEvent = ev


            document.Open()

            ' fcnEncabezado returns the owner's name, phone and mail as three lines in one small
            ' paragraph at the top of the page.
            document.Add(New iTextSharp.text.Paragraph(fcnEncabezado, iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)))


            Dim fuenteFecha As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
            ' Now.ToString formats the date and time with the current culture.
            Dim parrafoFecha As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(Now.ToString, fuenteFecha)
            Dim parrafoUsuario As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(tblTablasInternas.oUsuarioConectado, fuenteFecha)
            parrafoFecha.Alignment = iTextSharp.text.Element.ALIGN_RIGHT
            parrafoUsuario.Alignment = iTextSharp.text.Element.ALIGN_RIGHT

            document.Add(parrafoFecha)
            document.Add(parrafoUsuario)
            ' A paragraph holding a single space serves as a blank line between blocks; the same
            ' pattern recurs throughout the file.
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            Dim oParrafoTituloReporte = New iTextSharp.text.Paragraph(oTituloReporte, fuenteTitulo)
            oParrafoTituloReporte.Alignment = iTextSharp.text.Element.ALIGN_CENTER
            document.Add(oParrafoTituloReporte)
            document.Add(fontChunk)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            Dim tbl As iTextSharp.text.pdf.PdfPTable
            Dim cell As iTextSharp.text.pdf.PdfPCell

            ' One PDF column per DataTable column. PdfPTable moves to a new row after that many
            ' cells, so each header and data row here adds exactly Columns.Count cells.
            tbl = New iTextSharp.text.pdf.PdfPTable(odatatable.Columns.Count)

            ' HeaderRows = 1 repeats the caption row at the top of every page the table runs onto.
            tbl.HeaderRows = 1
            tbl.DefaultCell.BorderWidth = 1

            Dim fuenteColumnas As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Helvetica-Bold", 10, iTextSharp.text.Font.NORMAL)
            For Each column As DataColumn In odatatable.Columns
                cell = New iTextSharp.text.pdf.PdfPCell(New iTextSharp.text.Phrase(column.Caption, fuenteColumnas))
                cell.Colspan = 1
                cell.Padding = 5
                cell.BackgroundColor = iTextSharp.text.BaseColor.YELLOW
                cell.HorizontalAlignment = iTextSharp.text.Element.ALIGN_CENTER
                cell.VerticalAlignment = iTextSharp.text.Element.ALIGN_TOP
                tbl.AddCell(cell)
            Next

            Dim fuenteItems As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)
            ' Cells are added row by row in the DataTable's column order, the same order as the
            ' header cells above.
            For Each row As DataRow In odatatable.Rows
                For Each column As DataColumn In odatatable.Columns
                    ' Here DBNull prints as empty text and a minimum DateTime prints as is, unlike
                    ' fcnCargarTablas, which blanks both.
                    cell = New iTextSharp.text.pdf.PdfPCell(New iTextSharp.text.Phrase(row(column).ToString, fuenteItems))
                    cell.Colspan = 1
                    cell.Padding = 3
                    cell.HorizontalAlignment = iTextSharp.text.Element.ALIGN_CENTER
                    cell.VerticalAlignment = iTextSharp.text.Element.ALIGN_TOP
                    tbl.AddCell(cell)
                Next
            Next

            ' The table is added as a whole; iTextSharp splits it across pages when it runs past
            ' the bottom margin.
            document.Add(tbl)

            ' Metadata is added while the document is still open, because Document rejects any
            ' addition after Close.
            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            document.AddSubject(oTituloReporte)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            ' Close finishes the PDF, but leaves the file open (iTextSharp.LGPLv2.Core), so it is
            ' closed here. pdmEjecutarArchivo must run after both so that it gets a complete,
            ' released file.
            document.Close()
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)


        Catch x As Exception
            ' Only the message is rethrown in a new plain Exception, so callers lose the original
            ' exception type, the inner exception and the stack trace.
            Throw New Exception(x.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same layout as the first overload, but only the fields named in oListadoDeCampos are
    ''' printed. When a ZedGraph control is passed, its chart image replaces the title and the table
    ''' entirely.
    ''' </summary>
    Protected Friend Sub pdmExportarPDF(ByVal oTituloReporte As String, ByVal oListadoDeCampos As List(Of String), ByVal oNombreArchivo As String _
        , ByVal odatatable As DataTable, Optional ByVal Zed As ZedGraph.ZedGraphControl = Nothing)


        Dim writer As iTextSharp.text.pdf.PdfWriter
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 10, 10, 10, 10)
        Dim fontChunk As iTextSharp.text.Chunk
        Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
        fontChunk = New iTextSharp.text.Chunk(_line)

        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Dim frmCaracteres As New frmDialogo

        Dim oPDFconClave As Boolean

        Try

            oPDFconClave = frmCaracteres.Mostrar("Torrotia - Información", "Atención..!", _
                                                 "¿Desea generar el archivo .PDF con clave?", _
                                                 "Si selecciona Aceptar el archivo .PDF se generará con su clave de usuario, en caso contrario no se pondrá clave y el archivo será accesible a cualquiera que quiera abrirlo. ", _
                                                 frmDialogo.Identificador.iInformacion) = Windows.Forms.DialogResult.OK

            If oPDFconClave = True Then
                Dim oUD As String = tblTablasInternas.oPasswordConectado_pdf
                Dim oUP As String = tblTablasInternas.oPasswordConectado_pdf
                Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
                Dim user As Byte() = encoding.GetBytes(oUD)
                Dim owner As Byte() = encoding.GetBytes(oUP)
                writer.SetEncryption(user, owner, 255, True)
            End If

            writer.PageEvent = ev

            document.Open()

            document.Add(New iTextSharp.text.Paragraph(fcnEncabezado, iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)))


            Dim fuenteFecha As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
            Dim parrafoFecha As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(Now.ToString, fuenteFecha)
            Dim parrafoUsuario As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(tblTablasInternas.oUsuarioConectado, fuenteFecha)
            parrafoFecha.Alignment = iTextSharp.text.Element.ALIGN_RIGHT
            parrafoUsuario.Alignment = iTextSharp.text.Element.ALIGN_RIGHT

            document.Add(parrafoFecha)
            document.Add(parrafoUsuario)

            ' With a chart, no title or table is added; only the header, the timestamp, the user
            ' name and the image reach the page.
            If Not (Zed Is Nothing) Then

                ' DirectContent draws at absolute coordinates, outside the flow of added
                ' paragraphs.
                Dim cb As iTextSharp.text.pdf.PdfContentByte = writer.DirectContent

                ' iTextSharp.LGPLv2.Core reads images only from bytes, so the chart goes through a PNG stream.
                Dim msChart As New System.IO.MemoryStream
                Zed.GraphPane.GetImage().Save(msChart, System.Drawing.Imaging.ImageFormat.Png)
                Dim imgChart As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(msChart.ToArray())
                ' Coordinates are in points from the page's bottom-left corner. On the
                ' 842-point-high A4 page, y 420 puts the image's lower edge about halfway up, so
                ' an image taller than 422 points runs past the top edge.
                imgChart.SetAbsolutePosition(80, 420)

                ' The image takes no space in the document flow, so nothing added later is pushed
                ' below it.
                cb.AddImage(imgChart)


            Else

                ' Without a chart, the body follows the first overload, limited to the listed
                ' fields.
                document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

                Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
                Dim oParrafoTituloReporte = New iTextSharp.text.Paragraph(oTituloReporte, fuenteTitulo)
                oParrafoTituloReporte.Alignment = iTextSharp.text.Element.ALIGN_CENTER
                document.Add(oParrafoTituloReporte)
                document.Add(fontChunk)
                document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

                Dim tbl As iTextSharp.text.pdf.PdfPTable
                Dim cell As iTextSharp.text.pdf.PdfPCell

                ' The column count comes from the field list, not from the DataTable.
                tbl = New iTextSharp.text.pdf.PdfPTable(oListadoDeCampos.Count)

                tbl.HeaderRows = 1
                tbl.DefaultCell.BorderWidth = 1

                Dim fuenteColumnas As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Helvetica-Bold", 10, iTextSharp.text.Font.NORMAL)
                ' Headers follow the list's order and match on Caption. Each listed field must
                ' match exactly one column; otherwise the cells per row no longer equal the column
                ' count, and cells shift into later rows.
                For Each campo As String In oListadoDeCampos
                    For Each column As DataColumn In odatatable.Columns
                        If (campo = column.Caption) Then
                            cell = New iTextSharp.text.pdf.PdfPCell(New iTextSharp.text.Phrase(column.Caption, fuenteColumnas))
                            cell.Colspan = 1
                            cell.Padding = 5
                            cell.BackgroundColor = iTextSharp.text.BaseColor.YELLOW
                            cell.HorizontalAlignment = iTextSharp.text.Element.ALIGN_CENTER
                            cell.VerticalAlignment = iTextSharp.text.Element.ALIGN_TOP
                            tbl.AddCell(cell)
                        End If
                    Next
                Next

                Dim fuenteItems As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)
                ' Values follow the DataTable's column order and match on column.ToString, which
                ' is the name of a plain column. They line up under their headers only when the
                ' list names its fields in column order and no caption differs from its column's
                ' name.
                For Each row As DataRow In odatatable.Rows
                    For Each column As DataColumn In odatatable.Columns
                        For Each campo As String In oListadoDeCampos
                            If (campo = column.ToString) Then
                                cell = New iTextSharp.text.pdf.PdfPCell(New iTextSharp.text.Phrase(row(column).ToString, fuenteItems))
                                cell.Colspan = 1
                                cell.Padding = 3
                                cell.HorizontalAlignment = iTextSharp.text.Element.ALIGN_CENTER
                                cell.VerticalAlignment = iTextSharp.text.Element.ALIGN_TOP
                                tbl.AddCell(cell)
                            End If
                        Next
                    Next
                Next

                document.Add(tbl)
            End If

            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            document.AddSubject(oTituloReporte)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            document.Close()
            ' Closing the document leaves the file open (iTextSharp.LGPLv2.Core), so it is closed here.
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)


        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints one case file: its title lines from olstExpedienteTitulo, then five sections. Each
    ''' section is a bold heading plus a fcnCargarTablas table of chosen fields from one DataTable
    ''' in odsExpediente.
    ''' </summary>
    Protected Friend Sub pdmExportarPDF(ByVal oTituloReporte As String, ByVal olstExpedienteTitulo As List(Of String), ByVal oNombreArchivo As String _
        , ByVal odsExpediente As DataSet)

        Dim writer As iTextSharp.text.pdf.PdfWriter
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 10, 10, 10, 10)
        Dim fontChunk As iTextSharp.text.Chunk
        Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
        fontChunk = New iTextSharp.text.Chunk(_line)
        ' The list is cleared and refilled for each section. fcnCargarTablas reads it only while
        ' building its table, so refilling it afterwards does not change tables already added.
        Dim olista As New List(Of String)

        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Dim frmCaracteres As New frmDialogo
        Dim oPDFconClave As Boolean

        Try

            oPDFconClave = frmCaracteres.Mostrar("Torrotia - Información", "Atención..!", _
                                                 "¿Desea generar el archivo .PDF con clave?", _
                                                 "Si selecciona Aceptar el archivo .PDF se generará con su clave de usuario, en caso contrario no se pondrá clave y el archivo será accesible a cualquiera que quiera abrirlo. ", _
                                                 frmDialogo.Identificador.iInformacion) = Windows.Forms.DialogResult.OK

            If oPDFconClave = True Then
                Dim oUD As String = tblTablasInternas.oPasswordConectado_pdf
                Dim oUP As String = tblTablasInternas.oPasswordConectado_pdf
                Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
                Dim user As Byte() = encoding.GetBytes(oUD)
                Dim owner As Byte() = encoding.GetBytes(oUP)
                writer.SetEncryption(user, owner, 255, True)
            End If

            writer.PageEvent = ev

            document.Open()

            document.Add(New iTextSharp.text.Paragraph(fcnEncabezado, iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)))


            Dim fuenteFecha As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
            Dim parrafoFecha As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(Now.ToString, fuenteFecha)
            Dim parrafoUsuario As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(tblTablasInternas.oUsuarioConectado, fuenteFecha)
            parrafoFecha.Alignment = iTextSharp.text.Element.ALIGN_RIGHT
            parrafoUsuario.Alignment = iTextSharp.text.Element.ALIGN_RIGHT

            document.Add(parrafoFecha)
            document.Add(parrafoUsuario)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            Dim oParrafoTituloReporte = New iTextSharp.text.Paragraph(oTituloReporte, fuenteTitulo)
            oParrafoTituloReporte.Alignment = iTextSharp.text.Element.ALIGN_CENTER
            document.Add(oParrafoTituloReporte)
            document.Add(fontChunk)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))


            Dim oColumna As String


            ' Each title string becomes its own bold line; alignment 1 is Element.ALIGN_CENTER.
            For Each oColumna In olstExpedienteTitulo
                document.Add(fcnTituloTabla(oColumna, 1))
            Next

            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(fcnTituloTabla("RADICACIONES", 1))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            olista.Clear()

            olista.Add("numeroinstancia")
            olista.Add("nominacion")
            olista.Add("juzgado")
            olista.Add("fuero")
            olista.Add("jurisdiccion")
            olista.Add("provincia")
            olista.Add("numeroexpediente")

            ' Tables(name) returns Nothing when the DataSet lacks that table, and fcnCargarTablas
            ' then fails on its Columns. Every section therefore needs its table in odsExpediente.
            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("RADICACIONES"), 5, 3))

            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(fcnTituloTabla("PARTES", 1))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            olista.Clear()

            olista.Add("nombre")
            olista.Add("tipoparte")

            ' Only name and party type are printed for each party.
            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("PARTES"), 5, 3))

            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(fcnTituloTabla("ACTUACIONES", 1))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            olista.Clear()

            olista.Add("numeroinstancia")
            olista.Add("tipoexpediente")
            olista.Add("tipoactividad")
            olista.Add("fecha")
            olista.Add("fecha_vence")

            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("ACTUACIONES"), 5, 3))

            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(fcnTituloTabla("PRUEBAS", 1))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            olista.Clear()

            olista.Add("id_expedienteprueba")
            olista.Add("tipoprueba")
            olista.Add("tipocategoriaprueba")
            olista.Add("estadoprueba")
            olista.Add("nombre")

            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("PRUEBAS"), 5, 3))

            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(fcnTituloTabla("ADJUNTOS", 1))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            olista.Clear()

            olista.Add("descripcion")
            olista.Add("path_archivo")

            ' The heading reads ADJUNTOS, but the rows come from the EXPEDIENTESADJUNTOS table.
            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("EXPEDIENTESADJUNTOS"), 5, 3))

            ' Author is the owner's NOMBRE from the row read in New.
            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            document.AddSubject(oTituloReporte)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            document.Close()
            ' Closing the document leaves the file open (iTextSharp.LGPLv2.Core), so it is closed here.
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)

        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Prints a blank visit form for one case: a fixed title, the case title lines aligned left,
    ''' the RADICACIONES table, and then three entry blocks. No password dialog is shown and
    ''' SetEncryption is never called, so this file is never encrypted.
    ''' </summary>
    Protected Friend Sub pdmFormularioVisitaPDF(ByVal oTituloReporte As String, ByVal olstExpedienteTitulo As List(Of String), ByVal oNombreArchivo As String _
        , ByVal odsExpediente As DataSet)

        Dim writer As iTextSharp.text.pdf.PdfWriter
        ' The left margin is 60 points instead of 10, giving the form a wider left edge.
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 60, 10, 10, 10)
        Dim fontChunk As iTextSharp.text.Chunk
        Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
        fontChunk = New iTextSharp.text.Chunk(_line)
        Dim olista As New List(Of String)

        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Dim frmCaracteres As New frmDialogo

        Try

            writer.PageEvent = ev

            document.Open()

            document.Add(New iTextSharp.text.Paragraph(fcnEncabezado, iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)))

            Dim fuenteFecha As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
            Dim parrafoFecha As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(Now.ToString, fuenteFecha)
            Dim parrafoUsuario As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(tblTablasInternas.oUsuarioConectado, fuenteFecha)

            parrafoFecha.Alignment = iTextSharp.text.Element.ALIGN_RIGHT
            parrafoUsuario.Alignment = iTextSharp.text.Element.ALIGN_RIGHT

            document.Add(parrafoFecha)
            document.Add(parrafoUsuario)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            document.Add(fontChunk)
            Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            ' The form title is fixed text, and oTituloReporte is printed below it as a
            ' left-aligned case title.
            Dim oParrafoTituloReporte = New iTextSharp.text.Paragraph("FORMULARIO DE VISITA", fuenteTitulo)
            oParrafoTituloReporte.Alignment = iTextSharp.text.Element.ALIGN_CENTER
            document.Add(oParrafoTituloReporte)

            document.Add(fontChunk)
            Dim fuenteTitulo2 As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            Dim oParrafoTituloExp = New iTextSharp.text.Paragraph(oTituloReporte, fuenteTitulo2)
            oParrafoTituloExp.Alignment = iTextSharp.text.Element.ALIGN_LEFT
            document.Add(oParrafoTituloExp)

            Dim oColumna As String

            For Each oColumna In olstExpedienteTitulo
                ' Alignment 0 is Element.ALIGN_LEFT, so these title lines sit at the left, unlike
                ' the centered lines of the case report.
                document.Add(fcnTituloTabla(oColumna, 0))
            Next

            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(fcnTituloTabla("RADICACIONES", 0))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            olista.Clear()
            olista.Add("numeroinstancia")
            olista.Add("nominacion")
            olista.Add("juzgado")
            olista.Add("fuero")
            olista.Add("jurisdiccion")
            olista.Add("provincia")
            olista.Add("numeroexpediente")

            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("RADICACIONES"), 5, 3))

            ' Refills FORMULARIOVISITA with four blank rows before the loop; all three blocks
            ' print that same table.
            subtblCargarFechas()

            ' Three identical blocks; x is only a counter.
            For x As Integer = 1 To 3

                document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

                Dim fuenteSubTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
                Dim oParrafoSubTitulo = New iTextSharp.text.Paragraph("FECHA:   _____/_____/_____    NOMBRE:  _________________________________________________", fuenteSubTitulo)
                oParrafoSubTitulo.Alignment = iTextSharp.text.Element.ALIGN_LEFT
                document.Add(oParrafoSubTitulo)

                document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
                olista.Clear()

                olista.Add("control")

                ' The 'control' field is matched against the table's captions without regard to
                ' case. Each block prints the column's header above the four rows from
                ' subtblCargarFechas, each padded by 5 points.
                document.Add(fcnCargarTablas(olista, dsetExportarPDF.Tables("FORMULARIOVISITA"), 5, 5))

            Next

            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            document.AddSubject(oTituloReporte)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            document.Close()
            ' Closing the document leaves the file open (iTextSharp.LGPLv2.Core), so it is closed here.
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)

        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints a blank sheet for recording a person's data against a case: a fixed title, the case
    ''' title lines, then fixed label lines with underscores to write on. Like the visit form, it
    ''' shows no password dialog and is never encrypted.
    ''' </summary>
    Protected Friend Sub pdmFormularioDatosPersonales(ByVal oTituloReporte As String, ByVal olstExpedienteTitulo As List(Of String), ByVal oNombreArchivo As String _
        , ByVal odsExpediente As DataSet)

        Dim writer As iTextSharp.text.pdf.PdfWriter
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 60, 10, 10, 10)
        Dim fontChunk As iTextSharp.text.Chunk
        Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
        fontChunk = New iTextSharp.text.Chunk(_line)
        Dim olista As New List(Of String)

        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Dim frmCaracteres As New frmDialogo

        Try

            writer.PageEvent = ev

            document.Open()

            document.Add(New iTextSharp.text.Paragraph(fcnEncabezado, iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)))

            Dim fuenteFecha As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
            Dim parrafoFecha As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(Now.ToString, fuenteFecha)
            Dim parrafoUsuario As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(tblTablasInternas.oUsuarioConectado, fuenteFecha)

            parrafoFecha.Alignment = iTextSharp.text.Element.ALIGN_RIGHT
            parrafoUsuario.Alignment = iTextSharp.text.Element.ALIGN_RIGHT

            document.Add(parrafoFecha)
            document.Add(parrafoUsuario)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            document.Add(fontChunk)
            Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            Dim oParrafoTituloReporte = New iTextSharp.text.Paragraph("FORMULARIO DE CARGA DE DATOS DE PERSONAS", fuenteTitulo)
            oParrafoTituloReporte.Alignment = iTextSharp.text.Element.ALIGN_CENTER
            document.Add(oParrafoTituloReporte)

            document.Add(fontChunk)
            Dim fuenteTitulo2 As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            Dim oParrafoTituloExp = New iTextSharp.text.Paragraph(oTituloReporte, fuenteTitulo2)
            oParrafoTituloExp.Alignment = iTextSharp.text.Element.ALIGN_LEFT
            document.Add(oParrafoTituloExp)

            Dim oColumna As String
            For Each oColumna In olstExpedienteTitulo
                document.Add(fcnTituloTabla(oColumna, 0))
            Next
            ' Regular 10-point font for the label lines, which are separated by one-space spacer
            ' paragraphs.
            Dim uFont As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.NORMAL)

            document.Add(fontChunk)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 12, iTextSharp.text.Font.NORMAL)))
            ' Bracketed options are printed for the reader to mark by hand; nothing on this sheet
            ' is filled from data.
            document.Add(New iTextSharp.text.Paragraph("Parte:   [Actora]  -  [Demandada]  -  [Letrado]  -  [Letrado contrario]", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Nombre:      _________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Fecha nacimiento:  ____/____/____                                              Sexo:   F  /  M ", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Dirección:   __________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Cod. Postal: _________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Provincia:   __________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Ciudad:      __________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Localidad/Barrio:  ____________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Teléfono:  ________________________ Adicional: __________________________ Fax: ___________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Mail:     _____________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Estado civil:   ________________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Nacionalidad:   _______________________________________________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Tipo documento: _________________________________Nº __________________________________________", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Persona:  [Fisica]  -  [Juridica]", uFont))
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))
            document.Add(New iTextSharp.text.Paragraph("Profesión:   __________________________________________________________________________________", uFont))

            ' Metadata is still added even though the sheet holds no data rows.
            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            document.AddSubject(oTituloReporte)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            document.Close()
            ' Closing the document leaves the file open (iTextSharp.LGPLv2.Core), so it is closed here.
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)

        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Sub

    'CARGAR EL DSEXPORTARPDF CON FECHAS VACIAS PARA LUEGO CARGRALO DE COMO INFORME
    Public Sub subtblCargarFechas()
        Dim orowpdf As DataRow
        ' Clear drops the rows of a previous call, so each visit form gets exactly four rows.
        dsetExportarPDF.Tables("FORMULARIOVISITA").Clear()
        ' Four rows give four blank lines to fill in per block of the visit form.
        For x As Integer = 1 To 4
            orowpdf = dsetExportarPDF.Tables("FORMULARIOVISITA").NewRow
            ' A single space rather than an empty value; fcnCargarTablas prints it as the cell's
            ' text.
            orowpdf.Item("CONTROL") = " "
            dsetExportarPDF.Tables("FORMULARIOVISITA").Rows.Add(orowpdf)
        Next
        ' AcceptChanges marks the new rows unchanged; the table is only read after this.
        dsetExportarPDF.Tables("FORMULARIOVISITA").AcceptChanges()
    End Sub

    'DEVUELVE UN PARRAFO MANERA MANUAL
    Public Function fcnTituloTabla(ByVal oTitulo As String, ByVal oAlineacion As Integer) As iTextSharp.text.Paragraph
        ' Bold 10-point Helvetica line. oAlineacion goes straight into Paragraph.Alignment, so it
        ' takes Element constants: 0 is left, 1 is center and 2 is right.
        Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
        Dim oParrafoTituloReporte As New iTextSharp.text.Paragraph(oTitulo, fuenteTitulo)
        oParrafoTituloReporte.Alignment = oAlineacion
        fcnTituloTabla = oParrafoTituloReporte
        ' Clearing the local does not affect the paragraph already returned through
        ' fcnTituloTabla.
        oParrafoTituloReporte = Nothing
    End Function

    'DEVUELVE UNA TABLA PASADO UN DATA TABLE PASADO POR EL USUARIO, DE ACUERDO A LA LISTA DE CAMPOS PASADO POR EL USUARIO
    Public Function fcnCargarTablas(ByVal oListadoDeCampos As List(Of String), ByVal oDataTable As DataTable _
                                        , ByVal oTituloPadding As Integer, ByVal oDetallePadding As Integer) As iTextSharp.text.pdf.PdfPTable

        'AGREGAR LOS TITULOS DEL DT ELEGIDO Y DE LA lista elegida
        Dim tbl As New iTextSharp.text.pdf.PdfPTable(oListadoDeCampos.Count)
        ' Returns a table with one column per entry in oListadoDeCampos, a yellow header row
        ' repeated on each page, and one row per DataRow. Headers follow the list's order while
        ' values follow the DataTable's column order, so the list must name fields in column
        ' order, each matching exactly one column. oValorcelda holds the current cell's text, and
        ' Nothing gives a cell with no text.
        Dim oValorcelda As String = Nothing

        tbl.HeaderRows = 1
        tbl.DefaultCell.BorderWidth = 1

        For Each oCampo As String In oListadoDeCampos
            For Each column As DataColumn In oDataTable.Columns
                ' Matched on Caption without regard to case; a field with no matching column adds
                ' no header cell.
                If (oCampo = column.Caption) Then
                    Dim cell As New iTextSharp.text.pdf.PdfPCell(New iTextSharp.text.Phrase(column.Caption, fuenteEncabezado))
                    cell.Colspan = 1
                    cell.Padding = oTituloPadding
                    cell.BackgroundColor = iTextSharp.text.BaseColor.YELLOW
                    cell.HorizontalAlignment = iTextSharp.text.Element.ALIGN_CENTER
                    cell.VerticalAlignment = iTextSharp.text.Element.ALIGN_TOP
                    tbl.AddCell(cell)
                End If
            Next
        Next

        For Each row As DataRow In oDataTable.Rows
            For Each column As DataColumn In oDataTable.Columns
                For Each campo As String In oListadoDeCampos
                    ' Values match on column.ToString, the column name for a plain column, while
                    ' headers matched on Caption. The two agree when no caption is set, because
                    ' Caption then returns the name.
                    If (campo = column.ToString) Then
                        ' DBNull gives an empty cell.
                        If row.Item(column) Is DBNull.Value Then
                            oValorcelda = Nothing
                        Else
                            ' A value whose formatted form equals DateTime.MinValue, 0001/01/01
                            ' 00:00:00, is also left blank, as for a date that was never set. Any
                            ' other value is printed with ToString.
                            If (Format(row.Item(column), "yyyy/MM/dd HH:mm:ss") = "0001/01/01 00:00:00") Then
                                oValorcelda = Nothing
                            Else
                                oValorcelda = row.Item(column).ToString
                            End If
                        End If
                        ' Data cells use the shared 8-point font, and header cells the bold
                        ' 10-point font.
                        Dim cell As New iTextSharp.text.pdf.PdfPCell(New iTextSharp.text.Phrase(oValorcelda, fuenteDatos))
                        cell.Colspan = 1
                        cell.Padding = oDetallePadding
                        cell.HorizontalAlignment = iTextSharp.text.Element.ALIGN_CENTER
                        cell.VerticalAlignment = iTextSharp.text.Element.ALIGN_TOP
                        tbl.AddCell(cell)
                    End If
                Next
            Next
        Next

        fcnCargarTablas = tbl
        tbl = Nothing

    End Function

    Public Function fcnEncabezado() As String
        ' Rebuilt on every call from the owner row: NOMBRE, TELEFONO and MAIL joined by CR/LF give
        ' three lines in one paragraph, and a DBNull field gives an empty line.
        oEncabezado = oRow.Item("NOMBRE").ToString & vbCrLf & oRow.Item("TELEFONO").ToString & vbCrLf & oRow.Item("MAIL").ToString
        fcnEncabezado = oEncabezado
    End Function

    Public Sub New()
        ' Throws unless PROPIETARIO_BSQ exists and has at least one row. Only the first row is
        ' used, and since oRow references the row itself, later edits to it show up in later
        ' reports.
        oRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)
    End Sub

    ''' <summary>
    ''' Lays out case or address labels as a grid, one label per cell and oColumns cells per row;
    ''' oRows sets how many rows fit between the top and bottom margins by fixing each cell's
    ''' height. No header, password dialog or metadata is added.
    ''' </summary>
    Protected Friend Sub pdmExportarEtiquetasPDF(ByVal oNombreArchivo As String _
        , ByVal oTipoEtiqueta As String, ByVal oRows As Integer _
        , ByVal oColumns As Integer, ByVal oMargen As Integer _
        , ByVal oDataTable As DataTable)

        Dim writer As iTextSharp.text.pdf.PdfWriter
        ' All four margins are oMargen points.
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, oMargen, oMargen, oMargen, oMargen)

        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Try
            document.Open()

            Dim oTabla As New iTextSharp.text.pdf.PdfPTable(oColumns)
            ' The table spans the full width between the margins, split equally among the columns.
            oTabla.WidthPercentage = 100
            oTabla.DefaultCell.Border = 0

            ' Helvetica with CP1252 encoding and no embedding, so characters outside that code
            ' page cannot be shown.
            Dim bf As iTextSharp.text.pdf.BaseFont = iTextSharp.text.pdf.BaseFont.CreateFont(iTextSharp.text.pdf.BaseFont.HELVETICA, iTextSharp.text.pdf.BaseFont.CP1252, iTextSharp.text.pdf.BaseFont.NOT_EMBEDDED)

            ' Inside the loop, oRow is the label's data row and hides the owner-row field.
            For Each oRow As DataRow In oDataTable.Rows

                Dim oCel As New iTextSharp.text.pdf.PdfPCell()
                oCel.Border = 0
                ' Each label gets an equal share of the printable height. For example, on the
                ' 842-point-high A4 page with oMargen 20 and oRows 8, (842 - 40) / 8 = 100.25
                ' points per label.
                oCel.FixedHeight = (writer.PageSize.Height - (oMargen * 2)) / oRows
                oCel.VerticalAlignment = iTextSharp.text.Element.ALIGN_MIDDLE

                Dim oParrafo As New iTextSharp.text.Paragraph()
                oParrafo.Alignment = iTextSharp.text.Element.ALIGN_CENTER

                ' Compared under Option Compare Text, so 'e' and 'p' also match. Any other type
                ' adds no cell for the row, so the table stays empty.
                Select Case oTipoEtiqueta
                    Case "E"

                        ' Each value ends in a line feed so that every field starts a new line in
                        ' the cell; String.Format turns DBNull into an empty line.
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("autos")), New iTextSharp.text.Font(bf, 8)))
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("tipoexpediente")), New iTextSharp.text.Font(bf, 8)))
                        ' The start date is printed as two-digit day and month and four-digit
                        ' year, separated by slashes.
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, Format(oRow.Item("fecha_inicio"), "dd/MM/yyyy")), New iTextSharp.text.Font(bf, 8)))

                        oCel.AddElement(oParrafo)
                        oTabla.AddCell(oCel)

                    Case "P"
                        ' Person labels print name, address, postal code, locality, city and
                        ' province, one per line.
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("nombre")), New iTextSharp.text.Font(bf, 8)))
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("direccion")), New iTextSharp.text.Font(bf, 8)))
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("codigopostal")), New iTextSharp.text.Font(bf, 8)))
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("localidad")), New iTextSharp.text.Font(bf, 8)))
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("ciudad")), New iTextSharp.text.Font(bf, 8)))
                        oParrafo.Add(New iTextSharp.text.Chunk(String.Format("{0}" & vbLf, oRow.Item("provincia")), New iTextSharp.text.Font(bf, 8)))
                        oCel.AddElement(oParrafo)
                        oTabla.AddCell(oCel)
                End Select

            Next

            ' CompleteRow pads a partial last row with default cells, which are borderless through
            ' DefaultCell. For example, 10 labels in 3 columns leave one label in row 4, which
            ' gets 2 empty cells so that it is written.
            oTabla.CompleteRow()
            document.Add(oTabla)
            document.Close()
            ' Closing the document leaves the file open (iTextSharp.LGPLv2.Core), so it is closed here.
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)
        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prints a table of case captions and balances for every row of odsExpediente's EXPEDIENTES
    ''' table. Each case's balance is first queried from the database into the SALDOS table.
    ''' </summary>
    Protected Friend Sub pdmExportarSaldosPDF(ByVal oTituloReporte As String, ByVal oNombreArchivo As String _
                                              , ByVal odsExpediente As DataSet)


        Dim writer As iTextSharp.text.pdf.PdfWriter
        Dim drExp, drSaldos As DataRow

        Try

            ' The document and stream are created inside Try, unlike in the other exports.
            Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 10, 10, 10, 10)
            Dim fontChunk As iTextSharp.text.Chunk
            Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
            fontChunk = New iTextSharp.text.Chunk(_line)
            Dim olista As New List(Of String)

            Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
            writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

            Dim frmCaracteres As New frmDialogo


            'DATAADAPTER
            Dim oDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter

            Dim oPDFconClave As Boolean

            oPDFconClave = frmCaracteres.Mostrar("Torrotia - Información", "Atención..!", _
                                                 "¿Desea generar el archivo .PDF con clave?", _
                                                 "Si selecciona Aceptar el archivo .PDF se generará con su clave de usuario, en caso contrario no se pondrá clave y el archivo será accesible a cualquiera que quiera abrirlo. ", _
                                                 frmDialogo.Identificador.iInformacion) = Windows.Forms.DialogResult.OK

            If oPDFconClave = True Then
                Dim oUD As String = tblTablasInternas.oPasswordConectado_pdf
                Dim oUP As String = tblTablasInternas.oPasswordConectado_pdf
                Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
                Dim user As Byte() = encoding.GetBytes(oUD)
                Dim owner As Byte() = encoding.GetBytes(oUP)
                writer.SetEncryption(user, owner, 255, True)
            End If

            writer.PageEvent = ev

            document.Open()

            document.Add(New iTextSharp.text.Paragraph(fcnEncabezado, iTextSharp.text.FontFactory.GetFont("Helvetica", 8, iTextSharp.text.Font.NORMAL)))

            Dim fuenteFecha As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 8, iTextSharp.text.Font.NORMAL)
            Dim parrafoFecha As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(Now.ToString, fuenteFecha)
            Dim parrafoUsuario As iTextSharp.text.Paragraph = New iTextSharp.text.Paragraph(tblTablasInternas.oUsuarioConectado, fuenteFecha)
            parrafoFecha.Alignment = iTextSharp.text.Element.ALIGN_RIGHT
            parrafoUsuario.Alignment = iTextSharp.text.Element.ALIGN_RIGHT

            document.Add(parrafoFecha)
            document.Add(parrafoUsuario)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            Dim fuenteTitulo As iTextSharp.text.Font = iTextSharp.text.FontFactory.GetFont("HELVETICA", 10, iTextSharp.text.Font.BOLD)
            Dim oParrafoTituloReporte = New iTextSharp.text.Paragraph(oTituloReporte, fuenteTitulo)
            oParrafoTituloReporte.Alignment = iTextSharp.text.Element.ALIGN_CENTER
            document.Add(oParrafoTituloReporte)
            document.Add(fontChunk)
            document.Add(New iTextSharp.text.Paragraph(" ", iTextSharp.text.FontFactory.GetFont("Times", 10, iTextSharp.text.Font.NORMAL)))

            '**************************************************

            odsExpediente.Tables("SALDOS").Clear()

            ' SALDOS is cleared first, so repeated exports do not pile up rows. One query runs per
            ' case, so N cases mean N database round trips; inside the loop, oRow is the case row
            ' and hides the owner-row field.
            For Each oRow As DataRow In odsExpediente.Tables("EXPEDIENTES").Rows()

                ' Rows(0) throws when the query returns no row, that is, when the id is missing
                ' from EXPEDIENTES. A case with no concepts still returns one row, because the
                ' query uses a LEFT JOIN.
                drExp = fcnSQLBuscarSaldo(oRow.Item("id_expediente").ToString).Rows(0)
                drSaldos = odsExpediente.Tables("SALDOS").NewRow

                ' Columns are looked up by name, and DataRow lookups ignore case, as does the
                ' Option Compare Text matching in fcnCargarTablas. The lower-case 'autos' and
                ' 'saldo' below therefore match these columns.
                drSaldos.Item("ID_EXPEDIENTE") = drExp.Item("ID_EXPEDIENTE")
                drSaldos.Item("AUTOS") = drExp.Item("AUTOS")
                drSaldos.Item("SALDO") = drExp.Item("SALDO")

                odsExpediente.Tables("SALDOS").Rows.Add(drSaldos)

            Next

            ' AcceptChanges marks the added rows unchanged; the table is only read after this.
            odsExpediente.Tables("SALDOS").AcceptChanges()

            '*********************************************
            olista.Clear()

            olista.Add("autos")
            olista.Add("saldo")

            ' A NULL balance arrives as DBNull, which fcnCargarTablas prints as an empty cell.
            document.Add(fcnCargarTablas(olista, odsExpediente.Tables("SALDOS"), 5, 3))
            '*********************************************

            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            document.AddSubject(oTituloReporte)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            document.Close()
            ' Closing the document does not close the output stream in iTextSharp.LGPLv2.Core, so
            ' it is closed here and the file is released before it is opened.
            fs.Dispose()

            objFunciones.pdmEjecutarArchivo(oNombreArchivo)

        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns a table with AUTOS, ID_EXPEDIENTE and SALDO, the sum of IMP_NETOXCANTIDAD over the
    ''' case's concept rows. For example, concepts of 100 and -30 give 70, and a case with no
    ''' concepts gives NULL, since SUM over no values is NULL.
    ''' </summary>
    Public Function fcnSQLBuscarSaldo(ByVal oID_Expediente As String) As DataTable

        Dim oDA As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim otb As New DataTable
        Dim oParId_Expediente As MySql.Data.MySqlClient.MySqlParameter

        Try

            oParId_Expediente = New MySql.Data.MySqlClient.MySqlParameter("@Id_expediente" _
                                                                          , MySql.Data.MySqlClient.MySqlDbType.Int32)

            ' The id travels as a bound parameter, not as text pasted into the SQL.
            oParId_Expediente.Value = oID_Expediente

            Dim oMySQLConnection As New MySql.Data.MySqlClient.MySqlConnection(tblTablasInternas.oConexionString)
            Dim oCmd As MySql.Data.MySqlClient.MySqlCommand = oMySQLConnection.CreateCommand()

            oCmd.CommandType = CommandType.Text
            ' Fill leaves an already open connection open, so the connection has to be closed by
            ' hand after Fill.
            oMySQLConnection.Open()

            oCmd.Connection = oMySQLConnection

            oCmd.Parameters.Add(oParId_Expediente)

            ' Filtering on one id means GROUP BY yields at most one row; an unknown id gives an
            ' empty table.
            oCmd.CommandText = " SELECT EXPEDIENTES.AUTOS, EXPEDIENTES.ID_EXPEDIENTE, " & _
            " SUM(EXPEDIENTESCONCEPTOS.IMP_NETOXCANTIDAD) AS SALDO FROM EXPEDIENTES " & _
            " LEFT JOIN EXPEDIENTESCONCEPTOS ON EXPEDIENTESCONCEPTOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE " & _
            " WHERE EXPEDIENTES.ID_EXPEDIENTE = @Id_expediente" & _
            " GROUP BY ID_EXPEDIENTE "

            oDA.SelectCommand = oCmd

            oDA.Fill(otb)
            ' The export calls this once per listed case, so each call closes its connection.
            oMySQLConnection.Close()
            Return otb

        Catch x As Exception
            Throw New Exception(x.Message)
        End Try

    End Function

    ''' <summary>
    ''' Writes the Text of a NetRichTextBox as one paragraph in the library's default font. No
    ''' header lines are added, the file path becomes the subject, and the method ends without
    ''' calling pdmEjecutarArchivo.
    ''' </summary>
    Protected Friend Sub pdmExportarPDF(ByVal oTexto As NetComponentes.NetRichTextBox, ByVal oNombreArchivo As String)
        Dim writer As iTextSharp.text.pdf.PdfWriter
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 10, 10, 10, 10)
        Dim fontChunk As iTextSharp.text.Chunk
        Dim _line As New iTextSharp.text.pdf.draw.LineSeparator
        fontChunk = New iTextSharp.text.Chunk(_line)

        Dim fs As New System.IO.FileStream(oNombreArchivo, IO.FileMode.Create)
        writer = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

        Dim frmCaracteres As New frmDialogo

        Try

            If frmCaracteres.Mostrar("Torrotia - Información", "Atención..!", _
                                     "¿Desea generar el archivo .PDF con clave?", _
                                     "Si selecciona Aceptar el archivo .PDF se generará con su clave de usuario, en caso contrario no se pondrá clave y el archivo será accesible a cualquiera que quiera abrirlo. ", _
                                     frmDialogo.Identificador.iInformacion) = Windows.Forms.DialogResult.OK Then
                Dim oUD As String = tblTablasInternas.oPasswordConectado_pdf
                Dim oUP As String = tblTablasInternas.oPasswordConectado_pdf
                Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
                Dim user As Byte() = encoding.GetBytes(oUD)
                Dim owner As Byte() = encoding.GetBytes(oUP)
                writer.SetEncryption(user, owner, 255, True)
            End If

            writer.PageEvent = ev

            document.Open()

            ' Only the Text property is read, so the whole content becomes a single paragraph.
            document.Add(New iTextSharp.text.Paragraph(oTexto.Text))

            document.AddAuthor(oRow.Item("NOMBRE").ToString)
            document.AddCreator("Torrotia")
            document.AddKeywords("PDF, PDFWRITER; DOCUMENTO")
            ' The subject is the output path rather than a report title.
            document.AddSubject(oNombreArchivo)
            document.AddTitle("REPORTE")
            document.AddCreationDate()

            document.Close()
            ' Closing the document leaves the file open (iTextSharp.LGPLv2.Core), so it is closed here.
            fs.Dispose()

        Catch x As Exception
            Throw New Exception(x.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Appends the pages of the files in lstArchivos, in list order, to oPathNombreArchivoSaliente
    ''' and advances pBar once per file. It returns True on success and rethrows any failure, so it
    ''' never returns False.
    ''' </summary>
    Function fcnUnirPDF(ByVal lstArchivos As List(Of String), ByVal oPathNombreArchivoSaliente As String, ByVal pBar As Windows.Forms.ProgressBar) As Boolean

        Dim doc As New iTextSharp.text.Document()
        Dim fs As System.IO.FileStream = Nothing

        Try

            Dim copy As iTextSharp.text.pdf.PdfCopy
            Dim reader As iTextSharp.text.pdf.PdfReader
            Dim n As Integer

            Dim archivoEntrada As String

            pBar.Value = 0
            pBar.Minimum = 0
            pBar.Maximum = lstArchivos.Count

            ' FileShare.None keeps other processes from opening the output while it is being
            ' written; an existing file is overwritten.
            fs = New IO.FileStream(oPathNombreArchivoSaliente, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
            copy = New iTextSharp.text.pdf.PdfCopy(doc, fs)
            doc.Open()

            For Each archivoEntrada In lstArchivos

                ' Each input is opened by PdfReader; a missing or unreadable file throws and ends
                ' the merge at that file.
                reader = New iTextSharp.text.pdf.PdfReader(archivoEntrada)

                n = reader.NumberOfPages

                ' The bar advances when a file is opened, before its pages are copied. The guard
                ' keeps Value from exceeding Maximum, which equals the file count.
                If pBar.Value < pBar.Maximum Then pBar.Value += 1
                ' PdfReader numbers pages from 1, hence i + 1: a 3-page file copies pages 1, 2 and
                ' 3.
                For i As Integer = 0 To n - 1

                    copy.AddPage(copy.GetImportedPage(reader, i + 1))

                Next

                ' FreeReader writes out what the copy still holds from this reader, so the reader
                ' can be closed before the next file is read.
                copy.FreeReader(reader)

                reader.Close()

            Next

            Return True

        Catch ex As Exception

            ' Rethrown with the message only; the Finally block still resets the bar and closes
            ' the output first.
            Throw New Exception(ex.Message)

        Finally

            ' The bar is reset and the document closed on both success and failure. Closing the
            ' document does not close the output stream in iTextSharp.LGPLv2.Core, so it is closed here.
            pBar.Value = 0

            doc.Close()
            If fs IsNot Nothing Then fs.Dispose()


        End Try


    End Function
End Class
