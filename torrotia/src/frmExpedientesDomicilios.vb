' Edits one address of a case party. The address is stored as a row of the "domicilios" table in
' frmExpedientes.dsFormExpedientes. Load fills the combos, keeps a copy of the provinces table and
' looks up the party's row in "PARTES" by the currently selected party in frmExpedientes.dgPartes.
' When saving, the form checks required fields, then either builds a new row or updates the
' existing row, and fills in the province text and country from that copy. The copy button pulls
' address fields from the party row found at load.
Imports System.Collections.Generic
Imports System.Windows.Forms

Public Class frmExpedientesDomicilios

    Private objParametros As New cseParametros
    Private oID_ExpedienteParte As Integer
    Private dtProvincias As New DataTable        'Es un DT que va a funcionar de respaldo de la tabla provincias. Lo uso en el botón guardar.
    Private oRowDomicilio As DataRow

    Private Sub frmExpedientesDomicilios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        objParametros.pdmCargarCombo(Me.boxTiposDomicilios, Me.dsFormParametros.Tables("tiposdomicilios"), "descripcion", "id_tipodomicilio")
        objParametros.pdmCargarComboTree(Me.boxProvincias, Me.dsFormParametros.Tables("provincias"), "descripcion", "id_provincia", "pais")

        ' Clone copies only the schema and Merge then adds the rows, so dtProvincias holds its own
        ' rows for the lookup in btnGuardar_Click.
        dtProvincias = Me.dsFormParametros.Tables("provincias").Clone
        dtProvincias.Merge(Me.dsFormParametros.Tables("provincias"))

        If (Me.oInsertaFila = True) Then
            Me.Text = " ** Insertar registro ** "
            ' In insert mode the party id comes from the selected grid row, and in edit mode it
            ' comes from the existing row.
            oID_ExpedienteParte = CType(frmExpedientes.dgPartes.CurrentRow.Cells("ID_EXPEDIENTEPARTE").Value, Integer)

        Else
            Me.Text = " ** Editar registro ** "
            oID_ExpedienteParte = CType(row("id_expedienteparte"), Integer)
            Me.boxTiposDomicilios.SelectedValue = row("id_tipodomicilio")
            Me.txtDireccion.Text = row("direccion").ToString
            Me.boxProvincias.SelectedValue = row("id_provincia")
            Me.txtLocalidad.Text = row("localidad").ToString
            Me.txtCiudad.Text = row("ciudad").ToString
            Me.txtCodigoPostal.Text = row("codigopostal").ToString
        End If

        ' First throws if no PARTES row matches, so a party must be selected in dgPartes before
        ' the form opens.
        oRowDomicilio = frmExpedientes.dsFormExpedientes.Tables("PARTES").Select("ID_EXPEDIENTEPARTE = '" & CType(frmExpedientes.dgPartes.CurrentRow.Cells("ID_EXPEDIENTEPARTE").Value, Integer) & "'").First
        txtParte.Text = oRowDomicilio("NOMBRE").ToString

        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)


        If (Me.oInsertaFila = True) Then
            Me.boxProvincias.SelectedValue = 1
        End If

    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' The save stops without changes when NetFunciones.fcnRequeridoYVacio returns True.
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                Exit Sub
            End If

            If (Me.oInsertaFila = True) Then
                row = frmExpedientes.dsFormExpedientes.Tables("domicilios").NewRow()
                row("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                row("id_expedienteparte") = objParametros.fcnDevolverID(frmExpedientes.dgPartes, "id_expedienteparte")
                ' New rows get an id from NetFunciones.fcnNumeroAleatorio, called with the bounds
                ' 9000000 and 9999999.
                row("id_expedientedomicilio") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            End If
            ' The selected province is looked up to copy its description and country into the
            ' address row. If none matches, First throws and the Catch shows the error.
            Dim oRow As DataRow = Me.dtProvincias.Select("id_provincia = '" & objParametros.fcnConvertirInt32(boxProvincias.SelectedValue) & "'").First
            row("id_tipodomicilio") = Me.boxTiposDomicilios.SelectedValue
            row("id_provincia") = Me.boxProvincias.SelectedValue
            row("direccion") = Me.txtDireccion.Text.Trim
            row("codigopostal") = Me.txtCodigoPostal.Text.Trim
            row("localidad") = Me.txtLocalidad.Text.Trim
            row("ciudad") = Me.txtCiudad.Text.Trim
            row("provincia") = oRow("descripcion").ToString
            row("pais") = oRow("pais").ToString
            row("id_tipodomicilio") = Me.boxTiposDomicilios.SelectedValue
            row("tipodomicilio") = Me.boxTiposDomicilios.Text
            row("id_tipoparte") = frmExpedientes.dgPartes.CurrentRow.Cells("id_tipoparte").Value
            row("abm") = Me.oABM
            ' The party's ABM cell is recomputed from its current value, so the parent party row
            ' records that its addresses changed.
            frmExpedientes.dgPartes.CurrentRow.Cells("ABM").Value = objParametros.fcnDevolverLetraABM(frmExpedientes.dgPartes.CurrentRow.Cells("ABM").Value.ToString)

            If (Me.oInsertaFila = True) Then
                ' The new row is placed at oIndice, not appended to the end.
                frmExpedientes.dsFormExpedientes.Tables("domicilios").Rows.InsertAt(row, Me.oIndice)
            End If
            ' AcceptChanges leaves the row Unchanged, so the row's state is kept in its abm column
            ' rather than in the DataRowState.
            frmExpedientes.dsFormExpedientes.Tables("domicilios").AcceptChanges()

            If (Me.oInsertaFila = True) Then
                Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnCopiarDireccion_Click(sender As System.Object, e As System.EventArgs) Handles btnCopiarDireccion.Click
        Try
            ' The party's own address values are copied into the fields. They are saved only when
            ' Guardar is pressed.
            Me.txtDireccion.Text = oRowDomicilio("DIRECCION").ToString
            Me.txtCodigoPostal.Text = oRowDomicilio("CODIGOPOSTAL").ToString
            Me.txtCiudad.Text = oRowDomicilio("CIUDAD").ToString
            Me.txtLocalidad.Text = oRowDomicilio("LOCALIDAD").ToString
            Me.boxProvincias.SelectedValue = oRowDomicilio("ID_PROVINCIA")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
