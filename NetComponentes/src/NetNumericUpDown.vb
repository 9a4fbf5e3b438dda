''' <summary>
''' A numeric up-down that, while SoloNumeros is true, drops any keystroke that is neither a digit
''' nor a control character. Backspace and Enter still pass. With the flag off, typing is left to
''' default handling.
''' </summary>
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\numeric-stepper-icon.png")> Public Class NetNumericUpDown

    Private oSoloNumeros As Boolean

    Public Property SoloNumeros() As Boolean
        Get
            SoloNumeros = oSoloNumeros
        End Get
        Set(ByVal Value As Boolean)
            oSoloNumeros = Value
        End Set
    End Property

    Private Sub NetNumericUpDown_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If oSoloNumeros Then
            ' Setting Handled to True discards the key, so letters, signs and separators never
            ' reach the box.
            If Char.IsDigit(e.KeyChar) Then
                e.Handled = False
            ElseIf Char.IsControl(e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

End Class
