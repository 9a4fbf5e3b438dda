' Lists issued vouchers and shows the details of the selected one. The Load handler sets
' permissions, fills the lookup combos and binds the child grids to their DataTables once.
' pdmCargarDatos then builds a joined, filtered select through a fresh NetBDStr and fills
' COMPROBANTESEMITIDOS into dgBase. pdmDetalle copies the current dgBase row into the detail
' controls and picks a tab set by ID_TIPO, then calls pdmListasRecibos or pdmListas, which clear
' and refill the child tables for that row's ID_COMPROBANTEEMITIDO. pdmCargarDatos must run first,
' since everything after it reads dgBase.CurrentRow; Option Compare Text makes string equality
' here case-insensitive.
Option Compare Text

Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports NetSpell.SpellChecker
Imports System.Xml.Serialization
Imports System.Math

Partial Public Class frmComprobantesEmitidos
    Inherits torrotia.frmABM
    Implements IAbm

    ''' <summary>
    ''' Runs once when the form loads. It prepares permissions, combos and empty child grids before
    ''' any search is run.
    ''' </summary>
    Private Sub frmComprobantesEmitidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Comprobantes Emitidos / "
        objFacturador = New cseFacturador

        ' All five ABM buttons get the same process name, assigned before BuscarAcceso is called
        ' with this form and the connected user's id.
        btnAgregar.ProcesoNombre = "frmcomprobantesemitidos.abm"
        btnDuplicar.ProcesoNombre = "frmcomprobantesemitidos.abm"
        btnEditar.ProcesoNombre = "frmcomprobantesemitidos.abm"
        btnEliminar.ProcesoNombre = "frmcomprobantesemitidos.abm"
        btnReporte.ProcesoNombre = "frmcomprobantesemitidos.abm"
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        ' Each combo shows "descripcion" and holds the id column as its value. pdmDetalle later
        ' sets SelectedValue from the grid row's id cells, so these value members must match those
        ' column names.
        objParametros.pdmCargarCombo(Me.boxTiposResponsables, Me.dsFormParametros.Tables("tiposresponsables_bsq"), "descripcion", "id_tiporesponsable")
        ' The provinces combo is loaded through the tree variant, which takes "pais" as an extra
        ' column.
        objParametros.pdmCargarComboTree(Me.boxProvincias, Me.dsFormParametros.Tables("provincias"), "descripcion", "id_provincia", "pais")
        ' objFacturador must already exist at this point, which is why it is created at the start
        ' of the handler; the PUESTOS_BSQ table comes back from its fcnCargarPuestos call.
        objParametros.pdmCargarCombo(Me.boxPuestos, objFacturador.fcnCargarPuestos(Me.NetBDAdaptador).Tables("PUESTOS_BSQ"), "descripcion", "id_puesto")
        objParametros.pdmCargarCombo(Me.boxTiposDocumentos, Me.dsFormParametros.Tables("tiposdocumentos"), "descripcion", "id_tipodocumento")

        ' Emptied so the child grids show no rows until a voucher is selected and its lists are
        ' loaded.
        Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES").Clear()
        Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS").Clear()
        Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS").Clear()
        Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESRECIBOSDETALLES").Clear()

        ' Grids are bound here to the same DataTable objects that pdmListas and pdmListasRecibos
        ' later Clear and refill, so these bindings stay valid across selections.
        Me.dgcomprobantesdetalles.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES")
        Me.dgComprobantesAlicuotas.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS")
        Me.dgComprobantesFormasPagos.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS")
        Me.dgComprobantes.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESRECIBOSDETALLES")

        'Tildo las imagenes de la grilla
        dgBase.Columns("imagen").Visible = True
        ' Both image columns of the main grid are made visible.
        dgBase.Columns("imagen_2").Visible = True

        ' A new dsComprobantes is created on every load and handed to objFacturadorPagos.
        Me.dsComprobantes = New dsComprobantes
        objFacturadorPagos.pdmBuscarDatosdelTipodeComprobante(Me.dsComprobantes)

        Me.bnConceptos.Visible = True
        Me.bnAfip.Visible = True
        Me.bnGeneral.Visible = True

    End Sub

    ''' <summary>
    ''' The IAbm search button simply reruns the main query with the current search field and text.
    ''' </summary>
    Public Sub oButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IAbm.oButton_Click
        pdmCargarDatos()
    End Sub

    ''' <summary>
    ''' Puts the selected voucher's type and number in the caption, for example "Comprobantes
    ''' Emitidos / X Nº 15". The row-count guard avoids reading CurrentRow on an empty grid.
    ''' </summary>
    Public Sub odgBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Implements IAbm.odgBase_Click
        '//
        '// Evento DoubleClick para la grilla
        '//
        If Me.dgBase.RowCount > 0 Then
            Me.Text = "Comprobantes Emitidos / " + Me.dgBase.CurrentRow.Cells("TIPOCOMPROBANTE").Value.ToString + " Nº " + Me.dgBase.CurrentRow.Cells("NRO_COMPROBANTE").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Reloads the main grid. It builds one joined select with two conditions, fills the table,
    ''' restores the bookmarked row and resets the editing state.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        '//
        '// Actualiza la grilla segun el valor pasado por parametro
        '// y el campo del combo
        '//
        Try
            ' Without a chosen search field there is no column for the LIKE condition, so the user
            ' is told and the method returns before touching the database; the grid keeps its
            ' previous rows.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", _
                "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A new builder is created on every search, and its lists are emptied so no columns,
            ' joins or conditions carry over.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()

            ' ID_COMPROBANTEEMITIDO must stay in this list: the bookmark restore and both
            ' child-list loaders read it from the current row.
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.NRO_COMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_PUESTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.FECHA_EMISION")
            ' ACTIVO is read by pdmDetalle to set the active checkbox.
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_COMPROBANTECANCELA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.DIRECCION")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.CODIGOPOSTAL")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.LOCALIDAD")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.CIUDAD")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_PROVINCIA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_TIPORESPONSABLE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_TIPODOCUMENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.NRODOCUMENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.AFIP_CAE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.AFIP_FECHAVENCIMIENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.AFIP_CODIGOBARRAS")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.IMP_BRUTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.POR_DESCUENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.IMP_DESCUENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.IMP_ALICUOTA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.IMP_NETO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.AUD_FEC_MODIF")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.LEYENDAADICIONAL")
            ' The alias TIPOCOMPROBANTE is the cell name odgBase_Click reads for the caption.
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.DESCRIPCION AS TIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE_ANULA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.PLAZO_ANULACION")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_AFIPTIPOCOMPROBANTE")
            ' ID_TIPO decides in pdmDetalle which tabs and child lists are shown.
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.COE_CAJA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.COE_CTACTE")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.TITULO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.LETRA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.AFIP_VALIDA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ARCHIVO_PLANTILLA")

            ' These three calls together join TIPOSCOMPROBANTES onto COMPROBANTESEMITIDOS by
            ' ID_TIPOCOMPROBANTE.
            Me.NetBDStr.pdmBDSetJoin("ID_TIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSCOMPROBANTES")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESEMITIDOS")

            ' The chosen field is matched with the typed text wrapped in % on both sides. For
            ' example, "12" becomes "%12%" and matches 12, 120 and 3125. Empty text gives "%%",
            ' which matches any non-null value.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")
            ' A second condition on FECHA_EMISION is added to the same builder, with the date
            ' passed as text.
            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESEMITIDOS.FECHA_EMISION", ">", "1975/01/01")

            ' Cleared first so the fill replaces the previous result instead of appending to it.
            Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESEMITIDOS").Clear()
            ' The SQL is produced from the builder's lists and run against the form's adapter,
            ' which fills the table in place.
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("COMPROBANTESEMITIDOS"), Me.NetBDStr, Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESEMITIDOS"))

            Me.dgBase.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESEMITIDOS")

            ' Called after binding, so it runs against the refreshed grid.
            Me.pdmInhabilitarHabilitarOpcionesMenu()
            ' The bookmark is reused only while it is still a valid row index. For example, with 5
            ' rows a bookmark of 7 falls to the else branch and only the caption is reset.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= Me.dgBase.RowCount - 1 Then
                Me.dgBase.Rows(oBookMark).Selected = True
                ' Setting CurrentCell also makes that row the current row, which is the row
                ' pdmDetalle and the child loaders read.
                Me.dgBase.CurrentCell = Me.dgBase.Rows(oBookMark).Cells("ID_COMPROBANTEEMITIDO")
            Else
                Me.Text = "Comprobantes Emitidos / "
            End If
            ' After a reload the form is back in browse mode: no duplicate, insert or edit is
            ' pending, so saving is disabled.
            Me.oDuplicaFila = False
            Me.oInsertaFila = False
            Me.oEditaFila = False
            Me.btnGuardar.Enabled = False

            ' The results tab is shown before objComprobantesEmitidos adjusts the grid columns.
            Me.tabResultado.SelectedTab = Me.tbResultado
            Me.objComprobantesEmitidos.pdmDataGridColumnas(Me)

        Catch ex As Exception
            ' Any failure in building, querying or binding ends in this dialog; the exception is
            ' not rethrown.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current row into the detail controls, then rebuilds the tab set and loads the
    ''' child lists that match the voucher's ID_TIPO.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        '//
        '// Carga los datos del detalle
        '//
        Try
            If Me.dgBase.RowCount > 0 Then
                ' Only "S" and "N" change the checkbox; any other value leaves it as it was.
                ' Because of Option Compare Text, "s" and "n" also match.
                If Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "S" Then
                    Me.chekActivo.Checked = True
                ElseIf Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "N" Then
                    Me.chekActivo.Checked = False
                End If
                ' A DBNull cell becomes an empty string through ToString.
                Me.txtNroComprobante.Text = Me.dgBase.CurrentRow.Cells("NRO_COMPROBANTE").Value.ToString
                Me.txtFecha.Text = Me.dgBase.CurrentRow.Cells("FECHA_EMISION").Value.ToString
                Me.txtNombre.Text = Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
                Me.txtDireccion.Text = Me.dgBase.CurrentRow.Cells("DIRECCION").Value.ToString
                Me.txtCodigoPostal.Text = Me.dgBase.CurrentRow.Cells("CODIGOPOSTAL").Value.ToString
                Me.txtLocalidad.Text = Me.dgBase.CurrentRow.Cells("LOCALIDAD").Value.ToString
                Me.txtCiudad.Text = Me.dgBase.CurrentRow.Cells("CIUDAD").Value.ToString
                Me.txtNroDocumento.Text = Me.dgBase.CurrentRow.Cells("NRODOCUMENTO").Value.ToString
                Me.txtCae.Text = Me.dgBase.CurrentRow.Cells("AFIP_CAE").Value.ToString
                Me.txtFechaVencimiento.Text = Me.dgBase.CurrentRow.Cells("AFIP_FECHAVENCIMIENTO").Value.ToString
                Me.txtCodigoBarras.Text = Me.dgBase.CurrentRow.Cells("AFIP_CODIGOBARRAS").Value.ToString
                Me.txtImpBruto.Text = Me.dgBase.CurrentRow.Cells("IMP_BRUTO").Value.ToString
                Me.txtPorDescuento.Text = Me.dgBase.CurrentRow.Cells("POR_DESCUENTO").Value.ToString
                Me.txtImpDescuento.Text = Me.dgBase.CurrentRow.Cells("IMP_DESCUENTO").Value.ToString
                Me.txtImpAlicuota.Text = Me.dgBase.CurrentRow.Cells("IMP_ALICUOTA").Value.ToString
                Me.txtImpNeto.Text = Me.dgBase.CurrentRow.Cells("IMP_NETO").Value.ToString
                Me.txtLeyendaAdicional.Text = Me.dgBase.CurrentRow.Cells("LEYENDAADICIONAL").Value.ToString
                ' Combos are set by raw id value. An id that is not in the combo's list is not
                ' matched, so that combo does not show this row's value.
                Me.boxProvincias.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_PROVINCIA").Value
                Me.boxTiposResponsables.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPORESPONSABLE").Value
                Me.boxPuestos.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_PUESTO").Value
                Me.boxTiposDocumentos.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPODOCUMENTO").Value

                ' All five optional tabs are removed first, so the add calls below decide both
                ' which tabs appear and in what order.
                Me.tabComprobantes.TabPages.Remove(Me.tbConceptos)
                Me.tabComprobantes.TabPages.Remove(Me.tbComprobantes)
                Me.tabComprobantes.TabPages.Remove(Me.tbAlicuotas)
                Me.tabComprobantes.TabPages.Remove(Me.tbAfip)
                Me.tabComprobantes.TabPages.Remove(Me.tbFormasPagos)

                ' ID_TIPO 3 shows the cancelled-voucher and payment tabs filled by
                ' pdmListasRecibos. Every other value shows concepts, alícuotas, AFIP and payments
                ' filled by pdmListas. A DBNull ID_TIPO makes CInt throw, which the Catch reports.
                If CInt(Me.dgBase.CurrentRow.Cells("ID_TIPO").Value) = 3 Then
                    Me.tabComprobantes.TabPages.Add(Me.tbComprobantes)
                    Me.tabComprobantes.TabPages.Add(Me.tbFormasPagos)
                    Call pdmListasRecibos()
                Else
                    Me.tabComprobantes.TabPages.Add(Me.tbConceptos)
                    Me.tabComprobantes.TabPages.Add(Me.tbAlicuotas)
                    Me.tabComprobantes.TabPages.Add(Me.tbAfip)
                    Me.tabComprobantes.TabPages.Add(Me.tbFormasPagos)
                    Call pdmListas()
                End If

            End If
        Catch ex As Exception
            ' Errors from reading cells or loading the lists end here; the controls keep whatever
            ' was already assigned.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs two queries, both filtered by the current row's ID_COMPROBANTEEMITIDO. It fills the
    ''' cancelled-voucher detail table and the payment-method table, reusing one builder.
    ''' </summary>
    Public Sub pdmListasRecibos()
        '//
        '// Carga los datos de las tablas hijas
        '//
        Me.NetBDStr = New NetComponentes.NetBDStr
        ' The builder is replaced before the Try, so Me.NetBDStr no longer holds the main query's
        ' settings after this call.
        Try
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.ID_COMPROBANTERECIBODETALLE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.ID_COMPROBANTECANCELADO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.TIPOCOMPROBANTECANCELADO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.NRO_COMPROBANTECANCELADO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.NRO_ITEM")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.IMPORTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESRECIBOSDETALLES.IMP_CANCELADO")

            ' The id is taken straight from the current grid row, so pdmCargarDatos must have left
            ' a current row.
            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESRECIBOSDETALLES.ID_COMPROBANTEEMITIDO", "=", Me.dgBase.CurrentRow.Cells("ID_COMPROBANTEEMITIDO").Value)

            Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESRECIBOSDETALLES").Clear()
            ' This query joins nothing, so the plain select builder is used instead of the join
            ' variant.
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("COMPROBANTESRECIBOSDETALLES"), Me.NetBDStr, Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESRECIBOSDETALLES"))
            Me.dgComprobantes.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESRECIBOSDETALLES")

            ' The lists are emptied so the first query's columns and condition do not leak into
            ' the payment query.
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_LIQUIDACION")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMPORTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMP_SALDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.NRO_CUOTA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.FECHA_VENCIMIENTO")
            Me.NetBDStr.pdmBDSetValue("TIPOSFORMASPAGOS.DESCRIPCION AS TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_PERSONA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")

            ' The three join keys, joined tables and base tables are listed in matching order.
            ' TIPOSFORMASPAGOS and CUENTASCORRIENTES hang off COMPROBANTESFORMASPAGOS, and
            ' DATOSPERSONALES hangs off CUENTASCORRIENTES.
            Me.NetBDStr.pdmBDSetJoin("ID_TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetJoin("ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasJoin("CUENTASCORRIENTES")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            ' The repeated COMPROBANTESFORMASPAGOS entry pairs with the second join, since two
            ' joined tables attach to that same table.
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasOn("CUENTASCORRIENTES")

            ' Only payments belonging to the selected voucher are loaded.
            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEEMITIDO", "=", Me.dgBase.CurrentRow.Cells("ID_COMPROBANTEEMITIDO").Value)

            Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("COMPROBANTESFORMASPAGOS"), Me.NetBDStr, Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS"))
            Me.dgComprobantesFormasPagos.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS")
        Catch ex As Exception
            ' A failure in either query lands here. If the first query fails, the second is not
            ' run.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs three queries for non-receipt vouchers, each filtered by the current row's id: concept
    ''' lines joined to CONCEPTOS, alícuota rows and payment methods.
    ''' </summary>
    Public Sub pdmListas()
        '//
        '// Carga los datos de las tablas hijas
        '//
        Me.NetBDStr = New NetComponentes.NetBDStr
        Try
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.ID_COMPROBANTEDETALLE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.NRO_ITEM")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.ID_CONCEPTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.CANTIDAD")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.ID_COMPROBANTECANCELA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.IMP_UNITARIO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.POR_DESCUENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.POR_ALICUOTA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.IMP_ALICUOTAXCANTIDAD")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.IMP_DESCUENTOXCANTIDAD")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.IMP_NETOXCANTIDAD")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESDETALLES.IMP_NETOCONIVAXCANTIDAD")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetJoin("ID_CONCEPTO")
            Me.NetBDStr.pdmBDSetTablasJoin("CONCEPTOS")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESDETALLES")
            ' Concept lines are limited to the selected voucher; CONCEPTOS supplies the
            ' descripción shown next to each line.
            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESDETALLES.ID_COMPROBANTEEMITIDO", "=", Me.dgBase.CurrentRow.Cells("ID_COMPROBANTEEMITIDO").Value)

            Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("COMPROBANTESDETALLES"), Me.NetBDStr, Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES"))
            Me.dgcomprobantesdetalles.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES")

            ' The lists are reset before the second query so the CONCEPTOS join and the first
            ' condition do not carry into it.
            Me.NetBDStr.fcnLimpiarListas()
            ' Column names are left unqualified because this select reads only
            ' COMPROBANTESALICUOTAS and has no join.
            Me.NetBDStr.pdmBDSetValue("ID_COMPROBANTEALICUOTA")
            Me.NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA")
            Me.NetBDStr.pdmBDSetValue("POR_ALICUOTA")
            Me.NetBDStr.pdmBDSetValue("IMP_ALICUOTA")
            Me.NetBDStr.pdmBDSetValue("IMP_NETO")

            Me.NetBDStr.pdmBDSetWhere("ID_COMPROBANTEEMITIDO", "=", Me.dgBase.CurrentRow.Cells("ID_COMPROBANTEEMITIDO").Value)

            Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS").Clear()
            ' The plain select builder is used since no join was set for this query.
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("COMPROBANTESALICUOTAS"), Me.NetBDStr, Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS"))
            Me.dgComprobantesAlicuotas.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS")

            ' This payment query repeats the one in pdmListasRecibos column for column, so a
            ' change to either should be made in both.
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_LIQUIDACION")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMPORTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMP_SALDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.NRO_CUOTA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.FECHA_VENCIMIENTO")
            Me.NetBDStr.pdmBDSetValue("TIPOSFORMASPAGOS.DESCRIPCION AS TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_PERSONA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")

            Me.NetBDStr.pdmBDSetJoin("ID_TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetJoin("ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasJoin("CUENTASCORRIENTES")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasOn("CUENTASCORRIENTES")

            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEEMITIDO", "=", Me.dgBase.CurrentRow.Cells("ID_COMPROBANTEEMITIDO").Value)

            ' Cleared before the fill so payments from the previously selected voucher are not
            ' kept.
            Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("COMPROBANTESFORMASPAGOS"), Me.NetBDStr, Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS"))
            Me.dgComprobantesFormasPagos.DataSource = Me.dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS")

        Catch ex As Exception
            ' Errors from any of the three queries are shown here, and the queries after the
            ' failing one are skipped.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub


End Class
