Option Compare Text

''' <summary>
''' Guarda el formulario que se edita en frmFormulariosEdicion: se busca y elige el expediente
''' (solo con acceso a él se habilita Guardar), los campos vacíos que se llaman como una columna del
''' expediente toman su dato, y el formulario se escribe en PDF en la carpeta del expediente, con la
''' imagen de la plantilla de fondo cuando el archivo está en VAR_PATH_DOCUMENTOS_FORMULARIOS.
''' </summary>
Public Class frmFormulariosEdicionGuardar

    ''' <summary>
    ''' Supplies the required-field check run against frmFormulariosEdicion and the expediente
    ''' folder the PDF is written into.
    ''' </summary>
    Private objParametros As New cseParametros
    ''' <summary>
    ''' Its subDesactivarPorAcceso receives the ACCESO cell of the selected row each time a search
    ''' or a click sets the selection.
    ''' </summary>
    Private objExpedientes As New cseExpedientes
    Private strSQL As String
    ''' <summary>
    ''' Rebuilt on every search so no parameter from an earlier search reaches the next query.
    ''' </summary>
    Private NetBDStr As NetComponentes.NetBDStr
    ''' <summary>
    ''' Ruta del último PDF guardado.
    ''' </summary>
    Protected Friend oArchivoGuardado As String

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' La conexión de la BD se obtiene de global
        Me.NetBDAdaptador.StringConexion = oConexionString
        ' AUTOS is the only search option, so it is the column that oButton_Click places after
        ' EXPEDIENTES. in its WHERE.
        Me.txtBuscar.StringList.Add("AUTOS|Autos")
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
    End Sub

    Private Sub frmFormulariosEdicionGuardar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = RS_FRM_FORMULARIOSPLANTILLAS & "Guardar en expediente"
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
        ' Guardar starts disabled. It changes only when a row's ACCESO is passed to
        ' subDesactivarPorAcceso, and a search with no rows disables it again.
        Me.btnGuardar.Enabled = False
    End Sub

    ''' <summary>
    ''' Busca los expedientes por autos; ACCESO queda en NULL donde el usuario no tiene acceso.
    ''' </summary>
    Private Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' With no search option chosen there is no column for the WHERE, so the user is told
            ' and no query runs.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar(RS_DIALOGO_BUSQUEDA_TITULO, RS_DIALOGO_BUSQUEDA_LEYENDA, RS_DIALOGO_BUSQUEDA_MENSAJE, RS_DIALOGO_BUSQUEDA_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()
            strSQL = " SELECT EXPEDIENTES.ID_EXPEDIENTE, EXPEDIENTES.AUTOS, EXPEDIENTES.FECHA_INICIO, EXPEDIENTES.FECHA_FIN,"
            strSQL &= " EXPEDIENTES.OBSERVACIONES, ESTADOSEXPEDIENTES.DESCRIPCION AS ESTADO,"
            strSQL &= " TIPOSPROCESOS.DESCRIPCION AS TIPOPROCESO, TIPOSEXPEDIENTES.DESCRIPCION AS TIPOEXPEDIENTE,"
            strSQL &= " ACCUSUARIOS.NOMBRE_APELLIDO, EXPEDIENTESACCESOS.ID_USUARIO AS ACCESO"
            strSQL &= " FROM EXPEDIENTES"
            strSQL &= " LEFT JOIN ESTADOSEXPEDIENTES ON ESTADOSEXPEDIENTES.ID_ESTADO = EXPEDIENTES.ID_ESTADO"
            strSQL &= " LEFT JOIN TIPOSPROCESOS ON TIPOSPROCESOS.ID_TIPOPROCESO = EXPEDIENTES.ID_TIPOPROCESO"
            strSQL &= " LEFT JOIN TIPOSEXPEDIENTES ON TIPOSEXPEDIENTES.ID_TIPOEXPEDIENTE = EXPEDIENTES.ID_TIPOEXPEDIENTE"
            strSQL &= " LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTES.ID_USUARIO"
            ' The user filter sits in the ON clause, not in WHERE. Expedientes the user cannot
            ' open still come back, with ACCESO NULL, instead of being dropped.
            strSQL &= " LEFT JOIN EXPEDIENTESACCESOS ON EXPEDIENTESACCESOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE AND EXPEDIENTESACCESOS.ID_USUARIO = @P_ID_USUARIO"
            ' The column name is joined into the SQL text, while the typed value travels as the
            ' @P_BUSCAR parameter.
            strSQL &= " WHERE EXPEDIENTES." & Me.txtBuscar.CodigoABuscar & " LIKE @P_BUSCAR"
            strSQL &= " ORDER BY EXPEDIENTES.AUTOS"
            ' These two calls give the values for @P_ID_USUARIO and @P_BUSCAR. The text is wrapped
            ' in %, so typing 12 matches any AUTOS that contains 12 anywhere.
            Me.NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", tblTablasInternas.oIdUsuarioConectado)
            Me.NetBDStr.pdmBDSetWhere("BUSCAR", "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")

            ' Emptied first so rows of the previous search do not stay under the new results.
            Me.dsFormExpedientes.Tables("EXPEDIENTES").Clear()
            Me.NetBDAdaptador.pdmConectar()
            ' The Finally closes the connection even when the select throws, and the error then
            ' reaches the outer Catch.
            Try
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, Me.NetBDStr, Me.dsFormExpedientes.Tables("EXPEDIENTES"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
            Me.dgBase.DataSource = Me.dsFormExpedientes.Tables("EXPEDIENTES")

            If Me.dgBase.RowCount > 0 Then
                ' Selecting the first row in code raises no Click, so its access check is made
                ' here.
                Me.dgBase.CurrentCell = Me.dgBase.Rows(0).Cells("ID_EXPEDIENTE")
                Me.objExpedientes.subDesactivarPorAcceso(Me.dgBase.CurrentRow.Cells("ACCESO").Value, Me)
            Else
                Me.btnGuardar.Enabled = False
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub dgBase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBase.Click
        If Me.dgBase.CurrentRow IsNot Nothing Then
            Me.objExpedientes.subDesactivarPorAcceso(Me.dgBase.CurrentRow.Cells("ACCESO").Value, Me)
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim oRowExpediente As DataRow = CType(Me.dgBase.CurrentRow.DataBoundItem, DataRowView).Row

            ' Los campos vacíos toman el dato del expediente de igual nombre (las fechas en dd/MM/yyyy).
            For Each txtCampo As NetComponentes.NetTextBox In frmFormulariosEdicion.lstCampos
                ' Only fields that are blank after Trim and whose name equals a column of the
                ' search result are filled, so typed values are never overwritten. For example, a
                ' blank field named AUTOS gets the selected expediente's AUTOS.
                If txtCampo.Text.Trim = "" AndAlso oRowExpediente.Table.Columns.Contains(txtCampo.Name) Then
                    Dim oValor As Object = oRowExpediente(txtCampo.Name)
                    ' A NULL column gives DBNull, whose ToString is empty, so the field stays
                    ' blank and can still fail the required check below.
                    txtCampo.Text = If(TypeOf oValor Is Date, Format(oValor, "dd/MM/yyyy"), oValor.ToString)
                End If
            Next

            ' This check runs after the fill, so a required field left blank passes when the
            ' expediente has a value for it. The filled text stays in frmFormulariosEdicion even
            ' if saving stops here.
            If objParametros.fcnRequeridoYVacio(frmFormulariosEdicion) = True Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The path is stored for the caller before the dialog closes with OK.
            Me.oArchivoGuardado = Me.fcnEscribirPDF(CLng(oRowExpediente("ID_EXPEDIENTE")))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Una página por HOJA, en orden. Cada campo se escribe en su POSICION ("x;y", en puntos desde
    ''' el borde inferior izquierdo) con TAMANO como tamaño de letra (10 si falta).
    ''' </summary>
    Private Function fcnEscribirPDF(ByVal oId_Expediente As Long) As String
        ' The template is the current row of frmFormulariosEdicion's grid, so that grid must still
        ' have a current row.
        Dim oRowPlantilla As DataRow = CType(frmFormulariosEdicion.dgBase.CurrentRow.DataBoundItem, DataRowView).Row
        ' The name is the expediente folder plus a yyyyMMddHHmmss stamp, an underscore, NOMBRE and
        ' .PDF; for NOMBRE F01 it ends in _F01.PDF. FileMode.Create replaces a file already at
        ' that path.
        Dim oArchivo As String = objParametros.fcnCarpetaExpediente(oId_Expediente) & _
                                 Format(Now, "yyyyMMddHHmmss") & "_" & oRowPlantilla("NOMBRE").ToString & ".PDF"
        Dim oImagen As String = VAR_PATH_DOCUMENTOS_FORMULARIOS & oRowPlantilla("ARCHIVO_IMAGEN").ToString

        ' Zero margins on A4, so the POSICION values are page coordinates measured from the
        ' lower-left corner.
        Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 0, 0, 0, 0)
        Dim fsArchivo As New System.IO.FileStream(oArchivo, IO.FileMode.Create)
        Dim writer As iTextSharp.text.pdf.PdfWriter = iTextSharp.text.pdf.PdfWriter.GetInstance(document, fsArchivo)
        Dim oFuente As iTextSharp.text.pdf.BaseFont = iTextSharp.text.pdf.BaseFont.CreateFont(iTextSharp.text.pdf.BaseFont.HELVETICA, iTextSharp.text.pdf.BaseFont.CP1252, iTextSharp.text.pdf.BaseFont.NOT_EMBEDDED)
        Try
            document.Open()
            Dim cb As iTextSharp.text.pdf.PdfContentByte = writer.DirectContent
            Dim oHoja As String = Nothing

            ' A page starts whenever HOJA differs from the previous field's, so lstCampos must
            ' list fields grouped by sheet. HOJA values 1, 2, 1 produce three pages, not two.
            For Each txtCampo As NetComponentes.NetTextBox In frmFormulariosEdicion.lstCampos
                Dim orowCampo As DataRow = CType(txtCampo.Tag, DataRow)
                If oHoja Is Nothing OrElse orowCampo("HOJA").ToString <> oHoja Then
                    ' The first sheet uses the page opened by document.Open; only later sheets
                    ' call NewPage.
                    If oHoja IsNot Nothing Then document.NewPage()
                    oHoja = orowCampo("HOJA").ToString
                    ' The ARCHIVO_IMAGEN test keeps the bare folder path from being used when the
                    ' template has no image. The image is read from disk again for every page.
                    If oRowPlantilla("ARCHIVO_IMAGEN").ToString <> "" AndAlso IO.File.Exists(oImagen) Then
                        Dim imgFondo As iTextSharp.text.Image = iTextSharp.text.Image.GetInstance(IO.File.ReadAllBytes(oImagen))
                        ' ScaleToFit keeps the image's proportions inside A4, anchored at the
                        ' lower-left corner.
                        imgFondo.ScaleToFit(iTextSharp.text.PageSize.A4.Width, iTextSharp.text.PageSize.A4.Height)
                        imgFondo.SetAbsolutePosition(0, 0)
                        cb.AddImage(imgFondo)
                    End If
                    writer.PageEmpty = False
                End If

                ' "120;700" gives x 120 and y 700. Without a semicolon y is 0, and Val turns
                ' non-numeric parts into 0.
                Dim oPosicion() As String = orowCampo("POSICION").ToString.Split(";"c)
                ' TAMANO 12 gives 12; an empty, zero, negative or non-numeric value gives 10.
                Dim oTamano As Single = CSng(If(Val(orowCampo("TAMANO").ToString) > 0, Val(orowCampo("TAMANO").ToString), 10))
                cb.BeginText()
                cb.SetFontAndSize(oFuente, oTamano)
                cb.ShowTextAligned(iTextSharp.text.Element.ALIGN_LEFT, txtCampo.Text, CSng(Val(oPosicion(0))), CSng(Val(If(oPosicion.Length > 1, oPosicion(1), "0"))), 0)
                cb.EndText()
            Next
            ' Set again after the loop so that with no fields at all the document still has one
            ' blank page and Close does not fail for having no pages.
            writer.PageEmpty = False
        Finally
            ' The document is closed before the stream is disposed so the writer finishes the PDF
            ' into it.
            document.Close()
            fsArchivo.Dispose()
        End Try
        Return oArchivo
    End Function

End Class
