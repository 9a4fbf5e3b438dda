''' <summary>
''' The billing tables through their own screens, run under Xvfb against the iusdb of
''' db/setup.sh: each screen opens from its navigation-pane button, and a record is added, saved,
''' found, edited and deleted there, checked in the database. Voucher types and points of sale made
''' here are checked in the lists the invoicing reads (cseFacturador).
''' </summary>
Public Class FacturacionTablasTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' Prefix of every description these tests write, so their rows can be told apart from the
    ''' seeded data and cleaned up with a LIKE on it, as the concepts test does.
    ''' </summary>
    Private Const MARCA As String = "PRUEBA12"

    Private Shared Function fcnContar(ByVal oSql As String, ByVal ParamArray oValores() As Object) As Integer
        Return CInt(TestDb.fcnEscalar(oSql, oValores))
    End Function

    ''' <summary>
    ''' Runs a statement whose result is not needed: the setup and cleanup deletes and inserts that
    ''' happen outside the screens.
    ''' </summary>
    Private Shared Sub pdmEjecutar(ByVal oSql As String)
        TestDb.fcnEjecutar(oSql)
    End Sub

    ''' <summary>
    ''' Clicks the navigation-pane button of mdiPrincipal and checks that the screen landed in its
    ''' own tab; the tab is then taken away again.
    ''' </summary>
    Private Shared Sub pdmAbrirDesdeNavegacion(ByVal oBoton As Func(Of torrotia.mdiPrincipal, DevComponents.DotNetBar.ButtonItem), ByVal oNombre As String)
        ' The main window is the My.Forms default instance, so every test clicks on the same
        ' mdiPrincipal.
        Dim oMdi As torrotia.mdiPrincipal = torrotia.My.MyProject.Forms.mdiPrincipal
        ' The button comes through a lambda so that one helper serves every navigation-pane entry.
        ' The click is expected to open the screen as a tab keyed by the form name.
        oBoton(oMdi).PerformClick()
        Assert.True(oMdi.Tabs.TabPages.ContainsKey(oNombre))
        ' The tab's Tag holds the hosted form, and comparing its Name confirms that the button
        ' opened the screen expected and not another one.
        Dim oForm As Form = CType(oMdi.Tabs.TabPages(oNombre).Tag, Form)
        Assert.Equal(oNombre, oForm.Name)
        ' The tab is removed and its form disposed, so the test then drives a fresh instance of
        ' the same form that it builds with New.
        oMdi.Tabs.TabPages.RemoveByKey(oNombre)
        oForm.Dispose()
    End Sub

    ''' <summary>
    ''' Drives a visible screen like a user: search (nothing yet), add and save, find it, edit and
    ''' save, delete. pdmCompletar fills the edit controls for a description; fcnEnBase counts the
    ''' rows with that description in the database.
    ''' </summary>
    Private Shared Sub pdmProbarABM(ByVal frm As torrotia.frmABM, ByVal txtBuscar As NetComponentes.NetTextBoxSearch, ByVal oDescripcion As String, _
                                    ByVal pdmCompletar As Action(Of String), ByVal fcnEnBase As Func(Of String, Integer), _
                                    Optional ByVal pdmVerificarAlta As Action = Nothing)
        ' The Using covers the whole run, and its Mensajes list is compared at the end with the
        ' one message this run expects.
        Using oDialogos As New cseResponder
            Try
                ' The DoEvents pass lets the shown form handle its pending load messages before
                ' any of its buttons is clicked.
                frm.Show()
                Application.DoEvents()

                ' The first search must find nothing. A row left with the same description by an
                ' earlier aborted run fails here, instead of skewing the counts below.
                txtBuscar.oTextBox.Text = oDescripcion
                txtBuscar.oButton.PerformClick()
                Assert.Equal(0, frm.dgBase.RowCount)

                ' pdmCompletar sets only the fields its test cares about, and fcnEnBase's query
                ' compares those same fields. So any field saved wrongly makes the count 0 rather
                ' than 1.
                frm.btnAgregar.PerformClick()
                pdmCompletar(oDescripcion)
                frm.btnGuardar.PerformClick()
                Assert.Equal(1, fcnEnBase(oDescripcion))
                ' The save reloads the same search, so the new row is found in the grid.
                Assert.Equal(1, frm.dgBase.RowCount)
                ' Runs while the new row still exists, before it is edited and deleted.
                If pdmVerificarAlta IsNot Nothing Then pdmVerificarAlta()

                ' The edit appends " EDITADO", so "PRUEBA12 GRUPO" becomes "PRUEBA12 GRUPO
                ' EDITADO". Counts of 0 for the old text and 1 for the new one show the row was
                ' changed in place, not added a second time.
                frm.btnEditar.PerformClick()
                pdmCompletar(oDescripcion & " EDITADO")
                frm.btnGuardar.PerformClick()
                Assert.Equal(0, fcnEnBase(oDescripcion))
                Assert.Equal(1, fcnEnBase(oDescripcion & " EDITADO"))
                Assert.Equal(1, frm.dgBase.RowCount)

                ' The delete must clear both the database row and the grid row. Its confirmation
                ' is the message checked just below.
                frm.btnEliminar.PerformClick()
                Assert.Equal(0, fcnEnBase(oDescripcion & " EDITADO"))
                Assert.Equal(0, frm.dgBase.RowCount)

                ' Only the delete confirmation was asked: no error or notice came up.
                Assert.Equal(New String() {"El cambio no podrá deshacerse."}, oDialogos.Mensajes.ToArray)
            Finally
                ' Sits in Finally so that a failed assert still closes and disposes the form, and
                ' the next test does not find it shown.
                pdmCerrar(frm)
                frm.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub GruposConceptos_AltaBusquedaEdicionBaja()
        TestDb.Preparar()
        ' The navigation check uses the instance the button opens; the add/edit/delete check then
        ' uses the separate instance built on the next line.
        pdmAbrirDesdeNavegacion(Function(m) m.btnGruposConceptos, "frmGruposConceptos")
        Dim frm As New torrotia.frmGruposConceptos
        ' The description is "PRUEBA12 GRUPO", and the count query matches it exactly through @p0.
        pdmProbarABM(frm, frm.txtBuscar, MARCA & " GRUPO", _
                     Sub(d) frm.txtDescripcion.Text = d, _
                     Function(d) fcnContar("SELECT COUNT(*) FROM GRUPOSCONCEPTOS WHERE DESCRIPCION = @p0", d))
    End Sub

    <Fact>
    Public Sub TiposConceptos_AltaBusquedaEdicionBaja()
        TestDb.Preparar()
        pdmAbrirDesdeNavegacion(Function(m) m.btnTiposConceptos, "frmTiposConceptos")
        Dim frm As New torrotia.frmTiposConceptos
        pdmProbarABM(frm, frm.txtBuscar, MARCA & " TIPO", _
                     Sub(d) frm.txtDescripcion.Text = d, _
                     Function(d) fcnContar("SELECT COUNT(*) FROM TIPOSCONCEPTOS WHERE DESCRIPCION = @p0", d))
    End Sub

    <Fact>
    Public Sub TiposUnidades_AltaBusquedaEdicionBaja()
        TestDb.Preparar()
        pdmAbrirDesdeNavegacion(Function(m) m.btnTiposUnidades, "frmTiposUnidades")
        Dim frm As New torrotia.frmTiposUnidades
        ' The unit value is set to 1234.5 on every save, and the count compares VALOR = 1234.50,
        ' so the decimals must survive the round trip through the screen.
        pdmProbarABM(frm, frm.txtBuscar, MARCA & " JUS", _
                     Sub(d)
                         frm.txtDescripcion.Text = d
                         frm.numValor.Value = 1234.5D
                     End Sub, _
                     Function(d) fcnContar("SELECT COUNT(*) FROM TIPOSUNIDADES WHERE DESCRIPCION = @p0 AND VALOR = 1234.50", d))
    End Sub

    <Fact>
    Public Sub TiposAlicuotas_AltaBusquedaEdicionBaja()
        TestDb.Preparar()
        ' Code 98 is typed on the screen rather than generated, so any row left with that code is
        ' removed first and the add starts from none.
        pdmEjecutar("DELETE FROM TIPOSALICUOTAS WHERE ID_TIPOALICUOTA = 98")
        pdmAbrirDesdeNavegacion(Function(m) m.btnTiposAlicuotas, "frmTiposAlicuotas")
        Dim frm As New torrotia.frmTiposAlicuotas
        ' The code is the AFIP rate id, so it is the one typed, not an automatic one.
        pdmProbarABM(frm, frm.txtBuscar, MARCA & " IVA", _
                     Sub(d)
                         ' Code, description and rate 5 are all part of the count query, so each
                         ' has to be saved exactly as typed, both on the add and on the edit.
                         frm.numCodigo.Value = 98
                         frm.txtDescripcion.Text = d
                         frm.numPorAlicuota.Value = 5D
                     End Sub, _
                     Function(d) fcnContar("SELECT COUNT(*) FROM TIPOSALICUOTAS WHERE ID_TIPOALICUOTA = 98 AND DESCRIPCION = @p0 AND POR_ALICUOTA = 5", d))
    End Sub

    <Fact>
    Public Sub Conceptos_AltaBusquedaEdicionBaja()
        TestDb.Preparar()
        ' Groups and types left by earlier runs are removed by prefix before one fresh group and
        ' one fresh type are inserted for the concept to refer to.
        pdmEjecutar("DELETE FROM GRUPOSCONCEPTOS WHERE DESCRIPCION LIKE '" & MARCA & "%'")
        pdmEjecutar("DELETE FROM TIPOSCONCEPTOS WHERE DESCRIPCION LIKE '" & MARCA & "%'")
        pdmEjecutar("INSERT INTO GRUPOSCONCEPTOS (DESCRIPCION) VALUES ('" & MARCA & " GRUPO HONORARIOS')")
        pdmEjecutar("INSERT INTO TIPOSCONCEPTOS (DESCRIPCION) VALUES ('" & MARCA & " TIPO SERVICIO')")
        ' Right after the two inserts, the highest id in each table is taken as the id of the new
        ' row; fcnContar is used here only to read that scalar.
        Dim oIdGrupo As Integer = fcnContar("SELECT MAX(ID_GRUPOCONCEPTO) FROM GRUPOSCONCEPTOS")
        Dim oIdTipo As Integer = fcnContar("SELECT MAX(ID_TIPOCONCEPTO) FROM TIPOSCONCEPTOS")
        ' The Finally removes the helper group and type even when the screen test fails; the
        ' concept row itself is deleted by the screen's own delete.
        Try
            pdmAbrirDesdeNavegacion(Function(m) m.btnAdministracionConceptos, "frmConceptos")
            Dim frm As New torrotia.frmConceptos
            pdmProbarABM(frm, frm.txtBuscar, MARCA & " CONSULTA", _
                         Sub(d)
                             frm.txtDescripcion.Text = d
                             ' The group and type made above, together with rate id 5, are
                             ' selected by value. The count query checks the same ids, amount 1500
                             ' and ACTIVO = 'S'.
                             frm.boxGruposConceptos.SelectedValue = oIdGrupo
                             frm.boxTiposConceptos.SelectedValue = oIdTipo
                             frm.boxTiposAlicuotas.SelectedValue = 5
                             frm.numImpUnitario.Value = 1500D
                             frm.chkActivo.Checked = True
                         End Sub, _
                         Function(d) fcnContar("SELECT COUNT(*) FROM CONCEPTOS WHERE DESCRIPCION = @p0 AND ID_GRUPOCONCEPTO = @p1 AND ID_TIPOCONCEPTO = @p2 AND ID_TIPOALICUOTA = 5 AND IMP_UNITARIO = 1500 AND ACTIVO = 'S'", d, oIdGrupo, oIdTipo))
        Finally
            pdmEjecutar("DELETE FROM GRUPOSCONCEPTOS WHERE ID_GRUPOCONCEPTO = " & oIdGrupo)
            pdmEjecutar("DELETE FROM TIPOSCONCEPTOS WHERE ID_TIPOCONCEPTO = " & oIdTipo)
        End Try
    End Sub

    <Fact>
    Public Sub Puestos_AltaBusquedaEdicionBaja_LosOfreceLaFacturacion()
        TestDb.Preparar()
        ' Point of sale 9913 is typed as the number, so a row left with it by an earlier run is
        ' removed first.
        pdmEjecutar("DELETE FROM PUESTOS WHERE ID_PUESTO = 9913")
        pdmAbrirDesdeNavegacion(Function(m) m.btnPuestos, "frmPuestos")
        Dim frm As New torrotia.frmPuestos
        pdmProbarABM(frm, frm.txtBuscar, MARCA & " PUESTO", _
                     Sub(d)
                         frm.numNumero.Value = 9913
                         frm.txtDescripcion.Text = d
                         frm.chkActivo.Checked = True
                     End Sub, _
                     Function(d) fcnContar("SELECT COUNT(*) FROM PUESTOS WHERE ID_PUESTO = 9913 AND DESCRIPCION = @p0 AND ACTIVO = 'S'", d), _
                     Sub()
                         ' The point-of-sale list of the invoicing start (frmFacturadorInicio).
                         Dim oAdaptador As New NetComponentes.NetBDAdaptador With {.StringConexion = TestDb.ConnectionString, .TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql}
                         ' fcnCargarPuestos is given a connected adapter. Its PUESTOS_BSQ table
                         ' must hold exactly one row for 9913, so a point of sale saved on the
                         ' screen appears in the invoicing start list straight away.
                         oAdaptador.pdmConectar()
                         Dim dt As DataTable = New torrotia.cseFacturador().fcnCargarPuestos(oAdaptador).Tables("PUESTOS_BSQ")
                         oAdaptador.BDAdaptador.pdmCerrar()
                         Assert.Single(dt.Select("ID_PUESTO = 9913"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub TiposComprobantes_AltaBusquedaEdicionBaja_LosOfreceLaFacturacion()
        TestDb.Preparar()
        ' A voucher type needs a point of sale in boxPuestos, so 9912 is created directly in the
        ' database, registered with AFIP and active.
        pdmEjecutar("DELETE FROM PUESTOS WHERE ID_PUESTO = 9912")
        pdmEjecutar("INSERT INTO PUESTOS (ID_PUESTO, DESCRIPCION, INSCRIPTO_AFIP, ACTIVO) VALUES (9912, '" & MARCA & " CAJA', 'S', 'S')")
        Try
            pdmAbrirDesdeNavegacion(Function(m) m.btnAdministracionTiposComprobantes, "frmTiposComprobantes")
            Dim frm As New torrotia.frmTiposComprobantes
            pdmProbarABM(frm, frm.txtBuscar, MARCA & " FACTURA B", _
                         Sub(d)
                             frm.txtDescripcion.Text = d
                             frm.txtTitulo.Text = "FACTURA"
                             ' Fixed values for type, point of sale, letter B and AFIP code 6; the
                             ' count query checks each of them along with COE_CAJA = 1.
                             frm.boxTipos.SelectedValue = 1
                             frm.boxPuestos.SelectedValue = 9912
                             frm.boxLetras.SelectedValue = "B"
                             frm.boxAfipTiposComprobantes.SelectedValue = 6
                             frm.numCoeCaja.Value = 1
                             frm.numCoeCtaCte.Value = 1
                             frm.numCanCopias.Value = 1
                             frm.chkAfipValida.Checked = True
                             frm.chkActivo.Checked = True
                         End Sub, _
                         Function(d) fcnContar("SELECT COUNT(*) FROM TIPOSCOMPROBANTES WHERE DESCRIPCION = @p0 AND ID_TIPO = 1 AND ID_PUESTO = 9912 AND LETRA = 'B' AND ID_AFIPTIPOCOMPROBANTE = 6 AND COE_CAJA = 1 AND ACTIVO = 'S'", d), _
                         Sub()
                             ' The voucher types the invoicing offers at point of sale 9912.
                             Dim oAdaptador As New NetComponentes.NetBDAdaptador With {.StringConexion = TestDb.ConnectionString, .TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql}
                             ' The invoicing's list of voucher types for point of sale 9912 must
                             ' contain the new type exactly once, found by its full description.
                             Dim dt As DataTable = New torrotia.cseFacturador().fcnCargarComprobantesxPuestoParaFacturar(oAdaptador, 9912)
                             Assert.Single(dt.Select("DESCRIPCION = '" & MARCA & " FACTURA B'"))
                         End Sub)
        Finally
            ' Only the point of sale is removed here, because the voucher type made on the screen
            ' was already deleted by its own delete.
            pdmEjecutar("DELETE FROM PUESTOS WHERE ID_PUESTO = 9912")
        End Try
    End Sub

    <Fact>
    Public Sub AfipWebService_AltaBusquedaEdicionBaja()
        TestDb.Preparar()
        pdmAbrirDesdeNavegacion(Function(m) m.btnAfipWebService, "frmAfipWebService")
        Dim frm As New torrotia.frmAfipWebService
        pdmProbarABM(frm, frm.txtBuscar, MARCA & " AFIP", _
                     Sub(d)
                         frm.txtDescripcion.Text = d
                         ' Both service addresses point at the local host. The count query
                         ' compares the WSAA address and the private-key file name along with the
                         ' description.
                         frm.txtUrlWsaa.Text = "http://127.0.0.1/wsaa/LoginCms"
                         frm.txtUrlWsfe.Text = "http://127.0.0.1/wsfev1/service.asmx"
                         frm.txtArchivoCertificado.Text = "certificado.crt"
                         frm.txtArchivoClavePrivada.Text = "clave.key"
                     End Sub, _
                     Function(d) fcnContar("SELECT COUNT(*) FROM AFIPWEBSERVICE WHERE DESCRIPCION = @p0 AND URLWSAA = 'http://127.0.0.1/wsaa/LoginCms' AND ARCHIVO_CLAVEPRIVADA = 'clave.key'", d))
    End Sub

End Class
