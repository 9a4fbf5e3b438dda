' Supports the billing screen. It lays out the grid of lines to bill and loads the list of posts
' and the list of people into typed datasets through the NetComponentes query builder. It reads
' the active voucher types a post may use directly from MySQL, and it adds up a table of billed
' lines into a cseImportesTotales. The loaders replace the shared NetBDStr and dataset fields on
' every call, so each call starts from a fresh builder and a fresh dataset. Every method rethrows
' any failure as a plain Exception that carries only the original message, so callers never see
' the original exception type.
Imports torrotia.tblTablasInternas
Imports NetComponentes
Imports NetComponentes.frmNet
Imports NetComponentes.clsNet
Imports MySql.Data.MySqlClient

Public Class cseFacturador

    Private oTotal As Decimal
    Private oDescuento As Decimal

    ''' <summary>
    ''' Query builder shared by the loaders; each loader replaces it with a new instance before
    ''' building its statement.
    ''' </summary>
    Private NetBDStr As NetBDStr
    Private dsetComprobantes As dsComprobantes
    Private dsetFacturador As dsFacturador
    ''' <summary>
    ''' Selects which voucher types fcnCargarComprobantesxPuestoParaFacturar returns; the members
    ''' take the default values 0 to 3, and Ninguno means no specific type was asked for.
    ''' </summary>
    Public Enum Identificador
        Ninguno
        Fiscal
        NoFiscal
        ReciboCTaCte
    End Enum

    ''' <summary>
    ''' Expects a grid bound to the billed lines that has every column named here; a missing name
    ''' makes Columns return Nothing and the assignment throws. Keys, alícuota ids and the per-unit
    ''' net amounts are hidden, and the per-quantity discount and net-with-VAT amounts are the
    ''' visible right-aligned money columns.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ID_EXPEDIENTE").Visible = False
            .Columns("ID_EXPEDIENTECONCEPTO").Visible = False
            .Columns("ID_GRUPOCONCEPTO").Visible = False
            .Columns("ID_TIPOCONCEPTO").Visible = False
            .Columns("ID_TIPOMONEDA").Visible = False
            .Columns("TIPO").Visible = False
            .Columns("IMP_DESCUENTO").Visible = False
            .Columns("POR_DESCUENTO").Visible = False
            .Columns("IMP_NETO").Visible = False
            .Columns("IMP_ALICUOTAXCANTIDAD").Visible = False
            .Columns("ID_TIPOALICUOTA").Visible = False
            .Columns("IMP_NETOXCANTIDAD").Visible = False
            .Columns("ID_CONCEPTO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("GRUPO").HeaderText = "Grupo"
            .Columns("IMP_UNITARIO").HeaderText = "Imp. Unitario"
            .Columns("IMP_UNITARIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("IMP_DESCUENTOXCANTIDAD").HeaderText = "Imp. Descuento"
            .Columns("IMP_DESCUENTOXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("IMP_NETOCONIVAXCANTIDAD").HeaderText = "Imp. Neto"
            .Columns("IMP_NETOCONIVAXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("CANTIDAD").HeaderText = "Cantidad"
            .Columns("CANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("POR_ALICUOTA").HeaderText = "% Alicuota"
            .Columns("POR_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With
    End Sub

    ''' <summary>
    ''' Builds a SELECT of ID_PUESTO and DESCRIPCION from PUESTOS and fills PUESTOS_BSQ of a new
    ''' dsComprobantes, which is returned and also kept in the field. Post 0 is left out of the
    ''' list, while the voucher query below adds post 0's types to whichever post is chosen.
    ''' </summary>
    Public Function fcnCargarPuestos(ByVal oNetBDAdaptador As NetBDAdaptador) As DataSet
        NetBDStr = New NetComponentes.NetBDStr
        dsetComprobantes = New dsComprobantes

        Try

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_PUESTO")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetWhere("ID_PUESTO", "<>", 0)
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("PUESTOS"), NetBDStr, dsetComprobantes.Tables("PUESTOS_BSQ"))
            Return dsetComprobantes

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Joins PERSONAS to DATOSPERSONALES on ID_PERSONA and returns id and name for every person
    ''' whose name matches LIKE '%%', a pattern that matches any non-null name.
    ''' </summary>
    Public Function fcnCargarPersonas(ByVal oNetBDAdaptador As NetBDAdaptador) As DataSet
        NetBDStr = New NetComponentes.NetBDStr
        dsetFacturador = New dsFacturador

        Try

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            NetBDStr.pdmBDSetJoin("ID_PERSONA")
            NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            NetBDStr.pdmBDSetTablasOn("PERSONAS")
            NetBDStr.pdmBDSetWhere("DATOSPERSONALES.NOMBRE", "LIKE", "%%")
            ' Clears PERSONAS_BSQ before the fill so the result holds only this query's rows.
            dsetFacturador.Tables("PERSONAS_BSQ").Clear()
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), NetBDStr, dsetFacturador.Tables("PERSONAS_BSQ"))
            Return dsetFacturador

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Returns the active voucher types (ACTIVO = 'S', COE_CAJA = 1) that are available to a post,
    ''' counting types tied to post 0 as available to every post. The result is a DataTable filled
    ''' by a MySqlDataAdapter and is no longer tied to the connection.
    ''' </summary>
    Public Function fcnCargarComprobantesxPuestoParaFacturar(ByVal oNetBDAdaptador As NetBDAdaptador, ByVal oId_Puesto As Integer, Optional ByVal oId_Tipo As Identificador = Identificador.Ninguno) As DataTable
        NetBDStr = New NetComponentes.NetBDStr
        Dim dsetComprobantes As New MySqlDataAdapter
        Dim dt As New DataTable
        Dim lcWhereTipo As String = Nothing

        Try

            ' With no type asked for, type 3, the value of ReciboCTaCte, is excluded. Otherwise
            ' only the given type is kept; the enum concatenates as its number, so Fiscal gives "
            ' AND ID_TIPO = 1".
            If oId_Tipo = Identificador.Ninguno Then
                lcWhereTipo = " AND ID_TIPO <> 3 "
            Else
                lcWhereTipo = " AND ID_TIPO = " & oId_Tipo
            End If

            Dim conn As MySqlConnection
            Dim cmnd As MySqlCommand

            ' Opened directly with the shared connection string instead of through NetBDAdaptador.
            ' It is disposed in the Finally, so the connection is released even when Return or a
            ' failing Fill leaves the block.
            conn = New MySqlConnection(tblTablasInternas.oConexionString)
            Try
            cmnd = conn.CreateCommand
            cmnd.CommandType = System.Data.CommandType.Text
            conn.Open()

            cmnd.Connection = conn
            ' Example: post 4 with Ninguno gives ... WHERE ID_PUESTO IN (0, 4) AND COE_CAJA = 1
            ' AND ACTIVO = 'S'  AND ID_TIPO <> 3.
            cmnd.CommandText = "SELECT ID_TIPOCOMPROBANTE, DESCRIPCION FROM TIPOSCOMPROBANTES WHERE ID_PUESTO IN (0, " & oId_Puesto & ")" & _
                               " AND COE_CAJA = 1 AND ACTIVO = 'S' " & lcWhereTipo

            dsetComprobantes.SelectCommand = cmnd
            dsetComprobantes.Fill(dt)
            Return dt
            Finally
                conn.Dispose()
            End Try

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Adds up the amount columns over every row of dt. The table must contain IMP_NETOXCANTIDAD,
    ''' IMP_UNITARIO, CANTIDAD, IMP_ALICUOTAXCANTIDAD, IMP_DESCUENTOXCANTIDAD and
    ''' IMP_NETOCONIVAXCANTIDAD, and a DBNull in any of them makes the conversion throw. An empty
    ''' table returns a new cseImportesTotales with nothing added.
    ''' </summary>
    Protected Friend Function fcnTotales(ByVal dt As DataTable) As cseImportesTotales
        Dim rowTemp As DataRow
        Dim oImportesTotales As New cseImportesTotales

        Try

            For Each rowTemp In dt.Rows
                oImportesTotales.imp_neto += CDec(rowTemp("IMP_NETOXCANTIDAD"))
                ' Gross is computed from unit price times quantity instead of being read from a
                ' column: 120.50 with quantity 3 adds 361.50. CANTIDAD goes through CInt, so a
                ' fractional quantity is rounded to a whole number first.
                oImportesTotales.imp_bruto += CDec(rowTemp("IMP_UNITARIO")) * CInt(rowTemp("CANTIDAD"))
                oImportesTotales.imp_alicuota += CDec(rowTemp("IMP_ALICUOTAXCANTIDAD"))
                oImportesTotales.imp_descuento += CDec(rowTemp("IMP_DESCUENTOXCANTIDAD"))
                oImportesTotales.imp_netoconiva += CDec(rowTemp("IMP_NETOCONIVAXCANTIDAD"))
            Next

            Return oImportesTotales

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
End Class
