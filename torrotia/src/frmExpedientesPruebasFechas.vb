' Lets the user pick date types for a test in an expedient and give each one a date and time, then
' copies them into the test form's list of dates. On load it reads the date types of the test type
' selected in frmExpedientesPruebas, drops those already in its dtPruebasFechas, and binds the
' rest to dgPruebasFechas. Selecting tabFicha2 loads the current grid row into rowFecha and the
' editors, and btnAgregar writes the edits back into that same row, so tabFicha2 has to be visited
' first. btnGuardar copies the rows marked A into
' frmExpedientesPruebas.dtFormExpedientesPruebasFechas. Option Compare Text makes the S, N, A and
' B flag tests case-insensitive.
Option Compare Text

Imports NetComponentes
Imports System.Data.SqlClient

Public Class frmExpedientesPruebasFechas
    Inherits frmVALVONIABase


    Private objExpedientes As New cseExpedientes
    Private objFunciones As New NetFunciones
    Private objParametros As New cseParametros
    Private objCalendario As New cseCalendario

    Private dtFormTiposFechas As DataTable

    Private rowFecha As DataRow

    Private Sub frmExpedientesPruebasFechas_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dtFormTiposFechas = New DataTable
        ' Clone copies only the schema of the shared TIPOSFECHAS table, so the form keeps its own
        ' table. The shared table is emptied before the query below fills this one.
        dtFormTiposFechas = frmExpedientes.dsFormExpedientes.Tables("TIPOSFECHAS").Clone
        dtFormTiposFechas.Clear()

        Me.Text = "Fechas / "

        NetBDStr = New NetBDStr
        NetBDStr.fcnLimpiarListas()

        NetBDStr.pdmBDSetValue("TIPOSFECHAS.ID_TIPOPRUEBA")
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.ID_TIPOFECHA")
        NetBDStr.pdmBDSetValue("TIPOSPRUEBAS.DESCRIPCION AS TIPOPRUEBA")
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.DESCRIPCION AS TIPOFECHA")
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.PERMITEAGENDAR")
        NetBDStr.pdmBDSetValue("TIPOSFECHAS.DIACOMPLETO")

        NetBDStr.pdmBDSetJoin("ID_TIPOPRUEBA")
        NetBDStr.pdmBDSetTablasJoin("TIPOSPRUEBAS")
        NetBDStr.pdmBDSetTablasOn("TIPOSFECHAS")
        NetBDStr.pdmBDSetWhere("TIPOSFECHAS.ID_TIPOPRUEBA", "=", frmExpedientesPruebas.boxTiposPruebas.SelectedValue)

        frmExpedientes.dsFormExpedientes.Tables("TIPOSFECHAS").Clear()
        Call frmExpedientes.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("TIPOSFECHAS"), NetBDStr, dtFormTiposFechas)

        ' Marks with B each date type the test already uses. For example, if the selected test
        ' type has three date types and dtPruebasFechas holds one of them, one row is marked and
        ' the grid shows the other two.
        For Each rowTipoFecha As DataRow In dtFormTiposFechas.Rows
            For Each rowPrueba As DataRow In frmExpedientesPruebas.dtPruebasFechas.Rows
                If objParametros.fcnConvertirInt32(rowTipoFecha("ID_TIPOFECHA")) = objParametros.fcnConvertirInt32(rowPrueba("ID_TIPOFECHA")) Then
                    rowTipoFecha("abm") = "B"

                End If
            Next

        Next
        ' Committing first makes every row Unchanged. Delete below then only flags a row as
        ' Deleted instead of removing it, which keeps the For Each over Rows valid.
        dtFormTiposFechas.AcceptChanges()

        For Each rowTipoFechaLimpiar As DataRow In dtFormTiposFechas.Rows
            If rowTipoFechaLimpiar("abm").ToString = "B" Then
                rowTipoFechaLimpiar.Delete()
            End If
        Next

        objCalendario.fcnHoraInicio(30, boxHoraInicio)
        ' Removes the rows marked Deleted above from dtFormTiposFechas.Rows.
        dtFormTiposFechas.AcceptChanges()
        dgPruebasFechas.DataSource = dtFormTiposFechas

        objExpedientes.pdmDataGridColumnas(Me)
    End Sub

    ''' <summary>
    ''' Merges dt2's rows into dt1, which is changed in place. It returns only dt2's pending
    ''' changes, and GetChanges returns Nothing when dt2 has none.
    ''' </summary>
    Public Shared Function CompareTwoDataTable(ByVal dt1 As DataTable, ByVal dt2 As DataTable) As DataTable
        dt1.Merge(dt2)
        Return dt2.GetChanges

    End Function

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click

        For Each rowTipoFecha As DataRow In dtFormTiposFechas.Rows

            ' Only rows whose abm btnAgregar set to A from oABM are copied. Every other row is
            ' skipped.
            If rowTipoFecha("abm").ToString = "A" Then
                row = frmExpedientesPruebas.dtFormExpedientesPruebasFechas.NewRow
                ' The new key is a random number between 9000000 and 9999999, not a
                ' database-generated identity.
                row("ID_EXPEDIENTEPRUEBAFECHA") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                row("ID_EXPEDIENTEPRUEBA") = frmExpedientesPruebas.oID_EXPEDIENTEPRUEBA
                row("ID_EXPEDIENTE") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                row("ID_TIPOFECHA") = rowTipoFecha("ID_TIPOFECHA")
                row("ID_TIPOPRUEBA") = rowTipoFecha("ID_TIPOPRUEBA")
                row("TIPOPRUEBA") = rowTipoFecha("TIPOPRUEBA")
                row("TIPOFECHA") = rowTipoFecha("TIPOFECHA")
                row("FECHAHORA") = rowTipoFecha("FECHAHORA")
                row("ABM") = rowTipoFecha("ABM")
                row("AGENDAR") = rowTipoFecha("AGENDAR")
                row("DIACOMPLETO") = rowTipoFecha("DIACOMPLETO")
                ' Each copied row is inserted at position oIndice rather than appended.
                frmExpedientesPruebas.dtFormExpedientesPruebasFechas.Rows.InsertAt(row, oIndice)
            End If


        Next
        ' Commits the inserted rows before the parent form's pdmCargarPruebasFechas is called.
        frmExpedientesPruebas.dtFormExpedientesPruebasFechas.AcceptChanges()
        frmExpedientesPruebas.pdmCargarPruebasFechas()

        If oInsertaFila Then
            Me.Close()
        Else
            Me.Close()
        End If

    End Sub

    Public Sub New()


        Call InitializeComponent()

        ' The tab handler is attached after InitializeComponent, because TabVALVONIA has to exist
        ' before it can be subscribed.
        AddHandler TabVALVONIA.SelectedIndexChanged, AddressOf Me.TabVALVONIA_SelectedIndex
    End Sub

    Private Sub TabVALVONIA_SelectedIndex(sender As Object, e As EventArgs)

        ' Entering tabFicha2 disables btnGuardar while a date is being edited. Moving to any other
        ' tab enables it again.
        If TabVALVONIA.SelectedTab Is tabFicha2 Then
            btnGuardar.Enabled = False
            If dgPruebasFechas.RowCount > 0 Then

                ' Takes the row bound to the current grid row, so this holds in any sort order.
                rowFecha = CType(dgPruebasFechas.Rows(dgPruebasFechas.CurrentCell.RowIndex).DataBoundItem, DataRowView).Row
                ' A null FECHAHORA shows today's date with a blank time instead of failing the
                ' Date assignment.
                If rowFecha("FECHAHORA") IsNot DBNull.Value Then
                    dateFecha.Value = rowFecha("FECHAHORA")
                    boxHoraInicio.Text = NetFunciones.fcnHoraHHmm(rowFecha("FECHAHORA"))

                Else
                    boxHoraInicio.Text = Nothing
                    dateFecha.Value = Date.Now
                End If

                If rowFecha("PERMITEAGENDAR").ToString = "S" Then
                    chekAgendar.Visible = True
                    Label3.Visible = True
                Else
                    chekAgendar.Visible = False
                    Label3.Visible = False
                End If

                If rowFecha("DIACOMPLETO").ToString = "S" Then
                    boxHoraInicio.Visible = False
                    Label2.Visible = False
                Else
                    boxHoraInicio.Visible = True
                    Label2.Visible = True

                End If

            End If

        Else
            btnGuardar.Enabled = True
        End If

    End Sub

    Private Sub dgPruebasFechas_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPruebasFechas.CellContentClick

    End Sub

    Private Sub dgPruebasFechas_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgPruebasFechas.CellFormatting
        If dgPruebasFechas.Columns(e.ColumnIndex).Name = "imagen" Then


            ' The value N picks image 20. Any other value, including DBNull, which gives an empty
            ' string, picks 19.
            If dgPruebasFechas.Rows(e.RowIndex).Cells("PERMITEAGENDAR").Value.ToString = "N" Then
                e.Value = fcnImagenGrilla(20) 'calendario (data chooser)
            Else
                e.Value = fcnImagenGrilla(19)
            End If

        End If
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        If dgPruebasFechas.RowCount > 0 Then
            ' Full-day types are stored at 00:00 whatever boxHoraInicio holds. Other types use the
            ' chosen time, with "/" as the date separator.
            If rowFecha("DIACOMPLETO").ToString = "S" Then
                rowFecha("FECHAHORA") = NetFunciones.fcnFechayyyyMMddHHmm(dateFecha.Value, "/", "00:00")
            Else
                rowFecha("FECHAHORA") = NetFunciones.fcnFechayyyyMMddHHmm(dateFecha.Value, "/", boxHoraInicio.Text)
            End If

            If chekAgendar.Checked = True Then
                rowFecha("AGENDAR") = "S"
            Else
                rowFecha("AGENDAR") = "N"
            End If

            rowFecha("ABM") = oABM

            dtFormTiposFechas.AcceptChanges()
            ' Switching to tabGeneral fires TabVALVONIA_SelectedIndex, which enables btnGuardar
            ' again.
            TabVALVONIA.SelectedTab = tabGeneral
        End If


    End Sub

End Class
