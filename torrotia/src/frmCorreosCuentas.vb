Option Compare Text

''' <summary>
''' Mail accounts (ABM) used to send mail; account 1 sends errors, updates and password recoveries.
''' The password is stored through cseCorreosCuentas, encrypted as the mail code reads it, and is
''' never shown.
''' </summary>
Public Class frmCorreosCuentas
    Implements IAbm

    Private objParametros As New cseParametros
    Private objCorreosCuentas As New cseCorreosCuentas
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Key and AUD_FEC_MODIF of the row shown in the edit tab, taken by pdmDetalle while the grid
    ''' is still on screen (the results tab is removed while editing). The update matches both.
    ''' </summary>
    Private oIdActual As Object
    Private oAudFecModifActual As Object
    Private objUsuarios As New cseUsuarios

#Region "Metodos Privados, Constructor y Load"

    Private Sub frmCorreosCuentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_CORREOSCUENTAS

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMCORREOSCUENTAS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMCORREOSCUENTAS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMCORREOSCUENTAS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMCORREOSCUENTAS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMCORREOSCUENTAS_ABM

        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            Me.objParametros.pdmCargarCombo(Me.boxUsuarios, Me.objUsuarios.fcnUsuarios(Me.NetBDAdaptador).Tables("ACCUSUARIOS_BSQ"), "nombre_apellido", "id_usuario")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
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
            Me.Text = RS_FRM_CORREOSCUENTAS & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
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
                Me.NetBDStr.pdmBDSetValue("ID_CORREOCUENTA")
                Me.NetBDStr.pdmBDSetValue("ID_USUARIO")
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
                Me.NetBDStr.pdmBDSetValue("DIRECCION")
                Me.NetBDStr.pdmBDSetValue("SMTP")
                Me.NetBDStr.pdmBDSetValue("PUERTO")
                Me.NetBDStr.pdmBDSetValue("USUARIO")
                Me.NetBDStr.pdmBDSetValue("FIRMA")
                Me.NetBDStr.pdmBDSetValue("SSL_ACTIVO")
                Me.NetBDStr.pdmBDSetValue("ACTIVO")
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
                Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

                ' Cleared first so repeated searches do not pile duplicate rows into the table.
                Me.dsFormCorreosCuentas.Tables("CORREOSCUENTAS").Clear()
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("CORREOSCUENTAS"), Me.NetBDStr, Me.dsFormCorreosCuentas.Tables("CORREOSCUENTAS"))
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                Me.dgBase.DataSource = Me.dsFormCorreosCuentas.Tables("CORREOSCUENTAS")

                Me.pdmInhabilitarHabilitarOpcionesMenu()

                ' The bookmark goes to a column the helper leaves visible; a hidden cell cannot be current.
                If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                    Me.dgBase.Rows(Me.oBookMark).Selected = True
                    Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("DESCRIPCION")
                Else
                    Me.Text = RS_FRM_CORREOSCUENTAS
                End If

                Me.tabResultado.SelectedTab = Me.tbResultado

                Me.objCorreosCuentas.pdmColumnas(Me.dgBase)
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                Me.oIdActual = Me.dgBase.CurrentRow.Cells("ID_CORREOCUENTA").Value
                Me.oAudFecModifActual = Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value
                Me.boxUsuarios.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_USUARIO").Value
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
                Me.txtDireccion.Text = Me.dgBase.CurrentRow.Cells("DIRECCION").Value.ToString
                Me.txtSmtp.Text = Me.dgBase.CurrentRow.Cells("SMTP").Value.ToString
                Me.txtPuerto.Text = Me.dgBase.CurrentRow.Cells("PUERTO").Value.ToString
                Me.txtUsuario.Text = Me.dgBase.CurrentRow.Cells("USUARIO").Value.ToString
                ' The stored password is not shown; a new one replaces it only when typed.
                Me.txtPassword.Text = Nothing
                Me.txtFirma.Text = Me.dgBase.CurrentRow.Cells("FIRMA").Value.ToString
                Me.chkSslActivo.Checked = (Me.dgBase.CurrentRow.Cells("SSL_ACTIVO").Value.ToString = "S")
                Me.chkActivo.Checked = (Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "S")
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
        Dim oId As Object = Me.dgBase.CurrentRow.Cells("ID_CORREOCUENTA").Value
        Try
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetWhere("ID_CORREOCUENTA", "=", oId)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("CORREOSCUENTAS"), Me.NetBDStr)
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
            Me.NetBDStr.pdmBDSetValue("ID_USUARIO", Me.boxUsuarios.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("DIRECCION", Me.txtDireccion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("SMTP", Me.txtSmtp.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("PUERTO", Me.txtPuerto.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("USUARIO", Me.txtUsuario.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("FIRMA", Me.txtFirma.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("SSL_ACTIVO", IIf(Me.chkSslActivo.Checked, "S", "N"))
            Me.NetBDStr.pdmBDSetValue("ACTIVO", IIf(Me.chkActivo.Checked, "S", "N"))

            If Me.oInsertaFila = True Or Me.oDuplicaFila = True Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("CORREOSCUENTAS"), Me.NetBDStr)
                ' Read right after the insert, on the same connection, so it is this row's key.
                Me.NetBDStr.fcnLimpiarListas()
                oIdGuardado = Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("CORREOSCUENTAS"), Me.NetBDStr)
            Else
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_CORREOCUENTA", " = ", Me.oIdActual)
                ' Optimistic check: nothing matches when another user saved the row since it was loaded.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.oAudFecModifActual)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("CORREOSCUENTAS"), Me.NetBDStr)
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
                ' Left blank, the stored password is kept.
                If Me.txtPassword.Text <> "" Then Me.objCorreosCuentas.fcnGuardarClaveEncriptada(CInt(oIdGuardado), Me.txtPassword.Text)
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
        listaCabecera.Add("descripcion")
        listaCabecera.Add("direccion")
        Try
            Me.objExportarPDF.pdmExportarPDF("REPORTE DE CUENTAS DE CORREO", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("CORREOSCUENTAS"), Me.dsFormCorreosCuentas.Tables("CORREOSCUENTAS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
