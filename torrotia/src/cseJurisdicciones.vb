Option Compare Text

Imports System.Windows.Forms
Imports NetComponentes

''' <summary>
''' Hides key, audit and active-flag columns of a jurisdictions grid and gives the rest Spanish
''' headers.
''' </summary>
Public Class cseJurisdicciones

    ''' <summary>
    ''' Each named column must exist in the bound grid, or setting its property fails.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ID_PROVINCIA").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False
            .Columns("ID_JURISDICCION").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("PROVINCIA").HeaderText = "Provincia"
        End With
    End Sub

End Class
