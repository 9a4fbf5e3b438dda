' Loads the active task states into a new typed dataset and shows any error in a dialog. The
' connection is opened before the query and closed on both the success and error paths.
Option Strict Off
Option Explicit On

Public Class cseExpedientesTareas
    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetEstadosTareas As dsEstadosTareas

    Public Function fcnCargarEstadosTareas(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As system.data.DataSet
        ' Records whether the connection was opened, so the Catch closes it only in that case. It
        ' is reset before closing, so a failure in pdmCerrar does not lead to a second close.
        Dim bConectado As Boolean = False
        Try
            NetBDStr = New NetComponentes.NetBDStr
            dsetEstadosTareas = New dsEstadosTareas

            'Conectar
            oNetBDAdaptador.pdmConectar()
            bConectado = True

            dsetEstadosTareas.Tables("ESTADOSTAREAS_BSQ").Clear()

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_ESTADOTAREA")
            NetBDStr.pdmBDSetValue("DESCRIPCION")
            NetBDStr.pdmBDSetValue("ACTIVO")

            NetBDStr.pdmBDSetWhere("ID_ESTADOTAREA", ">", 0)
            NetBDStr.pdmBDSetWhere("ACTIVO", "=", "S")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("ESTADOSTAREAS"), NetBDStr, dsetEstadosTareas.Tables("ESTADOSTAREAS_BSQ"))

            bConectado = False
            oNetBDAdaptador.BDAdaptador.pdmCerrar()
            Return dsetEstadosTareas
        Catch ex As Exception
            If bConectado Then oNetBDAdaptador.BDAdaptador.pdmCerrar()
            'Mostrar mensaje de Error
            frmDialogo.Mostrar("Error", "Error", ex)
            ' The caller still gets a dataset on failure, possibly with an empty table, so it must
            ' not assume rows were loaded.
            Return dsetEstadosTareas
        End Try
    End Function
End Class
