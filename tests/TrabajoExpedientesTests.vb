''' <summary>
''' The case-file work screens that mdiPrincipal's Expedientes pane opens, through their own forms
''' (run under Xvfb against the iusdb of db/setup.sh): formulas applied to a case, an official form
''' filled from a case, merging PDFs, tasks, the statistics chart and the tasks report. Each test
''' works on a case of its own, made here and removed at the end. The program builds dates as
''' dd/MM/yyyy text, so the tests run with the Spanish (Argentina) date format. Modal windows
''' (frmDialogo and the dialogs the screens open) are handled by a timer (cseResponder).
''' </summary>
Public Class TrabajoExpedientesTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' "PRUEBA " plus the clock's ticks gives each test a mark no other row is likely to carry. It
    ''' is stored as AUTOS and as descriptions, and searched for, so the screens find only this
    ''' test's rows.
    ''' </summary>
    Private ReadOnly oMarca As String = "PRUEBA " & Now.Ticks.ToString
    ''' <summary>
    ''' Set once in the constructor and used by the tests' queries and by Dispose to delete the
    ''' case's rows.
    ''' </summary>
    Private ReadOnly oId_Expediente As Integer
    ''' <summary>
    ''' Kept so Dispose can remove the process type after the case that refers to it.
    ''' </summary>
    Private ReadOnly oId_TipoProceso As Integer

    ''' <summary>
    ''' Each test gets its own instance, mark and case. The culture is set on the current thread,
    ''' the one the forms run on. The case needs a process type, so TIPOSPROCESOS is filled first
    ''' and its id goes into the case's INSERT. The EXPEDIENTESACCESOS row ties the case to user 1,
    ''' the user the case itself names.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
        ' An empty licence list, the checked licence that grants no process.
        torrotia.tblTablasInternas.lstTagsLicencia = New List(Of torrotia.cseTagsLicencia)
        oId_TipoProceso = fcnInsertar("INSERT INTO TIPOSPROCESOS (DESCRIPCION, ACTIVO) VALUES (@p0, 'S')", oMarca)
        ' The process type's id is joined into the SQL text because fcnInsertar passes only one
        ' value, and @p0 is already the mark. State 1, case type 1 and user 1 are fixed ids of the
        ' test database.
        oId_Expediente = fcnInsertar("INSERT INTO EXPEDIENTES (AUTOS, FECHA_INICIO, ID_ESTADO, ID_TIPOPROCESO, ID_TIPOEXPEDIENTE, ID_USUARIO, AUD_FEC_MODIF) " & _
                                     "VALUES (@p0, CURDATE(), 1, " & oId_TipoProceso & ", 1, 1, NOW())", oMarca)
        fcnEjecutar("INSERT INTO EXPEDIENTESACCESOS (ID_EXPEDIENTE, ID_USUARIO) VALUES (@p0, 1)", oId_Expediente)
    End Sub

    ''' <summary>
    ''' The base's Dispose runs first, then the rows go from the most dependent to the one
    ''' everything hangs on. Formula details are found through their case formulas, then formulas,
    ''' tasks and access rows, then the case, and last the process type the case points to. Access
    ''' rows are deleted by case id, so the second access row the statistics test adds goes too.
    ''' </summary>
    Public Overrides Sub Dispose()
        MyBase.Dispose()
        fcnEjecutar("DELETE FROM EXPEDIENTESDETALLESFORMULAS WHERE ID_EXPEDIENTEFORMULA IN (SELECT ID_EXPEDIENTEFORMULA FROM EXPEDIENTESFORMULAS WHERE ID_EXPEDIENTE = @p0)", oId_Expediente)
        fcnEjecutar("DELETE FROM EXPEDIENTESFORMULAS WHERE ID_EXPEDIENTE = @p0", oId_Expediente)
        fcnEjecutar("DELETE FROM EXPEDIENTESTAREAS WHERE ID_EXPEDIENTE = @p0", oId_Expediente)
        fcnEjecutar("DELETE FROM EXPEDIENTESACCESOS WHERE ID_EXPEDIENTE = @p0", oId_Expediente)
        fcnEjecutar("DELETE FROM EXPEDIENTES WHERE ID_EXPEDIENTE = @p0", oId_Expediente)
        fcnEjecutar("DELETE FROM TIPOSPROCESOS WHERE ID_TIPOPROCESO = @p0", oId_TipoProceso)
    End Sub

    Private Shared Function fcnEjecutar(ByVal oSql As String, ByVal oValor As Object) As Object
        Return TestDb.fcnEscalar(oSql, New Object() {oValor})
    End Function

    ''' <summary>
    ''' TestDb.fcnEjecutar returns the INSERT's LastInsertedId. CInt narrows it to Integer and would
    ''' throw OverflowException above Integer.MaxValue.
    ''' </summary>
    Private Shared Function fcnInsertar(ByVal oSql As String, ByVal oValor As Object) As Integer
        Return CInt(TestDb.fcnEjecutar(oSql, New Object() {oValor}))
    End Function

    ''' <summary>
    ''' Searches by the search field oCampo with the search box's button.
    ''' </summary>
    Private Shared Sub pdmBuscar(ByVal txtBuscar As NetComponentes.NetTextBoxSearch, ByVal oCampo As String, ByVal oTexto As String)
        ' CodigoABuscar picks the column the search box filters on; it is set before the text and
        ' the click so the search uses it.
        txtBuscar.CodigoABuscar = oCampo
        txtBuscar.oTextBox.Text = oTexto
        txtBuscar.oButton.PerformClick()
        ' Lets queued window messages run before the caller reads the grid.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Tareas_SeAgregaFiltraEditaYTermina()
        ' No Respuesta is set here, so frmDialogo messages get the responder's default answer.
        ' Mensajes collects their texts for the final check.
        Using oResponder As New cseResponder
            fcnMdi().btnTareas.PerformClick()
            Dim frm As torrotia.frmTareas = torrotia.My.MyProject.Forms.frmTareas
            ' The search by AUTOS finds exactly the case the constructor made, hence one row.
            pdmBuscar(frm.txtBuscar, "AUTOS", oMarca)
            Assert.Equal(1, frm.dgBase.RowCount)

            ' Editar shows the case's tasks; Agregar tarea (frmTareasEdicion) and Guardar.
            frm.btnEditar.PerformClick()
            ' The handler is registered before the click that opens frmTareasEdicion. The dialog
            ' is modal, so the click does not return until the handler has saved and closed it. It
            ' asks for 4 assigned hours, which the later edit completes.
            oResponder.pdmAlAbrir(GetType(torrotia.frmTareasEdicion), Sub(f)
                                                                          Dim d As torrotia.frmTareasEdicion = CType(f, torrotia.frmTareasEdicion)
                                                                          d.txtAsunto.Text = oMarca & " TAREA"
                                                                          d.numHorasAsignadas.Value = 4
                                                                          d.btnGuardar.PerformClick()
                                                                      End Sub)
            frm.tbAgregarTarea.PerformClick()
            ' One row, the task the handler just saved into the grid. It reaches EXPEDIENTESTAREAS
            ' only with the Guardar that follows.
            Assert.Equal(1, frm.dgTareas.RowCount)
            frm.btnGuardar.PerformClick()
            Assert.Equal(oMarca & " TAREA", fcnEjecutar("SELECT ASUNTO FROM EXPEDIENTESTAREAS WHERE ID_EXPEDIENTE = @p0", oId_Expediente))

            ' The filter (frmTareasFiltros): no task starts last month, today's does.
            frm.txtBuscar.oButtonFiltro.PerformClick()
            ' Taken from My.Forms after the filter button opened it, so the fields are set on the
            ' instance being shown.
            Dim frmFiltros As torrotia.frmTareasFiltros = torrotia.My.MyProject.Forms.frmTareasFiltros
            frmFiltros.txtAutos.Text = oMarca
            ' Two months ago to one month ago: the new task starts today, outside this range, so
            ' the grid ends up empty.
            frmFiltros.dateFechaInicio.Value = Date.Today.AddMonths(-2)
            frmFiltros.dateFechaFin.Value = Date.Today.AddMonths(-1)
            frmFiltros.btnGuardar.PerformClick()
            Assert.Equal(0, frm.dgBase.RowCount)
            frm.txtBuscar.oButtonFiltro.PerformClick()
            frm.txtBuscar.oButtonFiltro.PerformClick()
            ' Read again because My.Forms hands out a new instance once the earlier one is
            ' disposed. The fields below must land on the form now open.
            frmFiltros = torrotia.My.MyProject.Forms.frmTareasFiltros
            frmFiltros.txtAutos.Text = oMarca
            ' Today to today takes in the task made today, so the case's row comes back.
            frmFiltros.dateFechaInicio.Value = Date.Today
            frmFiltros.dateFechaFin.Value = Date.Today
            frmFiltros.btnGuardar.PerformClick()
            Assert.Equal(1, frm.dgBase.RowCount)

            ' Editar tarea: all the hours done make it 100 % and COMPLETADA.
            frm.btnEditar.PerformClick()
            ' 4 hours done against the 4 assigned gives 4 / 4 = 100 %, which the program stores in
            ' POR_REALIZADO and turns into the COMPLETADA state.
            oResponder.pdmAlAbrir(GetType(torrotia.frmTareasEdicion), Sub(f)
                                                                          Dim d As torrotia.frmTareasEdicion = CType(f, torrotia.frmTareasEdicion)
                                                                          d.numHorasRealizadas.Value = 4
                                                                          d.btnGuardar.PerformClick()
                                                                      End Sub)
            frm.tbEditarTarea.PerformClick()
            frm.btnGuardar.PerformClick()
            Assert.Equal(100, CInt(fcnEjecutar("SELECT POR_REALIZADO FROM EXPEDIENTESTAREAS WHERE ID_EXPEDIENTE = @p0", oId_Expediente)))
            ' The state is checked by its description through the ESTADOSTAREAS join, not by an
            ' id.
            Assert.Equal("COMPLETADA", fcnEjecutar("SELECT ESTADOSTAREAS.DESCRIPCION FROM EXPEDIENTESTAREAS JOIN ESTADOSTAREAS ON ESTADOSTAREAS.ID_ESTADOTAREA = EXPEDIENTESTAREAS.ID_ESTADOTAREA WHERE ID_EXPEDIENTE = @p0", oId_Expediente))
            ' No frmDialogo message came up anywhere in the steps above.
            Assert.Empty(oResponder.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Formulas_SeAplicanAlExpedienteYGuardanSuResultado()
        ' VARIABLES holds one [[name|value|text]] group per variable, in formula order. With A = 2
        ' and B = 3, A+B gives 5 until the test changes A.
        Dim oId_Formula As Integer = fcnInsertar("INSERT INTO FORMULAS (DESCRIPCION, FORMULA, VARIABLES) VALUES (@p0, 'A+B', '[[A|2|Base]][[B|3|Extra]]')", oMarca)
        Dim oId_Grupo As Integer = fcnInsertar("INSERT INTO GRUPOSFORMULAS (DESCRIPCION) VALUES (@p0)", oMarca)
        ' Links the new formula to a new group, both named with the mark. The finally block
        ' deletes them link first, then group, then formula.
        Dim oId_FormulaPorGrupo As Integer = fcnInsertar("INSERT INTO FORMULASPORGRUPO (ID_FORMULA, ID_GRUPOFORMULA) VALUES (@p0, " & oId_Grupo & ")", oId_Formula)
        Try
            Using oResponder As New cseResponder
                fcnMdi().btnExpedientesFormulas.PerformClick()
                Dim frm As torrotia.frmExpedientesFormulas = torrotia.My.MyProject.Forms.frmExpedientesFormulas
                pdmBuscar(frm.txtBuscar, "DESCRIPCION", oMarca)
                ' No case formula carries this mark yet, so the list starts empty.
                Assert.Equal(0, frm.dgBase.RowCount)
                frm.btnAgregar.PerformClick()
                frm.boxExpedientes.SelectedValue = oId_Expediente
                frm.txtDescripcion.Text = oMarca

                ' Agregar fórmula: the formula found in frmExpedientesFormulasAgregar becomes a panel.
                oResponder.pdmAlAbrir(GetType(torrotia.frmExpedientesFormulasAgregar), Sub(f)
                                                                                            Dim d As torrotia.frmExpedientesFormulasAgregar = CType(f, torrotia.frmExpedientesFormulasAgregar)
                                                                                            d.txtBuscar.CodigoABuscar = "FORMULAS.DESCRIPCION"
                                                                                            d.txtBuscar.oTextBox.Text = oMarca
                                                                                            d.txtBuscar.oButton.PerformClick()
                                                                                            d.btnGuardar.PerformClick()
                                                                                        End Sub)
                frm.tbAgregarFormula.PerformClick()
                Assert.Equal(1, frm.objListaFormulas.Count)

                ' A = 10 instead of 2, then Guardar keeps the values and the result.
                frm.objListaFormulas(0).listatxt(0).Text = "10"
                frm.btnGuardar.PerformClick()
                Assert.Empty(oResponder.Mensajes)
                ' RESULTADO is compared as the text "13".
                Assert.Equal("13", fcnEjecutar("SELECT RESULTADO FROM EXPEDIENTESDETALLESFORMULAS JOIN EXPEDIENTESFORMULAS ON EXPEDIENTESFORMULAS.ID_EXPEDIENTEFORMULA = EXPEDIENTESDETALLESFORMULAS.ID_EXPEDIENTEFORMULA WHERE ID_EXPEDIENTE = @p0", oId_Expediente))
                Assert.Equal("[[A|10|Base]][[B|3|Extra]]", fcnEjecutar("SELECT VARIABLES FROM EXPEDIENTESDETALLESFORMULAS JOIN EXPEDIENTESFORMULAS ON EXPEDIENTESFORMULAS.ID_EXPEDIENTEFORMULA = EXPEDIENTESDETALLESFORMULAS.ID_EXPEDIENTEFORMULA WHERE ID_EXPEDIENTE = @p0", oId_Expediente))
            End Using
        Finally
            fcnEjecutar("DELETE FROM FORMULASPORGRUPO WHERE ID_FORMULAPORGRUPO = @p0", oId_FormulaPorGrupo)
            fcnEjecutar("DELETE FROM GRUPOSFORMULAS WHERE ID_GRUPOFORMULA = @p0", oId_Grupo)
            fcnEjecutar("DELETE FROM FORMULAS WHERE ID_FORMULA = @p0", oId_Formula)
        End Try
    End Sub

    <Fact>
    Public Sub Formularios_SeCompletaConElExpedienteYSeGuarda()
        ' Both fields sit on sheet 1. AUTOS is required, at '50;700' with size 12; LUGAR is
        ' optional, at '50;680' with size 10. ORDEN puts AUTOS first.
        Dim oId_Plantilla As Integer = fcnInsertar("INSERT INTO PLANTILLASFORMULARIOS (NOMBRE, ACTIVO) VALUES (@p0, 'S')", oMarca)
        fcnEjecutar("INSERT INTO ESQUEMASPLANTILLAS (ID_PLANTILLAFORMULARIO, HOJA, NOMBRE, ORDEN, POSICION, TAMANO, ES_REQUERIDO, ACTIVO) VALUES (@p0, 1, 'AUTOS', 1, '50;700', 12, 'S', 'S')", oId_Plantilla)
        fcnEjecutar("INSERT INTO ESQUEMASPLANTILLAS (ID_PLANTILLAFORMULARIO, HOJA, NOMBRE, ORDEN, POSICION, TAMANO, ES_REQUERIDO, ACTIVO) VALUES (@p0, 1, 'LUGAR', 2, '50;680', 10, 'N', 'S')", oId_Plantilla)
        Try
            Using oResponder As New cseResponder
                fcnMdi().btnExpedientesFormularios.PerformClick()
                Dim frm As torrotia.frmFormulariosEdicion = torrotia.My.MyProject.Forms.frmFormulariosEdicion
                pdmBuscar(frm.txtBuscar, "NOMBRE", oMarca)
                Assert.Equal(1, frm.dgBase.RowCount)

                frm.btnEditar.PerformClick()
                ' Editar builds one control per schema row, named after the field and ordered by
                ' ORDEN.
                Assert.Equal(New String() {"AUTOS", "LUGAR"}, frm.lstCampos.Select(Function(t) t.Name).ToArray)
                ' Only LUGAR is typed in; AUTOS is left for the chosen case to fill.
                frm.lstCampos(1).Text = "CORDOBA"

                ' Guardar: the case is chosen in frmFormulariosEdicionGuardar; AUTOS comes from it.
                oResponder.pdmAlAbrir(GetType(torrotia.frmFormulariosEdicionGuardar), Sub(f)
                                                                                           Dim d As torrotia.frmFormulariosEdicionGuardar = CType(f, torrotia.frmFormulariosEdicionGuardar)
                                                                                           d.txtBuscar.CodigoABuscar = "AUTOS"
                                                                                           d.txtBuscar.oTextBox.Text = oMarca
                                                                                           d.txtBuscar.oButton.PerformClick()
                                                                                           d.btnGuardar.PerformClick()
                                                                                       End Sub)
                frm.btnGuardar.PerformClick()
                ' After saving, the AUTOS field holds the chosen case's AUTOS, which is the mark.
                Assert.Equal(oMarca, frm.lstCampos(0).Text)
                ' The saved path is read from the My.Forms instance of the save dialog after it
                ' has closed.
                Dim oArchivo As String = torrotia.My.MyProject.Forms.frmFormulariosEdicionGuardar.oArchivoGuardado
                Assert.True(IO.File.Exists(oArchivo), oArchivo)
                ' The saved PDF has a single page; both fields are on sheet 1.
                Assert.Equal(1, New iTextSharp.text.pdf.PdfReader(oArchivo).NumberOfPages)
                Assert.Empty(oResponder.Mensajes)
            End Using
        Finally
            ' Schema rows are deleted before the template they belong to.
            fcnEjecutar("DELETE FROM ESQUEMASPLANTILLAS WHERE ID_PLANTILLAFORMULARIO = @p0", oId_Plantilla)
            fcnEjecutar("DELETE FROM PLANTILLASFORMULARIOS WHERE ID_PLANTILLAFORMULARIO = @p0", oId_Plantilla)
        End Try
    End Sub

    <Fact>
    Public Sub UnirPdf_DosArchivosQuedanEnUno()
        Dim lstArchivos As New List(Of String)
        For i As Integer = 1 To 2
            ' Spaces in the mark become underscores in the temp file names, numbered _1 and _2.
            Dim oArchivo As String = IO.Path.Combine(IO.Path.GetTempPath(), oMarca.Replace(" ", "_") & "_" & i & ".pdf")
            Using fs As New IO.FileStream(oArchivo, IO.FileMode.Create)
                Dim document As New iTextSharp.text.Document()
                iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)
                document.Open()
                document.Add(New iTextSharp.text.Paragraph("Archivo " & i))
                ' Closing the document writes the PDF out before the Using disposes the stream.
                document.Close()
            End Using
            lstArchivos.Add(oArchivo)
        Next

        Using oResponder As New cseResponder
            fcnMdi().btnUnirPdf.PerformClick()
            Dim frm As torrotia.frmUnirPDF = torrotia.My.MyProject.Forms.frmUnirPDF
            ' What the Agregar PDF file dialog hands over.
            frm.pdmAgregarArchivos(lstArchivos.ToArray)
            Assert.Equal(2, frm.dgBase.RowCount)
            frm.txtNombre.Text = "UNIDOS"
            frm.btnGuardar.PerformClick()

            Assert.True(IO.File.Exists(frm.lblArchivo.Text), frm.lblArchivo.Text)
            ' The merged file has one page from each input, 1 + 1 = 2.
            Assert.Equal(2, New iTextSharp.text.pdf.PdfReader(frm.lblArchivo.Text).NumberOfPages)
            Assert.Empty(oResponder.Mensajes)
        End Using
        ' The temp inputs are removed; the merged output in lblArchivo is left.
        lstArchivos.ForEach(Sub(a) IO.File.Delete(a))
    End Sub

    <Fact>
    Public Sub Estadisticas_GraficoDeExpedientesYSuPdf()
        Using oResponder As New cseResponder
            fcnMdi().btnExpedientesEstadisticas.PerformClick()
            Dim frm As torrotia.frmEstadisticas = torrotia.My.MyProject.Forms.frmEstadisticas
            ' From yesterday to today.
            frm.dateFechaInicio.Value = Date.Today.AddDays(-1)
            frm.dateFechaFin.Value = Date.Today
            frm.btnBuscar.PerformClick()
            Assert.Empty(oResponder.Mensajes)
            ' Each curve is labelled with its name and its count in parentheses; the mark with " (
            ' 1 ) " means one case.
            Assert.Contains(oMarca & " ( 1 ) ", frm.ZedGraph.GraphPane.CurveList.Select(Function(c) c.Label.Text))
            ' A second user with access, and a range that starts on the day the case opened: still one case.
            fcnEjecutar("INSERT INTO EXPEDIENTESACCESOS (ID_EXPEDIENTE, ID_USUARIO) VALUES (@p0, 2)", oId_Expediente)
            frm.dateFechaInicio.Value = Date.Today
            frm.btnBuscar.PerformClick()
            Assert.Contains(oMarca & " ( 1 ) ", frm.ZedGraph.GraphPane.CurveList.Select(Function(c) c.Label.Text))

            ' Reporte, without a password: the chart's PDF in the user's folder.
            oResponder.Respuesta = DialogResult.Cancel
            Dim dtInicio As Date = Now
            frm.btnReporte.PerformClick()
            ' The file name carries the second it was written, which is not known beforehand, so
            ' every second from dtInicio on is tried. If the report took 2.4 s, CInt gives 2 and
            ' Range(0, 4) checks seconds 0 to 3. The folder 00000001 sits under
            ' VAR_PATH_DOCUMENTOS.
            Dim oArchivos As List(Of String) = Enumerable.Range(0, CInt((Now - dtInicio).TotalSeconds) + 2) _
                .Select(Function(s) torrotia.mdlRecursosString.VAR_PATH_DOCUMENTOS & "00000001\" & Format(dtInicio.AddSeconds(s), "yyyyMMddHHmmss") & "_ESTADISTICAS.PDF") _
                .Where(Function(a) IO.File.Exists(a)).ToList
            ' Exactly one report file was found in that window.
            Assert.Single(oArchivos)
            Assert.Equal(1, New iTextSharp.text.pdf.PdfReader(oArchivos(0)).NumberOfPages)
        End Using
    End Sub

    <Fact>
    Public Sub ReporteTareas_AbreConSusFilas()
        ' The task goes in directly with the subject mark plus " INFORME" and today's dates; the
        ' case id is joined into the SQL text and the subject is @p0.
        fcnEjecutar("INSERT INTO EXPEDIENTESTAREAS (ID_EXPEDIENTE, ID_USUARIO, ID_ESTADOTAREA, ASUNTO, FECHA_INICIO, FECHA_FIN, PRIORIDAD, POR_REALIZADO, HORASASIGNADAS, HORASREALIZADAS, PRIVADA, AUD_FEC_ALTA, AUD_USUARIO_ALTA, AUD_FEC_MODIF, AUD_USUARIO_MODIF) " & _
                    "VALUES (" & oId_Expediente & ", 1, 1, @p0, CURDATE(), CURDATE(), 1, 0, 1, 0, 'N', NOW(), 'admin', NOW(), 'admin')", oMarca & " INFORME")
        Using oResponder As New cseResponder
            fcnMdi().btnTareasxExpedientes.PerformClick()
            Dim frm As torrotia.frmExpedientesTareasFiltros = torrotia.My.MyProject.Forms.frmExpedientesTareasFiltros
            ' The filter is given only the mark, yet the row whose subject is mark plus " INFORME"
            ' must come back. The subject filter therefore matches on part of the text.
            frm.checkAsunto.Checked = True
            frm.txtAsunto.Text = oMarca
            frm.btnAceptar.PerformClick()

            ' The report's rows are read from the last data source bound to frmReporteBase's
            ' LocalReport.
            Dim oReporte As DataTable = CType(torrotia.My.MyProject.Forms.frmReporteBase.rpGeneral.LocalReport.DataSources.Last.Value, DataTable)
            Assert.Equal(New String() {oMarca & " INFORME"}, oReporte.Rows.Cast(Of DataRow).Select(Function(r) r("ASUNTO").ToString).ToArray)
            Assert.Empty(oResponder.Mensajes)
        End Using
    End Sub

End Class
