Option Compare Text

''' <summary>
''' Alta, duplicado, edición, baja, búsqueda y reporte de OFICINASJUDICIALES sobre el modelo frmABM.
''' </summary>
Public Class frmOficinasJudiciales
    Implements IAbm

    ''' <summary>
    ''' objParametros supplies the combo binding and the PDF file name. objOficinasJudiciales loads
    ''' the three lookup tables and formats the grid columns.
    ''' </summary>
    Private objParametros As New cseParametros
    Private objOficinasJudiciales As New cseOficinasJudiciales
    ''' <summary>
    ''' A new instance is created on each export, so nothing carries over from a previous export.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' El título se asigna antes del Load, porque frmABM lo toma como base al cargarse.
        Me.Text = RS_FRM_OFICINASJUDICIALES

        ' Search columns carry their table name because the search query joins several tables that
        ' each have a DESCRIPCION column. An unqualified name would be ambiguous there.
        Me.txtBuscar.StringList.Add("OFICINASJUDICIALES.NOMINACION|Nominación")
        Me.txtBuscar.StringList.Add("JUZGADOS.DESCRIPCION|Juzgado")
        Me.txtBuscar.StringList.Add("FUEROS.DESCRIPCION|Fuero")
        Me.txtBuscar.StringList.Add("JURISDICCIONES.DESCRIPCION|Jurisdicción")

        ' The handlers are attached once per form instance. The search button runs pdmCargarDatos,
        ' a grid click updates the title, and switching to the edit tab fills the detail fields.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmOficinasJudiciales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_OFICINASJUDICIALES

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMOFICINASJUDICIALES_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMOFICINASJUDICIALES_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMOFICINASJUDICIALES_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMOFICINASJUDICIALES_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMOFICINASJUDICIALES_ABM
        ' This runs only after all five buttons have their process name, so every button is set
        ' when access is looked up for the connected user's id.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            ' The three lookup tables are loaded on one connection into the same dataset the
            ' combos are then bound from. Each combo shows the description and uses the id as its
            ' value.
            Me.NetBDAdaptador.pdmConectar()
            Me.objOficinasJudiciales.pdmCargarJuzgados(Me.NetBDAdaptador, Me.dsFormOficinasJudiciales)
            Me.objOficinasJudiciales.pdmCargarFueros(Me.NetBDAdaptador, Me.dsFormOficinasJudiciales)
            Me.objOficinasJudiciales.pdmCargarJurisdicciones(Me.NetBDAdaptador, Me.dsFormOficinasJudiciales)
            Me.objParametros.pdmCargarCombo(Me.boxJuzgados, Me.dsFormOficinasJudiciales.Tables("JUZGADOS_BSQ"), "descripcion", "id_juzgado")
            Me.objParametros.pdmCargarCombo(Me.boxFueros, Me.dsFormOficinasJudiciales.Tables("FUEROS_BSQ"), "descripcion", "id_fuero")
            Me.objParametros.pdmCargarCombo(Me.boxJurisdicciones, Me.dsFormOficinasJudiciales.Tables("JURISDICCIONES_BSQ"), "descripcion", "id_jurisdiccion")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' The connection is closed in Finally, so a failed load still releases it.
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            ' The title becomes the base title followed by the row's NOMINACION. With an empty
            ' grid the title is left as it is.
            Me.Text = RS_FRM_OFICINASJUDICIALES & Me.dgBase.CurrentRow.Cells("NOMINACION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search column nothing is queried and the grid keeps its current
            ' rows.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' A fresh NetBDStr is built for each search, so the columns, joins and conditions of
            ' an earlier search, save or delete are not carried over.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.ID_OFICINAJUDICIAL")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.NOMINACION")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.SUBNOMINACION")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.ID_JUZGADO")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.ID_FUERO")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.ID_JURISDICCION")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.DIRECCION")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.CODIGOPOSTAL")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.TELEFONO")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.FAX")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.MAIL")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.CONTACTO")
            Me.NetBDStr.pdmBDSetValue("OFICINASJUDICIALES.AUD_FEC_MODIF")
            ' The lookup descriptions are aliased so each has its own column name in the result.
            ' JUZGADO, FUERO and JURISDICCION match, apart from case, the export's header names.
            Me.NetBDStr.pdmBDSetValue("JUZGADOS.DESCRIPCION AS JUZGADO")
            Me.NetBDStr.pdmBDSetValue("FUEROS.DESCRIPCION AS FUERO")
            Me.NetBDStr.pdmBDSetValue("JURISDICCIONES.DESCRIPCION AS JURISDICCION")
            Me.NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
            Me.NetBDStr.pdmBDSetValue("PAISES.DESCRIPCION AS PAIS")

            ' Las tres listas se corresponden por posición: clave, tabla unida y tabla de la que cuelga.
            Me.NetBDStr.pdmBDSetJoin("ID_JUZGADO")
            Me.NetBDStr.pdmBDSetJoin("ID_FUERO")
            Me.NetBDStr.pdmBDSetJoin("ID_JURISDICCION")
            Me.NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
            Me.NetBDStr.pdmBDSetJoin("ID_PAIS")
            Me.NetBDStr.pdmBDSetTablasJoin("JUZGADOS")
            Me.NetBDStr.pdmBDSetTablasJoin("FUEROS")
            Me.NetBDStr.pdmBDSetTablasJoin("JURISDICCIONES")
            Me.NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
            Me.NetBDStr.pdmBDSetTablasJoin("PAISES")
            ' Read by position, the first three joins hang from OFICINASJUDICIALES. The fourth
            ' joins PROVINCIAS on ID_PROVINCIA from JURISDICCIONES, and the fifth joins PAISES on
            ' ID_PAIS from PROVINCIAS, which is how PROVINCIA and PAIS reach the result.
            Me.NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
            Me.NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
            Me.NetBDStr.pdmBDSetTablasOn("OFICINASJUDICIALES")
            Me.NetBDStr.pdmBDSetTablasOn("JURISDICCIONES")
            Me.NetBDStr.pdmBDSetTablasOn("PROVINCIAS")
            ' The typed text is wrapped in % on both sides, so it matches anywhere in the chosen
            ' column. For example, typing 2 finds "12" and "Segunda 2"; empty text matches every
            ' non-null value.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' The table is cleared before the fill, so repeating a search does not add the same
            ' rows again.
            Me.dsFormOficinasJudiciales.Tables("OFICINASJUDICIALES").Clear()
            Me.NetBDAdaptador.pdmConectar()
            ' The inner Finally closes the connection even if the select fails; the outer Catch
            ' then shows the error.
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("OFICINASJUDICIALES"), Me.NetBDStr, Me.dsFormOficinasJudiciales.Tables("OFICINASJUDICIALES"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try

            Me.dgBase.DataSource = Me.dsFormOficinasJudiciales.Tables("OFICINASJUDICIALES")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' The bookmark is restored only while it is inside the new row count. For example, a
            ' save from row 7 followed by a reload that finds 5 rows selects nothing and resets
            ' the title.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_OFICINAJUDICIAL")
            Else
                Me.Text = RS_FRM_OFICINASJUDICIALES
            End If

            ' The results tab is brought to the front after every load, including the reloads
            ' after a save or a delete.
            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Column formatting is applied after binding, once the grid has the table's columns.
            Me.objOficinasJudiciales.pdmColumnas(Me.dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                ' Fields are filled from the grid's current row. The combos take the ids, so they
                ' show the matching descriptions. With an empty grid the fields keep their
                ' previous contents.
                With Me.dgBase.CurrentRow
                    Me.txtNominacion.Text = .Cells("NOMINACION").Value.ToString
                    Me.txtSubnominacion.Text = .Cells("SUBNOMINACION").Value.ToString
                    Me.boxJuzgados.SelectedValue = .Cells("ID_JUZGADO").Value
                    Me.boxFueros.SelectedValue = .Cells("ID_FUERO").Value
                    Me.boxJurisdicciones.SelectedValue = .Cells("ID_JURISDICCION").Value
                    Me.txtDireccion.Text = .Cells("DIRECCION").Value.ToString
                    Me.txtCodigoPostal.Text = .Cells("CODIGOPOSTAL").Value.ToString
                    Me.txtTelefono.Text = .Cells("TELEFONO").Value.ToString
                    Me.txtFax.Text = .Cells("FAX").Value.ToString
                    Me.txtMail.Text = .Cells("MAIL").Value.ToString
                    Me.txtContacto.Text = .Cells("CONTACTO").Value.ToString
                End With
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' With no current row there is nothing to delete, and no question is asked.
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim frmdlg As New frmDialogo
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                ' The delete is keyed on ID_OFICINAJUDICIAL alone, without the AUD_FEC_MODIF match
                ' that the update uses.
                Me.NetBDStr.pdmBDSetWhere("ID_OFICINAJUDICIAL", " = ", Me.dgBase.CurrentRow.Cells("ID_OFICINAJUDICIAL").Value)
                Me.NetBDAdaptador.pdmConectar()
                Try
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("OFICINASJUDICIALES"), Me.NetBDStr)
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The bookmark is reset to 0 because the deleted row's index may no longer exist.
                ' The reload then selects the first row, if any.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If
            frmdlg.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saving is done by the btnGuardar_Click override below; this member has no body.
    ''' </summary>
    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' The detail is loaded only when the edit tab becomes the selected one.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Inserta (agregar o duplicar) o actualiza el registro en una transacción. La actualización
    ''' exige que AUD_FEC_MODIF siga siendo el leído en la grilla; si otro usuario lo cambió no
    ''' se actualiza nada y se revierte.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This flag is True only between BeginTransaction and the commit or rollback, so the Catch
        ' rolls back only a transaction that is still open.
        Dim oTransaccion As Boolean = False
        Try
            If Me.btnGuardar.Bloqueado Then Exit Sub
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The current row's index is kept so the reload after saving can select the same
            ' position again.
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            ' Text values are trimmed before saving, so leading and trailing spaces are not
            ' stored. The combos contribute their SelectedValue, which is the id.
            Me.NetBDStr.pdmBDSetValue("NOMINACION", Me.txtNominacion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("SUBNOMINACION", Me.txtSubnominacion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("ID_JUZGADO", Me.boxJuzgados.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("ID_FUERO", Me.boxFueros.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("ID_JURISDICCION", Me.boxJurisdicciones.SelectedValue)
            Me.NetBDStr.pdmBDSetValue("DIRECCION", Me.txtDireccion.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("CODIGOPOSTAL", Me.txtCodigoPostal.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("TELEFONO", Me.txtTelefono.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("FAX", Me.txtFax.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("MAIL", Me.txtMail.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("CONTACTO", Me.txtContacto.Text.Trim)

            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccion = True

            Dim lResult As Long
            ' Adding and duplicating both insert a new row from the edit fields; the duplicated
            ' source row is not touched.
            If Me.oInsertaFila Or Me.oDuplicaFila Then
                ' On insert, the creation and the modification stamps both get the current time
                ' and the connected user.
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("OFICINASJUDICIALES"), Me.NetBDStr)
            Else
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                ' The key and the stamp are read from the grid's current row, so the grid must
                ' still be on the edited row. lResult is 1 when the stamp is unchanged and 0 when
                ' another save changed it.
                Me.NetBDStr.pdmBDSetWhere("ID_OFICINAJUDICIAL", " = ", Me.dgBase.CurrentRow.Cells("ID_OFICINAJUDICIAL").Value)
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("OFICINASJUDICIALES"), Me.NetBDStr)
            End If

            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                ' The flag is cleared right after the commit, so an exception raised later in the
                ' base handler or the reload does not try to roll back a committed transaction.
                oTransaccion = False
                ' The base save runs only after a commit. On a rejection or an error the form
                ' stays as it was, with the entered values.
                MyBase.btnGuardar_Click(sender, e)
                Me.pdmCargarDatos()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                oTransaccion = False
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Finally also runs after the early Exit Sub lines, so pdmCerrar is reached there even
            ' though pdmConectar was never called.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' A blocked delete button does nothing.
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("nominacion")
        listaCabecera.Add("subnominacion")
        listaCabecera.Add("juzgado")
        listaCabecera.Add("fuero")
        listaCabecera.Add("jurisdiccion")
        Try
            ' The export uses whatever rows the last search left in the table, without querying
            ' again. Before any search the table is empty.
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_OFICINASJUDICIALES, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("OFICINASJUDICIALES"), Me.dsFormOficinasJudiciales.Tables("OFICINASJUDICIALES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
