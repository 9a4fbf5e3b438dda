' Sets up a grid of form templates by hiding its internal columns, including AUD_FEC_MODIF and
' ACTUALIZAR, which cseFormulariosEdicion leaves visible, and giving ID, NOMBRE and TIPOPLANTILLA
' display headers. Every named column must exist, so it runs after the grid is bound.
Option Compare Text

Public Class cseFormulariosPlantillas

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ACTIVO").Visible = False
            .Columns("DESCRIPCION").Visible = False

            .Columns("ARCHIVO_IMAGEN").Visible = False
            .Columns("ARCHIVO_REPORTE").Visible = False
            .Columns("CODIGOPLANTILLA").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTUALIZAR").Visible = False

            .Columns("ID_PLANTILLAFORMULARIO").HeaderText = "ID"
            .Columns("NOMBRE").HeaderText = "Nombre"
            .Columns("TIPOPLANTILLA").HeaderText = "Tipo plantilla"
        End With
    End Sub

End Class
