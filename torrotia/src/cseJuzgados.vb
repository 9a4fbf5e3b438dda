Option Compare Text

Imports System.Windows.Forms
Imports NetComponentes

''' <summary>
''' Hides the audit and active-flag columns of a courts grid and relabels the ID and description
''' headers; every named column must exist in the grid.
''' </summary>
Public Class cseJuzgados

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False
            .Columns("ID_JUZGADO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

End Class
