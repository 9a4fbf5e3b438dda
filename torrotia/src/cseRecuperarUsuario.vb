Option Compare Text

''' <summary>
''' Finds a user by user name and mail address, then mails that user's credentials using mail
''' account 1; the found row feeds the mail step.
''' </summary>
Public Class cseRecuperarUsuario

    Dim dsetUsuarios As dsUsuarios
    Dim NetBDStr As NetComponentes.NetBDStr
    Dim objCorreosCuentas As cseCorreosCuentas
    Dim objMail As NetComponentes.NetMail
    Dim objLog As NetComponentes.NetLog

    ''' <summary>
    ''' Opens the connection, selects the account rows where both USUARIO and MAIL equal the given
    ''' values, closes the connection and returns the filled table. An empty table means no match.
    ''' </summary>
    Public Function fcnBuscarUsuario(ByVal oUsuario As String, ByVal oMail As String, ByVal oNetBDAdaptador As NetComponentes.NetBDAdaptador) As DataTable
        dsetUsuarios = New dsUsuarios

        Try
            oNetBDAdaptador.pdmConectar()
            NetBDStr = New NetComponentes.NetBDStr

            NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("ID_USUARIO")
            NetBDStr.pdmBDSetValue("USUARIO")
            NetBDStr.pdmBDSetValue("NOMBRE_APELLIDO")
            NetBDStr.pdmBDSetValue("MAIL")
            NetBDStr.pdmBDSetValue("ACTIVO")
            ' AES_DECRYPT decrypts the stored passwords inside the query. The CAST returns them as
            ' text, aliased back to CLAVE and CLAVE_PDF, which the mail step reads.
            NetBDStr.pdmBDSetValue("CAST(AES_DECRYPT(CLAVE,'AES_KEY_PLACEHOLDER') AS CHAR(45)) AS CLAVE") 'Adicional
            NetBDStr.pdmBDSetValue("CAST(AES_DECRYPT(CLAVE_PDF,'AES_KEY_PLACEHOLDER') AS CHAR(45)) AS CLAVE_PDF") 'Adicional


            NetBDStr.pdmBDSetWhere("USUARIO", "=", oUsuario)
            NetBDStr.pdmBDSetWhere("MAIL", "=", oMail)


            dsetUsuarios.Tables("ACCUSUARIOS").Clear()
            oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("ACCUSUARIOS"), NetBDStr, dsetUsuarios.Tables("ACCUSUARIOS"))
            oNetBDAdaptador.BDAdaptador.pdmCerrar()
            Return dsetUsuarios.Tables("ACCUSUARIOS")
        Catch ex As Exception
            oNetBDAdaptador.BDAdaptador.pdmCerrar()
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the send call completes without throwing. When it throws, the error is
    ''' logged and False is returned.
    ''' </summary>
    Public Function fcnEnviarMailRecuperandoUsuario(ByVal oRowUsuario As DataRow) As Boolean

        ' Holds five body lines, indexes 0 to 4: header, user name, password, PDF password and the
        ' confidentiality notice.
        Dim oCuerpoMsj(4) As String
        Dim oListaReceptores As New List(Of String)
        Dim oAdjuntos As New List(Of String)
        Dim oSSL As Boolean

        Try
            objCorreosCuentas = New cseCorreosCuentas
            objMail = New NetComponentes.NetMail
            objLog = New NetComponentes.NetLog

            ' Takes the mail account whose ID_CORREOCUENTA is 1. If there is none, srwCorreo is
            ' Nothing, the next line throws, and the general handler logs the error and returns
            ' False.
            Dim srwCorreo As DataRow = objCorreosCuentas.fcnBuscarCorreosCuentas(0, True).Select("ID_CORREOCUENTA = 1").FirstOrDefault

            objMail.Smtp = srwCorreo.Item("SMTP").ToString
            objMail.Puerto = srwCorreo.Item("PUERTO")
            objMail.MailUsuario = srwCorreo.Item("USUARIO").ToString
            objMail.MailPasword = srwCorreo.Item("PASSWORD").ToString
            objMail.From = srwCorreo.Item("DIRECCION").ToString

            ' SSL is used only when SSL_ACTIVO reads S; under Option Compare Text a lower-case s
            ' also counts.
            oSSL = IIf(srwCorreo.Item("SSL_ACTIVO").ToString = "S", True, False)

            oListaReceptores.Add(oRowUsuario.Item("MAIL").ToString)
            oCuerpoMsj(0) = "Mail generado por Torrotia."
            oCuerpoMsj(1) = "Usuario: " & oRowUsuario.Item("USUARIO").ToString 'User
            oCuerpoMsj(2) = "Clave: " & oRowUsuario.Item("CLAVE").ToString 'Clave
            oCuerpoMsj(3) = "Clave pdf: " & oRowUsuario.Item("CLAVE_PDF").ToString 'Clave
            oCuerpoMsj(4) = "Este mensaje contiene información confidencial y/o privilegiada. Si usted no es el destinatario o una persona expresamente autorizada por el destinatario para recibir este mensaje no debe utilizar, copiar, reenviar, distribuir o, en general, disponer en ninguna forma de la información incluida en el mismo. Si hubiera recibido este mensaje por error, sírvase informar al emisor en tal sentido mediante una respuesta inmediata y bórrelo, por favor. Muchas Gracias."

            objMail.RegistraLogDeEnvio = True
            ' The recipient list holds only the user's stored address, and the attachment list is
            ' empty.
            objMail.fcnEnviarMail(oListaReceptores, "[ASISTENTE DE USUARIO]", oCuerpoMsj, oAdjuntos, mdlRecursosString.VAR_PATH_LOG, oSSL, Nothing)


            Return True
        Catch ex As System.Threading.ThreadAbortException
            objLog.pdmLog(mdlRecursosString.VAR_PATH_LOG, "No se detecto conexión de red, no se pudo enviar el mail. " & ": " & ex.Message, False)
            Return False
        Catch ex As Exception
            objLog.pdmLog(mdlRecursosString.VAR_PATH_LOG, ex.Message, False)
            Return False
        End Try


    End Function
End Class
