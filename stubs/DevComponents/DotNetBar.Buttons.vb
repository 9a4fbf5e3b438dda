' Stand-in for DevComponents DotNetBar (not the real library): ButtonX, LabelX and CheckBoxX over the
' plain WinForms Button, Label and CheckBox.
Namespace DotNetBar

    ''' <summary>
    ''' A Button that can be checked and that drops down its SubItems as a menu when clicked.
    ''' </summary>
    Public Class ButtonX
        Inherits Button

        Private Shared oAyuda As New ToolTip
        Private ReadOnly oSubItems As New SubItemsCollection
        Private oChecked As Boolean
        Private oImagen As Image
        Private oImageFixedSize As Size = Size.Empty
        Private oImagePosition As eImagePosition = eImagePosition.Left
        Private oTextAlignment As eButtonTextAlignment = eButtonTextAlignment.Center
        Private oTooltip As String
        Private oFocusCues As Boolean = True
        Private oMenu As ContextMenuStrip

        Public Event CheckedChanged As EventHandler

        Public Sub New()
            MyBase.New()
            AddHandler oSubItems.Cambio, Sub(s, e) Invalidate()
        End Sub

        Public Property AutoCheckOnClick As Boolean
        ''' <summary>
        ''' ColorTable, Shape and Style are stored but never read, so the button keeps the plain
        ''' WinForms look. In DotNetBar they choose the ButtonX colors, outline shape and visual
        ''' style.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Shape As ShapeDescriptor
        Public Property Style As eDotNetBarStyle

        Public ReadOnly Property SubItems As SubItemsCollection
            Get
                Return oSubItems
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return oChecked
            End Get
            Set(ByVal value As Boolean)
                If oChecked <> value Then
                    oChecked = value
                    Invalidate()
                    RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Public Property FocusCuesEnabled As Boolean
            Get
                Return oFocusCues
            End Get
            Set(ByVal value As Boolean)
                oFocusCues = value
                Invalidate()
            End Set
        End Property

        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return oFocusCues AndAlso MyBase.ShowFocusCues
            End Get
        End Property

        ''' <summary>The image; drawn at ImageFixedSize (keeping its proportions) when that is set.</summary>
        Public Shadows Property Image As Image
            Get
                Return oImagen
            End Get
            Set(ByVal value As Image)
                oImagen = value
                pdmAplicarImagen()
            End Set
        End Property

        Public Property ImageFixedSize As Size
            Get
                Return oImageFixedSize
            End Get
            Set(ByVal value As Size)
                oImageFixedSize = value
                pdmAplicarImagen()
            End Set
        End Property

        Public Property ImagePosition As eImagePosition
            Get
                Return oImagePosition
            End Get
            Set(ByVal value As eImagePosition)
                oImagePosition = value
                Select Case value
                    Case eImagePosition.Top
                        TextImageRelation = TextImageRelation.ImageAboveText
                    Case eImagePosition.Right
                        TextImageRelation = TextImageRelation.TextBeforeImage
                    Case Else
                        TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property

        Public Property TextAlignment As eButtonTextAlignment
            Get
                Return oTextAlignment
            End Get
            Set(ByVal value As eButtonTextAlignment)
                oTextAlignment = value
                TextAlign = If(value = eButtonTextAlignment.Left, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
                ImageAlign = If(value = eButtonTextAlignment.Left, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return oTooltip
            End Get
            Set(ByVal value As String)
                oTooltip = value
                oAyuda.SetToolTip(Me, value)
            End Set
        End Property

        Private Sub pdmAplicarImagen()
            Dim oBase As Image = oImagen
            If oImagen IsNot Nothing AndAlso oImageFixedSize.Width > 0 AndAlso oImageFixedSize.Height > 0 AndAlso oImagen.Size <> oImageFixedSize Then
                Dim dEscala As Double = Math.Min(oImageFixedSize.Width / oImagen.Width, oImageFixedSize.Height / oImagen.Height)
                oBase = New Bitmap(oImagen, Math.Max(1, CInt(oImagen.Width * dEscala)), Math.Max(1, CInt(oImagen.Height * dEscala)))
            End If
            MyBase.Image = oBase
        End Sub

        ''' <summary>Toggles Checked when AutoCheckOnClick, raises Click and drops down the SubItems.</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If AutoCheckOnClick Then Checked = Not Checked
            MyBase.OnClick(e)
            If oSubItems.Count > 0 AndAlso Not IsDisposed Then
                If oMenu IsNot Nothing Then oMenu.Dispose()
                oMenu = fcnCrearMenu(oSubItems)
                oMenu.Show(Me, New Point(0, Height))
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If oChecked Then
                Using p As New Pen(SystemColors.Highlight, 2)
                    pevent.Graphics.DrawRectangle(p, 1, 1, Width - 3, Height - 3)
                End Using
            End If
            If oSubItems.Count > 0 Then
                Dim x As Integer = Width - 10, y As Integer = Height \ 2 - 1
                pevent.Graphics.FillPolygon(SystemBrushes.ControlText, New Point() {New Point(x, y), New Point(x + 6, y), New Point(x + 3, y + 3)})
            End If
        End Sub
    End Class

    ''' <summary>A Label with a background style and a horizontal text alignment.</summary>
    Public Class LabelX
        Inherits Label

        Private ReadOnly oBackgroundStyle As New ElementStyle
        Private oTextAlignment As StringAlignment = StringAlignment.Near

        Public Sub New()
            MyBase.New()
            ' Only BackColor and TextColor of the style reach the label; DotNetBar's LabelX also
            ' draws the style's other settings, such as borders and gradient backgrounds.
            AddHandler oBackgroundStyle.Cambio, Sub(s, e)
                                                    If Not oBackgroundStyle.BackColor.IsEmpty Then BackColor = oBackgroundStyle.BackColor
                                                    If Not oBackgroundStyle.TextColor.IsEmpty Then ForeColor = oBackgroundStyle.TextColor
                                                End Sub
        End Sub

        Public ReadOnly Property BackgroundStyle As ElementStyle
            Get
                Return oBackgroundStyle
            End Get
        End Property

        Public Property TextAlignment As StringAlignment
            Get
                Return oTextAlignment
            End Get
            Set(ByVal value As StringAlignment)
                oTextAlignment = value
                Select Case value
                    Case StringAlignment.Center : TextAlign = ContentAlignment.MiddleCenter
                    Case StringAlignment.Far : TextAlign = ContentAlignment.MiddleRight
                    Case Else : TextAlign = ContentAlignment.MiddleLeft
                End Select
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds nothing to the WinForms CheckBox, so members that DotNetBar's own CheckBoxX adds, such
    ''' as its check-box style, are absent here.
    ''' </summary>
    Public Class CheckBoxX
        Inherits CheckBox
    End Class

End Namespace
