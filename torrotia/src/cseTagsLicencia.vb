''' <summary>
''' Holds license tag values as a plain data object: each public property reads and writes one
''' private field with no checks or conversion. Every value except the process list is stored as
''' text, so dates, day counts and flags keep whatever format the caller writes.
''' </summary>
Public Class cseTagsLicencia

    Private oTipoRegistro As String
    Private oID_Registro As String

    Private oID_Acuerdo As String
    Private oTipoLicencia As String

    ''' <summary>
    ''' The verification and control codes, expiry date, alert days, positions and blocked flag are
    ''' kept as raw strings. Comparing or computing with them needs parsing by the caller.
    ''' </summary>
    Private oCodigoVerificador As String
    Private oCodigoControl As String
    Private oFechaVencimiento As String
    Private oDiasAlerta As String
    Private oPuestos As String
    Private oBloqueado As String

    ''' <summary>
    ''' Starts as an empty list, so Procesos returns a usable list until a caller assigns another
    ''' list or Nothing.
    ''' </summary>
    Private oProcesos As New List(Of String)
    Private oCuit As String

    Public Property TipoRegistro() As String
        Get
            Return oTipoRegistro
        End Get
        Set(ByVal value As String)
            oTipoRegistro = value
        End Set
    End Property
    Public Property ID_Registro() As String
        Get
            Return oID_Registro
        End Get
        Set(ByVal value As String)
            oID_Registro = value
        End Set
    End Property

    Public Property ID_Acuerdo() As String
        Get
            Return oID_Acuerdo
        End Get
        Set(ByVal value As String)
            oID_Acuerdo = value
        End Set
    End Property
    Public Property TipoLicencia() As String
        Get
            Return oTipoLicencia
        End Get
        Set(ByVal value As String)
            oTipoLicencia = value
        End Set
    End Property

    Public Property CodigoVerificador() As String
        Get
            Return oCodigoVerificador
        End Get
        Set(ByVal value As String)
            oCodigoVerificador = value
        End Set
    End Property
    Public Property CodigoControl() As String
        Get
            Return oCodigoControl
        End Get
        Set(ByVal value As String)
            oCodigoControl = value
        End Set
    End Property
    Public Property FechaVencimiento() As String
        Get
            Return oFechaVencimiento
        End Get
        Set(ByVal value As String)
            oFechaVencimiento = value
        End Set
    End Property
    Public Property DiasAlerta() As String
        Get
            Return oDiasAlerta
        End Get
        Set(ByVal value As String)
            oDiasAlerta = value
        End Set
    End Property
    Public Property Puestos() As String
        Get
            Return oPuestos
        End Get
        Set(ByVal value As String)
            oPuestos = value
        End Set
    End Property

    Public Property Bloqueado() As String
        Get
            Return oBloqueado
        End Get
        Set(ByVal value As String)
            oBloqueado = value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands out the stored list itself, so adding to the returned list changes this
    ''' object's contents.
    ''' </summary>
    Public Property Procesos() As List(Of String)
        Get
            Return oProcesos
        End Get
        Set(ByVal value As List(Of String))
            oProcesos = value
        End Set
    End Property
    Public Property Cuit() As String
        Get
            Return oCuit
        End Get
        Set(ByVal value As String)
            oCuit = value
        End Set
    End Property

End Class
