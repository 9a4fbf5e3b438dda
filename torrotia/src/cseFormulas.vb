' Configures a formula grid: the audit date and VARIABLES columns are hidden and the ID,
' description and formula columns get display headers. All five columns must exist.
Option Compare Text

Public Class cseFormulas

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("VARIABLES").Visible = False

            .Columns("ID_FORMULA").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("FORMULA").HeaderText = "Formula"
        End With
    End Sub
End Class
