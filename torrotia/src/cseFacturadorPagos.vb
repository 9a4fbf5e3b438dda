' Records one sale as a comprobante (a billing document) and, when its type asks for it, gets it
' authorized by AFIP before saving. fcnGuardoComprobante drives the whole path: it reads the type
' and the customer, totals the lines and groups them by alícuota, talks to the AFIP service, and
' then writes the document, its lines, alícuotas and payments in one database transaction before
' printing. The helper lookups share the class's single NetBDAdaptador and reassign the NetBDStr
' field, so each must finish before the next one starts. The constructor has to run first, because
' it loads the comprobante types that fcnGuardoComprobante looks up.
Option Compare Text

Imports NetComponentes

''' <summary>
''' Each instance caches the comprobante types when it is built and keeps the AFIP results of its
''' last call in fields, so that later steps and printing can read them.
''' </summary>
Public Class cseFacturadorPagos

    Private NetBDStr As NetComponentes.NetBDStr
    Private NetBDAdaptador As New NetComponentes.NetBDAdaptador
    Private dsComprobantes As dsComprobantes
    Private dsPersonas As dsPersonas
    Private dsAfip As dsAfip
    Private objParametros As New cseParametros
    Private objFacturador As cseFacturador
    Private objImportesTotales As cseImportesTotales
    ''' <summary>
    ''' Id of the COMPROBANTESEMITIDOS row just inserted; every detail, alícuota and payment row
    ''' written in the same transaction carries it as ID_COMPROBANTEEMITIDO.
    ''' </summary>
    Private oLastInsert As Int32
    ''' <summary>
    ''' ID_LIQUIDACION found for the cuenta corriente being charged; both the cuota rows and the
    ''' later update of LIQUIDACIONES use it.
    ''' </summary>
    Private oNroLiquidacionCtaCte As Int32
    Private objFunciones As New NetComponentes.NetFunciones
    Private oAfipImagenCodigoBarras As String = ""
    Private oRowTipoComprobante As DataRow = Nothing
    Private oRowPersona As DataRow = Nothing
    Private oRowLiquidaciones As DataRow = Nothing
    ''' <summary>
    ''' Read when the field is initialized, so building an instance throws if PROPIETARIO_BSQ has no
    ''' rows; its CUIT goes to the AFIP client and into the barcode.
    ''' </summary>
    Private oRowPropietario As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)
    Private oAfipCAE As String = Nothing
    Private oAfipCodigoBarras As String = Nothing
    Private oAfipFechaVencimiento As String = Nothing
    Private oAfipFechaVencimientoFormateada As String
    Private oAfipURLWSAA As String = Nothing
    Private oAfipURLWSWW As String = Nothing
    Private oAfipResultado As String = Nothing
    Private oAfipProceso As String = Nothing
    Private oAfipWsfev1 As FEAFIPLib.wsfev1
    ''' <summary>
    ''' Holds the number of the comprobante being issued; RecuperaLastCMP fills it with AFIP's last
    ''' number and the code then adds 1, or it is set to the local last number plus 1.
    ''' </summary>
    Private oNroComprobante As Double = 0
    Private oNroItem As Int32 = 0
    Private oRowComprobantesAlicuotas As DataRow = Nothing
    Private oImp_Alicuota As Decimal
    Private oImp_Neto As Decimal
    ''' <summary>
    ''' Both dates are fixed when the instance is created, not when a comprobante is saved, so a
    ''' long-lived instance keeps sending its creation date to AFIP.
    ''' </summary>
    Private oFechaComprobante As String = Format(Now, "yyyyMMdd")
    Private oFechaddMMyyyy As String = Format(Now, "dd/MM/yyyy")
    Private oNroCuit As String
    Private oIvaDiscriminado As Boolean
    Private objImpresion As cseImpresion
    Private objDatosPersonales As cseDatosPersonales
    Private objConceptos As cseConceptos
    Private objArchivos As New NetComponentes.NetManejodeArchivos

    ''' <summary>
    ''' Returns True only when every step has succeeded; any failure is rethrown rather than
    ''' returned as False, except for the early checks on the type and the person, which show a
    ''' dialog and return False.
    ''' </summary>
    Protected Friend Function fcnGuardoComprobante(ByVal oId_TipoComprobante As Int32, _
                                                   ByVal oId_Puesto As Int32, _
                                                   ByVal oId_Persona As Int32, _
                                                   ByVal odsFacturador As DataSet, _
                                                   ByVal oNetLog As NetLog, _
                                                   ByVal oListEstado As ListView, _
                                                   ByVal oCuotasCtasCtes As cseCuotas) As Boolean

        ' The helper objects are rebuilt on every call so that the totals and person data from a
        ' previous comprobante do not leak into this one.
        objImportesTotales = New cseImportesTotales
        objDatosPersonales = New cseDatosPersonales
        objFacturador = New cseFacturador
        objConceptos = New cseConceptos
        ' Items are numbered from 1 for each comprobante, in the order of the detail rows.
        oNroItem = 0

        Dim oPor_Descuento As Decimal
        Dim oCriterioFind As String
        Dim oRowComprobantesDetalles As DataRow
        Dim oTransaccionAbierta As Boolean = False

        Try
            ' The type comes from dsComprobantes, which the constructor filled, so
            ' NRO_ULTIMOEMITIDO and the other settings are the values present when this instance
            ' was built.
            oRowTipoComprobante = dsComprobantes.Tables("TIPOSCOMPROBANTES").Select("ID_TIPOCOMPROBANTE = " & oId_TipoComprobante).FirstOrDefault

            If oRowTipoComprobante Is Nothing Then
                frmDialogo.Mostrar("Torrotia - Facturación", "Atención..!", "No se pudo recuperar el tipo de comprobante que anula.", "No se pudo recuperar el tipo de comprobante que anula.", frmDialogo.Identificador.iError)
                Return False
            End If

            ' With an id of zero or less no person is loaded, so the name and document columns are
            ' not written and objDatosPersonales keeps its freshly created defaults, which AFIP
            ' still receives.
            If oId_Persona > 0 Then
                dsPersonas = New dsPersonas
                pdmBuscarDatosdelaPersona(dsPersonas, oId_Persona)
                ' pdmBuscarDatosdelaPersona fills the table for this id; if no row comes back,
                ' Rows(0) throws and the outer handler rethrows it.
                oRowPersona = dsPersonas.Tables("PERSONAS").Rows(0)

                ' A DBNull converts to an empty string through ToString, so either test alone
                ' rejects a missing value; the document must not be saved without a responsible
                ' type or a province.
                If oRowPersona("ID_TIPORESPONSABLE") Is System.DBNull.Value Or oRowPersona("ID_TIPORESPONSABLE").ToString = "" Then
                    frmDialogo.Mostrar("Torrotia - Facturación", "Atención..!", "Debe seleccionar un tipo de responsable para continuar.", "La persona seleccionada debe tener un tipo de responsable.", frmDialogo.Identificador.iInformacion)
                    Return False
                End If

                If oRowPersona("ID_PROVINCIA") Is System.DBNull.Value Or oRowPersona("ID_PROVINCIA").ToString = "" Then
                    frmDialogo.Mostrar("Torrotia - Facturación", "Atención..!", "La persona debe tener asociada una provincia.", "La persona seleccionada debe tener una provincia.", frmDialogo.Identificador.iInformacion)
                    Return False
                End If

                Me.objDatosPersonales.Nombre = oRowPersona("NOMBRE").ToString
                Me.objDatosPersonales.Direccion = oRowPersona("DIRECCION").ToString
                Me.objDatosPersonales.CodigoPostal = oRowPersona("CODIGOPOSTAL").ToString
                Me.objDatosPersonales.Provincia = oRowPersona("PROVINCIA").ToString
                Me.objDatosPersonales.Id_TipoDocumento = oRowPersona("ID_TIPODOCUMENTO").ToString
                Me.objDatosPersonales.NroDocumento = oRowPersona("NRODOCUMENTO").ToString
                Me.objDatosPersonales.TipoResponsable = oRowPersona("TIPORESPONSABLE").ToString
                Me.objDatosPersonales.Localidad = oRowPersona("LOCALIDAD").ToString
                Me.objDatosPersonales.Ciudad = oRowPersona("CIUDAD").ToString
                Me.objDatosPersonales.Id_Provincia = oRowPersona("ID_PROVINCIA")
                Me.objDatosPersonales.Id_TipoResponsable = oRowPersona("ID_TIPORESPONSABLE")
                Me.objDatosPersonales.TipoDocumento = oRowPersona("TIPODOCUMENTO").ToString

            End If

            ' The totals are taken from the detail rows before the alícuota grouping, and they
            ' feed the AFIP amounts, the header row and printing.
            objImportesTotales = objFacturador.fcnTotales(odsFacturador.Tables("COMPROBANTESDETALLES"))
            ' The alícuota table is rebuilt from scratch on every call, so running the save twice
            ' does not double the sums.
            odsFacturador.Tables("COMPROBANTESALICUOTAS").Clear()

            ' Groups the lines by ID_TIPOALICUOTA. Example: two lines of type 5 with net 100 and
            ' 50 and tax 21 and 10.5 become one row with IMP_NETO 150 and IMP_ALICUOTA 31.5.
            For Each oRowComprobantesDetalles In odsFacturador.Tables("COMPROBANTESDETALLES").Rows
                oCriterioFind = "ID_TIPOALICUOTA = " & CInt(oRowComprobantesDetalles("ID_TIPOALICUOTA"))

                ' Select runs twice here, once to count the matches and once to fetch the first;
                ' ID_TIPOALICUOTA is kept unique in this table, so at most one row matches.
                If odsFacturador.Tables("COMPROBANTESALICUOTAS").Select(oCriterioFind).Count > 0 Then
                    oRowComprobantesAlicuotas = odsFacturador.Tables("COMPROBANTESALICUOTAS").Select(oCriterioFind).FirstOrDefault
                    oImp_Alicuota = CDec(oRowComprobantesAlicuotas("IMP_ALICUOTA")) + CDec(oRowComprobantesDetalles("IMP_ALICUOTAXCANTIDAD"))
                    oImp_Neto = CDec(oRowComprobantesAlicuotas("IMP_NETO")) + CDec(oRowComprobantesDetalles("IMP_NETOXCANTIDAD"))
                    oRowComprobantesAlicuotas("IMP_ALICUOTA") = oImp_Alicuota
                    oRowComprobantesAlicuotas("IMP_NETO") = oImp_Neto
                Else
                    oRowComprobantesAlicuotas = odsFacturador.Tables("COMPROBANTESALICUOTAS").NewRow
                    oRowComprobantesAlicuotas("ID_TIPOALICUOTA") = oRowComprobantesDetalles("ID_TIPOALICUOTA")
                    oRowComprobantesAlicuotas("POR_ALICUOTA") = oRowComprobantesDetalles("POR_ALICUOTA")
                    oRowComprobantesAlicuotas("IMP_ALICUOTA") = oRowComprobantesDetalles("IMP_ALICUOTAXCANTIDAD")
                    oRowComprobantesAlicuotas("IMP_NETO") = oRowComprobantesDetalles("IMP_NETOXCANTIDAD")
                    odsFacturador.Tables("COMPROBANTESALICUOTAS").Rows.Add(oRowComprobantesAlicuotas)
                End If

                ' Each pass accepts the changes, so the next Select sees the rows added so far as
                ' ordinary unchanged rows.
                odsFacturador.Tables("COMPROBANTESALICUOTAS").AcceptChanges()
            Next

            'Si se va a imprimir el tipo de comprobante por seguridad se chequea que tenga una plantilla asociada      
            If oRowTipoComprobante("IMPRIME").ToString = "S" Then
                ' Checking the template before any AFIP call or database write means that a type
                ' with no template fails before a number is used up.
                If oRowTipoComprobante("ARCHIVO_PLANTILLA").ToString.Trim = "" Then
                    oNetLog.fcnMostrarEstado(oListEstado, "El tipo de comprobante no tiene una Plantilla asociada.", False, 12, VAR_PATH_LOG)
                    Throw New Exception("El tipo de comprobante no tiene una Plantilla asociada.")
                End If
            End If

            'Validacion con Afip
            If oRowTipoComprobante("AFIP_VALIDA").ToString = "S" Then

                Try

                    ' The Then branch is left empty on purpose, so the check only acts when no
                    ' network is found.
                    If objFunciones.fcnVerificarConexionRed Then
                    Else
                        oNetLog.fcnMostrarEstado(oListEstado, "No se encontro acceso a Internet.", False, 12, VAR_PATH_LOG)
                        Throw New Exception("No se encontro acceso a Internet, no se puede realizar validación por AFIP.")
                    End If

                    oNetLog.fcnMostrarEstado(oListEstado, "Validando por Afip.", False, 23, VAR_PATH_LOG)
                    oListEstado.Update()
                    Dim oRowAfip As DataRow = Nothing

                    dsAfip = New dsAfip
                    ' The service settings come from the AFIPWEBSERVICE row whose id is stored in
                    ' the general parameters; if no row is found, Rows(0) throws.
                    pdmBuscarAfipWebService(dsAfip)
                    oRowAfip = dsAfip.Tables("AFIPWEBSERVICE").Rows(0)

                    oAfipURLWSAA = oRowAfip("URLWSAA").ToString
                    oAfipURLWSWW = oRowAfip("URLWSWW").ToString

                    oAfipWsfev1 = New FEAFIPLib.wsfev1Class
                    ' The owner's CUIT is set here, but when a cached login is reused further down
                    ' it is replaced by the CUIT saved with that login.
                    oAfipWsfev1.CUIT = oRowPropietario("CUIT")
                    oAfipWsfev1.URL = oAfipURLWSWW

                    ' The current time is truncated to minutes and turned back into a date, so the
                    ' age of the login is counted in whole minutes.
                    Dim oFechaActual As String = Format(Now, "yyyy/MM/dd HH:mm")
                    Dim oDatosLogin As cseAfipLogin
                    oDatosLogin = New cseAfipLogin

                    ' Without a saved login the default FechaUltimoIngreso (2018) forces the login
                    ' below, which writes the file. (The file used to be written here first, from the
                    ' client before any login, so an empty Token and Sign were reused for 30 minutes.)
                    If objArchivos.fcnVerificarSiExisteArchivo(VAR_PATH & "\AfipLogin.xml") Then
                        oDatosLogin.fcnLeerAfipLogin(oDatosLogin)
                    End If

                    ' Example: a saved login from 20 minutes ago gives 20 and its Token and Sign
                    ' are reused; at 31 minutes or more a new login is made.
                    Dim oMinutos As Int32 = DateDiff(DateInterval.Minute, oDatosLogin.oFechaUltimoIngreso, CDate(oFechaActual))

                    'Proceso de logeo y guardado en XML
                    If oMinutos > 30 Then
                        ' The certificate and private key files are looked up under VAR_PATH_AFIP
                        ' using the file names stored in the web service row.
                        oAfipWsfev1.login(VAR_PATH_AFIP & oRowAfip("ARCHIVO_CERTIFICADO").ToString, VAR_PATH_AFIP & oRowAfip("ARCHIVO_CLAVEPRIVADA").ToString, oAfipURLWSAA)
                        ' Saves the fresh credentials together with their time, so later calls
                        ' within 30 minutes can skip the login.
                        oDatosLogin.fcnCrearAfipLogin(oAfipWsfev1)
                    Else
                        oAfipWsfev1.Token = oDatosLogin.oToken
                        oAfipWsfev1.CUIT = oDatosLogin.oCUIT
                        oAfipWsfev1.Sign = oDatosLogin.oSign
                    End If

                    ' Asks AFIP for the last number it holds for this puesto and AFIP comprobante
                    ' type; the call writes it into oNroComprobante.
                    If Not oAfipWsfev1.RecuperaLastCMP(oId_Puesto, oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE"), oNroComprobante) Then
                        oNetLog.fcnMostrarEstado(oListEstado, oAfipWsfev1.ErrorDesc, False, 12, VAR_PATH_LOG)
                        Throw New Exception(oAfipWsfev1.ErrorDesc)
                    Else
                        ' The local counter and AFIP's counter must agree. Example: AFIP 41 and
                        ' local 41 give 42 for this document, while AFIP 41 and local 40 stop the
                        ' save. The update of NRO_ULTIMOEMITIDO near the commit keeps the two in
                        ' step.
                        If oNroComprobante <> CInt(oRowTipoComprobante("NRO_ULTIMOEMITIDO")) Then
                            Throw New Exception("El número de comprobante del tipo de comprobante no se condice con el último emitido en Afip Nº:  " & oNroComprobante)
                        Else
                            oNroComprobante += 1
                        End If
                    End If

                    ' Reset is called first, so that only the invoice added next and its IVA rows
                    ' are sent to Autorizar.
                    oAfipWsfev1.Reset()
                    ' The new number is used as both the first and the last of the range, so one
                    ' comprobante is sent; every date passed is today's yyyyMMdd value, and the
                    ' amounts are the total with IVA and the net.
                    oAfipWsfev1.AgregaFactura(2, objDatosPersonales.Id_TipoDocumento, objDatosPersonales.NroDocumento, oNroComprobante, _
                                              oNroComprobante, oFechaComprobante, CDbl(objImportesTotales.imp_netoconiva), _
                                              0, CDbl(objImportesTotales.imp_neto), 0, oFechaComprobante, oFechaComprobante, _
                                              oFechaComprobante, "PES", 1)

                    ' One IVA entry is added for each grouped alícuota row, with its type id, net
                    ' and tax amount.
                    For Each oRowAlicuotaAfip As DataRow In odsFacturador.Tables("COMPROBANTESALICUOTAS").Rows
                        oAfipWsfev1.AgregaIVA(oRowAlicuotaAfip("ID_TIPOALICUOTA"), oRowAlicuotaAfip("IMP_NETO"), oRowAlicuotaAfip("IMP_ALICUOTA"))
                    Next

                    If oAfipWsfev1.Autorizar(oId_Puesto, oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE")) Then
                        ' Reads the first response entry; a result of "A" counts as authorized,
                        ' and any other result is rejected with the first observation as the
                        ' message.
                        oAfipWsfev1.AutorizarRespuesta(0, oAfipCAE, oAfipFechaVencimiento, oAfipResultado, oAfipProceso)

                        If oAfipResultado = "A" Then
                            oNetLog.fcnMostrarEstado(oListEstado, "CAE: " & oAfipCAE & " Fecha Vencimiento: " & oAfipFechaVencimiento, False, 23, VAR_PATH_LOG)
                            ' The barcode is built from the owner's CUIT, the puesto, the AFIP
                            ' type, the CAE and the CAE expiry date.
                            oAfipCodigoBarras = fcnGenerarAfipCodigoBarras(oRowPropietario("CUIT").ToString, oId_Puesto, oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE"), oAfipCAE, oAfipFechaVencimiento)
                        Else
                            oNetLog.fcnMostrarEstado(oListEstado, oAfipWsfev1.AutorizarRespuestaObs(0), False, 12, VAR_PATH_LOG)
                            Throw New Exception(oAfipWsfev1.AutorizarRespuestaObs(0))
                        End If
                    Else
                        oNetLog.fcnMostrarEstado(oListEstado, oAfipWsfev1.ErrorDesc, False, 12, VAR_PATH_LOG)
                        Throw New Exception(oAfipWsfev1.ErrorDesc)
                    End If

                Catch ex As Exception
                    oNetLog.fcnMostrarEstado(oListEstado, ex.Message, False, 12, VAR_PATH_LOG)
                    ' Rethrowing ex.ToString wraps the whole text, stack trace included, and the
                    ' outer handler wraps it once more.
                    Throw New Exception(ex.ToString)
                End Try

            Else

                ' Without AFIP the number is simply the cached last number plus one, for example
                ' 41 becomes 42.
                oNroComprobante = CInt(oRowTipoComprobante("NRO_ULTIMOEMITIDO")) + 1

            End If

            oListEstado.Update()
            oNetLog.fcnMostrarEstado(oListEstado, "Guardando comprobante.", False, 23, VAR_PATH_LOG)
            oListEstado.Update()

            ' The transaction opens only after AFIP has answered, so the network calls are not
            ' made while it is held open.
            NetBDStr = New NetComponentes.NetBDStr
            NetBDAdaptador.pdmConectar()
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccionAbierta = True

            ' NetBDStr gathers values and where clauses across calls, so its lists are cleared
            ' before each statement is built.
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_TIPOCOMPROBANTE", oId_TipoComprobante)
            NetBDStr.pdmBDSetValue("NRO_COMPROBANTE", oNroComprobante)
            NetBDStr.pdmBDSetValue("ID_PUESTO", oId_Puesto)
            NetBDStr.pdmBDSetValue("FECHA_EMISION", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("ACTIVO", "S")
            NetBDStr.pdmBDSetValue("LEYENDAADICIONAL", oRowTipoComprobante("LEYENDAADICIONAL"))
            If oId_Persona > 0 Then
                NetBDStr.pdmBDSetValue("NOMBRE", Me.objDatosPersonales.Nombre)
                NetBDStr.pdmBDSetValue("DIRECCION", Me.objDatosPersonales.Direccion)
                NetBDStr.pdmBDSetValue("CODIGOPOSTAL", Me.objDatosPersonales.CodigoPostal)
                NetBDStr.pdmBDSetValue("LOCALIDAD", Me.objDatosPersonales.Localidad)
                NetBDStr.pdmBDSetValue("CIUDAD", Me.objDatosPersonales.Ciudad)
                NetBDStr.pdmBDSetValue("ID_PROVINCIA", Me.objDatosPersonales.Id_Provincia)
                NetBDStr.pdmBDSetValue("ID_TIPODOCUMENTO", Me.objDatosPersonales.Id_TipoDocumento)
                NetBDStr.pdmBDSetValue("NRODOCUMENTO", Me.objDatosPersonales.NroDocumento)
                NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE", Me.objDatosPersonales.Id_TipoResponsable)
            End If

            ' The expiry arrives as yyyyMMdd and is turned into yyyy/MM/dd from characters 1–4,
            ' 5–6 and 7–8; when there is no AFIP date, Mid yields empty parts and the result is
            ' just "//".
            oAfipFechaVencimientoFormateada = Mid(oAfipFechaVencimiento, 1, 4) & "/" & Mid(oAfipFechaVencimiento, 5, 2) & "/" & Mid(oAfipFechaVencimiento, 7, 2)

            NetBDStr.pdmBDSetValue("AFIP_CAE", oAfipCAE)
            ' The expiry is stored only for AFIP-validated types, and NULL is written otherwise.
            NetBDStr.pdmBDSetValue("AFIP_FECHAVENCIMIENTO", If(oRowTipoComprobante("AFIP_VALIDA").ToString = "S", oAfipFechaVencimiento, Nothing))
            NetBDStr.pdmBDSetValue("AFIP_CODIGOBARRAS", oAfipCodigoBarras)
            NetBDStr.pdmBDSetValue("IMP_BRUTO", Me.objImportesTotales.imp_bruto)

            ' The discount percent is derived from the totals. Example: a discount of 15 on a
            ' gross of 200 gives 7.5 before fcnRound.
            oPor_Descuento = objConceptos.fcnRound((Me.objImportesTotales.imp_descuento / Me.objImportesTotales.imp_bruto) * 100)
            NetBDStr.pdmBDSetValue("POR_DESCUENTO", oPor_Descuento)
            NetBDStr.pdmBDSetValue("IMP_DESCUENTO", Me.objImportesTotales.imp_descuento)
            NetBDStr.pdmBDSetValue("IMP_ALICUOTA", Me.objImportesTotales.imp_alicuota)
            NetBDStr.pdmBDSetValue("IMP_NETO", Me.objImportesTotales.imp_netoconiva)
            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESEMITIDOS"), NetBDStr)
            ' Reads back the id of the header row just inserted; the same open connection and
            ' transaction are used, and later rows depend on this value.
            oLastInsert = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("COMPROBANTESEMITIDOS"), NetBDStr))

            ' Each line is saved with its item number, and then the expediente concept it came
            ' from is marked ESTADO "F" and linked to this comprobante.
            For Each oRowComprobantesDetalles In odsFacturador.Tables("COMPROBANTESDETALLES").Rows
                oNroItem += 1
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                NetBDStr.pdmBDSetValue("NRO_ITEM", oNroItem)
                NetBDStr.pdmBDSetValue("ID_CONCEPTO", oRowComprobantesDetalles("ID_CONCEPTO"))
                NetBDStr.pdmBDSetValue("CANTIDAD", oRowComprobantesDetalles("CANTIDAD"))
                NetBDStr.pdmBDSetValue("ACTIVO", "S")
                NetBDStr.pdmBDSetValue("IMP_UNITARIO", oRowComprobantesDetalles("IMP_UNITARIO"))
                NetBDStr.pdmBDSetValue("POR_DESCUENTO", oRowComprobantesDetalles("POR_DESCUENTO"))
                NetBDStr.pdmBDSetValue("POR_ALICUOTA", oRowComprobantesDetalles("POR_ALICUOTA"))
                NetBDStr.pdmBDSetValue("IMP_ALICUOTAXCANTIDAD", oRowComprobantesDetalles("IMP_ALICUOTAXCANTIDAD"))
                NetBDStr.pdmBDSetValue("IMP_DESCUENTOXCANTIDAD", oRowComprobantesDetalles("IMP_DESCUENTOXCANTIDAD"))
                NetBDStr.pdmBDSetValue("IMP_NETOXCANTIDAD", oRowComprobantesDetalles("IMP_NETOXCANTIDAD"))
                NetBDStr.pdmBDSetValue("IMP_NETOCONIVAXCANTIDAD", oRowComprobantesDetalles("IMP_NETOCONIVAXCANTIDAD"))
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESDETALLES"), NetBDStr)

                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ESTADO", "F")
                NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                ' The update is limited to the single ID_EXPEDIENTECONCEPTO carried by the line.
                NetBDStr.pdmBDSetWhere("ID_EXPEDIENTECONCEPTO", " = ", oRowComprobantesDetalles("ID_EXPEDIENTECONCEPTO"))
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESCONCEPTOS"), NetBDStr)
            Next

            ' One COMPROBANTESALICUOTAS row is written for each group built earlier, so the saved
            ' rows match what was sent to AFIP.
            For Each oRowAlicuota As DataRow In odsFacturador.Tables("COMPROBANTESALICUOTAS").Rows
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA", oRowAlicuota("ID_TIPOALICUOTA"))
                NetBDStr.pdmBDSetValue("POR_ALICUOTA", oRowAlicuota("POR_ALICUOTA"))
                NetBDStr.pdmBDSetValue("IMP_ALICUOTA", oRowAlicuota("IMP_ALICUOTA"))
                NetBDStr.pdmBDSetValue("IMP_NETO", oRowAlicuota("IMP_NETO"))
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESALICUOTAS"), NetBDStr)
            Next

            ' Only cuenta corriente and efectivo payments are written; rows of any other payment
            ' type are passed over.
            For Each oRowPagos As DataRow In odsFacturador.Tables("PAGOS").Rows
                If CInt(oRowPagos("ID_TIPOPAGO")) = frmFacturadorPagos.Identificador.Cuenta_corriente Then
                    NetBDStr.fcnLimpiarListas()
                    ' A column given without a value is the one the query selects, which here is
                    ' the liquidación of the account.
                    NetBDStr.pdmBDSetValue("ID_LIQUIDACION")
                    NetBDStr.pdmBDSetWhere("ID_CUENTACORRIENTE", " = ", oRowPagos("ID_CUENTACORRIENTE"))
                    oNroLiquidacionCtaCte = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectSql("LIQUIDACIONES"), NetBDStr))

                    ' The whole cuota list is written for each cuenta corriente payment row. Each
                    ' cuota starts with a saldo equal to its amount and keeps its number and due
                    ' date as yyyyMMdd.
                    For Each oCuota As cseCuota In oCuotasCtasCtes.oListaCuota
                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                        NetBDStr.pdmBDSetValue("ID_TIPOFORMAPAGO", 2) ' 2 es cta cte
                        NetBDStr.pdmBDSetValue("IMPORTE", oCuota.Importe)
                        NetBDStr.pdmBDSetValue("IMP_SALDO", oCuota.Importe)
                        NetBDStr.pdmBDSetValue("ID_CUENTACORRIENTE", oRowPagos("ID_CUENTACORRIENTE"))
                        NetBDStr.pdmBDSetValue("ID_LIQUIDACION", oNroLiquidacionCtaCte)
                        NetBDStr.pdmBDSetValue("NRO_CUOTA", oCuota.Nro_Cuota)
                        NetBDStr.pdmBDSetValue("FECHA_VENCIMIENTO", Format(oCuota.FechaVencimiento, "yyyyMMdd"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESFORMASPAGOS"), NetBDStr)
                        oNetLog.fcnMostrarEstado(oListEstado, "Se crea cuota de Cta.Cte: " & oCuotasCtasCtes.NombreCuentaCorriente & " N° " & oCuota.Nro_Cuota & " Importe: " & oCuota.Importe, False, 23, VAR_PATH_LOG)

                        If oCuotasCtasCtes.Agendar Then
                            ' The due date is formatted as dd/MM/yyyy with 00:00 and converted
                            ' back under the current culture; start and end are equal and
                            ' DIACOMPLETO is "S", which makes a full-day event.
                            Dim oFechaHoraInicio As DateTime = Format(oCuota.FechaVencimiento, "dd/MM/yyyy") & " 00:00"
                            Dim oFechaHoraFin As DateTime = Format(oCuota.FechaVencimiento, "dd/MM/yyyy") & " 00:00"

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", oFechaHoraInicio)
                            NetBDStr.pdmBDSetValue("FECHAHORA_FIN", oFechaHoraFin)
                            NetBDStr.pdmBDSetValue("EVENTO", "Vencimiento cuota cuenta: " & oCuotasCtasCtes.NombreCuentaCorriente)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", "Nro. cuota" & oCuota.Nro_Cuota & " Importe: " & oCuota.Importe)
                            NetBDStr.pdmBDSetValue("DIACOMPLETO", "S")
                            NetBDStr.pdmBDSetValue("PRIVADO", "S")
                            NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                            NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                            NetBDStr.pdmBDSetValue("ID_USUARIO", oIdUsuarioConectado)
                            NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 0)
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)
                        End If
                    Next

                    'Actualizar datos de la Liquidaciones
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("ID_LIQUIDACION")
                    NetBDStr.pdmBDSetValue("IMPORTE")
                    NetBDStr.pdmBDSetValue("IMP_SALDO")
                    NetBDStr.pdmBDSetWhere("ID_LIQUIDACION", "=", oNroLiquidacionCtaCte)
                    ' The table is cleared before it is filled, so Rows(0) below can only be the
                    ' liquidación just queried.
                    odsFacturador.Tables("LIQUIDACIONES_BSQ").Clear()
                    NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("LIQUIDACIONES"), NetBDStr, odsFacturador.Tables("LIQUIDACIONES_BSQ"))
                    oRowLiquidaciones = If(odsFacturador.Tables("LIQUIDACIONES_BSQ").Rows.Count > 0, odsFacturador.Tables("LIQUIDACIONES_BSQ").Rows(0), Nothing)

                    If oRowLiquidaciones Is Nothing Then
                        oNetLog.fcnMostrarEstado(oListEstado, "No se pudo recuperar la Liquidación Nº: " & oNroLiquidacionCtaCte, False, 12, VAR_PATH_LOG)
                        Throw New Exception("No se pudo recuperar la Liquidación Nº: " & oNroLiquidacionCtaCte)
                    End If

                    ' The payment is added with the sign of the type's COE_CTACTE. Example:
                    ' IMPORTE 1000, payment 300 and COE_CTACTE 1 give 1300, while with -1 they
                    ' give 700; IMP_SALDO moves the same way.
                    Dim oImporte As Decimal = CDec(oRowLiquidaciones("IMPORTE")) + (CDec(oRowPagos("IMPORTE")) * CInt(oRowTipoComprobante("COE_CTACTE")))
                    Dim oSaldo As Decimal = CDec(oRowLiquidaciones("IMP_SALDO")) + (CDec(oRowPagos("IMPORTE")) * CInt(oRowTipoComprobante("COE_CTACTE")))

                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("IMPORTE", oImporte)
                    NetBDStr.pdmBDSetValue("IMP_SALDO", oSaldo)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
                    NetBDStr.pdmBDSetWhere("ID_LIQUIDACION", " = ", oNroLiquidacionCtaCte)
                    NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("LIQUIDACIONES"), NetBDStr)

                ElseIf CInt(oRowPagos("ID_TIPOPAGO")) = frmFacturadorPagos.Identificador.Efectivo Then
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", oLastInsert)
                    ' A cash payment is stored with ID_TIPOFORMAPAGO 1 and a saldo of zero, since
                    ' nothing is left owing.
                    NetBDStr.pdmBDSetValue("ID_TIPOFORMAPAGO", 1)
                    NetBDStr.pdmBDSetValue("IMPORTE", oRowPagos("IMPORTE"))
                    NetBDStr.pdmBDSetValue("IMP_SALDO", 0)
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("COMPROBANTESFORMASPAGOS"), NetBDStr)
                End If
            Next oRowPagos

            'Actualizar datos del Tipo de Comprobante
            NetBDStr.fcnLimpiarListas()
            ' Advancing NRO_ULTIMOEMITIDO in the same transaction as the inserts keeps the local
            ' counter equal to the number just used.
            NetBDStr.pdmBDSetValue("NRO_ULTIMOEMITIDO", oNroComprobante)
            NetBDStr.pdmBDSetWhere("ID_TIPOCOMPROBANTE", " = ", oId_TipoComprobante)
            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("TIPOSCOMPROBANTES"), NetBDStr)
            NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            ' The flag is cleared right after the commit, so a failure while printing no longer
            ' closes the connection, yet it still reaches the caller as an exception even though
            ' the comprobante is saved.
            oTransaccionAbierta = False

            If oRowTipoComprobante("IMPRIME").ToString = "S" Then

                objImpresion = New cseImpresion
                ' Prints the "Original" copy after the commit, using the grouped dataset, the AFIP
                ' data kept in the fields and the totals passed as strings.
                objImpresion.pdmImprimirComprobante(odsFacturador, _
                                                    oRowTipoComprobante("ID_TIPO"), _
                                                    oRowTipoComprobante("TITULO").ToString, _
                                                    oRowTipoComprobante("LETRA").ToString, _
                                                    "Original", _
                                                    oRowTipoComprobante("AFIP_VALIDA").ToString, _
                                                    oRowTipoComprobante("ID_AFIPTIPOCOMPROBANTE").ToString, _
                                                    oRowTipoComprobante("LEYENDAADICIONAL").ToString, _
                                                    oRowTipoComprobante("ARCHIVO_PLANTILLA").ToString, _
                                                    oId_Puesto.ToString, _
                                                    oNroComprobante.ToString(), _
                                                    oAfipCAE, _
                                                    oAfipFechaVencimiento, _
                                                    oAfipCodigoBarras, _
                                                    oId_Persona, _
                                                    Me.objDatosPersonales, _
                                                    (Me.objImportesTotales.imp_descuento).ToString, _
                                                    (Me.objImportesTotales.imp_neto).ToString, _
                                                    (Me.objImportesTotales.imp_alicuota).ToString, _
                                                    (Me.objImportesTotales.imp_netoconiva).ToString, _
                                                    (Me.objImportesTotales.imp_bruto).ToString, _
                                                    True)

            End If

            Return True

        Catch ex As Exception
            ' Every failure reaches the caller as a new Exception carrying the full text of the
            ' original.
            ' Closing the connection with the transaction still open discards its uncommitted work.
            If oTransaccionAbierta Then
                NetBDAdaptador.BDAdaptador.pdmCerrar()
            End If
            Throw New Exception(ex.ToString)
        End Try

    End Function

    Public Sub New()
        ' The connection string and MySql type must be set before the first query, which the next
        ' line runs.
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
        dsComprobantes = New dsComprobantes
        ' This is the only place that loads the comprobante types, so the instance holds them as
        ' they were when it was built.
        pdmBuscarDatosdelTipodeComprobante(dsComprobantes)
    End Sub

    ''' <summary>
    ''' Fills the TIPOSCOMPROBANTES table with every type, each joined to its tipo and puesto
    ''' descriptions under the aliases TIPO and PUESTO; no filter is applied.
    ''' </summary>
    Public Sub pdmBuscarDatosdelTipodeComprobante(ByVal odsComprobantes As dsComprobantes)

        Try

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.DESCRIPCION")
            NetBDStr.pdmBDSetValue("TIPOSCOMPROBANTES.TITULO")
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

            ' The joins are given in the same order in the three lists: the column, the table
            ' joined, then the table it is joined to, so ID_TIPO pairs TIPOS with
            ' TIPOSCOMPROBANTES.
            NetBDStr.pdmBDSetJoin("ID_TIPO")
            NetBDStr.pdmBDSetJoin("ID_PUESTO")

            NetBDStr.pdmBDSetTablasJoin("TIPOS")
            NetBDStr.pdmBDSetTablasJoin("PUESTOS")

            NetBDStr.pdmBDSetTablasOn("TIPOSCOMPROBANTES")
            NetBDStr.pdmBDSetTablasOn("TIPOSCOMPROBANTES")

            ' The table is cleared first, so a reload replaces the types rather than adding to
            ' them.
            odsComprobantes.Tables("TIPOSCOMPROBANTES").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("TIPOSCOMPROBANTES"), NetBDStr, odsComprobantes.Tables("TIPOSCOMPROBANTES"))

            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            ' The connection is closed on failure as well, and the error is rethrown with its full
            ' text.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            Throw New Exception(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Loads one person, with personal and work data and the descriptions of province, responsible
    ''' type and document type, into the PERSONAS table; the aliases PROVINCIA, TIPORESPONSABLE and
    ''' TIPODOCUMENTO are the names fcnGuardoComprobante reads.
    ''' </summary>
    Public Sub pdmBuscarDatosdelaPersona(ByVal odsPersonas As dsPersonas, ByVal oId_Persona As Int32)

        Try

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            NetBDStr.pdmBDSetValue("PERSONAS.ES_CLIENTE")
            NetBDStr.pdmBDSetValue("PERSONAS.AUD_FEC_MODIF")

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

            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_PROFESION")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_RELACIONLABORAL")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_TIPORESPONSABLE")
            NetBDStr.pdmBDSetValue("TIPOSRESPONSABLES.DESCRIPCION AS TIPORESPONSABLE")
            NetBDStr.pdmBDSetValue("TIPOSDOCUMENTOS.DESCRIPCION AS TIPODOCUMENTO")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.EMPRESA")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.MATRICULA_PROFESIONAL")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.CUIT AS LABORALCUIT ")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.INGRESOSBRUTOS AS LABORALINGRESOSBRUTOS")

            ' Both DATOSPERSONALES and DATOSLABORALES join on ID_PERSONA to PERSONAS. The province
            ' and document type then hang off DATOSPERSONALES, and the responsible type hangs off
            ' DATOSLABORALES.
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

            ' If no person matches, the table stays empty, and the caller's Rows(0) then throws.
            odsPersonas.Tables("PERSONAS").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), NetBDStr, odsPersonas.Tables("PERSONAS"))

            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The web service id is taken from the general parameter with id_parametro 4. If that
    ''' parameter row is missing, FirstOrDefault returns Nothing and the indexer throws, and the
    ''' catch then rethrows that error.
    ''' </summary>
    Public Sub pdmBuscarAfipWebService(ByVal odsAfip As dsAfip)
        Dim oRowParametro As DataRow = Nothing
        Dim oId_AfipWebService As Int32 = 0

        Try

            oRowParametro = tblTablasInternas.dsetParametros.Tables("parametrosgenerales_bsq").Select("id_parametro = " & 4).FirstOrDefault

            If Not oRowParametro("valor") Is System.DBNull.Value Then
                ' The stored value must convert to Int32; a DBNull is rejected with an explicit
                ' message instead.
                oId_AfipWebService = oRowParametro("valor")
            Else
                Throw New Exception("No se puede obtener el Web Service para realizar la validación por Afip.")
            End If

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_AFIPWEBSERVICE")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("URLWSAA")
            NetBDStr.pdmBDSetValue("URLWSWW")
            NetBDStr.pdmBDSetValue("ARCHIVO_CERTIFICADO")
            NetBDStr.pdmBDSetValue("ARCHIVO_CLAVEPRIVADA")
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            NetBDStr.pdmBDSetTablasOn("AFIPWEBSERVICE")

            ' Only the one AFIPWEBSERVICE row with that id is loaded, and the caller reads it
            ' through Rows(0).
            NetBDStr.pdmBDSetWhere("ID_AFIPWEBSERVICE", "=", oId_AfipWebService)

            odsAfip.Tables("AFIPWEBSERVICE").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("AFIPWEBSERVICE"), NetBDStr, odsAfip.Tables("AFIPWEBSERVICE"))

            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the barcode text: the concatenated fields followed by a check digit computed over the
    ''' first 39 characters.
    ''' </summary>
    Public Function fcnGenerarAfipCodigoBarras(ByVal oCuit As String, ByVal oId_Puesto As Int32, ByVal oId_AfipTipoComprobante As Int32, ByVal oAfipCae As String, ByVal oAfipFechaVencimiento As String) As String
        Dim oCodigoBarras As String
        Dim oCadena As String
        Dim aValores(39) As String
        Dim oSumatoria As Int32 = 0
        Dim oSumaPar As Int32 = 0
        Dim oSumaImpar As Int32 = 0
        Dim oSumaTotal As Int32
        Dim oEncontro As Int32
        Dim x As Int32
        Dim z As Int32
        Dim oVerificador As Int32
        Dim oCodBarras As Int32

        Try

            ' The type is padded to two digits and the puesto to four, so type 6 and puesto 3 give
            ' "06" and "0003". Each of the first 39 characters must be a digit, or CInt throws.
            oCadena = oCuit & Format(oId_AfipTipoComprobante, "00") & Format(oId_Puesto, "0000") & oAfipCae & oAfipFechaVencimiento

            If Len(oCadena) < 39 Then
                oCodigoBarras = Nothing
            End If

            'Sumar posiciones impares
            For x = 1 To 39 Step 2
                aValores(x) = Mid$(oCadena, x, 1)
                oSumatoria = oSumatoria + CInt(aValores(x))
            Next x

            oSumaImpar = oSumatoria * 3
            oSumatoria = 0

            'Sumar posiciones pares
            For z = 2 To 39 Step 2
                aValores(z) = Mid$(oCadena, z, 1)
                oSumatoria = oSumatoria + CInt(aValores(z))
            Next z

            oSumaPar = oSumaImpar + oSumatoria
            oVerificador = 0
            oCodBarras = oSumaPar

            'Buscar digito verificador
            oEncontro = oCodBarras Mod 10

            ' Counts up to the next multiple of ten. Example: a sum of 47 moves to 48, 49 and 50,
            ' which gives a check digit of 3, while a sum of 60 skips the loop and gives 0.
            Do While oEncontro <> 0
                oEncontro = oCodBarras Mod 10
                oCodBarras = oCodBarras + 1
                oVerificador = oVerificador + 1
                oEncontro = oCodBarras Mod 10
            Loop

            'Concatenar
            oSumaTotal = oCodBarras
            ' The digit from 0 to 9 is appended to the same text the sums were taken from.
            oCodigoBarras = oCuit & Format(oId_AfipTipoComprobante, "00") & Format(oId_Puesto, "0000") & oAfipCae & oAfipFechaVencimiento & oVerificador

            Return oCodigoBarras

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Resets the facturador form after a save: it empties the lines, alícuotas and payments,
    ''' clears the person selection, and has the form recompute its totals.
    ''' </summary>
    Protected Friend Sub pdmLimpiarFacturador()
        frmFacturador.dsFormFacturador.Tables("COMPROBANTESDETALLES").Clear()
        frmFacturador.dsFormFacturador.Tables("COMPROBANTESALICUOTAS").Clear()
        frmFacturador.dsFormFacturador.Tables("PAGOS").Clear()
        frmFacturador.boxPersonas.SelectedValue = 0
        frmFacturador.pdmImportesTotales()
    End Sub

End Class
