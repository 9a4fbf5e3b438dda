' Searches, edits, inserts, duplicates and deletes PROPIETARIO rows through a results tab and an
' edit tab. A search fills PROPIETARIO_BSQ and binds it to dgBase; selecting the edit tab copies
' the current grid row into the controls and remembers its key and AUD_FEC_MODIF. Saving writes
' the controls back in a transaction, matching an update on that remembered pair, then refreshes
' tblTablasInternas and repeats the search. Deleting asks first and follows the same transaction
' pattern. The three combos are filled on Load, before pdmDetalle sets their SelectedValue, and
' Option Compare Text makes this file's string comparisons case-insensitive.
Option Compare Text

''' <summary>
''' The firm's own data (PROPIETARIO): invoicing requires NOMBRE, DIRECCION, CODIGOPOSTAL, LOCALIDAD
''' and CUIT, and the status strip shows NOMBRE, both read from PROPIETARIO_BSQ, which saving or
''' deleting reloads.
''' </summary>
Public Class frmPropietario
    Implements IAbm

    Private objParametros As New cseParametros
    ''' <summary>
    ''' Its pdmColumnas formats dgBase after every load.
    ''' </summary>
    Private objPropietario As New csePropietario
    ''' <summary>
    ''' Created anew on each export, so no state carries over between exports.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Key and AUD_FEC_MODIF of the row shown in the edit tab, taken by pdmDetalle while the grid
    ''' is still on screen (the results tab is removed while editing). The update matches both.
    ''' </summary>
    Private oIdActual As Object
    Private oAudFecModifActual As Object

