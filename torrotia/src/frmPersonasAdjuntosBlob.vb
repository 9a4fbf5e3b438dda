' Drives a dialog that inserts or edits one attachment row in frmPersonas.dsFormPersonas table
' DATOSADJUNTOSBLOB, using the shared row, oInsertaFila, oABM and oIndice set before the form
' opens. Load fills the controls from row when editing. Save validates a new file, builds the row
' from the file on disk, then writes the editable fields and inserts or updates in the dataset.
' Text comparison makes string checks such as the "S" flag case-insensitive.
Option Compare Text

Public Class frmPersonasAdjuntosBlob

    ''' <summary>
    ''' File helpers used for existence, size, name and extension checks on the chosen path.
    ''' </summary>
    Dim objArchivos As New NetComponentes.NetManejodeArchivos
    Dim objParametros As New cseParametros
    Dim objFunciones As New NetComponentes.NetFunciones

    '''''''''''''''''''''''''''''''''''
    'Tamanio de campo 
    Const oLongitudNombreArchivo As Integer = 45

    ''' <summary>
    ''' In edit mode the file cannot be changed; only the description and the flag are editable.
    ''' </summary>
    Private Sub frmPersonasAdjuntosBlob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "

            txtDescripcion.Text = row.Item("descripcion").ToString
            txtArchivo.oTextBox.Text = row.Item("nombre").ToString
            txtArchivo.Enabled = False

            ' Under Option Compare Text, a stored "s" also checks the box.
            If row.Item("mar_seleccionado").ToString = "S" Then
                Me.chekMarSeleccionado.Checked = True
            Else
                Me.chekMarSeleccionado.Checked = False
            End If

        End If

        '''''''''''''''''''''''''''
        'Elimino tab de carga de archivo 
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    ''' <summary>
    ''' Insert-only checks run before the required-field check, so a bad file is reported first.
    ''' Each failed check shows a dialog and leaves the form open.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim TamanioArchivo As Double

        Try

            If oInsertaFila = True Then
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'Verificar si existe el documento principal 
                If objArchivos.fcnVerificarSiExisteArchivo(txtArchivo.oTextBox.Text.Trim) = False Then
                    frmDialogo.Mostrar("Error", "Error", "No se encuentra el archivo: " & txtArchivo.oTextBox.Text, "No se encuentra el archivo: " & txtArchivo.oTextBox.Text, frmDialogo.Identificador.iError)
                    Exit Sub
                End If

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'Verificar el tamanio de archivos que no supere los 10mb
                Const tamanioMaximo As Double = 10240
                ' The size is read again before building the row, so a file changed between the
                ' two reads keeps its newer size.
                TamanioArchivo = objArchivos.fcnDevolverTamanioArchivo(txtArchivo.oTextBox.Text.Trim)
                ' The limit is compared against the raw value from fcnDevolverTamanioArchivo, and
                ' the message divides by 1024. For example, 10240 is shown as "10 Mb".
                If TamanioArchivo > tamanioMaximo Then
                    frmDialogo.Mostrar("Torrotia - Información", "Archivo", "El archivo tiene " & Math.Round(TamanioArchivo / 1024, 2).ToString & " Mb. Supero lo permitido.", "El tamaño del archivo que se almacena en la base de datos no puede superar los 10 MB.", frmDialogo.Identificador.iError)
                    Exit Sub
                End If

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'Verificar longitud del nombre de archivo
                If objArchivos.fcnNombreArchivoSinExtension(txtArchivo.oTextBox.Text.Trim).Length > oLongitudNombreArchivo Then
                    ' The limit applies to the name without its extension. For example, a
                    ' 45-character name plus ".pdf" passes.
                    frmDialogo.Mostrar("Información ", "Información ", "La longitud del nombre de archivo excede el máximo permitido.", "La longitud del nombre de archivo excede el máximo permitido de 45 caracteres.", frmDialogo.Identificador.iInformacion)
                    Exit Sub
                End If
            End If

            '''''''''''''''''''''''''''''
            'Verifica campos requeridpos y vacios 
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                ' fcnRequeridoYVacio receives the whole form and is expected to report the missing
                ' fields itself.
                Exit Sub
            End If

            If oInsertaFila = True Then
                TamanioArchivo = objArchivos.fcnDevolverTamanioArchivo(txtArchivo.oTextBox.Text.Trim)
                ' NewRow gives a detached row with the table's columns. In edit mode, row is the
                ' existing row and is changed in place.
                row = frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").NewRow
                ' En mayúsculas, como frmPersonas nombra sus columnas (Mono las busca distinguiendo mayúsculas).
                row.Item("id_persona") = objParametros.fcnDevolverID(frmPersonas.dgBase, "ID_PERSONA")
                row.Item("id_datoadjuntoblob") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                ' The file content is stored as hex text built from its bytes, not as raw bytes.
                row.Item("archivoblob") = objFunciones.fcnBytesHex(objFunciones.fcnArchivoBytes(txtArchivo.oTextBox.Text.Trim))

                row.Item("mar_seleccionado") = If(NetFunciones.fcnDevolverCheck(chekMarSeleccionado) = True, "S", "N")
                ' Every new row gets this same fixed page-setting string.
                row.Item("pagesetting") = "A4|False|50038|20066|50038|20066|S"
                row.Item("tipo_archivo") = objArchivos.fcnExtensionArchivo(txtArchivo.oTextBox.Text.Trim)
                row.Item("tamano") = TamanioArchivo
                row.Item("nombre") = objArchivos.fcnNombreArchivoSinExtension(txtArchivo.oTextBox.Text.Trim)
            End If

            row.Item("descripcion") = txtDescripcion.Text.Trim

            ' This runs in both modes, so the checkbox decides the final flag and overrides the
            ' value set above.
            If chekMarSeleccionado.Checked = True Then
                row.Item("mar_seleccionado") = "S"
            Else
                row.Item("mar_seleccionado") = "N"
            End If

            ' abm records the pending operation on the row itself.
            row.Item("abm") = oABM
            If oInsertaFila = True Then
                ' Only new rows are added, at position oIndice; edited rows are already in the
                ' table.
                frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Rows.InsertAt(row, oIndice)
            End If
            ' AcceptChanges marks every row unchanged, so the DataTable's RowState no longer shows
            ' the edit; only the abm column carries it.
            frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").AcceptChanges()


            '''''''''''''''''''''''''''''''''
            'Salir del formulario
            If oInsertaFila = True Then
                Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            ' Any error is shown and the form stays open, and changes already written to row are
            ' kept.
            frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        End Try
        
    End Sub

End Class
