' Queries case records (EXPEDIENTES) together with their state, process type, case type and owner
' descriptions and the connected user's access row, and fills the EXPEDIENTES_BSQ table of a typed
' dataset held by the instance. The two pdmColumnas routines only format grids: they hide key and
' audit columns and set display headers, one for case-formula rows and one for formula-per-group
' rows.
Option Strict Off
Option Explicit On

Public Class cseExpedientesFormulas
    Private strSQL As String
    Private NetBDStr As NetComponentes.NetBDStr
    ''' <summary>
    ''' Created once per instance, so every call to fcnCargarExpedientes on the same object returns
    ''' the same dataset.
    ''' </summary>
    Private dsetExpedientesFormulas As New dsExpedientesFormulas

    Public Function fcnCargarExpedientes(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As System.Data.DataSet
        NetBDStr = New NetComponentes.NetBDStr
        strSQL = Nothing

        strSQL = " SELECT EXPEDIENTES.ID_EXPEDIENTE,"
        strSQL &= " EXPEDIENTES.AUTOS,"
        strSQL &= " ESTADOSEXPEDIENTES.DESCRIPCION AS ESTADO,"
        strSQL &= " TIPOSPROCESOS.DESCRIPCION AS TIPOPROCESO,"
        strSQL &= " TIPOSEXPEDIENTES.DESCRIPCION AS TIPOEXPEDIENTE,"
        strSQL &= " ACCUSUARIOS.NOMBRE_APELLIDO, "
        strSQL &= " EXPEDIENTESACCESOS.ID_USUARIO ACCESO"
        strSQL &= " FROM EXPEDIENTES "
        strSQL &= " LEFT JOIN ESTADOSEXPEDIENTES ON ESTADOSEXPEDIENTES.ID_ESTADO = EXPEDIENTES.ID_ESTADO "
        strSQL &= " LEFT JOIN TIPOSPROCESOS ON TIPOSPROCESOS.ID_TIPOPROCESO = EXPEDIENTES.ID_TIPOPROCESO "
        strSQL &= " LEFT JOIN TIPOSEXPEDIENTES ON TIPOSEXPEDIENTES.ID_TIPOEXPEDIENTE = EXPEDIENTES.ID_TIPOEXPEDIENTE "
        strSQL &= " LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTES.ID_USUARIO "
        ' The user condition is in the ON clause rather than a WHERE, so every case is still
        ' returned, and ACCESO is null for cases where the connected user has no access row.
        strSQL &= " LEFT JOIN EXPEDIENTESACCESOS ON EXPEDIENTESACCESOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE AND EXPEDIENTESACCESOS.ID_USUARIO = " & tblTablasInternas.oIdUsuarioConectado

        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(strSQL, NetBDStr, dsetExpedientesFormulas.Tables("EXPEDIENTES_BSQ"))

        Return dsetExpedientesFormulas
    End Function

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            ' The grid must already hold each of these columns, because a missing name yields
            ' Nothing and setting a property on it throws.
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("OBSERVACIONES").Visible = False
            .Columns("ID_EXPEDIENTE").Visible = False

            .Columns("ID_EXPEDIENTEFORMULA").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("AUTOS").HeaderText = "Autos"
        End With
    End Sub

End Class

Public Class cseExpedientesFormulasAgregar
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("ID_GRUPOFORMULA").Visible = False
            .Columns("ID_FORMULA").Visible = False
            .Columns("VARIABLES").Visible = False
            .Columns("ID_FORMULAPORGRUPO").HeaderText = "ID"
            .Columns("GRUPOFORMULA").HeaderText = "Grupo"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("FORMULA").HeaderText = "Formula"
        End With
    End Sub
End Class
