Namespace My

    ''' <summary>
    ''' The code reads dates as dd/MM/yyyy (cseLicencia.fcnDevolverDiasRestantes,
    ''' cseUsuarios.fcnDevolverFechaConBarra) and formats them the same way, so the program runs
    ''' under the Argentine culture whatever the machine's setting.
    ''' </summary>
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Me.ChangeCulture("es-AR")
            Me.ChangeUICulture("es-AR")
        End Sub

    End Class

End Namespace
