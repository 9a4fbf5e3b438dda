' Sets up grids for form-template editing: pdmColumnas hides a template grid's internal columns
' and gives the rest display headers, and pdmColumnasLimpiar empties and rebinds a grid on another
' form.
Option Compare Text

Public Class cseFormulariosEdicion

    ''' <summary>
    ''' Every column named here must already exist in the grid, so call this after its DataSource is
    ''' set.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView

            .Columns("ACTIVO").Visible = False
            .Columns("DESCRIPCION").Visible = False

            .Columns("ARCHIVO_IMAGEN").Visible = False
            .Columns("ARCHIVO_REPORTE").Visible = False
            .Columns("CODIGOPLANTILLA").Visible = False

            .Columns("ID_PLANTILLAFORMULARIO").HeaderText = "ID"
            .Columns("NOMBRE").HeaderText = "Nombre"
            .Columns("TIPOPLANTILLA").HeaderText = "Tipo plantilla"
        End With
    End Sub

    Protected Friend Sub pdmColumnasLimpiar()
        ' Empties EXPEDIENTES on the default frmFormulariosEdicionGuardar instance, then binds
        ' dgBase to that same table.
        frmFormulariosEdicionGuardar.dsFormExpedientes.Tables("EXPEDIENTES").Clear()
        CType(frmFormulariosEdicionGuardar.dgBase, DataGridView).DataSource = frmFormulariosEdicionGuardar.dsFormExpedientes.Tables("EXPEDIENTES")

    End Sub
End Class
