''' <summary>
''' Shows the calendar's color legend: on load it writes into four text boxes what red, blue, violet
''' and light-blue events mark, and sets the window title.
''' </summary>
Public Class frmCalendarioColores

    Private Sub frmCalendarioColores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtRojo.Text = "Identifica a los días Feriados/Festivos."
        Me.txtAzul.Text = "Identifica a los eventos creados en las actividades del expediente."
        Me.txtVioleta.Text = "Identifica a los eventos creados en las pruebas del expediente."
        Me.txtCeleste.Text = "Identifica a los eventos propios."
        Me.Text = "Calendario colores / "
        ' Removing this page from the tab control at load keeps it from being shown on this form.
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
    End Sub
End Class
