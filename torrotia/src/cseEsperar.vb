' Shows the waiting form on its own background thread with its own message loop, so it keeps
' painting while the caller works. pdmAbortar ends that thread.
Imports System.Threading
Public Class cseEsperar

    'Thread del formulario de espera.
    Private hFrmEsperar As New Thread(AddressOf subEjecutarEspera)

    Protected Friend Sub pdmEjecutarEspera()
        Try
            'Creamos en segundo plano el objeto.
            hFrmEsperar.IsBackground = True
            ' A Thread object can be started once; a second call throws, and the empty Catch
            ' ignores it.
            hFrmEsperar.Start()
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub subEjecutarEspera()
        Application.Run(New frmEsperar)
    End Sub

    Protected Friend Sub pdmAbortar()
        Try
            hFrmEsperar.Abort()
        Catch ex As Exception
        End Try
    End Sub
End Class
