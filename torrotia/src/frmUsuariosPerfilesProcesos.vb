Option Compare Text

''' <summary>
''' Profiles (ABM) and the processes each one allows (ACCPERPRO, added with
''' frmUsuariosPerfilesProcesosAgregar, which addresses the default instance: dsFormPerfiles,
''' dgBase). NetPermisos grants a user the processes of its profiles.
''' </summary>
Public Class frmUsuariosPerfilesProcesos
    Implements IAbm

    Private objParametros As New cseParametros
    Private objUsuariosPerfilesProcesos As New cseUsuariosPerfilesProcesos
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Key and AUD_FEC_MODIF of the row shown in the edit tab, taken by pdmDetalle while the grid
    ''' is still on screen (the results tab is removed while editing). The update matches both.
    ''' </summary>
    Private oIdActual As Object
    Private oAudFecModifActual As Object

#Region "Metodos Privados, Constructor y Load"

    Private Sub frmUsuariosPerfilesProcesos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_USUARIOSPERFILESPROCESOS

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMUSUARIOSPERFILESPROCESOS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMUSUARIOSPERFILESPROCESOS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMUSUARIOSPERFILESPROCESOS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMUSUARIOSPERFILESPROCESOS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMUSUARIOSPERFILESPROCESOS_ABM

        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ' Bound here, so the rows added to a new record show before any search.
        Me.dgProcesos.DataSource = Me.dsFormPerfiles.Tables("ACCPERPRO")
        Me.txtBuscar.StringList.Add("DESCRIPCION|Descripción")

        'Agrego el handle del botón oButton del control de búsquedas
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        'Agrego el handle del dgbase para que al hacer click en el detalle pueda cargar los controles correctos
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        'Agrego el handle para cuando se cambia el tabulador y cargar automaticamente los datos del detalle en el formulario
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex

    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_USUARIOSPERFILESPROCESOS & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field, nothing is reloaded and the grid keeps its rows.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
            Else
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("ID_PERFIL")
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
                Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

                ' Cleared first so repeated searches do not pile duplicate rows into the table.
                Me.dsFormPerfiles.Tables("ACCPERFILES").Clear()
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("ACCPERFILES"), Me.NetBDStr, Me.dsFormPerfiles.Tables("ACCPERFILES"))
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                Me.dgBase.DataSource = Me.dsFormPerfiles.Tables("ACCPERFILES")

                Me.pdmInhabilitarHabilitarOpcionesMenu()

                ' The bookmark goes to a column the helper leaves visible; a hidden cell cannot be current.
                If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                    Me.dgBase.Rows(Me.oBookMark).Selected = True
                    Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("DESCRIPCION")
                Else
                    Me.Text = RS_FRM_USUARIOSPERFILESPROCESOS
                End If

                Me.tabResultado.SelectedTab = Me.tbResultado

                ' Both grids: cseUsuariosPerfilesProcesos names the columns of dgBase and dgProcesos.
                Me.objUsuariosPerfilesProcesos.pdmDataGridColumnas(Me)
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                Me.oIdActual = Me.dgBase.CurrentRow.Cells("ID_PERFIL").Value
                Me.oAudFecModifActual = Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
                Me.pdmCargarProcesos(Me.oIdActual)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            Dim frmdlg As New frmDialogo
            ' The row is deleted only when the user answers OK.
            If Me.dgBase.RowCount > 0 AndAlso frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.pdmEliminarRegistro()
            End If
            frmdlg.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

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
    ''' Deletes the row selected in the grid by its key, in one transaction, and reloads the search.
    ''' </summary>
    Friend Sub pdmEliminarRegistro()
        Dim oId As Object = Me.dgBase.CurrentRow.Cells("ID_PERFIL").Value
        Try
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetWhere("ID_PERFIL", "=", oId)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCPERPRO"), Me.NetBDStr)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCPERMISOS"), Me.NetBDStr)
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetWhere("ID_PERFIL", "=", oId)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCPERFILES"), Me.NetBDStr)
            Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
        Catch ex As Exception
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
        ' The profiles frmUsuarios offers (its default instance).
        tblTablasInternas.subtblPerfiles()
        Me.oBookMark = 0
        Me.pdmCargarDatos()
    End Sub

    ''' <summary>
    ''' Saves the edit tab in one transaction: a new or duplicated row is inserted with the four
    ''' audit fields; an edited row is updated only while its AUD_FEC_MODIF is still the one loaded.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Blocked, or a required field empty: the base part leaves the user on the edit tab.
        If Me.btnGuardar.Bloqueado Or Me.NetFunciones.fcnRequeridoYVacio(Me) = True Then Exit Sub

        Dim lResult As Long = 0
        Dim oIdGuardado As Object = Me.oIdActual
        Try
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)

            If Me.oInsertaFila = True Or Me.oDuplicaFila = True Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("ACCPERFILES"), Me.NetBDStr)
                ' Read right after the insert, on the same connection, so it is this row's key.
                Me.NetBDStr.fcnLimpiarListas()
                oIdGuardado = Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("ACCPERFILES"), Me.NetBDStr)
            Else
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_PERFIL", " = ", Me.oIdActual)
                ' Optimistic check: nothing matches when another user saved the row since it was loaded.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.oAudFecModifActual)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("ACCPERFILES"), Me.NetBDStr)
            End If
            ' The profile's processes (ACCPERPRO): a new or duplicated profile gets every listed process; an
            ' edited one gets the rows added ("A") and loses the ones removed ("B").
            If lResult > 0 Then
                For Each oFila As DataRow In Me.dsFormPerfiles.Tables("ACCPERPRO").Rows
                    If oFila("ABM").ToString = "B" Then
                        If Not (Me.oInsertaFila Or Me.oDuplicaFila) Then
                            Me.NetBDStr.fcnLimpiarListas()
                            Me.NetBDStr.pdmBDSetWhere("ID_REPERCOOR", "=", oFila("ID_REPERCOOR"))
                            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCPERPRO"), Me.NetBDStr)
                        End If
                    ElseIf Me.oInsertaFila Or Me.oDuplicaFila Or oFila("ABM").ToString = "A" Then
                        Me.NetBDStr.fcnLimpiarListas()
                        Me.NetBDStr.pdmBDSetValue("ID_PERFIL", oIdGuardado)
                        Me.NetBDStr.pdmBDSetValue("ID_PROCESO", oFila("ID_PROCESO"))
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("ACCPERPRO"), Me.NetBDStr)
                    End If
                Next
            End If

            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                frmDialogo.Mostrar(RS_CAMBIOS_RECHAZADOS_TITULO, RS_CAMBIOS_RECHAZADOS_LEYENDA, RS_CAMBIOS_RECHAZADOS_MENSAJE, RS_CAMBIOS_RECHAZADOS_DESCRIPCION, frmDialogo.Identificador.iError)
            End If
        Catch ex As Exception
            lResult = 0
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

        If lResult > 0 Then
            ' The profiles frmUsuarios offers (its default instance).
            tblTablasInternas.subtblPerfiles()
            MyBase.btnGuardar_Click(sender, e)
            ' The search is repeated only once one has been made; before that there is no field to search by.
            If Me.txtBuscar.CodigoABuscar <> Nothing Then Me.pdmCargarDatos()
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("descripcion")
        Try
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_PERFILES, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("PERFILES"), Me.dsFormPerfiles.Tables("ACCPERFILES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the processes of one profile, with each process name, into ACCPERPRO (dgProcesos).
    ''' </summary>
    Private Sub pdmCargarProcesos(ByVal oIdPerfil As Object)
        Dim oNetBDStr As New NetComponentes.NetBDStr
        oNetBDStr.pdmBDSetValue("ID_REPERCOOR")
        oNetBDStr.pdmBDSetValue("ID_PERFIL")
        oNetBDStr.pdmBDSetValue("ID_PROCESO")
        oNetBDStr.pdmBDSetValue("(SELECT ACCPROCESOS.DESCRIPCION FROM ACCPROCESOS WHERE ACCPROCESOS.ID_PROCESO = ACCPERPRO.ID_PROCESO) AS PROCESO")
        oNetBDStr.pdmBDSetWhere("ID_PERFIL", "=", oIdPerfil)
        Me.dsFormPerfiles.Tables("ACCPERPRO").Clear()
        Me.NetBDAdaptador.pdmConectar()
        Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectSql("ACCPERPRO"), oNetBDStr, Me.dsFormPerfiles.Tables("ACCPERPRO"))
        Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        If Me.btnAgregar.Bloqueado Then Exit Sub
        ' Runs after the base part, which shows the edit tab (loading the selected profile); a new
        ' profile starts without processes.
        Me.dsFormPerfiles.Tables("ACCPERPRO").Clear()
    End Sub

    Private Sub agregarproceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregarproceso.Click
        Try
            ' The dialog adds the processes it finds and the user selects into this form's default
            ' instance (dsFormPerfiles.ACCPERPRO).
            Using frmProceso As New frmUsuariosPerfilesProcesosAgregar
                frmProceso.oInsertaFila = True
                frmProceso.oABM = "A"
                frmProceso.oIndice = Me.dsFormPerfiles.Tables("ACCPERPRO").Rows.Count
                frmProceso.ShowDialog()
            End Using
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub eliminarproceso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminarproceso.Click
        Try
            If Me.dgProcesos.RowCount > 0 Then
                Dim oFila As DataRow = Me.dsFormPerfiles.Tables("ACCPERPRO").Select("ID_REPERCOOR = " & Me.dgProcesos.CurrentRow.Cells("ID_REPERCOOR").Value.ToString).First
                ' A row not saved yet just leaves the list; a stored one is marked and deleted on save.
                If oFila("ABM").ToString = "A" Then
                    Me.dsFormPerfiles.Tables("ACCPERPRO").Rows.Remove(oFila)
                Else
                    oFila("ABM") = "B"
                End If
                Me.dsFormPerfiles.Tables("ACCPERPRO").AcceptChanges()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
