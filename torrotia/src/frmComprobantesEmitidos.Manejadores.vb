' Backs the issued-vouchers form, where the actions read their data from the selected row of
' dgBase. The constructor loads the search options and wires the search button, grid click, tab
' change and grid formatting. The formatting handlers map status columns to icons cached from
' ImageList. Cancelling first checks for a linked current-account settlement and then opens
' frmFacturadorInicio. The AFIP check logs in with certificate files and shows the raw reply in
' frmBrowser, and reprinting rebuilds customer data from the row and lookup tables to print a
' "Duplicado". Option Compare Text makes the = and <> string tests here case-insensitive, so "s"
' matches "S".
Option Compare Text


Partial Public Class frmComprobantesEmitidos
    Inherits frmABM
    Implements torrotia.IAbm

    Private objParametros As New cseParametros
    Private objComprobantesEmitidos As New cseComprobantesEmitidos
    Private objFacturadorPagos As New cseFacturadorPagos

    ''' <summary>
    ''' Set to zero here and not read or written again in this file.
    ''' </summary>
    Private oNroComprobante As Double = 0
    ''' <summary>
    ''' Flag passed to pdmImprimirComprobante. pdmReimprimir resets it to 0 on each call and sets it
    ''' to 1 only when the row has a NOMBRE.
    ''' </summary>
    Private oSeDetectoPosibleDatosDelCliente As Integer = 0
    ''' <summary>
    ''' Read once, when the form is created, so PROPIETARIO_BSQ must already hold at least one row
    ''' or construction fails. Its CUIT is used for the AFIP login.
    ''' </summary>
    Private oRowPropietario As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)

    Public Sub pdmGuardar() Implements torrotia.IAbm.pdmGuardar

    End Sub

    ''' <summary>
    ''' Wired by AddHandler in the constructor rather than by Handles. The detail is reloaded only
    ''' when the edit tab becomes the selected tab.
    ''' </summary>
    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As System.EventArgs) Implements torrotia.IAbm.tabResultado_SelectedIndex
        If tabResultado.SelectedTab Is tbEdicion Then
            pdmDetalle()
        End If
    End Sub

    Public Sub New()

        InitializeComponent()

        ' The key "COMPROBANTESEMITIDOS" picks which search options fill txtBuscar.
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "COMPROBANTESEMITIDOS")

        Me.Text = "Comprobantes Emitidos / "

        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click
        AddHandler dgBase.Click, AddressOf odgBase_Click
        AddHandler tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex
        ' dgBase formatting is attached here, while dgComprobantesFormasPagos uses a Handles
        ' clause, so both grids share fcnImagenGrilla.
        AddHandler dgBase.CellFormatting, AddressOf odgBase_CellFormatting
    End Sub

    ' Each grid image is taken from ImageList once and reused on every repaint.
    Private oImagenesGrilla As New Dictionary(Of Integer, Image)
    ''' <summary>
    ''' The cache is keyed by ImageList index and never cleared, so the first image fetched for an
    ''' index is returned for the rest of the form's life.
    ''' </summary>
    Private Function fcnImagenGrilla(ByVal vIndice As Integer) As Image
        If Not oImagenesGrilla.ContainsKey(vIndice) Then oImagenesGrilla(vIndice) = ImageList.Images(vIndice)
        Return oImagenesGrilla(vIndice)
    End Function

    ''' <summary>
    ''' Runs for every cell paint but only acts on the two icon columns. Each icon is chosen from
    ''' another cell in the same row.
    ''' </summary>
    Private Sub odgBase_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            Dim Imagen As String
            If dgBase.Columns(e.ColumnIndex).Name = "imagen" Then
                Imagen = dgBase.Rows(e.RowIndex).Cells("ACTIVO").Value.ToString()
                ' ACTIVO "S" gives icon 15 and "N" gives icon 16. Any other value leaves e.Value
                ' as the grid supplied it.
                If Imagen = "S" Then
                    e.Value = fcnImagenGrilla(15)
                ElseIf Imagen = "N" Then
                    e.Value = fcnImagenGrilla(16)
                End If
            End If
            If dgBase.Columns(e.ColumnIndex).Name = "imagen_2" Then
                ' The CAE is trimmed first, so a blank or whitespace-only AFIP_CAE gets icon 19
                ' and any real text gets icon 20.
                If dgBase.Rows(e.RowIndex).Cells("AFIP_CAE").Value.ToString().Trim() <> "" Then
                    e.Value = fcnImagenGrilla(20)
                Else
                    e.Value = fcnImagenGrilla(19)
                End If

            End If
        Catch ex As Exception
            ' Because formatting fires per cell, a failing column can raise this dialog once for
            ' each cell painted.
            frmDialogo.Mostrar("Error", "Error", "Error cargando imagen en grilla.", "Error cargando imagen en grilla.", frmDialogo.Identificador.iError)
        End Try
    End Sub

    Private Sub btnEditar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEditar.Click
        ' All controls are switched off first, then bnGeneral is turned back on. bnAfip is
        ' re-enabled only when the current row has a non-empty AFIP_CAE.
        NetFunciones.fcnHabilitarDesHabiltarControles(Me, False)
        bnGeneral.Enabled = True
        If dgBase.CurrentRow.Cells("AFIP_CAE").Value.ToString() <> "" Then
            bnAfip.Enabled = True
        Else
            bnAfip.Enabled = False
        End If
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        Try

            ' Rows with ID_TIPO 3 are refused before any database work. The Finally block still
            ' runs on this Exit Sub and calls pdmCerrar.
            If CInt(dgBase.CurrentRow.Cells("ID_TIPO").Value) = 3 Then
                frmDialogo.Mostrar("Torrotia - Facturación", "Atención..!", "El recibo de Cta. Cte. no puede anularse.", "El comprobante que intenta anular es un recibo de Cta. Cte. los cuales no pueden anularse.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            NetBDAdaptador.pdmConectar()
            NetBDStr.fcnLimpiarListas()

            ' This looks up the settlement id of the voucher's payment lines whose
            ' ID_TIPOFORMAPAGO is 2. If that value converts to zero or less, cancellation goes
            ' straight on without asking.
            NetBDStr.pdmBDSetValue("ID_LIQUIDACION")
            NetBDStr.pdmBDSetWhere("ID_COMPROBANTEEMITIDO", " = ", CInt(dgBase.CurrentRow.Cells("ID_COMPROBANTEEMITIDO").Value))
            NetBDStr.pdmBDSetWhere("ID_TIPOFORMAPAGO", " = ", 2)
            Dim oCuentaCorriente As Integer = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectSql("COMPROBANTESFORMASPAGOS"), NetBDStr))

            If oCuentaCorriente > 0 Then
                Dim oDialogo As New frmDialogo
                ' Only an OK answer opens the invoicing start form. For example, a result of 57
                ' shows "Nº 57" in the question, and Cancel leaves through Exit Sub, which still
                ' closes the connection in Finally.
                If oDialogo.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El comprobante que va a anular afecta a la liquidacion de Cta. Cte. Nº " & oCuentaCorriente & " ¿desea continuar? ", "El comprobante que va a anular afecta a la liquidacion de Cta. Cte. Nº " & oCuentaCorriente, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                    ' The flag is set before Show so that frmFacturadorInicio can tell it was
                    ' opened from this form.
                    frmFacturadorInicio.oEs_ComprobantesEmitidos = True
                    frmFacturadorInicio.Show()
                Else
                    Exit Sub
                End If
            Else
                frmFacturadorInicio.oEs_ComprobantesEmitidos = True
                frmFacturadorInicio.Show()
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex.ToString(), ex.ToString(), frmDialogo.Identificador.iError)
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

    Private Sub dgComprobantesFormasPagos_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgComprobantesFormasPagos.CellFormatting
        Try
            If dgComprobantesFormasPagos.Columns(e.ColumnIndex).Name = "imagenformaspagos" Then
                ' ID_TIPOFORMAPAGO 2 gives icon 17 and 1 gives icon 18. Other values leave the
                ' cell unchanged, and a non-numeric value makes CInt throw into the dialog below.
                Select Case CInt(dgComprobantesFormasPagos.Rows(e.RowIndex).Cells("ID_TIPOFORMAPAGO").Value)
                    Case 2
                        e.Value = fcnImagenGrilla(17)
                    Case 1
                        e.Value = fcnImagenGrilla(18)
                End Select
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", "Error cargando imagen en grilla.", "Error cargando imagen en grilla.", frmDialogo.Identificador.iError)
        End Try
    End Sub

    'Para conectar con afip menos cuando cierra (Este se usa para comprobar que un comprobante esta registrado en afip)

    Function fcnSFCmpConsulta() As String

        ' This stays Nothing when login returns False, and Nothing is what the function then
        ' returns.
        Dim oResp As String
        Dim rw As DataRow = Nothing
        dsAfip = New dsAfip
        objFacturadorPagos.pdmBuscarAfipWebService(dsAfip)
        ' Only the first AFIPWEBSERVICE row is used for the URLs and certificate file names. An
        ' empty table throws before the login.
        rw = dsAfip.Tables("AFIPWEBSERVICE").Rows(0)
        oResp = Nothing
        oAfipURLWSAA = rw.Item("URLWSAA").ToString()
        oAfipURLWSWW = rw.Item("URLWSWW").ToString()
        'definimos una clase autentificación
        oAfipWsfev1 = New FEAFIPLib.wsfev1
        'OPcional
        oAfipWsfev1.CUIT = CDbl(oRowPropietario("CUIT"))
        oAfipWsfev1.URL = oAfipURLWSWW
        Try
            ' The certificate and private-key names from that row are joined to VAR_PATH_AFIP, and
            ' the WSAA URL is passed as the login endpoint.
            If oAfipWsfev1.login(VAR_PATH_AFIP & rw.Item("ARCHIVO_CERTIFICADO").ToString(), VAR_PATH_AFIP & rw.Item("ARCHIVO_CLAVEPRIVADA").ToString(), oAfipURLWSAA) Then
                ' The query uses the selected row's AFIP voucher type, point of sale (ID_PUESTO)
                ' and number. A failed query returns ErrorDesc, while success returns the raw
                ' XmlResponse.
                If Not oAfipWsfev1.SFCmpConsultar(CInt(dgBase.CurrentRow.Cells("ID_AFIPTIPOCOMPROBANTE").Value), CInt(dgBase.CurrentRow.Cells("ID_PUESTO").Value), CDbl(dgBase.CurrentRow.Cells("NRO_COMPROBANTE").Value)) Then
                    oResp = oAfipWsfev1.ErrorDesc
                Else
                    oResp = oAfipWsfev1.XmlResponse
                End If
                ' Reset is called only after a successful login, once the reply has been copied
                ' into oResp.
                oAfipWsfev1.Reset()
            End If

            Return oResp
        Catch ex As Exception
            ' The caller receives a new exception carrying only the original message, which
            ' VerificarAfip_Click displays.
            Throw New Exception(ex.Message)
        End Try

    End Function


    Private Sub VerificarAfip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VerificarAfip.Click
        Try
            ' The AFIP reply text is written to a temporary file, and the browser form opens that
            ' file with its search box hidden.
            Dim oArchivo As String = NetArchivos.fcnCrearArchivoTemporal(fcnSFCmpConsulta())

            frmBrowser.txtBuscar.Visible = False
            frmBrowser.webNavegador.Navigate(oArchivo)
            frmBrowser.Show()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub reimprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles reimprimir.Click
        pdmReimprimir()
    End Sub

    Public Sub pdmReimprimir()
        objImpresion = New cseImpresion
        objDatosPersonales = New cseDatosPersonales
        Dim oImporteFinal As Decimal
        Try
            ' Rows with ID_TIPO 3 print nothing. Every other type builds the customer data and
            ' prints.
            If CInt(dgBase.CurrentRow.Cells("ID_TIPO").Value) = 3 Then

            Else
                oSeDetectoPosibleDatosDelCliente = 0
                ' Customer data is filled only when NOMBRE is non-empty. Otherwise
                ' objDatosPersonales stays a fresh, empty instance and the flag stays 0.
                If dgBase.CurrentRow.Cells("NOMBRE").Value.ToString() <> "" Then

                    oSeDetectoPosibleDatosDelCliente = 1

                    ' Each id is converted to an integer, so the Select filter is a numeric match.
                    ' With no match, FirstOrDefault returns Nothing and that description is left
                    ' unset.
                    Dim oRowTR As DataRow = dsFormParametros.Tables("tiposresponsables_bsq").Select("ID_TIPORESPONSABLE = " & objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_TIPORESPONSABLE").Value)).FirstOrDefault()
                    If oRowTR IsNot Nothing Then objDatosPersonales.TipoResponsable = oRowTR.Item("DESCRIPCION").ToString()

                    Dim oRowTD As DataRow = dsFormParametros.Tables("tiposdocumentos").Select("ID_TIPODOCUMENTO = " & objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_TIPODOCUMENTO").Value)).FirstOrDefault()
                    If oRowTD IsNot Nothing Then objDatosPersonales.TipoDocumento = oRowTD.Item("DESCRIPCION").ToString()

                    Dim oRowPr As DataRow = dsFormParametros.Tables("provincias").Select("ID_PROVINCIA = " & objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_PROVINCIA").Value)).FirstOrDefault()
                    If oRowPr IsNot Nothing Then objDatosPersonales.Provincia = oRowPr.Item("DESCRIPCION").ToString()

                    objDatosPersonales.Nombre = dgBase.CurrentRow.Cells("NOMBRE").Value.ToString()
                    objDatosPersonales.Direccion = dgBase.CurrentRow.Cells("DIRECCION").Value.ToString()
                    objDatosPersonales.CodigoPostal = dgBase.CurrentRow.Cells("CODIGOPOSTAL").Value.ToString()
                    objDatosPersonales.Id_TipoDocumento = CInt(dgBase.CurrentRow.Cells("ID_TIPODOCUMENTO").Value)
                    objDatosPersonales.NroDocumento = dgBase.CurrentRow.Cells("NRODOCUMENTO").Value.ToString()
                    objDatosPersonales.Localidad = dgBase.CurrentRow.Cells("LOCALIDAD").Value.ToString()
                    objDatosPersonales.Ciudad = dgBase.CurrentRow.Cells("CIUDAD").Value.ToString()
                    objDatosPersonales.Id_Provincia = objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_PROVINCIA").Value)
                    objDatosPersonales.Id_TipoResponsable = objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_TIPORESPONSABLE").Value)

                End If
                ' The printed total is gross minus discount. For example, IMP_BRUTO 100 and
                ' IMP_DESCUENTO 15 give oImporteFinal 85, passed on as "85".
                oImporteFinal = CDec(dgBase.CurrentRow.Cells("IMP_BRUTO").Value) - CDec(dgBase.CurrentRow.Cells("IMP_DESCUENTO").Value)
                ' Everything is sent as display strings from the current row, with the copy label
                ' fixed to "Duplicado".
                objImpresion.pdmImprimirComprobante(dsFormComprobantesEmitidos, CInt(dgBase.CurrentRow.Cells("ID_TIPO").Value), dgBase.CurrentRow.Cells("TITULO").Value.ToString(), dgBase.CurrentRow.Cells("LETRA").Value.ToString(), "Duplicado", dgBase.CurrentRow.Cells("AFIP_VALIDA").Value.ToString(), dgBase.CurrentRow.Cells("ID_AFIPTIPOCOMPROBANTE").Value.ToString(), dgBase.CurrentRow.Cells("LEYENDAADICIONAL").Value.ToString(), dgBase.CurrentRow.Cells("ARCHIVO_PLANTILLA").Value.ToString(), dgBase.CurrentRow.Cells("ID_PUESTO").Value.ToString(), dgBase.CurrentRow.Cells("NRO_COMPROBANTE").Value.ToString(), dgBase.CurrentRow.Cells("AFIP_CAE").Value.ToString(), dgBase.CurrentRow.Cells("AFIP_FECHAVENCIMIENTO").Value.ToString(), dgBase.CurrentRow.Cells("AFIP_CODIGOBARRAS").Value.ToString(), oSeDetectoPosibleDatosDelCliente, objDatosPersonales, dgBase.CurrentRow.Cells("IMP_DESCUENTO").Value.ToString(), oImporteFinal.ToString(), dgBase.CurrentRow.Cells("IMP_ALICUOTA").Value.ToString(), dgBase.CurrentRow.Cells("IMP_NETO").Value.ToString(), dgBase.CurrentRow.Cells("IMP_BRUTO").Value.ToString(), False)
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregar.Click

    End Sub
End Class
