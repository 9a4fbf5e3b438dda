' Saves the person edited on this form by writing the controls' values into PERSONAS,
' DATOSPERSONALES and DATOSLABORALES and applying pending attachment rows from the DATOSADJUNTOS
' and DATOSADJUNTOSBLOB tables of dsFormPersonas, all inside one database transaction on the
' shared NetBDAdaptador. The insert path, taken for a new or duplicated row, inserts PERSONAS
' first and reads back the generated ID, which then keys every dependent insert. The update path
' keys everything on the ID in the grid's current row and guards the PERSONAS update with the
' row's last-modified stamp, so a stale edit is rolled back. Each attachment row carries an ABM
' flag that selects insert (A), delete (B) or update (M), and folder file changes on the update
' path are queued until after the commit. Option Compare Text makes every = and <> string
' comparison below case-insensitive, so an ABM value of "a" also matches "A".
Option Compare Text

Partial Public Class frmPersonas
    Inherits frmABM

    ''' <summary>
    ''' Overrides the base save handler and runs the base handler only after a successful commit,
    ''' followed by pdmCargarDatos. A single NetBDStr instance builds every statement, so each
    ''' statement is cleared before its columns and conditions are set.
    ''' </summary>
    Protected Overrides Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' Validation runs before any connection or transaction is opened. The Exit Sub still
            ' passes through the Finally block, so pdmCerrar is called even on this early return.
            If NetFunciones.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The grid position is saved in oBookMark before the save. With zero rows, CurrentRow
            ' is Nothing and reading .Index would throw, so 0 is used instead.
            If dgBase.RowCount = 0 Then
                oBookMark = 0
            Else
                oBookMark = dgBase.CurrentRow.Index
            End If

            '' Iniciar transacción y guardar los datos de la persona.

            NetBDStr = New NetComponentes.NetBDStr

            ' The connection must be open before pdmBeginTransaction is called on either path.
            NetBDAdaptador.pdmConectar()

            ' A duplicated row also takes the insert path, so the copy receives a new generated ID
            ' instead of overwriting the source person. Because Or is not short-circuiting, both
            ' flags are always evaluated.
            If oInsertaFila = True Or oDuplicaFila = True Then

                '' Insertar nueva persona.

                NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

                ' Clearing is needed because the previous statement's values and WHERE conditions
                ' live in the same NetBDStr and would otherwise be added to the next SQL.
                NetBDStr.fcnLimpiarListas()
                ' The checkbox is stored as the single-character flag "S" or "N". IIf evaluates
                ' both of its branches, which is harmless here because both are constants.
                NetBDStr.pdmBDSetValue("ES_CLIENTE", IIf(chekEsCliente.Checked, "S", "N"))
                ' fcnFechaActualyyyyMMddHHmmss is called again for every column, so the ALTA and
                ' MODIF stamps come from separate clock reads.
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("PERSONAS"), NetBDStr)
                ' The generated ID is read back right after the PERSONAS insert, on the same
                ' adapter and inside the same transaction. It must precede every other insert
                ' because each dependent row uses it as ID_PERSONA.
                Dim iIdPersona As Long = NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("PERSONAS"), NetBDStr)

                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ID_PERSONA", iIdPersona)
                NetBDStr.pdmBDSetValue("NOMBRE", txtNombre.Text.Trim)
                NetBDStr.pdmBDSetValue("DIRECCION", txtDireccion.Text.Trim)
                NetBDStr.pdmBDSetValue("CODIGOPOSTAL", txtCodigoPostal.Text.Trim)
                NetBDStr.pdmBDSetValue("LOCALIDAD", txtLocalidad.Text.Trim)
                NetBDStr.pdmBDSetValue("CIUDAD", txtCiudad.Text.Trim)
                NetBDStr.pdmBDSetValue("ID_PROVINCIA", boxProvincias.SelectedValue)
                NetBDStr.pdmBDSetValue("TELEFONO", txtTelefono.Text.Trim)
                NetBDStr.pdmBDSetValue("TELEFONOADICIONAL", txtAdicional.Text.Trim)
                NetBDStr.pdmBDSetValue("FAX", txtFax.Text.Trim)
                NetBDStr.pdmBDSetValue("MAIL", txtMail.Text.Trim)
                ' The birth date is stored as text. In a .NET custom date pattern, the "/" is
                ' replaced by the current culture's date separator.
                NetBDStr.pdmBDSetValue("FECHANACIMIENTO", Format(timeFechaNacimiento.Value, "yyyy/MM/dd"))
                NetBDStr.pdmBDSetValue("ID_PAIS", boxPaises.SelectedValue)
                NetBDStr.pdmBDSetValue("ID_TIPODOCUMENTO", boxTiposDocumentos.SelectedValue)
                NetBDStr.pdmBDSetValue("NRODOCUMENTO", txtNumeroDocumento.Text.Trim)
                NetBDStr.pdmBDSetValue("ID_ESTADOCIVIL", boxEstadoCivil.SelectedValue)
                NetBDStr.pdmBDSetValue("TIPOPERSONA", boxTiposPersonas.SelectedValue)
                NetBDStr.pdmBDSetValue("NOMBREPADRE", txtPadre.Text.Trim)
                NetBDStr.pdmBDSetValue("NOMBREMADRE", txtMadre.Text.Trim)
                NetBDStr.pdmBDSetValue("NOMBRECONYUGE", txtConyuge.Text.Trim)
                ' Unlike the other combo boxes, SEXO takes the displayed Text of boxSexo rather
                ' than its SelectedValue.
                NetBDStr.pdmBDSetValue("SEXO", boxSexo.Text)
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("DATOSPERSONALES"), NetBDStr)

                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ID_PERSONA", iIdPersona)
                NetBDStr.pdmBDSetValue("ID_PROFESION", boxProfesiones.SelectedValue)
                NetBDStr.pdmBDSetValue("ID_RELACIONLABORAL", boxRelacionesLaborales.SelectedValue)
                NetBDStr.pdmBDSetValue("MATRICULA_PROFESIONAL", txtMatriculaProfesional.Text.Trim)
                NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE", boxTiposResponsables.SelectedValue)
                NetBDStr.pdmBDSetValue("EMPRESA", txtEmpresa.Text.Trim)
                NetBDStr.pdmBDSetValue("CUIT", txtEmpresaCuit.Text.Trim)
                NetBDStr.pdmBDSetValue("INGRESOSBRUTOS", txtEmpresaIngresosBrutos.Text.Trim)
                NetBDStr.pdmBDSetValue("OBSERVACIONES", txtObservaciones.Text.Trim)
                NetBDStr.pdmBDSetValue("NRO_BENEFICIARIO", txtNroBeneficiario.Text.Trim)
                NetBDStr.pdmBDSetValue("REGIMEN", txtRegimen.Text.Trim)
                NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("DATOSLABORALES"), NetBDStr)

                ' On a new person only rows flagged "A" are written. Rows flagged "B" or "M" are
                ' skipped on this path.
                For Each oFila As DataRow In dsFormPersonas.Tables("DATOSADJUNTOS").Rows
                    If oFila("ABM").ToString = "A" Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("ID_PERSONA", iIdPersona)
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oFila.Item("descripcion"))
                        ' The person's folder is derived from the new ID and is used as the
                        ' destination of the copy below.
                        Dim oCarpetaPersona As String = objParametros.fcnCarpetaPersona(iIdPersona)
                        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", oFila.Item("PATH_ARCHIVO"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("DATOSADJUNTOS"), NetBDStr)

                        ' Here the copy runs before the commit. If it throws, control jumps to the
                        ' outer Catch, which rolls back every insert made so far. The destination
                        ' is the person's folder followed by the file name taken from
                        ' PATH_ARCHIVO_ORIGINAL.
                        NetArchivos.fcnCopiarArchivo(oFila.Item("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaPersona & NetArchivos.fcnNombreArchivo(oFila.Item("PATH_ARCHIVO_ORIGINAL").ToString), True)

                    End If

                Next

                ' Blob attachments keep their content in the database rather than in the folder,
                ' so no file operation follows these inserts.
                For Each oFila As DataRow In dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Rows
                    If oFila("ABM").ToString = "A" Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("ID_PERSONA", iIdPersona)
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oFila.Item("DESCRIPCION"))
                        NetBDStr.pdmBDSetValue("NOMBRE", oFila.Item("NOMBRE"))
                        ' The row holds the content as a string, and it is passed through
                        ' NetFunciones.fcnHexByte before being set as ARCHIVOBLOB.
                        NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(oFila.Item("ARCHIVOBLOB").ToString))
                        NetBDStr.pdmBDSetValue("PAGESETTING", oFila.Item("PAGESETTING"))
                        NetBDStr.pdmBDSetValue("TIPO_ARCHIVO", oFila.Item("TIPO_ARCHIVO"))
                        NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", oFila.Item("MAR_SELECCIONADO"))
                        NetBDStr.pdmBDSetValue("TAMANO", oFila.Item("TAMANO"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("DATOSADJUNTOSBLOB"), NetBDStr)

                    End If

                Next

                ' One commit covers the PERSONAS, DATOSPERSONALES and DATOSLABORALES rows and
                ' every attachment insert together.
                NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                ' The base handler runs before pdmCargarDatos, which reloads the form data from
                ' the committed rows.
                MyBase.btnGuardar_Click(sender, e)
                pdmCargarDatos()

                frmDialogo.Mostrar("Cambios guardados", "Cambios guardados", "Cambios guardados", "Cambios guardados", frmDialogo.Identificador.iInformacion)

            Else

                '' Modificar persona existente.

                NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

                ' The update path reads the ID from dgBase.CurrentRow, so a grid row must be
                ' current when saving an existing person.
                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ES_CLIENTE", IIf(chekEsCliente.Checked, "S", "N"))
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                ' The ID and the AUD_FEC_MODIF value loaded into the grid form an optimistic
                ' concurrency check. Suppose the grid was read with stamp T1 and another user then
                ' saved stamp T2: the WHERE no longer matches, zero rows are updated and lResult
                ' is 0. The SET clause writes a new stamp, which becomes the value the next save
                ' must match.
                NetBDStr.pdmBDSetWhere("ID_PERSONA", " = ", dgBase.CurrentRow.Cells("ID_PERSONA").Value)
                NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", dgBase.CurrentRow.Cells("AUD_FEC_MODIF").Value)
                ' lResult is only checked after every other statement has run. The rollback at the
                ' end then undoes those statements if this update matched nothing.
                Dim lResult As Long = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("PERSONAS"), NetBDStr)

                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("NOMBRE", txtNombre.Text.Trim)
                NetBDStr.pdmBDSetValue("DIRECCION", txtDireccion.Text.Trim)
                NetBDStr.pdmBDSetValue("CODIGOPOSTAL", txtCodigoPostal.Text.Trim)
                NetBDStr.pdmBDSetValue("LOCALIDAD", txtLocalidad.Text.Trim)
                NetBDStr.pdmBDSetValue("CIUDAD", txtCiudad.Text.Trim)
                NetBDStr.pdmBDSetValue("ID_PROVINCIA", boxProvincias.SelectedValue)
                NetBDStr.pdmBDSetValue("TELEFONO", txtTelefono.Text.Trim)
                NetBDStr.pdmBDSetValue("TELEFONOADICIONAL", txtAdicional.Text.Trim)
                NetBDStr.pdmBDSetValue("FAX", txtFax.Text.Trim)
                NetBDStr.pdmBDSetValue("MAIL", txtMail.Text.Trim)
                NetBDStr.pdmBDSetValue("FECHANACIMIENTO", Format(timeFechaNacimiento.Value, "yyyy/MM/dd"))
                NetBDStr.pdmBDSetValue("ID_PAIS", boxPaises.SelectedValue)
                NetBDStr.pdmBDSetValue("ID_TIPODOCUMENTO", boxTiposDocumentos.SelectedValue)
                NetBDStr.pdmBDSetValue("NRODOCUMENTO", txtNumeroDocumento.Text.Trim)
                NetBDStr.pdmBDSetValue("ID_ESTADOCIVIL", boxEstadoCivil.SelectedValue)
                NetBDStr.pdmBDSetValue("TIPOPERSONA", boxTiposPersonas.SelectedValue)
                NetBDStr.pdmBDSetValue("NOMBREPADRE", txtPadre.Text.Trim)
                NetBDStr.pdmBDSetValue("NOMBREMADRE", txtMadre.Text.Trim)
                NetBDStr.pdmBDSetValue("NOMBRECONYUGE", txtConyuge.Text.Trim)
                NetBDStr.pdmBDSetValue("SEXO", boxSexo.Text)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                ' DATOSPERSONALES and DATOSLABORALES are matched by ID only, without a stamp
                ' condition. Their changes are kept or discarded together with the PERSONAS result
                ' through the shared transaction.
                NetBDStr.pdmBDSetWhere("ID_PERSONA", " = ", dgBase.CurrentRow.Cells("ID_PERSONA").Value.ToString)
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("DATOSPERSONALES"), NetBDStr)

                NetBDStr.fcnLimpiarListas()
                NetBDStr.pdmBDSetValue("ID_PROFESION", boxProfesiones.SelectedValue)
                NetBDStr.pdmBDSetValue("ID_RELACIONLABORAL", boxRelacionesLaborales.SelectedValue)
                NetBDStr.pdmBDSetValue("MATRICULA_PROFESIONAL", txtMatriculaProfesional.Text.Trim)
                NetBDStr.pdmBDSetValue("ID_TIPORESPONSABLE", boxTiposResponsables.SelectedValue)
                NetBDStr.pdmBDSetValue("EMPRESA", txtEmpresa.Text.Trim)
                NetBDStr.pdmBDSetValue("CUIT", txtEmpresaCuit.Text.Trim)
                NetBDStr.pdmBDSetValue("INGRESOSBRUTOS", txtEmpresaIngresosBrutos.Text.Trim)
                NetBDStr.pdmBDSetValue("OBSERVACIONES", txtObservaciones.Text.Trim)
                NetBDStr.pdmBDSetValue("NRO_BENEFICIARIO", txtNroBeneficiario.Text.Trim)
                NetBDStr.pdmBDSetValue("REGIMEN", txtRegimen.Text.Trim)
                NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                NetBDStr.pdmBDSetWhere("ID_PERSONA", " = ", dgBase.CurrentRow.Cells("ID_PERSONA").Value.ToString)
                NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("DATOSLABORALES"), NetBDStr)

                ' File changes in the person's folder are applied only after the commit.
                Dim lstArchivosAEliminar As New System.Collections.Generic.List(Of String)
                ' Each entry is a pair: index 0 is the source path and index 1 is the destination
                ' inside the person's folder.
                Dim lstArchivosACopiar As New System.Collections.Generic.List(Of String())

                ' A inserts a new attachment row, B deletes a stored one and M updates one. Any
                ' other flag value leaves the row untouched.
                For Each oFila As DataRow In dsFormPersonas.Tables("DATOSADJUNTOS").Rows
                    If oFila("ABM").ToString = "A" Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("ID_PERSONA", dgBase.CurrentRow.Cells("ID_PERSONA").Value.ToString)
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oFila.Item("descripcion"))
                        Dim oCarpetaPersona As String = objParametros.fcnCarpetaPersona(CLng(dgBase.CurrentRow.Cells("ID_PERSONA").Value))
                        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", oFila.Item("PATH_ARCHIVO"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("DATOSADJUNTOS"), NetBDStr)

                        lstArchivosACopiar.Add(New String() {oFila.Item("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaPersona & NetArchivos.fcnNombreArchivo(oFila.Item("PATH_ARCHIVO_ORIGINAL").ToString)})

                    ElseIf oFila("ABM").ToString = "B" And objParametros.fcnConvertirInt32(oFila("ID_DATOADJUNTO")) > 0 Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetWhere("ID_DATOADJUNTO", " = ", oFila("ID_DATOADJUNTO"))
                        NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("DATOSADJUNTOS"), NetBDStr)

                        ' The file is removed from the person's folder by its stored PATH_ARCHIVO,
                        ' after the transaction that deletes its database row has been committed.
                        Dim oArchivoAEliminar As String = objParametros.fcnCarpetaPersona(CLng(dgBase.CurrentRow.Cells("ID_PERSONA").Value)) & oFila("PATH_ARCHIVO").ToString
                        ' The file is only queued here. The deletion itself runs after the commit,
                        ' so a rollback leaves the folder unchanged.
                        lstArchivosAEliminar.Add(oArchivoAEliminar)

                    ElseIf oFila("ABM").ToString = "M" Then

                        ' The stored attachment's ID_PERSONA and its ALTA audit columns are not
                        ' changed by the update.
                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oFila.Item("descripcion"))
                        Dim oCarpetaPersona As String = objParametros.fcnCarpetaPersona(CLng(dgBase.CurrentRow.Cells("ID_PERSONA").Value))
                        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", oFila.Item("PATH_ARCHIVO"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetWhere("ID_DATOADJUNTO", " = ", oFila("ID_DATOADJUNTO"))
                        NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("DATOSADJUNTOS"), NetBDStr)

                        ' A file change is detected when PATH_ARCHIVO differs from
                        ' PATH_ARCHIVO_MODIFICADO. For example, with "b.pdf" against "a.pdf", the
                        ' folder's a.pdf is queued for removal and the file at
                        ' PATH_ARCHIVO_ORIGINAL is queued to be copied into the folder. Under
                        ' Option Compare Text, "A.pdf" against "a.pdf" counts as equal, so no file
                        ' change is queued.
                        If oFila("PATH_ARCHIVO").ToString <> oFila("PATH_ARCHIVO_MODIFICADO").ToString Then

                            lstArchivosAEliminar.Add(oCarpetaPersona & oFila("PATH_ARCHIVO_MODIFICADO").ToString)
                            lstArchivosACopiar.Add(New String() {oFila.Item("PATH_ARCHIVO_ORIGINAL").ToString, oCarpetaPersona & NetArchivos.fcnNombreArchivo(oFila.Item("PATH_ARCHIVO_ORIGINAL").ToString)})

                        End If

                    End If

                Next

                ' Blob rows follow the same A/B/M flags as DATOSADJUNTOS. An "M" row updates only
                ' DESCRIPCION and MAR_SELECCIONADO, so the stored content, name, type and size
                ' stay as they were.
                For Each oFila As DataRow In dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Rows
                    If oFila("ABM").ToString = "A" Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("ID_PERSONA", dgBase.CurrentRow.Cells("ID_PERSONA").Value.ToString)
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oFila.Item("DESCRIPCION"))
                        NetBDStr.pdmBDSetValue("NOMBRE", oFila.Item("NOMBRE"))
                        NetBDStr.pdmBDSetValue("ARCHIVOBLOB", NetFunciones.fcnHexByte(oFila.Item("ARCHIVOBLOB").ToString))
                        NetBDStr.pdmBDSetValue("PAGESETTING", oFila.Item("PAGESETTING"))
                        NetBDStr.pdmBDSetValue("TIPO_ARCHIVO", oFila.Item("TIPO_ARCHIVO"))
                        NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", oFila.Item("MAR_SELECCIONADO"))
                        NetBDStr.pdmBDSetValue("TAMANO", oFila.Item("TAMANO"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("DATOSADJUNTOSBLOB"), NetBDStr)

                    ElseIf oFila("ABM").ToString = "B" And objParametros.fcnConvertirInt32(oFila("ID_DATOADJUNTOBLOB")) > 0 Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetWhere("ID_DATOADJUNTOBLOB", " = ", oFila("ID_DATOADJUNTOBLOB"))
                        NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("DATOSADJUNTOSBLOB"), NetBDStr)

                    ElseIf oFila("ABM").ToString = "M" Then

                        NetBDStr.fcnLimpiarListas()
                        NetBDStr.pdmBDSetValue("DESCRIPCION", oFila.Item("DESCRIPCION"))
                        NetBDStr.pdmBDSetValue("MAR_SELECCIONADO", oFila.Item("MAR_SELECCIONADO"))
                        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
                        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                        NetBDStr.pdmBDSetWhere("ID_DATOADJUNTOBLOB", " = ", oFila("ID_DATOADJUNTOBLOB"))
                        NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("DATOSADJUNTOSBLOB"), NetBDStr)

                    End If

                Next

                ' A positive count means the stamp-guarded PERSONAS update matched, so all the
                ' statements above are committed together.
                If lResult > 0 Then

                    NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                    ' Removed files go first, so a new file with the same name as a removed one
                    ' stays. A file error is shown here, as the transaction is already committed.
                    Try
                        ' The first failing file operation exits both loops, so any queued
                        ' operations after it are not attempted. The save still finishes, with the
                        ' base handler, reload and confirmation running afterwards.
                        For Each oArchivo As String In lstArchivosAEliminar
                            NetArchivos.fcnEliminarArchivo(oArchivo)
                        Next
                        For Each oCopia As String() In lstArchivosACopiar
                            NetArchivos.fcnCopiarArchivo(oCopia(0), oCopia(1), True)
                        Next
                    Catch exArchivo As Exception
                        frmDialogo.Mostrar("Error", "Error", exArchivo)
                    End Try

                    ' On this path the base handler runs only after the commit and the file
                    ' operations.
                    MyBase.btnGuardar_Click(sender, e)
                    pdmCargarDatos()

                    frmDialogo.Mostrar("Cambios guardados", "Cambios guardados", "Cambios guardados", "Cambios guardados", frmDialogo.Identificador.iInformacion)

                Else

                    ' The rollback discards the dependent table updates and attachment changes
                    ' along with the unmatched PERSONAS update. The queued file lists are never
                    ' used, so the folder is left untouched.
                    NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()

                    frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)

                End If

            End If

        Catch ex As Exception
            ' This Catch handles any exception from either path that is raised outside the inner
            ' file Try. Folder changes queued on the update path have not run at that point,
            ' because they only run after the commit.
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' pdmCerrar is called on every exit from the Try, including the early Exit Sub, a
            ' commit, a rejected update and an exception.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub

End Class
