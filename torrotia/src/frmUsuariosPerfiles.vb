' Dialog for choosing a user's profile, which writes the choice into a row of the ACCPERMISOS
' table held in frmUsuarios' dataset. oInsertaFila picks insert or edit mode, and row, oIndice and
' oABM must be set before the form loads. On save, the row is filled, a new row is inserted at
' oIndice, and the table's changes are accepted.
Option Compare Text

Imports NetComponentes.NetFunciones

Public Class frmUsuariosPerfiles


    Dim objParametros As New cseParametros


#Region "Load, eventos del formulario"


    Private Sub frmUsuariosPerfiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The combo lists ACCPERFILES, showing descripcion and holding id_perfil as its value.
        objParametros.pdmCargarCombo(boxPerfiles, frmUsuarios.DsFormUsuarios.Tables("ACCPERFILES"), "descripcion", "id_perfil")

        If oInsertaFila Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
            ' In edit mode the profile already stored in the row is preselected.
            Me.boxPerfiles.SelectedValue = row.Item("id_perfil")
        End If

        ' tabFicha2 is removed on every load, so it never appears in this dialog.
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)

    End Sub
#End Region

#Region "Botones acción"
    Private Sub btnGuardar_Click( _
           ByVal sender As System.Object, _
           ByVal e As System.EventArgs) _
     Handles btnGuardar.Click

        Try

            'Chequeo de requeridos cargados-----------------------------------
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                ' Nothing is written to the row while a required control is empty.
                Exit Sub
            End If
            '-----------------------------------------------------------------
            'Verificamos si es inserción de fila nueva
            If oInsertaFila = True Then
                row = frmUsuarios.DsFormUsuarios.Tables("ACCPERMISOS").NewRow
                row.Item("id_usuario") = objParametros.fcnDevolverID(frmUsuarios.dgBase, "id_usuario")
                ' The new permission id comes from fcnNumeroAleatorio with bounds 9000000 and
                ' 9999999.
                row.Item("id_permiso") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            End If

            'Cargamos los campos a actualizar--------------------------------- 
            row.Item("id_perfil") = Me.boxPerfiles.SelectedValue
            ' descripcion takes the combo's displayed text, so it matches the chosen profile.
            row.Item("descripcion") = Me.boxPerfiles.Text
            row.Item("abm") = oABM
            'Verificamos si es inserción de fila nueva
            If oInsertaFila = True Then
                ' Only a new row is inserted, at position oIndice; an edited row already belongs
                ' to the table.
                frmUsuarios.DsFormUsuarios.Tables("ACCPERMISOS").Rows.InsertAt(row, oIndice)
            End If

            'Actualizamos el datatable
            frmUsuarios.DsFormUsuarios.Tables("ACCPERMISOS").AcceptChanges()

            'Cerramos el form-------------------------------------------------
            If oInsertaFila = True Then
                Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            ' On error a dialog reports it and the form stays open.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
#End Region

End Class
