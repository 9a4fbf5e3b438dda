' Sets up the grid for TIPOSPRUEBAS rows and loads ID_TIPOPRUEBA, DESCRIPCION and ACTIVO of every
' TIPOSPRUEBAS row into a new dsTiposPruebas, rebuilding the builder and dataset fields on each
' call.
Imports System
Imports SD = System.Drawing

Imports System.Data
Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices


Public Class cseTiposPruebas

    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetTiposPruebas As dsTiposPruebas

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False

            .Columns("ID_TIPOPRUEBA").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"

        End With

    End Sub

    ''' <summary>
    ''' Without a Try block, any failure reaches the caller with its original exception. No
    ''' condition is set, so rows come back regardless of ACTIVO, which pdmColumnas only hides.
    ''' </summary>
    Public Function fcnCargarTiposPruebas(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet

        NetBDStr = New NetComponentes.NetBDStr
        dsetTiposPruebas = New dsTiposPruebas

        NetBDStr.fcnLimpiarListas()

        NetBDStr.pdmBDSetValue("ID_TIPOPRUEBA")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSPRUEBAS"), NetBDStr, dsetTiposPruebas.Tables("TIPOSPRUEBAS_BSQ"))

        Return dsetTiposPruebas

    End Function

End Class
