' Runs the main window's notes panel and its calendar agenda. Notes are filtered in memory from
' the NOTAS_BSQ table of dsFormNotas into dgNotas, and adding or editing passes frmNotas an insert
' flag and, when editing, the grid index and matching DataRow before showing it modally. Calendar
' actions share the oItem field: mouse-down and double-click on CalendarView set it from the
' sender, and pdmEditarEvento then opens frmCalendarioEvento either to modify that appointment or
' to add one over the selected dates. On Shown the day's events and the user's notes are loaded
' and the timer is started. Deletion refuses holiday ids, asks for confirmation, and removes the
' appointment from the view only after objCalendario reports success.
Partial Public Class mdiPrincipal
    Inherits System.Windows.Forms.Form

#Region "Notas"
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Try
            ' The search text sits between % wildcards with single quotes doubled so it cannot
            ' close the literal, e.g. O'Brien gives DESCRIPCION like '%O''Brien%'; an empty box
            ' gives '%%', matching any description. Only current rows are kept, sorted by ID_NOTA.
            Dim viewNota As New DataView(dsFormNotas.Tables("NOTAS_BSQ"), _
                                         "DESCRIPCION like '%" & txtBuscar.Text.Replace("'", "''") & "%'", _
                                         "ID_NOTA", DataViewRowState.CurrentRows)
            dgNotas.DataSource = viewNota
            ' With matches, the grid's current row after rebinding supplies the text; with none,
            ' the text box is cleared rather than left showing a note that is no longer listed.
            If dgNotas.RowCount > 0 Then
                txtTexto.Text = dgNotas.CurrentRow.Cells("DESCRIPCION").Value.ToString
            Else
                txtTexto.Text = Nothing
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub tsmAgregarNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAgregarNota.Click
        Try
            ' Only the insert flag is set here; unlike the edit path, no row or index is handed
            ' over.
            frmNotas.oInsertaFila = True
            frmNotas.ShowDialog()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
    Private Sub tsmEditarNota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmEditarNota.Click
        Try
            ' On an empty grid nothing happens, so CurrentRow is never read when there is no row.
            If dgNotas.RowCount > 0 Then
                frmNotas.oInsertaFila = False
                frmNotas.oIndice = dgNotas.CurrentRow.Index
                ' The row is looked up by ID_NOTA in the table, not by grid position, because the
                ' grid shows a filtered, sorted view whose positions need not match the table's;
                ' id 17 gives "ID_NOTA = 17". First throws if no row matches, which ends in the
                ' error dialog.
                oExpresion = "ID_NOTA = " & _
                    CInt(dgNotas.CurrentRow.Cells("ID_NOTA").Value)
                frmNotas.row = dsFormNotas.Tables("NOTAS_BSQ").Select(oExpresion).First
                frmNotas.ShowDialog()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try


    End Sub
    Private Sub dgNotas_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgNotas.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Item 1 is shown only while the menu was opened by a right-click on the grid; the
            ' Closing handler hides it again each time.
            mnuEmergenteNotas.Items(1).Visible = True
            mnuEmergenteNotas.Show(Me.dgNotas, (New Point(e.X, e.Y)))
        End If
    End Sub
    Private Sub mnuEmergenteNotas_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosingEventArgs) Handles mnuEmergenteNotas.Closing
        mnuEmergenteNotas.Items(1).Visible = False
    End Sub
    Private Sub dgNotas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgNotas.KeyUp
        pdmCompletotxtTexto()
    End Sub
    Private Sub tsmItemCorreo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmItemCorreo.Click
        frmCorreosCuentas.Show()
    End Sub

