' Passes each IInOut call that it forwards to an adaptor chosen by pdmActivar: the text adaptor
' for CSV, the Excel adaptor for XLS. pdmActivar must come first, because until then objAdaptador
' is Nothing and each forwarding member throws. A typical order is pdmActivar, then Separador and
' the column lists, then MiPathNombreArchivo and pdmAbrir. After that come loading the data,
' fcnProcesar and pdmCerrar.
Imports System
Public Class cseInOutArchivo
    Inherits cseArchivos
    Implements IInOut
    Protected objLog As NetLog
    Protected objListaString As List(Of String)
    Protected oLinea As String
    Protected objAdaptador As IAdaptador
    Protected Friend oTipoArchivoProcesar As String

    Private oMiPathNombreArchivo As String
    Public Sub New()
        objLog = New NetLog
    End Sub
    Public Property MiPathNombreArchivo() As String Implements IInOut.MiPathNombreArchivo
        Get
            Return oMiPathNombreArchivo
        End Get
        Set(ByVal Value As String)
            oMiPathNombreArchivo = Value
        End Set
    End Property
    ''' <summary>
    ''' MiPathNombreArchivo must be set first. For XLS this opens a workbook connection rather than
    ''' a text reader.
    ''' </summary>
    Public Sub pdmAbrir() Implements IInOut.pdmAbrir
        objAdaptador.pdmAbrir(oMiPathNombreArchivo)
    End Sub

    Public Sub pdmCancelar() Implements IInOut.pdmCancelar

    End Sub

    Public Sub pdmCerrar() Implements IInOut.pdmCerrar
        objAdaptador.pdmCerrar()
    End Sub

    Public Sub pdmConsultarEstado() Implements IInOut.pdmConsultarEstado

    End Sub

    Public Sub pdmGuardar() Implements IInOut.pdmGuardar

    End Sub

    Public Sub pdmImprimir() Implements IInOut.pdmImprimir

    End Sub

    Public Sub pdmLog() Implements IInOut.pdmLog
        objAdaptador.pdmLog()
    End Sub
    ''' <summary>
    ''' For CSV this returns the file's lines; the XLS adaptor returns an empty list, so Excel data
    ''' is read through fcnCargarArchivoEnDatable.
    ''' </summary>
    Public Function fcnCargarArchivo() As System.Collections.Generic.List(Of String) Implements IInOut.fcnCargarArchivo
        Return objAdaptador.fcnCargarArchivo()
    End Function
    Public Sub pdmActivar(ByVal oTipoProceso As String) Implements IInOut.pdmActivar
        ' Each call creates a new adaptor, so settings made on the previous one are lost and must
        ' be set again; a string that matches neither case keeps the current adaptor.
        Select Case oTipoProceso
            Case "CSV"
                objAdaptador = New cseAdaptadorArchivoCSV
            Case "XLS"
                objAdaptador = New cseAdaptadorArchivoXLS
        End Select

    End Sub

    ''' <summary>
    ''' Its meaning depends on the adaptor: a delimiter or FIJO for CSV, the sheet name for XLS.
    ''' </summary>
    Public Property Separador() As String Implements IInOut.Separador
        Get
            Return objAdaptador.Separador
        End Get
        Set(ByVal Value As String)
            objAdaptador.Separador = Value
        End Set
    End Property

    Public Function fcnAncho(ByVal lstAncho As List(Of Integer)) As List(Of Integer) Implements IInOut.fcnAncho
        Return objAdaptador.fcnAncho(lstAncho)
    End Function

    Public Function fcnInicial(ByVal lstInicial As List(Of Integer)) As List(Of Integer) Implements IInOut.fcnInicial
        Return objAdaptador.fcnInicial(lstInicial)
    End Function

    Public Function fcnParametros(ByVal lstParametros As List(Of String)) As List(Of String) Implements IInOut.fcnParametros

        Return objAdaptador.fcnParametros(lstParametros)
    End Function

    Public Function fcnPosicion(ByVal lstPosicion As List(Of Integer)) As List(Of Integer) Implements IInOut.fcnPosicion
        Return objAdaptador.fcnPosicion(lstPosicion)
    End Function

    Public Function fcnProcesar(ByVal oConexionString As String, ByVal oTipoBD As NetBDAdaptador.Identificador) As Boolean Implements IInOut.fcnProcesar
        Return objAdaptador.fcnProcesar(oConexionString, oTipoBD)
    End Function

    Public Property Tabla() As String Implements IInOut.Tabla
        Get
            Return objAdaptador.Tabla
        End Get
        Set(ByVal Value As String)
            objAdaptador.Tabla = Value
        End Set
    End Property


    Public Function fcnCargarArchivoEnDatable() As System.Data.DataTable Implements IInOut.fcnCargarArchivoEnDatable
        Return objAdaptador.fcnCargarArchivoEnDatatable()
    End Function

    Public Function fcnTabla(ByVal lstTabla As Generic.List(Of String)) As Generic.List(Of String) Implements IInOut.fcnTabla
        Return objAdaptador.fcnTabla(lstTabla)
    End Function
End Class
