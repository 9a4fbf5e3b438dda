''' <summary>
''' The case-file screen (frmExpedientes) run from mdiPrincipal against the iusdb of db/setup.sh:
''' create a case with every tab filled through its dialog, find it by the search and by
''' frmExpedientesFiltros, edit it, delete it, and write its reports. Modal windows are driven by
''' a timer (cseResponder): frmDialogo messages are read and closed, and each queued dialog is
''' filled and saved.
''' The lookups a case needs (process, party and evidence types, court, activity, concept, person)
''' are inserted once for the class (cseDatosBase), with a suffix that keeps them apart from other
''' rows, and removed after it.
''' </summary>
Public Class ExpedientesTests
    Inherits PruebaPantallas
    Implements IClassFixture(Of ExpedientesTests.cseDatosBase)

    ''' <summary>
    ''' The lookups the cases use, inserted before the class's first test and removed after its
    ''' last (the cases themselves are removed by each test).
    ''' </summary>
    Public Class cseDatosBase
        Implements IDisposable

        Public Sub New()
            ' xUnit builds this fixture once, before the class's first test. pdmDatosBase fills
            ' the shared ids the tests and Dispose read.
            pdmDatosBase()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The person's id is not kept, so it is found again by its suffixed name, 0 when
            ' absent.
            Dim idPersona As Long = fcnEscalar("SELECT IFNULL(MAX(id_persona),0) FROM datospersonales WHERE nombre = @p0", "PEREZ JUAN " & oSufijo)
            ' Data rows go before their person.
            fcnEjecutar("DELETE FROM datoslaborales WHERE id_persona = @p0", idPersona)
            fcnEjecutar("DELETE FROM datospersonales WHERE id_persona = @p0", idPersona)
            fcnEjecutar("DELETE FROM personas WHERE id_persona = @p0", idPersona)
            fcnEjecutar("DELETE FROM conceptos WHERE descripcion = @p0", "HONORARIOS " & oSufijo)
            fcnEjecutar("DELETE FROM tiposactividades WHERE id_tipoactividad = @p0", idTipoActividad)
            fcnEjecutar("DELETE FROM oficinasjudiciales WHERE nominacion = @p0", "JUZGADO CIVIL " & oSufijo)
            ' tiposfechas rows carry id_tipoprueba, so they are deleted before the evidence type.
            fcnEjecutar("DELETE FROM tiposfechas WHERE id_tipoprueba = @p0", idTipoPrueba)
            fcnEjecutar("DELETE FROM tipospruebas WHERE id_tipoprueba = @p0", idTipoPrueba)
            fcnEjecutar("DELETE FROM tipospartes WHERE id_tipoparte = @p0", idTipoParte)
            ' The process type goes before the group it points to. The group, office and concept
            ' are found by their suffixed text, since their ids were not kept.
            fcnEjecutar("DELETE FROM tiposprocesos WHERE id_tipoproceso = @p0", idTipoProceso)
            fcnEjecutar("DELETE FROM gruposprocesos WHERE descripcion = @p0", "CIVIL " & oSufijo)
        End Sub
    End Class

    ''' <summary>
    ''' The program's culture (es-AR): the screens build dates as dd/MM/yyyy text.
    ''' </summary>
    Public Sub New(ByVal oDatos As cseDatosBase)
        ' xUnit passes in the fixture, which is unused here, but asking for it is what makes xUnit
        ' create the fixture. The culture is set on each test's thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    ''' <summary>
    ''' One suffix per run of the class, fixed when the class is first used. At 14:05:09.123 it
    ''' would be "140509123". Every lookup and case name ends with it.
    ''' </summary>
    Private Shared ReadOnly oSufijo As String = Now.ToString("HHmmssfff")
    ''' <summary>
    ''' Shared because the fixture and each test instance are different objects that must see the
    ''' same ids.
    ''' </summary>
    Private Shared idTipoProceso, idTipoParte, idTipoPrueba, idTipoActividad As Long

#Region "Datos y ventanas"

    Private Shared Function fcnEjecutar(ByVal sSql As String, ByVal ParamArray oValores() As Object) As Long
        ' After an INSERT the result is used as the new row's id.
        Return TestDb.fcnEjecutar(sSql, oValores)
    End Function

    Private Shared Function fcnEscalar(ByVal sSql As String, ByVal ParamArray oValores() As Object) As Long
        ' Nothing or DBNull gives 0, so callers can test for "> 0" and Dispose can run when no row
        ' matches. Convert.ToInt64 accepts whichever numeric type the driver returns.
        Dim o As Object = TestDb.fcnEscalar(sSql, oValores)
        Return If(o Is Nothing OrElse o Is DBNull.Value, 0, Convert.ToInt64(o))
    End Function

    Private Shared Sub pdmDatosBase()
        ' The insert order follows references. The group comes before its process type, the
        ' evidence type before its date type, and the person before its data rows.
        Dim idGrupo As Long = fcnEjecutar("INSERT INTO gruposprocesos (descripcion) VALUES (@p0)", "CIVIL " & oSufijo)
        idTipoProceso = fcnEjecutar("INSERT INTO tiposprocesos (activo, descripcion, id_grupoproceso) VALUES ('S', @p0, @p1)", "ORDINARIO " & oSufijo, idGrupo)
        idTipoParte = fcnEjecutar("INSERT INTO tipospartes (activo, descripcion) VALUES ('S', @p0)", "ACTOR " & oSufijo)
        idTipoPrueba = fcnEjecutar("INSERT INTO tipospruebas (activo, descripcion) VALUES ('S', @p0)", "PERICIAL " & oSufijo)
        ' The date type permits scheduling and is tied to the evidence type, which is what lets
        ' the created case's evidence date reach the agenda.
        fcnEjecutar("INSERT INTO tiposfechas (descripcion, diacompleto, id_tipoprueba, permiteagendar) VALUES ('AUDIENCIA', 'S', @p0, 'S')", idTipoPrueba)
        fcnEjecutar("INSERT INTO oficinasjudiciales (nominacion, subnominacion) VALUES (@p0, '1')", "JUZGADO CIVIL " & oSufijo)
        ' The activity is the one picked through the combo's own search in the actions dialog.
        idTipoActividad = fcnEjecutar("INSERT INTO tiposactividades (activo, descripcion, can_dias_vence, tipo_dias_vence) VALUES ('S', @p0, 5, 1)", "DEMANDA " & oSufijo)
        fcnEjecutar("INSERT INTO conceptos (descripcion, imp_unitario, activo) VALUES (@p0, 1000, 'S')", "HONORARIOS " & oSufijo)
        Dim idPersona As Long = fcnEjecutar("INSERT INTO personas (es_cliente) VALUES ('S')")
        fcnEjecutar("INSERT INTO datospersonales (id_persona, nombre, direccion, localidad, ciudad, codigopostal, id_provincia) VALUES (@p0, @p1, 'BELGRANO 50', 'CENTRO', 'CORDOBA', '5000', 1)", idPersona, "PEREZ JUAN " & oSufijo)
        fcnEjecutar("INSERT INTO datoslaborales (id_persona) VALUES (@p0)", idPersona)
    End Sub

    ''' <summary>
    ''' Opens Expedientes › Administración in mdiPrincipal.
    ''' </summary>
    Private Shared Function fcnAbrirExpedientes() As torrotia.frmExpedientes
        ' The connected database is named before the session starts.
        torrotia.tblTablasInternas.oBaseDatosConectada = "iusdb"
        ' The start of the program after the login: it shows mdiPrincipal.
        fcnIniciarSesion().btnExpedientesAdministracion.PerformClick()
        Application.DoEvents()
        Return torrotia.My.MyProject.Forms.frmExpedientes
    End Function

    Private Shared Sub pdmDatos(ByVal frm As torrotia.frmExpedientes, ByVal sAutos As String)
        frm.txtAutos.Text = sAutos
        ' Assignment, case type and status are chosen by id 1 in the setup database. The process
        ' type comes from the fixture, as Integer.
        frm.boxAsignacion.SelectedValue = 1
        frm.boxTiposExpedientes.SelectedValue = 1
        frm.boxEstadosExpedientes.SelectedValue = 1
        frm.boxTiposProcesos.SelectedValue = CInt(idTipoProceso)
    End Sub

    ''' <summary>
    ''' A case with its data and the connected user's access (edit and delete need it), saved.
    ''' </summary>
    Private Shared Sub pdmCrearExpediente(ByVal frm As torrotia.frmExpedientes, ByVal oConductor As cseResponder, ByVal sAutos As String)
        frm.btnAgregar.PerformClick()
        pdmDatos(frm, sAutos)
        ' The handler is queued before the click that opens the access dialog, because the dialog
        ' is modal and the click returns only after it closes.
        oConductor.Cuando("frmExpedientesAccesos", Sub(f)
                                                       Dim d As torrotia.frmExpedientesAccesos = CType(f, torrotia.frmExpedientesAccesos)
                                                       d.boxUsuarios.SelectedValue = 1
                                                       d.btnGuardar.PerformClick()
                                                   End Sub)
        frm.agregaraccesos.PerformClick()
        ' Saving writes the case and the access row for user 1.
        frm.btnGuardar.PerformClick()
    End Sub

    Private Shared Sub pdmBuscar(ByVal frm As torrotia.frmExpedientes, ByVal sAutos As String)
        ' The Autos field, as picked in the search box's field menu.
        frm.txtBuscar.CodigoABuscar = "EXPEDIENTES.AUTOS"
        frm.txtBuscar.oTextBox.Text = sAutos
        frm.txtBuscar.oButton.PerformClick()
    End Sub

    Private Shared Function fcnIdExpediente(ByVal sAutos As String) As Long
        ' MAX picks the newest case with these autos, and IFNULL makes an empty match 0.
        Return fcnEscalar("SELECT IFNULL(MAX(id_expediente),0) FROM expedientes WHERE autos = @p0", sAutos)
    End Function

    ''' <summary>
    ''' Removes the test's cases left in the database.
    ''' </summary>
    Private Shared Sub pdmBorrar(ByVal sAutos As String)
        Dim id As Long = fcnIdExpediente(sAutos)
        ' The loop repeats while any case with these autos remains. This also removes duplicates
        ' left by earlier failed runs.
        While id > 0
            ' The agenda events go first, because the subquery finds them through the evidence
            ' dates deleted next.
            fcnEjecutar("DELETE FROM eventos WHERE id_evento IN (SELECT id_evento FROM expedientespruebasfechas f JOIN expedientespruebas p ON p.id_expedienteprueba = f.id_expedienteprueba WHERE p.id_expediente = @p0)", id)
            ' The MySQL multi-table DELETE removes only f, the evidence dates of this case's
            ' evidence.
            fcnEjecutar("DELETE f FROM expedientespruebasfechas f JOIN expedientespruebas p ON p.id_expedienteprueba = f.id_expedienteprueba WHERE p.id_expediente = @p0", id)
            For Each sTabla As String In New String() {"expedientespruebas", "expedientesdomicilios", "expedientespartes", "expedientesactuaciones", _
                                                       "expedientesradicaciones", "expedientesaccesos", "expedientesetiquetas", "expedientesadjuntos", _
                                                       "expedientesadjuntosblob", "expedientesconceptos", "expedientestareas", "expedientesubicacion", "expedientes"}
                ' The case row itself is last in the list, after every table that refers to it.
                fcnEjecutar("DELETE FROM " & sTabla & " WHERE id_expediente = @p0", id)
            Next
            id = fcnIdExpediente(sAutos)
        End While
    End Sub

