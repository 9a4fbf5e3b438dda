''' <summary>
''' Hides the replication, user, password and engine columns of a database connection grid and sets
''' the headers of four columns; each column named must exist.
''' </summary>
Public Class cseBasedeDatos

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("REPLBASE").Visible = False
            .Columns("USUARIO").Visible = False
            .Columns("PASSWORD").Visible = False
            .Columns("MOTOR").Visible = False

            .Columns("ID").HeaderText = "ID"
            .Columns("ALIAS").HeaderText = "Alias"
            .Columns("DATABASE").HeaderText = "Database"
            .Columns("SERVER").HeaderText = "Server"
        End With
    End Sub

End Class
