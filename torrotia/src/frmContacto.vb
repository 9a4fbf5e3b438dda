' Contact form that combines the owner's details from the parameters dataset with the user's type,
' subject and description into a nine-line body. It mails that body through the account with ID 1,
' addressed to that account's own address. On load it hides the save, cancel and support buttons
' and removes the second tab. On send it checks the required fields first, then builds and sends
' the message.
Option Compare Text

Public Class frmContacto

    Dim objMail As New NetComponentes.NetMail
    Dim objParametrosGenerales As New cseParametrosGenerales

    Public Sub New()
        InitializeComponent()
        Text = "Contáctese con Torrotia / "
    End Sub

    Private Sub frmContacto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnGuardar.Visible = False
        btnCancelar.Visible = False
        btnSoporte.Visible = False

        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click

            ' An upper bound of 8 gives nine elements, 0 to 8, and each one below becomes one line
            ' of the body.
            Dim strCuerpo(8) As String
            Dim listaDestinatarios As New List(Of String)
            Dim listaAdjuntos As New List(Of String)

            Dim objCorreosCuentas As New cseCorreosCuentas

            Try

                ' Empty required fields stop the send before any dataset or account lookup
                ' happens.
                If NetFunciones.fcnRequeridoYVacio(Me) Then
                    frmDialogo.Mostrar("Torrotia - Requerido", _
                                          "Campo requerido", _
                                          "Debe completar los campos requeridos antes de abandonar el proceso.", _
                                          "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. " + _
                                          "Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", _
                                          frmDialogo.Identificador.iInformacion)
                    Exit Sub
                End If

                ' Rows(0) needs at least one owner row; an empty table throws, and the catch below
                ' shows the error.
                Dim FILA_PROPIETARIO As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)

                strCuerpo(0) = "Propietario: " & FILA_PROPIETARIO("NOMBRE").ToString
                strCuerpo(1) = "Cuit: " & FILA_PROPIETARIO("CUIT").ToString
                strCuerpo(2) = "Telefono: " & FILA_PROPIETARIO("TELEFONO").ToString
                strCuerpo(3) = "Mail: " & FILA_PROPIETARIO("MAIL").ToString

                strCuerpo(4) = "-------------------------------"

                strCuerpo(5) = "Tipo: " & boxTipo.Text
                strCuerpo(6) = "Asunto: " & txtAsunto.Text.Trim

                strCuerpo(7) = "-------------------------------"
                strCuerpo(8) = txtDescripcion.Text.Trim

                ' FirstOrDefault yields Nothing when no account has ID 1, so the indexing on the
                ' next line throws into the catch.
                Dim FILA_CORREO_CUENTAS As DataRow = objCorreosCuentas.fcnBuscarCorreosCuentas(0, True).Select("ID_CORREOCUENTA = 1").FirstOrDefault

                objMail.Smtp = FILA_CORREO_CUENTAS("SMTP").ToString
                objMail.Puerto = CInt(FILA_CORREO_CUENTAS("PUERTO"))
                objMail.MailUsuario = FILA_CORREO_CUENTAS("USUARIO").ToString
                objMail.MailPasword = FILA_CORREO_CUENTAS("PASSWORD").ToString
                objMail.From = FILA_CORREO_CUENTAS("DIRECCION").ToString
                ' Option Compare Text makes this comparison case-insensitive, so both "S" and "s"
                ' turn SSL on.
                Dim bolSsl As Boolean = If(FILA_CORREO_CUENTAS("SSL_ACTIVO").ToString = "S", True, False)

                ' The only recipient is the sending account's own address.
                listaDestinatarios.Add(FILA_CORREO_CUENTAS("DIRECCION").ToString)

                objMail.fcnEnviarMail(listaDestinatarios, "[ASISTENTE] [" & boxTipo.Text & "] " & FILA_PROPIETARIO("NOMBRE").ToString, strCuerpo, listaAdjuntos, VAR_PATH_LOG, bolSsl, Nothing)
                Me.Close()

            Catch ex As Exception
                ' When any step above throws, the error is shown and the form stays open, because
                ' Close is skipped.
                frmDialogo.Mostrar("Error", "Error", ex)
            End Try

    End Sub

End Class
