''' <summary>
''' The mail editor, instalment due dates and the update files list, through the program's own
''' screens (under Xvfb against the iusdb of db/setup.sh, with the program's Spanish (Argentina)
''' culture): the mail's text editor opened from a case and a long paragraph typed in it; the
''' instalments of an invoice put on a current account; the list of update files loaded twice.
''' </summary>
Public Class EditorColumnasVencimientoTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' The mark is the class's text plus the clock to the millisecond, so rows this class inserts
    ''' can be found and told apart from those of earlier runs. These rows are the point of sale,
    ''' invoice type, concept, customer and FTP folder. The field is per instance, so each test gets
    ''' its own value.
    ''' </summary>
    Private ReadOnly oMarca As String = "I22B" & Now.ToString("HHmmssfff")

    Public Sub New()
        ' The culture is set on the thread that runs the test, in the constructor of the instance
        ' built for it. The expected "0,40" below uses the es-AR decimal comma.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    ''' <summary>
    ''' Expedientes › Administración in mdiPrincipal.
    ''' </summary>
    Private Shared Function fcnAbrirExpedientes() As torrotia.frmExpedientes
        ' DoEvents runs what the click queued. The form is then read from My.Forms, the default
        ' instance the caller goes on to drive.
        fcnIniciarSesion().btnExpedientesAdministracion.PerformClick()
        Application.DoEvents()
        Return torrotia.My.MyProject.Forms.frmExpedientes
    End Function

    ''' <summary>
    ''' Types oTexto in oCaja one key at a time, as the keyboard does (WM_CHAR).
    ''' </summary>
    Private Shared Sub pdmEscribir(ByVal oCaja As Control, ByVal oTexto As String)
        ' WndProc is a protected member of Control, so each character reaches it through
        ' pdmInvocar by name. The character code goes in wParam and lParam is zero. Unlike setting
        ' Text, this runs the control's own per-key handling. AscW gives the UTF-16 code, so an
        ' accented letter such as the é of "término" arrives as one message.
        For Each c As Char In oTexto
            pdmInvocar(oCaja, GetType(Control), "WndProc", Message.Create(oCaja.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>
    ''' Clicks oBoton and waits for the worker it starts.
    ''' </summary>
    Private Shared Sub pdmPulsar(ByVal oBoton As Button, ByVal oTrabajo As ComponentModel.BackgroundWorker)
        ' PerformClick does nothing on a disabled button, and the wait would then pass with no
        ' work done. The assertion fails first, naming the button.
        Assert.True(oBoton.Enabled, oBoton.Name)
        oBoton.PerformClick()
        ' The loop pumps messages because the worker's progress and completion events are raised
        ' on this UI thread. The 30-second limit ends the wait even if the worker never finishes,
        ' and the caller's assertions then report the state.
        Dim dHasta As Date = Now.AddSeconds(30)
        Do While oTrabajo.IsBusy AndAlso Now < dHasta
            Application.DoEvents()
        Loop
        ' One more pass handles messages posted while the completion ran, before the caller reads
        ' the form.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Connecting and at once closing a client succeeds only when a listener is up. A refused
    ''' connection raises SocketException and gives False. Any other exception propagates.
    ''' </summary>
    Private Shared Function fcnPuertoAbierto(ByVal oPuerto As Integer) As Boolean
        Try
            Using oCliente As New Net.Sockets.TcpClient("127.0.0.1", oPuerto)
            End Using
            Return True
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    <Fact>
    Public Sub EnviarMail_AbreSinErrorYSeEscribeUnParrafoLargo()
        ' The responder lasts only through the Using, so its handling of windows and messages
        ' covers just this test's steps.
        Using c As New cseResponder
            Dim frmExp As torrotia.frmExpedientes = fcnAbrirExpedientes()
            frmExp.tbenviarmail.PerformClick()
            ' Single fails if the button opened no mail window or more than one.
            Dim frm As torrotia.frmEnviarMail = Application.OpenForms.OfType(Of torrotia.frmEnviarMail).Single
            ' The sentence is 65 characters, ending in a space, so four copies give a
            ' 260-character paragraph with accented letters.
            Dim sParrafo As String = String.Concat(Enumerable.Repeat("El escrito se presenta en término y con copias para el traslado. ", 4))
            pdmEscribir(frm.edtDescripcion.richDocumento, sParrafo)
            Assert.Empty(c.Mensajes)
            ' The exact comparison, trailing space included, shows no typed character was dropped,
            ' doubled or reordered.
            Assert.Equal(sParrafo, frm.edtDescripcion.richDocumento.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CtaCte_LasCuotasDeLaFacturaSeRecalculanSinError()
        ' Fixed point-of-sale id. The Finally removes this row and every invoice type that names
        ' it.
        Const PUESTO As Integer = 9922
        fcnEscalar("INSERT INTO PUESTOS (ID_PUESTO, DESCRIPCION, INSCRIPTO_AFIP, ACTIVO) VALUES (@p0, @p1, 'S', 'S')", PUESTO, oMarca)
        ' The result is used as the invoice type's id. @p0 fills both DESCRIPCION and TITULO, and
        ' the last number issued starts at 0.
        Dim oIdFactura As Long = fcnEjecutar("INSERT INTO TIPOSCOMPROBANTES (DESCRIPCION, TITULO, ID_TIPO, ID_PUESTO, LETRA, COE_CAJA, COE_CTACTE, CAN_COPIAS, PLAZO_ANULACION, IMPRIME, NRO_ULTIMOEMITIDO, ACTIVO) " &
                                             "VALUES (@p0, @p0, 1, @p1, 'B', 1, 1, 1, 30, 'S', 0, 'S')", oMarca & " FACTURA B", PUESTO)
        ' The unit price is 1000. The concept is found later in the facturador's grid by this
        ' marked description.
        fcnEscalar("INSERT INTO CONCEPTOS (DESCRIPCION, IMP_UNITARIO, ID_TIPOALICUOTA, ACTIVO) VALUES (@p0, 1000, 5, 'S')", oMarca & " HONORARIOS")
        Dim oIdPersona As Long = fcnEjecutar("INSERT INTO PERSONAS (ES_CLIENTE, AUD_FEC_MODIF) VALUES ('S', NOW())")
        fcnEscalar("INSERT INTO DATOSPERSONALES (ID_PERSONA, NOMBRE, ID_PROVINCIA, ID_PAIS, ID_TIPODOCUMENTO, NRODOCUMENTO) VALUES (@p0, @p1, 1, 1, 80, '20111111112')", oIdPersona, oMarca & " CLIENTE")
        fcnEscalar("INSERT INTO DATOSLABORALES (ID_PERSONA, ID_TIPORESPONSABLE) VALUES (@p0, 1)", oIdPersona)
        ' This account's limit of 50000 is what the excess of 0,40 below is measured against.
        fcnEscalar("INSERT INTO CUENTASCORRIENTES (ID_PERSONA, IMP_LIMITE, POR_ADICIONAL, ACTIVO) VALUES (@p0, 50000, 0, 'S')", oIdPersona)
        Try
            Using c As New cseResponder
                ' Facturación › Facturador: the point of sale, the customer, the invoice type and a concept.
                Dim oMdi As torrotia.mdiPrincipal = fcnIniciarSesion()
                oMdi.btnFacturador.PerformClick()
                ' The point of sale is chosen by its id on the start window before the session
                ' starts.
                torrotia.My.MyProject.Forms.frmFacturadorInicio.boxPuestos.SelectedValue = PUESTO
                torrotia.My.MyProject.Forms.frmFacturadorInicio.btnIniciarSesion.PerformClick()
                Dim frm As torrotia.frmFacturador = torrotia.My.MyProject.Forms.frmFacturador
                ' The ids go in as Integer, because a boxed Long never equals a boxed Integer of
                ' the same number.
                frm.boxPersonas.SelectedValue = CInt(oIdPersona)
                frm.boxTiposComprobantes.SelectedValue = CInt(oIdFactura)
                ' Making the concept's DESCRIPCION cell current selects the row btnAgregar adds.
                ' Single fails if the mark matches no row or several.
                frm.dgBase.CurrentCell = frm.dgBase.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("DESCRIPCION").Value.ToString = oMarca & " HONORARIOS").Cells("DESCRIPCION")
                frm.btnAgregar.PerformClick()
                ' The concept's edit dialog is saved as it opens, with no changes.
                torrotia.My.MyProject.Forms.frmFacturadorConceptosEdicion.btnGuardar.PerformClick()

                ' Pagos › Cta. Cte.: the customer's account, the total in three instalments.
                frm.btnPagos.PerformClick()
                torrotia.My.MyProject.Forms.frmFacturadorPagos.btnCtasCtes.PerformClick()
                Dim frmCtaCte As torrotia.frmFacturadorCtasCtes = torrotia.My.MyProject.Forms.frmFacturadorCtasCtes
                ' The account search uses the mark, which is part of the customer's name.
                frmCtaCte.txtBuscar.oTextBox.Text = oMarca
                frmCtaCte.txtBuscar.oButton.PerformClick()
                frmCtaCte.numCuotas.Value = 3
                ' Pending messages run before the instalment grid is read.
                Application.DoEvents()

                Assert.Empty(c.Mensajes)
                Assert.Equal(3, frmCtaCte.dgCuotas.RowCount)
                Assert.Equal("Cuota", frmCtaCte.dgCuotas.Columns(0).HeaderText)

                ' A balance with cents that leaves the invoice 0,40 over the limit of 50000.
                fcnEscalar("INSERT INTO LIQUIDACIONES (ID_CUENTACORRIENTE, IMPORTE, IMP_SALDO) VALUES (@p0, @p1, @p1)", frmCtaCte.dgBase.CurrentRow.Cells("ID_CUENTACORRIENTE").Value, 50000.4D - frmCtaCte.numTotal.Value)
                frmCtaCte.btnGuardar.PerformClick()
                ' Single requires the limit warning to be the only message shown while saving.
                Assert.StartsWith("Se excedio el limite de la Cta. Cte. por el importe de: 0,40", c.Mensajes.Single)
            End Using
        Finally
            ' Cleanup runs even when an assertion fails. It deletes children before parents:
            ' liquidations through the account, then the account, the person's data rows and the
            ' person. The concept goes by its marked name, invoice types by point of sale, and the
            ' point of sale last.
            fcnEscalar("DELETE FROM LIQUIDACIONES WHERE ID_CUENTACORRIENTE IN (SELECT ID_CUENTACORRIENTE FROM CUENTASCORRIENTES WHERE ID_PERSONA = @p0)", oIdPersona)
            fcnEscalar("DELETE FROM CUENTASCORRIENTES WHERE ID_PERSONA = @p0", oIdPersona)
            fcnEscalar("DELETE FROM DATOSLABORALES WHERE ID_PERSONA = @p0", oIdPersona)
            fcnEscalar("DELETE FROM DATOSPERSONALES WHERE ID_PERSONA = @p0", oIdPersona)
            fcnEscalar("DELETE FROM PERSONAS WHERE ID_PERSONA = @p0", oIdPersona)
            fcnEscalar("DELETE FROM CONCEPTOS WHERE DESCRIPCION = @p0", oMarca & " HONORARIOS")
            fcnEscalar("DELETE FROM TIPOSCOMPROBANTES WHERE ID_PUESTO = @p0", PUESTO)
            fcnEscalar("DELETE FROM PUESTOS WHERE ID_PUESTO = @p0", PUESTO)
        End Try
    End Sub

    <Fact>
    Public Sub Actualizacion_LaListaSeCargaDeNuevoSinError()
        ' INSERT IGNORE leaves existing rows with id 1 untouched, so reruns do not fail on them.
        ' These rows are not deleted afterwards.
        fcnEscalar("INSERT IGNORE INTO GRUPOSPUBLICACIONES (ID_GRUPOPUBLICACION, DESCRIPCION) VALUES (1, 'LEGISLACION')")
        fcnEscalar("INSERT IGNORE INTO TIPOSPUBLICACIONES (ID_TIPOPUBLICACION, DESCRIPCION, ID_GRUPOPUBLICACION) VALUES (1, 'NORMAS', 1)")
        ' The update server (FTP row 1, 127.0.0.1:2121) offers a file of norms, which processing
        ' leaves pending.
        Dim sNombre As String = "01" & Format(Now, "yyyyMMddHHmmss") & ".zip"
        ' CreateDirectory returns the folder's info, and its full path is what the server is told
        ' to serve.
        Dim sCarpetaFtp As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, "ftp_" & oMarca)).FullName
        ' The file holds only the three letters "zip". The test checks its name in the list, not
        ' its contents.
        IO.File.WriteAllText(IO.Path.Combine(sCarpetaFtp, sNombre), "zip")
        Using oFtp As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p 2121 -d " & sCarpetaFtp) With {.UseShellExecute = False, .RedirectStandardError = True})
            Try
                ' Polls every 200 ms for up to 15 seconds. If the port never opens, the test goes
                ' on and the download step shows it.
                Dim dHasta As Date = Now.AddSeconds(15)
                Do Until fcnPuertoAbierto(2121) OrElse Now > dHasta
                    Threading.Thread.Sleep(200)
                Loop
                Using c As New cseResponder
                    ' Actualizar novedades: Descargar, Procesar, and Descargar loads the list again.
                    fcnIniciarSesion().btnActualizarNovedades.PerformClick()
                    Dim frm As torrotia.frmActualizacion = torrotia.My.MyProject.Forms.frmActualizacion
                    ' The order matters. The first download lists the file and processing runs on
                    ' it. The second download reloads the list, which must hold the file once, not
                    ' twice.
                    pdmPulsar(frm.btnDescargar, frm.bwDescargar)
                    pdmPulsar(frm.btnProcesar, frm.bwProcesar)
                    pdmPulsar(frm.btnDescargar, frm.bwDescargar)
                    Assert.Empty(c.Mensajes)
                    Assert.Equal(1, frm.dgBase.RowCount)
                    Assert.Equal(sNombre, frm.dgBase.Rows(0).Cells("ARCHIVO").Value.ToString)
                End Using
            Finally
                ' The server stops before its folder is deleted, recursively. The Using then
                ' disposes the Process object.
                oFtp.Kill()
                IO.Directory.Delete(sCarpetaFtp, True)
            End Try
        End Using
    End Sub

End Class
