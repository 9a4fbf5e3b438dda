Option Compare Text

''' <summary>
''' Calendar of the events that frmCalendarioBuscar asks for (all of them, or a date range), with
''' the holidays added by cseCalendario. Events open in frmCalendarioEvento; frmCalendarioColores
''' explains the colours.
''' </summary>
Public Class frmCalendario

    Private objCalendario As New cseCalendario
    ''' <summary>
    ''' "S" loads every event; any other value loads those between oFechaInicio and oFechaFin
    ''' ("yyyy/MM/dd HH:mm:ss"). It starts as "S" because cseCalendario.fcnEliminarEvento reloads this
    ''' calendar even when the delete comes from mdiPrincipal and the calendar was never opened.
    ''' </summary>
    Protected Friend oTodos As String = "S"
    Protected Friend oFechaInicio As String
    Protected Friend oFechaFin As String
    ''' <summary>
    ''' The appointment under the last mouse press; Nothing when a free time slot was pressed.
    ''' </summary>
    Private oItem As DevComponents.DotNetBar.Schedule.AppointmentView

    Public Sub New()
        InitializeComponent()
        ' Set after InitializeComponent, which leaves StringConexion as Nothing.
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
    End Sub

    Private Sub frmCalendario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Calendario / "
        pdmMostrarBusqueda()
    End Sub

    ''' <summary>
    ''' Shows the search in oTodos/oFechaInicio/oFechaFin: at Load, and again from frmCalendarioBuscar
    ''' for each search made while this calendar is open in its tab.
    ''' </summary>
    Protected Friend Sub pdmMostrarBusqueda()
        pdmCargarEventos()
        ' A date range opens on its first day; all events open on today.
        If oTodos <> "S" Then
            CalendarView.DateSelectionStart = CDate(oFechaInicio)
            CalendarView.DateSelectionEnd = CDate(oFechaInicio).AddMinutes(CalendarView.TimeSlotDuration)
        End If
    End Sub

    ''' <summary>
    ''' Loads the events of oTodos/oFechaInicio/oFechaFin and the holidays into the view.
    ''' </summary>
    Protected Friend Sub pdmCargarEventos()
        Try
            objCalendario.pdmBuscarEventos(NetBDAdaptador, dsFormCalendario, CalendarView, oFechaInicio, oFechaFin, oTodos)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub CalendarView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView.MouseDown
        oItem = TryCast(sender, DevComponents.DotNetBar.Schedule.AppointmentView)
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            ' Add only on a free slot; Edit and Delete only on an appointment.
            mnuAgregar.Enabled = oItem Is Nothing
            mnuEditar.Enabled = oItem IsNot Nothing
            mnuEliminar.Enabled = oItem IsNot Nothing
            mnuEvento.Show(CalendarView, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub CalendarView_ItemDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CalendarView.ItemDoubleClick
        oItem = TryCast(sender, DevComponents.DotNetBar.Schedule.AppointmentView)
        pdmEditarEvento()
    End Sub

    ''' <summary>
    ''' Opens frmCalendarioEvento on the pressed appointment, or to add one over the selected slots;
    ''' on saving it reloads this calendar (oDesdeMDI = False).
    ''' </summary>
    Private Sub pdmEditarEvento()
        Try
            With frmCalendarioEvento
                If oItem IsNot Nothing Then
                    .oInsertaFila = False
                    .oABM = "M"
                    .oItemEvento = oItem.Appointment
                    .row = dsFormCalendario.Tables("EVENTOS").Select("ID_EVENTO = " & oItem.Appointment.Id).First
                Else
                    .oInsertaFila = True
                    .oABM = "A"
                    .dateFechaInicio.Value = CalendarView.DateSelectionStart.Value
                    .dateFechaFin.Value = CalendarView.DateSelectionEnd.Value
                End If
                .oDesdeMDI = False
                .Show()
            End With
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub mnuAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAgregar.Click
        pdmEditarEvento()
    End Sub

    Private Sub mnuEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditar.Click
        pdmEditarEvento()
    End Sub

    Private Sub mnuActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActualizar.Click
        pdmCargarEventos()
    End Sub

    ''' <summary>
    ''' Holidays (ids from 9000000 up) are refused; other events are deleted after confirmation, and
    ''' fcnEliminarEvento reloads this calendar.
    ''' </summary>
    Private Sub mnuEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEliminar.Click
        Try
            If oItem Is Nothing Then Exit Sub
            If CLng(oItem.Appointment.Id) >= 9000000 Then
                frmDialogo.Mostrar("Torrotia - Información", "Atención..!", _
                    "No se pueden eliminar los eventos Feriados/Festivos.", _
                    "Los eventos Feriados/Festivos se deben administrar desde la pantalla de Feriados.", _
                    frmDialogo.Identificador.iAcceso)
                Exit Sub
            End If

            If frmDialogo.Mostrar("Torrotia - Espere..!", "Esta Seguro?", _
                "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", _
                frmDialogo.Identificador.iPregunta) = System.Windows.Forms.DialogResult.OK Then
                objCalendario.fcnEliminarEvento(CLng(oItem.Appointment.Id), NetBDAdaptador, dsFormCalendario.Tables("EVENTOS"))
                oItem = Nothing
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        End Try
    End Sub

    Private Sub btnColores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColores.Click
        frmCalendarioColores.Show()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing removes this form's tab only while it is the selected tab.
    ''' </summary>
    Private Sub frmCalendario_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then
            Exit Sub
        End If

        If Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub
End Class
