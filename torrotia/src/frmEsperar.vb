''' <summary>
''' Form that sets its window caption to "Procesando.." when loaded, replacing any caption set
''' earlier.
''' </summary>
Public Class frmEsperar
    Private Sub frmEsperar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Procesando.."
    End Sub
End Class
