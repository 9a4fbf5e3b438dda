' Loads the GRUPOSPROCESOS list and the TIPOSPROCESOS rows joined with their group's description,
' each into a new dsTiposProcesos, and configures the grid for the joined rows. Both loaders
' recreate the NetBDStr and dataset fields on each call, so each returned dataset is separate. The
' alias DESCRIPCIONGRUPO set in the join query is the name pdmColumnas shows as Grupo.
Imports System
Imports SD = System.Drawing

Imports System.Data
Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposProcesos

    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetTiposProcesos As dsTiposProcesos

    ''' <summary>
    ''' Has no Try block, so failures reach the caller with their original exception, unlike
    ''' fcnCargarTiposProcesos.
    ''' </summary>
    Public Function fcnCargarGruposProcesos(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        NetBDStr = New NetComponentes.NetBDStr
        dsetTiposProcesos = New dsTiposProcesos

        NetBDStr.fcnLimpiarListas()

        NetBDStr.pdmBDSetValue("ID_GRUPOPROCESO")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")

        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("GRUPOSPROCESOS"), NetBDStr, dsetTiposProcesos.Tables("GRUPOSPROCESOS_BSQ"))

        Return dsetTiposProcesos

    End Function

    ''' <summary>
    ''' Every named column, AUD_FEC_MODIF included, must exist in the grid, or the lookup gives
    ''' Nothing and the assignment throws.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("ID_GRUPOPROCESO").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False

            .Columns("ID_TIPOPROCESO").HeaderText = "ID"
            .Columns("DESCRIPCIONGRUPO").HeaderText = "Grupo"
            .Columns("DESCRIPCION").HeaderText = "Descripción"

        End With

    End Sub

    Public Function fcnCargarTiposProcesos(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        Try

            NetBDStr = New NetComponentes.NetBDStr
            dsetTiposProcesos = New dsTiposProcesos

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("TIPOSPROCESOS.ID_GRUPOPROCESO")
            NetBDStr.pdmBDSetValue("TIPOSPROCESOS.ID_TIPOPROCESO")
            NetBDStr.pdmBDSetValue("TIPOSPROCESOS.DESCRIPCION")
            NetBDStr.pdmBDSetValue("TIPOSPROCESOS.ACTIVO")
            ' The alias keeps the group's DESCRIPCION apart from TIPOSPROCESOS.DESCRIPCION in the
            ' result.
            NetBDStr.pdmBDSetValue("GRUPOSPROCESOS.DESCRIPCION AS DESCRIPCIONGRUPO")

            ' GRUPOSPROCESOS is joined on ID_GRUPOPROCESO against TIPOSPROCESOS, the base table
            ' passed to fcnBDCrearSelectJoinSql.
            NetBDStr.pdmBDSetJoin("ID_GRUPOPROCESO")

            NetBDStr.pdmBDSetTablasJoin("GRUPOSPROCESOS")

            NetBDStr.pdmBDSetTablasOn("TIPOSPROCESOS")

            NetBDStr.pdmBDSetWhere("TIPOSPROCESOS.DESCRIPCION", "LIKE", "%%")

            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("TIPOSPROCESOS"), NetBDStr, dsetTiposProcesos.Tables("TIPOSPROCESOS_BSQ"))

            Return dsetTiposProcesos

        Catch oExcepcion As Exception

            ' The caller gets a plain Exception with only the message, without the original type
            ' or stack trace.
            Throw New Exception(oExcepcion.Message)

        End Try

    End Function

End Class
