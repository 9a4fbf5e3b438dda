Imports MySql.Data.MySqlClient

''' <summary>
''' Invoicing run from mdiPrincipal under Xvfb against the iusdb of db/setup.sh: an invoice is
''' issued and authorized through the FEAFIPLib stand-in, listed, checked, reprinted and annulled in
''' Comprobantes Emitidos; an account instalment is collected with a receipt; the reports open. Each test
''' makes its own point of sale (9918), voucher types, concepts and customer, and points the web service
''' at a folder of its own (file:// address), where the stand-in keeps what it authorizes.
''' </summary>
Public Class FacturacionTests
    Implements IDisposable

    ''' <summary>
    ''' Prefix on the concepts, customer, point of sale and voucher-type descriptions;
    ''' pdmBorrarDatos removes every row that carries it.
    ''' </summary>
    Private Const MARCA As String = "PRUEBA18"
    ''' <summary>
    ''' Every voucher type and issued voucher made here belongs to this point of sale, and the
    ''' cleanup deletes by this number.
    ''' </summary>
    Private Const PUESTO As Integer = 9918

    Private ReadOnly oCarpetaAfip As String = IO.Path.Combine(IO.Path.GetTempPath(), "torrotia-afip-" & Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' Holds the service address of row 1 from before the test; Dispose writes it back.
    ''' </summary>
    Private ReadOnly oUrlOriginal As String
    Private ReadOnly oIdPersona As Integer
    ''' <summary>
    ''' Ids of the voucher types created in the constructor, which the tests use to find the
    ''' vouchers issued with each type.
    ''' </summary>
    Private ReadOnly oIdFactura As Integer
    Private ReadOnly oIdNotaCredito As Integer
    Private ReadOnly oIdRecibo As Integer

    ''' <summary>
    ''' Answers every frmDialogo with Aceptar and keeps its message, as a user confirming.
    ''' </summary>
    Private Class cseResponderDialogos
        Implements IDisposable

        ''' <summary>
        ''' Messages in the order their dialogs appeared; tests check either that the list is empty
        ''' or what its last entry is.
        ''' </summary>
        Public ReadOnly Mensajes As New List(Of String)
        ''' <summary>
        ''' A Windows Forms timer raises Tick on the UI thread whenever messages are pumped, through
        ''' DoEvents or a modal dialog's own loop. That lets a dialog shown while a click runs be
        ''' answered.
        ''' </summary>
        Private WithEvents tmrDialogo As New Timer With {.Interval = 100}

        Public Sub New()
            ' Started at construction, so a Using block answers dialogs for its whole body.
            tmrDialogo.Start()
        End Sub

        Private Sub tmrDialogo_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrDialogo.Tick
            ' ToList copies OpenForms, because clicking Aceptar can close a dialog and change the
            ' collection while it is being enumerated.
            For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList
                If TypeOf oForm Is torrotia.frmDialogo AndAlso oForm.Visible Then
                    Dim oDialogo As torrotia.frmDialogo = CType(oForm, torrotia.frmDialogo)
                    ' The text is recorded before the click, while the dialog still shows it.
                    Mensajes.Add(oDialogo.txtMensaje.Text)
                    oDialogo.btnAceptar.PerformClick()
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Disposing the timer stops the ticks, so no dialog is answered after the Using ends.
            tmrDialogo.Dispose()
        End Sub
    End Class

#Region "Datos"

    ''' <summary>
    ''' LAST_INSERT_ID is sent in the same command as the insert, so it returns the id generated on
    ''' that same MySQL connection.
    ''' </summary>
    Private Shared Function fcnInsertar(ByVal oSql As String, ByVal ParamArray oValores() As Object) As Integer
        Return CInt(fcnEscalar(oSql & "; SELECT LAST_INSERT_ID()", oValores))
    End Function

    Private Shared Sub pdmBorrarDatos()
        ' Ids of all vouchers at this point of sale, used to delete their child rows before the
        ' vouchers themselves.
        Dim oComprobantes As String = "(SELECT ID_COMPROBANTEEMITIDO FROM (SELECT ID_COMPROBANTEEMITIDO FROM COMPROBANTESEMITIDOS WHERE ID_PUESTO = " & PUESTO & ") c)"
        For Each oTabla As String In {"COMPROBANTESDETALLES", "COMPROBANTESALICUOTAS", "COMPROBANTESFORMASPAGOS", "COMPROBANTESRECIBOSDETALLES"}
            fcnEscalar("DELETE FROM " & oTabla & " WHERE ID_COMPROBANTEEMITIDO IN " & oComprobantes)
        Next
        ' Vouchers go after their detail, rate, payment and receipt rows, and voucher types go
        ' after the vouchers that use them.
        fcnEscalar("DELETE FROM COMPROBANTESEMITIDOS WHERE ID_PUESTO = " & PUESTO)
        fcnEscalar("DELETE FROM TIPOSCOMPROBANTES WHERE ID_PUESTO = " & PUESTO)
        fcnEscalar("DELETE FROM PUESTOS WHERE ID_PUESTO = " & PUESTO)
        fcnEscalar("DELETE FROM CONCEPTOS WHERE DESCRIPCION LIKE '" & MARCA & "%'")
        ' Settlements are deleted before accounts and accounts before persons. Each subquery finds
        ' the customer by the name in DATOSPERSONALES.
        fcnEscalar("DELETE FROM LIQUIDACIONES WHERE ID_CUENTACORRIENTE IN (SELECT ID_CUENTACORRIENTE FROM CUENTASCORRIENTES WHERE ID_PERSONA IN (SELECT ID_PERSONA FROM DATOSPERSONALES WHERE NOMBRE LIKE '" & MARCA & "%'))")
        fcnEscalar("DELETE FROM CUENTASCORRIENTES WHERE ID_PERSONA IN (SELECT ID_PERSONA FROM DATOSPERSONALES WHERE NOMBRE LIKE '" & MARCA & "%')")
        fcnEscalar("DELETE FROM DATOSLABORALES WHERE ID_PERSONA IN (SELECT ID_PERSONA FROM DATOSPERSONALES WHERE NOMBRE LIKE '" & MARCA & "%')")
        fcnEscalar("DELETE FROM PERSONAS WHERE ID_PERSONA IN (SELECT ID_PERSONA FROM DATOSPERSONALES WHERE NOMBRE LIKE '" & MARCA & "%')")
        ' DATOSPERSONALES is deleted last, because every customer delete above selects its persons
        ' by the name stored here.
        fcnEscalar("DELETE FROM DATOSPERSONALES WHERE NOMBRE LIKE '" & MARCA & "%'")
    End Sub

    ''' <summary>
    ''' Creates a letter-B type at this point of sale with one copy, a 30-day annulment term and
    ''' last number 0, so its first voucher gets number 1. The description is used as both
    ''' description and title, oAnula is the id of the type that annuls this one (0 for none), and
    ''' the new id is returned.
    ''' </summary>
    Private Shared Function fcnTipoComprobante(ByVal oDescripcion As String, ByVal oTipo As Integer, ByVal oCoeCaja As Integer, ByVal oCoeCtaCte As Integer, ByVal oAfip As Integer, ByVal oAfipValida As String, ByVal oPlantilla As String, ByVal oAnula As Object) As Integer
        Return fcnInsertar("INSERT INTO TIPOSCOMPROBANTES (DESCRIPCION, TITULO, ID_TIPO, ID_PUESTO, LETRA, COE_CAJA, COE_CTACTE, CAN_COPIAS, PLAZO_ANULACION, IMPRIME, NRO_ULTIMOEMITIDO, " &
                           "ID_TIPOCOMPROBANTE_ANULA, ARCHIVO_PLANTILLA, AFIP_VALIDA, ID_AFIPTIPOCOMPROBANTE, LEYENDAADICIONAL, ACTIVO, AUD_FEC_MODIF) " &
                           "VALUES (@p0, @p0, @p1, @p2, 'B', @p3, @p4, 1, 30, 'S', 0, @p5, @p6, @p7, @p8, '', 'S', NOW())",
                           MARCA & " " & oDescripcion, oTipo, PUESTO, oCoeCaja, oCoeCtaCte, oAnula, oPlantilla, oAfipValida, oAfip)
    End Function

    ''' <summary>
    ''' Point of sale, voucher types (invoice B, its credit note, account receipt), two concepts and a
    ''' customer; the web service row points at a folder of this test. The certificate and key the
    ''' service row names are the user's, made and placed in the Afip folder as the README says.
    ''' </summary>
    Public Sub New()
        ' The program's culture (amounts with a decimal comma).
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
        TestDb.Preparar()
        torrotia.tblTablasInternas.lstTagsLicencia = New List(Of torrotia.cseTagsLicencia)
        ' Cleaning up before inserting also removes what an aborted run left behind when its
        ' Dispose did not run.
        pdmBorrarDatos()
        fcnEscalar("INSERT INTO PUESTOS (ID_PUESTO, DESCRIPCION, INSCRIPTO_AFIP, ACTIVO) VALUES (@p0, @p1, 'S', 'S')", PUESTO, MARCA & " CAJA")
        ' The credit note is created first because the invoice refers to it as its annulling type.
        ' The note has coefficients -1 and AFIP code 8, the invoice has 1 and 1 with code 6, and
        ' the receipt is type 3 with AFIP validation "N".
        oIdNotaCredito = fcnTipoComprobante("NOTA DE CREDITO B", 1, -1, -1, 8, "S", "rptNotaCreditoB.rdlc", 0)
        oIdFactura = fcnTipoComprobante("FACTURA B", 1, 1, 1, 6, "S", "rptFacturaB.rdlc", oIdNotaCredito)
        oIdRecibo = fcnTipoComprobante("RECIBO", 3, 1, -1, 0, "N", "rptReciboCtaCte.rdlc", 0)
        ' A concept of 1000 at rate id 5 and one of 200 at rate id 4, the two rates the invoicer
        ' test adds as 21 % and 10,5 %.
        fcnEscalar("INSERT INTO CONCEPTOS (DESCRIPCION, IMP_UNITARIO, ID_TIPOALICUOTA, ACTIVO) VALUES (@p0, 1000, 5, 'S'), (@p1, 200, 4, 'S')", MARCA & " HONORARIOS", MARCA & " GASTOS")
        ' The PERSONAS row comes first because its new id keys the personal and work data rows
        ' that follow.
        oIdPersona = fcnInsertar("INSERT INTO PERSONAS (ES_CLIENTE, AUD_FEC_MODIF) VALUES ('S', NOW())")
        fcnEscalar("INSERT INTO DATOSPERSONALES (ID_PERSONA, NOMBRE, DIRECCION, CODIGOPOSTAL, LOCALIDAD, CIUDAD, ID_PROVINCIA, ID_PAIS, ID_TIPODOCUMENTO, NRODOCUMENTO) " &
                 "VALUES (@p0, @p1, 'SARMIENTO 100', '1000', 'CENTRO', 'BUENOS AIRES', 1, 1, 80, '20111111112')", oIdPersona, MARCA & " CLIENTE")
        fcnEscalar("INSERT INTO DATOSLABORALES (ID_PERSONA, ID_TIPORESPONSABLE) VALUES (@p0, 1)", oIdPersona)

        oUrlOriginal = CStr(fcnEscalar("SELECT URLWSWW FROM AFIPWEBSERVICE WHERE ID_AFIPWEBSERVICE = 1"))
        fcnEscalar("UPDATE AFIPWEBSERVICE SET URLWSWW = @p0 WHERE ID_AFIPWEBSERVICE = 1", New Uri(IO.Path.Combine(oCarpetaAfip, "service.asmx")).AbsoluteUri)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the report, payment, edit, start and filter windows that a failed test may have
        ' left open, working from a copy because closing changes OpenForms.
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf oForm Is torrotia.frmReporteBase OrElse TypeOf oForm Is torrotia.frmFacturadorPagos OrElse TypeOf oForm Is torrotia.frmFacturadorConceptosEdicion _
               OrElse TypeOf oForm Is torrotia.frmCtasCtesLiquidaciones_acobrar OrElse TypeOf oForm Is torrotia.frmFacturadorInicio OrElse TypeOf oForm Is torrotia.frmCtasCtesFiltros Then oForm.Close()
        Next
        Dim oMdi As torrotia.mdiPrincipal = torrotia.My.MyProject.Forms.mdiPrincipal
        ' Each tab's hosted form is closed first. The tab is then removed only if closing the form
        ' did not already take it away.
        For Each oTab As TabPage In oMdi.Tabs.TabPages.Cast(Of TabPage).ToList
            If TypeOf oTab.Tag Is Form Then CType(oTab.Tag, Form).Close()
            If oMdi.Tabs.TabPages.Contains(oTab) Then oMdi.Tabs.TabPages.Remove(oTab)
        Next
        ' Lets the closes finish before the service address and data are reset.
        Application.DoEvents()
        fcnEscalar("UPDATE AFIPWEBSERVICE SET URLWSWW = @p0 WHERE ID_AFIPWEBSERVICE = 1", oUrlOriginal)
        pdmBorrarDatos()
        If IO.Directory.Exists(oCarpetaAfip) Then IO.Directory.Delete(oCarpetaAfip, True)
    End Sub

#End Region

#Region "Pantallas"

    ''' <summary>
    ''' The main window shown, as after the login.
    ''' </summary>
    Private Shared Function fcnMdi() As torrotia.mdiPrincipal
        ' Always the same default instance, shown and given one message pass, as after the login.
        Dim oMdi As torrotia.mdiPrincipal = torrotia.My.MyProject.Forms.mdiPrincipal
        oMdi.Show()
        Application.DoEvents()
        Return oMdi
    End Function

    ''' <summary>
    ''' Values are compared as strings, so an Integer id matches a cell of any numeric type. The
    ''' first match becomes the current cell and is selected; if no row matches, an exception names
    ''' the value and the grid.
    ''' </summary>
    Private Shared Sub pdmSeleccionar(ByVal dg As DataGridView, ByVal oColumna As String, ByVal oValor As Object)
        For Each oRow As DataGridViewRow In dg.Rows
            If oRow.Cells(oColumna).Value.ToString = oValor.ToString Then
                dg.CurrentCell = oRow.Cells(oColumna)
                oRow.Selected = True
                Exit Sub
            End If
        Next
        Throw New Exception("No se encontró " & oValor.ToString & " en " & dg.Name)
    End Sub

    ''' <summary>
    ''' Picks an entry of a combo by its text, as a user does.
    ''' </summary>
    Private Shared Sub pdmElegir(ByVal oCombo As ComboBox, ByVal oTexto As String)
        ' If the text is absent, FindStringExact gives -1 and the selection is cleared, so the
        ' assert is what confirms the entry was found and shown.
        oCombo.SelectedIndex = oCombo.FindStringExact(oTexto)
        Assert.Equal(oTexto, oCombo.Text)
    End Sub

    Private Shared Function fcnReporte(ByVal oPlantilla As String) As torrotia.frmReporteBase
        ' Returns the last report window in OpenForms whose template path ends with the given
        ' file, or Nothing when none is open.
        Return Application.OpenForms.OfType(Of torrotia.frmReporteBase).LastOrDefault(Function(f) f.rpGeneral.LocalReport.ReportPath IsNot Nothing AndAlso f.rpGeneral.LocalReport.ReportPath.EndsWith(oPlantilla))
    End Function

    Private Shared Function fcnFilas(ByVal frm As torrotia.frmReporteBase, ByVal oOrigen As String) As Integer
        ' Row count of the report data source with that name; First throws if the report has no
        ' source by that name.
        Return CType(frm.rpGeneral.LocalReport.DataSources.First(Function(d) d.Name = oOrigen).Value, DataTable).Rows.Count
    End Function

    ''' <summary>
    ''' Facturación › Facturador: the point of sale is chosen in frmFacturadorInicio, the customer and
    ''' the invoice type in frmFacturador, and the two concepts are added (2 × 1000 at 21 %, 1 × 200 at
    ''' 10,5 %) through frmFacturadorConceptosEdicion.
    ''' </summary>
    Private Function fcnFacturador() As torrotia.frmFacturador
        Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
        oMdi.btnFacturador.PerformClick()
        Application.DoEvents()
        ' The start screen is the default instance opened by the button; choosing the point of
        ' sale and starting the session opens the invoicer.
        Dim frmInicio As torrotia.frmFacturadorInicio = torrotia.My.MyProject.Forms.frmFacturadorInicio
        frmInicio.boxPuestos.SelectedValue = PUESTO
        frmInicio.btnIniciarSesion.PerformClick()
        Application.DoEvents()

        Dim frm As torrotia.frmFacturador = torrotia.My.MyProject.Forms.frmFacturador
        Assert.True(oMdi.Tabs.TabPages.ContainsKey("frmFacturador"))
        frm.boxPersonas.SelectedValue = oIdPersona
        frm.boxTiposComprobantes.SelectedValue = oIdFactura

        ' Each pair holds a concept description and its quantity: the concept is selected in the
        ' grid, Agregar opens the edit form, and the quantity is typed there.
        For Each oConcepto As String() In {New String() {MARCA & " HONORARIOS", "2"}, New String() {MARCA & " GASTOS", "1"}}
            pdmSeleccionar(frm.dgBase, "DESCRIPCION", oConcepto(0))
            frm.btnAgregar.PerformClick()
            Application.DoEvents()
            Dim frmEdicion As torrotia.frmFacturadorConceptosEdicion = torrotia.My.MyProject.Forms.frmFacturadorConceptosEdicion
            frmEdicion.numCantidad.Value = CDec(oConcepto(1))
            frmEdicion.btnGuardar.PerformClick()
            Application.DoEvents()
        Next
        Assert.Equal(2, frm.dgComprobantesDetalles.RowCount)
        ' 2 × 1000 × 1.21 = 2420 plus 1 × 200 × 1.105 = 221 gives 2641. Format uses the es-AR
        ' culture set in the constructor, so the label reads "Total: 2641,00".
        Assert.Equal("Total: " & Format(2641D, "0.00"), frm.lblImpTotal.Text)
        Return frm
    End Function

    ''' <summary>
    ''' Pagos y emisión: the payments screen proposes cash for the total; Guardar issues the voucher.
    ''' </summary>
    Private Shared Sub pdmEmitir(ByVal frm As torrotia.frmFacturador)
        ' The payments screen proposes cash for the whole total, and its Guardar issues and saves
        ' the voucher. The form is closed afterwards so the next test opens a fresh one.
        frm.btnPagos.PerformClick()
        Application.DoEvents()
        Dim frmPagos As torrotia.frmFacturadorPagos = torrotia.My.MyProject.Forms.frmFacturadorPagos
        frmPagos.btnGuardar.PerformClick()
        Application.DoEvents()
        frmPagos.Close()
    End Sub

    Private Shared Function fcnComprobantesEmitidos(ByVal oNombre As String) As torrotia.frmComprobantesEmitidos
        Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
        oMdi.btnComprobantesEmitidos.PerformClick()
        Application.DoEvents()
        Dim frm As torrotia.frmComprobantesEmitidos = torrotia.My.MyProject.Forms.frmComprobantesEmitidos
        ' The search runs on the customer name, or on an empty text when the caller narrows the
        ' list by another field afterwards.
        frm.txtBuscar.oTextBox.Text = oNombre
        frm.txtBuscar.oButton.PerformClick()
        Application.DoEvents()
        Return frm
    End Function

