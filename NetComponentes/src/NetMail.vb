Imports System.Net.Mail
Imports System.Windows.Forms
<System.Drawing.ToolboxBitmapAttribute("C:\DesarrolloPuntoNet\Iconos\x16\email-icon.png")> Public Class NetMail
    Inherits System.ComponentModel.Component

    'Requerido por el Diseñador de componentes
    Private components As System.ComponentModel.IContainer

    Private oFirmaAlPie As String
    Private oSmtp As String
    Private oPuerto As Integer
    Private oFrom As String
    Private oMailUsuario As String
    Private oMailPassword As String
    Private oLogDeEnvio As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Component reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.NetLog = New NetLog(Me.components)
    End Sub

#Region "Propiedades"
    Public Property FirmaAlPie As String
        Get
            Return oFirmaAlPie
        End Get
        Set(value As String)
            oFirmaAlPie = value
        End Set
    End Property
    Public Property Smtp As String
        Get
            Return oSmtp
        End Get
        Set(value As String)
            oSmtp = value
        End Set
    End Property
    Public Property Puerto As Integer
        Get
            Return oPuerto
        End Get
        Set(value As Integer)
            oPuerto = value
        End Set
    End Property
    Public Property From As String
        Get
            Return oFrom
        End Get
        Set(value As String)
            oFrom = value
        End Set
    End Property
    Public Property MailUsuario As String
        Get
            Return oMailUsuario
        End Get
        Set(value As String)
            oMailUsuario = value
        End Set
    End Property
    Public Property MailPasword As String
        Get
            Return oMailPassword
        End Get
        Set(value As String)
            oMailPassword = value
        End Set
    End Property

    Friend WithEvents NetLog As NetLog
    Public Property RegistraLogDeEnvio As Boolean
        Get
            Return oLogDeEnvio
        End Get
        Set(value As Boolean)
            oLogDeEnvio = value
        End Set
    End Property

#End Region

#Region "Métodos Públicos"

    Public Function fcnEnviarMail(ByVal oListaTo As List(Of String), ByVal oSubject As String, ByVal oBody() As String, _
                                  ByVal oListaArchivosAdjuntos As List(Of String), ByVal oPathLog As String, ByVal oEnableSS As Boolean, _
                                  Optional ByVal oConCopia As String = Nothing) As Boolean

        'Agrego una nueva coleccion de mail messages
        Dim oMailMessage As New MailMessage
        Dim oRetorno As Boolean = False
        Dim oNetLog As New NetLog

        'Creo El mensaje
        oMailMessage.IsBodyHtml = False
        ' oFrom must be a valid address. Nothing or an empty value throws here, before the send's
        ' Try.
        oMailMessage.From = New MailAddress(oFrom)

        'Un foreach para agregar los destinatarios
        For Each oDestinatarios As String In oListaTo
            oMailMessage.To.Add(New MailAddress(oDestinatarios))
        Next

        'Si tengo alguna copia a enviar lo obtengo
        If oConCopia <> Nothing Then
            ' oConCopia is added as a string, so it can hold several comma-separated addresses.
            ' Because a VB string compared with Nothing matches an empty string, an empty value
            ' also skips this.
            oMailMessage.CC.Add(oConCopia)
        End If


        'Seteo el asunto del mail 
        oMailMessage.Subject = oSubject

        'Ingreso el detalle del cuerpo del mail
        If oBody Is Nothing Then

        Else
            Dim oMax As Integer = UBound(oBody)
            For i As Integer = 0 To oMax Step 1
                ' Every body line ends with vbNewLine, and any Nothing element throws. The
                ' signature below is appended right after the last line break.
                oMailMessage.Body = oMailMessage.Body & oBody(i).ToString & vbNewLine
            Next
        End If

        'Agrego la firma al pie
        oMailMessage.Body = oMailMessage.Body & oFirmaAlPie

        'Ingreso los archivos adjuntos
        If oListaArchivosAdjuntos Is Nothing Then

        Else
            For Each a As String In oListaArchivosAdjuntos
                ' Each file is opened when it is attached, so a missing path throws before
                ' anything is sent.
                oMailMessage.Attachments.Add(New Attachment(a))
            Next
        End If

        'Configuro prioridad
        oMailMessage.Priority = MailPriority.High

        'Configuro usuario y contrasenia
        Dim oSmtpClient As New SmtpClient
        ' Credentials are always set, even when MailUsuario and MailPasword are empty.
        oSmtpClient.Credentials = New System.Net.NetworkCredential(oMailUsuario, oMailPassword)

        'Configuro el puerto de comunicacion
        If oPuerto > 0 Then
            oSmtpClient.Port = oPuerto
        End If

        'Asigno el servidor de SMTP 
        oSmtpClient.Host = oSmtp

        'Hablita o no la conexion segura
        oSmtpClient.EnableSsl = oEnableSS

        Try
            'Mando el mail
            oSmtpClient.Send(oMailMessage)

            'Registro el log de envios- Si es que lo configuran.
            If oLogDeEnvio Then
                ' The log is written only after a successful send, on a separate NetLog instance
                ' rather than the NetLog field. If logging throws, the caller gets an exception
                ' even though the mail went out.
                oNetLog.pdmLog(oPathLog, "Mail enviado con éxito de: " & oMailUsuario, False)
            End If

            ' The function only ever returns True. Every failure from the send or the log reaches
            ' the caller as an exception.
            oRetorno = True
            Return oRetorno

        Catch ex As Exception
            'Lo devuelvo para que quien use la función lo capture.
            Throw ex
        Finally
            oMailMessage.Dispose()
            oSmtpClient.Dispose()
        End Try

    End Function

#End Region

End Class
