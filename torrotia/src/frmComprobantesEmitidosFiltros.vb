' Collects a date range and, on accept, runs one of two reports through a shared printing object.
' On closing, it removes its own tab from the main window's tab strip.
Option Compare Text
Imports System.Windows.Forms
Public Class frmComprobantesEmitidosFiltros
    Dim objImpresion As New cseImpresion()

    Private Sub frmComprobantesEmitidosFiltros_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The second tab page is taken off when the form loads.
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        Dim sFechaInicio, sFechaHasta As String
        ' The time digits are fixed, so the range runs from midnight of the start day to 23:59:59
        ' of the end day.
        sFechaInicio = Format(Me.dateFechaInicio.Value, "yyyy/MM/dd 00:00:00")
        sFechaHasta = Format(Me.dateFechaFin.Value, "yyyy/MM/dd 23:59:59")

        Try
            ' If both boxes are checked, only the emitted-vouchers report runs; if neither is
            ' checked, nothing runs.
            If Me.chkComprobantesEmitidos.Checked = True Then
                Me.objImpresion.pdmReporteComprobantesEmitidos(sFechaInicio, sFechaHasta)
            ElseIf Me.chkSubdiarioIVA.Checked = True Then
                Me.objImpresion.pdmReporteSubdiarioIVADetallado(sFechaInicio, sFechaHasta)
            End If
        Catch ex As Exception
            ' Any report failure is shown in a dialog with the full exception text instead of
            ' propagating.
            frmDialogo.Mostrar("Error", "Error", ex.ToString, ex.ToString, frmDialogo.Identificador.iError)

        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
        Me.Text = "Filtro / "
    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click

    End Sub

    Private Sub frmComprobantesEmitidosFiltros_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' With no tabs open, SelectedTab would be Nothing, so the handler leaves early.
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then
            Exit Sub
        End If
        ' A tab is removed only when the selected tab's name equals this form's name.
        If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub
End Class
