Option Compare Text

Imports NetComponentes

Public Class frmTareasEdicion
    Inherits frmVALVONIABase

    Dim objParametros As New cseParametros                          'Parámetros generales del programa
    Dim objExpedientesTareas As cseExpedientesTareas                'Administración de acciones correspondientes a las tareas del expediente
    Protected Friend odsForm As DataSet                             'DataSet que contiene las tablas relacionadas con el formulario

    Private Sub frmTareasEdicion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Cargamos los combos
        'Estados de las tareas
        Me.Text = "Tareas / "
        objExpedientesTareas = New cseExpedientesTareas
        ' The combos are filled before any SelectedValue is set, so the values set below can match
        ' an item.
        objParametros.pdmCargarCombo(Me.boxEstados, objExpedientesTareas.fcnCargarEstadosTareas(Me.NetBDAdaptador).Tables("ESTADOSTAREAS_BSQ"), "descripcion", "id_estadotarea")
        'Prioridades
        objParametros.pdmCargarCombo(Me.boxPrioridades, dsetParametros.Tables("PRIORIDADES"), "descripcion", "id_prioridad")

        If oInsertaFila = True Then
            Me.Text &= " ** Insertar registro ** "
            'Fechas
            Me.dateFechaInicio.Value = Now
            Me.dateFechaFin.Value = Now
            Me.dateFechaFin.MinDate = Me.dateFechaInicio.Value
            'Seleccionamos una prioridad normal
            Me.boxPrioridades.SelectedValue = 1
            'Como por defecto es una tarea pública le sacamos la tilde a privada
            Me.chekPrivada.Checked = False
        Else
            Me.Text &= " ** Editar registro ** "
            'En este caso estamos editando, cargamos los datos
            '------------------------------------------------

            Me.txtAsunto.Text = row("ASUNTO").ToString
            ' The start date is set first because its ValueChanged handler moves the end picker's
            ' MinDate. Assigning an end date earlier than that MinDate raises an exception.
            Me.dateFechaInicio.Value = row("FECHA_INICIO")
            Me.dateFechaFin.Value = row("FECHA_FIN")
            Me.boxPrioridades.SelectedValue = objParametros.fcnConvertirInt32(row("PRIORIDAD"))
            Me.txtDescripcion.Text = row("DESCRIPCION").ToString
            ' Setting the hours fires their ValueChanged handlers, which can recompute the
            ' percent.
            Me.numHorasAsignadas.Value = row("HORASASIGNADAS")
            Me.numHorasRealizadas.Value = CDec(row("HORASREALIZADAS"))
            Me.txtFacturacion.Text = row("FACTURACION").ToString
            ' The percent set after this line can reselect the status through its ValueChanged
            ' handler. The loaded status stays only if it fits the percent's range or the percent
            ' does not change.
            Me.boxEstados.SelectedValue = objParametros.fcnConvertirInt32(row("ID_ESTADOTAREA"))
            'Nos fijamos si se marca como privada
            Me.chekPrivada.Checked = If(row("PRIVADA").ToString = "S", True, False)
            'Cargamos el porcentaje realizado
            Me.numPorcentajeRealizado.Value = row("POR_REALIZADO")
        End If

        'Otros
        ''''''
        'Quitamos la solapa que muestra los registros porque no se requiere
        'ya que el formulario se abre como insertar/editar linea
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)

    End Sub

    ''' <summary>
    ''' The percent is recomputed only while assigned hours are above zero. At zero it keeps its
    ''' last value.
    ''' </summary>
    Private Sub numHorasRealizadas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numHorasRealizadas.ValueChanged
        If Me.numHorasAsignadas.Value > 0 Then
            Me.numPorcentajeRealizado.Value = objParametros.fcnCalcularPorcentajeTarea(Me.numHorasRealizadas.Value, Me.numHorasAsignadas.Value)
        End If
    End Sub

    Private Sub numHorasAsignadas_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numHorasAsignadas.ValueChanged
        If Me.numHorasAsignadas.Value > 0 Then
            Me.numPorcentajeRealizado.Value = objParametros.fcnCalcularPorcentajeTarea(Me.numHorasRealizadas.Value, Me.numHorasAsignadas.Value)
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Call pdmGuardar()
    End Sub

    ''' <summary>
    ''' Se inserta o se actualiza un registro de la tabla de tareas
    ''' </summary>
    ''' <remarks>El sistema inserta el registro en el dataset odsForm. El usuario debe 
    ''' confirmar los cambios desde el formulario de llamada (frmExpedientes)</remarks>
    Public Sub pdmGuardar()
        Try
            ' The check runs before the row is touched, so a failed check leaves the dataset
            ' unchanged.
            If objParametros.fcnRequeridoYVacio(Me) = True Then
                'Si hay campos requeridos y vacíos
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            If Me.oInsertaFila = True Then
                'Si la fila es nueva
                Me.row = Me.odsForm.Tables("EXPEDIENTESTAREAS").NewRow
                ' Opened from frmTareas (odsForm is its dsTareas) the case is the one chosen there.
                Me.row("ID_EXPEDIENTE") = objParametros.fcnDevolverID(If(TypeOf Me.odsForm Is dsTareas, frmTareas.dgBase, frmExpedientes.dgBase), "ID_EXPEDIENTE")    'ID del expediente
                ' The ID is drawn at random between 9000000 and 9999999.
                Me.row("ID_EXPEDIENTETAREA") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                Me.row("ID_USUARIO") = oIdUsuarioConectado
                Me.row("NOMBRE_APELLIDO") = oUsuarioConectado
            End If

            Me.row("ASUNTO") = Me.txtAsunto.Text.Trim
            ' Only the day is kept; the time of day is dropped.
            Me.row("FECHA_INICIO") = Format(Me.dateFechaInicio.Value, "dd/MM/yyyy")
            Me.row("FECHA_FIN") = Format(Me.dateFechaFin.Value, "dd/MM/yyyy")
            Me.row("PRIVADA") = If(Me.chekPrivada.Checked = True, "S", "N")
            Me.row("PRIORIDAD") = Me.boxPrioridades.SelectedValue
            Me.row("DESCRIPCION") = Me.txtDescripcion.Text
            Me.row("HORASASIGNADAS") = Me.numHorasAsignadas.Value
            Me.row("HORASREALIZADAS") = Me.numHorasRealizadas.Value
            Me.row("POR_REALIZADO") = Me.numPorcentajeRealizado.Value
            Me.row("FACTURACION") = Me.txtFacturacion.Text.Trim
            Me.row("ID_ESTADOTAREA") = Me.boxEstados.SelectedValue
            Me.row("ESTADOTAREA") = Me.boxEstados.Text
            Me.row("ABM") = Me.oABM

            If Me.oInsertaFila = True Then
                'Si la fila es nueva la insertamos
                Me.odsForm.Tables("EXPEDIENTESTAREAS").Rows.InsertAt(Me.row, Me.oIndice)
            End If

            ' AcceptChanges clears the row states, so the pending action is carried only by ABM.
            Me.odsForm.Tables("EXPEDIENTESTAREAS").AcceptChanges()


            If Me.oInsertaFila = True Then
                'Inserta
                Me.Close()
            Else
                'Modifica
                Me.Close()
            End If


        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A percent of 0 selects status 1, 1 to 99 selects 2, and 100 selects 3. Any other value
    ''' leaves the status unchanged.
    ''' </summary>
    Private Sub numPorcentajeRealizado_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPorcentajeRealizado.ValueChanged
        Dim porcentaje As Decimal = Me.numPorcentajeRealizado.Value
        If porcentaje = 0 Then
            Me.boxEstados.SelectedValue = 1
        ElseIf porcentaje >= 1 AndAlso porcentaje <= 99 Then
            Me.boxEstados.SelectedValue = 2
        ElseIf porcentaje = 100 Then
            Me.boxEstados.SelectedValue = 3
        End If

    End Sub

    Private Sub dateFechaInicio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateFechaInicio.ValueChanged
        ' If the start moves past the current end, raising MinDate pulls the end date forward to
        ' match.
        Me.dateFechaFin.MinDate = Me.dateFechaInicio.Value
    End Sub

    ''' <summary>
    ''' The designer sets StringConexion to Nothing, so the connection string must be assigned after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' La conexión de la BD se obtiene de global
        Me.NetBDAdaptador.StringConexion = oConexionString

    End Sub
End Class
