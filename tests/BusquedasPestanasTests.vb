''' <summary>
''' Repeated searches, sub-grids and tab captions, through the program's own screens opened from
''' mdiPrincipal (run under Xvfb against the iusdb of db/setup.sh): a second calendar search, a
''' second sources search, the sub-grids of a new user and a new profile, frmPersonas' Ubicación tab
''' and the captions of the frmExpedientes and frmUnirPDF tabs. Modal windows are answered by a
''' timer (cseResponder).
''' </summary>
Public Class BusquedasPestanasTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' The ticks make the marker differ between runs, so each test finds and deletes only the rows
    ''' it created.
    ''' </summary>
    Private ReadOnly oMarca As String = "PRUEBA " & Now.Ticks.ToString

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on this thread with the
    ''' es-AR culture.
    ''' </summary>
    Public Sub New()
        ' The program builds and reads its dates in Spanish (Argentina).
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    ''' <summary>
    ''' Under Mono a WebBrowser has no engine (Mono.NullBrowser) and keeps nothing of where it was
    ''' sent. This stands between the browser and its engine, passes every call on, and keeps the
    ''' address the browser hands to its Navigation.Go.
    ''' </summary>
    Private Class cseMotorNavegador
        Inherits Runtime.Remoting.Proxies.RealProxy

        ''' <summary>
        ''' This is the private webHost field of WebBrowserBase. Its declared type is the engine
        ''' interface, which the proxy pretends to be.
        ''' </summary>
        Private Shared ReadOnly oCampo As Reflection.FieldInfo = GetType(WebBrowserBase).GetField("webHost", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ''' <summary>
        ''' The engine that was in the field before the swap; Invoke forwards calls to it only when
        ''' it is not Nothing.
        ''' </summary>
        Private ReadOnly oMotor As Object
        ''' <summary>
        ''' A second proxy stands in for the engine's navigation object; it has its own sDireccion,
        ''' which is the one Direccion reads.
        ''' </summary>
        Private ReadOnly oNavegacion As cseMotorNavegador
        Private sDireccion As String

        ''' <summary>
        ''' The old engine must be read before the field is overwritten; otherwise oMotor would be
        ''' the proxy itself and every forwarded call would loop back into Invoke. The navigation
        ''' proxy's interface is looked up in the assembly that declares the engine type.
        ''' </summary>
        Public Sub New(ByVal oBrowser As WebBrowser)
            MyBase.New(oCampo.FieldType)
            oMotor = oCampo.GetValue(oBrowser)
            oNavegacion = New cseMotorNavegador(oCampo.FieldType.Assembly.GetType("Mono.WebBrowser.DOM.INavigation"))
            oCampo.SetValue(oBrowser, GetTransparentProxy())
        End Sub

        ''' <summary>
        ''' Used only for the navigation proxy; its oMotor and oNavegacion stay Nothing, so any call
        ''' on it other than Go returns Nothing.
        ''' </summary>
        Private Sub New(ByVal oTipo As Type)
            MyBase.New(oTipo)
        End Sub

        Public ReadOnly Property Direccion As String
            Get
                Return oNavegacion.sDireccion
            End Get
        End Property

        ''' <summary>
        ''' An example: the browser asks the engine for Navigation and gets the navigation proxy; it
        ''' then calls Go with the maps address on that proxy, which stores the address in its own
        ''' sDireccion. Direccion later returns that address. Every other engine call is passed on
        ''' to the old engine by reflection.
        ''' </summary>
        Public Overrides Function Invoke(ByVal oMensaje As Runtime.Remoting.Messaging.IMessage) As Runtime.Remoting.Messaging.IMessage
            Dim oLlamada As Runtime.Remoting.Messaging.IMethodCallMessage = CType(oMensaje, Runtime.Remoting.Messaging.IMethodCallMessage)
            Dim oResultado As Object = Nothing
            If oLlamada.MethodName = "Go" Then
                sDireccion = CStr(oLlamada.Args(0))
            ElseIf oLlamada.MethodName = "get_Navigation" Then
                oResultado = oNavegacion.GetTransparentProxy()
            ElseIf oMotor IsNot Nothing Then
                oResultado = oLlamada.MethodBase.Invoke(oMotor, oLlamada.Args)
            End If
            ' The result goes back with no out arguments.
            Return New Runtime.Remoting.Messaging.ReturnMessage(oResultado, Nothing, 0, oLlamada.LogicalCallContext, oLlamada)
        End Function
    End Class

    ''' <summary>
    ''' Depth-first search: a node's own Tag is checked before its children, and its whole subtree
    ''' is searched before its next sibling. It returns the first node whose Tag converts to oId, or
    ''' Nothing when no node matches.
    ''' </summary>
    Private Shared Function fcnNodo(ByVal oNodos As TreeNodeCollection, ByVal oId As Long) As TreeNode
        For Each oNodo As TreeNode In oNodos
            If CLng(oNodo.Tag) = oId Then Return oNodo
            Dim oHijo As TreeNode = fcnNodo(oNodo.Nodes, oId)
            If oHijo IsNot Nothing Then Return oHijo
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Agenda > Calendario: one day's range, Aceptar.
    ''' </summary>
    Private Shared Sub pdmBuscarEnCalendario(ByVal oMdi As torrotia.mdiPrincipal, ByVal dDia As Date)
        pdmClick(oMdi.btnCalendario)
        ' The form is read from the default instance that My.Forms keeps, so a second call reaches
        ' the same search screen if it is still open.
        Dim frm As torrotia.frmCalendarioBuscar = torrotia.My.MyProject.Forms.frmCalendarioBuscar
        frm.radioPorFecha.Checked = True
        frm.dateFechaInicio.Value = dDia
        frm.dateFechaFin.Value = dDia
        frm.btnAceptar.PerformClick()
        ' Pumps pending messages once, so the caller inspects the calendar after Aceptar's work
        ' has run.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Calendario_SegundaBusquedaMuestraSuRango()
        ' A day 300 days from today cannot match the first search's range, so the assertions can
        ' tell whether the second search really moved the calendar.
        Dim dDia As Date = Date.Today.AddDays(300)
        ' The returned value is used as the event's ID_EVENTO in the Finally block. The event runs
        ' from 10:00 to 11:00 on dDia.
        Dim oId As Long = TestDb.fcnEjecutar("INSERT INTO EVENTOS (EVENTO, FECHAHORA_INICIO, FECHAHORA_FIN, DIACOMPLETO, PRIVADO, ID_ESTADO, ID_USUARIO, IMPORTANCIA, ID_DEPENDENCIA, AUD_FEC_MODIF) " &
                                             "VALUES (@p0, @p1, @p2, 'N', 'N', 1, 1, 1, 1, NOW())", oMarca, dDia.AddHours(10), dDia.AddHours(11))
        ' The Try encloses the Using, so the inserted row is deleted even when the screen
        ' assertions fail.
        Try
            Using oResponder As New cseResponder
                Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
                ' The first search opens the calendar on today; the next one runs while that
                ' calendar is still open.
                pdmBuscarEnCalendario(oMdi, Date.Today)
                ' Searched again while the calendar is open: it shows the new day and its event.
                pdmBuscarEnCalendario(oMdi, dDia)
                Dim frm As torrotia.frmCalendario = torrotia.My.MyProject.Forms.frmCalendario
                Assert.Equal(dDia, frm.CalendarView.DateSelectionStart.Value.Date)
                Assert.Contains("[ADMINISTRADOR] " & oMarca, frm.CalendarView.CalendarModel.Appointments.Select(Function(a) a.Subject))
                Assert.Empty(oResponder.Mensajes)
            End Using
        Finally
            TestDb.fcnEjecutar("DELETE FROM EVENTOS WHERE ID_EVENTO = @p0", oId)
        End Try
    End Sub

    <Fact>
    Public Sub Fuentes_SegundaBusquedaConservaLaFuenteElegida()
        ' The new source sits under source 1. Its single active text has TITULO equal to the
        ' marker, so searching by title must find exactly one row.
        Dim oId As Long = TestDb.fcnEjecutar("INSERT INTO FUENTES (DESCRIPCION, ID_SUBFUENTEDE) VALUES (@p0, 1)", oMarca)
        TestDb.fcnEjecutar("INSERT INTO FUENTESTEXTOS (ID_FUENTE, TITULO, TEXTO, FECHA, ACTIVO) VALUES (@p0, @p1, 'Texto', CURDATE(), 'S')", oId, oMarca)
        Try
            Using oResponder As New cseResponder
                fcnMdi().btnFuentesBusquedas.PerformClick()
                Dim frm As torrotia.frmFuentesBusquedas = torrotia.My.MyProject.Forms.frmFuentesBusquedas
                ' The rows are inserted before the screen opens, so the tree already holds a node
                ' whose Tag is the new ID_FUENTE.
                frm.tvFuentes.SelectedNode = fcnNodo(frm.tvFuentes.Nodes, oId)
                frm.txtBuscar.CodigoABuscar = "TITULO"
                frm.txtBuscar.oTextBox.Text = oMarca
                ' Searched twice: the second search still has the chosen source, and finds its text.
                For i As Integer = 1 To 2
                    frm.txtBuscar.oButton.PerformClick()
                    Application.DoEvents()
                    Assert.Empty(oResponder.Mensajes)
                    ' With ?. a lost selection reaches the assertion as Nothing and fails as a
                    ' mismatch, not as an exception.
                    Assert.Equal(oMarca, frm.tvFuentes.SelectedNode?.Text)
                    Assert.Equal(1, frm.dgTextos.RowCount)
                Next
            End Using
        Finally
            ' The texts are deleted before the source, because their rows refer to it by
            ' ID_FUENTE.
            TestDb.fcnEjecutar("DELETE FROM FUENTESTEXTOS WHERE ID_FUENTE = @p0", oId)
            TestDb.fcnEjecutar("DELETE FROM FUENTES WHERE ID_FUENTE = @p0", oId)
        End Try
    End Sub

    <Fact>
    Public Sub UsuariosYPerfiles_AlAgregarMuestranSusPerfilesYProcesos()
        Using oResponder As New cseResponder
            Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
            ' Accesos > Usuarios, Agregar: a profile added shows, and leaves when removed.
            oMdi.UsuariosToolStripMenuItem.PerformClick()
            Dim frmUsuarios As torrotia.frmUsuarios = torrotia.My.MyProject.Forms.frmUsuarios
            pdmClick(frmUsuarios.btnAgregar)
            ' The answer is registered before the click, because the click opens the dialog
            ' modally and does not return until the dialog is closed.
            oResponder.pdmAlAbrir(GetType(torrotia.frmUsuariosPerfiles), Sub(f)
                                                                              Dim d As torrotia.frmUsuariosPerfiles = CType(f, torrotia.frmUsuariosPerfiles)
                                                                              d.boxPerfiles.SelectedIndex = 0
                                                                              d.btnGuardar.PerformClick()
                                                                          End Sub)
            frmUsuarios.agregarperfil.PerformClick()
            Assert.Equal(1, frmUsuarios.dgPerfiles.RowCount)
            frmUsuarios.eliminarperfil.PerformClick()
            Assert.Equal(0, frmUsuarios.dgPerfiles.RowCount)

            ' Accesos > Perfiles, Agregar: a process added shows.
            oMdi.PerfilesToolStripMenuItem.PerformClick()
            Dim frmPerfiles As torrotia.frmUsuariosPerfilesProcesos = torrotia.My.MyProject.Forms.frmUsuariosPerfilesProcesos
            pdmClick(frmPerfiles.btnAgregar)
            ' The dialog searches for the countries-ABM process by its description text, then
            ' saves whichever row its search leaves current.
            oResponder.pdmAlAbrir(GetType(torrotia.frmUsuariosPerfilesProcesosAgregar), Sub(f)
                                                                                             Dim d As torrotia.frmUsuariosPerfilesProcesosAgregar = CType(f, torrotia.frmUsuariosPerfilesProcesosAgregar)
                                                                                             d.txtBuscar.CodigoABuscar = "DESCRIPCION"
                                                                                             d.txtBuscar.oTextBox.Text = torrotia.RS_PROCESO_FRMPAISES_ABM
                                                                                             pdmClick(d.txtBuscar.oButton)
                                                                                             d.btnGuardar.PerformClick()
                                                                                         End Sub)
            frmPerfiles.agregarproceso.PerformClick()
            Assert.Equal(1, frmPerfiles.dgProcesos.RowCount)
            Assert.Empty(oResponder.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Personas_UbicacionMuestraElDomicilio()
        Using oResponder As New cseResponder
            pdmClick(fcnIniciarSesion().btnPersonas)
            Dim frm As torrotia.frmPersonas = torrotia.My.MyProject.Forms.frmPersonas
            pdmClick(frm.btnAgregar)
            frm.txtDireccion.Text = "SAN MARTIN 100"
            frm.txtLocalidad.Text = "CENTRO"
            ' The engine is swapped before the Ubicación tab is selected, so the address that the
            ' tab change sends goes through the proxy.
            Dim oMotor As New cseMotorNavegador(frm.wbrowser)
            frm.tabdatos.SelectedTab = frm.tbUbicacion
            Application.DoEvents()
            ' The address and the locality are URL-encoded: spaces become %20 and commas %2C. Only
            ' the start of the address is checked; whatever follows the locality is not compared.
            Assert.StartsWith("https://maps.google.com/maps?q=SAN%20MARTIN%20100%2C%20CENTRO%2C%20", oMotor.Direccion)
            Assert.Empty(oResponder.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Pestanas_ExpedientesYUnirPdfLlevanSuTitulo()
        Dim oMdi As torrotia.mdiPrincipal = fcnMdi()
        oMdi.btnExpedientesAdministracion.PerformClick()
        ' Tab pages are looked up by the form's name. The Expedientes caption ends in "/ " with
        ' nothing after it.
        Assert.Equal("Expedientes / ", oMdi.Tabs.TabPages("frmExpedientes").Text)
        oMdi.btnUnirPdf.PerformClick()
        Assert.Equal(torrotia.RS_FRM_UNIRPDF, oMdi.Tabs.TabPages("frmUnirPDF").Text)
    End Sub

End Class
