Imports System.ComponentModel
Imports System.Text.RegularExpressions

<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\text-large-cap-icon.png")> _
Public Class NetTextBox
    Inherits DevComponents.DotNetBar.Controls.TextBoxX

    ''' <summary>
    ''' Only bsqPath, bsqArchivo and bsqPathArchivo get a second button. bsqNinguno and bsqDatos
    ''' leave it hidden.
    ''' </summary>
    Public Enum Identificador
        ''' <summary>
        ''' bsqNinguno is the first member, so it is 0 and is also the value TipoBuscador holds
        ''' until a designer or caller sets it; the five bsq members run 0 to 4.
        ''' </summary>
        bsqNinguno
        bsqDatos
        bsqPath
        bsqArchivo
        bsqPathArchivo
        ' Names the torrotia designers use: plain text fields without a picker take bsqNinguno;
        ' the destination folder of frmGuardarComo takes bsqPath.
        NINGUNO = bsqNinguno
        Ninguna = bsqNinguno
        Busqueda = bsqNinguno
        Inteligente = bsqNinguno
        INICIA_POR = bsqNinguno
        SinUso = bsqNinguno
        ID = bsqNinguno
        NoAsignado = bsqNinguno
        iTodos = bsqNinguno
        Varchar = bsqNinguno
        Texto = bsqNinguno
        TableAdapter = bsqNinguno
        SinIdentificador = bsqNinguno
        Normal = bsqNinguno
        INICIO = bsqNinguno
        iUsuarios = bsqPath
    End Enum

    ''' <summary>
    ''' Auto-implemented property: it is read in HandleCreated to pick the picker icon, in the
    ''' ButtonCustom2 click to pick the dialog, and in pdmEnabledContextMenu to decide whether Ir a
    ''' is enabled.
    ''' </summary>
    Public Property TipoBuscador() As Identificador
    ''' <summary>
    ''' This property and the ones below are plain wrappers over the private fields declared further
    ''' down. They are read only from this class's event handlers, so their effect depends on which
    ''' handler next runs.
    ''' </summary>
    Public Property ValidarCampoClave() As Boolean
        Get
            Return oValidarCampoClave
        End Get
        Set(value As Boolean)
            oValidarCampoClave = value
        End Set
    End Property

    Public Property EsRequerido() As Boolean
        Get
            Return oEsRequerido
        End Get
        Set(value As Boolean)
            oEsRequerido = value
        End Set
    End Property

    ''' <summary>
    ''' When True, KeyPress drops any typed character that is neither a digit nor a control key.
    ''' </summary>
    Public Property SoloNumeros() As Boolean
        Get
            Return oSoloNumeros
        End Get

        Set(value As Boolean)
            oSoloNumeros = value
        End Set
    End Property
    Public Property UsaMenuContextual() As Boolean
        Get
            Return oUsaMenuContextual
        End Get
        Set(value As Boolean)
            oUsaMenuContextual = value
        End Set
    End Property
    ''' <summary>
    ''' Zero turns the minimum-length marker and check off. Any positive value is compared against
    ''' TextLength during validation.
    ''' </summary>
    Public Property MinLength() As Integer
        Get
            Return oMinLength
        End Get
        Set(value As Integer)
            oMinLength = value
        End Set
    End Property

    Public Property TablaCampo() As String
        Get
            Return oTablaCampo
        End Get
        Set(value As String)
            oTablaCampo = value
        End Set
    End Property
    Public Property TablaNombre() As String
        Get
            Return oTablaNombre
        End Get

        Set(value As String)
            oTablaNombre = value
        End Set
    End Property
    ''' <summary>
    ''' Passed unchanged to fcnDevolverCapertaArchivo when the picker of a bsqPathArchivo field is
    ''' clicked.
    ''' </summary>
    Public Property ArchivoFiltro() As String
        Get
            Return oArchivoFiltro
        End Get
        Set(value As String)
            oArchivoFiltro = value
        End Set
    End Property

    Private oValidarCampoClave As Boolean
    Private oEsRequerido As Boolean
    Private oSoloNumeros As Boolean
    Private oUsaMenuContextual As Boolean
    Private oMinLength As Integer
    Private oTablaCampo As String
    Private oTablaNombre As String
    Private oArchivoFiltro As String
    ''' <summary>
    ''' One dialog instance per control, handed to NetFunciones on every folder-picker click rather
    ''' than built anew.
    ''' </summary>
    Private oFolderBrowserDialog As New FolderBrowserDialog
    Private oContextMenuStrip As New ContextMenuStrip
    ''' <summary>
    ''' Reused for every Ir a click; only FileName and UseShellExecute are set, and both are
    ''' overwritten each time.
    ''' </summary>
    Private oProcessStartInfo As New ProcessStartInfo
    Private oSeparador As ToolStripSeparator
    Private objLog As New NetLog
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_ButtonCustom2Click(sender As Object, e As EventArgs) Handles Me.ButtonCustom2Click
        ' The result of the picker replaces the text. bsqNinguno and bsqDatos show no picker
        ' button, so they don't reach this handler.
        If TipoBuscador = Identificador.bsqPath Then
            ' Whatever string the helper returns becomes the field's text, so the previous value
            ' is replaced even if the user picked nothing.
            Me.Text = Me.NetFunciones.fcnDevolverCapertaSeleccionada(oFolderBrowserDialog)
        ElseIf TipoBuscador = Identificador.bsqArchivo Then
            Me.Text = Me.NetFunciones.fcnDevolverArchivoSeleccionado()
        ElseIf TipoBuscador = Identificador.bsqPathArchivo Then
            Me.Text = Me.NetFunciones.fcnDevolverCapertaArchivo(oArchivoFiltro)
        End If
        ' Returning focus raises GotFocus, which selects the new text and turns the background
        ' yellow again.
        Me.Focus()
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_ButtonCustomClick1(sender As Object, e As EventArgs) Handles Me.ButtonCustomClick
        ' Assigning Nothing to Text leaves it empty, so the required and minimum-length checks
        ' will flag the field on the next validation.
        Me.Text = Nothing
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated

        ' These markers, the context menu and the buttons are built only when the handle is
        ' created. Properties set after the control is shown don't add them.
        If oEsRequerido = True Then
            ' RequeridoProvider shows the steady required marker. Validating later swaps it with
            ' ErrorProvider depending on whether text is present.
            RequeridoProvider.SetError(Me, "Campo obligatorio..!")
        End If

        ' For an Integer, Nothing is 0, so a MinLength of 0 turns the minimum-length marker and
        ' check off.
        If oMinLength <> Nothing Then
            ' This message is shown up front. Validating rewrites the same provider and sets the
            ' blink style once the length is checked.
            MinRequeridoProvider.SetError(Me, "Caracteres mínimos requeridos para este campo: " & oMinLength)
        End If
        If oValidarCampoClave = True Then
            ' Twelve matches the upper bound of the password pattern, so typed input can't exceed
            ' what fcnValidarCampoClave accepts.
            Me.MaxLength = 12
        End If
        '########################################################
        '########################################################
        '########################################################
        If oUsaMenuContextual = True AndAlso oContextMenuStrip.Items.Count = 0 Then
            ' The Items.Count check above makes sure this block fills the strip only once, even if
            ' the handle is created again. Without it the items and handlers would be added twice.
            With oContextMenuStrip
                .RenderMode = ToolStripRenderMode.System
                ' Image indexes follow the SetKeyName order in the designer (3 cut, 4 copy, 5
                ' paste, 0 clear, 8 undo, 9 text, 7 magnify), so reordering the ImageList changes
                ' these icons.
                .Items.Add("Cortar", ImageList.Images(3))
                .Items.Add("Copiar", ImageList.Images(4))
                .Items.Add("Pegar", ImageList.Images(5))
                .Items.Add("Limpiar", ImageList.Images(0))
                oSeparador = New ToolStripSeparator
                .Items.Add(oSeparador)
                .Items.Add("Deshacer", ImageList.Images(8))
                oSeparador = New ToolStripSeparator
                .Items.Add(oSeparador)
                .Items.Add("Seleccionar todo", ImageList.Images(9))
                .Items.Add("Ir a..", ImageList.Images(7))

                Me.ContextMenuStrip = oContextMenuStrip

                AddHandler oContextMenuStrip.Items(0).Click, AddressOf oContextMenuStripCortar_Click
                AddHandler oContextMenuStrip.Items(1).Click, AddressOf oContextMenuStripCopiar_Click
                AddHandler oContextMenuStrip.Items(2).Click, AddressOf oContextMenuStripPegar_Click
                AddHandler oContextMenuStrip.Items(3).Click, AddressOf oContextMenuStripLimpiar_Click
                AddHandler oContextMenuStrip.Items(5).Click, AddressOf oContextMenuStripDeshacer_Click
                AddHandler oContextMenuStrip.Items(7).Click, AddressOf oContextMenuStripSeleccionarTexto_Click
                AddHandler oContextMenuStrip.Items(8).Click, AddressOf oContextMenuStripIra_Click
            End With
        End If
        '########################################################
        '########################################################
        '########################################################

        Me.ButtonCustom.Image = ImageList.Images(0)
        ' The clear button is shown for every field, whatever TipoBuscador holds. Only the second
        ' button depends on the picker kind.
        Me.ButtonCustom.Visible = True

        ' The picker icon matches the dialog: 1 folder, 7 magnify for a file, 12 attach for folder
        ' plus file.
        If TipoBuscador = Identificador.bsqPath Then
            Me.ButtonCustom2.Image = ImageList.Images(1)
            Me.ButtonCustom2.Visible = True
        ElseIf TipoBuscador = Identificador.bsqArchivo Then
            Me.ButtonCustom2.Image = ImageList.Images(7)
            Me.ButtonCustom2.Visible = True
        ElseIf TipoBuscador = Identificador.bsqPathArchivo Then
            Me.ButtonCustom2.Image = ImageList.Images(12)
            Me.ButtonCustom2.Visible = True
        End If

    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_ButtonCustomClick(sender As Object, e As EventArgs)
        Me.Text = Nothing
        Me.Focus()
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        '########################################################
        '########################################################
        '########################################################

        If e.KeyChar = ChrW(13) Then
            ' Enter is swallowed and turned into Tab, so pressing Enter moves to the next control.
            e.Handled = True
            ' Enter never reaches the text, because the SoloNumeros block below also leaves it
            ' handled. Chr 13 is a control character but is excluded there, so it falls to the
            ' Else.
            SendKeys.Send("{tab}")
        End If

        '########################################################
        '########################################################
        '########################################################
        If oSoloNumeros = True Then
            ' Only keystrokes pass through here. Text set by Paste, by the pickers or by code is
            ' not filtered.
            If Char.IsDigit(e.KeyChar) Then
                e.Handled = False
            ElseIf Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> ChrW(13) Then
                ' Control characters such as Backspace (Chr 8) are let through, so a numeric field
                ' can still be edited.
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        ' Selecting everything on focus lets typing replace the previous value. The yellow
        ' background is reset on LostFocus and on successful validation.
        Me.SelectAll()
        ' LightYellow marks the field that has focus.
        Me.BackColor = Color.LightYellow
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating
        ' Disabled fields keep whatever markers they already show.
        If Me.Enabled = False Then Exit Sub
        '########################################################
        '########################################################
        '########################################################
        If oEsRequerido = True Then
            ' Text made only of spaces counts as empty. The blinking ErrorProvider replaces the
            ' steady required marker until a value is entered.
            If Me.Text.Trim.Length = 0 Then
                ' Example: "   " trims to length 0, so it lands here just like an empty field.
                ErrorProvider.SetError(Me, "Dato requerido..!")
                RequeridoProvider.SetError(Me, "")
            Else
                ErrorProvider.SetError(Me, "")
                RequeridoProvider.SetError(Me, "Campo obligatorio..!")
                Me.BackColor = Color.White
                ' Successful required input stops the blinking and restores the white background.
                ' The empty branch leaves the background as it is.
                RequeridoProvider.BlinkStyle = ErrorBlinkStyle.NeverBlink
            End If
        End If
        '########################################################
        '########################################################
        '########################################################
        If oMinLength <> Nothing Then
            ' Unlike the required check, TextLength counts spaces. With MinLength 5, "ab" gives a
            ' blinking marker and "abcde" clears it.
            If Me.TextLength < oMinLength Then
                MinRequeridoProvider.SetError(Me, "Caracteres minimos requeridos para este campo: " & oMinLength)
                MinRequeridoProvider.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
            Else
                MinRequeridoProvider.SetError(Me, "")
                MinRequeridoProvider.BlinkStyle = ErrorBlinkStyle.NeverBlink
            End If
        End If
        '########################################################
        '########################################################
        '########################################################
        If oValidarCampoClave = True Then
            ' This block runs after the MinLength block and writes to the same
            ' MinRequeridoProvider, so it has the last word. With MinLength 10 and text
            ' "Abcdef12", the earlier block sets the error, and this one clears it because 8 is at
            ' least 8.
            If Me.Text.Length < 8 Then
                MinRequeridoProvider.SetError(Me, "Caracteres mínimos requeridos para este campo: 8")
                MinRequeridoProvider.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
            Else
                MinRequeridoProvider.SetError(Me, "")
                MinRequeridoProvider.BlinkStyle = ErrorBlinkStyle.NeverBlink
            End If

            ' The pattern needs at least one digit, one lowercase and one uppercase letter, with 8
            ' to 12 characters in all. For example, "Abcdef12" passes, while "abcdef12" (no
            ' uppercase) and "Ab1" (too short) fail.
            If fcnValidarCampoClave(Me.Text) = True Then
                ErrorProvider.SetError(Me, "")
                Me.BackColor = Color.White
                RequeridoProvider.BlinkStyle = ErrorBlinkStyle.NeverBlink
            Else
                ErrorProvider.SetError(Me, "La clave es insegura, debe poseer Mayúsculas, minúsculas y números..!")
                ' A failing key also removes the steady required marker, so only the ErrorProvider
                ' message stays visible.
                RequeridoProvider.SetError(Me, "")
            End If
        End If
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub NetTextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' Right click opens the strip built in HandleCreated. If UsaMenuContextual is False, that
        ' strip has no items.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The enabled states are refreshed after Show, using the text present at the moment of
            ' the right click.
            oContextMenuStrip.Show(Me, New Point(e.X, e.Y))
            ' This call only changes item states when UsaMenuContextual is True.
            pdmEnabledContextMenu()
        End If
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripCopiar_Click(sender As Object, e As EventArgs)
        Me.Copy()
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripPegar_Click(sender As Object, e As EventArgs)
        ' Pegar is never disabled by pdmEnabledContextMenu, so it stays available on an empty
        ' field.
        Me.Paste()
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripCortar_Click(sender As Object, e As EventArgs)
        Me.Cut()
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripLimpiar_Click(sender As Object, e As EventArgs)
        ' Same effect as the clear button: the text is emptied without moving focus.
        Me.Text = Nothing
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripSeleccionarTexto_Click(sender As Object, e As EventArgs)
        Me.SelectAll()
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripDeshacer_Click(sender As Object, e As EventArgs)
        ' CanUndo guards the case where nothing has changed since the buffer was last cleared.
        ' Deshacer itself is never disabled by pdmEnabledContextMenu.
        If Me.CanUndo = True Then
            ' TextBox Undo toggles between the last two states. Clearing the buffer right after
            ' stops a second Deshacer from redoing the change.
            Me.Undo()
            Me.ClearUndo()
        End If
    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Private Sub oContextMenuStripIra_Click(sender As Object, e As EventArgs)
        Try
            ' With UseShellExecute the shell opens the path, so a folder opens in Explorer and a
            ' file opens in its associated program.
            oProcessStartInfo.UseShellExecute = True
            ' The text is trimmed first, so leading or trailing spaces don't become part of the
            ' path.
            oProcessStartInfo.FileName = Me.Text.Trim
            Process.Start(oProcessStartInfo)
        Catch ex As Exception
            ' Any failure from the shell, such as a path that does not exist, is reported in a
            ' message box instead of propagating.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    '#########################################################################
    '#########################################################################
    '#########################################################################
    Public Sub pdmEnabledContextMenu()
        ' Enabled states follow the current text: an empty field disables cut, copy, clear, select
        ' all and Ir a, while a non-empty field enables the first four. Pegar (2) and Deshacer (5)
        ' are left as they are.
        Try
            If oUsaMenuContextual = True Then
                If Me.Text.Length = 0 Then
                    oContextMenuStrip.Items(8).Enabled = False
                    oContextMenuStrip.Items(0).Enabled = False
                    oContextMenuStrip.Items(1).Enabled = False
                    oContextMenuStrip.Items(3).Enabled = False
                    oContextMenuStrip.Items(7).Enabled = False
                Else
                    oContextMenuStrip.Items(0).Enabled = True
                    oContextMenuStrip.Items(1).Enabled = True
                    oContextMenuStrip.Items(3).Enabled = True
                    oContextMenuStrip.Items(7).Enabled = True

                    ' Ir a is enabled only for folder-picker fields, because it hands the text to
                    ' the shell as a path.
                    If TipoBuscador = Identificador.bsqPath Then
                        oContextMenuStrip.Items(8).Enabled = True
                    Else
                        oContextMenuStrip.Items(8).Enabled = False
                    End If

                End If
            End If
        Catch ex As Exception
            ' A new Exception carrying only the message is thrown. The original exception type and
            ' stack trace are not kept.
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Sub NetTextBox_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        ' Background returns to white whenever focus leaves, whatever the validation result.
        Me.BackColor = Color.White
    End Sub

    Private Function fcnValidarCampoClave(ByVal oClave As String) As Boolean
        ' A new Regex is built on each call. The lookaheads each require a digit, a lowercase
        ' letter and an uppercase letter anywhere in the text, and the final .{8,12} with anchors
        ' limits the total length; the dot does not match a newline.
        Dim RegexUnsafe As New Regex("^(?=.*\d)(?=.*[a-z])(?=.*[A-Z]).{8,12}$")
        Return RegexUnsafe.IsMatch(oClave)
    End Function
End Class
