Option Compare Text

''' <summary>
''' Invoicing at the point of sale chosen in frmFacturadorInicio: the customer and the voucher type are
''' chosen, the lines are taken from the active concepts (frmFacturadorConceptosEdicion sets quantity and
''' discount) and frmFacturadorPagos takes the payments, has the voucher authorized and prints it.
''' </summary>
Public Class frmFacturador

    Private objParametros As New cseParametros
    Private objFacturador As New cseFacturador
    Private objFacturadorConceptos As New cseFacturadorConceptos
    Private objConceptos As New cseConceptos
    Private objImportesTotales As cseImportesTotales
    Private NetBDStr As NetComponentes.NetBDStr

    ''' <summary>
    ''' Point of sale set by frmFacturadorInicio before the form is shown: its description and number.
    ''' </summary>
    Protected Friend oPuesto As String
    Protected Friend oId_Puesto As Integer

#Region "Constructor y Load"

    Public Sub New()
        InitializeComponent()
        ' Set after InitializeComponent, which leaves StringConexion as Nothing.
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
    End Sub

    Private Sub frmFacturador_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Facturador / " & oPuesto
        lblPuesto.Text = "Puesto: " & oId_Puesto & " - " & oPuesto
        Try
            NetBDAdaptador.pdmConectar()
            ' The empty choice (0) invoices without customer data, the way pdmLimpiarFacturador
            ' leaves the combo.
            objParametros.pdmCargarCombo(boxPersonas, objFacturador.fcnCargarPersonas(NetBDAdaptador).Tables("PERSONAS_BSQ"), "nombre", "id_persona", "(Sin cliente)")
            objParametros.pdmCargarCombo(boxTiposComprobantes, objFacturador.fcnCargarComprobantesxPuestoParaFacturar(NetBDAdaptador, oId_Puesto), "descripcion", "id_tipocomprobante")
            pdmCargarConceptos()
            NetBDAdaptador.BDAdaptador.pdmCerrar()

            dgComprobantesDetalles.DataSource = dsFormFacturador.Tables("COMPROBANTESDETALLES")
            objFacturador.pdmColumnas(dgComprobantesDetalles)
            pdmImportesTotales()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Loads the active concepts with their group, type and VAT rate into CONCEPTOS_BSQ (dgBase). The
    ''' adapter must be connected.
    ''' </summary>
    Private Sub pdmCargarConceptos()
        NetBDStr = New NetComponentes.NetBDStr
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_CONCEPTO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_GRUPOCONCEPTO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOCONCEPTO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOMONEDA")
        NetBDStr.pdmBDSetValue("CONCEPTOS.DESCRIPCION")
        NetBDStr.pdmBDSetValue("GRUPOSCONCEPTOS.DESCRIPCION AS GRUPO")
        NetBDStr.pdmBDSetValue("TIPOSCONCEPTOS.DESCRIPCION AS TIPO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.IMP_UNITARIO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ACTIVO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOUNIDAD")
        NetBDStr.pdmBDSetValue("CONCEPTOS.CANT_UNIDADES")
        NetBDStr.pdmBDSetValue("CONCEPTOS.USA_IMPORTECALCULADO")
        NetBDStr.pdmBDSetValue("CONCEPTOS.ID_TIPOALICUOTA")
        NetBDStr.pdmBDSetValue("TIPOSALICUOTAS.POR_ALICUOTA")
        NetBDStr.pdmBDSetValue("ROUND(CONCEPTOS.IMP_UNITARIO * (1 + TIPOSALICUOTAS.POR_ALICUOTA / 100), 2) AS IMP_UNITARIO_CONIVA")
        NetBDStr.pdmBDSetJoin("ID_GRUPOCONCEPTO")
        NetBDStr.pdmBDSetJoin("ID_TIPOCONCEPTO")
        NetBDStr.pdmBDSetJoin("ID_TIPOALICUOTA")
        NetBDStr.pdmBDSetTablasJoin("GRUPOSCONCEPTOS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSCONCEPTOS")
        NetBDStr.pdmBDSetTablasJoin("TIPOSALICUOTAS")
        NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
        NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
        NetBDStr.pdmBDSetTablasOn("CONCEPTOS")
        NetBDStr.pdmBDSetWhere("CONCEPTOS.ACTIVO", "=", "S")

        dsFormFacturador.Tables("CONCEPTOS_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("CONCEPTOS"), NetBDStr, dsFormFacturador.Tables("CONCEPTOS_BSQ"))
        dgBase.DataSource = dsFormFacturador.Tables("CONCEPTOS_BSQ")
        objFacturadorConceptos.pdmColumnasNombres(Me)
    End Sub

    ''' <summary>
    ''' Adds the concept selected in dgBase as a line of quantity 1 and opens it for editing. A concept
    ''' already on the voucher is opened instead of being added twice.
    ''' </summary>
    Protected Friend Sub pdmAgregarConcepto()
        Try
            If dgBase.CurrentRow Is Nothing Then Exit Sub
            Dim oConcepto As DataRow = CType(dgBase.CurrentRow.DataBoundItem, DataRowView).Row
            Dim rowTemp As DataRow = dsFormFacturador.Tables("COMPROBANTESDETALLES").Select("ID_EXPEDIENTE = 0 AND ID_CONCEPTO = " & CInt(oConcepto("ID_CONCEPTO"))).FirstOrDefault

            If rowTemp Is Nothing Then
                Dim objImportesxItem As New cseImportesxItem
                objImportesxItem.imp_unitario = objConceptos.fcnDevolverCero(CDec(IIf(IsDBNull(oConcepto("IMP_UNITARIO")), 0, oConcepto("IMP_UNITARIO"))))
                objImportesxItem.por_alicuota = CDec(IIf(IsDBNull(oConcepto("POR_ALICUOTA")), 0, oConcepto("POR_ALICUOTA")))
                objImportesxItem.Cantidad = 1
                objImportesxItem.imp_descuento = 0
                objImportesxItem.imp_neto = objImportesxItem.imp_unitario
                objImportesxItem.imp_netoporcantidad = objImportesxItem.imp_neto * objImportesxItem.Cantidad
                objImportesxItem.imp_descuentoxcantidad = 0
                objImportesxItem.imp_alicuotaxcantidad = (objImportesxItem.imp_netoporcantidad * objImportesxItem.por_alicuota) / 100
                objImportesxItem.imp_netoconivaxcantidad = objImportesxItem.imp_netoporcantidad + objImportesxItem.imp_alicuotaxcantidad

                rowTemp = dsFormFacturador.Tables("COMPROBANTESDETALLES").NewRow
                ' Lines taken from the concept list belong to no case file (0).
                rowTemp("ID_EXPEDIENTE") = 0
                rowTemp("ID_CONCEPTO") = oConcepto("ID_CONCEPTO")
                rowTemp("ID_GRUPOCONCEPTO") = oConcepto("ID_GRUPOCONCEPTO")
                rowTemp("ID_TIPOCONCEPTO") = oConcepto("ID_TIPOCONCEPTO")
                rowTemp("ID_TIPOMONEDA") = oConcepto("ID_TIPOMONEDA")
                rowTemp("ID_TIPOALICUOTA") = oConcepto("ID_TIPOALICUOTA")
                rowTemp("GRUPO") = oConcepto("GRUPO")
                rowTemp("TIPO") = oConcepto("TIPO")
                rowTemp("DESCRIPCION") = oConcepto("DESCRIPCION")
                rowTemp("IMP_UNITARIO") = objImportesxItem.imp_unitario
                rowTemp("CANTIDAD") = objImportesxItem.Cantidad
                rowTemp("POR_DESCUENTO") = 0
                rowTemp("IMP_DESCUENTO") = objImportesxItem.imp_descuento
                rowTemp("IMP_NETO") = objImportesxItem.imp_neto
                rowTemp("IMP_DESCUENTOXCANTIDAD") = objImportesxItem.imp_descuentoxcantidad
                rowTemp("IMP_NETOXCANTIDAD") = objImportesxItem.imp_netoporcantidad
                rowTemp("POR_ALICUOTA") = objImportesxItem.por_alicuota
                rowTemp("IMP_ALICUOTAXCANTIDAD") = objImportesxItem.imp_alicuotaxcantidad
                rowTemp("IMP_NETOCONIVAXCANTIDAD") = objImportesxItem.imp_netoconivaxcantidad
                dsFormFacturador.Tables("COMPROBANTESDETALLES").Rows.Add(rowTemp)
                dsFormFacturador.Tables("COMPROBANTESDETALLES").AcceptChanges()
                pdmImportesTotales()
            End If

            pdmEditarConcepto(rowTemp)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a line in frmFacturadorConceptosEdicion, whose Guardar writes it back and calls
    ''' pdmImportesTotales.
    ''' </summary>
    Private Sub pdmEditarConcepto(ByVal rowTemp As DataRow)
        frmFacturadorConceptosEdicion.oInsertaFila = False
        frmFacturadorConceptosEdicion.row = rowTemp
        frmFacturadorConceptosEdicion.Show()
    End Sub

    ''' <summary>
    ''' Shows the voucher totals of the lines; payments can be taken only when there is a line.
    ''' </summary>
    Protected Friend Sub pdmImportesTotales()
        objImportesTotales = objFacturador.fcnTotales(dsFormFacturador.Tables("COMPROBANTESDETALLES"))
        lblImpBruto.Text = "Subtotal: " & Format(objImportesTotales.imp_bruto, "0.00")
        lblImpDescuento.Text = "Descuentos: " & Format(objImportesTotales.imp_descuento, "0.00")
        lblImpAlicuota.Text = "IVA: " & Format(objImportesTotales.imp_alicuota, "0.00")
        lblImpTotal.Text = "Total: " & Format(objImportesTotales.imp_netoconiva, "0.00")
        btnPagos.Enabled = dsFormFacturador.Tables("COMPROBANTESDETALLES").Rows.Count > 0
    End Sub

#End Region

#Region "Eventos"

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        pdmAgregarConcepto()
    End Sub

    Private Sub dgBase_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBase.DoubleClick
        pdmAgregarConcepto()
    End Sub

    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditar.Click, dgComprobantesDetalles.DoubleClick
        If dgComprobantesDetalles.CurrentRow Is Nothing Then Exit Sub
        pdmEditarConcepto(CType(dgComprobantesDetalles.CurrentRow.DataBoundItem, DataRowView).Row)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            If dgComprobantesDetalles.CurrentRow Is Nothing Then Exit Sub
            CType(dgComprobantesDetalles.CurrentRow.DataBoundItem, DataRowView).Row.Delete()
            dsFormFacturador.Tables("COMPROBANTESDETALLES").AcceptChanges()
            pdmImportesTotales()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the voucher type, point of sale and customer to frmFacturadorPagos, which copies the lines
    ''' of dsFormFacturador when it loads.
    ''' </summary>
    Private Sub btnPagos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPagos.Click
        ' The voucher type is the one required field (fcnRequeridoYVacio does not reach the header panel).
        If boxTiposComprobantes.SelectedValue Is Nothing Then
            boxTiposComprobantes.BackColor = Color.Wheat
            frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe seleccionar el tipo de comprobante.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación.", frmDialogo.Identificador.iInformacion)
            Exit Sub
        End If
        frmFacturadorPagos.oId_TipoComprobante = CInt(boxTiposComprobantes.SelectedValue)
        frmFacturadorPagos.oId_Puesto = oId_Puesto
        frmFacturadorPagos.oId_Persona = objParametros.fcnConvertirInt32(boxPersonas.SelectedValue)
        frmFacturadorPagos.Show()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmFacturador_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hosted in a tab by mdiPrincipal.pdmAgregarTab: the tab goes with the form.
        If TypeOf Me.Tag Is TabPage Then
            mdiPrincipal.Tabs.TabPages.Remove(CType(Me.Tag, TabPage))
        End If
    End Sub

#End Region

End Class
