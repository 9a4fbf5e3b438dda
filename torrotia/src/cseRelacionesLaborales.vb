''' <summary>
''' Sets the labour relations grid layout and loads the relation list from RELACIONESLABORALES into
''' a new typed dataset.
''' </summary>
Public Class cseRelacionesLaborales

    Dim NetBDStr As NetComponentes.NetBDStr
    Dim dsetRelacionesLaborales As dsRelacionesLaborales

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False
            .Columns("ID_RELACIONLABORAL").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the professions loader. A fresh query builder selects the ID,
    ''' description and active flag into the RELACIONESLABORALES_BSQ table, and the dataset is
    ''' returned. No connect or close call is made here.
    ''' </summary>
    Public Function fcnRelacionesLaborales(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataSet
        NetBDStr = New NetComponentes.NetBDStr
        dsetRelacionesLaborales = New dsRelacionesLaborales

        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ID_RELACIONLABORAL")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetValue("ACTIVO")

        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("RELACIONESLABORALES"), NetBDStr, dsetRelacionesLaborales.Tables("RELACIONESLABORALES_BSQ"))
        Return dsetRelacionesLaborales
    End Function
End Class
