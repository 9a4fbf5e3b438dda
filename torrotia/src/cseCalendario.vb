' Loads calendar events from the EVENTOS table, joined to ESTADOSEVENTOS for the state text and to
' ACCUSUARIOS for the user name. It adds every holiday as a synthetic row and turns each row into
' a locked appointment on a CalendarView. It also fills a search grid, loads one event for
' editing, lets only its creator delete an event inside a transaction, and polls the latest
' modification stamp to refresh a two-week window and the notification buttons. Each query
' rebuilds the shared NetBDStr field. Option Compare Text makes every string comparison here
' case-insensitive, so "s" passes the `= "S"` checks as well as "S".
Option Compare Text
Imports NetComponentes
Imports MySql.Data.MySqlClient

Public Class cseCalendario

    ''' <summary>
    ''' Query builder shared by all the query methods. Each one replaces it with a new instance and
    ''' clears its lists before adding columns, so nothing from an earlier query carries over.
    ''' </summary>
    Private NetBDStr As NetBDStr
    Private objParametros As New cseParametros
    Private objArchivos As New NetManejodeArchivos
    ''' <summary>
    ''' Set up in New and used only by the polling overload of pdmBuscarEventosDelDia. The other
    ''' methods take an adapter parameter of the same name, which hides this field inside them.
    ''' </summary>
    Private NetBDAdaptador As New NetComponentes.NetBDAdaptador
    ''' <summary>
    ''' Latest AUD_FEC_MODIF seen at the last completed reload, formatted to the second. It starts
    ''' as Nothing, which compares unequal to any formatted date, so the first poll always reloads.
    ''' </summary>
    Private oFechaHoraBase As String
    Sub New()
        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
    End Sub
    ''' <summary>
    ''' Appends 47 times that are whole multiples of the interval after midnight. The items are not
    ''' cleared, so a second call adds them again. With 30 the list runs 00:30, 01:00 … 23:30 (47 ×
    ''' 30 = 1410 min); midnight itself is never added. TimeValue drops the day, so larger steps
    ''' wrap: with 60 the list reaches 23:00 and then continues 00:00, 01:00 ….
    ''' </summary>
    Protected Friend Sub fcnHoraInicio(ByVal oIntervaloEnMinutos As Integer, ByVal oComboBox As NetComboBox)
        Dim DefaultDate As New Date
        For i As Integer = 1 To 47
            'Agregar items (párrafos) al Select
            oComboBox.Items.Add(Format(TimeValue(DateAdd("n", oIntervaloEnMinutos * i, DefaultDate)), "HH:mm"))
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the end-time list as 47 steps after the chosen start. TimeValue raises an error if
    ''' the start box text is not a valid time. Because the day is dropped, the list wraps past
    ''' midnight: a start of 09:00 with 30 runs 09:30 … 23:30, then 00:00 … 08:30.
    ''' </summary>
    Protected Friend Sub fcnHoraFin(ByVal oIntervaloEnMinutos As Integer, ByVal oComboBoxInicio As NetComboBox, ByVal oComboBox As NetComboBox)

        Dim DefaultDate As Date = TimeValue(oComboBoxInicio.Text)
        oComboBox.Items.Clear()
        ' The end box starts out showing the start time, even though the list itself begins one
        ' interval later.
        oComboBox.Text = oComboBoxInicio.Text

        For i As Integer = 1 To 47
            'Agregar items (párrafos) al Select
            oComboBox.Items.Add(Format(TimeValue(DateAdd("n", oIntervaloEnMinutos * i, DefaultDate)), "HH:mm"))

        Next
    End Sub
    ''' <summary>
    ''' Builds one locked appointment and adds it to the view's model. The loaders call it once for
    ''' each row, holidays included.
    ''' </summary>
    Protected Friend Sub pdmAgregarEvento(ByVal CalendarView As DevComponents.DotNetBar.Schedule.CalendarView, ByVal ID_Evento As Integer, _
                                               ByVal Subject As String, ByVal Description As String, ByVal Tooltip As String, ByVal DiaCompleto As String, _
                                               ByVal StartTime As Date, _
                                               ByVal EndTime As Date, ByVal id_dependencia As Integer)

        Dim appointment As New DevComponents.Schedule.Model.Appointment


        appointment.Id = ID_Evento
        appointment.Subject = Subject
        appointment.Description = Description

        appointment.Tooltip = Tooltip

        ' For a full-day event, EndTime is ignored and the end is set to exactly 24 hours after
        ' the start. For example, a 00:00 start ends at 00:00 the next day.
        If DiaCompleto = "S" Then
            appointment.StartTime = StartTime
            appointment.EndTime = appointment.StartTime.AddDays(1)

        Else
            appointment.StartTime = StartTime
            appointment.EndTime = EndTime
        End If
        ' The category colour follows the dependency: 0 default, 1 purple, 2 blue, 9 red. Any
        ' other value leaves CategoryColor as the Appointment sets it by default.
        Select Case id_dependencia
            Case 0
                appointment.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryDefault
            Case 1
                appointment.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryPurple
            Case 2
                appointment.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryBlue
            ' 9 is the value the loaders give to the synthetic holiday rows, so holidays show in
            ' red.
            Case 9
                appointment.CategoryColor = DevComponents.Schedule.Model.Appointment.CategoryRed
        End Select

        appointment.Locked = True
        CalendarView.CalendarModel.Appointments.Add(appointment)

    End Sub
    ''' <summary>
    ''' Reloads the calendar. It queries the events in range into EVENTOS, appends all holidays,
    ''' then rebuilds every appointment from the table. The connection is closed on both success and
    ''' failure. Failures are rethrown as a new Exception that carries only the message.
    ''' </summary>
    Protected Friend Sub pdmBuscarEventos(ByVal NetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsFormCalendario As DataSet, ByVal CalendarView As DevComponents.DotNetBar.Schedule.CalendarView, ByVal oFechaInicio As String, ByVal oFechaFin As String, ByVal oTodos As String)
        ' Holiday rows get IDs counting up from 9000000, one per holiday, so the third holiday
        ' gets 9000002.
        Dim oIDEvento As Long = 9000000
        Try

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("EVENTOS.ID_EVENTO")
            NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_INICIO")
            NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_FIN")
            NetBDStr.pdmBDSetValue("EVENTOS.EVENTO")
            NetBDStr.pdmBDSetValue("EVENTOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("EVENTOS.DIACOMPLETO")
            NetBDStr.pdmBDSetValue("EVENTOS.PRIVADO")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_ESTADO")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_USUARIO")
            NetBDStr.pdmBDSetValue("EVENTOS.IMPORTANCIA")
            NetBDStr.pdmBDSetValue("EVENTOS.PATH_ARCHIVO")
            NetBDStr.pdmBDSetValue("EVENTOS.AUD_FEC_MODIF")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_DEPENDENCIA")
            NetBDStr.pdmBDSetValue("HEX(EVENTOS.ARCHIVOBLOB) AS ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.PAGESETTINGBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.TIPO_ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.DESCRIPCIONBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.TAMANOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.NOMBREBLOB")

            NetBDStr.pdmBDSetValue("ESTADOSEVENTOS.DESCRIPCION AS ESTADO")

            NetBDStr.pdmBDSetValue("ACCUSUARIOS.NOMBRE_APELLIDO")

            ' The join columns, joined tables and On tables are added in matching positions:
            ' ID_ESTADO with ESTADOSEVENTOS on EVENTOS, then ID_USUARIO with ACCUSUARIOS on
            ' EVENTOS.
            NetBDStr.pdmBDSetJoin("ID_ESTADO")
            NetBDStr.pdmBDSetJoin("ID_USUARIO")
            NetBDStr.pdmBDSetTablasJoin("ESTADOSEVENTOS")
            NetBDStr.pdmBDSetTablasJoin("ACCUSUARIOS")
            NetBDStr.pdmBDSetTablasOn("EVENTOS")
            NetBDStr.pdmBDSetTablasOn("EVENTOS")

            ' When all events are asked for, wide fixed bounds replace the caller's strings.
            ' Otherwise an event is kept only if it starts at or after oFechaInicio and ends at or
            ' before oFechaFin, so an event that crosses either bound is left out.
            If oTodos = "S" Then
                NetBDStr.pdmBDSetWhere("FECHAHORA_INICIO", ">=", "1900/01/01 00:00:00")
                NetBDStr.pdmBDSetWhere("FECHAHORA_FIN", "<=", "2500/01/01 23:59:01")
            Else
                NetBDStr.pdmBDSetWhere("FECHAHORA_INICIO", ">=", oFechaInicio)
                NetBDStr.pdmBDSetWhere("FECHAHORA_FIN", "<=", oFechaFin)
            End If


            ' Clearing first makes the table hold only this query's rows plus the holidays added
            ' below.
            dsFormCalendario.Tables("EVENTOS").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EVENTOS"), NetBDStr, dsFormCalendario.Tables("EVENTOS"))

            'DIAS FERIADOS
            Dim oDiasFeriados As New cseDiasFeriados
            Dim drNew As DataRow
            ' Holidays are not filtered by the requested range; every row of DIASFERIADOS_BSQ is
            ' appended. The EVENTOS table must define ES_FERIADO, ESTADO and NOMBRE_APELLIDO,
            ' because they are written here by name.
            For Each drItem As DataRow In oDiasFeriados.fcnCargarDiasFeriados(NetBDAdaptador).Tables("DIASFERIADOS_BSQ").Rows

                drNew = dsFormCalendario.Tables("EVENTOS").NewRow
                drNew("ID_EVENTO") = oIDEvento
                ' Start and end both take the holiday date. DIACOMPLETO "S" then makes
                ' pdmAgregarEvento stretch the appointment to 24 hours.
                drNew("FECHAHORA_INICIO") = drItem("FECHA")
                drNew("FECHAHORA_FIN") = drItem("FECHA")
                drNew("ID_DEPENDENCIA") = 9
                drNew("EVENTO") = "FERIADO/FESTIVO"
                drNew("DESCRIPCION") = drItem("DESCRIPCION")
                drNew("DIACOMPLETO") = "S"
                drNew("PRIVADO") = "N"
                drNew("IMPORTANCIA") = 1
                drNew("ID_ESTADO") = 1
                ' Holiday rows are credited to the connected user, so their bracketed name on the
                ' calendar is that user's.
                drNew("ID_USUARIO") = tblTablasInternas.oIdUsuarioConectado
                drNew("AUD_FEC_MODIF") = Now()
                drNew("ESTADO") = "ACTIVO"
                drNew("NOMBRE_APELLIDO") = tblTablasInternas.oUsuarioConectado
                drNew("ES_FERIADO") = "S"

                dsFormCalendario.Tables("EVENTOS").Rows.Add(drNew)

                oIDEvento = oIDEvento + 1
            Next
            ' Sets every row's RowState to Unchanged, so the synthetic holiday rows do not appear
            ' as pending additions in the table.
            dsFormCalendario.Tables("EVENTOS").AcceptChanges()
            'FIN DIAS FERIADOS

            CalendarView.CalendarModel.Appointments.Clear()
            Dim Appointment As DevComponents.Schedule.Model.Appointment
            ' Each row becomes an appointment whose subject is "[NOMBRE_APELLIDO] EVENTO" and
            ' whose tooltip is EVENTO alone. CDate and CInt fail on a null date, ID or dependency,
            ' so every row must carry them.
            For Each drItem As DataRow In dsFormCalendario.Tables("EVENTOS").Rows
                Appointment = New DevComponents.Schedule.Model.Appointment
                pdmAgregarEvento(CalendarView, CInt(drItem("ID_EVENTO")), "[" & drItem("NOMBRE_APELLIDO").ToString & "] " & drItem("EVENTO").ToString, _
                                 drItem("DESCRIPCION").ToString, drItem("EVENTO").ToString, drItem("DIACOMPLETO").ToString, CDate(drItem("FECHAHORA_INICIO")), CDate(drItem("FECHAHORA_FIN")), CInt(drItem("ID_DEPENDENCIA")))
            Next
            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Grid version of the search. It runs the same join and date filter but adds no holidays, then
    ''' binds EVENTOS to frmBuscarEventos.dgBase and sets which columns show and what their headers
    ''' say.
    ''' </summary>
    Protected Friend Sub pdmBuscarEventos(ByVal NetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsFormCalendario As DataSet, ByVal oFechaInicio As String, ByVal oFechaFin As String, ByVal oTodos As String)
        Try

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("EVENTOS.ID_EVENTO")
            NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_INICIO")
            NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_FIN")
            NetBDStr.pdmBDSetValue("EVENTOS.EVENTO")
            NetBDStr.pdmBDSetValue("EVENTOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("EVENTOS.DIACOMPLETO")
            NetBDStr.pdmBDSetValue("EVENTOS.PRIVADO")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_ESTADO")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_USUARIO")
            NetBDStr.pdmBDSetValue("EVENTOS.IMPORTANCIA")
            NetBDStr.pdmBDSetValue("EVENTOS.PATH_ARCHIVO")
            NetBDStr.pdmBDSetValue("EVENTOS.AUD_FEC_MODIF")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_DEPENDENCIA")
            NetBDStr.pdmBDSetValue("EVENTOS.PAGESETTINGBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.TAMANOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.NOMBREBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.TIPO_ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("HEX(EVENTOS.ARCHIVOBLOB) AS ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("ESTADOSEVENTOS.DESCRIPCION AS ESTADO")
            NetBDStr.pdmBDSetValue("ACCUSUARIOS.NOMBRE_APELLIDO")

            NetBDStr.pdmBDSetJoin("ID_ESTADO")
            NetBDStr.pdmBDSetJoin("ID_USUARIO")
            NetBDStr.pdmBDSetTablasJoin("ESTADOSEVENTOS")
            NetBDStr.pdmBDSetTablasJoin("ACCUSUARIOS")
            NetBDStr.pdmBDSetTablasOn("EVENTOS")
            NetBDStr.pdmBDSetTablasOn("EVENTOS")

            If oTodos = "S" Then
                NetBDStr.pdmBDSetWhere("FECHAHORA_INICIO", ">=", "1900/01/01 00:00:00")
                NetBDStr.pdmBDSetWhere("FECHAHORA_FIN", "<=", "2500/01/01 23:59:01")
            Else
                NetBDStr.pdmBDSetWhere("FECHAHORA_INICIO", ">=", oFechaInicio)
                NetBDStr.pdmBDSetWhere("FECHAHORA_FIN", "<=", oFechaFin)
            End If


            dsFormCalendario.Tables("EVENTOS").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EVENTOS"), NetBDStr, dsFormCalendario.Tables("EVENTOS"))

            'ORGANIZACION DE LA TABLA
            frmBuscarEventos.dgBase.DataSource = dsFormCalendario.Tables("EVENTOS")
            ' Columns are looked up by name, so every name hidden here must exist in the EVENTOS
            ' table's schema. That includes ID_EXPEDIENTEPRUEBA, AUTOS, TIPOFECHA, ID_EXPEDIENTE
            ' and ES_FERIADO, which this query does not select.
            With frmBuscarEventos.dgBase
                .Columns("AUD_FEC_MODIF").Visible = False
                .Columns("ID_EVENTO").Visible = False
                .Columns("ID_ESTADO").Visible = False
                .Columns("ID_USUARIO").Visible = False
                .Columns("IMPORTANCIA").Visible = False
                .Columns("DESCRIPCION").Visible = False
                .Columns("ID_EXPEDIENTEPRUEBA").Visible = False
                .Columns("AUTOS").Visible = False
                .Columns("TIPOFECHA").Visible = False
                .Columns("ID_DEPENDENCIA").Visible = False
                .Columns("ID_EXPEDIENTE").Visible = False
                .Columns("PRIVADO").Visible = False
                .Columns("DIACOMPLETO").Visible = False
                .Columns("ES_FERIADO").Visible = False

                .Columns("PAGESETTINGBLOB").Visible = False
                .Columns("TAMANOBLOB").Visible = False
                .Columns("NOMBREBLOB").Visible = False
                .Columns("ARCHIVOBLOB").Visible = False
                .Columns("TIPO_ARCHIVOBLOB").Visible = False

                .Columns("FECHAHORA_INICIO").HeaderText = "Inicio"
                .Columns("FECHAHORA_FIN").HeaderText = "Fin"
                .Columns("EVENTO").HeaderText = "Evento"
                .Columns("PATH_ARCHIVO").HeaderText = "Archivo"

                .Columns("ESTADO").HeaderText = "Estado"
                .Columns("NOMBRE_APELLIDO").HeaderText = "Usuario"

            End With

            NetBDAdaptador.BDAdaptador.pdmCerrar()


        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Same flow as the calendar loader, but it always works on EVENTOSDELDIA_BSQ, has no "all
    ''' events" option, and rethrows the original exception object.
    ''' </summary>
    Protected Friend Sub pdmBuscarEventosDelDia(ByVal NetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsFormCalendario As DataSet, ByVal oTabla As String, ByVal CalendarView As DevComponents.DotNetBar.Schedule.CalendarView, ByVal oFechaInicio As String, ByVal oFechaFin As String)
        Dim oIDEvento As Long = 9000000
        Try

            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetBDStr
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("EVENTOS.ID_EVENTO")
            NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_INICIO")
            NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_FIN")
            NetBDStr.pdmBDSetValue("EVENTOS.EVENTO")
            NetBDStr.pdmBDSetValue("EVENTOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("EVENTOS.DIACOMPLETO")
            NetBDStr.pdmBDSetValue("EVENTOS.PRIVADO")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_ESTADO")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_USUARIO")
            NetBDStr.pdmBDSetValue("EVENTOS.IMPORTANCIA")
            NetBDStr.pdmBDSetValue("EVENTOS.PATH_ARCHIVO")
            NetBDStr.pdmBDSetValue("EVENTOS.AUD_FEC_MODIF")
            NetBDStr.pdmBDSetValue("EVENTOS.ID_DEPENDENCIA")
            NetBDStr.pdmBDSetValue("HEX(EVENTOS.ARCHIVOBLOB) AS ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.PAGESETTINGBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.TIPO_ARCHIVOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.DESCRIPCIONBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.TAMANOBLOB")
            NetBDStr.pdmBDSetValue("EVENTOS.NOMBREBLOB")

            NetBDStr.pdmBDSetValue("ESTADOSEVENTOS.DESCRIPCION AS ESTADO")

            NetBDStr.pdmBDSetValue("ACCUSUARIOS.NOMBRE_APELLIDO")

            NetBDStr.pdmBDSetJoin("ID_ESTADO")
            NetBDStr.pdmBDSetJoin("ID_USUARIO")
            NetBDStr.pdmBDSetTablasJoin("ESTADOSEVENTOS")
            NetBDStr.pdmBDSetTablasJoin("ACCUSUARIOS")
            NetBDStr.pdmBDSetTablasOn("EVENTOS")
            NetBDStr.pdmBDSetTablasOn("EVENTOS")

            NetBDStr.pdmBDSetWhere("FECHAHORA_INICIO", ">=", oFechaInicio)
            NetBDStr.pdmBDSetWhere("FECHAHORA_FIN", "<=", oFechaFin)

            dsFormCalendario.Tables("EVENTOSDELDIA_BSQ").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EVENTOS"), NetBDStr, dsFormCalendario.Tables("EVENTOSDELDIA_BSQ"))

            ' The count is taken before holidays are appended, so it covers real events only. With
            ' 3 events and 2 holidays, oTotalEventos is 3 while the calendar shows 5 appointments.
            tblTablasInternas.oTotalEventos = dsFormCalendario.Tables("EVENTOSDELDIA_BSQ").Rows.Count

            'DIAS FERIADOS
            Dim oDiasFeriados As New cseDiasFeriados
            Dim drNew As DataRow
            For Each drItem As DataRow In oDiasFeriados.fcnCargarDiasFeriados(NetBDAdaptador).Tables("DIASFERIADOS_BSQ").Rows
                drNew = dsFormCalendario.Tables("EVENTOSDELDIA_BSQ").NewRow
                drNew("ID_EVENTO") = oIDEvento
                drNew("FECHAHORA_INICIO") = drItem("FECHA")
                drNew("FECHAHORA_FIN") = drItem("FECHA")
                drNew("ID_DEPENDENCIA") = 9
                drNew("EVENTO") = "FERIADO/FESTIVO"
                drNew("DESCRIPCION") = drItem("DESCRIPCION")
                drNew("DIACOMPLETO") = "S"
                drNew("PRIVADO") = "N"
                drNew("IMPORTANCIA") = 1
                drNew("ID_ESTADO") = 1
                drNew("ID_USUARIO") = tblTablasInternas.oIdUsuarioConectado
                drNew("AUD_FEC_MODIF") = Now()
                drNew("ESTADO") = "ACTIVO"
                drNew("NOMBRE_APELLIDO") = tblTablasInternas.oUsuarioConectado
                drNew("ES_FERIADO") = "S"

                dsFormCalendario.Tables("EVENTOSDELDIA_BSQ").Rows.Add(drNew)

                oIDEvento = oIDEvento + 1
            Next
            dsFormCalendario.Tables("EVENTOSDELDIA_BSQ").AcceptChanges()
            'FIN DIAS FERIADOS

            CalendarView.CalendarModel.Appointments.Clear()
            Dim Appointment As DevComponents.Schedule.Model.Appointment
            For Each drItem As DataRow In dsFormCalendario.Tables("EVENTOSDELDIA_BSQ").Rows
                Appointment = New DevComponents.Schedule.Model.Appointment
                pdmAgregarEvento(CalendarView, CInt(drItem("ID_EVENTO")), "[" & drItem("NOMBRE_APELLIDO").ToString & "] " & drItem("EVENTO").ToString, _
                                 drItem("DESCRIPCION").ToString, drItem("EVENTO").ToString, drItem("DIACOMPLETO").ToString,
                                 CDate(drItem("FECHAHORA_INICIO")), CDate(drItem("FECHAHORA_FIN")), CInt(drItem("ID_DEPENDENCIA")))
            Next
            NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Loads one event's own columns without the joins, so ESTADO and NOMBRE_APELLIDO are not
    ''' filled. It replaces the whole contents of EVENTOS with this one row. Unlike the loaders, it
    ''' neither connects nor closes. Rows(0) throws if no event has the ID.
    ''' </summary>
    Protected Friend Function fcnCargarEventoParaEditar(ByVal oID_Evento As Integer, ByVal NetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsFormCalendario As DataSet) As DataRow

        NetBDStr = New NetBDStr
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("EVENTOS.ID_EVENTO")
        NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_INICIO")
        NetBDStr.pdmBDSetValue("EVENTOS.FECHAHORA_FIN")
        NetBDStr.pdmBDSetValue("EVENTOS.EVENTO")
        NetBDStr.pdmBDSetValue("EVENTOS.DESCRIPCION")
        NetBDStr.pdmBDSetValue("EVENTOS.DIACOMPLETO")
        NetBDStr.pdmBDSetValue("EVENTOS.PRIVADO")
        NetBDStr.pdmBDSetValue("EVENTOS.ID_ESTADO")
        NetBDStr.pdmBDSetValue("EVENTOS.IMPORTANCIA")
        NetBDStr.pdmBDSetValue("EVENTOS.PATH_ARCHIVO")
        NetBDStr.pdmBDSetValue("EVENTOS.ID_DEPENDENCIA")
        NetBDStr.pdmBDSetValue("EVENTOS.AUD_FEC_MODIF")

        NetBDStr.pdmBDSetWhere("ID_EVENTO", "=", oID_Evento)

        dsFormCalendario.Tables("EVENTOS").Clear()
        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("EVENTOS"), NetBDStr, dsFormCalendario.Tables("EVENTOS"))

        Return dsFormCalendario.Tables("EVENTOS").Rows(0)
    End Function
    ''' <summary>
    ''' Deletes an event and its attached file, then reloads the calendar. The creator check uses
    ''' the ID_USUARIO held in the given in-memory table, not a fresh read from the database.
    ''' </summary>
    Protected Friend Function fcnEliminarEvento(ByVal oID_Evento As Long, ByVal NetBDAdaptador As NetComponentes.NetBDAdaptador, ByVal dsFormCalendario As DataTable) As Boolean

        Dim drEvento As DataRow
        Dim eliminarArchivo As String
        ' Set once the delete is committed. From then on any failure, such as removing the file or
        ' reloading, is swallowed and the method returns True, because the row is already gone.
        Dim bConfirmado As Boolean = False

        Try
            NetBDAdaptador.pdmConectar()

            NetBDStr = New NetBDStr
            NetBDStr.fcnLimpiarListas()

            ' First throws if the ID is not in the table, and this happens before the transaction
            ' begins.
            drEvento = dsFormCalendario.Select("ID_EVENTO = " & oID_Evento).First

            NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

            ' Only the event's creator may delete it. This exception goes to the Catch below,
            ' which rolls back and rethrows the message.
            If CInt(drEvento("ID_USUARIO")) <> tblTablasInternas.oIdUsuarioConectado Then
                Throw New Exception("No puede eliminar el evento porque no es el creador.")
            End If

            NetBDStr.pdmBDSetWhere("ID_EVENTO", " = ", oID_Evento)

            NetBDAdaptador.BDAdaptador.fcnBDDelete(NetBDStr.fcnBDCrearDeleteSql("EVENTOS"), NetBDStr)

            NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            bConfirmado = True

            ' An empty PATH_ARCHIVO means there is no attached file. Otherwise the file is removed
            ' from disk once the row delete is committed.
            If drEvento("PATH_ARCHIVO").ToString <> "" Then
                ' The stored path is appended directly to VAR_PATH_DOCUMENTOS_EVENTOS with no
                ' separator added.
                eliminarArchivo = VAR_PATH_DOCUMENTOS_EVENTOS & drEvento("PATH_ARCHIVO").ToString
                objArchivos.fcnEliminarArchivo(eliminarArchivo)
            End If

            ' The reload uses frmCalendario's own dataset, view and range rather than the table
            ' passed in, so the calendar is redrawn over the range it was already showing.
            pdmBuscarEventos(NetBDAdaptador, frmCalendario.dsFormCalendario, frmCalendario.CalendarView, frmCalendario.oFechaInicio, frmCalendario.oFechaFin, frmCalendario.oTodos)

            ' Returns True on success. Every failure before the commit is rethrown as an Exception
            ' carrying only the message.
            Return True
        Catch ex As Exception
            If bConfirmado Then Return True
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            Throw New Exception(ex.Message)
        Finally
            ' Runs on every path, including the early Return True in the Catch, so the connection
            ' is always closed.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Function
    ''' <summary>
    ''' Returns the newest AUD_FEC_MODIF in EVENTOS, using its own MySqlConnection that the Using
    ''' block disposes. When the table is empty it returns Now(). An empty table therefore reports a
    ''' new time on each poll after the clock moves to a new second, and each such poll reloads.
    ''' </summary>
    Public Function fcnSQLUltimosEventos() As Date
        Try
            Using sqlcnx As New MySqlConnection(tblTablasInternas.oConexionString)
                Dim cmdSQL As MySqlCommand = sqlcnx.CreateCommand

                cmdSQL.CommandType = CommandType.Text

                sqlcnx.Open()
                cmdSQL.Connection = sqlcnx

                cmdSQL.CommandText = "SELECT MAX(AUD_FEC_MODIF) FROM EVENTOS"

                ' MAX over no rows gives DBNull, which CDate cannot convert, so the current time
                ' is returned instead.
                If cmdSQL.ExecuteScalar Is DBNull.Value Then Return Now()

                ' The scalar query runs a second time here, so a change made between the two runs
                ' is what gets returned.
                Return CDate(cmdSQL.ExecuteScalar)
            End Using

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Polling entry: reloads the two-week window, the title and the balloon only when the events
    ''' table shows a change; the notification buttons are refreshed on every call.
    ''' </summary>
    Protected Friend Sub pdmBuscarEventosDelDia(ByVal oNotifyIcon As NotifyIcon)
        ' Every error is swallowed. If the reload fails, the stamp is not stored, so the next poll
        ' tries again.
        Try
            Dim oFechaHoraActual As String = Format(fcnSQLUltimosEventos(), "yyyy-MM-dd HH:mm:ss")

            ' Both sides are formatted to the second. The reload is skipped only when the latest
            ' modification matches the one seen at the last completed reload.
            If oFechaHoraBase <> oFechaHoraActual Then
                ' The window runs from seven days back at 00:00:00 to seven days ahead at
                ' 23:59:59. An event must both start and end inside it.
                Dim dtFechaInicio As Date = DateAdd(DateInterval.Day, -7, Now())
                Dim dtFechaFin As Date = DateAdd(DateInterval.Day, 7, Now())
                'Buscar todos los eventos del dia


                pdmBuscarEventosDelDia(NetBDAdaptador, dsetCalendario, "EVENTOSDELDIA_BSQ", mdiPrincipal.CalendarView, Format(dtFechaInicio, "yyyy/MM/dd 00:00:00"), Format(dtFechaFin, "yyyy/MM/dd 23:59:59"))

                ' The balloon appears only when there are real events in the window. The panel
                ' title is updated either way. Holidays are not part of oTotalEventos.
                If oTotalEventos > 0 Then
                    subNotificarCambio(oNotifyIcon, "Agenda/Notas", "Eventos [ " & oTotalEventos & " ] / Notas [ " & oTotalNotas & " ]")
                    mdiPrincipal.ExPanel.TitleText = "Agenda [ " & oTotalEventos & " ] / Notas [ " & oTotalNotas & " ]"
                Else
                    mdiPrincipal.ExPanel.TitleText = "Agenda [ " & oTotalEventos & " ] / Notas [ " & oTotalNotas & " ]"
                End If

                ' Stored only after the reload succeeds, which is what lets later polls skip it
                ' until EVENTOS changes.
                oFechaHoraBase = oFechaHoraActual
            End If

            ' The three buttons are recalculated on every poll, whether or not a reload happened.
            If oActualizacionesPendientes = True Then
                mdiPrincipal.btnNotificacion_1.Enabled = True
            Else
                mdiPrincipal.btnNotificacion_1.Enabled = False
            End If

            If oTotalEventos > 0 Then
                mdiPrincipal.btnNotificacion_2.Enabled = True
            Else
                mdiPrincipal.btnNotificacion_2.Enabled = False
            End If
            ' The threshold is inclusive: 6 days without a backup leaves the button disabled, and
            ' 7 enables it.
            If oDiasSinHacerBackup >= 7 Then
                mdiPrincipal.btnNotificacion_3.Enabled = True
            Else
                mdiPrincipal.btnNotificacion_3.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Asks for a 5000 ms info balloon on the given tray icon.
    ''' </summary>
    Public Sub subNotificarCambio(ByVal oNotifyIcon As NotifyIcon, ByVal oTitulo As String, ByVal oDescripcion As String)
        With oNotifyIcon
            .ShowBalloonTip(5000, oTitulo, oDescripcion, ToolTipIcon.Info)
        End With
    End Sub
End Class
