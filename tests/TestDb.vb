''' <summary>
''' Test fixture: points the program's session globals at the iusdb that db/setup.sh loads
''' (TORROTIA_CONEXION overrides the connection string) and runs the internal-table loaders once.
''' </summary>
Public Module TestDb

    Private oPreparada As Boolean

    Public ReadOnly Property ConnectionString As String
        Get
            Dim s As String = Environment.GetEnvironmentVariable("TORROTIA_CONEXION")
            If String.IsNullOrEmpty(s) Then s = "Server=127.0.0.1;Database=iusdb;Uid=root;Pwd=DB_PASSWORD;"
            Return s
        End Get
    End Property

    Public Sub Preparar()
        If oPreparada Then Exit Sub
        torrotia.tblTablasInternas.oConexionString = ConnectionString
        torrotia.tblTablasInternas.oUsuarioConectado = "admin"
        torrotia.tblTablasInternas.oIdUsuarioConectado = 1
        torrotia.tblTablasInternas.subConectarEnTablasInternas()
        torrotia.tblTablasInternas.subtblPropietario()
        torrotia.tblTablasInternas.subtblDefTablasCampos()
        torrotia.tblTablasInternas.subtblEstadosCiviles()
        torrotia.tblTablasInternas.subtblTiposDocumentos()
        torrotia.tblTablasInternas.subtblPaises()
        torrotia.tblTablasInternas.subtblTiposResponsables()
        torrotia.tblTablasInternas.subtblProvincias()
        torrotia.tblTablasInternas.subtblCategorias()
        torrotia.tblTablasInternas.subtblTiposCategoriasPruebas()
        torrotia.tblTablasInternas.subtblTiposExpedientes()
        torrotia.tblTablasInternas.subtblTiposDomicilios()
        torrotia.tblTablasInternas.subtblInstancias()
        torrotia.tblTablasInternas.subtblPrioridades()
        torrotia.tblTablasInternas.subtblEstadosEventos()
        torrotia.tblTablasInternas.subtblTiposPersonas()
        torrotia.tblTablasInternas.subtblLetas()
        torrotia.tblTablasInternas.subtblEstadosPruebas()
        torrotia.tblTablasInternas.subtblParametrosGenerales()
        torrotia.tblTablasInternas.subtblEsquemasTablas()
        torrotia.tblTablasInternas.subtblEventosImportancia()
        torrotia.tblTablasInternas.subtblTipos()
        torrotia.tblTablasInternas.subtblTiposPagos()
        torrotia.tblTablasInternas.subtblTiposComprobantesReferencias()
        oPreparada = True
    End Sub

End Module
