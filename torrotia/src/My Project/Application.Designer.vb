'------------------------------------------------------------------------------
' Application object of torrotia (MyType WindowsForms). The compiler's My template supplies
' Shared Sub Main, which calls My.Application.Run; OnCreateMainForm below names the first window.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' frmLogin closes itself once mdiPrincipal is open, so the program ends when the last open
        ''' window closes, not when the login form does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.torrotia.frmLogin
        End Sub

    End Class

End Namespace
