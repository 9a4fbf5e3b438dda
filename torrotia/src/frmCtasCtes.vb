Option Compare Text

''' <summary>
''' Customer current accounts (CUENTASCORRIENTES): search, add, duplicate, edit and delete. Each new
''' account gets its settlement (LIQUIDACIONES), which the invoicing charges and frmCtasCtesLiquidaciones
''' collects. Reporte opens frmCtasCtesFiltros for the accounts listed.
''' </summary>
Public Class frmCtasCtes
    Implements IAbm

    Private objParametros As New cseParametros
    Private objCtasCtes As New cseCtasCtes
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    ''' <summary>
    ''' Sets the title, tags the five ABM buttons for the permission check and fills the person
    ''' combo; if the combo fails to load, the error is shown and the form still opens.
    ''' </summary>
    Private Sub frmCtasCtes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_CTASCTES

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMCTASCTES_ABM
        ' Add, duplicate, edit, delete and report all carry the same process name, so access for
        ' all of them is looked up under one process.
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMCTASCTES_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMCTASCTES_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMCTASCTES_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMCTASCTES_ABM

        ' Called after the process names are assigned; it also connects NetBDAdaptador, which the
        ' combo loader below reads from.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            ' The combo shows "nombre" and its SelectedValue is id_persona, the value pdmDetalle
            ' sets from the grid and btnGuardar_Click writes as ID_PERSONA.
            Me.objParametros.pdmCargarCombo(Me.boxPersonas, Me.objCtasCtes.fcnCargarPersonas(Me.NetBDAdaptador).Tables("PERSONAS_BSQ"), "nombre", "id_persona")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.txtBuscar.StringList.Add("DATOSPERSONALES.NOMBRE|Nombre")
        ' The search columns are table-qualified, like the select list, because the query joins
        ' two tables. Searching the ID uses LIKE as well: typing 5 matches accounts 5, 15 and 50.
        Me.txtBuscar.StringList.Add("CUENTASCORRIENTES.ID_CUENTACORRIENTE|ID")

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
    ''' Appends the person's name, which comes from the joined DATOSPERSONALES row, to the window
    ''' title.
    ''' </summary>
    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_CTASCTES & Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Builds a join select, refills the form's table, binds the grid, reselects the bookmarked row
    ''' and leaves the form in plain browse mode.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field there is no column for the LIKE condition.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A fresh NetBDStr is used so that no value or condition left by an earlier save or
            ' delete enters this query.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_CUENTACORRIENTE")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_PERSONA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.IMP_LIMITE")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.POR_ADICIONAL")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.AUD_FEC_MODIF")
            ' Together these three calls join DATOSPERSONALES to CUENTASCORRIENTES on ID_PERSONA,
            ' which is where NOMBRE comes from.
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasOn("CUENTASCORRIENTES")
            ' The text is wrapped in % on both sides: "ana" matches "Juana" and "Ana María", and
            ' an empty box matches every row whose column is not null.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")

            ' The table is cleared first so that repeated searches do not add the same rows again.
            Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("CUENTASCORRIENTES"), Me.NetBDStr, Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES"))

            Me.dgBase.DataSource = Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' oBookMark is the row index saved by btnGuardar_Click, or 0 after a delete. If it
            ' points past the new result (for example, bookmark 7 with 5 rows), no row is selected
            ' and the plain title is restored.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_CUENTACORRIENTE")
            Else
                Me.Text = RS_FRM_CTASCTES
            End If

            ' Clearing the three mode flags and disabling Guardar means a reload, including the
            ' one after a save or delete, leaves no pending insert or edit for btnGuardar_Click to
            ' act on.
            Me.oDuplicaFila = False
            Me.oInsertaFila = False
            Me.oEditaFila = False
            Me.btnGuardar.Enabled = False

            ' Switching to the results tab does not load the detail, because
            ' tabResultado_SelectedIndex only reacts to tbEdicion.
            Me.tabResultado.SelectedTab = Me.tbResultado

            ' The columns are set up after binding, once the grid has its columns.
            Me.objCtasCtes.pdmColumnas(Me.dgBase)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                Me.boxPersonas.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_PERSONA").Value
                ' A null limit is shown as 0 because the numeric control cannot hold DBNull. A
                ' value outside the control's range throws, and the Catch below shows the error.
                Me.numImpLimite.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("IMP_LIMITE").Value), 0, Me.dgBase.CurrentRow.Cells("IMP_LIMITE").Value)
                Me.numPorAdicional.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("POR_ADICIONAL").Value), 0, Me.dgBase.CurrentRow.Cells("POR_ADICIONAL").Value)
                ' DBNull.ToString gives "", so a null ACTIVO unchecks the box. Under Option
                ' Compare Text, a lowercase "s" also counts as active.
                Me.chkActivo.Checked = (Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "S")
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' With an empty grid there is no current row, so the method returns before asking
            ' anything.
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Dim frmdlg As New frmDialogo
            ' The account and its settlement are deleted only when the user answers OK.
            If frmdlg.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then

                ' One NetBDStr holds the WHERE on ID_CUENTACORRIENTE, and both deletes below reuse
                ' it.
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetWhere("ID_CUENTACORRIENTE", " = ", Me.dgBase.CurrentRow.Cells("ID_CUENTACORRIENTE").Value)
                ' The account's settlement rows are deleted first and then the account itself.
                ' Both deletes run in one transaction, so an error rolls back both.
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("LIQUIDACIONES"), Me.NetBDStr)
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("CUENTASCORRIENTES"), Me.NetBDStr)
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                ' The bookmark returns to the first row because the deleted row's index may no
                ' longer exist.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If

            frmdlg.Dispose()

        Catch ex As Exception
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saving is done by btnGuardar_Click, which this form overrides.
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
    ''' Saves in one transaction: an added or duplicated account is inserted with its settlement
    ''' (amount and balance 0); an edited one is updated only while its AUD_FEC_MODIF still equals the
    ''' value loaded into the grid.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' Only the person is checked here; the limit and percentage always have a value from
            ' their numeric controls.
            If Me.boxPersonas.SelectedValue Is Nothing Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The current row index is kept so that the reload after saving reselects the same
            ' position.
            If dgBase.RowCount = 0 Then
                oBookMark = 0
            Else
                oBookMark = dgBase.CurrentRow.Index
            End If

            NetBDStr = New NetComponentes.NetBDStr

            NetBDAdaptador.pdmConectar()
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            ' These values are shared by insert and update, so AUD_FEC_MODIF and its user are
            ' written on both paths.
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_PERSONA", boxPersonas.SelectedValue)
            NetBDStr.pdmBDSetValue("IMP_LIMITE", numImpLimite.Value)
            NetBDStr.pdmBDSetValue("POR_ADICIONAL", numPorAdicional.Value)
            NetBDStr.pdmBDSetValue("ACTIVO", IIf(chkActivo.Checked, "S", "N"))
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

            Dim lResult As Long
            ' Both the add and the duplicate modes insert a new row; only edit mode updates.
            If oInsertaFila = True Or oDuplicaFila = True Then
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("CUENTASCORRIENTES"), NetBDStr)
                ' The last inserted key is read right after the insert, inside the same
                ' transaction, so it is the new account's ID; fcnConvertirInt32 turns the scalar
                ' into an Integer.
                Dim oId_CuentaCorriente As Integer = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("CUENTASCORRIENTES"), NetBDStr))

                ' The account's settlement, which the invoicing looks up by ID_CUENTACORRIENTE.
                NetBDStr.fcnLimpiarListas()
                ' The settlement starts at 0 for both amount and balance. The commit below depends
                ' only on the account insert's lResult, and an exception here still rolls both
                ' inserts back.
                NetBDStr.pdmBDSetValue("ID_CUENTACORRIENTE", oId_CuentaCorriente)
                NetBDStr.pdmBDSetValue("IMPORTE", 0)
                NetBDStr.pdmBDSetValue("IMP_SALDO", 0)
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("LIQUIDACIONES"), NetBDStr)
            Else
                ' Both the key and AUD_FEC_MODIF must match the values in the grid row. If another
                ' user saved the account after the search, the stored date differs, no row is
                ' updated, lResult is 0 and the transaction is rolled back.
                NetBDStr.pdmBDSetWhere("ID_CUENTACORRIENTE", " = ", Me.dgBase.CurrentRow.Cells("ID_CUENTACORRIENTE").Value)
                NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("CUENTASCORRIENTES"), NetBDStr)
            End If

            If lResult > 0 Then
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                MyBase.btnGuardar_Click(sender, e)
                ' The reload runs before Finally closes the connection, so it reads through the
                ' connection that is still open. It also resets the mode flags and reselects the
                ' bookmarked row.
                pdmCargarDatos()
            Else
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()

                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Me.pdmEliminar()
    End Sub

    ''' <summary>
    ''' The detailed statement (frmCtasCtesFiltros) of the accounts listed in the grid.
    ''' </summary>
    Private Sub btnReporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReporte.Click
        ' Without listed accounts there is nothing to report.
        If Me.dgBase.RowCount = 0 Then Exit Sub
        Dim oCuentas As New List(Of String)
        For Each oRow As DataGridViewRow In Me.dgBase.Rows
            oCuentas.Add(oRow.Cells("ID_CUENTACORRIENTE").Value.ToString)
        Next
        ' The IDs of all listed rows are joined with commas; rows 3, 8 and 12 give "3,8,12". The
        ' filter form is reached through its default instance.
        frmCtasCtesFiltros.oCuentasCorrientesABuscar = String.Join(",", oCuentas)
        frmCtasCtesFiltros.Show()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click

        ' A new exporter is created on each click.
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        ' The headings are column names of the form's CUENTASCORRIENTES table.
        listaCabecera.Add("id_cuentacorriente")
        listaCabecera.Add("nombre")
        listaCabecera.Add("imp_limite")

        Try
            ' Exports the rows currently in the form's table, which are the last search's results,
            ' to a file named by fcnNombreArchivoPDF.
            objExportarPDF.pdmExportarPDF("REPORTE DE CUENTAS CORRIENTES", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("CTASCTES"), Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
