' A dialog for inserting or editing one attachment row in the FUENTESADJUNTOS table of frmFuentes'
' dataset. On load it fills the fields from the shared row according to oInsertaFila and oABM. On
' save it validates, fills or creates the row, updates the ABM cell of the current dgTextos row,
' commits the table and closes. Option Compare Text makes the oABM = "A" checks case-insensitive.
Option Compare Text

Public Class frmFuentesTextosAdjuntos
    Inherits frmVALVONIABase
    Dim objParametros As New cseParametros
    Dim objArchivos As New NetComponentes.NetManejodeArchivos

    Private Sub frmFuentesTextosAdjuntos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
            Me.txtDescripcion.Text = row.Item("descripcion").ToString
            ' In edit mode, "A" shows the full original path and leaves it editable; other modes
            ' show only the stored file name and lock the box.
            If Me.oABM = "A" Then
                Me.txtPathArchivo.oTextBox.Text = row.Item("path_archivo_original").ToString
            Else
                Me.txtPathArchivo.oTextBox.Text = row.Item("path_archivo").ToString
                Me.txtPathArchivo.Enabled = False
            End If
        End If
        ' tabFicha2 is removed on every load, so only the first tab is ever shown.
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If Me.oABM = "A" Then
                ' The existence check runs only when oABM is "A". On failure the row is left
                ' untouched and the form stays open.
                If objArchivos.fcnVerificarSiExisteArchivo(txtPathArchivo.oTextBox.Text.Trim) = False Then
                    frmDialogo.Mostrar("Torrotia - Información", "Archivo", "Archivo incorrecto.", "El archivo que intenta abrir no es compatible con el Editar de texto de Torrotia. Es posible que no sea un archivo que pueda editarse o no exista.", frmDialogo.Identificador.iError)
                    Exit Sub
                End If
            End If
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                Exit Sub
            End If
            If oInsertaFila Then
                row = frmFuentes.dsFormFuentes.Tables("FUENTESADJUNTOS").NewRow()
                ' A new row takes its id_fuentetexto from dgTextos through fcnDevolverID, and a
                ' random id_fuenteadjunto between 9000000 and 9999999.
                row.Item("id_fuentetexto") = objParametros.fcnDevolverID(frmFuentes.dgTextos, "id_fuentetexto")
                row.Item("id_fuenteadjunto") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            End If
            row.Item("descripcion") = Me.txtDescripcion.Text.Trim
            frmFuentes.dgTextos.CurrentRow.Cells("ABM").Value = objParametros.fcnDevolverLetraABM(frmFuentes.dgTextos.CurrentRow.Cells("ABM").Value.ToString)
            ' Only a new row or one in mode "A" takes the path; in other modes the box holds the
            ' stored name and both columns stay. path_archivo keeps only the name from
            ' fcnNombreArchivo, and path_archivo_original keeps the full path. An empty path
            ' stores DBNull in both.
            If oInsertaFila OrElse Me.oABM = "A" Then
                If txtPathArchivo.oTextBox.Text.Trim <> "" Then
                    row.Item("path_archivo") = objArchivos.fcnNombreArchivo(txtPathArchivo.oTextBox.Text.Trim)
                    row.Item("path_archivo_original") = txtPathArchivo.oTextBox.Text.Trim
                Else
                    row.Item("path_archivo") = DBNull.Value
                    row.Item("path_archivo_original") = DBNull.Value
                End If
            End If
            row.Item("abm") = oABM
            If oInsertaFila Then
                ' Only a new row needs inserting, at oIndice; an edited row already belongs to the
                ' table.
                frmFuentes.dsFormFuentes.Tables("FUENTESADJUNTOS").Rows.InsertAt(row, oIndice)
            End If
            ' AcceptChanges leaves every row unchanged, so the abm column written above is what
            ' records the edit.
            frmFuentes.dsFormFuentes.Tables("FUENTESADJUNTOS").AcceptChanges()
            Me.Close()
        Catch ex As Exception
            ' Any exception shows its message, and the form stays open with nothing committed.
            frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, torrotia.frmDialogo.Identificador.iError)
        End Try
    End Sub

End Class
