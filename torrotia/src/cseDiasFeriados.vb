' Loads the holiday table into a typed dataset and supplies header texts for a grid bound to it.
Option Strict On
Option Explicit On

Public Class cseDiasFeriados

    Private NetBDStr As NetComponentes.NetBDStr
    Private dsetDiasFeriados As dsDiasFeriados

    ''' <summary>
    ''' Every named column must already exist in the grid, otherwise the assignment raises an
    ''' exception.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ID_DIAFERIADO").HeaderText = "ID"
            .Columns("FECHA").HeaderText = "Fecha"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

    ''' <summary>
    ''' Builds a SELECT over three columns of DIASFERIADOS and fills table DIASFERIADOS_BSQ. Each
    ''' call creates a new dataset and NetBDStr, so earlier results are not reused.
    ''' </summary>
    Public Function fcnCargarDiasFeriados(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet
        NetBDStr = New NetComponentes.NetBDStr
        dsetDiasFeriados = New dsDiasFeriados

        NetBDStr.fcnLimpiarListas()

        NetBDStr.pdmBDSetValue("ID_DIAFERIADO")
        NetBDStr.pdmBDSetValue("FECHA")
        NetBDStr.pdmBDSetValue("DESCRIPCION")

        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable( _
            NetBDStr.fcnBDCrearSelectSql("DIASFERIADOS"), _
            NetBDStr, _
            dsetDiasFeriados.Tables("DIASFERIADOS_BSQ") _
        )

        Return dsetDiasFeriados
    End Function

End Class
