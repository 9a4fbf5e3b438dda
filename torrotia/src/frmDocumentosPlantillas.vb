Option Compare Text

''' <summary>
''' Alta, duplicado, edición, baja, búsqueda y reporte de PLANTILLASDOCUMENTOS sobre el modelo
''' frmABM. La plantilla se escribe en NetEditor (NetEditorTexto); los nodos de combinación
''' ([[id|descripción]]) se insertan con el diálogo frmDocumentosNodos, que pega en NetEditor de la
''' instancia por defecto de este formulario. Se guarda el RTF en ARCHIVOBLOB y la página en
''' PAGESETTING, que leen frmDocumentosListarPlantillas y frmDocumentosEdicion.
''' </summary>
Public Class frmDocumentosPlantillas
    Implements IAbm

    ''' <summary>
    ''' Loads the search options and the template-type list, and builds the PDF file name.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Loads template types, names the list columns, highlights and locks merge nodes, and converts
    ''' page margins in both directions.
    ''' </summary>
    Private objDocumentos As New cseDocumentos
    ''' <summary>
    ''' Created anew on each export.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' El título se asigna antes del Load, porque frmABM lo toma como base al cargarse.
        Me.Text = RS_FRM_PLANTILLASDOCUMENTOS

        'Opciones de búsqueda de la tabla PLANTILLASDOCUMENTOS (DEFTABLASCAMPOS)
        Me.objParametros.pdmCargarOpcionesBusqueda(Me.txtBuscar, "PLANTILLASDOCUMENTOS")

        ' The IAbm methods carry no Handles clause, so these lines are the only thing that runs
        ' them.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    Private Sub frmDocumentosPlantillas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_PLANTILLASDOCUMENTOS

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMPLANTILLASDOCUMENTOS_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMPLANTILLASDOCUMENTOS_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMPLANTILLASDOCUMENTOS_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMPLANTILLASDOCUMENTOS_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMPLANTILLASDOCUMENTOS_ABM
        ' Called once every button has its process name.
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        Try
            ' A failure here is shown, but the form still opens; pdmCargarDatos loads the types
            ' again if the list is still empty.
            Me.pdmCargarTiposPlantillas()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after frmABM's own Agregar handler: a new template starts with an empty document.
    ''' </summary>
    Private Sub btnAgregarPlantilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' When Agregar is blocked, the editor's document is left as it was.
        If Me.btnAgregar.Bloqueado Then Exit Sub
        ' Without this, a new template would start with the text of the last template shown.
        Me.NetEditor.richDocumento.Clear()
        ' New templates start as active.
        Me.chekActivo.Checked = True
    End Sub

    ''' <summary>
    ''' Fills the template-type list from TIPOSPLANTILLAS; the value is CODIGOPLANTILLA.
    ''' </summary>
    Private Sub pdmCargarTiposPlantillas()
        ' Opens, loads and closes in one step. The Finally closes the connection even if loading
        ' fails, and the exception goes to the caller's Catch.
        Me.NetBDAdaptador.pdmConectar()
        Try
            ' The list shows DESCRIPCION, and its SelectedValue is the code that btnGuardar saves
            ' and that pdmDetalle selects.
            Me.objParametros.pdmCargarCombo(Me.boxTiposPlantillas, Me.objDocumentos.fcnCargarTiposPlantillas(Me.NetBDAdaptador).Tables("TIPOSPLANTILLAS_BSQ"), "DESCRIPCION", "CODIGOPLANTILLA")
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmDocumentosNodos, which pastes the chosen node at the cursor of NetEditor. The
    ''' dialog reads through this form's NetBDAdaptador, so the adaptor is made first.
    ''' </summary>
    Private Sub btnNodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNodos.Click
        Try
            ' Connecting and then closing at once leaves BDAdaptador set up without keeping a
            ' connection open while the dialog is shown.
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            Dim ofrmNodos As New frmDocumentosNodos
            ofrmNodos.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            ofrmNodos.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        ' The search button reloads the list.
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            ' Appends the selected template's name to the base title.
            Me.Text = RS_FRM_PLANTILLASDOCUMENTOS & Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' Reloads the templates that match the chosen field and text, together with their type
    ''' description, and returns to the list tab.
    ''' </summary>
    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ID_PLANTILLA")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ARCHIVO")
            ' As in frmDocumentosListarPlantillas, the RTF comes back as hex text.
            Me.NetBDStr.pdmBDSetValue("HEX(PLANTILLASDOCUMENTOS.ARCHIVOBLOB) AS ARCHIVOBLOB")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ACTIVO")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.ACTUALIZAR")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.PAGESETTING")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.CODIGOPLANTILLA")
            Me.NetBDStr.pdmBDSetValue("PLANTILLASDOCUMENTOS.AUD_FEC_MODIF")
            Me.NetBDStr.pdmBDSetValue("TIPOSPLANTILLAS.DESCRIPCION AS TIPOPLANTILLA")
            ' TIPOSPLANTILLAS joins on CODIGOPLANTILLA of PLANTILLASDOCUMENTOS. Its DESCRIPCION
            ' comes back as TIPOPLANTILLA, the column the report uses.
            Me.NetBDStr.pdmBDSetJoin("CODIGOPLANTILLA")
            Me.NetBDStr.pdmBDSetTablasJoin("TIPOSPLANTILLAS")
            Me.NetBDStr.pdmBDSetTablasOn("PLANTILLASDOCUMENTOS")
            ' Matches anywhere in the chosen column; an empty box matches every non-null value.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            Me.dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS").Clear()
            ' The connection stays open only for the select and is closed in the Finally.
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("PLANTILLASDOCUMENTOS"), Me.NetBDStr, Me.dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
            ' Loads the type list again if Load failed or left it empty, so pdmDetalle has codes
            ' to select.
            If Me.boxTiposPlantillas.Items.Count = 0 Then Me.pdmCargarTiposPlantillas()

            Me.dgBase.DataSource = Me.dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' If the bookmark is past the end, for example 6 with 4 rows, nothing is selected and
            ' the title loses the name.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_PLANTILLA")
            Else
                Me.Text = RS_FRM_PLANTILLASDOCUMENTOS
            End If

            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Receives the whole form, not a grid or a tab page.
            Me.objDocumentos.pdmColumnasNombres(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the template's data, loads its RTF into NetEditor (nodes highlighted and locked) and
    ''' applies its page setting the way frmDocumentosEdicion.pdmAbrirArchivo does.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                With Me.dgBase.CurrentRow
                    Me.txtNombre.Text = .Cells("NOMBRE").Value.ToString
                    Me.txtDescripcion.Text = .Cells("DESCRIPCION").Value.ToString
                    Me.boxTiposPlantillas.SelectedValue = .Cells("CODIGOPLANTILLA").Value.ToString
                    ' Option Compare Text makes this test ignore case: 'N' or 'n' clears the box,
                    ' while 'S', any other text or a null value checks it.
                    Me.chekActivo.Checked = .Cells("ACTIVO").Value.ToString <> "N"

                    ' Cleared first so a template with no stored document does not show the
                    ' previous one.
                    Me.NetEditor.richDocumento.Clear()
                    ' The hex text from the query is turned back into bytes, and then into what
                    ' LoadFile opens as a file path.
                    Dim oArchivo As String = Me.NetFunciones.fcnBytesRTF(Me.NetFunciones.fcnHexByte(.Cells("ARCHIVOBLOB").Value.ToString))
                    ' When nothing comes back, the editor stays empty.
                    If oArchivo IsNot Nothing Then
                        Me.NetEditor.richDocumento.LoadFile(oArchivo, RichTextBoxStreamType.RichText)
                        ' Must follow LoadFile, because it works on the text that was just loaded.
                        Me.objDocumentos.pdmNodosRemarcarYBloquear(Me.NetEditor.richDocumento)
                    End If

                    ' Split of '|True|50|60|70|80|S' gives seven fields. An empty or shorter value
                    ' gives fewer than seven, and the editor keeps its current page.
                    Dim oPageSetting() As String = Split(.Cells("PAGESETTING").Value.ToString, "|")
                    ' Page settings can only be read or set with a printer installed.
                    If oPageSetting.Length >= 7 And Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
                        ' Case is ignored under Option Compare Text, so 'true' also sets
                        ' landscape.
                        Me.NetEditor.pgSetting.PageSettings.Landscape = oPageSetting(1) = "True"
                        ' Margins takes left, right, top and bottom, but the stored order is left,
                        ' top, right, bottom, hence fields 2, 4, 3, 5. With '|True|50|60|70|80|S',
                        ' left comes from 50, right from 70, top from 60 and bottom from 80.
                        Dim _m As New Printing.Margins(Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(oPageSetting(2))), _
                                                      Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(oPageSetting(4))), _
                                                      Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(oPageSetting(3))), _
                                                      Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(oPageSetting(5))))
                        ' The same margins go to both pgSetting and the print document's defaults.
                        Me.NetEditor.pgSetting.PageSettings.Margins = _m
                        Me.NetEditor.PrintDocument.DefaultPageSettings.Margins = _m
                        Me.NetEditor.tsbMargenesSimetricos.Checked = oPageSetting(6) = "S"
                    End If
                End With
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' With no current row there is nothing to delete.
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim frmdlg As New frmDialogo
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                ' Deletes by id alone.
                Me.NetBDStr.pdmBDSetWhere("ID_PLANTILLA", " = ", Me.dgBase.CurrentRow.Cells("ID_PLANTILLA").Value)
                Me.NetBDAdaptador.pdmConectar()
                Try
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("PLANTILLASDOCUMENTOS"), Me.NetBDStr)
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' Resets to the first row, because the deleted row's index may now be past the end
                ' of the list.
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
        ' While adding, the edit tab must keep the empty document.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion And Not Me.oInsertaFila Then
            Me.pdmDetalle()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The page setting as frmDocumentosEdicion.pdmAbrirArchivo reads it: field 1 "True" for
    ''' landscape, fields 2 to 5 the left, top, right and bottom margins, field 6 "S" for symmetric
    ''' margins (field 0 is not read). Without a printer installed the page cannot be read, and the
    ''' default portrait page with 1-inch margins is stored.
    ''' </summary>
    Private Function fcnPageSetting() As String
        If Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            ' Margins count in hundredths of an inch, so 100 is one inch. Div turns it into the
            ' stored unit, and Mult in pdmDetalle turns it back.
            Dim oMargen As Integer = Me.objDocumentos.fcnDevolverMargenCalculadoDiv(100)
            Return "|False|" & oMargen & "|" & oMargen & "|" & oMargen & "|" & oMargen & "|N"
        End If
        With Me.NetEditor.pgSetting.PageSettings
            ' Landscape.ToString gives 'True' or 'False', matching the 'True' test in pdmDetalle;
            ' the margins are written left, top, right, bottom.
            Return "|" & .Landscape.ToString & "|" & _
                   Me.objDocumentos.fcnDevolverMargenCalculadoDiv(.Margins.Left) & "|" & _
                   Me.objDocumentos.fcnDevolverMargenCalculadoDiv(.Margins.Top) & "|" & _
                   Me.objDocumentos.fcnDevolverMargenCalculadoDiv(.Margins.Right) & "|" & _
                   Me.objDocumentos.fcnDevolverMargenCalculadoDiv(.Margins.Bottom) & "|" & _
                   If(Me.NetEditor.tsbMargenesSimetricos.Checked, "S", "N")
        End With
    End Function

    ''' <summary>
    ''' Inserta (agregar o duplicar) o actualiza la plantilla en una transacción. La actualización
    ''' exige que AUD_FEC_MODIF siga siendo el leído en la grilla.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' True only while a transaction is open, so the Catch rolls back only in that case.
        Dim oTransaccion As Boolean = False
        Try
            ' The Finally below still runs on these early exits.
            If Me.btnGuardar.Bloqueado Then Exit Sub
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                ' Keeps the row index so the reload selects the same position; for example, the
                ' third row stays selected after it is edited.
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("NOMBRE", Me.txtNombre.Text.Trim)
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
            ' The code of the selected type, as bound in pdmCargarTiposPlantillas.
            Me.NetBDStr.pdmBDSetValue("CODIGOPLANTILLA", Me.boxTiposPlantillas.SelectedValue)
            ' Stored as 'S' or 'N', the values that pdmDetalle reads back.
            Me.NetBDStr.pdmBDSetValue("ACTIVO", IIf(Me.chekActivo.Checked, "S", "N"))
            ' The whole editor document, nodes included, is stored as the bytes of its RTF;
            ' pdmCargarDatos reads it back as hex.
            Me.NetBDStr.pdmBDSetValue("ARCHIVOBLOB", Me.NetFunciones.fcnRTFBytes(Me.NetEditor.richDocumento))
            ' Built from the editor's page settings, or from the fixed page when no printer is
            ' installed.
            Me.NetBDStr.pdmBDSetValue("PAGESETTING", Me.fcnPageSetting())

            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccion = True

            Dim lResult As Long
            ' Agregar and Duplicar insert a new row; Editar updates.
            If Me.oInsertaFila Or Me.oDuplicaFila Then
                ' A template made here is the user's own: updates downloaded later leave it alone.
                Me.NetBDStr.pdmBDSetValue("ACTUALIZAR", "N")
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("PLANTILLASDOCUMENTOS"), Me.NetBDStr)
            Else
                ' ACTUALIZAR is not set on this path, so an update keeps whatever value the row
                ' already has.
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_PLANTILLA", " = ", Me.dgBase.CurrentRow.Cells("ID_PLANTILLA").Value)
                ' Worked case: two users load the same template. The first save writes a new
                ' AUD_FEC_MODIF, so the second update matches no row, lResult is 0 and the change
                ' is rolled back.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("PLANTILLASDOCUMENTOS"), Me.NetBDStr)
            End If

            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                oTransaccion = False
                ' The base handling runs only after the commit. The reload then brings in the new
                ' AUD_FEC_MODIF that the next update must match.
                MyBase.btnGuardar_Click(sender, e)
                Me.pdmCargarDatos()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                oTransaccion = False
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' Rolls back only when the failure came after the transaction began.
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Closes on every path; the check skips this when no adaptor object exists.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' A blocked button does nothing.
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_plantilla")
        listaCabecera.Add("nombre")
        ' tipoplantilla is the alias of the joined type description.
        listaCabecera.Add("tipoplantilla")
        Try
            Me.objExportarPDF.pdmExportarPDF(RS_REPORTETITULO_DOCUMENTOS, listaCabecera, Me.objParametros.fcnNombreArchivoPDF("PLANTILLASDOCUMENTOS"), Me.dsFormPlantillasDocumentos.Tables("PLANTILLASDOCUMENTOS"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
