Option Compare Text

''' <summary>
''' Personas: constructor, Load, la interface IAbm y los manejadores de la pantalla. El guardado
''' (btnGuardar_Click) está en frmPersonas.vb. Los adjuntos se editan en DATOSADJUNTOS y
''' DATOSADJUNTOSBLOB del dataset con la letra ABM ("A" alta, "M" modificación, "B" baja) y se
''' graban al guardar la persona.
''' </summary>
Partial Public Class frmPersonas
    Inherits frmABM
    Implements IAbm

    ''' <summary>
    ''' Helper for the combo loaders, the PDF file names, the ABM letters, the person folder and the
    ''' Int32 conversion used by this form.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Sets up the columns of dgBase after each search, and binds the attachment grids and the
    ''' expedientes tree to their empty tables at Load.
    ''' </summary>
    Private objPersonas As New csePersonas
    ''' <summary>
    ''' Left unset until an export; each PDF or label export creates a new instance here.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' El título se asigna antes del Load, porque frmABM lo toma como base al cargarse.
        Me.Text = RS_FRM_PERSONAS

        ' NOMBRE, NRODOCUMENTO, MAIL y CUIT, según DEFTABLASCAMPOS.
        Me.objParametros.pdmCargarOpcionesBusqueda(Me.txtBuscar, "PERSONAS")

        ' The IAbm methods carry no Handles clause, so the search button, grid click and result
        ' tab change are wired by hand to them here.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmPersonas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_PERSONAS

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMPERSONAS_ABM
        ' BuscarAcceso runs after every ProcesoNombre is set, so it can find the process of each
        ' of these buttons when it checks the connected user's access.
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMPERSONAS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMPERSONAS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMPERSONAS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMPERSONAS_ABM
        ' Runs before the combos load and outside the Try, so a failure here is not caught by the
        ' handler below.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            ' These combos fill from tables already held in dsFormParametros, with no trip to the
            ' database; the third argument is the shown text and the fourth the SelectedValue.
            Me.objParametros.pdmCargarCombo(Me.boxPaises, Me.dsFormParametros.Tables("paises"), "descripcion", "id_pais")
            Me.objParametros.pdmCargarCombo(Me.boxTiposDocumentos, Me.dsFormParametros.Tables("tiposdocumentos"), "descripcion", "id_tipodocumento")
            Me.objParametros.pdmCargarCombo(Me.boxEstadoCivil, Me.dsFormParametros.Tables("estadosciviles"), "descripcion", "id_estadocivil")
            Me.objParametros.pdmCargarCombo(Me.boxTiposPersonas, Me.dsFormParametros.Tables("tipospersonas"), "descripcion", "tipopersona")
            Me.objParametros.pdmCargarCombo(Me.boxTiposResponsables, Me.dsFormParametros.Tables("tiposresponsables_bsq"), "descripcion", "id_tiporesponsable")
            ' The provinces combo is a tree, built with pais as an extra column next to the text
            ' and value columns.
            Me.objParametros.pdmCargarComboTree(Me.boxProvincias, Me.dsFormParametros.Tables("provincias"), "descripcion", "id_provincia", "pais")

            ' Professions and labor relations are queried live; one connection serves both
            ' queries.
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.objParametros.pdmCargarCombo(Me.boxProfesiones, New cseProfesiones().fcnCargarProfesiones(Me.NetBDAdaptador).Tables("PROFESIONES_BSQ"), "descripcion", "id_profesion")
                Me.objParametros.pdmCargarCombo(Me.boxRelacionesLaborales, New cseRelacionesLaborales().fcnRelacionesLaborales(Me.NetBDAdaptador).Tables("RELACIONESLABORALES_BSQ"), "descripcion", "id_relacionlaboral")
            Finally
                ' The Finally closes the connection even when either query throws; the exception
                ' still reaches the outer Catch.
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            ' Enlaza las grillas de adjuntos y el árbol de expedientes con sus tablas vacías.
            Me.objPersonas.pdmColumnasLimpiar()
        Catch ex As Exception
            ' A failure here is shown in a dialog, and the form still opens with whatever combos
            ' were filled before the error.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

#Region "Método de la interface IAbm"

    ''' <summary>
    ''' The search button of txtBuscar runs the same search as pdmCargarDatos.
    ''' </summary>
    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        ' An empty grid leaves the title unchanged.
        If Me.dgBase.RowCount > 0 Then
            ' The name is appended directly to the base title with no separator, so the title
            ' tracks the clicked row.
            Me.Text = RS_FRM_PERSONAS & Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Busca las personas (PERSONAS con sus datos personales y laborales) cuyo campo elegido en
    ''' txtBuscar contiene el texto escrito.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        ' Every error in building or running the search ends in the generic error dialog, and the
        ' grid keeps whatever it held before.
        Try
            ' With no search field chosen, an information dialog is shown and nothing is queried.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A new builder per search keeps no columns, joins or filters from an earlier query.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            Me.NetBDStr.pdmBDSetValue("PERSONAS.ES_CLIENTE")
            Me.NetBDStr.pdmBDSetValue("PERSONAS.AUD_FEC_MODIF")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.DIRECCION")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.CODIGOPOSTAL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.LOCALIDAD")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.CIUDAD")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PROVINCIA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONOADICIONAL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.FAX")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.MAIL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.FECHANACIMIENTO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PAIS")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_TIPODOCUMENTO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NRODOCUMENTO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_ESTADOCIVIL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.TIPOPERSONA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREPADRE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREMADRE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRECONYUGE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.SEXO")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_PROFESION")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_RELACIONLABORAL")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.MATRICULA_PROFESIONAL")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_TIPORESPONSABLE")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.EMPRESA")
            ' The aliases keep the CUIT and gross income columns of DATOSLABORALES apart from the
            ' other selected columns, and pdmDetalle reads them under these names.
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.CUIT AS LABORALCUIT")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.INGRESOSBRUTOS AS LABORALINGRESOSBRUTOS")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.REGIMEN")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.NRO_BENEFICIARIO")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.OBSERVACIONES")
            Me.NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
            Me.NetBDStr.pdmBDSetValue("TIPOSRESPONSABLES.DESCRIPCION AS TIPORESPONSABLE")
            Me.NetBDStr.pdmBDSetValue("TIPOSDOCUMENTOS.DESCRIPCION AS TIPODOCUMENTO")

            ' The three join lists line up entry by entry: DATOSPERSONALES and DATOSLABORALES on
            ' ID_PERSONA against PERSONAS, PROVINCIAS on ID_PROVINCIA and TIPOSDOCUMENTOS on
            ' ID_TIPODOCUMENTO against DATOSPERSONALES, and TIPOSRESPONSABLES on
            ' ID_TIPORESPONSABLE against DATOSLABORALES.
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
            Me.NetBDStr.pdmBDSetJoin("ID_TIPORESPONSABLE")
            Me.NetBDStr.pdmBDSetJoin("ID_TIPODOCUMENTO")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSLABORALES")
            Me.NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSRESPONSABLES")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSDOCUMENTOS")
            Me.NetBDStr.pdmBDSetTablasOn("PERSONAS")
            Me.NetBDStr.pdmBDSetTablasOn("PERSONAS")
            Me.NetBDStr.pdmBDSetTablasOn("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasOn("DATOSLABORALES")
            Me.NetBDStr.pdmBDSetTablasOn("DATOSPERSONALES")
            ' The typed text is wrapped in % on both sides, so searching NOMBRE for "ana" matches
            ' "Ana", "Mariana" and "Santana".
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' The table is cleared first, so the grid shows only the rows of this search.
            Me.dsFormPersonas.Tables("PERSONAS").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                ' Rows fill dsFormPersonas.PERSONAS, the same table that the PDF and label exports
                ' read, so those exports follow the last search.
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), Me.NetBDStr, Me.dsFormPersonas.Tables("PERSONAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            ' The grid is bound to the DataTable itself, so later changes to that table show in
            ' the grid without rebinding.
            Me.dgBase.DataSource = Me.dsFormPersonas.Tables("PERSONAS")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' oBookMark is restored only when it still points inside the new result. For example,
            ' with 4 rows a bookmark of 3 selects the last row, while a bookmark of 5 falls to the
            ' Else branch.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                ' Setting CurrentCell also makes that row the CurrentRow that pdmDetalle and the
                ' attachment handlers read.
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_PERSONA")
            Else
                ' Covers an empty result or a bookmark past the end: the title loses any name
                ' added by odgBase_Click.
                Me.Text = RS_FRM_PERSONAS
            End If

            ' Each search returns the user to the results tab, even from the edit tab.
            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Runs after the DataSource is set, so that the generated columns exist when they are
            ' set up.
            Me.objPersonas.pdmDataGridColumnas(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With an empty grid the edit controls keep their old values and no lists are loaded.
            If Me.dgBase.RowCount > 0 Then
                With Me.dgBase.CurrentRow
                    ' Under Option Compare Text this comparison ignores case, so "s" also marks
                    ' the person as a client.
                    Me.chekEsCliente.Checked = .Cells("ES_CLIENTE").Value.ToString = "S"
                    Me.txtNombre.Text = .Cells("NOMBRE").Value.ToString
                    Me.txtDireccion.Text = .Cells("DIRECCION").Value.ToString
                    Me.txtCodigoPostal.Text = .Cells("CODIGOPOSTAL").Value.ToString
                    Me.txtLocalidad.Text = .Cells("LOCALIDAD").Value.ToString
                    Me.txtCiudad.Text = .Cells("CIUDAD").Value.ToString
                    Me.boxProvincias.SelectedValue = .Cells("ID_PROVINCIA").Value
                    Me.txtTelefono.Text = .Cells("TELEFONO").Value.ToString
                    Me.txtAdicional.Text = .Cells("TELEFONOADICIONAL").Value.ToString
                    Me.txtFax.Text = .Cells("FAX").Value.ToString
                    Me.txtMail.Text = .Cells("MAIL").Value.ToString
                    ' A null or non-date value skips the assignment and leaves the picker at its
                    ' current value.
                    If IsDate(.Cells("FECHANACIMIENTO").Value) Then Me.timeFechaNacimiento.Value = CDate(.Cells("FECHANACIMIENTO").Value)
                    Me.boxPaises.SelectedValue = .Cells("ID_PAIS").Value
                    Me.boxTiposDocumentos.SelectedValue = .Cells("ID_TIPODOCUMENTO").Value
                    Me.txtNumeroDocumento.Text = .Cells("NRODOCUMENTO").Value.ToString
                    Me.boxEstadoCivil.SelectedValue = .Cells("ID_ESTADOCIVIL").Value
                    Me.boxTiposPersonas.SelectedValue = .Cells("TIPOPERSONA").Value
                    Me.txtPadre.Text = .Cells("NOMBREPADRE").Value.ToString
                    Me.txtMadre.Text = .Cells("NOMBREMADRE").Value.ToString
                    Me.txtConyuge.Text = .Cells("NOMBRECONYUGE").Value.ToString
                    ' SEXO guarda el texto de la lista (M, F, O), no un SelectedValue.
                    Me.boxSexo.Text = .Cells("SEXO").Value.ToString
                    Me.boxProfesiones.SelectedValue = .Cells("ID_PROFESION").Value
                    Me.boxRelacionesLaborales.SelectedValue = .Cells("ID_RELACIONLABORAL").Value
                    Me.txtMatriculaProfesional.Text = .Cells("MATRICULA_PROFESIONAL").Value.ToString
                    ' En tiposresponsables_bsq el id es texto.
                    Me.boxTiposResponsables.SelectedValue = .Cells("ID_TIPORESPONSABLE").Value.ToString
                    Me.txtEmpresa.Text = .Cells("EMPRESA").Value.ToString
                    Me.txtEmpresaCuit.Text = .Cells("LABORALCUIT").Value.ToString
                    Me.txtEmpresaIngresosBrutos.Text = .Cells("LABORALINGRESOSBRUTOS").Value.ToString
                    Me.txtRegimen.Text = .Cells("REGIMEN").Value.ToString
                    Me.txtNroBeneficiario.Text = .Cells("NRO_BENEFICIARIO").Value.ToString
                    Me.txtObservaciones.Text = .Cells("OBSERVACIONES").Value.ToString
                End With
                ' Attachments are loaded every time the details are shown.
                Me.pdmCargarAdjuntos()
                ' Expedientes are loaded only when their tab is showing; otherwise
                ' tabdatos_SelectedIndexChanged loads them when the tab is opened.
                If Me.tabdatos.SelectedTab Is Me.tbExpedientes Then Me.pdmCargarExpedientes()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Borra la persona con sus datos personales, laborales y adjuntos, en una transacción.
    ''' </summary>
    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' With no current row, no question is asked and nothing is deleted.
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim frmdlg As New frmDialogo
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                ' The id is read before the grid is reloaded, so every delete in the loop uses the
                ' person that was confirmed.
                Dim oIdPersona As Object = Me.dgBase.CurrentRow.Cells("ID_PERSONA").Value
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDAdaptador.pdmConectar()
                Try
                    Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                    ' One DELETE per table filtered by ID_PERSONA, with PERSONAS last, after every
                    ' other table that carries the same id.
                    For Each oTabla As String In New String() {"DATOSADJUNTOS", "DATOSADJUNTOSBLOB", "DATOSLABORALES", "DATOSPERSONALES", "PERSONAS"}
                        ' The lists are cleared on each pass so the WHERE holds only the single
                        ' ID_PERSONA condition and does not pile up.
                        Me.NetBDStr.fcnLimpiarListas()
                        Me.NetBDStr.pdmBDSetWhere("ID_PERSONA", " = ", oIdPersona)
                        Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql(oTabla), Me.NetBDStr)
                    Next
                    Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                Catch
                    ' If any delete fails, all of them are undone and the exception is rethrown to
                    ' the outer Catch, which shows it; the grid is not reloaded in that case.
                    Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                    Throw
                Finally
                    ' The connection closes after a commit and after a rollback.
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The bookmark is reset because the deleted row no longer exists; the reload then
                ' selects the first remaining row, if any.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If
            frmdlg.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' Opening the edit tab fills the controls from the current row of dgBase.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

