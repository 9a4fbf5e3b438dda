Partial Class dsTiposProcesos
    Partial Public Class tiposprocesos_bsqDataTable

    End Class
End Class
