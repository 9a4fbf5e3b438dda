' Searches the texts and attachments of a set of sources in MySQL and shows them in two grids and
' a source tree. pdmBuscarTextos clears the dataset tables, runs a text query and an attachment
' query that share one search parameter, binds the grids, then rebuilds the tree so that nodes
' with loaded texts are marked. fcnBuscarHijos builds the comma list of a source and its
' descendants in the form the search parses, and pdmTitulos highlights field labels in a rich text
' box.
Option Compare Text

Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient
Imports NetComponentes

Public Class cseFuentesBusquedas

    Private strSQL As String
    Private objFuentes As New cseFuentes

#Region " Metodos privados de la clase "

    ''' <summary>
    ''' Rows whose ID_SUBFUENTEDE is 1 become top-level nodes, with their key and Tag set from
    ''' ID_FUENTE. pdmCargarNodo reads the Tag back as the parent ID.
    ''' </summary>
    Protected Friend Sub pdmCargarTreeView(ByVal otvFuentes As TreeView, _
                                        ByVal odsFuentes As dsFuentes)

        Try
            otvFuentes.BeginUpdate()
            otvFuentes.Nodes.Clear()
            otvFuentes.CollapseAll()

            ' The filter is "ID_SUBFUENTEDE = 1", so a row with ID_FUENTE 1 is never shown itself.
            ' All rows share the same sort value.
            Dim dvResultados As New DataView(odsFuentes.Tables("FUENTES"), _
                                    "ID_SUBFUENTEDE = " & 1, _
                                    "ID_SUBFUENTEDE", _
                                    DataViewRowState.CurrentRows)

            Dim NodoPrincipal As TreeNode
            Dim rowFuentes As DataRowView

            For Each rowFuentes In dvResultados
                NodoPrincipal = otvFuentes.Nodes.Add(rowFuentes("ID_FUENTE").ToString, rowFuentes("DESCRIPCION").ToString)
                NodoPrincipal.Tag = rowFuentes("ID_FUENTE")
                pdmCargarNodo(NodoPrincipal, odsFuentes)
            Next
            otvFuentes.EndUpdate()
            '-- Visualizo todos los nodos
            otvFuentes.ExpandAll()

        Catch ex As Exception
            ' Only the message survives; the original exception type and stack trace are lost.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds each child of NodoPadre in description order and recurses into it. The ID_SUBFUENTEDE
    ''' links must form a tree, since a row that is its own ancestor would recurse without end.
    ''' </summary>
    Private Sub pdmCargarNodo(ByRef NodoPadre As TreeNode, _
                                ByVal odsFuentes As dsFuentes)
        Dim dvNodos As New DataView(odsFuentes.Tables("FUENTES"), _
                                "ID_SUBFUENTEDE = " & CInt(NodoPadre.Tag), _
                                "Descripcion", _
                                DataViewRowState.CurrentRows)
        Dim NuevoNodo As TreeNode
        Dim rowFuentes As DataRowView

        For Each rowFuentes In dvNodos
            NuevoNodo = NodoPadre.Nodes.Add(rowFuentes("ID_FUENTE").ToString, rowFuentes("Descripcion").ToString)
            NuevoNodo.Tag = rowFuentes("ID_FUENTE")
            ' Image index 17 marks a node when any FUENTESTEXTOS row has its ID_FUENTE; after a
            ' search, that table holds only matching texts. Top-level nodes are never checked.
            For Each rowTextos As DataRow In odsFuentes.Tables("FUENTESTEXTOS").Rows
                If CInt(rowTextos("ID_FUENTE")) = CInt(rowFuentes("ID_FUENTE")) Then
                    NuevoNodo.ImageIndex = 17
                    Exit For
                End If
            Next

            pdmCargarNodo(NuevoNodo, odsFuentes)
        Next
    End Sub

#End Region

