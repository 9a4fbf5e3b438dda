Option Compare Text

''' <summary>
''' Voucher types (TIPOSCOMPROBANTES) per point of sale: search, add, duplicate, edit and delete. The invoicing
''' offers the active ones with COE_CAJA 1 of the chosen point of sale and those of point 0 (TODOS, every point).
''' </summary>
Public Class frmTiposComprobantes
    Implements IAbm

    ''' <summary>
    ''' Loads the combos and builds the PDF file name.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Supplies the point of sale, AFIP type and voucher type lookups for the combos, and the grid
    ''' column setup.
    ''' </summary>
    Private objTiposComprobantes As New cseTiposComprobantes
    ''' <summary>
    ''' Stays Nothing until the first export; each export click replaces it with a new instance.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    ''' <summary>
    ''' Sets the title and permission names, runs the access lookup, then fills the five combos of
    ''' the edit tab.
    ''' </summary>
    Private Sub frmTiposComprobantes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = "Tipos de Comprobantes / "

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMTIPOSCOMPROBANTES_ABM
        ' Every button shares one process name, so their access is decided together.
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMTIPOSCOMPROBANTES_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMTIPOSCOMPROBANTES_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMTIPOSCOMPROBANTES_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMTIPOSCOMPROBANTES_ABM

        ' Called after the process names are assigned; it also connects NetBDAdaptador, which the
        ' combo loaders below read from.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            ' The types list comes from a table already held in dsFormParametros, so no query runs
            ' for this combo.
            Me.objParametros.pdmCargarCombo(Me.boxTipos, Me.dsFormParametros.Tables("TIPOS_BSQ"), "descripcion", "id_tipo")
            Me.objParametros.pdmCargarCombo(Me.boxPuestos, Me.objTiposComprobantes.fcnCargarPuestos(Me.NetBDAdaptador).Tables("PUESTOS_BSQ"), "descripcion", "id_puesto", "TODOS")
            ' Letters also come from dsFormParametros; the value member is the letra text itself,
            ' not a numeric id.
            Me.objParametros.pdmCargarCombo(Me.boxLetras, Me.dsFormParametros.Tables("COMPROBANTESLETRAS"), "descripcion", "letra")
            Me.objParametros.pdmCargarCombo(Me.boxAfipTiposComprobantes, Me.objTiposComprobantes.fcnCargarAfipTiposComprobantes(Me.NetBDAdaptador).Tables("AFIPTIPOSCOMPROBANTES_BSQ"), "descripcion", "id_afiptipocomprobante", "NINGUNO")
            ' The list of voucher types that can annul another is loaded only once, here. Types
            ' added while the form is open appear in it only after the form is reopened.
            Me.objParametros.pdmCargarCombo(Me.boxTiposComprobantesAnula, Me.objTiposComprobantes.fcnCargarTiposComprobantes(Me.NetBDAdaptador).Tables("TIPOSCOMPROBANTES_BSQ"), "descripcion", "id_tipocomprobante", "NINGUNO")
        Catch ex As Exception
            ' Any combo load error is shown, and the form stays open.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the search field list and wires the search button, grid click and tab change to the
    ''' IAbm members.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.txtBuscar.StringList.Add("TIPOSCOMPROBANTES.DESCRIPCION|Descripción")
        ' The table name is needed because TIPOS and PUESTOS, joined in the select, also have a
        ' DESCRIPCION column.
        Me.txtBuscar.StringList.Add("PUESTOS.DESCRIPCION|Puesto")
        Me.txtBuscar.StringList.Add("TIPOS.DESCRIPCION|Tipo")

        'Agrego el handle del botón oButton del control de búsquedas
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        'Agrego el handle del dgbase para que al hacer click en el detalle pueda cargar los controles correctos
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        'Agreo el handle para cuando se cambia el tabulador y cargar automaticamente los datos del detalle en el formulario
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex

    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = "Tipos de Comprobantes / " & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Builds a select joined to TIPOS and PUESTOS, fills the TIPOSCOMPROBANTES table, binds the
    ''' grid and restores the row saved in oBookMark.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field there is no column for the LIKE condition.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A new builder on each search keeps clauses from an earlier save or delete out of
            ' this query.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.COE_CAJA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.COE_CTACTE")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.CAN_COPIAS")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.PLAZO_ANULACION")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.IMP_MAXIMO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.IMPRIME")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.NRO_ULTIMOEMITIDO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE_ANULA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.SUBDIARIO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ARCHIVO_PLANTILLA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.AFIP_VALIDA")
            ' Selected so that the update in btnGuardar_Click can compare it with the stored
            ' value.
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.AUD_FEC_MODIF")
            ' The aliases TIPO and PUESTO keep the two joined descriptions apart from DESCRIPCION.
            ' The PDF header uses these aliases.
            Me.NetBDStr.pdmBDSetValue("TIPOS.DESCRIPCION AS TIPO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.LETRA")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_PUESTO")
            Me.NetBDStr.pdmBDSetValue("PUESTOS.DESCRIPCION AS PUESTO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.FECHA_VENCIMIENTO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_AFIPTIPOCOMPROBANTE")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.TITULO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.LEYENDAADICIONAL")
            Me.NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ACTIVO")
            ' Read together by position, these lists give: TIPOS on ID_TIPO from
            ' TIPOSCOMPROBANTES, and PUESTOS on ID_PUESTO from TIPOSCOMPROBANTES.
            Me.NetBDStr.pdmBDSetJoin("ID_TIPO")
            Me.NetBDStr.pdmBDSetJoin("ID_PUESTO")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOS")
            Me.NetBDStr.pdmBDSetTablasJoin("PUESTOS")
            Me.NetBDStr.pdmBDSetTablasOn("TIPOSCOMPROBANTES")
            Me.NetBDStr.pdmBDSetTablasOn("TIPOSCOMPROBANTES")
            ' The text is wrapped in % on both sides, so it matches anywhere in the column. Empty
            ' text becomes '%%', which matches every non-null value.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")

            ' The table is cleared first so the rows of the previous search do not stay in the
            ' grid.
            Me.dsFormComprobantes.Tables("TIPOSCOMPROBANTES").Clear()
            ' No connection is opened or closed in this method; the select runs on the adaptor as
            ' it already is.
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("TIPOSCOMPROBANTES"), Me.NetBDStr, Me.dsFormComprobantes.Tables("TIPOSCOMPROBANTES"))

            Me.dgBase.DataSource = Me.dsFormComprobantes.Tables("TIPOSCOMPROBANTES")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' An index outside the new result, such as 4 when only 2 rows return, selects nothing
            ' and resets the title.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_TIPOCOMPROBANTE")
            Else
                Me.Text = "Tipos de Comprobantes / "
            End If

            ' Each reload leaves the form out of edit mode: save is disabled and the insert and
            ' duplicate flags are off. A later save therefore takes the update branch unless those
            ' flags are set again.
            Me.oDuplicaFila = False
            Me.oInsertaFila = False
            Me.oEditaFila = False
            Me.btnGuardar.Enabled = False

            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Columns are set up after binding, because the grid's columns come from the bound
            ' table.
            Me.objTiposComprobantes.pdmColumnas(Me.dgBase)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current grid row into the edit controls; with an empty grid they are left as they
    ''' were.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
                Me.txtTitulo.Text = Me.dgBase.CurrentRow.Cells("TITULO").Value.ToString
                ' Each SelectedValue is matched against the value member loaded in Load: id_tipo,
                ' id_puesto, letra, id_afiptipocomprobante and id_tipocomprobante.
                Me.boxTipos.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPO").Value
                Me.boxPuestos.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_PUESTO").Value
                Me.boxLetras.SelectedValue = Me.dgBase.CurrentRow.Cells("LETRA").Value
                Me.boxAfipTiposComprobantes.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_AFIPTIPOCOMPROBANTE").Value
                Me.boxTiposComprobantesAnula.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPOCOMPROBANTE_ANULA").Value
                ' IIf evaluates both branches, and a null cell gives 0. For example, a null
                ' COE_CAJA shows as 0, and so does the same null in any of the numeric fields
                ' below.
                Me.numCoeCaja.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("COE_CAJA").Value), 0, Me.dgBase.CurrentRow.Cells("COE_CAJA").Value)
                Me.numCoeCtaCte.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("COE_CTACTE").Value), 0, Me.dgBase.CurrentRow.Cells("COE_CTACTE").Value)
                Me.numCanCopias.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("CAN_COPIAS").Value), 0, Me.dgBase.CurrentRow.Cells("CAN_COPIAS").Value)
                Me.numPlazoAnulacion.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("PLAZO_ANULACION").Value), 0, Me.dgBase.CurrentRow.Cells("PLAZO_ANULACION").Value)
                Me.numImpMaximo.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("IMP_MAXIMO").Value), 0, Me.dgBase.CurrentRow.Cells("IMP_MAXIMO").Value)
                Me.numNroUltimoEmitido.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("NRO_ULTIMOEMITIDO").Value), 0, Me.dgBase.CurrentRow.Cells("NRO_ULTIMOEMITIDO").Value)
                ' A null text cell becomes "" through ToString.
                Me.txtSubdiario.Text = Me.dgBase.CurrentRow.Cells("SUBDIARIO").Value.ToString
                Me.txtArchivoPlantilla.Text = Me.dgBase.CurrentRow.Cells("ARCHIVO_PLANTILLA").Value.ToString
                Me.txtLeyendaAdicional.Text = Me.dgBase.CurrentRow.Cells("LEYENDAADICIONAL").Value.ToString
                ' These boxes are checked only for "S", or "s" under Option Compare Text. A null
                ' or "N" leaves them unchecked, the reverse of the activities form, where only "N"
                ' unchecks.
                Me.chkImprime.Checked = (Me.dgBase.CurrentRow.Cells("IMPRIME").Value.ToString = "S")
                Me.chkAfipValida.Checked = (Me.dgBase.CurrentRow.Cells("AFIP_VALIDA").Value.ToString = "S")
                Me.chkActivo.Checked = (Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "S")
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the current row by its id, then reloads from the first row.
    ''' </summary>
    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' An empty grid has no current row to delete.
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Dim frmdlg As New frmDialogo
            ' The row is deleted only when the user answers OK.
            If frmdlg.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then

                Me.NetBDStr = New NetComponentes.NetBDStr
                ' This method opens the connection itself before the delete.
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDStr.fcnLimpiarListas()
                ' The delete filters on the id alone, with no AUD_FEC_MODIF comparison.
                Me.NetBDStr.pdmBDSetWhere("ID_TIPOCOMPROBANTE", " = ", Me.dgBase.CurrentRow.Cells("ID_TIPOCOMPROBANTE").Value)
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("TIPOSCOMPROBANTES"), Me.NetBDStr)
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                ' The deleted row's index may be gone, so the reload starts at the first row.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If

            ' The dialog is disposed whichever answer was given.
            frmdlg.Dispose()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saving is done by the btnGuardar_Click override below; this member has no body.
    ''' </summary>
    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' The detail is loaded only when the edit tab becomes active.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Saves in one transaction: an added or duplicated row is inserted; an edited one is updated
    ''' only while its AUD_FEC_MODIF still equals the value loaded into the grid.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Writes every field of the edit tab, inserting or updating in one transaction, then
        ' reloads on success.
        Try
            ' Required fields are checked before any connection or transaction is opened.
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The current row index is kept so the reload can select the same row again; it is 0
            ' with an empty grid.
            If dgBase.RowCount = 0 Then
                oBookMark = 0
            Else
                oBookMark = dgBase.CurrentRow.Index
            End If

            ' A new builder, so no search clauses leak into the insert or update.
            NetBDStr = New NetComponentes.NetBDStr

            NetBDAdaptador.pdmConectar()
            ' The transaction begins before the values are gathered, so any write below can still
            ' be rolled back.
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("DESCRIPCION", txtDescripcion.Text.Trim)
            NetBDStr.pdmBDSetValue("TITULO", txtTitulo.Text.Trim)
            NetBDStr.pdmBDSetValue("ID_TIPO", boxTipos.SelectedValue)
            NetBDStr.pdmBDSetValue("ID_PUESTO", boxPuestos.SelectedValue)
            NetBDStr.pdmBDSetValue("LETRA", boxLetras.SelectedValue)
            NetBDStr.pdmBDSetValue("ID_AFIPTIPOCOMPROBANTE", boxAfipTiposComprobantes.SelectedValue)
            ' Whatever value the annulling combo holds is written, including that of its "NINGUNO"
            ' entry.
            NetBDStr.pdmBDSetValue("ID_TIPOCOMPROBANTE_ANULA", boxTiposComprobantesAnula.SelectedValue)
            NetBDStr.pdmBDSetValue("COE_CAJA", numCoeCaja.Value)
            NetBDStr.pdmBDSetValue("COE_CTACTE", numCoeCtaCte.Value)
            NetBDStr.pdmBDSetValue("CAN_COPIAS", numCanCopias.Value)
            NetBDStr.pdmBDSetValue("PLAZO_ANULACION", numPlazoAnulacion.Value)
            NetBDStr.pdmBDSetValue("IMP_MAXIMO", numImpMaximo.Value)
            NetBDStr.pdmBDSetValue("NRO_ULTIMOEMITIDO", numNroUltimoEmitido.Value)
            NetBDStr.pdmBDSetValue("SUBDIARIO", txtSubdiario.Text.Trim)
            NetBDStr.pdmBDSetValue("ARCHIVO_PLANTILLA", txtArchivoPlantilla.Text.Trim)
            NetBDStr.pdmBDSetValue("LEYENDAADICIONAL", txtLeyendaAdicional.Text.Trim)
            ' Stored as "S" or "N", the same values that pdmDetalle compares when it fills the
            ' check boxes.
            NetBDStr.pdmBDSetValue("IMPRIME", IIf(chkImprime.Checked, "S", "N"))
            NetBDStr.pdmBDSetValue("AFIP_VALIDA", IIf(chkAfipValida.Checked, "S", "N"))
            NetBDStr.pdmBDSetValue("ACTIVO", IIf(chkActivo.Checked, "S", "N"))
            ' Both branches write a fresh AUD_FEC_MODIF, so each insert or update gives the next
            ' update a new stamp to compare.
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

            Dim lResult As Long
            ' A duplicated row is inserted like a new one. ID_TIPOCOMPROBANTE is not set in either
            ' branch.
            If oInsertaFila = True Or oDuplicaFila = True Then
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("TIPOSCOMPROBANTES"), NetBDStr)
            Else
                ' Only the id and the AUD_FEC_MODIF read by the search are matched. A save by
                ' another user after the search changes the stamp, so no row matches and lResult
                ' is 0.
                NetBDStr.pdmBDSetWhere("ID_TIPOCOMPROBANTE", " = ", Me.dgBase.CurrentRow.Cells("ID_TIPOCOMPROBANTE").Value)
                NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("TIPOSCOMPROBANTES"), NetBDStr)
            End If

            ' Above zero the change is committed; zero rolls it back and reports that another user
            ' changed the row.
            If lResult > 0 Then
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                ' The base handler runs only after a commit, and then the reload reselects the row
                ' kept in oBookMark.
                MyBase.btnGuardar_Click(sender, e)
                pdmCargarDatos()
            Else
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()

                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' Rolls back on any exception thrown in the Try block.
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' The connection is closed on every path through the method.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    ''' <summary>
    ''' Goes straight to pdmEliminar, which asks for confirmation first.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Me.pdmEliminar()
    End Sub

    ''' <summary>
    ''' Exports the table filled by the last search; no new query is run.
    ''' </summary>
    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click

        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_tipocomprobante")
        listaCabecera.Add("descripcion")
        ' "tipo" and "puesto" are the aliases given to the joined descriptions in the select.
        listaCabecera.Add("tipo")
        listaCabecera.Add("puesto")
        listaCabecera.Add("letra")

        Try
            ' The file name comes from objParametros for TIPOSCOMPROBANTES, and errors are shown
            ' without closing the form.
            objExportarPDF.pdmExportarPDF("REPORTE DE TIPOS DE COMPROBANTES", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("TIPOSCOMPROBANTES"), Me.dsFormComprobantes.Tables("TIPOSCOMPROBANTES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
