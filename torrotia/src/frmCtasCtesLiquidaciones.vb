Option Compare Text

''' <summary>
''' Settlements of the current accounts (LIQUIDACIONES, one per account): the search lists them with
''' their balance; Editar shows the account's instalments (dgComprobantesAfectados) and Cobrar hands the
''' pending ones to frmCtasCtesLiquidaciones_acobrar, which writes and prints the receipt and then calls
''' pdmEjecutarGuardar and pdmCargarDatos here.
''' </summary>
Public Class frmCtasCtesLiquidaciones
    Implements IAbm

    ''' <summary>
    ''' Used here only to build the PDF report's file name through fcnNombreArchivoPDF.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Names grid columns; it is called with the tab page whose grid was just loaded, tbResultado
    ''' after a search and tbEdicion after pdmDetalle.
    ''' </summary>
    Private objCtasCtesLiquidaciones As New cseCtasCtesLiquidaciones
    ''' <summary>
    ''' Created anew on each export, so no report object is carried over between clicks.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    Private Sub frmCtasCtesLiquidaciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_CTASCTESLIQUIDACIONES

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMCTASCTESLIQUIDACIONES_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMCTASCTESLIQUIDACIONES_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMCTASCTESLIQUIDACIONES_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMCTASCTESLIQUIDACIONES_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMCTASCTESLIQUIDACIONES_ABM

        ' Called once every button has its process name, with the whole form and the connected
        ' user's id; the three buttons are hidden after it, so whatever it sets, they end up
        ' invisible.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        ' A settlement is created with its account (frmCtasCtes) and changed only by vouchers and
        ' receipts, so it is not added, duplicated or deleted here.
        Me.btnAgregar.Visible = False
        Me.btnDuplicar.Visible = False
        Me.btnEliminar.Visible = False
    End Sub

    ''' <summary>
    ''' Registers the search fields and wires the IAbm methods; nothing is read from the database
    ''' until the user searches.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Each entry is a column and its label split at '|'. The column is table-qualified because
        ' the list query joins LIQUIDACIONES with CUENTASCORRIENTES and DATOSPERSONALES, and the
        ' chosen one goes into the WHERE of pdmCargarDatos.
        Me.txtBuscar.StringList.Add("DATOSPERSONALES.NOMBRE|Nombre")
        Me.txtBuscar.StringList.Add("LIQUIDACIONES.ID_CUENTACORRIENTE|Cta. Cte.")

        ' The IAbm methods carry no Handles clause, so without these lines they would never run on
        ' a click or tab change.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex

    End Sub
#End Region

#Region "Método de la interface IAbm"

    ''' <summary>
    ''' The search button reloads the list with the current field and text.
    ''' </summary>
    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    ''' <summary>
    ''' Appends the selected account holder's name to the base title; with an empty grid the title
    ''' is left as it is.
    ''' </summary>
    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_CTASCTESLIQUIDACIONES & Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the settlement list from the chosen field and text, reselects the bookmarked row,
    ''' and returns to the list tab with edit mode off and Guardar disabled.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' With no search field chosen the WHERE would have no column, so the user is told and
            ' the grid keeps its current rows.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A new NetBDStr for each query, so no values, joins or conditions from an earlier
            ' query remain.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("LIQUIDACIONES.ID_LIQUIDACION")
            Me.NetBDStr.pdmBDSetValue("LIQUIDACIONES.ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_PERSONA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("LIQUIDACIONES.IMPORTE")
            Me.NetBDStr.pdmBDSetValue("LIQUIDACIONES.IMP_SALDO")
            ' The settlement's creation audit date is shown as the settlement date.
            Me.NetBDStr.pdmBDSetValue("LIQUIDACIONES.AUD_FEC_ALTA AS FECHA_LIQUIDACION")
            Me.NetBDStr.pdmBDSetValue("LIQUIDACIONES.AUD_FEC_MODIF")
            ' Read by position, CUENTASCORRIENTES joins through ID_CUENTACORRIENTE of
            ' LIQUIDACIONES, and DATOSPERSONALES joins through ID_PERSONA of CUENTASCORRIENTES.
            Me.NetBDStr.pdmBDSetJoin("ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetTablasJoin("CUENTASCORRIENTES")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasOn("LIQUIDACIONES")
            Me.NetBDStr.pdmBDSetTablasOn("CUENTASCORRIENTES")
            ' Matches anywhere in the column: with Nombre chosen, typing 'ana' finds every name
            ' that contains it, and an empty box gives '%%', which matches every non-null value.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")

            ' Cleared first so rows from the previous search do not stay in the table that the
            ' grid is bound to.
            Me.dsFormLiquidaciones.Tables("LIQUIDACIONES").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("LIQUIDACIONES"), Me.NetBDStr, Me.dsFormLiquidaciones.Tables("LIQUIDACIONES"))

            Me.dgBase.DataSource = Me.dsFormLiquidaciones.Tables("LIQUIDACIONES")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' oBookMark is a row index kept between loads. If it is past the end, for example 5
            ' with only 3 rows, no row is selected and the title drops the name.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_LIQUIDACION")
            Else
                Me.Text = RS_FRM_CTASCTESLIQUIDACIONES
            End If

            ' Leaves any edit mode. Once Guardar is disabled, pdmEjecutarGuardar does nothing, so
            ' the receipt form's call to pdmEjecutarGuardar has to come before this reload.
            Me.oDuplicaFila = False
            Me.oInsertaFila = False
            Me.oEditaFila = False
            Me.btnGuardar.Enabled = False

            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Only the list's page: the instalments grid gets its columns in pdmDetalle.
            Me.objCtasCtesLiquidaciones.pdmColumnasNombres(Me.tbResultado)

        Catch ex As Exception
            ' Any failure in the query or the binding ends the method with this dialog.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the current-account instalments (payment type 2) of the settlement selected in dgBase, with
    ''' the voucher each belongs to; every pending balance starts as the amount to collect.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With nothing selected in the list there is no settlement id to filter on.
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_COMPROBANTEEMITIDO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.NRO_COMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ID_PUESTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.FECHA_EMISION")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESEMITIDOS.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("TIPOSFORMASPAGOS.DESCRIPCION AS TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.ID_LIQUIDACION")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.NRO_CUOTA")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.FECHA_VENCIMIENTO")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMPORTE")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMP_SALDO")
            ' The two aliases give the grid separate columns that start from the same balance; an
            ' instalment owing 150 shows 150 in each of them.
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMP_SALDO AS IMP_ACOBRAR")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.IMP_SALDO AS IMP_SALDO_ACTUAL")
            Me.NetBDStr.pdmBDSetValue("COMPROBANTESFORMASPAGOS.AUD_FEC_MODIF")
            ' Join, table and ON lists line up by position (see NetBDStr.fcnBDCrearSelectJoinSql).
            Me.NetBDStr.pdmBDSetJoin("ID_COMPROBANTEEMITIDO")
            ' By position, ID_TIPOFORMAPAGO joins TIPOSFORMASPAGOS on COMPROBANTESFORMASPAGOS, and
            ' ID_PERSONA joins DATOSPERSONALES on CUENTASCORRIENTES. Changing only one of the
            ' three lists changes the joins.
            Me.NetBDStr.pdmBDSetJoin("ID_TIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetJoin("ID_TIPOFORMAPAGO")
            Me.NetBDStr.pdmBDSetJoin("ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetTablasJoin("COMPROBANTESEMITIDOS")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSCOMPROBANTES")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasJoin("CUENTASCORRIENTES")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESEMITIDOS")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasOn("COMPROBANTESFORMASPAGOS")
            Me.NetBDStr.pdmBDSetTablasOn("CUENTASCORRIENTES")
            ' Both conditions apply: only the rows of the settlement that is current in the list,
            ' and within it only payment type 2. Other payment types of the same voucher are left
            ' out.
            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESFORMASPAGOS.ID_LIQUIDACION", "=", Me.dgBase.CurrentRow.Cells("ID_LIQUIDACION").Value)
            Me.NetBDStr.pdmBDSetWhere("COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO", "=", 2)

            ' Cleared first so the instalments of a previously opened settlement do not remain.
            Me.dsFormLiquidaciones.Tables("COMPROBANTESFORMASPAGOS").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("COMPROBANTESFORMASPAGOS"), Me.NetBDStr, Me.dsFormLiquidaciones.Tables("COMPROBANTESFORMASPAGOS"))
            Me.dgComprobantesAfectados.DataSource = Me.dsFormLiquidaciones.Tables("COMPROBANTESFORMASPAGOS")
            ' The edit page's grid is named only now, after its data is bound.
            Me.objCtasCtesLiquidaciones.pdmColumnasNombres(Me.tbEdicion)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar

    End Sub

    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    ''' <summary>
    ''' Loading on every switch to the edit tab refreshes the instalments from whichever settlement
    ''' is current in the list.
    ''' </summary>
    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The receipt has already stored every change (frmCtasCtesLiquidaciones_acobrar), so Guardar only
    ''' takes the screen back from the instalments to the list.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        pdmEjecutarGuardar()
    End Sub

    ''' <summary>
    ''' Friend access lets frmCtasCtesLiquidaciones_acobrar, in the same assembly, call this after
    ''' writing the receipt.
    ''' </summary>
    Protected Friend Sub pdmEjecutarGuardar()
        ' Only while a settlement is open (Editar); otherwise the list is already showing.
        If Me.btnGuardar.Enabled Then
            ' The base handler gets the Guardar button as sender and no event data, just as if the
            ' button had been clicked.
            MyBase.btnGuardar_Click(Me.btnGuardar, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Hands the selected instalments that still have a balance to frmCtasCtesLiquidaciones_acobrar.
    ''' </summary>
    Private Sub btnCobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCobrar.Click
        Try
            ' A new dataset of the same type, so only the rows imported below reach the receipt
            ' form and the list's own tables are left untouched.
            Dim odsACobrar As New dsLiquidaciones
            For Each oRow As DataGridViewRow In Me.dgComprobantesAfectados.SelectedRows
                ' Each grid row is backed by a DataRowView of COMPROBANTESFORMASPAGOS; its DataRow
                ' is what gets imported.
                Dim oRowCuota As DataRow = CType(oRow.DataBoundItem, DataRowView).Row
                ' Paid rows are skipped: selecting instalments with balances 0, 150 and 40 hands
                ' over two rows. A null balance makes CDec throw, which ends in the error dialog.
                If CDec(oRowCuota("IMP_SALDO")) > 0 Then odsACobrar.Tables("COMPROBANTESFORMASPAGOS").ImportRow(oRowCuota)
            Next
            ' With nothing left to collect, the receipt form is not opened.
            If odsACobrar.Tables("COMPROBANTESFORMASPAGOS").Rows.Count = 0 Then
                frmDialogo.Mostrar("Torrotia - Información", "Sin saldo", "Seleccione cuotas con saldo a cobrar.", "Seleccione cuotas con saldo a cobrar.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            ' Set on the default instance before Show, so the rows are in place when the form
            ' opens. Show does not block, so this handler returns at once.
            frmCtasCtesLiquidaciones_acobrar.odsLiquidaciones = odsACobrar
            frmCtasCtesLiquidaciones_acobrar.Show()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click

        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_liquidacion")
        listaCabecera.Add("nombre")
        listaCabecera.Add("imp_saldo")

        Try
            ' Exports the LIQUIDACIONES table as the last search left it; the three header names
            ' are columns of that table.
            objExportarPDF.pdmExportarPDF("REPORTE DE LIQUIDACIONES", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("LIQUIDACIONES"), Me.dsFormLiquidaciones.Tables("LIQUIDACIONES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
