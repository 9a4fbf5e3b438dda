' Masked text box whose public properties decide, when its handle is created, which error markers
' and buttons it shows. KeyPress turns Enter into Tab and, when SoloNumeros is set, filters
' keystrokes. Validating updates the error providers. TipoBuscador 2 makes the second button open
' a folder picker that fills the text.
Option Explicit On
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\document-num-icon.png")> _
Public Class NetMaskEditBox
    Inherits DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    ''' <summary>
    ''' Chooses what the second custom button does. With 2 it opens a folder picker and is shown, 1
    ''' is matched but does nothing, and other values leave it hidden.
    ''' </summary>
    Dim oTipoBuscador As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Calls the parameterless constructor first so the components exist before the clear
        ' button is hidden; the container then disposes the control along with itself.
        MyClass.New()
        'Required for Windows.Forms Class Composition Designer support
        ButtonClear.Visible = False
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Dim oEsRequerido As Boolean
    Dim oSoloNumeros As Boolean

    Dim oMinLength As Integer
    Dim oTablaCampo As String
    Dim oTablaNombre As String
    Dim oFolderBrowserDialog As New FolderBrowserDialog
    Dim oProcessStartInfo As New ProcessStartInfo
    Dim oSeparador As ToolStripSeparator
    Dim objLog As New NetLog

    Public Property TipoBuscador() As Integer
        Get
            Return oTipoBuscador
        End Get
        Set(ByVal Value As Integer)
            oTipoBuscador = Value
        End Set
    End Property

    Public Property EsRequerido() As Boolean
        Get
            Return oEsRequerido
        End Get
        Set(ByVal Value As Boolean)
            oEsRequerido = Value
        End Set
    End Property
    Public Property SoloNumeros() As Boolean
        Get
            Return oSoloNumeros
        End Get
        Set(ByVal Value As Boolean)
            oSoloNumeros = Value
        End Set
    End Property
    Public Property MinLength() As Integer
        Get
            Return oMinLength
        End Get
        Set(ByVal Value As Integer)
            oMinLength = Value
        End Set
    End Property
    Public Property TablaCampo() As String
        Get
            Return oTablaCampo
        End Get
        Set(ByVal Value As String)
            oTablaCampo = Value
        End Set
    End Property

    Public Property TablaNombre() As String
        Get
            Return oTablaNombre
        End Get
        Set(ByVal Value As String)
            oTablaNombre = Value
        End Set
    End Property

    Private Sub NetMaskEditBox_ButtonCustom2Click(sender As Object, e As EventArgs) Handles Me.ButtonCustom2Click
        ' Cancelling the dialog returns Nothing, which is assigned to Text; focus returns to the
        ' box in every case.
        Select Case oTipoBuscador
            Case 1
                'Leer proveedor!!!!

            Case 2
                'Buscar Carpeta
                Me.Text = fcnDevolverCapertaSeleccionada(oFolderBrowserDialog)

        End Select
        Me.Focus()

    End Sub

    Private Sub NetMaskEditBox_ButtonCustomClick1(sender As Object, e As EventArgs) Handles Me.ButtonCustomClick
        Me.Text = Nothing
    End Sub


    Private Sub NetMaskEditBox_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        Me.ButtonClear.Visible = False
        If oEsRequerido = True Then
            RequeridoProvider.SetError(Me, "Campo obligatorio..!")
        End If
        ' An Integer compared with Nothing is compared with 0, so the marker appears only when
        ' MinLength is non-zero.
        If oMinLength <> Nothing Then
            MinRequeridoProvider.SetError(Me, "Caracteres mínimos requeridos para este campo: " & oMinLength)
        End If

        Me.ButtonCustom.Image = ImageList.Images(0)
        Me.ButtonCustom.Visible = True
        If oTipoBuscador = 2 Then
            Me.ButtonCustom2.Image = ImageList.Images(1)
            Me.ButtonCustom2.Visible = True
        End If

    End Sub

    Private Sub NetMaskEditBox_ButtonCustomClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Text = Nothing
        Me.Focus()
    End Sub

    Private Sub NetMaskEditBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        ' Enter is swallowed and a Tab is sent instead, moving focus to the next control in tab
        ' order.
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{tab}")
        End If

        If oSoloNumeros = True Then
            If Char.IsDigit(e.KeyChar) Then
                e.Handled = False
            Else
                ' Backspace and other control characters pass, but Enter is excluded so it stays
                ' handled. Example: '7' passes and '-' is blocked.
                If Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Return) Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancel is never set, so bad input only changes the markers and never holds focus; a disabled
    ''' box is skipped.
    ''' </summary>
    Private Sub NetMaskEditBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Me.Enabled = True Then
            If oEsRequerido = True Then
                ' Empty or whitespace-only text moves the message from the required marker to the
                ' error provider, and non-empty text swaps them back.
                If Me.Text.Trim.Length = 0 Then
                    ErrorProvider.SetError(Me, "Dato requerido..!")
                    RequeridoProvider.SetError(Me, "")
                Else
                    ErrorProvider.SetError(Me, "")
                    RequeridoProvider.SetError(Me, "Campo obligatorio..!")
                End If
            End If


            If oMinLength <> Nothing Then
                ' The message stays set either way; only the blinking changes. Example: with
                ' MinLength 5, "abc" blinks and "abcde" does not.
                If Me.TextLength < oMinLength Then
                    MinRequeridoProvider.SetError(Me, "Caracteres mínimos requeridos para este campo: " & oMinLength)
                    MinRequeridoProvider.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
                Else
                    MinRequeridoProvider.BlinkStyle = ErrorBlinkStyle.NeverBlink
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends a backslash to the chosen path, so D:\Docs becomes D:\Docs\. Any failure is rethrown
    ''' with the full text of the original as its message.
    ''' </summary>
    Public Function fcnDevolverCapertaSeleccionada(ByVal oCarpeta As FolderBrowserDialog) As String
        Try
            If oCarpeta.ShowDialog = Windows.Forms.DialogResult.OK Then
                Return oCarpeta.SelectedPath & "\"
            End If
            Return Nothing
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Hands the trimmed text to the shell, so a path or URL opens with its associated program;
    ''' errors appear in a message box.
    ''' </summary>
    Private Sub oContextMenuStripIra_Click(sender As Object, e As EventArgs)
        Try
            oProcessStartInfo.UseShellExecute = True
            oProcessStartInfo.FileName = Me.Text.Trim
            System.Diagnostics.Process.Start(oProcessStartInfo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
