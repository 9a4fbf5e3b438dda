' Shows per-process statistics for a date range and exports them to PDF. The search button checks
' the range, then fills a form-level DataTable from cseEstadisticas, passing the ZedGraph control
' along. The report button hands that same table and graph to the PDF exporter. So the report
' reflects whatever the last successful search loaded.
Option Compare Text
Public Class frmEstadisticas
    Dim objEstadisticas As New cseEstadisticas
    Dim oDataTable As New DataTable
    Dim objExportarPDF As New cseExportarPDF
    Dim objParametros As New cseParametros

    Private Sub frmEstadisticas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = "Estadísticas / "
        ' tabFicha2 is removed when the form loads, so it never appears.
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The range is rejected when the end date is before the start date; a same-day range gives
        ' 0 and is accepted.
        If DateDiff(DateInterval.Day, dateFechaInicio.Value, dateFechaFin.Value) < 0 Then
            frmDialogo.Mostrar("Error", "Error", "Fechas incorrectas", "Las fechas ingresadas son incorrectas", frmDialogo.Identificador.iError)
        Else
            Try
                ' The old rows are cleared first, so each search replaces the previous results
                ' rather than adding to them.
                oDataTable.Clear()
                oDataTable.Merge(objEstadisticas.fcnEstadisticasPorProcesos(dateFechaInicio.Value, dateFechaFin.Value, ZedGraph))
            Catch ex As Exception
                frmDialogo.Mostrar("Error", "Error", ex)
            End Try
        End If
    End Sub

    Private Sub btnReporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReporte.Click
        objExportarPDF = New cseExportarPDF
        Dim olstColumnas As New List(Of String)
        olstColumnas.Add("TIPOPROCESO")
        olstColumnas.Add("CONT_TIPOPROCESO")
        Try
            Dim oPdfContentByte As iTextSharp.text.pdf.PdfContentByte = Nothing
            ' The output file name comes from objParametros, built from the "ESTADISTICAS" prefix.
            objExportarPDF.pdmExportarPDF("GRÁFICO DE ESTADISTICAS", olstColumnas, objParametros.fcnNombreArchivoPDF("ESTADISTICAS"), oDataTable, ZedGraph)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub
End Class
