Option Compare Text
Option Explicit On
Option Strict On
Imports MySql.Data.MySqlClient

Public Class cseUsuarios
    Dim objFunciones As New NetComponentes.NetFunciones
    Dim oConexion As MySqlConnection
    Dim NetBDStr As NetComponentes.NetBDStr
    Dim strSQL As String
    Dim dsetUsuarios As New dsUsuarios

    Dim objUpdate As New cseUpdate

    ''' <summary>
    ''' Stores the login password and the PDF password for one user, both encrypted with MySQL
    ''' AES_ENCRYPT, inside a transaction on a new connection held in the oConexion field. It
    ''' returns the number of rows the UPDATE touched, so 0 means no user has that id.
    ''' </summary>
    Protected Friend Function fcnGuardarClaveEncriptada(ByVal oId_usuario As Integer, _
                                                        ByVal oClave As String, _
                                                        ByVal oClavePDF As String) As Long

        oConexion = New MySqlConnection(tblTablasInternas.oConexionString)
        Dim cmd As MySqlCommand = oConexion.CreateCommand()
        Dim vTran As MySqlTransaction = Nothing
        Dim lngResult As Long = 0

        Dim ParamClave As New MySqlParameter("@clave", MySqlDbType.String)
        ParamClave.Value = oClave

        Dim ParamClavePDF As New MySqlParameter("@clave_pdf", MySqlDbType.String)
        ParamClavePDF.Value = oClavePDF

        Try
            oConexion.Open()
            cmd.Connection = oConexion

            vTran = oConexion.BeginTransaction()

            cmd.Parameters.Add(ParamClave)
            cmd.Parameters.Add(ParamClavePDF)

            cmd.Transaction = vTran

            Dim vSql As String

            vSql = "UPDATE accusuarios SET " & vbCrLf
            ' Both columns use the same key literal that fcnSQLBuscarAcceso passes to AES_DECRYPT.
            ' If the two strings differ, stored passwords can no longer be matched at login.
            vSql += "clave = AES_ENCRYPT(@clave,'AES_KEY_PLACEHOLDER'), " & vbCrLf
            vSql += "clave_pdf = AES_ENCRYPT(@clave_pdf,'AES_KEY_PLACEHOLDER') " & vbCrLf
            vSql += "WHERE id_usuario  = '" & oId_usuario & "'"

            cmd.CommandText = vSql
            lngResult = cmd.ExecuteNonQuery()

            ' The update is committed only when at least one row changed; an unknown id is rolled
            ' back and the 0 is still returned to the caller.
            If lngResult > 0 Then
                vTran.Commit()
            Else
                vTran.Rollback()
            End If

            Return lngResult

        Catch ex As Exception
            If vTran IsNot Nothing Then vTran.Rollback()
            ' Only the message text is passed on; the original exception type and stack are not
            ' kept.
            Throw New Exception(ex.Message)
        Finally
            oConexion.Close()
        End Try

    End Function

    ''' <summary>
    ''' Looks up a user by name and password and returns a DataTable that is empty when nothing
    ''' matches. The stored password is decrypted in SQL and compared there, so the plain password
    ''' is sent as a parameter.
    ''' </summary>
    Public Function fcnSQLBuscarAcceso(ByVal oUsuario As String, ByVal oClave As String) As DataTable
        Dim vDataAdapter As New MySqlDataAdapter
        Dim vDataTable As New DataTable

        Dim conexion As MySqlConnection = Nothing
        Try
            Dim ParamId_SuCliente As New MySqlParameter("@usuario", MySqlDbType.Text)
            ParamId_SuCliente.Value = oUsuario

            Dim ParamNo_Cliente As New MySqlParameter("@clave", MySqlDbType.String)
            ParamNo_Cliente.Value = oClave

            conexion = New MySqlConnection(tblTablasInternas.oConexionString)
            Dim cmd As MySqlCommand = conexion.CreateCommand()
            cmd.CommandType = CommandType.Text

            conexion.Open()

            cmd.Connection = conexion
            cmd.Parameters.Add(ParamId_SuCliente)
            cmd.Parameters.Add(ParamNo_Cliente)

            ' A row is returned only when the name matches, the decrypted CLAVE equals @clave and
            ' ACTIVO is 'S'. The PDF password is returned decrypted and cast to text of up to 45
            ' characters.
            cmd.CommandText = "SELECT ID_USUARIO, NOMBRE_APELLIDO, IMAGEN AS FOTO, " & _
                              "CAST(AES_DECRYPT(CLAVE_PDF,'AES_KEY_PLACEHOLDER') AS CHAR(45)) AS CLAVE_PDF " & _
                              "FROM ACCUSUARIOS " & _
                              "WHERE USUARIO = @usuario " & _
                              "AND AES_DECRYPT(CLAVE,'AES_KEY_PLACEHOLDER') = @clave " & _
                              "and activo = 'S'"
            vDataAdapter.SelectCommand = cmd
            vDataAdapter.Fill(vDataTable)

            Return vDataTable

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            If conexion IsNot Nothing Then conexion.Close()
        End Try
    End Function

    ''' <summary>
    ''' Raises the server-wide packet limit. Being GLOBAL, it affects connections opened afterwards
    ''' and needs a MySQL account allowed to change global variables; otherwise the error is
    ''' rethrown.
    ''' </summary>
    Public Sub pdmConfigurarMax_Allowed_Packet()

        Dim conexion As MySqlConnection = Nothing
        Try
            conexion = New MySqlConnection(tblTablasInternas.oConexionString)
            Dim cmd As MySqlCommand = conexion.CreateCommand()
            cmd.CommandType = CommandType.Text

            conexion.Open()

            cmd.Connection = conexion

            ' 32*1024*1024 evaluates on the server to 33554432 bytes.
            cmd.CommandText = "SET GLOBAL max_allowed_packet=32*1024*1024;"

            cmd.ExecuteNonQuery()
            conexion.Close()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            If conexion IsNot Nothing Then conexion.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads the current packet limit from the Value column of SHOW VARIABLES. This is the value
    ''' pdmConfigurarMax_Allowed_Packet sets.
    ''' </summary>
    Public Function fcnConsultarMax_Allowed_Packet() As Long

        Dim conexion As MySqlConnection = Nothing
        Try
            Dim vDataAdapter As New MySqlDataAdapter
            Dim vDataTable As New DataTable

            conexion = New MySqlConnection(tblTablasInternas.oConexionString)
            Dim cmd As MySqlCommand = conexion.CreateCommand()
            cmd.CommandType = CommandType.Text

            conexion.Open()

            cmd.Connection = conexion

            cmd.CommandText = "show variables like 'max_allowed_packet';"

            vDataAdapter.SelectCommand = cmd
            vDataAdapter.Fill(vDataTable)

            Dim vRow As DataRow = vDataTable(0)
            Return CLng(vRow("VALUE"))

        Catch ex As Exception
            ' Any failure, including an empty result, yields 0, so callers cannot tell an error
            ' from a zero setting.
            Return 0
        Finally
            If conexion IsNot Nothing Then conexion.Close()
        End Try
    End Function

    ''' <summary>
    ''' Empties the user and permission tables of the form's dataset and binds the two grids to them
    ''' again, leaving both grids blank but still bound.
    ''' </summary>
    Protected Friend Sub pdmColumnasLimpiar()
        frmUsuarios.DsFormUsuarios.Tables("ACCUSUARIOS").Clear()
        frmUsuarios.DsFormUsuarios.Tables("ACCPERMISOS").Clear()

        frmUsuarios.dgBase.DataSource = frmUsuarios.DsFormUsuarios.Tables("ACCUSUARIOS")
        frmUsuarios.dgPerfiles.DataSource = frmUsuarios.DsFormUsuarios.Tables("ACCPERMISOS")
    End Sub

    ''' <summary>
    ''' Walks the form's controls two levels down and hands each second-level control to
    ''' pdmColumnasNombres. Grids are therefore found only when they sit below that level.
    ''' </summary>
    Public Sub pdmDataGridColumnas(ByVal oForm As Form)
        Dim bolReturn As Boolean = False
        For Each control As Control In oForm.Controls
            For Each ctrl As Control In control.Controls
                pdmColumnasNombres(ctrl)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Recursively searches the children of co for the grids named dgBase and dgPerfiles, hides
    ''' their internal columns and sets readable headers. Columns are looked up by name, so each
    ''' grid must already be bound to data that has these columns.
    ''' </summary>
    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)

        For Each ctl As Control In co.Controls

            If TypeOf ctl Is DataGridView Then
                With CType(ctl, DataGridView)
                    Dim vNombre As String = .Name

                    If vNombre = "dgBase" Then
                        'Ocultar columnas
                        With .Columns
                            .Item("MAIL").Visible = False
                            .Item("ACTIVO").Visible = False
                            .Item("FOTO").Visible = False

                            .Item("AUD_FEC_MODIF").Visible = False
                            .Item("CLAVE").Visible = False
                            .Item("CLAVE_PDF").Visible = False

                            .Item("ID_USUARIO").HeaderText = "ID"
                            .Item("USUARIO").HeaderText = "Usuario"
                            .Item("NOMBRE_APELLIDO").HeaderText = "Nombre, Apellido"
                        End With
                    ElseIf vNombre = "dgPerfiles" Then
                        'Ocultar columnas
                        With .Columns
                            .Item("ID_USUARIO").Visible = False
                            .Item("ID_PERFIL").Visible = False
                            .Item("ID_PERMISO").Visible = False

                            .Item("DESCRIPCION").HeaderText = "Descripción"
                        End With
                    End If
                End With
            Else
                pdmColumnasNombres(ctl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Compares the MINOR and BUILD columns of the first VERSION row with the running application's
    ''' version; MAJOR and REVISION are not compared. On a mismatch it asks objUpdate to upgrade
    ''' from the database's version and returns its result.
    ''' </summary>
    Protected Friend Function fcnSQLVerificoVersion() As Boolean
        Dim vDataAdapter As New MySqlDataAdapter
        Dim vDataTable As New DataTable
        Dim bolResult As Boolean = False
        Dim conexion As MySqlConnection = Nothing

        Try

            Dim vSql As String = Nothing
            Dim vResult As Integer = 0

            conexion = New MySqlConnection(tblTablasInternas.oConexionString)
            Dim cmd As MySqlCommand = conexion.CreateCommand()
            cmd.CommandType = CommandType.Text

            conexion.Open()

            cmd.Connection = conexion

            cmd.CommandText = "SELECT ID_VERSION, DESCRIPCION, MAJOR, MINOR, BUILD, REVISION FROM VERSION"

            vDataAdapter.SelectCommand = cmd
            vDataAdapter.Fill(vDataTable)
            Dim vdrowVersion As DataRow = vDataTable(0)

            If vdrowVersion Is Nothing Then
                bolResult = False
            ElseIf CInt(vdrowVersion("MINOR")) = My.Application.Info.Version.Minor And CInt(vdrowVersion("BUILD")) = My.Application.Info.Version.Build Then
                bolResult = True
            Else
                'Debo actualizar esta base a la siguiente versión
                If objUpdate.fcnUpdate(CInt(vdrowVersion("MINOR")), CInt(vdrowVersion("BUILD"))) Then
                    bolResult = True
                Else
                    'Actualización fallida
                    bolResult = False
                End If
            End If

            conexion.Close()
            Return bolResult

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            If conexion IsNot Nothing Then conexion.Close()
        End Try

    End Function

    ''' <summary>
    ''' Checks the licence row in LICENCIA against each entry of tblTablasInternas.lstTagsLicencia.
    ''' It inserts the row when it is absent and may rewrite it for a CONTRATO licence. Failure
    ''' reasons go to tblTablasInternas.oErrorVerificacion.
    ''' </summary>
    Protected Friend Function fcnSQLVerificoLicenciaEnLaBase() As Boolean
        Dim vDataAdapter As New MySqlDataAdapter
        Dim vDataTable As New DataTable
        Dim bolResult As Boolean = False

        Try

            Dim vSql As String = Nothing
            Dim vResult As Integer = 0

            Dim conexion As New MySqlConnection(tblTablasInternas.oConexionString)
            Dim cmd As MySqlCommand = conexion.CreateCommand()
            cmd.CommandType = CommandType.Text

            conexion.Open()

            cmd.Connection = conexion

            cmd.CommandText = "SELECT ID_LICENCIA, DESCRIPCION, CODIGOVERIFICADOR,CODIGOCONTROL,FECHAVENCIMIENTO FROM LICENCIA"

            vDataAdapter.SelectCommand = cmd
            vDataAdapter.Fill(vDataTable)
            Dim vdrowLicencia As DataRow = vDataTable(0)

            ' In this branch the command text and parameters are rebuilt on each pass, and the
            ' command runs once after the loop, inside one transaction, with the text and
            ' parameters from the last entry.
            If vdrowLicencia Is Nothing Then
                Dim vtransaction As MySqlTransaction = conexion.BeginTransaction()
                cmd.Transaction = vtransaction
                For Each oTagsLicencia As cseTagsLicencia In tblTablasInternas.lstTagsLicencia
                    vSql = "INSERT INTO licencia ("
                    vSql += "id_licencia, "
                    vSql += "descripcion, "
                    vSql += "codigoverificador, "
                    vSql += "codigocontrol, "
                    vSql += "fechavencimiento, "
                    vSql += "aud_fec_alta, "
                    vSql += "aud_usuario_alta, "
                    vSql += "aud_fec_modif, "
                    vSql += "aud_usuario_modif)"

                    vSql += "VALUES("
                    ' The licence row is always written with id 1, which is the id the CONTRATO
                    ' update targets.
                    vSql += "1," & vbCrLf
                    vSql += "@descripcion," & vbCrLf
                    vSql += "@codigoverificador," & vbCrLf
                    vSql += "@codigocontrol," & vbCrLf
                    vSql += "@fechavencimiento," & vbCrLf
                    vSql += "'" & objFunciones.fcnFechaActualyyyyMMddHHmmss & "'," & vbCrLf
                    vSql += "'Operador'," & vbCrLf
                    vSql += "'" & objFunciones.fcnFechaActualyyyyMMddHHmmss & "'," & vbCrLf
                    vSql += "'Operador')" & vbCrLf

                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@descripcion", oTagsLicencia.TipoLicencia)
                    cmd.Parameters.AddWithValue("@codigoverificador", oTagsLicencia.CodigoVerificador)
                    cmd.Parameters.AddWithValue("@codigocontrol", oTagsLicencia.CodigoControl)
                    cmd.Parameters.AddWithValue("@fechavencimiento", oTagsLicencia.FechaVencimiento)
                Next

                cmd.CommandText = vSql
                cmd.ExecuteNonQuery()
                vtransaction.Commit()
                bolResult = True
            Else
                ' The owner's CUIT comes from the first row of the PROPIETARIO_BSQ parameters
                ' table, which must already be loaded.
                Dim vdrowParametros As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)
                Dim vCuit As String = vdrowParametros("CUIT").ToString
                For Each oTagsLicencia As cseTagsLicencia In tblTablasInternas.lstTagsLicencia
                    ' Number of days from the stored expiry to the entry's expiry, both turned
                    ' into dd/MM/yyyy text before CDate parses them under the current culture.
                    vResult = CInt(DateDiff(DateInterval.Day, CDate(fcnDevolverFechaConBarra(vdrowLicencia("FECHAVENCIMIENTO").ToString)), CDate(fcnDevolverFechaConBarra(oTagsLicencia.FechaVencimiento))))
                    ' With Option Compare Text, these string comparisons ignore case. bolResult is
                    ' set True by any passing entry; DEMO and JOVENESABOGADOS failures only record
                    ' a message, while a CONTRATO failure also sets False.
                    If oTagsLicencia.TipoLicencia = "DEMO" Then
                        'Para la demo verifico sólo que coincida la fecha de vencimiento en el sistema con la guardada en la base
                        If oTagsLicencia.CodigoVerificador = vdrowLicencia("CODIGOVERIFICADOR").ToString And oTagsLicencia.FechaVencimiento = vdrowLicencia("FECHAVENCIMIENTO").ToString Then
                            bolResult = True
                        Else
                            tblTablasInternas.oErrorVerificacion = " DM - El código verificador o la fecha de vencimiento no son correctos."
                        End If
                    ElseIf oTagsLicencia.TipoLicencia = "JOVENESABOGADOS" Then
                        'Para jovenesAbogados verifico que Siempre tenga el mismo codigo verificador.
                        If oTagsLicencia.CodigoVerificador = vdrowLicencia("CODIGOVERIFICADOR").ToString Then
                            bolResult = True
                        Else
                            tblTablasInternas.oErrorVerificacion = " JV - El código verificador no es correcto."
                        End If
                    ElseIf oTagsLicencia.TipoLicencia = "CONTRATO" Then
                        ' A first command-line argument, when given, replaces the entry's
                        ' verification code before it is compared.
                        If fcnParametroEntrada() IsNot Nothing Then
                            oTagsLicencia.CodigoVerificador = fcnParametroEntrada()
                        End If
                        If oTagsLicencia.CodigoVerificador = vdrowLicencia("CODIGOVERIFICADOR").ToString _
                            And oTagsLicencia.Cuit = vCuit Then
                            bolResult = True
                        ElseIf oTagsLicencia.Bloqueado = "A" And oTagsLicencia.Cuit = vCuit Then
                            Dim vtransaction As MySqlTransaction = conexion.BeginTransaction()
                            cmd.Transaction = vtransaction

                            vSql = "UPDATE licencia SET " & vbCrLf
                            vSql += "descripcion = @descripcion," & vbCrLf
                            vSql += "codigoverificador = @codigoverificador," & vbCrLf
                            vSql += "codigocontrol = @codigocontrol," & vbCrLf
                            vSql += "fechavencimiento = @fechavencimiento," & vbCrLf
                            vSql += "aud_fec_modif = '" & objFunciones.fcnFechaActualyyyyMMddHHmmss & "'," & vbCrLf
                            vSql += "aud_usuario_modif = 'Operador'" & vbCrLf
                            vSql += "WHERE id_licencia  = '1'"

                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@descripcion", oTagsLicencia.TipoLicencia)
                            cmd.Parameters.AddWithValue("@codigoverificador", oTagsLicencia.CodigoVerificador)
                            cmd.Parameters.AddWithValue("@codigocontrol", oTagsLicencia.CodigoControl)
                            cmd.Parameters.AddWithValue("@fechavencimiento", oTagsLicencia.FechaVencimiento)

                            cmd.CommandText = vSql
                            cmd.ExecuteNonQuery()
                            vtransaction.Commit()
                            bolResult = True
                        Else
                            tblTablasInternas.oErrorVerificacion = "CT - El código verificador o el CUIT no son correctos."
                            bolResult = False
                        End If
                    End If
                Next
            End If

            conexion.Close()
            Return bolResult
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Function
    ''' <summary>
    ''' Rearranges an eight-character yyyyMMdd string into dd/MM/yyyy using character positions
    ''' only. For example, "ABCDEFGH" gives "GH/EF/ABCD", and shorter input leaves some parts empty.
    ''' </summary>
    Public Function fcnDevolverFechaConBarra(ByVal oFecha As String) As String
        Dim strFechaR As String
        strFechaR = Mid(oFecha, 7, 2) + "/" + Mid(oFecha, 5, 2) + "/" + Mid(oFecha, 1, 4)
        Return strFechaR
    End Function

    ''' <summary>
    ''' Reloads ID_USUARIO, USUARIO, NOMBRE_APELLIDO and ACTIVO from ACCUSUARIOS into the
    ''' ACCUSUARIOS_BSQ table, through the component's SQL builder and adapter. It returns the
    ''' class's shared dataset.
    ''' </summary>
    Protected Friend Function fcnUsuarios(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet
        Try
            oNetBDAdaptador.pdmConectar()

            strSQL = Nothing
            NetBDStr = New NetComponentes.NetBDStr
            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_USUARIO")
            NetBDStr.pdmBDSetValue("USUARIO")
            NetBDStr.pdmBDSetValue("NOMBRE_APELLIDO")
            NetBDStr.pdmBDSetValue("ACTIVO")

            strSQL = NetBDStr.fcnBDCrearSelectSql("ACCUSUARIOS")
            ' The table is cleared first so that repeated calls replace its rows instead of adding
            ' to them.
            dsetUsuarios.Tables("ACCUSUARIOS_BSQ").Clear()

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetUsuarios.Tables("ACCUSUARIOS_BSQ"))
            oNetBDAdaptador.BDAdaptador.pdmCerrar()

            Return dsetUsuarios

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Returns the first argument after the program path, or Nothing when there is none or reading
    ''' the arguments fails.
    ''' </summary>
    Protected Friend Function fcnParametroEntrada() As String
        Try
            If System.Environment.GetCommandLineArgs.Length > 1 Then
                Return System.Environment.GetCommandLineArgs(1).ToString()
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class
