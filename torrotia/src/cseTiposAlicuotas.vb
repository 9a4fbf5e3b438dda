' Hides AUD_FEC_MODIF and relabels ID_TIPOALICUOTA, DESCRIPCION and POR_ALICUOTA in the given
' DataGridView, which must contain all four columns.
Imports System
Imports SD = System.Drawing

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposAlicuotas

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ID_TIPOALICUOTA").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("POR_ALICUOTA").HeaderText = "Porcentaje"

        End With

    End Sub

End Class
