''' <summary>
''' Hides the audit and country ID columns of the provinces grid and gives readable headers to the
''' ID, country and description columns.
''' </summary>
Public Class cseProvincias
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ID_PAIS").Visible = False
            .Columns("ID_PROVINCIA").HeaderText = "ID"
            .Columns("PAIS").HeaderText = "Pais"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub
End Class
