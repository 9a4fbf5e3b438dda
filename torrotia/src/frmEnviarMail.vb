' Lets the user write an email about a record, pick a sending account, add recipients and
' attachments, and send it. The caller sets row and oAutos before the form loads, because the Load
' handler builds the body text from them. pdmEnviarMail reads the SMTP settings of the chosen
' account, puts the owner's contact lines before the body, and passes everything to
' NetMail.fcnEnviarMail. Progress is shown through pdmMostrarEstado. Option Compare Text makes the
' string comparisons below ignore case.
Option Compare Text

Imports NetComponentes

Imports System.Net.Mail
Imports System.Net.Mime

Public Class frmEnviarMail
    Inherits torrotia.frmFomBase

#Region "Inicializacion de objetos y variables"
    Dim objParametros As New cseParametros
    Dim objCorreosCuentas As New cseCorreosCuentas

    ''' <summary>
    ''' Both are read only in the Load handler. If row is Nothing, the body starts empty and oAutos
    ''' is ignored.
    ''' </summary>
    Protected Friend row As DataRow
    Protected Friend oAutos As String

#End Region



    Private Sub btnAdjunto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdjunto.Click
        Dim lstAdjuntosTemporal As New List(Of String)
        ' Stays True unless the chosen path matches an attachment already listed; only while it is
        ' True is the file added.
        Dim oExistente As Boolean = True

        Try

            Dim oArchivo As String

            ' An empty result means no file was chosen, and nothing changes.
            oArchivo = NetFunciones.fcnDevolverCapertaArchivo("Archivos (*.*)|*.*")

            'Si hay algun archivo seleccionado para enviar
            If Not oArchivo = "" Then

                'Preparo los archivos adjuntos
                For Each item In lstAdjuntos.Items
                    lstAdjuntosTemporal.Add(item.ToString)
                Next

                For Each archivos In lstAdjuntosTemporal

                    'Si el archivo seleccionado ya existe, no lo agrego
                    If archivos.ToString = oArchivo Then
                        oExistente = False
                        Exit For

                    End If
                Next
                If oExistente = True Then
                    'Cargo el adjunto en el control y tambien al enviar el mail.
                    lstAdjuntos.Items.Add(oArchivo)


                End If

            End If

        Catch ex As Exception
            torrotia.frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub frmEnviarMail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Enviar mail / "

        Try

            'Cargo los comboboxes de la pantalla
            objParametros.pdmCargarCombo(Me.boxMailDe, objCorreosCuentas.fcnBuscarCorreosCuentas(tblTablasInternas.oIdUsuarioConectado, False), "descripcion", "id_correocuenta")
            ' Hides the editor's save, basic-function and font strips, leaving only the text area
            ' for the body.
            Me.edtDescripcion.tsbGuardar.Visible = False
            Me.edtDescripcion.tsFuncionesBasicas.Visible = False
            Me.edtDescripcion.tsTipoFuente.Visible = False

            Dim oTexto As String = vbNullString

            If Not row Is Nothing Then

                ' Builds one "Label: value" line per field. A column missing from row throws here
                ' and is reported by the handler below.
                oTexto = "Autos: " & oAutos & vbNewLine

                oTexto = oTexto & "Instancia Nº " & row("NUMEROINSTANCIA").ToString & vbNewLine


                oTexto = oTexto & "Tipo: " & row("TIPOEXPEDIENTE").ToString & vbNewLine
                oTexto = oTexto & "Actividad: " & row("TIPOACTIVIDAD").ToString & vbNewLine
                oTexto = oTexto & "Vencimiento: " & row("FECHA_VENCE").ToString & vbNewLine
                oTexto = oTexto & "Resolución: " & row("RESOLUCION").ToString & vbNewLine
                oTexto = oTexto & "Fojas: " & row("FOJAS").ToString & vbNewLine
                oTexto = oTexto & "Descripción: " & row("DESCRIPCION").ToString & vbNewLine


            End If

            ' Runs even when row is Nothing, which leaves the body empty.
            Me.edtDescripcion.richDocumento.Text = oTexto

        Catch ex As Exception
            torrotia.frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Me.pdmEnviarMail()
    End Sub

    Public Sub pdmEnviarMail()
        Dim oDatosPropietario(4) As String
        Dim lstTo = New List(Of String)
        Dim lstAdjuntosTemporal As New List(Of String)
        Dim cseMail = New cseCorreosCuentas

        Try

            ' Stops before any status text is shown when a required field is empty.
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                torrotia.frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.pdmMostrarEstado("Preparando para enviar Mail..")

            'Genero los datos del remitente
            Dim row As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").AsEnumerable.ElementAtOrDefault(0)
            ' Takes the first row of PROPIETARIO_BSQ. If that table is empty, ElementAtOrDefault
            ' gives Nothing, the indexer throws, and the Catch block reports "Error enviando
            ' mail..". The five slots are name, phone, mail, a separator and the body, passed to
            ' fcnEnviarMail in that order.
            oDatosPropietario(0) = row("NOMBRE").ToString
            oDatosPropietario(1) = "Telefono: " & row("TELEFONO").ToString
            oDatosPropietario(2) = "Mail: " & row("MAIL").ToString
            oDatosPropietario(3) = "-------------------------------"
            oDatosPropietario(4) = Me.edtDescripcion.richDocumento.Text


            'Configuro los parametros para enviar el mail utilizando el usuario seleccionado por combo.
            Dim row2 As DataRow = cseMail.fcnBuscarCorreosCuentas(0, True).Select("ID_CORREOCUENTA = " & CInt(Me.boxMailDe.SelectedValue)).FirstOrDefault
            ' row2 comes from all accounts, filtered by the combo's id. If nothing is selected, or
            ' no account matches, CInt or the indexer throws and the Catch block handles it.
            Me.NetMail.Smtp = row2("SMTP").ToString
            Me.NetMail.Puerto = CInt(row2("PUERTO"))
            Me.NetMail.MailUsuario = row2("USUARIO").ToString
            Me.NetMail.MailPasword = row2("PASSWORD").ToString
            Me.NetMail.From = row2("DIRECCION").ToString

            ' SSL is on only when the column reads "S". Under Option Compare Text, "s" matches as
            ' well.
            Dim bSSL As Boolean = (row2("SSL_ACTIVO").ToString = "S")

            'Agrego los Para
            For Each para In Me.lstPara.Items
                ' Recipients are sent as the text shown in lstPara.
                lstTo.Add(para.ToString)
            Next

            'Preparo los archivos adjuntos
            For Each adjunto In Me.lstAdjuntos.Items
                lstAdjuntosTemporal.Add(adjunto.ToString)
            Next

            Me.pdmMostrarEstado("Enviando Mail..")

            ' A False result is reported in the status bar without raising an error. Only
            ' exceptions reach the dialog.
            If Me.NetMail.fcnEnviarMail(lstTo, Me.txtMailAsunto.Text, _
                                        oDatosPropietario, _
                                        lstAdjuntosTemporal, _
                                        VAR_PATH_LOG, bSSL, _
                                        Nothing) Then
                Me.pdmMostrarEstado("Mail enviado..!")
            Else
                Me.pdmMostrarEstado("El Mail no pudo enviarse..!")
            End If

        Catch ex As Exception
            Me.pdmMostrarEstado("Error enviando mail..")
            torrotia.frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Public Sub pdmMostrarEstado(ByVal oTexto As String)
        Me.tsEstado.Text = oTexto
        ' Refresh repaints the status strip at once, so each message shows while the send runs on
        ' the UI thread.
        Me.ssEstadoMail.Refresh()
    End Sub

    Private Sub btnOtros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtros.Click
        frmEnviarMailOtros.Show()
    End Sub

    Private Sub btnPersonas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonas.Click
        frmEnviarMailContactos.Show()
    End Sub

    Private Sub lstPara_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstPara.KeyDown
        'Elimina de la lista el item seleccionado de para.
        Select Case e.KeyCode
            Case Keys.Delete
                ' SelectedIndex is -1 when nothing is selected; the guard avoids removing at an
                ' invalid index. Only the item at SelectedIndex is removed.
                If lstPara.SelectedIndex >= 0 Then
                    Me.lstPara.Items.RemoveAt(lstPara.SelectedIndex)
                End If
        End Select


        ' Runs for every key, not only Delete.
        Me.lstPara.Refresh()
    End Sub

    Private Sub lstAdjuntos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstAdjuntos.KeyDown
        'Elimina de la lista el item seleccionado de adjuntos
        Select Case e.KeyCode
            Case Keys.Delete
                ' Same rule as the recipient list: pressing Delete with nothing selected does
                ' nothing.
                If lstAdjuntos.SelectedIndex >= 0 Then
                    Me.lstAdjuntos.Items.RemoveAt(lstAdjuntos.SelectedIndex)
                End If
        End Select

        Me.lstAdjuntos.Refresh()
    End Sub
End Class
