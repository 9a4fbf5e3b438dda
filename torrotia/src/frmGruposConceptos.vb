Option Compare Text

''' <summary>
''' Billing concept groups (GRUPOSCONCEPTOS): search, add, duplicate, edit and delete.
''' </summary>
Public Class frmGruposConceptos
    Implements IAbm

    ''' <summary>
    ''' Only supplies the PDF file name in btnExportarPDF_Click.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Lays out the grid columns after each reload.
    ''' </summary>
    Private objGruposConceptos As New cseGruposConceptos
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    ''' <summary>
    ''' The title set here is the base text that odgBase_Click extends and pdmCargarDatos restores.
    ''' </summary>
    Private Sub frmGruposConceptos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = "Grupos de Conceptos / "

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMGRUPOSCONCEPTOS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMGRUPOSCONCEPTOS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMGRUPOSCONCEPTOS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMGRUPOSCONCEPTOS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMGRUPOSCONCEPTOS_ABM

        ' Called after the process names are assigned; it also connects NetBDAdaptador, which the
        ' combo loaders below read from.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)
    End Sub

    ''' <summary>
    ''' Attaches the search button, grid click and tab change handlers once per form instance; the
    ''' title and permissions wait for Load.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.txtBuscar.StringList.Add("DESCRIPCION|Descripción")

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

    ''' <summary>
    ''' The title becomes the base text followed by the selected row's description, for example
    ''' "Grupos de Conceptos / " plus that description.
    ''' </summary>
    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = "Grupos de Conceptos / " & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field there is no column for the LIKE condition.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' Recreated and cleared on every search so values and conditions from an earlier
            ' delete or save are not reused.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("ID_GRUPOCONCEPTO")
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
            ' AUD_FEC_MODIF is loaded into the grid because btnGuardar_Click compares it in the
            ' update's WHERE.
            Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            ' Wrapping the text in % makes the condition a contains match on the chosen column.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")

            ' Cleared so that only this search's rows remain in the bound table.
            Me.dsFormConceptos.Tables("GRUPOSCONCEPTOS").Clear()
            ' This select neither opens nor closes a connection; it runs on NetBDAdaptador's
            ' current one.
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("GRUPOSCONCEPTOS"), Me.NetBDStr, Me.dsFormConceptos.Tables("GRUPOSCONCEPTOS"))

            Me.dgBase.DataSource = Me.dsFormConceptos.Tables("GRUPOSCONCEPTOS")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' The saved position is reselected only while it is in range; for example, oBookMark 3
            ' with two rows returned selects nothing and resets the title.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_GRUPOCONCEPTO")
            Else
                Me.Text = "Grupos de Conceptos / "
            End If

            ' After every reload the add, duplicate and edit flags are cleared and saving is
            ' disabled; btnGuardar_Click reads the first two flags to choose between insert and
            ' update.
            Me.oDuplicaFila = False
            Me.oInsertaFila = False
            Me.oEditaFila = False
            Me.btnGuardar.Enabled = False

            ' Returns to the results tab, so the edit tab has to be selected again before the
            ' detail reloads.
            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Runs after binding, because assigning DataSource can rebuild the grid's columns.
            Me.objGruposConceptos.pdmColumnas(Me.dgBase)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With no rows the description box keeps its previous text.
            If Me.dgBase.RowCount > 0 Then
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' Nothing is deleted when the grid is empty.
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Dim frmdlg As New frmDialogo
            ' The row is deleted only when the user answers OK.
            If frmdlg.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then

                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDStr.fcnLimpiarListas()
                ' The row is matched by ID_GRUPOCONCEPTO only; AUD_FEC_MODIF is not checked on
                ' delete.
                Me.NetBDStr.pdmBDSetWhere("ID_GRUPOCONCEPTO", " = ", Me.dgBase.CurrentRow.Cells("ID_GRUPOCONCEPTO").Value)
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("GRUPOSCONCEPTOS"), Me.NetBDStr)
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                ' Back to the first row, because the deleted row's index may no longer exist after
                ' the reload.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If

            ' Reached after either answer.
            frmdlg.Dispose()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saving is done in the btnGuardar_Click override.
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

        Try
            ' Validation runs before any connection or transaction is opened.
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' Remembers the current row index so the reload after saving returns to it; 0 when the
            ' grid is empty.
            If dgBase.RowCount = 0 Then
                oBookMark = 0
            Else
                oBookMark = dgBase.CurrentRow.Index
            End If

            NetBDStr = New NetComponentes.NetBDStr

            NetBDAdaptador.pdmConectar()
            ' The transaction starts before the values are built, so each path after this point
            ' ends in a commit or a rollback.
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            NetBDStr.fcnLimpiarListas()
            ' The description and the modification audit fields are written for both insert and
            ' update.
            NetBDStr.pdmBDSetValue("DESCRIPCION", txtDescripcion.Text.Trim)
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

            Dim lResult As Long
            ' Add and duplicate both insert a new row; only an edit updates the current one.
            If oInsertaFila = True Or oDuplicaFila = True Then
                ' Creation audit fields are set only on insert, so an update never changes them.
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("GRUPOSCONCEPTOS"), NetBDStr)
            Else
                NetBDStr.pdmBDSetWhere("ID_GRUPOCONCEPTO", " = ", Me.dgBase.CurrentRow.Cells("ID_GRUPOCONCEPTO").Value)
                ' An edit by another user since the search changes the stored AUD_FEC_MODIF, so
                ' the update affects no row and lResult is 0.
                NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("GRUPOSCONCEPTOS"), NetBDStr)
            End If

            ' Committed only when at least one row was written.
            If lResult > 0 Then
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                ' The base handler runs after the commit, and the reload then reselects the row at
                ' oBookMark.
                MyBase.btnGuardar_Click(sender, e)
                pdmCargarDatos()
            Else
                ' With zero rows written the transaction is discarded and the user is told to
                ' refresh the search.
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()

                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Closes the connection after a commit, a rollback or an error, and also on the early
            ' exit for missing required fields.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' The confirmation and the empty-grid check are inside pdmEliminar.
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click

        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        ' Lower-case headers for the two columns printed in the report.
        listaCabecera.Add("id_grupoconcepto")
        listaCabecera.Add("descripcion")

        Try
            ' Prints whatever rows the last search left in the GRUPOSCONCEPTOS table.
            objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_GRUPOSCONCEPTOS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("GRUPOSCONCEPTOS"), Me.dsFormConceptos.Tables("GRUPOSCONCEPTOS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
