''' <summary>
''' Prepares a document templates grid for display. It hides the activity, description,
''' page-setting, code and both file columns, and gives the ID, name and template-type columns
''' Spanish headers. Columns are looked up by name, so the grid must already hold each of them when
''' this runs.
''' </summary>
Public Class cseDocumentosListarPlantillas
    '===============================================================================
    'Clase cseDocumentosListarPlantillas
    '===============================================================================


    Protected Friend Sub pdmColumnas(ByVal oDataGridView As System.Windows.Forms.DataGridView)
        With oDataGridView
            .Columns("ACTIVO").Visible = False
            .Columns("DESCRIPCION").Visible = False
            .Columns("PAGESETTING").Visible = False
            .Columns("CODIGOPLANTILLA").Visible = False
            .Columns("ARCHIVO").Visible = False
            .Columns("ARCHIVOBLOB").Visible = False

            .Columns("ID_PLANTILLA").HeaderText = "ID"
            .Columns("NOMBRE").HeaderText = "Nombre"
            .Columns("TIPOPLANTILLA").HeaderText = "Tipo plantilla"
        End With
    End Sub


End Class
