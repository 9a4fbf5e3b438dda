' Stand-in for FEAFIPLib, the COM client of the tax authority's electronic-invoice web service (WSFEv1),
' which can't be had here. Nothing connects to the network: login checks that the certificate and key
' files exist; authorizations are kept in a small XML file (FEAFIP\wsfev1.xml beside a file:// URL, else
' in the user's application-data folder) holding the vouchers authorized per CUIT, point of sale and type.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

''' <summary>
''' Interfaz del cliente WSFEv1. Con CoClass, "New wsfev1" crea un wsfev1Class.
''' </summary>
<ComImport(), Guid("6A1D2B7E-3C4F-4E5A-9B8C-0D1E2F3A4B5C"), CoClass(GetType(wsfev1Class))>
Public Interface wsfev1
    Function login(ByVal cert As String, ByVal key As String, ByVal urlWsaa As String) As Boolean
    Property CUIT() As Double
    Property URL() As String
    Property Token() As String
    Property Sign() As String
    ReadOnly Property ErrorDesc() As String
    ReadOnly Property XmlResponse() As String
    Sub Reset()
    Function RecuperaLastCMP(ByVal ptoVta As Integer, ByVal tipoCbte As Integer, ByRef nro As Double) As Boolean
    Sub AgregaFactura(ByVal concepto As Integer, ByVal docTipo As Integer, ByVal docNro As Double, ByVal cbteDesde As Double, ByVal cbteHasta As Double,
                      ByVal fecha As String, ByVal impTotal As Double, ByVal impTotConc As Double, ByVal impNeto As Double, ByVal impOpEx As Double,
                      ByVal fchServDesde As String, ByVal fchServHasta As String, ByVal fchVtoPago As String, ByVal moneda As String, ByVal cotizacion As Double)
    Sub AgregaIVA(ByVal id As Integer, ByVal baseImp As Double, ByVal importe As Double)
    Function Autorizar(ByVal ptoVta As Integer, ByVal tipoCbte As Integer) As Boolean
    Sub AutorizarRespuesta(ByVal index As Integer, ByRef cae As String, ByRef vto As String, ByRef resultado As String, ByRef reproceso As String)
    Function AutorizarRespuestaObs(ByVal index As Integer) As String
    Function SFCmpConsultar(ByVal tipo As Integer, ByVal ptoVta As Integer, ByVal nro As Double) As Boolean
End Interface

''' <summary>
''' Cliente WSFEv1 sin red. Autoriza un comprobante sólo si su número es el último autorizado más uno y
''' su importe total es la suma de no gravado, neto, exento e IVA (tolerancia 0,01).
''' </summary>
Public Class wsfev1Class
    Implements wsfev1

    Private Shared ReadOnly oInv As CultureInfo = CultureInfo.InvariantCulture

    Private oCUIT As Double
    Private oURL As String = ""
    Private oToken As String = ""
    Private oSign As String = ""
    Private oErrorDesc As String = ""
    Private oXmlResponse As String = ""

    ' Comprobante en preparación (AgregaFactura / AgregaIVA)
    Private oFactura As Dictionary(Of String, String)
    Private oIvas As New List(Of Double())

    ' Respuesta de Autorizar
    Private oCAE As String = ""
    Private oVto As String = ""
    Private oResultado As String = ""
    Private oReproceso As String = ""
    Private oObs As String = ""

    Public Property CUIT() As Double Implements wsfev1.CUIT
        Get
            Return oCUIT
        End Get
        Set(ByVal value As Double)
            oCUIT = value
        End Set
    End Property

    Public Property URL() As String Implements wsfev1.URL
        Get
            Return oURL
        End Get
        Set(ByVal value As String)
            oURL = If(value, "")
        End Set
    End Property

    Public Property Token() As String Implements wsfev1.Token
        Get
            Return oToken
        End Get
        Set(ByVal value As String)
            oToken = If(value, "")
        End Set
    End Property

    Public Property Sign() As String Implements wsfev1.Sign
        Get
            Return oSign
        End Get
        Set(ByVal value As String)
            oSign = If(value, "")
        End Set
    End Property

    Public ReadOnly Property ErrorDesc() As String Implements wsfev1.ErrorDesc
        Get
            Return oErrorDesc
        End Get
    End Property

    Public ReadOnly Property XmlResponse() As String Implements wsfev1.XmlResponse
        Get
            Return oXmlResponse
        End Get
    End Property

    ''' <summary>
    ''' Autenticación: el certificado y la clave deben existir. Token y Sign se derivan de su contenido.
    ''' </summary>
    Public Function login(ByVal cert As String, ByVal key As String, ByVal urlWsaa As String) As Boolean Implements wsfev1.login
        ' The urlWsaa argument is never read and nothing is sent or signed here; FEAFIPLib's login
        ' sends a request signed with the certificate and key to the authentication service at
        ' that URL and takes Token and Sign from the service's reply.
        oErrorDesc = ""
        If Not File.Exists(cert) Then
            oErrorDesc = "No se encontró el certificado '" & cert & "'."
            Return False
        End If
        If Not File.Exists(key) Then
            oErrorDesc = "No se encontró la clave privada '" & key & "'."
            Return False
        End If
        ' Token and Sign are made locally: a Base64 ticket holding the CUIT, the current time and
        ' a SHA-256 hash of the certificate, then a hash of the key bytes followed by that token.
        ' They change on every call and are not values the real service issued.
        Dim oGenerado As String = Now.ToString("yyyy-MM-ddTHH:mm:ss", oInv)
        Dim oTicket As String = "<loginTicket><cuit>" & fcnCuit() & "</cuit><servicio>wsfe</servicio><generado>" & oGenerado & "</generado><certificado>" &
                                fcnHash(File.ReadAllBytes(cert)) & "</certificado></loginTicket>"
        oToken = Convert.ToBase64String(Encoding.UTF8.GetBytes(oTicket))
        oSign = fcnHash(fcnUnir(File.ReadAllBytes(key), Encoding.UTF8.GetBytes(oToken)))
        Return True
    End Function

    ''' <summary>Borra el comprobante en preparación y la última respuesta.</summary>
    Public Sub Reset() Implements wsfev1.Reset
        oFactura = Nothing
        oIvas.Clear()
        oCAE = ""
        oVto = ""
        oResultado = ""
        oReproceso = ""
        oObs = ""
        oErrorDesc = ""
        oXmlResponse = ""
    End Sub

    ''' <summary>Último número autorizado (0 si no hay ninguno) para el punto de venta y tipo.</summary>
    Public Function RecuperaLastCMP(ByVal ptoVta As Integer, ByVal tipoCbte As Integer, ByRef nro As Double) As Boolean Implements wsfev1.RecuperaLastCMP
        oErrorDesc = ""
        If Not fcnAutenticado() Then Return False
        Try
            nro = fcnUltimo(fcnCargar(), ptoVta, tipoCbte)
            Return True
        Catch ex As Exception
            oErrorDesc = ex.Message
            Return False
        End Try
    End Function

    Public Sub AgregaFactura(ByVal concepto As Integer, ByVal docTipo As Integer, ByVal docNro As Double, ByVal cbteDesde As Double, ByVal cbteHasta As Double,
                             ByVal fecha As String, ByVal impTotal As Double, ByVal impTotConc As Double, ByVal impNeto As Double, ByVal impOpEx As Double,
                             ByVal fchServDesde As String, ByVal fchServHasta As String, ByVal fchVtoPago As String, ByVal moneda As String, ByVal cotizacion As Double) Implements wsfev1.AgregaFactura
        oFactura = New Dictionary(Of String, String)
        oFactura("Concepto") = concepto.ToString(oInv)
        oFactura("DocTipo") = docTipo.ToString(oInv)
        oFactura("DocNro") = docNro.ToString("0", oInv)
        oFactura("CbteDesde") = cbteDesde.ToString("0", oInv)
        oFactura("CbteHasta") = cbteHasta.ToString("0", oInv)
        oFactura("CbteFch") = fecha
        oFactura("ImpTotal") = fcnImporte(impTotal)
        oFactura("ImpTotConc") = fcnImporte(impTotConc)
        oFactura("ImpNeto") = fcnImporte(impNeto)
        oFactura("ImpOpEx") = fcnImporte(impOpEx)
        oFactura("FchServDesde") = fchServDesde
        oFactura("FchServHasta") = fchServHasta
        oFactura("FchVtoPago") = fchVtoPago
        oFactura("MonId") = moneda
        oFactura("MonCotiz") = cotizacion.ToString(oInv)
        oIvas.Clear()
    End Sub

    Public Sub AgregaIVA(ByVal id As Integer, ByVal baseImp As Double, ByVal importe As Double) Implements wsfev1.AgregaIVA
        oIvas.Add(New Double() {id, baseImp, importe})
    End Sub

    ''' <summary>
    ''' Pide la autorización del comprobante agregado. Devuelve False si no se pudo hacer el pedido; un
    ''' comprobante rechazado devuelve True con resultado "R" y el motivo en AutorizarRespuestaObs.
    ''' </summary>
    Public Function Autorizar(ByVal ptoVta As Integer, ByVal tipoCbte As Integer) As Boolean Implements wsfev1.Autorizar
        oErrorDesc = ""
        oCAE = "" : oVto = "" : oResultado = "" : oReproceso = "N" : oObs = ""
        If Not fcnAutenticado() Then Return False
        If oFactura Is Nothing Then
            oErrorDesc = "No se agregó ningún comprobante para autorizar (AgregaFactura)."
            Return False
        End If
        Try
            Dim oDoc As XmlDocument = fcnCargar()
            Dim oUltimo As Double = fcnUltimo(oDoc, ptoVta, tipoCbte)
            Dim oDesde As Double = Double.Parse(oFactura("CbteDesde"), oInv)
            Dim oHasta As Double = Double.Parse(oFactura("CbteHasta"), oInv)
            Dim oIva As Double = 0
            For Each a As Double() In oIvas
                oIva += a(2)
            Next
            Dim oSuma As Double = fcnValor("ImpTotConc") + fcnValor("ImpNeto") + fcnValor("ImpOpEx") + oIva

            ' Only the numbering and the total are checked. The real service validates many more
            ' fields, such as the document, dates, currency and aliquots, so a voucher this stub
            ' accepts can still be rejected there.
            If oDesde <> oUltimo + 1 OrElse oHasta < oDesde Then
                oObs = "10016: El número de comprobante " & oDesde.ToString("0", oInv) & " debe ser el próximo a autorizar (" &
                       (oUltimo + 1).ToString("0", oInv) & ")."
            ElseIf Math.Abs(fcnValor("ImpTotal") - oSuma) > 0.01 Then
                oObs = "10048: El importe total " & fcnValor("ImpTotal").ToString("0.00", oInv) & " debe ser la suma de no gravado, neto, exento e IVA (" &
                       oSuma.ToString("0.00", oInv) & ")."
            End If
            If oObs <> "" Then
                oResultado = "R"
                oErrorDesc = oObs
                Return True
            End If

            ' CAE: fecha de proceso (8 dígitos) y contador de autorizaciones (6 dígitos)
            Dim oRaiz As XmlElement = oDoc.DocumentElement
            ' The CAE is built from today's date and a counter kept in the Contador attribute of
            ' the file's root, not assigned by the service. The counter wraps at 1000000, so
            ' counter 1000001 gives 000001 as its six-digit part.
            Dim oContador As Integer = CInt(Val(oRaiz.GetAttribute("Contador"))) + 1
            oRaiz.SetAttribute("Contador", oContador.ToString(oInv))
            oCAE = Now.ToString("yyyyMMdd", oInv) & (oContador Mod 1000000).ToString("000000", oInv)
            ' The expiry is fixed at ten days from today in this stub, whereas the real expiry
            ' date is the one the service returns with the CAE.
            oVto = Today.AddDays(10).ToString("yyyyMMdd", oInv)
            oResultado = "A"

            Dim oCbte As XmlElement = oDoc.CreateElement("ResultGet")
            oCbte.SetAttribute("Cuit", fcnCuit())
            For Each kv In oFactura
                pdmAgregar(oCbte, kv.Key, kv.Value)
            Next
            pdmAgregar(oCbte, "ImpTrib", fcnImporte(0))
            pdmAgregar(oCbte, "ImpIVA", fcnImporte(oIva))
            Dim oNodoIva As XmlElement = oDoc.CreateElement("Iva")
            For Each a As Double() In oIvas
                Dim oAlic As XmlElement = oDoc.CreateElement("AlicIva")
                pdmAgregar(oAlic, "Id", a(0).ToString("0", oInv))
                pdmAgregar(oAlic, "BaseImp", fcnImporte(a(1)))
                pdmAgregar(oAlic, "Importe", fcnImporte(a(2)))
                oNodoIva.AppendChild(oAlic)
            Next
            oCbte.AppendChild(oNodoIva)
            pdmAgregar(oCbte, "Resultado", oResultado)
            pdmAgregar(oCbte, "CodAutorizacion", oCAE)
            pdmAgregar(oCbte, "EmisionTipo", "CAE")
            pdmAgregar(oCbte, "FchVto", oVto)
            pdmAgregar(oCbte, "FchProceso", Now.ToString("yyyyMMddHHmmss", oInv))
            pdmAgregar(oCbte, "PtoVta", ptoVta.ToString(oInv))
            pdmAgregar(oCbte, "CbteTipo", tipoCbte.ToString(oInv))
            oRaiz.AppendChild(oCbte)
            pdmGuardar(oDoc)
            Return True
        Catch ex As Exception
            oErrorDesc = ex.Message
            oResultado = ""
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The index argument is ignored because only one voucher is held, so every index gives the
    ''' same answer. The service answers each voucher of a batch separately.
    ''' </summary>
    Public Sub AutorizarRespuesta(ByVal index As Integer, ByRef cae As String, ByRef vto As String, ByRef resultado As String, ByRef reproceso As String) Implements wsfev1.AutorizarRespuesta
        cae = oCAE
        vto = oVto
        resultado = oResultado
        reproceso = oReproceso
    End Sub

    Public Function AutorizarRespuestaObs(ByVal index As Integer) As String Implements wsfev1.AutorizarRespuestaObs
        Return oObs
    End Function

    ''' <summary>
    ''' Consulta un comprobante autorizado; si existe, XmlResponse tiene sus datos (CbteDesde, CodAutorizacion,
    ''' ImpTotal, ...).
    ''' </summary>
    Public Function SFCmpConsultar(ByVal tipo As Integer, ByVal ptoVta As Integer, ByVal nro As Double) As Boolean Implements wsfev1.SFCmpConsultar
        oErrorDesc = ""
        oXmlResponse = ""
        If Not fcnAutenticado() Then Return False
        Try
            For Each oCbte As XmlElement In fcnComprobantes(fcnCargar(), ptoVta, tipo)
                If Double.Parse(oCbte("CbteDesde").InnerText, oInv) <= nro AndAlso nro <= Double.Parse(oCbte("CbteHasta").InnerText, oInv) Then
                    oXmlResponse = "<?xml version=""1.0"" encoding=""utf-8""?>" & vbCrLf &
                                   "<FECompConsultarResponse><FECompConsultarResult>" & oCbte.OuterXml &
                                   "</FECompConsultarResult></FECompConsultarResponse>"
                    Return True
                End If
            Next
            oErrorDesc = "602: No existen datos en nuestros registros para el comprobante " & ptoVta.ToString("0000", oInv) & "-" &
                         nro.ToString("00000000", oInv) & " de tipo " & tipo.ToString(oInv) & "."
            Return False
        Catch ex As Exception
            oErrorDesc = ex.Message
            Return False
        End Try
    End Function

#Region "Auxiliares"
    Private Function fcnAutenticado() As Boolean
        ' This check only requires Token and Sign to be non-empty and applies no expiry, whereas a
        ' ticket from the real authentication service is valid for a limited time only.
        If oToken = "" OrElse oSign = "" Then
            oErrorDesc = "No hay Token y Sign: primero debe autenticarse (login)."
            Return False
        End If
        If oCUIT <= 0 Then
            oErrorDesc = "Falta el CUIT del emisor."
            Return False
        End If
        Return True
    End Function

    Private Function fcnCuit() As String
        Return oCUIT.ToString("0", oInv)
    End Function

    Private Shared Function fcnImporte(ByVal d As Double) As String
        Return Math.Round(d, 2).ToString("0.00", oInv)
    End Function

    Private Function fcnValor(ByVal oCampo As String) As Double
        Return Double.Parse(oFactura(oCampo), oInv)
    End Function

    Private Shared Function fcnHash(ByVal b As Byte()) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(b))
        End Using
    End Function

    Private Shared Function fcnUnir(ByVal a As Byte(), ByVal b As Byte()) As Byte()
        Dim r(a.Length + b.Length - 1) As Byte
        Buffer.BlockCopy(a, 0, r, 0, a.Length)
        Buffer.BlockCopy(b, 0, r, a.Length, b.Length)
        Return r
    End Function

    Private Shared Sub pdmAgregar(ByVal oPadre As XmlElement, ByVal oNombre As String, ByVal oValor As String)
        Dim e As XmlElement = oPadre.OwnerDocument.CreateElement(oNombre)
        e.InnerText = If(oValor, "")
        oPadre.AppendChild(e)
    End Sub

    ''' <summary>
    ''' Archivo de comprobantes: carpeta FEAFIP junto a la URL si es file://, si no en los datos de la
    ''' aplicación del usuario.
    ''' </summary>
    Private Function fcnArchivo() As String
        Dim oBase As String = Nothing
        Dim u As Uri = Nothing
        If Uri.TryCreate(oURL, UriKind.Absolute, u) AndAlso u.IsFile Then oBase = Path.GetDirectoryName(u.LocalPath)
        If String.IsNullOrEmpty(oBase) Then oBase = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Return Path.Combine(Path.Combine(oBase, "FEAFIP"), "wsfev1.xml")
    End Function

    Private Function fcnCargar() As XmlDocument
        Dim oDoc As New XmlDocument
        Dim oArchivo As String = fcnArchivo()
        If File.Exists(oArchivo) Then
            oDoc.Load(oArchivo)
        Else
            oDoc.AppendChild(oDoc.CreateElement("FEAFIP"))
        End If
        Return oDoc
    End Function

    Private Sub pdmGuardar(ByVal oDoc As XmlDocument)
        Dim oArchivo As String = fcnArchivo()
        Directory.CreateDirectory(Path.GetDirectoryName(oArchivo))
        oDoc.Save(oArchivo)
    End Sub

    Private Function fcnComprobantes(ByVal oDoc As XmlDocument, ByVal ptoVta As Integer, ByVal tipoCbte As Integer) As List(Of XmlElement)
        Dim oLista As New List(Of XmlElement)
        For Each oCbte As XmlElement In oDoc.DocumentElement.SelectNodes("ResultGet")
            If oCbte.GetAttribute("Cuit") = fcnCuit() AndAlso oCbte("PtoVta").InnerText = ptoVta.ToString(oInv) AndAlso
               oCbte("CbteTipo").InnerText = tipoCbte.ToString(oInv) Then oLista.Add(oCbte)
        Next
        Return oLista
    End Function

    Private Function fcnUltimo(ByVal oDoc As XmlDocument, ByVal ptoVta As Integer, ByVal tipoCbte As Integer) As Double
        Dim oUltimo As Double = 0
        For Each oCbte As XmlElement In fcnComprobantes(oDoc, ptoVta, tipoCbte)
            oUltimo = Math.Max(oUltimo, Double.Parse(oCbte("CbteHasta").InnerText, oInv))
        Next
        Return oUltimo
    End Function
#End Region

End Class
