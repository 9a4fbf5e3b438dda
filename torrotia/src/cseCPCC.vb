' Hides the audit timestamp column and sets Spanish headers on a grid that shows CPCC rows.
Imports System.Windows.Forms
Public Class csecpcc

  Protected Friend Overloads Sub pdmColumnas(ByVal oDataGridView As DataGridView)
    With oDataGridView
      .Columns("AUD_FEC_MODIF").Visible = False
      .Columns("ID_CPCC").HeaderText = "ID"
      .Columns("DESCRIPCION").HeaderText = "Descripción"
    End With
  End Sub

End Class
