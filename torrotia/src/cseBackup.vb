Imports NetComponentes
Imports System.IO
Imports MySql.Data.MySqlClient
Public Class cseBackup

#Region "Declaraciones"
    Private objFunciones As New NetFunciones
    Private oNombreArchivo As String
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Runs mysqldump through cmd.exe and returns the path of the dump file. mysqldump must be
    ''' reachable from VAR_PATH_BACKUP or the PATH.
    ''' </summary>
    Protected Friend Function fcnBackupBaseDatos() As String
        Dim oProceso As New Process()
        ' The timestamp is already 14 digits, so the padding changes nothing today. Two backups in
        ' the same second get the same name, and the second overwrites the first.
        Dim oPath As String = VAR_PATH_BACKUP & objFunciones.fcnCompletarCadenaIzq(fcnDevolverNombredeArchivo(), 14, "0") & "_BKP.SQL"
        Try
            oProceso.StartInfo.FileName = "cmd.exe"
            oProceso.StartInfo.UseShellExecute = False
            oProceso.StartInfo.CreateNoWindow = True
            ' The folder with the separator of the running system: outside Windows the process
            ' cannot start in a folder written with backslashes.
            oProceso.StartInfo.WorkingDirectory = VAR_PATH_BACKUP.Replace("\"c, IO.Path.DirectorySeparatorChar)
            oProceso.StartInfo.RedirectStandardInput = True
            oProceso.StartInfo.RedirectStandardOutput = True
            ' mysqldump reads root's password from MYSQL_PWD, which cmd passes on to it, so the
            ' password is not on a command line that other users of the machine can list.
            oProceso.StartInfo.EnvironmentVariables("MYSQL_PWD") = "DB_PASSWORD"
            oProceso.Start()
            Dim oSWOut As StreamWriter = oProceso.StandardInput
            Dim oSWin As StreamReader = oProceso.StandardOutput
            ' With --databases and --add-drop-database the file drops and recreates iusdb, so
            ' restoring it replaces the whole database. The "&gt;" redirect is done by cmd, so the
            ' dump never reaches StandardOutput.
            oSWOut.WriteLine("mysqldump --user=root --create-options --add-drop-database --force --databases iusdb > """ & oPath & """")
            ' Closing input ends cmd after the command; without it WaitForExit would never return.
            oSWOut.Close()
            oProceso.WaitForExit()
            oProceso.Close()
            Return oPath
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Protected Friend Function fcnRestaurarBaseDatos(ByVal oFile As String) As Boolean
        Dim oProceso As New Process()
        Dim oResultado As Boolean = False
        Try
            oProceso.StartInfo.FileName = "cmd.exe"
            oProceso.StartInfo.UseShellExecute = False
            oProceso.StartInfo.CreateNoWindow = True
            ' The folder with the separator of the running system: outside Windows the process
            ' cannot start in a folder written with backslashes.
            oProceso.StartInfo.WorkingDirectory = VAR_PATH_BACKUP.Replace("\"c, IO.Path.DirectorySeparatorChar)
            oProceso.StartInfo.RedirectStandardInput = True
            oProceso.StartInfo.RedirectStandardOutput = True
            ' As in the backup, mysql reads root's password from MYSQL_PWD.
            oProceso.StartInfo.EnvironmentVariables("MYSQL_PWD") = "DB_PASSWORD"
            oProceso.Start()
            Dim oSWOut As StreamWriter = oProceso.StandardInput
            Dim oSWin As StreamReader = oProceso.StandardOutput
            ' The dump file names its own database, so no database is given to mysql here.
            ' When the file cannot be read or mysql fails, cmd exits with 1.
            oSWOut.WriteLine("mysql -u root < """ & oFile & """ || exit 1")
            oSWOut.Close()
            oProceso.WaitForExit()
            ' Returns True only when cmd's exit code is zero.
            oResultado = (oProceso.ExitCode = 0)
            oProceso.Close()
            Return oResultado
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Private Function fcnDevolverNombredeArchivo() As String
        Try
            oNombreArchivo = Nothing
            oNombreArchivo = Format(Now, "yyyyMMddHHmmss")
            Return oNombreArchivo
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ID_BACKUP").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("PATH_ARCHIVO").HeaderText = "Archivo"
            .Columns("AUD_USUARIO_ALTA").HeaderText = "Usuario"
            .Columns("AUD_FEC_ALTA").HeaderText = "Fecha"
        End With
    End Sub


    ''' <summary>
    ''' Returns the latest AUD_FEC_MODIF in BACKUP. With no rows MAX is NULL and Now is returned, so
    ''' an empty table reads as a backup just made.
    ''' </summary>
    Public Function fcnSQLUltimoBackupRealizado() As Date
        Try
            Using oMySqlConn As New MySqlConnection(tblTablasInternas.oConexionString)
            Dim oMySqlCmd As MySqlCommand
            oMySqlCmd = oMySqlConn.CreateCommand
            oMySqlCmd.CommandType = CommandType.Text
            oMySqlConn.Open()
            oMySqlCmd.Connection = oMySqlConn
            oMySqlCmd.CommandText = "SELECT MAX(AUD_FEC_MODIF) FROM BACKUP"

            If oMySqlCmd.ExecuteScalar Is DBNull.Value Then
                Return Now
            Else
                ' The query runs a second time here.
                Return CDate(oMySqlCmd.ExecuteScalar)
            End If
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
#End Region

End Class
