''' <summary>
''' Sets the professions grid layout and loads the professions list into a new typed dataset through
''' the shared database adapter.
''' </summary>
Public Class cseProfesiones

    Dim NetBDStr As NetComponentes.NetBDStr
    Dim dsetProfesiones As dsProfesiones

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False
            .Columns("ID_PROFESION").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

    ''' <summary>
    ''' Each call builds a fresh query builder and dataset, selects the three listed columns from
    ''' PROFESIONES into the PROFESIONES_BSQ table, and returns the whole dataset. No connect or
    ''' close call is made here.
    ''' </summary>
    Public Function fcnCargarProfesiones(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet
        NetBDStr = New NetComponentes.NetBDStr
        dsetProfesiones = New dsProfesiones

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_PROFESION")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")
        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("PROFESIONES"), NetBDStr, dsetProfesiones.Tables("PROFESIONES_BSQ"))
        Return dsetProfesiones
    End Function

End Class
