Option Compare Text

Imports NetComponentes

''' <summary>
''' Code part of the case-file screen: constructor, Load, the IAbm members, pdmCargarDatos (which
''' the save in frmExpedientes.2.vb calls) and the handlers of the tab buttons. Each tab's dialog
''' writes its rows, flagged "A", "M" or "B", into dsFormExpedientes; the save writes them.
''' </summary>
Partial Public Class frmExpedientes
    Implements IAbm

    ''' <summary>
    ''' The concept list that tbagregarconcepto drops down.
    ''' </summary>
    Friend mnuConceptos As ContextMenuStrip

#Region "Constructor y Load"

    ''' <summary>
    ''' Builds the helper objects that Load and the handlers use, fills the search-field list, and
    ''' wires the search, filter, grid and tab events. The wiring is done here, so it happens once
    ''' per form instance.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Load sets this same title again. Until a case is selected, the title ends in a bare
        ' slash.
        Me.Text = "Expedientes / "

        ' The helper objects are form-level fields shared by every handler below. They must exist
        ' before Load fills the combos with them.
        objParametros = New cseParametros
        objExpedientes = New cseExpedientes
        objTiposProcesos = New cseTiposProcesos
        objConceptos = New cseConceptos
        objUsuarios = New cseUsuarios
        objFunciones = New NetComponentes.NetFunciones
        dsetEstadosExpedientes = New dsEstadosExpedientes

        ' Campos de búsqueda: el nombre lleva la tabla porque la consulta une varias tablas.
        txtBuscar.StringList.Add("EXPEDIENTES.AUTOS|Autos")
        ' Each entry is "column|label": the search box shows the label, and the column part goes
        ' to fcnStrBuscarExpedientes as txtBuscar.CodigoABuscar.
        txtBuscar.StringList.Add("EXPEDIENTES.ID_EXPEDIENTE|Número")
        txtBuscar.StringList.Add("ESTADOSEXPEDIENTES.DESCRIPCION|Estado")
        txtBuscar.StringList.Add("TIPOSPROCESOS.DESCRIPCION|Proceso")
        txtBuscar.StringList.Add("ACCUSUARIOS.NOMBRE_APELLIDO|Usuario")

        ' A plain search click reloads using the filter button's current state. A checked filter
        ' button therefore reruns the last filter rather than the typed text.
        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click
        ' The filter button toggles itself (AutoCheckOnClick) before this runs.
        AddHandler txtBuscar.oButtonFiltro.Click, AddressOf oButtonFiltro_Click
        ' A click on the results grid updates the title and the permission-driven buttons for that
        ' row.
        AddHandler dgBase.Click, AddressOf odgBase_Click
        ' Tab changes only load the detail when the edit tab is shown; see
        ' tabResultado_SelectedIndex.
        AddHandler tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex

    End Sub

    ''' <summary>
    ''' Runs once when the form opens: permissions, combos and the state list, then an empty binding
    ''' of the grids. Any failure is shown in a dialog and the form still opens.
    ''' </summary>
    Private Sub frmExpedientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Resets the title set in the constructor, in case something changed it in between.
            Me.Text = "Expedientes / "

            'Parametros para permisos
            btnAgregar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
            ' All five buttons share one process name, so a single permission decides add,
            ' duplicate, edit, delete and report.
            btnDuplicar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
            btnEditar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
            btnEliminar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
            ' The buttons get their process name before BuscarAcceso runs for the connected user.
            btnReporte.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM

            ' The result of this call is what btnEliminar.Bloqueado reflects in btnEliminar_Click.
            NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

            ' The dialogs read their lists through this adapter, so it stays connected.
            NetBDAdaptador.pdmConectar()

            'Combos
            objParametros.pdmCargarCombo(boxTiposExpedientes, dsFormParametros.Tables("tiposexpedientes"), "descripcion", "id_tipoexpediente")
            ' The assignment combo lists users from fcnUsuarios. Its value is id_usuario, which is
            ' what pdmDetalle assigns from the case's ID_USUARIO.
            objParametros.pdmCargarCombo(boxAsignacion, objUsuarios.fcnUsuarios(NetBDAdaptador).Tables("accusuarios_bsq"), "nombre_apellido", "id_usuario")

            ' Builds a plain SELECT of four columns over ESTADOSEXPEDIENTES through a fresh
            ' NetBDStr, with its lists emptied first.
            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_ESTADO")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("ACTIVO")
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            ' Cleared before the select, so reopening or reloading does not duplicate the states
            ' in the combo.
            dsetEstadosExpedientes.Tables("ESTADOSEXPEDIENTES_BSQ").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("ESTADOSEXPEDIENTES"), NetBDStr, dsetEstadosExpedientes.Tables("ESTADOSEXPEDIENTES_BSQ"))
            ' The state combo shows DESCRIPCION and keeps ID_ESTADO as its value, matching the
            ' case column pdmDetalle copies.
            objParametros.pdmCargarCombo(boxEstadosExpedientes, dsetEstadosExpedientes.Tables("estadosexpedientes_bsq"), "descripcion", "id_estado")

            ' The process combo is a tree grouped by descripciongrupo, with id_tipoproceso as the
            ' value.
            objParametros.pdmCargarComboTree(boxTiposProcesos, objTiposProcesos.fcnCargarTiposProcesos(NetBDAdaptador).Tables("TIPOSPROCESOS_BSQ"), "descripcion", "id_tipoproceso", "descripciongrupo")

            ' Binds every grid to its table, so the column setup finds its columns.
            objExpedientes.pdmColumnasLimpiar()
            ' Sets the menu options before any search has loaded rows.
            pdmInhabilitarHabilitarOpcionesMenu()

        Catch ex As Exception
            ' A failure anywhere above stops the rest of Load, so later combos may stay empty.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

