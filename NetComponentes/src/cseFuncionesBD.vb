' Fills a DotNetBar button's drop-down with one radio-style CheckBoxItem per "name|caption"
' string, using the part before "|" as the item name and the part after it as its text, and checks
' the first item. A Nothing list adds nothing; an entry without "|" throws and is rethrown.
Imports DevComponents.DotNetBar
Public Class cseFuncionesBD
    Protected Friend Sub pdmCargarCamposBusqueda(ByVal olstString As List(Of String), ByVal obtnPropiedades As ButtonX)
        Try
            If olstString IsNot Nothing Then
                Dim ToolStripMenuItem1(olstString.Count - 1) As CheckBoxItem
                For i As Integer = 0 To olstString.Count - 1
                    ToolStripMenuItem1(i) = New CheckBoxItem
                    ToolStripMenuItem1(i).Name = Split(olstString.Item(i), "|")(0)
                    ToolStripMenuItem1(i).Text = Split(olstString.Item(i), "|")(1)
                    ToolStripMenuItem1(i).CheckBoxStyle = eCheckBoxStyle.RadioButton
                    obtnPropiedades.SubItems.Add(ToolStripMenuItem1(i))
                    If i = 0 Then
                        ToolStripMenuItem1(i).Checked = True
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
End Class
