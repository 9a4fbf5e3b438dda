' Totals decimal columns of a grid and applies fixed column layouts to DataGridViews found on a
' form. Both total functions reset the shared field oTotal, walk every row of the given grid,
' convert one named cell with CDec and add it to the running sum. pdmDataGridColumnas takes the
' form's top-level controls and hands each of their children to pdmColumnasNombres. That method
' recurses through nested containers until it reaches DataGridViews, then picks a layout by the
' grid's Name. Option Compare Text makes those name matches case-insensitive.
Option Compare Text
Option Strict On
Option Explicit On

Public Class cseCtasCtesLiquidaciones

    ''' <summary>
    ''' Running sum shared by both total functions. Each call sets it to 0 before summing, so it
    ''' holds only the result of the latest call, whichever column that was.
    ''' </summary>
    Private oTotal As Decimal

#Region "DataGrid"
    ''' <summary>
    ''' Returns the sum of IMP_SALDO over every row, for example 100.50 and 20 giving 120.50. An
    ''' empty grid gives 0. Any cell value CDec cannot convert raises an exception.
    ''' </summary>
    Protected Friend Function fcnTotal_IMP_SALDO(ByVal dg As NetComponentes.NetDataGridView) As Decimal
        Try
            Dim dr As DataGridViewRow
            oTotal = 0
            For Each dr In dg.Rows
                oTotal += CDec(dr.Cells("IMP_SALDO").Value)
            Next
            Return oTotal
        Catch ex As Exception
            ' The rethrow wraps only the message in a plain Exception, so callers see neither the
            ' original exception type nor its stack trace.
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Same procedure as fcnTotal_IMP_SALDO, but for IMP_ACOBRAR. Because it reuses oTotal, calling
    ''' it overwrites the previous IMP_SALDO total held there.
    ''' </summary>
    Protected Friend Function fcnTotal_IMP_ACOBRAR(ByVal dg As NetComponentes.NetDataGridView) As Decimal
        Try
            Dim dr As DataGridViewRow
            oTotal = 0
            For Each dr In dg.Rows
                oTotal += CDec(dr.Cells("IMP_ACOBRAR").Value)
            Next
            Return oTotal
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Goes down two levels, from the form to its controls and then to their children, before
    ''' pdmColumnasNombres scans those children's own Controls. Only grids at least three levels
    ''' below the form are reached.
    ''' </summary>
    Public Sub pdmDataGridColumnas(ByVal oForm As Form)
        Dim co As Control
        Dim oFound As Boolean = False
        For Each co In oForm.Controls
            For Each c As Control In co.Controls
                pdmColumnasNombres(c)
            Next
        Next
    End Sub

    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)
        ' The loop reuses the parameter as its variable. The Controls collection is read once,
        ' before co is reassigned, so iteration covers the children of the control that was passed
        ' in.
        For Each co In co.Controls
            ' A grid gets its layout and is not searched further. Every other control is descended
            ' into recursively.
            If TypeOf co Is DataGridView Then
                Dim dg As DataGridView = CType(co, DataGridView)
                Dim s As String = dg.Name
                ' Names are compared case-insensitively because of Option Compare Text. A grid
                ' whose name matches no case is left as it is.
                Select Case s
                    ' Every column named in a layout must exist in the grid when this runs, for
                    ' example after binding. Otherwise the lookup by name yields no column and the
                    ' assignment raises an exception.
                    Case "dgBase"
                        With dg
                            .Columns("ID_PERSONA").Visible = False
                            .Columns("FECHA_LIQUIDACION").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False


                            .Columns("ID_LIQUIDACION").HeaderText = "ID"
                            .Columns("ID_CUENTACORRIENTE").HeaderText = "ID Cta. Cte."
                            .Columns("DESCRIPCION").HeaderText = "Descripcion"
                            .Columns("NOMBRE").HeaderText = "Nombre"
                            .Columns("IMPORTE").HeaderText = "Importe"
                            .Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_SALDO").HeaderText = "Imp. Saldo"
                            .Columns("IMP_SALDO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End With
                    ' Uses the same hidden columns and headers as dgComprobantesAfectadosaCobrar,
                    ' except that here IMP_SALDO_ACTUAL is hidden. There is also a capitalisation
                    ' difference in two header texts.
                    Case "dgComprobantesAfectados"
                        With dg
                            .Columns("ID_COMPROBANTEFORMAPAGO").Visible = False
                            .Columns("ID_COMPROBANTEEMITIDO").Visible = False
                            .Columns("ID_TIPOFORMAPAGO").Visible = False
                            .Columns("ID_CUENTACORRIENTE").Visible = False
                            .Columns("ID_LIQUIDACION").Visible = False
                            .Columns("ID_TIPOCOMPROBANTE").Visible = False
                            .Columns("ACTIVO").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False
                            .Columns("TIPOFORMAPAGO").Visible = False
                            .Columns("IMP_SALDO_ACTUAL").Visible = False
                            .Columns("NOMBRE").Visible = False

                            .Columns("DESCRIPCION").HeaderText = "Cpbt."
                            .Columns("NRO_COMPROBANTE").HeaderText = "Nº"
                            ' Numeric columns, and also FECHA_VENCIMIENTO, are right-aligned
                            ' through the column's default cell style. This covers every cell that
                            ' does not set its own alignment.
                            .Columns("NRO_COMPROBANTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("ID_PUESTO").HeaderText = "Nº Puesto"
                            .Columns("ID_PUESTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("FECHA_EMISION").HeaderText = "Fecha Emisión"
                            .Columns("IMPORTE").HeaderText = "Importe"
                            .Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_SALDO").HeaderText = "Imp. Saldo"
                            .Columns("IMP_SALDO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_ACOBRAR").HeaderText = "Imp. a Cobrar"
                            .Columns("IMP_ACOBRAR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                            .Columns("NRO_CUOTA").HeaderText = "Nro. Cuota"
                            .Columns("NRO_CUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("FECHA_VENCIMIENTO").HeaderText = "Fecha Vencimiento"
                            .Columns("FECHA_VENCIMIENTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End With
                    ' Unlike dgComprobantesAfectados, this layout shows IMP_SALDO_ACTUAL with its
                    ' own header next to IMP_ACOBRAR.
                    Case "dgComprobantesAfectadosaCobrar"
                        With dg
                            .Columns("ID_COMPROBANTEFORMAPAGO").Visible = False
                            .Columns("ID_COMPROBANTEEMITIDO").Visible = False
                            .Columns("ID_TIPOFORMAPAGO").Visible = False
                            .Columns("ID_CUENTACORRIENTE").Visible = False
                            .Columns("ID_LIQUIDACION").Visible = False
                            .Columns("ID_TIPOCOMPROBANTE").Visible = False
                            .Columns("ACTIVO").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False
                            .Columns("TIPOFORMAPAGO").Visible = False
                            .Columns("NOMBRE").Visible = False

                            .Columns("DESCRIPCION").HeaderText = "Cpbt."
                            .Columns("NRO_COMPROBANTE").HeaderText = "Nº"
                            .Columns("NRO_COMPROBANTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("ID_PUESTO").HeaderText = "Nº Puesto"
                            .Columns("ID_PUESTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("FECHA_EMISION").HeaderText = "Fecha Emisión"
                            .Columns("IMPORTE").HeaderText = "Importe"
                            .Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_SALDO").HeaderText = "Imp. Saldo"
                            .Columns("IMP_SALDO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_ACOBRAR").HeaderText = "Imp. a Cobrar"
                            .Columns("IMP_ACOBRAR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_SALDO_ACTUAL").HeaderText = "Imp. Saldo actual"
                            .Columns("IMP_SALDO_ACTUAL").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("NRO_CUOTA").HeaderText = "Nro. cuota"
                            .Columns("NRO_CUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("FECHA_VENCIMIENTO").HeaderText = "Fecha vencimiento"
                            .Columns("FECHA_VENCIMIENTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End With
                    ' Grids with any other name keep their existing columns, and nothing inside
                    ' them is searched.
                    Case Else
                End Select
            Else
                ' Recursion depth follows the nesting of containers, so grids placed at any depth
                ' below this control are reached.
                pdmColumnasNombres(co)
            End If
        Next
    End Sub

#End Region

End Class
