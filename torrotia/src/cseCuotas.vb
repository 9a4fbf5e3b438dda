' Stores the parameters of an installment plan together with the list of cseCuota rows that belong
' to it. These parameters are account id and name, total, rounding amount, number of installments,
' day interval, start date and a scheduling flag. The class only holds values; none of its members
' compute installments or check the inputs.
Option Strict On
Option Explicit On

Public Class cseCuotas

    Private oId_CuentaCorriente As Int32

    Private oNombreCuentaCorriente As String
    Private oAgendar As Boolean
    Private oImporte_Redondeo As Decimal
    Private oImporte_Total As Decimal
    Private oCuotas As Int32
    Private oDias As Int32
    Private oFechaInicio As Date

    ''' <summary>
    ''' A public field rather than a property, so property-based data binding of a cseCuotas object
    ''' does not show it. Callers read and fill it directly.
    ''' </summary>
    Public oListaCuota As System.Collections.Generic.List(Of cseCuota)

    ''' <summary>
    ''' Creates the list here, so it is empty but never Nothing right after construction.
    ''' </summary>
    Public Sub New()
        oListaCuota = New System.Collections.Generic.List(Of cseCuota)
    End Sub

    ' Para poder ser asignada como un "DataSource" la Clase tiene que ser "Public"
    ' Asignarle Propiedades Lectura/Escritura para cada uno de los Atributos o Campos de la Base de Datos
    Public Property Id_CuentaCorriente() As Int32
        Get
            Return oId_CuentaCorriente
        End Get
        Set(ByVal Value As Int32)
            oId_CuentaCorriente = Value
        End Set
    End Property

    Public Property NombreCuentaCorriente() As String
        Get
            Return oNombreCuentaCorriente
        End Get
        Set(ByVal Value As String)
            oNombreCuentaCorriente = Value
        End Set
    End Property

    Public Property Agendar() As Boolean
        Get
            Return oAgendar
        End Get
        Set(ByVal Value As Boolean)
            oAgendar = Value
        End Set
    End Property

    ''' <summary>
    ''' The property name differs from its backing field oImporte_Redondeo. Bindings and callers
    ''' must use Redondeo.
    ''' </summary>
    Public Property Redondeo() As Decimal
        Get
            Return oImporte_Redondeo
        End Get
        Set(ByVal Value As Decimal)
            oImporte_Redondeo = Value
        End Set
    End Property

    ''' <summary>
    ''' Wraps oImporte_Total, but the public name is Importante_Total. Any data-bound column or
    ''' member access has to use that exact spelling.
    ''' </summary>
    Public Property Importante_Total() As Decimal
        Get
            Return oImporte_Total
        End Get
        Set(ByVal Value As Decimal)
            oImporte_Total = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no check. Zero or negative counts are kept unchanged.
    ''' </summary>
    Public Property Cuotas() As Int32
        Get
            Return oCuotas
        End Get
        Set(ByVal Value As Int32)
            oCuotas = Value
        End Set
    End Property

    ''' <summary>
    ''' Like Cuotas, accepts any Int32, including zero or negatives, without validation.
    ''' </summary>
    Public Property Dias() As Int32
        Get
            Return oDias
        End Get
        Set(ByVal Value As Int32)
            oDias = Value
        End Set
    End Property

    Public Property FechaInicio() As Date
        Get
            Return oFechaInicio
        End Get
        Set(ByVal Value As Date)
            oFechaInicio = Value
        End Set
    End Property

End Class