#Region "Metodos Privados, Constructor y Load"

    ''' <summary>
    ''' The five buttons share one process name, and BuscarAcceso then receives the whole form with
    ''' the connected user's id.
    ''' </summary>
    Private Sub frmPropietario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_PROPIETARIO

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMPROPIETARIO_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMPROPIETARIO_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMPROPIETARIO_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMPROPIETARIO_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMPROPIETARIO_ABM

        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        ' All three combos share one Try, so if one fails the error is shown and the combos after
        ' it are left empty.
        Try
            ' The last two arguments are the display column and the value column; pdmDetalle and
            ' the save code read and write the value column through SelectedValue.
            Me.objParametros.pdmCargarCombo(Me.boxProvincias, Me.dsFormParametros.Tables("PROVINCIAS"), "descripcion", "id_provincia")
            Me.objParametros.pdmCargarCombo(Me.boxTiposPersonas, Me.dsFormParametros.Tables("TIPOSPERSONAS"), "descripcion", "tipopersona")
            Me.objParametros.pdmCargarCombo(Me.boxTiposResponsables, Me.dsFormParametros.Tables("TIPOSRESPONSABLES_BSQ"), "descripcion", "id_tiporesponsable")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.txtBuscar.StringList.Add("NOMBRE|Nombre")
        ' The chosen entry becomes CodigoABuscar, which pdmCargarDatos uses as the column of its
        ' LIKE filter.
        Me.txtBuscar.StringList.Add("CUIT|Cuit")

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

    ''' <summary>
    ''' The title is the form title followed directly by the clicked row's NOMBRE, with no separator
    ''' added.
    ''' </summary>
    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_PROPIETARIO & Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' If no search field is chosen, only an information dialog is shown, and the grid and
            ' PROPIETARIO_BSQ keep their previous rows.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
            Else
                Me.NetBDAdaptador.pdmConectar()
                ' A fresh NetBDStr per search keeps columns or conditions from an earlier save or
                ' delete out of this select.
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("ID_PROPIETARIO")
                Me.NetBDStr.pdmBDSetValue("NOMBRE")
                Me.NetBDStr.pdmBDSetValue("DIRECCION")
                Me.NetBDStr.pdmBDSetValue("CODIGOPOSTAL")
                Me.NetBDStr.pdmBDSetValue("LOCALIDAD")
                Me.NetBDStr.pdmBDSetValue("CIUDAD")
                Me.NetBDStr.pdmBDSetValue("ID_PROVINCIA")
                Me.NetBDStr.pdmBDSetValue("TELEFONO")
                Me.NetBDStr.pdmBDSetValue("MAIL")
                Me.NetBDStr.pdmBDSetValue("CUIT")
                Me.NetBDStr.pdmBDSetValue("TIPOPERSONA")
                Me.NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE")
                Me.NetBDStr.pdmBDSetValue("INGRESOSBRUTOS")
                Me.NetBDStr.pdmBDSetValue("FECHA_INICIOACTIVIDADES")
                ' AUD_FEC_MODIF is selected so pdmDetalle can remember it for the optimistic check
                ' on update.
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
                ' The subqueries bring in display names the owner row holds only as ids; PAIS goes
                ' through PROVINCIAS because PROPIETARIO stores only ID_PROVINCIA, so a null or
                ' unknown province gives a null PAIS.
                Me.NetBDStr.pdmBDSetValue("(SELECT PROVINCIAS.DESCRIPCION FROM PROVINCIAS WHERE PROVINCIAS.ID_PROVINCIA = PROPIETARIO.ID_PROVINCIA) AS PROVINCIA")
                Me.NetBDStr.pdmBDSetValue("(SELECT PAISES.DESCRIPCION FROM PROVINCIAS LEFT JOIN PAISES ON PAISES.ID_PAIS = PROVINCIAS.ID_PAIS WHERE PROVINCIAS.ID_PROVINCIA = PROPIETARIO.ID_PROVINCIA) AS PAIS")
                Me.NetBDStr.pdmBDSetValue("(SELECT TIPOSRESPONSABLES.DESCRIPCION FROM TIPOSRESPONSABLES WHERE TIPOSRESPONSABLES.ID_TIPORESPONSABLE = PROPIETARIO.ID_TIPORESPONSABLE) AS DESCRIPCION")
                ' The text is wrapped in % on both sides, so it matches anywhere in the field; an
                ' empty box gives "%%", which matches every non-null value.
                Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

                ' Clearing first keeps rows from an earlier search out of the table.
                Me.dsFormPropietario.Tables("PROPIETARIO_BSQ").Clear()
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("PROPIETARIO"), Me.NetBDStr, Me.dsFormPropietario.Tables("PROPIETARIO_BSQ"))
                ' The connection is closed right after the fill; the grid works only on the
                ' DataTable.
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

                Me.dgBase.DataSource = Me.dsFormPropietario.Tables("PROPIETARIO_BSQ")

                Me.pdmInhabilitarHabilitarOpcionesMenu()

                ' The bookmark goes to a column the helper leaves visible; a hidden cell cannot be current.
                If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                    ' Example: oBookMark 4 with only 3 rows fails the test, so no row is selected
                    ' and the title falls back to the plain form title.
                    Me.dgBase.Rows(Me.oBookMark).Selected = True
                    Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("NOMBRE")
                Else
                    Me.Text = RS_FRM_PROPIETARIO
                End If

                ' Each load returns the user to the results tab.
                Me.tabResultado.SelectedTab = Me.tbResultado

                ' Column formatting runs after binding, since the columns exist only once
                ' DataSource is set.
                Me.objPropietario.pdmColumnas(Me.dgBase)
                ' PROPIETARIO_BSQ also carries ID_LICENCIA, which is not selected here.
                Me.dgBase.Columns("ID_LICENCIA").Visible = False
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                ' These two values survive leaving the edit tab and are the only row identity the
                ' update uses.
                Me.oIdActual = Me.dgBase.CurrentRow.Cells("ID_PROPIETARIO").Value
                Me.oAudFecModifActual = Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value
                Me.txtNombre.Text = Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
                Me.txtDireccion.Text = Me.dgBase.CurrentRow.Cells("DIRECCION").Value.ToString
                Me.txtCodigoPostal.Text = Me.dgBase.CurrentRow.Cells("CODIGOPOSTAL").Value.ToString
                Me.txtLocalidad.Text = Me.dgBase.CurrentRow.Cells("LOCALIDAD").Value.ToString
                Me.txtCiudad.Text = Me.dgBase.CurrentRow.Cells("CIUDAD").Value.ToString
                ' This matches a row by the id_provincia value member loaded on Load.
                Me.boxProvincias.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_PROVINCIA").Value
                Me.txtTelefono.Text = Me.dgBase.CurrentRow.Cells("TELEFONO").Value.ToString
                Me.txtMail.Text = Me.dgBase.CurrentRow.Cells("MAIL").Value.ToString
                Me.txtCuit.Text = Me.dgBase.CurrentRow.Cells("CUIT").Value.ToString
                Me.boxTiposPersonas.SelectedValue = Me.dgBase.CurrentRow.Cells("TIPOPERSONA").Value
                Me.boxTiposResponsables.SelectedValue = Me.dgBase.CurrentRow.Cells("ID_TIPORESPONSABLE").Value
                Me.txtIngresosBrutos.Text = Me.dgBase.CurrentRow.Cells("INGRESOSBRUTOS").Value.ToString
                ' A null start date is shown as Date.MinValue, and the save code turns that same
                ' value back into null.
                Me.timeFechaInicioActividades.Value = IIf(IsDBNull(Me.dgBase.CurrentRow.Cells("FECHA_INICIOACTIVIDADES").Value), Date.MinValue, Me.dgBase.CurrentRow.Cells("FECHA_INICIOACTIVIDADES").Value)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' The dialog is disposed whether or not the user confirmed.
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

    ''' <summary>
    ''' Only entering the edit tab loads the detail; returning to the results tab changes nothing.
    ''' </summary>
    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Deletes the row selected in the grid by its key, in one transaction, and reloads the search.
    ''' </summary>
    Friend Sub pdmEliminarRegistro()
        ' pdmEliminar has already checked that the grid has rows, so CurrentRow exists here.
        Dim oId As Object = Me.dgBase.CurrentRow.Cells("ID_PROPIETARIO").Value
        Try
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetWhere("ID_PROPIETARIO", "=", oId)
            Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("PROPIETARIO"), Me.NetBDStr)
            Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
        Catch ex As Exception
            ' Any failure undoes the delete, and the code after the Try still refreshes and
            ' reloads.
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
        ' Refreshes the internal copy of PROPIETARIO that other parts of the program read.
        tblTablasInternas.subtblPropietario()
        ' The bookmark returns to the first row, since the deleted row's index may no longer exist
        ' after reloading.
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

        ' lResult stays 0 unless the insert or update reports affected rows; it decides commit or
        ' rollback and whether the after-save steps run.
        Dim lResult As Long = 0
        Dim oIdGuardado As Object = Me.oIdActual
        Try
            ' The current index is kept so the reload after saving reselects the same position.
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("NOMBRE", Me.txtNombre.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("DIRECCION", Me.txtDireccion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("CODIGOPOSTAL", Me.txtCodigoPostal.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("LOCALIDAD", Me.txtLocalidad.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("CIUDAD", Me.txtCiudad.Text.Trim)
            ' SelectedValue is taken from the combo's value member; with nothing selected it is
            ' Nothing.
            Me.NetBDStr.pdmBDSetValue("ID_PROVINCIA", Me.boxProvincias.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("TELEFONO", Me.txtTelefono.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("MAIL", Me.txtMail.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("CUIT", Me.txtCuit.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("TIPOPERSONA", Me.boxTiposPersonas.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE", Me.boxTiposResponsables.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("INGRESOSBRUTOS", Me.txtIngresosBrutos.Text.Trim)
            ' Date.MinValue, the value pdmDetalle uses for a null date, is stored as DBNull; any
            ' other date is sent as text in yyyy/MM/dd form.
            Me.NetBDStr.pdmBDSetValue("FECHA_INICIOACTIVIDADES", IIf(Me.timeFechaInicioActividades.Value = Date.MinValue, DBNull.Value, Format(Me.timeFechaInicioActividades.Value, "yyyy/MM/dd")))

            ' A duplicate is saved as a new row built from the edit controls, so it gets fresh
            ' audit fields and no key condition.
            If Me.oInsertaFila = True Or Me.oDuplicaFila = True Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("PROPIETARIO"), Me.NetBDStr)
            Else
                ' The update writes a new AUD_FEC_MODIF, so the remembered value is stale until
                ' the row is loaded again; the reload after a save provides that.
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", Me.NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_PROPIETARIO", " = ", Me.oIdActual)
                ' Optimistic check: nothing matches when another user saved the row since it was loaded.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.oAudFecModifActual)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("PROPIETARIO"), Me.NetBDStr)
            End If

            ' Zero affected rows, such as when another user changed AUD_FEC_MODIF in the meantime,
            ' rolls back and shows the rejection dialog.
            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                frmDialogo.Mostrar(RS_CAMBIOS_RECHAZADOS_TITULO, RS_CAMBIOS_RECHAZADOS_LEYENDA, RS_CAMBIOS_RECHAZADOS_MENSAJE, RS_CAMBIOS_RECHAZADOS_DESCRIPCION, frmDialogo.Identificador.iError)
            End If
        Catch ex As Exception
            ' Forcing 0 makes the after-save steps below skip.
            lResult = 0
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

        ' The base click runs only after a commit; on rejection or error the user stays on the
        ' edit tab with the typed values.
        If lResult > 0 Then
            ' The internal table is refreshed before the base part and the reload run.
            tblTablasInternas.subtblPropietario()
            MyBase.btnGuardar_Click(sender, e)
            ' The search is repeated only once one has been made; before that there is no field to search by.
            If Me.txtBuscar.CodigoABuscar <> Nothing Then Me.pdmCargarDatos()
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' A blocked button ignores the click without asking.
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    ''' <summary>
    ''' Exports whatever PROPIETARIO_BSQ currently holds, so before any search the report has no
    ''' rows.
    ''' </summary>
    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        ' The header list names the nombre and cuit columns for the report.
        listaCabecera.Add("nombre")
        listaCabecera.Add("cuit")
        Try
            Me.objExportarPDF.pdmExportarPDF("REPORTE DE PROPIETARIO", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("PROPIETARIO"), Me.dsFormPropietario.Tables("PROPIETARIO_BSQ"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
