' Check box that inherits DotNetBar's CheckBoxX and adds no behaviour of its own.
Imports DevComponents.DotNetBar

<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\check-box-2-icon.png")> _
Public Class NetCheckBox
    Inherits CheckBoxX

End Class
