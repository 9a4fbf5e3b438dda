' Lets the user browse sources as a tree, search their texts, read the chosen text, print or copy
' it, send checked texts to the notes form, and preview, size or save the attachments of a text.
' The load step fills FUENTES and builds the tree from it, then clears the texts and attachments
' tables. A search fills those tables through cseFuentesBusquedas, and each grid is then rebound
' to a DataView filtered by the selected node's Tag (ID_FUENTE) or by the current text's
' ID_FUENTETEXTO. Attachment paths are always the source folder from fcnCarpetaFuente followed
' directly by PATH_ARCHIVO. Option Compare Text makes every "=" string test here case-insensitive,
' so ".PDF" matches ".pdf".
Option Compare Text

Imports NetComponentes

Public Class frmFuentesBusquedas
    Inherits frmFomBase

    ''' <summary>
    ''' Shared helper that supplies the search options for txtBuscar and the folder of each source
    ''' used to build attachment paths.
    ''' </summary>
    Dim objParametros As New cseParametros
    ''' <summary>
    ''' Replaced by a new instance on load, in pdmCargarFuentes and on every click in the texts
    ''' grid, so it should not be relied on to carry state between those calls.
    ''' </summary>
    Dim objFuentesBusquedas As cseFuentesBusquedas
    Dim oExpresion As String
    Dim row As DataRow
    ''' <summary>
    ''' Character position reached so far while printing txtTexto; it is reset per print job and
    ''' advanced per page.
    ''' </summary>
    Dim oCheckPrint As Integer
    Dim objFuentes As New cseFuentes
    Dim objArchivos As New cseArchivos
    ''' <summary>
    ''' Last attachment path that was built; each handler rebuilds it before use, so a stale value
    ''' is never read.
    ''' </summary>
    Dim oPath As String

#Region "Metodos"
    '---------------------------------------------------------------------------------------
    ' Procedure : frmFuentesBusquedas_Load
    ' Date      : 04/02/2010
    ' Purpose   : Carga datasets
    '---------------------------------------------------------------------------------------
    Private Sub frmFuentesBusquedas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        objParametros.fcnIntercalarColorDatagridView(Me)

        ' Turns off the WinForms check that raises an error when a control is used from a thread
        ' other than the one that created it.
        Control.CheckForIllegalCrossThreadCalls = False

        objFuentesBusquedas = New cseFuentesBusquedas
        ' Empties the dataset tables and grids before the sources are loaded, so nothing from an
        ' earlier instance shows.
        objFuentesBusquedas.pdmTablasLimpiar(dsFormFuentes, dgTextos, dgAdjuntos)
        ' pdmCargarFuentes disables bnAdjuntos, so the lines after it must run afterwards to show
        ' and enable it again; bnTextos stays disabled until a search succeeds.
        pdmCargarFuentes()

        bnAdjuntos.Visible = True
        bnAdjuntos.Enabled = True
        bnTextos.Visible = True

    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : pdmTablasTextosLimpiar
    ' Date      : 03/29/2010
    ' Purpose   : Metodo multipropositivo, se llama para limpiar ds, dg y crear relaciones
    '---------------------------------------------------------------------------------------
    Protected Sub pdmTablasTextosLimpiar()

        ' Attachments are cleared before texts so that no attachment row is left pointing to a
        ' removed text, which an enforced relation would reject.
        dsFormFuentes.Tables("FUENTESADJUNTOS").Clear()
        dsFormFuentes.Tables("FUENTESTEXTOS").Clear()

        With dgAdjuntos
            .DataSource = dsFormFuentes
            ' Binding through the relation makes the attachments grid follow the current text row.
            ' tabTextos_SelectedIndexChanged later replaces this with a filtered DataView.
            ' Mono cannot bind through the relation while FUENTESTEXTOS is empty ("list position"), so
            ' the empty attachments table is bound instead.
            .DataMember = If(dsFormFuentes.Tables("FUENTESTEXTOS").Rows.Count > 0, "FUENTESTEXTOS.FK_fuentestextos_fuentesadjuntos", "FUENTESADJUNTOS")
        End With
        With dgTextos
            .DataSource = dsFormFuentes
            .DataMember = "FUENTESTEXTOS"
        End With

        ' Called after every rebind so that the column headings are applied to the columns the new
        ' binding creates.
        objFuentes.pdmColumnasNombres(Me)

    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : pdmCargarFuentes
    ' Date      : 02/07/2010
    ' Purpose   : Cargar textos de las fuentes
    '---------------------------------------------------------------------------------------
    Protected Friend Sub pdmCargarFuentes()
        ' The connection is opened here and closed in Finally, so it is released even when the
        ' select or the tree build throws.
        objFuentesBusquedas = New cseFuentesBusquedas
        Try

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetComponentes.NetBDStr

            ' The column list is reset before the four FUENTES columns are added, so the generated
            ' SELECT holds only these.
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_FUENTE")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("ID_SUBFUENTEDE")
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            dsFormFuentes.Tables("FUENTES").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("FUENTES"), NetBDStr, dsFormFuentes.Tables("FUENTES"))
            ' The texts tab is forced and the toolbar disabled until a search fills the texts
            ' table; oButton_Click enables them again.
            tabTextos.SelectedTab = tbTextos
            bnTextos.Enabled = False
            bnAdjuntos.Enabled = False
            tsFuncionesBasicas.Enabled = False
            objFuentesBusquedas.pdmCargarTreeView(tvFuentes, dsFormFuentes)
            ' Run last because the tree build only needs FUENTES, while this step rebinds the
            ' grids to the now-empty text tables.
            pdmTablasTextosLimpiar()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub
