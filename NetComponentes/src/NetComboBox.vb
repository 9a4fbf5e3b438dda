' Combo box that can mark itself as mandatory and, in search mode, carries a docked button whose
' checked sub-items choose the code to search by. The constructor styles that button and wires its
' click, but EsRequerido and ModoBusqueda are read only when the handle is created. At that point
' the required marker is set, and in search mode the button and StringList are handed to
' objFuncionesBD.pdmCargarCamposBusqueda before the button is added. While in search mode, WndProc
' drops left clicks on the combo itself. Validating swaps the required and error markers depending
' on whether the text is blank.
Imports DevComponents.DotNetBar
<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\combo-box-icon.png")> _
Public Class NetComboBox
    Public oButtonBuscar As New ButtonX
    Private objFuncionesBD As New cseFuncionesBD
    Private oRows() As DataRow = Nothing
    Public CodigoABuscar As String

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (Not container Is Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Personalizacion del boton de busqueda
        With oButtonBuscar
            .Dock = DockStyle.Right
            ' The width is 15% of the combo's width at construction, so a 120-pixel combo gives an
            ' 18-pixel button; later resizing does not recompute it.
            .Size = New Size(Me.Width * 15 / 100, Me.Height)
            .Style = eDotNetBarStyle.VS2005
            .Image = ImageList.Images(2)
            .Cursor = Cursors.Arrow
            .TabStop = False
        End With


        AddHandler Me.oButtonBuscar.Click, AddressOf oButtonClick_Click

    End Sub

    ''' <summary>
    ''' Public list passed with the button to pdmCargarCamposBusqueda when search mode is on.
    ''' </summary>
    Public StringList As New List(Of String)

    Private oEsRequerido As Boolean
    Private oTablaNombre As String
    Private oTablaCampo As String
    Private oModoBusqueda As Boolean

    Property EsRequerido() As Boolean
        Get
            Return oEsRequerido
        End Get
        Set(ByVal Value As Boolean)
            oEsRequerido = Value
        End Set
    End Property


    Property TablaNombre() As String
        Get
            Return oTablaNombre
        End Get
        Set(ByVal Value As String)
            oTablaNombre = Value
        End Set
    End Property

    Property TablaCampo() As String
        Get
            Return oTablaCampo
        End Get
        Set(ByVal Value As String)
            oTablaCampo = Value
        End Set
    End Property

    Private Sub NetComboBox_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.HandleCreated
        ' Both flags are read only here, so they must be set before the handle exists; turning
        ' ModoBusqueda on later never adds the button.
        If oEsRequerido Then
            Me.RequeridoProvider.SetError(Me, "Campo obligatorio..!")
        End If

        If oModoBusqueda = True Then
            objFuncionesBD.pdmCargarCamposBusqueda(StringList, oButtonBuscar)
            Me.Controls.Add(Me.oButtonBuscar)
        End If

    End Sub

    Property ModoBusqueda() As Boolean
        Get
            Return oModoBusqueda
        End Get
        Set(ByVal Value As Boolean)
            oModoBusqueda = Value
        End Set
    End Property


    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' Left-button down and double-click messages never reach the base combo while ModoBusqueda
        ' is true, so the mouse cannot open it; keyboard and all other messages pass through.
        If Me.ModoBusqueda AndAlso (m.Msg = Avisos.WM_LBUTTONDOWN OrElse m.Msg = Avisos.WM_LBUTTONDBLCLK) Then
            Exit Sub
        End If

        MyBase.WndProc(m)

    End Sub

    Private Sub oButtonClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MyRadioItem As CheckBoxItem

        ' The loop does not stop at the first match, so the last checked item's Name wins; with
        ' none checked, CodigoABuscar keeps its previous value.
        For Each MyRadioItem In oButtonBuscar.SubItems
            If MyRadioItem.Checked Then
                Me.CodigoABuscar = MyRadioItem.Name
            End If

        Next MyRadioItem


    End Sub

    Sub VerFormulario(ByVal formulario As String, Optional ByVal ensamblado As String = Nothing)

    End Sub

    Private Sub NetComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

        With Me
            If .Enabled = True Then
                If oEsRequerido Then
                    ' Whitespace-only text counts as empty. The event is never cancelled, so focus
                    ' still leaves either way.
                    If .Text.Trim.Length = 0 Then
                        Me.ErrorProvider.SetError(Me, "Dato requerido..!")
                        Me.RequeridoProvider.SetError(Me, "")
                        Me.BackColor = Color.White
                    Else
                        Me.ErrorProvider.SetError(Me, "")
                        Me.RequeridoProvider.SetError(Me, "Campo obligatorio..!")
                    End If
                End If
            End If

        End With
    End Sub

End Class
