Option Compare Text

''' <summary>
''' Billing concepts (CONCEPTOS) with their group, type, VAT rate, amount and units: search, add, duplicate, edit
''' and delete. ACTIVO marks the concepts the invoicing offers.
''' </summary>
Public Class frmConceptos
    Implements IAbm

    Private objParametros As New cseParametros
    Private objConceptos As New cseConceptos
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    ''' <summary>
    ''' Runs when the form loads. The combo boxes are filled here rather than in the constructor
    ''' because they read through NetBDAdaptador, which is connected only after BuscarAcceso.
    ''' </summary>
    Private Sub frmConceptos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = "Conceptos / "

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMCONCEPTOS_ABM
        ' All five buttons share one process name, so a single permission entry controls adding,
        ' duplicating, editing, deleting and reporting together.
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMCONCEPTOS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMCONCEPTOS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMCONCEPTOS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMCONCEPTOS_ABM

        ' Called after the process names are assigned; it also connects NetBDAdaptador, which the
        ' combo loaders below read from.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            ' All four combo loads share one Try, so if one of them throws, the combos after it
            ' stay empty. Each combo shows descripcion and holds the id as its value; pdmDetalle
            ' selects entries by that value and btnGuardar saves it back.
            Me.objParametros.pdmCargarCombo(Me.boxGruposConceptos, Me.objConceptos.fcnCargarGruposConceptos(Me.NetBDAdaptador).Tables("GRUPOSCONCEPTOS_BSQ"), "descripcion", "id_grupoconcepto")
            Me.objParametros.pdmCargarCombo(Me.boxTiposConceptos, Me.objConceptos.fcnCargarTiposConceptos(Me.NetBDAdaptador).Tables("TIPOSCONCEPTOS_BSQ"), "descripcion", "id_tipoconcepto")
            Me.objParametros.pdmCargarCombo(Me.boxTiposAlicuotas, Me.objConceptos.fcnCargarTiposAlicuotas(Me.NetBDAdaptador).Tables("TIPOSALICUOTAS_BSQ"), "descripcion", "id_tipoalicuota")
            ' Only the unit combo receives the extra "NINGUNA" argument.
            Me.objParametros.pdmCargarCombo(Me.boxTiposUnidades, Me.objConceptos.fcnCargarTiposUnidades(Me.NetBDAdaptador).Tables("TIPOSUNIDADES_BSQ"), "descripcion", "id_tipounidad", "NINGUNA")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.txtBuscar.StringList.Add("CONCEPTOS.DESCRIPCION|Descripción")
        ' Each entry pairs a qualified column with its label, separated by a pipe. Every column
        ' listed here is present in the join that pdmCargarDatos builds.
        Me.txtBuscar.StringList.Add("GRUPOSCONCEPTOS.DESCRIPCION|Grupo")
        Me.txtBuscar.StringList.Add("TIPOSCONCEPTOS.DESCRIPCION|Tipo")

        'Agrego el handle del botón oButton del control de búsquedas
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        'Agrego el handle del dgbase para que al hacer click en el detalle pueda cargar los controles correctos
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        'Agreo el handle para cuando se cambia el tabulador y cargar automaticamente los datos del detalle en el formulario
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex

    End Sub
#End Region

