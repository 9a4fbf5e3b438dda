Option Compare Text
Option Explicit On


Imports System.Net
Imports System.IO
''' <summary>
''' Form that lists update packages on an FTP server, downloads the new ones on the bwDescargar
''' worker and then processes them on the bwProcesar worker. The table dtArchivosOrdenados is shared
''' by both workers and the grid. Each row's estado column tracks progress: 1 listed, 2 downloaded,
''' 3 download failed, 4 processed. A second part searches the publications already recorded in the
''' database.
''' </summary>
Public Class frmActualizacion
    Inherits torrotia.frmVALVONIABase

#Region "Declaraciones"
    Dim objFTP As New cseFtp 'Clase del FTP
    Dim objActualizacion As New cseActualizacion
    Dim objFunciones As New NetComponentes.NetFunciones
    Dim objLog As New NetComponentes.NetLog
    Dim objArchivos As New NetComponentes.NetManejodeArchivos
    Dim objParametros As New cseParametros
    ''' <summary>
    ''' Copy of the files to download, sorted by publication date ascending. Both workers walk it in
    ''' that order, and the grid is bound to it, so estado changes go through pdmMarcarEstado.
    ''' </summary>
    Dim dtArchivosOrdenados As New DataTable
    Dim dtTiposPublicaciones As New DataTable
    Dim dtDatosFTP As New DataTable
    ''' <summary>
    ''' Filled once in Load from the first FTP settings row, and oClave holds the decrypted
    ''' password. oDireccionURL is used as a plain prefix: each file name is appended to it with no
    ''' separator added. The same user and password are given to every FTP request and to the
    ''' fallback download.
    ''' </summary>
    Dim oDireccionURL, oUsuario, oClave As String 'Recupera los datos para bajar los archivos de internet.
    Dim oRowFTP As DataRow
    Dim NetBDStr As NetComponentes.NetBDStr
    Dim NetBDAdaptador As New NetComponentes.NetBDAdaptador 'Class NetBDAdaptador.
    ''' <summary>
    ''' Source URL and local target of the file being downloaded. bwDescargar_DoWork sets them for
    ''' each row before calling pdmEjecutar with them.
    ''' </summary>
    Dim oDirecionArchivoOrigen, oDireccionArchivoDestino As String
#End Region

    Private Sub frmActualizacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.btnDescargar.Image = Me.ImageList.Images(17)
        Me.btnArchivos.Image = Me.ImageList.Images(19)
        Me.btnProcesar.Image = Me.ImageList.Images(18)


        ' A failed network check only disables downloading; the FTP settings are still read below.
        If objFunciones.fcnVerificarConexionRed = True Then
            Me.Text = "Actualizar /  Red: Conexión satisfactoria."
        Else
            Me.Text = "Actualizar /  Red: No se pudo conectar."
            Me.btnDescargar.Enabled = False
        End If

        ' Only the first row of the FTP settings is used. With no rows, downloading is disabled
        ' and the address and credential fields stay Nothing.
        If objFTP.fcnDatosFTP(1).Rows.Count > 0 Then
            oRowFTP = objFTP.fcnDatosFTP(1).Rows(0)
            oDireccionURL = oRowFTP("direccion").ToString()
            oUsuario = oRowFTP("usuario").ToString
            oClave = NetEncryptador.DesEncriptarCadena(oRowFTP("clave").ToString)
        Else
            Me.Text = "Actualizar /  ERROR - NO SE PUEDEN RECUPERAR DATOS DEL FTP - ERROR"
            Me.btnDescargar.Enabled = False
        End If

        ' Turned off so that controls touched from the background workers, such as pBar1 passed
        ' into the processing calls, don't raise the cross-thread check. Label updates from the
        ' workers still go through Invoke.
        CheckForIllegalCrossThreadCalls = False
    End Sub

    ''' <summary>
    ''' Builds the list of files to fetch. A file is kept when its name is not yet in the
    ''' publications table, starts with two digits naming a known publication type and is a valid
    ''' file name. The list is then sorted and handed to bwDescargar. Any exception, including a
    ''' null listing, is logged and shown, and no download starts.
    ''' </summary>
    Private Sub btnDescargar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDescargar.Click


        Dim _dtArchivosFTP As New DataTable
        Dim dr As DataRow
        Dim _tipo As DataRow
        Dim oLista As New List(Of String)
        Me.Text = "Actualizar /  [ Bajando archivos.. ]"

        objLog.fcnMostrarEstado(Me.listEstado, "Listando archivos.", False, NetComponentes.NetLog.Identificador.ICONO_SISTEMA, torrotia.VAR_PATH_LOG, Nothing)
        Try
            ' Publications already recorded, matched by ARCHIVO, so files processed in an earlier
            ' run are skipped.
            _dtArchivosFTP = objActualizacion.fcnBuscarPublicaciones
            dtTiposPublicaciones = objActualizacion.fcnBuscarTiposPublicaciones
            ' Both dataset tables are emptied so that pressing the button again starts from a
            ' fresh list.
            Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").Clear()
            Me.dsFormActualizacion.Tables("tipospublicaciones_bsq").Clear()

            ' Nothing here means the server could not be reached; that case is turned into an
            ' exception for the Catch below.
            oLista = objFTP.fcnListarArchivosFTP(1)
            If oLista IsNot Nothing Then
                For Each Archivo As String In oLista
                    If _dtArchivosFTP.Select("ARCHIVO = '" & Archivo & "'").Count > 0 Then
                        'Existe el archivo; no se hace nada.
                    Else
                        If Archivo <> "" Then
                            ' The first two characters are the type id: a name starting "04" gives
                            ' CInt 4, which must match a row of the types table. AndAlso means
                            ' CInt is reached only after the Like test has proved both characters
                            ' are digits. Names with invalid characters or an unknown type are
                            ' only logged and skipped.
                            If fcnEsNombreArchivo(Archivo) AndAlso Archivo Like "##*" AndAlso dtTiposPublicaciones.Select("ID_TIPOPUBLICACION = " & CInt(Mid(Archivo, 1, 2))).Count > 0 Then
                                _tipo = dtTiposPublicaciones.Select("ID_TIPOPUBLICACION = " & CInt(Mid(Archivo, 1, 2))).First
                                dr = Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").NewRow()
                                dr("archivo") = Archivo
                                dr("id_tipopublicacion") = _tipo("id_tipopublicacion")
                                dr("tipopublicacion") = _tipo("descripcion")

                                dr("id_grupopublicacion") = _tipo("id_grupopublicacion")
                                dr("archivoxml") = _tipo("archivoxml")
                                dr("grupo") = _tipo("grupo")
                                ' Estado 1 marks a listed file that is not downloaded yet;
                                ' dgBase_CellFormatting draws its icon from this value.
                                dr("estado") = 1
                                'Fecha
                                Dim oFecha As String = Mid(Archivo, 3, 4) & "/" & Mid(Archivo, 7, 2) & "/" & Mid(Archivo, 9, 2) & " " & Mid(Archivo, 11, 2) & ":" & Mid(Archivo, 13, 2) & ":" & Mid(Archivo, 15, 2)
                                ' The characters after the type id are read as a timestamp:
                                ' positions 3-6 year, 7-8 month, 9-10 day, 11-12 hour, 13-14
                                ' minute, 15-16 second. If the result is not a date, CDate throws,
                                ' which ends the whole listing in the Catch.
                                dr("fecha_publicacion") = CDate(oFecha)
                                Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").Rows.Add(dr)
                                Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").AcceptChanges()
                            Else
                                objLog.fcnMostrarEstado(Me.listEstado, "Error recuperando información del archivo. " & Archivo, False, NetComponentes.NetLog.Identificador.ICONO_ERROR, torrotia.VAR_PATH_LOG, Nothing)
                            End If
                        End If
                    End If
                Next
            Else
                Throw New System.Exception("No se pudo conectar con el servidor para actualización.")
            End If

            If Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").Rows.Count > 0 Then

                Me.lblCantArchivosabajar.Text = Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").Rows.Count.ToString
                ' Sorting the default view and copying it with ToTable puts the oldest publication
                ' first, and download and processing both follow that order. The grid is bound to
                ' this copy, not to the dataset table.
                Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").DefaultView.Sort = "fecha_publicacion asc"
                Me.dtArchivosOrdenados = Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").DefaultView.ToTable()
                Me.dgBase.DataSource = Me.dtArchivosOrdenados

                objActualizacion.pdmColumanasdgBase(Me.dgBase)
                ' bwDescargar_DoWork runs on a worker thread; its completion handler decides
                ' whether processing is enabled.
                Me.bwDescargar.RunWorkerAsync()
            Else

                Me.dsFormActualizacion.Tables("archivosaprocesar_bsq").Clear()
                Me.dtArchivosOrdenados.Clear()
                Me.Text = "Actualizar /  [ No se hay archivos para procesar.. ]"

                objLog.fcnMostrarEstado(Me.listEstado, "No hay archivos para procesar.", False, NetComponentes.NetLog.Identificador.ICONO_SISTEMA, torrotia.VAR_PATH_LOG, Nothing)
            End If

        Catch oEx As Exception
            objLog.fcnMostrarEstado(Me.listEstado, oEx.Message, False, NetComponentes.NetLog.Identificador.ICONO_ERROR, torrotia.VAR_PATH_LOG, Nothing)
            frmDialogo.Mostrar("Error", "Error", oEx)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads each row of dtArchivosOrdenados, in order, into the updates folder. pdmEjecutar is
    ''' tried first. When it returns False and no local file exists,
    ''' My.Computer.Network.DownloadFile fetches the same URL with the same credentials. An
    ''' exception marks the current file with estado 3, is logged on the form thread and is
    ''' rethrown, so RunWorkerCompleted sees it in e.Error. Files after it are not attempted.
    ''' </summary>
    Private Sub bwDescargar_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwDescargar.DoWork
        Dim _nombrearchivo As String = Nothing
        Dim row As DataRow
        Try
            objArchivos.fcnCrearCarpeta(VAR_PATH_ACTUALIZACIONES_ARCHIVOS)
            ' Processing moves each package into the updates' backup folder once unpacked; a fresh install has none.
            objArchivos.fcnCrearCarpeta(VAR_PATH_ACTUALIZACIONES_BACKUP)
            For Each row In Me.dtArchivosOrdenados.Rows
                _nombrearchivo = row("archivo").ToString
                oDirecionArchivoOrigen = oDireccionURL & row("archivo").ToString
                oDireccionArchivoDestino = VAR_PATH_ACTUALIZACIONES_ARCHIVOS & row("archivo").ToString

                ' A cancelled transfer also returns False here, after pdmEjecutar has deleted its
                ' partial file, so the existence check below finds no file.
                If pdmEjecutar(oDirecionArchivoOrigen, oDireccionArchivoDestino) = False Then
                    If objArchivos.fcnVerificarSiExisteArchivo(oDireccionArchivoDestino) = False Then
                        My.Computer.Network.DownloadFile(oDirecionArchivoOrigen, oDireccionArchivoDestino, oUsuario, oClave)
                    End If
                End If

                ' Estado 2 is set once this step ends without an exception, whichever of the two
                ' paths fetched the file.
                pdmMarcarEstado(row, 2)
            Next
        Catch oEx As Exception
            Dim oRowAux As DataRow

            ' _nombrearchivo still names the row being handled when the exception was raised, so
            ' that row is the one marked 3.
            oRowAux = Me.dtArchivosOrdenados.Select("archivo = '" & _nombrearchivo & "'").First
            pdmMarcarEstado(oRowAux, 3)

            Invoke(New MethodInvoker(Sub() objLog.fcnMostrarEstado(Me.listEstado, oEx.Message, False, NetComponentes.NetLog.Identificador.ICONO_ERROR, torrotia.VAR_PATH_LOG, Nothing)))
            ' The new exception carries the full original text, stack trace included, into
            ' e.Error.
            Throw New System.Exception(oEx.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the state of a row of the file list. The grid is bound to that table, so the change is
    ''' made on the form's thread; changed from the download and processing workers it raced the
    ''' grid's painting.
    ''' </summary>
    Private Sub pdmMarcarEstado(ByVal oRow As DataRow, ByVal oEstado As Integer)
        Invoke(New MethodInvoker(Sub()
                                     oRow("estado") = oEstado
                                     Me.dtArchivosOrdenados.AcceptChanges()
                                 End Sub))
    End Sub

#Region "Bajando"

    ''' <summary>
    ''' Downloads one file over FTP with its own request and streams it to disk in 2048-byte reads,
    ''' reporting progress through ChangeTexts. The size comes from a separate request in
    ''' fcnTamanoArchivoFTP. Returns True only when the stream ends normally. A failed request, a
    ''' cancellation or a broken transfer all return False, and only the first two call
    ''' DownloadComplete(True).
    ''' </summary>
    Protected Friend Function pdmEjecutar(ByVal oOrigen As String, ByVal oDestino As String) As Boolean
        Dim request As FtpWebRequest
        Dim response As FtpWebResponse = Nothing

        Try
            request = DirectCast(WebRequest.Create(oOrigen), FtpWebRequest)
            request.Credentials = New NetworkCredential(oUsuario, oClave)

            ' KeepAlive False closes the control connection after the request. Binary mode keeps
            ' the package bytes unchanged, and passive mode has the client open the data
            ' connection.
            request.KeepAlive = False
            request.UseBinary = True
            request.UsePassive = True
            request.Method = WebRequestMethods.Ftp.DownloadFile
            response = DirectCast(request.GetResponse(), FtpWebResponse)

        Catch ex As Exception
            Invoke(New MethodInvoker(Sub() objLog.fcnMostrarEstado(Me.listEstado, ex.ToString, False, NetComponentes.NetLog.Identificador.ICONO_ERROR, torrotia.VAR_PATH_LOG, Nothing)))

            Dim d As New DownloadCompleteSafe(AddressOf DownloadComplete)
            Invoke(d, True)
            If response IsNot Nothing Then response.Close()
            Return False
        End Try

        Dim writeStream As FileStream = Nothing
        Try
            Dim totalLength As Int64 = fcnTamanoArchivoFTP(oOrigen, oUsuario, oClave)

            Dim etTextRemote As New ChangeTextsSafe(AddressOf ChangeTexts)
            ' Shows the size and both paths with zero progress before the first read.
            Invoke(etTextRemote, totalLength, 0, 0, 0, oOrigen, oDestino)

            writeStream = New FileStream(oDestino, FileMode.Create)
            Dim timer As New Stopwatch 'Use to calculate download speed.
            Dim averageSpeed As Double = -1
            Dim dataLength As Integer
            Dim actualDataLength As Integer = 0
            Dim percent As Short = -1


            Dim cantidadTiempo As Integer = 0 'Used for averageSpeed;


            ' Cancellation of bwDescargar is checked before each read, so a transfer stops between
            ' chunks.
            While Not bwDescargar.CancellationPending
                timer.Start()


                ' A new 2 KB buffer is allocated for every read. Read may return fewer than 2048
                ' bytes, so only dataLength bytes are written.
                Dim byteBuffer(2047) As Byte

                dataLength = response.GetResponseStream().Read(byteBuffer, 0, byteBuffer.Length)
                actualDataLength += dataLength


                ' Progress is bytes read so far times 100 over the size reported by the server:
                ' 1024 of 4096 bytes gives 25. Reading ends when Read returns 0, after one last
                ' progress report.
                percent = CShort(Convert.ToInt64(actualDataLength) * 100 / totalLength) 'Calculates progress percentage.

                'Informs the user about the progress as long as the file is being downloaded 
                Invoke(etTextRemote, totalLength, actualDataLength, percent, averageSpeed, oOrigen, oDestino)

                'Finishes cycle
                If dataLength = 0 Then
                    Exit While
                End If

                'Writing the file in the hard drive
                writeStream.Write(byteBuffer, 0, dataLength)

                timer.Stop()

                cantidadTiempo += 1

                If cantidadTiempo >= 5 Then
                    ' Every five reads, the stopwatch time (it runs only inside each loop pass) is
                    ' turned into a speed by dividing a fixed 20 * 1024 bytes by its seconds. For
                    ' example, 500 ms gives 40960 bytes/s, which ChangeTexts shows as 40 KB./s.
                    ' Until then averageSpeed stays -1 and the label shows it is still
                    ' calculating.
                    averageSpeed = 20 * 1024 / (timer.ElapsedMilliseconds / 1000)
                    timer.Reset()
                    cantidadTiempo = 0
                End If
            End While

            response.GetResponseStream().Close()
            writeStream.Close()

            ' Deleting the partial file keeps the existence check in bwDescargar_DoWork from
            ' taking it for a complete one.
            If bwDescargar.CancellationPending Then
                System.IO.File.Delete(oDestino)
                Dim d As New DownloadCompleteSafe(AddressOf DownloadComplete)
                Invoke(d, True)
                Return False
            End If

            Dim d2 As New DownloadCompleteSafe(AddressOf DownloadComplete)
            Invoke(d2, False)
            Return True
        Catch ex As Exception
            ' A transfer broken midway leaves no partial file, so the caller downloads it again, and
            ' its connection is released for that download.
            If writeStream IsNot Nothing Then
                writeStream.Close()
                File.Delete(oDestino)
            End If
            response.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs on the form thread through Invoke. Resets the progress labels and bar and adds one to
    ''' the downloaded count, which needs lblCantArchivosBajados to hold an integer. A cancelled or
    ''' refused request is counted as well.
    ''' </summary>
    Public Sub DownloadComplete(ByVal cancelled As Boolean)
        If cancelled Then
            lblArchivo.Text = "Cancelado "
            objLog.fcnMostrarEstado(Me.listEstado, "cancelado", False, NetComponentes.NetLog.Identificador.ICONO_ERROR, torrotia.VAR_PATH_LOG, Nothing)
        Else
            lblArchivo.Text = "Bajo correctamente "
        End If

        pBar1.Value = 0
        lblDireccionBajando.Text = "Bajando: "
        lblGuardandoEn.Text = "Guardando en: "
        lblTamano.Text = "Tamaño archivo: "
        lblVelocidad.Text = "Velocidad: "
        lblArchivo.Text = ""
        lblCantArchivosBajados.Text = CStr(CInt(Me.lblCantArchivosBajados.Text) + 1)

    End Sub

    ''' <summary>
    ''' Runs on the form thread through Invoke. length and position are bytes shown in KB rounded to
    ''' two places, so 3072 bytes shows as 3 KB. A speed of -1 means no measurement yet.
    ''' </summary>
    Public Sub ChangeTexts(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Double, ByVal URLDireccion As String, ByVal CarpetaBajarArchivo As String)
        lblTamano.Text = "Tamaño archivo: " & Math.Round(length / 1024, 2) & " KB."
        lblDireccionBajando.Text = "Bajando de : " & URLDireccion
        lblGuardandoEn.Text = "Guardando en : " & CarpetaBajarArchivo
        lblArchivo.Text = "Bajando : " & Math.Round(position / 1024, 2) & " KB. de " & Math.Round(length / 1024, 2) & "KB. (" & pBar1.Value & "%)"

        If speed = -1 Then
            lblVelocidad.Text = "Calculando velocidad "
        Else
            lblVelocidad.Text = "Velocidad: " & Math.Round(speed / 1024, 2) & " KB./s"
        End If

        pBar1.Value = percent
    End Sub

    ''' <summary>
    ''' Asks the server for the file size with a GetFileSize request on its own connection and
    ''' returns ContentLength. Any failure is rethrown as a new exception holding the original text,
    ''' and pdmEjecutar's second Catch turns it into a False result.
    ''' </summary>
    Public Function fcnTamanoArchivoFTP(ByVal URLDireccion As String, ByVal URLUsuario As String, ByVal URLClave As String) As Long
        Dim TamanoArchivo As Long = 0
        Dim response As FtpWebResponse = Nothing
        Dim Archivo As FtpWebRequest = Nothing

        Try

            Dim reqFTP As FtpWebRequest = DirectCast(FtpWebRequest.Create(URLDireccion), FtpWebRequest)

            Archivo = DirectCast(WebRequest.Create(URLDireccion), FtpWebRequest)
            Archivo.Credentials = New NetworkCredential(URLUsuario, URLClave)
            Archivo.KeepAlive = False
            Archivo.UseBinary = True
            Archivo.UsePassive = True
            Archivo.Method = WebRequestMethods.Ftp.GetFileSize
            response = DirectCast(Archivo.GetResponse(), FtpWebResponse)
            TamanoArchivo = response.ContentLength 'length es el tamaño total del archivo
            response.Close()

            Return TamanoArchivo
        Catch ex As Exception
            If response IsNot Nothing Then response.Close()
            Throw New System.Exception(ex.ToString)
        End Try
    End Function


#End Region

#Region "Bases"
    ''' <summary>
    ''' Draws the status icon in the imagen column from the ESTADO cell of the same row. Values 1 to
    ''' 4 each map to their own image from fcnImagenGrilla; any other value leaves the cell
    ''' unchanged.
    ''' </summary>
    Private Sub dgBase_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgBase.CellFormatting
        With dgBase
            If .Columns(e.ColumnIndex).Name = "imagen" Then

                ' Bound again, the grid (under Mono) formats its rows while it removes the old columns,
                ' ESTADO first.
                If .Columns.Contains("ESTADO") AndAlso Not .Rows(e.RowIndex).Cells("ESTADO").Value Is Nothing Then

                    If .Rows(e.RowIndex).Cells("ESTADO").Value.ToString = "1" Then
                        e.Value = fcnImagenGrilla(23)

                    ElseIf .Rows(e.RowIndex).Cells("ESTADO").Value.ToString = "2" Then
                        e.Value = fcnImagenGrilla(22)

                    ElseIf .Rows(e.RowIndex).Cells("ESTADO").Value.ToString = "3" Then
                        e.Value = fcnImagenGrilla(21)

                    ElseIf .Rows(e.RowIndex).Cells("ESTADO").Value.ToString = "4" Then
                        e.Value = fcnImagenGrilla(18)

                    End If

                End If

            End If

        End With
    End Sub
#End Region

#Region "Descargar"
    ''' <summary>
    ''' Runs on the form thread. On success, the download and file buttons are turned off, and only
    ''' bwProcesar_RunWorkerCompleted turns them on again. Processing is enabled when any rows were
    ''' listed.
    ''' </summary>
    Private Sub bwDescargar_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwDescargar.RunWorkerCompleted
        Me.Text = "Actualizar / "

        Try
            ' A failed download is shown and leaves Procesar off; DoWork has already marked its file.
            If e.Error IsNot Nothing Then Throw e.Error

            objLog.fcnMostrarEstado(Me.listEstado, "Archivos bajados.", False, NetComponentes.NetLog.Identificador.ICONO_SISTEMA, torrotia.VAR_PATH_LOG, Nothing)
            ' Repaints the grid so the estado icons set during the download appear.
            Me.dgBase.Refresh()
            Me.btnDescargar.Enabled = False
            Me.btnArchivos.Enabled = False

            If dtArchivosOrdenados.Rows.Count > 0 Then

                objLog.fcnMostrarEstado(Me.listEstado, "Ya puede procesar los archivos bajados.", False, NetComponentes.NetLog.Identificador.ICONO_SISTEMA, torrotia.VAR_PATH_LOG, Nothing)
                Me.btnProcesar.Enabled = True
            Else
                Me.btnProcesar.Enabled = False

                objLog.fcnMostrarEstado(Me.listEstado, "No hay archivos para procesar.", False, NetComponentes.NetLog.Identificador.ICONO_SISTEMA, torrotia.VAR_PATH_LOG, Nothing)
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

#Region "Procesar"
    Private Sub btnProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcesar.Click
        ' Off while it runs; only a finished download turns it on again.
        Me.btnProcesar.Enabled = False
        ' pdmProcesar runs on the worker thread, so it reaches the form's controls through Invoke.
        bwProcesar.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Called through Invoke from pdmProcesar to show the name of the file being processed.
    ''' </summary>
    Public Sub ChangeTexts2(ByVal oTexto As String)
        Me.Label1.Text = oTexto

    End Sub
    ''' <summary>
    ''' Runs on bwProcesar's thread and processes the downloaded files oldest first. Only types 3
    ''' and 4 have handlers, so rows of types 1 and 2 are passed over and keep estado 2. A file
    ''' whose handler returns True is recorded through fcnActualizarTablaPublicacion, logged and
    ''' marked 4. Afterwards the FTP listing is compared with the recorded publications again to set
    ''' the pending-updates flag. An exception is logged and shown on the form thread, and the
    ''' remaining files are not processed.
    ''' </summary>
    Public Sub pdmProcesar()
        Invoke(New MethodInvoker(Sub() Me.Text = "Actualizar /  [ Procesando.. ] "))

        Dim dt As DataTable
        Dim _lista As List(Of String)
        Dim dr As DataRow

        Dim sw As New Stopwatch

        Dim result As Boolean
        dt = New DataTable

        _lista = New List(Of String)


        Try

            For Each row As DataRow In Me.dtArchivosOrdenados.Rows

                Dim etTextRemote As New ChangeTextsSafe2(AddressOf ChangeTexts2)
                Invoke(etTextRemote, row("ARCHIVO").ToString)

                ' A type id outside 1 to 4 matches no Case, so the row is skipped.
                Select Case CInt(row("ID_TIPOPUBLICACION").ToString)
                    Case 1
                        'NORMAS.
                    Case 2
                        'TRATADOS.
                    Case 3
                        'FERIADOS
                        result = objActualizacion.fcnProcesarDiasFeriados(Me.pBar1, row("ARCHIVO").ToString)
                        If result Then
                            objActualizacion.fcnActualizarTablaPublicacion(row)
                            Invoke(New MethodInvoker(Sub() objLog.fcnMostrarEstado(Me.listEstado, "Archivo procesado: " & row("ARCHIVO").ToString, False, NetComponentes.NetLog.Identificador.SALIR, torrotia.VAR_PATH_LOG, Nothing)))

                            dr = Me.dtArchivosOrdenados.Select("archivo = '" & row("ARCHIVO").ToString & "'").First
                            pdmMarcarEstado(dr, 4)
                        End If
                    Case 4
                        'PLANTILLAS.
                        result = objActualizacion.fcnProcesarPlantillas(Me.pBar1, row("ARCHIVO").ToString)
                        If result Then
                            objActualizacion.fcnActualizarTablaPublicacion(row)
                            Invoke(New MethodInvoker(Sub() objLog.fcnMostrarEstado(Me.listEstado, "Archivo procesado: " & row("ARCHIVO").ToString, False, NetComponentes.NetLog.Identificador.SALIR, torrotia.VAR_PATH_LOG, Nothing)))

                            dr = Me.dtArchivosOrdenados.Select("archivo = '" & row("ARCHIVO").ToString & "'").First
                            pdmMarcarEstado(dr, 4)
                        End If

                End Select

            Next

            objActualizacion = New cseActualizacion
            objFTP = New cseFtp

            dt = objActualizacion.fcnBuscarPublicaciones
            ' bb becomes True when any FTP name is not yet recorded, including names the download
            ' step skipped for an unknown type. A null listing leaves it False.
            Dim bb As Boolean = False
            _lista = objFTP.fcnListarArchivosFTP(1)
            If _lista IsNot Nothing Then
                For Each ss As String In _lista
                    If dt.Select("ARCHIVO = '" & ss & "'").Count > 0 Then
                    Else
                        bb = True
                    End If
                Next
            End If

            If bb Then
                ' The result replaces any earlier value of the shared
                ' tblTablasInternas.oActualizacionesPendientes.
                tblTablasInternas.oActualizacionesPendientes = True
            Else
                tblTablasInternas.oActualizacionesPendientes = False
            End If

        Catch oEx As Exception
            Invoke(New MethodInvoker(Sub()
                                         objLog.fcnMostrarEstado(Me.listEstado, "Error procesando.", False, NetComponentes.NetLog.Identificador.ICONO_SISTEMA, torrotia.VAR_PATH_LOG, Nothing)
                                         frmDialogo.Mostrar("Error", "Error", oEx)
                                     End Sub))
        End Try

    End Sub
#End Region

#Region "Bworker"
    Private Sub bwProcesar_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwProcesar.DoWork
        pdmProcesar()
    End Sub
    ''' <summary>
    ''' Runs after processing whether or not it failed, because pdmProcesar catches its own
    ''' exceptions. It turns download back on and processing off, so the next round starts from a
    ''' new listing.
    ''' </summary>
    Private Sub bwProcesar_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwProcesar.RunWorkerCompleted
        Me.Text = "Actualizar / "

        Me.btnProcesar.Enabled = False

        Me.btnDescargar.Enabled = True
        Me.btnArchivos.Enabled = True
    End Sub

#End Region

#Region "Publicaciones"
    ''' <summary>
    ''' Sets up the publications search. It loads the PUBLICACIONES search options into txtBuscar,
    ''' wires its button to pdmCargarDatos and points the adapter at the MySQL connection from
    ''' tblTablasInternas.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "PUBLICACIONES")
        Me.Text = "Paises / "
        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MYSQL_SERVER
        Me.Text = "Actualizar / "

    End Sub

    Public Sub oButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pdmCargarDatos()
    End Sub


    ''' <summary>
    ''' Needs a search field chosen in txtBuscar, otherwise it shows a notice and returns. It builds
    ''' a SELECT of PUBLICACIONES joined to TIPOSPUBLICACIONES on ID_TIPOPUBLICACION. The filter
    ''' puts the chosen field LIKE the typed text wrapped in %, so typing 04 matches any value
    ''' containing 04. The result fills a new dsActualizacion table bound to dgPublicaciones, and
    ''' errors are shown in a dialog.
    ''' </summary>
    Public Sub pdmCargarDatos()
        If txtBuscar.CodigoABuscar = Nothing Then
            frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
            Exit Sub
        End If

        Dim dsParam As New dsActualizacion


        Try
            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("PUBLICACIONES.ID_PUBLICACION")
            NetBDStr.pdmBDSetValue("PUBLICACIONES.ARCHIVO")
            NetBDStr.pdmBDSetValue("PUBLICACIONES.ID_TIPOPUBLICACION")
            NetBDStr.pdmBDSetValue("PUBLICACIONES.FECHA_PUBLICACION")
            NetBDStr.pdmBDSetValue("PUBLICACIONES.FECHA_ACTUALIZACION")

            NetBDStr.pdmBDSetValue("TIPOSPUBLICACIONES.DESCRIPCION AS TIPO")

            NetBDStr.pdmBDSetJoin("ID_TIPOPUBLICACION")
            NetBDStr.pdmBDSetTablasJoin("TIPOSPUBLICACIONES")
            NetBDStr.pdmBDSetTablasOn("PUBLICACIONES")
            NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")

            dsParam.Tables("PUBLICACIONES_BSQ").Clear()

            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PUBLICACIONES"), NetBDStr, dsParam.Tables("PUBLICACIONES_BSQ"))
            Me.dgPublicaciones.DataSource = CType(dsParam.Tables("PUBLICACIONES_BSQ"), DataTable)

            objActualizacion.pdmColumnasdgPublicaciones(Me.dgPublicaciones)

            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch oEx As Exception
            frmDialogo.Mostrar("Error", "Error", oEx)
        End Try

    End Sub



#End Region

    ''' <summary>
    ''' ChangeTextsSafe, ChangeTextsSafe2 and DownloadCompleteSafe match ChangeTexts, ChangeTexts2
    ''' and DownloadComplete, and are passed to Invoke so the workers run those methods on the form
    ''' thread.
    ''' </summary>
    Public Delegate Sub ChangeTextsProcesoSafe(ByVal _nombrearchivo As String)
    Public Delegate Sub ChangeTextsSafe(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Double, ByVal URLDireccion As String, ByVal CarpetaBajarArchivo As String)
    Public Delegate Sub ChangeTextsSafe2(ByVal oTexto As String)
    Public Delegate Sub DownloadCompleteSafe(ByVal cancelled As Boolean)
    Public Delegate Sub ProcesoCompletoSafe(ByVal cancelled As Boolean)

    ''' <summary>
    ''' Accepts a name only when it has none of the platform's invalid file name characters and is
    ''' not "." or "..". The name is appended to the updates folder path, so a name containing a
    ''' path separator is rejected.
    ''' </summary>
    Private Function fcnEsNombreArchivo(ByVal oNombre As String) As Boolean
        Return oNombre.IndexOfAny(Path.GetInvalidFileNameChars()) < 0 AndAlso oNombre <> "." AndAlso oNombre <> ".."
    End Function

    ''' <summary>
    ''' On closing, the main window's selected tab is removed when its name matches this form's
    ''' name. With no tabs open, nothing happens.
    ''' </summary>
    Private Sub frmActualizacion_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then
            Exit Sub
        Else
            If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
                mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
            End If
        End If
    End Sub
End Class
