''' <summary>
''' Lets the user pick a user for an expediente's access list and writes that choice into the
''' "accesos" table of frmExpedientes' dataset. When oInsertaFila is set, a new row is built and
''' inserted at oIndice; otherwise the existing row is edited.
''' </summary>
Public Class frmExpedientesAccesos

    Private objParametros As New cseParametros
    Private objUsuarios As New cseUsuarios

    Private Sub frmExpedientesAccesos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo shows nombre_apellido but its value is id_usuario, so SelectedValue is the
        ' user id.
        Call objParametros.pdmCargarCombo(Me.boxUsuarios, objUsuarios.fcnUsuarios(frmExpedientes.NetBDAdaptador).Tables("accusuarios_bsq"), "nombre_apellido", "id_usuario")
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
            ' In edit mode, row must already be set before the form loads.
            Me.boxUsuarios.SelectedValue = row.Item("id_usuario")
        End If
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If NetFunciones.fcnRequeridoYVacio(Me) Then Exit Sub
            If oInsertaFila = True Then
                Me.row = frmExpedientes.dsFormExpedientes.Tables("accesos").NewRow()
                ' The new row takes id_expediente from the current record in dgBase.
                row.Item("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
            End If
            row.Item("id_usuario") = Me.boxUsuarios.SelectedValue
            row.Item("nombre_apellido") = Me.boxUsuarios.Text
            row.Item("abm") = Me.oABM
            If oInsertaFila = True Then frmExpedientes.dsFormExpedientes.Tables("accesos").Rows.InsertAt(row, Me.oIndice)
            ' Rows are marked unchanged, so no Added or Modified state remains.
            frmExpedientes.dsFormExpedientes.Tables("accesos").AcceptChanges()
            If Me.oInsertaFila = True Then
                Close()
            Else
                Close()
            End If
        Catch ex As Exception
            ' On error the form stays open.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
