' Stand-in for DevComponents DotNetBar (not the real library): items, item collections, styles,
' the dock manager classes and the enums that NetComponentes and torrotia use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DotNetBar

    ''' <summary>Base of the menu and navigation items; raises Click.</summary>
    Public Class BaseItem
        Inherits Component

        Private oSubItems As New SubItemsCollection
        Private oText As String

        Public Event Click As EventHandler
        Friend Event TextCambio As EventHandler

        Public Property Name As String

        Public Property Text As String
            Get
                Return oText
            End Get
            Set(ByVal value As String)
                oText = value
                RaiseEvent TextCambio(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property GlobalItem As Boolean

        Public ReadOnly Property SubItems As SubItemsCollection
            Get
                Return oSubItems
            End Get
        End Property

        ''' <summary>Raises Click as a user click would.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>A menu or navigation button.</summary>
    Public Class ButtonItem
        Inherits BaseItem

        Private oChecked As Boolean

        Friend Event CheckedCambio As EventHandler

        Public Property ButtonStyle As eButtonStyle
        Public Property Image As Image
        Public Property OptionGroup As String

        ''' <summary>
        ''' Checked only stores the value and raises CheckedCambio when it changes, and OptionGroup
        ''' is never read: checking one button here leaves the others in the same OptionGroup
        ''' checked, unlike DotNetBar, where buttons sharing an OptionGroup act as option buttons
        ''' and only one of them stays checked.
        ''' </summary>
        Public Property Checked As Boolean
            Get
                Return oChecked
            End Get
            Set(ByVal value As Boolean)
                If oChecked <> value Then
                    oChecked = value
                    RaiseEvent CheckedCambio(Me, EventArgs.Empty)
                End If
            End Set
        End Property
    End Class

    ''' <summary>A check or radio item of a drop-down; radio items of one list are exclusive.</summary>
    Public Class CheckBoxItem
        Inherits BaseItem

        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property Checked As Boolean
    End Class

    ''' <summary>The item of a Bar that holds a docked control.</summary>
    Public Class DockContainerItem
        Inherits BaseItem

        Private oControl As Control
        Friend oBar As Bar

        Public Property Control As Control
            Get
                Return oControl
            End Get
            Set(ByVal value As Control)
                oControl = value
                If oBar IsNot Nothing Then oBar.pdmAlojar(Me)
            End Set
        End Property
    End Class

    ''' <summary>Item list that tells its owner when it changes.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Friend Event Cambio As EventHandler

        Public Sub AddRange(ByVal items As BaseItem())
            For Each oItem As BaseItem In items
                Add(oItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.SetItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Builds a drop-down menu from items: ButtonItems raise Click, CheckBoxItems toggle.</summary>
    Friend Module cseMenuItems

        Friend Function fcnCrearMenu(ByVal oItems As SubItemsCollection) As ContextMenuStrip
            Dim oMenu As New ContextMenuStrip
            pdmLlenar(oMenu.Items, oItems)
            Return oMenu
        End Function

        Private Sub pdmLlenar(ByVal oDestino As ToolStripItemCollection, ByVal oItems As SubItemsCollection)
            For Each oItem As BaseItem In oItems
                Dim oEntrada As New ToolStripMenuItem(oItem.Text)
                Dim oActual As BaseItem = oItem
                If TypeOf oItem Is ButtonItem Then
                    oEntrada.Image = DirectCast(oItem, ButtonItem).Image
                    oEntrada.Checked = DirectCast(oItem, ButtonItem).Checked
                ElseIf TypeOf oItem Is CheckBoxItem Then
                    oEntrada.Checked = DirectCast(oItem, CheckBoxItem).Checked
                End If
                If oItem.SubItems.Count > 0 Then
                    pdmLlenar(oEntrada.DropDownItems, oItem.SubItems)
                Else
                    AddHandler oEntrada.Click, Sub(s, e) pdmPulsar(oActual, oItems)
                End If
                oDestino.Add(oEntrada)
            Next
        End Sub

        Private Sub pdmPulsar(ByVal oItem As BaseItem, ByVal oHermanos As SubItemsCollection)
            Dim oCheck = TryCast(oItem, CheckBoxItem)
            If oCheck IsNot Nothing Then
                If oCheck.CheckBoxStyle = eCheckBoxStyle.RadioButton Then
                    For Each oOtro As BaseItem In oHermanos
                        If TypeOf oOtro Is CheckBoxItem AndAlso DirectCast(oOtro, CheckBoxItem).CheckBoxStyle = eCheckBoxStyle.RadioButton Then
                            DirectCast(oOtro, CheckBoxItem).Checked = (oOtro Is oCheck)
                        End If
                    Next
                Else
                    oCheck.Checked = Not oCheck.Checked
                End If
            End If
            oItem.PerformClick()
        End Sub
    End Module

    ''' <summary>Holds the dock sites of a form; the sites themselves do the layout.</summary>
    Public Class DotNetBarManager
        Inherits Component

        Private oAtajos As New List(Of eShortcut)

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property AutoDispatchShortcuts As List(Of eShortcut)
            Get
                Return oAtajos
            End Get
        End Property

        Public Property BottomDockSite As DockSite
        Public Property TopDockSite As DockSite
        Public Property LeftDockSite As DockSite
        Public Property RightDockSite As DockSite
        Public Property ToolbarBottomDockSite As DockSite
        Public Property ToolbarTopDockSite As DockSite
        Public Property ToolbarLeftDockSite As DockSite
        Public Property ToolbarRightDockSite As DockSite
        Public Property EnableFullSizeDock As Boolean
        Public Property ParentForm As Form
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class DocumentBaseContainer
    End Class

    Public Class DocumentBarContainer
        Inherits DocumentBaseContainer

        Public Sub New()
        End Sub

        Public Sub New(ByVal bar As Bar, ByVal width As Integer, ByVal height As Integer)
            Me.Bar = bar
            Me.Size = New Size(width, height)
        End Sub

        Friend Property Bar As Bar
        Friend Property Size As Size
    End Class

    Public Class DocumentDockContainer
        Inherits DocumentBaseContainer

        Friend ReadOnly oDocumentos As New List(Of DocumentBaseContainer)

        Public Sub New()
        End Sub

        Public Sub New(ByVal documents As DocumentBaseContainer(), ByVal orientation As eOrientation)
            If documents IsNot Nothing Then oDocumentos.AddRange(documents)
            Me.Orientation = orientation
        End Sub

        Friend Property Orientation As eOrientation
    End Class

    ''' <summary>Look of an element. BackColor and TextColor are applied by the controls that have them.</summary>
    Public Class ElementStyle
        Private oBackColor As Color = Color.Empty
        Private oTextColor As Color = Color.Empty

        Friend Event Cambio As EventHandler

        Public Property BackColor As Color
            Get
                Return oBackColor
            End Get
            Set(ByVal value As Color)
                oBackColor = value
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property TextColor As Color
            Get
                Return oTextColor
            End Get
            Set(ByVal value As Color)
                oTextColor = value
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' The properties from here down are only stored and nothing shown reads them, so
        ''' gradients, borders, corners, scheme parts and padding set on an ElementStyle change
        ''' nothing on screen, unlike DotNetBar, where they shape how the element is drawn; only
        ''' BackColor and TextColor, through Cambio, reach a control.
        ''' </summary>
        Public Property BackColor2 As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property [Class] As String
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property Description As String
        Public Property Name As String
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
    End Class

    Public Class ElementStyleCollection
        Inherits List(Of ElementStyle)
    End Class

    ''' <summary>A colour, given directly or as a part of the colour scheme.</summary>
    Public Class ColorEx
        Private oColor As Color = Color.Empty

        Friend Event Cambio As EventHandler

        Public Property Color As Color
            Get
                Return oColor
            End Get
            Set(ByVal value As Color)
                oColor = value
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Look of a panel; tells its panel when a colour or the alignment changes.</summary>
    Public Class ItemStyle
        Private oAlignment As StringAlignment = StringAlignment.Near
        Private ReadOnly oBackColor1 As New ColorEx
        Private ReadOnly oBackColor2 As New ColorEx
        Private ReadOnly oBorderColor As New ColorEx
        Private ReadOnly oForeColor As New ColorEx

        Friend Event Cambio As EventHandler

        Public Sub New()
            AddHandler oBackColor1.Cambio, AddressOf pdmCambio
            AddHandler oBackColor2.Cambio, AddressOf pdmCambio
            AddHandler oBorderColor.Cambio, AddressOf pdmCambio
            AddHandler oForeColor.Cambio, AddressOf pdmCambio
        End Sub

        Private Sub pdmCambio(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Public Property Alignment As StringAlignment
            Get
                Return oAlignment
            End Get
            Set(ByVal value As StringAlignment)
                oAlignment = value
                pdmCambio(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property BackColor1 As ColorEx
            Get
                Return oBackColor1
            End Get
        End Property

        Public ReadOnly Property BackColor2 As ColorEx
            Get
                Return oBackColor2
            End Get
        End Property

        Public ReadOnly Property BorderColor As ColorEx
            Get
                Return oBorderColor
            End Get
        End Property

        Public ReadOnly Property ForeColor As ColorEx
            Get
                Return oForeColor
            End Get
        End Property

        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
        Public Property MarginLeft As Integer

        ''' <summary>Applies the plain colours to a control.</summary>
        Friend Sub pdmAplicar(ByVal oControl As Control)
            If Not oBackColor1.Color.IsEmpty Then oControl.BackColor = oBackColor1.Color
            If Not oForeColor.Color.IsEmpty Then oControl.ForeColor = oForeColor.Color
            oControl.Invalidate()
        End Sub

        ''' <summary>Paints the background (gradient when both colours are set), the border and a text.</summary>
        Friend Sub pdmPintar(ByVal g As Graphics, ByVal r As Rectangle, ByVal sTexto As String, ByVal oFont As Font, ByVal oFore As Color)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            If Not oBackColor1.Color.IsEmpty AndAlso Not oBackColor2.Color.IsEmpty Then
                Using b As New Drawing2D.LinearGradientBrush(r, oBackColor1.Color, oBackColor2.Color, CSng(GradientAngle))
                    g.FillRectangle(b, r)
                End Using
            End If
            ' BorderSide is not read: a SingleLine border is always one line along the bottom
            ' edge, whatever side is set, while in DotNetBar BorderSide chooses the sides on which
            ' the border is drawn.
            If Border = eBorderType.SingleLine Then
                Dim c As Color = If(oBorderColor.Color.IsEmpty, SystemColors.ControlDark, oBorderColor.Color)
                Using p As New Pen(c)
                    g.DrawLine(p, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
                End Using
            End If
            If Not String.IsNullOrEmpty(sTexto) Then
                Dim rt As New Rectangle(r.X + MarginLeft, r.Y, r.Width - MarginLeft, r.Height)
                Using f As New StringFormat With {.Alignment = oAlignment, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter}
                    Using b As New SolidBrush(If(oForeColor.Color.IsEmpty, oFore, oForeColor.Color))
                        g.DrawString(sTexto, oFont, b, rt, f)
                    End Using
                End Using
            End If
        End Sub
    End Class

    Public Class ShapeDescriptor
    End Class

    Public Class RoundRectangleShapeDescriptor
        Inherits ShapeDescriptor

        Public Sub New()
        End Sub

        Public Sub New(ByVal cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub

        Friend Property CornerSize As Integer
    End Class

    Public Enum eBorderSide
        Bottom
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    Public Enum eButtonColor
        BlueWithBackground
        OrangeWithBackground
        Flat
        Magenta
        Office2007WithBackground
    End Enum

    Public Enum eButtonStyle
        ImageAndText
    End Enum

    Public Enum eButtonTextAlignment
        Center
        Left
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eColorSchemePart
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemHotBackground
        ItemHotBackground2
        ItemHotBorder
        ItemHotText
        ItemPressedBackground
        ItemPressedBackground2
        ItemPressedBorder
        ItemPressedText
        ItemSeparator
        ItemText
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
        Office2003
        VS2005
        Office2007
        StyleManagerControlled
        Office2010
        Windows7
        Metro
    End Enum

    Public Enum eGrabHandleStyle
        Caption
    End Enum

    Public Enum eImagePosition
        Left
        Top
        Right
    End Enum

    Public Enum eLayoutType
        DockContainer
    End Enum

    Public Enum eOrientation
        Horizontal
    End Enum

    Public Enum eProgressItemType
        Standard
        Marquee
    End Enum

    Public Enum eShortcut
        AltDown
        CtrlA
        CtrlC
        CtrlV
        CtrlX
        CtrlY
        CtrlZ
        Del
        F1
        Ins
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

End Namespace
