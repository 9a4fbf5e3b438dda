' Hides the AUD_FEC_MODIF and ACTIVO columns of a grid and gives ID_FUERO and DESCRIPCION display
' headers. All four columns must exist.
Option Compare Text

Public Class cseFueros

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False

            .Columns("ID_FUERO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

End Class