#Region "Métodos de la interface IAbm"

    ''' <summary>
    ''' IAbm entry point for the search button, shared with the other IAbm screens.
    ''' </summary>
    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        ' Passes the filter toggle state, so the same button serves both the text search and the
        ' saved filter.
        pdmCargarDatos(txtBuscar.oButtonFiltro.Checked)
    End Sub

    ''' <summary>
    ''' Guards against an empty grid or no current row, since the cells are read by name.
    ''' </summary>
    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If dgBase.RowCount > 0 AndAlso dgBase.CurrentRow IsNot Nothing Then
            ' The title shows the AUTOS of the selected case, for example "Expedientes / "
            ' followed by its autos text.
            Me.Text = "Expedientes / " & dgBase.CurrentRow.Cells("AUTOS").Value.ToString
            ' Edit and delete need an access row for the connected user.
            objExpedientes.subDesactivarPorAcceso(dgBase.CurrentRow.Cells("ACCESO").Value, Me)
        End If
    End Sub

    ''' <summary>
    ''' The parameterless IAbm form defers to the overload with the filter toggle state.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        pdmCargarDatos(txtBuscar.oButtonFiltro.Checked)
    End Sub

    ''' <summary>
    ''' Searches the cases. With UsaFiltro the conditions are the rows frmExpedientesFiltros left in
    ''' the "filtro" table; otherwise the chosen search field LIKE the typed text.
    ''' </summary>
    Public Sub pdmCargarDatos(ByVal UsaFiltro As Boolean)
        ' Any failure in the search, binding or column setup is caught here and shown in a dialog.
        Try
            ' A text search needs a chosen search field. The filter path does not, because its
            ' conditions come from the "filtro" table.
            If UsaFiltro = False And txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The SQL comes from fcnStrBuscarExpedientes, built from either the filter rows or the
            ' chosen field and the typed text.
            strSQL = objExpedientes.fcnStrBuscarExpedientes(UsaFiltro, txtBuscar.CodigoABuscar, txtBuscar.oTextBox.Text)

            ' A fresh, empty NetBDStr is passed along with the ready SQL string.
            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()

            ' Clears the case and every child table, so no rows of an earlier case remain.
            objExpedientes.pdmColumnasLimpiar()
            ' Fills EXPEDIENTES in dsFormExpedientes, the same table the reports and labels below
            ' read.
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsFormExpedientes.Tables("EXPEDIENTES"))

            ' Rebinding makes the grid show the freshly filled rows.
            dgBase.DataSource = dsFormExpedientes.Tables("EXPEDIENTES")

            ' Menu options are refreshed after the rows are known.
            pdmInhabilitarHabilitarOpcionesMenu()

            ' Restores the selection to row oBookMark when it still exists. For example, a
            ' bookmark of 5 with 3 rows falls to the Else branch and the title is reset.
            ' pdmEliminar sets it to 0, so after a delete the first row is selected.
            If dgBase.RowCount > 0 And oBookMark <= (dgBase.RowCount - 1) Then
                dgBase.Rows(oBookMark).Selected = True
                ' Setting CurrentCell moves the grid's current row, which pdmDetalle and
                ' odgBase_Click read.
                dgBase.CurrentCell = dgBase.Rows(oBookMark).Cells("ID_EXPEDIENTE")
            Else
                ' With no row to select, no case name is shown.
                Me.Text = "Expedientes / "
            End If

            ' After a reload the form is back in view mode.
            oInsertaFila = False
            ' Clears the duplicate and edit modes together with the insert mode, so pdmDetalle no
            ' longer takes the insert branch.
            oDuplicaFila = False
            oEditaFila = False

            ' Going to the results tab does not trigger pdmDetalle, which only runs for tbEdicion.
            tabResultado.SelectedTab = tbResultado

            ' Applies the grid column setup after the data is bound, because the setup finds the
            ' columns by name.
            objExpedientes.pdmDataGridColumnas(Me)

            ' Called directly so that the title and the access-based buttons match the row
            ' selected above, without waiting for a user click.
            odgBase_Click(dgBase, EventArgs.Empty)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current case into the Datos and Ubicación controls and loads its child tables.
    ''' While a new case is being added it only empties the child tables.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        ' Reads cells by column name, so any missing column ends up in the Catch and is shown as
        ' an error.
        Try
            ' While adding a case there is no saved row to copy, so only the child tables and the
            ' total are emptied.
            If oInsertaFila Then
                pdmLimpiarDetalle()
                Exit Sub
            End If
            ' Nothing to show without a current case; the controls keep their previous values.
            If dgBase.RowCount = 0 OrElse dgBase.CurrentRow Is Nothing Then Exit Sub

            With dgBase.CurrentRow
                txtAutos.Text = .Cells("AUTOS").Value.ToString
                ' A DBNull date is skipped, leaving the picker with whatever value it held before.
                If .Cells("FECHA_INICIO").Value IsNot DBNull.Value Then timeFechaInicio.Value = .Cells("FECHA_INICIO").Value
                If .Cells("FECHA_FIN").Value IsNot DBNull.Value Then timeFechaFin.Value = .Cells("FECHA_FIN").Value
                ' The combos select by value. An id missing from a combo's list leaves that combo
                ' without a matching item.
                boxAsignacion.SelectedValue = .Cells("ID_USUARIO").Value
                boxTiposExpedientes.SelectedValue = .Cells("ID_TIPOEXPEDIENTE").Value
                boxTiposProcesos.SelectedValue = .Cells("ID_TIPOPROCESO").Value
                boxEstadosExpedientes.SelectedValue = .Cells("ID_ESTADO").Value
                ' ToString turns a DBNull text field into an empty string.
                txtObservaciones.Text = .Cells("OBSERVACIONES").Value.ToString
                txtSeccion.Text = .Cells("SECCION").Value.ToString
                txtNumero.Text = .Cells("NUMERO").Value.ToString
                txtFichero.Text = .Cells("FICHERO").Value.ToString
                txtCarpeta.Text = .Cells("CARPETA").Value.ToString
                ' OBSUBICACION and the four fields above belong to the Ubicación part, read from
                ' the same case row.
                txtObsUbicacion.Text = .Cells("OBSUBICACION").Value.ToString
            End With

            ' Loads the child tables of the current case, which the tab grids and the total below
            ' depend on.
            objExpedientes.pdmListas()
            ' Column setup again, now that the child grids have data.
            objExpedientes.pdmDataGridColumnas(Me)
            ' Recomputes the per-group totals from the freshly loaded concepts.
            pdmTotalesConceptos()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected case with all its rows, and the agenda events of its filings and
    ''' evidence dates, in one transaction.
    ''' </summary>
    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        ' Declared outside the Try so the id can be read anywhere in the method.
        Dim oIdExpediente As Integer
        Try
            ' Without a current case there is nothing to delete and no question is asked.
            If dgBase.RowCount = 0 OrElse dgBase.CurrentRow Is Nothing Then Exit Sub

            Dim frmdlg As New frmDialogo
            ' Any answer other than OK ends the method before anything is touched.
            If frmdlg.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El expediente y todos sus datos se eliminarán. El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) <> Windows.Forms.DialogResult.OK Then
                frmdlg.Dispose()
                Exit Sub
            End If
            frmdlg.Dispose()

            ' The id is taken before the reload, because pdmCargarDatos replaces the grid's rows.
            oIdExpediente = objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
            ' After the reload the first row is selected, since the deleted row's position no
            ' longer exists.
            oBookMark = 0

            ' The child tables give the evidence and event ids to delete.
            objExpedientes.pdmListas()

            ' One NetBDStr is reused for every delete, with its lists emptied before each.
            NetBDStr = New NetComponentes.NetBDStr
            NetBDAdaptador.pdmConectar()
            ' Every delete from here on joins one transaction, committed or rolled back below.
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            ' Agenda events are deleted first, through the ID_EVENTO of each evidence date and
            ' each filing.
            For Each oFila As DataRow In dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Rows
                pdmEliminarEvento(oFila("ID_EVENTO"))
            Next
            For Each oFila As DataRow In dsFormExpedientes.Tables("ACTUACIONES").Rows
                pdmEliminarEvento(oFila("ID_EVENTO"))
            Next
            ' The evidence dates are keyed by ID_EXPEDIENTEPRUEBA rather than by case, so they are
            ' deleted per evidence row, before EXPEDIENTESPRUEBAS itself.
            For Each oFila As DataRow In dsFormExpedientes.Tables("PRUEBAS").Rows
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPRUEBA", " = ", oFila("ID_EXPEDIENTEPRUEBA"))
                NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESPRUEBASFECHAS"), NetBDStr)
            Next

            ' These twelve tables hold ID_EXPEDIENTE and are emptied for the case before its
            ' EXPEDIENTES row is deleted.
            For Each oTabla As String In New String() {"EXPEDIENTESPRUEBAS", "EXPEDIENTESDOMICILIOS", "EXPEDIENTESPARTES", _
                                                       "EXPEDIENTESACTUACIONES", "EXPEDIENTESRADICACIONES", "EXPEDIENTESACCESOS", _
                                                       "EXPEDIENTESETIQUETAS", "EXPEDIENTESADJUNTOS", "EXPEDIENTESADJUNTOSBLOB", _
                                                       "EXPEDIENTESCONCEPTOS", "EXPEDIENTESTAREAS", "EXPEDIENTESUBICACION"}
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIdExpediente)
                NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql(oTabla), NetBDStr)
            Next

            ' As in the update, the case row must not have changed since the search.
            NetBDStr.fcnLimpiarListas()
            ' Matching AUD_FEC_MODIF as read by the search means a case changed by another user
            ' since then deletes zero rows.
            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIdExpediente)
            NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
            ' Only when the case row itself was deleted is everything committed.
            If NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTES"), NetBDStr) > 0 Then
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                ' Reloads the list with the current filter toggle, so the deleted case disappears.
                pdmCargarDatos(txtBuscar.oButtonFiltro.Checked)
            Else
                ' Rolling back restores every child and event row deleted above, so nothing is
                ' half deleted.
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                frmDialogo.Mostrar("Cambios rechazados", _
                                   "Cambios rechazados por ser asincronicos", _
                                   "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", _
                                   "Refresque la busqueda y vuelva a realizar las modificaciones.", _
                                   frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' The rollback is attempted and any failure of it is ignored, so the original error is
            ' still shown.
            Try
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            Catch
            End Try
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one agenda event of the case, inside the caller's transaction.
    ''' </summary>
    Private Sub pdmEliminarEvento(ByVal oIdEvento As Object)
        ' Rows with no linked event are skipped. For example, a filing with DBNull ID_EVENTO
        ' deletes nothing.
        If oIdEvento Is DBNull.Value OrElse oIdEvento Is Nothing Then Exit Sub
        ' The shared NetBDStr is emptied so no condition from the previous delete is carried over.
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetWhere("ID_EVENTO", " = ", oIdEvento)
        NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EVENTOS"), NetBDStr)
    End Sub

    ''' <summary>
    ''' Saving is btnGuardar_Click in frmExpedientes.2.vb.
    ''' </summary>
    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    ''' <summary>
    ''' Runs on every tab change of tabResultado.
    ''' </summary>
    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' The detail is loaded only when the edit tab is shown, so switching to other tabs costs
        ' no queries.
        If tabResultado.SelectedTab Is tbEdicion Then
            pdmDetalle()
        End If
    End Sub

