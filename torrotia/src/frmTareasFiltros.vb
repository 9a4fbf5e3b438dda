' Collects a filter (a text value and a start and end date), stores it in frmTareas fields, then
' triggers its search and closes; closing without saving unchecks the search box's filter toggle.
Option Compare Text

Public Class frmTareasFiltros

    Private oFiltroActivado As Boolean = False

    Private Sub frmTareasFiltros_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Only a save sets this flag, so the toggle stays checked after a save.
        If oFiltroActivado = True Then
            Exit Sub
        End If

        frmTareas.txtBuscar.oButtonFiltro.Checked = False
    End Sub

    Private Sub frmTareasFiltros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
    End Sub

#Region "  Botones  "

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        frmTareas.oAutos = Me.txtAutos.Text
        ' The range covers whole days, from 00:00:00 on the start date to 23:59:59 on the end
        ' date.
        frmTareas.oFechaInicio = Format(Me.dateFechaInicio.Value, "yyyy/MM/dd 00:00:00")
        frmTareas.oFechaFin = Format(Me.dateFechaFin.Value, "yyyy/MM/dd 23:59:59")

        Me.oFiltroActivado = True

        frmTareas.txtBuscar.oButton.PerformClick()
        Me.Close()
    End Sub

#End Region


End Class
