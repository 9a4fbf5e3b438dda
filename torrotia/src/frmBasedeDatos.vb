Option Compare Text

''' <summary>
''' "Configuración de Bases": edits the connection list frmLogin offers and writes it back as XML
''' to oArchivo. The grid shows id, alias, database and server (cseBasedeDatos.pdmColumnas); the
''' hidden user and password are edited in the boxes below it.
''' </summary>
Public Class frmBasedeDatos

    Friend oArchivo As String
    Private dsetBasedeDatos As New dsBasedeDatos
    Private objBasedeDatos As New cseBasedeDatos

    Private Sub frmBasedeDatos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Text = RS_FRM_BASEDEDATOS
            If IO.File.Exists(oArchivo) Then
                dsetBasedeDatos.ReadXml(oArchivo)
            End If

            bsBasedeDatos.DataSource = dsetBasedeDatos.Tables("basededatos_bsq")
            dgBase.DataSource = bsBasedeDatos
            ' pdmColumnas names the columns in capitals; the generated columns take the lower-case
            ' field names, and the column lookup is case-sensitive under Mono.
            For Each oColumna As DataGridViewColumn In dgBase.Columns
                oColumna.Name = oColumna.Name.ToUpper
            Next
            objBasedeDatos.pdmColumnas(dgBase)
            ' Mono never raises DefaultValuesNeeded, so a new row takes its engine from the column.
            dsetBasedeDatos.Tables("basededatos_bsq").Columns("motor").DefaultValue = "MySql"
            txtUsuario.DataBindings.Add("Text", bsBasedeDatos, "usuario", False, DataSourceUpdateMode.OnPropertyChanged)
            txtPassword.DataBindings.Add("Text", bsBasedeDatos, "password", False, DataSourceUpdateMode.OnPropertyChanged)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' id is the list's key; a new row takes the next number. The engine is always MySql.
    ''' </summary>
    Private Sub dgBase_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgBase.DefaultValuesNeeded
        Dim oId As Object = dsetBasedeDatos.Tables("basededatos_bsq").Compute("MAX(id)", "")
        e.Row.Cells("ID").Value = If(IsDBNull(oId), 1, CInt(oId) + 1)
        e.Row.Cells("MOTOR").Value = "MySql"
    End Sub

    ''' <summary>
    ''' Under Mono entering the new row adds two rows to the list and leaves the first one blank
    ''' (no alias); it is dropped here, so the typed connection is one row.
    ''' </summary>
    Private Sub dgBase_UserAddedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgBase.UserAddedRow
        For Each oFila As DataRow In dsetBasedeDatos.Tables("basededatos_bsq").Select("alias IS NULL")
            oFila.Delete()
        Next
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Me.Validate()
            bsBasedeDatos.EndEdit()
            dsetBasedeDatos.AcceptChanges()
            dsetBasedeDatos.WriteXml(oArchivo)
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
