' Option Compare Text makes string comparisons here case-insensitive. The form adds or edits one
' attachment row in the EXPEDIENTESADJUNTOS table of frmExpedientes' dataset. Load fills the
' fields from the inherited row when editing. Save validates, builds a new row when inserting,
' writes the fields, then closes. It relies on row, oInsertaFila, oABM and oIndice from the base
' form.
Option Compare Text

Public Class frmExpedientesAdjuntos
    Inherits frmVALVONIABase

    Private objParametros As New cseParametros
    Private objArchivos As New NetComponentes.NetManejodeArchivos

    Private Sub frmExpedientesAdjuntos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
            Me.txtDescripcion.Text = row.Item("descripcion").ToString
            ' Mode "A" shows the full original path; other modes show the stored path_archivo
            ' value.
            If oABM = "A" Then
                Me.txtPathArchivo.oTextBox.Text = row.Item("path_archivo_original").ToString
            Else
                Me.txtPathArchivo.oTextBox.Text = row.Item("path_archivo").ToString
            End If
            ' The file is locked while editing, so only the description can change.
            Me.txtPathArchivo.oTextBox.Enabled = False
        End If
        TabVALVONIA.TabPages.Remove(tabFicha2)

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If oABM = "A" Then
                ' The file's existence is checked only in mode "A".
                If Not objArchivos.fcnVerificarSiExisteArchivo(Me.txtPathArchivo.oTextBox.Text.Trim) = True Then
                    frmDialogo.Mostrar("Torrotia - Información", "Archivo", "Archivo incorrecto.", "El archivo que intenta abrir no es compatible con el Editar de texto de Torrotia. Es posible que no sea un archivo que pueda editarse o no exista.", frmDialogo.Identificador.iError)
                    Exit Sub
                End If
            End If

            If NetFunciones.fcnRequeridoYVacio(Me) = True Then Exit Sub

            If oInsertaFila = True Then
                row = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").NewRow
                row.Item("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                ' Inserted rows get a random ID from 9000000 to 9999999.
                row.Item("id_expedienteadjunto") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)

            End If
            row.Item("descripcion") = Me.txtDescripcion.Text.Trim
            If Not Me.txtPathArchivo.oTextBox.Text.Trim = "" Then
                row.Item("path_archivo") = objArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim)
                row.Item("path_archivo_original") = Me.txtPathArchivo.oTextBox.Text.Trim
            Else
                ' An empty path stores DBNull in both path columns.
                row.Item("path_archivo") = System.DBNull.Value
                row.Item("path_archivo_original") = System.DBNull.Value
            End If

            row.Item("abm") = oABM
            If oInsertaFila = True Then
                frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").Rows.InsertAt(row, oIndice)
            End If
            ' After AcceptChanges every row's RowState is Unchanged, so the "abm" column is what
            ' records the mode.
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOS").AcceptChanges()

            If oInsertaFila = True Then
                Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            ' On any exception the message is shown and the form stays open.
            frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        End Try
    End Sub
End Class