#End Region

#Region "Métodos privados"

    ''' <summary>
    ''' Empties the child tables, not EXPEDIENTES, so a new case starts without rows.
    ''' </summary>
    Private Sub pdmLimpiarDetalle()
        ' Thirteen in-memory tables are cleared. Nothing is deleted in the database.
        For Each oTabla As String In New String() {"ETIQUETAS", "DOMICILIOS", "PARTES", "ACCESOS", "RADICACIONES", "ACTUACIONES", _
                                                   "EXPEDIENTESPRUEBASFECHAS", "PRUEBAS", "EXPEDIENTESADJUNTOS", "EXPEDIENTESCONCEPTOS", _
                                                   "EXPEDIENTESCONCEPTOSTOTALES", "EXPEDIENTESTAREAS", "EXPEDIENTESADJUNTOSBLOB"}
            dsFormExpedientes.Tables(oTabla).Clear()
        Next
        ' Rebinding the evidence tree makes it show the now empty PRUEBAS table.
        devPruebas.DataSource = dsFormExpedientes.Tables("PRUEBAS")
        ' The total label is reset directly, since pdmTotalesConceptos is not called on this path.
        lblTotal.Text = "0"
    End Sub

    ''' <summary>
    ''' Totals per group of the pending ("P") billing concepts, and the overall total.
    ''' </summary>
    Private Sub pdmTotalesConceptos()
        ' EXPEDIENTESCONCEPTOSTOTALES is rebuilt from scratch on each call.
        Dim oTotales As DataTable = dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOSTOTALES")
        oTotales.Clear()
        For Each oFila As DataRow In dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS").Rows
            ' Only pending rows not marked for deletion count. For example, a row with ESTADO "P"
            ' and ABM "B" is left out.
            If oFila("ESTADO").ToString = "P" And oFila("ABM").ToString <> "B" Then
                ' Apostrophes are doubled for the Select expression, so a group named "Court's
                ' fees" becomes GRUPO = 'Court''s fees'.
                Dim oGrupo As DataRow = oTotales.Select("GRUPO = '" & Replace(oFila("GRUPO").ToString, "'", "''") & "'").FirstOrDefault
                ' The first pending concept of a group creates its totals row, starting at 0.
                If oGrupo Is Nothing Then
                    oGrupo = oTotales.NewRow
                    oGrupo("GRUPO") = oFila("GRUPO").ToString
                    oGrupo("TOTAL") = 0
                    oTotales.Rows.Add(oGrupo)
                End If
                ' Adds the row's net-with-tax amount. For example, two pending rows of one group
                ' at 121 and 60.5 give a TOTAL of 181.5.
                oGrupo("TOTAL") = CDec(oGrupo("TOTAL")) + CDec(oFila("IMP_NETOCONIVAXCANTIDAD"))
            End If
        Next
        ' The totals table only feeds the display, so its rows are accepted at once.
        oTotales.AcceptChanges()
        ' The overall total comes from fcnTotal over the concepts grid, not from the group totals
        ' above.
        oTotal = objConceptos.fcnTotal(dgConceptos)
        lblTotal.Text = oTotal.ToString
    End Sub

    ''' <summary>
    ''' Opens an add/edit dialog of a tab. Adding appends at the end of oTabla; editing passes the
    ''' grid's current row with its flag ("A" stays "A", anything else becomes "M").
    ''' </summary>
    Private Function fcnAbrirDialogo(ByVal oForm As frmVALVONIABase, ByVal oDataGrid As DataGridView, ByVal oTabla As DataTable, ByVal oInserta As Boolean) As Boolean
        ' Editing needs a current row, adding does not. This is the only case that returns False.
        If Not oInserta AndAlso (oDataGrid.RowCount = 0 OrElse oDataGrid.CurrentRow Is Nothing) Then Return False
        oForm.oInsertaFila = oInserta
        If oInserta Then
            ' A new row is always "A", whatever the grid holds.
            oForm.oABM = "A"
            ' The new row's index is the current row count. For example, a table with 3 rows gives
            ' oIndice 3, where the row will be appended.
            oForm.oIndice = oTabla.Rows.Count
        Else
            ' Goes through DataBoundItem, so the DataRow is correct even when the grid is sorted
            ' or filtered.
            oForm.row = CType(oDataGrid.CurrentRow.DataBoundItem, DataRowView).Row
            oForm.oABM = objParametros.fcnDevolverLetraABM(oForm.row("ABM").ToString)
            ' The index is the row's position in the table, not in the grid, so sorting does not
            ' shift it.
            oForm.oIndice = oTabla.Rows.IndexOf(oForm.row)
        End If
        ' The dialog is modal and changes the shared tables directly.
        oForm.ShowDialog()
        ' Disposed after use. This applies both to new instances and to the default instances some
        ' callers pass.
        oForm.Dispose()
        ' Column setup again, since rows may have been added or edited.
        objExpedientes.pdmDataGridColumnas(Me)
        Return True
    End Function

    ''' <summary>
    ''' Marks the grid's current row "B" for the save to delete; a row added since the last save
    ''' is just removed.
    ''' </summary>
    Private Sub pdmEliminarFila(ByVal oDataGrid As DataGridView, ByVal oTabla As DataTable)
        ' Does nothing when the grid has no current row.
        If oDataGrid.RowCount = 0 OrElse oDataGrid.CurrentRow Is Nothing Then Exit Sub
        Dim oFila As DataRow = CType(oDataGrid.CurrentRow.DataBoundItem, DataRowView).Row
        ' A row never saved has nothing in the database, so it is removed outright instead of
        ' being flagged.
        If oFila("ABM").ToString = "A" Then
            oTabla.Rows.Remove(oFila)
        Else
            oFila("ABM") = "B"
        End If
        ' AcceptChanges leaves the row state Unchanged, so only the ABM column records what the
        ' save must do.
        oTabla.AcceptChanges()
    End Sub

    Private Function fcnIdExpediente() As Integer
        ' Reads ID_EXPEDIENTE from the current row of the results grid through fcnDevolverID.
        Return objParametros.fcnDevolverID(dgBase, "ID_EXPEDIENTE")
    End Function

    ''' <summary>
    ''' The title lines of the case reports.
    ''' </summary>
    Private Function fcnTituloExpediente() As List(Of String)
        Dim olstTitulo As New List(Of String)
        ' For example, case 42 gives "EXPEDIENTE Nº 42".
        olstTitulo.Add("EXPEDIENTE Nº " & fcnIdExpediente().ToString)
        olstTitulo.Add("AUTOS: " & txtAutos.Text.Trim)
        ' Uses the combos' displayed texts, so the title shows the descriptions rather than the
        ' ids.
        olstTitulo.Add("TIPO: " & boxTiposExpedientes.Text & "  -  ESTADO: " & boxEstadosExpedientes.Text)
        Return olstTitulo
    End Function

    ''' <summary>
    ''' The evidence selected in devPruebas. Late bound: AdvTree's SelectedNode and the node's
    ''' DataKey (the ValueMember, ID_EXPEDIENTEPRUEBA) are not in the referenced surface.
    ''' </summary>
    Private Function fcnPruebaSeleccionada() As DataRow
        ' Typed as Object so the node members resolve at run time.
        Dim oArbol As Object = devPruebas
        Dim oNodo As Object = oArbol.SelectedNode
        ' No selection, or a node with no key, gives Nothing. The callers then do nothing.
        If oNodo Is Nothing OrElse oNodo.DataKey Is Nothing Then Return Nothing
        ' Returns the matching PRUEBAS row, or Nothing when the key is not in the table.
        Return dsFormExpedientes.Tables("PRUEBAS").Select("ID_EXPEDIENTEPRUEBA = " & CInt(oNodo.DataKey)).FirstOrDefault
    End Function

    ''' <summary>
    ''' Opens the evidence dialog for a new row, or for the row selected in devPruebas.
    ''' </summary>
    Private Sub pdmAbrirPrueba(ByVal oInserta As Boolean)
        If oInserta Then
            ' Adding works on the default instance and sets its index to the next row position, as
            ' fcnAbrirDialogo does.
            frmExpedientesPruebas.oInsertaFila = True
            frmExpedientesPruebas.oABM = "A"
            frmExpedientesPruebas.oIndice = dsFormExpedientes.Tables("PRUEBAS").Rows.Count
        Else
            ' Editing needs a selected evidence row. Without one the dialog is not opened.
            Dim oFila As DataRow = fcnPruebaSeleccionada()
            If oFila Is Nothing Then Exit Sub
            frmExpedientesPruebas.oInsertaFila = False
            frmExpedientesPruebas.row = oFila
            frmExpedientesPruebas.oABM = objParametros.fcnDevolverLetraABM(oFila("ABM").ToString)
        End If
        ' frmExpedientesPruebasFechas reads the default instance, so it is used and then disposed
        ' for the next opening to start clean.
        frmExpedientesPruebas.ShowDialog()
        frmExpedientesPruebas.Dispose()
        ' Rebinding refreshes the tree with whatever the dialog added or changed.
        devPruebas.DataSource = dsFormExpedientes.Tables("PRUEBAS")
    End Sub

