''' <summary>
''' NetComponentes through its own code: the formula box, the editor's find dialog, page printing,
''' the SQL builder, the file cipher, the digits-only masked box and the user box docked in a bar.
''' Controls are built on no shown form, but for the user box's (run under Xvfb).
''' </summary>
Public Class NetComponentesTests

    <Fact>
    Public Sub NetFormula_CalculaLaFormulaConSusVariables()
        ' The variable string holds one bracketed group per variable, its name first and its value
        ' second; with A = 2 and B = 3 the formula gives 2*3+1 = 7.
        Using oFormula As New NetComponentes.NetFormula
            oFormula.txtFormula.Text = "A*B+1"
            oFormula.pdmCrearControles("[[A|2|Base]][[B|3|Altura]]")
            oFormula.pdmCalcular()
            ' The result is compared as text, so a whole-number result must show as "7" with no
            ' decimal part.
            Assert.Equal("7", oFormula.txtResultado.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NetFormula_LeeLasVariablesEnMinuscula()
        Using oFormula As New NetComponentes.NetFormula
            oFormula.txtFormula.Text = "a*b+1"
            ' The same values with lower-case names in both the formula and the groups must still
            ' give 7, so the names are not required to be upper case.
            oFormula.pdmCrearControles("[[a|2|Base]][[b|3|Altura]]")
            oFormula.pdmCalcular()
            Assert.Equal("7", oFormula.txtResultado.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NetFormula_UnaVariableVaciaMuestraElErrorEnElResultado()
        Using oFormula As New NetComponentes.NetFormula
            oFormula.txtFormula.Text = "A+1"
            ' Nothing stands between the pipes, so A has no value to calculate with.
            oFormula.pdmCrearControles("[[A||Base]]")
            oFormula.pdmCalcular()
            ' Only some text is required, not a particular message; the calculation must end
            ' without throwing and leave its error in the result box.
            Assert.NotEqual("", oFormula.txtResultado.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NetEditorTexto_BuscarSeleccionaLaCoincidencia()
        Using oEditor As New NetComponentes.NetEditorTexto
            oEditor.richDocumento.Text = "uno dos tres dos"
            Dim oDialogo As New NetComponentes.frmBuscar
            ' The editor keeps its dialog in a private WithEvents field; setting it joins the handler.
            GetType(NetComponentes.NetEditorTexto).GetProperty("findDialog", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).SetValue(oEditor, oDialogo)
            Dim oBuscado As String = Nothing
            ' The handler keeps the word the dialog raised with Find; the option argument is
            ' ignored. oBuscado shows the dialog raised the event, and the selection shows the
            ' editor acted on it.
            AddHandler oDialogo.Find, Sub(findWhat As String, findOption As RichTextBoxFinds) oBuscado = findWhat

            oDialogo.Controls("txtBuscar").Text = "tres"
            ' The search is started from the button's OnClick, the path a user's click takes.
            pdmInvocar(oDialogo.Controls("btnBuscar"), GetType(Button), "OnClick", EventArgs.Empty)

            Assert.Equal("tres", oBuscado)
            ' In "uno dos tres dos", "tres" begins after "uno " and "dos ", at index 8.
            Assert.Equal(8, oEditor.richDocumento.SelectionStart)
            Assert.Equal("tres", oEditor.richDocumento.SelectedText)
            ' The dialog is outside the Using list here, so it is disposed by hand.
            oDialogo.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub NetEditorTexto_BuscarDeNuevoPasaDeLaPalabraDelPrincipio()
        ' In "dos uno dos" the first "dos" starts at 0 and the second at 8 ("dos uno " is eight
        ' characters).
        Using oEditor As New NetComponentes.NetEditorTexto, oDialogo As NetComponentes.frmBuscar = fcnDialogoBuscar(oEditor, "dos uno dos")
            pdmInvocar(oDialogo.Controls("btnBuscar"), GetType(Button), "OnClick", EventArgs.Empty)
            Assert.Equal(0, oEditor.richDocumento.SelectionStart)
            ' A second search must move past the match already selected at 0 instead of finding it
            ' again.
            pdmInvocar(oDialogo.Controls("btnBuscar"), GetType(Button), "OnClick", EventArgs.Empty)
            Assert.Equal(8, oEditor.richDocumento.SelectionStart)
        End Using
    End Sub

    <Fact>
    Public Sub NetEditorTexto_BuscarHaciaArribaUnaPalabraNuevaEncuentraLaUltima()
        Using oEditor As New NetComponentes.NetEditorTexto, oDialogo As NetComponentes.frmBuscar = fcnDialogoBuscar(oEditor, "uno dos tres dos")
            ' Searching upward for a word not searched before starts from the end of the text.
            CType(oDialogo.Controls("chkHaciaArriba"), CheckBox).Checked = True
            pdmInvocar(oDialogo.Controls("btnBuscar"), GetType(Button), "OnClick", EventArgs.Empty)
            ' The last "dos" of "uno dos tres dos" starts at 13, after "uno dos tres ".
            Assert.Equal(13, oEditor.richDocumento.SelectionStart)
            Assert.Equal("dos", oEditor.richDocumento.SelectedText)
        End Using
    End Sub

    ''' <summary>
    ''' The find dialog joined to the editor (its private WithEvents field), with "dos" typed in it.
    ''' </summary>
    Private Function fcnDialogoBuscar(ByVal oEditor As NetComponentes.NetEditorTexto, ByVal oTexto As String) As NetComponentes.frmBuscar
        oEditor.richDocumento.Text = oTexto
        Dim oDialogo As New NetComponentes.frmBuscar
        ' The dialog is not disposed here; each caller puts it in its own Using list.
        GetType(NetComponentes.NetEditorTexto).GetProperty("findDialog", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).SetValue(oEditor, oDialogo)
        oDialogo.Controls("txtBuscar").Text = "dos"
        Return oDialogo
    End Function

    <Fact>
    Public Sub NetEditorTexto_BorrarElTamanoDejaLaFuenteDeLaSeleccion()
        Using oEditor As New NetComponentes.NetEditorTexto
            oEditor.richDocumento.Text = "uno dos"
            oEditor.richDocumento.Select(0, 3)
            ' The size box is private, so it is read through reflection.
            Dim oTamano As ToolStripComboBox = GetType(NetComponentes.NetEditorTexto).GetProperty("tscmbFontSize", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(oEditor)
            ' Setting 14 applies that size to the selected "uno".
            oTamano.Text = "14"
            oTamano.Text = ""
            oTamano.Text = "1a"
            ' The empty text and the non-number "1a" must leave the selection at 14, so only a
            ' text that parses as a size is applied.
            Assert.Equal(14.0F, oEditor.richDocumento.SelectionFont.Size)
        End Using
    End Sub

    <Fact>
    Public Sub NetEditorTexto_AbreUnTxtEnMayusculasComoTexto()
        ' The extension is upper case and the content has braces, which are RTF control
        ' characters; the file must still load as plain text, exactly as written.
        Dim oArchivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "nc_" & Guid.NewGuid().ToString("N") & ".TXT")
        System.IO.File.WriteAllText(oArchivo, "Hola {mundo}")
        Try
            Using oEditor As New NetComponentes.NetEditorTexto, oResponder As New cseResponder
                ' The file dialog's window: the name is typed and Abrir clicked, as the user does.
                oResponder.pdmAlAbrir(GetType(CommonDialog).GetNestedType("DialogForm", System.Reflection.BindingFlags.NonPublic), Sub(f)
                    ' fileNameComboBox and openSaveButton are private fields of FileDialog as the
                    ' runtime here builds it, read from the editor's own OpenFileDialog.
                    Dim oTipo As Type = GetType(FileDialog)
                    CType(oTipo.GetField("fileNameComboBox", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(oEditor.OpenFileDialog), ComboBox).Text = oArchivo
                    CType(oTipo.GetField("openSaveButton", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).GetValue(oEditor.OpenFileDialog), Button).PerformClick()
                End Sub)
                ' Abrir opens the file dialog modally; the handler above runs while it is open and
                ' closes it.
                pdmInvocar(oEditor.tsbAbrir, GetType(ToolStripItem), "OnClick", EventArgs.Empty)
                ' No message box means the open raised no error.
                Assert.Empty(oResponder.Mensajes)
                Assert.Equal("Hola {mundo}", oEditor.richDocumento.Text)
            End Using
        Finally
            ' Runs even when an assertion fails, so the temporary file never stays behind.
            System.IO.File.Delete(oArchivo)
        End Try
    End Sub

    <Fact>
    Public Sub NetRichTextBox_PrintPaginaHastaElFinal()
        ' The bitmap is only a drawing surface; the 200 by 120 page is far smaller than 60 lines
        ' of text.
        Using oTexto As New NetComponentes.NetRichTextBox, oImagen As New Bitmap(300, 300), oGraphics As Graphics = Graphics.FromImage(oImagen)
            oTexto.Text = String.Join(vbLf, Enumerable.Range(1, 60).Select(Function(n) "Linea numero " & n & " del documento"))
            Dim oPagina As New Rectangle(0, 0, 200, 120)
            ' The same page arguments are reused for every page below.
            Dim oArgs As New System.Drawing.Printing.PrintPageEventArgs(oGraphics, oPagina, oPagina, Nothing)

            ' Print returns the index of the first character not yet printed; the first page must
            ' stop inside the text, so the result lies between 1 and TextLength - 1.
            Dim oSiguiente As Integer = oTexto.Print(0, oTexto.TextLength, oArgs)
            Assert.InRange(oSiguiente, 1, oTexto.TextLength - 1)

            Dim oPaginas As Integer = 1
            ' Each call continues from where the last one stopped; the 1000-page cap ends the loop
            ' even if Print stops advancing.
            Do While oSiguiente < oTexto.TextLength AndAlso oPaginas < 1000
                oSiguiente = oTexto.Print(oSiguiente, oTexto.TextLength, oArgs)
                oPaginas += 1
            Loop
            ' Printing must end exactly at TextLength, over more than two pages.
            Assert.Equal(oTexto.TextLength, oSiguiente)
            Assert.True(oPaginas > 2)
        End Using
    End Sub

    <Fact>
    Public Sub NetRichTextBox_ReemplazaLasEtiquetasDeLaPlantilla()
        Using oTexto As New NetComponentes.NetRichTextBox
            oTexto.Text = "Autos [[3|7]] contra [[3|7]]."
            ' With these flags both occurrences of the tag are replaced; the trailing space of
            ' "Perez " leaves two spaces before "contra".
            oTexto.pdmBuscarYReemplazar("[[3|7]]", "Perez ", True, False, True)
            Assert.Equal("Autos Perez  contra Perez .", oTexto.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NetBDStr_ArmaElUpdate()
        Dim oStr As New NetComponentes.NetBDStr
        oStr.pdmBDSetValue("nombre", "Ana")
        oStr.pdmBDSetValue("apellido", "Gil")
        oStr.pdmBDSetWhere("id", "=", 5)
        ' Column names come out upper case, SET pairs are joined by a comma with no space, and the
        ' WHERE parameter takes the @P_ prefix, so it cannot share a name with a SET parameter of
        ' the same column.
        Assert.Equal("UPDATE CLIENTES SET NOMBRE = @NOMBRE,APELLIDO = @APELLIDO WHERE ID =@P_ID", oStr.fcnBDCrearUpdateSql("CLIENTES"))
    End Sub

    <Fact>
    Public Sub NetEncryptador_CifraYDescifraUnArchivo()
        ' A GUID-named folder keeps parallel runs apart; it is deleted with all its files in
        ' Finally.
        Dim oDir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "nc_" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(oDir)
        Try
            Dim oOriginal As String = System.IO.Path.Combine(oDir, "a.txt")
            Dim oCifrado As String = System.IO.Path.Combine(oDir, "a.enc")
            Dim oDescifrado As String = System.IO.Path.Combine(oDir, "b.txt")
            Dim oContenido As String = "Expediente 123/2013 - contenido reservado"
            System.IO.File.WriteAllText(oOriginal, oContenido)
            Dim oEncriptador As New NetComponentes.NetEncryptador
            ' Encrypting replaces the plain file: the original is deleted.
            Assert.True(oEncriptador.fcnEncryptFile(oOriginal, oCifrado, "clave"))
            Assert.False(System.IO.File.Exists(oOriginal))
            ' Read as text, the encrypted file must not contain the plain word.
            Assert.DoesNotContain("reservado", System.IO.File.ReadAllText(oCifrado))
            ' Decrypting with the same key "clave" must give back the exact original text.
            Assert.True(oEncriptador.fcnDecryptFile(oCifrado, oDescifrado, "clave"))
            Assert.Equal(oContenido, System.IO.File.ReadAllText(oDescifrado))
        Finally
            System.IO.Directory.Delete(oDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub NetMaskEditBox_SoloNumerosDescartaLetras()
        Using oCaja As New NetComponentes.NetMaskEditBox
            oCaja.SoloNumeros = True
            Dim oLetra As New KeyPressEventArgs("a"c)
            Dim oDigito As New KeyPressEventArgs("5"c)
            ' OnKeyPress marks a refused key by setting Handled, so each event's flag tells
            ' whether its key was kept.
            pdmInvocar(oCaja, GetType(Control), "OnKeyPress", oLetra)
            pdmInvocar(oCaja, GetType(Control), "OnKeyPress", oDigito)
            Assert.True(oLetra.Handled)
            Assert.False(oDigito.Handled)
        End Using
    End Sub

    <Fact>
    Public Sub NetManejodeArchivos_UnAtributoQueFaltaDevuelveElValorPorDefecto()
        Dim oDoc As New System.Xml.XmlDocument
        oDoc.LoadXml("<conexion nombre=""Local"" />")
        Dim objArchivos As New NetComponentes.NetManejodeArchivos
        ' A present attribute returns its value and the default is ignored.
        Assert.Equal("Local", objArchivos.fcnLeerAtributos(oDoc.DocumentElement, "nombre", "x"))
        Assert.Equal("127.0.0.1", objArchivos.fcnLeerAtributos(oDoc.DocumentElement, "servidor", "127.0.0.1"))
        ' cseArchivos must give the same default for the missing attribute.
        Assert.Equal("127.0.0.1", New NetComponentes.cseArchivos().fcnLeerAtributos(oDoc.DocumentElement, "servidor", "127.0.0.1"))
    End Sub

    <Fact>
    Public Sub NetManejodeArchivos_ComprimeConNombreAutomaticoEnLaCarpetaYDescomprimeEnLaActual()
        Dim oDir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "nc_" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(oDir)
        Dim oActual As String = Environment.CurrentDirectory
        Try
            Dim oTexto As String = System.IO.Path.Combine(oDir, "a.txt")
            System.IO.File.WriteAllText(oTexto, "uno")
            Dim objArchivos As New NetComponentes.NetManejodeArchivos
            ' Only the file name of the returned path is joined to oDir, so the zip must land in
            ' oDir whatever path form is returned.
            Dim oZip As String = objArchivos.fcnComprimir(New List(Of String) From {oTexto}, oDir, "copia", True, True, False)
            Assert.True(System.IO.File.Exists(System.IO.Path.Combine(oDir, System.IO.Path.GetFileName(oZip))))

            ' An empty target folder unzips into the current one.
            Environment.CurrentDirectory = oDir
            ' a.txt is unzipped again into oDir, which is now the current directory.
            objArchivos.fcnDescomprimir("", oZip)
            Assert.Equal("uno", System.IO.File.ReadAllText(oTexto))
            ' Deleting the file first proves the second unzip, by cseArchivos, writes it again.
            System.IO.File.Delete(oTexto)
            Dim objBase As New NetComponentes.cseArchivos
            objBase.fcnDescomprimir("", oZip)
            Assert.Equal("uno", System.IO.File.ReadAllText(oTexto))
        Finally
            ' The current directory belongs to the whole process, so it is restored before other
            ' tests run.
            Environment.CurrentDirectory = oActual
            System.IO.Directory.Delete(oDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub NetLog_LogXMLCierraSistemaOSAntesDelMotor()
        Dim oDir As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "nc_" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(oDir)
        Try
            ' A one-row owner table with the two columns the log is given.
            Dim oPropietario As New DataTable
            oPropietario.Columns.Add("cuit")
            oPropietario.Columns.Add("nombre")
            oPropietario.Rows.Add("20123456789", "Estudio")
            Using oLog As New NetComponentes.NetLog
                Dim oZip As String = oLog.fcnLogXML(oPropietario, New Exception("Error de prueba"), oDir, "1", "admin")
                ' The zip holds the screenshot and then the XML; the last entry unzipped is the XML.
                Dim oXml As New System.Xml.XmlDocument
                ' The folder gets a trailing separator, and the path fcnDescomprimir returns is
                ' loaded as the XML.
                oXml.Load(New NetComponentes.NetManejodeArchivos().fcnDescomprimir(oDir & System.IO.Path.DirectorySeparatorChar, oZip))
                ' The element names are checked in order; SistemaOS must come right after Sistema
                ' and before Motor.
                Assert.Equal(New String() {"ID", "Propietario", "Terminal", "Usuario", "Sistema", "SistemaOS", "Motor", "Memoria", "Error"}, oXml.DocumentElement.ChildNodes.Cast(Of System.Xml.XmlNode).Select(Function(n) n.Name).ToArray())
            End Using
        Finally
            System.IO.Directory.Delete(oDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub NetFunciones_UnRequeridoVacioDentroDeUnPanelCancelaElFormulario()
        ' The required box is empty and nested inside a panel, not placed on the form directly.
        Using frm As New Form, oPanel As New Panel, oTexto As New NetComponentes.NetTextBox
            oTexto.EsRequerido = True
            oPanel.Controls.Add(oTexto)
            frm.Controls.Add(oPanel)
            ' True here means the form is cancelled, which shows the walk reaches controls inside
            ' containers.
            Assert.True(New NetComponentes.NetFunciones().fcnRecorrerControl(frm, False))
        End Using
    End Sub

    <Fact>
    Public Sub NetUsuarioBox_AcopladoEnUnaBarraMasAltaQuedaDe30PorLado()
        ' The main window docks it at the right of its top bar, which Mono's scaling makes 32 high.
        Using frm As New Form, oBarra As New Panel With {.Dock = DockStyle.Top, .Height = 32}, oCaja As New NetComponentes.NetUsuarioBox
            ' The count guards against a resize loop; at most 10 resizes are allowed.
            Dim nCambios As Integer = 0
            AddHandler oCaja.Resize, Sub() nCambios += 1
            ' Docked right in a 32-high bar, the box would stretch to 32 unless it holds its own
            ' size.
            oCaja.Dock = DockStyle.Right
            oBarra.Controls.Add(oCaja)
            frm.Controls.Add(oBarra)
            frm.Show()
            ' DoEvents lets the layout after Show run before the size is read.
            Application.DoEvents()
            Assert.Equal(New Drawing.Size(30, 30), oCaja.Size)
            Assert.InRange(nCambios, 0, 10)
        End Using
    End Sub

    <Fact>
    Public Sub cseAdaptadorArchivoCSV_UnaLineaCortaDeshaceLaImportacion()
        Dim sCarpeta As String = IO.Path.Combine(IO.Path.GetTempPath, "csv_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(sCarpeta)
        Try
            ' The second line has no second field, so the import stops there.
            Dim sCsv As String = IO.Path.Combine(sCarpeta, "paises.csv")
            ' The first line has both fields; "N" has only one, so the insert at position 1 has no
            ' value.
            IO.File.WriteAllText(sCsv, "S;PAIS CSV CORTO" & vbLf & "N" & vbLf)
            Dim sGuion As String = IO.Path.Combine(sCarpeta, "paises.xml")
            ' The script opens the CSV, splits each line at ";", inserts positions 0 and 1 into
            ' PAISES as activo and descripcion, then closes.
            IO.File.WriteAllText(sGuion,
                "<Interfaz>" & vbLf &
                "  <Comando ID=""INS"" TIPO=""ABRIR"" EXTENSION=""CSV"" />" & vbLf &
                "  <Comando ID=""LPS"" SEPARADOR="";"" TIPO=""ARCHIVO"" />" & vbLf &
                "  <Comando ID=""SQL"" TIPO=""INSERT"" TABLA=""PAISES"" POSICION=""0"" FIELDNAME=""activo"" />" & vbLf &
                "  <Comando ID=""SQL"" TIPO=""INSERT"" TABLA=""PAISES"" POSICION=""1"" FIELDNAME=""descripcion"" />" & vbLf &
                "  <Comando ID=""INS"" TIPO=""CERRAR"" />" & vbLf &
                "</Interfaz>")
            Dim objInOut As New NetComponentes.NetInOut
            objInOut.TipoProceso = NetComponentes.NetInOut.Identificador.Importacion
            objInOut.pdmActivar()
            ' ThrowsAny accepts any exception type; the query that follows counts InnoDB
            ' transactions still open on this database's connections, which must be zero after the
            ' failure.
            Assert.ThrowsAny(Of Exception)(Sub() objInOut.pdmProcesarXML(sGuion, sCsv, TestDb.ConnectionString, NetComponentes.NetBDAdaptador.Identificador.TipoMySql))

            ' No transaction of the import is left open on this database.
            Assert.Equal(0L, CLng(fcnEscalar("SELECT COUNT(*) FROM information_schema.INNODB_TRX t JOIN information_schema.PROCESSLIST p ON p.ID = t.trx_mysql_thread_id WHERE p.DB = DATABASE()")))
        Finally
            ' Removes the CSV and the script even when an assertion fails.
            IO.Directory.Delete(sCarpeta, True)
        End Try
    End Sub
End Class
