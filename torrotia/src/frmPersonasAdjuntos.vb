' Lets the user add or edit one attachment row in the DATOSADJUNTOS table of frmPersonas' dataset.
' On load, the fields are filled from row when editing. On save, the input is checked, the
' description and paths are written back, and the oABM mode is stored in the row. Option Compare
' Text makes the "A" checks case-insensitive.
Option Compare Text

Public Class frmPersonasAdjuntos

    Private objParametros As New cseParametros
    Private objArchivos As New NetComponentes.NetManejodeArchivos

    Private Sub frmPersonasAdjuntos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If oInsertaFila Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
            Me.txtDescripcion.Text = Me.row("descripcion").ToString
            ' Mode "A" shows the full original path and leaves it editable. Other modes show only
            ' the stored path_archivo and lock the box.
            If Me.oABM = "A" Then
                Me.txtPathArchivo.oTextBox.Text = Me.row("path_archivo_original").ToString
            Else
                Me.txtPathArchivo.oTextBox.Text = Me.row("path_archivo").ToString
                Me.txtPathArchivo.Enabled = False
            End If
        End If
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If Me.oABM = "A" Then
                ' The file is checked for existence only in mode "A", because it is the only mode
                ' where the path can change.
                If objArchivos.fcnVerificarSiExisteArchivo(Me.txtPathArchivo.oTextBox.Text.Trim) = False Then
                    My.Forms.frmDialogo.Mostrar("Torrotia - Información", "Archivo", "Archivo incorrecto.", "El archivo que intenta abrir no es compatible con el Editar de texto de Torrotia. Es posible que no sea un archivo que pueda editarse o no exista.", frmDialogo.Identificador.iError)
                    Exit Sub
                End If
            End If
            If NetFunciones.fcnRequeridoYVacio(Me) Then Exit Sub
            If Me.oInsertaFila Then
                Me.row = My.Forms.frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOS").NewRow
                ' En mayúsculas, como frmPersonas nombra sus columnas (Mono las busca distinguiendo mayúsculas).
                Me.row("id_persona") = objParametros.fcnDevolverID(My.Forms.frmPersonas.dgBase, "ID_PERSONA")
                ' The random ID is drawn from 9000000 to 9999999, and nothing here checks it for
                ' uniqueness.
                Me.row("id_datoadjunto") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            End If
            Me.row("descripcion") = Me.txtDescripcion.Text.Trim
            If Me.txtPathArchivo.oTextBox.Text.Trim <> "" Then
                Me.row("path_archivo") = objArchivos.fcnNombreArchivo(Me.txtPathArchivo.oTextBox.Text.Trim)
                ' The full path goes to path_archivo_original only on insert or in mode "A".
                If Me.oInsertaFila OrElse Me.oABM = "A" Then Me.row("path_archivo_original") = Me.txtPathArchivo.oTextBox.Text.Trim
            Else
                Me.row("path_archivo") = DBNull.Value
                Me.row("path_archivo_original") = DBNull.Value
            End If
            Me.row("abm") = Me.oABM
            ' Only new rows are inserted, at position oIndice. An edited row is already in the
            ' table.
            If Me.oInsertaFila Then My.Forms.frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOS").Rows.InsertAt(Me.row, Me.oIndice)
            ' AcceptChanges marks every row unchanged, so the abm column is what records the
            ' pending action.
            My.Forms.frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOS").AcceptChanges()
            If Me.oInsertaFila Then Me.Close() Else Me.Close()
        Catch ex As Exception
            My.Forms.frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        End Try
    End Sub
End Class
