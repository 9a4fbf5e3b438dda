' Voids the voucher selected in the grid by issuing a new counter-voucher of the type named in its
' ID_TIPOCOMPROBANTE_ANULA column, rather than deleting any row. Control runs through local
' checks, a confirmation dialog, a database check for an existing cancellation link, and then
' numbering. When the cancelling type has AFIP_VALIDA = "S", the number and CAE come from the AFIP
' wsfev1 web service; otherwise the next internal number is used. Inside one database transaction
' the code copies the header, details, VAT rates and payment forms under the new id, adjusts
' liquidations, advances the type's counter and marks the original inactive, then prints and
' reloads the grid. Option Compare Text makes every = comparison of strings in this file
' case-insensitive, so for example "n" also matches "N".
Option Compare Text

Imports FEAFIPLib

Partial Public Class frmComprobantesEmitidos
    Inherits frmABM

#Region "IABM"

    ''' <summary>
    ''' Implements the IAbm delete action as a void-by-counter-voucher. Every refusal shows a dialog
    ''' and leaves with Exit Sub, and the Finally block at the end still runs on those exits. The
    ''' form-level fields reset below are shared with the printing call at the end, so the order of
    ''' steps matters.
    ''' </summary>
    Public Sub pdmEliminar() Implements IAbm.pdmEliminar

        '
        Dim oFechaEmisionFormateada As String = Format(Now, "yyyyMMdd")
        '
        oNroComprobante = 0
        ' These fields are form-level and reused between runs, so they are cleared here. Without
        ' this reset, a non-AFIP counter-voucher would store and print the CAE, expiry and barcode
        ' left over from an earlier AFIP run, because only the AFIP branch assigns them.
        oAfipCAE = Nothing
        oAfipFechaVencimiento = Nothing
        oAfipCodigoBarras = Nothing
        ' Stays 0 unless the original voucher has a non-empty NOMBRE. The value is passed to the
        ' printer together with objDatosPersonales.
        oSeDetectoPosibleDatosDelCliente = 0
        '
        ' Instanciamos los objetos de la facturacion.
        '
        objImportesTotales = New cseImportesTotales
        ' A fresh instance is needed because the customer fields are filled only when NOMBRE is
        ' present. A reused object could print the previous customer on an anonymous voucher.
        objDatosPersonales = New cseDatosPersonales
        objImpresion = New cseImpresion
        objFacturador = New cseFacturador
        objConceptos = New cseConceptos

        ' The outer Try covers the whole flow. Its Catch rolls back the transaction and its
        ' Finally closes the connection, so early exits placed after pdmConectar still release the
        ' connection.
        Try
            '
            ' Cargamos dataset de parametros
            '
            pdmListas()
            '
            ' Determino el tipo de comprobante para el cual se esta generando el comprobante a anular.
            '
            Dim oTipoComprobanteAnula As Integer = If(Me.dgBase.CurrentRow().Cells("ID_TIPOCOMPROBANTE_ANULA").Value Is System.DBNull.Value, 0, CInt(Me.dgBase.CurrentRow().Cells("ID_TIPOCOMPROBANTE_ANULA").Value))
            '
            oRowTipoComprobante = Me.dsComprobantes.Tables("TIPOSCOMPROBANTES").Select("ID_TIPOCOMPROBANTE = " & oTipoComprobanteAnula).FirstOrDefault
            ' A DBNull in ID_TIPOCOMPROBANTE_ANULA has already been turned into 0 on the line
            ' above, so the select then looks for type 0. When no TIPOSCOMPROBANTES row matches,
            ' the method stops here before anything is read from the database.
            If oRowTipoComprobante Is Nothing Then
                frmDialogo.Mostrar("Torrotia - Facturación", _
                                   "Atención..!", _
                                    "No se pudo recuperar el tipo de comprobante que anula.", _
                                    "No se pudo recuperar el tipo de comprobante que anula.", _
                                    frmDialogo.Identificador.iError)
                ' No connection has been opened yet at this point, but the Finally block still
                ' calls pdmCerrar.
                Exit Sub
            End If
            '
            ' Verificar que el comprobante no se encuentre anulado.
            '
            If Me.dgBase.CurrentRow().Cells("ACTIVO").Value.ToString = "N" Then
                ' ACTIVO = "N" is the same flag this method writes on the original voucher near
                ' the end, so a voucher cannot be voided twice through this path.
                frmDialogo.Mostrar("Torrotia - Facturación", _
                                       "Atención..!", _
                                        "El comprobante ya fue cancelado.", _
                                        "El comprobante ya fue cancelado.", _
                                        frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            '
            ' Me fijo si es que se puede cancelar el comprobante
            ' en funcion del plazo de anulacion establecido.
            '
            Dim oDiasTranscurridos As Integer = CInt(DateDiff(DateInterval.Day, CDate(Me.dgBase.CurrentRow().Cells("FECHA_EMISION").Value), Now))
            ' DateDiff with DateInterval.Day counts calendar-day boundaries, not full 24-hour
            ' spans: a voucher emitted at 23:00 counts as 1 day old at 01:00 the next day. The
            ' check is strictly greater, so with PLAZO_ANULACION = 30 a voucher 30 days old is
            ' still accepted and one 31 days old is refused.
            If oDiasTranscurridos > CInt(Me.dgBase.CurrentRow().Cells("PLAZO_ANULACION").Value) Then
                frmDialogo.Mostrar("Torrotia - Facturación", _
                                       "Atención..!", _
                                        "Se excedio el plazo de anulación.", _
                                        "Se excedio el plazo de anulación.", _
                                        frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            '
            ' Verificar que el comprobante no este parcialmente cancelado.
            '
            Dim ocdRows As DataRow
            ' Scans the detail rows loaded for the selected voucher. A single inactive item means
            ' part of it was already cancelled, and a total void is then refused. An empty detail
            ' table passes this check.
            For Each ocdRows In dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES").Rows
                '
                If ocdRows("ACTIVO").ToString = "N" Then
                    frmDialogo.Mostrar("Torrotia - Facturación", _
                                           "Atención..!", _
                                            "El comprobante se encuentra parcialmente cancelado.", _
                                            "No puede realizar una cancelación total porque el comprobante se encuentra parcialmente cancelado.", _
                                            frmDialogo.Identificador.iInformacion)
                    Exit Sub
                End If
                '
            Next
            '
            ' Si cumple con el plazo de anulacion, se le consulta al usuario si 
            ' realmente quiere cancelar el comprobante.
            '
            If frmDialogo.Mostrar("Torrotia - Espere..!", _
                                            "Esta Seguro?", _
                                            "El cambio no podrá deshacerse.", _
                                            "Reconcideré su desición antes de presionar Aceptar", _
                                            frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                '
                NetBDAdaptador.pdmConectar()
                '
                ' Recupero los importes totales
                '
                objImportesTotales = objFacturador.fcnTotales(dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES"))
                '
                ' Recupero los datos del comprador porque si se produce un error cuando limpio el afecho
                ' necesito restaurar los datos que tenia.
                '
                If Not Me.dgBase.CurrentRow().Cells("NOMBRE").Value.ToString = "" Then
                    '
                    ' Si encontro los datos del comprador...
                    '
                    oSeDetectoPosibleDatosDelCliente = 1
                    '
                    Dim oRowTipoResponsable As DataRow = dsFormParametros.Tables("tiposresponsables_bsq").Select("ID_TIPORESPONSABLE = " & objParametros. _
                                                          fcnConvertirInt32(Me.dgBase.CurrentRow().Cells("ID_TIPORESPONSABLE").Value)).FirstOrDefault
                    ' Each lookup converts the grid id with fcnConvertirInt32 and takes the first
                    ' match. When nothing matches, the description on objDatosPersonales is simply
                    ' left unset, which does not stop the process.
                    If Not oRowTipoResponsable Is Nothing Then
                        objDatosPersonales.TipoResponsable = oRowTipoResponsable("DESCRIPCION").ToString
                    End If
                    '
                    Dim oRowTipoDocumento As DataRow = dsFormParametros.Tables("tiposdocumentos").Select("ID_TIPODOCUMENTO = " & objParametros. _
                                                        fcnConvertirInt32(Me.dgBase.CurrentRow().Cells("ID_TIPODOCUMENTO").Value)).FirstOrDefault
                    If Not oRowTipoDocumento Is Nothing Then
                        objDatosPersonales.TipoDocumento = oRowTipoDocumento("DESCRIPCION").ToString
                    End If
                    '
                    Dim oRowProvincia As DataRow = dsFormParametros.Tables("provincias").Select("ID_PROVINCIA = " & objParametros. _
                                                    fcnConvertirInt32(Me.dgBase.CurrentRow().Cells("ID_PROVINCIA").Value)).FirstOrDefault
                    If Not oRowProvincia Is Nothing Then
                        objDatosPersonales.Provincia = oRowProvincia("DESCRIPCION").ToString
                    End If
                    '
                    ' Guardo los Datos del Comprador
                    '
                    objDatosPersonales.Nombre = Me.dgBase.CurrentRow().Cells("NOMBRE").Value.ToString
                    ' The buyer's data is copied from the grid row into objDatosPersonales. The
                    ' same cells are written again into the new header below, under the same
                    ' non-empty NOMBRE condition, so the printed and stored customer agree.
                    objDatosPersonales.Direccion = Me.dgBase.CurrentRow().Cells("DIRECCION").Value.ToString
                    objDatosPersonales.CodigoPostal = Me.dgBase.CurrentRow().Cells("CODIGOPOSTAL").Value.ToString
                    objDatosPersonales.Id_TipoDocumento = CInt(Me.dgBase.CurrentRow().Cells("ID_TIPODOCUMENTO").Value)
                    objDatosPersonales.NroDocumento = Me.dgBase.CurrentRow().Cells("NRODOCUMENTO").Value.ToString
                    objDatosPersonales.Localidad = Me.dgBase.CurrentRow().Cells("LOCALIDAD").Value.ToString
                    objDatosPersonales.Ciudad = Me.dgBase.CurrentRow().Cells("CIUDAD").Value.ToString
                    objDatosPersonales.Id_Provincia = objParametros.fcnConvertirInt32(Me.dgBase.CurrentRow().Cells("ID_PROVINCIA").Value)
                    objDatosPersonales.Id_TipoResponsable = objParametros.fcnConvertirInt32(Me.dgBase.CurrentRow().Cells("ID_TIPORESPONSABLE").Value)

                End If

                '
                ' Primeramente verifico si ya no existe uno que anula al que se va a cancelar.
                '
                NetBDStr.fcnLimpiarListas()
                ' The builder is cleared and then given one value column and one where clause. The
                ' scalar result is a voucher whose ID_COMPROBANTECANCELA points at the selected
                ' voucher. That is the link this method writes on a voided original, so a result
                ' means the selected voucher is itself a cancellation.
                NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO")
                NetBDStr.pdmBDSetWhere("ID_COMPROBANTECANCELA", " = ", CInt(Me.dgBase.CurrentRow().Cells("ID_COMPROBANTEEMITIDO").Value))
                oID_ComprobanteCancela = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectSql("COMPROBANTESEMITIDOS"), NetBDStr))
                ' Only a positive id blocks the process. A result that converts to 0 lets it
                ' continue.
                If oID_ComprobanteCancela > 0 Then
                    frmDialogo.Mostrar("Torrotia - Facturación", _
                                           "Atención..!", _
                                            "No se puede Anular el comprobante.", _
                                            "El comprobante que intenta Anular esta anulando a otro comprobante.", _
                                            frmDialogo.Identificador.iPregunta)
                    ' At this point the connection is open but no transaction has started, so
                    ' leaving here only needs the pdmCerrar in Finally.
                    Exit Sub
                End If
                '
                '
                '
                If oRowTipoComprobante("AFIP_VALIDA").ToString = "S" Then
                    '
                    ' Si el tipo de comprobante es valido para AFIP, obtengo el CAE y se lo cargo en el objeto.
                    '
                    Try
                        ' The Then branch is empty on purpose: only the negative case acts. It
                        ' throws into the inner Catch, which reports the error and leaves.
                        If NetFunciones.fcnVerificarConexionRed() Then
                        Else
                            Throw New Exception("No se detecto conexión de red.")
                        End If
                        '
                        ' Si el comprobante a cancelar no posee CAE, por lo tanto no se puede realizar
                        ' un cancelación a traves de AFIP.
                        '
                        If Me.dgBase.CurrentRow().Cells("AFIP_CAE").Value.ToString = "" Then
                            frmDialogo.Mostrar("Torrotia - Facturación", _
                                                  "Atención..!", _
                                                   "El comprobante no posee CAE.", _
                                                   "El comprobante que intenta Anular por AFIP no posee CAE, por lo tanto no se puede realizar esta operación.", _
                                                   frmDialogo.Identificador.iPregunta)
                            ' This exit happens inside the inner Try and before the transaction
                            ' starts, so the database holds nothing to undo.
                            Exit Sub

                        End If
                        '
                        Dim oRowAfipWebService As DataRow = Nothing
                        ' A new dsAfip is created so the web-service parameter table holds only
                        ' what pdmBuscarAfipWebService loads now. Rows(0) on the next lines takes
                        ' the first row; if the table is empty it throws, and the inner Catch
                        ' reports it.
                        Me.dsAfip = New dsAfip
                        '
                        ' Me traigo los datos generales del webservices de la AFIP
                        '
                        objFacturadorPagos.pdmBuscarAfipWebService(Me.dsAfip)
                        oRowAfipWebService = Me.dsAfip.Tables("AFIPWEBSERVICE").Rows(0)
                        '
                        ' Recupero las URL de los webservices para el acceso
                        '
                        oAfipURLWSAA = oRowAfipWebService("URLWSAA").ToString
                        ' URLWSAA is the authentication endpoint passed to login. URLWSWW is the
                        ' invoicing endpoint assigned to the wsfev1 object.
                        oAfipURLWSWW = oRowAfipWebService("URLWSWW").ToString
                        '
                        ' Instancio el WebService de AFIP.
                        oAfipWsfev1 = New wsfev1Class
                        '
                        ' Cargo el CUIT del propietario y la URL del webservice.
                        '
                        oAfipWsfev1.CUIT = oRowPropietario("CUIT")
                        ' The CUIT comes from oRowPropietario and the URL from the parameter row.
                        ' Both must be set before login and the voucher calls that follow.
                        oAfipWsfev1.URL = oAfipURLWSWW
                        '
                        ' Debemos autenticarnos a AFIP.
                        '
                        If oAfipWsfev1.login(VAR_PATH_AFIP & oRowAfipWebService("ARCHIVO_CERTIFICADO").ToString, _
                                             VAR_PATH_AFIP & oRowAfipWebService("ARCHIVO_CLAVEPRIVADA").ToString, _
                                             oAfipURLWSAA) Then
                            '
                            ' Intentamos recuperar el ultimo numero de factura en AFIP. 
                            ' Esto lo hacemos para verificar que el numero de factura a utilizar sea incremental. 
                            ' Debido a las reglas de afip.
                            '
                            If Not oAfipWsfev1.RecuperaLastCMP(oId_Puesto, _
                                                           oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE"), _
                                                           oNroComprobante) Then
                                ' RecuperaLastCMP fills oNroComprobante by reference with AFIP's
                                ' last number for this point of sale and type. On failure, the
                                ' library's ErrorDesc becomes the message shown by the inner
                                ' Catch.
                                Throw New Exception(oAfipWsfev1.ErrorDesc)
                            End If
                            '
                            ' Hacemos una validacion de que el ultimo numero de afip sea igual al ultimo
                            ' numero emitido en nuestro sistema.
                            If oNroComprobante <> CInt(oRowTipoComprobante("NRO_ULTIMOEMITIDO")) Then
                                ' Guards the rule that numbers must follow each other. If AFIP
                                ' reports 120 and NRO_ULTIMOEMITIDO is 120, the new voucher
                                ' becomes 121. If the local counter says 119, the process stops
                                ' here before any database write. After Reset, AgregaFactura sends
                                ' the totals from objImportesTotales, the same values stored in
                                ' the header later, and sends 0 as the document number when
                                ' NRODOCUMENTO is empty.
                                Throw New Exception("El número de comprobante del tipo de comprobante no se condice " & _
                                                    "con el último emitido en Afip Nº:  " & oNroComprobante)
                            End If
                            '
                            ' El numero de factura se obtiene del ultimo numero emitido en AFIP mas uno.
                            '
                            oNroComprobante += 1
                            '
                            ' Reseteamos los datos cargados para autorizar la factura.
                            '
                            oAfipWsfev1.Reset()
                            '
                            oAfipWsfev1.AgregaFactura(2, _
                                                      If(Me.dgBase.CurrentRow().Cells("ID_TIPODOCUMENTO").Value Is System.DBNull.Value, 0, CInt(Me.dgBase.CurrentRow().Cells("ID_TIPODOCUMENTO").Value)), _
                                                      If(Me.dgBase.CurrentRow().Cells("NRODOCUMENTO").Value.ToString = "", 0, CDbl(Me.dgBase.CurrentRow().Cells("NRODOCUMENTO").Value)), _
                                                      oNroComprobante, _
                                                      oNroComprobante, _
                                                      oFechaEmisionFormateada, _
                                                      objImportesTotales.imp_netoconiva, _
                                                      0, _
                                                      objImportesTotales.imp_neto, _
                                                      0, _
                                                      oFechaEmisionFormateada, _
                                                      oFechaEmisionFormateada, _
                                                      oFechaEmisionFormateada, _
                                                      "PES", _
                                                      1)
                            '
                            ' La AFIP incluye un array con informacion de alicuotas. No modificar
                            ' la inetgridad de los datos.
                            '
                            ' En este caso cargamos exactamente las alicuotas que se inprimen
                            ' en el comprobante desde el sistema.
                            For Each oRowAlicuota As DataRow In dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS").Rows
                                ' The VAT lines are added after AgregaFactura, so they attach to
                                ' the voucher just loaded. They come from the same
                                ' COMPROBANTESALICUOTAS rows that are inserted into the database
                                ' later, so the breakdown sent to AFIP matches what is stored and
                                ' printed.
                                oAfipWsfev1.AgregaIVA(oRowAlicuota("ID_TIPOALICUOTA"), _
                                                      oRowAlicuota("IMP_NETO"), _
                                                      oRowAlicuota("IMP_ALICUOTA"))
                            Next
                            '
                            ' Una vez que el "LOGIN" de AFIP fue exitoso, procedemos a pedir la autorizacion
                            ' de AFIP para la transaccion que tiene datos pasados por parametros puestos y tipo
                            ' de comprobante. Pasandole la referencia del objeto a setear.
                            '
                            If oAfipWsfev1.Autorizar(oId_Puesto, _
                                                     oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE")) Then
                                '
                                ' Si se obtuvo la autizacion de AFIP se recupera el resultado.
                                '
                                oAfipWsfev1.AutorizarRespuesta(0, _
                                                               oAfipCAE, _
                                                               oAfipFechaVencimiento, _
                                                               oAfipResultado, _
                                                               oAfipProceso)
                                '
                                If oAfipResultado = "A" Then
                                    '
                                    oAfipCodigoBarras = objFacturadorPagos.fcnGenerarAfipCodigoBarras _
                                                            (oRowPropietario("CUIT").ToString, _
                                                            oId_Puesto, _
                                                            oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE"), _
                                                            oAfipCAE, _
                                                            oAfipFechaVencimiento)

                                Else
                                    '
                                    ' Si no fue aprobada, elevamos una excepcion capturando
                                    ' las observaciones.
                                    '
                                    Throw New Exception(oAfipWsfev1.AutorizarRespuestaObs(0))
                                End If

                            Else
                                ' Reached when Autorizar itself fails. A request that AFIP
                                ' processes but does not approve, meaning a result other than "A",
                                ' throws the first observation in the branch above instead. Only
                                ' an "A" result leads to a barcode being generated from the CUIT,
                                ' point of sale, type, CAE and expiry.
                                Throw New Exception(oAfipWsfev1.ErrorDesc)
                            End If

                        Else
                            ' Reached when login with the certificate and private key files under
                            ' VAR_PATH_AFIP returns False.
                            Throw New Exception("No se pudo conectar con el Servidor de AFIP.")
                        End If
                        '
                        ' Capturo las excepciones que genere AFIP tantos la conexion
                        ' como problemas internos.
                    Catch ex As Exception
                        ' Catches every error raised in the AFIP branch and shows the full
                        ' exception text. The transaction only begins after this block, so there
                        ' is nothing to roll back here; the outer Catch is skipped and only
                        ' Finally runs.
                        frmDialogo.Mostrar("Error", "Error", ex.ToString, ex.ToString, frmDialogo.Identificador.iError)
                        Exit Sub
                    End Try
                Else
                    '
                    ' Utilizo el ultimo numero que manejamos internamente en el comprobante.
                    ' Debido a que se manejan otras formas de numeracion legales en la factura.
                    '
                    oNroComprobante = CInt(oRowTipoComprobante("NRO_ULTIMOEMITIDO")) + 1
                    '
                End If
                '
                ' Instanciamos los objetos que van a contener la informacion
                ' del comprobante a generar.
                '
                NetBDStr = New NetComponentes.NetBDStr
                ' The transaction begins only after all web-service calls have finished. Every
                ' insert and update from here until the commit succeeds together, or the outer
                ' Catch undoes them all.
                NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

                '
                '
                NetBDStr.fcnLimpiarListas()
                ' The new header takes the cancelling type from ID_TIPOCOMPROBANTE_ANULA and the
                ' number chosen above, from AFIP plus one or from the internal counter plus one.
                ' It is always created with ACTIVO = "S".
                NetBDStr.pdmBDSetValue("ID_TIPOCOMPROBANTE", Me.dgBase.CurrentRow().Cells("ID_TIPOCOMPROBANTE_ANULA").Value)
                NetBDStr.pdmBDSetValue("NRO_COMPROBANTE", oNroComprobante)
                NetBDStr.pdmBDSetValue("ID_PUESTO", oId_Puesto)
                NetBDStr.pdmBDSetValue("FECHA_EMISION", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("ACTIVO", "S")
                ' Uses the same non-empty NOMBRE test as the earlier customer block. When NOMBRE
                ' is empty, no customer columns are written at all.
                If Not Me.dgBase.CurrentRow().Cells("NOMBRE").Value.ToString = "" Then
                    '
                    NetBDStr.pdmBDSetValue("NOMBRE", Me.dgBase.CurrentRow().Cells("NOMBRE").Value)
                    NetBDStr.pdmBDSetValue("DIRECCION", Me.dgBase.CurrentRow().Cells("DIRECCION").Value)
                    NetBDStr.pdmBDSetValue("CODIGOPOSTAL", Me.dgBase.CurrentRow().Cells("CODIGOPOSTAL").Value)
                    NetBDStr.pdmBDSetValue("LOCALIDAD", Me.dgBase.CurrentRow().Cells("LOCALIDAD").Value)
                    NetBDStr.pdmBDSetValue("CIUDAD", Me.dgBase.CurrentRow().Cells("CIUDAD").Value)
                    NetBDStr.pdmBDSetValue("ID_PROVINCIA", Me.dgBase.CurrentRow().Cells("ID_PROVINCIA").Value)
                    NetBDStr.pdmBDSetValue("ID_TIPODOCUMENTO", Me.dgBase.CurrentRow().Cells("ID_TIPODOCUMENTO").Value)
                    NetBDStr.pdmBDSetValue("NRODOCUMENTO", Me.dgBase.CurrentRow().Cells("NRODOCUMENTO").Value)
                    NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE", Me.dgBase.CurrentRow().Cells("ID_TIPORESPONSABLE").Value)
                    
                End If

                ' Seteamos los valores
                oAfipFechaVencimientoFormateada = Mid(oAfipFechaVencimiento, 1, 4) & "/" & Mid(oAfipFechaVencimiento, 5, 2) & "/" & Mid(oAfipFechaVencimiento, 7, 2)
                ' For a non-AFIP type, the CAE and barcode hold the Nothing set at the start of
                ' the method, and the expiry is written as Nothing explicitly.
                NetBDStr.pdmBDSetValue("AFIP_CAE", oAfipCAE)
                NetBDStr.pdmBDSetValue("AFIP_FECHAVENCIMIENTO", If(oRowTipoComprobante("AFIP_VALIDA").ToString = "S", oAfipFechaVencimiento, Nothing))
                NetBDStr.pdmBDSetValue("AFIP_CODIGOBARRAS", oAfipCodigoBarras)
                ' All header amounts come from fcnTotales over the original voucher's detail rows,
                ' so the counter-voucher carries the same amounts as the one it voids.
                NetBDStr.pdmBDSetValue("IMP_BRUTO", objImportesTotales.imp_bruto)
                ' The discount percentage is derived rather than copied: a discount of 50 on a
                ' gross of 400 gives 50 / 400 * 100 = 12.5, which is then passed through fcnRound.
                Dim oPorcentajeDescuento As Decimal = objConceptos.fcnRound((objImportesTotales.imp_descuento / objImportesTotales.imp_bruto) * 100)
                NetBDStr.pdmBDSetValue("POR_DESCUENTO", oPorcentajeDescuento)
                NetBDStr.pdmBDSetValue("IMP_DESCUENTO", objImportesTotales.imp_descuento)
                NetBDStr.pdmBDSetValue("IMP_ALICUOTA", objImportesTotales.imp_alicuota)
                ' The IMP_NETO column receives the VAT-inclusive total imp_netoconiva, the same
                ' figure sent to AFIP as the voucher total.
                NetBDStr.pdmBDSetValue("IMP_NETO", objImportesTotales.imp_netoconiva)

                ' The creation and modification audit fields both get the current timestamp and
                ' the connected user, because the row is new.
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESEMITIDOS"), NetBDStr)
                '
                ' Me guardo el id del comprobante que acabo de crear.
                '
                oLastInsert = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("COMPROBANTESEMITIDOS"), NetBDStr))
                '
                ' Agrego los detalles de la factura
                '
                For Each oRowDetalle As DataRow In dsFormComprobantesEmitidos.Tables("COMPROBANTESDETALLES").Rows


                    ' The builder keeps its value and where lists between statements, so each
                    ' statement starts with fcnLimpiarListas. Without it, the previous statement's
                    ' columns would leak into this insert. Each detail is re-parented to
                    ' oLastInsert, the id read back after the header insert.
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                    NetBDStr.pdmBDSetValue("NRO_ITEM", oRowDetalle("NRO_ITEM"))
                    NetBDStr.pdmBDSetValue("ID_CONCEPTO", oRowDetalle("ID_CONCEPTO"))
                    NetBDStr.pdmBDSetValue("CANTIDAD", oRowDetalle("CANTIDAD"))
                    ' Copied details are always active, whatever their state on the original. The
                    ' partial-cancellation check above has already made sure every original detail
                    ' was active.
                    NetBDStr.pdmBDSetValue("ACTIVO", "S")
                    NetBDStr.pdmBDSetValue("IMP_UNITARIO", oRowDetalle("IMP_UNITARIO"))
                    NetBDStr.pdmBDSetValue("POR_DESCUENTO", oRowDetalle("POR_DESCUENTO"))
                    ' POR_ALICUOTA is a String column of dsComprobantesEmitidos (written with the current
                    ' culture, "10,50" in es-AR), so it goes back to the database as a number.
                    NetBDStr.pdmBDSetValue("POR_ALICUOTA", CDec(oRowDetalle("POR_ALICUOTA")))
                    ' The per-quantity amounts are copied as stored on the original rows and are
                    ' not recalculated.
                    NetBDStr.pdmBDSetValue("IMP_ALICUOTAXCANTIDAD", oRowDetalle("IMP_ALICUOTAXCANTIDAD"))
                    NetBDStr.pdmBDSetValue("IMP_DESCUENTOXCANTIDAD", oRowDetalle("IMP_DESCUENTOXCANTIDAD"))
                    NetBDStr.pdmBDSetValue("IMP_NETOXCANTIDAD", oRowDetalle("IMP_NETOXCANTIDAD"))
                    NetBDStr.pdmBDSetValue("IMP_NETOCONIVAXCANTIDAD", oRowDetalle("IMP_NETOCONIVAXCANTIDAD"))

                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESDETALLES"), NetBDStr)
                    '
                Next


                ' Agrego las alicuotas de la factura
                '
                For Each oRowAlicuota As DataRow In dsFormComprobantesEmitidos.Tables("COMPROBANTESALICUOTAS").Rows


                    ' One row per VAT rate of the original. These are the same rows that were
                    ' passed to AgregaIVA in the AFIP branch.
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                    NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA", oRowAlicuota("ID_TIPOALICUOTA"))
                    NetBDStr.pdmBDSetValue("POR_ALICUOTA", oRowAlicuota("POR_ALICUOTA"))
                    NetBDStr.pdmBDSetValue("IMP_ALICUOTA", oRowAlicuota("IMP_ALICUOTA"))
                    NetBDStr.pdmBDSetValue("IMP_NETO", oRowAlicuota("IMP_NETO"))
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESALICUOTAS"), NetBDStr)
                    '
                Next
                '
                ' Agrego las formas del pago del comprobante a generar
                ' asi mismo efectuo las transaccions por cada forma
                ' de pago.
                '
                For Each ocdRows2 As DataRow In dsFormComprobantesEmitidos.Tables("COMPROBANTESFORMASPAGOS").Rows

                    ' Each payment form is copied under the new header, keeping the original's
                    ' current-account and liquidation references.
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                    NetBDStr.pdmBDSetValue("ID_TIPOFORMAPAGO", ocdRows2("ID_TIPOFORMAPAGO"))
                    NetBDStr.pdmBDSetValue("IMPORTE", ocdRows2("IMPORTE"))
                    NetBDStr.pdmBDSetValue("IMP_SALDO", ocdRows2("IMP_SALDO"))
                    NetBDStr.pdmBDSetValue("ID_CUENTACORRIENTE", ocdRows2("ID_CUENTACORRIENTE"))
                    NetBDStr.pdmBDSetValue("ID_LIQUIDACION", ocdRows2("ID_LIQUIDACION"))
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESFORMASPAGOS"), NetBDStr)

                    ' Only payment forms with type id 2 also adjust a liquidation. All other types
                    ' insert just the payment row.
                    If CInt(ocdRows2("ID_TIPOFORMAPAGO")) = 2 Then

                        ' Reads the liquidation's current IMPORTE and IMP_SALDO inside the
                        ' transaction, so the update below is based on the stored values.
                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("ID_LIQUIDACION")
                        NetBDStr.pdmBDSetValue("IMPORTE")
                        NetBDStr.pdmBDSetValue("IMP_SALDO")
                        NetBDStr.pdmBDSetWhere("ID_LIQUIDACION", "=", ocdRows2("ID_LIQUIDACION"))
                        ' Clearing the search table first makes the FirstOrDefault below see only
                        ' the row returned by this query, not rows left from an earlier payment.
                        dsFormComprobantesEmitidos.Tables("LIQUIDACIONES_BSQ").Clear()
                        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("LIQUIDACIONES"), NetBDStr, dsFormComprobantesEmitidos.Tables("LIQUIDACIONES_BSQ"))
                        oRowLiquidaciones = dsFormComprobantesEmitidos.Tables("LIQUIDACIONES_BSQ").Select().FirstOrDefault
                        ' A missing liquidation throws into the outer Catch, which rolls back
                        ' every insert already made in this transaction.
                        If oRowLiquidaciones Is Nothing Then
                            Throw New Exception("No se pudo recuperar la Liquidación Nº: " & ocdRows2("ID_LIQUIDACION").ToString)
                        End If
                        '
                        ' Actualizo el saldo de la liquidacion
                        '
                        Dim oImporteLiquidacionActualizado As Decimal = CDec(oRowLiquidaciones("IMPORTE")) + _
                                                            (CDec(ocdRows2("IMPORTE")) * CInt(oRowTipoComprobante("COE_CTACTE")))
                        ' Both the amount and the balance shift by the payment times COE_CTACTE.
                        ' With IMPORTE 1000, IMP_SALDO 400, a payment of 150 and a coefficient of
                        ' -1, they become 850 and 250; with a coefficient of 1, they become 1150
                        ' and 550.
                        Dim oImpSaldoLiquidacionActualizado As Decimal = CDec(oRowLiquidaciones("IMP_SALDO")) + _
                                                            (CDec(ocdRows2("IMPORTE")) * CInt(oRowTipoComprobante("COE_CTACTE")))

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("IMPORTE", oImporteLiquidacionActualizado)
                        NetBDStr.pdmBDSetValue("IMP_SALDO", oImpSaldoLiquidacionActualizado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetWhere("ID_LIQUIDACION", " = ", ocdRows2("ID_LIQUIDACION"))
                        ' The update is keyed by the same liquidation id that was read above, and
                        ' it stamps only the modification audit fields.
                        NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("LIQUIDACIONES"), NetBDStr)

                    End If

                Next

                '
                NetBDStr.fcnLimpiarListas()
                ' Stores the number just used as the type's last emitted number. The next AFIP
                ' emission then passes the check comparing RecuperaLastCMP with NRO_ULTIMOEMITIDO,
                ' and the next non-AFIP emission uses this number plus one.
                NetBDStr.pdmBDSetValue("NRO_ULTIMOEMITIDO", oNroComprobante)
                NetBDStr.pdmBDSetWhere("ID_TIPOCOMPROBANTE", " = ", Me.dgBase.CurrentRow().Cells("ID_TIPOCOMPROBANTE_ANULA").Value)
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("TIPOSCOMPROBANTES"), NetBDStr)

                ' Marco el comprobante como anulado en nuestro sistema.
                '
                NetBDStr.fcnLimpiarListas()
                ' Writes the two markers the checks in this method read: ACTIVO = "N" stops a
                ' second void, and ID_COMPROBANTECANCELA links the original to the new voucher,
                ' which is what the cancellation-link query finds.
                NetBDStr.pdmBDSetValue("ID_COMPROBANTECANCELA", oLastInsert)
                NetBDStr.pdmBDSetValue("ACTIVO", "N")
                NetBDStr.pdmBDSetWhere("ID_COMPROBANTEEMITIDO", " = ", Me.dgBase.CurrentRow().Cells("ID_COMPROBANTEEMITIDO").Value)
                ' The original row is found by its own ID_COMPROBANTEEMITIDO from the grid. The
                ' commit follows, and printing and reloading the grid happen only after it.
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("COMPROBANTESEMITIDOS"), NetBDStr)
                '
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                '
                If oRowTipoComprobante("IMPRIME").ToString = "S" Then
                    '
                    objImpresion.pdmImprimirComprobante(dsFormComprobantesEmitidos, _
                                                    oRowTipoComprobante("ID_TIPO"), _
                                                    oRowTipoComprobante("TITULO").ToString, _
                                                    oRowTipoComprobante("LETRA").ToString, _
                                                    "Original", _
                                                    oRowTipoComprobante("AFIP_VALIDA").ToString, _
                                                    oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE").ToString, _
                                                    oRowTipoComprobante("LEYENDAADICIONAL").ToString, _
                                                    oRowTipoComprobante("ARCHIVO_PLANTILLA").ToString, _
                                                    oId_Puesto.ToString, _
                                                    oNroComprobante.ToString, _
                                                    oAfipCAE, _
                                                    oAfipFechaVencimiento, _
                                                    oAfipCodigoBarras, _
                                                    oSeDetectoPosibleDatosDelCliente, _
                                                    objDatosPersonales, _
                                                    objImportesTotales.imp_descuento.ToString, _
                                                    objImportesTotales.imp_neto.ToString, _
                                                    objImportesTotales.imp_alicuota.ToString, _
                                                    objImportesTotales.imp_netoconiva.ToString, _
                                                    objImportesTotales.imp_bruto.ToString, _
                                                     False _
                                                    )
                End If
                '
                ' Recargamos los datos de la grilla.
                pdmCargarDatos()
                '
                frmDialogo.Mostrar("Cambios guardados", _
                                   "Cambios guardados", _
                                   "Cambios guardados", _
                                   "Cambios guardados", _
                                   frmDialogo.Identificador.iInformacion)

            End If

        Catch ex As Exception
            '
            ' En el caso de que se interrumpa el proceso normal,
            ' cancelamos todas las transacciones realizadas para emitir
            ' el comprobante.
            '
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            ' Shows the full exception text after the rollback above. This Catch is reached by any
            ' error raised outside the inner AFIP Try.
            frmDialogo.Mostrar("Error", "Error", ex.ToString, ex.ToString, frmDialogo.Identificador.iError)
            Exit Sub
        Finally
            ' Runs on every exit, including success, each early Exit Sub and both error paths, so
            ' the connection opened by pdmConectar is always closed.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

#End Region

End Class
