Option Compare Text

Imports NetComponentes

' Clase para manejar la Licencia
Partial Public Class cseLicencia

    ''' <summary>
    ''' Builds, encrypts, reads and applies a license record that decides which navigation buttons
    ''' may run. fcnCrearArchivoLicenciaDemo writes a demo license as XML with the process names
    ''' from fcnProcesosVersionDemo and encrypts it into a .mj22 file, while
    ''' fcnCrearFormularioRegistro writes a registration XML and hands it, compressed, to a mail
    ''' routine. fcnCargarLicencia decrypts a .mj22 file and replaces the shared
    ''' tblTablasInternas.lstTagsLicencia with the parsed record, which pdmBuscarAcceso consults
    ''' through BuscarProceso, so loading must come before the access check.
    ''' fcnDevolverDiasRestantes counts days to expiry from a daytime-server date when reachable,
    ''' else from the local clock.
    ''' </summary>
    Private objFunciones As New NetFunciones
    Private objEncryptador As NetEncryptador
    Private objArchivos As New NetManejodeArchivos
    Private objParametros As New cseParametros

    Private objLog As New NetLog

    ''' <summary>
    ''' Creation time of the last .mj22 file that decrypted successfully; it keeps its previous
    ''' value when decryption fails.
    ''' </summary>
    Protected Friend oFechaCreacionArchivomj22 As Date

    ''' <summary>
    ''' Record being filled by fcnCargarLicencia; a new instance is made on every load so fields
    ''' from an earlier file never carry over.
    ''' </summary>
    Private objTagLicencia As cseTagsLicencia


    ''' <summary>
    ''' Names of the process buttons a demo license unlocks; each string is matched against
    ''' NetButton.ProcesoNombre by BuscarProceso, ignoring letter case because of Option Compare
    ''' Text, so the spelling here must match the buttons' names apart from case.
    ''' </summary>
    Public Function fcnProcesosVersionDemo() As List(Of String)
        Dim oLista As New List(Of String)

        oLista.Add("btnExpedientes") 'botones para expedientes
        oLista.Add("btnTiposProcesos") 'botones para configuraciones
        oLista.Add("btnTiposActividades")
        oLista.Add("btnTiposPartes")
        oLista.Add("btnTiposPruebas")
        oLista.Add("btnOficinasJudiciales")
        oLista.Add("btnEstadosExpedientes")
        oLista.Add("btnPersonas") 'botones para tablas generales
        oLista.Add("btnProfesiones")
        oLista.Add("btnRelacionesLaborales")
        oLista.Add("btnTiposDocumentos")
        oLista.Add("btnCalendario")
        oLista.Add("btnEventos")
        oLista.Add("btnDiasFeriados")
        oLista.Add("btnDocumentos")
        oLista.Add("btnGrupos")
        oLista.Add("btnFormulas")
        oLista.Add("btnBackup") 'botones para herramientas
        oLista.Add("btnPaises")
        oLista.Add("btnConceptos")
        oLista.Add("btnActualizar")
        oLista.Add("btnArchivos")
        oLista.Add("btnFormularios")
        oLista.Add("btnFacturacion") 'botones para facturacion
        oLista.Add("btnTiposComprobantes")
        oLista.Add("btnctasctes")
        oLista.Add("btnafip")
        oLista.Add("btnReportesFacturacion")
        oLista.Add("btnReportesExpedientes")
        oLista.Add("btnFuentes")

        Return oLista
    End Function

    ''' <summary>
    ''' Reduced list of eight process names, all of which also appear in the demo list, for a
    ''' license whose contract has expired.
    ''' </summary>
    Public Function fcnProcesosVersionContratoVencido() As List(Of String)
        Dim oLista As New List(Of String)

        oLista.Add("btnExpedientes") 'botones para expedientes

        oLista.Add("btnPersonas") 'botones para tablas generales

        oLista.Add("btnCalendario")
        oLista.Add("btnEventos")

        oLista.Add("btnGrupos")
        oLista.Add("btnFormulas")

        oLista.Add("btnArchivos")

        oLista.Add("btnFuentes") 'botones para herramientas

        Return oLista
    End Function

    ''' <summary>
    ''' Writes the demo license as plain XML, then encrypts it into the .mj22 file; returns True
    ''' only when encryption reports success, and False after any exception, with both files
    ''' removed. oFechaSinFormato names the files and fills ID_Registro and ID_Acuerdo, so two calls
    ''' with the same value write to the same files.
    ''' </summary>
    Protected Friend Function fcnCrearArchivoLicenciaDemo(ByVal oFechaVencimiento As String, ByVal oFechaSinFormato As String, ByVal oCuit As String) As Boolean
        Dim oArchivoLicenciaDemo As String
        Dim oArchivoFuente As String
        Dim oResultado As Boolean = False
        Dim oProceso As String

        ' The "03" prefix matches the TipoRegistro written below; for a value X the files are
        ' VAR_PATH followed by 03X.mj22 and 03X.xml.
        oArchivoLicenciaDemo = VAR_PATH & "03" & oFechaSinFormato & ".mj22"
        oArchivoFuente = VAR_PATH & "03" & oFechaSinFormato & ".xml"


        'encriptador propio
        objEncryptador = New NetEncryptador

        Try
            objArchivos.subCrearArchivoXML(oArchivoFuente)

            With objArchivos
                ' The element names and nesting written here (ID, Acuerdo, Procesos) are the tags
                ' fcnCargarLicencia searches for, so renaming one here breaks loading.
                .myXmlTextWriter.WriteStartDocument(False)
                .myXmlTextWriter.WriteStartElement("Licencia")
                .myXmlTextWriter.WriteStartElement("ID")
                .myXmlTextWriter.WriteStartElement("TipoRegistro")
                .myXmlTextWriter.WriteString("03")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("ID_Registro")
                .myXmlTextWriter.WriteString(oFechaSinFormato)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Acuerdo")
                .myXmlTextWriter.WriteStartElement("ID_Acuerdo")
                .myXmlTextWriter.WriteString(oFechaSinFormato)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Cuit")
                .myXmlTextWriter.WriteString(oCuit)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("TipoLicencia")
                .myXmlTextWriter.WriteString("DEMO")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("CodigoVerificador")
                ' Ties the license to the machine by storing the serial of the disk the executable
                ' runs from.
                .myXmlTextWriter.WriteString(objFunciones.fcnDevolverHDSerial(objFunciones.fcnDevolverLetraDeDiscoEjecutable))
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("CodigoControl")
                ' The expiry date is stored twice: encrypted here and in clear in FechaVencimiento
                ' just below.
                .myXmlTextWriter.WriteString(objEncryptador.EncriptarCadena(oFechaVencimiento))
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("FechaVencimiento")
                .myXmlTextWriter.WriteString(oFechaVencimiento)
                .myXmlTextWriter.WriteEndElement()
                ' Demo defaults: 10 alert days, 0 seats and not blocked ("N"); fcnCargarLicencia
                ' reads these back as strings.
                .myXmlTextWriter.WriteStartElement("DiasAlerta")
                .myXmlTextWriter.WriteString("10")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Puestos")
                .myXmlTextWriter.WriteString("0")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Bloqueado")
                .myXmlTextWriter.WriteString("N")
                .myXmlTextWriter.WriteEndElement()
                ' Closes Acuerdo, so Procesos is written as its sibling under the Licencia root.
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Procesos")
                ' One ID_Proceso element per demo process name, which fcnCargarLicencia later
                ' collects into the record's Procesos list.
                For Each oProceso In fcnProcesosVersionDemo()
                    .myXmlTextWriter.WriteStartElement("ID_Proceso")
                    .myXmlTextWriter.WriteString(oProceso)
                    .myXmlTextWriter.WriteEndElement()
                Next
                .myXmlTextWriter.WriteEndElement()
                ' The writer must be flushed and closed before encryption so the source file is
                ' complete when fcnEncryptFile reads it.
                .myXmlTextWriter.Flush()
                .myXmlTextWriter.Close()
            End With

            ' Only the encryption result decides success; errors while writing the XML reach the
            ' Catch instead.
            If objEncryptador.fcnEncryptFile(oArchivoFuente, oArchivoLicenciaDemo, "CLAVE_LICENCIA") = True Then
                oResultado = True
            Else
                oResultado = False
            End If

            Return oResultado
        Catch ex As Exception
            ' Removes partial output so a failed call leaves neither the XML nor the .mj22 file
            ' behind.
            objArchivos.fcnEliminarArchivo(oArchivoFuente)
            objArchivos.fcnEliminarArchivo(oArchivoLicenciaDemo)

            Return oResultado
        End Try
    End Function

    ''' <summary>
    ''' Writes a registration request XML (TipoRegistro "002") with owner details, a demo agreement,
    ''' the application version, the OS and the database engine, then compresses it and passes the
    ''' result to the mail routine.
    ''' </summary>
    Protected Friend Function fcnCrearFormularioRegistro(ByVal oNombre As String, ByVal oRazonSocial As String, ByVal oTelefono As String, ByVal oCuit As String, ByVal oMail As String, _
                                                        ByVal oProvincia As String, ByVal oPais As String, ByVal oContactar As String, ByVal oAcepto As String, _
                                                        ByVal oArchivoRegistro As String, ByVal oFechaSinFormato As String, ByVal oFechaVencimiento As String) As Boolean

        Dim oListaArchivos As New List(Of String)
        Dim oResultado As Boolean = False

        ' CodigoControl below needs the encryptor; only fcnCrearArchivoLicenciaDemo and fcnCargarLicencia created it.
        objEncryptador = New NetEncryptador
        ' Called outside the Try, so a failure to create the file reaches the caller as an
        ' exception instead of a False return.
        objArchivos.subCrearArchivoXML(oArchivoRegistro)

        Try
            With objArchivos
                .myXmlTextWriter.WriteStartDocument(False)
                .myXmlTextWriter.WriteStartElement("Registro")
                .myXmlTextWriter.WriteStartElement("ID")
                .myXmlTextWriter.WriteStartElement("TipoRegistro")
                .myXmlTextWriter.WriteString("002")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("ID_Registro")
                .myXmlTextWriter.WriteString(oFechaSinFormato)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Propietario")
                .myXmlTextWriter.WriteStartElement("Nombre")
                .myXmlTextWriter.WriteString(oNombre)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("RazonSocial")
                .myXmlTextWriter.WriteString(oRazonSocial)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Cuit")
                .myXmlTextWriter.WriteString(oCuit)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Mail")
                .myXmlTextWriter.WriteString(oMail)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Telefono")
                .myXmlTextWriter.WriteString(oTelefono)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Provincia")
                .myXmlTextWriter.WriteString(oProvincia)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Pais")
                .myXmlTextWriter.WriteString(oPais)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Puestos")
                .myXmlTextWriter.WriteString("0")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Contactar")
                .myXmlTextWriter.WriteString(oContactar)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Acepto")
                .myXmlTextWriter.WriteString(oAcepto)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Acuerdo")
                .myXmlTextWriter.WriteStartElement("ID_Acuerdo")
                .myXmlTextWriter.WriteString(oFechaSinFormato)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("TipoLicencia")
                .myXmlTextWriter.WriteString("DEMO")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("CodigoVerificador")
                ' Same machine disk serial and encrypted expiry as in the demo license, so the
                ' registration carries the machine identity and the requested term.
                .myXmlTextWriter.WriteString(objFunciones.fcnDevolverHDSerial(objFunciones.fcnDevolverLetraDeDiscoEjecutable))
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("CodigoControl")
                .myXmlTextWriter.WriteString(objEncryptador.EncriptarCadena(oFechaVencimiento))
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("FechaVencimiento")
                .myXmlTextWriter.WriteString(oFechaVencimiento)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Sistema")
                .myXmlTextWriter.WriteStartElement("Nombre")
                .myXmlTextWriter.WriteString("Torrotia")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Version")
                ' Written as Major.Minor.Build.Revision of the running application, joined by
                ' dots.
                .myXmlTextWriter.WriteString(My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("SistemaOS")
                .myXmlTextWriter.WriteStartElement("Nombre")
                .myXmlTextWriter.WriteString(My.Computer.Info.OSFullName)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Version")
                .myXmlTextWriter.WriteString(My.Computer.Info.OSVersion)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Motor")
                .myXmlTextWriter.WriteStartElement("Nombre")
                ' Engine name and version are fixed text, not read from the connected database.
                .myXmlTextWriter.WriteString("MySql")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteStartElement("Version")
                .myXmlTextWriter.WriteString("5.0")
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.Flush()
                .myXmlTextWriter.Close()
            End With

            ' Set before compression and mailing, so an exception in either still returns True
            ' from the Catch, though the registration file is deleted there.
            oResultado = True

            oListaArchivos.Add(oArchivoRegistro)
            ' The archive is created in the application directory and named after the registration
            ' file without its extension; whatever fcnComprimir returns is passed to
            ' subEnviarMailRegistro.
            objParametros.subEnviarMailRegistro(objArchivos.fcnComprimir(oListaArchivos, My.Application.Info.DirectoryPath, objArchivos.fcnNombreArchivoSinExtension(oArchivoRegistro), True, False, False))

            Return oResultado
        Catch ex As Exception
            objArchivos.fcnEliminarArchivo(oArchivoRegistro)

            Return oResultado
        End Try
    End Function

    ''' <summary>
    ''' Decrypts a .mj22 license into a temporary XML file, parses it into one cseTagsLicencia and
    ''' stores it as the only entry of tblTablasInternas.lstTagsLicencia, which it also returns; if
    ''' decryption fails the list comes back empty, so BuscarProceso then reports False for every
    ''' process.
    ''' </summary>
    Protected Friend Function fcnCargarLicencia(ByVal oArchivomj22 As String) As List(Of cseTagsLicencia)
        Dim oArchivoXML As String
        Dim sRegistros As String
        Dim sAcuerdo As String
        Dim sProcesos As String

        'encriptador propio
        objEncryptador = New NetEncryptador

        ' The temporary name adds "03" to the license file's base name, so a license named
        ' 03X.mj22 decrypts to 0303X.xml in VAR_PATH rather than onto the 03X.xml source written
        ' by fcnCrearArchivoLicenciaDemo.
        oArchivoXML = VAR_PATH & "03" & objArchivos.fcnNombreArchivoSinExtension(oArchivomj22) & ".xml"

        ' The shared list is replaced on every call, so records from an earlier load are dropped
        ' even when this decryption fails.
        tblTablasInternas.lstTagsLicencia = New List(Of cseTagsLicencia)
        objTagLicencia = New cseTagsLicencia

        'desencriptar archivo
        If objEncryptador.fcnDecryptFile(oArchivomj22, oArchivoXML, "CLAVE_LICENCIA") = True Then
            oFechaCreacionArchivomj22 = System.IO.File.GetCreationTime(oArchivomj22)

            'carga el archivo xml
            objArchivos.pdmCargarArchivoXML(oArchivoXML)

            'cargo todos los nodos con tag ID
            For Each sRegistros In objArchivos.fcnLeerTag(objArchivos.oArchivoXml.GetElementsByTagName("ID"), "", "")
                ' fcnLeerTag yields "name,value" strings: index 0 is the tag name and index 1 the
                ' value, so a value containing a comma keeps only the text before its first comma,
                ' and the name test ignores case under Option Compare Text.
                If Split(sRegistros, ",")(0) = "TipoRegistro" Then
                    objTagLicencia.TipoRegistro = Split(sRegistros, ",")(1)
                End If
                If Split(sRegistros, ",")(0) = "ID_Registro" Then
                    objTagLicencia.ID_Registro = Split(sRegistros, ",")(1)
                End If
            Next

            'cargo todos los nodos con tag Acuerdo
            For Each sAcuerdo In objArchivos.fcnLeerTag(objArchivos.oArchivoXml.GetElementsByTagName("Acuerdo"), "", "")
                ' Acuerdo children with other names are ignored; if a tag appears twice, the one
                ' read later overwrites the earlier value.
                If Split(sAcuerdo, ",")(0) = "ID_Acuerdo" Then
                    objTagLicencia.ID_Acuerdo = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "Cuit" Then
                    objTagLicencia.Cuit = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "TipoLicencia" Then
                    objTagLicencia.TipoLicencia = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "CodigoVerificador" Then
                    objTagLicencia.CodigoVerificador = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "CodigoControl" Then
                    objTagLicencia.CodigoControl = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "FechaVencimiento" Then
                    objTagLicencia.FechaVencimiento = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "DiasAlerta" Then
                    objTagLicencia.DiasAlerta = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "Puestos" Then
                    objTagLicencia.Puestos = Split(sAcuerdo, ",")(1)
                End If
                If Split(sAcuerdo, ",")(0) = "Bloqueado" Then
                    objTagLicencia.Bloqueado = Split(sAcuerdo, ",")(1)
                End If
            Next

            'cargo en tada licencia cada proceso
            For Each sProcesos In objArchivos.fcnLeerTag(objArchivos.oArchivoXml.GetElementsByTagName("Procesos"), "", "")
                ' Each ID_Proceso value becomes one entry that BuscarProceso will match against
                ' button process names.
                If Split(sProcesos, ",")(0) = "ID_Proceso" Then
                    objTagLicencia.Procesos.Add(Split(sProcesos, ",")(1))
                End If
            Next

            ' Added only after a successful decryption, so the list holds at most one record.
            tblTablasInternas.lstTagsLicencia.Add(objTagLicencia)
        Else
        End If

        'elimino temporales
        objArchivos.fcnEliminarArchivo(oArchivoXML)

        Return tblTablasInternas.lstTagsLicencia
    End Function

    ''' <summary>
    ''' Walks oForm's control tree and blocks each NetButton whose process is not in the loaded
    ''' license; fcnCargarLicencia must have filled tblTablasInternas.lstTagsLicencia first, or
    ''' every non-OFICIO button is blocked.
    ''' </summary>
    Protected Friend Sub pdmBuscarAcceso(ByVal oForm As Control)
        Dim oControl1 As Control
        Dim oControl2 As Control
        Dim oButton As NetComponentes.NetButton


        ' The navigation panels lie several levels down (form, DockSite1, Bar1,
        ' PanelDockContainer1, navPrincipal), so every other container is walked until a panel is
        ' found.
        For Each oControl1 In oForm.Controls
            If TypeOf oControl1 Is DevComponents.DotNetBar.NavigationPanePanel Then
                ' Only the direct children of a navigation panel are checked; buttons inside a
                ' further container within the panel are not reached, because this branch does not
                ' recurse.
                For Each oControl2 In oControl1.Controls
                    If TypeOf oControl2 Is NetComponentes.NetButton Then
                        'obtengo ref a propia del proyec
                        oButton = CType(oControl2, NetComponentes.NetButton)

                        'si es oficio lo ignoro, ya se que lo puedo ejecutar
                        If oButton.PermisoIdentificador = NetButton.Identificador.OFICIO Then
                        Else
                            'busco si el boton esta contenido en la imagen de licencia que cargue de disco
                            If BuscarProceso(oButton.ProcesoNombre) = True Then
                                ' An allowed button is only marked unblocked; Enabled is not set
                                ' back to True, so a button disabled by an earlier pass stays
                                ' disabled.
                                oButton.Bloqueado = False
                            Else
                                oButton.Bloqueado = True
                                oButton.Enabled = False
                            End If
                        End If

                    End If
                Next
            Else
                ' Recurses into every control that is not a navigation panel, whether or not it
                ' has children.
                pdmBuscarAcceso(oControl1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reports whether oProcesoNombre appears among the Procesos of the loaded license records; the
    ''' comparison ignores case under Option Compare Text, and an empty list gives False.
    ''' </summary>
    Private Function BuscarProceso(ByVal oProcesoNombre As String) As Boolean
        Dim oRegistroLicencia As cseTagsLicencia
        Dim oProceso As String
        Dim oResultado As Boolean = False

        For Each oRegistroLicencia In tblTablasInternas.lstTagsLicencia
            For Each oProceso In oRegistroLicencia.Procesos
                If oProcesoNombre = oProceso Then
                    oResultado = True

                    ' Exit For leaves only the inner loop; a later record would reset oResultado,
                    ' but fcnCargarLicencia stores at most one record, so the result is that
                    ' record's membership.
                    Exit For
                Else
                    oResultado = False
                End If
            Next
        Next

        Return oResultado
    End Function

    ''' <summary>
    ''' Returns the days from the reference date to the expiry date oFecha, given as yyyyMMdd:
    ''' positive while days remain, zero on the expiry day, negative once past; an expiry 10 days
    ''' ahead returns 10. The reference date comes from the daytime server when the network is up,
    ''' otherwise from the local clock.
    ''' </summary>
    Protected Friend Function fcnDevolverDiasRestantes(ByVal oFecha As String) As Integer
        Dim oFechaInternet As String = Nothing
        Dim oFechaInternetParseada As Date = Nothing
        Dim oFechaDesdeArchivo As String = Nothing
        Dim oDias As Integer = 0

        If objFunciones.fcnVerificarConexionRed() = True Then
            oFechaInternet = fcnDevolverFechaInternet()
        End If

        'seteo la fecha
        If oFechaInternet <> Nothing Then
            oFechaInternetParseada = Date.Parse(oFechaInternet) 'parseo la fecha quitale 3 horas a la fecha para que la case dia/mes/año
            ' Moves the server time three hours back before only the day is kept, so a server time
            ' between 00:00 and 03:00 yields the previous day.
            oFechaInternetParseada = oFechaInternetParseada.AddHours(-3)
            oFechaInternet = Format(oFechaInternetParseada, "dd/MM/yyyy")
        Else
            oFechaInternet = Format(Date.Now, "dd/MM/yyyy")
        End If

        ' Reorders yyyyMMdd into dd/MM/yyyy: characters 7-8 are the day, 5-6 the month and 1-4 the
        ' year.
        oFechaDesdeArchivo = (Mid(oFecha, 7, 2) & "/" & Mid(oFecha, 5, 2) & "/" & Mid(oFecha, 1, 4))

        'realizo al reves la fecha de vencimiento -menos- la fecha de internet
        oDias = DateDiff(DateInterval.Day, CDate(oFechaInternet), CDate(oFechaDesdeArchivo))

        Return oDias
    End Function

    '***************************************************************
    ' Obtinen la fecha correcta por medio de un servidor de horario
    '***************************************************************
    Protected Friend Function fcnDevolverFechaInternet() As String
        ' Returns the server's date and time as DD/MM/YY HH:MM:SS, or Nothing when
        ' tblTablasInternas.oVerificarFechadeInternet switches the check off.
        Dim myTcpClient As System.Net.Sockets.TcpClient
        Dim dServerDateTime As String = Nothing
        Dim myNetworkStream As Net.Sockets.NetworkStream
        Dim bBytes(256) As Byte
        Dim iIntento As Integer
        Dim i As Integer

        Try

            If tblTablasInternas.oVerificarFechadeInternet Then
                ' Up to three attempts, each with a new client, stopping once the text parses as a
                ' date; an exception ends all attempts at once and returns what the last completed
                ' attempt produced, or Nothing if none completed.
                For iIntento = 1 To 3
                    myTcpClient = New System.Net.Sockets.TcpClient
                    With myTcpClient
                        ' Port 13 is the daytime protocol: the server sends one line of text on
                        ' connect and needs no request.
                        .Connect("time.nist.gov", 13) 'port 13 standard daytime port
                        myNetworkStream = myTcpClient.GetStream()
                        ' One Read fills at most 257 bytes, since the array is declared with upper
                        ' bound 256; i is the number of bytes received.
                        i = myNetworkStream.Read(bBytes, 0, bBytes.Length)
                        ' After trimming line feeds, characters 6 to 22 are the YY-MM-DD HH:MM:SS
                        ' part of the reply; a shorter reply throws and goes to the Catch.
                        dServerDateTime = System.Text.Encoding.ASCII.GetString(bBytes, 0, i).Trim(vbLf).Substring(6, 17)

                        ' Rearranges YY-MM-DD HH:MM:SS into DD/MM/YY HH:MM:SS: offsets 6, 3 and 0
                        ' give day, month and year, and offset 9 onward gives the time.
                        dServerDateTime = dServerDateTime.Substring(6, 2) & "/" & dServerDateTime.Substring(3, 2) & "/" & dServerDateTime.Substring(0, 2) & " " & dServerDateTime.Substring(9) 'give it a better format
                        .Close()
                    End With

                    If IsDate(dServerDateTime) Then
                        Exit For
                    End If
                Next
            End If

            Return dServerDateTime
        Catch ex As Exception
            ' Network and parsing failures are swallowed here; callers get Nothing or the last
            ' string built.
            Return dServerDateTime
        End Try
    End Function

End Class
