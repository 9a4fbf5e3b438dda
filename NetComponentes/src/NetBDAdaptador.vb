<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\database-connect-icon.png")> _
Public Class NetBDAdaptador
    Inherits System.ComponentModel.Component
    Property StringConexion As String
    ''' <summary>
    ''' Values are fixed integers, so a stored TipoBD keeps its meaning only while these numbers
    ''' stay unchanged.
    ''' </summary>
    Public Enum Identificador As Integer
        Firebird = 0
        MySql = 1
        MSQL = 2
        Oracle = 3
        ' Names torrotia uses. Every one of those adaptors connects with the program's single
        ' MySQL/MariaDB connection string (tblTablasInternas.oConexionString), so all mean MySql.
        BD_MYSQL = MySql
        TextoMySQL = MySql
        TipoMySql = MySql
        MYSQL_SERVER = MySql
        SQL = MySql
        SqlServer = MySql
        MSSQLSERVER = MySql
        SqlConnector = MySql
        Oledb = MySql
        Access = MySql
        Uno = MySql
    End Enum
    Property TipoBD As Identificador
    ''' <summary>
    ''' Each call builds a new adapter for TipoBD, replaces BDAdaptador, and connects with
    ''' StringConexion alone. The other arguments are Nothing, so the adapter uses the string
    ''' exactly as given. Connection errors propagate to the caller.
    ''' </summary>
    Public Sub pdmConectar()
        If TipoBD = Identificador.Firebird Then
            BDAdaptador = New cseBDFirebird
        ElseIf TipoBD = Identificador.MySql Then
            BDAdaptador = New cseBDMySql
        ElseIf TipoBD = Identificador.MSQL Then

        ElseIf TipoBD = Identificador.Oracle Then

        End If
        BDAdaptador.fcnBDConectar(StringConexion, Nothing, Nothing, Nothing, Nothing)
    End Sub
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
    End Sub
#End Region
    ''' <summary>
    ''' Nothing until pdmConectar has run; every adapter call goes through this field.
    ''' </summary>
    Public BDAdaptador As IBDAdaptador
End Class
