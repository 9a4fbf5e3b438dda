''' <summary>
''' Sets the window's title bar caption to fixed text when the form loads.
''' </summary>
Public Class frmUbicacion

    Private Sub frmUbicacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Ubicación / "

    End Sub
End Class
