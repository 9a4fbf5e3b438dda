' Builds a search field inside a PictureBox host: a text box docked to the bottom, plus DotNetBar
' buttons docked to the right for clearing, searching, filtering and choosing the field to search
' on. The constructor creates every child and wires its events, but it adds only the text box and
' the clear button. The other buttons are added in HandleCreated, which runs after the designer
' has set TipoBuscador and CamposBusqueda. Clicking the search button, or pressing Enter, either
' stores the Name of the checked field item in CodigoABuscar or fills the text box from a folder
' or file picker. Other handlers filter keystrokes, show the required-field markers and keep the
' height locked.
Imports DevComponents.DotNetBar
<Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\search-icon-2.png")> _
Public Class NetTextBoxSearch
    Inherits PictureBox

    ''' <summary>
    ''' Used only in HandleCreated, where it fills the field-choice button from StringList for the
    ''' bsqString search modes.
    ''' </summary>
    Dim objFuncionesBD As New cseFuncionesBD

#Region "Variables publicas"

    ''' <summary>
    ''' ENUMERAVION DE TIPOS DE BUSQUEDA
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum Identificador
        ''' <summary>
        ''' Values count up from zero, and each alias below shares the number of its target.
        ''' Comparisons such as TipoBuscador = Identificador.bsqDatos therefore match the alias too.
        ''' bsqNinguno, the default, matches no branch, so the control keeps only its text box and
        ''' clear button.
        ''' </summary>
        bsqNinguno
        bsqDatos
        bsqPath
        bsqArchivo
        bsqPathArchivo
        bsqDatosFiltro
        ' Names the torrotia designers use: attachment boxes pick a file (bsqArchivo); search
        ' boxes search data (bsqDatos), and frmExpedientes, which uses the filter button, takes
        ' bsqDatosFiltro.
        Archivo = bsqArchivo
        iArchivoAbrir = bsqArchivo
        ManejoArchivos = bsqArchivo
        SinUso = bsqArchivo
        INICIA_POR = bsqDatosFiltro
        [Select] = bsqDatos
        Uno = bsqDatos
        EnX = bsqDatos
        NumerosDeExpediente = bsqDatos
        Varchar = bsqDatos
        iExistente = bsqDatos
        SoloTexto = bsqDatos
        Generico = bsqDatos
        Busqueda = bsqDatos
        Combinado = bsqDatos
        TextoLibre = bsqDatos
        TextBox = bsqDatos
        Texto = bsqDatos
        SinIdentificar = bsqDatos
        CODIGO_PUBLICACION = bsqDatos
    End Enum

    ''' <summary>
    ''' bsqString is zero, so an unset CamposBusqueda already selects loading the field button from
    ''' StringList.
    ''' </summary>
    Public Enum IdentificadorBusqueda
        bsqString
        bsqDefTablasCampos
        ' Names the torrotia designers use. Each of those forms fills StringList (or uses no
        ' field list), which is the bsqString behaviour.
        Todos = bsqString
        Ninguno = bsqString
        SinUso = bsqString
        TipoBusquedaAvanzado = bsqString
        SinIdentificar = bsqString
        NumeroControl = bsqString
        Nulo = bsqString
        Letras = bsqString
        Invisible = bsqString
        Inteligente = bsqString
        Incremental = bsqString
        General = bsqString
        EXPEDIENTES = bsqString
        Descripcion = bsqString
        ComboBoxItem = bsqString
        CodigoApellidoNombre = bsqString
        BuscarEnArchivosTodos = bsqString
        Apellido = bsqString
    End Enum
    ''' <summary>
    ''' Read in HandleCreated to decide which buttons appear, and in oButton_Click to decide what a
    ''' search does. A change after the handle exists changes the click behaviour but not the
    ''' buttons already shown.
    ''' </summary>
    Public Property TipoBuscador As Identificador

    ''' <summary>
    ''' Alamacena completamente una cadena de Codigo de Busqueda
    ''' </summary>
    ''' <remarks></remarks>
    Public CodigoABuscar As String


    Public Property CamposBusqueda As IdentificadorBusqueda
    ''' <summary>
    ''' Read once when the handle is created, so it must be filled before the control is first
    ''' shown.
    ''' </summary>
    Public StringList As New Generic.List(Of String)

    Private oTablaNombre As String
    Private oTablaCampo As String
    Private oEsRequerido As Boolean
    Private oSoloNumeros As Boolean
    Private oSoloMayusculas As Boolean
    Private oArchivoFiltro As String
    ''' <summary>
    ''' Mirrors the ImageList index shown on the filter button: 5 when unchecked, 6 when checked.
    ''' </summary>
    Private oImagenFilto As Integer = 5


    Property TablaNombre() As String
        Get
            Return oTablaNombre
        End Get
        Set(ByVal value As String)
            oTablaNombre = value
        End Set
    End Property
    Property TablaCampo() As String
        Get
            Return oTablaCampo
        End Get
        Set(ByVal value As String)
            oTablaCampo = value
        End Set
    End Property
    ''' <summary>
    ''' Checked on each validation. At handle creation it also puts up the "Campo obligatorio"
    ''' marker.
    ''' </summary>
    Property EsRequerido() As Boolean
        Get
            Return oEsRequerido
        End Get
        Set(ByVal value As Boolean)
            oEsRequerido = value
        End Set
    End Property
    ''' <summary>
    ''' Read on every keystroke, so switching it at run time takes effect on the next key.
    ''' </summary>
    Property SoloNumeros() As Boolean
        Get
            Return oSoloNumeros
        End Get
        Set(ByVal value As Boolean)
            oSoloNumeros = value
        End Set
    End Property
    Property SoloMayusculas() As Boolean
        Get
            Return oSoloMayusculas
        End Get
        Set(ByVal value As Boolean)
            oSoloMayusculas = value
        End Set
    End Property
    ''' <summary>
    ''' Passed to the file picker only in bsqPathArchivo mode.
    ''' </summary>
    Property ArchivoFiltro() As String
        Get
            Return oArchivoFiltro
        End Get
        Set(ByVal value As String)
            oArchivoFiltro = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Public so that host forms can reach the inner text box and buttons directly.
    ''' </summary>
    Public oTextBox As New TextBox
    Public oButton As New ButtonX
    Public oButtonFiltro As New ButtonX
    Public oButtonPropiedades As New ButtonX
    Private oButtonLimpiar As New ButtonX
    Private oFolderBrowserDialog As New FolderBrowserDialog

    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New()
        InitializeComponent()
        
        'Propiedades del boton Buscar
        With oButton
            .Dock = DockStyle.Right
            ' VB's / gives a Double, which is rounded (to even) when it becomes an Integer size.
            ' For example, a width of 130 gives 32.5, which becomes 32. The size used is whatever
            ' the control has right after InitializeComponent.
            .Size = New Drawing.Size(Me.Width * 25 / 100, Me.Height)
            .Style = CType(2, eDotNetBarStyle)
            .Cursor = System.Windows.Forms.Cursors.Arrow
            .TabStop = False
        End With

        AddHandler oButton.Click, AddressOf oButton_Click


        'Propiedades del boton de Filtrar datos
        With oButtonFiltro
            .Dock = DockStyle.Right
            .Size = New Drawing.Size(Me.Width * 25 / 100, Me.Height)
            .Style = CType(2, eDotNetBarStyle)
            .Cursor = System.Windows.Forms.Cursors.Arrow
            .TabStop = False
            ' Each click flips Checked, which raises CheckedChanged and swaps the filter image.
            .AutoCheckOnClick = True
        End With

        AddHandler oButtonFiltro.CheckedChanged, AddressOf oButtonFiltro_CheckedChanged

        'Evento del boton Click
        AddHandler oButtonFiltro.Click, AddressOf oButtonFiltro_Click


        'Proiedades del boton de Limpiar
        With oButtonLimpiar
            .Dock = DockStyle.Right
            .Size = New Drawing.Size(Me.Width * 25 / 100, Me.Height)
            .Style = CType(2, eDotNetBarStyle)
            .Image = Me.ImageList.Images(0)
            .Cursor = System.Windows.Forms.Cursors.Arrow
            .TabStop = False
        End With

        AddHandler oButtonLimpiar.Click, AddressOf oButtonLimpiar_Click


        'Propiedades del boton de Propiedades
        With oButtonPropiedades
            .Dock = DockStyle.Right
            ' This button is twice as wide as the others, to fit its short caption.
            .Size = New Drawing.Size(Me.Width * 50 / 100, Me.Height)
            .Style = CType(2, eDotNetBarStyle)
            .Image = Me.ImageList.Images(0)
            .Cursor = System.Windows.Forms.Cursors.Arrow
            .Image = Nothing
            .TabStop = False
            ' Small italic font for the three-letter caption set in oButtonPropiedades_Validating.
            .Font = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Italic)
        End With

        ' The caption only refreshes when this button validates, not each time an item is checked.
        AddHandler oButtonPropiedades.Validating, AddressOf oButtonPropiedades_Validating


        'Propieades del TextBox
        With oTextBox
            ' Bottom docking leaves the height to the text box, and the Resize handler makes the
            ' whole control match it.
            .Dock = DockStyle.Bottom
            .Margin = New System.Windows.Forms.Padding(0, 0, 0, 0)
        End With

        AddHandler oTextBox.Validating, AddressOf oTextBox_Validating
        AddHandler oTextBox.KeyPress, AddressOf oTextBox_keyPress
        AddHandler oTextBox.KeyDown, AddressOf oTextBox_keyDown

        With Me
            ' The height of 20 is only a starting value; the first Resize replaces it with the
            ' text box height.
            .Size = New Drawing.Size(oTextBox.Width, 20)
            .TabStop = False

            ' The order of these Add calls, and of the later ones in HandleCreated, decides how
            ' the docked children stack along the edges.
            With .Controls
                .Add(Me.oTextBox)
                .Add(Me.oButtonLimpiar)
            End With
        End With

    End Sub


    Private Sub oTextBox_keyDown(ByVal sender As Object, ByVal e As Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            ' KeyDown comes before KeyPress, so Enter first runs the search-button action. The
            ' KeyPress handler then moves focus to the next control.
            Case Keys.Enter : oButton.PerformClick()
        End Select
    End Sub

    Private Sub oTextBox_keyPress(ByVal sender As Object, ByVal e As Windows.Forms.KeyPressEventArgs)
        Dim xChar As Char = e.KeyChar

        ' Enter is swallowed and turned into Tab, so the text box never gets the return character.
        If xChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{tab}")
            Exit Sub
        End If

        ' Digits and control characters such as Backspace pass, and every other typed character is
        ' dropped. This checks keystrokes only.
        If oSoloNumeros Then
            If Char.IsDigit(xChar) Then
                e.Handled = False
            ElseIf Char.IsControl(xChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If

        ' Only characters that are still accepted are converted. For example, typing "a" replaces
        ' the selection with "A", and the original key is cancelled so it is not inserted twice.
        If oSoloMayusculas AndAlso Not e.Handled Then
            If Char.IsLower(xChar) Then
                oTextBox.SelectedText = Char.ToUpper(xChar)
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The two providers swap: empty text shows the "Dato requerido" error and hides the required
    ''' marker, and any text does the reverse. e.Cancel is never set, so focus can still leave the
    ''' box.
    ''' </summary>
    Private Sub oTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If oEsRequerido Then
            If oTextBox.Text.Trim.Length = 0 Then
                Me.ErrorProvider.SetError(Me, "Dato requerido..!")
                Me.RequeridoProvider.SetError(Me, "")
            Else
                Me.ErrorProvider.SetError(Me, "")
                Me.RequeridoProvider.SetError(Me, "Campo obligatorio..!")
            End If
        End If
    End Sub

    Private Sub oButtonFiltro_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If oButtonFiltro.Checked Then
            ' Image 6 marks the checked state and image 5 the unchecked one, matching the image
            ' set in HandleCreated.
            oButtonFiltro.Image = ImageList.Images(6)
            oImagenFilto = 6
        Else
            oButtonFiltro.Image = ImageList.Images(5)
            oImagenFilto = 5
        End If
    End Sub
    Private Sub oButtonLimpiar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Setting Text to Nothing leaves an empty box; focus is returned so the user can type
        ' again at once.
        oTextBox.Text = Nothing
        oTextBox.Focus()
    End Sub
    Private Sub oButtonPropiedades_Validating(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmp As CheckBoxItem
        For Each tmp In oButtonPropiedades.SubItems
            If tmp.Checked Then
                ' If more than one item is checked, the last one wins. For example, a checked item
                ' "Nombre" gives the caption "Nom".
                oButtonPropiedades.Text = Mid(tmp.Text, 1, 3)
            End If
        Next
    End Sub
    Private Sub oButtonFiltro_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Both data modes only record the Name of the last checked field item. If none is checked,
        ' CodigoABuscar keeps its previous value. The text itself is left for the host to read.
        If TipoBuscador = Identificador.bsqDatos Then
            For Each elemento As CheckBoxItem In oButtonPropiedades.SubItems
                If elemento.Checked Then
                    CodigoABuscar = elemento.Name
                End If
            Next

        ElseIf TipoBuscador = Identificador.bsqDatosFiltro Then
            For Each elemento As CheckBoxItem In oButtonPropiedades.SubItems
                If elemento.Checked Then
                    CodigoABuscar = elemento.Name
                End If
            Next

        ElseIf TipoBuscador = Identificador.bsqPath Then
            ' VB string comparison treats Nothing and "" as equal, so an empty result leaves the
            ' current text unchanged as well.
            Dim CapertaSeleccionada As String = NetFunciones.fcnDevolverCapertaSeleccionada(oFolderBrowserDialog)

            If CapertaSeleccionada <> Nothing Then
                oTextBox.Text = CapertaSeleccionada
            End If

        ElseIf TipoBuscador = Identificador.bsqArchivo Then
            'Buscar un archivo
            Dim ArchivoSeleccionado As String = NetFunciones.fcnDevolverArchivoSeleccionado

            If ArchivoSeleccionado <> Nothing Then
                oTextBox.Text = ArchivoSeleccionado
            End If

        ElseIf TipoBuscador = Identificador.bsqPathArchivo Then
            'Buscar un archivo
            Dim ArchivoSeleccionado As String = NetFunciones.fcnDevolverCapertaArchivo(oArchivoFiltro)

            If ArchivoSeleccionado <> Nothing Then
                oTextBox.Text = ArchivoSeleccionado
            End If
        End If

        ' Focus returns to the text box in every mode, including after a dialog.
        oTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Each mode adds its own search button with a different image index: 2 for data, 1 for folder,
    ''' 3 for file and 4 for folder-and-file. The filter mode also adds the filter button with image
    ''' 5.
    ''' </summary>
    Private Sub NetTextBoxSearch_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated

        If TipoBuscador = Identificador.bsqDatos Then
            'Propiedades del boton de Buscar datos
            oButton.Image = Me.ImageList.Images(2)

            With Me.Controls
                .Add(Me.oButton)
            End With

            ' Loads the checkable field items from StringList into oButtonPropiedades before
            ' showing it.
            If Me.CamposBusqueda = IdentificadorBusqueda.bsqString Then
                objFuncionesBD.pdmCargarCamposBusqueda(Me.StringList, Me.oButtonPropiedades)

                With Me.Controls
                    .Add(Me.oButtonPropiedades)
                End With
            ElseIf Me.CamposBusqueda = IdentificadorBusqueda.bsqDefTablasCampos Then
                If Me.TablaNombre = Nothing Then
                Else
                End If

            End If

        ElseIf TipoBuscador = Identificador.bsqPath Then
            'Propiedades del boton de Buscar carpeta
            oButton.Image = Me.ImageList.Images(1)

            With Me.Controls
                .Add(Me.oButton)
            End With

        ElseIf TipoBuscador = Identificador.bsqArchivo Then
            'Propiedades del boton de Buscar archivos
            oButton.Image = Me.ImageList.Images(3)

            With Me.Controls
                .Add(Me.oButton)
            End With

        ElseIf TipoBuscador = Identificador.bsqPathArchivo Then
            'Propiedades del boton de Buscar carpeta
            oButton.Image = Me.ImageList.Images(4)

            With Me.Controls
                .Add(Me.oButton)
            End With

        ElseIf TipoBuscador = Identificador.bsqDatosFiltro Then
            'Propiedades del boton de Buscar datos
            oButtonFiltro.Image = Me.ImageList.Images(5)
            oButton.Image = Me.ImageList.Images(2)


            With Me.Controls
                .Add(Me.oButton)
                .Add(Me.oButtonFiltro)
            End With

            If Me.CamposBusqueda = IdentificadorBusqueda.bsqString Then
                objFuncionesBD.pdmCargarCamposBusqueda(Me.StringList, Me.oButtonPropiedades)

                With Me.Controls
                    .Add(Me.oButtonPropiedades)
                End With
            ElseIf Me.CamposBusqueda = IdentificadorBusqueda.bsqDefTablasCampos Then
                If Me.TablaNombre = Nothing Then
                Else
                End If
            End If
        End If

        ' Shows the required marker from the start, before the first validation replaces it.
        If Me.oEsRequerido Then
            Me.RequeridoProvider.SetError(Me, "Campo obligatorio..!")
        End If
    End Sub
    Private Sub NetTextBoxSearch_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Height is locked to the bottom-docked text box, so a height set elsewhere is undone on
        ' each resize. Docked Fill, the parent sets the height: under Mono each height set here
        ' makes the parent lay it out again, and the two sizes went back and forth for ever.
        If Me.Dock = DockStyle.Fill Then Exit Sub
        Me.Height = oTextBox.Height
    End Sub
End Class
