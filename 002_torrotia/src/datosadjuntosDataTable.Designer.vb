Partial Public Class dsPersonas
    
    Partial Public Class datosadjuntosDataTable
    End Class
    
End Class
