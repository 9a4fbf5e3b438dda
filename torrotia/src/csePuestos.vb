''' <summary>
''' Hides the active, audit and INSCRIPTO_AFIP columns of the positions grid and labels its ID and
''' description columns.
''' </summary>
Public Class csePuestos
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("ACTIVO").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("INSCRIPTO_AFIP").Visible = False
            .Columns("ID_PUESTO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub
End Class
