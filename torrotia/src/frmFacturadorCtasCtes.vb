' Lets the user charge part of an invoice total to a customer's current account and split that
' part into dated instalments. A search fills the grid with accounts joined to personal data. Any
' change to the amount, instalment count, day interval or start date rebuilds the schedule in the
' shared Cuotas object. Saving checks the account balance plus the new charge against the account
' limit, then passes the cash remainder, the account portion and its schedule to
' frmFacturadorPagos and closes. Callers set objImportesTotales before Load reads it, and may
' leave Cuotas filled from an earlier pass so that Load restores that state.
Option Compare Text

Public Class frmFacturadorCtasCtes
    Inherits torrotia.frmVALVONIABase

    Private objParametros As New cseParametros
    Private oBookMark As Integer = 0
    Private objCtasCtes As New cseCtasCtes
    Private objConceptos As New cseConceptos
    Private oImp_Efectivo As Decimal
    Private oImp_CtaCte As Decimal
    ''' <summary>
    ''' Public so the caller can keep it between openings; Load restores the form from it when it
    ''' already holds an account name.
    ''' </summary>
    Public Cuotas As New cseCuotas
    Dim oNetLog As New NetComponentes.NetLog

    Protected Friend objImportesTotales As New cseImportesTotales

    ''' <summary>
    ''' Fills the search options for the current-accounts table, points the adapter at the shared
    ''' connection string and hides the second tab. It also routes the search box's inner button to
    ''' pdmCargarDatos.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "CUENTASCORRIENTES")
        Me.Text = "Cuentas Corrientes / "
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
        AddHandler Me.txtBuscar.oButton.Click, AddressOf Me.oButton_Click
    End Sub

    Sub oButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pdmCargarDatos()
    End Sub
    ''' <summary>
    ''' Builds a fresh NetBDStr on every call so that fields, joins and filters from an earlier
    ''' query do not pile up. The connection is closed in Finally, whether the select succeeds or
    ''' fails.
    ''' </summary>
    Sub pdmCargarDatos()
        Try
            Me.NetBDStr = New NetComponentes.NetBDStr 'iniciando structura de datos
            Me.NetBDAdaptador.pdmConectar()

            Call Me.NetBDStr.fcnLimpiarListas()

            Call Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_CUENTACORRIENTE")
            Call Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ID_PERSONA")
            Call Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.IMP_LIMITE")
            Call Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.POR_ADICIONAL")
            Call Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.ACTIVO")
            Call Me.NetBDStr.pdmBDSetValue("CUENTASCORRIENTES.AUD_FEC_MODIF")
            Call Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")

            Call Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Call Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Call Me.NetBDStr.pdmBDSetTablasOn("CUENTASCORRIENTES")

            ' When Cuotas already names an account, the search text is replaced by that name and
            ' the filter is forced onto the person's name. Otherwise the field chosen in the
            ' search box is used.
            If Cuotas.NombreCuentaCorriente <> Nothing Then
                Me.txtBuscar.oTextBox.Text = Cuotas.NombreCuentaCorriente
                Call Me.NetBDStr.pdmBDSetWhere("datospersonales.nombre", "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")
            Else
                Call Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" & Me.txtBuscar.oTextBox.Text & "%")
            End If

            Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES").Clear()
            Call Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("CUENTASCORRIENTES"), Me.NetBDStr, Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES"))
            Me.dgBase.DataSource = Me.dsFormCtasCtes.Tables("CUENTASCORRIENTES")

            ' Reselects the row at oBookMark only when that index exists in the new result.
            If Me.dgBase.RowCount > 0 And oBookMark <= Me.dgBase.RowCount - 1 Then
                Me.dgBase.Rows.Item(oBookMark).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows.Item(oBookMark).Cells("ID_CUENTACORRIENTE")
            Else
                Me.Text = "Cuentas Corrientes / "
            End If

            ' Saving and the schedule inputs stay disabled while the search returns no accounts,
            ' so btnGuardar cannot read a CurrentRow that does not exist.
            If Me.dgBase.RowCount > 0 Then
                Me.btnGuardar.Enabled = True
                Me.numImporteCtaCte.Enabled = True
                Me.numCuotas.Enabled = True
                Me.numDias.Enabled = True
            Else
                Me.btnGuardar.Enabled = False
                Me.numImporteCtaCte.Enabled = False
                Me.numCuotas.Enabled = False
                Me.numDias.Enabled = False

            End If
            objCtasCtes.pdmColumnas(Me.dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally

            Call Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try


    End Sub
    ''' <summary>
    ''' Reads the selected account's balance, then rejects the charge if it would exceed the account
    ''' limit. Otherwise it passes the payments to frmFacturadorPagos and closes.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim oImporte As Decimal
        Dim oLimite As Decimal
        Dim oSaldo As Decimal
        Dim oProcentaje_Adicional As Decimal

        Me.NetBDStr = New NetComponentes.NetBDStr 'iniciando structura de datos
        Me.NetBDAdaptador.pdmConectar()

        Try
            If Me.dgBase.RowCount > 0 Then

                Me.NetBDStr.fcnLimpiarListas()
                Call Me.NetBDStr.pdmBDSetValue("IMP_SALDO")
                Call Me.NetBDStr.pdmBDSetWhere("ID_CUENTACORRIENTE", " = ", Me.dgBase.CurrentRow.Cells("ID_CUENTACORRIENTE").Value)
                ' The balance comes from LIQUIDACIONES for the selected account.
                Dim oValorSaldo As Object = Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalarObject(Me.NetBDStr.fcnBDCrearSelectSql("LIQUIDACIONES"), Me.NetBDStr)
                ' A missing or NULL balance counts as 0, so an account with no recorded balance is
                ' checked against its limit alone.
                oSaldo = If(oValorSaldo Is Nothing OrElse oValorSaldo Is DBNull.Value, 0D, Convert.ToDecimal(oValorSaldo))

                oLimite = Me.dgBase.CurrentRow.Cells("IMP_LIMITE").Value
                oProcentaje_Adicional = IIf(Me.dgBase.CurrentRow.Cells("POR_ADICIONAL").Value Is DBNull.Value, 0, Me.dgBase.CurrentRow.Cells("POR_ADICIONAL").Value)

                ' Example: balance 800, charge 300, limit 1000 gives 1100 > 1000, which is
                ' reported as exceeded by 100. The form stays open, and Finally still closes the
                ' connection after Exit Sub.
                oImporte = (oSaldo + Me.numImporteCtaCte.Value) - oLimite

                If (oSaldo + Me.numImporteCtaCte.Value) > oLimite Then
                    frmDialogo.Mostrar("Torrotia - Información", "Limite excedido de Cta. Cte. por: " & oImporte, "Se excedio el limite de la Cta. Cte. por el importe de: " & oImporte & vbNewLine & _
                    "El Saldo de la Cuenta Corriente es: " & oSaldo, "Se excedio el limite de la Cta. Cte.", frmDialogo.Identificador.iInformacion)
                    Exit Sub
                End If

                ' With a zero account amount, no payment is added, but the form still closes.
                If Me.numImporteCtaCte.Value > 0 Then
                    ' The cash part is whatever the account does not cover; for example, a total
                    ' of 500 with 300 on account leaves 200 in cash.
                    oImp_Efectivo = objImportesTotales.imp_netoconiva - Me.numImporteCtaCte.Value

                    oImp_CtaCte = Me.numImporteCtaCte.Value

                    If Me.chkAgendarVencimientos.Checked Then
                        Me.Cuotas.Agendar = True
                    End If

                    ' Copies the selected account and the schedule inputs into Cuotas so that a
                    ' later opening of this form can rebuild the same state.
                    Me.Cuotas.Id_CuentaCorriente = Me.dgBase.CurrentRow.Cells("ID_CUENTACORRIENTE").Value
                    Me.Cuotas.NombreCuentaCorriente = Me.dgBase.CurrentRow.Cells("NOMBRE").Value.ToString
                    Me.Cuotas.Cuotas = Convert.ToInt32(Me.numCuotas.Value)
                    Me.Cuotas.Dias = Convert.ToInt32(Me.numDias.Value)
                    Me.Cuotas.FechaInicio = Me.dtFechaInicio.Value

                    If Me.chkAgendarVencimientos.Checked Then
                        Me.Cuotas.Agendar = True
                    Else
                        Me.Cuotas.Agendar = False
                    End If

                    Me.Cuotas.Importante_Total = Me.numImporteCtaCte.Value

                    ' Two payments are added: cash with no account id, and current account with
                    ' the account id and the instalment object.
                    frmFacturadorPagos.pdmAgregarPagos(frmFacturadorPagos.Identificador.Efectivo, oImp_Efectivo, 0, Nothing)
                    frmFacturadorPagos.pdmAgregarPagos(frmFacturadorPagos.Identificador.Cuenta_corriente, oImp_CtaCte, Me.dgBase.CurrentRow.Cells("ID_CUENTACORRIENTE").Value, Cuotas)
                    frmFacturadorPagos.numEfectivo.Value = oImp_Efectivo
                    frmFacturadorPagos.numCtaCte.Value = oImp_CtaCte
                End If
            End If

            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    ''' <summary>
    ''' Maximum is set before Value on numImporteCtaCte because a NumericUpDown rejects values above
    ''' its maximum. The amount starts at the full total.
    ''' </summary>
    Private Sub frmFacturadorCtasCtes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.numTotal.Value = objImportesTotales.imp_netoconiva
        Me.numTotal.Maximum = objImportesTotales.imp_netoconiva
        Me.numImporteCtaCte.Maximum = Me.numTotal.Value
        Me.numImporteCtaCte.Value = Me.numTotal.Value

        ' Each assignment below fires its ValueChanged handler, so the schedule is rebuilt several
        ' times while the earlier choices are restored.
        If Cuotas.NombreCuentaCorriente <> Nothing Then
            pdmCargarDatos()
            Me.numImporteCtaCte.Value = Cuotas.Importante_Total
            Me.numCuotas.Value = Cuotas.Cuotas
            If Cuotas.Agendar = True Then
                Me.chkAgendarVencimientos.Checked = True
            Else
                Me.chkAgendarVencimientos.Checked = False
            End If

            Me.numDias.Value = Cuotas.Dias
            Me.dtFechaInicio.Value = Cuotas.FechaInicio
            Me.numCuotas.Value = Cuotas.oListaCuota.Count
        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fcnCalcularCuotas()
    End Sub

    ''' <summary>
    ''' Splits the account amount evenly across the instalments, spaces the due dates numDias apart
    ''' starting on the start date, and corrects rounding on the last instalment.
    ''' </summary>
    Private Sub fcnCalcularCuotas()
        Dim oCuota As cseCuota
        Dim oFecha As Date
        Dim oImporte As Decimal
        Dim oTotal As Decimal
        Dim oDiferencia As Decimal
        Dim oObtenerUltimaCuota As cseCuota

        Try

            ' A zero amount resets the inputs and clears the grid instead of building empty
            ' instalments.
            If Me.numImporteCtaCte.Value = 0 Then
                Me.numImporteCuota.Value = 0
                Me.numDias.Value = 1
                Me.numCuotas.Value = 1
                Me.dgCuotas.DataSource = Nothing
                Exit Sub
            End If
            Me.Cuotas.oListaCuota.Clear()
            ' Steps back one interval so that the first AddDays in the loop lands exactly on the
            ' start date. For example, a start on the 10th with 30 days gives due dates on the
            ' 10th, then 30 and 60 days later.
            oFecha = Me.dtFechaInicio.Value.AddDays(Me.numDias.Value * -1)

            ' Each instalment is rounded to cents, so their sum can differ from the amount by a
            ' few cents.
            oImporte = Math.Round(Me.numImporteCtaCte.Value / Me.numCuotas.Value, 2)
            Me.numImporteCuota.Value = oImporte
            oTotal = 0
            For i As Integer = 1 To Me.numCuotas.Value
                oCuota = New cseCuota
                oCuota.Nro_Cuota = i
                oCuota.Importe = oImporte
                oFecha = oFecha.AddDays(Me.numDias.Value)
                oCuota.FechaVencimiento = oFecha
                oTotal = oTotal + oImporte
                Me.Cuotas.oListaCuota.Add(oCuota)
            Next

            ' The rounding gap is absorbed by the last instalment. Example: 100 over 3 gives 33.33
            ' × 3 = 99.99, a difference of -0.01, so the last becomes 33.34. Example: 200 over 3
            ' gives 66.67 × 3 = 200.01, so the last becomes 66.66.
            If oTotal <> Math.Round(Me.numImporteCtaCte.Value, 2) Then
                oDiferencia = oTotal - Math.Round(Me.numImporteCtaCte.Value, 2)
                oObtenerUltimaCuota = Me.Cuotas.oListaCuota.LastOrDefault

                If oTotal > Math.Round(Me.numImporteCtaCte.Value, 2) Then
                    Me.Cuotas.oListaCuota.LastOrDefault.Importe = oObtenerUltimaCuota.Importe - oDiferencia
                End If

                If oTotal < Math.Round(Me.numImporteCtaCte.Value, 2) Then
                    Me.Cuotas.oListaCuota.LastOrDefault.Importe = oObtenerUltimaCuota.Importe - oDiferencia
                End If
            End If

            ' The grid gets a copy of the list, and its columns are named after the instalment
            ' properties.
            Me.dgCuotas.DataSource = Me.Cuotas.oListaCuota.ToList
            With Me.dgCuotas
                .Columns("NRO_CUOTA").HeaderText = "Cuota"
                .Columns("IMPORTE").HeaderText = "Importe"
                .Columns("FECHAVENCIMIENTO").HeaderText = "Fecha vencimiento"

            End With
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    ''' <summary>
    ''' This and the next three handlers recompute the schedule whenever any input that shapes it
    ''' changes.
    ''' </summary>
    Private Sub numCuotas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCuotas.ValueChanged
        fcnCalcularCuotas()
    End Sub

    Private Sub numDias_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDias.ValueChanged
        fcnCalcularCuotas()
    End Sub

    Private Sub numImporteCtaCte_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numImporteCtaCte.ValueChanged
        fcnCalcularCuotas()
    End Sub

    Private Sub dtFechaInicio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtFechaInicio.ValueChanged
        fcnCalcularCuotas()
    End Sub

    ''' <summary>
    ''' Fires both after btnGuardar closes the form and when the user closes the window without
    ''' saving.
    ''' </summary>
    Private Sub frmFacturadorCtasCtes_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'para forzar el true del boton de guardar en frmFacturadorPagos
        frmFacturadorPagos.btnGuardar.Enabled = True
    End Sub
End Class
