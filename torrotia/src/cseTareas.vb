''' <summary>
''' Lays out the two grids of the tasks form and resets their bound tables. The layout method needs
''' both grids already bound, and the reset method rebinds them to emptied tables.
''' </summary>
Public Class cseTareas

    ''' <summary>
    ''' Both grids must already contain every named column, because a missing name makes the
    ''' assignment throw.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal dgBase As System.Windows.Forms.DataGridView, ByVal dgTareas As System.Windows.Forms.DataGridView)

        With dgBase
            .Columns("SECCION").Visible = False
            .Columns("NUMERO").Visible = False
            .Columns("FICHERO").Visible = False
            .Columns("CARPETA").Visible = False
            .Columns("OBSERVACIONES").Visible = False
            .Columns("FECHA_INICIO").Visible = False
            .Columns("FECHA_FIN").Visible = False
            .Columns("OBSUBICACION").Visible = False
            .Columns("ID_TIPOPROCESO").Visible = False
            .Columns("ID_USUARIO").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ID_TIPOEXPEDIENTE").Visible = False
            .Columns("ID_ESTADO").Visible = False
            .Columns("ACCESO").Visible = False
            .Columns("SALDODEUDOR").Visible = False
            .Columns("ACTUACIONESAVENCER").Visible = False
            .Columns("NOTASNOPRIVADAS").Visible = False
            .Columns("NOTASPRIVADAS").Visible = False

            ' The case file list keeps the ID, autos, process, type, status and user columns
            ' visible with these headers.
            .Columns("ID_EXPEDIENTE").HeaderText = "ID"
            .Columns("AUTOS").HeaderText = "Autos"
            .Columns("TIPOPROCESO").HeaderText = "Proceso"
            .Columns("TIPOEXPEDIENTE").HeaderText = "Tipo"
            .Columns("ESTADO").HeaderText = "Estado"
            .Columns("NOMBRE_APELLIDO").HeaderText = "Usuario"

        End With

        ' For tasks, the IDs, description, billing, privacy, priority, hours and ABM marker are
        ' hidden.
        With dgTareas
            .Columns("ID_EXPEDIENTETAREA").Visible = False
            .Columns("ID_EXPEDIENTE").Visible = False
            .Columns("ID_USUARIO").Visible = False
            .Columns("ID_ESTADOTAREA").Visible = False
            .Columns("DESCRIPCION").Visible = False
            .Columns("FACTURACION").Visible = False
            .Columns("PRIVADA").Visible = False
            .Columns("PRIORIDAD").Visible = False
            .Columns("HORASASIGNADAS").Visible = False
            .Columns("HORASREALIZADAS").Visible = False
            .Columns("ABM").Visible = False

            ' Each task row keeps its subject, start and end dates, percent done, user and status
            ' visible.
            .Columns("ASUNTO").HeaderText = "Asunto"
            .Columns("FECHA_INICIO").HeaderText = "Fecha inicio"
            .Columns("FECHA_FIN").HeaderText = "Fecha fin"
            .Columns("POR_REALIZADO").HeaderText = "% Realizado"
            .Columns("NOMBRE_APELLIDO").HeaderText = "Usuario"
            .Columns("ESTADOTAREA").HeaderText = "Estado"

        End With


    End Sub

    ''' <summary>
    ''' Clears both tables of the tasks form's dataset and rebinds the grids to them. Unlike the
    ''' people form reset, column layout is not reapplied here.
    ''' </summary>
    Protected Friend Sub pdmColumnasLimpiar()
        Try
            frmTareas.dsFormTareas.Tables("EXPEDIENTES").Clear()
            frmTareas.dsFormTareas.Tables("EXPEDIENTESTAREAS").Clear()
            frmTareas.dgBase.DataSource = frmTareas.dsFormTareas.Tables("EXPEDIENTES")
            frmTareas.dgTareas.DataSource = frmTareas.dsFormTareas.Tables("EXPEDIENTESTAREAS")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

End Class
