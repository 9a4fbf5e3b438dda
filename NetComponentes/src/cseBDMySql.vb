Public Class cseBDMySql
    Implements IBDAdaptador
    Private oResultado As Boolean
    ''' <summary>
    ''' Created once with the object and reused by every call; its state decides whether
    ''' fcnBDConectar assigns a connection string.
    ''' </summary>
    Protected Friend oConexion As New MySql.Data.MySqlClient.MySqlConnection
    ''' <summary>
    ''' Nothing until pdmBeginTransaction runs; a command given Nothing as its transaction runs
    ''' outside any transaction.
    ''' </summary>
    Protected Friend oMyTrans As MySql.Data.MySqlClient.MySqlTransaction
    ''' <summary>
    ''' Returns True when the connection already is open or becomes open. The optional parts are
    ''' used only when oConexionString is empty.
    ''' </summary>
    Public Function fcnBDConectar(ByVal oConexionString As String, Optional ByVal oBaseDatos As String = Nothing, Optional ByVal oUsuario As String = Nothing, Optional ByVal oClave As String = Nothing, Optional ByVal oServer As String = Nothing) As Boolean Implements IBDAdaptador.fcnBDConectar
        Dim oRetorno As Boolean = False
        Try
            If oConexion.State <> ConnectionState.Open Then
                ' VB compares a string with Nothing as if it were "", so an empty string also
                ' falls through to building the string from server, database, user and password.
                If oConexionString <> Nothing Then
                    oConexion.ConnectionString = oConexionString
                Else
                    oConexion.ConnectionString = "Server=" + oServer + ";Database=" + oBaseDatos + ";Uid=" + oUsuario + ";Pwd=" + oClave + ";"
                End If
            End If

            ' An open connection is kept as it is, so a second call with a different connection
            ' string has no effect.
            If oConexion.State = ConnectionState.Open Then
                oRetorno = True
            Else
                oConexion.Open()
                oRetorno = True
            End If
            Return oRetorno
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' The number and the message are joined by "|" so callers can split off the server
            ' error number.
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Function fcnBDCrearBaseDeDatos(ByVal oPathBaseDatos As String, ByVal oNombreBaseDatos As String, ByVal oUserID As String, ByVal oPassword As String, ByVal oPooling As Boolean) As Boolean Implements IBDAdaptador.fcnBDCrearBaseDeDatos
        oResultado = True
        Return oResultado
    End Function

    ''' <summary>
    ''' The four restrictions are all Nothing, so no filter is applied and every column of every
    ''' visible table is returned; the connection must already be open.
    ''' </summary>
    Public Function fcnBDEsquemasTablas() As DataTable Implements IBDAdaptador.fcnBDEsquemasTablas
        Dim dt As New DataTable
        dt = oConexion.GetSchema("Columns", New String(3) {})
        Return dt
    End Function

    ''' <summary>
    ''' True only when the state is exactly Open; Closed, Broken or Connecting all give False.
    ''' </summary>
    Public Function fcnConsultarEstado() As Boolean Implements IBDAdaptador.fcnConsultarEstado
        Me.oResultado = False
        Try
            If oConexion.State = ConnectionState.Open Then
                Me.oResultado = True
            End If
            Return Me.oResultado
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Requires an open connection. The new transaction replaces any earlier one held in oMyTrans,
    ''' and later insert, update and delete calls join it.
    ''' </summary>
    Public Sub pdmBeginTransaction() Implements IBDAdaptador.pdmBeginTransaction
        oMyTrans = oConexion.BeginTransaction()
    End Sub

    Public Sub pdmCerrar() Implements IBDAdaptador.pdmCerrar
        Try
            If oConexion.State = ConnectionState.Open Then
                oConexion.Close()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Must follow pdmBeginTransaction; while oMyTrans is still Nothing, this call throws.
    ''' </summary>
    Public Sub pdmCommitTransaction() Implements IBDAdaptador.pdmCommitTransaction
        oMyTrans.Commit()
    End Sub

    Public Sub pdmLog() Implements IBDAdaptador.pdmLog

    End Sub

    ''' <summary>
    ''' Binds only the condition values. The result is converted with CInt, so a NULL result or a
    ''' value beyond Integer range throws; statements from fcnBDCrearSelectMax and
    ''' fcnBDCrearSelectCount wrap the aggregate in IFNULL and so return a number.
    ''' </summary>
    Public Function fcnBDSelectScalar(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDSelectScalar
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        ' With zero conditions the upper bound is -1, which declares an empty array; AddRange
        ' accepts it and binds nothing.
        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(Parameters)
            Return CInt(cmdVARIABLE.ExecuteScalar())
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Has the same precondition as commit: pdmBeginTransaction must have run first.
    ''' </summary>
    Public Sub pdmRollBackTransaction() Implements IBDAdaptador.pdmRollBackTransaction
        oMyTrans.Rollback()
    End Sub

    ''' <summary>
    ''' Fill adds a table named oTabla to the given DataSet, or appends rows if that table already
    ''' exists, and returns the same DataSet. The adapter opens and closes the connection itself
    ''' when it finds it closed.
    ''' </summary>
    Public Function fcnBDSelectDataset(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr, ByVal oTabla As String, ByVal oDataSet As System.Data.DataSet) As System.Data.DataSet Implements IBDAdaptador.fcnBDSelectDataset
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim daVARIABLE As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(Parameters)
            daVARIABLE.SelectCommand = cmdVARIABLE
            daVARIABLE.Fill(oDataSet, oTabla)
            Return oDataSet
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Fills the caller's DataTable, appending to any rows already there, and returns that same
    ''' instance.
    ''' </summary>
    Public Function fcnBDSelectTable(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr, ByVal oDataTable As System.Data.DataTable) As DataTable Implements IBDAdaptador.fcnBDSelectTable
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim daVARIABLE As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(Parameters)
            daVARIABLE.SelectCommand = cmdVARIABLE
            daVARIABLE.Fill(oDataTable)
            Return oDataTable
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Function fcnBDDelete(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDDelete
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand

        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next

        cmdVARIABLE.Parameters().AddRange(Parameters)
        cmdVARIABLE.CommandType = CommandType.Text
        cmdVARIABLE.Transaction = oMyTrans
        cmdVARIABLE.CommandText = oStrSQL
        Try
            cmdVARIABLE.Connection = Me.oConexion
            Return cmdVARIABLE.ExecuteNonQuery


        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Function fcnBDInsert(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDInsert
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim Parameters(NetBDStr.lstParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@" & NetBDStr.lstParametros.Item(oContParameters), NetBDStr.lstValores.Item(oContParameters))
        Next
        cmdVARIABLE.Parameters().AddRange(Parameters)
        cmdVARIABLE.CommandType = CommandType.Text
        cmdVARIABLE.CommandText = oStrSQL
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.Transaction = oMyTrans
            Return cmdVARIABLE.ExecuteNonQuery
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Public Function fcnBDUpdate(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDUpdate
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim Parameters(NetBDStr.lstParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer
        For oContParameters = 0 To NetBDStr.lstParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@" & NetBDStr.lstParametros.Item(oContParameters), NetBDStr.lstValores.Item(oContParameters))

        Next
        cmdVARIABLE.Parameters.AddRange(Parameters)

        Dim ParametersCondicional(NetBDStr.lstCondicionalParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            ParametersCondicional(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        cmdVARIABLE.Parameters.AddRange(ParametersCondicional)
        cmdVARIABLE.CommandType = CommandType.Text
        cmdVARIABLE.CommandText = oStrSQL
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.Transaction = oMyTrans
            Return cmdVARIABLE.ExecuteNonQuery
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Works like fcnBDSelectScalar but returns the raw value without conversion, so the result can
    ''' be DBNull.Value for a NULL or Nothing when no row comes back.
    ''' </summary>
    Public Function fcnBDSelectScalarObject(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Object Implements IBDAdaptador.fcnBDSelectScalarObject
        Dim cmdVARIABLE As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As MySql.Data.MySqlClient.MySqlParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New MySql.Data.MySqlClient.MySqlParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(Parameters)
            Return cmdVARIABLE.ExecuteScalar()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Throw New Exception(ex.Number.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
End Class
