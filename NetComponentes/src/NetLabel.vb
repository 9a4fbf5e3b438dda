' Shows a DotNetBar LabelX under its own toolbox icon. Both constructors run InitializeComponent,
' and the container overload also adds the label to that container.
Imports DevComponents.DotNetBar.Controls
<System.Drawing.ToolboxBitmapAttribute("C:\DesarrolloPuntoNet\Iconos\x16\font-icon.png")> Public Class NetLabel
    Inherits DevComponents.DotNetBar.LabelX

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
