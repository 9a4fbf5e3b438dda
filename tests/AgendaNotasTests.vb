Imports DevComponents.DotNetBar.Schedule

''' <summary>
''' The agenda and the notes through the program's own screens (run under Xvfb against the iusdb of
''' db/setup.sh): today's events in mdiPrincipal's Agenda tab, the calendar that frmCalendarioBuscar
''' opens, the event search, the holidays in the agenda and mdiPrincipal's Mis Notas tab.
''' frmCalendarioEvento builds its dates as dd/MM/yyyy text, so the tests run with the program's
''' Spanish (Argentina) date format. frmDialogo messages are modal; a timer (cseResponder) reads
''' them and answers Aceptar.
''' </summary>
Public Class AgendaNotasTests
    Inherits PruebaPantallas

    Private ReadOnly oMarca As String = "PRUEBA " & Now.Ticks.ToString

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
        torrotia.tblTablasInternas.lstTagsLicencia = New List(Of torrotia.cseTagsLicencia)
        ' Leftovers of an interrupted run would sit in the 10:00 slot the tests press.
        fcnContar("DELETE FROM EVENTOS WHERE EVENTO REGEXP @p0", "^PRUEBA [0-9]+( EDITADO)?$")
    End Sub

    ''' <summary>
    ''' Presses a mouse button on the calendar at hora of the day it shows (the stand-in paints a row
    ''' of 20 px per time slot, after 50 px of hours).
    ''' </summary>
    Private Shared Sub pdmPresionar(ByVal oVista As CalendarView, ByVal hora As TimeSpan, ByVal oBoton As MouseButtons, Optional ByVal bDoble As Boolean = False)
        Dim y As Integer = CInt(hora.TotalMinutes / oVista.TimeSlotDuration * 20) + oVista.AutoScrollPosition.Y + 5
        pdmInvocar(oVista, GetType(Control), If(bDoble, "OnMouseDoubleClick", "OnMouseDown"), New MouseEventArgs(oBoton, If(bDoble, 2, 1), 55, y, 0))
    End Sub

    ''' <summary>
    ''' Agenda > Calendario: the search screen in its tab, one day's range, Aceptar.
    ''' </summary>
    Private Shared Function fcnAbrirCalendario(ByVal oMdi As torrotia.mdiPrincipal, ByVal dDia As Date) As torrotia.frmCalendario
        oMdi.pdmAgregarTab(torrotia.My.MyProject.Forms.frmCalendarioBuscar)
        Dim frmBuscar As torrotia.frmCalendarioBuscar = torrotia.My.MyProject.Forms.frmCalendarioBuscar
        frmBuscar.radioPorFecha.Checked = True
        frmBuscar.dateFechaInicio.Value = dDia
        frmBuscar.dateFechaFin.Value = dDia
        frmBuscar.btnAceptar.PerformClick()
        Application.DoEvents()
        Dim frmCalendario As torrotia.frmCalendario = torrotia.My.MyProject.Forms.frmCalendario
        Assert.True(frmCalendario.Visible)
        Assert.Equal(dDia, frmCalendario.CalendarView.DateSelectionStart.Value.Date)
        Return frmCalendario
    End Function

    Private Shared Function fcnAsuntos(ByVal oVista As CalendarView) As List(Of String)
        Return oVista.CalendarModel.Appointments.Select(Function(a) a.Subject).ToList
    End Function

    ''' <summary>
    ''' Fills the open frmCalendarioEvento with an event from 10:00 to 11:00 and saves it.
    ''' </summary>
    Private Shared Sub pdmGuardarEvento(ByVal oEvento As String)
        Dim frm As torrotia.frmCalendarioEvento = torrotia.My.MyProject.Forms.frmCalendarioEvento
        Application.DoEvents()
        frm.txtEvento.Text = oEvento
        frm.boxHoraInicio.Text = "10:00"
        frm.boxHoraFin.Text = "11:00"
        If frm.boxEstados.SelectedIndex < 0 Then frm.boxEstados.SelectedIndex = 0
        If frm.boxImportancia.SelectedIndex < 0 Then frm.boxImportancia.SelectedIndex = 0
        frm.btnGuardar.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function fcnContar(ByVal oSql As String, ByVal oValor As Object) As Integer
        Return CInt(TestDb.fcnEscalar(oSql, New Object() {oValor}))
    End Function

    <Fact>
    Public Sub Agenda_EventoDeHoySeAgregaEditaYElimina()
        Using oResponder As New cseResponder
            Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
            Dim oAsunto As String = "[ADMINISTRADOR] " & oMarca

            ' Right-click on today's free 10:00 slot, Agregar.
            pdmPresionar(oMdi.CalendarView, TimeSpan.FromHours(10), MouseButtons.Right)
            Assert.True(oMdi.mnuAgregar.Enabled)
            oMdi.mnuAgregar.PerformClick()
            ' Starting at half past, the end offers the half hours that follow.
            Application.DoEvents()
            Dim frmEvento As torrotia.frmCalendarioEvento = torrotia.My.MyProject.Forms.frmCalendarioEvento
            frmEvento.boxHoraInicio.Text = "09:30"
            Assert.Equal(New String() {"10:00", "10:30"}, frmEvento.boxHoraFin.Items.Cast(Of Object).Take(2).Select(Function(o) o.ToString).ToArray)
            pdmGuardarEvento(oMarca)
            Assert.Contains(oAsunto, fcnAsuntos(oMdi.CalendarView))

            ' Actualizar (what the timer does; it reloads the two weeks around today only when the
            ' events changed since its last reload): still there, and "Eventos agendados" is lit.
            Threading.Thread.Sleep(1100)
            oMdi.mnuActualizar.PerformClick()
            Assert.Contains(oAsunto, fcnAsuntos(oMdi.CalendarView))
            Assert.True(oMdi.btnNotificacion_2.Enabled)

            ' Double-click on it opens it for editing.
            pdmPresionar(oMdi.CalendarView, TimeSpan.FromHours(10), MouseButtons.Left, True)
            Assert.Equal(oMarca, torrotia.My.MyProject.Forms.frmCalendarioEvento.txtEvento.Text)
            pdmGuardarEvento(oMarca & " EDITADO")
            Assert.Contains(oAsunto & " EDITADO", fcnAsuntos(oMdi.CalendarView))

            ' Right-click on it, Eliminar, confirmed.
            pdmPresionar(oMdi.CalendarView, TimeSpan.FromHours(10), MouseButtons.Right)
            Assert.True(oMdi.mnuEliminar.Enabled)
            oMdi.mnuEliminar.PerformClick()
            Assert.DoesNotContain(oAsunto & " EDITADO", fcnAsuntos(oMdi.CalendarView))
            Assert.Equal(0, fcnContar("SELECT COUNT(*) FROM EVENTOS WHERE EVENTO LIKE @p0", oMarca & "%"))
            Assert.Equal(New String() {"Cambios guardados", "Cambios guardados", torrotia.mdlRecursosString.RS_DIALOGO_PREGUNTA_MENSAJE}, oResponder.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Calendario_MuestraElEventoEnSuDiaYLoEncuentraBuscarEventos()
        Using oResponder As New cseResponder
            Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
            pdmPresionar(oMdi.CalendarView, TimeSpan.FromHours(10), MouseButtons.Right)
            oMdi.mnuAgregar.PerformClick()
            pdmGuardarEvento(oMarca)

            ' Agenda > Calendario, today's range: the calendar opens on that day with the event.
            Dim frmCalendario As torrotia.frmCalendario = fcnAbrirCalendario(oMdi, Date.Today)
            Assert.Contains("[ADMINISTRADOR] " & oMarca, fcnAsuntos(frmCalendario.CalendarView))

            ' Agenda > Eventos, today's range, Buscar: the event is in the grid.
            oMdi.pdmAgregarTab(torrotia.My.MyProject.Forms.frmBuscarEventos)
            Dim frmEventos As torrotia.frmBuscarEventos = torrotia.My.MyProject.Forms.frmBuscarEventos
            frmEventos.radioPorFecha.Checked = True
            frmEventos.dateFechaInicio.Value = Date.Today
            frmEventos.dateFechaFin.Value = Date.Today
            frmEventos.btnBuscar.PerformClick()
            Assert.Contains(oMarca, frmEventos.dgBase.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("EVENTO").Value.ToString))

            ' Deleted from the calendar: it leaves the calendar.
            pdmPresionar(frmCalendario.CalendarView, TimeSpan.FromHours(10), MouseButtons.Right)
            frmCalendario.mnuEliminar.PerformClick()
            Assert.DoesNotContain("[ADMINISTRADOR] " & oMarca, fcnAsuntos(frmCalendario.CalendarView))
            Assert.Equal(0, fcnContar("SELECT COUNT(*) FROM EVENTOS WHERE EVENTO = @p0", oMarca))
            Assert.Equal(New String() {"Cambios guardados", torrotia.mdlRecursosString.RS_DIALOGO_PREGUNTA_MENSAJE}, oResponder.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Calendario_MuestraElFeriadoYNoLoElimina()
        Dim dFeriado As Date = Date.Today.AddDays(200)
        Using oResponder As New cseResponder
            Try
                ' A holiday added in Agenda > Feriados.
                Dim frmFeriados As New torrotia.frmDiasFeriados
                frmFeriados.Show()
                frmFeriados.txtBuscar.CodigoABuscar = "DESCRIPCION"
                frmFeriados.txtBuscar.oButton.PerformClick()
                frmFeriados.btnAgregar.PerformClick()
                frmFeriados.timeFecha.Value = dFeriado
                frmFeriados.txtDescripcion.Text = oMarca
                frmFeriados.btnGuardar.PerformClick()
                frmFeriados.Close()
                ' The holiday screen's own messages are LookupScreensTests' business.
                oResponder.Mensajes.Clear()

                Dim frmCalendario As torrotia.frmCalendario = fcnAbrirCalendario(fcnMdi(), dFeriado)
                Dim oFeriado = frmCalendario.CalendarView.CalendarModel.Appointments.Single(Function(a) a.Description = oMarca)
                Assert.Equal(dFeriado, oFeriado.StartTime)

                ' Right-click on it, Eliminar: refused, and it stays.
                pdmPresionar(frmCalendario.CalendarView, TimeSpan.FromHours(10), MouseButtons.Right)
                frmCalendario.mnuEliminar.PerformClick()
                Assert.Equal(New String() {"No se pueden eliminar los eventos Feriados/Festivos."}, oResponder.Mensajes)
                Assert.Contains(oFeriado, frmCalendario.CalendarView.CalendarModel.Appointments)
            Finally
                fcnContar("DELETE FROM DIASFERIADOS WHERE DESCRIPCION = @p0", oMarca)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MisNotas_SeAgregaBuscaEditaImprimeYElimina()
        Using oResponder As New cseResponder
            Dim oMdi As torrotia.mdiPrincipal = fcnMdi()

            ' Agregar: a new note window; Guardar.
            oMdi.agregar.PerformClick()
            Dim frmNota As torrotia.frmNotas = Application.OpenForms.OfType(Of torrotia.frmNotas).Last
            frmNota.txtTexto.Text = oMarca
            frmNota.btnGuardar.PerformClick()

            ' Buscar.
            oMdi.txtBuscar.Text = oMarca
            Assert.Equal(1, oMdi.dgNotas.RowCount)
            Assert.Equal(oMarca, oMdi.txtTexto.Text)

            ' Editar (a modal window): the text changed and saved.
            oResponder.pdmAlAbrir(GetType(torrotia.frmNotas), Sub(f)
                                                                  Dim frm As torrotia.frmNotas = CType(f, torrotia.frmNotas)
                                                                  frm.txtTexto.Text = oMarca & " EDITADA"
                                                                  frm.btnGuardar.PerformClick()
                                                              End Sub)
            oMdi.editar.PerformClick()
            oMdi.txtBuscar.Text = oMarca & " EDITADA"
            Assert.Equal(1, oMdi.dgNotas.RowCount)

            ' Imprimir: today's notes in the report.
            oMdi.imprimir.PerformClick()
            Dim frmFiltro As torrotia.frmNotasFiltro = torrotia.My.MyProject.Forms.frmNotasFiltro
            frmFiltro.dateFechaInicio.Value = Date.Today
            frmFiltro.dateFechaFin.Value = Date.Today
            frmFiltro.btnAceptar.PerformClick()
            Dim oReporte As DataTable = CType(torrotia.My.MyProject.Forms.frmReporteBase.rpGeneral.LocalReport.DataSources.Last.Value, DataTable)
            Assert.Contains(oMarca & " EDITADA", oReporte.Rows.Cast(Of DataRow).Select(Function(r) r("DESCRIPCION").ToString))

            ' Eliminar, confirmed.
            oMdi.eliminar.PerformClick()
            Assert.Equal(0, fcnContar("SELECT COUNT(*) FROM NOTAS WHERE DESCRIPCION LIKE @p0", oMarca & "%"))
            Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_PREGUNTA_MENSAJE}, oResponder.Mensajes)
        End Using
    End Sub

End Class
