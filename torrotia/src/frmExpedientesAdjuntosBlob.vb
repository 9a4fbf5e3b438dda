Option Compare Text

''' <summary>
''' Dialog that adds or edits an attachment of the case stored in the database
''' (EXPEDIENTESADJUNTOSBLOB), as frmPersonasAdjuntosBlob does for a person. The file is read
''' into the row as hex text; the case's save writes it.
''' </summary>
Public Class frmExpedientesAdjuntosBlob

    Dim objArchivos As New NetComponentes.NetManejodeArchivos
    Dim objParametros As New cseParametros
    Dim objFunciones As New NetComponentes.NetFunciones

    '''''''''''''''''''''''''''''''''''
    'Tamanio de campo 
    Const oLongitudNombreArchivo As Integer = 45

    Private Sub frmExpedientesAdjuntosBlob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "

            txtDescripcion.Text = row.Item("descripcion").ToString
            txtArchivo.oTextBox.Text = row.Item("nombre").ToString
            ' On edit only the description and the follow-up flag change.
            txtArchivo.Enabled = False

            Me.chekMarSeleccionado.Checked = (row.Item("mar_seleccionado").ToString = "S")
        End If

        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim TamanioArchivo As Double

        Try
            If oInsertaFila = True Then
                'Verificar si existe el documento
                If objArchivos.fcnVerificarSiExisteArchivo(txtArchivo.oTextBox.Text.Trim) = False Then
                    frmDialogo.Mostrar("Error", "Error", "No se encuentra el archivo: " & txtArchivo.oTextBox.Text, "No se encuentra el archivo: " & txtArchivo.oTextBox.Text, frmDialogo.Identificador.iError)
                    Exit Sub
                End If

                'Verificar el tamanio de archivos que no supere los 10mb
                Const tamanioMaximo As Double = 10240
                TamanioArchivo = objArchivos.fcnDevolverTamanioArchivo(txtArchivo.oTextBox.Text.Trim)
                If TamanioArchivo > tamanioMaximo Then
                    frmDialogo.Mostrar("Torrotia - Información", "Archivo", "El archivo tiene " & Math.Round(TamanioArchivo / 1024, 2).ToString & " Mb. Supero lo permitido.", "El tamaño del archivo que se almacena en la base de datos no puede superar los 10 MB.", frmDialogo.Identificador.iError)
                    Exit Sub
                End If

                'Verificar longitud del nombre de archivo
                If objArchivos.fcnNombreArchivoSinExtension(txtArchivo.oTextBox.Text.Trim).Length > oLongitudNombreArchivo Then
                    frmDialogo.Mostrar("Información ", "Información ", "La longitud del nombre de archivo excede el máximo permitido.", "La longitud del nombre de archivo excede el máximo permitido de 45 caracteres.", frmDialogo.Identificador.iInformacion)
                    Exit Sub
                End If
            End If

            'Verifica campos requeridos y vacios 
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                Exit Sub
            End If

            If oInsertaFila = True Then
                row = frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").NewRow
                row.Item("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                row.Item("id_expedienteadjuntoblob") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                row.Item("archivoblob") = objFunciones.fcnBytesHex(objFunciones.fcnArchivoBytes(txtArchivo.oTextBox.Text.Trim))
                row.Item("pagesetting") = "A4|False|50038|20066|50038|20066|S"
                row.Item("tipo_archivo") = objArchivos.fcnExtensionArchivo(txtArchivo.oTextBox.Text.Trim)
                row.Item("tamano") = TamanioArchivo
                row.Item("nombre") = objArchivos.fcnNombreArchivoSinExtension(txtArchivo.oTextBox.Text.Trim)
            End If

            row.Item("descripcion") = txtDescripcion.Text.Trim
            row.Item("mar_seleccionado") = If(chekMarSeleccionado.Checked, "S", "N")

            row.Item("abm") = oABM
            If oInsertaFila = True Then
                frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").Rows.InsertAt(row, oIndice)
            End If
            ' The "abm" column carries the pending operation, so the row states are cleared.
            frmExpedientes.dsFormExpedientes.Tables("EXPEDIENTESADJUNTOSBLOB").AcceptChanges()

            Me.Close()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        End Try

    End Sub

End Class
