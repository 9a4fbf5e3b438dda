' Reads an XML interface file and runs the data import that file describes. pdmActivar creates the
' IInOut worker, and pdmProcesarXML then streams the XML, dispatching each Comando element by its
' ID attribute. INS opens or closes the data file, LPS loads it, and SQL adds layout entries
' (field names, separator positions, fixed start and width, tables) to shared lists. Once the
' whole file has been read, the non-empty lists are passed to the worker and fcnProcesar writes to
' the database. oExtension is set by INS and read by later LPS commands, so their order in the XML
' matters.
#Region " NetComponentes "
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\data-table-icon.png")> _
Public Class NetInOut
    Inherits System.ComponentModel.Component

#Region " Component Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' The parameterless constructor runs first, so the helper objects exist before the
        ' container takes ownership and disposes this component along with its other members.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        ' objInOut is not created here; it stays Nothing until pdmActivar runs.
        objFunciones = New NetFunciones
        objArchivos = New cseArchivos
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

#End Region

#Region " Declaraciones "
    ''' <summary>
    ''' These lists fill up across the whole interface file and are handed to the importer only
    ''' after the file has been read. pdmProcesarXML clears them at the start of each run.
    ''' </summary>
    Protected Friend lstParametros As New List(Of String)
    ''' <summary>
    ''' Entries are appended in document order, one per attribute. A column's start in lstInicial
    ''' and its width in lstAncho are paired only by their index.
    ''' </summary>
    Protected Friend lstPosicion As New List(Of Int32)
    Protected Friend lstInicial As New List(Of Int32)
    Protected Friend lstAncho As New List(Of Int32)
    Protected Friend lstTabla As New List(Of String)

    Protected objFunciones As NetFunciones
    Protected objArchivos As cseArchivos
    ''' <summary>
    ''' Every command handler and pdmProcesarXML call through this worker, so pdmActivar must have
    ''' been called beforehand.
    ''' </summary>
    Protected objInOut As IInOut
    Protected Friend oTipoArchivo As String
    ''' <summary>
    ''' pdmProcesarXML does not reset this value, so it carries over between commands and between
    ''' runs until an INS command sets CSV or XLS.
    ''' </summary>
    Protected oExtension As String = Nothing

    Public Enum Identificador
        Importacion = 0
        Exportacion = 1
    End Enum

#End Region

