<Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\gallery-icon.png")> _
Public Class NetUsuarioBox
    Inherits System.Windows.Forms.PictureBox

    Public Enum Identificador
        imgUsuario
        imgFinger
        ' Name the torrotia main window uses for its user icon.
        Femenino = imgUsuario
    End Enum

    Public Property TipoImagen As Identificador

    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New()
        InitializeComponent()
        SizeMode = Windows.Forms.PictureBoxSizeMode.StretchImage
        Width = 30
        Height = 30
        ' Docked in a taller bar, the layout gives it the bar's height, and the Resize handler below
        ' would take it back again without end: the layout keeps it to 30 by 30 as well.
        MaximumSize = Size
    End Sub

    ''' <summary>
    ''' Runs at handle creation, so TipoImagen must be set before then; 0 is Users-Folder-icon.png
    ''' and 1 is System-Folder-icon.png.
    ''' </summary>
    Private Sub NetUsuarioBox_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        If TipoImagen = Identificador.imgUsuario Then
            Image = Me.ImageList.Images(0)
        ElseIf TipoImagen = Identificador.imgFinger Then
            Image = Me.ImageList.Images(1)
        End If
    End Sub
    Private Sub NetUsuarioBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Any size change is undone, so the box stays 30 by 30 and StretchImage scales the icon to
        ' fit.
        Width = 30
        Height = 30
    End Sub
End Class
