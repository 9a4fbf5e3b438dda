''' <summary>
''' Takes a date range and, on accept, requests the detailed current-account status report for whole
''' days between the two dates, closing only when the report call succeeds.
''' </summary>
Public Class frmCtasCtesFiltros

    ''' <summary>
    ''' Read only when accepting; the caller sets it beforehand.
    ''' </summary>
    Protected Friend oCuentasCorrientesABuscar As String
    Private objImpresion As New cseImpresion

    Private Sub frmCtasCtesFiltros_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TabVALVONIA.TabPages.Remove(tabFicha2)
        Me.Text = "Filtro / "

    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        Dim ofechaInicio As String = Format(dateFechaInicio.Value, "yyyy/MM/dd 00:00:00")
        ' The start is midnight and the end is 23:59:59, so picking the same day for both still
        ' covers that full day.
        Dim ofechaFin As String = Format(dateFechaFin.Value, "yyyy/MM/dd 23:59:59")

        Try

            objImpresion.pdmReporteEstadoDetalladoCtasCtes(ofechaInicio, ofechaFin, oCuentasCorrientesABuscar)

            ' Skipped when the report throws, so the form stays open after the error dialog.
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub
End Class
