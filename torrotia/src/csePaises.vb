''' <summary>
''' Hides the audit and active-flag columns of a country grid and relabels its ID and description
''' headers.
''' </summary>
Public Class csePaises
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False

            .Columns("ID_PAIS").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub
End Class
