Option Compare Text

''' <summary>
''' Alta, duplicado, edición, baja, búsqueda y reporte de GRUPOSFORMULAS sobre el modelo frmABM,
''' con las fórmulas de cada grupo (FORMULASPORGRUPO) en dgFormulas. Las fórmulas se agregan con
''' el diálogo frmGruposFormulasAgregar, que escribe en dsFormGruposFormulas de la instancia por
''' defecto de este formulario.
''' </summary>
Public Class frmGruposFormulas
    Implements IAbm

    ''' <summary>
    ''' Used for the search options, for converting the scalar read back after an insert and for
    ''' building the PDF file name.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Formats the grid columns through pdmDataGridColumnas, which is called again after every
    ''' reload of dgBase or dgFormulas and after the add dialog closes.
    ''' </summary>
    Private objGruposFormulas As New cseGruposFormulas
    ''' <summary>
    ''' Created anew on each export click, not at construction.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' ID_FORMULAPORGRUPO of the saved rows the user took out of the group; Guardar deletes them.
    ''' </summary>
    Private oListaEliminados As New List(Of Integer)

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' El título se asigna antes del Load, porque frmABM lo toma como base al cargarse.
        Me.Text = RS_FRM_GRUPOSFORMULAS

        'Opciones de búsqueda: grupo o fórmula contenida (DEFTABLASCAMPOS de FORMULASPORGRUPO)
        Me.objParametros.pdmCargarOpcionesBusqueda(Me.txtBuscar, "FORMULASPORGRUPO")

        ' Bound from the start so its columns exist for pdmDataGridColumnas.
        Me.dgFormulas.DataSource = Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO")

        ' These IAbm methods carry no Handles clause, so without these AddHandler calls the search
        ' button, grid click and tab change would do nothing on this form.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmGruposFormulas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_GRUPOSFORMULAS

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMGRUPOSFORMULAS_ABM
        ' Every toolbar button gets the same process name. NetPermisos.BuscarAcceso reads these
        ' names, so they must be set before that call; the Bloqueado checks in the click handlers
        ' rely on its result.
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMGRUPOSFORMULAS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMGRUPOSFORMULAS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMGRUPOSFORMULAS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMGRUPOSFORMULAS_ABM
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)
    End Sub

    ''' <summary>
    ''' Runs after frmABM's own Agregar handler: a new group starts without formulas.
    ''' </summary>
    Private Sub btnAgregarGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' Bloqueado is the permission result; when set, the pending deletions and formula grid are
        ' left as they were.
        If Me.btnAgregar.Bloqueado Then Exit Sub
        ' IDs gathered while another group was shown must not reach a later save of this form.
        Me.oListaEliminados.Clear()
        Me.objGruposFormulas.pdmColumnasLimpiar()
    End Sub
#End Region

#Region "Método de la interface IAbm"

    ''' <summary>
    ''' The search button simply runs the query for the chosen field and text.
    ''' </summary>
    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        ' The title becomes the base title followed by the selected group's description; with an
        ' empty grid it stays unchanged.
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_GRUPOSFORMULAS & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' The search field is GRUPOSFORMULAS.DESCRIPCION or FORMULAS.DESCRIPCION, so the groups are
    ''' joined with their formulas and listed once each.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' CodigoABuscar is the column picked in the search options; with none picked, the user
            ' is told and no query runs.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A fresh NetBDStr per query keeps value, join and where lists from earlier calls out
            ' of this SELECT.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            ' Example: a group linked to three matching formulas yields three joined rows with the
            ' same ID, DESCRIPCION and AUD_FEC_MODIF. Since only group columns are selected,
            ' DISTINCT collapses them into one row.
            Me.NetBDStr.pdmBDSetValue("DISTINCT GRUPOSFORMULAS.ID_GRUPOFORMULA")
            Me.NetBDStr.pdmBDSetValue("GRUPOSFORMULAS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("GRUPOSFORMULAS.AUD_FEC_MODIF")
            ' Join chain: FORMULASPORGRUPO joined to GRUPOSFORMULAS on ID_GRUPOFORMULA, then
            ' FORMULAS joined to FORMULASPORGRUPO on ID_FORMULA; each SetJoin, SetTablasJoin and
            ' SetTablasOn triple belongs together.
            Me.NetBDStr.pdmBDSetJoin("ID_GRUPOFORMULA")
            Me.NetBDStr.pdmBDSetTablasJoin("FORMULASPORGRUPO")
            Me.NetBDStr.pdmBDSetTablasOn("GRUPOSFORMULAS")
            Me.NetBDStr.pdmBDSetJoin("ID_FORMULA")
            Me.NetBDStr.pdmBDSetTablasJoin("FORMULAS")
            Me.NetBDStr.pdmBDSetTablasOn("FORMULASPORGRUPO")
            ' The typed text is wrapped in % so it matches anywhere in the column, e.g. "ab"
            ' becomes "%ab%".
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' Cleared before the fill so the new result replaces the previous one rather than
            ' being appended to it.
            Me.dsFormGruposFormulas.Tables("GRUPOSFORMULAS").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                ' The Finally closes the connection even when the select throws; the exception
                ' then reaches the outer Catch and its dialog.
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("GRUPOSFORMULAS"), Me.NetBDStr, Me.dsFormGruposFormulas.Tables("GRUPOSFORMULAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            Me.dgBase.DataSource = Me.dsFormGruposFormulas.Tables("GRUPOSFORMULAS")

            ' Runs after binding so the menu state reflects the new row count.
            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' oBookMark is set by Guardar to the edited row's index and by Eliminar to 0. If it is
            ' past the end, e.g. bookmark 5 with 3 rows, nothing is selected and the title is
            ' reset.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_GRUPOFORMULA")
            Else
                Me.Text = RS_FRM_GRUPOSFORMULAS
            End If

            ' Returning to the results tab fires the tab handler, which does nothing for this tab.
            Me.tabResultado.SelectedTab = Me.tbResultado

            Me.objGruposFormulas.pdmDataGridColumnas(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the group's description and loads its formulas into FORMULASPORGRUPO.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' Both the pending deletions and the formula rows are reset first, so switching groups
            ' or an empty grid leaves nothing of the previous group.
            Me.oListaEliminados.Clear()
            Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").Clear()
            If Me.dgBase.RowCount > 0 Then
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString

                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("FORMULASPORGRUPO.ID_FORMULAPORGRUPO")
                Me.NetBDStr.pdmBDSetValue("FORMULASPORGRUPO.ID_GRUPOFORMULA")
                Me.NetBDStr.pdmBDSetValue("FORMULASPORGRUPO.ID_FORMULA")
                Me.NetBDStr.pdmBDSetValue("FORMULAS.DESCRIPCION AS FORMULA_DESCRIPCION")
                Me.NetBDStr.pdmBDSetValue("FORMULAS.FORMULA")
                Me.NetBDStr.pdmBDSetJoin("ID_FORMULA")
                Me.NetBDStr.pdmBDSetTablasJoin("FORMULAS")
                Me.NetBDStr.pdmBDSetTablasOn("FORMULASPORGRUPO")
                ' Only the links of the group selected in dgBase are read, together with each
                ' formula's description and text.
                Me.NetBDStr.pdmBDSetWhere("ID_GRUPOFORMULA", "=", Me.dgBase.CurrentRow.Cells("ID_GRUPOFORMULA").Value)

                Me.NetBDAdaptador.pdmConectar()
                Try
                    Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("FORMULASPORGRUPO"), Me.NetBDStr, Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO"))
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' Marks the loaded rows as unchanged. Their ABM column is not filled, so it reads
                ' as empty and they are treated as already saved.
                Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").AcceptChanges()
            End If
            ' Rebound even when the grid is empty, so dgFormulas shows the cleared table.
            Me.dgFormulas.DataSource = Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO")
            Me.objGruposFormulas.pdmDataGridColumnas(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' With no selected group there is nothing to delete and no question is asked.
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim frmdlg As New frmDialogo
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDAdaptador.pdmConectar()
                ' One transaction, so either the links and the group are both removed or neither
                ' is.
                Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                Try
                    ' The group's formula links go first, then the group.
                    Me.NetBDStr.fcnLimpiarListas()
                    ' Both tables carry ID_GRUPOFORMULA, so this single condition serves both
                    ' DELETE statements below.
                    Me.NetBDStr.pdmBDSetWhere("ID_GRUPOFORMULA", " = ", Me.dgBase.CurrentRow.Cells("ID_GRUPOFORMULA").Value)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FORMULASPORGRUPO"), Me.NetBDStr)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("GRUPOSFORMULAS"), Me.NetBDStr)
                    Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                Catch
                    ' Rolled back and rethrown, so the outer Catch shows the error and the
                    ' bookmark reset and reload are skipped.
                    Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                    Throw
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The deleted row's index may no longer exist, so the selection restarts at the
                ' first row.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If
            frmdlg.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Left empty; saving is done in the btnGuardar_Click override.
    ''' </summary>
    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    ''' <summary>
    ''' Entering the edit tab reloads the selected group from the database, which also drops
    ''' formulas added or removed but not yet saved.
    ''' </summary>
    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' While adding, the edit tab must keep the empty group.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion And Not Me.oInsertaFila Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

