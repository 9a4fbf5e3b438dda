''' <summary>
''' Edits the amount to collect on one settlement row held in row. On load it shows the row's
''' balance and caps the editable amount at that balance. On save it writes the amount and the
''' remaining balance back to the row, commits the list form's table and calls its pdmTotal before
''' closing.
''' </summary>
Public Class frmCtasCtesLiquidaciones_acobrar_edicion

    Dim objConceptos As New cseConceptos

    Private Sub frmCtasCtesLiquidaciones_acobrar_edicion_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        TabVALVONIA.TabPages.Remove(Me.tabFicha2)

        'salir si es alta
        If Me.oInsertaFila Then
            Exit Sub
        End If

        '*** EDICION  ***
        Me.Text = " ** Editar registro ** "

        numImporteSaldo.Value = CDec(row.Item("imp_saldo"))
        numImporteACobrar.Value = CDec(row.Item("imp_acobrar"))
        ' With this upper bound, the balance left after saving never drops below zero.
        numImporteACobrar.Maximum = CDec(row.Item("imp_saldo"))

    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try

            'control saldo mayor a cero
            With numImporteACobrar
                ' Zero or negative amounts are rejected and the form stays open.
                If (.Value <= 0) Then
                    frmDialogo.Mostrar("Error", "Error", "El importe a cobrar no puede ser cero.", "El importe a cobrar no puede ser cero.", frmDialogo.Identificador.iError)
                    Exit Sub
                End If
            End With

            '-cambiar el saldo en la grilla-
            row.Item("imp_acobrar") = numImporteACobrar.Value
            ' With a balance of 500 and an amount of 200, imp_saldo_actual becomes 300.
            row.Item("imp_saldo_actual") = CDec(row.Item("imp_saldo")) - numImporteACobrar.Value

            frmCtasCtesLiquidaciones_acobrar.odsLiquidaciones.Tables("COMPROBANTESFORMASPAGOS").AcceptChanges()
            frmCtasCtesLiquidaciones_acobrar.pdmTotal()


            Me.Close()
            Exit Sub
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
