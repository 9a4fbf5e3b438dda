''' <summary>
''' A date picker that can flag itself as required and offer a one-item right-click menu. When its
''' window handle is created, it shows the required marker, builds the context menu once if
''' UsaMenuContextual is set, and shows the custom button with image 0. Validating swaps the
''' required marker for an error while the text is blank. Enter acts as Tab. Right-clicking shows
''' the menu and enables its item only when there is text. Both flags are read at handle creation,
''' so set them before the control is shown.
''' </summary>
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\date-icon.png")> Public Class NetDateTimePicker

    Dim oFolderBrowserDialog As New FolderBrowserDialog
    ''' <summary>
    ''' Built in HandleCreated, shown on right-click, and item 0 is toggled by
    ''' pdmEnabledContextMenu.
    ''' </summary>
    Dim oContextMenuStrip As New ContextMenuStrip
    Dim oProcessStartInfo As New ProcessStartInfo
    Dim oSeparador As ToolStripSeparator

    Private oEsRequerido As Boolean

    Private oUsaMenuContextual As Boolean

    Public Property EsRequerido() As Boolean
        Get
            EsRequerido = oEsRequerido
        End Get
        Set(ByVal Value As Boolean)
            oEsRequerido = Value
        End Set
    End Property

    Public Property UsaMenuContextual() As Boolean
        Get
            UsaMenuContextual = oUsaMenuContextual
        End Get
        Set(ByVal Value As Boolean)
            oUsaMenuContextual = Value
        End Set
    End Property

    Private Sub NetDateTime_ButtonCustom2Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ButtonCustom2Click
    End Sub

    Private Sub NetDateTime_ButtonCustomClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ButtonCustomClick
        ' A click on the custom button clears the displayed value.
        Me.Text = Nothing
    End Sub

    Private Sub NetDateTime_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated

        If oEsRequerido Then
            RequeridoProvider.SetError(Me, "Campo obligatorio..!")
        End If

        ' The Count check keeps a recreated handle from adding a second item. The item takes
        ' Images(8), so the ImageList needs at least nine images.
        If oUsaMenuContextual AndAlso oContextMenuStrip.Items.Count = 0 Then
            With oContextMenuStrip
                .RenderMode = System.Windows.Forms.ToolStripRenderMode.System
                .Items.Add("Ir a..", Me.ImageList.Images(8))
                Me.ContextMenuStrip = oContextMenuStrip
                ' The handler is attached in the same guarded block, so it is attached only once
                ' per menu.
                AddHandler oContextMenuStrip.Items(0).Click, AddressOf oContextMenuStripIra_Click
            End With
        End If

        Me.ButtonCustom.Image = Me.ImageList.Images(0)
        Me.ButtonCustom.Visible = True
    End Sub

    Private Sub NetDateTimePicker_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs)
        Me.Text = Nothing
        Me.Focus()
    End Sub

    Private Sub NetDateTimePicker_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter is swallowed and replayed as Tab, so focus moves on and Validating runs.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub NetDateTimePicker_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        If Me.Enabled Then

            If oEsRequerido Then
                ' Whitespace-only text counts as empty. In that case the error replaces the
                ' required marker. Otherwise the error is cleared and the marker comes back.
                If Me.Text.Trim().Length = 0 Then
                    ErrorProvider.SetError(Me, "Dato requerido..!")
                    RequeridoProvider.SetError(Me, "")
                Else
                    ErrorProvider.SetError(Me, "")
                    Me.BackColor = Color.White
                    RequeridoProvider.SetError(Me, "Campo obligatorio..!")
                End If
            End If

        End If
    End Sub

    Private Sub NetDateTimePicker_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            oContextMenuStrip.Show(Me, New Point(e.X, e.Y))
            ' This runs after Show, so item 0 reflects the text at the moment of the click.
            pdmEnabledContextMenu()
        End If
    End Sub

    Private Sub oContextMenuStripIra_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub pdmEnabledContextMenu()
        Try
            If oUsaMenuContextual Then
                ' Text is not trimmed here. "  " enables the item even though validation treats it
                ' as empty.
                If Me.Text.Length = 0 Then
                    oContextMenuStrip.Items(0).Enabled = False
                Else
                    oContextMenuStrip.Items(0).Enabled = True
                End If
            End If
        Catch ex As Exception
            ' Only the message is kept. If the flag was set after the menu was built, Items(0)
            ' does not exist, and the rethrown exception carries only that message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Class
