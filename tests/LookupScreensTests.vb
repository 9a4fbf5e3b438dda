''' <summary>
''' The lookup screens that mdiPrincipal opens, through their own form (run under Xvfb against the
''' iusdb of db/setup.sh): Guardar with an empty required field is refused with the code's
''' message; a record added with Agregar and saved with Guardar is found by the search box,
''' edited and saved, and deleted. frmDialogo messages are modal; a timer
''' (cseResponder) reads them and answers Aceptar.
''' </summary>
Public Class LookupScreensTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' Searches by the screen's first search field and returns the rows found.
    ''' </summary>
    Private Shared Function fcnBuscar(ByVal frm As torrotia.frmABM, ByVal oTexto As String) As Integer
        Dim txtBuscar As NetComponentes.NetTextBoxSearch = CType(frm.Controls.Find("txtBuscar", True)(0), NetComponentes.NetTextBoxSearch)
        txtBuscar.CodigoABuscar = txtBuscar.StringList(0).Split("|"c)(0)
        txtBuscar.oTextBox.Text = oTexto
        ' The search box's button: Refrescar (F5) is off until the first save.
        txtBuscar.oButton.PerformClick()
        Return frm.dgBase.RowCount
    End Function

    ''' <summary>
    ''' Writes oTexto into the required text box and picks the first item of each required combo.
    ''' </summary>
    Private Shared Sub pdmCompletar(ByVal frm As torrotia.frmABM, ByVal oTexto As String)
        For Each oControl As Control In frm.tbEdicion.Controls
            If TypeOf oControl Is NetComponentes.NetTextBox AndAlso CType(oControl, NetComponentes.NetTextBox).EsRequerido Then
                oControl.Text = oTexto
            ElseIf TypeOf oControl Is NetComponentes.NetComboBox AndAlso CType(oControl, NetComponentes.NetComboBox).EsRequerido Then
                Assert.True(CType(oControl, ComboBox).Items.Count > 0, oControl.Name & " sin datos")
                CType(oControl, ComboBox).SelectedIndex = 0
            End If
        Next
    End Sub

    Private Shared Function fcnMostrar(ByVal frm As torrotia.frmABM) As torrotia.frmABM
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Adds one record through a screen (data another screen's combos need) and closes it.
    ''' </summary>
    Private Shared Sub pdmCrear(ByVal frm As torrotia.frmABM, ByVal oTexto As String)
        Using oDialogos As New cseResponder
            fcnMostrar(frm)
            fcnBuscar(frm, oTexto)
            frm.btnAgregar.PerformClick()
            pdmCompletar(frm, oTexto)
            frm.btnGuardar.PerformClick()
            Assert.True(fcnBuscar(frm, oTexto) > 0)
            frm.Close()
        End Using
    End Sub

    Private Shared Sub pdmProbar(ByVal frm As torrotia.frmABM)
        Dim oMarca As String = "PRUEBA " & Now.Ticks.ToString
        Using oDialogos As New cseResponder
            fcnMostrar(frm)
            Try
                Assert.Equal(0, fcnBuscar(frm, oMarca))

                ' Agregar, then Guardar (F10) with the required fields empty: refused.
                frm.btnAgregar.PerformClick()
                frm.btnGuardar.PerformClick()
                Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_REQUERIDO_MENSAJE}, oDialogos.Mensajes)
                Assert.True(frm.oInsertaFila)

                pdmCompletar(frm, oMarca)
                frm.btnGuardar.PerformClick()
                Assert.False(frm.oInsertaFila)
                Assert.Equal(1, fcnBuscar(frm, oMarca))

                ' Editar loads the row into the edit controls; the changed text is saved.
                frm.btnEditar.PerformClick()
                Dim txtRequerido As Control = frm.tbEdicion.Controls.Cast(Of Control).First(Function(c) TypeOf c Is NetComponentes.NetTextBox AndAlso CType(c, NetComponentes.NetTextBox).EsRequerido)
                Assert.Equal(oMarca, txtRequerido.Text)
                txtRequerido.Text = oMarca & " EDITADO"
                frm.btnGuardar.PerformClick()
                Assert.Equal(1, fcnBuscar(frm, oMarca & " EDITADO"))

                frm.btnEliminar.PerformClick()
                Assert.Equal(0, frm.dgBase.RowCount)
                Assert.Equal(0, fcnBuscar(frm, oMarca))
                ' The only messages: the refusal and the delete confirmation (no error).
                Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_REQUERIDO_MENSAJE, torrotia.mdlRecursosString.RS_DIALOGO_PREGUNTA_MENSAJE}, oDialogos.Mensajes)
            Finally
                pdmCerrar(frm)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TiposProcesos()
        pdmProbar(New torrotia.frmTiposProcesos)
    End Sub

    <Fact>
    Public Sub TiposPartes()
        pdmProbar(New torrotia.frmTiposPartes)
    End Sub

    <Fact>
    Public Sub TiposPruebas()
        pdmProbar(New torrotia.frmTiposPruebas)
    End Sub

    <Fact>
    Public Sub ExpedientesEstados()
        pdmProbar(New torrotia.frmExpedientesEstados)
    End Sub

    <Fact>
    Public Sub DiasFeriados()
        pdmProbar(New torrotia.frmDiasFeriados)
    End Sub

    <Fact>
    Public Sub TiposActividades()
        pdmCrear(New torrotia.frmCPCC, "PRUEBA CPCC")
        pdmProbar(New torrotia.frmTiposActividades)
    End Sub

    <Fact>
    Public Sub OficinasJudiciales()
        pdmCrear(New torrotia.frmJuzgados, "PRUEBA JUZGADO")
        pdmCrear(New torrotia.frmFueros, "PRUEBA FUERO")
        pdmCrear(New torrotia.frmJurisdicciones, "PRUEBA JURISDICCION")
        pdmProbar(New torrotia.frmOficinasJudiciales)
    End Sub

    <Fact>
    Public Sub Jurisdicciones()
        pdmProbar(New torrotia.frmJurisdicciones)
    End Sub

    <Fact>
    Public Sub Fueros()
        pdmProbar(New torrotia.frmFueros)
    End Sub

    <Fact>
    Public Sub Juzgados()
        pdmProbar(New torrotia.frmJuzgados)
    End Sub

    <Fact>
    Public Sub CPCC()
        pdmProbar(New torrotia.frmCPCC)
    End Sub

    <Fact>
    Public Sub CPCC_Titulos()
        pdmProbar(New torrotia.frmCPCC_Titulos)
    End Sub

    <Fact>
    Public Sub CPCC_Subtitulos()
        pdmCrear(New torrotia.frmCPCC_Titulos, "PRUEBA TITULO")
        pdmProbar(New torrotia.frmCPCC_Subtitulos)
    End Sub

End Class