#End Region
    ''' <summary>
    ''' The day's events are fetched and the timer enabled before the user's notes are loaded and
    ''' the text box filled.
    ''' </summary>
    Private Sub mdiPrincipal_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim objNotas As New cseNotas
        objCalendario.pdmBuscarEventosDelDia(NotifyIcon)
        Timer.Enabled = True
        objNotas.pdmBuscarNotasxUsuario(dsFormNotas, dgNotas)
        pdmCompletotxtTexto()
    End Sub
    Private Sub dgNotas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgNotas.CellContentClick

    End Sub
    Private Sub btnUnirPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnirPdf.Click
        pdmAgregarTab(frmUnirPDF)
    End Sub
    Private Sub imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imprimir.Click
        pdmAgregarTab(frmNotasFiltro)
    End Sub
    Private Sub btnTareasxExpedientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTareasxExpedientes.Click
        ' The flag is set before Show so it is already in place when the form loads.
        frmExpedientesTareasFiltros.oFiltroDesdeMDI = True
        frmExpedientesTareasFiltros.Show()
    End Sub
    Private Sub CalendarView_ItemDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView.ItemDoubleClick
        ' TryCast leaves oItem as Nothing when the sender is not an AppointmentView, which sends
        ' pdmEditarEvento down its add path.
        Me.oItem = TryCast(sender, DevComponents.DotNetBar.Schedule.AppointmentView)
        pdmEditarEvento()
    End Sub

    Private Sub pdmEditarEvento()
        Dim dsetD As New DataSet
        Dim oAppointment As DevComponents.Schedule.Model.Appointment
        Dim dtFechaInicio As Date
        Dim dtFechaFin As Date

        Try
            dsetD = tblTablasInternas.dsetCalendario.Clone()

            ' oItem alone picks the mode: set means modify ("M") with the stored row, Nothing
            ' means add ("A") with the selected dates.
            If oItem IsNot Nothing Then
                oAppointment = oItem.Appointment
                With frmCalendarioEvento
                    .oABM = "M"
                    .oItemEvento = oItem.Appointment
                    ' The event row is found by id in EVENTOSDELDIA_BSQ, e.g. Id 42 gives
                    ' "ID_EVENTO = 42"; First throws if the appointment is not in that table.
                    .row = tblTablasInternas.dsetCalendario.Tables("EVENTOSDELDIA_BSQ").Select("ID_EVENTO = " & oAppointment.Id).First
                    .oDesdeMDI = True
                    ' Show is non-modal, so this routine returns while the event form stays open.
                    .Show()
                End With
            Else
                ' Both dates are nullable; with no selection .Value throws and the error dialog is
                ' shown instead of the form.
                dtFechaInicio = Me.CalendarView.DateSelectionStart.Value
                dtFechaFin = Me.CalendarView.DateSelectionEnd.Value
                With frmCalendarioEvento
                    .oInsertaFila = True
                    .oABM = "A"
                    .dateFechaInicio.Value = dtFechaInicio
                    .dateFechaFin.Value = dtFechaFin
                    .oDesdeMDI = True
                    .Show()
                End With
            End If

            dsetD.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnNotificacion_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotificacion_3.Click
        pdmAgregarTab(frmBackup)
    End Sub

    Private Sub btnNotificacion_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotificacion_2.Click
        pdmAgregarTab(frmCalendarioBuscar)
    End Sub

    Private Sub btnNotificacion_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotificacion_1.Click
        pdmAgregarTab(frmActualizacion)
    End Sub

    Private Sub btnTareas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTareas.Click
        pdmAgregarTab(frmTareas)
    End Sub

    Private Sub CalendarView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView.MouseDown
        ' oItem is overwritten on every mouse-down, any button, so the Editar and Agregar menu
        ' items later act on whatever the last press hit.
        Me.oItem = TryCast(sender, DevComponents.DotNetBar.Schedule.AppointmentView)
        Dim oAppointment As DevComponents.Schedule.Model.Appointment
        ' Verifico que no sea un evento
        If Me.oItem IsNot Nothing Then
            ' Es un evento es "Editar" o "Eliminar"
            oAppointment = Me.oItem.Appointment
            If e.Button = System.Windows.Forms.MouseButtons.Right Then
                Me.mnuEvento.Show(CalendarView, New Point(e.X, e.Y))
                Me.mnuAgregar.Enabled = False
                Me.mnuEliminar.Enabled = True
                Me.mnuEditar.Enabled = True
            End If
        Else
            ' Es "Agregar" ya que solo esta la fecha
            If e.Button = System.Windows.Forms.MouseButtons.Right Then
                Me.mnuEvento.Show(CalendarView, New Point(e.X, e.Y))
                Me.mnuAgregar.Enabled = True
                Me.mnuEliminar.Enabled = False
                Me.mnuEditar.Enabled = False
            End If
        End If
    End Sub

    Private Sub mnuActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActualizar.Click
        objCalendario.pdmBuscarEventosDelDia(NotifyIcon)
    End Sub

    Private Sub mnuEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditar.Click
        ' Editar and Agregar run the same routine; the mode comes from oItem as set by the press
        ' that opened the menu, not from which item was clicked.
        pdmEditarEvento()
    End Sub

    Private Sub mnuAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAgregar.Click
        pdmEditarEvento()
    End Sub

    Private Sub mnuEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEliminar.Click
        Dim ofrmDialogo As New frmDialogo
        Dim oAppointment As DevComponents.Schedule.Model.Appointment = oItem.Appointment
        Try
            ' Holidays get ids from 9000000 up (cseCalendario); they are refused here before any
            ' confirmation, and the user is told to manage them from the holidays screen.
            If oAppointment.Id >= 9000000 Then
                ofrmDialogo.Mostrar("Torrotia - Información", "Atención..!", _
                    "No se pueden eliminar los eventos Feriados/Festivos.", _
                    "Los eventos Feriados/Festivos se deben administrar desde la pantalla de Feriados.", _
                    frmDialogo.Identificador.iAcceso)
                Exit Sub
            End If

            ' Only an OK answer goes on to delete; any other result leaves the event untouched.
            If ofrmDialogo.Mostrar("Torrotia - Espere..!", "Esta Seguro?", _
            "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", _
            frmDialogo.Identificador.iPregunta) = System.Windows.Forms.DialogResult.OK Then

                ' The appointment leaves the calendar view only when fcnEliminarEvento returns
                ' True, so a failed delete keeps view and table in step.
                If oAppointment IsNot Nothing AndAlso _
                   objCalendario.fcnEliminarEvento(oAppointment.Id, _
                                                   Me.NetBDAdaptador, _
                                                   tblTablasInternas.dsetCalendario.Tables("EVENTOSDELDIA_BSQ")) Then
                    Me.CalendarView.CalendarModel.Appointments.Remove(Me.oItem.Appointment)
                End If

            End If
        Catch ex As Exception
            ofrmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        Finally
            ' Finally also runs after the Exit Sub for holidays, so the dialog is disposed on
            ' every path.
            ofrmDialogo.Dispose()
        End Try
    End Sub

End Class