#Region " Atributos "
    ''' <summary>
    ''' The enum default is 0, so an unset TipoProceso means Importacion.
    ''' </summary>
    Public Property TipoProceso As Identificador
#End Region

#Region " Metodos "

    Public Sub pdmActivar()
        ' Each Importacion call replaces the worker with a fresh cseInOutArchivo. The Exportacion
        ' branch assigns nothing, so objInOut keeps its earlier value.
        If TipoProceso = Identificador.Importacion Then
            objInOut = New cseInOutArchivo
        ElseIf TipoProceso = Identificador.Exportacion Then
        End If

    End Sub

    Public Sub pdmProcesarXML(ByVal oArchivoInterfaz As String, ByVal oArchivoAProcesar As String, ByVal oConexionString As String, ByVal oTipoBD As NetBDAdaptador.Identificador)
        ' Clearing the lists first keeps a second run from appending its layout to the entries
        ' from the previous run.
        lstParametros.Clear()
        lstPosicion.Clear()
        lstInicial.Clear()
        lstAncho.Clear()
        lstTabla.Clear()
        Using XmlRd As New Xml.XmlTextReader(oArchivoInterfaz)
        XmlRd.WhitespaceHandling = Xml.WhitespaceHandling.None
        ' With no resolver, external resources such as a referenced DTD are not fetched while
        ' parsing.
        XmlRd.XmlResolver = Nothing

        Dim oDoc = XmlRd
        While oDoc.Read()
            Select Case oDoc.NodeType
                Case Xml.XmlNodeType.Element
                    ' Only Comando elements trigger work; text and end-element nodes fall through
                    ' without action.
                    If oDoc.Name = "Comando" Then
                        If oDoc.HasAttributes Then
                            ' Each handler keeps calling MoveToNextAttribute on the same reader,
                            ' so it consumes every attribute after ID and this loop then ends.
                            ' Attributes that a command needs must therefore follow ID.
                            While oDoc.MoveToNextAttribute
                                If oDoc.Name = "ID" Then
                                    If oDoc.Value = "INS" Then
                                        subEjecutarInstruccionINS(oDoc.Name, oDoc.Value, oDoc, oArchivoAProcesar)
                                    End If
                                End If
                                If oDoc.Name = "ID" Then
                                    If oDoc.Value = "TXT" Then
                                        subEjecutarInstruccionTXT(oDoc.Name, oDoc.Value, oDoc)
                                    End If
                                End If
                                If oDoc.Name = "ID" Then
                                    If oDoc.Value = "LPS" Then
                                        subEjecutarInstruccionLPS(oDoc.Name, oDoc.Value, oDoc)
                                    End If
                                End If
                                If oDoc.Name = "ID" Then
                                    If oDoc.Value = "SQL" Then
                                        subEjecutarInstruccionSQL(oDoc.Name, oDoc.Value, oDoc)
                                    End If
                                End If
                            End While
                        End If
                    End If
                Case Xml.XmlNodeType.Text
                Case Xml.XmlNodeType.EndElement
            End Select
        End While
        End Using
        ' Lists are passed only when non-empty, and the functions' return values are discarded.
        If lstParametros.Count > 0 Then
            objInOut.fcnParametros(lstParametros)
        End If
        If lstPosicion.Count > 0 Then
            objInOut.fcnPosicion(lstPosicion)
        End If
        If lstInicial.Count > 0 Then
            objInOut.fcnInicial(lstInicial)
        End If
        If lstAncho.Count > 0 Then
            objInOut.fcnAncho(lstAncho)
        End If
        If lstTabla.Count > 0 Then
            objInOut.fcnTabla(lstTabla)
        End If
        ' This runs after all commands have executed, and its Boolean result is ignored.
        objInOut.fcnProcesar(oConexionString, oTipoBD)
    End Sub

    ''' <summary>
    ''' Each layout attribute appends one entry. For example, FIELDNAME="codigo" POSICION="3" adds
    ''' CODIGO and 3. CInt throws InvalidCastException on a non-numeric POSICION, INICIAL or ANCHO.
    ''' </summary>
    Public Sub subEjecutarInstruccionSQL(ByVal nombre As String, ByVal valor As String, ByVal reader As Xml.XmlTextReader)
        While reader.MoveToNextAttribute()
            If reader.Name = "TIPO" Then
                If reader.Value = "INSERT" Then
                ElseIf reader.Value = "PARAMETRO" Then
                ElseIf reader.Value = "COMMIT" Then
                ElseIf reader.Value = "ROLLBACK" Then
                End If
            ElseIf reader.Name = "TABLA" Then
                lstTabla.Add(reader.Value)
            ElseIf reader.Name = "POSICION" Then
                pdmSetValueSeparador(CInt(reader.Value))
            ElseIf reader.Name = "FIELDNAME" Then
                pdmSetValueParametro(reader.Value)
            ElseIf reader.Name = "INICIAL" Then
                ' The attribute name selects which list pdmSetValueFijo fills, and 0 is passed in
                ' the slot that is not used.
                pdmSetValueFijo(reader.Name, CInt(reader.Value), 0)
            ElseIf reader.Name = "ANCHO" Then
                pdmSetValueFijo(reader.Name, 0, CInt(reader.Value))
            End If
        End While

    End Sub

    Public Sub pdmSetValueParametro(ByVal oParametro As String)
        ' Names are upper-cased, so codigo is forwarded as CODIGO.
        lstParametros.Add(UCase(oParametro))
    End Sub

    Public Sub pdmSetValueFijo(ByVal oTipoValor As String, ByVal oInicial As Integer, ByVal oAncho As Integer)
        ' Only the argument that matches oTipoValor is stored. Any other name adds nothing.
        If oTipoValor = "INICIAL" Then
            lstInicial.Add(oInicial)
        ElseIf oTipoValor = "ANCHO" Then
            lstAncho.Add(oAncho)
        End If
    End Sub
    Public Sub pdmSetValueSeparador(ByVal oPosicion As Int32)
        lstPosicion.Add(oPosicion)
    End Sub
    Public Sub subEjecutarInstruccionTXT(ByVal nombre As String, ByVal valor As String, ByVal reader As Xml.XmlTextReader)

    End Sub
    ''' <summary>
    ''' The action is chosen only after all attributes have been read, so TIPO and EXTENSION may
    ''' come in either order. For example, TIPO="ABRIR" EXTENSION="CSV" sets the path, activates the
    ''' worker with "CSV", and opens the file.
    ''' </summary>
    Public Sub subEjecutarInstruccionINS(ByVal nombre As String, ByVal valor As String, ByVal reader As Xml.XmlTextReader, ByVal archivoaprocesar As String)
        Dim oTipoAccion As String = Nothing
        While reader.MoveToNextAttribute()
            If reader.Name = "TIPO" Then
                If reader.Value = "ABRIR" Then
                    oTipoAccion = "ABRIR"
                ElseIf reader.Value = "CERRAR" Then
                    oTipoAccion = "CERRAR"
                End If
            End If
            ' Values other than CSV or XLS leave oExtension unchanged.
            If reader.Name = "EXTENSION" Then
                If reader.Value = "CSV" Then
                    oExtension = "CSV"
                ElseIf reader.Value = "XLS" Then
                    oExtension = "XLS"
                End If
            End If

        End While
        If oTipoAccion = "ABRIR" Then
            ' The path is assigned before pdmAbrir because IInOut.pdmAbrir takes no argument and
            ' reads the file from this property.
            objInOut.MiPathNombreArchivo = archivoaprocesar
            objInOut.pdmActivar(oExtension)
            objInOut.pdmAbrir()
        ElseIf oTipoAccion = "CERRAR" Then
            objInOut.pdmCerrar()
        End If
    End Sub
    ''' <summary>
    ''' The branch taken depends on the oExtension left by an earlier INS command. TIPO="ARCHIVO"
    ''' loads lines for CSV or any other extension except XLS; XLS files are loaded as a table in
    ''' the SEPARADOR branch instead.
    ''' </summary>
    Public Sub subEjecutarInstruccionLPS(ByVal nombre As String, ByVal valor As String, ByVal reader As Xml.XmlTextReader)
        While reader.MoveToNextAttribute()
            If reader.Name = "TIPO" Then
                If reader.Value = "ARCHIVO" Then
                    Select Case oExtension
                        Case "CSV"
                            objInOut.fcnCargarArchivo()
                        Case "XLS"
                        Case Else
                            objInOut.fcnCargarArchivo()
                    End Select
                End If
            End If
            ' Attribute order decides when the separator takes effect. With SEPARADOR=";"
            ' TIPO="ARCHIVO", the separator is set before a CSV load, but with the reverse order
            ' the file is loaded first.
            If reader.Name = "SEPARADOR" Then
                If oExtension = "XLS" Then
                    objInOut.Separador = reader.Value
                    ' Separador is assigned before the table load so the loader sees the new
                    ' value.
                    objInOut.fcnCargarArchivoEnDatable()
                Else
                    objInOut.Separador = reader.Value
                End If
            End If
        End While
    End Sub


#End Region

End Class
#End Region