#End Region

    Sub New()

        InitializeComponent()
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "FUENTESTEXTOS")
        Me.Text = "Fuentes del derecho / "

        ' The search button sits inside the composite txtBuscar, so its Click cannot be wired with
        ' Handles and is attached here.
        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click

    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : oButton_Click
    ' Date      : 02/01/2010
    ' Purpose   : Buscar 
    '---------------------------------------------------------------------------------------
    Public Sub oButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' Without a selected node there is no source to search, so the user is told to pick
            ' one and nothing changes.
            If Not IsNothing(tvFuentes.SelectedNode) Then

                Dim oNodo As Integer = CInt(tvFuentes.SelectedNode.Tag)
                Dim odv As DataView

                pbPrincipal.Visible = True
                ' The node Tag holds ID_FUENTE; for Tag 5 the expression is "ID_FUENTE = 5", and
                ' FirstOrDefault gives Nothing if FUENTES has no such row.
                oExpresion = "ID_FUENTE = " & oNodo
                row = dsFormFuentes.Tables("FUENTES").Select(oExpresion).FirstOrDefault

                ' The search covers the set returned by fcnBuscarHijos for the chosen row and
                ' fills the texts and attachments tables that the grids below are bound to.
                objFuentesBusquedas.pdmBuscarTextos(txtBuscar.CodigoABuscar, txtBuscar.oTextBox.Text, objFuentesBusquedas.fcnBuscarHijos(row, dsFormFuentes), dsFormFuentes, dgTextos, dgAdjuntos, tvFuentes)
                ' The search rebuilt the tree; the chosen source is chosen again (node keys are ID_FUENTE).
                tvFuentes.SelectedNode = tvFuentes.Nodes.Find(CStr(oNodo), True).FirstOrDefault
                ' Setting SelectedNode above can raise tvFuentes_AfterSelect, which rebinds too;
                ' the steps here rebind again so the result does not depend on whether that event
                ' fired.
                objFuentes.pdmColumnasNombres(Me)

                ' Only texts whose ID_FUENTE equals the chosen node are shown, sorted by
                ' ID_FUENTE, even if the search returned rows for other sources.
                odv = New DataView(dsFormFuentes.Tables("FUENTESTEXTOS"), "ID_FUENTE = " & oNodo, "ID_FUENTE", DataViewRowState.CurrentRows)
                With dgTextos
                    .DataSource = odv
                End With
                If dgTextos.RowCount > 0 Then
                    ' Right after the rebind the current row is the first one, so its text is
                    ' shown at once.
                    Dim oRow As DataGridViewRow = dgTextos.Rows(dgTextos.CurrentRow.Index)
                    txtTexto.Text = fcnDevolverTexto(oRow)
                    objFuentesBusquedas.pdmTitulos(txtTexto)
                Else
                    txtTexto.Text = Nothing
                End If
                pbPrincipal.Visible = False
                bnTextos.Enabled = True
                tsFuncionesBasicas.Enabled = True

            Else
                frmDialogo.Mostrar("Información ", "Información ", "Debe seleccionar una Fuente.", "Debe seleccionar una Fuente.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub tvFuentes_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvFuentes.AfterSelect

        Dim odv As DataView

        Try

            If Not IsNothing(tvFuentes.SelectedNode) Then
                ' Each selection builds a fresh view over the texts already loaded; it does not
                ' query the database.
                odv = New DataView(dsFormFuentes.Tables("FUENTESTEXTOS"), "ID_FUENTE = " & CInt(tvFuentes.SelectedNode.Tag), "ID_FUENTE", DataViewRowState.CurrentRows)
                With dgTextos
                    .DataSource = odv
                End With
                If dgTextos.RowCount > 0 Then
                    Dim oRow As DataGridViewRow = dgTextos.Rows(dgTextos.CurrentRow.Index)
                    txtTexto.Text = fcnDevolverTexto(oRow)
                    objFuentesBusquedas.pdmTitulos(txtTexto)
                Else
                    txtTexto.Text = Nothing
                End If
                objFuentes.pdmColumnasNombres(Me)

                ' The id, title and date cells are made read-only on each row, so only cells such
                ' as the selection check stay editable.
                For Each oRow As DataGridViewRow In dgTextos.Rows
                    oRow.Cells("id_fuentetexto").ReadOnly = True
                    oRow.Cells("titulo").ReadOnly = True
                    oRow.Cells("fecha").ReadOnly = True
                Next

                ' Switching back to the texts tab raises tabTextos_SelectedIndexChanged only when
                ' another tab was showing, and that handler acts only on the attachments tab.
                tabTextos.SelectedTab = tbTextos
                ' FullPath joins the node texts from the root with the tree's path separator, so
                ' the caption shows where the source sits.
                Me.Text = "Fuentes del derecho / " & e.Node.FullPath
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : tabTextos_SelectedIndexChanged
    ' Date      : 11/17/2010
    '---------------------------------------------------------------------------------------
    Private Sub tabTextos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabTextos.SelectedIndexChanged
        Dim oId_FuenteTexto As Integer = 0
        Dim oDataView As DataView
        Try

            If tabTextos.SelectedTab Is tbAdjuntos Then
                ' With no texts the id falls back to 0, so the attachments filter becomes
                ' "ID_FUENTETEXTO = 0".
                If dgTextos.RowCount > 0 Then
                    oId_FuenteTexto = CInt(dgTextos.CurrentRow.Cells.Item("ID_FUENTETEXTO").Value)
                Else
                    oId_FuenteTexto = 0
                End If

                oDataView = New DataView(dsFormFuentes.Tables("FUENTESADJUNTOS"), "ID_FUENTETEXTO = " & oId_FuenteTexto, "ID_FUENTETEXTO", DataViewRowState.CurrentRows)
                With dgAdjuntos
                    .DataSource = oDataView
                End With
                objFuentes.pdmColumnasNombres(Me)
                ' Fills the size and icon cells of the new view; a missing file makes GetFileInfo
                ' throw, which the Catch below reports.
                pdmImagenTamanoArchivo(dgAdjuntos)
                ' The browser is blanked first so that an earlier attachment does not stay on
                ' screen when this text has none.
                wbPdf.Navigate("about:blank")
                wbPdf.Refresh()
                If dgAdjuntos.RowCount > 0 Then
                    ' No separator is added between folder and file, so the folder value must end
                    ' with one or PATH_ARCHIVO must start with one.
                    oPath = CStr(objParametros.fcnCarpetaFuente(CInt(tvFuentes.SelectedNode.Tag))) & CStr(dgAdjuntos.CurrentRow.Cells("PATH_ARCHIVO").Value.ToString)
                    wbPdf.Navigate(oPath)
                End If
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Fills the computed size and icon columns of an attachments grid; it needs a selected tree
    ''' node, because the folder comes from its Tag.
    ''' </summary>
    Public Sub pdmImagenTamanoArchivo(ByVal odg As NetDataGridView)

        For Each oRow As DataGridViewRow In odg.Rows
            If Not oRow.Cells("path_archivo").Value Is Nothing Then
                oPath = CStr(objParametros.fcnCarpetaFuente(CInt(tvFuentes.SelectedNode.Tag))) & CStr(oRow.Cells("path_archivo").Value.ToString)
                ' Size is the file length in bytes as text; a 2048-byte file shows "2048 (Bytes)".
                oRow.Cells("tamano").Value = CStr(My.Computer.FileSystem.GetFileInfo(oPath).Length) & " (Bytes)"
            End If
        Next

        ' The second pass picks an icon by extension from imagenListArchivos and stops at the
        ' first match through Continue For.
        For Each oRow As DataGridViewRow In odg.Rows
            oPath = CStr(objParametros.fcnCarpetaFuente(CInt(tvFuentes.SelectedNode.Tag))) & CStr(oRow.Cells("path_archivo").Value.ToString)
            ' GetExtension keeps the dot and the last suffix only, so "ley.tar.zip" gives ".zip",
            ' and the case-insensitive compare matches ".ZIP" too.
            Dim oExtension As String = System.IO.Path.GetExtension(oPath)
            If oExtension = ".zip" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(2))
                Continue For
            End If
            If oExtension = ".7z" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(3))
                Continue For
            End If
            If oExtension = ".bmp" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(4))
                Continue For
            End If
            If oExtension = ".dat" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(5))
                Continue For
            End If
            ' .doc and .docx share image 6, just as .xls and .xlsx share image 14.
            If oExtension = ".doc" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(6))
                Continue For
            End If
            If oExtension = ".docx" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(6))
                Continue For
            End If
            If oExtension = ".fla" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(7))
                Continue For
            End If
            If oExtension = ".gif" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(8))
                Continue For
            End If
            If oExtension = ".html" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(9))
                Continue For
            End If
            If oExtension = ".jpeg" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(10))
                Continue For
            End If
            If oExtension = ".pdf" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(11))
                Continue For
            End If
            If oExtension = ".rar" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(12))
                Continue For
            End If
            If oExtension = ".txt" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(13))
                Continue For
            End If
            If oExtension = ".xls" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(14))
                Continue For
            End If
            If oExtension = ".xlsx" Then
                oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(14))
                Continue For
            End If

            ' Any other extension, including none, gets image 1; image 0 is never used here.
            oRow.Cells("imagentipo").Value = New Bitmap(imagenListArchivos.Images.Item(1))
        Next

    End Sub