#End Region

#Region "Búsqueda y filtros"

    Private Sub oButtonFiltro_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Checked already reflects the new state when this runs.
        If txtBuscar.oButtonFiltro.Checked Then
            ' The dialog fills "filtro" and clicks txtBuscar.oButton.
            Dim frm As New frmExpedientesFiltros
            frm.ShowDialog()
            frm.Dispose()
        Else
            ' Unchecking the filter goes back to the text search with the chosen field.
            pdmCargarDatos(False)
        End If
    End Sub

    ''' <summary>
    ''' The cases assigned to the connected user, through the filter table.
    ''' </summary>
    Private Sub btnMisExpedientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMisExpedientes.Click
        Dim oFila As DataRow
        ' Any earlier filter rows are replaced by this single condition.
        dsFormExpedientes.Tables("filtro").Clear()
        oFila = dsFormExpedientes.Tables("filtro").NewRow
        oFila("nombre_campo") = "EXPEDIENTES.ID_USUARIO"
        ' The connected user's id, stored as text and typed "INTEGER" for the SQL builder.
        oFila("valor_campo") = tblTablasInternas.oIdUsuarioConectado.ToString
        oFila("tipo_campo") = "INTEGER"
        dsFormExpedientes.Tables("filtro").Rows.Add(oFila)
        dsFormExpedientes.Tables("filtro").AcceptChanges()
        ' Passes True regardless of the filter toggle, so the "filtro" table is used for this
        ' search.
        pdmCargarDatos(True)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' A locked button does nothing, even though its click still arrives.
        If btnEliminar.Bloqueado Then Exit Sub
        pdmEliminar()
    End Sub

#End Region

#Region "Datos: radicaciones y reportes"

    Private Sub tbagregaroficina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbagregaroficina.Click
        ' Each click uses a new dialog instance, which fcnAbrirDialogo disposes afterwards.
        fcnAbrirDialogo(New frmExpedientesOficinasJudiciales, dgRadicaciones, dsFormExpedientes.Tables("RADICACIONES"), True)
    End Sub

    Private Sub tbeditaroficina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeditaroficina.Click
        fcnAbrirDialogo(New frmExpedientesOficinasJudiciales, dgRadicaciones, dsFormExpedientes.Tables("RADICACIONES"), False)
    End Sub

    Private Sub tbeliminaroficina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeliminaroficina.Click
        ' Court offices follow the common rule: unsaved rows are removed, saved rows are flagged
        ' "B".
        pdmEliminarFila(dgRadicaciones, dsFormExpedientes.Tables("RADICACIONES"))
    End Sub

    Private Sub tsbResumen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbResumen.Click
        Try
            objExportarPDF = New cseExportarPDF
            ' The summary report takes the whole dataset plus the title lines of the current case.
            objExportarPDF.pdmExportarPDF("RESUMEN DE EXPEDIENTE", fcnTituloExpediente, objParametros.fcnNombreArchivoPDF("EXPEDIENTE"), dsFormExpedientes)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tsbFormularioVisita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFormularioVisita.Click
        Try
            objExportarPDF = New cseExportarPDF
            ' The visit form gets the same title lines and dataset, under its own file name.
            objExportarPDF.pdmFormularioVisitaPDF("FORMULARIO DE VISITA", fcnTituloExpediente, objParametros.fcnNombreArchivoPDF("VISITA"), dsFormExpedientes)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tsbFormularioDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFormularioDatos.Click
        Try
            objExportarPDF = New cseExportarPDF
            ' The personal data form follows the same pattern with the "DATOSPERSONALES" file
            ' name.
            objExportarPDF.pdmFormularioDatosPersonales("FORMULARIO DE DATOS PERSONALES", fcnTituloExpediente, objParametros.fcnNombreArchivoPDF("DATOSPERSONALES"), dsFormExpedientes)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tsbCaratula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCaratula.Click
        Try
            objImpresion = New cseImpresion
            ' The cover report receives the dataset and the results grid.
            objImpresion.pdmReporteCaratula(dsFormExpedientes, dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        ' The report column list, in print order. The names are columns of the EXPEDIENTES search
        ' result.
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_expediente")
        listaCabecera.Add("autos")
        listaCabecera.Add("tipoproceso")
        listaCabecera.Add("tipoexpediente")
        listaCabecera.Add("estado")
        listaCabecera.Add("nombre_apellido")
        Try
            objExportarPDF = New cseExportarPDF
            ' Exports only the EXPEDIENTES table, meaning the cases currently listed.
            objExportarPDF.pdmExportarPDF("REPORTE DE EXPEDIENTES", listaCabecera, objParametros.fcnNombreArchivoPDF("EXPEDIENTES"), dsFormExpedientes.Tables("EXPEDIENTES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnSaldos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaldos.Click
        Try
            objExportarPDF = New cseExportarPDF
            ' The balance report gets the whole dataset, without title lines.
            objExportarPDF.pdmExportarSaldosPDF("SALDOS DE EXPEDIENTES", objParametros.fcnNombreArchivoPDF("SALDOS"), dsFormExpedientes)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Case labels ("E") of the listed cases, 5 rows by 2 columns per A4 sheet.
    ''' </summary>
    Private Sub btnAvery5x2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvery5x2.Click
        Try
            objExportarPDF = New cseExportarPDF
            ' Labels for every row of the EXPEDIENTES table, meaning the cases currently listed,
            ' not just the selected one.
            objExportarPDF.pdmExportarEtiquetasPDF(objParametros.fcnNombreArchivoPDF("ETIQUETAS"), "E", 5, 2, 20, dsFormExpedientes.Tables("EXPEDIENTES"))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnAvery4x2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvery4x2.Click
        Try
            objExportarPDF = New cseExportarPDF
            ' Same as the 5x2 labels but with 4 rows per sheet.
            objExportarPDF.pdmExportarEtiquetasPDF(objParametros.fcnNombreArchivoPDF("ETIQUETAS"), "E", 4, 2, 20, dsFormExpedientes.Tables("EXPEDIENTES"))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

