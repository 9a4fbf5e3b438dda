' Progress bar control that adds only the designer constructors, joining a supplied container so
' that it is disposed along with it.
Option Explicit On
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\progressbar-icon.png")> _
Public Class NetProgressBar
    Inherits DevComponents.DotNetBar.Controls.ProgressBarX

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
