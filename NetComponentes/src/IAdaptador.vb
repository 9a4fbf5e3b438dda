''' <summary>
''' Interface for a file adapter that is opened with a path and then loaded as lines or as a
''' DataTable. Its contents are processed into a database named by a connection string and a
''' NetBDAdaptador.Identificador. Separador, Tabla and the list-taking functions carry the column
''' layout: names, positions, start points, widths and tables.
''' </summary>
Public Interface IAdaptador

    Sub pdmAbrir(ByVal oPathNombreArhivo As String)
    Sub pdmCerrar()
    Sub pdmGuardar()
    Sub pdmCancelar()
    Function fcnCargarArchivo() As List(Of String)
    Function fcnCargarArchivoEnDatatable() As DataTable
    Function fcnProcesar(ByVal oConexionString As String, ByVal oTipoBD As NetBDAdaptador.Identificador) As Boolean

    Sub pdmImprimir()
    Sub pdmLog()
    Sub pdmConsultarEstado()
    Sub pdmActivar(ByVal oTipoProceso As String)


    Property Separador() As String
    Property Tabla() As String

    Function fcnParametros(ByVal lstParametros As List(Of String)) As List(Of String)
    Function fcnInicial(ByVal lstInicial As List(Of Integer)) As List(Of Integer)
    Function fcnAncho(ByVal lstAncho As List(Of Integer)) As List(Of Integer)
    Function fcnPosicion(ByVal lstPosicion As List(Of Integer)) As List(Of Integer)
    Function fcnTabla(ByVal lstTabla As List(Of String)) As List(Of String)

End Interface
