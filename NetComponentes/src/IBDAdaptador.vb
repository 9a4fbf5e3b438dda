''' <summary>
''' Interface for a database adapter. Each SQL statement text is passed together with a NetBDStr
''' object. Insert, update, delete and scalar calls return a Long, while the select calls fill and
''' return a DataSet, DataTable or Object. Connecting takes a connection string plus optional
''' database, user, password and server. Explicit begin, commit and rollback calls are declared for
''' transactions, along with database creation, a schema table, a state check, closing and logging.
''' </summary>
Public Interface IBDAdaptador
    Sub pdmBeginTransaction()
    Sub pdmCommitTransaction()
    Sub pdmRollBackTransaction()
    Function fcnBDConectar(ByVal oConexionString As String, Optional ByVal oBaseDatos As String = Nothing, Optional ByVal oUsuario As String = Nothing, Optional ByVal oClave As String = Nothing, Optional ByVal oServer As String = Nothing) As Boolean

    Function fcnBDCrearBaseDeDatos(ByVal oPathBaseDatos As String, ByVal oNombreBaseDatos As String, ByVal oUserID As String, ByVal oPassword As String, ByVal oPooling As Boolean) As Boolean
    Function fcnBDInsert(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long
    Function fcnBDUpdate(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long
    Function fcnBDDelete(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long
    Function fcnBDSelectDataset(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr, ByVal oTabla As String, ByVal oDataSet As DataSet) As DataSet
    Function fcnBDSelectTable(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr, ByVal oDataTable As DataTable) As DataTable
    Function fcnBDSelectScalar(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long
    Function fcnBDSelectScalarObject(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Object
    Function fcnBDEsquemasTablas() As DataTable
    Function fcnConsultarEstado() As Boolean

    Sub pdmCerrar()
    Sub pdmLog()
End Interface
