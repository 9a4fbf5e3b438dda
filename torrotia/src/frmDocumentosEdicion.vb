' Hosts a rich-text editor for drafting a case document and offers the case's data as text
' snippets to insert. On load it builds a right-click menu from the DsFormExpedientes tables for
' the case in oID_Expediente: an entry per party with its addresses and identifiers as sub-items,
' an entry per court placement with its details, then the case title and process type. Choosing an
' entry copies its text to the clipboard and pastes it at the caret. Callers set oArchivo,
' oPageSetting and oID_Expediente before the form loads. pdmAbrirArchivo reloads a file and
' applies page settings, and saving writes RTF and hands the path to the proceedings form.
Option Compare Text
Imports NetComponentes
Public Class frmDocumentosEdicion
    ''' <summary>
    ''' Supplies the menu command execution, the placeholder matching run after a file is opened,
    ''' and the margin conversion used by pdmAbrirArchivo.
    ''' </summary>
    Dim objDocumentos As New cseDocumentos
    Dim objExpediente As New cseExpedientes
    Dim frmListarPlantillas As torrotia.frmDocumentosListarPlantillas
    Dim oCheckPrint As Integer
    ''' <summary>
    ''' Path of the RTF file to show; when it is empty, Load and pdmAbrirArchivo skip loading and
    ''' the editor starts blank.
    ''' </summary>
    Protected Friend oArchivo As String
    ''' <summary>
    ''' Pipe-delimited page setup read by pdmAbrirArchivo: field 1 is landscape ("True"), fields 2
    ''' to 5 are left, top, right and bottom margins, and field 6 is "S" for symmetric margins.
    ''' </summary>
    Protected Friend oPageSetting As String
    ''' <summary>
    ''' Must be greater than zero before Load, or no data menu is built and an information dialog is
    ''' shown instead.
    ''' </summary>
    Protected Friend oID_Expediente As Integer
    Dim row_autos As DataRow
    ''' <summary>
    ''' The menu is built before the title is set because pdmCargarMenuPartes is what assigns
    ''' row_autos.
    ''' </summary>
    Private Sub frmDocumentosEdicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.pdmCargarMenuPartes()
        If oArchivo <> "" Then
            Me.NetEditor.richDocumento.LoadFile(oArchivo, RichTextBoxStreamType.RichText)
        End If
        ' row_autos is assigned only inside the oID_Expediente > 0 branch of pdmCargarMenuPartes.
        ' If oID_Expediente is zero or the case row is missing, it stays Nothing and the title
        ' shows only the file name.
        If Me.row_autos IsNot Nothing Then
            Me.Text = "Documento / " & row_autos("AUTOS").ToString & " " & oArchivo
        Else
            Me.Text = "Documento / " & oArchivo
        End If
        Me.Top = 0
        Me.Left = 0
        ' The form fills the MDI client area beside the navigation panel: with a 1280-pixel parent
        ' and a 200-pixel panel the width is 1280 - (200 + 40) = 1040.
        Dim ancho As Integer = mdiPrincipal.Width - (mdiPrincipal.navPrincipal.Width + 40)
        Dim alto As Integer = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + mdiPrincipal.ExPanel.Height + 75)
        Me.Size = New Size(ancho, alto)
        Me.NetEditor.tsbAbrir.Visible = False
        Me.NetEditor.tsbGuardar.Visible = False
        Me.NetEditor.ToolStripSeparator4.Visible = False
    End Sub
    ''' <summary>
    ''' Each top-level item is a ToolStripMenuItem whose Name is the party name, instance number or
    ''' case title, and sub-items are attached by matching that Name. Under Option Compare Text
    ''' these matches ignore case.
    ''' </summary>
    Public Sub pdmCargarMenuPartes()
        Try
            If oID_Expediente > 0 Then
                For Each rows_partes As DataRow In Me.DsFormExpedientes.Tables("PARTES").Rows
                    Dim item_partes As New ToolStripMenuItem
                    item_partes.Text = rows_partes("NOMBRE").ToString
                    item_partes.Name = rows_partes("NOMBRE").ToString
                    item_partes.ToolTipText = rows_partes("TIPOPARTE").ToString
                    Me.Mnu.Items.Add(item_partes)
                    AddHandler item_partes.Click, AddressOf Me.mnuItem_Clicked

                    ' Addresses are linked to the party by ID_EXPEDIENTEPARTE; a null ID makes
                    ' CInt throw, which ends the whole build at the Catch below.
                    For Each rows_partes_domicilios As DataRow In Me.DsFormExpedientes.Tables("DOMICILIOS").Rows
                        If CInt(rows_partes("ID_EXPEDIENTEPARTE")) = CInt(rows_partes_domicilios("ID_EXPEDIENTEPARTE")) Then
                            ' Every top-level item whose Name equals this party's name gets the
                            ' address, so two parties with the same name both receive each other's
                            ' addresses.
                            For Each Item As ToolStripMenuItem In Me.Mnu.Items
                                If Item.Name = rows_partes("NOMBRE").ToString Then
                                    Dim item_partes_domicilios As New ToolStripMenuItem
                                    item_partes_domicilios.Text = rows_partes_domicilios("DIRECCION").ToString & " " & rows_partes_domicilios("LOCALIDAD").ToString & " " & rows_partes_domicilios("PROVINCIA").ToString & " " & rows_partes_domicilios("PAIS").ToString
                                    item_partes_domicilios.Name = rows_partes_domicilios("ID_EXPEDIENTEDOMICILIO").ToString
                                    item_partes_domicilios.ToolTipText = "Dirección"
                                    Item.DropDownItems.Add(item_partes_domicilios)
                                    AddHandler item_partes_domicilios.Click, AddressOf Me.mnuItem_Clicked
                                End If
                            Next

                        End If
                    Next
                    ' For each top-level item a new sub-item is built per non-empty identifier,
                    ' but it is only added when that item's Name matches this party. A party with
                    ' an empty EMPRESA and a filled CUIT therefore gets only the CUIT entry.
                    For Each Item As ToolStripMenuItem In Me.Mnu.Items
                        If rows_partes("EMPRESA").ToString() <> "" Then
                            Dim item_partes_rd_empresas As New ToolStripMenuItem
                            item_partes_rd_empresas.Text = rows_partes("EMPRESA").ToString
                            item_partes_rd_empresas.Name = rows_partes("EMPRESA").ToString
                            item_partes_rd_empresas.ToolTipText = "Empresa"
                            If Item.Name = rows_partes("NOMBRE").ToString Then
                                Item.DropDownItems.Add(item_partes_rd_empresas)
                                AddHandler item_partes_rd_empresas.Click, AddressOf Me.mnuItem_Clicked
                            End If
                        End If
                        If rows_partes("CUIT").ToString <> "" Then
                            Dim item_partes_cuit_laboral As New ToolStripMenuItem
                            item_partes_cuit_laboral.Text = rows_partes("CUIT").ToString
                            item_partes_cuit_laboral.Name = rows_partes("CUIT").ToString
                            item_partes_cuit_laboral.ToolTipText = "Cuit laboral"
                            If Item.Name = rows_partes("NOMBRE").ToString Then
                                Item.DropDownItems.Add(item_partes_cuit_laboral)
                                AddHandler item_partes_cuit_laboral.Click, AddressOf Me.mnuItem_Clicked
                            End If
                        End If
                        If rows_partes("INGRESOSBRUTOS").ToString <> "" Then
                            Dim item_partes_ingresosbrutos As New ToolStripMenuItem
                            item_partes_ingresosbrutos.Text = rows_partes("INGRESOSBRUTOS").ToString
                            item_partes_ingresosbrutos.Name = rows_partes("INGRESOSBRUTOS").ToString
                            item_partes_ingresosbrutos.ToolTipText = "Ingresos brutos laboral"
                            If Item.Name = rows_partes("NOMBRE").ToString Then
                                Item.DropDownItems.Add(item_partes_ingresosbrutos)
                                AddHandler item_partes_ingresosbrutos.Click, AddressOf Me.mnuItem_Clicked
                            End If
                        End If
                        If rows_partes("MATRICULA_PROFESIONAL").ToString <> "" Then
                            Dim item_partes_ingresodsbrutos As New ToolStripMenuItem
                            item_partes_ingresodsbrutos.Text = rows_partes("MATRICULA_PROFESIONAL").ToString
                            item_partes_ingresodsbrutos.Name = rows_partes("INGRESOSBRUTOS").ToString
                            item_partes_ingresodsbrutos.ToolTipText = "Matricula profesional"
                            If Item.Name = rows_partes("NOMBRE").ToString Then
                                Item.DropDownItems.Add(item_partes_ingresodsbrutos)
                                AddHandler item_partes_ingresodsbrutos.Click, AddressOf Me.mnuItem_Clicked
                            End If
                        End If
                        If rows_partes("NRODOCUMENTO").ToString <> "" Then
                            Dim item_partes_tipo_nro As New ToolStripMenuItem
                            item_partes_tipo_nro.Text = rows_partes("ABREVIATURA").ToString & " " & rows_partes("NRODOCUMENTO").ToString
                            item_partes_tipo_nro.Name = rows_partes("NRODOCUMENTO").ToString
                            item_partes_tipo_nro.ToolTipText = "Tipo Nro. Documento"
                            If Item.Name = rows_partes("NOMBRE").ToString Then
                                Item.DropDownItems.Add(item_partes_tipo_nro)
                                AddHandler item_partes_tipo_nro.Click, AddressOf Me.mnuItem_Clicked
                            End If
                        End If

                    Next
                Next

                ' Each court placement adds a top-level "Instancia Nº" item named by its instance
                ' number, and a detail item holding court, jurisdiction and case number, which is
                ' attached beneath it by that name.
                For Each _rows As DataRow In Me.DsFormExpedientes.Tables("RADICACIONES").Rows
                    Dim rd_item As New ToolStripMenuItem
                    rd_item.Text = "Instancia Nº: " & _rows("NUMEROINSTANCIA").ToString

                    rd_item.Name = _rows("NUMEROINSTANCIA").ToString
                    rd_item.ToolTipText = "Instancia: Nº" & _rows("NUMEROINSTANCIA").ToString

                    Me.Mnu.Items.Add(rd_item)
                    AddHandler rd_item.Click, AddressOf Me.mnuItem_Clicked

                    Dim rd_dr_item As New ToolStripMenuItem
                    rd_dr_item.Text = "Nominación: " & _rows("NOMINACION").ToString & " " & _rows("SUBNOMINACION").ToString & " " & _rows("JUZGADO").ToString & " " & _rows("FUERO").ToString & " " & _rows("JURISDICCION").ToString & " " & _rows("PROVINCIA").ToString & " " & _rows("PAIS").ToString & " Expediente Nro: " & _rows("NUMEROEXPEDIENTE").ToString

                    rd_dr_item.Name = _rows("ID_EXPEDIENTERADICACION").ToString
                    rd_dr_item.ToolTipText = "Instancia: Nº" & _rows("NUMEROINSTANCIA").ToString

                    For Each Item As ToolStripMenuItem In Me.Mnu.Items
                        If Item.Name = _rows("NUMEROINSTANCIA").ToString Then
                            Item.DropDownItems.Add(rd_dr_item)
                            AddHandler rd_dr_item.Click, AddressOf Me.mnuItem_Clicked
                        End If
                    Next
                Next

                ' Separators are not ToolStripMenuItem, so they are only added after all the loops
                ' above that cast every item in Mnu.Items to ToolStripMenuItem.
                Me.Mnu.Items.Add(New ToolStripSeparator)
                'Cargar Autos del juicio
                Me.row_autos = Me.DsFormExpedientes.Tables("EXPEDIENTES").Select("ID_EXPEDIENTE = " & oID_Expediente).FirstOrDefault

                Dim item_autos As New ToolStripMenuItem
                item_autos.Text = Me.row_autos("AUTOS").ToString
                item_autos.Name = Me.row_autos("AUTOS").ToString
                Me.Mnu.Items.Add(item_autos)
                AddHandler item_autos.Click, AddressOf Me.mnuItem_Clicked

                Me.Mnu.Items.Add(New ToolStripSeparator)

                Dim itemTipoProceso As New ToolStripMenuItem
                itemTipoProceso.Text = Me.row_autos("TIPOPROCESO").ToString
                itemTipoProceso.Name = Me.row_autos("TIPOPROCESO").ToString

                Me.Mnu.Items.Add(itemTipoProceso)
                AddHandler itemTipoProceso.Click, AddressOf Me.mnuItem_Clicked
            Else
                frmDialogo.Mostrar("Error", "Error", "No se pudo recuperar datos del Expediente.", "No se pudo recuperar datos del Expediente.", frmDialogo.Identificador.iInformacion)
            End If

        Catch ex As Exception
            ' Any failure here leaves the menu with whatever items were added before it.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by every data menu item: the item's visible text, not its Name, is what gets
    ''' inserted, and it replaces the current clipboard contents before Paste puts it at the caret.
    ''' </summary>
    Private Sub mnuItem_Clicked(ByVal sender As Object, ByVal e As EventArgs)
        Me.Mnu.Hide()
        Dim ctrlRpt = TryCast(sender, ToolStripMenuItem)
        If Not ctrlRpt Is Nothing Then
            Clipboard.SetText(ctrlRpt.Text)
            Me.NetEditor.richDocumento.Paste()
        End If
    End Sub

    ''' <summary>
    ''' Raised for items placed directly in Mnu; ToolStripItem.ToString returns the item's text,
    ''' which is passed with this form to the command handler.
    ''' </summary>
    Private Sub Mnu_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Mnu.ItemClicked

        Me.objDocumentos.pdmExecuteCommandMenu(e.ClickedItem.ToString(), Me)

    End Sub
    ''' <summary>
    ''' Opens the template list without blocking, so this handler returns immediately and the editor
    ''' is not changed here.
    ''' </summary>
    Private Sub tsbAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAbrir.Click
        Try
            Me.frmListarPlantillas = New torrotia.frmDocumentosListarPlantillas
            Me.frmListarPlantillas.oFormularioNombre = "frmDocumentosEdicion"
            Me.frmListarPlantillas.Show()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads oArchivo again, runs objDocumentos placeholder matching against the node definitions
    ''' and the dataset held by frmExpedientes, then applies oPageSetting. Steps done before an
    ''' error stay applied; a malformed setting string fails at the Split indexing and is reported
    ''' by the Catch.
    ''' </summary>
    Protected Friend Sub pdmAbrirArchivo()
        Try
            If Me.oArchivo <> "" Then
                Me.NetEditor.richDocumento.Clear()
                Me.NetEditor.richDocumento.LoadFile(Me.oArchivo, RichTextBoxStreamType.RichText)
                Me.Text = "Documento / " & Me.oArchivo
                Me.objDocumentos.pdmBuscarCoincidencia(Me.NetEditor.richDocumento, Me.objDocumentos.fcnCargarNodos(frmExpedientes.NetBDAdaptador).Tables("DEFNODOS_BSQ"), frmExpedientes.dsFormExpedientes)

                ' Comparison is case-insensitive under Option Compare Text, so "true" also sets
                ' landscape.
                Me.NetEditor.pgSetting.PageSettings.Landscape = Split(Me.oPageSetting, "|")(1) = "True"
                Dim Margen, MargenTop, MargenRight, MargenBottom, MargenLeft As Integer

                ' Each stored margin goes through fcnDevolverMargenCalculadoMult before use; the
                ' result is an Integer for Printing.Margins.
                MargenLeft = Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(Split(Me.oPageSetting, "|")(2)))
                MargenTop = Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(Split(Me.oPageSetting, "|")(3)))
                MargenRight = Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(Split(Me.oPageSetting, "|")(4)))
                Margen = Me.objDocumentos.fcnDevolverMargenCalculadoMult(CInt(Split(Me.oPageSetting, "|")(5)))

                ' Printing.Margins takes left, right, top, bottom in that order, which is why the
                ' top margin is the third argument.
                Dim _m As New Printing.Margins(MargenLeft, MargenRight, MargenTop, Margen)

                ' The same Margins object is set on both the page setup dialog settings and the
                ' print document, so both print and setup show the same margins.
                Me.NetEditor.pgSetting.PageSettings.Margins = _m
                Me.NetEditor.PrintDocument.DefaultPageSettings.Margins = _m
                ' Any value other than "S" (ignoring case) leaves symmetric margins unchecked.
                Me.NetEditor.tsbMargenesSimetricos.Checked = Split(Me.oPageSetting, "|")(6) = "S"

            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub tsbNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNuevo.Click
        Try
            ' Clearing the path means a later pdmAbrirArchivo call loads nothing until oArchivo is
            ' set again.
            Me.oArchivo = ""
            Me.NetEditor.richDocumento.Clear()
            Me.Text = "Documento /  ** Nuevo Documento ** "
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub tsbSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSalir.Click
        Me.Close()
    End Sub
    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Me.pdmAbrirArchivo()
    End Sub
    Public Sub New()
        Me.InitializeComponent()

        ' richDocumento lives inside the NetEditor control, so its MouseDown is wired by hand here
        ' rather than with Handles.
        AddHandler Me.NetEditor.richDocumento.MouseDown, AddressOf richDocumento_MouseDown
        ' TopMost keeps the editor above other windows, including the template list it opens.
        Me.TopMost = True
    End Sub
    Private Sub richDocumento_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If e.Button = MouseButtons.Right Then
                ' The point is relative to richDocumento, so the menu opens where the user
                ' right-clicked.
                Me.Mnu.Show(Me.NetEditor.richDocumento, New Point(e.X, e.Y))
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub tsGuardarDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsGuardarDoc.Click
        Try
            ' The content is written as RichText; only the file name carries the .doc extension.
            Me.GuardarArchivo.DefaultExt = "*.doc"
            Me.GuardarArchivo.Filter = "Documento de Word|*.doc"
            ' The form closes only after a successful save; cancelling the dialog leaves it open
            ' with its content intact.
            If Me.GuardarArchivo.ShowDialog = Windows.Forms.DialogResult.OK And Me.GuardarArchivo.FileName.Length > 0 Then
                Me.NetEditor.richDocumento.SaveFile(Me.GuardarArchivo.FileName, RichTextBoxStreamType.RichText)
                frmDialogo.Mostrar("Cambios guardados", "Cambios guardados", "Cambios guardados", "Cambios guardados", frmDialogo.Identificador.iInformacion)
                ' Writes the saved path into the proceedings form through its default instance, so
                ' that form receives the path of the new file.
                frmExpedientesActuaciones.txtPathArchivo.oTextBox.Text = Me.GuardarArchivo.FileName
                Me.Close()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub tsGuardarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsGuardarPDF.Click
        Dim oClasePDF As New torrotia.cseExportarPDF
        Try
            ' Printing goes to a fixed printer name with PrintToFile set, and only when
            ' fcnBuscarImpresoraPDF reports that printer is present; otherwise the user is told
            ' the PC cannot print PDFs.
            If Me.NetEditor.fcnBuscarImpresoraPDF Then
                Me.NetEditor.PrintDocument.PrinterSettings.PrinterName = "Solid PDF Creator"
                Me.NetEditor.PrintDocument.PrinterSettings.PrintToFile = True
                Me.NetEditor.PrintDocument.DocumentName = ""
                Me.NetEditor.PrintDocument.Print()
            Else
                frmDialogo.Mostrar("Información", "Información", "La PC no esta configurada para poder imprimir archivos PDF. Consulte a Soporte Técnico.", "La PC no esta configurada para poder imprimir archivos PDF. Consulte a Soporte Técnico.", frmDialogo.Identificador.iInformacion)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