#End Region

    <Fact>
    Public Sub Crear_ExpedienteConTodasSusSolapas_QuedaEnLaBaseYLaAgenda()
        Dim sBase As String = "BASE " & oSufijo
        Dim sAutos As String = "PEREZ C/ GOMEZ " & oSufijo
        ' One temporary file, holding just a PDF header line, is attached twice: by path and as a
        ' copy in the database.
        Dim sArchivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "escrito" & oSufijo & ".pdf")
        IO.File.WriteAllText(sArchivo, "%PDF-1.4 prueba")
        Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Dim frm As torrotia.frmExpedientes = fcnAbrirExpedientes()
            Try
                ' The filing dialog takes the case from the listed row, so one case is listed first.
                pdmCrearExpediente(frm, c, sBase)
                pdmBuscar(frm, sBase)

                ' A second case in add mode. Each tab's dialog below has its handler queued before
                ' the button that opens it.
                frm.btnAgregar.PerformClick()
                pdmDatos(frm, sAutos)

                c.Cuando("frmExpedientesOficinasJudiciales", Sub(f)
                                                                 Dim d As torrotia.frmExpedientesOficinasJudiciales = CType(f, torrotia.frmExpedientesOficinasJudiciales)
                                                                 ' The court is found by its suffixed nomination.
                                                                 d.pdmBuscarOficinaJudicial("Nominacion", "JUZGADO CIVIL " & oSufijo, False)
                                                                 d.boxInstancias.SelectedIndex = 0
                                                                 d.txtNroExpediente.Text = "1234/2024"
                                                                 d.btnGuardar.PerformClick()
                                                             End Sub)
                frm.tbagregaroficina.PerformClick()

                c.Cuando("frmExpedientesPartes", Sub(f)
                                                     Dim d As torrotia.frmExpedientesPartes = CType(f, torrotia.frmExpedientesPartes)
                                                     ' The party is the fixture's person, found by name
                                                     ' with the suffix.
                                                     d.txtBuscar.oTextBox.Text = "PEREZ JUAN " & oSufijo
                                                     d.txtBuscar.oButton.PerformClick()
                                                     d.boxTiposPartes.SelectedValue = CInt(idTipoParte)
                                                     d.btnGuardar.PerformClick()
                                                 End Sub)
                frm.agregarparte.PerformClick()

                c.Cuando("frmExpedientesDomicilios", Sub(f)
                                                         Dim d As torrotia.frmExpedientesDomicilios = CType(f, torrotia.frmExpedientesDomicilios)
                                                         d.boxTiposDomicilios.SelectedIndex = 0
                                                         d.txtDireccion.Text = "SAN MARTIN 100"
                                                         d.btnGuardar.PerformClick()
                                                     End Sub)
                frm.agregar.PerformClick()

                ' Two handlers are queued because the evidence dialog's agregarfecha opens the
                ' date dialog from inside it. The date is ten days ahead with Agendar checked,
                ' which the agenda assertion at the end looks for.
                c.Cuando("frmExpedientesPruebasFechas", Sub(f)
                                                            Dim d As torrotia.frmExpedientesPruebasFechas = CType(f, torrotia.frmExpedientesPruebasFechas)
                                                            d.TabVALVONIA.SelectedTab = d.tabFicha2
                                                            d.dateFecha.Value = Today.AddDays(10)
                                                            d.chekAgendar.Checked = True
                                                            d.btnAgregar.PerformClick()
                                                            d.btnGuardar.PerformClick()
                                                        End Sub)
                c.Cuando("frmExpedientesPruebas", Sub(f)
                                                      Dim d As torrotia.frmExpedientesPruebas = CType(f, torrotia.frmExpedientesPruebas)
                                                      d.boxTiposCategoriasPruebas.SelectedValue = 1
                                                      d.boxTiposPruebas.SelectedValue = CInt(idTipoPrueba)
                                                      d.boxEstadosPruebas.SelectedValue = 1
                                                      d.txtDescripcion.Text = "PERICIA CONTABLE"
                                                      ' These folios are read back as the number 12 after
                                                      ' saving.
                                                      d.txtFojas.Text = "12"
                                                      d.agregarfecha.PerformClick()
                                                      d.btnGuardar.PerformClick()
                                                  End Sub)
                frm.tbagregarprueba.PerformClick()

                c.Cuando("frmExpedientesActuaciones", Sub(f)
                                                          Dim d As torrotia.frmExpedientesActuaciones = CType(f, torrotia.frmExpedientesActuaciones)
                                                          d.boxInstancias.SelectedIndex = 0
                                                          d.boxTiposExpedientes.SelectedIndex = 0
                                                          ' The activity picked as the combo's own search leaves it: the
                                                          ' list narrowed to that activity.
                                                          d.boxfTiposActividades.Cargar(CInt(idTipoActividad), d.boxfTiposActividades.DataTableMember, "descripcion", "id_tipoactividad")
                                                          Assert.Equal(CInt(idTipoActividad), CInt(d.boxfTiposActividades.ComboBox.SelectedValue))
                                                          d.txtDescripcion.Text = "INICIA DEMANDA"
                                                          d.btnGuardar.PerformClick()
                                                      End Sub)
                frm.tbagregaractuacion.PerformClick()

                ' The concept dialog is saved as opened. It appears only after the concept's menu
                ' item is clicked; First fails if the suffixed concept is missing.
                c.Cuando("frmExpedientesConceptosEdicion", Sub(f) CType(f, torrotia.frmExpedientesConceptosEdicion).btnGuardar.PerformClick())
                frm.tbagregarconcepto.PerformClick()
                frm.mnuConceptos.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = "HONORARIOS " & oSufijo).PerformClick()

                c.Cuando("frmTareasEdicion", Sub(f)
                                                 Dim d As torrotia.frmTareasEdicion = CType(f, torrotia.frmTareasEdicion)
                                                 d.txtAsunto.Text = "PRESENTAR ESCRITO"
                                                 d.btnGuardar.PerformClick()
                                             End Sub)
                frm.tbAgregarTarea.PerformClick()

                c.Cuando("frmExpedientesAdjuntos", Sub(f)
                                                       Dim d As torrotia.frmExpedientesAdjuntos = CType(f, torrotia.frmExpedientesAdjuntos)
                                                       d.txtDescripcion.Text = "ESCRITO INICIAL"
                                                       d.txtPathArchivo.oTextBox.Text = sArchivo
                                                       d.btnGuardar.PerformClick()
                                                   End Sub)
                frm.tbagregaradjuntos.PerformClick()

                c.Cuando("frmExpedientesAdjuntosBlob", Sub(f)
                                                           Dim d As torrotia.frmExpedientesAdjuntosBlob = CType(f, torrotia.frmExpedientesAdjuntosBlob)
                                                           d.txtArchivo.oTextBox.Text = sArchivo
                                                           d.txtDescripcion.Text = "COPIA EN LA BASE"
                                                           d.btnGuardar.PerformClick()
                                                       End Sub)
                frm.tbAgregarAdjuntosBlob.PerformClick()

                c.Cuando("frmExpedientesAccesos", Sub(f)
                                                      Dim d As torrotia.frmExpedientesAccesos = CType(f, torrotia.frmExpedientesAccesos)
                                                      d.boxUsuarios.SelectedValue = 1
                                                      d.btnGuardar.PerformClick()
                                                  End Sub)
                frm.agregaraccesos.PerformClick()

                ' One save writes the case and every tab's rows.
                frm.btnGuardar.PerformClick()

                ' The program's messages are joined with " | " and shown by any assertion that
                ' fails.
                Dim sMensajes As String = String.Join(" | ", c.Mensajes)
                Dim id As Long = fcnIdExpediente(sAutos)
                Assert.True(id > 0, sMensajes)
                For Each sTabla As String In New String() {"expedientesradicaciones", "expedientespartes", "expedientesdomicilios", "expedientespruebas", _
                                                           "expedientesactuaciones", "expedientesconceptos", "expedientestareas", "expedientesadjuntos", _
                                                           "expedientesadjuntosblob", "expedientesaccesos"}
                    ' Each tab filled above must have left exactly one row for the new case.
                    Assert.True(1 = fcnEscalar("SELECT COUNT(*) FROM " & sTabla & " WHERE id_expediente = @p0", id), sTabla & ": " & sMensajes)
                Next
                ' The evidence keeps its folios.
                Assert.Equal(12L, fcnEscalar("SELECT fojas FROM expedientespruebas WHERE id_expediente = @p0", id))
                ' The evidence date is on the agenda.
                Assert.Equal(1L, fcnEscalar("SELECT COUNT(*) FROM eventos e JOIN expedientespruebasfechas f ON f.id_evento = e.id_evento " & _
                                            "JOIN expedientespruebas p ON p.id_expedienteprueba = f.id_expedienteprueba WHERE p.id_expediente = @p0 " & _
                                            "AND DATE(e.fechahora_inicio) = @p1", id, Today.AddDays(10)))
            Finally
                ' Windows are closed before the rows are deleted, then both cases go.
                pdmCerrarTodo()
                pdmBorrar(sAutos)
                pdmBorrar(sBase)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Buscar_PorAutosYPorFiltro_EncuentraElExpediente()
        Dim sAutos As String = "BUSCAR " & oSufijo
        Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Dim frm As torrotia.frmExpedientes = fcnAbrirExpedientes()
            Try
                pdmCrearExpediente(frm, c, sAutos)

                pdmBuscar(frm, sAutos)
                Assert.Equal(1, frm.dgBase.RowCount)
                Assert.Equal(sAutos, frm.dgBase.Rows(0).Cells("AUTOS").Value.ToString)

                ' A text that matches nothing must leave the grid empty.
                pdmBuscar(frm, "NADA QUE COINCIDA " & oSufijo)
                Assert.Equal(0, frm.dgBase.RowCount)

                c.Cuando("frmExpedientesFiltros", Sub(f)
                                                      Dim d As torrotia.frmExpedientesFiltros = CType(f, torrotia.frmExpedientesFiltros)
                                                      d.txtAutos.Text = sAutos
                                                      ' SelectedIndex -1 clears these combos, so only the
                                                      ' autos narrow the filter.
                                                      d.boxEstadosExpedientes.SelectedIndex = -1
                                                      d.boxTiposExpedientes.SelectedIndex = -1
                                                      d.boxAsignacion.SelectedIndex = -1
                                                      d.btnGuardar.PerformClick()
                                                  End Sub)
                frm.txtBuscar.oButtonFiltro.PerformClick()
                ' Checked shows that the filter is now in force on the list.
                Assert.True(frm.txtBuscar.oButtonFiltro.Checked)
                Assert.Equal(1, frm.dgBase.RowCount)
                Assert.Equal(sAutos, frm.dgBase.Rows(0).Cells("AUTOS").Value.ToString)
            Finally
                pdmCerrarTodo()
                pdmBorrar(sAutos)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Editar_CambiaLosAutos()
        Dim sAutos As String = "EDITAR " & oSufijo
        Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Dim frm As torrotia.frmExpedientes = fcnAbrirExpedientes()
            Try
                pdmCrearExpediente(frm, c, sAutos)
                pdmBuscar(frm, sAutos)
                ' The id is taken before editing.
                Dim id As Long = fcnIdExpediente(sAutos)

                frm.btnEditar.PerformClick()
                Assert.Equal(sAutos, frm.txtAutos.Text)
                frm.txtAutos.Text = sAutos & " MOD"
                frm.btnGuardar.PerformClick()

                ' The same id now carries the new autos, so the edit updated the row instead of
                ' inserting another.
                Assert.Equal(id, fcnIdExpediente(sAutos & " MOD"))
            Finally
                pdmCerrarTodo()
                pdmBorrar(sAutos)
                ' Both names are removed, since the edit may not have happened.
                pdmBorrar(sAutos & " MOD")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Eliminar_BorraElExpedienteConfirmado()
        Dim sAutos As String = "ELIMINAR " & oSufijo
        Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Dim frm As torrotia.frmExpedientes = fcnAbrirExpedientes()
            Try
                pdmCrearExpediente(frm, c, sAutos)
                pdmBuscar(frm, sAutos)
                Assert.True(fcnIdExpediente(sAutos) > 0)

                ' The confirmation is answered through Aceptar, set before the click that shows
                ' it.
                c.Aceptar = "todos sus datos"
                frm.btnEliminar.PerformClick()

                ' The case is gone from both the database and the grid.
                Assert.Equal(0L, fcnIdExpediente(sAutos))
                Assert.Equal(0, frm.dgBase.RowCount)
            Finally
                pdmCerrarTodo()
                pdmBorrar(sAutos)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Reportes_EscribeResumenCaratulaYEtiquetas()
        Dim sAutos As String = "REPORTES " & oSufijo
        ' The folder fcnNombreArchivoPDF writes into, with its separators as the program builds them
        ' (compared with "/" for both, as Mono lists the files).
        Dim sPrefijo As String = torrotia.mdlRecursosString.VAR_PATH_DOCUMENTOS & "00000001\"
        ' Going back one second keeps files written in the test's first second despite the coarse
        ' resolution of write times.
        Dim dInicio As Date = Now.AddSeconds(-1)
        Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Dim frm As torrotia.frmExpedientes = fcnAbrirExpedientes()
            Try
                pdmCrearExpediente(frm, c, sAutos)
                pdmBuscar(frm, sAutos)
                ' The reports run with the case open for editing.
                frm.btnEditar.PerformClick()

                frm.tsbResumen.PerformClick()
                frm.tsbCaratula.PerformClick()
                frm.btnAvery5x2.PerformClick()

                Dim sMensajes As String = String.Join(" | ", c.Mensajes)
                ' GetDirectoryName of the prefix plus "x" gives its folder. The files kept are
                ' those under the prefix, once both sides use "/", that were written since the
                ' start.
                Dim lstNuevos As List(Of String) = IO.Directory.GetFiles(IO.Path.GetDirectoryName(sPrefijo & "x")) _
                    .Where(Function(s) s.Replace("\"c, "/"c).StartsWith(sPrefijo.Replace("\"c, "/"c)) AndAlso IO.File.GetLastWriteTime(s) >= dInicio).ToList
                Assert.True(lstNuevos.Any(Function(s) s.EndsWith("_EXPEDIENTE.PDF") AndAlso New IO.FileInfo(s).Length > 0), sMensajes)
                Assert.True(lstNuevos.Any(Function(s) s.EndsWith("_ETIQUETAS.PDF") AndAlso New IO.FileInfo(s).Length > 0), sMensajes)
                ' The PDFs are released: each opens for writing with no sharing.
                For Each sArchivo As String In lstNuevos
                    ' Opening with FileShare.None throws if anything still holds the file open.
                    IO.File.Open(sArchivo, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
                Next
                ' The cover opens in the report viewer, and its report path must end with
                ' rptCaratula.rdlc.
                Dim oReporte As torrotia.frmReporteBase = torrotia.My.MyProject.Forms.frmReporteBase
                Assert.EndsWith("rptCaratula.rdlc", oReporte.rpGeneral.LocalReport.ReportPath)
                oReporte.Close()
            Finally
                pdmCerrarTodo()
                pdmBorrar(sAutos)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Saldos_CierraLaConexionDeCadaExpedienteYElArchivo()
        Dim sAutos As String = "SALDOS " & oSufijo
        Dim sCarpeta As String = IO.Path.GetDirectoryName(torrotia.mdlRecursosString.VAR_PATH_DOCUMENTOS & "00000001\x")
        Using c As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Dim frm As torrotia.frmExpedientes = fcnAbrirExpedientes()
            ' The original connection string is saved here and restored first in the Finally,
            ' before the windows close.
            Dim sConexion As String = torrotia.tblTablasInternas.oConexionString
            Try
                pdmCrearExpediente(frm, c, sAutos & " A")
                pdmCrearExpediente(frm, c, sAutos & " B")
                ' The search text is the common start of both names, and both cases are expected
                ' in the list.
                pdmBuscar(frm, sAutos)
                ' Saldos queries each listed case on a connection of its own. With a pool of one
                ' connection, the second case finds it free only if the first one closed it.
                torrotia.tblTablasInternas.oConexionString = New MySql.Data.MySqlClient.MySqlConnectionStringBuilder(sConexion) With {.MaximumPoolSize = 1}.ToString
                frm.btnSaldos.PerformClick()

                ' SALDOS must hold one row per listed case, so two rows.
                Assert.True(frm.dsFormExpedientes.Tables("SALDOS").Rows.Count = 2, String.Join(" | ", c.Mensajes))
                ' The PDF is released: it opens for writing with no sharing.
                Dim sArchivo As String = IO.Directory.GetFiles(sCarpeta, "*_SALDOS.PDF").OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last
                IO.File.Open(sArchivo, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
            Finally
                torrotia.tblTablasInternas.oConexionString = sConexion
                pdmCerrarTodo()
                pdmBorrar(sAutos & " A")
                pdmBorrar(sAutos & " B")
            End Try
        End Using
    End Sub

End Class
