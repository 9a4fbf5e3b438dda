Option Compare Text

Imports NetComponentes

''' <summary>
''' Dialog that adds or edits one evidence item of the case shown in frmExpedientes, with its
''' dates. Dates are added by frmExpedientesPruebasFechas, which reads this form's default
''' instance (boxTiposPruebas, dtPruebasFechas, dtFormExpedientesPruebasFechas,
''' oID_EXPEDIENTEPRUEBA, pdmCargarPruebasFechas). Rows go to frmExpedientes.dsFormExpedientes
''' flagged with oABM; the case's save writes them.
''' </summary>
Public Class frmExpedientesPruebas
    Inherits frmVALVONIABase

    Private objParametros As New cseParametros
    Private objExpedientes As New cseExpedientes
    Private objTiposPruebas As New cseTiposPruebas
    Private objArchivos As New NetManejodeArchivos

    ''' <summary>
    ''' The case's EXPEDIENTESPRUEBASFECHAS table, where new dates are inserted.
    ''' </summary>
    Protected Friend dtFormExpedientesPruebasFechas As DataTable
    ''' <summary>
    ''' The dates of this evidence item not marked "B", shown in dgFechas.
    ''' </summary>
    Protected Friend dtPruebasFechas As DataTable
    ''' <summary>
    ''' The evidence id; a new item gets a temporary one from 9000000 to 9999999, which links its
    ''' dates until the save replaces it with the database id.
    ''' </summary>
    Protected Friend oID_EXPEDIENTEPRUEBA As Integer

    Private Sub frmExpedientesPruebas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Pruebas / "

            objParametros.pdmCargarCombo(boxTiposCategoriasPruebas, dsFormParametros.Tables("tiposcategoriaspruebas"), "descripcion", "id_tipocategoriaprueba")
            objParametros.pdmCargarCombo(boxEstadosPruebas, dsFormParametros.Tables("estadospruebas"), "descripcion", "id_estadoprueba")
            objParametros.pdmCargarCombo(boxTiposPruebas, objTiposPruebas.fcnCargarTiposPruebas(frmExpedientes.NetBDAdaptador).Tables("TIPOSPRUEBAS_BSQ"), "descripcion", "id_tipoprueba")
            ' A copy of the case's parties, so this combo does not move the parties grid.
            objParametros.pdmCargarCombo(boxPersonas, frmExpedientes.dsFormExpedientes.Tables("PARTES").Copy, "nombre", "id_persona")

            dtFormExpedientesPruebasFechas = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS")

            If oInsertaFila Then
                Me.Text &= " ** Insertar registro ** "
                oID_EXPEDIENTEPRUEBA = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                ' A new item is not in PRUEBAS until it is saved, and the case table's foreign key
                ' refuses dates of a missing item: its dates wait in a copy of the table until then.
                dtFormExpedientesPruebasFechas = dtFormExpedientesPruebasFechas.Clone
                boxPersonas.SelectedIndex = -1
            Else
                Me.Text &= " ** Editar registro ** "
                oID_EXPEDIENTEPRUEBA = objParametros.fcnConvertirInt32(row("ID_EXPEDIENTEPRUEBA"))
                boxTiposCategoriasPruebas.SelectedValue = row("ID_TIPOCATEGORIAPRUEBA")
                boxTiposPruebas.SelectedValue = row("ID_TIPOPRUEBA")
                boxEstadosPruebas.SelectedValue = row("ID_ESTADOPRUEBA")
                If row("ID_PERSONA") IsNot DBNull.Value Then boxPersonas.SelectedValue = row("ID_PERSONA")
                txtDescripcion.Text = row("DESCRIPCION").ToString
                txtFojas.Text = row("FOJAS").ToString
                txtPathArchivo.oTextBox.Text = If(oABM = "A", row("PATH_ARCHIVO_ORIGINAL").ToString, row("PATH_ARCHIVO").ToString)
                ' The date types belong to the evidence type, so it stays fixed once saved.
                boxTiposPruebas.Enabled = False
            End If

            TabVALVONIA.TabPages.Remove(tabFicha2)
            pdmCargarPruebasFechas()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds dtPruebasFechas from the case's dates of this evidence item.
    ''' </summary>
    Public Sub pdmCargarPruebasFechas()
        dtPruebasFechas = dtFormExpedientesPruebasFechas.Clone
        For Each oFila As DataRow In dtFormExpedientesPruebasFechas.Select("ID_EXPEDIENTEPRUEBA = " & oID_EXPEDIENTEPRUEBA)
            If oFila("ABM").ToString <> "B" Then dtPruebasFechas.ImportRow(oFila)
        Next
        dtPruebasFechas.AcceptChanges()
        dgFechas.DataSource = dtPruebasFechas
        objExpedientes.pdmDataGridColumnas(Me)
    End Sub

    Private Sub agregarfecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregarfecha.Click
        If boxTiposPruebas.SelectedValue Is Nothing Then Exit Sub
        Dim frm As New frmExpedientesPruebasFechas
        frm.oInsertaFila = True
        frm.oABM = "A"
        frm.oIndice = dtFormExpedientesPruebasFechas.Rows.Count
        frm.ShowDialog()
        frm.Dispose()
        ' Once it has dates the evidence type may not change.
        boxTiposPruebas.Enabled = (dtPruebasFechas.Rows.Count = 0)
    End Sub

    ''' <summary>
    ''' A date added in this session is removed; a saved one is marked "B" for the save to delete.
    ''' </summary>
    Private Sub eliminarfecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminarfecha.Click
        If dgFechas.CurrentRow Is Nothing Then Exit Sub
        Dim oFila As DataRow = dtFormExpedientesPruebasFechas.Select("ID_EXPEDIENTEPRUEBAFECHA = " & objParametros.fcnConvertirInt32(dgFechas.CurrentRow.Cells("ID_EXPEDIENTEPRUEBAFECHA").Value)).FirstOrDefault
        If oFila Is Nothing Then Exit Sub
        If oFila("ABM").ToString = "A" Then
            dtFormExpedientesPruebasFechas.Rows.Remove(oFila)
        Else
            oFila("ABM") = "B"
        End If
        dtFormExpedientesPruebasFechas.AcceptChanges()
        pdmCargarPruebasFechas()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then Exit Sub

            If txtPathArchivo.oTextBox.Text.Trim <> "" AndAlso txtPathArchivo.oTextBox.Text.Trim <> fcnPathActual() Then
                If Not objArchivos.fcnVerificarSiExisteArchivo(txtPathArchivo.oTextBox.Text.Trim) Then
                    frmDialogo.Mostrar("Error", "Error", "No se encuentra el archivo: " & txtPathArchivo.oTextBox.Text, "No se encuentra el archivo: " & txtPathArchivo.oTextBox.Text, frmDialogo.Identificador.iError)
                    Exit Sub
                End If
            End If

            If oInsertaFila Then
                row = frmExpedientes.dsFormExpedientes.Tables("PRUEBAS").NewRow
                row("ID_EXPEDIENTEPRUEBA") = oID_EXPEDIENTEPRUEBA
                row("ID_EXPEDIENTE") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
            End If

            row("ID_TIPOCATEGORIAPRUEBA") = boxTiposCategoriasPruebas.SelectedValue
            row("TIPOCATEGORIAPRUEBA") = boxTiposCategoriasPruebas.Text
            row("ID_TIPOPRUEBA") = boxTiposPruebas.SelectedValue
            row("TIPOPRUEBA") = boxTiposPruebas.Text
            row("ID_ESTADOPRUEBA") = boxEstadosPruebas.SelectedValue
            row("ESTADOPRUEBA") = boxEstadosPruebas.Text
            If boxPersonas.SelectedValue Is Nothing Then
                row("ID_PERSONA") = DBNull.Value
                row("NOMBRE") = DBNull.Value
            Else
                row("ID_PERSONA") = boxPersonas.SelectedValue
                row("NOMBRE") = boxPersonas.Text
            End If
            row("DESCRIPCION") = txtDescripcion.Text.Trim
            row("FOJAS") = txtFojas.Text.Trim

            ' As in the other attachments: PATH_ARCHIVO keeps the file name, which the save copies
            ' from PATH_ARCHIVO_ORIGINAL into the case folder.
            If txtPathArchivo.oTextBox.Text.Trim <> fcnPathActual() Then
                If txtPathArchivo.oTextBox.Text.Trim = "" Then
                    row("PATH_ARCHIVO") = DBNull.Value
                    row("PATH_ARCHIVO_ORIGINAL") = DBNull.Value
                Else
                    row("PATH_ARCHIVO") = objArchivos.fcnNombreArchivo(txtPathArchivo.oTextBox.Text.Trim)
                    row("PATH_ARCHIVO_ORIGINAL") = txtPathArchivo.oTextBox.Text.Trim
                End If
            End If

            row("ABM") = oABM
            If oInsertaFila Then
                frmExpedientes.dsFormExpedientes.Tables("PRUEBAS").Rows.InsertAt(row, oIndice)
                frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Merge(dtFormExpedientesPruebasFechas)
            End If
            ' The flag travels in ABM, so the row states are cleared.
            frmExpedientes.dsFormExpedientes.Tables("PRUEBAS").AcceptChanges()

            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The path shown when the dialog opened, so an unchanged path is not copied again.
    ''' </summary>
    Private Function fcnPathActual() As String
        If oInsertaFila OrElse row Is Nothing Then Return ""
        Return If(oABM = "A", row("PATH_ARCHIVO_ORIGINAL").ToString, row("PATH_ARCHIVO").ToString)
    End Function

End Class
