' Sets up a formula grid's display by hiding the VARIABLES column and giving the ID_FORMULA,
' DESCRIPCION and FORMULA columns readable headers.
Option Explicit On
Option Strict On
Imports System

Public Class cseGruposFormulasAgregar

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("VARIABLES").Visible = False
            .Columns("ID_FORMULA").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("FORMULA").HeaderText = "Formula"

        End With
    End Sub
End Class
