''' <summary>
''' Loads the connected user's notes into the NOTAS_BSQ table of a typed dataset, binds the table to
''' a grid and shapes the grid's columns. The constructor points the adapter at the MySQL connection
''' string. pdmBuscarNotasxUsuario then opens the connection, queries, closes, updates the note
''' counter and panel title, and finally calls pdmColumnas.
''' </summary>
Public Class cseNotas
    Private NetBDAdaptador As New NetComponentes.NetBDAdaptador
    Private NetBDStr As New NetComponentes.NetBDStr
    Private strSQL As String

    Sub New()
        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MYSql
    End Sub
    ''' <summary>
    ''' Any failure closes the connection and rethrows a new Exception that carries only the
    ''' original message.
    ''' </summary>
    Protected Friend Sub pdmBuscarNotasxUsuario(ByVal odsNotas As dsNotas, ByVal odgNotas As NetComponentes.NetDataGridView)
        Try
            NetBDAdaptador.pdmConectar()
            NetBDStr = New NetComponentes.NetBDStr
            'selecciona las views de BD
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("ID_NOTA")
            NetBDStr.pdmBDSetValue("ID_USUARIO")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("MARCA")
            NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
            NetBDStr.pdmBDSetValue("AUD_FEC_ALTA")
            ' DSC holds the first 45 characters of the note, so a 60-character note shows only its
            ' first 45 in the grid.
            NetBDStr.pdmBDSetValue("SUBSTR(DESCRIPCION, 1,45) AS DSC")
            NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", oIdUsuarioConectado)
            'carga formularios con la tabla principal
            odsNotas.Tables("NOTAS_BSQ").Clear()
            'ver repetidos por el  join
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("NOTAS"), NetBDStr, odsNotas.Tables("NOTAS_BSQ"))
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            odgNotas.DataSource = odsNotas.Tables("NOTAS_BSQ")
            oTotalNotas = odsNotas.Tables("NOTAS_BSQ").Rows.Count
            ' With oTotalEventos at 3 and 7 rows loaded, the title reads "Agenda [ 3 ] / Notas [ 7
            ' ]".
            mdiPrincipal.ExPanel.TitleText = "Agenda [ " & oTotalEventos & " ]" & " / Notas [" & " " & oTotalNotas & " ]"
            ' Rows are selected only when some exist, since a current cell in the ID_NOTA column
            ' needs a first row.
            If odgNotas.RowCount > 0 Then
                odgNotas.Rows(0).Selected = True
                odgNotas.CurrentCell = odgNotas.Rows(0).Cells("ID_NOTA")
            End If
            'oculta nombres de columnas
            pdmColumnas(odgNotas)
        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            Throw New Exception(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Assumes the grid is bound to NOTAS_BSQ, because a missing column name makes these
    ''' assignments fail.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ID_USUARIO").Visible = False
            .Columns("DESCRIPCION").Visible = False
            .Columns("MARCA").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ID_NOTA").HeaderText = "ID"
            .Columns("AUD_FEC_ALTA").HeaderText = "Fecha/Hora"
            .Columns("DSC").HeaderText = "Nota"
        End With
    End Sub
End Class