#Region "Mover textos a notas con FD"

    Private Sub dgTextos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgTextos.Click
        ' Uses a new instance rather than the shared one, which also replaces objFuentesBusquedas
        ' for later handlers.
        objFuentesBusquedas = New cseFuentesBusquedas
        Try
            If dgTextos.RowCount > 0 Then
                Dim oRow As DataGridViewRow = dgTextos.Rows(dgTextos.CurrentRow.Index)
                txtTexto.Text = fcnDevolverTexto(oRow)
                objFuentesBusquedas.pdmTitulos(txtTexto)
            Else
                txtTexto.Text = Nothing
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    '-------------------------------------------------------------------------------------------
    ' Procedure : fcnDevolverTexto
    ' Date      : 27/08/2010
    ' Purpose   : Devolver Texto, con y sin Autor
    '-------------------------------------------------------------------------------------------
    Protected Function fcnDevolverTexto(ByVal row As DataGridViewRow) As String
        ' Builds the text shown and copied for one row, with labels and CRLF line breaks; the
        ' author and rulings blocks appear only when their cell is not blank.
        Dim oTextoFinal As String

        Dim oAutor As String = If(row.Cells("AUTOR").Value.ToString = "", "", row.Cells("AUTOR").Value.ToString)
        ' DBNull values print as blanks; with AUTOR blank and FALLOS "X" the result is "Fecha: …",
        ' "Titulo: ", the title, an empty line, "Fallos: ", "X", then "Texto: " and the text.
        oTextoFinal = "Fecha: " & row.Cells("FECHA").Value.ToString() & vbCrLf & "Titulo: " & vbCrLf & row.Cells("TITULO").Value.ToString() & vbCrLf & If(row.Cells("AUTOR").Value.ToString = "", "", "Autor: " & vbCrLf & row.Cells("AUTOR").Value.ToString & vbCrLf) & If(row.Cells("FALLOS").Value.ToString = "", "", vbCrLf & "Fallos: " & vbCrLf & row.Cells("FALLOS").Value.ToString & vbCrLf) & "Texto: " & vbCrLf & row.Cells("TEXTO").Value.ToString()
        oTextoFinal = oTextoFinal

        Return oTextoFinal
    End Function

