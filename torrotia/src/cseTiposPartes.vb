' Sets up the grid for TIPOSPARTES rows and loads ID_TIPOPARTE, DESCRIPCION and ACTIVO of every
' TIPOSPARTES row into a new dsTiposPartes, rebuilding the builder and dataset fields on each
' call.
Imports System
Imports SD = System.Drawing

Imports System.Data

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposPartes

    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetTiposPartes As dsTiposPartes

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False

            .Columns("ID_TIPOPARTE").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"

        End With

    End Sub

    ''' <summary>
    ''' With no Try block, errors from building or running the query reach the caller unchanged. No
    ''' condition is set, so rows come back whatever their ACTIVO value; pdmColumnas only hides that
    ''' column.
    ''' </summary>
    Public Function fcnCargarTiposPartes(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        NetBDStr = New NetComponentes.NetBDStr
        dsetTiposPartes = New dsTiposPartes

        NetBDStr.fcnLimpiarListas()

        NetBDStr.pdmBDSetValue("ID_TIPOPARTE")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSPARTES"), NetBDStr, dsetTiposPartes.Tables("TIPOSPARTES_BSQ"))

        Return dsetTiposPartes

    End Function

End Class