#End Region

    <Fact>
    Public Sub Facturador_FacturaConDosConceptosYPago_AutorizadaGuardadaEImpresa()
        Using oDialogos As New cseResponderDialogos
            Dim frm As torrotia.frmFacturador = fcnFacturador()
            pdmEmitir(frm)

            ' An empty list means the issue went through with no error or notice.
            Assert.Empty(oDialogos.Mensajes)
            ' Number 1 (the service had none), with a 14-digit code, the customer and the totals.
            Dim oId As Integer = CInt(fcnEscalar("SELECT ID_COMPROBANTEEMITIDO FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0 AND NRO_COMPROBANTE = 1 AND NOMBRE = @p1 AND IMP_NETO = 2641 AND IMP_ALICUOTA = 441", oIdFactura, MARCA & " CLIENTE"))
            Assert.Matches("^\d{14}$", CStr(fcnEscalar("SELECT AFIP_CAE FROM COMPROBANTESEMITIDOS WHERE ID_COMPROBANTEEMITIDO = @p0", oId)))
            ' One detail row per concept and one rate row per rate used; both concepts have
            ' different rates, so there are two of each.
            Assert.Equal(2, CInt(fcnEscalar("SELECT COUNT(*) FROM COMPROBANTESDETALLES WHERE ID_COMPROBANTEEMITIDO = @p0", oId)))
            Assert.Equal(2, CInt(fcnEscalar("SELECT COUNT(*) FROM COMPROBANTESALICUOTAS WHERE ID_COMPROBANTEEMITIDO = @p0", oId)))
            ' The whole 2641 is recorded as a single payment of type 1.
            Assert.Equal(2641D, CDec(fcnEscalar("SELECT IMPORTE FROM COMPROBANTESFORMASPAGOS WHERE ID_COMPROBANTEEMITIDO = @p0 AND ID_TIPOFORMAPAGO = 1", oId)))
            ' The type's last issued number moves from 0 to 1.
            Assert.Equal(1, CInt(fcnEscalar("SELECT NRO_ULTIMOEMITIDO FROM TIPOSCOMPROBANTES WHERE ID_TIPOCOMPROBANTE = @p0", oIdFactura)))

            ' Printed with the type's template, and the invoicer is ready for the next voucher.
            Dim frmReporte As torrotia.frmReporteBase = fcnReporte("rptFacturaB.rdlc")
            Assert.NotNull(frmReporte)
            ' The print carries both detail lines, and the empty invoicer grid shows it was reset
            ' for the next voucher.
            Assert.Equal(2, fcnFilas(frmReporte, "comprobantesdetalles"))
            Assert.Equal(0, frm.dgComprobantesDetalles.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub Facturador_ImportesQueNoSuman_RechazadoConElMotivoDelServicio()
        Using oDialogos As New cseResponderDialogos
            Dim frm As torrotia.frmFacturador = fcnFacturador()
            ' A line whose total with VAT is not its net plus its VAT.
            Dim oLinea As DataRow = frm.dsFormFacturador.Tables("COMPROBANTESDETALLES").Rows(0)
            ' Adding 10 to one line's total with VAT and recomputing the totals makes the amounts
            ' sent to the service fail to add up.
            oLinea("IMP_NETOCONIVAXCANTIDAD") = CDec(oLinea("IMP_NETOCONIVAXCANTIDAD")) + 10D
            frm.pdmImportesTotales()
            pdmEmitir(frm)

            ' The error shown must include "10048", the code returned by the service.
            Assert.Contains(oDialogos.Mensajes, Function(m) m.Contains("10048"))
            ' Nothing is saved and the last number stays 0, so a rejected voucher uses up no
            ' number.
            Assert.Equal(0, CInt(fcnEscalar("SELECT COUNT(*) FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0", oIdFactura)))
            Assert.Equal(0, CInt(fcnEscalar("SELECT NRO_ULTIMOEMITIDO FROM TIPOSCOMPROBANTES WHERE ID_TIPOCOMPROBANTE = @p0", oIdFactura)))
        End Using
    End Sub

    <Fact>
    Public Sub ComprobantesEmitidos_ListaVerificaReimprimeYAnula()
        Using oDialogos As New cseResponderDialogos
            pdmEmitir(fcnFacturador())
            Dim oCae As String = CStr(fcnEscalar("SELECT AFIP_CAE FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0", oIdFactura))
            ' The first print is closed so that fcnReporte later finds the reprint and not the
            ' original.
            For Each f As torrotia.frmReporteBase In Application.OpenForms.OfType(Of torrotia.frmReporteBase).ToList
                f.Close()
            Next

            Dim frm As torrotia.frmComprobantesEmitidos = fcnComprobantesEmitidos(MARCA & " CLIENTE")
            Assert.Equal(1, frm.dgBase.RowCount)
            ' The listed row shows the authorization code stored when the voucher was issued.
            Assert.Equal(oCae, frm.dgBase.CurrentRow.Cells("AFIP_CAE").Value.ToString)

            ' Verificar en AFIP: the service answers with the voucher and its code.
            Dim oRespuesta As String = frm.fcnSFCmpConsulta()
            Assert.Contains("<CodAutorizacion>" & oCae & "</CodAutorizacion>", oRespuesta)

            ' The reprint is run from the edit tab, after switching to it.
            frm.tabResultado.SelectedTab = frm.tbEdicion
            Application.DoEvents()
            frm.reimprimir.PerformClick()
            Application.DoEvents()
            Assert.Equal(2, fcnFilas(fcnReporte("rptFacturaB.rdlc"), "comprobantesdetalles"))

            ' Anular: the point of sale of the credit note is chosen in frmFacturadorInicio.
            frm.btnEliminar.PerformClick()
            Application.DoEvents()
            Dim frmInicio As torrotia.frmFacturadorInicio = torrotia.My.MyProject.Forms.frmFacturadorInicio
            frmInicio.boxPuestos.SelectedValue = PUESTO
            frmInicio.btnIniciarSesion.PerformClick()
            Application.DoEvents()

            ' The invoice becomes inactive, and ID_COMPROBANTECANCELA points to the credit note.
            ' The note is number 1 of its type, carries the same 2641 and has its own 14-digit
            ' code.
            Assert.Equal("N", CStr(fcnEscalar("SELECT ACTIVO FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0", oIdFactura)))
            Dim oIdNota As Integer = CInt(fcnEscalar("SELECT ID_COMPROBANTECANCELA FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0", oIdFactura))
            Assert.Equal(oIdNotaCredito, CInt(fcnEscalar("SELECT ID_TIPOCOMPROBANTE FROM COMPROBANTESEMITIDOS WHERE ID_COMPROBANTEEMITIDO = @p0 AND NRO_COMPROBANTE = 1 AND IMP_NETO = 2641", oIdNota)))
            Assert.Matches("^\d{14}$", CStr(fcnEscalar("SELECT AFIP_CAE FROM COMPROBANTESEMITIDOS WHERE ID_COMPROBANTEEMITIDO = @p0", oIdNota)))
            Assert.NotNull(fcnReporte("rptNotaCreditoB.rdlc"))
            Assert.Equal("Cambios guardados", oDialogos.Mensajes.Last)
        End Using
    End Sub

    <Fact>
    Public Sub ComprobantesEmitidos_AnulaUnaFacturaSinCliente()
        Using oDialogos As New cseResponderDialogos
            Dim frmFacturador As torrotia.frmFacturador = fcnFacturador()
            ' Value 0 leaves the invoice without a customer, so it is stored with a null name and
            ' a null document.
            frmFacturador.boxPersonas.SelectedValue = 0
            pdmEmitir(frmFacturador)
            Dim oIdFacturaEmitida As Integer = CInt(fcnEscalar("SELECT ID_COMPROBANTEEMITIDO FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0 AND NOMBRE IS NULL AND NRODOCUMENTO IS NULL", oIdFactura))
            For Each f As torrotia.frmReporteBase In Application.OpenForms.OfType(Of torrotia.frmReporteBase).ToList
                f.Close()
            Next

            ' Listed by its number, then annulled: the credit note is authorized without a customer.
            Dim frm As torrotia.frmComprobantesEmitidos = fcnComprobantesEmitidos("")
            frm.txtBuscar.CodigoABuscar = "NRO_COMPROBANTE"
            frm.txtBuscar.oTextBox.Text = "1"
            frm.pdmCargarDatos()
            Application.DoEvents()
            ' Other vouchers numbered 1 may be listed, so the row is picked by the id of this
            ' invoice.
            pdmSeleccionar(frm.dgBase, "ID_COMPROBANTEEMITIDO", oIdFacturaEmitida)
            Application.DoEvents()
            frm.btnEliminar.PerformClick()
            Application.DoEvents()
            Dim frmInicio As torrotia.frmFacturadorInicio = torrotia.My.MyProject.Forms.frmFacturadorInicio
            frmInicio.boxPuestos.SelectedValue = PUESTO
            frmInicio.btnIniciarSesion.PerformClick()
            Application.DoEvents()

            Assert.Equal("N", CStr(fcnEscalar("SELECT ACTIVO FROM COMPROBANTESEMITIDOS WHERE ID_COMPROBANTEEMITIDO = @p0", oIdFacturaEmitida)))
            Dim oIdNota As Integer = CInt(fcnEscalar("SELECT ID_COMPROBANTECANCELA FROM COMPROBANTESEMITIDOS WHERE ID_COMPROBANTEEMITIDO = @p0", oIdFacturaEmitida))
            Assert.Matches("^\d{14}$", CStr(fcnEscalar("SELECT AFIP_CAE FROM COMPROBANTESEMITIDOS WHERE ID_COMPROBANTEEMITIDO = @p0 AND ID_TIPOCOMPROBANTE = @p1", oIdNota, oIdNotaCredito)))
            Assert.Equal("Cambios guardados", oDialogos.Mensajes.Last)
        End Using
    End Sub

    <Fact>
    Public Sub CtasCtes_CuentaNuevaSuCuotaSeCobraConRecibo()
        Using oDialogos As New cseResponderDialogos
            Dim oMdi As torrotia.mdiPrincipal = fcnMdi()

            ' Ctas. Ctes. › Administración: the customer's account, with its settlement.
            oMdi.btnCtasCtesAdministracion.PerformClick()
            Application.DoEvents()
            Dim frmCuentas As torrotia.frmCtasCtes = torrotia.My.MyProject.Forms.frmCtasCtes
            frmCuentas.txtBuscar.oTextBox.Text = MARCA
            frmCuentas.txtBuscar.oButton.PerformClick()
            ' The customer has no account yet, so the search by prefix finds nothing.
            Assert.Equal(0, frmCuentas.dgBase.RowCount)
            frmCuentas.btnAgregar.PerformClick()
            Application.DoEvents()
            pdmElegir(frmCuentas.boxPersonas, MARCA & " CLIENTE")
            frmCuentas.numImpLimite.Value = 5000D
            frmCuentas.chkActivo.Checked = True
            frmCuentas.btnGuardar.PerformClick()
            Application.DoEvents()
            Assert.Equal(1, frmCuentas.dgBase.RowCount)
            ' The account is looked up by customer, limit 5000 and active flag. Its settlement is
            ' read right after, so saving the account must also have created one.
            Dim oIdCuenta As Integer = CInt(fcnEscalar("SELECT ID_CUENTACORRIENTE FROM CUENTASCORRIENTES WHERE ID_PERSONA = @p0 AND IMP_LIMITE = 5000 AND ACTIVO = 'S'", oIdPersona))
            Dim oIdLiquidacion As Integer = CInt(fcnEscalar("SELECT ID_LIQUIDACION FROM LIQUIDACIONES WHERE ID_CUENTACORRIENTE = @p0", oIdCuenta))

            ' An invoice charged to the account: one instalment of 1210 (what the invoicing writes for
            ' a current-account payment).
            Dim oIdComprobante As Integer = fcnInsertar("INSERT INTO COMPROBANTESEMITIDOS (ID_TIPOCOMPROBANTE, NRO_COMPROBANTE, ID_PUESTO, FECHA_EMISION, ACTIVO, NOMBRE, IMP_BRUTO, IMP_ALICUOTA, IMP_NETO) " &
                                                        "VALUES (@p0, 1, @p1, NOW(), 'S', @p2, 1000, 210, 1210)", oIdFactura, PUESTO, MARCA & " CLIENTE")
            fcnEscalar("INSERT INTO COMPROBANTESFORMASPAGOS (ID_COMPROBANTEEMITIDO, ID_TIPOFORMAPAGO, IMPORTE, IMP_SALDO, ID_CUENTACORRIENTE, ID_LIQUIDACION, NRO_CUOTA, FECHA_VENCIMIENTO, AUD_FEC_MODIF) " &
                     "VALUES (@p0, 2, 1210, 1210, @p1, @p2, 1, NOW(), NOW())", oIdComprobante, oIdCuenta, oIdLiquidacion)
            ' The settlement amount and balance are made to match the single instalment.
            fcnEscalar("UPDATE LIQUIDACIONES SET IMPORTE = 1210, IMP_SALDO = 1210 WHERE ID_LIQUIDACION = @p0", oIdLiquidacion)

            ' Ctas. Ctes. › Liquidaciones: the settlement, its instalment, Cobrar.
            oMdi.btnCtasCtesLiquidaciones.PerformClick()
            Application.DoEvents()
            Dim frm As torrotia.frmCtasCtesLiquidaciones = torrotia.My.MyProject.Forms.frmCtasCtesLiquidaciones
            frm.txtBuscar.oTextBox.Text = MARCA
            frm.txtBuscar.oButton.PerformClick()
            Application.DoEvents()
            Assert.Equal(1, frm.dgBase.RowCount)
            frm.btnEditar.PerformClick()
            Application.DoEvents()
            ' The settlement lists that one invoice; it is selected so Cobrar collects it.
            Assert.Equal(1, frm.dgComprobantesAfectados.RowCount)
            frm.dgComprobantesAfectados.Rows(0).Selected = True
            frm.btnCobrar.PerformClick()
            Application.DoEvents()

            Dim frmCobrar As torrotia.frmCtasCtesLiquidaciones_acobrar = torrotia.My.MyProject.Forms.frmCtasCtesLiquidaciones_acobrar
            ' The point of sale and receipt type are picked by their visible text in the collect
            ' screen.
            pdmElegir(frmCobrar.boxPuestos, MARCA & " CAJA")
            pdmElegir(frmCobrar.boxTiposComprobantes, MARCA & " RECIBO")
            frmCobrar.btnGuardar.PerformClick()
            Application.DoEvents()

            Assert.Equal("Cambios guardados", oDialogos.Mensajes.Last)
            ' The payment and the settlement both drop to a balance of 0. A receipt numbered 1 for
            ' 1210 records 1210 cancelled against the invoice, and its print has one payment row.
            Assert.Equal(0D, CDec(fcnEscalar("SELECT IMP_SALDO FROM COMPROBANTESFORMASPAGOS WHERE ID_COMPROBANTEEMITIDO = @p0", oIdComprobante)))
            Assert.Equal(0D, CDec(fcnEscalar("SELECT IMP_SALDO FROM LIQUIDACIONES WHERE ID_LIQUIDACION = @p0", oIdLiquidacion)))
            Dim oIdReciboEmitido As Integer = CInt(fcnEscalar("SELECT ID_COMPROBANTEEMITIDO FROM COMPROBANTESEMITIDOS WHERE ID_TIPOCOMPROBANTE = @p0 AND NRO_COMPROBANTE = 1 AND IMP_NETO = 1210", oIdRecibo))
            Assert.Equal(1210D, CDec(fcnEscalar("SELECT IMP_CANCELADO FROM COMPROBANTESRECIBOSDETALLES WHERE ID_COMPROBANTEEMITIDO = @p0 AND ID_COMPROBANTECANCELADO = @p1", oIdReciboEmitido, oIdComprobante)))
            Assert.Equal(1, fcnFilas(fcnReporte("rptReciboCtaCte.rdlc"), "comprobantesformaspagos"))
            ' Back on the list, with the settled balance.
            Assert.Same(frm.tbResultado, frm.tabResultado.SelectedTab)
            Assert.Equal(0D, CDec(frm.dgBase.CurrentRow.Cells("IMP_SALDO").Value))
        End Using
    End Sub

    <Fact>
    Public Sub Reportes_ComprobantesSubdiarioIvaYEstadoDeCuenta()
        Using oDialogos As New cseResponderDialogos
            Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
            ' An account with limit 0 for the customer, followed by an invoice numbered 7 for 1210
            ' with one 21 % rate row (210 on 1000) and one account payment.
            Dim oIdCuenta As Integer = fcnInsertar("INSERT INTO CUENTASCORRIENTES (ID_PERSONA, IMP_LIMITE, POR_ADICIONAL, ACTIVO, AUD_FEC_MODIF) VALUES (@p0, 0, 0, 'S', NOW())", oIdPersona)
            Dim oIdComprobante As Integer = fcnInsertar("INSERT INTO COMPROBANTESEMITIDOS (ID_TIPOCOMPROBANTE, NRO_COMPROBANTE, ID_PUESTO, FECHA_EMISION, ACTIVO, NOMBRE, IMP_BRUTO, IMP_ALICUOTA, IMP_NETO) " &
                                                        "VALUES (@p0, 7, @p1, NOW(), 'S', @p2, 1000, 210, 1210)", oIdFactura, PUESTO, MARCA & " CLIENTE")
            fcnEscalar("INSERT INTO COMPROBANTESALICUOTAS (ID_COMPROBANTEEMITIDO, ID_TIPOALICUOTA, POR_ALICUOTA, IMP_ALICUOTA, IMP_NETO) VALUES (@p0, 5, 21, 210, 1000)", oIdComprobante)
            fcnEscalar("INSERT INTO COMPROBANTESFORMASPAGOS (ID_COMPROBANTEEMITIDO, ID_TIPOFORMAPAGO, IMPORTE, IMP_SALDO, ID_CUENTACORRIENTE, NRO_CUOTA) VALUES (@p0, 2, 1210, 1210, @p1, 1)", oIdComprobante, oIdCuenta)

            ' Reportes › Administración: issued vouchers, then the VAT sub-ledger, for today.
            For Each oReporte As String() In {New String() {"chkComprobantesEmitidos", "rptComprobantesEmitidos.rdlc"},
                                              New String() {"chkSubdiarioIVA", "rptSubdiarioIVA_Detallado.rdlc"}}
                oMdi.btnRFAdministracion.PerformClick()
                Application.DoEvents()
                Dim frmFiltros As torrotia.frmComprobantesEmitidosFiltros = torrotia.My.MyProject.Forms.frmComprobantesEmitidosFiltros
                frmFiltros.dateFechaInicio.Value = Today
                frmFiltros.dateFechaFin.Value = Today
                ' The radio button is found by name, searching child controls recursively.
                CType(frmFiltros.Controls.Find(oReporte(0), True)(0), RadioButton).Checked = True
                frmFiltros.btnAceptar.PerformClick()
                Application.DoEvents()
                Dim frmReporte As torrotia.frmReporteBase = torrotia.My.MyProject.Forms.frmReporteBase
                Assert.True(frmReporte.Visible)
                Assert.EndsWith(oReporte(1), frmReporte.rpGeneral.LocalReport.ReportPath)
                Dim dt As DataTable = CType(frmReporte.rpGeneral.LocalReport.DataSources(0).Value, DataTable)
                ' The first data source must hold exactly one row for this voucher, matched by its
                ' id and number 7.
                Assert.Single(dt.Select("ID_COMPROBANTEEMITIDO = " & oIdComprobante & " AND NRO_COMPROBANTE = 7"))
                frmReporte.Close()
                Application.DoEvents()
            Next

            ' Ctas. Ctes. › Administración › Reporte: the detailed statement of the accounts listed.
            oMdi.btnCtasCtesAdministracion.PerformClick()
            Application.DoEvents()
            Dim frmCuentas As torrotia.frmCtasCtes = torrotia.My.MyProject.Forms.frmCtasCtes
            frmCuentas.txtBuscar.oTextBox.Text = MARCA
            frmCuentas.txtBuscar.oButton.PerformClick()
            Application.DoEvents()
            frmCuentas.btnReporte.PerformClick()
            Application.DoEvents()
            Dim frmCtasFiltros As torrotia.frmCtasCtesFiltros = torrotia.My.MyProject.Forms.frmCtasCtesFiltros
            ' The filter screen receives the ids of the listed accounts; with one account listed,
            ' that is its id as text.
            Assert.Equal(oIdCuenta.ToString, frmCtasFiltros.oCuentasCorrientesABuscar)
            frmCtasFiltros.dateFechaInicio.Value = Today
            frmCtasFiltros.dateFechaFin.Value = Today
            frmCtasFiltros.btnAceptar.PerformClick()
            Application.DoEvents()
            Dim frmEstado As torrotia.frmReporteBase = fcnReporte("rptEstadodetalladoCtasCtes.rdlc")
            ' The detailed statement shows one payment row, and no dialog came up during the whole
            ' test.
            Assert.Equal(1, fcnFilas(frmEstado, "comprobantesformaspagos"))
            Assert.Empty(oDialogos.Mensajes)
        End Using
    End Sub

End Class