#Region "Actuaciones"

    Private Sub tbagregaractuacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbagregaractuacion.Click
        ' Filings use the default dialog instance, which fcnAbrirDialogo disposes after use.
        fcnAbrirDialogo(frmExpedientesActuaciones, dgActuaciones, dsFormExpedientes.Tables("ACTUACIONES"), True)
    End Sub

    Private Sub tbeditaractuacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeditaractuacion.Click
        fcnAbrirDialogo(frmExpedientesActuaciones, dgActuaciones, dsFormExpedientes.Tables("ACTUACIONES"), False)
    End Sub

    Private Sub tbeliminaractuacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeliminaractuacion.Click
        ' A saved filing is only flagged "B" here; it is deleted when the case is saved.
        pdmEliminarFila(dgActuaciones, dsFormExpedientes.Tables("ACTUACIONES"))
    End Sub

    ''' <summary>
    ''' Opens the filing's file: the chosen file while unsaved, else the copy in the case folder.
    ''' </summary>
    Private Sub tbarchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarchivo.Click
        Try
            ' Without a selected filing there is no file to open.
            If dgActuaciones.CurrentRow Is Nothing Then Exit Sub
            Dim oFila As DataRow = CType(dgActuaciones.CurrentRow.DataBoundItem, DataRowView).Row
            ' An unsaved filing still points at the file the user picked. A saved one is found in
            ' the case folder under PATH_ARCHIVO.
            If oFila("ABM").ToString = "A" Then
                oPath = oFila("PATH_ARCHIVO_ORIGINAL").ToString
            ElseIf oFila("PATH_ARCHIVO").ToString <> "" Then
                oPath = objParametros.fcnCarpetaExpediente(fcnIdExpediente()) & oFila("PATH_ARCHIVO").ToString
            Else
                ' A saved filing with no file leaves the path empty, and nothing is opened.
                oPath = ""
            End If
            If oPath <> "" Then NetFunciones.pdmEjecutarArchivo(oPath)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tbenviarmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbenviarmail.Click
        ' Uses the default instance and shows it modeless.
        Dim frm As frmEnviarMail = frmEnviarMail
        If dgActuaciones.CurrentRow IsNot Nothing Then
            ' With no filing selected, row is left as it was.
            frm.row = CType(dgActuaciones.CurrentRow.DataBoundItem, DataRowView).Row
        End If
        frm.oAutos = txtAutos.Text.Trim
        frm.Show()
    End Sub

#End Region

#Region "Partes y domicilios"

    Private Sub agregarparte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregarparte.Click
        ' Parties use a new dialog instance per click.
        fcnAbrirDialogo(New frmExpedientesPartes, dgPartes, dsFormExpedientes.Tables("PARTES"), True)
    End Sub

    Private Sub editarparte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editarparte.Click
        fcnAbrirDialogo(New frmExpedientesPartes, dgPartes, dsFormExpedientes.Tables("PARTES"), False)
    End Sub

    Private Sub eliminarparte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminarparte.Click
        ' The save deletes a party's addresses with it.
        pdmEliminarFila(dgPartes, dsFormExpedientes.Tables("PARTES"))
    End Sub

    Private Sub agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregar.Click
        ' A new address belongs to the selected party, so a party must be selected first.
        If dgPartes.CurrentRow Is Nothing Then Exit Sub
        fcnAbrirDialogo(New frmExpedientesDomicilios, dgDomicilios, dsFormExpedientes.Tables("DOMICILIOS"), True)
    End Sub

    Private Sub editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editar.Click
        ' Editing works on the current row of the addresses grid.
        fcnAbrirDialogo(New frmExpedientesDomicilios, dgDomicilios, dsFormExpedientes.Tables("DOMICILIOS"), False)
    End Sub

    ''' <summary>
    ''' The save deletes addresses only under a party flagged "M", so the party is flagged too.
    ''' </summary>
    Private Sub eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminar.Click
        ' Both grids need a current row, since the party is flagged after the address.
        If dgDomicilios.CurrentRow Is Nothing OrElse dgPartes.CurrentRow Is Nothing Then Exit Sub
        pdmEliminarFila(dgDomicilios, dsFormExpedientes.Tables("DOMICILIOS"))
        ' fcnDevolverLetraABM keeps "A" as "A" and turns anything else into "M", so a saved party
        ' becomes "M".
        dgPartes.CurrentRow.Cells("ABM").Value = objParametros.fcnDevolverLetraABM(dgPartes.CurrentRow.Cells("ABM").Value.ToString)
        ' Accepted so the party's row state stays Unchanged, like the other flagged rows.
        dsFormExpedientes.Tables("PARTES").AcceptChanges()
    End Sub

    ''' <summary>
    ''' Shows the selected address on a map.
    ''' </summary>
    Private Sub ubicacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ubicacion.Click
        Try
            ' Without a selected address there is nothing to locate.
            If dgDomicilios.CurrentRow Is Nothing Then Exit Sub
            Dim frm As New frmUbicacion
            With dgDomicilios.CurrentRow
                ' The four address parts are joined with commas and escaped as a whole. For
                ' example, "Calle 1, Ciudad" becomes "Calle%201%2C%20Ciudad" in the query.
                frm.wbrowser.Navigate("https://maps.google.com/maps?q=" & Uri.EscapeDataString(.Cells("DIRECCION").Value.ToString & ", " & _
                                      .Cells("LOCALIDAD").Value.ToString & ", " & .Cells("PROVINCIA").Value.ToString & ", " & .Cells("PAIS").Value.ToString))
            End With
            ' The map window is modeless, so several can be open at once.
            frm.Show()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

#Region "Pruebas"

    Private Sub tbagregarprueba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbagregarprueba.Click
        ' Evidence rows go through pdmAbrirPrueba, since they are shown in a tree rather than a
        ' grid.
        pdmAbrirPrueba(True)
    End Sub

    Private Sub tbeditarprueba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeditarprueba.Click
        ' Editing needs a node selected in devPruebas.
        pdmAbrirPrueba(False)
    End Sub

    Private Sub tbeliminarprueba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeliminarprueba.Click
        ' The row comes from the tree selection, not from a grid.
        Dim oFila As DataRow = fcnPruebaSeleccionada()
        If oFila Is Nothing Then Exit Sub
        ' An unsaved evidence row is simply removed from PRUEBAS.
        If oFila("ABM").ToString = "A" Then
            dsFormExpedientes.Tables("PRUEBAS").Rows.Remove(oFila)
        Else
            ' The save deletes the evidence row; its dates go with it in the database.
            oFila("ABM") = "B"
        End If
        ' Accepted so the flag lives only in ABM, as in pdmEliminarFila.
        dsFormExpedientes.Tables("PRUEBAS").AcceptChanges()
        ' Rebinding makes the tree reflect the removal or the flag.
        devPruebas.DataSource = dsFormExpedientes.Tables("PRUEBAS")
    End Sub

#End Region

#Region "Facturación"

    ''' <summary>
    ''' Lists the active concepts under the button; the chosen one becomes a new pending row that
    ''' frmExpedientesConceptosEdicion completes. A row the dialog did not save is removed.
    ''' </summary>
    Private Sub tbagregarconcepto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbagregarconcepto.Click
        ' A failing query is shown in a dialog and no menu appears.
        Try
            ' A new table per click, filled with the active concepts.
            Dim dtConceptos As New DataTable
            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            ' Ten columns are selected. The group and type descriptions come back aliased as GRUPO
            ' and TIPO, the names mnuConcepto_Click copies.
            NetBDStr.pdmBDSetValue("CONCEPTOS.ID_CONCEPTO")
            NetBDStr.pdmBDSetValue("CONCEPTOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("CONCEPTOS.ID_GRUPOCONCEPTO")
            NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOCONCEPTO")
            NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOMONEDA")
            NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOALICUOTA")
            NetBDStr.pdmBDSetValue("CONCEPTOS.IMP_UNITARIO")
            NetBDStr.pdmBDSetValue("GRUPOSCONCEPTOS.DESCRIPCION AS GRUPO")
            NetBDStr.pdmBDSetValue("TIPOSCONCEPTOS.DESCRIPCION AS TIPO")
            NetBDStr.pdmBDSetValue("TIPOSALICUOTAS.POR_ALICUOTA")
            ' The three join ids, joined tables and ON tables are given in matching order: one
            ' join per table, each against CONCEPTOS.
            NetBDStr.pdmBDSetJoin("ID_GRUPOCONCEPTO")
            NetBDStr.pdmBDSetJoin("ID_TIPOCONCEPTO")
            NetBDStr.pdmBDSetJoin("ID_TIPOALICUOTA")
            NetBDStr.pdmBDSetTablasJoin("GRUPOSCONCEPTOS")
            NetBDStr.pdmBDSetTablasJoin("TIPOSCONCEPTOS")
            NetBDStr.pdmBDSetTablasJoin("TIPOSALICUOTAS")
            NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
            NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
            NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
            ' Only concepts with ACTIVO "S" are offered.
            NetBDStr.pdmBDSetWhere("CONCEPTOS.ACTIVO", "=", "S")
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("CONCEPTOS"), NetBDStr, dtConceptos)

            ' The previous menu is disposed before a new one is built, so each click holds a
            ' single menu.
            If mnuConceptos IsNot Nothing Then mnuConceptos.Dispose()
            mnuConceptos = New ContextMenuStrip
            mnuConceptos.Name = "mnuConceptos"
            For Each oConcepto As DataRow In dtConceptos.Rows
                Dim oItem As ToolStripItem = mnuConceptos.Items.Add(oConcepto("DESCRIPCION").ToString)
                ' Each item keeps its concept row in Tag, which mnuConcepto_Click reads back.
                oItem.Tag = oConcepto
                AddHandler oItem.Click, AddressOf mnuConcepto_Click
            Next
            ' The menu opens right under the button, using the button's bounds inside
            ' bnFacturacion.
            mnuConceptos.Show(bnFacturacion, New Point(tbagregarconcepto.Bounds.Left, tbagregarconcepto.Bounds.Bottom))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub mnuConcepto_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The concept row stored in the clicked item's Tag.
        Dim oConcepto As DataRow = CType(CType(sender, ToolStripItem).Tag, DataRow)
        Dim oTabla As DataTable = dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS")
        Dim oFila As DataRow = oTabla.NewRow
        ' The new row gets an id in the range 9000000 to 9999999.
        oFila("ID_EXPEDIENTECONCEPTO") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
        ' Ties the new row to the case selected in the results grid.
        oFila("ID_EXPEDIENTE") = fcnIdExpediente()
        oFila("ID_CONCEPTO") = oConcepto("ID_CONCEPTO")
        oFila("ID_GRUPOCONCEPTO") = oConcepto("ID_GRUPOCONCEPTO")
        oFila("ID_TIPOCONCEPTO") = oConcepto("ID_TIPOCONCEPTO")
        oFila("ID_TIPOMONEDA") = oConcepto("ID_TIPOMONEDA")
        oFila("ID_TIPOALICUOTA") = oConcepto("ID_TIPOALICUOTA")
        oFila("DESCRIPCION") = oConcepto("DESCRIPCION")
        oFila("GRUPO") = oConcepto("GRUPO")
        oFila("TIPO") = oConcepto("TIPO")
        ' Quantity starts at 1 with no discount, so each per-quantity amount equals the unit
        ' amount.
        oFila("CANTIDAD") = 1
        ' A concept with no price or rate starts at 0, so the arithmetic below never meets DBNull.
        oFila("IMP_UNITARIO") = If(oConcepto("IMP_UNITARIO") Is DBNull.Value, 0D, oConcepto("IMP_UNITARIO"))
        oFila("POR_DESCUENTO") = 0
        oFila("IMP_DESCUENTO") = 0
        oFila("IMP_NETO") = oFila("IMP_UNITARIO")
        oFila("POR_ALICUOTA") = If(oConcepto("POR_ALICUOTA") Is DBNull.Value, 0D, oConcepto("POR_ALICUOTA"))
        oFila("IMP_NETOXCANTIDAD") = oFila("IMP_UNITARIO")
        oFila("IMP_DESCUENTOXCANTIDAD") = 0
        ' The tax is price × rate / 100. For example, a price of 100 at 21 gives 21.
        oFila("IMP_ALICUOTAXCANTIDAD") = CDec(oFila("IMP_UNITARIO")) * CDec(oFila("POR_ALICUOTA")) / 100
        ' The net with tax is price plus tax. For example, 100 + 21 = 121, the value that
        ' pdmTotalesConceptos sums.
        oFila("IMP_NETOCONIVAXCANTIDAD") = CDec(oFila("IMP_UNITARIO")) + CDec(oFila("IMP_ALICUOTAXCANTIDAD"))
        ' ESTADO "P" and a voucher id of 0 keep the row in the case's pending balance.
        oFila("ESTADO") = "P"
        ' Together with ESTADO "P", a voucher id of 0 keeps the row in the pending balance.
        oFila("ID_COMPROBANTEEMITIDO") = 0
        oTabla.Rows.Add(oFila)
        ' Accepted at once, so the row counts as an existing table row when the dialog edits it.
        oTabla.AcceptChanges()

        Dim frm As New frmExpedientesConceptosEdicion
        ' The row is already in the table, so the dialog edits it in place rather than appending,
        ' while oABM "A" still marks it for insertion.
        frm.oInsertaFila = False
        frm.oABM = "A"
        frm.row = oFila
        frm.ShowDialog()
        frm.Dispose()
        ' ABM is never set in this method, so DBNull there means the dialog did not save the row,
        ' and it is removed.
        If oFila("ABM") Is DBNull.Value Then
            oTabla.Rows.Remove(oFila)
            oTabla.AcceptChanges()
        End If
        ' Column setup again, then totals, so the grid and the totals show the final result.
        objExpedientes.pdmDataGridColumnas(Me)
        pdmTotalesConceptos()
    End Sub

    Private Sub tbeditarconcepto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeditarconcepto.Click
        ' Concepts are added only through the menu; editing goes through fcnAbrirDialogo.
        fcnAbrirDialogo(New frmExpedientesConceptosEdicion, dgConceptos, dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS"), False)
        ' Totals are recomputed even when no row was edited.
        pdmTotalesConceptos()
    End Sub

    Private Sub tbeliminarconcepto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeliminarconcepto.Click
        ' A concept flagged "B" drops out of the totals recomputed right after.
        pdmEliminarFila(dgConceptos, dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS"))
        pdmTotalesConceptos()
    End Sub

#End Region

#Region "Tareas"

    Private Function fcnAbrirTarea(ByVal oInserta As Boolean) As Boolean
        ' The task dialog gets the form's dataset before fcnAbrirDialogo sets the row and the
        ' flag.
        Dim frm As New frmTareasEdicion
        frm.odsForm = dsFormExpedientes
        ' Returns False only when editing without a current task.
        Return fcnAbrirDialogo(frm, dgTareas, dsFormExpedientes.Tables("EXPEDIENTESTAREAS"), oInserta)
    End Function

    Private Sub tbAgregarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAgregarTarea.Click
        ' Adds a task at the end of EXPEDIENTESTAREAS.
        fcnAbrirTarea(True)
    End Sub

    Private Sub tbEditarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditarTarea.Click
        ' Editing a task needs a current row in dgTareas.
        fcnAbrirTarea(False)
    End Sub

    Private Sub tbEliminarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEliminarTarea.Click
        ' Task rows follow the same removal and "B" flag rule as the other tabs.
        pdmEliminarFila(dgTareas, dsFormExpedientes.Tables("EXPEDIENTESTAREAS"))
    End Sub

    ''' <summary>
    ''' The task report of this case.
    ''' </summary>
    Private Sub tbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbImprimir.Click
        Dim frm As New frmExpedientesTareasFiltros
        ' The filter form gets the current case's id and autos and is shown modeless.
        frm.oID_Expediente = fcnIdExpediente()
        frm.oAutos = txtAutos.Text.Trim
        ' Tells the filter form it was opened from a case, not from the main window.
        frm.oFiltroDesdeMDI = False
        frm.Show()
    End Sub

    ''' <summary>
    ''' Only the owner of a task may change it, and only while the case is being edited.
    ''' </summary>
    Private Sub dgTareas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTareas.Click
        ' The current task's ID_USUARIO decides whether the edit options stay enabled.
        If dgTareas.CurrentRow IsNot Nothing Then
            objExpedientes.subDesactivarEdicionTareaXUsuario(objParametros.fcnConvertirInt32(dgTareas.CurrentRow.Cells("ID_USUARIO").Value), Me)
        End If
    End Sub

    ''' <summary>
    ''' Filters the task list by subject (LIKE, '%' as wildcard) or by percent done.
    ''' </summary>
    Private Sub btnBuscarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarTarea.Click
        Try
            ' Filters the default view, which dgTareas is expected to show.
            Dim oVista As DataView = dsFormExpedientes.Tables("EXPEDIENTESTAREAS").DefaultView
            If txtBuscarTarea.Text.Trim = "" Then
                ' An empty box clears the filter and lists every task.
                oVista.RowFilter = ""
            ElseIf rb_Porcentaje.Checked Then
                ' By percent, the text is converted to an integer. For example, "50" gives
                ' POR_REALIZADO = 50.
                oVista.RowFilter = "POR_REALIZADO = " & objParametros.fcnConvertirInt32(txtBuscarTarea.Text.Trim)
            Else
                ' Subject matching uses the text as a LIKE pattern with apostrophes doubled. For
                ' example, "%audiencia%" matches any subject containing that word.
                oVista.RowFilter = "ASUNTO LIKE '" & Replace(txtBuscarTarea.Text.Trim, "'", "''") & "'"
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

