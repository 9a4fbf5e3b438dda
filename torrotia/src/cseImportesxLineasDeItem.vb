' Holds monetary amounts at two levels: cseImportesxItem keeps one item line's unit price, rates,
' quantity and line amounts, and cseImportesTotales keeps document-wide totals plus a list of item
' objects. Neither class computes anything, so callers must fill every property themselves.
' Line-level amounts pass through fcnRound on a per-item cseConceptos before storage. Unit values
' and all totals are stored exactly as assigned, so totals set by a caller are not rounded again
' here.
Option Explicit On


Public Class cseImportesTotales
    Private objImportesxItem As cseImportesxItem
    ''' <summary>
    ''' Created empty with each totals object and declared Protected Friend, so code in the same
    ''' assembly can read it and add items to it directly.
    ''' </summary>
    Protected Friend lstImportesxItem As New System.Collections.Generic.List(Of cseImportesxItem)
    ''' <summary>
    ''' The totals fields have no rounding or validation, so whatever a caller assigns, including
    ''' negative values, is returned unchanged.
    ''' </summary>
    Dim oimp_Bruto As Decimal
    Property imp_bruto() As Decimal
        Get
            Return oimp_Bruto
        End Get
        Set(ByVal value As Decimal)
            oimp_Bruto = value
        End Set
    End Property
    Dim oimp_alicuota As Decimal
    Property imp_alicuota() As Decimal
        Get
            Return oimp_alicuota
        End Get
        Set(ByVal value As Decimal)
            oimp_alicuota = value
        End Set
    End Property
    Dim oimp_neto As Decimal
    Property imp_neto() As Decimal
        Get
            Return oimp_neto
        End Get
        Set(ByVal value As Decimal)
            oimp_neto = value
        End Set
    End Property
    Dim oimp_descuento As Decimal
    Property imp_descuento() As Decimal
        Get
            Return oimp_descuento
        End Get
        Set(ByVal value As Decimal)
            oimp_descuento = value
        End Set
    End Property
    ''' <summary>
    ''' This is a rate kept beside the imp_descuento amount, and nothing links the two, so setting
    ''' one never updates the other.
    ''' </summary>
    Dim opor_descuento As Decimal
    Property por_descuento() As Decimal
        Get
            Return opor_descuento
        End Get
        Set(ByVal value As Decimal)
            opor_descuento = value
        End Set
    End Property
    ''' <summary>
    ''' imp_efectivo and imp_ctacte are independent fields, and nothing here checks that they add up
    ''' to any other total.
    ''' </summary>
    Dim oimp_efectivo As Decimal
    Property imp_efectivo() As Decimal
        Get
            Return oimp_efectivo
        End Get
        Set(ByVal value As Decimal)
            oimp_efectivo = value
        End Set
    End Property
    Dim oimp_ctacte As Decimal
    Property imp_ctacte() As Decimal
        Get
            Return oimp_ctacte
        End Get
        Set(ByVal value As Decimal)
            oimp_ctacte = value
        End Set
    End Property
    Dim oimp_netoconiva As Decimal
    Property imp_netoconiva() As Decimal
        Get
            Return oimp_netoconiva
        End Get
        Set(ByVal value As Decimal)
            oimp_netoconiva = value
        End Set
    End Property

End Class

Public Class cseImportesxItem
    ''' <summary>
    ''' Each item creates its own cseConceptos instance on construction, and within this class it is
    ''' used only by the rounding setters below.
    ''' </summary>
    Private objConceptos As New cseConceptos
    ''' <summary>
    ''' The unit price and the two rates are stored unrounded, so they keep their full precision for
    ''' whatever the caller computes from them.
    ''' </summary>
    Dim oimp_unitario As Decimal
    Property imp_unitario() As Decimal
        Get
            Return oimp_unitario
        End Get
        Set(ByVal value As Decimal)
            oimp_unitario = value
        End Set
    End Property
    Dim opor_descuento As Decimal
    Property por_descuento() As Decimal
        Get
            Return opor_descuento
        End Get
        Set(ByVal value As Decimal)
            opor_descuento = value
        End Set
    End Property
    Dim opor_alicuota As Decimal
    Property por_alicuota() As Decimal
        Get
            Return opor_alicuota
        End Get
        Set(ByVal value As Decimal)
            opor_alicuota = value
        End Set
    End Property
    ''' <summary>
    ''' Cantidad is an Integer, so fractional quantities cannot be held here.
    ''' </summary>
    Dim oCantidad As Integer
    Property Cantidad() As Integer
        Get
            Return oCantidad
        End Get
        Set(ByVal value As Integer)
            oCantidad = value
        End Set
    End Property
    'Variables a nivel línea de item
    Dim oimp_descuento As Decimal
    ''' <summary>
    ''' The setter stores fcnRound(value), so reading the property back may differ from what was
    ''' assigned, and each line amount below follows the same rule.
    ''' </summary>
    Property imp_descuento() As Decimal
        Get
            Return oimp_descuento
        End Get
        Set(ByVal value As Decimal)
            oimp_descuento = objConceptos.fcnRound(value)
        End Set
    End Property
    Dim oimp_neto As Decimal
    Property imp_neto() As Decimal
        Get
            Return oimp_neto
        End Get
        Set(ByVal value As Decimal)
            oimp_neto = objConceptos.fcnRound(value)
        End Set
    End Property

    ''' <summary>
    ''' The per-quantity amounts are stored independently of imp_neto and Cantidad, and nothing here
    ''' recomputes them when those values change.
    ''' </summary>
    Dim oimp_alicuotaxcantidad As Decimal
    Property imp_alicuotaxcantidad() As Decimal
        Get
            Return oimp_alicuotaxcantidad
        End Get
        Set(ByVal value As Decimal)
            oimp_alicuotaxcantidad = objConceptos.fcnRound(value)
        End Set
    End Property

    Dim oimp_netoporcantidad As Decimal
    Property imp_netoporcantidad() As Decimal
        Get
            Return oimp_netoporcantidad
        End Get
        Set(ByVal value As Decimal)
            oimp_netoporcantidad = objConceptos.fcnRound(value)
        End Set
    End Property

    Dim oimp_descuentoxcantidad As Decimal
    Property imp_descuentoxcantidad() As Decimal
        Get
            Return oimp_descuentoxcantidad
        End Get
        Set(ByVal value As Decimal)
            oimp_descuentoxcantidad = objConceptos.fcnRound(value)
        End Set
    End Property

    Dim oimp_netoconivaxcantidad As Decimal
    Property imp_netoconivaxcantidad() As Decimal
        Get
            Return oimp_netoconivaxcantidad
        End Get
        Set(ByVal value As Decimal)
            oimp_netoconivaxcantidad = objConceptos.fcnRound(value)
        End Set
    End Property
End Class