#Region "Funciones Basicas"

    Private Sub tsbCopiar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbCopiar.Click
        txtTexto.Copy()
    End Sub

    Private Sub tsbPageSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPageSetting.Click
        pgSetting.ShowDialog()
    End Sub

    Private Sub tsbPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPreview.Click
        PrintPreviewDialog.ShowDialog()
    End Sub

    Private Sub tsbImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        If PrintDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument.Print()
        End If
    End Sub

    Private Sub tsbZoomIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbZoomIn.Click
        ' RichTextBox accepts zoom up to 64, so stepping 0.2 only below 63.8 never passes that
        ' limit; 1.2 is shown as "120".
        If txtTexto.ZoomFactor < 63.8F Then
            txtTexto.ZoomFactor += 0.2F
            tstxtZoomFactor.Text = String.Format("{0:F0}", txtTexto.ZoomFactor * 100)
        End If
    End Sub

    Private Sub tsbZoomOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbZoomOut.Click
        ' The lower guard keeps the result at 0.16 or more, above the RichTextBox minimum of 1/64.
        If txtTexto.ZoomFactor > 0.36F Then
            txtTexto.ZoomFactor -= 0.2F
            tstxtZoomFactor.Text = String.Format("{0:F0}", txtTexto.ZoomFactor * 100)
        End If
    End Sub

