' Gathers file, folder, XML and zip helpers into one designer component that a form or container
' can host. The load and create methods open readers and writers and store them in public fields,
' so the caller then reads, writes and closes them; Dispose only releases the designer container,
' not those streams. The XML helpers work on nodes the caller takes from oArchivoXml after
' pdmCargarArchivoXML. Most methods catch any failure and throw a plain Exception whose message is
' "Error en archivo log " plus the original message, without the original as inner exception, so
' callers cannot catch by specific type.
Imports System.IO


<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\file-manager-icon.png")> _
Public Class NetManejodeArchivos
    Inherits System.ComponentModel.Component

#Region " Código generado por el Diseñador de componentes "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Chains to the parameterless constructor so InitializeComponent runs first; adding to the
        ' container lets the owning form dispose this component together with its other
        ' components.
        MyClass.New()

        'Requerido para admitir el Diseñador de componentes
        If Not (container Is Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'El Diseñador de componentes requiere esta llamada.
        InitializeComponent()

    End Sub

    'Component reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            ' Runs in Finally so the base component is released even if disposing the inner
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de componentes
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de componentes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

    ''' <summary>
    ''' Set by pdmCargarArchivo; the caller reads from it and must close it, as nothing in this
    ''' class does.
    ''' </summary>
    Public oArchivoAleer As StreamReader
    ''' <summary>
    ''' Set by pdmEscribirArchivo; text written to it reaches the file only after the caller flushes
    ''' or closes it.
    ''' </summary>
    Public oArchivoEscribir As StreamWriter
    ''' <summary>
    ''' Created with the component and refilled by each pdmCargarArchivoXML call, since Load
    ''' discards whatever was loaded before.
    ''' </summary>
    Public oArchivoXml As New System.Xml.XmlDataDocument
    Public oXmlTextReader As System.Xml.XmlTextReader
    ''' <summary>
    ''' Set by subCrearArchivoXML.
    ''' </summary>
    Public myXmlTextWriter As System.Xml.XmlTextWriter
    ''' <summary>
    ''' Set by pdmCrearArchivoXmlAtributos; separate from myXmlTextWriter, so each must be completed
    ''' and closed on its own.
    ''' </summary>
    Public myXmlWriter As System.Xml.XmlWriter

#Region " Lectura "
    Public Sub pdmCargarArchivo(ByVal oPathNombreArchivo As String)
        ''' <summary>
        ''' Carga el archivo y lo deja listo para leer
        ''' </summary>
        ''' <param name="oPathNombreArchivo"></param>
        ''' <remarks></remarks>

        Try
            Dim oArchivo As StreamReader
            ' The file must already exist; a missing file raises FileNotFoundException, which
            ' reaches the caller as the wrapped Exception below. The reader stays open in
            ' oArchivoAleer.
            oArchivo = New StreamReader(oPathNombreArchivo)
            oArchivoAleer = oArchivo
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Sub

    Public Sub pdmCargarArchivoXML(ByVal _nombrearchivo As String)
        ''' <summary>
        ''' Sub que carga un archivo en XML en memoria
        ''' </summary>
        ''' <param name="_nombrearchivo"></param>
        ''' <remarks></remarks>

        Try

            ' Opened read-only and disposed by Using, so the file is not left locked after Load;
            ' FileMode.Open fails if the file is missing.
            Using oStream As New FileStream(_nombrearchivo, FileMode.Open, FileAccess.Read)
            oArchivoXml.Load(oStream)
            oStream.Close()
            End Using
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try

    End Sub
#End Region

#Region " Escribir "

    Public Sub pdmCrearArchivoXmlAtributos(ByVal oPathNombreArchivo As String)

        Try
            ' XmlWriter.Create with only a path creates or overwrites the file with default
            ' settings; nothing is written until the caller writes to and closes myXmlWriter.
            myXmlWriter = Xml.XmlWriter.Create(oPathNombreArchivo)
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)

        End Try
    End Sub

    Public Sub subCrearArchivoXML(ByVal _nombrearchivo As String)
        ''' <summary>
        ''' Sub que crea un archivo XML para escribir en el
        ''' </summary>
        ''' <param name="_nombrearchivo"></param>
        ''' <remarks></remarks>

        Try
            ' Creates or overwrites the file in UTF-8; the writer stays open in myXmlTextWriter
            ' until the caller closes it.
            myXmlTextWriter = New Xml.XmlTextWriter(_nombrearchivo, System.Text.Encoding.UTF8)
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Función que lee un atributo de un nodo
    ''' </summary>
    ''' <param name="_xmlnodo"></param>
    ''' <param name="_nombreatributo"></param>
    ''' <param name="_valorxdefecto"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function fcnLeerAtributos(ByVal _xmlnodo As Xml.XmlNode, ByVal _nombreatributo As String, ByVal _valorxdefecto As String) As String
        Dim vdato As String = ""

        ' Attributes is Nothing for nodes that are not elements, and a Nothing node fails too;
        ' both end in the wrapped Exception rather than the default value.
        Try

            ' GetNamedItem returns Nothing for a missing attribute, so a missing attribute and one
            ' with an empty value both give the default. VB's "= Nothing" on a String is also true
            ' for "".
            vdato = If(_xmlnodo.Attributes.GetNamedItem(_nombreatributo) Is Nothing OrElse _xmlnodo.Attributes.GetNamedItem(_nombreatributo).Value = Nothing, _valorxdefecto, _xmlnodo.Attributes.GetNamedItem(_nombreatributo).Value)

            Return vdato
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Función que lee todos los hijo de un padre y devuelve los valores en un string
    ''' </summary>
    ''' <param name="_xmlnodo"></param>
    ''' <param name="_nombretag"></param>
    ''' <param name="_valorxdefecto"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function fcnLeerTag(ByVal _xmlnodo As Xml.XmlNodeList, Optional ByVal _nombretag As String = "", Optional ByVal _valorxdefecto As String = "") As List(Of String)
        ' Each result is "name,text" with the text trimmed; because XML names cannot contain a
        ' comma, callers can split on the first comma even when the text has commas.
        Dim vlista As New List(Of String)

        Try

            ' Only direct children of each node are visited; deeper descendants count only through
            ' their parent's InnerText. Example: for <item><codigo> 7
            ' </codigo><tipo>A</tipo></item> with no tag this gives "codigo,7" and "tipo,A"; with
            ' _nombretag "tipo" only "tipo,A".
            For i As Integer = 0 To _xmlnodo.Count - 1
                For x As Integer = 0 To _xmlnodo(i).ChildNodes.Count - 1
                    Dim vdato As String = _xmlnodo(i).ChildNodes.Item(0).InnerText.Trim
                    If _nombretag = "" Then ' si el nombre de la propiedad esta vacio devuelve todos los tag hijos
                        ' With no tag, every child node is listed, including text or comment
                        ' nodes, which appear under names such as "#text".
                        vlista.Add(_xmlnodo(i).ChildNodes.Item(x).Name & "," & _xmlnodo(i).ChildNodes.Item(x).InnerText.Trim)
                    Else    ' si el nombre de la propiedad se encuentra cargado entonces solo devuelve el misno
                        ' Name is the qualified name, so a prefixed tag such as "x:tipo" must be
                        ' passed with its prefix.
                        If _xmlnodo(i).ChildNodes.Item(x).Name = _nombretag Then vlista.Add(_xmlnodo(i).ChildNodes.Item(x).Name & "," & _xmlnodo(i).ChildNodes.Item(x).InnerText.Trim)
                    End If
                Next
            Next


            Return vlista
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        Finally

        End Try

    End Function

    Public Function fcnModificarAtributos(ByVal _xmlnodo As Xml.XmlNode, ByVal _nombreatributo As String, ByVal _nuevodato As String, ByVal _valorxdefecto As String) As Boolean
        Try

            ' GetNamedItem returns Nothing for a missing attribute, so only existing attributes
            ' can be changed; a missing one or a node without Attributes ends in the wrapped
            ' Exception instead of a False result. The change is made on the in-memory node only,
            ' and nothing here saves the document.
            _xmlnodo.Attributes.GetNamedItem(_nombreatributo).Value = _nuevodato

            Return True
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try

    End Function

    Public Sub pdmEscribirArchivo(ByVal oPathNombreArchivo As String)
        ''' <summary>
        ''' Sub que escribe el archivo parámetro
        ''' </summary>
        ''' <param name="oPathNombreArchivo"></param>
        ''' <remarks></remarks>
        Try
            Dim oArchivo As StreamWriter
            ' The StreamWriter(path) constructor creates the file or truncates an existing one,
            ' writing UTF-8; the writer is left open in oArchivoEscribir.
            oArchivo = New StreamWriter(oPathNombreArchivo)
            oArchivoEscribir = oArchivo

        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Sub

#End Region


    Public Function fcnCopiarArchivo(ByVal _origen As String, ByVal _destino As String, ByVal _sobreescribir As Boolean) As Integer
        ''' <summary>
        ''' 0: No realiza nada 1: se copió
        ''' </summary>
        ''' <param name="_origen"></param>
        ''' <param name="_destino"></param>
        ''' <param name="_sobreescribir"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Dim vRetorno As Integer = 0

        Try

            ' An empty origin or an origin equal to the destination returns 0 without touching any
            ' file; the comparison is on the strings as given, so two spellings of one path still
            ' reach File.Copy. Example: ("a.txt", "b.txt", False) copies and returns 1, but fails
            ' if b.txt exists because overwrite is off.
            If _origen <> "" Then
                If _origen <> _destino Then
                    System.IO.File.Copy(_origen, _destino, _sobreescribir)
                    vRetorno = 1
                Else
                    vRetorno = 0

                End If

            End If

            Return vRetorno
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Sub que mueve un archivo y si el destino existe lo borra
    ''' </summary>
    ''' <param name="_origen"></param>
    ''' <param name="_destino"></param>
    Public Function fcnMoverArchivo(ByVal _origen As String, ByVal _destino As String, ByVal _reemplazar As Boolean) As Boolean

        Try

            ' File.Move refuses an existing destination, so with _reemplazar the target is deleted
            ' first; without it an existing destination raises the wrapped Exception. The delete
            ' comes before the move, so if the move then fails the old destination is already
            ' gone.
            If _reemplazar Then
                If System.IO.File.Exists(_destino) Then System.IO.File.Delete(_destino)
            End If

            System.IO.File.Move(_origen, _destino)

            Return True
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnEliminarArchivo(ByVal oPath As String, ByVal oArchivo As String) As Boolean
        ''' <summary>
        ''' Sub que elimina un archivo del path parámetro
        ''' </summary>
        ''' <param name="oPath"></param>
        ''' <param name="oArchivo"></param>
        ''' <remarks></remarks>
        Try
            ' Folder and file name are joined without a separator, so oPath must end in "\":
            ' "C:\temp\" and "a.txt" check "C:\temp\a.txt". True only when a file was deleted,
            ' False when none was there.
            If File.Exists(oPath & oArchivo) Then
                File.Delete(oPath & oArchivo)
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnEliminarDirectorio(ByVal oDirectorio As String) As Boolean
        ''' <summary>
        ''' Sub que elimina un directorio
        ''' </summary>
        ''' <param name="oDirectorio"></param>
        ''' <remarks></remarks>
        Try
            If IO.Directory.Exists(oDirectorio) Then
                ' Deletes recursively with all contents; a folder that is not there still gives
                ' True, so True means the folder is absent afterwards.
                IO.Directory.Delete(oDirectorio, True)
            Else
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnCrearCarpeta(ByVal oPathyNombreCarpeta As String) As Boolean
        ''' <summary>
        ''' Sub que crea una carpeta
        ''' </summary>
        ''' <param name="oPathyNombreCarpeta"></param>
        ''' <remarks></remarks>
        Try
            If System.IO.Directory.Exists(oPathyNombreCarpeta) Then
            Else
                ' CreateDirectory also creates any missing parent folders, and True is returned
                ' whether the folder was created or already existed.
                System.IO.Directory.CreateDirectory(oPathyNombreCarpeta)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnNombreArchivo(ByVal oArchivo As String) As String
        ''' <summary>
        ''' Función que devuelve el nombre del archivo sin el path
        ''' </summary>
        ''' <param name="oArchivo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Try
            ' Returns everything after the last directory separator, e.g. "C:\datos\a.b.txt" gives
            ' "a.b.txt", and an empty string when the path ends in a separator.
            Return Path.GetFileName(oArchivo)
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnNombreArchivoSinExtension(ByVal oArchivo As String) As String
        ''' <summary>
        ''' Función que devuelve el nombre del archivo sin la extension
        ''' </summary>
        ''' <param name="oArchivo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Try
            ' Only the last extension is removed: "a.b.txt" gives "a.b".
            Return Path.GetFileNameWithoutExtension(oArchivo)
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnExtensionArchivo(ByVal oArchivo As String) As String
        ''' <summary>
        ''' Función que devuelve la extension del archivo
        ''' </summary>
        ''' <param name="oArchivo"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Try
            ' The result keeps the leading dot, e.g. ".txt", and is empty for a name without
            ' extension.
            Return Path.GetExtension(oArchivo)
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnEliminarArchivo(ByVal oArchivo As String) As Boolean
        Try
            ' Takes a full path, unlike the two-argument overload; a missing file gives False
            ' without error. fcnComprimir uses this overload to remove its sources.
            If File.Exists(oArchivo) Then
                File.Delete(oArchivo)
                Return True
            End If
            Return False
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Función que lista los archivos de una carpeta
    ''' </summary>
    ''' <param name="_carpeta"></param>
    ''' <param name="_extension"></param>
    ''' <param name="_incluirsubdirectorios"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function fcnListarArchivos(ByVal _carpeta As String, ByVal _extension As String, ByVal _incluirsubdirectorios As Boolean) As List(Of String)
        Dim oLista As New List(Of String)
        Try
            ' _extension is the wildcard pattern handed to GetFiles, such as "*.xml"; the full
            ' paths found are copied into a new List the caller can change.
            If _incluirsubdirectorios Then
                For Each archivo As String In My.Computer.FileSystem.GetFiles _
                       (_carpeta, FileIO.SearchOption.SearchAllSubDirectories, _extension)
                    oLista.Add(archivo)
                Next
                Return oLista
            Else
                For Each archivo As String In My.Computer.FileSystem.GetFiles _
                    (_carpeta, FileIO.SearchOption.SearchTopLevelOnly, _extension)
                    oLista.Add(archivo)
                Next
                Return oLista
            End If
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnVerificarSiExisteArchivo(ByVal _carpetayarchivo As String) As Boolean
        Dim _result As Boolean = False

        Try
            ' FileExists is False for a folder path, so this checks files only.
            If My.Computer.FileSystem.FileExists(_carpetayarchivo) Then
                _result = True
            Else
                _result = False
            End If
            Return _result
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Función que verifica si existe un directorio
    ''' </summary>
    ''' <param name="_carpeta"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function fcnVerificarSiExisteCarpeta(ByVal _carpeta As String) As Boolean
        Dim _result As Boolean = False

        Try

            ' Directory.Exists gives False for a file path and also when the path cannot be
            ' checked, such as an invalid path, instead of throwing.
            If System.IO.Directory.Exists(_carpeta) Then
                _result = True
            Else
                _result = False
            End If

            Return _result
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnComprimir(ByVal _ListaArchivos As List(Of String), ByVal oPath As String, ByVal zipFic As String, ByVal oBorrarArchivos As Boolean, ByVal _nombreautomatico As Boolean, ByVal oIncluirPathdeArchivos As Boolean) As String
        Dim crc32 As New ICSharpCode.SharpZipLib.Checksum.Crc32

        Try
            ' A backslash is always appended, so oPath is given without a trailing separator:
            ' "C:\salida" and "lote" with automatic naming off give "C:\salida\lote.zip".
            oPath = oPath & "\"

            ' An empty name switches to automatic naming with "." as prefix, so the file name is a
            ' dot, the 14-digit timestamp and ".zip".
            If zipFic = "" Then
                zipFic = "."
                _nombreautomatico = True
            End If

            If _nombreautomatico Then
                ' With automatic naming, zipFic is only a prefix followed by a 14-digit timestamp,
                ' and the zip is written in oPath as well.
                zipFic = oPath & zipFic & System.DateTime.Now.ToString("yyyyMMddHHmmss") & ".zip"
            Else
                zipFic = oPath & zipFic & ".zip"
            End If

            ' File.Create overwrites an existing zip of the same name; SetLevel(6) picks the
            ' deflate level on the 0 to 9 scale.
            Using myZip As ICSharpCode.SharpZipLib.Zip.ZipOutputStream = New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(File.Create(zipFic))
            myZip.SetLevel(6)

            For Each item As String In _ListaArchivos
                'Anado al zip.
                Dim fs As FileStream = File.OpenRead(item)
                ' The bound is Length - 1 because VB array bounds are inclusive, so the buffer
                ' holds exactly the file's bytes and an empty file gives a zero-length array. Each
                ' file is read whole into memory; one over the Int32 range fails in
                ' Convert.ToInt32 and ends in the wrapped Exception.
                Dim buffer(Convert.ToInt32(fs.Length - 1)) As Byte
                fs.Read(buffer, 0, buffer.Length)

                Dim pathysd As String = item
                ' Cutting up to the first backslash drops the drive of an absolute path, so
                ' "C:\datos\a.txt" becomes entry "datos\a.txt"; otherwise only "a.txt" is stored,
                ' and equal names from different folders give duplicate entries.
                If oIncluirPathdeArchivos Then
                    Dim ind As Integer = pathysd.IndexOf("\")
                    If ind > -1 Then
                        pathysd = pathysd.Substring(ind + 1).TrimStart()
                    End If
                Else
                    pathysd = System.IO.Path.GetFileName(item)
                End If

                Dim entry As New ICSharpCode.SharpZipLib.Zip.ZipEntry(pathysd)
                Dim fil As New FileInfo(item)
                entry.DateTime = fil.LastWriteTime
                ' Size and CRC are set from the buffered bytes before PutNextEntry writes the
                ' entry header.
                entry.Size = fs.Length


                fs.Close()
                ' The single Crc32 is reset for each file so each entry gets only its own
                ' checksum.
                crc32.Reset()
                crc32.Update(buffer)
                entry.Crc = crc32.Value
                myZip.PutNextEntry(entry)
                myZip.Write(buffer, 0, buffer.Length)

            Next

            myZip.Finish()
            myZip.Close()
            End Using

            ' Sources are deleted only after the zip is finished and closed, and only when every
            ' file was added; a failure earlier jumps to Catch and leaves them in place.
            If oBorrarArchivos Then
                For Each item As String In _ListaArchivos
                    fcnEliminarArchivo(item)
                Next
            End If

            ' Returns the full path of the zip written.
            Return zipFic

        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try


    End Function

    Public Function fcnDescomprimir(ByVal _carpeta As String, Optional ByVal _carpetayarchivozip As String = "", Optional ByVal _mover As Boolean = False, Optional ByVal _carpetadestino As String = Nothing) As String
        ' Descomprime "_carpetayarchivozip" en "_carpeta".

        If Not _carpetayarchivozip.ToLower.EndsWith(".zip") Then
            ' A value not ending in ".zip" is treated as a folder, and the first zip it contains
            ' is used; GetFiles gives no set order, and a folder without zips or an empty string
            ' throws here, before the Try, so that exception is not wrapped.
            Dim archZip() As String
            archZip = System.IO.Directory.GetFiles(_carpetayarchivozip, "*.zip")
            _carpetayarchivozip = archZip(0)
        End If

        ' Entry names are appended to _carpeta with no separator, so it must end in "\"; ".\"
        ' means the current directory.
        If _carpeta = "" Then _carpeta = ".\"

        Try
            Dim Str As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(_carpetayarchivozip))
            Dim hacerMatricula As ICSharpCode.SharpZipLib.Zip.ZipEntry
            Dim nomA As String = ""
            Using Str
            Do
                hacerMatricula = Str.GetNextEntry()
                If hacerMatricula IsNot Nothing Then
                    ' Path.GetFileName drops any folders stored in the entry name, so every entry
                    ' lands directly in _carpeta and a later entry with the same name overwrites
                    ' an earlier one.
                    nomA = _carpeta & "" & (Path.GetFileName(hacerMatricula.Name))
                    Dim fic As FileStream
                    Try
                        fic = File.Create(nomA)
                    Catch ex As System.IO.DirectoryNotFoundException
                        ' Only a missing target folder is handled: it is created and the file is
                        ' created again; other failures go to the outer Catch.
                        Directory.CreateDirectory(Path.GetDirectoryName(nomA))
                        fic = File.Create(nomA)
                    End Try
                    Using fic
                    Dim pudo As Integer
                    ' buf(2048) holds 2049 bytes; Read returns 0 at the end of the current entry,
                    ' which ends the copy loop.
                    Dim buf(2048) As Byte
                    Do
                        pudo = Str.Read(buf, 0, buf.Length)
                        If pudo > 0 Then
                            fic.Write(buf, 0, pudo)
                        Else
                            Exit Do
                        End If
                    Loop
                    fic.Close()
                    End Using
                Else
                    Exit Do
                End If
            Loop
            Str.Close()
            End Using

            Dim fi_out As New IO.FileInfo(_carpetayarchivozip)

            ' The zip is moved into _carpetadestino, joined without separator, replacing any file
            ' of the same name there.
            If _mover Then fcnMoverArchivo(_carpetayarchivozip, _carpetadestino & fi_out.Name, True)

            ' Returns the path of the last extracted entry, or "" when the archive has no entries.
            Return nomA

        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)

        End Try
    End Function

    Public Function fcnContenido(ByVal zipFic As String) As ICSharpCode.SharpZipLib.Zip.ZipEntry()
        ' Lista el contendio de "zipFic".
        Dim Str As New ICSharpCode.SharpZipLib.Zip.ZipInputStream(System.IO.File.OpenRead(zipFic))
        Dim hacerMatricula As ICSharpCode.SharpZipLib.Zip.ZipEntry

        Dim lista As ICSharpCode.SharpZipLib.Zip.ZipEntry() = Nothing
        ' Starting at -1 makes the first ReDim create a one-element array, and the array grows by
        ' one per entry. An archive with no entries returns Nothing, not an empty array. There is
        ' no Try, so failures such as a missing file reach the caller with their own type.
        Dim contador As Integer = -1
        Using Str
        hacerMatricula = Str.GetNextEntry()
        While Not IsNothing((hacerMatricula))
            contador += 1
            ReDim Preserve lista(contador)
            lista(contador) = hacerMatricula
            hacerMatricula = Str.GetNextEntry()
        End While
        Str.Close()
        End Using
        Return lista
    End Function
    Public Function fcnCrearArchivoTemporal(ByVal oData As String) As String
        ' GetTempFileName creates a unique empty file on disk and returns its path; the file is
        ' left for the caller to use and delete.
        Dim tempfile As String = Path.GetTempFileName()
        Dim fs As New FileStream(tempfile, FileMode.Append, FileAccess.Write)
        Dim w As New StreamWriter(fs)

        Try
            ' The new file is empty, so the data starts at its beginning; WriteLine adds a line
            ' break after oData.
            w.BaseStream.Seek(0, SeekOrigin.End)            ' Posiciono para escribir
            w.WriteLine(oData)
            w.Flush()
            ' Closing the writer also closes the FileStream underneath.
            w.Close()
            Return tempfile
        Catch ex As Exception
            ' Unlike the other methods, the new message is the full text of the original
            ' exception, including its type and stack trace.
            Throw New Exception(ex.ToString)

        End Try
    End Function

    Public Function fcnDescargarArchivo(ByVal _CarpetaDestino As String, ByVal _URLDireccion As String, ByVal _URLUsuario As String, ByVal _URLClave As String) As Boolean
        Try

            ' DownloadFile's second argument is the destination file path including the file name,
            ' not only a folder; user and password are sent as credentials.
            My.Computer.Network.DownloadFile(_URLDireccion, _CarpetaDestino, _URLUsuario, _URLClave)


            Return True
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnRenombrarArchivo(ByVal _origen As String, ByVal _nuevo_nombre As String) As Boolean
        Try

            If System.IO.File.Exists(_origen) Then
                ' RenameFile takes a new name only, not a path, so the file stays in its folder; a
                ' missing origin is skipped and still returns True.
                My.Computer.FileSystem.RenameFile(_origen, _nuevo_nombre)
            End If

            Return True
        Catch ex As Exception
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Function

    Public Function fcnDevolverTamanioArchivo(ByVal oPath As String) As Double
        ''' <summary>
        ''' Función que devuelve el tamaño del archivo en KB
        ''' </summary>
        ''' <param name="oPath"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        If oPath <> "" Then
            Dim fi As New IO.FileInfo(oPath)
            If fi.Exists Then
                ' Bytes divided by 1024 and rounded to two decimals: 1536 bytes give 1.5 and 1000
                ' bytes give 0.98. A missing file and an empty path both give 0, the same as an
                ' empty file, and with no Try other errors reach the caller unwrapped.
                Return System.Math.Round((fi.Length / 1024), 2)
            Else
                Return 0
            End If
        Else
            Return 0
        End If
    End Function

End Class
