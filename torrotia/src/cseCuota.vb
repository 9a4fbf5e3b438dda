Option Strict On
Option Explicit On

''' <summary>
''' One installment. Nothing is validated. Until set, the values are 0, 0 and DateTime.MinValue.
''' </summary>
Public Class cseCuota

    Private oNro_Cuota As Int32
    Private oImporte As Decimal
    Private oFechaVencimiento As DateTime

    ' Para poder ser asignada como un "DataSource" la Clase tiene que ser "Public"
    ' Asignarle Propiedades Lectura/Escritura para cada uno de los Atributos o Campos de la Base de Datos
    Public Property Nro_Cuota() As Int32
        Get
            Return oNro_Cuota
        End Get
        Set(ByVal Value As Int32)
            oNro_Cuota = Value
        End Set
    End Property

    Public Property Importe() As Decimal
        Get
            Return oImporte
        End Get
        Set(ByVal Value As Decimal)
            oImporte = Value
        End Set
    End Property

    Public Property FechaVencimiento() As DateTime
        Get
            Return oFechaVencimiento
        End Get
        Set(ByVal Value As DateTime)
            oFechaVencimiento = Value
        End Set
    End Property

End Class
