' Saves the case-file edit form to the database when the save button is pressed. With a new or
' duplicated row, it inserts the case file, reads back its new key and inserts every child row
' flagged "A" under that key. Otherwise it updates the case file and applies each child row's "A",
' "B" or "M" flag as an insert, delete or update. Form controls and the in-memory tables of
' dsFormExpedientes feed one shared NetBDStr builder, which is cleared, filled and turned into SQL
' run by NetBDAdaptador.BDAdaptador inside one transaction. In the update path, copies into and
' removals from the case folder are queued and run only after the commit. Under Option Compare
' Text, every string = and <> here ignores case, so an "a" flag or a path differing only in case
' compares equal.
Option Compare Text

Partial Public Class frmExpedientes
    Inherits frmABM

    ''' <summary>
    ''' Overrides the base form's save handler and runs the whole save in one pass. A required-field
    ''' check gates everything. After it, oInsertaFila or oDuplicaFila picks the insert branch; any
    ''' other state runs the update branch against the grid's current row. The base handler, the
    ''' reload and the success dialog run only after a commit. The connection is closed in Finally
    ''' on every exit, including the early return when a required field is empty.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(sender As Object, e As EventArgs)
        ' Any exception from either branch, from building SQL to running it, lands in the outer
        ' Catch, which shows it in a dialog. Because Exit Sub inside a Try still runs the Finally
        ' block, pdmCerrar is called on every path.
        Try
            ' Control de rqueridos para solo guardar si se cargaron los obligatorios.
            '--------------------------------------------------------------------------------
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                ' fcnRequeridoYVacio inspects the form itself, so the check covers every control
                ' it treats as required. When it returns True the user sees an information dialog
                ' and nothing is written to the database or to disk.
                frmDialogo.Mostrar("Torrotia - Requerido", _
                                   "Campo requerido", _
                                   "Debe completar los campos requeridos antes de abandonar el proceso.", _
                                   "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", _
                                   frmDialogo.Identificador.iInformacion)
                ' Leaves before pdmConectar, so no connection or transaction exists yet; the
                ' Finally block still runs pdmCerrar.
                Exit Sub
            End If
            ' Records the grid position before any write. With an empty grid there is no
            ' CurrentRow, so reading its Index would fail; the bookmark falls back to 0 instead.
            If dgBase.RowCount = 0 Then
                ' Zero is used both for an empty grid and for a grid whose first row is current;
                ' the two cases are not told apart here.
                oBookMark = 0
            Else
                ' Index is the row's position in the grid as currently sorted and filtered, not
                ' the case file's key. For example, the third visible row gives 2 whatever its
                ' ID_EXPEDIENTE is.
                oBookMark = dgBase.CurrentRow.Index
            End If
            '--------------------------------------------------------------------------------
            ' -> Requerido NO vacios.
            ' INGRESOS:
            ' 1- Ingresa el expediente.
            ' 2- Toma el último registro ingresado en la base de datos.
            ' 3- Guarda/Ingresa la relacion de las partes del expediente.
            ' 4- Toma la/s relacion/es con la/s parte/s.
            ' 5- Guarda/Ingresa los domicilios de cada parte.
            ' 6- Guarda/Ingresa usuarios que tendran acceso al expediente.
            ' 7- Guarda/Ingresa etiquetas para catalogar al expediente.
            ' 8- Guarda/Ingresa actuaciones del expediente.
            ' 9- Guarda/Ingresa las pruebas del expediente.
            ' 10- Guarda/Ingresa los adjuntos del expediente.
            ' MODIFICACIONES:
            ' 1- Modifica datos del expediente.
            ' 2- Modifica las partes del expediente.
            ' ELIMINACIONES:
            ' 1- Elimina las partes del expediente.
            ' 2- Elimina los domicilios de cada parte.
            ' 3- Elimina usuarios que tendran acceso al expediente.
            ' 4- Elimina etiquetas para catalogar al expediente.
            ' 5- Elimina actuaciones del expediente.
            ' 6- Elimina las pruebas del expediente.
            ' 7- Elimina los adjuntos del expediente. 
            '--------------------------------------------------------------------------------
            Dim orowDsRadicaciones, orowDsPartes, orowDsDomicilios, orowDsAccesos, _
                orowDsEtiquetas, orowDsActuaciones, orowDsAdjuntos, orowDsAdjuntosBLOB, _
                orowDsConceptos, orowDsTareas, _
                orowDsPruebas, orowDsPruebasFechas As DataRow, _
                oIDEvento, oIDExpedientePartePersona, oIDCarpeta, oIDPrueba, oIDPruebaFecha As Integer, _
                oRegistro As Long, _
                oTexto, _
                oCarpetaExpediente As String

            '_______________________________________________________________________________
            ' Se cargan los datos y nuevos datos luego de pulsar el boton Guardar.
            ' - Modificar un dato.
            ' - Cargar nuevo dato y guardar en la base de datos.
            '_______________________________________________________________________________
            NetBDStr = New NetComponentes.NetBDStr()

                ' Opens the connection once for both branches. Every statement below, and each
                ' transaction start, commit and rollback, runs through this same adaptador until
                ' pdmCerrar in Finally.
                NetBDAdaptador.pdmConectar()

                ' - Objeto para realizar nuevo ingreso a la base de datos y no editar.
                '_______________________________________________________________________________
                If oInsertaFila Or oDuplicaFila Then

                    ' Everything from here to the commit below runs in one transaction: the case
                    ' file, radicaciones, partes with their domicilios, accesos, etiquetas,
                    ' ubicación, actuaciones with their events, adjuntos, blob adjuntos,
                    ' conceptos, tareas and pruebas with their dated events. In this branch, files
                    ' are copied into the case folder as each row is written, so disk work happens
                    ' before the commit.
                    NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                    ' Carga de datos a la BD del expediente.
                    NetBDStr.fcnLimpiarListas()
                    ' fcnLimpiarListas on the line above empties the shared builder's value and
                    ' condition lists. Every statement in this method starts that way, so columns
                    ' from the previous statement never leak into the next one. Text boxes are
                    ' trimmed, so a field holding only spaces is stored as an empty string.
                    NetBDStr.pdmBDSetValue("AUTOS", txtAutos.Text.Trim)
                    ' Dates are formatted with only year, month and day in the order yyyy/MM/dd.
                    ' In a .NET custom format the slash is the current culture's date separator,
                    ' so the exact text depends on that setting. The time part of the picker is
                    ' dropped.
                    NetBDStr.pdmBDSetValue("FECHA_INICIO", Format(timeFechaInicio.Value, "yyyy/MM/dd"))
                    ' FECHA_FIN always gets the picker's value; this method never writes an empty
                    ' end date.
                    NetBDStr.pdmBDSetValue("FECHA_FIN", Format(timeFechaFin.Value, "yyyy/MM/dd"))
                    ' SelectedValue is passed as an object straight from each combo box, so the
                    ' stored key is whatever value member the box was bound to.
                    NetBDStr.pdmBDSetValue("ID_USUARIO", boxAsignacion.SelectedValue)
                    NetBDStr.pdmBDSetValue("ID_TIPOEXPEDIENTE", boxTiposExpedientes.SelectedValue)
                    NetBDStr.pdmBDSetValue("ID_TIPOPROCESO", boxTiposProcesos.SelectedValue)
                    NetBDStr.pdmBDSetValue("ID_ESTADO", boxEstadosExpedientes.SelectedValue)
                    NetBDStr.pdmBDSetValue("OBSERVACIONES", txtObservaciones.Text.Trim)
                    ' Alta and modificación audit columns are both filled on insert. Each
                    ' fcnFechaActualyyyyMMddHHmmss call reads the clock separately, so the two can
                    ' differ by a second if a tick falls between calls. The stored AUD_FEC_MODIF
                    ' is the value the update branch later puts in its WHERE clause to detect
                    ' another user's save.
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    ' Runs the INSERT into EXPEDIENTES. Right after it, the new key is read with a
                    ' last-insert select into oIDCarpeta, and the case folder path is resolved
                    ' from that key. Both must follow this insert, because every child row and
                    ' every copied file below depends on them.
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTES"), NetBDStr)

                    ' Toma el ultimo registro ingresado en la base de datos.
                    oIDCarpeta = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTES"), NetBDStr))
                    ' Verifica si la capeta existe, sino la crea.
                    oCarpetaExpediente = objParametros.fcnCarpetaExpediente(oIDCarpeta)

                    ' Carga de datos a la BD de las radicaciones.
                    For Each orowDsRadicaciones In dsFormExpedientes.Tables("RADICACIONES").Rows

                        ' Only rows flagged "A" are written to the new case file. Rows flagged
                        ' "B", "M" or anything else are skipped, because there is no earlier
                        ' database row to delete or update.
                        If orowDsRadicaciones("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            ' The parent key is always the one just read back from EXPEDIENTES,
                            ' never a key stored in the in-memory row. Duplicated rows therefore
                            ' attach to the new case file.
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("ID_OFICINAJUDICIAL", orowDsRadicaciones("ID_OFICINAJUDICIAL"))
                            NetBDStr.pdmBDSetValue("NUMEROINSTANCIA", orowDsRadicaciones("NUMEROINSTANCIA"))
                            NetBDStr.pdmBDSetValue("NUMEROEXPEDIENTE", orowDsRadicaciones("NUMEROEXPEDIENTE"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' One INSERT per radicación. No key is read back, because nothing
                            ' below refers to a radicación.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESRADICACIONES"), NetBDStr)
                        End If

                    Next

                    ' Carga de datos a la BD de las partes del expediente.
                    For Each orowDsPartes In dsFormExpedientes.Tables("PARTES").Rows

                        ' Partes need their new database key for their domicilios, so each one is
                        ' inserted and read back before its domicilios are visited.
                        If orowDsPartes("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            ' Same parent key as the radicaciones above.
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("ID_PERSONA", orowDsPartes("ID_PERSONA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOPARTE", orowDsPartes("ID_TIPOPARTE"))
                            NetBDStr.pdmBDSetValue("OBSERVACIONES", orowDsPartes("OBSERVACIONES"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the parte. The last-insert select that follows stores the
                            ' new key in oIDExpedientePartePersona, which the inner loop below
                            ' uses for this parte's domicilios. The read must come before any
                            ' other insert, or it would return a different table's row.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPARTES"), NetBDStr)

                            ' Toma el ultimo registro ingresado en la base de datos.
                            oIDExpedientePartePersona = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTESPARTES"), NetBDStr))

                            ' Carga de datos a la BD de los domicilios de las partes.
                            For Each orowDsDomicilios In dsFormExpedientes.Tables("DOMICILIOS").Rows

                                ' Matches domicilios to the parte by the ID_EXPEDIENTEPARTE values
                                ' held in the dataset, with both sides converted by
                                ' fcnConvertirInt32 so the comparison is numeric. For example, if
                                ' a parte row and two domicilio rows all carry 7, both domicilios
                                ' are inserted, each with the key read back for that parte, not
                                ' with 7. The whole DOMICILIOS table is scanned once per parte
                                ' flagged "A".
                                If objParametros.fcnConvertirInt32(orowDsDomicilios("ID_EXPEDIENTEPARTE")) = objParametros.fcnConvertirInt32(orowDsPartes("ID_EXPEDIENTEPARTE")) Then
                                    ' Within a matched parte, only domicilios flagged "A" are
                                    ' inserted.
                                    If orowDsDomicilios("ABM").ToString = "A" Then

                                        NetBDStr.fcnLimpiarListas()
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                                        ' Links the domicilio to the parte's new database key, so
                                        ' the in-memory key used for matching never reaches the
                                        ' database.
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEPARTE", oIDExpedientePartePersona)
                                        NetBDStr.pdmBDSetValue("ID_TIPODOMICILIO", orowDsDomicilios("ID_TIPODOMICILIO"))
                                        NetBDStr.pdmBDSetValue("DIRECCION", orowDsDomicilios("DIRECCION"))
                                        NetBDStr.pdmBDSetValue("ID_PROVINCIA", orowDsDomicilios("ID_PROVINCIA"))
                                        NetBDStr.pdmBDSetValue("LOCALIDAD", orowDsDomicilios("LOCALIDAD"))
                                        NetBDStr.pdmBDSetValue("CIUDAD", orowDsDomicilios("CIUDAD"))
                                        NetBDStr.pdmBDSetValue("CODIGOPOSTAL", orowDsDomicilios("CODIGOPOSTAL"))
                                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        ' Domicilio rows carry both the case file key and the
                                        ' parte key.
                                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESDOMICILIOS"), NetBDStr)

                                    End If
                                End If

                            Next

                        End If

                    Next

                    ' Carga de datos a la BD de los accesos al expediente.
                    For Each orowDsAccesos In dsFormExpedientes.Tables("ACCESOS").Rows

                        ' Accesos rows flagged "A" are written with the user key each row holds;
                        ' no key is read back.
                        If orowDsAccesos("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("ID_USUARIO", orowDsAccesos("ID_USUARIO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' One EXPEDIENTESACCESOS row per access user, tied to the new case
                            ' file.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESACCESOS"), NetBDStr)

                        End If

                    Next

                    ' Carga de datos a la BD de las etiquetas del expediente.
                    For Each orowDsEtiquetas In dsFormExpedientes.Tables("ETIQUETAS").Rows

                        ' Etiquetas only store a free text description per row.
                        If orowDsEtiquetas("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsEtiquetas("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the tag under the new case file's key.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESETIQUETAS"), NetBDStr)
                        End If

                    Next

                    ' Carga de datos a la BD de la ubicacion del expediente físico.
                    NetBDStr.fcnLimpiarListas()
                    ' Runs for every new case file, with no flag check. Exactly one ubicación row
                    ' is inserted from the five text boxes, even when all of them are empty. The
                    ' update branch relies on this row existing, because it only ever updates it.
                    NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                    NetBDStr.pdmBDSetValue("SECCION", txtSeccion.Text.Trim)
                    NetBDStr.pdmBDSetValue("NUMERO", txtNumero.Text.Trim)
                    NetBDStr.pdmBDSetValue("FICHERO", txtFichero.Text.Trim)
                    NetBDStr.pdmBDSetValue("CARPETA", txtCarpeta.Text.Trim)
                    NetBDStr.pdmBDSetValue("OBSERVACIONES", txtObsUbicacion.Text.Trim)
                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    ' Inserts the physical-location row built from the text boxes.
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESUBICACION"), NetBDStr)

                    ' Carga de datos a la BD de las actuaciones del expediente.
                    For Each orowDsActuaciones In dsFormExpedientes.Tables("ACTUACIONES").Rows

                        ' For actuaciones flagged "A", an agenda event may be created first, so
                        ' its key can be written into the actuación row.
                        If orowDsActuaciones("ABM").ToString = "A" Then

                            ' An event is created only when AGENDAR is exactly "S", ignoring case.
                            ' Any other value leaves the actuación without an event.
                            If orowDsActuaciones("AGENDAR").ToString = "S" Then
                                ' Carga de datos a la BD de los eventos.
                                NetBDStr.fcnLimpiarListas()
                                ' Start and end are both the due date, formatted with hours and
                                ' minutes, so the event covers a single moment. With DIACOMPLETO
                                ' set to "S" below, it is marked as a whole-day event.
                                NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                ' The event title carries the trimmed autos text from the form.
                                ' For example, autos "ABC" gives "[ Autos: ABC ] ", with a
                                ' trailing space.
                                oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                NetBDStr.pdmBDSetValue("EVENTO", oTexto)

                                ' The description is built as bracketed lines joined by vbLf, and
                                ' the last line also ends with vbLf. The case file number shown is
                                ' the key just read back, and the other values come from display
                                ' columns of the actuación row.
                                oTexto = "[ Expediente Nº: " & oIDCarpeta & " ] " & vbLf & _
                                         "[ Nro. Instancia: " & orowDsActuaciones("NUMEROINSTANCIA").ToString & " ] " & vbLf & _
                                         "[ Tipo Expediente: " & orowDsActuaciones("TIPOEXPEDIENTE").ToString & " ] " & vbLf & _
                                         "[ Tipo Actividad: " & orowDsActuaciones("TIPOACTIVIDAD").ToString & " ] " & vbLf & _
                                         "[ Descripción: " & orowDsActuaciones("DESCRIPCION").ToString & " ] " & vbLf
                                NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                ' Event flags are fixed for actuaciones: whole day, private, state
                                ' 1, importance 1, no file, and dependency 2. Dated pruebas below
                                ' use dependency 1 and take DIACOMPLETO from their row instead.
                                NetBDStr.pdmBDSetValue("DIACOMPLETO", "S")
                                NetBDStr.pdmBDSetValue("PRIVADO", "S")
                                NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                                NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                                NetBDStr.pdmBDSetValue("PATH_ARCHIVO", Nothing)
                                ' The event's owner is the connected user's key, while the audit
                                ' columns store oUsuarioConectado. The two are different members
                                ' of tblTablasInternas.
                                NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 2)
                                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                ' Inserts the event. The next statement reads its key back into
                                ' oIDEvento, before the actuación insert, so the link points to
                                ' this event.
                                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

                                ' Toma el ultimo registro ingresado en la base de datos.
                                oIDEvento = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr))

                            Else
                                ' oIDEvento is reused across loop turns and across sections, so it
                                ' is reset here. Without the reset, an actuación without an agenda
                                ' entry would be linked to the previous row's event.
                                oIDEvento = 0
                            End If

                            ' Carga de datos a la BD de las actuaciones del expediente.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("NUMEROINSTANCIA", orowDsActuaciones("NUMEROINSTANCIA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOEXPEDIENTE", orowDsActuaciones("ID_TIPOEXPEDIENTE"))
                            NetBDStr.pdmBDSetValue("ID_TIPOACTIVIDAD", orowDsActuaciones("ID_TIPOACTIVIDAD"))
                            ' IIf turns the 0 marker into DBNull, so an actuación without an event
                            ' stores NULL rather than 0. For example, 0 is stored as NULL and 45
                            ' is stored as 45. IIf evaluates both arguments, which costs nothing
                            ' here.
                            NetBDStr.pdmBDSetValue("ID_EVENTO", IIf(oIDEvento = 0, DBNull.Value, oIDEvento))
                            ' FECHA and FECHA_VENCE are stored without time, while the event above
                            ' keeps the due date's hours and minutes.
                            NetBDStr.pdmBDSetValue("FECHA", Format(orowDsActuaciones("FECHA"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("FECHA_VENCE", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsActuaciones("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("OBSERVACIONES", orowDsActuaciones("OBSERVACIONES"))
                            NetBDStr.pdmBDSetValue("RESOLUCION", orowDsActuaciones("RESOLUCION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsActuaciones("FOJAS"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsActuaciones("PATH_ARCHIVO"))
                            ' The row holds ARCHIVOBLOB as text, and fcnHexByte turns that text
                            ' into the value stored. Every ARCHIVOBLOB write in this method uses
                            ' the same conversion, so rows added in either branch store it alike.
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsActuaciones("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("NOMBREBLOB", orowDsActuaciones("NOMBREBLOB"))
                            NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", orowDsActuaciones("PAGESETTINGBLOB"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", orowDsActuaciones("TIPO_ARCHIVOBLOB"))
                            NetBDStr.pdmBDSetValue("DESCRIPCIONBLOB", orowDsActuaciones("DESCRIPCIONBLOB"))
                            NetBDStr.pdmBDSetValue("TAMANOBLOB", orowDsActuaciones("TAMANOBLOB"))
                            NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", orowDsActuaciones("MAR_SELECCIONADO"))
                            ' AGENDAR is stored as well, and the update branch reads it back to
                            ' decide whether an event must be created or updated.
                            NetBDStr.pdmBDSetValue("AGENDAR", orowDsActuaciones("AGENDAR"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the actuación. The copy that follows takes
                            ' PATH_ARCHIVO_ORIGINAL, keeps only its file name and writes it into
                            ' the case folder, passing True as the last argument. It runs inside
                            ' the open transaction and before the commit, unlike the update
                            ' branch, which defers copies.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESACTUACIONES"), NetBDStr)

                            ' Copia el archivo en disco si existiera. La copia la realiza en la carpeta
                            ' del expediente.
                            NetArchivos.fcnCopiarArchivo(orowDsActuaciones("PATH_ARCHIVO_ORIGINAL").ToString, _
                                                         oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsActuaciones("PATH_ARCHIVO_ORIGINAL").ToString), _
                                                         True)

                        End If

                    Next

                    ' Carga de datos a la BD de los adjuntos del expediente.
                    For Each orowDsAdjuntos In dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").Rows

                        ' Adjuntos keep a file in the case folder and only its path in the
                        ' database.
                        If orowDsAdjuntos("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            ' The column is looked up as "descripcion" in lower case. DataRow name
                            ' lookup falls back to a case-insensitive match, so it reaches the
                            ' DESCRIPCION column unless the table holds two columns that differ
                            ' only in case.
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsAdjuntos("descripcion"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsAdjuntos("PATH_ARCHIVO"))
                            ' The copy runs before the insert's remaining columns are set, so the
                            ' file is placed even if the insert below then fails. Its destination
                            ' is the case folder plus the bare file name of PATH_ARCHIVO_ORIGINAL.
                            NetArchivos.fcnCopiarArchivo(orowDsAdjuntos("PATH_ARCHIVO_ORIGINAL").ToString, _
                                                         oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsAdjuntos("PATH_ARCHIVO_ORIGINAL").ToString), _
                                                         True)
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the attachment under the new case file's key.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESADJUNTOS"), NetBDStr)
                        End If

                    Next

                    ' Carga de datos a la BD de los adjuntos del expediente.
                    For Each orowDsAdjuntosBLOB In dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").Rows

                        ' Blob attachments keep their content in the database, so no file is
                        ' copied for them.
                        If orowDsAdjuntosBLOB("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsAdjuntosBLOB("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("NOMBRE", orowDsAdjuntosBLOB("NOMBRE"))
                            ' Converted with fcnHexByte like the other ARCHIVOBLOB values.
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsAdjuntosBLOB("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("PAGESETTING", orowDsAdjuntosBLOB("PAGESETTING"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVO", orowDsAdjuntosBLOB("TIPO_ARCHIVO"))
                            NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", orowDsAdjuntosBLOB("MAR_SELECCIONADO"))
                            NetBDStr.pdmBDSetValue("TAMANO", orowDsAdjuntosBLOB("TAMANO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the blob attachment under the new case file's key.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESADJUNTOSBLOB"), NetBDStr)
                        End If

                    Next

                    ' Carga de datos a la BD de los conceptos del expediente.
                    For Each orowDsConceptos In dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS").Rows

                        ' Conceptos flagged "A" are copied column by column, and the amounts come
                        ' precomputed from the row; nothing is recalculated here.
                        If orowDsConceptos("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("ID_CONCEPTO", orowDsConceptos("ID_CONCEPTO"))
                            NetBDStr.pdmBDSetValue("CANTIDAD", orowDsConceptos("CANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_UNITARIO", orowDsConceptos("IMP_UNITARIO"))
                            NetBDStr.pdmBDSetValue("IMP_DESCUENTO", orowDsConceptos("IMP_DESCUENTO"))
                            NetBDStr.pdmBDSetValue("POR_DESCUENTO", orowDsConceptos("POR_DESCUENTO"))
                            NetBDStr.pdmBDSetValue("POR_ALICUOTA", orowDsConceptos("POR_ALICUOTA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA", orowDsConceptos("ID_TIPOALICUOTA"))
                            NetBDStr.pdmBDSetValue("IMP_NETO", orowDsConceptos("IMP_NETO"))
                            NetBDStr.pdmBDSetValue("IMP_ALICUOTAXCANTIDAD", orowDsConceptos("IMP_ALICUOTAXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_DESCUENTOXCANTIDAD", orowDsConceptos("IMP_DESCUENTOXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_NETOXCANTIDAD", orowDsConceptos("IMP_NETOXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_NETOCONIVAXCANTIDAD", orowDsConceptos("IMP_NETOCONIVAXCANTIDAD"))
                            ' New conceptos always start with ESTADO "P", whatever the row holds.
                            ' The "M" branch below instead writes the row's own ESTADO.
                            NetBDStr.pdmBDSetValue("ESTADO", "P")
                            NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", orowDsConceptos("ID_COMPROBANTEEMITIDO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the concepto with its amounts as given by the row.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESCONCEPTOS"), NetBDStr)
                        End If

                    Next

                    ' Carga de datos a la BD de las tareas del expediente.
                    For Each orowDsTareas In dsFormExpedientes.Tables("EXPEDIENTESTAREAS").Rows

                        ' Tareas flagged "A" are inserted under the new case file; no key is read
                        ' back.
                        If orowDsTareas("ABM").ToString = "A" Then

                            ' Carga de datos a la BD de las tareas del expediente.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("ID_USUARIO", orowDsTareas("ID_USUARIO"))
                            NetBDStr.pdmBDSetValue("ASUNTO", orowDsTareas("ASUNTO"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsTareas("DESCRIPCION"))
                            ' FECHA_INICIO and FECHA_FIN are formatted to yyyy/MM/dd, while the
                            ' diligencia, acreditación and notificación dates below are passed as
                            ' the raw column values.
                            NetBDStr.pdmBDSetValue("FECHA_INICIO", Format(orowDsTareas("FECHA_INICIO"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("FECHA_FIN", Format(orowDsTareas("FECHA_FIN"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("PRIVADA", orowDsTareas("PRIVADA"))
                            NetBDStr.pdmBDSetValue("PRIORIDAD", orowDsTareas("PRIORIDAD"))
                            NetBDStr.pdmBDSetValue("HORASASIGNADAS", orowDsTareas("HORASASIGNADAS"))
                            NetBDStr.pdmBDSetValue("HORASREALIZADAS", orowDsTareas("HORASREALIZADAS"))
                            NetBDStr.pdmBDSetValue("POR_REALIZADO", orowDsTareas("POR_REALIZADO"))
                            NetBDStr.pdmBDSetValue("FACTURACION", orowDsTareas("FACTURACION"))
                            NetBDStr.pdmBDSetValue("ID_ESTADOTAREA", orowDsTareas("ID_ESTADOTAREA"))
                            NetBDStr.pdmBDSetValue("FECHA_DILIGENCIA", orowDsTareas("FECHA_DILIGENCIA"))
                            NetBDStr.pdmBDSetValue("FECHA_ACREDITACION", orowDsTareas("FECHA_ACREDITACION"))
                            NetBDStr.pdmBDSetValue("FECHA_NOTIFICACION", orowDsTareas("FECHA_NOTIFICACION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsTareas("FOJAS"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the task under the new case file's key.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESTAREAS"), NetBDStr)
                        End If

                    Next

                    ' Carga de datos a la BD de las pruebas del expediente.
                    For Each orowDsPruebas In dsFormExpedientes.Tables("PRUEBAS").Rows

                        ' Pruebas are inserted and their new key is read back, because their dated
                        ' entries and events need it.
                        If orowDsPruebas("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDCarpeta)
                            NetBDStr.pdmBDSetValue("ID_TIPOPRUEBA", orowDsPruebas("ID_TIPOPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOCATEGORIAPRUEBA", orowDsPruebas("ID_TIPOCATEGORIAPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_ESTADOPRUEBA", orowDsPruebas("ID_ESTADOPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_PERSONA", orowDsPruebas("ID_PERSONA"))
                            NetBDStr.pdmBDSetValue("DESCRIPCIONBLOB", orowDsPruebas("DESCRIPCIONBLOB"))
                            NetBDStr.pdmBDSetValue("NOMBREBLOB", orowDsPruebas("NOMBREBLOB"))
                            ' Uses the same fcnHexByte conversion as actuaciones.
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsPruebas("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", orowDsPruebas("PAGESETTINGBLOB"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", orowDsPruebas("TIPO_ARCHIVOBLOB"))
                            NetBDStr.pdmBDSetValue("TAMANOBLOB", orowDsPruebas("TAMANOBLOB"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsPruebas("PATH_ARCHIVO"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsPruebas("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("FECHA_DILIGENCIA", orowDsPruebas("FECHA_DILIGENCIA"))
                            NetBDStr.pdmBDSetValue("FECHA_ACREDITACION", orowDsPruebas("FECHA_ACREDITACION"))
                            NetBDStr.pdmBDSetValue("FECHA_NOTIFICACION", orowDsPruebas("FECHA_NOTIFICACION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsPruebas("FOJAS"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the prueba, reads its key into oIDPrueba, then copies its
                            ' file into the case folder, all before the dated entries are written.
                            ' The copy stays inside the transaction, as for actuaciones.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPRUEBAS"), NetBDStr)

                            ' Toma el ultimo registro ingresado en la base de datos.
                            oIDPrueba = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTESPRUEBAS"), NetBDStr))

                            ' Copia el archivo en disco si existiera. La copia la realiza en la carpeta
                            ' del expediente.
                            NetArchivos.fcnCopiarArchivo(orowDsPruebas("PATH_ARCHIVO_ORIGINAL").ToString, _
                                                         oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsPruebas("PATH_ARCHIVO_ORIGINAL").ToString), _
                                                         True)

                            ' Carga de datos a la BD de las fechas de las pruebas del expediente.
                            For Each orowDsPruebasFechas In dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Rows

                                ' Matches dated entries to the prueba by the in-memory
                                ' ID_EXPEDIENTEPRUEBA and keeps only those flagged "A". Because
                                ' And does not short-circuit, both conversions run even when the
                                ' flag check alone would fail. The whole EXPEDIENTESPRUEBASFECHAS
                                ' table is scanned once per new prueba.
                                If objParametros.fcnConvertirInt32(orowDsPruebasFechas("ID_EXPEDIENTEPRUEBA")) = objParametros.fcnConvertirInt32(orowDsPruebas("ID_EXPEDIENTEPRUEBA")) And _
                                orowDsPruebasFechas("ABM").ToString = "A" Then

                                    ' A dated entry with AGENDAR "S" gets its own event, created
                                    ' before the entry so the key can be linked.
                                    If orowDsPruebasFechas("AGENDAR").ToString = "S" Then
                                        ' Carga de datos a la BD de los eventos.
                                        NetBDStr.fcnLimpiarListas()
                                        ' Start and end are the same moment, taken from FECHAHORA
                                        ' with hours and minutes.
                                        NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                        NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                        oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                        NetBDStr.pdmBDSetValue("EVENTO", oTexto)
                                        ' The prueba number in the description is the key just
                                        ' read back for this prueba. Tipo prueba is read from the
                                        ' dated entry's row, while the category is read from the
                                        ' prueba row.
                                        oTexto = "[ Expediente Nº: " & oIDCarpeta & " ] " & vbLf & _
                                                 "[ Prueba Nº: " & oIDPrueba & " ] " & vbLf & _
                                                 "[ Tipo Fecha: " & orowDsPruebasFechas("TIPOFECHA").ToString & " ] " & vbLf & _
                                                 "[ Categoria Prueba: " & orowDsPruebas("TIPOCATEGORIAPRUEBA").ToString & " ] " & vbLf & _
                                                 "[ Tipo Prueba: " & orowDsPruebasFechas("TIPOPRUEBA").ToString & " ] "
                                        NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                        ' Unlike actuaciones, whole-day status comes from the
                                        ' dated entry itself, so a timed entry can produce a timed
                                        ' event.
                                        NetBDStr.pdmBDSetValue("DIACOMPLETO", orowDsPruebasFechas("DIACOMPLETO").ToString)
                                        NetBDStr.pdmBDSetValue("PRIVADO", "S")
                                        NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                                        NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                                        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", Nothing)
                                        NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                        ' Dependency 1 here against 2 for actuaciones; the meaning
                                        ' of the numbers is not defined in this code.
                                        NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 1)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        ' Inserts the event; its key is read back into oIDEvento
                                        ' on the next statement.
                                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

                                        ' Toma el ultimo registro ingresado en la base de datos.
                                        oIDEvento = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr))

                                    Else
                                        ' Reset needed because oIDEvento still holds the last key
                                        ' from actuaciones or from a previous dated entry.
                                        oIDEvento = 0
                                    End If

                                    ' Carga de datos a la BD de las fechas de pruebas de cada expediente.
                                    NetBDStr.fcnLimpiarListas()
                                    ' The entry is linked to the prueba's new database key, not to
                                    ' the in-memory key used for matching.
                                    NetBDStr.pdmBDSetValue("ID_EXPEDIENTEPRUEBA", oIDPrueba)
                                    NetBDStr.pdmBDSetValue("ID_TIPOFECHA", orowDsPruebasFechas("ID_TIPOFECHA"))
                                    NetBDStr.pdmBDSetValue("FECHAHORA", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                    ' Zero becomes NULL, as for actuaciones.
                                    NetBDStr.pdmBDSetValue("ID_EVENTO", IIf(oIDEvento = 0, DBNull.Value, oIDEvento))
                                    NetBDStr.pdmBDSetValue("AGENDAR", orowDsPruebasFechas("AGENDAR"))
                                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                    ' Inserts the dated entry under the prueba's new key.
                                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPRUEBASFECHAS"), NetBDStr)

                                End If

                            Next

                        End If

                    Next

                    ' Reached only if every statement above succeeded, because any exception jumps
                    ' to the outer Catch first. Committing here makes the case file and all its
                    ' children visible together.
                    NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                    ' The base form's own save handling runs only once the data is committed.
                    MyBase.btnGuardar_Click(sender, e)

                    ' The grid is reloaded so it shows the new row. The filter button's checked
                    ' state is passed through, so the reload keeps the same search mode.
                    If txtBuscar.oButtonFiltro.Checked Then
                        pdmCargarDatos(True)
                    Else
                        pdmCargarDatos(False)
                    End If

                    ' All four texts are the same fixed message; this is the only feedback for a
                    ' successful insert.
                    frmDialogo.Mostrar("Cambios guardados", _
                                       "Cambios guardados", _
                                       "Cambios guardados", _
                                       "Cambios guardados", _
                                       frmDialogo.Identificador.iInformacion)

                Else

                    ' - Objeto para modificar la fila en la grilla.
                    '_______________________________________________________________________________
                    NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
                    ' Valor para cargar carpeta de la actuacion en el disco.
                    oCarpetaExpediente = objParametros.fcnCarpetaExpediente(dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
                    ' File changes in the case folder are applied only after the commit.
                    Dim lstArchivosAEliminar As New List(Of String)
                    ' Each entry is a two-element array: index 0 is the source path and index 1 is
                    ' the destination inside the case folder. Removals go to the other list.
                    ' Neither list is touched on disk until the commit below, so a rollback leaves
                    ' the folder as it was.
                    Dim lstArchivosACopiar As New List(Of String())

                    ' Actualiza ls tabla general.
                    '*******************************************************************************
                    NetBDStr.fcnLimpiarListas()
                    ' The main row is updated from the same controls as an insert, but the alta
                    ' audit columns are left as first stored.
                    NetBDStr.pdmBDSetValue("AUTOS", txtAutos.Text.Trim)
                    NetBDStr.pdmBDSetValue("FECHA_INICIO", Format(timeFechaInicio.Value, "yyyy/MM/dd"))
                    NetBDStr.pdmBDSetValue("FECHA_FIN", Format(timeFechaFin.Value, "yyyy/MM/dd"))
                    NetBDStr.pdmBDSetValue("ID_USUARIO", boxAsignacion.SelectedValue)
                    NetBDStr.pdmBDSetValue("ID_TIPOEXPEDIENTE", boxTiposExpedientes.SelectedValue)
                    NetBDStr.pdmBDSetValue("ID_TIPOPROCESO", boxTiposProcesos.SelectedValue)
                    NetBDStr.pdmBDSetValue("ID_ESTADO", boxEstadosExpedientes.SelectedValue)
                    NetBDStr.pdmBDSetValue("OBSERVACIONES", txtObservaciones.Text.Trim)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    ' Both conditions must match: the key of the grid's current row and the
                    ' AUD_FEC_MODIF value the grid was loaded with. If another user saved the case
                    ' file in the meantime, its modification time no longer matches, the update
                    ' touches no rows and oRegistro is 0.
                    NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)
                    NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                    ' oRegistro keeps the affected-row count, and only this count decides between
                    ' commit and rollback further down. Every child statement below runs before
                    ' that check, so a stale save still executes them and then discards them by
                    ' rollback.
                    oRegistro = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTES"), NetBDStr)

                    ' Case file key for every child statement below, read once from the grid's
                    ' current row.
                    oIDExpediente = objParametros.fcnConvertirInt32(dgBase.CurrentRow.Cells("ID_EXPEDIENTE").Value)

                    ' Carga de datos a la BD de la ubicacion del expediente físico.
                    '*******************************************************************************
                    NetBDStr.fcnLimpiarListas()
                    ' The ubicación row is only ever updated here, never inserted. The insert
                    ' branch always creates one, and the count of affected rows is not checked.
                    NetBDStr.pdmBDSetValue("SECCION", txtSeccion.Text.Trim)
                    NetBDStr.pdmBDSetValue("NUMERO", txtNumero.Text.Trim)
                    NetBDStr.pdmBDSetValue("FICHERO", txtFichero.Text.Trim)
                    NetBDStr.pdmBDSetValue("CARPETA", txtCarpeta.Text.Trim)
                    NetBDStr.pdmBDSetValue("OBSERVACIONES", txtObsUbicacion.Text.Trim)
                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                    NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                    ' Update filtered by case file key alone, so the one ubicación row per case
                    ' file is overwritten.
                    NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESUBICACION"), NetBDStr)

                    ' Carga de datos a la BD de las radicaciones.
                    '*******************************************************************************
                    For Each orowDsRadicaciones In dsFormExpedientes.Tables("RADICACIONES").Rows

                        ' Radicaciones are processed per flag: "A" inserts, "B" deletes, "M"
                        ' updates.
                        If orowDsRadicaciones("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_OFICINAJUDICIAL", orowDsRadicaciones("ID_OFICINAJUDICIAL"))
                            NetBDStr.pdmBDSetValue("NUMEROINSTANCIA", orowDsRadicaciones("NUMEROINSTANCIA"))
                            NetBDStr.pdmBDSetValue("NUMEROEXPEDIENTE", orowDsRadicaciones("NUMEROEXPEDIENTE"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESRADICACIONES"), NetBDStr)

                        ElseIf orowDsRadicaciones("ABM").ToString = "B" And objParametros.fcnConvertirInt32(orowDsRadicaciones("ID_EXPEDIENTERADICACION")) > 0 Then
                            ' Elimina de la tabla radicaciones.
                            NetBDStr.fcnLimpiarListas()
                            ' Deletion needs a saved key above zero, so a row added and removed in
                            ' the same session, whose key converts to 0 or less, is skipped. Both
                            ' the case file and the radicación key are in the WHERE clause.
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTERADICACION", " = ", orowDsRadicaciones("ID_EXPEDIENTERADICACION"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESRADICACIONES"), NetBDStr)

                        ElseIf orowDsRadicaciones("ABM").ToString = "M" Then
                            ' The update rewrites the court office, instance and number, again
                            ' filtered by case file and radicación key.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_OFICINAJUDICIAL", orowDsRadicaciones("ID_OFICINAJUDICIAL"))
                            NetBDStr.pdmBDSetValue("NUMEROINSTANCIA", orowDsRadicaciones("NUMEROINSTANCIA"))
                            NetBDStr.pdmBDSetValue("NUMEROEXPEDIENTE", orowDsRadicaciones("NUMEROEXPEDIENTE"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTERADICACION", " = ", orowDsRadicaciones("ID_EXPEDIENTERADICACION"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESRADICACIONES"), NetBDStr)
                        End If
                    Next

                    ' Carga de datos a la BD de las partes del expediente.
                    '*******************************************************************************
                    For Each orowDsPartes In dsFormExpedientes.Tables("PARTES").Rows

                        ' A parte added to an existing case file follows the insert-branch
                        ' pattern: insert it, read back its key, then insert its new domicilios
                        ' under that key.
                        If orowDsPartes("ABM").ToString = "A" Then
                            ' Carga ultima relacion con la persona.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_PERSONA", orowDsPartes("ID_PERSONA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOPARTE", orowDsPartes("ID_TIPOPARTE"))
                            NetBDStr.pdmBDSetValue("OBSERVACIONES", orowDsPartes("OBSERVACIONES"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the parte; its new key is read back on the next statement.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPARTES"), NetBDStr)

                            ' Toma el ultimo registro ingresado en la base de datos.
                            oIDExpedientePartePersona = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTESPARTES"), NetBDStr))

                            ' Carga de datos a la BD de los domicilios de las partes.
                            '*******************************************************************************
                            For Each orowDsDomicilios In dsFormExpedientes.Tables("DOMICILIOS").Rows

                                ' Same in-memory key matching as in the insert branch; domicilios
                                ' under a new parte only need inserts.
                                If objParametros.fcnConvertirInt32(orowDsDomicilios("ID_EXPEDIENTEPARTE")) = objParametros.fcnConvertirInt32(orowDsPartes("ID_EXPEDIENTEPARTE")) Then

                                    If orowDsDomicilios("ABM").ToString = "A" Then

                                        NetBDStr.fcnLimpiarListas()
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                                        ' The key read back for the parte just inserted.
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEPARTE", oIDExpedientePartePersona)
                                        NetBDStr.pdmBDSetValue("ID_TIPODOMICILIO", orowDsDomicilios("ID_TIPODOMICILIO"))
                                        NetBDStr.pdmBDSetValue("DIRECCION", orowDsDomicilios("DIRECCION"))
                                        NetBDStr.pdmBDSetValue("ID_PROVINCIA", orowDsDomicilios("ID_PROVINCIA"))
                                        NetBDStr.pdmBDSetValue("LOCALIDAD", orowDsDomicilios("LOCALIDAD"))
                                        NetBDStr.pdmBDSetValue("CIUDAD", orowDsDomicilios("CIUDAD"))
                                        NetBDStr.pdmBDSetValue("CODIGOPOSTAL", orowDsDomicilios("CODIGOPOSTAL"))
                                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        ' Inserts the domicilio under the new parte.
                                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESDOMICILIOS"), NetBDStr)
                                    End If

                                End If

                            Next
                        ElseIf orowDsPartes("ABM").ToString = "B" And objParametros.fcnConvertirInt32(orowDsPartes("ID_EXPEDIENTEPARTE")) > 0 Then
                            ' Elimina de la tabla partes.
                            NetBDStr.fcnLimpiarListas()
                            ' For a deleted parte, its domicilios are deleted first and the parte
                            ' second. Reversing the order would leave domicilio rows pointing at a
                            ' parte that no longer exists.
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPARTE", " = ", orowDsPartes("ID_EXPEDIENTEPARTE"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESDOMICILIOS"), NetBDStr)

                            ' The builder is cleared again before the second delete, because the
                            ' same two conditions are rebuilt for the parte table.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPARTE", " = ", orowDsPartes("ID_EXPEDIENTEPARTE"))
                            ' Removes the parte row itself, filtered by case file and parte key.
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESPARTES"), NetBDStr)
                        ElseIf orowDsPartes("ABM").ToString = "M" Then
                            ' Only the part type and observations change; the person linked to the
                            ' parte is never rewritten. The WHERE uses the parte key alone.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_TIPOPARTE", orowDsPartes("ID_TIPOPARTE"))
                            NetBDStr.pdmBDSetValue("OBSERVACIONES", orowDsPartes("OBSERVACIONES"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPARTE", " = ", orowDsPartes("ID_EXPEDIENTEPARTE"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESPARTES"), NetBDStr)

                            ' For an existing parte, its domicilios are handled per flag.
                            ' Domicilio changes are written only from a parte flagged "A" or "M".
                            ' A domicilio edited under a parte with any other flag is not visited
                            ' by this loop.
                            For Each orowDsDomicilios In dsFormExpedientes.Tables("DOMICILIOS").Rows

                                If objParametros.fcnConvertirInt32(orowDsDomicilios("ID_EXPEDIENTEPARTE")) = objParametros.fcnConvertirInt32(orowDsPartes("ID_EXPEDIENTEPARTE")) Then

                                    If orowDsDomicilios("ABM").ToString = "A" Then

                                        NetBDStr.fcnLimpiarListas()
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                                        ' The parte already exists in the database, so the
                                        ' dataset's parte key is used as is, unlike the "A" parte
                                        ' branch, which uses the key just read back.
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEPARTE", orowDsDomicilios("ID_EXPEDIENTEPARTE"))
                                        NetBDStr.pdmBDSetValue("ID_TIPODOMICILIO", orowDsDomicilios("ID_TIPODOMICILIO"))
                                        NetBDStr.pdmBDSetValue("DIRECCION", orowDsDomicilios("DIRECCION"))
                                        NetBDStr.pdmBDSetValue("ID_PROVINCIA", orowDsDomicilios("ID_PROVINCIA"))
                                        NetBDStr.pdmBDSetValue("LOCALIDAD", orowDsDomicilios("LOCALIDAD"))
                                        NetBDStr.pdmBDSetValue("CIUDAD", orowDsDomicilios("CIUDAD"))
                                        NetBDStr.pdmBDSetValue("CODIGOPOSTAL", orowDsDomicilios("CODIGOPOSTAL"))
                                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESDOMICILIOS"), NetBDStr)
                                    ElseIf orowDsDomicilios("ABM").ToString = "B" And objParametros.fcnConvertirInt32(orowDsDomicilios("ID_EXPEDIENTEDOMICILIO")) > 0 Then
                                        ' Elimina de la tabla domicilios.
                                        NetBDStr.fcnLimpiarListas()
                                        ' A domicilio deletion is filtered by its own key only,
                                        ' and only keys above zero are deleted.
                                        NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEDOMICILIO", " = ", orowDsDomicilios("ID_EXPEDIENTEDOMICILIO"))
                                        NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESDOMICILIOS"), NetBDStr)
                                    ElseIf orowDsDomicilios("ABM").ToString = "M" Then
                                        NetBDStr.fcnLimpiarListas()
                                        ' An update rewrites the address columns by domicilio key.
                                        NetBDStr.pdmBDSetValue("ID_TIPODOMICILIO", orowDsDomicilios("ID_TIPODOMICILIO"))
                                        NetBDStr.pdmBDSetValue("DIRECCION", orowDsDomicilios("DIRECCION"))
                                        NetBDStr.pdmBDSetValue("ID_PROVINCIA", orowDsDomicilios("ID_PROVINCIA"))
                                        NetBDStr.pdmBDSetValue("LOCALIDAD", orowDsDomicilios("LOCALIDAD"))
                                        NetBDStr.pdmBDSetValue("CIUDAD", orowDsDomicilios("CIUDAD"))
                                        NetBDStr.pdmBDSetValue("CODIGOPOSTAL", orowDsDomicilios("CODIGOPOSTAL"))
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEDOMICILIO", " = ", orowDsDomicilios("ID_EXPEDIENTEDOMICILIO"))
                                        NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESDOMICILIOS"), NetBDStr)
                                    End If
                                End If

                            Next

                        End If

                    Next

                    ' Carga de datos a la BD de los accesos al expediente.
                    '*******************************************************************************
                    For Each orowDsAccesos In dsFormExpedientes.Tables("ACCESOS").Rows

                        ' Accesos have no key of their own in this code: "A" inserts a user link
                        ' and "B" deletes by case file and user.
                        If orowDsAccesos("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_USUARIO", orowDsAccesos("ID_USUARIO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESACCESOS"), NetBDStr)
                        ElseIf orowDsAccesos("ABM").ToString = "B" Then
                            ' Elimina de la tabla accesos.
                            NetBDStr.fcnLimpiarListas()
                            ' Unlike the other tables, the deletion has no positive-key check. A
                            ' user added and removed in the same session sends a delete that
                            ' matches nothing.
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_USUARIO", " = ", orowDsAccesos("ID_USUARIO"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESACCESOS"), NetBDStr)
                        ElseIf orowDsAccesos("ABM").ToString = "M" Then
                        End If

                    Next

                    ' Carga de datos a la BD de las etiquetas del expediente.
                    '*******************************************************************************
                    For Each orowDsEtiquetas In dsFormExpedientes.Tables("ETIQUETAS").Rows

                        ' Etiquetas support insert and delete; the "M" branch further down is
                        ' empty, so editing a tag's text is not saved.
                        If orowDsEtiquetas("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsEtiquetas("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESETIQUETAS"), NetBDStr)
                        ElseIf orowDsEtiquetas("ABM").ToString = "B" And objParametros.fcnConvertirInt32(orowDsEtiquetas("ID_EXPEDIENTEETIQUETA")) > 0 Then
                            ' Deleted by case file and tag key, only when the key converts above
                            ' zero.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEETIQUETA", " = ", orowDsEtiquetas("ID_EXPEDIENTEETIQUETA"))
                            ' Removes the tag row matching both conditions.
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESETIQUETAS"), NetBDStr)
                        ElseIf orowDsEtiquetas("ABM").ToString = "M" Then
                        End If

                    Next

                    ' Carga de datos a la BD de las actuaciones del expediente.
                    '*******************************************************************************
                    For Each orowDsActuaciones In dsFormExpedientes.Tables("ACTUACIONES").Rows

                        ' A new actuación on an existing case file follows the insert-branch
                        ' pattern, with the case file key from the grid.
                        If orowDsActuaciones("ABM").ToString = "A" Then

                            If orowDsActuaciones("AGENDAR").ToString = "S" Then
                                ' Carga de datos a la BD de los eventos.
                                NetBDStr.fcnLimpiarListas()
                                NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                NetBDStr.pdmBDSetValue("EVENTO", oTexto)
                                oTexto = "[ Expediente Nº: " & oIDExpediente & " ] " & vbLf & _
                                         "[ Nro. Instancia: " & orowDsActuaciones("NUMEROINSTANCIA").ToString & " ] " & vbLf & _
                                         "[ Tipo Expediente: " & orowDsActuaciones("TIPOEXPEDIENTE").ToString & " ] " & vbLf & _
                                         "[ Tipo Actividad: " & orowDsActuaciones("TIPOACTIVIDAD").ToString & " ] " & vbLf & _
                                         "[ Descripción: " & orowDsActuaciones("DESCRIPCION").ToString & " ] " & vbLf
                                NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                NetBDStr.pdmBDSetValue("DIACOMPLETO", "S")
                                NetBDStr.pdmBDSetValue("PRIVADO", "S")
                                NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                                NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                                ' The same fixed event flags as the insert branch, set in a
                                ' different order; order does not matter, because the builder keys
                                ' values by column name.
                                NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 2)
                                NetBDStr.pdmBDSetValue("PATH_ARCHIVO", Nothing)
                                NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

                                ' Toma el ultimo registro ingresado en la base de datos.
                                oIDEvento = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr))

                            Else
                                ' Resets the shared event key, so this actuación is not linked to
                                ' the previous one's event.
                                oIDEvento = 0
                            End If
                            ' Carga de datos a la BD de las actuaciones del expediente.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("NUMEROINSTANCIA", orowDsActuaciones("NUMEROINSTANCIA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOEXPEDIENTE", orowDsActuaciones("ID_TIPOEXPEDIENTE"))
                            NetBDStr.pdmBDSetValue("ID_TIPOACTIVIDAD", orowDsActuaciones("ID_TIPOACTIVIDAD"))
                            NetBDStr.pdmBDSetValue("FECHA", Format(orowDsActuaciones("FECHA"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("FECHA_VENCE", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsActuaciones("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("OBSERVACIONES", orowDsActuaciones("OBSERVACIONES"))
                            NetBDStr.pdmBDSetValue("RESOLUCION", orowDsActuaciones("RESOLUCION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsActuaciones("FOJAS"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsActuaciones("PATH_ARCHIVO"))
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsActuaciones("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("NOMBREBLOB", orowDsActuaciones("NOMBREBLOB"))
                            NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", orowDsActuaciones("PAGESETTINGBLOB"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", orowDsActuaciones("TIPO_ARCHIVOBLOB"))
                            NetBDStr.pdmBDSetValue("DESCRIPCIONBLOB", orowDsActuaciones("DESCRIPCIONBLOB"))
                            NetBDStr.pdmBDSetValue("TAMANOBLOB", orowDsActuaciones("TAMANOBLOB"))
                            NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", orowDsActuaciones("MAR_SELECCIONADO"))
                            ' Zero becomes NULL, as in the insert branch.
                            NetBDStr.pdmBDSetValue("ID_EVENTO", IIf(oIDEvento = 0, DBNull.Value, oIDEvento))
                            NetBDStr.pdmBDSetValue("AGENDAR", orowDsActuaciones("AGENDAR"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the actuación. Its file copy is then queued instead of run,
                            ' so a rollback caused by a stale save never leaves a new file in the
                            ' case folder.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESACTUACIONES"), NetBDStr)

                            ' Copia el archivo en disco si existiera. La copia la realiza en la carpeta
                            ' del expediente.
                            lstArchivosACopiar.Add(New String() {orowDsActuaciones("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsActuaciones("PATH_ARCHIVO_ORIGINAL").ToString)})

                        ElseIf orowDsActuaciones("ABM").ToString = "B" And _
                            objParametros.fcnConvertirInt32(orowDsActuaciones("ID_EXPEDIENTEACTUACION")) > 0 Then ' Elimina de la tabla actuaciones.

                            ' Deletes the actuación by case file and actuación key, and only when
                            ' the key converts above zero.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEACTUACION", " = ", orowDsActuaciones("ID_EXPEDIENTEACTUACION"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESACTUACIONES"), NetBDStr)

                            ' PATH_ARCHIVO is appended directly to the case folder text, so it is
                            ' treated as a name relative to that folder. It must match the name
                            ' the copy used, which is the file name of PATH_ARCHIVO_ORIGINAL. The
                            ' file is removed only after the commit.
                            lstArchivosAEliminar.Add(oCarpetaExpediente & orowDsActuaciones("PATH_ARCHIVO").ToString)

                        ElseIf orowDsActuaciones("ABM").ToString = "M" Then
                            ' Carga de datos a la BD de los eventos.
                            If orowDsActuaciones("AGENDAR").ToString = "S" And orowDsActuaciones("ID_EVENTO") Is DBNull.Value Then
                                ' An edited actuación that now asks for an agenda entry but has no
                                ' event yet gets a new one, with the same fixed flags as a new
                                ' actuación. Its key goes into oIDEvento for the update below.
                                NetBDStr.fcnLimpiarListas()
                                NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                NetBDStr.pdmBDSetValue("EVENTO", oTexto)
                                oTexto = "[ Expediente Nº: " & oIDExpediente & " ] " & vbLf & _
                                         "[ Nro. Instancia: " & orowDsActuaciones("NUMEROINSTANCIA").ToString & " ] " & vbLf & _
                                         "[ Tipo Expediente: " & orowDsActuaciones("TIPOEXPEDIENTE").ToString & " ] " & vbLf & _
                                         "[ Tipo Actividad: " & orowDsActuaciones("TIPOACTIVIDAD").ToString & " ] " & vbLf & _
                                         "[ Descripción: " & orowDsActuaciones("DESCRIPCION").ToString & " ] " & vbLf
                                NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                NetBDStr.pdmBDSetValue("DIACOMPLETO", "S")
                                NetBDStr.pdmBDSetValue("PRIVADO", "S")
                                NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                                NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                                NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 2)
                                NetBDStr.pdmBDSetValue("PATH_ARCHIVO", Nothing)
                                NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

                                ' Toma el ultimo registro ingresado en la base de datos.
                                oIDEvento = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr))

                            ElseIf orowDsActuaciones("AGENDAR").ToString = "S" And Not orowDsActuaciones("ID_EVENTO") Is DBNull.Value Then
                                ' Actualiza el evento vinculado a la actuación.
                                NetBDStr.fcnLimpiarListas()
                                ' When the actuación already has an event, that event is updated
                                ' in place. Its time and texts are rewritten from the current due
                                ' date and description, and the owner is set to the connected
                                ' user. Its flags and alta audit columns are left as they were.
                                NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd HH:mm"))
                                oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                NetBDStr.pdmBDSetValue("EVENTO", oTexto)
                                oTexto = "[ Expediente Nº: " & oIDExpediente & " ] " & vbLf & _
                                         "[ Nro. Instancia: " & orowDsActuaciones("NUMEROINSTANCIA").ToString & " ] " & vbLf & _
                                         "[ Tipo Expediente: " & orowDsActuaciones("TIPOEXPEDIENTE").ToString & " ] " & vbLf & _
                                         "[ Tipo Actividad: " & orowDsActuaciones("TIPOACTIVIDAD").ToString & " ] " & vbLf & _
                                         "[ Descripción: " & orowDsActuaciones("DESCRIPCION").ToString & " ] " & vbLf
                                NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                NetBDStr.pdmBDSetWhere("ID_EVENTO", " = ", orowDsActuaciones("ID_EVENTO"))
                                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EVENTOS"), NetBDStr)

                            Else
                                ' An actuación that no longer asks for an agenda entry resets the
                                ' shared key. Its existing ID_EVENTO column is not changed by the
                                ' update below, because that column is only written in the case
                                ' checked further down.
                                oIDEvento = 0

                            End If

                            ' Carga de datos a la BD de la actuacion en el expediente.Actualiza datos en la BD de las actuaciones del expediente.
                            NetBDStr.fcnLimpiarListas()
                            ' Rewrites the actuación's data columns, filtered by case file and
                            ' actuación key.
                            NetBDStr.pdmBDSetValue("NUMEROINSTANCIA", orowDsActuaciones("NUMEROINSTANCIA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOEXPEDIENTE", orowDsActuaciones("ID_TIPOEXPEDIENTE"))
                            NetBDStr.pdmBDSetValue("ID_TIPOACTIVIDAD", orowDsActuaciones("ID_TIPOACTIVIDAD"))
                            NetBDStr.pdmBDSetValue("FECHA", Format(orowDsActuaciones("FECHA"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("FECHA_VENCE", Format(orowDsActuaciones("FECHA_VENCE"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsActuaciones("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("OBSERVACIONES", orowDsActuaciones("OBSERVACIONES"))
                            NetBDStr.pdmBDSetValue("RESOLUCION", orowDsActuaciones("RESOLUCION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsActuaciones("FOJAS"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsActuaciones("PATH_ARCHIVO"))
                            ' A file change is detected by comparing PATH_ARCHIVO with
                            ' PATH_ARCHIVO_MODIFICADO. Under Option Compare Text, names that
                            ' differ only in case count as the same, and no file work is queued
                            ' for them.
                            If orowDsActuaciones("PATH_ARCHIVO").ToString <> _
                               orowDsActuaciones("PATH_ARCHIVO_MODIFICADO").ToString Then

                                ' The file named by PATH_ARCHIVO_MODIFICADO is queued for removal
                                ' from the case folder, and the file at PATH_ARCHIVO_ORIGINAL is
                                ' queued to be copied in under its own file name. For example,
                                ' with a.pdf there and a new source ending in b.pdf, the folder
                                ' ends with b.pdf and without a.pdf.
                                lstArchivosAEliminar.Add(oCarpetaExpediente & orowDsActuaciones("PATH_ARCHIVO_MODIFICADO").ToString)
                                lstArchivosACopiar.Add(New String() {orowDsActuaciones("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsActuaciones("PATH_ARCHIVO_ORIGINAL").ToString)})
                            End If
                            ' ID_EVENTO and AGENDAR are written only when a new event was created
                            ' in this save, by the same test as above. For example, a row that had
                            ' no event and now has AGENDAR "S" gets the new key. In every other
                            ' case both columns keep their stored values.
                            If orowDsActuaciones("AGENDAR").ToString = "S" And orowDsActuaciones("ID_EVENTO") Is DBNull.Value Then

                                NetBDStr.pdmBDSetValue("ID_EVENTO", IIf(oIDEvento = 0, DBNull.Value, oIDEvento))
                                NetBDStr.pdmBDSetValue("AGENDAR", orowDsActuaciones("AGENDAR"))

                            End If
                            ' Blob content is rewritten on every actuación update, with the same
                            ' conversion used for inserts.
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsActuaciones("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("NOMBREBLOB", orowDsActuaciones("NOMBREBLOB"))
                            NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", orowDsActuaciones("PAGESETTINGBLOB"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", orowDsActuaciones("TIPO_ARCHIVOBLOB"))
                            NetBDStr.pdmBDSetValue("DESCRIPCIONBLOB", orowDsActuaciones("DESCRIPCIONBLOB"))
                            NetBDStr.pdmBDSetValue("TAMANOBLOB", orowDsActuaciones("TAMANOBLOB"))
                            NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", orowDsActuaciones("MAR_SELECCIONADO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Both keys restrict the update, so an actuación key belonging to
                            ' another case file cannot be touched.
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEACTUACION", " = ", orowDsActuaciones("ID_EXPEDIENTEACTUACION"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESACTUACIONES"), NetBDStr)

                        End If

                    Next

                    ' Carga de datos a la BD de los adjuntos del expediente.
                    For Each orowDsAdjuntos In dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").Rows

                        ' Adjuntos added to an existing case file are inserted now, and their file
                        ' copy is queued for after the commit.
                        If orowDsAdjuntos("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsAdjuntos("descripcion"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsAdjuntos("PATH_ARCHIVO"))
                            lstArchivosACopiar.Add(New String() {orowDsAdjuntos("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsAdjuntos("PATH_ARCHIVO_ORIGINAL").ToString)})
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESADJUNTOS"), NetBDStr)

                        ElseIf orowDsAdjuntos("ABM").ToString = "B" And _
                               objParametros.fcnConvertirInt32(orowDsAdjuntos("ID_EXPEDIENTEADJUNTO")) > 0 Then ' Elimina de la tabla adjuntos.

                            ' An attachment deletion is filtered by its own key only. Its file
                            ' under the case folder is queued for removal, and the stored
                            ' PATH_ARCHIVO is treated as relative to that folder.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEADJUNTO", " = ", orowDsAdjuntos("ID_EXPEDIENTEADJUNTO"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESADJUNTOS"), NetBDStr)

                            ' The file is removed only after the commit.
                            lstArchivosAEliminar.Add(oCarpetaExpediente & orowDsAdjuntos("PATH_ARCHIVO").ToString)

                        ElseIf orowDsAdjuntos("ABM").ToString = "M" Then

                            ' The description and path are updated first; the file work for a
                            ' changed path is queued below.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsAdjuntos("descripcion"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsAdjuntos("PATH_ARCHIVO"))
                            ' Actualiza datos en la BD de los adjuntos del expediente.
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEADJUNTO", " = ", orowDsAdjuntos("ID_EXPEDIENTEADJUNTO"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESADJUNTOS"), NetBDStr)

                            ' Same rule as actuaciones: a different PATH_ARCHIVO_MODIFICADO queues
                            ' removal of that file and a copy of the original source. The
                            ' comparison ignores case under Option Compare Text.
                            If orowDsAdjuntos("PATH_ARCHIVO").ToString <> _
                               orowDsAdjuntos("PATH_ARCHIVO_MODIFICADO").ToString Then
                                lstArchivosAEliminar.Add(oCarpetaExpediente & orowDsAdjuntos("PATH_ARCHIVO_MODIFICADO").ToString)
                                lstArchivosACopiar.Add(New String() {orowDsAdjuntos("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsAdjuntos("PATH_ARCHIVO_ORIGINAL").ToString)})
                            End If

                        End If

                    Next


                    ' Carga de datos de los adjuntos blob del expediente.
                    '*******************************************************************************
                    For Each orowDsAdjuntosBLOB In dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").Rows

                        ' Blob attachments are inserted with their content converted by
                        ' fcnHexByte, as in the insert branch.
                        If orowDsAdjuntosBLOB("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsAdjuntosBLOB("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("NOMBRE", orowDsAdjuntosBLOB("NOMBRE"))
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsAdjuntosBLOB("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("PAGESETTING", orowDsAdjuntosBLOB("PAGESETTING"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVO", orowDsAdjuntosBLOB("TIPO_ARCHIVO"))
                            NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", orowDsAdjuntosBLOB("MAR_SELECCIONADO"))
                            NetBDStr.pdmBDSetValue("TAMANO", orowDsAdjuntosBLOB("TAMANO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESADJUNTOSBLOB"), NetBDStr)

                        ElseIf orowDsAdjuntosBLOB("ABM").ToString = "B" And _
                               objParametros.fcnConvertirInt32(orowDsAdjuntosBLOB("ID_EXPEDIENTEADJUNTOBLOB")) > 0 Then ' Elimina de la tabla adjuntos blob.

                            ' Deleted by the blob attachment's own key; there is no file on disk
                            ' to remove.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEADJUNTOBLOB", " = ", orowDsAdjuntosBLOB("ID_EXPEDIENTEADJUNTOBLOB"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESADJUNTOSBLOB"), NetBDStr)

                        ElseIf orowDsAdjuntosBLOB("ABM").ToString = "M" Then

                            ' Actualiza datos en la BD para el nuevo ingreso.
                            NetBDStr.fcnLimpiarListas()
                            ' An edit only updates the description and the selection mark; the
                            ' stored content, name, type and size are left untouched.
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsAdjuntosBLOB("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", orowDsAdjuntosBLOB("MAR_SELECCIONADO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEADJUNTOBLOB", " = ", orowDsAdjuntosBLOB("ID_EXPEDIENTEADJUNTOBLOB"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESADJUNTOSBLOB"), NetBDStr)

                        End If

                    Next

                    ' Carga de datos los conceptos del expediente.
                    '*******************************************************************************
                    For Each orowDsConceptos In dsFormExpedientes.Tables("EXPEDIENTESCONCEPTOS").Rows

                        ' New conceptos on an existing case file also start with ESTADO "P".
                        If orowDsConceptos("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_CONCEPTO", orowDsConceptos("ID_CONCEPTO"))
                            NetBDStr.pdmBDSetValue("CANTIDAD", orowDsConceptos("CANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_UNITARIO", orowDsConceptos("IMP_UNITARIO"))
                            NetBDStr.pdmBDSetValue("IMP_DESCUENTO", orowDsConceptos("IMP_DESCUENTO"))
                            NetBDStr.pdmBDSetValue("POR_DESCUENTO", orowDsConceptos("POR_DESCUENTO"))
                            NetBDStr.pdmBDSetValue("POR_ALICUOTA", orowDsConceptos("POR_ALICUOTA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA", orowDsConceptos("ID_TIPOALICUOTA"))
                            NetBDStr.pdmBDSetValue("IMP_NETO", orowDsConceptos("IMP_NETO"))
                            NetBDStr.pdmBDSetValue("IMP_ALICUOTAXCANTIDAD", orowDsConceptos("IMP_ALICUOTAXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_DESCUENTOXCANTIDAD", orowDsConceptos("IMP_DESCUENTOXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_NETOXCANTIDAD", orowDsConceptos("IMP_NETOXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_NETOCONIVAXCANTIDAD", orowDsConceptos("IMP_NETOCONIVAXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("ESTADO", "P")
                            NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", orowDsConceptos("ID_COMPROBANTEEMITIDO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESCONCEPTOS"), NetBDStr)

                        ElseIf orowDsConceptos("ABM").ToString = "B" And _
                               objParametros.fcnConvertirInt32(orowDsConceptos("ID_EXPEDIENTECONCEPTO")) > 0 Then ' Elimina de la tabla conceptos.

                            ' Deleted by the concepto key alone, only when it converts above zero.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTECONCEPTO", " = ", orowDsConceptos("ID_EXPEDIENTECONCEPTO"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESCONCEPTOS"), NetBDStr)

                        ElseIf orowDsConceptos("ABM").ToString = "M" Then

                            ' Every amount column is rewritten from the row's precomputed values.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_CONCEPTO", orowDsConceptos("ID_CONCEPTO"))
                            NetBDStr.pdmBDSetValue("CANTIDAD", orowDsConceptos("CANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_UNITARIO", orowDsConceptos("IMP_UNITARIO"))
                            NetBDStr.pdmBDSetValue("IMP_DESCUENTO", orowDsConceptos("IMP_DESCUENTO"))
                            NetBDStr.pdmBDSetValue("POR_DESCUENTO", orowDsConceptos("POR_DESCUENTO"))
                            NetBDStr.pdmBDSetValue("POR_ALICUOTA", orowDsConceptos("POR_ALICUOTA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOALICUOTA", orowDsConceptos("ID_TIPOALICUOTA"))
                            NetBDStr.pdmBDSetValue("IMP_NETO", orowDsConceptos("IMP_NETO"))
                            NetBDStr.pdmBDSetValue("IMP_ALICUOTAXCANTIDAD", orowDsConceptos("IMP_ALICUOTAXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_DESCUENTOXCANTIDAD", orowDsConceptos("IMP_DESCUENTOXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_NETOXCANTIDAD", orowDsConceptos("IMP_NETOXCANTIDAD"))
                            NetBDStr.pdmBDSetValue("IMP_NETOCONIVAXCANTIDAD", orowDsConceptos("IMP_NETOCONIVAXCANTIDAD"))
                            ' Unlike inserts, the update keeps whatever ESTADO the row holds, so a
                            ' state set elsewhere is preserved.
                            NetBDStr.pdmBDSetValue("ESTADO", orowDsConceptos("ESTADO"))
                            NetBDStr.pdmBDSetValue("ID_COMPROBANTEEMITIDO", orowDsConceptos("ID_COMPROBANTEEMITIDO"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTECONCEPTO", " = ", orowDsConceptos("ID_EXPEDIENTECONCEPTO"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESCONCEPTOS"), NetBDStr)

                        End If

                    Next

                    ' Carga de datos a la BD de las tareas del expediente.
                    For Each orowDsTareas In dsFormExpedientes.Tables("EXPEDIENTESTAREAS").Rows

                        ' Tareas added to an existing case file are inserted under the key read
                        ' from the grid.
                        If orowDsTareas("ABM").ToString = "A" Then

                            ' Carga de datos a la BD de las tareas del expediente.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_USUARIO", orowDsTareas("ID_USUARIO"))
                            NetBDStr.pdmBDSetValue("ASUNTO", orowDsTareas("ASUNTO"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsTareas("DESCRIPCION"))
                            ' Dates are reduced to yyyy/MM/dd, as in the insert branch.
                            NetBDStr.pdmBDSetValue("FECHA_INICIO", Format(orowDsTareas("FECHA_INICIO"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("FECHA_FIN", Format(orowDsTareas("FECHA_FIN"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("PRIVADA", orowDsTareas("PRIVADA"))
                            NetBDStr.pdmBDSetValue("PRIORIDAD", orowDsTareas("PRIORIDAD"))
                            NetBDStr.pdmBDSetValue("HORASASIGNADAS", orowDsTareas("HORASASIGNADAS"))
                            NetBDStr.pdmBDSetValue("HORASREALIZADAS", orowDsTareas("HORASREALIZADAS"))
                            NetBDStr.pdmBDSetValue("POR_REALIZADO", orowDsTareas("POR_REALIZADO"))
                            NetBDStr.pdmBDSetValue("FACTURACION", orowDsTareas("FACTURACION"))
                            NetBDStr.pdmBDSetValue("ID_ESTADOTAREA", orowDsTareas("ID_ESTADOTAREA"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESTAREAS"), NetBDStr)

                        ElseIf orowDsTareas("ABM").ToString = "B" And _
                            objParametros.fcnConvertirInt32(orowDsTareas("ID_EXPEDIENTETAREA")) > 0 Then ' Elimina de la tabla tareas.

                            ' Deleted by the task key alone, only when it converts above zero.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTETAREA", " = ", orowDsTareas("ID_EXPEDIENTETAREA"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESTAREAS"), NetBDStr)

                        ElseIf orowDsTareas("ABM").ToString = "M" Then

                            ' An edit rewrites the task's descriptive, date, hours and state
                            ' columns. The assigned user and the case file link are not changed.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ASUNTO", orowDsTareas("ASUNTO"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsTareas("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("FECHA_INICIO", Format(orowDsTareas("FECHA_INICIO"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("FECHA_FIN", Format(orowDsTareas("FECHA_FIN"), "yyyy/MM/dd"))
                            NetBDStr.pdmBDSetValue("PRIVADA", orowDsTareas("PRIVADA"))
                            NetBDStr.pdmBDSetValue("PRIORIDAD", orowDsTareas("PRIORIDAD"))
                            NetBDStr.pdmBDSetValue("HORASASIGNADAS", orowDsTareas("HORASASIGNADAS"))
                            NetBDStr.pdmBDSetValue("HORASREALIZADAS", orowDsTareas("HORASREALIZADAS"))
                            NetBDStr.pdmBDSetValue("POR_REALIZADO", orowDsTareas("POR_REALIZADO"))
                            NetBDStr.pdmBDSetValue("FACTURACION", orowDsTareas("FACTURACION"))
                            NetBDStr.pdmBDSetValue("ID_ESTADOTAREA", orowDsTareas("ID_ESTADOTAREA"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTETAREA", " = ", orowDsTareas("ID_EXPEDIENTETAREA"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESTAREAS"), NetBDStr)

                        End If

                    Next

                    ' Carga de datos a la BD de las pruebas del expediente.
                    '*******************************************************************************
                    For Each orowDsPruebas In dsFormExpedientes.Tables("PRUEBAS").Rows

                        ' A new prueba on an existing case file is inserted and its key read back
                        ' into oIDPrueba. Its file copy is queued, then its dated entries are
                        ' inserted under that key.
                        If orowDsPruebas("ABM").ToString = "A" Then

                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_TIPOPRUEBA", orowDsPruebas("ID_TIPOPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOCATEGORIAPRUEBA", orowDsPruebas("ID_TIPOCATEGORIAPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_ESTADOPRUEBA", orowDsPruebas("ID_ESTADOPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_PERSONA", orowDsPruebas("ID_PERSONA"))
                            NetBDStr.pdmBDSetValue("DESCRIPCIONBLOB", orowDsPruebas("DESCRIPCIONBLOB"))
                            NetBDStr.pdmBDSetValue("NOMBREBLOB", orowDsPruebas("NOMBREBLOB"))
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsPruebas("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", orowDsPruebas("PAGESETTINGBLOB"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", orowDsPruebas("TIPO_ARCHIVOBLOB"))
                            NetBDStr.pdmBDSetValue("TAMANOBLOB", orowDsPruebas("TAMANOBLOB"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsPruebas("PATH_ARCHIVO"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsPruebas("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("FECHA_DILIGENCIA", orowDsPruebas("FECHA_DILIGENCIA"))
                            NetBDStr.pdmBDSetValue("FECHA_ACREDITACION", orowDsPruebas("FECHA_ACREDITACION"))
                            NetBDStr.pdmBDSetValue("FECHA_NOTIFICACION", orowDsPruebas("FECHA_NOTIFICACION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsPruebas("FOJAS"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            ' Inserts the prueba; the next statement reads its new key.
                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPRUEBAS"), NetBDStr)

                            ' Toma el ultimo registro ingresado en la base de datos.
                            oIDPrueba = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTESPRUEBAS"), NetBDStr))

                            ' Copia el archivo en disco si existiera. La copia la realiza en la carpeta
                            ' del expediente.
                            lstArchivosACopiar.Add(New String() {orowDsPruebas("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsPruebas("PATH_ARCHIVO_ORIGINAL").ToString)})

                            ' Same matching as the insert branch: in-memory prueba key and flag
                            ' "A" only.
                            For Each orowDsPruebasFechas In dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Rows

                                If objParametros.fcnConvertirInt32(orowDsPruebasFechas("ID_EXPEDIENTEPRUEBA")) = objParametros.fcnConvertirInt32(orowDsPruebas("ID_EXPEDIENTEPRUEBA")) And _
                                orowDsPruebasFechas("ABM").ToString = "A" Then

                                    If orowDsPruebasFechas("AGENDAR").ToString = "S" Then
                                        ' Carga de datos a la BD de los eventos.
                                        NetBDStr.fcnLimpiarListas()
                                        NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                        NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                        oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                        NetBDStr.pdmBDSetValue("EVENTO", oTexto)
                                        ' The description shows the key just read back for this
                                        ' prueba.
                                        oTexto = "[ Expediente Nº: " & oIDExpediente & " ] " & vbLf & _
                                                 "[ Prueba Nº: " & oIDPrueba & " ] " & vbLf & _
                                                 "[ Tipo Fecha: " & orowDsPruebasFechas("TIPOFECHA").ToString & " ] " & vbLf & _
                                                 "[ Categoria Prueba: " & orowDsPruebas("TIPOCATEGORIAPRUEBA").ToString & " ] " & vbLf & _
                                                 "[ Tipo Prueba: " & orowDsPruebasFechas("TIPOPRUEBA").ToString & " ] "
                                        NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                        NetBDStr.pdmBDSetValue("PRIVADO", "S")
                                        NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                                        NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                                        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", Nothing)
                                        NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                        ' Whole-day status again comes from the dated entry, and
                                        ' dependency 1 follows on the next line.
                                        NetBDStr.pdmBDSetValue("DIACOMPLETO", orowDsPruebasFechas("DIACOMPLETO").ToString)
                                        NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 1)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        ' Inserts the event; its key is read back into oIDEvento.
                                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

                                        ' Toma el ultimo registro ingresado en la base de datos.
                                        oIDEvento = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr))

                                    Else
                                        ' Reset so the entry is not linked to an earlier event.
                                        oIDEvento = 0
                                    End If

                                    ' Carga de datos a la BD de las fechas de pruebas de cada expediente.
                                    NetBDStr.fcnLimpiarListas()
                                    ' Links the entry to the prueba's new database key.
                                    NetBDStr.pdmBDSetValue("ID_EXPEDIENTEPRUEBA", oIDPrueba)
                                    NetBDStr.pdmBDSetValue("ID_TIPOFECHA", orowDsPruebasFechas("ID_TIPOFECHA"))
                                    NetBDStr.pdmBDSetValue("FECHAHORA", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                    NetBDStr.pdmBDSetValue("ID_EVENTO", IIf(oIDEvento = 0, DBNull.Value, oIDEvento))
                                    NetBDStr.pdmBDSetValue("AGENDAR", orowDsPruebasFechas("AGENDAR"))
                                    NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                    NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                    NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                    NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                    ' Inserts the dated entry; the next statement reads its key
                                    ' into oIDPruebaFecha.
                                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPRUEBASFECHAS"), NetBDStr)

                                    ' Toma el ultimo registro ingresado en la base de datos.
                                    oIDPruebaFecha = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTESPRUEBASFECHAS"), NetBDStr))

                                End If

                            Next

                        ElseIf orowDsPruebas("ABM").ToString = "B" And _
                            objParametros.fcnConvertirInt32(orowDsPruebas("ID_EXPEDIENTEPRUEBA")) > 0 Then ' Elimina de la tabla pruebas.

                            ' Deletes the prueba by case file and prueba key, only when the key
                            ' converts above zero. Its file is queued for removal after the
                            ' commit.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPRUEBA", " = ", orowDsPruebas("ID_EXPEDIENTEPRUEBA"))
                            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESPRUEBAS"), NetBDStr)

                            ' This uses the same relative file name rule as actuaciones. The file
                            ' is removed only after the commit.
                            lstArchivosAEliminar.Add(oCarpetaExpediente & orowDsPruebas("PATH_ARCHIVO").ToString)

                        ElseIf orowDsPruebas("ABM").ToString = "M" Then

                            ' An edit rewrites every prueba column, including the blob columns,
                            ' filtered by case file and prueba key.
                            NetBDStr.fcnLimpiarListas()
                            NetBDStr.pdmBDSetValue("ID_EXPEDIENTE", oIDExpediente)
                            NetBDStr.pdmBDSetValue("ID_TIPOPRUEBA", orowDsPruebas("ID_TIPOPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_TIPOCATEGORIAPRUEBA", orowDsPruebas("ID_TIPOCATEGORIAPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_ESTADOPRUEBA", orowDsPruebas("ID_ESTADOPRUEBA"))
                            NetBDStr.pdmBDSetValue("ID_PERSONA", orowDsPruebas("ID_PERSONA"))
                            NetBDStr.pdmBDSetValue("DESCRIPCIONBLOB", orowDsPruebas("DESCRIPCIONBLOB"))
                            NetBDStr.pdmBDSetValue("NOMBREBLOB", orowDsPruebas("NOMBREBLOB"))
                            NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(orowDsPruebas("ARCHIVOBLOB").ToString))
                            NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", orowDsPruebas("PAGESETTINGBLOB"))
                            NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", orowDsPruebas("TIPO_ARCHIVOBLOB"))
                            NetBDStr.pdmBDSetValue("TAMANOBLOB", orowDsPruebas("TAMANOBLOB"))
                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", orowDsPruebas("PATH_ARCHIVO"))
                            NetBDStr.pdmBDSetValue("DESCRIPCION", orowDsPruebas("DESCRIPCION"))
                            NetBDStr.pdmBDSetValue("FECHA_DILIGENCIA", orowDsPruebas("FECHA_DILIGENCIA"))
                            NetBDStr.pdmBDSetValue("FECHA_ACREDITACION", orowDsPruebas("FECHA_ACREDITACION"))
                            NetBDStr.pdmBDSetValue("FECHA_NOTIFICACION", orowDsPruebas("FECHA_NOTIFICACION"))
                            NetBDStr.pdmBDSetValue("FOJAS", orowDsPruebas("FOJAS"))
                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTE", " = ", oIDExpediente)
                            NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPRUEBA", " = ", orowDsPruebas("ID_EXPEDIENTEPRUEBA"))
                            NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EXPEDIENTESPRUEBAS"), NetBDStr)

                            ' Same file rule as actuaciones and adjuntos: a different
                            ' PATH_ARCHIVO_MODIFICADO queues removal of that file and a copy of
                            ' the original source. The comparison ignores case.
                            If orowDsPruebas("PATH_ARCHIVO").ToString <> orowDsPruebas("PATH_ARCHIVO_MODIFICADO").ToString Then
                                lstArchivosAEliminar.Add(oCarpetaExpediente & orowDsPruebas("PATH_ARCHIVO_MODIFICADO").ToString)
                                lstArchivosACopiar.Add(New String() {orowDsPruebas("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaExpediente & NetArchivos.fcnNombreArchivo(orowDsPruebas("PATH_ARCHIVO_ORIGINAL").ToString)})
                            End If

                            ' Dated entries of an edited prueba are handled per flag. Entries
                            ' flagged "M" are left as they are.
                            For Each orowDsPruebasFechas In dsFormExpedientes.Tables("EXPEDIENTESPRUEBASFECHAS").Rows

                                If objParametros.fcnConvertirInt32(orowDsPruebasFechas("ID_EXPEDIENTEPRUEBA")) = objParametros.fcnConvertirInt32(orowDsPruebas("ID_EXPEDIENTEPRUEBA")) Then

                                    If orowDsPruebasFechas("ABM").ToString = "A" Then
                                        ' Carga de datos a la BD de los eventos.
                                        If orowDsPruebasFechas("AGENDAR").ToString = "S" Then
                                            NetBDStr.fcnLimpiarListas()
                                            NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                            NetBDStr.pdmBDSetValue("FECHAHORA_FIN", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                            oTexto = "[ Autos: " & txtAutos.Text.Trim & " ] "
                                            NetBDStr.pdmBDSetValue("EVENTO", oTexto)
                                            ' The prueba already exists, so its number in the
                                            ' description is the row's own key. Tipo prueba here
                                            ' comes from the prueba row, while the new-prueba
                                            ' paths read it from the dated entry.
                                            oTexto = "[ Expediente Nº: " & oIDExpediente & " ] " & vbLf & _
                                                     "[ Prueba Nº: " & orowDsPruebas("ID_EXPEDIENTEPRUEBA").ToString & " ] " & vbLf & _
                                                     "[ Tipo Fecha: " & orowDsPruebasFechas("TIPOFECHA").ToString & " ] " & vbLf & _
                                                     "[ Categoria Prueba: " & orowDsPruebas("TIPOCATEGORIAPRUEBA").ToString & " ] " & vbLf & _
                                                     "[ Tipo Prueba: " & orowDsPruebas("TIPOPRUEBA").ToString & " ] "
                                            NetBDStr.pdmBDSetValue("DESCRIPCION", oTexto)
                                            NetBDStr.pdmBDSetValue("PRIVADO", "S")
                                            NetBDStr.pdmBDSetValue("ID_ESTADO", 1)
                                            NetBDStr.pdmBDSetValue("IMPORTANCIA", 1)
                                            NetBDStr.pdmBDSetValue("PATH_ARCHIVO", Nothing)
                                            NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                                            NetBDStr.pdmBDSetValue("DIACOMPLETO", orowDsPruebasFechas("DIACOMPLETO").ToString)
                                            NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 1)
                                            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                            NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                            NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                            ' Inserts the event for the new dated entry; its key
                                            ' goes into oIDEvento.
                                            NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

                                            ' Toma el ultimo registro ingresado en la base de datos.
                                            oIDEvento = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr))

                                        Else
                                            ' Reset so an entry without an agenda entry stores
                                            ' NULL.
                                            oIDEvento = 0
                                        End If

                                        NetBDStr.fcnLimpiarListas()
                                        ' The prueba already exists, so its dataset key is used
                                        ' directly as the parent of the new entry.
                                        NetBDStr.pdmBDSetValue("ID_EXPEDIENTEPRUEBA", orowDsPruebas("ID_EXPEDIENTEPRUEBA"))
                                        NetBDStr.pdmBDSetValue("ID_TIPOFECHA", orowDsPruebasFechas("ID_TIPOFECHA"))
                                        NetBDStr.pdmBDSetValue("ID_EVENTO", IIf(oIDEvento = 0, DBNull.Value, oIDEvento))
                                        NetBDStr.pdmBDSetValue("FECHAHORA", Format(orowDsPruebasFechas("FECHAHORA"), "yyyy/MM/dd HH:mm"))
                                        NetBDStr.pdmBDSetValue("AGENDAR", orowDsPruebasFechas("AGENDAR"))
                                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                                        ' Inserts the dated entry under the existing prueba.
                                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EXPEDIENTESPRUEBASFECHAS"), NetBDStr)

                                        ' Toma el ultimo registro ingresado en la base de datos.
                                        oIDPruebaFecha = objParametros.fcnConvertirInt32(NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EXPEDIENTESPRUEBASFECHAS"), NetBDStr))

                                    ElseIf orowDsPruebasFechas("ABM").ToString = "B" And _
                                               objParametros.fcnConvertirInt32(orowDsPruebasFechas("ID_EXPEDIENTEPRUEBAFECHA")) > 0 Then ' Elimina de la tabla de fechas de pruebas.

                                        ' Deleted by prueba key and entry key together, only when
                                        ' the entry key converts above zero.
                                        NetBDStr.fcnLimpiarListas()
                                        NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPRUEBA", " = ", orowDsPruebasFechas("ID_EXPEDIENTEPRUEBA"))
                                        NetBDStr.pdmBDSetWhere("ID_EXPEDIENTEPRUEBAFECHA", " = ", orowDsPruebasFechas("ID_EXPEDIENTEPRUEBAFECHA"))
                                        NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EXPEDIENTESPRUEBASFECHAS"), NetBDStr)

                                    ElseIf orowDsPruebasFechas("ABM").ToString = "M" Then

                                        ' No hay posibilidad de evento por cambio de fecha momentaneamente.
                                    End If
                                End If

                            Next

                        End If

                    Next

                    ' The decision uses only the affected-row count of the main case file update.
                    ' If another user changed the case file after this grid was loaded, every
                    ' child change above is discarded with it.
                    If oRegistro > 0 Then

                        ' Commits the case file and every child insert, update and delete as one
                        ' unit.
                        NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                        ' Removed files go first, so a new file with the same name as a removed
                        ' one stays. A file error is shown here, as the transaction is already
                        ' committed.
                        Try
                            ' Removals run first, in the order they were queued. If one throws,
                            ' the remaining removals and all copies are skipped, because control
                            ' jumps to the Catch below.
                            For Each oArchivo As String In lstArchivosAEliminar
                                NetArchivos.fcnEliminarArchivo(oArchivo)
                            Next
                            For Each oCopia As String() In lstArchivosACopiar
                                ' Each queued pair is copied from source to destination, passing
                                ' True as the last argument.
                                NetArchivos.fcnCopiarArchivo(oCopia(0), oCopia(1), True)
                            Next
                        Catch exArchivo As Exception
                            ' A file error is shown, but it does not undo the saved data, and the
                            ' reload and success message below still run.
                            frmDialogo.Mostrar("Error", "Error", exArchivo)
                        End Try

                        ' The base form's save handling runs only after a successful commit.
                        MyBase.btnGuardar_Click(sender, e)

                        ' Reloads the grid, keeping the filter mode chosen in the search box.
                        If txtBuscar.oButtonFiltro.Checked Then
                            pdmCargarDatos(True)
                        Else
                            pdmCargarDatos(False)
                        End If

                        ' The success message is shown even if the file step above reported an
                        ' error.
                        frmDialogo.Mostrar("Cambios guardados", _
                                           "Cambios guardados", _
                                           "Cambios guardados", _
                                           "Cambios guardados", _
                                           frmDialogo.Identificador.iInformacion)
                    Else
                        ' No file in the case folder has been copied or deleted yet, so the
                        ' rollback leaves the folder matching the database.
                        NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
                        ' Tells the user that someone else saved the case file after it was
                        ' loaded. Nothing was written to the database or to the case folder, and
                        ' the grid is not reloaded, so a refreshed search is needed before editing
                        ' again.
                        frmDialogo.Mostrar("Cambios rechazados", _
                                           "Cambios rechazados por ser asincronicos", _
                                           "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", _
                                           "Refresque la busqueda y vuelva a realizar las modificaciones.", _
                                           frmDialogo.Identificador.iError)
                    End If

                    '*******************************************************************************
                End If

        Catch ex As Exception

            ' Shows any exception raised while building or running a statement, in either branch,
            ' as a generic error dialog.
            frmDialogo.Mostrar("Error", _
                               "Error", _
                               ex)

        Finally

            ' Closes the connection opened by pdmConectar. It runs on every exit, including the
            ' required-field return that happens before the connection is opened.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub


End Class
