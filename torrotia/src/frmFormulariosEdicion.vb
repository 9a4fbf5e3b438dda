Option Compare Text

''' <summary>
''' Completar formularios oficiales sobre el modelo frmABM. La grilla lista las plantillas de
''' PLANTILLASFORMULARIOS; Editar arma, en la solapa de edición, un campo por cada fila activa de
''' ESQUEMASPLANTILLAS de la plantilla (en orden de hoja y orden). Guardar abre
''' frmFormulariosEdicionGuardar, donde se elige el expediente: los campos vacíos que se llaman como
''' una columna del expediente toman su dato y el formulario se guarda en PDF en la carpeta del
''' expediente.
''' </summary>
Public Class frmFormulariosEdicion
    Implements IAbm

    ''' <summary>
    ''' Helpers shared by the whole form: objParametros supplies the PDF file name and
    ''' objFormulariosEdicion sets the grid columns after each search.
    ''' </summary>
    Private objParametros As New cseParametros
    Private objFormulariosEdicion As New cseFormulariosEdicion
    ''' <summary>
    ''' Left empty here and created anew on each PDF export, so no export state carries over between
    ''' clicks.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Holds the field query text; pdmDetalle rebuilds it on every call instead of going through
    ''' NetBDStr's select builder.
    ''' </summary>
    Private strSQL As String
    ''' <summary>
    ''' Los campos del formulario en edición; el Tag de cada uno es su fila de esquemasplantillas_bsq.
    ''' </summary>
    Protected Friend lstCampos As New List(Of NetComponentes.NetTextBox)

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.Text = RS_FRM_FORMULARIOSPLANTILLAS

        ' The search offers a single column, NOMBRE, so a search can only filter templates by
        ' name.
        Me.txtBuscar.StringList.Add("NOMBRE|Nombre")

        ' The IAbm methods are hooked up here by hand: the search button loads the grid, a grid
        ' click retitles the window, and a tab change can build the fields.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmFormulariosEdicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_FORMULARIOSPLANTILLAS

        ' Las plantillas se mantienen en frmFormulariosPlantillas: aquí solo se completan.
        Me.btnAgregar.Visible = False
        Me.btnDuplicar.Visible = False
        Me.btnEliminar.Visible = False

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMFORMULARIOSEDICION_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMFORMULARIOSEDICION_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMFORMULARIOSEDICION_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMFORMULARIOSEDICION_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMFORMULARIOSEDICION_ABM
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        ' The guard keeps an empty grid from being read; otherwise the title becomes the form
        ' title followed by the selected template's name.
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_FORMULARIOSPLANTILLAS & Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' If no search column has been chosen, an information dialog is shown and the grid
            ' keeps whatever it held before.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.ID_PLANTILLAFORMULARIO")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.CODIGOPLANTILLA")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.ARCHIVO_IMAGEN")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.ARCHIVO_REPORTE")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASFORMULARIOS.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("TIPOSPLANTILLAS.DESCRIPCION AS TIPOPLANTILLA")
            Me.NetBDStr.pdmBDSetJoin("CODIGOPLANTILLA")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSPLANTILLAS")
            Me.NetBDStr.pdmBDSetTablasOn("PLANTILLASFORMULARIOS")
            ' The typed text is wrapped in % for a contains match, so an empty box lists every
            ' template; the second condition keeps only active templates.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")
            Me.NetBDStr.pdmBDSetWhere("ACTIVO", "=", "S")

            ' Cleared first so a new search replaces the previous rows instead of adding to them.
            Me.dsFormPlantillasFormularios.Tables("PLANTILLASFORMULARIOS_BSQ").Clear()
            Me.NetBDAdaptador.pdmConectar()
            ' The Finally closes the connection even when the select throws; the error then
            ' reaches the outer Catch and its dialog.
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("PLANTILLASFORMULARIOS"), Me.NetBDStr, Me.dsFormPlantillasFormularios.Tables("PLANTILLASFORMULARIOS_BSQ"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            Me.dgBase.DataSource = Me.dsFormPlantillasFormularios.Tables("PLANTILLASFORMULARIOS_BSQ")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' The remembered row is reselected only while it still exists: with oBookMark 5 and 3
            ' rows the else branch runs and only the plain title is restored.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_PLANTILLAFORMULARIO")
            Else
                Me.Text = RS_FRM_FORMULARIOSPLANTILLAS
            End If

            ' After each search the results tab is shown, so the editing tab must be chosen again
            ' to rebuild the fields.
            Me.tabResultado.SelectedTab = Me.tbResultado

            Me.objFormulariosEdicion.pdmColumnas(Me.dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Arma un rótulo y un NetTextBox por campo activo de la plantilla elegida; MAXLENGTH limita el
    ''' texto y ES_REQUERIDO = "S" lo hace requerido.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount = 0 Then Exit Sub

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            ' The template id is not concatenated into the text: @P_ID_PLANTILLAFORMULARIO gets
            ' its value from the pdmBDSetWhere call below, and NetBDStr is passed to
            ' fcnBDSelectTable with the query.
            strSQL = " SELECT ID_ESQUEMAPLANTILLA, ID_PLANTILLAFORMULARIO, HOJA, TIPO_CAMPO, NOMBRE, ORDEN,"
            strSQL &= " POSICION, TAMANO, MAXLENGTH, ES_REQUERIDO, ACTIVO"
            strSQL &= " FROM ESQUEMASPLANTILLAS"
            strSQL &= " WHERE ID_PLANTILLAFORMULARIO = @P_ID_PLANTILLAFORMULARIO AND ACTIVO = 'S'"
            ' Sorting by sheet and then by order sets the top-to-bottom order of the fields on
            ' screen.
            strSQL &= " ORDER BY HOJA, ORDEN"
            Me.NetBDStr.pdmBDSetWhere("ID_PLANTILLAFORMULARIO", "=", Me.dgBase.CurrentRow.Cells("ID_PLANTILLAFORMULARIO").Value)

            Me.dsFormPlantillasFormularios.Tables("ESQUEMASPLANTILLAS_BSQ").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, Me.NetBDStr, Me.dsFormPlantillasFormularios.Tables("ESQUEMASPLANTILLAS_BSQ"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            ' Both the panel and the list are emptied so that opening another template does not
            ' stack its fields on the previous ones.
            Me.pnlCampos.Controls.Clear()
            Me.lstCampos.Clear()
            ' The first field starts at Y = 10 and each one goes 26 pixels lower, so the third
            ' field sits at Y = 62 with its label 3 pixels lower at X = 15.
            Dim PosY As Integer = 10
            For Each orowCampo As DataRow In Me.dsFormPlantillasFormularios.Tables("ESQUEMASPLANTILLAS_BSQ").Rows
                Dim lblCampo As New Label
                lblCampo.AutoSize = True
                lblCampo.Location = New Point(15, PosY + 3)
                lblCampo.Text = orowCampo("NOMBRE").ToString & ":"

                Dim txtCampo As New NetComponentes.NetTextBox
                ' The control takes the field's NOMBRE, which is the name that matching against
                ' the case's columns depends on.
                txtCampo.Name = orowCampo("NOMBRE").ToString
                txtCampo.Location = New Point(180, PosY)
                txtCampo.Size = New Size(360, 20)
                txtCampo.EsRequerido = (orowCampo("ES_REQUERIDO").ToString = "S")
                ' Val turns an empty or non-numeric MAXLENGTH into 0, which leaves the box's
                ' default limit; "40" limits it to 40 characters.
                If Val(orowCampo("MAXLENGTH").ToString) > 0 Then txtCampo.MaxLength = CInt(Val(orowCampo("MAXLENGTH").ToString))
                ' Keeping the schema row in Tag lets code that walks lstCampos read each field's
                ' definition without another query.
                txtCampo.Tag = orowCampo

                Me.pnlCampos.Controls.Add(lblCampo)
                Me.pnlCampos.Controls.Add(txtCampo)
                Me.lstCampos.Add(txtCampo)
                PosY += 26
            Next
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar

    End Sub

    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' The fields are rebuilt on every switch to the editing tab, so they always follow the
        ' template currently selected in the grid.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' El formulario se guarda en frmFormulariosEdicionGuardar, que completa los campos con el
    ''' expediente elegido; solo si allí se guardó se sale de la edición.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' A locked Guardar button does nothing, not even open the save dialog.
            If Me.btnGuardar.Bloqueado Then Exit Sub
            ' Only an OK result runs the base Guardar and leaves editing; any other result keeps
            ' the typed fields on screen.
            If frmFormulariosEdicionGuardar.ShowDialog() = Windows.Forms.DialogResult.OK Then
                MyBase.btnGuardar_Click(sender, e)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        ' The export covers the rows of the last search, with these three columns as its header.
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_plantillaformulario")
        listaCabecera.Add("nombre")
        listaCabecera.Add("tipoplantilla")
        Try
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_FORMULARIOSPLANTILLAS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("FORMULARIOS"), Me.dsFormPlantillasFormularios.Tables("PLANTILLASFORMULARIOS_BSQ"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
