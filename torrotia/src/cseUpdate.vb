Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Security
Imports System.Security.Cryptography
Imports System.IO.Compression
Imports System.IO.File
Imports System.Data
Imports NetComponentes

''' <summary>
''' Upgrades the iusdb schema one version step at a time and records each new version in the VERSION
''' table.
''' </summary>
Public Class cseUpdate
    ''' <summary>
    ''' Scratch buffer for each DDL statement. Every step starts it with "=" before appending, so no
    ''' text carries over from one step or method to the next.
    ''' </summary>
    Private strSQL As String
    ''' <summary>
    ''' Each upgrade method puts a new connection here and closes it in its Finally block. The field
    ''' is shared, so two upgrades must not run at the same time on one instance.
    ''' </summary>
    Private oConexion As MySqlConnection
    ''' <summary>
    ''' Used only for the current timestamp written into the audit columns.
    ''' </summary>
    Dim objFunciones As NetComponentes.NetFunciones = New NetComponentes.NetFunciones
    ''' <summary>
    ''' Each upgrade method replaces this with a new instance before it builds the VERSION update,
    ''' so values and where-clauses from an earlier call are not reused.
    ''' </summary>
    Dim NetBDStr As NetComponentes.NetBDStr = New NetComponentes.NetBDStr
    ''' <summary>
    ''' The constructor sets its database type once. Each upgrade then points it at the same
    ''' connection string and opens a second connection, separate from oConexion, for the data
    ''' writes that follow the schema commit.
    ''' </summary>
    Private NetBDAdaptador As NetComponentes.NetBDAdaptador = New NetComponentes.NetBDAdaptador
    Dim objLog As NetComponentes.NetLog = New NetComponentes.NetLog
    ''' <summary>
    ''' pdmEnviarMail sets the server, port, credentials and sender on this object before every
    ''' send.
    ''' </summary>
    Dim objMail As NetComponentes.NetMail = New NetComponentes.NetMail

    ''' <summary>
    ''' The adaptador type must be MySql before any upgrade step calls pdmConectar.
    ''' </summary>
    Sub New()
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
    End Sub

    Protected Friend Function fcnUpdate(ByVal oMinor As Integer, ByVal oBuild As Integer) As Boolean
        Dim blnRes As Boolean = False
        Try
            ' The three checks are separate Ifs, not ElseIf. A step does not change oMinor or
            ' oBuild, so a later check cannot match in the same call.
            If oMinor = 4 And oBuild = 5 Then
                blnRes = fcnPQ34540_36648()
            End If
            If oMinor = 6 And oBuild = 6 Then
                blnRes = fcnPQ36661_312690()
            End If
            If oMinor = 12 And oBuild = 6 Then
                blnRes = fcnPQ312690_4156156()
            End If
            ' Each step either returns True or throws. A False result therefore means no step
            ' matched the given numbers.
            Return blnRes
        Catch ex As Exception
            ' Callers receive a plain Exception carrying only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnPQ36661_312690() As Boolean
        ' tblTablasInternas.oConexionString must be set before any upgrade runs. The same string
        ' feeds both the MySqlConnection here and NetBDAdaptador later.
        oConexion = New MySqlConnection(tblTablasInternas.oConexionString)
        Dim oCmdUpdate As MySqlCommand = oConexion.CreateCommand()
        Dim oTrans As MySqlTransaction = Nothing
        Dim oReturn As String = ""

        Try
            oConexion.Open()
            ' MySQL commits every ALTER TABLE and CREATE TABLE implicitly. This transaction
            ' therefore does not undo sub-steps that already ran if a later one fails.
            oTrans = oConexion.BeginTransaction
            oCmdUpdate.Connection = oConexion
            oCmdUpdate.Transaction = oTrans
            ' VAR_PATH_LOG is the log file path used by every log and mail call in this class.
            objLog.pdmLog(VAR_PATH_LOG, "Inicio actualizacion a versión 3.12.6.90", False)

            ' Existing tables are altered only when present and still without the new columns, and
            ' new tables are created only when absent, so a rerun skips the steps already done. LIKE
            ' without wildcards matches the exact table name, in any schema.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'DATOSLABORALES' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'OBSERVACIONES')"
            ' CInt turns the COUNT(*) result into a number. The ALTER runs only on exactly 1. A
            ' result of 0 means the table is missing or already has the column. If a table of that
            ' name exists in more than one schema, the count rises above 1 and this step is
            ' skipped as well.
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                ' The ALTER is tied to the iusdb schema, while the check above looks in every
                ' schema on the server.
                strSQL = "ALTER TABLE iusdb.datoslaborales "
                strSQL &= "ADD COLUMN observaciones TEXT, "
                strSQL &= " ADD COLUMN nro_beneficiario VARCHAR(250),"
                strSQL &= " ADD COLUMN regimen VARCHAR(250)"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                ' The first label is assigned rather than appended. When step 1 is skipped, the
                ' text therefore starts with " - ". For example, if only step 2 runs, oReturn is "
                ' - 2/6".
                oReturn = "1/6"
            End If

            ' Only archivoblob is checked, and it stands for all seven new columns. If archivoblob
            ' exists, the whole ALTER is skipped, even when some of the other columns are absent.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'EXPEDIENTESACTUACIONES' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'ARCHIVOBLOB')"
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.expedientesactuaciones "
                ' MEDIUMBLOB holds up to 16,777,215 bytes per stored file.
                strSQL &= "ADD COLUMN archivoblob MEDIUMBLOB, "
                strSQL &= " ADD COLUMN pagesettingblob TEXT,"
                strSQL &= " ADD COLUMN tipo_archivoblob VARCHAR(250),"
                strSQL &= " ADD COLUMN descripcionblob TEXT,"
                strSQL &= " ADD COLUMN tamanoblob DOUBLE,"
                strSQL &= " ADD COLUMN nombreblob VARCHAR(45),"
                ' NOT NULL with a default fills the new column with 'N' on every existing row.
                strSQL &= " ADD COLUMN mar_seleccionado VARCHAR(1) NOT NULL DEFAULT 'N'"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oReturn &= " - 2/6"
            End If

            ' Creation uses the opposite test: it runs only when the count is 0. A table of this
            ' name in any schema on the server prevents the CREATE.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME LIKE 'EXPEDIENTESADJUNTOSBLOB'"
            If CInt(oCmdUpdate.ExecuteScalar) = 0 Then
                strSQL = "CREATE TABLE iusdb.expedientesadjuntosblob ("
                strSQL &= "id_expedienteadjuntoblob INT(11) NOT NULL auto_increment,"
                strSQL &= "id_expediente INT(11) NOT NULL,"
                strSQL &= "descripcion TEXT,"
                strSQL &= "nombre VARCHAR(45) NOT NULL,"
                strSQL &= "archivoblob MEDIUMBLOB NOT NULL,"
                strSQL &= "pagesetting TEXT NOT NULL,"
                strSQL &= "tipo_archivo VARCHAR(250) NOT NULL,"
                strSQL &= "mar_seleccionado VARCHAR(1) NOT NULL DEFAULT 'N',"
                strSQL &= "tamano DOUBLE NOT NULL,"
                strSQL &= "aud_fec_alta datetime NOT NULL,"
                strSQL &= "aud_usuario_alta varchar(45) NOT NULL,"
                strSQL &= "aud_fec_modif datetime NOT NULL,"
                strSQL &= "aud_usuario_modif varchar(45) NOT NULL,"
                strSQL &= "PRIMARY KEY  (id_expedienteadjuntoblob),"
                strSQL &= "KEY expedientesadjuntosblob_1 (id_expediente),"
                ' expedientes must already exist for this foreign key, or the CREATE fails.
                strSQL &= "CONSTRAINT expedientesadjuntosblob_1 FOREIGN KEY (id_expediente) REFERENCES expedientes (id_expediente))"
                ' The closing parenthesis of the column list sits at the end of the CONSTRAINT
                ' line, so the table options follow it directly.
                strSQL &= "ENGINE=InnoDB DEFAULT CHARSET=latin1;"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oReturn &= " - 3/6"
            End If
            ' Same pattern as the table above, but for person-level attachments keyed by
            ' id_persona instead of id_expediente.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME LIKE 'DATOSADJUNTOSBLOB'"
            If CInt(oCmdUpdate.ExecuteScalar) = 0 Then
                strSQL = "CREATE TABLE iusdb.datosadjuntosblob ("
                strSQL &= "id_datoadjuntoblob INT(11) NOT NULL auto_increment,"
                strSQL &= "id_persona INT(11) NOT NULL,"
                strSQL &= "descripcion TEXT,"
                strSQL &= "nombre VARCHAR(45) NOT NULL,"
                strSQL &= "archivoblob MEDIUMBLOB NOT NULL,"
                strSQL &= "pagesetting TEXT NOT NULL,"
                strSQL &= "tipo_archivo VARCHAR(250) NOT NULL,"
                strSQL &= "mar_seleccionado VARCHAR(1) NOT NULL DEFAULT 'N',"
                strSQL &= "tamano DOUBLE NOT NULL,"
                strSQL &= "aud_fec_alta datetime NOT NULL,"
                strSQL &= "aud_usuario_alta varchar(45) NOT NULL,"
                strSQL &= "aud_fec_modif datetime NOT NULL,"
                strSQL &= "aud_usuario_modif varchar(45) NOT NULL,"
                strSQL &= "PRIMARY KEY  (id_datoadjuntoblob),"
                strSQL &= "KEY datosadjuntosblob (id_persona),"
                ' personas must already exist for this foreign key, or the CREATE fails.
                strSQL &= "CONSTRAINT datosadjuntosblob FOREIGN KEY (id_persona) REFERENCES personas (id_persona))"
                strSQL &= "ENGINE=InnoDB DEFAULT CHARSET=latin1;"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oReturn &= " - 4/6"
            End If
            ' eventos gets the same blob columns as expedientesactuaciones except
            ' mar_seleccionado. Again, archivoblob alone decides whether the ALTER runs.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'EVENTOS' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'ARCHIVOBLOB')"
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.eventos "
                strSQL &= "ADD COLUMN archivoblob MEDIUMBLOB, "
                strSQL &= " ADD COLUMN pagesettingblob TEXT,"
                strSQL &= " ADD COLUMN tipo_archivoblob VARCHAR(250),"
                strSQL &= " ADD COLUMN tamanoblob DOUBLE,"
                strSQL &= " ADD COLUMN nombreblob VARCHAR(45),"
                strSQL &= " ADD COLUMN descripcionblob TEXT"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oReturn &= " - 5/6"
            End If


            ' expedientespruebas gets the same six blob columns as eventos, under the same
            ' single-column check.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'EXPEDIENTESPRUEBAS' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'ARCHIVOBLOB')"
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.expedientespruebas "
                strSQL &= "ADD COLUMN archivoblob MEDIUMBLOB, "
                strSQL &= " ADD COLUMN pagesettingblob TEXT,"
                strSQL &= " ADD COLUMN tipo_archivoblob VARCHAR(250),"
                strSQL &= " ADD COLUMN tamanoblob DOUBLE,"
                strSQL &= " ADD COLUMN nombreblob VARCHAR(45),"
                strSQL &= " ADD COLUMN descripcionblob TEXT"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oReturn &= " - 6/6"
            End If


            ' Given MySQL's implicit commits after DDL, this mainly ends the transaction. The
            ' steps that ran are already permanent at this point.
            oTrans.Commit()

            ' The version row is written on a separate connection after the schema commit. If this
            ' write fails, the schema changes stay but the stored version is not advanced, so the
            ' same step is chosen again next time.
            NetBDStr = New NetComponentes.NetBDStr
            NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
            NetBDAdaptador.pdmConectar()
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            ' Clears the value and where lists before the VERSION row is built, so only the
            ' columns set below reach the UPDATE.
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("DESCRIPCION", "Version Actualizada 312690")
            NetBDStr.pdmBDSetValue("MAJOR", "3")
            NetBDStr.pdmBDSetValue("MINOR", "12")
            NetBDStr.pdmBDSetValue("BUILD", "6")
            NetBDStr.pdmBDSetValue("REVISION", "90")
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", "UPDATE")
            ' VERSION keeps a single row with ID_VERSION 1, which is overwritten rather than
            ' appended to.
            NetBDStr.pdmBDSetWhere("ID_VERSION", " = ", 1)
            ' fcnBDCrearUpdateSql builds the UPDATE statement for VERSION from the lists filled
            ' above. fcnBDUpdate then runs it inside the adaptador transaction opened before.
            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("VERSION"), NetBDStr)
            NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            ' Closes the adaptador connection only on success. If anything between pdmConectar and
            ' here throws, this method's Finally block does not close it.
            NetBDAdaptador.BDAdaptador.pdmCerrar()

            ' The count text is oReturn. It is empty when every step had already been applied.
            objLog.pdmLog(VAR_PATH_LOG, "Fin actualizacion a versión 3.12.6.90 - Conteo " + oReturn, False)
            ' The mail is sent only after the version row is committed. A mail failure still
            ' raises to the caller even though the upgrade is already stored.
            pdmEnviarMail("3.12.6.90")

            ' True is returned only after the log entry and the mail both succeed.
            Return True

        Catch ex As Exception
            ' Only the message is passed on. The original exception type and stack trace are not
            ' kept, and fcnUpdate wraps it once more.
            Throw New Exception(ex.Message)
        Finally
            ' oTrans stays Nothing when Open or BeginTransaction fails, so it is disposed only if
            ' it was created.
            If oTrans IsNot Nothing Then oTrans.Dispose()
            ' Runs on both success and failure, and releases the schema connection opened at the
            ' start of the method.
            oConexion.Close()
        End Try

    End Function

    ''' <summary>
    ''' Sends the upgrade notice through mail account 1. The body has nine lines: four with the
    ''' owner's data from the PROPIETARIO_BSQ parameters table, two separator lines, and three
    ''' describing the upgrade. The subject carries the version text and the owner's name.
    ''' tblTablasInternas.dsetParametros must already be loaded. Any failure here propagates to the
    ''' upgrade method that called it.
    ''' </summary>
    Sub pdmEnviarMail(ByVal oDescripcion As String)
        ' An upper bound of 8 gives nine body lines.
        Dim oCuerpo(8) As String
        Dim sCorreos As New List(Of String)
        Dim sAdjuntos As New List(Of String)
        ' PROPIETARIO_BSQ needs at least one row. The owner's name, CUIT, phone and mail go into
        ' the body, and the name also goes into the subject.
        Dim dtrParam As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ")(0)
        ' fcnBuscarCorreosCuentas returns a DataTable. Select then filters it to the row with
        ' ID_CORREOCUENTA 1.
        Dim oCCtas As New torrotia.cseCorreosCuentas

        oCuerpo(0) = "Propietario: " & dtrParam.Item("NOMBRE").ToString
        oCuerpo(1) = "Cuit: " & dtrParam.Item("CUIT").ToString
        oCuerpo(2) = "Telefono: " & dtrParam.Item("TELEFONO").ToString
        oCuerpo(3) = "Mail: " & dtrParam.Item("MAIL").ToString
        oCuerpo(4) = "-------------------------------"
        oCuerpo(5) = "Tipo: Actualizacion"
        oCuerpo(6) = "Asunto: Actualizacion Software"
        oCuerpo(7) = "-------------------------------"
        oCuerpo(8) = "Asunto: Actualizacion Software a versión " & oDescripcion

        ' Mail account 1 must exist. Otherwise FirstOrDefault yields Nothing and the next line
        ' throws.
        Dim drCorreoCuenta As DataRow = oCCtas.fcnBuscarCorreosCuentas(0, True).Select("ID_CORREOCUENTA = 1").FirstOrDefault

        objMail.Smtp = drCorreoCuenta.Item("SMTP").ToString
        ' CInt throws if PUERTO is DBNull or not numeric, which stops the send before any mail
        ' goes out.
        objMail.Puerto = CInt(drCorreoCuenta.Item("PUERTO"))
        objMail.MailUsuario = drCorreoCuenta.Item("USUARIO").ToString
        objMail.MailPasword = drCorreoCuenta.Item("PASSWORD").ToString
        objMail.From = drCorreoCuenta.Item("DIRECCION").ToString
        ' oSSl stays False for any SSL_ACTIVO value other than S, including an empty one.
        Dim oSSl As Boolean
        ' Option Compare Text makes this comparison case-insensitive, so "s" also turns SSL on.
        If drCorreoCuenta.Item("SSL_ACTIVO").ToString = "S" Then
            oSSl = True
        Else
            oSSl = False
        End If
        ' The notice is sent to the sending account's own address.
        sCorreos.Add(drCorreoCuenta.Item("DIRECCION").ToString)
        objMail.fcnEnviarMail(sCorreos, "[ASISTENTE] [  Actualización de Software a versión " & oDescripcion & " ] " & dtrParam.Item("NOMBRE").ToString, oCuerpo, sAdjuntos, VAR_PATH_LOG, oSSl, Nothing)

    End Sub
    ''' <summary>
    ''' Creates estadostareas and then expedientestareas, each only when absent, and commits the
    ''' schema connection. In one adaptador transaction it then seeds five task states, if
    ''' estadostareas was created in this run, and stamps VERSION as 3.6.6.48. Unlike the other two
    ''' steps, it writes no log entry and sends no mail.
    ''' </summary>
    Function fcnPQ34540_36648() As Boolean
        oConexion = New MySqlConnection(tblTablasInternas.oConexionString)
        Dim oCmdUpdate As MySqlCommand = oConexion.CreateCommand()
        Dim oTrans As MySqlTransaction = Nothing
        ' Becomes True only after the CREATE for estadostareas succeeds. It is the sole signal
        ' that the new table needs its seed rows.
        Dim oIns As Boolean = False

        Try
            oConexion.Open()
            oTrans = oConexion.BeginTransaction
            oCmdUpdate.Connection = oConexion
            oCmdUpdate.Transaction = oTrans

            ' A count of 0 triggers the CREATE. The table name is matched in every schema, not
            ' only in iusdb.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME LIKE 'ESTADOSTAREAS'"
            If CInt(oCmdUpdate.ExecuteScalar) = 0 Then
                strSQL = "CREATE TABLE  iusdb.estadostareas ("
                strSQL &= "id_estadotarea int(11) NOT NULL auto_increment,"
                strSQL &= "descripcion varchar(45) NOT NULL,"
                strSQL &= "activo varchar(1) NOT NULL,"
                strSQL &= "aud_fec_alta datetime NOT NULL,"
                strSQL &= "aud_usuario_alta varchar(45) NOT NULL,"
                strSQL &= "aud_fec_modif datetime NOT NULL,"
                strSQL &= "aud_usuario_modif varchar(45) NOT NULL,"
                strSQL &= "PRIMARY KEY  (id_estadotarea),"
                strSQL &= "UNIQUE KEY descripcion (descripcion))"
                strSQL &= "ENGINE=InnoDB DEFAULT CHARSET=latin1;"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oIns = True
            End If
            ' This must run after estadostareas exists, because expedientestareas has a foreign
            ' key to it. accusuarios and expedientes must already exist for the other two keys.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME LIKE 'EXPEDIENTESTAREAS'"
            ' No flag is kept for this table, because expedientestareas gets no seed data.
            If CInt(oCmdUpdate.ExecuteScalar) = 0 Then
                strSQL = "CREATE TABLE iusdb.expedientestareas ("
                strSQL &= "id_expedientetarea int(11) NOT NULL auto_increment,"
                strSQL &= "id_expediente int(11) NOT NULL,"
                strSQL &= "id_usuario int(11) NOT NULL,"
                strSQL &= "id_estadotarea int(11) NOT NULL,"
                strSQL &= "asunto varchar(200) NOT NULL,"
                strSQL &= "fecha_inicio date NOT NULL,"
                strSQL &= "fecha_fin date NOT NULL,"
                strSQL &= "prioridad int(11) NOT NULL,"
                strSQL &= "por_realizado int(11) NOT NULL,"
                strSQL &= "descripcion text,"
                strSQL &= "horasasignadas int(11) NOT NULL,"
                strSQL &= "horasrealizadas int(11) NOT NULL,"
                strSQL &= "facturacion text,"
                strSQL &= "privada varchar(1) NOT NULL,"
                strSQL &= "aud_fec_alta datetime NOT NULL,"
                strSQL &= "aud_usuario_alta varchar(45) NOT NULL,"
                strSQL &= "aud_fec_modif datetime NOT NULL,"
                strSQL &= "aud_usuario_modif varchar(45) NOT NULL,"
                strSQL &= "PRIMARY KEY  (id_expedientetarea),"
                strSQL &= "KEY expedientestareas_1 (id_usuario),"
                strSQL &= "KEY expedientestareas_2 (id_expediente),"
                strSQL &= "KEY expedientestareas_3 (id_estadotarea),"
                strSQL &= "CONSTRAINT expedientestareas_1 FOREIGN KEY (id_usuario) REFERENCES accusuarios (id_usuario),"
                strSQL &= "CONSTRAINT expedientestareas_2 FOREIGN KEY (id_expediente) REFERENCES expedientes (id_expediente),"
                strSQL &= "CONSTRAINT expedientestareas_3 FOREIGN KEY (id_estadotarea) REFERENCES estadostareas (id_estadotarea))"
                strSQL &= "ENGINE=InnoDB DEFAULT CHARSET=latin1;"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
            End If

            ' Ends the schema transaction. The CREATEs that ran are already permanent through
            ' implicit commits.
            oTrans.Commit()
            ' The inner Try limits the rollback below to the adaptador transaction. The outer
            ' Catch only rethrows.
            Try
                NetBDStr = New NetComponentes.NetBDStr
                NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
                NetBDAdaptador.pdmConectar()
                NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                ' States are seeded only when estadostareas was created in this run, so existing
                ' states are not inserted a second time. The UNIQUE key on descripcion would also
                ' reject a repeated state.
                If oIns Then
                    ' States are inserted in this order. On a newly created table with default
                    ' auto_increment settings, they receive ids 1 to 5 in that same order.
                    Dim oLista As New List(Of String)
                    oLista.Add("SIN INICIAR")
                    oLista.Add("EN CURSO")
                    oLista.Add("COMPLETADA")
                    oLista.Add("CANCELADA")
                    oLista.Add("EN PAUSA")
                    For Each oEstado As String In oLista
                        ' Clears the previous state's values so each insert carries only its own
                        ' columns.
                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oEstado)
                        NetBDStr.pdmBDSetValue("ACTIVO", "S")
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", "Garrovex")
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", "Garrovex")
                        ' fcnBDCrearInserSql builds an INSERT from the current value list. Each
                        ' state therefore needs the list cleared and refilled first.
                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("ESTADOSTAREAS"), NetBDStr)
                    Next
                End If

                ' When states were seeded, the version update shares their transaction, so a
                ' failure below rolls back both.
                NetBDStr.fcnLimpiarListas()
                ' fcnLimpiarListas has just removed the last state's values, so this UPDATE
                ' carries only the version columns.
                NetBDStr.pdmBDSetValue("DESCRIPCION", "Version Actualizada 36648")
                NetBDStr.pdmBDSetValue("MAJOR", "3")
                NetBDStr.pdmBDSetValue("MINOR", "6")
                NetBDStr.pdmBDSetValue("BUILD", "6")
                NetBDStr.pdmBDSetValue("REVISION", "48")
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", "UPDATE")
                NetBDStr.pdmBDSetWhere("ID_VERSION", " = ", 1)
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("VERSION"), NetBDStr)
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
                NetBDAdaptador.BDAdaptador.pdmCerrar()
            Catch ex As Exception
                ' This undoes only the seed and version writes. The tables created above are
                ' already committed.
                NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                ' As in the other methods, only the message is rethrown, and the outer Catch wraps
                ' it again.
                Throw New Exception(ex.Message)
            End Try

            ' True is returned only after the seeds and the version row are committed.
            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            ' Closes the schema connection whether or not the adaptador part succeeded.
            oConexion.Close()
        End Try
    End Function
    Function fcnPQ312690_4156156() As Boolean
        ' Set to True right after pdmConectar and back to False right after the commit. It is True
        ' only while the adaptador connection is open with uncommitted work.
        Dim blnAdaptador As Boolean = False
        oConexion = New MySqlConnection(tblTablasInternas.oConexionString)
        Dim oCmdUpdate As MySqlCommand = oConexion.CreateCommand()
        Dim oTrans As MySqlTransaction = Nothing
        Dim oReturn As String = ""

        Try
            oConexion.Open()
            oTrans = oConexion.BeginTransaction
            oCmdUpdate.Connection = oConexion
            oCmdUpdate.Transaction = oTrans
            objLog.pdmLog(VAR_PATH_LOG, "Inicio actualizacion a versión 4.15.6.156", False)

            ' The single column nro_cuota decides whether both payment columns are added.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'COMPROBANTESFORMASPAGOS' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'NRO_CUOTA')"
            ' Existing payment rows get NULL in both new columns.
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.COMPROBANTESFORMASPAGOS "
                strSQL &= "ADD COLUMN nro_cuota INT, "
                strSQL &= " ADD COLUMN fecha_vencimiento DATETIME"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()

            End If

            ' This check tests only that the table exists, not the column definitions. The MODIFY
            ' therefore runs on every call of this step. Repeating it leaves the same two
            ' VARCHAR(250) definitions in place.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME LIKE 'DATOSPERSONALES'"
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.datospersonales "
                ' MODIFY redefines the whole column, so any attribute not restated here, such as
                ' NOT NULL or a default, is dropped.
                strSQL &= "MODIFY COLUMN mail VARCHAR(250), "
                strSQL &= " MODIFY COLUMN telefonoadicional VARCHAR(250)"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
                oReturn = "1/6"
            End If

            ' fecha_diligencia alone decides whether all four new columns are added.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'EXPEDIENTESPRUEBAS' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'FECHA_DILIGENCIA')"
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.EXPEDIENTESPRUEBAS "
                strSQL &= "ADD COLUMN fecha_diligencia DATETIME, "
                strSQL &= " ADD COLUMN fecha_notificacion DATETIME, "
                strSQL &= " ADD COLUMN fecha_acreditacion DATETIME, "
                strSQL &= " ADD COLUMN fojas varchar(45) "
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
            End If

            ' expedientespartes gets one new column, guarded by that same column's absence.
            oCmdUpdate.CommandText = "SELECT COUNT(*) FROM INFORMATION_SCHEMA.TABLES T WHERE T.TABLE_NAME LIKE 'EXPEDIENTESPARTES' AND NOT EXISTS (SELECT 1 FROM INFORMATION_SCHEMA.COLUMNS C WHERE C.TABLE_SCHEMA = T.TABLE_SCHEMA AND C.TABLE_NAME = T.TABLE_NAME AND C.COLUMN_NAME LIKE 'OBSERVACIONES')"
            If CInt(oCmdUpdate.ExecuteScalar) = 1 Then
                strSQL = "ALTER TABLE iusdb.EXPEDIENTESPARTES "
                strSQL &= "ADD COLUMN observaciones TEXT"
                oCmdUpdate.CommandText = strSQL
                oCmdUpdate.ExecuteNonQuery()
            End If

            ' Ends the schema transaction before any data work starts on the separate adaptador
            ' connection.
            oTrans.Commit()

            NetBDStr = New NetComponentes.NetBDStr
            NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
            NetBDAdaptador.pdmConectar()
            blnAdaptador = True
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("DESCRIPCION", "Version Actualizada 4136146")
            NetBDStr.pdmBDSetValue("MAJOR", "4")
            NetBDStr.pdmBDSetValue("MINOR", "15")
            NetBDStr.pdmBDSetValue("BUILD", "6")
            NetBDStr.pdmBDSetValue("REVISION", "156")
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", "UPDATE")
            NetBDStr.pdmBDSetWhere("ID_VERSION", " = ", 1)
            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("VERSION"), NetBDStr)
            NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            ' Cleared before pdmCerrar, so the Finally block does not close the connection a
            ' second time after a normal close.
            blnAdaptador = False
            NetBDAdaptador.BDAdaptador.pdmCerrar()

            objLog.pdmLog(VAR_PATH_LOG, "Fin actualizacion a versión 4.13.6.146", False)
            ' The mail goes out only after the version row is committed. A mail failure still
            ' reaches the caller as an exception.
            pdmEnviarMail("4.15.6.156")

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            ' Closes an adaptador connection left open by a failure before its commit. No rollback
            ' is called here.
            If blnAdaptador Then NetBDAdaptador.BDAdaptador.pdmCerrar()
            ' Releases the schema connection in every case.
            oConexion.Close()
        End Try

    End Function
    Protected Friend Sub Investigar()

    End Sub
End Class
