' Stand-in for DevComponents DotNetBar (not the real library): the bars, dock sites, styled panels and
' the navigation pane, all plain WinForms Panels whose children are laid out by Dock.
Imports System.ComponentModel

Namespace DotNetBar

    ''' <summary>A tool bar or dock bar; a DockContainerItem's Control fills it.</summary>
    Public Class Bar
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly oItems As New SubItemsCollection

        Public Sub New()
            MyBase.New()
            AddHandler oItems.Cambio, AddressOf pdmItemsCambio
        End Sub

        ''' <summary>
        ''' AntiAlias, AutoSyncBarCaption, CloseSingleTab, GrabHandleStyle, LayoutType,
        ''' SingleLineColor, Stretch and Style are only stored in this stub and change nothing in
        ''' how the bar is drawn or laid out, while in DotNetBar these properties drive the bar's
        ''' drawing and layout.
        ''' </summary>
        Public Property AntiAlias As Boolean
        Public Property AutoSyncBarCaption As Boolean
        Public Property CloseSingleTab As Boolean
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property LayoutType As eLayoutType
        Public Property SingleLineColor As Color
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return oItems
            End Get
        End Property

        Private Sub pdmItemsCambio(ByVal sender As Object, ByVal e As EventArgs)
            For Each oItem As BaseItem In oItems
                If TypeOf oItem Is DockContainerItem Then
                    DirectCast(oItem, DockContainerItem).oBar = Me
                    pdmAlojar(DirectCast(oItem, DockContainerItem))
                End If
            Next
        End Sub

        ''' <summary>Puts the item's control in the bar, filling it.</summary>
        Friend Sub pdmAlojar(ByVal oItem As DockContainerItem)
            If oItem.Control Is Nothing Then Return
            If oItem.Control.Parent IsNot Me Then Controls.Add(oItem.Control)
            oItem.Control.Dock = DockStyle.Fill
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A docking area at a form's edge; a Bar put in it fills it.</summary>
    Public Class DockSite
        Inherits Panel

        Private oDocumentDockContainer As DocumentDockContainer

        Public Property DocumentDockContainer As DocumentDockContainer
            Get
                Return oDocumentDockContainer
            End Get
            Set(ByVal value As DocumentDockContainer)
                oDocumentDockContainer = value
                If value Is Nothing Then Return
                For Each oDoc As DocumentBaseContainer In value.oDocumentos
                    Dim oBarDoc = TryCast(oDoc, DocumentBarContainer)
                    If oBarDoc IsNot Nothing AndAlso oBarDoc.Bar IsNot Nothing AndAlso oBarDoc.Bar.Parent IsNot Me Then Controls.Add(oBarDoc.Bar)
                Next
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is Bar AndAlso e.Control.Dock = DockStyle.None Then e.Control.Dock = DockStyle.Fill
        End Sub
    End Class

    ''' <summary>A Panel painted with an ItemStyle; shows its Text.</summary>
    Public Class PanelEx
        Inherits Panel

        Private ReadOnly oStyle As New ItemStyle

        Public Sub New()
            MyBase.New()
            DoubleBuffered = True
            ResizeRedraw = True
            AddHandler oStyle.Cambio, Sub(s, e) oStyle.pdmAplicar(Me)
        End Sub

        Public ReadOnly Property Style As ItemStyle
            Get
                Return oStyle
            End Get
        End Property

        Public ReadOnly Property StyleMouseDown As New ItemStyle
        Public ReadOnly Property StyleMouseOver As New ItemStyle

        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            oStyle.pdmPintar(e.Graphics, ClientRectangle, Text, Font, ForeColor)
        End Sub
    End Class

    ''' <summary>The panel a DockContainerItem shows.</summary>
    Public Class PanelDockContainer
        Inherits Panel

        Private ReadOnly oStyle As New ItemStyle

        Public Sub New()
            MyBase.New()
            AddHandler oStyle.Cambio, Sub(s, e) oStyle.pdmAplicar(Me)
        End Sub

        Public ReadOnly Property Style As ItemStyle
            Get
                Return oStyle
            End Get
        End Property
    End Class

    ''' <summary>A Panel with a title bar; clicking the title collapses it to the title or expands it.</summary>
    Public Class ExpandablePanel
        Inherits Panel

        Private Const cAltoTitulo As Integer = 26
        Private ReadOnly oStyle As New ItemStyle
        Private ReadOnly oTitleStyle As New ItemStyle
        Private oExpanded As Boolean = True
        Private oExpandedBounds As Rectangle
        Private oTitleText As String

        Public Sub New()
            MyBase.New()
            DoubleBuffered = True
            ResizeRedraw = True
            Padding = New Padding(0, cAltoTitulo, 0, 0)
            AddHandler oStyle.Cambio, Sub(s, e) oStyle.pdmAplicar(Me)
            AddHandler oTitleStyle.Cambio, Sub(s, e) Invalidate()
        End Sub

        ''' <summary>
        ''' CanvasColor and ColorSchemeStyle are only stored in this stub and are not read when the
        ''' panel paints, unlike DotNetBar, where they set the colors the panel is drawn with.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle

        Public ReadOnly Property Style As ItemStyle
            Get
                Return oStyle
            End Get
        End Property

        Public ReadOnly Property TitleStyle As ItemStyle
            Get
                Return oTitleStyle
            End Get
        End Property

        Public Property TitleText As String
            Get
                Return oTitleText
            End Get
            Set(ByVal value As String)
                oTitleText = value
                Invalidate()
            End Set
        End Property

        Public Property ExpandedBounds As Rectangle
            Get
                Return oExpandedBounds
            End Get
            Set(ByVal value As Rectangle)
                oExpandedBounds = value
                If oExpanded AndAlso Not value.IsEmpty Then Height = value.Height
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return oExpanded
            End Get
            Set(ByVal value As Boolean)
                If oExpanded = value Then Return
                oExpanded = value
                If value Then
                    Height = If(oExpandedBounds.Height > cAltoTitulo, oExpandedBounds.Height, 200)
                Else
                    If Height > cAltoTitulo Then oExpandedBounds = New Rectangle(Location, Size)
                    Height = cAltoTitulo
                End If
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Y < cAltoTitulo Then Expanded = Not Expanded
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width, cAltoTitulo)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, r)
            oTitleStyle.pdmPintar(e.Graphics, r, oTitleText, Font, ForeColor)
            Dim x As Integer = Width - 16, y As Integer = cAltoTitulo \ 2
            Dim oFlecha As Point() = If(oExpanded, New Point() {New Point(x, y + 2), New Point(x + 8, y + 2), New Point(x + 4, y - 2)},
                                        New Point() {New Point(x, y - 2), New Point(x + 8, y - 2), New Point(x + 4, y + 2)})
            e.Graphics.FillPolygon(SystemBrushes.ControlText, oFlecha)
        End Sub
    End Class

    ''' <summary>One page of a NavigationPane, shown when its ParentItem is selected.</summary>
    Public Class NavigationPanePanel
        Inherits Panel

        Private ReadOnly oStyle As New ItemStyle

        Public Sub New()
            MyBase.New()
            AddHandler oStyle.Cambio, Sub(s, e) oStyle.pdmAplicar(Me)
        End Sub

        Public Property ParentItem As BaseItem

        Public ReadOnly Property Style As ItemStyle
            Get
                Return oStyle
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A title panel on top, the NavigationPanePanels (real child controls) in the middle and one
    ''' button per item at the bottom. Clicking a button shows the panel whose ParentItem is that
    ''' item and raises the item's Click.
    ''' </summary>
    Public Class NavigationPane
        Inherits Panel

        Private ReadOnly oItems As New SubItemsCollection
        Private ReadOnly oTitulo As New PanelEx
        Private ReadOnly oBarra As New Panel
        Private oSeleccionado As ButtonItem
        Private oNavigationBarHeight As Integer
        Private oInterno As Boolean

        Public Sub New()
            MyBase.New()
            oTitulo.Dock = DockStyle.Top
            oTitulo.Height = 24
            oBarra.Dock = DockStyle.Bottom
            oInterno = True
            Controls.Add(oTitulo)
            Controls.Add(oBarra)
            oInterno = False
            AddHandler oItems.Cambio, AddressOf pdmArmarBotones
        End Sub

        ''' <summary>
        ''' ItemPaddingBottom and ItemPaddingTop are only stored in this stub and do not move or
        ''' size the buttons, unlike DotNetBar, where they pad the navigation items.
        ''' </summary>
        Public Property ItemPaddingBottom As Integer
        Public Property ItemPaddingTop As Integer

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return oItems
            End Get
        End Property

        Public ReadOnly Property TitlePanel As PanelEx
            Get
                Return oTitulo
            End Get
        End Property

        Public Property NavigationBarHeight As Integer
            Get
                Return oNavigationBarHeight
            End Get
            Set(ByVal value As Integer)
                oNavigationBarHeight = value
                pdmArmarBotones(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Keeps the title and the button bar last in Controls, so they dock before the panels fill.</summary>
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If oInterno OrElse e.Control Is oTitulo OrElse e.Control Is oBarra Then Return
            oInterno = True
            oTitulo.SendToBack()
            oBarra.SendToBack()
            oInterno = False
            If oSeleccionado IsNot Nothing AndAlso TypeOf e.Control Is NavigationPanePanel Then
                e.Control.Visible = (DirectCast(e.Control, NavigationPanePanel).ParentItem Is oSeleccionado)
            End If
        End Sub

        Private Sub pdmArmarBotones(ByVal sender As Object, ByVal e As EventArgs)
            Dim oBotones As New List(Of ButtonItem)
            For Each oItem As BaseItem In oItems
                If TypeOf oItem Is ButtonItem Then oBotones.Add(DirectCast(oItem, ButtonItem))
            Next
            Dim oViejos(oBarra.Controls.Count - 1) As Control
            oBarra.Controls.CopyTo(oViejos, 0)
            oBarra.Controls.Clear()
            For Each c As Control In oViejos
                c.Dispose()
            Next
            Dim iAlto As Integer = If(oNavigationBarHeight > 0, oNavigationBarHeight, oBotones.Count * 30)
            oBarra.Height = iAlto
            If oBotones.Count = 0 Then Return
            Dim iAltoBoton As Integer = Math.Max(20, iAlto \ oBotones.Count)
            For Each oItem As ButtonItem In oBotones
                Dim oItemActual As ButtonItem = oItem
                Dim b As New Button With {.Text = oItem.Text, .Image = oItem.Image, .Dock = DockStyle.Top, .Height = iAltoBoton,
                                          .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft,
                                          .TextImageRelation = TextImageRelation.ImageBeforeText, .FlatStyle = FlatStyle.Flat, .TabStop = False, .Tag = oItem}
                AddHandler b.Click, Sub(s, ev)
                                        pdmSeleccionar(oItemActual)
                                        oItemActual.PerformClick()
                                    End Sub
                RemoveHandler oItem.Click, AddressOf pdmItemClick
                AddHandler oItem.Click, AddressOf pdmItemClick
                RemoveHandler oItem.TextCambio, AddressOf pdmItemTexto
                AddHandler oItem.TextCambio, AddressOf pdmItemTexto
                oBarra.Controls.Add(b)
                b.BringToFront()
            Next
            pdmPintarBotones()
        End Sub

        Private Sub pdmItemClick(ByVal sender As Object, ByVal e As EventArgs)
            If oItems.Contains(DirectCast(sender, BaseItem)) Then pdmSeleccionar(DirectCast(sender, ButtonItem))
        End Sub

        ''' <summary>The item's button follows its Text (designers add the items before they set it).</summary>
        Private Sub pdmItemTexto(ByVal sender As Object, ByVal e As EventArgs)
            For Each b As Control In oBarra.Controls
                If b.Tag Is sender Then b.Text = DirectCast(sender, BaseItem).Text
            Next
        End Sub

        ''' <summary>Shows the panel of the item, checks the item and puts its text in the title.</summary>
        Private Sub pdmSeleccionar(ByVal oItem As ButtonItem)
            If oItem Is Nothing Then Return
            oSeleccionado = oItem
            SuspendLayout()
            For Each c As Control In Controls
                If TypeOf c Is NavigationPanePanel Then c.Visible = (DirectCast(c, NavigationPanePanel).ParentItem Is oItem)
            Next
            ResumeLayout(True)
            For Each oOtro As BaseItem In oItems
                If TypeOf oOtro Is ButtonItem Then DirectCast(oOtro, ButtonItem).Checked = (oOtro Is oItem)
            Next
            oTitulo.Text = oItem.Text
            pdmPintarBotones()
        End Sub

        Private Sub pdmPintarBotones()
            For Each b As Control In oBarra.Controls
                b.BackColor = If(b.Tag Is oSeleccionado, SystemColors.GradientActiveCaption, SystemColors.Control)
            Next
        End Sub

        ''' <summary>On first show, selects the checked item, else the first item.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If oSeleccionado IsNot Nothing Then Return
            Dim oPrimero As ButtonItem = Nothing
            For Each oItem As BaseItem In oItems
                Dim b = TryCast(oItem, ButtonItem)
                If b Is Nothing Then Continue For
                If oPrimero Is Nothing OrElse b.Checked Then oPrimero = b
                If b.Checked Then Exit For
            Next
            pdmSeleccionar(oPrimero)
        End Sub
    End Class

End Namespace
