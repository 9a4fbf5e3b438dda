Option Compare Text

''' <summary>
''' Alta, duplicado, edición, baja, búsqueda y reporte de FUENTES (fuentes del derecho) sobre el
''' modelo frmABM, con sus textos (FUENTESTEXTOS) y los adjuntos de cada texto (FUENTESADJUNTOS).
''' Los diálogos frmFuentesTextos y frmFuentesTextosAdjuntos escriben en dsFormFuentes de la
''' instancia por defecto de este formulario, marcando cada fila en ABM ("A" alta, "M" cambio);
''' las filas quitadas se marcan "B". Guardar aplica las marcas en una transacción.
''' </summary>
Public Class frmFuentes
    Implements IAbm

    Private objParametros As New cseParametros
    Private objFuentes As New cseFuentes
    Private objExportarPDF As cseExportarPDF
    ''' <summary>
    ''' ID_FUENTE of the source shown in the edit tab (0 while a new one is being added); new text
    ''' rows take it from here.
    ''' </summary>
    Protected Friend oId_Fuente As Integer
    Private dtPadres As New DataTable
    Private dvTextos As DataView
    Private dvAdjuntos As DataView

#Region "Metodos Privados, Constructor y Load"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' El título se asigna antes del Load, porque frmABM lo toma como base al cargarse.
        Me.Text = RS_FRM_FUENTES

        Me.txtBuscar.StringList.Add("DESCRIPCION|Descripción")

        ' Rows marked "B" stay in the tables until Guardar, but leave the grids at once.
        Me.dvTextos = New DataView(Me.dsFormFuentes.Tables("FUENTESTEXTOS"), "ISNULL(ABM,'') <> 'B'", "", DataViewRowState.CurrentRows)
        ' The filter is replaced by pdmMostrarTexto each time a text is shown; until then the
        ' attachments grid only matches ID_FUENTETEXTO 0.
        Me.dvAdjuntos = New DataView(Me.dsFormFuentes.Tables("FUENTESADJUNTOS"), "ID_FUENTETEXTO = 0", "", DataViewRowState.CurrentRows)
        ' Both grids are bound to the views rather than to the tables, so the "B" filter and the
        ' per-text attachment filter apply to what the user sees.
        Me.dgTextos.DataSource = Me.dvTextos
        Me.dgAdjuntos.DataSource = Me.dvAdjuntos

        ' The IAbm handlers are wired here by hand because they are interface methods, not Handles
        ' clauses.
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
    End Sub

    ''' <summary>
    ''' Permissions are applied before the parent list is loaded.
    ''' </summary>
    Private Sub frmFuentes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = RS_FRM_FUENTES

        'Parametros para permisos
        Me.btnAgregar.ProcesoNombre = RS_PROCESO_FRMFUENTES_ABM
        Me.btnDuplicar.ProcesoNombre = RS_PROCESO_FRMFUENTES_ABM
        Me.btnEditar.ProcesoNombre = RS_PROCESO_FRMFUENTES_ABM
        Me.btnEliminar.ProcesoNombre = RS_PROCESO_FRMFUENTES_ABM
        Me.btnReporte.ProcesoNombre = RS_PROCESO_FRMFUENTES_ABM
        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

        ' A failure loading the parent list is shown, but the form still opens.
        Try
            Me.pdmCargarPadres()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after frmABM's own Agregar handler: a new source starts without texts or attachments.
    ''' </summary>
    Private Sub btnAgregarFuente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' Clears the texts and attachments left from the last source shown, so nothing of it is
        ' saved under the new one.
        If Me.btnAgregar.Bloqueado Then Exit Sub
        ' Zero means no saved source yet. btnGuardar replaces it with the inserted row's ID before
        ' any text is written.
        Me.oId_Fuente = 0
        ' Attachments are cleared before texts, the same order pdmDetalle and pdmCargarDatos use.
        Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Clear()
        Me.dsFormFuentes.Tables("FUENTESTEXTOS").Clear()
        ' With the tables empty there is no current text, so txtTexto is blanked and the
        ' attachments filter matches ID 0.
        Me.pdmCargarTexto()
    End Sub

    ''' <summary>
    ''' Fills the "Depende de" list with every source. The source with ID 1 is the tree's root:
    ''' sources under it are the first level of frmArbol.
    ''' </summary>
    Private Sub pdmCargarPadres()
        ' A local builder is used so the query held in Me.NetBDStr by the caller is left
        ' untouched.
        Dim oNetBDStr As New NetComponentes.NetBDStr
        oNetBDStr.fcnLimpiarListas()
        oNetBDStr.pdmBDSetValue("ID_FUENTE")
        oNetBDStr.pdmBDSetValue("DESCRIPCION")
        ' Cleared first so repeated loads do not duplicate entries in the combo.
        Me.dtPadres.Clear()
        Me.NetBDAdaptador.pdmConectar()
        ' The Finally closes the connection even when the select fails. The exception still
        ' reaches the caller's Catch in Load or pdmCargarDatos.
        Try
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(oNetBDStr.fcnBDCrearSelectSql("FUENTES"), oNetBDStr, Me.dtPadres)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
        ' The combo shows DESCRIPCION and holds ID_FUENTE as its value. That value is what
        ' pdmDetalle sets and btnGuardar saves as ID_SUBFUENTEDE.
        Me.objParametros.pdmCargarCombo(Me.boxSubFuenteDe, Me.dtPadres, "DESCRIPCION", "ID_FUENTE")
    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            Me.Text = RS_FRM_FUENTES & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If
    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            ' Without a chosen search field, the dialog is shown and the grid keeps its rows.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("ID_FUENTE")
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("ID_SUBFUENTEDE")
            Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            ' The text is wrapped in % on both sides, so typing "civil" matches any DESCRIPCION
            ' containing it, such as "Código Civil".
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' Cleared before the select so repeated searches do not pile up rows. This also drops
            ' any unsaved text or attachment marks.
            Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Clear()
            Me.dsFormFuentes.Tables("FUENTESTEXTOS").Clear()
            Me.dsFormFuentes.Tables("FUENTES").Clear()
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("FUENTES"), Me.NetBDStr, Me.dsFormFuentes.Tables("FUENTES"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
            ' Reloaded after every search so the "Depende de" list includes sources added since
            ' the form opened.
            Me.pdmCargarPadres()

            Me.dgBase.DataSource = Me.dsFormFuentes.Tables("FUENTES")

            Me.pdmInhabilitarHabilitarOpcionesMenu()

            ' The bookmark is the row index saved by btnGuardar, or 0 after a delete. For example,
            ' a bookmark of 3 with only 2 rows found falls to the Else branch, and no row is
            ' selected.
            If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                Me.dgBase.Rows(Me.oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID_FUENTE")
            Else
                Me.Text = RS_FRM_FUENTES
            End If

            ' Switching to the results tab raises SelectedIndexChanged. tabResultado_SelectedIndex
            ' ignores it, because only the edit tab loads the detail.
            Me.tabResultado.SelectedTab = Me.tbResultado

            ' Column names are applied after binding, since the grid builds its columns from the
            ' new DataSource.
            Me.objFuentes.pdmColumnasNombres(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the current source and loads its texts and their attachments.
    ''' </summary>
    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            ' Cleared even when the grid is empty, so the edit tab never shows texts of a
            ' previously selected source.
            Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Clear()
            Me.dsFormFuentes.Tables("FUENTESTEXTOS").Clear()
            If Me.dgBase.RowCount > 0 Then
                With Me.dgBase.CurrentRow
                    ' The CInt requires ID_FUENTE to hold a number. A failure here is caught below
                    ' and shown.
                    Me.oId_Fuente = CInt(.Cells("ID_FUENTE").Value)
                    Me.txtDescripcion.Text = .Cells("DESCRIPCION").Value.ToString
                    Me.boxSubFuenteDe.SelectedValue = .Cells("ID_SUBFUENTEDE").Value
                End With

                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("ID_FUENTETEXTO")
                Me.NetBDStr.pdmBDSetValue("ID_FUENTE")
                Me.NetBDStr.pdmBDSetValue("TITULO")
                Me.NetBDStr.pdmBDSetValue("AUTOR")
                Me.NetBDStr.pdmBDSetValue("TEXTO")
                Me.NetBDStr.pdmBDSetValue("FALLOS")
                Me.NetBDStr.pdmBDSetValue("FECHA")
                Me.NetBDStr.pdmBDSetValue("ACTIVO")
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
                ' Selects only the texts of the current source.
                Me.NetBDStr.pdmBDSetWhere("ID_FUENTE", "=", Me.oId_Fuente)
                Me.NetBDAdaptador.pdmConectar()
                Try
                    Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("FUENTESTEXTOS"), Me.NetBDStr, Me.dsFormFuentes.Tables("FUENTESTEXTOS"))

                    ' The same builder is reused for the second query, emptied first so the texts'
                    ' columns and filter do not carry over.
                    Me.NetBDStr.fcnLimpiarListas()
                    Me.NetBDStr.pdmBDSetValue("FUENTESADJUNTOS.ID_FUENTEADJUNTO")
                    Me.NetBDStr.pdmBDSetValue("FUENTESADJUNTOS.ID_FUENTETEXTO")
                    Me.NetBDStr.pdmBDSetValue("FUENTESADJUNTOS.DESCRIPCION")
                    Me.NetBDStr.pdmBDSetValue("FUENTESADJUNTOS.PATH_ARCHIVO")
                    Me.NetBDStr.pdmBDSetValue("FUENTESTEXTOS.ID_FUENTE")
                    ' Attachments are joined to their texts on ID_FUENTETEXTO, so the filter on
                    ' the text's ID_FUENTE picks this source's attachments.
                    Me.NetBDStr.pdmBDSetJoin("ID_FUENTETEXTO")
                    Me.NetBDStr.pdmBDSetTablasJoin("FUENTESTEXTOS")
                    Me.NetBDStr.pdmBDSetTablasOn("FUENTESADJUNTOS")
                    Me.NetBDStr.pdmBDSetWhere("ID_FUENTE", "=", Me.oId_Fuente)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("FUENTESADJUNTOS"), Me.NetBDStr, Me.dsFormFuentes.Tables("FUENTESADJUNTOS"))
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The loaded rows become unchanged and their ABM stays empty. When editing,
                ' btnGuardar reads an empty ABM as nothing to write.
                Me.dsFormFuentes.AcceptChanges()
            End If
            ' Runs even with no rows, so the texts grid and txtTexto are refreshed either way.
            Me.pdmCargarTexto()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            ' With no current row there is nothing to delete, and no question is asked.
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim oId As Integer = CInt(Me.dgBase.CurrentRow.Cells("ID_FUENTE").Value)
            ' A source that other sources depend on would leave them out of the tree.
            If Me.fcnTieneHijos(oId) Then
                frmDialogo.Mostrar("Información", "Información", "La fuente tiene otras fuentes que dependen de ella.", "Elimine o mueva primero las fuentes que dependen de ella.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            Dim frmdlg As New frmDialogo
            ' The three deletes run only if the user answers OK.
            If frmdlg.Mostrar(RS_DIALOGO_PREGUNTA_TITULO, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                Me.NetBDStr = New NetComponentes.NetBDStr
                Me.NetBDAdaptador.pdmConectar()
                Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                Try
                    ' Attachments, then texts, then the source.
                    Me.NetBDStr.fcnLimpiarListas()
                    ' One filter on ID_FUENTE serves all three deletes. The first one reaches the
                    ' attachments through their texts by subquery.
                    Me.NetBDStr.pdmBDSetWhere("ID_FUENTE", " = ", oId)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete("DELETE FROM FUENTESADJUNTOS WHERE ID_FUENTETEXTO IN (SELECT ID_FUENTETEXTO FROM FUENTESTEXTOS WHERE ID_FUENTE = @P_ID_FUENTE)", Me.NetBDStr)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FUENTESTEXTOS"), Me.NetBDStr)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FUENTES"), Me.NetBDStr)
                    ' Committed only after all three deletes succeed. Children go first, so no
                    ' text or attachment is left pointing at a removed row.
                    Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                Catch
                    ' Any failed delete undoes the others. Rethrowing sends the error to the outer
                    ' Catch, which skips the reload below.
                    Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                    Throw
                Finally
                    Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
                End Try
                ' The bookmark goes back to the first row, because the deleted row's index may no
                ' longer exist.
                Me.oBookMark = 0
                Me.pdmCargarDatos()
            End If
            frmdlg.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Required by IAbm. Saving is done in btnGuardar_Click.
    ''' </summary>
    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' While adding, the edit tab must keep the empty source.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion And Not Me.oInsertaFila Then
            ' On Duplicar this loads the original's texts and attachments. btnGuardar then inserts
            ' all of them under the new source.
            Me.pdmDetalle()
        End If
    End Sub
#End Region

#Region "Textos y adjuntos"

    ''' <summary>
    ''' Rebinds the texts grid (rows marked "B" hidden) and shows the current text with its
    ''' attachments. frmFuentesTextos calls it after adding or changing a text.
    ''' </summary>
    Protected Friend Sub pdmCargarTexto()
        ' Rebinding the same view makes the grid pick up rows added or changed by the text dialog.
        Me.dgTextos.DataSource = Me.dvTextos
        Me.objFuentes.pdmColumnasNombres(Me)
        Me.pdmMostrarTexto()
    End Sub

    Private Sub pdmMostrarTexto()
        ' Stays 0 when there is no current text, so the attachments view shows only rows whose
        ' text ID is 0.
        Dim oId_FuenteTexto As Integer = 0
        If Me.dgTextos.CurrentRow IsNot Nothing Then
            ' DataBoundItem is a DataRowView because the grid is bound to dvTextos. Its Row is the
            ' table row itself.
            Dim orow As DataRow = CType(Me.dgTextos.CurrentRow.DataBoundItem, DataRowView).Row
            oId_FuenteTexto = CInt(orow("ID_FUENTETEXTO"))
            Me.txtTexto.Text = orow("TEXTO").ToString
        Else
            Me.txtTexto.Text = ""
        End If
        ' For text 12 the filter becomes "ID_FUENTETEXTO = 12 AND ISNULL(ABM,'') <> 'B'", hiding
        ' attachments marked for deletion.
        Me.dvAdjuntos.RowFilter = "ID_FUENTETEXTO = " & oId_FuenteTexto & " AND ISNULL(ABM,'') <> 'B'"
    End Sub

    ''' <summary>
    ''' Fires whenever the current text changes, including when the grid is rebound.
    ''' </summary>
    Private Sub dgTextos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTextos.SelectionChanged
        Try
            Me.pdmMostrarTexto()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub agregartexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregartexto.Click
        Try
            Dim ofrmTexto As New frmFuentesTextos
            ofrmTexto.oInsertaFila = True
            ofrmTexto.oABM = "A"
            ' The texts table's current row count, including rows marked "B", is passed as
            ' oIndice.
            ofrmTexto.oIndice = Me.dsFormFuentes.Tables("FUENTESTEXTOS").Rows.Count
            ofrmTexto.ShowDialog()
            ofrmTexto.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub editartexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editartexto.Click
        Try
            If Me.dgTextos.CurrentRow Is Nothing Then Exit Sub
            Dim ofrmTexto As New frmFuentesTextos
            ofrmTexto.oInsertaFila = False
            ' The dialog receives the DataRow itself, so its changes land directly in
            ' dsFormFuentes.
            ofrmTexto.row = CType(Me.dgTextos.CurrentRow.DataBoundItem, DataRowView).Row
            ' A text not saved yet stays an insert ("A"); a saved one becomes a change ("M").
            ofrmTexto.oABM = Me.objParametros.fcnDevolverLetraABM(ofrmTexto.row("ABM").ToString)
            ofrmTexto.ShowDialog()
            ofrmTexto.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub eliminartexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminartexto.Click
        Try
            If Me.dgTextos.CurrentRow Is Nothing Then Exit Sub
            Dim orow As DataRow = CType(Me.dgTextos.CurrentRow.DataBoundItem, DataRowView).Row
            ' The text is handled first, then each of its attachments, each by the same rule:
            ' unsaved rows are removed and saved rows are marked "B".
            Me.pdmQuitarFila(orow)
            ' Select returns an array, so deleting rows inside the loop does not disturb the
            ' iteration.
            For Each orowAdjunto As DataRow In Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Select("ID_FUENTETEXTO = " & CInt(orow("ID_FUENTETEXTO")))
                Me.pdmQuitarFila(orowAdjunto)
            Next
            ' AcceptChanges removes the rows just Deleted from the table. Rows marked "B" stay
            ' until Guardar.
            Me.dsFormFuentes.AcceptChanges()
            Me.pdmCargarTexto()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub agregaradjunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles agregaradjunto.Click
        Try
            ' The attachment belongs to the current text.
            If Me.dgTextos.CurrentRow Is Nothing Then Exit Sub
            Dim ofrmAdjunto As New frmFuentesTextosAdjuntos
            ofrmAdjunto.oInsertaFila = True
            ofrmAdjunto.oABM = "A"
            ' The attachment dialog gets the attachments table's row count as oIndice, the same
            ' way texts do.
            ofrmAdjunto.oIndice = Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Rows.Count
            ofrmAdjunto.ShowDialog()
            ofrmAdjunto.Dispose()
            ' Refreshes the attachments filter for the current text after the dialog closes.
            Me.pdmMostrarTexto()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub eliminaradjunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eliminaradjunto.Click
        Try
            If Me.dgAdjuntos.CurrentRow Is Nothing Then Exit Sub
            Me.pdmQuitarFila(CType(Me.dgAdjuntos.CurrentRow.DataBoundItem, DataRowView).Row)
            ' Removes the row if pdmQuitarFila deleted it. A row marked "B" stays but leaves the
            ' grid through the filter.
            Me.dsFormFuentes.AcceptChanges()
            Me.pdmMostrarTexto()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A row not saved yet ("A") is simply removed; a saved one is marked "B" for Guardar.
    ''' </summary>
    Private Sub pdmQuitarFila(ByVal orow As DataRow)
        ' With Option Compare Text, "a" also counts as "A". Loaded rows have an empty ABM, so they
        ' are marked "B".
        If orow("ABM").ToString = "A" Then
            orow.Delete()
        Else
            orow("ABM") = "B"
        End If
    End Sub

    ''' <summary>
    ''' True when at least one source has this one as its ID_SUBFUENTEDE.
    ''' </summary>
    Private Function fcnTieneHijos(ByVal oId As Integer) As Boolean
        Dim oNetBDStr As New NetComponentes.NetBDStr
        oNetBDStr.fcnLimpiarListas()
        oNetBDStr.pdmBDSetWhere("ID_SUBFUENTEDE", "=", oId)
        Me.NetBDAdaptador.pdmConectar()
        Try
            ' The Finally still closes the connection after the Return value is computed.
            Return Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(oNetBDStr.fcnBDCrearSelectCount("ID_FUENTE", "FUENTES"), oNetBDStr) > 0
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Inserta (agregar o duplicar) o actualiza la fuente en una transacción y aplica las marcas
    ''' de sus textos y adjuntos. Los archivos adjuntos nuevos se copian a la carpeta de la fuente
    ''' (cseParametros.fcnCarpetaFuente), donde frmFuentesBusquedas los busca por PATH_ARCHIVO.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Set only while a transaction is open, so the Catch rolls back only then. A failure in
        ' pdmConectar, for example, rolls back nothing.
        Dim oTransaccion As Boolean = False
        Try
            ' These checks sit inside the Try, so the Finally closes the adapter even on these
            ' early exits.
            If Me.btnGuardar.Bloqueado Then Exit Sub
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' Saved so pdmCargarDatos can reselect the same row index after the save.
            If Me.dgBase.RowCount = 0 Then
                Me.oBookMark = 0
            Else
                Me.oBookMark = Me.dgBase.CurrentRow.Index
            End If

            ' Both adding and duplicating insert a new source. Its texts and attachments are then
            ' inserted rather than updated.
            Dim oNuevo As Boolean = Me.oInsertaFila Or Me.oDuplicaFila
            ' Keeps the ID loaded before saving: 0 when adding, the original's when duplicating.
            ' Used to find existing attachment files and to restore the ID on rejection.
            Dim oId_FuenteOrigen As Integer = Me.oId_Fuente

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
            ' With no parent chosen the source hangs from source 1, the tree's root.
            Me.NetBDStr.pdmBDSetValue("ID_SUBFUENTEDE", If(Me.boxSubFuenteDe.SelectedValue Is Nothing, 1, Me.boxSubFuenteDe.SelectedValue))

            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccion = True

            Dim lResult As Long
            If oNuevo Then
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("FUENTES"), Me.NetBDStr)
                Me.NetBDStr.fcnLimpiarListas()
                ' The new source's ID is read back on the same connection, inside the transaction.
                ' New texts take it as their ID_FUENTE.
                Me.oId_Fuente = objParametros.fcnConvertirInt32(Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("FUENTES"), Me.NetBDStr))
            Else
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_FUENTE", " = ", Me.oId_Fuente)
                ' AUD_FEC_MODIF from the grid row makes the update match nothing if another user
                ' saved the source since the search. lResult is then 0 and everything is rolled
                ' back below.
                Me.NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", Me.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                lResult = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("FUENTES"), Me.NetBDStr)
            End If

            ' Textos: the new ID of every inserted text is kept for its attachments.
            Dim oIdsTextos As New Dictionary(Of Integer, Integer)
            For Each orow As DataRow In Me.dsFormFuentes.Tables("FUENTESTEXTOS").Rows
                Dim oABM As String = orow("ABM").ToString
                Me.NetBDStr.fcnLimpiarListas()
                ' On an edit, a text marked "B" is deleted after its attachments, using the same
                ' ID filter. When new, the row never existed under this source, so it is skipped.
                If oABM = "B" Then
                    If Not oNuevo Then
                        Me.NetBDStr.pdmBDSetWhere("ID_FUENTETEXTO", " = ", orow("ID_FUENTETEXTO"))
                        Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FUENTESADJUNTOS"), Me.NetBDStr)
                        Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FUENTESTEXTOS"), Me.NetBDStr)
                    End If
                    Continue For
                End If
                ' When editing, unchanged rows (empty ABM) are skipped. When new, every remaining
                ' text is inserted, which copies a duplicated source's texts.
                If Not oNuevo And oABM <> "A" And oABM <> "M" Then Continue For
                Me.NetBDStr.pdmBDSetValue("TITULO", orow("TITULO"))
                Me.NetBDStr.pdmBDSetValue("AUTOR", orow("AUTOR"))
                Me.NetBDStr.pdmBDSetValue("TEXTO", orow("TEXTO"))
                Me.NetBDStr.pdmBDSetValue("FALLOS", orow("FALLOS"))
                Me.NetBDStr.pdmBDSetValue("FECHA", orow("FECHA"))
                Me.NetBDStr.pdmBDSetValue("ACTIVO", orow("ACTIVO"))
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                ' An insert for new sources and "A" rows; otherwise the row is "M" and is updated
                ' by its ID alone.
                If oNuevo Or oABM = "A" Then
                    Me.NetBDStr.pdmBDSetValue("ID_FUENTE", Me.oId_Fuente)
                    Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("FUENTESTEXTOS"), Me.NetBDStr)
                    Me.NetBDStr.fcnLimpiarListas()
                    ' Maps the dataset's text ID to the new database ID. For example, text 5
                    ' inserted as 31 makes its attachments below point to 31.
                    oIdsTextos(CInt(orow("ID_FUENTETEXTO"))) = objParametros.fcnConvertirInt32(Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("FUENTESTEXTOS"), Me.NetBDStr))
                Else
                    Me.NetBDStr.pdmBDSetWhere("ID_FUENTETEXTO", " = ", orow("ID_FUENTETEXTO"))
                    Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("FUENTESTEXTOS"), Me.NetBDStr)
                End If
            Next

            ' Adjuntos: new files are copied into the source's folder.
            For Each orow As DataRow In Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Rows
                Dim oABM As String = orow("ABM").ToString
                ' Read before the "B" test, so ID_FUENTETEXTO must be set on every attachment row.
                Dim oId_FuenteTexto As Integer = CInt(orow("ID_FUENTETEXTO"))
                Me.NetBDStr.fcnLimpiarListas()
                If oABM = "B" Then
                    If Not oNuevo Then
                        Me.NetBDStr.pdmBDSetWhere("ID_FUENTEADJUNTO", " = ", orow("ID_FUENTEADJUNTO"))
                        Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FUENTESADJUNTOS"), Me.NetBDStr)
                    End If
                    Continue For
                End If
                ' When editing, only new attachments are written. Attachments have no "M" path
                ' here.
                If Not oNuevo And oABM <> "A" Then Continue For
                ' Attachments of texts that were just inserted move to the text's new ID. Others
                ' keep theirs.
                If oIdsTextos.ContainsKey(oId_FuenteTexto) Then oId_FuenteTexto = oIdsTextos(oId_FuenteTexto)
                Dim oDestino As String = Nothing
                ' An attachment without PATH_ARCHIVO gets no file copy and a null TAMANO.
                If Not IsDBNull(orow("PATH_ARCHIVO")) Then
                    Dim oOrigen As String
                    ' pdmDetalle does not select PATH_ARCHIVO_ORIGINAL, so loaded attachments are
                    ' looked for in the folder of oId_FuenteOrigen. That is how a duplicate finds
                    ' the original's files.
                    If IsDBNull(orow("PATH_ARCHIVO_ORIGINAL")) Then
                        oOrigen = Me.objParametros.fcnCarpetaFuente(oId_FuenteOrigen) & orow("PATH_ARCHIVO").ToString
                    Else
                        oOrigen = orow("PATH_ARCHIVO_ORIGINAL").ToString
                    End If
                    oDestino = Me.objParametros.fcnCarpetaFuente(Me.oId_Fuente) & orow("PATH_ARCHIVO").ToString
                    ' Overwrites any file of the same name. Skipped when source and destination
                    ' are the same path.
                    If oOrigen <> oDestino Then System.IO.File.Copy(oOrigen, oDestino, True)
                End If
                Me.NetBDStr.pdmBDSetValue("ID_FUENTETEXTO", oId_FuenteTexto)
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION", orow("DESCRIPCION"))
                Me.NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orow("PATH_ARCHIVO"))
                ' TAMANO is the copied file's length in bytes.
                Me.NetBDStr.pdmBDSetValue("TAMANO", If(oDestino Is Nothing, CObj(DBNull.Value), CObj(New System.IO.FileInfo(oDestino).Length)))
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("FUENTESADJUNTOS"), Me.NetBDStr)
            Next

            ' Only the source's own insert or update decides the commit. Text and attachment
            ' writes that ran without an exception are committed with it.
            If lResult > 0 Then
                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                oTransaccion = False
                MyBase.btnGuardar_Click(sender, e)
                ' After the base handler, the search is repeated. If no search field was ever
                ' chosen, pdmCargarDatos shows its dialog instead.
                Me.pdmCargarDatos()
            Else
                Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                oTransaccion = False
                ' The rolled-back insert's ID no longer exists, so the ID loaded before the save
                ' is restored.
                Me.oId_Fuente = oId_FuenteOrigen
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
            End If

        Catch ex As Exception
            ' Rolls back only if a transaction was begun and not yet committed or rolled back.
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Guarded because the Finally also runs on the early exits and after failures.
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' A blocked button does nothing. The permission names are set in Load.
        If Me.btnEliminar.Bloqueado Then Exit Sub
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click
        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        listaCabecera.Add("id_fuente")
        listaCabecera.Add("descripcion")
        Try
            ' Exports the FUENTES rows from the last search, with id_fuente and descripcion as the
            ' header list.
            Me.objExportarPDF.pdmExportarPDF("REPORTE DE FUENTES DEL DERECHO", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("FUENTES"), Me.dsFormFuentes.Tables("FUENTES"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
