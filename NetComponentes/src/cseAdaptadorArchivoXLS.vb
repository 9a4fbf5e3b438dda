' Reads one worksheet of an Excel workbook through OleDb and inserts its rows into database
' tables. pdmAbrir opens the workbook connection, and fcnCargarArchivoEnDatatable fills
' dtDataTable from the sheet named in Separador. fcnProcesar then runs pdmInsSQL, which for each
' row emits one insert per distinct table in olstTabla, inside one transaction. Columns are picked
' by 0-based index through the parallel lists olstTabla, olstParametros and olstPosicion, and the
' fixed-width lists are not kept. pdmCerrar closes only the workbook connection.
Imports System

Public Class cseAdaptadorArchivoXLS
    Inherits cseArchivos
    Implements IAdaptador
    Protected objLog As NetLog
    Protected olstParametros As List(Of String)
    Protected olstPosicion As List(Of Integer)
    Protected olstTabla As List(Of String)
    Dim NetBDStr As NetBDStr
    Dim NetBDAdaptador As NetBDAdaptador

    Dim objBDAdo As cseBDOledb
    Dim oListaString As List(Of String)
    ''' <summary>
    ''' Created once per instance, so repeated loads add their rows to the same table.
    ''' </summary>
    Dim dtDataTable As New DataTable
    Dim lstTablasCargadas As List(Of String)
    ''' <summary>
    ''' There is no Try here: on an error the commit is skipped and this method runs neither a
    ''' rollback nor a close. TipoBD is never assigned.
    ''' </summary>
    Protected Sub pdmInsSQL(ByVal oConexionString As String)
        NetBDAdaptador = New NetBDAdaptador
        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.pdmConectar()
        NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
        NetBDStr = New NetBDStr
        Dim i As Integer
        Dim oTablaAux As String = Nothing
        lstTablasCargadas = New List(Of String)
        Dim FirstLineDataFields As Boolean
        FirstLineDataFields = Nothing
        oTablaAux = Nothing
        For i = 0 To olstTabla.Count - 1
            If fcnBuscarEnLaListaDeTablas(olstTabla(i), lstTablasCargadas) = False Then
                lstTablasCargadas.Add(olstTabla(i))
            End If

        Next
        ' If dtDataTable is empty, as when fcnCargarArchivoEnDatatable was not called, no row is
        ' inserted and only an empty transaction is committed.
        For Each pRow As DataRow In dtDataTable.Rows
            For j As Integer = 0 To lstTablasCargadas.Count - 1
                For k As Integer = 0 To olstPosicion.Count - 1
                    If olstTabla(k) = lstTablasCargadas(j) Then
                        ' Reads the cell by 0-based column position; ToString turns a DBNull cell
                        ' into an empty string, so blank cells are inserted as empty text.
                        NetBDStr.pdmBDSetValue(olstParametros(k), pRow(olstPosicion(k)).ToString)
                        oTablaAux = olstTabla(k)
                    End If
                Next
                NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql(oTablaAux), NetBDStr)
                NetBDStr.fcnLimpiarListas()

            Next
        Next
        NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
    End Sub


    ''' <summary>
    ''' Same lookup as in the text adaptor: an empty list is given olstTabla(0) and the function
    ''' returns True.
    ''' </summary>
    Protected Function fcnBuscarEnLaListaDeTablas(ByVal oTabla As String, ByVal lstTablasCargadas As List(Of String)) As Boolean
        fcnBuscarEnLaListaDeTablas = Nothing
        fcnBuscarEnLaListaDeTablas = False
        If lstTablasCargadas.Count = 0 Then
            lstTablasCargadas.Add(olstTabla(0))
            fcnBuscarEnLaListaDeTablas = True
        Else
            For h As Integer = 0 To lstTablasCargadas.Count - 1
                If oTabla = lstTablasCargadas(h) Then
                    fcnBuscarEnLaListaDeTablas = True
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Fixed-width settings do not apply to worksheets, so this stores nothing and returns Nothing.
    ''' </summary>
    Public Function fcnAncho(ByVal lstAncho As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements IAdaptador.fcnAncho
        Return Nothing
    End Function

    Public Function fcnCargarArchivo() As System.Collections.Generic.List(Of String) Implements IAdaptador.fcnCargarArchivo
        oListaString = New List(Of String)
        Return oListaString
    End Function

    Public Function fcnInicial(ByVal lstInicial As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements IAdaptador.fcnInicial
        Return Nothing
    End Function

    Public Function fcnParametros(ByVal lstParametros As System.Collections.Generic.List(Of String)) As System.Collections.Generic.List(Of String) Implements IAdaptador.fcnParametros
        olstParametros = New List(Of String)
        olstParametros = lstParametros
        Return olstParametros

    End Function

    Public Function fcnPosicion(ByVal lstPosicion As System.Collections.Generic.List(Of Integer)) As System.Collections.Generic.List(Of Integer) Implements IAdaptador.fcnPosicion
        olstPosicion = New List(Of Integer)
        olstPosicion = lstPosicion
        Return olstPosicion
    End Function

    Public Function fcnProcesar(ByVal oConexionString As String, ByVal oTipoBD As NetBDAdaptador.Identificador) As Boolean Implements IAdaptador.fcnProcesar
        pdmInsSQL(oConexionString)
        Return True
    End Function

    Public Sub pdmAbrir(ByVal oPathNombreArhivo As String) Implements IAdaptador.pdmAbrir
        objBDAdo = New cseBDOledb
        ' The Jet 4.0 provider with Excel 8.0 properties opens the path as a workbook; the
        ' connection stays open in objBDAdo until pdmCerrar.
        objBDAdo.pdmBDConectar("Microsoft.Jet.OLEDB.4.0", oPathNombreArhivo, "Extended Properties=Excel 8.0")
    End Sub

    Public Sub pdmActivar(ByVal oTipoProceso As String) Implements IAdaptador.pdmActivar
    End Sub

    Public Sub pdmCancelar() Implements IAdaptador.pdmCancelar
    End Sub

    Public Sub pdmCerrar() Implements IAdaptador.pdmCerrar
        If objBDAdo IsNot Nothing AndAlso objBDAdo.oConexion IsNot Nothing Then
            objBDAdo.oConexion.Close()
        End If
    End Sub

    Public Sub pdmConsultarEstado() Implements IAdaptador.pdmConsultarEstado
    End Sub

    Public Sub pdmGuardar() Implements IAdaptador.pdmGuardar
    End Sub

    Public Sub pdmImprimir() Implements IAdaptador.pdmImprimir
    End Sub

    Public Sub pdmLog() Implements IAdaptador.pdmLog
    End Sub

    Dim oSeparador As String
    Public Property Separador() As String Implements IAdaptador.Separador
        Get
            Return oSeparador
        End Get
        Set(ByVal Value As String)
            oSeparador = Value
        End Set
    End Property
    Dim oTabla As String
    Public Property Tabla() As String Implements IAdaptador.Tabla
        Get
            Return oTabla
        End Get
        Set(ByVal Value As String)
            oTabla = Value
        End Set
    End Property

    Public Function fcnCargarArchivoEnDatatable() As System.Data.DataTable Implements IAdaptador.fcnCargarArchivoEnDatatable
        ' Separador holds the sheet name: Hoja1 gives SELECT * FROM [Hoja1$]. Any ] is removed so
        ' the name cannot close the bracketed identifier early. pdmAbrir must run first, because
        ' it creates objBDAdo.
        Dim oDataAdapter As New OleDb.OleDbDataAdapter("SELECT * FROM [" + Replace(oSeparador, "]", "") + "$]", objBDAdo.oConexion)
        oDataAdapter.Fill(dtDataTable)
        Return dtDataTable

    End Function

    Public Function fcnTabla(ByVal lstTabla As List(Of String)) As List(Of String) Implements IAdaptador.fcnTabla
        olstTabla = New List(Of String)
        olstTabla = lstTabla
        Return olstTabla
    End Function
End Class
