Option Compare Text
Option Explicit On
Option Strict On
Public Class cseUsuariosPerfilesProcesos
    ''' <summary>
    ''' Passes each second-level control of the form to pdmColumnasNombres, so grids are found only
    ''' below that level.
    ''' </summary>
    Public Sub pdmDataGridColumnas(ByVal oForm As Form)
        Dim bolReturn As Boolean = False
        For Each control As Control In oForm.Controls
            For Each ctrl As Control In control.Controls
                pdmColumnasNombres(ctrl)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Recursively finds dgBase and dgProcesos, hides their id and audit columns and renames
    ''' headers. Columns are looked up by name, so each grid must already be bound.
    ''' </summary>
    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)

        For Each ctl As Control In co.Controls
            If TypeOf ctl Is DataGridView Then
                With CType(ctl, DataGridView)
                    Dim vNombre As String = .Name

                    If vNombre = "dgBase" Then
                        'Ocultar columnas
                        With .Columns
                            .Item("AUD_FEC_MODIF").Visible = False
                            .Item("ID_PERFIL").HeaderText = "ID"
                            .Item("DESCRIPCION").HeaderText = "Descripción"
                        End With
                    ElseIf vNombre = "dgProcesos" Then
                        'Ocultar columnas
                        With .Columns
                            .Item("ID_PERFIL").Visible = False
                            .Item("ID_REPERCOOR").Visible = False
                            .Item("ID_PROCESO").HeaderText = "ID"
                            .Item("PROCESO").HeaderText = "Proceso"
                        End With
                    End If
                End With
            Else
                pdmColumnasNombres(ctl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties the profile-process table and rebinds dgProcesos to it, leaving the grid empty but
    ''' bound.
    ''' </summary>
    Protected Friend Sub pdmColumnasLimpiar()
        frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPERPRO").Clear()
        frmUsuariosPerfilesProcesos.dgProcesos.DataSource = frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPERPRO")
    End Sub
End Class

Public Class cseUsuariosPerfilesProcesosAgregar

    ''' <summary>
    ''' Sets the headers of a grid that lists processes; it needs the ID_PROCESO and DESCRIPCION
    ''' columns.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)

        With oDataGridView
            .Columns("ID_PROCESO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Proceso"
        End With

    End Sub

End Class
