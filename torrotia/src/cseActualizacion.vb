' Reads publication lists from MySQL and applies update packages that hold holiday and
' document-template data. Package methods first extract the archive into the updates folder. They
' then read its records through cseActualizacionLeerNovedades and write every record inside one
' transaction on the connection they opened. They delete the extracted file only after the commit.
' The shared NetBDStr builder is replaced at the start of most methods and is cleared with
' fcnLimpiarListas before each statement, so statements never share conditions or values. The two
' grid helpers expect grids already bound to tables that contain the columns they name.
Imports NetComponentes
Imports MySql.Data.MySqlClient
''' <summary>
''' Applies downloaded update packages to the database and lists publications. Each processing
''' method opens its own connection from the adapter configured in New and closes it again in its
''' Finally. The update screen runs them on a worker thread, so they set its progress bar through
''' the bar's Invoke.
''' </summary>
Public Class cseActualizacion
    ''' <summary>
    ''' Shared query builder. Each method except fcnActualizarTablaPublicacion creates a new one,
    ''' and every statement clears it first, so one statement's leftover WHERE or VALUES entries
    ''' never leak into the next.
    ''' </summary>
    Private NetBDStr As NetComponentes.NetBDStr
    Private NetBDAdaptador As New NetComponentes.NetBDAdaptador
    ''' <summary>
    ''' Recreated at the start of each package run; the progress-bar delegates read its oTotalLineas
    ''' while the records are being read.
    ''' </summary>
    Private objActualizacionLeerNovedades As cseActualizacionLeerNovedades
    ''' <summary>
    ''' Holds the *_BSQ tables that the search methods fill and return by reference.
    ''' </summary>
    Private dsActualizacion As New dsActualizacion
    Private objFunciones As New NetComponentes.NetFunciones
    Private objArchivos As New NetComponentes.NetManejodeArchivos
    Private oConexion As MySqlConnection
    ''' <summary>
    ''' Only assigned for the main INSERT of each package method, so the MySQL error message shows
    ''' that statement, or nothing if the failure came earlier.
    ''' </summary>
    Private strSQL As String
    Private objNetInOut As NetInOut

    ''' <summary>
    ''' Builds a join of PUBLICACIONES with TIPOSPUBLICACIONES on ID_TIPOPUBLICACION and exposes the
    ''' type description as TIPO, the column that pdmColumnasdgPublicaciones renames.
    ''' </summary>
    Protected Friend Function fcnBuscarPublicaciones() As DataTable
        NetBDAdaptador.pdmConectar()
        NetBDStr = New NetComponentes.NetBDStr
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("PUBLICACIONES.ID_PUBLICACION")
        NetBDStr.pdmBDSetValue("PUBLICACIONES.ID_TIPOPUBLICACION")
        NetBDStr.pdmBDSetValue("PUBLICACIONES.ARCHIVO")
        NetBDStr.pdmBDSetValue("PUBLICACIONES.FECHA_PUBLICACION")
        NetBDStr.pdmBDSetValue("PUBLICACIONES.FECHA_ACTUALIZACION")
        NetBDStr.pdmBDSetValue("TIPOSPUBLICACIONES.DESCRIPCION AS TIPO")
        NetBDStr.pdmBDSetJoin("ID_TIPOPUBLICACION")
        NetBDStr.pdmBDSetTablasJoin("TIPOSPUBLICACIONES")
        NetBDStr.pdmBDSetTablasOn("PUBLICACIONES")

        ' Clearing first keeps repeated searches from appending duplicate rows; callers that kept
        ' the returned table see it emptied and refilled.
        Me.dsActualizacion.Tables("PUBLICACIONES_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable( _
        NetBDStr.fcnBDCrearSelectJoinSql("PUBLICACIONES"), _
        NetBDStr, _
        Me.dsActualizacion.Tables("PUBLICACIONES_BSQ"))
        ' The connection is closed right after the fill. A failing select skips this line because
        ' there is no Try here.
        NetBDAdaptador.BDAdaptador.pdmCerrar()

        ' Returns the dataset's own table, not a copy, so a grid bound to it follows later
        ' searches.
        Return Me.dsActualizacion.Tables("PUBLICACIONES_BSQ")

    End Function

    ''' <summary>
    ''' Same pattern as the publication search, joining TIPOSPUBLICACIONES with GRUPOSPUBLICACIONES
    ''' on ID_GRUPOPUBLICACION and returning the group description as GRUPO.
    ''' </summary>
    Protected Friend Function fcnBuscarTiposPublicaciones() As DataTable
        NetBDStr = New NetComponentes.NetBDStr
        NetBDAdaptador.pdmConectar()
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("TIPOSPUBLICACIONES.ID_TIPOPUBLICACION")
        NetBDStr.pdmBDSetValue("TIPOSPUBLICACIONES.DESCRIPCION")
        NetBDStr.pdmBDSetValue("TIPOSPUBLICACIONES.ARCHIVOXML")
        NetBDStr.pdmBDSetValue("TIPOSPUBLICACIONES.ID_GRUPOPUBLICACION")
        NetBDStr.pdmBDSetValue("GRUPOSPUBLICACIONES.DESCRIPCION AS GRUPO")
        NetBDStr.pdmBDSetJoin("ID_GRUPOPUBLICACION")
        NetBDStr.pdmBDSetTablasJoin("GRUPOSPUBLICACIONES")
        NetBDStr.pdmBDSetTablasOn("TIPOSPUBLICACIONES")

        ' Cleared before the fill for the same reason as PUBLICACIONES_BSQ.
        Me.dsActualizacion.Tables("TIPOSPUBLICACIONES_BSQ").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable( _
        NetBDStr.fcnBDCrearSelectJoinSql("TIPOSPUBLICACIONES"), _
        NetBDStr, _
        Me.dsActualizacion.Tables("TIPOSPUBLICACIONES_BSQ"))
        NetBDAdaptador.BDAdaptador.pdmCerrar()

        Return Me.dsActualizacion.Tables("TIPOSPUBLICACIONES_BSQ")

    End Function

    ''' <summary>
    ''' Every connection opened by this class uses the program-wide connection string and the MySQL
    ''' provider set here.
    ''' </summary>
    Public Sub New()
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
    End Sub

    Protected Friend Sub fcnProcesarNovedadesConInterface(ByVal oArchivoxml As String, ByVal oArchivoAprocesar As String)

    End Sub

    ''' <summary>
    ''' Inserts holiday records that are not yet in DIASFERIADOS and leaves existing ones untouched.
    ''' It returns True on success and otherwise throws, so a False result never reaches the caller.
    ''' </summary>
    Protected Friend Function fcnProcesarDiasFeriados(ByVal opBar As System.Windows.Forms.ProgressBar, ByVal oArchivoOrigen As String) As Boolean
        '' Iniciamos el progressBar
        opBar.Invoke(New MethodInvoker(Sub()
                                           opBar.Value = 0
                                           opBar.Minimum = 0
                                       End Sub))

        ' Ponemos en nothing el SQL. por las dudas.
        strSQL = Nothing

        '' Creamos la variable que guarda si resulto bien.
        Dim bReturnValue As Boolean = False
        '' Creamos el objeto de lectura de xml.
        objActualizacionLeerNovedades = New cseActualizacionLeerNovedades
        '' cargamos el archivo xml.
        Dim strArchivoAProcesar As String = objArchivos.fcnDescomprimir(VAR_PATH_ACTUALIZACIONES_ARCHIVOS, VAR_PATH_ACTUALIZACIONES_ARCHIVOS & oArchivoOrigen, True, VAR_PATH_ACTUALIZACIONES_BACKUP)

        ' fcnDescomprimir runs before this Try and returns the path of the extracted file. If it
        ' fails, the exception reaches the caller unwrapped and the Finally below does not reset
        ' the bar.
        Try
            NetBDStr = New NetComponentes.NetBDStr
            '' conectamos las tablas.
            NetBDAdaptador.pdmConectar()
            ' A single transaction covers the whole file. A MySQL error on any record rolls back
            ' every holiday inserted earlier in the same run.
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()


            '' Processo de Dias Feriados.
            For Each oCseActualizacionPropiedades As cseActualizacionPropiedades In objActualizacionLeerNovedades.fcnCargarDiasFeriados(strArchivoAProcesar)
                '' Ponemos los datos en el progressBar
                opBar.Invoke(New MethodInvoker(Sub()
                                                   ' The maximum is set again on every record from the
                                                   ' reader's line total, so the bar scales to the file
                                                   ' even when the total is only known once reading has
                                                   ' begun.
                                                   opBar.Maximum = objActualizacionLeerNovedades.oTotalLineas
                                                   ''cADA LINEA LEIDA EN EL XML.
                                                   If opBar.Value < opBar.Maximum Then
                                                       ' The increment is capped at the maximum. With a
                                                       ' total of 3 and five records, the bar reads 1, 2,
                                                       ' 3, 3, 3 instead of throwing for an out-of-range
                                                       ' value.
                                                       opBar.Value = opBar.Value + 1
                                                   End If
                                               End Sub))

                '' Buscamos si existe el dia en la tabla de DIASFERIADOS
                NetBDStr.fcnLimpiarListas()
                ' The holiday's identifier is the only key; the date and description are not
                ' compared.
                NetBDStr.pdmBDSetWhere("ID_DIAFERIADO", "=", oCseActualizacionPropiedades.ID_DiaFeriado)
                Dim iCont As Long
                iCont = NetBDAdaptador.BDAdaptador.fcnBDSelectScalar( _
                NetBDStr.fcnBDCrearSelectCount("ID_DIAFERIADO", "DIASFERIADOS"), _
                NetBDStr)

                ' An existing identifier is skipped, so a package never changes the date or
                ' description of a holiday already stored.
                If iCont > 0 Then

                Else
                    '' No existe el dia, agregarlo
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetValue("ID_DIAFERIADO", oCseActualizacionPropiedades.ID_DiaFeriado)
                    NetBDStr.pdmBDSetValue("FECHA", oCseActualizacionPropiedades.Fecha)
                    NetBDStr.pdmBDSetValue("DESCRIPCION", oCseActualizacionPropiedades.Descripcion)
                    ' New rows get the same current timestamp and connected user for both the
                    ' creation and the modification audit columns.
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

                    ''Ejecutamos la sentencia SQL
                    strSQL = NetBDStr.fcnBDCrearInserSql("DIASFERIADOS")
                    ' strSQL keeps this text so the MySQL catch can append it to the error
                    ' message.
                    NetBDAdaptador.BDAdaptador.fcnBDInsert( _
                    strSQL, _
                    NetBDStr)

                End If
            Next
            '' Confirmamos los datos en la tabla.
            NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            ' The extracted file is removed only after the commit. On failure it stays in the
            ' updates folder.
            objArchivos.fcnEliminarArchivo(strArchivoAProcesar)
            bReturnValue = True
            Return bReturnValue
        Catch ex As MySql.Data.MySqlClient.MySqlException
            '' El catch del MySQL, devuelve todo a atras, generando un rollbackTrail
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            '' Generamos una exepcion para que este el mensaje de error.
            Throw New Exception(ex.ToString & " [ " & strSQL & " ] ")

        Catch ex As Exception
            '' El actch normal, genera un mensaje de error
            Throw New Exception(ex.ToString)
        Finally
            '' Cerramos la conexión de MySQL.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            '' Reseteamos el progressBar
            opBar.Invoke(New MethodInvoker(Sub()
                                               ' Whether the run succeeds or fails, the bar goes
                                               ' back to 0 of 100 on the UI thread.
                                               opBar.Value = 0
                                               opBar.Maximum = 100
                                           End Sub))

        End Try
    End Function

    ''' <summary>
    ''' Applies template records in three cases. Unknown templates are inserted, known templates
    ''' marked ACTIVO = 'S' and ACTUALIZAR = 'S' are overwritten, and other known templates are
    ''' skipped. In the first two cases a missing template code is first added to TIPOSPLANTILLAS.
    ''' </summary>
    Protected Friend Function fcnProcesarPlantillas(ByVal opBar As System.Windows.Forms.ProgressBar, ByVal oArchivoOrigen As String) As Boolean
        '' Iniciamos el progressBar
        opBar.Invoke(New MethodInvoker(Sub()
                                           opBar.Value = 0
                                           opBar.Minimum = 0
                                       End Sub))

        ' Ponemos en nothing el SQL. por las dudas.
        strSQL = Nothing

        '' Creamos la variable que guarda si resulto bien.
        Dim bReturnValue As Boolean = False
        '' Creamos el objeto de lectura de novedades.
        objActualizacionLeerNovedades = New cseActualizacionLeerNovedades
        ' Extraemos el archivo que tenga adentro.
        objArchivos.fcnDescomprimir(VAR_PATH_ACTUALIZACIONES_ARCHIVOS, VAR_PATH_ACTUALIZACIONES_ARCHIVOS & oArchivoOrigen, True, VAR_PATH_ACTUALIZACIONES_BACKUP)
        ' The return value of fcnDescomprimir is ignored and the path is rebuilt from the package
        ' name. For example, plantillas.zip is read as plantillas.csv in the updates folder, so
        ' the archive must contain a CSV with the same base name.
        Dim strArchivoAProcesar As String = VAR_PATH_ACTUALIZACIONES_ARCHIVOS & objArchivos.fcnNombreArchivoSinExtension(oArchivoOrigen) & ".csv"
        Try
            NetBDStr = New NetComponentes.NetBDStr
            '' conectamos las tablas.
            NetBDAdaptador.pdmConectar()
            ' As with holidays, every template, code and update in the file share one transaction
            ' that is rolled back as a whole on a MySQL error.
            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()


            '' Proceso de Plantillas.
            For Each oCseActualizacionPropiedades As cseActualizacionPropiedades In objActualizacionLeerNovedades.fcnCargarPlantillas(strArchivoAProcesar)
                '' Ponemos los datos en el progressBar
                opBar.Invoke(New MethodInvoker(Sub()
                                                   opBar.Maximum = objActualizacionLeerNovedades.oTotalLineas
                                                   ''Cada linea leida en el archivo.
                                                   If opBar.Value < opBar.Maximum Then
                                                       opBar.Value = opBar.Value + 1
                                                   End If
                                               End Sub))

                ' Buscamos si existe la plantilla en la tabla de PLANTILLASDOCUMENTOS
                NetBDStr.fcnLimpiarListas()
                ' The first count only tells whether the template identifier exists at all and
                ' picks the update branch or the insert branch.
                NetBDStr.pdmBDSetWhere("ID_PLANTILLA", "=", oCseActualizacionPropiedades.ID_Plantilla)


                Dim iCont As Long
                iCont = NetBDAdaptador.BDAdaptador.fcnBDSelectScalar( _
                NetBDStr.fcnBDCrearSelectCount("ID_PLANTILLA", "PLANTILLASDOCUMENTOS"), _
                NetBDStr)
                ' Existing template: a second count with the extra flag conditions decides whether
                ' the package may overwrite it.
                If iCont > 0 Then
                    '' como existe tenemos primero que verificar si el identificador esta activo, y si lo puedo actualizar,
                    '' y si todo resulta bien, actualizamos la plantilla.
                    NetBDStr.fcnLimpiarListas()
                    NetBDStr.pdmBDSetWhere("ID_PLANTILLA", "=", oCseActualizacionPropiedades.ID_Plantilla)
                    ' Both flags must be 'S' on the stored row. A template with either flag set to
                    ' anything else is protected from package updates.
                    NetBDStr.pdmBDSetWhere("ACTIVO", "=", "S")
                    NetBDStr.pdmBDSetWhere("ACTUALIZAR", "=", "S")
                    '' buscamos si existe el identificador, y puedo actualizarlo.
                    If NetBDAdaptador.BDAdaptador.fcnBDSelectScalar( _
                    NetBDStr.fcnBDCrearSelectCount("ID_PLANTILLA", "PLANTILLASDOCUMENTOS"), _
                    NetBDStr) > 0 Then
                        '' Existe y tengo permisos para hacer la actualización.  Ver si existe el codigo.

                        '' buscamos si existe el CODIGO, si no existe lo damos de alta
                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetWhere("CODIGOPLANTILLA", "=", oCseActualizacionPropiedades.CodigoPlantilla)
                        ' The template code must exist in TIPOSPLANTILLAS before the template row
                        ' refers to it, so a missing code is inserted first in the same
                        ' transaction.
                        If NetBDAdaptador.BDAdaptador.fcnBDSelectScalar( _
                        NetBDStr.fcnBDCrearSelectCount("CODIGOPLANTILLA", "TIPOSPLANTILLAS"), _
                        NetBDStr) = 0 Then
                            '' No existe el codigo, agregarlo
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("CODIGOPLANTILLA", oCseActualizacionPropiedades.CodigoPlantilla)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", oCseActualizacionPropiedades.Descripcion)
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

                            NetBDAdaptador.BDAdaptador.fcnBDInsert( _
                            NetBDStr.fcnBDCrearInserSql("TIPOSPLANTILLAS"), _
                            NetBDStr)

                        End If
                        '' Actualizamos la plantilla.
                        NetBDStr.fcnLimpiarListas()
                        ' The update rewrites the content and both flags from the package but
                        ' leaves ID_PLANTILLA and the creation audit columns as they were. The
                        ' package can therefore turn off ACTUALIZAR and block its own later
                        ' updates.
                        NetBDStr.pdmBDSetValue("NOMBRE", oCseActualizacionPropiedades.Nombre)
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oCseActualizacionPropiedades.Descripcion)
                        NetBDStr.pdmBDSetValue("CODIGOPLANTILLA", oCseActualizacionPropiedades.CodigoPlantilla)
                        NetBDStr.pdmBDSetValue("ARCHIVO", oCseActualizacionPropiedades.Archivo)
                        ' The file content passes through fcnHexByte before being stored, in both
                        ' the update and the insert branches.
                        NetBDStr.pdmBDSetValue("ARCHIVOBLOB", objFunciones.fcnHexByte(oCseActualizacionPropiedades.ArchivoBlob))
                        NetBDStr.pdmBDSetValue("PAGESETTING", oCseActualizacionPropiedades.PageSetting)
                        NetBDStr.pdmBDSetValue("ACTIVO", oCseActualizacionPropiedades.Activo)
                        NetBDStr.pdmBDSetValue("ACTUALIZAR", oCseActualizacionPropiedades.Actualizar)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        ' This condition limits the UPDATE to the single template being processed.
                        ' The value list was cleared above, so it is the only condition.
                        NetBDStr.pdmBDSetWhere("ID_PLANTILLA", " = ", oCseActualizacionPropiedades.ID_Plantilla)
                        NetBDAdaptador.BDAdaptador.fcnBDUpdate( _
                        NetBDStr.fcnBDCrearUpdateSql("PLANTILLASDOCUMENTOS"), _
                        NetBDStr)


                    Else
                        ' Como no cumple con el requisito de actualizar (porque este de activo), directamente se saltea el proceso y sigue con la próxima plantilla.
                    End If

                Else

                    ' verificar primero si no existe la CODIGOPLANTILLA, sino damos de alta
                    NetBDStr.fcnLimpiarListas()
                    ' New template: the same check and insert of its code as in the update branch,
                    ' done before the template itself is inserted.
                    NetBDStr.pdmBDSetWhere("CODIGOPLANTILLA", "=", oCseActualizacionPropiedades.CodigoPlantilla)
                    If NetBDAdaptador.BDAdaptador.fcnBDSelectScalar( _
                    NetBDStr.fcnBDCrearSelectCount("CODIGOPLANTILLA", "TIPOSPLANTILLAS"), _
                    NetBDStr) = 0 Then
                        '' No existe el codigo, agregarlo
                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("CODIGOPLANTILLA", oCseActualizacionPropiedades.CodigoPlantilla)
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oCseActualizacionPropiedades.Descripcion)
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

                        NetBDAdaptador.BDAdaptador.fcnBDInsert( _
                        NetBDStr.fcnBDCrearInserSql("TIPOSPLANTILLAS"), _
                        NetBDStr)


                    End If
                    '' No existe la plantilla, agregarla
                    NetBDStr.fcnLimpiarListas()
                    ' Inserts keep the package's own ID_PLANTILLA, so later packages can find and
                    ' update the same row.
                    NetBDStr.pdmBDSetValue("ID_PLANTILLA", oCseActualizacionPropiedades.ID_Plantilla)
                    NetBDStr.pdmBDSetValue("NOMBRE", oCseActualizacionPropiedades.Nombre)
                    NetBDStr.pdmBDSetValue("DESCRIPCION", oCseActualizacionPropiedades.Descripcion)
                    NetBDStr.pdmBDSetValue("CODIGOPLANTILLA", oCseActualizacionPropiedades.CodigoPlantilla)
                    NetBDStr.pdmBDSetValue("ARCHIVO", oCseActualizacionPropiedades.Archivo)
                    NetBDStr.pdmBDSetValue("ARCHIVOBLOB", objFunciones.fcnHexByte(oCseActualizacionPropiedades.ArchivoBlob))
                    NetBDStr.pdmBDSetValue("PAGESETTING", oCseActualizacionPropiedades.PageSetting)
                    NetBDStr.pdmBDSetValue("ACTIVO", oCseActualizacionPropiedades.Activo)
                    NetBDStr.pdmBDSetValue("ACTUALIZAR", oCseActualizacionPropiedades.Actualizar)
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    ''Ejecutamos la sentencia SQL
                    strSQL = NetBDStr.fcnBDCrearInserSql("PLANTILLASDOCUMENTOS")
                    NetBDAdaptador.BDAdaptador.fcnBDInsert( _
                    strSQL, _
                    NetBDStr)

                End If
            Next
            '' Confirmamos los datos en la tabla.
            NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            ' The CSV is deleted after the commit and stays in place if the run fails.
            objArchivos.fcnEliminarArchivo(strArchivoAProcesar)
            bReturnValue = True
            Return bReturnValue
        Catch ex As MySql.Data.MySqlClient.MySqlException
            '' El catch del MySQL, devuelve todo a atras, generando un rollbackTrail
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            '' Generamos una exepcion para que este el mensaje de error.
            Throw New Exception(ex.ToString & " [ " & strSQL & " ] ")

        Catch ex As Exception
            '' El actch normal, genera un mensaje de error
            Throw New Exception(ex.ToString)
        Finally
            '' Cerramos la conexión de MySQL.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            '' Reseteamos el progressBar
            opBar.Invoke(New MethodInvoker(Sub()
                                               opBar.Value = 0
                                               opBar.Maximum = 100
                                           End Sub))

        End Try
    End Function


    ''' <summary>
    ''' Inserts one PUBLICACIONES row from a DataRow that must contain ID_TIPOPUBLICACION, ARCHIVO
    ''' and FECHA_PUBLICACION. It returns True once committed and rethrows any error after a
    ''' rollback.
    ''' </summary>
    Protected Friend Function fcnActualizarTablaPublicacion(ByVal oRow As DataRow) As Boolean
        Dim bQuery As Boolean = False

        NetBDAdaptador.pdmConectar()
        Try
        NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
        ' This method does not create NetBDStr. It reuses the builder left by an earlier method
        ' call, so one of those methods must have run on this instance first.
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_TIPOPUBLICACION", oRow("ID_TIPOPUBLICACION"))
        NetBDStr.pdmBDSetValue("ARCHIVO", oRow("ARCHIVO"))
        ' The publication date from the row is formatted as year/month/day with slashes. The
        ' update date and audit columns take the current time from fcnFechaActualyyyyMMddHHmmss.
        NetBDStr.pdmBDSetValue("FECHA_PUBLICACION", Format(oRow("FECHA_PUBLICACION"), "yyyy/MM/dd"))
        NetBDStr.pdmBDSetValue("FECHA_ACTUALIZACION", objFunciones.fcnFechaActualyyyyMMddHHmmss)
        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("PUBLICACIONES"), NetBDStr)
        bQuery = True
        ' bQuery is already True before the commit, but the value is only returned if the commit
        ' succeeds, because a failure goes to the catch and rethrows.
        NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            ' A bare Throw keeps the original exception and its stack. The Finally still closes
            ' the connection.
            Throw
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

        Return bQuery
    End Function

    ''' <summary>
    ''' Hides the identifier, state and XML columns and sets Spanish headers. Every column named
    ''' here must exist in the grid's bound source.
    ''' </summary>
    Protected Friend Sub pdmColumanasdgBase(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        ' Ocultamos las columna
        With oDataGridView
            .Columns("ID_TIPOPUBLICACION").Visible = False
            .Columns("ID_GRUPOPUBLICACION").Visible = False
            .Columns("ESTADO").Visible = False
            .Columns("ARCHIVOXML").Visible = False

            .Columns("ARCHIVO").HeaderText = "Archivo"
            .Columns("TIPOPUBLICACION").HeaderText = "Tipo"
            .Columns("GRUPO").HeaderText = "Grupo"
            .Columns("FECHA_PUBLICACION").HeaderText = "Fecha Publicación"

        End With
    End Sub

    ''' <summary>
    ''' Formats a grid bound to the table returned by fcnBuscarPublicaciones, using its TIPO alias
    ''' and hiding the type identifier used by the join.
    ''' </summary>
    Protected Friend Sub pdmColumnasdgPublicaciones(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("ID_TIPOPUBLICACION").Visible = False
            .Columns("ID_PUBLICACION").HeaderText = "ID"
            .Columns("ARCHIVO").HeaderText = "Archivo"
            .Columns("TIPO").HeaderText = "Tipo"
            .Columns("FECHA_PUBLICACION").HeaderText = "Fecha Publicación"
            .Columns("FECHA_ACTUALIZACION").HeaderText = "Fecha Actualización"
        End With

    End Sub


End Class
