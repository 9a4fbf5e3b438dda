' Stand-in for DevComponents DotNetBar (not the real library): the input controls of
' DevComponents.DotNetBar.Controls and the InputButtonSettings of DevComponents.Editors.
Namespace Editors

    ''' <summary>Settings of a small button inside an input control; the control shows it while Visible.</summary>
    Public Class InputButtonSettings
        Private oImage As Image
        Private oVisible As Boolean
        Private oDisplayPosition As Integer

        Friend Event Cambio As EventHandler

        Public Property Shortcut As DotNetBar.eShortcut

        Public Property Image As Image
            Get
                Return oImage
            End Get
            Set(ByVal value As Image)
                oImage = value
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return oVisible
            End Get
            Set(ByVal value As Boolean)
                oVisible = value
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DisplayPosition As Integer
            Get
                Return oDisplayPosition
            End Get
            Set(ByVal value As Integer)
                oDisplayPosition = value
                RaiseEvent Cambio(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Shows the visible InputButtonSettings of a host control as small buttons docked at its right,
    ''' ordered by DisplayPosition, and runs the given action when one is clicked. A text box host
    ''' keeps its text beside them.
    ''' </summary>
    Friend Class cseBotonesEntrada
        Private ReadOnly oHost As Control
        Private ReadOnly oAjustes As New List(Of InputButtonSettings)
        Private ReadOnly oAcciones As New List(Of Action)
        Private ReadOnly oTextos As New List(Of String)
        Private ReadOnly oBotones As New List(Of Button)

        Friend Sub New(ByVal host As Control)
            oHost = host
        End Sub

        Friend Sub pdmAgregar(ByVal oAjuste As InputButtonSettings, ByVal sTexto As String, ByVal oAccion As Action)
            oAjustes.Add(oAjuste)
            oTextos.Add(sTexto)
            oAcciones.Add(oAccion)
            AddHandler oAjuste.Cambio, Sub(s, e) pdmRefrescar()
        End Sub

        Friend Sub pdmRefrescar()
            For Each b As Button In oBotones
                oHost.Controls.Remove(b)
                b.Dispose()
            Next
            oBotones.Clear()
            Dim oOrden As New List(Of Integer)
            For i As Integer = 0 To oAjustes.Count - 1
                If oAjustes(i).Visible Then oOrden.Add(i)
            Next
            oOrden.Sort(Function(a, b) If(oAjustes(a).DisplayPosition <> oAjustes(b).DisplayPosition, oAjustes(a).DisplayPosition.CompareTo(oAjustes(b).DisplayPosition), a.CompareTo(b)))
            Dim iAncho As Integer = 0
            ' Right-docked controls are placed from the end of Controls, so adding in order puts the first one outermost.
            For Each i As Integer In oOrden
                Dim oAccion As Action = oAcciones(i)
                Dim b As New Button With {.Dock = DockStyle.Right, .Width = 18, .TabStop = False, .FlatStyle = FlatStyle.Flat,
                                          .Cursor = Cursors.Default, .BackColor = SystemColors.Control}
                b.FlatAppearance.BorderSize = 0
                If oAjustes(i).Image IsNot Nothing Then
                    b.BackgroundImage = oAjustes(i).Image
                    b.BackgroundImageLayout = ImageLayout.Zoom
                Else
                    b.Text = oTextos(i)
                    b.Font = New Font(FontFamily.GenericSansSerif, 7)
                    b.Padding = Padding.Empty
                End If
                AddHandler b.Click, Sub(s, e) oAccion()
                oBotones.Add(b)
                oHost.Controls.Add(b)
                iAncho += b.Width
            Next
            ' Mono lays a text box's text out over its whole width, under the buttons: the right margin
            ' of its document (Mono's own, given back for the border first) takes their width too, so
            ' right-aligned text ends beside them.
            Dim oCampoDocumento As Reflection.FieldInfo = GetType(TextBoxBase).GetField("document", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If Not TypeOf oHost Is TextBoxBase OrElse oCampoDocumento Is Nothing Then Return
            Dim oDocumento As Object = oCampoDocumento.GetValue(oHost)
            oDocumento.GetType.GetMethod("UpdateMargins", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oDocumento, Nothing)
            Dim oMargen As Reflection.FieldInfo = oDocumento.GetType.GetField("right_margin", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            oMargen.SetValue(oDocumento, CInt(oMargen.GetValue(oDocumento)) + iAncho)
            GetType(TextBoxBase).GetMethod("CalculateDocument", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oHost, Nothing)
        End Sub
    End Class

End Namespace

Namespace DotNetBar.Controls

    ''' <summary>A TextBox with two custom buttons inside it.</summary>
    Public Class TextBoxX
        Inherits TextBox

        Private ReadOnly oBotones As Editors.cseBotonesEntrada

        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Sub New()
            MyBase.New()
            oBotones = New Editors.cseBotonesEntrada(Me)
            oBotones.pdmAgregar(ButtonCustom, "...", Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
            oBotones.pdmAgregar(ButtonCustom2, "...", Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty))
        End Sub

        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New Editors.InputButtonSettings
    End Class

    ''' <summary>A MaskedTextBox with a clear button and two custom buttons inside it.</summary>
    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox

        Private ReadOnly oBotones As Editors.cseBotonesEntrada

        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Sub New()
            MyBase.New()
            oBotones = New Editors.cseBotonesEntrada(Me)
            oBotones.pdmAgregar(ButtonClear, "x", Sub()
                                                      Text = ""
                                                      Focus()
                                                  End Sub)
            oBotones.pdmAgregar(ButtonCustom, "...", Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
            oBotones.pdmAgregar(ButtonCustom2, "...", Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty))
        End Sub

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonClear As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New Editors.InputButtonSettings
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A ProgressBar; ProgressType Marquee sets the Marquee style.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar

        Private oProgressType As eProgressItemType

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        ' The DotNetBar visual style (frmBackup); it hides ProgressBar.Style, which takes another enum.
        Public Shadows Property Style As eDotNetBarStyle

        Public Property ProgressType As eProgressItemType
            Get
                Return oProgressType
            End Get
            Set(ByVal value As eProgressItemType)
                oProgressType = value
                MyBase.Style = If(value = eProgressItemType.Marquee, ProgressBarStyle.Marquee, ProgressBarStyle.Blocks)
            End Set
        End Property
    End Class

    Public Class SwitchButton
        Inherits CheckBox
    End Class

    ''' <summary>
    ''' A drop-down list bound to DataSource/ValueMember; it shows the first of the comma-separated
    ''' DisplayMembers. SelectedValue works both ways as in a ComboBox.
    ''' </summary>
    Public Class ComboTree
        Inherits ComboBox

        Private oDisplayMembers As String

        Public Sub New()
            MyBase.New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property AdvTree As New Global.DevComponents.AdvTree.AdvTree
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonClear As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonCustom As New Editors.InputButtonSettings
        Public ReadOnly Property ButtonDropDown As New Editors.InputButtonSettings
        Public Property GroupingMembers As String
        Public Property KeyboardSearchNoSelectionAllowed As Boolean
        Public Property Style As eDotNetBarStyle

        Public Property DisplayMembers As String
            Get
                Return oDisplayMembers
            End Get
            Set(ByVal value As String)
                oDisplayMembers = value
                DisplayMember = If(value, "").Split(","c)(0).Trim()
            End Set
        End Property
    End Class

End Namespace
