' Holds a person's or party's contact and identification details as read/write properties so the
' object can serve as a data source. Several values come in pairs of a numeric id and a text form:
' document type, responsibility type and province. Each half of a pair is stored separately.
' Nothing in the class keeps an id consistent with its text, so callers must set both.
Option Strict On
Option Explicit On

Public Class cseDatosPersonales

    ''' <summary>
    ''' String fields start as Nothing and Int32 fields start as 0 until assigned. Bound controls
    ''' and callers should expect those defaults on a new instance.
    ''' </summary>
    Private oNombre As String
    Private oDireccion As String
    Private oCodigoPostal As String
    Private oProvincia As String
    Private oId_TipoDocumento As Int32
    ''' <summary>
    ''' Kept as a string rather than a number, so leading zeros and separators in a document number
    ''' survive unchanged.
    ''' </summary>
    Private oNroDocumento As String
    ''' <summary>
    ''' Text counterpart of oId_TipoDocumento. Changing one does not update the other.
    ''' </summary>
    Private oTipoDocumento As String
    Private oTipoResponsable As String
    ''' <summary>
    ''' Numeric counterpart of oTipoResponsable, set independently of it.
    ''' </summary>
    Private oId_TipoResponsable As Int32

    ''' <summary>
    ''' Localidad and Ciudad are separate fields with no link between them. Filling one leaves the
    ''' other as it was.
    ''' </summary>
    Private oLocalidad As String
    Private oCiudad As String
    ''' <summary>
    ''' Numeric counterpart of oProvincia. A value of 0 is the default and cannot be told apart from
    ''' an explicit 0.
    ''' </summary>
    Private oId_Provincia As Int32

    ' Para poder ser asignada como un "DataSource" la Clase tiene que ser "Public"
    ' Asignarle Propiedades Lectura/Escritura para cada uno de los Atributos o Campos de la Base de Datos
    Public Property Nombre() As String
        Get
            Return oNombre
        End Get
        Set(ByVal Value As String)
            oNombre = Value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return oDireccion
        End Get
        Set(ByVal Value As String)
            oDireccion = Value
        End Set
    End Property

    Public Property CodigoPostal() As String
        Get
            Return oCodigoPostal
        End Get
        Set(ByVal Value As String)
            oCodigoPostal = Value
        End Set
    End Property

    Public Property Provincia() As String
        Get
            Return oProvincia
        End Get
        Set(ByVal Value As String)
            oProvincia = Value
        End Set
    End Property

    Public Property Id_TipoDocumento() As Int32
        Get
            Return oId_TipoDocumento
        End Get
        Set(ByVal Value As Int32)
            oId_TipoDocumento = Value
        End Set
    End Property

    Public Property NroDocumento() As String
        Get
            Return oNroDocumento
        End Get
        Set(ByVal Value As String)
            oNroDocumento = Value
        End Set
    End Property

    Public Property TipoDocumento() As String
        Get
            Return oTipoDocumento
        End Get
        Set(ByVal Value As String)
            oTipoDocumento = Value
        End Set
    End Property

    Public Property TipoResponsable() As String
        Get
            Return oTipoResponsable
        End Get
        Set(ByVal Value As String)
            oTipoResponsable = Value
        End Set
    End Property

    Public Property Id_TipoResponsable() As Int32
        Get
            Return oId_TipoResponsable
        End Get
        Set(ByVal Value As Int32)
            oId_TipoResponsable = Value
        End Set
    End Property

    Public Property Localidad() As String
        Get
            Return oLocalidad
        End Get
        Set(ByVal Value As String)
            oLocalidad = Value
        End Set
    End Property

    Public Property Ciudad() As String
        Get
            Return oCiudad
        End Get
        Set(ByVal Value As String)
            oCiudad = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes oId_Provincia without range checks. Any Int32 is accepted and returned as stored.
    ''' </summary>
    Public Property Id_Provincia() As Int32
        Get
            Return oId_Provincia
        End Get
        Set(ByVal Value As Int32)
            oId_Provincia = Value
        End Set
    End Property
End Class
