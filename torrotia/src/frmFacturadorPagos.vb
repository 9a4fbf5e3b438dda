' Shows the payment breakdown of the invoice being built in frmFacturador and saves the voucher.
' On load it copies the invoicing dataset, computes totals from its detail rows, clears PAGOS and
' seeds it with automatic payment rows. pdmAgregarPagos is the one path that adds or updates a
' PAGOS row, stores the installment object and rebinds the grid; load, the current-account form
' and row deletion all go through it. Saving passes the dataset, the three identifiers and the
' installments to cseFacturadorPagos and then locks the form. Option Compare Text makes string
' comparisons here, such as the grid column-name test, case-insensitive.
Option Compare Text

Imports System.Data
Imports System.Windows.Forms
Imports Itextsharp.text
Imports Itextsharp.text.pdf
Imports System.Security.Cryptography
Imports MySql.Data

Public Class frmFacturadorPagos

    Private objImportesTotales As cseImportesTotales
    Private objFacturador As cseFacturador
    ''' <summary>
    ''' Working copy of frmFacturador.dsFormFacturador, so PAGOS rows built here do not alter the
    ''' source dataset's data.
    ''' </summary>
    Private odsFacturador As DataSet
    ''' <summary>
    ''' Filter expression built by btnEliminar_Click to find the row to delete.
    ''' </summary>
    Private oExpresion As String
    Private objFacturadorPagos As cseFacturadorPagos
    ''' <summary>
    ''' These three identifiers are only passed on to fcnGuardoComprobante when saving.
    ''' </summary>
    Protected Friend oId_TipoComprobante As Integer
    Protected Friend oId_Puesto As Integer
    Protected Friend oId_Persona As Integer
    ''' <summary>
    ''' Becomes True after any save attempt that raised no exception, even when the voucher was not
    ''' generated.
    ''' </summary>
    Private oGuardoComprobante As Boolean = False

    ''' <summary>
    ''' These values must match ID_TIPOPAGO in the TIPOSPAGOS catalog. The icon mapping in
    ''' dgBase_CellFormatting compares against these members too.
    ''' </summary>
    Enum Identificador
        Descuento_item = 1
        Descuento_general = 2
        Adicional_cuentacorriente = 3
        Impuestos = 4
        Cuenta_corriente = 5
        Efectivo = 6
    End Enum

    Private frmDialogo As New frmDialogo
    ''' <summary>
    ''' Installments from the last pdmAgregarPagos call; calls passing Nothing reset it to Nothing.
    ''' </summary>
    Private CuotasCtaCte As cseCuotas
    Protected Friend Property TipoPago As Identificador

#Region "Métodos."

    Private Sub frmFacturadorPagos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objImportesTotales = New cseImportesTotales()
        objFacturador = New cseFacturador()

        Text = "Pagos / "

        ' Totals are computed from the copied details, and PAGOS is emptied so payments are
        ' rebuilt on every load.
        odsFacturador = frmFacturador.dsFormFacturador.Copy 'pasa el dataset actualizado
        objImportesTotales = objFacturador.fcnTotales(odsFacturador.Tables("COMPROBANTESDETALLES"))
        odsFacturador.Tables("PAGOS").Clear()
        dgBase.DataSource = odsFacturador.Tables("PAGOS")

        numSubTotal.Value = objImportesTotales.imp_bruto
        numDescuentos.Value = objImportesTotales.imp_descuento
        numAlicuota.Value = objImportesTotales.imp_alicuota
        numTotal.Value = objImportesTotales.imp_netoconiva

        ' Discount and tax rows appear only when positive; cash is always added. Example: net 121
        ' with tax 21 and no discount gives two rows, Impuestos 21 and Efectivo 121.
        If objImportesTotales.imp_descuento > 0 Then
            Call Me.pdmAgregarPagos(Identificador.Descuento_item, objImportesTotales.imp_descuento, Nothing, Nothing)
        End If
        If objImportesTotales.imp_alicuota > 0 Then
            Call Me.pdmAgregarPagos(Identificador.Impuestos, objImportesTotales.imp_alicuota, Nothing, Nothing)
        End If
        Call Me.pdmAgregarPagos(Identificador.Efectivo, objImportesTotales.imp_netoconiva, Nothing, Nothing)

        TabVALVONIA.TabPages.Remove(tabFicha2)

        NetLog.fcnMostrarEstado(listEstado, "Inicio.", False, 23, mdlRecursosString.VAR_PATH_LOG, Nothing)


        ' This is a shared setting, so it turns off the cross-thread check for every control in
        ' the process, not just this form.
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False 'FALSE habilita nuevos threads y true luego inhabilita.
    End Sub

    Sub pdmAgregarPagos(ByVal oID_tipopago As Identificador, ByVal oImporte As Decimal, ByVal oId_CuentaCorriente As Integer, ByVal oCuotas As cseCuotas)
        Dim rowTemp As DataRow
        Dim rowOriginal As DataRow
        Try
            ' First throws when the type is missing from TIPOSPAGOS; that error leaves through the
            ' Catch below.
            rowOriginal = tblTablasInternas.dsetParametros.Tables("TIPOSPAGOS").Select("ID_TIPOPAGO = " & oID_tipopago).First

            ' Keeps at most one row per payment type: an existing row only gets a new amount and
            ' account id, while its description and order stay.
            If odsFacturador.Tables("PAGOS").Select("ID_TIPOPAGO = " & oID_tipopago).Count > 0 Then
                rowTemp = odsFacturador.Tables("PAGOS").Select("ID_TIPOPAGO = " & oID_tipopago).First
                rowTemp.Item("IMPORTE") = oImporte
                ' Nothing passed to an Integer parameter arrives as 0, so automatic rows store
                ' account id 0.
                rowTemp.Item("ID_CUENTACORRIENTE") = oId_CuentaCorriente
                ' AcceptChanges leaves the rows with no pending Added or Modified state.
                odsFacturador.Tables("PAGOS").AcceptChanges()
            Else

                rowTemp = odsFacturador.Tables("PAGOS").NewRow
                rowTemp.Item("ID_TIPOPAGO") = rowOriginal.Item("ID_TIPOPAGO")
                rowTemp.Item("ID_CUENTACORRIENTE") = oId_CuentaCorriente
                rowTemp.Item("DESCRIPCION") = rowOriginal.Item("DESCRIPCION")
                rowTemp.Item("IMPORTE") = oImporte
                rowTemp.Item("ORDEN") = rowOriginal.Item("ORDEN")
                odsFacturador.Tables("PAGOS").Rows.Add(rowTemp)
                odsFacturador.Tables("PAGOS").AcceptChanges()

            End If

            'PASO EL OBJETO AL FORM. FacturadorCtasCtes
            CuotasCtaCte = oCuotas

            ' The grid shows the DefaultView, so rows appear by ORDEN, not by the order they were
            ' added.
            odsFacturador.Tables("PAGOS").DefaultView.Sort = " ORDEN ASC"
            dgBase.DataSource = odsFacturador.Tables("PAGOS")

            ' Shows the full net total whatever amount was passed, and that value decides whether
            ' the current-account button is enabled.
            numEfectivo.Value = objImportesTotales.imp_netoconiva

            Call Me.pdmColumnas(dgBase)

            If numEfectivo.Value > 0 Then
                btnCtasCtes.Enabled = True
            Else
                btnCtasCtes.Enabled = False
            End If

        Catch ex As Exception
            ' Rethrown as a plain Exception carrying only the original message.
            Throw New Exception(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Hides the id and order columns and labels the visible ones; each named column must exist in
    ''' the grid or the access fails.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ID_TIPOPAGO").Visible = False
            .Columns("ORDEN").Visible = False
            .Columns("ID_CUENTACORRIENTE").Visible = False

            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("IMPORTE").HeaderText = "Importe"

            .Columns("IMPORTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        End With
    End Sub

    Private Sub btnCtasCtes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtasCtes.Click
        ' Installments are passed only when present, so the other form keeps its own value
        ' otherwise.
        frmFacturadorCtasCtes.objImportesTotales = objImportesTotales 'Para poder utilizar objImportesTotales.oimp_total en caso, por ejemplo, que el usuario modifique el valor en el form. frmFacturadorCtasCtes.

        If Not CuotasCtaCte Is Nothing Then
            frmFacturadorCtasCtes.Cuotas = CuotasCtaCte
        End If

        ' Show is modeless, so this form stays usable; saving is blocked while the current-account
        ' form is in use.
        btnGuardar.Enabled = False
        frmFacturadorCtasCtes.Show()
    End Sub

#End Region

	''' <summary>
	''' Only the "imagen" column is handled; each payment type maps to an image-list index, with
	''' both discount types sharing 22 and the additional charge sharing 20 with taxes.
	''' </summary>
	Private Sub dgBase_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgBase.CellFormatting
		With dgBase
			If .Columns(e.ColumnIndex).Name = "imagen" Then
				If .Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value IsNot Nothing Then
					If CInt(.Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value) = Identificador.Descuento_item Then
						e.Value = fcnImagenGrilla(22) 'Toma la imagen directamente del Image List.
					ElseIf CInt(.Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value) = Identificador.Descuento_general Then
						e.Value = fcnImagenGrilla(22) 'Toma la imagen directamente del Image List.
					ElseIf CInt(.Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value) = Identificador.Adicional_cuentacorriente Then
						e.Value = fcnImagenGrilla(20) 'Toma la imagen directamente del Image List.
					ElseIf CInt(.Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value) = Identificador.Impuestos Then
						e.Value = fcnImagenGrilla(20) 'Toma la imagen directamente del Image List.
					ElseIf CInt(.Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value) = Identificador.Cuenta_corriente Then
						e.Value = fcnImagenGrilla(17) 'Toma la imagen directamente del Image List.
					ElseIf CInt(.Rows(e.RowIndex).Cells.Item("ID_TIPOPAGO").Value) = Identificador.Efectivo Then
						e.Value = fcnImagenGrilla(24) 'Toma la imagen directamente del Image List.
					End If
				End If
			End If
		End With
	End Sub


    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim rowTemp As DataRow

        Try
            ' Only the current-account payment may be deleted; every other row is automatic.
            If CInt(dgBase.CurrentRow.Cells.Item("ID_TIPOPAGO").Value) = Identificador.Cuenta_corriente Then

                oExpresion = "ID_TIPOPAGO = " & CInt(dgBase.CurrentRow.Cells.Item("ID_TIPOPAGO").Value.ToString)

                rowTemp = odsFacturador.Tables("PAGOS").Select(oExpresion).First
                rowTemp.Delete()
                odsFacturador.Tables("PAGOS").AcceptChanges()


                ' The cash row is updated back to the full net total, and passing Nothing clears
                ' CuotasCtaCte. Example: with a current-account row present, deleting it leaves
                ' Efectivo at the net total and numCtaCte at 0.
                Call Me.pdmAgregarPagos(Identificador.Efectivo, objImportesTotales.imp_netoconiva, Nothing, Nothing)
                numEfectivo.Value = objImportesTotales.imp_netoconiva
                numCtaCte.Value = 0
            Else
                frmDialogo.Mostrar("Torrotia - Información", "No es posible borrar el item. ", "El pago fue creado de forma automática. No es posible borrar el item.", "El pago fue creado de forma automática. No es posible borrar el item.", frmDialogo.Identificador.iInformacion)
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

	''' <summary>
	''' Whether the service reports success, failure or throws, the toolbar and save button are
	''' disabled, allowing one save per load; pdmLimpiarFacturador runs only when no exception
	''' occurred.
	''' </summary>
	Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
		objFacturadorPagos = New cseFacturadorPagos
		Try
			If objFacturadorPagos.fcnGuardoComprobante(oId_TipoComprobante, oId_Puesto, oId_Persona, odsFacturador, NetLog, listEstado, CuotasCtaCte) Then
                NetLog.fcnMostrarEstado(listEstado, "Comprobante Generado.", False, 2, mdlRecursosString.VAR_PATH_LOG, Nothing)
            Else
                NetLog.fcnMostrarEstado(listEstado, "El comprobante no pudo generarse.", False, 12, mdlRecursosString.VAR_PATH_LOG, Nothing)
            End If

            Bar2.Enabled = False
            btnGuardar.Enabled = False
            oGuardoComprobante = True
            Call objFacturadorPagos.pdmLimpiarFacturador()

        Catch ex As Exception
            Bar2.Enabled = False
            btnGuardar.Enabled = False
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

  
End Class