#Region "Método de la interface IAbm"

    ''' <summary>
    ''' The search button runs a fresh query with the current search text.
    ''' </summary>
    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        ' On an empty grid the window title is left as it was.
        If Me.dgBase.RowCount > 0 Then
            Me.Text = "Conceptos / " & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field there is no column for the LIKE condition.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A new builder is created for each search so that values and conditions from an
            ' earlier query or save cannot carry over.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ID_CONCEPTO")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ID_GRUPOCONCEPTO")
            Me.NetBDStr.pdmBDSetValue("GRUPOSCONCEPTOS.DESCRIPCION AS GRUPO")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOCONCEPTO")
            Me.NetBDStr.pdmBDSetValue("TIPOSCONCEPTOS.DESCRIPCION AS TIPO")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOMONEDA")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.IMP_UNITARIO")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOUNIDAD")
            Me.NetBDStr.pdmBDSetValue("TIPOSUNIDADES.DESCRIPCION AS TIPOUNIDAD")
            Me.NetBDStr.pdmBDSetValue("TIPOSUNIDADES.VALOR")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.CANT_UNIDADES")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.USA_IMPORTECALCULADO")
            ' The calculated amount is computed in the query, not stored. For example,
            ' CANT_UNIDADES 3 with a unit VALOR of 250 gives IMP_CALCULADO 750.
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.CANT_UNIDADES * TIPOSUNIDADES.VALOR AS IMP_CALCULADO")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOALICUOTA")
            Me.NetBDStr.pdmBDSetValue("CONCEPTOS.AUD_FEC_MODIF")
            ' Join keys, joined tables and ON tables are given in the same order, three of each,
            ' and all of them are joined from CONCEPTOS.
            Me.NetBDStr.pdmBDSetJoin("ID_GRUPOCONCEPTO")
            Me.NetBDStr.pdmBDSetJoin("ID_TIPOCONCEPTO")
            Me.NetBDStr.pdmBDSetJoin("ID_TIPOUNIDAD")
            Me.NetBDStr.pdmBDSetTablasJoin("GRUPOSCONCEPTOS")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSCONCEPTOS")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSUNIDADES")
            Me.NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
            Me.NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
            Me.NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
            ' The search text is wrapped in % so it matches anywhere in the column. An empty box
            ' produces %%, which matches every row whose column is not null.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")

            ' The table is cleared first so the new results replace the previous ones instead of
            ' being appended to them.
            Me.dsFormConceptos.Tables("CONCEPTOS").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("CONCEPTOS"), Me.NetBDStr, Me.dsFormConceptos.Tables("CONCEPTOS"))

            Me.dgBase.DataSource = Me.dsFormConceptos.Tables("CONCEPTOS")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' oBookMark reselects the row that was current before a save. If the result now has
            ' fewer rows, no row is selected. For example, a bookmark of 5 with 3 rows fails 5 <=
            ' 2, so only the title is reset.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_CONCEPTO")
            Else
                Me.Text = "Conceptos / "
            End If

            ' Clearing the flags makes the next save an update unless add or duplicate sets them
            ' again, because btnGuardar_Click checks these flags.
            Me.oDuplicaFila = False
            Me.oInsertaFila = False
            Me.oEditaFila = False
            Me.btnGuardar.Enabled = False

            ' The form returns to the results tab. Choosing the edit tab again reloads the detail
            ' through tabResultado_SelectedIndex.
            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Column setup runs after the table is bound, so it applies to the new columns.
            Me.objConceptos.pdmColumnas(Me.dgBase)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With no rows, the edit controls keep whatever values they already had.
            If Me.dgBase.RowCount > 0 Then
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
                Me.boxGruposConceptos.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_GRUPOCONCEPTO").Value
                Me.boxTiposConceptos.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPOCONCEPTO").Value
                Me.boxTiposAlicuotas.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPOALICUOTA").Value
                ' A null amount is shown as 0, because the numeric control cannot hold DBNull.
                Me.numImpUnitario.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("IMP_UNITARIO").Value), 0, Me.dgBase.CurrentRow.Cells("IMP_UNITARIO").Value)
                Me.boxTiposUnidades.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPOUNIDAD").Value
                Me.numCantUnidades.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("CANT_UNIDADES").Value), 0, Me.dgBase.CurrentRow.Cells("CANT_UNIDADES").Value)
                ' Under Option Compare Text this comparison ignores case, so both "S" and "s"
                ' check the box. Any other value, including an empty one, leaves it unchecked.
                Me.chkUsaImporteCalculado.Checked = (Me.dgBase.CurrentRow.Cells("USA_IMPORTECALCULADO").Value.ToString = "S")
                Me.chkActivo.Checked = (Me.dgBase.CurrentRow.Cells("ACTIVO").Value.ToString = "S")
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' An empty grid has no current row to delete.
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Dim frmdlg As New frmDialogo
            ' The row is deleted only when the user answers OK.
            If frmdlg.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then

                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDStr.fcnLimpiarListas()
                ' The delete matches on ID_CONCEPTO only. Unlike an update, it does not compare
                ' AUD_FEC_MODIF.
                Me.NetBDStr.pdmBDSetWhere("ID_CONCEPTO", " = ", Me.dgBase.CurrentRow.Cells("ID_CONCEPTO").Value)
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("CONCEPTOS"), Me.NetBDStr)
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                ' The bookmark goes back to the first row because the deleted row's index may no
                ' longer exist after the reload.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If

            ' The dialog is disposed whether or not the user confirmed.
            frmdlg.Dispose()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saving is handled in the btnGuardar_Click override, and this interface member has no body.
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
            ' The required-field check runs before any connection or transaction is opened, so
            ' returning early leaves nothing to close.
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The current row index is saved so that pdmCargarDatos can reselect the same row
            ' after the reload.
            If dgBase.RowCount = 0 Then
                oBookMark = 0
            Else
                oBookMark = dgBase.CurrentRow.Index
            End If

            NetBDStr = New NetComponentes.NetBDStr

            NetBDAdaptador.pdmConectar()
            ' Every save statement runs inside this transaction, which is committed or rolled back
            ' below.
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("DESCRIPCION", txtDescripcion.Text.Trim)
            NetBDStr.pdmBDSetValue("ID_GRUPOCONCEPTO", boxGruposConceptos.SelectedValue)
            NetBDStr.pdmBDSetValue("ID_TIPOCONCEPTO", boxTiposConceptos.SelectedValue)
            NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA", boxTiposAlicuotas.SelectedValue)
            NetBDStr.pdmBDSetValue("IMP_UNITARIO", numImpUnitario.Value)
            NetBDStr.pdmBDSetValue("ID_TIPOUNIDAD", boxTiposUnidades.SelectedValue)
            NetBDStr.pdmBDSetValue("CANT_UNIDADES", numCantUnidades.Value)
            NetBDStr.pdmBDSetValue("USA_IMPORTECALCULADO", IIf(chkUsaImporteCalculado.Checked, "S", "N"))
            NetBDStr.pdmBDSetValue("ACTIVO", IIf(chkActivo.Checked, "S", "N"))
            ' The new timestamp written here is the value that the next edit's WHERE clause will
            ' compare against once the grid is reloaded.
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

            Dim lResult As Long
            ' A duplicated row is inserted as a new concept built from the current control values,
            ' and it also gets its own creation audit fields.
            If oInsertaFila = True Or oDuplicaFila = True Then
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("CONCEPTOS"), NetBDStr)
            Else
                NetBDStr.pdmBDSetWhere("ID_CONCEPTO", " = ", Me.dgBase.CurrentRow.Cells("ID_CONCEPTO").Value)
                ' If another user saved this concept after the search, the stored AUD_FEC_MODIF no
                ' longer matches the grid value. The update then affects 0 rows, and the result
                ' check below rolls it back.
                NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("CONCEPTOS"), NetBDStr)
            End If

            ' A result of zero is treated as a concurrency rejection rather than an error, so no
            ' exception is raised for it.
            If lResult > 0 Then
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                ' The base handler and the reload run only after the commit, so the grid shows the
                ' saved data.
                MyBase.btnGuardar_Click(sender, e)
                pdmCargarDatos()
            Else
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()

                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' Any exception rolls back the whole save. The Finally block closes the connection on
            ' every path out of the Try.
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click

        ' A new exporter is created for each click. The header list names the table columns to
        ' export, in this order.
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_concepto")
        listaCabecera.Add("descripcion")
        listaCabecera.Add("grupo")
        listaCabecera.Add("tipo")
        listaCabecera.Add("imp_unitario")

        Try
            ' The export reads the CONCEPTOS table as last loaded by pdmCargarDatos, so it
            ' reflects the most recent search.
            objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_CONCEPTOS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("CONCEPTOS"), Me.dsFormConceptos.Tables("CONCEPTOS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
