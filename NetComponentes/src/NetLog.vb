Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Xml
Imports NetComponentes.NetFunciones

<System.Drawing.ToolboxBitmapAttribute("C:\DesarrolloPuntoNet\Iconos\x16\eye-icon.png")> Public Class NetLog
    Inherits System.ComponentModel.Component

    'Requerido por el Diseñador de componentes
    Private components As System.ComponentModel.IContainer

    Private objFunciones As New NetFunciones
    Private objInfoArchivo As System.IO.FileInfo
    Private objArchivos As New NetManejodeArchivos
    Private oCantidadErrores As Int64
    Private oNombreArchivo As String

    Friend WithEvents NetArchivos As NetManejodeArchivos

    ''' <summary>
    ''' Image indexes for fcnMostrarEstado, in the forms' shared ImageList (the same icon order as
    ''' NetPermisos): 1 is the one fcnMostrarEstado counts as an error, 7 the door-out icon, 10 the
    ''' setting-tools icon.
    ''' </summary>
    Public Enum Identificador As Integer
        ICONO_ERROR = 1
        SALIR = 7
        ICONO_SISTEMA = 10
    End Enum

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Component reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
    End Sub


#Region " Métodos Públicos"

    ''' <summary>
    ''' Each entry is a line starting with "Log: " followed by the time and date, then the message
    ''' indented with "   :". It is flushed at once so readers see it immediately.
    ''' </summary>
    Public Shared Sub pdmLog(ByVal oMensaje As String, ByVal olinea As System.IO.TextWriter)
        ' Publica la información en el LOG
        olinea.Write(vbCrLf & "Log: ")
        olinea.WriteLine("{0} {1}", DateTime.Now.ToLongTimeString, DateTime.Now.ToLongDateString())
        olinea.WriteLine("   :{0}", oMensaje)
        ' Actualizamos la información de nuestro Log virtual posterior a la escritura 
        olinea.Flush()
    End Sub
    ''' <summary>
    ''' Reads to the end of the file and closes the reader it receives. No line is kept, so the
    ''' reader cannot be used after this call.
    ''' </summary>
    Public Shared Sub pdmDumpLog(ByVal oArchivoleer As StreamReader)
        'Esta sub sirve para volcar el contenido del log en caso de querer monitorear desde pantalla
        Dim oLinea As String = oArchivoleer.ReadLine
        While Not oLinea Is Nothing
            'Leo la siguiente línea 
            oLinea = oArchivoleer.ReadLine
        End While
        ' Cerramos el archivo leído
        oArchivoleer.Close()
    End Sub
    Public Sub pdmLog(ByVal oPath As String, ByVal oMensaje As String, ByVal oCapturaImagen As Boolean)
        'Variables
        Dim oListaAdjuntos As New List(Of String)
        'Obtengo el nombre del log
        Dim oNombreArchivo As String = fcnDevolverNombredeArchivo()
        Dim oPathDeArchivo As String = Nothing
        Try
            'Valido el path a ingresar, si el que me pasan no existe tomo el de la aplicación 
            If System.IO.Directory.Exists(oPath) Then
                'Trabajo con lo que recibo
            Else
                oPath = My.Application.Info.DirectoryPath
            End If

            'Valido si el archivo existe, en caso de que exista chequeo su tamaño
            If System.IO.File.Exists(oPath & "\log.txt") Then
                'Obtengo el archivo en memoria
                objInfoArchivo = New System.IO.FileInfo(oPath & "\log.txt")
                'Instancio el archivo
                objArchivos = New NetManejodeArchivos
                'Chequeo su tamaño
                If objInfoArchivo.Length >= 300000 Then
                    'Lo paso a rename porque ya está al límite
                    objArchivos.fcnRenombrarArchivo(oPath & "\log.txt", oNombreArchivo & "_log" & ".txt")
                End If
            End If

            'Cuando tengo que capturar tiene que comprimir el archivo
            If oCapturaImagen Then
                'Si tengo que capturar imagen lo hago
                pdmCapturarImagen(oPath, oNombreArchivo)
                'Asigno el nombre del archivo
                oPathDeArchivo = oPath & "\" & oNombreArchivo
                'Escribo en el archivo
                Using w As StreamWriter = File.AppendText(oPathDeArchivo & ".txt")
                    pdmLog(oMensaje, w)
                    w.Close()
                End Using
                'Leo el archivo
                Using r As StreamReader = File.OpenText(oPathDeArchivo & ".txt")
                    pdmDumpLog(r)
                End Using
                'Agrego a la lista a comprimir
                oListaAdjuntos.Add(oPathDeArchivo & ".txt")
                'Agrego la imagen a la lista de adjuntos
                oListaAdjuntos.Add(oPathDeArchivo & ".jpg")
                'Llamo a la rutina de compresion
                objArchivos.fcnComprimir(oListaAdjuntos, oPath, oNombreArchivo, True, False, False)
            Else
                'Escribo el log como siempre
                Using w As StreamWriter = File.AppendText(oPath & "\log.txt")
                    pdmLog(oMensaje, w)
                    w.Close()
                End Using
                ' Leo el archivo
                Using r As StreamReader = File.OpenText(oPath & "\log.txt")
                    pdmDumpLog(r)
                End Using
            End If

        Catch ex As Exception
            ' Every failure, including a missing folder that cannot be written, reaches the caller
            ' as a plain Exception with this prefix. The original exception is not kept as the
            ' inner exception.
            Throw New Exception("Error en archivo log " & ex.Message)
        End Try
    End Sub

    Public Function fcnMostrarEstado(ByVal oListview As ListView, ByVal oTexto As String, ByVal oCapturaImagen As Boolean, ByVal oImagen As Integer, ByVal oPath As String, Optional ByVal oTabPage As TabPage = Nothing) As Boolean
        'Incrementar el estado en la pestaña del log de errores
        'El oImage representa el indice de la colección de Images del iconignos del listView
        Try
            oListview.Refresh()
            ' The row is added before logging, so it stays visible even when the log write fails
            ' and this returns False.
            oListview.Items.Add(New ListViewItem(New String() {" ", oTexto}, oImagen)).EnsureVisible()
            ' Only image index 1 counts as an error. The count lives in this instance and is never
            ' reset, so the tab shows the total since the component was created.
            If oImagen = Identificador.ICONO_ERROR Then
                'Si es error lo meto en la cantidad de error para que ponga el (n)
                oCantidadErrores = oCantidadErrores + 1
                If oTabPage IsNot Nothing Then
                    oTabPage.Text = "[ " & oCantidadErrores & " ] Errores "
                End If
            End If
            'LLamo a la rutina del log de errores
            pdmLog(oPath, oTexto, False)
            Return True
        Catch ex As Exception
            ' Every exception is turned into False, including the one pdmLog throws, so callers
            ' get no cause.
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Gives 14 digits, from the year down to the second. It also overwrites the oNombreArchivo
    ''' field, so two calls in the same second give the same name and write to the same files.
    ''' </summary>
    Private Function fcnDevolverNombredeArchivo() As String
        oNombreArchivo = Nothing
        oNombreArchivo = Format(Now, "yyyyMMddHHmmss")
        Return oNombreArchivo
    End Function

    Public Function fcnLogXML(ByVal odtPropietario As DataTable, ByVal oExcepcion As Exception, ByVal oPath As String, ByVal oID_Usuario As String, ByVal oNombreUsuario As String) As String

        'Variables
        Dim oListaAdjuntos As New List(Of String)
        Dim oNombreArchivo As String
        Dim oPathDeArchivo As String
        Dim oPathZip As String

        'Validaciones en el path
        'Valido el path a ingresar, si el que me pasan no existe tomo el de la aplicación 
        If System.IO.Directory.Exists(oPath) Then
            'Trabajo con lo que recibo
        Else
            oPath = My.Application.Info.DirectoryPath
        End If

        'Obtengo los datos del esquema
        Dim oRow As DataRow = odtPropietario.Rows(0)

        'Nombre e imagen del archivo compactado
        oNombreArchivo = oRow("cuit").ToString & fcnDevolverNombredeArchivo()
        ' The cuit prefix plus the seconds timestamp makes the screenshot, the XML and the
        ' compressed file share one base name.
        oPathDeArchivo = oPath & "\" & oNombreArchivo

        'Genero la imagen
        pdmCapturarImagen(oPath, oNombreArchivo)
        pdmCrearIncidenciaXMl(oRow, oExcepcion, oPath, oNombreArchivo, oID_Usuario, oNombreUsuario)
        'Cargo los archivos a la lista que se va a comprimir
        oListaAdjuntos.Add(oPathDeArchivo & ".jpg")
        ' Both files are written above before being listed, because fcnComprimir receives their
        ' paths.
        oListaAdjuntos.Add(oPathDeArchivo & ".xml")
        'Llamo a la rutina de compresion para tener el único gzip con todo adentro
        oPathZip = objArchivos.fcnComprimir(oListaAdjuntos, oPath, oNombreArchivo, True, False, False)
        'Devuelvo el path del comprimido por cualquier cosa
        Return oPathZip

    End Function

#End Region

#Region "Métodos Privados"

    Private Sub pdmCrearIncidenciaXMl(ByVal oRow As DataRow, ByVal oExcepcion As Exception, ByVal oPath As String, ByVal oNombreArchivo As String, ByVal oID_Usuario As String, ByVal oNombreUsuario As String)

        'Creo el xml
        NetArchivos.subCrearArchivoXML(oPath & "\" & oNombreArchivo & ".xml")

        Try
            'Inicio del log con su serializacion
            With NetArchivos

                'Comienzo con el documento
                .myXmlTextWriter.WriteStartDocument(False)

                'Etiqueta raiz llamada "Incidencia"
                .myXmlTextWriter.WriteStartElement("Incidencia")

                'Etiquetas de identificación del log
                .myXmlTextWriter.WriteStartElement("ID")
                ' The values below are fixed literals. Only ID_Registro, the owner, terminal,
                ' user, OS, memory and error fields come from input or the machine.
                .myXmlTextWriter.WriteStartElement("TipoMensaje")
                .myXmlTextWriter.WriteString("001")
                .myXmlTextWriter.WriteEndElement()

                .myXmlTextWriter.WriteStartElement("ID_Registro")
                .myXmlTextWriter.WriteString(oRow("cuit").ToString & objFunciones.fcnFechaActualSinFormatoyyyyMMddHHmmss)
                .myXmlTextWriter.WriteEndElement()
                .myXmlTextWriter.WriteEndElement()
                'Fin de las etiquetas de identificación del log

                'Etiqueta "Propietario":
                .myXmlTextWriter.WriteStartElement("Propietario")

                'Etiqueta ("Nombre", valor):
                .myXmlTextWriter.WriteStartElement("Nombre")
                .myXmlTextWriter.WriteString(oRow("nombre").ToString)
                .myXmlTextWriter.WriteEndElement() 'Fin Etiqueta "Nombre"

                'Etiqueta ("Cuit", valor):
                .myXmlTextWriter.WriteStartElement("Cuit")
                .myXmlTextWriter.WriteString(oRow("cuit").ToString)
                .myXmlTextWriter.WriteEndElement() 'Fin Etiqueta "Cuit"

                'Etiqueta ("Licencia", valor):
                .myXmlTextWriter.WriteStartElement("Licencia")
                .myXmlTextWriter.WriteString("Licencia")
                .myXmlTextWriter.WriteEndElement() 'Fin Etiqueta "Licencia"

                'Fin etiqueta "Propietario"
                .myXmlTextWriter.WriteEndElement()

                'Etiqueta "Terminal":
                .myXmlTextWriter.WriteStartElement("Terminal")

                .myXmlTextWriter.WriteStartElement("Tipo")
                .myXmlTextWriter.WriteString("PC")
                .myXmlTextWriter.WriteEndElement() 'Fin Etiqueta "Tipo"

                ' Etiqueta ("Nombre", valor):
                .myXmlTextWriter.WriteStartElement("Nombre")
                .myXmlTextWriter.WriteString(My.Computer.Name)
                .myXmlTextWriter.WriteEndElement() 'Fin Etiqueta "Nombre"

                'Fin Etiqueta "Terminal"
                .myXmlTextWriter.WriteEndElement()

                'Etiqueta "Usuario":
                .myXmlTextWriter.WriteStartElement("Usuario")

                ' Etiqueta ("ID_Usuario", valor):
                .myXmlTextWriter.WriteStartElement("ID_Usuario")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(oID_Usuario)

                ' Fin Etiqueta "ID_Usuario"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("NombreUsuario", valor):
                .myXmlTextWriter.WriteStartElement("NombreUsuario")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(oNombreUsuario)

                ' Fin Etiqueta "NombreUsuario"
                .myXmlTextWriter.WriteEndElement()

                'Fin Etiqueta "Usuario"
                .myXmlTextWriter.WriteEndElement()

                'Etiqueta "Sistema":
                .myXmlTextWriter.WriteStartElement("Sistema")

                ' Etiqueta ("nombre", valor):
                .myXmlTextWriter.WriteStartElement("Nombre")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString("TORROTIA")

                ' Fin Etiqueta "Nombre"
                .myXmlTextWriter.WriteEndElement()

                'Etiqueta ("Version", valor):
                .myXmlTextWriter.WriteStartElement("Version")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString("3.0.0.0")

                'Fin Etiqueta "Version"
                .myXmlTextWriter.WriteEndElement()

                ' Fin Etiqueta "Sistema"
                .myXmlTextWriter.WriteEndElement()

                'Etiqueta "SistemaOS":
                .myXmlTextWriter.WriteStartElement("SistemaOS")

                ' Etiqueta ("Nombre", valor):
                .myXmlTextWriter.WriteStartElement("NombreOS")
                .myXmlTextWriter.WriteString(My.Computer.Info.OSFullName)

                ' Fin Etiqueta "Nombre"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("Version", valor):
                .myXmlTextWriter.WriteStartElement("VersionOS")
                .myXmlTextWriter.WriteString(My.Computer.Info.OSVersion)

                'Fin Etiqueta "Versión"
                .myXmlTextWriter.WriteEndElement()

                ' Fin Etiqueta "SistemaOS"
                .myXmlTextWriter.WriteEndElement()

                'Etiqueta "Motor"
                .myXmlTextWriter.WriteStartElement("Motor")

                ' Etiqueta ("Nombre", valor):
                .myXmlTextWriter.WriteStartElement("Nombre")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString("MYSQL")

                ' Fin Etiqueta "Nombre"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("Version", valor):
                .myXmlTextWriter.WriteStartElement("Version")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString("5.0")

                'Fin Etiqueta "Version"
                .myXmlTextWriter.WriteEndElement()

                'fin de la etiqueta "Motor"
                .myXmlTextWriter.WriteEndElement()

                'comienza Memoria
                .myXmlTextWriter.WriteStartElement("Memoria")

                ' Etiqueta ("Fisica", valor):
                .myXmlTextWriter.WriteStartElement("FisicaTotal")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(My.Computer.Info.TotalPhysicalMemory.ToString)
                ' Fin Etiqueta "FisicaTotal"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("FisicaLibre", valor):
                .myXmlTextWriter.WriteStartElement("FisicaLibre")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(My.Computer.Info.AvailablePhysicalMemory.ToString)
                ' Fin Etiqueta "FisicaLibre"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("VirtualTotal", valor):
                .myXmlTextWriter.WriteStartElement("VirtualTotal")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(My.Computer.Info.TotalVirtualMemory.ToString)
                ' Fin Etiqueta "vitrualTotal"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("VirtualLibre", valor):
                .myXmlTextWriter.WriteStartElement("VirtualLibre")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(My.Computer.Info.AvailableVirtualMemory.ToString)
                ' Fin Etiqueta "VirtualLibre"
                .myXmlTextWriter.WriteEndElement()


                'Fin Memoria
                .myXmlTextWriter.WriteEndElement()

                'Comenzamos con el error
                .myXmlTextWriter.WriteStartElement("Error")

                ' Etiqueta ("tipoError", valor):
                .myXmlTextWriter.WriteStartElement("TipoError")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(oExcepcion.GetType.ToString)
                ' Fin Etiqueta "tipoError"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("FechaRegistro", valor):
                .myXmlTextWriter.WriteStartElement("FechaRegistro")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(objFunciones.fcnFechaActualyyyyMMddHHmmss)
                ' Fin Etiqueta "FechaRegistro"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("StackTrace", valor):
                .myXmlTextWriter.WriteStartElement("StackTrace")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(oExcepcion.StackTrace)
                ' Fin Etiqueta "StackTrace"
                .myXmlTextWriter.WriteEndElement()


                ' Etiqueta ("Mensaje", valor):
                .myXmlTextWriter.WriteStartElement("Mensaje")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(oExcepcion.Message)
                ' Fin Etiqueta "Mensaje"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("Descripcion", valor):
                .myXmlTextWriter.WriteStartElement("Descripcion")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString(oExcepcion.ToString)
                ' Fin Etiqueta "Descripcion"
                .myXmlTextWriter.WriteEndElement()

                ' Etiqueta ("Codigo", valor):
                .myXmlTextWriter.WriteStartElement("CodigoError")

                ' Poner valor que contenga la etiqueta.
                .myXmlTextWriter.WriteString("0")
                ' Fin Etiqueta "Codigo"
                .myXmlTextWriter.WriteEndElement()


                'Fin Error
                .myXmlTextWriter.WriteEndElement()

                ' Fin Etiqueta raiz "Incidencia"
                .myXmlTextWriter.WriteEndElement()

                ' Escribimos en el XML.
                .myXmlTextWriter.Flush()

                ' Terminar de escribir, cerrando el Archivo.
                .myXmlTextWriter.Close()
            End With
        Catch ex As Exception
            ' Any failure while writing reaches the caller as a new Exception with no message and
            ' no inner exception, so the cause is only visible inside this method.
            Throw New Exception()
        End Try

    End Sub

    Private Sub pdmCapturarImagen(ByVal oPath As String, ByVal oNombreArchivo As String)
        'Rutina que captura la imagen
        Try
            'Variables
            Dim oTamañoImagen As Size
            Dim oBitMap As Bitmap
            Dim oGraphics As Graphics
            Dim oImagen As Image
            Dim oPathArchivo As String
            'Resolución de pantalla para obtener la figura;
            oTamañoImagen = Screen.PrimaryScreen.Bounds.Size
            'Creo el bitmap
            oBitMap = New Bitmap(oTamañoImagen.Width, oTamañoImagen.Height)
            'Creo el graphic con la información de pantalla
            oGraphics = Graphics.FromImage(oBitMap)
            'Copio la imagen
            oGraphics.CopyFromScreen(0, 0, 0, 0, oTamañoImagen)
            ' Image.Save(path) with no format uses the bitmap's raw format, so the .jpg extension
            ' alone does not choose the encoder.
            oImagen = oBitMap
            'Armo el path del archivo imagen
            oPathArchivo = oPath & "\" & oNombreArchivo & ".jpg"
            'Grabo el archivo
            ' Written through a FileStream: the imaging library opens a file name on its own, and
            ' outside Windows it does not read the backslashes of the path as folders.
            Using oArchivo As New FileStream(oPathArchivo, FileMode.Create)
                oImagen.Save(oArchivo, oImagen.RawFormat)
            End Using
        Catch ex As Exception
            Throw New Exception("Error al generar la imagen.. " & ex.Message)
        End Try
    End Sub
#End Region

End Class
