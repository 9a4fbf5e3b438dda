' Formats grids that list files. pdmColumnas sets headers. pdmDevolverTipoArchivo, called with
' CellFormatting arguments, replaces the image column's value with an icon chosen by the extension
' of the row's PATH_ARCHIVO. Icons come through fcnImagenCache, which keeps each image by
' ImageList and index, so a cell that is formatted again does not take another image from the
' list. Option Compare Text makes the extension comparisons case-insensitive, so ".PDF" matches
' ".pdf".
Option Compare Text
Public Class cseArchivos

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("ID").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
            .Columns("FECHACREACION").HeaderText = "Fecha creación"
            .Columns("TAMANO").HeaderText = "Tamaño"
        End With
    End Sub

    Protected Friend Sub pdmDevolverTipoArchivo(ByVal odg As NetComponentes.NetDataGridView, ByVal oColumnaImagen As String, ByVal oImagenList As ImageList, _
                                          ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Try
            With odg
                'Cargo la imagen que corresponda a la extensión del archivo.
                If .Columns(e.ColumnIndex).Name = oColumnaImagen Then
                    ' A DBNull path passes this check. Its text is empty, so its extension is
                    ' empty too, and it falls through to the default icon at index 1.
                    If .Rows(e.RowIndex).Cells("PATH_ARCHIVO").Value IsNot Nothing Then
                        Dim oExtensionArchivo = System.IO.Path.GetExtension(.Rows(e.RowIndex).Cells("PATH_ARCHIVO").Value.ToString)

                        ' Extensions map to indexes 2 to 14. ".doc"/".docx" share 6 and
                        ' ".xls"/".xlsx" share 14. Only exact matches count, so ".jpg" gets the
                        ' default icon. Index 0 is never used here.
                        If oExtensionArchivo = ".zip" Then
                            e.Value = fcnImagenCache(oImagenList, 2)
                        ElseIf oExtensionArchivo = ".7z" Then
                            e.Value = fcnImagenCache(oImagenList, 3)
                        ElseIf oExtensionArchivo = ".bmp" Then
                            e.Value = fcnImagenCache(oImagenList, 4)
                        ElseIf oExtensionArchivo = ".dat" Then
                            e.Value = fcnImagenCache(oImagenList, 5)
                        ElseIf oExtensionArchivo = ".doc" Then
                            e.Value = fcnImagenCache(oImagenList, 6)
                        ElseIf oExtensionArchivo = ".docx" Then
                            e.Value = fcnImagenCache(oImagenList, 6)
                        ElseIf oExtensionArchivo = ".fla" Then
                            e.Value = fcnImagenCache(oImagenList, 7)
                        ElseIf oExtensionArchivo = ".gif" Then
                            e.Value = fcnImagenCache(oImagenList, 8)
                        ElseIf oExtensionArchivo = ".html" Then
                            e.Value = fcnImagenCache(oImagenList, 9)
                        ElseIf oExtensionArchivo = ".jpeg" Then
                            e.Value = fcnImagenCache(oImagenList, 10)
                        ElseIf oExtensionArchivo = ".pdf" Then
                            e.Value = fcnImagenCache(oImagenList, 11)
                        ElseIf oExtensionArchivo = ".rar" Then
                            e.Value = fcnImagenCache(oImagenList, 12)
                        ElseIf oExtensionArchivo = ".txt" Then
                            e.Value = fcnImagenCache(oImagenList, 13)
                        ElseIf oExtensionArchivo = ".xls" Then
                            e.Value = fcnImagenCache(oImagenList, 14)
                        ElseIf oExtensionArchivo = ".xlsx" Then
                            e.Value = fcnImagenCache(oImagenList, 14)
                        Else
                            ' Default icon for unknown extensions and for paths with no extension.
                            e.Value = fcnImagenCache(oImagenList, 1)
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Outer key is the ImageList instance and inner key the index. Nothing is ever removed, so an
    ''' image changed in the list after its first fetch is not seen again.
    ''' </summary>
    Private oImagenesCache As New System.Collections.Generic.Dictionary(Of ImageList, System.Collections.Generic.Dictionary(Of Integer, System.Drawing.Image))

    Private Function fcnImagenCache(ByVal oImagenList As ImageList, ByVal nIndice As Integer) As System.Drawing.Image
        Dim oPorIndice As System.Collections.Generic.Dictionary(Of Integer, System.Drawing.Image) = Nothing
        ' The inner dictionary is created on first use of each ImageList.
        If Not oImagenesCache.TryGetValue(oImagenList, oPorIndice) Then
            oPorIndice = New System.Collections.Generic.Dictionary(Of Integer, System.Drawing.Image)
            oImagenesCache(oImagenList) = oPorIndice
        End If
        Dim oImagen As System.Drawing.Image = Nothing
        If Not oPorIndice.TryGetValue(nIndice, oImagen) Then
            ' An index outside the list throws, and the caller's Catch turns that into a new
            ' Exception.
            oImagen = oImagenList.Images(nIndice)
            oPorIndice(nIndice) = oImagen
        End If
        Return oImagen
    End Function

End Class
