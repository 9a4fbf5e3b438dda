Imports MySql.Data.MySqlClient

''' <summary>
''' Backup, updates, licence gating, the files screen, mail and the CSV import, driven through the
''' program's own screens (run under Xvfb with MONO_IOMAP=all against the iusdb of db/setup.sh, and
''' with stubs/cmd on the PATH for the backup). The FTP and SMTP servers are local ones that each
''' test starts itself: Debian's python3 with python3-pyftpdlib, and python3's smtpd module.
''' </summary>
Public Class SistemaTests
    Inherits PruebaPantallas

    Private Const PYTHON As String = "/usr/bin/python3"

    ''' <summary>
    ''' A local server process started for one test: it waits until the port answers and stops the
    ''' process on Dispose. Salida keeps what the server prints.
    ''' </summary>
    Private Class cseServidorLocal
        Implements IDisposable

        ''' <summary>
        ''' Handle to the python3 child; the constructor starts it and Dispose stops it, so each
        ''' test owns exactly one server for the span of its Using block.
        ''' </summary>
        Private ReadOnly oProceso As Process
        ''' <summary>
        ''' Filled from the process's output and error reader threads, so every access goes through
        ''' SyncLock on this builder.
        ''' </summary>
        Private ReadOnly oSalida As New Text.StringBuilder

        ''' <summary>
        ''' The whole argument string goes after the python3 path, which lets a test run a module
        ''' with -m or pass a script file followed by its own arguments.
        ''' </summary>
        Public Sub New(ByVal oArgumentos As String, ByVal oPuerto As Integer)
            oProceso = New Process
            oProceso.StartInfo.FileName = PYTHON
            oProceso.StartInfo.Arguments = oArgumentos
            oProceso.StartInfo.UseShellExecute = False
            oProceso.StartInfo.RedirectStandardOutput = True
            oProceso.StartInfo.RedirectStandardError = True
            AddHandler oProceso.OutputDataReceived, AddressOf pdmAgregarSalida
            AddHandler oProceso.ErrorDataReceived, AddressOf pdmAgregarSalida
            oProceso.Start()
            oProceso.BeginOutputReadLine()
            oProceso.BeginErrorReadLine()

            Dim dtLimite As Date = Now.AddSeconds(15)
            Do
                Try
                    ' Opening and at once closing a connection only probes whether the server is
                    ' listening yet; nothing is sent.
                    Using oCliente As New Net.Sockets.TcpClient("127.0.0.1", oPuerto)
                    End Using
                    Exit Do
                Catch ex As Net.Sockets.SocketException
                    ' Gives up once 15 seconds have passed or python3 has exited (for example, a
                    ' missing module or a port in use), and puts the captured output into the
                    ' message so the cause can be seen.
                    If Now > dtLimite OrElse oProceso.HasExited Then Throw New Exception("El servidor no responde: " & Salida, ex)
                    Threading.Thread.Sleep(200)
                End Try
            Loop
        End Sub

        ''' <summary>
        ''' Null Data marks the end of a stream and is skipped; each other line is appended as it
        ''' arrives.
        ''' </summary>
        Private Sub pdmAgregarSalida(ByVal sender As Object, ByVal e As DataReceivedEventArgs)
            SyncLock oSalida
                If e.Data IsNot Nothing Then oSalida.AppendLine(e.Data)
            End SyncLock
        End Sub

        ''' <summary>
        ''' Returns a snapshot of everything printed so far; tests poll it until the text they
        ''' expect appears.
        ''' </summary>
        Public ReadOnly Property Salida As String
            Get
                SyncLock oSalida
                    Return oSalida.ToString
                End SyncLock
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Kills the process only while it still runs, then waits up to five seconds so the
            ' port is freed before a later test starts a server on the same one.
            If Not oProceso.HasExited Then oProceso.Kill()
            oProceso.WaitForExit(5000)
            oProceso.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Answers every frmDialogo that opens while it runs with Aceptar (or Cancelar when that is the
    ''' only button) and keeps its message text.
    ''' </summary>
    Private Class cseResponderDialogos
        Implements IDisposable

        ''' <summary>
        ''' Messages are recorded in the order the dialogs were answered; tests assert on the whole
        ''' list, so a dialog that was not expected makes them fail.
        ''' </summary>
        Public ReadOnly Mensajes As New List(Of String)
        ''' <summary>
        ''' A Windows Forms timer ticks on the thread that created it, and only while that thread
        ''' processes messages, such as inside a dialog's own loop or during Application.DoEvents in
        ''' pdmEsperar.
        ''' </summary>
        Private WithEvents tmrDialogo As New Timer With {.Interval = 100}

        Public Sub New()
            tmrDialogo.Start()
        End Sub

        Private Sub tmrDialogo_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrDialogo.Tick
            ' Iterates over a copy, because clicking a button closes the form and changes
            ' OpenForms during the loop.
            For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList
                If TypeOf oForm Is torrotia.frmDialogo AndAlso oForm.Visible Then
                    Dim frm As torrotia.frmDialogo = CType(oForm, torrotia.frmDialogo)
                    Mensajes.Add(frm.txtMensaje.Text)
                    If frm.btnAceptar.Visible Then frm.btnAceptar.PerformClick() Else frm.btnCancelar.PerformClick()
                End If
            Next
        End Sub

        ''' <summary>
        ''' Stops the timer, so dialogs opened after the Using block are no longer answered.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            tmrDialogo.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' Polls the condition every 20 ms while pumping messages. On timeout it returns without error,
    ''' so the asserts that follow report the failure.
    ''' </summary>
    Private Shared Sub pdmEsperar(ByVal oCondicion As Func(Of Boolean), ByVal oSegundos As Integer)
        Dim dtLimite As Date = Now.AddSeconds(oSegundos)
        Do While Not oCondicion() AndAlso Now < dtLimite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Runs what is still queued when the loop ends, such as completion handlers posted by a
        ' worker that has just finished.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Backup_GeneraZipConRegistro_YSeRestauraDesdeLaLista()
        ' Nothing is prepared beside the program: the screen makes the folders it writes to.
        Dim iPaises As Long = CLng(fcnEscalar("SELECT COUNT(*) FROM PAISES"))
        ' mysqldump and mysql ahead on the PATH, which note their arguments and run the real ones:
        ' root's password must not be among them, where any user of the machine can list it.
        Dim sClientes As String = IO.Path.Combine(IO.Path.GetTempPath, "clientes_" & Format(Now, "yyyyMMddHHmmss"))
        IO.Directory.CreateDirectory(sClientes)
        For Each sCliente As String In {"mysqldump", "mysql"}
            ' Each wrapper adds one line with its arguments to the argumentos file, then removes
            ' the first PATH entry (this folder) with ${PATH#*:} before exec, so the real client
            ' is found and the wrapper does not call itself.
            IO.File.WriteAllText(IO.Path.Combine(sClientes, sCliente), "#!/bin/sh" & vbLf & "echo ""$*"" >> " & sClientes & "/argumentos" & vbLf & "PATH=${PATH#*:} exec " & sCliente & " ""$@""" & vbLf)
            ' The wrappers are run through their shebang line, so they need the execute bit.
            Process.Start("chmod", "+x " & IO.Path.Combine(sClientes, sCliente)).WaitForExit()
        Next
        Dim sPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Prepending puts the wrappers ahead of the real clients for processes the program starts
        ' from here on.
        Environment.SetEnvironmentVariable("PATH", sClientes & ":" & sPath)

        Using oDialogos As New cseResponderDialogos
            pdmClick(fcnIniciarSesion().btnBackup)
            Dim frm As torrotia.frmBackup = torrotia.My.MyProject.Forms.frmBackup
            frm.btnGuardar.PerformClick()
            ' The backup runs on bWorker; up to 120 seconds are allowed for the dump and the zip.
            pdmEsperar(Function() Not frm.bWorker.IsBusy, 120)
            ' An empty list means the backup showed no dialog at all, and in particular no error.
            Assert.Empty(oDialogos.Mensajes)

            ' The backup screen lists the new row, and its zip is beside the program.
            frm.txtBuscar.CodigoABuscar = "DESCRIPCION"
            ' Refills the grid through the screen's own search, so the new row comes from the same
            ' query the user would run.
            frm.txtBuscar.oTextBox.Text = "BACKUP MANUAL"
            frm.txtBuscar.oButton.PerformClick()
            ' The highest ID_BACKUP is the row this run just wrote; Single on the grid then fails
            ' if that path appears in no row, or in more than one.
            Dim sZip As String = CStr(fcnEscalar("SELECT PATH_ARCHIVO FROM BACKUP ORDER BY ID_BACKUP DESC LIMIT 1"))
            Dim oFila As DataGridViewRow = frm.dgBase.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("PATH_ARCHIVO").Value.ToString = sZip)
            ' The stored path is appended straight to VAR_PATH_BACKUP, so that folder path carries
            ' its trailing separator.
            Assert.True(IO.File.Exists(torrotia.VAR_PATH_BACKUP & sZip))

            ' A country added after the backup is gone once the listed backup is restored (double
            ' click on its row, confirmed).
            fcnEscalar("INSERT INTO PAISES (DESCRIPCION, ACTIVO) VALUES (@p0, 'S')", "PAIS DESPUES DEL BACKUP")
            frm.dgBase.CurrentCell = oFila.Cells("PATH_ARCHIVO")
            ' Raises the grid's protected OnDoubleClick, as declared on Control, so the screen's
            ' double-click handler runs on the current cell.
            pdmInvocar(frm.dgBase, GetType(Control), "OnDoubleClick", EventArgs.Empty)
            ' Exactly one dialog is expected: the confirmation question, which
            ' cseResponderDialogos answers with Aceptar.
            Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_PREGUNTA_MENSAJE}, oDialogos.Mensajes)
            ' The dump drops and recreates the database; pooled sessions would keep none selected.
            MySqlConnection.ClearAllPools()
            ' Equal to the baseline only if the restore brought the database back to the state it
            ' had at backup time.
            Assert.Equal(iPaises, CLng(fcnEscalar("SELECT COUNT(*) FROM PAISES")))
            Assert.Equal(0L, CLng(fcnEscalar("SELECT COUNT(*) FROM PAISES WHERE DESCRIPCION = @p0", "PAIS DESPUES DEL BACKUP")))
            IO.File.Delete(torrotia.VAR_PATH_BACKUP & sZip)
            ' The restore leaves a .SQL file with the zip's base name beside it; both are removed.
            IO.File.Delete(torrotia.VAR_PATH_BACKUP & IO.Path.GetFileNameWithoutExtension(sZip) & ".SQL")
        End Using
        ' PATH is restored before the recorded arguments are read, so later tests run the real
        ' clients.
        Environment.SetEnvironmentVariable("PATH", sPath)
        Dim sArgumentos() As String = IO.File.ReadAllLines(IO.Path.Combine(sClientes, "argumentos"))
        IO.Directory.Delete(sClientes, True)
        ' One line per wrapper call: two lines fit one dump for the backup and one mysql run for
        ' the restore.
        Assert.Equal(2, sArgumentos.Length)
        ' No recorded command line may contain the text DB_PASSWORD.
        Assert.DoesNotContain(sArgumentos, Function(a) a.Contains("DB_PASSWORD"))
    End Sub

    <Fact>
    Public Sub Actualizacion_ListaDescargaYAplicaFeriadosDelFtp()
        TestDb.Preparar()
        ' The update file: 03 (holidays) + publication date and time, a zip with one ID¦yyyyMMdd¦description
        ' line; published rows have ids below 500000.
        Dim iFeriado As Integer = 1 + CInt(Now.Ticks Mod 499999)
        Dim sNombre As String = "03" & Format(Now, "yyyyMMddHHmmss")
        Dim sCarpetaFtp As String = IO.Path.Combine(IO.Path.GetTempPath, "ftp_" & sNombre)
        IO.Directory.CreateDirectory(sCarpetaFtp)
        Dim sTexto As String = IO.Path.Combine(sCarpetaFtp, sNombre & ".txt")
        IO.File.WriteAllText(sTexto, iFeriado & "¦20301225¦FERIADO DE PRUEBA" & vbCrLf)
        Dim objArchivos As New NetComponentes.NetManejodeArchivos
        ' Writes sNombre.zip into the FTP folder next to the text file.
        objArchivos.fcnComprimir(New List(Of String) From {sTexto}, sCarpetaFtp, sNombre, True, False, False)
        ' A file beside it that is no update is passed over.
        IO.File.WriteAllText(IO.Path.Combine(sCarpetaFtp, "LEAME_ACTUALIZACIONES.txt"), "Archivos de actualización.")

        Using oFtp As New cseServidorLocal("-m pyftpdlib -i 127.0.0.1 -p 2121 -d " & sCarpetaFtp, 2121)
            Using oDialogos As New cseResponderDialogos
                Try
                    ' The main window's update button, after the login.
                    fcnIniciarSesion().btnActualizarNovedades.PerformClick()
                    Dim frm As torrotia.frmActualizacion = torrotia.My.MyProject.Forms.frmActualizacion
                    ' The workers leave the screen's controls to its own thread.
                    Control.CheckForIllegalCrossThreadCalls = True
                    frm.btnDescargar.PerformClick()
                    ' The listing row must already be there when the click returns, before the
                    ' download worker has finished.
                    Assert.Contains(frm.dgBase.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("ARCHIVO").Value.ToString = sNombre & ".zip")
                    pdmEsperar(Function() Not frm.bwDescargar.IsBusy, 60)
                    ' Procesar is enabled only after a successful download;
                    ' Actualizacion_UnaDescargaFallidaNoHabilitaProcesar checks the opposite case.
                    Assert.True(frm.btnProcesar.Enabled)

                    ' A second click while it runs does nothing.
                    frm.btnProcesar.PerformClick()
                    ' RunWorkerAsync throws while the worker is busy, so the screen must ignore
                    ' this second click without showing an error dialog.
                    frm.btnProcesar.PerformClick()
                    pdmEsperar(Function() Not frm.bwProcesar.IsBusy, 60)
                    Assert.Empty(oDialogos.Mensajes)

                    ' Exactly one PUBLICACIONES row: processing the file twice would give two.
                    Assert.Equal(1L, CLng(fcnEscalar("SELECT COUNT(*) FROM PUBLICACIONES WHERE ARCHIVO = @p0", sNombre & ".zip")))
                    Assert.Equal("FERIADO DE PRUEBA", CStr(fcnEscalar("SELECT DESCRIPCION FROM DIASFERIADOS WHERE ID_DIAFERIADO = @p0", iFeriado)))
                    ' Once processed, the zip is kept in the updates backup folder.
                    Assert.True(IO.File.Exists(torrotia.VAR_PATH_ACTUALIZACIONES_BACKUP & sNombre & ".zip"))
                Finally
                    Control.CheckForIllegalCrossThreadCalls = False
                    ' Cleanup runs whether the asserts passed or not: screens are closed first,
                    ' then the rows and the FTP folder are removed.
                    pdmCerrarTodo()
                    fcnEscalar("DELETE FROM DIASFERIADOS WHERE ID_DIAFERIADO = @p0", iFeriado)
                    fcnEscalar("DELETE FROM PUBLICACIONES WHERE ARCHIVO = @p0", sNombre & ".zip")
                    IO.Directory.Delete(sCarpetaFtp, True)
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Actualizacion_UnaDescargaCortadaSeBajaDeNuevo()
        TestDb.Preparar()
        Dim iFeriado As Integer = 1 + CInt(Now.Ticks Mod 499999)
        Dim sNombre As String = "03" & Format(Now, "yyyyMMddHHmmss")
        Dim sCarpetaFtp As String = IO.Path.Combine(IO.Path.GetTempPath, "ftp_" & sNombre)
        IO.Directory.CreateDirectory(sCarpetaFtp)
        Dim sTexto As String = IO.Path.Combine(sCarpetaFtp, sNombre & ".txt")
        IO.File.WriteAllText(sTexto, iFeriado & "¦20301225¦FERIADO DE PRUEBA" & vbCrLf)
        Dim objArchivos As New NetComponentes.NetManejodeArchivos
        objArchivos.fcnComprimir(New List(Of String) From {sTexto}, sCarpetaFtp, sNombre, True, False, False)
        ' The server breaks off the first transfer of each file after 10 bytes, as a dropped
        ' connection would; the next one sends it whole. Like most servers (not pyftpdlib's own), it
        ' answers SIZE in ASCII mode, which is how the screen asks.
        Dim sServidor As String = sCarpetaFtp & ".py"
        ' Cortado wraps a file: its first read returns 10 bytes, and each later read raises an I/O
        ' error, which ends the transfer. Archivos keeps a class-level set of names already
        ' opened, so only the first open of each name is wrapped. use_sendfile False makes the
        ' server read through the wrapper. ftp_SIZE switches to binary type before answering, so
        ' SIZE works after TYPE A. A zip of N bytes thus arrives first as 10 bytes, then as N on
        ' the next request.
        IO.File.WriteAllText(sServidor, String.Join(vbLf, {
            "import sys",
            "from pyftpdlib.authorizers import DummyAuthorizer",
            "from pyftpdlib.filesystems import AbstractedFS",
            "from pyftpdlib.handlers import FTPHandler",
            "from pyftpdlib.servers import FTPServer",
            "class Cortado:",
            "    def __init__(self, f): self.f, self.n = f, 0",
            "    def read(self, n):",
            "        self.n += 1",
            "        if self.n > 1: raise OSError(5, 'Input/output error')",
            "        return self.f.read(10)",
            "    def __getattr__(self, a): return getattr(self.f, a)",
            "class Archivos(AbstractedFS):",
            "    enviados = set()",
            "    def open(self, nombre, modo):",
            "        f = AbstractedFS.open(self, nombre, modo)",
            "        if nombre in Archivos.enviados: return f",
            "        Archivos.enviados.add(nombre)",
            "        return Cortado(f)",
            "class Servidor(FTPHandler):",
            "    def ftp_SIZE(self, path):",
            "        self._current_type = 'i'",
            "        return FTPHandler.ftp_SIZE(self, path)",
            "Servidor.authorizer = DummyAuthorizer()",
            "Servidor.authorizer.add_anonymous(sys.argv[1])",
            "Servidor.abstracted_fs, Servidor.use_sendfile = Archivos, False",
            "FTPServer(('127.0.0.1', 2121), Servidor).serve_forever()"}))

        ' The script path is python3's first argument, and the folder after it becomes
        ' sys.argv[1], the anonymous user's home.
        Using oFtp As New cseServidorLocal(sServidor & " " & sCarpetaFtp, 2121)
            Using oDialogos As New cseResponderDialogos
                Try
                    fcnIniciarSesion().btnActualizarNovedades.PerformClick()
                    Dim frm As torrotia.frmActualizacion = torrotia.My.MyProject.Forms.frmActualizacion
                    frm.btnDescargar.PerformClick()
                    pdmEsperar(Function() Not frm.bwDescargar.IsBusy, 60)
                    frm.btnProcesar.PerformClick()
                    pdmEsperar(Function() Not frm.bwProcesar.IsBusy, 60)
                    Assert.Empty(oDialogos.Mensajes)
                    ' The holiday can arrive only if the 10-byte partial zip was fetched again in
                    ' full before processing.
                    Assert.Equal("FERIADO DE PRUEBA", CStr(fcnEscalar("SELECT DESCRIPCION FROM DIASFERIADOS WHERE ID_DIAFERIADO = @p0", iFeriado)))
                Finally
                    pdmCerrarTodo()
                    fcnEscalar("DELETE FROM DIASFERIADOS WHERE ID_DIAFERIADO = @p0", iFeriado)
                    fcnEscalar("DELETE FROM PUBLICACIONES WHERE ARCHIVO = @p0", sNombre & ".zip")
                    IO.Directory.Delete(sCarpetaFtp, True)
                    ' The server script sits beside the folder, not in it, so it is deleted on its
                    ' own.
                    IO.File.Delete(sServidor)
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Actualizacion_UnaDescargaFallidaNoHabilitaProcesar()
        TestDb.Preparar()
        ' The server lists the update but cannot send it (a folder stands in for it).
        Dim sNombre As String = "03" & Format(Now, "yyyyMMddHHmmss") & ".zip"
        Dim sCarpetaFtp As String = IO.Path.Combine(IO.Path.GetTempPath, "ftp_" & sNombre)
        ' The listed entry is a directory with a .zip name, so it shows in the listing but a RETR
        ' on it fails.
        IO.Directory.CreateDirectory(IO.Path.Combine(sCarpetaFtp, sNombre))

        Using oFtp As New cseServidorLocal("-m pyftpdlib -i 127.0.0.1 -p 2121 -d " & sCarpetaFtp, 2121)
            Using oDialogos As New cseResponderDialogos
                Try
                    fcnIniciarSesion().btnActualizarNovedades.PerformClick()
                    Dim frm As torrotia.frmActualizacion = torrotia.My.MyProject.Forms.frmActualizacion
                    frm.btnDescargar.PerformClick()
                    ' Waits for the worker to end and for the error dialog to be answered, since
                    ' these can happen in either order.
                    pdmEsperar(Function() Not frm.bwDescargar.IsBusy AndAlso oDialogos.Mensajes.Count > 0, 60)
                    ' One message only: the screen reports the failed download once.
                    Assert.Single(oDialogos.Mensajes)
                    Assert.False(frm.btnProcesar.Enabled)
                    ' Descargar stays enabled so the user can try again, while Procesar stays off
                    ' with nothing to process.
                    Assert.True(frm.btnDescargar.Enabled)
                Finally
                    pdmCerrarTodo()
                    IO.Directory.Delete(sCarpetaFtp, True)
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Licencia_DeshabilitaLosBotonesQueNoEstanEnSusProcesos()
        ' Sets up the program's shared state by hand, as the login would, so the main window opens
        ' without the login screen.
        torrotia.tblTablasInternas.oConexionString = TestDb.ConnectionString
        torrotia.tblTablasInternas.oBaseDatosConectada = "iusdb"
        torrotia.tblTablasInternas.subConectarEnTablasInternas()
        torrotia.tblTablasInternas.oUsuarioConectado = "admin"
        torrotia.tblTablasInternas.oIdUsuarioConectado = 1
        torrotia.tblTablasInternas.subtblPropietario()
        Dim oTag As New torrotia.cseTagsLicencia
        oTag.TipoLicencia = "DEMO"
        oTag.Procesos.Add("btnBackup")
        oTag.Procesos.Add("btnArchivos")
        ' The licence lists one DEMO tag whose processes are these two button names.
        torrotia.tblTablasInternas.lstTagsLicencia = New List(Of torrotia.cseTagsLicencia) From {oTag}

        Using oDialogos As New cseResponderDialogos
            torrotia.mdlInicio.pdmIniciarSesion()
            Dim oMdi As torrotia.mdiPrincipal = torrotia.My.MyProject.Forms.mdiPrincipal
            Try
                ' Lets the main window finish loading, where the licence is applied to its
                ' buttons.
                Application.DoEvents()
                Assert.True(oMdi.btnBackup.Enabled)
                ' Buttons whose names are not among the licence's processes must be disabled.
                Assert.False(oMdi.btnPersonas.Enabled)
                Assert.False(oMdi.btnExpedientes.Enabled)
                Assert.False(oMdi.btnFacturacion.Enabled)
            Finally
                oMdi.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Archivos_ListaYEliminaUnPdfDelUsuario()
        TestDb.Preparar()
        ' Under MONO_IOMAP=all the backslash in this path is mapped to the platform separator.
        Dim sCarpeta As String = torrotia.VAR_PATH_DOCUMENTOS & "00000001\"
        IO.Directory.CreateDirectory(sCarpeta)
        Dim sNombre As String = "PRUEBA_" & Format(Now, "yyyyMMddHHmmss") & ".PDF"
        ' A minimal PDF header and end marker; the file name is timestamped so it matches only one
        ' grid row.
        IO.File.WriteAllText(sCarpeta & sNombre, "%PDF-1.4" & vbLf & "%%EOF" & vbLf)

        Dim frm As New torrotia.frmArchivos
        Using oDialogos As New cseResponderDialogos
            Try
                frm.Show()
                frm.txtBuscar.CodigoABuscar = "Descripcion"
                frm.txtBuscar.oTextBox.Text = "PRUEBA_"
                frm.txtBuscar.oButton.PerformClick()
                Dim oFila As DataGridViewRow = frm.dgBase.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("DESCRIPCION").Value.ToString = sNombre)

                ' The edit tab shows the file that "ver archivo" opens.
                frm.dgBase.ClearSelection()
                ' The current cell and the selection are both set, so the edit tab loads this row
                ' when it is shown.
                frm.dgBase.CurrentCell = oFila.Cells("DESCRIPCION")
                oFila.Selected = True
                frm.tabResultado.SelectedTab = frm.tbEdicion
                Assert.Equal(sNombre, frm.txtDescripcion.Text)

                frm.tabResultado.SelectedTab = frm.tbResultado
                ' Switching tabs can change the selection, so the row is selected again before
                ' deleting.
                oFila.Selected = True
                frm.btnEliminar.PerformClick()
                ' The single dialog is the delete confirmation, answered with Aceptar.
                Assert.Single(oDialogos.Mensajes)
                Assert.False(IO.File.Exists(sCarpeta & sNombre))
                Assert.DoesNotContain(frm.dgBase.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("DESCRIPCION").Value.ToString = sNombre)
            Finally
                frm.Close()
                ' Removes the file if the delete did not, so a failed run leaves nothing behind.
                If IO.File.Exists(sCarpeta & sNombre) Then IO.File.Delete(sCarpeta & sNombre)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EnviarMail_LlegaConAdjuntoAlServidorSmtp()
        TestDb.Preparar()
        Dim sAdjunto As String = IO.Path.Combine(IO.Path.GetTempPath, "adjunto_" & Format(Now, "yyyyMMddHHmmss") & ".txt")
        IO.File.WriteAllText(sAdjunto, "contenido del adjunto")

        ' The screen offers the user's own accounts (ids above 500000, as the table numbers them); this
        ' one copies the SMTP settings of account 1, the local server, with no password.
        Dim iCuenta As Integer = CInt(fcnEjecutar("INSERT INTO CORREOSCUENTAS (DESCRIPCION, DIRECCION, FIRMA, ID_USUARIO, PUERTO, SMTP, SSL_ACTIVO, USUARIO, ACTIVO) " &
                 "SELECT @p0, DIRECCION, FIRMA, 1, PUERTO, SMTP, SSL_ACTIVO, USUARIO, ACTIVO FROM CORREOSCUENTAS WHERE ID_CORREOCUENTA = 1", "CUENTA DE PRUEBA"))

        ' -u keeps python's output unbuffered so Salida sees it at once; DebuggingServer prints
        ' each message it receives instead of delivering it.
        Using oSmtp As New cseServidorLocal("-u -m smtpd -n -c DebuggingServer 127.0.0.1:2525", 2525)
            Using oDialogos As New cseResponderDialogos
                Dim frm As torrotia.frmEnviarMail = torrotia.My.MyProject.Forms.frmEnviarMail
                Try
                    frm.Show()
                    ' Chooses the sending account by the id just inserted.
                    frm.boxMailDe.SelectedValue = iCuenta
                    ' The "Otros" picker adds the recipient.
                    frm.btnOtros.PerformClick()
                    Dim frmOtros As torrotia.frmEnviarMailOtros = torrotia.My.MyProject.Forms.frmEnviarMailOtros
                    frmOtros.txtMail.Text = "destino@prueba.local"
                    frmOtros.btnGuardar.PerformClick()
                    ' The picker's Guardar must leave exactly this one address in Para.
                    Assert.Equal(New String() {"destino@prueba.local"}, frm.lstPara.Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray)

                    frm.txtMailAsunto.Text = "Prueba de envio"
                    ' The attachment path goes straight into the list, skipping the file dialog.
                    frm.lstAdjuntos.Items.Add(sAdjunto)
                    frm.btnEnviar.PerformClick()
                    Assert.Empty(oDialogos.Mensajes)
                    ' The status text is set once sending succeeds without an error dialog.
                    Assert.Equal("Mail enviado..!", frm.tsEstado.Text)

                    ' The server prints asynchronously; the attachment's file name shows in the
                    ' MIME headers of the printed message.
                    pdmEsperar(Function() oSmtp.Salida.Contains(IO.Path.GetFileName(sAdjunto)), 10)
                    Assert.Contains("Subject: Prueba de envio", oSmtp.Salida)
                    Assert.Contains(IO.Path.GetFileName(sAdjunto), oSmtp.Salida)
                    Assert.Contains("destino@prueba.local", oSmtp.Salida)
                Finally
                    frm.Close()
                    IO.File.Delete(sAdjunto)
                    ' The test account is removed even when an assert fails.
                    fcnEscalar("DELETE FROM CORREOSCUENTAS WHERE ID_CORREOCUENTA = @p0", iCuenta)
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Contacto_EnviaLaConsultaAlSoporte()
        TestDb.Preparar()
        Using oSmtp As New cseServidorLocal("-u -m smtpd -n -c DebuggingServer 127.0.0.1:2525", 2525)
            Using oDialogos As New cseResponderDialogos
                Dim frm As New torrotia.frmContacto
                Try
                    frm.Show()
                    ' Picks the first consultation type; the send needs one chosen.
                    frm.boxTipo.SelectedIndex = 0
                    frm.txtAsunto.Text = "Consulta de prueba"
                    frm.txtDescripcion.Text = "Texto de la consulta"
                    frm.btnEnviar.PerformClick()
                    Assert.Empty(oDialogos.Mensajes)
                    ' The form closes once the mail has gone to the address of account 1.
                    Assert.True(frm.IsDisposed)

                    pdmEsperar(Function() oSmtp.Salida.Contains("Consulta de prueba"), 10)
                    Assert.Contains("Consulta de prueba", oSmtp.Salida)
                    ' The printed message must contain the text ASISTENTE.
                    Assert.Contains("ASISTENTE", oSmtp.Salida)
                Finally
                    If Not frm.IsDisposed Then frm.Close()
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MailDeError_ConParametro2EnS_EnviaLaIncidenciaDeNetLog()
        TestDb.Preparar()
        ' The incident package is written under the log folder, which may not exist in a fresh
        ' setup.
        IO.Directory.CreateDirectory(torrotia.VAR_PATH_LOG)
        ' What mdiPrincipal sets when PARAMETROSGENERALES 2 is S.
        Dim sAnterior As String = torrotia.tblTablasInternas.oEnviarMailExcepcion
        ' The previous value is kept and restored in Finally, so this does not leak into other
        ' tests.
        torrotia.tblTablasInternas.oEnviarMailExcepcion = "S"

        Using oSmtp As New cseServidorLocal("-u -m smtpd -n -c DebuggingServer 127.0.0.1:2525", 2525)
            Using oDialogos As New cseResponderDialogos
                Try
                    ' The error dialog; Aceptar with "Enviar información" checked mails NetLog's
                    ' incident package (screenshot and XML in a zip).
                    torrotia.My.MyProject.Forms.frmDialogo.Mostrar("Error", "Error", New Exception("Error de prueba"))
                    ' The dialog shows the exception's message; answering it with Aceptar triggers
                    ' the send.
                    Assert.Equal(New String() {"Error de prueba"}, oDialogos.Mensajes)
                    ' The send records the zip path in oPathArchivoZip; its file name is what the
                    ' server output must contain.
                    Dim sZip As String = IO.Path.GetFileName(torrotia.tblTablasInternas.oPathArchivoZip)
                    Assert.EndsWith(".zip", sZip)

                    pdmEsperar(Function() oSmtp.Salida.Contains(sZip), 15)
                    Assert.Contains(sZip, oSmtp.Salida)
                    Assert.Contains("ASISTENTE", oSmtp.Salida)
                Finally
                    torrotia.tblTablasInternas.oEnviarMailExcepcion = sAnterior
                End Try
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NetInOut_ImportaUnCsvSegunSuGuion()
        Dim sCarpeta As String = IO.Path.Combine(IO.Path.GetTempPath, "inout_" & Format(Now, "yyyyMMddHHmmss"))
        IO.Directory.CreateDirectory(sCarpeta)
        Dim sCsv As String = IO.Path.Combine(sCarpeta, "paises.csv")
        ' Two lines, semicolon-separated: field 0 holds ACTIVO and field 1 the description.
        IO.File.WriteAllText(sCsv, "S;PAIS CSV UNO" & vbLf & "N;PAIS CSV DOS" & vbLf)
        Dim sGuion As String = IO.Path.Combine(sCarpeta, "paises.xml")
        ' The script opens a CSV, splits lines on ';', maps position 0 to activo and position 1 to
        ' descripcion in inserts on PAISES, then closes.
        IO.File.WriteAllText(sGuion,
            "<Interfaz>" & vbLf &
            "  <Comando ID=""INS"" TIPO=""ABRIR"" EXTENSION=""CSV"" />" & vbLf &
            "  <Comando ID=""LPS"" SEPARADOR="";"" TIPO=""ARCHIVO"" />" & vbLf &
            "  <Comando ID=""SQL"" TIPO=""INSERT"" TABLA=""PAISES"" POSICION=""0"" FIELDNAME=""activo"" />" & vbLf &
            "  <Comando ID=""SQL"" TIPO=""INSERT"" TABLA=""PAISES"" POSICION=""1"" FIELDNAME=""descripcion"" />" & vbLf &
            "  <Comando ID=""INS"" TIPO=""CERRAR"" />" & vbLf &
            "</Interfaz>")

        Try
            Dim objInOut As New NetComponentes.NetInOut
            objInOut.TipoProceso = NetComponentes.NetInOut.Identificador.Importacion
            objInOut.pdmActivar()
            ' Reads the script and the CSV and runs the inserts against the test database through
            ' the MySQL adapter.
            objInOut.pdmProcesarXML(sGuion, sCsv, TestDb.ConnectionString, NetComponentes.NetBDAdaptador.Identificador.TipoMySql)

            Assert.Equal("S", CStr(fcnEscalar("SELECT ACTIVO FROM PAISES WHERE DESCRIPCION = @p0", "PAIS CSV UNO")))
            ' Each row keeps the ACTIVO of its own line, so the columns were mapped by position
            ' and not swapped.
            Assert.Equal("N", CStr(fcnEscalar("SELECT ACTIVO FROM PAISES WHERE DESCRIPCION = @p0", "PAIS CSV DOS")))
        Finally
            ' LIKE with the common prefix removes both imported countries in one statement.
            fcnEscalar("DELETE FROM PAISES WHERE DESCRIPCION LIKE @p0", "PAIS CSV %")
            IO.Directory.Delete(sCarpeta, True)
        End Try
    End Sub

End Class
