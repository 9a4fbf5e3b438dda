' Copies the file named in oArchivoOrigen into the folder typed in txtDestino, keeping its file
' name, then closes. The caller sets oArchivoOrigen before the user clicks Guardar.
Option Compare Text

Public Class frmGuardarComo

    Protected Friend oArchivoOrigen As String

    Private Sub frmGuardarComo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Guardar como / "
        ' The second tab is removed at load, so only the first tab shows.
        TabVALVONIA.TabPages.Remove(Me.tabFicha2)
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' An empty source path makes the click do nothing and leaves the form open.
            If Me.oArchivoOrigen <> "" Then
                ' No separator is inserted between the destination text and the file name.
                If Me.NetArchivos.fcnVerificarSiExisteArchivo(Me.txtDestino.Text & Me.NetArchivos.fcnNombreArchivo(Me.oArchivoOrigen)) Then
                    Call frmDialogo.Mostrar("Información ", "Información ", "El archivo ya existe.", "El archivo ya existe.", frmDialogo.Identificador.iInformacion)
                Else
                    pbPrincipal.Visible = True
                    ' Refresh repaints the progress bar before the copy blocks the UI thread.
                    pbPrincipal.Refresh()
                    NetArchivos.fcnCopiarArchivo(Me.oArchivoOrigen, Me.txtDestino.Text & Me.NetArchivos.fcnNombreArchivo(Me.oArchivoOrigen), True)
                    pbPrincipal.Visible = False
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Any failure in the check or the copy is reported here, and the form stays open.
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Nothing
    End Sub

End Class
