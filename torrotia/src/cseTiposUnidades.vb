' Hides AUD_FEC_MODIF and relabels ID_TIPOUNIDAD, DESCRIPCION and VALOR in the given DataGridView,
' which must contain all four columns.
Imports System
Imports SD = System.Drawing

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposUnidades

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ID_TIPOUNIDAD").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("VALOR").HeaderText = "Valor"

        End With

    End Sub

End Class
