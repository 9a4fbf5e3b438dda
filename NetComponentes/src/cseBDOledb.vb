' Holds one OleDb connection; pdmBDConectar builds its provider connection string and opens it,
' and leaves a connection that is already open as it is.
Imports System.Data
Imports System.Data.OleDb

Public Class cseBDOledb
    Protected Friend oConexion As OleDbConnection
    Public Sub New()
        oConexion = New OleDbConnection()
    End Sub
    Protected Friend Sub pdmBDConectar(ByVal oProvider As String, ByVal oDataSource As String, Optional ByVal oProperties As String = Nothing)
        Dim oEstadoRetorno As Boolean = False
        Try
            With oConexion
                ' The string is set only while closed; e.g. Provider=Microsoft.Jet.OLEDB.4.0;Data
                ' Source=C:\a.xls;Extended Properties=Excel 8.0;
                If .State <> ConnectionState.Open Then .ConnectionString = "Provider=" & oProvider & ";" & "Data Source=" & oDataSource & ";" & oProperties & ";"
            End With
            If oConexion.State = ConnectionState.Open Then
                oEstadoRetorno = True
            Else
                oConexion.Open()
                oEstadoRetorno = True
            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub
End Class
