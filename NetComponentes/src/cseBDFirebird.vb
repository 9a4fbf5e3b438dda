''' <summary>
''' Firebird adapter, chosen by NetBDAdaptador when TipoBD is Firebird (the default). Same members
''' and behaviour as cseBDMySql: one FbConnection and one current transaction, shared by every call
''' made on this instance; provider errors come back as "code|text". The parameter arrays are
''' passed as Array because FbParameterCollection.AddRange has two overloads that both take one.
''' </summary>
Public Class cseBDFirebird
    Implements IBDAdaptador
    ''' <summary>
    ''' Scratch result shared by fcnBDCrearBaseDeDatos and fcnConsultarEstado; each of them sets it
    ''' before returning, so it carries nothing from one call to the next.
    ''' </summary>
    Private oResultado As Boolean
    ''' <summary>
    ''' Created with the instance and reused by every method: fcnBDConectar opens it and pdmCerrar
    ''' closes it. Because it is Protected Friend, subclasses and other code in the same assembly
    ''' can reach this same connection.
    ''' </summary>
    Protected Friend oConexion As New FirebirdSql.Data.FirebirdClient.FbConnection
    ''' <summary>
    ''' Nothing until pdmBeginTransaction runs. Insert, update and delete attach whatever it holds,
    ''' and nothing here clears it after a commit or rollback.
    ''' </summary>
    Protected Friend oMyTrans As FirebirdSql.Data.FirebirdClient.FbTransaction
    Public Function fcnBDConectar(ByVal oConexionString As String, Optional ByVal oBaseDatos As String = Nothing, Optional ByVal oUsuario As String = Nothing, Optional ByVal oClave As String = Nothing, Optional ByVal oServer As String = Nothing) As Boolean Implements IBDAdaptador.fcnBDConectar
        Dim oRetorno As Boolean = False
        Try
            ' In Visual Basic a string compared with Nothing is compared with the empty string, so
            ' both Nothing and "" take the Else branch and build the connection string from the
            ' separate parts.
            If oConexionString <> Nothing Then
                oConexion.ConnectionString = oConexionString
            Else
                ' Parts left as Nothing join as empty text. For example, oServer "srv", oBaseDatos
                ' "db.fdb", oUsuario "u" and oClave "k" give
                ' "DataSource=srv;Database=db.fdb;User=u;Password=k;".
                oConexion.ConnectionString = "DataSource=" + oServer + ";Database=" + oBaseDatos + ";User=" + oUsuario + ";Password=" + oClave + ";"
            End If

            ' An already open connection is left as it is and still reports True. The function
            ' never returns False; failures come out as exceptions instead.
            If oConexion.State = ConnectionState.Open Then
                oRetorno = True
            Else
                oConexion.Open()
                oRetorno = True
            End If
            Return oRetorno
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            ' Provider errors are rethrown as "code|text", with the numeric ErrorCode before the
            ' first bar, so callers can split on that bar to get the code. The original exception
            ' is not kept as InnerException.
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            ' Any other error keeps only its message, so its exception type is lost to the caller.
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Function fcnBDCrearBaseDeDatos(ByVal oPathBaseDatos As String, ByVal oNombreBaseDatos As String, ByVal oUserID As String, ByVal oPassword As String, ByVal oPooling As Boolean) As Boolean Implements IBDAdaptador.fcnBDCrearBaseDeDatos
        ' Nothing calls this; like cseBDMySql it creates nothing and reports success.
        oResultado = True
        Return oResultado
    End Function

    Public Function fcnBDEsquemasTablas() As DataTable Implements IBDAdaptador.fcnBDEsquemasTablas
        Dim dt As New DataTable
        ' New String(3) {} is a four-element array of Nothing, so no restriction is applied and
        ' every column of every table is listed. There is no Try here, so provider errors reach
        ' the caller without the "code|text" form.
        dt = oConexion.GetSchema("Columns", New String(3) {})
        Return dt
    End Function

    ''' <summary>
    ''' Reads only the local connection state; nothing is sent to the server.
    ''' </summary>
    Public Function fcnConsultarEstado() As Boolean Implements IBDAdaptador.fcnConsultarEstado
        Me.oResultado = False
        Try
            If oConexion.State = ConnectionState.Open Then
                Me.oResultado = True
            End If
            Return Me.oResultado
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Needs an open connection. Insert, update and delete attach the transaction stored here;
    ''' a second call replaces the stored reference.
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

    Public Sub pdmCommitTransaction() Implements IBDAdaptador.pdmCommitTransaction
        ' oMyTrans is Nothing until pdmBeginTransaction has run, so committing first throws
        ' NullReferenceException. Here and in pdmRollBackTransaction, errors reach the caller as
        ' thrown, not as "code|text".
        oMyTrans.Commit()
    End Sub

    Public Sub pdmLog() Implements IBDAdaptador.pdmLog

    End Sub

    Public Function fcnBDSelectScalar(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDSelectScalar
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand
        ' An upper bound of Count - 1 gives one slot per condition. With no conditions this is an
        ' array bound of -1, which makes an empty array: the loop does not run and AddRange adds
        ' nothing.
        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            ' Each condition name gets the "@P_" prefix, so a condition "ID" with value 5 binds as
            ' @P_ID = 5, and the SQL must use that name. lstCondicionalValores must hold a value
            ' at every index of lstCondicionalParametros. This loop runs outside the Try, so its
            ' errors are not converted.
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            ' Reads attach no transaction, unlike insert, update and delete. ExecuteScalar needs
            ' the connection already opened by fcnBDConectar.
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(CType(Parameters, Array))
            ' CInt narrows the result to Integer before it widens to Long. No row (Nothing) gives
            ' 0. A value beyond the Integer range throws OverflowException, and NULL (DBNull)
            ' throws InvalidCastException; both are rethrown below as plain messages.
            Return CInt(cmdVARIABLE.ExecuteScalar())
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Sub pdmRollBackTransaction() Implements IBDAdaptador.pdmRollBackTransaction
        oMyTrans.Rollback()
    End Sub

    Public Function fcnBDSelectDataset(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr, ByVal oTabla As String, ByVal oDataSet As System.Data.DataSet) As System.Data.DataSet Implements IBDAdaptador.fcnBDSelectDataset
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim daVARIABLE As FirebirdSql.Data.FirebirdClient.FbDataAdapter = New FirebirdSql.Data.FirebirdClient.FbDataAdapter
        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(CType(Parameters, Array))
            daVARIABLE.SelectCommand = cmdVARIABLE
            ' DbDataAdapter.Fill opens a closed connection for the call and closes it again, so
            ' this also works before fcnBDConectar. Rows go into the table named oTabla, which is
            ' created if the DataSet lacks it. The caller's own DataSet is what is returned.
            daVARIABLE.Fill(oDataSet, oTabla)
            Return oDataSet
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Public Function fcnBDSelectTable(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr, ByVal oDataTable As System.Data.DataTable) As DataTable Implements IBDAdaptador.fcnBDSelectTable
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim daVARIABLE As FirebirdSql.Data.FirebirdClient.FbDataAdapter = New FirebirdSql.Data.FirebirdClient.FbDataAdapter

        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(CType(Parameters, Array))
            daVARIABLE.SelectCommand = cmdVARIABLE
            ' Rows are added to the caller's table, or merged into it when it has a primary key,
            ' and that same instance is returned. As in fcnBDSelectDataset, Fill opens and closes
            ' the connection if it was closed.
            daVARIABLE.Fill(oDataTable)
            Return oDataTable
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Function fcnBDDelete(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDDelete
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand

        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next

        ' Parameters, command type, transaction and text are all set before the Try, so only
        ' connecting and executing are converted to "code|text".
        cmdVARIABLE.Parameters().AddRange(CType(Parameters, Array))
        cmdVARIABLE.CommandType = CommandType.Text
        ' When no transaction has been begun, oMyTrans is Nothing and the command gets none.
        cmdVARIABLE.Transaction = oMyTrans
        cmdVARIABLE.CommandText = oStrSQL
        Try
            cmdVARIABLE.Connection = Me.oConexion
            ' ExecuteNonQuery gives the number of rows affected, widened to Long; 0 means no row
            ' matched.
            Return cmdVARIABLE.ExecuteNonQuery


        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Public Function fcnBDInsert(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDInsert
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand
        ' Insert reads lstParametros and lstValores and prefixes each name with "@" alone, so a
        ' field "NOMBRE" binds as @NOMBRE. The condition lists are not used here.
        Dim Parameters(NetBDStr.lstParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstParametros.Count - 1
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@" & NetBDStr.lstParametros.Item(oContParameters), NetBDStr.lstValores.Item(oContParameters))
        Next
        cmdVARIABLE.Parameters().AddRange(CType(Parameters, Array))
        cmdVARIABLE.CommandType = CommandType.Text
        cmdVARIABLE.CommandText = oStrSQL
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.Transaction = oMyTrans
            Return cmdVARIABLE.ExecuteNonQuery
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Public Function fcnBDUpdate(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Long Implements IBDAdaptador.fcnBDUpdate
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim Parameters(NetBDStr.lstParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer
        For oContParameters = 0 To NetBDStr.lstParametros.Count - 1
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@" & NetBDStr.lstParametros.Item(oContParameters), NetBDStr.lstValores.Item(oContParameters))

        Next
        cmdVARIABLE.Parameters.AddRange(CType(Parameters, Array))

        ' Update binds both lists: values as "@" plus the name, and conditions as "@P_" plus the
        ' name. The same column can therefore be set and matched at once with no name clash, as in
        ' SET ID = @ID WHERE ID = @P_ID.
        Dim ParametersCondicional(NetBDStr.lstCondicionalParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            ParametersCondicional(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        cmdVARIABLE.Parameters.AddRange(CType(ParametersCondicional, Array))
        cmdVARIABLE.CommandType = CommandType.Text
        cmdVARIABLE.CommandText = oStrSQL
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.Transaction = oMyTrans
            Return cmdVARIABLE.ExecuteNonQuery
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns the raw value: Nothing when the query yields no row, DBNull when the value is
    ''' NULL.
    ''' </summary>
    Public Function fcnBDSelectScalarObject(ByVal oStrSQL As String, ByVal NetBDStr As NetBDStr) As Object Implements IBDAdaptador.fcnBDSelectScalarObject
        Dim cmdVARIABLE As FirebirdSql.Data.FirebirdClient.FbCommand = New FirebirdSql.Data.FirebirdClient.FbCommand
        Dim Parameters(NetBDStr.lstCondicionalParametros.Count - 1) As FirebirdSql.Data.FirebirdClient.FbParameter
        Dim oContParameters As Integer = 0
        For oContParameters = 0 To NetBDStr.lstCondicionalParametros.Count - 1
            Parameters(oContParameters) = New FirebirdSql.Data.FirebirdClient.FbParameter("@P_" & NetBDStr.lstCondicionalParametros.Item(oContParameters), NetBDStr.lstCondicionalValores.Item(oContParameters))
        Next
        Try
            cmdVARIABLE.Connection = Me.oConexion
            cmdVARIABLE.CommandText = oStrSQL
            cmdVARIABLE.Parameters.AddRange(CType(Parameters, Array))
            Return cmdVARIABLE.ExecuteScalar()
        Catch ex As FirebirdSql.Data.FirebirdClient.FbException
            Throw New Exception(ex.ErrorCode.ToString & "|" & ex.Message)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
End Class
