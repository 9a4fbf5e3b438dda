' Builds an information panel on a PictureBox: a borderless, read-only RichTextBox fills the area
' and a 25-pixel-wide picture is docked on its left. The text comes from Descripcion, and the icon
' is taken from ImageList at the position given by TipoImagen. Both are applied once in the
' constructor and again when the window handle is created. The second pass picks up values
' assigned after construction.
Imports System.ComponentModel
<System.Drawing.ToolboxBitmapAttribute("C:\DesarrolloPuntoNet\Iconos\x16\information-icon.png")> Partial Public Class NetInformacion
    Inherits System.Windows.Forms.PictureBox

    Private oImagen As New PictureBox
    Private otxtDescripcion As New RichTextBox
    Private oDescripcion As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        Call InitializeComponent()
        With otxtDescripcion
            .ReadOnly = True
            .BorderStyle = BorderStyle.None
            .Dock = DockStyle.Fill
            .DetectUrls = True

        End With

        With oImagen
            .Dock = DockStyle.Left
            .BackColor = Color.Transparent
            .SizeMode = PictureBoxSizeMode.StretchImage
            .Width = 25
            .Height = 20
        End With

        ' The icon is added after the text box so that docking places it first. The Fill text box
        ' then takes only the space to its right; swapping the two Add calls would let the text
        ' box cover the icon.
        With Me.Controls
            .Add(otxtDescripcion)
            .Add(oImagen)
        End With
        ' At this point oDescripcion is still Nothing, so the text box starts empty.
        otxtDescripcion.Text = oDescripcion

        ' TipoImagen defaults to imgInformacion (0). Each value selects the image whose index
        ' equals its number; for example, imgAlarma = 4 reads Images.Item(4).
        If TipoImagen = Identificador.imgInformacion Then
            oImagen.Image = ImageList.Images.Item(0)
        ElseIf TipoImagen = Identificador.imgExclamacion Then
            oImagen.Image = ImageList.Images.Item(1)
        ElseIf TipoImagen = Identificador.imgHelp Then
            oImagen.Image = ImageList.Images.Item(2)
        ElseIf TipoImagen = Identificador.imgSupport Then
            oImagen.Image = ImageList.Images.Item(3)
        ElseIf TipoImagen = Identificador.imgAlarma Then
            oImagen.Image = ImageList.Images.Item(4)
        End If

    End Sub

    Public Enum Identificador
        imgInformacion = 0
        imgExclamacion = 1
        imgHelp = 2
        imgSupport = 3
        imgAlarma = 4
    End Enum

    Public Property TipoImagen As Identificador


    ''' <summary>
    ''' Re-applies text and icon once the handle exists, so Descripcion and TipoImagen set after the
    ''' constructor are shown.
    ''' </summary>
    Private Sub NetInformacion_HandleCreated(sender As Object, e As System.EventArgs) Handles Me.HandleCreated
        otxtDescripcion.Text = oDescripcion


        If TipoImagen = Identificador.imgInformacion Then
            oImagen.Image = ImageList.Images.Item(0)
        ElseIf TipoImagen = Identificador.imgExclamacion Then
            oImagen.Image = ImageList.Images.Item(1)
        ElseIf TipoImagen = Identificador.imgHelp Then
            oImagen.Image = ImageList.Images.Item(2)
        ElseIf TipoImagen = Identificador.imgSupport Then
            oImagen.Image = ImageList.Images.Item(3)
        ElseIf TipoImagen = Identificador.imgAlarma Then
            oImagen.Image = ImageList.Images.Item(4)
        End If

    End Sub
    ''' <summary>
    ''' The setter only stores the value; the text box reads it when the handle is created.
    ''' </summary>
    Public Property Descripcion() As String
        Get
            Return oDescripcion
        End Get
        Set(ByVal value As String)
            oDescripcion = value
        End Set
    End Property


End Class