#Region "Adjuntos"

    Private Sub tbagregaradjuntos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbagregaradjuntos.Click
        ' File attachments use a new dialog instance per click.
        fcnAbrirDialogo(New frmExpedientesAdjuntos, dgAdjuntos, dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS"), True)
    End Sub

    Private Sub tbeditaradjuntos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeditaradjuntos.Click
        fcnAbrirDialogo(New frmExpedientesAdjuntos, dgAdjuntos, dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS"), False)
    End Sub

    Private Sub tbeliminaradjunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbeliminaradjunto.Click
        ' Removing an attachment flags or removes only the row; the file is handled by the save.
        pdmEliminarFila(dgAdjuntos, dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS"))
    End Sub

    Private Function fcnPathAdjunto(ByVal oFila As DataRow) As String
        ' An unsaved attachment is read from where the user picked it, a saved one from the case
        ' folder.
        If oFila("ABM").ToString = "A" Then Return oFila("PATH_ARCHIVO_ORIGINAL").ToString
        Return objParametros.fcnCarpetaExpediente(fcnIdExpediente()) & oFila("PATH_ARCHIVO").ToString
    End Function

    Private Sub tbverarchivoadjunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbverarchivoadjunto.Click
        Try
            ' Without a selected attachment nothing is opened.
            If dgAdjuntos.CurrentRow Is Nothing Then Exit Sub
            NetFunciones.pdmEjecutarArchivo(fcnPathAdjunto(CType(dgAdjuntos.CurrentRow.DataBoundItem, DataRowView).Row))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Joins the case's PDF attachments, in grid order, into one PDF in the user's folder.
    ''' </summary>
    Private Sub tbunirpdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbunirpdf.Click
        Try
            Dim lstArchivos As New List(Of String)
            ' Walks the grid rows, so the joined file follows the order shown on screen.
            For Each oFila As DataGridViewRow In dgAdjuntos.Rows
                Dim oArchivo As String = fcnPathAdjunto(CType(oFila.DataBoundItem, DataRowView).Row)
                ' The extension check ignores case. For example, "escrito.PDF" is included and
                ' "nota.docx" is not.
                If oArchivo.ToUpper.EndsWith(".PDF") Then lstArchivos.Add(oArchivo)
            Next
            ' With no PDF among the attachments, no file is created.
            If lstArchivos.Count = 0 Then Exit Sub
            objExportarPDF = New cseExportarPDF
            oPathDocumento = objParametros.fcnNombreArchivoPDF("UNIDO")
            ' The joined file is opened only when fcnUnirPDF reports success.
            If objExportarPDF.fcnUnirPDF(lstArchivos, oPathDocumento, New ProgressBar) Then
                NetFunciones.pdmEjecutarArchivo(oPathDocumento)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tbAgregarAdjuntosBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAgregarAdjuntosBlob.Click
        ' Database-stored attachments use a new dialog instance per click.
        fcnAbrirDialogo(New frmExpedientesAdjuntosBlob, dgAdjuntosBlob, dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB"), True)
    End Sub

    Private Sub tbEditarAdjuntosBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditarAdjuntosBlob.Click
        fcnAbrirDialogo(New frmExpedientesAdjuntosBlob, dgAdjuntosBlob, dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB"), False)
    End Sub

    Private Sub tbEliminarAdjuntosBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEliminarAdjuntosBlob.Click
        ' Flags or removes the row, like the other tabs.
        pdmEliminarFila(dgAdjuntosBlob, dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB"))
    End Sub

    ''' <summary>
    ''' Writes the attachment stored in the database to a file the user chooses.
    ''' </summary>
    Private Sub tbVerAdjuntoBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVerAdjuntoBlob.Click
        Try
            If dgAdjuntosBlob.CurrentRow Is Nothing Then Exit Sub
            Dim oFila As DataRow = CType(dgAdjuntosBlob.CurrentRow.DataBoundItem, DataRowView).Row
            ' TrimStart lets TIPO_ARCHIVO be stored with or without a dot. Both "pdf" and ".pdf"
            ' give NOMBRE plus ".pdf".
            SaveFileDialog.FileName = oFila("NOMBRE").ToString & "." & oFila("TIPO_ARCHIVO").ToString.TrimStart("."c)
            If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' ARCHIVOBLOB is read as a string, and fcnHexByte turns it into the bytes written
                ' to the chosen file.
                System.IO.File.WriteAllBytes(SaveFileDialog.FileName, NetFunciones.fcnHexByte(oFila("ARCHIVOBLOB").ToString))
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

#Region "Accesos y etiquetas"

    Private Sub agregaraccesos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregaraccesos.Click
        ' Access rows are what odgBase_Click later reads through the ACCESO column.
        fcnAbrirDialogo(New frmExpedientesAccesos, dgAccesos, dsFormExpedientes.Tables("ACCESOS"), True)
    End Sub

    Private Sub editaraccesos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editaraccesos.Click
        fcnAbrirDialogo(New frmExpedientesAccesos, dgAccesos, dsFormExpedientes.Tables("ACCESOS"), False)
    End Sub

    Private Sub eliminaraccesos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminaraccesos.Click
        ' Removing an access row flags or removes it until the save.
        pdmEliminarFila(dgAccesos, dsFormExpedientes.Tables("ACCESOS"))
    End Sub

    Private Sub tbAgregarEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAgregarEtiqueta.Click
        ' Labels use a new dialog instance per click.
        fcnAbrirDialogo(New frmExpedientesEtiquetas, dgEtiquetas, dsFormExpedientes.Tables("ETIQUETAS"), True)
    End Sub

    Private Sub tbEditarEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditarEtiqueta.Click
        fcnAbrirDialogo(New frmExpedientesEtiquetas, dgEtiquetas, dsFormExpedientes.Tables("ETIQUETAS"), False)
    End Sub

    Private Sub tbEliminarEtiqueta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEliminarEtiqueta.Click
        ' Label rows follow the same removal and "B" flag rule as the other tabs.
        pdmEliminarFila(dgEtiquetas, dsFormExpedientes.Tables("ETIQUETAS"))
    End Sub

#End Region

End Class
