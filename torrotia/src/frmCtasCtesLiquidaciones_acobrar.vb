' Lets the user issue a current-account receipt for the liquidation payment rows chosen for
' collection, and shows their total. On load it fills the point-of-sale combo and, for the chosen
' point of sale, the receipt types it may issue. Saving reads the receipt type and the person,
' then inside one transaction inserts the receipt header, one detail and one balance update per
' row, the liquidation's new balance, a payment row and the next issued number. It commits only
' when the liquidation update matched the parent form's current row. Option Compare Text makes the
' string tests below case-insensitive.
Option Compare Text
Imports NetComponentes.NetFunciones
Imports NetComponentes.NetBDAdaptador.NetDataSet
Imports NetComponentes
Public Class frmCtasCtesLiquidaciones_acobrar

    Inherits frmVALVONIABase
#Region "Funciones y Clases"
    Dim objParametros As New cseParametros
    Dim objFacturador As New cseFacturador
    Dim objConceptos As New cseConceptos
    Dim objFunciones As New NetFunciones
    Dim objCtasCtesLiquidaciones As New cseCtasCtesLiquidaciones
    Dim objImpresion As New cseImpresion

    ''' <summary>
    ''' Query builder shared by the save and both lookup helpers; each helper replaces it, so the
    ''' save creates its own again before it starts writing.
    ''' </summary>
    Dim NetBDStr As NetBDStr
    ''' <summary>
    ''' One adapter for the whole form, configured in New. Each method connects and closes around
    ''' its own work, so the lookups finish before the save opens its transaction.
    ''' </summary>
    Dim NetBDAdaptador As New NetBDAdaptador

    Dim oExpresion As String                                            'Expresion de busqueda para cuando se refresca
    ''' <summary>
    ''' Only read and bound here: Load binds its COMPROBANTESFORMASPAGOS table, and pdmEditar hands
    ''' its rows to the edit form. Being Protected Friend, other code in the assembly can fill or
    ''' change it.
    ''' </summary>
    Protected Friend odsLiquidaciones As New DataSet                         'Dataset que contiene los datos de las liquidaciones

    Dim oRowTipoComprobante As DataRow                               'Fila que contendra los datos del recibo que cancela
    Dim oRowPersona As DataRow
    Dim dsPersonas As dsPersonas
    Dim dsComprobantes As dsComprobantes
    ''' <summary>
    ''' Set during a save to the last issued number plus one. It becomes the new receipt's
    ''' NRO_COMPROBANTE and the value written back to TIPOSCOMPROBANTES.
    ''' </summary>
    Dim oNroComprobante As Double = Nothing
    Dim oNroItem As Integer = Nothing                 '  datos que contendra el 
    Dim oNroCuit As String                             '  recibo que cancela
    Dim oLastInsert As Integer
    ''' <summary>
    ''' Takes ID_LIQUIDACION from each detail row in turn. The last row's value is the one used by
    ''' the liquidation update and by printing.
    ''' </summary>
    Dim oId_Liquidacion As Integer = Nothing
    ''' <summary>
    ''' Rows matched by the liquidation update; the commit or rollback decision rests only on this
    ''' count.
    ''' </summary>
    Dim oFilasAfectadas As Long
    Dim oImp_Acobrar As Decimal = Nothing

    ''' <summary>
    ''' Field initializer, so this reads the first PROPIETARIO_BSQ row when the form instance is
    ''' created. It is only passed on to receipt printing.
    ''' </summary>
    Dim oRowPropietario As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)
#End Region

    ''' <summary>
    ''' Binds the grid to the shared dataset, shows the total, loads the point-of-sale combo and its
    ''' receipt types, hides the second tab and applies column captions.
    ''' </summary>
    Private Sub frmCtasCtesLiquidaciones_acobrar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Text = "Ctas. Ctes. Cobrar / "
        dgComprobantesAfectadosaCobrar.DataSource = odsLiquidaciones.Tables("COMPROBANTESFORMASPAGOS")

        ' Runs after binding so the label totals the rows now in the grid.
        pdmTotal()

        NetBDAdaptador.pdmConectar()
        ' Opens the connection only for the combo load and closes it at once; later steps
        ' reconnect on their own.
        objParametros.pdmCargarCombo(boxPuestos, objFacturador.fcnCargarPuestos(NetBDAdaptador).Tables("PUESTOS_BSQ"), "descripcion", "id_puesto")
        NetBDAdaptador.BDAdaptador.pdmCerrar()
        ' The receipt types of the point of sale shown first: Mono raises no SelectedValueChanged when
        ' ValueMember is set, so the combo would stay empty while that point of sale stays chosen.
        boxPuestos_SelectedValueChanged(boxPuestos, EventArgs.Empty)

        ' Removes the second tab page, so only the first tab is shown.
        TabVALVONIA.TabPages.Remove(tabFicha2)
        objCtasCtesLiquidaciones.pdmColumnasNombres(Me)

    End Sub
    ''' <summary>
    ''' Writes the IMP_ACOBRAR total of the grid rows into the label. Other forms in the assembly
    ''' can call it to refresh the label after they change the rows.
    ''' </summary>
    Protected Friend Sub pdmTotal()
        lblTotal.Text = "A cobrar: " & objCtasCtesLiquidaciones.fcnTotal_IMP_ACOBRAR(dgComprobantesAfectadosaCobrar)
    End Sub
    ''' <summary>
    ''' The adapter gets its connection string and Access type before Load or any handler can
    ''' connect.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetBDAdaptador.Identificador.Access
    End Sub

    Private Sub boxPuestos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxPuestos.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Reloads the receipt types each time the point of sale changes. Only types matching the
    ''' current-account receipt identifier are loaded.
    ''' </summary>
    Private Sub boxPuestos_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxPuestos.SelectedValueChanged
        Try
            ' SelectedValue can be empty or non-numeric while nothing is chosen; the guard skips
            ' the query then instead of failing in CInt.
            If IsNumeric(boxPuestos.SelectedValue) Then
                NetBDAdaptador.pdmConectar()
                objParametros.pdmCargarCombo(boxTiposComprobantes, objFacturador.fcnCargarComprobantesxPuestoParaFacturar(NetBDAdaptador, CInt(boxPuestos.SelectedValue), cseFacturador.Identificador.ReciboCTaCte), "descripcion", "id_tipocomprobante")
                NetBDAdaptador.BDAdaptador.pdmCerrar()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Picks the icon for the "imagencomprobantes" column per row. Image 16 is used when the
    ''' balance differs from the amount to collect, and image 17 when they match. For example,
    ''' IMP_SALDO 500 with IMP_ACOBRAR 200 gives 16, and 500 with 500 gives 17.
    ''' </summary>
    Private Sub dgComprobantesAfectadosaCobrar_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgComprobantesAfectadosaCobrar.CellFormatting
        With dgComprobantesAfectadosaCobrar
            If .Columns.Item(e.ColumnIndex).Name = "imagencomprobantes" Then
                If CDec(.Rows(e.RowIndex).Cells("IMP_SALDO").Value) <> CDec(.Rows(e.RowIndex).Cells("IMP_ACOBRAR").Value) Then
                    e.Value = fcnImagenGrilla(16)
                Else
                    e.Value = fcnImagenGrilla(17)
                End If
            End If
        End With
    End Sub

    Private Sub dgComprobantesAfectadosaCobrar_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgComprobantesAfectadosaCobrar.CellValidating

    End Sub

    Private Sub editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editar.Click
        pdmEditar()
    End Sub
    ''' <summary>
    ''' Opens the edit form on the dataset row behind the grid's current row. oInsertaFila is False
    ''' because an existing row is edited. The form is shown non-modally, so this method returns at
    ''' once.
    ''' </summary>
    Sub pdmEditar()
        oExpresion = Nothing
        Try
            ' An empty grid does nothing. If no dataset row matches the ID, First throws, and the
            ' catch shows the error.
            If dgComprobantesAfectadosaCobrar.RowCount > 0 Then
                frmCtasCtesLiquidaciones_acobrar_edicion.oInsertaFila = False
                ' CInt makes the filter a plain integer comparison, e.g. "ID_COMPROBANTEFORMAPAGO
                ' = 37".
                oExpresion = "ID_COMPROBANTEFORMAPAGO = " & CInt(dgComprobantesAfectadosaCobrar.CurrentRow.Cells("ID_COMPROBANTEFORMAPAGO").Value)
                frmCtasCtesLiquidaciones_acobrar_edicion.row = odsLiquidaciones.Tables("COMPROBANTESFORMASPAGOS").Select(oExpresion).First
                frmCtasCtesLiquidaciones_acobrar_edicion.Show()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Stops at the required-field check. Otherwise it saves with the chosen receipt type and point
    ''' of sale and the person on the parent form's current row.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        If NetFunciones.fcnRequeridoYVacio(Me) Then
            frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
        Else
            fcnGuardoComprobante(boxTiposComprobantes.SelectedValue, boxPuestos.SelectedValue, frmCtasCtesLiquidaciones.dgBase.CurrentRow.Cells("ID_PERSONA").Value, odsLiquidaciones, NetLog)
        End If

    End Sub

    ''' <summary>
    ''' Returns True after commit, printing and closing. Returns False when the receipt type is
    ''' missing, when the liquidation update matches no row (rolled back), or on any exception
    ''' (rolled back and shown).
    ''' </summary>
    Protected Friend Function fcnGuardoComprobante(ByVal oId_TipoComprobante As Integer, _
                                       ByVal oId_Puesto As Integer, _
                                       ByVal oId_Persona As Integer, _
                                       ByVal odsLiquidaciones As System.Data.DataSet, _
                                       ByVal oNetLog As NetComponentes.NetLog) As Boolean

        Try
            ' Reset so a repeated save does not add onto the previous total.
            oImp_Acobrar = Nothing
            dsComprobantes = New dsComprobantes
            ' Loads every receipt type into a fresh typed dataset, then picks the chosen one. When
            ' none matches, nothing has been written and the method returns False.
            pdmBuscarDatosdelTipodeComprobante(dsComprobantes)
            oRowTipoComprobante = dsComprobantes.Tables("TIPOSCOMPROBANTES").Select("ID_TIPOCOMPROBANTE = " & oId_TipoComprobante).FirstOrDefault
            If oRowTipoComprobante Is Nothing Then
                frmDialogo.Mostrar("Torrotia - Facturación", "Atención..!", "No se pudo recuperar el tipo de comprobante que anula.", "No se pudo recuperar el tipo de comprobante que anula.", frmDialogo.Identificador.iError)
                Return False
            Else
                oNroComprobante = CInt(oRowTipoComprobante("NRO_ULTIMOEMITIDO"))
                oNroComprobante += 1
            End If

            ' With a person ID of 0 or less, the person query is skipped and no name or address
            ' fields are set on the header.
            If oId_Persona > 0 Then
                dsPersonas = New dsPersonas
                pdmBuscarDatosdelaPersona(dsPersonas, oId_Persona)
                ' If the query returns no row, Rows(0) throws and the catch reports it.
                oRowPersona = dsPersonas.Tables("PERSONAS").Rows(0)
            End If

            ' Sums the amounts to collect; e.g. rows of 200 and 350 give 550. That total is
            ' written as both IMP_BRUTO and IMP_NETO, with zero discount and tax.
            For Each oRowItem As DataRow In odsLiquidaciones.Tables("COMPROBANTESFORMASPAGOS").Rows
                oImp_Acobrar += CDec(oRowItem.Item("IMP_ACOBRAR"))
            Next

            NetBDStr = New NetBDStr

            ' The transaction starts only after both lookups, because they open and close the
            ' connection themselves.
            NetBDAdaptador.pdmConectar()
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_TIPOCOMPROBANTE", oId_TipoComprobante)
            NetBDStr.pdmBDSetValue("NRO_COMPROBANTE", oNroComprobante)
            NetBDStr.pdmBDSetValue("ID_PUESTO", oId_Puesto)
            NetBDStr.pdmBDSetValue("FECHA_EMISION", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("ACTIVO", "S")

            If oId_Persona > 0 Then
                NetBDStr.pdmBDSetValue("NOMBRE", oRowPersona.Item("NOMBRE"))
                NetBDStr.pdmBDSetValue("DIRECCION", oRowPersona.Item("DIRECCION"))
                NetBDStr.pdmBDSetValue("CODIGOPOSTAL", oRowPersona.Item("CODIGOPOSTAL"))
                NetBDStr.pdmBDSetValue("LOCALIDAD", oRowPersona.Item("LOCALIDAD"))
                NetBDStr.pdmBDSetValue("CIUDAD", oRowPersona.Item("CIUDAD"))
                NetBDStr.pdmBDSetValue("ID_PROVINCIA", oRowPersona.Item("ID_PROVINCIA"))
                NetBDStr.pdmBDSetValue("ID_TIPODOCUMENTO", oRowPersona.Item("ID_TIPODOCUMENTO"))
                NetBDStr.pdmBDSetValue("NRODOCUMENTO", oRowPersona.Item("NRODOCUMENTO"))
                NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE", oRowPersona.Item("ID_TIPORESPONSABLE"))
            End If

            NetBDStr.pdmBDSetValue("IMP_BRUTO", oImp_Acobrar)
            NetBDStr.pdmBDSetValue("POR_DESCUENTO", 0)
            NetBDStr.pdmBDSetValue("IMP_DESCUENTO", 0)
            NetBDStr.pdmBDSetValue("IMP_ALICUOTA", 0)
            NetBDStr.pdmBDSetValue("IMP_NETO", oImp_Acobrar)

            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

            ' The header goes in first, and its new ID is read back at once so every detail and
            ' payment row can point to it.
            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESEMITIDOS"), NetBDStr)
            oLastInsert = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("COMPROBANTESEMITIDOS"), NetBDStr))

            'Insertar Detalles
            oNroItem = 0
            ' One detail per collected row, numbered from 1. Each also updates that row's own
            ' balance in COMPROBANTESFORMASPAGOS.
            For Each oRowItem As DataRow In odsLiquidaciones.Tables("COMPROBANTESFORMASPAGOS").Rows
                oNroItem += 1
                '------------------------------NetBDStr.pdmBDSetValue-Inicio de insert
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                NetBDStr.pdmBDSetValue("ID_COMPROBANTECANCELADO", oRowItem("ID_COMPROBANTEEMITIDO"))
                NetBDStr.pdmBDSetValue("TIPOCOMPROBANTECANCELADO", oRowItem("DESCRIPCION"))
                NetBDStr.pdmBDSetValue("NRO_COMPROBANTECANCELADO", oRowItem("NRO_COMPROBANTE"))
                NetBDStr.pdmBDSetValue("NRO_ITEM", oNroItem)
                NetBDStr.pdmBDSetValue("IMPORTE", oRowItem("IMPORTE"))
                NetBDStr.pdmBDSetValue("IMP_CANCELADO", oRowItem("IMP_ACOBRAR"))

                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESRECIBOSDETALLES"), NetBDStr)

                ' New row balance = IMP_SALDO + IMP_ACOBRAR × COE_CTACTE of the receipt type. E.g.
                ' 500 + 200 × -1 = 300.
                Dim vImp_Saldo_Nuevo As Decimal = CDec(oRowItem("IMP_SALDO")) + (CDec(oRowItem("IMP_ACOBRAR")) * CInt(oRowTipoComprobante("COE_CTACTE")))
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("IMP_SALDO", vImp_Saldo_Nuevo)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetWhere("ID_COMPROBANTEFORMAPAGO", " = ", oRowItem("ID_COMPROBANTEFORMAPAGO"))
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("COMPROBANTESFORMASPAGOS"), NetBDStr)

                oId_Liquidacion = CInt(oRowItem("ID_LIQUIDACION"))

                '--------------------------NetBDStr.pdmBDSetValue-Fin de insert
            Next


            'Actualizar el saldo de la liquidacion
            Dim vImp_Saldo As Decimal = objCtasCtesLiquidaciones.fcnTotal_IMP_SALDO(frmCtasCtesLiquidaciones.dgComprobantesAfectados) + (oImp_Acobrar * CInt(oRowTipoComprobante("COE_CTACTE")))

            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("IMP_SALDO", vImp_Saldo)
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
            NetBDStr.pdmBDSetWhere("ID_LIQUIDACION", " = ", oId_Liquidacion)
            ' Also matches the AUD_FEC_MODIF shown on the parent form. If the liquidation was
            ' modified after it was loaded, no row matches and the save rolls back below.
            NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", frmCtasCtesLiquidaciones.dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
            oFilasAfectadas = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("LIQUIDACIONES"), NetBDStr)

            'Insertar la formapago
            NetBDStr.fcnLimpiarListas()
            ' A single payment row for the whole receipt, with payment type 1, the full amount and
            ' a balance of 0.
            NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
            NetBDStr.pdmBDSetValue("ID_TIPOFORMAPAGO", 1)
            NetBDStr.pdmBDSetValue("IMPORTE", oImp_Acobrar)
            NetBDStr.pdmBDSetValue("IMP_SALDO", 0)
            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESFORMASPAGOS"), NetBDStr)

            NetBDStr.fcnLimpiarListas()
            ' Advances the receipt type's last issued number to the one just used, so the next
            ' receipt gets the following number.
            NetBDStr.pdmBDSetValue("NRO_ULTIMOEMITIDO", oNroComprobante)
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetWhere("ID_TIPOCOMPROBANTE", " = ", oId_TipoComprobante)
            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("TIPOSCOMPROBANTES"), NetBDStr)

            ' All inserts and updates stay pending until here. Only the liquidation update's count
            ' is checked before commit.
            If oFilasAfectadas > 0 Then
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                frmDialogo.Mostrar("Cambios guardados", "Cambios guardados", "Cambios guardados", "Cambios guardados", frmDialogo.Identificador.iInformacion)
            Else
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
                Return False
            End If

            ' Printing runs after the commit, and only for types marked "S"; under Option Compare
            ' Text "s" also matches. It receives the owner row, the person row, the collected
            ' total and the type's letter, legend and template.
            If oRowTipoComprobante("IMPRIME").ToString = "S" Then
                objImpresion.pdmImprimirReciboCtaCte(odsLiquidaciones, _
                                           oRowPropietario, _
                                           oRowPersona, _
                                           oId_Liquidacion, _
                                           oRowTipoComprobante("LETRA").ToString, _
                                           oId_Puesto.ToString, _
                                           oLastInsert.ToString, _
                                           oImp_Acobrar, _
                                           "Original", _
                                           oRowTipoComprobante("LEYENDAADICIONAL").ToString, _
                                           oRowTipoComprobante("ARCHIVO_PLANTILLA").ToString)
            End If

            ' Lets the parent form run its save and reload, so it shows the new balances, then
            ' closes this form.
            frmCtasCtesLiquidaciones.pdmEjecutarGuardar()
            frmCtasCtesLiquidaciones.pdmCargarDatos()
            Me.Close()
            Return True
        Catch ex As Exception
            ' Rolls back whatever the transaction holds, shows the error and returns False. The
            ' Finally closes the connection on every path.
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
            Return False
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Function

    ''' <summary>
    ''' Fills the typed TIPOSCOMPROBANTES table with every receipt type, with no filter. The type
    ''' and point-of-sale descriptions are joined in as TIPO and PUESTO.
    ''' </summary>
    Sub pdmBuscarDatosdelTipodeComprobante(ByVal odsComprobantes As dsComprobantes)
        Try
            NetBDAdaptador.pdmConectar()
            NetBDStr = New NetBDStr

            '------------------------------NetBDStr.pdmBDSetValue-Inicio del Select
            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.DESCRIPCION")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.COE_CAJA")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.COE_CTACTE")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.CAN_COPIAS")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.LETRA")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.PLAZO_ANULACION")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ACTIVO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.IMP_MAXIMO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.IMPRIME")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.NRO_ULTIMOEMITIDO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE_ANULA")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.SUBDIARIO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ARCHIVO_PLANTILLA")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.AFIP_VALIDA")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.AUD_FEC_MODIF")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_PUESTO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.FECHA_VENCIMIENTO")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_AFIPTIPOCOMPROBANTE")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.LEYENDAADICIONAL")
            NetBDStr.pdmBDSetValue("TIPOS.DESCRIPCION AS TIPO")
            NetBDStr.pdmBDSetValue("PUESTOS.DESCRIPCION AS PUESTO")

            ' The join-key, joined-table and join-on lists line up by order: ID_TIPO joins TIPOS
            ' to TIPOSCOMPROBANTES, and ID_PUESTO joins PUESTOS to TIPOSCOMPROBANTES.
            NetBDStr.pdmBDSetJoin("ID_TIPO")
            NetBDStr.pdmBDSetJoin("ID_PUESTO")

            NetBDStr.pdmBDSetTablasJoin("TIPOS")
            NetBDStr.pdmBDSetTablasJoin("PUESTOS")

            NetBDStr.pdmBDSetTablasOn("TIPOSCOMPROBANTES")
            NetBDStr.pdmBDSetTablasOn("TIPOSCOMPROBANTES")

            ' Cleared first so a repeated call replaces the rows instead of adding them again.
            odsComprobantes.Tables("TIPOSCOMPROBANTES").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("TIPOSCOMPROBANTES"), NetBDStr, odsComprobantes.Tables("TIPOSCOMPROBANTES"))
            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            ' Rethrows with the full exception text, so the caller's catch shows it; no
            ' transaction is open yet when the save calls this.
            Throw New Exception(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Loads one person by ID into the typed PERSONAS table, joining personal data, work data,
    ''' province, responsibility type and document type. The save uses only the name, address,
    ''' province, document and responsibility columns.
    ''' </summary>
    Sub pdmBuscarDatosdelaPersona(ByVal odsPersonas As dsPersonas, ByVal oId_Persona As Integer)
        Try
            NetBDAdaptador.pdmConectar()
            NetBDStr = New NetBDStr

            '------------------------------NetBDStr.pdmBDSetValue-Inicio del Select
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            NetBDStr.pdmBDSetValue("PERSONAS.ES_CLIENTE")
            NetBDStr.pdmBDSetValue("PERSONAS.AUD_FEC_MODIF")
            'Datos Personales
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.DIRECCION")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.CODIGOPOSTAL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.LOCALIDAD")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.CIUDAD")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PROVINCIA")
            NetBDStr.pdmBDSetValue("PROVINCIAS.DESCRIPCION AS PROVINCIA")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONOADICIONAL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.FAX")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.MAIL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.FECHANACIMIENTO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PAIS")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_TIPODOCUMENTO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NRODOCUMENTO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_ESTADOCIVIL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREPADRE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREMADRE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRECONYUGE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.SEXO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.TIPOPERSONA")
            'Datos Laborales
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_PROFESION")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_RELACIONLABORAL")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_TIPORESPONSABLE")
            NetBDStr.pdmBDSetValue("TIPOSRESPONSABLES.DESCRIPCION AS TIPORESPONSABLE")
            NetBDStr.pdmBDSetValue("TIPOSDOCUMENTOS.DESCRIPCION AS TIPODOCUMENTO")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.EMPRESA")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.MATRICULA_PROFESIONAL")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.CUIT AS LABORALCUIT ")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.INGRESOSBRUTOS AS LABORALINGRESOSBRUTOS")

            ' Lists line up by order: ID_PERSONA joins DATOSPERSONALES and then DATOSLABORALES to
            ' PERSONAS; ID_PROVINCIA joins PROVINCIAS and ID_TIPODOCUMENTO joins TIPOSDOCUMENTOS
            ' to DATOSPERSONALES; ID_TIPORESPONSABLE joins TIPOSRESPONSABLES to DATOSLABORALES.
            NetBDStr.pdmBDSetJoin("ID_PERSONA")
            NetBDStr.pdmBDSetJoin("ID_PERSONA")
            NetBDStr.pdmBDSetJoin("ID_PROVINCIA")
            NetBDStr.pdmBDSetJoin("ID_TIPORESPONSABLE")
            NetBDStr.pdmBDSetJoin("ID_TIPODOCUMENTO")

            NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            NetBDStr.pdmBDSetTablasJoin("DATOSLABORALES")
            NetBDStr.pdmBDSetTablasJoin("PROVINCIAS")
            NetBDStr.pdmBDSetTablasJoin("TIPOSRESPONSABLES")
            NetBDStr.pdmBDSetTablasJoin("TIPOSDOCUMENTOS")

            NetBDStr.pdmBDSetTablasOn("PERSONAS")
            NetBDStr.pdmBDSetTablasOn("PERSONAS")
            NetBDStr.pdmBDSetTablasOn("DATOSPERSONALES")
            NetBDStr.pdmBDSetTablasOn("DATOSLABORALES")
            NetBDStr.pdmBDSetTablasOn("DATOSPERSONALES")

            NetBDStr.pdmBDSetWhere("PERSONAS.ID_PERSONA", "=", oId_Persona)

            ' Cleared before the select, so Rows(0) in the save is the person just queried.
            odsPersonas.Tables("PERSONAS").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), NetBDStr, odsPersonas.Tables("PERSONAS"))
            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Double-clicking the grid opens the same edit form as the edit button.
    ''' </summary>
    Private Sub dgComprobantesAfectadosaCobrar_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgComprobantesAfectadosaCobrar.MouseDoubleClick
        pdmEditar()
    End Sub

    Private Sub dgComprobantesAfectadosaCobrar_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComprobantesAfectadosaCobrar.CellContentClick

    End Sub
End Class
