''' <summary>
''' Edits one invoice detail line held in the row variable. When oInsertaFila is False, it loads
''' that row's values into numeric controls. Changes to quantity, unit price or discount percentage
''' run pdmRecalcularValores, which derives every dependent amount and writes it back into the
''' controls. Editing the discount amount instead back-computes the percentage, which then triggers
''' the same recalculation. Saving writes the controls into the row, accepts the changes on the
''' COMPROBANTESDETALLES table of frmFacturador, and has that form recompute its totals before
''' closing.
''' </summary>
Public Class frmFacturadorConceptosEdicion
    Private objConceptos As New cseConceptos
    Private objImportesxItem As New cseImportesxItem
    Private objParametros As New cseParametros

    Private Sub frmFacturadorConceptosEdicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)
        Try
            ' When inserting, nothing is loaded and the controls keep their designer values.
            If oInsertaFila = True Then
            Else
                Me.Text = " ** Editar registro ** "
                txtConcepto.Text = row("descripcion").ToString()
                ' Each assignment fires its ValueChanged handler, so recalculation runs several
                ' times on partly loaded inputs. The stored derived amounts assigned last
                ' overwrite those intermediate results.
                numCantidad.Value = CInt(row("cantidad"))
                numImporteActual.Value = row("imp_unitario")
                numImporte.Value = row("imp_unitario")
                numImporteNeto.Value = row("imp_neto")
                numImporteDescuento.Value = row("imp_descuento")
                numPorcentajeDescuento.Value = row("por_descuento")
                numPorcentajeIVA.Value = row("por_alicuota")
                numImporteNetoxCantidad.Value = row("imp_netoxcantidad")
                numImporteNetoConIvaxCantidad.Value = row("imp_netoconivaxcantidad")
                numImporteDescuentoxCantidad.Value = row("imp_descuentoxcantidad")
                numImporteAlicuotaxCantidad.Value = row("imp_alicuotaxcantidad")

            End If
            ' Caps the discount amount at the unit price. It is set after loading so the stored
            ' discount is not checked against an earlier limit.
            numImporteDescuento.Maximum = numImporte.Value
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try


    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            row("cantidad") = numCantidad.Value
            row("imp_unitario") = numImporte.Value
            row("imp_neto") = numImporteNeto.Value
            row("por_descuento") = numPorcentajeDescuento.Value
            row("imp_descuento") = numImporteDescuento.Value
            row("imp_netoxcantidad") = numImporteNetoxCantidad.Value
            row("imp_descuentoxcantidad") = numImporteDescuentoxCantidad.Value
            row("por_alicuota") = numPorcentajeIVA.Value
            row("imp_alicuotaxcantidad") = numImporteAlicuotaxCantidad.Value
            row("imp_netoconivaxcantidad") = numImporteNetoConIvaxCantidad.Value

            ' AcceptChanges makes the edited values the row's original values, so the row no
            ' longer reports as modified.
            frmFacturador.dsFormFacturador.Tables("COMPROBANTESDETALLES").AcceptChanges()
            frmFacturador.pdmImportesTotales()
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Protected Sub pdmRecalcularValores()
        Try
            objImportesxItem.por_alicuota = numPorcentajeIVA.Value
            objImportesxItem.por_descuento = objConceptos.fcnDevolverCero(numPorcentajeDescuento.Value)
            ' Example: price 200 with 10% gives discount 20 and net 180. Quantity 3 gives net 540
            ' and discount 60. At 21% IVA, tax is 113.4 and the total is 653.4.
            objImportesxItem.imp_descuento = (numImporte.Value * numPorcentajeDescuento.Value) / 100
            objImportesxItem.imp_neto = numImporte.Value - objImportesxItem.imp_descuento
            objImportesxItem.imp_netoporcantidad = objImportesxItem.imp_neto * numCantidad.Value
            objImportesxItem.imp_descuentoxcantidad = objImportesxItem.imp_descuento * numCantidad.Value
            objImportesxItem.imp_alicuotaxcantidad = (objImportesxItem.imp_netoporcantidad * numPorcentajeIVA.Value) / 100
            objImportesxItem.imp_netoconivaxcantidad = objImportesxItem.imp_netoporcantidad + objImportesxItem.imp_alicuotaxcantidad
            ' Setting numImporteDescuento re-enters its handler, which may reset the percentage
            ' and recalculate again. A value outside a control's range throws and is reported by
            ' the Catch below.
            numImporteNeto.Value = objImportesxItem.imp_neto
            numImporteNetoxCantidad.Value = objImportesxItem.imp_netoporcantidad
            numImporteDescuento.Value = objImportesxItem.imp_descuento
            numImporteDescuentoxCantidad.Value = objImportesxItem.imp_descuentoxcantidad
            numImporteNetoConIvaxCantidad.Value = objImportesxItem.imp_netoconivaxcantidad
            numImporteAlicuotaxCantidad.Value = objImportesxItem.imp_alicuotaxcantidad

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub


    Private Sub numCantidad_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCantidad.ValueChanged
        pdmRecalcularValores()
    End Sub

    Private Sub numImporte_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numImporte.ValueChanged
        ' Raising the cap first lets the recalculated discount amount up to the full price be
        ' accepted.
        numImporteDescuento.Maximum = numImporte.Value
        pdmRecalcularValores()
    End Sub

    Private Sub numPorcentajeDescuento_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPorcentajeDescuento.ValueChanged
        pdmRecalcularValores()
    End Sub

    Private Sub numImporteDescuento_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numImporteDescuento.ValueChanged
        ' With a zero price the percentage is left unchanged, avoiding division by zero.
        If numImporte.Value <> 0 Then
            ' Example: discount 20 on price 200 gives (20 / 200) * 100 = 10, rounded by fcnRound.
            numPorcentajeDescuento.Value = objConceptos.fcnRound((numImporteDescuento.Value / numImporte.Value) * 100)
        End If
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = "Facturador / "
    End Sub

End Class
