Option Compare Text

''' <summary>
''' Users of the program (ABM): login name, name, mail, active flag, photo and the profiles that
''' give their processes (ACCPERMISOS, edited with frmUsuariosPerfiles). The passwords are stored
''' through cseUsuarios.fcnGuardarClaveEncriptada, as the login reads them, and are never shown.
''' frmUsuariosPerfiles and tblTablasInternas.subtblPerfiles address the default instance
''' (DsFormUsuarios, dgBase).
''' </summary>
Public Class frmUsuarios
    Implements IAbm

    Private objParametros As New cseParametros
    Private objUsuarios As New cseUsuarios
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Key and AUD_FEC_MODIF of the row shown in the edit tab, taken by pdmDetalle while the grid
    ''' is still on screen (the results tab is removed while editing). The update matches both.
    ''' </summary>
    Private oIdActual As Object
    Private oAudFecModifActual As Object

#Region "Metodos Privados, Constructor y Load"

    Private Sub frmUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_USUARIOS

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMUSUARIOS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMUSUARIOS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMUSUARIOS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMUSUARIOS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMUSUARIOS_ABM

        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            Me.pdmCargarPerfiles()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ' Bound here, so the rows added to a new record show before any search.
        Me.dgPerfiles.DataSource = Me.DsFormUsuarios.Tables("ACCPERMISOS")
        Me.txtBuscar.StringList.Add("USUARIO|Usuario")
        Me.txtBuscar.StringList.Add("NOMBRE_APELLIDO|Nombre, Apellido")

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
            Me.Text = RS_FRM_USUARIOS & Me.dgBase.CurrentRow.Cells("USUARIO").Value.ToString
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
                Me.NetBDStr.pdmBDSetValue("ID_USUARIO")
                Me.NetBDStr.pdmBDSetValue("USUARIO")
                Me.NetBDStr.pdmBDSetValue("NOMBRE_APELLIDO")
                Me.NetBDStr.pdmBDSetValue("MAIL")
                Me.NetBDStr.pdmBDSetValue("ACTIVO")
                Me.NetBDStr.pdmBDSetValue("IMAGEN AS FOTO")
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
                Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

                ' Cleared first so repeated searches do not pile duplicate rows into the table.
                Me.DsFormUsuarios.Tables("ACCUSUARIOS").Clear()
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("ACCUSUARIOS"), Me.NetBDStr, Me.DsFormUsuarios.Tables("ACCUSUARIOS"))
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                Me.dgBase.DataSource = Me.DsFormUsuarios.Tables("ACCUSUARIOS")

                Me.pdmInhabilitarHabilitarOpcionesMenu()

                ' The bookmark goes to a column the helper leaves visible; a hidden cell cannot be current.
                If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                    Me.dgBase.Rows(Me.oBookMark).Selected = True
                    Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("USUARIO")
                Else
                    Me.Text = RS_FRM_USUARIOS
                End If

                Me.tabResultado.SelectedTab = Me.tbResultado

                ' Mono builds no grid column for a Byte() field; cseUsuarios hides FOTO, so the grid needs one. An
                ' unbound text column: bound as an image, under Mono a user without a photo (DBNull) breaks the grid.
                If Me.dgBase.Columns("FOTO") Is Nothing Then Me.dgBase.Columns.Add("FOTO", "FOTO")
                ' Both grids: cseUsuarios names the columns of dgBase and dgPerfiles.
                Me.objUsuarios.pdmDataGridColumnas(Me)
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                Me.oIdActual = Me.dgBase.CurrentRow.Cells("ID_USUARIO").Value
                Me.oAudFecModifActual = Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value
                Me.txtUsuario.Text = Me.dgBase.CurrentRow.Cells("USUARIO").Value.ToString
                Me.txtNombreApellido.Text = Me.dgBase.CurrentRow.Cells("NOMBRE_APELLIDO").Value.ToString
                Me.txtMail.Text = Me.dgBase.CurrentRow.Cells("MAIL").Value.ToString
                Me.chkActivo.Checked = (Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "S")
                ' The stored password is not shown; a new one replaces it only when typed.
                Me.txtClave.Text = Nothing
                ' The stored password is not shown; a new one replaces it only when typed.
                Me.txtClavePDF.Text = Nothing
                Dim oFoto As Object = CType(Me.dgBase.CurrentRow.DataBoundItem, DataRowView).Row("FOTO")
                Me.picFoto.Image = If(IsDBNull(oFoto), Nothing, Me.NetFunciones.fcnBytesImagen(oFoto))
                Me.pdmCargarPerfilesUsuario(Me.oIdActual)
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
        Dim oId As Object = Me.dgBase.CurrentRow.Cells("ID_USUARIO").Value
        Try
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", oId)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCPERMISOS"), Me.NetBDStr)
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", oId)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCUSUARIOS"), Me.NetBDStr)
            Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
        Catch ex As Exception
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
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
            Me.NetBDStr.pdmBDSetValue("USUARIO", Me.txtUsuario.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("NOMBRE_APELLIDO", Me.txtNombreApellido.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("MAIL", Me.txtMail.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("ACTIVO", IIf(Me.chkActivo.Checked, "S", "N"))
            Me.NetBDStr.pdmBDSetValue("IMAGEN", Me.NetFunciones.fcnImagenBytes(Me.picFoto.Image))

            If Me.oInsertaFila = True Or Me.oDuplicaFila = True Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("ACCUSUARIOS"), Me.NetBDStr)
                ' Read right after the insert, on the same connection, so it is this row's key.
                Me.NetBDStr.fcnLimpiarListas()
                oIdGuardado = Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("ACCUSUARIOS"), Me.NetBDStr)
            Else
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_USUARIO", " = ", Me.oIdActual)
                ' Optimistic check: nothing matches when another user saved the row since it was loaded.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.oAudFecModifActual)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("ACCUSUARIOS"), Me.NetBDStr)
            End If
            ' The user's profiles (ACCPERMISOS): a new or duplicated user gets every listed profile; an edited one
            ' gets the rows added ("A"), loses the ones removed ("B") and changes the edited ones ("M").
            If lResult > 0 Then
                For Each oFila As DataRow In Me.DsFormUsuarios.Tables("ACCPERMISOS").Rows
                    If oFila("ABM").ToString = "B" Then
                        If Not (Me.oInsertaFila Or Me.oDuplicaFila) Then
                            Me.NetBDStr.fcnLimpiarListas()
                            Me.NetBDStr.pdmBDSetWhere("ID_PERMISO", "=", oFila("ID_PERMISO"))
                            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("ACCPERMISOS"), Me.NetBDStr)
                        End If
                    ElseIf Me.oInsertaFila Or Me.oDuplicaFila Or oFila("ABM").ToString = "A" Then
                        Me.NetBDStr.fcnLimpiarListas()
                        Me.NetBDStr.pdmBDSetValue("ID_USUARIO", oIdGuardado)
                        Me.NetBDStr.pdmBDSetValue("ID_PERFIL", oFila("ID_PERFIL"))
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("ACCPERMISOS"), Me.NetBDStr)
                    ElseIf oFila("ABM").ToString = "M" Then
                        Me.NetBDStr.fcnLimpiarListas()
                        Me.NetBDStr.pdmBDSetValue("ID_PERFIL", oFila("ID_PERFIL"))
                        Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        Me.NetBDStr.pdmBDSetWhere("ID_PERMISO", "=", oFila("ID_PERMISO"))
                        Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("ACCPERMISOS"), Me.NetBDStr)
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
            Try
                ' Left blank, the stored passwords are kept.
                If Me.txtClave.Text <> "" Then Me.objUsuarios.fcnGuardarClaveEncriptada(CInt(oIdGuardado), Me.txtClave.Text, Me.txtClavePDF.Text)
            Catch ex As Exception
                frmDialogo.Mostrar("Error", "Error", ex)
            End Try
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
        listaCabecera.Add("usuario")
        listaCabecera.Add("nombre_apellido")
        Try
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_USUARIOS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("USUARIOS"), Me.DsFormUsuarios.Tables("ACCUSUARIOS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The profiles frmUsuariosPerfiles offers; it reads them from this form's default instance.
    ''' </summary>
    Private Sub pdmCargarPerfiles()
        Dim oNetBDStr As New NetComponentes.NetBDStr
        oNetBDStr.pdmBDSetValue("ID_PERFIL")
        oNetBDStr.pdmBDSetValue("DESCRIPCION")
        Me.DsFormUsuarios.Tables("ACCPERFILES").Clear()
        Me.NetBDAdaptador.pdmConectar()
        Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectSql("ACCPERFILES"), oNetBDStr, Me.DsFormUsuarios.Tables("ACCPERFILES"))
        Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
    End Sub

    ''' <summary>
    ''' Loads the profiles of one user, with each profile's description, into ACCPERMISOS (dgPerfiles).
    ''' </summary>
    Private Sub pdmCargarPerfilesUsuario(ByVal oIdUsuario As Object)
        Dim oNetBDStr As New NetComponentes.NetBDStr
        oNetBDStr.pdmBDSetValue("ID_PERMISO")
        oNetBDStr.pdmBDSetValue("ID_USUARIO")
        oNetBDStr.pdmBDSetValue("ID_PERFIL")
        oNetBDStr.pdmBDSetValue("(SELECT ACCPERFILES.DESCRIPCION FROM ACCPERFILES WHERE ACCPERFILES.ID_PERFIL = ACCPERMISOS.ID_PERFIL) AS DESCRIPCION")
        oNetBDStr.pdmBDSetWhere("ID_USUARIO", "=", oIdUsuario)
        Me.DsFormUsuarios.Tables("ACCPERMISOS").Clear()
        Me.NetBDAdaptador.pdmConectar()
        Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectSql("ACCPERMISOS"), oNetBDStr, Me.DsFormUsuarios.Tables("ACCPERMISOS"))
        Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        If Me.btnAgregar.Bloqueado Then Exit Sub
        ' Runs after the base part, which shows the edit tab (loading the selected user) and clears the
        ' edit controls; a new user starts without profiles or photo.
        Me.DsFormUsuarios.Tables("ACCPERMISOS").Clear()
        Me.picFoto.Image = Nothing
    End Sub

    Private Sub agregarperfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregarperfil.Click
        Try
            Using frmPerfil As New frmUsuariosPerfiles
                frmPerfil.oInsertaFila = True
                frmPerfil.oABM = "A"
                frmPerfil.oIndice = Me.DsFormUsuarios.Tables("ACCPERMISOS").Rows.Count
                frmPerfil.ShowDialog()
            End Using
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub editarperfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editarperfil.Click
        Try
            If Me.dgPerfiles.RowCount > 0 Then
                Using frmPerfil As New frmUsuariosPerfiles
                    frmPerfil.oInsertaFila = False
                    frmPerfil.row = Me.DsFormUsuarios.Tables("ACCPERMISOS").Select("ID_PERMISO = " & Me.dgPerfiles.CurrentRow.Cells("ID_PERMISO").Value.ToString).First
                    ' A row not saved yet stays "A"; a stored one becomes "M".
                    frmPerfil.oABM = Me.objParametros.fcnDevolverLetraABM(frmPerfil.row("ABM").ToString)
                    frmPerfil.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub eliminarperfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminarperfil.Click
        Try
            If Me.dgPerfiles.RowCount > 0 Then
                Dim oFila As DataRow = Me.DsFormUsuarios.Tables("ACCPERMISOS").Select("ID_PERMISO = " & Me.dgPerfiles.CurrentRow.Cells("ID_PERMISO").Value.ToString).First
                ' A row not saved yet just leaves the list; a stored one is marked and deleted on save.
                If oFila("ABM").ToString = "A" Then
                    Me.DsFormUsuarios.Tables("ACCPERMISOS").Rows.Remove(oFila)
                Else
                    oFila("ABM") = "B"
                End If
                Me.DsFormUsuarios.Tables("ACCPERMISOS").AcceptChanges()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub cargarfoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cargarfoto.Click
        Try
            Using oDialogo As New OpenFileDialog
                oDialogo.Filter = "Imágenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
                If oDialogo.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Read through bytes, so the file is not kept open.
                    Me.picFoto.Image = Me.NetFunciones.fcnBytesImagen(Me.NetFunciones.fcnArchivoBytes(oDialogo.FileName))
                End If
            End Using
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub quitarfoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles quitarfoto.Click
        Me.picFoto.Image = Nothing
    End Sub

End Class
