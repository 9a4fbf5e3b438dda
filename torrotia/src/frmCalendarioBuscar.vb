' Lets the user search the calendar either across all entries or within a date range. Accept
' rejects a range whose end comes before its start, then writes the choice into frmCalendario's
' fields oTodos, oFechaInicio and oFechaFin. Those fields must be set before the calendar is
' refreshed and added as a tab. The search tab is then removed and the form closed.
Option Compare Text

Public Class frmCalendarioBuscar

    Private Sub frmCalendarioBuscar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim oParam As cseParametros
        Try

            ' A day difference below zero means the end date is before the start date; choosing
            ' the same day for both gives 0 and is accepted.
            If DateDiff(DateInterval.Day, dateFechaInicio.Value, dateFechaFin.Value) < 0 Then
                frmDialogo.Mostrar("Error", "Error", "Fechas incorrectas", "Las fechas ingresadas son incorrectas", frmDialogo.Identificador.iError)
                Exit Sub
            End If

            If radioTodos.Checked Then
                frmCalendario.oTodos = "S"
            Else
                frmCalendario.oTodos = "N"
                ' The times widen the range to cover both whole days, from midnight on the start
                ' day to 23:59:59 on the end day.
                frmCalendario.oFechaInicio = Format(dateFechaInicio.Value, "yyyy/MM/dd 00:00:00")
                frmCalendario.oFechaFin = Format(dateFechaFin.Value, "yyyy/MM/dd 23:59:59")
            End If

            oParam = New cseParametros

            ' With no tabs open there is no selected tab to compare, so the method returns and the
            ' form stays open.
            If mdiPrincipal.Tabs.TabPages.Count = 0 Then
                Exit Sub
            End If

            ' The tab is removed only when the selected tab's Name matches this form's Name.
            If Name = mdiPrincipal.Tabs.SelectedTab.Name Then
                mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
            End If
            ' A calendar already open only gets its tab selected, so it shows this search here.
            If frmCalendario.Created Then frmCalendario.pdmMostrarBusqueda()
            mdiPrincipal.pdmAgregarTab(frmCalendario)
            Me.Close()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub


    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click

        Me.Close()
    End Sub

    Private Sub radioPorFecha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioPorFecha.CheckedChanged
        If radioPorFecha.Checked Then
            dateFechaInicio.Enabled = True
            dateFechaFin.Enabled = True
        End If
    End Sub

    Private Sub radioTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTodos.CheckedChanged
        ' In "all" mode the dates are ignored, so their pickers are disabled.
        If radioTodos.Checked Then
            dateFechaInicio.Enabled = False
            dateFechaFin.Enabled = False
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
        Text = "Buscar en calendario /"
    End Sub

    Private Sub frmCalendarioBuscar_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then
            Exit Sub
        End If

        If Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub
End Class
