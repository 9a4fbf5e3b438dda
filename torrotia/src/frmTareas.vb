Option Compare Text

''' <summary>
''' Tareas de los expedientes sobre el modelo frmABM. La grilla lista los expedientes, buscados por
''' txtBuscar o, con oButtonFiltro marcado, por el filtro de frmTareasFiltros (autos y fechas de la
''' tarea). Editar abre la solapa de edición con las tareas del expediente: se agregan, editan y
''' eliminan con frmTareasEdicion, que marca cada fila en ABM ("A", "M", "B"), y Guardar las graba
''' todas en una transacción.
''' </summary>
Public Class frmTareas
    Implements IAbm

    ''' <summary>
    ''' Used only by the PDF export, which asks it for the output file name.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Lays out and clears both grids. pdmCargarDatos calls it with both grids, and so does
    ''' pdmDetalle after loading the tasks.
    ''' </summary>
    Private objTareas As New cseTareas
    ''' <summary>
    ''' Used when a row is clicked: it locks the edit options when the connected user has no access
    ''' to that expediente.
    ''' </summary>
    Private objExpedientes As New cseExpedientes
    ''' <summary>
    ''' A new instance is created on every export, so nothing carries over from one export to the
    ''' next.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Shared by pdmCargarDatos and pdmDetalle. Each one starts it with a plain assignment, so
    ''' neither query keeps text from the other.
    ''' </summary>
    Private strSQL As String

    ''' <summary>
    ''' Filtro que frmTareasFiltros completa antes de pulsar txtBuscar.oButton; rige mientras
    ''' txtBuscar.oButtonFiltro está marcado. Las fechas llegan como texto "yyyy/MM/dd HH:mm:ss".
    ''' </summary>
    Protected Friend oAutos As String
    ''' <summary>
    ''' Both dates are passed as the two ends of a BETWEEN, in the grid search and in the task load.
    ''' Tasks starting exactly on either bound are therefore included.
    ''' </summary>
    Protected Friend oFechaInicio As String
    Protected Friend oFechaFin As String

