''' <summary>
''' Dialog that builds a date expression as text and appends it to the formula box the caller
''' assigns through txtFormula. On load both option tabs are hidden and accept is disabled. Choosing
''' an option in boxOpciones shows that option's tab and enables accept. Accept formats the picker
''' values into one Date(...) term, or into two Date(...) terms joined by the chosen operation and
''' wrapped in Round(...). It then closes the form and appends the text.
''' </summary>
Public Class frmFechas

    Private Comando As String
    Private otxtFormula As NetRichTextBox
    Public Property txtFormula() As NetRichTextBox
        Get
            Return Me.otxtFormula
        End Get
        Set(ByVal value As NetRichTextBox)
            Me.otxtFormula = value
        End Set
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Cleared first so text from an earlier click is never appended again.
        Me.Comando = Nothing
        Try
            If Me.boxOpciones.Text = "Calculo Fechas" Then
                If Me.boxOperacionMatematica.Text = "" Then
                    MsgBox("Debe Seleccionar una operación a realizar con las fechas.", MsgBoxStyle.Information)
                    Exit Sub
                End If
            End If
            If Me.boxOpciones.Text = "Fecha" Then
                ' The year,MM,dd pattern gives four-digit years and two-digit months and days,
                ' separated by commas inside Date(...).
                Me.Comando = "Date(" & Format(Me.dtFecha.Value, "yyyy,MM,dd") & ")"
                Me.Close()
            ElseIf Me.boxOpciones.Text = "Calculo Fechas" Then
                ' The operation text is placed verbatim between the two Date terms.
                Me.Comando = "Round(Date(" & Format(Me.dtInicio.Value, "yyyy,MM,dd") & ")" & Me.boxOperacionMatematica.Text & "Date( " & Format(Me.dtFinal.Value, "yyyy,MM,dd") & "))"
                Me.Close()
            End If
            ' Close does not end this handler, so the append still runs after the form is closed.
            Me.txtFormula.AppendText(Me.Comando)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub frmFechas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Neither tab shows until an option is chosen.
        tabPrincipal.TabPages.Remove(tbFecha)
        tabPrincipal.TabPages.Remove(tbCalculoFechas)
        Me.btnAceptar.Enabled = False
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    Private Sub boxOpciones_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxOpciones.SelectedValueChanged
        If Me.boxOpciones.Text = "Fecha" Then
            ' Only the selected option's tab stays visible.
            tabPrincipal.TabPages.Add(tbFecha)
            tabPrincipal.TabPages.Remove(tbCalculoFechas)
            Me.btnAceptar.Enabled = True
        ElseIf Me.boxOpciones.Text = "Calculo Fechas" Then
            tabPrincipal.TabPages.Add(tbCalculoFechas)
            tabPrincipal.TabPages.Remove(tbFecha)
            Me.btnAceptar.Enabled = True
        End If
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub boxOpciones_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles boxOpciones.SelectedIndexChanged

    End Sub
End Class
