<Global.System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\active-sessions-icon.png")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetEncryptador
  Inherits System.ComponentModel.Component

  'Component reemplaza a Dispose para limpiar la lista de componentes.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Requerido por el Diseñador de componentes
  Private components As System.ComponentModel.IContainer

  'NOTA: el Diseñador de componentes necesita el siguiente procedimiento
  'Se puede modificar usando el Diseñador de componentes.  
  'No lo modifique con el editor de código.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.NetLog = New NetLog(Me.components)
  End Sub
  Friend WithEvents NetLog As NetLog
End Class