#Region "Metodos Privados, Constructor y Load"

    ''' <summary>
    ''' Only one search option is offered, AUTOS. The chosen field name is pasted into the WHERE
    ''' clause by pdmCargarDatos.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.Text = RS_FRM_TAREAS

        Me.txtBuscar.StringList.Add("AUTOS|Autos")

        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        ' Nothing here reads the filter's values. Its Checked state alone decides whether
        ' pdmCargarDatos and pdmDetalle take the filter branch, so unchecking it goes back to the
        ' plain search.
        AddHandler Me.txtBuscar.oButtonFiltro.Click, AddressOf oButtonFiltro_Click
        ' A click on an expediente only updates the title and the access lock; its tasks are
        ' loaded later, when the edit tab is selected.
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmTareas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_TAREAS

        ' Los expedientes no se crean aquí: las tareas se agregan desde la solapa de edición.
        Me.btnAgregar.Visible = False
        Me.btnDuplicar.Visible = False
        Me.btnEliminar.Visible = False

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
        ' Only Editar and Reporte stay visible. All five buttons take the expedientes process
        ' name, so these permissions follow that process.
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTES_ABM
        ' Runs after every ProcesoNombre is assigned, so the access lookup sees the final names.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)
    End Sub

    ''' <summary>
    ''' Marcado abre frmTareasFiltros, que al aceptar vuelve a buscar con el filtro; al cerrarse sin
    ''' aceptar lo desmarca.
    ''' </summary>
    Private Sub oButtonFiltro_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Me.txtBuscar.oButtonFiltro.Checked Then
            ' Opened modeless. Unchecking the button does not close it; the search simply stops
            ' using the filter.
            frmTareasFiltros.Show()
        End If
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        ' Also reached when frmTareasFiltros presses this button after filling oAutos and the two
        ' dates.
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            ' A NULL AUTOS is DBNull, whose ToString is empty, so the title then shows only the
            ' base text.
            Me.Text = RS_FRM_TAREAS & Me.dgBase.CurrentRow.Cells("AUTOS").Value.ToString
            ' Solo quien tiene acceso al expediente edita sus tareas.
            Me.objExpedientes.subDesactivarPorAcceso(Me.dgBase.CurrentRow.Cells("ACCESO").Value, Me)
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' With the filter checked, no search field is needed. Without it, a field must be
            ' chosen or nothing is reloaded.
            If Not Me.txtBuscar.oButtonFiltro.Checked And Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A fresh object for each query, so parameters from the previous search are not sent
            ' again.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()

            strSQL = " SELECT EXPEDIENTES.ID_EXPEDIENTE, EXPEDIENTES.ID_ESTADO, EXPEDIENTES.ID_TIPOPROCESO,"
            strSQL &= " EXPEDIENTES.ID_TIPOEXPEDIENTE, EXPEDIENTES.ID_USUARIO, EXPEDIENTES.AUTOS,"
            strSQL &= " EXPEDIENTES.FECHA_INICIO, EXPEDIENTES.FECHA_FIN, EXPEDIENTES.AUD_FEC_MODIF, EXPEDIENTES.OBSERVACIONES,"
            strSQL &= " ESTADOSEXPEDIENTES.DESCRIPCION AS ESTADO, TIPOSPROCESOS.DESCRIPCION AS TIPOPROCESO,"
            strSQL &= " TIPOSEXPEDIENTES.DESCRIPCION AS TIPOEXPEDIENTE, ACCUSUARIOS.NOMBRE_APELLIDO,"
            strSQL &= " EXPEDIENTESACCESOS.ID_USUARIO AS ACCESO"
            strSQL &= " FROM EXPEDIENTES"
            strSQL &= " LEFT JOIN ESTADOSEXPEDIENTES ON ESTADOSEXPEDIENTES.ID_ESTADO = EXPEDIENTES.ID_ESTADO"
            strSQL &= " LEFT JOIN TIPOSPROCESOS ON TIPOSPROCESOS.ID_TIPOPROCESO = EXPEDIENTES.ID_TIPOPROCESO"
            strSQL &= " LEFT JOIN TIPOSEXPEDIENTES ON TIPOSEXPEDIENTES.ID_TIPOEXPEDIENTE = EXPEDIENTES.ID_TIPOEXPEDIENTE"
            strSQL &= " LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTES.ID_USUARIO"
            ' ACCESO queda en NULL cuando el usuario conectado no tiene acceso al expediente.
            strSQL &= " LEFT JOIN EXPEDIENTESACCESOS ON EXPEDIENTESACCESOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE AND EXPEDIENTESACCESOS.ID_USUARIO = @P_ID_USUARIO"
            ' The SQL is written by hand here. Each pdmBDSetWhere only supplies the value of the
            ' @P_ placeholder of the same name; this one is used inside the JOIN, not in the
            ' WHERE.
            Me.NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", tblTablasInternas.oIdUsuarioConectado)

            If Me.txtBuscar.oButtonFiltro.Checked Then
                ' Con el filtro solo quedan los expedientes con alguna tarea que empieza en el rango.
                strSQL &= " WHERE EXPEDIENTES.AUTOS LIKE @P_AUTOS AND EXISTS (SELECT 1 FROM EXPEDIENTESTAREAS"
                strSQL &= " WHERE EXPEDIENTESTAREAS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE"
                strSQL &= " AND EXPEDIENTESTAREAS.FECHA_INICIO BETWEEN @P_FECHA_INICIO AND @P_FECHA_FIN)"
                ' The autos text is wrapped in %, so "perez" matches any AUTOS containing it. An
                ' empty oAutos matches every non-NULL AUTOS.
                Me.NetBDStr.pdmBDSetWhere("AUTOS", "LIKE", "%" & Me.oAutos & "%")
                Me.NetBDStr.pdmBDSetWhere("FECHA_INICIO", "BETWEEN", Me.oFechaInicio)
                ' The operators given here are not used, since the BETWEEN is already in strSQL;
                ' only the values reach the query.
                Me.NetBDStr.pdmBDSetWhere("FECHA_FIN", "AND", Me.oFechaFin)
            Else
                ' The chosen field becomes the column: AUTOS gives "EXPEDIENTES.AUTOS LIKE
                ' @P_BUSCAR". Only the typed text is sent as a parameter, wrapped in %.
                strSQL &= " WHERE EXPEDIENTES." & Me.txtBuscar.CodigoABuscar & " LIKE @P_BUSCAR"
                Me.NetBDStr.pdmBDSetWhere("BUSCAR", "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")
            End If
            ' The bookmark index taken on save refers to a row position, so it lands on the same
            ' expediente only if this order and the data are unchanged.
            strSQL &= " ORDER BY EXPEDIENTES.AUTOS"

            ' Vacía las dos tablas y vuelve a enlazar las dos grillas.
            Me.objTareas.pdmColumnasLimpiar()
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, Me.NetBDStr, Me.dsFormTareas.Tables("EXPEDIENTES"))
            Finally
                ' The connection is closed even when the select fails. The exception then reaches
                ' the outer Catch and is shown.
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' Example: a bookmark of 5 with only 3 rows fails the test, so no row is reselected
            ' and the title goes back to the base text.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_EXPEDIENTE")
                ' Setting CurrentCell does not raise Click. The handler is called by hand so the
                ' title and the access lock match the restored row.
                Me.odgBase_Click(Me.dgBase, EventArgs.Empty)
            Else
                Me.Text = RS_FRM_TAREAS
            End If

            ' Leaving the edit tab here does not reload tasks, because the tab handler only acts
            ' when the edit tab is selected.
            Me.tabResultado.SelectedTab = Me.tbResultado

            Me.objTareas.pdmColumnas(Me.dgBase, Me.dgTareas)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Carga las tareas del expediente elegido; con el filtro activo, solo las que empiezan en el
    ''' rango. Las tareas privadas de otros usuarios no se muestran.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With no expedientes listed there is no current row to read the key from, so the task
            ' table is left as it is.
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            strSQL = " SELECT EXPEDIENTESTAREAS.ID_EXPEDIENTETAREA, EXPEDIENTESTAREAS.ID_EXPEDIENTE, EXPEDIENTESTAREAS.ID_USUARIO,"
            strSQL &= " EXPEDIENTESTAREAS.ID_ESTADOTAREA, EXPEDIENTESTAREAS.ASUNTO, EXPEDIENTESTAREAS.FECHA_INICIO,"
            strSQL &= " EXPEDIENTESTAREAS.FECHA_FIN, EXPEDIENTESTAREAS.PRIORIDAD, EXPEDIENTESTAREAS.POR_REALIZADO,"
            strSQL &= " EXPEDIENTESTAREAS.DESCRIPCION, EXPEDIENTESTAREAS.HORASASIGNADAS, EXPEDIENTESTAREAS.HORASREALIZADAS,"
            strSQL &= " EXPEDIENTESTAREAS.FACTURACION, EXPEDIENTESTAREAS.PRIVADA,"
            strSQL &= " ESTADOSTAREAS.DESCRIPCION AS ESTADOTAREA, ACCUSUARIOS.NOMBRE_APELLIDO"
            strSQL &= " FROM EXPEDIENTESTAREAS"
            strSQL &= " LEFT JOIN ESTADOSTAREAS ON ESTADOSTAREAS.ID_ESTADOTAREA = EXPEDIENTESTAREAS.ID_ESTADOTAREA"
            strSQL &= " LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTESTAREAS.ID_USUARIO"
            strSQL &= " WHERE EXPEDIENTESTAREAS.ID_EXPEDIENTE = @P_ID_EXPEDIENTE"
            strSQL &= " AND (EXPEDIENTESTAREAS.PRIVADA <> 'S' OR EXPEDIENTESTAREAS.ID_USUARIO = @P_ID_USUARIO)"
            ' The key comes from the grid's current row at the moment the edit tab opens.
            Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", "=", Me.dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
            ' Shares the @P_ID_USUARIO name with pdmCargarDatos; here it lets the owner see their
            ' own private tasks.
            Me.NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", tblTablasInternas.oIdUsuarioConectado)
            If Me.txtBuscar.oButtonFiltro.Checked Then
                ' The same range as the grid filter, so only the tasks that made the expediente
                ' match are shown.
                strSQL &= " AND EXPEDIENTESTAREAS.FECHA_INICIO BETWEEN @P_FECHA_INICIO AND @P_FECHA_FIN"
                Me.NetBDStr.pdmBDSetWhere("FECHA_INICIO", "BETWEEN", Me.oFechaInicio)
                Me.NetBDStr.pdmBDSetWhere("FECHA_FIN", "AND", Me.oFechaFin)
            End If
            strSQL &= " ORDER BY EXPEDIENTESTAREAS.FECHA_INICIO"

            ' The tab handler calls this every time the edit tab is selected. Leaving and coming
            ' back therefore discards any unsaved A, M or B marks.
            Me.dsFormTareas.Tables("EXPEDIENTESTAREAS").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, Me.NetBDStr, Me.dsFormTareas.Tables("EXPEDIENTESTAREAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
            ' Las filas eliminadas quedan marcadas "B" hasta Guardar y no se ven.
            Me.dsFormTareas.Tables("EXPEDIENTESTAREAS").DefaultView.RowFilter = "ISNULL(ABM,'') <> 'B'"
            ' ABM is not selected from the database, so loaded rows have it NULL and pass the
            ' filter. The grid binds through DefaultView, so hidden "B" rows stay in the table for
            ' Guardar.
            Me.dgTareas.DataSource = Me.dsFormTareas.Tables("EXPEDIENTESTAREAS")
            Me.objTareas.pdmColumnas(Me.dgBase, Me.dgTareas)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        ' Acts on the task grid, not the expediente grid, and asks for no confirmation.
        If Me.dgTareas.CurrentRow Is Nothing Then Exit Sub
        Dim oRow As DataRow = CType(Me.dgTareas.CurrentRow.DataBoundItem, DataRowView).Row
        ' Una tarea que todavía no se grabó se quita sin más; las demás se borran al guardar.
        If oRow("ABM").ToString = "A" Then
            ' A row never saved has nothing to delete in the database, so it just leaves the
            ' table.
            oRow.Delete()
        Else
            ' The row stays in the table so the save loop still reaches it; the view filter hides
            ' it from the grid.
            oRow("ABM") = "B"
        End If
        ' Needed after Delete: reading a field of a Deleted row throws, and the save loop reads
        ' ABM on every row. AcceptChanges removes such rows from the table.
        Me.dsFormTareas.Tables("EXPEDIENTESTAREAS").AcceptChanges()
    End Sub

    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' Every switch to the edit tab reloads the current expediente's tasks from the database.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

#Region "Tareas del expediente"

    ''' <summary>
    ''' Abre frmTareasEdicion sobre dsFormTareas: nueva (oInsertaFila) o la fila elegida. Una fila
    ''' agregada y no grabada sigue marcada "A" aunque se edite.
    ''' </summary>
    Private Sub pdmEditarTarea(ByVal oInsertar As Boolean)
        Dim frm As New frmTareasEdicion
        ' The edit form gets this same dataset, so its changes land directly in the table that
        ' btnGuardar reads.
        frm.odsForm = Me.dsFormTareas
        frm.oInsertaFila = oInsertar
        frm.oIndice = 0
        If oInsertar Then
            frm.oABM = "A"
        Else
            If Me.dgTareas.CurrentRow Is Nothing Then Exit Sub
            frm.row = CType(Me.dgTareas.CurrentRow.DataBoundItem, DataRowView).Row
            frm.oABM = If(frm.row("ABM").ToString = "A", "A", "M")
        End If
        ' Modal, so the table cannot change from this form while a task is being edited.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tbAgregarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAgregarTarea.Click
        Me.pdmEditarTarea(True)
    End Sub

    Private Sub tbEditarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditarTarea.Click
        Me.pdmEditarTarea(False)
    End Sub

    Private Sub tbEliminarTarea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEliminarTarea.Click
        Me.pdmEliminar()
    End Sub

    Private Sub dgTareas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTareas.DoubleClick
        ' Opens only when the edit button is enabled, so whatever disables that button also blocks
        ' the double-click.
        If Me.tbEditarTarea.Enabled Then Me.pdmEditarTarea(False)
    End Sub
#End Region

    ''' <summary>
    ''' Graba en una transacción las tareas marcadas: "A" se insertan, "M" se actualizan y "B" se
    ''' borran, por ID_EXPEDIENTETAREA. Los ID de las filas nuevas son provisorios (9000000 en
    ''' adelante) y no se graban.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' True only between the transaction's start and its commit, so the Catch rolls back only a
        ' transaction that is still open.
        Dim oTransaccion As Boolean = False
        Try
            If Me.btnGuardar.Bloqueado Then Exit Sub

            ' The row position is saved so that pdmCargarDatos, called after commit, can reselect
            ' the same expediente.
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccion = True

            ' Walks the table's Rows, not its view, so the hidden "B" rows are included. Rows
            ' whose ABM is NULL become an empty string and match no case, so they are skipped.
            For Each orowTarea As DataRow In Me.dsFormTareas.Tables("EXPEDIENTESTAREAS").Rows
                ' One NetBDStr serves every row; it is cleared each time so one row's values and
                ' key do not carry into the next.
                Me.NetBDStr.fcnLimpiarListas()
                Select Case orowTarea("ABM").ToString
                    Case "A"
                        ' The expediente and the owner are sent only on insert, so an update never
                        ' changes them.
                        Me.NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", orowTarea("ID_EXPEDIENTE"))
                        Me.NetBDStr.pdmBDSetValue("ID_USUARIO", orowTarea("ID_USUARIO"))
                        Me.pdmValoresTarea(orowTarea)
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("EXPEDIENTESTAREAS"), Me.NetBDStr)
                    Case "M"
                        Me.pdmValoresTarea(orowTarea)
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        ' The update targets a single task by its key.
                        Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTETAREA", " = ", orowTarea("ID_EXPEDIENTETAREA"))
                        Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESTAREAS"), Me.NetBDStr)
                    Case "B"
                        Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTETAREA", " = ", orowTarea("ID_EXPEDIENTETAREA"))
                        Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESTAREAS"), Me.NetBDStr)
                End Select
            Next

            ' Commits only after every row has been processed. Any exception in the loop rolls
            ' back every insert, update and delete of this save.
            Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            ' Cleared before the reload, so a failure in pdmCargarDatos does not try to roll back
            ' a committed transaction.
            oTransaccion = False
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            MyBase.btnGuardar_Click(sender, e)
            ' Reloads the grid, which also empties the task table through pdmColumnasLimpiar and
            ' returns to the results tab.
            Me.pdmCargarDatos()

        Catch ex As Exception
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Also runs on the early Exit Sub and when the connection fails, so the adapter is
            ' checked before it is closed.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' Los campos que frmTareasEdicion completa, comunes al alta y a la modificación.
    ''' </summary>
    Private Sub pdmValoresTarea(ByVal orowTarea As DataRow)
        ' Writes into the shared NetBDStr, so the caller must clear it first, as the save loop
        ' does.
        Me.NetBDStr.pdmBDSetValue("ID_ESTADOTAREA", orowTarea("ID_ESTADOTAREA"))
        Me.NetBDStr.pdmBDSetValue("ASUNTO", orowTarea("ASUNTO"))
        Me.NetBDStr.pdmBDSetValue("DESCRIPCION", orowTarea("DESCRIPCION"))
        ' Formatted as "yyyy/MM/dd", so any time of day in the row is not saved.
        Me.NetBDStr.pdmBDSetValue("FECHA_INICIO", Format(orowTarea("FECHA_INICIO"), "yyyy/MM/dd"))
        Me.NetBDStr.pdmBDSetValue("FECHA_FIN", Format(orowTarea("FECHA_FIN"), "yyyy/MM/dd"))
        Me.NetBDStr.pdmBDSetValue("PRIVADA", orowTarea("PRIVADA"))
        Me.NetBDStr.pdmBDSetValue("PRIORIDAD", orowTarea("PRIORIDAD"))
        Me.NetBDStr.pdmBDSetValue("HORASASIGNADAS", orowTarea("HORASASIGNADAS"))
        Me.NetBDStr.pdmBDSetValue("HORASREALIZADAS", orowTarea("HORASREALIZADAS"))
        Me.NetBDStr.pdmBDSetValue("POR_REALIZADO", orowTarea("POR_REALIZADO"))
        Me.NetBDStr.pdmBDSetValue("FACTURACION", orowTarea("FACTURACION"))
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        ' These four names choose which columns of the expediente table go into the PDF.
        listaCabecera.Add("id_expediente")
        listaCabecera.Add("autos")
        listaCabecera.Add("estado")
        listaCabecera.Add("nombre_apellido")
        Try
            ' Exports the expediente grid's table, not the tasks of the current expediente.
            Me.objExportarPDF.pdmExportarPDF("REPORTE DE TAREAS", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("TAREAS"), Me.dsFormTareas.Tables("EXPEDIENTES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
