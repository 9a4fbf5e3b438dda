Option Compare Text

Imports System.Text.RegularExpressions


''' <summary>
''' Editing commands, placeholder tags such as [[3|7]] in the rich text, their locking and
''' substitution, node and template-type loading, and grid column setup for the document editor.
''' </summary>
Public Class cseDocumentos

#Region "--- Declaraciones ---"

    Private NetBDStr As NetComponentes.NetBDStr

    Private dsetDocumentos As dsDocumentos
    Private dsetPlantillasDocumentos As dsPlantillasDocumentos

    Dim objConceptos As New cseConceptos
    Private oListaItemsMenu As New List(Of String)

    Private oRichSecundario As New System.Windows.Forms.RichTextBox
    Private oStringCompuesto As String

#End Region

#Region "--- Métodos de instancia ---"

    Protected Friend Sub pdmExecuteCommand(ByVal cmd As String, ByVal richTextBox As RichTextBox, ByVal data As Object)
        Dim oTextoBuscado As String

        ' Option Compare Text makes these Case labels match the command name without regard to
        ' case.
        Select Case cmd
            Case "tsbVolverAtras" : richTextBox.Undo()
            Case "tsbCortar" : richTextBox.Cut()
            Case "tsbCopiar" : richTextBox.Copy()
            Case "tsbPegar" : richTextBox.Paste()
            ' Deleting through SelectedText leaves the clipboard as it was, unlike tsbCortar.
            Case "tsbBorrar" : richTextBox.SelectedText = ""
            Case "tsbBuscar"
                'El parámetro data contendrá el texto a buscar
                If data IsNot Nothing Then
                    oTextoBuscado = data.ToString()
                    'Si se encuentra el texto, quedará seleccionado
                    'La búsqueda se hará avanzando desde el final de la última búsqueda
                    'o desde el principio
                    richTextBox.Find(oTextoBuscado, richTextBox.SelectionStart + richTextBox.SelectionLength, _
                        RichTextBoxFinds.None)
                End If
            Case "tsbNegrita"
                ' SelectionFont is Nothing when the selection mixes fonts, so the style buttons
                ' need a selection in a single font.
                If richTextBox.SelectionFont Is Nothing Then Exit Sub
                If richTextBox.SelectionFont.Bold Then
                    ' Style And Not (Style And Bold) clears only the Bold bit, so Bold Or Italic
                    ' (3) becomes Italic (2). The family and size come from the prototype font.
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, CType(richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Bold), FontStyle))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, richTextBox.SelectionFont.Style Or FontStyle.Bold)
                End If

            Case "tsbItalica"
                If richTextBox.SelectionFont Is Nothing Then Exit Sub
                If richTextBox.SelectionFont.Italic Then
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, CType(richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Italic), FontStyle))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, richTextBox.SelectionFont.Style Or FontStyle.Italic)
                End If

            Case "tsbSubrayado"
                If richTextBox.SelectionFont Is Nothing Then Exit Sub
                If richTextBox.SelectionFont.Underline Then
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, CType(richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Underline), FontStyle))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, richTextBox.SelectionFont.Style Or FontStyle.Underline)
                End If

            Case "tsbTachado"
                If richTextBox.SelectionFont Is Nothing Then Exit Sub
                If richTextBox.SelectionFont.Strikeout Then
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, CType(richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Strikeout), FontStyle))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, richTextBox.SelectionFont.Style Or FontStyle.Strikeout)
                End If

            Case "tsbAlinearIzquierda"
                richTextBox.SelectionAlignment = HorizontalAlignment.Left
            Case "tsbCentrar"
                richTextBox.SelectionAlignment = HorizontalAlignment.Center
            Case "tsbAlinearDerecha"
                richTextBox.SelectionAlignment = HorizontalAlignment.Right
        End Select
    End Sub

    Public Sub pdmBuscarCoincidencia(ByVal richTextBox As NetComponentes.NetRichTextBox _
                            , ByVal odtNodos As DataTable _
                            , ByVal odsExpedientes As DataSet)
        Dim oFilterExpression As String
        ' Unlike the pattern in pdmNodosDesbloquear, the outer groups here can match empty, so
        ' m.Value is exactly the tag, such as [[3|7]], and it can be passed straight to the
        ' replace.
        Dim oRegularExpression As String = "(|^)\[\[(\w+)\|(\w+)\]\](|$)"
        Dim oCadena As String = Nothing
        Dim contNodo As Integer
        Dim oListaCampos As New List(Of String)

        'Primero desbloqueamos los nodos, para que pueda borrar
        'El texto del tag.
        Call pdmNodosDesbloquear(richTextBox)
        'Seleccionamos las filas de los tag que coinciden con la expresión regular.
        Dim FilaSeleccionada As DataRow()
        Dim FilasNodo As DataRow()
        'Variables para cargar datos.
        Dim FilaTag As DataRow
        Dim FilaNodo As DataRow
        Dim m As Match
        Dim oTagEncontrado As String
        Dim oIdNodo As Integer
        'Recorremos las coincidencias encontradas por Matches.
        For Each m In Regex.Matches(richTextBox.Text, oRegularExpression, RegexOptions.IgnoreCase)
            'Obtenemos el tag completo encontrado, es de tipo [[1|1]], y corresponde al idNodo y el idcampo, 
            oTagEncontrado = m.Value
            'Obtenemos solo el id del nodo 
            oIdNodo = CInt(Split(Replace(Replace(m.Value, "[[", ""), "]]", ""), "|")(0))
            'Buscamos en la tabla la linea correspondiente a ese nodo y el campo.
            FilaSeleccionada = odtNodos.Select("ID_NODO  = " & oIdNodo)
            ' With no definition rows for the node, or no matching record at 129, the tag stays in
            ' the text unchanged.
            For Each FilaTag In FilaSeleccionada
                ' Every row except the last one for the node only queues its field name. The last
                ' row runs the lookup and appends the queued fields after its own field for each
                ' record.
                contNodo += 1
                'Limpiamos el string
                oCadena = Nothing
                'Son = porque si falla nos saltamos el for. No Exit 
                If FilaSeleccionada.Count = contNodo Then
                    'Verificamos si el nodo tiene condición o no.
                    If FilaTag("condicion").ToString = Trim("") Then
                        'Si no tiene condición, vamos a buscar los datos de dicho nodo
                        oFilterExpression = "id_expediente = " & CInt(frmExpedientes.dgBase.CurrentRow.Cells("id_expediente").Value)
                    Else
                        oFilterExpression = "id_expediente = " & CInt(frmExpedientes.dgBase.CurrentRow.Cells("id_expediente").Value) & " AND " & FilaTag("condicion").ToString
                    End If
                    ' TABLA must name a table in odsExpedientes. An unknown name returns Nothing
                    ' and Select throws.
                    FilasNodo = odsExpedientes.Tables(FilaTag("tabla").ToString).Select(oFilterExpression)
                    If FilasNodo.Length = 0 Then
                        oCadena = Nothing
                    Else
                        For Each FilaNodo In FilasNodo
                            ' Each record adds " value y", or nothing when ORDEN is 0. Two records
                            ' "Ana" and "Luis" give " Ana y Luis y", and step 142 cuts this to "
                            ' Ana y Luis ".
                            oCadena = oCadena & " " & If(CInt(FilaTag("orden")) > 0, FilaNodo(FilaTag("nombre_campo").ToString).ToString & " y", "")
                            'Si tuvo padres, forzamos aquí a que despliegue los nodos hijos.
                            If oListaCampos.Count > 0 Then
                                ' contNodo is reused as the loop counter. This does no harm only
                                ' because this branch runs on the node's last row, and contNodo is
                                ' reset to 0 before the next tag.
                                For contNodo = 0 To oListaCampos.Count - 1
                                    oCadena = oCadena & " " & FilaNodo(oListaCampos(contNodo).ToString).ToString
                                Next
                            End If
                        Next
                        'Si el string final termina con "y", pues se lo quitamos.
                        If CInt(FilaTag("orden")) > 0 AndAlso oListaCampos.Count = 0 Then
                            oCadena = oCadena.Remove(oCadena.Length - 1).ToString
                        End If
                        'Reemplazamos el tag por el contenido real y lo desbloqueamos para que se pueda editar.
                        richTextBox.pdmBuscarYReemplazar(oTagEncontrado, oCadena & " ", True, False, True)
                    End If
                Else
                    'Es importante respetar el orden para que se vaya actualizando la cadena final, por esto usamos listas.
                    oListaCampos.Add(FilaTag("nombre_campo").ToString)
                End If
            Next
            'Borramos los valores de los campos para volver a cargar.
            oListaCampos.Clear()
            contNodo = 0
        Next
    End Sub

    Protected Friend Sub pdmCrearMenuContextual(ByVal oMnu As ContextMenuStrip)
        'Separador
        Dim fltMnuSeparator1 As ToolStripSeparator = New ToolStripSeparator

        'Creamos los elementos del menu.
        oListaItemsMenu.Add("Autos")
        oListaItemsMenu.Add("Proceso")
        oListaItemsMenu.Add("Nombre")
        oListaItemsMenu.Add("Telefono")
        oListaItemsMenu.Add("Mail")
        oListaItemsMenu.Add("Tipo Domicilio")
        oListaItemsMenu.Add("Direccion")
        'Damos estilo y creamos elementos
        For Each item In oListaItemsMenu
            'Agregamos el separador.
            If item = "Nombre" Then
                oMnu.Items.Add(New ToolStripSeparator)
            End If
            'Agregamos el separador.
            If item = "Tipo Domicilio" Then
                oMnu.Items.Add(New ToolStripSeparator)
            End If
            'Creamos los datos.
            oMnu.Items.Add(item, Nothing, Nothing)
        Next
    End Sub

    Protected Friend Sub pdmExecuteCommandMenu(ByVal cmd As String, ByVal oForm As frmDocumentosEdicion)
        'pdm = Pega desde el menu el dato.
        Select Case cmd
            Case "Autos" : pdm("autos", oForm)
            Case "Proceso" : pdm("tipoproceso", oForm)
            Case "Nombre" : pdm("nombre", oForm)
            Case "Telefono" : pdm("telefono", oForm)
            Case "Mail" : pdm("mail", oForm)
            Case "Tipo Domicilio" : pdm("tipodomicilio", oForm)
            Case "Direccion" : pdm("domicilio", oForm)
        End Select
    End Sub

    Public Sub pdm(ByVal cmd As String, ByVal oForm As frmDocumentosEdicion)
        Dim ex As Exception
        'Limpiamos la variable.
        oStringCompuesto = ""
        Try
            Select Case cmd
                Case "autos"
                    If frmExpedientes.dgBase.RowCount > 0 Then
                        ' cmd doubles as the column name in dgBase.
                        oStringCompuesto = frmExpedientes.dgBase.CurrentRow.Cells(cmd).Value.ToString
                    End If
                Case "tipoproceso"
                    If frmExpedientes.dgBase.RowCount > 0 Then
                        oStringCompuesto = frmExpedientes.dgBase.CurrentRow.Cells(cmd).Value.ToString
                    End If
            End Select
            'Si hay algo, pasamos la información al portapapeles y pegamos directo.
            If oStringCompuesto <> "" Then
                ' The value goes through the clipboard, so it replaces whatever the user had
                ' copied.
                Call Clipboard.SetText(oStringCompuesto)
                oForm.NetEditor.richDocumento.Paste()
            End If
        Catch ex
            ' Callers receive a plain Exception that carries only the message. The original type
            ' and stack trace are lost.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Function fcnCargarNodos(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) _
                        As DataSet
        '------ Declaraciones ------
        NetBDStr = New NetComponentes.NetBDStr
        ' Each call builds a new dataset, so earlier results are not shared with later ones.
        dsetDocumentos = New dsDocumentos

        '------ Carga de datos ------
        'Inicialización
        NetBDStr.fcnLimpiarListas()

        'Establecemos los campos a leer de la base
        NetBDStr.pdmBDSetValue("DEFNODOS.ID_NODO")
        NetBDStr.pdmBDSetValue("DEFNODOS.DESCRIPCION")
        ' TABLA, NOMBRE_CAMPO, ORDEN and CONDICION are the columns pdmBuscarCoincidencia reads
        ' from each node row.
        NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.ID_NODOCAMPO")
        NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.TABLA")
        NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.NOMBRE_CAMPO")
        NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.ORDEN")
        NetBDStr.pdmBDSetValue("DEFNODOSCAMPOS.CONDICION")
        NetBDStr.pdmBDSetJoin("ID_NODO")
        NetBDStr.pdmBDSetTablasJoin("DEFNODOSCAMPOS")
        NetBDStr.pdmBDSetTablasOn("DEFNODOS")

        'Cargamos los datos en el dataset
        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("DEFNODOS"), NetBDStr, _
            dsetDocumentos.Tables("DEFNODOS_BSQ"))

        Return dsetDocumentos
    End Function

    Public Function fcnCargarTiposPlantillas(ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) _
            As DataSet
        '------ Declaraciones ------
        NetBDStr = New NetComponentes.NetBDStr
        dsetPlantillasDocumentos = New dsPlantillasDocumentos

        '------ Carga de datos ------
        'Inicialización
        NetBDStr.fcnLimpiarListas()

        'Establecemos los campos a leer de la base
        NetBDStr.pdmBDSetValue("ID_TIPOPLANTILLA")
        NetBDStr.pdmBDSetValue("CODIGOPLANTILLA")
        NetBDStr.pdmBDSetValue("DESCRIPCION")
        NetBDStr.pdmBDSetWhere("DESCRIPCION", "LIKE", "%%")

        'Cargamos los datos en el dataset
        oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("TIPOSPLANTILLAS"), _
                                NetBDStr, dsetPlantillasDocumentos.Tables("TIPOSPLANTILLAS_BSQ"))

        Return dsetPlantillasDocumentos
    End Function

    Public Sub pdmNodosDesbloquear(ByVal RichTextBox As RichTextBox)
        ' Here the range also takes in one neighbouring non-word character on each side, unless
        ' the tag is at the start or end of the text. The unprotected range is therefore slightly
        ' wider than the tag. The character after the tag is only looked at (group 4), so it can
        ' also start the next tag.
        Dim oRegularExpression As String = "(\W|^)\[\[(\w+)\|(\w+)\]\](?=(\W|$))"
        Dim oCadena As String = Nothing
        Dim oListaCampos As New List(Of String)

        Try
            'Recorremos las coincidencias encontradas por Matches 
            For Each m As Match In Regex.Matches(RichTextBox.Text, oRegularExpression, RegexOptions.IgnoreCase)
                With RichTextBox
                    .SelectionStart = m.Index
                    .SelectionLength = m.Length + m.Groups(4).Length
                    .SelectionProtected = False
                End With
                Debug.Print(m.Value)
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub pdmNodosRemarcarYBloquear(ByVal RichTextBox As RichTextBox)
        ' Same pattern and range as pdmNodosDesbloquear.
        Dim oRegularExpression As String = "(\W|^)\[\[(\w+)\|(\w+)\]\](?=(\W|$))"
        Dim oCadena As String = Nothing
        Dim oListaCampos As New List(Of String)
        Dim ForeColorSelection As Color = Color.Black
        Dim BackColorSelection As Color = Color.White

        Try
            'Recorremos las coincidencias encontradas por Matches 
            For Each m As Match In Regex.Matches(RichTextBox.Text, oRegularExpression, RegexOptions.IgnoreCase)

                With RichTextBox
                    ' The whole text goes back to black before each tag is coloured. With no tags,
                    ' the colours are left as they were.
                    .SelectAll()
                    .SelectionColor = Color.Black
                End With

                With RichTextBox
                    .SelectionStart = m.Index
                    .SelectionLength = m.Length + m.Groups(4).Length
                    .SelectionColor = ForeColorSelection
                    .SelectionBackColor = BackColorSelection
                    ' Protected text cannot be edited or deleted until pdmNodosDesbloquear runs.
                    ' For that reason pdmBuscarCoincidencia unlocks the tags before it replaces
                    ' them.
                    .SelectionProtected = True
                End With
                Debug.Print(m.Value)
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)
        ' Only non-grid controls are searched recursively. Every named column must exist in the
        ' grid, because Columns(name) returns Nothing for an unknown name.
        For Each co In co.Controls
            If TypeOf co Is DataGridView Then
                Dim gv As DataGridView = CType(co, DataGridView)

                Select Case gv.Name
                    Case "dgNodos"
                        With gv
                            .Columns("AUD_FEC_MODIF").Visible = False

                            .Columns("ID_NODO").HeaderText = "ID"
                            .Columns("DESCRIPCION").HeaderText = "Descripción"

                        End With

                    Case "dgNodosCampos"
                        With gv
                            .Columns("ID_NODO").Visible = False
                            .Columns("TABLA").Visible = False
                            .Columns("CONDICION").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False

                            .Columns("ID_NODOCAMPO").HeaderText = "ID Campo"
                            .Columns("NOMBRE_CAMPO").HeaderText = "Campo"
                            .Columns("ORDEN").HeaderText = "Orden"
                        End With
                    Case "dgBase"
                        With gv
                            .Columns("DESCRIPCION").Visible = False
                            .Columns("ACTUALIZAR").Visible = False
                            .Columns("ACTIVO").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False
                            .Columns("PAGESETTING").Visible = False
                            .Columns("CODIGOPLANTILLA").Visible = False
                            .Columns("ARCHIVO").Visible = False
                            .Columns("ARCHIVOBLOB").Visible = False

                            .Columns("ID_PLANTILLA").HeaderText = "ID"
                            .Columns("NOMBRE").HeaderText = "Nombre"
                            .Columns("TIPOPLANTILLA").HeaderText = "Tipo plantilla"

                        End With
                End Select
            Else
                'call this function again, passing
                'the current control being itterated
                'to check for sub controls.

                'Here we go thru each of the controls
                'on this form and subitterate thru each 
                'of the controls collection for that
                'control.
                Call pdmColumnasNombres(co)
            End If
        Next
    End Sub

    Protected Friend Function fcnDevolverMargenCalculadoDiv(ByVal oMargen As Integer) As Integer
        ' 0.393701 is inches per centimetre. Div scales the rounded result up by 100, and Mult
        ' scales it down by 100.
        fcnDevolverMargenCalculadoDiv = objConceptos.fcnRound(oMargen / 0.393701) * 100
    End Function

    Protected Friend Function fcnDevolverMargenCalculadoMult(ByVal oMargen As Integer) As Integer
        fcnDevolverMargenCalculadoMult = objConceptos.fcnRound(oMargen * 0.393701) / 100
    End Function
#End Region

End Class