#Region "Fórmulas del grupo"

    ''' <summary>
    ''' Opens frmGruposFormulasAgregar, which adds the formulas picked there to FORMULASPORGRUPO
    ''' marked "A".
    ''' </summary>
    Private Sub agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregar.Click
        Try
            ' The dialog gets the current count of formula rows as oIndice, and is flagged as
            ' inserting with ABM "A".
            Dim ofrmAgregar As New frmGruposFormulasAgregar
            ofrmAgregar.oInsertaFila = True
            ofrmAgregar.oABM = "A"
            ofrmAgregar.oIndice = Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").Rows.Count
            ' Modal, so the column formatting below runs only after the dialog has added its rows
            ' and closed.
            ofrmAgregar.ShowDialog()
            ofrmAgregar.Dispose()
            Me.objGruposFormulas.pdmDataGridColumnas(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the current formula out of the group. A link already saved is remembered so Guardar
    ''' deletes it.
    ''' </summary>
    Private Sub eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminar.Click
        Try
            If Me.dgFormulas.CurrentRow Is Nothing Then Exit Sub
            ' dgFormulas is bound to a DataTable, so each bound item is a DataRowView whose Row is
            ' the underlying DataRow.
            Dim orow As DataRow = CType(Me.dgFormulas.CurrentRow.DataBoundItem, DataRowView).Row
            ' Rows marked "A" exist only in memory and need no database delete. Loaded rows have
            ' an empty ABM and are queued by ID for Guardar.
            If orow("ABM").ToString <> "A" Then
                Me.oListaEliminados.Add(CInt(orow("ID_FORMULAPORGRUPO")))
            End If
            ' Delete followed by AcceptChanges removes the row from Rows at once. Otherwise it
            ' would stay in Deleted state, and reading its ABM column in the save loop would
            ' throw. Because AcceptChanges also marks added rows unchanged, new links are found by
            ' ABM "A", not by RowState.
            orow.Delete()
            Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").AcceptChanges()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Inserta (agregar o duplicar) o actualiza el grupo y sus fórmulas en una transacción. La
    ''' actualización exige que AUD_FEC_MODIF siga siendo el leído en la grilla. Al duplicar se
    ''' copian todas las fórmulas mostradas; al editar se insertan las marcadas "A" y se borran
    ''' las quitadas.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oTransaccion As Boolean = False
        Try
            ' The permission lock stops the save before any connection is opened.
            If Me.btnGuardar.Bloqueado Then Exit Sub
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' Remembers the edited row's position so pdmCargarDatos can reselect it after the
            ' reload.
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            ' The description is trimmed before it is stored in GRUPOSFORMULAS.
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)

            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            ' True while a rollback is still owed; cleared right after commit or rollback so the
            ' Catch never rolls back twice.
            oTransaccion = True

            Dim lResult As Long
            Dim oId_GrupoFormula As Integer
            ' Duplicating takes the same path as adding, so it creates a new group with its own
            ' ID.
            If Me.oInsertaFila Or Me.oDuplicaFila Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("GRUPOSFORMULAS"), Me.NetBDStr)
                Me.NetBDStr.fcnLimpiarListas()
                ' The new group's ID is read back on the same connection and transaction, so the
                ' links inserted below point at it.
                oId_GrupoFormula = objParametros.fcnConvertirInt32(Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("GRUPOSFORMULAS"), Me.NetBDStr))
            Else
                oId_GrupoFormula = CInt(Me.dgBase.CurrentRow.Cells("ID_GRUPOFORMULA").Value)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_GRUPOFORMULA", " = ", oId_GrupoFormula)
                ' Optimistic check: the WHERE also requires the AUD_FEC_MODIF read at search time.
                ' If another user saved since, the stored value differs, no row matches and
                ' lResult is 0.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("GRUPOSFORMULAS"), Me.NetBDStr)

                ' These deletes run inside the same transaction, so a rejected update rolls them
                ' back as well.
                For Each oId_FormulaPorGrupo As Integer In Me.oListaEliminados
                    Me.NetBDStr.fcnLimpiarListas()
                    Me.NetBDStr.pdmBDSetWhere("ID_FORMULAPORGRUPO", " = ", oId_FormulaPorGrupo)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FORMULASPORGRUPO"), Me.NetBDStr)
                Next
            End If

            For Each orow As DataRow In Me.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").Rows
                If Me.oInsertaFila Or Me.oDuplicaFila Or orow("ABM").ToString = "A" Then
                    ' Each link insert starts from cleared lists, so the group's values and WHERE
                    ' conditions from above don't leak into it.
                    Me.NetBDStr.fcnLimpiarListas()
                    Me.NetBDStr.pdmBDSetValue("ID_GRUPOFORMULA", oId_GrupoFormula)
                    Me.NetBDStr.pdmBDSetValue("ID_FORMULA", orow("ID_FORMULA"))
                    Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("FORMULASPORGRUPO"), Me.NetBDStr)
                End If
            Next

            ' lResult counts only the group insert or update. A failing link insert or delete
            ' throws to the Catch instead.
            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                oTransaccion = False
                ' Pending deletions are cleared only after a commit, so a rejected save keeps
                ' them.
                Me.oListaEliminados.Clear()
                ' The base handler runs only after the commit, followed by a fresh search that
                ' applies the bookmark.
                MyBase.btnGuardar_Click(sender, e)
                Me.pdmCargarDatos()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                oTransaccion = False
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' Rolls back only when a transaction was begun and not yet closed.
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Closing runs on every exit from the Try, whether it succeeds, fails or returns
            ' early.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        ' Header names are the lowercase columns of the GRUPOSFORMULAS table. The export covers
        ' whatever the last search loaded into it.
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_grupoformula")
        listaCabecera.Add("descripcion")
        Try
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_GRUPOSFORMULAS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("GRUPOSFORMULAS"), Me.dsFormGruposFormulas.Tables("GRUPOSFORMULAS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
