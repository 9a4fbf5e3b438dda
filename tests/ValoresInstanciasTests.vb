''' <summary>
''' Values the screens hand back, check, keep and filter by, through the program's own screens (run
''' under Xvfb against the iusdb of db/setup.sh): what a filing's document editor and the mail's
''' recipient picker hand back reaches the window the user works in; a CUIT whose check digit is 0
''' is taken; an event keeps its importance and the owner its Tipo responsable when edited; the
''' tasks report filters by start date. The program builds dates as dd/MM/yyyy text, so the tests
''' run with the Spanish (Argentina) date format. Modal windows are answered by a timer
''' (cseResponder).
''' </summary>
Public Class ValoresInstanciasTests
    Inherits PruebaPantallas

    Private ReadOnly oMarca As String = "PRUEBA23 " & Now.Ticks.ToString

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    ''' <summary>
    ''' A case of the connected user, made for the test; pdmBorrarExpediente removes it.
    ''' </summary>
    Private Function fcnExpediente() As Integer
        ' The case has no process type and is tied to user 1 through EXPEDIENTESACCESOS.
        Dim oId As Integer = CInt(TestDb.fcnEjecutar("INSERT INTO EXPEDIENTES (AUTOS, FECHA_INICIO, ID_ESTADO, ID_TIPOEXPEDIENTE, ID_USUARIO, AUD_FEC_MODIF) VALUES (@p0, CURDATE(), 1, 1, 1, NOW())", oMarca))
        TestDb.fcnEjecutar("INSERT INTO EXPEDIENTESACCESOS (ID_EXPEDIENTE, ID_USUARIO) VALUES (@p0, 1)", oId)
        Return oId
    End Function

    Private Shared Sub pdmBorrarExpediente(ByVal oId As Integer)
        ' Tasks and access rows go before the case they point to; only these three fixed table
        ' names are joined into the SQL.
        For Each oTabla As String In New String() {"EXPEDIENTESTAREAS", "EXPEDIENTESACCESOS", "EXPEDIENTES"}
            TestDb.fcnEjecutar("DELETE FROM " & oTabla & " WHERE ID_EXPEDIENTE = @p0", oId)
        Next
    End Sub

    Private Shared Function fcnControles(ByVal oControl As Control) As IEnumerable(Of Control)
        ' Walks the tree depth first: each child comes before its own descendants, and the
        ' starting control is not included.
        Return oControl.Controls.Cast(Of Control).SelectMany(Function(c) New Control() {c}.Concat(fcnControles(c)))
    End Function

    <Fact>
    Public Sub Actuacion_ElDocumentoYLosDestinatariosLleganALaVentanaAbierta()
        Dim oId As Integer = fcnExpediente()
        ' The ticks make the .doc path unique for each run.
        Dim sArchivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "escrito23_" & Now.Ticks.ToString & ".doc")
        Try
            Using c As New cseResponder
                fcnIniciarSesion().btnExpedientesAdministracion.PerformClick()
                Dim frm As torrotia.frmExpedientes = torrotia.My.MyProject.Forms.frmExpedientes
                frm.txtBuscar.CodigoABuscar = "EXPEDIENTES.AUTOS"
                frm.txtBuscar.oTextBox.Text = oMarca
                frm.txtBuscar.oButton.PerformClick()
                frm.btnEditar.PerformClick()

                ' Agregar actuación, Crear documento, and the document saved in the editor (its file
                ' dialog answered with sArchivo): the filing being written shows the document's path.
                Dim sPath As String = Nothing
                ' The save-file dialog is reached as a form of CommonDialog's non-public nested
                ' DialogForm type. Its first editable drop-down combo takes the file name, and its
                ' AcceptButton saves.
                c.pdmAlAbrir(GetType(CommonDialog).GetNestedType("DialogForm", Reflection.BindingFlags.NonPublic),
                             Sub(f)
                                 fcnControles(f).OfType(Of ComboBox).First(Function(b) b.DropDownStyle = ComboBoxStyle.DropDown).Text = sArchivo
                                 CType(f.AcceptButton, Button).PerformClick()
                             End Sub)
                ' Both handlers are registered before the click. Inside this one, Crear documento
                ' opens the editor, and saving there opens the file dialog the handler above
                ' answers. The filing's path box is read before the window is closed.
                c.pdmAlAbrir(GetType(torrotia.frmExpedientesActuaciones),
                             Sub(f)
                                 Dim d As torrotia.frmExpedientesActuaciones = CType(f, torrotia.frmExpedientesActuaciones)
                                 d.btnCrearDocumento.PerformClick()
                                 torrotia.My.MyProject.Forms.frmDocumentosEdicion.tsGuardarDoc.PerformClick()
                                 sPath = d.txtPathArchivo.oTextBox.Text
                                 d.Close()
                             End Sub)
                frm.tbagregaractuacion.PerformClick()
                ' On failure the collected dialog messages are shown, joined by " | ".
                Assert.True(IO.File.Exists(sArchivo), String.Join(" | ", c.Mensajes))
                Assert.Equal(sArchivo, sPath)

                ' Enviar mail, Otros: the address reaches the mail window that is open.
                frm.tbenviarmail.PerformClick()
                ' Single picks the one visible frmEnviarMail and fails if there is none or more
                ' than one.
                Dim frmMail As torrotia.frmEnviarMail = Application.OpenForms.OfType(Of torrotia.frmEnviarMail).Single(Function(f) f.Visible)
                frmMail.btnOtros.PerformClick()
                Dim frmOtros As torrotia.frmEnviarMailOtros = torrotia.My.MyProject.Forms.frmEnviarMailOtros
                frmOtros.txtMail.Text = "destino23@prueba.local"
                frmOtros.btnGuardar.PerformClick()
                ' The address given in frmEnviarMailOtros is the mail window's only recipient.
                Assert.Equal(New String() {"destino23@prueba.local"}, frmMail.lstPara.Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray)
            End Using
        Finally
            ' Windows are closed before the case they show is deleted.
            pdmCerrarTodo()
            pdmBorrarExpediente(oId)
            If IO.File.Exists(sArchivo) Then IO.File.Delete(sArchivo)
        End Try
    End Sub

    <Fact>
    Public Sub Cuit_ConDigitoVerificadorCero_SeAcepta()
        Using c As New cseResponder
            pdmClick(fcnIniciarSesion().btnPersonas)
            Dim frm As torrotia.frmPersonas = torrotia.My.MyProject.Forms.frmPersonas
            pdmClick(frm.btnAgregar)
            ' The Laboral tab is selected before the CUIT box on it is filled.
            frm.tabdatos.SelectedTab = frm.tbLaboral
            ' 2030111222 weighs 55, a multiple of 11: the check digit is 0.
            frm.txtEmpresaCuit.Text = "20301112220"
            ' OnValidated is protected, so it is called through reflection. That raises Validated
            ' as leaving the box would, which is when the CUIT is checked.
            pdmInvocar(frm.txtEmpresaCuit, GetType(Control), "OnValidated", EventArgs.Empty)
            Assert.Empty(c.Mensajes)
            ' Accepted as typed, with no message and no change to the text.
            Assert.Equal("20301112220", frm.txtEmpresaCuit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Evento_AlEditarConservaSuImportancia()
        Try
            Using c As New cseResponder
                Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
                ' Agregar on today's 10:00 slot (the stand-in paints 20 px per slot, after 50 px of hours).
                Dim y As Integer = CInt(600 / oMdi.CalendarView.TimeSlotDuration * 20) + oMdi.CalendarView.AutoScrollPosition.Y + 5
                ' x = 55 is just past the 50 px hour column. The right button goes down on the
                ' slot before the Agregar menu item is clicked.
                pdmInvocar(oMdi.CalendarView, GetType(Control), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 55, y, 0))
                oMdi.mnuAgregar.PerformClick()
                Dim frm As torrotia.frmCalendarioEvento = torrotia.My.MyProject.Forms.frmCalendarioEvento
                frm.txtEvento.Text = oMarca
                frm.boxHoraInicio.Text = "10:00"
                frm.boxHoraFin.Text = "11:00"
                frm.boxEstados.SelectedIndex = 0
                ' Importance is set by value, 3, which the form shows as BAJA.
                frm.boxImportancia.SelectedValue = 3
                frm.btnGuardar.PerformClick()

                ' Double-click on it: BAJA is shown, and saving keeps it.
                pdmInvocar(oMdi.CalendarView, GetType(Control), "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 55, y, 0))
                frm = torrotia.My.MyProject.Forms.frmCalendarioEvento
                Assert.Equal(oMarca, frm.txtEvento.Text)
                Assert.Equal("BAJA", frm.boxImportancia.Text)
                frm.btnGuardar.PerformClick()
                ' IFNULL turns a NULL importance into 0, so the check fails on 0 ≠ 3 instead of
                ' CInt throwing on DBNull.
                Assert.Equal(3, CInt(TestDb.fcnEscalar("SELECT IFNULL(IMPORTANCIA, 0) FROM EVENTOS WHERE EVENTO = @p0", oMarca)))
            End Using
        Finally
            pdmCerrarTodo()
            ' The event is found again by its mark in the EVENTO column.
            TestDb.fcnEjecutar("DELETE FROM EVENTOS WHERE EVENTO = @p0", oMarca)
        End Try
    End Sub

    <Fact>
    Public Sub Propietario_AlEditarConservaSuTipoResponsable()
        ' The owner is stored with ID_TIPORESPONSABLE 6, which the edit form must show and save
        ' back unchanged.
        Dim oId As Integer = CInt(TestDb.fcnEjecutar("INSERT INTO PROPIETARIO (NOMBRE, DIRECCION, CODIGOPOSTAL, LOCALIDAD, CIUDAD, ID_PROVINCIA, CUIT, TIPOPERSONA, ID_TIPORESPONSABLE, FECHA_INICIOACTIVIDADES, AUD_FEC_MODIF) " &
                                                     "VALUES (@p0, 'CALLE 23', '5000', 'CENTRO', 'CORDOBA', 1, '20123456786', 'F', 6, '2020-01-01', NOW())", oMarca))
        Try
            Using c As New cseResponder
                fcnIniciarSesion().tsmPropietario.PerformClick()
                Dim frm As torrotia.frmPropietario = torrotia.My.MyProject.Forms.frmPropietario
                frm.txtBuscar.CodigoABuscar = "NOMBRE"
                frm.txtBuscar.oTextBox.Text = oMarca
                ' Loads the search result directly rather than through the search button.
                frm.pdmCargarDatos()
                pdmClick(frm.btnEditar)
                Assert.Equal("RESPONSABLE MONOTRIBUTO", frm.boxTiposResponsables.Text)
                pdmClick(frm.btnGuardar)
                ' IFNULL makes a lost value read as 0, a plain mismatch against 6.
                Assert.Equal(6, CInt(TestDb.fcnEscalar("SELECT IFNULL(ID_TIPORESPONSABLE, 0) FROM PROPIETARIO WHERE ID_PROPIETARIO = @p0", oId)))
            End Using
        Finally
            pdmCerrarTodo()
            TestDb.fcnEjecutar("DELETE FROM PROPIETARIO WHERE ID_PROPIETARIO = @p0", oId)
        End Try
    End Sub

    <Fact>
    Public Sub ReporteTareas_PorFechaDeInicio_TraeLasTareasDeEseDia()
        Dim oId As Integer = fcnExpediente()
        ' Five years ahead, a day apart from the tasks the other tests make for today.
        Dim dFecha As Date = Date.Today.AddYears(5)
        ' The date goes in as a Date parameter, @p2, for both start and end, not as dd/MM/yyyy
        ' text.
        TestDb.fcnEjecutar("INSERT INTO EXPEDIENTESTAREAS (ID_EXPEDIENTE, ID_USUARIO, ID_ESTADOTAREA, ASUNTO, FECHA_INICIO, FECHA_FIN, PRIORIDAD, POR_REALIZADO, HORASASIGNADAS, HORASREALIZADAS, PRIVADA, AUD_FEC_ALTA, AUD_USUARIO_ALTA, AUD_FEC_MODIF, AUD_USUARIO_MODIF) " &
                           "VALUES (@p0, 1, 1, @p1, @p2, @p2, 1, 0, 1, 0, 'N', NOW(), 'admin', NOW(), 'admin')", oId, oMarca, dFecha)
        Try
            Using c As New cseResponder
                fcnMdi().btnTareasxExpedientes.PerformClick()
                Dim frm As torrotia.frmExpedientesTareasFiltros = torrotia.My.MyProject.Forms.frmExpedientesTareasFiltros
                frm.checkFechaInicio.Checked = True
                frm.dateFechaInicio.Value = dFecha
                frm.btnAceptar.PerformClick()
                Dim oReporte As DataTable = CType(torrotia.My.MyProject.Forms.frmReporteBase.rpGeneral.LocalReport.DataSources.Last.Value, DataTable)
                ' Contains rather than Equal: other tasks starting that day would also be in the
                ' report.
                Assert.Contains(oMarca, oReporte.Rows.Cast(Of DataRow).Select(Function(r) r("ASUNTO").ToString))
                Assert.Empty(c.Mensajes)
            End Using
        Finally
            ' Windows are closed before the case and its task are removed.
            pdmCerrarTodo()
            pdmBorrarExpediente(oId)
        End Try
    End Sub

End Class
