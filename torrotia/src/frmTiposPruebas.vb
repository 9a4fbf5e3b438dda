Option Compare Text

''' <summary>
''' Alta, duplicado, edición, baja, búsqueda y reporte de TIPOSPRUEBAS sobre el modelo frmABM.
''' </summary>
Public Class frmTiposPruebas
    Implements IAbm

    ''' <summary>
    ''' Supplies the PDF file name in btnExportarPDF_Click.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Used after each search to set up the grid columns.
    ''' </summary>
    Private objTiposPruebas As New cseTiposPruebas
    ''' <summary>
    ''' Created fresh in btnExportarPDF_Click on every export.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' El título se asigna antes del Load, porque frmABM lo toma como base al cargarse.
        Me.Text = RS_FRM_TIPOSPRUEBAS

        ' One searchable field, the column name and its display text separated by a bar;
        ' pdmCargarDatos filters on txtBuscar.CodigoABuscar.
        Me.txtBuscar.StringList.Add("DESCRIPCION|Descripción")

        ' Wires the IAbm handlers: search runs pdmCargarDatos, a grid click changes the title, and
        ' a tab change can fill the edit fields.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmTiposPruebas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_TIPOSPRUEBAS

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMTIPOSPRUEBAS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMTIPOSPRUEBAS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMTIPOSPRUEBAS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMTIPOSPRUEBAS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMTIPOSPRUEBAS_ABM
        ' Runs once every button has been given the same process name, and passes the form and the
        ' connected user's id.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            ' The row's description is added to the base title with no separator; nothing changes
            ' when the grid is empty.
            Me.Text = RS_FRM_TIPOSPRUEBAS & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field the WHERE clause has no column, so the user is told
            ' and nothing is queried.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A new NetBDStr per query; ID_TIPOPRUEBA and AUD_FEC_MODIF are selected because the
            ' delete and the concurrency check in btnGuardar_Click read them from the grid.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("ID_TIPOPRUEBA")
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("ACTIVO")
            Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            ' Wildcards on both sides turn "el" into "%el%", matching the text anywhere in the
            ' chosen column.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' Clearing first keeps earlier results out of the bound table.
            Me.dsFormTiposPruebas.Tables("TIPOSPRUEBAS").Clear()
            Me.NetBDAdaptador.pdmConectar()
            ' The Finally closes the adapter even when the select throws; the outer Catch then
            ' shows the error.
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("TIPOSPRUEBAS"), Me.NetBDStr, Me.dsFormTiposPruebas.Tables("TIPOSPRUEBAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            Me.dgBase.DataSource = Me.dsFormTiposPruebas.Tables("TIPOSPRUEBAS")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' Selects the bookmarked row only if its index is still present; otherwise the plain
            ' title is restored.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_TIPOPRUEBA")
            Else
                Me.Text = RS_FRM_TIPOSPRUEBAS
            End If

            ' Selecting the result tab does not load the detail, since tabResultado_SelectedIndex
            ' acts only for tbEdicion.
            Me.tabResultado.SelectedTab = Me.tbResultado

            Me.objTiposPruebas.pdmColumnas(Me.dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With no rows the edit fields keep their previous contents.
            If Me.dgBase.RowCount > 0 Then
                With Me.dgBase.CurrentRow
                    Me.txtDescripcion.Text = .Cells("DESCRIPCION").Value.ToString
                    ' Everything except "N", case ignored under Option Compare Text, counts as
                    ' active.
                    Me.chekActivo.Checked = .Cells("ACTIVO").Value.ToString <> "N"
                End With
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' No selected row means no ID to delete.
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim frmdlg As New frmDialogo
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                ' The delete condition is the ID only, unlike the update, which also checks
                ' AUD_FEC_MODIF.
                Me.NetBDStr.pdmBDSetWhere("ID_TIPOPRUEBA", " = ", Me.dgBase.CurrentRow.Cells("ID_TIPOPRUEBA").Value)
                Me.NetBDAdaptador.pdmConectar()
                Try
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("TIPOSPRUEBAS"), Me.NetBDStr)
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The reload starts at the first row, since the deleted row's index may no longer
                ' exist.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If
            ' Disposes the question dialog after either answer.
            frmdlg.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' Fills the edit fields only when the edit tab is selected.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Inserta (agregar o duplicar) o actualiza el registro en una transacción. La actualización
    ''' exige que AUD_FEC_MODIF siga siendo el leído en la grilla; si otro usuario lo cambió no
    ''' se actualiza nada y se revierte.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Marks an open transaction so the Catch rolls back only then, never after a commit or an
        ' earlier rollback.
        Dim oTransaccion As Boolean = False
        Try
            If Me.btnGuardar.Bloqueado Then Exit Sub
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' Keeps the current row index for pdmCargarDatos to reselect after the save.
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
            ' Saved as "S" or "N", which pdmDetalle reads back.
            Me.NetBDStr.pdmBDSetValue("ACTIVO", IIf(Me.chekActivo.Checked, "S", "N"))

            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccion = True

            Dim lResult As Long
            ' Add and duplicate both insert; only edit updates.
            If Me.oInsertaFila Or Me.oDuplicaFila Then
                ' Two separate clock calls, so the creation and modification stamps can differ by
                ' one second.
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("TIPOSPRUEBAS"), Me.NetBDStr)
            Else
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                ' The WHERE clause uses the ID and the AUD_FEC_MODIF seen at search time; if
                ' another user saved since then, no row matches and lResult is 0.
                Me.NetBDStr.pdmBDSetWhere("ID_TIPOPRUEBA", " = ", Me.dgBase.CurrentRow.Cells("ID_TIPOPRUEBA").Value)
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("TIPOSPRUEBAS"), Me.NetBDStr)
            End If

            ' Commit, base save handling and reload happen only when a row was written; otherwise
            ' it rolls back and asks the user to refresh the search.
            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                oTransaccion = False
                MyBase.btnGuardar_Click(sender, e)
                Me.pdmCargarDatos()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                oTransaccion = False
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Closes the adapter whatever the outcome.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' Skips the delete while the button reports Bloqueado.
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        ' Exports the rows already in the table from the last search, not a new query.
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        ' Only the ID and the description are listed as header columns.
        listaCabecera.Add("id_tipoprueba")
        listaCabecera.Add("descripcion")
        Try
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_TIPOSPRUEBAS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("TIPOSPRUEBAS"), Me.dsFormTiposPruebas.Tables("TIPOSPRUEBAS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