#Region "Listas de la persona"

    ''' <summary>
    ''' Carga los adjuntos (archivos en la carpeta de la persona y archivos en la base) de la fila
    ''' actual. PATH_ARCHIVO_MODIFICADO guarda el nombre leído, que el guardado compara con
    ''' PATH_ARCHIVO.
    ''' </summary>
    Private Sub pdmCargarAdjuntos()
        ' Precondition: dgBase has a current row; pdmDetalle only calls this after checking that
        ' RowCount > 0.
        Dim oIdPersona As Object = Me.dgBase.CurrentRow.Cells("ID_PERSONA").Value
        Dim oNetBDStr As New NetComponentes.NetBDStr

        ' Both tables are cleared before loading, so attachments of the previous person never mix
        ' with those of this one, including rows still marked in ABM.
        Me.dsFormPersonas.Tables("DATOSADJUNTOS").Clear()
        Me.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Clear()
        ' One connection serves both queries and is closed in the Finally even if one fails; the
        ' exception then goes to pdmDetalle's handler.
        Me.NetBDAdaptador.pdmConectar()
        Try
            ' The same builder is reused for the blob query, so its lists are cleared before each
            ' use.
            oNetBDStr.fcnLimpiarListas()
            oNetBDStr.pdmBDSetValue("ID_DATOADJUNTO")
            oNetBDStr.pdmBDSetValue("ID_PERSONA")
            oNetBDStr.pdmBDSetValue("DESCRIPCION")
            oNetBDStr.pdmBDSetValue("PATH_ARCHIVO")
            ' The same column is read twice, so the edit dialog can change PATH_ARCHIVO while the
            ' name read from the base stays in PATH_ARCHIVO_MODIFICADO.
            oNetBDStr.pdmBDSetValue("PATH_ARCHIVO AS PATH_ARCHIVO_MODIFICADO")
            oNetBDStr.pdmBDSetWhere("ID_PERSONA", " = ", oIdPersona)
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectSql("DATOSADJUNTOS"), oNetBDStr, Me.dsFormPersonas.Tables("DATOSADJUNTOS"))

            oNetBDStr.fcnLimpiarListas()
            oNetBDStr.pdmBDSetValue("ID_DATOADJUNTOBLOB")
            oNetBDStr.pdmBDSetValue("ID_PERSONA")
            oNetBDStr.pdmBDSetValue("NOMBRE")
            oNetBDStr.pdmBDSetValue("DESCRIPCION")
            ' En hexadecimal, como lo espera fcnHexByte al exportar.
            oNetBDStr.pdmBDSetValue("HEX(ARCHIVOBLOB) AS ARCHIVOBLOB")
            oNetBDStr.pdmBDSetValue("PAGESETTING")
            oNetBDStr.pdmBDSetValue("TIPO_ARCHIVO")
            oNetBDStr.pdmBDSetValue("MAR_SELECCIONADO")
            oNetBDStr.pdmBDSetValue("TAMANO")
            oNetBDStr.pdmBDSetWhere("ID_PERSONA", " = ", oIdPersona)
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectSql("DATOSADJUNTOSBLOB"), oNetBDStr, Me.dsFormPersonas.Tables("DATOSADJUNTOSBLOB"))
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' Carga los expedientes en los que la persona de la fila actual es parte, agrupados por tipo
    ''' de parte en devExpedientes.
    ''' </summary>
    Private Sub pdmCargarExpedientes()
        ' A local builder is used, leaving Me.NetBDStr as pdmCargarDatos set it.
        Dim oNetBDStr As New NetComponentes.NetBDStr

        ' Cleared in every case, so for a new person or an empty grid the tree ends up empty.
        Me.dsFormPersonas.Tables("EXPEDIENTESPERSONAS").Clear()
        ' And evaluates both sides; with oInsertaFila set, no query runs whatever the grid holds.
        If Not Me.oInsertaFila And Me.dgBase.RowCount > 0 Then
            oNetBDStr.fcnLimpiarListas()
            oNetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_EXPEDIENTE")
            oNetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_PERSONA")
            oNetBDStr.pdmBDSetValue("EXPEDIENTESPARTES.ID_TIPOPARTE")
            oNetBDStr.pdmBDSetValue("TIPOSPARTES.DESCRIPCION")
            ' devExpedientes agrupa por TIPOPARTE (csePersonas.pdmColumnasLimpiar).
            oNetBDStr.pdmBDSetValue("TIPOSPARTES.DESCRIPCION AS TIPOPARTE")
            oNetBDStr.pdmBDSetValue("EXPEDIENTES.AUTOS")
            ' The join lists line up entry by entry: EXPEDIENTES on ID_EXPEDIENTE and TIPOSPARTES
            ' on ID_TIPOPARTE, both against EXPEDIENTESPARTES.
            oNetBDStr.pdmBDSetJoin("ID_EXPEDIENTE")
            oNetBDStr.pdmBDSetJoin("ID_TIPOPARTE")
            oNetBDStr.pdmBDSetTablasJoin("EXPEDIENTES")
            oNetBDStr.pdmBDSetTablasJoin("TIPOSPARTES")
            oNetBDStr.pdmBDSetTablasOn("EXPEDIENTESPARTES")
            oNetBDStr.pdmBDSetTablasOn("EXPEDIENTESPARTES")
            ' Filters on the person of the current dgBase row, with the column qualified by its
            ' table name.
            oNetBDStr.pdmBDSetWhere("EXPEDIENTESPARTES.ID_PERSONA", " = ", Me.dgBase.CurrentRow.Cells("ID_PERSONA").Value)
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESPARTES"), oNetBDStr, Me.dsFormPersonas.Tables("EXPEDIENTESPERSONAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
        End If
        ' Vuelve a asignar el origen para que el árbol muestre las filas nuevas.
        Me.devExpedientes.DataSource = Me.dsFormPersonas.Tables("EXPEDIENTESPERSONAS")
    End Sub
#End Region

#Region "Manejadores"

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' A Bloqueado button does nothing here.
        If Me.btnAgregar.Bloqueado Then Exit Sub
        ' Corre después de frmABM, que al mostrar la edición cargó los adjuntos de la fila actual:
        ' una persona nueva empieza sin adjuntos ni expedientes.
        Me.dsFormPersonas.Tables("DATOSADJUNTOS").Clear()
        Me.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Clear()
        ' Clears EXPEDIENTESPERSONAS and rebinds the tree; a query runs only when oInsertaFila is
        ' not set and the grid has rows.
        Me.pdmCargarExpedientes()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        ' Exports the rows of the last search in dsFormPersonas.PERSONAS, with these four columns
        ' as the header list.
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_persona")
        listaCabecera.Add("nombre")
        listaCabecera.Add("telefono")
        listaCabecera.Add("mail")
        Try
            ' The file name comes from fcnNombreArchivoPDF with "PERSONAS"; any export error is
            ' shown and the form keeps working.
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_PERSONAS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("PERSONAS"), Me.dsFormPersonas.Tables("PERSONAS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Etiquetas de las personas buscadas: Avery 5x2 (5 filas de 2) y Avery 4x2 (4 filas de 2).
    ''' </summary>
    Private Sub btnAvery5x2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvery5x2.Click
        ' Five rows by two columns of labels.
        Me.pdmEtiquetas(5, 2)
    End Sub

    Private Sub btnAvery4x2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvery4x2.Click
        ' Four rows by two columns of labels.
        Me.pdmEtiquetas(4, 2)
    End Sub

    ''' <summary>
    ''' Prints labels for every row in dsFormPersonas.PERSONAS, that is, every person in the last
    ''' search and not only the selected one.
    ''' </summary>
    Private Sub pdmEtiquetas(ByVal oFilas As Integer, ByVal oColumnas As Integer)
        Try
            Me.objExportarPDF = New cseExportarPDF
            Me.objExportarPDF.pdmExportarEtiquetasPDF(Me.objParametros.fcnNombreArchivoPDF("ETIQUETAS"), "P", oFilas, oColumnas, 20, Me.dsFormPersonas.Tables("PERSONAS"))
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Expedientes lista los expedientes de la persona; Ubicación muestra su domicilio en el mapa,
    ''' como frmExpedientes.ubicacion_Click.
    ''' </summary>
    Private Sub tabdatos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabdatos.SelectedIndexChanged
        Try
            ' The expedientes are reloaded on every switch to this tab, so they follow the current
            ' row even after a new search.
            If Me.tabdatos.SelectedTab Is Me.tbExpedientes Then
                Me.pdmCargarExpedientes()
            ElseIf Me.tabdatos.SelectedTab Is Me.tbUbicacion Then
                ' The address is built from the edit controls, not from the grid row, so unsaved
                ' edits show on the map. EscapeDataString encodes the spaces and commas, so the
                ' whole address goes as the single q value.
                Me.wbrowser.Navigate("https://maps.google.com/maps?q=" & Uri.EscapeDataString(Me.txtDireccion.Text & ", " & _
                                     Me.txtLocalidad.Text & ", " & Me.boxProvincias.Text & ", " & Me.boxPaises.Text))
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Abre en frmExpedientes el expediente elegido en devExpedientes. Enlace tardío, como
    ''' frmExpedientes.fcnPruebaSeleccionada: SelectedNode de AdvTree y el DataKey del nodo (el
    ''' ValueMember, id_expediente) no están en la superficie referenciada.
    ''' </summary>
    Private Sub buscarexpediente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buscarexpediente.Click
        Try
            ' Typing the tree as Object makes these member calls late-bound, resolved at run time.
            Dim oArbol As Object = Me.devExpedientes
            Dim oNodo As Object = oArbol.SelectedNode
            ' Nada elegido, o un nodo de grupo (tipo de parte), que no tiene DataKey.
            If oNodo Is Nothing OrElse oNodo.DataKey Is Nothing Then Exit Sub
            Dim oIdExpediente As Object = oNodo.DataKey

            ' Works on the default instance of frmExpedientes, so the tab that is added and the
            ' form searched below are the same object.
            mdiPrincipal.pdmAgregarTab(frmExpedientes)
            ' Sets the search field and text as a user would, then runs that form's own search.
            frmExpedientes.txtBuscar.CodigoABuscar = "EXPEDIENTES.ID_EXPEDIENTE"
            frmExpedientes.txtBuscar.oTextBox.Text = oIdExpediente.ToString
            frmExpedientes.pdmCargarDatos()
            ' La búsqueda es LIKE (7 también trae 17 y 70): queda como actual la fila del expediente.
            For Each oFila As DataGridViewRow In frmExpedientes.dgBase.Rows
                ' Compared as text, so the id matches whatever type the cell and the DataKey hold;
                ' if no row matches, nothing is selected and the edit tab is not opened.
                If oFila.Cells("ID_EXPEDIENTE").Value.ToString = oIdExpediente.ToString Then
                    frmExpedientes.dgBase.CurrentCell = oFila.Cells("ID_EXPEDIENTE")
                    frmExpedientes.tabResultado.SelectedTab = frmExpedientes.tbEdicion
                    Exit For
                End If
            Next
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub txtEmpresaCuit_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmpresaCuit.Validated
        ' Runs after the control is validated, each time focus leaves the CUIT field.
        Me.pdmVerificarCuit(Me.txtEmpresaCuit)
    End Sub

    ''' <summary>
    ''' Con tipo de documento C.U.I.T. (80) o C.U.I.L. (86), los códigos de la AFIP, el número se
    ''' verifica como un CUIT.
    ''' </summary>
    Private Sub txtNumeroDocumento_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumeroDocumento.Validated
        ' With no document type chosen, SelectedValue is Nothing and If gives 0, so no CUIT check
        ' is made.
        Dim oTipo As Integer = Me.objParametros.fcnConvertirInt32(If(Me.boxTiposDocumentos.SelectedValue, 0))
        If oTipo = 80 Or oTipo = 86 Then Me.pdmVerificarCuit(Me.txtNumeroDocumento)
    End Sub

    ''' <summary>
    ''' Un CUIT son 11 dígitos con dígito verificador correcto; si no lo es se informa y se borra.
    ''' </summary>
    Private Sub pdmVerificarCuit(ByVal oControl As Control)
        ' The input is trimmed first, so surrounding spaces do not count toward the 11 digits; an
        ' empty field is allowed and skips the check.
        Dim oCuit As String = oControl.Text.Trim
        If oCuit = "" Then Exit Sub
        ' OrElse stops at the first failing test, so fcnValidarCuit only ever gets 11 digits. For
        ' example, "20-12345678-9" has length 13 and is rejected before any digit test.
        If oCuit.Length <> 11 OrElse Not oCuit.All(Function(c) Char.IsDigit(c)) OrElse Not NetFunciones.fcnValidarCuit(oCuit) Then
            frmDialogo.Mostrar(RS_DIALOGO_VERIFICACION_TITULO, RS_DIALOGO_VERIFICACION_LEYENDA, RS_DIALOGO_CUIT_DESCRIPCION, RS_DIALOGO_CUIT_DESCRIPCION, frmDialogo.Identificador.iError)
            ' The field is cleared so that an invalid value does not stay in it.
            oControl.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Adjuntos en la carpeta de la persona: agregar y editar abren frmPersonasAdjuntos, eliminar
    ''' quita la fila nueva o marca con "B" la guardada (se borra al guardar).
    ''' </summary>
    Private Sub agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregar.Click
        Try
            Using frmAdjunto As New frmPersonasAdjuntos
                ' New attachment: insert mode with letter "A".
                frmAdjunto.oInsertaFila = True
                frmAdjunto.oABM = "A"
                ' The index is the current row count, the position just past the last row; with 3
                ' rows it is 3.
                frmAdjunto.oIndice = Me.dsFormPersonas.Tables("DATOSADJUNTOS").Rows.Count
                ' Modal; Using disposes the dialog once it closes.
                frmAdjunto.ShowDialog()
            End Using
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editar.Click
        Try
            If Me.dgAdjuntos.RowCount > 0 Then
                Using frmAdjunto As New frmPersonasAdjuntos
                    frmAdjunto.oInsertaFila = False
                    ' Finds the row in the DataTable by its id rather than by grid position. If no
                    ' row matches, First throws and the error is shown.
                    frmAdjunto.row = Me.dsFormPersonas.Tables("DATOSADJUNTOS").Select("ID_DATOADJUNTO = " & Me.dgAdjuntos.CurrentRow.Cells("ID_DATOADJUNTO").Value.ToString).First
                    ' The letter given to the dialog is derived from the row's current ABM value
                    ' by fcnDevolverLetraABM.
                    frmAdjunto.oABM = Me.objParametros.fcnDevolverLetraABM(frmAdjunto.row("ABM").ToString)
                    frmAdjunto.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminar.Click
        Try
            If Me.dgAdjuntos.RowCount > 0 Then
                ' Same lookup as editar_Click; the row goes to pdmEliminarAdjunto, which this and
                ' the blob grid share.
                Me.pdmEliminarAdjunto(Me.dsFormPersonas.Tables("DATOSADJUNTOS").Select("ID_DATOADJUNTO = " & Me.dgAdjuntos.CurrentRow.Cells("ID_DATOADJUNTO").Value.ToString).First)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub pdmEliminarAdjunto(ByVal oFila As DataRow)
        Dim oTabla As DataTable = oFila.Table
        ' Under Option Compare Text, "a" counts as "A" too. A row added in this session is dropped
        ' outright, and any other row stays marked "B".
        If oFila("ABM").ToString = "A" Then
            oTabla.Rows.Remove(oFila)
        Else
            oFila("ABM") = "B"
        End If
        ' Leaves every row of the table Unchanged, so the pending action lives only in the ABM
        ' column.
        oTabla.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Abre el archivo como frmArchivos.verarchivo_Click: desde la carpeta de la persona, o desde
    ''' su origen si todavía no se guardó.
    ''' </summary>
    Private Sub verarchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verarchivo.Click
        Try
            If Me.dgAdjuntos.RowCount > 0 Then
                With Me.dgAdjuntos.CurrentRow
                    ' A row added in this session is opened from its original path.
                    If .Cells("ABM").Value.ToString = "A" Then
                        NetFunciones.pdmEjecutarArchivo(.Cells("PATH_ARCHIVO_ORIGINAL").Value.ToString)
                    Else
                        ' A saved row is opened from the person's folder plus PATH_ARCHIVO. When
                        ' fcnCarpetaPersona returns Nothing, nothing is opened and no message is
                        ' shown.
                        Dim oCarpetaPersona As String = Me.objParametros.fcnCarpetaPersona(CLng(.Cells("ID_PERSONA").Value))
                        If oCarpetaPersona IsNot Nothing Then NetFunciones.pdmEjecutarArchivo(oCarpetaPersona & .Cells("PATH_ARCHIVO").Value.ToString)
                    End If
                End With
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adjuntos guardados en la base: agregar y editar abren frmPersonasAdjuntosBlob; exportar
    ''' escribe el archivo donde elija el usuario.
    ''' </summary>
    Private Sub tbAgregarAdjuntosBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAgregarAdjuntosBlob.Click
        Try
            Using frmAdjunto As New frmPersonasAdjuntosBlob
                frmAdjunto.oInsertaFila = True
                ' Same flow as agregar_Click, but for DATOSADJUNTOSBLOB and
                ' frmPersonasAdjuntosBlob.
                frmAdjunto.oABM = "A"
                ' The count of blob rows, so the new row's index is one past the last.
                frmAdjunto.oIndice = Me.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Rows.Count
                frmAdjunto.ShowDialog()
            End Using
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tbEditarAdjuntosBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditarAdjuntosBlob.Click
        Try
            If Me.dgAdjuntosBlob.RowCount > 0 Then
                Using frmAdjunto As New frmPersonasAdjuntosBlob
                    frmAdjunto.oInsertaFila = False
                    ' Looks up the row by ID_DATOADJUNTOBLOB; if none is found, First throws and
                    ' the error is shown.
                    frmAdjunto.row = Me.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Select("ID_DATOADJUNTOBLOB = " & Me.dgAdjuntosBlob.CurrentRow.Cells("ID_DATOADJUNTOBLOB").Value.ToString).First
                    frmAdjunto.oABM = Me.objParametros.fcnDevolverLetraABM(frmAdjunto.row("ABM").ToString)
                    frmAdjunto.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tbEliminarAdjuntosBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEliminarAdjuntosBlob.Click
        Try
            If Me.dgAdjuntosBlob.RowCount > 0 Then
                ' Drops or marks the blob row with the same "A"/"B" rule as for files in the
                ' folder.
                Me.pdmEliminarAdjunto(Me.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Select("ID_DATOADJUNTOBLOB = " & Me.dgAdjuntosBlob.CurrentRow.Cells("ID_DATOADJUNTOBLOB").Value.ToString).First)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tbVerAdjuntoBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVerAdjuntoBlob.Click
        Try
            If Me.dgAdjuntosBlob.RowCount > 0 Then
                With Me.dgAdjuntosBlob.CurrentRow
                    ' TIPO_ARCHIVO is used as given in the filter. For example, ".pdf" gives
                    ' "Archivo .pdf(*.pdf)|*.pdf".
                    Dim oExtension As String = .Cells("TIPO_ARCHIVO").Value.ToString
                    Me.SaveFileDialog.Filter = "Archivo " & oExtension & "(*" & oExtension & ")|*" & oExtension
                    ' The stored NOMBRE is offered as the default file name.
                    Me.SaveFileDialog.FileName = .Cells("NOMBRE").Value.ToString
                    If Me.SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' ARCHIVOBLOB holds the hex text read by pdmCargarAdjuntos, which
                        ' fcnHexByte turns back into bytes; WriteAllBytes replaces any file
                        ' already at that path.
                        IO.File.WriteAllBytes(Me.SaveFileDialog.FileName, NetFunciones.fcnHexByte(.Cells("ARCHIVOBLOB").Value.ToString))
                    End If
                End With
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

End Class
