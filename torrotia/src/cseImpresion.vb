' Builds and shows ReportViewer local (rdlc) reports: current-account receipts, issued-comprobante
' listings, a detailed VAT subledger, current-account statements, a file cover sheet, printed
' comprobantes and per-user notes. Each method follows the same path. It gets rows from a DataSet
' the caller passes in or from a parameterized MySQL query into a typed dataset table. It then
' adds the owner's header fields from the shared oRowPropietario row as report parameters and
' binds a ReportDataSource whose name matches a dataset in the rdlc. Finally it sets the report
' path under VAR_PATH_REPORTES and calls SetParameters, Refresh and Show. Most methods render into
' the default frmReporteBase instance, while pdmImprimirComprobante builds its own form. Option
' Compare Text makes the "A" and "S" string tests below case-insensitive.
Option Compare Text
Option Explicit On
Imports Microsoft.Reporting.WinForms
Imports System.Decimal
Public Class cseImpresion

    Private oFechaComprobante As String = Format(Now, "yyyyMMdd")
    ''' <summary>
    ''' Evaluated once when the instance is created, so every report from the same instance prints
    ''' that creation day, not the day it is printed.
    ''' </summary>
    Private oFechaddMMyyyy As String = Format(Now, "dd/MM/yyyy")
    ''' <summary>
    ''' Used only for fcnRound when the payment amounts are formatted in pdmImprimirComprobante.
    ''' </summary>
    Dim objConceptos As New cseConceptos
    Dim objFunciones As New NetComponentes.NetFunciones
    ''' <summary>
    ''' Shared scratch buffer for SQL text; each query method assigns its first SELECT fragment with
    ''' "=" and so rebuilds it from scratch on every call.
    ''' </summary>
    Dim strSQL As String
    Dim NetBDStr As NetComponentes.NetBDStr
    Dim NetBDAdaptador As New NetComponentes.NetBDAdaptador
    ''' <summary>
    ''' Holds the barcode value computed in pdmImprimirComprobante; set to Nothing there when the
    ''' comprobante is not AFIP-validated.
    ''' </summary>
    Dim oAfipImagenCodigoBarras As String
    ''' <summary>
    ''' Accumulates the payment summary line for pdmImprimirComprobante; that method resets it to
    ''' Nothing on each call before concatenating.
    ''' </summary>
    Dim oFormasdePago As String
    ''' <summary>
    ''' Replaced by a new cseBarcode on every pdmImprimirComprobante call.
    ''' </summary>
    Dim objBarcode As cseBarcode
    ''' <summary>
    ''' Read from the first row of the PROPIETARIO_BSQ parameters table when the instance is
    ''' constructed, so that table must already be loaded and non-empty or construction throws;
    ''' every report header below takes its owner fields from this row.
    ''' </summary>
    Dim oRowPropietario As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)

    ''' <summary>
    ''' Shows the current-account receipt (rptReciboCtaCte.rdlc) from the caller's
    ''' comprobantesformaspagos table. The oRowPropietario parameter shadows the field of the same
    ''' name, so the header uses the caller's row here, not the one captured at construction.
    ''' oLetraComprobante, oLeyenda and oLeyendaAdicional go straight into parameters, while
    ''' oArchivoPlantilla is accepted but the rdlc name is fixed.
    ''' </summary>
    Sub pdmImprimirReciboCtaCte(ByVal odsLiquidaciones As DataSet, ByVal oRowPropietario As DataRow, ByVal oRowPersona As DataRow, ByVal oID_Liquidacion As Integer, ByVal oLetraComprobante As String, ByVal oId_Puesto As String, ByVal oNroComprobante As String, ByVal oImp_Acobrar As Decimal, ByVal oLeyenda As String, ByVal oLeyendaAdicional As String, ByVal oArchivoPlantilla As String)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String

        '-----------------------------------------------------------------------------
        ' PARAMETROS
        '-----------------------------------------------------------------------------
        oListado.Add(New ReportParameter("txt_letra", oLetraComprobante))
        ' Receipts always carry the fixed code "00"; pdmImprimirComprobante instead builds "Código
        ' " plus the AFIP type id.
        oListado.Add(New ReportParameter("txt_codigo", "00"))
        ' The comprobante number is the two fcnCompletarCadenaIzq results, the puesto with length
        ' 4 and the number with length 8, joined by " - ".
        Dim oComprobanteNumero As String = objFunciones.fcnCompletarCadenaIzq(oId_Puesto, 4, "0"c).ToString + " - " + objFunciones.fcnCompletarCadenaIzq(oNroComprobante, 8, "0"c).ToString
        oListado.Add(New ReportParameter("txt_numerofactura", oComprobanteNumero))
        oListado.Add(New ReportParameter("txt_fecha", oFechaddMMyyyy))
        oListado.Add(New ReportParameter("txt_leyenda", oLeyenda))
        oListado.Add(New ReportParameter("txt_leyendaadicional", oLeyendaAdicional))

        oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
        oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
        oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
        ' Province and country share one parameter, separated by a single space.
        oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
        oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
        oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
        oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
        oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))
        ' Format turns the start-of-activities date into the dd/MM/yyyy text the report prints.
        oListado.Add(New ReportParameter("txt_fecha_inicioactividades", Format(oRowPropietario.Item("FECHA_INICIOACTIVIDADES"), "dd/MM/yyyy")))

        ' Datos del cliente
        oListado.Add(New ReportParameter("txt_cliente_nombre", oRowPersona.Item("NOMBRE").ToString))
        oListado.Add(New ReportParameter("txt_cliente_direccion", oRowPersona.Item("DIRECCION").ToString))
        oListado.Add(New ReportParameter("txt_cliente_codigopostal", oRowPersona.Item("CODIGOPOSTAL").ToString))
        oListado.Add(New ReportParameter("txt_cliente_provincia", oRowPersona.Item("PROVINCIA").ToString))
        ' A colon is appended so the report shows the document type as a label before the number
        ' in txt_cliente_cuit.
        oListado.Add(New ReportParameter("txt_cliente_tipodocumento", oRowPersona.Item("TIPODOCUMENTO").ToString + ":"))
        oListado.Add(New ReportParameter("txt_cliente_cuit", oRowPersona.Item("NRODOCUMENTO").ToString))
        oListado.Add(New ReportParameter("txt_cliente_tiporesponsable", oRowPersona.Item("TIPORESPONSABLE").ToString))
        oListado.Add(New ReportParameter("txt_id_liquidacion", oID_Liquidacion.ToString))
        ' The logged-in user name comes from the shared tblTablasInternas state, not from a
        ' parameter.
        oListado.Add(New ReportParameter("txt_usuario", tblTablasInternas.oUsuarioConectado))
        ' Decimal.ToString uses the current culture, so the decimal separator shown follows the
        ' machine's regional settings.
        oListado.Add(New ReportParameter("txt_imp_neto", oImp_Acobrar.ToString))


        ' The ReportDataSource name must equal the dataset name defined inside the rdlc, or the
        ' report cannot bind the table.
        odataSource.Value = odsLiquidaciones.Tables("comprobantesformaspagos")
        odataSource.Name = "comprobantesformaspagos"

        ' This is the VB default instance of frmReporteBase, shared by every method here except
        ' pdmImprimirComprobante, so all of these reports render into the same form object.
        frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
        frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptReciboCtaCte.rdlc"
        ' SetParameters comes after ReportPath because each parameter name in oListado must be
        ' defined in the loaded rdlc; an unknown name makes it throw.
        frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
        frmReporteBase.rpGeneral.LocalReport.Refresh()
        frmReporteBase.Show()

    End Sub

    ''' <summary>
    ''' Queries the comprobantes issued between the two dates, excluding type class 3, and shows
    ''' them with rptComprobantesEmitidos.rdlc. The dates are passed as strings and compared by
    ''' MySQL, so they must be in a format the server reads as a date.
    ''' </summary>
    Sub pdmReporteComprobantesEmitidos(ByVal oFechaInicio As String, ByVal oFechaFin As String)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String

        Dim sqlCMD As MySql.Data.MySqlClient.MySqlCommand
        Dim sqlCON As MySql.Data.MySqlClient.MySqlConnection
        Dim sqlADP As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim oDataTable As New DataTable
        ' Typed dataset whose comprobantesemitidos table defines the columns the rdlc expects;
        ' Fill maps query columns to it by name.
        Dim odataSet As New dsComprobantesEmitidos

        sqlCON = New MySql.Data.MySqlClient.MySqlConnection(tblTablasInternas.oConexionString)
        sqlCMD = sqlCON.CreateCommand()
        sqlCMD.CommandType = CommandType.Text
        ' The connection is opened before the Try, so a connection failure reaches the caller as
        ' the original exception instead of the rewrapped one, and the Finally close only runs
        ' once Open has succeeded.
        sqlCON.Open()
        sqlCMD.Connection = sqlCON
        Try

            strSQL = "SELECT COMPROBANTESEMITIDOS.ID_COMPROBANTEEMITIDO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.NRO_COMPROBANTE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_PUESTO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.FECHA_EMISION, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ACTIVO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_COMPROBANTECANCELA, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.NOMBRE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.DIRECCION, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.CODIGOPOSTAL, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.LOCALIDAD, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.CIUDAD, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_PROVINCIA, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_TIPORESPONSABLE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.AFIP_CAE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.AFIP_FECHAVENCIMIENTO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.AFIP_CODIGOBARRAS, "
            ' Amounts are multiplied by the comprobante type's COE_CAJA and keep their column
            ' names through the aliases, so the report gets scaled values under the usual names;
            ' with COE_CAJA = -1, an IMP_BRUTO of 100 is listed as -100.
            strSQL = strSQL & " COMPROBANTESEMITIDOS.IMP_BRUTO * TIPOSCOMPROBANTES.COE_CAJA AS IMP_BRUTO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.POR_DESCUENTO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.IMP_DESCUENTO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.IMP_ALICUOTA * TIPOSCOMPROBANTES.COE_CAJA AS IMP_ALICUOTA, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.IMP_NETO * TIPOSCOMPROBANTES.COE_CAJA AS IMP_NETO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.AUD_FEC_MODIF, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.DESCRIPCION AS TIPOCOMPROBANTE, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.PLAZO_ANULACION, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.ID_AFIPTIPOCOMPROBANTE, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.ID_TIPO, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.COE_CAJA, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.COE_CTACTE, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.TITULO, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.LETRA, "
            strSQL = strSQL & " TIPOSCOMPROBANTES.AFIP_VALIDA "
            strSQL = strSQL & " FROM COMPROBANTESEMITIDOS "
            ' A LEFT JOIN is used, but the WHERE test on TIPOSCOMPROBANTES.ID_TIPO is NULL for
            ' unmatched rows, so comprobantes without a type row are dropped all the same.
            strSQL = strSQL & " LEFT JOIN TIPOSCOMPROBANTES ON TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE = COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE "


            strSQL = strSQL & " WHERE TIPOSCOMPROBANTES.ID_TIPO <> 3 AND "
            ' BETWEEN includes both ends, so comprobantes dated exactly on oFechaInicio or
            ' oFechaFin are included.
            strSQL = strSQL & " COMPROBANTESEMITIDOS.FECHA_EMISION BETWEEN @FechaInicio AND @FechaFin"

            sqlCMD.CommandText = strSQL
            ' The dates are bound as parameters rather than concatenated into strSQL, so their
            ' text never becomes part of the SQL statement.
            sqlCMD.Parameters.AddWithValue("@FechaInicio", oFechaInicio)
            sqlCMD.Parameters.AddWithValue("@FechaFin", oFechaFin)
            sqlADP.SelectCommand = sqlCMD
            ' Only the typed table is filled; oDataTable is not used in this method.
            sqlADP.Fill(odataSet.Tables("comprobantesemitidos"))

            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))

            odataSource.Value = odataSet.Tables("comprobantesemitidos")
            odataSource.Name = "comprobantesemitidos"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptComprobantesEmitidos.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            ' Callers receive a plain Exception that carries only the original message text,
            ' without its type or inner exception.
            Throw New Exception(ex.Message)
        Finally
            ' Runs whether or not the report built, so the connection opened above is closed on
            ' both paths.
            sqlCON.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Builds the detailed VAT subledger. It reads every alíquota row of type class 1 comprobantes
    ''' in the date range, folds them into one SUBDIARIOIVADETALLADO row per comprobante, and shows
    ''' the result with rptSubdiarioIVA_Detallado.rdlc.
    ''' </summary>
    Sub pdmReporteSubdiarioIVADetallado(ByVal oFechaInicio As String, ByVal oFechaFin As String)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String

        Dim sqlCMD As MySql.Data.MySqlClient.MySqlCommand
        Dim sqlCON As MySql.Data.MySqlClient.MySqlConnection
        Dim sqlADP As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim oDataTable As New DataTable
        Dim odataSet As New dsComprobantesEmitidos

        sqlCON = New MySql.Data.MySqlClient.MySqlConnection(tblTablasInternas.oConexionString)
        sqlCMD = sqlCON.CreateCommand()
        sqlCMD.CommandType = CommandType.Text
        sqlCON.Open()
        sqlCMD.Connection = sqlCON
        Try

            strSQL = "SELECT COMPROBANTESALICUOTAS.ID_COMPROBANTEALICUOTA, "
            strSQL = strSQL + "COMPROBANTESALICUOTAS.ID_COMPROBANTEEMITIDO, "
            strSQL = strSQL + "COMPROBANTESALICUOTAS.POR_ALICUOTA, "
            ' Both amount columns are scaled by COE_CAJA here, so the sums built in the loop below
            ' already carry each type's factor.
            strSQL = strSQL + "COMPROBANTESALICUOTAS.IMP_ALICUOTA * TIPOSCOMPROBANTES.COE_CAJA AS IMP_ALICUOTA, "
            strSQL = strSQL + "COMPROBANTESALICUOTAS.IMP_NETO * TIPOSCOMPROBANTES.COE_CAJA AS IMP_NETO, "
            strSQL = strSQL + "COMPROBANTESALICUOTAS.ID_TIPOALICUOTA, "
            strSQL = strSQL + "COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE, "
            strSQL = strSQL + "COMPROBANTESEMITIDOS.NRO_COMPROBANTE, "
            strSQL = strSQL + "COMPROBANTESEMITIDOS.ID_PUESTO, "
            strSQL = strSQL + "COMPROBANTESEMITIDOS.FECHA_EMISION, "
            strSQL = strSQL + "COMPROBANTESEMITIDOS.NOMBRE, "
            strSQL = strSQL + "COMPROBANTESEMITIDOS.NRODOCUMENTO, "
            strSQL = strSQL + "TIPOSCOMPROBANTES.ID_TIPO, "
            strSQL = strSQL + "TIPOSCOMPROBANTES.DESCRIPCION, "
            strSQL = strSQL + "TIPOSCOMPROBANTES.COE_CAJA,  " 'COEFICIENTE DE APORTE DE CAJA
            strSQL = strSQL + "TIPOSCOMPROBANTES.COE_CTACTE,  " 'COEFICIENTE DE APORTE DE CTACTE
            strSQL = strSQL + "TIPOSCOMPROBANTES.TITULO,  "
            strSQL = strSQL + "TIPOSCOMPROBANTES.LETRA "
            strSQL = strSQL + "FROM COMPROBANTESALICUOTAS "
            strSQL = strSQL + "LEFT JOIN COMPROBANTESEMITIDOS ON COMPROBANTESEMITIDOS.ID_COMPROBANTEEMITIDO = COMPROBANTESALICUOTAS.ID_COMPROBANTEEMITIDO "
            strSQL = strSQL + "LEFT JOIN TIPOSCOMPROBANTES ON TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE = COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE  "
            ' Only comprobantes whose type has ID_TIPO = 1 are kept; rows whose comprobante or
            ' type does not join get NULL there and fall out as well.
            strSQL = strSQL & "WHERE TIPOSCOMPROBANTES.ID_TIPO = 1 AND "
            strSQL = strSQL & "COMPROBANTESEMITIDOS.FECHA_EMISION BETWEEN @FechaInicio AND @FechaFin"

            sqlCMD.CommandText = strSQL
            sqlCMD.Parameters.AddWithValue("@FechaInicio", oFechaInicio)
            sqlCMD.Parameters.AddWithValue("@FechaFin", oFechaFin)
            sqlADP.SelectCommand = sqlCMD
            ' Filled into an untyped DataTable, so its columns come from the query aliases; the
            ' grouped output goes to the typed table in odataSet instead.
            sqlADP.Fill(oDataTable)


            '**************************************************************************
            ' COMPLETAMOS EL DATASET POR COMPROBANTE-ALICUOTA
            '-------------------------------------------------------------------------
            Dim odatarowSubdiarioIVA As DataRow
            Dim oFiltro As String
            Dim oDatarowComprobantesAlicuotas As DataRow

            ' Each alíquota row is merged into the output row of its comprobante. Example:
            ' comprobante 7 with rows (21%, neto 100, IVA 21) then (0%, neto 50, IVA 0) first
            ' creates IMP_NETO 100, IMP_NETONOGRAVADO 0, IMP_ALICUOTA 21, POR_ALICUOTA 21,
            ' IMP_TOTAL 121. The second row then adds IMP_NETONOGRAVADO 50, which makes IMP_TOTAL
            ' 171.
            For Each oDatarowComprobantesAlicuotas In oDataTable.Rows
                ' CInt turns the id into plain digits, so the filter reads like
                ' "ID_COMPROBANTEEMITIDO = 7" and DataTable.Select can compare it numerically.
                oFiltro = "ID_COMPROBANTEEMITIDO = " & CInt(oDatarowComprobantesAlicuotas.Item("ID_COMPROBANTEEMITIDO"))

                ' An existing output row means this comprobante was already seen, so the values
                ' are added to it rather than creating a second row.
                If odataSet.Tables("SUBDIARIOIVADETALLADO").Select(oFiltro).Count > 0 Then

                    odatarowSubdiarioIVA = odataSet.Tables("SUBDIARIOIVADETALLADO").Select(oFiltro).FirstOrDefault()

                    ' A zero rate marks the amount as not taxed, so it goes to IMP_NETONOGRAVADO;
                    ' any other rate adds to IMP_NETO.
                    If CType(oDatarowComprobantesAlicuotas.Item("POR_ALICUOTA"), Decimal) = 0 Then

                        '-IMPORTE NETO NO GRAVADO
                        odatarowSubdiarioIVA.Item("IMP_NETONOGRAVADO") = CType(odatarowSubdiarioIVA.Item("IMP_NETONOGRAVADO"), Decimal) + CType(oDatarowComprobantesAlicuotas.Item("IMP_NETO"), Decimal)
                    Else

                        '-IMPORTE NETONO
                        odatarowSubdiarioIVA.Item("IMP_NETO") = CType(odatarowSubdiarioIVA.Item("IMP_NETO"), Decimal) + CType(oDatarowComprobantesAlicuotas.Item("IMP_NETO"), Decimal)
                    End If
                    '-IMPORTE ALICUOTA
                    odatarowSubdiarioIVA.Item("IMP_ALICUOTA") = CType(odatarowSubdiarioIVA.Item("IMP_ALICUOTA"), Decimal) + CType(oDatarowComprobantesAlicuotas.Item("IMP_ALICUOTA"), Decimal)
                    '-PORCENTAJE
                    odatarowSubdiarioIVA.Item("POR_ALICUOTA") = CType(odatarowSubdiarioIVA.Item("POR_ALICUOTA"), Decimal) + CType(oDatarowComprobantesAlicuotas.Item("POR_ALICUOTA"), Decimal)

                    '-IMPORTE TOTAL
                    odatarowSubdiarioIVA.Item("IMP_TOTAL") = CType(odatarowSubdiarioIVA.Item("IMP_TOTAL"), Decimal) + CType(oDatarowComprobantesAlicuotas.Item("IMP_ALICUOTA"), Decimal) _
                                                                                                     + CType(oDatarowComprobantesAlicuotas.Item("IMP_NETO"), Decimal)



                Else
                    '-IMPORTE NETO NO GRAVADO
                    odatarowSubdiarioIVA = odataSet.Tables("SUBDIARIOIVADETALLADO").NewRow
                    ' Both net columns start at 0 so that a later row for the same comprobante can
                    ' CType them to Decimal and add, instead of reading DBNull.
                    odatarowSubdiarioIVA("IMP_NETONOGRAVADO") = 0
                    odatarowSubdiarioIVA("IMP_NETO") = 0
                    '-ID_COMPROBANTEALICUOTA
                    odatarowSubdiarioIVA("ID_COMPROBANTEALICUOTA") = oDatarowComprobantesAlicuotas.Item("ID_COMPROBANTEALICUOTA")
                    '-ID_COMPROBANTEEMITIDO
                    odatarowSubdiarioIVA("ID_COMPROBANTEEMITIDO") = oDatarowComprobantesAlicuotas.Item("ID_COMPROBANTEEMITIDO")
                    If CType(oDatarowComprobantesAlicuotas.Item("POR_ALICUOTA"), Decimal) = 0 Then
                        '-IMPORTE NETO NO GRAVADO
                        odatarowSubdiarioIVA("IMP_NETONOGRAVADO") = oDatarowComprobantesAlicuotas.Item("IMP_NETO")
                    Else
                        '-IMPORTE NETONO
                        odatarowSubdiarioIVA("IMP_NETO") = oDatarowComprobantesAlicuotas.Item("IMP_NETO")
                    End If
                    '-IMPORTE ALICUOTA
                    odatarowSubdiarioIVA("IMP_ALICUOTA") = oDatarowComprobantesAlicuotas.Item("IMP_ALICUOTA")
                    '-PORCENTAJE
                    odatarowSubdiarioIVA("POR_ALICUOTA") = oDatarowComprobantesAlicuotas.Item("POR_ALICUOTA")
                    '-FECHA EMISION
                    odatarowSubdiarioIVA("FECHA_EMISION") = Format(oDatarowComprobantesAlicuotas.Item("FECHA_EMISION"), "dd/MM/yyyy")
                    '-TIPO DE COMPROBANTEALICUOTA
                    odatarowSubdiarioIVA("TITULO") = oDatarowComprobantesAlicuotas.Item("TITULO")
                    odatarowSubdiarioIVA("DESCRIPCION") = oDatarowComprobantesAlicuotas.Item("DESCRIPCION")
                    '-NRO_COMPROBANTE
                    odatarowSubdiarioIVA("NRO_COMPROBANTE") = oDatarowComprobantesAlicuotas.Item("NRO_COMPROBANTE")
                    '-NOMBRE                
                    odatarowSubdiarioIVA("NOMBRE") = oDatarowComprobantesAlicuotas.Item("NOMBRE")
                    '-NRODOCUMENTO
                    odatarowSubdiarioIVA("NRODOCUMENTO") = oDatarowComprobantesAlicuotas.Item("NRODOCUMENTO")

                    '-IMPORTE TOTAL
                    odatarowSubdiarioIVA("IMP_TOTAL") = CType(oDatarowComprobantesAlicuotas.Item("IMP_NETO"), Decimal) + CType(oDatarowComprobantesAlicuotas.Item("IMP_ALICUOTA"), Decimal)

                    odataSet.Tables("SUBDIARIOIVADETALLADO").Rows.Add(odatarowSubdiarioIVA)
                End If

                ' Commits the row states after each source row; the Select calls above find the
                ' rows either way.
                odataSet.Tables("SUBDIARIOIVADETALLADO").AcceptChanges()

            Next


            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))

            ' Lowercase here while the loop used uppercase; DataSet.Tables finds the table
            ' case-insensitively when only one table matches, and the report source name must
            ' match the rdlc dataset.
            odataSource.Value = odataSet.Tables("subdiarioivadetallado")
            odataSource.Name = "subdiarioivadetallado"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptSubdiarioIVA_Detallado.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            sqlCON.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Shows rptComprobantesEmitidos.rdlc from a comprobantesemitidos table the caller has already
    ''' filled, with no database query, so the caller decides which rows appear.
    ''' </summary>
    Sub pdmReporteComprobantesEmitidos_modificado(ByVal odataSet As DataSet)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String

        Try

            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))

            odataSource.Value = odataSet.Tables("comprobantesemitidos")
            odataSource.Name = "comprobantesemitidos"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptComprobantesEmitidos.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows rptEstadoCtasCtes.rdlc from the caller's liquidaciones_bsq table with the standard
    ''' owner header; no query is run.
    ''' </summary>
    Sub pdmReporteEstadoCtasCtes(ByVal odataSet As DataSet)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String

        Try

            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))

            odataSource.Value = odataSet.Tables("liquidaciones_bsq")
            odataSource.Name = "liquidaciones_bsq"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptEstadoCtasCtes.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Prints the cover sheet (rptCaratula.rdlc) for the expediente selected in the grid. The grid
    ''' must have a current row with an ID_EXPEDIENTE cell, and that id must exist in the
    ''' EXPEDIENTES table of odataSet.
    ''' </summary>
    Sub pdmReporteCaratula(ByVal odataSet As DataSet, dgExpediente As DataGridView)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String

        Try


            Dim dttabla As New DataTable
            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))

            ' CInt turns the grid cell into the numeric filter "ID_EXPEDIENTE = n".
            Dim strfiltro As String = "ID_EXPEDIENTE = " & CInt(dgExpediente.CurrentRow.Cells("ID_EXPEDIENTE").Value)
            ' Clone copies only the schema, so the report table starts empty with the same
            ' columns.
            dttabla = odataSet.Tables("Expedientes").Clone
            Dim odtRow As DataRow = dttabla.NewRow
            ' First throws when no expediente row matches the filter, and the Catch then rethrows
            ' its message.
            odtRow = odataSet.Tables("EXPEDIENTES").Select(strfiltro).First
            ' ImportRow copies the matching row into the cloned table, so the report binds to just
            ' this one expediente.
            dttabla.ImportRow(odtRow)

            odataSource.Value = dttabla
            odataSource.Name = "Expedientes"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptCaratula.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Lists the current-account payments of the given accounts in a date range with
    ''' rptEstadodetalladoCtasCtes.rdlc. oCuentasCorrientesABuscar is a comma-separated list of
    ''' account ids.
    ''' </summary>
    Sub pdmReporteEstadoDetalladoCtasCtes(ByVal oFechaInicio As String, ByVal oFechaFin As String, ByVal oCuentasCorrientesABuscar As String)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)
        Dim oProvincia_Pais As String
        Dim sqlCMD As MySql.Data.MySqlClient.MySqlCommand
        Dim sqlCON As MySql.Data.MySqlClient.MySqlConnection
        Dim sqlADP As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim oDataTable As New DataTable
        Dim odataSet As New dsLiquidaciones


        sqlCON = New MySql.Data.MySqlClient.MySqlConnection(tblTablasInternas.oConexionString)
        sqlCMD = sqlCON.CreateCommand()
        sqlCMD.CommandType = CommandType.Text
        sqlCON.Open()
        sqlCMD.Connection = sqlCON


        Try

            strSQL = "SELECT COMPROBANTESEMITIDOS.ID_COMPROBANTEEMITIDO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.NRO_COMPROBANTE, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ID_PUESTO, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.FECHA_EMISION, "
            strSQL = strSQL & " COMPROBANTESEMITIDOS.ACTIVO, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.ID_COMPROBANTEFORMAPAGO, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.ID_CUENTACORRIENTE, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.ID_LIQUIDACION, "
            ' IMP_SALDO is returned three times, scaled by COE_CAJA, as IMP_SALDO, IMP_ACOBRAR and
            ' IMP_SALDO_ACTUAL, so the typed comprobantesformaspagos table gets all three columns
            ' with the same starting value.
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.IMPORTE * TIPOSCOMPROBANTES.COE_CAJA AS IMPORTE, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.IMP_SALDO * TIPOSCOMPROBANTES.COE_CAJA AS IMP_SALDO, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.IMP_SALDO * TIPOSCOMPROBANTES.COE_CAJA AS IMP_ACOBRAR, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.IMP_SALDO * TIPOSCOMPROBANTES.COE_CAJA AS IMP_SALDO_ACTUAL, "
            strSQL = strSQL & " COMPROBANTESFORMASPAGOS.AUD_FEC_MODIF,TIPOSFORMASPAGOS.DESCRIPCION AS TIPOFORMAPAGO,"
            strSQL = strSQL & " DATOSPERSONALES.NOMBRE, TIPOSCOMPROBANTES.DESCRIPCION "

            strSQL = strSQL & " FROM COMPROBANTESEMITIDOS "

            strSQL = strSQL & " LEFT JOIN COMPROBANTESFORMASPAGOS ON COMPROBANTESFORMASPAGOS.ID_COMPROBANTEEMITIDO = COMPROBANTESEMITIDOS.ID_COMPROBANTEEMITIDO "
            strSQL = strSQL & " LEFT JOIN TIPOSFORMASPAGOS ON TIPOSFORMASPAGOS.ID_TIPOFORMAPAGO = COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO "
            strSQL = strSQL & " LEFT JOIN TIPOSCOMPROBANTES ON TIPOSCOMPROBANTES.ID_TIPOCOMPROBANTE = COMPROBANTESEMITIDOS.ID_TIPOCOMPROBANTE "
            strSQL = strSQL & " LEFT JOIN CUENTASCORRIENTES ON CUENTASCORRIENTES.ID_CUENTACORRIENTE = COMPROBANTESFORMASPAGOS.ID_CUENTACORRIENTE "
            strSQL = strSQL & " LEFT JOIN DATOSPERSONALES ON DATOSPERSONALES.ID_PERSONA = CUENTASCORRIENTES.ID_PERSONA "

            ' One parameter is created per id, so "3, 8" becomes @CuentaCorriente0 = "3" and
            ' @CuentaCorriente1 = "8" and the clause reads IN
            ' (@CuentaCorriente0,@CuentaCorriente1). An empty input still yields one parameter
            ' holding an empty string.
            Dim oCuentas() As String = oCuentasCorrientesABuscar.Split(","c)
            Dim oParametrosCuentas As New List(Of String)
            For oIndice As Integer = 0 To oCuentas.Length - 1
                oParametrosCuentas.Add("@CuentaCorriente" & oIndice)
                ' Trim strips the spaces around each id taken from the comma-separated list.
                sqlCMD.Parameters.AddWithValue("@CuentaCorriente" & oIndice, oCuentas(oIndice).Trim)
            Next

            strSQL = strSQL & " WHERE COMPROBANTESFORMASPAGOS.ID_CUENTACORRIENTE  IN (" + String.Join(",", oParametrosCuentas) + " ) "
            ' Restricts the rows to payment form type 2; the WHERE on COMPROBANTESFORMASPAGOS also
            ' drops comprobantes that have no payment row.
            strSQL = strSQL & " AND COMPROBANTESFORMASPAGOS.ID_TIPOFORMAPAGO = 2 "

            strSQL = strSQL & " AND COMPROBANTESEMITIDOS.FECHA_EMISION BETWEEN @FechaInicio AND @FechaFin"

            sqlCMD.CommandText = strSQL
            sqlCMD.Parameters.AddWithValue("@FechaInicio", oFechaInicio)
            sqlCMD.Parameters.AddWithValue("@FechaFin", oFechaFin)
            sqlADP.SelectCommand = sqlCMD
            ' Fills the typed dsLiquidaciones table so its column names line up with the rdlc
            ' dataset of the same name.
            sqlADP.Fill(odataSet.Tables("comprobantesformaspagos"))

            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))
            odataSource.Value = odataSet.Tables("comprobantesformaspagos")
            odataSource.Name = "comprobantesformaspagos"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptEstadodetalladoCtasCtes.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            sqlCON.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Renders a comprobante into a new frmReporteBase instance. The report uses the caller's rdlc
    ''' template, the comprobantesdetalles rows, and for letter "A" the non-zero alíquota rows. The
    ''' header parameters cover number, legends, payment summary, owner and customer data, totals,
    ''' CAE and the barcode value. The amount parameters arrive as strings and are passed through
    ''' unchanged.
    ''' </summary>
    Sub pdmImprimirComprobante(ByVal oDataSet As DataSet, _
                               ByVal oComprobanteTipo As Integer, _
                               ByVal oComprobanteTitulo As String, _
                               ByVal oComprobanteLetra As String, _
                               ByVal oComprobanteLeyenda As String, _
                               ByVal oComprobanteAfipValida As String, _
                               ByVal oComprobante_Id_AFIPTipoComprobante As String, _
                               ByVal oComprobanteLeyendaAdicional As String, _
                               ByVal oComprobanteArchivoPlantilla As String, _
                               ByVal oId_Puesto As String, _
                               ByVal oNro_factura As String, _
                               ByVal oAfipCAE As String, _
                               ByVal oAfipFechaVencimiento As String, _
                               ByVal oAfipCodigoBarras As String, _
                               ByVal oId_Persona As Integer, _
                               ByVal objDatosPersonales As cseDatosPersonales, _
                               ByVal oImp_Descuento As String, _
                               ByVal oImp_Neto As String, _
                               ByVal oImp_Alicuota As String, _
                               ByVal oImp_NetoConIva As String, _
                               ByVal oImp_Bruto As String, _
                               ByVal oEsFacturador As Boolean)

        Dim odataSource As New ReportDataSource
        Dim odataSourceAlicuotas As New ReportDataSource
        ' A fresh form per call, unlike the other methods, so each printed comprobante gets its
        ' own viewer and its own data sources.
        Dim oFrmReporte As New frmReporteBase
        Dim oListado As New List(Of ReportParameter)
        Dim oTitulo As String = Nothing
        Dim oProvincia_Pais As String
        Dim oDataTableComprobantesAlicuotas_Procesado As DataTable
        objBarcode = New cseBarcode()



        Try
            ' Both branches keep the same title; only a type other than 1 gets " - No Fiscal "
            ' appended to the legend.
            If oComprobanteTipo = 1 Then
                oTitulo = oComprobanteTitulo
            Else
                oTitulo = oComprobanteTitulo
                oComprobanteLeyenda = oComprobanteLeyenda + " - No Fiscal "

            End If


            oListado.Add(New ReportParameter("txt_letra", oComprobanteLetra))
            oListado.Add(New ReportParameter("txt_codigo", "Código " + oComprobante_Id_AFIPTipoComprobante))
            Dim oComprobanteNumero As String = objFunciones.fcnCompletarCadenaIzq(oId_Puesto, 4, "0"c).ToString + " - " + objFunciones.fcnCompletarCadenaIzq(oNro_factura, 8, "0"c).ToString
            oListado.Add(New ReportParameter("txt_numerofactura", oComprobanteNumero))
            oListado.Add(New ReportParameter("txt_fecha", oFechaddMMyyyy))
            oListado.Add(New ReportParameter("txt_leyenda", oComprobanteLeyenda))

            ' Resetting to Nothing keeps the summary of a previous call out of this one; VB treats
            ' Nothing as an empty string in the concatenations below.
            oFormasdePago = Nothing
            ' When oEsFacturador is true the summary comes from the PAGOS table, keeping only rows
            ' with ID_TIPOPAGO of 5 or more. Otherwise every COMPROBANTESFORMASPAGOS row is
            ' listed. Each entry is "description: rounded amount " followed by a space.
            If oEsFacturador Then
                For Each oDataRow As DataRow In oDataSet.Tables("PAGOS").Rows
                    If CInt(oDataRow.Item("ID_TIPOPAGO")) >= 5 Then
                        ' CDec converts IMPORTE before fcnRound, and CStr renders the rounded
                        ' result in the current culture.
                        oFormasdePago = oFormasdePago + oDataRow.Item("DESCRIPCION").ToString + ": " + CStr(objConceptos.fcnRound(CDec(oDataRow("IMPORTE")))) + " "
                    End If
                Next
            Else
                For Each oDataRow As DataRow In oDataSet.Tables("COMPROBANTESFORMASPAGOS").Rows
                    oFormasdePago = oFormasdePago + oDataRow.Item("TIPOFORMAPAGO").ToString + ": " + CStr(objConceptos.fcnRound(CDec(oDataRow("IMPORTE")))) + " "
                Next
            End If

            ' The payment summary is printed first, then a line break and the caller's extra
            ' legend, all in one parameter.
            oListado.Add(New ReportParameter("txt_leyendaadicional", oFormasdePago + vbCrLf + oComprobanteLeyendaAdicional))
            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))
            oListado.Add(New ReportParameter("txt_direccion", oRowPropietario.Item("DIRECCION").ToString))
            oListado.Add(New ReportParameter("txt_codigopostal", oRowPropietario.Item("CODIGOPOSTAL").ToString))
            oProvincia_Pais = oRowPropietario.Item("PROVINCIA").ToString + " " + oRowPropietario.Item("PAIS").ToString
            oListado.Add(New ReportParameter("txt_provincia", oProvincia_Pais))
            oListado.Add(New ReportParameter("txt_tiporesponsable", oRowPropietario.Item("DESCRIPCION").ToString))
            oListado.Add(New ReportParameter("txt_cuit", oRowPropietario.Item("CUIT").ToString))
            oListado.Add(New ReportParameter("txt_ingresosbrutos", oRowPropietario.Item("INGRESOSBRUTOS").ToString))
            oListado.Add(New ReportParameter("txt_fecha_inicioactividades", Format(oRowPropietario.Item("FECHA_INICIOACTIVIDADES"), "dd/MM/yyyy")))

            ' Datos del cliente
            oListado.Add(New ReportParameter("txt_cliente_nombre", If(oId_Persona > 0, objDatosPersonales.Nombre, "")))
            ' When oId_Persona is 0 or less every customer field is blank, so objDatosPersonales
            ' is only read for a positive id.
            oListado.Add(New ReportParameter("txt_cliente_direccion", If(oId_Persona > 0, objDatosPersonales.Direccion, "")))
            oListado.Add(New ReportParameter("txt_cliente_codigopostal", If(oId_Persona > 0, objDatosPersonales.CodigoPostal, "")))
            oListado.Add(New ReportParameter("txt_cliente_provincia", If(oId_Persona > 0, objDatosPersonales.Provincia, "")))
            oListado.Add(New ReportParameter("txt_cliente_tipodocumento", If(oId_Persona > 0, objDatosPersonales.TipoDocumento + ":", "")))
            oListado.Add(New ReportParameter("txt_cliente_cuit", If(oId_Persona > 0, objDatosPersonales.NroDocumento, "")))
            oListado.Add(New ReportParameter("txt_cliente_tiporesponsable", If(oId_Persona > 0, objDatosPersonales.TipoResponsable, "")))

            oListado.Add(New ReportParameter("txt_comprobante", oTitulo))
            oListado.Add(New ReportParameter("txt_Total_imp_descuento", oImp_Descuento))
            oListado.Add(New ReportParameter("txt_Total_imp_neto", oImp_Neto))

            ' Only letter "A" comprobantes (either case, due to Option Compare Text) get an
            ' alíquota data source; other letters register none.
            If oComprobanteLetra = "A" Then

                'Elimino las alícuotas en cero para el reporte, si la letra es A
                oDataTableComprobantesAlicuotas_Procesado = New DataTable
                ' Merge copies the rows into a new table, so the deletions below act only on this
                ' copy and not on the caller's comprobantesalicuotas table.
                oDataTableComprobantesAlicuotas_Procesado.Merge(oDataSet.Tables("comprobantesalicuotas"))
                For Each oDataRow As DataRow In oDataTableComprobantesAlicuotas_Procesado.Rows
                    ' Rows with a zero rate are marked deleted so the report shows only the taxed
                    ' rates.
                    If CType(oDataRow.Item("por_alicuota"), Decimal) = 0 Then oDataRow.Delete()
                Next
                ' AcceptChanges removes the rows marked deleted, leaving only non-zero rates in
                ' the table bound to the report.
                oDataTableComprobantesAlicuotas_Procesado.AcceptChanges()



                odataSourceAlicuotas.Value = oDataTableComprobantesAlicuotas_Procesado
                odataSourceAlicuotas.Name = "comprobantesalicuotas"
                oFrmReporte.rpGeneral.LocalReport.DataSources.Add(odataSourceAlicuotas)
            End If


            oListado.Add(New ReportParameter("txt_Total_imp_netoconiva", oImp_NetoConIva))
            oListado.Add(New ReportParameter("txt_Total_imp_bruto", oImp_Bruto))

            oListado.Add(New ReportParameter("txt_cae", oAfipCAE))
            oListado.Add(New ReportParameter("txt_fechavencimiento", oAfipFechaVencimiento))

            ' The barcode value is computed only when oComprobanteAfipValida is "S" (either case);
            ' otherwise the parameter is sent as Nothing.
            If oComprobanteAfipValida = "S" Then oAfipImagenCodigoBarras = objBarcode.ITF25(oAfipCodigoBarras) Else oAfipImagenCodigoBarras = Nothing

            oListado.Add(New ReportParameter("txt_imagencodigobarras", oAfipImagenCodigoBarras))

            ' The detail lines always come from the caller's comprobantesdetalles table, whatever
            ' the letter.
            odataSource.Value = oDataSet.Tables("comprobantesdetalles")
            odataSource.Name = "comprobantesdetalles"
            oFrmReporte.rpGeneral.LocalReport.DataSources.Add(odataSource)



            ' The rdlc file name comes from the caller, so different comprobante types can use
            ' different templates with the same parameter set.
            oFrmReporte.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + oComprobanteArchivoPlantilla

            ' One collated copy is set on the viewer's printer settings, which apply when the user
            ' prints from the shown form.
            oFrmReporte.rpGeneral.PrinterSettings.Copies = 1

            oFrmReporte.rpGeneral.PrinterSettings.Collate = True

            ' Called after the template path is set, because every parameter added above must
            ' exist in that template.
            oFrmReporte.rpGeneral.LocalReport.SetParameters(oListado)
            oFrmReporte.rpGeneral.LocalReport.Refresh()
            oFrmReporte.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the logged-in user's notes created between the two dates with rptnotasxusuario.rdlc.
    ''' </summary>
    Sub pdmReporteNotas(ByVal oFechaInicio As String, ByVal oFechaFin As String)

        Dim odataSource As New ReportDataSource
        Dim oListado As New List(Of ReportParameter)

        Dim sqlCMD As MySql.Data.MySqlClient.MySqlCommand
        Dim sqlCON As MySql.Data.MySqlClient.MySqlConnection
        Dim sqlADP As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim oDataTable As New DataTable
        Dim odataSet As New dsNotas

        sqlCON = New MySql.Data.MySqlClient.MySqlConnection(tblTablasInternas.oConexionString)
        sqlCMD = sqlCON.CreateCommand()
        sqlCMD.CommandType = CommandType.Text
        sqlCON.Open()
        sqlCMD.Connection = sqlCON
        Try

            strSQL = "SELECT ID_NOTA, "
            strSQL = strSQL & " ID_USUARIO, "
            strSQL = strSQL & " DESCRIPCION, "
            strSQL = strSQL & " MARCA, "
            strSQL = strSQL & " AUD_FEC_MODIF, "
            strSQL = strSQL & " AUD_FEC_ALTA "

            strSQL = strSQL & " FROM NOTAS"

            ' Notes are restricted to the connected user and filtered on AUD_FEC_ALTA, their
            ' creation date, both ends included.
            strSQL = strSQL + " WHERE ID_USUARIO = @IdUsuario AND "
            strSQL = strSQL + " AUD_FEC_ALTA BETWEEN @FechaInicio AND @FechaFin"

            sqlCMD.CommandText = strSQL
            ' The user id from the shared tblTablasInternas state is bound as a string parameter.
            sqlCMD.Parameters.AddWithValue("@IdUsuario", CStr(tblTablasInternas.oIdUsuarioConectado))
            sqlCMD.Parameters.AddWithValue("@FechaInicio", oFechaInicio)
            sqlCMD.Parameters.AddWithValue("@FechaFin", oFechaFin)
            sqlADP.SelectCommand = sqlCMD
            sqlADP.Fill(odataSet.Tables("notas_bsq"))


            ' This report takes only the user name and owner name as parameters, not the full
            ' owner header the other reports use.
            oListado.Add(New ReportParameter("txt_usuario", tblTablasInternas.oUsuarioConectado))
            oListado.Add(New ReportParameter("txt_nombre", oRowPropietario.Item("NOMBRE").ToString))

            odataSource.Value = odataSet.Tables("notas_bsq")
            odataSource.Name = "notas_bsq"

            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(odataSource)
            frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES + "rptnotasxusuario.rdlc"
            frmReporteBase.rpGeneral.LocalReport.SetParameters(oListado)
            frmReporteBase.rpGeneral.LocalReport.Refresh()
            frmReporteBase.Show()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            sqlCON.Close()
        End Try

    End Sub

End Class
