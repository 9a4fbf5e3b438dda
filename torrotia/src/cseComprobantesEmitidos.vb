' Walks a form's control tree and sets up each DataGridView it recognizes by name, hiding internal
' key and technical columns and setting Spanish headers and right alignment on amounts.
' pdmDataGridColumnas is the entry point: it steps two levels into the form and passes each
' control to pdmColumnasNombres, which recurses through containers until it reaches a grid. Five
' grid names are handled, each with its own fixed column set: the issued voucher list, its detail
' lines, its tax-rate breakdown, its payment forms and the vouchers it cancels. Option Compare
' Text makes the name comparisons ignore case, so dgbase and DGBASE both match.
Option Compare Text
Imports System.Windows.Forms
Public Class cseComprobantesEmitidos

 ''' <summary>
 ''' Recurses into every non-grid child, so grids inside panels, tabs or group boxes at any depth
 ''' below co are found. The code does not search a grid for nested controls, and it leaves
 ''' untouched any grid whose name matches none of the five. Each listed column must exist in the
 ''' grid's bound data, because the name indexer returns Nothing for an unknown column and setting a
 ''' property on it throws.
 ''' </summary>
 Protected Friend Sub pdmColumnasNombres(ByVal co As Control)
   Dim oDataGridView As DataGridView
   Dim oNombre As String
 
   ' The loop variable reuses the parameter: co.Controls is evaluated once, against the control
   ' passed in, before co is reassigned to each child.
   For Each co In co.Controls
     If TypeOf (co) Is DataGridView Then
       oDataGridView = co
       oNombre = oDataGridView.Name
       If oNombre = "dgBase" Then
         With oDataGridView 'grilla de Comprobantes
           ' Identifiers, address and tax data, AFIP electronic-invoice fields and template
           ' settings are hidden, leaving the number, post, date, voucher type and the four
           ' amounts visible.
           .Columns("ACTIVO").Visible = False
           .Columns("ID_COMPROBANTECANCELA").Visible = False
           .Columns("NOMBRE").Visible = False
           .Columns("DIRECCION").Visible = False
           .Columns("CODIGOPOSTAL").Visible = False
           .Columns("LOCALIDAD").Visible = False
           .Columns("CIUDAD").Visible = False
           .Columns("ID_PROVINCIA").Visible = False
           .Columns("ID_TIPORESPONSABLE").Visible = False
           .Columns("AFIP_CAE").Visible = False
           .Columns("AFIP_FECHAVENCIMIENTO").Visible = False
           .Columns("AFIP_CODIGOBARRAS").Visible = False
           .Columns("AUD_FEC_MODIF").Visible = False
           .Columns("POR_DESCUENTO").Visible = False
           .Columns("ID_TIPOCOMPROBANTE").Visible = False
           .Columns("ID_TIPOCOMPROBANTE_ANULA").Visible = False
           .Columns("PLAZO_ANULACION").Visible = False
           .Columns("ID_AFIPTIPOCOMPROBANTE").Visible = False
           .Columns("ID_TIPO").Visible = False
           .Columns("COE_CAJA").Visible = False
           .Columns("COE_CTACTE").Visible = False
           .Columns("LETRA").Visible = False
           .Columns("AFIP_VALIDA").Visible = False
           .Columns("TITULO").Visible = False
           .Columns("LEYENDAADICIONAL").Visible = False
           .Columns("ID_TIPODOCUMENTO").Visible = False
           .Columns("NRODOCUMENTO").Visible = False
           .Columns("ARCHIVO_PLANTILLA").Visible = False

           .Columns("ID_COMPROBANTEEMITIDO").HeaderText = "ID"
           .Columns("NRO_COMPROBANTE").HeaderText = "Nº"
           .Columns("ID_PUESTO").HeaderText = "Nº Puesto"
           .Columns("FECHA_EMISION").HeaderText = "Fecha Emision"
           .Columns("TIPOCOMPROBANTE").HeaderText = "Tipo comprobante"
           .Columns("IMP_BRUTO").HeaderText = "Imp. Bruto"
           ' Amount columns are right aligned so figures line up by their last digit.
           .Columns("IMP_BRUTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_DESCUENTO").HeaderText = "Imp. Descuento"
           .Columns("IMP_DESCUENTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_ALICUOTA").HeaderText = "Imp. Alicuota"
           .Columns("IMP_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_NETO").HeaderText = "Imp. Neto"
           .Columns("IMP_NETO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
         End With
       ElseIf oNombre = "dgcomprobantesdetalles" Then
         With oDataGridView 'grilla de Comprobantes detalles
           .Columns("ID_COMPROBANTEDETALLE").Visible = False
           .Columns("ID_COMPROBANTEEMITIDO").Visible = False
           .Columns("ACTIVO").Visible = False
           .Columns("ID_COMPROBANTECANCELA").Visible = False
           .Columns("IMP_NETOXCANTIDAD").Visible = False
           .Columns("ID_CONCEPTO").Visible = False
           .Columns("POR_DESCUENTO").Visible = False

           .Columns("NRO_ITEM").HeaderText = "Nº item"
           .Columns("DESCRIPCION").HeaderText = "Descripción"
           .Columns("CANTIDAD").HeaderText = "Cantidad"
           .Columns("CANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_UNITARIO").HeaderText = "Imp. Unitario"
           .Columns("IMP_UNITARIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("POR_ALICUOTA").HeaderText = "% Alicuota"
           .Columns("POR_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_ALICUOTAXCANTIDAD").HeaderText = "Imp. Alicuota"
           .Columns("IMP_ALICUOTAXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_DESCUENTOXCANTIDAD").HeaderText = "Imp. Descuento"
           .Columns("IMP_DESCUENTOXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           ' Of the per-quantity amount columns, the one labelled Imp. Neto is
           ' IMP_NETOCONIVAXCANTIDAD, while IMP_NETOXCANTIDAD stays hidden.
           .Columns("IMP_NETOCONIVAXCANTIDAD").HeaderText = "Imp. Neto"
           .Columns("IMP_NETOCONIVAXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
         End With
       ElseIf oNombre = "dgcomprobantesalicuotas" Then
         With oDataGridView
           .Columns("ID_COMPROBANTEALICUOTA").Visible = False
           .Columns("ID_COMPROBANTEEMITIDO").Visible = False
           .Columns("ID_TIPOALICUOTA").Visible = False

           .Columns("POR_ALICUOTA").HeaderText = "% Alicuota"
           .Columns("POR_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("IMP_ALICUOTA").HeaderText = "Imp. Alicuota"
           .Columns("IMP_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           ' Here IMP_NETO is labelled as the taxed net base for each rate, while in the voucher
           ' list the same column name reads Imp. Neto.
           .Columns("IMP_NETO").HeaderText = "Imp. Neto Gravado"
           .Columns("IMP_NETO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
         End With
       ElseIf oNombre = "dgcomprobantesformaspagos" Then
         With oDataGridView
           .Columns("ID_COMPROBANTEFORMAPAGO").Visible = False
           .Columns("ID_COMPROBANTEEMITIDO").Visible = False
           .Columns("ID_TIPOFORMAPAGO").Visible = False
           .Columns("ID_CUENTACORRIENTE").Visible = False
           .Columns("ID_PERSONA").Visible = False
           .Columns("IMP_SALDO").Visible = False

           .Columns("ID_LIQUIDACION").HeaderText = "ID Liquidación"
           .Columns("IMPORTE").HeaderText = "Importe"
           .Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
           .Columns("TIPOFORMAPAGO").HeaderText = "Forma de Pago"
           ' In this grid NOMBRE is shown under the current-account header.
           .Columns("NOMBRE").HeaderText = "Cta. Cte."
           .Columns("NRO_CUOTA").HeaderText = "Nro. Cuota"
           .Columns("FECHA_VENCIMIENTO").HeaderText = "Fecha vencimiento"
         End With
       ElseIf oNombre = "dgcomprobantes" Then
         With oDataGridView
           .Columns("ID_COMPROBANTERECIBODETALLE").Visible = False
           .Columns("ID_COMPROBANTEEMITIDO").Visible = False
           .Columns("ID_COMPROBANTECANCELADO").Visible = False
           .Columns("NRO_ITEM").HeaderText = "Nº Item"
           .Columns("TIPOCOMPROBANTECANCELADO").HeaderText = "Tipo Cpbt."
           .Columns("NRO_COMPROBANTECANCELADO").HeaderText = "Nº"
           ' Unlike the other grids, these amount columns get no right alignment.
           .Columns("IMPORTE").HeaderText = "Importe"
           .Columns("IMP_CANCELADO").HeaderText = "Imp. Cancelado"
         End With
       End If
     Else
       ' Containers are searched recursively, and a grid found deeper is set up by the branches
       ' above.
       pdmColumnasNombres(co)
     End If

   Next

 End Sub

 ''' <summary>
 ''' Only controls at least three levels below the form reach the grid check: this method iterates
 ''' the form's children and grandchildren, and pdmColumnasNombres inspects the grandchildren's
 ''' children and deeper. A grid placed directly on the form or on one of its top-level containers
 ''' is not set up.
 ''' </summary>
 Public Sub pdmDataGridColumnas(ByVal oForm As Form)
   For Each co As Control In oForm.Controls
     For Each con As Control In co.Controls
       pdmColumnasNombres(con)
     Next
   Next

 End Sub

End Class
