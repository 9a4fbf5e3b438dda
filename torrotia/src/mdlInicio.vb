Option Compare Text

''' <summary>
''' Program start after frmLogin has checked the user (cseUsuarios.fcnSQLBuscarAcceso): the owner,
''' the version check, the licence, then the internal tables, the status values and the main
''' window. Every stop shows its message with frmDialogo and leaves mdiPrincipal closed.
''' </summary>
Module mdlInicio

    ''' <summary>
    ''' Extension of the licence file. It is looked for in the program's folder; with several files
    ''' the most recently written one is taken.
    ''' </summary>
    Public Const EXTENSION_LICENCIA As String = "*.mj22"

    ''' <summary>
    ''' Builds the connection string of a dsBasedeDatos row (the adapter's own format,
    ''' Server=;Database=;Uid=;Pwd=;), keeps the alias shown as "Conexión:" and points the internal
    ''' tables at it.
    ''' </summary>
    Public Sub pdmConectarBasedeDatos(ByVal oRowBasedeDatos As DataRow)
        oConexionString = "Server=" & oRowBasedeDatos("server").ToString & _
                          ";Database=" & oRowBasedeDatos("database").ToString & _
                          ";Uid=" & oRowBasedeDatos("usuario").ToString & _
                          ";Pwd=" & oRowBasedeDatos("password").ToString & ";"
        oBaseDatosConectada = oRowBasedeDatos("alias").ToString

        subConectarEnTablasInternas()
    End Sub

    ''' <summary>
    ''' Returns the licence file beside the program, or Nothing when there is none.
    ''' </summary>
    Public Function fcnBuscarArchivoLicencia() As String
        Dim oArchivos() As String = IO.Directory.GetFiles(My.Application.Info.DirectoryPath, EXTENSION_LICENCIA)

        If oArchivos.Length = 0 Then Return Nothing

        Return oArchivos.OrderByDescending(Function(oArchivo) IO.File.GetLastWriteTime(oArchivo)).First
    End Function

    ''' <summary>
    ''' The checks between the login and the internal tables, in this order: owner, version,
    ''' licence file, days left, licence row in the database. False means the start stops; the
    ''' reason has already been shown.
    ''' </summary>
    Public Function fcnVerificarIngreso(ByVal oArchivoLicencia As String) As Boolean
        Dim objUsuarios As New cseUsuarios
        Dim objLicencia As New cseLicencia

        ' PROPIETARIO_BSQ(0) is read by the version update mails and the licence check.
        subtblPropietario()

        If objUsuarios.fcnSQLVerificoVersion() = False Then
            frmDialogo.Mostrar(RS_DIALOGO_INFORMACION_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                               RS_DIALOGO_CONFLICTO_VERSION_MENSAJE, RS_DIALOGO_CONFLICTO_VERSION_DESCRIPCION, _
                               frmDialogo.Identificador.iError)
            Return False
        End If

        If oArchivoLicencia Is Nothing Then
            frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                               RS_DIALOGO_LOGIN_ARCHIVO, RS_REGISTRO_VERSION_CONTRATO, _
                               frmDialogo.Identificador.iInformacion)
            Return False
        End If

        ' A file that does not decrypt leaves the list empty.
        lstTagsLicencia = objLicencia.fcnCargarLicencia(oArchivoLicencia)
        If lstTagsLicencia.Count = 0 Then
            frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                               RS_DIALOGO_INGRESO_ERROR_MENSAJE, RS_DIALOGO_INGRESO_ERROR_DESCRIPCION, _
                               frmDialogo.Identificador.iError)
            Return False
        End If

        oDiasParaElVencimiento = objLicencia.fcnDevolverDiasRestantes(lstTagsLicencia(0).FechaVencimiento)
        oDiasAlerta = CInt(Val(lstTagsLicencia(0).DiasAlerta))

        If oDiasParaElVencimiento < 0 Then
            frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                               RS_DIALOGO_INGRESO_FECHA_LICENCIA_MENSAJE, RS_DIALOGO_INGRESO_FECHA_LICENCIA_DESCRIPCION, _
                               frmDialogo.Identificador.iError)
            Return False
        End If

        If objUsuarios.fcnSQLVerificoLicenciaEnLaBase() = False Then
            frmDialogo.Mostrar(RS_DIALOGO_LICENCIA_TITULO, RS_DIALOGO_INFORMACION_LEYENDA, _
                               RS_DIALOGO_INGRESO_ERROR_MENSAJE, oErrorVerificacion, _
                               frmDialogo.Identificador.iError)
            Return False
        End If

        ' The title panel of mdiPrincipal turns to this colour once the alert days are reached;
        ' Color.Empty keeps the panel's scheme colour.
        If oDiasParaElVencimiento <= oDiasAlerta Then
            oColorAviso = Color.Orange
        End If

        Return True
    End Function

    ''' <summary>
    ''' Everything after the licence check: the internal tables (before any frmABM or
    ''' frmVALVONIABase form is created, since their constructors merge dsetParametros; subtblPerfiles
    ''' last, as it creates the frmUsuarios default instance), the status values, and the default
    ''' instance of mdiPrincipal, which cseCalendario, cseNotas and frmVALVONIABase address directly.
    ''' oConexionString, the o*Conectado values and lstTagsLicencia must already be set.
    ''' </summary>
    Public Sub pdmIniciarSesion()
        Dim objBackup As New cseBackup

        subtblDefTablasCampos()
        subtblEstadosCiviles()
        subtblTiposDocumentos()
        subtblPaises()
        subtblTiposResponsables()
        subtblProvincias()
        subtblCategorias()
        subtblTiposCategoriasPruebas()
        subtblTiposExpedientes()
        subtblTiposDomicilios()
        subtblInstancias()
        subtblPrioridades()
        subtblEstadosEventos()
        subtblTiposPersonas()
        subtblLetas()
        subtblEstadosPruebas()
        subtblParametrosGenerales()
        subtblEsquemasTablas()
        subtblEventosImportancia()
        subtblTipos()
        subtblTiposPagos()
        subtblTiposComprobantesReferencias()
        subtblPerfiles()

        ' Seven days or more turn on the backup notification (cseCalendario).
        oDiasSinHacerBackup = CInt(DateDiff(DateInterval.Day, objBackup.fcnSQLUltimoBackupRealizado(), Now))
        oActualizacionesPendientes = fcnActualizacionesPendientes()
        oConfiguracionRegional = "Configuración regional: " & Globalization.CultureInfo.CurrentCulture.Name & _
                                 " (" & Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & ")"

        mdiPrincipal.Show()
    End Sub

    ''' <summary>
    ''' As at the end of frmActualizacion: an update is pending when the FTP folder of FTP id 1
    ''' lists a file that PUBLICACIONES does not hold. No network or no listing means none.
    ''' </summary>
    Private Function fcnActualizacionesPendientes() As Boolean
        Dim objActualizacion As New cseActualizacion
        Dim objFTP As New cseFtp
        Dim dt As DataTable = objActualizacion.fcnBuscarPublicaciones
        Dim _lista As List(Of String) = objFTP.fcnListarArchivosFTP(1)

        If _lista IsNot Nothing Then
            For Each ss As String In _lista
                If dt.Select("ARCHIVO = '" & ss & "'").Count = 0 Then Return True
            Next
        End If

        Return False
    End Function

End Module
