Option Compare Text

Imports NetComponentes

''' <summary>
''' Fórmulas aplicadas a un expediente sobre el modelo frmABM. Cada registro de EXPEDIENTESFORMULAS
''' agrupa, para un expediente, las fórmulas que frmExpedientesFormulasAgregar suma como paneles
''' NetFormula en Panel3. Al guardar, cada panel se calcula y su fórmula, sus variables con los
''' valores cargados ([[A|10|Base]]...) y su resultado quedan en EXPEDIENTESDETALLESFORMULAS.
''' </summary>
Public Class frmExpedientesFormulas
    Implements IAbm

    ''' <summary>
    ''' Loads the expediente combo in Load and names the PDF file in the export.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Supplies the expediente list for the combo in Load and sets up the grid columns after each
    ''' search.
    ''' </summary>
    Private objExpedientesFormulas As New cseExpedientesFormulas
    ''' <summary>
    ''' A new instance is created on every export click, so nothing carries over between exports.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' Los paneles NetFormula que muestra Panel3, en orden; frmExpedientesFormulasAgregar suma los
    ''' nuevos y ubica cada uno debajo del último con la suma de sus altos.
    ''' </summary>
    Protected Friend objListaFormulas As New List(Of NetFormula)

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' The title is set again in Load, and odgBase_Click later appends the selected record's
        ' description to it.
        Me.Text = RS_FRM_EXPEDIENTESFORMULAS

        Me.txtBuscar.StringList.Add("DESCRIPCION|Descripción")
        Me.txtBuscar.StringList.Add("AUTOS|Autos")

        ' The search button is inside the txtBuscar control, so its click is wired here by hand,
        ' the same as the grid click and the tab change.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmExpedientesFormulas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_EXPEDIENTESFORMULAS

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTESFORMULAS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTESFORMULAS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTESFORMULAS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTESFORMULAS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMEXPEDIENTESFORMULAS_ABM
        ' Permissions are looked up for the connected user by the ProcesoNombre values set just
        ' above, so those names must be set before this call; the result is the Bloqueado flag
        ' that the save and delete handlers check.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            'Expedientes
            Me.NetBDAdaptador.pdmConectar()
            Try
                ' The combo shows each expediente's "autos" and holds its "id_expediente" as
                ' SelectedValue, which the save writes as ID_EXPEDIENTE.
                objParametros.pdmCargarCombo(Me.boxExpedientes, objExpedientesFormulas.fcnCargarExpedientes(Me.NetBDAdaptador).Tables("EXPEDIENTES_BSQ"), "autos", "id_expediente")
            Finally
                ' The connection is closed in Finally, so it is released even when loading the
                ' combo fails.
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            ' The description is appended straight after the base title, so the title changes with
            ' each click on a row.
            Me.Text = RS_FRM_EXPEDIENTESFORMULAS & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Nothing means no search field has been chosen, so the search stops before any SQL is
            ' built.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("EXPEDIENTESFORMULAS.ID_EXPEDIENTEFORMULA")
            Me.NetBDStr.pdmBDSetValue("EXPEDIENTESFORMULAS.ID_EXPEDIENTE")
            Me.NetBDStr.pdmBDSetValue("EXPEDIENTES.AUTOS")
            Me.NetBDStr.pdmBDSetValue("EXPEDIENTESFORMULAS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("EXPEDIENTESFORMULAS.OBSERVACIONES")
            Me.NetBDStr.pdmBDSetValue("EXPEDIENTESFORMULAS.AUD_FEC_MODIF")
            ' EXPEDIENTES is joined on ID_EXPEDIENTE to bring in the AUTOS column that the grid
            ' and the PDF export show next to each record.
            Me.NetBDStr.pdmBDSetJoin("ID_EXPEDIENTE")
            Me.NetBDStr.pdmBDSetTablasJoin("EXPEDIENTES")
            Me.NetBDStr.pdmBDSetTablasOn("EXPEDIENTESFORMULAS")
            ' The chosen field is matched as contains: typing "ana" gives "%ana%", and empty text
            ' gives "%%".
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' Cleared first so a new search replaces the earlier rows instead of adding to them.
            Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESFORMULAS").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("EXPEDIENTESFORMULAS"), Me.NetBDStr, Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESFORMULAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            Me.dgBase.DataSource = Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESFORMULAS")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' The row that was current before a save or delete is selected again when it still
            ' exists. With oBookMark 4 and three rows, no row is selected and the title goes back
            ' to the base title.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_EXPEDIENTEFORMULA")
            Else
                Me.Text = RS_FRM_EXPEDIENTESFORMULAS
            End If

            ' Showing the result tab does not load the detail, because tabResultado_SelectedIndex
            ' only does that for tbEdicion.
            Me.tabResultado.SelectedTab = Me.tbResultado

            Me.objExpedientesFormulas.pdmColumnas(Me.dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copia el registro a los controles y rehace los paneles de sus fórmulas con los valores y el
    ''' resultado guardados.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' With an empty grid there is no CurrentRow to read, so the form and the panels stay
            ' as they are.
            If Me.dgBase.RowCount = 0 Then Exit Sub
            With Me.dgBase.CurrentRow
                Me.boxExpedientes.SelectedValue = .Cells("ID_EXPEDIENTE").Value
                Me.txtDescripcion.Text = .Cells("DESCRIPCION").Value.ToString
                Me.txtObservaciones.Text = .Cells("OBSERVACIONES").Value.ToString
            End With

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("ID_EXPEDIENTEDETALLEFORMULA")
            Me.NetBDStr.pdmBDSetValue("ID_EXPEDIENTEFORMULA")
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("FORMULA")
            Me.NetBDStr.pdmBDSetValue("VARIABLES")
            Me.NetBDStr.pdmBDSetValue("RESULTADO")
            ' Only the fórmulas of the record selected in the grid are read.
            Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEFORMULA", "=", Me.dgBase.CurrentRow.Cells("ID_EXPEDIENTEFORMULA").Value)

            ' Cleared before the fill so fórmulas from a record shown earlier do not mix with this
            ' one.
            Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("EXPEDIENTESDETALLESFORMULAS"), Me.NetBDStr, Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            ' Earlier panels are removed first; otherwise every visit to the edit tab would stack
            ' a new set on top of the old ones.
            Me.pdmQuitarFormulas()
            Dim PosY As Int32 = 0
            For Each orowDetalle As DataRow In Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").Rows
                Dim objFormula As New NetFormula
                With objFormula
                    ' Panels are stacked down Panel3 by adding each one's height to PosY: three
                    ' panels of the 200 height set below sit at y = 0, 200 and 400.
                    .Location = New System.Drawing.Point(1, PosY)
                    .Size = New System.Drawing.Size(500, 200)
                    ' The detail row's key becomes the panel's name and is also shown as its text
                    ' and tab caption.
                    .Name = orowDetalle("ID_EXPEDIENTEDETALLEFORMULA").ToString
                    .Text = .Name
                    .tbFormula.Text = .Name
                    .txtDescripcion.Text = orowDetalle("DESCRIPCION").ToString
                    .txtFormula.Text = orowDetalle("FORMULA").ToString
                    ' The stored VARIABLES string, written by fcnVariables as
                    ' [[name|value|description]] per variable, rebuilds the panel's variable
                    ' fields with their saved values.
                    .pdmCrearControles(orowDetalle("VARIABLES").ToString)
                    .txtResultado.Text = orowDetalle("RESULTADO").ToString
                End With
                ' The panel goes into objListaFormulas as well as Panel3, because the save and
                ' pdmQuitarFormulas work through that list.
                Me.objListaFormulas.Add(objFormula)
                Me.Panel3.Controls.Add(objFormula)
                PosY += objFormula.Height
            Next
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim frmdlg As New frmDialogo
            ' The delete runs only when the user confirms with OK.
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                Try
                    Me.NetBDStr = New NetComponentes.NetBDStr
                    Me.NetBDStr.fcnLimpiarListas()
                    Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEFORMULA", " = ", Me.dgBase.CurrentRow.Cells("ID_EXPEDIENTEFORMULA").Value)
                    ' The same WHERE on ID_EXPEDIENTEFORMULA is used for both deletes. The detail
                    ' rows go first, so none is left pointing at a header that no longer exists.
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESDETALLESFORMULAS"), Me.NetBDStr)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESFORMULAS"), Me.NetBDStr)
                    Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                Catch
                    ' The rollback undoes both deletes, and the rethrow sends the error to the
                    ' outer Catch, which shows it.
                    Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                    Throw
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The deleted row no longer exists, so the reload selects the first row.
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
        ' Switching to the edit tab is what fills the fields and the fórmula panels from the
        ' current row.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

#Region "Fórmulas del expediente"

    ''' <summary>
    ''' Saca de Panel3 todos los paneles de fórmulas.
    ''' </summary>
    Private Sub pdmQuitarFormulas()
        For Each objFormula As NetFormula In Me.objListaFormulas
            Me.Panel3.Controls.Remove(objFormula)
            ' Each panel is disposed after it is removed. The list is then cleared, so later adds
            ' start from an empty list.
            objFormula.Dispose()
        Next
        Me.objListaFormulas.Clear()
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' El registro nuevo empieza sin fórmulas.
        Me.pdmQuitarFormulas()
        ' The detail table is cleared too, so tbAgregarFormula_Click passes 0 as the position of
        ' the first fórmula.
        Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").Clear()
    End Sub

    Private Sub tbAgregarFormula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAgregarFormula.Click
        Dim frm As New frmExpedientesFormulasAgregar
        frm.oInsertaFila = True
        frm.oABM = "A"
        ' The new fórmula's index is the current count of detail rows, which places it at the end:
        ' with three rows loaded, oIndice is 3.
        frm.oIndice = Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").Rows.Count
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Las variables del panel con los valores cargados, en el formato que lee
    ''' NetFormula.pdmCrearControles: [[nombre|valor|descripción]] por variable.
    ''' </summary>
    Private Function fcnVariables(ByVal objFormula As NetFormula) As String
        Dim oVariables As String = ""
        For i As Integer = 0 To objFormula.listatxt.Count - 1
            ' Variables and descriptions are paired by index, so listadesc needs at least as many
            ' entries as listatxt. Fields A " 10 " "Base" and B "2" "Tasa" give
            ' "[[A|10|Base]][[B|2|Tasa]]", with values and descriptions trimmed.
            oVariables &= "[[" & objFormula.listatxt(i).Name & "|" & objFormula.listatxt(i).Text.Trim & "|" & objFormula.listadesc(i).Text.Trim & "]]"
        Next
        Return oVariables
    End Function
#End Region

    ''' <summary>
    ''' Inserta (agregar o duplicar) o actualiza el registro en una transacción, con el control de
    ''' AUD_FEC_MODIF de la grilla en la actualización. Las fórmulas se reescriben: se borran las
    ''' guardadas y se inserta cada panel de Panel3 ya calculado.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oTransaccion As Boolean = False
        Try
            ' Bloqueado comes from the permission lookup in Load.
            If Me.btnGuardar.Bloqueado Then Exit Sub
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                ' The current row index is kept so pdmCargarDatos can select the same position
                ' after the reload.
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", Me.boxExpedientes.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("OBSERVACIONES", Me.txtObservaciones.Text.Trim)

            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            ' The flag records that a transaction is open, so the Catch rolls back only when there
            ' is one.
            oTransaccion = True

            Dim lResult As Long
            Dim oId_ExpedienteFormula As Long
            ' Adding and duplicating both insert a new header; any other case updates the row
            ' selected in the grid.
            If Me.oInsertaFila Or Me.oDuplicaFila Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("EXPEDIENTESFORMULAS"), Me.NetBDStr)
                ' LAST_INSERT_ID() reads the key generated by the insert just above on this
                ' connection. It is read before any detail insert, which would otherwise generate
                ' a newer key.
                oId_ExpedienteFormula = Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar("SELECT LAST_INSERT_ID()", Me.NetBDStr)
            Else
                oId_ExpedienteFormula = CLng(Me.dgBase.CurrentRow.Cells("ID_EXPEDIENTEFORMULA").Value)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEFORMULA", " = ", oId_ExpedienteFormula)
                ' The update matches only while AUD_FEC_MODIF still equals the value loaded in the
                ' grid. If another user saved the record after this search, no row matches,
                ' lResult is 0, and the branch below rolls back and rejects the change.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESFORMULAS"), Me.NetBDStr)
            End If

            ' A result of zero means nothing was written to the header, so the detail rows are
            ' left alone.
            If lResult > 0 Then
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEFORMULA", " = ", oId_ExpedienteFormula)
                ' Saved fórmulas are replaced rather than matched: every old detail row for the
                ' record is deleted and each panel in objListaFormulas is inserted again, so a
                ' panel removed from the list disappears from the database.
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESDETALLESFORMULAS"), Me.NetBDStr)

                For Each objFormula As NetFormula In Me.objListaFormulas
                    ' El resultado que se guarda es el de los valores cargados al momento de guardar.
                    objFormula.pdmCalcular()
                    Me.NetBDStr.fcnLimpiarListas()
                    Me.NetBDStr.pdmBDSetValue("ID_EXPEDIENTEFORMULA", oId_ExpedienteFormula)
                    Me.NetBDStr.pdmBDSetValue("DESCRIPCION", objFormula.txtDescripcion.Text.Trim)
                    Me.NetBDStr.pdmBDSetValue("FORMULA", objFormula.txtFormula.Text.Trim)
                    ' The variables are saved in the format pdmCrearControles reads back in
                    ' pdmDetalle.
                    Me.NetBDStr.pdmBDSetValue("VARIABLES", Me.fcnVariables(objFormula))
                    Me.NetBDStr.pdmBDSetValue("RESULTADO", objFormula.txtResultado.Text.Trim)
                    Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("EXPEDIENTESDETALLESFORMULAS"), Me.NetBDStr)
                Next

                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                ' Reset right after the commit, so a later error in the base handler or the reload
                ' does not try to roll back a committed transaction.
                oTransaccion = False
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                ' The base handler runs only after the commit, once the data is in the database.
                MyBase.btnGuardar_Click(sender, e)
                ' The reload shows the saved values and fresh AUD_FEC_MODIF values, so the next
                ' update is checked against the new timestamp.
                Me.pdmCargarDatos()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                oTransaccion = False
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' Rolls back only when the transaction was begun and is still open.
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' The connection is closed on every path, including the early exits and the rejected
            ' update.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If Me.btnEliminar.Bloqueado Then Exit Sub
        ' Bloqueado is checked here, and pdmEliminar asks for confirmation before deleting.
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_expedienteformula")
        listaCabecera.Add("autos")
        listaCabecera.Add("descripcion")
        Try
            ' The export covers only the rows in the EXPEDIENTESFORMULAS table, that is, the last
            ' search, using the three columns listed above.
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_EXPEDIENTESFORMULAS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("EXPEDIENTESFORMULAS"), Me.dsFormExpedientesFormulas.Tables("EXPEDIENTESFORMULAS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
