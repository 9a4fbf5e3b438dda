' Edits one line item of a case record held in the row. On load, unless a new row is being
' inserted, the stored values are copied into the numeric controls. Any change to quantity, unit
' amount, discount percent or VAT percent runs pdmRecalcularValores, which rebuilds every derived
' amount. Saving writes the controls back into the row, commits the table on frmExpedientes and
' refreshes that form's total.
Option Compare Text
Public Class frmExpedientesConceptosEdicion

    Private objConceptos As New cseConceptos
    Private objImportesxItem As New cseImportesxItem
    Private objParametros As New cseParametros

    Private Sub frmExpedientesConceptosEdicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The second tab page is removed, so only the first page is shown.
        TabVALVONIA.TabPages.Remove(Me.tabFicha2)

        If Me.oInsertaFila = False Then

            Me.Text = " ** Editar registro ** "
            txtConcepto.Text = Me.row("descripcion").ToString
            ' Each assignment to quantity, amount or a percentage fires a ValueChanged handler, so
            ' recalculation runs while the fields are only partly loaded. The stored per-quantity
            ' totals assigned last overwrite those interim results.
            numCantidad.Value = CInt(Me.row("cantidad"))
            numImporteActual.Value = CDec(Me.row("imp_unitario"))
            numImporte.Value = CDec(Me.row("imp_unitario"))
            numImporteNeto.Value = CDec(Me.row("imp_neto"))

            numImporteDescuento.Value = CDec(Me.row("imp_descuento"))
            numPorcentajeDescuento.Value = CDec(Me.row("por_descuento"))

            numPorcentajeIVA.Value = CDec(Me.row("por_alicuota"))

            numImporteNetoxCantidad.Value = CDec(Me.row("imp_netoxcantidad"))
            numImporteNetoConIvaxCantidad.Value = CDec(Me.row("imp_netoconivaxcantidad"))
            numImporteDescuentoxCantidad.Value = CDec(Me.row("imp_descuentoxcantidad"))
            numImporteAlicuotaxCantidad.Value = CDec(Me.row("imp_alicuotaxcantidad"))

        End If

    End Sub


    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try

            ' Derived amounts are copied from the controls rather than recomputed, so the row
            ' keeps exactly what the user last saw.
            Me.row("cantidad") = numCantidad.Value
            Me.row("imp_unitario") = numImporte.Value
            Me.row("imp_neto") = numImporteNeto.Value
            Me.row("por_descuento") = numPorcentajeDescuento.Value
            Me.row("imp_descuento") = numImporteDescuento.Value
            Me.row("imp_netoxcantidad") = numImporteNetoxCantidad.Value
            Me.row("imp_descuentoxcantidad") = numImporteDescuentoxCantidad.Value
            Me.row("por_alicuota") = numPorcentajeIVA.Value
            Me.row("imp_alicuotaxcantidad") = numImporteAlicuotaxCantidad.Value
            Me.row("imp_netoconivaxcantidad") = numImporteNetoConIvaxCantidad.Value
            ' The operation letter is stored in the row itself because AcceptChanges below resets
            ' the row's own change state.
            Me.row("abm") = objParametros.fcnDevolverLetraABM(Me.oABM)

            ' AcceptChanges commits all pending changes in the whole table, not just this row.
            frmExpedientes.dsFormExpedientes.Tables("expedientesconceptos").AcceptChanges()

            ' The total is recomputed from the grid on the parent form so it reflects the edited
            ' values.
            frmExpedientes.lblTotal.Text = objConceptos.fcnTotal(frmExpedientes.dgConceptos).ToString
            Me.Close()

        Catch ex As Exception

            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Amounts are computed per unit first and then scaled by quantity. VAT is applied to the
    ''' discounted total.
    ''' </summary>
    Protected Sub pdmRecalcularValores()

        Try

            objImportesxItem.por_alicuota = numPorcentajeIVA.Value
            objImportesxItem.por_descuento = objConceptos.fcnDevolverCero(numPorcentajeDescuento.Value)
            ' Example: amount 200 and 10% discount give a discount of 20 and a net of 180.
            ' Quantity 3 makes 540 net, 21% VAT adds 113.4, and the total comes to 653.4.
            objImportesxItem.imp_descuento = ((numImporte.Value * numPorcentajeDescuento.Value) / 100)
            objImportesxItem.imp_neto = (numImporte.Value - objImportesxItem.imp_descuento)
            objImportesxItem.imp_netoporcantidad = (objImportesxItem.imp_neto * numCantidad.Value)
            objImportesxItem.imp_descuentoxcantidad = objImportesxItem.imp_descuento * numCantidad.Value
            objImportesxItem.imp_alicuotaxcantidad = (objImportesxItem.imp_netoporcantidad * objImportesxItem.por_alicuota) / 100
            objImportesxItem.imp_netoconivaxcantidad = (objImportesxItem.imp_netoporcantidad + objImportesxItem.imp_alicuotaxcantidad)

            ' Writing back into the result controls does not trigger recalculation, because none
            ' of them has a handler here.
            numImporteNeto.Value = objImportesxItem.imp_neto
            numImporteNetoxCantidad.Value = objImportesxItem.imp_netoporcantidad
            numImporteNetoConIvaxCantidad.Value = objImportesxItem.imp_netoconivaxcantidad
            numImporteDescuento.Value = objImportesxItem.imp_descuento
            numImporteDescuentoxCantidad.Value = objImportesxItem.imp_descuentoxcantidad
            numImporteAlicuotaxCantidad.Value = objImportesxItem.imp_alicuotaxcantidad

        Catch ex As Exception

            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub numCantidad_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCantidad.ValueChanged
        pdmRecalcularValores()
    End Sub

    Private Sub numImporte_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numImporte.ValueChanged
        pdmRecalcularValores()
    End Sub

    ''' <summary>
    ''' One handler covers both percentage controls, since either one changes the totals.
    ''' </summary>
    Private Sub numPorcentajeDescuento_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPorcentajeDescuento.ValueChanged, numPorcentajeIVA.ValueChanged
        pdmRecalcularValores()
    End Sub
End Class