#End Region

#Region "Imprimir"

    Private Sub PrintDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument.BeginPrint
        ' Resetting here makes every print or preview start again at the first character.
        oCheckPrint = 0
    End Sub

    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        Try
            ' The returned value becomes the start of the next page; pages continue while it is
            ' still below TextLength.
            oCheckPrint = txtTexto.Print(oCheckPrint, txtTexto.TextLength, e)
            If (oCheckPrint < txtTexto.TextLength) Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

#End Region

    Private Sub tsbSeleccionar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSeleccionar.Click
        Try
            ' The button's checked state decides whether every row is checked or unchecked, and
            ' its image switches between images 18 and 19.
            If tsbSeleccionar.Checked Then
                For Each orow As DataGridViewRow In dgTextos.Rows

                    orow.Cells("checkseleccionado").Value = True

                Next
                tsbSeleccionar.Image = Me.ImageList.Images.Item(18)
            Else
                For Each orow As DataGridViewRow In dgTextos.Rows

                    orow.Cells("checkseleccionado").Value = False

                Next
                tsbSeleccionar.Image = Me.ImageList.Images.Item(19)
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tsbAgregaranotas_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAgregaranotas.Click
        ' An off-screen box that gathers the checked texts in grid order, each followed by a
        ' dashed separator line.
        Dim otextobox As New NetComponentes.NetRichTextBox
        Try
            For Each row As DataGridViewRow In dgTextos.Rows
                ' CBool turns an unset cell (Nothing) into False, so rows that were never checked
                ' are skipped.
                Dim Check As Boolean = CBool(row.Cells("checkseleccionado").Value)
                If Check Then
                    otextobox.AppendText(fcnDevolverTexto(row))
                    otextobox.AppendText(vbCrLf + " -------------------------------------------------------  " + vbCrLf)
                End If
            Next
            ' The flags are set on the frmNotas default instance before it opens modally; with
            ' nothing checked it opens with empty text.
            frmNotas.oInsertaFila = True
            frmNotas.oInsertBuscador = True
            frmNotas.txtTexto.Text = otextobox.Text
            frmNotas.ShowDialog()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub dgTextos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgTextos.KeyUp
        Try
            If dgTextos.RowCount > 0 Then
                Dim oRow As DataGridViewRow = dgTextos.Rows(dgTextos.CurrentRow.Index)
                txtTexto.Text = fcnDevolverTexto(oRow)
                ' Unlike the click handler, this reuses the existing objFuentesBusquedas, so it
                ' relies on load or an earlier call having created it.
                objFuentesBusquedas.pdmTitulos(txtTexto)
            Else
                txtTexto.Text = Nothing
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

