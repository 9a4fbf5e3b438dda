' Implements a form for searching events between two dates. The constructor creates the calendar
' object and connects the database adaptor, so both are ready before any search. The search
' handler checks the dates, widens them to whole days, stores them on frmCalendario and passes
' them with an all/some flag to pdmBuscarEventos. Closing removes the form's tab from the main
' window.
Option Compare Text

Public Class frmBuscarEventos
    Private objCalendario As cseCalendario
    Private oTodos As String


    Private Sub frmBuscarEventos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oAlto As Integer
        Dim oAncho As Integer

        Me.Top = mdiPrincipal.Top + 10
        Me.Left = mdiPrincipal.Left + 10

        ' Width leaves room for the navigation panel plus a 40-pixel margin, and height subtracts
        ' the menu, both panels and 100 more.
        oAncho = mdiPrincipal.Width - (mdiPrincipal.navPrincipal.Width + 40)
        oAlto = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + mdiPrincipal.ExPanel.Height + 100)
        Me.Size = New Size(oAncho, oAlto)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        ' A negative day difference means the end date is before the start date; equal dates give
        ' 0 and are accepted.
        If DateDiff(DateInterval.Day, Me.dateFechaInicio.Value, Me.dateFechaFin.Value) < 0 Then
            frmDialogo.Mostrar("Error", "Error", "Fechas incorrectas", "Las fechas ingresadas son incorrectas", frmDialogo.Identificador.iError)
            Exit Sub
        End If

        Try
            If Me.radioTodos.Checked = True Then
                ' "S" is passed when the all option is checked and "N" otherwise.
                oTodos = "S"
            Else
                oTodos = "N"
            End If

            ' Start and end are set to 00:00:00 and 23:59:59, so a one-day range still covers that
            ' whole day.
            frmCalendario.oFechaInicio = Format(Me.dateFechaInicio.Value, "yyyy/MM/dd 00:00:00")
            frmCalendario.oFechaFin = Format(Me.dateFechaFin.Value, "yyyy/MM/dd 23:59:59")
            objCalendario.pdmBuscarEventos(NetBDAdaptador, dsFormCalendario, Format(Me.dateFechaInicio.Value, "yyyy/MM/dd 00:00:00"), Format(Me.dateFechaFin.Value, "yyyy/MM/dd 23:59:59"), oTodos)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try


    End Sub


    Public Sub New()

        'constriyo el objeto de Calendario
        objCalendario = New cseCalendario

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        'conecto el adaptador a la base de datos
        '------------------------------------------------------------
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.TextoMySQL
        NetBDAdaptador.pdmConectar()

        Me.Text = "Buscar Eventos / "
    End Sub

    Private Sub dgBase_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgBase.CellFormatting
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmBuscarEventos_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing


        ' This check runs first because with no tabs there is no selected tab to compare.
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then
            'si volvio al formulario principal y no queda ventana activa
            Exit Sub
        End If

        ' Option Compare Text makes this name comparison case-insensitive.
        If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If

    End Sub
End Class
