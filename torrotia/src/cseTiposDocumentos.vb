' Hides the ID_TIPODOCUMENTO and AUD_FEC_MODIF columns of the given DataGridView and relabels
' ABREVIATURA and DESCRIPCION. All four must exist, or the name lookup gives Nothing and the
' assignment throws.
Imports System
Imports SD = System.Drawing

Imports cc = NetComponentes
Imports Microsoft.VisualBasic.CompilerServices

Public Class cseTiposDocumentos

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)

        With oDataGridView

            .Columns("ID_TIPODOCUMENTO").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ABREVIATURA").HeaderText = "Abreviatura"
            .Columns("DESCRIPCION").HeaderText = "Descripción"

        End With

    End Sub

End Class
