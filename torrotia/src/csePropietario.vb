''' <summary>
''' Hides the audit, address, contact and tax columns of the owners grid and labels the remaining
''' ID, name and CUIT columns.
''' </summary>
Public Class csePropietario

    ''' <summary>
    ''' Every named column must be present in the grid's data source, because a missing name makes
    ''' the assignment throw; call this after binding.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("DIRECCION").Visible = False
            .Columns("ID_PROVINCIA").Visible = False
            .Columns("CIUDAD").Visible = False
            .Columns("LOCALIDAD").Visible = False
            .Columns("CODIGOPOSTAL").Visible = False
            .Columns("TELEFONO").Visible = False
            .Columns("MAIL").Visible = False
            .Columns("TIPOPERSONA").Visible = False
            .Columns("ID_TIPORESPONSABLE").Visible = False
            .Columns("INGRESOSBRUTOS").Visible = False
            .Columns("FECHA_INICIOACTIVIDADES").Visible = False
            .Columns("ID_PROPIETARIO").HeaderText = "ID"
            .Columns("NOMBRE").HeaderText = "Nombre"
            .Columns("CUIT").HeaderText = "Cuit"

        End With
    End Sub

End Class
