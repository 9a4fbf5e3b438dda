Public Class frmBrowser

    Private Sub frmBrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The inner text box's KeyDown is attached by hand, and only Enter starts navigation.
        AddHandler txtBuscar.oTextBox.KeyDown, AddressOf oTextBox_KeyDown
        Me.Text = "Navegador Web / "
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
    End Sub

    Sub oTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            pdmBuscar(txtBuscar.oTextBox.Text)
        End If
    End Sub

    Sub pdmBuscar(ByVal oDireccion As String)
        If String.IsNullOrEmpty(oDireccion) Then Return
        If oDireccion.Equals("about:blank") Then Return

        If Not oDireccion.StartsWith("http://") And Not oDireccion.StartsWith("https://") Then
            oDireccion = "http://" + oDireccion
        End If

        ' Text that New Uri cannot parse raises UriFormatException, which is shown in an error
        ' dialog instead of being thrown on.
        Try
            webNavegador.Navigate(New Uri(oDireccion))
        Catch ex As UriFormatException
            frmDialogo.Mostrar("Error", "Error", Err.Description, Err.Description, frmDialogo.Identificador.iError)
        End Try
    End Sub

  
    Private Sub webNavegador_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles webNavegador.Navigated
        ' Shows the address actually loaded, so redirects and the added prefix replace the typed
        ' text.
        Me.txtBuscar.oTextBox.Text = webNavegador.Url.ToString
    End Sub

End Class
