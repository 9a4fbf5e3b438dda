''' <summary>
''' Takes the label descriptions typed into a grid and adds each as a new row to the "etiquetas"
''' table of frmExpedientes, linked to the expediente selected in that form's base grid. Loading
''' sets the title from oInsertaFila and hides the second tab; saving checks required fields,
''' inserts the rows, accepts changes and closes.
''' </summary>
Public Class frmExpedientesEtiquetas
    Dim objParametros As New cseParametros

    Private Sub frmExpedientesEtiquetas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
        End If

        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)

    End Sub


    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                Exit Sub
            End If

            ' The loop stops at Count - 2, so the final grid row is skipped; with three grid rows,
            ' only rows 0 and 1 are copied.
            For r As Integer = 0 To Me.dg.Rows.Count - 2
                Dim row As DataRow

                row = frmExpedientes.dsFormExpedientes.Tables("etiquetas").NewRow
                row("id_expedienteetiqueta") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                row("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                row("descripcion") = dg.Rows(r).Cells("descripcion").Value
                row("abm") = oABM
                ' Each row goes in at the same oIndice, so later grid rows end up ahead of earlier
                ' ones.
                frmExpedientes.dsFormExpedientes.Tables("etiquetas").Rows.InsertAt(row, oIndice)
            Next

            ' Marks the inserted rows Unchanged, clearing their Added state.
            frmExpedientes.dsFormExpedientes.Tables("etiquetas").AcceptChanges()

            Me.Close()
            Exit Sub
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
