' Base class of file helpers used by the file adaptors. It opens text streams into fields that
' subclasses read, loads and writes XML, reads attributes and child tags, and copies, moves,
' deletes, lists and renames files. It also zips and unzips with SharpZipLib and downloads files
' over the network. The stream and XML fields are state left for subclasses: for example,
' pdmCargarArchivo sets oArchivoAleer, and the caller reads it and closes it. Most methods catch
' any exception and throw a new plain Exception whose message is the full text of the original,
' stack trace included.
Option Strict On
Imports System.IO
Imports ICSharpCode.SharpZipLib
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Xml

Public Class cseArchivos
    Protected Friend oArchivoAleer As StreamReader
    Protected Friend oArchivoEscribir As StreamWriter
    Protected Friend oArchivoXml As New XmlDataDocument()
    Protected Friend oXmlTextReader As XmlTextReader
    Protected Friend myXmlTextWriter As XmlTextWriter
    Protected Friend myXmlWriter As System.Xml.XmlWriter

    ''' <summary>
    ''' Opens the reader and keeps it in oArchivoAleer without reading; a missing file shows up as a
    ''' wrapped Exception, not a FileNotFoundException.
    ''' </summary>
    Protected Friend Sub pdmCargarArchivo(ByVal oPathNombreArchivo As String)
        Try
            Dim archivo As StreamReader = New StreamReader(oPathNombreArchivo)
            oArchivoAleer = archivo
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub

    Public Sub pdmCargarArchivoXML(ByVal _nombrearchivo As String)
        Try
            Using bufferedReader As FileStream = New FileStream(_nombrearchivo, IO.FileMode.Open, IO.FileAccess.Read)
            ' With no resolver, Load does not fetch external entities or DTDs that the document
            ' references.
            oArchivoXml.XmlResolver = Nothing
            oArchivoXml.Load(bufferedReader)
            bufferedReader.Close()
            End Using
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub

    Protected Friend Sub pdmCrearArchivoXml(ByVal oPathNombreArchivo As String)
        Try
            ' XmlWriter.Create creates or overwrites the file; the writer stays open in
            ' myXmlWriter until the caller closes it.
            myXmlWriter = XmlWriter.Create(oPathNombreArchivo)
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub

    Public Sub subCrearArchivoXML(ByVal _nombrearchivo As String)
        Try
            myXmlTextWriter = New XmlTextWriter(_nombrearchivo, System.Text.Encoding.UTF8)
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub
    Public Function fcnLeerAtributos(ByVal _xmlnodo As XmlNode, ByVal _nombreatributo As String, ByVal _valorxdefecto As String) As String
        Dim _valor As String = ""
        Try
            ' GetNamedItem returns Nothing for a missing attribute, which returns the default. An
            ' empty value equals Nothing in VB string comparison, so an empty attribute returns the
            ' default too.
            If _xmlnodo.Attributes.GetNamedItem(_nombreatributo) Is Nothing OrElse _xmlnodo.Attributes.GetNamedItem(_nombreatributo).Value = Nothing Then
                _valor = _valorxdefecto
            Else
                _valor = _xmlnodo.Attributes.GetNamedItem(_nombreatributo).Value
            End If
            Return _valor
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Walks the children of every node in the list and returns name,text pairs with the text
    ''' trimmed. An empty _nombretag keeps every child; otherwise only children with exactly that
    ''' name are kept. For &lt;r&gt;&lt;a&gt; x &lt;/a&gt;&lt;b&gt;y&lt;/b&gt;&lt;/r&gt; with no tag
    ''' this gives a,x and b,y. The text may itself contain commas, so only the first comma
    ''' separates the name from the value.
    ''' </summary>
    Public Function fcnLeerTag(ByVal _xmlnodo As XmlNodeList, Optional ByVal _nombretag As String = "", Optional ByVal _valorxdefecto As String = "") As List(Of String)
        'nombre del tag
        'valor del tag
        Dim _lstvalores As New List(Of String)
        Try
            For i As Integer = 0 To _xmlnodo.Count - 1
                For j As Integer = 0 To _xmlnodo(i).ChildNodes.Count - 1
                    _xmlnodo(i).ChildNodes.Item(0).InnerText.Trim()
                    If _nombretag = "" Then
                        _lstvalores.Add(_xmlnodo(i).ChildNodes.Item(j).Name + "," + _xmlnodo(i).ChildNodes.Item(j).InnerText.Trim())
                    Else
                        If _xmlnodo(i).ChildNodes.Item(j).Name = _nombretag Then
                            _lstvalores.Add(_xmlnodo(i).ChildNodes.Item(j).Name + "," + _xmlnodo(i).ChildNodes.Item(j).InnerText.Trim())
                        End If
                    End If
                Next
            Next
            Return _lstvalores
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        Finally
        End Try
    End Function

    Public Function fcnModificarAtributos(ByVal _xmlnodo As XmlNode, ByVal _nombreatributo As String, ByVal _nuevodato As String, ByVal _valorxdefecto As String) As Boolean
        Try
            ' For a missing attribute GetNamedItem returns Nothing, so this throws a wrapped
            ' exception instead of adding the attribute.
            _xmlnodo.Attributes.GetNamedItem(_nombreatributo).Value = _nuevodato
            Return True
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try

    End Function

    Protected Friend Sub pdmEscribirArchivo(ByVal oPathNombreArchivo As String)
        Try
            ' StreamWriter creates the file or overwrites an existing one; the open writer is left
            ' in oArchivoEscribir for the caller to write to and close.
            Dim archivo As StreamWriter = New StreamWriter(oPathNombreArchivo)
            oArchivoEscribir = archivo
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub

    Public Function fcnCopiarArchivo(ByVal _origen As String, ByVal _destino As String, ByVal _sobreescribir As Boolean) As Boolean
        'Copiar Archivos
        Try
            IO.File.Copy(_origen, _destino, _sobreescribir)
            fcnCopiarArchivo = True
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    Public Function fcnMoverArchivo(ByVal _origen As String, ByVal _destino As String, ByVal _reemplazar As Boolean) As Boolean
        'Mover Archivos/carpetas.  
        Try
            If _reemplazar Then
                ' File.Move fails when the destination exists, so replacing means deleting it
                ' first; without _reemplazar an existing destination raises an error.
                If IO.File.Exists(_destino) Then IO.File.Delete(_destino)
            End If
            IO.File.Move(_origen, _destino)
            fcnMoverArchivo = True
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    Public Function fcnEliminarArchivo(ByVal _origen As String) As Boolean
        Try
            IO.File.Delete(_origen)
            fcnEliminarArchivo = True
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    Public Function fcnListarArchivos(ByVal _carpeta As String, ByVal _extension As String, ByVal _incluirsubdirectorios As Boolean) As List(Of String)
        'Listar archivos
        Dim _lista As List(Of String) = New List(Of String)
        Try
            If _incluirsubdirectorios Then
                ' _extension is passed as a wildcard pattern, such as *.csv, not as a bare
                ' extension.
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(_carpeta, FileIO.SearchOption.SearchAllSubDirectories, _extension)
                    _lista.Add(foundFile)
                Next foundFile
            Else
                For Each foundFile As String In My.Computer.FileSystem.GetFiles(_carpeta, FileIO.SearchOption.SearchTopLevelOnly, _extension)
                    _lista.Add(foundFile)
                Next foundFile
            End If
            Return _lista
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    Public Function fcnVerificarSiExisteArchivo(ByVal _carpetayarchivo As String) As Boolean
        Dim _retorno As Boolean = False
        Try
            _retorno = My.Computer.FileSystem.FileExists(_carpetayarchivo)
            Return _retorno
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function


    Public Sub pdmComprimir(ByVal _carpeta As String, ByVal _filtro As String, ByVal zipFic As String, Optional ByVal _nombreautomatico As Boolean = True)
        Try
            Dim _archivos(0) As String
            ' An empty _carpeta makes _filtro the path of a single file to zip; otherwise _filtro
            ' is a pattern matched in that folder only, without subfolders.
            If _carpeta = "" Then
                _archivos(0) = _filtro
            Else
                _archivos = Directory.GetFiles(_carpeta, _filtro)
            End If
            pdmComprimir(_archivos, zipFic, _nombreautomatico)
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Sub
    Public Sub pdmComprimir(ByVal _archivos() As String, ByVal zipFic As String, Optional ByVal _nombreautomatico As Boolean = False)
        ' Efectuamos la compresión
        Dim _crc32 As New Checksum.Crc32

        ' An empty zipFic means the current folder with an automatic name. With automatic naming
        ' zipFic is a folder: C:\out becomes C:\out\ZIP, then a 12-digit yyMMddHHmmss stamp, then
        ' .zip.
        If zipFic = "" Then
            zipFic = "."
            _nombreautomatico = True
        End If

        If _nombreautomatico Then
            zipFic = zipFic & "\ZIP" & Now.ToString("yyMMddHHmmss") & ".zip"

        End If
        Using zipClass As New Zip.ZipOutputStream(File.Create(zipFic))

        'define the level of compression, 0 is storage, 9 means full compression
        zipClass.SetLevel(6)

        Dim archivo As String
        For Each archivo In _archivos
            Dim fileStream As FileStream = File.OpenRead(archivo)
            ' Each file is read whole into memory. The upper bound Length - 1 gives exactly Length
            ' bytes, an empty file gives an empty array, and a file over Int32.MaxValue bytes
            ' makes Convert.ToInt32 throw.
            Dim buffer(Convert.ToInt32(fileStream.Length - 1)) As Byte
            fileStream.Read(buffer, 0, buffer.Length)

            'Vamos Comprmiendo el archivo
            Dim entry As Zip.ZipEntry = New Zip.ZipEntry(Path.GetFileName(archivo))

            Dim _fileinfo As New FileInfo(archivo)
            entry.DateTime = _fileinfo.LastWriteTime
            entry.Size = fileStream.Length
            fileStream.Close()

            ' The CRC is reset and then computed over the whole buffer, so each entry gets its own
            ' file's value.
            _crc32.Reset()
            _crc32.Update(buffer)

            entry.Crc = _crc32.Value

            zipClass.PutNextEntry(entry)

            zipClass.Write(buffer, 0, buffer.Length)
        Next
        zipClass.Finish()
        zipClass.Close()
        End Using

    End Sub
    Public Function fcnDescomprimir(ByVal _carpeta As String, Optional ByVal _carpetayarchivozip As String = "", Optional _mover As Boolean = False, Optional ByVal _carpetadestino As String = Nothing) As String
        ' A path that does not end in .zip, in any letter case, is taken as a folder and its first
        ' .zip file is used; if there is none, this throws an index error before the Try,
        ' unwrapped.
        If Not _carpetayarchivozip.ToLower.EndsWith(".zip") Then _carpetayarchivozip = Directory.GetFiles(_carpetayarchivozip, "*.zip")(0)

        ' Entry names are joined to _carpeta by plain concatenation, so it must end with a
        ' separator; an empty value becomes .\, the current folder.
        If _carpeta = "" Then _carpeta = ".\"
        Try
            Dim zipFile As New Zip.ZipInputStream(File.OpenRead(_carpetayarchivozip))
            Dim zipEntry As Zip.ZipEntry
            Dim archivo As String = ""

            Dim directorio As String
            Using zipFile
            Do
                zipEntry = zipFile.GetNextEntry()

                If Not zipEntry Is Nothing Then
                    archivo = _carpeta & Path.GetFileName(zipEntry.Name)

                    Dim strmOut As System.IO.FileStream
                    Try
                        strmOut = File.Create(archivo)
                    Catch e11 As System.IO.DirectoryNotFoundException
                        directorio = Path.GetDirectoryName(archivo)
                        Directory.CreateDirectory(directorio)
                        strmOut = File.Create(archivo)
                    End Try

                    Using strmOut
                    Dim size As Integer
                    Dim buffer(2048) As Byte
                    Do
                        size = zipFile.Read(buffer, 0, buffer.Length)
                        If size > 0 Then
                            strmOut.Write(buffer, 0, size)
                        Else
                            Exit Do
                        End If
                    Loop

                    strmOut.Close()
                    End Using
                Else
                    Exit Do
                End If
            Loop While True

            zipFile.Close()
            End Using
            ' _carpetadestino is joined by concatenation too, so it needs a trailing separator.
            ' The function returns the path of the last extracted entry, or an empty string for an
            ' archive with no entries.
            Dim _archivo As New FileInfo(_carpetayarchivozip)
            If _mover Then
                fcnMoverArchivo(_carpetayarchivozip, _carpetadestino + _archivo.Name, True)
            End If
            Return archivo

        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    Public Function fcnContenido(ByVal zipFic As String) As Zip.ZipEntry()
        ' Creamos la clase de lectura.
        Dim zipFile As New Zip.ZipInputStream(File.OpenRead(zipFic))
        Dim zipEntry As Zip.ZipEntry
        Dim nEntry() As Zip.ZipEntry = Nothing
        ' The array grows by one slot per entry through ReDim Preserve; an archive with no entries
        ' returns Nothing, not an empty array.
        Dim count As Integer = -1
        Using zipFile

        ' Vamos obteniendo la lista de los archivos comprimidos.
        zipEntry = zipFile.GetNextEntry()
        Do Until IsNothing(zipEntry)
            count += 1
            ReDim Preserve nEntry(count)
            nEntry(count) = zipEntry
            zipEntry = zipFile.GetNextEntry()
        Loop
        zipFile.Close()
        End Using
        Return nEntry
    End Function

    Public Function fcnDescargarArchivo(ByVal _CarpetaDestino As String, ByVal _URLDireccion As String, ByVal _URLUsuario As String, ByVal _URLClave As String) As Boolean
        Try
            ' DownloadFile takes a full destination file name, so _CarpetaDestino must include the
            ' file name; an existing file at that path makes the call fail.
            My.Computer.Network.DownloadFile(_URLDireccion, _CarpetaDestino, _URLUsuario, _URLClave)
            fcnDescargarArchivo = True
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
    Public Function fcnRenombrarArchivo(ByVal _origen As String, ByVal _nuevo_nombre As String) As Boolean
        'Renombra un archivo
        Try
            ' A missing source is skipped and the function still returns True. RenameFile takes
            ' only the new name, not a path.
            If System.IO.File.Exists(_origen) Then
                My.Computer.FileSystem.RenameFile(_origen, _nuevo_nombre)
            End If
            fcnRenombrarArchivo = True
        Catch ex As System.Exception
            Throw New System.Exception(ex.ToString)
        End Try
    End Function
End Class