#Region "Dataguidview Adjuntos"
    Private Sub dgAdjuntos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgAdjuntos.Click

        Try
            ' Blanking first keeps the old document from showing if building the new path throws.
            wbPdf.Navigate("")
            wbPdf.Refresh()

            If dgAdjuntos.RowCount > 0 Then
                oPath = CStr(objParametros.fcnCarpetaFuente(CInt(tvFuentes.SelectedNode.Tag))) & CStr(dgAdjuntos.CurrentRow.Cells("PATH_ARCHIVO").Value.ToString)
                wbPdf.Navigate(oPath)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub
#End Region

#Region "Guardar Como"

    ''' <summary>
    ''' Requires a selected tree node; this handler has no Try of its own, so errors from building
    ''' the path reach the caller.
    ''' </summary>
    Private Sub guardarcomo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guardarcomo.Click
        If dgAdjuntos.RowCount > 0 Then
            oPath = CStr(objParametros.fcnCarpetaFuente(CInt(tvFuentes.SelectedNode.Tag))) & CStr(dgAdjuntos.CurrentRow.Cells("PATH_ARCHIVO").Value.ToString)
            ' The save-as form receives the full source path and is shown modally, so this handler
            ' waits until it closes.
            frmGuardarComo.oArchivoOrigen = oPath
            frmGuardarComo.ShowDialog()
        End If
    End Sub

#End Region

    Private Sub dgTextos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTextos.CellContentClick

    End Sub

    Private Sub adjuntoverarchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adjuntoverarchivo.Click

        Try
            ' Same sequence as the attachments grid click: blank the browser, then open the
            ' current attachment if there is one.
            wbPdf.Navigate("")
            wbPdf.Refresh()
            If dgAdjuntos.RowCount > 0 Then
                oPath = CStr(objParametros.fcnCarpetaFuente(CInt(tvFuentes.SelectedNode.Tag))) & dgAdjuntos.CurrentRow.Cells("PATH_ARCHIVO").Value.ToString
                wbPdf.Navigate(oPath)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAgregar.Click

    End Sub

#Region "Funcionabilidad de la forma"

    Private Sub frmFuentesBusquedas_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' With no tab pages there is nothing to remove; reading SelectedTab afterwards would
        ' otherwise see no tab.
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then Exit Sub

        ' The MDI tab is removed only when the selected tab carries this form's Name; if another
        ' tab is selected, none is removed.
        If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub
#End Region

End Class
