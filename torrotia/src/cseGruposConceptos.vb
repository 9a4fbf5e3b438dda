' Hides the AUD_FEC_MODIF column of a grid and gives ID_GRUPOCONCEPTO and DESCRIPCION display
' headers. All three columns must exist.
Option Compare Text

Public Class cseGruposConceptos

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ID_GRUPOCONCEPTO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

End Class
