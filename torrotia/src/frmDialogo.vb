' A reusable modal message dialog: each Mostrar overload creates a fresh instance, fills in its
' texts, chooses which panels and buttons appear, shows it modally over the calling form, disposes
' it and returns the chosen DialogResult. The exception overload also stores an incident file path
' in tblTablasInternas.oPathArchivoZip, which the accept handler of the shown instance reads to
' decide whether to mail it. The Shown handler gives focus to accept, or to cancel when accept is
' hidden, and the details button toggles the window height.
Option Compare Text
Imports System.Windows.Forms
Public Class frmDialogo
    ''' <summary>
    ''' Details state for btnInformacion: 0 collapsed, 1 expanded; any other value makes the toggle
    ''' do nothing.
    ''' </summary>
    Dim oOpcion As Integer = 0
    Dim objParametros As New cseParametros

    Public Enum Identificador
        iInformacion = 1
        iError = 2
        iPregunta = 3
        iEspera = 4
        iAcceso = 5
    End Enum

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Mail is sent only with a non-empty zip path and a checkbox that is both visible and
        ' checked; every Mostrar overload except the exception one hides the checkbox.
        If tblTablasInternas.oPathArchivoZip <> "" And checkEnviarInformacion.Checked = True And checkEnviarInformacion.Visible = True Then
            objParametros.pdmEnviarMail(tblTablasInternas.oPathArchivoZip)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows a new instance with no texts or panels set, so only designer defaults appear.
    ''' </summary>
    Public Function fcnmostar() As Windows.Forms.DialogResult
        Dim obj As New frmDialogo
        obj.ShowDialog(Me)

        Return obj.DialogResult
    End Function

    ''' <summary>
    ''' Each type picks one icon panel and a button set; a value outside the enum matches no branch
    ''' and shows designer defaults.
    ''' </summary>
    Public Function Mostrar(ByVal oTitulo As String, ByVal oTituloLeyenda As String, ByVal oMensaje As String, ByVal oDescripcion As String, ByVal oTipo As Identificador) As DialogResult
        Dim obj As New frmDialogo

        If oTipo = Identificador.iInformacion Then
            With obj
                .Text = oTitulo
                .txtMensaje.Text = oMensaje
                .lblTituloLeyenda.Text = oTituloLeyenda
                .txtDescripcion.Text = oDescripcion
                .checkEnviarInformacion.Visible = False
                .pInformacion.Visible = True
            End With
        ElseIf oTipo = Identificador.iError Then
            With obj
                .Text = oTitulo
                .txtMensaje.Text = oMensaje
                .lblTituloLeyenda.Text = oTituloLeyenda
                .txtDescripcion.Text = oDescripcion
                .checkEnviarInformacion.Visible = False
                .pError.Visible = True
            End With
        ElseIf oTipo = Identificador.iPregunta Then
            With obj
                .Text = oTitulo
                .txtMensaje.Text = oMensaje
                .lblTituloLeyenda.Text = oTituloLeyenda
                .txtDescripcion.Text = oDescripcion
                .btnInformacion.Visible = False
                .btnSoporte.Visible = False
                .checkEnviarInformacion.Visible = False
                .pPregunta.Visible = True
            End With
        ElseIf oTipo = Identificador.iEspera Then
            With obj
                .Text = oTitulo
                .txtMensaje.Text = oMensaje
                .lblTituloLeyenda.Text = oTituloLeyenda
                .txtDescripcion.Text = oDescripcion
                .pWaiting.Visible = True
                .btnAceptar.Visible = False
                .btnCancelar.Visible = True
                .btnInformacion.Visible = False
                .btnSoporte.Visible = False
                .checkEnviarInformacion.Visible = False
            End With
        ElseIf oTipo = Identificador.iAcceso Then
            With obj
                .Text = oTitulo
                .txtMensaje.Text = oMensaje
                .lblTituloLeyenda.Text = oTituloLeyenda
                .txtDescripcion.Text = oDescripcion
                .pAcceso.Visible = True
                .btnAceptar.Visible = True
                .btnCancelar.Visible = True
                .btnInformacion.Visible = True
                .btnSoporte.Visible = False
                .checkEnviarInformacion.Visible = False
            End With
        End If

        ' Attached before ShowDialog so it runs when the dialog first appears, with obj as sender.
        AddHandler obj.Shown, AddressOf pdmEnfocarBoton

        ' ShowDialog blocks until a button handler sets DialogResult and closes the form; the
        ' result is read before Dispose.
        Dim oResultado As DialogResult = obj.ShowDialog(Me)
        obj.Dispose()
        Return oResultado
    End Function

    Public Function Mostrar(ByVal oTitulo As String, ByVal oTituloLeyenda As String, ByVal ex As System.Exception) As DialogResult
        Dim obj As New frmDialogo

        ' Cleared first so a path from an earlier exception is never mailed if incident creation
        ' fails.
        tblTablasInternas.oPathArchivoZip = ""

        With obj
            .Text = oTitulo
            .txtMensaje.Text = ex.Message
            .lblTituloLeyenda.Text = oTituloLeyenda
            .txtDescripcion.Text = ex.ToString
            .pError.Visible = True
            ' Option Compare Text makes this comparison case-insensitive, so "s" also shows the
            ' checkbox.
            .checkEnviarInformacion.Visible = (tblTablasInternas.oEnviarMailExcepcion = "S")
            ' Done before showing so the path is ready when the accept handler runs on obj.
            tblTablasInternas.oPathArchivoZip = objParametros.fcnCrearIncidencia(ex, True)
        End With

        AddHandler obj.Shown, AddressOf pdmEnfocarBoton

        Dim oResultado As DialogResult = obj.ShowDialog(Me)
        obj.Dispose()
        Return oResultado
    End Function

    Private Sub pdmEnfocarBoton(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim obj As frmDialogo = CType(sender, frmDialogo)
        ' The wait type hides accept, so cancel receives focus instead.
        If obj.btnAceptar.Visible = False Then
            obj.btnCancelar.Focus()
        Else : obj.btnAceptar.Focus()
        End If
    End Sub

    Private Sub btnInformacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInformacion.Click
        ' Example: from 208 pixels, the first click expands to 376 and shows "Ocultar"; the next
        ' click restores 208.
        If oOpcion = 0 Then
            Me.Height = 376
            btnInformacion.Text = "Ocultar"
            oOpcion = 1
        ElseIf oOpcion = 1 Then
            btnInformacion.Text = "Más Información"
            Me.Height = 208
            oOpcion = 0
        End If
    End Sub

    Private Sub btnSoporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoporte.Click
        ' Opens the contact form non-modally as an MDI child of mdiPrincipal.
        frmContacto.MdiParent = mdiPrincipal
        frmContacto.Show()
    End Sub
End Class
