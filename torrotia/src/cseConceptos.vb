' Loads lookup tables for concepts into a typed dataset and provides small amount helpers used
' when totalling concept lines. Each loader builds a fresh query descriptor and dataset, lists the
' columns, generates a SELECT for one table and fills the matching _BSQ table through the caller's
' adapter. Option Compare Text makes the ESTADO check in fcnTotal ignore case.
Option Compare Text
Imports System.Windows.Forms
Imports NetComponentes.NetBDAdaptador
Imports NetComponentes
Public Class cseConceptos

 ''' <summary>
 ''' Every loader call replaces both fields, so the dataset returned by one call is not touched by
 ''' the next.
 ''' </summary>
 Private NetBDStr As NetBDStr
 Private dsetConceptos As dsConceptos
  
 Protected Friend Overloads Sub pdmColumnas(ByVal oDataGridView As DataGridView)
   With oDataGridView
     .Columns("ID_GRUPOCONCEPTO").Visible = False
     .Columns("ID_TIPOCONCEPTO").Visible = False
     .Columns("ID_TIPOMONEDA").Visible = False
     .Columns("ID_TIPOALICUOTA").Visible = False
     .Columns("ACTIVO").Visible = False
     .Columns("IMP_UNITARIO").Visible = False
     .Columns("SIMBOLO").Visible = False
     .Columns("TIPOMONEDA").Visible = False
     .Columns("AUD_FEC_MODIF").Visible = False
     .Columns("CANT_UNIDADES").Visible = False
     .Columns("ID_TIPOUNIDAD").Visible = False
     .Columns("TIPOUNIDAD").Visible = False
     .Columns("VALOR").Visible = False
     .Columns("USA_IMPORTECALCULADO").Visible = False
     .Columns("IMP_CALCULADO").Visible = False

     .Columns("ID_CONCEPTO").HeaderText = "ID"
     .Columns("DESCRIPCION").HeaderText = "Descripción"
     .Columns("GRUPO").HeaderText = "Grupo"
     .Columns("TIPO").HeaderText = "Tipo"

   End With
 End Sub
 ''' <summary>
 ''' Returns the whole dataset rather than the table, so callers read GRUPOSCONCEPTOS_BSQ from it.
 ''' Any failure is rethrown as a plain Exception that carries only the original message.
 ''' </summary>
 Public Function fcnCargarGruposConceptos(oNetBDAdaptador As NetBDAdaptador) As DataSet
   NetBDStr = New NetBDStr
   dsetConceptos = New dsConceptos()

   Try
     NetBDStr.fcnLimpiarListas()
     NetBDStr.pdmBDSetValue("ID_GRUPOCONCEPTO")
     NetBDStr.pdmBDSetValue("DESCRIPCION")
     oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("GRUPOSCONCEPTOS"), NetBDStr, dsetConceptos.Tables("GRUPOSCONCEPTOS_BSQ"))
     Return dsetConceptos
   Catch ex As Exception
     Throw New Exception(ex.Message)
   End Try
 End Function

 Public Function fcnCargarTiposConceptos(oNetBDAdaptador As NetBDAdaptador) As DataSet
   NetBDStr = New NetBDStr
   dsetConceptos = New dsConceptos()
   Try
     NetBDStr.fcnLimpiarListas()
     NetBDStr.pdmBDSetValue("ID_TIPOCONCEPTO")
     NetBDStr.pdmBDSetValue("DESCRIPCION")
     oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSCONCEPTOS"), NetBDStr, dsetConceptos.Tables("TIPOSCONCEPTOS_BSQ"))
     Return dsetConceptos
   Catch ex As Exception
     Throw New Exception(ex.Message)
   End Try
 End Function

 Public Function fcnCargarTiposUnidades(oNetBDAdaptador As NetBDAdaptador) As DataSet
   NetBDStr = New NetBDStr
   dsetConceptos = New dsConceptos
   Try
     NetBDStr.fcnLimpiarListas()
     NetBDStr.pdmBDSetValue("ID_TIPOUNIDAD")
     NetBDStr.pdmBDSetValue("DESCRIPCION")
     NetBDStr.pdmBDSetValue("VALOR")
     oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSUNIDADES"), NetBDStr, dsetConceptos.Tables("TIPOSUNIDADES_BSQ"))
     Return dsetConceptos
   Catch ex As Exception
     Throw New Exception(ex.Message)
   End Try
 End Function

 Public Function fcnCargarTiposAlicuotas(oNetBDAdaptador As NetBDAdaptador) As DataSet
   NetBDStr = New NetBDStr
   dsetConceptos = New dsConceptos()
   Try
     NetBDStr.fcnLimpiarListas()
     NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA")
     NetBDStr.pdmBDSetValue("DESCRIPCION")
     NetBDStr.pdmBDSetValue("POR_ALICUOTA")
     oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSALICUOTAS"), NetBDStr, dsetConceptos.Tables("TIPOSALICUOTAS_BSQ"))
     Return dsetConceptos
   Catch ex As Exception
     Throw New Exception(ex.Message)
   End Try
 End Function

 ''' <summary>
 ''' Format produces a two-decimal string that is converted back to Decimal on assignment, so
 ''' 12.3456 comes back as 12.35.
 ''' </summary>
 Protected Friend Function fcnRound(oImporte As Decimal) As Decimal
   oImporte = Format(oImporte, "0.00")
   Return oImporte
 End Function

 ''' <summary>
 ''' Clamps at zero: 3.5 returns 3.5, while 0 and -2 both return 0.
 ''' </summary>
 Protected Friend Function fcnDevolverCero(oValor As Decimal) As Decimal
   If oValor > 0 Then
     Return oValor
   End If
   Return 0
 End Function

 ''' <summary>
 ''' Holds the running total for fcnTotal, which resets it at the start of each call.
 ''' </summary>
 Dim oTotal As Decimal
 ''' <summary>
 ''' Sums IMP_NETOCONIVAXCANTIDAD over rows whose ESTADO is P or p. For rows P 100, X 50 and P 20.5
 ''' the result is 120.5. An ESTADO cell holding Nothing makes ToString throw, and that failure,
 ''' like a non-numeric amount, is rethrown with its message only.
 ''' </summary>
 Protected Friend Function fcnTotal(dg As NetDataGridView) As Decimal
   Dim ocon As DataGridViewRow
   Try
     oTotal = 0
     For Each ocon In dg.Rows
       If ocon.Cells("ESTADO").Value.ToString = "P" Then
         oTotal += CDec(ocon.Cells("IMP_NETOCONIVAXCANTIDAD").Value)
       End If
     Next
     Return oTotal
   Catch ex As Exception
     Throw New Exception(ex.Message)
   End Try
 End Function

End Class
