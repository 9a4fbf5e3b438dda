''' <summary>
''' Collects a date range and sends it, as whole-day bounds, to cseImpresion's notes report, showing
''' any failure in an error dialog.
''' </summary>
Public Class frmNotasFiltro

#Region "VARIABLES GLOBALES "
    Dim objImpresion As New cseImpresion
#End Region

#Region "Formulario"


    Private Sub frmNotasFiltro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Drops the second tab page at load so it is not shown.
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)

        Me.Text = "Filtro / "

    End Sub

#End Region

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        ' The start date begins at 00:00:00 and the end date stops at 23:59:59. In Format, "/"
        ' becomes the current culture's date separator.
        Dim oFechaInicio As String = Format(Me.dateFechaInicio.Value, "yyyy/MM/dd 00:00:00")
        Dim oFechaFin As String = Format(Me.dateFechaFin.Value, "yyyy/MM/dd 23:59:59")

        Try

            Me.objImpresion.pdmReporteNotas(oFechaInicio, oFechaFin)

        Catch ex As Exception

            ' ex.ToString() includes the exception type and stack trace, and is passed for both
            ' text arguments.
            frmDialogo.Mostrar("Error", "Error", ex.ToString(), ex.ToString(), frmDialogo.Identificador.iError)

        End Try

    End Sub
End Class
