' Loads a text file line by line and inserts its contents into database tables, cutting each line
' either at fixed character positions or at a delimiter. The caller first sets Separador and the
' parallel column lists through fcnTabla, fcnParametros and either fcnInicial with fcnAncho or
' fcnPosicion. It then opens the file with pdmAbrir and reads it into oListaString with
' fcnCargarArchivo. fcnProcesar then runs pdmInsSQL, which emits one insert per line for each
' distinct table named in olstTabla, all inside a single transaction. fcnCargarArchivo closes the
' reader that pdmAbrir opened, so each load needs a new pdmAbrir.
Imports System
Public Class cseAdaptadorArchivoCSV
    Inherits cseArchivos
    Implements IAdaptador
    Protected objLog As NetLog
    Protected Friend oListaString As List(Of String)
    Protected Friend oLinea As String
    Protected olstParametros As List(Of String)
    ''' <summary>
    ''' Start column and character count of each column in fixed-width mode; the start is 1-based,
    ''' as Mid expects.
    ''' </summary>
    Protected olstInicial As List(Of Integer)
    Protected olstAncho As List(Of Integer)
    ''' <summary>
    ''' 0-based field index into the Split result, used when Separador is anything other than FIJO.
    ''' </summary>
    Protected olstPosicion As List(Of Integer)
    Protected olstTabla As List(Of String)
    Dim NetBDStr As NetBDStr
    Dim lstTablasCargadas As List(Of String)
    Dim NetBDAdaptador As NetBDAdaptador


    ''' <summary>
    ''' Opens the connection and one transaction, inserts every line, then commits; on an error
    ''' it rolls the inserts back and rethrows. The connection is closed either way. olstTabla,
    ''' olstParametros and olstInicial/olstAncho (or olstPosicion) are parallel lists: index i
    ''' describes one column, so they must be set and equally long before this runs.
    ''' </summary>
    Protected Sub pdmInsSQL(ByVal oConexionString As String, ByVal oTipoBD As NetBDAdaptador.Identificador)
        ' The connection and the transaction are opened before the Try, so if either of them
        ' fails, the exception leaves without the rollback or the close in Finally.
        NetBDAdaptador = New NetBDAdaptador
        NetBDAdaptador.TipoBD = oTipoBD
        NetBDAdaptador.StringConexion = oConexionString
        NetBDAdaptador.pdmConectar()
        NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
        Try
        NetBDStr = New NetBDStr
        Dim i As Integer
        Dim oTablaAux As String = Nothing

        lstTablasCargadas = New List(Of String)
        ' The literal FIJO in Separador selects fixed-width cutting; any other value is used as
        ' the field delimiter.
        If oSeparador = "FIJO" Then
            Dim FirstLineDataFields As Boolean
            FirstLineDataFields = Nothing
            oTablaAux = Nothing
            ' Builds the distinct table names in the order they first appear, e.g. olstTabla {T1,
            ' T1, T2, T1} gives {T1, T2}.
            For i = 0 To olstTabla.Count - 1
                If fcnBuscarEnLaListaDeTablas(olstTabla(i), lstTablasCargadas) = False Then
                    lstTablasCargadas.Add(olstTabla(i))
                End If

            Next
            For j As Integer = 0 To oListaString.Count - 1
                ' For each line and each table, this gathers the columns that belong to that
                ' table, keeps its name in oTablaAux and inserts one row; the lists are cleared so
                ' the next table starts empty.
                For k As Integer = 0 To lstTablasCargadas.Count - 1
                    For i = 0 To olstInicial.Count - 1
                        If olstTabla(i) = lstTablasCargadas(k) Then
                            ' Mid is 1-based: line ABCDE12345 with start 6 and width 3 gives 123,
                            ' and a start past the end gives an empty string instead of an error.
                            NetBDStr.pdmBDSetValue(olstParametros(i), Mid(oListaString(j), olstInicial(i), olstAncho(i)))
                            oTablaAux = olstTabla(i)
                        End If
                    Next
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql(oTablaAux), NetBDStr)
                    NetBDStr.fcnLimpiarListas()
                Next

            Next
        Else
            Dim FirstLineDataFields As Boolean
            FirstLineDataFields = Nothing
            oTablaAux = Nothing
            For i = 0 To olstTabla.Count - 1
                If fcnBuscarEnLaListaDeTablas(olstTabla(i), lstTablasCargadas) = False Then
                    lstTablasCargadas.Add(olstTabla(i))
                End If

            Next
            For j As Integer = 0 To oListaString.Count - 1
                For k As Integer = 0 To lstTablasCargadas.Count - 1
                    For i = 0 To olstPosicion.Count - 1
                        If olstTabla(i) = lstTablasCargadas(k) Then
                            ' The line is split again for each column and indexed from 0: a;b;c
                            ' with separator ; and position 1 gives b. A position past the last
                            ' field throws, which rolls back the whole load.
                            NetBDStr.pdmBDSetValue(olstParametros(i), Split(oListaString(j), oSeparador)(olstPosicion(i)))
                            oTablaAux = olstTabla(i)
                        End If
                    Next
                    NetBDAdaptador.BDAdaptador.fcnBDInsert(NetBDStr.fcnBDCrearInserSql(oTablaAux), NetBDStr)
                    NetBDStr.fcnLimpiarListas()
                Next

            Next

        End If
        ' Reached only if every insert succeeded; an exception before this skips the commit
        ' and the Catch below rolls back every insert made so far.
        NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
        Catch ex As Exception
            NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            Throw
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub


    ''' <summary>
    ''' Scans the whole list for oTabla. When the list is empty it adds olstTabla(0) and returns
    ''' True; the first call passes olstTabla(0), so that entry is not added twice.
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


    Public Function fcnCargarArchivo() As System.Collections.Generic.List(Of String) Implements IAdaptador.fcnCargarArchivo
        oListaString = New List(Of String)
        Try
            ' Needs pdmAbrir to have opened oArchivoAleer. The reader is closed even on error, and
            ' a failure is rethrown as a plain Exception that carries only the message.
            While Not oArchivoAleer.EndOfStream
                oLinea = oArchivoAleer.ReadLine()
                oListaString.Add(oLinea)
            End While
            Return oListaString
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message)
        Finally
            oArchivoAleer.Close()
        End Try
    End Function

    Public Sub pdmAbrir(ByVal oPathNombreArhivo As String) Implements IAdaptador.pdmAbrir
        pdmCargarArchivo(oPathNombreArhivo)
    End Sub

    Public Sub pdmCancelar() Implements IAdaptador.pdmCancelar
    End Sub

    Public Sub pdmCerrar() Implements IAdaptador.pdmCerrar
    End Sub

    Public Sub pdmConsultarEstado() Implements IAdaptador.pdmConsultarEstado
    End Sub

    Public Sub pdmGuardar() Implements IAdaptador.pdmGuardar
    End Sub

    Public Sub pdmImprimir() Implements IAdaptador.pdmImprimir
    End Sub

    Public Sub pdmLog() Implements IAdaptador.pdmLog
    End Sub
    Public Sub pdmActivar(ByVal oTipoProceso As String) Implements IAdaptador.pdmActivar
    End Sub

    Public Function fcnAncho(ByVal lstAncho As List(Of Integer)) As List(Of Integer) Implements IAdaptador.fcnAncho
        olstAncho = New List(Of Integer)
        ' Keeps the caller's list itself, not a copy, as fcnInicial, fcnParametros, fcnPosicion
        ' and fcnTabla also do, so changes the caller makes before fcnProcesar are seen by
        ' pdmInsSQL.
        olstAncho = lstAncho
        Return olstAncho

    End Function

    Public Function fcnInicial(ByVal lstInicial As List(Of Integer)) As List(Of Integer) Implements IAdaptador.fcnInicial
        olstInicial = New List(Of Integer)
        olstInicial = lstInicial
        Return olstInicial
    End Function

    Public Function fcnParametros(ByVal lstParametros As List(Of String)) As List(Of String) Implements IAdaptador.fcnParametros
        olstParametros = New List(Of String)
        olstParametros = lstParametros

        Return olstParametros
    End Function

    Public Function fcnPosicion(ByVal lstPosicion As List(Of Integer)) As List(Of Integer) Implements IAdaptador.fcnPosicion
        olstPosicion = New List(Of Integer)
        olstPosicion = lstPosicion
        Return olstPosicion
    End Function

    Public Function fcnProcesar(ByVal oConexionString As String, ByVal oTipoBD As NetBDAdaptador.Identificador) As Boolean Implements IAdaptador.fcnProcesar
        ' Returns True once pdmInsSQL finishes; failures reach the caller only as exceptions.
        pdmInsSQL(oConexionString, oTipoBD)
        Return True
    End Function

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
        Return Nothing
    End Function

    Public Function fcnTabla(ByVal lstTabla As List(Of String)) As List(Of String) Implements IAdaptador.fcnTabla
        olstTabla = New List(Of String)
        olstTabla = lstTabla
        Return olstTabla
    End Function
End Class
