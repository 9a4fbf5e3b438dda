' A dialog that creates or edits one calendar event row in the EVENTOS table, with an optional
' file copied into the event documents folder and an optional file stored as a blob in the row.
' The load handler fills the controls, either empty for a new row or from the shared row for an
' edit, and locks parts of the form according to that row. pdmGuardar checks the input, then
' inserts or updates inside a transaction, copies the physical file, and refreshes whichever
' calendar opened the dialog. The remaining handlers keep the hour boxes in step with the full-day
' check box and let the user open the physical file or save the blob back to disk.
Option Compare Text
Option Explicit On

Public Class frmCalendarioEvento
    Inherits torrotia.frmVALVONIABase

  Private objCalendario As New cseCalendario
  Private objParametros As New cseParametros
  Private objExpedientes As New cseExpedientes

  Private objArchivos As New NetComponentes.NetManejodeArchivos
  Private objFunciones As New NetComponentes.NetFunciones

  ''' <summary>
  ''' Reset to 0 at the start of each save, then holds the size returned by
  ''' fcnDevolverTamanioArchivo for the blob file being checked or stored.
  ''' </summary>
  Private oTamanioArchivo As Double
  ''' <summary>
  ''' Maximum length of the blob file name without its extension; the save check and its message
  ''' both use 45.
  ''' </summary>
  Private Const oLongitudNombreArchivo As Integer = 45

  ''' <summary>
  ''' Set by the caller. When True, a save refreshes the main window's calendar over a fixed window;
  ''' otherwise it refreshes the calendar form using that form's own range.
  ''' </summary>
  Protected Friend oDesdeMDI As Boolean
  Protected Friend oItemEvento As DevComponents.Schedule.Model.Appointment

  Private Sub frmCalendarioEvento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The shared adapter is pointed at the MySQL connection here, so the pdmConectar call in
    ' pdmGuardar connects to this database.
    NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
    NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL

    ' Fills the start-hour list using the interval argument 30; boxHoraInicio_SelectedValueChanged
    ' builds the end-hour list from it with the same argument.
    objCalendario.fcnHoraInicio(30, boxHoraInicio)
    objParametros.pdmCargarCombo(boxImportancia, tblTablasInternas.dsetCalendario.Tables.Item("EVENTOSIMPORTANCIA"), "descripcion", "id_importancia")
    objParametros.pdmCargarCombo(boxEstados, tblTablasInternas.dsetCalendario.Tables.Item("ESTADOSEVENTOS"), "descripcion", "id_estado")

    Try
      ' oInsertaFila and row come from the base form: insert mode starts empty, while edit mode
      ' reads every field from row.
      If oInsertaFila = True Then
        Me.Text = " ** Insertar registro ** "
        txtPathArchivo.Enabled = True
        txtArchivoBlob.Enabled = True
        btnVerArchivo.Enabled = False
        btnVerAdjuntoBlob.Enabled = False
      Else
        Me.Text = " ** Editar registro ** "

        btnVerArchivo.Enabled = True

        ' A holiday row opens read-only: the save button and all three editing panels are
        ' disabled, but the values are still shown.
        If row.Item("ES_FERIADO").ToString = "S" Then
          btnGuardar.Enabled = False
          panelCuerpo.Enabled = False
          panelAdjuntoBlob.Enabled = False
          panelAdjuntoFisico.Enabled = False
        End If

        txtEvento.Text = row.Item("EVENTO").ToString
        txtDescripcion.Text = row.Item("DESCRIPCION").ToString
        ' Setting Checked here raises chekDiaCompleto_CheckedChanged, so a full-day row also opens
        ' with both hour boxes disabled.
        chekDiaCompleto.Checked = IIf(row.Item("DIACOMPLETO").ToString = "S", True, False)

        dateFechaInicio.Value = CDate(row.Item("FECHAHORA_INICIO"))
        dateFechaFin.Value = CDate(row.Item("FECHAHORA_FIN"))

        ' For full-day rows the hour boxes are left empty, because the save builds 00:00 times for
        ' them anyway.
        If row.Item("DIACOMPLETO").ToString = "S" Then
        Else
          boxHoraInicio.Text = Format(row.Item("FECHAHORA_INICIO"), "HH:mm")
          boxHoraFin.Text = Format(row.Item("FECHAHORA_FIN"), "HH:mm")
        End If

        If row.Item("PATH_ARCHIVO").ToString <> "" Then
          txtPathArchivo.oTextBox.Text = row.Item("PATH_ARCHIVO").ToString
        Else
          txtPathArchivo.Enabled = True
        End If

        ' An existing blob locks the blob box. The update then skips the blob columns, so the
        ' stored file can only be replaced on a row that has no blob yet.
        If row.Item("NOMBREBLOB").ToString <> "" Then
          txtArchivoBlob.oTextBox.Text = row.Item("NOMBREBLOB").ToString
          txtArchivoBlob.Enabled = False
          btnVerAdjuntoBlob.Enabled = True
        Else
          txtArchivoBlob.Enabled = True
          btnVerAdjuntoBlob.Enabled = False
        End If

        ' Both ids go through fcnConvertirInt32 before being matched against the combo's value
        ' member.
        Me.boxEstados.SelectedValue = objParametros.fcnConvertirInt32(row.Item("ID_ESTADO"))
        Me.boxImportancia.SelectedValue = objParametros.fcnConvertirInt32(row.Item("IMPORTANCIA"))

        ' Only rows with ID_DEPENDENCIA 0 keep their dates editable. Inserts always write 0, so
        ' events created here can be moved later.
        If CInt(row.Item("ID_DEPENDENCIA")) = 0 Then
          panelFecha.Enabled = True
        Else
          panelFecha.Enabled = False
        End If
      End If

      ' The second tab is removed in both modes, so this dialog never shows it.
      TabVALVONIA.TabPages.Remove(tabFicha2)
      Me.Top = My.Forms.mdiPrincipal.Top + 120

      ' The inner text box of the blob control is always disabled, so the blob path cannot be
      ' typed into it directly.
      txtArchivoBlob.oTextBox.Enabled = False

    Catch ex As Exception
      My.Forms.frmDialogo.Mostrar("Error", "Error", ex)
    End Try

  End Sub
  Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
    pdmGuardar()
  End Sub
  Public Sub pdmGuardar()
    Dim oFechaTMPInicio, oFechaTMPFin As Date
    Dim oString As String
    Dim oNewId As Integer
    Dim oFilasAfectadas As Long

    ' The MDI calendar is refreshed over a window from 00:00:00 seven days before now to 23:59:59
    ' seven days after now.
    Dim oFechaDesde As Date = DateAdd(DateInterval.Day, -7, Now)
    Dim oFechaHasta As Date = DateAdd(DateInterval.Day, +7, Now)

    oTamanioArchivo = 0

    ' A new NetBDStr for each save ensures that no column or where values are left over from an
    ' earlier attempt.
    NetBDStr = New NetComponentes.NetBDStr
    Try
      ' Validation runs in this order and stops at the first failure: event text, day order,
      ' duplicate physical file name, then blob size and name length.
      If Me.txtEvento.Text.Trim.Length = 0 Then
        My.Forms.frmDialogo.Mostrar("Error", "Error", "Debe ingresar un evento.", "Debe ingresar un evento.", frmDialogo.Identificador.iError)
        Exit Sub
      ElseIf DateDiff(DateInterval.Day, Me.dateFechaInicio.Value, Me.dateFechaFin.Value) < 0 Then
        My.Forms.frmDialogo.Mostrar("Torrotia - Información", "Torrotia - Información", "Intervalo de dias invalido.", "La fecha fin no puede ser mayor a la fecha de inicio del evento.", frmDialogo.Identificador.iInformacion)
        Exit Sub
      ElseIf Me.txtPathArchivo.Enabled = True AndAlso NetArchivos.fcnVerificarSiExisteArchivo(VAR_PATH_DOCUMENTOS_EVENTOS & NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim)) = True Then
        My.Forms.frmDialogo.Mostrar("Error", "Error", "Ya existe un archivo con el nombre: " & NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim), "Ya existe un archivo con el nombre: " & NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim), frmDialogo.Identificador.iError)
        Exit Sub
      ElseIf Me.txtArchivoBlob.oTextBox.Text.Trim <> "" Then
        oTamanioArchivo = objArchivos.fcnDevolverTamanioArchivo(Me.txtArchivoBlob.oTextBox.Text.Trim)
        ' The limit 10240 is in the units returned by fcnDevolverTamanioArchivo. The message
        ' divides by 1024, so a value of 15360 is reported as 15 Mb and rejected, while exactly
        ' 10240 is accepted.
        If oTamanioArchivo > 10240 Then
          My.Forms.frmDialogo.Mostrar("Torrotia - Información", "Archivo", "El archivo tiene " & Math.Round((oTamanioArchivo / 1024), 2).ToString & " Mb. Supero lo permitido.", "El tamaño del archivo que se almacena en la base de datos no puede superar los 10 MB.", frmDialogo.Identificador.iError)
          Exit Sub
        ElseIf objArchivos.fcnNombreArchivoSinExtension(Me.txtArchivoBlob.oTextBox.Text.Trim).Length > oLongitudNombreArchivo Then
          My.Forms.frmDialogo.Mostrar("Información ", "Información ", "La longitud del nombre de archivo excede el máximo permitido.", "La longitud del nombre de archivo excede el máximo permitido de 45 caracteres.", frmDialogo.Identificador.iInformacion)
          Exit Sub
        End If
      End If

      NetBDAdaptador.pdmConectar()

      If Me.chekDiaCompleto.Checked = True Then
        oString = "S"
      Else
        oString = "N"
      End If

      ' When the event is not full-day, both hour boxes must have text. These checks run after the
      ' connection is opened but before any transaction is begun.
      If Me.chekDiaCompleto.Checked = False Then
        If Me.boxHoraInicio.Text.Trim.Length > 0 Then
          If Me.boxHoraFin.Text.Trim.Length > 0 Then
          Else
            My.Forms.frmDialogo.Mostrar("Error", "Error", "Falta Hora Fin.", "Falta Hora Fin.", frmDialogo.Identificador.iError)
            Exit Sub
          End If
        Else
          My.Forms.frmDialogo.Mostrar("Error", "Error", "Falta Hora Inicio.", "Falta Hora Inicio.", frmDialogo.Identificador.iError)
          Exit Sub
        End If
      End If

      If oInsertaFila = True Then

        'Comando para insertar
        NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

        If chekDiaCompleto.Checked = True Then
          ' Each timestamp is built as text ("dd/MM/yyyy" plus a space and "HH:mm") and converted
          ' implicitly to Date. For example, a start hour of "09:30" yields the chosen day at
          ' 09:30. Full-day events store 00:00 at both ends.
          oFechaTMPInicio = Format(dateFechaInicio.Value, "dd/MM/yyyy") & " " & "00:00"
          oFechaTMPFin = Format(dateFechaFin.Value, "dd/MM/yyyy") & " " & "00:00"
        Else
          oFechaTMPInicio = Format(dateFechaInicio.Value, "dd/MM/yyyy") & " " & Me.boxHoraInicio.Text
          oFechaTMPFin = Format(dateFechaFin.Value, "dd/MM/yyyy") & " " & Me.boxHoraFin.Text
        End If

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", oFechaTMPInicio)
        NetBDStr.pdmBDSetValue("FECHAHORA_FIN", oFechaTMPFin)
        NetBDStr.pdmBDSetValue("EVENTO", Me.txtEvento.Text.Trim)
        NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
        NetBDStr.pdmBDSetValue("DIACOMPLETO", oString)
        ' Every row saved by this form is marked private, in both insert and update.
        NetBDStr.pdmBDSetValue("PRIVADO", "S")
        NetBDStr.pdmBDSetValue("ID_ESTADO", Me.boxEstados.SelectedValue)
        NetBDStr.pdmBDSetValue("IMPORTANCIA", Me.boxImportancia.SelectedValue)
        ' Only the file name is stored. btnVerArchivo_Click later rebuilds the full path by
        ' prefixing VAR_PATH_DOCUMENTOS_EVENTOS.
        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim))

        If Me.txtArchivoBlob.oTextBox.Text.Trim <> "" Then
          oTamanioArchivo = objArchivos.fcnDevolverTamanioArchivo(Me.txtArchivoBlob.oTextBox.Text.Trim)

          NetBDStr.pdmBDSetValue("ARCHIVOBLOB", objFunciones.fcnArchivoBytes(txtArchivoBlob.oTextBox.Text.Trim))
          ' A fixed page-setting string is stored with every blob, unchanged from one file to
          ' another.
          NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", "A4|False|50038|20066|50038|20066|S")

          NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", objArchivos.fcnExtensionArchivo(txtArchivoBlob.oTextBox.Text.Trim))
          NetBDStr.pdmBDSetValue("TAMANOBLOB", oTamanioArchivo)
          NetBDStr.pdmBDSetValue("NOMBREBLOB", objArchivos.fcnNombreArchivoSinExtension(txtArchivoBlob.oTextBox.Text.Trim))
        End If


        ' The connected user becomes the owner. pdmGuardar's edit branch refuses changes from any
        ' other user id.
        NetBDStr.pdmBDSetValue("ID_USUARIO", oIdUsuarioConectado)

        NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", 0)


        ' Both the creation and modification stamps are set at insert, so a later update has an
        ' AUD_FEC_MODIF value to match in its where clause.
        NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
        NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", oUsuarioConectado)
        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)

        ' The insert, the file copy and the id lookup all happen before the commit, so a failure
        ' in any of them reaches the catch block, which rolls back.
        NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql("EVENTOS"), NetBDStr)

        Dim oArchivoDestino As String

        oArchivoDestino = VAR_PATH_DOCUMENTOS_EVENTOS & NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim)
        ' The source file is copied into the documents folder under its own name; the True
        ' argument is passed as the copy's last option.
        NetArchivos.fcnCopiarArchivo(Me.txtPathArchivo.oTextBox.Text.Trim, oArchivoDestino, True)

        'Obtenemos el valor del id insertado
        oNewId = NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(NetBDStr.fcnBDCrearSelectLastInsert("EVENTOS"), NetBDStr)
        NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

        ' Only the calendar that opened the dialog is reloaded: the main window's view over the
        ' plus/minus seven-day window, or the calendar form with its current range and oTodos
        ' flag.
        If oDesdeMDI = True Then
          objCalendario.pdmBuscarEventosDelDia(NetBDAdaptador, tblTablasInternas.dsetCalendario, "EVENTOSDELDIA_BSQ", My.Forms.mdiPrincipal.CalendarView, Format(oFechaDesde, "yyyy/MM/dd 00:00:00"), Format(oFechaHasta, "yyyy/MM/dd 23:59:59"))
        Else
          objCalendario.pdmBuscarEventos(NetBDAdaptador, My.Forms.frmCalendario.dsFormCalendario, My.Forms.frmCalendario.CalendarView, My.Forms.frmCalendario.oFechaInicio, My.Forms.frmCalendario.oFechaFin, My.Forms.frmCalendario.oTodos)
        End If

        ' The form is closed before the confirmation dialog is shown.
        Me.Close()
        My.Forms.frmDialogo.Mostrar("Cambios guardados", "Cambios guardados", "Cambios guardados", "Cambios guardados", frmDialogo.Identificador.iInformacion)

      Else
        ' Only the user who created the event may update it. Other users get a message, and no
        ' transaction is begun.
        If CInt(row.Item("ID_USUARIO")) <> oIdUsuarioConectado Then
          My.Forms.frmDialogo.Mostrar("Torrotia - Información", "Torrotia - Información", "No puede modificar el evento.", "No puede modificar el evento porque no es el creador.", frmDialogo.Identificador.iInformacion)
          Exit Sub
        End If

        If chekDiaCompleto.Checked = True Then
          oFechaTMPInicio = Format(dateFechaInicio.Value, "dd/MM/yyyy") & " " & "00:00"
          oFechaTMPFin = Format(dateFechaFin.Value, "dd/MM/yyyy") & " " & "00:00"
        Else
          oFechaTMPInicio = Format(dateFechaInicio.Value, "dd/MM/yyyy") & " " & Me.boxHoraInicio.Text
          oFechaTMPFin = Format(dateFechaFin.Value, "dd/MM/yyyy") & " " & Me.boxHoraFin.Text
        End If

        NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("FECHAHORA_INICIO", oFechaTMPInicio)
        NetBDStr.pdmBDSetValue("FECHAHORA_FIN", oFechaTMPFin)
        NetBDStr.pdmBDSetValue("EVENTO", Me.txtEvento.Text.Trim)
        NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtDescripcion.Text.Trim)
        NetBDStr.pdmBDSetValue("DIACOMPLETO", oString)
        NetBDStr.pdmBDSetValue("PRIVADO", "S")
        NetBDStr.pdmBDSetValue("ID_ESTADO", Me.boxEstados.SelectedValue)
        NetBDStr.pdmBDSetValue("IMPORTANCIA", Me.boxImportancia.SelectedValue)
        NetBDStr.pdmBDSetValue("PATH_ARCHIVO", NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim))

        ' Blob columns are sent only when the blob box is enabled; otherwise the update
        ' leaves the stored file as it is.
        If Me.txtArchivoBlob.oTextBox.Text.Trim <> "" And txtArchivoBlob.Enabled = True Then
          oTamanioArchivo = objArchivos.fcnDevolverTamanioArchivo(Me.txtArchivoBlob.oTextBox.Text.Trim)

          NetBDStr.pdmBDSetValue("ARCHIVOBLOB", objFunciones.fcnArchivoBytes(txtArchivoBlob.oTextBox.Text.Trim))
          NetBDStr.pdmBDSetValue("PAGESETTINGBLOB", "A4|False|50038|20066|50038|20066|S")

          NetBDStr.pdmBDSetValue("TIPO_ARCHIVOBLOB", objArchivos.fcnExtensionArchivo(txtArchivoBlob.oTextBox.Text.Trim))
          NetBDStr.pdmBDSetValue("TAMANOBLOB", oTamanioArchivo)
          NetBDStr.pdmBDSetValue("NOMBREBLOB", objArchivos.fcnNombreArchivoSinExtension(txtArchivoBlob.oTextBox.Text.Trim))
        End If


        NetBDStr.pdmBDSetValue("ID_USUARIO", oIdUsuarioConectado)
        ' The existing dependency is written back unchanged, so an edit never changes whether the
        ' dates stay locked.
        NetBDStr.pdmBDSetValue("ID_DEPENDENCIA", row.Item("ID_DEPENDENCIA"))


        ' The new modification stamp replaces the one matched below, so any other editor still
        ' holding the old stamp will match zero rows.
        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss)
        NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", oUsuarioConectado)

        ' Optimistic concurrency: the update matches both the id and the modification stamp read
        ' at load. If another save has changed the stamp in between, zero rows are affected.
        NetBDStr.pdmBDSetWhere("ID_EVENTO", " = ", row.Item("ID_EVENTO"))
        NetBDStr.pdmBDSetWhere("AUD_FEC_MODIF", " = ", row.Item("AUD_FEC_MODIF"))


        oFilasAfectadas = NetBDAdaptador.BDAdaptador.fcnBDUpdate(NetBDStr.fcnBDCrearUpdateSql("EVENTOS"), NetBDStr)

        ' The physical file is copied only if the inner path box is enabled and the update
        ' actually changed the row.
        If txtPathArchivo.oTextBox.Enabled = True AndAlso oFilasAfectadas > 0 Then
          Dim oArchivoDestino As String

          oArchivoDestino = VAR_PATH_DOCUMENTOS_EVENTOS & NetArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim)
          NetArchivos.fcnCopiarArchivo(Me.txtPathArchivo.oTextBox.Text.Trim, oArchivoDestino, True)
        End If

        ' Zero affected rows means the stamp no longer matched, so the transaction is rolled back
        ' and the user is told to refresh; the form stays open.
        If oFilasAfectadas > 0 Then
          NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

          If oDesdeMDI = True Then
            objCalendario.pdmBuscarEventosDelDia(NetBDAdaptador, tblTablasInternas.dsetCalendario, "EVENTOSDELDIA_BSQ", My.Forms.mdiPrincipal.CalendarView, Format(oFechaDesde, "yyyy/MM/dd 00:00:00"), Format(oFechaHasta, "yyyy/MM/dd 23:59:59"))
          Else
            objCalendario.pdmBuscarEventos(NetBDAdaptador, My.Forms.frmCalendario.dsFormCalendario, My.Forms.frmCalendario.CalendarView, My.Forms.frmCalendario.oFechaInicio, My.Forms.frmCalendario.oFechaFin, My.Forms.frmCalendario.oTodos)
          End If

          Me.Close()
          My.Forms.frmDialogo.Mostrar("Cambios guardados", "Cambios guardados", "Cambios guardados", "Cambios guardados", frmDialogo.Identificador.iInformacion)
        Else
          NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
          My.Forms.frmDialogo.Mostrar("Cambios rechazados", "Cambios rechazados por ser asincronicos", "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", "Refresque la busqueda y vuelva a realizar las modificaciones.", frmDialogo.Identificador.iError)
        End If
      End If

    Catch ex As Exception
      ' Any exception in validation, database access or file copying ends here: the error is shown
      ' and the adapter is asked to roll back.
      My.Forms.frmDialogo.Mostrar("Error", "Error", ex)
      NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
    End Try
  End Sub
  ''' <summary>
  ''' Disabling the hour boxes does not clear them. The save ignores their text for full-day events
  ''' and uses 00:00 instead.
  ''' </summary>
  Private Sub chekDiaCompleto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chekDiaCompleto.CheckedChanged
    If chekDiaCompleto.Checked = True Then
      boxHoraInicio.Enabled = False
      boxHoraFin.Enabled = False
    Else
      boxHoraInicio.Enabled = True
      boxHoraFin.Enabled = True
    End If
  End Sub
  Private Sub boxHoraInicio_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxHoraInicio.SelectedValueChanged
    ' Rebuilds the end-hour choices each time the start hour changes, using the same interval
    ' argument 30 that the load handler uses.
    objCalendario.fcnHoraFin(30, boxHoraInicio, boxHoraFin)
  End Sub
  Private Sub btnVerArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerArchivo.Click
    Try
      ' Nothing happens when the box is empty. Otherwise the stored file name is joined to the
      ' documents folder and opened with pdmEjecutarArchivo.
      If txtPathArchivo.oTextBox.TextLength > 0 Then
        Dim oArchivoOrigen As String = VAR_PATH_DOCUMENTOS_EVENTOS & txtPathArchivo.oTextBox.Text.Trim
        NetFunciones.pdmEjecutarArchivo(oArchivoOrigen)
      End If
    Catch ex As Exception
      My.Forms.frmDialogo.Mostrar("Error", "Error", ex)
    End Try
  End Sub
  Public Sub New()

    ' Llamada necesaria para el diseñador.
    InitializeComponent()

    ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

  End Sub
  Private Sub btnVerAdjuntoBlob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerAdjuntoBlob.Click
    ' The save dialog is preset from the loaded row: the filter uses the stored extension, and the
    ' suggested name is NOMBREBLOB, which was saved without its extension.
    Dim oextArchivo = row.Item("TIPO_ARCHIVOBLOB").ToString

    SaveFileDialog.Filter = "Archivo " + oextArchivo + "(*" + oextArchivo + ")|*" + oextArchivo
    SaveFileDialog.FilterIndex = 1
    SaveFileDialog.RestoreDirectory = True
    SaveFileDialog.FileName = row.Item("NOMBREBLOB").ToString
    Dim gdarray As Byte()
    Try

      If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK And SaveFileDialog.FileName.Length > 0 Then
        ' The blob column is read as text from the row and turned into bytes by fcnHexByte before
        ' being written to the chosen path.
        gdarray = objFunciones.fcnHexByte(row.Item("ARCHIVOBLOB").ToString)
        Call BytesAArchivo(gdarray, SaveFileDialog.FileName)

      End If

    Catch ex As Exception
      My.Forms.frmDialogo.Mostrar("Error", "Error", ex)
    End Try

  End Sub
  ''' <summary>
  ''' Nothing is written for Nothing. A zero-length array gives UBound -1, so the length is 0 and an
  ''' empty file is created. FileMode.Create replaces any existing file.
  ''' </summary>
  Private Sub BytesAArchivo(ByVal bytes() As Byte, ByVal Path As String)
    Dim Longitud As Long
    If bytes Is Nothing Then Return
    Try
      Longitud = UBound(bytes) + 1
      Using fStream As New System.IO.FileStream(Path, IO.FileMode.Create, IO.FileAccess.Write)
        fStream.Write(bytes, 0, Longitud)
        fStream.Close()
      End Using
    Catch ex As Exception
      ' The error is rethrown with its message and inner exception, so btnVerAdjuntoBlob_Click's
      ' catch block shows it to the user.
      Throw New Exception(ex.Message, ex)
    End Try
  End Sub
  Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click

  End Sub
  Private Sub frmCalendarioEvento_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
  End Sub
End Class
