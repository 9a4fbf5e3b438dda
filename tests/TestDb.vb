''' <summary>
''' Test fixture: points the program's session globals at the iusdb that db/setup.sh loads
''' (TORROTIA_CONEXION overrides the connection string) and runs the internal-table loaders once;
''' the tests' own reads and writes of the database.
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
        ' A checked licence that grants no process, as frmLogin leaves it.
        torrotia.tblTablasInternas.lstTagsLicencia = New List(Of torrotia.cseTagsLicencia)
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

    ''' <summary>
    ''' Runs oSql with its values as @p0, @p1, ... and returns the first column of the first row
    ''' (Nothing when there is none).
    ''' </summary>
    Public Function fcnEscalar(ByVal oSql As String, ByVal ParamArray oValores() As Object) As Object
        Using oConexion As New MySql.Data.MySqlClient.MySqlConnection(ConnectionString)
            oConexion.Open()
            Using oComando As MySql.Data.MySqlClient.MySqlCommand = fcnComando(oConexion, oSql, oValores)
                Return oComando.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs oSql with its values as @p0, @p1, ... and returns the id an INSERT gave.
    ''' </summary>
    Public Function fcnEjecutar(ByVal oSql As String, ByVal ParamArray oValores() As Object) As Long
        Using oConexion As New MySql.Data.MySqlClient.MySqlConnection(ConnectionString)
            oConexion.Open()
            Using oComando As MySql.Data.MySqlClient.MySqlCommand = fcnComando(oConexion, oSql, oValores)
                oComando.ExecuteNonQuery()
                Return oComando.LastInsertedId
            End Using
        End Using
    End Function

    Private Function fcnComando(ByVal oConexion As MySql.Data.MySqlClient.MySqlConnection, ByVal oSql As String, ByVal oValores() As Object) As MySql.Data.MySqlClient.MySqlCommand
        Dim oComando As New MySql.Data.MySqlClient.MySqlCommand(oSql, oConexion)
        For i As Integer = 0 To oValores.Length - 1
            oComando.Parameters.AddWithValue("@p" & i, oValores(i))
        Next
        Return oComando
    End Function

End Module
