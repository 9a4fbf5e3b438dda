''' <summary>
''' Plain data holder shared by two kinds of rows. Holiday rows fill ID_DiaFeriado, Fecha and
''' Descripcion; template rows fill ID_Plantilla through ArchivoBlob and also Descripcion. Every
''' property stores and returns its value unchanged, except Fecha, whose setter reformats the text
''' it receives.
''' </summary>
Public Class cseActualizacionPropiedades

#Region "Declaraciones"
    ''' <summary>
    ''' Both ids are Integer while their sources are text, so a caller that assigns a split field
    ''' relies on implicit conversion, which throws on non-numeric text.
    ''' </summary>
    Private oID_DiaFeriado As Integer
    Private oFecha As String
    Private oDescripcion As String
    Private oID_Plantilla As Integer
    Private oNombre As String
    Private oCodigoPlantilla As String
    Private oArchivo As String
    Private oPageSetting As String
    ''' <summary>
    ''' Activo and Actualizar are kept as the raw text read from the file; nothing here turns them
    ''' into booleans.
    ''' </summary>
    Private oActivo As String
    Private oActualizar As String
    Private oTipoPlantilla As String
    ''' <summary>
    ''' ArchivoBlob is a String, so whatever the file holds in that field is kept as text and not as
    ''' bytes.
    ''' </summary>
    Private oArchivoBlob As String
#End Region

#Region "Propiedades"
    Public Property ID_DiaFeriado() As Integer
        Get
            Return oID_DiaFeriado
        End Get
        Set(ByVal oValor As Integer)
            oID_DiaFeriado = oValor
        End Set
    End Property
    Public Property Fecha() As String
        Get
            Return oFecha
        End Get
        Set(ByVal oValor As String)
            ' Mid takes characters 1–4, 5–6 and 7–8 and puts slashes between them, so yyyyMMdd
            ' becomes yyyy/MM/dd. Characters after the eighth are dropped. Positions past the end
            ' give empty parts, so a four-character value ends up with two trailing slashes.
            oFecha = Mid(oValor, 1, 4) & "/" & Mid(oValor, 5, 2) & "/" & Mid(oValor, 7, 2)
        End Set
    End Property

    Public Property Descripcion() As String
        Get
            Return oDescripcion
        End Get
        Set(ByVal oValor As String)
            oDescripcion = oValor
        End Set
    End Property

    Public Property ID_Plantilla() As Integer
        Get
            Return oID_Plantilla
        End Get
        Set(ByVal oValor As Integer)
            oID_Plantilla = oValor
        End Set
    End Property
    Public Property Nombre() As String
        Get
            Return oNombre
        End Get
        Set(ByVal oValor As String)
            oNombre = oValor
        End Set
    End Property
    Public Property CodigoPlantilla() As String
        Get
            Return oCodigoPlantilla
        End Get
        Set(ByVal oValor As String)
            oCodigoPlantilla = oValor
        End Set
    End Property

    Public Property Archivo() As String
        Get
            Return oArchivo
        End Get
        Set(ByVal oValor As String)
            oArchivo = oValor
        End Set
    End Property

    Public Property PageSetting() As String
        Get
            Return oPageSetting
        End Get
        Set(ByVal oValor As String)
            oPageSetting = oValor
        End Set
    End Property

    Public Property Activo() As String
        Get
            Return oActivo
        End Get
        Set(ByVal oValor As String)
            oActivo = oValor
        End Set
    End Property

    Public Property Actualizar() As String
        Get
            Return oActualizar
        End Get
        Set(ByVal oValor As String)
            oActualizar = oValor
        End Set
    End Property

    Public Property TipoPlantilla() As String
        Get
            Return oTipoPlantilla
        End Get
        Set(ByVal oValor As String)
            oTipoPlantilla = oValor
        End Set
    End Property

    Public Property ArchivoBlob() As String
        Get
            Return oArchivoBlob
        End Get
        Set(ByVal oValor As String)
            oArchivoBlob = oValor
        End Set
    End Property


#End Region

End Class
