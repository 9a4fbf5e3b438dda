' Lists the backups recorded in the BACKUP table, makes new ones on a background worker and
' restores one on double-click. A search builds a LIKE query from the chosen field and typed text,
' fills the dataset table and binds it to the grid. Saving dumps the database, zips the dump with
' every file under the documents folder, deletes the dump and inserts a row in a transaction.
' Status lines reach the UI through Invoke, and the completed handler shows the final messages
' only when DoWork set Result to True. Option Compare Text makes string comparisons here, such as
' the column name check, case-insensitive.
Option Compare Text
Imports NetComponentes
Public Class frmBackup

    Dim objBackup As New cseBackup
    Dim objArchivos As New NetComponentes.NetManejodeArchivos
    Dim objFunciones As New NetComponentes.NetFunciones
    Dim objParametros As New cseParametros
    ''' <summary>
    ''' Full path of the zip for the row being formatted; only CellFormatting sets and reads it.
    ''' </summary>
    Dim oPath As String
    Private Sub frmBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnCancelar.Visible = False
        ' DoWork hands its status lines to the UI thread; this still turns off the
        ' cross-thread check for any other control access from the worker thread.
        Me.CheckForIllegalCrossThreadCalls = False

        ' Fills the search control with the field options for BACKUP; the field picked becomes
        ' CodigoABuscar.
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "BACKUP")
        ' The search control's own button starts the query in pdmCargarDatos.
        AddHandler txtBuscar.oButton.Click, AddressOf Me.oButton_Click
    End Sub
    Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Call pdmCargarDatos()
    End Sub
    Sub pdmCargarDatos()
        Try
            ' Without a chosen field the WHERE clause would have no column, so the user is told
            ' and nothing is queried.
            If txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", _
                                   "Debe seleccionar una opción de búsqueda..", _
                                   "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            ' The shared builder is replaced and cleared so columns from an earlier query do not
            ' carry over.
            NetBDStr = New NetComponentes.NetBDStr
            NetBDAdaptador.pdmConectar()

            NetBDStr.fcnLimpiarListas()

            'Seteo los parámetros
            NetBDStr.pdmBDSetValue("BACKUP.ID_BACKUP")
            NetBDStr.pdmBDSetValue("BACKUP.DESCRIPCION")
            NetBDStr.pdmBDSetValue("BACKUP.PATH_ARCHIVO")
            NetBDStr.pdmBDSetValue("BACKUP.AUD_USUARIO_ALTA")
            NetBDStr.pdmBDSetValue("BACKUP.AUD_FEC_ALTA")

            NetBDStr.pdmBDSetTablasOn("BACKUP")

            ' The text is wrapped in % so it matches anywhere in the field: typing MAN finds
            ' BACKUP MANUAL.
            NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")

            'Vacio la tabla antes de Listar en el DataGrid
            dsFormBackup.Tables("BACKUP").Clear()
            ' Clearing the table first keeps repeated searches from appending the same rows again.
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("BACKUP"), NetBDStr, dsFormBackup.Tables("BACKUP"))
            dgBase.DataSource = dsFormBackup.Tables("BACKUP")
            ' Column setup runs after binding, once the grid has its columns.
            objBackup.pdmColumnas(dgBase)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' RunWorkerAsync throws while the worker is busy, so a second click is ignored instead.
        If bWorker.IsBusy Then Exit Sub
        pbar.Visible = True
        NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_GENERANDO, False, 16, VAR_PATH_LOG, Nothing)
        bWorker.RunWorkerAsync()
    End Sub
    Private Sub bWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bWorker.DoWork
        Me.Invoke(New MethodInvoker(Sub() NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_INICIO_BKPBASE, False, 16, VAR_PATH_LOG, Nothing)))
        ' The dump and the zip are written into the backup folder, and the documents folder is
        ' listed into the zip; a fresh install has neither.
        objArchivos.fcnCrearCarpeta(VAR_PATH_BACKUP)
        objArchivos.fcnCrearCarpeta(VAR_PATH_DOCUMENTOS)
        Dim vOdbBk As String = objBackup.fcnBackupBaseDatos()
        Dim vListaBk As List(Of String) = New List(Of String)
        ' The worker keeps its own query builder and connection, apart from the form's that a
        ' search uses meanwhile.
        Dim oBDStr As New NetComponentes.NetBDStr
        Dim oBDAdaptador As New NetComponentes.NetBDAdaptador
        ' The worker's connection copies the form adapter's settings, which the constructor set
        ' from the internal tables.
        oBDAdaptador.StringConexion = NetBDAdaptador.StringConexion
        oBDAdaptador.TipoBD = NetBDAdaptador.TipoBD

        Try
            ' When the dump returns Nothing, no archive is made and no row is recorded.
            If vOdbBk IsNot Nothing Then

                Me.Invoke(New MethodInvoker(Sub() NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_FIN_BKPBASE, False, 16, VAR_PATH_LOG, Nothing)))
                Me.Invoke(New MethodInvoker(Sub() NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_INICIO_ARCHIVOS, False, 16, VAR_PATH_LOG, Nothing)))

                vListaBk.Add(vOdbBk)
                For Each oArchivos As String In objArchivos.fcnListarArchivos(VAR_PATH_DOCUMENTOS, "*", True)
                    vListaBk.Add(oArchivos)
                Next

                ' The zip takes the dump's file name minus its last four characters, so a dump
                ' named BK_1.SQL gives the archive BK_1 in the backup folder.
                Dim vZip As String = objArchivos.fcnComprimir(vListaBk, VAR_PATH_BACKUP, objArchivos.fcnNombreArchivo(vOdbBk).Remove(objArchivos.fcnNombreArchivo(vOdbBk).Length - 4, 4), False, False, True)
                ' Once in the zip the dump is deleted, leaving only the archive on disk.
                objArchivos.fcnEliminarArchivo(vOdbBk)

                oBDAdaptador.pdmConectar()
                oBDAdaptador.BDAdaptador.pdmBeginTransaction()
                oBDStr.fcnLimpiarListas()
                oBDStr.pdmBDSetValue("DESCRIPCION", "BACKUP MANUAL")
                ' Only the file name is stored; display and restore rebuild the path from
                ' VAR_PATH_BACKUP.
                oBDStr.pdmBDSetValue("PATH_ARCHIVO", objArchivos.fcnNombreArchivo(vZip))
                oBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss())
                oBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                oBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss())
                oBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                ' Insert and commit run in one transaction; if either throws, the catch below
                ' leaves Result unset.
                oBDAdaptador.BDAdaptador.fcnBDInsert(oBDStr.fcnBDCrearInserSql("BACKUP"), oBDStr)
                oBDAdaptador.BDAdaptador.pdmCommitTransaction()
                Me.Invoke(New MethodInvoker(Sub() NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_REGISTRO_GUARDADO, False, 16, VAR_PATH_LOG, Nothing)))
                ' A successful backup resets the days-without-backup counter.
                tblTablasInternas.oDiasSinHacerBackup = 0
                ' True here is the only signal the completed handler uses to show the final
                ' messages.
                e.Result = True
            End If

        Catch ex As Exception
            ' Errors are caught inside DoWork, so e.Error stays Nothing and only the missing
            ' Result tells the completed handler that the run failed.
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' BDAdaptador is checked because it is only set up by pdmConectar, which does not run
            ' when the dump returned Nothing.
            If oBDAdaptador.BDAdaptador IsNot Nothing Then oBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub bWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bWorker.RunWorkerCompleted
        ' Result is Nothing when the dump failed or an exception was caught, so CBool is only
        ' reached when DoWork set it.
        If e.Error Is Nothing AndAlso e.Result IsNot Nothing AndAlso CBool(e.Result) Then
            NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_FIN_ARCHIVOS, False, 16, VAR_PATH_LOG, Nothing)
            NetLog.fcnMostrarEstado(listEstado, RS_BACKUP_FINALIZADO, False, 2, VAR_PATH_LOG, Nothing)
        End If
        ' The progress bar is hidden whatever the outcome.
        pbar.Visible = False
    End Sub
    Public Sub New()
        InitializeComponent()
        ' The connection string is set before Load, so the first search already has it.
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.Text = "Backup / "
    End Sub

    Private Sub dgBase_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgBase.CellFormatting
        Try
            With dgBase
                If .Columns(e.ColumnIndex).Name = "IMAGEN" Then
                    ' Image 17 is shown when the zip exists, 18 when it is missing and 19 when the
                    ' row has no file name.
                    If .Rows(e.RowIndex).Cells("PATH_ARCHIVO").Value.ToString <> "" Then
                        ' The stored name is appended directly, so VAR_PATH_BACKUP must already
                        ' end with a separator.
                        oPath = VAR_PATH_BACKUP & .Rows(e.RowIndex).Cells("PATH_ARCHIVO").Value.ToString
                        If objArchivos.fcnVerificarSiExisteArchivo(oPath) = True Then
                            e.Value = fcnImagenGrilla(17)
                        Else
                            e.Value = fcnImagenGrilla(18)
                        End If
                    Else
                        e.Value = fcnImagenGrilla(19)
                    End If
                End If
            End With
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the backup listed in the row: its zip is unpacked into VAR_PATH_BACKUP and the dump
    ''' it holds, named as the zip with the .SQL extension, is read back.
    ''' </summary>
    Private Sub dgBase_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBase.DoubleClick
        Try
            If dgBase.CurrentRow Is Nothing Then Exit Sub
            ' Only an OK on the confirmation goes on to unzip and restore.
            If frmDialogo.Mostrar(RS_FRM_RESTAURARBASEDEDATOS, RS_DIALOGO_PREGUNTA_LEYENDA, RS_DIALOGO_PREGUNTA_MENSAJE, RS_DIALOGO_PREGUNTA_DESCRIPCION, frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                objArchivos.fcnDescomprimir(VAR_PATH_BACKUP, VAR_PATH_BACKUP & dgBase.CurrentRow.Cells("PATH_ARCHIVO").Value.ToString)
                ' The dump inside the zip carries the zip's base name, so BK_1.zip restores from
                ' BK_1.SQL in the same folder.
                objBackup.fcnRestaurarBaseDatos(VAR_PATH_BACKUP & objArchivos.fcnNombreArchivoSinExtension(dgBase.CurrentRow.Cells("PATH_ARCHIVO").Value.ToString) & ".SQL")
            End If
        Catch ex As Exception
            ' Any failure while unzipping or restoring is shown as a failed restore with the
            ' exception's message.
            frmDialogo.Mostrar(RS_FRM_RESTAURARBASEDEDATOS, "Error", RS_DIALOGO_RESTAURACION_FALLIDA, ex.Message, frmDialogo.Identificador.iError)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
    End Sub

    Private Sub frmBackup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With no tabs open SelectedTab would be Nothing, so the check returns first.
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then Exit Sub
        ' The tab is removed only when the selected tab carries this form's name.
        If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub
End Class
