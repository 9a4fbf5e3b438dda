<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\page-gear-icon.png")> _
Public Class NetBDStr
    Inherits System.ComponentModel.Component
    Public Function fcnBDCrearInserSql(ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "INSERT INTO " & oTabla & " ("
        Dim i As Integer
        For i = 0 To lstParametros.Count - 1
            strVariable = strVariable + lstParametros.Item(i) & ","
        Next
        ' Drops the comma the loop leaves after the last column name.
        strVariable = strVariable.Remove(strVariable.Length - 1).ToString
        strVariable += ")"
        strVariable += " VALUES ("
        For i = 0 To lstParametros.Count - 1
            strVariable = strVariable + "@" & lstParametros.Item(i) & ","
        Next
        strVariable = strVariable.Remove(strVariable.Length - 1).ToString
        strVariable += " )"
        Return strVariable
    End Function

    Public Function fcnBDCrearUpdateSql(ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "UPDATE " & oTabla & " SET "
        Dim i, j As Integer
        For i = 0 To lstParametros.Count - 1
            strVariable = strVariable + lstParametros.Item(i) & " = @" & lstParametros.Item(i) & ","
        Next
        strVariable = strVariable.Remove(strVariable.Length - 1).ToString
        strVariable += " WHERE "
        ' The first condition is written without AND and every later one is prefixed with AND, so
        ' conditions can only be combined conjunctively.
        strVariable = strVariable + lstCondicionalParametros.Item(0) & " " & lstCondicionalOperador.Item(0) & "@P_" & lstCondicionalParametros.Item(0)
        For j = 1 To lstCondicionalParametros.Count - 1
            strVariable = strVariable + " AND " & lstCondicionalParametros.Item(j) & " " & lstCondicionalOperador.Item(j) & "@P_" & lstCondicionalParametros.Item(j)
        Next
        Return strVariable
    End Function
    ''' <summary>
    ''' Requires at least one queued condition, since the first is read with Item(0), so this
    ''' builder never produces a DELETE without a WHERE clause.
    ''' </summary>
    Public Function fcnBDCrearDeleteSql(ByVal oTabla As String) As String
        Dim strVariable As String = "DELETE FROM " & oTabla

        strVariable += " WHERE "
        strVariable = strVariable + lstCondicionalParametros.Item(0) & " " & lstCondicionalOperador.Item(0) & "@P_" & lstCondicionalParametros.Item(0)
        For j As Integer = 1 To lstCondicionalParametros.Count - 1
            strVariable = strVariable + " AND " & lstCondicionalParametros.Item(j) & " " & lstCondicionalOperador.Item(j) & "@P_" & lstCondicionalParametros.Item(j)
        Next
        Return strVariable
    End Function


    ''' <summary>
    ''' IFNULL turns the MAX over no matching rows into 0, so a scalar read always gets a number;
    ''' unlike the count builder, the WHERE clause here is optional.
    ''' </summary>
    Public Function fcnBDCrearSelectMax(ByVal oCampoABuscar As String, ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "SELECT IFNULL(MAX(" & oCampoABuscar & "),0) "
        strVariable = strVariable + " FROM " & oTabla
        If lstCondicionalParametros.Count > 0 Then
            strVariable += " WHERE "
            strVariable = strVariable + lstCondicionalParametros.Item(0) & " " & lstCondicionalOperador.Item(0) & "@P_" & lstCondicionalParametros.Item(0)
            For j As Integer = 1 To lstCondicionalParametros.Count - 1
                strVariable = strVariable + " AND " & lstCondicionalParametros.Item(j) & " " & lstCondicionalOperador.Item(j) & "@P_" & lstCondicionalParametros.Item(j)
            Next
        End If
        Return strVariable
    End Function
    ''' <summary>
    ''' Unlike the MAX builder, this always writes WHERE and reads the first condition, so at least
    ''' one pdmBDSetWhere call must come first.
    ''' </summary>
    Public Function fcnBDCrearSelectCount(ByVal oCampoAContar As String, ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "SELECT IFNULL(COUNT(" & oCampoAContar & "),0) "
        strVariable = strVariable + " FROM " & oTabla
        strVariable += " WHERE "
        strVariable = strVariable + lstCondicionalParametros.Item(0) & " " & lstCondicionalOperador.Item(0) & "@P_" & lstCondicionalParametros.Item(0)
        For j As Integer = 1 To lstCondicionalParametros.Count - 1
            strVariable = strVariable + " AND " & lstCondicionalParametros.Item(j) & " " & lstCondicionalOperador.Item(j) & "@P_" & lstCondicionalParametros.Item(j)
        Next
        Return strVariable
    End Function
    Public Function fcnBDCrearSelectSql(ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "SELECT "
        For i As Integer = 0 To lstParametros.Count - 1
            strVariable = strVariable + lstParametros.Item(i) & ","
        Next
        strVariable = strVariable.Remove(strVariable.Length - 1).ToString
        strVariable = strVariable + " FROM " & oTabla
        If lstCondicionalParametros.Count > 0 Then
            strVariable += " WHERE "
            strVariable = strVariable + lstCondicionalParametros.Item(0) & " " & lstCondicionalOperador.Item(0) & " @P_" & lstCondicionalParametros.Item(0)
            For j As Integer = 1 To lstCondicionalParametros.Count - 1
                strVariable = strVariable + " AND " & lstCondicionalParametros.Item(j) & " " & lstCondicionalOperador.Item(j) & "@P_" & lstCondicionalParametros.Item(j)
            Next
        End If
        If lstCondicionalParametros.Count > 0 Then
            strVariable += " ORDER BY "
            For i As Integer = 0 To lstCondicionalParametros.Count - 1
                strVariable = strVariable + lstCondicionalParametros.Item(i) & ","
            Next
            strVariable = strVariable.Remove(strVariable.Length - 1).ToString
            strVariable += " ASC "
        End If
        Return strVariable
    End Function
    ''' <summary>
    ''' Reads the database server's current date and time rather than the local machine clock.
    ''' </summary>
    Public Function fcnBDFechaHoraServidor() As String
        Dim strVariable As String
        strVariable = "SELECT NOW()"
        Return strVariable
    End Function
    ''' <summary>
    ''' In MySQL, LAST_INSERT_ID is kept per connection, so this query must run on the same
    ''' connection that performed the insert.
    ''' </summary>
    Public Function fcnBDCrearSelectLastInsert(ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "SELECT LAST_INSERT_ID() FROM " & oTabla
        Return strVariable
    End Function
    ''' <summary>
    ''' In Firebird, GEN_ID with an increment of 0 reads a generator's current value without
    ''' advancing it; rdb$database is its one-row system table, so one row comes back.
    ''' </summary>
    Public Function fcnBDCrearSelectGenID(ByVal oNombreGenerador As String) As String
        Dim strVariable As String
        strVariable = "SELECT GEN_ID ( " & oNombreGenerador & ",0) from rdb$database"
        Return strVariable
    End Function
#Region " Component Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (Not container Is Nothing) Then
            container.Add(Me)
        End If

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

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
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub
#End Region
    ''' <summary>
    ''' Column names for SELECT lists, INSERT columns and SET targets; each is paired by index with
    ''' lstValores.
    ''' </summary>
    Public lstParametros As New List(Of String)
    Public lstValores As New List(Of Object)
    ''' <summary>
    ''' Condition columns, paired by index with lstCondicionalValores and lstCondicionalOperador.
    ''' </summary>
    Public lstCondicionalParametros As New List(Of String)
    Public lstCondicionalValores As New List(Of Object)
    Public lstCondicionalOperador As New List(Of String)
    ''' <summary>
    ''' Join column for each joined table; index i pairs with lstTablasJoin(i) and lstTablasOn(i).
    ''' </summary>
    Public lstCondicionalJoin As New List(Of String)
    Public lstTablasJoin As New List(Of String)
    Public lstTablasOn As New List(Of String)
    ''' <summary>
    ''' UCase makes the stored name independent of the caller's casing; that one string is used both
    ''' in the SQL text and as the parameter name.
    ''' </summary>
    Public Sub pdmBDSetValue(ByVal oParametro As String, ByVal oValor As Object)
        lstParametros.Add(UCase(oParametro))
        lstValores.Add(oValor)
    End Sub
    ''' <summary>
    ''' Queues a name only, for SELECT column lists that bind no value.
    ''' </summary>
    Public Sub pdmBDSetValue(ByVal oParametro As String)
        lstParametros.Add(UCase(oParametro))
    End Sub
    ''' <summary>
    ''' oCondicion is written verbatim between the column and its placeholder, for example "=",
    ''' "&gt;=" or "LIKE".
    ''' </summary>
    Public Sub pdmBDSetWhere(ByVal oParametro As String, ByVal oCondicion As String, ByVal oValor As Object)
        lstCondicionalParametros.Add(UCase(oParametro))
        lstCondicionalOperador.Add(oCondicion)
        lstCondicionalValores.Add(oValor)
    End Sub
    Public Sub pdmBDSetJoin(ByVal oJoin As String)
        lstCondicionalJoin.Add(oJoin)
    End Sub
    Public Sub pdmBDSetTablasJoin(ByVal oTablaJoin As String)
        lstTablasJoin.Add(oTablaJoin)
    End Sub
    Public Sub pdmBDSetTablasOn(ByVal oTablaOn As String)
        lstTablasOn.Add(oTablaOn)
    End Sub

    ''' <summary>
    ''' Returns True once all eight lists are empty; any exception is rethrown with its full text,
    ''' including the stack trace.
    ''' </summary>
    Public Function fcnLimpiarListas() As Boolean
        Dim oResultado As Boolean = False
        Try
            lstParametros.Clear()
            lstValores.Clear()
            lstCondicionalParametros.Clear()
            lstCondicionalValores.Clear()
            lstCondicionalOperador.Clear()
            lstCondicionalJoin.Clear()
            lstTablasJoin.Clear()
            lstTablasOn.Clear()
            oResultado = True
            Return True
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Example: column A, pdmBDSetTablasJoin("t2"), pdmBDSetJoin("id") and pdmBDSetTablasOn("t1")
    ''' on table t1 give "SELECT A FROM t1 LEFT JOIN t2 ON t2.id = t1.id"; each join matches the
    ''' same-named column in both tables. WHERE and ORDER BY follow as in fcnBDCrearSelectSql.
    ''' </summary>
    Public Function fcnBDCrearSelectJoinSql(ByVal oTabla As String) As String
        Dim strVariable As String
        strVariable = "SELECT "
        For i As Integer = 0 To lstParametros.Count - 1
            strVariable = strVariable + lstParametros.Item(i) & ","
        Next
        strVariable = strVariable.Remove(strVariable.Length - 1).ToString
        strVariable = strVariable + " FROM " & oTabla
        If lstTablasJoin.Count > 0 Then
            For i As Integer = 0 To lstTablasJoin.Count - 1
                strVariable = strVariable + " LEFT JOIN " + lstTablasJoin.Item(i) & " ON "
                If Not lstCondicionalJoin Is Nothing Then
                    strVariable = strVariable + lstTablasJoin.Item(i) & "." + lstCondicionalJoin.Item(i) + " = " & lstTablasOn.Item(i) & "." & lstCondicionalJoin.Item(i)
                End If
            Next
        End If
        If lstCondicionalParametros.Count > 0 Then
            strVariable += " WHERE "
            strVariable = strVariable + lstCondicionalParametros.Item(0) & " " & lstCondicionalOperador.Item(0) & " @P_" & lstCondicionalParametros.Item(0)
            For j As Integer = 1 To lstCondicionalParametros.Count - 1
                strVariable = strVariable + " AND " & lstCondicionalParametros.Item(j) & " " & lstCondicionalOperador.Item(j) & " @P_" & lstCondicionalParametros.Item(j)
            Next
        End If

        ' Orders by the condition columns, ascending, exactly as fcnBDCrearSelectSql does.
        If lstCondicionalParametros.Count > 0 Then
            strVariable += " ORDER BY "
            For i As Integer = 0 To lstCondicionalParametros.Count - 1
                strVariable = strVariable + lstCondicionalParametros.Item(i) & ","
            Next
            strVariable = strVariable.Remove(strVariable.Length - 1).ToString
            strVariable += " ASC "
        End If
        Return strVariable
    End Function


End Class
