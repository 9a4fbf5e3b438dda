' Sets up the current account grid and loads the list of persons with their names for selection.
Imports NetComponentes.NetBDAdaptador
Imports NetComponentes
Public Class cseCtasCtes

 Private NetBDStr As NetBDStr
 Private dsetCtasCtes As dsCtasCtes

 Protected Friend Overloads Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ID_PERSONA").Visible = False
            .Columns("POR_ADICIONAL").Visible = False
            .Columns("ACTIVO").Visible = False

            .Columns("ID_CUENTACORRIENTE").HeaderText = "ID"
            .Columns("NOMBRE").HeaderText = "Nombre"
            .Columns("IMP_LIMITE").HeaderText = "Imp. Limite"

        End With
    End Sub

 ''' <summary>
 ''' Joins PERSONAS with DATOSPERSONALES on ID_PERSONA and fills PERSONAS_BSQ after clearing it. The
 ''' LIKE '%%' condition matches every non-null name, so every person with a name is returned.
 ''' Errors are rethrown with their message only.
 ''' </summary>
 Public Function fcnCargarPersonas(oNetBDAdaptador As NetBDAdaptador) As DataSet
        NetBDStr = New NetBDStr
        dsetCtasCtes = New dsCtasCtes()
        Try
            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            NetBDStr.pdmBDSetWhere("DATOSPERSONALES.NOMBRE", "LIKE", "%%")
            NetBDStr.pdmBDSetJoin("ID_PERSONA")
            NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            NetBDStr.pdmBDSetTablasOn("PERSONAS")
            dsetCtasCtes.Tables("PERSONAS_BSQ").Clear()
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), NetBDStr, dsetCtasCtes.Tables("PERSONAS_BSQ"))
            Return dsetCtasCtes
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

End Class