#Region " Métodos públicos "

    ''' <summary>
    ''' The steps run in order: clear, fill and bind the texts, fill the attachments, bind the
    ''' attachments grid according to the text count, then rebuild the tree so its marks follow the
    ''' new texts.
    ''' </summary>
    Protected Friend Sub pdmBuscarTextos(ByVal oCodigoABuscar As String, _
                                      ByVal oTextoABuscar As String, _
                                      ByVal oId_FuentesABuscar As String, _
                                      ByRef odsFuentes As dsFuentes, _
                                      ByVal dgTextos As NetDataGridView, _
                                      ByVal dgAdjuntos As NetDataGridView, _
                                      ByVal otvFuentes As TreeView)


        Dim msdaTexto As New MySqlDataAdapter
        Dim mscmdNetCommand As MySqlCommand
        Dim msconNetConnection As MySqlConnection = Nothing

        Try
            pdmTablasLimpiar(odsFuentes, dgTextos, dgAdjuntos)

            ' The column name and the IDs are spliced into the SQL, so both are normalised first.
            ' A non-numeric ID throws before the connection opens.
            Dim strColumna As String = fcnIdentificadorSql(oCodigoABuscar)
            Dim strIdsFuentes As String = fcnListaIdsSql(oId_FuentesABuscar)

            msconNetConnection = New MySqlConnection(tblTablasInternas.oConexionString)
            mscmdNetCommand = msconNetConnection.CreateCommand

            mscmdNetCommand.CommandType = CommandType.Text
            msconNetConnection.Open()
            mscmdNetCommand.Connection = msconNetConnection
            ' The LIKE pattern wraps the parameter in %, so "ley" matches "La ley 24" anywhere in
            ' the column. A % or _ in the search text still acts as a wildcard.
            mscmdNetCommand.Parameters.AddWithValue("@textoABuscar", oTextoABuscar)

            strSQL = " SELECT ID_FUENTETEXTO, " & vbNewLine
            strSQL += " ID_FUENTE, " & vbNewLine
            strSQL += " TITULO, " & vbNewLine
            strSQL += " AUTOR, " & vbNewLine
            strSQL += " TEXTO, " & vbNewLine
            strSQL += " FALLOS, " & vbNewLine
            strSQL += " FECHA, " & vbNewLine
            strSQL += " ACTIVO, " & vbNewLine
            strSQL += " AUD_FEC_MODIF " & vbNewLine
            strSQL += " FROM FUENTESTEXTOS " & vbNewLine
            strSQL += " WHERE ID_FUENTE IN (" & strIdsFuentes & ")" & vbNewLine
            strSQL += " AND " & strColumna & " LIKE CONCAT('%', @textoABuscar, '%')" & vbNewLine

            mscmdNetCommand.CommandText = strSQL
            msdaTexto.SelectCommand = mscmdNetCommand
            msdaTexto.Fill(odsFuentes.Tables("FUENTESTEXTOS"))

            '-- Cargo Grilla de textos
            With dgTextos
                .DataSource = odsFuentes
                .DataMember = "FUENTESTEXTOS"
            End With

            '-- Traigo los datos de los adjuntos
            strSQL = " SELECT FUENTESADJUNTOS.ID_FUENTEADJUNTO, " & vbNewLine
            strSQL += " FUENTESADJUNTOS.ID_FUENTETEXTO, " & vbNewLine
            strSQL += " FUENTESADJUNTOS.DESCRIPCION, " & vbNewLine
            strSQL += " FUENTESADJUNTOS.PATH_ARCHIVO, " & vbNewLine
            ' PATH_ARCHIVO is read twice so the grid gets a PATH_ARCHIVO_MODIFICADO column that
            ' starts equal to the stored path.
            strSQL += " FUENTESADJUNTOS.PATH_ARCHIVO AS PATH_ARCHIVO_MODIFICADO, " & vbNewLine
            strSQL += " FUENTESTEXTOS.ID_FUENTE " & vbNewLine
            strSQL += " FROM FUENTESADJUNTOS " & vbNewLine
            strSQL += " INNER JOIN FUENTESTEXTOS ON FUENTESTEXTOS.ID_FUENTETEXTO = FUENTESADJUNTOS.ID_FUENTETEXTO " & vbNewLine
            ' Attachments are loaded only for texts that match the same filter. Names here are
            ' unqualified, so one found in both tables, such as ID_FUENTETEXTO, is ambiguous;
            ' "FUENTESTEXTOS.TEXTO" is quoted to `FUENTESTEXTOS`.`TEXTO` and works.
            strSQL += " WHERE ID_FUENTE IN (" & strIdsFuentes & ")" & vbNewLine
            strSQL += " AND " & strColumna & " LIKE CONCAT('%', @textoABuscar, '%')" & vbNewLine

            ' The command is reused, so @textoABuscar keeps its value.
            mscmdNetCommand.CommandText = strSQL
            msdaTexto.SelectCommand = mscmdNetCommand
            msdaTexto.Fill(odsFuentes.Tables("FUENTESADJUNTOS"))

            '-- Cargo Grilla de Adjuntos
            With dgAdjuntos
                .DataSource = odsFuentes
                ' Bound through the relation, so the grid shows only the attachments of the
                ' current text row.
                ' Mono cannot bind through the relation while FUENTESTEXTOS is empty ("list position"), so
                ' the empty attachments table is bound instead.
                .DataMember = If(odsFuentes.Tables("FUENTESTEXTOS").Rows.Count > 0, "FUENTESTEXTOS.FK_fuentestextos_fuentesadjuntos", "FUENTESADJUNTOS")
            End With

            '-- Cargo tree view
            pdmCargarTreeView(otvFuentes, odsFuentes)

            msconNetConnection.Close()

        Catch ex As Exception
            ' msconNetConnection is still Nothing if the failure came before the connection was
            ' created.
            If msconNetConnection IsNot Nothing Then msconNetConnection.Close()
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Trims each dotted part, doubles its backticks and wraps it in backticks:
    ''' "fuentestextos.titulo" gives `fuentestextos`.`titulo`, and a`b gives `a``b`.
    ''' </summary>
    Private Function fcnIdentificadorSql(ByVal oNombre As String) As String
        Dim partes() As String = oNombre.Split("."c)
        For i As Integer = 0 To partes.Length - 1
            partes(i) = "`" & partes(i).Trim().Replace("`", "``") & "`"
        Next
        Return String.Join(".", partes)
    End Function

    ''' <summary>
    ''' Rewrites each item as an invariant Integer, so " 3, 12 ,+7" becomes "3,12,7". A non-number,
    ''' or a trailing comma, throws FormatException.
    ''' </summary>
    Private Function fcnListaIdsSql(ByVal oIds As String) As String
        Dim ids As New List(Of String)
        For Each sId As String In oIds.Split(","c)
            ids.Add(Integer.Parse(sId.Trim(), Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture))
        Next
        Return String.Join(",", ids)
    End Function

    Protected Friend Sub pdmTablasLimpiar(ByVal odsFuentes As dsFuentes, _
                                       ByVal dgTextos As NetDataGridView, _
                                       ByVal dgAdjuntos As NetDataGridView)
        Try
            ' Child rows are cleared before their parents, so no attachment is left pointing at a
            ' removed text.
            odsFuentes.Tables("FUENTESADJUNTOS").Clear()
            odsFuentes.Tables("FUENTESTEXTOS").Clear()

            With dgAdjuntos
                ' FUENTESTEXTOS was just emptied, so the DataMember below always resolves to
                ' FUENTESADJUNTOS.
                .DataSource = odsFuentes
                ' Mono cannot bind through the relation while FUENTESTEXTOS is empty ("list position"), so
                ' the empty attachments table is bound instead.
                .DataMember = If(odsFuentes.Tables("FUENTESTEXTOS").Rows.Count > 0, "FUENTESTEXTOS.FK_fuentestextos_fuentesadjuntos", "FUENTESADJUNTOS")
            End With

            With dgTextos
                .DataSource = odsFuentes
                .DataMember = "FUENTESTEXTOS"
            End With

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns oRow's ID and all its descendant IDs, depth first, separated by commas. If 2 has
    ''' children 4 and 6 and 4 has child 9, the result is "2,4,9,6" in view order; a leaf gives "2".
    ''' </summary>
    Protected Friend Function fcnBuscarHijos(ByVal oRow As DataRow, _
                               ByRef odsFuentes As dsFuentes) As String

        Dim strString As String = Nothing

        Try

            Dim dvNodos As New DataView(odsFuentes.Tables("FUENTES"), _
                                      "ID_SUBFUENTEDE = " & CInt(oRow("ID_FUENTE")), _
                                      "ID_SUBFUENTEDE", _
                                      DataViewRowState.CurrentRows)

            strString += oRow("ID_FUENTE").ToString & ","
            Dim rowFuentes As DataRowView

            For Each rowFuentes In dvNodos
                strString += rowFuentes("ID_FUENTE").ToString & ","
                pdmBuscarNodo(CInt(rowFuentes("ID_FUENTE")), odsFuentes, strString)
            Next
            Return strString.Remove(strString.Length - 1)

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Appends the descendants through the ByRef oString, taking children in description order.
    ''' </summary>
    Private Sub pdmBuscarNodo(ByVal oId_Fuente As Integer, _
                          ByRef odsFuentes As dsFuentes, _
                          ByRef oString As String)

        Dim dvNodos As New DataView(odsFuentes.Tables("FUENTES"), _
                                    "ID_SUBFUENTEDE = " & oId_Fuente, _
                                    "Descripcion", _
                                    DataViewRowState.CurrentRows)
        Dim rowFuentes As DataRowView

        For Each rowFuentes In dvNodos
            oString += rowFuentes("ID_FUENTE").ToString & ","
            pdmBuscarNodo(CInt(rowFuentes("ID_FUENTE")), odsFuentes, oString)
        Next

    End Sub

    ''' <summary>
    ''' Passes no colours, so pdmResaltarTitulo gets Color's default value for both.
    ''' </summary>
    Protected Friend Sub pdmTitulos(ByRef oRichTextBox As NetRichTextBox)
        Dim oLista As New List(Of String)

        oLista.Add("Fecha:")
        oLista.Add("Titulo:")
        oLista.Add("Fallos:")
        oLista.Add("Texto:")
        oLista.Add("Autor:")
        pdmResaltarTitulo(oLista, oRichTextBox)
    End Sub

    ''' <summary>
    ''' Resets all text to black 10-point regular in the box's font family, then makes each match
    ''' 12-point bold in the given colours. The last match stays selected.
    ''' </summary>
    Protected Friend Sub pdmResaltarTitulo(ByVal oLista As List(Of String), _
                                        ByVal oRichTextBox As RichTextBox, _
                                        Optional ByVal oColorFuente As Drawing.Color = Nothing, _
                                        Optional ByVal oBackColor As Drawing.Color = Nothing)
        Dim strBuscar As String
        Dim rtbMatchCollection As MatchCollection
        Dim rtbMatch As Match
        Dim rtbRegex As Regex
        Dim fontSelection As Drawing.Font

        Try
            ' SelectionFont is Nothing when the selection spans several fonts; the FontFamily
            ' access then throws into the Catch.
            fontSelection = oRichTextBox.SelectionFont

            With oRichTextBox
                .SelectAll()
                .SelectionColor = Color.Black
                .SelectionFont = New Font(fontSelection.FontFamily, 10, FontStyle.Regular)
            End With

            For Each strBuscar In oLista
                ' Entries are regex patterns, and IgnoreCase means "fecha:" inside the body text
                ' is highlighted as well.
                rtbRegex = New Regex(strBuscar, RegexOptions.IgnoreCase)

                rtbMatchCollection = rtbRegex.Matches(oRichTextBox.Text)

                For Each rtbMatch In rtbMatchCollection
                    With oRichTextBox
                        .SelectionStart = rtbMatch.Index
                        .SelectionLength = rtbMatch.Length

                        .SelectionColor = oColorFuente
                        .SelectionBackColor = oBackColor
                        .SelectionFont = New Font(fontSelection.FontFamily, 12, FontStyle.Bold)
                    End With
                Next rtbMatch
            Next strBuscar
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

End Class
