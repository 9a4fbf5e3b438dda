''' <summary>
''' Find dialog of NetEditorTexto. It is created once and shown with ShowDialog; each click on
''' Buscar raises Find with the text and the options, and the dialog stays open for the next
''' match until Cancelar (DialogResult Cancel) ends the ShowDialog; the form is hidden, not
''' disposed, so the editor shows the same instance again.
''' </summary>
Public Class frmBuscar

    Public Event Find(ByVal findWhat As String, ByVal findOption As RichTextBoxFinds)

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' An empty search text raises nothing.
        If txtBuscar.Text.Length = 0 Then Exit Sub

        Dim oOpciones As RichTextBoxFinds = RichTextBoxFinds.None
        If chkMayusculas.Checked Then oOpciones = oOpciones Or RichTextBoxFinds.MatchCase
        If chkPalabraCompleta.Checked Then oOpciones = oOpciones Or RichTextBoxFinds.WholeWord
        If chkHaciaArriba.Checked Then oOpciones = oOpciones Or RichTextBoxFinds.Reverse

        RaiseEvent Find(txtBuscar.Text, oOpciones)
    End Sub
End Class
